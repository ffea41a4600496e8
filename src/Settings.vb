Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono's Save writes a setting that still holds its default as an empty value,
        'which the next start reads back as "" (or fails to load); writing each loaded
        'value back as itself makes Save write its real value.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
