''' <summary>
''' 支柱の荷重計算結果 (SI units), the report Viewer runs for the pole loads: the ropeway name, the
''' pole and the annotation above the sheets S_ActRept_02, S_ActRept_06_1 and S_ActRept_06_2, which
''' follow as sub-reports, each from a new page. S_ActRept_MainCGS prints the CGS sheets 12, 16_1
''' and 16_2.
''' </summary>
Partial Public Class S_ActRept_Main
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>Unit system of the sheets: 1 = SI, 0 = CGS.</summary>
    Protected m_unit As Integer = 1

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        lblSakuName.Text = "索道名:" & g_SakuName_s
        Select Case g_sShityuJoken.SS
            Case 1
                lblShityu.Text = "支柱番号:" & Format(g_sShityuJoken.SNO, "0") & "  （両端柱）"
            Case 2
                lblShityu.Text = "支柱番号:" & Format(g_sShityuJoken.SNO, "0") & "  （中間柱）"
        End Select
        ' When the note is blank, the label keeps its empty text.
        If Trim(g_Tyuusyaku_Shityu) <> String.Empty Then
            lblTyuusyaku.Text = g_Tyuusyaku_Shityu
        End If

        If m_unit = 1 Then
            Me.S_SubRept_1.Report = New S_ActRept_02
            Me.S_SubRept_2.Report = New S_ActRept_06_1
            Me.S_SubRept_3.Report = New S_ActRept_06_2
        Else
            Me.S_SubRept_1.Report = New S_ActRept_12
            Me.S_SubRept_2.Report = New S_ActRept_16_1
            Me.S_SubRept_3.Report = New S_ActRept_16_2
        End If
    End Sub

End Class
