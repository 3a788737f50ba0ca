' Converts a force value typed in txtVal1 between kgf and kN, choosing the direction from the cmb1
' selection and showing the result with its unit in txtChange1. The key handlers limit what can be
' typed into txtVal1 and cmb1.
Imports Gslsn08.Sys.ConvertSn.TaniTrans_Type

Public Class dlgTaniDentaku

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Henkan_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Henkan_Button.Click

        ' Index 0 converts kgf to kN and index 1 converts kN to kgf. Any other index, such as -1
        ' with nothing selected, does nothing. Empty input also exits, leaving the previous result
        ' shown.
        If cmb1.SelectedIndex = 0 Then
            If txtVal1.Text = "" Then
                Exit Sub
            Else
                txtChange1.Text = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtVal1.Text), kgf2KN, 2) & " kN"
            End If
        ElseIf cmb1.SelectedIndex = 1 Then
            If txtVal1.Text = "" Then
                Exit Sub
            Else
                txtChange1.Text = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtVal1.Text), kN2kgf, 2) & " kgf"
            End If
        End If
    End Sub

    Private Sub cmb1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb1.KeyPress
        Dim shrKyCode As Short
        shrKyCode = Asc(e.KeyChar)
        Select Case shrKyCode
            Case 13
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End Select
        shrKyCode = 0
        ' shrKyCode is always 0 here, so every key is swallowed and typing never edits the combo.
        ' Enter still moves focus to the next control first.
        If shrKyCode = 0 Then e.Handled = True
    End Sub

    Private Sub txtVal1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVal1.KeyPress
        Dim shrKyCode As Short
        shrKyCode = Asc(e.KeyChar)
        ' Keys other than digits, backspace and '.' get code 0 and are then swallowed.
        If Not (Chr(shrKyCode) >= "0" And Chr(shrKyCode) <= "9") _
        And Not Chr(shrKyCode) = vbBack _
        And Not shrKyCode = Asc(".") Then
            shrKyCode = 0
        End If
        If shrKyCode = 0 Then e.Handled = True
    End Sub

End Class
