' Finds the file in a folder whose full name contains a date in yyyy_MM_dd form, namely today
' shifted by an offset written in the requested name. The requested path is split into folder,
' name and extension. The name up to its first '*' plus the extension becomes the enumeration
' pattern, and the character pair starting at the name's last '-' gives the day offset. Progress
' goes to LogOut and failures to LogErrorOut. When nothing matches, a message box is shown and the
' shared FuncTodayFileNameGetErrorFlag is set, after which every call returns '' at once.
Imports System.Reflection
Imports System.IO

Module FunctionTodayFileNameGet
    '
    ' 「yyyy_MM_dd」で指定された本日より -nn 日の年月日とマッチするファイル名を返す
    ' ディレクトリが存在しない　ファイル名が存在しない時  ファイル名が不適切である　などの異常な状態の時は ("") を返す
    '
    Public Function FuncTodayFileNameGet(ByVal CallModule As String _
                                       , ByVal PathFileName As String _
                                       , ByVal ButtonNumber As String)
        Dim ThisMethodName As String = MethodBase.GetCurrentMethod.Name                      ' FunctionName

        Dim MatchFileName As String = ""
        Dim PathNameDir As String         ' PathFileName から抽出したディレクトリ
        Dim ExtentionNameDir As String    ' PathFileName から抽出した拡張子
        Dim FileNameTemp As String        ' PathFileName から抽出したサーチ文字列 ( yyyy_MM_dd 等の -nn付き文字列を含む )
        Dim SearchPattern As String


        Dim QueryFiles As IEnumerable(Of FileInfo)                                  ' Enumerable コレクション　時間がかかった時も表示可能？
        Dim DayOffset As Integer
        Dim FileDate As Date
        Dim MatchDate As String

        ' Set by a previous unmatched call. Returning here skips the search, logging and dialog,
        ' so the user sees the no-match message only once per run.
        If FuncTodayFileNameGetErrorFlag Then
            Return ""
        End If

        PathNameDir = ""
        ExtentionNameDir = ""
        FileNameTemp = ""
        SearchPattern = ""
        'マッチする日付情報　（現在日 + n）= 今日の日付で ＋ or -）を求める

        PathNameDir = Left(PathFileName, InStrRev(PathFileName, "\") - 1)
        ' Example: 'C:\logs\app_*yyyy_MM_dd-1*.log' splits into PathNameDir 'C:\logs',
        ' FileNameTemp 'app_*yyyy_MM_dd-1*.log' and ExtentionNameDir '.log'. The dot is kept
        ' because Right counts from the last '.' inclusive.
        FileNameTemp = Right(PathFileName, Len(PathFileName) - Len(PathNameDir) - 1)
        ExtentionNameDir = Right(PathFileName, Len(PathFileName) - InStrRev(PathFileName, ".") + 1)

        ' InStr is one-based, so the first '*' itself is included: 'app_*' in the example, giving
        ' the enumeration pattern 'app_*.log'. Without a '*', InStr returns 0 and the pattern is
        ' empty.
        SearchPattern = Left(FileNameTemp, InStr(FileNameTemp, "*"))

        LogOut(ThisMethodName, "***************************************************************************" & _
                                              "***********************")
        LogOut(ThisMethodName, "****** " & ThisMethodName & " Start")
        LogOut(ThisMethodName, "    ButtonNumber = " & ButtonNumber)
        LogOut(ThisMethodName, "    PathFileName = " & FuncFolderResolution(ThisMethodName, PathFileName, "", 52, 2))
        LogOut(ThisMethodName, "")
        LogOut(ThisMethodName, "     PathNameDir = " & FuncFolderResolution(ThisMethodName, PathNameDir, "", 52, 2))
        LogOut(ThisMethodName, "    FileNameTemp = " & FileNameTemp)
        LogOut(ThisMethodName, "ExtentionNameDir = " & ExtentionNameDir)
        LogOut(ThisMethodName, "   SearchPattern = " & SearchPattern)
        LogOut(ThisMethodName, "")

        ' Only the root, such as "C:\" (or "/" off Windows), is checked. A missing folder on an
        ' existing drive is left to the Try.
        If System.IO.Directory.Exists(Path.GetPathRoot(PathNameDir)) Then
            Try
                Dim TFNGDir As New DirectoryInfo(PathNameDir)
                ' The pattern narrows candidates only by prefix and extension; the date itself is
                ' checked against each file in the loop below.
                QueryFiles = TFNGDir.EnumerateFiles(SearchPattern & ExtentionNameDir, SearchOption.TopDirectoryOnly)        ' Enumerable コレクション　時間がかかった時も表示可能？

                Try
                    ' Reads two characters starting at the last '-', so a name holding '-1' gives
                    ' -1, which means yesterday. Only the single character after the '-' is read.
                    ' With no '-' at all, the start position is 0, Mid throws, and the inner Catch
                    ' logs it.
                    DayOffset = Val(Mid(FileNameTemp, InStrRev(FileNameTemp, "-"), 2))
                    FileDate = DateTime.Today
                    ' Today plus DayOffset, written as year_month_day with underscores so it can
                    ' be found inside file names.
                    MatchDate = Format(FileDate.AddDays(DayOffset), "yyyy_MM_dd")
                    LogOut(ThisMethodName, "       MatchDate = " & MatchDate)

                    For Each File As FileInfo In QueryFiles
                        LogOut(ThisMethodName, File.FullName)
                        ' InStr returns a position, and any non-zero value means found. Each match
                        ' overwrites MatchFileName, so the last match the enumeration yields is
                        ' the one returned.
                        If InStr(File.FullName, MatchDate) Then
                            MatchFileName = PathNameDir & "\" & File.Name
                        End If
                    Next
                Catch exception As Exception
                    ' Both Catch blocks only log. MatchFileName keeps its value, so a failure
                    ' before any match ends in the no-match dialog below.
                    DialogMessage = vbCrLf & "     FunctionName = " & ThisMethodName & vbCrLf & _
                                              "       LineNumber = 112" & vbCrLf & _
                                              "     ButtonNumber = " & ButtonNumber & vbCrLf & _
                                              "     FileNameTemp = " & FileNameTemp & vbCrLf & _
                                              "    SearchPattern = " & SearchPattern & vbCrLf & _
                                              " ExtentionNameDir = " & ExtentionNameDir & vbCrLf & exception.Message
                    LogErrorOut(ThisMethodName, vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & _
                                                          DialogMessage & vbCrLf & _
                                                          "------------------------------------------------------------------------------" & vbCrLf)
                End Try
            Catch exception As Exception
                DialogMessage = vbCrLf & "     FunctionName = " & ThisMethodName & vbCrLf & _
                                          "       LineNumber = 128" & vbCrLf & _
                                          "     ButtonNumber = " & ButtonNumber & vbCrLf & _
                                          "     FileNameTemp = " & FileNameTemp & vbCrLf & _
                                          "    SearchPattern = " & SearchPattern & vbCrLf & _
                                          " ExtentionNameDir = " & ExtentionNameDir & vbCrLf & exception.Message
                LogErrorOut(ThisMethodName, vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & _
                                                      DialogMessage & vbCrLf & _
                                                      "------------------------------------------------------------------------------" & vbCrLf)
            End Try
        End If
        LogOut(ThisMethodName, "")
        ' Also reached when the drive root does not exist, because the search is skipped and
        ' MatchFileName stays ''.
        If MatchFileName = "" Then
            DialogMessage = "     FunctionName = " & ThisMethodName & vbCrLf & _
                              "       LineNumber = 147" & vbCrLf & _
                              "     ButtonNumber = " & ButtonNumber & vbCrLf & _
                              "     FileNameTemp = " & FileNameTemp & vbCrLf & _
                              "    SearchPattern = " & SearchPattern & vbCrLf & _
                              " ExtentionNameDir = " & ExtentionNameDir & vbCrLf & vbCrLf & _
                              "*yyyy_MM_dd* の引数に該当するファイルが有りません。"
            LogErrorOut(ThisMethodName, vbCrLf & "------------------------------------------------------------------------------" & vbCrLf & _
                                                  DialogMessage & vbCrLf & _
                                                  "------------------------------------------------------------------------------" & vbCrLf)

            ' The reply is stored but not examined. The flag set next is what stops later calls
            ' from searching again.
            DialogAnswer = MsgBox(DialogMessage _
                                  , MsgBoxStyle.Exclamation _
                                  , DialogTitle)
            ' Stays set for the rest of the run, since nothing in this module clears it.
            FuncTodayFileNameGetErrorFlag = True
        Else
            LogOut(ThisMethodName, "    MatchFileName = " & FuncFolderResolution(ThisMethodName, MatchFileName, "", 52, 2))
        End If

        LogOut(ThisMethodName, "****** " & ThisMethodName & " End")

        LogOut(ThisMethodName, "***************************************************************************" & _
                                              "***********************" & vbCrLf)

        Return MatchFileName
    End Function
End Module
