' Launches the program or document assigned to a button on the main form and colours the buttons
' from saved settings. A click on a button in ButtonArray is matched to its index. That index and
' the shared Bank give a two-digit Bangou and a table slot Bank*100+Bangou into PathArray,
' FileArray and ParameterArray. Alt-click, or a click on an alarm entry, opens
' FormButtonDataUpdate instead. Otherwise ProcessCheck decides whether an already running process
' is brought forward or ApplicationRun starts the target directly, through a generated batch file
' for Excel workbooks, or with quoted arguments. ButtonBackColor and ColorBunri share the Color*
' and Moji* fields: ColorBunri writes them and ButtonBackColor reads them straight after.
Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form





    '=================================================================
    '=================================================================
    '=================================================================
    '==================================================================
    Sub ButtonBackColor(ByVal CallModule As String,
                        ByVal OnOff As String,
                        ByVal Index As Integer,
                        ByVal Alpha As Integer,
                        ByVal Red As Integer,
                        ByVal Green As Integer,
                        ByVal Blue As Integer
                        )

        ' MethodName tags log entries and is passed on to ColorBunri as CallModule, where it
        ' appears in the out-of-range colour message.
        Dim MethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Str puts a leading space before a positive number, so Str(100 + 5) is " 105" and
        ' Right(…, 2) yields "05"; adding 100 is what gives the zero-padded two-digit key for
        ' indexes 0 to 99.
        Dim BangouSeek As String = Microsoft.VisualBasic.Right(Str(100 + Index), 2)
        Dim SettingName As String = "ButtonColor" & OnOff & Bank & BangouSeek
        Dim ColorData As String
        ' A saved value for this on/off state, bank and button overrides the ARGB arguments the
        ' caller passed; an empty value keeps the caller's colour.
        ColorData = CType(My.Settings.Item("ButtonColor" & OnOff & Bank & BangouSeek), String)
        If ColorData <> "" Then
            ' ColorBunri leaves its result in the shared Color* fields instead of returning it, so
            ' they are read right after the call; on an unreadable colour name it ends the
            ' application, and on an out-of-range part it substitutes 128 for all four.
            Call ColorBunri(MethodName, SettingName, ColorData)
            Alpha = ColorAlpha
            Red = ColorRed
            Green = ColorGreen
            Blue = ColorBlue
        End If

        Try

            ' FromArgb throws on a part outside 0 to 255 or an Index beyond ButtonArray; values
            ' from settings have already passed ColorBunri's range test, so an out-of-range part
            ' here comes from the arguments.
            ButtonArray(Index).BackColor = Color.FromArgb(Alpha, Red, Green, Blue)

        Catch ex As Exception

            DialogMessage = "Button" & Index.ToString & " の BackColor が不正です。" & vbCrLf & vbCrLf &
                "    Alpaa" & vbTab & Alpha.ToString & vbCrLf &
                "    Red" & vbTab & Red.ToString & vbCrLf &
                "    Green" & vbTab & Green.ToString & vbCrLf &
                "    Blue" & vbTab & Blue.ToString &
                ex.Message

            Call LogErrorOut(MethodName, MethodName & "  Line 1821 , " & FuncCurrentLineNumberGet(1824) & "  Error message." & vbCrLf &
                             "------------------------------------------------------------------------------" & vbCrLf &
                             DialogMessage & vbCrLf &
                             "------------------------------------------------------------------------------" & vbCrLf)

            DialogMessage = DialogMessage & vbCrLf & vbCrLf & "無視して継続します。"

            ' The interval timer is paused while the modal box is open so it does not tick
            ' underneath the dialog, then restarted; most message boxes in this file are wrapped
            ' the same way.
            TimerInterval.Enabled = False
            DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKCancel, DialogTitle)
            TimerInterval.Enabled = True

            ' OK ignores the bad colour and leaves the button's previous BackColor in place;
            ' Cancel closes the main form.
            If DialogAnswer = vbCancel Then
                Me.Close()
            End If

        End Try

    End Sub

    '=================================================================
    '=================================================================
    '=================================================================
    '==================================================================
    Sub ColorBunri(ByVal CallModule As String,
                   ByVal SettingName As String,
                   ByVal ColorData As String
                   )

        Dim MethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        ' The Moji* strings hold the parts as text for the range-error box at the end; clearing
        ' them first keeps values from an earlier call out of that box.
        MojiAlpha = ""
        MojiRed = ""
        MojiGreen = ""
        MojiBlue = ""
        Dim ColorSeters As String = ColorData
        Dim DupColorSeters As String = ""
        Dim IntDupData As Integer = 0
        Dim DupDataCount As Integer = 0
        Dim MyColor As System.Drawing.Color
        If ColorSeters <> "" Then
            ' Fewer than four comma-separated parts means a colour name, optionally preceded by an
            ' alpha: "red" gives alpha 255, "128,red" gives alpha 128 and the name "red". Four or
            ' more parts are read as numeric A,R,G,B in that order.
            If ColorSeters.Split(","c).Length < 4 Then
                ' Alphaの設定有
                If InStr(ColorSeters, ",") = 0 Then
                    MojiAlpha = "255"
                    ColorAlpha = 255
                Else
                    MojiAlpha = CStr(Val(Microsoft.VisualBasic.Left(ColorSeters, InStr(ColorSeters, ","))))
                    ColorAlpha = CInt(Val(Microsoft.VisualBasic.Left(ColorSeters, InStr(ColorSeters, ","))))
                    ColorSeters = Microsoft.VisualBasic.Right(ColorSeters, Len(ColorSeters) - InStr(ColorSeters, ","))
                End If
                Try
                    ' FromHtml accepts known colour names and #RRGGBB-style text; only its R, G
                    ' and B bytes are taken, while the alpha parsed above is kept.
                    MyColor = System.Drawing.ColorTranslator.FromHtml(ColorSeters)
                Catch ex As Exception
                    DialogMessage = ex.Message & vbCrLf & vbCrLf &
                                    "    設定名 " & SettingName & vbCrLf &
                                    "    設定値 " & ColorData & vbCrLf & vbCrLf &
                                    ColorData & " は色名として処理できません。" & vbCrLf &
                                    "    正しい設定値（色名）を起動パラメータで指示してください。" & vbCrLf & vbCrLf &
                                    "赤色を設定する場合の起動パラメータ。" & vbCrLf & "    /Setting=" & SettingName & ",red"
                    ' An unparseable name is treated as fatal: after logging and the message, End
                    ' stops the whole application, so no caller ever continues with a half-parsed
                    ' colour.
                    Call LogErrorOut(MethodName, vbCrLf & vbCrLf & DialogMessage)
                    TimerInterval.Enabled = False
                    MsgBox(DialogMessage, vbExclamation, DialogTitle)
                    TimerInterval.Enabled = True
                    End
                End Try
                MojiRed = CStr(MyColor.R)
                ColorRed = MyColor.R
                MojiGreen = CStr(MyColor.G)
                ColorGreen = MyColor.G
                MojiBlue = CStr(MyColor.B)
                ColorBlue = MyColor.B
            Else
                '---------------------------------------------------------------------------
                ColorSeters = ColorSeters & ", "
                ' The trailing ", " appended above is the loop's terminator: "128,255,0,0" becomes
                ' "128,255,0,0, ", each pass cuts off one part up to its comma, and after the
                ' fourth pass only " " is left, which has no ", " and ends the loop.
                Do Until InStr(ColorSeters, ", ") = 0
                    DupDataCount += 1
                    ' IndexOf is zero-based, so it equals the length of the part before the comma
                    ' and Left returns exactly that part; Val then turns text such as " 255" or
                    ' "abc" into 255 or 0.
                    DupColorSeters = Microsoft.VisualBasic.Left(ColorSeters, ColorSeters.IndexOf(","))
                    IntDupData = CInt(Val(DupColorSeters))
                    Select Case DupDataCount
                        Case 1
                            MojiAlpha = DupColorSeters
                            ColorAlpha = IntDupData
                        Case 2
                            MojiRed = DupColorSeters
                            ColorRed = IntDupData
                        Case 3
                            MojiGreen = DupColorSeters
                            ColorGreen = IntDupData
                        Case 4
                            MojiBlue = DupColorSeters
                            ColorBlue = IntDupData
                        ' A fifth or later part is consumed by the loop but not stored anywhere.
                        Case Else
                    End Select
                    ColorSeters = Microsoft.VisualBasic.Right(ColorSeters, Len(ColorSeters) - InStr(ColorSeters, ","))
                Loop
            End If
        End If
        ' The test runs on whatever the Color* fields now hold; with a colour name only alpha can
        ' be out of range, since FromHtml returns bytes. Example: "300,0,0,0" gives alpha 300,
        ' fails here and all four parts become 128.
        If (ColorAlpha < 0) Or (255 < ColorAlpha) Or
           (ColorRed < 0) Or (255 < ColorRed) Or
           (ColorGreen < 0) Or (255 < ColorGreen) Or
           (ColorBlue < 0) Or (255 < ColorBlue) Then
            System.Windows.Forms.MessageBox.Show(
                "呼び出し元:  " & CallModule & vbCrLf & vbCrLf &
                "         データ:  " & ColorData & vbCrLf & vbCrLf &
                "                     Alpha" & vbTab & MojiAlpha & vbCrLf &
                "                     Red" & vbTab & MojiRed & vbCrLf &
                "                     Green" & vbTab & MojiGreen & vbCrLf &
                "                    Blue" & vbTab & MojiBlue & vbCrLf & vbCrLf &
                "色の設定値が不正です。" & vbCrLf & vbCrLf &
                "    0 から 255 の範囲で設定してください。" & vbCrLf & vbCrLf &
                "代替値で処理を進めます。", DialogTitle,
                System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation,
                System.Windows.Forms.MessageBoxDefaultButton.Button1
            )
            ' Yellow on ButtonSetting is the visible mark that a substitute colour was used; the
            ' substitute is a mid grey at alpha 128.
            ButtonSetting.BackColor = Color.Yellow
            MojiAlpha = "128"
            ColorAlpha = 128
            MojiRed = "128"
            ColorRed = 128
            MojiGreen = "128"
            ColorGreen = 128
            MojiBlue = "128"
            ColorBlue = 128
        End If

    End Sub


    ''' <summary>
    ''' Handles a click on any launcher button: finds which element of ButtonArray raised it, then
    ''' opens the editor, activates a running process or launches the entry, and finally runs
    ''' ApplicationCheck. Nothing happens until FormMainReadyFLag is True.
    ''' </summary>
    Sub ButtonUpdate_Click(sender As Object, e As EventArgs)

        Dim MethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        '======================================================================================================================
        '======================================================================================================================
        Call LogOut(MethodName, MethodName & "  Line 1969 , " & FuncCurrentLineNumberGet(1972) & "  Module in")
        Call LogOut(MethodName, MethodName & "  Line 1970 , " & FuncCurrentLineNumberGet(1973) & "  Bank  = " & Bank)
        '======================================================================================================================
        '======================================================================================================================
        If FormMainReadyFLag = True Then
            ' The Ctrl state is kept in a field because ApplicationRun reads it later to decide
            ' the Excel /x switch.
            CtrlKeyClickFlag = False
            If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                CtrlKeyClickFlag = True
            End If
            Dim Index As Integer
            For Index = 0 To ButtonArray.Length - 1
                ' Comparing each element with sender is what turns the click into an Index; Exit
                ' For at the end stops the scan once the button has been handled.
                If ButtonArray(Index).Equals(sender) Then
                    '======================================================================================================================
                    '======================================================================================================================
                    Call LogOut(MethodName, MethodName & "  Line 1986 , " & FuncCurrentLineNumberGet(1989) & "  Index = " & Index & vbCrLf)
                    '======================================================================================================================
                    '======================================================================================================================
                    Me.Refresh()
                    ' The button is painted red and the form refreshed before the launch so the
                    ' click shows at once, and the 10 ms sleep lets that repaint appear; in the
                    ' launch branches ButtonBackColor later replaces the red with the On colour.
                    ButtonArray(Index).BackColor = Color.Red
                    Me.Refresh()
                    Threading.Thread.Sleep(10)
                    ' -------------------------------------------------
                    Bangou = Microsoft.VisualBasic.Right(Str(100 + Index), 2)
                    ' Bangou has two digits, so the slot is Bank*100+Bangou; for Bank "2" and
                    ' Index 5 (Bangou "05") it is 205. Path, file and parameter all come from that
                    ' same slot.
                    PathNameValue = PathArray(CInt(Val(Bank) * 100 + Val(Bangou)))
                    FileNameValue = FileArray(CInt(Val(Bank) * 100 + Val(Bangou)))
                    ParameterValue = ParameterArray(CInt(Val(Bank) * 100 + Val(Bangou)))
                    ' And binds tighter than Or, so this reads as Alt held, or an internal command
                    ' whose ButtonFile setting is "DateTimeAlarm"; either case opens the editor
                    ' instead of launching.
                    If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Or
                        (PathNameValue = "InternalCommand") And "DateTimeAlarm" = My.Settings.Item("ButtonFile" & Bank & Microsoft.VisualBasic.Right(Str(100 + CDbl(Bangou)), 2)) Then
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2001 , " & FuncCurrentLineNumberGet(2004) & vbCrLf)
                        '======================================================================================================================
                        FormButtonDataUpdate.TextBoxBank.Text = Bank
                        FormButtonDataUpdate.TextBoxBangou.Text = Bangou
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2009 , " & FuncCurrentLineNumberGet(2012) & "  " & vbCrLf & "UpdateInvalid = " & UpdateInvalid & vbCrLf)
                        '======================================================================================================================
                        UpdateInvalid = True
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2011 , " & FuncCurrentLineNumberGet(2014) & "  " & vbCrLf & "UpdateInvalid = " & UpdateInvalid & vbCrLf)
                        '======================================================================================================================
                        TimerInterval.Enabled = False
                        ' The main form hides while FormButtonDataUpdate is shown with this bank
                        ' and number filled in; the interval timer stays stopped and UpdateInvalid
                        ' has been set True before the switch.
                        Me.Hide()
                        FormButtonDataUpdate.Show()
                        Exit Sub
                        ' -------------------------------------------------
                    End If

                    '======================================================================================================================
                    ' ProcessName and the found flags below are the clicked button's own.
                    ProcessCheck(MethodName, Bank, Bangou)
                    ' A running process with the name ProcessCheck chose makes the first one found
                    ' a candidate for activation instead of a second start.
                    If System.Diagnostics.Process.GetProcessesByName(ProcessName).Length > 0 Then
                        Call LogOut(MethodName, MethodName & "  Line 2022 , " & FuncCurrentLineNumberGet(2025) & vbCrLf)
                        Dim MainProcess As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName(ProcessName)
                        ' Activation needs a non-shared process that ProcessCheck found, or a
                        ' shared process whose window title matched; mlock (in any case) and
                        ' chrome are not activated here and go to the launch branches.
                        If ((CommonProcess = False) And (ProcessFound = True) Or (CommonProcess = True) And (TitleFound = True)) And
                            LCase(ProcessName) <> "mlock" And ProcessName <> "chrome" Then
                            Try
                                ' AppActivate with the process Id brings that process forward; if
                                ' it fails only a message is shown and nothing is started.
                                AppActivate(MainProcess(0).Id)
                            Catch ex As Exception
                                DialogMessage = "~プロセスは見つかりましたが" & vbCrLf & vbCrLf &
                                                "    アクティブ化に失敗しました。"
                                TimerInterval.Enabled = False
                                DialogAnswer = MsgBox(DialogMessage, vbExclamation, DialogTitle)
                                TimerInterval.Enabled = True
                            End Try
                            '======================================================================================================================
                        ElseIf LCase(ProcessName) = "explorer" Then
                            Call ApplicationRun(MethodName & " 1/4", PathNameValue & "\" & FileNameValue, "")
                            Call ButtonBackColor(MethodName & " 1/6", "On", Index, ColorOnAlpha, ColorOnRed, ColorOnGreen, ColorOnBlue)

                            ' Switching TimerExplorer off and on restarts its countdown, and
                            ' TimerExplorerFlag records that an Explorer window was just opened.
                            TimerExplorer.Enabled = False
                            TimerExplorer.Enabled = True
                            TimerExplorerFlag = True
                        Else
                            Call ApplicationRun(MethodName & " 2/4", PathNameValue & "\" & FileNameValue, "")
                            Call ButtonBackColor(MethodName & " 2/6", "On", Index, ColorOnAlpha, ColorOnRed, ColorOnGreen, ColorOnBlue)
                        End If
                        '======================================================================================================================
                    ElseIf LCase(ProcessName) = "explorer" Then
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2066 , " & FuncCurrentLineNumberGet(2069) & vbCrLf)
                        '======================================================================================================================
                        Call ApplicationRun(MethodName & " 3/4", PathNameValue & "\" & FileNameValue, "")
                        Call ButtonBackColor(MethodName & " 3/6", "On", Index, ColorOnAlpha, ColorOnRed, ColorOnGreen, ColorOnBlue)
                        TimerExplorer.Enabled = False
                        TimerExplorer.Enabled = True
                        TimerExplorerFlag = True
                        '======================================================================================================================
                    ElseIf PathNameValue = "InternalCommand" Then
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2078 , " & FuncCurrentLineNumberGet(2081) & "  Bank = " & Bank & "  Bangou = " & Bangou.ToString & vbCrLf)
                        '======================================================================================================================
                        RunBangou = Microsoft.VisualBasic.Right(CStr(My.Settings.Item("ButtonFile" & Bank & Microsoft.VisualBasic.Right(Str(100 + CDbl(Bangou)), 2))), 1)
                        RunPathName = FuncEnvironmentVariableChange(MethodName, CType(My.Settings.Item("RunPath" & RunBangou), String), "RunPath" & RunBangou)
                        RunFileName = CType(My.Settings.Item("RunFile" & RunBangou), String)
                        RunParameter = CType(My.Settings.Item("RunParameter" & RunBangou), String)
                        ' ButtonFile is rewritten to "DateTimeRunOff" plus the same character
                        ' before the run; since that no longer equals "DateTimeAlarm", a later
                        ' plain click on this button is not sent to the editor by the test above.
                        My.Settings.Item("ButtonFile" & Bank & Microsoft.VisualBasic.Right(Str(100 + CDbl(Bangou)), 2)) = "DateTimeRunOff" & RunBangou
                        ' RunParameter is passed explicitly; if it is empty, ApplicationRun falls
                        ' back to ParameterArray for the current Bank and Bangou. This branch does
                        ' not call ButtonBackColor, so the button keeps the red from the click.
                        Call ApplicationRun(MethodName, RunPathName & "\" & RunFileName, RunParameter)
                        '======================================================================================================================
                    Else
                        '======================================================================================================================
                        Call LogOut(MethodName, MethodName & "  Line 2103 , " & FuncCurrentLineNumberGet(2106) & "  Bank = " & Bank & "  Bangou = " & Bangou.ToString & vbCrLf)
                        '======================================================================================================================
                        Call ApplicationRun(MethodName & " 4/4", PathNameValue & "\" & FileNameValue, "")
                        Call ButtonBackColor(MethodName & " 6/6", "On", Index, ColorOnAlpha, ColorOnRed, ColorOnGreen, ColorOnBlue)
                    End If

                    Cursor.Current = Cursors.Default
                    Exit For
                End If
            Next
            ' ApplicationCheck runs after every click handled while ready, including a click whose
            ' sender matched no button.
            Call ApplicationCheck(MethodName)
        End If
        Cursor.Current = Cursors.Default
    End Sub


    ' アプリケーション 起動
    Private Sub ApplicationRun(ByVal CallModule As String,
                               ByVal RunPathFileName As String,
                               ByVal RunParameterValue As String
                               )

        ' Checks the folder and file, then starts RunPathFileName as a shortcut, as a plain file,
        ' through a batch file for workbooks, or with a quoted parameter. Any failed check shows a
        ' message and returns without starting anything.
        Dim MethodName As String = ThisFormName & "." & System.Reflection.MethodBase.GetCurrentMethod().Name
        Dim RunParame As String
        Dim ExcelOnOff As String = ""
        If RunParameterValue = "" Then
            ' An empty argument means this button's own parameter: the slot is computed from the
            ' shared Bank and Bangou, so the caller must have set Bangou before the call.
            RunParame = ParameterArray(CInt(Val(Bank) * 100 + Val(Bangou)))
        Else
            RunParame = RunParameterValue
        End If
        ' 起動アプリケーション
        Dim RPath As String = Microsoft.VisualBasic.Left(RunPathFileName, InStrRev(RunPathFileName, "\", -1) - 1)
        ' The full name is split at its last backslash: "C:\Tools\app.exe" gives RPath "C:\Tools",
        ' RFile "app.exe" and extension "exe" from the last dot; a file name with no dot yields
        ' the whole name as RExtention.
        Dim RFile As String = Microsoft.VisualBasic.Right(RunPathFileName, Len(RunPathFileName) - InStrRev(RunPathFileName, "\", -1))
        Dim RExtention As String = Microsoft.VisualBasic.Right(RFile, Len(RFile) - InStrRev(RFile, ".", -1))

        ' RPath is empty when the only backslash is the first character, as when a blank path was
        ' joined with "\", e.g. "\app.exe".
        If RPath = "" Then
            DialogMessage = "RunPathName が未指定です。"
            TimerInterval.Enabled = False
            DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKOnly, DialogTitle)
            TimerInterval.Enabled = True
            Exit Sub
        End If
        If Directory.Exists(RPath) = False Then
            DialogMessage = "指定されたパスが見つかりません。 " & vbCrLf & vbCrLf & FuncFolderResolution(MethodName, RPath, "", 2, 2)
            TimerInterval.Enabled = False
            DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKOnly, DialogTitle)
            TimerInterval.Enabled = True
            Exit Sub
        End If
        If System.IO.File.Exists(RunPathFileName) = False Then
            DialogMessage = "指定されたファイルが見つかりません。 " & vbCrLf & vbCrLf & "パス名" & vbCrLf & FuncFolderResolution(MethodName, RPath, "", 2, 2) &
                                                                       vbCrLf & vbCrLf & "ファイル名" & vbCrLf & RFile
            ' When the exact file is missing, two common shortcut spellings in the same folder are
            ' looked for and named in the message as hints only; neither is started.
            If System.IO.File.Exists(RPath & "\" & RFile & ".lnk") = True Then
                DialogMessage = DialogMessage & vbCrLf & vbCrLf & "ただし、次のファイルは有ります。" & vbCrLf & vbCrLf & "ファイル名" & vbCrLf & RFile & ".lnk"
            End If
            If System.IO.File.Exists(RPath & "\" & RFile & " - ショートカット.lnk") = True Then
                DialogMessage = DialogMessage & vbCrLf & vbCrLf & "ただし、次のファイルは有ります。" & vbCrLf & vbCrLf & "ファイル名" & vbCrLf & RFile & ".lnk - ショートカット"
            End If
            TimerInterval.Enabled = False
            DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKOnly, DialogTitle)
            TimerInterval.Enabled = True
            Exit Sub
        End If

        ' Shortcuts are started with the parameter whatever its value, before any of the Excel or
        ' quoting logic below.
        If LCase(RExtention) = "lnk" Then
            ' The parameter is passed to the shortcut as its argument list.
            System.Diagnostics.Process.Start(RunPathFileName, RunParame)
        ElseIf RunParame = "" Then
            ' 相対パスの有る場合、実行ファイルが見つからない為ここでフルパスに変換。
            Dim Drive_Name As String = ""
            Dim Folder_Path As String = ""
            Dim ExecutePath As String = FuncFindExecutableFile(RunPathFileName)
            If ExecutePath <> "" Then
                Microsoft.VisualBasic.Right(ExecutePath, InStrRev(ExecutePath, CStr(Len(ExecutePath) - InStrRev(ExecutePath, "\", -1) + 1)))
            End If

            ' For workbooks, DifferentProcessExcel sets the default and a Ctrl-click inverts it:
            ' with the setting True "/x " is used unless Ctrl was held, with it False "/x " is
            ' used only when Ctrl was held.
            Select Case LCase(RExtention)
                Case "xls", "xlsm", "xlsx"
                    If CType(My.Settings.Item("DifferentProcessExcel"), Boolean) = True Then
                        If CtrlKeyClickFlag = True Then
                            ExcelOnOff = ""
                        Else
                            ExcelOnOff = "/x "
                        End If
                    Else
                        If CtrlKeyClickFlag = True Then
                            ExcelOnOff = "/x "
                        Else
                            ExcelOnOff = ""
                        End If
                    End If
            End Select

            If Drive_Name = "" And Folder_Path = "" Then
                ' Like the Select above, the extension is compared in lower case, so "BOOK.XLSX"
                ' also goes through the batch file.
                If LCase(RExtention) = "xls" OrElse LCase(RExtention) = "xlsm" OrElse LCase(RExtention) = "xlsx" Then
                    '======================================================================================================================
                    Dim BatFullName As String = ExecutePathName & "\" & ExecuteBaseName & ".ExcelBat.bat"
                    ' The batch file is written next to the program as the base name plus
                    ' ".ExcelBat.bat", overwritten on each launch, in Shift_JIS to match the
                    ' Japanese text in its title line.
                    Dim sw2 As New StreamWriter(BatFullName, False, Encoding.GetEncoding("Shift_JIS"))
                    sw2.WriteLine("@echo off")
                    sw2.WriteLine("")
                    sw2.WriteLine("color 0E")
                    sw2.WriteLine("")
                    sw2.WriteLine("title 個別プロセス Excel の起動")
                    sw2.WriteLine("echo.")
                    ' The echo lines go through BatchEscape so characters such as & or | in names
                    ' are printed instead of being run as commands.
                    sw2.WriteLine("echo   RunPathFileName = '" & BatchEscape(RunPathFileName) & "'")
                    sw2.WriteLine("echo       RunPathName = '" & BatchEscape(RPath) & "'")
                    sw2.WriteLine("echo       RunFileName = '" & BatchEscape(RFile) & "'")
                    sw2.WriteLine("echo         Parameter = '" & BatchEscape(RunParame) & "'")
                    sw2.WriteLine("echo.")

                    ' RunParame is always empty in this branch, so the command is excel, the
                    ' optional /x switch and the quoted workbook path; % is doubled because cmd
                    ' would otherwise read it as a variable reference.
                    sw2.WriteLine("echo   start excel " & ExcelOnOff & RunParame & " """ & RunPathFileName.Replace("%", "%%") & """")

                    sw2.WriteLine("echo.")
                    sw2.WriteLine("start excel " & ExcelOnOff & RunParame & " """ & RunPathFileName.Replace("%", "%%") & """")
                    ' timeout keeps the minimized console open for three seconds after start
                    ' returns.
                    sw2.WriteLine("timeout /t 3")
                    sw2.Close()
                    ' The batch file, not Excel itself, is the process started here, in a
                    ' minimized window.
                    System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo() _
                            With {.FileName = BatFullName, .WindowStyle = ProcessWindowStyle.Minimized})

                Else
                    Try
                        ' A non-workbook file without a parameter is started by its name alone; on
                        ' failure the message is shown and the form stays open, unlike the branch
                        ' with a parameter.
                        System.Diagnostics.Process.Start(RunPathFileName)
                    Catch ex As Exception
                        DialogMessage = "例外エラーが発生しました。" & vbCrLf & vbCrLf &
                                        "モジュール名  " & MethodName & vbCrLf & vbCrLf &
                                        "エラー行番号  1667" & vbCrLf & vbCrLf &
                                        ex.Message
                        TimerInterval.Enabled = False
                        DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKOnly, DialogTitle)
                        TimerInterval.Enabled = True
                    End Try
                End If

            End If
        Else
            ' Absolute paths (UNC "\\" or drive "X:\") that contain a space are wrapped in quotes
            ' so each stays one item, e.g. C:\My Docs\a.txt becomes "C:\My Docs\a.txt"; the
            ' parameter gets the same treatment below.
            If (Microsoft.VisualBasic.Left(RunPathFileName, 2) = "\\" Or Mid(RunPathFileName, 2, 2) = ":\") And InStr(RunPathFileName, " ") <> 0 Then
                RunPathFileName = """" & RunPathFileName & """"
            End If
            If (Microsoft.VisualBasic.Left(RunParame, 2) = "\\" Or Mid(RunParame, 2, 2) = ":\") And InStr(RunParame, " ") <> 0 Then
                RunParame = """" & RunParame & """"
            End If
            Try
                System.Diagnostics.Process.Start(RunPathFileName, RunParame)
            Catch ex As Exception
                DialogMessage = "起動に失敗しました。" & vbCrLf & vbCrLf &
                                "Run path file name" & vbCrLf & vbCrLf &
                                "Parameter" & vbCrLf & vbCrLf &
                                "Exception message" & vbCrLf &
                                ex.Message
                TimerInterval.Enabled = False
                DialogAnswer = MsgBox(DialogMessage, vbExclamation + vbOKOnly, DialogTitle)
                TimerInterval.Enabled = True
                ' A failed start with a parameter ends the session: after the message the main
                ' form is closed.
                Me.Close()
            End Try
        End If

        ' Focus moves to ButtonHidden after a start attempt, so the clicked button does not keep
        ' it; the early returns above skip this.
        ButtonHidden.Select()

    End Sub

    ' バッチファイルの echo 行で特殊文字をそのまま表示する
    Private Function BatchEscape(ByVal Text As String) As String
        ' Null or empty text is returned unchanged.
        If String.IsNullOrEmpty(Text) Then Return Text
        ' % is doubled first, and ^ is doubled before the other characters get their ^ prefix;
        ' doubling ^ later would also double the carets just added. Example: "a&b%" becomes
        ' "a^&b%%", which echo prints as "a&b%".
        Return Text.Replace("%", "%%").Replace("^", "^^").Replace("&", "^&").Replace("|", "^|").Replace("<", "^<").Replace(">", "^>")
    End Function

End Class
