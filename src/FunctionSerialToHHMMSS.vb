' Formats a count of seconds as hours, minutes and seconds separated by colons, either zero-padded
' ("HH:MM:SS") or unpadded ("H:M:S"). Any other format name shows a message and ends the
' application.
Imports System.Reflection

Module FunctionSerialToHHMMSS

    Function FuncSerialToHHMMSS(CallModule As String, SerialValue As Long, FormatType As String) As String

        'ローカル宣言
        Dim FunctionName As String = MethodBase.GetCurrentMethod.Name
        Dim Answer As String = ""
        ' "/" divides as floating point and Int floors the result, so 3723 gives HH = 1, then MM =
        ' Int(123 / 60) = 2 and SS = 3.
        Dim HH As Integer = Int(SerialValue / 3600)
        Dim MM As Integer = Int((SerialValue - HH * 3600) / 60)
        Dim SS As Integer = SerialValue - HH * 3600 - MM * 60

        Dim String_HH As String = ""
        Dim String_MM As String = ""
        Dim String_SS As String = ""

        Select Case FormatType
            Case "HH:MM:SS"
                ' Prefixing "0" and keeping the last two characters pads single digits, so 3723
                ' becomes "01:02:03".
                String_HH = Right("0" & HH.ToString, 2)
                String_MM = Right("0" & MM.ToString, 2)
                String_SS = Right("0" & SS.ToString, 2)
                Answer = String_HH & ":" & String_MM & ":" & String_SS

            Case "H:M:S"
                ' Unpadded, the same value reads "1:2:3".
                String_HH = HH.ToString
                String_MM = MM.ToString
                String_SS = SS.ToString
                Answer = String_HH & ":" & String_MM & ":" & String_SS

            Case Else
                DialogMessage = "FunctionName = '" & FunctionName &
                    "'" & vbCrLf & vbCrLf &
                    "   Parameter = '" & SerialValue &
                    "'" & vbCrLf & vbCrLf &
                    "      Format = '" & FormatType &
                    "'" & vbCrLf & vbCrLf &
                    "    呼び出しが不正です。"
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                End
        End Select

        FuncSerialToHHMMSS = Answer

    End Function
End Module
