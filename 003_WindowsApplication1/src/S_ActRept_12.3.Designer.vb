Partial Public Class S_ActRept_12
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "ActiveReports Designer で生成されたコード"

#End Region

End Class
