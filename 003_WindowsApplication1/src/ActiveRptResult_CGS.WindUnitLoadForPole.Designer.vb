Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Label160.Border.TopColor = System.Drawing.Color.Black
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Height = 0.1458333!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 0.9587434!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label160.Text = "T ="
        Me.Label160.Top = 8.055287!
        Me.Label160.Width = 0.3541664!
        '
        'Label161
        '
        Me.Label161.Border.BottomColor = System.Drawing.Color.Black
        Me.Label161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.LeftColor = System.Drawing.Color.Black
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.RightColor = System.Drawing.Color.Black
        Me.Label161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.TopColor = System.Drawing.Color.Black
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Height = 0.09374993!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 1.01362!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label161.Text = "0"
        Me.Label161.Top = 8.10577!
        Me.Label161.Width = 0.06250004!
        '
        'Label162
        '
        Me.Label162.Border.BottomColor = System.Drawing.Color.Black
        Me.Label162.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.LeftColor = System.Drawing.Color.Black
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.RightColor = System.Drawing.Color.Black
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.TopColor = System.Drawing.Color.Black
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Height = 0.1458333!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 1.314512!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label162.Text = "φ  ・W ="
        Me.Label162.Top = 8.048077!
        Me.Label162.Width = 0.6378205!
        '
        'Label163
        '
        Me.Label163.Border.BottomColor = System.Drawing.Color.Black
        Me.Label163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.LeftColor = System.Drawing.Color.Black
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.RightColor = System.Drawing.Color.Black
        Me.Label163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.TopColor = System.Drawing.Color.Black
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Height = 0.09374993!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 1.439102!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label163.Text = "0"
        Me.Label163.Top = 8.102562!
        Me.Label163.Width = 0.06250004!
        '
        'a_iv_t01
        '
        Me.a_iv_t01.Border.BottomColor = System.Drawing.Color.Black
        Me.a_iv_t01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iv_t01.Border.LeftColor = System.Drawing.Color.Black
        Me.a_iv_t01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iv_t01.Border.RightColor = System.Drawing.Color.Black
        Me.a_iv_t01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iv_t01.Border.TopColor = System.Drawing.Color.Black
        Me.a_iv_t01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iv_t01.Height = 0.1458333!
        Me.a_iv_t01.HyperLink = Nothing
        Me.a_iv_t01.Left = 1.945922!
        Me.a_iv_t01.Name = "a_iv_t01"
        Me.a_iv_t01.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_iv_t01.Text = ""
        Me.a_iv_t01.Top = 8.055287!
        Me.a_iv_t01.Width = 4.304487!
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0.34375!
        Me.Line29.Left = 4.174679!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 8.983173!
        Me.Line29.Width = 0.0!
        Me.Line29.X1 = 4.174679!
        Me.Line29.X2 = 4.174679!
        Me.Line29.Y1 = 8.983173!
        Me.Line29.Y2 = 9.326923!
        '
        'Line30
        '
        Me.Line30.Border.BottomColor = System.Drawing.Color.Black
        Me.Line30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.LeftColor = System.Drawing.Color.Black
        Me.Line30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.RightColor = System.Drawing.Color.Black
        Me.Line30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.TopColor = System.Drawing.Color.Black
        Me.Line30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Height = 0.0729208!
        Me.Line30.Left = 4.174679!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 8.910253!
        Me.Line30.Width = 0.04166842!
        Me.Line30.X1 = 4.174679!
        Me.Line30.X2 = 4.216347!
        Me.Line30.Y1 = 8.983173!
        Me.Line30.Y2 = 8.910253!
        '
        'Line31
        '
        Me.Line31.Border.BottomColor = System.Drawing.Color.Black
        Me.Line31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.LeftColor = System.Drawing.Color.Black
        Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.RightColor = System.Drawing.Color.Black
        Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.TopColor = System.Drawing.Color.Black
        Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Height = 0.06810856!
        Me.Line31.Left = 4.178685!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 9.327724!
        Me.Line31.Width = 0.04967976!
        Me.Line31.X1 = 4.228365!
        Me.Line31.X2 = 4.178685!
        Me.Line31.Y1 = 9.395833!
        Me.Line31.Y2 = 9.327724!
        '
        'Label165
        '
        Me.Label165.Border.BottomColor = System.Drawing.Color.Black
        Me.Label165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.LeftColor = System.Drawing.Color.Black
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.RightColor = System.Drawing.Color.Black
        Me.Label165.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.TopColor = System.Drawing.Color.Black
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Height = 0.145032!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 4.245602!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label165.Text = "W  ：主索1m当たりの重量　(kg/m)"
        Me.Label165.Top = 8.923884!
        Me.Label165.Width = 2.028846!
        '
        'Pw_Coment
        '
        Me.Pw_Coment.Border.BottomColor = System.Drawing.Color.Black
        Me.Pw_Coment.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pw_Coment.Border.LeftColor = System.Drawing.Color.Black
        Me.Pw_Coment.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pw_Coment.Border.RightColor = System.Drawing.Color.Black
        Me.Pw_Coment.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pw_Coment.Border.TopColor = System.Drawing.Color.Black
        Me.Pw_Coment.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Pw_Coment.Height = 0.1346153!
        Me.Pw_Coment.HyperLink = Nothing
        Me.Pw_Coment.Left = 4.245602!
        Me.Pw_Coment.Name = "Pw_Coment"
        Me.Pw_Coment.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Pw_Coment.Text = "Pw ：風圧荷重 20.3"
        Me.Pw_Coment.Top = 9.107373!
        Me.Pw_Coment.Width = 1.362179!
        '
        'Label167
        '
        Me.Label167.Border.BottomColor = System.Drawing.Color.Black
        Me.Label167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.LeftColor = System.Drawing.Color.Black
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.RightColor = System.Drawing.Color.Black
        Me.Label167.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.TopColor = System.Drawing.Color.Black
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Height = 0.1346153!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 4.245602!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label167.Text = "Ds ：主索直径 (mm)"
        Me.Label167.Top = 9.274833!
        Me.Label167.Width = 2.028846!
        '
        'Label168
        '
        Me.Label168.Border.BottomColor = System.Drawing.Color.Black
        Me.Label168.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.LeftColor = System.Drawing.Color.Black
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.RightColor = System.Drawing.Color.Black
        Me.Label168.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.TopColor = System.Drawing.Color.Black
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Height = 0.09374993!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 4.334136!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label168.Text = "0"
        Me.Label168.Top = 8.970353!
        Me.Label168.Width = 0.06250004!
        '
        'Label169
        '
        Me.Label169.Border.BottomColor = System.Drawing.Color.Black
        Me.Label169.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.LeftColor = System.Drawing.Color.Black
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.RightColor = System.Drawing.Color.Black
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.TopColor = System.Drawing.Color.Black
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Height = 0.1145833!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.027246!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label169.Text = "2"
        Me.Label169.Top = 9.053683!
        Me.Label169.Width = 0.07291671!
        '
        'Label173
        '
        Me.Label173.Border.BottomColor = System.Drawing.Color.Black
        Me.Label173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.LeftColor = System.Drawing.Color.Black
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.RightColor = System.Drawing.Color.Black
        Me.Label173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.Black
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Height = 0.1458333!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.7576216!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label173.Text = "ii)支柱強度検討用"
        Me.Label173.Top = 9.433494!
        Me.Label173.Width = 1.084135!
        '
        'Label170
        '
        Me.Label170.Border.BottomColor = System.Drawing.Color.Black
        Me.Label170.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.LeftColor = System.Drawing.Color.Black
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.RightColor = System.Drawing.Color.Black
        Me.Label170.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.TopColor = System.Drawing.Color.Black
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Height = 0.1666666!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.9451216!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label170.Text = "W ="
        Me.Label170.Top = 9.652244!
        Me.Label170.Width = 0.2475964!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.Black
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.Black
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.RightColor = System.Drawing.Color.Black
        Me.Label172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.Black
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.1249999!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 1.020832!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label172.Text = "2"
        Me.Label172.Top = 9.708333!
        Me.Label172.Width = 0.07291671!
        '
        'Line32
        '
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 1.304683!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 9.647603!
        Me.Line32.Width = 2.34174!
        Me.Line32.X1 = 1.304683!
        Me.Line32.X2 = 3.646423!
        Me.Line32.Y1 = 9.647603!
        Me.Line32.Y2 = 9.647603!
        '
        'Line33
        '
        Me.Line33.Border.BottomColor = System.Drawing.Color.Black
        Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.LeftColor = System.Drawing.Color.Black
        Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.RightColor = System.Drawing.Color.Black
        Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.TopColor = System.Drawing.Color.Black
        Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Height = 0.15625!
        Me.Line33.Left = 1.241987!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 9.647433!
        Me.Line33.Width = 0.0625!
        Me.Line33.X1 = 1.304487!
        Me.Line33.X2 = 1.241987!
        Me.Line33.Y1 = 9.647433!
        Me.Line33.Y2 = 9.803683!
        '
        'Line34
        '
        Me.Line34.Border.BottomColor = System.Drawing.Color.Black
        Me.Line34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.LeftColor = System.Drawing.Color.Black
        Me.Line34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.RightColor = System.Drawing.Color.Black
        Me.Line34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.TopColor = System.Drawing.Color.Black
        Me.Line34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Height = 0.0416708!
        Me.Line34.Left = 1.226363!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 9.756813!
        Me.Line34.Width = 0.015625!
        Me.Line34.X1 = 1.226363!
        Me.Line34.X2 = 1.241988!
        Me.Line34.Y1 = 9.756813!
        Me.Line34.Y2 = 9.798484!
        '
        'Line35
        '
        Me.Line35.Border.BottomColor = System.Drawing.Color.Black
        Me.Line35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.LeftColor = System.Drawing.Color.Black
        Me.Line35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.RightColor = System.Drawing.Color.Black
        Me.Line35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.TopColor = System.Drawing.Color.Black
        Me.Line35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Height = 0.0237093!
        Me.Line35.Left = 1.214743!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 9.755134!
        Me.Line35.Width = 0.01264393!
        Me.Line35.X1 = 1.214743!
        Me.Line35.X2 = 1.227387!
        Me.Line35.Y1 = 9.778843!
        Me.Line35.Y2 = 9.755134!
        '
        'Label171
        '
        Me.Label171.Border.BottomColor = System.Drawing.Color.Black
        Me.Label171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.LeftColor = System.Drawing.Color.Black
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.RightColor = System.Drawing.Color.Black
        Me.Label171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.TopColor = System.Drawing.Color.Black
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Height = 0.1666666!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 1.315314!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label171.Text = "(λs ・ W )  +  (Pw ・ Ds ・ 10   )"
        Me.Label171.Top = 9.688304!
        Me.Label171.Width = 2.30689!
        '
        'Label174
        '
        Me.Label174.Border.BottomColor = System.Drawing.Color.Black
        Me.Label174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.LeftColor = System.Drawing.Color.Black
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.RightColor = System.Drawing.Color.Black
        Me.Label174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.TopColor = System.Drawing.Color.Black
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Height = 0.1041666!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 1.892628!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label174.Text = "0"
        Me.Label174.Top = 9.733173!
        Me.Label174.Width = 0.06250004!
        '
        'Label175
        '
        Me.Label175.Border.BottomColor = System.Drawing.Color.Black
        Me.Label175.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.LeftColor = System.Drawing.Color.Black
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.RightColor = System.Drawing.Color.Black
        Me.Label175.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.TopColor = System.Drawing.Color.Black
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Height = 0.1249999!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 2.02163!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label175.Text = "2"
        Me.Label175.Top = 9.655444!
        Me.Label175.Width = 0.08333337!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.Black
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.LeftColor = System.Drawing.Color.Black
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.RightColor = System.Drawing.Color.Black
        Me.Label177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.TopColor = System.Drawing.Color.Black
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Height = 0.1458333!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.524835!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label177.Text = "2"
        Me.Label177.Top = 9.655444!
        Me.Label177.Width = 0.09375004!
        '
        'b_ii_w21
        '
        Me.b_ii_w21.Border.BottomColor = System.Drawing.Color.Black
        Me.b_ii_w21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_ii_w21.Border.LeftColor = System.Drawing.Color.Black
        Me.b_ii_w21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_ii_w21.Border.RightColor = System.Drawing.Color.Black
        Me.b_ii_w21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_ii_w21.Border.TopColor = System.Drawing.Color.Black
        Me.b_ii_w21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_ii_w21.Height = 0.1458333!
        Me.b_ii_w21.HyperLink = Nothing
        Me.b_ii_w21.Left = 1.20634!
        Me.b_ii_w21.Name = "b_ii_w21"
        Me.b_ii_w21.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_ii_w21.Text = "b_ii_w21"
        Me.b_ii_w21.Top = 10.19391!
        Me.b_ii_w21.Width = 0.3509614!
        '
        'Label178
        '
        Me.Label178.Border.BottomColor = System.Drawing.Color.Black
        Me.Label178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.LeftColor = System.Drawing.Color.Black
        Me.Label178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.RightColor = System.Drawing.Color.Black
        Me.Label178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.TopColor = System.Drawing.Color.Black
        Me.Label178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Height = 0.15625!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 3.727174!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label178.Text = "(λs ： ケーブルクレーン作業係数 1.05)"
        Me.Label178.Top = 10.37259!
        Me.Label178.Width = 2.589743!
        '
        'PageBreak3
        '
        Me.PageBreak3.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Height = 0.40625!
        Me.PageBreak3.Left = 0.0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.40625!)
        Me.PageBreak3.Top = 11.71394!
        Me.PageBreak3.Width = 6.5!
        '
        'Label179
        '
        Me.Label179.Border.BottomColor = System.Drawing.Color.Black
        Me.Label179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.LeftColor = System.Drawing.Color.Black
        Me.Label179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.RightColor = System.Drawing.Color.Black
        Me.Label179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.TopColor = System.Drawing.Color.Black
        Me.Label179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Height = 0.1458333!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.590955!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label179.Text = "c)キャレージ荷重"
        Me.Label179.Top = 11.79006!
        Me.Label179.Width = 1.096955!
        '
        'Label180
        '
        Me.Label180.Border.BottomColor = System.Drawing.Color.Black
        Me.Label180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.LeftColor = System.Drawing.Color.Black
        Me.Label180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.RightColor = System.Drawing.Color.Black
        Me.Label180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.TopColor = System.Drawing.Color.Black
        Me.Label180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Height = 0.1458333!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 0.8048973!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label180.Text = "i)主索強度検討用"
        Me.Label180.Top = 11.97917!
        Me.Label180.Width = 1.084135!
        '
        'Line36
        '
        Me.Line36.Border.BottomColor = System.Drawing.Color.Black
        Me.Line36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.LeftColor = System.Drawing.Color.Black
        Me.Line36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.RightColor = System.Drawing.Color.Black
        Me.Line36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.TopColor = System.Drawing.Color.Black
        Me.Line36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Height = 0.0!
        Me.Line36.Left = 1.317503!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 17.67404!
        Me.Line36.Width = 5.246883!
        Me.Line36.X1 = 1.317503!
        Me.Line36.X2 = 6.564386!
        Me.Line36.Y1 = 17.67404!
        Me.Line36.Y2 = 17.67404!
        '
        'Line37
        '
        Me.Line37.Border.BottomColor = System.Drawing.Color.Black
        Me.Line37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.LeftColor = System.Drawing.Color.Black
        Me.Line37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.RightColor = System.Drawing.Color.Black
        Me.Line37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.TopColor = System.Drawing.Color.Black
        Me.Line37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Height = 0.15625!
        Me.Line37.Left = 1.254807!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 17.67387!
        Me.Line37.Width = 0.0625!
        Me.Line37.X1 = 1.317307!
        Me.Line37.X2 = 1.254807!
        Me.Line37.Y1 = 17.67387!
        Me.Line37.Y2 = 17.83012!
        '
        'Line38
        '
        Me.Line38.Border.BottomColor = System.Drawing.Color.Black
        Me.Line38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.LeftColor = System.Drawing.Color.Black
        Me.Line38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.RightColor = System.Drawing.Color.Black
        Me.Line38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.TopColor = System.Drawing.Color.Black
        Me.Line38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Height = 0.04166985!
        Me.Line38.Left = 1.239183!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 17.78325!
        Me.Line38.Width = 0.015625!
        Me.Line38.X1 = 1.239183!
        Me.Line38.X2 = 1.254808!
        Me.Line38.Y1 = 17.78325!
        Me.Line38.Y2 = 17.82492!
        '
        'Line39
        '
        Me.Line39.Border.BottomColor = System.Drawing.Color.Black
        Me.Line39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.LeftColor = System.Drawing.Color.Black
        Me.Line39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.RightColor = System.Drawing.Color.Black
        Me.Line39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.TopColor = System.Drawing.Color.Black
        Me.Line39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Height = 0.02371025!
        Me.Line39.Left = 1.227565!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 17.78157!
        Me.Line39.Width = 0.01264191!
        Me.Line39.X1 = 1.227565!
        Me.Line39.X2 = 1.240207!
        Me.Line39.Y1 = 17.80528!
        Me.Line39.Y2 = 17.78157!
        '
        'Line40
        '
        Me.Line40.Border.BottomColor = System.Drawing.Color.Black
        Me.Line40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.LeftColor = System.Drawing.Color.Black
        Me.Line40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.RightColor = System.Drawing.Color.Black
        Me.Line40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.TopColor = System.Drawing.Color.Black
        Me.Line40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Height = 0.0!
        Me.Line40.Left = 1.363176!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 12.17405!
        Me.Line40.Width = 4.15424!
        Me.Line40.X1 = 1.363176!
        Me.Line40.X2 = 5.517416!
        Me.Line40.Y1 = 12.17405!
        Me.Line40.Y2 = 12.17405!
        '
        'Line41
        '
        Me.Line41.Border.BottomColor = System.Drawing.Color.Black
        Me.Line41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line41.Border.LeftColor = System.Drawing.Color.Black
        Me.Line41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line41.Border.RightColor = System.Drawing.Color.Black
        Me.Line41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line41.Border.TopColor = System.Drawing.Color.Black
        Me.Line41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line41.Height = 0.15625!
        Me.Line41.Left = 1.300481!
        Me.Line41.LineWeight = 1.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 12.17387!
        Me.Line41.Width = 0.06249905!
        Me.Line41.X1 = 1.36298!
        Me.Line41.X2 = 1.300481!
        Me.Line41.Y1 = 12.17387!
        Me.Line41.Y2 = 12.33012!
        '
        'Line42
        '
        Me.Line42.Border.BottomColor = System.Drawing.Color.Black
        Me.Line42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line42.Border.LeftColor = System.Drawing.Color.Black
        Me.Line42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line42.Border.RightColor = System.Drawing.Color.Black
        Me.Line42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line42.Border.TopColor = System.Drawing.Color.Black
        Me.Line42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line42.Height = 0.04166985!
        Me.Line42.Left = 1.284856!
        Me.Line42.LineWeight = 1.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 12.28326!
        Me.Line42.Width = 0.015625!
        Me.Line42.X1 = 1.284856!
        Me.Line42.X2 = 1.300481!
        Me.Line42.Y1 = 12.28326!
        Me.Line42.Y2 = 12.32493!
        '
        'Line43
        '
        Me.Line43.Border.BottomColor = System.Drawing.Color.Black
        Me.Line43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line43.Border.LeftColor = System.Drawing.Color.Black
        Me.Line43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line43.Border.RightColor = System.Drawing.Color.Black
        Me.Line43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line43.Border.TopColor = System.Drawing.Color.Black
        Me.Line43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line43.Height = 0.02371025!
        Me.Line43.Left = 1.273237!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 12.28158!
        Me.Line43.Width = 0.01264405!
        Me.Line43.X1 = 1.273237!
        Me.Line43.X2 = 1.285881!
        Me.Line43.Y1 = 12.30529!
        Me.Line43.Y2 = 12.28158!
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black
        Me.Label181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black
        Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.RightColor = System.Drawing.Color.Black
        Me.Label181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.TopColor = System.Drawing.Color.Black
        Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Height = 0.1458333!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 0.9763716!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label181.Text = "P ="
        Me.Label181.Top = 12.17869!
        Me.Label181.Width = 0.2475964!
        '
        'Label182
        '
        Me.Label182.Border.BottomColor = System.Drawing.Color.Black
        Me.Label182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.LeftColor = System.Drawing.Color.Black
        Me.Label182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.RightColor = System.Drawing.Color.Black
        Me.Label182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.TopColor = System.Drawing.Color.Black
        Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Height = 0.15625!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 1.371403!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label182.Text = "{P + Pr + Pc +Wc ・ ℓk} + {Wp × (Ap + Ar) + Wh ・ Ah + Ww ・ℓk}"
        Me.Label182.Top = 12.21875!
        Me.Label182.Width = 4.283654!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Height = 0.1249999!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 2.796469!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label183.Text = "2"
        Me.Label183.Top = 12.18429!
        Me.Label183.Width = 0.09375004!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.Black
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
