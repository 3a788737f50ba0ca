Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使って変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Me.Label608.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label608.Height = 0.1458333!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.565314!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label608.Text = "f) 基礎張力"
        Me.Label608.Top = 54.21666!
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
        Me.Label609.Left = 0.7701747!
        Me.Label609.Name = "Label609"
        Me.Label609.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label609.Text = "ft = Ct ・ S ・ ℓ  ="
        Me.Label609.Top = 54.44443!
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
        Me.Label610.Left = 1.106633!
        Me.Label610.Name = "Label610"
        Me.Label610.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label610.Text = "2"
        Me.Label610.Top = 49.76398!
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
        Me.Label611.Left = 1.835799!
        Me.Label611.Name = "Label611"
        Me.Label611.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label611.Text = "0"
        Me.Label611.Top = 54.49315!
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
        Me.Label612.Left = 0.7701747!
        Me.Label612.Name = "Label612"
        Me.Label612.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label612.Text = "Tq ="
        Me.Label612.Top = 55.41318!
        Me.Label612.Width = 0.3758017!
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
        Me.Label613.Left = 1.322258!
        Me.Label613.Name = "Label613"
        Me.Label613.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label613.Text = "W   ・ ℓ"
        Me.Label613.Top = 55.32203!
        Me.Label613.Width = 0.8237184!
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
        Me.Label615.Left = 2.064966!
        Me.Label615.Name = "Label615"
        Me.Label615.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label615.Text = "2"
        Me.Label615.Top = 55.25357!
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
        Me.Label616.Left = 1.311841!
        Me.Label616.Name = "Label616"
        Me.Label616.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label616.Text = "8 ・ ft"
        Me.Label616.Top = 55.51996!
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
        Me.Label617.Left = 2.343091!
        Me.Label617.Name = "Label617"
        Me.Label617.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label617.Text = "="
        Me.Label617.Top = 55.42621!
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
        Me.Line10.Left = 2.525837!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 55.48655!
        Me.Line10.Width = 2.508408!
        Me.Line10.X1 = 2.525837!
        Me.Line10.X2 = 5.034245!
        Me.Line10.Y1 = 55.48655!
        Me.Line10.Y2 = 55.48655!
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
        Me.Label618.Left = 1.926424!
        Me.Label618.Name = "Label618"
        Me.Label618.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label618.Text = "(Ct ：横行索垂下比増加係数 1.2)"
        Me.Label618.Top = 54.74652!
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
        Me.Label619.Left = 1.926424!
        Me.Label619.Name = "Label619"
        Me.Label619.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label619.Text = "(ℓ  ：径間長)"
        Me.Label619.Top = 54.95485!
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
        Me.Label620.Left = 2.054549!
        Me.Label620.Name = "Label620"
        Me.Label620.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label620.Text = "0"
        Me.Label620.Top = 54.97232!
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
        Me.Label621.Left = 0.565314!
        Me.Label621.Name = "Label621"
        Me.Label621.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label621.Text = "g) 高低差による張力"
        Me.Label621.Top = 55.84166!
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
        Me.Label622.Left = 0.7701747!
        Me.Label622.Name = "Label622"
        Me.Label622.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label622.Text = "Th = Wo ・ ht ="
        Me.Label622.Top = 56.12152!
        Me.Label622.Width = 1.167469!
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
        Me.Label623.Left = 0.565314!
        Me.Label623.Name = "Label623"
        Me.Label623.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label623.Text = "h) 横行索の張力合計"
        Me.Label623.Top = 56.47708!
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
        Me.Label624.Left = 0.7701747!
        Me.Label624.Name = "Label624"
        Me.Label624.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label624.Text = "Te = Tp + Tu + Tq + Th ="
        Me.Label624.Top = 56.75693!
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
        Me.w_wwsaku.Left = 1.603508!
        Me.w_wwsaku.Name = "w_wwsaku"
        Me.w_wwsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_wwsaku.Text = "w_wwsaku"
        Me.w_wwsaku.Top = 49.72568!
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
        Me.Label626.Left = 2.030591!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label626.Text = "× 10   ×"
        Me.Label626.Top = 49.72568!
        Me.Label626.Width = 0.6987184!
        '
        'Label627
        '
        Me.Label627.Border.BottomColor = System.Drawing.Color.Black
        Me.Label627.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label627.Border.LeftColor = System.Drawing.Color.Black
        Me.Label627.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label627.Border.RightColor = System.Drawing.Color.Black
        Me.Label627.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label627.Border.TopColor = System.Drawing.Color.Black
        Me.Label627.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label627.Height = 0.1249999!
        Me.Label627.HyperLink = Nothing
        Me.Label627.Left = 2.377466!
        Me.Label627.Name = "Label627"
        Me.Label627.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label627.Text = "-3"
        Me.Label627.Top = 49.68065!
        Me.Label627.Width = 0.1666667!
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
        Me.w_l5.Left = 2.728508!
        Me.w_l5.Name = "w_l5"
        Me.w_l5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_l5.Text = "w_l5"
        Me.w_l5.Top = 49.72568!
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
        Me.Label625.Left = 3.155591!
        Me.Label625.Name = "Label625"
        Me.Label625.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label625.Text = "= "
        Me.Label625.Top = 49.72568!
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
        Me.w_wssaku.Left = 3.332674!
        Me.w_wssaku.Name = "w_wssaku"
        Me.w_wssaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.w_wssaku.Text = "w_wssaku"
        Me.w_wssaku.Top = 49.72568!
        Me.w_wssaku.Width = 2.157052!
        '
        'Label628
        '
        Me.Label628.Border.BottomColor = System.Drawing.Color.Black
        Me.Label628.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label628.Border.LeftColor = System.Drawing.Color.Black
        Me.Label628.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label628.Border.RightColor = System.Drawing.Color.Black
        Me.Label628.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label628.Border.TopColor = System.Drawing.Color.Black
        Me.Label628.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label628.Height = 0.1458333!
        Me.Label628.HyperLink = Nothing
        Me.Label628.Left = 2.145174!
        Me.Label628.Name = "Label628"
        Me.Label628.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label628.Text = "9.81 × ("
        Me.Label628.Top = 50.28818!
        Me.Label628.Width = 0.5945517!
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
        Me.wc_w.Left = 2.770174!
        Me.wc_w.Name = "wc_w"
        Me.wc_w.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.wc_w.Text = "wc_w"
        Me.wc_w.Top = 50.28818!
        Me.wc_w.Width = 1.073718!
        '
        'Label630
        '
        Me.Label630.Border.BottomColor = System.Drawing.Color.Black
        Me.Label630.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label630.Border.LeftColor = System.Drawing.Color.Black
        Me.Label630.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label630.Border.RightColor = System.Drawing.Color.Black
        Me.Label630.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label630.Border.TopColor = System.Drawing.Color.Black
        Me.Label630.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label630.Height = 0.1458333!
        Me.Label630.HyperLink = Nothing
        Me.Label630.Left = 3.863925!
        Me.Label630.Name = "Label630"
        Me.Label630.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label630.Text = ")"
        Me.Label630.Top = 50.28818!
        Me.Label630.Width = 0.2299684!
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
        Me.Label629.Left = 3.978508!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label629.Text = "× 10　 ="
        Me.Label629.Top = 50.28818!
        Me.Label629.Width = 0.7924685!
        '
        'Label631
        '
        Me.Label631.Border.BottomColor = System.Drawing.Color.Black
        Me.Label631.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label631.Border.LeftColor = System.Drawing.Color.Black
        Me.Label631.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label631.Border.RightColor = System.Drawing.Color.Black
        Me.Label631.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label631.Border.TopColor = System.Drawing.Color.Black
        Me.Label631.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label631.Height = 0.1145833!
        Me.Label631.HyperLink = Nothing
        Me.Label631.Left = 4.325385!
        Me.Label631.Name = "Label631"
        Me.Label631.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label631.Text = "-3"
        Me.Label631.Top = 50.24315!
        Me.Label631.Width = 0.15625!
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
        Me.wc_w23n.Left = 4.655591!
        Me.wc_w23n.Name = "wc_w23n"
        Me.wc_w23n.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.wc_w23n.Text = "wc_w23n"
        Me.wc_w23n.Top = 50.28818!
        Me.wc_w23n.Width = 0.5216351!
        '
        'Label632
        '
        Me.Label632.Border.BottomColor = System.Drawing.Color.Black
        Me.Label632.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label632.Border.LeftColor = System.Drawing.Color.Black
        Me.Label632.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label632.Border.RightColor = System.Drawing.Color.Black
        Me.Label632.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label632.Border.TopColor = System.Drawing.Color.Black
        Me.Label632.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label632.Height = 0.1145833!
        Me.Label632.HyperLink = Nothing
        Me.Label632.Left = 5.408719!
        Me.Label632.Name = "Label632"
        Me.Label632.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label632.Text = "-3"
        Me.Label632.Top = 50.25357!
        Me.Label632.Width = 0.1770834!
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
        Me.Label634.Left = 2.926424!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label634.Text = "= "
        Me.Label634.Top = 50.9236!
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
        Me.c_n_n.Left = 3.103508!
        Me.c_n_n.Name = "c_n_n"
        Me.c_n_n.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_n_n.Text = "c_n_n"
        Me.c_n_n.Top = 50.9236!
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
        Me.Label599.Left = 2.936841!
        Me.Label599.Name = "Label599"
        Me.Label599.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label599.Text = "tan("
        Me.Label599.Top = 51.57985!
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
        Me.tanθ_arufa1.Left = 3.228507!
        Me.tanθ_arufa1.Name = "tanθ_arufa1"
        Me.tanθ_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_arufa1.Text = "tanθ_arufa1"
        Me.tanθ_arufa1.Top = 51.57985!
        Me.tanθ_arufa1.Width = 0.3653851!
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
        Me.Label600.Left = 3.62434!
        Me.Label600.Name = "Label600"
        Me.Label600.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label600.Text = ") + 4 × "
        Me.Label600.Top = 51.57985!
        Me.Label600.Width = 0.5633017!
        '
        'tanθ_s2
        '
        Me.tanθ_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.RightColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Border.TopColor = System.Drawing.Color.Black
        Me.tanθ_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.tanθ_s2.Height = 0.1458333!
        Me.tanθ_s2.HyperLink = Nothing
        Me.tanθ_s2.Left = 4.186841!
        Me.tanθ_s2.Name = "tanθ_s2"
        Me.tanθ_s2.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_s2.Text = "tanθ_s2"
        Me.tanθ_s2.Top = 51.57985!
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
        Me.Label636.Left = 4.551425!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label636.Text = " × ( 1 + "
        Me.Label636.Top = 51.57985!
        Me.Label636.Width = 0.6466351!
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
        Me.tanθ_nsaku.Left = 5.186841!
        Me.tanθ_nsaku.Name = "tanθ_nsaku"
        Me.tanθ_nsaku.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_nsaku.Text = "tanθ_nsaku"
        Me.tanθ_nsaku.Top = 51.57985!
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
        Me.Label637.Left = 5.551425!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label637.Text = ")= "
        Me.Label637.Top = 51.57985!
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
        Me.tanθ_otans.Left = 5.728508!
        Me.tanθ_otans.Name = "tanθ_otans"
        Me.tanθ_otans.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.tanθ_otans.Text = "tanθ_otans"
        Me.tanθ_otans.Top = 51.57985!
        Me.tanθ_otans.Width = 0.9591351!
        '
        'θ_osita
        '
        Me.θ_osita.Border.BottomColor = System.Drawing.Color.Black
        Me.θ_osita.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
