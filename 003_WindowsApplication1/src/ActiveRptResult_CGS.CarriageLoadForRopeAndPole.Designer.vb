Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label184.Border.LeftColor = System.Drawing.Color.Black
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.RightColor = System.Drawing.Color.Black
        Me.Label184.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.TopColor = System.Drawing.Color.Black
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Height = 0.1354166!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.370987!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label184.Text = "2"
        Me.Label184.Top = 12.1891!
        Me.Label184.Width = 0.08333337!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.Black
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.LeftColor = System.Drawing.Color.Black
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.RightColor = System.Drawing.Color.Black
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.TopColor = System.Drawing.Color.Black
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Height = 0.1458333!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 0.9763716!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label185.Text = "  ="
        Me.Label185.Top = 12.51282!
        Me.Label185.Width = 0.2475964!
        '
        'Line44
        '
        Me.Line44.Border.BottomColor = System.Drawing.Color.Black
        Me.Line44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.LeftColor = System.Drawing.Color.Black
        Me.Line44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.RightColor = System.Drawing.Color.Black
        Me.Line44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.TopColor = System.Drawing.Color.Black
        Me.Line44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 1.35276!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 12.47613!
        Me.Line44.Width = 2.477156!
        Me.Line44.X1 = 1.35276!
        Me.Line44.X2 = 3.829916!
        Me.Line44.Y1 = 12.47613!
        Me.Line44.Y2 = 12.47613!
        '
        'Line45
        '
        Me.Line45.Border.BottomColor = System.Drawing.Color.Black
        Me.Line45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line45.Border.LeftColor = System.Drawing.Color.Black
        Me.Line45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line45.Border.RightColor = System.Drawing.Color.Black
        Me.Line45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line45.Border.TopColor = System.Drawing.Color.Black
        Me.Line45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line45.Height = 0.15625!
        Me.Line45.Left = 1.290064!
        Me.Line45.LineWeight = 1.0!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 12.47596!
        Me.Line45.Width = 0.06249905!
        Me.Line45.X1 = 1.352563!
        Me.Line45.X2 = 1.290064!
        Me.Line45.Y1 = 12.47596!
        Me.Line45.Y2 = 12.63221!
        '
        'Line46
        '
        Me.Line46.Border.BottomColor = System.Drawing.Color.Black
        Me.Line46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.LeftColor = System.Drawing.Color.Black
        Me.Line46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.RightColor = System.Drawing.Color.Black
        Me.Line46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.TopColor = System.Drawing.Color.Black
        Me.Line46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Height = 0.0416708!
        Me.Line46.Left = 1.274439!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 12.58534!
        Me.Line46.Width = 0.015625!
        Me.Line46.X1 = 1.274439!
        Me.Line46.X2 = 1.290064!
        Me.Line46.Y1 = 12.58534!
        Me.Line46.Y2 = 12.62701!
        '
        'Line47
        '
        Me.Line47.Border.BottomColor = System.Drawing.Color.Black
        Me.Line47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.LeftColor = System.Drawing.Color.Black
        Me.Line47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.RightColor = System.Drawing.Color.Black
        Me.Line47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.TopColor = System.Drawing.Color.Black
        Me.Line47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Height = 0.02371025!
        Me.Line47.Left = 1.26282!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 12.58366!
        Me.Line47.Width = 0.01264405!
        Me.Line47.X1 = 1.26282!
        Me.Line47.X2 = 1.275464!
        Me.Line47.Y1 = 12.60737!
        Me.Line47.Y2 = 12.58366!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.Black
        Me.Label188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.LeftColor = System.Drawing.Color.Black
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.RightColor = System.Drawing.Color.Black
        Me.Label188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.Black
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.1354166!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 3.648232!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label188.Text = "2"
        Me.Label188.Top = 12.49679!
        Me.Label188.Width = 0.08333337!
        '
        'c_i_p1
        '
        Me.c_i_p1.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p1.Height = 0.1458333!
        Me.c_i_p1.HyperLink = Nothing
        Me.c_i_p1.Left = 1.386628!
        Me.c_i_p1.Name = "c_i_p1"
        Me.c_i_p1.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p1.Text = "c_i_p1"
        Me.c_i_p1.Top = 12.52725!
        Me.c_i_p1.Width = 1.598558!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.RightColor = System.Drawing.Color.Black
        Me.Label187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.Black
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Height = 0.1249999!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 1.496063!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label187.Text = "0"
        Me.Label187.Top = 12.25779!
        Me.Label187.Width = 0.07291671!
        '
        'Label186
        '
        Me.Label186.Border.BottomColor = System.Drawing.Color.Black
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.Black
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.RightColor = System.Drawing.Color.Black
        Me.Label186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.Black
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.1458333!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.987287!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label186.Text = "×"
        Me.Label186.Top = 12.52756!
        Me.Label186.Width = 0.1883015!
        '
        'c_i_p2
        '
        Me.c_i_p2.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p2.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p2.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p2.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p2.Height = 0.1458333!
        Me.c_i_p2.HyperLink = Nothing
        Me.c_i_p2.Left = 3.172326!
        Me.c_i_p2.Name = "c_i_p2"
        Me.c_i_p2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p2.Text = "c_i_p2"
        Me.c_i_p2.Top = 12.52756!
        Me.c_i_p2.Width = 0.4415068!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.Black
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.LeftColor = System.Drawing.Color.Black
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.RightColor = System.Drawing.Color.Black
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.Black
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Height = 0.15625!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 3.588552!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label191.Text = "}"
        Me.Label191.Top = 12.51763!
        Me.Label191.Width = 0.157853!
        '
        'c_i_p3
        '
        Me.c_i_p3.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p3.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p3.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p3.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p3.Height = 0.1458333!
        Me.c_i_p3.HyperLink = Nothing
        Me.c_i_p3.Left = 2.268039!
        Me.c_i_p3.Name = "c_i_p3"
        Me.c_i_p3.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p3.Text = "c_i_p3"
        Me.c_i_p3.Top = 12.79407!
        Me.c_i_p3.Width = 0.8413465!
        '
        'Label194
        '
        Me.Label194.Border.BottomColor = System.Drawing.Color.Black
        Me.Label194.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.LeftColor = System.Drawing.Color.Black
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.RightColor = System.Drawing.Color.Black
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.TopColor = System.Drawing.Color.Black
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Height = 0.1458333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 3.111789!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label194.Text = ") + 22.0 ×"
        Me.Label194.Top = 12.79407!
        Me.Label194.Width = 0.7892631!
        '
        'c_i_p4
        '
        Me.c_i_p4.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p4.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p4.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p4.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p4.Height = 0.1458333!
        Me.c_i_p4.HyperLink = Nothing
        Me.c_i_p4.Left = 3.903455!
        Me.c_i_p4.Name = "c_i_p4"
        Me.c_i_p4.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p4.Text = "c_i_p4"
        Me.c_i_p4.Top = 12.79407!
        Me.c_i_p4.Width = 0.9038465!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.Black
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.LeftColor = System.Drawing.Color.Black
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.RightColor = System.Drawing.Color.Black
        Me.Label195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.TopColor = System.Drawing.Color.Black
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Height = 0.1458333!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 4.821723!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label195.Text = "×"
        Me.Label195.Top = 12.79408!
        Me.Label195.Width = 0.1883014!
        '
        'c_i_p5
        '
        Me.c_i_p5.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p5.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p5.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p5.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p5.Height = 0.1458333!
        Me.c_i_p5.HyperLink = Nothing
        Me.c_i_p5.Left = 5.007619!
        Me.c_i_p5.Name = "c_i_p5"
        Me.c_i_p5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p5.Text = "c_i_p5"
        Me.c_i_p5.Top = 12.79407!
        Me.c_i_p5.Width = 0.4038464!
        '
        'Label197
        '
        Me.Label197.Border.BottomColor = System.Drawing.Color.Black
        Me.Label197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.LeftColor = System.Drawing.Color.Black
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.RightColor = System.Drawing.Color.Black
        Me.Label197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.TopColor = System.Drawing.Color.Black
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Height = 0.1458333!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 5.413869!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label197.Text = "}"
        Me.Label197.Top = 12.79407!
        Me.Label197.Width = 0.1225964!
        '
        'Label198
        '
        Me.Label198.Border.BottomColor = System.Drawing.Color.Black
        Me.Label198.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.LeftColor = System.Drawing.Color.Black
        Me.Label198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.RightColor = System.Drawing.Color.Black
        Me.Label198.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.TopColor = System.Drawing.Color.Black
        Me.Label198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Height = 0.1458333!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 5.495986!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label198.Text = "2"
        Me.Label198.Top = 12.77243!
        Me.Label198.Width = 0.09375004!
        '
        'Label199
        '
        Me.Label199.Border.BottomColor = System.Drawing.Color.Black
        Me.Label199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.LeftColor = System.Drawing.Color.Black
        Me.Label199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.RightColor = System.Drawing.Color.Black
        Me.Label199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.TopColor = System.Drawing.Color.Black
        Me.Label199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Height = 0.1458333!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.9763716!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label199.Text = "  ="
        Me.Label199.Top = 12.99199!
        Me.Label199.Width = 0.2475964!
        '
        'c_i_p6
        '
        Me.c_i_p6.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_p6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p6.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_p6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p6.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_p6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p6.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_p6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_p6.Height = 0.1458333!
        Me.c_i_p6.HyperLink = Nothing
        Me.c_i_p6.Left = 1.226372!
        Me.c_i_p6.Name = "c_i_p6"
        Me.c_i_p6.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_p6.Text = "c_i_p6"
        Me.c_i_p6.Top = 12.99199!
        Me.c_i_p6.Width = 0.4975964!
        '
        'Label200
        '
        Me.Label200.Border.BottomColor = System.Drawing.Color.Black
        Me.Label200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.LeftColor = System.Drawing.Color.Black
        Me.Label200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.RightColor = System.Drawing.Color.Black
        Me.Label200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.TopColor = System.Drawing.Color.Black
        Me.Label200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Height = 0.1458333!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 1.726372!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label200.Text = "(kgf)"
        Me.Label200.Top = 12.99199!
        Me.Label200.Width = 0.3517631!
        '
        'Label203
        '
        Me.Label203.Border.BottomColor = System.Drawing.Color.Black
        Me.Label203.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.LeftColor = System.Drawing.Color.Black
        Me.Label203.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.RightColor = System.Drawing.Color.Black
        Me.Label203.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.TopColor = System.Drawing.Color.Black
        Me.Label203.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Height = 0.1458333!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 0.7736473!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label203.Text = "ii)支柱強度検討用"
        Me.Label203.Top = 17.43749!
        Me.Label203.Width = 1.188302!
        '
        'Line52
        '
        Me.Line52.Border.BottomColor = System.Drawing.Color.Black
        Me.Line52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.LeftColor = System.Drawing.Color.Black
        Me.Line52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.RightColor = System.Drawing.Color.Black
        Me.Line52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.TopColor = System.Drawing.Color.Black
        Me.Line52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Height = 0.0!
        Me.Line52.Left = 2.161254!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 24.45529!
        Me.Line52.Width = 1.93549!
        Me.Line52.X1 = 2.161254!
        Me.Line52.X2 = 4.096744!
        Me.Line52.Y1 = 24.45529!
        Me.Line52.Y2 = 24.45529!
        '
        'Line53
        '
        Me.Line53.Border.BottomColor = System.Drawing.Color.Black
        Me.Line53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.LeftColor = System.Drawing.Color.Black
        Me.Line53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.RightColor = System.Drawing.Color.Black
        Me.Line53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.TopColor = System.Drawing.Color.Black
        Me.Line53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Height = 0.3125!
        Me.Line53.Left = 2.067307!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 24.45512!
        Me.Line53.Width = 0.09375!
        Me.Line53.X1 = 2.161057!
        Me.Line53.X2 = 2.067307!
        Me.Line53.Y1 = 24.45512!
        Me.Line53.Y2 = 24.76762!
        '
        'Line54
        '
        Me.Line54.Border.BottomColor = System.Drawing.Color.Black
        Me.Line54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.LeftColor = System.Drawing.Color.Black
        Me.Line54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.RightColor = System.Drawing.Color.Black
        Me.Line54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.TopColor = System.Drawing.Color.Black
        Me.Line54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Height = 0.04166985!
        Me.Line54.Left = 2.051683!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 24.73117!
        Me.Line54.Width = 0.015625!
        Me.Line54.X1 = 2.051683!
        Me.Line54.X2 = 2.067308!
        Me.Line54.Y1 = 24.73117!
        Me.Line54.Y2 = 24.77284!
        '
        'Line55
        '
        Me.Line55.Border.BottomColor = System.Drawing.Color.Black
        Me.Line55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.LeftColor = System.Drawing.Color.Black
        Me.Line55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.RightColor = System.Drawing.Color.Black
        Me.Line55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.TopColor = System.Drawing.Color.Black
        Me.Line55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Height = 0.02371025!
        Me.Line55.Left = 2.040066!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 24.72949!
        Me.Line55.Width = 0.01264191!
        Me.Line55.X1 = 2.040066!
        Me.Line55.X2 = 2.052708!
        Me.Line55.Y1 = 24.7532!
        Me.Line55.Y2 = 24.72949!
        '
        'Label216
        '
        Me.Label216.Border.BottomColor = System.Drawing.Color.Black
        Me.Label216.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.LeftColor = System.Drawing.Color.Black
        Me.Label216.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.RightColor = System.Drawing.Color.Black
        Me.Label216.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.TopColor = System.Drawing.Color.Black
        Me.Label216.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Height = 0.1458333!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0.9451216!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label216.Text = "P ="
        Me.Label216.Top = 17.6891!
        Me.Label216.Width = 0.2475964!
        '
        'Label222
        '
        Me.Label222.Border.BottomColor = System.Drawing.Color.Black
        Me.Label222.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.LeftColor = System.Drawing.Color.Black
        Me.Label222.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.RightColor = System.Drawing.Color.Black
        Me.Label222.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.TopColor = System.Drawing.Color.Black
        Me.Label222.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Height = 0.1456693!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 1.340954!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label222.Text = "{I ・ (Po + Pr) + λs ・ (Pc + Wc ・ ℓk)}  + {Wp ・ (Ap + Ar) + Wh ・ Ah + Ww・" &
    "ℓk} "
        Me.Label222.Top = 17.71073!
        Me.Label222.Width = 5.33686!
        '
        'Label228
        '
        Me.Label228.Border.BottomColor = System.Drawing.Color.Black
        Me.Label228.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.LeftColor = System.Drawing.Color.Black
        Me.Label228.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.RightColor = System.Drawing.Color.Black
        Me.Label228.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.TopColor = System.Drawing.Color.Black
        Me.Label228.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Height = 0.1354166!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 3.891823!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label228.Text = "2"
        Me.Label228.Top = 17.68909!
        Me.Label228.Width = 0.09375004!
        '
        'Label251
        '
        Me.Label251.Border.BottomColor = System.Drawing.Color.Black
        Me.Label251.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.LeftColor = System.Drawing.Color.Black
        Me.Label251.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.RightColor = System.Drawing.Color.Black
        Me.Label251.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.TopColor = System.Drawing.Color.Black
        Me.Label251.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Height = 0.1249999!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 6.464737!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label251.Text = "2"
        Me.Label251.Top = 17.66826!
        Me.Label251.Width = 0.09375004!
        '
        'Label252
        '
        Me.Label252.Border.BottomColor = System.Drawing.Color.Black
        Me.Label252.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.LeftColor = System.Drawing.Color.Black
        Me.Label252.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.RightColor = System.Drawing.Color.Black
        Me.Label252.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.TopColor = System.Drawing.Color.Black
        Me.Label252.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Height = 0.1458333!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 0.9451216!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label252.Text = "  ="
        Me.Label252.Top = 18.40786!
        Me.Label252.Width = 0.2475964!
        '
        'c_ii_pchu
        '
        Me.c_ii_pchu.Border.BottomColor = System.Drawing.Color.Black
        Me.c_ii_pchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_pchu.Border.LeftColor = System.Drawing.Color.Black
        Me.c_ii_pchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_pchu.Border.RightColor = System.Drawing.Color.Black
        Me.c_ii_pchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_pchu.Border.TopColor = System.Drawing.Color.Black
        Me.c_ii_pchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_pchu.Height = 0.1458333!
        Me.c_ii_pchu.HyperLink = Nothing
        Me.c_ii_pchu.Left = 1.205538!
        Me.c_ii_pchu.Name = "c_ii_pchu"
        Me.c_ii_pchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_ii_pchu.Text = "c_ii_pchu"
        Me.c_ii_pchu.Top = 18.40786!
        Me.c_ii_pchu.Width = 0.5288464!
        '
        'Label253
        '
        Me.Label253.Border.BottomColor = System.Drawing.Color.Black
        Me.Label253.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.LeftColor = System.Drawing.Color.Black
        Me.Label253.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.RightColor = System.Drawing.Color.Black
        Me.Label253.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.TopColor = System.Drawing.Color.Black
        Me.Label253.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Height = 0.1458333!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 1.736788!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label253.Text = "(kgf)"
        Me.Label253.Top = 18.40786!
        Me.Label253.Width = 0.3413464!
        '
        'Line56
        '
        Me.Line56.Border.BottomColor = System.Drawing.Color.Black
        Me.Line56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.LeftColor = System.Drawing.Color.Black
        Me.Line56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.RightColor = System.Drawing.Color.Black
        Me.Line56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.TopColor = System.Drawing.Color.Black
        Me.Line56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Height = 0.46875!
        Me.Line56.Left = 1.979166!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 18.71874!
        Me.Line56.Width = 0.0!
        Me.Line56.X1 = 1.979166!
        Me.Line56.X2 = 1.979166!
        Me.Line56.Y1 = 18.71874!
        Me.Line56.Y2 = 19.18749!
        '
        'Line57
        '
        Me.Line57.Border.BottomColor = System.Drawing.Color.Black
        Me.Line57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.LeftColor = System.Drawing.Color.Black
        Me.Line57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.RightColor = System.Drawing.Color.Black
        Me.Line57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.TopColor = System.Drawing.Color.Black
        Me.Line57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Height = 0.1129799!
        Me.Line57.Left = 1.975961!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 18.60176!
        Me.Line57.Width = 0.02323699!
        Me.Line57.X1 = 1.975961!
        Me.Line57.X2 = 1.999198!
        Me.Line57.Y1 = 18.71474!
        Me.Line57.Y2 = 18.60176!
        '
        'Line58
        '
        Me.Line58.Border.BottomColor = System.Drawing.Color.Black
        Me.Line58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.LeftColor = System.Drawing.Color.Black
        Me.Line58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.RightColor = System.Drawing.Color.Black
        Me.Line58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.TopColor = System.Drawing.Color.Black
        Me.Line58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Height = 0.1041718!
        Me.Line58.Left = 1.98077!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 19.1939!
        Me.Line58.Width = 0.02083194!
        Me.Line58.X1 = 1.98077!
        Me.Line58.X2 = 2.001602!
        Me.Line58.Y1 = 19.1939!
        Me.Line58.Y2 = 19.29807!
        '
        'Label254
        '
        Me.Label254.Border.BottomColor = System.Drawing.Color.Black
        Me.Label254.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.LeftColor = System.Drawing.Color.Black
        Me.Label254.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.RightColor = System.Drawing.Color.Black
        Me.Label254.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.TopColor = System.Drawing.Color.Black
        Me.Label254.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Height = 0.1458333!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 2.073326!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label254.Text = "I  = 1.05 ・ {1 + 0.6 × ("
        Me.Label254.Top = 18.70192!
        Me.Label254.Width = 1.69391!
        '
        'c_ii_i1
        '
        Me.c_ii_i1.Border.BottomColor = System.Drawing.Color.Black
        Me.c_ii_i1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_i1.Border.LeftColor = System.Drawing.Color.Black
        Me.c_ii_i1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_i1.Border.RightColor = System.Drawing.Color.Black
        Me.c_ii_i1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_i1.Border.TopColor = System.Drawing.Color.Black
        Me.c_ii_i1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_ii_i1.Height = 0.1458333!
        Me.c_ii_i1.HyperLink = Nothing
        Me.c_ii_i1.Left = 4.522045!
        Me.c_ii_i1.Name = "c_ii_i1"
        Me.c_ii_i1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_ii_i1.Text = "1.05 × {1 + 0.6 ("
        Me.c_ii_i1.Top = 18.70112!
        Me.c_ii_i1.Width = 1.16266!
        '
        'c_i_idk
        '
        Me.c_i_idk.Border.BottomColor = System.Drawing.Color.Black
        Me.c_i_idk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_idk.Border.LeftColor = System.Drawing.Color.Black
        Me.c_i_idk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_idk.Border.RightColor = System.Drawing.Color.Black
        Me.c_i_idk.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_idk.Border.TopColor = System.Drawing.Color.Black
        Me.c_i_idk.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_i_idk.Height = 0.1458333!
        Me.c_i_idk.HyperLink = Nothing
        Me.c_i_idk.Left = 2.367397!
        Me.c_i_idk.Name = "c_i_idk"
        Me.c_i_idk.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_i_idk.Text = "c_i_idk"
        Me.c_i_idk.Top = 18.88061!
        Me.c_i_idk.Width = 2.028847!

    End Sub

End Class
