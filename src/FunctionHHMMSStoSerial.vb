' Turns colon-separated hours, minutes and seconds into a total count of seconds, returned as
' text. Any format name other than the two accepted ones shows a message and ends the application.
Imports System.Reflection

Module FunctionHHMMSStoSerial

    Function FuncHHMMSStoSerial(CallModule As String, HHMMSSValue As String, FormatType As String) As String

        'ローカル宣言
        Dim FunctionName As String = MethodBase.GetCurrentMethod.Name
        Dim HH As Long = 0
        Dim MM As Long = 0
        Dim SS As Long = 0
        Dim TotalSS As Long = 0

        Dim String_HH As String = ""
        Dim String_MM As String = ""
        Dim String_SS As String = ""

        Select Case FormatType
            ' Both format names are parsed alike, so leading zeros are optional.
            Case "HH:MM:SS", "H:M:S"
                String_HH = Left(HHMMSSValue, InStr(HHMMSSValue, ":") - 1)
                ' Minutes are whatever lies between the first and the last colon; seconds are
                ' whatever follows the last colon.
                String_MM = Mid(HHMMSSValue, InStr(HHMMSSValue, ":") + 1, InStrRev(HHMMSSValue, ":") - InStr(HHMMSSValue, ":") - 1)
                String_SS = Right(HHMMSSValue, Len(HHMMSSValue) - InStrRev(HHMMSSValue, ":"))
                HH = Long.Parse(String_HH)
                MM = Long.Parse(String_MM)
                SS = Long.Parse(String_SS)
                ' For "01:02:03": 1 * 3600 + 2 * 60 + 3 = 3723.
                TotalSS = HH * 3600 + MM * 60 + SS
            Case Else
                DialogMessage = "FunctionName = " & FunctionName &
                    "'" & vbCrLf & vbCrLf &
                    "   Parameter = " & HHMMSSValue &
                    "'" & vbCrLf & vbCrLf &
                    "      Format = " & FormatType &
                    "'" & vbCrLf & vbCrLf &
                    "    呼び出しが不正です。"
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End
        End Select

        FuncHHMMSStoSerial = TotalSS

    End Function
End Module
