' Defines a report layout on the ActiveReports ActiveReport3 base class. It holds one Detail band
' and many Label and Line controls as fields. The constructor first runs the base report
' constructor and then InitializeComponent, and every control field is Nothing until that call.
' The fields are Friend and WithEvents, so other code in the same assembly can reach each label
' directly, and any Handles clause on a field is wired up when the field is assigned. Disposal
' passes straight through to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActReptCon_04
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Detail is the only Private control field, so only code inside this class can reach the band.
    ''' WithEvents lets a method in this class bind to the band's events through a Handles clause.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Friend access lets other classes in the assembly read or set these labels' properties on a
    ''' report instance. The order of these declarations has no effect on layout or printing,
    ''' because position and size are control properties, not field order.
    ''' </summary>
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label68 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Labels with symbolic names such as σt4 and σt_Tani are mixed in among the numbered ones and
    ''' are declared in no particular sequence. Find a control by its exact name, because the names
    ''' cannot be inferred from neighbouring declarations.
    ''' </summary>
    Friend WithEvents σt4 As DataDynamics.ActiveReports.Label
    Friend WithEvents σt_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents σt2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents σt3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents σt1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents σt5 As DataDynamics.ActiveReports.Label
    Friend WithEvents σta1_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents σta_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents σta As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' T and na are one- and two-letter names used as they stand. A rename has to be matched
    ''' everywhere they are referenced, including any Handles clause.
    ''' </summary>
    Friend WithEvents T As DataDynamics.ActiveReports.Label
    Friend WithEvents na As DataDynamics.ActiveReports.Label
    Friend WithEvents T_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label44 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs1 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs2 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label60 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs6 As DataDynamics.ActiveReports.Label
    Friend WithEvents σsa_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label65 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents σs7 As DataDynamics.ActiveReports.Label
    Friend WithEvents σsa1_Tani As DataDynamics.ActiveReports.Label
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label71 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label73 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents ℓt1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label
    Friend WithEvents ℓt2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label79 As DataDynamics.ActiveReports.Label
    Friend WithEvents ℓt3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents ℓt4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    Friend WithEvents ℓt As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' a1 through a6 form a consecutive run of six labels. Code that fills them in a loop would
    ''' have to name each field, because they are separate fields and not an array.
    ''' </summary>
    Friend WithEvents a1 As DataDynamics.ActiveReports.Label
    Friend WithEvents a2 As DataDynamics.ActiveReports.Label
    Friend WithEvents a3 As DataDynamics.ActiveReports.Label
    Friend WithEvents a4 As DataDynamics.ActiveReports.Label
    Friend WithEvents a5 As DataDynamics.ActiveReports.Label
    Friend WithEvents a6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents last As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' These three fields use an lbl prefix, unlike the rest of the controls, so a name search that
    ''' assumes one convention will miss either these or the others.
    ''' </summary>
    Friend WithEvents lblP3_d As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblP3_tau As DataDynamics.ActiveReports.Label
    Friend WithEvents lblP3_tau_Tani As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as False, the uniaxial case in its
    ''' own comment, until code in this class assigns it.
    ''' </summary>
    Dim TaniFlg As Boolean '単位フラグ(単軸圧縮 false,複軸圧縮 true)

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default when Just My
    ''' Code is on, so breakpoints placed inside it may be skipped during stepping.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' MyBase.New has to be the first statement of a Visual Basic constructor, so the base
        ' report is fully set up before InitializeComponent runs. Any code that touches the
        ' control fields must come after InitializeComponent, because before that call they are
        ' Nothing.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Overrides the base disposal hook but adds no work of its own. The disposing flag is passed
    ''' on unchanged, so the explicit-Dispose (True) path and the finalizer (False) path behave
    ''' exactly as in the base report.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
