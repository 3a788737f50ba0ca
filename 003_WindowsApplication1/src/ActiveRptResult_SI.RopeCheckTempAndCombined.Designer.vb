Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。コード エディタを使って変更しないで
    '
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.Label390.Border.LeftColor = System.Drawing.Color.Black
        Me.Label390.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Border.RightColor = System.Drawing.Color.Black
        Me.Label390.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Border.TopColor = System.Drawing.Color.Black
        Me.Label390.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label390.Height = 0.1249999!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 3.012883!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label390.Text = "4"
        Me.Label390.Top = 26.77441!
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
        Me.Label391.Left = 2.631286!
        Me.Label391.Name = "Label391"
        Me.Label391.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label391.Text = "3"
        Me.Label391.Top = 26.58068!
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
        Me.Label392.Left = 3.759758!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label392.Text = "× 11 × 10  ×"
        Me.Label392.Top = 26.66666!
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
        Me.iii_2_s2.Left = 2.162536!
        Me.iii_2_s2.Name = "iii_2_s2"
        Me.iii_2_s2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_s2.Text = "iii_2_s2"
        Me.iii_2_s2.Top = 26.79248!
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
        Me.Label394.Left = 0.752814!
        Me.Label394.Name = "Label394"
        Me.Label394.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label394.Text = "iii) 温度変化による補正係数算出"
        Me.Label394.Top = 26.0!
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
        Me.Label395.Left = 2.617398!
        Me.Label395.Name = "Label395"
        Me.Label395.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label395.Text = "× cos ("
        Me.Label395.Top = 26.78901!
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
        Me.Label396.Left = 3.547953!
        Me.Label396.Name = "Label396"
        Me.Label396.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label396.Text = ")"
        Me.Label396.Top = 26.78901!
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
        Me.iii_2_arufa1.Left = 3.148648!
        Me.iii_2_arufa1.Name = "iii_2_arufa1"
        Me.iii_2_arufa1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_arufa1.Text = "iii_2_arufa1"
        Me.iii_2_arufa1.Top = 26.79167!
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
        Me.Label393.Height = 0.1145833!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 4.464272!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label393.Text = "-6"
        Me.Label393.Top = 26.60427!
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
        Me.iii_2_c1.Left = 4.735453!
        Me.iii_2_c1.Name = "iii_2_c1"
        Me.iii_2_c1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_c1.Text = "iii_2_c1"
        Me.iii_2_c1.Top = 26.66666!
        Me.iii_2_c1.Width = 0.219552!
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
        Me.Label398.Left = 4.988925!
        Me.Label398.Name = "Label398"
        Me.Label398.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label398.Text = "="
        Me.Label398.Top = 26.67014!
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
        Me.iii_2_ET.Left = 5.093092!
        Me.iii_2_ET.Name = "iii_2_ET"
        Me.iii_2_ET.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iii_2_ET.Text = "iii_2_ET"
        Me.iii_2_ET.Top = 26.67014!
        Me.iii_2_ET.Width = 0.9591354!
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
        Me.d_2_zsaku.Left = 4.986788!
        Me.d_2_zsaku.Name = "d_2_zsaku"
        Me.d_2_zsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.d_2_zsaku.Text = "d_2_zsaku"
        Me.d_2_zsaku.Top = 20.09536!
        Me.d_2_zsaku.Width = 1.508013!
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
        Me.Label397.Left = 5.351372!
        Me.Label397.Name = "Label397"
        Me.Label397.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label397.Text = "="
        Me.Label397.Top = 21.33494!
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
        Me.f_2_ssaku3.Left = 5.528455!
        Me.f_2_ssaku3.Name = "f_2_ssaku3"
        Me.f_2_ssaku3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.f_2_ssaku3.Text = "f_2_ssaku3"
        Me.f_2_ssaku3.Top = 21.33494!
        Me.f_2_ssaku3.Width = 0.7371798!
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
        Me.h_i_dele2.Left = 4.167345!
        Me.h_i_dele2.Name = "h_i_dele2"
        Me.h_i_dele2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_dele2.Text = "h_i_dele2"
        Me.h_i_dele2.Top = 22.77244!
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
        Me.Label400.Left = 4.059706!
        Me.Label400.Name = "Label400"
        Me.Label400.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label400.Text = "="
        Me.Label400.Top = 22.76897!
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
        Me.PageBreak5.Top = 27.32291!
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
        Me.Label399.Left = 0.752814!
        Me.Label399.Name = "Label399"
        Me.Label399.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label399.Text = "iv) 合成補正係数"
        Me.Label399.Top = 27.40625!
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
        Me.Label401.Left = 1.009758!
        Me.Label401.Name = "Label401"
        Me.Label401.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label401.Text = "ε　 =　εe ・ εd ・ εt ="
        Me.Label401.Top = 27.65277!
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
        Me.iv_ε.Left = 2.794481!
        Me.iv_ε.Name = "iv_ε"
        Me.iv_ε.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.iv_ε.Text = "iv_ε"
        Me.iv_ε.Top = 27.65625!
        Me.iv_ε.Width = 4.032052!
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
        Me.Label402.Left = 0.6486473!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label402.Text = "i ) 補正後の高支持点張力"
        Me.Label402.Top = 27.90625!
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
        Me.Label403.Left = 1.009758!
        Me.Label403.Name = "Label403"
        Me.Label403.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label403.Text = "S  '  = S ・ Z ・ ε ="
        Me.Label403.Top = 28.16318!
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
        Me.Label404.Left = 1.096216!
        Me.Label404.Name = "Label404"
        Me.Label404.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label404.Text = "1"
        Me.Label404.Top = 28.20149!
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
        Me.Label405.Left = 1.8983!
        Me.Label405.Name = "Label405"
        Me.Label405.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label405.Text = "1"
        Me.Label405.Top = 28.20149!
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
        Me.i_s1.Left = 2.478508!
        Me.i_s1.Name = "i_s1"
        Me.i_s1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.i_s1.Text = "S  '  = S ・ Z ・ ε ="
        Me.i_s1.Top = 28.16318!
        Me.i_s1.Width = 4.021635!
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
        Me.Label407.Left = 1.009758!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label407.Text = "φ  ' ="
        Me.Label407.Top = 28.60068!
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
        Me.Label408.Left = 1.137883!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label408.Text = "1"
        Me.Label408.Top = 28.65982!
        Me.Label408.Width = 0.07291671!
        '
        'Line103
        '
        Me.Line103.Border.BottomColor = System.Drawing.Color.Black
        Me.Line103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line103.Border.LeftColor = System.Drawing.Color.Black
        Me.Line103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line103.Border.RightColor = System.Drawing.Color.Black
        Me.Line103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line103.Border.TopColor = System.Drawing.Color.Black
        Me.Line103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line103.Height = 0!
        Me.Line103.Left = 1.775837!
        Me.Line103.LineWeight = 1.0!
        Me.Line103.Name = "Line103"
        Me.Line103.Top = 28.44488!
        Me.Line103.Width = 1.216741!
        Me.Line103.X1 = 1.775837!
        Me.Line103.X2 = 2.992578!
        Me.Line103.Y1 = 28.44488!
        Me.Line103.Y2 = 28.44488!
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
        Me.Line104.Left = 1.71314!
        Me.Line104.LineWeight = 1.0!
        Me.Line104.Name = "Line104"
        Me.Line104.Top = 28.44471!
        Me.Line104.Width = 0.0625!
        Me.Line104.X1 = 1.77564!
        Me.Line104.X2 = 1.71314!
        Me.Line104.Y1 = 28.44471!
        Me.Line104.Y2 = 28.60096!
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
        Me.Line105.Left = 1.697517!
        Me.Line105.LineWeight = 1.0!
        Me.Line105.Name = "Line105"
        Me.Line105.Top = 28.55409!
        Me.Line105.Width = 0.015625!
        Me.Line105.X1 = 1.697517!
        Me.Line105.X2 = 1.713142!
        Me.Line105.Y1 = 28.55409!
        Me.Line105.Y2 = 28.59576!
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
        Me.Line106.Left = 1.685898!
        Me.Line106.LineWeight = 1.0!
        Me.Line106.Name = "Line106"
        Me.Line106.Top = 28.55241!
        Me.Line106.Width = 0.01264203!
        Me.Line106.X1 = 1.685898!
        Me.Line106.X2 = 1.69854!
        Me.Line106.Y1 = 28.57612!
        Me.Line106.Y2 = 28.55241!
        '
        'Line107
        '
        Me.Line107.Border.BottomColor = System.Drawing.Color.Black
        Me.Line107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line107.Border.LeftColor = System.Drawing.Color.Black
        Me.Line107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line107.Border.RightColor = System.Drawing.Color.Black
        Me.Line107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line107.Border.TopColor = System.Drawing.Color.Black
        Me.Line107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line107.Height = 0!
        Me.Line107.Left = 1.567504!
        Me.Line107.LineWeight = 1.0!
        Me.Line107.Name = "Line107"
        Me.Line107.Top = 32.3303!
        Me.Line107.Width = 0.789658!
        Me.Line107.X1 = 1.567504!
        Me.Line107.X2 = 2.357162!
        Me.Line107.Y1 = 32.3303!
        Me.Line107.Y2 = 32.3303!
        '
        'Line108
        '
        Me.Line108.Border.BottomColor = System.Drawing.Color.Black
        Me.Line108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line108.Border.LeftColor = System.Drawing.Color.Black
        Me.Line108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line108.Border.RightColor = System.Drawing.Color.Black
        Me.Line108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line108.Border.TopColor = System.Drawing.Color.Black
        Me.Line108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line108.Height = 0.15625!
        Me.Line108.Left = 1.504807!
        Me.Line108.LineWeight = 1.0!
        Me.Line108.Name = "Line108"
        Me.Line108.Top = 32.33013!
        Me.Line108.Width = 0.0625!
        Me.Line108.X1 = 1.567307!
        Me.Line108.X2 = 1.504807!
        Me.Line108.Y1 = 32.33013!
        Me.Line108.Y2 = 32.48638!
        '
        'Line113
        '
        Me.Line113.Border.BottomColor = System.Drawing.Color.Black
        Me.Line113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line113.Border.LeftColor = System.Drawing.Color.Black
        Me.Line113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line113.Border.RightColor = System.Drawing.Color.Black
        Me.Line113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line113.Border.TopColor = System.Drawing.Color.Black
        Me.Line113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line113.Height = 0.04166794!
        Me.Line113.Left = 1.489184!
        Me.Line113.LineWeight = 1.0!
        Me.Line113.Name = "Line113"
        Me.Line113.Top = 32.43951!
        Me.Line113.Width = 0.015625!
        Me.Line113.X1 = 1.489184!
        Me.Line113.X2 = 1.504809!
        Me.Line113.Y1 = 32.43951!
        Me.Line113.Y2 = 32.48118!
        '
        'Line114
        '
        Me.Line114.Border.BottomColor = System.Drawing.Color.Black
        Me.Line114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line114.Border.LeftColor = System.Drawing.Color.Black
        Me.Line114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line114.Border.RightColor = System.Drawing.Color.Black
        Me.Line114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line114.Border.TopColor = System.Drawing.Color.Black
        Me.Line114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line114.Height = 0.02370834!
        Me.Line114.Left = 1.477565!
        Me.Line114.LineWeight = 1.0!
        Me.Line114.Name = "Line114"
        Me.Line114.Top = 32.43783!
        Me.Line114.Width = 0.01264191!
        Me.Line114.X1 = 1.477565!
        Me.Line114.X2 = 1.490207!
        Me.Line114.Y1 = 32.46154!
        Me.Line114.Y2 = 32.43783!
        '
        'Line115
        '
        Me.Line115.Border.BottomColor = System.Drawing.Color.Black
        Me.Line115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line115.Border.LeftColor = System.Drawing.Color.Black
        Me.Line115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line115.Border.RightColor = System.Drawing.Color.Black
        Me.Line115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line115.Border.TopColor = System.Drawing.Color.Black
        Me.Line115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line115.Height = 0!
        Me.Line115.Left = 1.661254!
        Me.Line115.LineWeight = 1.0!
        Me.Line115.Name = "Line115"
        Me.Line115.Top = 28.65321!
        Me.Line115.Width = 1.435491!
        Me.Line115.X1 = 1.661254!
        Me.Line115.X2 = 3.096745!
        Me.Line115.Y1 = 28.65321!
        Me.Line115.Y2 = 28.65321!
        '
        'Label409
        '
        Me.Label409.Border.BottomColor = System.Drawing.Color.Black
        Me.Label409.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label409.Border.LeftColor = System.Drawing.Color.Black
        Me.Label409.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label409.Border.RightColor = System.Drawing.Color.Black
        Me.Label409.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label409.Border.TopColor = System.Drawing.Color.Black
        Me.Label409.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label409.Height = 0.1458333!
        Me.Label409.HyperLink = Nothing
        Me.Label409.Left = 1.801425!
        Me.Label409.Name = "Label409"
        Me.Label409.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label409.Text = "1 + (4S  ' + tanα)"
        Me.Label409.Top = 28.47916!
        Me.Label409.Width = 1.219552!
        '
        'Label410
        '
        Me.Label410.Border.BottomColor = System.Drawing.Color.Black
        Me.Label410.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label410.Border.LeftColor = System.Drawing.Color.Black
        Me.Label410.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label410.Border.RightColor = System.Drawing.Color.Black
        Me.Label410.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label410.Border.TopColor = System.Drawing.Color.Black
        Me.Label410.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label410.Height = 0.1249999!
        Me.Label410.HyperLink = Nothing
        Me.Label410.Left = 2.262883!
        Me.Label410.Name = "Label410"
        Me.Label410.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label410.Text = "1"
        Me.Label410.Top = 28.52441!
        Me.Label410.Width = 0.08333337!
        '
        'Label411
        '
        Me.Label411.Border.BottomColor = System.Drawing.Color.Black
        Me.Label411.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label411.Border.LeftColor = System.Drawing.Color.Black
        Me.Label411.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label411.Border.RightColor = System.Drawing.Color.Black
        Me.Label411.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label411.Border.TopColor = System.Drawing.Color.Black
        Me.Label411.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label411.Height = 0.1249999!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 3.012883!
        Me.Label411.Name = "Label411"
    End Sub

End Class
