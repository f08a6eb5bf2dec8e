' Expands Windows environment variables written as %NAME% inside a path or setting value, one pair
' of percent signs at a time, until no percent sign remains. A failure is a name that expands to
' itself or to nothing, or a percent sign with no partner. Each failure is written through
' LogErrorOut and, unless the user earlier chose to hide errors, shown in a Yes/No/Cancel box.
' Cancel ends the application; every other answer stops expanding and returns the string as far as
' it got. The counters and the hide flag are module-level, so later calls keep earlier choices.
Imports System.Reflection

Module FunctionEnvironmentVariableChange

    '======================================================================
    '
    '   環境変数の展開サブルーチン
    '
    '   引数　　　需要元対象コードモジュール名
    '   　　　　  パスを含むファイル名
    '   　　　　  エラーが発生した場合表示する項目名
    '
    '======================================================================

    Private CallCount As Integer = 0
    ''' <summary>
    ''' Counts failed expansions over all calls; the count appears in each error report beside
    ''' CallCount.
    ''' </summary>
    Private ErrorCount As Integer = 0
    Private ExitDoFlag As Boolean = False
    ''' <summary>
    ''' Set when the user answers No; from then on failures are still logged but no dialog is shown,
    ''' and nothing in this module clears it.
    ''' </summary>
    Private ErrorsContinueFlag As Boolean = False

    ''' <summary>
    ''' CallModule and ItemName only label the error reports. The result is OriginalPathName with
    ''' each %NAME% replaced by its value. Empty input gives "", and input without a percent sign
    ''' comes back unchanged.
    ''' </summary>
    Function FuncEnvironmentVariableChange(CallModule As String, OriginalPathName As String, ItemName As String) As String

        'ローカル宣言
        Dim FunctionName As String = MethodBase.GetCurrentMethod.Name
        ' Works on a copy so the reports can still show the caller's original text.
        Dim ChangePathName As String = OriginalPathName
        Dim PercentStartCount As Integer = 0
        Dim PercentEndCount As Integer = 0
        Dim Temp1 As String = ""
        Dim Temp2 As String = ""
        Dim Temp3 As String = ""

        ' カウントアップ
        CallCount = CallCount + 1

        '空白('')が渡されてきた場合
        If OriginalPathName = "" Then
            FuncEnvironmentVariableChange = ""
            Exit Function
        End If

        ' 環境変数が含まれているかチェック,無ければ終わり
        If OriginalPathName.IndexOf("%") < 0 Then
            FuncEnvironmentVariableChange = OriginalPathName
            Exit Function
        End If


        '
        ' 条件を満たしていれば環境変数を展開するDoループ
        '
        Do While ChangePathName.IndexOf("%") >= 0

            ' 環境変数の位置を求める
            PercentStartCount = ChangePathName.IndexOf("%")
            ' The search for the closing sign starts one past the opening one; -1 means the
            ' opening sign has no partner.
            PercentEndCount = ChangePathName.IndexOf("%", PercentStartCount + 1)

            ' When the whole string is exactly one %NAME% token, such as "%APPDATA%", it is handed
            ' to ExpandEnvironmentVariables in one piece.
            If PercentStartCount = 0 And PercentEndCount = Len(ChangePathName) - 1 Then
                Temp1 = ChangePathName
                Temp2 = Environment.ExpandEnvironmentVariables(Temp1)
                ChangePathName = Temp2
                ' ExpandEnvironmentVariables leaves an unknown name as it is, so an unchanged
                ' result means the variable is not defined; an empty result also counts as a
                ' failure.
                If Temp1 = Temp2 Or Temp2 = "" Then
                    ErrorCount = ErrorCount + 1
                    ' The report pairs a fixed line label with the actual caller line from
                    ' FuncCurrentLineNumberGet, then lists the arguments and both counters.
                    DialogMessage = "        Function = " & FunctionName & vbCrLf &
                                "Source code line = " & "88 , " & CStr(FuncCurrentLineNumberGet()) & vbCrLf &
                                "      CallModule = " & CallModule & vbCrLf &
                                "OriginalPathName = " & OriginalPathName & vbCrLf &
                                "        ItemName = " & ItemName & vbCrLf &
                                "       CallCount = " & CallCount.ToString & vbCrLf &
                                "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                                "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                                "項目名  " & ItemName & vbCrLf
                    ' InStr returns a position, so any backslash makes this true and the path is
                    ' laid out as an indented folder tree by FuncFolderResolution.
                    If InStr(ChangePathName, "\") Then
                        DialogMessage = DialogMessage &
                                "設定値  " & FuncFolderResolution(FunctionName, ChangePathName, "", 2, 2) & vbCrLf
                    Else
                        DialogMessage = DialogMessage &
                                "設定値  " & ChangePathName & vbCrLf
                    End If
                    ' Logging comes before the hide flag is checked, so every failure reaches the
                    ' error log even when no dialog appears.
                    LogErrorOut(FunctionName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)
                    DialogMessage = DialogMessage & vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & "    はい : 表示して継続" &
                       "    いいえ : 非表示で継続" &
                       "    キャンセル : 終了"
                    ' Leaving the loop here returns the partly expanded string without asking.
                    If ErrorsContinueFlag Then Exit Do
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, DialogTitle)
                    ' Cancel ends the whole application with End. Yes and No both leave the loop,
                    ' and No also hides later dialogs.
                    Select Case DialogAnswer
                        Case MsgBoxResult.Cancel
                            End
                            Exit Do
                        Case MsgBoxResult.No
                            ErrorsContinueFlag = True
                            Exit Do
                        Case Else
                            Exit Do
                    End Select
                End If
            ElseIf PercentEndCount = -1 Then
                ' Reached when the first percent sign has no closing partner, as in "C:\%TEMP\x";
                ' the same report, log and dialog steps follow.
                ErrorCount = ErrorCount + 1
                DialogMessage = "        Function = " & FunctionName & vbCrLf &
                            "Source code line = " & "139 , " & CStr(FuncCurrentLineNumberGet()) & vbCrLf &
                            "      CallModule = " & CallModule & vbCrLf &
                            "OriginalPathName = " & OriginalPathName & vbCrLf &
                            "        ItemName = " & ItemName & vbCrLf &
                            "       CallCount = " & CallCount.ToString & vbCrLf &
                            "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                            "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                            "項目名  " & ItemName & vbCrLf & vbCrLf
                If InStr(ChangePathName, "\") Then
                    DialogMessage = DialogMessage &
                            FuncFolderResolution(FunctionName, ChangePathName, "", 2, 2) & vbCrLf & vbCrLf & "対になる % が見つかりません。" & vbCrLf
                Else
                    DialogMessage = DialogMessage &
                            ChangePathName & vbCrLf & vbCrLf & "対になる % が見つかりません。" & vbCrLf
                End If
                LogErrorOut(FunctionName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)
                DialogMessage = DialogMessage & vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & "    はい : 表示して継続" &
                    "    いいえ : 非表示で継続" &
                    "    キャンセル : 終了"
                If ErrorsContinueFlag Then Exit Do
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, DialogTitle)
                Select Case DialogAnswer
                    Case MsgBoxResult.Cancel
                        End
                        Exit Do
                    Case MsgBoxResult.No
                        ErrorsContinueFlag = True
                        Exit Do
                    Case Else
                        Exit Do
                End Select
            Else
                'リプレース対象文字を取り出す
                Temp1 = Mid(ChangePathName, PercentStartCount + 1, PercentEndCount - PercentStartCount + 1)

                '文字列を展開する
                Temp2 = Environment.ExpandEnvironmentVariables(Temp1)

                ' Temp1 was cut with Mid, which is 1-based, so PercentStartCount + 1 lands on the
                ' opening sign and the length covers both signs. For "C:\%TEMP%\x", start 3 and
                ' end 8 give Mid(s, 4, 6) = "%TEMP%". A token that expands to itself is reported
                ' as unset.
                If Temp1 = Temp2 Or Temp2 = "" Then
                    ErrorCount = ErrorCount + 1
                    DialogMessage = "        Function = " & FunctionName & vbCrLf &
                            "Source code line = " & "184 , " & CStr(FuncCurrentLineNumberGet()) & vbCrLf &
                            "      CallModule = " & CallModule & vbCrLf &
                            "OriginalPathName = " & OriginalPathName & vbCrLf &
                            "        ItemName = " & ItemName & vbCrLf &
                            "       CallCount = " & CallCount.ToString & vbCrLf &
                            "      ErrorCount = " & ErrorCount.ToString & vbCrLf & vbCrLf &
                            "環境変数の展開に失敗しました。" & vbCrLf & vbCrLf &
                            "項目名  " & ItemName & vbCrLf
                    If InStr(ChangePathName, "\") Then
                        DialogMessage = DialogMessage &
                                FuncFolderResolution(FunctionName, ChangePathName, "", 2, 2) & vbCrLf & vbCrLf &
                                Temp1 & " が未設定です。" & vbCrLf
                    Else
                        DialogMessage = DialogMessage &
                                ChangePathName & vbCrLf & vbCrLf &
                                Temp1 & " が未設定です。" & vbCrLf
                    End If
                    LogErrorOut(FunctionName, vbCrLf & "==========================================" & vbCrLf & DialogMessage & "==========================================" & vbCrLf)
                    DialogMessage = DialogMessage & vbCrLf & "継続しますか？" & vbCrLf & vbCrLf & "    はい : 表示して継続" &
                       "    いいえ : 非表示で継続" &
                       "    キャンセル : 終了"
                    If ErrorsContinueFlag Then Exit Do
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation, DialogTitle)
                    Select Case DialogAnswer
                        Case MsgBoxResult.Cancel
                            End
                            Exit Do
                        Case MsgBoxResult.No
                            ErrorsContinueFlag = True
                            Exit Do
                        Case Else
                            Exit Do
                    End Select

                Else
                    '置き換える文字列の前半と後半をそれぞれ取り出す
                    If PercentStartCount = 0 Then
                        If PercentEndCount = Len(ChangePathName) Then
                            'env とだけいった場合は展開された値だけを返す
                            ChangePathName = Temp2
                        Else
                            ' The token sits at the front, so Temp3 is everything after the
                            ' closing sign and the value goes in front of it.
                            Temp3 = Right(ChangePathName, Len(ChangePathName) - PercentEndCount - 1)
                            ChangePathName = Temp2 & Temp3
                        End If
                    Else
                        If PercentEndCount = Len(ChangePathName) Then
                            ChangePathName = Left(ChangePathName, PercentStartCount) & Temp2 & Temp3
                        Else
                            ' For "C:\%TEMP%\x" (length 11, start 3, end 8), the prefix is Left(s,
                            ' 3) = "C:\" and the suffix is Right(s, 11 - 8 - 1) = "\x". The string
                            ' becomes "C:\" & value & "\x".
                            Temp1 = Left(ChangePathName, PercentStartCount)
                            Temp3 = Right(ChangePathName, Len(ChangePathName) - PercentEndCount - 1)
                            ' The loop then scans again from the start, so a value that itself
                            ' contains a percent sign is processed too.
                            ChangePathName = Temp1 & Temp2 & Temp3
                        End If
                    End If
                End If
            End If

        Loop

        FuncEnvironmentVariableChange = ChangePathName

    End Function


End Module
