<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class S_ActRept_Main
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
    Friend WithEvents lblSakuName As DataDynamics.ActiveReports.Label
    Friend WithEvents lblShityu As DataDynamics.ActiveReports.Label
    Friend WithEvents lblTyuusyaku As DataDynamics.ActiveReports.Label
    Friend WithEvents S_SubRept_1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents S_SubRept_2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents S_SubRept_3 As DataDynamics.ActiveReports.SubReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblSakuName = New DataDynamics.ActiveReports.Label
        Me.lblShityu = New DataDynamics.ActiveReports.Label
        Me.lblTyuusyaku = New DataDynamics.ActiveReports.Label
        Me.S_SubRept_1 = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.S_SubRept_2 = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.S_SubRept_3 = New DataDynamics.ActiveReports.SubReport
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblSakuName, Me.lblShityu, Me.lblTyuusyaku, Me.S_SubRept_1, Me.PageBreak1, Me.S_SubRept_2, Me.PageBreak2, Me.S_SubRept_3})
        Me.Detail.Height = 1.75!
        Me.Detail.Name = "Detail"
        '
        'lblSakuName
        '
        Me.lblSakuName.Height = 0.1968504!
        Me.lblSakuName.HyperLink = Nothing
        Me.lblSakuName.Left = 1.134187!
        Me.lblSakuName.Name = "lblSakuName"
        Me.lblSakuName.Style = "ddo-char-set: 128; text-align: center; font-size: 12pt; "
        Me.lblSakuName.Text = "索道名"
        Me.lblSakuName.Top = 0.2!
        Me.lblSakuName.Width = 4.96875!
        '
        'lblShityu
        '
        Me.lblShityu.Height = 0.1968504!
        Me.lblShityu.HyperLink = Nothing
        Me.lblShityu.Left = 1.134187!
        Me.lblShityu.Name = "lblShityu"
        Me.lblShityu.Style = "ddo-char-set: 128; text-align: center; font-size: 10pt; "
        Me.lblShityu.Text = "支柱番号"
        Me.lblShityu.Top = 0.4783465!
        Me.lblShityu.Width = 4.96875!
        '
        'lblTyuusyaku
        '
        Me.lblTyuusyaku.Height = 0.1666667!
        Me.lblTyuusyaku.HyperLink = Nothing
        Me.lblTyuusyaku.Left = 0.2175198!
        Me.lblTyuusyaku.Name = "lblTyuusyaku"
        Me.lblTyuusyaku.Style = "ddo-char-set: 128; font-size: 9pt; "
        Me.lblTyuusyaku.Text = ""
        Me.lblTyuusyaku.Top = 0.8018374!
        Me.lblTyuusyaku.Width = 5.864583!
        '
        'S_SubRept_1
        '
        Me.S_SubRept_1.CloseBorder = False
        Me.S_SubRept_1.Height = 0.1875!
        Me.S_SubRept_1.Left = 0.0!
        Me.S_SubRept_1.Name = "S_SubRept_1"
        Me.S_SubRept_1.Report = Nothing
        Me.S_SubRept_1.Top = 1.0625!
        Me.S_SubRept_1.Width = 7.145177!
        '
        'PageBreak1
        '
        Me.PageBreak1.Height = 0.0625!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(7.145177!, 0.0625!)
        Me.PageBreak1.Top = 1.25!
        Me.PageBreak1.Width = 7.145177!
        '
        'S_SubRept_2
        '
        Me.S_SubRept_2.CloseBorder = False
        Me.S_SubRept_2.Height = 0.1875!
        Me.S_SubRept_2.Left = 0.0!
        Me.S_SubRept_2.Name = "S_SubRept_2"
        Me.S_SubRept_2.Report = Nothing
        Me.S_SubRept_2.Top = 1.3125!
        Me.S_SubRept_2.Width = 7.145177!
        '
        'PageBreak2
        '
        Me.PageBreak2.Height = 0.0625!
        Me.PageBreak2.Left = 0.0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(7.145177!, 0.0625!)
        Me.PageBreak2.Top = 1.5!
        Me.PageBreak2.Width = 7.145177!
        '
        'S_SubRept_3
        '
        Me.S_SubRept_3.CloseBorder = False
        Me.S_SubRept_3.Height = 0.1875!
        Me.S_SubRept_3.Left = 0.0!
        Me.S_SubRept_3.Name = "S_SubRept_3"
        Me.S_SubRept_3.Report = Nothing
        Me.S_SubRept_3.Top = 1.5625!
        Me.S_SubRept_3.Width = 7.145177!
        '
        'S_ActRept_Main
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.145177!
        Me.Sections.Add(Me.Detail)
    End Sub

End Class
