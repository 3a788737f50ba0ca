Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting neither read from user.config nor assigned as an empty value, so the unit is
        ''' assigned before each save and its default is stored.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            Me.TaniTrans = Me.TaniTrans
        End Sub

    End Class

End Namespace
