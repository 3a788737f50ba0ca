' Fills the text boxes of a report's group header with calculation figures, laid out as formula
' operands and results. When GroupHeader1 formats, the handler reads row 0 of the global tables
' g_RikakuResult_s, g_Wiredt_s and g_Sekkeidt_s, plus fields of g_sshityukekkaCGS. It writes each
' value with a fixed decimal pattern, often followed by a "(kgf)" unit. These globals must be
' loaded before the report renders, and an empty table makes Rows(0) throw. One value often fills
' several boxes so that each formula line can show its own operands.
Imports Common
Imports System.Data.OleDb
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Partial Public Class S_ActRept_12
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        ' Only row 0 is read from each table, and any further rows are ignored.
        Me.t_1_1.Text = Format(g_RikakuResult_s.Rows(0).Item("HCHUTMAX"), "0.00") & " (kgf)"

        Me.t_2_1.Text = Format(g_RikakuResult_s.Rows(0).Item("HSCHU"), "0.0000")
        ' Builds the sum as text, e.g. WS1 12.345 and PCHU 6.7 give "12.35 + 6.70".
        Me.t_2_2.Text = Format(g_RikakuResult_s.Rows(0).Item("WS1"), "0.00") & " + " & _
                        Format(g_RikakuResult_s.Rows(0).Item("PCHU"), "0.00")
        Me.t_2_3.Text = Format(g_sshityukekkaCGS.HTTMAX, "0.00") & " (kgf)"
        ' The trailing "×" makes this box read as the first factor of a product shown beside it.
        Me.t_2_4.Text = Format(g_Wiredt_s.Rows(0).Item("単位重量"), "0.0000") & "×"
        Me.t_2_5.Text = Format(g_RikakuResult_s.Rows(0).Item("L5"), "0.0")
        Me.t_2_6.Text = Format(g_RikakuResult_s.Rows(0).Item("WS1"), "0.00") & " (kgf)"
        Me.t_2_7.Text = Format(g_RikakuResult_s.Rows(0).Item("PCHU"), "0.00") & " (kgf)"
        Me.t_2_8.Text = Format(g_RikakuResult_s.Rows(0).Item("HSCHU"), "0.0000")

        Me.t_3_1.Text = Format(g_Wiredt_s.Rows(0).Item("単位重量"), "0.0000")
        Me.t_3_2.Text = Format(g_Wiredt_s.Rows(0).Item("径"), "0.0")
        Me.t_3_15.Text = Format(g_sshityukekkaCGS.WBM, "0.000") & " (kgf/m)"
        Me.t_3_3.Text = Format(g_Sekkeidt_s.Rows(0).Item("S"), "0.000")
        ' Converts ARUFA1 from radians to degrees with 3.14159 as pi, e.g. 0.5 gives 28.6479,
        ' shown as "28.6".
        Me.t_3_4.Text = Format(g_RikakuResult_s.Rows(0).Item("ARUFA1") * 180 / 3.14159, "0.0")
        Me.t_3_5.Text = Format(g_sshityukekkaCGS.WBM, "0.000")
        Me.t_3_6.Text = Format(g_RikakuResult_s.Rows(0).Item("L3"), "0.0")
        Me.t_3_7.Text = Format(g_Sekkeidt_s.Rows(0).Item("S"), "0.000")
        Me.t_3_8.Text = Format(g_RikakuResult_s.Rows(0).Item("ARUFA1") * 180 / 3.14159, "0.0")
        Me.t_3_16.Text = Format(g_sshityukekkaCGS.TB1, "0.00") & " (kgf)"
        Me.t_3_9.Text = Format(g_Wiredt_s.Rows(0).Item("計算断面積"), "0.00")
        ' Scales the CGS elastic modulus by 1000 and rounds to a whole number, e.g. 2.1 shows as
        ' "2100".
        Me.t_3_10.Text = Format(g_Wiredt_s.Rows(0).Item("弾性係数_CGS") * 1000.0, "0")
        Me.t_3_11.Text = Format(g_sshityukekkaCGS.TB1, "0.00")
        Me.t_3_12.Text = Format(g_RikakuResult_s.Rows(0).Item("TMAX0"), "0.00")
        Me.t_3_17.Text = Format(g_sshityukekkaCGS.DELEB, "0.00000")
        Me.t_3_13.Text = Format(g_Sekkeidt_s.Rows(0).Item("S"), "0.000")
        ' For these values "##0.0" prints the same digits as "0.0".
        Me.t_3_14.Text = Format(g_RikakuResult_s.Rows(0).Item("ARUFA1") * 180 / 3.14159, "##0.0")

        Me.t_3_18.Text = Format(g_sshityukekkaCGS.DELEB, "0.00000")
        Me.t_3_19.Text = Format(g_sshityukekkaCGS.EEB, "0.000")

        Me.t_4_1.Text = Format(g_Sekkeidt_s.Rows(0).Item("S"), "0.000")
        Me.t_4_2.Text = Format(g_sshityukekkaCGS.EEB, "0.000")
        Me.t_4_3.Text = Format(g_RikakuResult_s.Rows(0).Item("ARUFA1") * 180 / 3.14159, "0.0")
        Me.t_4_4.Text = Format(g_sshityukekkaCGS.WBM, "0.000")
        Me.t_4_5.Text = Format(g_RikakuResult_s.Rows(0).Item("L3"), "0.0")
        Me.t_4_6.Text = Format(g_sshityukekkaCGS.HBB, "0.00") & " (kgf)"

        ' Repeats HBB from t_4_6 without its unit, as the operand of the final formula.
        Me.t_5_1.Text = Format(g_sshityukekkaCGS.HBB, "0.00")
        Me.t_5_2.Text = Format(g_Sekkeidt_s.Rows(0).Item("S"), "0.000")
        Me.t_5_3.Text = Format(g_RikakuResult_s.Rows(0).Item("ARUFA1") * 180 / 3.14159, "0.0")
        Me.t_5_4.Text = Format(g_sshityukekkaCGS.HBTMAX, "0.00") & " (kgf)"

    End Sub

End Class
