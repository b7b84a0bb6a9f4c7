Namespace My
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' Mono saves a setting that still holds its default as an empty value, so the next run
        ''' would read "" for it. Assigning each setting to itself before saving writes its value.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each oProperty As System.Configuration.SettingsProperty In Me.Properties
                Me(oProperty.Name) = Me(oProperty.Name)
            Next
        End Sub
    End Class
End Namespace
