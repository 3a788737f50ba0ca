' Converts three typed values between SI and gravitational units: force in kN and tf, force in N
' and kgf, and per-square-metre values in N/㎡ and kgf/㎡. Each row pairs an input text box, a
' direction combo box and a result box. The convert button processes all three rows in order,
' while each combo's selection handler resets its result box to the bare target-unit label.
' Loading the form selects index 0 in every combo, and through those handlers this fills the
' result boxes before any conversion runs.
Imports Gslsn08.Sys

Public Class dlgDentaku

    ' ******************************************************************************
    ' * 変換ボタン
    ' ******************************************************************************
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try

        'kn→tf 又は tf → kN
        If txt1.Text <> "" Then
            If cmb1.SelectedIndex = 0 Then
                ' The converted value passes through MathSn.MyRoundDown with 5 as its digit
                ' argument, and the unit is appended after a space, for example " [tf]".
                txtchange1.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt1.Text), ConvertSn.TaniTrans_Type.kn_tf), 5, False, "") & " [tf]"
            ElseIf cmb1.SelectedIndex = 1 Then
                txtchange1.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt1.Text), ConvertSn.TaniTrans_Type.tf_kn), 5, False, "") & " [kN]"
            End If
        Else
            If cmb1.SelectedIndex = 0 Then
                txtchange1.Text = "[tf]"
            ElseIf cmb1.SelectedIndex = 1 Then
                txtchange1.Text = "[kN]"
            End If
        End If

        'N → kgf 又は kgf→ N
        If txt2.Text <> "" Then
            If cmb2.SelectedIndex = 0 Then
                txtchange2.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt2.Text), ConvertSn.TaniTrans_Type.N_kgf), 5, False, "") & " [kgf]"
            ElseIf cmb2.SelectedIndex = 1 Then
                txtchange2.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt2.Text), ConvertSn.TaniTrans_Type.kgf_N), 5, False, "") & " [N]"
            End If
        Else
            If cmb2.SelectedIndex = 0 Then
                txtchange2.Text = "[kgf]"
            ElseIf cmb2.SelectedIndex = 1 Then
                txtchange2.Text = "[N]"
            End If
        End If

        'N/㎡ → kgf/㎡ 又は kgf/㎡ → N/㎡
        If txt3.Text <> "" Then
            ' This row uses the same N_kgf and kgf_N conversion types as the force row above; only
            ' the unit labels differ.
            If cmb3.SelectedIndex = 0 Then
                txtchange3.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt3.Text), ConvertSn.TaniTrans_Type.N_kgf), 5, False, "") & " [kgf/㎡]"
            ElseIf cmb3.SelectedIndex = 1 Then
                txtchange3.Text = MathSn.MyRoundDown(ConvertSn.TaniTrans(CDec(txt3.Text), ConvertSn.TaniTrans_Type.kgf_N), 5, False, "") & " [N/㎡]"
            End If
        Else
            If cmb3.SelectedIndex = 0 Then
                txtchange3.Text = "[kgf/㎡]"
            ElseIf cmb3.SelectedIndex = 1 Then
                txtchange3.Text = "[N/㎡]"
            End If
        End If

        Catch ex As InvalidCastException
            MessageBox.Show("数値を入力してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ' ******************************************************************************
    ' * 閉じるボタン
    ' ******************************************************************************
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Marks the dialog as cancelled, so a caller of ShowDialog receives Cancel.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ' ******************************************************************************
    ' * cmb1・cmb2・cmb3　のkey press
    ' ******************************************************************************
    Private Sub cmb1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles cmb3.KeyPress, cmb2.KeyPress, cmb1.KeyPress
        ' Clearing the character and marking it handled blocks typed characters in all three combo
        ' boxes, so a direction can only be chosen from the list.
        e.KeyChar = ChrW(0)
        e.Handled = True
    End Sub

    ' ******************************************************************************
    ' * cmb1が選択された時
    ' ******************************************************************************
    Private Sub cmb1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb1.SelectedIndexChanged
        ' Changing direction discards any earlier result, because that result was computed for the
        ' other unit.
        If cmb1.SelectedIndex = 0 Then
            txtchange1.Text = "[tf]"
        ElseIf cmb1.SelectedIndex = 1 Then
            txtchange1.Text = "[kN]"
        End If
    End Sub

    ' ******************************************************************************
    ' * cmb2が選択された時
    ' ******************************************************************************
    Private Sub cmb2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb2.SelectedIndexChanged
        If cmb2.SelectedIndex = 0 Then
            txtchange2.Text = "[kgf]"
        ElseIf cmb2.SelectedIndex = 1 Then
            txtchange2.Text = "[N]"
        End If
    End Sub

    ' ******************************************************************************
    ' * cmb3が変更された時
    ' ******************************************************************************
    Private Sub cmb3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb3.SelectedIndexChanged
        If cmb3.SelectedIndex = 0 Then
            txtchange3.Text = "[kgf/㎡]"
        ElseIf cmb3.SelectedIndex = 1 Then
            txtchange3.Text = "[N/㎡]"
        End If
    End Sub

    ' ******************************************************************************
    ' * フォームロード時の初期設定
    ' ******************************************************************************
    Private Sub dlgDentaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.KeyPreview = True

        Me.Icon = My.Resources.icon

        ' Moving each index from its initial -1 raises SelectedIndexChanged, so the result boxes
        ' start out showing [tf], [kgf] and [kgf/㎡].
        cmb1.SelectedIndex = 0
        cmb2.SelectedIndex = 0
        cmb3.SelectedIndex = 0
    End Sub

End Class
