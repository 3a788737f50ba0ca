' Designer-managed part of an ActiveReports report: the constructor runs the base report's setup
' first, then InitializeComponent, and the class holds the report's Detail section.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class S_ActRept_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports ƒfƒUƒCƒ i¶¬‚³‚ê‚½ ƒR[ƒh "

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        '    ‚±‚Ì‘Îˆ‚ÍActiveReports ƒfƒUƒCƒi‚Åi—Ê‚ÉŒÄ‚Ño‚³‚ê‚Ü‚·B
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' WithEvents lets any part of this partial class handle the Detail section's events through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
