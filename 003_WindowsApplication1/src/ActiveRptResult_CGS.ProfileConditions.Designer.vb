Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.RightColor = System.Drawing.Color.Black
        Me.Label61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.TopColor = System.Drawing.Color.Black
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Height = 0.1458333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 5.1875!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label61.Text = "( mm )"
        Me.Label61.Top = 3.041666!
        Me.Label61.Width = 0.875!
        '
        'Label62
        '
        Me.Label62.Border.BottomColor = System.Drawing.Color.Black
        Me.Label62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.LeftColor = System.Drawing.Color.Black
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.RightColor = System.Drawing.Color.Black
        Me.Label62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.TopColor = System.Drawing.Color.Black
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Height = 0.1458333!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 5.1875!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label62.Text = "( mm  )"
        Me.Label62.Top = 3.260416!
        Me.Label62.Width = 0.875!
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
        Me.Label63.Height = 0.125!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 5.458333!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label63.Text = "2"
        Me.Label63.Top = 3.239583!
        Me.Label63.Width = 0.07291671!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.Black
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.LeftColor = System.Drawing.Color.Black
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.RightColor = System.Drawing.Color.Black
        Me.Label64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.TopColor = System.Drawing.Color.Black
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Height = 0.1458333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 5.1875!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label64.Text = "( kg/m )"
        Me.Label64.Top = 3.46875!
        Me.Label64.Width = 0.875!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.Black
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.Black
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.RightColor = System.Drawing.Color.Black
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.Black
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.1458333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.1875!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label65.Text = "( kgf )"
        Me.Label65.Top = 3.6875!
        Me.Label65.Width = 0.875!
        '
        'Label66
        '
        Me.Label66.Border.BottomColor = System.Drawing.Color.Black
        Me.Label66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.LeftColor = System.Drawing.Color.Black
        Me.Label66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.RightColor = System.Drawing.Color.Black
        Me.Label66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.TopColor = System.Drawing.Color.Black
        Me.Label66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Height = 0.1458333!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 5.1875!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label66.Text = "( kgf/mm  )"
        Me.Label66.Top = 3.895833!
        Me.Label66.Width = 0.875!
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
        Me.Label67.Height = 0.125!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 5.697917!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label67.Text = "2"
        Me.Label67.Top = 3.864583!
        Me.Label67.Width = 0.07291671!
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
        Me.Label68.Height = 0.1458333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 5.1875!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label68.Text = "( mm )"
        Me.Label68.Top = 4.302084!
        Me.Label68.Width = 0.875!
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
        Me.Label69.Height = 0.1458333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 5.1875!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label69.Text = "( mm  )"
        Me.Label69.Top = 4.520834!
        Me.Label69.Width = 0.875!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.Black
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.LeftColor = System.Drawing.Color.Black
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.RightColor = System.Drawing.Color.Black
        Me.Label70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.TopColor = System.Drawing.Color.Black
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Height = 0.125!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.458333!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label70.Text = "2"
        Me.Label70.Top = 4.510417!
        Me.Label70.Width = 0.07291671!
        '
        'Label71
        '
        Me.Label71.Border.BottomColor = System.Drawing.Color.Black
        Me.Label71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.LeftColor = System.Drawing.Color.Black
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.RightColor = System.Drawing.Color.Black
        Me.Label71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.TopColor = System.Drawing.Color.Black
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Height = 0.1458333!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 5.1875!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label71.Text = "( kg/m )"
        Me.Label71.Top = 4.729167!
        Me.Label71.Width = 0.875!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.Black
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.Black
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.RightColor = System.Drawing.Color.Black
        Me.Label72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.Black
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.1458333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.1875!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label72.Text = "( kgf )"
        Me.Label72.Top = 4.96875!
        Me.Label72.Width = 0.875!
        '
        'Label73
        '
        Me.Label73.Border.BottomColor = System.Drawing.Color.Black
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.LeftColor = System.Drawing.Color.Black
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.RightColor = System.Drawing.Color.Black
        Me.Label73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.TopColor = System.Drawing.Color.Black
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Height = 0.1458333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 5.1875!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label73.Text = "( kgf/mm  )"
        Me.Label73.Top = 5.177084!
        Me.Label73.Width = 0.875!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.Black
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.LeftColor = System.Drawing.Color.Black
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.RightColor = System.Drawing.Color.Black
        Me.Label74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.TopColor = System.Drawing.Color.Black
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Height = 0.125!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.697917!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label74.Text = "2"
        Me.Label74.Top = 5.15625!
        Me.Label74.Width = 0.08333337!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1458333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.177083!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label82.Text = "( 本 )"
        Me.Label82.Top = 5.677083!
        Me.Label82.Width = 0.875!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.Black
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.LeftColor = System.Drawing.Color.Black
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.RightColor = System.Drawing.Color.Black
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.TopColor = System.Drawing.Color.Black
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Height = 0.1458333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 5.177083!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label83.Text = "( kg )"
        Me.Label83.Top = 6.052083!
        Me.Label83.Width = 0.875!
        '
        'Label84
        '
        Me.Label84.Border.BottomColor = System.Drawing.Color.Black
        Me.Label84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.LeftColor = System.Drawing.Color.Black
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.RightColor = System.Drawing.Color.Black
        Me.Label84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.TopColor = System.Drawing.Color.Black
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Height = 0.1458333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.177083!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label84.Text = "( kg )"
        Me.Label84.Top = 6.208333!
        Me.Label84.Width = 0.875!
        '
        'Label85
        '
        Me.Label85.Border.BottomColor = System.Drawing.Color.Black
        Me.Label85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.LeftColor = System.Drawing.Color.Black
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.RightColor = System.Drawing.Color.Black
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.TopColor = System.Drawing.Color.Black
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.1458333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.177083!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label85.Text = "( kg )"
        Me.Label85.Top = 6.375!
        Me.Label85.Width = 0.875!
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
        Me.Label86.Left = 5.177083!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label86.Text = "( m )"
        Me.Label86.Top = 6.572917!
        Me.Label86.Width = 0.875!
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
        Me.Label87.Height = 0.1458333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.177083!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label87.Text = "( m )"
        Me.Label87.Top = 6.927083!
        Me.Label87.Width = 0.875!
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
        Me.Label88.Height = 0.1458333!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.177083!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label88.Text = "( m )"
        Me.Label88.Top = 7.125!
        Me.Label88.Width = 0.875!
        '
        'Label90
        '
        Me.Label90.Border.BottomColor = System.Drawing.Color.Black
        Me.Label90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.LeftColor = System.Drawing.Color.Black
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Height = 0.1458333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.177083!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label90.Text = "( ℃ )"
        Me.Label90.Top = 7.3125!
        Me.Label90.Width = 0.875!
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
        Me.Label89.Height = 0.1458333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.177083!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label89.Text = "( m  )"
        Me.Label89.Top = 7.677083!
        Me.Label89.Width = 0.875!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.Black
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.LeftColor = System.Drawing.Color.Black
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.RightColor = System.Drawing.Color.Black
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.TopColor = System.Drawing.Color.Black
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Height = 0.1458333!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 5.177083!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label91.Text = "( m  )"
        Me.Label91.Top = 7.864583!
        Me.Label91.Width = 0.875!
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
        Me.Label92.Height = 0.125!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.375!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label92.Text = "2"
        Me.Label92.Top = 7.645833!
        Me.Label92.Width = 0.07291671!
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
        Me.Label93.Height = 0.125!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 5.375!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label93.Text = "2"
        Me.Label93.Top = 7.84375!
        Me.Label93.Width = 0.07291671!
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
        Me.Label94.Height = 0.1458333!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 5.177083!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label94.Text = "( m/min )"
        Me.Label94.Top = 8.0625!
        Me.Label94.Width = 0.875!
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
        Me.Label95.Height = 0.1458333!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 5.177083!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label95.Text = "( m/min )"
        Me.Label95.Top = 8.239583!
        Me.Label95.Width = 0.875!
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
        Me.Label96.Height = 0.1458333!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 5.177083!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label96.Text = "( % )"
        Me.Label96.Top = 8.447919!
        Me.Label96.Width = 0.875!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.03125!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 10.07292!
        Me.PageBreak1.Width = 6.5!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.Black
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.LeftColor = System.Drawing.Color.Black
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.RightColor = System.Drawing.Color.Black
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.TopColor = System.Drawing.Color.Black
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Height = 0.1458333!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2087435!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label15.Text = "2. 縦断条件"
        Me.Label15.Top = 10.09375!
        Me.Label15.Width = 0.7916667!
        '
        'Label22
        '
        Me.Label22.Border.BottomColor = System.Drawing.Color.Black
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.LeftColor = System.Drawing.Color.Black
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.RightColor = System.Drawing.Color.Black
        Me.Label22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.TopColor = System.Drawing.Color.Black
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Height = 0.1458333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.59375!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label22.Text = "（図-1）を参照"
        Me.Label22.Top = 10.28125!
        Me.Label22.Width = 1.020833!
        '
        'lblSakuName
        '
        Me.lblSakuName.Border.BottomColor = System.Drawing.Color.Black
        Me.lblSakuName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblSakuName.Border.LeftColor = System.Drawing.Color.Black
        Me.lblSakuName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblSakuName.Border.RightColor = System.Drawing.Color.Black
        Me.lblSakuName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblSakuName.Border.TopColor = System.Drawing.Color.Black
        Me.lblSakuName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblSakuName.Height = 0.1968504!
        Me.lblSakuName.HyperLink = Nothing
        Me.lblSakuName.Left = 1.28002!
        Me.lblSakuName.Name = "lblSakuName"
        Me.lblSakuName.Style = "ddo-char-set: 128; text-align: center; font-size: 12pt; "
        Me.lblSakuName.Text = "索道名"
        Me.lblSakuName.Top = 0.4783465!
        Me.lblSakuName.Width = 4.759843!
        '
        'lblTyuusyaku
        '
        Me.lblTyuusyaku.Border.BottomColor = System.Drawing.Color.Black
        Me.lblTyuusyaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTyuusyaku.Border.LeftColor = System.Drawing.Color.Black
        Me.lblTyuusyaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTyuusyaku.Border.RightColor = System.Drawing.Color.Black
        Me.lblTyuusyaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTyuusyaku.Border.TopColor = System.Drawing.Color.Black
        Me.lblTyuusyaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTyuusyaku.Height = 0.1666667!
        Me.lblTyuusyaku.HyperLink = Nothing
        Me.lblTyuusyaku.Left = 0.2175194!
        Me.lblTyuusyaku.Name = "lblTyuusyaku"
        Me.lblTyuusyaku.Style = "ddo-char-set: 128; font-size: 9pt; "
        Me.lblTyuusyaku.Text = ""
        Me.lblTyuusyaku.Top = 0.8018374!
        Me.lblTyuusyaku.Width = 4.583333!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.RightColor = System.Drawing.Color.Black
        Me.Label154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.TopColor = System.Drawing.Color.Black
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.3543307!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 5.53125!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label154.Text = "h2             (m)"
        Me.Label154.Top = 10.51042!
        Me.Label154.Width = 0.8228346!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.Black
        Me.Label196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.LeftColor = System.Drawing.Color.Black
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.RightColor = System.Drawing.Color.Black
        Me.Label196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.TopColor = System.Drawing.Color.Black
        Me.Label196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Height = 0.3543307!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 2.239583!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label196.Text = "支持点高低差       (m)"
        Me.Label196.Top = 10.51042!
        Me.Label196.Width = 0.8228346!
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label206.Height = 0.3543307!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 1.416667!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label206.Text = "径間長         (m)"
        Me.Label206.Top = 10.51042!
        Me.Label206.Width = 0.8228346!
        '
        'Label217
        '
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label217.Height = 0.3543307!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 4.708333!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label217.Text = "h1           (m)"
        Me.Label217.Top = 10.51042!
        Me.Label217.Width = 0.8228346!
        '
        'Label218
        '
        Me.Label218.Border.BottomColor = System.Drawing.Color.Black
        Me.Label218.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.LeftColor = System.Drawing.Color.Black
        Me.Label218.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.RightColor = System.Drawing.Color.Black
        Me.Label218.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.TopColor = System.Drawing.Color.Black
        Me.Label218.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Height = 0.3543307!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 3.885417!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label218.Text = "ℓ1          (m)"
        Me.Label218.Top = 10.51042!
        Me.Label218.Width = 0.8228346!
        '
        'Label246
        '
        Me.Label246.Border.BottomColor = System.Drawing.Color.Black
        Me.Label246.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.LeftColor = System.Drawing.Color.Black
        Me.Label246.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.RightColor = System.Drawing.Color.Black
        Me.Label246.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.TopColor = System.Drawing.Color.Black
        Me.Label246.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Height = 0.3543307!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.59375!
        Me.Label246.Name = "Label246"
    End Sub

End Class
