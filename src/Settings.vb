Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Marks each value as set before it is written: Mono's settings provider writes an empty
        ''' value for a setting still on its default, which then loads back empty or false.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each valeur As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                valeur.PropertyValue = valeur.PropertyValue
            Next
        End Sub

    End Class

End Namespace
