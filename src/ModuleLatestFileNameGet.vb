''' <summary>
''' Resolves a path whose file name holds the marker *Latest* into the full path of one real file in
''' that folder, handed back through the ByRef argument. The path is split into folder, file name
''' and extension. The text up to the marker's first asterisk, plus the extension, becomes a
''' wildcard pattern for the folder's own files. The match whose full path sorts highest as a string
''' wins, which is not the same as the latest update time. Each step is written through LogOut.
''' </summary>
Module ModuleLatestFileNameGet

    ' *********************************************************************************
    '    Subroutine NAME : Latest file name get subroutine
    '
    '    Parameters   : CallModule                 ⇒ 呼び出し元モジュール名
    '                 : TargetPathfileName         ⇒ 対象のパスファイル名(File名に**Latest**が含まれているならば)
    '
    '    Description  : 対象のパスファイル名(File名を"*Latest*"で置き換える）から
    '                 : 最新の更新日のファイル名を戻す。
    ' *********************************************************************************
    Sub xxxLatestFileNameGet(ByVal CallModule As String, ByRef TargetPathfileName As String)

        ' **************************************
        '  変数名の定義
        ' **************************************
        Dim xxSubName As String '   xxxのモジュール名用

        Dim TargetPathName As String   '   対象のTargetPath 
        Dim TargetExtentionName As String    '   対象のTargetExternsion 
        Dim TargetFileNameTemp As String     '   対象のファイル名（ファイル名にオリジナルのTargetのファイル名が入っている前提）
        Dim SearchPattern As String          '   TargetPathFileName内の"*Latest*"を置換する文字列

        Dim ChecPathFileName As String       '   確認用のFilePath
        Dim LatestFileName As String         '   確認用のFile名

        '   直ちにSystem内の標準変数にAssignする.
        xxSubName = System.Reflection.MethodBase.GetCurrentMethod().Name   '   SubNameの取得

        ' **************************************
        '  変数の初期設定
        ' **************************************
        TargetPathName = ""   '   対象のTargetPath 
        TargetExtentionName = ""    '   対象のTargetExternsion 
        TargetFileNameTemp = ""     '   対象のファイル名（ファイル名にオリジナルのTargetのファイル名が入っている前提）
        SearchPattern = ""          '   TargetPathFileName内の"*Latest*"を置換する文字列

        ChecPathFileName = ""       '   確認用のFilePath
        LatestFileName = ""         '   確認用のFile名
        ' **************************************

        ' *********************************************************************************
        '    指定
        ' *********************************************************************************
        TargetPathName = Left(TargetPathfileName, InStrRev(TargetPathfileName, "\", , CompareMethod.Binary) - 1)
        ' For C:\Data\Report*Latest*.xlsx (27 characters, last backslash at 8) the folder above is
        ' C:\Data, and this takes the last 27 - 7 - 1 = 19 characters, Report*Latest*.xlsx. A path
        ' with no backslash makes Left above get -1 and raise an error.
        TargetFileNameTemp = Right(TargetPathfileName, Len(TargetPathfileName) - Len(TargetPathName) - 1)  ' 1はPathFileName内の"\"の文字数
        ' Keeps the dot, giving .xlsx; with no dot InStrRev gives 0 and the whole path is taken.
        TargetExtentionName = Right(TargetPathfileName, Len(TargetPathfileName) - InStrRev(TargetPathfileName, ".", , CompareMethod.Binary) + 1)

        ' InStrRev points at the marker's first asterisk, so Left keeps the name through it:
        ' Report*Latest*.xlsx gives Report*, and the search becomes Report*.xlsx. Without the
        ' marker the pattern is only the extension.
        SearchPattern = Left(TargetFileNameTemp, InStrRev(TargetFileNameTemp, "*Latest*", , CompareMethod.Binary))
        ' Left関数で最新版を判定する"*Latest*"以降を含む文字数を求める

        LogOut(xxSubName, "****************** Module" + xxSubName + " Start")
        LogOut(xxSubName, "    TargetPathFileName = " + TargetPathfileName)
        LogOut(xxSubName, "")
        LogOut(xxSubName, "           PathNameDir = " + TargetPathName)
        LogOut(xxSubName, "          FileNameTemp = " + TargetFileNameTemp)
        LogOut(xxSubName, "      ExtentionNameDir = " + TargetExtentionName)
        LogOut(xxSubName, "         SearchPattern = " + SearchPattern)
        LogOut(xxSubName, "")

        ' *********************************************************************************
        '    PathFileNameを指質的に整理して‚最新のもの一個をLatestFileNameへ
        ' *********************************************************************************

        Dim ChecknewDirectoryInfo = New System.IO.DirectoryInfo(TargetPathName)
        ' A folder that does not exist makes the enumeration raise DirectoryNotFoundException.
        Dim files = ChecknewDirectoryInfo.EnumerateFiles(SearchPattern + TargetExtentionName, System.IO.SearchOption.TopDirectoryOnly)  ' 直下のファイルのみ検索

        For Each FileInfo In files
            ' From the empty start the first match always wins; after that a name replaces it only
            ' if it sorts higher, so Report_v9 beats both Report_v1 and Report_v10.
            If LatestFileName < FileInfo.FullName Then
                LatestFileName = FileInfo.FullName
                LogOut(xxSubName, FileInfo.FullName + "  ● Latest version at this time.")
            Else
                LogOut(xxSubName, FileInfo.FullName)
            End If
        Next

        LogOut(xxSubName, "")
        LogOut(xxSubName, "  LatestFileName = " + LatestFileName)
        LogOut(xxSubName, "****************** Module" + xxSubName + " End")

        ' With no match the caller's path becomes an empty string.
        TargetPathfileName = LatestFileName

    End Sub

End Module
