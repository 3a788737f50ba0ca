' Fills a report in which the page events pace a wait dialog and the data events supply the
' content. FetchData emits one detail record per row of g_Keidt and looks up matching values in
' g_KenKeidt. GroupHeader1 prints three wire rows from g_Wiredt and one design row from
' g_Sekkeidt. The page events share m_nowPage and m_waitDlg: PageStart creates the dialog while
' the counter is 1, PageEnd advances the counter, and either PageEnd or ReportEnd closes the
' dialog. FetchData keeps its own row counter, cnt.
Imports DataDynamics.ActiveReports
Imports System.Math
Imports NegaDbAccess
Imports NegaCalculate

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ' ----- 共通変数 -----
    ' 現在の出力ページ
    ' 総出力
    ' 帳票名

    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' The dialog is created only when the counter is 1, so m_nowPage must be 1 at the first
        ' PageStart; later pages reuse that instance.
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        ' Runs on every page, so m_waitDlg must already exist when the counter is not 1.
        m_waitDlg.NowCount(m_nowPage)
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' The dialog closes here when the page count reaches PAGE_NUM (11). If the report renders
        ' fewer pages, ReportEnd closes it.
        If m_nowPage = PAGE_NUM Then
            m_waitDlg.CloseDlg()
        End If
        ' Incremented after each page, so after n pages the counter is n+1.
        m_nowPage += 1
    End Sub

    Private Sub ActiveRpt_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        ' Closes the dialog when the report ended before reaching PAGE_NUM pages.
        If m_waitDlg IsNot Nothing AndAlso m_nowPage <= PAGE_NUM Then
            ' The counter is one past the last rendered page. After PAGE_NUM pages it is
            ' PAGE_NUM+1, so PageEnd has already closed the dialog and this is skipped; after 3
            ' pages it is 4.
            m_waitDlg.CloseDlg()
        End If
    End Sub

    Private Sub ActiveRptResult_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        Dim flg As Boolean

        ' cnt is a 1-based row position that persists between calls, so row index cnt-1 is used
        ' below. With 2 rows, calls with cnt 1 and 2 fill fields and cnt 3 ends the report. An
        ' empty table ends it on the first call.
        cnt += 1

        flg = False

        If cnt > g_Keidt.Rows.Count Then
            '---- 全ての行を表示した場合 ----
            'レポートの作成完了
            eArgs.EOF = True
        Else
            'レポートの作成続行
            eArgs.EOF = False

            H_KeikanNo.Text = "No. " & cnt
            H_L0.Text = Format(g_Keidt.Rows(cnt - 1).Item("径間長L"), "0.0")
            H_Sijiten.Text = Format(g_Keidt.Rows(cnt - 1).Item("支持点高低差"), "0.0")
            H_α.Text = Format(g_Keidt.Rows(cnt - 1).Item("仰角α"), "0.0")

            ' The loop scans every row without stopping early, so if several rows share the KNO,
            ' the last match sets the fields.
            For i As Integer = 0 To g_KenKeidt.Rows.Count - 1
                If g_Keidt.Rows(cnt - 1).Item("NO") = g_KenKeidt.Rows(i).Item("KNO") Then
                    flg = True
                    H_L1.Text = Format(g_KenKeidt.Rows(i).Item("LS"), "0.0")
                    H_h1.Text = Format(g_KenKeidt.Rows(i).Item("HS1"), "0.0")
                    H_h2.Text = Format(g_KenKeidt.Rows(i).Item("HS2"), "0.0")
                End If
            Next

            ' No matching row prints dashes instead of leaving the previous record's values in the
            ' fields.
            If flg = False Then
                H_L1.Text = "－"
                H_h1.Text = "－"
                H_h2.Text = "－"
            End If
        End If
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        '--------------  表ヘッダー  ---------------------
        lblSakuName.Text = "索道名:" & g_SakuName

        ' A blank or whitespace-only value leaves the label's existing text unchanged.
        If Not Trim(g_Tyuusyaku_Wire) = String.Empty Then
            lblTyuusyaku.Text = g_Tyuusyaku_Wire
        End If

        Dim strSyu As String = ""
        ' Row 0 needs g_Wiredt to have at least three rows, and g_Sekkeidt needs at least one, or
        ' the indexing below fails.
        Select Case g_Wiredt.Rows(0).Item("線種")
            Case 0      'その他
                strSyu = ""
            Case 1      'A種
                strSyu = " A種"
            Case 2      'B種
                strSyu = " B種"
            Case 3      'C種
                strSyu = " C種"
            Case 4      'G種
                strSyu = " G種"
            Case 5      '特殊
                strSyu = " 特殊"
            ' After the message the suffix stays empty for row 0; rows 1 and 2 reset it.
            Case Else
                MsgBox("データベースエラー")
        End Select
        '種別
        SyuWire.Text = g_Wiredt.Rows(0).Item("種別") & strSyu
        '径
        r_Ds.Text = Format(g_Wiredt.Rows(0).Item("径"), "0.0")
        '計算断面積
        r_As.Text = Format(g_Wiredt.Rows(0).Item("計算断面積"), "0.00")
        '単位重量
        r_Ws.Text = Format(g_Wiredt.Rows(0).Item("単位重量"), "0.0000")
        '切断荷重CGS
        r_Ts.Text = Format(g_Wiredt.Rows(0).Item("切断荷重_CGS") * 1000.0, "0")
        '弾性係数CGS
        r_Es.Text = Format(g_Wiredt.Rows(0).Item("弾性係数_CGS") * 1000.0, "0")

        '種別
        Select Case g_Wiredt.Rows(1).Item("線種")
            ' strSyu still holds row 0's suffix here, which is why every branch, Case Else
            ' included, assigns it.
            Case 0      'その他
                strSyu = ""
            Case 1      'A種
                strSyu = " A種"
            Case 2      'B種
                strSyu = " B種"
            Case 3      'C種
                strSyu = " C種"
            Case 4      'G種
                strSyu = " G種"
            Case 5      '特殊
                strSyu = " 特殊"
            ' An unknown code prints no suffix.
            Case Else
                strSyu = ""
                MsgBox("データベースエラー")
        End Select
        OuWire.Text = g_Wiredt.Rows(1).Item("種別") & strSyu
        '径
        r_Do.Text = Format(g_Wiredt.Rows(1).Item("径"), "0.0")
        '計算断面積
        r_Ao.Text = Format(g_Wiredt.Rows(1).Item("計算断面積"), "0.00")
        '単位重量
        r_Wo.Text = Format(g_Wiredt.Rows(1).Item("単位重量"), "0.0000")
        '切断荷重CGS
        r_To.Text = Format(g_Wiredt.Rows(1).Item("切断荷重_CGS") * 1000.0, "0")
        '弾性係数CGS
        r_Eo.Text = Format(g_Wiredt.Rows(1).Item("弾性係数_CGS") * 1000.0, "0")

        '種別
        Select Case g_Wiredt.Rows(2).Item("線種")
            Case 0      'その他
                strSyu = ""
            Case 1      'A種
                strSyu = " A種"
            Case 2      'B種
                strSyu = " B種"
            Case 3      'C種
                strSyu = " C種"
            Case 4      'G種
                strSyu = " G種"
            Case 5      '特殊
                strSyu = " 特殊"
            ' An unknown code prints no suffix.
            Case Else
                strSyu = ""
                MsgBox("データベースエラー")
        End Select
        MakiWire.Text = g_Wiredt.Rows(2).Item("種別") & strSyu
        '径
        r_Dm.Text = Format(g_Wiredt.Rows(2).Item("径"), "0.0")
        '計算断面積
        r_Am.Text = Format(g_Wiredt.Rows(2).Item("計算断面積"), "0.00")
        '単位重量
        r_Wm.Text = Format(g_Wiredt.Rows(2).Item("単位重量"), "0.0000")
        '切断荷重CGS
        r_Tm.Text = Format(g_Wiredt.Rows(2).Item("切断荷重_CGS") * 1000.0, "0")
        '弾性係数CGS
        r_Em.Text = Format(g_Wiredt.Rows(2).Item("弾性係数_CGS") * 1000.0, "0")

        '自重の計算用
        r_N.Text = g_Sekkeidt.Rows(0).Item("N")             '台数
        ' The counts and loads on this line and the next few print as integers with "0", while
        ' heights and lengths keep two decimals, so 12.345 shows as 12.35.
        r_S.Text = Format(g_Sekkeidt.Rows(0).Item("S"), "0.000")      'S
        r_P1.Text = Format(g_Sekkeidt.Rows(0).Item("P1"), "0")      'P1
        r_P2.Text = Format(g_Sekkeidt.Rows(0).Item("P2"), "0")      'P2
        r_P3.Text = Format(g_Sekkeidt.Rows(0).Item("P3"), "0")      'P3

        ' Format rounds to the stated places, so more digits stored in the table do not appear on
        ' the report.
        r_ht.Text = Format(g_Sekkeidt.Rows(0).Item("ht"), "0.00")     'ht
        r_h.Text = Format(g_Sekkeidt.Rows(0).Item("h"), "0.00")      'h
        r_Lo.Text = Format(g_Sekkeidt.Rows(0).Item("L0"), "0.00")       'L0
        r_t.Text = Format(g_Sekkeidt.Rows(0).Item("t"), "0")        'T
        r_Ah.Text = Format(g_Sekkeidt.Rows(0).Item("Ah"), "0.00")       'AH
        r_Ar.Text = Format(g_Sekkeidt.Rows(0).Item("Ar"), "0.00")       'AR
        r_uv.Text = Format(g_Sekkeidt.Rows(0).Item("uv"), "0.00")      'uv
        r_v.Text = Format(g_Sekkeidt.Rows(0).Item("v"), "0")        'v
        ' Like v above it, η prints as a whole number.
        r_η.Text = Format(g_Sekkeidt.Rows(0).Item("η"), "0")        'η

    End Sub
End Class
