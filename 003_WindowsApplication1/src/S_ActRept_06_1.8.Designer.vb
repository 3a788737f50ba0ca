Partial Public Class S_ActRept_06_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
