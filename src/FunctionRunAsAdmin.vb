' Starts a program elevated through the shell's runas verb or, when a user name is given, under
' that account's credentials. It then blocks until the program exits and reports by its Boolean
' result whether the start succeeded.
Imports System.ComponentModel
Imports System.Security

Module FunctionRunAsAdmin

    '===================================================================================================================================
    ' 管理者権限用
    Public Function FuncRunAsAdmin(ByVal strExecName As String, ByVal strArguments As String, Optional ByVal strUserName As String = "", Optional ByVal strPassword As String = "") As Boolean

        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod().Name()

        Dim psi As New ProcessStartInfo()

        '=====   Is It Conditions   ====================================================================================================

        psi.UseShellExecute = True
        psi.Verb = "runas" 'ここが管理者権限で実行する指定

        '=====   It's conditionally   ==================================================================================================

        psi.FileName = strExecName
        psi.Arguments = strArguments

        '=====   Caution   ============================================================================================================

        If Not strUserName = "" Then
            psi.UserName = strUserName
            Dim strPasswordChar As String
            Dim strSecure As New SecureString
            For Each strPasswordChar In strPassword.ToCharArray
                strSecure.AppendChar(strPasswordChar)
            Next
            psi.Password = strSecure
            psi.UseShellExecute = False
        End If

        Try
            Using Started As Process = Process.Start(psi)
                Started.WaitForExit()
            End Using
            Return True
        Catch ex As Win32Exception
            Return False
        End Try

    End Function

End Module
