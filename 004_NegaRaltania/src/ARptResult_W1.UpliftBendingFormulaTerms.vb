Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtRaltaniaKyoyouMage2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage2.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage2.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage2.CanGrow = False
        Me.txtRaltaniaKyoyouMage2.Height = 0.2362204!
        Me.txtRaltaniaKyoyouMage2.Left = 5.480561!
        Me.txtRaltaniaKyoyouMage2.Name = "txtRaltaniaKyoyouMage2"
        Me.txtRaltaniaKyoyouMage2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouMage2.Text = " [kgf/cm²]"
        Me.txtRaltaniaKyoyouMage2.Top = 2.363623!
        Me.txtRaltaniaKyoyouMage2.Width = 0.7081568!
        '
        'txtRaltaniaKyoyouSendan2
        '
        Me.txtRaltaniaKyoyouSendan2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan2.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan2.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan2.CanGrow = False
        Me.txtRaltaniaKyoyouSendan2.Height = 0.2362204!
        Me.txtRaltaniaKyoyouSendan2.Left = 5.480561!
        Me.txtRaltaniaKyoyouSendan2.Name = "txtRaltaniaKyoyouSendan2"
        Me.txtRaltaniaKyoyouSendan2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouSendan2.Text = " [kgf/cm²]"
        Me.txtRaltaniaKyoyouSendan2.Top = 2.603206!
        Me.txtRaltaniaKyoyouSendan2.Width = 0.7081568!
        '
        'txtRaltaniaKyoyouShiatsu2
        '
        Me.txtRaltaniaKyoyouShiatsu2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu2.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu2.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu2.CanGrow = False
        Me.txtRaltaniaKyoyouShiatsu2.Height = 0.2362204!
        Me.txtRaltaniaKyoyouShiatsu2.Left = 5.480561!
        Me.txtRaltaniaKyoyouShiatsu2.Name = "txtRaltaniaKyoyouShiatsu2"
        Me.txtRaltaniaKyoyouShiatsu2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouShiatsu2.Text = " [kgf/cm²]"
        Me.txtRaltaniaKyoyouShiatsu2.Top = 2.842789!
        Me.txtRaltaniaKyoyouShiatsu2.Width = 0.7081568!
        '
        'txtHikiageHitsuyouAnzenritsu_2
        '
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu_2.CanGrow = False
        Me.txtHikiageHitsuyouAnzenritsu_2.Height = 0.2362206!
        Me.txtHikiageHitsuyouAnzenritsu_2.Left = 2.729249!
        Me.txtHikiageHitsuyouAnzenritsu_2.Name = "txtHikiageHitsuyouAnzenritsu_2"
        Me.txtHikiageHitsuyouAnzenritsu_2.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHitsuyouAnzenritsu_2.Text = "@@"
        Me.txtHikiageHitsuyouAnzenritsu_2.Top = 12.52239!
        Me.txtHikiageHitsuyouAnzenritsu_2.Width = 4.251969!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 5.15625!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; "
        Me.TextBox10.Text = "3"
        Me.TextBox10.Top = 11.10417!
        Me.TextBox10.Width = 0.2395833!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 5.15625!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; vertical-align: bottom; "
        Me.TextBox11.Text = "4"
        Me.TextBox11.Top = 10.88542!
        Me.TextBox11.Width = 0.2395833!
        '
        'txtPsShiki1
        '
        Me.txtPsShiki1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPsShiki1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPsShiki1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki1.Border.RightColor = System.Drawing.Color.Black
        Me.txtPsShiki1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki1.Border.TopColor = System.Drawing.Color.Black
        Me.txtPsShiki1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki1.CanGrow = False
        Me.txtPsShiki1.Height = 0.2362203!
        Me.txtPsShiki1.Left = 0.6820045!
        Me.txtPsShiki1.Name = "txtPsShiki1"
        Me.txtPsShiki1.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)"
        Me.txtPsShiki1.Top = 11.29622!
        Me.txtPsShiki1.Width = 6.299213!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Height = 0.1979167!
        Me.TextBox17.Left = 4.208333!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; "
        Me.TextBox17.Text = "3"
        Me.TextBox17.Top = 11.78333!
        Me.TextBox17.Width = 0.2395833!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 4.208333!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; vertical-align: bottom; "
        Me.TextBox21.Text = "4"
        Me.TextBox21.Top = 11.56458!
        Me.TextBox21.Width = 0.2395833!
        '
        'txtWeKansan
        '
        Me.txtWeKansan.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWeKansan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWeKansan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan.Border.RightColor = System.Drawing.Color.Black
        Me.txtWeKansan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan.Border.TopColor = System.Drawing.Color.Black
        Me.txtWeKansan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan.CanGrow = False
        Me.txtWeKansan.Height = 0.2362204!
        Me.txtWeKansan.Left = 4.984088!
        Me.txtWeKansan.Name = "txtWeKansan"
        Me.txtWeKansan.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtWeKansan.Text = "※ We' = We × 9.81 × 10"
        Me.txtWeKansan.Top = 10.61331!
        Me.txtWeKansan.Visible = False
        Me.txtWeKansan.Width = 1.980151!
        '
        'txtWeKansan1
        '
        Me.txtWeKansan1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWeKansan1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWeKansan1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan1.Border.RightColor = System.Drawing.Color.Black
        Me.txtWeKansan1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan1.Border.TopColor = System.Drawing.Color.Black
        Me.txtWeKansan1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWeKansan1.Height = 0.125!
        Me.txtWeKansan1.Left = 6.739583!
        Me.txtWeKansan1.Name = "txtWeKansan1"
        Me.txtWeKansan1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtWeKansan1.Text = "-3"
        Me.txtWeKansan1.Top = 10.60417!
        Me.txtWeKansan1.Visible = False
        Me.txtWeKansan1.Width = 0.1354167!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Height = 0.2362201!
        Me.TextBox14.Left = 2.077838!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox14.Text = "Ps"
        Me.TextBox14.Top = 12.76567!
        Me.TextBox14.Width = 1.12418!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.CanGrow = False
        Me.TextBox22.Height = 0.2362201!
        Me.TextBox22.Left = 2.077838!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox22.Text = "( T ・ sinα )"
        Me.TextBox22.Top = 13.01567!
        Me.TextBox22.Width = 1.12418!
        '
        'txtHikiageHasseiAnzenritsuShikiBunbo
        '
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.CanGrow = False
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Height = 0.2362201!
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Left = 3.307005!
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Name = "txtHikiageHasseiAnzenritsuShikiBunbo"
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )"
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Top = 13.01439!
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Width = 1.603347!
        '
        'txtHikiageHasseiAnzenritsuShikiBunshi
        '
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.CanGrow = False
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Height = 0.2362201!
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Left = 3.307005!
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Name = "txtHikiageHasseiAnzenritsuShikiBunshi"
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = "@@1"
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Top = 12.75397!
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Width = 1.603347!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.CanGrow = False
        Me.TextBox25.Height = 0.2362204!
        Me.TextBox25.Left = 1.942421!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox25.Text = "32"
        Me.TextBox25.Top = 14.83005!
        Me.TextBox25.Width = 0.3052006!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.CanGrow = False
        Me.TextBox26.Height = 0.2362204!
        Me.TextBox26.Left = 1.942421!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox26.Text = "N"
        Me.TextBox26.Top = 14.58342!
        Me.TextBox26.Width = 0.3052006!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Height = 0.2362204!
        Me.TextBox29.Left = 3.932005!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox29.Text = "32"
        Me.TextBox29.Top = 14.83583!
        Me.TextBox29.Width = 0.3052006!
        '
        'txtRaltaniaDanmenKeisuuShikiBunshi1
        '
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.CanGrow = False
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Height = 0.2362204!
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Left = 3.932005!
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Name = "txtRaltaniaDanmenKeisuuShikiBunshi1"
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Text = "@@"
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Top = 14.58919!
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Width = 0.3052006!
        '
        'txtRaltaniaHasseiMageShikiMain
        '
        Me.txtRaltaniaHasseiMageShikiMain.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiMain.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiMain.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiMain.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiMain.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiMain.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiMain.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiMain.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiMain.CanGrow = False
        Me.txtRaltaniaHasseiMageShikiMain.Height = 0.2362202!
        Me.txtRaltaniaHasseiMageShikiMain.Left = 0.8278379!
        Me.txtRaltaniaHasseiMageShikiMain.Name = "txtRaltaniaHasseiMageShikiMain"
        Me.txtRaltaniaHasseiMageShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaHasseiMageShikiMain.Text = "     = ―――――――――――――― ="
        Me.txtRaltaniaHasseiMageShikiMain.Top = 16.19155!
        Me.txtRaltaniaHasseiMageShikiMain.Width = 2.653989!
        '
        'txtRaltaniaHasseiMageShikiBunbo
        '
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunbo.CanGrow = False
        Me.txtRaltaniaHasseiMageShikiBunbo.Height = 0.2362202!
        Me.txtRaltaniaHasseiMageShikiBunbo.Left = 1.243602!
        Me.txtRaltaniaHasseiMageShikiBunbo.Name = "txtRaltaniaHasseiMageShikiBunbo"
        Me.txtRaltaniaHasseiMageShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtRaltaniaHasseiMageShikiBunbo.Text = "π × @.@@³ × @ × 10"
        Me.txtRaltaniaHasseiMageShikiBunbo.Top = 16.30865!
        Me.txtRaltaniaHasseiMageShikiBunbo.Width = 2.014108!
        '
        'txtRaltaniaHasseiMageShikiBunshi
        '
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaHasseiMageShikiBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaHasseiMageShikiBunshi.CanGrow = False
        Me.txtRaltaniaHasseiMageShikiBunshi.Height = 0.2362202!
        Me.txtRaltaniaHasseiMageShikiBunshi.Left = 1.243602!
        Me.txtRaltaniaHasseiMageShikiBunshi.Name = "txtRaltaniaHasseiMageShikiBunshi"
        Me.txtRaltaniaHasseiMageShikiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRaltaniaHasseiMageShikiBunshi.Text = "@@1 × @@2 × 4"
        Me.txtRaltaniaHasseiMageShikiBunshi.Top = 16.04577!
        Me.txtRaltaniaHasseiMageShikiBunshi.Width = 2.014108!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Height = 0.125!
        Me.TextBox30.Left = 2.666667!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox30.Text = "6"
        Me.TextBox30.Top = 14.72917!
        Me.TextBox30.Width = 0.1354167!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Height = 0.125!
        Me.TextBox31.Left = 4.677083!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox31.Text = "6"
        Me.TextBox31.Top = 14.72917!
        Me.TextBox31.Width = 0.1354167!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.CanGrow = False
        Me.TextBox32.Height = 0.2362202!
        Me.TextBox32.Left = 1.687255!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox32.Text = "C"
        Me.TextBox32.Top = 17.48327!
        Me.TextBox32.Width = 0.3995243!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Height = 0.2362202!
        Me.TextBox33.Left = 1.687255!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox33.Text = "2"
        Me.TextBox33.Top = 17.72531!
        Me.TextBox33.Width = 0.3995243!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox37.CanGrow = False
        Me.TextBox37.Height = 0.2362202!
        Me.TextBox37.Left = 3.895585!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox37.Text = "2"
        Me.TextBox37.Top = 17.72531!
        Me.TextBox37.Width = 0.3995243!
        '
        'txtRaltaniaDanmensekiShikiMainBunshi
        '
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMainBunshi.CanGrow = False
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Height = 0.2362202!
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Left = 3.895585!
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Name = "txtRaltaniaDanmensekiShikiMainBunshi"
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Text = "@.@"
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Top = 17.48327!
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Width = 0.3995243!
        '
        'TextBox38
        '
        Me.TextBox38.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox38.CanGrow = False
        Me.TextBox38.Height = 0.2362202!
        Me.TextBox38.Left = 0.8278379!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox38.Text = "δs' = ――― = ――― ・ ―――――――――― = ――――――――"
        Me.TextBox38.Top = 18.63832!
        Me.TextBox38.Width = 6.091488!
        '
        'txtDeltasTeigiBunbo1
        '
        Me.txtDeltasTeigiBunbo1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo1.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo1.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo1.CanGrow = False
        Me.txtDeltasTeigiBunbo1.Height = 0.2362202!
        Me.txtDeltasTeigiBunbo1.Left = 1.295685!
        Me.txtDeltasTeigiBunbo1.Name = "txtDeltasTeigiBunbo1"
        Me.txtDeltasTeigiBunbo1.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtDeltasTeigiBunbo1.Text = "T"
        Me.txtDeltasTeigiBunbo1.Top = 18.49835!
        Me.txtDeltasTeigiBunbo1.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.CanGrow = False
        Me.TextBox45.Height = 0.2362202!
        Me.TextBox45.Left = 1.295685!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox45.Text = "2・A"
        Me.TextBox45.Top = 18.75541!
        Me.TextBox45.Width = 0.472441!
        '
        'txtDeltasTeigiBunbo2
        '
        Me.txtDeltasTeigiBunbo2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo2.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo2.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBunbo2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBunbo2.CanGrow = False
        Me.txtDeltasTeigiBunbo2.Height = 0.2362202!
        Me.txtDeltasTeigiBunbo2.Left = 1.941849!
        Me.txtDeltasTeigiBunbo2.Name = "txtDeltasTeigiBunbo2"
        Me.txtDeltasTeigiBunbo2.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtDeltasTeigiBunbo2.Text = "T"
        Me.txtDeltasTeigiBunbo2.Top = 18.49835!
        Me.txtDeltasTeigiBunbo2.Width = 0.472441!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox51.CanGrow = False
        Me.TextBox51.Height = 0.2362202!
        Me.TextBox51.Left = 1.941849!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox51.Text = "2"
        Me.TextBox51.Top = 18.75541!
        Me.TextBox51.Width = 0.472441!
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.CanGrow = False
        Me.TextBox54.Height = 0.2362205!
        Me.TextBox54.Left = 2.644687!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox54.Text = "1"
        Me.TextBox54.Top = 18.49835!
        Me.TextBox54.Width = 1.390502!
        '
        'TextBox55
        '
        Me.TextBox55.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox55.CanGrow = False
        Me.TextBox55.Height = 0.2362205!
    End Sub

End Class
