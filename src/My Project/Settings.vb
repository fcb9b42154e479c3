Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono écrit vide un paramètre jamais affecté : chacun reçoit sa propre valeur avant l'enregistrement.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Valeur As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Valeur.PropertyValue = Valeur.PropertyValue
            Next
        End Sub
    End Class
End Namespace
