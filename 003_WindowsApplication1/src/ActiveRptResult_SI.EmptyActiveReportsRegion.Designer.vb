Partial Public Class ActiveRptResult_SI
	Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReports Designer generated code"
#End Region

End Class
