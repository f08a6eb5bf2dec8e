' Asks the Windows shell, through FindExecutable in shell32, which program opens a given file, and
' returns that program's path, or "" on failure.
Imports System.Text
Imports System.Runtime.InteropServices

Module FunctionFindExecutablePath
    <DllImport("shell32.dll")>
    Public Function FindExecutable(
      ByVal lpFile As String,
      ByVal lpDirectory As String,
      ByVal lpResult As System.Text.StringBuilder) As Integer
    End Function

    Public Function FuncFindExecutableFile(ByVal fileName As String) As String

        ' FindExecutable writes up to MAX_PATH (260) characters into lpResult.
        Dim lpResult As New StringBuilder(260)

        ' The call signals failure with a value of 32 or less.
        If (FindExecutable(fileName, Nothing, lpResult) <= 32) Then
            Return String.Empty
        End If

        Return lpResult.ToString

    End Function

End Module
