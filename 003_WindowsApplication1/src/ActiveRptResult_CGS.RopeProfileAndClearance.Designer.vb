Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'Label541
        '
        Me.Label541.Top = 44.67023!
        Me.Label541.Width = 0.09375004!
        '
        'Label542
        '
        Me.Label542.Border.BottomColor = System.Drawing.Color.Black
        Me.Label542.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label542.Border.LeftColor = System.Drawing.Color.Black
        Me.Label542.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label542.Border.RightColor = System.Drawing.Color.Black
        Me.Label542.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label542.Border.TopColor = System.Drawing.Color.Black
        Me.Label542.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label542.Height = 0.1458333!
        Me.Label542.HyperLink = Nothing
        Me.Label542.Left = 2.836147!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label542.Text = "k = 0.05 ～ 1.0"
        Me.Label542.Top = 44.52083!
        Me.Label542.Width = 1.261218!
        '
        'Label543
        '
        Me.Label543.Border.BottomColor = System.Drawing.Color.Black
        Me.Label543.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label543.Border.LeftColor = System.Drawing.Color.Black
        Me.Label543.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label543.Border.RightColor = System.Drawing.Color.Black
        Me.Label543.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label543.Border.TopColor = System.Drawing.Color.Black
        Me.Label543.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label543.Height = 0.1458333!
        Me.Label543.HyperLink = Nothing
        Me.Label543.Left = 4.804897!
        Me.Label543.Name = "Label543"
        Me.Label543.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label543.Text = "(水平距離を20等分する。)"
        Me.Label543.Top = 44.52083!
        Me.Label543.Width = 1.625802!
        '
        'Label544
        '
        Me.Label544.Border.BottomColor = System.Drawing.Color.Black
        Me.Label544.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label544.Border.LeftColor = System.Drawing.Color.Black
        Me.Label544.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label544.Border.RightColor = System.Drawing.Color.Black
        Me.Label544.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label544.Border.TopColor = System.Drawing.Color.Black
        Me.Label544.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label544.Height = 0.1458333!
        Me.Label544.HyperLink = Nothing
        Me.Label544.Left = 4.804897!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label544.Text = "(f = ℓ × S)"
        Me.Label544.Top = 44.90625!
        Me.Label544.Width = 1.625802!
        '
        'Label545
        '
        Me.Label545.Border.BottomColor = System.Drawing.Color.Black
        Me.Label545.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label545.Border.LeftColor = System.Drawing.Color.Black
        Me.Label545.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label545.Border.RightColor = System.Drawing.Color.Black
        Me.Label545.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label545.Border.TopColor = System.Drawing.Color.Black
        Me.Label545.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label545.Height = 0.1458333!
        Me.Label545.HyperLink = Nothing
        Me.Label545.Left = 4.804897!
        Me.Label545.Name = "Label545"
        Me.Label545.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label545.Text = "(ε： 合成補正係数)"
        Me.Label545.Top = 45.27083!
        Me.Label545.Width = 1.636218!
        '
        'Label546
        '
        Me.Label546.Border.BottomColor = System.Drawing.Color.Black
        Me.Label546.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label546.Border.LeftColor = System.Drawing.Color.Black
        Me.Label546.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label546.Border.RightColor = System.Drawing.Color.Black
        Me.Label546.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label546.Border.TopColor = System.Drawing.Color.Black
        Me.Label546.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label546.Height = 0.1249999!
        Me.Label546.HyperLink = Nothing
        Me.Label546.Left = 5.189966!
        Me.Label546.Name = "Label546"
        Me.Label546.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label546.Text = "0"
        Me.Label546.Top = 44.95148!
        Me.Label546.Width = 0.09375004!
        '
        'Label547
        '
        Me.Label547.Border.BottomColor = System.Drawing.Color.Black
        Me.Label547.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label547.Border.LeftColor = System.Drawing.Color.Black
        Me.Label547.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label547.Border.RightColor = System.Drawing.Color.Black
        Me.Label547.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label547.Border.TopColor = System.Drawing.Color.Black
        Me.Label547.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label547.Height = 0.1458333!
        Me.Label547.HyperLink = Nothing
        Me.Label547.Left = 0.9993413!
        Me.Label547.Name = "Label547"
        Me.Label547.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label547.Text = "増垂係数  V ="
        Me.Label547.Top = 45.65277!
        Me.Label547.Width = 0.9174687!
        '
        'Line152
        '
        Me.Line152.Border.BottomColor = System.Drawing.Color.Black
        Me.Line152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line152.Border.LeftColor = System.Drawing.Color.Black
        Me.Line152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line152.Border.RightColor = System.Drawing.Color.Black
        Me.Line152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line152.Border.TopColor = System.Drawing.Color.Black
        Me.Line152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line152.Height = 0!
        Me.Line152.Left = 1.963337!
        Me.Line152.LineWeight = 1.0!
        Me.Line152.Name = "Line152"
        Me.Line152.Top = 45.7053!
        Me.Line152.Width = 2.560492!
        Me.Line152.X1 = 1.963337!
        Me.Line152.X2 = 4.523829!
        Me.Line152.Y1 = 45.7053!
        Me.Line152.Y2 = 45.7053!
        '
        'Line153
        '
        Me.Line153.Border.BottomColor = System.Drawing.Color.Black
        Me.Line153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line153.Border.LeftColor = System.Drawing.Color.Black
        Me.Line153.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line153.Border.RightColor = System.Drawing.Color.Black
        Me.Line153.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line153.Border.TopColor = System.Drawing.Color.Black
        Me.Line153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line153.Height = 0!
        Me.Line153.Left = 2.20292!
        Me.Line153.LineWeight = 1.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Top = 45.74697!
        Me.Line153.Width = 2.227159!
        Me.Line153.X1 = 2.20292!
        Me.Line153.X2 = 4.430079!
        Me.Line153.Y1 = 45.74697!
        Me.Line153.Y2 = 45.74697!
        '
        'Line154
        '
        Me.Line154.Border.BottomColor = System.Drawing.Color.Black
        Me.Line154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line154.Border.LeftColor = System.Drawing.Color.Black
        Me.Line154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line154.Border.RightColor = System.Drawing.Color.Black
        Me.Line154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line154.Border.TopColor = System.Drawing.Color.Black
        Me.Line154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line154.Height = 0.15625!
        Me.Line154.Left = 2.140224!
        Me.Line154.LineWeight = 1.0!
        Me.Line154.Name = "Line154"
        Me.Line154.Top = 45.74678!
        Me.Line154.Width = 0.0625!
        Me.Line154.X1 = 2.202724!
        Me.Line154.X2 = 2.140224!
        Me.Line154.Y1 = 45.74678!
        Me.Line154.Y2 = 45.90303!
        '
        'Line155
        '
        Me.Line155.Border.BottomColor = System.Drawing.Color.Black
        Me.Line155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line155.Border.LeftColor = System.Drawing.Color.Black
        Me.Line155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line155.Border.RightColor = System.Drawing.Color.Black
        Me.Line155.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line155.Border.TopColor = System.Drawing.Color.Black
        Me.Line155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line155.Height = 0.04166031!
        Me.Line155.Left = 2.1246!
        Me.Line155.LineWeight = 1.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Top = 45.85617!
        Me.Line155.Width = 0.015625!
        Me.Line155.X1 = 2.1246!
        Me.Line155.X2 = 2.140225!
        Me.Line155.Y1 = 45.85617!
        Me.Line155.Y2 = 45.89783!
        '
        'Line156
        '
        Me.Line156.Border.BottomColor = System.Drawing.Color.Black
        Me.Line156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line156.Border.LeftColor = System.Drawing.Color.Black
        Me.Line156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line156.Border.RightColor = System.Drawing.Color.Black
        Me.Line156.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line156.Border.TopColor = System.Drawing.Color.Black
        Me.Line156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line156.Height = 0.02373886!
        Me.Line156.Left = 2.112983!
        Me.Line156.LineWeight = 1.0!
        Me.Line156.Name = "Line156"
        Me.Line156.Top = 45.85448!
        Me.Line156.Width = 0.01264095!
        Me.Line156.X1 = 2.112983!
        Me.Line156.X2 = 2.125624!
        Me.Line156.Y1 = 45.87822!
        Me.Line156.Y2 = 45.85448!
        '
        'Label548
        '
        Me.Label548.Border.BottomColor = System.Drawing.Color.Black
        Me.Label548.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label548.Border.LeftColor = System.Drawing.Color.Black
        Me.Label548.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label548.Border.RightColor = System.Drawing.Color.Black
        Me.Label548.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label548.Border.TopColor = System.Drawing.Color.Black
        Me.Label548.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label548.Height = 0.1458333!
        Me.Label548.HyperLink = Nothing
        Me.Label548.Left = 2.242398!
        Me.Label548.Name = "Label548"
        Me.Label548.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label548.Text = "1 + 12 ・ ( n + n  ) ・ ( k - k  )"
        Me.Label548.Top = 45.80208!
        Me.Label548.Width = 2.375801!
        '
        'Label549
        '
        Me.Label549.Border.BottomColor = System.Drawing.Color.Black
        Me.Label549.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label549.Border.LeftColor = System.Drawing.Color.Black
        Me.Label549.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label549.Border.RightColor = System.Drawing.Color.Black
        Me.Label549.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label549.Border.TopColor = System.Drawing.Color.Black
        Me.Label549.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label549.Height = 0.1354166!
        Me.Label549.HyperLink = Nothing
        Me.Label549.Left = 3.325382!
        Me.Label549.Name = "Label549"
        Me.Label549.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label549.Text = "2"
        Me.Label549.Top = 45.79523!
        Me.Label549.Width = 0.09375004!
        '
        'Label550
        '
        Me.Label550.Border.BottomColor = System.Drawing.Color.Black
        Me.Label550.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label550.Border.LeftColor = System.Drawing.Color.Black
        Me.Label550.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label550.Border.RightColor = System.Drawing.Color.Black
        Me.Label550.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label550.Border.TopColor = System.Drawing.Color.Black
        Me.Label550.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label550.Height = 0.1354166!
        Me.Label550.HyperLink = Nothing
        Me.Label550.Left = 4.221216!
        Me.Label550.Name = "Label550"
        Me.Label550.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label550.Text = "2"
        Me.Label550.Top = 45.79523!
        Me.Label550.Width = 0.09375004!
        '
        'Label551
        '
        Me.Label551.Border.BottomColor = System.Drawing.Color.Black
        Me.Label551.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label551.Border.LeftColor = System.Drawing.Color.Black
        Me.Label551.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label551.Border.RightColor = System.Drawing.Color.Black
        Me.Label551.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label551.Border.TopColor = System.Drawing.Color.Black
        Me.Label551.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label551.Height = 0.1458333!
        Me.Label551.HyperLink = Nothing
        Me.Label551.Left = 2.231981!
        Me.Label551.Name = "Label551"
        Me.Label551.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label551.Text = "1 + 2n"
        Me.Label551.Top = 45.54167!
        Me.Label551.Width = 1.636218!
        '
        'Label552
        '
        Me.Label552.Border.BottomColor = System.Drawing.Color.Black
        Me.Label552.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label552.Border.LeftColor = System.Drawing.Color.Black
        Me.Label552.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label552.Border.RightColor = System.Drawing.Color.Black
        Me.Label552.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label552.Border.TopColor = System.Drawing.Color.Black
        Me.Label552.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label552.Height = 0.1458333!
        Me.Label552.HyperLink = Nothing
        Me.Label552.Left = 0.9993413!
        Me.Label552.Name = "Label552"
        Me.Label552.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label552.Text = "荷重比    n ="
        Me.Label552.Top = 46.14235!
        Me.Label552.Width = 0.9174687!
        '
        'Label553
        '
        Me.Label553.Border.BottomColor = System.Drawing.Color.Black
        Me.Label553.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label553.Border.LeftColor = System.Drawing.Color.Black
        Me.Label553.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label553.Border.RightColor = System.Drawing.Color.Black
        Me.Label553.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label553.Border.TopColor = System.Drawing.Color.Black
        Me.Label553.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label553.Height = 0.1458333!
        Me.Label553.HyperLink = Nothing
        Me.Label553.Left = 2.051425!
        Me.Label553.Name = "Label553"
        Me.Label553.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label553.Text = "W"
        Me.Label553.Top = 46.22568!
        Me.Label553.Width = 0.4278854!
        '
        'Line157
        '
        Me.Line157.Border.BottomColor = System.Drawing.Color.Black
        Me.Line157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line157.Border.LeftColor = System.Drawing.Color.Black
        Me.Line157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line157.Border.RightColor = System.Drawing.Color.Black
        Me.Line157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line157.Border.TopColor = System.Drawing.Color.Black
        Me.Line157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line157.Height = 0!
        Me.Line157.Left = 1.95292!
        Me.Line157.LineWeight = 1.0!
        Me.Line157.Name = "Line157"
        Me.Line157.Top = 46.2053!
        Me.Line157.Width = 0.6438251!
        Me.Line157.X1 = 1.95292!
        Me.Line157.X2 = 2.596745!
        Me.Line157.Y1 = 46.2053!
        Me.Line157.Y2 = 46.2053!
        '
        'Label554
        '
        Me.Label554.Border.BottomColor = System.Drawing.Color.Black
        Me.Label554.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label554.Border.LeftColor = System.Drawing.Color.Black
        Me.Label554.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label554.Border.RightColor = System.Drawing.Color.Black
        Me.Label554.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label554.Border.TopColor = System.Drawing.Color.Black
        Me.Label554.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label554.Height = 0.1458333!
        Me.Label554.HyperLink = Nothing
        Me.Label554.Left = 2.051425!
        Me.Label554.Name = "Label554"
        Me.Label554.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label554.Text = "P"
        Me.Label554.Top = 46.03818!
        Me.Label554.Width = 0.4278854!
        '
        'Label555
        '
        Me.Label555.Border.BottomColor = System.Drawing.Color.Black
        Me.Label555.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label555.Border.LeftColor = System.Drawing.Color.Black
        Me.Label555.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label555.Border.RightColor = System.Drawing.Color.Black
        Me.Label555.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label555.Border.TopColor = System.Drawing.Color.Black
        Me.Label555.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label555.Height = 0.1458333!
        Me.Label555.HyperLink = Nothing
        Me.Label555.Left = 2.634759!
        Me.Label555.Name = "Label555"
        Me.Label555.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label555.Text = "="
        Me.Label555.Top = 46.14583!
        Me.Label555.Width = 0.1466353!
        '
        'n_w
        '
        Me.n_w.Border.BottomColor = System.Drawing.Color.Black
        Me.n_w.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_w.Border.LeftColor = System.Drawing.Color.Black
        Me.n_w.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_w.Border.RightColor = System.Drawing.Color.Black
        Me.n_w.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_w.Border.TopColor = System.Drawing.Color.Black
        Me.n_w.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_w.Height = 0.1458333!
        Me.n_w.HyperLink = Nothing
        Me.n_w.Left = 2.853508!
        Me.n_w.Name = "n_w"
        Me.n_w.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_w.Text = "n_w"
        Me.n_w.Top = 46.22568!
        Me.n_w.Width = 0.5841354!
        '
        'Line158
        '
        Me.Line158.Border.BottomColor = System.Drawing.Color.Black
        Me.Line158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line158.Border.LeftColor = System.Drawing.Color.Black
        Me.Line158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line158.Border.RightColor = System.Drawing.Color.Black
        Me.Line158.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line158.Border.TopColor = System.Drawing.Color.Black
        Me.Line158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line158.Height = 0!
        Me.Line158.Left = 2.817504!
        Me.Line158.LineWeight = 1.0!
        Me.Line158.Name = "Line158"
        Me.Line158.Top = 46.2053!
        Me.Line158.Width = 0.6438251!
        Me.Line158.X1 = 2.817504!
        Me.Line158.X2 = 3.461329!
        Me.Line158.Y1 = 46.2053!
        Me.Line158.Y2 = 46.2053!
        '
        'n_p
        '
        Me.n_p.Border.BottomColor = System.Drawing.Color.Black
        Me.n_p.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_p.Border.LeftColor = System.Drawing.Color.Black
        Me.n_p.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_p.Border.RightColor = System.Drawing.Color.Black
        Me.n_p.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_p.Border.TopColor = System.Drawing.Color.Black
        Me.n_p.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_p.Height = 0.1458333!
        Me.n_p.HyperLink = Nothing
        Me.n_p.Left = 2.843091!
        Me.n_p.Name = "n_p"
        Me.n_p.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_p.Text = "n_p"
        Me.n_p.Top = 46.03818!
        Me.n_p.Width = 0.6258021!
        '
        'Label558
        '
        Me.Label558.Border.BottomColor = System.Drawing.Color.Black
        Me.Label558.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label558.Border.LeftColor = System.Drawing.Color.Black
        Me.Label558.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label558.Border.RightColor = System.Drawing.Color.Black
        Me.Label558.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label558.Border.TopColor = System.Drawing.Color.Black
        Me.Label558.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label558.Height = 0.1458333!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 3.520176!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label558.Text = "="
        Me.Label558.Top = 46.14583!
        Me.Label558.Width = 0.1466353!
        '
        'n_n
        '
        Me.n_n.Border.BottomColor = System.Drawing.Color.Black
        Me.n_n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_n.Border.LeftColor = System.Drawing.Color.Black
        Me.n_n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_n.Border.RightColor = System.Drawing.Color.Black
        Me.n_n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_n.Border.TopColor = System.Drawing.Color.Black
        Me.n_n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_n.Height = 0.1458333!
        Me.n_n.HyperLink = Nothing
        Me.n_n.Left = 3.669481!
        Me.n_n.Name = "n_n"
        Me.n_n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_n.Text = "n_n"
        Me.n_n.Top = 46.14583!
        Me.n_n.Width = 0.7091351!
        '
        'SubReport1
        '
        Me.SubReport1.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.6889764!
        Me.SubReport1.Left = 0.04166667!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 46.47014!
        Me.SubReport1.Width = 7.047244!
        '
        'Label560
        '
        Me.Label560.Border.BottomColor = System.Drawing.Color.Black
        Me.Label560.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label560.Border.LeftColor = System.Drawing.Color.Black
        Me.Label560.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label560.Border.RightColor = System.Drawing.Color.Black
        Me.Label560.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label560.Border.TopColor = System.Drawing.Color.Black
        Me.Label560.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label560.Height = 0.1458333!
        Me.Label560.HyperLink = Nothing
        Me.Label560.Left = 0.3962435!
        Me.Label560.Name = "Label560"
        Me.Label560.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label560.Text = "(5) 障害物との離隔距離計算"
        Me.Label560.Top = 47.33333!
        Me.Label560.Width = 2.250802!
        '
        'kenNo
        '
        Me.kenNo.Border.BottomColor = System.Drawing.Color.Black
        Me.kenNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.kenNo.Border.LeftColor = System.Drawing.Color.Black
        Me.kenNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.kenNo.Border.RightColor = System.Drawing.Color.Black
        Me.kenNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.kenNo.Border.TopColor = System.Drawing.Color.Black
        Me.kenNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.kenNo.Height = 0.1458333!
        Me.kenNo.HyperLink = Nothing
        Me.kenNo.Left = 2.836147!
        Me.kenNo.Name = "kenNo"
        Me.kenNo.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.kenNo.Text = "kenNo"
        Me.kenNo.Top = 44.32292!
        Me.kenNo.Width = 1.261218!
        '
        'Label556
        '
        Me.Label556.Border.BottomColor = System.Drawing.Color.Black
        Me.Label556.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label556.Border.LeftColor = System.Drawing.Color.Black
        Me.Label556.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label556.Border.RightColor = System.Drawing.Color.Black
        Me.Label556.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label556.Border.TopColor = System.Drawing.Color.Black
        Me.Label556.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label556.Height = 0.1458333!
        Me.Label556.HyperLink = Nothing
        Me.Label556.Left = 3.252814!
        Me.Label556.Name = "Label556"
        Me.Label556.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label556.Text = "ℓ"
        Me.Label556.Top = 47.57291!
        Me.Label556.Width = 0.3133017!
        '
        'Label557
        '
        Me.Label557.Border.BottomColor = System.Drawing.Color.Black
        Me.Label557.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label557.Border.LeftColor = System.Drawing.Color.Black
        Me.Label557.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label557.Border.RightColor = System.Drawing.Color.Black
        Me.Label557.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label557.Border.TopColor = System.Drawing.Color.Black
        Me.Label557.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label557.Height = 0.1458333!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 0.6382306!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label557.Text = "距 離 係 数   k1    ・・・・・・・"
        Me.Label557.Top = 47.66458!
        Me.Label557.Width = 2.219552!
        '
        'Label559
        '
        Me.Label559.Border.BottomColor = System.Drawing.Color.Black
        Me.Label559.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label559.Border.LeftColor = System.Drawing.Color.Black
        Me.Label559.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label559.Border.RightColor = System.Drawing.Color.Black
        Me.Label559.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label559.Border.TopColor = System.Drawing.Color.Black
        Me.Label559.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label559.Height = 0.1458333!
        Me.Label559.HyperLink = Nothing
        Me.Label559.Left = 0.6382306!
        Me.Label559.Name = "Label559"
        Me.Label559.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label559.Text = "線 形 係 数   m1　　・・・・・・・"
        Me.Label559.Top = 48.00875!
        Me.Label559.Width = 2.219552!
        '
        'Label561
        '
        Me.Label561.Border.BottomColor = System.Drawing.Color.Black
        Me.Label561.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label561.Border.LeftColor = System.Drawing.Color.Black
        Me.Label561.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label561.Border.RightColor = System.Drawing.Color.Black
        Me.Label561.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label561.Border.TopColor = System.Drawing.Color.Black
        Me.Label561.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label561.Height = 0.1458333!
        Me.Label561.HyperLink = Nothing
        Me.Label561.Left = 0.6382306!
        Me.Label561.Name = "Label561"
        Me.Label561.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label561.Text = "無負荷時弛度　fx1　 ・・・・・・・"
        Me.Label561.Top = 48.20708!
        Me.Label561.Width = 2.219552!
        '
        'Label562
        '
        Me.Label562.Border.BottomColor = System.Drawing.Color.Black
        Me.Label562.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label562.Border.LeftColor = System.Drawing.Color.Black
        Me.Label562.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label562.Border.RightColor = System.Drawing.Color.Black
        Me.Label562.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label562.Border.TopColor = System.Drawing.Color.Black
        Me.Label562.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label562.Height = 0.1458333!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 0.6382306!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label562.Text = "補 正 弛 度   ff1'　・・・・・・・"
        Me.Label562.Top = 48.60376!
        Me.Label562.Width = 2.219552!
        '
        'Label563
        '
        Me.Label563.Border.BottomColor = System.Drawing.Color.Black
        Me.Label563.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label563.Border.LeftColor = System.Drawing.Color.Black
        Me.Label563.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label563.Border.RightColor = System.Drawing.Color.Black
        Me.Label563.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label563.Border.TopColor = System.Drawing.Color.Black
        Me.Label563.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label563.Height = 0.1458333!
        Me.Label563.HyperLink = Nothing
        Me.Label563.Left = 0.6382306!
        Me.Label563.Name = "Label563"
        Me.Label563.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label563.Text = "載荷後の弛度  ff1　 ・・・・・・・"
        Me.Label563.Top = 48.40541!
        Me.Label563.Width = 2.219552!
        '
        'Label564
        '
        Me.Label564.Border.BottomColor = System.Drawing.Color.Black
        Me.Label564.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label564.Border.LeftColor = System.Drawing.Color.Black
        Me.Label564.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label564.Border.RightColor = System.Drawing.Color.Black
        Me.Label564.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label564.Border.TopColor = System.Drawing.Color.Black
        Me.Label564.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label564.Height = 0.1458333!
        Me.Label564.HyperLink = Nothing
        Me.Label564.Left = 2.856981!
        Me.Label564.Name = "Label564"
        Me.Label564.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label564.Text = "ff1' = ε・ff1"
        Me.Label564.Top = 48.60416!
        Me.Label564.Width = 1.261218!
        '
        'Label565
        '
        Me.Label565.Border.BottomColor = System.Drawing.Color.Black
        Me.Label565.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label565.Border.LeftColor = System.Drawing.Color.Black
        Me.Label565.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label565.Border.RightColor = System.Drawing.Color.Black
        Me.Label565.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label565.Border.TopColor = System.Drawing.Color.Black
        Me.Label565.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label565.Height = 0.1458333!
        Me.Label565.HyperLink = Nothing
        Me.Label565.Left = 2.856981!
        Me.Label565.Name = "Label565"
        Me.Label565.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label565.Text = "ff1 = V1・fx1"
        Me.Label565.Top = 48.40625!
        Me.Label565.Width = 1.261218!
        '
        'Label566
        '
        Me.Label566.Border.BottomColor = System.Drawing.Color.Black
        Me.Label566.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label566.Border.LeftColor = System.Drawing.Color.Black
        Me.Label566.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label566.Border.RightColor = System.Drawing.Color.Black
        Me.Label566.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label566.Border.TopColor = System.Drawing.Color.Black
        Me.Label566.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label566.Height = 0.1458333!
        Me.Label566.HyperLink = Nothing
        Me.Label566.Left = 2.856981!
        Me.Label566.Name = "Label566"
        Me.Label566.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label566.Text = "fx1 = f・m1"
        Me.Label566.Top = 48.20833!
        Me.Label566.Width = 1.261218!
        '
        'Label567
        '
        Me.Label567.Border.BottomColor = System.Drawing.Color.Black
        Me.Label567.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label567.Border.LeftColor = System.Drawing.Color.Black
        Me.Label567.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label567.Border.RightColor = System.Drawing.Color.Black
        Me.Label567.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label567.Border.TopColor = System.Drawing.Color.Black
        Me.Label567.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label567.Height = 0.1458333!
        Me.Label567.HyperLink = Nothing
        Me.Label567.Left = 2.856981!
        Me.Label567.Name = "Label567"
        Me.Label567.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label567.Text = "m1 = 4・(k1-k1  )"
        Me.Label567.Top = 48.02083!
        Me.Label567.Width = 1.261218!
        '
        'Label568
        '
        Me.Label568.Border.BottomColor = System.Drawing.Color.Black
        Me.Label568.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label568.Border.LeftColor = System.Drawing.Color.Black
        Me.Label568.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label568.Border.RightColor = System.Drawing.Color.Black
        Me.Label568.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label568.Border.TopColor = System.Drawing.Color.Black
        Me.Label568.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label568.Height = 0.1354166!
        Me.Label568.HyperLink = Nothing
        Me.Label568.Left = 3.450382!
        Me.Label568.Name = "Label568"
        Me.Label568.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label568.Text = "1"
        Me.Label568.Top = 47.60773!
        Me.Label568.Width = 0.08333337!
        '
        'Label569
        '
        Me.Label569.Border.BottomColor = System.Drawing.Color.Black
        Me.Label569.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label569.Border.LeftColor = System.Drawing.Color.Black
        Me.Label569.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label569.Border.RightColor = System.Drawing.Color.Black
        Me.Label569.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label569.Border.TopColor = System.Drawing.Color.Black
    End Sub

End Class
