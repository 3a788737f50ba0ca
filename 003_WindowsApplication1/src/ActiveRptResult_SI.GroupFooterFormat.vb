Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "外部委託による計算書"

    ''' <summary>
    ''' Only formats values already stored in g_RikakuResult, g_Sekkeidt and g_Wiredt. Nothing is
    ''' recalculated here, so each printed "a × b = c" line shows stored operands and a stored
    ''' result. Because each number is rounded on its own, the printed arithmetic can be off in the
    ''' last digit. The code needs at least two rows in g_RikakuResult and g_Sekkeidt and three rows
    ''' in g_Wiredt.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        '最大径間
        Me.MaxKeikan.Text = String.Format("∴最大径間・・・・・No.{0}　　ℓ0 = {1} (m)　　α = {2} (°)", _
                                    g_RikakuResult.Rows(0).Item("NO1"), _
                                    Format(g_RikakuResult.Rows(0).Item("L3"), "0.0"), _
                                    Format(g_RikakuResult.Rows(0).Item("ARUFA"), "0.0"))
        ' The headline above takes NO1 from row 0, while this sentence and every check below read
        ' row 1.
        Me.Kentou3.Text = "主索の最大張力は最大径間の上部支持点に生じる。故にNo." _
                        & g_RikakuResult.Rows(1).Item("NO1") & "径間について検討を行う。"
        '=== 水平長さ ===
        With Me.a_i_ℓ
            ' ARUFA1 is held in radians and turned into degrees only for printing, e.g. 0.5236 ×
            ' 180 / π = 30.0. The same conversion recurs with Math.PI; at one decimal both give
            ' the same text.
            .Text = Format(g_RikakuResult.Rows(1).Item("L3"), "0.0") _
                    & " × sec(" & Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0") & ")" & "  = " _
                    & Format(g_RikakuResult.Rows(1).Item("L4"), "0.0") & " (m) (α ：仰角)"
        End With
        '=== S β ===
        Me.a_i_β1.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        ' Repeats the degree conversion used inside a_i_ℓ. The angle printed alone here and the
        ' one inside the secant expression therefore come from the same stored radians with the
        ' same rounding.
        Me.a_i_β2.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        ' BETA is printed to three decimals here and in the same format as the first operand at
        ' a_i_L, so both places show identical text.
        Me.a_i_β3.Text = Format(g_RikakuResult.Rows(1).Item("BETA"), "0.000")
        '=== l ===
        With Me.a_i_L
            ' Reads as BETA × L4 = L5, with each part rounded separately. For stored 1.0204,
            ' 100.04 and 102.08 it prints "1.020 × 100.0 = 102.1 (m)", although multiplying the
            ' printed operands would give 102.0.
            .Text = Format(g_RikakuResult.Rows(1).Item("BETA"), "0.000") _
                & " × " & Format(g_RikakuResult.Rows(1).Item("L4"), "0.0") _
                & " = " & Format(g_RikakuResult.Rows(1).Item("L5"), "0.0") & " (m)"
        End With

        ' 9.81 is printed text only. The product beside it comes from W1M, so changing this
        ' literal changes no result.
        Me.a_ii_W01.Text = "9.81 × " & Format(g_Wiredt.Rows(0).Item("単位重量"), "0.0000")
        ' W1M, WWSAKU, WWCHU, W23N, D23N and W1 are stored at 1/1000 of the printed figure, e.g. a
        ' stored 0.0215 prints as 21.5.
        Me.a_ii_W02.Text = Format(g_RikakuResult.Rows(1).Item("W1M") * 1000.0, "0.0")
        ' Uses the same stored W1M and scaling as a_ii_W02, so the result of one line is echoed as
        ' the first operand of the next.
        Me.a_iii_w1.Text = Format(g_RikakuResult.Rows(1).Item("W1M") * 1000.0, "0.0")
        With Me.a_iii_w2
            ' Starts with " × " because a_iii_w1 holds the first operand; one printed line is
            ' split across the two controls.
            .Text = " × " & Format(g_RikakuResult.Rows(1).Item("L5"), "0.0") _
                & " = " & Format(g_RikakuResult.Rows(1).Item("WS1"), "0.00") & "(kN)"
        End With

        ' For stored S 0.050 and ARUFA1 0.5236, this builds "1 + ( 4 ×0.050 + tan(30.0))". The
        ' angle inside tan is the degree figure, not the radians held in storage.
        With Me.iv_φ01
              ' The expression is assembled as text only. FAI0 at iv_φ03 is read from storage, not
              ' evaluated from this string.
              .Text = "1 + ( 4 ×" & _
                    Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " + tan(" & _
                    Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0") & "))"
        End With
        ' Writes only the text "8 × " and S; no division is performed.
        Me.iv_φ02.Text = "8 × " & Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        ' FAI0 keeps the "0.00" format in all four controls that show it (iv_φ03, a_iv_t01,
        ' b_2_faio, T0_twchu), so they print the same digits.
        Me.iv_φ03.Text = Format(g_RikakuResult.Rows(1).Item("FAI0"), "0.00")
        With Me.a_iv_t01
            ' Prints FAI0 × WS1 = TMAX0. WS1 is the same stored value, in the same format, that
            ' closes the a_iii_w2 line, which keeps the two steps visibly linked.
            .Text = Format(g_RikakuResult.Rows(1).Item("FAI0"), "0.00") & " × " _
                & Format(g_RikakuResult.Rows(1).Item("WS1"), "0.00") & " = " _
                & Format(g_RikakuResult.Rows(1).Item("TMAX0"), "0.00") & " (kN)"
        End With

        ' Writes only an opening parenthesis, W1M in the printed scale and a trailing " × ". The
        ' parenthesis is not closed in this text, and the row 0 diameter is set separately in
        ' b_i_w2.
        Me.b_i_w1.Text = "(" & Format(g_RikakuResult.Rows(1).Item("W1M") * 1000.0, "0.0") & " × "
        ' Takes the diameter from row 0 of g_Wiredt, the same cell that W_kei prints in the same
        ' one-decimal format.
        Me.b_i_w2.Text = Format(g_Wiredt.Rows(0).Item("径"), "0.0")
        ' WWSAKU here and WWCHU in b_ii_w21 are both scaled by 1000 and printed at one decimal, so
        ' the two weights read at the same precision.
        Me.b_i_w3.Text = Format(g_RikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "0.0")
        Me.W_WIN.Text = Format(g_RikakuResult.Rows(1).Item("W1M") * 1000.0, "0.0")
        Me.W_kei.Text = Format(g_Wiredt.Rows(0).Item("径"), "0.0")
        Me.b_ii_w21.Text = Format(g_RikakuResult.Rows(1).Item("WWCHU") * 1000.0, "0.0")

        With Me.c_i_p1
            ' Only the opening brace and the first four terms are here; c_i_p2 to c_i_p6 carry the
            ' rest of the expression.
            .Text = "{" & _
                Format(g_RikakuResult.Rows(1).Item("P1N"), "0.0") & " + " & _
                Format(g_RikakuResult.Rows(1).Item("P9N"), "0.00") & " + " & _
                Format(g_RikakuResult.Rows(1).Item("P8N"), "0.00") & " + " & _
                Format(g_RikakuResult.Rows(1).Item("W23N") * 1000.0, "0.00")
        End With

        ' LK1 is printed at one decimal in c_i_p2, c_i_p5, c_i_Lk1, P_Lk1 and P_lk2, so every
        ' appearance of it matches.
        Me.c_i_p2.Text = Format(g_RikakuResult.Rows(1).Item("LK1"), "0.0")
        ' WP1N and Ar are joined as a sum in text only; their total is not computed anywhere in
        ' this method.
        Me.c_i_p3.Text = Format(g_RikakuResult.Rows(1).Item("WP1N"), "0.00") & " + " & _
                         Format(g_Sekkeidt.Rows(1).Item("Ar"), "0.00")

        ' Ah is read from g_Sekkeidt, but D23N comes from g_RikakuResult scaled by 1000; both
        ' print with two decimals.
        Me.c_i_p4.Text = Format(g_Sekkeidt.Rows(1).Item("Ah"), "0.00") & " + " & _
                         Format(g_RikakuResult.Rows(1).Item("D23N") * 1000.0, "0.00")

        Me.c_i_p5.Text = Format(g_RikakuResult.Rows(1).Item("LK1"), "0.0")
        ' PSAKU is printed as a stored value. The same value is reused unchanged by c_2_psaku,
        ' c_n_p, g_2_t1 and i_T1.
        Me.c_i_p6.Text = Format(g_RikakuResult.Rows(1).Item("PSAKU"), "0.00")

        ' "###0" prints whole numbers without leading zeros; a zero still prints as "0".
        Me.Po_p1.Text = Format(g_Sekkeidt.Rows(1).Item("P1"), "###0")
        Me.c_i_p1n.Text = Format(g_RikakuResult.Rows(1).Item("P1N"), "0.0") & "  (kN)"
        ' "##0" and "###0" give the same text for these values, since extra integer digits still
        ' print. For example, 1500 prints "1500" and 12.6 prints "13".
        Me.Pr_P3.Text = Format(g_Sekkeidt.Rows(1).Item("P3"), "##0")
        Me.c_i_p9n.Text = Format(g_RikakuResult.Rows(1).Item("P9N"), "0.00") & "  (kN)"
        Me.Pc_p2.Text = Format(g_Sekkeidt.Rows(1).Item("P2"), "###0")
        Me.c_i_p8n.Text = Format(g_RikakuResult.Rows(1).Item("P8N"), "0.00") & "  (kN)"
        ' ToRoundDown is applied before the four-decimal format, so the digits come from its
        ' result rather than from Format's own rounding. wc_w prints the same unit weights without
        ' it, so the two places can differ in the last digit.
        Me.Wc_wo.Text = Format(ToRoundDown(g_Wiredt.Rows(1).Item("単位重量"), 4), "0.0000")
        ' Reads row 2 of g_Wiredt, while Wc_wo reads row 1; both go through the same four-digit
        ' round-down.
        Me.Wc_wm.Text = Format(ToRoundDown(g_Wiredt.Rows(2).Item("単位重量"), 4), "0.0000")
        Me.c_i_w23n.Text = Format(g_RikakuResult.Rows(1).Item("W23N") * 1000.0, "0.00")
        Me.Lk_l.Text = Format(g_RikakuResult.Rows(1).Item("L5"), "0.0")
        Me.c_i_Lk1.Text = Format(g_RikakuResult.Rows(1).Item("LK1"), "0.0") & "  (m)"
        Me.Ap_po.Text = Format(g_RikakuResult.Rows(1).Item("P1N"), "0.0")
        Me.c_i_wp1n.Text = Format(g_RikakuResult.Rows(1).Item("WP1N"), "0.00")
        Me.c_i_Ar.Text = Format(g_Sekkeidt.Rows(1).Item("Ar"), "0.00")
        Me.c_i_AH.Text = Format(g_Sekkeidt.Rows(1).Item("Ah"), "0.00")
        ' With 0 digits passed to ToRoundDown, the "0.0" format shows that result with one decimal
        ' place.
        Me.ww_do.Text = Format(ToRoundDown(g_Wiredt.Rows(1).Item("径"), 0), "0.0")
        Me.ww_dm.Text = Format(ToRoundDown(g_Wiredt.Rows(2).Item("径"), 0), "0.0")
        Me.c_i_D23N.Text = Format(g_RikakuResult.Rows(1).Item("D23N") * 1000.0, "0.00")
        ' IDK appears here and again at c_i_idk in the same format; the second copy is followed by
        ' its label text.
        Me.P_I.Text = Format(g_RikakuResult.Rows(1).Item("IDK"), "0.00")
        ' The P_ controls repeat the c_i_ values with the same columns and formats, so the two
        ' presentations agree digit for digit.
        Me.P_Po.Text = Format(g_RikakuResult.Rows(1).Item("P1N"), "0.0")
        Me.P_Pr.Text = Format(g_RikakuResult.Rows(1).Item("P9N"), "0.00")
        Me.P_Pc.Text = Format(g_RikakuResult.Rows(1).Item("P8N"), "0.00")
        Me.P_Wc.Text = Format(g_RikakuResult.Rows(1).Item("W23N") * 1000.0, "0.00")
        Me.P_Lk1.Text = Format(g_RikakuResult.Rows(1).Item("LK1"), "0.0")
        Me.P_Ap.Text = Format(g_RikakuResult.Rows(1).Item("WP1N"), "0.00")
        Me.P_Ar.Text = Format(g_Sekkeidt.Rows(1).Item("Ar"), "0.00")
        Me.P_Ah.Text = Format(g_Sekkeidt.Rows(1).Item("Ah"), "0.00")
        Me.P_Ww.Text = Format(g_RikakuResult.Rows(1).Item("D23N") * 1000.0, "0.00")
        Me.P_lk2.Text = Format(g_RikakuResult.Rows(1).Item("LK1"), "0.0")
        ' PCHU is printed here ahead of the CHU lines that use it again at n_PCHU, t1_tchu and
        ' T1_hchutmax.
        Me.c_ii_pchu.Text = Format(g_RikakuResult.Rows(1).Item("PCHU"), "0.00")
        Me.I_uv.Text = Format(g_Sekkeidt.Rows(1).Item("uv"), "0.00")
        Me.c_i_idk.Text = Format(g_RikakuResult.Rows(1).Item("IDK"), "0.00") & " (動荷重係数) "
        Me.a_2_wwsaku.Text = Format(g_RikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "0.0")
        Me.a_2_l5.Text = Format(g_RikakuResult.Rows(1).Item("L5"), "0.0")
        ' WSSAKU is printed with "0.00" in the a_2, b_2, c_2, g_2, i_T1, w_ and c_n controls, so
        ' its many copies cannot disagree.
        Me.a_2_wssaku.Text = Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00")
        Me.b_2_wssaku.Text = Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00")
        Me.b_2_faio.Text = Format(g_RikakuResult.Rows(1).Item("FAI0"), "0.00")
        ' TWSAKU is later the subtracted term in h_i_Bunshi, in the same format.
        Me.b_2_twsaku.Text = Format(g_RikakuResult.Rows(1).Item("TWSAKU"), "0.00") & "  (kN)"
        Me.c_2_psaku.Text = Format(g_RikakuResult.Rows(1).Item("PSAKU"), "0.00")
        Me.c_2_wssaku.Text = Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00")
        Me.c_2_nsaku.Text = Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")
        ' "1 + " is fixed text placed in front of NSAKU; the sum itself is never evaluated.
        Me.d_2_nsaku3.Text = "1 + " & Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")
        Me.d_2_nsaku1.Text = Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")
        Me.d_2_nsaku2.Text = Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")
        Me.d_2_zsaku.Text = Format(g_RikakuResult.Rows(1).Item("ZSAKU"), "0.000")
        ' Prints S × ZSAKU = SSAKU. With stored 0.050, 1.100 and 0.0550 it reads "0.050 × 1.100 =
        ' 0.0550". SSAKU carries four decimals, one more than either operand.
        Me.e_2_s1.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " × " & _
                        Format(g_RikakuResult.Rows(1).Item("ZSAKU"), "0.000") & " = " & _
                        Format(g_RikakuResult.Rows(1).Item("SSAKU"), "0.0000")


        Me.f_2_ssaku1.Text = Format(g_RikakuResult.Rows(1).Item("SSAKU"), "0.0000")
        Me.f_2_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        ' "8 × SSAKU" is text only; MSAKU on the next line is read from storage, not derived from
        ' it.
        Me.f_2_ssaku2.Text = "8 × " & Format(g_RikakuResult.Rows(1).Item("SSAKU"), "0.0000")
        Me.f_2_ssaku3.Text = Format(g_RikakuResult.Rows(1).Item("MSAKU"), "0.00")

        ' Prints (WSSAKU + PSAKU) × MSAKU = TMAX1. For 10.00, 5.00, 1.20 and a stored 18.00 it
        ' reads "(10.00 + 5.00) × 1.20 = 18.00  (kN)". TMAX1 then becomes the first term of
        ' h_i_Bunshi.
        Me.g_2_t1.Text = "(" & Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00") & " + " & _
                          Format(g_RikakuResult.Rows(1).Item("PSAKU"), "0.00") & ") × " & _
                         Format(g_RikakuResult.Rows(1).Item("MSAKU"), "0.00") & " = " & _
                         Format(g_RikakuResult.Rows(1).Item("TMAX1"), "0.00") & "  (kN)"


        ' The main-rope check and the operating check at d_Bunshi both take area and modulus from
        ' row 0 of g_Wiredt.
        Me.h_i_Bunshi.Text = Format(g_RikakuResult.Rows(1).Item("TMAX1"), "0.00") & " - " & _
                             Format(g_RikakuResult.Rows(1).Item("TWSAKU"), "0.00")

        ' Area and modulus each print with two decimals. DELE at h_i_dele2 is the stored value,
        ' not the quotient of this text and h_i_Bunshi.
        Me.h_i_Bunbo.Text = Format(g_Wiredt.Rows(0).Item("計算断面積"), "0.00") & " × " & _
                            Format(g_Wiredt.Rows(0).Item("弾性係数_SI"), "0.00")

        ' DELE takes five decimals in both places it appears, so a small value keeps visible
        ' digits; for example, 0.00123 prints as "0.00123".
        Me.h_i_dele2.Text = Format(g_RikakuResult.Rows(1).Item("DELE"), "0.00000")
        Me.h_i_s2.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")

        Me.h_i_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        Me.h_i_dele.Text = Format(g_RikakuResult.Rows(1).Item("DELE"), "0.00000")

        Me.h_i_ee.Text = Format(g_RikakuResult.Rows(1).Item("EE"), "0.000")

        ' L0 comes from g_Sekkeidt at two decimals, while the L3 beside it comes from
        ' g_RikakuResult at one decimal.
        Me.ii_2_dl1.Text = Format(g_Sekkeidt.Rows(1).Item("L0"), "0.00")
        Me.ii_2_l3.Text = Format(g_RikakuResult.Rows(1).Item("L3"), "0.0")
        ' L6 uses five decimals everywhere it is printed: ii_2_l6, ii_1_l61, ii_1_l62, d_l6,
        ' ED_Bunbo and ED_L6.
        Me.ii_2_l6.Text = Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000")
        Me.ii_2_s2.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.ii_2_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")

        Me.ii_1_l61.Text = Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000")
        ' Produces text such as "( 1 - 0.01234)"; the difference itself is never printed.
        Me.ii_1_l62.Text = "( 1 - " & Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000") & ")"

        Me.ii_2_ED.Text = Format(g_RikakuResult.Rows(1).Item("ED"), "0.000")
        Me.iii_2_s2.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.iii_2_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")

        ' "0" prints t as a whole number, rounding any fraction; N at Tb_NM1 is printed the same
        ' way.
        Me.iii_2_c1.Text = Format(g_Sekkeidt.Rows(1).Item("t"), "0")
        Me.iii_2_ET.Text = Format(g_RikakuResult.Rows(1).Item("ET"), "0.000")

        ' Prints EE × ED × ET = E0 with three decimals on each factor. E0 then appears as a factor
        ' in i_s1.
        Me.iv_ε.Text = Format(g_RikakuResult.Rows(1).Item("EE"), "0.000") & " × " & _
                       Format(g_RikakuResult.Rows(1).Item("ED"), "0.000") & " × " & _
                       Format(g_RikakuResult.Rows(1).Item("ET"), "0.000") & " = " & _
                       Format(g_RikakuResult.Rows(1).Item("E0"), "0.000")

        ' Prints S × ZSAKU × E0 = HSSAKU. ZSAKU is the same stored value shown in e_2_s1, so this
        ' line adds only the E0 factor and its own result.
        Me.i_s1.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " × " & _
                       Format(g_RikakuResult.Rows(1).Item("ZSAKU"), "0.000") & " × " & _
                       Format(g_RikakuResult.Rows(1).Item("E0"), "0.000") & " = " & Format(g_RikakuResult.Rows(1).Item("HSSAKU"), "0.0000")

        Me.φ1_hssaku1.Text = Format(g_RikakuResult.Rows(1).Item("HSSAKU"), "0.0000")
        Me.φ1_arufa.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")

        ' The integer 8 is concatenated as text, giving "8 × ".
        Me.φ1_hssaku2.Text = 8 & " × " & Format(g_RikakuResult.Rows(1).Item("HSSAKU"), "0.0000")
        ' HMSAKU is read from storage and printed beside the "8 × HSSAKU" text; it is also the
        ' multiplier in i_T1.
        Me.φ1_hmsaku.Text = Format(g_RikakuResult.Rows(1).Item("HMSAKU"), "0.00")

        ' Uses the same sum (WSSAKU + PSAKU) as g_2_t1, but multiplies it by HMSAKU and ends in
        ' HSAKUTMAX. The text has a space before ") ×" that g_2_t1 lacks.
        Me.i_T1.Text = "(" & Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00") & " + " & _
                        Format(g_RikakuResult.Rows(1).Item("PSAKU"), "0.00") & " ) × " & _
                        Format(g_RikakuResult.Rows(1).Item("HMSAKU"), "0.00") & " = " & _
                        Format(g_RikakuResult.Rows(1).Item("HSAKUTMAX"), "0.00") & " (kN)"


        ' Row 0 of g_Wiredt supplies the cutting load shown with SF2, row 1 the one shown with
        ' SFOE, and row 2 the one shown with SF6. The rope rows must stay in that order.
        Me.sf_ta.Text = Format(g_Wiredt.Rows(0).Item("切断荷重_SI"), "0.000")
        ' HSAKUTMAX is printed next to the row 0 cutting load. SF2 is a stored factor, not a ratio
        ' computed here from those two values.
        Me.sf_hsakutmax.Text = Format(g_RikakuResult.Rows(1).Item("HSAKUTMAX"), "0.00")
        Me.sf_sf2.Text = Format(g_RikakuResult.Rows(1).Item("SF2"), "0.0")
        ' The required factor is only printed beside SF2; this code makes no pass or fail
        ' comparison. The same holds for OukouAnzen and MakiAnzen.
        Me.SyuAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("SyuAnzen"), "0.0")

        ' Begins the CHU lines, which follow the SAKU layout: WWCHU and L5, then WSCHU. L5 is the
        ' same stored value used in the SAKU lines.
        Me.W_W2.Text = Format(g_RikakuResult.Rows(1).Item("WWCHU") * 1000.0, "0.0")
        Me.C_W_L5.Text = Format(g_RikakuResult.Rows(1).Item("L5"), "0.0")

        Me.w_wschu.Text = Format(g_RikakuResult.Rows(1).Item("WSCHU"), "0.00") & " (kN)"
        ' Prints WSCHU × FAI0 = TWCHU. FAI0 is the same stored factor used for TMAX0 in a_iv_t01.
        Me.T0_twchu.Text = Format(g_RikakuResult.Rows(1).Item("WSCHU"), "0.00") & " × " & _
                            Format(g_RikakuResult.Rows(1).Item("FAI0"), "0.00") & " = " & _
                            Format(g_RikakuResult.Rows(1).Item("TWCHU"), "0.00") & " (kN)"


        Me.n_PCHU.Text = Format(g_RikakuResult.Rows(1).Item("PCHU"), "0.00")
        Me.n_WSCHU.Text = Format(g_RikakuResult.Rows(1).Item("WSCHU"), "0.00")
        ' NCHU is printed at two decimals in n_nchu and the three Z1 controls; one of those
        ' controls puts the text "1 + " in front of it.
        Me.n_nchu.Text = Format(g_RikakuResult.Rows(1).Item("NCHU"), "0.00")

        Me.Z1_NCHU1.Text = Format(g_RikakuResult.Rows(1).Item("NCHU"), "0.00")

        Me.Z1_NCHU2.Text = Format(g_RikakuResult.Rows(1).Item("NCHU"), "0.00")
        Me.Z1_NCHU3.Text = "1 + " & Format(g_RikakuResult.Rows(1).Item("NCHU"), "0.00")
        Me.z1_zchu.Text = Format(g_RikakuResult.Rows(1).Item("ZCHU"), "0.000")
        ' Prints S × ZCHU = SCHU, parallel to e_2_s1 but with the CHU values.
        Me.s1_schu.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " × " & _
                        Format(g_RikakuResult.Rows(1).Item("ZCHU"), "0.000") & " = " & _
                        Format(g_RikakuResult.Rows(1).Item("SCHU"), "0.0000")
        Me.φ_8S1.Text = "8 × " & Format(g_RikakuResult.Rows(1).Item("SCHU"), "0.0000")
        Me.φ_SCHU.Text = Format(g_RikakuResult.Rows(1).Item("SCHU"), "0.0000")
        Me.φ_ARUFA.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        Me.φ1_mchu.Text = Format(g_RikakuResult.Rows(1).Item("MCHU"), "0.00")
        ' Prints (WSCHU + PCHU) × MCHU = TCHU, the CHU counterpart of g_2_t1. TCHU then heads
        ' d_Bunshi.
        Me.t1_tchu.Text = "( " & Format(g_RikakuResult.Rows(1).Item("WSCHU"), "0.00") & " + " & _
                            Format(g_RikakuResult.Rows(1).Item("PCHU"), "0.00") & ") × " & _
                             Format(g_RikakuResult.Rows(1).Item("MCHU"), "0.00") & " = " & _
                             Format(g_RikakuResult.Rows(1).Item("TCHU"), "0.00") & " (kN)"

        ' Shows TCHU minus TWCHU as text only. DELECHU at H_e_delechu is read from storage rather
        ' than computed from it.
        Me.d_Bunshi.Text = Format(g_RikakuResult.Rows(1).Item("TCHU"), "0.00") & " - " & _
                           Format(g_RikakuResult.Rows(1).Item("TWCHU"), "0.00")
        ' Reads the same row 0 cells in the same formats as h_i_Bunbo, so both denominators print
        ' identical text.
        Me.d_Bunbo.Text = Format(g_Wiredt.Rows(0).Item("計算断面積"), "0.00") & " × " & _
                          Format(g_Wiredt.Rows(0).Item("弾性係数_SI"), "0.00")
        Me.H_e_delechu.Text = Format(g_RikakuResult.Rows(1).Item("DELECHU"), "0.00000")
        Me.e_S.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.e_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / 3.14159265358979323846D, "0.0")
        Me.e_DELECHU.Text = Format(g_RikakuResult.Rows(1).Item("DELECHU"), "0.00000")
        Me.εe_eechu.Text = Format(g_RikakuResult.Rows(1).Item("EECHU"), "0.000")

        ' The DD_ controls repeat the L0, L3 and L6 figures of the ii_2 block, with matching
        ' columns and formats.
        Me.DD_LL0.Text = Format(g_Sekkeidt.Rows(1).Item("L0"), "0.00")
        Me.DD_L0.Text = Format(g_RikakuResult.Rows(1).Item("L3"), "0.0")
        Me.d_l6.Text = Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000")
        Me.ED_Bunbo.Text = "( 1 - " & Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000") & ")"
        Me.ED_S.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.ED_α.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        ' Starts with "× " because it continues a product begun in neighbouring text; L6 keeps
        ' five decimals.
        Me.ED_L6.Text = "× " & Format(g_RikakuResult.Rows(1).Item("L6"), "0.00000")
        Me.εd_ED.Text = Format(g_RikakuResult.Rows(1).Item("ED"), "0.000")


        Me.ET_S.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.ET_ARUFA.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        Me.ET_C1.Text = Format(g_Sekkeidt.Rows(1).Item("t"), "0")
        ' ET prints here exactly as in iii_2_ET. The CHU product below reuses the same ED and ET
        ' as the SAKU product.
        Me.εt_ET.Text = Format(g_RikakuResult.Rows(1).Item("ET"), "0.000")

        ' Prints EECHU × ED × ET = E0CHU; only the first factor and the result differ from the
        ' iv_ε line.
        Me.εt_edchu.Text = Format(g_RikakuResult.Rows(1).Item("EECHU"), "0.000") & " × " & _
                           Format(g_RikakuResult.Rows(1).Item("ED"), "0.000") & " × " & _
                           Format(g_RikakuResult.Rows(1).Item("ET"), "0.000") & " = " & _
                           Format(g_RikakuResult.Rows(1).Item("E0CHU"), "0.000")

        ' Prints S × ZCHU × E0CHU = HSCHU, the CHU counterpart of i_s1.
        Me.s_hschu.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " × " & _
                          Format(g_RikakuResult.Rows(1).Item("ZCHU"), "0.000") & " × " & _
                          Format(g_RikakuResult.Rows(1).Item("E0CHU"), "0.000") & " = " & _
                          Format(g_RikakuResult.Rows(1).Item("HSCHU"), "0.0000")

        Me.φ1_Bunbo.Text = "8 × " & Format(g_RikakuResult.Rows(1).Item("HSCHU"), "0.0000")
        Me.φ_HSCHU.Text = Format(g_RikakuResult.Rows(1).Item("HSCHU"), "0.0000")
        Me.φ_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        Me.s_hmchu.Text = Format(g_RikakuResult.Rows(1).Item("HMCHU"), "0.00")


        ' Prints (WSCHU + PCHU) × HMCHU = HCHUTMAX; the text ends with a trailing space after
        ' "(kN)".
        Me.T1_hchutmax.Text = "(" & Format(g_RikakuResult.Rows(1).Item("WSCHU"), "0.00") & " + " & _
                            Format(g_RikakuResult.Rows(1).Item("PCHU"), "0.00") & " ) × " & _
                            Format(g_RikakuResult.Rows(1).Item("HMCHU"), "0.00") & " = " & _
                            Format(g_RikakuResult.Rows(1).Item("HCHUTMAX"), "0.00") & " (kN) "

        ' NO1 is concatenated without a format, so it prints however the stored value converts to
        ' text.
        Me.kenNo.Text = "NO." & g_RikakuResult.Rows(1).Item("NO1")
        Me.n_p.Text = Format(g_RikakuResult.Rows(1).Item("PT1"), "0.00")
        Me.n_w.Text = Format(g_RikakuResult.Rows(1).Item("WS11"), "0.00")
        ' PT1, WS11 and N1 are printed at two decimals with no expression around them.
        Me.n_n.Text = Format(g_RikakuResult.Rows(1).Item("N1"), "0.00")

        ' サブレポートに表示する用紙をセットする
        Me.SubReport1.Report = New ActiveRptSenkeiCal()
        ' Both subreports receive a new report instance on each Format event of this footer, so
        ' each rendering starts from a fresh subreport object.
        Me.SubReport2.Report = New ActiveRptRikakuCal()

        Me.w_wwsaku.Text = Format(g_RikakuResult.Rows(1).Item("WWSAKU") * 1000.0, "0.0")
        Me.w_l5.Text = Format(g_RikakuResult.Rows(1).Item("L5"), "0.0")
        Me.w_wssaku.Text = Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00") & "  (kN)"
        ' Shows the row 1 and row 2 unit weights as a sum in text. W23N at wc_w23n is read from
        ' storage, not added up here.
        Me.wc_w.Text = Format(g_Wiredt.Rows(1).Item("単位重量"), "0.0000") & " + " & Format(g_Wiredt.Rows(2).Item("単位重量"), "0.0000")
        Me.wc_w23n.Text = Format(g_RikakuResult.Rows(1).Item("W23N") * 1000.0, "0.00")
        Me.c_n_p.Text = Format(g_RikakuResult.Rows(1).Item("PSAKU"), "0.00")
        Me.c_n_w.Text = Format(g_RikakuResult.Rows(1).Item("WSSAKU"), "0.00")
        Me.c_n_n.Text = Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")

        Me.tanθ_arufa1.Text = Format(g_RikakuResult.Rows(1).Item("ARUFA1") * 180 / Math.PI, "0.0")
        Me.tanθ_s2.Text = Format(g_Sekkeidt.Rows(1).Item("S"), "0.000")
        Me.tanθ_nsaku.Text = Format(g_RikakuResult.Rows(1).Item("NSAKU"), "0.00")
        ' OTANS keeps three decimals; OSITA on the next line keeps one decimal and has the unit
        ' text "( °)" attached.
        Me.tanθ_otans.Text = Format(g_RikakuResult.Rows(1).Item("OTANS"), "0.000")
        Me.θ_osita.Text = Format(g_RikakuResult.Rows(1).Item("OSITA"), "0.0") & "( °)"

        Me.Pt_p1n.Text = Format(g_RikakuResult.Rows(1).Item("P1N"), "0.0")
        Me.Pt_p8n.Text = Format(g_RikakuResult.Rows(1).Item("P8N"), "0.00")
        Me.Pt_p9n.Text = Format(g_RikakuResult.Rows(1).Item("P9N"), "0.00")
        Me.Pt_w23n.Text = Format(g_RikakuResult.Rows(1).Item("W23N") * 1000.0, "0.00")
        Me.Pt_l5.Text = Format(g_RikakuResult.Rows(1).Item("L5"), "0.0")
        ' OPT prints with one decimal here and in Tp_opt and Tu_Tu, so the value matches across
        ' all three lines.
        Me.Pt_opt.Text = Format(g_RikakuResult.Rows(1).Item("OPT"), "0.0") & "  (kN)"

        Me.Tp_opt.Text = Format(g_RikakuResult.Rows(1).Item("OPT"), "0.0")
        Me.Tp_osita.Text = Format(g_RikakuResult.Rows(1).Item("OSITA"), "0.0")
        ' OTP is the stored result printed beside OPT and OSITA; it then becomes the first term of
        ' Tt_Tt.
        Me.Tp_Tp.Text = Format(g_RikakuResult.Rows(1).Item("OTP"), "0.0") & "  (kN)"

        ' The constants 0.05 and 1 are text, and OTU is read from storage. For example, OPT 40.0
        ' matches OTU 2.00.
        Me.Tu_Tu.Text = "0.05 × 1 × " & Format(g_RikakuResult.Rows(1).Item("OPT"), "0.0") & " = " & Format(g_RikakuResult.Rows(1).Item("OTU"), "0.00") & "  (kN)"
        ' Here 1.2 is also text. For example, S 0.050 and L3 200.0 match OFT 12.00.
        Me.ft_ft.Text = "1.2 × " & Format(g_Sekkeidt.Rows(1).Item("S"), "0.000") & " × " & Format(g_RikakuResult.Rows(1).Item("L3"), "0.0") & " = " & Format(g_RikakuResult.Rows(1).Item("OFT"), "0.00") & "  (m)"

        ' Prints the row 1 unit weight without ToRoundDown, as wc_w does, so it can differ from
        ' Wc_wo in the last digit.
        Me.Tq_w1.Text = Format(g_Wiredt.Rows(1).Item("単位重量"), "0.0000")
        Me.Tq_l3.Text = Format(g_RikakuResult.Rows(1).Item("L3"), "0.0")
        Me.Tq_oft.Text = Format(g_RikakuResult.Rows(1).Item("OFT"), "0.00")
        Me.Tq_otq.Text = Format(g_RikakuResult.Rows(1).Item("OTQ"), "0.00") & "  (kN)"

        Me.Th_w1.Text = Format(g_Wiredt.Rows(1).Item("単位重量"), "0.0000")
        ' DataRow lookup by column name falls back to a case-insensitive match when there is no
        ' exact one. So "ht" here and "HT" at Tb_HT reach the same column unless g_Sekkeidt holds
        ' both spellings.
        Me.Th_ht.Text = Format(g_Sekkeidt.Rows(1).Item("ht"), "0.00")
        Me.Th_oht.Text = Format(g_RikakuResult.Rows(1).Item("OHT"), "0.00") & "  (kN)"

        ' Prints OTP + OTU + OTQ + OHT = OTT. For 40.0, 2.00, 3.00 and 1.00 with a stored 46.00 it
        ' reads "40.0 + 2.00 + 3.00 + 1.00 = 46.00  (kN)". OTP carries one decimal; the others
        ' carry two.
        Me.Tt_Tt.Text = Format(g_RikakuResult.Rows(1).Item("OTP"), "0.0") & " + " & _
                        Format(g_RikakuResult.Rows(1).Item("OTU"), "0.00") & " + " & _
                        Format(g_RikakuResult.Rows(1).Item("OTQ"), "0.00") & " + " & _
                        Format(g_RikakuResult.Rows(1).Item("OHT"), "0.00") & " = " & _
                        Format(g_RikakuResult.Rows(1).Item("OTT"), "0.00") & "  (kN)"

        ' Reads row 1 of g_Wiredt, so this cutting load is printed with OTT and SFOE rather than
        ' with the row 0 figures.
        Me.SF_TA_o.Text = Format(g_Wiredt.Rows(1).Item("切断荷重_SI"), "0.000")
        ' OTT prints with two decimals here but with one decimal in Ps_Bunshi.
        Me.SF_OTT.Text = Format(g_RikakuResult.Rows(1).Item("OTT"), "0.00")
        ' SFOE is read from storage, and OukouAnzen is printed next to it.
        Me.SF_SFOE.Text = Format(g_RikakuResult.Rows(1).Item("SFOE"), "0.0")
        Me.OukouAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("OukouAnzen"), "0.0")

        Me.Wl_W.Text = Format(g_Wiredt.Rows(2).Item("単位重量"), "0.0000")
        ' W1 uses the ×1000 scale at two decimals; Tb_Wl and Tb_Wl_2 print the same value in the
        ' same format.
        Me.Wl_Wl.Text = Format(g_RikakuResult.Rows(1).Item("W1") * 1000.0, "0.00")


        ' P1N prints with two decimals here but with one decimal in the load lines above.
        Me.Tb_P1N.Text = Format(g_RikakuResult.Rows(1).Item("P1N"), "0.00")
        Me.Tb_P9N.Text = Format(g_RikakuResult.Rows(1).Item("P9N"), "0.00")
        Me.Tb_Wl.Text = Format(g_RikakuResult.Rows(1).Item("W1") * 1000.0, "0.00")
        ' Reads "h", a different name from "HT" and "ht", and prints it at two decimals.
        Me.Tb_L2.Text = Format(g_Sekkeidt.Rows(1).Item("h"), "0.00")
        Me.Tb_Wl_2.Text = Format(g_RikakuResult.Rows(1).Item("W1") * 1000.0, "0.00")
        Me.Tb_HT.Text = Format(g_Sekkeidt.Rows(1).Item("HT"), "0.00")
        Me.Tb_NM1.Text = Format(g_Sekkeidt.Rows(1).Item("N"), "0")
        Me.Tb_K.Text = Format(g_RikakuResult.Rows(1).Item("K"), "0.00")
        ' TNMAX is printed here and at SF_TNMAX in the same format, alongside the row 2 cutting
        ' load and SF6.
        Me.Tb_TNMAX.Text = Format(g_RikakuResult.Rows(1).Item("TNMAX"), "0.00")
        Me.SF_TA3.Text = Format(g_Wiredt.Rows(2).Item("切断荷重_SI"), "0.000")
        Me.SF_TNMAX.Text = Format(g_RikakuResult.Rows(1).Item("TNMAX"), "0.00")
        Me.SF6.Text = Format(g_RikakuResult.Rows(1).Item("SF6"), "0.0")
        Me.MakiAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("MakiAnzen"), "0.0")


        ' Prints "(OTT - OTQ) ×v" with v as a whole number. For 46.0, 3.00 and 30 it reads "(46.0
        ' - 3.00) ×30".
        Me.Ps_Bunshi.Text = "(" & Format(g_RikakuResult.Rows(1).Item("OTT"), "0.0") & " - " & _
                            Format(g_RikakuResult.Rows(1).Item("OTQ"), "0.00") & ") ×" & _
                            Format(g_Sekkeidt.Rows(1).Item("v"), "0")

        ' η is stored as a percentage and shown as a fraction, e.g. 85 prints as 0.85. The 60 is
        ' text only, and PS is read from storage.
        Me.Ps_Bunbo.Text = "60 × " & Format(g_Sekkeidt.Rows(1).Item("η") / 100, "0.00")
        ' PS is the stored result shown beside the numerator and denominator texts, with "(kW)"
        ' appended.
        Me.Ps_Ps.Text = Format(g_RikakuResult.Rows(1).Item("PS"), "0.00") & "  (kW)"

    End Sub

#End Region

End Class
