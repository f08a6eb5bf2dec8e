''' <summary>
''' Checks how the main form draws each button from its settings: a background image, its own text
''' and colour, or just the file name on the default off colour. Also checks how colour strings are
''' parsed per tab, and that a bad one is replaced and reported. Files and settings are written
''' before StartFormMain, which reads them.
''' </summary>
Public Class ButtonFaceTests
    Inherits TestEnvironment

    <Fact>
    Public Sub ButtonsShowTheirImageTextOrFileNameInTheirColours()
        ' A blank 8x8 PNG is enough, because only the presence of a BackgroundImage is checked.
        Using Face As New Bitmap(8, 8)
            Face.Save(Path.Combine(Folder, "face.png"), Imaging.ImageFormat.Png)
        End Using
        With AsToyBox.My.Settings
            .ButtonPath100 = Folder
            .ButtonFile100 = "a.sh"
            .ButtonImage100 = "face.png"
            .ButtonPath101 = Folder
            .ButtonFile101 = "b.sh"
            .ButtonText101 = "Bee"
            ' Four numbers are read as alpha, red, green and blue, so "255,0,0,255" is opaque
            ' blue.
            .ButtonColorOff101 = "255,0,0,255"
            .ButtonPath102 = Folder
            .ButtonFile102 = "c.sh"
        End With
        Using New DialogAnswer()
            Dim Form = StartFormMain()

            Assert.NotNull(Form.Button00.BackgroundImage)
            Assert.Equal("Bee", Form.Button01.Text)
            ' Colours are compared through ToArgb, because a Color built from numbers and one
            ' built from a name are not Equal even with the same ARGB value.
            Assert.Equal(Color.FromArgb(255, 0, 0, 255).ToArgb(), Form.Button01.BackColor.ToArgb())
            Assert.Equal("c.sh", Form.Button02.Text)
            ' ColorOff, "48,48,0,0" by default, for a button without colours of its own.
            Assert.Equal(Color.FromArgb(48, 48, 0, 0).ToArgb(), Form.Button02.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ColoursAreReadAsANameAnAlphaAndNameOrFourNumbersAndABadOneIsReplaced()
        With AsToyBox.My.Settings
            ' Four tab texts give four tabs, and each tab uses its own ButtonBackgroundColorN.
            .TabPageText1 = "1" : .TabPageText2 = "2" : .TabPageText3 = "3" : .TabPageText4 = "4"
            .ButtonBackgroundColor1 = "Red"
            .ButtonBackgroundColor2 = "128,Blue"
            .ButtonBackgroundColor3 = "10,20,30,40"
            ' 300 is outside 0–255, so this value is rejected; the test expects 128,128,128,128 in
            ' its place, a message, and a Yellow Setting button.
            .ButtonBackgroundColor4 = "300,0,0,0"
        End With
        Using Answer As New DialogAnswer()
            Dim Form = StartFormMain()
            ' Selecting the tab makes the form apply that tab's background colour before it is
            ' read.
            Dim Background = Function(Tab As Integer)
                                 Form.TabControl.SelectedIndex = Tab
                                 Return Form.PictureBoxButtonBackground.BackColor.ToArgb()
                             End Function

            Assert.Equal(Color.Red.ToArgb(), Background(0))
            Assert.Equal(Color.FromArgb(128, Color.Blue).ToArgb(), Background(1))
            Assert.Equal(Color.FromArgb(10, 20, 30, 40).ToArgb(), Background(2))
            Assert.Equal(Color.FromArgb(128, 128, 128, 128).ToArgb(), Background(3))
            Assert.Contains(Answer.Messages, Function(m) m.Contains("色の設定値が不正です。"))
            Assert.Equal(Color.Yellow, Form.ButtonSetting.BackColor)
        End Using
    End Sub
End Class
