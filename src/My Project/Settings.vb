Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Makes up for Mono's settings provider, which writes a setting that still holds its default
        ''' value as empty, so that it would come back empty: each setting is given its own value
        ''' before it is saved, and is then written as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Setting As System.Configuration.SettingsProperty In Properties
                Me(Setting.Name) = Me(Setting.Name)
            Next
        End Sub
    End Class
End Namespace
