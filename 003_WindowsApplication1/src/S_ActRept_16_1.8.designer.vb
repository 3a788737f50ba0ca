Partial Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
