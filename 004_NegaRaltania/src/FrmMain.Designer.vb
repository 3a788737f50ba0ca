Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "コントロール変数定義"
    Friend WithEvents gpbTani As System.Windows.Forms.GroupBox
    Friend WithEvents gpbPicture As System.Windows.Forms.GroupBox
    Friend WithEvents lblSankouzuFront As System.Windows.Forms.Label
    Friend WithEvents lblSankouzuSide As System.Windows.Forms.Label
    Friend WithEvents pbxFront As System.Windows.Forms.PictureBox
    Friend WithEvents pbxSide As System.Windows.Forms.PictureBox
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents gpbHitsuyouAnzenritsu As System.Windows.Forms.GroupBox
    Private WithEvents txtDaitsukiWireAnzenritsu As System.Windows.Forms.TextBox
    Private WithEvents txtHikiageTairyokuAnzenritsu As System.Windows.Forms.TextBox
    Friend WithEvents gpbNegaMaisetsuJyouken As System.Windows.Forms.GroupBox
    Private WithEvents cmbNegaHonsuu As System.Windows.Forms.ComboBox
    Private WithEvents txtNegaHukasa As System.Windows.Forms.TextBox
    Friend WithEvents gpbNegaKajyuuJyouken As System.Windows.Forms.GroupBox
    Private WithEvents cmbWireSyurui As System.Windows.Forms.ComboBox
    Private WithEvents cmbShisenWireHonsuu As System.Windows.Forms.ComboBox
    Friend WithEvents lblWireToritsukeichi As System.Windows.Forms.Label
    Friend WithEvents lblLine7 As System.Windows.Forms.Label
    Friend WithEvents lblLine6 As System.Windows.Forms.Label
    Friend WithEvents lblNegaKajyuu As System.Windows.Forms.Label
    Friend WithEvents lblNegaKajyuu2 As System.Windows.Forms.Label
    Private WithEvents txtWireToritsukeichi As System.Windows.Forms.TextBox
    Private WithEvents txtWireToritsukeKakudo As System.Windows.Forms.TextBox
    Friend WithEvents gpbMokuzaiJyouken As System.Windows.Forms.GroupBox
    Private WithEvents txtRaltaniaTyokkei As System.Windows.Forms.TextBox
    Private WithEvents txtRaltaniaNagasa As System.Windows.Forms.TextBox
    Private WithEvents cmbRaltaniaSyubetsu As System.Windows.Forms.ComboBox
    Friend WithEvents lblRaltaniaKyoyouShiatsu2 As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaKyoyouSendan2 As System.Windows.Forms.Label
    Private WithEvents txtRaltaniaKyoyouShiatsu As System.Windows.Forms.TextBox
    Private WithEvents txtRaltaniaKyoyouSendan As System.Windows.Forms.TextBox
    Private WithEvents txtRaltaniaKyoyouMage As System.Windows.Forms.TextBox
    Friend WithEvents gpbDoshitsuJyouken As System.Windows.Forms.GroupBox
    Private WithEvents cmbTsutiSyurui As System.Windows.Forms.ComboBox
#End Region
End Class
