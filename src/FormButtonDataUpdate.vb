' Edits the stored settings of one button: path, file, text, image, parameter, and on and off
' colours. Each setting sits in My.Settings under a key built from the bank and number text boxes.
' Load fills the fields from those keys, and ButtonReStart writes them back, saves and restarts
' the application. The radio buttons and step buttons help build the label text and a 19-character
' "yyyy/MM/dd HH:mm:ss" parameter, and every edit calls ButtonReturnActive to highlight
' ButtonReStart. When the shared DateTimeAlarmFlag is set on entry, Load instead moves a "+1d"
' alarm parameter to the next day and saves it at once.
Imports System.Reflection
Imports System.Globalization

Public Class FormButtonDataUpdate

    Private ThisFormName As String = Me.Name
    ''' <summary>
    ''' The day name is fixed when the form instance is created, not when Load runs. It uses the
    ''' en-US culture so that Load's Select Case can compare it against "Sun" to "Thu" whatever the
    ''' system locale is.
    ''' </summary>
    Private DayOfWeek As String = Now.ToString("ddd", CultureInfo.CreateSpecificCulture("en-US"))
    ''' <summary>
    ''' Becomes True only at the end of Load.
    ''' </summary>
    Private ButtonDataUpdateReady As Boolean = False
    ''' <summary>
    ''' Scratch date parts shared by Button1M and Button1d. Each click parses them again from the
    ''' parameter text, so nothing carries over from one click to the next.
    ''' </summary>
    Private DateYyyy As Integer = 0
    Private DateMm As Integer = 0
    Private DateDd As Integer = 0
    ''' <summary>
    ''' Holds the "HH:mm:ss" tail of the parameter, which the month and day steps copy back
    ''' unchanged.
    ''' </summary>
    Private TimeHhMmSs As String = ""
    Private TimeHh As Integer = 0
    Private TimeMm As Integer = 0
    Private TimeSs As Integer = 0

    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' The qualified method name is handed to FormMain.FormMainLoad below as the caller's
        ' identity.
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Alaｒｍの終了が必要！！
        AlarmFlag = False

        ' Nothing is written to My.Settings on this path, so edits made in the dialog are dropped.
        Me.Hide()
        Me.Close()
        FormMain.Show()
        System.Windows.Forms.Cursor.Current = Cursors.Default

        '別のFormからコードを呼ぶ
        FormMain.FormMainLoad(CallModule)
    End Sub

    Private Sub ButtonReStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReStart.Click
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Refresh repaints the dialog so the wait cursor shows before the settings work and
        ' restart begin.
        Me.Refresh()

        ' Alaｒｍの終了が必要！！
        AlarmFlag = False


        ' The key suffix is the bank text followed by the number text. It must match the key Load
        ' read from, or a different button's settings are overwritten.
        My.Settings("ButtonPath" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxPath.Text
        My.Settings("ButtonFile" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxFile.Text
        My.Settings("ButtonText" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxText.Text
        My.Settings("ButtonImage" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxImage.Text
        My.Settings("ButtonParameter" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxParameter.Text
        My.Settings("ButtonColorOn" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxColorOn.Text
        My.Settings("ButtonColorOff" & TextBoxBank.Text & TextBoxBangou.Text) = TextBoxColorOff.Text


        ' The flag is stored with the button data, so the next start can read it from the same
        ' settings file.
        My.Settings("ReStart") = True
        ' Save must come before Restart, because restarting ends this process and unsaved settings
        ' would be lost.
        My.Settings.Save()
        Application.Restart()

    End Sub

    ''' <summary>
    ''' The caller has to fill TextBoxBank and TextBoxBangou before the form loads, because every
    ''' settings key read below is built from their text at this moment.
    ''' </summary>
    Private Sub FormButtonDataUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name


        ' The dialog takes its title from the shared DialogTitle. It opens at the position saved
        ' for FormMain, so it appears over the main window.
        Me.Text = DialogTitle
        Me.Left = My.Settings.Item("FormMain_Left")
        Me.Top = My.Settings.Item("FormMain_Top")

        TextBoxPath.Text = My.Settings.Item("ButtonPath" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxFile.Text = My.Settings.Item("ButtonFile" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxText.Text = My.Settings.Item("ButtonText" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxImage.Text = My.Settings.Item("ButtonImage" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxParameter.Text = My.Settings.Item("ButtonParameter" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxColorOn.Text = My.Settings.Item("ButtonColorOn" & TextBoxBank.Text & TextBoxBangou.Text)
        TextBoxColorOff.Text = My.Settings.Item("ButtonColorOff" & TextBoxBank.Text & TextBoxBangou.Text)

        If DateTimeAlarmFlag = True Then
            ' Only when the caller set DateTimeAlarmFlag. The parameter read and rewritten here is
            ' the one under AlarmButtonNumber, which need not be the bank and number shown in this
            ' dialog.
            If InStr(My.Settings.Item("ButtonParameter" & AlarmButtonNumber), "+1d") <> 0 Then
                ' w=10:20、h=23 放置時の翌日指定
                LogDebugOutFlag = True
                ' The first 10 characters of the stored parameter are overwritten with tomorrow's
                ' date. The rest, including any "+1d", "w=" and "h=" parts, stays as it was.
                Dim DateTmp As DateTime = DateTime.Today
                Dim AlarmParameter As String = Format$(DateTmp.AddDays(1), "yyyy/MM/dd")
                Dim AlarmParameterTmp As String = My.Settings.Item("ButtonParameter" & AlarmButtonNumber)
                Mid(AlarmParameterTmp, 1, 10) = AlarmParameter

                ' When a "w=" or "h=" part exists, the time at positions 12 to 16 is replaced as
                ' well. The weekday choice uses the day the form was created, not tomorrow's day.
                If InStr(My.Settings.Item("ButtonParameter" & AlarmButtonNumber), "w=") <> 0 Or _
                    InStr(My.Settings.Item("ButtonParameter" & AlarmButtonNumber), "h=") <> 0 Then
                    Select Case DayOfWeek
                        ' On Sunday to Thursday the 5 characters after "w=" are taken. For
                        ' example, "w=10:20" turns an hour and minute of "07:00" into "10:20",
                        ' while the seconds at positions 17 to 19 stay unchanged.
                        Case "Sun", "Mon", "Tue", "Wed", "Thu"
                            If InStr(My.Settings.Item("ButtonParameter" & AlarmButtonNumber), "w=") <> 0 Then
                                Mid(AlarmParameterTmp, 12, 5) = Mid(AlarmParameterTmp, InStr(AlarmParameterTmp, "w=") + 2, 5)
                            End If
                        ' On Friday and Saturday the "h=" value is used instead. If only "w="
                        ' exists on those days, the time keeps its old value and only the date
                        ' moves.
                        Case Else
                            If InStr(My.Settings.Item("ButtonParameter" & AlarmButtonNumber), "h=") <> 0 Then
                                Mid(AlarmParameterTmp, 12, 5) = Mid(AlarmParameterTmp, InStr(AlarmParameterTmp, "h=") + 2, 5)
                            End If
                    End Select
                End If

                ' The rewritten parameter is saved at once, before the user presses anything. It
                ' is also shown in TextBoxParameter, which holds the bank and number key's value
                ' and may belong to a different button.
                My.Settings.Item("ButtonParameter" & AlarmButtonNumber) = AlarmParameterTmp
                My.Settings.Save()
                TextBoxParameter.Text = AlarmParameterTmp
                LogDebugOutFlag = False
                ' Same highlight as ButtonReturnActive, done inline so the restart button takes
                ' the focus straight away.
                ButtonReStart.Enabled = True
                ButtonReStart.BackColor = Color.Yellow
                ButtonReStart.Select()
            End If
        Else
            ' Seconds are forced to 00. Checking CheckBoxParameter later copies this label, the
            ' current minute when the form loaded, into TextBoxParameter.
            CheckBoxParameter.Text = Format$(Now, "yyyy/MM/dd HH:mm:00")
            ' The text-building radio buttons stay enabled only for a button whose path and file
            ' are exactly these two strings. Every other button gets them disabled in the Else
            ' branch.
            If (TextBoxPath.Text = "InternalCommand") And (TextBoxFile.Text = "DateTimeAlarm") Then
                Dim J As Integer = 0
                RadioButtonName.Text = ""
                ' Collects the label text up to its first digit. For example, "Alarm 9/05 7:00"
                ' gives "Alarm ". A label with no digit is copied whole.
                For J = 1 To Len(TextBoxText.Text)
                    If Mid(TextBoxText.Text, J, 1) >= "0" And Mid(TextBoxText.Text, J, 1) <= "9" Then
                        Exit For
                    End If
                    RadioButtonName.Text = RadioButtonName.Text & Mid(TextBoxText.Text, J, 1)
                Next
                ' Today's month/day and hour:minute come without leading zeros, for example "3/05"
                ' and "7:00".
                RadioButtonMdd1.Text = Format$(Now, "M/dd")
                RadioButtonHmm1.Text = Format$(Now, "H:mm")
                ' Only a full "yyyy/MM/dd HH:mm:ss" parameter is split. Any other length leaves
                ' the Mdd2 and Hmm2 labels empty.
                If Len(TextBoxParameter.Text) = 19 Then
                    ' A leading zero in the month is dropped. "03/05" at positions 6 to 10 becomes
                    ' "3/05" taken from positions 7 to 10, while "12/05" is kept as 5 characters.
                    If Mid(TextBoxParameter.Text, 6, 1) = "0" Then
                        RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 7, 4)
                    Else
                        RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 6, 5)
                    End If
                    ' The same rule applies to the hour at positions 12 to 16: "07:00" becomes
                    ' "7:00".
                    If Mid(TextBoxParameter.Text, 12, 1) = "0" Then
                        RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 13, 4)
                    Else
                        RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 12, 5)
                    End If
                Else
                    RadioButtonMdd2.Text = ""
                    RadioButtonHmm2.Text = ""
                End If

            Else
                RadioButtonClear.Enabled = False
                RadioButtonSpace.Enabled = False
                RadioButtonName.Enabled = False
                RadioButtonMdd1.Enabled = False
                RadioButtonHmm1.Enabled = False
                RadioButtonMdd2.Enabled = False
                RadioButtonHmm2.Enabled = False

            End If
        End If

        ' The flag is cleared so the next time this dialog opens, it takes the normal editing path
        ' unless the caller sets the flag again.
        DateTimeAlarmFlag = False
        ButtonDataUpdateReady = True

        ' Cancel gets the focus by default. The alarm branch's ButtonReStart.Select above is
        ' overridden here.
        ButtonCancel.Select()
        Me.TopMost = True
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        ' The restart button is not highlighted here. The cleared values only reach My.Settings if
        ' ButtonReStart is pressed afterwards.
        TextBoxPath.Text = ""
        TextBoxFile.Text = ""
        TextBoxText.Text = ""
        TextBoxImage.Text = ""
        TextBoxParameter.Text = ""
        TextBoxColorOn.Text = ""
        TextBoxColorOff.Text = ""
        ' Unchecking a box that was checked fires its CheckedChanged handler, which blanks the
        ' same text box again. That does no harm.
        CheckBoxInternalCommand.Checked = False
        CheckBoxDateTimeAlarm.Checked = False
        CheckBoxParameter.Checked = False

    End Sub

    Private Sub CheckBoxInternalCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxInternalCommand.CheckedChanged
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        If CheckBoxInternalCommand.Checked = True Then
            ' Checking copies the box's own label into the path. Load's InternalCommand test
            ' compares against that text on the next load.
            TextBoxPath.Text = CheckBoxInternalCommand.Text
        Else
            TextBoxPath.Text = ""
        End If

    End Sub

    Private Sub CheckBoxDateTimeAlarm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDateTimeAlarm.CheckedChanged
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        If CheckBoxDateTimeAlarm.Checked = True Then
            ' The file field receives this box's label the same way, to match Load's
            ' "DateTimeAlarm" test.
            TextBoxFile.Text = CheckBoxDateTimeAlarm.Text
        Else
            TextBoxFile.Text = ""
        End If

    End Sub

    Private Sub CheckBoxParameter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxParameter.CheckedChanged
        Dim CallModule As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        If CheckBoxParameter.Checked = True Then
            ' Copies the label, which Load set to the current time and the step buttons may have
            ' moved, into the parameter. Then the Mdd2, Hmm2 and Auto labels are rebuilt from it.
            TextBoxParameter.Text = CheckBoxParameter.Text
            ' w=10:20、h=23 放置時の翌日指定の一部
            If Len(TextBoxParameter.Text) = 19 Then
                If Mid(TextBoxParameter.Text, 6, 1) = "0" Then
                    RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 7, 4)
                Else
                    RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 6, 5)
                End If
                If Mid(TextBoxParameter.Text, 12, 1) = "0" Then
                    RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 13, 4)
                Else
                    RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 12, 5)
                End If
                ' The Auto label keeps everything in TextBoxText up to and including its first
                ' space, then appends the new date and time. For example, "Alarm 3/04 6:00" with
                ' parameter month 03, day 05 and hour 07:00 becomes "Alarm 3/05 7:00". It is left
                ' unchanged when the text has no space.
                If InStr(TextBoxText.Text, " ") <> 0 Then
                    RadioButtonAuto.Text = Microsoft.VisualBasic.Left(TextBoxText.Text, InStr(TextBoxText.Text, " ")) & RadioButtonMdd2.Text & " " & RadioButtonHmm2.Text
                End If
            End If
        Else
            TextBoxParameter.Text = ""
        End If
    End Sub

    Private Sub RadioButtonAuto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAuto.CheckedChanged
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        ' CheckedChanged also fires when the radio button is unchecked, so the Auto label is
        ' copied into the text in both directions.
        TextBoxText.Text = RadioButtonAuto.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonClear.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        ' The other radio buttons append to TextBoxText, so the label is built piece by piece
        ' after clearing it here.
        TextBoxText.Text = ""
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSpace.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & " "
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonName.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & RadioButtonName.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonMdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMdd1.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & RadioButtonMdd1.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonMdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMdd2.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & RadioButtonMdd2.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonHmm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHmm1.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & RadioButtonHmm1.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub RadioButtonHmm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHmm2.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        TextBoxText.Text = TextBoxText.Text & RadioButtonHmm2.Text
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    ''' <summary>
    ''' Typing a parameter by hand refreshes the Mdd2, Hmm2 and Auto labels with the same rules as
    ''' CheckBoxParameter_CheckedChanged.
    ''' </summary>
    Private Sub TextBoxParameter_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxParameter.LostFocus
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        ' w=10:20、h=23 放置時の翌日指定の一部
        If Len(TextBoxParameter.Text) = 19 Then
            If Mid(TextBoxParameter.Text, 6, 1) = "0" Then
                RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 7, 4)
            Else
                RadioButtonMdd2.Text = Mid(TextBoxParameter.Text, 6, 5)
            End If
            If Mid(TextBoxParameter.Text, 12, 1) = "0" Then
                RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 13, 4)
            Else
                RadioButtonHmm2.Text = Mid(TextBoxParameter.Text, 12, 5)
            End If
            If InStr(TextBoxText.Text, " ") <> 0 Then
                RadioButtonAuto.Text = Microsoft.VisualBasic.Left(TextBoxText.Text, InStr(TextBoxText.Text, " ")) & RadioButtonMdd2.Text & " " & RadioButtonHmm2.Text
            End If
        End If
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub Button1M_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1M.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        ' While CheckBoxParameter is checked, the step acts on its label instead of
        ' TextBoxParameter. This applies to every step button below.
        If CheckBoxParameter.Checked = True Then
            ' Val reads leading digits only. The text needs a year from 1 to 9999 in its first
            ' four characters, because Date.DaysInMonth below throws for a year outside that
            ' range.
            DateYyyy = Val(Microsoft.VisualBasic.Left(CheckBoxParameter.Text, 4))
            ' Only the month moves. A day past the new month's end becomes its last day, so 01/31
            ' becomes 02/29 or 02/28.
            DateMm = Val(Mid$(CheckBoxParameter.Text, 6, 2)) + 1
            DateDd = Val(Mid$(CheckBoxParameter.Text, 9, 2))
            TimeHhMmSs = Microsoft.VisualBasic.Right(CheckBoxParameter.Text, 8)
        Else
            DateYyyy = Val(Microsoft.VisualBasic.Left(TextBoxParameter.Text, 4))
            DateMm = Val(Mid$(TextBoxParameter.Text, 6, 2)) + 1
            DateDd = Val(Mid$(TextBoxParameter.Text, 9, 2))
            TimeHhMmSs = Microsoft.VisualBasic.Right(TextBoxParameter.Text, 8)
        End If


        ' December plus one rolls over to January of the next year before the day is clamped.
        If DateMm = 13 Then
            DateMm = 1
            DateYyyy = DateYyyy + 1
        End If
        DateDd = Math.Min(DateDd, Date.DaysInMonth(DateYyyy, DateMm))

        If CheckBoxParameter.Checked = True Then    'Check が入ったらTextBox
            ' Adding 100 and keeping the right two digits pads the number with a zero. Month 3
            ' gives "103", which becomes "03".
            CheckBoxParameter.Text = DateYyyy.ToString & "/" & Microsoft.VisualBasic.Right((DateMm + 100).ToString, 2) & "/" & Microsoft.VisualBasic.Right((DateDd + 100).ToString, 2) & " " & TimeHhMmSs
        Else
            TextBoxParameter.Text = DateYyyy.ToString & "/" & Microsoft.VisualBasic.Right((DateMm + 100).ToString, 2) & "/" & Microsoft.VisualBasic.Right((DateDd + 100).ToString, 2) & " " & TimeHhMmSs
        End If
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub Button1d_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1d.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        If CheckBoxParameter.Checked = True Then
            DateYyyy = Val(Microsoft.VisualBasic.Left(CheckBoxParameter.Text, 4))
            DateMm = Val(Mid$(CheckBoxParameter.Text, 6, 2))
            DateDd = Val(Mid$(CheckBoxParameter.Text, 9, 2)) + 1
            ' Year, month and day are taken from fixed positions, so the text is expected in
            ' "yyyy/MM/dd HH:mm:ss" form.
            TimeHhMmSs = Mid$(CheckBoxParameter.Text, 12, 8)
        Else
            DateYyyy = Val(Microsoft.VisualBasic.Left(TextBoxParameter.Text, 4))
            DateMm = Val(Mid$(TextBoxParameter.Text, 6, 2))
            DateDd = Val(Mid$(TextBoxParameter.Text, 9, 2)) + 1
            TimeHhMmSs = Mid$(TextBoxParameter.Text, 12, 8)
        End If

        ' The day was already increased by 1. It rolls to day 1 of the next month once it passes
        ' the month's length. For example, month 2 in a year divisible by 4 turns day 29 plus 1,
        ' which is 30, into day 1 of month 3.
        Select Case DateMm
            Case 2
                If DateYyyy Mod 4 = 0 Then
                    If DateDd = 30 Then
                        DateDd = 1
                        DateMm = DateMm + 1
                    End If
                Else
                    If DateDd = 29 Then
                        DateDd = 1
                        DateMm = DateMm + 1
                    End If
                End If
            Case 4, 6, 9, 11
                If DateDd = 31 Then
                    DateDd = 1
                    DateMm = DateMm + 1
                End If
            Case Else
                If DateDd = 32 Then
                    DateDd = 1
                    DateMm = DateMm + 1
                End If
        End Select

        ' Day 31 of month 12 becomes day 1 of month 13 above, and this step turns it into month 1
        ' of the next year.
        If DateMm = 13 Then
            DateMm = 1
            DateYyyy = DateYyyy + 1
        End If

        If CheckBoxParameter.Checked = True Then    'Check が入ったらTextBox
            CheckBoxParameter.Text = DateYyyy.ToString & "/" & Microsoft.VisualBasic.Right((DateMm + 100).ToString, 2) & "/" & Microsoft.VisualBasic.Right((DateDd + 100).ToString, 2) & " " & TimeHhMmSs
        Else
            TextBoxParameter.Text = DateYyyy.ToString & "/" & Microsoft.VisualBasic.Right((DateMm + 100).ToString, 2) & "/" & Microsoft.VisualBasic.Right((DateDd + 100).ToString, 2) & " " & TimeHhMmSs
        End If

        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub Button1H_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1H.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Dim TimeHh As Integer = 0
        If CheckBoxParameter.Checked = True Then
            ' The hour wraps from 23 back to 00 without changing the date.
            TimeHh = Val(Mid$(CheckBoxParameter.Text, 12, 2)) + 1
            If 23 < TimeHh Then
                TimeHh = 0
            End If
            ' The Mid$ statement replaces the two hour characters in place. Str(7) gives " 7",
            ' Trim gives "7", and Right("07", 2) gives the padded "07".
            Mid$(CheckBoxParameter.Text, 12, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeHh)), 2)
        Else
            TimeHh = Val(Mid$(TextBoxParameter.Text, 12, 2)) + 1
            If 23 < TimeHh Then
                TimeHh = 0
            End If
            Mid$(TextBoxParameter.Text, 12, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeHh)), 2)
        End If
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub Button10m_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10m.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Dim TimeMm As Integer = 0
        If CheckBoxParameter.Checked = True Then
            ' The minute wraps without carrying into the hour. For example, 55 plus 10 gives 65,
            ' which minus 60 becomes 05, and the hour stays the same.
            TimeMm = Val(Mid$(CheckBoxParameter.Text, 15, 2)) + 10
            If 59 < TimeMm Then
                TimeMm = TimeMm - 60
            End If
            Mid$(CheckBoxParameter.Text, 15, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeMm)), 2)
        Else
            TimeMm = Val(Mid$(TextBoxParameter.Text, 15, 2)) + 10
            If 59 < TimeMm Then
                TimeMm = TimeMm - 60
            End If
            Mid$(TextBoxParameter.Text, 15, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeMm)), 2)
        End If
        Call ButtonReturnActive(ThisMethodName)

    End Sub

    Private Sub Button1Min_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1Min.Click
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Dim TimeMm As Integer = 0
        If CheckBoxParameter.Checked = True Then
            ' The minute wraps from 59 to 00, and the hour is left unchanged.
            TimeMm = Val(Mid$(CheckBoxParameter.Text, 15, 2)) + 1
            If 59 < TimeMm Then
                TimeMm = 0
            End If
            Mid$(CheckBoxParameter.Text, 15, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeMm)), 2)
        Else
            TimeMm = Val(Mid$(TextBoxParameter.Text, 15, 2)) + 1
            If 59 < TimeMm Then
                TimeMm = 0
            End If
            Mid$(TextBoxParameter.Text, 15, 2) = Microsoft.VisualBasic.Right("0" & Trim(Str(TimeMm)), 2)
        End If
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    ''' <summary>
    ''' Leaving any of the seven data fields counts as an edit and highlights the restart button,
    ''' even when the value is unchanged.
    ''' </summary>
    Private Sub TextBoxPath_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPath.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub TextBoxFile_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFile.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub TextBoxText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxText.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub


    Private Sub TextBoxImage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxImage.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub TextBoxParameter_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxParameter.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub


    Private Sub TextBoxColorOn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxColorOn.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    Private Sub TextBoxColorOff_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxColorOff.Leave
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name
        Call ButtonReturnActive(ThisMethodName)
    End Sub

    ''' <summary>
    ''' This is the shared end step of every edit handler. The yellow, focused ButtonReStart shows
    ''' that changes are pending, and the changes are written only when it is pressed.
    ''' </summary>
    Private Sub ButtonReturnActive(ByVal CallModule As String)
        Dim ThisMethodName As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        ButtonReStart.Enabled = True
        ButtonReStart.BackColor = Color.Yellow
        ButtonReStart.Select()

    End Sub

End Class
