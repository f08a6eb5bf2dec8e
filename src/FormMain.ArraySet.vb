' Loads per-button path, file and parameter tables from My.Settings, draws button icons, and runs
' a periodic timer that refreshes a CPU temperature gauge and reloads the tables when the drive
' list changes. ArraySet fills PathArray, FileArray, ParameterArray and pIdArray at indices
' bank*100 + 0..24, and ImageDrawing reads FileArray at the same index scheme. TimerInterval_Tick
' calls ApplicationCheck, reads MSAcpi_ThermalZoneTemperature through WMI, optionally appends a
' CSV row, then calls ArraySet when drives differ and DriveButtonUpdate every time. Each modal
' message box is bracketed by disabling and re-enabling TimerInterval, so no tick starts while a
' dialog waits.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the slot tables for each bank from 100 up to ArrayMax in steps of 100, in four
    ''' passes: paths and files, raw parameters, #name# substitution in parameters, then clearing
    ''' process ids. Each pass covers offsets 0 to 24 of a bank only, so offsets 25 to 99 are not
    ''' written here. CallModule is not read in the body; ModuleName is what gets passed on as the
    ''' caller label.
    ''' </summary>
    Public Sub ArraySet(ByVal CallModule As String) 'パスを読み込む
        '*****************************************************************************************************************
        '*    Name: AsToyBox_ArraySet 
        ' Comments: パスを読み込む
        '*   Retval: Nothing 
        '-----------------------------------------------------------------------------------------------------------------
        '  Param 1: CallModuke= File名 + Sub/Function名 + 直前に処理したLine番号
        '*****************************************************************************************************************
        Dim ModuleName As String
        ModuleName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod.Name

        Dim Bank As String  'PathArray(ArrayNumer)
        Dim Bangou As Integer            'PathArray(ArrayNumer)
        Dim ArrayNumber As Integer      'PathArray(ArrayNumer)
        Dim PathAfter As String        'PathArray(ArrayNumer) = Variable
        Dim FileAfter As String        'PathArray(ArrayNumer) = Path + File
        Dim ParameterAfter As String
        Dim IdAfter As String

        'パス
        For ArrayNumber = 100 To ArrayMax Step 100

            ' Bank is the leading digit of ArrayNumber, e.g. 300: Str gives " 300", Trim gives
            ' "300", Left gives "3". A single digit tells banks 100 to 900 apart.
            Bank = Strings.Left(Trim(Str(ArrayNumber)), 1)
            For Bangou = 0 To 24
                ' IdAfter is a zero-padded two-digit offset: Bangou 7 gives Str(107) = " 107",
                ' Right 2 = "07". Bank 3 slot 7 therefore reads the key ButtonPath307 and lands at
                ' index 307.
                IdAfter = Strings.Right(Str(100 + Bangou), 2)

                PathAfter = My.Settings("ButtonPath" & Bank & IdAfter)
                '先頭と末尾の " を消す  Setup で設定された際に消されてしまう為
                If Strings.Left(PathAfter, 1) = """" Then
                    PathAfter = Strings.Right(PathAfter, Len(PathAfter) - 1)
                End If
                If Strings.Right(PathAfter, 1) = """" Then
                    PathAfter = Strings.Left(PathAfter, Len(PathAfter) - 1)
                End If

                ' The " 1/6"-style suffixes tag which call inside ArraySet made the request. The
                ' path is resolved before the file because the *Latest* and *yyyy_mm_dd* lookups
                ' below join PathAfter with the file name.
                PathAfter = FuncEnvironmentVariableChange(ModuleName & " 1/6", PathAfter, "ButtonPath" & Bank & IdAfter)
                ' Only paths containing # go through FuncSpecialDirectryChange; file names are not
                ' passed to it.
                If InStr(PathAfter, "#") Then
                    PathAfter = FuncSpecialDirectryChange(ModuleName, PathAfter, "ButtonPath" & Bank & IdAfter)
                End If

                FileAfter = My.Settings("ButtonFile" & Bank & IdAfter)
                '先頭と末尾の " を消す  Setup で設定された際に消されてしまう為
                If Strings.Left(FileAfter, 1) = """" Then
                    FileAfter = Strings.Right(FileAfter, Len(FileAfter) - 1)
                End If
                If Strings.Right(FileAfter, 1) = """" Then
                    FileAfter = Strings.Left(FileAfter, Len(FileAfter) - 1)
                End If

                FileAfter = FuncEnvironmentVariableChange(ModuleName & " 2/6", FileAfter, "ButtonPath" & Bank & IdAfter)

                ' A *Latest* name is joined to the resolved path and handed to
                ' FuncLatestFileNameGet. The result is cut down to the part after the last
                ' backslash, so only the file name is stored while the folder stays in PathArray.
                ' With no backslash, InStrRev gives 0 and the whole string is kept.
                If InStr(FileAfter, "*Latest*") Then
                    FileAfter = FuncLatestFileNameGet(ModuleName & " 3/6", PathAfter & "\" & FileAfter, Bank & IdAfter)
                    FileAfter = Strings.Right(FileAfter, Len(FileAfter) - InStrRev(FileAfter, "\"))
                    '失敗したら戻す
                    If FileAfter = "" Then
                        FileAfter = My.Settings("ButtonFile" & Bank & IdAfter)
                    End If
                End If

                ' This test runs on the name as it stands after the *Latest* step, so a name
                ' carrying both markers goes through both lookups in that order.
                If InStr(FileAfter, "*yyyy_mm_dd*") Then
                    FileAfter = FuncTodayFileNameGet(ModuleName & " 4/6", PathAfter & "\" & FileAfter, Bank & IdAfter)
                    FileAfter = Strings.Right(FileAfter, Len(FileAfter) - InStrRev(FileAfter, "\"))
                    '失敗したら戻す
                    If FileAfter = "" Then
                        FileAfter = My.Settings("ButtonFile" & Bank & IdAfter)
                    End If
                End If


                ' The index is ArrayNumber + Bangou, the same number ImageDrawing rebuilds as
                ' Bank*100 + Bangou.
                PathArray(ArrayNumber + Bangou) = PathAfter
                FileArray(ArrayNumber + Bangou) = FileAfter

            Next

        Next

        'パラメータ
        For ArrayNumber = 100 To ArrayMax Step 100

            Bank = Strings.Left(Trim(Str(ArrayNumber)), 1)
            For Bangou = 0 To 24
                IdAfter = Strings.Right(Str(100 + Bangou), 2)

                ' Parameters are not unquoted like paths and files. Their # markers are handled by
                ' the substitution pass below rather than by FuncSpecialDirectryChange.
                ParameterAfter = My.Settings("ButtonParameter" & Bank & IdAfter)

                ParameterAfter = FuncEnvironmentVariableChange(ModuleName & " 5/6", ParameterAfter, "ButtonParameter" & Bank & IdAfter)

                ParameterArray(ArrayNumber + Bangou) = ParameterAfter
            Next
        Next


        '特殊ディレクトリの文字列 (#MyDocuments# #MyDocuments# #MyDocuments#) を実際の文字列に変換
        Dim ExeParameter As String
        Dim StartParameter As String
        Dim FirstParameter, SecondParameter As Integer
        Dim tmpParameter As String
        Dim EndParameter As String
        Dim SpecialDirectryName As String

        For ArrayNumber = 100 To ArrayMax Step 100

            Bank = Strings.Left(Trim(Str(ArrayNumber)), 1)
            For Bangou = 0 To 24
                IdAfter = Strings.Right(Str(100 + Bangou), 2)

                ' This pass reads back what the parameter loop stored, so that loop must run
                ' first.
                ExeParameter = ParameterArray(ArrayNumber + Bangou)

                If InStr(ExeParameter, "#") = 0 Then
                Else
                    '特殊ディレクトリがある場合
                    SpecialDirectryName = ""
                    EndParameter = ""
                    FirstParameter = 0
                    SecondParameter = 0
                    tmpParameter = ""
                    ' Each pass replaces the first #...# pair and then rescans the whole string. A
                    ' converted value that itself contains # is therefore converted again. A # with
                    ' no closing # ends the conversion and stays as it is.
                    Do While InStr(ExeParameter, "#") <> 0
                        ' Worked case: "a #X# b" gives First 3, Second 5, StartParameter "a ",
                        ' name "X" and EndParameter " b". The rebuilt string is "a " & converted X
                        ' & " b".
                        FirstParameter = InStr(ExeParameter, "#")

                        SecondParameter = InStr(FirstParameter + 1, ExeParameter, "#")
                        If SecondParameter = 0 Then Exit Do

                        StartParameter = Strings.Left(ExeParameter, FirstParameter - 1)

                        SpecialDirectryName = Mid(ExeParameter, FirstParameter + 1, SecondParameter - FirstParameter - 1)

                        EndParameter = Strings.Right(ExeParameter, Len(ExeParameter) - SecondParameter)

                        tmpParameter = FuncSpecialDirectryConvert(ModuleName, SpecialDirectryName)

                        ' When the ComputerName marker converts to a value equal to ComputerName
                        ' ignoring case, the ComputerName field's own spelling is used, keeping
                        ' its casing.
                        If LCase(SpecialDirectryName) = LCase("ComputerName") And LCase(ComputerName) = LCase(tmpParameter) Then
                            tmpParameter = ComputerName
                        End If

                        ExeParameter = StartParameter & tmpParameter & EndParameter

                    Loop
                End If

                ParameterArray(ArrayNumber + Bangou) = ExeParameter

            Next
        Next

        'PID
        For ArrayNumber = 100 To ArrayMax Step 100

            Bank = Strings.Left(Trim(Str(ArrayNumber)), 1)
            For Bangou = 0 To 24
                IdAfter = Strings.Right(Str(100 + Bangou), 2)

                ' Each reload resets every slot's process id to 0. That includes the reload
                ' TimerInterval_Tick starts when the drive list changes.
                pIdArray(ArrayNumber + Bangou) = 0
            Next
        Next
    End Sub


    '***********************************************************************************************************************************************************************
    Private Sub ImageDrawing(ByVal CallModule As String, ByVal ButtonNumber As Integer) 'アイコンイメージパス,ファイル検索>変数設定>ボタンイメージ設定
        '*****************************************************************************************************************
        '*    Name: AsToyBox_ImageDrawing 
        ' Comments: アイコンイメージパス,ファイル検索>変数設定>ボタンイメージ設定
        '*   Retval: Nothing 
        '-----------------------------------------------------------------------------------------------------------------
        '  Param 1: CallModuke= File名 + Sub/Function名 + 直前に処理したLine番号
        '*****************************************************************************************************************
        Dim ModuleName As String
        ModuleName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod.Name

        If System.IO.File.Exists(IconImagePathName & "\" & IconImageFileName) Then
            'ファイルが存在する場合
            ButtonArray(ButtonNumber).BackgroundImageLayout = ImageLayout.Zoom
            ' The file is read through a stream, which like Image.FromFile stays open for as long as
            ' the image lives, so the path is opened as File.Exists above saw it (also under Mono).
            ButtonArray(ButtonNumber).BackgroundImage = Image.FromStream(System.IO.File.OpenRead(IconImagePathName & "\" & IconImageFileName))
        ElseIf My.Settings("ButtonImage" & Bank & Bangou) = "" Then
            'ファイルが存在せず、参照するアイコンが未指定の場合
            ButtonArray(ButtonNumber).BackgroundImage = Nothing
            ' Val of both parts rebuilds the slot index: Bank "3" and Bangou "07" give 3*100 + 7 =
            ' 307, the index ArraySet filled.
            ButtonArray(ButtonNumber).Text = FileArray((Val(Bank) * 100) + Val(Bangou))
        ElseIf IconImagePathName = "" Or IconImageFileName = "" Then
            'ファイルが存在せず、参照するアイコンが指定されているが、パスかファイルが未指定の場合

            ButtonSetting.BackColor = Color.Yellow
            DialogMessage = "Button" & Bank & Bangou & vbCrLf & vbCrLf & "    の画像パス または ファイル が未指定です。" & vbCrLf & vbCrLf & "        Setting で修正してください。"
            LogErrorOut(ModuleName, ModuleName & "  Line 2555 , " & FuncCurrentLineNumberGet(2567) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
            DialogMessage = DialogMessage & vbCrLf & vbCrLf & "エラー表示して継続しますか？" & vbCrLf & vbCrLf & "        はい	 表示して継続" & vbCrLf & "      いいえ	 表示せずに継続" & vbCrLf & " キャンセル	 終了"

            ' The error is logged every time; only the dialog is skipped. Yes leaves the flag
            ' clear so the next failing button asks again. No sets it so later icon errors stay
            ' silent. Cancel closes the form.
            If Not IconImageErrorFlag Then
                ' The timer is stopped while the modal box is open so that no tick runs ArraySet
                ' or raises its own dialogs behind it.
                TimerInterval.Enabled = False
                DialogAnswer = MsgBox(DialogMessage, vbYesNoCancel, DialogTitle)
                TimerInterval.Enabled = True
                Select Case DialogAnswer
                    Case vbYes
                    Case vbNo
                        'このエラーフラグを立てておけばエラーは１回だけ表示される
                        IconImageErrorFlag = True
                    Case Else
                        Me.Close()      '終了処理場へ
                        Exit Sub
                End Select
            End If
        Else
            'ファイルが存在せず、参照するアイコンが指定されているが、ファイルが間違っている場合
            Dim IconImagePath As String
            ' The resolved folder is used only to show the path in the message; the button's image
            ' is left as it was.
            IconImagePath = FuncFolderResolution(ModuleName, IconImagePathName, "", 2, 2)

            ButtonSetting.BackColor = Color.Yellow
            DialogMessage = "ButtonImagePath の アイコンイメージパス または" & vbCrLf & "    Button" & Bank & Bangou & " の ファイル が見つかりません。" & vbCrLf & vbCrLf & "パス  ButtonImagePath" & vbCrLf & IconImagePath & vbCrLf & vbCrLf & "ファイル  ButtonFile" & Bank & Bangou & vbCrLf & IconImageFileName & vbCrLf & vbCrLf & "Setting で修正してください。"
            LogErrorOut(ModuleName, ModuleName & "  Line 2602 , " & FuncCurrentLineNumberGet(2614) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
            DialogMessage = DialogMessage & vbCrLf & vbCrLf & "エラー表示して継続しますか？" & vbCrLf & vbCrLf & "        はい	 表示して継続" & vbCrLf & "      いいえ	 表示せずに継続" & vbCrLf & " キャンセル	 終了"

            If Not IconImageErrorFlag Then
                TimerInterval.Enabled = False
                DialogAnswer = MsgBox(DialogMessage, vbYesNoCancel, DialogTitle)
                TimerInterval.Enabled = True
                Select Case DialogAnswer
                    Case vbYes
                    Case vbNo
                        'このエラーフラグを立てておけばエラーは１回だけ表示される
                        IconImageErrorFlag = True
                    Case Else
                        Me.Close()      '終了処理場へ
                End Select
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs on every activation of the form. FormShow is set each time. ApplicationCheck runs only
    ''' once FormMainReadyFLag is true, so activations before that skip it. The tray icon is
    ''' switched to AsToyBox_Red in every case.
    ''' </summary>
    Private Sub FormMain_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        '*****************************************************************************************************************
        '*    Name: FormMain_Activated 
        ' Comments: アプリケーション情報を取得し更新があればアップデートを行う
        '*   Retval: Nothing 
        '-----------------------------------------------------------------------------------------------------------------
        '  Param 1: sender As Object
        '  Param 2: e As EventArgs
        '*****************************************************************************************************************
        Dim ModuleName As String
        ModuleName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod.Name

        FormShow = True

        If FormMainReadyFLag Then
            ApplicationCheck(ModuleName)
        End If

        NotifyIcon1.Icon = AsToyBox_Red
    End Sub

    ''' <summary>
    ''' One tick stops the timer, mutes logging, and checks for updates unless UpdateInvalid is set.
    ''' It then refreshes the CPU gauge, reloads slots if the drives changed and refreshes the drive
    ''' buttons. Finally it restores logging and restarts the timer unless the interval box reads
    ''' "Off". Stopping first keeps a slow tick or an open dialog from overlapping the next one.
    ''' </summary>
    Private Sub TimerInterval_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerInterval.Tick
        '*****************************************************************************************************************
        '*    Name: TimerInterval_Tick 
        '*   Retval: Nothing
        '-----------------------------------------------------------------------------------------------------------------
        '  Param 1: sender As Object
        '  Param 2: e As EventArgs
        '*****************************************************************************************************************
        '    CPU温度
        Dim ModuleName As String
        ModuleName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod.Name

        TimerInterval.Enabled = False

        Dim LogOutFlagTemp As Boolean
        LogOutFlagTemp = LogOutFlag
        ' LogOutFlag is saved and cleared here and put back at the end, so it reads False for the
        ' whole tick. The early Exit Sub after a failed CSV write leaves it False.
        LogOutFlag = False


        LogOut(ModuleName, ModuleName & "  Line 2655 , " & FuncCurrentLineNumberGet(2667) & "  Start Sub ↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓↓")
        LogOut(ModuleName, ModuleName & "  Line 2656 , " & FuncCurrentLineNumberGet(2668) & "  " & CpuTempFlag)

        If Not UpdateInvalid Then
            'アップデート中で無い場合
            LogOut(ModuleName, ModuleName & "  Line 2660 , " & FuncCurrentLineNumberGet(2672) & "  UpdateInvalid = " & UpdateInvalid & vbCrLf)

            'アップデートのためのサブルーチンコール
            ApplicationCheck(ModuleName)
        End If

        ' Not binds tighter than Or, so the gauge is hidden when CpuTempFlag is off or when a
        ' previous WMI failure set CpuTempCancelFlag.
        If Not CpuTempFlag Or CpuTempCancelFlag Then
            LogOut(ModuleName, ModuleName & "  Line 2667 , " & FuncCurrentLineNumberGet(2679) & "  UpdateInvalid = " & UpdateInvalid & vbCrLf)
            LabelCpuTemp.Visible = False
            LabelTempDot.Visible = False
            LabelTemp100.Visible = False
            LabelTemp90.Visible = False
            LabelTemp80.Visible = False
            LabelTemp70.Visible = False
            LabelTemp60.Visible = False
            LabelTemp50.Visible = False
            LabelTemp40.Visible = False
        Else
            LogOut(ModuleName, ModuleName & "  Line 2681 , " & FuncCurrentLineNumberGet(2693) & "  ★  ●")

            LabelCpuTemp.Visible = True
            LabelTempDot.Visible = True
            LabelTemp100.Visible = True
            LabelTemp90.Visible = True
            LabelTemp80.Visible = True
            LabelTemp70.Visible = True
            LabelTemp60.Visible = True
            LabelTemp50.Visible = True
            LabelTemp40.Visible = True

            LabelCpuTemp.Text = "--ﾟC"
            ' CpuTempBlankFlag stays True unless at least one thermal zone is read, which covers
            ' both an empty query result and a ManagementException.
            Dim CpuTempBlankFlag = True

            LogOut(ModuleName, ModuleName & "  Line 2703 , " & FuncCurrentLineNumberGet(2715))
            Try
                Dim Searcher As New System.Management.ManagementObjectSearcher("root\WMI", "SELECT * FROM MSAcpi_ThermalZoneTemperature")
                Dim Query As System.Management.ManagementObjectCollection = Searcher.Get

                Dim CurrentTemperatureTemp As Double

                ' Each zone overwrites the label, so with several zones the last one returned is
                ' shown.
                For Each WmiQueryObj As System.Management.ManagementObject In Query
                    CurrentTemperatureTemp = WmiQueryObj("CurrentTemperature")

                    ' MSAcpi_ThermalZoneTemperature reports tenths of a kelvin. For example, 3182
                    ' gives (3182 − 2732) / 10 = 45, shown as "45ﾟC".
                    LabelCpuTemp.Text = ((CurrentTemperatureTemp - 2732) / 10).ToString & "ﾟC"

                    CpuTempBlankFlag = False
                Next

                LogOut(ModuleName, ModuleName & "  Line 2713 , " & FuncCurrentLineNumberGet(2725) & "  Try end")
            Catch exp As System.Management.ManagementException

                LogOut(ModuleName, ModuleName & "  Line 2717 , " & FuncCurrentLineNumberGet(2729) & "  CpuTempFlag")
                CpuTempFlag = False

                LogOut(ModuleName, ModuleName & "  Line 2719 , " & FuncCurrentLineNumberGet(2731) & "  CpuTempFlag")

                ' The form and tray icon are hidden before the dialog. The CpuTempBlankFlag branch
                ' below shows the form again, while the tray icon is not made visible again in
                ' this method.
                Me.Hide()
                NotifyIcon1.Visible = False
                TimerInterval.Enabled = False

                ' Only the exact Japanese message texts match; any other wording falls to Case
                ' Else. All three branches set CpuTempCancelFlag, which keeps the gauge hidden on
                ' later ticks.
                Select Case Trim(exp.Message)
                    Case "アクセスは拒否されました"
                        Me.Hide()
                        DialogMessage = "CPU温度取得へのアクセスが拒否されました。" & vbCrLf & vbCrLf & "    管理者として実行してください。" & vbCrLf & vbCrLf & "CPU温度取得を一時的に無効にします。"
                        LogErrorOut(ModuleName, ModuleName & "  Line 2730 , " & FuncCurrentLineNumberGet(2742) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                        TimerInterval.Enabled = False
                        DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                        TimerInterval.Enabled = True
                        CpuTempCancelFlag = True
                    Case "サポートされていません"
                        Me.Hide()
                        DialogMessage = "CPU温度取得がサポートされていません。" & vbCrLf & vbCrLf & "    このコンピューターでは実行できません。" & vbCrLf & vbCrLf & "CPU温度取得を一時的に無効にします。"
                        LogErrorOut(ModuleName, ModuleName & "  Line 2744 , " & FuncCurrentLineNumberGet(2756) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                        TimerInterval.Enabled = False
                        DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                        TimerInterval.Enabled = True
                        CpuTempCancelFlag = True
                    Case Else
                        DialogMessage = "An error occurred while querying for WMI data:  " & vbCrLf & vbCrLf & exp.Message & vbCrLf & vbCrLf & "CPU温度取得を一時的に無効にします。"
                        LogErrorOut(ModuleName, ModuleName & "  Line 2757 , " & FuncCurrentLineNumberGet(2769) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                        TimerInterval.Enabled = False
                        DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                        TimerInterval.Enabled = True
                        CpuTempCancelFlag = True
                End Select
                CpuTempFlag = False
            End Try
            If CpuTempBlankFlag Then
                'CPU温度がNothingだった場合
                LogOut(ModuleName, ModuleName & "  Line 2774 , " & FuncCurrentLineNumberGet(2786) & "  CpuTempFlag = " & CpuTempFlag)
                LogOut(ModuleName, ModuleName & "  Line 2775 , " & FuncCurrentLineNumberGet(2787) & "  CpuTempLogFlag = " & CpuTempLogFlag)
                LogOut(ModuleName, ModuleName & "  Line 2776 , " & FuncCurrentLineNumberGet(2788) & "  CpuTempGetErrorFlag = " & CpuTempBlankFlag)

                ' Reached both when no zone was returned and after a caught exception, and it
                ' brings back the form the Catch hid.
                MyBase.Show()
            Else
                'CPU温度が取得された場合
                LogOut(ModuleName, ModuleName & "  Line 2781 , " & FuncCurrentLineNumberGet(2793) & "  CpuTempFlag = " & CpuTempFlag)
                LogOut(ModuleName, ModuleName & "  Line 2782 , " & FuncCurrentLineNumberGet(2794) & "  CpuTempLogFlag = " & CpuTempLogFlag)
                LogOut(ModuleName, ModuleName & "  Line 2783 , " & FuncCurrentLineNumberGet(2795) & "  CpuTempGetErrorFlag = " & CpuTempBlankFlag)
                If CpuTempLogFlag Then
                    Try
                        LogOut(ModuleName, ModuleName & "  Line 2789 , " & FuncCurrentLineNumberGet(2801))
                        LogOut(ModuleName, ModuleName & "  Line 2790 , " & FuncCurrentLineNumberGet(2802) & "  " & CpuTempLogPathName & "\" & CpuTempLogFileName)
                        ' Appends one Shift_JIS CSV row per tick: quoted time HH:mm:ss,
                        ' milliseconds and the label text, e.g. "14:03:07","512","45ﾟC". Any
                        ' failure turns logging off and sets CpuTempErrorFlag.
                        Using sw As New System.IO.StreamWriter(CpuTempLogPathName & "\" & CpuTempLogFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))
                            sw.WriteLine("""" & Format(Now(), "HH:mm:ss") & """,""" & Format(Now(), "fff") & """,""" & LabelCpuTemp.Text & """")
                            sw.Close()
                        End Using
                    Catch ex As Exception
                        CpuTempErrorFlag = True
                        CpuTempLogFlag = False
                        DialogMessage = ex.Message
                        LogErrorOut(ModuleName, ModuleName & "  Line 2802 , " & FuncCurrentLineNumberGet(2814) & "  Error message." & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                        TimerInterval.Enabled = False
                        DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                        TimerInterval.Enabled = True
                        ' Leaving here skips the gauge update, the drive check and the LogOutFlag
                        ' restore for this tick. The timer was already re-enabled just above.
                        Exit Sub
                    End Try
                End If

                ' Val reads the leading number and stops at ﾟ, so "45ﾟC" gives 45.
                CpuTempValue = Val(LabelCpuTemp.Text)
                LogOut(ModuleName, ModuleName & "  Line 2817 , " & FuncCurrentLineNumberGet(2829))
                ' Values below 40 are pinned to 39, and values of 100 or more to 100, keeping the
                ' dot between Top 5 and (100 − 39) * 6 + 5 = 371. Bands: under 40 blue, 40–49
                ' lime, 50–59 dark orange, 60–79 orange-red, 80–99 red. At 100 or above the colour
                ' is left as it was.
                Select Case CpuTempValue
                    Case Is < 40
                        CpuTempValue = 39
                        LabelTempDot.ForeColor = Color.Blue
                    Case Is < 50
                        LabelTempDot.ForeColor = Color.Lime
                    Case Is < 60
                        LabelTempDot.ForeColor = Color.DarkOrange
                    Case Is < 70
                        LabelTempDot.ForeColor = Color.OrangeRed
                    Case Is < 80
                        '80%
                        LabelTempDot.ForeColor = Color.OrangeRed
                    Case Is < 90
                        '90%
                        LabelTempDot.ForeColor = Color.Red
                    Case Is < 100
                        '100%
                        LabelTempDot.ForeColor = Color.Red
                    Case Else
                        CpuTempValue = 100
                End Select

                LogOut(ModuleName, ModuleName & "  Line 2839 , " & FuncCurrentLineNumberGet(2851))
                ' Six pixels per degree from the top: 45 gives (100 − 45) * 6 + 5 = 335.
                LabelTempDot.Top = (100 - CpuTempValue) * 6 + 5
                LogOut(ModuleName, ModuleName & "  Line 2842 , " & FuncCurrentLineNumberGet(2854) & "  .Top = " & LabelTempDot.Top.ToString & ".Left = " & LabelTempDot.Left.ToString & "  Temp=" & CpuTempValue.ToString & " ℃")

                ' The number stays on the label only while CSV logging is on and has not failed.
                ' Otherwise the label is blanked and only the dot's height and colour show the
                ' temperature.
                If Not CpuTempLogFlag Or CpuTempErrorFlag Then
                    LogOut(ModuleName, ModuleName & "  Line 2845 , " & FuncCurrentLineNumberGet(2857))
                    LabelCpuTemp.Text = ""
                End If

                LogOut(ModuleName, ModuleName & "  Line 2849 , " & FuncCurrentLineNumberGet(2861))
            End If
        End If

        '    ドライバー

        '前回のドライバー一覧をクリア
        DriveThisTime = ""
        '現在のドライバー一覧
        For Each drive As IO.DriveInfo In IO.DriveInfo.GetDrives()
            ' Drive root names are joined, e.g. "C:\D:\", so any drive added or removed changes
            ' the string.
            DriveThisTime = DriveThisTime & drive.Name
        Next

        ' A changed drive list reruns ArraySet so every path, file and parameter slot is resolved
        ' again. This also resets all process ids to 0.
        If DriveLastTime <> DriveThisTime Then
            'Array 再セット
            ArraySet(ModuleName)
        End If
        '現在のドライバー一覧を記録
        DriveLastTime = DriveThisTime

        'ドライバーアップデート
        DriveButtonUpdate(ModuleName)

        LogOut(ModuleName, ModuleName & "  Line 2873 , " & FuncCurrentLineNumberGet(2885) & vbCrLf & "★")
        LogOut(ModuleName, ModuleName & "  Line 2875 , " & FuncCurrentLineNumberGet(2887) & vbCrLf & "End Sub ↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑↑")

        ' Height is reapplied from FormHeightSet on every tick.
        Me.Height = FormHeightSet
        LogOutFlag = LogOutFlagTemp
        ' The text "Off" leaves the timer stopped, so ticks resume only if something else enables
        ' it.
        If Not TextBoxInterval.Text = "Off" Then TimerInterval.Enabled = True
    End Sub
End Class
