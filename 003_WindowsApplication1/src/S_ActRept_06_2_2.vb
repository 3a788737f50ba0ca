''' <summary>
''' Sub-report of S_ActRept_06_2 for an intermediate pole (支柱種別 2： 中間柱): how the horizontal
''' longitudinal load Hys is found, Hys = 0.2 × Vs1 + (Te + Tb) × |cosφs1 − cosφs2|.
''' S_ActRept_16_2_2 prints the same in CGS units.
''' </summary>
Partial Public Class S_ActRept_06_2_2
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

        Hys_Hys.Text = "Hys = 0.2 × " & Format(kekka.SVS1, "0.00") _
                       & " + ( " & Format(g_RikakuResult_s.Rows(m_unit).Item("OTT"), "0.00") _
                       & " + " & Format(g_RikakuResult_s.Rows(m_unit).Item("TNMAX"), "0.00") _
                       & " ) × | cos(" & Format(kekka.SFAIS1, "0.0") & ") - cos(" & Format(kekka.SFAIS2, "0.0") & ") | = " _
                       & Format(kekka.SHYSC, "0.00") & tani
    End Sub

End Class
