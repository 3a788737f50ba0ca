' Fills the text boxes of the report's group header with formatted calculation results each time
' that header is laid out. It reads row 1 of g_RikakuResult_s and g_Sekkeidt_s, row 0 of
' g_Wiredt_s, and fields of g_sShityuKekkaSI, so these must be loaded before the report runs. Each
' value becomes text through Format with a fixed decimal pattern, sometimes with " (kN)" appended.
' Several values fill more than one box, some with a different number of decimals.
Partial Public Class S_ActRept_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        ' Rows(1) is the second row, so g_RikakuResult_s needs at least two rows or this line
        ' throws.
        t_1_1.Text = Format(g_RikakuResult_s.Rows(1).Item("HCHUTMAX"), "0.00") & " (kN)"

        ' 施工系
        ' 水平角

        t_2_1.Text = Format(g_RikakuResult_s.Rows(1).Item("HSCHU"), "0.0000")

        ' 設置張力
        t_2_2.Text = Format(g_RikakuResult_s.Rows(1).Item("WS1"), "0.00") + " + " + Format(g_RikakuResult_s.Rows(1).Item("PCHU"), "0.00")
        t_2_3.Text = Format(g_sShityuKekkaSI.HTTMAX, "0.00") & " (kN)"

        ' 吊荷重
        t_2_4.Text = "9.81×" + Format(g_Wiredt_s.Rows(0).Item("単位重量"), "0.0000") + "×"
        t_2_5.Text = Format(g_RikakuResult_s.Rows(1).Item("L5"), "0.0")
        t_2_6.Text = Format(g_RikakuResult_s.Rows(1).Item("WS1"), "0.00") & " (kN)"
        t_2_7.Text = Format(g_RikakuResult_s.Rows(1).Item("PCHU"), "0.00") & " (kN)"

        ' 径間差
        t_2_8.Text = Format(g_RikakuResult_s.Rows(1).Item("HSCHU"), "0.0000")

        ' ステップ（中）
        ' 単位重量
        t_3_1.Text = Format(g_Wiredt_s.Rows(0).Item("単位重量"), "0.0000")
        t_3_2.Text = Format(g_Wiredt_s.Rows(0).Item("径"), "0.0")
        t_3_15.Text = Format(g_sShityuKekkaSI.WBM, "0.000") + " (kN/m)"
        t_3_3.Text = Format(g_Sekkeidt_s.Rows(1).Item("S"), "0.000")
        ' Converts ARUFA1 from radians to degrees with 3.14159 as pi, so 0.5 gives about 28.648,
        ' shown as "28.6".
        t_3_4.Text = Format(g_RikakuResult_s.Rows(1).Item("ARUFA1") * 180 / 3.14159, "0.0")
        t_3_5.Text = Format(g_sShityuKekkaSI.WBM, "0.000")
        t_3_6.Text = Format(g_RikakuResult_s.Rows(1).Item("L3"), "0.0")
        t_3_7.Text = Format(g_Sekkeidt_s.Rows(1).Item("S"), "0.00")
        t_3_8.Text = Format(g_RikakuResult_s.Rows(1).Item("ARUFA1") * 180 / 3.14159, "0.0")

        ' 水平材料張力
        t_3_16.Text = Format(g_sShityuKekkaSI.TB1, "0.00") & " (kN)"

        ' 中間部材料
        t_3_9.Text = Format(g_Wiredt_s.Rows(0).Item("計算断面積"), "0.00")
        t_3_10.Text = Format(g_Wiredt_s.Rows(0).Item("弾性係数_SI"), "0.00")
        t_3_11.Text = Format(g_sShityuKekkaSI.TB1, "0.00")

        ' 径間差

        ' 探索法
        t_3_12.Text = Format(g_RikakuResult_s.Rows(1).Item("TMAX0"), "0.00")

        ' Five decimals keep small values visible: 0.000123 shows as "0.00012".
        t_3_17.Text = Format(g_sShityuKekkaSI.DELEB, "0.00000")

        ' 探索法以外
        t_3_13.Text = Format(g_Sekkeidt_s.Rows(1).Item("S"), "0.000")
        t_3_14.Text = Format(g_RikakuResult_s.Rows(1).Item("ARUFA1") * 180 / 3.14159, "0.0")

        t_3_18.Text = Format(g_sShityuKekkaSI.DELEB, "0.00000")
        t_3_19.Text = Format(g_sShityuKekkaSI.EEB, "0.000")

        ' ステップ（迂回）
        ' 中間部変形量
        t_4_1.Text = Format(g_Sekkeidt_s.Rows(1).Item("S"), "0.000")
        t_4_2.Text = Format(g_sShityuKekkaSI.EEB, "0.000")
        t_4_3.Text = Format(g_RikakuResult_s.Rows(1).Item("ARUFA1") * 180 / 3.14159, "0.0")
        t_4_4.Text = Format(g_sShityuKekkaSI.WBM, "0.000")
        t_4_5.Text = Format(g_RikakuResult_s.Rows(1).Item("L3"), "0.0")

        ' 水平材料張力
        t_4_6.Text = Format(g_sShityuKekkaSI.HBB, "0.00") & " (kN)"

        ' 制限値
        ' 水平材料張力
        t_5_1.Text = Format(g_sShityuKekkaSI.HBB, "0.00")
        t_5_2.Text = Format(g_Sekkeidt_s.Rows(1).Item("S"), "0.000")
        t_5_3.Text = Format(g_RikakuResult_s.Rows(1).Item("ARUFA1") * 180 / 3.14159, "0.0")

        ' 設置張力
        t_5_4.Text = Format(g_sShityuKekkaSI.HBTMAX, "0.00") & " (kN)"
    End Sub

End Class
