''' <summary>
''' Checks that clicking a button starts its file with the parameter, that a missing file is
''' reported, and that an Excel book is passed to a generated batch file. The scripts write their
''' arguments into files under Folder. WaitUntil polls for those files, because each program runs in
''' its own process.
''' </summary>
Public Class LaunchTests
    Inherits TestEnvironment

    <Fact>
    Public Sub ClickStartsTheButtonsProgramAndAMissingFileIsReported()
        ' echo "$*" writes all arguments and a newline, so a parameter of "hello" comes back as
        ' "hello" & vbLf.
        WriteScript("tool.sh", "echo ""$*"" > """ & Folder & "/out.txt""")
        WriteScript("tool.lnk", "echo ""$*"" > """ & Folder & "/lnk.txt""")
        With AsToyBox.My.Settings
            .ButtonPath100 = Folder
            .ButtonFile100 = "tool.sh"
            .ButtonParameter100 = "hello"
            .ButtonPath101 = Folder
            .ButtonFile101 = "missing.sh"
            .ButtonPath102 = Folder
            .ButtonFile102 = "tool.lnk"
            .ButtonParameter102 = "hello"
        End With
        Using Answer As New DialogAnswer()
            Dim Form = StartFormMain()
            Form.Button00.PerformClick()
            Dim Output = Path.Combine(Folder, "out.txt")
            ' The test waits for non-empty text, because the file can exist before the script has
            ' written to it.
            WaitUntil(Function() File.Exists(Output) AndAlso File.ReadAllText(Output) <> "")
            Assert.Equal("hello" & vbLf, File.ReadAllText(Output))

            Form.Button01.PerformClick()
            ' missing.sh was never written, so the click shows a not-found message naming it.
            Assert.Contains(Answer.Messages, Function(m) m.StartsWith("指定されたファイルが見つかりません。") AndAlso m.Contains("missing.sh"))

            ' A shortcut gets the parameter as its argument.
            Form.Button02.PerformClick()
            WaitUntil(Function() File.Exists(Path.Combine(Folder, "lnk.txt")))
            Assert.Equal("hello" & vbLf, File.ReadAllText(Path.Combine(Folder, "lnk.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub AnExcelBookIsStartedThroughABatchFileInItsOwnProcess()
        File.WriteAllText(Path.Combine(Folder, "book.xlsx"), "")
        AsToyBox.My.Settings.ButtonPath100 = Folder
        AsToyBox.My.Settings.ButtonFile100 = "book.xlsx"
        Using New DialogAnswer()
            Dim Form = StartFormMain()
            ' The batch file sits in the program's folder and is named after its base name plus
            ' ".ExcelBat.bat".
            Dim Batch = ExecutePathName & "\" & ExecuteBaseName & ".ExcelBat.bat"
            Try
                ' The batch file needs cmd.exe and Excel; off Windows starting it fails.
                Form.Button00.PerformClick()
            Catch ex As ComponentModel.Win32Exception
            End Try
            ' The batch file is read in Shift_JIS and then deleted, so the next run starts without
            ' it. The expected line keeps the double space after /x exactly.
            Dim Lines = File.ReadAllLines(Batch, Text.Encoding.GetEncoding("Shift_JIS"))
            File.Delete(Batch)
            ' DifferentProcessExcel (True by default) without Ctrl opens the book in a new Excel.
            Assert.Contains("start excel /x  """ & Folder & "\book.xlsx""", Lines)
        End Using
    End Sub
End Class
