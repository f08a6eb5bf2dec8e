''' <summary>
''' Checks the drive and shared-folder boxes. An absent drive Q shows its configured off colours in
''' bold once the form is wide enough to show it. An empty shared-folder name falls back to a
''' numbered placeholder and is disabled, while a named one stays enabled.
''' </summary>
Public Class DriveTests
    Inherits TestEnvironment

    <Fact>
    Public Sub DrivesThatAreMissingAndSharedFoldersShowTheirOffState()
        With AsToyBox.My.Settings
            .Drive1Letter = "Q"
            .DriveOffForeColorQ = "White" : .DriveOffBackColorQ = "Black"
            .SharedFolder1Name = "" : .SharedFolder2Name = "server\share"
        End With
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' The narrow form: no Q: here, so the box keeps its text on the Control colour.
            Assert.Equal(334, Form.Width)
            Assert.Equal(SystemColors.Control.ToArgb(), Form.TextBoxDrive1.BackColor.ToArgb())

            ' 392 is the wide layout. WaitUntil is used because the drive colours are applied on a
            ' later tick, not at once.
            Form.Width = 392
            WaitUntil(Function() Form.TextBoxDriveQ.BackColor.ToArgb() = Color.Black.ToArgb())
            Assert.Equal(Color.White.ToArgb(), Form.TextBoxDriveQ.ForeColor.ToArgb())
            Assert.True(Form.TextBoxDriveQ.Font.Bold)
            ' SharedFolder1Name was left empty, so the box shows "Shared\1" and is disabled.
            Assert.Equal("Shared\1", Form.TextBoxSharedFolderName1.Text)
            Assert.False(Form.TextBoxSharedFolderName1.Enabled)
            Assert.Equal("server\share", Form.TextBoxSharedFolderName2.Text)
            Assert.True(Form.TextBoxSharedFolderName2.Enabled)
        End Using
    End Sub
End Class
