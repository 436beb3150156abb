Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes only the values changed in this session and writes the
        ' others empty, so a Save would blank the server, password and the rest for the next start.
        ' Setting each value again before saving makes it write them all as they stand.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each v As System.Configuration.SettingsPropertyValue In PropertyValues
                v.PropertyValue = v.PropertyValue
            Next
        End Sub

    End Class

End Namespace
