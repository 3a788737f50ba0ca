Partial Public Class ActReptCon_02
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
