Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3


#Region "Windows フォーム デザイナで生成されたコード "

#End Region
End Class
