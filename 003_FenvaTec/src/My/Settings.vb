Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider saves each setting still at its default as an empty value, so a
        ' String setting (LyricsService, Theme, VideoPro) would come back "" at the next start.
        ' Handing those values their default text before the save keeps them. A setting never read
        ' yet takes its default only when its value is first read, so each is read first.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                Dim current As Object = value.PropertyValue
                If value.UsingDefaultValue AndAlso value.SerializedValue Is Nothing Then
                    value.SerializedValue = value.Property.DefaultValue
                End If
            Next
        End Sub
    End Class
End Namespace
