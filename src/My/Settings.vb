Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that was only read, never set, as an empty value, which the next
        ' start can't convert. Setting every value again before the save writes them all.
        Private Sub MySettings_SettingsSaving(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
