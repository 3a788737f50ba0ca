Partial Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.RightColor = System.Drawing.Color.Black
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.TopColor = System.Drawing.Color.Black
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.1458333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 2.968095!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label85.Text = "="
        Me.Label85.Top = 3.519522!
        Me.Label85.Width = 0.1249997!
        '
        'Label86
        '
        Me.Label86.Border.BottomColor = System.Drawing.Color.Black
        Me.Label86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.LeftColor = System.Drawing.Color.Black
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.RightColor = System.Drawing.Color.Black
        Me.Label86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.TopColor = System.Drawing.Color.Black
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Height = 0.1458333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 3.093094!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label86.Text = "tan"
        Me.Label86.Top = 3.519521!
        Me.Label86.Width = 0.3437497!
        '
        'Label87
        '
        Me.Label87.Border.BottomColor = System.Drawing.Color.Black
        Me.Label87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.LeftColor = System.Drawing.Color.Black
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.RightColor = System.Drawing.Color.Black
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.TopColor = System.Drawing.Color.Black
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Height = 0.125!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 3.291666!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label87.Text = "-1"
        Me.Label87.Top = 3.468749!
        Me.Label87.Width = 0.1458334!
        '
        'Label88
        '
        Me.Label88.Border.BottomColor = System.Drawing.Color.Black
        Me.Label88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.LeftColor = System.Drawing.Color.Black
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.RightColor = System.Drawing.Color.Black
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.TopColor = System.Drawing.Color.Black
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Height = 0.2604167!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 6.572917!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label88.Text = ")"
        Me.Label88.Top = 2.708334!
        Me.Label88.Width = 0.1049687!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 3.5625!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.572917!
        Me.Line15.Width = 2.322917!
        Me.Line15.X1 = 3.5625!
        Me.Line15.X2 = 5.885417!
        Me.Line15.Y1 = 3.572917!
        Me.Line15.Y2 = 3.572917!
        '
        'φs2_Ps
        '
        Me.φs2_Ps.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Height = 0.1458333!
        Me.φs2_Ps.HyperLink = Nothing
        Me.φs2_Ps.Left = 3.634761!
        Me.φs2_Ps.Name = "φs2_Ps"
        Me.φs2_Ps.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_Ps.Text = "P・i +S ・ Ws"
        Me.φs2_Ps.Top = 3.415355!
        Me.φs2_Ps.Width = 2.15625!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.Black
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.LeftColor = System.Drawing.Color.Black
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.RightColor = System.Drawing.Color.Black
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.TopColor = System.Drawing.Color.Black
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Height = 0.1458333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.926426!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label92.Text = "+"
        Me.Label92.Top = 3.498688!
        Me.Label92.Width = 0.1249997!
        '
        'φs2_Hs
        '
        Me.φs2_Hs.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Height = 0.1458333!
        Me.φs2_Hs.HyperLink = Nothing
        Me.φs2_Hs.Left = 4.270176!
        Me.φs2_Hs.Name = "φs2_Hs"
        Me.φs2_Hs.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_Hs.Text = "2Hs"
        Me.φs2_Hs.Top = 3.602855!
        Me.φs2_Hs.Width = 0.9999997!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0!
        Me.Line16.Left = 6.104167!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.5625!
        Me.Line16.Width = 0.447917!
        Me.Line16.X1 = 6.104167!
        Me.Line16.X2 = 6.552083!
        Me.Line16.Y1 = 3.5625!
        Me.Line16.Y2 = 3.5625!
        '
        'φs2_h2
        '
        Me.φs2_h2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Height = 0.1458333!
        Me.φs2_h2.HyperLink = Nothing
        Me.φs2_h2.Left = 6.113926!
        Me.φs2_h2.Name = "φs2_h2"
        Me.φs2_h2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_h2.Text = "@@@@"
        Me.φs2_h2.Top = 3.404938!
        Me.φs2_h2.Width = 0.4062497!
        '
        'φs2_s2
        '
        Me.φs2_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Height = 0.1458333!
        Me.φs2_s2.HyperLink = Nothing
        Me.φs2_s2.Left = 6.124342!
        Me.φs2_s2.Name = "φs2_s2"
        Me.φs2_s2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_s2.Text = "@@@@"
        Me.φs2_s2.Top = 3.582021!
        Me.φs2_s2.Width = 0.4062497!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.Black
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.LeftColor = System.Drawing.Color.Black
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.RightColor = System.Drawing.Color.Black
        Me.Label96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.TopColor = System.Drawing.Color.Black
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Height = 0.28125!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 7.208333!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label96.Text = ")"
        Me.Label96.Top = 3.3125!
        Me.Label96.Width = 0.1049687!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.Black
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.LeftColor = System.Drawing.Color.Black
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.RightColor = System.Drawing.Color.Black
        Me.Label98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.TopColor = System.Drawing.Color.Black
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Height = 0.1354167!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 1.697916!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label98.Text = "1"
        Me.Label98.Top = 2.75!
        Me.Label98.Width = 0.07291671!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.Black
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.LeftColor = System.Drawing.Color.Black
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1354167!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 1.895833!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label99.Text = "1"
        Me.Label99.Top = 2.75!
        Me.Label99.Width = 0.07291671!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.Black
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.LeftColor = System.Drawing.Color.Black
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.RightColor = System.Drawing.Color.Black
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.TopColor = System.Drawing.Color.Black
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Height = 0.1354167!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.708333!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label100.Text = "2"
        Me.Label100.Top = 3.46875!
        Me.Label100.Width = 0.07291671!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.Black
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.LeftColor = System.Drawing.Color.Black
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.RightColor = System.Drawing.Color.Black
        Me.Label101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.TopColor = System.Drawing.Color.Black
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Height = 0.1354167!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 1.916666!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label101.Text = "2"
        Me.Label101.Top = 3.46875!
        Me.Label101.Width = 0.07291671!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.Black
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.LeftColor = System.Drawing.Color.Black
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.RightColor = System.Drawing.Color.Black
        Me.Label102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.TopColor = System.Drawing.Color.Black
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Height = 0.1458333!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.4055939!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label102.Text = "     ="
        Me.Label102.Top = 3.165355!
        Me.Label102.Width = 0.4687497!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.Black
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.LeftColor = System.Drawing.Color.Black
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.RightColor = System.Drawing.Color.Black
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.TopColor = System.Drawing.Color.Black
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Height = 0.1458333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.3951772!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label103.Text = "     ="
        Me.Label103.Top = 3.894521!
        Me.Label103.Width = 0.4687497!
        '
        'φs1_φs1
        '
        Me.φs1_φs1.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Height = 0.1458333!
        Me.φs1_φs1.HyperLink = Nothing
        Me.φs1_φs1.Left = 0.8743438!
        Me.φs1_φs1.Name = "φs1_φs1"
        Me.φs1_φs1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_φs1.Text = "@@@@@@@  (°)"
        Me.φs1_φs1.Top = 3.165355!
        Me.φs1_φs1.Width = 2.083333!
        '
        'φs2_φs2
        '
        Me.φs2_φs2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Height = 0.1458333!
        Me.φs2_φs2.HyperLink = Nothing
        Me.φs2_φs2.Left = 0.8639267!
        Me.φs2_φs2.Name = "φs2_φs2"
        Me.φs2_φs2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_φs2.Text = "@@@@@@@  (°)"
        Me.φs2_φs2.Top = 3.894521!
        Me.φs2_φs2.Width = 2.083333!
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.Black
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.LeftColor = System.Drawing.Color.Black
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.RightColor = System.Drawing.Color.Black
        Me.Label63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.TopColor = System.Drawing.Color.Black
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Height = 0.1458333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.3951772!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label63.Text = "横行索分"
        Me.Label63.Top = 4.168751!
        Me.Label63.Width = 1.364583!
        '
        'Label67
        '
        Me.Label67.Border.BottomColor = System.Drawing.Color.Black
        Me.Label67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.LeftColor = System.Drawing.Color.Black
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.RightColor = System.Drawing.Color.Black
        Me.Label67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.Black
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.1458333!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.3951772!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label67.Text = "V   = Te ・ (sinφ   + sinφ   ) ="
        Me.Label67.Top = 4.418749!
        Me.Label67.Width = 2.177083!
        '
        'Label68
        '
        Me.Label68.Border.BottomColor = System.Drawing.Color.Black
        Me.Label68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.LeftColor = System.Drawing.Color.Black
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.RightColor = System.Drawing.Color.Black
        Me.Label68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.TopColor = System.Drawing.Color.Black
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Height = 0.125!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.520833!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label68.Text = "s1"
        Me.Label68.Top = 4.46875!
        Me.Label68.Width = 0.1562501!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.Black
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.LeftColor = System.Drawing.Color.Black
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.RightColor = System.Drawing.Color.Black
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.TopColor = System.Drawing.Color.Black
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Height = 0.125!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.15625!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label69.Text = "s2"
        Me.Label69.Top = 4.46875!
        Me.Label69.Width = 0.1562501!
        '
        'Label89
        '
        Me.Label89.Border.BottomColor = System.Drawing.Color.Black
        Me.Label89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.LeftColor = System.Drawing.Color.Black
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.RightColor = System.Drawing.Color.Black
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.TopColor = System.Drawing.Color.Black
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Height = 0.125!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.4895826!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label89.Text = "s2"
        Me.Label89.Top = 4.458333!
        Me.Label89.Width = 0.1562501!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.Black
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.LeftColor = System.Drawing.Color.Black
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.RightColor = System.Drawing.Color.Black
        Me.Label93.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.TopColor = System.Drawing.Color.Black
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Height = 0.1458333!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.3951772!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label93.Text = "V   = Tb ・ (sinφ   + sinφ   ) ="
        Me.Label93.Top = 4.845833!
        Me.Label93.Width = 2.177083!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.Black
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.LeftColor = System.Drawing.Color.Black
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.RightColor = System.Drawing.Color.Black
        Me.Label94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.TopColor = System.Drawing.Color.Black
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Height = 0.125!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.510417!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label94.Text = "s1"
        Me.Label94.Top = 4.895833!
        Me.Label94.Width = 0.1562501!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.Black
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.LeftColor = System.Drawing.Color.Black
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.RightColor = System.Drawing.Color.Black
        Me.Label95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.TopColor = System.Drawing.Color.Black
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Height = 0.125!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.145833!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label95.Text = "s2"
        Me.Label95.Top = 4.885417!
        Me.Label95.Width = 0.1562501!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.Black
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.LeftColor = System.Drawing.Color.Black
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.RightColor = System.Drawing.Color.Black
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.TopColor = System.Drawing.Color.Black
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Height = 0.125!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.4895826!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label97.Text = "s3"
        Me.Label97.Top = 4.885417!
        Me.Label97.Width = 0.1562501!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.Black
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.LeftColor = System.Drawing.Color.Black
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.RightColor = System.Drawing.Color.Black
        Me.Label104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.TopColor = System.Drawing.Color.Black
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Height = 0.1458333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.3951772!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label104.Text = "巻上索分"
        Me.Label104.Top = 4.637499!
        Me.Label104.Width = 1.364583!
        '
        'Vs2
        '
        Me.Vs2.Border.BottomColor = System.Drawing.Color.Black
        Me.Vs2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Border.LeftColor = System.Drawing.Color.Black
        Me.Vs2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Border.RightColor = System.Drawing.Color.Black
        Me.Vs2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Border.TopColor = System.Drawing.Color.Black
        Me.Vs2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Height = 0.1458333!
        Me.Vs2.HyperLink = Nothing
        Me.Vs2.Left = 2.603512!
        Me.Vs2.Name = "Vs2"
        Me.Vs2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vs2.Text = ""
        Me.Vs2.Top = 4.418749!
        Me.Vs2.Width = 4.28125!
        '
        'Vs3
        '
        Me.Vs3.Border.BottomColor = System.Drawing.Color.Black
        Me.Vs3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs3.Border.LeftColor = System.Drawing.Color.Black
        Me.Vs3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs3.Border.RightColor = System.Drawing.Color.Black
        Me.Vs3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs3.Border.TopColor = System.Drawing.Color.Black
        Me.Vs3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs3.Height = 0.1458333!
        Me.Vs3.HyperLink = Nothing
        Me.Vs3.Left = 2.603512!
        Me.Vs3.Name = "Vs3"
        Me.Vs3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vs3.Text = ""
        Me.Vs3.Top = 4.845833!
        Me.Vs3.Width = 4.291666!
        '
        'Label107
        '
        Me.Label107.Border.BottomColor = System.Drawing.Color.Black
        Me.Label107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.LeftColor = System.Drawing.Color.Black
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.RightColor = System.Drawing.Color.Black
        Me.Label107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.TopColor = System.Drawing.Color.Black
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Height = 0.1458333!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.3951772!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label107.Text = "索垂直荷重"
        Me.Label107.Top = 5.074999!
        Me.Label107.Width = 1.364583!
        '
        'Label108
        '
        Me.Label108.Border.BottomColor = System.Drawing.Color.Black
        Me.Label108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.LeftColor = System.Drawing.Color.Black
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.RightColor = System.Drawing.Color.Black
        Me.Label108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.TopColor = System.Drawing.Color.Black
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Height = 0.1458333!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.3951772!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label108.Text = "Vs  = V   + 2 ・ (V   )+V    ="
        Me.Label108.Top = 5.283333!
        Me.Label108.Width = 1.916667!
        '
        'Label109
        '
        Me.Label109.Border.BottomColor = System.Drawing.Color.Black
        Me.Label109.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.LeftColor = System.Drawing.Color.Black
        Me.Label109.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.RightColor = System.Drawing.Color.Black
        Me.Label109.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.TopColor = System.Drawing.Color.Black
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Height = 0.125!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.8437497!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label109.Text = "s1"
        Me.Label109.Top = 5.322917!
        Me.Label109.Width = 0.1562501!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.Black
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.LeftColor = System.Drawing.Color.Black
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.RightColor = System.Drawing.Color.Black
        Me.Label110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.TopColor = System.Drawing.Color.Black
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Height = 0.125!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 1.624999!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label110.Text = "s2"
        Me.Label110.Top = 5.3125!
        Me.Label110.Width = 0.1562501!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.Black
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.LeftColor = System.Drawing.Color.Black
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.RightColor = System.Drawing.Color.Black
        Me.Label111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.TopColor = System.Drawing.Color.Black
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Height = 0.125!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 1.979166!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label111.Text = "s3"
        Me.Label111.Top = 5.302084!
        Me.Label111.Width = 0.1562501!
        '
        'Vs
        '
        Me.Vs.Border.BottomColor = System.Drawing.Color.Black
        Me.Vs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs.Border.LeftColor = System.Drawing.Color.Black
        Me.Vs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs.Border.RightColor = System.Drawing.Color.Black
        Me.Vs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs.Border.TopColor = System.Drawing.Color.Black
        Me.Vs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs.Height = 0.1458333!
        Me.Vs.HyperLink = Nothing
        Me.Vs.Left = 2.332678!
        Me.Vs.Name = "Vs"
        Me.Vs.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vs.Text = ""
        Me.Vs.Top = 5.283333!
        Me.Vs.Width = 4.291666!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.Black
        Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.LeftColor = System.Drawing.Color.Black
        Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.RightColor = System.Drawing.Color.Black
        Me.Label113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.TopColor = System.Drawing.Color.Black
        Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Height = 0.1458333!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.1772474!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label113.Text = "b) 暴風時の荷重"
        Me.Label113.Top = 5.595308!
        Me.Label113.Width = 1.083333!
        '
        'Label105
        '
        Me.Label105.Border.BottomColor = System.Drawing.Color.Black
        Me.Label105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.LeftColor = System.Drawing.Color.Black
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.RightColor = System.Drawing.Color.Black
        Me.Label105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.TopColor = System.Drawing.Color.Black
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Height = 0.1458333!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.3951772!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label105.Text = "V   ="
        Me.Label105.Top = 5.904938!
        Me.Label105.Width = 0.4166664!
        '
        'Line17
        '
        Me.Line17.Border.BottomColor = System.Drawing.Color.Black
        Me.Line17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
