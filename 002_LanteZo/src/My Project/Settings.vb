Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes a setting that still holds its default as an empty value;
        ' assigning each value before the save makes it write the real one.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
