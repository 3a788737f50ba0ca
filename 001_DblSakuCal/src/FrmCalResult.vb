''' <summary>
''' Shows the results of the uplift, horizontal-force and anchor-member checks. Values come from the
''' precomputed structures sKisakuCon_SI or sKisakuCon_CGS, and each OK/NOT OK verdict comes from a
''' global flag (ggblnHiki, ggblnH, ggblnDai, ggblnHippari, ggblnSendan). TaniKeiServe must be
''' called before the form is shown, because Load reads the unit system and the anchor-input flag it
''' stores. After loading, the user can switch units with the radio buttons. This refills the labels
''' from the other structure and updates ShowTani, which is then passed on to dlgConTyuusyaku when
''' Next is pressed.
''' </summary>
Public Class FrmCalResult

    '*****************************************************************************************
    '機能：フォームのロード処理
    '   ：結果の出力
    '   :[設計通則]に準じて計算
    'タイトル：引揚力・水平力・アンカー材の検討結果フォーム
    'イベント名：Load Click
    '*****************************************************************************************

    Dim ShowTani As Boolean              '単位系フラグ TRUE=SI単位系 FALSE=CGS単位系
    ''' <summary>
    ''' Both fields stay False until TaniKeiServe sets them. A form loaded without that call
    ''' therefore shows CGS values and has the anchor group disabled.
    ''' </summary>
    Dim AnkaFlg As Boolean              'アンカー材入力有無フラグ

#Region " フォームロード "
    ''' <summary>
    ''' Fills the uplift, horizontal and anchor sections in that order, then the radio button, the
    ''' anchor group state and the Next button. The unit system only changes which structure and
    ''' format strings are used. The verdicts read the same global flags in both branches, so
    ''' switching units never changes OK/NOT OK.
    ''' </summary>
    Private Sub FrmCalResult_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Load

        If ShowTani Then
            lblIn_Ve.Text = Format$(sKisakuCon_SI.VE, "######0.00")
            lblIn_Vc.Text = Format$(sKisakuCon_SI.VC, "######0.00")
            ' "#####.0#" has no digit placeholder before the point, so 0.25 shows as ".25" while
            ' 12.3 shows as "12.3".
            lblEn_G.Text = Format$(sKisakuCon_SI.G, "#####.0#")
            lblInTani_G.Text = "(kN)"
            lblIn_Tsin.Text = Format$(sKisakuCon_SI.HAN1, "#####0.0#")
            lblInTani_Tsin.Text = "(kN)"
            lblIn_F.Text = Format$(sKisakuCon_SI.SF, "#0.0#")
            lblIn_SF.Text = Format$(sKisakuCon_SI.SF2, "0.0")

            ' The comparison sign and verdict are taken from the flag as given. Nothing here
            ' compares the displayed numbers, so the sign can only be as correct as the
            ' calculation that set ggblnHiki.
            If ggblnHiki Then
                lblIn_Fugou.Text = ">"
                lblIn_Handan.Text = "OK"
                lblIn_Handan.ForeColor = Color.Black
            Else
                lblIn_Fugou.Text = "<"
                lblIn_Handan.Text = "NOT OK"
                lblIn_Handan.ForeColor = Color.Red
            End If

        Else
            ' CGS forces are shown to three decimals in tf, against two in kN for SI.
            lblIn_Ve.Text = Format$(sKisakuCon_CGS.VE, "######0.00")
            lblIn_Vc.Text = Format$(sKisakuCon_CGS.VC, "######0.00")
            lblEn_G.Text = Format$(sKisakuCon_CGS.G, "#####.000")
            lblInTani_G.Text = "(tf)"
            lblIn_Tsin.Text = Format$(sKisakuCon_CGS.HAN1, "#####0.000")
            lblInTani_Tsin.Text = "(tf)"
            lblIn_F.Text = Format$(sKisakuCon_CGS.SF, "#0.0#")
            lblIn_SF.Text = Format$(sKisakuCon_CGS.SF2, "0.0")

            If ggblnHiki Then
                lblIn_Fugou.Text = ">"
                lblIn_Handan.Text = "OK"
                lblIn_Handan.ForeColor = Color.Black
            Else
                lblIn_Fugou.Text = "<"
                lblIn_Handan.Text = "NOT OK"
                lblIn_Handan.ForeColor = Color.Red
            End If
        End If


        ' Horizontal-force section. This section and the anchor sections use full-width comparison
        ' signs, while the uplift section above uses half-width ones.
        If ShowTani Then
            lblSui_G.Text = Format$(sKisakuCon_SI.G2, "#####0.00#")
            lblSuiTani_G.Text = "(kN)"
            lblSui_T.Text = Format$(sKisakuCon_SI.T1, "#####0.00")
            lblSuiTani_T.Text = "(kN)"
            lblSui_Vc.Text = Format$(sKisakuCon_SI.VCC, "#####0.00")
            lblSui_F.Text = Format$(sKisakuCon_SI.SF, "0.0")
            lblSui_SF.Text = Format$(sKisakuCon_SI.HAN4, "#0.0#")

            If ggblnH Then
                lblSui_Fugou.Text = "＞"
                lblSui_Handan.Text = "OK"
                lblSui_Handan.ForeColor = Color.Black
            Else
                lblSui_Fugou.Text = "≦"
                lblSui_Handan.Text = "NOT OK"
                lblSui_Handan.ForeColor = Color.Red
            End If

        Else
            lblSui_G.Text = Format$(sKisakuCon_CGS.G2, "#####0.000")
            lblSuiTani_G.Text = "(tf)"
            lblSui_T.Text = Format$(sKisakuCon_CGS.T1, "#####0.000")
            lblSuiTani_T.Text = "(tf)"
            lblSui_Vc.Text = Format$(sKisakuCon_CGS.VCC, "#####0.00")
            lblSui_F.Text = Format$(sKisakuCon_CGS.SF, "0.0")
            lblSui_SF.Text = Format$(sKisakuCon_CGS.HAN4, "#0.0#")

            If ggblnH Then
                lblSui_Fugou.Text = "＞"
                lblSui_Handan.Text = "OK"
                lblSui_Handan.ForeColor = Color.Black
            Else
                lblSui_Fugou.Text = "≦"
                lblSui_Handan.Text = "NOT OK"
                lblSui_Handan.ForeColor = Color.Red
            End If
        End If

        ' Anchor-member section: the design safety-factor check (ggblnDai), then tensile stress,
        ' shear stress and length. The ggblnHippari and ggblnSendan verdicts are shown even if
        ' there is no anchor input, because lblAnkaValueClear later rewrites only the numbers.
        If ShowTani Then

            lblWiresfd.Text = Format$(sKisakuCon_SI.SF1, "###0.0")
            lblWireDaiAnzen.Text = Format$(sKisakuCon_SI.FD, "0.0#")

            If ggblnDai Then
                lblDaiFugou.Text = "≧"
                lblDaiHandan.Text = "OK"
                lblDaiHandan.ForeColor = Color.Black
            Else
                lblDaiFugou.Text = "＜"
                lblDaiHandan.Text = "NOT OK"
                lblDaiHandan.ForeColor = Color.Red
            End If

            lblWireσt.Text = Format$(sKisakuCon_SI.SIGT1, "#####0.0#")
            lblWIreTaniσt.Text = "(N/mm²)"
            lblWIreσta.Text = Format$(sKisakuCon_SI.SIGT, "##0.0")
            lblWireTani_σta.Text = "(N/mm²)"
            σtJo.Visible = False

            If ggblnHippari Then
                lblWireFugou.Text = "＜"
                lblYouinHandan.Text = "OK"
                lblYouinHandan.ForeColor = Color.Black
            Else
                lblWireFugou.Text = "≧"
                lblYouinHandan.Text = "NOT OK"
                lblYouinHandan.ForeColor = Color.Red
            End If

            lblWireσs.Text = Format$(sKisakuCon_SI.TOU1, "#####0.0#")
            lblWireTaniσs.Text = "(N/mm²)"
            lblWireτ.Text = Format$(sKisakuCon_SI.TOU, "##0.0")
            lblWireTaniτ.Text = "(N/mm²)"
            σsJo.Visible = False
            If ggblnSendan Then
                lblSenFugou.Text = "＜"
                lblSenHandan.Text = "OK"
                lblSenHandan.ForeColor = Color.Black
            Else
                lblSenFugou.Text = "≧"
                lblSenHandan.Text = "NOT OK"
                lblSenHandan.ForeColor = Color.Red
            End If

            ' LT is converted to Double, raised by 0.9, then rounded to a whole number by the
            ' "#####0" format. For example, 12.3 becomes 13.2 and shows "13", while 12.7 becomes
            ' 13.6 and shows "14".
            lblWirelt.Text = Format$(Convert.ToDouble(sKisakuCon_SI.LT) + 0.9, "#####0")
            ltJo.Visible = False

        Else

            lblWiresfd.Text = Format$(sKisakuCon_CGS.SF1, "###0.0")
            lblWireDaiAnzen.Text = Format$(sKisakuCon_CGS.FD, "0.0#")

            If ggblnDai Then
                lblDaiFugou.Text = "≧"
                lblDaiHandan.Text = "OK"
                lblDaiHandan.ForeColor = Color.Black
            Else
                lblDaiFugou.Text = "＜"
                lblDaiHandan.Text = "NOT OK"
                lblDaiHandan.ForeColor = Color.Red
            End If

            ' The CGS stresses are multiplied by 100 before display in kgf/cm². For example, SIGT1
            ' = 1.234 becomes 123.4 and shows "123" under "#####0".
            lblWireσt.Text = Format$(sKisakuCon_CGS.SIGT1 * 100, "#####0")
            lblWIreTaniσt.Text = "(kgf/cm²)"
            lblWIreσta.Text = Format$(sKisakuCon_CGS.SIGT * 100, "#####0")
            lblWireTani_σta.Text = "(kgf/cm²)"
            σtJo.Visible = True

            If ggblnHippari Then
                lblWireFugou.Text = "＜"
                lblYouinHandan.Text = "OK"
                lblYouinHandan.ForeColor = Color.Black
            Else
                lblWireFugou.Text = "≧"
                lblYouinHandan.Text = "NOT OK"
                lblYouinHandan.ForeColor = Color.Red
            End If

            lblWireσs.Text = Format$(sKisakuCon_CGS.TOU1 * 100, "######0")
            lblWireTaniσs.Text = "(kgf/cm²)"
            lblWireτ.Text = Format$(sKisakuCon_CGS.TOU * 100, "######0")
            lblWireTaniτ.Text = "(kgf/cm²)"
            σsJo.Visible = True

            If ggblnSendan Then
                lblSenFugou.Text = "＜"
                lblSenHandan.Text = "OK"
                lblSenHandan.ForeColor = Color.Black
            Else
                lblSenFugou.Text = "≧"
                lblSenHandan.Text = "NOT OK"
                lblSenHandan.ForeColor = Color.Red
            End If

            lblWirelt.Text = Format$(Convert.ToDouble(sKisakuCon_CGS.LT) + 0.9, "#####0")
            ltJo.Visible = True
        End If

        ' Sets the radio button to match the unit system already drawn. This assignment does not
        ' go through the Click handlers, so the labels are not filled a second time.
        If ShowTani Then
            rdoKn.Checked = True
        Else
            rdoKgf.Checked = True
        End If

        ' The clear has to run after the anchor section is filled above, or the real values would
        ' stay visible. Disabling GroupBox3 alone would not blank them.
        If AnkaFlg Then
            GroupBox3.Enabled = True
        Else
            lblAnkaValueClear()
            GroupBox3.Enabled = False
        End If

        ' Next starts disabled and is enabled only when every required check passes. The unit
        ' handlers never touch it, because the verdicts do not depend on units.
        btnNext.Enabled = False
        If AnkaFlg Then
            ' With anchor input, all five checks must pass, including the tensile and shear
            ' checks.
            If ggblnHiki = True And ggblnH = True And ggblnDai = True And ggblnHippari = True And ggblnSendan = True Then
                btnNext.Enabled = True
            End If
        Else
            ' Without anchor input, only uplift, horizontal force and the design safety factor are
            ' required. The ggblnHippari and ggblnSendan verdicts are ignored, even though their
            ' labels still show them.
            If ggblnHiki = True And ggblnH = True And ggblnDai = True Then
                btnNext.Enabled = True
            End If
        End If

    End Sub
#End Region

#Region " パス受け取りとＯＫ処理 "
    '単位系がSIかCGSかの判定とアンカー材入力有無を受け取る
    '引数：Tani - 単位系フラグ TRUE=SI単位系 FALSE=CGS単位系
    '      Anka - アンカー材入力有無フラグ
    Public Sub TaniKeiServe(ByRef Tani As Boolean, ByRef Anka As Boolean)

        ' The arguments are declared ByRef but only read, so the caller's variables are left
        ' unchanged. Call this before ShowDialog or Show so that Load sees the values.
        ShowTani = Tani
        AnkaFlg = Anka

    End Sub
    '中柱検討結果table印刷(CR)
    Private Sub btnNext_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnBack.Click, btnNext.Click
        ' Created fresh on each press and shown modally, so this form waits until the dialog is
        ' closed.
        Dim tyuusyakuDlg As dlgConTyuusyaku

        ' One handler serves both btnBack and btnNext and branches on the late-bound Tag value.
        ' Tag 0 opens the next dialog with the current ShowTani and AnkaFlg, Tag 1 closes the
        ' form, and any other value does nothing.
        Select Case sender.tag
            Case 0
                tyuusyakuDlg = New dlgConTyuusyaku
                tyuusyakuDlg.TaniServe(ShowTani, AnkaFlg)
                tyuusyakuDlg.ShowDialog()
            Case 1
                Me.Close()
        End Select

    End Sub
#End Region

#Region " 単位切り替え処理 "
    '-----------------------------------------------------
    '機能：ラジオボタン切替ＳＩ単位系の時の処理
    '機能説明：各ラベルに値をセットする
    '更新：2008/05/02  ---------------------------
    Private Sub rdoKn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.Click

        ' Repeats the SI branch of Load for all three sections, so a format change in one place
        ' must be made in both.
        lblIn_Ve.Text = Format$(sKisakuCon_SI.VE, "######0.00")
        lblIn_Vc.Text = Format$(sKisakuCon_SI.VC, "######0.00")
        lblEn_G.Text = Format$(sKisakuCon_SI.G, "#####.0#")
        lblInTani_G.Text = "(kN)"
        lblIn_Tsin.Text = Format$(sKisakuCon_SI.HAN1, "#####0.0#")
        lblInTani_Tsin.Text = "(kN)"
        lblIn_F.Text = Format$(sKisakuCon_SI.SF, "#0.0#")
        lblIn_SF.Text = Format$(sKisakuCon_SI.SF2, "0.0")
        If ggblnHiki Then
            lblIn_Fugou.Text = ">"
            lblIn_Handan.Text = "OK"
            lblIn_Handan.ForeColor = Color.Black
        Else
            lblIn_Fugou.Text = "<"
            lblIn_Handan.Text = "NOT OK"
            lblIn_Handan.ForeColor = Color.Red
        End If

        lblSui_G.Text = Format$(sKisakuCon_SI.G2, "#####0.00#")
        lblSuiTani_G.Text = "(kN)"
        lblSui_T.Text = Format$(sKisakuCon_SI.T1, "#####0.0")
        lblSuiTani_T.Text = "(kN)"
        lblSui_Vc.Text = Format$(sKisakuCon_SI.VCC, "#####0.00")
        lblSui_F.Text = Format$(sKisakuCon_SI.SF, "0.0")
        lblSui_SF.Text = Format$(sKisakuCon_SI.HAN4, "#0.0#")
        If ggblnH Then
            lblSui_Fugou.Text = "＞"
            lblSui_Handan.Text = "OK"
            lblSui_Handan.ForeColor = Color.Black
        Else
            lblSui_Fugou.Text = "≦"
            lblSui_Handan.Text = "NOT OK"
            lblSui_Handan.ForeColor = Color.Red
        End If

        lblWiresfd.Text = Format$(sKisakuCon_SI.SF1, "###0.0")
        lblWireDaiAnzen.Text = Format$(sKisakuCon_SI.FD, "0.0#")
        If ggblnDai Then
            lblDaiFugou.Text = "≧"
            lblDaiHandan.Text = "OK"
            lblDaiHandan.ForeColor = Color.Black
        Else
            lblDaiFugou.Text = "＜"
            lblDaiHandan.Text = "NOT OK"
            lblDaiHandan.ForeColor = Color.Red
        End If

        lblWireσt.Text = Format$(sKisakuCon_SI.SIGT1, "#####0.0#")
        lblWIreTaniσt.Text = "(N/mm²)"
        lblWIreσta.Text = Format$(sKisakuCon_SI.SIGT, "##0.0")
        lblWireTani_σta.Text = "(N/mm²)"
        σtJo.Visible = False

        If ggblnHippari Then
            lblWireFugou.Text = "＜"
            lblYouinHandan.Text = "OK"
            lblYouinHandan.ForeColor = Color.Black
        Else
            lblWireFugou.Text = "≧"
            lblYouinHandan.Text = "NOT OK"
            lblYouinHandan.ForeColor = Color.Red
        End If
        lblWireσs.Text = Format$(sKisakuCon_SI.TOU1, "#####0.0#")
        lblWireTaniσs.Text = "(N/mm²)"
        lblWireτ.Text = Format$(sKisakuCon_SI.TOU, "##0.0")
        lblWireTaniτ.Text = "(N/mm²)"
        σsJo.Visible = False
        If ggblnSendan Then
            lblSenFugou.Text = "＜"
            lblSenHandan.Text = "OK"
            lblSenHandan.ForeColor = Color.Black
        Else
            lblSenFugou.Text = "≧"
            lblSenHandan.Text = "NOT OK"
            lblSenHandan.ForeColor = Color.Red
        End If

        lblWirelt.Text = Format$(Convert.ToDouble(sKisakuCon_SI.LT) + 0.9, "#####0")
        ltJo.Visible = False

        ' The anchor values were just rewritten above, so they are cleared again here when there
        ' is no anchor input.
        If AnkaFlg Then
            GroupBox3.Enabled = True
        Else
            lblAnkaValueClear()
            GroupBox3.Enabled = False
        End If

        ' Updated last so that the next dialog receives the unit system now on screen, not the one
        ' passed to TaniKeiServe.
        ShowTani = True

    End Sub
    '-----------------------------------------------------
    '機能：ラジオボタン切替ＣＧＳ単位系の時の処理
    '機能説明：各ラベルに値をセットする
    '更新：2008/05/02  ---------------------------
    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click

        ' Repeats the CGS branch of Load, including the ×100 stress conversion and the CGS-only
        ' labels.
        lblIn_Ve.Text = Format$(sKisakuCon_CGS.VE, "######0.00")
        lblIn_Vc.Text = Format$(sKisakuCon_CGS.VC, "######0.00")
        lblEn_G.Text = Format$(sKisakuCon_CGS.G, "#####.000")
        lblInTani_G.Text = "(tf)"
        lblIn_Tsin.Text = Format$(sKisakuCon_CGS.HAN1, "#####0.000")
        lblInTani_Tsin.Text = "(tf)"
        lblIn_F.Text = Format$(sKisakuCon_CGS.SF, "#0.0#")
        lblIn_SF.Text = Format$(sKisakuCon_CGS.SF2, "0.0")
        If ggblnHiki Then
            lblIn_Fugou.Text = ">"
            lblIn_Handan.Text = "OK"
            lblIn_Handan.ForeColor = Color.Black
        Else
            lblIn_Fugou.Text = "<"
            lblIn_Handan.Text = "NOT OK"
            lblIn_Handan.ForeColor = Color.Red
        End If

        lblSui_G.Text = Format$(sKisakuCon_CGS.G2, "#####0.000")
        lblSuiTani_G.Text = "(tf)"
        lblSui_T.Text = Format$(sKisakuCon_CGS.T1, "#####0.000")
        lblSuiTani_T.Text = "(tf)"
        lblSui_Vc.Text = Format$(sKisakuCon_CGS.VCC, "#####0.00")
        lblSui_F.Text = Format$(sKisakuCon_CGS.SF, "0.0")
        lblSui_SF.Text = Format$(sKisakuCon_CGS.HAN4, "#0.0#")
        If ggblnH Then
            lblSui_Fugou.Text = "＞"
            lblSui_Handan.Text = "OK"
            lblSui_Handan.ForeColor = Color.Black
        Else
            lblSui_Fugou.Text = "≦"
            lblSui_Handan.Text = "NOT OK"
            lblSui_Handan.ForeColor = Color.Red
        End If

        lblWiresfd.Text = Format$(sKisakuCon_CGS.SF1, "###0.0")
        lblWireDaiAnzen.Text = Format$(sKisakuCon_CGS.FD, "0.0#")
        If ggblnDai Then
            lblDaiFugou.Text = "≧"
            lblDaiHandan.Text = "OK"
            lblDaiHandan.ForeColor = Color.Black
        Else
            lblDaiFugou.Text = "＜"
            lblDaiHandan.Text = "NOT OK"
            lblDaiHandan.ForeColor = Color.Red
        End If

        lblWireσt.Text = Format$(sKisakuCon_CGS.SIGT1 * 100, "#####0")
        lblWIreTaniσt.Text = "(kgf/cm²)"
        lblWIreσta.Text = Format$(sKisakuCon_CGS.SIGT * 100, "#####0")
        lblWireTani_σta.Text = "(kgf/cm²)"
        σtJo.Visible = True

        If ggblnHippari Then
            lblWireFugou.Text = "＜"
            lblYouinHandan.Text = "OK"
            lblYouinHandan.ForeColor = Color.Black
        Else
            lblWireFugou.Text = "≧"
            lblYouinHandan.Text = "NOT OK"
            lblYouinHandan.ForeColor = Color.Red
        End If

        lblWireσs.Text = Format$(sKisakuCon_CGS.TOU1 * 100, "######0")
        lblWireTaniσs.Text = "(kgf/cm²)"
        lblWireτ.Text = Format$(sKisakuCon_CGS.TOU * 100, "######0")
        lblWireTaniτ.Text = "(kgf/cm²)"
        σsJo.Visible = True
        If ggblnSendan Then
            lblSenFugou.Text = "＜"
            lblSenHandan.Text = "OK"
            lblSenHandan.ForeColor = Color.Black
        Else
            lblSenFugou.Text = "≧"
            lblSenHandan.Text = "NOT OK"
            lblSenHandan.ForeColor = Color.Red
        End If

        lblWirelt.Text = Format$(Convert.ToDouble(sKisakuCon_CGS.LT) + 0.9, "#####0")
        ltJo.Visible = True

        If AnkaFlg Then
            GroupBox3.Enabled = True
        Else
            lblAnkaValueClear()
            GroupBox3.Enabled = False
        End If

        ' Records CGS as the current unit system for the Tag 0 path of btnNext_Click.
        ShowTani = False

    End Sub
#End Region

    '-----------------------------------------------------
    '機能：アンカー材の検討をクリアする
    '機能説明：アンカー材の検討結果をクリアする
    '更新：2008/06/06  ---------------------------
    Private Sub lblAnkaValueClear()

        ' Writes zero into the anchor value labels but leaves their unit captions as they were. A
        ' cleared form in SI mode therefore shows "0" with "(N/mm²)".
        lblWireσt.Text = Format$(0, "#####0")
        lblWIreσta.Text = Format$(0, "#####0")

        ' The verdicts are rebuilt from the same global flags rather than reset, so a failing flag
        ' still shows NOT OK in red beside the zeroed values.
        If ggblnHippari Then
            lblWireFugou.Text = "＜"
            lblYouinHandan.Text = "OK"
            lblYouinHandan.ForeColor = Color.Black
        Else
            lblWireFugou.Text = "≧"
            lblYouinHandan.Text = "NOT OK"
            lblYouinHandan.ForeColor = Color.Red
        End If

        lblWireσs.Text = Format$(0, "#####0")
        lblWireτ.Text = Format$(0, "#####0")

        If ggblnSendan Then
            lblSenFugou.Text = "＜"
            lblSenHandan.Text = "OK"
            lblSenHandan.ForeColor = Color.Black
        Else
            lblSenFugou.Text = "≧"
            lblSenHandan.Text = "NOT OK"
            lblSenHandan.ForeColor = Color.Red
        End If

        ' The length is zeroed too. ltJo and the other CGS-only labels keep the visibility set by
        ' the caller.
        lblWirelt.Text = Format$(0, "#####0")

    End Sub

End Class
