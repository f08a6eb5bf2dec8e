''' <summary>
''' Holds one procedure with an empty body; calling it does nothing.
''' </summary>
Module 更新履歴

    Sub UpdateHistory()

    End Sub

End Module
