Partial Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label9
        '
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label9.Text = "(1) 垂直荷重"
        Me.Label9.Top = 0.2916667!
        Me.Label9.Width = 1.083333!
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.Black
        Me.Label35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.LeftColor = System.Drawing.Color.Black
        Me.Label35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.RightColor = System.Drawing.Color.Black
        Me.Label35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.TopColor = System.Drawing.Color.Black
        Me.Label35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Height = 0.28125!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.447917!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label35.Text = "("
        Me.Label35.Top = 3.447917!
        Me.Label35.Width = 0.1049687!
        '
        'Label36
        '
        Me.Label36.Border.BottomColor = System.Drawing.Color.Black
        Me.Label36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.LeftColor = System.Drawing.Color.Black
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.RightColor = System.Drawing.Color.Black
        Me.Label36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.TopColor = System.Drawing.Color.Black
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Height = 0.1458333!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.520179!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label36.Text = "・"
        Me.Label36.Top = 5.894522!
        Me.Label36.Width = 0.1249997!
        '
        'Label54
        '
        Me.Label54.Border.BottomColor = System.Drawing.Color.Black
        Me.Label54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.LeftColor = System.Drawing.Color.Black
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.RightColor = System.Drawing.Color.Black
        Me.Label54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.TopColor = System.Drawing.Color.Black
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Height = 0.1458333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.468095!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label54.Text = "×"
        Me.Label54.Top = 6.936186!
        Me.Label54.Width = 0.1249997!
        '
        'Label55
        '
        Me.Label55.Border.BottomColor = System.Drawing.Color.Black
        Me.Label55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.LeftColor = System.Drawing.Color.Black
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.RightColor = System.Drawing.Color.Black
        Me.Label55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.TopColor = System.Drawing.Color.Black
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Height = 0.1458333!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.457678!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label55.Text = "・"
        Me.Label55.Top = 1.269522!
        Me.Label55.Width = 0.1249997!
        '
        'Label59
        '
        Me.Label59.Border.BottomColor = System.Drawing.Color.Black
        Me.Label59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.LeftColor = System.Drawing.Color.Black
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.RightColor = System.Drawing.Color.Black
        Me.Label59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.TopColor = System.Drawing.Color.Black
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Height = 0.1458333!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.4055939!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label59.Text = "i 、i ：荷重係数（単荷重運搬の場合 i  = 0 、 i  = 1 とする）"
        Me.Label59.Top = 0.7195212!
        Me.Label59.Width = 6.260417!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.Black
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.LeftColor = System.Drawing.Color.Black
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.RightColor = System.Drawing.Color.Black
        Me.Label64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.TopColor = System.Drawing.Color.Black
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Height = 0.09703951!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.4703939!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "ddo-char-set: 128; font-size: 5.25pt; font-family: ＭＳ 明朝; "
        Me.Label64.Text = "1"
        Me.Label64.Top = 0.7673051!
        Me.Label64.Width = 0.08333337!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.Black
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.Black
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.RightColor = System.Drawing.Color.Black
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.Black
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.09703951!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.7203941!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "ddo-char-set: 128; font-size: 5.25pt; font-family: ＭＳ 明朝; "
        Me.Label65.Text = "2"
        Me.Label65.Top = 0.7673051!
        Me.Label65.Width = 0.08333337!
        '
        'Label90
        '
        Me.Label90.Border.BottomColor = System.Drawing.Color.Black
        Me.Label90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.LeftColor = System.Drawing.Color.Black
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Height = 0.09703951!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 2.657894!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "ddo-char-set: 128; font-size: 5.25pt; font-family: ＭＳ 明朝; "
        Me.Label90.Text = "1"
        Me.Label90.Top = 0.7673051!
        Me.Label90.Width = 0.08333337!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.Black
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.LeftColor = System.Drawing.Color.Black
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.RightColor = System.Drawing.Color.Black
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.TopColor = System.Drawing.Color.Black
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Height = 0.09703951!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 3.282895!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 128; font-size: 5.25pt; font-family: ＭＳ 明朝; "
        Me.Label91.Text = "2"
        Me.Label91.Top = 0.7673051!
        Me.Label91.Width = 0.08333337!
        '
        'S_ActRept_16_1
        '
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.SyuWire,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label321,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_Ps,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_Ws,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_h1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_s1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_h2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_s2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_Hs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs1_Vs1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs1_Ps,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs1_Hs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs1_h1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs1_s1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label77,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label80,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs2_Ps,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label92,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs2_Hs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs2_h2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs2_s2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label96,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label98,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label99,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label101,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label103,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs1_φs1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.φs2_φs2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label95,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label108,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label111,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label113,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label114,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label116,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label117,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label118,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label129,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label130,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label131,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_S1_S2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_h1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_s1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_h2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_S2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label145,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_Hseb,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label147,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Vsb_Vsb,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
