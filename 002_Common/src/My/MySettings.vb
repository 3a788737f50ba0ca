' Writes the application settings back to storage every time any setting raises PropertyChanged.
Namespace My

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            My.Settings.Save()
        End Sub

    End Class

End Namespace
