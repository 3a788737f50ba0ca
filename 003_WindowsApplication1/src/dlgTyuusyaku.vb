''' <summary>
''' Collects a note in a modal dialog: showDialog blocks on the base ShowDialog, then returns the
''' result and passes the typed text back by reference, while KeyPress limits entry by Shift_JIS
''' byte length.
''' </summary>
Public Class dlgTyuusyaku
    Dim onOK As Boolean = False

    Public Overloads Function showDialog(ByVal owner As IWin32Window, ByRef strTyusyaku As String) As Windows.Forms.DialogResult

        ShowDialog(owner)

        ' Any close other than OK is reported as Cancel; the text is returned to the caller either
        ' way.
        If DialogResult <> DialogResult.OK Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        strTyusyaku = txtTyuusyaku.Text

        Return DialogResult

    End Function


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '二度押し防止
        OK_Button.Enabled = False

        DialogResult = DialogResult.OK

    End Sub

    Private Sub txtTyuusyaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTyuusyaku.KeyPress

        Dim size As Integer = 0
        Dim enc = System.Text.Encoding.GetEncoding("Shift_JIS")

        size = enc.GetByteCount(txtTyuusyaku.Text)

        ' Measured before the pressed key is inserted; from 60 bytes on, every key but Backspace
        ' and "." becomes a null char and is not entered.
        If size >= 60 Then
            'エンターキー押下時は、別のコントロールへフォーカス移動
            If (e.KeyChar = ControlChars.Cr) Then
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
            If e.KeyChar <> ControlChars.Back And e.KeyChar <> "."c Then
                e.KeyChar = ControlChars.NullChar
                e.Handled = False
            End If
        End If

        'エンターキー押下時は、別のコントロールへフォーカス移動
        If (e.KeyChar = ControlChars.Cr) Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub
End Class
