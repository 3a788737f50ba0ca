' Leave handlers check each input box against a range with CheckValueScope. When the box passes
' and is not empty, they round it down with MathSn.MyRoundDown and rewrite it with a fixed number
' of decimals. For several boxes the range and the precision depend on whether rdoKgf or the other
' unit is selected. SunT and h1 set each other's bounds, and h2 is kept as h1 minus SunT or
' cleared when a bound fails. When tsmSankouRendou is checked, the combo selections fill in preset
' values. Closing asks for confirmation, and after the form closes the menu settings are saved
' when auto-save is on.
Imports PLCMessage
Imports Gslsn08.Sys
Imports Gslsn08.Sys.Check
Imports Syochi = DblSakuCal.Syokichi
Imports System.Windows.Forms

Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form


#Region "入力項目"


#Region "共通項目"

    Private Sub txtσta_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtσta.Leave
        ' With kgf selected the value is a whole number from 500 to 3000; otherwise it runs from
        ' 50.0 to 300.0 with one decimal, so the "##0.0" format shows 120 as "120.0".
        If rdoKgf.Checked = True Then
            If CheckValueScope(txtσta, "500", "3000") = True Then
                ' The empty check guards CDec, which throws on an empty string.
                If txtσta.Text <> "" Then
                    txtσta.Text = Format(MathSn.MyRoundDown(CDec(txtσta.Text), 0, False, txtσta.Tag), "###0")
                End If
            End If
        Else
            If CheckValueScope(txtσta, "50.0", "300.0") = True Then
                If txtσta.Text <> "" Then
                    txtσta.Text = Format(MathSn.MyRoundDown(CDec(txtσta.Text), 1, False, txtσta.Tag), "##0.0")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same ranges and precision as σta, switched by the same rdoKgf choice.
    ''' </summary>
    Private Sub txtσsa_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtσsa.Leave
        If rdoKgf.Checked = True Then
            If CheckValueScope(txtσsa, "500", "3000") = True Then
                If txtσsa.Text <> "" Then
                    txtσsa.Text = Format(MathSn.MyRoundDown(CDec(txtσsa.Text), 0, False, txtσsa.Tag), "###0")
                End If
            End If
        Else
            If CheckValueScope(txtσsa, "50.0", "300.0") = True Then
                If txtσsa.Text <> "" Then
                    txtσsa.Text = Format(MathSn.MyRoundDown(CDec(txtσsa.Text), 1, False, txtσsa.Tag), "##0.0")
                End If
            End If
        End If
    End Sub

#Region "筒中筒モーメント用"

    ''' <summary>
    ''' F does not depend on the unit: it is 1.0 to 5.0 with one decimal, so 3 is rewritten as
    ''' "3.0".
    ''' </summary>
    Private Sub txtF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.Leave
        If CheckValueScope(txtF, "1.0", "5.0") = True Then
            If txtF.Text <> "" Then
                txtF.Text = Format(MathSn.MyRoundDown(CDec(txtF.Text), 1, False, txtF.Tag), "#0.0")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fd has the same form as F but its upper bound is 10.0.
    ''' </summary>
    Private Sub txtFd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFd.Leave
        If CheckValueScope(txtFd, "1.0", "10.0") = True Then
            If txtFd.Text <> "" Then
                txtFd.Text = Format(MathSn.MyRoundDown(CDec(txtFd.Text), 1, False, txtFd.Tag), "#0.0")
            End If
        End If
    End Sub


#Region "深礎部材"
    ''' <summary>
    ''' With kgf, T is 1.00 to 50.00 with two decimals; otherwise it is 10.0 to 500.0 with one
    ''' decimal.
    ''' </summary>
    Private Sub txtT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtT.Leave
        If rdoKgf.Checked = True Then
            If CheckValueScope(txtT, "1.00", "50.00") = True Then
                If txtT.Text <> "" Then
                    txtT.Text = Format(MathSn.MyRoundDown(CDec(txtT.Text), 2, False, txtT.Tag), "#0.00")
                End If
            End If
        Else
            If CheckValueScope(txtT, "10.0", "500.0") = True Then
                If txtT.Text <> "" Then
                    txtT.Text = Format(MathSn.MyRoundDown(CDec(txtT.Text), 1, False, txtT.Tag), "##0.0")
                End If
            End If
        End If
        ' The label colours are reset after every leave, whether or not the range check passed.
        SyoumenT.ForeColor = Drawing.Color.Black
        SokumenT.ForeColor = Drawing.Color.Black
    End Sub
#End Region
#End Region

    Private Sub txtα_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtα.Leave
        ' The bounds are passed as numbers here, not as strings; α is a whole number from 1 to 89.
        If CheckValueScope(txtα, 1, 89) = True Then
            If txtα.Text <> "" Then
                txtα.Text = Format(MathSn.MyRoundDown(CDec(txtα.Text), 0, False, txtα.Tag), "##0")
            End If
        End If
        Sokumenα.ForeColor = Drawing.Color.Black
    End Sub
