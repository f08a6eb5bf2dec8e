''' <summary>
''' Two tests check how startup switches reach user.config. The first starts the program as a
''' separate mono process whose home is the temp folder, so it writes its own config there. The
''' second calls SettingStartUpSave directly and answers its prompt.
''' </summary>
Public Class SwitchTests
    Inherits TestEnvironment

    <Fact>
    Public Sub SwitchesGivenAtTheStartAreSavedAtOnce()
        ' The program started by its bare name, with a home of its own; /ShadowDot=3 is saved last.
        Dim Program As New ProcessStartInfo("mono", "AsToyBox.exe /FormShadow=True /FF=True /ShadowDot=3") With {.UseShellExecute = False}
        Program.WorkingDirectory = Path.GetDirectoryName(GetType(FormMain).Assembly.Location)
        Program.EnvironmentVariables("HOME") = Folder
        Program.EnvironmentVariables("UserProfile") = Folder
        Directory.CreateDirectory(Path.Combine(Folder, "Desktop"))
        Dim Config As String = Nothing
        Using Started = Process.Start(Program)
            WaitUntil(Function()
                          Config = Directory.GetFiles(Folder, "user.config", SearchOption.AllDirectories).FirstOrDefault()
                          ' ShadowDot is saved last, so once its value appears the earlier
                          ' switches are already written.
                          Return Config IsNot Nothing AndAlso File.ReadAllText(Config).Contains("<value>3</value>")
                      End Function)
            Started.Kill()
        End Using
        ' Each setting element is mapped from its name attribute to its text; a repeated name
        ' would make ToDictionary throw.
        Dim Saved = Xml.Linq.XDocument.Load(Config).Descendants("setting").ToDictionary(Function(e) e.Attribute("name").Value, Function(e) e.Value)
        Assert.Equal("True", Saved("FormShadow"))
        Assert.Equal("3", Saved("ShadowDot"))
        ' /FF=True is stored under FormMainFitting.
        Assert.Equal("True", Saved("FormMainFitting"))
    End Sub

    <Fact>
    Public Sub SettingSwitchAsksBeforeItSaves()
        ' The answers are used in order: the first save is allowed and the second refused.
        Using New DialogAnswer("Yes", "No")
            ' Only the first comma splits the name from the value, so "Mail,Inbox" is kept whole.
            SettingStartUpSave("test", "TabPageText2,Mail,Inbox")
            SettingStartUpSave("test", "TabPageText3,Post")
        End Using
        ' Reload reads back the stored values, proving the first save was written and the second
        ' was not.
        AsToyBox.My.Settings.Reload()
        Assert.Equal("Mail,Inbox", AsToyBox.My.Settings.TabPageText2)
        Assert.Equal("", AsToyBox.My.Settings.TabPageText3)
    End Sub
End Class
