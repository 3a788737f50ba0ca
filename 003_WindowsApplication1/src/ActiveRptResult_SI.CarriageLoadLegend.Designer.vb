Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Label200
        '
        Me.Label200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.LeftColor = System.Drawing.Color.Black
        Me.Label200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.RightColor = System.Drawing.Color.Black
        Me.Label200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.TopColor = System.Drawing.Color.Black
        Me.Label200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Height = 0.1458333!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 1.653455!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label200.Text = "(kN)"
        Me.Label200.Top = 11.71075!
        Me.Label200.Width = 0.3309298!
        '
        'Line49
        '
        Me.Line49.Border.BottomColor = System.Drawing.Color.Black
        Me.Line49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.LeftColor = System.Drawing.Color.Black
        Me.Line49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.RightColor = System.Drawing.Color.Black
        Me.Line49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.TopColor = System.Drawing.Color.Black
        Me.Line49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Height = 3.875!
        Me.Line49.Left = 1.739583!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 12.05208!
        Me.Line49.Width = 0.0!
        Me.Line49.X1 = 1.739583!
        Me.Line49.X2 = 1.739583!
        Me.Line49.Y1 = 12.05208!
        Me.Line49.Y2 = 15.92708!
        '
        'Line50
        '
        Me.Line50.Border.BottomColor = System.Drawing.Color.Black
        Me.Line50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.LeftColor = System.Drawing.Color.Black
        Me.Line50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.RightColor = System.Drawing.Color.Black
        Me.Line50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.TopColor = System.Drawing.Color.Black
        Me.Line50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Height = 0.1354198!
        Me.Line50.Left = 1.739583!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Top = 11.90625!
        Me.Line50.Width = 0.02083397!
        Me.Line50.X1 = 1.739583!
        Me.Line50.X2 = 1.760417!
        Me.Line50.Y1 = 12.04167!
        Me.Line50.Y2 = 11.90625!
        '
        'Line51
        '
        Me.Line51.Border.BottomColor = System.Drawing.Color.Black
        Me.Line51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line51.Border.LeftColor = System.Drawing.Color.Black
        Me.Line51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line51.Border.RightColor = System.Drawing.Color.Black
        Me.Line51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line51.Border.TopColor = System.Drawing.Color.Black
        Me.Line51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line51.Height = 0.1458302!
        Me.Line51.Left = 1.739583!
        Me.Line51.LineWeight = 1.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Top = 15.90625!
        Me.Line51.Width = 0.01041698!
        Me.Line51.X1 = 1.739583!
        Me.Line51.X2 = 1.75!
        Me.Line51.Y1 = 15.90625!
        Me.Line51.Y2 = 16.05208!
        '
        'Label201
        '
        Me.Label201.Border.BottomColor = System.Drawing.Color.Black
        Me.Label201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.LeftColor = System.Drawing.Color.Black
        Me.Label201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.RightColor = System.Drawing.Color.Black
        Me.Label201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.TopColor = System.Drawing.Color.Black
        Me.Label201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Height = 0.1458333!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 1.840955!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label201.Text = "Po = P1 ・ 9.81 ・ 10   ="
        Me.Label201.Top = 11.99199!
        Me.Label201.Width = 1.653846!
        '
        'Label202
        '
        Me.Label202.Border.BottomColor = System.Drawing.Color.Black
        Me.Label202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.LeftColor = System.Drawing.Color.Black
        Me.Label202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.RightColor = System.Drawing.Color.Black
        Me.Label202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.TopColor = System.Drawing.Color.Black
        Me.Label202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Height = 0.1145833!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 3.185094!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label202.Text = "-3"
        Me.Label202.Top = 11.94712!
        Me.Label202.Width = 0.125!
        '
        'c_i_p1n
        '
        Me.c_i_p1n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p1n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p1n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1n.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p1n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1n.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p1n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1n.Height = 0.1458333!
        Me.c_i_p1n.HyperLink = Nothing
        Me.c_i_p1n.Left = 5.070122!
        Me.c_i_p1n.Name = "c_i_p1n"
        Me.c_i_p1n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p1n.Text = "c_i_p1n"
        Me.c_i_p1n.Top = 11.99199!
        Me.c_i_p1n.Width = 0.7996798!
        '
        'Label205
        '
        Me.Label205.Border.BottomColor = System.Drawing.Color.Black
        Me.Label205.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.LeftColor = System.Drawing.Color.Black
        Me.Label205.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.RightColor = System.Drawing.Color.Black
        Me.Label205.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.TopColor = System.Drawing.Color.Black
        Me.Label205.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Height = 0.1458333!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 1.840955!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label205.Text = "Pr = P3 ・ 9.81 ・ 10   ="
        Me.Label205.Top = 12.36699!
        Me.Label205.Width = 1.653846!
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Height = 0.1145833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 3.185094!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label206.Text = "-3"
        Me.Label206.Top = 12.32212!
        Me.Label206.Width = 0.125!
        '
        'c_i_p9n
        '
        Me.c_i_p9n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p9n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p9n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p9n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p9n.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p9n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p9n.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p9n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p9n.Height = 0.1458333!
        Me.c_i_p9n.HyperLink = Nothing
        Me.c_i_p9n.Left = 5.070122!
        Me.c_i_p9n.Name = "c_i_p9n"
        Me.c_i_p9n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p9n.Text = "c_i_p9n"
        Me.c_i_p9n.Top = 12.36699!
        Me.c_i_p9n.Width = 0.7892631!
        '
        'Label208
        '
        Me.Label208.Border.BottomColor = System.Drawing.Color.Black
        Me.Label208.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.LeftColor = System.Drawing.Color.Black
        Me.Label208.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.RightColor = System.Drawing.Color.Black
        Me.Label208.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.TopColor = System.Drawing.Color.Black
        Me.Label208.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Height = 0.1458333!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 2.080538!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label208.Text = "(吊荷荷重)"
        Me.Label208.Top = 12.16908!
        Me.Label208.Width = 1.653846!
        '
        'Label209
        '
        Me.Label209.Border.BottomColor = System.Drawing.Color.Black
        Me.Label209.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.LeftColor = System.Drawing.Color.Black
        Me.Label209.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.RightColor = System.Drawing.Color.Black
        Me.Label209.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.TopColor = System.Drawing.Color.Black
        Me.Label209.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Height = 0.1458333!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 1.840955!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label209.Text = "Pc = P2 ・ 9.81 ・ 10   ="
        Me.Label209.Top = 12.73158!
        Me.Label209.Width = 1.653846!
        '
        'Label210
        '
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black
        Me.Label210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black
        Me.Label210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.RightColor = System.Drawing.Color.Black
        Me.Label210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.TopColor = System.Drawing.Color.Black
        Me.Label210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Height = 0.1458333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.080538!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label210.Text = "(ローディングブロック重量)"
        Me.Label210.Top = 12.54408!
        Me.Label210.Width = 1.653846!
        '
        'Label211
        '
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black
        Me.Label211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black
        Me.Label211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.RightColor = System.Drawing.Color.Black
        Me.Label211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.TopColor = System.Drawing.Color.Black
        Me.Label211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Height = 0.1145833!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.185094!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label211.Text = "-3"
        Me.Label211.Top = 12.6867!
        Me.Label211.Width = 0.125!
        '
        'c_i_p8n
        '
        Me.c_i_p8n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p8n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p8n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p8n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p8n.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p8n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p8n.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p8n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p8n.Height = 0.1458333!
        Me.c_i_p8n.HyperLink = Nothing
        Me.c_i_p8n.Left = 5.059705!
        Me.c_i_p8n.Name = "c_i_p8n"
        Me.c_i_p8n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p8n.Text = "c_i_p8n"
        Me.c_i_p8n.Top = 12.73158!
        Me.c_i_p8n.Width = 0.7892631!
        '
        'Label212
        '
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black
        Me.Label212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black
        Me.Label212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.RightColor = System.Drawing.Color.Black
        Me.Label212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.TopColor = System.Drawing.Color.Black
        Me.Label212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Height = 0.1458333!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 2.080538!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label212.Text = "(キャレージ重量)"
        Me.Label212.Top = 12.90866!
        Me.Label212.Width = 1.653846!
        '
        'Label214
        '
        Me.Label214.Border.BottomColor = System.Drawing.Color.Black
        Me.Label214.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.LeftColor = System.Drawing.Color.Black
        Me.Label214.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.RightColor = System.Drawing.Color.Black
        Me.Label214.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.TopColor = System.Drawing.Color.Black
        Me.Label214.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Height = 0.1458333!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.840955!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label214.Text = "Wc = 9.81・(Wo + Wm)×10  ="
        Me.Label214.Top = 13.09616!
        Me.Label214.Width = 1.73718!
        '
        'Label215
        '
        Me.Label215.Border.BottomColor = System.Drawing.Color.Black
        Me.Label215.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.LeftColor = System.Drawing.Color.Black
        Me.Label215.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.RightColor = System.Drawing.Color.Black
        Me.Label215.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.TopColor = System.Drawing.Color.Black
        Me.Label215.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Height = 0.1145833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 3.351759!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label215.Text = "-3"
        Me.Label215.Top = 13.05129!
        Me.Label215.Width = 0.125!
        '
        'c_i_w23n
        '
        Me.c_i_w23n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_w23n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_w23n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_w23n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_w23n.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_w23n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_w23n.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_w23n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_w23n.Height = 0.1458333!
        Me.c_i_w23n.HyperLink = Nothing
        Me.c_i_w23n.Left = 5.705535!
        Me.c_i_w23n.Name = "c_i_w23n"
        Me.c_i_w23n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_w23n.Text = "c_i_w23n"
        Me.c_i_w23n.Top = 13.09616!
        Me.c_i_w23n.Width = 0.4663464!
        '
        'Label217
        '
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Height = 0.1456693!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 6.171882!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label217.Text = "×10"
        Me.Label217.Top = 13.09616!
        Me.Label217.Width = 0.3149606!
        '
        'Label218
        '
        Me.Label218.Border.BottomColor = System.Drawing.Color.Black
        Me.Label218.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.LeftColor = System.Drawing.Color.Black
        Me.Label218.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.RightColor = System.Drawing.Color.Black
        Me.Label218.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.TopColor = System.Drawing.Color.Black
        Me.Label218.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Height = 0.1145833!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 6.435091!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label218.Text = "-3"
        Me.Label218.Top = 13.0617!
        Me.Label218.Width = 0.125!
        '
        'Label219
        '
        Me.Label219.Border.BottomColor = System.Drawing.Color.Black
        Me.Label219.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.LeftColor = System.Drawing.Color.Black
        Me.Label219.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.RightColor = System.Drawing.Color.Black
        Me.Label219.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.TopColor = System.Drawing.Color.Black
        Me.Label219.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Height = 0.1456693!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 6.559759!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label219.Text = "(kN/m)"
        Me.Label219.Top = 13.09616!
        Me.Label219.Width = 0.4055118!
        '
        'Label220
        '
        Me.Label220.Border.BottomColor = System.Drawing.Color.Black
        Me.Label220.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.LeftColor = System.Drawing.Color.Black
        Me.Label220.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.RightColor = System.Drawing.Color.Black
        Me.Label220.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.TopColor = System.Drawing.Color.Black
        Me.Label220.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Height = 0.1458333!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.080538!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label220.Text = "(横行索と巻上索1m当りの重量の和)"
        Me.Label220.Top = 13.29408!
        Me.Label220.Width = 2.810097!
        '
        'Label221
        '
        Me.Label221.Border.BottomColor = System.Drawing.Color.Black
        Me.Label221.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.LeftColor = System.Drawing.Color.Black
        Me.Label221.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.RightColor = System.Drawing.Color.Black
        Me.Label221.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.TopColor = System.Drawing.Color.Black
        Me.Label221.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Height = 0.1458333!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 1.840955!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label221.Text = "ℓk = "
        Me.Label221.Top = 13.55449!
        Me.Label221.Width = 0.3205131!
        '
        'c_i_Lk1
        '
        Me.c_i_Lk1.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_Lk1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Lk1.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_Lk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Lk1.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_Lk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Lk1.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_Lk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Lk1.Height = 0.1458333!
        Me.c_i_Lk1.HyperLink = Nothing
        Me.c_i_Lk1.Left = 3.570122!
        Me.c_i_Lk1.Name = "c_i_Lk1"
        Me.c_i_Lk1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_Lk1.Text = "c_i_Lk1"
        Me.c_i_Lk1.Top = 13.53366!
        Me.c_i_Lk1.Width = 0.726763!
        '
        'Label224
        '
        Me.Label224.Border.BottomColor = System.Drawing.Color.Black
        Me.Label224.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.LeftColor = System.Drawing.Color.Black
        Me.Label224.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.RightColor = System.Drawing.Color.Black
        Me.Label224.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.TopColor = System.Drawing.Color.Black
        Me.Label224.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Height = 0.1458333!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 2.080538!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label224.Text = "(キャレージにかかる横行索の長さ)"
        Me.Label224.Top = 13.80449!
        Me.Label224.Width = 2.810097!
        '
        'Label225
        '
        Me.Label225.Border.BottomColor = System.Drawing.Color.Black
        Me.Label225.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.LeftColor = System.Drawing.Color.Black
        Me.Label225.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.RightColor = System.Drawing.Color.Black
        Me.Label225.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.TopColor = System.Drawing.Color.Black
        Me.Label225.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Height = 0.1458333!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 1.820122!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label225.Text = "Wp = 0.166"
        Me.Label225.Top = 13.99199!
        Me.Label225.Width = 0.7267631!
        '
        'Label226
        '
        Me.Label226.Border.BottomColor = System.Drawing.Color.Black
        Me.Label226.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.LeftColor = System.Drawing.Color.Black
        Me.Label226.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.RightColor = System.Drawing.Color.Black
        Me.Label226.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.TopColor = System.Drawing.Color.Black
        Me.Label226.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Height = 0.1458333!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 2.059705!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label226.Text = "(吊荷風荷重)"
        Me.Label226.Top = 14.16908!
        Me.Label226.Width = 2.810097!
        '
        'Label227
        '
        Me.Label227.Border.BottomColor = System.Drawing.Color.Black
        Me.Label227.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.LeftColor = System.Drawing.Color.Black
        Me.Label227.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.RightColor = System.Drawing.Color.Black
        Me.Label227.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.TopColor = System.Drawing.Color.Black
        Me.Label227.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Height = 0.1458333!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.820122!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label227.Text = "Ap = Po ・ 0.1 ="
        Me.Label227.Top = 14.36699!
        Me.Label227.Width = 1.08093!
        '
        'c_i_wp1n
        '
        Me.c_i_wp1n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_wp1n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_wp1n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_wp1n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_wp1n.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_wp1n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_wp1n.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_wp1n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_wp1n.Height = 0.1458333!
        Me.c_i_wp1n.HyperLink = Nothing
        Me.c_i_wp1n.Left = 3.997206!
        Me.c_i_wp1n.Name = "c_i_wp1n"
        Me.c_i_wp1n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_wp1n.Text = "c_i_wp1n"
        Me.c_i_wp1n.Top = 14.36699!
        Me.c_i_wp1n.Width = 0.4142631!
        '
        'Label229
        '
        Me.Label229.Border.BottomColor = System.Drawing.Color.Black
        Me.Label229.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.LeftColor = System.Drawing.Color.Black
        Me.Label229.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.RightColor = System.Drawing.Color.Black
        Me.Label229.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.TopColor = System.Drawing.Color.Black
        Me.Label229.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Height = 0.1458333!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 4.413873!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label229.Text = "(m  )"
        Me.Label229.Top = 14.36699!
        Me.Label229.Width = 0.3413465!
        '
        'Label230
        '
        Me.Label230.Border.BottomColor = System.Drawing.Color.Black
        Me.Label230.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.LeftColor = System.Drawing.Color.Black
        Me.Label230.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.RightColor = System.Drawing.Color.Black
        Me.Label230.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.TopColor = System.Drawing.Color.Black
        Me.Label230.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Height = 0.1249999!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 4.55849!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label230.Text = "2"
        Me.Label230.Top = 14.35577!
        Me.Label230.Width = 0.08333334!
        '
        'Label231
        '
        Me.Label231.Border.BottomColor = System.Drawing.Color.Black
        Me.Label231.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.LeftColor = System.Drawing.Color.Black
        Me.Label231.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.RightColor = System.Drawing.Color.Black
        Me.Label231.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.TopColor = System.Drawing.Color.Black
        Me.Label231.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Height = 0.1458333!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 2.059705!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label231.Text = "(吊荷受風面積)"
        Me.Label231.Top = 14.54408!
        Me.Label231.Width = 2.810097!
        '
        'Label232
        '
        Me.Label232.Border.BottomColor = System.Drawing.Color.Black
        Me.Label232.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.LeftColor = System.Drawing.Color.Black
        Me.Label232.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.RightColor = System.Drawing.Color.Black
        Me.Label232.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.TopColor = System.Drawing.Color.Black
        Me.Label232.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Height = 0.1458333!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 1.830539!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label232.Text = "Ar ="
        Me.Label232.Top = 14.73158!
        Me.Label232.Width = 0.3413464!
        '
        'c_i_Ar
        '
        Me.c_i_Ar.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_Ar.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Ar.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_Ar.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Ar.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_Ar.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Ar.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_Ar.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_Ar.Height = 0.1458333!
        Me.c_i_Ar.HyperLink = Nothing
        Me.c_i_Ar.Left = 2.174289!
        Me.c_i_Ar.Name = "c_i_Ar"
        Me.c_i_Ar.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_Ar.Text = "c_i_Ar"
        Me.c_i_Ar.Top = 14.73158!
        Me.c_i_Ar.Width = 0.3517631!
        '
        'Label233
        '
        Me.Label233.Border.BottomColor = System.Drawing.Color.Black
        Me.Label233.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.LeftColor = System.Drawing.Color.Black
        Me.Label233.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.RightColor = System.Drawing.Color.Black
        Me.Label233.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.TopColor = System.Drawing.Color.Black
        Me.Label233.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Height = 0.1458333!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 2.059705!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label233.Text = "(ローディングブロック受風面積)"
        Me.Label233.Top = 14.90866!
        Me.Label233.Width = 2.810097!
        '
        'Label234
        '
        Me.Label234.Border.BottomColor = System.Drawing.Color.Black
        Me.Label234.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.LeftColor = System.Drawing.Color.Black
        Me.Label234.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.RightColor = System.Drawing.Color.Black
        Me.Label234.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.TopColor = System.Drawing.Color.Black
        Me.Label234.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Height = 0.1458333!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 2.528456!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label234.Text = "(m  )"
        Me.Label234.Top = 14.73158!
        Me.Label234.Width = 0.3621798!
        '
        'Label235
        '
        Me.Label235.Border.BottomColor = System.Drawing.Color.Black
        Me.Label235.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.LeftColor = System.Drawing.Color.Black
        Me.Label235.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.RightColor = System.Drawing.Color.Black
        Me.Label235.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.TopColor = System.Drawing.Color.Black
        Me.Label235.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Height = 0.1249999!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 2.68349!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label235.Text = "2"
        Me.Label235.Top = 14.72035!
        Me.Label235.Width = 0.08333337!
        '
        'Label236
        '
        Me.Label236.Border.BottomColor = System.Drawing.Color.Black
        Me.Label236.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.LeftColor = System.Drawing.Color.Black
        Me.Label236.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.RightColor = System.Drawing.Color.Black
        Me.Label236.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.TopColor = System.Drawing.Color.Black
        Me.Label236.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Height = 0.1458333!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 1.830539!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label236.Text = "Wh ="
        Me.Label236.Top = 15.09616!
        Me.Label236.Width = 0.3413464!
        '
        'Label237
        '
        Me.Label237.Border.BottomColor = System.Drawing.Color.Black
        Me.Label237.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.LeftColor = System.Drawing.Color.Black
        Me.Label237.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.RightColor = System.Drawing.Color.Black
        Me.Label237.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.TopColor = System.Drawing.Color.Black
        Me.Label237.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Height = 0.1458333!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 2.174289!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label237.Text = "0.216"
    End Sub

End Class
