<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActReptCon_02
    Inherits DataDynamics.ActiveReports.ActiveReport3
	
	' NOTE: The following procedure is required by the ActiveReports Designer
	' It can be modified using the ActiveReports Designer.
	' Do not modify it using the code editor.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		
		'This call is required by the ActiveReports Designer.
		InitializeComponent()
		
	End Sub
	
	'Control を破棄するために Form によりオーバーライドされます。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	
	'自動生成された ActiveReports デザイナーに必要です
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vc_coment As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents G_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents hwComent As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label
    Friend WithEvents Ve10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vc1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vc2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vc3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vc4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label68 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label69 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents G1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents G2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label74 As DataDynamics.ActiveReports.Label
    Friend WithEvents G3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents G4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents G_Hw As DataDynamics.ActiveReports.Label
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    Friend WithEvents G5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents G6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label84 As DataDynamics.ActiveReports.Label
    Friend WithEvents G7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents G8 As DataDynamics.ActiveReports.Label
    Friend WithEvents G9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents SF1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF4 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label108 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label109 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label110 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label111 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label114 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label116 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label118 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label120 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label124 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label126 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label128 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label130 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label131 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label134 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label136 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_13 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_14_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label133 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label138 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_15_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label140 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label142 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label144 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label145 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label146 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label147 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label148 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label149 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label150 As DataDynamics.ActiveReports.Label
    Friend WithEvents Hw_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents γw_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents G_γc_Coment As DataDynamics.ActiveReports.Label
    Friend WithEvents G_γw_Coment As DataDynamics.ActiveReports.Label
    Friend WithEvents G_γc_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents G_γc As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_γe As DataDynamics.ActiveReports.Label
    Friend WithEvents G_γc_Henkan As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_γe_Henkan As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_γe_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents γe_Jo3 As DataDynamics.ActiveReports.Label
    Friend WithEvents G_Jo3 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF_γw_coment As DataDynamics.ActiveReports.Label
    Friend WithEvents SF_γe As DataDynamics.ActiveReports.Label
    Friend WithEvents SF_γe_Henkan As DataDynamics.ActiveReports.Label
    Friend WithEvents SF_γe_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents in2_2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents SF2_14_2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents SF2_15_2 As DataDynamics.ActiveReports.Label
    Private TaniFlg As Boolean
End Class
