Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'Label382
        '
        Me.Label382.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Border.RightColor = System.Drawing.Color.Black
        Me.Label382.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Border.TopColor = System.Drawing.Color.Black
        Me.Label382.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label382.Height = 0.1145833!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 2.044132!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label382.Text = "2"
        Me.Label382.Top = 27.65982!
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
        Me.Label383.Left = 2.488579!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label383.Text = "4"
        Me.Label383.Top = 27.65288!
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
        Me.Label384.Left = 2.183369!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label384.Text = "3"
        Me.Label384.Top = 27.48692!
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
        Me.Label385.Left = 2.874341!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label385.Text = "・ ω ・ t"
        Me.Label385.Top = 27.57291!
        Me.Label385.Width = 0.8931631!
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
        Me.Label386.Left = 1.030591!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label386.Text = "    ="
        Me.Label386.Top = 27.97916!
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
        Me.Line102.Left = 1.716809!
        Me.Line102.LineWeight = 1.0!
        Me.Line102.Name = "Line102"
        Me.Line102.Top = 28.03863!
        Me.Line102.Width = 1.987574!
        Me.Line102.X1 = 1.716809!
        Me.Line102.X2 = 3.704383!
        Me.Line102.Y1 = 28.03863!
        Me.Line102.Y2 = 28.03863!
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
        Me.Label387.Left = 1.436842!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label387.Text = "1 +"
        Me.Label387.Top = 27.98345!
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
        Me.Label388.Left = 1.832675!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label388.Text = "16 ×"
        Me.Label388.Top = 28.09456!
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
        Me.Label389.Height = 0.1354166!
        Me.Label389.HyperLink = Nothing
        Me.Label389.Left = 2.561495!
        Me.Label389.Name = "Label389"
        Me.Label389.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label389.Text = "2"
        Me.Label389.Top = 28.06261!
        Me.Label389.Width = 0.08333337!
        '
        'Label390
        '
        Me.Label390.Border.BottomColor = System.Drawing.Color.Black
        Me.Label390.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Border.LeftColor = System.Drawing.Color.Black
        Me.Label390.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Border.RightColor = System.Drawing.Color.Black
        Me.Label390.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Border.TopColor = System.Drawing.Color.Black
        Me.Label390.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Height = 0.1249999!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 3.033716!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label390.Text = "4"
        Me.Label390.Top = 28.07649!
        Me.Label390.Width = 0.07291671!
        '
        'Label391
        '
        Me.Label391.Border.BottomColor = System.Drawing.Color.Black
        Me.Label391.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label391.Border.LeftColor = System.Drawing.Color.Black
        Me.Label391.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label391.Border.RightColor = System.Drawing.Color.Black
        Me.Label391.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label391.Border.TopColor = System.Drawing.Color.Black
        Me.Label391.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label391.Height = 0.1458333!
        Me.Label391.HyperLink = Nothing
        Me.Label391.Left = 2.652119!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label391.Text = "3"
        Me.Label391.Top = 27.88276!
        Me.Label391.Width = 0.250802!
        '
        'Label392
        '
        Me.Label392.Border.BottomColor = System.Drawing.Color.Black
        Me.Label392.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label392.Border.LeftColor = System.Drawing.Color.Black
        Me.Label392.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label392.Border.RightColor = System.Drawing.Color.Black
        Me.Label392.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label392.Border.TopColor = System.Drawing.Color.Black
        Me.Label392.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label392.Height = 0.1458333!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 3.780591!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label392.Text = "× 11 × 10  ×"
        Me.Label392.Top = 27.96874!
        Me.Label392.Width = 0.9834411!
        '
        'iii_2_s2
        '
        Me.iii_2_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.iii_2_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.iii_2_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_s2.Border.RightColor = System.Drawing.Color.Black
        Me.iii_2_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_s2.Border.TopColor = System.Drawing.Color.Black
        Me.iii_2_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_s2.Height = 0.1458333!
        Me.iii_2_s2.HyperLink = Nothing
        Me.iii_2_s2.Left = 2.183369!
        Me.iii_2_s2.Name = "iii_2_s2"
        Me.iii_2_s2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_s2.Text = "iii_2_s2"
        Me.iii_2_s2.Top = 28.09456!
        Me.iii_2_s2.Width = 0.3584409!
        '
        'Label394
        '
        Me.Label394.Border.BottomColor = System.Drawing.Color.Black
        Me.Label394.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label394.Border.LeftColor = System.Drawing.Color.Black
        Me.Label394.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label394.Border.RightColor = System.Drawing.Color.Black
        Me.Label394.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label394.Border.TopColor = System.Drawing.Color.Black
        Me.Label394.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label394.Height = 0.1458333!
        Me.Label394.HyperLink = Nothing
        Me.Label394.Left = 0.7736473!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label394.Text = "iii) 温度変化による補正係数算出"
        Me.Label394.Top = 27.30208!
        Me.Label394.Width = 1.990385!
        '
        'Label395
        '
        Me.Label395.Border.BottomColor = System.Drawing.Color.Black
        Me.Label395.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label395.Border.LeftColor = System.Drawing.Color.Black
        Me.Label395.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label395.Border.RightColor = System.Drawing.Color.Black
        Me.Label395.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label395.Border.TopColor = System.Drawing.Color.Black
        Me.Label395.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label395.Height = 0.1458333!
        Me.Label395.HyperLink = Nothing
        Me.Label395.Left = 2.638231!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label395.Text = "× cos ("
        Me.Label395.Top = 28.09109!
        Me.Label395.Width = 0.5355242!
        '
        'Label396
        '
        Me.Label396.Border.BottomColor = System.Drawing.Color.Black
        Me.Label396.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label396.Border.LeftColor = System.Drawing.Color.Black
        Me.Label396.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label396.Border.RightColor = System.Drawing.Color.Black
        Me.Label396.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label396.Border.TopColor = System.Drawing.Color.Black
        Me.Label396.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label396.Height = 0.1458333!
        Me.Label396.HyperLink = Nothing
        Me.Label396.Left = 3.568786!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label396.Text = ")"
        Me.Label396.Top = 28.09109!
        Me.Label396.Width = 0.09107982!
        '
        'iii_2_arufa1
        '
        Me.iii_2_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.iii_2_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.iii_2_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.iii_2_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.iii_2_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_arufa1.Height = 0.1458333!
        Me.iii_2_arufa1.HyperLink = Nothing
        Me.iii_2_arufa1.Left = 3.169481!
        Me.iii_2_arufa1.Name = "iii_2_arufa1"
        Me.iii_2_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_arufa1.Text = "iii_2_arufa1"
        Me.iii_2_arufa1.Top = 28.09375!
        Me.iii_2_arufa1.Width = 0.407052!
        '
        'Label393
        '
        Me.Label393.Border.BottomColor = System.Drawing.Color.Black
        Me.Label393.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label393.Border.LeftColor = System.Drawing.Color.Black
        Me.Label393.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label393.Border.RightColor = System.Drawing.Color.Black
        Me.Label393.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label393.Border.TopColor = System.Drawing.Color.Black
        Me.Label393.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label393.Height = 0.125!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 4.485106!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label393.Text = "-6"
        Me.Label393.Top = 27.90635!
        Me.Label393.Width = 0.1354167!
        '
        'iii_2_c1
        '
        Me.iii_2_c1.Border.BottomColor = System.Drawing.Color.Black
        Me.iii_2_c1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_c1.Border.LeftColor = System.Drawing.Color.Black
        Me.iii_2_c1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_c1.Border.RightColor = System.Drawing.Color.Black
        Me.iii_2_c1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_c1.Border.TopColor = System.Drawing.Color.Black
        Me.iii_2_c1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_c1.Height = 0.1458333!
        Me.iii_2_c1.HyperLink = Nothing
        Me.iii_2_c1.Left = 4.756287!
        Me.iii_2_c1.Name = "iii_2_c1"
        Me.iii_2_c1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_c1.Text = "iii_2_c1"
        Me.iii_2_c1.Top = 27.96874!
        Me.iii_2_c1.Width = 0.500802!
        '
        'Label398
        '
        Me.Label398.Border.BottomColor = System.Drawing.Color.Black
        Me.Label398.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label398.Border.LeftColor = System.Drawing.Color.Black
        Me.Label398.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label398.Border.RightColor = System.Drawing.Color.Black
        Me.Label398.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label398.Border.TopColor = System.Drawing.Color.Black
        Me.Label398.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label398.Height = 0.1458333!
        Me.Label398.HyperLink = Nothing
        Me.Label398.Left = 5.291008!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label398.Text = "="
        Me.Label398.Top = 27.97222!
        Me.Label398.Width = 0.1014965!
        '
        'iii_2_ET
        '
        Me.iii_2_ET.Border.BottomColor = System.Drawing.Color.Black
        Me.iii_2_ET.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_ET.Border.LeftColor = System.Drawing.Color.Black
        Me.iii_2_ET.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_ET.Border.RightColor = System.Drawing.Color.Black
        Me.iii_2_ET.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_ET.Border.TopColor = System.Drawing.Color.Black
        Me.iii_2_ET.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iii_2_ET.Height = 0.1458333!
        Me.iii_2_ET.HyperLink = Nothing
        Me.iii_2_ET.Left = 5.436841!
        Me.iii_2_ET.Name = "iii_2_ET"
        Me.iii_2_ET.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_ET.Text = "iii_2_ET"
        Me.iii_2_ET.Top = 27.97222!
        Me.iii_2_ET.Width = 0.469552!
        '
        'd_2_zsaku
        '
        Me.d_2_zsaku.Border.BottomColor = System.Drawing.Color.Black
        Me.d_2_zsaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_zsaku.Border.LeftColor = System.Drawing.Color.Black
        Me.d_2_zsaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_zsaku.Border.RightColor = System.Drawing.Color.Black
        Me.d_2_zsaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_zsaku.Border.TopColor = System.Drawing.Color.Black
        Me.d_2_zsaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_2_zsaku.Height = 0.1458333!
        Me.d_2_zsaku.HyperLink = Nothing
        Me.d_2_zsaku.Left = 5.007621!
        Me.d_2_zsaku.Name = "d_2_zsaku"
        Me.d_2_zsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_zsaku.Text = "d_2_zsaku"
        Me.d_2_zsaku.Top = 21.39744!
        Me.d_2_zsaku.Width = 1.320513!
        '
        'Label397
        '
        Me.Label397.Border.BottomColor = System.Drawing.Color.Black
        Me.Label397.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label397.Border.LeftColor = System.Drawing.Color.Black
        Me.Label397.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label397.Border.RightColor = System.Drawing.Color.Black
        Me.Label397.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label397.Border.TopColor = System.Drawing.Color.Black
        Me.Label397.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label397.Height = 0.1458333!
        Me.Label397.HyperLink = Nothing
        Me.Label397.Left = 5.372205!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label397.Text = "="
        Me.Label397.Top = 22.63702!
        Me.Label397.Width = 0.1642631!
        '
        'f_2_ssaku3
        '
        Me.f_2_ssaku3.Border.BottomColor = System.Drawing.Color.Black
        Me.f_2_ssaku3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku3.Border.LeftColor = System.Drawing.Color.Black
        Me.f_2_ssaku3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku3.Border.RightColor = System.Drawing.Color.Black
        Me.f_2_ssaku3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku3.Border.TopColor = System.Drawing.Color.Black
        Me.f_2_ssaku3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.f_2_ssaku3.Height = 0.1458333!
        Me.f_2_ssaku3.HyperLink = Nothing
        Me.f_2_ssaku3.Left = 5.549288!
        Me.f_2_ssaku3.Name = "f_2_ssaku3"
        Me.f_2_ssaku3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.f_2_ssaku3.Text = "f_2_ssaku3"
        Me.f_2_ssaku3.Top = 22.63702!
        Me.f_2_ssaku3.Width = 0.8517631!
        '
        'h_i_dele2
        '
        Me.h_i_dele2.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_dele2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele2.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_dele2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele2.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_dele2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele2.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_dele2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele2.Height = 0.1458333!
        Me.h_i_dele2.HyperLink = Nothing
        Me.h_i_dele2.Left = 4.188179!
        Me.h_i_dele2.Name = "h_i_dele2"
        Me.h_i_dele2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_dele2.Text = "h_i_dele2"
        Me.h_i_dele2.Top = 24.07452!
        Me.h_i_dele2.Width = 0.7510687!
        '
        'Label400
        '
        Me.Label400.Border.BottomColor = System.Drawing.Color.Black
        Me.Label400.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label400.Border.LeftColor = System.Drawing.Color.Black
        Me.Label400.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label400.Border.RightColor = System.Drawing.Color.Black
        Me.Label400.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label400.Border.TopColor = System.Drawing.Color.Black
        Me.Label400.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label400.Height = 0.1458333!
        Me.Label400.HyperLink = Nothing
        Me.Label400.Left = 4.08054!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label400.Text = "="
        Me.Label400.Top = 24.07105!
        Me.Label400.Width = 0.1017631!
        '
        'PageBreak5
        '
        Me.PageBreak5.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak5.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak5.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak5.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak5.Height = 0.15625!
        Me.PageBreak5.Left = 0!
        Me.PageBreak5.Name = "PageBreak5"
        Me.PageBreak5.Size = New System.Drawing.SizeF(6.5!, 0.15625!)
        Me.PageBreak5.Top = 28.90624!
        Me.PageBreak5.Width = 6.5!
        '
        'Label399
        '
        Me.Label399.Border.BottomColor = System.Drawing.Color.Black
        Me.Label399.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label399.Border.LeftColor = System.Drawing.Color.Black
        Me.Label399.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label399.Border.RightColor = System.Drawing.Color.Black
        Me.Label399.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label399.Border.TopColor = System.Drawing.Color.Black
        Me.Label399.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label399.Height = 0.1458333!
        Me.Label399.HyperLink = Nothing
        Me.Label399.Left = 0.7736473!
        Me.Label399.Name = "Label399"
        Me.Label399.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label399.Text = "iv) 合成補正係数"
        Me.Label399.Top = 28.98958!
        Me.Label399.Width = 1.157052!
        '
        'Label401
        '
        Me.Label401.Border.BottomColor = System.Drawing.Color.Black
        Me.Label401.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label401.Border.LeftColor = System.Drawing.Color.Black
        Me.Label401.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label401.Border.RightColor = System.Drawing.Color.Black
        Me.Label401.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label401.Border.TopColor = System.Drawing.Color.Black
        Me.Label401.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label401.Height = 0.1458333!
        Me.Label401.HyperLink = Nothing
        Me.Label401.Left = 1.030591!
        Me.Label401.Name = "Label401"
        Me.Label401.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label401.Text = "ε　 =　εe ・ εd ・ εt ="
        Me.Label401.Top = 29.2361!
        Me.Label401.Width = 1.782052!
        '
        'iv_ε
        '
        Me.iv_ε.Border.BottomColor = System.Drawing.Color.Black
        Me.iv_ε.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iv_ε.Border.LeftColor = System.Drawing.Color.Black
        Me.iv_ε.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iv_ε.Border.RightColor = System.Drawing.Color.Black
        Me.iv_ε.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iv_ε.Border.TopColor = System.Drawing.Color.Black
        Me.iv_ε.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.iv_ε.Height = 0.1458333!
        Me.iv_ε.HyperLink = Nothing
        Me.iv_ε.Left = 2.815314!
        Me.iv_ε.Name = "iv_ε"
        Me.iv_ε.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iv_ε.Text = "iv_ε"
        Me.iv_ε.Top = 29.23958!
        Me.iv_ε.Width = 3.969552!
        '
        'Label402
        '
        Me.Label402.Border.BottomColor = System.Drawing.Color.Black
        Me.Label402.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label402.Border.LeftColor = System.Drawing.Color.Black
        Me.Label402.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label402.Border.RightColor = System.Drawing.Color.Black
        Me.Label402.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label402.Border.TopColor = System.Drawing.Color.Black
        Me.Label402.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label402.Height = 0.1458333!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 0.6694806!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label402.Text = "i ) 補正後の高支持点張力"
        Me.Label402.Top = 29.48958!
        Me.Label402.Width = 1.823718!
        '
        'Label403
        '
        Me.Label403.Border.BottomColor = System.Drawing.Color.Black
        Me.Label403.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label403.Border.LeftColor = System.Drawing.Color.Black
        Me.Label403.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label403.Border.RightColor = System.Drawing.Color.Black
        Me.Label403.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label403.Border.TopColor = System.Drawing.Color.Black
        Me.Label403.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label403.Height = 0.1458333!
        Me.Label403.HyperLink = Nothing
        Me.Label403.Left = 1.030591!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label403.Text = "S  '  = S ・ Z ・ ε ="
        Me.Label403.Top = 29.74651!
        Me.Label403.Width = 1.469552!
        '
        'Label404
        '
        Me.Label404.Border.BottomColor = System.Drawing.Color.Black
        Me.Label404.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label404.Border.LeftColor = System.Drawing.Color.Black
        Me.Label404.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label404.Border.RightColor = System.Drawing.Color.Black
        Me.Label404.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label404.Border.TopColor = System.Drawing.Color.Black
        Me.Label404.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label404.Height = 0.1249999!
        Me.Label404.HyperLink = Nothing
        Me.Label404.Left = 1.117049!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label404.Text = "1"
        Me.Label404.Top = 29.78482!
        Me.Label404.Width = 0.08333337!
        '
        'Label405
        '
        Me.Label405.Border.BottomColor = System.Drawing.Color.Black
        Me.Label405.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label405.Border.LeftColor = System.Drawing.Color.Black
        Me.Label405.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label405.Border.RightColor = System.Drawing.Color.Black
        Me.Label405.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label405.Border.TopColor = System.Drawing.Color.Black
        Me.Label405.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label405.Height = 0.1041666!
        Me.Label405.HyperLink = Nothing
        Me.Label405.Left = 1.919133!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label405.Text = "1"
        Me.Label405.Top = 29.78482!
        Me.Label405.Width = 0.06250004!
        '
        'i_s1
        '
        Me.i_s1.Border.BottomColor = System.Drawing.Color.Black
        Me.i_s1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.i_s1.Border.LeftColor = System.Drawing.Color.Black
        Me.i_s1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.i_s1.Border.RightColor = System.Drawing.Color.Black
        Me.i_s1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.i_s1.Border.TopColor = System.Drawing.Color.Black
        Me.i_s1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.i_s1.Height = 0.1458333!
        Me.i_s1.HyperLink = Nothing
        Me.i_s1.Left = 2.499341!
        Me.i_s1.Name = "i_s1"
        Me.i_s1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.i_s1.Text = "S  '  = S ・ Z ・ ε ="
        Me.i_s1.Top = 29.74651!
        Me.i_s1.Width = 3.907052!
        '
        'Label407
        '
        Me.Label407.Border.BottomColor = System.Drawing.Color.Black
        Me.Label407.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label407.Border.LeftColor = System.Drawing.Color.Black
        Me.Label407.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label407.Border.RightColor = System.Drawing.Color.Black
        Me.Label407.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label407.Border.TopColor = System.Drawing.Color.Black
        Me.Label407.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label407.Height = 0.1458333!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = 1.030591!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label407.Text = "φ  ' ="
        Me.Label407.Top = 30.18401!
        Me.Label407.Width = 0.500802!
        '
        'Label408
        '
        Me.Label408.Border.BottomColor = System.Drawing.Color.Black
        Me.Label408.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label408.Border.LeftColor = System.Drawing.Color.Black
        Me.Label408.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label408.Border.RightColor = System.Drawing.Color.Black
        Me.Label408.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label408.Border.TopColor = System.Drawing.Color.Black
        Me.Label408.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label408.Height = 0.1249999!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 1.158716!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label408.Text = "1"
        Me.Label408.Top = 30.24315!
        Me.Label408.Width = 0.07291671!
        '
        'Line104
        '
        Me.Line104.Border.BottomColor = System.Drawing.Color.Black
        Me.Line104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line104.Border.LeftColor = System.Drawing.Color.Black
        Me.Line104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line104.Border.RightColor = System.Drawing.Color.Black
        Me.Line104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line104.Border.TopColor = System.Drawing.Color.Black
        Me.Line104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line104.Height = 0.15625!
        Me.Line104.Left = 1.733973!
        Me.Line104.LineWeight = 1.0!
        Me.Line104.Name = "Line104"
        Me.Line104.Top = 30.02804!
        Me.Line104.Width = 0.0625!
        Me.Line104.X1 = 1.796473!
        Me.Line104.X2 = 1.733973!
        Me.Line104.Y1 = 30.02804!
        Me.Line104.Y2 = 30.18429!
        '
        'Line105
        '
        Me.Line105.Border.BottomColor = System.Drawing.Color.Black
        Me.Line105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line105.Border.LeftColor = System.Drawing.Color.Black
        Me.Line105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line105.Border.RightColor = System.Drawing.Color.Black
        Me.Line105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line105.Border.TopColor = System.Drawing.Color.Black
        Me.Line105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line105.Height = 0.04166985!
        Me.Line105.Left = 1.71835!
        Me.Line105.LineWeight = 1.0!
        Me.Line105.Name = "Line105"
        Me.Line105.Top = 30.13742!
        Me.Line105.Width = 0.015625!
        Me.Line105.X1 = 1.71835!
        Me.Line105.X2 = 1.733975!
        Me.Line105.Y1 = 30.13742!
        Me.Line105.Y2 = 30.17909!
        '
        'Line106
        '
        Me.Line106.Border.BottomColor = System.Drawing.Color.Black
        Me.Line106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line106.Border.LeftColor = System.Drawing.Color.Black
        Me.Line106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line106.Border.RightColor = System.Drawing.Color.Black
        Me.Line106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line106.Border.TopColor = System.Drawing.Color.Black
        Me.Line106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line106.Height = 0.02371025!
        Me.Line106.Left = 1.706731!
        Me.Line106.LineWeight = 1.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Top = 30.13574!

    End Sub

End Class
