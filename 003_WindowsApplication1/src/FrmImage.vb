''' <summary>
''' 参考図。入力画面（FrmWireSakuRikakuJoken）の「参考図」ボタンから非モーダルで表示します。
''' </summary>
Public Class FrmImage

    ''' <summary>
    ''' Uses the same icon resource that the input form's constructor sets, so both windows show one
    ''' icon.
    ''' </summary>
    Private Sub FrmImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アイコンの設定
        Me.Icon = My.Resources.icon
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing a form shown modelessly also disposes it, so reopening it requires a new
        ' instance.
        Me.Close()
    End Sub

End Class
