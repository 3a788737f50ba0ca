Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.Label601.Border.RightColor = System.Drawing.Color.Black
        Me.Label601.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label601.Border.TopColor = System.Drawing.Color.Black
        Me.Label601.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label601.Height = 0.1458333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 0.791008!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label601.Text = "Pt    =  Po + Pc + Pr + Wc ・ "
        Me.Label601.Top = 53.71007!
        Me.Label601.Width = 1.865385!
        '
        'Label602
        '
        Me.Label602.Border.BottomColor = System.Drawing.Color.Black
        Me.Label602.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.LeftColor = System.Drawing.Color.Black
        Me.Label602.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.RightColor = System.Drawing.Color.Black
        Me.Label602.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.TopColor = System.Drawing.Color.Black
        Me.Label602.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Height = 0.1458333!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 0.791008!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label602.Text = "      ="
        Me.Label602.Top = 54.08765!
        Me.Label602.Width = 0.5216351!
        '
        'Label603
        '
        Me.Label603.Border.BottomColor = System.Drawing.Color.Black
        Me.Label603.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.LeftColor = System.Drawing.Color.Black
        Me.Label603.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.RightColor = System.Drawing.Color.Black
        Me.Label603.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.TopColor = System.Drawing.Color.Black
        Me.Label603.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Height = 0.1458333!
        Me.Label603.HyperLink = Nothing
        Me.Label603.Left = 0.791008!
        Me.Label603.Name = "Label603"
        Me.Label603.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label603.Text = "Tp    = Pt ・ sinθ = "
        Me.Label603.Top = 54.43402!
        Me.Label603.Width = 1.396635!
        '
        'Label604
        '
        Me.Label604.Border.BottomColor = System.Drawing.Color.Black
        Me.Label604.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.LeftColor = System.Drawing.Color.Black
        Me.Label604.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.RightColor = System.Drawing.Color.Black
        Me.Label604.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.TopColor = System.Drawing.Color.Black
        Me.Label604.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Height = 0.1458333!
        Me.Label604.HyperLink = Nothing
        Me.Label604.Left = 0.5861473!
        Me.Label604.Name = "Label604"
        Me.Label604.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label604.Text = "e) 運転抵抗"
        Me.Label604.Top = 54.68541!
        Me.Label604.Width = 2.979968!
        '
        'Label605
        '
        Me.Label605.Border.BottomColor = System.Drawing.Color.Black
        Me.Label605.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.LeftColor = System.Drawing.Color.Black
        Me.Label605.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.RightColor = System.Drawing.Color.Black
        Me.Label605.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.TopColor = System.Drawing.Color.Black
        Me.Label605.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Height = 0.1458333!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 0.791008!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label605.Text = "Tu = μ・in・Pt ="
        Me.Label605.Top = 54.90277!
        Me.Label605.Width = 1.146635!
        '
        'Label606
        '
        Me.Label606.Border.BottomColor = System.Drawing.Color.Black
        Me.Label606.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.LeftColor = System.Drawing.Color.Black
        Me.Label606.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.RightColor = System.Drawing.Color.Black
        Me.Label606.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.TopColor = System.Drawing.Color.Black
        Me.Label606.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Height = 0.1458333!
        Me.Label606.HyperLink = Nothing
        Me.Label606.Left = 1.947257!
        Me.Label606.Name = "Label606"
        Me.Label606.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label606.Text = "(μ    ：摩擦係数 0.05)"
        Me.Label606.Top = 55.12152!
        Me.Label606.Width = 1.813302!
        '
        'Label607
        '
        Me.Label607.Border.BottomColor = System.Drawing.Color.Black
        Me.Label607.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.LeftColor = System.Drawing.Color.Black
        Me.Label607.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.RightColor = System.Drawing.Color.Black
        Me.Label607.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.TopColor = System.Drawing.Color.Black
        Me.Label607.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Height = 0.1458333!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 1.947257!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label607.Text = "(in    ：1荷重運搬の場合 1)"
        Me.Label607.Top = 55.32985!
        Me.Label607.Width = 1.782052!
        '
        'Label608
        '
        Me.Label608.Border.BottomColor = System.Drawing.Color.Black
        Me.Label608.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label608.Border.LeftColor = System.Drawing.Color.Black
        Me.Label608.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label608.Border.RightColor = System.Drawing.Color.Black
        Me.Label608.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label608.Border.TopColor = System.Drawing.Color.Black
        Me.Label608.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label608.Height = 0.1458333!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.5861473!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label608.Text = "f) 基礎張力"
        Me.Label608.Top = 55.64374!
        Me.Label608.Width = 2.979968!
        '
        'Label609
        '
        Me.Label609.Border.BottomColor = System.Drawing.Color.Black
        Me.Label609.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label609.Border.LeftColor = System.Drawing.Color.Black
        Me.Label609.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label609.Border.RightColor = System.Drawing.Color.Black
        Me.Label609.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label609.Border.TopColor = System.Drawing.Color.Black
        Me.Label609.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label609.Height = 0.1458333!
        Me.Label609.HyperLink = Nothing
        Me.Label609.Left = 0.791008!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label609.Text = "ft = Ct ・ S ・ ℓ  ="
        Me.Label609.Top = 55.87152!
        Me.Label609.Width = 1.334135!
        '
        'Label610
        '
        Me.Label610.Border.BottomColor = System.Drawing.Color.Black
        Me.Label610.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label610.Border.LeftColor = System.Drawing.Color.Black
        Me.Label610.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label610.Border.RightColor = System.Drawing.Color.Black
        Me.Label610.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label610.Border.TopColor = System.Drawing.Color.Black
        Me.Label610.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label610.Height = 0.1249999!
        Me.Label610.HyperLink = Nothing
        Me.Label610.Left = 1.127466!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label610.Text = "2"
        Me.Label610.Top = 51.34732!
        Me.Label610.Width = 0.07291666!
        '
        'Label611
        '
        Me.Label611.Border.BottomColor = System.Drawing.Color.Black
        Me.Label611.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label611.Border.LeftColor = System.Drawing.Color.Black
        Me.Label611.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label611.Border.RightColor = System.Drawing.Color.Black
        Me.Label611.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label611.Border.TopColor = System.Drawing.Color.Black
        Me.Label611.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label611.Height = 0.1249999!
        Me.Label611.HyperLink = Nothing
        Me.Label611.Left = 1.856632!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label611.Text = "0"
        Me.Label611.Top = 55.92023!
        Me.Label611.Width = 0.09374999!
        '
        'Label612
        '
        Me.Label612.Border.BottomColor = System.Drawing.Color.Black
        Me.Label612.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label612.Border.LeftColor = System.Drawing.Color.Black
        Me.Label612.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label612.Border.RightColor = System.Drawing.Color.Black
        Me.Label612.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label612.Border.TopColor = System.Drawing.Color.Black
        Me.Label612.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label612.Height = 0.1458333!
        Me.Label612.HyperLink = Nothing
        Me.Label612.Left = 0.791008!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label612.Text = "Tq ="
        Me.Label612.Top = 56.84027!
        Me.Label612.Width = 0.3758017!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 1.20292!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 56.91364!
        Me.Line9.Width = 1.122992!
        Me.Line9.X1 = 1.20292!
        Me.Line9.X2 = 2.325912!
        Me.Line9.Y1 = 56.91364!
        Me.Line9.Y2 = 56.91364!
        '
        'Label613
        '
        Me.Label613.Border.BottomColor = System.Drawing.Color.Black
        Me.Label613.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label613.Border.LeftColor = System.Drawing.Color.Black
        Me.Label613.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label613.Border.RightColor = System.Drawing.Color.Black
        Me.Label613.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label613.Border.TopColor = System.Drawing.Color.Black
        Me.Label613.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label613.Height = 0.1458333!
        Me.Label613.HyperLink = Nothing
        Me.Label613.Left = 1.343091!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label613.Text = "Wo ・ ℓ"
        Me.Label613.Top = 56.74911!
        Me.Label613.Width = 0.8237184!
        '
        'Label614
        '
        Me.Label614.Border.BottomColor = System.Drawing.Color.Black
        Me.Label614.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label614.Border.LeftColor = System.Drawing.Color.Black
        Me.Label614.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label614.Border.RightColor = System.Drawing.Color.Black
        Me.Label614.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label614.Border.TopColor = System.Drawing.Color.Black
        Me.Label614.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label614.Height = 0.1354166!
        Me.Label614.HyperLink = Nothing
        Me.Label614.Left = 1.992048!
        Me.Label614.Name = "Label614"
        Me.Label614.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label614.Text = "0"
        Me.Label614.Top = 56.80565!
        Me.Label614.Width = 0.08333332!
        '
        'Label615
        '
        Me.Label615.Border.BottomColor = System.Drawing.Color.Black
        Me.Label615.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label615.Border.LeftColor = System.Drawing.Color.Black
        Me.Label615.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label615.Border.RightColor = System.Drawing.Color.Black
        Me.Label615.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label615.Border.TopColor = System.Drawing.Color.Black
        Me.Label615.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label615.Height = 0.1249999!
        Me.Label615.HyperLink = Nothing
        Me.Label615.Left = 2.064965!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label615.Text = "2"
        Me.Label615.Top = 56.68065!
        Me.Label615.Width = 0.08333332!
        '
        'Label616
        '
        Me.Label616.Border.BottomColor = System.Drawing.Color.Black
        Me.Label616.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label616.Border.LeftColor = System.Drawing.Color.Black
        Me.Label616.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label616.Border.RightColor = System.Drawing.Color.Black
        Me.Label616.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label616.Border.TopColor = System.Drawing.Color.Black
        Me.Label616.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label616.Height = 0.1458333!
        Me.Label616.HyperLink = Nothing
        Me.Label616.Left = 1.332674!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label616.Text = "8 ・ ft"
        Me.Label616.Top = 56.94704!
        Me.Label616.Width = 0.8237184!
        '
        'Label617
        '
        Me.Label617.Border.BottomColor = System.Drawing.Color.Black
        Me.Label617.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label617.Border.LeftColor = System.Drawing.Color.Black
        Me.Label617.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label617.Border.RightColor = System.Drawing.Color.Black
        Me.Label617.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label617.Border.TopColor = System.Drawing.Color.Black
        Me.Label617.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label617.Height = 0.1458333!
        Me.Label617.HyperLink = Nothing
        Me.Label617.Left = 2.363924!
        Me.Label617.Name = "Label617"
        Me.Label617.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label617.Text = "="
        Me.Label617.Top = 56.85329!
        Me.Label617.Width = 0.1674684!
        '
        'Line10
        '
        Me.Line10.Border.BottomColor = System.Drawing.Color.Black
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 2.630003!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 56.91364!
        Me.Line10.Width = 1.508409!
        Me.Line10.X1 = 2.630003!
        Me.Line10.X2 = 4.138412!
        Me.Line10.Y1 = 56.91364!
        Me.Line10.Y2 = 56.91364!
        '
        'Label618
        '
        Me.Label618.Border.BottomColor = System.Drawing.Color.Black
        Me.Label618.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label618.Border.LeftColor = System.Drawing.Color.Black
        Me.Label618.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label618.Border.RightColor = System.Drawing.Color.Black
        Me.Label618.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label618.Border.TopColor = System.Drawing.Color.Black
        Me.Label618.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label618.Height = 0.1458333!
        Me.Label618.HyperLink = Nothing
        Me.Label618.Left = 1.947257!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label618.Text = "(Ct ：横行索垂下比増加係数 1.2)"
        Me.Label618.Top = 56.1736!
        Me.Label618.Width = 2.396635!
        '
        'Label619
        '
        Me.Label619.Border.BottomColor = System.Drawing.Color.Black
        Me.Label619.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label619.Border.LeftColor = System.Drawing.Color.Black
        Me.Label619.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label619.Border.RightColor = System.Drawing.Color.Black
        Me.Label619.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label619.Border.TopColor = System.Drawing.Color.Black
        Me.Label619.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label619.Height = 0.1458333!
        Me.Label619.HyperLink = Nothing
        Me.Label619.Left = 1.947257!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label619.Text = "(ℓ  ：径間長)"
        Me.Label619.Top = 56.38193!
        Me.Label619.Width = 2.396635!
        '
        'Label620
        '
        Me.Label620.Border.BottomColor = System.Drawing.Color.Black
        Me.Label620.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label620.Border.LeftColor = System.Drawing.Color.Black
        Me.Label620.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label620.Border.RightColor = System.Drawing.Color.Black
        Me.Label620.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label620.Border.TopColor = System.Drawing.Color.Black
        Me.Label620.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label620.Height = 0.1249999!
        Me.Label620.HyperLink = Nothing
        Me.Label620.Left = 2.075382!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label620.Text = "0"
        Me.Label620.Top = 56.3994!
        Me.Label620.Width = 0.09374999!
        '
        'Label621
        '
        Me.Label621.Border.BottomColor = System.Drawing.Color.Black
        Me.Label621.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label621.Border.LeftColor = System.Drawing.Color.Black
        Me.Label621.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label621.Border.RightColor = System.Drawing.Color.Black
        Me.Label621.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label621.Border.TopColor = System.Drawing.Color.Black
        Me.Label621.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label621.Height = 0.1458333!
        Me.Label621.HyperLink = Nothing
        Me.Label621.Left = 0.5861473!
        Me.Label621.Name = "Label621"
        Me.Label621.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label621.Text = "g) 高低差による張力"
        Me.Label621.Top = 57.26874!
        Me.Label621.Width = 2.979968!
        '
        'Label622
        '
        Me.Label622.Border.BottomColor = System.Drawing.Color.Black
        Me.Label622.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label622.Border.LeftColor = System.Drawing.Color.Black
        Me.Label622.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label622.Border.RightColor = System.Drawing.Color.Black
        Me.Label622.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label622.Border.TopColor = System.Drawing.Color.Black
        Me.Label622.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label622.Height = 0.1458333!
        Me.Label622.HyperLink = Nothing
        Me.Label622.Left = 0.791008!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label622.Text = "Th = Wo ・ ht ="
        Me.Label622.Top = 57.5486!
        Me.Label622.Width = 1.000802!
        '
        'Label623
        '
        Me.Label623.Border.BottomColor = System.Drawing.Color.Black
        Me.Label623.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label623.Border.LeftColor = System.Drawing.Color.Black
        Me.Label623.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label623.Border.RightColor = System.Drawing.Color.Black
        Me.Label623.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label623.Border.TopColor = System.Drawing.Color.Black
        Me.Label623.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label623.Height = 0.1458333!
        Me.Label623.HyperLink = Nothing
        Me.Label623.Left = 0.5861473!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label623.Text = "h) 横行索の張力合計"
        Me.Label623.Top = 57.90416!
        Me.Label623.Width = 2.979968!
        '
        'Label624
        '
        Me.Label624.Border.BottomColor = System.Drawing.Color.Black
        Me.Label624.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label624.Border.LeftColor = System.Drawing.Color.Black
        Me.Label624.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label624.Border.RightColor = System.Drawing.Color.Black
        Me.Label624.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label624.Border.TopColor = System.Drawing.Color.Black
        Me.Label624.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label624.Height = 0.1458333!
        Me.Label624.HyperLink = Nothing
        Me.Label624.Left = 0.791008!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label624.Text = "Te = Tp + Tu + Tq + Th ="
        Me.Label624.Top = 58.18402!
        Me.Label624.Width = 1.615385!
        '
        'w_wwsaku
        '
        Me.w_wwsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.w_wwsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wwsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.w_wwsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wwsaku.Border.RightColor = System.Drawing.Color.Black
        Me.w_wwsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wwsaku.Border.TopColor = System.Drawing.Color.Black
        Me.w_wwsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wwsaku.Height = 0.1458333!
        Me.w_wwsaku.HyperLink = Nothing
        Me.w_wwsaku.Left = 1.624341!
        Me.w_wwsaku.Name = "w_wwsaku"
        Me.w_wwsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_wwsaku.Text = "w_wwsaku"
        Me.w_wwsaku.Top = 51.30902!
        Me.w_wwsaku.Width = 0.4278851!
        '
        'Label626
        '
        Me.Label626.Border.BottomColor = System.Drawing.Color.Black
        Me.Label626.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label626.Border.LeftColor = System.Drawing.Color.Black
        Me.Label626.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label626.Border.RightColor = System.Drawing.Color.Black
        Me.Label626.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label626.Border.TopColor = System.Drawing.Color.Black
        Me.Label626.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label626.Height = 0.1458333!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 2.051424!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label626.Text = " ×"
        Me.Label626.Top = 51.30902!
        Me.Label626.Width = 0.2820517!
        '
        'w_l5
        '
        Me.w_l5.Border.BottomColor = System.Drawing.Color.Black
        Me.w_l5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_l5.Border.LeftColor = System.Drawing.Color.Black
        Me.w_l5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_l5.Border.RightColor = System.Drawing.Color.Black
        Me.w_l5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_l5.Border.TopColor = System.Drawing.Color.Black
        Me.w_l5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_l5.Height = 0.1458333!
        Me.w_l5.HyperLink = Nothing
        Me.w_l5.Left = 2.332674!
        Me.w_l5.Name = "w_l5"
        Me.w_l5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_l5.Text = "w_l5"
        Me.w_l5.Top = 51.30902!
        Me.w_l5.Width = 0.4278851!
        '
        'Label625
        '
        Me.Label625.Border.BottomColor = System.Drawing.Color.Black
        Me.Label625.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label625.Border.LeftColor = System.Drawing.Color.Black
        Me.Label625.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label625.Border.RightColor = System.Drawing.Color.Black
        Me.Label625.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label625.Border.TopColor = System.Drawing.Color.Black
        Me.Label625.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label625.Height = 0.1458333!
        Me.Label625.HyperLink = Nothing
        Me.Label625.Left = 2.759757!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label625.Text = "= "
        Me.Label625.Top = 51.30902!
        Me.Label625.Width = 0.1778851!
        '
        'w_wssaku
        '
        Me.w_wssaku.Border.BottomColor = System.Drawing.Color.Black
        Me.w_wssaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wssaku.Border.LeftColor = System.Drawing.Color.Black
        Me.w_wssaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wssaku.Border.RightColor = System.Drawing.Color.Black
        Me.w_wssaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wssaku.Border.TopColor = System.Drawing.Color.Black
        Me.w_wssaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.w_wssaku.Height = 0.1458333!
        Me.w_wssaku.HyperLink = Nothing
        Me.w_wssaku.Left = 2.93684!
        Me.w_wssaku.Name = "w_wssaku"
        Me.w_wssaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_wssaku.Text = "w_wssaku"
        Me.w_wssaku.Top = 51.30902!
        Me.w_wssaku.Width = 2.636218!
        '
        'wc_w
        '
        Me.wc_w.Border.BottomColor = System.Drawing.Color.Black
        Me.wc_w.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w.Border.LeftColor = System.Drawing.Color.Black
        Me.wc_w.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w.Border.RightColor = System.Drawing.Color.Black
        Me.wc_w.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w.Border.TopColor = System.Drawing.Color.Black
        Me.wc_w.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w.Height = 0.1458333!
        Me.wc_w.HyperLink = Nothing
        Me.wc_w.Left = 1.822257!
        Me.wc_w.Name = "wc_w"
        Me.wc_w.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.wc_w.Text = "wc_w"
        Me.wc_w.Top = 51.87152!
        Me.wc_w.Width = 1.052885!
        '
        'Label629
        '
        Me.Label629.Border.BottomColor = System.Drawing.Color.Black
        Me.Label629.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label629.Border.LeftColor = System.Drawing.Color.Black
        Me.Label629.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label629.Border.RightColor = System.Drawing.Color.Black
        Me.Label629.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label629.Border.TopColor = System.Drawing.Color.Black
        Me.Label629.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label629.Height = 0.1458333!
        Me.Label629.HyperLink = Nothing
        Me.Label629.Left = 2.905591!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label629.Text = " ="
        Me.Label629.Top = 51.87152!
        Me.Label629.Width = 0.2091351!
        '
        'wc_w23n
        '
        Me.wc_w23n.Border.BottomColor = System.Drawing.Color.Black
        Me.wc_w23n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w23n.Border.LeftColor = System.Drawing.Color.Black
        Me.wc_w23n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w23n.Border.RightColor = System.Drawing.Color.Black
        Me.wc_w23n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w23n.Border.TopColor = System.Drawing.Color.Black
        Me.wc_w23n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.wc_w23n.Height = 0.1458333!
        Me.wc_w23n.HyperLink = Nothing
        Me.wc_w23n.Left = 3.113924!
        Me.wc_w23n.Name = "wc_w23n"
        Me.wc_w23n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.wc_w23n.Text = "wc_w23n"
        Me.wc_w23n.Top = 51.87152!
        Me.wc_w23n.Width = 0.4070518!
        '
        'Label633
        '
        Me.Label633.Border.BottomColor = System.Drawing.Color.Black
        Me.Label633.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.LeftColor = System.Drawing.Color.Black
        Me.Label633.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.RightColor = System.Drawing.Color.Black
        Me.Label633.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.TopColor = System.Drawing.Color.Black
        Me.Label633.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Height = 0.1458333!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 3.520175!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label633.Text = "  (kg/m) "
        Me.Label633.Top = 51.87152!
        Me.Label633.Width = 1.021635!
        '
        'Label634
        '
        Me.Label634.Border.BottomColor = System.Drawing.Color.Black
        Me.Label634.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label634.Border.LeftColor = System.Drawing.Color.Black
        Me.Label634.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label634.Border.RightColor = System.Drawing.Color.Black
        Me.Label634.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label634.Border.TopColor = System.Drawing.Color.Black
        Me.Label634.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label634.Height = 0.1458333!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 2.947257!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label634.Text = "= "
        Me.Label634.Top = 52.50693!
        Me.Label634.Width = 0.1778851!
        '
        'c_n_n
        '
        Me.c_n_n.Border.BottomColor = System.Drawing.Color.Black
        Me.c_n_n.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_n_n.Border.LeftColor = System.Drawing.Color.Black
        Me.c_n_n.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_n_n.Border.RightColor = System.Drawing.Color.Black
        Me.c_n_n.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_n_n.Border.TopColor = System.Drawing.Color.Black
        Me.c_n_n.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_n_n.Height = 0.1458333!
        Me.c_n_n.HyperLink = Nothing
        Me.c_n_n.Left = 3.124341!
        Me.c_n_n.Name = "c_n_n"
        Me.c_n_n.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_n_n.Text = "c_n_n"
        Me.c_n_n.Top = 52.50693!
        Me.c_n_n.Width = 0.5424684!
        '
        'Label599
        '
        Me.Label599.Border.BottomColor = System.Drawing.Color.Black
        Me.Label599.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label599.Border.LeftColor = System.Drawing.Color.Black
        Me.Label599.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label599.Border.RightColor = System.Drawing.Color.Black
        Me.Label599.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label599.Border.TopColor = System.Drawing.Color.Black
        Me.Label599.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label599.Height = 0.1458333!
        Me.Label599.HyperLink = Nothing
        Me.Label599.Left = 2.968091!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label599.Text = "tan("
        Me.Label599.Top = 53.16318!
        Me.Label599.Width = 0.2924684!
        '
        'tanθ_arufa1
        '
        Me.tanθ_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.tanθ_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.tanθ_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.tanθ_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.tanθ_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_arufa1.Height = 0.1458333!
        Me.tanθ_arufa1.HyperLink = Nothing
        Me.tanθ_arufa1.Left = 3.259757!
        Me.tanθ_arufa1.Name = "tanθ_arufa1"
        Me.tanθ_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_arufa1.Text = "tanθ_arufa1"
        Me.tanθ_arufa1.Top = 53.16318!
        Me.tanθ_arufa1.Width = 0.3445517!
        '
        'Label600
        '
        Me.Label600.Border.BottomColor = System.Drawing.Color.Black
        Me.Label600.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label600.Border.LeftColor = System.Drawing.Color.Black
        Me.Label600.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label600.Border.RightColor = System.Drawing.Color.Black
        Me.Label600.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label600.Border.TopColor = System.Drawing.Color.Black
        Me.Label600.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label600.Height = 0.1458333!
        Me.Label600.HyperLink = Nothing
        Me.Label600.Left = 3.603507!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label600.Text = ") + 4 × "
        Me.Label600.Top = 53.16318!
        Me.Label600.Width = 0.5633017!
        '
        'tanθ_s2
        '
        Me.tanθ_s2.Border.BottomColor = System.Drawing.Color.Black
    End Sub
End Class
