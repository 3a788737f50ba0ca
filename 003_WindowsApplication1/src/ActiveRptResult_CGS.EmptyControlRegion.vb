Imports System.Data.OleDb

Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "コントロール定義 "

#End Region

End Class
