' Tracks whether the network is available and whether the program assigned to a numbered slot is
' already running. The network handler recolors a status label when availability changes and
' brings the form to the front. ProcessCheck turns a bank and number pair into an index into
' shared arrays of paths, file names and parameters. It resets a set of shared result flags,
' checks that the target file exists, and looks for a matching running process. For Excel and
' Explorer it confirms a match by window title or by a process id kept in pIdArray, so later calls
' for the same slot can reuse that id.
Imports AsToyBox.ModuleInitialize
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub Network_NetworkAvailabilityChanged(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs)
        'ネットワーク有効無効切り替え

        Dim ThisMethodName As String
        ThisMethodName = Reflection.MethodBase.GetCurrentMethod.Name
        Dim StackName As String = ThisFormName & "." & ThisMethodName

        If e.IsNetworkAvailable Then
            LabelNetwork.Visible = True
            LabelNetwork.ForeColor = Color.LimeGreen
            LabelNetwork.BackColor = Color.FromKnownColor(KnownColor.Control)
        Else
            LabelNetwork.Visible = True
            LabelNetwork.ForeColor = Color.White
            LabelNetwork.BackColor = Color.Red
        End If

        Me.Refresh()
        Me.Show()
        ' Setting TopMost to True and then back to False raises the form above other windows once
        ' without leaving it pinned there.
        Me.TopMost = True
        Me.TopMost = False

    End Sub

    Public Sub ProcessCheck(ByVal CallModule As String, _
                            ByVal BankValue As String, _
                            ByVal BangouValue As String)
        'プロセスの生存チェックとタイトル取得
        '入力
        'ExtensionValue
        '返却
        'ProcessFound、ProcessName

        Dim ThisMethodName As String
        ThisMethodName = Reflection.MethodBase.GetCurrentMethod.Name
        Dim StackName As String = ThisFormName & "." & ThisMethodName

        Dim ExistBool As Boolean

        Dim objAllProcess As Process = Nothing

        Dim BANGOU As Integer

        ExistBool = False

        ' Example: bank "2" and number "5" give 2*100+5 = 205. Val returns 0 for text that is not
        ' numeric, so an empty bank with number "7" gives index 7.
        BANGOU = (Val(BankValue) * 100) + Val(BangouValue)
        ProcessName = FileArray(BANGOU)
        PathNameValue = PathArray(BANGOU)
        FileNameValue = FileArray(BANGOU)
        ParameterValue = ParameterArray(BANGOU)


        ' These shared results are cleared on every call, so callers never see values left over
        ' from a previous slot.
        ExtensionValue = ""
        ProcessTitle = ""
        CommonProcess = False
        ProcessFound = False
        TitleFound = False
        PathFileExists = False
        ParameterExists = False

        If PathNameValue <> "" Or FileNameValue <> "" Then

            ProcessFound = False
            TitleFound = False


            PathFileExists = File.Exists(PathNameValue & "\" & FileNameValue)

            ' A nonempty parameter is treated as a file path and counts only if that file exists.
            If ParameterValue = "" Then
                ParameterExists = False
            ElseIf ParameterExists = False Then
                If InStr(ParameterValue, " ") <> 0 Then
                    ParameterExists = File.Exists(ParameterValue)
                Else
                    ParameterExists = File.Exists(ParameterValue)
                End If
            End If


            If PathFileExists = True Or ParameterExists = True Then

                ' Example: "Book1.xlsx" gives ProcessName "Book1" and ExtensionValue "xlsx". Only
                ' the text after the last dot becomes the extension, so "a.b.xls" gives "a.b" and
                ' "xls".
                If InStr(ProcessName, ".") <> 0 Then
                    ExtensionValue = ProcessName
                    ProcessName = Microsoft.VisualBasic.Left(ProcessName, InStrRev(ProcessName, ".") - 1)
                    ExtensionValue = LCase(Microsoft.VisualBasic.Right(ExtensionValue, Len(ExtensionValue) - InStrRev(ExtensionValue, ".")))
                End If

                ' Excel workbooks are looked up under the Excel process name rather than under the
                ' workbook name.
                Select Case LCase(ExtensionValue)
                    Case "xls", "xlsm", "xlsx"
                        ProcessName = "excel"
                End Select


                ' When no process has this name, ProcessFound stays False and nothing further is
                ' checked.
                If Process.GetProcessesByName(ProcessName).Length <= 0 Then
                    'プロセス確認
                Else

                    ProcessFound = True
                    ' Only Excel and Explorer go on to the title check. For any other running
                    ' process the method returns with ProcessFound True and CommonProcess False.
                    Select Case LCase(ProcessName)
                        Case "excel.exe", "explorer.exe"
                            DialogMessage = "ProcessCheck excel.exe Or explorer.exe"
                            ' The timer is paused while the message box is open and then
                            ' re-enabled before the form closes.
                            TimerInterval.Enabled = False
                            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)
                            TimerInterval.Enabled = True
                            Me.Close()
                            Exit Sub
                        Case "excel", "explorer"
                            'Do Nothing
                        Case Else
                            Exit Sub
                    End Select

                    CommonProcess = True


                    ' A zero entry means no process id is recorded for this slot, so windows are
                    ' matched by title instead.
                    If pIdArray(BANGOU) = 0 Then

                        '書き込み中の場合、タイトルで対応
                        For Each objAllProcess In
                            Process.GetProcesses()

                            ' Processes with no main window title are skipped, because they have
                            ' no title to match.
                            If objAllProcess.MainWindowTitle.Length = 0 Then
                                Continue For
                            End If

                            'タイトル取得
                            'プロセス判定
                            Select Case LCase(objAllProcess.ProcessName)
                                Case "excel"

                                    '起動中のExcelファイルの先頭からタイトルに載せるファイル名の長さ分のタイトル
                                    ProcessTitle = Microsoft.VisualBasic.Left(objAllProcess.MainWindowTitle, Len(FileNameValue))
                                    ' Excel titles begin with the workbook name, so only that many
                                    ' leading characters are compared, ignoring case. For example,
                                    ' file "Book1.xlsx" matches the title "Book1.xlsx - Excel".
                                    If FileNameValue <> "" And LCase(FileNameValue) = LCase(ProcessTitle) Then
                                        TitleFound = True
                                    End If
                                Case "explorer"
                                    'explorerのタイトルはフォルダのフルパス
                                    ProcessTitle = objAllProcess.MainWindowTitle

                                    ' Explorer titles are compared with the whole parameter. The
                                    ' first matching window records its id, and the pIdArray check
                                    ' stops later windows from overwriting it.
                                    If ParameterValue <> "" And LCase(ParameterArray(BANGOU)) = LCase(ProcessTitle) And pIdArray(BANGOU) = 0 Then
                                        TitleFound = True
                                        pIdArray(BANGOU) = objAllProcess.Id
                                    End If
                            End Select

                        Next

                    Else
                        ' With an id recorded, the slot counts as open only if a titled process
                        ' with that id still exists.
                        ExistBool = False
                        For Each objAllProcess In
                            Process.GetProcesses()

                            If objAllProcess.MainWindowTitle.Length = 0 Then
                                Continue For
                            End If

                            If Not objAllProcess.Id = pIdArray(BANGOU) Then
                            Else
                                ExistBool = True
                                TitleFound = True
                            End If

                        Next

                        ' If the recorded process is gone, the id is cleared so the next call
                        ' falls back to matching by title.
                        If ExistBool = False Then
                            TitleFound = False
                            pIdArray(BANGOU) = 0
                        End If

                    End If

                End If

            End If

        End If

    End Sub

End Class
