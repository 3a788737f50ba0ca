Partial Public Class ActReptCon_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' デザイナで作成したレポートのコントロールを生成し、明細セクションに配置する
    ''' </summary>
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

    ''' <summary>
    ''' コントロールの生成、明細セクション、見出しと引揚力の式（Vc の式まで）
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Vc_coment = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.G_Tani = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.hwComent = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Ve1 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Ve2 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Ve3 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Ve4 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Ve5 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Ve6 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Ve7 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Ve8 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Ve9 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Ve10 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Vc1 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Vc2 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Vc3 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Vc4 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.G1 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.G2 = New DataDynamics.ActiveReports.Label
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.G3 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.G4 = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.G_Hw = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.G5 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.G6 = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.G7 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.G8 = New DataDynamics.ActiveReports.Label
        Me.G9 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.SF1 = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.SF2 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.SF3 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.SF4 = New DataDynamics.ActiveReports.Label
        Me.SF5 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.SF6 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.SF7 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.SF8 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.SF2_1 = New DataDynamics.ActiveReports.Label
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.SF2_2 = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.SF2_3 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.SF2_4 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.SF2_6 = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.SF2_7 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.SF2_8 = New DataDynamics.ActiveReports.Label
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.SF2_9 = New DataDynamics.ActiveReports.Label
        Me.Label128 = New DataDynamics.ActiveReports.Label
        Me.SF2_10 = New DataDynamics.ActiveReports.Label
        Me.Label130 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.SF2_11 = New DataDynamics.ActiveReports.Label
        Me.Label134 = New DataDynamics.ActiveReports.Label
        Me.SF2_12 = New DataDynamics.ActiveReports.Label
        Me.Label136 = New DataDynamics.ActiveReports.Label
        Me.SF2_13 = New DataDynamics.ActiveReports.Label
        Me.SF2_14_1 = New DataDynamics.ActiveReports.Label
        Me.Label133 = New DataDynamics.ActiveReports.Label
        Me.Label138 = New DataDynamics.ActiveReports.Label
        Me.SF2_15_1 = New DataDynamics.ActiveReports.Label
        Me.Label140 = New DataDynamics.ActiveReports.Label
        Me.SF2_16 = New DataDynamics.ActiveReports.Label
        Me.Label142 = New DataDynamics.ActiveReports.Label
        Me.SF2_17 = New DataDynamics.ActiveReports.Label
        Me.Label144 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label145 = New DataDynamics.ActiveReports.Label
        Me.Label146 = New DataDynamics.ActiveReports.Label
        Me.Label147 = New DataDynamics.ActiveReports.Label
        Me.Label148 = New DataDynamics.ActiveReports.Label
        Me.Label149 = New DataDynamics.ActiveReports.Label
        Me.Label150 = New DataDynamics.ActiveReports.Label
        Me.Hw_Tani = New DataDynamics.ActiveReports.Label
        Me.γw_Tani = New DataDynamics.ActiveReports.Label
        Me.G_γc_Coment = New DataDynamics.ActiveReports.Label
        Me.G_γw_Coment = New DataDynamics.ActiveReports.Label
        Me.G_γc_Tani = New DataDynamics.ActiveReports.Label
        Me.G_γc = New DataDynamics.ActiveReports.Label
        Me.SF2_γe = New DataDynamics.ActiveReports.Label
        Me.G_γc_Henkan = New DataDynamics.ActiveReports.Label
        Me.SF2_γe_Henkan = New DataDynamics.ActiveReports.Label
        Me.SF2_γe_Tani = New DataDynamics.ActiveReports.Label
        Me.γe_Jo3 = New DataDynamics.ActiveReports.Label
        Me.G_Jo3 = New DataDynamics.ActiveReports.Label
        Me.SF_γw_coment = New DataDynamics.ActiveReports.Label
        Me.SF_γe = New DataDynamics.ActiveReports.Label
        Me.SF_γe_Henkan = New DataDynamics.ActiveReports.Label
        Me.SF_γe_Tani = New DataDynamics.ActiveReports.Label
        Me.in2_2 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.SF2_14_2 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.SF2_15_2 = New DataDynamics.ActiveReports.Label
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vc_coment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hwComent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ve10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_Hw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_14_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_15_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hw_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.γw_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_γc_Coment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_γw_Coment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_γc_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_γc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_γe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_γc_Henkan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_γe_Henkan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_γe_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.γe_Jo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G_Jo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_γw_coment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_γe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_γe_Henkan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF_γe_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.in2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_14_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SF2_15_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label2, Me.Label31, Me.Label1, Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label29, Me.Label8, Me.Label9, Me.Line2, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Vc_coment, Me.Label20, Me.Label21, Me.Label22, Me.G_Tani, Me.Label24, Me.Label25, Me.hwComent, Me.Label27, Me.Ve1, Me.Label30, Me.Ve2, Me.Label33, Me.Ve3, Me.Label35, Me.Ve4, Me.Label37, Me.Ve5, Me.Label39, Me.Ve6, Me.Label41, Me.Ve7, Me.Label43, Me.Label45, Me.Label46, Me.Label47, Me.Line3, Me.Label48, Me.Ve8, Me.Label50, Me.Label51, Me.Label52, Me.Ve9, Me.Label54, Me.Label56, Me.Ve10, Me.Label58, Me.Label59, Me.Label60, Me.Vc1, Me.Label62, Me.Vc2, Me.Label64, Me.Vc3, Me.Label66, Me.Vc4, Me.Label68, Me.Label69, Me.Label70, Me.G1, Me.Label72, Me.G2, Me.Label74, Me.G3, Me.Label76, Me.G4, Me.Label78, Me.G_Hw, Me.Label80, Me.G5, Me.Label82, Me.G6, Me.Label84, Me.G7, Me.Label86, Me.G8, Me.G9, Me.Label89, Me.Line4, Me.SF1, Me.Label91, Me.SF2, Me.Label93, Me.SF3, Me.Label95, Me.SF4, Me.SF5, Me.Label98, Me.SF6, Me.Label100, Me.Label101, Me.SF7, Me.Label103, Me.Label104, Me.SF8, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Line5, Me.Label110, Me.Label111, Me.SF2_1, Me.Line6, Me.Label114, Me.SF2_2, Me.Label116, Me.SF2_3, Me.Label118, Me.SF2_4, Me.Label120, Me.SF2_6, Me.Label122, Me.SF2_7, Me.Label124, Me.SF2_8, Me.Label126, Me.SF2_9, Me.Label128, Me.SF2_10, Me.Label130, Me.Label131, Me.SF2_11, Me.Label134, Me.SF2_12, Me.Label136, Me.SF2_13, Me.SF2_14_1, Me.Label133, Me.Label138, Me.SF2_15_1, Me.Label140, Me.SF2_16, Me.Label142, Me.SF2_17, Me.Label144, Me.Line11, Me.Line12, Me.Line13, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149, Me.Label150, Me.Hw_Tani, Me.γw_Tani, Me.G_γc_Coment, Me.G_γw_Coment, Me.G_γc_Tani, Me.G_γc, Me.SF2_γe, Me.G_γc_Henkan, Me.SF2_γe_Henkan, Me.SF2_γe_Tani, Me.γe_Jo3, Me.G_Jo3, Me.SF_γw_coment, Me.SF_γe, Me.SF_γe_Henkan, Me.SF_γe_Tani, Me.in2_2, Me.Line7, Me.SF2_14_2, Me.Label23, Me.Label26, Me.SF2_15_2})
        Me.Detail.Height = 9.6!
        Me.Detail.Name = "Detail"
        '
        'Label2
        '
        Me.Label2.Height = 0.172244!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right; "
        Me.Label2.Text = ""
        Me.Label2.Top = 0!
        Me.Label2.Width = 3.58661!
        '
        'Label1
        '
        Me.Label1.Height = 0.172244!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "2. 引揚力に対する検討"
        Me.Label1.Top = 0.197917!
        Me.Label1.Width = 2.21145!
        '
        'Label4
        '
        Me.Label4.Height = 0.172244!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.791667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: center; "
        Me.Label4.Text = "γe・(Ve - Vc) + G"
        Me.Label4.Top = 0.40625!
        Me.Label4.Width = 1.75!
        '
        'Label3
        '
        Me.Label3.Height = 0.172244!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.314961!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = ""
        Me.Label3.Text = "SF ="
        Me.Label3.Top = 0.520833!
        Me.Label3.Width = 0.367699!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.697917!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.59375!
        Me.Line1.Width = 1.94792!
        Me.Line1.X1 = 0.697917!
        Me.Line1.X2 = 2.64583!
        Me.Line1.Y1 = 0.59375!
        Me.Line1.Y2 = 0.59375!
        '
        'Label5
        '
        Me.Label5.Height = 0.172244!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.791667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: center; "
        Me.Label5.Text = "T・sinα"
        Me.Label5.Top = 0.635417!
        Me.Label5.Width = 1.75!
        '
        'Label6
        '
        Me.Label6.Height = 0.172244!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.76042!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = "＞ F"
        Me.Label6.Top = 0.520833!
        Me.Label6.Width = 0.6!
        '
        'Label7
        '
        Me.Label7.Height = 0.172244!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.314961!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: left; "
        Me.Label7.Text = "(F ： 必要安全率)"
        Me.Label7.Top = 0.84375!
        Me.Label7.Width = 2.4!
        '
        'Label8
        '
        Me.Label8.Height = 0.172244!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.314961!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: left; "
        Me.Label8.Text = "引揚力に抵抗する土の体積 ： Ve (m  )"
        Me.Label8.Top = 1.11458!
        Me.Label8.Width = 3.34687!
        '
        'Label29
        '
        Me.Label29.Height = 0.125!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.4!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label29.Text = "3"
        Me.Label29.Top = 1.08333!
        Me.Label29.Width = 0.0833333!
        '
        'Label9
        '
        Me.Label9.Height = 0.172244!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.314961!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: left; "
        Me.Label9.Text = "Ve = h1・{B1・B2 + (B1 + B2)・h1・tanθ +"
        Me.Label9.Top = 1.375!
        Me.Label9.Width = 3.5!
        '
        'Label10
        '
        Me.Label10.Height = 0.172244!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: center; "
        Me.Label10.Text = "4"
        Me.Label10.Top = 1.27083!
        Me.Label10.Width = 0.138533!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 2.97917!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.45833!
        Me.Line2.Width = 0.177083!
        Me.Line2.X1 = 2.97917!
        Me.Line2.X2 = 3.15625!
        Me.Line2.Y1 = 1.45833!
        Me.Line2.Y2 = 1.45833!
        '
        'Label11
        '
        Me.Label11.Height = 0.172244!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: center; "
        Me.Label11.Text = "3"
        Me.Label11.Top = 1.5!
        Me.Label11.Width = 0.138533!
        '
        'Label12
        '
        Me.Label12.Height = 0.172244!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.16667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: left; "
        Me.Label12.Text = "・h1 ・tan θ}"
        Me.Label12.Top = 1.375!
        Me.Label12.Width = 1.4!
        '
        'Label13
        '
        Me.Label13.Height = 0.125!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.46!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label13.Text = "2"
        Me.Label13.Top = 1.34375!
        Me.Label13.Width = 0.0833333!
        '
        'Label14
        '
        Me.Label14.Height = 0.125!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.8!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label14.Text = "2"
        Me.Label14.Top = 1.34375!
        Me.Label14.Width = 0.0833333!
        '
        'Label15
        '
        Me.Label15.Height = 0.172244!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.314961!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: left; "
        Me.Label15.Text = "ここでθは引揚力有効角度とする。"
        Me.Label15.Top = 1.63542!
        Me.Label15.Width = 3.84687!
        '
        'Label16
        '
        Me.Label16.Height = 0.172244!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.314961!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: left; "
        Me.Label16.Text = "基礎体の体積 ： Vc (m  )"
        Me.Label16.Top = 2.09375!
        Me.Label16.Width = 3.34687!
        '
        'Label31
        '
        Me.Label31.Height = 0.125!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.66!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label31.Text = "3"
        Me.Label31.Top = 2.0625!
        Me.Label31.Width = 0.0833333!
        '
        'Label17
        '
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
