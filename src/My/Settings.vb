Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider saves each setting that was never assigned as an empty value, so
        ' after a restart a string such as pushFilePath reads "". Assigning every value to itself
        ' before the save writes them all as they are.
        Private Sub KeepValuesOnSave(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As Configuration.SettingsProperty In Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
