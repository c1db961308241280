Namespace My

    'Handles the events of the settings class.
    Partial Friend NotInheritable Class MySettings

        'Mono saves a setting that still uses its default value as an empty value, read or not, so
        'each value is read and, where it is the default, given that default to save.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If value.PropertyValue IsNot Nothing AndAlso value.UsingDefaultValue Then value.SerializedValue = value.Property.DefaultValue
            Next
        End Sub
    End Class
End Namespace
