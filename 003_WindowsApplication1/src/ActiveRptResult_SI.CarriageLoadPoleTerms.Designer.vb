Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Me.Label772.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label772.Border.LeftColor = System.Drawing.Color.Black
        Me.Label772.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label772.Border.RightColor = System.Drawing.Color.Black
        Me.Label772.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label772.Border.TopColor = System.Drawing.Color.Black
        Me.Label772.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label772.Height = 0.1354166!
        Me.Label772.HyperLink = Nothing
        Me.Label772.Left = 5.568905!
        Me.Label772.Name = "Label772"
        Me.Label772.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label772.Text = "2"
        Me.Label772.Top = 16.83493!
        Me.Label772.Width = 0.08333337!
        '
        'Label773
        '
        Me.Label773.Border.BottomColor = System.Drawing.Color.Black
        Me.Label773.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label773.Border.LeftColor = System.Drawing.Color.Black
        Me.Label773.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label773.Border.RightColor = System.Drawing.Color.Black
        Me.Label773.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label773.Border.TopColor = System.Drawing.Color.Black
        Me.Label773.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label773.Height = 0.1458333!
        Me.Label773.HyperLink = Nothing
        Me.Label773.Left = 1.434705!
        Me.Label773.Name = "Label773"
        Me.Label773.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label773.Text = "+"
        Me.Label773.Top = 16.89744!
        Me.Label773.Width = 0.09134641!
        '
        'Label774
        '
        Me.Label774.Border.BottomColor = System.Drawing.Color.Black
        Me.Label774.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label774.Border.LeftColor = System.Drawing.Color.Black
        Me.Label774.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label774.Border.RightColor = System.Drawing.Color.Black
        Me.Label774.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label774.Border.TopColor = System.Drawing.Color.Black
        Me.Label774.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label774.Height = 0.1458333!
        Me.Label774.HyperLink = Nothing
        Me.Label774.Left = 1.299288!
        Me.Label774.Name = "Label774"
        Me.Label774.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label774.Text = "{"
        Me.Label774.Top = 16.65786!
        Me.Label774.Width = 0.09134641!
        '
        'Label777
        '
        Me.Label777.Border.BottomColor = System.Drawing.Color.Black
        Me.Label777.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label777.Border.LeftColor = System.Drawing.Color.Black
        Me.Label777.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label777.Border.RightColor = System.Drawing.Color.Black
        Me.Label777.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label777.Border.TopColor = System.Drawing.Color.Black
        Me.Label777.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label777.Height = 0.1458333!
        Me.Label777.HyperLink = Nothing
        Me.Label777.Left = 1.528455!
        Me.Label777.Name = "Label777"
        Me.Label777.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label777.Text = "{"
        Me.Label777.Top = 16.89744!
        Me.Label777.Width = 0.09134641!
        '
        'Label778
        '
        Me.Label778.Border.BottomColor = System.Drawing.Color.Black
        Me.Label778.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label778.Border.LeftColor = System.Drawing.Color.Black
        Me.Label778.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label778.Border.RightColor = System.Drawing.Color.Black
        Me.Label778.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label778.Border.TopColor = System.Drawing.Color.Black
        Me.Label778.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label778.Height = 0.1458333!
        Me.Label778.HyperLink = Nothing
        Me.Label778.Left = 5.476372!
        Me.Label778.Name = "Label778"
        Me.Label778.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label778.Text = "}"
        Me.Label778.Top = 16.89744!
        Me.Label778.Width = 0.09134641!
        '
        'Label779
        '
        Me.Label779.Border.BottomColor = System.Drawing.Color.Black
        Me.Label779.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label779.Border.LeftColor = System.Drawing.Color.Black
        Me.Label779.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label779.Border.RightColor = System.Drawing.Color.Black
        Me.Label779.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label779.Border.TopColor = System.Drawing.Color.Black
        Me.Label779.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label779.Height = 0.1458333!
        Me.Label779.HyperLink = Nothing
        Me.Label779.Left = 1.747205!
        Me.Label779.Name = "Label779"
        Me.Label779.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label779.Text = "× ("
        Me.Label779.Top = 16.65786!
        Me.Label779.Width = 0.2788464!
        '
        'P_Po
        '
        Me.P_Po.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Po.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Po.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Po.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Po.Border.RightColor = System.Drawing.Color.Black
        Me.P_Po.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Po.Border.TopColor = System.Drawing.Color.Black
        Me.P_Po.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Po.Height = 0.1458333!
        Me.P_Po.HyperLink = Nothing
        Me.P_Po.Left = 2.028455!
        Me.P_Po.Name = "P_Po"
        Me.P_Po.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Po.Text = "@@@@@"
        Me.P_Po.Top = 16.65865!
        Me.P_Po.Width = 0.3517641!
        '
        'Label781
        '
        Me.Label781.Border.BottomColor = System.Drawing.Color.Black
        Me.Label781.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label781.Border.LeftColor = System.Drawing.Color.Black
        Me.Label781.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label781.Border.RightColor = System.Drawing.Color.Black
        Me.Label781.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label781.Border.TopColor = System.Drawing.Color.Black
        Me.Label781.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label781.Height = 0.1458333!
        Me.Label781.HyperLink = Nothing
        Me.Label781.Left = 2.382622!
        Me.Label781.Name = "Label781"
        Me.Label781.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label781.Text = "+"
        Me.Label781.Top = 16.65786!
        Me.Label781.Width = 0.09134641!
        '
        'P_Pr
        '
        Me.P_Pr.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Pr.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pr.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Pr.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pr.Border.RightColor = System.Drawing.Color.Black
        Me.P_Pr.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pr.Border.TopColor = System.Drawing.Color.Black
        Me.P_Pr.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pr.Height = 0.1458333!
        Me.P_Pr.HyperLink = Nothing
        Me.P_Pr.Left = 2.476372!
        Me.P_Pr.Name = "P_Pr"
        Me.P_Pr.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Pr.Text = "@@@@@"
        Me.P_Pr.Top = 16.65865!
        Me.P_Pr.Width = 0.3517641!
        '
        'Label783
        '
        Me.Label783.Border.BottomColor = System.Drawing.Color.Black
        Me.Label783.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label783.Border.LeftColor = System.Drawing.Color.Black
        Me.Label783.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label783.Border.RightColor = System.Drawing.Color.Black
        Me.Label783.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label783.Border.TopColor = System.Drawing.Color.Black
        Me.Label783.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label783.Height = 0.1458333!
        Me.Label783.HyperLink = Nothing
        Me.Label783.Left = 2.830539!
        Me.Label783.Name = "Label783"
        Me.Label783.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label783.Text = ")"
        Me.Label783.Top = 16.65786!
        Me.Label783.Width = 0.09134641!
        '
        'Label784
        '
        Me.Label784.Border.BottomColor = System.Drawing.Color.Black
        Me.Label784.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label784.Border.LeftColor = System.Drawing.Color.Black
        Me.Label784.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label784.Border.RightColor = System.Drawing.Color.Black
        Me.Label784.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label784.Border.TopColor = System.Drawing.Color.Black
        Me.Label784.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label784.Height = 0.1458333!
        Me.Label784.HyperLink = Nothing
        Me.Label784.Left = 2.924289!
        Me.Label784.Name = "Label784"
        Me.Label784.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label784.Text = "+"
        Me.Label784.Top = 16.65786!
        Me.Label784.Width = 0.09134641!
        '
        'Label785
        '
        Me.Label785.Border.BottomColor = System.Drawing.Color.Black
        Me.Label785.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label785.Border.LeftColor = System.Drawing.Color.Black
        Me.Label785.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label785.Border.RightColor = System.Drawing.Color.Black
        Me.Label785.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label785.Border.TopColor = System.Drawing.Color.Black
        Me.Label785.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label785.Height = 0.1458333!
        Me.Label785.HyperLink = Nothing
        Me.Label785.Left = 3.018038!
        Me.Label785.Name = "Label785"
        Me.Label785.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label785.Text = "1.05"
        Me.Label785.Top = 16.65865!
        Me.Label785.Width = 0.2788474!
        '
        'Label786
        '
        Me.Label786.Border.BottomColor = System.Drawing.Color.Black
        Me.Label786.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label786.Border.LeftColor = System.Drawing.Color.Black
        Me.Label786.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label786.Border.RightColor = System.Drawing.Color.Black
        Me.Label786.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label786.Border.TopColor = System.Drawing.Color.Black
        Me.Label786.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label786.Height = 0.1458333!
        Me.Label786.HyperLink = Nothing
        Me.Label786.Left = 3.299289!
        Me.Label786.Name = "Label786"
        Me.Label786.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label786.Text = "× ("
        Me.Label786.Top = 16.65786!
        Me.Label786.Width = 0.289263!
        '
        'P_Pc
        '
        Me.P_Pc.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Pc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pc.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Pc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pc.Border.RightColor = System.Drawing.Color.Black
        Me.P_Pc.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pc.Border.TopColor = System.Drawing.Color.Black
        Me.P_Pc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Pc.Height = 0.1458333!
        Me.P_Pc.HyperLink = Nothing
        Me.P_Pc.Left = 3.590955!
        Me.P_Pc.Name = "P_Pc"
        Me.P_Pc.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Pc.Text = "@@@@@"
        Me.P_Pc.Top = 16.65865!
        Me.P_Pc.Width = 0.3517641!
        '
        'Label788
        '
        Me.Label788.Border.BottomColor = System.Drawing.Color.Black
        Me.Label788.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label788.Border.LeftColor = System.Drawing.Color.Black
        Me.Label788.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label788.Border.RightColor = System.Drawing.Color.Black
        Me.Label788.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label788.Border.TopColor = System.Drawing.Color.Black
        Me.Label788.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label788.Height = 0.1458333!
        Me.Label788.HyperLink = Nothing
        Me.Label788.Left = 3.945122!
        Me.Label788.Name = "Label788"
        Me.Label788.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label788.Text = "+"
        Me.Label788.Top = 16.65786!
        Me.Label788.Width = 0.09134641!
        '
        'P_Wc
        '
        Me.P_Wc.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Wc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wc.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Wc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wc.Border.RightColor = System.Drawing.Color.Black
        Me.P_Wc.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wc.Border.TopColor = System.Drawing.Color.Black
        Me.P_Wc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wc.Height = 0.1458333!
        Me.P_Wc.HyperLink = Nothing
        Me.P_Wc.Left = 4.038872!
        Me.P_Wc.Name = "P_Wc"
        Me.P_Wc.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Wc.Text = "@@@@@"
        Me.P_Wc.Top = 16.65865!
        Me.P_Wc.Width = 0.3517641!
        '
        'Label790
        '
        Me.Label790.Border.BottomColor = System.Drawing.Color.Black
        Me.Label790.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label790.Border.LeftColor = System.Drawing.Color.Black
        Me.Label790.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label790.Border.RightColor = System.Drawing.Color.Black
        Me.Label790.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label790.Border.TopColor = System.Drawing.Color.Black
        Me.Label790.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label790.Height = 0.1458333!
        Me.Label790.HyperLink = Nothing
        Me.Label790.Left = 4.809704!
        Me.Label790.Name = "Label790"
        Me.Label790.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label790.Text = "×"
        Me.Label790.Top = 16.65786!
        Me.Label790.Width = 0.1434297!
        '
        'P_Lk1
        '
        Me.P_Lk1.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Lk1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Lk1.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Lk1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Lk1.Border.RightColor = System.Drawing.Color.Black
        Me.P_Lk1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Lk1.Border.TopColor = System.Drawing.Color.Black
        Me.P_Lk1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Lk1.Height = 0.1458333!
        Me.P_Lk1.HyperLink = Nothing
        Me.P_Lk1.Left = 4.955537!
        Me.P_Lk1.Name = "P_Lk1"
        Me.P_Lk1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Lk1.Text = "@@@@@"
        Me.P_Lk1.Top = 16.65865!
        Me.P_Lk1.Width = 0.3517641!
        '
        'Line212
        '
        Me.Line212.Border.BottomColor = System.Drawing.Color.Black
        Me.Line212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line212.Border.LeftColor = System.Drawing.Color.Black
        Me.Line212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line212.Border.RightColor = System.Drawing.Color.Black
        Me.Line212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line212.Border.TopColor = System.Drawing.Color.Black
        Me.Line212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line212.Height = 0!
        Me.Line212.Left = 1.400837!
        Me.Line212.LineWeight = 1.0!
        Me.Line212.Name = "Line212"
        Me.Line212.Top = 16.86155!
        Me.Line212.Width = 4.133408!
        Me.Line212.X1 = 1.400837!
        Me.Line212.X2 = 5.534245!
        Me.Line212.Y1 = 16.86155!
        Me.Line212.Y2 = 16.86155!
        '
        'P_Wp
        '
        Me.P_Wp.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Wp.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wp.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Wp.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wp.Border.RightColor = System.Drawing.Color.Black
        Me.P_Wp.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wp.Border.TopColor = System.Drawing.Color.Black
        Me.P_Wp.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wp.Height = 0.1458333!
        Me.P_Wp.HyperLink = Nothing
        Me.P_Wp.Left = 1.622204!
        Me.P_Wp.Name = "P_Wp"
        Me.P_Wp.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Wp.Text = "0.166"
        Me.P_Wp.Top = 16.89824!
        Me.P_Wp.Width = 0.3517641!
        '
        'Label792
        '
        Me.Label792.Border.BottomColor = System.Drawing.Color.Black
        Me.Label792.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label792.Border.LeftColor = System.Drawing.Color.Black
        Me.Label792.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label792.Border.RightColor = System.Drawing.Color.Black
        Me.Label792.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label792.Border.TopColor = System.Drawing.Color.Black
        Me.Label792.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label792.Height = 0.1458333!
        Me.Label792.HyperLink = Nothing
        Me.Label792.Left = 1.976372!
        Me.Label792.Name = "Label792"
        Me.Label792.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label792.Text = "× ("
        Me.Label792.Top = 16.89744!
        Me.Label792.Width = 0.2788464!
        '
        'P_Ap
        '
        Me.P_Ap.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Ap.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ap.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Ap.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ap.Border.RightColor = System.Drawing.Color.Black
        Me.P_Ap.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ap.Border.TopColor = System.Drawing.Color.Black
        Me.P_Ap.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ap.Height = 0.1458333!
        Me.P_Ap.HyperLink = Nothing
        Me.P_Ap.Left = 2.257621!
        Me.P_Ap.Name = "P_Ap"
        Me.P_Ap.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Ap.Text = "@@@@@"
        Me.P_Ap.Top = 16.89824!
        Me.P_Ap.Width = 0.3517641!
        '
        'Label794
        '
        Me.Label794.Border.BottomColor = System.Drawing.Color.Black
        Me.Label794.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label794.Border.LeftColor = System.Drawing.Color.Black
        Me.Label794.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label794.Border.RightColor = System.Drawing.Color.Black
        Me.Label794.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label794.Border.TopColor = System.Drawing.Color.Black
        Me.Label794.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label794.Height = 0.1458333!
        Me.Label794.HyperLink = Nothing
        Me.Label794.Left = 2.611789!
        Me.Label794.Name = "Label794"
        Me.Label794.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label794.Text = "+"
        Me.Label794.Top = 16.89744!
        Me.Label794.Width = 0.09134641!
        '
        'P_Ar
        '
        Me.P_Ar.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Ar.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ar.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Ar.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ar.Border.RightColor = System.Drawing.Color.Black
        Me.P_Ar.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ar.Border.TopColor = System.Drawing.Color.Black
        Me.P_Ar.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ar.Height = 0.1458333!
        Me.P_Ar.HyperLink = Nothing
        Me.P_Ar.Left = 2.705538!
        Me.P_Ar.Name = "P_Ar"
        Me.P_Ar.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Ar.Text = "@@@@@"
        Me.P_Ar.Top = 16.89824!
        Me.P_Ar.Width = 0.3517641!
        '
        'Label796
        '
        Me.Label796.Border.BottomColor = System.Drawing.Color.Black
        Me.Label796.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label796.Border.LeftColor = System.Drawing.Color.Black
        Me.Label796.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label796.Border.RightColor = System.Drawing.Color.Black
        Me.Label796.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label796.Border.TopColor = System.Drawing.Color.Black
        Me.Label796.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label796.Height = 0.1458333!
        Me.Label796.HyperLink = Nothing
        Me.Label796.Left = 3.059705!
        Me.Label796.Name = "Label796"
        Me.Label796.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label796.Text = ") +"
        Me.Label796.Top = 16.89744!
        Me.Label796.Width = 0.2163464!
        '
        'P_Wh
        '
        Me.P_Wh.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Wh.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wh.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Wh.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wh.Border.RightColor = System.Drawing.Color.Black
        Me.P_Wh.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wh.Border.TopColor = System.Drawing.Color.Black
        Me.P_Wh.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Wh.Height = 0.1458333!
        Me.P_Wh.HyperLink = Nothing
        Me.P_Wh.Left = 3.278455!
        Me.P_Wh.Name = "P_Wh"
        Me.P_Wh.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Wh.Text = "0.216"
        Me.P_Wh.Top = 16.89824!
        Me.P_Wh.Width = 0.3517641!
        '
        'Label798
        '
        Me.Label798.Border.BottomColor = System.Drawing.Color.Black
        Me.Label798.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label798.Border.LeftColor = System.Drawing.Color.Black
        Me.Label798.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label798.Border.RightColor = System.Drawing.Color.Black
        Me.Label798.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label798.Border.TopColor = System.Drawing.Color.Black
        Me.Label798.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label798.Height = 0.1458333!
        Me.Label798.HyperLink = Nothing
        Me.Label798.Left = 3.632622!
        Me.Label798.Name = "Label798"
        Me.Label798.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label798.Text = "×"
        Me.Label798.Top = 16.89744!
        Me.Label798.Width = 0.1225964!
        '
        'P_Ah
        '
        Me.P_Ah.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Ah.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ah.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Ah.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ah.Border.RightColor = System.Drawing.Color.Black
        Me.P_Ah.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ah.Border.TopColor = System.Drawing.Color.Black
        Me.P_Ah.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ah.Height = 0.1458333!
        Me.P_Ah.HyperLink = Nothing
        Me.P_Ah.Left = 3.757621!
        Me.P_Ah.Name = "P_Ah"
        Me.P_Ah.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Ah.Text = "@@@@@"
        Me.P_Ah.Top = 16.89824!
        Me.P_Ah.Width = 0.3517641!
        '
        'Label800
        '
        Me.Label800.Border.BottomColor = System.Drawing.Color.Black
        Me.Label800.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label800.Border.LeftColor = System.Drawing.Color.Black
        Me.Label800.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label800.Border.RightColor = System.Drawing.Color.Black
        Me.Label800.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label800.Border.TopColor = System.Drawing.Color.Black
        Me.Label800.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label800.Height = 0.1458333!
        Me.Label800.HyperLink = Nothing
        Me.Label800.Left = 4.111788!
        Me.Label800.Name = "Label800"
        Me.Label800.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label800.Text = "+"
        Me.Label800.Top = 16.89744!
        Me.Label800.Width = 0.09134641!
        '
        'P_Ww
        '
        Me.P_Ww.Border.BottomColor = System.Drawing.Color.Black
        Me.P_Ww.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ww.Border.LeftColor = System.Drawing.Color.Black
        Me.P_Ww.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ww.Border.RightColor = System.Drawing.Color.Black
        Me.P_Ww.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ww.Border.TopColor = System.Drawing.Color.Black
        Me.P_Ww.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_Ww.Height = 0.1458333!
        Me.P_Ww.HyperLink = Nothing
        Me.P_Ww.Left = 4.205538!
        Me.P_Ww.Name = "P_Ww"
        Me.P_Ww.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_Ww.Text = "@@@@@"
        Me.P_Ww.Top = 16.89824!
        Me.P_Ww.Width = 0.3517641!
        '
        'Label802
        '
        Me.Label802.Border.BottomColor = System.Drawing.Color.Black
        Me.Label802.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label802.Border.LeftColor = System.Drawing.Color.Black
        Me.Label802.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label802.Border.RightColor = System.Drawing.Color.Black
        Me.Label802.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label802.Border.TopColor = System.Drawing.Color.Black
        Me.Label802.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label802.Height = 0.1458333!
        Me.Label802.HyperLink = Nothing
        Me.Label802.Left = 4.997205!
        Me.Label802.Name = "Label802"
        Me.Label802.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label802.Text = "×"
        Me.Label802.Top = 16.89744!
        Me.Label802.Width = 0.1225964!
        '
        'P_lk2
        '
        Me.P_lk2.Border.BottomColor = System.Drawing.Color.Black
        Me.P_lk2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_lk2.Border.LeftColor = System.Drawing.Color.Black
        Me.P_lk2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_lk2.Border.RightColor = System.Drawing.Color.Black
        Me.P_lk2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_lk2.Border.TopColor = System.Drawing.Color.Black
        Me.P_lk2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P_lk2.Height = 0.1458333!
        Me.P_lk2.HyperLink = Nothing
        Me.P_lk2.Left = 5.122204!
        Me.P_lk2.Name = "P_lk2"
        Me.P_lk2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.P_lk2.Text = "@@@@@"
        Me.P_lk2.Top = 16.89824!
        Me.P_lk2.Width = 0.3517641!
        '
        'Label776
        '
        Me.Label776.Border.BottomColor = System.Drawing.Color.Black
        Me.Label776.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label776.Border.LeftColor = System.Drawing.Color.Black
        Me.Label776.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label776.Border.RightColor = System.Drawing.Color.Black
        Me.Label776.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label776.Border.TopColor = System.Drawing.Color.Black
        Me.Label776.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label776.Height = 0.1458333!
        Me.Label776.HyperLink = Nothing
        Me.Label776.Left = 4.393038!
        Me.Label776.Name = "Label776"
        Me.Label776.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label776.Text = "× 10"
        Me.Label776.Top = 16.65786!
        Me.Label776.Width = 0.414263!
        '
        'Label780
        '
        Me.Label780.Border.BottomColor = System.Drawing.Color.Black
        Me.Label780.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label780.Border.LeftColor = System.Drawing.Color.Black
        Me.Label780.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label780.Border.RightColor = System.Drawing.Color.Black
        Me.Label780.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label780.Border.TopColor = System.Drawing.Color.Black
        Me.Label780.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label780.Height = 0.1041666!
        Me.Label780.HyperLink = Nothing
        Me.Label780.Left = 4.714738!
        Me.Label780.Name = "Label780"
        Me.Label780.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label780.Text = "-3"
        Me.Label780.Top = 16.61618!
        Me.Label780.Width = 0.1354167!
        '
        'Label782
        '
        Me.Label782.Border.BottomColor = System.Drawing.Color.Black
        Me.Label782.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label782.Border.LeftColor = System.Drawing.Color.Black
        Me.Label782.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label782.Border.RightColor = System.Drawing.Color.Black
        Me.Label782.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label782.Border.TopColor = System.Drawing.Color.Black
        Me.Label782.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label782.Height = 0.1145833!
        Me.Label782.HyperLink = Nothing
        Me.Label782.Left = 4.881405!
        Me.Label782.Name = "Label782"
        Me.Label782.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label782.Text = "-3"
        Me.Label782.Top = 16.85576!
        Me.Label782.Width = 0.125!
        '
        'Label787
        '
        Me.Label787.Border.BottomColor = System.Drawing.Color.Black
        Me.Label787.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label787.Border.LeftColor = System.Drawing.Color.Black
        Me.Label787.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label787.Border.RightColor = System.Drawing.Color.Black
        Me.Label787.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label787.Border.TopColor = System.Drawing.Color.Black
        Me.Label787.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label787.Height = 0.1458333!
        Me.Label787.HyperLink = Nothing
        Me.Label787.Left = 4.559705!
        Me.Label787.Name = "Label787"
        Me.Label787.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label787.Text = "× 10"
        Me.Label787.Top = 16.89744!
        Me.Label787.Width = 0.4350964!
        '
        'Label789
        '
        Me.Label789.Border.BottomColor = System.Drawing.Color.Black
        Me.Label789.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label789.Border.LeftColor = System.Drawing.Color.Black
        Me.Label789.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label789.Border.RightColor = System.Drawing.Color.Black
        Me.Label789.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label789.Border.TopColor = System.Drawing.Color.Black
        Me.Label789.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label789.Height = 0.1458333!
        Me.Label789.HyperLink = Nothing
        Me.Label789.Left = 3.78166!
        Me.Label789.Name = "Label789"
        Me.Label789.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label789.Text = "uv "
        Me.Label789.Top = 17.29568!
        Me.Label789.Width = 0.298077!
        '
        'Label791
        '
        Me.Label791.Border.BottomColor = System.Drawing.Color.Black
        Me.Label791.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label791.Border.LeftColor = System.Drawing.Color.Black
        Me.Label791.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label791.Border.RightColor = System.Drawing.Color.Black
        Me.Label791.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label791.Border.TopColor = System.Drawing.Color.Black
        Me.Label791.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label791.Height = 0.1458333!
        Me.Label791.HyperLink = Nothing
        Me.Label791.Left = 3.81291!
        Me.Label791.Name = "Label791"
        Me.Label791.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label791.Text = "60"
        Me.Label791.Top = 17.46234!
        Me.Label791.Width = 0.2459936!
        '
        'Line213
        '
        Me.Line213.Border.BottomColor = System.Drawing.Color.Black
        Me.Line213.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line213.Border.LeftColor = System.Drawing.Color.Black
        Me.Line213.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line213.Border.RightColor = System.Drawing.Color.Black
        Me.Line213.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line213.Border.TopColor = System.Drawing.Color.Black
        Me.Line213.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line213.Height = 0!
        Me.Line213.Left = 3.744587!
        Me.Line213.LineWeight = 1.0!
        Me.Line213.Name = "Line213"
        Me.Line213.Top = 17.44488!
        Me.Line213.Width = 0.4042411!
        Me.Line213.X1 = 3.744587!
        Me.Line213.X2 = 4.148828!
        Me.Line213.Y1 = 17.44488!
        Me.Line213.Y2 = 17.44488!
        '
        'Label793
        '
        Me.Label793.Border.BottomColor = System.Drawing.Color.Black
        Me.Label793.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label793.Border.LeftColor = System.Drawing.Color.Black
        Me.Label793.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label793.Border.RightColor = System.Drawing.Color.Black
        Me.Label793.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label793.Border.TopColor = System.Drawing.Color.Black
        Me.Label793.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label793.Height = 0.1458333!
        Me.Label793.HyperLink = Nothing
        Me.Label793.Left = 4.156661!
        Me.Label793.Name = "Label793"
        Me.Label793.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label793.Text = ")} ="
        Me.Label793.Top = 17.39984!
        Me.Label793.Width = 0.329327!
        '
        'I_uv
        '
        Me.I_uv.Border.BottomColor = System.Drawing.Color.Black
        Me.I_uv.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.I_uv.Border.LeftColor = System.Drawing.Color.Black
    End Sub
    
End Class
