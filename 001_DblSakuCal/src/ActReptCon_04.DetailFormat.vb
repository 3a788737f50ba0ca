' Fills the detail band of an ActiveReports 3 report from one of two result objects, sKisakuCon_SI
' or sKisakuCon_CGS, chosen by TaniFlg. TaniServe sets that flag, and Detail_Format reads it each
' time the band is formatted, so the flag must be set before the report runs. Each branch fills
' the same text boxes, sets matching unit labels and toggles the a1–a6 controls. The CGS branch
' scales stress values by 100 and shows T1 with two decimals instead of one.
Partial Public Class ActReptCon_04
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "初期処理"
    ''' <summary>
    ''' The flag is read on every format pass, so it selects both the source object and the labels.
    ''' For example, with T1 = 12.346, SI shows σt1 as "12.3" and CGS shows "12.35".
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '単位系
        If TaniFlg = True Then
            σt1.Text = Format(sKisakuCon_SI.T1, "##0.0")
            σt2.Text = Format(sKisakuCon_SI.AD, "##0.00")
            σt3.Text = Format(sKisakuCon_SI.HONA, "#0")
            σt4.Text = Format(sKisakuCon_SI.SIGT1, "###0.0")
            σt5.Text = Format(sKisakuCon_SI.SIGT, "###0.0")
            σta.Text = Format(sKisakuCon_SI.SIGT, "###0.0")
            T.Text = Format(sKisakuCon_SI.T1, "###0.0")
            na.Text = Format(sKisakuCon_SI.HONA, "#0")
            ' AD goes through the numeric ToString, not Format; "0.00" keeps at least one integer
            ' digit and two decimals, so 1.5 becomes "1.50".
            lblP3_d.Text = sKisakuCon_SI.AD.ToString("0.00")
            lblP3_tau.Text = Format(sKisakuCon_SI.TAU, "#0.0")
            σs1.Text = Format(sKisakuCon_SI.T1, "##0.0")
            σs3.Text = Format(sKisakuCon_SI.AD, "##0.00")
            σs4.Text = Format(sKisakuCon_SI.HONA, "#0")
            σs5.Text = Format(sKisakuCon_SI.TOU1, "##0.0")
            σs6.Text = Format(sKisakuCon_SI.TOU, "###0.0")
            σs7.Text = Format(sKisakuCon_SI.TOU, "###0.0")
            ℓt1.Text = Format(sKisakuCon_SI.T1, "#0.0")
            ℓt2.Text = Format(sKisakuCon_SI.AD, "#0.00")
            ℓt3.Text = Format(sKisakuCon_SI.TAU, "#0.0")
            ℓt4.Text = Format(sKisakuCon_SI.HONA, "0")
            ℓt.Text = Format(sKisakuCon_SI.LT, "##0.0")
            ' ℓt and last show the same LT value with the same pattern in both branches.
            last.Text = Format(sKisakuCon_SI.LT, "##0.0")       'Mod2014.08.12
            σt_Tani.Text = "(N/mm )"
            σta1_Tani.Text = "(N/mm )"
            σta_Tani.Text = "N/mm )"
            T_Tani.Text = "kN)"
            ' This unit label holds the ² character itself; the other stress unit labels have a
            ' space where this one has ².
            lblP3_tau_Tani.Text = "N/mm²)"
            σs_Tani.Text = "(N/mm )"
            σsa_Tani.Text = "(N/mm )"
            σsa1_Tani.Text = "(N/mm )"
            ' a1–a6 are hidden here and shown in the CGS branch; no other control's visibility
            ' changes in this handler.
            a1.Visible = False
            a2.Visible = False
            a3.Visible = False
            a4.Visible = False
            a5.Visible = False
            a6.Visible = False
        Else
            σt1.Text = Format(sKisakuCon_CGS.T1, "##0.00")
            σt2.Text = Format(sKisakuCon_CGS.AD, "##0.00")
            σt3.Text = Format(sKisakuCon_CGS.HONA, "#0")
            σt4.Text = Format(sKisakuCon_CGS.SIGT1 * 100, "#####0")    '2015/09 単位の変更 #####→#####0
            σt5.Text = Format(sKisakuCon_CGS.SIGT * 100, "#####0")
            σta.Text = Format(sKisakuCon_CGS.SIGT * 100, "#####0")
            ' In CGS, SIGT1, SIGT, TAU, TOU1 and TOU are multiplied by 100 and formatted with no
            ' decimals. For example, SIGT = 1.234 gives 123.4, shown as "123".
            T.Text = Format(sKisakuCon_CGS.T1, "###0.00")
            na.Text = Format(sKisakuCon_CGS.HONA, "#0")
            lblP3_d.Text = sKisakuCon_CGS.AD.ToString("0.00")
            ' Pattern "0" rounds to a whole number with at least one digit: 0.567 becomes 56.7,
            ' shown as "57", and 0 shows as "0".
            lblP3_tau.Text = Format(sKisakuCon_CGS.TAU * 100, "0")
            σs1.Text = Format(sKisakuCon_CGS.T1, "##0.00")
            σs3.Text = Format(sKisakuCon_CGS.AD, "##0.00")
            σs4.Text = Format(sKisakuCon_CGS.HONA, "#0")
            σs5.Text = Format(sKisakuCon_CGS.TOU1 * 100, "#####0")
            σs6.Text = Format(sKisakuCon_CGS.TOU * 100, "######0")
            σs7.Text = Format(sKisakuCon_CGS.TOU * 100, "######0")
            ℓt1.Text = Format(sKisakuCon_CGS.T1, "#0.00")
            ℓt2.Text = Format(sKisakuCon_CGS.AD, "#0.00")
            ℓt3.Text = Format(sKisakuCon_CGS.TAU * 100, "0")
            ℓt4.Text = Format(sKisakuCon_CGS.HONA, "0")
            ℓt.Text = Format(sKisakuCon_CGS.LT, "##0.0")
            last.Text = Format(sKisakuCon_CGS.LT, "##0.0")      'Mod2014.08.12
            σt_Tani.Text = "(kgf/cm )"
            σta1_Tani.Text = "(kgf/cm )"
            σta_Tani.Text = "kgf/cm )"
            T_Tani.Text = "tf)"
            lblP3_tau_Tani.Text = "kgf/cm²)"
            σs_Tani.Text = "(kgf/cm )"
            σsa_Tani.Text = "(kgf/cm )"
            σsa1_Tani.Text = "(kgf/cm )"
            a1.Visible = True
            a2.Visible = True
            a3.Visible = True
            a4.Visible = True
            a5.Visible = True
            a6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the unit choice that Detail_Format reads: True gives SI output and False gives CGS.
    ''' Call it before the detail band is formatted.
    ''' </summary>
    Public Sub TaniServe(ByRef Tani As Boolean)
        ' Tani is ByRef but only read here, so the caller's variable is not changed.
        Me.TaniFlg = Tani
    End Sub

#End Region

End Class
