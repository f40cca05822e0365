Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's ApplicationSettingsBase.Save writes every setting that was not assigned in this run
        ' (even one that was read) as an empty value, which the next start cannot read. Assigning
        ' each setting its own value before the save keeps them all; .NET Framework is unaffected.
        Private Sub MySettings_SettingsSaving(sender As Object, e As ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each Setting As Configuration.SettingsProperty In Properties
                Me(Setting.Name) = Me(Setting.Name)
            Next
        End Sub
    End Class
End Namespace
