''' <summary>
''' Computes the elapsed time between two date-time strings and formats it as text, using ﾟ, ' and "
''' to mark hours, minutes and seconds, or using colons. The raw inputs are stored in public fields
''' first. The local copies then have every "/", space and ":" turned into commas and pass through
''' CLng into tick-based Date values. Their difference is split into day, hour, minute and second
''' parts. The result is left in LapDateTime rather than returned, so callers read that field after
''' the call.
''' </summary>
Module ModuleElapsedTime
    '＜＜定義＞＞
    '経過時間算出（秒）
    '算出に必要な変数
    Public StartDateTime As String  'Long （VBEへのVal関数では処理できない）
    Public StopDateTime As String   'Long （VBEへのVal関数では処理できない）
    Public LapDateTime As String

    ''' <summary>
    ''' TimeEstimate folds days into hours, Colon swaps the marks for colons, LeadingZeroSuppress
    ''' trims leading zeros from spans under a day, and Separator goes between units.
    ''' </summary>
    Sub ElapsedTime(ByVal CallModule As String, ByVal DateTimeStart As String, ByVal DateTimeStop As String,
                    ByVal TimeEstimate As Boolean, ByVal Colon As Boolean, ByVal LeadingZeroSuppress As Boolean,
                    ByVal Separator As String)
        'カレントメソッド名取得（呼出スタック参照も可：System.Diagnostics.StackTrace).GetFrame(0).GetMethod.Name）
        Dim MethodName As String = (System.Reflection.MethodBase.GetCurrentMethod().Name)
        ' Stored before the parameters are rewritten below, so these fields keep the caller's
        ' original text.
        StartDateTime = DateTimeStart
        StopDateTime = DateTimeStop
        ' Each loop rewrites the first remaining match until none is left; since the parameters
        ' are ByVal, only the local copies change.
        While InStr(DateTimeStart, "/") <> 0
            Mid(DateTimeStart, InStr(DateTimeStart, "/"), 1) = ","
        End While
        While InStr(DateTimeStart, " ") <> 0
            Mid(DateTimeStart, InStr(DateTimeStart, " "), 1) = ","
        End While
        While InStr(DateTimeStart, ":") <> 0
            Mid(DateTimeStart, InStr(DateTimeStart, ":"), 1) = ","
        End While
        While InStr(DateTimeStop, "/") <> 0
            Mid(DateTimeStop, InStr(DateTimeStop, "/"), 1) = ","
        End While
        While InStr(DateTimeStop, " ") <> 0
            Mid(DateTimeStop, InStr(DateTimeStop, " "), 1) = ","
        End While
        While InStr(DateTimeStop, ":") <> 0
            Mid(DateTimeStop, InStr(DateTimeStop, ":"), 1) = ","
        End While
        ' With an empty start nothing is computed, and LapDateTime keeps the value from the
        ' previous call.
        If DateTimeStart <> "" Then
            '秒数から時間計測用書式に変更
            Dim DateTimeStar As Date = New Date(CLng(DateTimeStart))
            '時間計測
            Dim DateTime_ As TimeSpan = New Date(CLng(DateTimeStop)) - DateTimeStar
            ' Days without padding, then hhmmss: 2 days 03:04:05 gives "2030405".
            Dim DateDifference As String = DateTime_.ToString("dhhmmss")
            '時間計測用に書式整形
            DateDifference = Right(DateDifference, Len(DateDifference) - InStr(DateDifference, "."))
            ' Everything before the last six characters is the day count, so "2030405" splits into
            ' "2" and "030405".
            Dim DateOnly As String = Left(DateDifference, Len(DateDifference) - 6)
            Dim TimeOnly As String = Right(DateDifference, 6)
            Dim HourTime As String = Mid(TimeOnly, 1, 2)
            Dim MinuteTime As String = Mid(TimeOnly, 3, 2)
            Dim SecondTime As String = Mid(TimeOnly, 5, 2)
            ' A span under one day formats its day part as "0", which is cleared here so the
            ' day-free branch is taken.
            If Val(DateOnly) = 0 Then DateOnly = ""
            If DateOnly = "" Then
                If LeadingZeroSuppress Then
                    ' Each test strips one more leading zero; for "000507" the third test matches
                    ' and gives 5' then Separator then 07".
                    If Left(TimeOnly, 5) = "00000" Then
                        LapDateTime = Right(SecondTime, 1) & """"       'x秒
                    ElseIf Left(TimeOnly, 4) = "0000" Then
                        LapDateTime = SecondTime & """"                 'xx秒
                    ElseIf Left(TimeOnly, 3) = "000" Then
                        LapDateTime = Right(MinuteTime, 1) & "'" & Separator & SecondTime & """"             'x分yy秒
                    ElseIf Left(TimeOnly, 2) = "00" Then
                        LapDateTime = MinuteTime & "'" & Separator & SecondTime & """"                       'xx分yy秒
                    ElseIf Left(TimeOnly, 1) = "0" Then
                        LapDateTime = Right(HourTime, 1) & "ﾟ" & Separator & MinuteTime & "'" & Separator & SecondTime & """"     'x時間yy分zz秒
                    Else
                        LapDateTime = HourTime & "ﾟ" & Separator & MinuteTime & "'" & Separator & SecondTime & """"               '00時間yy分zz秒
                    End If
                Else
                    LapDateTime = HourTime & "ﾟ" & Separator & MinuteTime & "'" & Separator & SecondTime & """"               '00時間yy分zz秒
                End If
            ElseIf TimeEstimate = True Then
                ' Days become hours: days "2" and hour "03" give 51ﾟ.
                LapDateTime = Trim(Str(Val(DateOnly) * 24 + Val(HourTime))) & "ﾟ" & Separator & MinuteTime & "'" & Separator & SecondTime & """" '日数を時間換算
            Else
                LapDateTime = DateOnly & "." & Separator & HourTime & "ﾟ" & Separator & MinuteTime & "'" & Separator & SecondTime & """"        '00日yy時間zz分ee秒
            End If
            If Colon = True Then
                ' Only the first ﾟ and the first ' are replaced, and then the trailing " is
                ' dropped, so 1ﾟ02'03" becomes 1:02:03; a "." after a day count stays.
                If InStr(LapDateTime, "ﾟ") <> 0 Then Mid(LapDateTime, InStr(LapDateTime, "ﾟ"), 1) = ":"
                If InStr(LapDateTime, "'") <> 0 Then Mid(LapDateTime, InStr(LapDateTime, "'"), 1) = ":"
                If Right(LapDateTime, 1) = """" Then LapDateTime = Left(LapDateTime, Len(LapDateTime) - 1)
            End If
        End If
    End Sub
End Module
