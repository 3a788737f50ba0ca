' Fills the labels of this report's detail section when it formats, working only from global
' condition and result objects that must already be filled before the report runs. The condition
' value SS chooses which subreport goes into the subreport control and which yield value is
' printed. Most labels show a formula with the stored inputs put in beside the stored result, so
' the text only displays values and computes nothing. The last block repeats several earlier
' results as a summary.
Imports System.Math
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Partial Public Class S_ActRept_06_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Handles the detail Format event, so the labels are rewritten each time the section is laid
    ''' out.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Only 1 and 2 are handled here; any other SS leaves the subreport control's Report as it
        ' was.
        Select Case g_sShityuJoken.SS
            Case 1
                Dim Rept_06_2_1 As New S_ActRept_06_2_1
                Me.S_SubRept_06_2_a.Report = Rept_06_2_1
            Case 2
                Dim Rept_06_2_2 As New S_ActRept_06_2_2
                Me.S_SubRept_06_2_a.Report = Rept_06_2_2
        End Select
        '●膨出形振動（鉛直Ｆ成分）
        'panduan 5.2.6

        '膨出し部・水平振動によるも軸方向力σH
        Me.σH_σH.Text = Format(g_sShityuKekkaSI.HTTMAX, "0.00") + " + 2 × (" + Format(g_RikakuResult_s.Rows(1).Item("OTT"), "0.00") + " )+ " + Format(g_RikakuResult_s.Rows(1).Item("TNMAX"), "0.00") + " = " + Format(g_sShityuKekkaSI.SSIGH, "0.00")

        '1. 地震により梁中心線方向に生ずる荷重σWw
        Me.σWw_Shiki.Text = "0.199 × {" & g_Wiredt_s.Rows(0).Item("径") & " + 2 × (" & g_Wiredt_s.Rows(1).Item("径") & " )+ " & g_Wiredt_s.Rows(2).Item("径") & "}"
        ' The 0.199 in this text is a fixed literal, and SSIGW is shown as already stored, so
        ' changing the factor here changes only what is printed.
        Me.σWw.Text = Format(g_sShityuKekkaSI.SSIGW, "0.000") + "  (KN/m)        (Pw =0.199)"

        '2. 地震により梁に生ずる軸方向力σH
        HxSSIGH.Text = Format(g_sShityuKekkaSI.SSIGH, "0.00")
        ' The "0" format rounds the angle to a whole number, so 12.6 prints as 13.
        Me.Hx_θ.Text = Format(g_sShityuJoken.SSITA, "0") '偏心による曲げモーメント発生角度
        Me.Hx_S1S2.Text = Format(g_sShityuJoken.SSW, "0.0") + " + " + Format(g_sShityuJoken.SSO, "0.0")
        Hx_σWw.Text = Format(g_sShityuKekkaSI.SSIGW, "0.000")

        Me.Hx_Hx.Text = Format(g_sShityuKekkaSI.SHX, "0.00") + "  (kN)"

        '膨出し基部Bに生じる軸方向力σH
        Me.σH.Text = Format(g_sShityuKekkaSI.HBB, "0.00") + " + 2 × (" + Format(g_sShityuKekkaSI.HBBE, "0.00") + " )+ " + Format(g_sShityuKekkaSI.HBBM, "0.00") + " = " + Format(g_sShityuKekkaSI.SSIGHB, "0.00")

        '補正係数εk(P1-S1,S2)
        'panduan 5.2.6

        Me.εk_S1_S2.Text = "(" + Format(g_sShityuJoken.SSW, "0.0") + " + " + Format(g_sShityuJoken.SSO, "0.0") + ")"
        Me.εk.Text = Format(g_sShityuKekkaSI.SEK1, "0.00")
        ' Both bounds are included, so SEK1 = 0.39 or 0.63 gets the 範囲内 wording.
        If g_sShityuKekkaSI.SEK1 >= 0.39 AndAlso g_sShityuKekkaSI.SEK1 <= 0.63 Then
            Me.Label66.Text = "0.39 ≦ εk ≦ 0.63 の範囲内の為　εk ="
        Else
            Me.Label66.Text = "0.39 ≦ εk ≦ 0.63 の範囲外の為　εk ="
        End If
        ' The value printed after the range text is SEK, a separate stored value, not SEK1.
        Me.εk2.Text = Format(g_sShityuKekkaSI.SEK, "#0.00")

        '地震により膨出し部において梁中心線方向に生じる荷重σWw
        '地震により梁に生じる軸方向力σW

        Me.σWw2_shiki.Text = "2.35 × " + Format(g_sShityuKekkaSI.SEK, "0.00") + " × {" + Format(g_Wiredt_s.Rows(0).Item("径"), "0.0") + " + 2 × (" + Format(g_Wiredt_s.Rows(1).Item("径"), "0.0") + " )+ " + Format(g_Wiredt_s.Rows(2).Item("径"), "0.0") + "}"
        Me.σWw2.Text = Format(g_sShityuKekkaSI.SSIGWB, "0.000") + "  (kN/m)"
        Me.Hxb_σHsin.Text = Format(g_sShityuKekkaSI.SSIGHB, "0.00")
        Me.Hxb_θ.Text = Format(g_sShityuJoken.SSITA, "0")
        Me.Hxb_S1_S2.Text = Format(g_sShityuJoken.SSW, "0.0") + " + " + Format(g_sShityuJoken.SSO, "0.0")

        Me.Hxb_σWw.Text = Format(g_sShityuKekkaSI.SSIGWB, "0.000")

        Me.Hxb_Hxb.Text = Format(g_sShityuKekkaSI.SHXB, "0.00") + "  (kN)"

        '地震に対する強度の計算
        Me.Vs1.Text = Format(g_sShityuKekkaSI.SVS, "0.00")

        ' As at the top, only SS values 1 and 2 set Hys1; any other value keeps its design-time
        ' text.
        Select Case g_sShityuJoken.SS
            Case 1 '小口径助管台
                Me.Hys1.Text = Format(g_sShityuKekkaSI.SHYSE, "0.00")

            Case 2 '大口径助管台
                Me.Hys1.Text = Format(g_sShityuKekkaSI.SHYSC, "0.00")

        End Select

        ' Hx, Vsb and Hxb repeat values printed above, here without units.
        Me.Hx1.Text = Format(g_sShityuKekkaSI.SHX, "0.00")
        Me.Vsb1.Text = Format(g_sShityuKekkaSI.SVSB, "0.00")
        Me.Hxb1.Text = Format(g_sShityuKekkaSI.SHXB, "0.00")
    End Sub
End Class
