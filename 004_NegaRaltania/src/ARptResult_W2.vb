' Designer-generated partial class for an ActiveReports 3 report. It declares the page header,
' detail and page footer sections, the text boxes and lines placed on them, and private state made
' of an annotation string, a Boolean flag and four DataRow fields. Dispose passes straight through
' to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The sections are WithEvents, so Handles clauses can bind to their events, but they are
    ''' Private and only this class can reach them.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' The controls are Friend, unlike the sections, so other code in the same assembly can set
    ''' their text or layout directly.
    ''' </summary>
    Friend WithEvents txtRaltaniaDanmensekiShikiMainBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBekijyou1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBekijyou2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox83 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox84 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHitsuyouMakitsukeKin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNeedMakikinBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNeedMakikinBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeWireHasseiAnzenritsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox64 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtSfdShikiSubBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfdShikiSubBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtSfdShikiBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNeedMakikinTeigiBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamTeigiBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBunbo1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWeKansan As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Nothing in this class assigns these fields, so _Chusyaku and the DataRows start as Nothing
    ''' and _Tani starts as False until other code sets them.
    ''' </summary>
    Private _Chusyaku As String
    Private _Tani As Boolean
    ''' <summary>
    ''' The four rows pair input and result with SI and CGS suffixes. Reading a column from one
    ''' before it is assigned throws a NullReferenceException.
    ''' </summary>
    Private _drInputSI As DataRow
    Private _drInputCGS As DataRow
    Private _drResultSI As DataRow
    Private _drResultCGS As DataRow

    ''' <summary>
    ''' Disposal only forwards the disposing flag to ActiveReport3, so no extra cleanup happens at
    ''' this level and the DataRow references are not cleared.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
