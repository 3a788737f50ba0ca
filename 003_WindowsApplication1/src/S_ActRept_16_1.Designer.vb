Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class S_ActRept_16_1
#Region "ActiveReports Designer generated code"
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports はデザイナーで必要です
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です
    'ActiveReports デザイナーを使用して変更可能です。コード エディターを使って変更しないでください。
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents SyuWire As DataDynamics.ActiveReports.Label
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label321 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vs1_Ps As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vs1_Ws As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vs1_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs1_s1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vs1_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs1_s2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs1_Hs As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs1_Vs1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label44 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label53 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label57 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents φs1_Ps As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs1_Hs As DataDynamics.ActiveReports.Label
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents φs1_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs1_s1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label71 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label73 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label74 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label79 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label84 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents φs2_Ps As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs2_Hs As DataDynamics.ActiveReports.Label
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents φs2_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs2_s2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label99 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label102 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs1_φs1 As DataDynamics.ActiveReports.Label
    Friend WithEvents φs2_φs2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label63 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label67 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label68 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label69 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label97 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label108 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label109 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label110 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label111 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vs As DataDynamics.ActiveReports.Label
    Friend WithEvents Label113 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label105 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label112 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label114 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label115 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label116 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label117 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label118 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label119 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label120 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label121 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label123 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label124 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label125 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label126 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label127 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label128 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label129 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label130 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label131 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vsb_S1_S2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label138 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label139 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vsb_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vsb_s1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label142 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vsb_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line22 As DataDynamics.ActiveReports.Line
    Friend WithEvents Vsb_S2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label145 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vsb_Hseb As DataDynamics.ActiveReports.Label
    Friend WithEvents Label147 As DataDynamics.ActiveReports.Label
    Friend WithEvents Vsb_Vsb As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label65 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
#End Region
End Class
