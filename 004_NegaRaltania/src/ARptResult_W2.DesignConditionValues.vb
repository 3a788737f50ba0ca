Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtHikiageYuukoukakudo2
        '
        Me.txtHikiageYuukoukakudo2.Height = 0.2362204!
        Me.txtHikiageYuukoukakudo2.Left = 5.480562!
        Me.txtHikiageYuukoukakudo2.Name = "txtHikiageYuukoukakudo2"
        Me.txtHikiageYuukoukakudo2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageYuukoukakudo2.Text = " [°]"
        Me.txtHikiageYuukoukakudo2.Top = 1.7427!
        Me.txtHikiageYuukoukakudo2.Width = 0.7081568!
        '
        'txtRaltaniaKyoyouMage
        '
        Me.txtRaltaniaKyoyouMage.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouMage.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouMage.CanGrow = False
        Me.txtRaltaniaKyoyouMage.Height = 0.2362204!
        Me.txtRaltaniaKyoyouMage.Left = 4.850641!
        Me.txtRaltaniaKyoyouMage.Name = "txtRaltaniaKyoyouMage"
        Me.txtRaltaniaKyoyouMage.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouMage.Text = "@@"
        Me.txtRaltaniaKyoyouMage.Top = 2.362205!
        Me.txtRaltaniaKyoyouMage.Width = 0.6200157!
        '
        'txtRaltaniaKyoyouSendan
        '
        Me.txtRaltaniaKyoyouSendan.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouSendan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouSendan.CanGrow = False
        Me.txtRaltaniaKyoyouSendan.Height = 0.2362204!
        Me.txtRaltaniaKyoyouSendan.Left = 4.850641!
        Me.txtRaltaniaKyoyouSendan.Name = "txtRaltaniaKyoyouSendan"
        Me.txtRaltaniaKyoyouSendan.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouSendan.Text = "@@"
        Me.txtRaltaniaKyoyouSendan.Top = 2.608841!
        Me.txtRaltaniaKyoyouSendan.Width = 0.6200157!
        '
        'txtRaltaniaKyoyouShiatsu
        '
        Me.txtRaltaniaKyoyouShiatsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaKyoyouShiatsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaKyoyouShiatsu.CanGrow = False
        Me.txtRaltaniaKyoyouShiatsu.Height = 0.2362204!
        Me.txtRaltaniaKyoyouShiatsu.Left = 4.850641!
        Me.txtRaltaniaKyoyouShiatsu.Name = "txtRaltaniaKyoyouShiatsu"
        Me.txtRaltaniaKyoyouShiatsu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaKyoyouShiatsu.Text = "@@"
        Me.txtRaltaniaKyoyouShiatsu.Top = 2.845062!
        Me.txtRaltaniaKyoyouShiatsu.Width = 0.6200157!
        '
        'txtRaltaniaTyokkei
        '
        Me.txtRaltaniaTyokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaTyokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaTyokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaTyokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaTyokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaTyokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaTyokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaTyokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaTyokkei.CanGrow = False
        Me.txtRaltaniaTyokkei.Height = 0.2362204!
        Me.txtRaltaniaTyokkei.Left = 4.850641!
        Me.txtRaltaniaTyokkei.Name = "txtRaltaniaTyokkei"
        Me.txtRaltaniaTyokkei.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaTyokkei.Text = "@@"
        Me.txtRaltaniaTyokkei.Top = 3.947425!
        Me.txtRaltaniaTyokkei.Width = 0.6200157!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.CanGrow = False
        Me.TextBox12.Height = 0.2362204!
        Me.TextBox12.Left = 5.480561!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox12.Text = " [m]"
        Me.TextBox12.Top = 3.711204!
        Me.TextBox12.Width = 0.7081568!
        '
        'txtRaltaniaNagasa
        '
        Me.txtRaltaniaNagasa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaNagasa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaNagasa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaNagasa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaNagasa.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaNagasa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaNagasa.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaNagasa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaNagasa.CanGrow = False
        Me.txtRaltaniaNagasa.Height = 0.2362204!
        Me.txtRaltaniaNagasa.Left = 4.850641!
        Me.txtRaltaniaNagasa.Name = "txtRaltaniaNagasa"
        Me.txtRaltaniaNagasa.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaNagasa.Text = "@@"
        Me.txtRaltaniaNagasa.Top = 3.711204!
        Me.txtRaltaniaNagasa.Width = 0.6200157!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Height = 0.2362204!
        Me.TextBox15.Left = 5.480561!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox15.Text = " [m]"
        Me.TextBox15.Top = 3.947425!
        Me.TextBox15.Width = 0.7081568!
        '
        'txtWireToritsukeKakudo
        '
        Me.txtWireToritsukeKakudo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWireToritsukeKakudo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeKakudo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWireToritsukeKakudo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeKakudo.Border.RightColor = System.Drawing.Color.Black
        Me.txtWireToritsukeKakudo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeKakudo.Border.TopColor = System.Drawing.Color.Black
        Me.txtWireToritsukeKakudo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeKakudo.CanGrow = False
        Me.txtWireToritsukeKakudo.Height = 0.2362204!
        Me.txtWireToritsukeKakudo.Left = 4.850641!
        Me.txtWireToritsukeKakudo.Name = "txtWireToritsukeKakudo"
        Me.txtWireToritsukeKakudo.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtWireToritsukeKakudo.Text = "@@"
        Me.txtWireToritsukeKakudo.Top = 4.577347!
        Me.txtWireToritsukeKakudo.Width = 0.6200157!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.CanGrow = False
        Me.TextBox18.Height = 0.2362204!
        Me.TextBox18.Left = 5.480561!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox18.Text = " [°]"
        Me.TextBox18.Top = 4.577347!
        Me.TextBox18.Width = 0.7081568!
        '
        'txtNegaZenkajyuu
        '
        Me.txtNegaZenkajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu.CanGrow = False
        Me.txtNegaZenkajyuu.Height = 0.2362204!
        Me.txtNegaZenkajyuu.Left = 4.85064!
        Me.txtNegaZenkajyuu.Name = "txtNegaZenkajyuu"
        Me.txtNegaZenkajyuu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtNegaZenkajyuu.Text = "@@"
        Me.txtNegaZenkajyuu.Top = 5.292733!
        Me.txtNegaZenkajyuu.Width = 0.6200157!
        '
        'txtNegaZenkajyuu2
        '
        Me.txtNegaZenkajyuu2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu2.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu2.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaZenkajyuu2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaZenkajyuu2.CanGrow = False
        Me.txtNegaZenkajyuu2.Height = 0.2362204!
        Me.txtNegaZenkajyuu2.Left = 5.480561!
        Me.txtNegaZenkajyuu2.Name = "txtNegaZenkajyuu2"
        Me.txtNegaZenkajyuu2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtNegaZenkajyuu2.Text = " [kgf]"
        Me.txtNegaZenkajyuu2.Top = 5.292733!
        Me.txtNegaZenkajyuu2.Width = 0.7081568!
        '
        'txtNegaHonsuu
        '
        Me.txtNegaHonsuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaHonsuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHonsuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaHonsuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHonsuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaHonsuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHonsuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaHonsuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHonsuu.CanGrow = False
        Me.txtNegaHonsuu.Height = 0.2362204!
        Me.txtNegaHonsuu.Left = 4.85064!
        Me.txtNegaHonsuu.Name = "txtNegaHonsuu"
        Me.txtNegaHonsuu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtNegaHonsuu.Text = "@@"
        Me.txtNegaHonsuu.Top = 5.901821!
        Me.txtNegaHonsuu.Width = 0.6200157!
        '
        'TextBox120
        '
        Me.TextBox120.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox120.CanGrow = False
        Me.TextBox120.Height = 0.2362204!
        Me.TextBox120.Left = 5.480561!
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox120.Text = " [本]"
        Me.TextBox120.Top = 5.901821!
        Me.TextBox120.Width = 0.7081568!
        '
        'txtNegaHukasa
        '
        Me.txtNegaHukasa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNegaHukasa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHukasa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNegaHukasa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHukasa.Border.RightColor = System.Drawing.Color.Black
        Me.txtNegaHukasa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHukasa.Border.TopColor = System.Drawing.Color.Black
        Me.txtNegaHukasa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNegaHukasa.CanGrow = False
        Me.txtNegaHukasa.Height = 0.2362204!
        Me.txtNegaHukasa.Left = 4.85064!
        Me.txtNegaHukasa.Name = "txtNegaHukasa"
        Me.txtNegaHukasa.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtNegaHukasa.Text = "@@"
        Me.txtNegaHukasa.Top = 6.148457!
        Me.txtNegaHukasa.Width = 0.6200157!
        '
        'TextBox124
        '
        Me.TextBox124.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox124.CanGrow = False
        Me.TextBox124.Height = 0.2362204!
        Me.TextBox124.Left = 5.480561!
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox124.Text = " [m]"
        Me.TextBox124.Top = 6.148457!
        Me.TextBox124.Width = 0.7081568!
        '
        'txtHikiageHitsuyouAnzenritsu
        '
        Me.txtHikiageHitsuyouAnzenritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikiageHitsuyouAnzenritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHikiageHitsuyouAnzenritsu.CanGrow = False
        Me.txtHikiageHitsuyouAnzenritsu.Height = 0.2362204!
        Me.txtHikiageHitsuyouAnzenritsu.Left = 4.85064!
        Me.txtHikiageHitsuyouAnzenritsu.Name = "txtHikiageHitsuyouAnzenritsu"
        Me.txtHikiageHitsuyouAnzenritsu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtHikiageHitsuyouAnzenritsu.Text = "@@"
        Me.txtHikiageHitsuyouAnzenritsu.Top = 7.014598!
        Me.txtHikiageHitsuyouAnzenritsu.Width = 0.6200157!
        '
        'txtDaitsukeWireHitsuyouanzenritsu
        '
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHitsuyouanzenritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDaitsukeWireHitsuyouanzenritsu.CanGrow = False
        Me.txtDaitsukeWireHitsuyouanzenritsu.Height = 0.2362204!
        Me.txtDaitsukeWireHitsuyouanzenritsu.Left = 4.85064!
        Me.txtDaitsukeWireHitsuyouanzenritsu.Name = "txtDaitsukeWireHitsuyouanzenritsu"
        Me.txtDaitsukeWireHitsuyouanzenritsu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtDaitsukeWireHitsuyouanzenritsu.Text = "@@"
        Me.txtDaitsukeWireHitsuyouanzenritsu.Top = 7.25082!
        Me.txtDaitsukeWireHitsuyouanzenritsu.Width = 0.6200157!
        '
        'txtRaltaniaSyubetsu
        '
        Me.txtRaltaniaSyubetsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRaltaniaSyubetsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaSyubetsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRaltaniaSyubetsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaSyubetsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRaltaniaSyubetsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaSyubetsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRaltaniaSyubetsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtRaltaniaSyubetsu.CanGrow = False
        Me.txtRaltaniaSyubetsu.Height = 0.2362204!
        Me.txtRaltaniaSyubetsu.Left = 1.837681!
        Me.txtRaltaniaSyubetsu.Name = "txtRaltaniaSyubetsu"
        Me.txtRaltaniaSyubetsu.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaSyubetsu.Text = "@@"
        Me.txtRaltaniaSyubetsu.Top = 3.464567!
        Me.txtRaltaniaSyubetsu.Width = 4.353734!
        '
        'txtRaltaniaKyoyouMage2
        '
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
        Me.txtRaltaniaKyoyouMage2.Text = " [kgf/mm²]"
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
        Me.txtRaltaniaKyoyouSendan2.Text = " [kgf/mm²]"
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
        Me.txtRaltaniaKyoyouShiatsu2.Text = " [kgf/mm²]"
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
        Me.txtHikiageHitsuyouAnzenritsu_2.Text = "○○"
        Me.txtHikiageHitsuyouAnzenritsu_2.Top = 12.66823!
        Me.txtHikiageHitsuyouAnzenritsu_2.Width = 4.251969!
        '
        'TextBox
        '
        Me.TextBox.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox.CanGrow = False
        Me.TextBox.Height = 0.2362204!
        Me.TextBox.Left = 0.9819552!
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox.Text = "ワイヤの取付け位置 L ・・・・・・・・・・・・・・・・・"
        Me.TextBox.Top = 4.813566!
        Me.TextBox.Width = 3.873221!
        '
        'txtWireToritsukeIchi
        '
        Me.txtWireToritsukeIchi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWireToritsukeIchi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeIchi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWireToritsukeIchi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeIchi.Border.RightColor = System.Drawing.Color.Black
        Me.txtWireToritsukeIchi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeIchi.Border.TopColor = System.Drawing.Color.Black
        Me.txtWireToritsukeIchi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsukeIchi.CanGrow = False
        Me.txtWireToritsukeIchi.Height = 0.2362204!
        Me.txtWireToritsukeIchi.Left = 4.850641!
        Me.txtWireToritsukeIchi.Name = "txtWireToritsukeIchi"
        Me.txtWireToritsukeIchi.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtWireToritsukeIchi.Text = "@@"
        Me.txtWireToritsukeIchi.Top = 4.813566!
        Me.txtWireToritsukeIchi.Width = 0.6200157!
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
        Me.TextBox14.Height = 0.2362204!
        Me.TextBox14.Left = 5.480561!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.TextBox14.Text = " [m]"
        Me.TextBox14.Top = 4.813566!
        Me.TextBox14.Width = 0.7081568!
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
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Height = 0.2362204!
        Me.TextBox10.Left = 0.9819552!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox10.Text = "ワイヤの取付け点に加わる荷重 T'  ・・・・・・・・・・・・"
        Me.TextBox10.Top = 5.053151!
        Me.TextBox10.Width = 3.873221!
        '
        'txtWireToritsuketenKajyuu
        '
        Me.txtWireToritsuketenKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu.CanGrow = False
        Me.txtWireToritsuketenKajyuu.Height = 0.2362204!
        Me.txtWireToritsuketenKajyuu.Left = 4.85064!
        Me.txtWireToritsuketenKajyuu.Name = "txtWireToritsuketenKajyuu"
        Me.txtWireToritsuketenKajyuu.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtWireToritsuketenKajyuu.Text = "@@"
        Me.txtWireToritsuketenKajyuu.Top = 5.053151!
        Me.txtWireToritsuketenKajyuu.Width = 0.6200157!
        '
        'txtWireToritsuketenKajyuu2
        '
        Me.txtWireToritsuketenKajyuu2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu2.Border.RightColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu2.Border.TopColor = System.Drawing.Color.Black
        Me.txtWireToritsuketenKajyuu2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtWireToritsuketenKajyuu2.CanGrow = False
        Me.txtWireToritsuketenKajyuu2.Height = 0.2362204!
        Me.txtWireToritsuketenKajyuu2.Left = 5.480561!
        Me.txtWireToritsuketenKajyuu2.Name = "txtWireToritsuketenKajyuu2"
        Me.txtWireToritsuketenKajyuu2.Style = "text-align: left; white-space: nowrap; vertical-align: middle; "
        Me.txtWireToritsuketenKajyuu2.Text = " [kgf]"
        Me.txtWireToritsuketenKajyuu2.Top = 5.053151!
        Me.txtWireToritsuketenKajyuu2.Width = 0.7081568!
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
        Me.txtWeKansan.Left = 5.0!
        Me.txtWeKansan.Name = "txtWeKansan"
        Me.txtWeKansan.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtWeKansan.Text = "※ We' = We × 9.81 × 10"
        Me.txtWeKansan.Top = 10.61459!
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
        Me.txtWeKansan1.Left = 6.755495!
        Me.txtWeKansan1.Name = "txtWeKansan1"
        Me.txtWeKansan1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtWeKansan1.Text = "-3"
        Me.txtWeKansan1.Top = 10.61458!
        Me.txtWeKansan1.Visible = False
        Me.txtWeKansan1.Width = 0.1354167!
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
        Me.TextBox11.Left = 5.083333!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; "
        Me.TextBox11.Text = "3"
        Me.TextBox11.Top = 11.09375!
        Me.TextBox11.Width = 0.2395833!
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
        Me.TextBox17.Left = 5.083333!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; vertical-align: bottom; "
        Me.TextBox17.Text = "4"
        Me.TextBox17.Top = 10.875!
        Me.TextBox17.Width = 0.2395833!
        '
        'txtPsShiki2
        '
        Me.txtPsShiki2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPsShiki2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPsShiki2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki2.Border.RightColor = System.Drawing.Color.Black
        Me.txtPsShiki2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki2.Border.TopColor = System.Drawing.Color.Black
        Me.txtPsShiki2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPsShiki2.CanGrow = False
        Me.txtPsShiki2.Height = 0.2362203!
        Me.txtPsShiki2.Left = 4.041667!
        Me.txtPsShiki2.Name = "txtPsShiki2"
        Me.txtPsShiki2.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }"
        Me.txtPsShiki2.Top = 11.66538!
        Me.txtPsShiki2.Width = 2.934629!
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
        Me.txtPsShiki1.Left = 0.6770833!
        Me.txtPsShiki1.Name = "txtPsShiki1"
        Me.txtPsShiki1.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)"
        Me.txtPsShiki1.Top = 11.30208!
        Me.txtPsShiki1.Width = 6.299213!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
