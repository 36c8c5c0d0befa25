Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Under Mono the settings provider saves a setting that was not set in the session as an empty
        ' value: each one is set to what it holds before the save.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each impostazione As System.Configuration.SettingsProperty In Me.Properties
                Me(impostazione.Name) = Me(impostazione.Name)
            Next
        End Sub
    End Class
End Namespace
