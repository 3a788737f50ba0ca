Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'f_2_ssaku2
        '
        Me.f_2_ssaku2.Width = 0.9174687!
        '
        'Label304
        '
        Me.Label304.Border.BottomColor = System.Drawing.Color.Black
        Me.Label304.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.LeftColor = System.Drawing.Color.Black
        Me.Label304.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.RightColor = System.Drawing.Color.Black
        Me.Label304.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.TopColor = System.Drawing.Color.Black
        Me.Label304.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Height = 0.1458333!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 0.6486473!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label304.Text = "g) 高支持点張力"
        Me.Label304.Top = 21.70833!
        Me.Label304.Width = 1.063302!
        '
        'Label307
        '
        Me.Label307.Border.BottomColor = System.Drawing.Color.Black
        Me.Label307.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.LeftColor = System.Drawing.Color.Black
        Me.Label307.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.RightColor = System.Drawing.Color.Black
        Me.Label307.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.TopColor = System.Drawing.Color.Black
        Me.Label307.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Height = 0.1458333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 0.784064!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label307.Text = "T  =(W + P) ・ φ ="
        Me.Label307.Top = 21.9375!
        Me.Label307.Width = 1.219552!
        '
        'Label308
        '
        Me.Label308.Border.BottomColor = System.Drawing.Color.Black
        Me.Label308.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.LeftColor = System.Drawing.Color.Black
        Me.Label308.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.RightColor = System.Drawing.Color.Black
        Me.Label308.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.TopColor = System.Drawing.Color.Black
        Me.Label308.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Height = 0.1354166!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.8637824!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label308.Text = "1"
        Me.Label308.Top = 21.98397!
        Me.Label308.Width = 0.07291671!
        '
        'Label309
        '
        Me.Label309.Border.BottomColor = System.Drawing.Color.Black
        Me.Label309.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.LeftColor = System.Drawing.Color.Black
        Me.Label309.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.RightColor = System.Drawing.Color.Black
        Me.Label309.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.TopColor = System.Drawing.Color.Black
        Me.Label309.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Height = 0.1145833!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 1.842949!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label309.Text = "1"
        Me.Label309.Top = 21.99439!
        Me.Label309.Width = 0.07291671!
        '
        'g_2_t1
        '
        Me.g_2_t1.Border.BottomColor = System.Drawing.Color.Black
        Me.g_2_t1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.g_2_t1.Border.LeftColor = System.Drawing.Color.Black
        Me.g_2_t1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.g_2_t1.Border.RightColor = System.Drawing.Color.Black
        Me.g_2_t1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.g_2_t1.Border.TopColor = System.Drawing.Color.Black
        Me.g_2_t1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.g_2_t1.Height = 0.1458333!
        Me.g_2_t1.HyperLink = Nothing
        Me.g_2_t1.Left = 2.013231!
        Me.g_2_t1.Name = "g_2_t1"
        Me.g_2_t1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.g_2_t1.Text = "g_2_t1"
        Me.g_2_t1.Top = 21.9375!
        Me.g_2_t1.Width = 3.948719!
        '
        'Label310
        '
        Me.Label310.Border.BottomColor = System.Drawing.Color.Black
        Me.Label310.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.LeftColor = System.Drawing.Color.Black
        Me.Label310.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.RightColor = System.Drawing.Color.Black
        Me.Label310.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.TopColor = System.Drawing.Color.Black
        Me.Label310.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Height = 0.1458333!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 0.6486473!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label310.Text = "h)張力の補正"
        Me.Label310.Top = 22.16666!
        Me.Label310.Width = 0.9174687!
        '
        'Label311
        '
        Me.Label311.Border.BottomColor = System.Drawing.Color.Black
        Me.Label311.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.LeftColor = System.Drawing.Color.Black
        Me.Label311.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.RightColor = System.Drawing.Color.Black
        Me.Label311.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.TopColor = System.Drawing.Color.Black
        Me.Label311.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Height = 0.1458333!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 0.752814!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label311.Text = "i) 弾性伸長による補正係数算出"
        Me.Label311.Top = 22.35416!
        Me.Label311.Width = 1.990385!
        '
        'Label312
        '
        Me.Label312.Border.BottomColor = System.Drawing.Color.Black
        Me.Label312.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.LeftColor = System.Drawing.Color.Black
        Me.Label312.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.RightColor = System.Drawing.Color.Black
        Me.Label312.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.TopColor = System.Drawing.Color.Black
        Me.Label312.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Height = 0.1458333!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 0.9507306!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label312.Text = "⊿e ="
        Me.Label312.Top = 22.76041!
        Me.Label312.Width = 0.407052!
        '
        'Line77
        '
        Me.Line77.Border.BottomColor = System.Drawing.Color.Black
        Me.Line77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.LeftColor = System.Drawing.Color.Black
        Me.Line77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.RightColor = System.Drawing.Color.Black
        Me.Line77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.TopColor = System.Drawing.Color.Black
        Me.Line77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Height = 0.0!
        Me.Line77.Left = 1.385417!
        Me.Line77.LineWeight = 1.0!
        Me.Line77.Name = "Line77"
        Me.Line77.Top = 22.83333!
        Me.Line77.Width = 0.96875!
        Me.Line77.X1 = 1.385417!
        Me.Line77.X2 = 2.354167!
        Me.Line77.Y1 = 22.83333!
        Me.Line77.Y2 = 22.83333!
        '
        'Label313
        '
        Me.Label313.Border.BottomColor = System.Drawing.Color.Black
        Me.Label313.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.LeftColor = System.Drawing.Color.Black
        Me.Label313.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.RightColor = System.Drawing.Color.Black
        Me.Label313.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.TopColor = System.Drawing.Color.Black
        Me.Label313.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Height = 0.1458333!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 1.398648!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label313.Text = "T  -  T"
        Me.Label313.Top = 22.66666!
        Me.Label313.Width = 0.9174687!
        '
        'Label314
        '
        Me.Label314.Border.BottomColor = System.Drawing.Color.Black
        Me.Label314.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.LeftColor = System.Drawing.Color.Black
        Me.Label314.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.RightColor = System.Drawing.Color.Black
        Me.Label314.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.TopColor = System.Drawing.Color.Black
        Me.Label314.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Height = 0.1145833!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 1.707533!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label314.Text = "1"
        Me.Label314.Top = 22.70272!
        Me.Label314.Width = 0.07291671!
        '
        'Label315
        '
        Me.Label315.Border.BottomColor = System.Drawing.Color.Black
        Me.Label315.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.LeftColor = System.Drawing.Color.Black
        Me.Label315.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.RightColor = System.Drawing.Color.Black
        Me.Label315.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.TopColor = System.Drawing.Color.Black
        Me.Label315.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Height = 0.1145833!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 2.082533!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label315.Text = "0"
        Me.Label315.Top = 22.71314!
        Me.Label315.Width = 0.07291671!
        '
        'Label316
        '
        Me.Label316.Border.BottomColor = System.Drawing.Color.Black
        Me.Label316.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.LeftColor = System.Drawing.Color.Black
        Me.Label316.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.RightColor = System.Drawing.Color.Black
        Me.Label316.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.TopColor = System.Drawing.Color.Black
        Me.Label316.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Height = 0.1458333!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 1.398648!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label316.Text = "As ・　Es"
        Me.Label316.Top = 22.87499!
        Me.Label316.Width = 0.9174687!
        '
        'Label317
        '
        Me.Label317.Border.BottomColor = System.Drawing.Color.Black
        Me.Label317.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.LeftColor = System.Drawing.Color.Black
        Me.Label317.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.RightColor = System.Drawing.Color.Black
        Me.Label317.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.TopColor = System.Drawing.Color.Black
        Me.Label317.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Height = 0.1458333!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 2.403456!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label317.Text = "="
        Me.Label317.Top = 22.76202!
        Me.Label317.Width = 0.1017631!
        '
        'Line78
        '
        Me.Line78.Border.BottomColor = System.Drawing.Color.Black
        Me.Line78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.LeftColor = System.Drawing.Color.Black
        Me.Line78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.RightColor = System.Drawing.Color.Black
        Me.Line78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.TopColor = System.Drawing.Color.Black
        Me.Line78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Height = 0.0!
        Me.Line78.Left = 2.53125!
        Me.Line78.LineWeight = 1.0!
        Me.Line78.Name = "Line78"
        Me.Line78.Top = 22.83333!
        Me.Line78.Width = 1.479167!
        Me.Line78.X1 = 2.53125!
        Me.Line78.X2 = 4.010417!
        Me.Line78.Y1 = 22.83333!
        Me.Line78.Y2 = 22.83333!
        '
        'h_i_Bunshi
        '
        Me.h_i_Bunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_Bunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_Bunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunshi.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_Bunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunshi.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_Bunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunshi.Height = 0.1458333!
        Me.h_i_Bunshi.HyperLink = Nothing
        Me.h_i_Bunshi.Left = 2.606981!
        Me.h_i_Bunshi.Name = "h_i_Bunshi"
        Me.h_i_Bunshi.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_Bunshi.Text = "h_i_Bunshi"
        Me.h_i_Bunshi.Top = 22.66666!
        Me.h_i_Bunshi.Width = 1.323719!
        '
        'h_i_Bunbo
        '
        Me.h_i_Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_Bunbo.Height = 0.1458333!
        Me.h_i_Bunbo.HyperLink = Nothing
        Me.h_i_Bunbo.Left = 2.596564!
        Me.h_i_Bunbo.Name = "h_i_Bunbo"
        Me.h_i_Bunbo.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_Bunbo.Text = "h_i_Bunbo"
        Me.h_i_Bunbo.Top = 22.86458!
        Me.h_i_Bunbo.Width = 1.334135!
        '
        'Label318
        '
        Me.Label318.Border.BottomColor = System.Drawing.Color.Black
        Me.Label318.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.LeftColor = System.Drawing.Color.Black
        Me.Label318.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.RightColor = System.Drawing.Color.Black
        Me.Label318.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.TopColor = System.Drawing.Color.Black
        Me.Label318.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Height = 0.1458333!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 0.9507306!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label318.Text = "εe ="
        Me.Label318.Top = 23.24999!
        Me.Label318.Width = 0.407052!
        '
        'Line79
        '
        Me.Line79.Border.BottomColor = System.Drawing.Color.Black
        Me.Line79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.LeftColor = System.Drawing.Color.Black
        Me.Line79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.RightColor = System.Drawing.Color.Black
        Me.Line79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.TopColor = System.Drawing.Color.Black
        Me.Line79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Height = 0.0!
        Me.Line79.Left = 1.385417!
        Me.Line79.LineWeight = 1.0!
        Me.Line79.Name = "Line79"
        Me.Line79.Top = 23.33333!
        Me.Line79.Width = 0.197917!
        Me.Line79.X1 = 1.385417!
        Me.Line79.X2 = 1.583334!
        Me.Line79.Y1 = 23.33333!
        Me.Line79.Y2 = 23.33333!
        '
        'Label319
        '
        Me.Label319.Border.BottomColor = System.Drawing.Color.Black
        Me.Label319.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.LeftColor = System.Drawing.Color.Black
        Me.Label319.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.RightColor = System.Drawing.Color.Black
        Me.Label319.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.TopColor = System.Drawing.Color.Black
        Me.Label319.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Height = 0.1458333!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 1.440314!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label319.Text = "1"
        Me.Label319.Top = 23.16666!
        Me.Label319.Width = 0.08413538!
        '
        'Label320
        '
        Me.Label320.Border.BottomColor = System.Drawing.Color.Black
        Me.Label320.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.LeftColor = System.Drawing.Color.Black
        Me.Label320.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.RightColor = System.Drawing.Color.Black
        Me.Label320.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.TopColor = System.Drawing.Color.Black
        Me.Label320.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Height = 0.1458333!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 1.440314!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label320.Text = "2"
        Me.Label320.Top = 23.36458!
        Me.Label320.Width = 0.08413538!
        '
        'Label321
        '
        Me.Label321.Border.BottomColor = System.Drawing.Color.Black
        Me.Label321.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.LeftColor = System.Drawing.Color.Black
        Me.Label321.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.RightColor = System.Drawing.Color.Black
        Me.Label321.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.TopColor = System.Drawing.Color.Black
        Me.Label321.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Height = 0.28125!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 1.617398!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label321.Text = "{"
        Me.Label321.Top = 23.21874!
        Me.Label321.Width = 0.1153854!
        '
        'Label322
        '
        Me.Label322.Border.BottomColor = System.Drawing.Color.Black
        Me.Label322.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.LeftColor = System.Drawing.Color.Black
        Me.Label322.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.RightColor = System.Drawing.Color.Black
        Me.Label322.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.TopColor = System.Drawing.Color.Black
        Me.Label322.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Height = 0.1458333!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 1.742398!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label322.Text = "1 +"
        Me.Label322.Top = 23.26041!
        Me.Label322.Width = 0.250802!
        '
        'Label323
        '
        Me.Label323.Border.BottomColor = System.Drawing.Color.Black
        Me.Label323.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.LeftColor = System.Drawing.Color.Black
        Me.Label323.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.RightColor = System.Drawing.Color.Black
        Me.Label323.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.TopColor = System.Drawing.Color.Black
        Me.Label323.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Height = 0.1458333!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 2.117398!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label323.Text = "1 +"
        Me.Label323.Top = 23.2647!
        Me.Label323.Width = 0.250802!
        '
        'Label324
        '
        Me.Label324.Border.BottomColor = System.Drawing.Color.Black
        Me.Label324.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.LeftColor = System.Drawing.Color.Black
        Me.Label324.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.RightColor = System.Drawing.Color.Black
        Me.Label324.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.TopColor = System.Drawing.Color.Black
        Me.Label324.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Height = 0.1458333!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 3.081859!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label324.Text = "3"
        Me.Label324.Top = 23.18014!
        Me.Label324.Width = 0.250802!
        '
        'Label325
        '
        Me.Label325.Border.BottomColor = System.Drawing.Color.Black
        Me.Label325.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.LeftColor = System.Drawing.Color.Black
        Me.Label325.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.RightColor = System.Drawing.Color.Black
        Me.Label325.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.TopColor = System.Drawing.Color.Black
        Me.Label325.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Height = 0.1458333!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 2.757716!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label325.Text = "8S ・ cos  α"
        Me.Label325.Top = 23.35784!
        Me.Label325.Width = 0.8737595!
        '
        'Label326
        '
        Me.Label326.Border.BottomColor = System.Drawing.Color.Black
        Me.Label326.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.LeftColor = System.Drawing.Color.Black
        Me.Label326.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.RightColor = System.Drawing.Color.Black
        Me.Label326.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.TopColor = System.Drawing.Color.Black
        Me.Label326.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Height = 0.1145833!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 2.933022!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label326.Text = "2"
        Me.Label326.Top = 23.33691!
        Me.Label326.Width = 0.07291671!
        '
        'Label327
        '
        Me.Label327.Border.BottomColor = System.Drawing.Color.Black
        Me.Label327.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label327.Border.LeftColor = System.Drawing.Color.Black
        Me.Label327.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label327.Border.RightColor = System.Drawing.Color.Black
        Me.Label327.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label327.Border.TopColor = System.Drawing.Color.Black
        Me.Label327.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label327.Height = 0.1145833!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 3.350915!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label327.Text = "4"
        Me.Label327.Top = 23.34671!
        Me.Label327.Width = 0.07291671!
        '
        'Label328
        '
        Me.Label328.Border.BottomColor = System.Drawing.Color.Black
        Me.Label328.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.LeftColor = System.Drawing.Color.Black
        Me.Label328.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.RightColor = System.Drawing.Color.Black
        Me.Label328.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.TopColor = System.Drawing.Color.Black
        Me.Label328.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Height = 0.28125!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 4.047953!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label328.Text = "}"
        Me.Label328.Top = 23.20485!
        Me.Label328.Width = 0.1153854!
        '
        'Label329
        '
        Me.Label329.Border.BottomColor = System.Drawing.Color.Black
        Me.Label329.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label329.Border.LeftColor = System.Drawing.Color.Black
        Me.Label329.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label329.Border.RightColor = System.Drawing.Color.Black
        Me.Label329.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label329.Border.TopColor = System.Drawing.Color.Black
        Me.Label329.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label329.Height = 0.2430555!
        Me.Label329.HyperLink = Nothing
        Me.Label329.Left = 2.360453!
        Me.Label329.Name = "Label329"
        Me.Label329.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label329.Text = "("
        Me.Label329.Top = 23.2118!
        Me.Label329.Width = 0.1153854!
        '
        'Label330
        '
        Me.Label330.Border.BottomColor = System.Drawing.Color.Black
        Me.Label330.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label330.Border.LeftColor = System.Drawing.Color.Black
        Me.Label330.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label330.Border.RightColor = System.Drawing.Color.Black
        Me.Label330.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label330.Border.TopColor = System.Drawing.Color.Black
        Me.Label330.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label330.Height = 0.1458333!
        Me.Label330.HyperLink = Nothing
        Me.Label330.Left = 2.481981!
        Me.Label330.Name = "Label330"
        Me.Label330.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label330.Text = "1 +"
        Me.Label330.Top = 23.2647!
        Me.Label330.Width = 0.250802!
        '
        'Label331
        '
        Me.Label331.Border.BottomColor = System.Drawing.Color.Black
        Me.Label331.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label331.Border.LeftColor = System.Drawing.Color.Black
        Me.Label331.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label331.Border.RightColor = System.Drawing.Color.Black
        Me.Label331.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label331.Border.TopColor = System.Drawing.Color.Black
        Me.Label331.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label331.Height = 0.2430555!
        Me.Label331.HyperLink = Nothing
        Me.Label331.Left = 3.707675!
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label331.Text = ")"
        Me.Label331.Top = 23.22222!
        Me.Label331.Width = 0.08413538!
        '
        'Label332
        '
        Me.Label332.Border.BottomColor = System.Drawing.Color.Black
        Me.Label332.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.LeftColor = System.Drawing.Color.Black
        Me.Label332.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.RightColor = System.Drawing.Color.Black
        Me.Label332.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.TopColor = System.Drawing.Color.Black
        Me.Label332.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Height = 0.1458333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 3.801425!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label332.Text = "⊿e "
        Me.Label332.Top = 23.26041!
        Me.Label332.Width = 0.2264965!
        '
        'Line81
        '
        Me.Line81.Border.BottomColor = System.Drawing.Color.Black
        Me.Line81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.LeftColor = System.Drawing.Color.Black
        Me.Line81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.RightColor = System.Drawing.Color.Black
        Me.Line81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.TopColor = System.Drawing.Color.Black
        Me.Line81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 2.150837!
        Me.Line81.LineWeight = 1.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Top = 23.54557!
        Me.Line81.Width = 3.518454!
        Me.Line81.X1 = 2.150837!
        Me.Line81.X2 = 5.669291!
        Me.Line81.Y1 = 23.54557!
        Me.Line81.Y2 = 23.54557!
        '
        'Line82
        '
        Me.Line82.Border.BottomColor = System.Drawing.Color.Black
        Me.Line82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.LeftColor = System.Drawing.Color.Black
        Me.Line82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.RightColor = System.Drawing.Color.Black
        Me.Line82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.TopColor = System.Drawing.Color.Black
        Me.Line82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Height = 0.3125!
        Me.Line82.Left = 2.056891!
        Me.Line82.LineWeight = 1.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Top = 23.5454!
        Me.Line82.Width = 0.09375!
        Me.Line82.X1 = 2.150641!
        Me.Line82.X2 = 2.056891!
        Me.Line82.Y1 = 23.5454!
        Me.Line82.Y2 = 23.8579!
        '
        'Line83
        '
        Me.Line83.Border.BottomColor = System.Drawing.Color.Black
        Me.Line83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.LeftColor = System.Drawing.Color.Black
        Me.Line83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.RightColor = System.Drawing.Color.Black
        Me.Line83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.TopColor = System.Drawing.Color.Black
        Me.Line83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Height = 0.04166985!
        Me.Line83.Left = 2.041267!
        Me.Line83.LineWeight = 1.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Top = 23.82145!
        Me.Line83.Width = 0.015625!
        Me.Line83.X1 = 2.041267!
        Me.Line83.X2 = 2.056892!
        Me.Line83.Y1 = 23.82145!
        Me.Line83.Y2 = 23.86312!
        '
        'Line84
        '
        Me.Line84.Border.BottomColor = System.Drawing.Color.Black
        Me.Line84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.LeftColor = System.Drawing.Color.Black
        Me.Line84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.RightColor = System.Drawing.Color.Black
        Me.Line84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.TopColor = System.Drawing.Color.Black
        Me.Line84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Height = 0.02370834!
        Me.Line84.Left = 2.029649!
        Me.Line84.LineWeight = 1.0!
        Me.Line84.Name = "Line84"
        Me.Line84.Top = 23.81977!
        Me.Line84.Width = 0.01264191!
        Me.Line84.X1 = 2.029649!
        Me.Line84.X2 = 2.042291!
        Me.Line84.Y1 = 23.84348!
        Me.Line84.Y2 = 23.81977!
        '
        'Label333
        '
        Me.Label333.Border.BottomColor = System.Drawing.Color.Black
        Me.Label333.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.LeftColor = System.Drawing.Color.Black
        Me.Label333.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.RightColor = System.Drawing.Color.Black
        Me.Label333.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.TopColor = System.Drawing.Color.Black
        Me.Label333.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Height = 0.1458333!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.9611473!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label333.Text = "    ="
        Me.Label333.Top = 23.64235!
        Me.Label333.Width = 0.407052!
        '
        'Line85
        '
        Me.Line85.Border.BottomColor = System.Drawing.Color.Black
        Me.Line85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.LeftColor = System.Drawing.Color.Black
        Me.Line85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.RightColor = System.Drawing.Color.Black
        Me.Line85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.TopColor = System.Drawing.Color.Black
        Me.Line85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Height = 0.0!
        Me.Line85.Left = 1.395834!
        Me.Line85.LineWeight = 1.0!
        Me.Line85.Name = "Line85"
        Me.Line85.Top = 23.72569!
        Me.Line85.Width = 0.197916!
        Me.Line85.X1 = 1.395834!
        Me.Line85.X2 = 1.59375!
        Me.Line85.Y1 = 23.72569!
        Me.Line85.Y2 = 23.72569!
        '
        'Label334
        '
        Me.Label334.Border.BottomColor = System.Drawing.Color.Black
        Me.Label334.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.LeftColor = System.Drawing.Color.Black
        Me.Label334.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.RightColor = System.Drawing.Color.Black
        Me.Label334.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.TopColor = System.Drawing.Color.Black
        Me.Label334.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Height = 0.1458333!
    End Sub
End Class
