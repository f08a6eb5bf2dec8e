Namespace My

    Partial Friend Class MyApplication

        ' My.Settings is saved when the program ends, so values changed only in memory (ReStart
        ' cleared after a restart, TickTime) are kept.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        ' The program starts with FormMain as its main form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AsToyBox.FormMain
        End Sub

    End Class
End Namespace
