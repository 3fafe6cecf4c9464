Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's Save writes a user-scoped setting whose value has not been read or set as an empty
        ''' value, so the next start would read blank texts; each value set again is written in full.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each oValue As System.Configuration.SettingsPropertyValue In PropertyValues
                oValue.PropertyValue = oValue.PropertyValue
            Next
        End Sub

    End Class

End Namespace
