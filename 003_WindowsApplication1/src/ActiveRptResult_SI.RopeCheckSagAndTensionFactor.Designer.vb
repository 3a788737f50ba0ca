Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Line65.Border.RightColor = System.Drawing.Color.Black
        Me.Line65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.TopColor = System.Drawing.Color.Black
        Me.Line65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Height = 0.04166985!
        Me.Line65.Left = 2.447517!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Top = 20.31451!
        Me.Line65.Width = 0.015625!
        Me.Line65.X1 = 2.447517!
        Me.Line65.X2 = 2.463142!
        Me.Line65.Y1 = 20.31451!
        Me.Line65.Y2 = 20.35618!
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
        Me.Line66.Left = 2.435899!
        Me.Line66.LineWeight = 1.0!
        Me.Line66.Name = "Line66"
        Me.Line66.Top = 20.31283!
        Me.Line66.Width = 0.01264191!
        Me.Line66.X1 = 2.435899!
        Me.Line66.X2 = 2.448541!
        Me.Line66.Y1 = 20.33654!
        Me.Line66.Y2 = 20.31283!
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
        Me.Label285.Left = 2.565314!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label285.Text = "1 + 3 ×"
        Me.Label285.Top = 20.23958!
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
        Me.Label286.Left = 4.506406!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label286.Text = "2"
        Me.Label286.Top = 20.22035!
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
        Me.d_2_nsaku3.Left = 3.179897!
        Me.d_2_nsaku3.Name = "d_2_nsaku3"
        Me.d_2_nsaku3.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku3.Text = "d_2_nsaku3"
        Me.d_2_nsaku3.Top = 20.02083!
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
        Me.d_2_nsaku1.Left = 3.117397!
        Me.d_2_nsaku1.Name = "d_2_nsaku1"
        Me.d_2_nsaku1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku1.Text = "d_2_nsaku1"
        Me.d_2_nsaku1.Top = 20.23958!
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
        Me.Label288.Left = 3.586148!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label288.Text = "+ 3 ×"
        Me.Label288.Top = 20.23958!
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
        Me.d_2_nsaku2.Left = 4.054897!
        Me.d_2_nsaku2.Name = "d_2_nsaku2"
        Me.d_2_nsaku2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_nsaku2.Text = "d_2_nsaku2"
        Me.d_2_nsaku2.Top = 20.23958!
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
        Me.Label289.Left = 4.809705!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label289.Text = "="
        Me.Label289.Top = 20.09536!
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
        Me.Label287.Left = 0.6486473!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label287.Text = "e) 当値垂下比"
        Me.Label287.Top = 20.53125!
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
        Me.Label290.Left = 0.784064!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label290.Text = "S  = S ・ Z  ="
        Me.Label290.Top = 20.73958!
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
        Me.Label291.Left = 0.8741991!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label291.Text = "1"
        Me.Label291.Top = 20.78606!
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
        Me.Label292.Left = 1.509616!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label292.Text = "1"
        Me.Label292.Top = 20.79647!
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
        Me.e_2_s1.Left = 1.700731!
        Me.e_2_s1.Name = "e_2_s1"
        Me.e_2_s1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.e_2_s1.Text = "e_2_s1"
        Me.e_2_s1.Top = 20.73958!
        Me.e_2_s1.Width = 4.959135!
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
        Me.Label293.Left = 0.6486473!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label293.Text = "f) 最大張力係数"
        Me.Label293.Top = 20.94791!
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
        Me.Label294.Left = 0.784064!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label294.Text = "φ　="
        Me.Label294.Top = 21.30208!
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
        Me.Label295.Left = 0.9262824!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label295.Text = "1"
        Me.Label295.Top = 21.36939!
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
        Me.Line67.Height = 0.0!
        Me.Line67.Left = 1.229167!
        Me.Line67.LineWeight = 1.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Top = 21.38542!
        Me.Line67.Width = 1.479166!
        Me.Line67.X1 = 1.229167!
        Me.Line67.X2 = 2.708333!
        Me.Line67.Y1 = 21.38542!
        Me.Line67.Y2 = 21.38542!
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
        Me.Line72.Height = 0.0!
        Me.Line72.Left = 1.42167!
        Me.Line72.LineWeight = 1.0!
        Me.Line72.Name = "Line72"
        Me.Line72.Top = 21.19488!
        Me.Line72.Width = 1.122991!
        Me.Line72.X1 = 1.42167!
        Me.Line72.X2 = 2.544661!
        Me.Line72.Y1 = 21.19488!
        Me.Line72.Y2 = 21.19488!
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
        Me.Line73.Left = 1.358973!
        Me.Line73.LineWeight = 1.0!
        Me.Line73.Name = "Line73"
        Me.Line73.Top = 21.19471!
        Me.Line73.Width = 0.0625!
        Me.Line73.X1 = 1.421473!
        Me.Line73.X2 = 1.358973!
        Me.Line73.Y1 = 21.19471!
        Me.Line73.Y2 = 21.35096!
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
        Me.Line74.Left = 1.34335!
        Me.Line74.LineWeight = 1.0!
        Me.Line74.Name = "Line74"
        Me.Line74.Top = 21.30409!
        Me.Line74.Width = 0.015625!
        Me.Line74.X1 = 1.34335!
        Me.Line74.X2 = 1.358975!
        Me.Line74.Y1 = 21.30409!
        Me.Line74.Y2 = 21.34576!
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
        Me.Line75.Left = 1.331732!
        Me.Line75.LineWeight = 1.0!
        Me.Line75.Name = "Line75"
        Me.Line75.Top = 21.30241!
        Me.Line75.Width = 0.01264191!
        Me.Line75.X1 = 1.331732!
        Me.Line75.X2 = 1.344374!
        Me.Line75.Y1 = 21.32612!
        Me.Line75.Y2 = 21.30241!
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
        Me.Label296.Left = 1.440314!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label296.Text = "1 + (4S  + tanα)"
        Me.Label296.Top = 21.21875!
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
        Me.Label297.Left = 1.895032!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label297.Text = "1"
        Me.Label297.Top = 21.26522!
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
        Me.Label298.Left = 2.537656!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label298.Text = "2"
        Me.Label298.Top = 21.20993!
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
        Me.Label299.Left = 1.513231!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label299.Text = "8S"
        Me.Label299.Top = 21.41666!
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
        Me.Label300.Left = 2.040866!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label300.Text = "1"
        Me.Label300.Top = 21.46314!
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
        Me.Label301.Left = 2.747205!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label301.Text = "="
        Me.Label301.Top = 21.32453!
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
        Me.Line68.Height = 0.0!
        Me.Line68.Left = 2.875!
        Me.Line68.LineWeight = 1.0!
        Me.Line68.Name = "Line68"
        Me.Line68.Top = 21.39583!
        Me.Line68.Width = 2.427083!
        Me.Line68.X1 = 2.875!
        Me.Line68.X2 = 5.302083!
        Me.Line68.Y1 = 21.39583!
        Me.Line68.Y2 = 21.39583!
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
        Me.Line69.Height = 0.0!
        Me.Line69.Left = 3.036254!
        Me.Line69.LineWeight = 1.0!
        Me.Line69.Name = "Line69"
        Me.Line69.Top = 21.18447!
        Me.Line69.Width = 2.195907!
        Me.Line69.X1 = 3.036254!
        Me.Line69.X2 = 5.232161!
        Me.Line69.Y1 = 21.18447!
        Me.Line69.Y2 = 21.18447!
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
        Me.Line70.Left = 2.973557!
        Me.Line70.LineWeight = 1.0!
        Me.Line70.Name = "Line70"
        Me.Line70.Top = 21.18429!
        Me.Line70.Width = 0.0625!
        Me.Line70.X1 = 3.036057!
        Me.Line70.X2 = 2.973557!
        Me.Line70.Y1 = 21.18429!
        Me.Line70.Y2 = 21.34054!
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
        Me.Line71.Left = 2.957933!
        Me.Line71.LineWeight = 1.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Top = 21.29368!
        Me.Line71.Width = 0.015625!
        Me.Line71.X1 = 2.957933!
        Me.Line71.X2 = 2.973558!
        Me.Line71.Y1 = 21.29368!
        Me.Line71.Y2 = 21.33535!
        '
        'Line76
        '
        Me.Line76.Border.BottomColor = System.Drawing.Color.Black
        Me.Line76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.LeftColor = System.Drawing.Color.Black
        Me.Line76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.RightColor = System.Drawing.Color.Black
        Me.Line76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.TopColor = System.Drawing.Color.Black
        Me.Line76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Height = 0.02371025!
        Me.Line76.Left = 2.946315!
        Me.Line76.LineWeight = 1.0!
        Me.Line76.Name = "Line76"
        Me.Line76.Top = 21.292!
        Me.Line76.Width = 0.01264286!
        Me.Line76.X1 = 2.946315!
        Me.Line76.X2 = 2.958958!
        Me.Line76.Y1 = 21.31571!
        Me.Line76.Y2 = 21.292!
        '
        'Label302
        '
        Me.Label302.Border.BottomColor = System.Drawing.Color.Black
        Me.Label302.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.LeftColor = System.Drawing.Color.Black
        Me.Label302.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.RightColor = System.Drawing.Color.Black
        Me.Label302.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.TopColor = System.Drawing.Color.Black
        Me.Label302.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Height = 0.1458333!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 3.044481!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label302.Text = "1 + (4 × "
        Me.Label302.Top = 21.23958!
        Me.Label302.Width = 0.625802!
        '
        'f_2_ssaku1
        '
        Me.f_2_ssaku1.Border.BottomColor = System.Drawing.Color.Black
        Me.f_2_ssaku1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku1.Border.LeftColor = System.Drawing.Color.Black
        Me.f_2_ssaku1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku1.Border.RightColor = System.Drawing.Color.Black
        Me.f_2_ssaku1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku1.Border.TopColor = System.Drawing.Color.Black
        Me.f_2_ssaku1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku1.Height = 0.1458333!
        Me.f_2_ssaku1.HyperLink = Nothing
        Me.f_2_ssaku1.Left = 3.669481!
        Me.f_2_ssaku1.Name = "f_2_ssaku1"
        Me.f_2_ssaku1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.f_2_ssaku1.Text = "f_2_ssaku1"
        Me.f_2_ssaku1.Top = 21.23958!
        Me.f_2_ssaku1.Width = 0.500802!
        '
        'Label303
        '
        Me.Label303.Border.BottomColor = System.Drawing.Color.Black
        Me.Label303.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.LeftColor = System.Drawing.Color.Black
        Me.Label303.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.RightColor = System.Drawing.Color.Black
        Me.Label303.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.TopColor = System.Drawing.Color.Black
        Me.Label303.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Height = 0.1458333!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 4.169481!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label303.Text = "+ tan("
        Me.Label303.Top = 21.23958!
        Me.Label303.Width = 0.4174687!
        '
        'f_2_arufa1
        '
        Me.f_2_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.f_2_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.f_2_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.f_2_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.f_2_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_arufa1.Height = 0.1458333!
        Me.f_2_arufa1.HyperLink = Nothing
        Me.f_2_arufa1.Left = 4.586147!
        Me.f_2_arufa1.Name = "f_2_arufa1"
        Me.f_2_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.f_2_arufa1.Text = "f_2_arufa1"
        Me.f_2_arufa1.Top = 21.23958!
        Me.f_2_arufa1.Width = 0.469552!
        '
        'Label305
        '
        Me.Label305.Border.BottomColor = System.Drawing.Color.Black
        Me.Label305.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.LeftColor = System.Drawing.Color.Black
        Me.Label305.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.RightColor = System.Drawing.Color.Black
        Me.Label305.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.TopColor = System.Drawing.Color.Black
        Me.Label305.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Height = 0.1458333!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 5.054897!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label305.Text = "))"
        Me.Label305.Top = 21.23958!
        Me.Label305.Width = 0.1778854!
        '
        'Label306
        '
        Me.Label306.Border.BottomColor = System.Drawing.Color.Black
        Me.Label306.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.LeftColor = System.Drawing.Color.Black
        Me.Label306.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.RightColor = System.Drawing.Color.Black
        Me.Label306.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.TopColor = System.Drawing.Color.Black
        Me.Label306.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Height = 0.1354166!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 5.193905!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label306.Text = "2"
        Me.Label306.Top = 21.22035!
        Me.Label306.Width = 0.1041667!
        '
        'f_2_ssaku2
        '
        Me.f_2_ssaku2.Border.BottomColor = System.Drawing.Color.Black
        Me.f_2_ssaku2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku2.Border.LeftColor = System.Drawing.Color.Black
        Me.f_2_ssaku2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku2.Border.RightColor = System.Drawing.Color.Black
        Me.f_2_ssaku2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku2.Border.TopColor = System.Drawing.Color.Black
        Me.f_2_ssaku2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku2.Height = 0.1458333!
        Me.f_2_ssaku2.HyperLink = Nothing
        Me.f_2_ssaku2.Left = 3.596564!
        Me.f_2_ssaku2.Name = "f_2_ssaku2"
        Me.f_2_ssaku2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.f_2_ssaku2.Text = "f_2_ssaku2"
        Me.f_2_ssaku2.Top = 21.42708!
    End Sub

End Class
