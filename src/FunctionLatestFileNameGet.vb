' Resolves a file name pattern containing "*Latest*" to one existing file. The pattern is split
' into folder, search pattern and extension, and the matching files in the folder are sorted
' alphabetically in the main form's ListBoxSort. One file is then picked by counting back using
' the number after the last "-". No match or an exception shows a dialog and sets
' FuncLatestFileNameGetErrorFlag, after which each call returns "" at once. When nothing is
' picked, the input comes back unchanged.
Imports System.IO
Imports System.Reflection

Module FunctionLatestFileNameGet
    ''' <summary>
    ''' ButtonNumber is only logged and shown in messages.
    ''' </summary>
    Public Function FuncLatestFileNameGet(CallModule As String, PathFileName As String, ButtonNumber As String)

        '省略処理フラグが立っている場合は何もせずに return する
        '前回の処理でエラーになっている場合、次の処理では実行しない（エラーの連発を防ぐ）

        '変数定義
        Dim ReturnText As String = ""

        'ログ出力
        Dim FunctionName As String
        ' Holds the caller's LogOutFlag so it can be restored at the end; when the argument has no
        ' "-", the flag is set to True for this call.
        Dim SaveLogOutFlag As Boolean

        '省略処理の場合は関数を退避する
        If FuncLatestFileNameGetErrorFlag Then
            ' Once an earlier call has failed, nothing is searched and "" is returned, not the
            ' input.
            Return ""
        End If

        '関数名
        FunctionName = MethodBase.GetCurrentMethod.Name
        'ログ出力中止フラグの取得
        SaveLogOutFlag = LogOutFlag

        '引数に - が含まれない場合はログ出力中止フラグを立てる
        If InStrRev(PathFileName, "-") = 0 Then
            '引数取得退避
            LogOutFlag = True
        End If

        'フォルダ名
        Dim PathNameDir As String
        'ファイル名（検索パターンを含む）
        Dim FileNameTemp As String
        '拡張子名(*.xlsxなど）
        Dim ExtentionNameDir As String
        '検索パターン（＊latest より前）
        Dim SearchPattern As String

        ' The parsing below splits "D:\work\report_*Latest*-1.xlsx" into the folder "D:\work", the
        ' name "report_*Latest*-1.xlsx", the extension ".xlsx" (taken from the last dot) and the
        ' pattern "report_*", which ends at the first "*" of "*Latest*". The files listed are then
        ' those matching "report_*.xlsx".
        PathNameDir = ""
        FileNameTemp = ""
        ExtentionNameDir = ""
        SearchPattern = ""

        'パスを抽出
        PathNameDir = Left(PathFileName, InStrRev(PathFileName, "\") - 1)
        'パスを除いたファイル名（検索パターンを含む)を抽出
        FileNameTemp = Right(PathFileName, Len(PathFileName) - Len(PathNameDir) - 1)
        '拡張子名を抽出（パス、＊latest、を除く）
        ExtentionNameDir = Right(PathFileName, Len(PathFileName) - InStrRev(PathFileName, ".") + 1)
        '検索パターン（＊latest の先頭の＊まで)を抽出
        SearchPattern = Left(FileNameTemp, InStrRev(FileNameTemp, "*Latest*"))

        'フォルダ構成の各レベルにアクセス制限が有ると少し検索に時間がかかる
        'エラーにならないので問題は無い
        LogOut(FunctionName, "****** " & FunctionName & " Start ***************************************************************")

        'トレース開始
        '引数記録
        LogOut(FunctionName, "    ButtonNumber = " & ButtonNumber)
        LogOut(FunctionName, "        Argument = " & FuncFolderResolution(FunctionName, PathFileName, "", 52, 2))
        LogOut(FunctionName, "")
        LogOut(FunctionName, "     PathNameDir = " & FuncFolderResolution(FunctionName, PathNameDir, "", 52, 2))
        LogOut(FunctionName, "    FileNameTemp = " & FileNameTemp)
        LogOut(FunctionName, "ExtentionNameDir = " & ExtentionNameDir)
        LogOut(FunctionName, "   SearchPattern = " & SearchPattern)
        LogOut(FunctionName, "")

        Dim Drive As String
        Dim FileCount As Integer

        ' The root of the folder is checked: "C:\", a UNC share, or "/" off Windows.
        Drive = Path.GetPathRoot(PathNameDir)
        '初期化
        FileCount = 0

        ' If the root does not exist, no search runs, no error is raised and the input is
        ' returned.
        If Directory.Exists(Drive) Then

            Try
                Dim Di As IO.DirectoryInfo = New IO.DirectoryInfo(PathNameDir)

                ' 「フォルダ名\検索パターン.拡張子」のファイルを列挙する
                Dim FindFileNames As IEnumerable(Of IO.FileInfo) = Di.EnumerateFiles(SearchPattern + ExtentionNameDir, IO.SearchOption.TopDirectoryOnly)

                ' Two characters starting at the last "-" are read as a number, so "-1" gives -1.
                ' With no "-", Mid receives a start of 0 and throws, and the Catch reports that as
                ' a bad argument.
                Dim FileNumber As Integer = Val(Mid(FileNameTemp, InStrRev(FileNameTemp, "-"), 2))
                '改行付きで追加する（ソート済みは保存しておかないと取得できない）
                FormMain.ListBoxSort.Items.Clear()
                '前回のソートを解除（ソート済み追加は使えない）
                FormMain.ListBoxSort.Sorted = False
                '列挙したファイルの情報をログファイルに記録する
                For Each FindFile As IO.FileInfo In FindFileNames
                    FileCount += 1
                    LogOut(FunctionName, FileCount.ToString & "  " & FindFile.FullName)
                    FormMain.ListBoxSort.Items.Add(PathNameDir & "\" & FindFile.Name)
                Next
                LogOut(FunctionName, "")
                LogOut(FunctionName, FileNumber.ToString)
                LogOut(FunctionName, "")
                ' Switching Sorted back on sorts the collected paths alphabetically, so the pick
                ' does not depend on enumeration order.
                FormMain.ListBoxSort.Sorted = True

                '最新のファイル行を取り出す（CountダウンしてFlg=0の場所にする
                FileCount = FileCount + FileNumber
                ' Counting down from the number of matches plus FileNumber picks the entry at
                ' which the count reaches zero. With five matches and "-1", the count starts at 4
                ' and the fourth sorted path is returned; if the count never hits zero, nothing is
                ' picked.
                For Each obj In FormMain.ListBoxSort.Items
                    FileCount -= 1
                    If FileCount = 0 Then
                        LogOut(FunctionName, FileCount.ToString & "  " & obj & "  ● Hit")
                        ReturnText = obj
                    Else
                        LogOut(FunctionName, FileCount.ToString & "  " & obj)
                    End If
                Next

                ' No pick means either no match for the pattern or an offset outside the list;
                ' after the message, the error flag blocks later calls.
                If ReturnText = "" Then
                    DialogMessage = "     FunctionName = " & FunctionName &
                        vbCrLf & "       LineNumber = " & "122" &
                        vbCrLf & "     ButtonNumber = " & ButtonNumber &
                        vbCrLf & "     FileNameTemp = " & FileNameTemp &
                        vbCrLf & "    SearchPattern = " & SearchPattern &
                        vbCrLf & " ExtentionNameDir = " & ExtentionNameDir &
                        vbCrLf & vbCrLf &
                        "*Latest* の引数に該当するファイルが有りません。"
                    LogErrorOut(FunctionName, vbCrLf & "------------------------------------------------------------------------------" & vbCrLf &
                    DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                    DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                    FuncLatestFileNameGetErrorFlag = True
                End If
            Catch ex As Exception
                ' This branch is taken only when the exception text equals this exact Japanese
                ' message, which Mid raises for a start of 0; any other exception gets the generic
                ' report.
                If ex.Message = "引数 'Start' は 0 より大きくなければなりません。" Then

                    DialogMessage = "     FunctionName = " & FunctionName &
                        vbCrLf & "       LineNumber = " & "143" &
                        vbCrLf & "     ButtonNumber = " & ButtonNumber &
                        vbCrLf & "     FileNameTemp = " & FileNameTemp &
                        vbCrLf & "    SearchPattern = " & SearchPattern &
                        vbCrLf & " ExtentionNameDir = " & ExtentionNameDir &
                        vbCrLf & ex.Message &
                        vbCrLf & vbCrLf & "*Latest* の引数指定が不正です。"
                Else
                    DialogMessage = "     FunctionName = " & FunctionName &
                        vbCrLf & "       LineNumber = " & "153" &
                        vbCrLf & "     ButtonNumber = " & ButtonNumber &
                        vbCrLf & "     FileNameTemp = " & FileNameTemp &
                        vbCrLf & "    SearchPattern = " & SearchPattern &
                        vbCrLf & " ExtentionNameDir = " & ExtentionNameDir &
                        vbCrLf & ex.Message
                End If

                LogErrorOut(FunctionName, vbCrLf & "------------------------------------------------------------------------------" & vbCrLf &
                            DialogMessage & vbCrLf & "------------------------------------------------------------------------------" & vbCrLf)
                DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)

                FuncLatestFileNameGetErrorFlag = True
            End Try
        End If

        LogOut(FunctionName, "")
        ' Without a pick, the caller gets its own argument back, pattern included.
        If ReturnText = "" Then
            ReturnText = PathFileName
            LogOut(FunctionName, "  LatestFileName = " & "File not found.")
        Else
            LogOut(FunctionName, "  LatestFileName = " & FuncFolderResolution(FunctionName, ReturnText, "", 52, 2))
        End If

        LogOut(FunctionName, "****** " & FunctionName & " End   ***************************************************************")

        'ログ出力中止フラグを戻す
        LogOutFlag = SaveLogOutFlag

        Return ReturnText

    End Function
End Module
