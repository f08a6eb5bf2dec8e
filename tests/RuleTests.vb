''' <summary>The modules' rules, called as the started program calls them.</summary>
Public Class RuleTests
    Inherits TestEnvironment

    ''' <summary>
    ''' Each test first starts the form once, so module state is set up as in the running program;
    ''' any boxes shown then are answered and not checked.
    ''' </summary>
    Public Sub New()
        Using New DialogAnswer()
            StartFormMain()
        End Using
    End Sub

    <Fact>
    Public Sub EnvironmentVariablesAreExpandedAndAnUnknownOrUnpairedOneIsReported()
        Environment.SetEnvironmentVariable("ASTOYBOX_TEST_DIR", "/srv/data")
        Using Answer As New DialogAnswer()
            ' Every %NAME% pair is expanded, even when the same name appears twice, and text
            ' without % is returned as it is, with no message.
            Assert.Equal("/srv/data\in\/srv/data.txt", FuncEnvironmentVariableChange("test", "%ASTOYBOX_TEST_DIR%\in\%ASTOYBOX_TEST_DIR%.txt", "Item"))
            Assert.Equal("plain\path", FuncEnvironmentVariableChange("test", "plain\path", "Item"))
            Assert.Empty(Answer.Messages)

            ' An unknown name is left as written, and a lone % is returned unchanged; the two
            ' messages arrive in that order.
            Assert.Equal("%ASTOYBOX_NO_SUCH%", FuncEnvironmentVariableChange("test", "%ASTOYBOX_NO_SUCH%", "Item"))
            Assert.Equal("50%\x", FuncEnvironmentVariableChange("test", "50%\x", "Item"))
            Assert.Contains("環境変数の展開に失敗しました。", Answer.Messages(0))
            Assert.Contains("対になる % が見つかりません。", Answer.Messages(1))
        End Using
    End Sub

    <Fact>
    Public Sub SpecialFolderTokensAreConvertedAndAnUnknownOneIsReported()
        Dim Desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim Documents = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Using Answer As New DialogAnswer()
            ' Token names match without regard to case, so "desktopdirectory" resolves.
            Assert.Equal(Desktop, FuncSpecialDirectryConvert("test", "desktopdirectory"))
            ' A #Name# token is replaced wherever it stands in the path.
            Assert.Equal(Desktop & "\x", FuncSpecialDirectryChange("test", "#DesktopDirectory#\x", "Item"))
            Assert.Equal("a\" & Documents & "\b", FuncSpecialDirectryChange("test", "a\#MyDocuments#\b", "Item"))
            Assert.Empty(Answer.Messages)

            ' An unknown token gives an empty string and exactly one message.
            Assert.Equal("", FuncSpecialDirectryConvert("test", "NoSuchFolder"))
            Assert.Contains("指定された特殊ディレクトリは未定義です。", Answer.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub LatestPicksBySortedNameCountingBackAndTodayPicksByDate()
        For Each Name In {"rep2.txt", "rep10.txt", "rep3.txt", "other.txt",
                          "log_" & Format(Today, "yyyy_MM_dd") & ".txt", "log_" & Format(Today.AddDays(-1), "yyyy_MM_dd") & ".txt"}
            File.WriteAllText(Path.Combine(Folder, Name), "")
        Next
        ModuleInitialize.FuncLatestFileNameGetErrorFlag = False
        ModuleInitialize.FuncTodayFileNameGetErrorFlag = False
        Using New DialogAnswer()
            ' Sorted as text: rep10, rep2, rep3.
            Assert.Equal(Folder & "\rep3.txt", FuncLatestFileNameGet("test", Folder & "\rep*Latest*-0.txt", "100"))
            Assert.Equal(Folder & "\rep2.txt", FuncLatestFileNameGet("test", Folder & "\rep*Latest*-1.txt", "100"))
            ' "*yyyy_mm_dd*-N" picks the file whose date is N days before today.
            Assert.Equal(Folder & "\log_" & Format(Today, "yyyy_MM_dd") & ".txt", FuncTodayFileNameGet("test", Folder & "\log_*yyyy_mm_dd*-0.txt", "100"))
            Assert.Equal(Folder & "\log_" & Format(Today.AddDays(-1), "yyyy_MM_dd") & ".txt", FuncTodayFileNameGet("test", Folder & "\log_*yyyy_mm_dd*-1.txt", "100"))
        End Using
        Dim Latest = Folder & "\rep*Latest*.txt"
        ' xxxLatestFileNameGet writes its result back into the variable it is given, and with no
        ' -N suffix it takes the last name.
        xxxLatestFileNameGet("test", Latest)
        Assert.Equal(Path.Combine(Folder, "rep3.txt"), Latest)
        ' A folder that does not exist is reported, and the path comes back as it was.
        Using Answer As New DialogAnswer()
            ' With no such folder, the input comes back unchanged and one message is shown.
            Assert.Equal(Folder & "\none\rep*Latest*-0.txt", FuncLatestFileNameGet("test", Folder & "\none\rep*Latest*-0.txt", "100"))
            Assert.Single(Answer.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub FolderResolutionPutsEachFolderOnAnIndentedLine()
        ' Each folder goes on a new line, with later lines indented by the fourth argument plus
        ' the fifth for each level: with (2,2) the indents are 4 and 6, and with (0,2) they are 2
        ' and 4.
        Assert.Equal("C:\a" & vbCrLf & "    \b" & vbCrLf & "      \c.txt", FuncFolderResolution("test", "C:\a\b\c.txt", "", 2, 2))
        ' The prefix goes only on the first line, and \\srv stays whole as a share root.
        Assert.Equal("> \\srv" & vbCrLf & "  \share" & vbCrLf & "    \d", FuncFolderResolution("test", "\\srv\share\d", "> ", 0, 2))
        ' A name with no separator comes back as the prefix plus the name.
        Assert.Equal("> name", FuncFolderResolution("test", "name", "> ", 2, 2))
    End Sub

    <Fact>
    Public Sub SecondsAndClockTextConvertBothWays()
        ' 3726 seconds is 1 hour, 2 minutes and 6 seconds; "HH:MM:SS" pads each field to two
        ' digits and "H:M:S" does not, while the reverse calls return the seconds as text.
        Assert.Equal("01:02:06", FuncSerialToHHMMSS("test", 3726, "HH:MM:SS"))
        Assert.Equal("1:2:6", FuncSerialToHHMMSS("test", 3726, "H:M:S"))
        Assert.Equal("3726", FuncHHMMSStoSerial("test", "01:02:06", "HH:MM:SS"))
        Assert.Equal("86399", FuncHHMMSStoSerial("test", "23:59:59", "H:M:S"))
        ' With these flags, 1 day 2:03:04 is written to LapDateTime as days "." hours "ﾟ" minutes
        ' "'" seconds with a closing quote.
        ElapsedTime("test", "0", New TimeSpan(1, 2, 3, 4).Ticks.ToString, False, False, True, "")
        Assert.Equal("1.02ﾟ03'04""", LapDateTime)
        ' With this flag combination only minutes and seconds are shown, and the last argument, a
        ' space, goes between the colon and the seconds.
        ElapsedTime("test", "0", New TimeSpan(0, 0, 1, 7).Ticks.ToString, False, True, True, " ")
        Assert.Equal("1: 07", LapDateTime)
    End Sub
End Class
