Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ' メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    ' Active Reports デザイナを使用して変更できます。
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Label331.Name = "Label331"
        Me.Label331.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label331.Text = ")"
        Me.Label331.Top = 24.5243!
        Me.Label331.Width = 0.08413538!
        '
        'Label332
        '
        Me.Label332.Border.BottomColor = System.Drawing.Color.Black
        Me.Label332.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.LeftColor = System.Drawing.Color.Black
        Me.Label332.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.RightColor = System.Drawing.Color.Black
        Me.Label332.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Border.TopColor = System.Drawing.Color.Black
        Me.Label332.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label332.Height = 0.1458333!
        Me.Label332.HyperLink = Nothing
        Me.Label332.Left = 3.822258!
        Me.Label332.Name = "Label332"
        Me.Label332.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label332.Text = "⊿e "
        Me.Label332.Top = 24.56249!
        Me.Label332.Width = 0.2264965!
        '
        'Line81
        '
        Me.Line81.Border.BottomColor = System.Drawing.Color.Black
        Me.Line81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.LeftColor = System.Drawing.Color.Black
        Me.Line81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.RightColor = System.Drawing.Color.Black
        Me.Line81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.TopColor = System.Drawing.Color.Black
        Me.Line81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 2.17167!
        Me.Line81.LineWeight = 1.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Top = 24.84765!
        Me.Line81.Width = 3.497621!
        Me.Line81.X1 = 2.17167!
        Me.Line81.X2 = 5.669291!
        Me.Line81.Y1 = 24.84765!
        Me.Line81.Y2 = 24.84765!
        '
        'Line82
        '
        Me.Line82.Border.BottomColor = System.Drawing.Color.Black
        Me.Line82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.LeftColor = System.Drawing.Color.Black
        Me.Line82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.RightColor = System.Drawing.Color.Black
        Me.Line82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.TopColor = System.Drawing.Color.Black
        Me.Line82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Height = 0.3125!
        Me.Line82.Left = 2.077724!
        Me.Line82.LineWeight = 1.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Top = 24.84748!
        Me.Line82.Width = 0.09375!
        Me.Line82.X1 = 2.171474!
        Me.Line82.X2 = 2.077724!
        Me.Line82.Y1 = 24.84748!
        Me.Line82.Y2 = 25.15998!
        '
        'Line83
        '
        Me.Line83.Border.BottomColor = System.Drawing.Color.Black
        Me.Line83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.LeftColor = System.Drawing.Color.Black
        Me.Line83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.RightColor = System.Drawing.Color.Black
        Me.Line83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.TopColor = System.Drawing.Color.Black
        Me.Line83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Height = 0.04166985!
        Me.Line83.Left = 2.0621!
        Me.Line83.LineWeight = 1.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Top = 25.12353!
        Me.Line83.Width = 0.015625!
        Me.Line83.X1 = 2.0621!
        Me.Line83.X2 = 2.077725!
        Me.Line83.Y1 = 25.12353!
        Me.Line83.Y2 = 25.1652!
        '
        'Line84
        '
        Me.Line84.Border.BottomColor = System.Drawing.Color.Black
        Me.Line84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.LeftColor = System.Drawing.Color.Black
        Me.Line84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.RightColor = System.Drawing.Color.Black
        Me.Line84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.TopColor = System.Drawing.Color.Black
        Me.Line84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Height = 0.02371025!
        Me.Line84.Left = 2.050483!
        Me.Line84.LineWeight = 1.0!
        Me.Line84.Name = "Line84"
        Me.Line84.Top = 25.12185!
        Me.Line84.Width = 0.01264095!
        Me.Line84.X1 = 2.050483!
        Me.Line84.X2 = 2.063124!
        Me.Line84.Y1 = 25.14556!
        Me.Line84.Y2 = 25.12185!
        '
        'Label333
        '
        Me.Label333.Border.BottomColor = System.Drawing.Color.Black
        Me.Label333.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.LeftColor = System.Drawing.Color.Black
        Me.Label333.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.RightColor = System.Drawing.Color.Black
        Me.Label333.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Border.TopColor = System.Drawing.Color.Black
        Me.Label333.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label333.Height = 0.1458333!
        Me.Label333.HyperLink = Nothing
        Me.Label333.Left = 0.9819806!
        Me.Label333.Name = "Label333"
        Me.Label333.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label333.Text = "    ="
        Me.Label333.Top = 24.94443!
        Me.Label333.Width = 0.407052!
        '
        'Line85
        '
        Me.Line85.Border.BottomColor = System.Drawing.Color.Black
        Me.Line85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.LeftColor = System.Drawing.Color.Black
        Me.Line85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.RightColor = System.Drawing.Color.Black
        Me.Line85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.TopColor = System.Drawing.Color.Black
        Me.Line85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Height = 0.0!
        Me.Line85.Left = 1.416667!
        Me.Line85.LineWeight = 1.0!
        Me.Line85.Name = "Line85"
        Me.Line85.Top = 25.02777!
        Me.Line85.Width = 0.197916!
        Me.Line85.X1 = 1.416667!
        Me.Line85.X2 = 1.614583!
        Me.Line85.Y1 = 25.02777!
        Me.Line85.Y2 = 25.02777!
        '
        'Label334
        '
        Me.Label334.Border.BottomColor = System.Drawing.Color.Black
        Me.Label334.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.LeftColor = System.Drawing.Color.Black
        Me.Label334.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.RightColor = System.Drawing.Color.Black
        Me.Label334.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Border.TopColor = System.Drawing.Color.Black
        Me.Label334.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label334.Height = 0.1458333!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.471564!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label334.Text = "1"
        Me.Label334.Top = 24.8611!
        Me.Label334.Width = 0.08413538!
        '
        'Label335
        '
        Me.Label335.Border.BottomColor = System.Drawing.Color.Black
        Me.Label335.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label335.Border.LeftColor = System.Drawing.Color.Black
        Me.Label335.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label335.Border.RightColor = System.Drawing.Color.Black
        Me.Label335.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label335.Border.TopColor = System.Drawing.Color.Black
        Me.Label335.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label335.Height = 0.1458333!
        Me.Label335.HyperLink = Nothing
        Me.Label335.Left = 1.471564!
        Me.Label335.Name = "Label335"
        Me.Label335.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label335.Text = "2"
        Me.Label335.Top = 25.05902!
        Me.Label335.Width = 0.08413538!
        '
        'Label336
        '
        Me.Label336.Border.BottomColor = System.Drawing.Color.Black
        Me.Label336.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label336.Border.LeftColor = System.Drawing.Color.Black
        Me.Label336.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label336.Border.RightColor = System.Drawing.Color.Black
        Me.Label336.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label336.Border.TopColor = System.Drawing.Color.Black
        Me.Label336.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label336.Height = 0.28125!
        Me.Label336.HyperLink = Nothing
        Me.Label336.Left = 1.648647!
        Me.Label336.Name = "Label336"
        Me.Label336.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label336.Text = "{"
        Me.Label336.Top = 24.91318!
        Me.Label336.Width = 0.1153854!
        '
        'Label337
        '
        Me.Label337.Border.BottomColor = System.Drawing.Color.Black
        Me.Label337.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label337.Border.LeftColor = System.Drawing.Color.Black
        Me.Label337.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label337.Border.RightColor = System.Drawing.Color.Black
        Me.Label337.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label337.Border.TopColor = System.Drawing.Color.Black
        Me.Label337.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label337.Height = 0.1458333!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 1.773647!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label337.Text = "1 +"
        Me.Label337.Top = 24.95485!
        Me.Label337.Width = 0.250802!
        '
        'Label338
        '
        Me.Label338.Border.BottomColor = System.Drawing.Color.Black
        Me.Label338.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label338.Border.LeftColor = System.Drawing.Color.Black
        Me.Label338.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label338.Border.RightColor = System.Drawing.Color.Black
        Me.Label338.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label338.Border.TopColor = System.Drawing.Color.Black
        Me.Label338.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label338.Height = 0.1458333!
        Me.Label338.HyperLink = Nothing
        Me.Label338.Left = 2.148647!
        Me.Label338.Name = "Label338"
        Me.Label338.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label338.Text = "1 +"
        Me.Label338.Top = 24.95914!
        Me.Label338.Width = 0.250802!
        '
        'Line86
        '
        Me.Line86.Border.BottomColor = System.Drawing.Color.Black
        Me.Line86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.LeftColor = System.Drawing.Color.Black
        Me.Line86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.RightColor = System.Drawing.Color.Black
        Me.Line86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.TopColor = System.Drawing.Color.Black
        Me.Line86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Height = 0.0!
        Me.Line86.Left = 2.775225!
        Me.Line86.LineWeight = 1.0!
        Me.Line86.Name = "Line86"
        Me.Line86.Top = 25.0327!
        Me.Line86.Width = 1.997989!
        Me.Line86.X1 = 2.775225!
        Me.Line86.X2 = 4.773214!
        Me.Line86.Y1 = 25.0327!
        Me.Line86.Y2 = 25.0327!
        '
        'Label339
        '
        Me.Label339.Border.BottomColor = System.Drawing.Color.Black
        Me.Label339.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label339.Border.LeftColor = System.Drawing.Color.Black
        Me.Label339.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label339.Border.RightColor = System.Drawing.Color.Black
        Me.Label339.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label339.Border.TopColor = System.Drawing.Color.Black
        Me.Label339.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label339.Height = 0.1458333!
        Me.Label339.HyperLink = Nothing
        Me.Label339.Left = 3.654775!
        Me.Label339.Name = "Label339"
        Me.Label339.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label339.Text = "3"
        Me.Label339.Top = 24.87458!
        Me.Label339.Width = 0.250802!
        '
        'Label340
        '
        Me.Label340.Border.BottomColor = System.Drawing.Color.Black
        Me.Label340.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label340.Border.LeftColor = System.Drawing.Color.Black
        Me.Label340.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label340.Border.RightColor = System.Drawing.Color.Black
        Me.Label340.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label340.Border.TopColor = System.Drawing.Color.Black
        Me.Label340.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label340.Height = 0.1458333!
        Me.Label340.HyperLink = Nothing
        Me.Label340.Left = 2.806329!
        Me.Label340.Name = "Label340"
        Me.Label340.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label340.Text = "8 ×"
        Me.Label340.Top = 25.07312!
        Me.Label340.Width = 0.286954!
        '
        'Label343
        '
        Me.Label343.Border.BottomColor = System.Drawing.Color.Black
        Me.Label343.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label343.Border.LeftColor = System.Drawing.Color.Black
        Me.Label343.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label343.Border.RightColor = System.Drawing.Color.Black
        Me.Label343.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label343.Border.TopColor = System.Drawing.Color.Black
        Me.Label343.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label343.Height = 0.28125!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 5.631286!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label343.Text = "}"
        Me.Label343.Top = 24.90972!
        Me.Label343.Width = 0.1153854!
        '
        'Label344
        '
        Me.Label344.Border.BottomColor = System.Drawing.Color.Black
        Me.Label344.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label344.Border.LeftColor = System.Drawing.Color.Black
        Me.Label344.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label344.Border.RightColor = System.Drawing.Color.Black
        Me.Label344.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label344.Border.TopColor = System.Drawing.Color.Black
        Me.Label344.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label344.Height = 0.2430555!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 2.391704!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label344.Text = "("
        Me.Label344.Top = 24.90624!
        Me.Label344.Width = 0.1153854!
        '
        'Label345
        '
        Me.Label345.Border.BottomColor = System.Drawing.Color.Black
        Me.Label345.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label345.Border.LeftColor = System.Drawing.Color.Black
        Me.Label345.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label345.Border.RightColor = System.Drawing.Color.Black
        Me.Label345.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label345.Border.TopColor = System.Drawing.Color.Black
        Me.Label345.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label345.Height = 0.1458333!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 2.513231!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label345.Text = "1 +"
        Me.Label345.Top = 24.95914!
        Me.Label345.Width = 0.250802!
        '
        'Label346
        '
        Me.Label346.Border.BottomColor = System.Drawing.Color.Black
        Me.Label346.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label346.Border.LeftColor = System.Drawing.Color.Black
        Me.Label346.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label346.Border.RightColor = System.Drawing.Color.Black
        Me.Label346.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label346.Border.TopColor = System.Drawing.Color.Black
        Me.Label346.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label346.Height = 0.2430555!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.801424!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label346.Text = ")"
        Me.Label346.Top = 24.91666!
        Me.Label346.Width = 0.08413538!
        '
        'h_i_dele
        '
        Me.h_i_dele.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_dele.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_dele.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_dele.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_dele.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_dele.Height = 0.1456693!
        Me.h_i_dele.HyperLink = Nothing
        Me.h_i_dele.Left = 5.041008!
        Me.h_i_dele.Name = "h_i_dele"
        Me.h_i_dele.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_dele.Text = "h_i_dele"
        Me.h_i_dele.Top = 24.96527!
        Me.h_i_dele.Width = 0.5708662!
        '
        'h_i_s2
        '
        Me.h_i_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_s2.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_s2.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_s2.Height = 0.1458333!
        Me.h_i_s2.HyperLink = Nothing
        Me.h_i_s2.Left = 3.108412!
        Me.h_i_s2.Name = "h_i_s2"
        Me.h_i_s2.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_s2.Text = "h_i_s2"
        Me.h_i_s2.Top = 25.06964!
        Me.h_i_s2.Width = 0.3807039!
        '
        'Label341
        '
        Me.Label341.Border.BottomColor = System.Drawing.Color.Black
        Me.Label341.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label341.Border.LeftColor = System.Drawing.Color.Black
        Me.Label341.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label341.Border.RightColor = System.Drawing.Color.Black
        Me.Label341.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label341.Border.TopColor = System.Drawing.Color.Black
        Me.Label341.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label341.Height = 0.1145833!
        Me.Label341.HyperLink = Nothing
        Me.Label341.Left = 3.478163!
        Me.Label341.Name = "Label341"
        Me.Label341.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label341.Text = "2"
        Me.Label341.Top = 25.04177!
        Me.Label341.Width = 0.07291671!
        '
        'Label342
        '
        Me.Label342.Border.BottomColor = System.Drawing.Color.Black
        Me.Label342.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label342.Border.LeftColor = System.Drawing.Color.Black
        Me.Label342.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label342.Border.RightColor = System.Drawing.Color.Black
        Me.Label342.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label342.Border.TopColor = System.Drawing.Color.Black
        Me.Label342.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label342.Height = 0.1458333!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 3.566745!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label342.Text = "× cos  ("
        Me.Label342.Top = 25.07659!
        Me.Label342.Width = 0.5925093!
        '
        'Label348
        '
        Me.Label348.Border.BottomColor = System.Drawing.Color.Black
        Me.Label348.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label348.Border.LeftColor = System.Drawing.Color.Black
        Me.Label348.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label348.Border.RightColor = System.Drawing.Color.Black
        Me.Label348.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label348.Border.TopColor = System.Drawing.Color.Black
        Me.Label348.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label348.Height = 0.1249999!
        Me.Label348.HyperLink = Nothing
        Me.Label348.Left = 3.968971!
        Me.Label348.Name = "Label348"
        Me.Label348.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label348.Text = "4"
        Me.Label348.Top = 25.06199!
        Me.Label348.Width = 0.07291671!
        '
        'h_i_arufa1
        '
        Me.h_i_arufa1.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_arufa1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_arufa1.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_arufa1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_arufa1.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_arufa1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_arufa1.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_arufa1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_arufa1.Height = 0.1458333!
        Me.h_i_arufa1.HyperLink = Nothing
        Me.h_i_arufa1.Left = 4.157022!
        Me.h_i_arufa1.Name = "h_i_arufa1"
        Me.h_i_arufa1.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_arufa1.Text = "h_i_arufa1"
        Me.h_i_arufa1.Top = 25.07659!
        Me.h_i_arufa1.Width = 0.4952873!
        '
        'Label350
        '
        Me.Label350.Border.BottomColor = System.Drawing.Color.Black
        Me.Label350.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label350.Border.LeftColor = System.Drawing.Color.Black
        Me.Label350.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label350.Border.RightColor = System.Drawing.Color.Black
        Me.Label350.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label350.Border.TopColor = System.Drawing.Color.Black
        Me.Label350.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label350.Height = 0.1458333!
        Me.Label350.HyperLink = Nothing
        Me.Label350.Left = 4.659062!
        Me.Label350.Name = "Label350"
        Me.Label350.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label350.Text = ")"
        Me.Label350.Top = 25.07291!
        Me.Label350.Width = 0.07719093!
        '
        'Label351
        '
        Me.Label351.Border.BottomColor = System.Drawing.Color.Black
        Me.Label351.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label351.Border.LeftColor = System.Drawing.Color.Black
        Me.Label351.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label351.Border.RightColor = System.Drawing.Color.Black
        Me.Label351.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label351.Border.TopColor = System.Drawing.Color.Black
        Me.Label351.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label351.Height = 0.1458333!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 5.778454!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label351.Text = "="
        Me.Label351.Top = 24.94605!
        Me.Label351.Width = 0.1017631!
        '
        'h_i_ee
        '
        Me.h_i_ee.Border.BottomColor = System.Drawing.Color.Black
        Me.h_i_ee.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_ee.Border.LeftColor = System.Drawing.Color.Black
        Me.h_i_ee.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_ee.Border.RightColor = System.Drawing.Color.Black
        Me.h_i_ee.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_ee.Border.TopColor = System.Drawing.Color.Black
        Me.h_i_ee.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.h_i_ee.Height = 0.1458333!
        Me.h_i_ee.HyperLink = Nothing
        Me.h_i_ee.Left = 5.886096!
        Me.h_i_ee.Name = "h_i_ee"
        Me.h_i_ee.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.h_i_ee.Text = "h_i_ee"
        Me.h_i_ee.Top = 24.94952!
        Me.h_i_ee.Width = 0.7927353!
        '
        'Label347
        '
        Me.Label347.Border.BottomColor = System.Drawing.Color.Black
        Me.Label347.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label347.Border.LeftColor = System.Drawing.Color.Black
        Me.Label347.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label347.Border.RightColor = System.Drawing.Color.Black
        Me.Label347.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label347.Border.TopColor = System.Drawing.Color.Black
        Me.Label347.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label347.Height = 0.1458333!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 0.7736473!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label347.Text = "ii) 支点変位による補正係数算出"
        Me.Label347.Top = 25.29166!
        Me.Label347.Width = 1.990385!
        '
        'Label349
        '
        Me.Label349.Border.BottomColor = System.Drawing.Color.Black
        Me.Label349.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label349.Border.LeftColor = System.Drawing.Color.Black
        Me.Label349.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label349.Border.RightColor = System.Drawing.Color.Black
        Me.Label349.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label349.Border.TopColor = System.Drawing.Color.Black
        Me.Label349.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label349.Height = 0.1458333!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 1.034064!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label349.Text = "⊿d ="
        Me.Label349.Top = 25.60068!
        Me.Label349.Width = 0.407052!
        '
        'Line87
        '
        Me.Line87.Border.BottomColor = System.Drawing.Color.Black
        Me.Line87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.LeftColor = System.Drawing.Color.Black
        Me.Line87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.RightColor = System.Drawing.Color.Black
        Me.Line87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.TopColor = System.Drawing.Color.Black
        Me.Line87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Height = 0.0!
        Me.Line87.Left = 1.438419!
        Me.Line87.LineWeight = 1.0!
        Me.Line87.Name = "Line87"
        Me.Line87.Top = 25.66812!
        Me.Line87.Width = 0.477156!
        Me.Line87.X1 = 1.438419!
        Me.Line87.X2 = 1.915575!
        Me.Line87.Y1 = 25.66812!
        Me.Line87.Y2 = 25.66812!
        '
        'Label352
        '
        Me.Label352.Border.BottomColor = System.Drawing.Color.Black
        Me.Label352.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label352.Border.LeftColor = System.Drawing.Color.Black
        Me.Label352.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label352.Border.RightColor = System.Drawing.Color.Black
        Me.Label352.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label352.Border.TopColor = System.Drawing.Color.Black
        Me.Label352.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label352.Height = 0.1458333!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 1.551424!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label352.Text = "⊿ℓ "
        Me.Label352.Top = 25.5!
        Me.Label352.Width = 0.2612187!
        '
        'Label353
        '
        Me.Label353.Border.BottomColor = System.Drawing.Color.Black
        Me.Label353.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label353.Border.LeftColor = System.Drawing.Color.Black
        Me.Label353.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label353.Border.RightColor = System.Drawing.Color.Black
        Me.Label353.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label353.Border.TopColor = System.Drawing.Color.Black
        Me.Label353.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label353.Height = 0.1458333!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 1.613925!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label353.Text = "ℓ "
        Me.Label353.Top = 25.68749!
        Me.Label353.Width = 0.1778854!
        '
        'Label354
        '
        Me.Label354.Border.BottomColor = System.Drawing.Color.Black
        Me.Label354.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label354.Border.LeftColor = System.Drawing.Color.Black
        Me.Label354.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label354.Border.RightColor = System.Drawing.Color.Black
        Me.Label354.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label354.Border.TopColor = System.Drawing.Color.Black
        Me.Label354.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label354.Height = 0.1145833!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 1.770032!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label354.Text = "0"
        Me.Label354.Top = 25.53953!
        Me.Label354.Width = 0.07291671!
        '
        'Label355
        '
        Me.Label355.Border.BottomColor = System.Drawing.Color.Black
        Me.Label355.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label355.Border.LeftColor = System.Drawing.Color.Black
        Me.Label355.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label355.Border.RightColor = System.Drawing.Color.Black
        Me.Label355.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label355.Border.TopColor = System.Drawing.Color.Black
        Me.Label355.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label355.Height = 0.1145833!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 1.679754!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label355.Text = "0"
        Me.Label355.Top = 25.72702!
        Me.Label355.Width = 0.07291671!
        '
        'Label356
        '
        Me.Label356.Border.BottomColor = System.Drawing.Color.Black
        Me.Label356.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label356.Border.LeftColor = System.Drawing.Color.Black
        Me.Label356.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label356.Border.RightColor = System.Drawing.Color.Black
        Me.Label356.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label356.Border.TopColor = System.Drawing.Color.Black
        Me.Label356.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label356.Height = 0.1458333!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 1.961147!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label356.Text = "="
        Me.Label356.Top = 25.59374!
        Me.Label356.Width = 0.1292743!
        '
        'Line88
        '
        Me.Line88.Border.BottomColor = System.Drawing.Color.Black
        Me.Line88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.LeftColor = System.Drawing.Color.Black
        Me.Line88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.RightColor = System.Drawing.Color.Black
        Me.Line88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.TopColor = System.Drawing.Color.Black
        Me.Line88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Height = 0.0!
        Me.Line88.Left = 2.098141!
        Me.Line88.LineWeight = 1.0!
        Me.Line88.Name = "Line88"
        Me.Line88.Top = 25.66117!
        Me.Line88.Width = 0.6334062!
        Me.Line88.X1 = 2.098141!
        Me.Line88.X2 = 2.731547!
        Me.Line88.Y1 = 25.66117!
        Me.Line88.Y2 = 25.66117!
        '
        'ii_2_dl1
        '
        Me.ii_2_dl1.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_2_dl1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_dl1.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_2_dl1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_dl1.Border.RightColor = System.Drawing.Color.Black
        Me.ii_2_dl1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_dl1.Border.TopColor = System.Drawing.Color.Black
        Me.ii_2_dl1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_dl1.Height = 0.1458333!
        Me.ii_2_dl1.HyperLink = Nothing
        Me.ii_2_dl1.Left = 2.190314!
        Me.ii_2_dl1.Name = "ii_2_dl1"
        Me.ii_2_dl1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_2_dl1.Text = "ii_2_dl1"
        Me.ii_2_dl1.Top = 25.50347!
        Me.ii_2_dl1.Width = 0.407052!
        '
        'ii_2_l3
        '
        Me.ii_2_l3.Border.BottomColor = System.Drawing.Color.Black
        Me.ii_2_l3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_l3.Border.LeftColor = System.Drawing.Color.Black
        Me.ii_2_l3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_l3.Border.RightColor = System.Drawing.Color.Black
        Me.ii_2_l3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_l3.Border.TopColor = System.Drawing.Color.Black
        Me.ii_2_l3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ii_2_l3.Height = 0.1458333!
        Me.ii_2_l3.HyperLink = Nothing
        Me.ii_2_l3.Left = 2.197258!
        Me.ii_2_l3.Name = "ii_2_l3"
        Me.ii_2_l3.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ii_2_l3.Text = "ii_2_l3"
        Me.ii_2_l3.Top = 25.68402!
        Me.ii_2_l3.Width = 0.407052!
        '
        'Label357
        '
        Me.Label357.Border.BottomColor = System.Drawing.Color.Black
        Me.Label357.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label357.Border.LeftColor = System.Drawing.Color.Black
        Me.Label357.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label357.Border.RightColor = System.Drawing.Color.Black
        Me.Label357.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label357.Border.TopColor = System.Drawing.Color.Black
    End Sub

End Class
