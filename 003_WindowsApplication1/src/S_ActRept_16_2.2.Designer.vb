Partial Public Class S_ActRept_16_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
