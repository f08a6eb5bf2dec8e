''' <summary>
''' Turns on the run log and the special-folder and environment-variable listings, then starts the
''' form. It reads the Shift_JIS text files written to the desktop: the run log lists folders and
''' variables, and a missing image folder shows up in a separate error log. The two listing flags
''' and the variable are reset in Finally, even if start fails.
''' </summary>
Public Class LogTests
    Inherits TestEnvironment

    <Fact>
    Public Sub TheRunLogListsFoldersAndVariablesAndErrorsGoToTheErrorLog()
        Dim Desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' What /LogOut, /SDG and /EVG set.
        ModuleInitialize.LogOutFlag = True
        ModuleInitialize.SpecialDirectryGetFlag = True
        ModuleInitialize.EnvironmentVariableGetFlag = True
        ' A Path-type value with an empty entry.
        Environment.SetEnvironmentVariable("PSModulePath", Folder & ";;" & Folder)
        AsToyBox.My.Settings.ButtonImagePath = Path.Combine(Folder, "NoSuchFolder")
        Try
            Using New DialogAnswer()
                StartFormMain()
            End Using
        Finally
            ModuleInitialize.SpecialDirectryGetFlag = False
            ModuleInitialize.EnvironmentVariableGetFlag = False
            Environment.SetEnvironmentVariable("PSModulePath", Nothing)
        End Try
        Dim Read = Function(Name As String) File.ReadAllText(Name, Text.Encoding.GetEncoding("Shift_JIS"))
        Dim RunLog = Read(Directory.GetFiles(Desktop, "* LogOut.txt").Single())
        Assert.Contains("SpecialDirectryName", RunLog)
        Assert.Contains("Process environment name", RunLog)
        Assert.Contains("HOME", RunLog)
        ' Each entry of the path-type variable is listed on its own line after 80 spaces; the
        ' empty entry is marked X and the Folder after it is marked O.
        Assert.Contains(Space(80) & "X  ;" & vbCrLf & Space(80) & "O  " & Folder & vbCrLf, RunLog)
        ' Any other .txt file on the desktop counts as an error log here.
        Dim ErrorLogs = Directory.GetFiles(Desktop, "*.txt").Where(Function(f) Not f.EndsWith(" LogOut.txt"))
        Assert.Contains(ErrorLogs, Function(f) Read(f).Contains("NoSuchFolder"))
    End Sub
End Class
