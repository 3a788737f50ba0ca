Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports Designer generated code "

    Friend WithEvents txtShiyouWireRope As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeWireHitsuyouAnzenritsu_2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeWireHasseiAnzenritsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeWireKentouResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox104 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox105 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox106 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeSouteiKajyuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeSetsudanKajyuu_2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitukeWireHonsuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Friend WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox114 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox115 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox116 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox117 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox118 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox119 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox121 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox122 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTaniJyuuryou As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTaniJyuuryou2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageYuukoukakudo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageYuukoukakudo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouMage As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouSendan As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouShiatsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaTyokkei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaNagasa As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWireToritsukeKakudo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNegaKajyuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNegaKajyuu2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNegaHonsuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox120 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNegaHukasa As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox124 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageHitsuyouAnzenritsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDaitsukeWireHitsuyouanzenritsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaSyubetsu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouMage2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouSendan2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaKyoyouShiatsu2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtNegaKajyuu_2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageHitsuyouAnzenritsu_2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDateTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPsShiki1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPsShiki2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWeKansan As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWeKansan1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageHasseiAnzenritsuShikiBunbo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHikiageHasseiAnzenritsuShikiBunshi As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaDanmenKeisuuShikiBunshi1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaHasseiMageShikiMain As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtRaltaniaHasseiMageShikiBunbo As DataDynamics.ActiveReports.TextBox

#End Region

End Class
