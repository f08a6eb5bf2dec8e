' Lays a path out as a multi-line folder tree for messages and logs. The root and first folder go
' on one line, and each further backslash-led part goes on its own line, indented one step deeper
' than the one before.
Imports System.Reflection

Module FunctionFolderResolution

    ''' <summary>
    ''' HeadTitle prefixes the first line; each level of depth adds TabSpace spaces on top of a
    ''' fixed HeadSpace.
    ''' </summary>
    Public Function FuncFolderResolution(CallModule As String, TargetPathName As String, HeadTitle As String, HeadSpace As Integer, TabSpace As Integer) As String


        'ログ出力
        Dim FunctionName As String = MethodBase.GetCurrentMethod().Name

        '引数チェック
        If TargetPathName = "" Then
            ' An empty path asks the user; Yes returns "" and No ends the application.
            DialogMessage = "FuncFolderResolution が引数無しで呼び出されました。" &
                vbCrLf & vbCrLf & "呼び出し元モジュール名" & vbCrLf & CallModule &
                vbCrLf & vbCrLf & "無視して継続します。"
            DialogAnswer = MsgBox(DialogMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, DialogTitle)
            If DialogAnswer = MsgBoxResult.Yes Then
                '処理を変えて継続
                FuncFolderResolution = ""
            Else
                End
            End If
            Exit Function
        End If

        Dim InputPathName As String
        Dim ReturnPathName As String
        Dim TabNumber As Integer

        '引数準備
        If InStr(TargetPathName, "\") = 0 Then
            '引数に \ が無い場合
            FuncFolderResolution = HeadTitle & TargetPathName
            Exit Function
        Else
            '引数に \ が有る場合
            InputPathName = TargetPathName
            TabNumber = 0

            'テキストデータエリア準備
            If Left(InputPathName, 2) = "\\" Then
                ' For a UNC path the first line is the server part. In "\\srv\share\f", the search
                ' from position 3 finds the backslash at 6, giving "\\srv" and leaving "\share\f".
                ReturnPathName = HeadTitle &
                    Left(InputPathName, InStr(3, InputPathName, "\") - 1) & vbCrLf
                InputPathName = Right(InputPathName, Len(InputPathName) - InStr(3, InputPathName, "\") + 1)
            Else
                ' Searching from position 4 skips the backslash in "C:\". For "C:\a\b.txt" the
                ' first line is "C:\a" and "\b.txt" remains, while a bare "C:\" becomes the only
                ' line.
                If InStr(4, InputPathName, "\") = 0 Then
                    '引数にドライブ直下のみが指定された場合
                    ReturnPathName = HeadTitle & InputPathName & vbCrLf
                    InputPathName = ""
                Else
                    ReturnPathName = HeadTitle &
                        Left(InputPathName, InStr(4, InputPathName, "\") - 1) & vbCrLf
                    InputPathName = Right(InputPathName, Len(InputPathName) - InStr(4, InputPathName, "\") + 1)
                End If

            End If

            '２つめ以降の\で区切られたフォルダ名をフレームに展開
            Do While Not InStr(2, InputPathName, "\") = 0
                TabNumber = TabNumber + 1
                ReturnPathName = ReturnPathName &
                    Space(TabNumber * TabSpace + HeadSpace) &
                    Left(InputPathName, InStr(2, InputPathName, "\") - 1) & vbCrLf
                InputPathName = Right(InputPathName, Len(InputPathName) - InStr(2, InputPathName, "\") + 1)
            Loop

            ' The last part sits one level deeper than the previous line. With HeadSpace 2 and
            ' TabSpace 2, "C:\a\b.txt" ends with four spaces and "\b.txt".
            FuncFolderResolution = ReturnPathName & Space((TabNumber + 1) * TabSpace + HeadSpace) & InputPathName
        End If


    End Function
End Module
