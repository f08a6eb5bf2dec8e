''' <summary>
''' Checks FormSetting opened in two ways. At start through FormSettingShowFlag, Return is disabled,
''' ReStart is red, and a value changed in the property grid is saved by ReStart. Through the
''' Setting button, with the guide flag and show mode on, Guide shows FormGuideMessage and Return
''' brings back the main form.
''' </summary>
Public Class SettingScreenTests
    Inherits TestEnvironment

    <Fact>
    Public Sub SettingModeStartOpensFormSettingWhoseReStartSavesTheChangedValue()
        ModuleInitialize.FormSettingShowFlag = True
        Using New DialogAnswer()
            StartFormMain()
            Dim Setting = AsToyBox.My.MyProject.Forms.FormSetting
            Assert.True(Setting.Visible)
            Assert.False(Setting.ButtonReturn.Enabled)
            Assert.Equal(Color.Red, Setting.ButtonReStart.BackColor)

            Dim Grid = Setting.PropertyGridSetting
            ' TabPageText2 is found among the siblings of the selected grid item, and setting it
            ' through its descriptor acts like an edit in the grid.
            Dim Item = Grid.SelectedGridItem.Parent.GridItems.Cast(Of GridItem).First(Function(i) i.Label = "TabPageText2")
            Item.PropertyDescriptor.SetValue(Grid.SelectedObject, "Mail")
            ' Application.Restart refuses to run inside the test runner's domain, after the save.
            Assert.Null(Reflection.Assembly.GetEntryAssembly())
            Assert.Throws(Of NotSupportedException)(Sub() Setting.ButtonReStart.PerformClick())
        End Using

        ' Reload after the form is gone reads the saved file, so "Mail" and ReStart prove the save
        ' happened before the restart failed.
        AsToyBox.My.Settings.Reload()
        Assert.Equal("Mail", AsToyBox.My.Settings.TabPageText2)
        Assert.True(AsToyBox.My.Settings.ReStart)
    End Sub

    <Fact>
    Public Sub SettingButtonOpensFormSettingWithTheGuideAndReturnGoesBack()
        ModuleInitialize.ButtonGuideFlag = True
        ModuleInitialize.ShowMode = True
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' The Setting button hides the main form while FormSetting is open.
            Form.ButtonSetting.PerformClick()
            Dim Setting = AsToyBox.My.MyProject.Forms.FormSetting
            Assert.True(Setting.Visible)
            Assert.False(Form.Visible)

            Setting.ButtonGuide.PerformClick()
            Dim Guide = AsToyBox.My.MyProject.Forms.FormGuide
            Assert.True(Guide.Visible)
            Assert.Equal(FormGuideMessage, Guide.TextBoxGuide.Text)
            ' The guide text includes the /FormPositionReset option.
            Assert.Contains("/FormPositionReset", Guide.TextBoxGuide.Text)

            Setting.ButtonReturn.PerformClick()
            Assert.True(Form.Visible)
            Assert.False(Setting.Visible)
        End Using
    End Sub
End Class
