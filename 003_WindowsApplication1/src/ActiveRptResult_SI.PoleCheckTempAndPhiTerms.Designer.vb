Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Me.Line201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Border.RightColor = System.Drawing.Color.Black
        Me.Line201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Border.TopColor = System.Drawing.Color.Black
        Me.Line201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line201.Height = 0.0!
        Me.Line201.Left = 1.932087!
        Me.Line201.LineWeight = 1.0!
        Me.Line201.Name = "Line201"
        Me.Line201.Top = 38.31294!
        Me.Line201.Width = 3.320909!
        Me.Line201.X1 = 1.932087!
        Me.Line201.X2 = 5.252996!
        Me.Line201.Y1 = 38.31294!
        Me.Line201.Y2 = 38.31294!
        '
        'ED_Bunbo
        '
        Me.ED_Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.ED_Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.ED_Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.ED_Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.ED_Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_Bunbo.Height = 0.1458333!
        Me.ED_Bunbo.HyperLink = Nothing
        Me.ED_Bunbo.Left = 1.985454!
        Me.ED_Bunbo.Name = "ED_Bunbo"
        Me.ED_Bunbo.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ED_Bunbo.Text = "ED_Bunbo"
        Me.ED_Bunbo.Top = 38.34721!
        Me.ED_Bunbo.Width = 3.264691!
        '
        'ED_S
        '
        Me.ED_S.Border.BottomColor = System.Drawing.Color.Black
        Me.ED_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_S.Border.LeftColor = System.Drawing.Color.Black
        Me.ED_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_S.Border.RightColor = System.Drawing.Color.Black
        Me.ED_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_S.Border.TopColor = System.Drawing.Color.Black
        Me.ED_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_S.Height = 0.1458333!
        Me.ED_S.HyperLink = Nothing
        Me.ED_S.Left = 2.688272!
        Me.ED_S.Name = "ED_S"
        Me.ED_S.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ED_S.Text = "ii_2_s2"
        Me.ED_S.Top = 38.15645!
        Me.ED_S.Width = 0.4293151!
        '
        'Label752
        '
        Me.Label752.Border.BottomColor = System.Drawing.Color.Black
        Me.Label752.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label752.Border.LeftColor = System.Drawing.Color.Black
        Me.Label752.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label752.Border.RightColor = System.Drawing.Color.Black
        Me.Label752.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label752.Border.TopColor = System.Drawing.Color.Black
        Me.Label752.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label752.Height = 0.1249999!
        Me.Label752.HyperLink = Nothing
        Me.Label752.Left = 3.103162!
        Me.Label752.Name = "Label752"
        Me.Label752.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label752.Text = "2"
        Me.Label752.Top = 38.139!
        Me.Label752.Width = 0.08333337!
        '
        'Label753
        '
        Me.Label753.Border.BottomColor = System.Drawing.Color.Black
        Me.Label753.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label753.Border.LeftColor = System.Drawing.Color.Black
        Me.Label753.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label753.Border.RightColor = System.Drawing.Color.Black
        Me.Label753.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label753.Border.TopColor = System.Drawing.Color.Black
        Me.Label753.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label753.Height = 0.1458333!
        Me.Label753.HyperLink = Nothing
        Me.Label753.Left = 3.170911!
        Me.Label753.Name = "Label753"
        Me.Label753.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label753.Text = "× cos  ("
        Me.Label753.Top = 38.15297!
        Me.Label753.Width = 0.5959818!
        '
        'Label754
        '
        Me.Label754.Border.BottomColor = System.Drawing.Color.Black
        Me.Label754.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label754.Border.LeftColor = System.Drawing.Color.Black
        Me.Label754.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label754.Border.RightColor = System.Drawing.Color.Black
        Me.Label754.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label754.Border.TopColor = System.Drawing.Color.Black
        Me.Label754.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label754.Height = 0.1249999!
        Me.Label754.HyperLink = Nothing
        Me.Label754.Left = 3.573138!
        Me.Label754.Name = "Label754"
        Me.Label754.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label754.Text = "4"
        Me.Label754.Top = 38.15921!
        Me.Label754.Width = 0.08333337!
        '
        'ED_α
        '
        Me.ED_α.Border.BottomColor = System.Drawing.Color.Black
        Me.ED_α.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_α.Border.LeftColor = System.Drawing.Color.Black
        Me.ED_α.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_α.Border.RightColor = System.Drawing.Color.Black
        Me.ED_α.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_α.Border.TopColor = System.Drawing.Color.Black
        Me.ED_α.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ED_α.Height = 0.1458333!
        Me.ED_α.HyperLink = Nothing
        Me.ED_α.Left = 3.788965!
        Me.ED_α.Name = "ED_α"
        Me.ED_α.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ED_α.Text = "ED_α"
        Me.ED_α.Top = 38.15993!
        Me.ED_α.Width = 0.4188983!
        '
        'Label756
        '
        Me.Label756.Border.BottomColor = System.Drawing.Color.Black
        Me.Label756.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label756.Border.LeftColor = System.Drawing.Color.Black
        Me.Label756.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label756.Border.RightColor = System.Drawing.Color.Black
        Me.Label756.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label756.Border.TopColor = System.Drawing.Color.Black
        Me.Label756.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label756.Height = 0.1458333!
        Me.Label756.HyperLink = Nothing
        Me.Label756.Left = 4.211149!
        Me.Label756.Name = "Label756"
        Me.Label756.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label756.Text = ")"
        Me.Label756.Top = 38.15277!
        Me.Label756.Width = 0.1084409!
        '
        'Label749
        '
        Me.Label749.Border.BottomColor = System.Drawing.Color.Black
        Me.Label749.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label749.Border.LeftColor = System.Drawing.Color.Black
        Me.Label749.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label749.Border.RightColor = System.Drawing.Color.Black
        Me.Label749.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label749.Border.TopColor = System.Drawing.Color.Black
        Me.Label749.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label749.Height = 0.1458333!
        Me.Label749.HyperLink = Nothing
        Me.Label749.Left = 1.041008!
        Me.Label749.Name = "Label749"
        Me.Label749.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label749.Text = "    ="
        Me.Label749.Top = 39.22917!
        Me.Label749.Width = 0.407052!
        '
        'Line202
        '
        Me.Line202.Border.BottomColor = System.Drawing.Color.Black
        Me.Line202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line202.Border.LeftColor = System.Drawing.Color.Black
        Me.Line202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line202.Border.RightColor = System.Drawing.Color.Black
        Me.Line202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line202.Border.TopColor = System.Drawing.Color.Black
        Me.Line202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line202.Height = 0.0!
        Me.Line202.Left = 1.727226!
        Me.Line202.LineWeight = 1.0!
        Me.Line202.Name = "Line202"
        Me.Line202.Top = 39.28862!
        Me.Line202.Width = 1.987574!
        Me.Line202.X1 = 1.727226!
        Me.Line202.X2 = 3.7148!
        Me.Line202.Y1 = 39.28862!
        Me.Line202.Y2 = 39.28862!
        '
        'Label750
        '
        Me.Label750.Border.BottomColor = System.Drawing.Color.Black
        Me.Label750.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label750.Border.LeftColor = System.Drawing.Color.Black
        Me.Label750.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label750.Border.RightColor = System.Drawing.Color.Black
        Me.Label750.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label750.Border.TopColor = System.Drawing.Color.Black
        Me.Label750.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label750.Height = 0.1458333!
        Me.Label750.HyperLink = Nothing
        Me.Label750.Left = 1.447259!
        Me.Label750.Name = "Label750"
        Me.Label750.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label750.Text = "1 +"
        Me.Label750.Top = 39.23346!
        Me.Label750.Width = 0.250802!
        '
        'Label751
        '
        Me.Label751.Border.BottomColor = System.Drawing.Color.Black
        Me.Label751.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label751.Border.LeftColor = System.Drawing.Color.Black
        Me.Label751.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label751.Border.RightColor = System.Drawing.Color.Black
        Me.Label751.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label751.Border.TopColor = System.Drawing.Color.Black
        Me.Label751.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label751.Height = 0.1458333!
        Me.Label751.HyperLink = Nothing
        Me.Label751.Left = 1.853509!
        Me.Label751.Name = "Label751"
        Me.Label751.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label751.Text = "16 ×"
        Me.Label751.Top = 39.31331!
        Me.Label751.Width = 0.3410798!
        '
        'Label755
        '
        Me.Label755.Border.BottomColor = System.Drawing.Color.Black
        Me.Label755.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label755.Border.LeftColor = System.Drawing.Color.Black
        Me.Label755.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label755.Border.RightColor = System.Drawing.Color.Black
        Me.Label755.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label755.Border.TopColor = System.Drawing.Color.Black
        Me.Label755.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label755.Height = 0.1249999!
        Me.Label755.HyperLink = Nothing
        Me.Label755.Left = 2.551078!
        Me.Label755.Name = "Label755"
        Me.Label755.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label755.Text = "2"
        Me.Label755.Top = 39.28137!
        Me.Label755.Width = 0.08333337!
        '
        'Label757
        '
        Me.Label757.Border.BottomColor = System.Drawing.Color.Black
        Me.Label757.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label757.Border.LeftColor = System.Drawing.Color.Black
        Me.Label757.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label757.Border.RightColor = System.Drawing.Color.Black
        Me.Label757.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label757.Border.TopColor = System.Drawing.Color.Black
        Me.Label757.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label757.Height = 0.1249999!
        Me.Label757.HyperLink = Nothing
        Me.Label757.Left = 3.0233!
        Me.Label757.Name = "Label757"
        Me.Label757.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label757.Text = "4"
        Me.Label757.Top = 39.30567!
        Me.Label757.Width = 0.08333337!
        '
        'Label758
        '
        Me.Label758.Border.BottomColor = System.Drawing.Color.Black
        Me.Label758.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label758.Border.LeftColor = System.Drawing.Color.Black
        Me.Label758.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label758.Border.RightColor = System.Drawing.Color.Black
        Me.Label758.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label758.Border.TopColor = System.Drawing.Color.Black
        Me.Label758.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label758.Height = 0.1458333!
        Me.Label758.HyperLink = Nothing
        Me.Label758.Left = 2.662536!
        Me.Label758.Name = "Label758"
        Me.Label758.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label758.Text = "3"
        Me.Label758.Top = 39.13276!
        Me.Label758.Width = 0.250802!
        '
        'Label759
        '
        Me.Label759.Border.BottomColor = System.Drawing.Color.Black
        Me.Label759.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label759.Border.LeftColor = System.Drawing.Color.Black
        Me.Label759.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label759.Border.RightColor = System.Drawing.Color.Black
        Me.Label759.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label759.Border.TopColor = System.Drawing.Color.Black
        Me.Label759.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label759.Height = 0.1458333!
        Me.Label759.HyperLink = Nothing
        Me.Label759.Left = 3.791008!
        Me.Label759.Name = "Label759"
        Me.Label759.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label759.Text = "× 11 × 10  ×"
        Me.Label759.Top = 39.21875!
        Me.Label759.Width = 0.9834411!
        '
        'ET_S
        '
        Me.ET_S.Border.BottomColor = System.Drawing.Color.Black
        Me.ET_S.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_S.Border.LeftColor = System.Drawing.Color.Black
        Me.ET_S.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_S.Border.RightColor = System.Drawing.Color.Black
        Me.ET_S.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_S.Border.TopColor = System.Drawing.Color.Black
        Me.ET_S.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_S.Height = 0.1458333!
        Me.ET_S.HyperLink = Nothing
        Me.ET_S.Left = 2.193786!
        Me.ET_S.Name = "ET_S"
        Me.ET_S.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ET_S.Text = "ET_S"
        Me.ET_S.Top = 39.31331!
        Me.ET_S.Width = 0.3480242!
        '
        'Label761
        '
        Me.Label761.Border.BottomColor = System.Drawing.Color.Black
        Me.Label761.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label761.Border.LeftColor = System.Drawing.Color.Black
        Me.Label761.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label761.Border.RightColor = System.Drawing.Color.Black
        Me.Label761.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label761.Border.TopColor = System.Drawing.Color.Black
        Me.Label761.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label761.Height = 0.1458333!
        Me.Label761.HyperLink = Nothing
        Me.Label761.Left = 2.627814!
        Me.Label761.Name = "Label761"
        Me.Label761.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label761.Text = "× cos ("
        Me.Label761.Top = 39.29943!
        Me.Label761.Width = 0.5355242!
        '
        'Label762
        '
        Me.Label762.Border.BottomColor = System.Drawing.Color.Black
        Me.Label762.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label762.Border.LeftColor = System.Drawing.Color.Black
        Me.Label762.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label762.Border.RightColor = System.Drawing.Color.Black
        Me.Label762.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label762.Border.TopColor = System.Drawing.Color.Black
        Me.Label762.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label762.Height = 0.1458333!
        Me.Label762.HyperLink = Nothing
        Me.Label762.Left = 3.558369!
        Me.Label762.Name = "Label762"
        Me.Label762.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label762.Text = ")"
        Me.Label762.Top = 39.29943!
        Me.Label762.Width = 0.09107982!
        '
        'ET_ARUFA
        '
        Me.ET_ARUFA.Border.BottomColor = System.Drawing.Color.Black
        Me.ET_ARUFA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_ARUFA.Border.LeftColor = System.Drawing.Color.Black
        Me.ET_ARUFA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_ARUFA.Border.RightColor = System.Drawing.Color.Black
        Me.ET_ARUFA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_ARUFA.Border.TopColor = System.Drawing.Color.Black
        Me.ET_ARUFA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_ARUFA.Height = 0.1458333!
        Me.ET_ARUFA.HyperLink = Nothing
        Me.ET_ARUFA.Left = 3.159064!
        Me.ET_ARUFA.Name = "ET_ARUFA"
        Me.ET_ARUFA.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ET_ARUFA.Text = "ET_ARUFA"
        Me.ET_ARUFA.Top = 39.30209!
        Me.ET_ARUFA.Width = 0.407052!
        '
        'Label764
        '
        Me.Label764.Border.BottomColor = System.Drawing.Color.Black
        Me.Label764.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label764.Border.LeftColor = System.Drawing.Color.Black
        Me.Label764.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label764.Border.RightColor = System.Drawing.Color.Black
        Me.Label764.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label764.Border.TopColor = System.Drawing.Color.Black
        Me.Label764.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label764.Height = 0.1249999!
        Me.Label764.HyperLink = Nothing
        Me.Label764.Left = 4.495522!
        Me.Label764.Name = "Label764"
        Me.Label764.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label764.Text = "-6"
        Me.Label764.Top = 39.16678!
        Me.Label764.Width = 0.1354167!
        '
        'ET_C1
        '
        Me.ET_C1.Border.BottomColor = System.Drawing.Color.Black
        Me.ET_C1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_C1.Border.LeftColor = System.Drawing.Color.Black
        Me.ET_C1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_C1.Border.RightColor = System.Drawing.Color.Black
        Me.ET_C1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_C1.Border.TopColor = System.Drawing.Color.Black
        Me.ET_C1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ET_C1.Height = 0.1458333!
        Me.ET_C1.HyperLink = Nothing
        Me.ET_C1.Left = 4.766703!
        Me.ET_C1.Name = "ET_C1"
        Me.ET_C1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ET_C1.Text = "ET_C1"
        Me.ET_C1.Top = 39.21875!
        Me.ET_C1.Width = 0.2924687!
        '
        'Label766
        '
        Me.Label766.Border.BottomColor = System.Drawing.Color.Black
        Me.Label766.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label766.Border.LeftColor = System.Drawing.Color.Black
        Me.Label766.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label766.Border.RightColor = System.Drawing.Color.Black
        Me.Label766.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label766.Border.TopColor = System.Drawing.Color.Black
        Me.Label766.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label766.Height = 0.1458333!
        Me.Label766.HyperLink = Nothing
        Me.Label766.Left = 5.061842!
        Me.Label766.Name = "Label766"
        Me.Label766.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label766.Text = "="
        Me.Label766.Top = 39.22223!
        Me.Label766.Width = 0.1014965!
        '
        'Line203
        '
        Me.Line203.Border.BottomColor = System.Drawing.Color.Black
        Me.Line203.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line203.Border.LeftColor = System.Drawing.Color.Black
        Me.Line203.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line203.Border.RightColor = System.Drawing.Color.Black
        Me.Line203.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line203.Border.TopColor = System.Drawing.Color.Black
        Me.Line203.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line203.Height = 0.0!
        Me.Line203.Left = 3.206126!
        Me.Line203.LineWeight = 1.0!
        Me.Line203.Name = "Line203"
        Me.Line203.Top = 41.00017!
        Me.Line203.Width = 2.445906!
        Me.Line203.X1 = 3.206126!
        Me.Line203.X2 = 5.652032!
        Me.Line203.Y1 = 41.00017!
        Me.Line203.Y2 = 41.00017!
        '
        'φ1_Bunbo
        '
        Me.φ1_Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.φ1_Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.φ1_Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.φ1_Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.φ1_Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ1_Bunbo.Height = 0.1458333!
        Me.φ1_Bunbo.HyperLink = Nothing
        Me.φ1_Bunbo.Left = 3.687643!
        Me.φ1_Bunbo.Name = "φ1_Bunbo"
        Me.φ1_Bunbo.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ1_Bunbo.Text = "8S"
        Me.φ1_Bunbo.Top = 41.02057!
        Me.φ1_Bunbo.Width = 1.471956!
        '
        'Line205
        '
        Me.Line205.Border.BottomColor = System.Drawing.Color.Black
        Me.Line205.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line205.Border.LeftColor = System.Drawing.Color.Black
        Me.Line205.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line205.Border.RightColor = System.Drawing.Color.Black
        Me.Line205.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line205.Border.TopColor = System.Drawing.Color.Black
        Me.Line205.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line205.Height = 0.15625!
        Me.Line205.Left = 3.310096!
        Me.Line205.LineWeight = 1.0!
        Me.Line205.Name = "Line205"
        Me.Line205.Top = 40.82292!
        Me.Line205.Width = 0.0625!
        Me.Line205.X1 = 3.372596!
        Me.Line205.X2 = 3.310096!
        Me.Line205.Y1 = 40.82292!
        Me.Line205.Y2 = 40.97917!
        '
        'Line206
        '
        Me.Line206.Border.BottomColor = System.Drawing.Color.Black
        Me.Line206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line206.Border.LeftColor = System.Drawing.Color.Black
        Me.Line206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line206.Border.RightColor = System.Drawing.Color.Black
        Me.Line206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line206.Border.TopColor = System.Drawing.Color.Black
        Me.Line206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line206.Height = 0.04167175!
        Me.Line206.Left = 3.294472!
        Me.Line206.LineWeight = 1.0!
        Me.Line206.Name = "Line206"
        Me.Line206.Top = 40.93229!
        Me.Line206.Width = 0.015625!
        Me.Line206.X1 = 3.294472!
        Me.Line206.X2 = 3.310097!
        Me.Line206.Y1 = 40.93229!
        Me.Line206.Y2 = 40.97396!
        '
        'Line207
        '
        Me.Line207.Border.BottomColor = System.Drawing.Color.Black
        Me.Line207.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line207.Border.LeftColor = System.Drawing.Color.Black
        Me.Line207.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line207.Border.RightColor = System.Drawing.Color.Black
        Me.Line207.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line207.Border.TopColor = System.Drawing.Color.Black
        Me.Line207.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line207.Height = 0.02371979!
        Me.Line207.Left = 3.282854!
        Me.Line207.LineWeight = 1.0!
        Me.Line207.Name = "Line207"
        Me.Line207.Top = 40.93061!
        Me.Line207.Width = 0.01264191!
        Me.Line207.X1 = 3.282854!
        Me.Line207.X2 = 3.295496!
        Me.Line207.Y1 = 40.95433!
        Me.Line207.Y2 = 40.93061!
        '
        'Label763
        '
        Me.Label763.Border.BottomColor = System.Drawing.Color.Black
        Me.Label763.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label763.Border.LeftColor = System.Drawing.Color.Black
        Me.Label763.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label763.Border.RightColor = System.Drawing.Color.Black
        Me.Label763.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label763.Border.TopColor = System.Drawing.Color.Black
        Me.Label763.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label763.Height = 0.1458333!
        Me.Label763.HyperLink = Nothing
        Me.Label763.Left = 3.387963!
        Me.Label763.Name = "Label763"
        Me.Label763.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label763.Text = "1 + (4 ×"
        Me.Label763.Top = 40.84347!
        Me.Label763.Width = 0.6217957!
        '
        'Label767
        '
        Me.Label767.Border.BottomColor = System.Drawing.Color.Black
        Me.Label767.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label767.Border.LeftColor = System.Drawing.Color.Black
        Me.Label767.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label767.Border.RightColor = System.Drawing.Color.Black
        Me.Label767.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label767.Border.TopColor = System.Drawing.Color.Black
        Me.Label767.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label767.Height = 0.1458333!
        Me.Label767.HyperLink = Nothing
        Me.Label767.Left = 5.734911!
        Me.Label767.Name = "Label767"
        Me.Label767.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label767.Text = "="
        Me.Label767.Top = 40.90866!
        Me.Label767.Width = 0.1466353!
        '
        'φ_HSCHU
        '
        Me.φ_HSCHU.Border.BottomColor = System.Drawing.Color.Black
        Me.φ_HSCHU.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_HSCHU.Border.LeftColor = System.Drawing.Color.Black
        Me.φ_HSCHU.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_HSCHU.Border.RightColor = System.Drawing.Color.Black
        Me.φ_HSCHU.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_HSCHU.Border.TopColor = System.Drawing.Color.Black
        Me.φ_HSCHU.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_HSCHU.Height = 0.1458333!
        Me.φ_HSCHU.HyperLink = Nothing
        Me.φ_HSCHU.Left = 4.013231!
        Me.φ_HSCHU.Name = "φ_HSCHU"
        Me.φ_HSCHU.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ_HSCHU.Text = "@@@@@@"
        Me.φ_HSCHU.Top = 40.84214!
        Me.φ_HSCHU.Width = 0.4799687!
        '
        'Label769
        '
        Me.Label769.Border.BottomColor = System.Drawing.Color.Black
        Me.Label769.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label769.Border.LeftColor = System.Drawing.Color.Black
        Me.Label769.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label769.Border.RightColor = System.Drawing.Color.Black
        Me.Label769.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label769.Border.TopColor = System.Drawing.Color.Black
        Me.Label769.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label769.Height = 0.1458333!
        Me.Label769.HyperLink = Nothing
        Me.Label769.Left = 4.493733!
        Me.Label769.Name = "Label769"
        Me.Label769.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label769.Text = "+ tan("
        Me.Label769.Top = 40.84697!
        Me.Label769.Width = 0.4166673!
        '
        'φ_arufa1
        '
        Me.φ_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.φ_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.φ_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.φ_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.φ_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_arufa1.Height = 0.1458333!
        Me.φ_arufa1.HyperLink = Nothing
        Me.φ_arufa1.Left = 4.902654!
        Me.φ_arufa1.Name = "φ_arufa1"
        Me.φ_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ_arufa1.Text = "@@@@@@"
        Me.φ_arufa1.Top = 40.84214!
        Me.φ_arufa1.Width = 0.4799687!
        '
        'Label771
        '
        Me.Label771.Border.BottomColor = System.Drawing.Color.Black
        Me.Label771.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label771.Border.LeftColor = System.Drawing.Color.Black
        Me.Label771.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label771.Border.RightColor = System.Drawing.Color.Black
        Me.Label771.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label771.Border.TopColor = System.Drawing.Color.Black
        Me.Label771.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label771.Height = 0.1458333!
        Me.Label771.HyperLink = Nothing
        Me.Label771.Left = 5.385552!
        Me.Label771.Name = "Label771"
        Me.Label771.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label771.Text = "))"
        Me.Label771.Top = 40.84295!
        Me.Label771.Width = 0.1610584!
        '
        'Label760
        '
        Me.Label760.Border.BottomColor = System.Drawing.Color.Black
        Me.Label760.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label760.Border.LeftColor = System.Drawing.Color.Black
        Me.Label760.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label760.Border.RightColor = System.Drawing.Color.Black
        Me.Label760.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label760.Border.TopColor = System.Drawing.Color.Black
        Me.Label760.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label760.Height = 0.1458333!
        Me.Label760.HyperLink = Nothing
        Me.Label760.Left = 0.9242883!
        Me.Label760.Name = "Label760"
        Me.Label760.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label760.Text = "  ="
        Me.Label760.Top = 16.66828!
        Me.Label760.Width = 0.2475964!
        '
        'Line209
        '
        Me.Line209.Border.BottomColor = System.Drawing.Color.Black
        Me.Line209.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line209.Border.LeftColor = System.Drawing.Color.Black
        Me.Line209.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line209.Border.RightColor = System.Drawing.Color.Black
        Me.Line209.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line209.Border.TopColor = System.Drawing.Color.Black
        Me.Line209.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line209.Height = 0.15625!
        Me.Line209.Left = 1.233974!
        Me.Line209.LineWeight = 1.0!
        Me.Line209.Name = "Line209"
        Me.Line209.Top = 16.62179!
        Me.Line209.Width = 0.0625!
        Me.Line209.X1 = 1.296474!
        Me.Line209.X2 = 1.233974!
        Me.Line209.Y1 = 16.62179!
        Me.Line209.Y2 = 16.77804!
        '
        'Line210
        '
        Me.Line210.Border.BottomColor = System.Drawing.Color.Black
        Me.Line210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line210.Border.LeftColor = System.Drawing.Color.Black
        Me.Line210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line210.Border.RightColor = System.Drawing.Color.Black
        Me.Line210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line210.Border.TopColor = System.Drawing.Color.Black
        Me.Line210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line210.Height = 0.04166985!
        Me.Line210.Left = 1.21835!
        Me.Line210.LineWeight = 1.0!
        Me.Line210.Name = "Line210"
        Me.Line210.Top = 16.73117!
        Me.Line210.Width = 0.015625!
        Me.Line210.X1 = 1.21835!
        Me.Line210.X2 = 1.233975!
        Me.Line210.Y1 = 16.73117!
        Me.Line210.Y2 = 16.77284!
        '
        'Line211
        '
        Me.Line211.Border.BottomColor = System.Drawing.Color.Black
        Me.Line211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line211.Border.LeftColor = System.Drawing.Color.Black
        Me.Line211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line211.Border.RightColor = System.Drawing.Color.Black
        Me.Line211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line211.Border.TopColor = System.Drawing.Color.Black
        Me.Line211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line211.Height = 0.02371025!
        Me.Line211.Left = 1.206732!
        Me.Line211.LineWeight = 1.0!
        Me.Line211.Name = "Line211"
        Me.Line211.Top = 16.72949!
        Me.Line211.Width = 0.01264191!
        Me.Line211.X1 = 1.206732!
        Me.Line211.X2 = 1.219374!
        Me.Line211.Y1 = 16.7532!
        Me.Line211.Y2 = 16.72949!
        '
        'P_I
        '
        Me.P_I.Border.BottomColor = System.Drawing.Color.Black
        Me.P_I.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_I.Border.LeftColor = System.Drawing.Color.Black
        Me.P_I.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_I.Border.RightColor = System.Drawing.Color.Black
        Me.P_I.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_I.Border.TopColor = System.Drawing.Color.Black
        Me.P_I.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_I.Height = 0.1456693!
        Me.P_I.HyperLink = Nothing
        Me.P_I.Left = 1.393038!
        Me.P_I.Name = "P_I"
        Me.P_I.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_I.Text = "@.@@"
        Me.P_I.Top = 16.65865!
        Me.P_I.Width = 0.3543307!
        '
        'Label770
        '
        Me.Label770.Border.BottomColor = System.Drawing.Color.Black
        Me.Label770.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label770.Border.LeftColor = System.Drawing.Color.Black
        Me.Label770.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label770.Border.RightColor = System.Drawing.Color.Black
        Me.Label770.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label770.Border.TopColor = System.Drawing.Color.Black
        Me.Label770.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label770.Height = 0.1354166!
        Me.Label770.HyperLink = Nothing
        Me.Label770.Left = 5.45432!
        Me.Label770.Name = "Label770"
        Me.Label770.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label770.Text = "2"
        Me.Label770.Top = 16.64743!
        Me.Label770.Width = 0.07291671!
        '
        'Label772
        '
        Me.Label772.Border.BottomColor = System.Drawing.Color.Black
    End Sub
End Class
