Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono saves a setting that still holds its default value as an empty one and reads it
        ''' back empty. Giving each setting its own value before a save keeps them as they are.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
