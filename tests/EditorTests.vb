''' <summary>
''' Drives FormButtonDataUpdate, the editor for one button. It covers opening it from an alarm
''' button, saving through ReStart, clearing and cancelling, and stepping a date-time parameter with
''' the step buttons. The bank and number boxes are filled before Show, so the editor loads that
''' button's settings.
''' </summary>
Public Class EditorTests
    Inherits TestEnvironment

    ''' <summary>
    ''' This is the project's default instance, the same form the main form opens, so the tests and
    ''' the program see one editor.
    ''' </summary>
    Private Shared ReadOnly Property Editor As FormButtonDataUpdate
        Get
            Return AsToyBox.My.MyProject.Forms.FormButtonDataUpdate
        End Get
    End Property

    <Fact>
    Public Sub AnAlarmButtonOpensTheEditorWhoseReStartSavesTheButton()
        Dim Due = Format(Now.AddDays(2), "yyyy/MM/dd HH:mm:ss")
        With AsToyBox.My.Settings
            .ButtonPath105 = "InternalCommand"
            .ButtonFile105 = "DateTimeAlarm"
            .ButtonParameter105 = Due
        End With
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            Form.Button05.PerformClick()
            ' Clicking an alarm button hides the main form and opens the editor on that button
            ' instead of running it.
            Assert.True(Editor.Visible)
            Assert.False(Form.Visible)
            Assert.Equal({"1", "05", "InternalCommand", "DateTimeAlarm", Due},
                         {Editor.TextBoxBank.Text, Editor.TextBoxBangou.Text, Editor.TextBoxPath.Text, Editor.TextBoxFile.Text, Editor.TextBoxParameter.Text})

            Editor.TextBoxText.Text = "Wake"
            ' Raising OnLeave commits the typed text, as leaving the box would.
            Raise(Editor.TextBoxText, "OnLeave", EventArgs.Empty)
            ' ReStart saves the settings and then restarts; the restart throws
            ' NotSupportedException under the test runner, so the save has already happened.
            Assert.Throws(Of NotSupportedException)(Sub() Editor.ButtonReStart.PerformClick())
        End Using
        ' Reload reads the saved settings back, so the assertions see what was written rather than
        ' values held in memory.
        AsToyBox.My.Settings.Reload()
        Assert.Equal("Wake", AsToyBox.My.Settings.ButtonText105)
        Assert.True(AsToyBox.My.Settings.ReStart)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFieldsAndCancelReturnsWithoutSaving()
        AsToyBox.My.Settings.ButtonPath100 = Folder
        AsToyBox.My.Settings.ButtonFile100 = "a.sh"
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' Bank "1" and number "00" select button 100, and Show then loads its settings.
            Editor.TextBoxBank.Text = "1"
            Editor.TextBoxBangou.Text = "00"
            Form.Hide()
            Editor.Show()
            Assert.Equal("a.sh", Editor.TextBoxFile.Text)

            Editor.ButtonClear.PerformClick()
            Assert.Equal("", Editor.TextBoxPath.Text & Editor.TextBoxFile.Text)
            ' Clear only emptied the boxes, so Cancel returns to the main form and the stored
            ' ButtonFile100 is still "a.sh".
            Editor.ButtonCancel.PerformClick()
            Assert.True(Form.Visible)
            Assert.Equal("a.sh", AsToyBox.My.Settings.ButtonFile100)
        End Using
    End Sub

    <Fact>
    Public Sub DateButtonsStepTheParameterOverMonthAndYearEnds()
        Using New DialogAnswer()
            StartFormMain()
            Editor.TextBoxBank.Text = "1"
            Editor.TextBoxBangou.Text = "00"
            Editor.Show()
            ' StepOf puts a parameter into the box, clicks one step button and returns the new
            ' text.
            Dim StepOf = Function(Button As Button, Parameter As String)
                             Editor.TextBoxParameter.Text = Parameter
                             Button.PerformClick()
                             Return Editor.TextBoxParameter.Text
                         End Function

            ' One day carries over month and year ends, and 2024 has a 29 February while 2023 does
            ' not.
            Assert.Equal("2024/02/29 23:55:59", StepOf(Editor.Button1d, "2024/02/28 23:55:59"))
            Assert.Equal("2024/03/01 23:55:59", StepOf(Editor.Button1d, "2024/02/29 23:55:59"))
            Assert.Equal("2023/03/01 10:00:00", StepOf(Editor.Button1d, "2023/02/28 10:00:00"))
            Assert.Equal("2024/05/01 10:00:00", StepOf(Editor.Button1d, "2024/04/30 10:00:00"))
            Assert.Equal("2025/01/01 10:00:00", StepOf(Editor.Button1d, "2024/12/31 10:00:00"))
            ' One month on the 31st clamps to the last day of the month, so 2025/01/31 becomes
            ' 2025/02/28.
            Assert.Equal("2025/01/15 08:00:00", StepOf(Editor.Button1M, "2024/12/15 08:00:00"))
            Assert.Equal("2025/02/28 08:00:00", StepOf(Editor.Button1M, "2025/01/31 08:00:00"))
            ' Hour and minute steps wrap within their own field without carrying: 23:10 + 1H gives
            ' 00:10 on the same day, 08:55 + 10m gives 08:05, and 08:59 + 1 min gives 08:00.
            Assert.Equal("2024/12/15 00:10:00", StepOf(Editor.Button1H, "2024/12/15 23:10:00"))
            Assert.Equal("2024/12/15 08:05:00", StepOf(Editor.Button10m, "2024/12/15 08:55:00"))
            Assert.Equal("2024/12/15 08:00:00", StepOf(Editor.Button1Min, "2024/12/15 08:59:00"))

            ' With the date check box ticked, the buttons step its text instead.
            Editor.CheckBoxParameter.Checked = True
            Editor.CheckBoxParameter.Text = "2024/01/31 07:00:00"
            Editor.Button1d.PerformClick()
            ' 2024/01/31 plus one day gives 2024/02/01, so the day step carries into the next
            ' month here too.
            Assert.Equal("2024/02/01 07:00:00", Editor.CheckBoxParameter.Text)
        End Using
    End Sub
End Class
