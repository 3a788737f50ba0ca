''' <summary>
''' Sub-report of S_ActRept_06_2 for an end pole (支柱種別 1： 両端柱): how the horizontal
''' longitudinal load Hys is found, Hys = T1 × |cosφs2 − cosφs11| with φs11 = tan-1(h1 / S1).
''' S_ActRept_16_2_1 prints the same in CGS units.
''' </summary>
Partial Public Class S_ActRept_06_2_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Unit system: 1 = SI (kN, result row 1), 0 = CGS (kgf, result row 0). It is also the row of
    ''' g_RikakuResult_s that is read.
    ''' </summary>
    Protected m_unit As Integer = 1

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim kekka As ShityuKekka = g_sShityuKekkaSI
        Dim tani As String = "  (kN)"
        If m_unit = 0 Then
            kekka = g_sshityukekkaCGS
            tani = "  (kgf)"
        End If

        Hys_φs11.Text = "φs11 = tan-1( " & Format(g_sShityuJoken.SHW, "0.0") & " / " & Format(g_sShityuJoken.SSW, "0.0") _
                        & " ) = " & Format(kekka.SFAIS11, "0.0") & "  (°)"
        Hys_Hys.Text = "Hys = " & Format(g_RikakuResult_s.Rows(m_unit).Item("HCHUTMAX"), "0.00") _
                       & " × | cos(" & Format(kekka.SFAIS2, "0.0") & ") - cos(" & Format(kekka.SFAIS11, "0.0") & ") | = " _
                       & Format(kekka.SHYSE, "0.00") & tani
    End Sub

End Class
