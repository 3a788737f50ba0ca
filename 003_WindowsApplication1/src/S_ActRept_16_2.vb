' Fills a printed calculation sheet each time the report's detail section is laid out.
' Detail_Format picks a child report from the condition value SS, then writes formula strings and
' results into labels. All the values come from module-level globals; nothing here computes a
' result, it only formats stored ones. Those globals must therefore be populated before the report
' runs.
Imports NegaRaltania.Module1

Partial Public Class S_ActRept_16_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReports デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' Reads row 0 of g_RikakuResult_s and rows 0 to 2 of g_Wiredt_s by index, so those tables need
    ''' at least one and three rows, or the lookup throws.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim d As Double = g_sShityuJoken.SS
        ' SS is compared as a Double, and any value other than 1 or 2 leaves the subreport
        ' unassigned here.
        If d = 1 Then
            Dim objR As New S_ActRept_16_2_1
            S_SubRept_06_2_a.Report = objR
        ElseIf d = 2 Then
            Dim objR As New S_ActRept_16_2_2
            S_SubRept_06_2_a.Report = objR
        End If
        σH_σH.Text = Format(g_sshityukekkaCGS.HTTMAX, "0.00") & " + 2 × (" & Format(g_RikakuResult_s.Rows(0).Item("OTT"), "0.00") & " )+ " _
                     & Format(g_RikakuResult_s.Rows(0).Item("TNMAX"), "0.00") & " = " _
                     & Format(g_sshityukekkaCGS.SSIGH, "0.00")
        σWw_Shiki.Text = "20.3 × {" & g_Wiredt_s.Rows(0).Item("径") & " + 2 × (" & g_Wiredt_s.Rows(1).Item("径") & ") + " & _
                         g_Wiredt_s.Rows(2).Item("径") & "}"
        σWw.Text = Format(g_sshityukekkaCGS.SSIGW, "0.000") & "  (kgf/m)        (Pw = 20.3)"
        HxSSIGH.Text = Format(g_sshityukekkaCGS.SSIGH, "0.00")
        Hx_θ.Text = Format(g_sShityuJoken.SSITA, "0")
        Hx_S1S2.Text = Format(g_sShityuJoken.SSW, "0.0") & " + " & Format(g_sShityuJoken.SSO, "0.0")
        Hx_σWw.Text = Format(g_sshityukekkaCGS.SSIGW, "0.000")
        Hx_Hx.Text = Format(g_sshityukekkaCGS.SHX, "0.00") & "  (kgf)"
        σWw_Pw.Text = "(Pw = 240)"
        σH.Text = Format(g_sshityukekkaCGS.HBB, "0.00") & " + 2 × (" & Format(g_sshityukekkaCGS.HBBE, "0.00") & " )+ " _
                     & Format(g_sshityukekkaCGS.HBBM, "0.00") & " = " _
                     & Format(g_sshityukekkaCGS.SSIGHB, "0.00")
        εk_S1_S2.Text = "(" & Format(g_sShityuJoken.SSW, "0.0") & " + " & Format(g_sShityuJoken.SSO, "0.0") & ")"
        εk.Text = Format(g_sshityukekkaCGS.SEK1, "0.00")
        ' Both bounds are inclusive, so SEK1 = 0.39 reads as inside the range and 0.64 as outside.
        ' Only the wording changes; εk2 shows SEK, which is a separate value.
        If g_sshityukekkaCGS.SEK1 >= 0.39 AndAlso g_sshityukekkaCGS.SEK1 <= 0.63 Then
            Label66.Text = "0.39 ≦ εk ≦ 0.63 の範囲内の為　εk ="
        Else
            Label66.Text = "0.39 ≦ εk ≦ 0.63 の範囲外の為　εk ="
        End If
        εk2.Text = Format(g_sshityukekkaCGS.SEK, "0.00")
        σWw2_shiki.Text = "240 × " & Format(g_sshityukekkaCGS.SEK, "0.00") _
                          & " × {" & Format(g_Wiredt_s.Rows(0).Item("径"), "0.0") & " + 2 × (" _
                          & Format(g_Wiredt_s.Rows(1).Item("径"), "0.0") & " )+ " & _
                          Format(g_Wiredt_s.Rows(2).Item("径"), "0.0") & "}"
        σWw2.Text = Format(g_sshityukekkaCGS.SSIGWB, "0.000") & "  (kgf/m)"
        ' Follows the Hx block above but uses SSIGHB, SSIGWB and SHXB in place of SSIGH, SSIGW and
        ' SHX.
        Hxb_σHsin.Text = Format(g_sshityukekkaCGS.SSIGHB, "0.00")
        Hxb_θ.Text = Format(g_sShityuJoken.SSITA, "0")
        Hxb_S1_S2.Text = Format(g_sShityuJoken.SSW, "0.0") & " + " & Format(g_sShityuJoken.SSO, "0.0")
        Hxb_σWw.Text = Format(g_sshityukekkaCGS.SSIGWB, "0.000")
        Hxb_Hxb.Text = Format(g_sshityukekkaCGS.SHXB, "0.00") & "  (kgf)"
        Vs1.Text = Format(g_sshityukekkaCGS.SVS, "0.00")
        Dim ttt As Double = g_sShityuJoken.SS
        ' Uses the same SS test as the subreport choice; for any other value Hys1 keeps whatever
        ' text it already had.
        If ttt = 1 Then
            Hys1.Text = Format(g_sshityukekkaCGS.SHYSE, "0.00")
        ElseIf ttt = 2 Then
            Hys1.Text = Format(g_sshityukekkaCGS.SHYSC, "0.00")
        End If

        Hx1.Text = Format(g_sshityukekkaCGS.SHX, "0.00")
        Vsb1.Text = Format(g_sshityukekkaCGS.SVSB, "0.00")
        Hxb1.Text = Format(g_sshityukekkaCGS.SHXB, "0.00")
    End Sub
End Class
