Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart28()
        Me.Label683.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label683.Height = 0.1458333!
        Me.Label683.HyperLink = Nothing
        Me.Label683.Left = 2.353508!
        Me.Label683.Name = "Label683"
        Me.Label683.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label683.Text = " ×"
        Me.Label683.Top = 31.99652!
        Me.Label683.Width = 0.2716354!
        '
        'C_W_L5
        '
        Me.C_W_L5.Border.BottomColor = System.Drawing.Color.Black
        Me.C_W_L5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.C_W_L5.Border.LeftColor = System.Drawing.Color.Black
        Me.C_W_L5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.C_W_L5.Border.RightColor = System.Drawing.Color.Black
        Me.C_W_L5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.C_W_L5.Border.TopColor = System.Drawing.Color.Black
        Me.C_W_L5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.C_W_L5.Height = 0.1458333!
        Me.C_W_L5.HyperLink = Nothing
        Me.C_W_L5.Left = 2.624341!
        Me.C_W_L5.Name = "C_W_L5"
        Me.C_W_L5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.C_W_L5.Text = "@@@@@@"
        Me.C_W_L5.Top = 31.99652!
        Me.C_W_L5.Width = 0.407052!
        '
        'Label704
        '
        Me.Label704.Border.BottomColor = System.Drawing.Color.Black
        Me.Label704.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label704.Border.LeftColor = System.Drawing.Color.Black
        Me.Label704.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label704.Border.RightColor = System.Drawing.Color.Black
        Me.Label704.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label704.Border.TopColor = System.Drawing.Color.Black
        Me.Label704.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label704.Height = 0.1458333!
        Me.Label704.HyperLink = Nothing
        Me.Label704.Left = 3.030591!
        Me.Label704.Name = "Label704"
        Me.Label704.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label704.Text = "="
        Me.Label704.Top = 31.99999!
        Me.Label704.Width = 0.1466353!
        '
        'Label705
        '
        Me.Label705.Border.BottomColor = System.Drawing.Color.Black
        Me.Label705.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label705.Border.LeftColor = System.Drawing.Color.Black
        Me.Label705.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label705.Border.RightColor = System.Drawing.Color.Black
        Me.Label705.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label705.Border.TopColor = System.Drawing.Color.Black
        Me.Label705.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label705.Height = 0.1458333!
        Me.Label705.HyperLink = Nothing
        Me.Label705.Left = 1.065314!
        Me.Label705.Name = "Label705"
        Me.Label705.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label705.Text = "n ="
        Me.Label705.Top = 33.1354!
        Me.Label705.Width = 0.2299687!
        '
        'Line176
        '
        Me.Line176.Border.BottomColor = System.Drawing.Color.Black
        Me.Line176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line176.Border.LeftColor = System.Drawing.Color.Black
        Me.Line176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line176.Border.RightColor = System.Drawing.Color.Black
        Me.Line176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line176.Border.TopColor = System.Drawing.Color.Black
        Me.Line176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line176.Height = 0!
        Me.Line176.Left = 1.3125!
        Me.Line176.LineWeight = 1.0!
        Me.Line176.Name = "Line176"
        Me.Line176.Top = 33.19791!
        Me.Line176.Width = 0.364583!
        Me.Line176.X1 = 1.3125!
        Me.Line176.X2 = 1.677083!
        Me.Line176.Y1 = 33.19791!
        Me.Line176.Y2 = 33.19791!
        '
        'Label707
        '
        Me.Label707.Border.BottomColor = System.Drawing.Color.Black
        Me.Label707.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label707.Border.LeftColor = System.Drawing.Color.Black
        Me.Label707.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label707.Border.RightColor = System.Drawing.Color.Black
        Me.Label707.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label707.Border.TopColor = System.Drawing.Color.Black
        Me.Label707.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label707.Height = 0.1458333!
        Me.Label707.HyperLink = Nothing
        Me.Label707.Left = 1.377814!
        Me.Label707.Name = "Label707"
        Me.Label707.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label707.Text = "P"
        Me.Label707.Top = 33.04165!
        Me.Label707.Width = 0.2299687!
        '
        'Label713
        '
        Me.Label713.Border.BottomColor = System.Drawing.Color.Black
        Me.Label713.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label713.Border.LeftColor = System.Drawing.Color.Black
        Me.Label713.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label713.Border.RightColor = System.Drawing.Color.Black
        Me.Label713.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label713.Border.TopColor = System.Drawing.Color.Black
        Me.Label713.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label713.Height = 0.1458333!
        Me.Label713.HyperLink = Nothing
        Me.Label713.Left = 1.377814!
        Me.Label713.Name = "Label713"
        Me.Label713.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label713.Text = "W"
        Me.Label713.Top = 33.21875!
        Me.Label713.Width = 0.2299687!
        '
        'Label714
        '
        Me.Label714.Border.BottomColor = System.Drawing.Color.Black
        Me.Label714.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label714.Border.LeftColor = System.Drawing.Color.Black
        Me.Label714.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label714.Border.RightColor = System.Drawing.Color.Black
        Me.Label714.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label714.Border.TopColor = System.Drawing.Color.Black
        Me.Label714.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label714.Height = 0.1458333!
        Me.Label714.HyperLink = Nothing
        Me.Label714.Left = 1.70073!
        Me.Label714.Name = "Label714"
        Me.Label714.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label714.Text = "="
        Me.Label714.Top = 33.125!
        Me.Label714.Width = 0.2299687!
        '
        'Line177
        '
        Me.Line177.Border.BottomColor = System.Drawing.Color.Black
        Me.Line177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line177.Border.LeftColor = System.Drawing.Color.Black
        Me.Line177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line177.Border.RightColor = System.Drawing.Color.Black
        Me.Line177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line177.Border.TopColor = System.Drawing.Color.Black
        Me.Line177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line177.Height = 0!
        Me.Line177.Left = 1.958333!
        Me.Line177.LineWeight = 1.0!
        Me.Line177.Name = "Line177"
        Me.Line177.Top = 33.1875!
        Me.Line177.Width = 0.677083!
        Me.Line177.X1 = 1.958333!
        Me.Line177.X2 = 2.635416!
        Me.Line177.Y1 = 33.1875!
        Me.Line177.Y2 = 33.1875!
        '
        'n_PCHU
        '
        Me.n_PCHU.Border.BottomColor = System.Drawing.Color.Black
        Me.n_PCHU.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_PCHU.Border.LeftColor = System.Drawing.Color.Black
        Me.n_PCHU.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_PCHU.Border.RightColor = System.Drawing.Color.Black
        Me.n_PCHU.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_PCHU.Border.TopColor = System.Drawing.Color.Black
        Me.n_PCHU.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_PCHU.Height = 0.1458333!
        Me.n_PCHU.HyperLink = Nothing
        Me.n_PCHU.Left = 2.023647!
        Me.n_PCHU.Name = "n_PCHU"
        Me.n_PCHU.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_PCHU.Text = "@@@@@@"
        Me.n_PCHU.Top = 33.03125!
        Me.n_PCHU.Width = 0.532052!
        '
        'n_WSCHU
        '
        Me.n_WSCHU.Border.BottomColor = System.Drawing.Color.Black
        Me.n_WSCHU.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_WSCHU.Border.LeftColor = System.Drawing.Color.Black
        Me.n_WSCHU.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_WSCHU.Border.RightColor = System.Drawing.Color.Black
        Me.n_WSCHU.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_WSCHU.Border.TopColor = System.Drawing.Color.Black
        Me.n_WSCHU.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.n_WSCHU.Height = 0.1458333!
        Me.n_WSCHU.HyperLink = Nothing
        Me.n_WSCHU.Left = 2.023647!
        Me.n_WSCHU.Name = "n_WSCHU"
        Me.n_WSCHU.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.n_WSCHU.Text = "@@@@@@"
        Me.n_WSCHU.Top = 33.20833!
        Me.n_WSCHU.Width = 0.5424687!
        '
        'Label716
        '
        Me.Label716.Border.BottomColor = System.Drawing.Color.Black
        Me.Label716.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label716.Border.LeftColor = System.Drawing.Color.Black
        Me.Label716.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label716.Border.RightColor = System.Drawing.Color.Black
        Me.Label716.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label716.Border.TopColor = System.Drawing.Color.Black
        Me.Label716.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label716.Height = 0.1458333!
        Me.Label716.HyperLink = Nothing
        Me.Label716.Left = 2.659064!
        Me.Label716.Name = "Label716"
        Me.Label716.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label716.Text = "="
        Me.Label716.Top = 33.11458!
        Me.Label716.Width = 0.2299687!
        '
        'Label715
        '
        Me.Label715.Border.BottomColor = System.Drawing.Color.Black
        Me.Label715.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label715.Border.LeftColor = System.Drawing.Color.Black
        Me.Label715.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label715.Border.RightColor = System.Drawing.Color.Black
        Me.Label715.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label715.Border.TopColor = System.Drawing.Color.Black
        Me.Label715.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label715.Height = 0.1354166!
        Me.Label715.HyperLink = Nothing
        Me.Label715.Left = 4.74285!
        Me.Label715.Name = "Label715"
        Me.Label715.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label715.Text = "2"
        Me.Label715.Top = 33.91703!
        Me.Label715.Width = 0.09375004!
        '
        'Label718
        '
        Me.Label718.Border.BottomColor = System.Drawing.Color.Black
        Me.Label718.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label718.Border.LeftColor = System.Drawing.Color.Black
        Me.Label718.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label718.Border.RightColor = System.Drawing.Color.Black
        Me.Label718.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label718.Border.TopColor = System.Drawing.Color.Black
        Me.Label718.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label718.Height = 0.1458333!
        Me.Label718.HyperLink = Nothing
        Me.Label718.Left = 4.853508!
        Me.Label718.Name = "Label718"
        Me.Label718.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label718.Text = "="
        Me.Label718.Top = 33.79167!
        Me.Label718.Width = 0.1466353!
        '
        'Line178
        '
        Me.Line178.Border.BottomColor = System.Drawing.Color.Black
        Me.Line178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line178.Border.LeftColor = System.Drawing.Color.Black
        Me.Line178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line178.Border.RightColor = System.Drawing.Color.Black
        Me.Line178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line178.Border.TopColor = System.Drawing.Color.Black
        Me.Line178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line178.Height = 0!
        Me.Line178.Left = 2.796671!
        Me.Line178.LineWeight = 1.0!
        Me.Line178.Name = "Line178"
        Me.Line178.Top = 33.90321!
        Me.Line178.Width = 2.008408!
        Me.Line178.X1 = 2.796671!
        Me.Line178.X2 = 4.805079!
        Me.Line178.Y1 = 33.90321!
        Me.Line178.Y2 = 33.90321!
        '
        'Line179
        '
        Me.Line179.Border.BottomColor = System.Drawing.Color.Black
        Me.Line179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line179.Border.LeftColor = System.Drawing.Color.Black
        Me.Line179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line179.Border.RightColor = System.Drawing.Color.Black
        Me.Line179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line179.Border.TopColor = System.Drawing.Color.Black
        Me.Line179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line179.Height = 0.15625!
        Me.Line179.Left = 2.733973!
        Me.Line179.LineWeight = 1.0!
        Me.Line179.Name = "Line179"
        Me.Line179.Top = 33.91346!
        Me.Line179.Width = 0.0625!
        Me.Line179.X1 = 2.796473!
        Me.Line179.X2 = 2.733973!
        Me.Line179.Y1 = 33.91346!
        Me.Line179.Y2 = 34.06971!
        '
        'Line180
        '
        Me.Line180.Border.BottomColor = System.Drawing.Color.Black
        Me.Line180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line180.Border.LeftColor = System.Drawing.Color.Black
        Me.Line180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line180.Border.RightColor = System.Drawing.Color.Black
        Me.Line180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line180.Border.TopColor = System.Drawing.Color.Black
        Me.Line180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line180.Height = 0.04167175!
        Me.Line180.Left = 2.71835!
        Me.Line180.LineWeight = 1.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Top = 34.02284!
        Me.Line180.Width = 0.015625!
        Me.Line180.X1 = 2.71835!
        Me.Line180.X2 = 2.733975!
        Me.Line180.Y1 = 34.02284!
        Me.Line180.Y2 = 34.06451!
        '
        'Line181
        '
        Me.Line181.Border.BottomColor = System.Drawing.Color.Black
        Me.Line181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line181.Border.LeftColor = System.Drawing.Color.Black
        Me.Line181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line181.Border.RightColor = System.Drawing.Color.Black
        Me.Line181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line181.Border.TopColor = System.Drawing.Color.Black
        Me.Line181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line181.Height = 0.02370834!
        Me.Line181.Left = 2.706733!
        Me.Line181.LineWeight = 1.0!
        Me.Line181.Name = "Line181"
        Me.Line181.Top = 34.02116!
        Me.Line181.Width = 0.01264!
        Me.Line181.X1 = 2.706733!
        Me.Line181.X2 = 2.719373!
        Me.Line181.Y1 = 34.04487!
        Me.Line181.Y2 = 34.02116!
        '
        'Line182
        '
        Me.Line182.Border.BottomColor = System.Drawing.Color.Black
        Me.Line182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line182.Border.LeftColor = System.Drawing.Color.Black
        Me.Line182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line182.Border.RightColor = System.Drawing.Color.Black
        Me.Line182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line182.Border.TopColor = System.Drawing.Color.Black
        Me.Line182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line182.Height = 0!
        Me.Line182.Left = 2.661253!
        Me.Line182.LineWeight = 1.0!
        Me.Line182.Name = "Line182"
        Me.Line182.Top = 33.86154!
        Me.Line182.Width = 2.122992!
        Me.Line182.X1 = 2.661253!
        Me.Line182.X2 = 4.784245!
        Me.Line182.Y1 = 33.86154!
        Me.Line182.Y2 = 33.86154!
        '
        'Label439
        '
        Me.Label439.Border.BottomColor = System.Drawing.Color.Black
        Me.Label439.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label439.Border.LeftColor = System.Drawing.Color.Black
        Me.Label439.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label439.Border.RightColor = System.Drawing.Color.Black
        Me.Label439.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label439.Border.TopColor = System.Drawing.Color.Black
        Me.Label439.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label439.Height = 0.1458333!
        Me.Label439.HyperLink = Nothing
        Me.Label439.Left = 2.804897!
        Me.Label439.Name = "Label439"
        Me.Label439.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label439.Text = "1 + 3 ×"
        Me.Label439.Top = 33.94791!
        Me.Label439.Width = 0.5945517!
        '
        'Z1_NCHU3
        '
        Me.Z1_NCHU3.Border.BottomColor = System.Drawing.Color.Black
        Me.Z1_NCHU3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU3.Border.LeftColor = System.Drawing.Color.Black
        Me.Z1_NCHU3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU3.Border.RightColor = System.Drawing.Color.Black
        Me.Z1_NCHU3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU3.Border.TopColor = System.Drawing.Color.Black
        Me.Z1_NCHU3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU3.Height = 0.1458333!
        Me.Z1_NCHU3.HyperLink = Nothing
        Me.Z1_NCHU3.Left = 3.313711!
        Me.Z1_NCHU3.Name = "Z1_NCHU3"
        Me.Z1_NCHU3.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Z1_NCHU3.Text = "1 + n"
        Me.Z1_NCHU3.Top = 33.70593!
        Me.Z1_NCHU3.Width = 0.9383017!
        '
        'Z1_NCHU1
        '
        Me.Z1_NCHU1.Border.BottomColor = System.Drawing.Color.Black
        Me.Z1_NCHU1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU1.Border.LeftColor = System.Drawing.Color.Black
        Me.Z1_NCHU1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU1.Border.RightColor = System.Drawing.Color.Black
        Me.Z1_NCHU1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU1.Border.TopColor = System.Drawing.Color.Black
        Me.Z1_NCHU1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU1.Height = 0.1458333!
        Me.Z1_NCHU1.HyperLink = Nothing
        Me.Z1_NCHU1.Left = 3.398647!
        Me.Z1_NCHU1.Name = "Z1_NCHU1"
        Me.Z1_NCHU1.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Z1_NCHU1.Text = "@@@@@@"
        Me.Z1_NCHU1.Top = 33.94791!
        Me.Z1_NCHU1.Width = 0.4799687!
        '
        'Label717
        '
        Me.Label717.Border.BottomColor = System.Drawing.Color.Black
        Me.Label717.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label717.Border.LeftColor = System.Drawing.Color.Black
        Me.Label717.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label717.Border.RightColor = System.Drawing.Color.Black
        Me.Label717.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label717.Border.TopColor = System.Drawing.Color.Black
        Me.Label717.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label717.Height = 0.1458333!
        Me.Label717.HyperLink = Nothing
        Me.Label717.Left = 3.874341!
        Me.Label717.Name = "Label717"
        Me.Label717.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label717.Text = "+ 3 ×"
        Me.Label717.Top = 33.94792!
        Me.Label717.Width = 0.4278854!
        '
        'Z1_NCHU2
        '
        Me.Z1_NCHU2.Border.BottomColor = System.Drawing.Color.Black
        Me.Z1_NCHU2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU2.Border.LeftColor = System.Drawing.Color.Black
        Me.Z1_NCHU2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU2.Border.RightColor = System.Drawing.Color.Black
        Me.Z1_NCHU2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU2.Border.TopColor = System.Drawing.Color.Black
        Me.Z1_NCHU2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Z1_NCHU2.Height = 0.1458333!
        Me.Z1_NCHU2.HyperLink = Nothing
        Me.Z1_NCHU2.Left = 4.31531!
        Me.Z1_NCHU2.Name = "Z1_NCHU2"
        Me.Z1_NCHU2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Z1_NCHU2.Text = "@@@@@@"
        Me.Z1_NCHU2.Top = 33.94791!
        Me.Z1_NCHU2.Width = 0.4174687!
        '
        'Line183
        '
        Me.Line183.Border.BottomColor = System.Drawing.Color.Black
        Me.Line183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line183.Border.LeftColor = System.Drawing.Color.Black
        Me.Line183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line183.Border.RightColor = System.Drawing.Color.Black
        Me.Line183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line183.Border.TopColor = System.Drawing.Color.Black
        Me.Line183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line183.Height = 0!
        Me.Line183.Left = 2.820709!
        Me.Line183.LineWeight = 1.0!
        Me.Line183.Name = "Line183"
        Me.Line183.Top = 35.11475!
        Me.Line183.Width = 2.425073!
        Me.Line183.X1 = 2.820709!
        Me.Line183.X2 = 5.245782!
        Me.Line183.Y1 = 35.11475!
        Me.Line183.Y2 = 35.11475!
        '
        'φ_8S1
        '
        Me.φ_8S1.Border.BottomColor = System.Drawing.Color.Black
        Me.φ_8S1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_8S1.Border.LeftColor = System.Drawing.Color.Black
        Me.φ_8S1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_8S1.Border.RightColor = System.Drawing.Color.Black
        Me.φ_8S1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_8S1.Border.TopColor = System.Drawing.Color.Black
        Me.φ_8S1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_8S1.Height = 0.1458333!
        Me.φ_8S1.HyperLink = Nothing
        Me.φ_8S1.Left = 3.302226!
        Me.φ_8S1.Name = "φ_8S1"
        Me.φ_8S1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ_8S1.Text = "8S"
        Me.φ_8S1.Top = 35.13514!
        Me.φ_8S1.Width = 1.471956!
        '
        'Line185
        '
        Me.Line185.Border.BottomColor = System.Drawing.Color.Black
        Me.Line185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line185.Border.LeftColor = System.Drawing.Color.Black
        Me.Line185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line185.Border.RightColor = System.Drawing.Color.Black
        Me.Line185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line185.Border.TopColor = System.Drawing.Color.Black
        Me.Line185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line185.Height = 0.15625!
        Me.Line185.Left = 2.92468!
        Me.Line185.LineWeight = 1.0!
        Me.Line185.Name = "Line185"
        Me.Line185.Top = 34.9375!
        Me.Line185.Width = 0.0625!
        Me.Line185.X1 = 2.98718!
        Me.Line185.X2 = 2.92468!
        Me.Line185.Y1 = 34.9375!
        Me.Line185.Y2 = 35.09375!
        '
        'Line186
        '
        Me.Line186.Border.BottomColor = System.Drawing.Color.Black
        Me.Line186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line186.Border.LeftColor = System.Drawing.Color.Black
        Me.Line186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line186.Border.RightColor = System.Drawing.Color.Black
        Me.Line186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line186.Border.TopColor = System.Drawing.Color.Black
        Me.Line186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line186.Height = 0.04166794!
        Me.Line186.Left = 2.909055!
        Me.Line186.LineWeight = 1.0!
        Me.Line186.Name = "Line186"
        Me.Line186.Top = 35.04687!
        Me.Line186.Width = 0.015625!
        Me.Line186.X1 = 2.909055!
        Me.Line186.X2 = 2.92468!
        Me.Line186.Y1 = 35.04687!
        Me.Line186.Y2 = 35.08854!
        '
        'Line187
        '
        Me.Line187.Border.BottomColor = System.Drawing.Color.Black
        Me.Line187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line187.Border.LeftColor = System.Drawing.Color.Black
        Me.Line187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line187.Border.RightColor = System.Drawing.Color.Black
        Me.Line187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line187.Border.TopColor = System.Drawing.Color.Black
        Me.Line187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line187.Height = 0.02371216!
        Me.Line187.Left = 2.897437!
        Me.Line187.LineWeight = 1.0!
        Me.Line187.Name = "Line187"
        Me.Line187.Top = 35.04519!
        Me.Line187.Width = 0.01264191!
        Me.Line187.X1 = 2.897437!
        Me.Line187.X2 = 2.910079!
        Me.Line187.Y1 = 35.0689!
        Me.Line187.Y2 = 35.04519!
        '
        'Label721
        '
        Me.Label721.Border.BottomColor = System.Drawing.Color.Black
        Me.Label721.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label721.Border.LeftColor = System.Drawing.Color.Black
        Me.Label721.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label721.Border.RightColor = System.Drawing.Color.Black
        Me.Label721.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label721.Border.TopColor = System.Drawing.Color.Black
        Me.Label721.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label721.Height = 0.1458333!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 3.002546!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label721.Text = "1 + (4 ×"
        Me.Label721.Top = 34.95805!
        Me.Label721.Width = 0.6217957!
        '
        'Label722
        '
        Me.Label722.Border.BottomColor = System.Drawing.Color.Black
        Me.Label722.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label722.Border.LeftColor = System.Drawing.Color.Black
        Me.Label722.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label722.Border.RightColor = System.Drawing.Color.Black
        Me.Label722.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label722.Border.TopColor = System.Drawing.Color.Black
        Me.Label722.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label722.Height = 0.1041666!
        Me.Label722.HyperLink = Nothing
        Me.Label722.Left = 5.11625!
        Me.Label722.Name = "Label722"
        Me.Label722.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label722.Text = "2"
        Me.Label722.Top = 34.93947!
        Me.Label722.Width = 0.06250004!
        '
        'Label723
        '
        Me.Label723.Border.BottomColor = System.Drawing.Color.Black
        Me.Label723.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label723.Border.LeftColor = System.Drawing.Color.Black
        Me.Label723.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label723.Border.RightColor = System.Drawing.Color.Black
        Me.Label723.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label723.Border.TopColor = System.Drawing.Color.Black
        Me.Label723.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label723.Height = 0.1458333!
        Me.Label723.HyperLink = Nothing
        Me.Label723.Left = 5.380744!
        Me.Label723.Name = "Label723"
        Me.Label723.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label723.Text = "="
        Me.Label723.Top = 35.03365!
        Me.Label723.Width = 0.1466353!
        '
        'φ_SCHU
        '
        Me.φ_SCHU.Border.BottomColor = System.Drawing.Color.Black
        Me.φ_SCHU.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_SCHU.Border.LeftColor = System.Drawing.Color.Black
        Me.φ_SCHU.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_SCHU.Border.RightColor = System.Drawing.Color.Black
        Me.φ_SCHU.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_SCHU.Border.TopColor = System.Drawing.Color.Black
        Me.φ_SCHU.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_SCHU.Height = 0.1458333!
        Me.φ_SCHU.HyperLink = Nothing
        Me.φ_SCHU.Left = 3.627814!
        Me.φ_SCHU.Name = "φ_SCHU"
        Me.φ_SCHU.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ_SCHU.Text = "@@@@@@"
        Me.φ_SCHU.Top = 34.95672!
        Me.φ_SCHU.Width = 0.4799687!
        '
        'Label720
        '
        Me.Label720.Border.BottomColor = System.Drawing.Color.Black
        Me.Label720.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label720.Border.LeftColor = System.Drawing.Color.Black
        Me.Label720.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label720.Border.RightColor = System.Drawing.Color.Black
        Me.Label720.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label720.Border.TopColor = System.Drawing.Color.Black
        Me.Label720.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label720.Height = 0.1458333!
        Me.Label720.HyperLink = Nothing
        Me.Label720.Left = 4.108316!
        Me.Label720.Name = "Label720"
        Me.Label720.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label720.Text = "+ tan("
        Me.Label720.Top = 34.96154!
        Me.Label720.Width = 0.4166673!
        '
        'φ_ARUFA
        '
        Me.φ_ARUFA.Border.BottomColor = System.Drawing.Color.Black
        Me.φ_ARUFA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_ARUFA.Border.LeftColor = System.Drawing.Color.Black
        Me.φ_ARUFA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_ARUFA.Border.RightColor = System.Drawing.Color.Black
        Me.φ_ARUFA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_ARUFA.Border.TopColor = System.Drawing.Color.Black
        Me.φ_ARUFA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φ_ARUFA.Height = 0.1458333!
        Me.φ_ARUFA.HyperLink = Nothing
        Me.φ_ARUFA.Left = 4.517237!
        Me.φ_ARUFA.Name = "φ_ARUFA"
        Me.φ_ARUFA.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φ_ARUFA.Text = "@@@@@@"
        Me.φ_ARUFA.Top = 34.95672!
        Me.φ_ARUFA.Width = 0.4799687!
        '
        'Line188
        '
        Me.Line188.Border.BottomColor = System.Drawing.Color.Black
        Me.Line188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line188.Border.LeftColor = System.Drawing.Color.Black
        Me.Line188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line188.Border.RightColor = System.Drawing.Color.Black
        Me.Line188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line188.Border.TopColor = System.Drawing.Color.Black
        Me.Line188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line188.Height = 0!
        Me.Line188.Left = 2.711735!
        Me.Line188.LineWeight = 1.0!
        Me.Line188.Name = "Line188"
        Me.Line188.Top = 36.49454!
        Me.Line188.Width = 1.352158!
        Me.Line188.X1 = 2.711735!
        Me.Line188.X2 = 4.063893!
        Me.Line188.Y1 = 36.49454!
        Me.Line188.Y2 = 36.49454!
        '
        'd_Bunshi
        '
        Me.d_Bunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.d_Bunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.d_Bunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunshi.Border.RightColor = System.Drawing.Color.Black
        Me.d_Bunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunshi.Border.TopColor = System.Drawing.Color.Black
        Me.d_Bunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunshi.Height = 0.1458333!
        Me.d_Bunshi.HyperLink = Nothing
        Me.d_Bunshi.Left = 2.813711!
        Me.d_Bunshi.Name = "d_Bunshi"
        Me.d_Bunshi.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_Bunshi.Text = "T  - T "
        Me.d_Bunshi.Top = 36.32051!
        Me.d_Bunshi.Width = 1.159456!
        '
        'd_Bunbo
        '
        Me.d_Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.d_Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.d_Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.d_Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.d_Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.d_Bunbo.Height = 0.1458333!
        Me.d_Bunbo.HyperLink = Nothing
        Me.d_Bunbo.Left = 2.824128!
        Me.d_Bunbo.Name = "d_Bunbo"
        Me.d_Bunbo.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_Bunbo.Text = "As ・ Es "
        Me.d_Bunbo.Top = 36.51843!
        Me.d_Bunbo.Width = 1.128206!
        '
        'Label726
        '
        Me.Label726.Border.BottomColor = System.Drawing.Color.Black
        Me.Label726.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label726.Border.LeftColor = System.Drawing.Color.Black
        Me.Label726.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label726.Border.RightColor = System.Drawing.Color.Black
        Me.Label726.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label726.Border.TopColor = System.Drawing.Color.Black
        Me.Label726.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label726.Height = 0.1458333!
        Me.Label726.HyperLink = Nothing
        Me.Label726.Left = 4.0987!
        Me.Label726.Name = "Label726"
        Me.Label726.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label726.Text = "="
        Me.Label726.Top = 36.41907!
        Me.Label726.Width = 0.1466353!
        '
        'Label719
        '
        Me.Label719.Border.BottomColor = System.Drawing.Color.Black
        Me.Label719.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label719.Border.LeftColor = System.Drawing.Color.Black
        Me.Label719.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label719.Border.RightColor = System.Drawing.Color.Black
        Me.Label719.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label719.Border.TopColor = System.Drawing.Color.Black
        Me.Label719.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label719.Height = 0.1458333!
        Me.Label719.HyperLink = Nothing
        Me.Label719.Left = 0.9993413!
        Me.Label719.Name = "Label719"
        Me.Label719.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label719.Text = "     ="
        Me.Label719.Top = 37.5486!
        Me.Label719.Width = 0.4799687!
        '
        'Line189
        '
        Me.Line189.Border.BottomColor = System.Drawing.Color.Black
        Me.Line189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line189.Border.LeftColor = System.Drawing.Color.Black
    End Sub
End Class
