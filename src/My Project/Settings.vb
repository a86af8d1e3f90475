Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono saves a setting that still holds its default as an empty value, which would wipe
        ''' the language and the parameter sets at the next start. Assigning each value to itself
        ''' marks it as set, so Save writes it.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each valeur As System.Configuration.SettingsPropertyValue In PropertyValues
                valeur.PropertyValue = valeur.PropertyValue
            Next
        End Sub
    End Class
End Namespace
