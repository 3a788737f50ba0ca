''' <summary>
''' バージョン情報（このライブラリのバージョンを表示する）
''' </summary>
Public Class dlgVersionInfo

    Private Sub dlgVersionInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
        ' This shows the version of the assembly that defines this dialog, not of the running
        ' application.
        LabelVersion.Text = "バージョン " & GetType(dlgVersionInfo).Assembly.GetName().Version.ToString
    End Sub

End Class
