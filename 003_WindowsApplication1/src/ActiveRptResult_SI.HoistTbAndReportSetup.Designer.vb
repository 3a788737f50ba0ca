Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Me.Label697.Width = 0.5633017!
        Me.Label698.Border.BottomColor = System.Drawing.Color.Black
        Me.Label698.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label698.Border.LeftColor = System.Drawing.Color.Black
        Me.Label698.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label698.Border.RightColor = System.Drawing.Color.Black
        Me.Label698.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label698.Border.TopColor = System.Drawing.Color.Black
        Me.Label698.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label698.Height = 0.1458333!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 1.895833!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label698.Text = "Po + Pr"
        Me.Label698.Top = 58.9375!
        Me.Label698.Width = 0.5737184!
        Me.Label701.Border.BottomColor = System.Drawing.Color.Black
        Me.Label701.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label701.Border.LeftColor = System.Drawing.Color.Black
        Me.Label701.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label701.Border.RightColor = System.Drawing.Color.Black
        Me.Label701.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label701.Border.TopColor = System.Drawing.Color.Black
        Me.Label701.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label701.Height = 0.1458333!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 2.541667!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label701.Text = " + Wℓ ・ ht"
        Me.Label701.Top = 59.04167!
        Me.Label701.Width = 0.9278851!
        Me.Label703.Border.BottomColor = System.Drawing.Color.Black
        Me.Label703.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label703.Border.LeftColor = System.Drawing.Color.Black
        Me.Label703.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label703.Border.RightColor = System.Drawing.Color.Black
        Me.Label703.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label703.Border.TopColor = System.Drawing.Color.Black
        Me.Label703.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label703.Height = 0.1458333!
        Me.Label703.HyperLink = Nothing
        Me.Label703.Left = 0.78125!
        Me.Label703.Name = "Label703"
        Me.Label703.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label703.Text = "   ="
        Me.Label703.Top = 59.5!
        Me.Label703.Width = 0.3653851!
        Me.Tb_L2.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_L2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_L2.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_L2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_L2.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_L2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_L2.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_L2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_L2.Height = 0.1458333!
        Me.Tb_L2.HyperLink = Nothing
        Me.Tb_L2.Left = 2.259758!
        Me.Tb_L2.Name = "Tb_L2"
        Me.Tb_L2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_L2.Text = "@@@@@@"
        Me.Tb_L2.Top = 59.49913!
        Me.Tb_L2.Width = 0.3653851!
        Me.Label828.Border.BottomColor = System.Drawing.Color.Black
        Me.Label828.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label828.Border.LeftColor = System.Drawing.Color.Black
        Me.Label828.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label828.Border.RightColor = System.Drawing.Color.Black
        Me.Label828.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label828.Border.TopColor = System.Drawing.Color.Black
        Me.Label828.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label828.Height = 0.1458333!
        Me.Label828.HyperLink = Nothing
        Me.Label828.Left = 2.635417!
        Me.Label828.Name = "Label828"
        Me.Label828.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label828.Text = " +"
        Me.Label828.Top = 59.5!
        Me.Label828.Width = 0.1883017!
        Me.Tb_NM1.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_NM1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_NM1.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_NM1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_NM1.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_NM1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_NM1.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_NM1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_NM1.Height = 0.1458333!
        Me.Tb_NM1.HyperLink = Nothing
        Me.Tb_NM1.Left = 2.968091!
        Me.Tb_NM1.Name = "Tb_NM1"
        Me.Tb_NM1.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_NM1.Text = "@@@@@@"
        Me.Tb_NM1.Top = 59.58246!
        Me.Tb_NM1.Width = 0.1570518!
        Me.Tb_K.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_K.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_K.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_K.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_K.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_K.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_K.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_K.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_K.Height = 0.1458333!
        Me.Tb_K.HyperLink = Nothing
        Me.Tb_K.Left = 3.322258!
        Me.Tb_K.Name = "Tb_K"
        Me.Tb_K.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_K.Text = "@@@@@@"
        Me.Tb_K.Top = 59.59288!
        Me.Tb_K.Width = 0.3653851!
        Me.Label832.Border.BottomColor = System.Drawing.Color.Black
        Me.Label832.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label832.Border.LeftColor = System.Drawing.Color.Black
        Me.Label832.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label832.Border.RightColor = System.Drawing.Color.Black
        Me.Label832.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label832.Border.TopColor = System.Drawing.Color.Black
        Me.Label832.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label832.Height = 0.1458333!
        Me.Label832.HyperLink = Nothing
        Me.Label832.Left = 3.145833!
        Me.Label832.Name = "Label832"
        Me.Label832.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label832.Text = "×"
        Me.Label832.Top = 59.59375!
        Me.Label832.Width = 0.1570517!
        Me.Tb_P1N.Border.BottomColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Border.LeftColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Border.RightColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Border.TopColor = System.Drawing.Color.Black
        Me.Tb_P1N.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tb_P1N.Height = 0.1458333!
        Me.Tb_P1N.HyperLink = Nothing
        Me.Tb_P1N.Left = 2.895174!
        Me.Tb_P1N.Name = "Tb_P1N"
        Me.Tb_P1N.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_P1N.Text = "@@@@@@"
        Me.Tb_P1N.Top = 59.40538!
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
        Me.Label834.Left = 3.260417!
        Me.Label834.Name = "Label834"
        Me.Label834.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label834.Text = " +"
        Me.Label834.Top = 59.41667!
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
        Me.Tb_P9N.Left = 3.447258!
        Me.Tb_P9N.Name = "Tb_P9N"
        Me.Tb_P9N.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_P9N.Text = "@@@@@@"
        Me.Tb_P9N.Top = 59.41579!
        Me.Tb_P9N.Width = 0.3653851!
        Me.Line161.Border.BottomColor = System.Drawing.Color.Black
        Me.Line161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.LeftColor = System.Drawing.Color.Black
        Me.Line161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.RightColor = System.Drawing.Color.Black
        Me.Line161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Border.TopColor = System.Drawing.Color.Black
        Me.Line161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line161.Height = 0.0!
        Me.Line161.Left = 2.833333!
        Me.Line161.LineWeight = 1.0!
        Me.Line161.Name = "Line161"
        Me.Line161.Top = 59.57292!
        Me.Line161.Width = 1.041667!
        Me.Line161.X1 = 3.875!
        Me.Line161.X2 = 2.833333!
        Me.Line161.Y1 = 59.57292!
        Me.Line161.Y2 = 59.57292!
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
        Me.Label836.Left = 3.90625!
        Me.Label836.Name = "Label836"
        Me.Label836.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label836.Text = " +"
        Me.Label836.Top = 59.5!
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
        Me.Tb_Wl_2.Left = 4.103508!
        Me.Tb_Wl_2.Name = "Tb_Wl_2"
        Me.Tb_Wl_2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_Wl_2.Text = "@@@@@@"
        Me.Tb_Wl_2.Top = 59.49913!
        Me.Tb_Wl_2.Width = 0.3653851!
        Me.Label838.Border.BottomColor = System.Drawing.Color.Black
        Me.Label838.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label838.Border.LeftColor = System.Drawing.Color.Black
        Me.Label838.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label838.Border.RightColor = System.Drawing.Color.Black
        Me.Label838.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label838.Border.TopColor = System.Drawing.Color.Black
        Me.Label838.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label838.Height = 0.1458333!
        Me.Label838.HyperLink = Nothing
        Me.Label838.Left = 4.46875!
        Me.Label838.Name = "Label838"
        Me.Label838.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label838.Text = " × 10"
        Me.Label838.Top = 59.5!
        Me.Label838.Width = 0.5528851!
        Me.Label839.Border.BottomColor = System.Drawing.Color.Black
        Me.Label839.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label839.Border.LeftColor = System.Drawing.Color.Black
        Me.Label839.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label839.Border.RightColor = System.Drawing.Color.Black
        Me.Label839.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label839.Border.TopColor = System.Drawing.Color.Black
        Me.Label839.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label839.Height = 0.1249999!
        Me.Label839.HyperLink = Nothing
        Me.Label839.Left = 4.877465!
        Me.Label839.Name = "Label839"
        Me.Label839.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label839.Text = "-3"
        Me.Label839.Top = 59.4619!
        Me.Label839.Width = 0.15625!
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
        Me.Label840.Left = 5.03125!
        Me.Label840.Name = "Label840"
        Me.Label840.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label840.Text = "×"
        Me.Label840.Top = 59.5!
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
        Me.Tb_HT.Left = 5.207674!
        Me.Tb_HT.Name = "Tb_HT"
        Me.Tb_HT.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_HT.Text = "@@@@@@"
        Me.Tb_HT.Top = 59.49913!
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
        Me.Label842.Left = 0.7916667!
        Me.Label842.Name = "Label842"
        Me.Label842.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label842.Text = "   ="
        Me.Label842.Top = 59.89583!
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
        Me.Tb_TNMAX.Left = 1.166008!
        Me.Tb_TNMAX.Name = "Tb_TNMAX"
        Me.Tb_TNMAX.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tb_TNMAX.Text = "@@@@@@"
        Me.Tb_TNMAX.Top = 59.88454!
        Me.Tb_TNMAX.Width = 0.4251969!
        Me.Label844.Border.BottomColor = System.Drawing.Color.Black
        Me.Label844.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label844.Border.LeftColor = System.Drawing.Color.Black
        Me.Label844.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label844.Border.RightColor = System.Drawing.Color.Black
        Me.Label844.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label844.Border.TopColor = System.Drawing.Color.Black
        Me.Label844.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label844.Height = 0.1458333!
        Me.Label844.HyperLink = Nothing
        Me.Label844.Left = 1.625!
        Me.Label844.Name = "Label844"
        Me.Label844.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label844.Text = "(kN)"
        Me.Label844.Top = 59.89583!
        Me.Label844.Width = 0.3653851!
        Me.Line173.Border.BottomColor = System.Drawing.Color.Black
        Me.Line173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line173.Border.LeftColor = System.Drawing.Color.Black
        Me.Line173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line173.Border.RightColor = System.Drawing.Color.Black
        Me.Line173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line173.Border.TopColor = System.Drawing.Color.Black
        Me.Line173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line173.Height = 0.1129913!
        Me.Line173.Left = 2.403045!
        Me.Line173.LineWeight = 1.0!
        Me.Line173.Name = "Line173"
        Me.Line173.Top = 63.65384!
        Me.Line173.Width = 0.02323699!
        Me.Line173.X1 = 2.403045!
        Me.Line173.X2 = 2.426282!
        Me.Line173.Y1 = 63.76683!
        Me.Line173.Y2 = 63.65384!
        Me.Line174.Border.BottomColor = System.Drawing.Color.Black
        Me.Line174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line174.Border.LeftColor = System.Drawing.Color.Black
        Me.Line174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line174.Border.RightColor = System.Drawing.Color.Black
        Me.Line174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line174.Border.TopColor = System.Drawing.Color.Black
        Me.Line174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line174.Height = 0.1041565!
        Me.Line174.Left = 2.407852!
        Me.Line174.LineWeight = 1.0!
        Me.Line174.Name = "Line174"
        Me.Line174.Top = 64.70433!
        Me.Line174.Width = 0.02083397!
        Me.Line174.X1 = 2.407852!
        Me.Line174.X2 = 2.428686!
        Me.Line174.Y1 = 64.70433!
        Me.Line174.Y2 = 64.80849!
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 1.28385!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 9.480942!
        Me.Line32.Width = 2.425073!
        Me.Line32.X1 = 1.28385!
        Me.Line32.X2 = 3.708923!
        Me.Line32.Y1 = 9.480942!
        Me.Line32.Y2 = 9.480942!
        Me.Line116.Border.BottomColor = System.Drawing.Color.Black
        Me.Line116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line116.Border.LeftColor = System.Drawing.Color.Black
        Me.Line116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line116.Border.RightColor = System.Drawing.Color.Black
        Me.Line116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line116.Border.TopColor = System.Drawing.Color.Black
        Me.Line116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line116.Height = 0.0!
        Me.Line116.Left = 3.494587!
        Me.Line116.LineWeight = 1.0!
        Me.Line116.Name = "Line116"
        Me.Line116.Top = 28.45529!
        Me.Line116.Width = 2.383408!
        Me.Line116.X1 = 3.494587!
        Me.Line116.X2 = 5.877995!
        Me.Line116.Y1 = 28.45529!
        Me.Line116.Y2 = 28.45529!
        Me.Label662.Border.BottomColor = System.Drawing.Color.Black
        Me.Label662.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label662.Border.LeftColor = System.Drawing.Color.Black
        Me.Label662.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label662.Border.RightColor = System.Drawing.Color.Black
        Me.Label662.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label662.Border.TopColor = System.Drawing.Color.Black
        Me.Label662.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label662.Height = 0.1249999!
        Me.Label662.HyperLink = Nothing
        Me.Label662.Left = 1.544132!
        Me.Label662.Name = "Label662"
        Me.Label662.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label662.Text = "0"
        Me.Label662.Top = 55.37857!
        Me.Label662.Width = 0.09374999!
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
        Me.Label677.Left = 4.6875!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label677.Text = "(kN/m)"
        Me.Label677.Top = 58.64583!
        Me.Label677.Width = 0.5216351!
        Me.Label684.Border.BottomColor = System.Drawing.Color.Black
        Me.Label684.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label684.Border.LeftColor = System.Drawing.Color.Black
        Me.Label684.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label684.Border.RightColor = System.Drawing.Color.Black
        Me.Label684.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label684.Border.TopColor = System.Drawing.Color.Black
        Me.Label684.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label684.Height = 0.1458333!
        Me.Label684.HyperLink = Nothing
        Me.Label684.Left = 1.770175!
        Me.Label684.Name = "Label684"
        Me.Label684.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label684.Text = " +"
        Me.Label684.Top = 52.57306!
        Me.Label684.Width = 0.1883017!
        Me.Label639.Border.BottomColor = System.Drawing.Color.Black
        Me.Label639.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label639.Border.LeftColor = System.Drawing.Color.Black
        Me.Label639.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label639.Border.RightColor = System.Drawing.Color.Black
        Me.Label639.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label639.Border.TopColor = System.Drawing.Color.Black
        Me.Label639.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label639.Height = 0.1458333!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 2.332675!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label639.Text = " +"
        Me.Label639.Top = 52.57306!
        Me.Label639.Width = 0.1883017!
        Me.Label640.Border.BottomColor = System.Drawing.Color.Black
        Me.Label640.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label640.Border.LeftColor = System.Drawing.Color.Black
        Me.Label640.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label640.Border.RightColor = System.Drawing.Color.Black
        Me.Label640.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label640.Border.TopColor = System.Drawing.Color.Black
        Me.Label640.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label640.Height = 0.1458333!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.895175!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label640.Text = " +"
        Me.Label640.Top = 52.57306!
        Me.Label640.Width = 0.1883017!
        Me.Label239.Border.BottomColor = System.Drawing.Color.Black
        Me.Label239.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.LeftColor = System.Drawing.Color.Black
        Me.Label239.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.RightColor = System.Drawing.Color.Black
        Me.Label239.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.TopColor = System.Drawing.Color.Black
        Me.Label239.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Height = 0.1249999!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 2.877934!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label239.Text = "2"
        Me.Label239.Top = 15.09743!
        Me.Label239.Width = 0.08333337!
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
        Me.Label29.Left = 2.580539!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label29.Text = "(kN/m  )"
        Me.Label29.Top = 13.99408!
        Me.Label29.Width = 0.584402!
        Me.Label835.Border.BottomColor = System.Drawing.Color.Black
        Me.Label835.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label835.Border.LeftColor = System.Drawing.Color.Black
        Me.Label835.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label835.Border.RightColor = System.Drawing.Color.Black
        Me.Label835.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label835.Border.TopColor = System.Drawing.Color.Black
        Me.Label835.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label835.Height = 0.1249999!
        Me.Label835.HyperLink = Nothing
        Me.Label835.Left = 2.909184!
        Me.Label835.Name = "Label835"
        Me.Label835.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label835.Text = "2"
        Me.Label835.Top = 13.99535!
        Me.Label835.Width = 0.08333337!
        Me.Label768.Border.BottomColor = System.Drawing.Color.Black
        Me.Label768.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label768.Border.LeftColor = System.Drawing.Color.Black
        Me.Label768.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label768.Border.RightColor = System.Drawing.Color.Black
        Me.Label768.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label768.Border.TopColor = System.Drawing.Color.Black
        Me.Label768.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label768.Height = 0.1145833!
        Me.Label768.HyperLink = Nothing
        Me.Label768.Left = 5.445508!
        Me.Label768.Name = "Label768"
        Me.Label768.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label768.Text = "-3"
        Me.Label768.Top = 13.06378!
        Me.Label768.Width = 0.125!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_Sijiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_L1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_KeikanNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_α, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyuWire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OuWire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MakiWire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_As, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ws, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Es, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Wo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_To, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Eo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Dm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Am, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Wm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Tm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Em, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_ht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Lo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_Ar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_uv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_η, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
