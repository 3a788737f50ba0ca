Partial Public Class S_ActRept_06_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Creates the sheet's sections and controls and adds the controls to the section that the
    ''' code-behind fills. Controls that no layout part places get a plain place in declaration
    ''' order (S_ActRept_Layout.PlainPlace).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.σH_σH = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.σWw_Shiki = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.σWw = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.σH = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.εk_S1_S2 = New DataDynamics.ActiveReports.Label
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.εk = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.εk2 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.σWw2_shiki = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.σWw2 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Hxb_Hxb = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Vs1 = New DataDynamics.ActiveReports.Label
        Me.Hys1 = New DataDynamics.ActiveReports.Label
        Me.Hx1 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Vsb1 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Hxb1 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Hxb_σHsin = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Hxb_θ = New DataDynamics.ActiveReports.Label
        Me.Hxb_S1_S2 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Hxb_σWw = New DataDynamics.ActiveReports.Label
        Me.S_SubRept_06_2_a = New DataDynamics.ActiveReports.SubReport
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Hx_θ = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Hx_S1S2 = New DataDynamics.ActiveReports.Label
        Me.HxSSIGH = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Hx_Hx = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Hx_σWw = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label29, Me.Label31, Me.Label38, Me.Label39, Me.Label40, Me.σH_σH, Me.Label42, Me.σWw_Shiki, Me.Label44, Me.Label45, Me.Label46, Me.σWw, Me.Label48, Me.Label49, Me.σH, Me.Label51, Me.Label52, Me.Label53, Me.Line5, Me.Label54, Me.Label55, Me.Line6, Me.Label56, Me.Label57, Me.Label58, Me.Line7, Me.Label59, Me.εk_S1_S2, Me.Line8, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.εk, Me.Label66, Me.εk2, Me.Label68, Me.Label69, Me.σWw2_shiki, Me.Label71, Me.σWw2, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Line9, Me.Label77, Me.Label78, Me.Label79, Me.Line10, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Hxb_Hxb, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Vs1, Me.Hys1, Me.Hx1, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Vsb1, Me.Label22, Me.Hxb1, Me.Label24, Me.Label25, Me.Hxb_σHsin, Me.Label27, Me.Line1, Me.Label28, Me.Line2, Me.Label35, Me.Label37, Me.Hxb_θ, Me.Hxb_S1_S2, Me.Label50, Me.Hxb_σWw, Me.S_SubRept_06_2_a, Me.Label5, Me.Line3, Me.Label7, Me.Label8, Me.Label9, Me.Line4, Me.Label14, Me.Label15, Me.Label16, Me.Label21, Me.Label23, Me.Label26, Me.Line11, Me.Label30, Me.Hx_θ, Me.Label33, Me.Line12, Me.Label34, Me.Hx_S1S2, Me.HxSSIGH, Me.Label43, Me.Label47, Me.Hx_Hx, Me.Label32, Me.Hx_σWw, Me.Label36})
        Dim subTop As Single = PlainPlace(0!, 3, Me.Label29, Me.Label31, Me.Label38, Me.Label39, Me.Label40, Me.σH_σH, Me.Label42, Me.σWw_Shiki, Me.Label44, Me.Label45, Me.Label46, Me.σWw, Me.Label48, Me.Label49, Me.σH, Me.Label51, Me.Label52, Me.Label53, Me.Line5, Me.Label54, Me.Label55, Me.Line6, Me.Label56, Me.Label57, Me.Label58, Me.Line7, Me.Label59, Me.εk_S1_S2, Me.Line8, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.εk, Me.Label66, Me.εk2, Me.Label68, Me.Label69, Me.σWw2_shiki, Me.Label71, Me.σWw2, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Line9, Me.Label77, Me.Label78, Me.Label79, Me.Line10, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Hxb_Hxb, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Vs1, Me.Hys1, Me.Hx1, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Vsb1, Me.Label22, Me.Hxb1, Me.Label24, Me.Label25, Me.Hxb_σHsin, Me.Label27, Me.Line1, Me.Label28, Me.Line2, Me.Label35, Me.Label37, Me.Hxb_θ, Me.Hxb_S1_S2, Me.Label50, Me.Hxb_σWw, Me.Label5, Me.Line3, Me.Label7, Me.Label8, Me.Label9, Me.Line4, Me.Label14, Me.Label15, Me.Label16, Me.Label21, Me.Label23, Me.Label26, Me.Line11, Me.Label30, Me.Hx_θ, Me.Label33, Me.Line12, Me.Label34, Me.Hx_S1S2, Me.HxSSIGH, Me.Label43, Me.Label47, Me.Hx_Hx, Me.Label32, Me.Hx_σWw, Me.Label36)
        Me.S_SubRept_06_2_a.Left = 0.0!
        Me.S_SubRept_06_2_a.Top = subTop
        Me.S_SubRept_06_2_a.Width = 7.145177!
        Me.S_SubRept_06_2_a.Height = 0.625!
        Me.Detail.Height = subTop + 0.625!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'S_ActRept_06_2
        '
        Me.PrintWidth = 7.145177!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
    End Sub

End Class
