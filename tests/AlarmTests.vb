''' <summary>
''' Stores alarm buttons in the settings, starts the main form, and checks how alarms are coloured
''' by due time, how the alarm count is capped, and how clicking a past-due repeating alarm rewrites
''' its parameter. SetAlarm writes the three keys that make a bank-1 button an internal
''' DateTimeAlarm. Each test writes these keys before StartFormMain, because the form reads them
''' when it starts.
''' </summary>
Public Class AlarmTests
    Inherits TestEnvironment

    ''' <summary>
    ''' Bangou is the two-digit button number after bank "1", so "00" writes ButtonPath100,
    ''' ButtonFile100 and ButtonParameter100.
    ''' </summary>
    Private Shared Sub SetAlarm(ByVal Bangou As String, ByVal Parameter As String)
        AsToyBox.My.Settings("ButtonPath1" & Bangou) = "InternalCommand"
        AsToyBox.My.Settings("ButtonFile1" & Bangou) = "DateTimeAlarm"
        AsToyBox.My.Settings("ButtonParameter1" & Bangou) = Parameter
    End Sub

    <Fact>
    Public Sub AlarmsAreColouredByWhenTheyFallDue()
        ' The three alarms fall due later today, early tomorrow and one minute ago, and the test
        ' expects Orchid, Pink and Magenta for them; the past one also turns the whole form Red.
        SetAlarm("00", Format(Today, "yyyy/MM/dd") & " 23:59:59")
        SetAlarm("01", Format(Today.AddDays(1), "yyyy/MM/dd") & " 00:00:01")
        SetAlarm("02", Format(Now.AddMinutes(-1), "yyyy/MM/dd HH:mm:ss"))
        ' 23 more in bank 2 make 26, one past the limit of 25.
        For Bangou = 0 To 22
            AsToyBox.My.Settings("ButtonPath2" & Format(Bangou, "00")) = "InternalCommand"
            AsToyBox.My.Settings("ButtonFile2" & Format(Bangou, "00")) = "DateTimeAlarm"
            AsToyBox.My.Settings("ButtonParameter2" & Format(Bangou, "00")) = Format(Today.AddDays(3), "yyyy/MM/dd") & " 10:00:00"
        Next
        Using Answer As New DialogAnswer()
            Dim Form = StartFormMain()
            ' Three bank-1 alarms plus bank-2 numbers 0 to 22 make 26, so the 26th found is bank 2
            ' number 22; the warning therefore names Button222, and the program carries on.
            Assert.Contains("アラームの設定数が 25件を超えました。" & vbCrLf & vbCrLf & "    Button222 のアラームは無視して継続します。", Answer.Messages)

            Assert.Equal(Color.Orchid, Form.Button00.BackColor)
            Assert.Equal(Color.Pink, Form.Button01.BackColor)
            Assert.Equal(Color.Magenta, Form.Button02.BackColor)
            Assert.Equal(Color.Red, Form.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub TheEditorMovesADueDailyAlarmToTheNextDayAtItsWeekdayOrHolidayTime()
        Dim Past = Format(Now.AddMinutes(-1), "yyyy/MM/dd HH:mm:ss")
        SetAlarm("03", Past & " +1d w=07:30 h=09:00")
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            Form.Button03.PerformClick()
        End Using
        ' The en-US culture makes "ddd" give English day names on any machine; Sunday to Thursday
        ' means tomorrow is a weekday, so the w= time of 07:30 is expected, else the h= time of
        ' 09:00.
        Dim NextTime = If("Sun Mon Tue Wed Thu".Contains(Now.ToString("ddd", Globalization.CultureInfo.CreateSpecificCulture("en-US"))), "07:30", "09:00")
        ' In "yyyy/MM/dd HH:mm:ss" the 17th character is the colon before the seconds, so
        ' Mid(Past, 17) is ":ss"; the new value is tomorrow's date, then NextTime, then the old
        ' seconds, then the unchanged rule.
        Assert.Equal(Format(Today.AddDays(1), "yyyy/MM/dd") & " " & NextTime & Mid(Past, 17) & " +1d w=07:30 h=09:00",
                     AsToyBox.My.Settings.ButtonParameter103)
    End Sub
End Class
