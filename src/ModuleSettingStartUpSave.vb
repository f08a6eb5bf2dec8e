''' <summary>
''' Saves one application setting, given as a "name,value" startup argument, after the user confirms
''' it in a Yes/No/Cancel dialog. A missing comma or any exception is logged and shown before End
''' stops the program. Cancel stops it directly, and No returns without saving.
''' </summary>
Module ModuleSettingStartUpSave
    '＜＜定義＞＞
    Sub SettingStartUpSave(ByVal CallModule As String, ByVal SettingCommand As String)
        'カレントメソッド名取得（呼出スタック参照も可：System.Diagnostics.StackTrace).GetFrame(0).GetMethod.Name）
        Dim MethodName As String = (System.Reflection.MethodBase.GetCurrentMethod().Name)
        Dim SettingName As String = ""
        Dim SettingValue As String = ""
        ' Without a comma there is no boundary between name and value, so the program stops
        ' instead of guessing one.
        If InStr(SettingCommand, ",") = 0 Then
            DialogMessage = "起動パラメータ " & SettingCommand & "が不正です。" & vbCrLf & "設定名と設定値を , (カンマ) で区切ってください。"
            LogErrorOut(MethodName, vbCrLf & vbCrLf & DialogMessage)
            MsgBox(DialogMessage, vbExclamation, DialogTitle)
            End
        Else
            ' Splits at the first comma only, so "Theme,Dark,Blue" gives the name Theme and the
            ' value Dark,Blue.
            SettingName = Left(SettingCommand, InStr(SettingCommand, ",") - 1)
            SettingValue = Right(SettingCommand, Len(SettingCommand) - InStr(SettingCommand, ","))
        End If
        Try
            DialogMessage = "次の 設定名・設定値 を保存します。" & vbCrLf &
                            vbCrLf &
                            "    設定名  " & SettingName & vbCrLf &
                            "    設定値  " & SettingValue & vbCrLf
            ' vbDefaultButton3 makes Cancel the default.
            DialogAnswer = MsgBox(DialogMessage, vbYesNoCancel Or vbQuestion Or vbDefaultButton3, DialogTitle)
            Select Case DialogAnswer
                Case Windows.Forms.DialogResult.Yes
                    ' The string indexer stores the value under the parsed name; a failure here or
                    ' in Save lands in the Catch below.
                    My.Settings(SettingName) = SettingValue
                    My.Settings.Save()
                Case Windows.Forms.DialogResult.No
                ' Cancel, and any other answer, terminates the application immediately.
                Case Else
                    End
            End Select
        Catch ex As Exception
            ' Repeats the raw argument with the parsed name and value, so the log shows which
            ' input failed.
            DialogMessage = ex.Message & vbCrLf &
                            vbCrLf &
                            "起動パラメータ  /Setting=" & SettingCommand & vbCrLf &
                            vbCrLf &
                            "       設定名  " & SettingName & vbCrLf &
                            "       設定値  " & SettingValue
            LogErrorOut(MethodName, vbCrLf & vbCrLf & DialogMessage)
            MsgBox(DialogMessage, vbExclamation, DialogTitle)
            End
        End Try
    End Sub


End Module
