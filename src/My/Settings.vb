Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that still holds its default as an empty value, which the next
        ' start reads back as "". Assigning each setting its own value makes Save write them all.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each wert As System.Configuration.SettingsPropertyValue In PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub

    End Class

End Namespace
