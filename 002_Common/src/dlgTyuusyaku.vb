' A dialog that collects a free-text note and gives it to the caller through Chusyaku after OK
' closes it with DialogResult.OK. The key handler caps typing by the text's Shift_JIS byte length,
' and Enter moves focus onward.
Imports System.Text

Namespace Global.Cls

Public Class dlgTyuusyaku

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Public ReadOnly Property Chusyaku() As String
        Get
            Chusyaku = txtTyuusyaku.Text
        End Get
    End Property

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub txtTyuusyaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTyuusyaku.KeyPress
        Dim byteVal As Integer
        Dim str As String

        str = txtTyuusyaku.Text
        Dim sjisEnc As Encoding = Encoding.GetEncoding("Shift_JIS")

        ' This is counted before the pressed key is added; full-width characters take 2 bytes, so
        ' 60 bytes is 30 full-width or 60 half-width characters.
        byteVal = sjisEnc.GetByteCount(str)

        If byteVal >= 60 Then
            'Enterキーでカーソル移動
            If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

            'BackSpaceキー(カーソルキー)の入力を許可する
            If e.KeyChar <> Convert.ToChar(Keys.Back) Then
                'キー入力しない
                e.KeyChar = Convert.ToChar(0)
                e.Handled = False
            End If
        End If

        ' At 60 bytes or more, Enter was already zeroed above, so focus moves only once.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub
End Class

End Namespace
