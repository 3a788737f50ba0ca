' Formats today's date in the Japanese era calendar and shows it in each page header.
Imports System.Globalization

Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '和暦（元号・年）+年月日を返す
    Public Function DateTimeJpn() As String
        Dim ci As CultureInfo = _
        New CultureInfo("ja-JP", True)
        'CultureInfoのDateTimeFormatプロパティを変更する
        ci.DateTimeFormat.Calendar = New JapaneseCalendar()

        ' gg is the era name and yy the year within the era only because the calendar was set to
        ' JapaneseCalendar above.
        Return DateTime.Now.ToString("ggyy年M月d日", ci)
    End Function

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        rptDateTime.Text = DateTimeJpn()
    End Sub
End Class