#End Region

#Region "砂杭タイプ"

    ''' <summary>
    ''' B1 ranges from 0.10 to 30.00 with two decimals, so 5 is rewritten as "5.00".
    ''' </summary>
    Private Sub txtB1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB1.Leave
        If CheckValueScope(txtB1, "0.10", "30.00") = True Then
            If txtB1.Text <> "" Then
                txtB1.Text = Format(MathSn.MyRoundDown(CDec(txtB1.Text), 2, False, txtB1.Tag), "#0.00")
            End If
        End If
        SokumenB1.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' B2 uses the same range and precision as B1.
    ''' </summary>
    Private Sub txtB2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2.Leave
        If CheckValueScope(txtB2, "0.10", "30.00") = True Then
            If txtB2.Text <> "" Then
                txtB2.Text = Format(MathSn.MyRoundDown(CDec(txtB2.Text), 2, False, txtB2.Tag), "#0.00")
            End If
        End If
        SyoumenB2.ForeColor = Drawing.Color.Black
    End Sub

    Private Sub txtSunT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSunT.Leave
        ' scopeOk records a failed range check so that h2 can be cleared again after rounding.
        Dim scopeOk As Boolean = True
        ' h2 depends on both SunT and h1, so a failed check clears it rather than leaving a value
        ' built from bad input.
        If Not IsNumeric(txth1.Text) Then
            If CheckValueScope(txtSunT, "0.10", "5.00") = False Then
                txth2.Text = ""
            End If
        Else
            ' The upper bound of SunT is the current h1, so SunT can never exceed h1. When h1 is
            ' empty or not a number, the fixed cap of 5.00 applies instead.
            If CheckValueScope(txtSunT, "0.10", Format(CDec(txth1.Text), "#0.00")) = False Then
                txth2.Text = ""
                scopeOk = False
            End If
        End If
        ' Unlike most handlers here, rounding runs whether or not the range check passed. Only an
        ' empty or non-numeric box is skipped.
        If IsNumeric(txtSunT.Text) Then
            txtSunT.Text = Format(MathSn.MyRoundDown(CDec(txtSunT.Text), 2, False, txtSunT.Tag), "#0.00")
        End If
        ' Rewriting txtSunT.Text raises txtSunT_TextChanged, which fills h2 again as h1 minus
        ' SunT. Clearing it here undoes that refill after a failed check.
        If scopeOk = False Then
            txth2.Text = ""
        End If
        SyoumenSt.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' This mirrors the SunT check: the current SunT is the lower bound of h1 and 6.00 is the fixed
    ''' upper bound. When SunT is not a number, the lower bound is 0.10.
    ''' </summary>
    Private Sub txth1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth1.Leave
        If Not IsNumeric(txtSunT.Text) Then
            If CheckValueScope(txth1, "0.10", "6.00") = False Then
                txth2.Text = ""
            End If
        Else
            If CheckValueScope(txth1, Format(CDec(txtSunT.Text), "#0.00"), "6.00") = False Then
                txth2.Text = ""
            End If
        End If
        ' Rounding runs even when the range check failed, as it does for SunT.
        If IsNumeric(txth1.Text) Then
            txth1.Text = Format(MathSn.MyRoundDown(CDec(txth1.Text), 2, False, txth1.Tag), "#0.00")
        End If
        SokumenH1.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Hw may be zero; its range is 0.00 to 6.00 with two decimals.
    ''' </summary>
    Private Sub txtHw_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHw.Leave
        If CheckValueScope(txtHw, "0.00", "6.00") = True Then
            If txtHw.Text <> "" Then
                txtHw.Text = Format(MathSn.MyRoundDown(CDec(txtHw.Text), 2, False, txtHw.Tag), "#0.00")
            End If
        End If
    End Sub

    ''' <summary>
    ''' h2 has no range check of its own; leaving the box only resets its label colour.
    ''' </summary>
    Private Sub txth2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth2.Leave
        SyoumenH2.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' h2 is recomputed on each keystroke while both boxes hold numbers. For example, h1 "3.00" and
    ''' SunT "1.25" give h2 "1.75" through the implicit conversion from Decimal to String.
    ''' </summary>
    Private Sub txtSunT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSunT.TextChanged
        If IsNumeric(txtSunT.Text) And IsNumeric(txth1.Text) Then
            txth2.Text = CDec(txth1.Text) - CDec(txtSunT.Text)

        End If
    End Sub

    ''' <summary>
    ''' In WinForms focus order, LostFocus follows Leave, so this computes h2 from the h1 value that
    ''' txth1_Leave has already rounded.
    ''' </summary>
    Private Sub txth1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txth1.LostFocus
        ' And and AndAlso bind left to right here. The CDec comparison is reached only when both
        ' boxes are numeric, and h2 is written only when h1 is not below SunT.
        If IsNumeric(txtSunT.Text) And IsNumeric(txth1.Text) AndAlso CDec(txth1.Text) >= CDec(txtSunT.Text) Then
            Dim s As Decimal
            s = CDec(txth1.Text) - CDec(txtSunT.Text)
            txth2.Text = CDec(txth1.Text) - CDec(txtSunT.Text)

        End If
    End Sub
