''' <summary>
''' Checks what StartFormMain builds from the settings: tabs only for page texts that are set,
''' buttons with their text, tooltip and enabled state, and the tray icon. It then checks that a
''' form off screen is offered 300,300. It also checks that a pending ReStart keeps the form shown
''' and is cleared.
''' </summary>
Public Class StartTests
    Inherits TestEnvironment

    <Fact>
    Public Sub StartBuildsTabsAndButtonsFromSettings()
        With AsToyBox.My.Settings
            .TabPageText1 = "Tools"
            .TabPageText3 = "Mail"
            .ButtonPath100 = Folder
            .ButtonFile100 = "tool.sh"
            .ButtonText100 = "Tool"
            .ButtonPath101 = Folder
            .ButtonFile101 = "note.txt"
            .ButtonParameter101 = "50#off"
        End With
        ModuleInitialize.ShowMode = False
        Using New DialogAnswer()
            Dim Form = StartFormMain()

            ' TabPageText2 is empty, so only two tabs are made, in bank order.
            Assert.Equal({"Tools", "Mail"}, Form.TabControl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.True(Form.NotifyIcon1.Visible)
            Assert.Equal("Tool", Form.Button00.Text)
            Assert.True(Form.Button00.Enabled)
            Assert.Equal("note.txt", Form.Button01.Text)
            ' A button with no file shows its bank and number, "102", and is disabled and
            ' LightGray.
            Assert.Equal("102", Form.Button02.Text)
            Assert.False(Form.Button02.Enabled)
            Assert.Equal(Color.LightGray, Form.Button02.BackColor)
            ' The tooltip is the file name, a line break, then the parameter, so an empty
            ' parameter leaves a trailing vbCrLf.
            Assert.Equal("tool.sh" & vbCrLf, Form.ToolTip.GetToolTip(Form.Button00))
            ' A lone # is no #folder# marker and stays as it is.
            Assert.Equal("note.txt" & vbCrLf & "50#off", Form.ToolTip.GetToolTip(Form.Button01))
            ' The arguments after the program's own path are joined with spaces, with one more
            ' space at the end.
            Assert.Equal(String.Join(" ", Environment.GetCommandLineArgs().Skip(1)) & " ", ModuleInitialize.CommandLineArgumentAll)
            ' Started without /Show and not after a ReStart, it hides to the tray.
            Application.DoEvents()
            Assert.False(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AFormOffScreenIsOfferedThePlace300AndAReStartKeepsItShown()
        ' With FormMain_Top at 0, the program asks whether to move the form to 300,300, and the
        ' queued "Yes" accepts.
        AsToyBox.My.Settings.FormMain_Top = 0
        AsToyBox.My.Settings.ReStart = True
        Using Answer As New DialogAnswer("Yes")
            Dim Form = StartFormMain()
            Application.DoEvents()

            Assert.Contains(Answer.Messages, Function(m) m.Contains("300,300"))
            Assert.Equal(New Point(300, 300), Form.Location)
            Assert.True(Form.Visible)
            ' ReStart is used up at start, so it reads False afterwards.
            Assert.False(AsToyBox.My.Settings.ReStart)
        End Using
    End Sub
End Class
