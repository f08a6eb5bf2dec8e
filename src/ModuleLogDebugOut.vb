' Appends timestamped debug lines to a text file on the desktop while DebugOutFlag or
' LogDebugOutFlag is True. The file name is fixed by the first enabled write, so a run writes into
' one file, and each call opens, appends to and closes it in Shift_JIS.
Imports System.IO

Module ModuleLogDebugOut

    ' *********************************************************************************
    '    Subroutine NAME : Self library LogDebugOut subroutine
    '
    '    Parameters   : CallModule         ==>  呼び出し元モジュール名
    '    Parameters   : DebugOutData       ==>  ＯｕｔＤａｔａ
    '
    '    Description  : Debug 出力する。
    ' *********************************************************************************
    Dim DebugOutPathName = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
    ''' <summary>
    ''' Stays empty until the first enabled call names the file from ProgramTitle and the time of
    ''' that call.
    ''' </summary>
    Dim DebugOutFileName = ""
    ''' <summary>
    ''' The day's name, taken again for each line so that it follows the date past midnight.
    ''' </summary>
    Dim DayOfWeek As String = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
    Dim DebugOutFlag As Boolean = False

    Sub LogDebugOut(ByVal CallModule As String, ByVal DebugOutData As String)

        ' **************************************
        '  変数名の定義
        ' **************************************
        Dim xxSubName As String '   xxxのモジュール名用

        ' **************************************
        '  変数の初期設定
        ' **************************************

        '   直ちにSystem内の標準変数にAssignする.
        xxSubName = System.Reflection.MethodBase.GetCurrentMethod().Name   '   SubNameの取得

        ' **************************************
        ' **  処理の開始
        ' **************************************
        If DebugOutFlag Or LogDebugOutFlag Then
            DayOfWeek = Now.ToString("ddd", System.Globalization.CultureInfo.GetCultureInfo("en-US"))
            If DebugOutFileName = "" Then
                DebugOutFileName = ProgramTitle + " " + Format(Now, "yyyy_MM_dd") + "  " + DayOfWeek + "  " + Date.Now.ToString("HH_mm_ss") + " DebugOut.txt"
            End If
            Dim CheckSw = New StreamWriter(DebugOutPathName & "\" & DebugOutFileName, True, System.Text.Encoding.GetEncoding("Shift_jis"))

            ' Names of up to 28 characters are padded with spaces to 28, so Main becomes Main and
            ' 24 spaces and the message column lines up; longer names are written whole.
            If Len(CallModule) <= 28 Then
                CallModule = Left(CallModule + Space(28), 28)
            End If

            CheckSw.Write(Format(Now, "yyyy/MM/dd") + "  " + DayOfWeek + "  " + Date.Now.ToString("HH:mm:ss.fff") + "  " + CallModule + "  " + DebugOutData + vbCrLf)
            ' Closing after each line lets the next call open the same file again for append.
            CheckSw.Close()
        End If

    End Sub


End Module
