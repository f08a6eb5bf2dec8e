Imports System.Reflection

''' <summary>
''' Maps a special folder name, given without the surrounding '#', to its path through
''' Environment.GetFolderPath. An unknown name shows a warning and returns "".
''' </summary>
Module FunctionSpecialDirectryConvert
    '
    ' 特殊ディレクトリの文字列をフォルダフォルド名に変換
    '
    Public Function FuncSpecialDirectryConvert(ByVal CallModule As String _
                                             , ByVal ConvertData As String)            ' FunctionName
        Dim ThisMethodName As String = MethodBase.GetCurrentMethod.Name  ' FunctionName

        ' ReturnString begins as the failure value "" and each branch below overwrites it, so it
        ' is the single value handed back. The function has no As clause, so the language gives it
        ' the Object return type, and callers receive this string typed as Object.
        Dim ReturnString As String = ""
        ' Both the input and every Case label pass through LCase, so "desktop", "Desktop" and
        ' "DESKTOP" all reach the same Case.
        Select Case LCase(ConvertData)
            ' Select Case evaluates LCase(ConvertData) once and tests the labels from the top,
            ' stopping at the first equal one. A match must be the whole name, so "admintools"
            ' selects this branch, while "commonadmintools" does not and goes on to the
            ' CommonAdminTools label.
            Case LCase("AdminTools")
                ' GetFolderPath returns "" when the folder does not exist on this machine. The
                ' caller treats "" as a failure, the same as an unknown name.
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.AdminTools)
            ' ApplicationData is the roaming per-user data folder. The local, non-roaming folder
            ' is the separate LocalApplicationData label further down, so the two names give
            ' different paths.
            Case LCase("ApplicationData")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Case LCase("CDBurning")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CDBurning)
            Case LCase("CommonAdminTools")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonAdminTools)
            Case LCase("CommonDocuments")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments)
            Case LCase("CommonApplicationData")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            Case LCase("CommonDesktopDirectory")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory)
            Case LCase("CommonMusic")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonMusic)
            Case LCase("CommonOemLinks")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonOemLinks)
            Case LCase("CommonPictures")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonPictures)
            ' CommonProgramFiles is the shared-components folder under Program Files, while
            ' CommonPrograms is the all-users Start menu Programs folder. They differ by one word
            ' but give unrelated paths, and a slip between them is not caught because both are
            ' valid labels.
            Case LCase("CommonProgramFiles")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonProgramFiles)
            Case LCase("CommonProgramFilesX86")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonProgramFilesX86)
            Case LCase("CommonPrograms")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms)
            Case LCase("CommonStartMenu")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu)
            Case LCase("CommonStartup")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonStartup)
            Case LCase("CommonTemplates")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonTemplates)
            Case LCase("CommonVideos")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.CommonVideos)
            Case LCase("Cookies")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Cookies)
            ' Desktop asks for the logical desktop and DesktopDirectory for the physical folder
            ' that holds desktop items. Each label keeps its own SpecialFolder member, so neither
            ' name is an alias of the other here.
            Case LCase("Desktop")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            Case LCase("DesktopDirectory")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            Case LCase("Favorites")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
            Case LCase("Fonts")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
            Case LCase("History")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.History)
            Case LCase("InternetCache")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.InternetCache)
            Case LCase("LocalApplicationData")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            Case LCase("LocalizedResources")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.LocalizedResources)
            Case LCase("MyComputer")
                ' MyComputer is a virtual folder with no file system path, so GetFolderPath gives
                ' "" here and the caller reports a failure.
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)
            ' MyDocuments and Personal both resolve to SpecialFolder.Personal.
            Case LCase("MyDocuments")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Case LCase("MyMusic")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.MyMusic)
            Case LCase("MyPictures")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
            Case LCase("MyVideos")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.MyVideos)
            Case LCase("NetworkShortcuts")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.NetworkShortcuts)
            Case LCase("Personal")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Case LCase("PrinterShortcuts")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.PrinterShortcuts)
            ' Spaces count here: "Program Files" lowercases to "program files", which equals no
            ' label, so it falls to Case Else and shows the warning.
            Case LCase("ProgramFiles")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
            Case LCase("ProgramFilesX86")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)
            Case LCase("Programs")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Programs)
            Case LCase("Recent")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Recent)
            Case LCase("Resources")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Resources)
            Case LCase("SendTo")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.SendTo)
            Case LCase("StartMenu")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
            Case LCase("Startup")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Startup)
            Case LCase("StartMenu")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
            Case LCase("System")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.System)
            Case LCase("SystemX86")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.SystemX86)
            Case LCase("Templates")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Templates)
            ' UserProfile gives the root of the current user's profile. To add a new name, add one
            ' Case and wrap its label in LCase, because a label written with capitals could never
            ' equal the lowercased input.
            Case LCase("UserProfile")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
            Case LCase("Windows")
                ReturnString = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
            ' Any name not listed lands here. The warning is shown from this function itself, so
            ' the caller's own error dialog may follow it.
            Case Else
                ' An unknown name returns "" just as a folder with no path does, so a caller
                ' cannot tell the two cases apart from the return value alone. Only the warning
                ' below marks the unknown name.
                ReturnString = ""
                ' The warning echoes the name as the caller wrote it, wrapped back in '#', rather
                ' than the lowercased form. It states that the special folder is undefined, notes
                ' that upper and lower case are treated alike, and asks for a spelling check.
                ' MessageBox.Show is modal, so the function does not return until the user presses
                ' OK.
                MessageBox.Show("指定された特殊ディレクトリは未定義です。" & vbCrLf & vbCrLf & _
                                "    #".ToString & ConvertData & "#".ToString & vbCrLf & vbCrLf & _
                                "大文字・小文字は同一視しています。" & vbCrLf & vbCrLf & _
                                "    スペルのチェックをしてください。" _
                                , DialogTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning _
                                , MessageBoxDefaultButton.Button1)
        End Select
        ' The result is "" for an unknown name or for a folder with no path.
        Return ReturnString
    End Function
End Module
