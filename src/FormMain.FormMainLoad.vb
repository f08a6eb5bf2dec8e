' Builds the main window's state from saved settings. First it scans every bank and button slot
' for internal date/time commands and fills the 1-based alarm tables. Then it splits the on/off
' colours and draws the current bank's buttons. Last it applies the bank background, the timer
' interval and the CPU temperature flags, and sets FormMainReadyFLag before ApplicationCheck runs.
' TabControlSelect turns a 1-based page number into the current Bank and repaints that bank's
' background.
Imports System.Threading


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'Tabページボタン用（一辺の高さの規定値）
    Private Const TabControlHeightMin As Integer = 25

    Public Sub FormMainLoad(ByVal CallModule As String)

        'このメソッドの名称を取得
        Dim MethodName As String = ThisFormName & "." & Reflection.MethodBase.GetCurrentMethod().Name

        'ログ出力
        Call LogOut(MethodName, MethodName & "  Line  149  , " & FuncCurrentLineNumberGet(149) & "  UpdateInvalid = " & UpdateInvalid)
        UpdateInvalid = False
        Call LogOut(MethodName, MethodName & "  Line  153  , " & FuncCurrentLineNumberGet(153) & "  UpdateInvalid = " & UpdateInvalid & vbCrLf)
        AlarmFlag = False
        AlarmBank = -1
        ' The arrays are sized before DateTimeArrayMax is set to 25, so their size comes from
        ' whatever value DateTimeArrayMax held on entry.
        ReDim DateTimeArrayButton(DateTimeArrayMax)
        ReDim DateTimeArraySetting(DateTimeArrayMax)
        DateTimeArrayMax = 25
        DateTimeArrayCount = 0
        ' LoopBank is the leading digit of the loop value, so 100 gives "1" and 300 gives "3".
        For ButtonLoop1 As Integer = 100 To ArrayMax Step 100
            Dim LoopBank As String = Strings.Left(Trim(Str(ButtonLoop1)), 1)
            For ButtonLoop2 As Integer = 0 To 24 '0ベースにしている
                ' Str adds a leading space and Right keeps two digits, so slot 5 gives Str(105) =
                ' " 105" and then "05".
                Dim LoopBangou As String = Strings.Right(Str(100 + ButtonLoop2), 2)
                If FuncEnvironmentVariableChange(MethodName, My.Settings("ButtonPath" & LoopBank & LoopBangou), "ButtonPath" & LoopBank & LoopBangou) = "InternalCommand" Then
                    Select Case My.Settings.Item("ButtonFile" & LoopBank & LoopBangou)
                        ' The second case is a string range test, so it matches any file name that
                        ' sorts between "DateTimeRunOn0" and "DateTimeRunOn9", not just the ten
                        ' single-digit names.
                        Case "DateTimeAlarm", "DateTimeRunOn0" To "DateTimeRunOn9"
                            ' Once the count reaches the limit of 25, each further date/time
                            ' button is reported and skipped rather than stored.
                            If DateTimeArrayMax <= DateTimeArrayCount Then
                                DialogMessage = "アラームの設定数が " & DateTimeArrayMax.ToString & "件を超えました。" & vbCrLf & vbCrLf & "    Button" & LoopBank & LoopBangou & " のアラームは無視して継続します。"
                                ' The interval timer is stopped while the modal box is open so its
                                ' ticks don't run behind the dialog, and it is restarted
                                ' afterwards; every MsgBox in this file follows the same pattern.
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, vbOKOnly + vbExclamation, DialogTitle)
                                TimerInterval.Enabled = True
                            Else
                                ' The count is raised before it is used as an index, so entries
                                ' start at 1 and element 0 is never filled.
                                DateTimeArrayCount += 1
                                Try
                                    DateTimeArrayButton(DateTimeArrayCount) = LoopBank & LoopBangou
                                    Dim ButtonParameter As String = My.Settings("ButtonParameter" & LoopBank & LoopBangou)
                                    ' The parameter is padded to 19 characters, cut to 19 and
                                    ' trimmed. A 25-character value keeps its first 19 characters
                                    ' and is accepted, while an 8-character value trims back to 8
                                    ' and is rejected.
                                    ButtonParameter = Trim(Strings.Left(ButtonParameter & Space(19), 19))
                                    Select Case Len(ButtonParameter)
                                        Case 0
                                            DialogMessage = "Button" & LoopBank & LoopBangou & " の " & My.Settings.Item("ButtonFile" & LoopBank & LoopBangou) & " ButtonParameter" & "    '" & My.Settings.Item("ButtonParameter" & LoopBank & LoopBangou) & "' が未設定です。" & vbCrLf & vbCrLf & "        無視して継続します。"
                                            TimerInterval.Enabled = False
                                            DialogAnswer = MsgBox(DialogMessage, vbOKOnly + vbExclamation, DialogTitle)
                                            TimerInterval.Enabled = True
                                        ' Exactly 19 characters is the only accepted length; the
                                        ' value is stored unchanged.
                                        Case 19
                                        Case Else
                                            DialogMessage = "Button" & LoopBank & LoopBangou & " の " & My.Settings.Item("ButtonFile" & LoopBank & LoopBangou) & " ButtonParameter" & "    '" & My.Settings.Item("ButtonParameter" & LoopBank & LoopBangou) & "' が不正です。" & vbCrLf & vbCrLf & "        無視して継続します。"
                                            TimerInterval.Enabled = False
                                            DialogAnswer = MsgBox(DialogMessage, vbOKOnly + vbExclamation, DialogTitle)
                                            TimerInterval.Enabled = True
                                            ' A rejected parameter is stored as an empty string,
                                            ' so the button keeps its slot in the alarm tables.
                                            ButtonParameter = ""
                                    End Select
                                    DateTimeArraySetting(DateTimeArrayCount) = ButtonParameter
                                Catch ex As Exception
                                    DialogMessage = "設定変更でエラーが発生しました。" & vbCrLf & vbCrLf & "    アプリの再起動をします。"
                                    TimerInterval.Enabled = False
                                    DialogAnswer = MsgBox(DialogMessage, vbOKOnly + vbExclamation, DialogTitle)
                                    TimerInterval.Enabled = True
                                    ' The tray icon is hidden before the restart so it does not
                                    ' stay behind from the closing instance.
                                    NotifyIcon1.Visible = False
                                    Application.Restart()
                                End Try
                            End If
                    End Select
                End If
            Next
        Next
        ' From here on DateTimeArrayMax holds the number of entries actually loaded, which is the
        ' last valid index (1..count).
        DateTimeArrayMax = DateTimeArrayCount

        Me.MaximizeBox = My.Settings.Item(Me.Name & "_MaximizeBox")
        If MaximizeBox = True Then
            ' The maximized form is limited to the primary screen's bounds.
            Me.MaximumSize = Screen.PrimaryScreen.Bounds.Size
        End If

        '色分離
        Call ColorBunri(MethodName, "ColorOff", My.Settings.Item("ColorOff"))
        ' ColorBunri leaves its result in the shared ColorAlpha/Red/Green/Blue fields, so they
        ' must be copied before the next ColorBunri call overwrites them.
        ColorOffAlpha = ColorAlpha
        ColorOffRed = ColorRed
        ColorOffGreen = ColorGreen
        ColorOffBlue = ColorBlue

        '色分離
        Call ColorBunri(MethodName, "ColorOn", My.Settings.Item("ColorOn"))
        ColorOnAlpha = ColorAlpha
        ColorOnRed = ColorRed
        ColorOnGreen = ColorGreen
        ColorOnBlue = ColorBlue

        'FileArrayの初期化ができたのでButtonの表示ができる
        For index = 0 To ButtonArray.Length - 1
            Bangou = Strings.Right(Str(100 + index), 2)
            ' FileArray is keyed by bank times 100 plus slot, so Bank "2" and index 7 read element
            ' 207.
            If FileArray(Val(Bank) * 100 + Val(Bangou)) = "" Then
                ' An empty slot shows its own id, such as "207", and is greyed out and disabled.
                Me.ButtonArray(index).Text = Bank & Bangou
                Me.ButtonArray(index).BackColor = Color.LightGray
                Me.ButtonArray(index).BackgroundImage = Nothing
                Me.ButtonArray(index).Enabled = False
            Else
                Me.ButtonArray(index).Text = ""
                '色分離
                Call ButtonBackColor(MethodName, "Off", index, ColorOffAlpha, ColorOffRed, ColorOffGreen, ColorOffBlue)
                IconImageFileName = My.Settings("ButtonImage" & Bank & Bangou)
                If IconImageFileName = "" Then
                    ' With no image, the button shows ButtonText if it is set and falls back to
                    ' the file entry itself.
                    If My.Settings.Item("ButtonText" & Bank & Bangou) = "" Then
                        Me.ButtonArray(index).BackgroundImage = Nothing
                        Me.ButtonArray(index).Text = FileArray(Val(Bank) * 100 + Val(Bangou))
                    Else
                        Me.ButtonArray(index).BackgroundImage = Nothing
                        Me.ButtonArray(index).Text = My.Settings.Item("ButtonText" & Bank & Bangou)
                    End If
                Else
                    Call ImageDrawing(MethodName, index)
                End If
                Try
                    Me.ButtonArray(index).Enabled = True
                    ' The tooltip shows the file entry and its parameter on two lines, both read
                    ' with the same bank*100+slot key.
                    Me.ToolTip.SetToolTip(Me.ButtonArray(index), FileArray(Val(Bank) * 100 + Val(Bangou)) & vbCrLf & ParameterArray(Val(Bank) * 100 + Val(Bangou)))
                Catch ex As System.IndexOutOfRangeException
                    DialogMessage = "ToolTip の設定に失敗しました。" & vbCrLf & vbCrLf & _
                        "ToolTip.SetToolTip(ButtonArray( " & index.ToString & " )," & vbCrLf & _
                        "    FileArray( " & (Bank * 100 + Bangou).ToString & " )" & vbCrLf & _
                        "        ParameterArray( " & (Bank * 100 + Bangou).ToString & " )" & vbCrLf & vbCrLf & ex.Message
                    Call LogErrorOut(MethodName, MethodName & "  Line  337 , " & FuncCurrentLineNumberGet(337) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                    DialogMessage = DialogMessage & vbCrLf & vbCrLf & _
                    "エラーを無視して継続しますか？" & vbCrLf & vbCrLf & _
                    "        はい" & vbTab & " 無視して継続" & vbCrLf & _
                    "      いいえ" & vbTab & " 終了"
                    TimerInterval.Enabled = False
                    DialogAnswer = MsgBox(DialogMessage, vbCritical + vbYesNo, DialogTitle)
                    TimerInterval.Enabled = True
                    Select Case DialogAnswer
                        Case vbYes
                        ' Yes skips this button's tooltip and goes on to the next button; any
                        ' other answer closes the form.
                        Case Else : Me.Close()
                    End Select
                Catch ex As Exception
                    DialogMessage = "ModuleName  " & MethodName & vbCrLf & _
                    "LineNumber  362" & vbCrLf & vbCrLf & _
                    "予期せぬエラーが発生しました。" & vbCrLf & vbCrLf & ex.Message
                    Call LogErrorOut(MethodName, MethodName & "  Line  366  , " & FuncCurrentLineNumberGet(366) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                    DialogMessage = DialogMessage & vbCrLf & _
                    "エラーを無視して継続しますか？" & vbCrLf & vbCrLf & _
                    "        はい" & vbTab & " 無視して継続" & vbCrLf & _
                    "      いいえ" & vbTab & " 終了"
                    TimerInterval.Enabled = False
                    DialogAnswer = MsgBox(DialogMessage, vbCritical + vbYesNo, DialogTitle)
                    TimerInterval.Enabled = True
                    ' Yes moves on to the next button; any other answer closes the form and the
                    ' exception propagates.
                    Select Case DialogAnswer
                        Case vbYes
                        Case Else : Me.Close()
                            Throw
                    End Select
                End Try
            End If
        Next
        'Buton構築完了
        Me.Refresh()

        ' A blank background colour for the bank falls back to the system Control colour.
        If My.Settings.Item("ButtonBackgroundColor" & Bank) = "" Then
            PictureBoxButtonBackground.BackColor = Color.FromKnownColor(KnownColor.Control)
        Else
            '色分離
            Call ColorBunri(MethodName, "ButtonBackgroundColor" & Bank, My.Settings.Item("ButtonBackgroundColor" & Bank))
            PictureBoxButtonBackground.BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
        End If

        ' IntervalTime is in milliseconds and the text box shows seconds, so 5000 shows as " 5",
        ' with the leading space that Str adds.
        TimerInterval.Interval = My.Settings.Item("IntervalTime")
        TextBoxInterval.Text = Str(My.Settings.Item("IntervalTime") / 1000)
        CpuTempFlag = My.Settings.Item("CpuTemp")
        LabelCpuTemp.Text = ""
        CpuTempLogFlag = My.Settings.Item("CpuTempLog")

        'FormMainが構築完了したのでFormMainReadyFLagをTrueにする            
        FormMainReadyFLag = True

        ' ApplicationCheck runs only after FormMainReadyFLag has been set.
        Call ApplicationCheck(MethodName)

        ' Focus is placed on ButtonHidden instead of any of the bank buttons.
        ButtonHidden.Select()

    End Sub

    ''' <summary>
    ''' PageIndex is 1-based; for example, 3 selects tab index 2 and makes Bank "3".
    ''' </summary>
    Private Sub TabControlSelect(ByVal CallModule As String, ByVal PageIndex As Integer)

        Dim MethodName As String = ThisFormName & "." & Reflection.MethodBase.GetCurrentMethod().Name

        ' A negative PageIndex changes nothing: the tab, Bank and background all stay as they are.
        If 0 <= PageIndex Then

            TabControl.SelectedIndex = PageIndex - 1
            ' Bank is read back from SelectedIndex rather than PageIndex, so it follows whatever
            ' tab the control actually selected.
            Bank = Trim(Str((TabControl.SelectedIndex + 1)))

            ' This repeats the background logic from FormMainLoad for the newly selected bank.
            If My.Settings.Item("ButtonBackgroundColor" & Bank) = "" Then
                PictureBoxButtonBackground.BackColor = Color.FromKnownColor(KnownColor.Control)
            Else
                '色分離
                Call ColorBunri(MethodName, "ButtonBackgroundColor" & Bank, My.Settings.Item("ButtonBackgroundColor" & Bank))
                PictureBoxButtonBackground.BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
            End If

        End If
    End Sub

    Private Sub Application_ApplicationExit(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim MethodName As String = ThisFormName & "." & Reflection.MethodBase.GetCurrentMethod().Name

        ' The tray icon is hidden on exit so it does not stay in the notification area after the
        ' process ends.
        NotifyIcon1.Visible = False
        'ApplicationExitイベントハンドラを削除する
        RemoveHandler Application.ApplicationExit, AddressOf Application_ApplicationExit
    End Sub
End Class
