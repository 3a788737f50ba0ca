' Fills the report's detail section with calculation text: when the detail band formats, each
' label gets a formula string built from row 0 of g_RikakuResult_s and from fields of
' g_sShityuJoken and g_sshityukekkaCGS. Nothing is calculated here, since every operand and result
' is read ready-made. Those globals must therefore be filled before the report runs.
Partial Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim dr As DataRow
        Dim drw As DataRow

        ' Only row 0 is read, so each format pass writes the same text. An empty table makes this
        ' index throw before any label is set.
        dr = g_RikakuResult_s.Rows(0)
        drw = g_Sekkeidt_s.Rows(0)

        '-----------------------------------------------------------------------------
        Vs1_Ps.Text = Format(dr("PCHU"), "0.00") & "× 1"

        ' Format pads to fixed decimals. For example, SSW 3 and SSO 2.5 with "0.0" print as "(3.0
        ' + 2.5) × ", and W1M uses four places.
        Vs1_Ws.Text = "(" & Format(g_sShityuJoken.SSW, "0.0") & " + " & _
                            Format(g_sShityuJoken.SSO, "0.0") & ") × " & _
                            Format(dr("W1M"), "0.0000")

        Vs1_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        Vs1_s1.Text = Format(g_sShityuJoken.SSW, "0.0")
        Vs1_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        Vs1_s2.Text = Format(g_sShityuJoken.SSO, "0.0")

        ' The same HTTMAX value also appears in both φs lines as "2 × value", so the three figures
        ' always agree.
        Vs1_Hs.Text = Format(g_sshityukekkaCGS.HTTMAX, "0.00")

        Vs1_Vs1.Text = Format(g_sshityukekkaCGS.SVS1, "0.00") & "  (kgf)"
        '--------------------------------------------
        φs1_Ps.Text = Format(dr("PCHU"), "0.00") & "× 0 + " & _
                        Format(g_sShityuJoken.SSW, "0.0") & " × " & _
                            Format(dr("W1M"), "0.0000")

        φs1_Hs.Text = "2 × " & Format(g_sshityukekkaCGS.HTTMAX, "0.00")
        φs1_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        φs1_s1.Text = Format(g_sShityuJoken.SSW, "0.0")

        φs1_φs1.Text = Format(g_sshityukekkaCGS.SFAIS1, "0.0") & "  (°)"

        '--------------------------------------------
        φs2_Ps.Text = Format(dr("PCHU"), "0.00") & "× 1 + " & _
                        Format(g_sShityuJoken.SSO, "0.0") & " × " & _
                            Format(dr("W1M"), "0.0000")

        φs2_Hs.Text = "2 × " & Format(g_sshityukekkaCGS.HTTMAX, "0.00")

        φs2_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        φs2_s2.Text = Format(g_sShityuJoken.SSO, "0.0")

        φs2_φs2.Text = Format(g_sshityukekkaCGS.SFAIS2, "0.0") & "  (°)"

        '--------------------------------------------

        Vs2.Text = Format(dr("OTT"), "0.00") & " × {sin(" & Format(g_sshityukekkaCGS.SFAIS1, "0.0") & _
                      ") + sin(" & Format(g_sshityukekkaCGS.SFAIS2, "0.0") & _
                      ")} = " & Format(g_sshityukekkaCGS.SVS2, "0.00") & "  (kgf)"

        ' This line repeats the Vs2 layout with TNMAX in place of OTT, and reuses both SFAIS
        ' angles.
        Vs3.Text = Format(dr("TNMAX"), "0.00") & " × {sin(" & Format(g_sshityukekkaCGS.SFAIS1, "0.0") & _
                      ") + sin(" & Format(g_sshityukekkaCGS.SFAIS2, "0.0") & _
                      ")} = " & Format(g_sshityukekkaCGS.SVS3, "0.00") & "  (kgf)"

        ' SVS2 appears doubled, so with terms 10.00, 3.00 and 1.00 the text reads "10.00 + 2 ×
        ' (3.00 )+ 1.00 = ", followed by SVS. SVS is printed as stored, not re-added, so it
        ' matches the shown terms only if the calculation produced it that way.
        Vs.Text = Format(g_sshityukekkaCGS.SVS1, "0.00") & " + 2 × (" & _
                      Format(g_sshityukekkaCGS.SVS2, "0.00") & " )+ " & _
                      Format(g_sshityukekkaCGS.SVS3, "0.00") & " = " & _
                      Format(g_sshityukekkaCGS.SVS, "0.00") & "  (kgf)"

        '-----------------------------------------------------------------------------

        Vsb_S1_S2.Text = "(" & Format(g_sShityuJoken.SSW, "0.0") & " + " & _
                            Format(g_sShityuJoken.SSO, "0.0") & ") × (" & _
                            Format(dr("W1M"), "0.0000") & " + " & _
                            Format(dr("W23N"), "0.000") & ")"

        Vsb_h1.Text = Format(g_sShityuJoken.SHW, "0.0")
        Vsb_s1.Text = Format(g_sShityuJoken.SSW, "0.0")
        Vsb_h2.Text = Format(g_sShityuJoken.SHO, "0.0")
        Vsb_S2.Text = Format(g_sShityuJoken.SSO, "0.0")

        ' Only HBBE is doubled inside this bracket.
        Vsb_Hseb.Text = "(" & Format(g_sshityukekkaCGS.HBB, "0.00") & _
                    " + 2×" & Format(g_sshityukekkaCGS.HBBE, "0.00") & _
                    " + " & Format(g_sshityukekkaCGS.HBBM, "0.00") & ")"

        Vsb_Vsb.Text = Format(g_sshityukekkaCGS.SVSB, "0.00") & "  (kgf)"


    End Sub
End Class
