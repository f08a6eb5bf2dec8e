''' <summary>
''' With FormMainFittingSetFlag on, four form moves are taken as the left screen's minimum and
''' maximum and the right screen's minimum and maximum. They are saved with a message, and fitting
''' is then on. A later move inside the left range snaps the form to just off the left edge.
''' </summary>
Public Class FittingTests
    Inherits TestEnvironment

    <Fact>
    Public Sub FourMovesCalibrateTheFittingAndTheFormThenSnapsOffTheLeftEdge()
        ModuleInitialize.FormMainFittingSetFlag = True
        AsToyBox.My.Settings.FormShadow = False
        Using Answer As New DialogAnswer()
            Dim Form = StartFormMain()
            Assert.Equal(334, Form.Width)
            ' The order matters: the moves fill LeftMin, LeftMax, RightMin and RightMax in turn.
            For Each Place In {10, 200, 400, 700}
                Form.Left = Place
                ' OnResizeEnd is raised by hand, because setting Left does not end a drag.
                Raise(Form, "OnResizeEnd", EventArgs.Empty)
            Next
            Assert.Contains(Answer.Messages, Function(m) m.StartsWith("設定値を保存しました。"))
            AsToyBox.My.Settings.Reload()
            With AsToyBox.My.Settings
                Assert.Equal({10, 200, 400, 700}, { .FormMainFittingLeftMin, .FormMainFittingLeftMax, .FormMainFittingRightMin, .FormMainFittingRightMax})
                Assert.True(.FormMainFitting)
            End With

            ' A move inside the left screen's range puts the form off its left edge (no shadow).
            Form.Left = 100
            Raise(Form, "OnResizeEnd", EventArgs.Empty)
            ' -334 is minus the form's width, so the form lies just past the screen's left edge.
            Assert.Equal(-334, Form.Left)
        End Using
    End Sub
End Class
