' Defines a report with page header, detail and page footer sections whose constructor runs the
' base constructor and then InitializeComponent.
Partial Public Class ActiveRptResult_CGS
   Inherits DataDynamics.ActiveReports.ActiveReport3

    Private m_nowPage As Integer = 1
    Private cnt As Integer = 0


#Region " コントロール ステートメント "

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these sections' events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

#End Region

   Public Sub New()
      MyBase.New()

      '
      InitializeComponent()
   End Sub

   'ActiveReport は dispose メソッドをオーバーライドして 
   'コンポーネント一覧をクリーンアップします。
   Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      ' Hands disposal to the base report.
      MyBase.Dispose(disposing)
   End Sub

End Class
