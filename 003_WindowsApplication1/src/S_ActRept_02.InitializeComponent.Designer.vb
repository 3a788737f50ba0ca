Partial Public Class S_ActRept_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Creates the sheet's sections and controls and adds the controls to the section that the
    ''' code-behind fills. Controls that no layout part places get a plain place in declaration
    ''' order (S_ActRept_Layout.PlainPlace).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.t_2_7 = New DataDynamics.ActiveReports.TextBox
        Me.t_2_8 = New DataDynamics.ActiveReports.TextBox
        Me.t_2_4 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Line162 = New DataDynamics.ActiveReports.Line
        Me.Line163 = New DataDynamics.ActiveReports.Line
        Me.Line164 = New DataDynamics.ActiveReports.Line
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.t_3_1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.t_3_2 = New DataDynamics.ActiveReports.TextBox
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.t_3_15 = New DataDynamics.ActiveReports.TextBox
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.t_3_3 = New DataDynamics.ActiveReports.TextBox
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.t_3_4 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_6 = New DataDynamics.ActiveReports.TextBox
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.t_3_7 = New DataDynamics.ActiveReports.TextBox
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.t_3_8 = New DataDynamics.ActiveReports.TextBox
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.t_3_16 = New DataDynamics.ActiveReports.TextBox
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.t_4_4 = New DataDynamics.ActiveReports.TextBox
        Me.t_4_5 = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.t_3_11 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_12 = New DataDynamics.ActiveReports.TextBox
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.t_3_17 = New DataDynamics.ActiveReports.TextBox
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.Line31 = New DataDynamics.ActiveReports.Line
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Line35 = New DataDynamics.ActiveReports.Line
        Me.Line36 = New DataDynamics.ActiveReports.Line
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Line37 = New DataDynamics.ActiveReports.Line
        Me.Line38 = New DataDynamics.ActiveReports.Line
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Line41 = New DataDynamics.ActiveReports.Line
        Me.t_3_14 = New DataDynamics.ActiveReports.TextBox
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Line42 = New DataDynamics.ActiveReports.Line
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.Line43 = New DataDynamics.ActiveReports.Line
        Me.t_4_2 = New DataDynamics.ActiveReports.TextBox
        Me.t_4_3 = New DataDynamics.ActiveReports.TextBox
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.t_4_6 = New DataDynamics.ActiveReports.TextBox
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.Line44 = New DataDynamics.ActiveReports.Line
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.t_5_1 = New DataDynamics.ActiveReports.TextBox
        Me.t_5_3 = New DataDynamics.ActiveReports.TextBox
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.t_5_4 = New DataDynamics.ActiveReports.TextBox
        Me.t_5_2 = New DataDynamics.ActiveReports.TextBox
        Me.t_4_1 = New DataDynamics.ActiveReports.TextBox
        Me.t_2_1 = New DataDynamics.ActiveReports.TextBox
        Me.t_2_2 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_10 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_9 = New DataDynamics.ActiveReports.TextBox
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.t_2_6 = New DataDynamics.ActiveReports.TextBox
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.t_2_3 = New DataDynamics.ActiveReports.TextBox
        Me.t_2_5 = New DataDynamics.ActiveReports.TextBox
        Me.t_1_1 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_18 = New DataDynamics.ActiveReports.TextBox
        Me.t_3_19 = New DataDynamics.ActiveReports.TextBox
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.t_3_13 = New DataDynamics.ActiveReports.TextBox
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.Label125 = New DataDynamics.ActiveReports.Label
        Me.Line39 = New DataDynamics.ActiveReports.Line
        Me.Line40 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line32 = New DataDynamics.ActiveReports.Line
        Me.Line33 = New DataDynamics.ActiveReports.Line
        Me.Line34 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line45 = New DataDynamics.ActiveReports.Line
        Me.Line46 = New DataDynamics.ActiveReports.Line
        Me.Line47 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line48 = New DataDynamics.ActiveReports.Line
        Me.Line49 = New DataDynamics.ActiveReports.Line
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line50 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line51 = New DataDynamics.ActiveReports.Line
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label28, Me.t_2_7, Me.t_2_8, Me.t_2_4, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label9, Me.Line1, Me.Label10, Me.Label11, Me.Label12, Me.Line2, Me.Label15, Me.Line162, Me.Line163, Me.Line164, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Line15, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Line5, Me.Line7, Me.Label37, Me.t_3_1, Me.TextBox6, Me.Label38, Me.Label39, Me.Label41, Me.Label40, Me.TextBox8, Me.Label42, Me.Label43, Me.t_3_2, Me.Label44, Me.t_3_15, Me.Line11, Me.Line12, Me.Line13, Me.Label45, Me.Label47, Me.Label46, Me.Label48, Me.Label49, Me.Label50, Me.Line14, Me.Label51, Me.Label52, Me.Label53, Me.Line19, Me.Label54, Me.Label55, Me.Label56, Me.Line23, Me.Label57, Me.t_3_3, Me.Label58, Me.t_3_4, Me.t_3_5, Me.TextBox13, Me.t_3_6, Me.Line24, Me.Label59, Me.t_3_7, Me.Label60, Me.t_3_8, Me.Label61, Me.Label62, Me.t_3_16, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Line28, Me.Label69, Me.t_4_4, Me.t_4_5, Me.Label70, Me.t_3_11, Me.t_3_12, Me.Label71, Me.Line29, Me.Label72, Me.t_3_17, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Line30, Me.Line31, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Line35, Me.Line36, Me.Label86, Me.Line37, Me.Line38, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label96, Me.Line41, Me.t_3_14, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Line42, Me.Label103, Me.Label104, Me.Line43, Me.t_4_2, Me.t_4_3, Me.Label105, Me.t_4_6, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Line44, Me.Label110, Me.Label111, Me.Label112, Me.t_5_1, Me.t_5_3, Me.Label113, Me.Label114, Me.t_5_4, Me.t_5_2, Me.t_4_1, Me.t_2_1, Me.t_2_2, Me.t_3_10, Me.t_3_9, Me.Label13, Me.Label14, Me.t_2_6, Me.Label16, Me.t_2_3, Me.t_2_5, Me.t_1_1, Me.t_3_18, Me.t_3_19, Me.Label95, Me.t_3_13, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Line39, Me.Line40, Me.Line6, Me.Line32, Me.Line33, Me.Line34, Me.Line16, Me.Line17, Me.Line18, Me.Line45, Me.Line46, Me.Line47, Me.Line20, Me.Line21, Me.Line22, Me.Line25, Me.Line48, Me.Line49, Me.Line26, Me.Line27, Me.Line50, Me.Line3, Me.Line4, Me.Line51})
        Me.GroupHeader1.Height = PlainPlace(0!, 7, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label28, Me.t_2_7, Me.t_2_8, Me.t_2_4, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label9, Me.Line1, Me.Label10, Me.Label11, Me.Label12, Me.Line2, Me.Label15, Me.Line162, Me.Line163, Me.Line164, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label27, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Line15, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Line5, Me.Line7, Me.Label37, Me.t_3_1, Me.TextBox6, Me.Label38, Me.Label39, Me.Label41, Me.Label40, Me.TextBox8, Me.Label42, Me.Label43, Me.t_3_2, Me.Label44, Me.t_3_15, Me.Line11, Me.Line12, Me.Line13, Me.Label45, Me.Label47, Me.Label46, Me.Label48, Me.Label49, Me.Label50, Me.Line14, Me.Label51, Me.Label52, Me.Label53, Me.Line19, Me.Label54, Me.Label55, Me.Label56, Me.Line23, Me.Label57, Me.t_3_3, Me.Label58, Me.t_3_4, Me.t_3_5, Me.TextBox13, Me.t_3_6, Me.Line24, Me.Label59, Me.t_3_7, Me.Label60, Me.t_3_8, Me.Label61, Me.Label62, Me.t_3_16, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Line28, Me.Label69, Me.t_4_4, Me.t_4_5, Me.Label70, Me.t_3_11, Me.t_3_12, Me.Label71, Me.Line29, Me.Label72, Me.t_3_17, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Line30, Me.Line31, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Line35, Me.Line36, Me.Label86, Me.Line37, Me.Line38, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label96, Me.Line41, Me.t_3_14, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Line42, Me.Label103, Me.Label104, Me.Line43, Me.t_4_2, Me.t_4_3, Me.Label105, Me.t_4_6, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Line44, Me.Label110, Me.Label111, Me.Label112, Me.t_5_1, Me.t_5_3, Me.Label113, Me.Label114, Me.t_5_4, Me.t_5_2, Me.t_4_1, Me.t_2_1, Me.t_2_2, Me.t_3_10, Me.t_3_9, Me.Label13, Me.Label14, Me.t_2_6, Me.Label16, Me.t_2_3, Me.t_2_5, Me.t_1_1, Me.t_3_18, Me.t_3_19, Me.Label95, Me.t_3_13, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Line39, Me.Line40, Me.Line6, Me.Line32, Me.Line33, Me.Line34, Me.Line16, Me.Line17, Me.Line18, Me.Line45, Me.Line46, Me.Line47, Me.Line20, Me.Line21, Me.Line22, Me.Line25, Me.Line48, Me.Line49, Me.Line26, Me.Line27, Me.Line50, Me.Line3, Me.Line4, Me.Line51)
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'S_ActRept_02
        '
        Me.PrintWidth = 7.145177!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
    End Sub

End Class
