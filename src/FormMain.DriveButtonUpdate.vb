' Refreshes the text, colors and fonts of the form's drive and shared-folder boxes to show which
' drive letters and network paths exist right now. Which boxes change depends on the exact form
' width. At FormWidthMin only the two single drive boxes change. At FormWidthMax the per-letter
' box array and the three shared-folder boxes change. Each color comes from a My.Settings string
' passed to ColorBunri, and the next FromArgb reads the shared ColorRed, ColorGreen and ColorBlue
' fields, so each ColorBunri call must come directly before the FromArgb that uses its result.
Imports System.IO
Imports System.Reflection

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'ドライブの物理的存在の有無確認に使う変数
    Private Sub DriveButtonUpdate(ByVal CallModule As String)
        ' Caller tag made of the form name and this method's name; it goes to every ColorBunri
        ' call along with the settings key being read.
        Dim CallModuleThis As String = ThisFormName & "." & MethodBase.GetCurrentMethod.Name

        ' Select Case tests for equality, so a width that matches neither the minimum nor the
        ' maximum leaves every box as it was.
        Select Case Me.Width
            Case FormWidthMin 'テキストボックスの文字列表示のためのドライブボタン（挽回処理）状態
                ' Drive1Letter is a list of candidate letters tried in order; an empty list leaves
                ' TextBoxDrive1 untouched.
                If Drive1Letter <> "" Then
                    ' Reset to the neutral color first, so if no listed letter exists the box ends
                    ' up Control-colored while its text and fore color keep their earlier values.
                    TextBoxDrive1.BackColor = Color.FromKnownColor(KnownColor.Control)
                    For DriveIchi = 1 To Len(Drive1Letter)
                        ' Drive1 is overwritten on each try, so after a loop with no match it
                        ' holds the last letter tried, e.g. "Q:" for a list ending in Q.
                        Drive1 = Mid(Drive1Letter, DriveIchi, 1) & ":"
                        ' Only the first listed letter whose root directory exists is shown, and
                        ' Exit For stops the search there.
                        If Directory.Exists(Drive1 & "\") Then
                            TextBoxDrive1.Text = Drive1
                            ' Positions 1 to 5 have their own color settings keyed by position,
                            ' e.g. the third letter reads Drive1ForeColor3 and Drive1BackColor3; a
                            ' match at position 6 or later gets white on red.
                            If DriveIchi <= 5 Then
                                ' If either setting of the pair is empty, both are ignored and
                                ' black on lime is used, so a half-filled pair never mixes a
                                ' configured color with a default.
                                If My.Settings.Item("Drive1ForeColor" & DriveIchi.ToString) = "" Or My.Settings.Item("Drive1BackColor" & DriveIchi.ToString) = "" Then
                                    TextBoxDrive1.ForeColor = Color.Black
                                    TextBoxDrive1.BackColor = Color.Lime
                                Else
                                    'ForeColor設定
                                    ColorBunri(CallModuleThis, "Drive1ForeColor" & DriveIchi.ToString, My.Settings.Item("Drive1ForeColor" & DriveIchi.ToString))
                                    ' Alpha 255 makes the color opaque; the red, green and blue
                                    ' values are the ones ColorBunri just produced for the
                                    ' ForeColor key, and the next call replaces them.
                                    TextBoxDrive1.ForeColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                                    'BackColor設定
                                    ColorBunri(CallModuleThis, "Drive1BackColor" & DriveIchi.ToString, My.Settings.Item("Drive1BackColor" & DriveIchi.ToString))
                                    TextBoxDrive1.BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                                End If
                            Else
                                TextBoxDrive1.ForeColor = Color.White
                                TextBoxDrive1.BackColor = Color.Red
                            End If
                            Exit For
                        End If
                    Next
                End If
                ' Same search as for the first box, using Drive2Letter, the Drive2 settings keys
                ' and TextBoxDrive2; the two searches are independent, so both boxes may show the
                ' same letter if it appears in both lists.
                If Drive2Letter <> "" Then
                    TextBoxDrive2.BackColor = Color.FromKnownColor(KnownColor.Control)
                    For DriveIchi = 1 To Len(Drive2Letter)
                        Drive2 = Mid(Drive2Letter, DriveIchi, 1) & ":"
                        If Directory.Exists(Drive2 & "\") Then
                            TextBoxDrive2.Text = Drive2
                            If DriveIchi <= 5 Then
                                If My.Settings.Item("Drive2ForeColor" & DriveIchi.ToString) = "" Or My.Settings.Item("Drive2BackColor" & DriveIchi.ToString) = "" Then
                                    TextBoxDrive2.ForeColor = Color.Black
                                    TextBoxDrive2.BackColor = Color.Lime
                                Else
                                    'ForeColor設定
                                    ColorBunri(CallModuleThis, "Drive2ForeColor" & DriveIchi.ToString, My.Settings.Item("Drive2ForeColor" & DriveIchi.ToString))
                                    TextBoxDrive2.ForeColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                                    'BackColor設定
                                    ColorBunri(CallModuleThis, "Drive2BackColor" & DriveIchi.ToString, My.Settings.Item("Drive2BackColor" & DriveIchi.ToString))
                                    TextBoxDrive2.BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                                End If
                            Else
                                TextBoxDrive2.ForeColor = Color.White
                                TextBoxDrive2.BackColor = Color.Red
                            End If
                            Exit For
                        End If
                    Next
                End If
            Case FormWidthMax 'ドライブボタン状態
                Dim DriveOnForeColor As String = ""
                Dim DriveOnBackColor As String = ""
                Dim DriveOffForeColor As String = ""
                Dim DriveOffBackColor As String = ""

                ' Indexes 0 to 25 are the letters A to Z, one for each box in TextBoxDriveArray.
                For DriveNumber = 0 To DriveLetterLength - 1
                    'AからZ番目なのか、0から25番目なのか、Letter（文字）をNumber（数字）に変換
                    DriveLetter = Chr(DriveNumber + 64 + 1)
                    'Letterが示すドライブの物理的存在の有無確認
                    DriveReady = Directory.Exists(DriveLetter & ":\")
                    'DriveReadyが存在しているなら、
                    If DriveReady = True Then
                        ' Settings keys end with the letter, e.g. drive C reads DriveOnForeColorC
                        ' and DriveOnBackColorC; the strings are kept in locals because the font
                        ' choice below compares them.
                        DriveOnForeColor = My.Settings.Item("DriveOnForeColor" & DriveLetter)
                        DriveOnBackColor = My.Settings.Item("DriveOnBackColor" & DriveLetter)
                        'ForeColor設定
                        ColorBunri(CallModuleThis, "DriveOnForeColor" & DriveLetter, DriveOnForeColor)
                        ' TextBoxDriveArray is indexed by DriveNumber, so it must hold at least
                        ' DriveLetterLength boxes in A-to-Z order.
                        TextBoxDriveArray(DriveNumber).ForeColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                        'BackColor設定
                        ColorBunri(CallModuleThis, "DriveOnBackColor" & DriveLetter, DriveOnBackColor)
                        TextBoxDriveArray(DriveNumber).BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                        ' Regular weight only when the pair is exactly WindowText on Control,
                        ' compared case-insensitively; any other combination is drawn bold.
                        If UCase(DriveOnForeColor) = UCase("WindowText") And UCase(DriveOnBackColor) = UCase("Control") Then
                            TextBoxDriveArray(DriveNumber).Font = New Font("ＭＳ ゴシック", 9)
                        Else
                            TextBoxDriveArray(DriveNumber).Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                        End If
                    Else 'Letterが示すドライブの物理的存在が無いなら、
                        ' Absent drives read the separate Off keys, e.g. DriveOffBackColorZ, so
                        ' present and absent letters are colored independently.
                        DriveOffForeColor = My.Settings.Item("DriveOffForeColor" & DriveLetter)
                        DriveOffBackColor = My.Settings.Item("DriveOffBackColor" & DriveLetter)
                        'ForeColor設定
                        ColorBunri(CallModuleThis, "DriveOffForeColor" & DriveLetter, DriveOffForeColor)
                        TextBoxDriveArray(DriveNumber).ForeColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                        'BackColor設定
                        ColorBunri(CallModuleThis, "DriveOffBackColor" & DriveLetter, DriveOffBackColor)
                        TextBoxDriveArray(DriveNumber).BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                        ' Same font rule as for present drives, applied to the Off color pair.
                        If UCase(DriveOffForeColor) = UCase("WindowText") And UCase(DriveOffBackColor) = UCase("Control") Then
                            TextBoxDriveArray(DriveNumber).Font = New Font("ＭＳ ゴシック", 9)
                        Else
                            TextBoxDriveArray(DriveNumber).Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                        End If
                    End If
                Next

                ' An empty name shows the placeholder text and disables the box, with no path
                ' check and no change to its background.
                If My.Settings.Item("SharedFolder1Name") = "" Then
                    TextBoxSharedFolderName1.Text = "Shared\1"
                    TextBoxSharedFolderName1.Enabled = False
                Else
                    TextBoxSharedFolderName1.Text = My.Settings.Item("SharedFolder1Name")
                    TextBoxSharedFolderName1.Enabled = True
                    ' The name is used as a UNC path, e.g. server\share becomes \\server\share\;
                    ' Directory.Exists returns False instead of throwing when the share can't be
                    ' reached, which leads to the Control background below.
                    DriveReady = Directory.Exists("\\" & TextBoxSharedFolderName1.Text & "\")
                    If DriveReady = True Then
                        ' Only a reachable share gets the configured SharedFolder1BackColor; the
                        ' box's fore color is never set here.
                        ColorBunri(CallModuleThis, "SharedFolder1BackColor", My.Settings.Item("SharedFolder1BackColor"))
                        TextBoxSharedFolderName1.BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                    Else
                        TextBoxSharedFolderName1.BackColor = Color.FromKnownColor(KnownColor.Control)
                    End If
                End If
                ' The second shared folder follows the same rules with its own settings keys and
                ' the placeholder Shared\2.
                If My.Settings.Item("SharedFolder2Name") = "" Then
                    TextBoxSharedFolderName2.Text = "Shared\2"
                    TextBoxSharedFolderName2.Enabled = False
                Else
                    TextBoxSharedFolderName2.Text = My.Settings.Item("SharedFolder2Name")
                    TextBoxSharedFolderName2.Enabled = True
                    DriveReady = Directory.Exists("\\" & TextBoxSharedFolderName2.Text & "\")
                    If DriveReady = True Then
                        ColorBunri(CallModuleThis, "SharedFolder2BackColor", My.Settings.Item("SharedFolder2BackColor"))
                        TextBoxSharedFolderName2.BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                    Else
                        TextBoxSharedFolderName2.BackColor = Color.FromKnownColor(KnownColor.Control)
                    End If
                End If
                ' The third shared folder follows the same rules with its own settings keys and
                ' the placeholder Shared\3.
                If My.Settings.Item("SharedFolder3Name") = "" Then
                    TextBoxSharedFolderName3.Text = "Shared\3"
                    TextBoxSharedFolderName3.Enabled = False
                Else
                    TextBoxSharedFolderName3.Text = My.Settings.Item("SharedFolder3Name")
                    TextBoxSharedFolderName3.Enabled = True
                    DriveReady = Directory.Exists("\\" & TextBoxSharedFolderName3.Text & "\")
                    If DriveReady = True Then
                        ColorBunri(CallModuleThis, "SharedFolder3BackColor", My.Settings.Item("SharedFolder3BackColor"))
                        TextBoxSharedFolderName3.BackColor = Color.FromArgb(255, ColorRed, ColorGreen, ColorBlue)
                    Else
                        TextBoxSharedFolderName3.BackColor = Color.FromKnownColor(KnownColor.Control)
                    End If
                End If
        End Select
    End Sub
#Region "コントロール"
#End Region

End Class
