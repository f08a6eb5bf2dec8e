' Refreshes the colours and captions of the current bank's buttons, then acts on the scheduled
' date-time entries. For each button that has a configured path, ProcessCheck fills the shared
' fields that the rest of the pass reads: PathNameValue, FileNameValue, ParameterValue,
' ProcessFound, TitleFound and CommonProcess. The button is then coloured on, off or error, and
' the settings-driven attribute rules (Att1 to Att5), the existence rule (Exi1) and the
' default-printer placeholder may override its colour and text. The date-time pass then either
' raises an alarm, launches an application through ApplicationRun or shades not-yet-due buttons.
' TimerInterval is kept off for the whole method and around every message box, and is turned back
' on at the end only when TextBoxInterval is not "Off".
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ' System   ApplicationCheck
    Public Sub ApplicationCheck(ByVal CallModule As String)

        ' Every helper and log call below receives this form-and-method name as its caller tag.
        Dim ThisModuleName = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod.Name

        ' Stopping the timer keeps the periodic tick from calling this method again while dialogs
        ' are open or buttons are being repainted.
        TimerInterval.Enabled = False

        ' The date-time variables are filled per entry in the loop after the button pass; the two
        ' declared As String start as the text of 0.
        Dim DateTimeBangou As Integer = 0
        Dim DateTimeBank As String = 0
        Dim DateTimeBangou2 As String = 0

        ' The per-button pass runs only while the form is shown, but the date-time check below
        ' runs in every case.
        If FormShow = True Then
            Dim VarPathExistFlag As Boolean = False
            Dim VarFileExistFlag As Boolean = False

            ' While the scan runs, LabelCount turns yellow and shows the current button number;
            ' both are reset near the end of the method.
            LabelCount.BackColor = Color.Yellow
            For index = 0 To ButtonArray.Length - 1
                ' Makes a two-digit button number: index 7 gives Str(107) = " 107", whose last two
                ' characters are "07"; index 12 gives "12".
                Bangou = Microsoft.VisualBasic.Right(Str(100 + index), 2)
                ' The run-slot fields are cleared for each button so that one button's result
                ' cannot carry over to the next.
                CheckRunbangou = ""
                CheckRunPath = ""
                CheckRunFile = ""
                CheckRunExistFlag = False

                ' PathArray is indexed by bank times 100 plus button, so Bank "2" with Bangou "07"
                ' reads entry 207; an empty entry skips only the colouring block, and the Att, Exi
                ' and printer rules below still run.
                If PathArray(CInt(Val(Bank) * 100 + Val(Bangou))) <> "" Then

                    LabelCount.Text = Bangou
                    ' ProcessCheck must run before the shared values read below, because it sets
                    ' the target path, file, parameter and the found flags.
                    ProcessCheck(ThisModuleName, Bank, Bangou)
                    VarPathExistFlag = False
                    VarFileExistFlag = False

                    ' Without a parameter, existence means the program file itself exists at
                    ' path\file.
                    VarPathExistFlag = System.IO.File.Exists(PathNameValue & "\" & FileNameValue)
                    ' With a parameter, the existence of the parameter's target usually decides
                    ' instead, and the check depends on the program.
                    If ParameterValue <> "" Then
                        ' The name is lower-cased, so the match ignores case.
                        Select Case LCase(FileNameValue)
                            ' A bare "explorer" without extension is reported as an error and the
                            ' form is closed.
                            Case "explorer"
                                DialogMessage = "Error " & FileNameValue
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, DialogTitle)
                                TimerInterval.Enabled = True
                                Close()
                                ' A parameter containing ":\" or "\\" is taken as a local or UNC
                                ' path; for Explorer, that folder must exist, and the program-file
                                ' flag is cleared so only the folder counts.
                                If InStr(ParameterValue, ":\") <> 0 Or InStr(ParameterValue, "\\") <> 0 Then
                                    VarFileExistFlag = System.IO.Directory.Exists(ParameterValue)
                                    VarPathExistFlag = False
                                End If
                            Case "explorer.exe"
                                If InStr(ParameterValue, ":\") <> 0 Or InStr(ParameterValue, "\\") <> 0 Then
                                    VarFileExistFlag = System.IO.Directory.Exists(ParameterValue)
                                    VarPathExistFlag = False
                                End If
                            ' A bare "excel" without extension is handled like a bare "explorer":
                            ' error message, then Close.
                            Case "excel"
                                DialogMessage = "Error " & FileNameValue
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, DialogTitle)
                                TimerInterval.Enabled = True
                                Close()
                                If InStr(ParameterValue, ":\") <> 0 Or InStr(ParameterValue, "\\") <> 0 Then
                                    ' For Excel, the parameter is checked as a file instead of a
                                    ' folder.
                                    VarFileExistFlag = System.IO.File.Exists(ParameterValue)
                                    VarPathExistFlag = False
                                End If
                            Case "excel.exe"
                                If InStr(ParameterValue, ":\") <> 0 Or InStr(ParameterValue, "\\") <> 0 Then
                                    VarFileExistFlag = System.IO.File.Exists(ParameterValue)
                                    VarPathExistFlag = False
                                End If
                            Case Else
                                If InStr(ParameterValue, ":\") <> 0 Or InStr(ParameterValue, "\\") <> 0 Then
                                    ' A path parameter containing "*Latest*" is not looked up on
                                    ' disk and counts as existing.
                                    If InStr(ParameterValue, "*Latest*") = 0 Then
                                        VarFileExistFlag = System.IO.File.Exists(ParameterValue)
                                    Else
                                        VarFileExistFlag = True
                                    End If
                                Else
                                    ' A parameter with no drive or UNC marker cannot be checked
                                    ' and counts as existing.
                                    VarFileExistFlag = True
                                End If
                        End Select
                    End If
                    'ProcessFound
                    ' System   ApplicationCheck
                    If VarPathExistFlag = True Or VarFileExistFlag = True Then
                        ' The "On" colour marks a target that is running: ProcessFound decides
                        ' normally, but when CommonProcess is set, TitleFound decides instead.
                        If (CommonProcess = False And ProcessFound = True) Or
                               (CommonProcess = True And TitleFound = True) Then
                            ButtonBackColor(ThisModuleName & " 1/2", "On", index, ColorOnAlpha, ColorOnRed, ColorOnGreen, ColorOnBlue)
                        Else
                            ' InternalCommand DateTime buttons are left untouched here, so the
                            ' colour the date-time pass gives them is not overwritten with "Off".
                            If PathNameValue = "InternalCommand" And Microsoft.VisualBasic.Left(FileNameValue, 8) = "DateTime" Then
                            Else
                                ButtonBackColor(ThisModuleName & " 2/2", "Off", index, ColorOffAlpha, ColorOffRed, ColorOffGreen, ColorOffBlue)
                            End If
                        End If
                    Else
                        ' When the target is missing, a DateTime internal command takes its run
                        ' slot from the last character of its file name; "DateTimeRunOn3" gives
                        ' slot "3", which reads the RunPath3 and RunFile3 settings.
                        If PathNameValue = "InternalCommand" And Microsoft.VisualBasic.Left(FileNameValue, 8) = "DateTime" Then
                            CheckRunbangou = Microsoft.VisualBasic.Right(FileNameValue, 1)
                            CheckRunPath = My.Settings.Item("RunPath" & CheckRunbangou)
                            CheckRunFile = My.Settings.Item("RunFile" & CheckRunbangou)

                            If System.IO.File.Exists(CheckRunPath & "\" & CheckRunFile) Then
                                CheckRunExistFlag = True
                            End If
                        End If

                        ' If the slot's program exists, the button gets the off colour; otherwise
                        ' it gets the error colour.
                        If CheckRunExistFlag = True Then

                            ' ColorBunri is called before each FromArgb so that ColorAlpha,
                            ' ColorRed, ColorGreen and ColorBlue hold the parts of the named
                            ' colour setting.
                            ColorBunri(ThisModuleName, "ColorOff", My.Settings.Item("ColorOff"))
                            ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                        Else
                            ColorBunri(ThisModuleName, "ColorError", My.Settings.Item("ColorError"))
                            ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                        End If
                    End If
                End If

                Dim AttNoCheck As Integer = 0
                Dim AttTokiSyoriStopCheck As Boolean = False
                ' Up to five attribute rules are checked, each tied to a bank and button in
                ' settings; when several match, they apply in order and the later ones win.
                For AttNoCheck = 1 To 5
                    AttTokiSyoriStopCheck = False
                    ' Trim removes the leading space Str adds to positive numbers: Str(3) is " 3",
                    ' which becomes "3".
                    AttNo = Trim(Str(AttNoCheck))
                    If My.Settings.Item("AttBank" & AttNo) = Bank And My.Settings.Item("AttBangou" & AttNo) = Bangou Then
                        Dim AttPath As String
                        Dim AttFile As String
                        ' Environment variables in the configured folder are expanded before it is
                        ' checked.
                        AttPath = FuncEnvironmentVariableChange(CallModule, CStr(My.Settings.Item("AttPath" & AttNo)), "AttPath" & AttNo)
                        AttFile = CStr(My.Settings.Item("AttFile" & AttNo))
                        ' A missing folder or file shows an OK/Cancel dialog; Cancel skips this
                        ' rule, while OK goes on to the attribute read, whose failure is caught
                        ' below.
                        If System.IO.Directory.Exists(AttPath) = True Then
                            If System.IO.File.Exists(AttPath & "\" & AttFile) = False Then
                                DialogMessage = "設定値  AttPath" & AttNo & "  のファイルが見つかりません。" & vbNewLine & vbNewLine & FuncFolderResolution(ThisModuleName, AttPath, "", 2, 2) & vbNewLine & vbNewLine & AttFile & vbNewLine & vbNewLine & "    無視して処理を継続します。"
                                LogErrorOut(ThisModuleName, ThisModuleName & "  Line 1401 , " & FuncCurrentLineNumberGet(1400) & "  Error message." & vbNewLine &
                                        "------------------------------------------------------------------------------" & vbNewLine &
                                        DialogMessage & vbNewLine &
                                        "------------------------------------------------------------------------------" & vbNewLine)
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, DialogTitle)
                                TimerInterval.Enabled = True
                                If DialogAnswer = MsgBoxResult.Cancel Then
                                    AttTokiSyoriStopCheck = True
                                End If
                            End If
                        Else
                            DialogMessage = "設定値  AttPath" & AttNo & "  のパスが見つかりません。" & vbNewLine & vbNewLine & FuncFolderResolution(ThisModuleName, AttPath, "", 2, 2) & vbNewLine & vbNewLine & "    無視して処理を継続します。"
                            LogErrorOut(ThisModuleName, ThisModuleName & "  Line 1424 , " & FuncCurrentLineNumberGet(1423) & "  Error message." & vbNewLine &
                                        "------------------------------------------------------------------------------" & vbNewLine &
                                        DialogMessage & vbNewLine &
                                        "------------------------------------------------------------------------------" & vbNewLine)
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, DialogTitle)
                            TimerInterval.Enabled = True
                            If DialogAnswer = MsgBoxResult.Cancel Then
                                AttTokiSyoriStopCheck = True
                            End If
                        End If
                        If AttTokiSyoriStopCheck = False Then
                            Try
                                ' 読み取り専用ファイルかどうかを調べる
                                If (System.IO.File.GetAttributes(AttPath & "\" & AttFile) And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                                    ' 読み取り専用ファイル処理 Begin
                                    If My.Settings.Item("AttColorROnly" & AttNo) <> "" Then
                                        ' A read-only file uses the ROnly colour and text, and a
                                        ' writable file uses the RWrite pair; an empty setting
                                        ' leaves that property as it is.
                                        ColorBunri(ThisModuleName, "AttColorROnly" & AttNo, CStr(My.Settings.Item("AttColorROnly" & AttNo)))
                                        ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                                    End If
                                    If My.Settings.Item("AttTextROnly" & AttNo) <> "" Then
                                        ' The text targets the button whose number is AttBangou
                                        ' ("07" gives 7), which equals index because the rule
                                        ' matched this Bangou.
                                        ButtonArray(CInt(Val(My.Settings.Item("AttBangou" & AttNo)))).Text = CStr(My.Settings.Item("AttTextROnly" & AttNo))
                                    End If
                                    ' 読み取り専用ファイル処理 End
                                Else
                                    ' 書き込み可能ファイル処理 Begin
                                    If My.Settings.Item("AttColorRWrite" & AttNo) <> "" Then
                                        ColorBunri(ThisModuleName, "AttColorRWrite" & AttNo, CStr(My.Settings.Item("AttColorRWrite" & AttNo)))
                                        ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                                    End If
                                    If My.Settings.Item("AttTextRWrite" & AttNo) <> "" Then
                                        ButtonArray(CInt(Val(My.Settings.Item("AttBangou" & AttNo)))).Text = CStr(My.Settings.Item("AttTextRWrite" & AttNo))
                                    End If
                                    ' 書き込み可能ファイル処理 End
                                End If
                            Catch ex As Exception
                                ' A failed attribute read only warns with OK and the scan carries
                                ' on; no Cancel is offered here.
                                DialogMessage = "モジュール名    " & ThisModuleName & vbNewLine &
                                        "エラー行番号  855" & vbNewLine & vbNewLine &
                                        ex.Message & vbNewLine & vbNewLine &
                                        "ファイル属性の取得に失敗しました。" & vbNewLine &
                                        "    無視して処理を継続します。"
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                                TimerInterval.Enabled = True
                            End Try
                        End If
                    End If
                Next 'AttCountCheck
                Dim ExiCountCheck As Integer = 0
                ' Only one existence rule, Exi1, is checked; the loop has the same form as the Att
                ' loop.
                For ExiCountCheck = 1 To 1
                    ExiNo = Trim(Str(ExiCountCheck))
                    If My.Settings.Item("ExiBank" & ExiNo) = Bank And My.Settings.Item("ExiBangou" & ExiNo) = Bangou Then
                        ' Whether ExiPath\ExiFile exists picks the Exi or the No colour and text;
                        ' an empty setting leaves the button as it is.
                        If System.IO.File.Exists(FuncEnvironmentVariableChange(ThisModuleName, CStr(My.Settings.Item("ExiPath" & ExiNo)), "ExiPath" & ExiNo) & "\" & My.Settings.Item("ExiFile" & ExiNo)) Then
                            If My.Settings.Item("ExiColorExi" & ExiNo) <> "" Then
                                ColorBunri(ThisModuleName, "ExiColorExi" & ExiNo, CStr(My.Settings.Item("ExiColorExi" & ExiNo)))
                                ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                            End If
                            If My.Settings.Item("ExiTextExi" & ExiNo) <> "" Then
                                ButtonArray(CInt(Val(My.Settings.Item("ExiBangou" & ExiNo)))).Text = CStr(My.Settings.Item("ExiTextExi" & ExiNo))
                            End If
                        Else
                            If My.Settings.Item("ExiColorNo" & ExiNo) <> "" Then
                                ColorBunri(ThisModuleName, "ExiColorNo" & ExiNo, CStr(My.Settings.Item("ExiColorNo" & ExiNo)))
                                ButtonArray(index).BackColor = Color.FromArgb(ColorAlpha, ColorRed, ColorGreen, ColorBlue)
                            End If
                            If My.Settings.Item("ExiTextNo" & ExiNo) <> "" Then
                                ButtonArray(CInt(Val(My.Settings.Item("ExiBangou" & ExiNo)))).Text = CStr(My.Settings.Item("ExiTextNo" & ExiNo))
                            End If
                        End If
                    End If
                Next 'ExiCount
                '終端処理

                'Button設定での一時値での使用
                If My.Settings.Item("ButtonText" & Bank & Bangou) = "$DefaultPrinterName$" Then
                    ' A button whose text setting is "$DefaultPrinterName$" shows the current
                    ' default printer, read from the PrinterSettings of a new PrintDocument.
                    Dim PrintDocument1 As New System.Drawing.Printing.PrintDocument()
                    Dim DefaultPrinter As String = PrintDocument1.PrinterSettings.PrinterName
                    ' The background image is cleared so that the printer label is visible.
                    ButtonArray(index).BackgroundImage = Nothing
                    ' Exact printer names map to short labels, then substring matches are tried in
                    ' order; a name that matches nothing is shown unchanged.
                    Select Case DefaultPrinter
                        Case "EPSON LP-S3250(営業1)"
                            DefaultPrinter = "営業１　　　A4.A5"
                        Case "EPSON LP-S3250(営業2)"
                            DefaultPrinter = "営業２　　　専用紙"
                        Case "DocuCentre-V C3375"
                            DefaultPrinter = "複合機"
                        Case Else
                            If InStr(DefaultPrinter, "東京") <> 0 Then
                                DefaultPrinter = "東京　　　　営業所"
                            ElseIf InStr(DefaultPrinter, "名古屋") <> 0 Then
                                DefaultPrinter = "名古屋　　　営業所"
                            ElseIf InStr(DefaultPrinter, "九州") <> 0 Then
                                DefaultPrinter = "九州　　　　営業所"
                            ElseIf InStr(DefaultPrinter, "北関東") <> 0 Then
                                DefaultPrinter = "北関東　　　出張所"
                            ElseIf InStr(DefaultPrinter, "業務") <> 0 Then
                                DefaultPrinter = "業務"
                            End If
                    End Select
                    ButtonArray(index).Text = DefaultPrinter
                    ButtonArray(index).BackColor = Color.GreenYellow
                End If

            Next index ' ButtonArray    ApplicationCheck
        End If ' FormShow = True

        '
        'DateTimeArraySetting check
        '
        For DateTimeArrayCount = 1 To DateTimeArrayMax
            ' Each DateTimeArrayButton entry holds the bank in its first character and the button
            ' in its last two: "207" gives bank "2" and button 7.
            Try
                DateTimeBank = Microsoft.VisualBasic.Left(DateTimeArrayButton(DateTimeArrayCount), 1)
                DateTimeBangou = Val(Microsoft.VisualBasic.Right(DateTimeArrayButton(DateTimeArrayCount), 2))
            Catch ex As Exception
                DialogMessage = "アラーム処理でエラーが発生しました。" & vbNewLine & vbNewLine &
                "    アプリの再起動をします。"
                TimerInterval.Enabled = False
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                TimerInterval.Enabled = True
                ' The tray icon is hidden before Application.Restart so the icon of the closing
                ' instance does not stay behind.
                NotifyIcon1.Visible = False
                Application.Restart()
            End Try
            ' This is a string comparison; it orders times correctly because both sides use the
            ' fixed-width "yyyy/MM/dd HH:mm:ss" form, so for example "09:05:00" sorts before
            ' "10:00:00".
            If DateTimeArraySetting(DateTimeArrayCount) <= Format(Now, "yyyy/MM/dd HH:mm:ss") Then
                Dim DateTimeButtonFile As Object
                ' The due entry's ButtonFile setting decides the action: alarm, run, already-run,
                ' or unrecognised.
                DateTimeButtonFile = My.Settings.Item("ButtonFile" & DateTimeBank & Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2))
                ' A due alarm on the shown bank turns its button magenta; on another bank, only
                ' the first such bank is remembered so its tab can be selected afterwards.
                If DateTimeButtonFile = "DateTimeAlarm" Then
                    AlarmFlag = True
                    If Bank = DateTimeBank Then
                        LogOut(ThisModuleName, ThisModuleName & "  Line 1633 , " & FuncCurrentLineNumberGet(1632) & "  Bank = " & Bank & "  sBank = " & DateTimeBank & vbNewLine)

                        ButtonArray(DateTimeBangou).BackColor = Color.Magenta
                        DateTimeAlarmFlag = True
                    Else
                        LogOut(ThisModuleName, ThisModuleName & "  Line 1641 , " & FuncCurrentLineNumberGet(1640) & "  Bank = " & Bank & "  sBank = " & DateTimeBank & vbNewLine)
                        If AlarmBank = -1 Then
                            AlarmBank = Val(DateTimeBank)
                        End If
                    End If
                    AlarmButtonNumber = DateTimeBank & Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2)
                    ' The scan stops at the first due alarm.
                    Exit For
                ElseIf DateTimeButtonFile >= "DateTimeRunOn0" AndAlso DateTimeButtonFile <= "DateTimeRunOn9" Then
                    RunBangou = Microsoft.VisualBasic.Right(CStr(My.Settings.Item("ButtonFile" & DateTimeBank & Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2))), 1)
                    RunPathName = FuncEnvironmentVariableChange(ThisModuleName, CStr(My.Settings.Item("RunPath" & RunBangou)), "")
                    RunFileName = CStr(My.Settings.Item("RunFile" & RunBangou))
                    RunParameter = CStr(My.Settings.Item("RunParameter" & RunBangou))

                    ' The run slot's path, file and parameter are read from settings, and the path
                    ' is environment-expanded before launch.
                    ApplicationRun(ThisModuleName, RunPathName & "\" & RunFileName, RunParameter)

                    'Button設定での一時値での使用
                    Dim RunButtonChange As String
                    RunButtonChange = DateTimeBank & Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2)
                    ' A "+1d" in the button's parameter reschedules the entry: the first ten
                    ' characters, the date, are overwritten with tomorrow's date.
                    If InStr(CStr(My.Settings.Item("ButtonParameter" & RunButtonChange)), "+1d") <> 0 Then
                        LogDebugOutFlag = True
                        Dim NextDay As String = Format(Date.Today.AddDays(1), "yyyy/MM/dd")
                        Dim LP As String = CStr(My.Settings.Item("ButtonParameter" & RunButtonChange))
                        ' The Mid statement replaces characters in place and never changes the
                        ' string's length.
                        Mid(LP, 1, 10) = NextDay
                        If InStr(CStr(My.Settings.Item("ButtonParameter" & RunButtonChange)), "w=") <> 0 Or
                      InStr(CStr(My.Settings.Item("ButtonParameter" & RunButtonChange)), "h=") <> 0 Then
                            ' On Sun to Thu, the five characters after "w=" replace the time at
                            ' positions 12 to 16; on other days, the characters after "h=" do. For
                            ' example, "w=09:30" puts "09:30" there.
                            Select Case DayOfWeek
                                Case "Sun", "Mon", "Tue", "Wed", "Thu"
                                    If InStr(CStr(My.Settings.Item("ButtonParameter" & RunButtonChange)), "w=") <> 0 Then
                                        Mid(LP, 12, 5) = Mid(LP, InStr(LP, "w=") + 2, 5)
                                    End If
                                Case Else
                                    If InStr(CStr(My.Settings.Item("ButtonParameter" & RunButtonChange)), "h=") <> 0 Then
                                        Mid(LP, 12, 5) = Mid(LP, InStr(LP, "h=") + 2, 5)
                                    End If
                            End Select
                        End If
                        My.Settings.Item("ButtonParameter" & RunButtonChange) = LP

                        ' The changed parameter is saved, and FormMainLoad and ArraySet are called
                        ' so the form and arrays are reloaded from settings; the loop exits right
                        ' after, because the arrays it is walking may have been rebuilt.
                        My.Settings.Save()
                        LogDebugOutFlag = False
                        FormMainLoad(ThisModuleName)
                        ArraySet(ThisModuleName)
                        Exit For
                    Else
                        ' Without "+1d", the entry is switched to its DateTimeRunOff slot, so
                        ' later passes take the silent Off path instead of running it again.
                        My.Settings.Item("ButtonFile" & DateTimeBank & Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2)) = "DateTimeRunOff" & RunBangou
                    End If
                ElseIf Not (DateTimeButtonFile >= "DateTimeRunOff0" AndAlso DateTimeButtonFile <= "DateTimeRunOff9") Then
                    DateTimeBangou2 = Microsoft.VisualBasic.Right(Str(100 + DateTimeBangou), 2)
                    DialogMessage = "ButtonFile" & DateTimeBank & DateTimeBangou2 & " の定義内容" & vbNewLine & vbNewLine &
                        "    '" & My.Settings.Item("ButtonFile" & DateTimeBank & DateTimeBangou2) & "'" & vbNewLine &
                        vbNewLine &
                        "が判別不能です。"
                    TimerInterval.Enabled = False
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                    TimerInterval.Enabled = True
                    Close()
                End If
            Else
                ' Not-yet-due entries on the shown bank are orchid when due later today and pink
                ' when due on a later date.
                If Bank = DateTimeBank Then
                    If Microsoft.VisualBasic.Left(DateTimeArraySetting(DateTimeArrayCount), 10) = Format(Now, "yyyy/MM/dd") Then
                        ButtonArray(DateTimeBangou).BackColor = Color.Orchid
                    Else
                        ButtonArray(DateTimeBangou).BackColor = Color.Pink
                    End If
                End If
            End If
        Next  'DateTimeArraySetting    ApplicationCheck

        ' On an alarm, the form turns red and is shown, and setting TopMost to True then False
        ' raises it without keeping it on top; it then switches to the alarm's bank tab if it is
        ' on another bank.
        If AlarmFlag = True Then
            Me.BackColor = Color.Red
            LabelCount.BackColor = Color.Red
            PictureBoxSizeChange.Visible = False
            Me.Show()
            Me.TopMost = True
            Me.TopMost = False
            If AlarmBank >= 0 Then
                Me.TopMost = True
                Me.TopMost = False
                TabControlSelect(ThisModuleName, AlarmBank)
            End If
            ' The alarm state is reset so the next pass starts clean; -1 marks that no alarm bank
            ' has been recorded.
            AlarmFlag = False
            AlarmBank = -1
        Else
            ' With no alarm, the form and label go back to the system control colour and the
            ' resize picture box is shown again.
            Me.BackColor = Color.FromKnownColor(KnownColor.Control)
            LabelCount.BackColor = Color.FromKnownColor(KnownColor.Control)
            PictureBoxSizeChange.Visible = True
        End If
        LabelCount.Text = ""
        RunningTime(ThisModuleName) 'ApplicationCheck
        Me.Refresh()

        ' The timer resumes only when the interval box is not "Off", so an interval turned off
        ' stays off after this pass.
        If TextBoxInterval.Text <> "Off" Then
            TimerInterval.Enabled = True
        End If

    End Sub


End Class
