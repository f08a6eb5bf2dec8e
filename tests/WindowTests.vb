''' <summary>
''' Hiding to the tray and restoring, top-most, interval choice, width snapping, saving the position
''' and closing are exercised on one form.
''' </summary>
Public Class WindowTests
    Inherits TestEnvironment

    <Fact>
    Public Sub HideTrayTopMostIntervalWidthMoveAndCloseWork()
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            Form.ButtonHidden.PerformClick()
            Assert.False(Form.Visible)
            ' The tray icon's click handler is invoked directly with its sender and empty
            ' arguments.
            Raise(Form, "NotifyIcon_Click", Form.NotifyIcon1, EventArgs.Empty)
            Assert.True(Form.Visible)

            Form.CheckBoxTopMost.Checked = True
            Assert.True(Form.TopMost)
            Form.ComboBoxInterval.SelectedItem = "5"
            Assert.Equal("5", Form.TextBoxInterval.Text)

            Form.Width = 380
            ' A width of 380 becomes 392, and the drive box moves to x 400.
            Assert.Equal(392, Form.Width)
            Assert.Equal(400, Form.TextBoxDrive1.Left)
            Form.Width = 350
            ' A width of 350 becomes 334, which brings the drive box back to x 110.
            Assert.Equal(334, Form.Width)
            Assert.Equal(110, Form.TextBoxDrive1.Left)
            ' A move ends with the place saved.
            Form.Left = 123
            ' Setting Left in code does not end a resize, so OnResizeEnd is raised by hand to
            ' trigger the save.
            Raise(Form, "OnResizeEnd", EventArgs.Empty)
            AsToyBox.My.Settings.Reload()
            Assert.Equal(123, AsToyBox.My.Settings.FormMain_Left)

            ' Closing hides the tray icon as well as disposing the form.
            Form.ButtonClose.PerformClick()
            Assert.False(Form.NotifyIcon1.Visible)
            Assert.True(Form.IsDisposed)
        End Using
    End Sub
End Class
