<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ActiveRptSenkeiCal
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ActiveRptSenkeiCal))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.sen_ff = New DataDynamics.ActiveReports.Label
        Me.sen_m = New DataDynamics.ActiveReports.Label
        Me.sen_x = New DataDynamics.ActiveReports.Label
        Me.sen_v = New DataDynamics.ActiveReports.Label
        Me.sen_fx = New DataDynamics.ActiveReports.Label
        Me.sen_k = New DataDynamics.ActiveReports.Label
        Me.sen_ff1 = New DataDynamics.ActiveReports.Label
        CType(Me.sen_ff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_fx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sen_ff1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.sen_ff, Me.sen_m, Me.sen_x, Me.sen_v, Me.sen_fx, Me.sen_k, Me.sen_ff1})
        Me.Detail.Height = 0.3543307!
        Me.Detail.Name = "Detail"
        '
        'sen_ff
        '
        Me.sen_ff.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_ff.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_ff.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff.Border.RightColor = System.Drawing.Color.Black
        Me.sen_ff.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff.Border.TopColor = System.Drawing.Color.Black
        Me.sen_ff.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff.Height = 0.3543307!
        Me.sen_ff.HyperLink = Nothing
        Me.sen_ff.Left = 4.75!
        Me.sen_ff.Name = "sen_ff"
        Me.sen_ff.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_ff.Text = "載荷弛度          ff(m)"
        Me.sen_ff.Top = 0.0!
        Me.sen_ff.Width = 0.8228346!
        '
        'sen_m
        '
        Me.sen_m.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_m.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_m.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_m.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_m.Border.RightColor = System.Drawing.Color.Black
        Me.sen_m.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_m.Border.TopColor = System.Drawing.Color.Black
        Me.sen_m.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_m.Height = 0.3543307!
        Me.sen_m.HyperLink = Nothing
        Me.sen_m.Left = 2.28125!
        Me.sen_m.Name = "sen_m"
        Me.sen_m.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_m.Text = "線形係数          m"
        Me.sen_m.Top = 0.0!
        Me.sen_m.Width = 0.8228346!
        '
        'sen_x
        '
        Me.sen_x.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_x.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_x.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_x.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_x.Border.RightColor = System.Drawing.Color.Black
        Me.sen_x.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_x.Border.TopColor = System.Drawing.Color.Black
        Me.sen_x.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_x.Height = 0.3543307!
        Me.sen_x.HyperLink = Nothing
        Me.sen_x.Left = 1.458334!
        Me.sen_x.Name = "sen_x"
        Me.sen_x.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_x.Text = "水平距離           x(m)"
        Me.sen_x.Top = 0.0!
        Me.sen_x.Width = 0.8228346!
        '
        'sen_v
        '
        Me.sen_v.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_v.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_v.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_v.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_v.Border.RightColor = System.Drawing.Color.Black
        Me.sen_v.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_v.Border.TopColor = System.Drawing.Color.Black
        Me.sen_v.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_v.Height = 0.3543307!
        Me.sen_v.HyperLink = Nothing
        Me.sen_v.Left = 3.927084!
        Me.sen_v.Name = "sen_v"
        Me.sen_v.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_v.Text = "増垂係数           V"
        Me.sen_v.Top = 0.0!
        Me.sen_v.Width = 0.8228346!
        '
        'sen_fx
        '
        Me.sen_fx.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_fx.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_fx.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_fx.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_fx.Border.RightColor = System.Drawing.Color.Black
        Me.sen_fx.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_fx.Border.TopColor = System.Drawing.Color.Black
        Me.sen_fx.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_fx.Height = 0.3543307!
        Me.sen_fx.HyperLink = Nothing
        Me.sen_fx.Left = 3.104167!
        Me.sen_fx.Name = "sen_fx"
        Me.sen_fx.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_fx.Text = "無負荷弛度         fx(m)"
        Me.sen_fx.Top = 0.0!
        Me.sen_fx.Width = 0.8228346!
        '
        'sen_k
        '
        Me.sen_k.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_k.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_k.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_k.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_k.Border.RightColor = System.Drawing.Color.Black
        Me.sen_k.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_k.Border.TopColor = System.Drawing.Color.Black
        Me.sen_k.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_k.Height = 0.3543307!
        Me.sen_k.HyperLink = Nothing
        Me.sen_k.Left = 0.6354167!
        Me.sen_k.Name = "sen_k"
        Me.sen_k.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norm" & _
            "al; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_k.Text = "距離係数        k"
        Me.sen_k.Top = 0.0!
        Me.sen_k.Width = 0.8228346!
        '
        'sen_ff1
        '
        Me.sen_ff1.Border.BottomColor = System.Drawing.Color.Black
        Me.sen_ff1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff1.Border.LeftColor = System.Drawing.Color.Black
        Me.sen_ff1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff1.Border.RightColor = System.Drawing.Color.Black
        Me.sen_ff1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff1.Border.TopColor = System.Drawing.Color.Black
        Me.sen_ff1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.sen_ff1.Height = 0.3543307!
        Me.sen_ff1.HyperLink = Nothing
        Me.sen_ff1.Left = 5.572917!
        Me.sen_ff1.Name = "sen_ff1"
        Me.sen_ff1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.sen_ff1.Text = "補正弛度           ff' (m)"
        Me.sen_ff1.Top = 0.0!
        Me.sen_ff1.Width = 0.8228346!
        '
        'ActiveRptSenkeiCal
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 6.692914!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font" & _
                    "-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.sen_ff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_fx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sen_ff1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents sen_ff As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_m As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_x As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_v As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_fx As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_k As DataDynamics.ActiveReports.Label
    Friend WithEvents sen_ff1 As DataDynamics.ActiveReports.Label
End Class
