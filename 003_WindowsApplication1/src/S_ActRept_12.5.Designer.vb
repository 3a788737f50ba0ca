Partial Public Class S_ActRept_12
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
