Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Runs before each page is rendered. m_nowPage must be 1 at the first page, because the dialog
    ''' is only created there and every later call uses it.
    ''' </summary>
    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart

        ' The wait dialog is built once per run, sized to PAGE_NUM, so its total must match the
        ' number of pages the report actually produces.
        If (m_nowPage = 1) Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        ' Shows the number of the page about to be rendered. For example, with PAGE_NUM = 3 it
        ' shows 1, 2, then 3.
        m_waitDlg.NowCount(CStr(m_nowPage))
    End Sub

    ''' <summary>
    ''' Runs after each page is rendered and is paired with PageStart, so the counter moves on only
    ''' once a page is finished.
    ''' </summary>
    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd

        ' The check runs before the increment, so it compares against the page just completed.
        ' With PAGE_NUM = 3 the dialog closes after page 3 and m_nowPage ends at 4. If fewer pages
        ' are produced than PAGE_NUM, ReportEnd closes it.
        If (m_nowPage = PAGE_NUM) Then
            m_waitDlg.CloseDlg()
        End If
        m_nowPage += 1

    End Sub

    Private Sub ActiveRpt_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        ' Closes the dialog when the report ended before reaching PAGE_NUM pages.
        If m_waitDlg IsNot Nothing AndAlso m_nowPage <= PAGE_NUM Then
            m_waitDlg.CloseDlg()
        End If
    End Sub

End Class
