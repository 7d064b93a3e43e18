Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that was not assigned since the start as an empty value, which
        ' reads back wrong at the next start (an empty picimg has no picture). Assigning each value
        ' to itself makes it written as it is.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
