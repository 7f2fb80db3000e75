Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that still holds its default value as an empty value, which it
        ''' then reads back as an empty text or not at all; each value is set once more before it
        ''' is saved, so that it is written as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each hodnota As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                hodnota.PropertyValue = hodnota.PropertyValue
            Next
        End Sub
    End Class
End Namespace
