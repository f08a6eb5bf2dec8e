''' <summary>
''' Reads the process command line in two passes over the same argument array. In each pass, element
''' zero yields the executable's drive letter, folder, file name and base name, and each later
''' argument is matched against known switches that set module-level flags or change My.Settings
''' values. The first pass applies switches without any message. The second repeats them and also
''' builds the help texts and handles help, /Setting=, the button switches and unrecognized
''' arguments. Both passes append every argument to CommandLineArgumentAll, which is cleared between
''' them.
''' </summary>
Module ModuleStartParameterAcquisition
    Sub StartParameterAcquisition(ByVal CallModule As String)

        Dim ThisMethod As String = System.Reflection.MethodBase.GetCurrentMethod().Name()

        ' Records the file path of the per-user configuration; OpenExeConfiguration is used here
        ' only to resolve that path.
        UserConfigPathFile = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath                ' ユーザー設定

        Dim Counter As Integer = 0

        Dim CommandLineArgs() As String = System.Environment.GetCommandLineArgs        ' コマンドライン引数を文字列配列 CommnadLineArgs に格納（０番目は実行ファイル名）

        Counter = 0

        For Each TempArg As String In CommandLineArgs

            If Counter = 0 Then

                ' A second character of ':' marks a drive-letter path such as 'C:\Tools\App.exe'
                ' and keeps 'C'; a UNC or relative path leaves ExecuteDriveName as it was.
                If Mid(TempArg, 2, 1) = ":" Then
                    ExecuteDriveName = Left(TempArg, 1)
                End If

                ExecutePathFileName = TempArg
                ' Example: "C:\Tools\App.exe" gives path "C:\Tools", file "App.exe" and base name
                ' "App". A bare "App" gives an empty path and the base name "App".
                ExecutePathName = Left(ExecutePathFileName, Math.Max(InStrRev(ExecutePathFileName, "\") - 1, 0))
                ' Len minus InStrRev keeps everything after the last backslash; with no backslash
                ' InStrRev returns 0, so the whole string is kept.
                ExecuteFileName = Right(ExecutePathFileName, Len(ExecutePathFileName) - InStrRev(ExecutePathFileName, "\"))
                ExecuteBaseName = IO.Path.GetFileNameWithoutExtension(ExecuteFileName)

            Else

                ' Switches are compared upper-cased, so '/show', '/Show' and '/SHOW' all match;
                ' each Case lists the short form and the long form.
                Select Case UCase(TempArg)

                    ' Sets the positions of all four forms to 300,300 in My.Settings; this case
                    ' makes no Save call of its own.
                    Case "/F", UCase("/FormPositionReset")

                        My.Settings.FormMain_Left = 300

                        My.Settings.FormMain_Top = 300

                        My.Settings.FormSetting_Left = 300

                        My.Settings.FormSetting_Top = 300

                        My.Settings.FormGuide_Left = 300

                        My.Settings.FormGuide_Top = 300

                        My.Settings.FormAdmin_Left = 300

                        My.Settings.FormAdmin_Top = 300

                    Case UCase("/FFS"), UCase("/FormMainFittingSet")

                        FormMainFittingSetFlag = True

                    Case UCase("/FF=True"), UCase("/FormMainFitting=True")

                        ' /FF=True and /FF=False write and save the setting at once, so the choice
                        ' carries over to later starts even if no other switch follows.
                        My.Settings.FormMainFitting = True
                        My.Settings.Save()

                    Case UCase("/FF=False"), UCase("/FormMainFitting=False")

                        My.Settings.FormMainFitting = False
                        My.Settings.Save()


                    Case UCase("/FormSetting=Show")

                        FormSettingShowFlag = True

                    Case UCase("/FormShadow=False")

                        My.Settings.FormShadow = False
                        My.Settings.Save()

                    Case UCase("/FormShadow=True")

                        My.Settings.FormShadow = True
                        My.Settings.Save()

                    Case "/S", UCase("/Show")

                        ShowMode = True

                    Case "/SDG", UCase("/SpecialDirectryGet") ' 起動パラメータ

                        SpecialDirectryGetFlag = True

                    Case "/EVG", UCase("/EnvironmentVariableGet") ' 起動パラメータ

                        EnvironmentVariableGetFlag = True

                    Case Else

                        ' Unlike the Case list, /LogOut and /LogDebugOut are compared against the
                        ' raw argument, so '/logout' does not match.
                        If TempArg = "/LogOut" Then

                            LogOutFlag = True

                        ElseIf TempArg = "/LogDebugOut" Then

                            LogDebugOutFlag = True

                        ElseIf Left(UCase(TempArg), 11) = UCase("/ShadowDot=") Then

                            ' 11 is the length of '/ShadowDot='; Right keeps the remainder, so
                            ' '/ShadowDot=3' gives '3', which is both kept in ShadowDot and saved.
                            ShadowDot = Right(TempArg, Len(TempArg) - 11)
                            My.Settings.ShadowDot = ShadowDot
                            My.Settings.Save()

                        ElseIf Left(UCase(TempArg), 18) = UCase("/Admin_CursorName=") Then

                            ' 18 is the length of '/Admin_CursorName='; the cursor name is stored
                            ' in My.Settings without a Save call in this branch.
                            My.Settings.CursorName = Right(TempArg, Len(TempArg) - 18)

                        End If

                End Select

                ' Every argument after element zero, recognized or not, is appended with a
                ' trailing space, so '/S /F' builds '/S /F '.
                CommandLineArgumentAll = CommandLineArgumentAll & TempArg & " " ' 元に戻すためのスペース

            End If


            Counter = Counter + 1


        Next

        Counter = 0
        ' Because the first pass has already run, every flag and saved setting from all arguments,
        ' including those after a help switch, is in effect before the second pass can show help
        ' and end. Clearing the string keeps it from holding each argument twice.
        CommandLineArgumentAll = ""

        For Each TempArg As String In CommandLineArgs

            If Counter = 0 Then

                If Mid(TempArg, 2, 1) = ":" Then
                    ExecuteDriveName = Left(TempArg, 1)
                End If

                ExecutePathFileName = TempArg
                ExecutePathName = Left(ExecutePathFileName, Math.Max(InStrRev(ExecutePathFileName, "\") - 1, 0))
                ExecuteFileName = Right(ExecutePathFileName, Len(ExecutePathFileName) - InStrRev(ExecutePathFileName, "\"))
                ExecuteBaseName = IO.Path.GetFileNameWithoutExtension(ExecuteFileName)

                ' HelpMessage uses ExecuteFileName, so the usage line names the executable as
                ' launched; element zero is always visited first, so the text exists before any
                ' help or unrecognized-switch message uses it.
                HelpMessage = "タスクトレイに常駐するランチャーソフトです。" & vbNewLine & "" & vbNewLine & "    ボタンの登録が非常に面倒です。" & vbNewLine & "" & vbNewLine & ExecuteFileName & " [ /Show ] [ /F ] [ /H ] " & vbNewLine & "" & vbNewLine & "/S  または  /Show" & vbNewLine & "    起動時にフォームを表示したままにします。" & vbNewLine & "" & vbNewLine & "/F  または  /FormPositionReset" & vbNewLine & "    フォームの表示位置をリセットします。" & vbNewLine & "" & vbNewLine & "/H  または  /Help  /?" & vbNewLine & "    簡易説明を表示します。（この画面）"

                ' FormGuideMessage is only assigned here; besides the help switches it also
                ' describes /FormSetting and the 300,300 reset position.
                FormGuideMessage = vbNewLine & " タスクトレイに常駐するランチャーソフトです。" & vbNewLine & "" & vbNewLine & "     アプリの登録が非常に面倒です。" & vbNewLine & "" & vbNewLine & "" & vbNewLine & "" & vbNewLine & " 起動パラメータ" & vbNewLine & "" & vbNewLine & "     " & ExecuteFileName & " [ /Show ] [ /F ] [ /H ] " & vbNewLine & "" & vbNewLine & "     /Show" & vbNewLine & "" & vbNewLine & "         起動時にフォームを表示したままにします。" & vbNewLine & "" & vbNewLine & "     /FormSetting" & vbNewLine & "" & vbNewLine & "         FormSetting を表示します。" & vbNewLine & "" & vbNewLine & "     /F  または  /FormPositionReset" & vbNewLine & "" & vbNewLine & "         フォームの表示位置をリセットします。" & vbNewLine & "" & vbNewLine & "         フォーム左上が、画面の左から300、上から300の位置に表示されます。" & vbNewLine & "" & vbNewLine & "     /H  または  /Help  /?" & vbNewLine & "" & vbNewLine & "         簡易説明を表示します。"

            Else

                Select Case UCase(TempArg)

                    Case "/F", UCase("/FormPositionReset")

                        My.Settings.FormMain_Left = 300

                        My.Settings.FormMain_Top = 300

                        My.Settings.FormSetting_Left = 300

                        My.Settings.FormSetting_Top = 300

                        My.Settings.FormGuide_Left = 300

                        My.Settings.FormGuide_Top = 300

                        My.Settings.FormAdmin_Left = 300

                        My.Settings.FormAdmin_Top = 300

                    Case "/?", "/H", UCase("/Help")     ' ヘルプメッセージを表示してアプリケーションを終了する

                        ' The help text is built in this pass, so it is shown here. End stops the
                        ' process at once, so switches after the help switch are never read.
                        MsgBox(HelpMessage, vbOKOnly Or vbInformation, DialogTitle)

                        End

                    Case UCase("/FF=True"), UCase("/FormMainFitting=True")

                        My.Settings.FormMainFitting = True
                        My.Settings.Save()

                    Case UCase("/FF=False"), UCase("/FormMainFitting=False")

                        My.Settings.FormMainFitting = False
                        My.Settings.Save()

                    Case UCase("/FFS"), UCase("/FormMainFittingSet")

                        FormMainFittingSetFlag = True

                    Case UCase("/FormSetting=Show")

                        FormSettingShowFlag = True

                    ' /ButtonAdmin=True and /ButtonGuide=True are recognized only in this pass and
                    ' have no =False form, so these flags can only be turned on.
                    Case UCase("/ButtonAdmin=True")

                        ButtonAdminFlag = True

                    Case UCase("/ButtonGuide=True")

                        ButtonGuideFlag = True

                    Case UCase("/FormShadow=False")

                        My.Settings.FormShadow = False
                        My.Settings.Save()

                    Case UCase("/FormShadow=True")

                        My.Settings.FormShadow = True
                        My.Settings.Save()

                    Case "/S", UCase("/Show")

                        ShowMode = True

                    Case "/SDG", UCase("/SpecialDirectryGet") ' 起動パラメータ

                        SpecialDirectryGetFlag = True

                    Case "/EVG", UCase("/EnvironmentVariableGet") ' 起動パラメータ

                        EnvironmentVariableGetFlag = True

                    Case Else

                        If TempArg = "/LogOut" Then

                            LogOutFlag = True

                        ElseIf TempArg = "/LogDebugOut" Then

                            LogDebugOutFlag = True

                        ElseIf Left(UCase(TempArg), 9) = UCase("/Setting=") Then

                            ' /Setting= is recognized only in this pass; the text after its
                            ' 9-character prefix is passed, together with this method's name, to
                            ' SettingStartUpSave.
                            Call SettingStartUpSave(ThisMethod, Right(TempArg, Len(TempArg) - 9))

                        ElseIf Left(UCase(TempArg), 11) = UCase("/ShadowDot=") Then

                            ShadowDot = Right(TempArg, Len(TempArg) - 11)
                            My.Settings.ShadowDot = ShadowDot
                            My.Settings.Save()

                        ElseIf Left(UCase(TempArg), 18) = UCase("/Admin_CursorName=") Then

                            My.Settings.CursorName = Right(TempArg, Len(TempArg) - 18)

                        Else

                            ' An unrecognized argument only shows a notice followed by the help
                            ' text; parsing then continues with the next argument, and the
                            ' argument is still appended to CommandLineArgumentAll.
                            MsgBox("起動パラメータ " & vbNewLine & "" & vbNewLine & "    '" & TempArg & "'" & vbNewLine & "" & vbNewLine & "        が判別できません。" & vbNewLine & "" & vbNewLine & "無視して続行します。" & vbNewLine & vbNewLine & HelpMessage, vbOKOnly Or vbInformation, DialogTitle)

                        End If

                End Select

                CommandLineArgumentAll = CommandLineArgumentAll & TempArg & " " ' 元に戻すためのスペース

            End If

            Counter = Counter + 1

        Next
    End Sub
End Module
