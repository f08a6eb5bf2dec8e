Imports System.IO

''' <summary>
''' Appends error lines to one desktop file per run and writes a one-time header.
''' </summary>
Module ModuleLogErrorOut

    ' *********************************************************************************
    '    Subroutine NAME : Self library LogErrorOut subroutine
    '
    '    Parameters   : CallModule         ==>  LogErrorOutする元のモジュール名
    '                 : LogErrorOutData    ==>  エラーログに書き込んで欲しい文字列
    '
    '    Description  : LogErrorOutにLogErrorOutDataを書き込む。
    ' *********************************************************************************
    Dim DayOfWeek As String = Now.ToString("ddd", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
    ''' <summary>
    ''' These are public so other code can set the path or name before the first call.
    ''' </summary>
    Public LogErrorOutPathName As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
    Public LogErrorOutFileName As String = ""
    ''' <summary>
    ''' Ensures the header is written only once per run.
    ''' </summary>
    Dim HeaderOutFlag As Boolean = False
    ''' <summary>
    ''' Set while a failed write is logged once more, so that a second failure returns to End.
    ''' </summary>
    Dim RetryOutFlag As Boolean = False

    Sub LogErrorOut(ByVal CallModule As String, ByVal LogErrorOutData As String)

        ' **************************************
        '  変数名の定義
        ' **************************************
        Dim xxSubName As String '   xxxのモジュール名用


        '   直ちにSystem内の標準変数にAssignする.
        xxSubName = System.Reflection.MethodBase.GetCurrentMethod().Name   '   SubNameの取得

        '   ErrorLog用の初期設定

        If LogErrorOutFileName = "" Then
            LogErrorOutPathName = LogErrorOutPathName
            ' The name is built on the first call only. It holds the first caller's module name,
            ' the computer, the user and the start time, and later calls reuse it.
            LogErrorOutFileName = DialogTitlePrefix + ProgramTitle + " " + CallModule + " " + xxSubName + " " + ComputerName + " " + UserName + " " + Format(Now, "yyyy_MM_dd") + " " + DayOfWeek + " " + Format(Now, "HH_mm_ss") + ".txt"
        End If

        ' **************************************
        ' **  処理の開始
        ' **************************************

        Try

            Using SwErrorLogOut = New StreamWriter(LogErrorOutPathName + "\" + LogErrorOutFileName, True, System.Text.Encoding.GetEncoding("Shift_JIS"))

                ' ヘッダ情報の出力（エラーログファイルに１度だけ行う）
                If HeaderOutFlag = False Then
                    HeaderOutFlag = True
                    SwErrorLogOut.Write(DialogTitle + vbCrLf)
                    SwErrorLogOut.Write(vbCrLf)
                End If

                ' Text starting with six dashes is written as a separator line without a timestamp.
                If Left(LogErrorOutData, 6) = "------" Then
                    SwErrorLogOut.Write(LogErrorOutData + vbCrLf)
                Else
                    SwErrorLogOut.Write(Format(Now, "yyyy/MM/dd") + "  " + Date.Now.ToString("HH:mm:ss.fff") + "  " + LogErrorOutData + vbCrLf)
                End If

                SwErrorLogOut.Close()
            End Using

        Catch ex As System.Exception

            ' A failed write shows the error in a message box, tries once to log it through this
            ' same routine and then ends the whole application with End.
            If RetryOutFlag Then Exit Sub
            RetryOutFlag = True
            DialogMessage = " ■ ModuleName = " + xxSubName + " LineNumber = 59" + vbCrLf + ex.Message
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.Exclamation, DialogTitle)   ' アラームメッセージとしてエラーの内容を表示
            Call LogErrorOut(xxSubName, DialogMessage)
            End

        End Try

    End Sub


End Module
