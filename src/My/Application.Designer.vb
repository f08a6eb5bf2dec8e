Namespace My

    Partial Friend Class MyApplication

        ' My.Settings is saved when the program ends, so what the program changes only in memory
        ' (ReStart cleared, a run switched to DateTimeRunOff, TickTime) is kept.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        ' The program starts with FormMain as its main form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AsToyBox.FormMain
        End Sub

        ' A ReStart has saved the settings already, and the new copy is reading them by now.
        Protected Overrides Sub OnShutdown()
            Me.SaveMySettingsOnExit = Not My.Settings.ReStart
            MyBase.OnShutdown()
        End Sub

    End Class
End Namespace
