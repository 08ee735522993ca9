Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves the settings that were never set as empty values, which then read back as "" instead
        ' of their defaults: each one is set again to its current value before saving.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each valor As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                valor.PropertyValue = valor.PropertyValue
            Next
        End Sub
    End Class
End Namespace
