Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.Label262.Height = 0.1249999!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 2.455926!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label262.Text = "-3"
        Me.Label262.Top = 18.54086!
        Me.Label262.Width = 0.1354167!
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
        Me.a_2_l5.Left = 2.773647!
        Me.a_2_l5.Name = "a_2_l5"
        Me.a_2_l5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_2_l5.Text = "a_2_l5"
        Me.a_2_l5.Top = 18.58333!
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
        Me.Label263.Left = 3.205539!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label263.Text = "="
        Me.Label263.Top = 18.58494!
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
        Me.a_2_wssaku.Left = 3.377814!
        Me.a_2_wssaku.Name = "a_2_wssaku"
        Me.a_2_wssaku.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_2_wssaku.Text = "a_2_wssaku"
        Me.a_2_wssaku.Top = 18.58333!
        Me.a_2_wssaku.Width = 0.5737187!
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
        Me.Label265.Left = 0.6486473!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label265.Text = "b)風荷重のみによる主索高支持点張力"
        Me.Label265.Top = 18.78124!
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
        Me.Label266.Left = 0.7736473!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label266.Text = "T  =  W ・ φ  ="
        Me.Label266.Top = 18.96874!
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
        Me.Label267.Left = 0.8741991!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label267.Text = "0"
        Me.Label267.Top = 19.02564!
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
        Me.Label268.Left = 1.603365!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label268.Text = "0"
        Me.Label268.Top = 19.01522!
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
        Me.b_2_wssaku.Left = 1.846564!
        Me.b_2_wssaku.Name = "b_2_wssaku"
        Me.b_2_wssaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_wssaku.Text = "b_2_wssaku"
        Me.b_2_wssaku.Top = 18.96874!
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
        Me.Label270.Left = 2.252814!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label270.Text = " ×"
        Me.Label270.Top = 18.96874!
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
        Me.b_2_faio.Left = 2.502814!
        Me.b_2_faio.Name = "b_2_faio"
        Me.b_2_faio.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_faio.Text = "b_2_faio"
        Me.b_2_faio.Top = 18.96874!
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
        Me.Label272.Left = 2.940314!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label272.Text = "="
        Me.Label272.Top = 18.96874!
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
        Me.b_2_twsaku.Left = 3.096564!
        Me.b_2_twsaku.Name = "b_2_twsaku"
        Me.b_2_twsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.b_2_twsaku.Text = "b_2_twsaku"
        Me.b_2_twsaku.Top = 18.96874!
        Me.b_2_twsaku.Width = 1.032052!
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
        Me.Label269.Left = 0.6486473!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label269.Text = "c)荷重比"
        Me.Label269.Top = 19.25!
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
        Me.Label271.Left = 0.784064!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label271.Text = "n ="
        Me.Label271.Top = 19.51041!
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
        Me.PageBreak4.Top = 19.17708!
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
        Me.Line12.Left = 1.645833!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 19.58333!
        Me.Line12.Width = 0.572917!
        Me.Line12.X1 = 1.645833!
        Me.Line12.X2 = 2.21875!
        Me.Line12.Y1 = 19.58333!
        Me.Line12.Y2 = 19.58333!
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
        Me.c_2_psaku.Left = 1.690314!
        Me.c_2_psaku.Name = "c_2_psaku"
        Me.c_2_psaku.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_psaku.Text = "c_2_psaku"
        Me.c_2_psaku.Top = 19.41666!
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
        Me.c_2_wssaku.Left = 1.679897!
        Me.c_2_wssaku.Name = "c_2_wssaku"
        Me.c_2_wssaku.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_wssaku.Text = "c_2_wssaku"
        Me.c_2_wssaku.Top = 19.61458!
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
        Me.Label276.Left = 2.309705!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label276.Text = "="
        Me.Label276.Top = 19.51203!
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
        Me.c_2_nsaku.Left = 2.481981!
        Me.c_2_nsaku.Name = "c_2_nsaku"
        Me.c_2_nsaku.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_2_nsaku.Text = "c_2_nsaku"
        Me.c_2_nsaku.Top = 19.51041!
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
        Me.Label273.Left = 0.6486473!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label273.Text = "d) 垂下比当値係数"
        Me.Label273.Top = 19.85416!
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
        Me.Line13.Left = 1.03125!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 19.57292!
        Me.Line13.Width = 0.364583!
        Me.Line13.X1 = 1.03125!
        Me.Line13.X2 = 1.395833!
        Me.Line13.Y1 = 19.57292!
        Me.Line13.Y2 = 19.57292!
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
        Me.Label275.Left = 1.096564!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label275.Text = "P"
        Me.Label275.Top = 19.41666!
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
        Me.Label277.Left = 1.096564!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label277.Text = "W"
        Me.Label277.Top = 19.59375!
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
        Me.Label278.Left = 1.419481!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label278.Text = "="
        Me.Label278.Top = 19.5!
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
        Me.Label279.Left = 0.784064!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label279.Text = "Z  ="
        Me.Label279.Top = 20.13541!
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
        Me.Label280.Left = 0.8846157!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label280.Text = "1"
        Me.Label280.Top = 20.18189!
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
        Me.Line14.Left = 1.15625!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 20.19792!
        Me.Line14.Width = 1.072917!
        Me.Line14.X1 = 1.15625!
        Me.Line14.X2 = 2.229167!
        Me.Line14.Y1 = 20.19792!
        Me.Line14.Y2 = 20.19792!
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
        Me.Line22.Left = 1.171473!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 20.22597!
        Me.Line22.Width = 0.0625!
        Me.Line22.X1 = 1.233973!
        Me.Line22.X2 = 1.171473!
        Me.Line22.Y1 = 20.22597!
        Me.Line22.Y2 = 20.38222!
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
        Me.Line59.Left = 1.23417!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 20.22613!
        Me.Line59.Width = 0.8417411!
        Me.Line59.X1 = 1.23417!
        Me.Line59.X2 = 2.075911!
        Me.Line59.Y1 = 20.22613!
        Me.Line59.Y2 = 20.22613!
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
        Me.Line60.Left = 1.15585!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 20.33534!
        Me.Line60.Width = 0.015625!
        Me.Line60.X1 = 1.15585!
        Me.Line60.X2 = 1.171475!
        Me.Line60.Y1 = 20.33534!
        Me.Line60.Y2 = 20.37701!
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
        Me.Line61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Height = 0.02371025!
        Me.Line61.Left = 1.144232!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 20.33366!
        Me.Line61.Width = 0.01264191!
        Me.Line61.X1 = 1.144232!
        Me.Line61.X2 = 1.156874!
        Me.Line61.Y1 = 20.35737!
        Me.Line61.Y2 = 20.33366!
        '
        'Label281
        '
        Me.Label281.Border.BottomColor = System.Drawing.Color.Black
        Me.Label281.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.LeftColor = System.Drawing.Color.Black
        Me.Label281.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.RightColor = System.Drawing.Color.Black
        Me.Label281.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.TopColor = System.Drawing.Color.Black
        Me.Label281.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Height = 0.1458333!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 1.273647!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label281.Text = "1 + 3n + 3n "
        Me.Label281.Top = 20.26041!
        Me.Label281.Width = 0.9174687!
        '
        'Label282
        '
        Me.Label282.Border.BottomColor = System.Drawing.Color.Black
        Me.Label282.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.LeftColor = System.Drawing.Color.Black
        Me.Label282.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.RightColor = System.Drawing.Color.Black
        Me.Label282.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.TopColor = System.Drawing.Color.Black
        Me.Label282.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Height = 0.1354166!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 1.99599!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label282.Text = "2"
        Me.Label282.Top = 20.24118!
        Me.Label282.Width = 0.09375004!
        '
        'Label283
        '
        Me.Label283.Border.BottomColor = System.Drawing.Color.Black
        Me.Label283.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.LeftColor = System.Drawing.Color.Black
        Me.Label283.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.RightColor = System.Drawing.Color.Black
        Me.Label283.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.TopColor = System.Drawing.Color.Black
        Me.Label283.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Height = 0.1458333!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 1.273647!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label283.Text = "1 + n"
        Me.Label283.Top = 20.04166!
        Me.Label283.Width = 0.9174687!
        '
        'Label284
        '
        Me.Label284.Border.BottomColor = System.Drawing.Color.Black
        Me.Label284.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.LeftColor = System.Drawing.Color.Black
        Me.Label284.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.RightColor = System.Drawing.Color.Black
        Me.Label284.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.TopColor = System.Drawing.Color.Black
        Me.Label284.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Height = 0.1458333!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 2.288872!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label284.Text = "="
        Me.Label284.Top = 20.12661!
        Me.Label284.Width = 0.1017631!
        '
        'Line62
        '
        Me.Line62.Border.BottomColor = System.Drawing.Color.Black
        Me.Line62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.LeftColor = System.Drawing.Color.Black
        Me.Line62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.RightColor = System.Drawing.Color.Black
        Me.Line62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.TopColor = System.Drawing.Color.Black
        Me.Line62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Height = 0!
        Me.Line62.Left = 2.447917!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 20.17708!
        Me.Line62.Width = 2.302083!
        Me.Line62.X1 = 2.447917!
        Me.Line62.X2 = 4.75!
        Me.Line62.Y1 = 20.17708!
        Me.Line62.Y2 = 20.17708!
        '
        'Line63
        '
        Me.Line63.Border.BottomColor = System.Drawing.Color.Black
        Me.Line63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.LeftColor = System.Drawing.Color.Black
        Me.Line63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.RightColor = System.Drawing.Color.Black
        Me.Line63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.TopColor = System.Drawing.Color.Black
        Me.Line63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Height = 0.15625!
        Me.Line63.Left = 2.46314!
        Me.Line63.LineWeight = 1.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Top = 20.20513!
        Me.Line63.Width = 0.0625!
        Me.Line63.X1 = 2.52564!
        Me.Line63.X2 = 2.46314!
        Me.Line63.Y1 = 20.20513!
        Me.Line63.Y2 = 20.36138!
        '
        'Line64
        '
        Me.Line64.Border.BottomColor = System.Drawing.Color.Black
        Me.Line64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.LeftColor = System.Drawing.Color.Black
        Me.Line64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.RightColor = System.Drawing.Color.Black
        Me.Line64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.TopColor = System.Drawing.Color.Black
        Me.Line64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Height = 0!
        Me.Line64.Left = 2.525837!
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Top = 20.2053!
        Me.Line64.Width = 2.12299!
        Me.Line64.X1 = 2.525837!
        Me.Line64.X2 = 4.648827!
        Me.Line64.Y1 = 20.2053!
        Me.Line64.Y2 = 20.2053!
        '
        'Line65
        '
        Me.Line65.Border.BottomColor = System.Drawing.Color.Black
        Me.Line65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.LeftColor = System.Drawing.Color.Black
        Me.Line65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
