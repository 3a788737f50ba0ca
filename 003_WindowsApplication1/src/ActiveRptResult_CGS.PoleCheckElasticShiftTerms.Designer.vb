Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "★InitializeCS⇒★Initialize自動生成メソッド"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Me.Line189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line189.Border.RightColor = System.Drawing.Color.Black
        Me.Line189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line189.Border.TopColor = System.Drawing.Color.Black
        Me.Line189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line189.Height = 0.0!
        Me.Line189.Left = 1.515421!
        Me.Line189.LineWeight = 1.0!
        Me.Line189.Name = "Line189"
        Me.Line189.Top = 37.62195!
        Me.Line189.Width = 0.185491!
        Me.Line189.X1 = 1.515421!
        Me.Line189.X2 = 1.700912!
        Me.Line189.Y1 = 37.62195!
        Me.Line189.Y2 = 37.62195!
        '
        'Label724
        '
        Me.Label724.Border.BottomColor = System.Drawing.Color.Black
        Me.Label724.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label724.Border.LeftColor = System.Drawing.Color.Black
        Me.Label724.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label724.Border.RightColor = System.Drawing.Color.Black
        Me.Label724.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label724.Border.TopColor = System.Drawing.Color.Black
        Me.Label724.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label724.Height = 0.1458333!
        Me.Label724.HyperLink = Nothing
        Me.Label724.Left = 1.523647!
        Me.Label724.Name = "Label724"
        Me.Label724.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label724.Text = "1"
        Me.Label724.Top = 37.45833!
        Me.Label724.Width = 0.1778851!
        '
        'Label727
        '
        Me.Label727.Border.BottomColor = System.Drawing.Color.Black
        Me.Label727.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label727.Border.LeftColor = System.Drawing.Color.Black
        Me.Label727.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label727.Border.RightColor = System.Drawing.Color.Black
        Me.Label727.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label727.Border.TopColor = System.Drawing.Color.Black
        Me.Label727.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label727.Height = 0.1458333!
        Me.Label727.HyperLink = Nothing
        Me.Label727.Left = 1.51323!
        Me.Label727.Name = "Label727"
        Me.Label727.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label727.Text = "2"
        Me.Label727.Top = 37.65625!
        Me.Label727.Width = 0.1778851!
        '
        'Label728
        '
        Me.Label728.Border.BottomColor = System.Drawing.Color.Black
        Me.Label728.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label728.Border.LeftColor = System.Drawing.Color.Black
        Me.Label728.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label728.Border.RightColor = System.Drawing.Color.Black
        Me.Label728.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label728.Border.TopColor = System.Drawing.Color.Black
        Me.Label728.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label728.Height = 0.2291667!
        Me.Label728.HyperLink = Nothing
        Me.Label728.Left = 1.721564!
        Me.Label728.Name = "Label728"
        Me.Label728.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label728.Text = "{"
        Me.Label728.Top = 37.51042!
        Me.Label728.Width = 0.1153854!
        '
        'Label729
        '
        Me.Label729.Border.BottomColor = System.Drawing.Color.Black
        Me.Label729.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label729.Border.LeftColor = System.Drawing.Color.Black
        Me.Label729.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label729.Border.RightColor = System.Drawing.Color.Black
        Me.Label729.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label729.Border.TopColor = System.Drawing.Color.Black
        Me.Label729.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label729.Height = 0.1458333!
        Me.Label729.HyperLink = Nothing
        Me.Label729.Left = 1.867397!
        Me.Label729.Name = "Label729"
        Me.Label729.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label729.Text = "1 + "
        Me.Label729.Top = 37.5486!
        Me.Label729.Width = 0.2299684!
        '
        'Line190
        '
        Me.Line190.Border.BottomColor = System.Drawing.Color.Black
        Me.Line190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line190.Border.LeftColor = System.Drawing.Color.Black
        Me.Line190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line190.Border.RightColor = System.Drawing.Color.Black
        Me.Line190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line190.Border.TopColor = System.Drawing.Color.Black
        Me.Line190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line190.Height = 0.0!
        Me.Line190.Left = 2.20292!
        Me.Line190.LineWeight = 1.0!
        Me.Line190.Name = "Line190"
        Me.Line190.Top = 37.4032!
        Me.Line190.Width = 3.550076!
        Me.Line190.X1 = 2.20292!
        Me.Line190.X2 = 5.752996!
        Me.Line190.Y1 = 37.4032!
        Me.Line190.Y2 = 37.4032!
        '
        'Line191
        '
        Me.Line191.Border.BottomColor = System.Drawing.Color.Black
        Me.Line191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line191.Border.LeftColor = System.Drawing.Color.Black
        Me.Line191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line191.Border.RightColor = System.Drawing.Color.Black
        Me.Line191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line191.Border.TopColor = System.Drawing.Color.Black
        Me.Line191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line191.Height = 0.3854218!
        Me.Line191.Left = 2.067307!
        Me.Line191.LineWeight = 1.0!
        Me.Line191.Name = "Line191"
        Me.Line191.Top = 37.39261!
        Me.Line191.Width = 0.135417!
        Me.Line191.X1 = 2.202724!
        Me.Line191.X2 = 2.067307!
        Me.Line191.Y1 = 37.39261!
        Me.Line191.Y2 = 37.77803!
        '
        'Line192
        '
        Me.Line192.Border.BottomColor = System.Drawing.Color.Black
        Me.Line192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line192.Border.LeftColor = System.Drawing.Color.Black
        Me.Line192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line192.Border.RightColor = System.Drawing.Color.Black
        Me.Line192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line192.Border.TopColor = System.Drawing.Color.Black
        Me.Line192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line192.Height = 0.04166031!
        Me.Line192.Left = 2.051683!
        Me.Line192.LineWeight = 1.0!
        Me.Line192.Name = "Line192"
        Me.Line192.Top = 37.73117!
        Me.Line192.Width = 0.015625!
        Me.Line192.X1 = 2.051683!
        Me.Line192.X2 = 2.067308!
        Me.Line192.Y1 = 37.73117!
        Me.Line192.Y2 = 37.77283!
        '
        'Line193
        '
        Me.Line193.Border.BottomColor = System.Drawing.Color.Black
        Me.Line193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line193.Border.LeftColor = System.Drawing.Color.Black
        Me.Line193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line193.Border.RightColor = System.Drawing.Color.Black
        Me.Line193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line193.Border.TopColor = System.Drawing.Color.Black
        Me.Line193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line193.Height = 0.02370834!
        Me.Line193.Left = 2.040066!
        Me.Line193.LineWeight = 1.0!
        Me.Line193.Name = "Line193"
        Me.Line193.Top = 37.72948!
        Me.Line193.Width = 0.01264!
        Me.Line193.X1 = 2.040066!
        Me.Line193.X2 = 2.052706!
        Me.Line193.Y1 = 37.75319!
        Me.Line193.Y2 = 37.72948!
        '
        'Label730
        '
        Me.Label730.Border.BottomColor = System.Drawing.Color.Black
        Me.Label730.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label730.Border.LeftColor = System.Drawing.Color.Black
        Me.Label730.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label730.Border.RightColor = System.Drawing.Color.Black
        Me.Label730.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label730.Border.TopColor = System.Drawing.Color.Black
        Me.Label730.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label730.Height = 0.1458333!
        Me.Label730.HyperLink = Nothing
        Me.Label730.Left = 2.190313!
        Me.Label730.Name = "Label730"
        Me.Label730.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label730.Text = "1 + "
        Me.Label730.Top = 37.53818!
        Me.Label730.Width = 0.2508017!
        '
        'Label731
        '
        Me.Label731.Border.BottomColor = System.Drawing.Color.Black
        Me.Label731.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label731.Border.LeftColor = System.Drawing.Color.Black
        Me.Label731.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label731.Border.RightColor = System.Drawing.Color.Black
        Me.Label731.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label731.Border.TopColor = System.Drawing.Color.Black
        Me.Label731.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label731.Height = 0.2291667!
        Me.Label731.HyperLink = Nothing
        Me.Label731.Left = 2.440314!
        Me.Label731.Name = "Label731"
        Me.Label731.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label731.Text = "("
        Me.Label731.Top = 37.48958!
        Me.Label731.Width = 0.1153854!
        '
        'Label732
        '
        Me.Label732.Border.BottomColor = System.Drawing.Color.Black
        Me.Label732.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label732.Border.LeftColor = System.Drawing.Color.Black
        Me.Label732.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label732.Border.RightColor = System.Drawing.Color.Black
        Me.Label732.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label732.Border.TopColor = System.Drawing.Color.Black
        Me.Label732.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label732.Height = 0.1458333!
        Me.Label732.HyperLink = Nothing
        Me.Label732.Left = 2.554897!
        Me.Label732.Name = "Label732"
        Me.Label732.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label732.Text = "1 + "
        Me.Label732.Top = 37.52777!
        Me.Label732.Width = 0.2508017!
        '
        'Label733
        '
        Me.Label733.Border.BottomColor = System.Drawing.Color.Black
        Me.Label733.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label733.Border.LeftColor = System.Drawing.Color.Black
        Me.Label733.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label733.Border.RightColor = System.Drawing.Color.Black
        Me.Label733.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label733.Border.TopColor = System.Drawing.Color.Black
        Me.Label733.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label733.Height = 0.1458333!
        Me.Label733.HyperLink = Nothing
        Me.Label733.Left = 3.752813!
        Me.Label733.Name = "Label733"
        Me.Label733.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label733.Text = "3"
        Me.Label733.Top = 37.44443!
        Me.Label733.Width = 0.2508017!
        '
        'Label734
        '
        Me.Label734.Border.BottomColor = System.Drawing.Color.Black
        Me.Label734.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label734.Border.LeftColor = System.Drawing.Color.Black
        Me.Label734.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label734.Border.RightColor = System.Drawing.Color.Black
        Me.Label734.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label734.Border.TopColor = System.Drawing.Color.Black
        Me.Label734.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label734.Height = 0.1458333!
        Me.Label734.HyperLink = Nothing
        Me.Label734.Left = 2.929897!
        Me.Label734.Name = "Label734"
        Me.Label734.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label734.Text = "8 ×"
        Me.Label734.Top = 37.63542!
        Me.Label734.Width = 0.3133018!
        '
        'Label735
        '
        Me.Label735.Border.BottomColor = System.Drawing.Color.Black
        Me.Label735.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label735.Border.LeftColor = System.Drawing.Color.Black
        Me.Label735.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label735.Border.RightColor = System.Drawing.Color.Black
        Me.Label735.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label735.Border.TopColor = System.Drawing.Color.Black
        Me.Label735.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label735.Height = 0.1249999!
        Me.Label735.HyperLink = Nothing
        Me.Label735.Left = 4.137884!
        Me.Label735.Name = "Label735"
        Me.Label735.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label735.Text = "4"
        Me.Label735.Top = 37.61815!
        Me.Label735.Width = 0.08333337!
        '
        'Label736
        '
        Me.Label736.Border.BottomColor = System.Drawing.Color.Black
        Me.Label736.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label736.Border.LeftColor = System.Drawing.Color.Black
        Me.Label736.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label736.Border.RightColor = System.Drawing.Color.Black
        Me.Label736.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label736.Border.TopColor = System.Drawing.Color.Black
        Me.Label736.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label736.Height = 0.1354166!
        Me.Label736.HyperLink = Nothing
        Me.Label736.Left = 3.669132!
        Me.Label736.Name = "Label736"
        Me.Label736.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label736.Text = "2"
        Me.Label736.Top = 37.60773!
        Me.Label736.Width = 0.08333337!
        '
        'Label737
        '
        Me.Label737.Border.BottomColor = System.Drawing.Color.Black
        Me.Label737.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label737.Border.LeftColor = System.Drawing.Color.Black
        Me.Label737.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label737.Border.RightColor = System.Drawing.Color.Black
        Me.Label737.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label737.Border.TopColor = System.Drawing.Color.Black
        Me.Label737.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label737.Height = 0.2291667!
        Me.Label737.HyperLink = Nothing
        Me.Label737.Left = 4.877814!
        Me.Label737.Name = "Label737"
        Me.Label737.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label737.Text = ")"
        Me.Label737.Top = 37.54166!
        Me.Label737.Width = 0.1153854!
        '
        'e_DELECHU
        '
        Me.e_DELECHU.Border.BottomColor = System.Drawing.Color.Black
        Me.e_DELECHU.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_DELECHU.Border.LeftColor = System.Drawing.Color.Black
        Me.e_DELECHU.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_DELECHU.Border.RightColor = System.Drawing.Color.Black
        Me.e_DELECHU.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_DELECHU.Border.TopColor = System.Drawing.Color.Black
        Me.e_DELECHU.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_DELECHU.Height = 0.1458333!
        Me.e_DELECHU.HyperLink = Nothing
        Me.e_DELECHU.Left = 5.155591!
        Me.e_DELECHU.Name = "e_DELECHU"
        Me.e_DELECHU.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.e_DELECHU.Text = "⊿e"
        Me.e_DELECHU.Top = 37.56943!
        Me.e_DELECHU.Width = 0.5841354!
        '
        'Label739
        '
        Me.Label739.Border.BottomColor = System.Drawing.Color.Black
        Me.Label739.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label739.Border.LeftColor = System.Drawing.Color.Black
        Me.Label739.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label739.Border.RightColor = System.Drawing.Color.Black
        Me.Label739.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label739.Border.TopColor = System.Drawing.Color.Black
        Me.Label739.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label739.Height = 0.2291667!
        Me.Label739.HyperLink = Nothing
        Me.Label739.Left = 5.742396!
        Me.Label739.Name = "Label739"
        Me.Label739.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label739.Text = "}"
        Me.Label739.Top = 37.54166!
        Me.Label739.Width = 0.1153854!
        '
        'Label740
        '
        Me.Label740.Border.BottomColor = System.Drawing.Color.Black
        Me.Label740.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label740.Border.LeftColor = System.Drawing.Color.Black
        Me.Label740.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label740.Border.RightColor = System.Drawing.Color.Black
        Me.Label740.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label740.Border.TopColor = System.Drawing.Color.Black
        Me.Label740.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label740.Height = 0.1458333!
        Me.Label740.HyperLink = Nothing
        Me.Label740.Left = 5.863925!
        Me.Label740.Name = "Label740"
        Me.Label740.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label740.Text = "="
        Me.Label740.Top = 37.57291!
        Me.Label740.Width = 0.1466353!
        '
        'e_S
        '
        Me.e_S.Border.BottomColor = System.Drawing.Color.Black
        Me.e_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_S.Border.LeftColor = System.Drawing.Color.Black
        Me.e_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_S.Border.RightColor = System.Drawing.Color.Black
        Me.e_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_S.Border.TopColor = System.Drawing.Color.Black
        Me.e_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_S.Height = 0.1458333!
        Me.e_S.HyperLink = Nothing
        Me.e_S.Left = 3.242397!
        Me.e_S.Name = "e_S"
        Me.e_S.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.e_S.Text = "@@@@@@"
        Me.e_S.Top = 37.63542!
        Me.e_S.Width = 0.4070518!
        '
        'e_arufa1
        '
        Me.e_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.e_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.e_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.e_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.e_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.e_arufa1.Height = 0.1458333!
        Me.e_arufa1.HyperLink = Nothing
        Me.e_arufa1.Left = 4.346564!
        Me.e_arufa1.Name = "e_arufa1"
        Me.e_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.e_arufa1.Text = "@@@@@@"
        Me.e_arufa1.Top = 37.625!
        Me.e_arufa1.Width = 0.4070518!
        '
        'Label743
        '
        Me.Label743.Border.BottomColor = System.Drawing.Color.Black
        Me.Label743.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label743.Border.LeftColor = System.Drawing.Color.Black
        Me.Label743.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label743.Border.RightColor = System.Drawing.Color.Black
        Me.Label743.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label743.Border.TopColor = System.Drawing.Color.Black
        Me.Label743.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label743.Height = 0.1458333!
        Me.Label743.HyperLink = Nothing
        Me.Label743.Left = 4.765368!
        Me.Label743.Name = "Label743"
        Me.Label743.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label743.Text = ")"
        Me.Label743.Top = 37.62741!
        Me.Label743.Width = 0.09455196!
        '
        'Label487
        '
        Me.Label487.Border.BottomColor = System.Drawing.Color.Black
        Me.Label487.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label487.Border.LeftColor = System.Drawing.Color.Black
        Me.Label487.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label487.Border.RightColor = System.Drawing.Color.Black
        Me.Label487.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label487.Border.TopColor = System.Drawing.Color.Black
        Me.Label487.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label487.Height = 0.1458333!
        Me.Label487.HyperLink = Nothing
        Me.Label487.Left = 5.00495!
        Me.Label487.Name = "Label487"
        Me.Label487.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label487.Text = "×"
        Me.Label487.Top = 37.57532!
        Me.Label487.Width = 0.1466353!
        '
        'DD_LL0
        '
        Me.DD_LL0.Border.BottomColor = System.Drawing.Color.Black
        Me.DD_LL0.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_LL0.Border.LeftColor = System.Drawing.Color.Black
        Me.DD_LL0.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_LL0.Border.RightColor = System.Drawing.Color.Black
        Me.DD_LL0.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_LL0.Border.TopColor = System.Drawing.Color.Black
        Me.DD_LL0.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_LL0.Height = 0.1458333!
        Me.DD_LL0.HyperLink = Nothing
        Me.DD_LL0.Left = 2.596564!
        Me.DD_LL0.Name = "DD_LL0"
        Me.DD_LL0.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.DD_LL0.Text = "⊿D_⊿L0"
        Me.DD_LL0.Top = 38.43056!
        Me.DD_LL0.Width = 0.407052!
        '
        'Line195
        '
        Me.Line195.Border.BottomColor = System.Drawing.Color.Black
        Me.Line195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line195.Border.LeftColor = System.Drawing.Color.Black
        Me.Line195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line195.Border.RightColor = System.Drawing.Color.Black
        Me.Line195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line195.Border.TopColor = System.Drawing.Color.Black
        Me.Line195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line195.Height = 0.0!
        Me.Line195.Left = 2.50439!
        Me.Line195.LineWeight = 1.0!
        Me.Line195.Name = "Line195"
        Me.Line195.Top = 38.58825!
        Me.Line195.Width = 0.6334071!
        Me.Line195.X1 = 2.50439!
        Me.Line195.X2 = 3.137797!
        Me.Line195.Y1 = 38.58825!
        Me.Line195.Y2 = 38.58825!
        '
        'DD_L0
        '
        Me.DD_L0.Border.BottomColor = System.Drawing.Color.Black
        Me.DD_L0.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_L0.Border.LeftColor = System.Drawing.Color.Black
        Me.DD_L0.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_L0.Border.RightColor = System.Drawing.Color.Black
        Me.DD_L0.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_L0.Border.TopColor = System.Drawing.Color.Black
        Me.DD_L0.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.DD_L0.Height = 0.1458333!
        Me.DD_L0.HyperLink = Nothing
        Me.DD_L0.Left = 2.603508!
        Me.DD_L0.Name = "DD_L0"
        Me.DD_L0.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.DD_L0.Text = "ii_2_l3"
        Me.DD_L0.Top = 38.6111!
        Me.DD_L0.Width = 0.407052!
        '
        'Label744
        '
        Me.Label744.Border.BottomColor = System.Drawing.Color.Black
        Me.Label744.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label744.Border.LeftColor = System.Drawing.Color.Black
        Me.Label744.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label744.Border.RightColor = System.Drawing.Color.Black
        Me.Label744.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label744.Border.TopColor = System.Drawing.Color.Black
        Me.Label744.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label744.Height = 0.1458333!
        Me.Label744.HyperLink = Nothing
        Me.Label744.Left = 3.141703!
        Me.Label744.Name = "Label744"
        Me.Label744.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label744.Text = "="
        Me.Label744.Top = 38.52429!
        Me.Label744.Width = 0.1292743!
        '
        'Line196
        '
        Me.Line196.Border.BottomColor = System.Drawing.Color.Black
        Me.Line196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line196.Border.LeftColor = System.Drawing.Color.Black
        Me.Line196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line196.Border.RightColor = System.Drawing.Color.Black
        Me.Line196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line196.Border.TopColor = System.Drawing.Color.Black
        Me.Line196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line196.Height = 0.0!
        Me.Line196.Left = 1.73417!
        Me.Line196.LineWeight = 1.0!
        Me.Line196.Name = "Line196"
        Me.Line196.Top = 39.53517!
        Me.Line196.Width = 3.46268!
        Me.Line196.X1 = 1.73417!
        Me.Line196.X2 = 5.19685!
        Me.Line196.Y1 = 39.53517!
        Me.Line196.Y2 = 39.53517!
        '
        'Line197
        '
        Me.Line197.Border.BottomColor = System.Drawing.Color.Black
        Me.Line197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line197.Border.LeftColor = System.Drawing.Color.Black
        Me.Line197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line197.Border.RightColor = System.Drawing.Color.Black
        Me.Line197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line197.Border.TopColor = System.Drawing.Color.Black
        Me.Line197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line197.Height = 0.53125!
        Me.Line197.Left = 1.588141!
        Me.Line197.LineWeight = 1.0!
        Me.Line197.Name = "Line197"
        Me.Line197.Top = 39.52455!
        Me.Line197.Width = 0.15625!
        Me.Line197.X1 = 1.744391!
        Me.Line197.X2 = 1.588141!
        Me.Line197.Y1 = 39.52455!
        Me.Line197.Y2 = 40.0558!
        '
        'Line198
        '
        Me.Line198.Border.BottomColor = System.Drawing.Color.Black
        Me.Line198.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line198.Border.LeftColor = System.Drawing.Color.Black
        Me.Line198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line198.Border.RightColor = System.Drawing.Color.Black
        Me.Line198.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line198.Border.TopColor = System.Drawing.Color.Black
        Me.Line198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line198.Height = 0.04167175!
        Me.Line198.Left = 1.572516!
        Me.Line198.LineWeight = 1.0!
        Me.Line198.Name = "Line198"
        Me.Line198.Top = 40.01938!
        Me.Line198.Width = 0.015625!
        Me.Line198.X1 = 1.572516!
        Me.Line198.X2 = 1.588141!
        Me.Line198.Y1 = 40.01938!
        Me.Line198.Y2 = 40.06105!
        '
        'Line199
        '
        Me.Line199.Border.BottomColor = System.Drawing.Color.Black
        Me.Line199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line199.Border.LeftColor = System.Drawing.Color.Black
        Me.Line199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line199.Border.RightColor = System.Drawing.Color.Black
        Me.Line199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line199.Border.TopColor = System.Drawing.Color.Black
        Me.Line199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line199.Height = 0.02370071!
        Me.Line199.Left = 1.560899!
        Me.Line199.LineWeight = 1.0!
        Me.Line199.Name = "Line199"
        Me.Line199.Top = 40.0177!
        Me.Line199.Width = 0.01264203!
        Me.Line199.X1 = 1.560899!
        Me.Line199.X2 = 1.573541!
        Me.Line199.Y1 = 40.0414!
        Me.Line199.Y2 = 40.0177!
        '
        'Label738
        '
        Me.Label738.Border.BottomColor = System.Drawing.Color.Black
        Me.Label738.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label738.Border.LeftColor = System.Drawing.Color.Black
        Me.Label738.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label738.Border.RightColor = System.Drawing.Color.Black
        Me.Label738.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label738.Border.TopColor = System.Drawing.Color.Black
        Me.Label738.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label738.Height = 0.1458333!
        Me.Label738.HyperLink = Nothing
        Me.Label738.Left = 1.079202!
        Me.Label738.Name = "Label738"
        Me.Label738.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label738.Text = "    ="
        Me.Label738.Top = 39.70485!
        Me.Label738.Width = 0.407052!
        '
        'Label742
        '
        Me.Label742.Border.BottomColor = System.Drawing.Color.Black
        Me.Label742.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label742.Border.LeftColor = System.Drawing.Color.Black
        Me.Label742.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label742.Border.RightColor = System.Drawing.Color.Black
        Me.Label742.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label742.Border.TopColor = System.Drawing.Color.Black
        Me.Label742.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label742.Height = 0.1458333!
        Me.Label742.HyperLink = Nothing
        Me.Label742.Left = 3.088804!
        Me.Label742.Name = "Label742"
        Me.Label742.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label742.Text = "3"
        Me.Label742.Top = 39.56209!
        Me.Label742.Width = 0.250802!
        '
        'Label745
        '
        Me.Label745.Border.BottomColor = System.Drawing.Color.Black
        Me.Label745.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label745.Border.LeftColor = System.Drawing.Color.Black
        Me.Label745.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label745.Border.RightColor = System.Drawing.Color.Black
        Me.Label745.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label745.Border.TopColor = System.Drawing.Color.Black
        Me.Label745.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label745.Height = 0.1458333!
        Me.Label745.HyperLink = Nothing
        Me.Label745.Left = 2.302855!
        Me.Label745.Name = "Label745"
        Me.Label745.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label745.Text = "8 ×"
        Me.Label745.Top = 39.73978!
        Me.Label745.Width = 0.2904262!
        '
        'Label746
        '
        Me.Label746.Border.BottomColor = System.Drawing.Color.Black
        Me.Label746.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label746.Border.LeftColor = System.Drawing.Color.Black
        Me.Label746.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label746.Border.RightColor = System.Drawing.Color.Black
        Me.Label746.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label746.Border.TopColor = System.Drawing.Color.Black
        Me.Label746.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label746.Height = 0.2430555!
        Me.Label746.HyperLink = Nothing
        Me.Label746.Left = 1.898647!
        Me.Label746.Name = "Label746"
        Me.Label746.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label746.Text = "("
        Me.Label746.Top = 39.59375!
        Me.Label746.Width = 0.1153854!
        '
        'Label747
        '
        Me.Label747.Border.BottomColor = System.Drawing.Color.Black
        Me.Label747.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label747.Border.LeftColor = System.Drawing.Color.Black
        Me.Label747.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label747.Border.RightColor = System.Drawing.Color.Black
        Me.Label747.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label747.Border.TopColor = System.Drawing.Color.Black
        Me.Label747.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label747.Height = 0.1458333!
        Me.Label747.HyperLink = Nothing
        Me.Label747.Left = 2.020175!
        Me.Label747.Name = "Label747"
        Me.Label747.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label747.Text = "1 +"
        Me.Label747.Top = 39.64664!
        Me.Label747.Width = 0.250802!
        '
        'Label748
        '
        Me.Label748.Border.BottomColor = System.Drawing.Color.Black
        Me.Label748.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label748.Border.LeftColor = System.Drawing.Color.Black
        Me.Label748.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label748.Border.RightColor = System.Drawing.Color.Black
        Me.Label748.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label748.Border.TopColor = System.Drawing.Color.Black
        Me.Label748.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label748.Height = 0.2430555!
        Me.Label748.HyperLink = Nothing
        Me.Label748.Left = 5.169479!
        Me.Label748.Name = "Label748"
        Me.Label748.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label748.Text = ")"
        Me.Label748.Top = 39.62152!
        Me.Label748.Width = 0.08413538!
        '
        'ED_L6
        '
        Me.ED_L6.Border.BottomColor = System.Drawing.Color.Black
        Me.ED_L6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_L6.Border.LeftColor = System.Drawing.Color.Black
        Me.ED_L6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_L6.Border.RightColor = System.Drawing.Color.Black
        Me.ED_L6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_L6.Border.TopColor = System.Drawing.Color.Black
        Me.ED_L6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_L6.Height = 0.1456693!
        Me.ED_L6.HyperLink = Nothing
        Me.ED_L6.Left = 4.374342!
        Me.ED_L6.Name = "ED_L6"
        Me.ED_L6.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ED_L6.Text = "ED_L6"
        Me.ED_L6.Top = 39.66319!
        Me.ED_L6.Width = 0.7677166!
        '
        'Line201
        '
        Me.Line201.Border.BottomColor = System.Drawing.Color.Black
        Me.Line201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Border.LeftColor = System.Drawing.Color.Black
        Me.Line201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Border.RightColor = System.Drawing.Color.Black
        Me.Line201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Border.TopColor = System.Drawing.Color.Black
        Me.Line201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Height = 0.0!
        Me.Line201.Left = 1.869587!
        Me.Line201.LineWeight = 1.0!
        Me.Line201.Name = "Line201"
        Me.Line201.Top = 39.89627!
        Me.Line201.Width = 3.268825!
        Me.Line201.X1 = 1.869587!
        Me.Line201.X2 = 5.138412!
    End Sub
#End Region

End Class
