Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''TextBox118 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox118 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox119 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox119 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox121 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox121 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox122 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox122 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTaniJyuuryou の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtTaniJyuuryou As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTaniJyuuryou2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtTaniJyuuryou2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox6 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageYuukoukakudo の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageYuukoukakudo As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageYuukoukakudo2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageYuukoukakudo2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouMage の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouMage As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouSendan の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouSendan As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouShiatsu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouShiatsu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaTyokkei の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaTyokkei As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox12 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaNagasa の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaNagasa As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox15 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtWireToritsukeKakudo の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtWireToritsukeKakudo As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox18 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtNegaZenkajyuu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtNegaZenkajyuu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtNegaZenkajyuu2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtNegaZenkajyuu2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtNegaHonsuu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtNegaHonsuu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox120 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox120 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtNegaHukasa の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtNegaHukasa As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox124 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox124 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHitsuyouAnzenritsu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHitsuyouAnzenritsu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtDaitsukeWireHitsuyouanzenritsu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtDaitsukeWireHitsuyouanzenritsu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaSyubetsu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaSyubetsu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouMage2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouMage2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouSendan2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouSendan2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaKyoyouShiatsu2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaKyoyouShiatsu2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox134 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox136 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtNegaKajyuu_2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Private WithEvents txtNegaKajyuu_2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHitsuyouAnzenritsu_2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHitsuyouAnzenritsu_2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtWireToritsukeIchi の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtWireToritsukeIchi As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox14 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox10 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtWireToritsuketenKajyuu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtWireToritsuketenKajyuu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtWireToritsuketenKajyuu2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtWireToritsuketenKajyuu2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtDateTime の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtDateTime As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtWeKansan1 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtWeKansan1 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox11 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox17 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtPsShiki2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtPsShiki2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtPsShiki1 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtPsShiki1 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox21 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox22 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHasseiAnzenritsuShikiMain の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHasseiAnzenritsuShikiMain As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHasseiAnzenritsu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHasseiAnzenritsu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox30 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox31 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHasseiAnzenritsuShikiBunbo の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHasseiAnzenritsuShikiBunbo As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtHikiageHasseiAnzenritsuShikiBunshi の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtHikiageHasseiAnzenritsuShikiBunshi As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaDanmenKeisuuShikiMain の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaDanmenKeisuuShikiMain As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaDanmenKeisuu の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaDanmenKeisuu As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox26 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox32 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox33 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox33 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaDanmenKeisuuShikiBunshi1 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaDanmenKeisuuShikiBunshi1 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox37 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox37 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox38 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtKyoyouMageOuryokudo の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtKyoyouMageOuryokudo As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtDeltamBunshi の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtDeltamBunshi As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtDeltamBunbo2 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtDeltamBunbo2 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaDanmensekiShikiMain の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaDanmensekiShikiMain As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtRaltaniaDanmenseki の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtRaltaniaDanmenseki As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox41 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox43 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox44 の宣言
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
End Class
