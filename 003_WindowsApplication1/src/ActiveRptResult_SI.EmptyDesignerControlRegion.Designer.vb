Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナ制御用の生成コード(変更しないでください。) "

#End Region

End Class
