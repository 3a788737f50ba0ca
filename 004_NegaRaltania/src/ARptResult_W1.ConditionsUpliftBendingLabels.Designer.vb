Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Height = 0.2362204!
        Me.TextBox7.Left = 0.9819552!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox7.Text = "丸太の許容せん断応力度 δs ・・・・・・・・・・・・・・"
        Me.TextBox7.Top = 2.608841!
        Me.TextBox7.Width = 3.873221!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Height = 0.2362204!
        Me.TextBox8.Left = 0.9819552!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox8.Text = "丸太の許容支圧応力度 δb ・・・・・・・・・・・・・・・"
        Me.TextBox8.Top = 2.845062!
        Me.TextBox8.Width = 3.873221!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Height = 0.2362205!
        Me.TextBox9.Left = 0.6299213!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox9.Text = "（3）丸太の仕様条件"
        Me.TextBox9.Top = 3.228346!
        Me.TextBox9.Width = 2.125984!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox13.CanGrow = False
        Me.TextBox13.Height = 0.2362204!
        Me.TextBox13.Left = 0.6299213!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox13.Text = "（4）根枷に加わる荷重条件"
        Me.TextBox13.Top = 4.330709!
        Me.TextBox13.Width = 2.125984!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Height = 0.2362204!
        Me.TextBox16.Left = 0.6299213!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox16.Text = "（5）根枷の埋設条件"
        Me.TextBox16.Top = 5.19685!
        Me.TextBox16.Width = 2.125984!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Height = 0.2362206!
        Me.TextBox19.Left = 0.9819551!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox19.Text = "根枷のワイヤ巻付け巾 bs：（4.ワイヤの巻付け巾の検討）を参照"
        Me.TextBox19.Top = 5.915929!
        Me.TextBox19.Width = 5.210958!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Height = 0.2362204!
        Me.TextBox20.Left = 0.6299213!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox20.Text = "（6）必要安全率"
        Me.TextBox20.Top = 6.299212!
        Me.TextBox20.Width = 2.125984!
        '
        'picFront
        '
        Me.picFront.Border.BottomColor = System.Drawing.Color.Black
        Me.picFront.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.LeftColor = System.Drawing.Color.Black
        Me.picFront.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.RightColor = System.Drawing.Color.Black
        Me.picFront.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.TopColor = System.Drawing.Color.Black
        Me.picFront.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Height = 1.988189!
        Me.picFront.Image = Nothing
        Me.picFront.ImageData = Nothing
        Me.picFront.Left = 1.181102!
        Me.picFront.LineWeight = 0.0!
        Me.picFront.Name = "picFront"
        Me.picFront.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.picFront.Top = 7.620325!
        Me.picFront.Width = 2.44761!
        '
        'picSide
        '
        Me.picSide.Border.BottomColor = System.Drawing.Color.Black
        Me.picSide.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.LeftColor = System.Drawing.Color.Black
        Me.picSide.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.RightColor = System.Drawing.Color.Black
        Me.picSide.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.TopColor = System.Drawing.Color.Black
        Me.picSide.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Height = 1.334646!
        Me.picSide.Image = Nothing
        Me.picSide.ImageData = Nothing
        Me.picSide.Left = 3.779528!
        Me.picSide.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.picSide.LineWeight = 0.0!
        Me.picSide.Name = "picSide"
        Me.picSide.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.picSide.Top = 7.777805!
        Me.picSide.Width = 2.448819!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.07291666!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.07291666!)
        Me.PageBreak1.Top = 10.03355!
        Me.PageBreak1.Width = 6.5!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Height = 0.2362204!
        Me.TextBox23.Left = 0.472441!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox23.Text = "2. 根枷の引揚耐力の検討"
        Me.TextBox23.Top = 10.25796!
        Me.TextBox23.Width = 2.333087!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.CanGrow = False
        Me.TextBox24.Height = 0.2362204!
        Me.TextBox24.Left = 0.6820045!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox24.Text = "根枷の引揚耐力：Ps"
        Me.TextBox24.Top = 10.61459!
        Me.TextBox24.Width = 2.125984!
        '
        'txtPsShikiMain
        '
        Me.txtPsShikiMain.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPsShikiMain.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShikiMain.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPsShikiMain.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShikiMain.Border.RightColor = System.Drawing.Color.Black
        Me.txtPsShikiMain.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShikiMain.Border.TopColor = System.Drawing.Color.Black
        Me.txtPsShikiMain.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShikiMain.CanGrow = False
        Me.txtPsShikiMain.Height = 0.2362203!
        Me.txtPsShikiMain.Left = 0.6820045!
        Me.txtPsShikiMain.Name = "txtPsShikiMain"
        Me.txtPsShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPsShikiMain.Text = "Ps = We  ・ H ・ { B ・ N ・ C + ( B + N ・ C ) ・ H ・ tanθ + ―― ・ H² ・ tan²θ }"
        Me.txtPsShikiMain.Top = 10.98163!
        Me.txtPsShikiMain.Width = 6.299213!
        '
        'txtPs
        '
        Me.txtPs.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPs.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPs.Border.RightColor = System.Drawing.Color.Black
        Me.txtPs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPs.Border.TopColor = System.Drawing.Color.Black
        Me.txtPs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPs.CanGrow = False
        Me.txtPs.Height = 0.2362209!
        Me.txtPs.Left = 0.6820045!
        Me.txtPs.Name = "txtPs"
        Me.txtPs.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPs.Text = "   = @@ [kgf]"
        Me.txtPs.Top = 11.96785!
        Me.txtPs.Width = 6.308186!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox27.CanGrow = False
        Me.TextBox27.Height = 0.2362206!
        Me.TextBox27.Left = 0.6820046!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox27.Text = "根枷に加わる荷重　　　　 T ="
        Me.TextBox27.Top = 12.28281!
        Me.TextBox27.Width = 2.047244!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.CanGrow = False
        Me.TextBox28.Height = 0.2362204!
        Me.TextBox28.Left = 0.6820046!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox28.Text = "引揚耐力の必要安全率　　sf = "
        Me.TextBox28.Top = 12.51903!
        Me.TextBox28.Width = 2.047244!
        '
        'txtHikiageHasseiAnzenritsuShikiMain
        '
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiMain.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiMain.CanGrow = False
        Me.txtHikiageHasseiAnzenritsuShikiMain.Height = 0.2362201!
        Me.txtHikiageHasseiAnzenritsuShikiMain.Left = 0.6820046!
        Me.txtHikiageHasseiAnzenritsuShikiMain.Name = "txtHikiageHasseiAnzenritsuShikiMain"
        Me.txtHikiageHasseiAnzenritsuShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiMain.Text = "引揚耐力の発生安全率 ――――――― = ――――――――――― ="
        Me.txtHikiageHasseiAnzenritsuShikiMain.Top = 12.90109!
        Me.txtHikiageHasseiAnzenritsuShikiMain.Width = 4.415847!
        '
        'txtNegaKajyuu_2
        '
        Me.txtNegaKajyuu_2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaKajyuu_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaKajyuu_2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaKajyuu_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaKajyuu_2.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaKajyuu_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaKajyuu_2.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaKajyuu_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaKajyuu_2.CanGrow = False
        Me.txtNegaKajyuu_2.Height = 0.2362206!
        Me.txtNegaKajyuu_2.Left = 2.729249!
        Me.txtNegaKajyuu_2.Name = "txtNegaKajyuu_2"
        Me.txtNegaKajyuu_2.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtNegaKajyuu_2.Text = "@@ [kgf]"
        Me.txtNegaKajyuu_2.Top = 12.28281!
        Me.txtNegaKajyuu_2.Width = 4.251969!
        '
        'txtHikiageHasseiAnzenritsu
        '
        Me.txtHikiageHasseiAnzenritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsu.CanGrow = False
        Me.txtHikiageHasseiAnzenritsu.Height = 0.2362201!
        Me.txtHikiageHasseiAnzenritsu.Left = 5.097852!
        Me.txtHikiageHasseiAnzenritsu.Name = "txtHikiageHasseiAnzenritsu"
        Me.txtHikiageHasseiAnzenritsu.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsu.Text = "@@"
        Me.txtHikiageHasseiAnzenritsu.Top = 12.90109!
        Me.txtHikiageHasseiAnzenritsu.Width = 1.4042!
        '
        'txtNegaHikiageTairyokuResult
        '
        Me.txtNegaHikiageTairyokuResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaHikiageTairyokuResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHikiageTairyokuResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaHikiageTairyokuResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHikiageTairyokuResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaHikiageTairyokuResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHikiageTairyokuResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaHikiageTairyokuResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHikiageTairyokuResult.CanGrow = False
        Me.txtNegaHikiageTairyokuResult.Height = 0.2362203!
        Me.txtNegaHikiageTairyokuResult.Left = 0.6820046!
        Me.txtNegaHikiageTairyokuResult.Name = "txtNegaHikiageTairyokuResult"
        Me.txtNegaHikiageTairyokuResult.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtNegaHikiageTairyokuResult.Text = "∴引揚耐力の発生安全率(= @@1 )　≧　sf = @@2　・・・・・・・・・・OK。"
        Me.txtNegaHikiageTairyokuResult.Top = 13.33063!
        Me.txtNegaHikiageTairyokuResult.Width = 6.299213!
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Height = 0.2362204!
        Me.TextBox34.Left = 0.472441!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox34.Text = "3. 根枷に働く応力度の検討"
        Me.TextBox34.Top = 13.79266!
        Me.TextBox34.Width = 2.258682!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Height = 0.23622!
        Me.TextBox35.Left = 0.6820045!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox35.Text = "（1）丸太の曲げ応力度"
        Me.TextBox35.Top = 14.10179!
        Me.TextBox35.Width = 2.047244!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox36.CanGrow = False
        Me.TextBox36.Height = 0.2362204!
        Me.TextBox36.Left = 0.8278378!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox36.Text = "丸太の断面係数：Z"
        Me.TextBox36.Top = 14.34843!
        Me.TextBox36.Width = 1.904401!
        '
        'txtRaltaniaDanmenKeisuuShikiMain
        '
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiMain.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiMain.CanGrow = False
        Me.txtRaltaniaDanmenKeisuuShikiMain.Height = 0.2362204!
        Me.txtRaltaniaDanmenKeisuuShikiMain.Left = 0.8278379!
        Me.txtRaltaniaDanmenKeisuuShikiMain.Name = "txtRaltaniaDanmenKeisuuShikiMain"
        Me.txtRaltaniaDanmenKeisuuShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaDanmenKeisuuShikiMain.Text = "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  ="
        Me.txtRaltaniaDanmenKeisuuShikiMain.Top = 14.72589!
        Me.txtRaltaniaDanmenKeisuuShikiMain.Width = 4.128118!
        '
        'txtRaltaniaDanmenKeisuu
        '
        Me.txtRaltaniaDanmenKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuu.CanGrow = False
        Me.txtRaltaniaDanmenKeisuu.Height = 0.2362204!
        Me.txtRaltaniaDanmenKeisuu.Left = 4.955956!
        Me.txtRaltaniaDanmenKeisuu.Name = "txtRaltaniaDanmenKeisuu"
        Me.txtRaltaniaDanmenKeisuu.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaDanmenKeisuu.Text = "@@ [cm³]"
        Me.txtRaltaniaDanmenKeisuu.Top = 14.72589!
        Me.txtRaltaniaDanmenKeisuu.Width = 1.829081!
        '
        'TextBox39
        '
        Me.TextBox39.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox39.CanGrow = False
        Me.TextBox39.Height = 0.2362209!
        Me.TextBox39.Left = 0.8278379!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox39.Text = "許容曲げ応力度 δm ="
        Me.TextBox39.Top = 15.07792!
        Me.TextBox39.Width = 1.496063!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox40.CanGrow = False
        Me.TextBox40.Height = 0.2362207!
        Me.TextBox40.Left = 0.8278379!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox40.Text = "発生曲げ応力度 δm'"
        Me.TextBox40.Top = 15.31414!
        Me.TextBox40.Width = 1.496063!
        '
        'txtKyoyouMageOuryokudo
        '
        Me.txtKyoyouMageOuryokudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKyoyouMageOuryokudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouMageOuryokudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKyoyouMageOuryokudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouMageOuryokudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtKyoyouMageOuryokudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouMageOuryokudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtKyoyouMageOuryokudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKyoyouMageOuryokudo.CanGrow = False
        Me.txtKyoyouMageOuryokudo.Height = 0.2362209!
        Me.txtKyoyouMageOuryokudo.Left = 2.3239!
        Me.txtKyoyouMageOuryokudo.Name = "txtKyoyouMageOuryokudo"
        Me.txtKyoyouMageOuryokudo.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtKyoyouMageOuryokudo.Text = "@@ [kgf/cm²]"
        Me.txtKyoyouMageOuryokudo.Top = 15.07792!
        Me.txtKyoyouMageOuryokudo.Width = 4.65434!
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox42.CanGrow = False
        Me.TextBox42.Height = 0.2362202!
        Me.TextBox42.Left = 0.8278379!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox42.Text = "δm' = ――――― = ―――― × ―――――――― = ――――――――"
        Me.TextBox42.Top = 15.68241!
        Me.TextBox42.Width = 5.549822!
        '
        'txtRaltaniaHasseimageTeigiBunshi
        '
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunshi.CanGrow = False
        Me.txtRaltaniaHasseimageTeigiBunshi.Height = 0.2362202!
        Me.txtRaltaniaHasseimageTeigiBunshi.Left = 1.316519!
        Me.txtRaltaniaHasseimageTeigiBunshi.Name = "txtRaltaniaHasseimageTeigiBunshi"
        Me.txtRaltaniaHasseimageTeigiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRaltaniaHasseimageTeigiBunshi.Text = "T・B・10 "
        Me.txtRaltaniaHasseimageTeigiBunshi.Top = 15.5666!
        Me.txtRaltaniaHasseimageTeigiBunshi.Width = 0.7641077!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.CanGrow = False
        Me.TextBox44.Height = 0.2362202!
        Me.TextBox44.Left = 1.316519!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox44.Text = "8・Z"
        Me.TextBox44.Top = 15.79823!
        Me.TextBox44.Width = 0.7641077!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Height = 0.2362202!
        Me.TextBox46.Left = 2.187255!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox46.Text = "T・B・10 "
        Me.TextBox46.Top = 15.5666!
        Me.TextBox46.Width = 0.659941!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.CanGrow = False
        Me.TextBox47.Height = 0.2362202!
        Me.TextBox47.Left = 2.187255!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox47.Text = "8"
        Me.TextBox47.Top = 15.79823!
        Me.TextBox47.Width = 0.659941!
        '
        'TextBox49
        '
        Me.TextBox49.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox49.CanGrow = False
        Me.TextBox49.Height = 0.2362202!
        Me.TextBox49.Left = 3.089237!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox49.Text = "32"
        Me.TextBox49.Top = 15.5666!
        Me.TextBox49.Width = 1.050115!
        '
        'txtRaltaniaHasseimageTeigiBunbo1
        '
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseimageTeigiBunbo1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseimageTeigiBunbo1.CanGrow = False
        Me.txtRaltaniaHasseimageTeigiBunbo1.Height = 0.2362202!
        Me.txtRaltaniaHasseimageTeigiBunbo1.Left = 3.089237!
        Me.txtRaltaniaHasseimageTeigiBunbo1.Name = "txtRaltaniaHasseimageTeigiBunbo1"
        Me.txtRaltaniaHasseimageTeigiBunbo1.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtRaltaniaHasseimageTeigiBunbo1.Text = "π・C³・N・10"
        Me.txtRaltaniaHasseimageTeigiBunbo1.Top = 15.81906!
        Me.txtRaltaniaHasseimageTeigiBunbo1.Width = 1.050115!
        '
        'TextBox52
        '
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox52.CanGrow = False
    End Sub

End Class
