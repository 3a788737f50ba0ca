' Fills the report's detail section with the short-term shear check, written out as formulas whose
' numbers come from shared global data. It reads row index 1 of g_RikakuResult_s, row 0 of
' g_Wiredt_s, the input conditions in g_sShityuJoken and the results in g_sShityuKekkaSI. Nothing
' is calculated here, so results such as SVS must already be stored before the report formats.
Partial Public Class S_ActRept_06_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Runs on each Format event of the Detail section and overwrites every label, using "0.00" for
    ''' two decimals and "0.0" for one.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Rows(1) is the second row, so the table needs at least two rows or this line throws and
        ' the report stops.
        Dim drRikakuResult_s As DataRow = g_RikakuResult_s.Rows(1)
        Dim drSekkeidt_s As DataRow = g_Sekkeidt_s.Rows(1)

        '短期せん断検証
        Vs1_Ps.Text = Format(drRikakuResult_s.Item("PCHU"), "0.00") & "× 1"
        ' W1M is multiplied by 1000 before printing, so 0.0125 shows as "12.50"; W23N below is
        ' scaled the same way.
        Vs1_Ws.Text = "(" & Format(g_sShityuJoken.SSW, "0.0") & " + " & Format(g_sShityuJoken.SSO, "0.0") & ") × " _
                                       & Format(drRikakuResult_s.Item("W1M") * 1000.0, "0.00")
        Vs1_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        Vs1_s1.Text = Format(g_sShityuJoken.SSW, "0.0")
        Vs1_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        Vs1_s2.Text = Format(g_sShityuJoken.SSO, "0.0")
        Vs1_Hs.Text = Format(g_sShityuKekkaSI.HTTMAX, "0.00")
        Vs1_Vs1.Text = Format(g_sShityuKekkaSI.SVS1, "0.00") & "  (kN)"

        ' Takes the 単位重量 column from the first wire row, printed to four decimals.
        Wsd_g.Text = Format(g_Wiredt_s.Rows(0).Item("単位重量"), "0.0000")
        Wsd.Text = Format(drRikakuResult_s.Item("W1M") * 1000.0, "0.00")
        φs1_Ps.Text = Format(drRikakuResult_s.Item("PCHU"), "0.00") & "× 0 + " _
                                 & Format(g_sShityuJoken.SSW, "0.0") & " × " & Format(drRikakuResult_s.Item("W1M") * 1000.0, "0.00")
        φs1_Hs.Text = "2 × " & Format(g_sShityuKekkaSI.HTTMAX, "0.00")
        φs1_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        φs1_s1.Text = Format(g_sShityuJoken.SSW, "0.0")
        φs1_φs1.Text = Format(g_sShityuKekkaSI.SFAIS1, "0.0") & "  (°)"

        φs2_Ps.Text = Format(drRikakuResult_s.Item("PCHU"), "0.00") & "× 1 + " _
                                   & Format(g_sShityuJoken.SSO, "0.0") & " × " & Format(drRikakuResult_s.Item("W1M") * 1000.0, "0.00")
        φs2_Hs.Text = "2 × " & Format(g_sShityuKekkaSI.HTTMAX, "0.00")
        φs2_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        φs2_s2.Text = Format(g_sShityuJoken.SSO, "0.0")
        φs2_φs2.Text = Format(g_sShityuKekkaSI.SFAIS2, "0.0") & "  (°)"

        ' The sines are not evaluated here; only the stored result SVS2 follows the equals sign.
        Vs2.Text = Format(drRikakuResult_s.Item("OTT"), "0.00") & " × {sin(" & Format(g_sShityuKekkaSI.SFAIS1, "0.0") _
                                      & ") + sin(" & Format(g_sShityuKekkaSI.SFAIS2, "0.0") & ")} = " & Format(g_sShityuKekkaSI.SVS2, "0.00") & "  (kN)"
        Vs3.Text = Format(drRikakuResult_s.Item("TNMAX"), "0.00") & " × {sin(" & Format(g_sShityuKekkaSI.SFAIS1, "0.0") _
                                & ") + sin(" & Format(g_sShityuKekkaSI.SFAIS2, "0.0") & ")} = " & Format(g_sShityuKekkaSI.SVS3, "0.00") & "  (kN)"
        ' Prints the sum from the stored parts and the stored total, for example 10.00 + 2 × (3.00
        ' )+ 4.00 = 20.00.
        Vs.Text = Format(g_sShityuKekkaSI.SVS1, "0.00") & " + 2 × (" & Format(g_sShityuKekkaSI.SVS2, "0.00") & " )+ " _
                     & Format(g_sShityuKekkaSI.SVS3, "0.00") & " = " & Format(g_sShityuKekkaSI.SVS, "0.00") & "  (kN)"

        Vsb_S1_S2.Text = "(" & Format(g_sShityuJoken.SSW, "0.0") & " + " & Format(g_sShityuJoken.SSO, "0.0") & ")"
        Vsb_Ws.Text = "(" & Format(drRikakuResult_s.Item("W1M") * 1000.0, "0.00")
        Vsb_Wc.Text = Format(drRikakuResult_s.Item("W23N") * 1000.0, "0.00")
        Vsb_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        Vsb_s1.Text = Format(g_sShityuJoken.SSW, "0.0")
        Vsb_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        Vsb_S2.Text = Format(g_sShityuJoken.SSO, "0.0")
        ' HBBE appears doubled only in the text; the stored SVSB is printed as it is.
        Vsb_Hseb.Text = "(" & Format(g_sShityuKekkaSI.HBB, "0.00") & " + 2×" & Format(g_sShityuKekkaSI.HBBE, "0.00") & " + " & Format(g_sShityuKekkaSI.HBBM, "0.00") & ")"
        Vsb_Vsb.Text = Format(g_sShityuKekkaSI.SVSB, "0.00") & "  (kN)"

    End Sub

End Class
