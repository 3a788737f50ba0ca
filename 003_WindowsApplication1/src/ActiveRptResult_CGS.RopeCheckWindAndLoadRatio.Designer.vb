Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3
	
	'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
	'変更するには、Active Reports デザイナを使用してください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
        Me.Label256.Border.BottomColor = System.Drawing.Color.Black
        Me.Label256.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.LeftColor = System.Drawing.Color.Black
        Me.Label256.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.RightColor = System.Drawing.Color.Black
        Me.Label256.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.TopColor = System.Drawing.Color.Black
        Me.Label256.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Height = 0.1458333!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 2.073326!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label256.Text = "   ="
        Me.Label256.Top = 18.88061!
        Me.Label256.Width = 0.2876604!
        '
        'Label255
        '
        Me.Label255.Border.BottomColor = System.Drawing.Color.Black
        Me.Label255.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.LeftColor = System.Drawing.Color.Black
        Me.Label255.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.RightColor = System.Drawing.Color.Black
        Me.Label255.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.TopColor = System.Drawing.Color.Black
        Me.Label255.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Height = 0.1458333!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 2.073326!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label255.Text = "λs=1.05(ケーブルクレーン作業係数 1.05)"
        Me.Label255.Top = 19.08413!
        Me.Label255.Width = 2.491186!
        '
        'Label257
        '
        Me.Label257.Border.BottomColor = System.Drawing.Color.Black
        Me.Label257.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.LeftColor = System.Drawing.Color.Black
        Me.Label257.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.RightColor = System.Drawing.Color.Black
        Me.Label257.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.TopColor = System.Drawing.Color.Black
        Me.Label257.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Height = 0.1458333!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 0.3858268!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label257.Text = "(2) 主索強度検討のための高支持点張力"
        Me.Label257.Top = 19.40624!
        Me.Label257.Width = 2.438302!
        '
        'Label258
        '
        Me.Label258.Border.BottomColor = System.Drawing.Color.Black
        Me.Label258.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.LeftColor = System.Drawing.Color.Black
        Me.Label258.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.RightColor = System.Drawing.Color.Black
        Me.Label258.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.TopColor = System.Drawing.Color.Black
        Me.Label258.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Height = 0.1458333!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 0.6694806!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label258.Text = "a)風荷重による主索合成荷重"
        Me.Label258.Top = 19.67707!
        Me.Label258.Width = 1.740385!
        '
        'Label259
        '
        Me.Label259.Border.BottomColor = System.Drawing.Color.Black
        Me.Label259.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.LeftColor = System.Drawing.Color.Black
        Me.Label259.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.RightColor = System.Drawing.Color.Black
        Me.Label259.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.TopColor = System.Drawing.Color.Black
        Me.Label259.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Height = 0.1458333!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 0.7944806!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label259.Text = "W = W  ・ L ="
        Me.Label259.Top = 19.88541!
        Me.Label259.Width = 0.9174687!
        '
        'Label260
        '
        Me.Label260.Border.BottomColor = System.Drawing.Color.Black
        Me.Label260.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.LeftColor = System.Drawing.Color.Black
        Me.Label260.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.RightColor = System.Drawing.Color.Black
        Me.Label260.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.TopColor = System.Drawing.Color.Black
        Me.Label260.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Height = 0.1145833!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 1.152239!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label260.Text = "2"
        Me.Label260.Top = 19.91826!
        Me.Label260.Width = 0.07291671!
        '
        'a_2_wwsaku
        '
        Me.a_2_wwsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.a_2_wwsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wwsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.a_2_wwsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wwsaku.Border.RightColor = System.Drawing.Color.Black
        Me.a_2_wwsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wwsaku.Border.TopColor = System.Drawing.Color.Black
        Me.a_2_wwsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wwsaku.Height = 0.1458333!
        Me.a_2_wwsaku.HyperLink = Nothing
        Me.a_2_wwsaku.Left = 1.711147!
        Me.a_2_wwsaku.Name = "a_2_wwsaku"
        Me.a_2_wwsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_2_wwsaku.Text = "a_2_wwsaku"
        Me.a_2_wwsaku.Top = 19.88541!
        Me.a_2_wwsaku.Width = 0.3653854!
        '
        'Label261
        '
        Me.Label261.Border.BottomColor = System.Drawing.Color.Black
        Me.Label261.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.LeftColor = System.Drawing.Color.Black
        Me.Label261.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.RightColor = System.Drawing.Color.Black
        Me.Label261.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.TopColor = System.Drawing.Color.Black
        Me.Label261.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Height = 0.1458333!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 2.07573!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label261.Text = "×"
        Me.Label261.Top = 19.88541!
        Me.Label261.Width = 0.2299687!
        '
        'a_2_l5
        '
        Me.a_2_l5.Border.BottomColor = System.Drawing.Color.Black
        Me.a_2_l5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_l5.Border.LeftColor = System.Drawing.Color.Black
        Me.a_2_l5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_l5.Border.RightColor = System.Drawing.Color.Black
        Me.a_2_l5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_l5.Border.TopColor = System.Drawing.Color.Black
        Me.a_2_l5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_l5.Height = 0.1458333!
        Me.a_2_l5.HyperLink = Nothing
        Me.a_2_l5.Left = 2.304897!
        Me.a_2_l5.Name = "a_2_l5"
        Me.a_2_l5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_2_l5.Text = "a_2_l5"
        Me.a_2_l5.Top = 19.88541!
        Me.a_2_l5.Width = 0.438302!
        '
        'Label263
        '
        Me.Label263.Border.BottomColor = System.Drawing.Color.Black
        Me.Label263.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.LeftColor = System.Drawing.Color.Black
        Me.Label263.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.RightColor = System.Drawing.Color.Black
        Me.Label263.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.TopColor = System.Drawing.Color.Black
        Me.Label263.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Height = 0.1458333!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 2.736789!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label263.Text = "="
        Me.Label263.Top = 19.88702!
        Me.Label263.Width = 0.1642631!
        '
        'a_2_wssaku
        '
        Me.a_2_wssaku.Border.BottomColor = System.Drawing.Color.Black
        Me.a_2_wssaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wssaku.Border.LeftColor = System.Drawing.Color.Black
        Me.a_2_wssaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wssaku.Border.RightColor = System.Drawing.Color.Black
        Me.a_2_wssaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wssaku.Border.TopColor = System.Drawing.Color.Black
        Me.a_2_wssaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_2_wssaku.Height = 0.1458333!
        Me.a_2_wssaku.HyperLink = Nothing
        Me.a_2_wssaku.Left = 2.909064!
        Me.a_2_wssaku.Name = "a_2_wssaku"
        Me.a_2_wssaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_2_wssaku.Text = "a_2_wssaku"
        Me.a_2_wssaku.Top = 19.88541!
        Me.a_2_wssaku.Width = 1.448719!
        '
        'Label265
        '
        Me.Label265.Border.BottomColor = System.Drawing.Color.Black
        Me.Label265.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.LeftColor = System.Drawing.Color.Black
        Me.Label265.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.RightColor = System.Drawing.Color.Black
        Me.Label265.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.TopColor = System.Drawing.Color.Black
        Me.Label265.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Height = 0.1458333!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 0.6694806!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label265.Text = "b)風荷重のみによる主索高支持点張力"
        Me.Label265.Top = 20.08332!
        Me.Label265.Width = 2.177885!
        '
        'Label266
        '
        Me.Label266.Border.BottomColor = System.Drawing.Color.Black
        Me.Label266.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.LeftColor = System.Drawing.Color.Black
        Me.Label266.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.RightColor = System.Drawing.Color.Black
        Me.Label266.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.TopColor = System.Drawing.Color.Black
        Me.Label266.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Height = 0.1458333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 0.7944806!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label266.Text = "T  =  W ・ φ  ="
        Me.Label266.Top = 20.27082!
        Me.Label266.Width = 1.073719!
        '
        'Label267
        '
        Me.Label267.Border.BottomColor = System.Drawing.Color.Black
        Me.Label267.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.LeftColor = System.Drawing.Color.Black
        Me.Label267.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.RightColor = System.Drawing.Color.Black
        Me.Label267.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.TopColor = System.Drawing.Color.Black
        Me.Label267.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Height = 0.09374993!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 0.8950324!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label267.Text = "0"
        Me.Label267.Top = 20.32772!
        Me.Label267.Width = 0.06250004!
        '
        'Label268
        '
        Me.Label268.Border.BottomColor = System.Drawing.Color.Black
        Me.Label268.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.LeftColor = System.Drawing.Color.Black
        Me.Label268.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.RightColor = System.Drawing.Color.Black
        Me.Label268.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.TopColor = System.Drawing.Color.Black
        Me.Label268.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Height = 0.09374993!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 1.624198!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label268.Text = "0"
        Me.Label268.Top = 20.3173!
        Me.Label268.Width = 0.06250004!
        '
        'b_2_wssaku
        '
        Me.b_2_wssaku.Border.BottomColor = System.Drawing.Color.Black
        Me.b_2_wssaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_wssaku.Border.LeftColor = System.Drawing.Color.Black
        Me.b_2_wssaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_wssaku.Border.RightColor = System.Drawing.Color.Black
        Me.b_2_wssaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_wssaku.Border.TopColor = System.Drawing.Color.Black
        Me.b_2_wssaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_wssaku.Height = 0.1458333!
        Me.b_2_wssaku.HyperLink = Nothing
        Me.b_2_wssaku.Left = 1.867397!
        Me.b_2_wssaku.Name = "b_2_wssaku"
        Me.b_2_wssaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_wssaku.Text = "b_2_wssaku"
        Me.b_2_wssaku.Top = 20.27082!
        Me.b_2_wssaku.Width = 0.4070521!
        '
        'Label270
        '
        Me.Label270.Border.BottomColor = System.Drawing.Color.Black
        Me.Label270.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.LeftColor = System.Drawing.Color.Black
        Me.Label270.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.RightColor = System.Drawing.Color.Black
        Me.Label270.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.TopColor = System.Drawing.Color.Black
        Me.Label270.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Height = 0.1458333!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 2.273647!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label270.Text = " ×"
        Me.Label270.Top = 20.27082!
        Me.Label270.Width = 0.250802!
        '
        'b_2_faio
        '
        Me.b_2_faio.Border.BottomColor = System.Drawing.Color.Black
        Me.b_2_faio.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_faio.Border.LeftColor = System.Drawing.Color.Black
        Me.b_2_faio.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_faio.Border.RightColor = System.Drawing.Color.Black
        Me.b_2_faio.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_faio.Border.TopColor = System.Drawing.Color.Black
        Me.b_2_faio.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_faio.Height = 0.1458333!
        Me.b_2_faio.HyperLink = Nothing
        Me.b_2_faio.Left = 2.523647!
        Me.b_2_faio.Name = "b_2_faio"
        Me.b_2_faio.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_faio.Text = "b_2_faio"
        Me.b_2_faio.Top = 20.27082!
        Me.b_2_faio.Width = 0.438302!
        '
        'Label272
        '
        Me.Label272.Border.BottomColor = System.Drawing.Color.Black
        Me.Label272.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.LeftColor = System.Drawing.Color.Black
        Me.Label272.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.RightColor = System.Drawing.Color.Black
        Me.Label272.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.TopColor = System.Drawing.Color.Black
        Me.Label272.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Height = 0.1458333!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 2.961147!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label272.Text = "="
        Me.Label272.Top = 20.27082!
        Me.Label272.Width = 0.157052!
        '
        'b_2_twsaku
        '
        Me.b_2_twsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.b_2_twsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_twsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.b_2_twsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_twsaku.Border.RightColor = System.Drawing.Color.Black
        Me.b_2_twsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_twsaku.Border.TopColor = System.Drawing.Color.Black
        Me.b_2_twsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.b_2_twsaku.Height = 0.1458333!
        Me.b_2_twsaku.HyperLink = Nothing
        Me.b_2_twsaku.Left = 3.117397!
        Me.b_2_twsaku.Name = "b_2_twsaku"
        Me.b_2_twsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_twsaku.Text = "b_2_twsaku"
        Me.b_2_twsaku.Top = 20.27082!
        Me.b_2_twsaku.Width = 1.448719!
        '
        'Label269
        '
        Me.Label269.Border.BottomColor = System.Drawing.Color.Black
        Me.Label269.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.LeftColor = System.Drawing.Color.Black
        Me.Label269.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.RightColor = System.Drawing.Color.Black
        Me.Label269.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.TopColor = System.Drawing.Color.Black
        Me.Label269.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Height = 0.1458333!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 0.6694806!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label269.Text = "c)荷重比"
        Me.Label269.Top = 20.55208!
        Me.Label269.Width = 0.625802!
        '
        'Label271
        '
        Me.Label271.Border.BottomColor = System.Drawing.Color.Black
        Me.Label271.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label271.Border.LeftColor = System.Drawing.Color.Black
        Me.Label271.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label271.Border.RightColor = System.Drawing.Color.Black
        Me.Label271.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label271.Border.TopColor = System.Drawing.Color.Black
        Me.Label271.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label271.Height = 0.1458333!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 0.8048973!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label271.Text = "n ="
        Me.Label271.Top = 20.81249!
        Me.Label271.Width = 0.2299687!
        '
        'PageBreak4
        '
        Me.PageBreak4.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Height = 0.15625!
        Me.PageBreak4.Left = 0!
        Me.PageBreak4.Name = "PageBreak4"
        Me.PageBreak4.Size = New System.Drawing.SizeF(6.5!, 0.15625!)
        Me.PageBreak4.Top = 20.47916!
        Me.PageBreak4.Width = 6.5!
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
        Me.Line12.Height = 0!
        Me.Line12.Left = 1.666666!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 20.88541!
        Me.Line12.Width = 0.572917!
        Me.Line12.X1 = 1.666666!
        Me.Line12.X2 = 2.239583!
        Me.Line12.Y1 = 20.88541!
        Me.Line12.Y2 = 20.88541!
        '
        'c_2_psaku
        '
        Me.c_2_psaku.Border.BottomColor = System.Drawing.Color.Black
        Me.c_2_psaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_psaku.Border.LeftColor = System.Drawing.Color.Black
        Me.c_2_psaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_psaku.Border.RightColor = System.Drawing.Color.Black
        Me.c_2_psaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_psaku.Border.TopColor = System.Drawing.Color.Black
        Me.c_2_psaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_psaku.Height = 0.1458333!
        Me.c_2_psaku.HyperLink = Nothing
        Me.c_2_psaku.Left = 1.711147!
        Me.c_2_psaku.Name = "c_2_psaku"
        Me.c_2_psaku.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_psaku.Text = "c_2_psaku"
        Me.c_2_psaku.Top = 20.71874!
        Me.c_2_psaku.Width = 0.4903854!
        '
        'c_2_wssaku
        '
        Me.c_2_wssaku.Border.BottomColor = System.Drawing.Color.Black
        Me.c_2_wssaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_wssaku.Border.LeftColor = System.Drawing.Color.Black
        Me.c_2_wssaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_wssaku.Border.RightColor = System.Drawing.Color.Black
        Me.c_2_wssaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_wssaku.Border.TopColor = System.Drawing.Color.Black
        Me.c_2_wssaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_wssaku.Height = 0.1458333!
        Me.c_2_wssaku.HyperLink = Nothing
        Me.c_2_wssaku.Left = 1.70073!
        Me.c_2_wssaku.Name = "c_2_wssaku"
        Me.c_2_wssaku.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_wssaku.Text = "c_2_wssaku"
        Me.c_2_wssaku.Top = 20.91666!
        Me.c_2_wssaku.Width = 0.4903854!
        '
        'Label276
        '
        Me.Label276.Border.BottomColor = System.Drawing.Color.Black
        Me.Label276.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.LeftColor = System.Drawing.Color.Black
        Me.Label276.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.RightColor = System.Drawing.Color.Black
        Me.Label276.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.TopColor = System.Drawing.Color.Black
        Me.Label276.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Height = 0.1458333!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 2.330539!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label276.Text = "="
        Me.Label276.Top = 20.81411!
        Me.Label276.Width = 0.1642631!
        '
        'c_2_nsaku
        '
        Me.c_2_nsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.c_2_nsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_nsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.c_2_nsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_nsaku.Border.RightColor = System.Drawing.Color.Black
        Me.c_2_nsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_nsaku.Border.TopColor = System.Drawing.Color.Black
        Me.c_2_nsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.c_2_nsaku.Height = 0.1458333!
        Me.c_2_nsaku.HyperLink = Nothing
        Me.c_2_nsaku.Left = 2.502814!
        Me.c_2_nsaku.Name = "c_2_nsaku"
        Me.c_2_nsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_nsaku.Text = "c_2_nsaku"
        Me.c_2_nsaku.Top = 20.81249!
        Me.c_2_nsaku.Width = 0.4903854!
        '
        'Label273
        '
        Me.Label273.Border.BottomColor = System.Drawing.Color.Black
        Me.Label273.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.LeftColor = System.Drawing.Color.Black
        Me.Label273.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.RightColor = System.Drawing.Color.Black
        Me.Label273.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.TopColor = System.Drawing.Color.Black
        Me.Label273.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Height = 0.1458333!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 0.6694806!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label273.Text = "d) 垂下比当値係数"
        Me.Label273.Top = 21.15624!
        Me.Label273.Width = 1.354969!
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
        Me.Line13.Height = 0!
        Me.Line13.Left = 1.052083!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 20.875!
        Me.Line13.Width = 0.364583!
        Me.Line13.X1 = 1.052083!
        Me.Line13.X2 = 1.416666!
        Me.Line13.Y1 = 20.875!
        Me.Line13.Y2 = 20.875!
        '
        'Label275
        '
        Me.Label275.Border.BottomColor = System.Drawing.Color.Black
        Me.Label275.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.LeftColor = System.Drawing.Color.Black
        Me.Label275.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.RightColor = System.Drawing.Color.Black
        Me.Label275.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.TopColor = System.Drawing.Color.Black
        Me.Label275.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Height = 0.1458333!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 1.117397!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label275.Text = "P"
        Me.Label275.Top = 20.71874!
        Me.Label275.Width = 0.2299687!
        '
        'Label277
        '
        Me.Label277.Border.BottomColor = System.Drawing.Color.Black
        Me.Label277.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.LeftColor = System.Drawing.Color.Black
        Me.Label277.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.RightColor = System.Drawing.Color.Black
        Me.Label277.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.TopColor = System.Drawing.Color.Black
        Me.Label277.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Height = 0.1458333!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 1.117397!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label277.Text = "W"
        Me.Label277.Top = 20.89583!
        Me.Label277.Width = 0.2299687!
        '
        'Label278
        '
        Me.Label278.Border.BottomColor = System.Drawing.Color.Black
        Me.Label278.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.LeftColor = System.Drawing.Color.Black
        Me.Label278.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.RightColor = System.Drawing.Color.Black
        Me.Label278.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.TopColor = System.Drawing.Color.Black
        Me.Label278.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Height = 0.1458333!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 1.440314!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label278.Text = "="
        Me.Label278.Top = 20.80208!
        Me.Label278.Width = 0.2299687!
        '
        'Label279
        '
        Me.Label279.Border.BottomColor = System.Drawing.Color.Black
        Me.Label279.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.LeftColor = System.Drawing.Color.Black
        Me.Label279.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.RightColor = System.Drawing.Color.Black
        Me.Label279.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.TopColor = System.Drawing.Color.Black
        Me.Label279.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Height = 0.1458333!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 0.8048973!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label279.Text = "Z  ="
        Me.Label279.Top = 21.43749!
        Me.Label279.Width = 0.282052!
        '
        'Label280
        '
        Me.Label280.Border.BottomColor = System.Drawing.Color.Black
        Me.Label280.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.LeftColor = System.Drawing.Color.Black
        Me.Label280.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.RightColor = System.Drawing.Color.Black
        Me.Label280.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.TopColor = System.Drawing.Color.Black
        Me.Label280.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Height = 0.1249999!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 0.9054491!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label280.Text = "1"
        Me.Label280.Top = 21.48397!
        Me.Label280.Width = 0.07291671!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0!
        Me.Line14.Left = 1.177083!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 21.5!
        Me.Line14.Width = 1.072917!
        Me.Line14.X1 = 1.177083!
        Me.Line14.X2 = 2.25!
        Me.Line14.Y1 = 21.5!
        Me.Line14.Y2 = 21.5!
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0.15625!
        Me.Line22.Left = 1.192306!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 21.52805!
        Me.Line22.Width = 0.0625!
        Me.Line22.X1 = 1.254806!
        Me.Line22.X2 = 1.192306!
        Me.Line22.Y1 = 21.52805!
        Me.Line22.Y2 = 21.6843!
        '
        'Line59
        '
        Me.Line59.Border.BottomColor = System.Drawing.Color.Black
        Me.Line59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.LeftColor = System.Drawing.Color.Black
        Me.Line59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.RightColor = System.Drawing.Color.Black
        Me.Line59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.TopColor = System.Drawing.Color.Black
        Me.Line59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Height = 0!
        Me.Line59.Left = 1.255003!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 21.52821!
        Me.Line59.Width = 0.841742!
        Me.Line59.X1 = 1.255003!
        Me.Line59.X2 = 2.096745!
        Me.Line59.Y1 = 21.52821!
        Me.Line59.Y2 = 21.52821!
        '
        'Line60
        '
        Me.Line60.Border.BottomColor = System.Drawing.Color.Black
        Me.Line60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.LeftColor = System.Drawing.Color.Black
        Me.Line60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.RightColor = System.Drawing.Color.Black
        Me.Line60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.TopColor = System.Drawing.Color.Black
        Me.Line60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Height = 0.04166985!
        Me.Line60.Left = 1.176683!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 21.63742!
        Me.Line60.Width = 0.015625!
        Me.Line60.X1 = 1.176683!
        Me.Line60.X2 = 1.192308!
        Me.Line60.Y1 = 21.63742!
        Me.Line60.Y2 = 21.67909!
        '
        'Line61
        '
        Me.Line61.Border.BottomColor = System.Drawing.Color.Black
        Me.Line61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.LeftColor = System.Drawing.Color.Black
        Me.Line61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.RightColor = System.Drawing.Color.Black
        Me.Line61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.TopColor = System.Drawing.Color.Black
    End Sub
End Class
