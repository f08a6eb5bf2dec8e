'**********************************************************************************
'*     Module_Environment_Variable
'**********************************************************************************
Option Strict Off
Option Explicit On

Imports System
Imports System.Management
Imports System.Collections
Imports System.IO
Imports System.Math
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices


Module ModuleEnvironmentVariableGet


    ''' <summary>
    ''' Reads the process, machine and user environment variables into rows 1, 2 and 3 of two
    ''' parallel arrays, one for names and one for values, using FormMain.ListBoxSort to sort each
    ''' scope, then writes one report block per scope through LogOut. Drive-letter values, and each
    ''' entry of Path, PATHEXT and PSModulePath, get a flag: O if a directory or file exists there,
    ''' X if not, and - when no check is made.
    ''' </summary>
    Sub EnvironmentVariableGet(ByVal CallModule As String)
        '**********************************************************************************
        '*     環境変数一覧設定
        '**********************************************************************************
        '
        '引数　　：CallModule          I   コール元モジュール名
        '戻り値　：なし
        '
        '機能説明：
        '
        '備考　　：
        '
        '**********************************************************************************

        Dim FuncName As String = System.Reflection.MethodBase.GetCurrentMethod.Name

        '******************************************************************************
        '       Initialize Local Variables
        '******************************************************************************
        Dim strEnvironmentName As String = ""
        Dim strEnvironmentValue As String = ""
        Dim DrctFlag As String = ""
        Dim PathExtensionFlag As Boolean = False
        ' The caller's LogOutFlag is saved here and put back at the very end, while it is forced
        ' True for the whole report.
        Dim TmpLogOutFlag As Boolean = LogOutFlag

        LogOutFlag = True

        '******************************************************************************
        '       Initialize Variables
        '******************************************************************************
        Dim I As Integer = 0
        ' Entries go in slots 1 to 200 of each row, since K starts at 1 and column 0 is never
        ' written; a scope with more than 200 variables would raise an IndexOutOfRangeException.
        Dim MaxPath As Integer = 200                     'データ最大数

        '**********************************************************************************
        '   変数の宣言
        '**********************************************************************************
        Dim ArrayEnvironment(0 To 3, 0 To MaxPath) As String
        Dim ArrayEnvironmentValue(0 To 3, 0 To MaxPath) As String
        Dim K As Integer = 0

        I = 1
        K = 0
        'ソートを解除
        FormMain.ListBoxSort.Items.Clear()
        ' Sorting is switched off while filling so items go in as enumerated, and setting Sorted
        ' to True afterwards sorts them all at once; clearing first keeps the previous scope's
        ' items out.
        FormMain.ListBoxSort.Sorted = False

        'プロセス環境変数を取得する
        '現在のスレッド内に存在する環境変数を列挙する
        With Environment.GetEnvironmentVariables().GetEnumerator
            Do While .MoveNext
                ' With Option Strict Off, envInfo is an Object, so Key and value below are
                ' resolved by late binding at run time.
                Dim envInfo = .Current

                ' Each item is the name padded or cut to exactly 64 characters, followed by the
                ' value, so the sort orders by name and the value always starts at character 65.
                ' Example: TEMP becomes TEMP plus 60 spaces, then its value; a name longer than 64
                ' characters loses its tail.
                FormMain.ListBoxSort.Items.Add(Microsoft.VisualBasic.Left(CStr(envInfo.Key & Space(64)), 64) & envInfo.value)
            Loop
        End With

        'ソートを設定 
        FormMain.ListBoxSort.Sorted = True
        K = 0
        For Each ListName As Object In FormMain.ListBoxSort.Items
            K = K + 1
            ' Trim strips the padding from the name, and Right with the length minus 64 returns
            ' the value unchanged, including any leading spaces.
            ArrayEnvironment(I, K) = Trim(Microsoft.VisualBasic.Left(ListName, 64))
            ArrayEnvironmentValue(I, K) = Microsoft.VisualBasic.Right(ListName, Microsoft.VisualBasic.Len(ListName) - 64)
        Next ListName

        'システム環境変数を取得する
        I = 2
        K = 0
        'ソートを解除
        FormMain.ListBoxSort.Items.Clear()
        FormMain.ListBoxSort.Sorted = False

        '現在のスレッド内に存在する環境変数を列挙する
        With Environment.GetEnvironmentVariables(EnvironmentVariableTarget.Machine).GetEnumerator
            Do While .MoveNext
                Dim envInfo As DictionaryEntry = .Current

                K = K + 1
                FormMain.ListBoxSort.Items.Add(Microsoft.VisualBasic.Left(CStr(envInfo.Key & Space(64)), 64) & envInfo.Value)

            Loop
        End With

        'ソートを設定 
        FormMain.ListBoxSort.Sorted = True
        K = 0
        For Each ListName As Object In FormMain.ListBoxSort.Items
            K = K + 1
            ArrayEnvironment(I, K) = Trim(Microsoft.VisualBasic.Left(ListName, 64))
            ArrayEnvironmentValue(I, K) = Microsoft.VisualBasic.Right(ListName, Microsoft.VisualBasic.Len(ListName) - 64)
        Next ListName

        'ユーザー環境変数を取得する
        I = 3
        K = 0
        'ソートを解除
        FormMain.ListBoxSort.Items.Clear()
        FormMain.ListBoxSort.Sorted = False

        '現在のスレッド内に存在する環境変数を列挙する
        With Environment.GetEnvironmentVariables(EnvironmentVariableTarget.User).GetEnumerator
            Do While .MoveNext
                Dim envInfo As DictionaryEntry = .Current

                K = K + 1
                FormMain.ListBoxSort.Items.Add(Microsoft.VisualBasic.Left(CStr(envInfo.Key & Space(64)), 64) & envInfo.Value)
            Loop
        End With

        'ソートを設定 
        FormMain.ListBoxSort.Sorted = True
        K = 0
        For Each ListName As Object In FormMain.ListBoxSort.Items
            K = K + 1
            ArrayEnvironment(I, K) = Trim(Microsoft.VisualBasic.Left(ListName, 64))
            ArrayEnvironmentValue(I, K) = Microsoft.VisualBasic.Right(ListName, Microsoft.VisualBasic.Len(ListName) - 64)
        Next ListName

        ' A header line gives the program name and the first nine characters of ProgramVersion,
        ' trimmed, ahead of the three blocks.
        LogOut(FuncName, "ProgramName = " & ProgramName &
                        "  ProgramVersion = " & Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Left(ProgramVersion, 9)) &
                        "  ModuleName = " & FuncName & vbNewLine)


        ' Blocks are written in row order: process, then system (machine), then user; each has a
        ' title, a rule line, the entries and a legend for the flags.
        For I = 1 To 3

            LogOut(FuncName, "")
            Select Case I
                Case 1
                    LogOut(FuncName, "No.                    Process environment name     Environment value")
                Case 2
                    LogOut(FuncName, "No.                     System environment name     Environment value")
                Case 3
                    LogOut(FuncName, "No.                       User environment name     Environment value")
            End Select
            LogOut(FuncName, "---  ------------------------------------------  -  --------------------------------------------------------------------------------------------")

            K = 1
            ' Unfilled array slots hold Nothing, which VB treats as equal to an empty string, so
            ' the loop stops after the last entry stored for this scope.
            Do Until (ArrayEnvironment(I, K) = "")
                strEnvironmentName = ArrayEnvironment(I, K)
                strEnvironmentValue = ArrayEnvironmentValue(I, K)

                If Microsoft.VisualBasic.Len(strEnvironmentName) < 42 Then
                    ' Names shorter than 42 characters are right-aligned in a 42-character column;
                    ' longer ones are printed whole and push the rest of the line to the right.
                    strEnvironmentName = Microsoft.VisualBasic.Right(Space(42) & strEnvironmentName, 42)
                End If
                ' Characters 2 and 3 being :\ mark a drive-letter path such as C:\Windows, and
                ' only such values are checked for existence; anything else gets -.
                If Microsoft.VisualBasic.Mid(ArrayEnvironmentValue(I, K), 2, 2) = ":\" Then
                    If Directory.Exists(ArrayEnvironmentValue(I, K)) Or File.Exists(ArrayEnvironmentValue(I, K)) Then
                        DrctFlag = "O"
                    Else
                        DrctFlag = "X"
                    End If
                Else
                    DrctFlag = "-"
                End If
                PathExtensionFlag = False
                ' These three names hold semicolon-separated lists, so their values are rebuilt as
                ' one entry per line, each with its own flag; Trim removes the padding added
                ' above, and UCase makes the match ignore case.
                If Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.UCase(strEnvironmentName)) = Microsoft.VisualBasic.UCase("Path") Or
                     Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.UCase(strEnvironmentName)) = Microsoft.VisualBasic.UCase("PATHEXT") Or
                     Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.UCase(strEnvironmentName)) = Microsoft.VisualBasic.UCase("PSModulePath") Then
                    Dim RemainingValue As String = strEnvironmentValue
                    Dim FolderNameDummy As String = ""
                    Dim ExistsFlag As String = ""

                    ' InStr starts at position 2, so a semicolon in the first character is not
                    ' taken as a separator. For C:\A;C:\B;D the first entry is C:\A; with its
                    ' semicolon, and the name checked is C:\A.
                    strEnvironmentValue = Left(RemainingValue, InStr(2, RemainingValue, ";"))
                    ' With no semicolon, InStr returns 0, so strEnvironmentValue is empty and Max
                    ' keeps the length at 0 instead of -1. The Right call below then keeps the
                    ' whole value as the single last entry, and the flag set above stays.
                    FolderNameDummy = Left(strEnvironmentValue, Max(Len(strEnvironmentValue) - 1, 0))
                    ' PATHEXT holds file extensions, not paths, so no existence check is made and
                    ' each of its entries is flagged -.
                    If Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.UCase(strEnvironmentName)) = Microsoft.VisualBasic.UCase("PATHEXT") Then
                        '2021/08/30 PATHEXT 専用
                        PathExtensionFlag = True
                        '2021/08/30 PATHEXT 専用
                        DrctFlag = "-"
                    ElseIf strEnvironmentValue <> "" Then
                        ' For Path and PSModulePath, the flag of the first entry replaces the one
                        ' set by the drive-letter test.
                        If Directory.Exists(FolderNameDummy) Or File.Exists(FolderNameDummy) Then
                            DrctFlag = "O"
                        Else
                            DrctFlag = "X"
                        End If

                    End If

                    ' Drops the first entry and its semicolon, so C:\A;C:\B;D leaves C:\B;D.
                    RemainingValue = Microsoft.VisualBasic.Right(RemainingValue, Len(RemainingValue) - InStr(2, RemainingValue, ";"))
                    ' Each middle entry is checked without its semicolon but shown with it, on its
                    ' own line after 80 spaces and its flag. An empty entry is a lone ";".
                    Do While (InStr(RemainingValue, ";") <> 0)

                        FolderNameDummy = Left(RemainingValue, InStr(RemainingValue, ";"))
                        FolderNameDummy = Microsoft.VisualBasic.Left(FolderNameDummy, Microsoft.VisualBasic.Len(FolderNameDummy) - 1)

                        If PathExtensionFlag Then
                            ExistsFlag = "-"
                        Else
                            If Directory.Exists(FolderNameDummy) Or File.Exists(FolderNameDummy) Then
                                ExistsFlag = "O"
                            Else
                                ExistsFlag = "X"
                            End If
                        End If

                        strEnvironmentValue = strEnvironmentValue & vbNewLine &
                                                       Space(80) & ExistsFlag &
                                                       "  " & Left(RemainingValue, InStr(RemainingValue, ";"))
                        ' Continuing the example, C:\B; is appended and D remains; D has no
                        ' semicolon, so the loop ends there.
                        RemainingValue = Right(RemainingValue, Len(RemainingValue) - InStr(RemainingValue, ";"))

                    Loop
                    FolderNameDummy = Left(RemainingValue, InStr(2, RemainingValue, ";"))
                    If PathExtensionFlag Then
                        ExistsFlag = "-"
                    Else
                        ' The last entry is checked as it stands. Outside PATHEXT, a value ending
                        ' in ; leaves RemainingValue empty, which never exists, so the list ends
                        ' with an empty line flagged X.
                        If Directory.Exists(RemainingValue) Or File.Exists(RemainingValue) Then
                            ExistsFlag = "O"
                        Else
                            ExistsFlag = "X"
                        End If
                    End If
                    strEnvironmentValue = strEnvironmentValue & vbNewLine &
                                                       Space(80) & ExistsFlag &
                                                       "  " & RemainingValue

                End If

                ' The entry number is right-aligned in three characters, followed by the padded
                ' name, the flag and the value, which for the list variables spans several lines.
                LogOut(FuncName, Right("  " & CStr(K), 3) & "  " & strEnvironmentName & "  " & DrctFlag & "  " & strEnvironmentValue)
                K = K + 1
            Loop
            LogOut(FuncName, "---  ------------------------------------------  -  --------------------------------------------------------------------------------------------")
            LogOut(FuncName, "                                          Exist  O")
            LogOut(FuncName, "                                      Not Exist  X")
            LogOut(FuncName, "                        Not Directry , Not File  -")
            LogOut(FuncName, vbNewLine & vbNewLine)
        Next

        ' Restores the logging setting that was saved at the start.
        LogOutFlag = TmpLogOutFlag

    End Sub

End Module
'**********************************************************************************
'*     Module_Environment_Variable  End
'**********************************************************************************
