' Fills the text boxes of a group footer in an ActiveReports calculation sheet and attaches two
' sub-reports. The data comes from the first row of g_RikakuResult, the first row of g_Sekkeidt
' and the first three rows of g_Wiredt. All work happens in GroupFooter1_Format, which
' ActiveReports raises when it lays out the footer, so those tables must be filled before the
' report runs. The only arithmetic done here is scaling by 1000, dividing η by 100 and converting
' radians to degrees; every result, including the right-hand side of each printed equation, is
' read from stored columns.
Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Reads only row indexes 0 to 2. g_RikakuResult and g_Sekkeidt therefore need at least one row
    ''' and g_Wiredt at least three; otherwise the DataRowCollection indexer throws and the footer
    ''' is not filled. Every box is overwritten on each call, so formatting the footer again with
    ''' the same tables gives the same text.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format

        ' The three placeholders receive strings that Format has already produced, so the "0.0"
        ' patterns decide the rounding, not String.Format. For example, an L3 of 152.46 prints as
        ' ℓ0 = 152.5.
        MaxKeikan.Text = String.Format("∴最大径間・・・・・No.{0}　　ℓ0 = {1} (m)　　α = {2} (°)", g_RikakuResult.Rows(0)("NO1"), Format(g_RikakuResult.Rows(0)("L3"), "0.0"), Format(g_RikakuResult.Rows(0)("ARUFA"), "0.0"))
        ' NO1 is joined with & without a pattern, so it prints exactly as stored. The same value
        ' labels the span in kenNo further down.
        Kentou3.Text = "主索の最大張力は最大径間の上部支持点に生じる。故にNo." & g_RikakuResult.Rows(0)("NO1") & "径間について検討を行う。"
        'a・i
        a_i_ℓ.Text = Format(g_RikakuResult.Rows(0)("L3"), "0.0") & " × sec(" & Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0") & ")  = " & Format(g_RikakuResult.Rows(0)("L4"), "0.0") & " (m) (α ：仰角)"
        ' S from the design row is printed with three decimals everywhere it appears in this
        ' handler.
        a_i_β1.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        ' ARUFA1 is held in radians and converted to degrees for display; 0.5236 × 180 / 3.14159…
        ' gives 30.0. The same conversion recurs throughout the handler, sometimes with this
        ' written-out constant and sometimes with Math.PI, and both print alike at one decimal.
        a_i_β2.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        a_i_β3.Text = Format(g_RikakuResult.Rows(0)("BETA"), "0.000")
        ' The product L5 is read from the result row, not multiplied here. The equation text
        ' therefore shows whatever the earlier calculation stored, and changing that calculation
        ' needs no edit on this line.
        a_i_L.Text = Format(g_RikakuResult.Rows(0)("BETA"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("L4"), "0.0") & " = " & Format(g_RikakuResult.Rows(0)("L5"), "0.0") & " (m)"
        'a・ii
        a_ii_W01.Text = Format(g_Wiredt.Rows(0)("単位重量"), "0.0000") & "  (kg/m)"
        'a・iii
        a_iii_w1.Text = Format(g_RikakuResult.Rows(0)("W1M"), "0.0000")
        ' Starts with " × " because a_iii_w1 holds the first factor. Read together, the two boxes
        ' show W1M × L5 = WS1.
        a_iii_w2.Text = " × " & Format(g_RikakuResult.Rows(0)("L5"), "0.0") & " = " & Format(g_RikakuResult.Rows(0)("WS1"), "0.00") & "(kg)"
        'a・iv
        iv_φ01.Text = "1 + ( 4 ×" & Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " + tan(" & Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0") & "))"
        ' Denominator under the iv_φ01 numerator. The 1, 4 and 8 in these strings are printed text
        ' only and are never evaluated.
        iv_φ02.Text = "8 × " & Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        iv_φ03.Text = Format(g_RikakuResult.Rows(0)("FAI0"), "0.00")
        ' TMAX0 comes from the result row. It is printed at two decimals, matching the FAI0 and
        ' WS1 factors beside it.
        a_iv_t01.Text = Format(g_RikakuResult.Rows(0)("FAI0"), "0.00") & " × " & Format(g_RikakuResult.Rows(0)("WS1"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("TMAX0"), "0.00") & " (kgf)"


        'b・i
        b_i_w1.Text = Format(g_RikakuResult.Rows(0)("W1M"), "0.0000")
        ' Column 径 of wire row 0 is shown with one decimal, the same pattern used later in W_kei.
        b_i_w2.Text = Format(g_Wiredt.Rows(0)("径"), "0.0")
        b_i_w3.Text = Format(g_RikakuResult.Rows(0)("WWSAKU"), "0.00")

        ' Repeats the b・i weight and diameter in a second place on the layout. The patterns match
        ' b_i_w1 and b_i_w2, so both places print the same digits.
        W_WIN.Text = Format(g_RikakuResult.Rows(0)("W1M"), "0.0000")
        W_kei.Text = Format(g_Wiredt.Rows(0)("径"), "0.0")

        'b・ii
        b_ii_w21.Text = Format(g_RikakuResult.Rows(0)("WWCHU"), "0.00")
        'c・i
        c_i_p1.Text = "{" & Format(g_RikakuResult.Rows(0)("P1N"), "0") & " + " & Format(g_RikakuResult.Rows(0)("P9N"), "0") & " + " & Format(g_RikakuResult.Rows(0)("P8N"), "0") & " + " & Format(g_RikakuResult.Rows(0)("W23N"), "0.000")

        ' LK1, P1N, P9N, P8N, W23N, WP1N and D23N are each written into several boxes (c_i_, P_,
        ' Ap_, Pt_, Tb_) so that each part of the sheet shows them. A pattern change for one box
        ' should be repeated at the others, or the pages will disagree.
        c_i_p2.Text = Format(g_RikakuResult.Rows(0)("LK1"), "0.0")
        c_i_p3.Text = Format(g_RikakuResult.Rows(0)("WP1N"), "0.00") & " + " & Format(g_Sekkeidt.Rows(0)("Ar"), "0.00")
        c_i_p4.Text = Format(g_Sekkeidt.Rows(0)("Ah"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("D23N"), "0.000")
        c_i_p5.Text = Format(g_RikakuResult.Rows(0)("LK1"), "0.0")
        c_i_p6.Text = Format(g_RikakuResult.Rows(0)("PSAKU"), "0.00")
        ' Pattern "0" rounds to a whole number, so 1234.6 prints as 1235 (kgf).
        c_i_p1n.Text = Format(g_RikakuResult.Rows(0)("P1N"), "0") & "  (kgf)"
        c_i_p9n.Text = Format(g_RikakuResult.Rows(0)("P9N"), "0") & "  (kg)"
        c_i_p8n.Text = Format(g_RikakuResult.Rows(0)("P8N"), "0") & "  (kg)"
        'Wc-Won検討値用
        Wc_wo.Text = Format(g_Wiredt.Rows(1)("単位重量"), "0.0000")
        ' Rows 1 and 2 of g_Wiredt are read here and in the Wo, Tq, Th and Tb sections, while row
        ' 0 feeds the main-cable checks. The rows are matched by position only, so their order in
        ' the table matters.
        Wc_wm.Text = Format(g_Wiredt.Rows(2)("単位重量"), "0.0000")
        c_i_w23n.Text = Format(g_RikakuResult.Rows(0)("W23N"), "0.000")
        Lk_l.Text = Format(g_RikakuResult.Rows(0)("L5"), "0.0")
        c_i_Lk1.Text = Format(g_RikakuResult.Rows(0)("LK1"), "0.0") & "  (m)"
        Ap_po.Text = Format(g_RikakuResult.Rows(0)("P1N"), "0")
        c_i_wp1n.Text = Format(g_RikakuResult.Rows(0)("WP1N"), "0.00")
        c_i_Ar.Text = Format(g_Sekkeidt.Rows(0)("Ar"), "0.00")
        c_i_AH.Text = Format(g_Sekkeidt.Rows(0)("Ah"), "0.00")
        ' ToRoundDown is called with 0 before formatting, and the "0.0" pattern then prints one
        ' decimal of whatever it returns.
        ww_do.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("径"), 0), "0.0")
        ww_dm.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("径"), 0), "0.0")
        c_i_D23N.Text = Format(g_RikakuResult.Rows(0)("D23N"), "0.000")

        ' IDK is shown here and in c_i_idk, both at two decimals.
        P_I.Text = Format(g_RikakuResult.Rows(0)("IDK"), "0.00")
        P_Po.Text = Format(g_RikakuResult.Rows(0)("P1N"), "0")
        P_Pr.Text = Format(g_RikakuResult.Rows(0)("P9N"), "0")
        P_Pc.Text = Format(g_RikakuResult.Rows(0)("P8N"), "0")
        P_Wc.Text = Format(g_RikakuResult.Rows(0)("W23N"), "0.000")
        P_Lk1.Text = Format(g_RikakuResult.Rows(0)("LK1"), "0.0")
        P_Ap.Text = Format(g_RikakuResult.Rows(0)("WP1N"), "0.00")
        P_Ar.Text = Format(g_Sekkeidt.Rows(0)("Ar"), "0.00")
        P_Ah.Text = Format(g_Sekkeidt.Rows(0)("Ah"), "0.00")
        P_Ww.Text = Format(g_RikakuResult.Rows(0)("D23N"), "0.000")
        P_lk2.Text = Format(g_RikakuResult.Rows(0)("LK1"), "0.0")

        '(2)IV 衝撃
        c_ii_pchu.Text = Format(g_RikakuResult.Rows(0)("PCHU"), "0.00")
        '(3)
        I_uv.Text = Format(g_Sekkeidt.Rows(0)("uv"), "0.00")
        '(4)
        c_i_idk.Text = Format(g_RikakuResult.Rows(0)("IDK"), "0.00") & " (動荷重係数) "

        '(6)逆応力
        'Result
        a_2_wwsaku.Text = Format(g_RikakuResult.Rows(0)("WWSAKU"), "0.00")
        ' L5 is printed with one decimal here, as in every other box that shows it.
        a_2_l5.Text = Format(g_RikakuResult.Rows(0)("L5"), "0.0")
        a_2_wssaku.Text = Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00") & "  (kgf)"
        ' WSSAKU appears in the a, b, c and Wo parts, always with "0.00".
        b_2_wssaku.Text = Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00")
        b_2_faio.Text = Format(g_RikakuResult.Rows(0)("FAI0"), "0.00")
        b_2_twsaku.Text = Format(g_RikakuResult.Rows(0)("TWSAKU"), "0.00") & "  (kgf)"
        c_2_psaku.Text = Format(g_RikakuResult.Rows(0)("PSAKU"), "0.00")
        c_2_wssaku.Text = Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00")
        c_2_nsaku.Text = Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")
        ' The "1 + " is literal text around NSAKU. The sum is not computed; the ZSAKU shown beside
        ' it is the stored value.
        d_2_nsaku3.Text = "1 + " & Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")
        d_2_nsaku1.Text = Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")
        d_2_nsaku2.Text = Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")
        d_2_zsaku.Text = Format(g_RikakuResult.Rows(0)("ZSAKU"), "0.000")
        ' S × ZSAKU = SSAKU, all three taken from stored values. SSAKU uses four decimals here and
        ' in the two boxes that repeat it, including the "8 ×" denominator text.
        e_2_s1.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ZSAKU"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("SSAKU"), "0.0000")
        f_2_ssaku1.Text = Format(g_RikakuResult.Rows(0)("SSAKU"), "0.0000")
        f_2_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        f_2_ssaku2.Text = "8 × " & Format(g_RikakuResult.Rows(0)("SSAKU"), "0.0000")

        '計算T1
        f_2_ssaku3.Text = Format(g_RikakuResult.Rows(0)("MSAKU"), "0.00")
        ' The bracketed sum and the product are printed, not evaluated; TMAX1 after the equals
        ' sign is the stored result.
        g_2_t1.Text = "(" & Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("PSAKU"), "0.00") & ") × " & Format(g_RikakuResult.Rows(0)("MSAKU"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("TMAX1"), "0.00") & "  (kgf)"
        h_i_Bunshi.Text = Format(g_RikakuResult.Rows(0)("TMAX1"), "0.00") & " - " & Format(g_RikakuResult.Rows(0)("TWSAKU"), "0.00")
        ' 弾性係数_CGS is multiplied by 1000 before the "0" pattern, so a stored 10.0 prints as 10000.
        ' d_Bunbo uses the same scaling, so both strain fractions show the same denominator.
        h_i_Bunbo.Text = Format(g_Wiredt.Rows(0)("計算断面積"), "0.00") & " × " & Format(g_Wiredt.Rows(0)("弾性係数_CGS") * 1000.0, "0")
        ' DELE is printed with five decimals, here and in h_i_dele.
        h_i_dele2.Text = Format(g_RikakuResult.Rows(0)("DELE"), "0.00000")
        h_i_s2.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        h_i_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        h_i_dele.Text = Format(g_RikakuResult.Rows(0)("DELE"), "0.00000")
        h_i_ee.Text = Format(g_RikakuResult.Rows(0)("EE"), "0.000")


        ' L0 comes from the design row with two decimals, while L3 comes from the result row with
        ' one. The two values printed side by side can therefore differ in precision.
        ii_2_dl1.Text = Format(g_Sekkeidt.Rows(0)("L0"), "0.00")
        ii_2_l3.Text = Format(g_RikakuResult.Rows(0)("L3"), "0.0")
        ii_2_l6.Text = Format(g_RikakuResult.Rows(0)("L6"), "0.00000")
        ii_2_s2.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        ii_2_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        ii_1_l61.Text = Format(g_RikakuResult.Rows(0)("L6"), "0.00000")
        ' Wraps L6 as "( 1 - L6 )" text for a denominator. L6 itself prints identically in ii_2_l6
        ' and ii_1_l61.
        ii_1_l62.Text = "( 1 - " & Format(g_RikakuResult.Rows(0)("L6"), "0.00000") & ")"
        ii_2_ED.Text = Format(g_RikakuResult.Rows(0)("ED"), "0.000")

        iii_2_s2.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        iii_2_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        ' Column t is printed with pattern "0", so a fractional value is rounded to a whole
        ' number. ET_C1 shows the same value.
        iii_2_c1.Text = Format(g_Sekkeidt.Rows(0)("t"), "0")
        iii_2_ET.Text = Format(g_RikakuResult.Rows(0)("ET"), "0.000")
        ' EE × ED × ET = E0; the product is the stored E0, not the multiplication of the three
        ' printed factors.
        iv_ε.Text = Format(g_RikakuResult.Rows(0)("EE"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ED"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ET"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("E0"), "0.000")
        i_s1.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ZSAKU"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("E0"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("HSSAKU"), "0.0000")
        φ1_hssaku1.Text = Format(g_RikakuResult.Rows(0)("HSSAKU"), "0.0000")
        φ1_arufa.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        φ1_hssaku2.Text = CStr(8) & " × " & Format(g_RikakuResult.Rows(0)("HSSAKU"), "0.0000")
        φ1_hmsaku.Text = Format(g_RikakuResult.Rows(0)("HMSAKU"), "0.00")
        i_T1.Text = "(" & Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("PSAKU"), "0.00") & " ) × " & Format(g_RikakuResult.Rows(0)("HMSAKU"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("HSAKUTMAX"), "0.00") & " (kgf)"
        ' 切断荷重_CGS is scaled by 1000, like the modulus, and printed beside HSAKUTMAX. The ratio
        ' SF2 is read from the result row, not divided here.
        sf_ta.Text = Format(g_Wiredt.Rows(0)("切断荷重_CGS") * 1000.0, "0")
        sf_hsakutmax.Text = Format(g_RikakuResult.Rows(0)("HSAKUTMAX"), "0.00")
        sf_sf2.Text = Format(g_RikakuResult.Rows(0)("SF2"), "0.0")
        ' SyuAnzen is the design-row value placed next to SF2 on the sheet. The code makes no
        ' comparison between them.
        SyuAnzen.Text = Format(g_Sekkeidt.Rows(0)("SyuAnzen"), "0.0")

        '(7)中間支持点
        W_W2.Text = Format(g_RikakuResult.Rows(0)("WWCHU"), "0.00")
        C_W_L5.Text = Format(g_RikakuResult.Rows(0)("L5"), "0.0")
        w_wschu.Text = Format(g_RikakuResult.Rows(0)("WSCHU"), "0.00") & " (kgf)"
        ' The intermediate-support line reuses the main-span FAI0 as its factor: WSCHU × FAI0 =
        ' TWCHU.
        T0_twchu.Text = Format(g_RikakuResult.Rows(0)("WSCHU"), "0.00") & " × " & Format(g_RikakuResult.Rows(0)("FAI0"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("TWCHU"), "0.00") & " (kgf)"

        n_PCHU.Text = Format(g_RikakuResult.Rows(0)("PCHU"), "0.00")
        n_WSCHU.Text = Format(g_RikakuResult.Rows(0)("WSCHU"), "0.00")
        n_nchu.Text = Format(g_RikakuResult.Rows(0)("NCHU"), "0.00")

        z1_zchu.Text = Format(g_RikakuResult.Rows(0)("ZCHU"), "0.000")
        Z1_NCHU1.Text = Format(g_RikakuResult.Rows(0)("NCHU"), "0.00")
        Z1_NCHU2.Text = Format(g_RikakuResult.Rows(0)("NCHU"), "0.00")
        Z1_NCHU3.Text = "1 + " & Format(g_RikakuResult.Rows(0)("NCHU"), "0.00")
        ' Same S × Z = S layout as e_2_s1, but fed by ZCHU and SCHU for the intermediate support.
        s1_schu.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ZCHU"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("SCHU"), "0.0000")
        φ_8S1.Text = "8 × " & Format(g_RikakuResult.Rows(0)("SCHU"), "0.0000")
        φ_SCHU.Text = Format(g_RikakuResult.Rows(0)("SCHU"), "0.0000")
        φ_ARUFA.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        φ1_mchu.Text = Format(g_RikakuResult.Rows(0)("MCHU"), "0.00")
        ' Same bracket layout as g_2_t1 and i_T1, using WSCHU, PCHU and MCHU; TCHU is read, not
        ' computed.
        t1_tchu.Text = "( " & Format(g_RikakuResult.Rows(0)("WSCHU"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("PCHU"), "0.00") & ") × " & Format(g_RikakuResult.Rows(0)("MCHU"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("TCHU"), "0.00") & " (kgf)"
        'a・2
        d_Bunshi.Text = Format(g_RikakuResult.Rows(0)("TCHU"), "0.00") & " - " & Format(g_RikakuResult.Rows(0)("TWCHU"), "0.00")
        ' Same scaled area × modulus text as h_i_Bunbo, so the two strain checks share one
        ' denominator.
        d_Bunbo.Text = Format(g_Wiredt.Rows(0)("計算断面積"), "0.00") & " × " & Format(g_Wiredt.Rows(0)("弾性係数_CGS") * 1000.0, "0")

        H_e_delechu.Text = Format(g_RikakuResult.Rows(0)("DELECHU"), "0.00000")
        e_S.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        e_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        e_DELECHU.Text = Format(g_RikakuResult.Rows(0)("DELECHU"), "0.00000")
        εe_eechu.Text = Format(g_RikakuResult.Rows(0)("EECHU"), "0.000")
        DD_LL0.Text = Format(g_Sekkeidt.Rows(0)("L0"), "0.00")
        DD_L0.Text = Format(g_RikakuResult.Rows(0)("L3"), "0.0")
        d_l6.Text = Format(g_RikakuResult.Rows(0)("L6"), "0.00000")
        ED_Bunbo.Text = "( 1 - " & Format(g_RikakuResult.Rows(0)("L6"), "0.00000") & ")"
        ED_S.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        ' From here on the degree conversion uses Math.PI instead of the written-out constant; the
        ' printed values stay the same.
        ED_α.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / Math.PI, "0.0")
        ED_L6.Text = "× " & Format(g_RikakuResult.Rows(0)("L6"), "0.00000")
        εd_ED.Text = Format(g_RikakuResult.Rows(0)("ED"), "0.000")
        ET_S.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        ET_ARUFA.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / Math.PI, "0.0")
        ET_C1.Text = Format(g_Sekkeidt.Rows(0)("t"), "0")
        εt_ET.Text = Format(g_RikakuResult.Rows(0)("ET"), "0.000")
        εt_edchu.Text = Format(g_RikakuResult.Rows(0)("EECHU"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ED"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ET"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("E0CHU"), "0.000")
        s_hschu.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("ZCHU"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("E0CHU"), "0.000") & " = " & Format(g_RikakuResult.Rows(0)("HSCHU"), "0.0000")
        φ1_Bunbo.Text = "8 × " & Format(g_RikakuResult.Rows(0)("HSCHU"), "0.0000")
        φ_HSCHU.Text = Format(g_RikakuResult.Rows(0)("HSCHU"), "0.0000")
        φ_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / Math.PI, "0.0")
        s_hmchu.Text = Format(g_RikakuResult.Rows(0)("HMCHU"), "0.00")
        ' HCHUTMAX is the stored result printed after the equals sign; the bracketed factors are
        ' display text only.
        T1_hchutmax.Text = "(" & Format(g_RikakuResult.Rows(0)("WSCHU"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("PCHU"), "0.00") & " ) × " & Format(g_RikakuResult.Rows(0)("HMCHU"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("HCHUTMAX"), "0.00") & " (kgf) "

        'サブレポート
        kenNo.Text = "NO." & g_RikakuResult.Rows(0)("NO1")
        ' PT1, WS11 and N1 are read only for these three boxes and appear nowhere else in the
        ' handler.
        n_p.Text = Format(g_RikakuResult.Rows(0)("PT1"), "0.00")
        n_w.Text = Format(g_RikakuResult.Rows(0)("WS11"), "0.00")
        n_n.Text = Format(g_RikakuResult.Rows(0)("N1"), "0.00")

        '骨格計算書
        Dim r As New ActiveRptSenkeiCal()
        ' A new ActiveRptSenkeiCal is created and attached each time Format runs, so every footer
        ' layout gets a fresh sub-report instance.
        Me.SubReport1.Report = r
        '力客台帳
        Dim r1 As New ActiveRptRikakuCal()
        ' Same pattern for the second sub-report: a new ActiveRptRikakuCal is attached on each
        ' call.
        Me.SubReport2.Report = r1


        'Wo逆算
        w_wwsaku.Text = Format(g_RikakuResult.Rows(0)("WWSAKU"), "0.00")
        w_l5.Text = Format(g_RikakuResult.Rows(0)("L5"), "0.0")
        w_wssaku.Text = Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00") & "  (kgf)"

        ' Shows the unit weights of wire rows 1 and 2 joined by " + ". W23N in the next box is the
        ' stored figure, not their sum computed here.
        wc_w.Text = Format(g_Wiredt.Rows(1)("単位重量"), "0.0000") & " + " & Format(g_Wiredt.Rows(2)("単位重量"), "0.0000")
        wc_w23n.Text = Format(g_RikakuResult.Rows(0)("W23N"), "0.000")
        c_n_p.Text = Format(g_RikakuResult.Rows(0)("PSAKU"), "0.00")
        c_n_w.Text = Format(g_RikakuResult.Rows(0)("WSSAKU"), "0.00")
        c_n_n.Text = Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")

        tanθ_arufa1.Text = Format(g_RikakuResult.Rows(0)("ARUFA1") * 180 / Math.PI, "0.0")
        tanθ_s2.Text = Format(g_Sekkeidt.Rows(0)("S"), "0.000")
        tanθ_nsaku.Text = Format(g_RikakuResult.Rows(0)("NSAKU"), "0.00")
        ' OTANS is shown with three decimals; the angle OSITA is displayed on its own line with
        ' one decimal and a degree mark.
        tanθ_otans.Text = Format(g_RikakuResult.Rows(0)("OTANS"), "0.000")
        θ_osita.Text = Format(g_RikakuResult.Rows(0)("OSITA"), "0.0") & "( °)"

        'テタナス
        Pt_p1n.Text = Format(g_RikakuResult.Rows(0)("P1N"), "0")
        Pt_p8n.Text = Format(g_RikakuResult.Rows(0)("P8N"), "0")
        Pt_p9n.Text = Format(g_RikakuResult.Rows(0)("P9N"), "0")
        Pt_w23n.Text = Format(g_RikakuResult.Rows(0)("W23N"), "0.000")

        Pt_l5.Text = Format(g_RikakuResult.Rows(0)("L5"), "0.0")
        ' OPT is printed at one decimal here and in Tp_opt and Tu_Tu.
        Pt_opt.Text = Format(g_RikakuResult.Rows(0)("OPT"), "0.0") & "  (kgf)"

        Tp_opt.Text = Format(g_RikakuResult.Rows(0)("OPT"), "0.0")
        Tp_osita.Text = Format(g_RikakuResult.Rows(0)("OSITA"), "0.0")
        Tp_Tp.Text = Format(g_RikakuResult.Rows(0)("OTP"), "0.0") & "  (kgf)"
        ' The 0.05 and 1 are fixed text, and OTU after the equals sign is read from the result
        ' row. For example, an OPT of 2000.0 prints as "0.05 × 1 × 2000.0 = " followed by the
        ' stored OTU.
        Tu_Tu.Text = "0.05 × 1 × " & Format(g_RikakuResult.Rows(0)("OPT"), "0.0") & " = " & Format(g_RikakuResult.Rows(0)("OTU"), "0.00") & "  (kgf)"
        ' 1.2 × S × L3 = OFT, printed in metres. OFT then reappears as a factor in Tq_oft.
        ft_ft.Text = "1.2 × " & Format(g_Sekkeidt.Rows(0)("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(0)("L3"), "0.0") & " = " & Format(g_RikakuResult.Rows(0)("OFT"), "0.00") & "  (m)"

        Tq_w1.Text = Format(g_Wiredt.Rows(1)("単位重量"), "0.0000")
        Tq_l3.Text = Format(g_RikakuResult.Rows(0)("L3"), "0.0")
        Tq_oft.Text = Format(g_RikakuResult.Rows(0)("OFT"), "0.00")

        ' OTQ is the stored value; the Tq factors above it are shown separately, and no product is
        ' formed.
        Tq_otq.Text = Format(g_RikakuResult.Rows(0)("OTQ"), "0.00") & "  (kgf)"
        Th_w1.Text = Format(g_Wiredt.Rows(1)("単位重量"), "0.0000")
        Th_ht.Text = Format(g_Sekkeidt.Rows(0)("ht"), "0.00")
        Th_oht.Text = Format(g_RikakuResult.Rows(0)("OHT"), "0.00") & "  (kgf)"

        ' Lists the four parts and the stored total OTT. The parts keep their own patterns, so
        ' their printed digits may not add up exactly to the printed total.
        Tt_Tt.Text = Format(g_RikakuResult.Rows(0)("OTP"), "0.0") & " + " & Format(g_RikakuResult.Rows(0)("OTU"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("OTQ"), "0.00") & " + " & Format(g_RikakuResult.Rows(0)("OHT"), "0.00") & " = " & Format(g_RikakuResult.Rows(0)("OTT"), "0.00") & "  (kgf)"
        ' Breaking load of wire row 1, scaled by 1000 like the main cable, is printed for the SFOE
        ' check against OukouAnzen.
        SF_TA_o.Text = Format(g_Wiredt.Rows(1)("切断荷重_CGS") * 1000.0, "0")

        SF_OTT.Text = Format(g_RikakuResult.Rows(0)("OTT"), "0.00")
        SF_SFOE.Text = Format(g_RikakuResult.Rows(0)("SFOE"), "0.0")
        OukouAnzen.Text = Format(g_Sekkeidt.Rows(0)("OukouAnzen"), "0.0")
        Wl_W.Text = Format(g_RikakuResult.Rows(0)("W1"), "0.0000")

        Tb_P1N.Text = Format(g_RikakuResult.Rows(0)("P1N"), "0")
        Tb_P9N.Text = Format(g_RikakuResult.Rows(0)("P9N"), "0")

        Tb_Wl.Text = Format(g_RikakuResult.Rows(0)("W1"), "0.0000")
        ' Tb_L2 shows column h from the design row, despite its name.
        Tb_L2.Text = Format(g_Sekkeidt.Rows(0)("h"), "0.00")
        Tb_Wl_2.Text = Format(g_RikakuResult.Rows(0)("W1"), "0.0000")
        Tb_HT.Text = Format(g_Sekkeidt.Rows(0)("HT"), "0.00")
        Tb_NM1.Text = Format(g_Sekkeidt.Rows(0)("N"), "0")
        Tb_K.Text = Format(g_RikakuResult.Rows(0)("K"), "0.00")
        Tb_TNMAX.Text = Format(g_RikakuResult.Rows(0)("TNMAX"), "0.00")
        ' Wire row 2 supplies the breaking load for the TNMAX check, which is printed beside SF6
        ' and MakiAnzen.
        SF_TA3.Text = Format(g_Wiredt.Rows(2)("切断荷重_CGS") * 1000.0, "0")
        SF_TNMAX.Text = Format(g_RikakuResult.Rows(0)("TNMAX"), "0.00")
        SF6.Text = Format(g_RikakuResult.Rows(0)("SF6"), "0.0")
        MakiAnzen.Text = Format(g_Sekkeidt.Rows(0)("MakiAnzen"), "0.0")

        ' OTT is printed here with one decimal, whereas SF_OTT shows two decimals, and v is
        ' printed as a whole number.
        Ps_Bunshi.Text = "(" & Format(g_RikakuResult.Rows(0)("OTT"), "0.0") & " - " & Format(g_RikakuResult.Rows(0)("OTQ"), "0.00") & ") ×" & Format(g_Sekkeidt.Rows(0)("v"), "0")
        ' η is divided by 100 before formatting, so a stored 80 prints as 0.80. The 75 and 60 are
        ' fixed text.
        Ps_Bunbo.Text = "75 × 60 × " & Format(g_Sekkeidt.Rows(0)("η") / 100, "0.00")
        ' PS is the stored result of the power calculation, labelled in ps.
        Ps_Ps.Text = Format(g_RikakuResult.Rows(0)("PS"), "0.00") & "  (ps)"

    End Sub
End Class
