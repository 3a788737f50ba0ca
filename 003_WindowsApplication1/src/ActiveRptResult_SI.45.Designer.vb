Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
