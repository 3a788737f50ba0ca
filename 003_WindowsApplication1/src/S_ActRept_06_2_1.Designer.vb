<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class S_ActRept_06_2_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'この呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports デザイナで必要です。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Hys_φs11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Hys_Hys As DataDynamics.ActiveReports.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Hys_φs11 = New DataDynamics.ActiveReports.Label
        Me.Hys_Hys = New DataDynamics.ActiveReports.Label
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Hys_φs11, Me.Hys_Hys})
        Me.Detail.Height = 0.625!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3125!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label1.Text = "Hys = T1 × | cosφs2 - cosφs11 |      φs11 = tan-1( h1 / S1 )"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 6.5!
        '
        'Hys_φs11
        '
        Me.Hys_φs11.Height = 0.1875!
        Me.Hys_φs11.HyperLink = Nothing
        Me.Hys_φs11.Left = 0.3125!
        Me.Hys_φs11.Name = "Hys_φs11"
        Me.Hys_φs11.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Hys_φs11.Text = "φs11 ="
        Me.Hys_φs11.Top = 0.1875!
        Me.Hys_φs11.Width = 6.5!
        '
        'Hys_Hys
        '
        Me.Hys_Hys.Height = 0.1875!
        Me.Hys_Hys.HyperLink = Nothing
        Me.Hys_Hys.Left = 0.3125!
        Me.Hys_Hys.Name = "Hys_Hys"
        Me.Hys_Hys.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Hys_Hys.Text = "Hys ="
        Me.Hys_Hys.Top = 0.375!
        Me.Hys_Hys.Width = 6.5!
        '
        'S_ActRept_06_2_1
        '
        Me.MasterReport = False
        Me.PrintWidth = 7.145177!
        Me.Sections.Add(Me.Detail)
    End Sub

End Class
