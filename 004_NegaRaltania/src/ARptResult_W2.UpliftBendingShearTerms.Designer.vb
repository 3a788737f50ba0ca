Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Height = 0.1979167!
        Me.TextBox21.Left = 4.203412!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "3"
        Me.TextBox21.Top = 11.78919!
        Me.TextBox21.Width = 0.2395833!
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
        Me.TextBox22.Height = 0.1979167!
        Me.TextBox22.Left = 4.203412!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; vertical-align: bottom; "
        Me.TextBox22.Text = "4"
        Me.TextBox22.Top = 11.57044!
        Me.TextBox22.Width = 0.2395833!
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
        Me.txtHikiageHasseiAnzenritsuShikiMain.Left = 0.6811841!
        Me.txtHikiageHasseiAnzenritsuShikiMain.Name = "txtHikiageHasseiAnzenritsuShikiMain"
        Me.txtHikiageHasseiAnzenritsuShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiMain.Text = "引揚耐力の発生安全率 ――――――― = ――――――――――― ="
        Me.txtHikiageHasseiAnzenritsuShikiMain.Top = 13.17193!
        Me.txtHikiageHasseiAnzenritsuShikiMain.Width = 4.415847!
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
        Me.txtHikiageHasseiAnzenritsu.Left = 5.097032!
        Me.txtHikiageHasseiAnzenritsu.Name = "txtHikiageHasseiAnzenritsu"
        Me.txtHikiageHasseiAnzenritsu.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsu.Text = "@@"
        Me.txtHikiageHasseiAnzenritsu.Top = 13.17193!
        Me.txtHikiageHasseiAnzenritsu.Width = 1.4042!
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
        Me.TextBox30.CanGrow = False
        Me.TextBox30.Height = 0.2362201!
        Me.TextBox30.Left = 2.077018!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox30.Text = "Ps"
        Me.TextBox30.Top = 13.03651!
        Me.TextBox30.Width = 1.12418!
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
        Me.TextBox31.CanGrow = False
        Me.TextBox31.Height = 0.2362201!
        Me.TextBox31.Left = 2.077018!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.TextBox31.Text = "( T ・ sinα )"
        Me.TextBox31.Top = 13.28651!
        Me.TextBox31.Width = 1.12418!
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
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Left = 3.306185!
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Name = "txtHikiageHasseiAnzenritsuShikiBunbo"
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )"
        Me.txtHikiageHasseiAnzenritsuShikiBunbo.Top = 13.28523!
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
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Left = 3.306185!
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Name = "txtHikiageHasseiAnzenritsuShikiBunshi"
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = "@@1"
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Top = 13.02481!
        Me.txtHikiageHasseiAnzenritsuShikiBunshi.Width = 1.603347!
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
        Me.txtRaltaniaDanmenKeisuuShikiMain.Left = 0.8278378!
        Me.txtRaltaniaDanmenKeisuuShikiMain.Name = "txtRaltaniaDanmenKeisuuShikiMain"
        Me.txtRaltaniaDanmenKeisuuShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaDanmenKeisuuShikiMain.Text = "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  ="
        Me.txtRaltaniaDanmenKeisuuShikiMain.Top = 15.1042!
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
        Me.txtRaltaniaDanmenKeisuu.Top = 15.1042!
        Me.txtRaltaniaDanmenKeisuu.Width = 1.829081!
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
        Me.TextBox26.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox26.Text = "32"
        Me.TextBox26.Top = 15.20836!
        Me.TextBox26.Width = 0.3052006!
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
        Me.TextBox32.Height = 0.2362204!
        Me.TextBox32.Left = 1.942421!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox32.Text = "N"
        Me.TextBox32.Top = 14.96173!
        Me.TextBox32.Width = 0.3052006!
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
        Me.TextBox33.Height = 0.2362204!
        Me.TextBox33.Left = 3.932005!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox33.Text = "32"
        Me.TextBox33.Top = 15.21414!
        Me.TextBox33.Width = 0.3052006!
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
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Top = 14.9675!
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Width = 0.3052006!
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
        Me.TextBox37.Height = 0.125!
        Me.TextBox37.Left = 2.666667!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox37.Text = "6"
        Me.TextBox37.Top = 15.10748!
        Me.TextBox37.Width = 0.1354167!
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
        Me.TextBox38.Height = 0.125!
        Me.TextBox38.Left = 4.677083!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox38.Text = "6"
        Me.TextBox38.Top = 15.10748!
        Me.TextBox38.Width = 0.1354167!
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
        Me.txtKyoyouMageOuryokudo.Left = 2.323901!
        Me.txtKyoyouMageOuryokudo.Name = "txtKyoyouMageOuryokudo"
        Me.txtKyoyouMageOuryokudo.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtKyoyouMageOuryokudo.Text = "@@ [kgf/cm²]"
        Me.txtKyoyouMageOuryokudo.Top = 15.45292!
        Me.txtKyoyouMageOuryokudo.Width = 4.65434!
        '
        'txtDeltamBunshi
        '
        Me.txtDeltamBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltamBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltamBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltamBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltamBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunshi.CanGrow = False
        Me.txtDeltamBunshi.Height = 0.2362202!
        Me.txtDeltamBunshi.Left = 2.243602!
        Me.txtDeltamBunshi.Name = "txtDeltamBunshi"
        Me.txtDeltamBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtDeltamBunshi.Text = "@1×@2×10²"
        Me.txtDeltamBunshi.Top = 15.94278!
        Me.txtDeltamBunshi.Width = 1.357858!
        '
        'txtDeltamBunbo2
        '
        Me.txtDeltamBunbo2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltamBunbo2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunbo2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltamBunbo2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunbo2.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltamBunbo2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunbo2.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltamBunbo2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltamBunbo2.CanGrow = False
        Me.txtDeltamBunbo2.Height = 0.2362202!
        Me.txtDeltamBunbo2.Left = 2.243602!
        Me.txtDeltamBunbo2.Name = "txtDeltamBunbo2"
        Me.txtDeltamBunbo2.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtDeltamBunbo2.Text = "@3"
        Me.txtDeltamBunbo2.Top = 16.18483!
        Me.txtDeltamBunbo2.Width = 1.357858!
        '
        'txtRaltaniaDanmensekiShikiMain
        '
        Me.txtRaltaniaDanmensekiShikiMain.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMain.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMain.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMain.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMain.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMain.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMain.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmensekiShikiMain.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmensekiShikiMain.CanGrow = False
        Me.txtRaltaniaDanmensekiShikiMain.Height = 0.2362206!
        Me.txtRaltaniaDanmensekiShikiMain.Left = 0.8278379!
        Me.txtRaltaniaDanmensekiShikiMain.Name = "txtRaltaniaDanmensekiShikiMain"
        Me.txtRaltaniaDanmensekiShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaDanmensekiShikiMain.Text = "A = π ・ ( ――― )² ・ N ・ 10  = π × ( ――― )² × @ × 10  ="
        Me.txtRaltaniaDanmensekiShikiMain.Top = 17.46248!
        Me.txtRaltaniaDanmensekiShikiMain.Width = 4.781382!
        '
        'txtRaltaniaDanmenseki
        '
        Me.txtRaltaniaDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaDanmenseki.CanGrow = False
        Me.txtRaltaniaDanmenseki.Height = 0.2362206!
        Me.txtRaltaniaDanmenseki.Left = 5.60922!
        Me.txtRaltaniaDanmenseki.Name = "txtRaltaniaDanmenseki"
        Me.txtRaltaniaDanmenseki.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaDanmenseki.Text = "@@ [cm²]"
        Me.txtRaltaniaDanmenseki.Top = 17.46248!
        Me.txtRaltaniaDanmenseki.Width = 1.421106!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox41.CanGrow = False
        Me.TextBox41.Height = 0.2362202!
        Me.TextBox41.Left = 1.687255!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox41.Text = "C"
        Me.TextBox41.Top = 17.33559!
        Me.TextBox41.Width = 0.3995243!
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox43.CanGrow = False
        Me.TextBox43.Height = 0.2362202!
        Me.TextBox43.Left = 1.687255!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox43.Text = "2"
        Me.TextBox43.Top = 17.57763!
        Me.TextBox43.Width = 0.3995243!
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
        Me.TextBox44.Left = 3.895585!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox44.Text = "2"
        Me.TextBox44.Top = 17.57763!
        Me.TextBox44.Width = 0.3995243!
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
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Top = 17.33559!
        Me.txtRaltaniaDanmensekiShikiMainBunshi.Width = 0.3995243!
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
        Me.TextBox45.Height = 0.125!
        Me.TextBox45.Left = 3.083333!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox45.Text = "4"
        Me.TextBox45.Top = 17.47732!
        Me.TextBox45.Width = 0.1354167!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Height = 0.125!
        Me.TextBox50.Left = 5.307292!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox50.Text = "4"
        Me.TextBox50.Top = 17.47732!
        Me.TextBox50.Width = 0.1354167!
        '
        'txtDeltasTeigiBekijyou1
        '
        Me.txtDeltasTeigiBekijyou1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou1.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou1.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou1.Height = 0.125!
        Me.txtDeltasTeigiBekijyou1.Left = 3.098959!
        Me.txtDeltasTeigiBekijyou1.Name = "txtDeltasTeigiBekijyou1"
        Me.txtDeltasTeigiBekijyou1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasTeigiBekijyou1.Text = "4"
        Me.txtDeltasTeigiBekijyou1.Top = 18.5919!
        Me.txtDeltasTeigiBekijyou1.Width = 0.1354167!
        '
        'txtDeltasBunshi
        '
        Me.txtDeltasBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltasBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltasBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltasBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltasBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasBunshi.CanGrow = False
        Me.txtDeltasBunshi.Height = 0.2362202!
        Me.txtDeltasBunshi.Left = 3.425359!
        Me.txtDeltasBunshi.Name = "txtDeltasBunshi"
        Me.txtDeltasBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtDeltasBunshi.Text = "@@ × 4"
        Me.txtDeltasBunshi.Top = 18.33169!
        Me.txtDeltasBunshi.Width = 1.529281!
        '
        'txtDeltasTeigiBekijyou2
        '
        Me.txtDeltasTeigiBekijyou2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou2.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou2.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltasTeigiBekijyou2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDeltasTeigiBekijyou2.Height = 0.125!
        Me.txtDeltasTeigiBekijyou2.Left = 4.755209!
        Me.txtDeltasTeigiBekijyou2.Name = "txtDeltasTeigiBekijyou2"
        Me.txtDeltasTeigiBekijyou2.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasTeigiBekijyou2.Text = "4"
        Me.txtDeltasTeigiBekijyou2.Top = 18.58726!
        Me.txtDeltasTeigiBekijyou2.Width = 0.1354167!
        '
        'TextBox83
        '
        Me.TextBox83.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox83.CanGrow = False
        Me.TextBox83.Height = 0.2362204!
        Me.TextBox83.Left = 0.6811025!
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox83.Text = "bs = ―――――――― = ――――――――――――― ="
        Me.TextBox83.Top = 21.54991!
        Me.TextBox83.Width = 3.730399!
        '
        'TextBox84
        '
        Me.TextBox84.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox84.CanGrow = False
        Me.TextBox84.Height = 0.2362202!
        Me.TextBox84.Left = 1.049158!
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox84.Text = " T'"
        Me.TextBox84.Top = 21.40717!
        Me.TextBox84.Width = 1.055774!
        '
        'txtNeedMakikinTeigiBunbo
        '
        Me.txtNeedMakikinTeigiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNeedMakikinTeigiBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinTeigiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNeedMakikinTeigiBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinTeigiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtNeedMakikinTeigiBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinTeigiBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtNeedMakikinTeigiBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinTeigiBunbo.CanGrow = False
        Me.txtNeedMakikinTeigiBunbo.Height = 0.2362202!
        Me.txtNeedMakikinTeigiBunbo.Left = 1.049158!
        Me.txtNeedMakikinTeigiBunbo.Name = "txtNeedMakikinTeigiBunbo"
        Me.txtNeedMakikinTeigiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtNeedMakikinTeigiBunbo.Text = "N・δb・C・10²"
        Me.txtNeedMakikinTeigiBunbo.Top = 21.67464!
        Me.txtNeedMakikinTeigiBunbo.Width = 1.055774!
        '
        'txtHitsuyouMakitsukeKin
        '
        Me.txtHitsuyouMakitsukeKin.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHitsuyouMakitsukeKin.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHitsuyouMakitsukeKin.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHitsuyouMakitsukeKin.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHitsuyouMakitsukeKin.Border.RightColor = System.Drawing.Color.Black
        Me.txtHitsuyouMakitsukeKin.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHitsuyouMakitsukeKin.Border.TopColor = System.Drawing.Color.Black
        Me.txtHitsuyouMakitsukeKin.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHitsuyouMakitsukeKin.CanGrow = False
        Me.txtHitsuyouMakitsukeKin.Height = 0.2362204!
        Me.txtHitsuyouMakitsukeKin.Left = 4.411502!
        Me.txtHitsuyouMakitsukeKin.Name = "txtHitsuyouMakitsukeKin"
        Me.txtHitsuyouMakitsukeKin.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtHitsuyouMakitsukeKin.Text = "@@ [cm]"
        Me.txtHitsuyouMakitsukeKin.Top = 21.54991!
        Me.txtHitsuyouMakitsukeKin.Width = 2.532979!
        '
        'txtNeedMakikinBunshi
        '
        Me.txtNeedMakikinBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNeedMakikinBunshi.Border.TopColor = System.Drawing.Color.Black
    End Sub
End Class
