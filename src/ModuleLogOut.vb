' Appends timestamped lines to a Shift_JIS text file on the desktop, but only while LogOutFlag is
' True, so calls can stay in place while logging is switched on or off as a whole.
Imports System.IO

Module ModuleLogOut

    ' *********************************************************************************
    '    Subroutine NAME : Self library LogOut subroutine
    '
    '    Description  : LogOutファイルにログを書き込む。
    ' *********************************************************************************
    Dim LogOutPathName As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
    ''' <summary>
    ''' Empty until the first write under LogOutFlag fixes the name from ProgramTitle and that
    ''' moment, so later calls in the run append to the same file.
    ''' </summary>
    Dim LogOutFileName As String = ""
    ''' <summary>
    ''' The day's name, taken again for each line so that it follows the date past midnight.
    ''' </summary>
    Dim DayOfWeek As String = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))

    Sub LogOut(ByVal CallModule As String, ByVal LogData As String)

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
        If LogOutFlag Then
            DayOfWeek = Now.ToString("ddd", System.Globalization.CultureInfo.GetCultureInfo("en-US"))
            If LogOutFileName = "" Then
                LogOutFileName = ProgramTitle + " " + Format(Now, "yyyy_MM_dd") + "  " + DayOfWeek + "  " + Date.Now.ToString("HH_mm_ss") + " LogOut.txt"
            End If
            ' Opened for append and closed again on each call; each line is the date, the English
            ' weekday, the time to milliseconds and LogData.
            Dim CheckSw = New StreamWriter(LogOutPathName + "\" + LogOutFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))
            CheckSw.Write(Format(Now, "yyyy/MM/dd") + "  " + DayOfWeek + "  " + Date.Now.ToString("HH:mm:ss.fff") + "  " + LogData + vbCrLf)
            CheckSw.Close()
        End If

    End Sub

End Module
