''' <summary>
''' コンクリートと地盤間の摩擦係数 μ（土質ごと）。値は入力画面の参考値連動と同じで、単位は無い。
''' </summary>
Public Class DlgConHelp2

    ''' <summary>
    ''' Only closes the dialog. No unit flag is kept in this class.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
