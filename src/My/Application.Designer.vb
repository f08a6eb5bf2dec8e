Namespace My

    Partial Friend Class MyApplication

        ' The program starts with FormMain as its main form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AsToyBox.FormMain
        End Sub

    End Class
End Namespace
