Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    'メモ: 以下のプロシージャは ActiveReports ﾃﾞｻﾞｲﾅで必要です。 
    'ActiveReports ﾃﾞｻﾞｲﾅを使用して変更できます。
    '。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.tanθ_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.RightColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.TopColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Height = 0.1458333!
        Me.tanθ_s2.HyperLink = Nothing
        Me.tanθ_s2.Left = 4.166008!
        Me.tanθ_s2.Name = "tanθ_s2"
        Me.tanθ_s2.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_s2.Text = "tanθ_s2"
        Me.tanθ_s2.Top = 53.16318!
        Me.tanθ_s2.Width = 0.3445517!
        '
        'Label636
        '
        Me.Label636.Border.BottomColor = System.Drawing.Color.Black
        Me.Label636.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label636.Border.LeftColor = System.Drawing.Color.Black
        Me.Label636.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label636.Border.RightColor = System.Drawing.Color.Black
        Me.Label636.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label636.Border.TopColor = System.Drawing.Color.Black
        Me.Label636.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label636.Height = 0.1458333!
        Me.Label636.HyperLink = Nothing
        Me.Label636.Left = 4.509758!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label636.Text = " × ( 1 + "
        Me.Label636.Top = 53.16318!
        Me.Label636.Width = 0.5945517!
        '
        'tanθ_nsaku
        '
        Me.tanθ_nsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.tanθ_nsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_nsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.tanθ_nsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_nsaku.Border.RightColor = System.Drawing.Color.Black
        Me.tanθ_nsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_nsaku.Border.TopColor = System.Drawing.Color.Black
        Me.tanθ_nsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_nsaku.Height = 0.1458333!
        Me.tanθ_nsaku.HyperLink = Nothing
        Me.tanθ_nsaku.Left = 5.124341!
        Me.tanθ_nsaku.Name = "tanθ_nsaku"
        Me.tanθ_nsaku.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_nsaku.Text = "tanθ_nsaku"
        Me.tanθ_nsaku.Top = 53.16318!
        Me.tanθ_nsaku.Width = 0.3653851!
        '
        'Label637
        '
        Me.Label637.Border.BottomColor = System.Drawing.Color.Black
        Me.Label637.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label637.Border.LeftColor = System.Drawing.Color.Black
        Me.Label637.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label637.Border.RightColor = System.Drawing.Color.Black
        Me.Label637.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label637.Border.TopColor = System.Drawing.Color.Black
        Me.Label637.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label637.Height = 0.1458333!
        Me.Label637.HyperLink = Nothing
        Me.Label637.Left = 5.488925!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label637.Text = ")= "
        Me.Label637.Top = 53.16318!
        Me.Label637.Width = 0.1778851!
        '
        'tanθ_otans
        '
        Me.tanθ_otans.Border.BottomColor = System.Drawing.Color.Black
        Me.tanθ_otans.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_otans.Border.LeftColor = System.Drawing.Color.Black
        Me.tanθ_otans.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_otans.Border.RightColor = System.Drawing.Color.Black
        Me.tanθ_otans.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_otans.Border.TopColor = System.Drawing.Color.Black
        Me.tanθ_otans.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_otans.Height = 0.1458333!
        Me.tanθ_otans.HyperLink = Nothing
        Me.tanθ_otans.Left = 5.666008!
        Me.tanθ_otans.Name = "tanθ_otans"
        Me.tanθ_otans.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_otans.Text = "tanθ_otans"
        Me.tanθ_otans.Top = 53.16318!
        Me.tanθ_otans.Width = 1.032052!
        '
        'θ_osita
        '
        Me.θ_osita.Border.BottomColor = System.Drawing.Color.Black
        Me.θ_osita.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.θ_osita.Border.LeftColor = System.Drawing.Color.Black
        Me.θ_osita.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.θ_osita.Border.RightColor = System.Drawing.Color.Black
        Me.θ_osita.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.θ_osita.Border.TopColor = System.Drawing.Color.Black
        Me.θ_osita.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.θ_osita.Height = 0.1458333!
        Me.θ_osita.HyperLink = Nothing
        Me.θ_osita.Left = 1.311841!
        Me.θ_osita.Name = "θ_osita"
        Me.θ_osita.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.θ_osita.Text = "θ_osita"
        Me.θ_osita.Top = 53.39496!
        Me.θ_osita.Width = 1.021635!
        '
        'Line159
        '
        Me.Line159.Border.BottomColor = System.Drawing.Color.Black
        Me.Line159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line159.Border.LeftColor = System.Drawing.Color.Black
        Me.Line159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line159.Border.RightColor = System.Drawing.Color.Black
        Me.Line159.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line159.Border.TopColor = System.Drawing.Color.Black
        Me.Line159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line159.Height = 0!
        Me.Line159.Left = 3.64042!
        Me.Line159.LineWeight = 1.0!
        Me.Line159.Name = "Line159"
        Me.Line159.Top = 54.14281!
        Me.Line159.Width = 0.539659!
        Me.Line159.X1 = 3.64042!
        Me.Line159.X2 = 4.180079!
        Me.Line159.Y1 = 54.14281!
        Me.Line159.Y2 = 54.14281!
        '
        'Label635
        '
        Me.Label635.Border.BottomColor = System.Drawing.Color.Black
        Me.Label635.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label635.Border.LeftColor = System.Drawing.Color.Black
        Me.Label635.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label635.Border.RightColor = System.Drawing.Color.Black
        Me.Label635.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label635.Border.TopColor = System.Drawing.Color.Black
        Me.Label635.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label635.Height = 0.1458333!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 3.65559!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label635.Text = "2"
        Me.Label635.Top = 54.1814!
        Me.Label635.Width = 0.5216351!
        '
        'Pt_p1n
        '
        Me.Pt_p1n.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_p1n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p1n.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_p1n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p1n.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_p1n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p1n.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_p1n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p1n.Height = 0.1458333!
        Me.Pt_p1n.HyperLink = Nothing
        Me.Pt_p1n.Left = 1.436841!
        Me.Pt_p1n.Name = "Pt_p1n"
        Me.Pt_p1n.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_p1n.Text = "@@@@"
        Me.Pt_p1n.Top = 54.08507!
        Me.Pt_p1n.Width = 0.3445517!
        '
        'Label638
        '
        Me.Label638.Border.BottomColor = System.Drawing.Color.Black
        Me.Label638.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label638.Border.LeftColor = System.Drawing.Color.Black
        Me.Label638.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label638.Border.RightColor = System.Drawing.Color.Black
        Me.Label638.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label638.Border.TopColor = System.Drawing.Color.Black
        Me.Label638.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label638.Height = 0.1458333!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 1.78059!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label638.Text = "+"
        Me.Label638.Top = 54.07985!
        Me.Label638.Width = 0.1778851!
        '
        'Pt_p8n
        '
        Me.Pt_p8n.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_p8n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p8n.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_p8n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p8n.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_p8n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p8n.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_p8n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p8n.Height = 0.1458333!
        Me.Pt_p8n.HyperLink = Nothing
        Me.Pt_p8n.Left = 1.957674!
        Me.Pt_p8n.Name = "Pt_p8n"
        Me.Pt_p8n.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_p8n.Text = "@@@@@"
        Me.Pt_p8n.Top = 54.08507!
        Me.Pt_p8n.Width = 0.3445517!
        '
        'Label639
        '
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
        Me.Label639.Left = 2.301424!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label639.Text = "+"
        Me.Label639.Top = 54.07985!
        Me.Label639.Width = 0.1778851!
        '
        'Pt_p9n
        '
        Me.Pt_p9n.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_p9n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p9n.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_p9n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p9n.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_p9n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p9n.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_p9n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_p9n.Height = 0.1458333!
        Me.Pt_p9n.HyperLink = Nothing
        Me.Pt_p9n.Left = 2.478507!
        Me.Pt_p9n.Name = "Pt_p9n"
        Me.Pt_p9n.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_p9n.Text = "@@@@@"
        Me.Pt_p9n.Top = 54.08507!
        Me.Pt_p9n.Width = 0.3445517!
        '
        'Label640
        '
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
        Me.Label640.Left = 2.822257!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label640.Text = "+"
        Me.Label640.Top = 54.07985!
        Me.Label640.Width = 0.1778851!
        '
        'Pt_w23n
        '
        Me.Pt_w23n.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_w23n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_w23n.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_w23n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_w23n.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_w23n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_w23n.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_w23n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_w23n.Height = 0.1458333!
        Me.Pt_w23n.HyperLink = Nothing
        Me.Pt_w23n.Left = 2.999341!
        Me.Pt_w23n.Name = "Pt_w23n"
        Me.Pt_w23n.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_w23n.Text = "@@@@@@@"
        Me.Pt_w23n.Top = 54.08507!
        Me.Pt_w23n.Width = 0.4174684!
        '
        'Label641
        '
        Me.Label641.Border.BottomColor = System.Drawing.Color.Black
        Me.Label641.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label641.Border.LeftColor = System.Drawing.Color.Black
        Me.Label641.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label641.Border.RightColor = System.Drawing.Color.Black
        Me.Label641.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label641.Border.TopColor = System.Drawing.Color.Black
        Me.Label641.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label641.Height = 0.1458333!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 3.416007!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label641.Text = "×"
        Me.Label641.Top = 54.07985!
        Me.Label641.Width = 0.2195518!
        '
        'Pt_l5
        '
        Me.Pt_l5.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_l5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_l5.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_l5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_l5.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_l5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_l5.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_l5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_l5.Height = 0.1458333!
        Me.Pt_l5.HyperLink = Nothing
        Me.Pt_l5.Left = 3.655591!
        Me.Pt_l5.Name = "Pt_l5"
        Me.Pt_l5.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_l5.Text = "@@@@@@@"
        Me.Pt_l5.Top = 53.99132!
        Me.Pt_l5.Width = 0.4903851!
        '
        'Label643
        '
        Me.Label643.Border.BottomColor = System.Drawing.Color.Black
        Me.Label643.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label643.Border.LeftColor = System.Drawing.Color.Black
        Me.Label643.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label643.Border.RightColor = System.Drawing.Color.Black
        Me.Label643.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label643.Border.TopColor = System.Drawing.Color.Black
        Me.Label643.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label643.Height = 0.1458333!
        Me.Label643.HyperLink = Nothing
        Me.Label643.Left = 4.238925!
        Me.Label643.Name = "Label643"
        Me.Label643.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label643.Text = "= "
        Me.Label643.Top = 54.07985!
        Me.Label643.Width = 0.1778851!
        '
        'Pt_opt
        '
        Me.Pt_opt.Border.BottomColor = System.Drawing.Color.Black
        Me.Pt_opt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_opt.Border.LeftColor = System.Drawing.Color.Black
        Me.Pt_opt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_opt.Border.RightColor = System.Drawing.Color.Black
        Me.Pt_opt.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_opt.Border.TopColor = System.Drawing.Color.Black
        Me.Pt_opt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pt_opt.Height = 0.1458333!
        Me.Pt_opt.HyperLink = Nothing
        Me.Pt_opt.Left = 4.416008!
        Me.Pt_opt.Name = "Pt_opt"
        Me.Pt_opt.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pt_opt.Text = "@@@@@@@ (kgf)"
        Me.Pt_opt.Top = 54.08507!
        Me.Pt_opt.Width = 1.125802!
        '
        'Label644
        '
        Me.Label644.Border.BottomColor = System.Drawing.Color.Black
        Me.Label644.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label644.Border.LeftColor = System.Drawing.Color.Black
        Me.Label644.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label644.Border.RightColor = System.Drawing.Color.Black
        Me.Label644.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label644.Border.TopColor = System.Drawing.Color.Black
        Me.Label644.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label644.Height = 0.1458333!
        Me.Label644.HyperLink = Nothing
        Me.Label644.Left = 2.65559!
        Me.Label644.Name = "Label644"
        Me.Label644.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label644.Text = " × sin("
        Me.Label644.Top = 54.43402!
        Me.Label644.Width = 0.5633018!
        '
        'Tp_opt
        '
        Me.Tp_opt.Border.BottomColor = System.Drawing.Color.Black
        Me.Tp_opt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_opt.Border.LeftColor = System.Drawing.Color.Black
        Me.Tp_opt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_opt.Border.RightColor = System.Drawing.Color.Black
        Me.Tp_opt.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_opt.Border.TopColor = System.Drawing.Color.Black
        Me.Tp_opt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_opt.Height = 0.1458333!
        Me.Tp_opt.HyperLink = Nothing
        Me.Tp_opt.Left = 2.186841!
        Me.Tp_opt.Name = "Tp_opt"
        Me.Tp_opt.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tp_opt.Text = "@@@@@"
        Me.Tp_opt.Top = 54.43402!
        Me.Tp_opt.Width = 0.4487184!
        '
        'Tp_osita
        '
        Me.Tp_osita.Border.BottomColor = System.Drawing.Color.Black
        Me.Tp_osita.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_osita.Border.LeftColor = System.Drawing.Color.Black
        Me.Tp_osita.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_osita.Border.RightColor = System.Drawing.Color.Black
        Me.Tp_osita.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_osita.Border.TopColor = System.Drawing.Color.Black
        Me.Tp_osita.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_osita.Height = 0.1458333!
        Me.Tp_osita.HyperLink = Nothing
        Me.Tp_osita.Left = 3.218091!
        Me.Tp_osita.Name = "Tp_osita"
        Me.Tp_osita.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tp_osita.Text = "@@@@@"
        Me.Tp_osita.Top = 54.43402!
        Me.Tp_osita.Width = 0.3758017!
        '
        'Label647
        '
        Me.Label647.Border.BottomColor = System.Drawing.Color.Black
        Me.Label647.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label647.Border.LeftColor = System.Drawing.Color.Black
        Me.Label647.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label647.Border.RightColor = System.Drawing.Color.Black
        Me.Label647.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label647.Border.TopColor = System.Drawing.Color.Black
        Me.Label647.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label647.Height = 0.1458333!
        Me.Label647.HyperLink = Nothing
        Me.Label647.Left = 3.59309!
        Me.Label647.Name = "Label647"
        Me.Label647.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label647.Text = ")"
        Me.Label647.Top = 54.43402!
        Me.Label647.Width = 0.1778851!
        '
        'Label649
        '
        Me.Label649.Border.BottomColor = System.Drawing.Color.Black
        Me.Label649.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label649.Border.LeftColor = System.Drawing.Color.Black
        Me.Label649.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label649.Border.RightColor = System.Drawing.Color.Black
        Me.Label649.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label649.Border.TopColor = System.Drawing.Color.Black
        Me.Label649.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label649.Height = 0.1458333!
        Me.Label649.HyperLink = Nothing
        Me.Label649.Left = 3.770174!
        Me.Label649.Name = "Label649"
        Me.Label649.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label649.Text = "= "
        Me.Label649.Top = 54.43402!
        Me.Label649.Width = 0.1778851!
        '
        'Tp_Tp
        '
        Me.Tp_Tp.Border.BottomColor = System.Drawing.Color.Black
        Me.Tp_Tp.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_Tp.Border.LeftColor = System.Drawing.Color.Black
        Me.Tp_Tp.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_Tp.Border.RightColor = System.Drawing.Color.Black
        Me.Tp_Tp.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_Tp.Border.TopColor = System.Drawing.Color.Black
        Me.Tp_Tp.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tp_Tp.Height = 0.1458333!
        Me.Tp_Tp.HyperLink = Nothing
        Me.Tp_Tp.Left = 3.947257!
        Me.Tp_Tp.Name = "Tp_Tp"
        Me.Tp_Tp.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tp_Tp.Text = "@@@@@　(kgf)"
        Me.Tp_Tp.Top = 54.43402!
        Me.Tp_Tp.Width = 1.011218!
        '
        'Tu_Tu
        '
        Me.Tu_Tu.Border.BottomColor = System.Drawing.Color.Black
        Me.Tu_Tu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tu_Tu.Border.LeftColor = System.Drawing.Color.Black
        Me.Tu_Tu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tu_Tu.Border.RightColor = System.Drawing.Color.Black
        Me.Tu_Tu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tu_Tu.Border.TopColor = System.Drawing.Color.Black
        Me.Tu_Tu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tu_Tu.Height = 0.1458333!
        Me.Tu_Tu.HyperLink = Nothing
        Me.Tu_Tu.Left = 1.936841!
        Me.Tu_Tu.Name = "Tu_Tu"
        Me.Tu_Tu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tu_Tu.Text = "Tu = μ・in・Pt ="
        Me.Tu_Tu.Top = 54.90277!
        Me.Tu_Tu.Width = 3.094552!
        '
        'ft_ft
        '
        Me.ft_ft.Border.BottomColor = System.Drawing.Color.Black
        Me.ft_ft.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ft_ft.Border.LeftColor = System.Drawing.Color.Black
        Me.ft_ft.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ft_ft.Border.RightColor = System.Drawing.Color.Black
        Me.ft_ft.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ft_ft.Border.TopColor = System.Drawing.Color.Black
        Me.ft_ft.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ft_ft.Height = 0.1458333!
        Me.ft_ft.HyperLink = Nothing
        Me.ft_ft.Left = 2.124341!
        Me.ft_ft.Name = "ft_ft"
        Me.ft_ft.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ft_ft.Text = "ft = Ct ・ S ・ ℓ  ="
        Me.ft_ft.Top = 55.87152!
        Me.ft_ft.Width = 2.907052!
        '
        'Tq_w1
        '
        Me.Tq_w1.Border.BottomColor = System.Drawing.Color.Black
        Me.Tq_w1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_w1.Border.LeftColor = System.Drawing.Color.Black
        Me.Tq_w1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_w1.Border.RightColor = System.Drawing.Color.Black
        Me.Tq_w1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_w1.Border.TopColor = System.Drawing.Color.Black
        Me.Tq_w1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_w1.Height = 0.1458333!
        Me.Tq_w1.HyperLink = Nothing
        Me.Tq_w1.Left = 2.728508!
        Me.Tq_w1.Name = "Tq_w1"
        Me.Tq_w1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tq_w1.Text = "@@@@@"
        Me.Tq_w1.Top = 56.75953!
        Me.Tq_w1.Width = 0.5008017!
        '
        'Label650
        '
        Me.Label650.Border.BottomColor = System.Drawing.Color.Black
        Me.Label650.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label650.Border.LeftColor = System.Drawing.Color.Black
        Me.Label650.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label650.Border.RightColor = System.Drawing.Color.Black
        Me.Label650.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label650.Border.TopColor = System.Drawing.Color.Black
        Me.Label650.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label650.Height = 0.1458333!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 3.228508!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label650.Text = "×"
        Me.Label650.Top = 56.75953!
        Me.Label650.Width = 0.2299684!
        '
        'Tq_l3
        '
        Me.Tq_l3.Border.BottomColor = System.Drawing.Color.Black
        Me.Tq_l3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_l3.Border.LeftColor = System.Drawing.Color.Black
        Me.Tq_l3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_l3.Border.RightColor = System.Drawing.Color.Black
        Me.Tq_l3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_l3.Border.TopColor = System.Drawing.Color.Black
        Me.Tq_l3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_l3.Height = 0.1458333!
        Me.Tq_l3.HyperLink = Nothing
        Me.Tq_l3.Left = 3.457675!
        Me.Tq_l3.Name = "Tq_l3"
        Me.Tq_l3.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tq_l3.Text = "@@@@@@@"
        Me.Tq_l3.Top = 56.75953!
        Me.Tq_l3.Width = 0.4174684!
        '
        'Label653
        '
        Me.Label653.Border.BottomColor = System.Drawing.Color.Black
        Me.Label653.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label653.Border.LeftColor = System.Drawing.Color.Black
        Me.Label653.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label653.Border.RightColor = System.Drawing.Color.Black
        Me.Label653.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label653.Border.TopColor = System.Drawing.Color.Black
        Me.Label653.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label653.Height = 0.1249999!
        Me.Label653.HyperLink = Nothing
        Me.Label653.Left = 3.887883!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label653.Text = "2"
        Me.Label653.Top = 56.7119!
        Me.Label653.Width = 0.09374999!
        '
        'Label654
        '
        Me.Label654.Border.BottomColor = System.Drawing.Color.Black
        Me.Label654.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label654.Border.LeftColor = System.Drawing.Color.Black
        Me.Label654.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label654.Border.RightColor = System.Drawing.Color.Black
        Me.Label654.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label654.Border.TopColor = System.Drawing.Color.Black
        Me.Label654.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label654.Height = 0.1458333!
        Me.Label654.HyperLink = Nothing
        Me.Label654.Left = 3.061841!
        Me.Label654.Name = "Label654"
        Me.Label654.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label654.Text = "8 ×"
        Me.Label654.Top = 56.94704!
        Me.Label654.Width = 0.3237184!
        '
        'Tq_oft
        '
        Me.Tq_oft.Border.BottomColor = System.Drawing.Color.Black
        Me.Tq_oft.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_oft.Border.LeftColor = System.Drawing.Color.Black
        Me.Tq_oft.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_oft.Border.RightColor = System.Drawing.Color.Black
        Me.Tq_oft.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_oft.Border.TopColor = System.Drawing.Color.Black
        Me.Tq_oft.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_oft.Height = 0.1458333!
        Me.Tq_oft.HyperLink = Nothing
        Me.Tq_oft.Left = 3.384757!
        Me.Tq_oft.Name = "Tq_oft"
        Me.Tq_oft.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tq_oft.Text = "@@@@@"
        Me.Tq_oft.Top = 56.94704!
        Me.Tq_oft.Width = 0.4278851!
        '
        'Label646
        '
        Me.Label646.Border.BottomColor = System.Drawing.Color.Black
        Me.Label646.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label646.Border.LeftColor = System.Drawing.Color.Black
        Me.Label646.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label646.Border.RightColor = System.Drawing.Color.Black
        Me.Label646.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label646.Border.TopColor = System.Drawing.Color.Black
        Me.Label646.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label646.Height = 0.1458333!
        Me.Label646.HyperLink = Nothing
        Me.Label646.Left = 4.238924!
        Me.Label646.Name = "Label646"
        Me.Label646.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label646.Text = "= "
        Me.Label646.Top = 56.85068!
        Me.Label646.Width = 0.1778851!
        '
        'Tq_otq
        '
        Me.Tq_otq.Border.BottomColor = System.Drawing.Color.Black
        Me.Tq_otq.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_otq.Border.LeftColor = System.Drawing.Color.Black
        Me.Tq_otq.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_otq.Border.RightColor = System.Drawing.Color.Black
        Me.Tq_otq.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_otq.Border.TopColor = System.Drawing.Color.Black
        Me.Tq_otq.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Tq_otq.Height = 0.1458333!
        Me.Tq_otq.HyperLink = Nothing
        Me.Tq_otq.Left = 4.416008!
        Me.Tq_otq.Name = "Tq_otq"
        Me.Tq_otq.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Tq_otq.Text = "@@@@@@@@"
        Me.Tq_otq.Top = 56.85329!
        Me.Tq_otq.Width = 0.9383017!
        '
        'Th_w1
        '
        Me.Th_w1.Border.BottomColor = System.Drawing.Color.Black
        Me.Th_w1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_w1.Border.LeftColor = System.Drawing.Color.Black
        Me.Th_w1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_w1.Border.RightColor = System.Drawing.Color.Black
        Me.Th_w1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_w1.Border.TopColor = System.Drawing.Color.Black
        Me.Th_w1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_w1.Height = 0.1458333!
        Me.Th_w1.HyperLink = Nothing
        Me.Th_w1.Left = 1.791007!
        Me.Th_w1.Name = "Th_w1"
        Me.Th_w1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Th_w1.Text = "@@@@@@"
        Me.Th_w1.Top = 57.5486!
        Me.Th_w1.Width = 0.4278854!
        '
        'Label656
        '
        Me.Label656.Border.BottomColor = System.Drawing.Color.Black
        Me.Label656.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label656.Border.LeftColor = System.Drawing.Color.Black
        Me.Label656.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label656.Border.RightColor = System.Drawing.Color.Black
        Me.Label656.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label656.Border.TopColor = System.Drawing.Color.Black
        Me.Label656.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label656.Height = 0.1458333!
        Me.Label656.HyperLink = Nothing
        Me.Label656.Left = 2.218091!
        Me.Label656.Name = "Label656"
        Me.Label656.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label656.Text = " ×  "
        Me.Label656.Top = 57.5486!
        Me.Label656.Width = 0.2612186!
        '
        'Th_ht
        '
        Me.Th_ht.Border.BottomColor = System.Drawing.Color.Black
        Me.Th_ht.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_ht.Border.LeftColor = System.Drawing.Color.Black
        Me.Th_ht.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_ht.Border.RightColor = System.Drawing.Color.Black
        Me.Th_ht.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_ht.Border.TopColor = System.Drawing.Color.Black
        Me.Th_ht.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_ht.Height = 0.1458333!
        Me.Th_ht.HyperLink = Nothing
        Me.Th_ht.Left = 2.478508!
        Me.Th_ht.Name = "Th_ht"
        Me.Th_ht.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Th_ht.Text = "@@@@@"
        Me.Th_ht.Top = 57.5486!
        Me.Th_ht.Width = 0.563302!
        '
        'Label655
        '
        Me.Label655.Border.BottomColor = System.Drawing.Color.Black
        Me.Label655.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label655.Border.LeftColor = System.Drawing.Color.Black
        Me.Label655.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label655.Border.RightColor = System.Drawing.Color.Black
        Me.Label655.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label655.Border.TopColor = System.Drawing.Color.Black
        Me.Label655.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label655.Height = 0.1458333!
        Me.Label655.HyperLink = Nothing
        Me.Label655.Left = 3.103508!
        Me.Label655.Name = "Label655"
        Me.Label655.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label655.Text = "="
        Me.Label655.Top = 57.55121!
        Me.Label655.Width = 0.1674684!
        '
        'Th_oht
        '
        Me.Th_oht.Border.BottomColor = System.Drawing.Color.Black
        Me.Th_oht.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_oht.Border.LeftColor = System.Drawing.Color.Black
        Me.Th_oht.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_oht.Border.RightColor = System.Drawing.Color.Black
        Me.Th_oht.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_oht.Border.TopColor = System.Drawing.Color.Black
        Me.Th_oht.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Th_oht.Height = 0.1458333!
        Me.Th_oht.HyperLink = Nothing
        Me.Th_oht.Left = 3.270174!
        Me.Th_oht.Name = "Th_oht"
        Me.Th_oht.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Th_oht.Text = "@@@@@"
        Me.Th_oht.Top = 57.5486!
    End Sub
    
End Class
