''' <summary>
''' The start tab and each later tab choice set which bank the buttons show and the background
''' colour.
''' </summary>
Public Class TabTests
    Inherits TestEnvironment

    <Fact>
    Public Sub TheStartTabAndEachChosenTabShowItsBankAndBackground()
        With AsToyBox.My.Settings
            .TabPageText1 = "One" : .TabPageText2 = "Two"
            .TabPageStartIndex = "2"
            .ButtonPath200 = Folder : .ButtonFile200 = "two.sh"
            .ButtonBackgroundColor2 = "Blue"
        End With
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' TabPageStartIndex "2" selects index 1; the setting counts from one.
            Assert.Equal(1, Form.TabControl.SelectedIndex)
            Assert.Equal("two.sh", Form.Button00.Text)
            Assert.Equal(Color.Blue.ToArgb(), Form.PictureBoxButtonBackground.BackColor.ToArgb())

            ' Bank 1 has only default settings, so its unset Button00 shows "100" and the default
            ' background.
            Form.TabControl.SelectedIndex = 0
            Assert.Equal("100", Form.Button00.Text)
            Assert.Equal(Color.Red.ToArgb(), Form.PictureBoxButtonBackground.BackColor.ToArgb())
        End Using
    End Sub
End Class
