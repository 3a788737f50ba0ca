Imports System.ComponentModel

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Me.Tb_P1N.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Height = 0.1458333!
        Me.Tb_P1N.HyperLink = Nothing
        Me.Tb_P1N.Left = 2.656001!
        Me.Tb_P1N.Name = "Tb_P1N"
        Me.Tb_P1N.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_P1N.Text = "@@@@@@"
        Me.Tb_P1N.Top = 60.83662!
        Me.Tb_P1N.Width = 0.3653851!
        Me.Label834.Border.BottomColor = System.Drawing.Color.Black
        Me.Label834.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label834.Border.LeftColor = System.Drawing.Color.Black
        Me.Label834.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label834.Border.RightColor = System.Drawing.Color.Black
        Me.Label834.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label834.Border.TopColor = System.Drawing.Color.Black
        Me.Label834.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label834.Height = 0.1458333!
        Me.Label834.HyperLink = Nothing
        Me.Label834.Left = 3.021244!
        Me.Label834.Name = "Label834"
        Me.Label834.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label834.Text = " +"
        Me.Label834.Top = 60.84791!
        Me.Label834.Width = 0.1570517!
        Me.Tb_P9N.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_P9N.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P9N.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_P9N.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P9N.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_P9N.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P9N.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_P9N.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P9N.Height = 0.1458333!
        Me.Tb_P9N.HyperLink = Nothing
        Me.Tb_P9N.Left = 3.208085!
        Me.Tb_P9N.Name = "Tb_P9N"
        Me.Tb_P9N.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_P9N.Text = "@@@@@@"
        Me.Tb_P9N.Top = 60.84703!
        Me.Tb_P9N.Width = 0.3653851!
        Me.Line161.Border.BottomColor = System.Drawing.Color.Black
        Me.Line161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.LeftColor = System.Drawing.Color.Black
        Me.Line161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.RightColor = System.Drawing.Color.Black
        Me.Line161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.TopColor = System.Drawing.Color.Black
        Me.Line161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Height = 0!
        Me.Line161.Left = 2.59416!
        Me.Line161.LineWeight = 1!
        Me.Line161.Name = "Line161"
        Me.Line161.Top = 61.00416!
        Me.Line161.Width = 1.041667!
        Me.Line161.X1 = 3.635827!
        Me.Line161.X2 = 2.59416!
        Me.Line161.Y1 = 61.00416!
        Me.Line161.Y2 = 61.00416!
        Me.Label836.Border.BottomColor = System.Drawing.Color.Black
        Me.Label836.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label836.Border.LeftColor = System.Drawing.Color.Black
        Me.Label836.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label836.Border.RightColor = System.Drawing.Color.Black
        Me.Label836.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label836.Border.TopColor = System.Drawing.Color.Black
        Me.Label836.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label836.Height = 0.1458333!
        Me.Label836.HyperLink = Nothing
        Me.Label836.Left = 3.667077!
        Me.Label836.Name = "Label836"
        Me.Label836.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label836.Text = " +"
        Me.Label836.Top = 60.93123!
        Me.Label836.Width = 0.1883017!
        Me.Tb_Wl_2.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_Wl_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_Wl_2.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_Wl_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_Wl_2.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_Wl_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_Wl_2.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_Wl_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_Wl_2.Height = 0.1458333!
        Me.Tb_Wl_2.HyperLink = Nothing
        Me.Tb_Wl_2.Left = 3.864335!
        Me.Tb_Wl_2.Name = "Tb_Wl_2"
        Me.Tb_Wl_2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_Wl_2.Text = "@@@@@@"
        Me.Tb_Wl_2.Top = 60.93037!
        Me.Tb_Wl_2.Width = 0.4799684!
        Me.Label840.Border.BottomColor = System.Drawing.Color.Black
        Me.Label840.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label840.Border.LeftColor = System.Drawing.Color.Black
        Me.Label840.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label840.Border.RightColor = System.Drawing.Color.Black
        Me.Label840.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label840.Border.TopColor = System.Drawing.Color.Black
        Me.Label840.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label840.Height = 0.1458333!
        Me.Label840.HyperLink = Nothing
        Me.Label840.Left = 4.364994!
        Me.Label840.Name = "Label840"
        Me.Label840.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label840.Text = "×"
        Me.Label840.Top = 60.93123!
        Me.Label840.Width = 0.1570517!
        Me.Tb_HT.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_HT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_HT.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_HT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_HT.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_HT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_HT.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_HT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_HT.Height = 0.1458333!
        Me.Tb_HT.HyperLink = Nothing
        Me.Tb_HT.Left = 4.541418!
        Me.Tb_HT.Name = "Tb_HT"
        Me.Tb_HT.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_HT.Text = "@@@@@@"
        Me.Tb_HT.Top = 60.93037!
        Me.Tb_HT.Width = 0.5633018!
        Me.Label842.Border.BottomColor = System.Drawing.Color.Black
        Me.Label842.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label842.Border.LeftColor = System.Drawing.Color.Black
        Me.Label842.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label842.Border.RightColor = System.Drawing.Color.Black
        Me.Label842.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label842.Border.TopColor = System.Drawing.Color.Black
        Me.Label842.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label842.Height = 0.1458333!
        Me.Label842.HyperLink = Nothing
        Me.Label842.Left = 0.8024934!
        Me.Label842.Name = "Label842"
        Me.Label842.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label842.Text = "   ="
        Me.Label842.Top = 61.32707!
        Me.Label842.Width = 0.3653851!
        Me.Tb_TNMAX.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_TNMAX.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_TNMAX.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_TNMAX.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_TNMAX.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_TNMAX.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_TNMAX.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_TNMAX.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_TNMAX.Height = 0.1456693!
        Me.Tb_TNMAX.HyperLink = Nothing
        Me.Tb_TNMAX.Left = 1.176835!
        Me.Tb_TNMAX.Name = "Tb_TNMAX"
        Me.Tb_TNMAX.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_TNMAX.Text = "@@@@@@"
        Me.Tb_TNMAX.Top = 61.31578!
        Me.Tb_TNMAX.Width = 0.492126!
        Me.Label677.Border.BottomColor = System.Drawing.Color.Black
        Me.Label677.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label677.Border.LeftColor = System.Drawing.Color.Black
        Me.Label677.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label677.Border.RightColor = System.Drawing.Color.Black
        Me.Label677.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label677.Border.TopColor = System.Drawing.Color.Black
        Me.Label677.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label677.Height = 0.1458333!
        Me.Label677.HyperLink = Nothing
        Me.Label677.Left = 2.198327!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label677.Text = "(kg/m)"
        Me.Label677.Top = 60.05623!
        Me.Label677.Width = 0.5216351!
        Me.Label694.Border.BottomColor = System.Drawing.Color.Black
        Me.Label694.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label694.Border.LeftColor = System.Drawing.Color.Black
        Me.Label694.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label694.Border.RightColor = System.Drawing.Color.Black
        Me.Label694.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label694.Border.TopColor = System.Drawing.Color.Black
        Me.Label694.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label694.Height = 0.1458333!
        Me.Label694.HyperLink = Nothing
        Me.Label694.Left = 1.760827!
        Me.Label694.Name = "Label694"
        Me.Label694.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label694.Text = " ×"
        Me.Label694.Top = 60.93123!
        Me.Label694.Width = 0.2403851!
        Me.Label192.Border.BottomColor = System.Drawing.Color.Black
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.LeftColor = System.Drawing.Color.Black
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.RightColor = System.Drawing.Color.Black
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.Black
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Height = 0.1458333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 1.68791!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label192.Text = "(kgf)"
        Me.Label192.Top = 61.31665!
        Me.Label192.Width = 0.3653851!
        Me.Label27.Border.BottomColor = System.Drawing.Color.Black
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.LeftColor = System.Drawing.Color.Black
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.RightColor = System.Drawing.Color.Black
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.TopColor = System.Drawing.Color.Black
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Height = 0.1249999!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.391823!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label27.Text = "-3"
        Me.Label27.Top = 17.01201!
        Me.Label27.Width = 0.1770833!
        Me.Label29.Border.BottomColor = System.Drawing.Color.Black
        Me.Label29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.LeftColor = System.Drawing.Color.Black
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.RightColor = System.Drawing.Color.Black
        Me.Label29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.TopColor = System.Drawing.Color.Black
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Height = 0.1458333!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.101372!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label29.Text = "(kgf/m  )"
        Me.Label29.Top = 15.24487!
        Me.Label29.Width = 0.9293094!
        Me.Label249.Border.BottomColor = System.Drawing.Color.Black
        Me.Label249.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.LeftColor = System.Drawing.Color.Black
        Me.Label249.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.RightColor = System.Drawing.Color.Black
        Me.Label249.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.TopColor = System.Drawing.Color.Black
        Me.Label249.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Height = 0.1458333!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 2.495992!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label249.Text = "2"
        Me.Label249.Top = 15.23365!
        Me.Label249.Width = 0.09375004!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937007!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937007!
        Me.PageSettings.Margins.Top = 0.3937007!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _ 
                    ": Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.rptDateTime, ISupportInitialize).EndInit
        CType(Me.H_h2, ISupportInitialize).EndInit
        CType(Me.H_Sijiten, ISupportInitialize).EndInit
        CType(Me.H_L0, ISupportInitialize).EndInit
        CType(Me.H_h1, ISupportInitialize).EndInit
        CType(Me.H_L1, ISupportInitialize).EndInit
        CType(Me.H_KeikanNo, ISupportInitialize).EndInit
        CType(Me.H_α, ISupportInitialize).EndInit
        CType(Me.txtPageNo, ISupportInitialize).EndInit
        CType(Me.TextBox134, ISupportInitialize).EndInit
        CType(Me.TextBox136, ISupportInitialize).EndInit
        CType(Me.Label1, ISupportInitialize).EndInit
        CType(Me.Label3, ISupportInitialize).EndInit
        CType(Me.Label4, ISupportInitialize).EndInit
        CType(Me.Label5, ISupportInitialize).EndInit
        CType(Me.Label7, ISupportInitialize).EndInit
        CType(Me.Label8, ISupportInitialize).EndInit
        CType(Me.Label9, ISupportInitialize).EndInit
        CType(Me.SyuWire, ISupportInitialize).EndInit
        CType(Me.Label10, ISupportInitialize).EndInit
        CType(Me.Label11, ISupportInitialize).EndInit
        CType(Me.Label12, ISupportInitialize).EndInit
        CType(Me.Label6, ISupportInitialize).EndInit
        CType(Me.Label13, ISupportInitialize).EndInit
        CType(Me.Label14, ISupportInitialize).EndInit
        CType(Me.OuWire, ISupportInitialize).EndInit
        CType(Me.Label16, ISupportInitialize).EndInit
        CType(Me.Label17, ISupportInitialize).EndInit
        CType(Me.Label18, ISupportInitialize).EndInit
        CType(Me.Label19, ISupportInitialize).EndInit
        CType(Me.Label20, ISupportInitialize).EndInit
        CType(Me.Label21, ISupportInitialize).EndInit
        CType(Me.MakiWire, ISupportInitialize).EndInit
        CType(Me.Label23, ISupportInitialize).EndInit
        CType(Me.Label24, ISupportInitialize).EndInit
        CType(Me.Label25, ISupportInitialize).EndInit
        CType(Me.Label33, ISupportInitialize).EndInit
        CType(Me.Label34, ISupportInitialize).EndInit
        CType(Me.Label36, ISupportInitialize).EndInit
        CType(Me.Label37, ISupportInitialize).EndInit
        CType(Me.Label38, ISupportInitialize).EndInit
        CType(Me.Label39, ISupportInitialize).EndInit
        CType(Me.Label40, ISupportInitialize).EndInit
        CType(Me.Label41, ISupportInitialize).EndInit
        CType(Me.Label42, ISupportInitialize).EndInit
        CType(Me.Label43, ISupportInitialize).EndInit
        CType(Me.Label44, ISupportInitialize).EndInit
        CType(Me.Label45, ISupportInitialize).EndInit
        CType(Me.Label46, ISupportInitialize).EndInit
        CType(Me.Label47, ISupportInitialize).EndInit
        CType(Me.Label48, ISupportInitialize).EndInit
        CType(Me.Label52, ISupportInitialize).EndInit
        CType(Me.Label53, ISupportInitialize).EndInit
        CType(Me.r_Ds, ISupportInitialize).EndInit
        CType(Me.r_As, ISupportInitialize).EndInit
        CType(Me.r_Ws, ISupportInitialize).EndInit
        CType(Me.r_Ts, ISupportInitialize).EndInit
        CType(Me.r_Es, ISupportInitialize).EndInit
        CType(Me.r_Do, ISupportInitialize).EndInit
        CType(Me.r_Ao, ISupportInitialize).EndInit
        CType(Me.r_Wo, ISupportInitialize).EndInit
        CType(Me.r_To, ISupportInitialize).EndInit
        CType(Me.r_Eo, ISupportInitialize).EndInit
        CType(Me.r_Dm, ISupportInitialize).EndInit
        CType(Me.r_Am, ISupportInitialize).EndInit
        CType(Me.r_Wm, ISupportInitialize).EndInit
        CType(Me.r_Tm, ISupportInitialize).EndInit
        CType(Me.r_Em, ISupportInitialize).EndInit
        CType(Me.r_N, ISupportInitialize).EndInit
        CType(Me.r_S, ISupportInitialize).EndInit
        CType(Me.r_P1, ISupportInitialize).EndInit
        CType(Me.r_P2, ISupportInitialize).EndInit
        CType(Me.r_P3, ISupportInitialize).EndInit
        CType(Me.r_ht, ISupportInitialize).EndInit
        CType(Me.r_h, ISupportInitialize).EndInit
        CType(Me.r_Lo, ISupportInitialize).EndInit
        CType(Me.r_t, ISupportInitialize).EndInit
        CType(Me.r_Ah, ISupportInitialize).EndInit
        CType(Me.r_Ar, ISupportInitialize).EndInit
        CType(Me.r_uv, ISupportInitialize).EndInit
        CType(Me.r_v, ISupportInitialize).EndInit
        CType(Me.r_η, ISupportInitialize).EndInit
        CType(Me.Label54, ISupportInitialize).EndInit
        CType(Me.Label55, ISupportInitialize).EndInit
        CType(Me.Label59, ISupportInitialize).EndInit
        CType(Me.Label56, ISupportInitialize).EndInit
        CType(Me.Label57, ISupportInitialize).EndInit
        CType(Me.Label58, ISupportInitialize).EndInit
        CType(Me.Label60, ISupportInitialize).EndInit
        CType(Me.Label61, ISupportInitialize).EndInit
        CType(Me.Label62, ISupportInitialize).EndInit
        CType(Me.Label63, ISupportInitialize).EndInit
        CType(Me.Label64, ISupportInitialize).EndInit
        CType(Me.Label65, ISupportInitialize).EndInit
        CType(Me.Label66, ISupportInitialize).EndInit
        CType(Me.Label67, ISupportInitialize).EndInit
        CType(Me.Label68, ISupportInitialize).EndInit
        CType(Me.Label69, ISupportInitialize).EndInit
        CType(Me.Label70, ISupportInitialize).EndInit
        CType(Me.Label71, ISupportInitialize).EndInit
        CType(Me.Label72, ISupportInitialize).EndInit
        CType(Me.Label73, ISupportInitialize).EndInit
        CType(Me.Label74, ISupportInitialize).EndInit
        CType(Me.Label82, ISupportInitialize).EndInit
        CType(Me.Label83, ISupportInitialize).EndInit
        CType(Me.Label84, ISupportInitialize).EndInit
        CType(Me.Label85, ISupportInitialize).EndInit
        CType(Me.Label86, ISupportInitialize).EndInit
        CType(Me.Label87, ISupportInitialize).EndInit
        CType(Me.Label88, ISupportInitialize).EndInit
        CType(Me.Label90, ISupportInitialize).EndInit
        CType(Me.Label89, ISupportInitialize).EndInit
        CType(Me.Label91, ISupportInitialize).EndInit
        CType(Me.Label92, ISupportInitialize).EndInit
        CType(Me.Label93, ISupportInitialize).EndInit
        CType(Me.Label94, ISupportInitialize).EndInit
        CType(Me.Label95, ISupportInitialize).EndInit
        CType(Me.Label96, ISupportInitialize).EndInit
        CType(Me.Label15, ISupportInitialize).EndInit
        CType(Me.Label22, ISupportInitialize).EndInit
        CType(Me.lblSakuName, ISupportInitialize).EndInit
        CType(Me.lblTyuusyaku, ISupportInitialize).EndInit
        CType(Me.Label154, ISupportInitialize).EndInit
        CType(Me.Label196, ISupportInitialize).EndInit
        CType(Me.Label206, ISupportInitialize).EndInit
        CType(Me.Label217, ISupportInitialize).EndInit
        CType(Me.Label218, ISupportInitialize).EndInit
        CType(Me.Label246, ISupportInitialize).EndInit
        CType(Me.Label248, ISupportInitialize).EndInit
        CType(Me.Label741, ISupportInitialize).EndInit
        CType(Me.Label580, ISupportInitialize).EndInit
        CType(Me.Ps_Bunshi, ISupportInitialize).EndInit
        CType(Me.Ps_Bunbo, ISupportInitialize).EndInit
        CType(Me.Label581, ISupportInitialize).EndInit
        CType(Me.Label725, ISupportInitialize).EndInit
        CType(Me.Label775, ISupportInitialize).EndInit
        CType(Me.MaxKeikan, ISupportInitialize).EndInit
        CType(Me.Label97, ISupportInitialize).EndInit
        CType(Me.Label98, ISupportInitialize).EndInit
        CType(Me.Label99, ISupportInitialize).EndInit
        CType(Me.Label100, ISupportInitialize).EndInit
        CType(Me.Label101, ISupportInitialize).EndInit
        CType(Me.Label102, ISupportInitialize).EndInit
        CType(Me.Label103, ISupportInitialize).EndInit
        CType(Me.Kentou3, ISupportInitialize).EndInit
        CType(Me.Label105, ISupportInitialize).EndInit
        CType(Me.Label104, ISupportInitialize).EndInit
        CType(Me.Label106, ISupportInitialize).EndInit
        CType(Me.Label107, ISupportInitialize).EndInit
        CType(Me.Label108, ISupportInitialize).EndInit
        CType(Me.Label109, ISupportInitialize).EndInit
        CType(Me.Label110, ISupportInitialize).EndInit
        CType(Me.Label111, ISupportInitialize).EndInit
        CType(Me.a_i_ℓ, ISupportInitialize).EndInit
        CType(Me.a_i_β1, ISupportInitialize).EndInit
        CType(Me.Label112, ISupportInitialize).EndInit
        CType(Me.Label113, ISupportInitialize).EndInit
        CType(Me.Label114, ISupportInitialize).EndInit
        CType(Me.Label115, ISupportInitialize).EndInit
        CType(Me.Label116, ISupportInitialize).EndInit
        CType(Me.Label117, ISupportInitialize).EndInit
        CType(Me.a_ii_W01, ISupportInitialize).EndInit
        CType(Me.Label118, ISupportInitialize).EndInit
        CType(Me.Label119, ISupportInitialize).EndInit
        CType(Me.Label120, ISupportInitialize).EndInit
        CType(Me.Label121, ISupportInitialize).EndInit
        CType(Me.a_i_β2, ISupportInitialize).EndInit
        CType(Me.Label122, ISupportInitialize).EndInit
        CType(Me.a_i_β3, ISupportInitialize).EndInit
        CType(Me.a_i_L, ISupportInitialize).EndInit
        CType(Me.Label126, ISupportInitialize).EndInit
        CType(Me.Label127, ISupportInitialize).EndInit
        CType(Me.Label128, ISupportInitialize).EndInit
        CType(Me.a_iii_w1, ISupportInitialize).EndInit
        CType(Me.a_iii_w2, ISupportInitialize).EndInit
        CType(Me.Label129, ISupportInitialize).EndInit
        CType(Me.Label132, ISupportInitialize).EndInit
        CType(Me.Label133, ISupportInitialize).EndInit
        CType(Me.Label134, ISupportInitialize).EndInit
        CType(Me.Label135, ISupportInitialize).EndInit
        CType(Me.Label136, ISupportInitialize).EndInit
        CType(Me.Label137, ISupportInitialize).EndInit
        CType(Me.iv_φ01, ISupportInitialize).EndInit
        CType(Me.Label138, ISupportInitialize).EndInit
        CType(Me.iv_φ02, ISupportInitialize).EndInit
        CType(Me.Label139, ISupportInitialize).EndInit
        CType(Me.iv_φ03, ISupportInitialize).EndInit
        CType(Me.Label140, ISupportInitialize).EndInit
        CType(Me.Label141, ISupportInitialize).EndInit
        CType(Me.Label142, ISupportInitialize).EndInit
        CType(Me.Label144, ISupportInitialize).EndInit
        CType(Me.Label145, ISupportInitialize).EndInit
        CType(Me.Label147, ISupportInitialize).EndInit
        CType(Me.Label148, ISupportInitialize).EndInit
        CType(Me.Label143, ISupportInitialize).EndInit
        CType(Me.Label149, ISupportInitialize).EndInit
        CType(Me.b_i_w1, ISupportInitialize).EndInit
        CType(Me.b_i_w2, ISupportInitialize).EndInit
        CType(Me.Label150, ISupportInitialize).EndInit
        CType(Me.Label152, ISupportInitialize).EndInit
        CType(Me.Label153, ISupportInitialize).EndInit
        CType(Me.Label155, ISupportInitialize).EndInit
        CType(Me.Label156, ISupportInitialize).EndInit
        CType(Me.b_i_w3, ISupportInitialize).EndInit
        CType(Me.Label159, ISupportInitialize).EndInit
        CType(Me.Label160, ISupportInitialize).EndInit
        CType(Me.Label161, ISupportInitialize).EndInit
        CType(Me.Label162, ISupportInitialize).EndInit
        CType(Me.Label163, ISupportInitialize).EndInit
        CType(Me.a_iv_t01, ISupportInitialize).EndInit
        CType(Me.Label165, ISupportInitialize).EndInit
        CType(Me.Pw_Coment, ISupportInitialize).EndInit
        CType(Me.Label167, ISupportInitialize).EndInit
        CType(Me.Label168, ISupportInitialize).EndInit
        CType(Me.Label169, ISupportInitialize).EndInit
        CType(Me.Label173, ISupportInitialize).EndInit
        CType(Me.Label170, ISupportInitialize).EndInit
        CType(Me.Label172, ISupportInitialize).EndInit
        CType(Me.Label171, ISupportInitialize).EndInit
        CType(Me.Label174, ISupportInitialize).EndInit
        CType(Me.Label175, ISupportInitialize).EndInit
        CType(Me.Label177, ISupportInitialize).EndInit
        CType(Me.b_ii_w21, ISupportInitialize).EndInit
        CType(Me.Label178, ISupportInitialize).EndInit
        CType(Me.Label179, ISupportInitialize).EndInit
        CType(Me.Label180, ISupportInitialize).EndInit
        CType(Me.Label181, ISupportInitialize).EndInit
        CType(Me.Label182, ISupportInitialize).EndInit
        CType(Me.Label183, ISupportInitialize).EndInit
        CType(Me.Label184, ISupportInitialize).EndInit
        CType(Me.Label185, ISupportInitialize).EndInit
        CType(Me.Label188, ISupportInitialize).EndInit
        CType(Me.c_i_p1, ISupportInitialize).EndInit
        CType(Me.Label187, ISupportInitialize).EndInit
        CType(Me.Label186, ISupportInitialize).EndInit
        CType(Me.c_i_p2, ISupportInitialize).EndInit
        CType(Me.Label191, ISupportInitialize).EndInit
        CType(Me.c_i_p3, ISupportInitialize).EndInit
        CType(Me.Label194, ISupportInitialize).EndInit
        CType(Me.c_i_p4, ISupportInitialize).EndInit
        CType(Me.Label195, ISupportInitialize).EndInit
        CType(Me.c_i_p5, ISupportInitialize).EndInit
        CType(Me.Label197, ISupportInitialize).EndInit
        CType(Me.Label198, ISupportInitialize).EndInit
        CType(Me.Label199, ISupportInitialize).EndInit
        CType(Me.c_i_p6, ISupportInitialize).EndInit
        CType(Me.Label200, ISupportInitialize).EndInit
        CType(Me.Label203, ISupportInitialize).EndInit
        CType(Me.Label216, ISupportInitialize).EndInit
        CType(Me.Label222, ISupportInitialize).EndInit
        CType(Me.Label228, ISupportInitialize).EndInit
        CType(Me.Label251, ISupportInitialize).EndInit
        CType(Me.Label252, ISupportInitialize).EndInit
        CType(Me.c_ii_pchu, ISupportInitialize).EndInit
        CType(Me.Label253, ISupportInitialize).EndInit
        CType(Me.Label254, ISupportInitialize).EndInit
        CType(Me.c_ii_i1, ISupportInitialize).EndInit
        CType(Me.c_i_idk, ISupportInitialize).EndInit
        CType(Me.Label256, ISupportInitialize).EndInit
        CType(Me.Label255, ISupportInitialize).EndInit
        CType(Me.Label257, ISupportInitialize).EndInit
        CType(Me.Label258, ISupportInitialize).EndInit
        CType(Me.Label259, ISupportInitialize).EndInit
        CType(Me.Label260, ISupportInitialize).EndInit
        CType(Me.a_2_wwsaku, ISupportInitialize).EndInit
        CType(Me.Label261, ISupportInitialize).EndInit
        CType(Me.a_2_l5, ISupportInitialize).EndInit
        CType(Me.Label263, ISupportInitialize).EndInit
        CType(Me.a_2_wssaku, ISupportInitialize).EndInit
        CType(Me.Label265, ISupportInitialize).EndInit
        CType(Me.Label266, ISupportInitialize).EndInit
        CType(Me.Label267, ISupportInitialize).EndInit
        CType(Me.Label268, ISupportInitialize).EndInit
        CType(Me.b_2_wssaku, ISupportInitialize).EndInit
        CType(Me.Label270, ISupportInitialize).EndInit
        CType(Me.b_2_faio, ISupportInitialize).EndInit
        CType(Me.Label272, ISupportInitialize).EndInit
        CType(Me.b_2_twsaku, ISupportInitialize).EndInit
        CType(Me.Label269, ISupportInitialize).EndInit
        CType(Me.Label271, ISupportInitialize).EndInit
        CType(Me.c_2_psaku, ISupportInitialize).EndInit
        CType(Me.c_2_wssaku, ISupportInitialize).EndInit
        CType(Me.Label276, ISupportInitialize).EndInit
        CType(Me.c_2_nsaku, ISupportInitialize).EndInit
        CType(Me.Label273, ISupportInitialize).EndInit
        CType(Me.Label275, ISupportInitialize).EndInit
        CType(Me.Label277, ISupportInitialize).EndInit
        CType(Me.Label278, ISupportInitialize).EndInit
        CType(Me.Label279, ISupportInitialize).EndInit
        CType(Me.Label280, ISupportInitialize).EndInit
        CType(Me.Label281, ISupportInitialize).EndInit
        CType(Me.Label282, ISupportInitialize).EndInit
        CType(Me.Label283, ISupportInitialize).EndInit
        CType(Me.Label284, ISupportInitialize).EndInit
        CType(Me.Label285, ISupportInitialize).EndInit
        CType(Me.Label286, ISupportInitialize).EndInit
        CType(Me.d_2_nsaku3, ISupportInitialize).EndInit
        CType(Me.d_2_nsaku1, ISupportInitialize).EndInit
        CType(Me.Label288, ISupportInitialize).EndInit
        CType(Me.d_2_nsaku2, ISupportInitialize).EndInit
        CType(Me.Label289, ISupportInitialize).EndInit
        CType(Me.Label287, ISupportInitialize).EndInit
        CType(Me.Label290, ISupportInitialize).EndInit
        CType(Me.Label291, ISupportInitialize).EndInit
        CType(Me.Label292, ISupportInitialize).EndInit
        CType(Me.e_2_s1, ISupportInitialize).EndInit
        CType(Me.Label293, ISupportInitialize).EndInit
        CType(Me.Label294, ISupportInitialize).EndInit
        CType(Me.Label295, ISupportInitialize).EndInit
        CType(Me.Label296, ISupportInitialize).EndInit
        CType(Me.Label297, ISupportInitialize).EndInit
        CType(Me.Label298, ISupportInitialize).EndInit
        CType(Me.Label299, ISupportInitialize).EndInit
        CType(Me.Label300, ISupportInitialize).EndInit
        CType(Me.Label301, ISupportInitialize).EndInit
        CType(Me.Label302, ISupportInitialize).EndInit
        CType(Me.f_2_ssaku1, ISupportInitialize).EndInit
        CType(Me.Label303, ISupportInitialize).EndInit
        CType(Me.f_2_arufa1, ISupportInitialize).EndInit
        CType(Me.Label305, ISupportInitialize).EndInit
        CType(Me.Label306, ISupportInitialize).EndInit
        CType(Me.f_2_ssaku2, ISupportInitialize).EndInit
        CType(Me.Label304, ISupportInitialize).EndInit
        CType(Me.Label307, ISupportInitialize).EndInit
        CType(Me.Label308, ISupportInitialize).EndInit
        CType(Me.Label309, ISupportInitialize).EndInit
        CType(Me.g_2_t1, ISupportInitialize).EndInit
        CType(Me.Label310, ISupportInitialize).EndInit
        CType(Me.Label311, ISupportInitialize).EndInit
        CType(Me.Label312, ISupportInitialize).EndInit
        CType(Me.Label313, ISupportInitialize).EndInit
        CType(Me.Label314, ISupportInitialize).EndInit
        CType(Me.Label315, ISupportInitialize).EndInit
        CType(Me.Label316, ISupportInitialize).EndInit
        CType(Me.Label317, ISupportInitialize).EndInit
        CType(Me.h_i_Bunshi, ISupportInitialize).EndInit
        CType(Me.h_i_Bunbo, ISupportInitialize).EndInit
        CType(Me.Label318, ISupportInitialize).EndInit
        CType(Me.Label319, ISupportInitialize).EndInit
        CType(Me.Label320, ISupportInitialize).EndInit
        CType(Me.Label321, ISupportInitialize).EndInit
        CType(Me.Label322, ISupportInitialize).EndInit
        CType(Me.Label323, ISupportInitialize).EndInit
        CType(Me.Label324, ISupportInitialize).EndInit
        CType(Me.Label325, ISupportInitialize).EndInit
        CType(Me.Label326, ISupportInitialize).EndInit
        CType(Me.Label327, ISupportInitialize).EndInit
        CType(Me.Label328, ISupportInitialize).EndInit
        CType(Me.Label329, ISupportInitialize).EndInit
        CType(Me.Label330, ISupportInitialize).EndInit
        CType(Me.Label331, ISupportInitialize).EndInit
        CType(Me.Label332, ISupportInitialize).EndInit
        CType(Me.Label333, ISupportInitialize).EndInit
        CType(Me.Label334, ISupportInitialize).EndInit
        CType(Me.Label335, ISupportInitialize).EndInit
        CType(Me.Label336, ISupportInitialize).EndInit
        CType(Me.Label337, ISupportInitialize).EndInit
        CType(Me.Label338, ISupportInitialize).EndInit
        CType(Me.Label339, ISupportInitialize).EndInit
        CType(Me.Label340, ISupportInitialize).EndInit
        CType(Me.Label343, ISupportInitialize).EndInit
        CType(Me.Label344, ISupportInitialize).EndInit
        CType(Me.Label345, ISupportInitialize).EndInit
        CType(Me.Label346, ISupportInitialize).EndInit
        CType(Me.h_i_dele, ISupportInitialize).EndInit
        CType(Me.h_i_s2, ISupportInitialize).EndInit
        CType(Me.Label341, ISupportInitialize).EndInit
        CType(Me.Label342, ISupportInitialize).EndInit
        CType(Me.Label348, ISupportInitialize).EndInit
        CType(Me.h_i_arufa1, ISupportInitialize).EndInit
        CType(Me.Label350, ISupportInitialize).EndInit
        CType(Me.Label351, ISupportInitialize).EndInit
        CType(Me.h_i_ee, ISupportInitialize).EndInit
        CType(Me.Label347, ISupportInitialize).EndInit
        CType(Me.Label349, ISupportInitialize).EndInit
        CType(Me.Label352, ISupportInitialize).EndInit
        CType(Me.Label353, ISupportInitialize).EndInit
        CType(Me.Label354, ISupportInitialize).EndInit
        CType(Me.Label355, ISupportInitialize).EndInit
        CType(Me.Label356, ISupportInitialize).EndInit
        CType(Me.ii_2_dl1, ISupportInitialize).EndInit
        CType(Me.ii_2_l3, ISupportInitialize).EndInit
        CType(Me.Label357, ISupportInitialize).EndInit
        CType(Me.ii_2_l6, ISupportInitialize).EndInit
        CType(Me.Label358, ISupportInitialize).EndInit
        CType(Me.Label364, ISupportInitialize).EndInit
        CType(Me.Label365, ISupportInitialize).EndInit
        CType(Me.Label366, ISupportInitialize).EndInit
        CType(Me.Label367, ISupportInitialize).EndInit
        CType(Me.Label369, ISupportInitialize).EndInit
        CType(Me.Label370, ISupportInitialize).EndInit
        CType(Me.Label371, ISupportInitialize).EndInit
        CType(Me.Label372, ISupportInitialize).EndInit
        CType(Me.Label359, ISupportInitialize).EndInit
        CType(Me.Label361, ISupportInitialize).EndInit
        CType(Me.Label362, ISupportInitialize).EndInit
        CType(Me.Label363, ISupportInitialize).EndInit
        CType(Me.Label374, ISupportInitialize).EndInit
        CType(Me.Label375, ISupportInitialize).EndInit
        CType(Me.Label376, ISupportInitialize).EndInit
        CType(Me.ii_1_l61, ISupportInitialize).EndInit
        CType(Me.ii_1_l62, ISupportInitialize).EndInit
        CType(Me.ii_2_s2, ISupportInitialize).EndInit
        CType(Me.Label368, ISupportInitialize).EndInit
        CType(Me.Label373, ISupportInitialize).EndInit
        CType(Me.Label379, ISupportInitialize).EndInit
        CType(Me.ii_2_arufa1, ISupportInitialize).EndInit
        CType(Me.Label381, ISupportInitialize).EndInit
        CType(Me.Label360, ISupportInitialize).EndInit
        CType(Me.ii_2_ED, ISupportInitialize).EndInit
        CType(Me.Label377, ISupportInitialize).EndInit
        CType(Me.Label378, ISupportInitialize).EndInit
        CType(Me.Label380, ISupportInitialize).EndInit
        CType(Me.Label382, ISupportInitialize).EndInit
        CType(Me.Label383, ISupportInitialize).EndInit
        CType(Me.Label384, ISupportInitialize).EndInit
        CType(Me.Label385, ISupportInitialize).EndInit
        CType(Me.Label386, ISupportInitialize).EndInit
        CType(Me.Label387, ISupportInitialize).EndInit
        CType(Me.Label388, ISupportInitialize).EndInit
        CType(Me.Label389, ISupportInitialize).EndInit
        CType(Me.Label390, ISupportInitialize).EndInit
        CType(Me.Label391, ISupportInitialize).EndInit
        CType(Me.Label392, ISupportInitialize).EndInit
        CType(Me.iii_2_s2, ISupportInitialize).EndInit
        CType(Me.Label394, ISupportInitialize).EndInit
        CType(Me.Label395, ISupportInitialize).EndInit
        CType(Me.Label396, ISupportInitialize).EndInit
        CType(Me.iii_2_arufa1, ISupportInitialize).EndInit
        CType(Me.Label393, ISupportInitialize).EndInit
        CType(Me.iii_2_c1, ISupportInitialize).EndInit
        CType(Me.Label398, ISupportInitialize).EndInit
        CType(Me.iii_2_ET, ISupportInitialize).EndInit
        CType(Me.d_2_zsaku, ISupportInitialize).EndInit
        CType(Me.Label397, ISupportInitialize).EndInit
        CType(Me.f_2_ssaku3, ISupportInitialize).EndInit
        CType(Me.h_i_dele2, ISupportInitialize).EndInit
        CType(Me.Label400, ISupportInitialize).EndInit
        CType(Me.Label399, ISupportInitialize).EndInit
        CType(Me.Label401, ISupportInitialize).EndInit
        CType(Me.iv_ε, ISupportInitialize).EndInit
        CType(Me.Label402, ISupportInitialize).EndInit
        CType(Me.Label403, ISupportInitialize).EndInit
        CType(Me.Label404, ISupportInitialize).EndInit
        CType(Me.Label405, ISupportInitialize).EndInit
        CType(Me.i_s1, ISupportInitialize).EndInit
        CType(Me.Label407, ISupportInitialize).EndInit
        CType(Me.Label408, ISupportInitialize).EndInit
        CType(Me.Label409, ISupportInitialize).EndInit
        CType(Me.Label410, ISupportInitialize).EndInit
        CType(Me.Label411, ISupportInitialize).EndInit
        CType(Me.Label412, ISupportInitialize).EndInit
        CType(Me.Label413, ISupportInitialize).EndInit
        CType(Me.Label414, ISupportInitialize).EndInit
        CType(Me.Label415, ISupportInitialize).EndInit
        CType(Me.φ1_hssaku1, ISupportInitialize).EndInit
        CType(Me.Label416, ISupportInitialize).EndInit
    End Sub
End Class
