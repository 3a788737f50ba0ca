' Feeds an ActiveReports report one record per FetchData event: a counter picks the record, the
' first becomes column headings, the next twenty show values from g_SenkeiKekkadt_SI to two
' decimals, and the twenty-second ends the report.
Imports DataDynamics.ActiveReports 

Imports DataDynamics.ActiveReports.Document 

Public Class ActiveRptSenkeiCal
    ''' <summary>
    ''' Counts FetchData calls and is never reset here, so it starts from zero only once per
    ''' instance.
    ''' </summary>
    Dim cnt As Integer = 0

    Private Sub ActiveRptSenkeiCal_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        cnt = cnt + 1

        ' Twenty-one records in all: one heading record plus twenty data records.
        If cnt > 21 Then
            eArgs.EOF = True
            Return
        Else
            eArgs.EOF = False
        End If

        If cnt = 1 Then
            sen_k.Text = "距離係数           k"
            sen_x.Text = "水平距離           x(m)"
            sen_m.Text = "線形係数           m"
            sen_fx.Text = "無負荷弛度         fx(m)"
            sen_v.Text = "増垂係数           V"
            sen_ff.Text = "載荷弛度          ff(m)"
            sen_ff1.Text = "補正弛度          ff' (m)"

        Else
            ' Offset by two: cnt 2 reads row 0 and cnt 21 reads row 19, so the table needs at
            ' least twenty rows.
            sen_k.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("K1"), "#0.00")
            sen_x.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("X1"), "#0.00")
            sen_m.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("M1"), "#0.00")
            sen_fx.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("FX"), "#0.00")
            sen_v.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("V1"), "#0.00")
            sen_ff.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("FF"), "#0.00")
            sen_ff1.Text = Format(g_SenkeiKekkadt_SI.Rows(cnt - 2).Item("FF1"), "#0.00")

        End If

    End Sub

End Class
