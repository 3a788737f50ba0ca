Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.Line149.Border.TopColor = System.Drawing.Color.Black
        Me.Line149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line149.Height = 0.04166794!
        Me.Line149.Left = 1.59335!
        Me.Line149.LineWeight = 1.0!
        Me.Line149.Name = "Line149"
        Me.Line149.Top = 40.88742!
        Me.Line149.Width = 0.015625!
        Me.Line149.X1 = 1.59335!
        Me.Line149.X2 = 1.608975!
        Me.Line149.Y1 = 40.88742!
        Me.Line149.Y2 = 40.92909!
        '
        'Line150
        '
        Me.Line150.Border.BottomColor = System.Drawing.Color.Black
        Me.Line150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line150.Border.LeftColor = System.Drawing.Color.Black
        Me.Line150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line150.Border.RightColor = System.Drawing.Color.Black
        Me.Line150.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line150.Border.TopColor = System.Drawing.Color.Black
        Me.Line150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line150.Height = 0.02370071!
        Me.Line150.Left = 1.581732!
        Me.Line150.LineWeight = 1.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Top = 40.88574!
        Me.Line150.Width = 0.01264191!
        Me.Line150.X1 = 1.581732!
        Me.Line150.X2 = 1.594374!
        Me.Line150.Y1 = 40.90944!
        Me.Line150.Y2 = 40.88574!
        '
        'Line151
        '
        Me.Line151.Border.BottomColor = System.Drawing.Color.Black
        Me.Line151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line151.Border.LeftColor = System.Drawing.Color.Black
        Me.Line151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line151.Border.RightColor = System.Drawing.Color.Black
        Me.Line151.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line151.Border.TopColor = System.Drawing.Color.Black
        Me.Line151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line151.Height = 0.0!
        Me.Line151.Left = 1.54667!
        Me.Line151.LineWeight = 1.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Top = 40.98656!
        Me.Line151.Width = 1.425076!
        Me.Line151.X1 = 1.54667!
        Me.Line151.X2 = 2.971746!
        Me.Line151.Y1 = 40.98656!
        Me.Line151.Y2 = 40.98656!
        '
        'Label524
        '
        Me.Label524.Border.BottomColor = System.Drawing.Color.Black
        Me.Label524.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label524.Border.LeftColor = System.Drawing.Color.Black
        Me.Label524.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label524.Border.RightColor = System.Drawing.Color.Black
        Me.Label524.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label524.Border.TopColor = System.Drawing.Color.Black
        Me.Label524.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label524.Height = 0.1458333!
        Me.Label524.HyperLink = Nothing
        Me.Label524.Left = 1.763231!
        Me.Label524.Name = "Label524"
        Me.Label524.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label524.Text = "8S '"
        Me.Label524.Top = 41.02083!
        Me.Label524.Width = 0.8966351!
        '
        'Label525
        '
        Me.Label525.Border.BottomColor = System.Drawing.Color.Black
        Me.Label525.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label525.Border.LeftColor = System.Drawing.Color.Black
        Me.Label525.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label525.Border.RightColor = System.Drawing.Color.Black
        Me.Label525.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label525.Border.TopColor = System.Drawing.Color.Black
        Me.Label525.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label525.Height = 0.1249999!
        Me.Label525.HyperLink = Nothing
        Me.Label525.Left = 2.221215!
        Me.Label525.Name = "Label525"
        Me.Label525.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label525.Text = "1"
        Me.Label525.Top = 41.06607!
        Me.Label525.Width = 0.06250004!
        '
        'Label526
        '
        Me.Label526.Border.BottomColor = System.Drawing.Color.Black
        Me.Label526.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label526.Border.LeftColor = System.Drawing.Color.Black
        Me.Label526.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label526.Border.RightColor = System.Drawing.Color.Black
        Me.Label526.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label526.Border.TopColor = System.Drawing.Color.Black
        Me.Label526.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label526.Height = 0.1458333!
        Me.Label526.HyperLink = Nothing
        Me.Label526.Left = 1.752814!
        Me.Label526.Name = "Label526"
        Me.Label526.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label526.Text = "1 + (4S ' +tanα) "
        Me.Label526.Top = 40.8125!
        Me.Label526.Width = 1.188302!
        '
        'Label527
        '
        Me.Label527.Border.BottomColor = System.Drawing.Color.Black
        Me.Label527.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label527.Border.LeftColor = System.Drawing.Color.Black
        Me.Label527.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label527.Border.RightColor = System.Drawing.Color.Black
        Me.Label527.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label527.Border.TopColor = System.Drawing.Color.Black
        Me.Label527.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label527.Height = 0.1041666!
        Me.Label527.HyperLink = Nothing
        Me.Label527.Left = 2.898299!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label527.Text = "2"
        Me.Label527.Top = 40.79524!
        Me.Label527.Width = 0.06250004!
        '
        'Label528
        '
        Me.Label528.Border.BottomColor = System.Drawing.Color.Black
        Me.Label528.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label528.Border.LeftColor = System.Drawing.Color.Black
        Me.Label528.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label528.Border.RightColor = System.Drawing.Color.Black
        Me.Label528.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label528.Border.TopColor = System.Drawing.Color.Black
        Me.Label528.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label528.Height = 0.1249999!
        Me.Label528.HyperLink = Nothing
        Me.Label528.Left = 2.242049!
        Me.Label528.Name = "Label528"
        Me.Label528.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label528.Text = "1"
        Me.Label528.Top = 40.85774!
        Me.Label528.Width = 0.06250004!
        '
        'Label529
        '
        Me.Label529.Border.BottomColor = System.Drawing.Color.Black
        Me.Label529.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label529.Border.LeftColor = System.Drawing.Color.Black
        Me.Label529.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label529.Border.RightColor = System.Drawing.Color.Black
        Me.Label529.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label529.Border.TopColor = System.Drawing.Color.Black
        Me.Label529.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label529.Height = 0.1458333!
        Me.Label529.HyperLink = Nothing
        Me.Label529.Left = 3.041009!
        Me.Label529.Name = "Label529"
        Me.Label529.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label529.Text = "="
        Me.Label529.Top = 40.92708!
        Me.Label529.Width = 0.1466353!
        '
        's_hmchu
        '
        Me.S_hmchu.Border.BottomColor = System.Drawing.Color.Black
        Me.S_hmchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_hmchu.Border.LeftColor = System.Drawing.Color.Black
        Me.S_hmchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_hmchu.Border.RightColor = System.Drawing.Color.Black
        Me.S_hmchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_hmchu.Border.TopColor = System.Drawing.Color.Black
        Me.S_hmchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.S_hmchu.Height = 0.1458333!
        Me.S_hmchu.HyperLink = Nothing
        Me.S_hmchu.Left = 5.978508!
        Me.S_hmchu.Name = "s_hmchu"
        Me.S_hmchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.S_hmchu.Text = "s_hmchu"
        Me.S_hmchu.Top = 40.90277!
        Me.S_hmchu.Width = 0.7716354!
        '
        'Label530
        '
        Me.Label530.Border.BottomColor = System.Drawing.Color.Black
        Me.Label530.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label530.Border.LeftColor = System.Drawing.Color.Black
        Me.Label530.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label530.Border.RightColor = System.Drawing.Color.Black
        Me.Label530.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label530.Border.TopColor = System.Drawing.Color.Black
        Me.Label530.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label530.Height = 0.1458333!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.988925!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label530.Text = "T '  ="
        Me.Label530.Top = 41.31944!
        Me.Label530.Width = 0.4799687!
        '
        'Label531
        '
        Me.Label531.Border.BottomColor = System.Drawing.Color.Black
        Me.Label531.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label531.Border.LeftColor = System.Drawing.Color.Black
        Me.Label531.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label531.Border.RightColor = System.Drawing.Color.Black
        Me.Label531.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label531.Border.TopColor = System.Drawing.Color.Black
        Me.Label531.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label531.Height = 0.1249999!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 1.0858!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label531.Text = "1"
        Me.Label531.Top = 41.37857!
        Me.Label531.Width = 0.08333337!
        '
        'Label532
        '
        Me.Label532.Border.BottomColor = System.Drawing.Color.Black
        Me.Label532.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label532.Border.LeftColor = System.Drawing.Color.Black
        Me.Label532.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label532.Border.RightColor = System.Drawing.Color.Black
        Me.Label532.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label532.Border.TopColor = System.Drawing.Color.Black
        Me.Label532.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label532.Height = 0.1458333!
        Me.Label532.HyperLink = Nothing
        Me.Label532.Left = 1.471564!
        Me.Label532.Name = "Label532"
        Me.Label532.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label532.Text = "(W + P) ・ φ ' ="
        Me.Label532.Top = 41.32292!
        Me.Label532.Width = 1.323719!
        '
        'Label533
        '
        Me.Label533.Border.BottomColor = System.Drawing.Color.Black
        Me.Label533.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label533.Border.LeftColor = System.Drawing.Color.Black
        Me.Label533.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label533.Border.RightColor = System.Drawing.Color.Black
        Me.Label533.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label533.Border.TopColor = System.Drawing.Color.Black
        Me.Label533.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label533.Height = 0.1249999!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 2.408715!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label533.Text = "1"
        Me.Label533.Top = 41.38899!
        Me.Label533.Width = 0.07291671!
        '
        'T1_hchutmax
        '
        Me.T1_hchutmax.Border.BottomColor = System.Drawing.Color.Black
        Me.T1_hchutmax.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T1_hchutmax.Border.LeftColor = System.Drawing.Color.Black
        Me.T1_hchutmax.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T1_hchutmax.Border.RightColor = System.Drawing.Color.Black
        Me.T1_hchutmax.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T1_hchutmax.Border.TopColor = System.Drawing.Color.Black
        Me.T1_hchutmax.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.T1_hchutmax.Height = 0.1458333!
        Me.T1_hchutmax.HyperLink = Nothing
        Me.T1_hchutmax.Left = 2.811842!
        Me.T1_hchutmax.Name = "T1_hchutmax"
        Me.T1_hchutmax.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.T1_hchutmax.Text = "T1_hchutmax"
        Me.T1_hchutmax.Top = 41.31944!
        Me.T1_hchutmax.Width = 3.615385!
        '
        'Label535
        '
        Me.Label535.Border.BottomColor = System.Drawing.Color.Black
        Me.Label535.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label535.Border.LeftColor = System.Drawing.Color.Black
        Me.Label535.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label535.Border.RightColor = System.Drawing.Color.Black
        Me.Label535.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label535.Border.TopColor = System.Drawing.Color.Black
        Me.Label535.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label535.Height = 0.1458333!
        Me.Label535.HyperLink = Nothing
        Me.Label535.Left = 1.617398!
        Me.Label535.Name = "Label535"
        Me.Label535.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label535.Text = "上記高支持点張力を支柱等の強度検討用に使用する。"
        Me.Label535.Top = 41.60417!
        Me.Label535.Width = 3.219552!
        '
        'Label504
        '
        Me.Label504.Border.BottomColor = System.Drawing.Color.Black
        Me.Label504.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label504.Border.LeftColor = System.Drawing.Color.Black
        Me.Label504.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label504.Border.RightColor = System.Drawing.Color.Black
        Me.Label504.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label504.Border.TopColor = System.Drawing.Color.Black
        Me.Label504.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label504.Height = 0.1458333!
        Me.Label504.HyperLink = Nothing
        Me.Label504.Left = 4.882622!
        Me.Label504.Name = "Label504"
        Me.Label504.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label504.Text = "×"
        Me.Label504.Top = 23.66827!
        Me.Label504.Width = 0.1330131!
        '
        'PageBreak7
        '
        Me.PageBreak7.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak7.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak7.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak7.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak7.Height = 0.1979167!
        Me.PageBreak7.Left = 0!
        Me.PageBreak7.Name = "PageBreak7"
        Me.PageBreak7.Size = New System.Drawing.SizeF(6.5!, 0.1979167!)
        Me.PageBreak7.Top = 42.45833!
        Me.PageBreak7.Width = 6.5!
        '
        'Label534
        '
        Me.Label534.Border.BottomColor = System.Drawing.Color.Black
        Me.Label534.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label534.Border.LeftColor = System.Drawing.Color.Black
        Me.Label534.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label534.Border.RightColor = System.Drawing.Color.Black
        Me.Label534.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label534.Border.TopColor = System.Drawing.Color.Black
        Me.Label534.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label534.Height = 0.1458333!
        Me.Label534.HyperLink = Nothing
        Me.Label534.Left = 4.25602!
        Me.Label534.Name = "Label534"
        Me.Label534.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label534.Text = "  (kN/m)"
        Me.Label534.Top = 6.529648!
        Me.Label534.Width = 0.5608969!
        '
        'Label536
        '
        Me.Label536.Border.BottomColor = System.Drawing.Color.Black
        Me.Label536.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label536.Border.LeftColor = System.Drawing.Color.Black
        Me.Label536.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label536.Border.RightColor = System.Drawing.Color.Black
        Me.Label536.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label536.Border.TopColor = System.Drawing.Color.Black
        Me.Label536.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label536.Height = 0.1458333!
        Me.Label536.HyperLink = Nothing
        Me.Label536.Left = 1.964353!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label536.Text = "(kN/m)"
        Me.Label536.Top = 10.02965!
        Me.Label536.Width = 0.4671469!
        '
        'Label164
        '
        Me.Label164.Border.BottomColor = System.Drawing.Color.Black
        Me.Label164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.LeftColor = System.Drawing.Color.Black
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.RightColor = System.Drawing.Color.Black
        Me.Label164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.TopColor = System.Drawing.Color.Black
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Height = 0.1458333!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 0.3649935!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label164.Text = "(4) 主索線形計算"
        Me.Label164.Top = 42.53125!
        Me.Label164.Width = 1.157052!
        '
        'Label204
        '
        Me.Label204.Border.BottomColor = System.Drawing.Color.Black
        Me.Label204.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.LeftColor = System.Drawing.Color.Black
        Me.Label204.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.RightColor = System.Drawing.Color.Black
        Me.Label204.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.TopColor = System.Drawing.Color.Black
        Me.Label204.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Height = 0.1458333!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 0.596564!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label204.Text = "検 討 径 間　　　  ・・・・・・・・"
        Me.Label204.Top = 42.73959!
        Me.Label204.Width = 2.219552!
        '
        'Label207
        '
        Me.Label207.Border.BottomColor = System.Drawing.Color.Black
        Me.Label207.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.LeftColor = System.Drawing.Color.Black
        Me.Label207.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.RightColor = System.Drawing.Color.Black
        Me.Label207.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.TopColor = System.Drawing.Color.Black
        Me.Label207.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Height = 0.1458333!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.596564!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label207.Text = "距 離 係 数　 k　　・・・・・・・・"
        Me.Label207.Top = 42.93541!
        Me.Label207.Width = 2.219552!
        '
        'Label213
        '
        Me.Label213.Border.BottomColor = System.Drawing.Color.Black
        Me.Label213.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.LeftColor = System.Drawing.Color.Black
        Me.Label213.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.RightColor = System.Drawing.Color.Black
        Me.Label213.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.TopColor = System.Drawing.Color.Black
        Me.Label213.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Height = 0.1458333!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 0.596564!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label213.Text = "線 形 係 数   m　　・・・・・・・・"
        Me.Label213.Top = 43.13124!
        Me.Label213.Width = 2.219552!
        '
        'Label223
        '
        Me.Label223.Border.BottomColor = System.Drawing.Color.Black
        Me.Label223.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.LeftColor = System.Drawing.Color.Black
        Me.Label223.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.RightColor = System.Drawing.Color.Black
        Me.Label223.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.TopColor = System.Drawing.Color.Black
        Me.Label223.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Height = 0.1458333!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 0.596564!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label223.Text = "無負荷時弛度　fx　 ・・・・・・・・"
        Me.Label223.Top = 43.32708!
        Me.Label223.Width = 2.219552!
        '
        'Label264
        '
        Me.Label264.Border.BottomColor = System.Drawing.Color.Black
        Me.Label264.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.LeftColor = System.Drawing.Color.Black
        Me.Label264.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.RightColor = System.Drawing.Color.Black
        Me.Label264.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.TopColor = System.Drawing.Color.Black
        Me.Label264.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Height = 0.1458333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.596564!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label264.Text = "補 正 弛 度   ff'　・・・・・・・・"
        Me.Label264.Top = 43.71875!
        Me.Label264.Width = 2.219552!
        '
        'Label274
        '
        Me.Label274.Border.BottomColor = System.Drawing.Color.Black
        Me.Label274.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.LeftColor = System.Drawing.Color.Black
        Me.Label274.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.RightColor = System.Drawing.Color.Black
        Me.Label274.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.TopColor = System.Drawing.Color.Black
        Me.Label274.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Height = 0.1458333!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.596564!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label274.Text = "載荷後の弛度  ff　 ・・・・・・・・"
        Me.Label274.Top = 43.52291!
        Me.Label274.Width = 2.219552!
        '
        'Label537
        '
        Me.Label537.Border.BottomColor = System.Drawing.Color.Black
        Me.Label537.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label537.Border.LeftColor = System.Drawing.Color.Black
        Me.Label537.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label537.Border.RightColor = System.Drawing.Color.Black
        Me.Label537.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label537.Border.TopColor = System.Drawing.Color.Black
        Me.Label537.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label537.Height = 0.1458333!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 2.815314!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label537.Text = "ff' = ε・ff"
        Me.Label537.Top = 43.71875!
        Me.Label537.Width = 1.261218!
        '
        'Label538
        '
        Me.Label538.Border.BottomColor = System.Drawing.Color.Black
        Me.Label538.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label538.Border.LeftColor = System.Drawing.Color.Black
        Me.Label538.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label538.Border.RightColor = System.Drawing.Color.Black
        Me.Label538.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label538.Border.TopColor = System.Drawing.Color.Black
        Me.Label538.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label538.Height = 0.1458333!
        Me.Label538.HyperLink = Nothing
        Me.Label538.Left = 2.815314!
        Me.Label538.Name = "Label538"
        Me.Label538.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label538.Text = "ff = V・fx"
        Me.Label538.Top = 43.52084!
        Me.Label538.Width = 1.261218!
        '
        'Label539
        '
        Me.Label539.Border.BottomColor = System.Drawing.Color.Black
        Me.Label539.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label539.Border.LeftColor = System.Drawing.Color.Black
        Me.Label539.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label539.Border.RightColor = System.Drawing.Color.Black
        Me.Label539.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label539.Border.TopColor = System.Drawing.Color.Black
        Me.Label539.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label539.Height = 0.1458333!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 2.815314!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label539.Text = "fx = f・m"
        Me.Label539.Top = 43.32292!
        Me.Label539.Width = 1.261218!
        '
        'Label540
        '
        Me.Label540.Border.BottomColor = System.Drawing.Color.Black
        Me.Label540.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label540.Border.LeftColor = System.Drawing.Color.Black
        Me.Label540.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label540.Border.RightColor = System.Drawing.Color.Black
        Me.Label540.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label540.Border.TopColor = System.Drawing.Color.Black
        Me.Label540.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label540.Height = 0.1458333!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 2.815314!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label540.Text = "m = 4・(k-k  )"
        Me.Label540.Top = 43.13542!
        Me.Label540.Width = 1.261218!
        '
        'Label541
        '
        Me.Label541.Border.BottomColor = System.Drawing.Color.Black
        Me.Label541.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label541.Border.LeftColor = System.Drawing.Color.Black
        Me.Label541.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label541.Border.RightColor = System.Drawing.Color.Black
        Me.Label541.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label541.Border.TopColor = System.Drawing.Color.Black
        Me.Label541.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label541.Height = 0.1354166!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 3.523298!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label541.Text = "2"
        Me.Label541.Top = 43.0869!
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
        Me.Label542.Left = 2.815314!
        Me.Label542.Name = "Label542"
        Me.Label542.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label542.Text = "k = 0.05 ～ 1.0"
        Me.Label542.Top = 42.9375!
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
        Me.Label543.Left = 4.784064!
        Me.Label543.Name = "Label543"
        Me.Label543.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label543.Text = "(水平距離を20等分する。)"
        Me.Label543.Top = 42.9375!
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
        Me.Label544.Left = 4.784064!
        Me.Label544.Name = "Label544"
        Me.Label544.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label544.Text = "(f = ℓ × S)"
        Me.Label544.Top = 43.32292!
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
        Me.Label545.Left = 4.784064!
        Me.Label545.Name = "Label545"
        Me.Label545.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label545.Text = "(ε： 合成補正係数)"
        Me.Label545.Top = 43.6875!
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
        Me.Label546.Left = 5.169133!
        Me.Label546.Name = "Label546"
        Me.Label546.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.label546.Text = "0"
        Me.Label546.Top = 43.36815!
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
        Me.Label547.Left = 0.978508!
        Me.Label547.Name = "Label547"
        Me.Label547.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.label547.Text = "増垂係数  V ="
        Me.Label547.Top = 44.06944!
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
        Me.Line152.Height = 0.001060486!
        Me.Line152.Left = 1.942504!
        Me.Line152.LineWeight = 1.0!
        Me.Line152.Name = "Line152"
        Me.Line152.Top = 44.12197!
        Me.Line152.Width = 2.518825!
        Me.Line152.X1 = 1.942504!
        Me.Line152.X2 = 4.461329!
        Me.Line152.Y1 = 44.12197!
        Me.Line152.Y2 = 44.12303!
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
        Me.Line153.Height = 0.0!
        Me.Line153.Left = 2.182087!
        Me.Line153.LineWeight = 1.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Top = 44.16364!
        Me.Line153.Width = 2.175075!
        Me.Line153.X1 = 2.182087!
        Me.Line153.X2 = 4.357162!
        Me.Line153.Y1 = 44.16364!
        Me.Line153.Y2 = 44.16364!

    End Sub

End Class
