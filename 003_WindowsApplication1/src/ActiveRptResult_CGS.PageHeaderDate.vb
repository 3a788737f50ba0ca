' Each time the page header is formatted, the report's header date box is filled with today's date
' written in the Japanese era calendar.
Option Strict Off
Option Explicit On

Imports System
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Function DateTimeJpn() As String
        Dim jpn As New Globalization.CultureInfo("ja-JP", True)
        ' Setting JapaneseCalendar makes "gg" print the era name and "yy" the year within that era
        ' instead of the Gregorian year.
        jpn.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar
        Dim text As String = DateTime.Now.ToString("ggyy年M月d日", jpn)
        ' 和暦 日本語表記（年月日付）
        Return text
    End Function
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The date is read again on every page header, so each page shows the date at which it was
        ' formatted.
        Me.rptDateTime.Text = DateTimeJpn()
    End Sub
    Private Sub ActiveRptResult_CGS_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

    End Sub

End Class
