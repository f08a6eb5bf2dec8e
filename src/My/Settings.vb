Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes every setting that still holds its default (or was never
        ' read) as an empty value, which breaks the next start; giving each setting its own value
        ' first makes the provider write the real value.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
        End Sub

    End Class
End Namespace
