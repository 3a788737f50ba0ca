Partial Public Class S_ActRept_06_1
	Inherits DataDynamics.ActiveReports.ActiveReport3
	
	'注意: 以下のプロシージャは ActiveReports デザイナで必要です。
	'デザイナーを使用して変更してください。
	'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Vs1_Vs1
        '
        Me.Vs1_Vs1.Left = 0.8118439!
        Me.Vs1_Vs1.Name = "Vs1_Vs1"
        Me.Vs1_Vs1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vs1_Vs1.Text = "@@@@@@@@@@   (kN)"
        Me.Vs1_Vs1.Top = 2.279938!
        Me.Vs1_Vs1.Width = 1.84375!
        '
        'Label33
        '
        Me.Label33.Border.BottomColor = System.Drawing.Color.Black
        Me.Label33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.LeftColor = System.Drawing.Color.Black
        Me.Label33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.RightColor = System.Drawing.Color.Black
        Me.Label33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.TopColor = System.Drawing.Color.Black
        Me.Label33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Height = 0.1458333!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.4055939!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label33.Text = "主索傾斜角"
        Me.Label33.Top = 3.394521!
        Me.Label33.Width = 1.020833!
        '
        'Label39
        '
        Me.Label39.Border.BottomColor = System.Drawing.Color.Black
        Me.Label39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.LeftColor = System.Drawing.Color.Black
        Me.Label39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.RightColor = System.Drawing.Color.Black
        Me.Label39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.TopColor = System.Drawing.Color.Black
        Me.Label39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Height = 0.1458333!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.4055939!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label39.Text = "φ   ="
        Me.Label39.Top = 3.738271!
        Me.Label39.Width = 0.4687497!
        '
        'Label40
        '
        Me.Label40.Border.BottomColor = System.Drawing.Color.Black
        Me.Label40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.LeftColor = System.Drawing.Color.Black
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.RightColor = System.Drawing.Color.Black
        Me.Label40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.TopColor = System.Drawing.Color.Black
        Me.Label40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Height = 0.1354167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.5208326!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label40.Text = "S"
        Me.Label40.Top = 3.802082!
        Me.Label40.Width = 0.08333337!
        '
        'Label44
        '
        Me.Label44.Border.BottomColor = System.Drawing.Color.Black
        Me.Label44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.LeftColor = System.Drawing.Color.Black
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.RightColor = System.Drawing.Color.Black
        Me.Label44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.TopColor = System.Drawing.Color.Black
        Me.Label44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Height = 0.1354167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.604166!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label44.Text = "1"
        Me.Label44.Top = 3.802082!
        Me.Label44.Width = 0.08333337!
        '
        'Label45
        '
        Me.Label45.Border.BottomColor = System.Drawing.Color.Black
        Me.Label45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label45.Border.LeftColor = System.Drawing.Color.Black
        Me.Label45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label45.Border.RightColor = System.Drawing.Color.Black
        Me.Label45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label45.Border.TopColor = System.Drawing.Color.Black
        Me.Label45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label45.Height = 0.1458333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.8743438!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label45.Text = "tan"
        Me.Label45.Top = 3.738271!
        Me.Label45.Width = 0.3437497!
        '
        'Label46
        '
        Me.Label46.Border.BottomColor = System.Drawing.Color.Black
        Me.Label46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label46.Border.LeftColor = System.Drawing.Color.Black
        Me.Label46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label46.Border.RightColor = System.Drawing.Color.Black
        Me.Label46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label46.Border.TopColor = System.Drawing.Color.Black
        Me.Label46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label46.Height = 0.125!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 1.072916!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label46.Text = "-1"
        Me.Label46.Top = 3.687499!
        Me.Label46.Width = 0.1458334!
        '
        'Label47
        '
        Me.Label47.Border.BottomColor = System.Drawing.Color.Black
        Me.Label47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label47.Border.LeftColor = System.Drawing.Color.Black
        Me.Label47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label47.Border.RightColor = System.Drawing.Color.Black
        Me.Label47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label47.Border.TopColor = System.Drawing.Color.Black
        Me.Label47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label47.Height = 0.28125!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 1.21875!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label47.Text = "("
        Me.Label47.Top = 3.6875!
        Me.Label47.Width = 0.1153854!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 1.3125!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.791666!
        Me.Line8.Width = 1.072917!
        Me.Line8.X1 = 1.3125!
        Me.Line8.X2 = 2.385417!
        Me.Line8.Y1 = 3.791666!
        Me.Line8.Y2 = 3.791666!
        '
        'Label48
        '
        Me.Label48.Border.BottomColor = System.Drawing.Color.Black
        Me.Label48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Border.LeftColor = System.Drawing.Color.Black
        Me.Label48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Border.RightColor = System.Drawing.Color.Black
        Me.Label48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Border.TopColor = System.Drawing.Color.Black
        Me.Label48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label48.Height = 0.1458333!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 1.332678!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label48.Text = " P・i +S ・ Ws'"
        Me.Label48.Top = 3.634104!
        Me.Label48.Width = 0.9999997!
        '
        'Label49
        '
        Me.Label49.Border.BottomColor = System.Drawing.Color.Black
        Me.Label49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.LeftColor = System.Drawing.Color.Black
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.RightColor = System.Drawing.Color.Black
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.TopColor = System.Drawing.Color.Black
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Height = 0.1458333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 1.332678!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label49.Text = "2Hs"
        Me.Label49.Top = 3.821604!
        Me.Label49.Width = 0.9999997!
        '
        'Label50
        '
        Me.Label50.Border.BottomColor = System.Drawing.Color.Black
        Me.Label50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label50.Border.LeftColor = System.Drawing.Color.Black
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label50.Border.RightColor = System.Drawing.Color.Black
        Me.Label50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label50.Border.TopColor = System.Drawing.Color.Black
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label50.Height = 0.1458333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.416011!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label50.Text = "+"
        Me.Label50.Top = 3.717438!
        Me.Label50.Width = 0.1249997!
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
        Me.Line10.Left = 2.5625!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.791666!
        Me.Line10.Width = 0.28125!
        Me.Line10.X1 = 2.5625!
        Me.Line10.X2 = 2.84375!
        Me.Line10.Y1 = 3.791666!
        Me.Line10.Y2 = 3.791666!
        '
        'Label51
        '
        Me.Label51.Border.BottomColor = System.Drawing.Color.Black
        Me.Label51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.LeftColor = System.Drawing.Color.Black
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.RightColor = System.Drawing.Color.Black
        Me.Label51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.TopColor = System.Drawing.Color.Black
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Height = 0.1458333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.593095!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label51.Text = "h"
        Me.Label51.Top = 3.623688!
        Me.Label51.Width = 0.1979164!
        '
        'Label52
        '
        Me.Label52.Border.BottomColor = System.Drawing.Color.Black
        Me.Label52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.LeftColor = System.Drawing.Color.Black
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.RightColor = System.Drawing.Color.Black
        Me.Label52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.TopColor = System.Drawing.Color.Black
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Height = 0.1458333!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.593095!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label52.Text = "S"
        Me.Label52.Top = 3.800771!
        Me.Label52.Width = 0.1979164!
        '
        'Label53
        '
        Me.Label53.Border.BottomColor = System.Drawing.Color.Black
        Me.Label53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.LeftColor = System.Drawing.Color.Black
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.RightColor = System.Drawing.Color.Black
        Me.Label53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.TopColor = System.Drawing.Color.Black
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Height = 0.1354167!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 2.729166!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label53.Text = "1"
        Me.Label53.Top = 3.645832!
        Me.Label53.Width = 0.08333337!
        '
        'Label56
        '
        Me.Label56.Border.BottomColor = System.Drawing.Color.Black
        Me.Label56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.LeftColor = System.Drawing.Color.Black
        Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.RightColor = System.Drawing.Color.Black
        Me.Label56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.TopColor = System.Drawing.Color.Black
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Height = 0.1354167!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 2.739583!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label56.Text = "1"
        Me.Label56.Top = 3.843749!
        Me.Label56.Width = 0.08333337!
        '
        'Label57
        '
        Me.Label57.Border.BottomColor = System.Drawing.Color.Black
        Me.Label57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.LeftColor = System.Drawing.Color.Black
        Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.RightColor = System.Drawing.Color.Black
        Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.TopColor = System.Drawing.Color.Black
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Height = 0.28125!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.84375!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label57.Text = ")"
        Me.Label57.Top = 3.65625!
        Me.Label57.Width = 0.09455206!
        '
        'Label58
        '
        Me.Label58.Border.BottomColor = System.Drawing.Color.Black
        Me.Label58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.LeftColor = System.Drawing.Color.Black
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.RightColor = System.Drawing.Color.Black
        Me.Label58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.TopColor = System.Drawing.Color.Black
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Height = 0.1458333!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.957678!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label58.Text = "="
        Me.Label58.Top = 3.717438!
        Me.Label58.Width = 0.1249997!
        '
        'Label60
        '
        Me.Label60.Border.BottomColor = System.Drawing.Color.Black
        Me.Label60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.LeftColor = System.Drawing.Color.Black
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.RightColor = System.Drawing.Color.Black
        Me.Label60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.TopColor = System.Drawing.Color.Black
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Height = 0.1458333!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 3.082678!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label60.Text = "tan"
        Me.Label60.Top = 3.717438!
        Me.Label60.Width = 0.3437497!
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.Black
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.LeftColor = System.Drawing.Color.Black
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.RightColor = System.Drawing.Color.Black
        Me.Label61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.TopColor = System.Drawing.Color.Black
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Height = 0.125!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 3.28125!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label61.Text = "-1"
        Me.Label61.Top = 3.666665!
        Me.Label61.Width = 0.1458334!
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
        Me.Label62.Height = 0.28125!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 3.427084!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label62.Text = "("
        Me.Label62.Top = 3.65625!
        Me.Label62.Width = 0.1049687!
        '
        'Line11
        '
        Me.Line11.Border.BottomColor = System.Drawing.Color.Black
        Me.Line11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.LeftColor = System.Drawing.Color.Black
        Me.Line11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.RightColor = System.Drawing.Color.Black
        Me.Line11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.TopColor = System.Drawing.Color.Black
        Me.Line11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 3.552084!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.770833!
        Me.Line11.Width = 2.625!
        Me.Line11.X1 = 3.552084!
        Me.Line11.X2 = 6.177083!
        Me.Line11.Y1 = 3.770833!
        Me.Line11.Y2 = 3.770833!
        '
        'φs1_Ps
        '
        Me.φs1_Ps.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_Ps.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Ps.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_Ps.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Ps.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_Ps.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Ps.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_Ps.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Ps.Height = 0.1458333!
        Me.φs1_Ps.HyperLink = Nothing
        Me.φs1_Ps.Left = 3.542499!
        Me.φs1_Ps.Name = "φs1_Ps"
        Me.φs1_Ps.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_Ps.Text = "P・i +S ・ Ws"
        Me.φs1_Ps.Top = 3.613271!
        Me.φs1_Ps.Width = 2.071428!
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
        Me.Label64.Left = 5.63476!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label64.Text = "× 10"
        Me.Label64.Top = 3.613271!
        Me.Label64.Width = 0.3541664!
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
        Me.Label65.Height = 0.1145833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.989583!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label65.Text = "-3"
        Me.Label65.Top = 3.572915!
        Me.Label65.Width = 0.2083334!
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
        Me.Label66.Left = 6.207676!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label66.Text = "+"
        Me.Label66.Top = 3.696604!
        Me.Label66.Width = 0.1249997!
        '
        'φs1_Hs
        '
        Me.φs1_Hs.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_Hs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Hs.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_Hs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Hs.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_Hs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Hs.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_Hs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_Hs.Height = 0.1458333!
        Me.φs1_Hs.HyperLink = Nothing
        Me.φs1_Hs.Left = 4.374342!
        Me.φs1_Hs.Name = "φs1_Hs"
        Me.φs1_Hs.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_Hs.Text = "2Hs"
        Me.φs1_Hs.Top = 3.800771!
        Me.φs1_Hs.Width = 0.9999997!
        '
        'Line12
        '
        Me.Line12.Border.BottomColor = System.Drawing.Color.Black
        Me.Line12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.LeftColor = System.Drawing.Color.Black
        Me.Line12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.RightColor = System.Drawing.Color.Black
        Me.Line12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.TopColor = System.Drawing.Color.Black
        Me.Line12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 6.354167!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.760416!
        Me.Line12.Width = 0.510417!
        Me.Line12.X1 = 6.354167!
        Me.Line12.X2 = 6.864583!
        Me.Line12.Y1 = 3.760416!
        Me.Line12.Y2 = 3.760416!
        '
        'φs1_h1
        '
        Me.φs1_h1.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_h1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_h1.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_h1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_h1.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_h1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_h1.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_h1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_h1.Height = 0.1458333!
        Me.φs1_h1.HyperLink = Nothing
        Me.φs1_h1.Left = 6.395176!
        Me.φs1_h1.Name = "φs1_h1"
        Me.φs1_h1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_h1.Text = "Vs1_h1"
        Me.φs1_h1.Top = 3.602854!
        Me.φs1_h1.Width = 0.4062497!
        '
        'φs1_s1
        '
        Me.φs1_s1.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_s1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_s1.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_s1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_s1.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_s1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_s1.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_s1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_s1.Height = 0.1458333!
        Me.φs1_s1.HyperLink = Nothing
        Me.φs1_s1.Left = 6.405592!
        Me.φs1_s1.Name = "φs1_s1"
        Me.φs1_s1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_s1.Text = "Vs1_s1"
        Me.φs1_s1.Top = 3.779938!
        Me.φs1_s1.Width = 0.4062497!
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
        Me.Label70.Height = 0.28125!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 7.197917!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label70.Text = ")"
        Me.Label70.Top = 2.59375!
        Me.Label70.Width = 0.1049687!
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
        Me.Label71.Left = 0.4160106!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label71.Text = "φ   ="
        Me.Label71.Top = 4.457021!
        Me.Label71.Width = 0.4687497!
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
        Me.Label72.Height = 0.1354167!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.5312493!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label72.Text = "S"
        Me.Label72.Top = 4.520832!
        Me.Label72.Width = 0.08333337!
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
        Me.Label73.Height = 0.1354167!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.6145826!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label73.Text = "2"
        Me.Label73.Top = 4.520832!
        Me.Label73.Width = 0.08333337!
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
        Me.Label74.Height = 0.1458333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.8847608!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label74.Text = "tan"
        Me.Label74.Top = 4.457021!
        Me.Label74.Width = 0.3437497!
        '
        'Label75
        '
        Me.Label75.Border.BottomColor = System.Drawing.Color.Black
        Me.Label75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.LeftColor = System.Drawing.Color.Black
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.RightColor = System.Drawing.Color.Black
        Me.Label75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.TopColor = System.Drawing.Color.Black
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Height = 0.125!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.083333!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label75.Text = "-1"
        Me.Label75.Top = 4.406249!
        Me.Label75.Width = 0.1458334!
        '
        'Label76
        '
        Me.Label76.Border.BottomColor = System.Drawing.Color.Black
        Me.Label76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.LeftColor = System.Drawing.Color.Black
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.RightColor = System.Drawing.Color.Black
        Me.Label76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.TopColor = System.Drawing.Color.Black
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Height = 0.28125!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 1.229167!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label76.Text = "("
        Me.Label76.Top = 4.40625!
        Me.Label76.Width = 0.1153854!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 1.322917!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.510416!
        Me.Line13.Width = 1.072917!
        Me.Line13.X1 = 1.322917!
        Me.Line13.X2 = 2.395834!
        Me.Line13.Y1 = 4.510416!
        Me.Line13.Y2 = 4.510416!
        '
        'Label77
        '
        Me.Label77.Border.BottomColor = System.Drawing.Color.Black
        Me.Label77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.LeftColor = System.Drawing.Color.Black
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.RightColor = System.Drawing.Color.Black
        Me.Label77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.TopColor = System.Drawing.Color.Black
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Height = 0.1458333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 1.343094!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label77.Text = " P・i +S ・ Ws'"
        Me.Label77.Top = 4.352854!
        Me.Label77.Width = 0.9999997!
        '
        'Label78
        '
        Me.Label78.Border.BottomColor = System.Drawing.Color.Black
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.LeftColor = System.Drawing.Color.Black
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.RightColor = System.Drawing.Color.Black
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.TopColor = System.Drawing.Color.Black
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
