Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.Label431.Border.TopColor = System.Drawing.Color.Black
        Me.Label431.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label431.Height = 0.1458333!
        Me.Label431.HyperLink = Nothing
        Me.Label431.Left = 1.030591!
        Me.Label431.Name = "Label431"
        Me.Label431.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label431.Text = "W = W ・ L ="
        Me.Label431.Top = 31.99652!
        Me.Label431.Width = 0.8549687!
        '
        'Label432
        '
        Me.Label432.Border.BottomColor = System.Drawing.Color.Black
        Me.Label432.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label432.Border.LeftColor = System.Drawing.Color.Black
        Me.Label432.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label432.Border.RightColor = System.Drawing.Color.Black
        Me.Label432.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label432.Border.TopColor = System.Drawing.Color.Black
        Me.Label432.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label432.Height = 0.1249999!
        Me.Label432.HyperLink = Nothing
        Me.Label432.Left = 1.367049!
        Me.Label432.Name = "Label432"
        Me.Label432.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label432.Text = "2"
        Me.Label432.Top = 32.04524!
        Me.Label432.Width = 0.08333337!
        '
        'w_wschu
        '
        Me.w_wschu.Border.BottomColor = System.Drawing.Color.Black
        Me.w_wschu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wschu.Border.LeftColor = System.Drawing.Color.Black
        Me.w_wschu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wschu.Border.RightColor = System.Drawing.Color.Black
        Me.w_wschu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wschu.Border.TopColor = System.Drawing.Color.Black
        Me.w_wschu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wschu.Height = 0.1458333!
        Me.w_wschu.HyperLink = Nothing
        Me.w_wschu.Left = 3.176425!
        Me.w_wschu.Name = "w_wschu"
        Me.w_wschu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_wschu.Text = "w_wschu"
        Me.w_wschu.Top = 31.99999!
        Me.w_wschu.Width = 1.021635!
        '
        'Label434
        '
        Me.Label434.Border.BottomColor = System.Drawing.Color.Black
        Me.Label434.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label434.Border.LeftColor = System.Drawing.Color.Black
        Me.Label434.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label434.Border.RightColor = System.Drawing.Color.Black
        Me.Label434.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label434.Border.TopColor = System.Drawing.Color.Black
        Me.Label434.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label434.Height = 0.1458333!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 0.6694806!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label434.Text = "b) 風荷重及び作業係数による主索高支持点張力"
        Me.Label434.Top = 32.30208!
        Me.Label434.Width = 2.802885!
        '
        'Label435
        '
        Me.Label435.Border.BottomColor = System.Drawing.Color.Black
        Me.Label435.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label435.Border.LeftColor = System.Drawing.Color.Black
        Me.Label435.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label435.Border.RightColor = System.Drawing.Color.Black
        Me.Label435.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label435.Border.TopColor = System.Drawing.Color.Black
        Me.Label435.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label435.Height = 0.1458333!
        Me.Label435.HyperLink = Nothing
        Me.Label435.Left = 1.030591!
        Me.Label435.Name = "Label435"
        Me.Label435.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label435.Text = "T  = W ・ φ ="
        Me.Label435.Top = 32.55901!
        Me.Label435.Width = 0.969552!
        '
        'Label437
        '
        Me.Label437.Border.BottomColor = System.Drawing.Color.Black
        Me.Label437.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label437.Border.LeftColor = System.Drawing.Color.Black
        Me.Label437.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label437.Border.RightColor = System.Drawing.Color.Black
        Me.Label437.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label437.Border.TopColor = System.Drawing.Color.Black
        Me.Label437.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label437.Height = 0.1249999!
        Me.Label437.HyperLink = Nothing
        Me.Label437.Left = 1.762883!
        Me.Label437.Name = "Label437"
        Me.Label437.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label437.Text = "0"
        Me.Label437.Top = 32.60773!
        Me.Label437.Width = 0.08333337!
        '
        'Label436
        '
        Me.Label436.Border.BottomColor = System.Drawing.Color.Black
        Me.Label436.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label436.Border.LeftColor = System.Drawing.Color.Black
        Me.Label436.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label436.Border.RightColor = System.Drawing.Color.Black
        Me.Label436.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label436.Border.TopColor = System.Drawing.Color.Black
        Me.Label436.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label436.Height = 0.1249999!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 1.106633!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label436.Text = "0"
        Me.Label436.Top = 32.60773!
        Me.Label436.Width = 0.07291671!
        '
        'T0_twchu
        '
        Me.T0_twchu.Border.BottomColor = System.Drawing.Color.Black
        Me.T0_twchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T0_twchu.Border.LeftColor = System.Drawing.Color.Black
        Me.T0_twchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T0_twchu.Border.RightColor = System.Drawing.Color.Black
        Me.T0_twchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T0_twchu.Border.TopColor = System.Drawing.Color.Black
        Me.T0_twchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T0_twchu.Height = 0.1458333!
        Me.T0_twchu.HyperLink = Nothing
        Me.T0_twchu.Left = 1.999341!
        Me.T0_twchu.Name = "T0_twchu"
        Me.T0_twchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.T0_twchu.Text = "T0_twchu"
        Me.T0_twchu.Top = 32.55901!
        Me.T0_twchu.Width = 4.604969!
        '
        'Label438
        '
        Me.Label438.Border.BottomColor = System.Drawing.Color.Black
        Me.Label438.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label438.Border.LeftColor = System.Drawing.Color.Black
        Me.Label438.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label438.Border.RightColor = System.Drawing.Color.Black
        Me.Label438.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label438.Border.TopColor = System.Drawing.Color.Black
        Me.Label438.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label438.Height = 0.1458333!
        Me.Label438.HyperLink = Nothing
        Me.Label438.Left = 0.6486473!
        Me.Label438.Name = "Label438"
        Me.Label438.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label438.Text = "c) 荷重比"
        Me.Label438.Top = 32.85416!
        Me.Label438.Width = 0.6466351!
        '
        'n_nchu
        '
        Me.n_nchu.Border.BottomColor = System.Drawing.Color.Black
        Me.n_nchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_nchu.Border.LeftColor = System.Drawing.Color.Black
        Me.n_nchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_nchu.Border.RightColor = System.Drawing.Color.Black
        Me.n_nchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_nchu.Border.TopColor = System.Drawing.Color.Black
        Me.n_nchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_nchu.Height = 0.1458333!
        Me.n_nchu.HyperLink = Nothing
        Me.n_nchu.Left = 2.884759!
        Me.n_nchu.Name = "n_nchu"
        Me.n_nchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_nchu.Text = "n_nchu"
        Me.n_nchu.Top = 33.1111!
        Me.n_nchu.Width = 1.021635!
        '
        'Label440
        '
        Me.Label440.Border.BottomColor = System.Drawing.Color.Black
        Me.Label440.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label440.Border.LeftColor = System.Drawing.Color.Black
        Me.Label440.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label440.Border.RightColor = System.Drawing.Color.Black
        Me.Label440.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label440.Border.TopColor = System.Drawing.Color.Black
        Me.Label440.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label440.Height = 0.1458333!
        Me.Label440.HyperLink = Nothing
        Me.Label440.Left = 0.6486473!
        Me.Label440.Name = "Label440"
        Me.Label440.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label440.Text = "d) 垂下比当値係数"
        Me.Label440.Top = 33.47916!
        Me.Label440.Width = 1.136218!
        '
        'Label441
        '
        Me.Label441.Border.BottomColor = System.Drawing.Color.Black
        Me.Label441.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label441.Border.LeftColor = System.Drawing.Color.Black
        Me.Label441.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label441.Border.RightColor = System.Drawing.Color.Black
        Me.Label441.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label441.Border.TopColor = System.Drawing.Color.Black
        Me.Label441.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label441.Height = 0.1458333!
        Me.Label441.HyperLink = Nothing
        Me.Label441.Left = 1.009758!
        Me.Label441.Name = "Label441"
        Me.Label441.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label441.Text = "Z  ="
        Me.Label441.Top = 33.80902!
        Me.Label441.Width = 0.3341354!
        '
        'Line122
        '
        Me.Line122.Border.BottomColor = System.Drawing.Color.Black
        Me.Line122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line122.Border.LeftColor = System.Drawing.Color.Black
        Me.Line122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line122.Border.RightColor = System.Drawing.Color.Black
        Me.Line122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line122.Border.TopColor = System.Drawing.Color.Black
        Me.Line122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line122.Height = 0.0!
        Me.Line122.Left = 1.45292!
        Me.Line122.LineWeight = 1.0!
        Me.Line122.Name = "Line122"
        Me.Line122.Top = 33.87196!
        Me.Line122.Width = 1.008409!
        Me.Line122.X1 = 1.45292!
        Me.Line122.X2 = 2.461329!
        Me.Line122.Y1 = 33.87196!
        Me.Line122.Y2 = 33.87196!
        '
        'Label442
        '
        Me.Label442.Border.BottomColor = System.Drawing.Color.Black
        Me.Label442.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label442.Border.LeftColor = System.Drawing.Color.Black
        Me.Label442.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label442.Border.RightColor = System.Drawing.Color.Black
        Me.Label442.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label442.Border.TopColor = System.Drawing.Color.Black
        Me.Label442.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label442.Height = 0.1249999!
        Me.Label442.HyperLink = Nothing
        Me.Label442.Left = 1.096216!
        Me.Label442.Name = "Label442"
        Me.Label442.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label442.Text = "1"
        Me.Label442.Top = 33.85774!
        Me.Label442.Width = 0.08333337!
        '
        'Label443
        '
        Me.Label443.Border.BottomColor = System.Drawing.Color.Black
        Me.Label443.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label443.Border.LeftColor = System.Drawing.Color.Black
        Me.Label443.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label443.Border.RightColor = System.Drawing.Color.Black
        Me.Label443.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label443.Border.TopColor = System.Drawing.Color.Black
        Me.Label443.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label443.Height = 0.1458333!
        Me.Label443.HyperLink = Nothing
        Me.Label443.Left = 1.596564!
        Me.Label443.Name = "Label443"
        Me.Label443.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label443.Text = "1 + 3n + 3n"
        Me.Label443.Top = 33.94791!
        Me.Label443.Width = 0.8028851!
        '
        'Label444
        '
        Me.Label444.Border.BottomColor = System.Drawing.Color.Black
        Me.Label444.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label444.Border.LeftColor = System.Drawing.Color.Black
        Me.Label444.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label444.Border.RightColor = System.Drawing.Color.Black
        Me.Label444.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label444.Border.TopColor = System.Drawing.Color.Black
        Me.Label444.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label444.Height = 0.1249999!
        Me.Label444.HyperLink = Nothing
        Me.Label444.Left = 2.304548!
        Me.Label444.Name = "Label444"
        Me.Label444.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label444.Text = "2"
        Me.Label444.Top = 33.94107!
        Me.Label444.Width = 0.08333337!
        '
        'Label445
        '
        Me.Label445.Border.BottomColor = System.Drawing.Color.Black
        Me.Label445.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label445.Border.LeftColor = System.Drawing.Color.Black
        Me.Label445.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label445.Border.RightColor = System.Drawing.Color.Black
        Me.Label445.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label445.Border.TopColor = System.Drawing.Color.Black
        Me.Label445.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label445.Height = 0.1458333!
        Me.Label445.HyperLink = Nothing
        Me.Label445.Left = 1.752814!
        Me.Label445.Name = "Label445"
        Me.Label445.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label445.Text = "1 + n"
        Me.Label445.Top = 33.70834!
        Me.Label445.Width = 0.4174684!
        '
        'Label446
        '
        Me.Label446.Border.BottomColor = System.Drawing.Color.Black
        Me.Label446.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label446.Border.LeftColor = System.Drawing.Color.Black
        Me.Label446.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label446.Border.RightColor = System.Drawing.Color.Black
        Me.Label446.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label446.Border.TopColor = System.Drawing.Color.Black
        Me.Label446.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label446.Height = 0.1458333!
        Me.Label446.HyperLink = Nothing
        Me.Label446.Left = 2.509758!
        Me.Label446.Name = "Label446"
        Me.Label446.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label446.Text = "="
        Me.Label446.Top = 33.80209!
        Me.Label446.Width = 0.1466353!
        '
        'z1_zchu
        '
        Me.z1_zchu.Border.BottomColor = System.Drawing.Color.Black
        Me.z1_zchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.z1_zchu.Border.LeftColor = System.Drawing.Color.Black
        Me.z1_zchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.z1_zchu.Border.RightColor = System.Drawing.Color.Black
        Me.z1_zchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.z1_zchu.Border.TopColor = System.Drawing.Color.Black
        Me.z1_zchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.z1_zchu.Height = 0.1458333!
        Me.z1_zchu.HyperLink = Nothing
        Me.z1_zchu.Left = 4.995337!
        Me.z1_zchu.Name = "z1_zchu"
        Me.z1_zchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.z1_zchu.Text = "z1_zchu"
        Me.z1_zchu.Top = 33.7946!
        Me.z1_zchu.Width = 1.021635!
        '
        'Label447
        '
        Me.Label447.Border.BottomColor = System.Drawing.Color.Black
        Me.Label447.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label447.Border.LeftColor = System.Drawing.Color.Black
        Me.Label447.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label447.Border.RightColor = System.Drawing.Color.Black
        Me.Label447.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label447.Border.TopColor = System.Drawing.Color.Black
        Me.Label447.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label447.Height = 0.1458333!
        Me.Label447.HyperLink = Nothing
        Me.Label447.Left = 0.6486473!
        Me.Label447.Name = "Label447"
        Me.Label447.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label447.Text = "e) 当値垂下比"
        Me.Label447.Top = 34.14582!
        Me.Label447.Width = 1.136218!
        '
        'Label448
        '
        Me.Label448.Border.BottomColor = System.Drawing.Color.Black
        Me.Label448.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label448.Border.LeftColor = System.Drawing.Color.Black
        Me.Label448.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label448.Border.RightColor = System.Drawing.Color.Black
        Me.Label448.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label448.Border.TopColor = System.Drawing.Color.Black
        Me.Label448.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label448.Height = 0.1458333!
        Me.Label448.HyperLink = Nothing
        Me.Label448.Left = 1.009758!
        Me.Label448.Name = "Label448"
        Me.Label448.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label448.Text = "S  = S ・ Z  ="
        Me.Label448.Top = 34.39236!
        Me.Label448.Width = 0.9487187!
        '
        'Label449
        '
        Me.Label449.Border.BottomColor = System.Drawing.Color.Black
        Me.Label449.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label449.Border.LeftColor = System.Drawing.Color.Black
        Me.Label449.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label449.Border.RightColor = System.Drawing.Color.Black
        Me.Label449.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label449.Border.TopColor = System.Drawing.Color.Black
        Me.Label449.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label449.Height = 0.1249999!
        Me.Label449.HyperLink = Nothing
        Me.Label449.Left = 1.0858!
        Me.Label449.Name = "Label449"
        Me.Label449.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label449.Text = "1"
        Me.Label449.Top = 34.46191!
        Me.Label449.Width = 0.08333337!
        '
        'Label450
        '
        Me.Label450.Border.BottomColor = System.Drawing.Color.Black
        Me.Label450.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label450.Border.LeftColor = System.Drawing.Color.Black
        Me.Label450.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label450.Border.RightColor = System.Drawing.Color.Black
        Me.Label450.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label450.Border.TopColor = System.Drawing.Color.Black
        Me.Label450.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label450.Height = 0.1041666!
        Me.Label450.HyperLink = Nothing
        Me.Label450.Left = 1.7108!
        Me.Label450.Name = "Label450"
        Me.Label450.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label450.Text = "1"
        Me.Label450.Top = 34.44107!
        Me.Label450.Width = 0.06250004!
        '
        's1_schu
        '
        Me.s1_schu.Border.BottomColor = System.Drawing.Color.Black
        Me.s1_schu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s1_schu.Border.LeftColor = System.Drawing.Color.Black
        Me.s1_schu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s1_schu.Border.RightColor = System.Drawing.Color.Black
        Me.s1_schu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s1_schu.Border.TopColor = System.Drawing.Color.Black
        Me.s1_schu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s1_schu.Height = 0.1458333!
        Me.s1_schu.HyperLink = Nothing
        Me.s1_schu.Left = 1.957675!
        Me.s1_schu.Name = "s1_schu"
        Me.s1_schu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.s1_schu.Text = "s1_schu"
        Me.s1_schu.Top = 34.39236!
        Me.s1_schu.Width = 3.02484!
        '
        'Label451
        '
        Me.Label451.Border.BottomColor = System.Drawing.Color.Black
        Me.Label451.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label451.Border.LeftColor = System.Drawing.Color.Black
        Me.Label451.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label451.Border.RightColor = System.Drawing.Color.Black
        Me.Label451.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label451.Border.TopColor = System.Drawing.Color.Black
        Me.Label451.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label451.Height = 0.1458333!
        Me.Label451.HyperLink = Nothing
        Me.Label451.Left = 0.6486473!
        Me.Label451.Name = "Label451"
        Me.Label451.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label451.Text = "f) 最大張力係数"
        Me.Label451.Top = 34.6875!
        Me.Label451.Width = 1.136218!
        '
        'Label452
        '
        Me.Label452.Border.BottomColor = System.Drawing.Color.Black
        Me.Label452.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label452.Border.LeftColor = System.Drawing.Color.Black
        Me.Label452.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label452.Border.RightColor = System.Drawing.Color.Black
        Me.Label452.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label452.Border.TopColor = System.Drawing.Color.Black
        Me.Label452.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label452.Height = 0.1458333!
        Me.Label452.HyperLink = Nothing
        Me.Label452.Left = 1.009758!
        Me.Label452.Name = "Label452"
        Me.Label452.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label452.Text = "φ ="
        Me.Label452.Top = 35.03818!
        Me.Label452.Width = 0.3341354!
        '
        'Label453
        '
        Me.Label453.Border.BottomColor = System.Drawing.Color.Black
        Me.Label453.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label453.Border.LeftColor = System.Drawing.Color.Black
        Me.Label453.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label453.Border.RightColor = System.Drawing.Color.Black
        Me.Label453.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label453.Border.TopColor = System.Drawing.Color.Black
        Me.Label453.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label453.Height = 0.1354166!
        Me.Label453.HyperLink = Nothing
        Me.Label453.Left = 1.11705!
        Me.Label453.Name = "Label453"
        Me.Label453.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label453.Text = "1"
        Me.Label453.Top = 35.09732!
        Me.Label453.Width = 0.09375004!
        '
        'Line127
        '
        Me.Line127.Border.BottomColor = System.Drawing.Color.Black
        Me.Line127.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line127.Border.LeftColor = System.Drawing.Color.Black
        Me.Line127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line127.Border.RightColor = System.Drawing.Color.Black
        Me.Line127.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line127.Border.TopColor = System.Drawing.Color.Black
        Me.Line127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line127.Height = 0.0!
        Me.Line127.Left = 1.348754!
        Me.Line127.LineWeight = 1.0!
        Me.Line127.Name = "Line127"
        Me.Line127.Top = 35.10113!
        Me.Line127.Width = 1.237575!
        Me.Line127.X1 = 1.348754!
        Me.Line127.X2 = 2.586329!
        Me.Line127.Y1 = 35.10113!
        Me.Line127.Y2 = 35.10113!
        '
        'Label454
        '
        Me.Label454.Border.BottomColor = System.Drawing.Color.Black
        Me.Label454.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label454.Border.LeftColor = System.Drawing.Color.Black
        Me.Label454.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label454.Border.RightColor = System.Drawing.Color.Black
        Me.Label454.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label454.Border.TopColor = System.Drawing.Color.Black
        Me.Label454.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label454.Height = 0.1458333!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 1.822258!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label454.Text = "8S"
        Me.Label454.Top = 35.12152!
        Me.Label454.Width = 0.3341354!
        '
        'Label455
        '
        Me.Label455.Border.BottomColor = System.Drawing.Color.Black
        Me.Label455.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label455.Border.LeftColor = System.Drawing.Color.Black
        Me.Label455.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label455.Border.RightColor = System.Drawing.Color.Black
        Me.Label455.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label455.Border.TopColor = System.Drawing.Color.Black
        Me.Label455.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label455.Height = 0.1041666!
        Me.Label455.HyperLink = Nothing
        Me.Label455.Left = 1.971216!
        Me.Label455.Name = "Label455"
        Me.Label455.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label455.Text = "1"
        Me.Label455.Top = 35.13899!
        Me.Label455.Width = 0.06250004!
        '
        'Line128
        '
        Me.Line128.Border.BottomColor = System.Drawing.Color.Black
        Me.Line128.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line128.Border.LeftColor = System.Drawing.Color.Black
        Me.Line128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line128.Border.RightColor = System.Drawing.Color.Black
        Me.Line128.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line128.Border.TopColor = System.Drawing.Color.Black
        Me.Line128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line128.Height = 0.0!
        Me.Line128.Left = 1.505004!
        Me.Line128.LineWeight = 1.0!
        Me.Line128.Name = "Line128"
        Me.Line128.Top = 34.92405!
        Me.Line128.Width = 1.112575!
        Me.Line128.X1 = 1.505004!
        Me.Line128.X2 = 2.617579!
        Me.Line128.Y1 = 34.92405!
        Me.Line128.Y2 = 34.92405!
        '
        'Line129
        '
        Me.Line129.Border.BottomColor = System.Drawing.Color.Black
        Me.Line129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line129.Border.LeftColor = System.Drawing.Color.Black
        Me.Line129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line129.Border.RightColor = System.Drawing.Color.Black
        Me.Line129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line129.Border.TopColor = System.Drawing.Color.Black
        Me.Line129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line129.Height = 0.15625!
        Me.Line129.Left = 1.452723!
        Me.Line129.LineWeight = 1.0!
        Me.Line129.Name = "Line129"
        Me.Line129.Top = 34.92387!
        Me.Line129.Width = 0.0625!
        Me.Line129.X1 = 1.515223!
        Me.Line129.X2 = 1.452723!
        Me.Line129.Y1 = 34.92387!
        Me.Line129.Y2 = 35.08012!
        '
        'Line130
        '
        Me.Line130.Border.BottomColor = System.Drawing.Color.Black
        Me.Line130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line130.Border.LeftColor = System.Drawing.Color.Black
        Me.Line130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line130.Border.RightColor = System.Drawing.Color.Black
        Me.Line130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line130.Border.TopColor = System.Drawing.Color.Black
        Me.Line130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line130.Height = 0.04166031!
        Me.Line130.Left = 1.4371!
        Me.Line130.LineWeight = 1.0!
        Me.Line130.Name = "Line130"
        Me.Line130.Top = 35.03326!
        Me.Line130.Width = 0.015625!
        Me.Line130.X1 = 1.4371!
        Me.Line130.X2 = 1.452725!
        Me.Line130.Y1 = 35.03326!
        Me.Line130.Y2 = 35.07492!
        '
        'Line131
        '
        Me.Line131.Border.BottomColor = System.Drawing.Color.Black
        Me.Line131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line131.Border.LeftColor = System.Drawing.Color.Black
        Me.Line131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line131.Border.RightColor = System.Drawing.Color.Black
        Me.Line131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line131.Border.TopColor = System.Drawing.Color.Black
        Me.Line131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line131.Height = 0.02370834!
        Me.Line131.Left = 1.425482!
        Me.Line131.LineWeight = 1.0!
        Me.Line131.Name = "Line131"
        Me.Line131.Top = 35.03157!
        Me.Line131.Width = 0.01264191!
        Me.Line131.X1 = 1.425482!
        Me.Line131.X2 = 1.438124!
        Me.Line131.Y1 = 35.05528!
        Me.Line131.Y2 = 35.03157!
        '
        'Label456
        '
        Me.Label456.Border.BottomColor = System.Drawing.Color.Black
        Me.Label456.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label456.Border.LeftColor = System.Drawing.Color.Black
        Me.Label456.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label456.Border.RightColor = System.Drawing.Color.Black
        Me.Label456.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label456.Border.TopColor = System.Drawing.Color.Black
        Me.Label456.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label456.Height = 0.1458333!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 1.530591!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label456.Text = "1 + (4S + tanα)"
        Me.Label456.Top = 34.94443!
        Me.Label456.Width = 1.094552!
        '
        'Label457
        '
        Me.Label457.Border.BottomColor = System.Drawing.Color.Black
        Me.Label457.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label457.Border.LeftColor = System.Drawing.Color.Black
        Me.Label457.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label457.Border.RightColor = System.Drawing.Color.Black
        Me.Label457.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label457.Border.TopColor = System.Drawing.Color.Black
        Me.Label457.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label457.Height = 0.1041666!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 2.544132!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label457.Text = "2"
        Me.Label457.Top = 34.90982!
        Me.Label457.Width = 0.06250004!
        '
        'Label458
        '
        Me.Label458.Border.BottomColor = System.Drawing.Color.Black
        Me.Label458.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label458.Border.LeftColor = System.Drawing.Color.Black
        Me.Label458.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label458.Border.RightColor = System.Drawing.Color.Black
        Me.Label458.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label458.Border.TopColor = System.Drawing.Color.Black
        Me.Label458.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label458.Height = 0.1458333!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 2.645175!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label458.Text = "="
        Me.Label458.Top = 35.05209!
        Me.Label458.Width = 0.1466353!
        '
        'φ1_mchu
        '
        Me.φ1_mchu.Border.BottomColor = System.Drawing.Color.Black
        Me.φ1_mchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_mchu.Border.LeftColor = System.Drawing.Color.Black
        Me.φ1_mchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_mchu.Border.RightColor = System.Drawing.Color.Black
        Me.φ1_mchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_mchu.Border.TopColor = System.Drawing.Color.Black
        Me.φ1_mchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_mchu.Height = 0.1458333!
        Me.φ1_mchu.HyperLink = Nothing
        Me.φ1_mchu.Left = 5.582665!
        Me.φ1_mchu.Name = "φ1_mchu"
        Me.φ1_mchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ1_mchu.Text = "φ1_mchu"
        Me.φ1_mchu.Top = 35.03178!
        Me.φ1_mchu.Width = 1.021635!
        '
        'Label460
        '
        Me.Label460.Border.BottomColor = System.Drawing.Color.Black
        Me.Label460.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label460.Border.LeftColor = System.Drawing.Color.Black
        Me.Label460.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label460.Border.RightColor = System.Drawing.Color.Black
        Me.Label460.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label460.Border.TopColor = System.Drawing.Color.Black
        Me.Label460.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label460.Height = 0.1458333!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.6486473!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label460.Text = "g) 高支持点張力"
        Me.Label460.Top = 35.35416!
        Me.Label460.Width = 1.136218!
        '
        'Label461
        '
        Me.Label461.Border.BottomColor = System.Drawing.Color.Black
        Me.Label461.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label461.Border.LeftColor = System.Drawing.Color.Black
        Me.Label461.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label461.Border.RightColor = System.Drawing.Color.Black
        Me.Label461.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label461.Border.TopColor = System.Drawing.Color.Black
        Me.Label461.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label461.Height = 0.1458333!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 1.009758!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label461.Text = "T  ="
        Me.Label461.Top = 35.60068!
        Me.Label461.Width = 0.3341354!
        '
        'Label462
        '
        Me.Label462.Border.BottomColor = System.Drawing.Color.Black
        Me.Label462.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
