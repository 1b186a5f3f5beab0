Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Under Mono a list setting that is changed in place, and not assigned, is saved empty
        ''' while it still holds its default. Each list is assigned to itself before a save.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If TypeOf value.PropertyValue Is System.Collections.Specialized.StringCollection Then value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
