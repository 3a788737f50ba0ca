Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.Label366.Border.TopColor = System.Drawing.Color.Black
        Me.Label366.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label366.Height = 0.1354166!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 2.363579!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label366.Text = "2"
        Me.Label366.Top = 24.73274!
        Me.Label366.Width = 0.08333337!
        '
        'Label367
        '
        Me.Label367.Border.BottomColor = System.Drawing.Color.Black
        Me.Label367.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label367.Border.LeftColor = System.Drawing.Color.Black
        Me.Label367.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label367.Border.RightColor = System.Drawing.Color.Black
        Me.Label367.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label367.Border.TopColor = System.Drawing.Color.Black
        Me.Label367.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label367.Height = 0.1249999!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 2.791888!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label367.Text = "4"
        Me.Label367.Top = 24.73213!
        Me.Label367.Width = 0.07291671!
        '
        'Label369
        '
        Me.Label369.Border.BottomColor = System.Drawing.Color.Black
        Me.Label369.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label369.Border.LeftColor = System.Drawing.Color.Black
        Me.Label369.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label369.Border.RightColor = System.Drawing.Color.Black
        Me.Label369.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label369.Border.TopColor = System.Drawing.Color.Black
        Me.Label369.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label369.Height = 0.2430555!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 1.801426!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label369.Text = "("
        Me.Label369.Top = 24.60763!
        Me.Label369.Width = 0.1153854!
        '
        'Label370
        '
        Me.Label370.Border.BottomColor = System.Drawing.Color.Black
        Me.Label370.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label370.Border.LeftColor = System.Drawing.Color.Black
        Me.Label370.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label370.Border.RightColor = System.Drawing.Color.Black
        Me.Label370.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label370.Border.TopColor = System.Drawing.Color.Black
        Me.Label370.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label370.Height = 0.1458333!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 1.922954!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label370.Text = "1 +"
        Me.Label370.Top = 24.66053!
        Me.Label370.Width = 0.250802!
        '
        'Label371
        '
        Me.Label371.Border.BottomColor = System.Drawing.Color.Black
        Me.Label371.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label371.Border.LeftColor = System.Drawing.Color.Black
        Me.Label371.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label371.Border.RightColor = System.Drawing.Color.Black
        Me.Label371.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label371.Border.TopColor = System.Drawing.Color.Black
        Me.Label371.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label371.Height = 0.2430555!
        Me.Label371.HyperLink = Nothing
        Me.Label371.Left = 3.405592!
        Me.Label371.Name = "Label371"
        Me.Label371.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label371.Text = ")"
        Me.Label371.Top = 24.62499!
        Me.Label371.Width = 0.08413538!
        '
        'Label372
        '
        Me.Label372.Border.BottomColor = System.Drawing.Color.Black
        Me.Label372.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label372.Border.LeftColor = System.Drawing.Color.Black
        Me.Label372.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label372.Border.RightColor = System.Drawing.Color.Black
        Me.Label372.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label372.Border.TopColor = System.Drawing.Color.Black
        Me.Label372.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label372.Height = 0.1458333!
        Me.Label372.HyperLink = Nothing
        Me.Label372.Left = 3.131287!
        Me.Label372.Name = "Label372"
        Me.Label372.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label372.Text = "⊿d "
        Me.Label372.Top = 24.66666!
        Me.Label372.Width = 0.2264965!
        '
        'Line93
        '
        Me.Line93.Border.BottomColor = System.Drawing.Color.Black
        Me.Line93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line93.Border.LeftColor = System.Drawing.Color.Black
        Me.Line93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line93.Border.RightColor = System.Drawing.Color.Black
        Me.Line93.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line93.Border.TopColor = System.Drawing.Color.Black
        Me.Line93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line93.Height = 0!
        Me.Line93.Left = 1.595282!
        Me.Line93.LineWeight = 1.0!
        Me.Line93.Name = "Line93"
        Me.Line93.Top = 24.89974!
        Me.Line93.Width = 2.039656!
        Me.Line93.X1 = 1.595282!
        Me.Line93.X2 = 3.634938!
        Me.Line93.Y1 = 24.89974!
        Me.Line93.Y2 = 24.89974!
        '
        'Label359
        '
        Me.Label359.Border.BottomColor = System.Drawing.Color.Black
        Me.Label359.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label359.Border.LeftColor = System.Drawing.Color.Black
        Me.Label359.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label359.Border.RightColor = System.Drawing.Color.Black
        Me.Label359.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label359.Border.TopColor = System.Drawing.Color.Black
        Me.Label359.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label359.Height = 0.1458333!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 2.159065!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label359.Text = "(1 - ⊿d)"
        Me.Label359.Top = 24.93402!
        Me.Label359.Width = 1.004274!
        '
        'Line95
        '
        Me.Line95.Border.BottomColor = System.Drawing.Color.Black
        Me.Line95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line95.Border.LeftColor = System.Drawing.Color.Black
        Me.Line95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line95.Border.RightColor = System.Drawing.Color.Black
        Me.Line95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line95.Border.TopColor = System.Drawing.Color.Black
        Me.Line95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line95.Height = 0!
        Me.Line95.Left = 1.577921!
        Me.Line95.LineWeight = 1.0!
        Me.Line95.Name = "Line95"
        Me.Line95.Top = 25.12891!
        Me.Line95.Width = 3.382709!
        Me.Line95.X1 = 1.577921!
        Me.Line95.X2 = 4.96063!
        Me.Line95.Y1 = 25.12891!
        Me.Line95.Y2 = 25.12891!
        '
        'Line96
        '
        Me.Line96.Border.BottomColor = System.Drawing.Color.Black
        Me.Line96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line96.Border.LeftColor = System.Drawing.Color.Black
        Me.Line96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line96.Border.RightColor = System.Drawing.Color.Black
        Me.Line96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line96.Border.TopColor = System.Drawing.Color.Black
        Me.Line96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line96.Height = 0.5208302!
        Me.Line96.Left = 1.421474!
        Me.Line96.LineWeight = 1.0!
        Me.Line96.Name = "Line96"
        Me.Line96.Top = 25.12873!
        Me.Line96.Width = 0.15625!
        Me.Line96.X1 = 1.577724!
        Me.Line96.X2 = 1.421474!
        Me.Line96.Y1 = 25.12873!
        Me.Line96.Y2 = 25.64956!
        '
        'Line97
        '
        Me.Line97.Border.BottomColor = System.Drawing.Color.Black
        Me.Line97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line97.Border.LeftColor = System.Drawing.Color.Black
        Me.Line97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line97.Border.RightColor = System.Drawing.Color.Black
        Me.Line97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line97.Border.TopColor = System.Drawing.Color.Black
        Me.Line97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line97.Height = 0.04167175!
        Me.Line97.Left = 1.40585!
        Me.Line97.LineWeight = 1.0!
        Me.Line97.Name = "Line97"
        Me.Line97.Top = 25.61312!
        Me.Line97.Width = 0.015625!
        Me.Line97.X1 = 1.40585!
        Me.Line97.X2 = 1.421475!
        Me.Line97.Y1 = 25.61312!
        Me.Line97.Y2 = 25.65479!
        '
        'Line98
        '
        Me.Line98.Border.BottomColor = System.Drawing.Color.Black
        Me.Line98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line98.Border.LeftColor = System.Drawing.Color.Black
        Me.Line98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line98.Border.RightColor = System.Drawing.Color.Black
        Me.Line98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line98.Border.TopColor = System.Drawing.Color.Black
        Me.Line98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line98.Height = 0.02369881!
        Me.Line98.Left = 1.394232!
        Me.Line98.LineWeight = 1.0!
        Me.Line98.Name = "Line98"
        Me.Line98.Top = 25.61144!
        Me.Line98.Width = 0.01264298!
        Me.Line98.X1 = 1.394232!
        Me.Line98.X2 = 1.406875!
        Me.Line98.Y1 = 25.63514!
        Me.Line98.Y2 = 25.61144!
        '
        'Label361
        '
        Me.Label361.Border.BottomColor = System.Drawing.Color.Black
        Me.Label361.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label361.Border.LeftColor = System.Drawing.Color.Black
        Me.Label361.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label361.Border.RightColor = System.Drawing.Color.Black
        Me.Label361.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label361.Border.TopColor = System.Drawing.Color.Black
        Me.Label361.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label361.Height = 0.1458333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 0.9958693!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label361.Text = "    ="
        Me.Label361.Top = 25.32986!
        Me.Label361.Width = 0.407052!
        '
        'Label362
        '
        Me.Label362.Border.BottomColor = System.Drawing.Color.Black
        Me.Label362.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label362.Border.LeftColor = System.Drawing.Color.Black
        Me.Label362.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label362.Border.RightColor = System.Drawing.Color.Black
        Me.Label362.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label362.Border.TopColor = System.Drawing.Color.Black
        Me.Label362.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label362.Height = 0.1458333!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 2.84922!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label362.Text = "3"
        Me.Label362.Top = 25.14542!
        Me.Label362.Width = 0.250802!
        '
        'Label363
        '
        Me.Label363.Border.BottomColor = System.Drawing.Color.Black
        Me.Label363.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label363.Border.LeftColor = System.Drawing.Color.Black
        Me.Label363.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label363.Border.RightColor = System.Drawing.Color.Black
        Me.Label363.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label363.Border.TopColor = System.Drawing.Color.Black
        Me.Label363.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label363.Height = 0.1458333!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 2.063272!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label363.Text = "8 ×"
        Me.Label363.Top = 25.33354!
        Me.Label363.Width = 0.2904262!
        '
        'Label374
        '
        Me.Label374.Border.BottomColor = System.Drawing.Color.Black
        Me.Label374.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label374.Border.LeftColor = System.Drawing.Color.Black
        Me.Label374.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label374.Border.RightColor = System.Drawing.Color.Black
        Me.Label374.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label374.Border.TopColor = System.Drawing.Color.Black
        Me.Label374.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label374.Height = 0.2430555!
        Me.Label374.HyperLink = Nothing
        Me.Label374.Left = 1.659064!
        Me.Label374.Name = "Label374"
        Me.Label374.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label374.Text = "("
        Me.Label374.Top = 25.18749!
        Me.Label374.Width = 0.1153854!
        '
        'Label375
        '
        Me.Label375.Border.BottomColor = System.Drawing.Color.Black
        Me.Label375.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label375.Border.LeftColor = System.Drawing.Color.Black
        Me.Label375.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label375.Border.RightColor = System.Drawing.Color.Black
        Me.Label375.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label375.Border.TopColor = System.Drawing.Color.Black
        Me.Label375.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label375.Height = 0.1458333!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 1.780592!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label375.Text = "1 +"
        Me.Label375.Top = 25.2404!
        Me.Label375.Width = 0.250802!
        '
        'Label376
        '
        Me.Label376.Border.BottomColor = System.Drawing.Color.Black
        Me.Label376.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label376.Border.LeftColor = System.Drawing.Color.Black
        Me.Label376.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label376.Border.RightColor = System.Drawing.Color.Black
        Me.Label376.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label376.Border.TopColor = System.Drawing.Color.Black
        Me.Label376.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label376.Height = 0.2430555!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 4.929897!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label376.Text = ")"
        Me.Label376.Top = 25.20485!
        Me.Label376.Width = 0.08413538!
        '
        'ii_1_l61
        '
        Me.ii_1_l61.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_1_l61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l61.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_1_l61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l61.Border.RightColor = System.Drawing.Color.Black
        Me.ii_1_l61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l61.Border.TopColor = System.Drawing.Color.Black
        Me.ii_1_l61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l61.Height = 0.1456693!
        Me.ii_1_l61.HyperLink = Nothing
        Me.ii_1_l61.Left = 4.332676!
        Me.ii_1_l61.Name = "ii_1_l61"
        Me.ii_1_l61.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_1_l61.Text = "ii_1_l61"
        Me.ii_1_l61.Top = 25.24652!
        Me.ii_1_l61.Width = 0.5708662!
        '
        'ii_1_l62
        '
        Me.ii_1_l62.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_1_l62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l62.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_1_l62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l62.Border.RightColor = System.Drawing.Color.Black
        Me.ii_1_l62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l62.Border.TopColor = System.Drawing.Color.Black
        Me.ii_1_l62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_1_l62.Height = 0.1458333!
        Me.ii_1_l62.HyperLink = Nothing
        Me.ii_1_l62.Left = 1.631287!
        Me.ii_1_l62.Name = "ii_1_l62"
        Me.ii_1_l62.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_1_l62.Text = "ii_1_l62"
        Me.ii_1_l62.Top = 25.5243!
        Me.ii_1_l62.Width = 3.275107!
        '
        'ii_2_s2
        '
        Me.ii_2_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_2_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_2_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_s2.Border.RightColor = System.Drawing.Color.Black
        Me.ii_2_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_s2.Border.TopColor = System.Drawing.Color.Black
        Me.ii_2_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_s2.Height = 0.1458333!
        Me.ii_2_s2.HyperLink = Nothing
        Me.ii_2_s2.Left = 2.354939!
        Me.ii_2_s2.Name = "ii_2_s2"
        Me.ii_2_s2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_2_s2.Text = "ii_2_s2"
        Me.ii_2_s2.Top = 25.33354!
        Me.ii_2_s2.Width = 0.4293151!
        '
        'Label368
        '
        Me.Label368.Border.BottomColor = System.Drawing.Color.Black
        Me.Label368.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label368.Border.LeftColor = System.Drawing.Color.Black
        Me.Label368.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label368.Border.RightColor = System.Drawing.Color.Black
        Me.Label368.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label368.Border.TopColor = System.Drawing.Color.Black
        Me.Label368.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label368.Height = 0.1249999!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 2.769828!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label368.Text = "2"
        Me.Label368.Top = 25.31608!
        Me.Label368.Width = 0.08333337!
        '
        'Label373
        '
        Me.Label373.Border.BottomColor = System.Drawing.Color.Black
        Me.Label373.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label373.Border.LeftColor = System.Drawing.Color.Black
        Me.Label373.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label373.Border.RightColor = System.Drawing.Color.Black
        Me.Label373.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label373.Border.TopColor = System.Drawing.Color.Black
        Me.Label373.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label373.Height = 0.1458333!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 2.879245!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label373.Text = "× cos  ("
        Me.Label373.Top = 25.34048!
        Me.Label373.Width = 0.6272318!
        '
        'Label379
        '
        Me.Label379.Border.BottomColor = System.Drawing.Color.Black
        Me.Label379.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label379.Border.LeftColor = System.Drawing.Color.Black
        Me.Label379.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label379.Border.RightColor = System.Drawing.Color.Black
        Me.Label379.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label379.Border.TopColor = System.Drawing.Color.Black
        Me.Label379.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label379.Height = 0.1145833!
        Me.Label379.HyperLink = Nothing
        Me.Label379.Left = 3.302304!
        Me.Label379.Name = "Label379"
        Me.Label379.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label379.Text = "4"
        Me.Label379.Top = 25.3363!
        Me.Label379.Width = 0.07291671!
        '
        'ii_2_arufa1
        '
        Me.ii_2_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_2_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_2_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.ii_2_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.ii_2_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_arufa1.Height = 0.1458333!
        Me.ii_2_arufa1.HyperLink = Nothing
        Me.ii_2_arufa1.Left = 3.497299!
        Me.ii_2_arufa1.Name = "ii_2_arufa1"
        Me.ii_2_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_2_arufa1.Text = "ii_2_arufa1"
        Me.ii_2_arufa1.Top = 25.34743!
        Me.ii_2_arufa1.Width = 0.4397317!
        '
        'Label381
        '
        Me.Label381.Border.BottomColor = System.Drawing.Color.Black
        Me.Label381.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label381.Border.LeftColor = System.Drawing.Color.Black
        Me.Label381.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label381.Border.RightColor = System.Drawing.Color.Black
        Me.Label381.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label381.Border.TopColor = System.Drawing.Color.Black
        Me.Label381.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label381.Height = 0.1458333!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 3.940315!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label381.Text = ")"
        Me.Label381.Top = 25.34027!
        Me.Label381.Width = 0.1084409!
        '
        'Label360
        '
        Me.Label360.Border.BottomColor = System.Drawing.Color.Black
        Me.Label360.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label360.Border.LeftColor = System.Drawing.Color.Black
        Me.Label360.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label360.Border.RightColor = System.Drawing.Color.Black
        Me.Label360.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label360.Border.TopColor = System.Drawing.Color.Black
        Me.Label360.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label360.Height = 0.1458333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 1.006286!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label360.Text = "    ="
        Me.Label360.Top = 25.75694!
        Me.Label360.Width = 0.407052!
        '
        'ii_2_ED
        '
        Me.ii_2_ED.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_2_ED.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_ED.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_2_ED.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_ED.Border.RightColor = System.Drawing.Color.Black
        Me.ii_2_ED.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_ED.Border.TopColor = System.Drawing.Color.Black
        Me.ii_2_ED.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_ED.Height = 0.1458333!
        Me.ii_2_ED.HyperLink = Nothing
        Me.ii_2_ED.Left = 1.419481!
        Me.ii_2_ED.Name = "ii_2_ED"
        Me.ii_2_ED.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_2_ED.Text = ""
        Me.ii_2_ED.Top = 25.76388!
        Me.ii_2_ED.Width = 0.5528854!
        '
        'Label377
        '
        Me.Label377.Border.BottomColor = System.Drawing.Color.Black
        Me.Label377.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label377.Border.LeftColor = System.Drawing.Color.Black
        Me.Label377.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label377.Border.RightColor = System.Drawing.Color.Black
        Me.Label377.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label377.Border.TopColor = System.Drawing.Color.Black
        Me.Label377.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label377.Height = 0.1458333!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 1.009758!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label377.Text = "εt ="
        Me.Label377.Top = 26.27777!
        Me.Label377.Width = 0.407052!
        '
        'Label378
        '
        Me.Label378.Border.BottomColor = System.Drawing.Color.Black
        Me.Label378.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label378.Border.LeftColor = System.Drawing.Color.Black
        Me.Label378.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label378.Border.RightColor = System.Drawing.Color.Black
        Me.Label378.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label378.Border.TopColor = System.Drawing.Color.Black
        Me.Label378.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label378.Height = 0.1458333!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 1.416008!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label378.Text = "1 +"
        Me.Label378.Top = 26.28554!
        Me.Label378.Width = 0.250802!
        '
        'Label380
        '
        Me.Label380.Border.BottomColor = System.Drawing.Color.Black
        Me.Label380.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label380.Border.LeftColor = System.Drawing.Color.Black
        Me.Label380.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label380.Border.RightColor = System.Drawing.Color.Black
        Me.Label380.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label380.Border.TopColor = System.Drawing.Color.Black
        Me.Label380.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label380.Height = 0.1458333!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 1.811842!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label380.Text = "16S ・ cos  α"
        Me.Label380.Top = 26.3654!
        Me.Label380.Width = 0.9174687!
        '
        'Label382
        '
        Me.Label382.Border.BottomColor = System.Drawing.Color.Black
        Me.Label382.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Border.LeftColor = System.Drawing.Color.Black
        Me.Label382.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Border.RightColor = System.Drawing.Color.Black
        Me.Label382.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Border.TopColor = System.Drawing.Color.Black
        Me.Label382.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Height = 0.1145833!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 2.023299!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label382.Text = "2"
        Me.Label382.Top = 26.35774!
        Me.Label382.Width = 0.07291671!
        '
        'Label383
        '
        Me.Label383.Border.BottomColor = System.Drawing.Color.Black
        Me.Label383.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label383.Border.LeftColor = System.Drawing.Color.Black
        Me.Label383.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label383.Border.RightColor = System.Drawing.Color.Black
        Me.Label383.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label383.Border.TopColor = System.Drawing.Color.Black
        Me.Label383.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label383.Height = 0.1249999!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 2.467745!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label383.Text = "4"
        Me.Label383.Top = 26.3508!
        Me.Label383.Width = 0.07291671!
        '
        'Label384
        '
        Me.Label384.Border.BottomColor = System.Drawing.Color.Black
        Me.Label384.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label384.Border.LeftColor = System.Drawing.Color.Black
        Me.Label384.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label384.Border.RightColor = System.Drawing.Color.Black
        Me.Label384.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label384.Border.TopColor = System.Drawing.Color.Black
        Me.Label384.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label384.Height = 0.1458333!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 2.162536!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label384.Text = "3"
        Me.Label384.Top = 26.18484!
        Me.Label384.Width = 0.250802!
        '
        'Label385
        '
        Me.Label385.Border.BottomColor = System.Drawing.Color.Black
        Me.Label385.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label385.Border.LeftColor = System.Drawing.Color.Black
        Me.Label385.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label385.Border.RightColor = System.Drawing.Color.Black
        Me.Label385.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label385.Border.TopColor = System.Drawing.Color.Black
        Me.Label385.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label385.Height = 0.1458333!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 2.853508!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label385.Text = "ω ・ t"
        Me.Label385.Top = 26.27083!
        Me.Label385.Width = 0.6223298!
        '
        'Label386
        '
        Me.Label386.Border.BottomColor = System.Drawing.Color.Black
        Me.Label386.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label386.Border.LeftColor = System.Drawing.Color.Black
        Me.Label386.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label386.Border.RightColor = System.Drawing.Color.Black
        Me.Label386.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label386.Border.TopColor = System.Drawing.Color.Black
        Me.Label386.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label386.Height = 0.1458333!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 1.009758!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label386.Text = "    ="
        Me.Label386.Top = 26.67708!
        Me.Label386.Width = 0.407052!
        '
        'Line102
        '
        Me.Line102.Border.BottomColor = System.Drawing.Color.Black
        Me.Line102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line102.Border.LeftColor = System.Drawing.Color.Black
        Me.Line102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line102.Border.RightColor = System.Drawing.Color.Black
        Me.Line102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line102.Border.TopColor = System.Drawing.Color.Black
        Me.Line102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line102.Height = 0!
        Me.Line102.Left = 1.695976!
        Me.Line102.LineWeight = 1.0!
        Me.Line102.Name = "Line102"
        Me.Line102.Top = 26.73655!
        Me.Line102.Width = 1.987574!
        Me.Line102.X1 = 1.695976!
        Me.Line102.X2 = 3.68355!
        Me.Line102.Y1 = 26.73655!
        Me.Line102.Y2 = 26.73655!
        '
        'Label387
        '
        Me.Label387.Border.BottomColor = System.Drawing.Color.Black
        Me.Label387.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label387.Border.LeftColor = System.Drawing.Color.Black
        Me.Label387.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label387.Border.RightColor = System.Drawing.Color.Black
        Me.Label387.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label387.Border.TopColor = System.Drawing.Color.Black
        Me.Label387.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label387.Height = 0.1458333!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 1.416009!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label387.Text = "1 +"
        Me.Label387.Top = 26.68137!
        Me.Label387.Width = 0.250802!
        '
        'Label388
        '
        Me.Label388.Border.BottomColor = System.Drawing.Color.Black
        Me.Label388.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label388.Border.LeftColor = System.Drawing.Color.Black
        Me.Label388.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label388.Border.RightColor = System.Drawing.Color.Black
        Me.Label388.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label388.Border.TopColor = System.Drawing.Color.Black
        Me.Label388.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label388.Height = 0.1458333!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 1.811842!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label388.Text = "16 ×"
        Me.Label388.Top = 26.79248!
        Me.Label388.Width = 0.3410798!
        '
        'Label389
        '
        Me.Label389.Border.BottomColor = System.Drawing.Color.Black
        Me.Label389.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label389.Border.LeftColor = System.Drawing.Color.Black
        Me.Label389.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label389.Border.RightColor = System.Drawing.Color.Black
        Me.Label389.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label389.Border.TopColor = System.Drawing.Color.Black
        Me.Label389.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label389.Height = 0.1249999!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 2.540661!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label389.Text = "2"
        Me.Label389.Top = 26.76053!
        Me.Label389.Width = 0.07291671!
        '
        'Label390
        '
        Me.Label390.Border.BottomColor = System.Drawing.Color.Black
        Me.Label390.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
