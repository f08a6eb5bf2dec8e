''' <summary>
''' Checks that the running-time tooltip shows the clock time at which the PC started, and that a
''' CursorName setting changes the form's cursor away from the default.
''' </summary>
Public Class PcStartAndCursorTests
    Inherits TestEnvironment

    <Fact>
    Public Sub TheRunningTimeTipShowsTheClockTimeThePcStarted()
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' TickCount turns negative after about 24.8 days of uptime; And Integer.MaxValue
            ' clears the sign bit, so the offset stays non-negative.
            Dim Started = Now.AddMilliseconds(-(Environment.TickCount And Integer.MaxValue))
            Dim Shown = TimeSpan.Parse(Form.ToolTip.GetToolTip(Form.TextBoxPasoconKidouJikan))
            Dim Apart = Math.Abs((Shown - Started.TimeOfDay).TotalSeconds)
            ' Times of day are compared around midnight, so 86399 seconds apart counts as 1; a
            ' drift of up to 2 seconds passes.
            Assert.True(Math.Min(Apart, 86400 - Apart) <= 2, Shown.ToString() & " / " & Started.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub ACursorNameSetsTheFormsCursor()
        AsToyBox.My.Settings.CursorName = "Pen"
        Using New DialogAnswer()
            Assert.NotEqual(Cursors.Default, StartFormMain().Cursor)
        End Using
    End Sub
End Class
