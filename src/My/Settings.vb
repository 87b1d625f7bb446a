Namespace My
    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' Mono saves a setting that was never set as an empty value, which the next start reads in
        ''' place of its default. Setting each value to itself first has Mono save them all.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
