' Startup handler for the main form: it runs once when the form loads and prepares the tray
' application before the user can act on it. The steps run in a fixed order. Shared initialization
' comes first, then the single-instance check, window position and screen limits, tab pages built
' from settings, the button-image folder, control arrays and the drive list. After those come
' network status, the first display, the CPU-temperature log folder, shadow and fitting settings,
' the cursor, the start tab and optional environment dumps. State is shared with the rest of the
' class through form-level fields such as DialogMessage, DialogAnswer, TabControlCount,
' IconImagePathName and CpuTempLogPathName, and each MsgBox prompt is wrapped by switching
' TimerInterval off and back on. The duplicate-instance check and two Cancel answers close the
' form and leave early, so the closing steps (power-on time, the TickTime tooltip and raising
' FormMainradyFlag) run only when none of those exits was taken.
Option Explicit On
Imports AsToyBox.ModuleInitialize
Imports AsToyBox.ModuleLogOut
Imports AsToyBox.ModuleLogErrorOut
Imports AsToyBox.FunctionFolderResolution
Imports AsToyBox.FunctionCurrentLineNumberGet
Imports AsToyBox.FunctionEnvironmentVariableChange
Imports AsToyBox.ModuleSpecialDirectryAllGet
Imports AsToyBox.ModuleEnvironmentVariableGet

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ' FormMainLoad イベント(Form の表示タイミングの仮登録)
    '
    Private Sub FormMain_Load( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) _
                    Handles MyBase.Load

        ' ThisFormName is set before anything else because ThisMethodName and every log call below
        ' are built from it; if Me.Name is "FormMain", the tag becomes "FormMain.FormMain_Load".
        ThisFormName = Me.Name

        ' GetCurrentMethod().Name yields the handler's own name, and the combined tag is passed to
        ' every helper below so their log lines carry it.
        Dim ThisMethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Initialize is called first, ahead of every settings read, dialog and log call in this
        ' handler.
        Initialize(ThisMethodName)

        ' The handler covers later availability changes; the label colors set near the end of this
        ' method only reflect the state at load time.
        AddHandler My.Computer.Network.NetworkAvailabilityChanged, AddressOf _
               Network_NetworkAvailabilityChanged

        ' GetProcessesByName returns every running process with this executable's name, including
        ' the current one, so a length above 1 means another copy is already running.
        Dim MeName As String = System.Diagnostics.Process.GetCurrentProcess.ProcessName

        Dim ProcessList As System.Diagnostics.Process() _
       = System.Diagnostics.Process.GetProcessesByName(MeName)

        '  多重起動された場合の処理
        '
        If ProcessList.Length > 1 Then
            MessageBox.Show("既に起動されてます。" & vbCrLf & vbCrLf & _
                            "    多重起動はできません。" _
                            , DialogTitle _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Exclamation _
                            , MessageBoxDefaultButton.Button1)
            ' Close followed by Exit Sub ends the second copy before it touches position, tabs or
            ' the tray icon's visibility.
            Me.Close()
            Exit Sub
        End If

        '  NotifyIcon1 のラベルは Me.Text があるので不要
        '
        NotifyIcon1.Text = MeName

        ' DialogTitle is also the caption of every dialog shown later in this handler.
        Me.Text = DialogTitle

        ' The keys are built from the form name, for example "FormMain_Left", "FormMain_Top" and
        ' "FormMain_Width"; the height is not read here because it is set later from the tab
        ' layout.
        Me.Left = CInt(My.Settings.Item(Me.Name & "_Left"))    ' 開始ポジション
        Me.Top = CInt(My.Settings.Item(Me.Name & "_Top"))      ' 開始ポジション
        Me.Width = CInt(My.Settings.Item(Me.Name & "_Width"))  ' 幅

        ' DialogMessage is cleared so the screen report below starts from an empty string.
        DialogMessage = ""

        ' Form メイン 表示ポジション設定のための接続機器情報
        '
        For Each S As Screen In Screen.AllScreens

            ' One block of device name, origin and size is appended per screen, each followed by a
            ' blank line.
            DialogMessage &= _
                "デバイス名  :  " & S.DeviceName & vbCrLf & _
                "        X , Y  :  " _
                & CStr(S.Bounds.X) & " , " & CStr(S.Bounds.Y) & vbCrLf & _
                " 高さ x 幅  :  " _
                & CStr(S.Bounds.Height) & " x " & CStr(S.Bounds.Width) & vbCrLf & vbCrLf

            ' WindowLimitX keeps the smallest left edge seen over all screens; with a primary
            ' screen at X=0 and a second one at X=-1920 it ends as -1920, provided it started at
            ' or above that value.
            If WindowLimitX > S.Bounds.X Then
                WindowLimitX = S.Bounds.X
            End If

            ' Only the first screen seen while WindowMainWidth is still -1 sets it; after that the
            ' test fails, so later screens never overwrite it.
            If WindowMainWidth = -1 Then
                WindowMainWidth = S.Bounds.Width
            End If

        Next

        ' The computed limit is appended last, after all screen blocks.
        DialogMessage &= _
            "    x Limit  :  " & CStr(WindowLimitX)

        '  Form メイン 表示ポジション設定
        '
        '    Form メイン 画面の位置は Left = -8 までしか戻せない
        '
        '    Location = X, Y
        '
        '    現在、Form メインは１画面環境のため X  = 0 以外にならない
        '
        If Me.Left <= WindowLimitX Or Me.Top <= 0 Then

            ' The screen report is replaced by this position prompt, which appears when the left
            ' edge is at or left of the leftmost screen edge or the top is at or above 0, for
            ' example Left=-1920 with WindowLimitX=-1920.
            DialogMessage = _
                "フォームの表示位置は次のとおりです。" & vbCrLf & _
                vbCrLf & "    FoemMain.Left,Top = " & _
                CStr(Me.Left) & "," & CStr(Me.Top) & vbCrLf & vbCrLf & _
                "     はい(Y)" & vbTab & " 300,300 にします。" & vbCrLf & _
                "  いいえ(N)" & vbTab & " このまま続行します。"

            ' The timer is stopped while the modal box is open so no ticks are handled while the
            ' user answers; it is switched back on afterwards whatever its state was before.
            TimerInterval.Enabled = False

            ' DefaultButton2 makes No the default, so pressing Enter keeps the loaded position.
            DialogAnswer = MsgBox( _
                                    DialogMessage _
                                    , MsgBoxStyle.Information Or _
                                      MsgBoxStyle.YesNo Or _
                                      MsgBoxStyle.DefaultButton2 _
                                    , DialogTitle)

            TimerInterval.Enabled = True

            '  はい(Y) なら 300,300 に移動
            '
            If DialogAnswer = vbYes Then

                ' Yes moves the window to the fixed point 300,300; the width stays as loaded from
                ' settings.
                Me.Left = 300
                Me.Top = 300

            End If

        End If

        '  フォーム設定フラグによる処理
        '
        If FormSettingShowFlag = True Then

            ' In setting mode the settings form is opened with its return button greyed and
            ' disabled and its restart button shown white on red.
            FormSetting.ButtonReturn.BackColor = Color.FromKnownColor(KnownColor.Control)
            FormSetting.ButtonReturn.Enabled = False

            FormSetting.ButtonReStart.ForeColor = Color.White
            FormSetting.ButtonReStart.BackColor = Color.Red
            FormSetting.Show()

            ' The main form is minimized and hidden so only the settings form is on screen, but
            ' the rest of this handler still runs.
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()

        End If

        '  初期設定タブページ数は 1
        '
        Dim TabPage1 As New TabPage
        ' The first tab is always created from TabPageText1, even when that text is empty.
        TabPage1.Text = CStr(My.Settings.Item("TabPageText1"))
        TabControl.TabPages.Add(TabPage1)
        ' TabControlCount tracks how many pages were added and decides the layout chosen below.
        TabControlCount = 1

        '  初期設定タブページ数は 1 つ以上
        '
        If My.Settings.Item("TabPageText2") <> "" Then

            ' Pages 2 to 8 are each added only when their own text setting is non-empty; the
            ' checks are independent, so an empty TabPageText3 does not stop TabPageText4 from
            ' adding a page, and pages keep the order of the settings.
            Dim TabPage2 As New TabPage
            TabPage2.Text = CStr(My.Settings.Item("TabPageText2"))
            TabControl.TabPages.Add(TabPage2)
            TabControlCount += 1
        End If

        '  初期設定タブページ数は 2 つ以上
        '
        If My.Settings.Item("TabPageText3") <> "" Then
            Dim TabPage3 As New TabPage
            TabPage3.Text = CStr(My.Settings.Item("TabPageText3"))
            TabControl.TabPages.Add(TabPage3)
            TabControlCount += 1
        End If
        '  初期設定タブページ数は 3 つ以上
        '
        If My.Settings.Item("TabPageText4") <> "" Then
            Dim TabPage4 As New TabPage
            TabPage4.Text = CStr(My.Settings.Item("TabPageText4"))
            TabControl.TabPages.Add(TabPage4)
            TabControlCount += 1
        End If
        '  初期設定タブページ数は 4 つ以上
        '
        If My.Settings.Item("TabPageText5") <> "" Then
            Dim TabPage5 As New TabPage
            TabPage5.Text = CStr(My.Settings.Item("TabPageText5"))
            TabControl.TabPages.Add(TabPage5)
            TabControlCount += 1
        End If
        '  初期設定タブページ数は 5 つ以上
        '
        If My.Settings.Item("TabPageText6") <> "" Then
            Dim TabPage6 As New TabPage
            TabPage6.Text = CStr(My.Settings.Item("TabPageText6"))
            TabControl.TabPages.Add(TabPage6)
            TabControlCount += 1
        End If
        '  初期設定タブページ数は 6 つ以上
        '
        If My.Settings.Item("TabPageText7") <> "" Then
            Dim TabPage7 As New TabPage
            TabPage7.Text = CStr(My.Settings.Item("TabPageText7"))
            TabControl.TabPages.Add(TabPage7)
            TabControlCount += 1
        End If
        '  初期設定タブページ数は 7 つ
        '
        If My.Settings.Item("TabPageText8") <> "" Then
            Dim TabPage8 As New TabPage
            TabPage8.Text = CStr(My.Settings.Item("TabPageText8"))
            TabControl.TabPages.Add(TabPage8)
            TabControlCount += 1
        End If

        '  タブコントロール外観
        '
        TabControl.SizeMode = TabSizeMode.Fixed

        ' フォーム メインの タブコントローラー デザイン設定
        ' 
        If TabControlCount <= 5 Then

            ' Up to 5 pages use a single row of 58-pixel tabs and the short form height; from 6
            ' pages on, for example page 1 plus five filled optional texts, tabs wrap onto rows of
            ' 72-pixel tabs, the form and tab control take their maximum heights and
            ' TextBoxSharedFolderName3 is shown.
            TabControl.Multiline = False
            TabControl.Height = TabControlHeightMin
            TabControl.ItemSize = New Size(58, 20)

            FormHeightSet = FormHeightMin
            Me.Height = FormHeightSet

            TextBoxSharedFolderName3.Visible = False

        Else

            TabControl.Multiline = True
            TabControl.ItemSize = New Size(72, 20)
            TabControl.Height = TabControlHeightMax

            FormHeightSet = FormHeightMax
            Me.Height = FormHeightSet

            TextBoxSharedFolderName3.Visible = True

        End If

        '  定数 ボタンイメージパス の 起動ファイルパス環境変数展開
        '
        Dim ButtonImagePath As String = _
            FuncEnvironmentVariableChange(ThisMethodName _
                               , CStr(My.Settings.Item("ButtonImagePath")) _
                               , "ButtonImagePath")

        '  確認ログ
        '
        LogOut(ThisMethodName, ThisMethodName & "  Line  644 , " _
                                & FuncCurrentLineNumberGet(644))

        ' These entries record the raw ButtonImagePath setting and the expanded path; the result
        ' of FuncFolderResolution is only used as log text here.
        LogOut(ThisMethodName, ThisMethodName & "  Line  645 , " _
                                & FuncCurrentLineNumberGet(645) _
                                & "  My.Settings('ButtonImagePath') = '" _
                                & My.Settings.Item("ButtonImagePath") & "'")

        LogOut(ThisMethodName, ThisMethodName & "  Line  646 , " _
                                & FuncCurrentLineNumberGet(646) _
                                & "            " _
                                & "SettingIconImagePath = '" _
                                & FuncFolderResolution(ThisMethodName _
                                                     , ButtonImagePath _
                                                     , "" _
                                                     , 108 _
                                                     , 2) _
                                & "'")

        '  パス が存在するか
        '
        If System.IO.Directory.Exists(ButtonImagePath) Then

            '  パス が存在するなら イメージボタンコントロールの収載先と認識
            '
            LogOut(ThisMethodName, ThisMethodName & "  Line  650 , " _
                                    & FuncCurrentLineNumberGet(650) _
                                    & "  System.IO.Directory.Exists" _
                                    & "(SettingIconImagePath) = '" _
                                    & "True" & "'")

            ' First choice is the expanded ButtonImagePath, taken only when it names an existing
            ' directory.
            IconImagePathName = ButtonImagePath

            LogOut(ThisMethodName, ThisMethodName & "  Line  654 , " _
                                    & FuncCurrentLineNumberGet(654) _
                                    & "  IconImagePathName = '" _
                                    & FuncFolderResolution(ThisMethodName _
                                                     , IconImagePathName _
                                                     , "" _
                                                     , 95 _
                                                     , 2) _
                                     & "'")

        Else

            LogOut(ThisMethodName, ThisMethodName & "  Line  660 , " _
                                    & FuncCurrentLineNumberGet(660) _
                                    & "  System.IO.Directory.Exists" _
                                    & "(SettingIconImagePath) = '" _
                                    & "False" & "'")

            '  規定パス が存在するか
            '
            Dim DefaultIconImagePath As String _
                = ExecutePathName & "\AsIconImageBox"

            LogOut(ThisMethodName, ThisMethodName & "  Line  665 , " _
                               & FuncCurrentLineNumberGet(665) _
                               & "  DefaultIconImagePath  = '" _
                               & DefaultIconImagePath & "'")

            ' Second choice is an AsIconImageBox folder under ExecutePathName, tried only when the
            ' configured folder does not exist.
            If System.IO.Directory.Exists(DefaultIconImagePath) Then

                '  規定パス が存在するなら イメージボタンコントロールの収載先と認識
                '
                LogOut(ThisMethodName, ThisMethodName & "  Line  669 , " _
                                        & FuncCurrentLineNumberGet(669) _
                                        & "   System.IO.Directory.Exists" _
                                        & "(DefaultIconImagePath) = '" _
                                        & "True" & "'")

                ' When that fallback exists it replaces the configured path without any warning
                ' dialog.
                IconImagePathName = DefaultIconImagePath

                LogOut(ThisMethodName, ThisMethodName & "  Line  674 , " _
                                     & FuncCurrentLineNumberGet(674) _
                                     & "  IconImagePathName  = " _
                                     & "DefaultIconImagePath")

                LogOut(ThisMethodName, ThisMethodName & "  Line  675 , " _
                                     & FuncCurrentLineNumberGet(675) _
                                     & "  IconImagePathName  = '" _
                                     & FuncFolderResolution(ThisMethodName _
                                                     , IconImagePathName _
                                                     , "" _
                                                     , 74 _
                                                     , 2) _
                                     & "'")

            Else

                LogOut(ThisMethodName, ThisMethodName & "  Line  679 , " _
                                    & FuncCurrentLineNumberGet(679) _
                                    & "   System.IO.Directory.Exists" _
                                    & "(DefaultIconImagePath) = '" _
                                    & "False" & "'")

                LogOut(ThisMethodName, ThisMethodName & "  Line  681 , " _
                                      & FuncCurrentLineNumberGet(680) _
                                      & "  IconImagePathName = '" _
                                      & FuncFolderResolution(ThisMethodName _
                                                             , IconImagePathName _
                                                             , "" _
                                                             , 74 _
                                                             , 2) _
                                      & "'")

                ' With neither folder found, an empty setting and a set-but-missing path are
                ' reported separately; in the empty case this code leaves IconImagePathName
                ' unchanged, while the missing-path case below clears it.
                If ButtonImagePath = "" Then
                    '  無設定は スルー
                    '
                    LogOut(ThisMethodName, ThisMethodName & "  Line  687 , " _
                                       & FuncCurrentLineNumberGet(686) _
                                       & "  IconImagePathName = ''")

                    ' The same text goes to the error log and to the dialog, and loading continues
                    ' after OK.
                    DialogMessage = _
                        "ボタンイメージパス の設定値" & vbCrLf & vbCrLf & _
                        "    ButtonImagePath" & vbCrLf & vbCrLf & _
                        "        が未設定です。" & vbCrLf & vbCrLf & _
                        "致命的エラーになるまで継続します。"

                    LogErrorOut(ThisMethodName, ThisMethodName _
                                    & "  Line  695 , " & FuncCurrentLineNumberGet(694) & _
                                    "  Error message." & vbCrLf & _
                                    "------------------------------------------------------------------------------" & vbCrLf & _
                                     DialogMessage & vbCrLf & _
                                    "------------------------------------------------------------------------------" & vbCrLf)

                    TimerInterval.Enabled = False

                    DialogAnswer = MsgBox( _
                                            DialogMessage _
                                            , MsgBoxStyle.Exclamation _
                                            , DialogTitle)

                    TimerInterval.Enabled = True

                Else

                    LogOut(ThisMethodName, ThisMethodName & "  Line  706 , " _
                                       & FuncCurrentLineNumberGet(705) _
                                       & "  IconImagePathName  <> ''")

                    ' The message shows the configured path, formatted by FuncFolderResolution, so
                    ' the user can see which folder was not found.
                    DialogMessage = _
                           "ボタンイメージパス ButtonImagePath の設定値" & vbCrLf & vbCrLf & _
                           FuncFolderResolution(ThisMethodName _
                                                , ButtonImagePath _
                                                , "" _
                                                , 2 _
                                                , 2) & vbCrLf & vbCrLf & _
                           "が見つかりません。" & vbCrLf & vbCrLf & _
                           "致命的エラーになるまで継続します。"

                    LogErrorOut(ThisMethodName, ThisMethodName _
                                        & "  Line  714 , " & FuncCurrentLineNumberGet(713) & _
                                        "  Error message." & vbCrLf & _
                                        "------------------------------------------------------------------------------" & vbCrLf & _
                                         DialogMessage & vbCrLf & _
                                        "------------------------------------------------------------------------------" & vbCrLf)

                    TimerInterval.Enabled = False

                    DialogAnswer = MsgBox( _
                                            DialogMessage _
                                            , MsgBoxStyle.Exclamation _
                                            , DialogTitle)

                    TimerInterval.Enabled = True

                    ' Clearing IconImagePathName means code that reads it later sees an empty
                    ' folder name.
                    IconImagePathName = ""

                    LogOut(ThisMethodName, ThisMethodName & "  Line  725 , " _
                                       & FuncCurrentLineNumberGet(724) _
                                       & "  IconImagePathName = '" _
                                       & IconImagePathName & "'")

                End If
            End If
        End If

        LogOut(ThisMethodName, ThisMethodName & " " _
                               & " Line  733 , " _
                               & FuncCurrentLineNumberGet(732))

        '  タスクトレイアイコン の表示
        '
        NotifyIcon1.Visible = True
        ' With ShowInTaskbar off, the tray icon made visible just above is the only shell entry
        ' for the form.
        Me.ShowInTaskbar = False

        '  Form メインが表示されてから読み込む
        '
        '    【 ボタンに click 動作登録 】
        '
        ButtonArray = New Button() {Button00, Button01, Button02, Button03,
            Button04, Button05, Button06, Button07, Button08,
            Button09, Button10, Button11, Button12, Button13,
            Button14, Button15, Button16, Button17, Button18,
            Button19, Button20, Button21, Button22, Button23,
            Button24}

        ' All 25 buttons, Button00 to Button24, share ButtonUpdate_Click; that single handler
        ' receives the clicked button as its sender.
        For index = 0 To ButtonArray.Length - 1

            AddHandler ButtonArray(index).Click, AddressOf ButtonUpdate_Click
        Next

        ' The 26 drive boxes are held in letter order, so index 0 is drive A and TextBoxDriveC is
        ' index 2; the array is built before the first DriveButtonUpdate call below.
        TextBoxDriveArray = New TextBox() _
            {TextBoxDriveA, TextBoxDriveB, TextBoxDriveC, TextBoxDriveD,
            TextBoxDriveE, TextBoxDriveF, TextBoxDriveG, TextBoxDriveH, TextBoxDriveI,
            TextBoxDriveJ, TextBoxDriveK, TextBoxDriveL, TextBoxDriveM, TextBoxDriveN,
            TextBoxDriveO, TextBoxDriveP, TextBoxDriveQ, TextBoxDriveR, TextBoxDriveS,
            TextBoxDriveT, TextBoxDriveU, TextBoxDriveV, TextBoxDriveW, TextBoxDriveX,
            TextBoxDriveY, TextBoxDriveZ}

        ' ドライブリスト構築
        '
        DriveButtonUpdate(ThisMethodName)

        ' Passing components adds the tooltip to the form's component container, so it is disposed
        ' together with the form.
        ToolTip = New ToolTip(components)

        With ToolTip

            ' The delays are in milliseconds, and ShowAlways lets tips appear even when the form
            ' is not the active window.
            .InitialDelay = 200    ' 表示までの時間 0.2 秒
            .ReshowDelay = 100     ' あらたに ToolTip が隠れる 0.1秒
            .AutoPopDelay = 2000   ' 消えるまでの時間 2 秒
            .ShowAlways = True     ' 表示する
        End With

        '  タブコントロール外観
        '
        TabControl.SizeMode = TabSizeMode.Fixed

        ' TabControl の色の設定
        '
        TabControl.DrawMode = TabDrawMode.OwnerDrawFixed

        ' フォーム設定内の インターバルタイム コンボボックス 追加値処理
        '
        ComboBoxInterval.Items.Clear()
        ' The list is cleared first so the eight interval choices from 1 to 60 are never doubled;
        ' they are stored as text, not numbers.
        ComboBoxInterval.Items.Add("1")
        ComboBoxInterval.Items.Add("2")
        ComboBoxInterval.Items.Add("3")
        ComboBoxInterval.Items.Add("5")
        ComboBoxInterval.Items.Add("10")
        ComboBoxInterval.Items.Add("15")
        ComboBoxInterval.Items.Add("30")
        ComboBoxInterval.Items.Add("60")

        '  フォーム設定中ではない通常起動なら
        '
        If FormSettingShowFlag = False Then

            ' ArraySet runs only on a normal start, not while the settings form is being shown.
            ArraySet(ThisMethodName)

        End If

        ' The label is shown in both cases and only its colors differ: green text on the normal
        ' control color when a network is available, white on red when none is.
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then

            LabelNetwork.Visible = True

            LabelNetwork.ForeColor = Color.LimeGreen
            LabelNetwork.BackColor = Color.FromKnownColor(KnownColor.Control)

        Else

            LabelNetwork.Visible = True

            LabelNetwork.ForeColor = Color.White
            LabelNetwork.BackColor = Color.Red

        End If

        ' Show inside Load, then setting and clearing TopMost, brings the form to the front once
        ' without leaving it permanently above other windows.
        Me.Show()
        Me.TopMost = True
        Me.TopMost = False

        ' FormMainLoad runs after the form is visible and receives the same method tag.
        FormMainLoad(ThisMethodName)

        '  フォームが画面外に表示された場合の対処
        '    画面外に表示された場合は アプリがすぐに終了してしまい
        '    フォーム上の message や 図 が確認できない状態を回避する
        '
        '   再起動フラグ偽（再起動以外）の場合
        '
        If Not ShowMode And Not My.Settings.Item("ReStart") Then

            ' The form stays visible only in ShowMode or when the ReStart setting is True. A Hide
            ' inside Load is undone by the Show that raised Load, so it is posted to run after it.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))

        End If

        ' ReStart is reset right after the hide check, so a True value takes effect for that check
        ' only until something sets it again.
        My.Settings.Item("ReStart") = False

        '  CPU温度を逐次保存するフォルダー名
        '
        '  CPU温度ログパスの設定が変わった可能性
        '
        If CpuTempLogFlag = True Then

            ' The log folder is resolved only when CpuTempLogFlag is set: an empty value falls
            ' back to the desktop after an OK/Cancel prompt, a non-empty one is expanded, and an
            ' expansion error also falls back to the desktop.
            If CpuTempLogPathName = "" Then

                DialogMessage = _
                    "------------------------------------------------------------------------------" & vbCrLf & _
                    "CPU温度を逐次出力するフォルダー指定の" & vbCrLf & vbCrLf & _
                    "    次の設定値が未設定です。" & vbCrLf & vbCrLf & _
                    "        " & CpuTempLogPathName & vbCrLf & vbCrLf & _
                    "デスクトップに変更して出力します。" & vbCrLf & vbCrLf & _
                    "------------------------------------------------------------------------------" & vbCrLf & vbCrLf

                ' The warning is written to the error log before the dialog, so it is recorded
                ' even if the user then cancels.
                LogErrorOut(ThisMethodName, ThisMethodName _
                                & "  Line  835 , " & FuncCurrentLineNumberGet(834) & _
                                "  Error message." & vbCrLf & _
                                "------------------------------------------------------------------------------" & vbCrLf & _
                                             DialogMessage & vbCrLf & _
                                "------------------------------------------------------------------------------" & vbCrLf)

                TimerInterval.Enabled = False

                ' DefaultButton2 makes Cancel the default, so pressing Enter closes the form
                ' instead of switching to the desktop.
                DialogAnswer = MsgBox( _
                                      DialogMessage _
                                    , MsgBoxStyle.Exclamation _
                                    Or MsgBoxStyle.OkCancel _
                                    Or MsgBoxStyle.DefaultButton2 _
                                    , DialogTitle)

                TimerInterval.Enabled = True

                ' Cancel closes the form, and Exit Sub stops the rest of the load.
                If DialogAnswer = vbCancel Then Me.Close() : Exit Sub

                ' OK replaces the empty folder with the user's desktop directory.
                CpuTempLogPathName _
                    = System.Environment.GetFolderPath( _
                        System.Environment.SpecialFolder.DesktopDirectory)
            Else

                Try
                    ' FuncEnvironmentVariableChange gets the stored path and the label
                    ' "CPU温度ログパス", and its result replaces the stored path; any exception it
                    ' throws is handled below.
                    CpuTempLogPathName = FuncEnvironmentVariableChange( _
                                                            ThisMethodName, _
                                                            CpuTempLogPathName, _
                                                            "CPU温度ログパス")

                Catch ex As Exception
                    ' 展開できないエラー
                    '
                    DialogMessage = _
                        "CPU温度を逐次出力するフォルダーの" & vbCrLf & vbCrLf & _
                        "    展開に失敗しました。" & vbCrLf & vbCrLf & _
                        "デスクトップに変更して出力します。" & vbCrLf & vbCrLf & _
                        ex.Message

                    ' The exception text is appended to the dialog so the user sees why expansion
                    ' failed.
                    LogErrorOut(ThisMethodName, ThisMethodName _
                                    & "  Line  862 , " & FuncCurrentLineNumberGet(861) & _
                                    "  Error message." & vbCrLf & _
                                    "------------------------------------------------------------------------------" & vbCrLf & _
                                                 DialogMessage & vbCrLf & _
                                    "------------------------------------------------------------------------------" & vbCrLf)

                    TimerInterval.Enabled = False

                    DialogAnswer = MsgBox( _
                                          DialogMessage _
                                        , MsgBoxStyle.Exclamation _
                                        Or MsgBoxStyle.OkCancel _
                                        Or MsgBoxStyle.DefaultButton2 _
                                        , DialogTitle)

                    TimerInterval.Enabled = True

                    If DialogAnswer = vbCancel Then Me.Close()

                    ' After the prompt the folder is set to the desktop, and loading goes on with
                    ' that folder.
                    CpuTempLogPathName _
                        = System.Environment.GetFolderPath( _
                            System.Environment.SpecialFolder.DesktopDirectory)

                End Try

            End If

            ' The timer is enabled again at the end of the CPU-log block, whichever branch ran
            ' inside it.
            TimerInterval.Enabled = True

        End If

        '  CPU温度を逐次保存する クラス 状況表示
        '
        DialogMessage = "Line  884 , " _
                        & FuncCurrentLineNumberGet(883) _
                        & "  Before" & vbCrLf & _
                        "--------------------------------- = -------------------------------" & vbCrLf & _
                        "               UserConfigPathFile = " _
                        & FuncFolderResolution(ThisMethodName _
                                                          , UserConfigPathFile _
                                                          , "" _
                                                          , 38 _
                                                          , 2) & vbCrLf & _
                        "My.Settings('CpuTempLogPathName') = " _
                        & My.Settings.Item("CpuTempPathName") & vbCrLf & _
                        "               CpuTempLogPathName = " _
                        & FuncFolderResolution(ThisMethodName _
                                                          , CpuTempLogPathName _
                                                          , "" _
                                                          , 38 _
                                                          , 2) & vbCrLf & _
                        "               CpuTempLogFileName = " _
                        & CpuTempLogFileName & vbCrLf & _
                        "                      CpuTempFlag = " _
                        & CpuTempFlag & vbCrLf & _
                        "                   CpuTempLogFlag = " _
                        & CpuTempLogFlag & vbCrLf & _
                        "--------------------------------- = -------------------------------" & vbCrLf

        ' This entry records the CPU-temperature state at this point, with FuncFolderResolution
        ' supplying formatted path text.
        LogOut(ThisMethodName, DialogMessage)

        '  フォーム メインの 柔軟対応 設定のログ
        '
        DialogMessage = _
            "Line  898 , " & FuncCurrentLineNumberGet(897) & _
            "  Before" & vbCrLf & _
            "------------------------------ = -------------------------------" & vbCrLf & _
            "        FormMainSettingSetFlag = " _
            & FormMainFittingSetFlag & vbCrLf & _
            "My.Settings('FormMainFitting') = " _
            & My.Settings.Item("FormMainFitting") & vbCrLf & _
            "     My.Settings('FormShadow') = " _
            & My.Settings.Item("FormShadow") & vbCrLf & _
            "      My.Settings('ShadowDot') = " _
            & My.Settings.Item("ShadowDot").ToString & vbCrLf & _
            "        FormMainFittingLeftMin = " _
            & My.Settings.Item("FormMainFittingLeftMin").ToString & vbCrLf & _
            "        FormMainFittingLeftMax = " _
            & My.Settings.Item("FormMainFittingLeftMax").ToString & vbCrLf & _
            "       FormMainFittingRightMin = " _
            & My.Settings.Item("FormMainFittingRightMin").ToString & vbCrLf & _
            "       FormMainFittingRightMax = " _
            & My.Settings.Item("FormMainFittingRightMax").ToString & vbCrLf & _
            "------------------------------ = -------------------------------" & vbCrLf

        ' The fitting and shadow settings are logged before any of them is applied below.
        LogOut(ThisMethodName, DialogMessage)

        ' 影の設定
        '
        FormShadowFlag = My.Settings("FormShadow")

        ' Excel is detected by whether its ProgID is registered. This code only sets the flag to
        ' True and never clears it. Mono has no COM registry and throws here, so Excel counts as
        ' not installed there.
        Try
            If Type.GetTypeFromProgID("Excel.Application") IsNot Nothing Then

                ' エクセルフラグ
                '
                ExcelInstallFlag = True

            End If
        Catch ex As NotImplementedException
        End Try

        ' The shadow width comes from ShadowDot only when the shadow is on, so ShadowDot is 0
        ' whenever FormShadow is off.
        If FormShadowFlag Then

            ShadowDot = My.Settings("ShadowDot")
        Else
            ShadowDot = 0
        End If

        ' In fitting mode the form is narrowed to FormWidthMin and the user is shown the first of
        ' four steps, which starts at the left edge of the left screen.
        If FormMainFittingSetFlag Then

            Me.Width = FormWidthMin

            If FormShadowFlag Then

                ' The dialog first reports the shadow setting and its width in dots, then the
                ' fitting instruction is appended.
                DialogMessage = "現在の設定は次のとおりです。" & vbCrLf & vbCrLf & _
                                "    ウィンドウの下に影を表示する  :  有効" & vbCrLf & _
                                "                                    影の幅  :  " _
                                & ShadowDot & " ドット" & vbCrLf & vbCrLf
            Else

                DialogMessage = "現在の設定は次のとおりです。" & vbCrLf & vbCrLf & _
                                "    ウィンドウの下に影を表示する  :  無効" & vbCrLf & vbCrLf

            End If

            DialogMessage &= "メインフォームのフィッティングポジションを保存します。" & vbCrLf & vbCrLf & _
                             "    まずは 左画面 の 左限界 に移動させてください。"

            TimerInterval.Enabled = False

            ' OkCancel lets the user abandon the fitting. Cancel closes the form and ends the
            ' load.
            DialogAnswer = MsgBox( _
                                    DialogMessage _
                                    , MsgBoxStyle.Information _
                                    Or MsgBoxStyle.OkCancel _
                                    , DialogTitle & "  1 / 4")

            TimerInterval.Enabled = True

            '  キャンセル なら
            '
            If DialogAnswer = vbCancel Then Me.Close() : Exit Sub

            '  フォーム メインの 柔軟対応 設定のログ
            '
            DialogMessage = _
                "Line  951, " & FuncCurrentLineNumberGet(950) & _
                "  After " & vbCrLf & _
                "------------------------------ = -------------------------------" & vbCrLf & _
                "        FormMainSettingSetFlag = " _
                & FormMainFittingSetFlag & vbCrLf & _
                "My.Settings('FormMainFitting') = " _
                & My.Settings.Item("FormMainFitting") & vbCrLf & _
                "     My.Settings('FormShadow') = " _
                & My.Settings.Item("FormShadow") & vbCrLf & _
                "      My.Settings('ShadowDot') = " _
                & My.Settings.Item("ShadowDot").ToString & vbCrLf & _
                "        FormMainFittingLeftMin = " _
                & My.Settings.Item("FormMainFittingLeftMin").ToString & vbCrLf & _
                "        FormMainFittingLeftMax = " _
                & My.Settings.Item("FormMainFittingLeftMax").ToString & vbCrLf & _
                "       FormMainFittingRightMin = " _
                & My.Settings.Item("FormMainFittingRightMin").ToString & vbCrLf & _
                "       FormMainFittingRightMax = " _
                & My.Settings.Item("FormMainFittingRightMax").ToString & vbCrLf & _
                "------------------------------ = -------------------------------" & vbCrLf

            ' The After entry repeats the same fields, so the log shows them again once the first
            ' fitting step was accepted.
            LogOut(ThisMethodName, DialogMessage)

        End If

        ' マウスカーソル 設定
        '
        Select Case My.Settings.Item("CursorName")

            ' Only these four names set a custom cursor; any other value leaves the form's cursor
            ' as it was.
            Case "Aya"
                Me.Cursor = New Cursor(My.Resources.As_Aya_60.Handle)

            Case "Riku"
                Me.Cursor = New Cursor(My.Resources.As_Riku_60.Handle)

            Case "Mika"
                Me.Cursor = New Cursor(My.Resources.As_Mika_60.Handle)

            Case "Pen"
                Me.Cursor = New Cursor(My.Resources.As_Pen_60.Handle)

        End Select

        ' Form メインの ドライブ最終更新を設定
        '
        DriveButtonUpdate(ThisMethodName)

        '  タブ選択が可能な設定なら
        '
        If Val(My.Settings.Item("TabPageStartIndex")) > 0 Then
            ' Val yields 0 for text that does not start with a number, so such values and 0 skip
            ' the call; "3" passes 3, and CInt rounds a value such as 2.7 to 3.
            TabControlSelect(ThisMethodName, CInt(Val(My.Settings.Item("TabPageStartIndex"))))

        End If

        '  ジャンプリストの引数で立ち上がった場合
        '   モードによって 前回 or タブ番号
        '
        If AlarmBank <> -1 Then
            ' When AlarmBank is not -1, TabControlSelect is called with TabPageStartIndex even if
            ' that value is 0 or not numeric, because this call does not repeat the test above.
            TabControlSelect(ThisMethodName, CInt(Val(My.Settings.Item("TabPageStartIndex"))))
        End If

        '  スペシャルディレクトリをすべて取得する
        '
        If SpecialDirectryGetFlag Then

            ' The special-folder and environment-variable collections each run only when their own
            ' flag is set.
            SpecialDirectryAllGet(ThisMethodName)

        End If

        '  環境変数一覧をすべて拾う
        '
        If EnvironmentVariableGetFlag Then

            EnvironmentVariableGet(ThisMethodName)

        End If

        '  パソコンコン起動時刻を設定
        '
        PowerOnTimeSet(ThisMethodName)

        '  振動機起動時刻をツールチップにする
        '
        ToolTip.SetToolTip(TextBoxPasoconKidouJikan, CStr(My.Settings.Item("TickTime")))

        '  オートラジオができるようにする
        '
        FormMainradyFlag = True

    End Sub

End Class
