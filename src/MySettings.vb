Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes an empty value for a setting that still holds its default; set each to itself so its value is written.
        Private Sub MySettings_SettingsSaving(sender As Object, e As ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each value As Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
