<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3
    ''' <summary>
    ''' Each control field is declared WithEvents, so Visual Basic wraps it in a property. Assigning
    ''' a different control to one of these fields detaches any handlers bound through Handles
    ''' clauses from the old control and attaches them to the new one. Friend access also lets other
    ''' code in the same assembly read or set these boxes directly.
    ''' </summary>
    Friend WithEvents txtRaltaniaHasseiMageShikiBunshi As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Boxes with numbered names such as TextBox30 give no hint of what they display. Their role
    ''' has to be found from where they sit in the report layout and how they are set up there, not
    ''' from the name.
    ''' </summary>
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaDanmensekiShikiMainBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The numbered suffixes on the txtDeltas and txtDeltam boxes mark separate fields, not
    ''' elements of an array. Each box must be referenced by its own field name, and it cannot be
    ''' reached by looping over an index.
    ''' </summary>
    Friend WithEvents txtDeltasTeigiBunbo1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBunbo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox59 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Three boxes share the txtRaltaniaHasseiSendanShikiMain stem: one without a suffix, one
    ''' ending in Bunshi and one ending in Bunbo. They are independent fields, so a change to one of
    ''' them leaves the other two as they were.
    ''' </summary>
    Friend WithEvents txtRaltaniaHasseiSendanShikiMain As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaHasseiSendanShikiMainBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaHasseiSendanShikiMainBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamTeigiBekijyou3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamTeigiBekijyou4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamTeigiBekijyou1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamTeigiBekijyou2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBekijyou1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBekijyou3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltamBekijyou1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasBekijyou1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltasTeigiBekijyou2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNeedMakikinBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNeedMakikinBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox64 As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' Line3 and Line4 sit among the txtSfd boxes in the declarations, but their place on the page
	''' comes only from their own coordinates. Moving or resizing those text boxes does not move
	''' these lines, so both must be adjusted together.
	''' </summary>
	Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
	Friend WithEvents txtSfdShikiSubBunshi As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtSfdShikiSubBunbo As DataDynamics.ActiveReports.TextBox
	Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
	Friend WithEvents txtSfdShikiBunbo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox65 through TextBox68 are declared after the txtSfd group. Their order in the class
    ''' has no effect on where they appear on the page.
    ''' </summary>
    Friend WithEvents TextBox65 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox67 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox68 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' 注釈区分
    ''' </summary>
    ''' <remarks></remarks>
    Private _Chusyaku As String

    ''' <summary>
    ''' _Tani is private and, being a Boolean field, starts as False. Code that reads it before this
    ''' class assigns it therefore sees False.
    ''' </summary>
    Private _Tani As Boolean

    ''' <summary>
    ''' 入力テーブル(SI単位系)
    ''' </summary>
    ''' <remarks></remarks>
    Private _drInputSI As DataRow

    ''' <summary>
    ''' 入力テーブル(CGS単位系)
    ''' </summary>
    ''' <remarks></remarks>
    Private _drInputCGS As DataRow

    ''' <summary>
    ''' 計算結果テーブル(SI単位系)
    ''' </summary>
    ''' <remarks></remarks>
    Private _drResultSI As DataRow

    ''' <summary>
    ''' 計算結果テーブル(CGS単位系)
    ''' </summary>
    ''' <remarks></remarks>
    Private _drResultCGS As DataRow

End Class
