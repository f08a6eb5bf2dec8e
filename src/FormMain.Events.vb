' Handles the main window's events: the tray icon, tab switching and owner-drawn tabs, the hide,
' close and settings buttons, the interval combo box, and resizing. State lives in fields shared
' across the partial class (Bank, TabPageIndex, ColorAlpha/Red/Green/Blue, the FormMainFitting
' values, DialogMessage) and in My.Settings, which holds tab colours, fitting ranges and window
' geometry. Each modal MsgBox is bracketed by disabling TimerInterval and re-enabling it
' afterwards, so the timer does not tick while a dialog is open. Resize snaps the width to one of
' two layouts; ResizeEnd runs a four-step edge calibration, snaps the form to screen edges and
' saves its geometry.
Option Explicit On

Imports Microsoft.VisualBasic

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'カラー表示用

    'フォーム揃え用

    'システムトレイ用アイコン

    Private Const FormWidthMin As Integer = 334
    ''' <summary>
    ''' The two snap widths for FormMain_Resize. Their difference, 392 - 334 = 58, is the value
    ''' FormMainFittingAddition takes for the wide layout.
    ''' </summary>
    Private Const FormWidthMax As Integer = 392

    ''' <summary>
    ''' Clicking the tray icon shows the form again. Setting TopMost to True and then back to False
    ''' brings the window to the front without leaving it pinned above other windows.
    ''' </summary>
    Private Sub NotifyIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        Show()
        TopMost = True
        TopMost = False

        ApplicationCheck(ThisMethodName)
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Bank is the 1-based tab number as text. For SelectedIndex 0, Str gives " 0", adding 1
        ' gives 1, and Trim gives "1", so the setting read is "ButtonBackgroundColor1".
        Bank = Trim(Str(TabControl.SelectedIndex) + 1)

        'タブコントロールのボタン背景色設定
        If My.Settings.Item("ButtonBackgroundColor" & Bank) = "" Then
            ' An empty setting means no colour was chosen for this tab, so the button background
            ' falls back to the system Control colour.
            PictureBoxButtonBackground.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
        Else
            ColorBunri(ThisMethodName, "ButtonBackgroundColor" & Bank, CStr(My.Settings.Item("ButtonBackgroundColor" & Bank)))
            ' The colour is built from the shared ColorAlpha, ColorRed, ColorGreen and ColorBlue
            ' fields, which the ColorBunri call just above is relied on to fill.
            PictureBoxButtonBackground.BackColor = System.Drawing.Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
        End If

        'フォーム設定 (Mono raises this for the first tab added in FormMain_Load, before the buttons exist)
        If FormMainReadyFLag Then FormMainLoad(ThisMethodName)
    End Sub

    Private Sub CheckBoxTopMost_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTopMost.CheckedChanged
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        TopMost = CheckBoxTopMost.Checked   'このフォームの重なりをコントロール
    End Sub

    Private Sub ButtonHidden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHidden.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Hiding to the tray switches the tray icon to its green image and clears FormShow, so
        ' other code can tell that the form is hidden.
        NotifyIcon1.Icon = AsToyBox_Green

        FormShow = False
        Visible = False    'フォーム非表示

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        Try
            '終了処理

            '通知アイコンクリア
            NotifyIcon1.Visible = False

            '終了
            Close()

        Catch ex As Exception

            ' Whether or not Close throws, the form still ends up closing. The error dialog runs
            ' with TimerInterval paused.
            DialogMessage = "Error  " & ThisMethodName & "  Line 2950 , " & FuncCurrentLineNumberGet(2962)
            TimerInterval.Enabled = False
            DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
            TimerInterval.Enabled = True

            Close()

        End Try
    End Sub

    Private Sub FormMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Hides the tray icon on every close path, including closes that do not come through
        ' ButtonClose, so the icon does not stay in the tray after the form is gone.
        NotifyIcon1.Visible = False
    End Sub

    Private Sub ButtonSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSetting.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' The guide text is filled in before the main form hides and the settings form opens.
        FormGuide.TextBoxGuide.Text = FormGuideMessage
        Hide()
        FormSetting.Show()
    End Sub

    '稼働時間
    Private Sub RunningTime(ByVal CallModule As String)
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        Dim WindowsTickTime As Integer
        Dim WindowsRunningHour As Integer
        Dim WindowsRunningMinute As Integer
        Dim WindowsRunningSecond As Integer
        Dim WindowsRunningString As String
        Dim i As Integer

        ' Uptime comes from Environment.TickCount. The largest masked value, 2,147,483,647 ms,
        ' rounds to 2,147,484 s, which shows as 596 h 31 m 24 s, so the hour part can grow past
        ' two digits.
        i = 0
        ' Clearing the sign bit keeps the count non-negative after TickCount wraps negative. The /
        ' gives a Double and the Integer rounds it to the nearest second, so 3,725,600 ms becomes
        ' 3726 s, not 3725.
        WindowsTickTime = (Environment.TickCount And Integer.MaxValue) / 1000
        ' Int truncates each quotient. The hours are taken out first, then the minutes from what
        ' remains, and the seconds are the leftover.
        WindowsRunningHour = Int(WindowsTickTime / 3600)
        WindowsRunningMinute = Int((WindowsTickTime - WindowsRunningHour * 3600) / 60) ' 残りを秒から分に…
        WindowsRunningSecond = WindowsTickTime - WindowsRunningHour * 3600 - WindowsRunningMinute * 60     ' 残りを分から秒へ
        ' Each part is padded to two digits, and hours keep all their digits. For example, 3726 s
        ' gives 1 h, 2 m and 6 s, shown as 01ﾟ 02' 06".
        WindowsRunningString = Format(WindowsRunningHour, "00") & "ﾟ " & Microsoft.VisualBasic.Right(("0" & Trim(Str(WindowsRunningMinute))), 2) & "' " & Microsoft.VisualBasic.Right(("0" & Trim(Str(WindowsRunningSecond))), 2) & """"

        ' Strips leading zeros and separators up to the first significant digit. "01ﾟ 02' 06""
        ' becomes "1ﾟ 02' 06"", and "00ﾟ 00' 05"" becomes "5"". If every digit is zero, no
        ' character matches and the string is left unchanged.
        Dim MaxI As Integer
        MaxI = Len(WindowsRunningString)
        For i = 1 To MaxI
            Dim CurrentChar As String
            CurrentChar = Mid(WindowsRunningString, i, 1)
            If CurrentChar <> "0" _
            AndAlso CurrentChar <> " " _
            AndAlso CurrentChar <> "ﾟ" _
            AndAlso CurrentChar <> "'" _
            AndAlso CurrentChar <> """" _
            Then
                ' Keeps the text from position i to the end. Right with length Len - i + 1 is the
                ' same as Mid(s, i).
                WindowsRunningString = Microsoft.VisualBasic.Right(WindowsRunningString, Len(WindowsRunningString) - i + 1)

                Exit For
            End If
        Next

        TextBoxPasoconKidouJikan.Text = WindowsRunningString
        ' Moves focus off the text box onto the hide button.
        ButtonHidden.Select()
    End Sub

    'タブコントロール描画処理
    Private Sub TabControl_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl.DrawItem
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        'タブページを取得
        Dim tp As TabPage = DirectCast(sender, TabControl).TabPages(e.Index)

        Dim br As SolidBrush = Nothing 'タブ文字
        Dim bg As SolidBrush = Nothing 'タブ背景

        ' TabPageIndex is a shared field, not a local. It holds the 1-based number of the tab
        ' being drawn, for example "3" for e.Index 2.
        TabPageIndex = (e.Index + 1).ToString

        '選択されたタブページかしらべる
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            '選択されたタブの背景を描く

            If TabControl.SelectedIndex = e.Index Then
                'アクティブタブに対する描画
                If My.Settings.Item("TabPageForeColorSelect" & TabPageIndex) <> "" _
                    And My.Settings.Item("TabPageBackColorSelect" & TabPageIndex) <> "" Then
                    'タブコントロールの色設定
                    ColorBunri(ThisMethodName, "TabPageForeColorSelect" & TabPageIndex, CStr(My.Settings.Item("TabPageForeColorSelect" & TabPageIndex)))
                    br = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                    ColorBunri(ThisMethodName, "TabPageBackColorSelect" & TabPageIndex, CStr(My.Settings.Item("TabPageBackColorSelect" & TabPageIndex)))
                    bg = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                Else
                    ' Default colours for the selected tab: ControlText text on GreenYellow for
                    ' tabs 1 to 4, and on Yellow for tabs 5 to 8.
                    Select Case TabPageIndex
                        Case "1" _
                             , "2" _
                             , "3" _
                             , "4"
                            'タブコントロールの色設定
                            ColorBunri(ThisMethodName, "ControlText", "ControlText")
                            br = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                            ColorBunri(ThisMethodName, "GreenYellow", "GreenYellow")
                            bg = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                        Case "5" _
                             , "6" _
                             , "7" _
                             , "8"
                            'タブコントロールの色設定
                            ColorBunri(ThisMethodName, "ControlText", "ControlText")
                            br = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                            ColorBunri(ThisMethodName, "Yellow", "Yellow")
                            bg = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                    End Select
                End If
            End If
        Else
            ' Unselected tabs follow the same rule with the NonSelect settings and fall back to
            ' ControlText on Control.
            If My.Settings.Item("TabPageForeColorNonSelect" & TabPageIndex) <> "" _
                And My.Settings.Item("TabPageBackColorNonSelect" & TabPageIndex) <> "" Then
                'タブの背景を描く
                ColorBunri(ThisMethodName, "TabPageForeColorNonSelect" & TabPageIndex, CStr(My.Settings.Item("TabPageForeColorNonSelect" & TabPageIndex)))
                br = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                ColorBunri(ThisMethodName, "TabPageBackColorNonSelect" & TabPageIndex, CStr(My.Settings.Item("TabPageBackColorNonSelect" & TabPageIndex)))
                bg = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
            Else
                'タブコントロールの色設定
                ColorBunri(ThisMethodName, "ControlText", "ControlText")
                br = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
                ColorBunri(ThisMethodName, "Control", "Control")
                bg = New SolidBrush(Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue))
            End If
        End If


        '文字列を描く書式
        Dim sf As New StringFormat
        'タブ内での文字列の位置を指定する
        '中央に表示する
        'タブのテキスト
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        'ここでタブの背景を描かないと
        '選択された項目のタブの背景が描かれない
        e.Graphics.FillRectangle(bg, e.Bounds)
        'タブの文字を描く
        e.Graphics.DrawString(tp.Text, e.Font, br, e.Bounds, sf)
        ' New brushes and a new StringFormat are created on every DrawItem call, so they are
        ' disposed here once the tab is drawn.
        br.Dispose()
        bg.Dispose()
        sf.Dispose()
    End Sub

    Private Sub TimerExplorer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerExplorer.Tick
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Each tick of TimerExplorer clears TimerExplorerFlag.
        TimerExplorerFlag = False
    End Sub

    Private Sub ComboBoxInterval_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxInterval.SelectedIndexChanged
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' The text box shows the chosen item. The timer interval, however, is read from the
        ' "IntervalTime" setting, not from the selection. TimerInterval is left disabled and focus
        ' moves to the hide button.
        TextBoxInterval.Text = CStr(ComboBoxInterval.SelectedItem)
        TimerInterval.Interval = CInt(My.Settings.Item("IntervalTime"))
        TimerInterval.Enabled = False
        ButtonHidden.Select()
    End Sub

    Private Sub ComboBoxInterval_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxInterval.GotFocus
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Focusing the interval combo stops TimerInterval. It stays stopped until other code
        ' re-enables it.
        TimerInterval.Enabled = False
    End Sub

    Private Sub FormMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Clicking the form body runs the same ApplicationCheck as the tray icon click.
        ApplicationCheck(ThisMethodName)
    End Sub

    Private Sub FormMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Minimising is turned into hide-to-tray: the window is restored to Normal, then
        ' ButtonHidden's click handler hides it and sets the green tray icon.
        Select Case WindowState
            Case FormWindowState.Minimized
                WindowState = FormWindowState.Normal

                ButtonHidden.PerformClick()
            Case FormWindowState.Normal
            Case FormWindowState.Maximized
            Case Else
                DialogMessage = "Error FormMain_Resize"
                TimerInterval.Enabled = False
                DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                TimerInterval.Enabled = True

                Close()
        End Select

        ' Snaps any dragged width to one of two layouts, with 363 as the cut-off. For example, 350
        ' snaps to 334 and 370 snaps to 392. Setting Width here raises Resize again, but 334 stays
        ' below 363 and 392 stays at or above it, so the second pass picks the same branch and
        ' sets the same values.
        If Width < 363 Then
            Width = FormWidthMin

            TextBoxDrive1.Left = 110
            TextBoxDrive2.Left = 110
            LabelNetwork.Left = 138
            ButtonSetting.Left = 133
            ButtonHidden.Left = 193
            LabelCpuTemp.Left = 256
            LabelCount.Left = 286
            ButtonClose.Left = 253
            TextBoxSharedFolderName2.Left = 320
            TextBoxSharedFolderName1.Left = 320

            ' FormMainFittingAddition records which layout is active (0 narrow, 58 wide).
            ' ResizeEnd subtracts it from the left-screen fitting range so the wider form still
            ' matches that range.
            FormMainFittingAddition = 0
        Else
            Width = FormWidthMax

            TextBoxDrive1.Left = 400
            TextBoxDrive2.Left = 400
            LabelNetwork.Left = 115
            ButtonSetting.Left = 115
            ButtonHidden.Left = 175
            LabelCpuTemp.Left = 238
            LabelCount.Left = 268
            ButtonClose.Left = 235
            TextBoxSharedFolderName2.Left = 296
            TextBoxSharedFolderName1.Left = 296

            FormMainFittingAddition = 58
        End If
    End Sub

    'フォームのサイズ変更終了時
    Private Sub FormMain_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        Select Case WindowState
            Case FormWindowState.Normal
                'フォーム　揃え設定時
                If FormMainFittingSetFlag = True Then


                    FormMainFittingCount = FormMainFittingCount + 1
                    Select Case FormMainFittingCount
                        Case 1
                            '一時保存
                            FormMainFittingLeftMin = Left

                            '次のアクションの構え
                            DialogMessage = "次は 左画面 の 右限界 に移動させてください。"
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, vbOKCancel + vbInformation, DialogTitle & "  2 / 4")
                            TimerInterval.Enabled = True
                            If DialogAnswer = MsgBoxResult.Cancel Then
                                Close()
                            End If

                        Case 2
                            FormMainFittingLeftMax = Left

                            '次のアクションの構え
                            DialogMessage = "次は 右画面 の 左限界 に移動させてください。"
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, vbOKCancel + vbInformation, DialogTitle & "  3 / 4")
                            TimerInterval.Enabled = True
                            If DialogAnswer = MsgBoxResult.Cancel Then
                                Close()
                            End If

                        Case 3
                            FormMainFittingRightMin = Left

                            '次のアクションの構え
                            DialogMessage = "最後は 右画面 の 右限界 に移動させてください。"
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, vbOKCancel + vbInformation, DialogTitle & "  4 / 4")
                            TimerInterval.Enabled = True
                            If DialogAnswer = MsgBoxResult.Cancel Then
                                Close()
                            End If

                        Case 4
                            FormMainFittingRightMax = Left

                            ' The flag is cleared before the save prompt. Because of that, the
                            ' snapping block below already runs on this same ResizeEnd.
                            FormMainFittingSetFlag = False

                            DialogMessage = "フィッティング位置を取得しました。" & vbCrLf & vbCrLf & "    取得値を保存しますか？"
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, vbOKCancel + vbInformation, DialogTitle)
                            TimerInterval.Enabled = True
                            If DialogAnswer = MsgBoxResult.Ok Then
                                ' The four edges are stored with FormMainFitting = True only when
                                ' the user confirms. Otherwise the earlier saved values remain in
                                ' use.
                                My.Settings.Item("FormMainFittingLeftMin") = FormMainFittingLeftMin
                                My.Settings.Item("FormMainFittingLeftMax") = FormMainFittingLeftMax
                                My.Settings.Item("FormMainFittingRightMin") = FormMainFittingRightMin
                                My.Settings.Item("FormMainFittingRightMax") = FormMainFittingRightMax
                                My.Settings.Item("FormMainFitting") = True

                                My.Settings.Save()

                                DialogMessage = "設定値を保存しました。" & vbCrLf & vbCrLf & "    右画面の左端にフィットします。" & vbCrLf & vbCrLf & "        他の状態でもフィットするか試してください。"
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, vbInformation, DialogTitle)
                                TimerInterval.Enabled = True
                            Else
                                DialogMessage = "保存は取り消されました。" & vbCrLf & vbCrLf & "    設定値は変更されていません。"
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, vbInformation, DialogTitle)
                                TimerInterval.Enabled = True
                            End If
                    End Select
                End If

                'フォーム揃え
                If My.Settings.Item("FormMainFitting") And FormMainFittingSetFlag = False Then

                    Dim LeftWork As Integer
                    LeftWork = Left

                    If LeftWork >= My.Settings.Item("FormMainFittingLeftMin") - FormMainFittingAddition _
                        AndAlso LeftWork <= My.Settings.Item("FormMainFittingLeftMax") - FormMainFittingAddition Then
                        Left = 0 - Width + ShadowDot
                    Else
                        If LeftWork >= My.Settings.Item("FormMainFittingRightMin") _
                        AndAlso LeftWork <= My.Settings.Item("FormMainFittingRightMax") Then
                            If Width < My.Settings.Item("FormMainFittingRightMin") Then
                                Left = WindowMainWidth - Width + ShadowDot
                            Else
                                Left = 0 - ShadowDot
                            End If
                        End If
                    End If
                End If

                'フォーム変更内容の反映
                My.Settings.Item(Name & "_Left") = Left
                My.Settings.Item(Name & "_Top") = Top
                My.Settings.Item(Name & "_Width") = Width
                My.Settings.Item(Name & "_Height") = Height
                My.Settings.Save()
            Case FormWindowState.Maximized
        End Select

        ' Height is forced back to FormHeightSet after every resize, whatever the window state, so
        ' only the width can effectively change.
        Height = FormHeightSet

    End Sub

    Private Sub PowerOnTimeSet(ByVal CallModule As String)
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        Dim WindowsTickCount As Integer
        Dim WindowsTickSerial As Long
        Dim WindowsPowerOnTimeSerial As Long
        Dim WindowsPowerOnTimeString As String
        Dim WindowsNowTimeString As String
        Dim WindowsNowTimeSerial As Long

        ' Masking with Integer.MaxValue clears the sign bit, so the uptime stays non-negative
        ' after TickCount wraps. CLng then rounds the division to whole seconds.
        WindowsTickCount = Environment.TickCount And Integer.MaxValue

        '起動時間をシリアル値に変換
        WindowsTickSerial = CLng(WindowsTickCount / 1000)

        '起動時間を時間表記に変換

        '起動時間が分なのか秒なのか、秒なのかミリ秒なのかわかりません。
        WindowsPowerOnTimeString = FuncSerialToHHMMSS(ThisMethodName, WindowsTickSerial, "HH:MM:SS")
        WindowsNowTimeString = Format(Now, "HH:mm:ss")

        '時間表記をシリアル値に変換
        WindowsNowTimeSerial = FuncHHMMSStoSerial(ThisMethodName, WindowsNowTimeString, "HH:MM:SS")

        '起動時間を引く (whole days of uptime are dropped first)
        WindowsPowerOnTimeSerial = WindowsNowTimeSerial - WindowsTickSerial Mod CLng(60 * 60 * 24)

        ' A negative result means the boot happened on the previous day. For example, at 01:00:00
        ' (3,600) with 2 h of uptime (7,200), the result is -3,600, which becomes 82,800, shown as
        ' 23:00:00.
        If WindowsPowerOnTimeSerial < 0 Then

            'プラスに治して
            WindowsPowerOnTimeSerial = WindowsPowerOnTimeSerial + CLng(60 * 60 * 24)
        End If

        'マイナスがあればプラスに
        WindowsPowerOnTimeSerial = WindowsPowerOnTimeSerial Mod CLng(60 * 60 * 24)

        'マイナスがあればプラスに直して、シリアルばちから時間表記に変換
        WindowsPowerOnTimeString = FuncSerialToHHMMSS(ThisMethodName, WindowsPowerOnTimeSerial, "HH:MM:SS")
        ' The boot time of day is stored in the "TickTime" setting. This method does not call
        ' Save, so the value is written to disk only when settings are saved elsewhere.
        My.Settings.Item("TickTime") = WindowsPowerOnTimeString
    End Sub

End Class
