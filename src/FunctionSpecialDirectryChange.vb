' Expands #NAME# markers in a path string by passing each marked name to
' FuncSpecialDirectryConvert and splicing the result back in. Each loop pass handles the leftmost
' pair, and the loop repeats until no '#' remains. Failures go through shared state held outside
' this module: LogOutFlag is forced on during the call and restored at the end, DialogMessage and
' DialogAnswer carry the message box text and reply, and LogErrorOut records each failure. The
' counters and ErrorsContinueFlag live at module level for the whole run. Counts therefore
' accumulate across calls, and a 'No' reply silences dialogs for every later call.
Imports System.Reflection

Module FunctionSpecialDirectryChange
    '
    ' 特殊ディレクトリ（環境変数）の変換をする
    '
    Dim CallCount As Integer = 0                    ' Function 呼び出し回数
    ''' <summary>
    ''' Incremented once per failure in any call and never reset, so the count shown in dialogs is a
    ''' running total for the run.
    ''' </summary>
    Dim ErrorCount As Integer = 0                   ' Error 発生数
    Dim ExitDoFlag As Boolean = False               ' DO LOOP からの脱出フラグ ON = 脱出
    ''' <summary>
    ''' Set only when the user answers No; after that, failures are still logged but no dialog
    ''' appears for the rest of the run.
    ''' </summary>
    Dim ErrorsContinueFlag As Boolean = False       ' エラーメッセージ出力有無フラグ ON = 出力しない

    ''' <summary>
    ''' Returns '' for empty input, or the input unchanged when it has no '#'. Otherwise it returns
    ''' the fully expanded path, or whatever ReturnData holds when a failure ends the loop early.
    ''' </summary>
    Public Function FuncSpecialDirectryChange(ByVal CallModule As String _
                                            , ByVal OriginalPathName As String _
                                            , ByVal ItemName As String) As String
        Dim ThisMethodName As String = MethodBase.GetCurrentMethod.Name         ' FunctionName

        Dim ReturnData As String = OriginalPathName
        Dim WorkDataIndex1 As Integer = 0
        Dim WorkDataIndex2 As Integer = 0
        Dim BeforeString As String = ""
        Dim AfterString As String = ""
        Dim RemainingString As String = ""

        ' Counted before the empty and no-'#' early returns, so those calls are included in the
        ' total.
        CallCount += 1

        ' Saved because every failure branch forces LogOutFlag on. The early returns below come
        ' before any change to it, so only the final Return needs the restore.
        Dim LogOutFlagSave As Boolean = LogOutFlag      ' 処理前の LogOutFlag の状態を保存

        If OriginalPathName = "" Then               ' OriginalPathName = "" の時に Return
            Return ""
        End If

        If 0 <= OriginalPathName.IndexOf("#") Then
        Else
            Return OriginalPathName

            '1行目変換処理開始
        End If

        Do
            ' Positions are zero-based. The second search starts after the first '#', so
            ' WorkDataIndex2 is -1 when that '#' has no partner.
            WorkDataIndex1 = ReturnData.IndexOf("#")
            WorkDataIndex2 = ReturnData.IndexOf("#", WorkDataIndex1 + 1)
            ' The whole value is one marker, such as '#TEMP#'. Here the text goes to the converter
            ' with its '#' signs still on, unlike the inner-marker case, which passes only the
            ' name between them.
            If WorkDataIndex1 = 0 And WorkDataIndex2 = Len(ReturnData) - 1 Then
                BeforeString = ReturnData
                AfterString = FuncSpecialDirectryConvert(ThisMethodName, BeforeString)
                LogOut(ThisMethodName, "'" & AfterString & "'")
                ReturnData = AfterString

                ' Getting back the input unchanged, or an empty string, counts as failure.
                ' ReturnData has already taken that result, so it is what the call returns.
                If BeforeString = AfterString Or AfterString = "" Then
                    LogOutFlag = True
                    ErrorCount += 1
                    DialogMessage = "        Function = " & ThisMethodName & vbCrLf _
                                  & "Source code line = 85" & vbCrLf _
                                  & "      CallModule = " & CallModule & vbCrLf _
                                  & "OriginalPathName = " & OriginalPathName & vbCrLf _
                                  & "        ItemName = " & ItemName & vbCrLf _
                                  & "       CallCount = " & CallCount.ToString & vbCrLf _
                                  & "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf _
                                  & "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf _
                                  & "項目名  " & ItemName & vbCrLf _
                                  & "設定値  " & FuncFolderResolution(ThisMethodName, ReturnData, "", 2, 2) & vbCrLf

                    LogErrorOut(ThisMethodName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)

                    DialogMessage += vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & _
                                     "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"
                    If ErrorsContinueFlag = True Then

                    Else
                        ' Cancel runs End, which terminates the whole application at once. No sets
                        ' ErrorsContinueFlag, and Yes or any other reply just falls through.
                        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, DialogTitle)
                        Select Case DialogAnswer
                            Case MsgBoxResult.Cancel
                                End
                            Case MsgBoxResult.No
                                ErrorsContinueFlag = True ' 以降のエラーメッセ時ジは出力なし
                            Case Else
                        End Select
                    End If
                    ' Exit Do skips the trailing '#' check and goes straight to restoring
                    ' LogOutFlag.
                    Exit Do
                End If
            Else
                ' An unpaired '#' stops the loop; nothing more is converted, and ReturnData is
                ' returned as it stands.
                If WorkDataIndex2 = -1 Then
                    LogOutFlag = True
                    ErrorCount += 1
                    DialogMessage = "        Function = " & ThisMethodName & vbCrLf _
                                    & "Source code line = 137" & vbCrLf _
                                    & "      CallModule = " & CallModule & vbCrLf _
                                    & "OriginalPathName = " & OriginalPathName & vbCrLf _
                                    & "        ItemName = " & ItemName & vbCrLf _
                                    & "       CallCount = " & CallCount.ToString & vbCrLf _
                                    & "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf _
                                    & "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf _
                                    & "項目名  " & ItemName & vbCrLf & vbCrLf _
                                    & "" & FuncFolderResolution(ThisMethodName, ReturnData, "", 2, 2) & vbCrLf & vbCrLf _
                                    & "対になる # が見つかりません。" & vbCrLf

                    LogErrorOut(ThisMethodName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)

                    DialogMessage += vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & _
                                     "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"

                    If ErrorsContinueFlag = True Then

                    Else
                        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, DialogTitle)
                        Select Case DialogAnswer
                            Case MsgBoxResult.Cancel
                                End
                            Case MsgBoxResult.No
                                ErrorsContinueFlag = True ' 以降のエラーメッセ時ジは出力なし
                            Case Else
                        End Select
                    End If
                    Exit Do
                End If
                ' Mid is one-based, so WorkDataIndex1 + 2 is the character right after the first
                ' '#', and the length counts only the characters between the pair. For
                ' 'C:\#TEMP#\x' the indexes are 3 and 8, giving Mid(s, 5, 4) = 'TEMP'.
                BeforeString = Mid(ReturnData, WorkDataIndex1 + 2, WorkDataIndex2 - WorkDataIndex1 - 1)
                AfterString = FuncSpecialDirectryConvert(ThisMethodName, BeforeString)

                ' On this failure the message names the unset marker, and ReturnData still holds
                ' the text with this marker unexpanded.
                If BeforeString = AfterString Or AfterString = "" Then ' BeforeString と AfterString が一致、;環境変数が空白の時は変換失敗としてスルー
                    LogOutFlag = True
                    ErrorCount += 1

                    DialogMessage = "        Function = " & ThisMethodName & vbCrLf _
                                    & "Source code line = 185" & vbCrLf _
                                    & "      CallModule = " & CallModule & vbCrLf _
                                    & "OriginalPathName = " & OriginalPathName & vbCrLf _
                                    & "        ItemName = " & ItemName & vbCrLf _
                                    & "       CallCount = " & CallCount.ToString & vbCrLf _
                                    & "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf _
                                    & "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf _
                                    & "項目名  " & ItemName & vbCrLf _
                                    & FuncFolderResolution(ThisMethodName, ReturnData, "", 2, 2) & vbCrLf & vbCrLf _
                                    & BeforeString & " が未設定です。" & vbCrLf
                    LogErrorOut(ThisMethodName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)

                    DialogMessage += vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & _
                                     "    はい : 表示して継続    いいえ : 非表示で継続    キャンセル : 終了"
                    If ErrorsContinueFlag = True Then

                    Else
                        DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation, DialogTitle)
                        Select Case DialogAnswer
                            Case MsgBoxResult.Cancel
                                End
                            Case MsgBoxResult.No
                                ErrorsContinueFlag = True ' 以降のエラーメッセ時ジは出力なし
                            Case Else
                        End Select
                    End If
                    Exit Do
                End If

                ' Splice step: keep the text before the first '#', insert the converted value,
                ' then keep the text after the second '#'. For '#TEMP#\log' (length 10, indexes 0
                ' and 5), RemainingString = Right(s, 4) = '\log', so the result is the converted
                ' value followed by '\log'.
                If WorkDataIndex1 = 0 Then
                    If WorkDataIndex2 = Len(ReturnData) Then
                        ReturnData = AfterString
                    Else
                        RemainingString = Right(ReturnData, Len(ReturnData) - WorkDataIndex2 - 1)
                        ReturnData = AfterString & RemainingString
                    End If

                Else
                    If WorkDataIndex2 = Len(ReturnData) Then
                        ReturnData = Left(ReturnData, WorkDataIndex1) & AfterString & RemainingString
                    Else
                        ' A zero-based index equals the number of characters ahead of it, so
                        ' Left(ReturnData, WorkDataIndex1) takes exactly the text before the first
                        ' '#'.
                        Dim LeftString As String = Left(ReturnData, WorkDataIndex1)
                        RemainingString = Right(ReturnData, Len(ReturnData) - WorkDataIndex2 - 1)
                        ReturnData = LeftString & AfterString & RemainingString
                    End If
                End If
            End If

            ' A converted value that itself contains '#' is scanned again on the next pass. The
            ' loop ends only when no '#' remains or a failure exits it.
            If 0 <= ReturnData.IndexOf("#") Then

            Else
                Exit Do
            End If
        Loop
        '1行目変換処理終了

        LogOutFlag = LogOutFlagSave   ' 処理前の LogOutFlag の状態を復元

        ' Reached both at the normal loop end and after every Exit Do, so LogOutFlag has been
        ' restored on all paths that changed it.
        Return ReturnData
    End Function

End Module
