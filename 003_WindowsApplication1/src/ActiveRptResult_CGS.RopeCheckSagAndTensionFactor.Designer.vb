Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'Line61
        '
        Me.Line61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Height = 0.02371025!
        Me.Line61.Left = 1.165065!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 21.63574!
        Me.Line61.Width = 0.01264191!
        Me.Line61.X1 = 1.165065!
        Me.Line61.X2 = 1.177707!
        Me.Line61.Y1 = 21.65945!
        Me.Line61.Y2 = 21.63574!
        '
        'Label281
        '
        Me.Label281.Border.BottomColor = System.Drawing.Color.Black
        Me.Label281.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.LeftColor = System.Drawing.Color.Black
        Me.Label281.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.RightColor = System.Drawing.Color.Black
        Me.Label281.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.TopColor = System.Drawing.Color.Black
        Me.Label281.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Height = 0.1458333!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 1.29448!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label281.Text = "1 + 3n + 3n "
        Me.Label281.Top = 21.56249!
        Me.Label281.Width = 0.9174687!
        '
        'Label282
        '
        Me.Label282.Border.BottomColor = System.Drawing.Color.Black
        Me.Label282.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.LeftColor = System.Drawing.Color.Black
        Me.Label282.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.RightColor = System.Drawing.Color.Black
        Me.Label282.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.TopColor = System.Drawing.Color.Black
        Me.Label282.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Height = 0.1354166!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 2.016824!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label282.Text = "2"
        Me.Label282.Top = 21.54326!
        Me.Label282.Width = 0.09375004!
        '
        'Label283
        '
        Me.Label283.Border.BottomColor = System.Drawing.Color.Black
        Me.Label283.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.LeftColor = System.Drawing.Color.Black
        Me.Label283.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.RightColor = System.Drawing.Color.Black
        Me.Label283.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.TopColor = System.Drawing.Color.Black
        Me.Label283.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Height = 0.1458333!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 1.29448!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label283.Text = "1 + n"
        Me.Label283.Top = 21.34374!
        Me.Label283.Width = 0.9174687!
        '
        'Label284
        '
        Me.Label284.Border.BottomColor = System.Drawing.Color.Black
        Me.Label284.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.LeftColor = System.Drawing.Color.Black
        Me.Label284.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.RightColor = System.Drawing.Color.Black
        Me.Label284.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.TopColor = System.Drawing.Color.Black
        Me.Label284.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Height = 0.1458333!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 2.299289!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label284.Text = "="
        Me.Label284.Top = 21.42869!
        Me.Label284.Width = 0.1017631!
        '
        'Line62
        '
        Me.Line62.Border.BottomColor = System.Drawing.Color.Black
        Me.Line62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.LeftColor = System.Drawing.Color.Black
        Me.Line62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.RightColor = System.Drawing.Color.Black
        Me.Line62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.TopColor = System.Drawing.Color.Black
        Me.Line62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Height = 0!
        Me.Line62.Left = 2.46875!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 21.46874!
        Me.Line62.Width = 2.302083!
        Me.Line62.X1 = 2.46875!
        Me.Line62.X2 = 4.770833!
        Me.Line62.Y1 = 21.46874!
        Me.Line62.Y2 = 21.46874!
        '
        'Line63
        '
        Me.Line63.Border.BottomColor = System.Drawing.Color.Black
        Me.Line63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.LeftColor = System.Drawing.Color.Black
        Me.Line63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.RightColor = System.Drawing.Color.Black
        Me.Line63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.TopColor = System.Drawing.Color.Black
        Me.Line63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Height = 0.15625!
        Me.Line63.Left = 2.483974!
        Me.Line63.LineWeight = 1.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Top = 21.50721!
        Me.Line63.Width = 0.0625!
        Me.Line63.X1 = 2.546474!
        Me.Line63.X2 = 2.483974!
        Me.Line63.Y1 = 21.50721!
        Me.Line63.Y2 = 21.66346!
        '
        'Line64
        '
        Me.Line64.Border.BottomColor = System.Drawing.Color.Black
        Me.Line64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.LeftColor = System.Drawing.Color.Black
        Me.Line64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.RightColor = System.Drawing.Color.Black
        Me.Line64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.TopColor = System.Drawing.Color.Black
        Me.Line64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Height = 0!
        Me.Line64.Left = 2.54667!
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Top = 21.50738!
        Me.Line64.Width = 2.122991!
        Me.Line64.X1 = 2.54667!
        Me.Line64.X2 = 4.669661!
        Me.Line64.Y1 = 21.50738!
        Me.Line64.Y2 = 21.50738!
        '
        'Line65
        '
        Me.Line65.Border.BottomColor = System.Drawing.Color.Black
        Me.Line65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.LeftColor = System.Drawing.Color.Black
        Me.Line65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.RightColor = System.Drawing.Color.Black
        Me.Line65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.TopColor = System.Drawing.Color.Black
        Me.Line65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Height = 0.04166985!
        Me.Line65.Left = 2.46835!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Top = 21.61659!
        Me.Line65.Width = 0.015625!
        Me.Line65.X1 = 2.46835!
        Me.Line65.X2 = 2.483975!
        Me.Line65.Y1 = 21.61659!
        Me.Line65.Y2 = 21.65826!
        '
        'Line66
        '
        Me.Line66.Border.BottomColor = System.Drawing.Color.Black
        Me.Line66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.LeftColor = System.Drawing.Color.Black
        Me.Line66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.RightColor = System.Drawing.Color.Black
        Me.Line66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.TopColor = System.Drawing.Color.Black
        Me.Line66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Height = 0.02371025!
        Me.Line66.Left = 2.456733!
        Me.Line66.LineWeight = 1.0!
        Me.Line66.Name = "Line66"
        Me.Line66.Top = 21.61491!
        Me.Line66.Width = 0.01264095!
        Me.Line66.X1 = 2.456733!
        Me.Line66.X2 = 2.469374!
        Me.Line66.Y1 = 21.63862!
        Me.Line66.Y2 = 21.61491!
        '
        'Label285
        '
        Me.Label285.Border.BottomColor = System.Drawing.Color.Black
        Me.Label285.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.LeftColor = System.Drawing.Color.Black
        Me.Label285.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.RightColor = System.Drawing.Color.Black
        Me.Label285.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.TopColor = System.Drawing.Color.Black
        Me.Label285.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Height = 0.1458333!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 2.586147!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label285.Text = "1 + 3 ×"
        Me.Label285.Top = 21.54166!
        Me.Label285.Width = 0.5528854!
        '
        'Label286
        '
        Me.Label286.Border.BottomColor = System.Drawing.Color.Black
        Me.Label286.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.LeftColor = System.Drawing.Color.Black
        Me.Label286.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.RightColor = System.Drawing.Color.Black
        Me.Label286.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.TopColor = System.Drawing.Color.Black
        Me.Label286.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Height = 0.1354166!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.527239!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label286.Text = "2"
        Me.Label286.Top = 21.52243!
        Me.Label286.Width = 0.1041667!
        '
        'd_2_nsaku3
        '
        Me.d_2_nsaku3.Border.BottomColor = System.Drawing.Color.Black
        Me.d_2_nsaku3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku3.Border.LeftColor = System.Drawing.Color.Black
        Me.d_2_nsaku3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku3.Border.RightColor = System.Drawing.Color.Black
        Me.d_2_nsaku3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku3.Border.TopColor = System.Drawing.Color.Black
        Me.d_2_nsaku3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku3.Height = 0.1458333!
        Me.d_2_nsaku3.HyperLink = Nothing
        Me.d_2_nsaku3.Left = 3.20073!
        Me.d_2_nsaku3.Name = "d_2_nsaku3"
        Me.d_2_nsaku3.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku3.Text = "d_2_nsaku3"
        Me.d_2_nsaku3.Top = 21.31249!
        Me.d_2_nsaku3.Width = 0.9174687!
        '
        'd_2_nsaku1
        '
        Me.d_2_nsaku1.Border.BottomColor = System.Drawing.Color.Black
        Me.d_2_nsaku1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku1.Border.LeftColor = System.Drawing.Color.Black
        Me.d_2_nsaku1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku1.Border.RightColor = System.Drawing.Color.Black
        Me.d_2_nsaku1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku1.Border.TopColor = System.Drawing.Color.Black
        Me.d_2_nsaku1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku1.Height = 0.1458333!
        Me.d_2_nsaku1.HyperLink = Nothing
        Me.d_2_nsaku1.Left = 3.13823!
        Me.d_2_nsaku1.Name = "d_2_nsaku1"
        Me.d_2_nsaku1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku1.Text = "d_2_nsaku1"
        Me.d_2_nsaku1.Top = 21.54166!
        Me.d_2_nsaku1.Width = 0.4903854!
        '
        'Label288
        '
        Me.Label288.Border.BottomColor = System.Drawing.Color.Black
        Me.Label288.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.LeftColor = System.Drawing.Color.Black
        Me.Label288.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.RightColor = System.Drawing.Color.Black
        Me.Label288.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.TopColor = System.Drawing.Color.Black
        Me.Label288.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Height = 0.1458333!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 3.606981!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label288.Text = "+ 3 ×"
        Me.Label288.Top = 21.54166!
        Me.Label288.Width = 0.469552!
        '
        'd_2_nsaku2
        '
        Me.d_2_nsaku2.Border.BottomColor = System.Drawing.Color.Black
        Me.d_2_nsaku2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku2.Border.LeftColor = System.Drawing.Color.Black
        Me.d_2_nsaku2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku2.Border.RightColor = System.Drawing.Color.Black
        Me.d_2_nsaku2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku2.Border.TopColor = System.Drawing.Color.Black
        Me.d_2_nsaku2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_nsaku2.Height = 0.1458333!
        Me.d_2_nsaku2.HyperLink = Nothing
        Me.d_2_nsaku2.Left = 4.07573!
        Me.d_2_nsaku2.Name = "d_2_nsaku2"
        Me.d_2_nsaku2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku2.Text = "d_2_nsaku2"
        Me.d_2_nsaku2.Top = 21.54166!
        Me.d_2_nsaku2.Width = 0.438302!
        '
        'Label289
        '
        Me.Label289.Border.BottomColor = System.Drawing.Color.Black
        Me.Label289.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.LeftColor = System.Drawing.Color.Black
        Me.Label289.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.RightColor = System.Drawing.Color.Black
        Me.Label289.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.TopColor = System.Drawing.Color.Black
        Me.Label289.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Height = 0.1458333!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 4.830538!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label289.Text = "="
        Me.Label289.Top = 21.39744!
        Me.Label289.Width = 0.1642631!
        '
        'Label287
        '
        Me.Label287.Border.BottomColor = System.Drawing.Color.Black
        Me.Label287.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.LeftColor = System.Drawing.Color.Black
        Me.Label287.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.RightColor = System.Drawing.Color.Black
        Me.Label287.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.TopColor = System.Drawing.Color.Black
        Me.Label287.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Height = 0.1458333!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 0.6694806!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label287.Text = "e) 当値垂下比"
        Me.Label287.Top = 21.83333!
        Me.Label287.Width = 0.9174687!
        '
        'Label290
        '
        Me.Label290.Border.BottomColor = System.Drawing.Color.Black
        Me.Label290.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label290.Border.LeftColor = System.Drawing.Color.Black
        Me.Label290.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label290.Border.RightColor = System.Drawing.Color.Black
        Me.Label290.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label290.Border.TopColor = System.Drawing.Color.Black
        Me.Label290.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label290.Height = 0.1458333!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 0.8048973!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label290.Text = "S  = S ・ Z  ="
        Me.Label290.Top = 22.04166!
        Me.Label290.Width = 0.9174687!
        '
        'Label291
        '
        Me.Label291.Border.BottomColor = System.Drawing.Color.Black
        Me.Label291.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label291.Border.LeftColor = System.Drawing.Color.Black
        Me.Label291.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label291.Border.RightColor = System.Drawing.Color.Black
        Me.Label291.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label291.Border.TopColor = System.Drawing.Color.Black
        Me.Label291.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label291.Height = 0.1249999!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.8950324!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label291.Text = "1"
        Me.Label291.Top = 22.08814!
        Me.Label291.Width = 0.07291671!
        '
        'Label292
        '
        Me.Label292.Border.BottomColor = System.Drawing.Color.Black
        Me.Label292.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label292.Border.LeftColor = System.Drawing.Color.Black
        Me.Label292.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label292.Border.RightColor = System.Drawing.Color.Black
        Me.Label292.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label292.Border.TopColor = System.Drawing.Color.Black
        Me.Label292.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label292.Height = 0.09374993!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 1.530449!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label292.Text = "1"
        Me.Label292.Top = 22.09855!
        Me.Label292.Width = 0.06250004!
        '
        'e_2_s1
        '
        Me.e_2_s1.Border.BottomColor = System.Drawing.Color.Black
        Me.e_2_s1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_2_s1.Border.LeftColor = System.Drawing.Color.Black
        Me.e_2_s1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_2_s1.Border.RightColor = System.Drawing.Color.Black
        Me.e_2_s1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_2_s1.Border.TopColor = System.Drawing.Color.Black
        Me.e_2_s1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_2_s1.Height = 0.1458333!
        Me.e_2_s1.HyperLink = Nothing
        Me.e_2_s1.Left = 1.721564!
        Me.e_2_s1.Name = "e_2_s1"
        Me.e_2_s1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.e_2_s1.Text = "e_2_s1"
        Me.e_2_s1.Top = 22.04166!
        Me.e_2_s1.Width = 4.771635!
        '
        'Label293
        '
        Me.Label293.Border.BottomColor = System.Drawing.Color.Black
        Me.Label293.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label293.Border.LeftColor = System.Drawing.Color.Black
        Me.Label293.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label293.Border.RightColor = System.Drawing.Color.Black
        Me.Label293.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label293.Border.TopColor = System.Drawing.Color.Black
        Me.Label293.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label293.Height = 0.1458333!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 0.6694806!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label293.Text = "f) 最大張力係数"
        Me.Label293.Top = 22.24999!
        Me.Label293.Width = 1.104969!
        '
        'Label294
        '
        Me.Label294.Border.BottomColor = System.Drawing.Color.Black
        Me.Label294.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.LeftColor = System.Drawing.Color.Black
        Me.Label294.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.RightColor = System.Drawing.Color.Black
        Me.Label294.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.TopColor = System.Drawing.Color.Black
        Me.Label294.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Height = 0.1458333!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 0.8048973!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label294.Text = "φ　="
        Me.Label294.Top = 22.60416!
        Me.Label294.Width = 0.3862187!
        '
        'Label295
        '
        Me.Label295.Border.BottomColor = System.Drawing.Color.Black
        Me.Label295.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.LeftColor = System.Drawing.Color.Black
        Me.Label295.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.RightColor = System.Drawing.Color.Black
        Me.Label295.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.TopColor = System.Drawing.Color.Black
        Me.Label295.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Height = 0.1249999!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 0.9471157!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label295.Text = "1"
        Me.Label295.Top = 22.67147!
        Me.Label295.Width = 0.07291671!
        '
        'Line67
        '
        Me.Line67.Border.BottomColor = System.Drawing.Color.Black
        Me.Line67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line67.Border.LeftColor = System.Drawing.Color.Black
        Me.Line67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line67.Border.RightColor = System.Drawing.Color.Black
        Me.Line67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line67.Border.TopColor = System.Drawing.Color.Black
        Me.Line67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line67.Height = 0!
        Me.Line67.Left = 1.25!
        Me.Line67.LineWeight = 1.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Top = 22.6875!
        Me.Line67.Width = 1.479166!
        Me.Line67.X1 = 1.25!
        Me.Line67.X2 = 2.729166!
        Me.Line67.Y1 = 22.6875!
        Me.Line67.Y2 = 22.6875!
        '
        'Line72
        '
        Me.Line72.Border.BottomColor = System.Drawing.Color.Black
        Me.Line72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line72.Border.LeftColor = System.Drawing.Color.Black
        Me.Line72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line72.Border.RightColor = System.Drawing.Color.Black
        Me.Line72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line72.Border.TopColor = System.Drawing.Color.Black
        Me.Line72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line72.Height = 0!
        Me.Line72.Left = 1.442503!
        Me.Line72.LineWeight = 1.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Top = 22.49696!
        Me.Line72.Width = 1.122992!
        Me.Line72.X1 = 1.442503!
        Me.Line72.X2 = 2.565495!
        Me.Line72.Y1 = 22.49696!
        Me.Line72.Y2 = 22.49696!
        '
        'Line73
        '
        Me.Line73.Border.BottomColor = System.Drawing.Color.Black
        Me.Line73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line73.Border.LeftColor = System.Drawing.Color.Black
        Me.Line73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line73.Border.RightColor = System.Drawing.Color.Black
        Me.Line73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line73.Border.TopColor = System.Drawing.Color.Black
        Me.Line73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line73.Height = 0.15625!
        Me.Line73.Left = 1.379806!
        Me.Line73.LineWeight = 1.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Top = 22.49679!
        Me.Line73.Width = 0.0625!
        Me.Line73.X1 = 1.442306!
        Me.Line73.X2 = 1.379806!
        Me.Line73.Y1 = 22.49679!
        Me.Line73.Y2 = 22.65304!
        '
        'Line74
        '
        Me.Line74.Border.BottomColor = System.Drawing.Color.Black
        Me.Line74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line74.Border.LeftColor = System.Drawing.Color.Black
        Me.Line74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line74.Border.RightColor = System.Drawing.Color.Black
        Me.Line74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line74.Border.TopColor = System.Drawing.Color.Black
        Me.Line74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line74.Height = 0.04166985!
        Me.Line74.Left = 1.364183!
        Me.Line74.LineWeight = 1.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Top = 22.60617!
        Me.Line74.Width = 0.015625!
        Me.Line74.X1 = 1.364183!
        Me.Line74.X2 = 1.379808!
        Me.Line74.Y1 = 22.60617!
        Me.Line74.Y2 = 22.64784!
        '
        'Line75
        '
        Me.Line75.Border.BottomColor = System.Drawing.Color.Black
        Me.Line75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.LeftColor = System.Drawing.Color.Black
        Me.Line75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.RightColor = System.Drawing.Color.Black
        Me.Line75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.TopColor = System.Drawing.Color.Black
        Me.Line75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Height = 0.02371025!
        Me.Line75.Left = 1.352565!
        Me.Line75.LineWeight = 1.0!
        Me.Line75.Name = "Line75"
        Me.Line75.Top = 22.60449!
        Me.Line75.Width = 0.01264191!
        Me.Line75.X1 = 1.352565!
        Me.Line75.X2 = 1.365207!
        Me.Line75.Y1 = 22.6282!
        Me.Line75.Y2 = 22.60449!
        '
        'Label296
        '
        Me.Label296.Border.BottomColor = System.Drawing.Color.Black
        Me.Label296.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.LeftColor = System.Drawing.Color.Black
        Me.Label296.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.RightColor = System.Drawing.Color.Black
        Me.Label296.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.TopColor = System.Drawing.Color.Black
        Me.Label296.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Height = 0.1458333!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 1.461147!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label296.Text = "1 + (4S  + tanα)"
        Me.Label296.Top = 22.52083!
        Me.Label296.Width = 1.125802!
        '
        'Label297
        '
        Me.Label297.Border.BottomColor = System.Drawing.Color.Black
        Me.Label297.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.LeftColor = System.Drawing.Color.Black
        Me.Label297.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.RightColor = System.Drawing.Color.Black
        Me.Label297.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.TopColor = System.Drawing.Color.Black
        Me.Label297.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Height = 0.09374993!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 1.915865!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label297.Text = "1"
        Me.Label297.Top = 22.5673!
        Me.Label297.Width = 0.06250004!
        '
        'Label298
        '
        Me.Label298.Border.BottomColor = System.Drawing.Color.Black
        Me.Label298.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.LeftColor = System.Drawing.Color.Black
        Me.Label298.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.RightColor = System.Drawing.Color.Black
        Me.Label298.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.TopColor = System.Drawing.Color.Black
        Me.Label298.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Height = 0.1145833!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 2.55849!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label298.Text = "2"
        Me.Label298.Top = 22.51201!
        Me.Label298.Width = 0.08333337!
        '
        'Label299
        '
        Me.Label299.Border.BottomColor = System.Drawing.Color.Black
        Me.Label299.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.LeftColor = System.Drawing.Color.Black
        Me.Label299.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.RightColor = System.Drawing.Color.Black
        Me.Label299.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.TopColor = System.Drawing.Color.Black
        Me.Label299.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Height = 0.1458333!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 1.534064!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label299.Text = "8S"
        Me.Label299.Top = 22.71874!
        Me.Label299.Width = 0.9174687!
        '
        'Label300
        '
        Me.Label300.Border.BottomColor = System.Drawing.Color.Black
        Me.Label300.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.LeftColor = System.Drawing.Color.Black
        Me.Label300.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.RightColor = System.Drawing.Color.Black
        Me.Label300.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.TopColor = System.Drawing.Color.Black
        Me.Label300.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Height = 0.1145833!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 2.061699!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label300.Text = "1"
        Me.Label300.Top = 22.76522!
        Me.Label300.Width = 0.08333337!
        '
        'Label301
        '
        Me.Label301.Border.BottomColor = System.Drawing.Color.Black
        Me.Label301.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.LeftColor = System.Drawing.Color.Black
        Me.Label301.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.RightColor = System.Drawing.Color.Black
        Me.Label301.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.TopColor = System.Drawing.Color.Black
        Me.Label301.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Height = 0.1458333!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 2.768039!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label301.Text = "="
        Me.Label301.Top = 22.62661!
        Me.Label301.Width = 0.1017631!
        '
        'Line68
        '
        Me.Line68.Border.BottomColor = System.Drawing.Color.Black
        Me.Line68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line68.Border.LeftColor = System.Drawing.Color.Black
        Me.Line68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line68.Border.RightColor = System.Drawing.Color.Black
        Me.Line68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line68.Border.TopColor = System.Drawing.Color.Black
        Me.Line68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line68.Height = 0!
        Me.Line68.Left = 2.895833!
        Me.Line68.LineWeight = 1.0!
        Me.Line68.Name = "Line68"
        Me.Line68.Top = 22.69791!
        Me.Line68.Width = 2.427083!
        Me.Line68.X1 = 2.895833!
        Me.Line68.X2 = 5.322916!
        Me.Line68.Y1 = 22.69791!
        Me.Line68.Y2 = 22.69791!
        '
        'Line69
        '
        Me.Line69.Border.BottomColor = System.Drawing.Color.Black
        Me.Line69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line69.Border.LeftColor = System.Drawing.Color.Black
        Me.Line69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line69.Border.RightColor = System.Drawing.Color.Black
        Me.Line69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line69.Border.TopColor = System.Drawing.Color.Black
        Me.Line69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line69.Height = 0!
        Me.Line69.Left = 3.057087!
        Me.Line69.LineWeight = 1.0!
        Me.Line69.Name = "Line69"
        Me.Line69.Top = 22.48655!
        Me.Line69.Width = 2.258408!
        Me.Line69.X1 = 3.057087!
        Me.Line69.X2 = 5.315495!
        Me.Line69.Y1 = 22.48655!
        Me.Line69.Y2 = 22.48655!
        '
        'Line70
        '
        Me.Line70.Border.BottomColor = System.Drawing.Color.Black
        Me.Line70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line70.Border.LeftColor = System.Drawing.Color.Black
        Me.Line70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line70.Border.RightColor = System.Drawing.Color.Black
        Me.Line70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line70.Border.TopColor = System.Drawing.Color.Black
        Me.Line70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line70.Height = 0.15625!
        Me.Line70.Left = 2.99439!
        Me.Line70.LineWeight = 1.0!
        Me.Line70.Name = "Line70"
        Me.Line70.Top = 22.48637!
        Me.Line70.Width = 0.0625!
        Me.Line70.X1 = 3.05689!
        Me.Line70.X2 = 2.99439!
        Me.Line70.Y1 = 22.48637!
        Me.Line70.Y2 = 22.64262!
        '
        'Line71
        '
        Me.Line71.Border.BottomColor = System.Drawing.Color.Black
        Me.Line71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.LeftColor = System.Drawing.Color.Black
        Me.Line71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.RightColor = System.Drawing.Color.Black
        Me.Line71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.TopColor = System.Drawing.Color.Black
        Me.Line71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Height = 0.04166985!
        Me.Line71.Left = 2.978766!
        Me.Line71.LineWeight = 1.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Top = 22.59576!
        Me.Line71.Width = 0.015625!
        Me.Line71.X1 = 2.978766!
        Me.Line71.X2 = 2.994391!
        Me.Line71.Y1 = 22.59576!
        Me.Line71.Y2 = 22.63743!
        '
        'Line76
        '
        Me.Line76.Border.BottomColor = System.Drawing.Color.Black
        Me.Line76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
