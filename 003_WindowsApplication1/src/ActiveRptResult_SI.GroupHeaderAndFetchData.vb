' Fills an ActiveReports layout with SI-unit wire and design figures, and with one detail section
' per span. GroupHeader1_Format copies values from the shared tables g_Wiredt and g_Sekkeidt and
' from the globals g_SakuName and g_Tyuusyaku_Wire into the header labels. The design values are
' read from row 1 of g_Sekkeidt, so that table needs at least two rows. ActiveRptResult_FetchData
' walks g_Keidt one row per call with the counter cnt, looks up matching rows in g_KenKeidt, and
' ends the detail rows by setting EOF. All of these globals must be loaded before the report runs.
Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        ' The name label always gets its prefix. The second label is only overwritten when the
        ' wire text is not blank, so otherwise it keeps its designed text.
        lblSakuName.Text = "索道名:" & g_SakuName
        If Trim(g_Tyuusyaku_Wire) <> String.Empty Then
            lblTyuusyaku.Text = g_Tyuusyaku_Wire
        End If

        Dim wStr As String = ""

        'SI単位
        Select Case g_Wiredt.Rows(0)("線種")
            Case 0
                wStr = ""
            Case 1
                wStr = " A種"
            Case 2
                wStr = " B種"
            Case 3
                wStr = " C種"
            Case 4
                wStr = " G種"
            Case 5
                wStr = " 特殊"
            ' A code outside 0 to 5 shows a message but does not stop the report, and prints no
            ' suffix.
            Case Else
                MsgBox("データベースエラー")
        End Select
        SyuWire.Text = g_Wiredt.Rows(0)("種別") & wStr
        ' Each figure goes through ToRoundDown with a digit count, and Format then pads to that
        ' many decimals, so the printed precision matches the count passed.
        r_Ds.Text = Format(ToRoundDown(g_Wiredt.Rows(0)("径"), 1), "0.0")
        r_As.Text = Format(ToRoundDown(g_Wiredt.Rows(0)("計算断面積"), 2), "0.00")
        r_Ws.Text = Format(ToRoundDown(g_Wiredt.Rows(0)("単位重量"), 4), "0.0000")
        r_Ts.Text = Format(ToRoundDown(g_Wiredt.Rows(0)("切断荷重_SI"), 3), "0.000")
        r_Es.Text = Format(ToRoundDown(g_Wiredt.Rows(0)("弾性係数_SI"), 2), "0.00")

        Select Case g_Wiredt.Rows(1)("線種")
            Case 0
                wStr = ""
            Case 1
                wStr = " A種"
            Case 2
                wStr = " B種"
            Case 3
                wStr = " C種"
            Case 4
                wStr = " G種"
            Case 5
                wStr = " 特殊"
            ' wStr is reset here because it still holds the previous block's suffix. Without the
            ' reset, an invalid code would reuse that suffix.
            Case Else
                wStr = ""
                MsgBox("データベースエラー")
        End Select
        OuWire.Text = g_Wiredt.Rows(1)("種別") & wStr
        r_Do.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("径"), 1), "0.0")
        r_Ao.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("計算断面積"), 2), "0.00")
        r_Wo.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("単位重量"), 4), "0.0000")
        r_To.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("切断荷重_SI"), 3), "0.000")
        r_Eo.Text = Format(ToRoundDown(g_Wiredt.Rows(1)("弾性係数_SI"), 2), "0.00")

        Select Case g_Wiredt.Rows(2)("線種")
            Case 0
                wStr = ""
            Case 1
                wStr = " A種"
            Case 2
                wStr = " B種"
            Case 3
                wStr = " C種"
            Case 4
                wStr = " G種"
            Case 5
                wStr = " 特殊"
            Case Else
                wStr = ""
                MsgBox("データベースエラー")
        End Select
        MakiWire.Text = g_Wiredt.Rows(2)("種別") & wStr
        r_Dm.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("径"), 1), "0.0")
        r_Am.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("計算断面積"), 2), "0.00")
        r_Wm.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("単位重量"), 4), "0.0000")
        r_Tm.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("切断荷重_SI"), 3), "0.000")
        r_Em.Text = Format(ToRoundDown(g_Wiredt.Rows(2)("弾性係数_SI"), 2), "0.00")


        'DBから取得できない値
        '本数
        r_N.Text = g_Sekkeidt.Rows(1)("N")
        'e
        r_S.Text = Format(g_Sekkeidt.Rows(1)("S"), "0.000")
        'P1
        r_P1.Text = Format(g_Sekkeidt.Rows(1)("P1"), "0")
        'P2
        r_P2.Text = Format(g_Sekkeidt.Rows(1)("P2"), "0")
        'P3
        r_P3.Text = Format(g_Sekkeidt.Rows(1)("P3"), "0")
        '下弦桁材長h
        r_ht.Text = Format(g_Sekkeidt.Rows(1)("ht"), "0.00")
        '井桁の高さ
        r_h.Text = Format(g_Sekkeidt.Rows(1)("h"), "0.00")
        '下弦レール長さL0
        r_Lo.Text = Format(g_Sekkeidt.Rows(1)("L0"), "0.00")

        't
        r_t.Text = Format(g_Sekkeidt.Rows(1)("t"), "0")
        'Ah
        r_Ah.Text = Format(g_Sekkeidt.Rows(1)("Ah"), "0.00")
        'Ar
        r_Ar.Text = Format(g_Sekkeidt.Rows(1)("Ar"), "0.00")
        'uv
        r_uv.Text = Format(g_Sekkeidt.Rows(1)("uv"), "0.00")
        'v
        r_v.Text = Format(g_Sekkeidt.Rows(1)("v"), "0")
        'η
        r_η.Text = Format(g_Sekkeidt.Rows(1)("η"), "0")


    End Sub

    Private Sub ActiveRptResult_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' cnt keeps its value between calls and each call adds one, so it must be zero when a run
        ' starts or rows are skipped. With 3 rows in g_Keidt, calls 1 to 3 show rows 0 to 2 and
        ' call 4 sets EOF.
        cnt = cnt + 1
        Dim isOK As Boolean = False

        If cnt > g_Keidt.Rows.Count Then
            eArgs.EOF = True
            Exit Sub
        Else
            eArgs.EOF = False
        End If

        ' cnt is 1-based so that it can be shown as "No. n", which is why the row index is cnt -
        ' 1.
        H_KeikanNo.Text = "No. " & cnt
        H_L0.Text = Format(g_Keidt.Rows(cnt - 1)("径間長L"), "0.0")
        H_Sijiten.Text = Format(g_Keidt.Rows(cnt - 1)("支持点高低差"), "0.0")
        H_α.Text = Format(g_Keidt.Rows(cnt - 1)("仰角α"), "0.0")

        ' The loop scans all of g_KenKeidt without stopping, so when several rows share the span's
        ' KNO, the last one's values are printed.
        For j As Integer = 0 To g_KenKeidt.Rows.Count - 1
            If (g_Keidt.Rows(cnt - 1)("NO") = g_KenKeidt.Rows(j)("KNO")) Then
                isOK = True
                H_L1.Text = Format(g_KenKeidt.Rows(j)("LS"), "0.0")
                H_h1.Text = Format(g_KenKeidt.Rows(j)("HS1"), "0.0")
                H_h2.Text = Format(g_KenKeidt.Rows(j)("HS2"), "0.0")
            End If
        Next

        ' With no matching row, the three labels show a dash, which also replaces the values left
        ' from the previous span.
        If isOK = False Then
            H_L1.Text = "－"
            H_h1.Text = "－"
            H_h2.Text = "－"
        End If
    End Sub


End Class