#End Region

#Region "杭施工時#常時同時か地震時同時の場合のみ入力"

    ''' <summary>
    ''' Presets are written only while the linked reference values menu item is checked. An index
    ''' outside 0 to 2, including -1 for no selection, leaves the boxes unchanged.
    ''' </summary>
    Private Sub cmbTsuchiKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTsuchiKind.SelectedIndexChanged
        If tsmSankouRendou.Checked = True Then
            If rdoKn.Checked = True Then
                Select Case cmbTsuchiKind.SelectedIndex
                    Case 0
                        txtθ.Text = "30"
                        ' In this unit, γe goes through ConvertSn.TaniTrans and is shown with two
                        ' decimals, while θ, q and qf are fixed strings.
                        txtγe.Text = Format(ConvertSn.TaniTrans(15.7D, 14, 1), "###0.00")
                        txtq.Text = "589.0"
                        txtqf.Text = "392.0"
                    Case 1
                        txtθ.Text = "20"
                        txtγe.Text = Format(ConvertSn.TaniTrans(14.7D, 14, 1), "###0.00")
                        txtq.Text = "392.0"
                        txtqf.Text = "294.0"
                    Case 2
                        txtθ.Text = "10"
                        txtγe.Text = Format(ConvertSn.TaniTrans(13.7D, 14, 1), "###0.00")
                        txtq.Text = "196.0"
                        txtqf.Text = "147.0"
                End Select
            Else
                ' In the other unit, every preset is a fixed string. Index 0 to 2 gives θ 30, 20
                ' and 10, with γe, q and qf falling in step.
                Select Case cmbTsuchiKind.SelectedIndex
                    Case 0
                        txtθ.Text = "30"
                        txtγe.Text = "1.60"
                        txtq.Text = "60.00"
                        txtqf.Text = "40.00"
                    Case 1
                        txtθ.Text = "20"
                        txtγe.Text = "1.50"
                        txtq.Text = "40.00"
                        txtqf.Text = "30.00"
                    Case 2
                        txtθ.Text = "10"
                        txtγe.Text = "1.40"
                        txtq.Text = "20.00"
                        txtqf.Text = "15.00"

                End Select
            End If
        End If

    End Sub
#End Region

#Region "筒中筒モーメント用"

    ''' <summary>
    ''' μ is set from the soil index only while the reference values menu item is checked. An index
    ''' of -1 or above 6 leaves μ as it is.
    ''' </summary>
    Private Sub cmbDoshitusu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDoshitusu.SelectedIndexChanged

        If tsmSankouRendou.Checked = True Then

            Select Case cmbDoshitusu.SelectedIndex
                Case 0
                    txtμ.Text = "0.50"
                Case 1
                    txtμ.Text = "0.33"
                Case 2
                    txtμ.Text = "0.50"
                Case 3
                    txtμ.Text = "0.20"
                Case 4
                    txtμ.Text = "0.50"
                Case 5
                    txtμ.Text = "0.25"
                Case 6
                    txtμ.Text = "0.50"
            End Select

        End If
    End Sub

#End Region

#End Region

#Region "終了する場合"

    Private Sub FrmConInput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a close started by the user prompts. When the user answers Yes, Application.Exit
        ' closes the form again with a different CloseReason, so this prompt does not repeat. Any
        ' answer other than Yes or No lets the close go ahead. 前へ and メインメニューへ hide the
        ' form and then close it (Mono leaves the owner disabled after a modal form is only
        ' hidden); a hidden form closes without asking.
        If e.CloseReason = CloseReason.UserClosing AndAlso Visible Then
            Dim BtnMessage As DialogResult
            ' The close goes ahead unless the dialog returns No.
            BtnMessage = S008DblEndless.MSG_ProgramExit
            If BtnMessage = DialogResult.Yes Then
                Application.Exit()
            ElseIf BtnMessage = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

#Region "設定の保存と読み込み"
    ''' <summary>
    ''' tsmTaniTrans stores whether rdoKn is selected, and AutoSave and SankouchiRendou copy the
    ''' menu check states. Save then writes them to the user settings.
    ''' </summary>
    Private Sub SaveSetting()
        With My.Settings
            If rdoKn.Checked = True Then
                .tsmTaniTrans = True
            Else
                .tsmTaniTrans = False
            End If
            .AutoSave = tsmAutoSaveSetting.Checked
            .SankouchiRendou = tsmSankouRendou.Checked
            .Save()
        End With
    End Sub
#End Region


    ''' <summary>
    ''' FormClosed runs only after a close that FormClosing did not cancel, including the close
    ''' started by Application.Exit.
    ''' </summary>
    Private Sub FrmConInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If tsmAutoSaveSetting.Checked = True Then
            SaveSetting()
        End If

    End Sub

#End Region

End Class
