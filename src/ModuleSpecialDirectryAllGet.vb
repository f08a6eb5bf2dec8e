''' <summary>
''' Writes to the LogOut file a numbered table of the special folder names listed below. Each row
''' holds a name, the path FuncSpecialDirectryConvert gives for it and an O or X for whether that
''' directory exists. The names are first stored in a 1-based array and then read back in the same
''' order by a loop bounded by the stored count. Logging is forced on for the table, the caller's
''' LogOutFlag is put back afterwards, and SpecialDirectryGetFlag is cleared at the end.
''' </summary>
Module ModuleSpecialDirectryAllGet

    ' *********************************************************************************
    '    Subroutine NAME : SpecialFolder subroutine
    '
    '    Parameters   : CallModule            ==> CallModule
    '
    '    Description  : Windows で提供される特殊フォルダを表す列挙体。
    ' *********************************************************************************

    Sub SpecialDirectryAllGet(ByVal CallModule As String)

        ' **************************************
        '  変数名の定義
        ' **************************************
        Dim xxSubName As String '   xxxのモジュール名用

        ' Count of names stored, which is also the highest array index used; the loop below runs
        ' up to it.
        Dim xxSpecialDirectoryMember As Integer
        ' Indexes 0 to 200 exist but slot 0 is never filled, so up to 200 names fit; one more
        ' would raise IndexOutOfRangeException.
        Dim xxSpecialDirectoryNameArray(200) As String

        Dim xxSpecialDirectoryName As String '   特殊フォルダの名前
        Dim xxSpecialDirectoryPath As String '   特殊フォルダのフルパス
        Dim xxExistFlag As String '   特殊フォルダの存否


        ' **************************************
        '  変数の初期設定
        ' **************************************

        '   直ちにSystem内の標準変数にAssignする.
        xxSubName = System.Reflection.MethodBase.GetCurrentMethod().Name   '   SubNameの取得

        ' Each line below first increments the count and then stores at that index, so the names
        ' take slots 1, 2, 3 and so on and the count ends at 47; a name is added or removed with
        ' one line and nothing else changes.
        xxSpecialDirectoryMember = 0
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "AdminTools"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "ApplicationData"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CDBurning"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonAdminTools"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonApplicationData"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonDesktopDirectory"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonDocuments"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonMusic"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonOemLinks"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonPictures"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonProgramFiles"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonProgramFilesX86"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonPrograms"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonStartMenu"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonStartup"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonTemplates"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "CommonVideos"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Cookies"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Desktop"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "DesktopDirectory"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Favorites"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Fonts"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "History"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "InternetCache"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "LocalApplicationData"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "LocalizedResources"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "MyComputer"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "MyDocuments"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "MyMusic"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "MyPictures"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "MyVideos"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "NetworkShortcuts"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Personal"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "PrinterShortcuts"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "ProgramFiles"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "ProgramFilesX86"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Programs"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Recent"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Resources"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "SendTo"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "StartMenu"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Startup"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "System"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "SystemX86"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Templates"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "UserProfile"
        xxSpecialDirectoryMember = xxSpecialDirectoryMember + 1 : xxSpecialDirectoryNameArray(xxSpecialDirectoryMember) = "Windows"
        ' Blanked before use; the loop overwrites all three on each pass.
        xxSpecialDirectoryName = ""   '   特殊フォルダの名前
        xxSpecialDirectoryPath = ""   '   特殊フォルダのパス
        xxExistFlag = ""   '   特殊フォルダの存否

        '   "Windows で提供される特殊フォルダを表す列挙体"値の一覧を求める.
        Dim xxLogOutFlagSave As Boolean
        ' The caller's LogOutFlag is kept here and LogOutFlag is set True so that LogOut writes
        ' the table even when logging is switched off; it is restored after the table.
        xxLogOutFlagSave = LogOutFlag
        LogOutFlag = True
        ' Only the first nine characters of ProgramVersion, trimmed, are shown; the trailing
        ' vbCrLf adds a blank line after this header line.
        LogOut(xxSubName, "ProgramName = " & ProgramName & "  " & "ProgramVersion = " & Trim(Left(ProgramVersion, 9)) & "  " & "ModuleName = " & xxSubName + vbCrLf)
        LogOut(xxSubName, "")
        ' Column headings for the rows built in the loop: a three-character number, the name
        ' right-aligned in 24 characters, the O or X mark and the path; the dashes below match
        ' those widths.
        LogOut(xxSubName, "No." + "       SpecialDirectryName" + "     Directry value")
        LogOut(xxSubName, "---" + "  ------------------------" + "  -  " + "--------------------------------------------------------------------------------------------")
        Dim xxI As Integer
        ' Starts at 1 because slot 0 is empty, and stops at the stored count, so the unused slots
        ' up to 200 are never read.
        For xxI = 1 To xxSpecialDirectoryMember
            xxSpecialDirectoryName = xxSpecialDirectoryNameArray(xxI)
            ' CallModule is passed on as given, not this routine's own name.
            xxSpecialDirectoryPath = FuncSpecialDirectryConvert(CallModule, xxSpecialDirectoryName)
            ' Padding 24 spaces on the left and keeping the last 24 characters right-aligns the
            ' name: CommonDesktopDirectory, 22 characters, gets 2 leading spaces; a name over 24
            ' characters would lose its first characters.
            xxSpecialDirectoryName = Right(Space(24) + xxSpecialDirectoryName, 24)
            ' An empty or missing path, or one that names a file rather than a directory, gives X.
            If System.IO.Directory.Exists(xxSpecialDirectoryPath) Then  ' あればO
                xxExistFlag = "O"
            Else ' なければX
                xxExistFlag = "X"
            End If
            ' Keeping the last three characters of two spaces plus the number right-aligns it, so
            ' row 7 shows as two spaces and 7 and row 47 as one space and 47.
            LogOut(xxSubName, Right("  " + CStr(xxI), 3) + "  " + xxSpecialDirectoryName + "  " + xxExistFlag + "  " + xxSpecialDirectoryPath)
        Next
        LogOut(xxSubName, "---" + "  ------------------------" + "  -  " + "--------------------------------------------------------------------------------------------")
        ' Legend for the mark column.
        LogOut(xxSubName, "                        Exist  O")
        LogOut(xxSubName, "                    Not Exist  X")
        LogOut(xxSubName, "")

        ' Puts back the LogOutFlag value saved before the table, so logging returns to what the
        ' caller had; the flag below is then cleared.
        LogOutFlag = xxLogOutFlagSave
        '   多重呼出し防止のための本Moduleを通ったときの初期設定
        SpecialDirectryGetFlag = False

    End Sub


End Module
