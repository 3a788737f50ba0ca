Option Strict Off
Option Explicit On

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim lblDaitsukiWireAnzenritsu As System.Windows.Forms.Label
        Dim lblHikiageTairyokuAnzenritsu As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim lblNegaHukasa2 As System.Windows.Forms.Label
        Dim lblNegaHonsuu2 As System.Windows.Forms.Label
        Dim lblNegaHukasa As System.Windows.Forms.Label
        Dim lblNegaHonsuu As System.Windows.Forms.Label
        Dim lblLine9 As System.Windows.Forms.Label
        Dim lblWireSyurui As System.Windows.Forms.Label
        Dim lblShisenWireHonsuu2 As System.Windows.Forms.Label
        Dim lblShisenWireHonsuu As System.Windows.Forms.Label
        Dim lblLine5 As System.Windows.Forms.Label
        Dim lblWireToritsukeKakudo As System.Windows.Forms.Label
        Dim lblWireToritsukeKakudo2 As System.Windows.Forms.Label
        Dim lblLine4 As System.Windows.Forms.Label
        Dim lblLine3 As System.Windows.Forms.Label
        Dim lblLine2 As System.Windows.Forms.Label
        Dim lblRaltaniaTyokkei2 As System.Windows.Forms.Label
        Dim lblRaltaniaNagasa2 As System.Windows.Forms.Label
        Dim lblRaltaniaTyokkei As System.Windows.Forms.Label
        Dim lblRaltaniaNagasa As System.Windows.Forms.Label
        Dim lblRaltaniaSyubetsu As System.Windows.Forms.Label
        Dim lblRaltaniaShiyouJyouken As System.Windows.Forms.Label
        Dim lblRaltaniaKyoyouShiatsu As System.Windows.Forms.Label
        Dim lblRaltaniaKyoyouSendan As System.Windows.Forms.Label
        Dim lblRaltaniaKyoyouMage As System.Windows.Forms.Label
        Dim lblRaltaniaKyoyouOuryokuDo As System.Windows.Forms.Label
        Dim ｌｂｌTsutiSyurui As System.Windows.Forms.Label
        Dim Label0 As System.Windows.Forms.Label
        Dim lblLine1 As System.Windows.Forms.Label
        Dim lblHikiageYuukouKakudo As System.Windows.Forms.Label
        Dim lblHikiageYuukouKakudo2 As System.Windows.Forms.Label
        Dim lblTaniJyuuryou As System.Windows.Forms.Label
        Dim lblDaitsukeWireHonsuu2 As System.Windows.Forms.Label
        Dim lblDaitsuikeWireHonsuu As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoTaniCgs = New System.Windows.Forms.RadioButton
        Me.rdoTaniSI = New System.Windows.Forms.RadioButton
        Me.gpbPicture = New System.Windows.Forms.GroupBox
        Me.lblSankouzuFront = New System.Windows.Forms.Label
        Me.lblSankouzuSide = New System.Windows.Forms.Label
        Me.pbxFront = New System.Windows.Forms.PictureBox
        Me.pbxSide = New System.Windows.Forms.PictureBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnAutoInput = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.gpbHitsuyouAnzenritsu = New System.Windows.Forms.GroupBox
        Me.txtDaitsukiWireAnzenritsu = New System.Windows.Forms.TextBox
        Me.txtHikiageTairyokuAnzenritsu = New System.Windows.Forms.TextBox
        Me.gpbNegaMaisetsuJyouken = New System.Windows.Forms.GroupBox
        Me.cmbNegaHonsuu = New System.Windows.Forms.ComboBox
        Me.txtNegaHukasa = New System.Windows.Forms.TextBox
        Me.gpbNegaKajyuuJyouken = New System.Windows.Forms.GroupBox
        Me.cmbDaitsukeWireHonsuu = New System.Windows.Forms.ComboBox
        Me.txtWireToritsukeKakudo = New System.Windows.Forms.TextBox
        Me.cmbWireSyurui = New System.Windows.Forms.ComboBox
        Me.cmbShisenWireHonsuu = New System.Windows.Forms.ComboBox
        Me.lblWireToritsukeichi2 = New System.Windows.Forms.Label
        Me.lblWireToritsukeichi = New System.Windows.Forms.Label
        Me.lblLine7 = New System.Windows.Forms.Label
        Me.lblLine6 = New System.Windows.Forms.Label
        Me.lblNegaKajyuu = New System.Windows.Forms.Label
        Me.lblNegaKajyuu2 = New System.Windows.Forms.Label
        Me.txtWireToritsukeichi = New System.Windows.Forms.TextBox
        Me.txtNegaKajyuu = New System.Windows.Forms.TextBox
        Me.gpbMokuzaiJyouken = New System.Windows.Forms.GroupBox
        Me.txtRaltaniaTyokkei = New System.Windows.Forms.TextBox
        Me.txtRaltaniaNagasa = New System.Windows.Forms.TextBox
        Me.cmbRaltaniaSyubetsu = New System.Windows.Forms.ComboBox
        Me.lblRaltaniaKyoyouShiatsu2 = New System.Windows.Forms.Label
        Me.lblRaltaniaKyoyouSendan2 = New System.Windows.Forms.Label
        Me.lblRaltaniaKyoyouMage2 = New System.Windows.Forms.Label
        Me.txtRaltaniaKyoyouShiatsu = New System.Windows.Forms.TextBox
        Me.txtRaltaniaKyoyouSendan = New System.Windows.Forms.TextBox
        Me.txtRaltaniaKyoyouMage = New System.Windows.Forms.TextBox
        Me.gpbDoshitsuJyouken = New System.Windows.Forms.GroupBox
        Me.cmbTsutiSyurui = New System.Windows.Forms.ComboBox
        Me.txtHikiageYuukouKakudo = New System.Windows.Forms.TextBox
        Me.txtTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.lblTaniJyuuryou2 = New System.Windows.Forms.Label
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAllInputClear = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmStrCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSankouRendou = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmTaniTransCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmWireMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMokuzaiSyogen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJibanSyogen = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        lblDaitsukiWireAnzenritsu = New System.Windows.Forms.Label
        lblHikiageTairyokuAnzenritsu = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        lblNegaHukasa2 = New System.Windows.Forms.Label
        lblNegaHonsuu2 = New System.Windows.Forms.Label
        lblNegaHukasa = New System.Windows.Forms.Label
        lblNegaHonsuu = New System.Windows.Forms.Label
        lblLine9 = New System.Windows.Forms.Label
        lblWireSyurui = New System.Windows.Forms.Label
        lblShisenWireHonsuu2 = New System.Windows.Forms.Label
        lblShisenWireHonsuu = New System.Windows.Forms.Label
        lblLine5 = New System.Windows.Forms.Label
        lblWireToritsukeKakudo = New System.Windows.Forms.Label
        lblWireToritsukeKakudo2 = New System.Windows.Forms.Label
        lblLine4 = New System.Windows.Forms.Label
        lblLine3 = New System.Windows.Forms.Label
        lblLine2 = New System.Windows.Forms.Label
        lblRaltaniaTyokkei2 = New System.Windows.Forms.Label
        lblRaltaniaNagasa2 = New System.Windows.Forms.Label
        lblRaltaniaTyokkei = New System.Windows.Forms.Label
        lblRaltaniaNagasa = New System.Windows.Forms.Label
        lblRaltaniaSyubetsu = New System.Windows.Forms.Label
        lblRaltaniaShiyouJyouken = New System.Windows.Forms.Label
        lblRaltaniaKyoyouShiatsu = New System.Windows.Forms.Label
        lblRaltaniaKyoyouSendan = New System.Windows.Forms.Label
        lblRaltaniaKyoyouMage = New System.Windows.Forms.Label
        lblRaltaniaKyoyouOuryokuDo = New System.Windows.Forms.Label
        ｌｂｌTsutiSyurui = New System.Windows.Forms.Label
        Label0 = New System.Windows.Forms.Label
        lblLine1 = New System.Windows.Forms.Label
        lblHikiageYuukouKakudo = New System.Windows.Forms.Label
        lblHikiageYuukouKakudo2 = New System.Windows.Forms.Label
        lblTaniJyuuryou = New System.Windows.Forms.Label
        lblDaitsukeWireHonsuu2 = New System.Windows.Forms.Label
        lblDaitsuikeWireHonsuu = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.gpbTani.SuspendLayout()
        Me.gpbPicture.SuspendLayout()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMessage.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.gpbHitsuyouAnzenritsu.SuspendLayout()
        Me.gpbNegaMaisetsuJyouken.SuspendLayout()
        Me.gpbNegaKajyuuJyouken.SuspendLayout()
        Me.gpbMokuzaiJyouken.SuspendLayout()
        Me.gpbDoshitsuJyouken.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(184, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(29, 12)
        Label2.TabIndex = 4
        Label2.Text = "・・"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(160, 24)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 3
        Label1.Text = "・・・・"
        '
        'lblDaitsukiWireAnzenritsu
        '
        lblDaitsukiWireAnzenritsu.AutoSize = True
        lblDaitsukiWireAnzenritsu.Location = New System.Drawing.Point(16, 48)
        lblDaitsukiWireAnzenritsu.Name = "lblDaitsukiWireAnzenritsu"
        lblDaitsukiWireAnzenritsu.Size = New System.Drawing.Size(167, 12)
        lblDaitsukiWireAnzenritsu.TabIndex = 1
        lblDaitsukiWireAnzenritsu.Text = "台付けワイヤの必要安全率 Fd"
        '
        'lblHikiageTairyokuAnzenritsu
        '
        lblHikiageTairyokuAnzenritsu.AutoSize = True
        lblHikiageTairyokuAnzenritsu.Location = New System.Drawing.Point(16, 24)
        lblHikiageTairyokuAnzenritsu.Name = "lblHikiageTairyokuAnzenritsu"
        lblHikiageTairyokuAnzenritsu.Size = New System.Drawing.Size(143, 12)
        lblHikiageTairyokuAnzenritsu.TabIndex = 1
        lblHikiageTairyokuAnzenritsu.Text = "引揚耐力の必要安全率 sf"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(136, 48)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 12)
        Label3.TabIndex = 3
        Label3.Text = "・・・・"
        '
        'lblNegaHukasa2
        '
        lblNegaHukasa2.AutoSize = True
        lblNegaHukasa2.Location = New System.Drawing.Point(264, 48)
        lblNegaHukasa2.Name = "lblNegaHukasa2"
        lblNegaHukasa2.Size = New System.Drawing.Size(23, 12)
        lblNegaHukasa2.TabIndex = 0
        lblNegaHukasa2.Text = "[m]"
        '
        'lblNegaHonsuu2
        '
        lblNegaHonsuu2.AutoSize = True
        lblNegaHonsuu2.Location = New System.Drawing.Point(264, 24)
        lblNegaHonsuu2.Name = "lblNegaHonsuu2"
        lblNegaHonsuu2.Size = New System.Drawing.Size(29, 12)
        lblNegaHonsuu2.TabIndex = 0
        lblNegaHonsuu2.Text = "[本]"
        '
        'lblNegaHukasa
        '
        lblNegaHukasa.AutoSize = True
        lblNegaHukasa.Location = New System.Drawing.Point(32, 48)
        lblNegaHukasa.Name = "lblNegaHukasa"
        lblNegaHukasa.Size = New System.Drawing.Size(101, 12)
        lblNegaHukasa.TabIndex = 0
        lblNegaHukasa.Text = "根枷の埋設深さ H"
        '
        'lblNegaHonsuu
        '
        lblNegaHonsuu.AutoSize = True
        lblNegaHonsuu.Location = New System.Drawing.Point(32, 24)
        lblNegaHonsuu.Name = "lblNegaHonsuu"
        lblNegaHonsuu.Size = New System.Drawing.Size(77, 12)
        lblNegaHonsuu.TabIndex = 0
        lblNegaHonsuu.Text = "根枷の本数 N"
        '
        'lblLine9
        '
        lblLine9.AutoSize = True
        lblLine9.Location = New System.Drawing.Point(112, 24)
        lblLine9.Name = "lblLine9"
        lblLine9.Size = New System.Drawing.Size(77, 12)
        lblLine9.TabIndex = 2
        lblLine9.Text = "・・・・・・"
        '
        'lblWireSyurui
        '
        lblWireSyurui.AutoSize = True
        lblWireSyurui.Location = New System.Drawing.Point(16, 49)
        lblWireSyurui.Name = "lblWireSyurui"
        lblWireSyurui.Size = New System.Drawing.Size(77, 12)
        lblWireSyurui.TabIndex = 5
        lblWireSyurui.Text = "ワイヤの種類"
        '
        'lblShisenWireHonsuu2
        '
        lblShisenWireHonsuu2.AutoSize = True
        lblShisenWireHonsuu2.Location = New System.Drawing.Point(264, 74)
        lblShisenWireHonsuu2.Name = "lblShisenWireHonsuu2"
        lblShisenWireHonsuu2.Size = New System.Drawing.Size(29, 12)
        lblShisenWireHonsuu2.TabIndex = 3
        lblShisenWireHonsuu2.Text = "[本]"
        '
        'lblShisenWireHonsuu
        '
        lblShisenWireHonsuu.AutoSize = True
        lblShisenWireHonsuu.Location = New System.Drawing.Point(16, 74)
        lblShisenWireHonsuu.Name = "lblShisenWireHonsuu"
        lblShisenWireHonsuu.Size = New System.Drawing.Size(101, 12)
        lblShisenWireHonsuu.TabIndex = 3
        lblShisenWireHonsuu.Text = "支線ワイヤの本数"
        '
        'lblLine5
        '
        lblLine5.AutoSize = True
        lblLine5.Location = New System.Drawing.Point(120, 74)
        lblLine5.Name = "lblLine5"
        lblLine5.Size = New System.Drawing.Size(65, 12)
        lblLine5.TabIndex = 2
        lblLine5.Text = "・・・・・"
        '
        'lblWireToritsukeKakudo
        '
        lblWireToritsukeKakudo.AutoSize = True
        lblWireToritsukeKakudo.Location = New System.Drawing.Point(16, 24)
        lblWireToritsukeKakudo.Name = "lblWireToritsukeKakudo"
        lblWireToritsukeKakudo.Size = New System.Drawing.Size(131, 12)
        lblWireToritsukeKakudo.TabIndex = 0
        lblWireToritsukeKakudo.Text = "ワイヤの取付け角度 α"
        '
        'lblWireToritsukeKakudo2
        '
        lblWireToritsukeKakudo2.AutoSize = True
        lblWireToritsukeKakudo2.Location = New System.Drawing.Point(264, 24)
        lblWireToritsukeKakudo2.Name = "lblWireToritsukeKakudo2"
        lblWireToritsukeKakudo2.Size = New System.Drawing.Size(29, 12)
        lblWireToritsukeKakudo2.TabIndex = 0
        lblWireToritsukeKakudo2.Text = "[°]"
        '
        'lblLine4
        '
        lblLine4.AutoSize = True
        lblLine4.Location = New System.Drawing.Point(112, 93)
        lblLine4.Name = "lblLine4"
        lblLine4.Size = New System.Drawing.Size(41, 12)
        lblLine4.TabIndex = 2
        lblLine4.Text = "・・・"
        '
        'lblLine3
        '
        lblLine3.AutoSize = True
        lblLine3.Location = New System.Drawing.Point(112, 69)
        lblLine3.Name = "lblLine3"
        lblLine3.Size = New System.Drawing.Size(41, 12)
        lblLine3.TabIndex = 2
        lblLine3.Text = "・・・"
        '
        'lblLine2
        '
        lblLine2.AutoSize = True
        lblLine2.Location = New System.Drawing.Point(88, 45)
        lblLine2.Name = "lblLine2"
        lblLine2.Size = New System.Drawing.Size(65, 12)
        lblLine2.TabIndex = 2
        lblLine2.Text = "・・・・・"
        '
        'lblRaltaniaTyokkei2
        '
        lblRaltaniaTyokkei2.AutoSize = True
        lblRaltaniaTyokkei2.Location = New System.Drawing.Point(232, 93)
        lblRaltaniaTyokkei2.Name = "lblRaltaniaTyokkei2"
        lblRaltaniaTyokkei2.Size = New System.Drawing.Size(23, 12)
        lblRaltaniaTyokkei2.TabIndex = 0
        lblRaltaniaTyokkei2.Text = "[m]"
        '
        'lblRaltaniaNagasa2
        '
        lblRaltaniaNagasa2.AutoSize = True
        lblRaltaniaNagasa2.Location = New System.Drawing.Point(232, 69)
        lblRaltaniaNagasa2.Name = "lblRaltaniaNagasa2"
        lblRaltaniaNagasa2.Size = New System.Drawing.Size(23, 12)
        lblRaltaniaNagasa2.TabIndex = 0
        lblRaltaniaNagasa2.Text = "[m]"
        '
        'lblRaltaniaTyokkei
        '
        lblRaltaniaTyokkei.AutoSize = True
        lblRaltaniaTyokkei.Location = New System.Drawing.Point(24, 93)
        lblRaltaniaTyokkei.Name = "lblRaltaniaTyokkei"
        lblRaltaniaTyokkei.Size = New System.Drawing.Size(77, 12)
        lblRaltaniaTyokkei.TabIndex = 5
        lblRaltaniaTyokkei.Text = "丸太の直径 C"
        '
        'lblRaltaniaNagasa
        '
        lblRaltaniaNagasa.AutoSize = True
        lblRaltaniaNagasa.Location = New System.Drawing.Point(24, 69)
        lblRaltaniaNagasa.Name = "lblRaltaniaNagasa"
        lblRaltaniaNagasa.Size = New System.Drawing.Size(77, 12)
        lblRaltaniaNagasa.TabIndex = 5
        lblRaltaniaNagasa.Text = "丸太の長さ B"
        '
        'lblRaltaniaSyubetsu
        '
        lblRaltaniaSyubetsu.AutoSize = True
        lblRaltaniaSyubetsu.Location = New System.Drawing.Point(24, 45)
        lblRaltaniaSyubetsu.Name = "lblRaltaniaSyubetsu"
        lblRaltaniaSyubetsu.Size = New System.Drawing.Size(65, 12)
        lblRaltaniaSyubetsu.TabIndex = 4
        lblRaltaniaSyubetsu.Text = "丸太の種別"
        '
        'lblRaltaniaShiyouJyouken
        '
        lblRaltaniaShiyouJyouken.AutoSize = True
        lblRaltaniaShiyouJyouken.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRaltaniaShiyouJyouken.Location = New System.Drawing.Point(8, 21)
        lblRaltaniaShiyouJyouken.Name = "lblRaltaniaShiyouJyouken"
        lblRaltaniaShiyouJyouken.Size = New System.Drawing.Size(122, 12)
        lblRaltaniaShiyouJyouken.TabIndex = 0
        lblRaltaniaShiyouJyouken.Text = "<<丸太の使用条件>>"
        '
        'lblRaltaniaKyoyouShiatsu
        '
        lblRaltaniaKyoyouShiatsu.AutoSize = True
        lblRaltaniaKyoyouShiatsu.Location = New System.Drawing.Point(24, 197)
        lblRaltaniaKyoyouShiatsu.Name = "lblRaltaniaKyoyouShiatsu"
        lblRaltaniaKyoyouShiatsu.Size = New System.Drawing.Size(113, 12)
        lblRaltaniaKyoyouShiatsu.TabIndex = 1
        lblRaltaniaKyoyouShiatsu.Text = "許容支圧応力度 δb"
        '
        'lblRaltaniaKyoyouSendan
        '
        lblRaltaniaKyoyouSendan.AutoSize = True
        lblRaltaniaKyoyouSendan.Location = New System.Drawing.Point(24, 173)
        lblRaltaniaKyoyouSendan.Name = "lblRaltaniaKyoyouSendan"
        lblRaltaniaKyoyouSendan.Size = New System.Drawing.Size(125, 12)
        lblRaltaniaKyoyouSendan.TabIndex = 1
        lblRaltaniaKyoyouSendan.Text = "許容せん断応力度 δs"
        '
        'lblRaltaniaKyoyouMage
        '
        lblRaltaniaKyoyouMage.AutoSize = True
        lblRaltaniaKyoyouMage.Location = New System.Drawing.Point(24, 149)
        lblRaltaniaKyoyouMage.Name = "lblRaltaniaKyoyouMage"
        lblRaltaniaKyoyouMage.Size = New System.Drawing.Size(113, 12)
        lblRaltaniaKyoyouMage.TabIndex = 1
        lblRaltaniaKyoyouMage.Text = "許容曲げ応力度 δm"
        '
        'lblRaltaniaKyoyouOuryokuDo
        '
        lblRaltaniaKyoyouOuryokuDo.AutoSize = True
        lblRaltaniaKyoyouOuryokuDo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRaltaniaKyoyouOuryokuDo.Location = New System.Drawing.Point(8, 122)
        lblRaltaniaKyoyouOuryokuDo.Name = "lblRaltaniaKyoyouOuryokuDo"
        lblRaltaniaKyoyouOuryokuDo.Size = New System.Drawing.Size(135, 12)
        lblRaltaniaKyoyouOuryokuDo.TabIndex = 0
        lblRaltaniaKyoyouOuryokuDo.Text = "<<丸太の許容応力度>>"
        '
        'ｌｂｌTsutiSyurui
        '
        ｌｂｌTsutiSyurui.AutoSize = True
        ｌｂｌTsutiSyurui.Location = New System.Drawing.Point(14, 20)
        ｌｂｌTsutiSyurui.Name = "ｌｂｌTsutiSyurui"
        ｌｂｌTsutiSyurui.Size = New System.Drawing.Size(53, 12)
        ｌｂｌTsutiSyurui.TabIndex = 3
        ｌｂｌTsutiSyurui.Text = "土の種類"
        '
        'Label0
        '
        Label0.AutoSize = True
        Label0.Location = New System.Drawing.Point(70, 20)
        Label0.Name = "Label0"
        Label0.Size = New System.Drawing.Size(125, 12)
        Label0.TabIndex = 2
        Label0.Text = "・・・・・・・・・・"
        '
        'lblLine1
        '
        lblLine1.AutoSize = True
        lblLine1.Location = New System.Drawing.Point(106, 44)
        lblLine1.Name = "lblLine1"
        lblLine1.Size = New System.Drawing.Size(89, 12)
        lblLine1.TabIndex = 2
        lblLine1.Text = "・・・・・・・"
        '
        'lblHikiageYuukouKakudo
        '
        lblHikiageYuukouKakudo.AutoSize = True
        lblHikiageYuukouKakudo.Location = New System.Drawing.Point(14, 68)
        lblHikiageYuukouKakudo.Name = "lblHikiageYuukouKakudo"
        lblHikiageYuukouKakudo.Size = New System.Drawing.Size(191, 12)
        lblHikiageYuukouKakudo.TabIndex = 0
        lblHikiageYuukouKakudo.Text = "引揚力に抵抗する土の有効角度 θ"
        '
        'lblHikiageYuukouKakudo2
        '
        lblHikiageYuukouKakudo2.AutoSize = True
        lblHikiageYuukouKakudo2.Location = New System.Drawing.Point(267, 68)
        lblHikiageYuukouKakudo2.Name = "lblHikiageYuukouKakudo2"
        lblHikiageYuukouKakudo2.Size = New System.Drawing.Size(29, 12)
        lblHikiageYuukouKakudo2.TabIndex = 0
        lblHikiageYuukouKakudo2.Text = "[°]"
        '
        'lblTaniJyuuryou
        '
        lblTaniJyuuryou.AutoSize = True
        lblTaniJyuuryou.Location = New System.Drawing.Point(14, 44)
        lblTaniJyuuryou.Name = "lblTaniJyuuryou"
        lblTaniJyuuryou.Size = New System.Drawing.Size(95, 12)
        lblTaniJyuuryou.TabIndex = 0
        lblTaniJyuuryou.Text = "土の単位重量 We"
        '
        'lblDaitsukeWireHonsuu2
        '
        lblDaitsukeWireHonsuu2.AutoSize = True
        lblDaitsukeWireHonsuu2.Location = New System.Drawing.Point(264, 100)
        lblDaitsukeWireHonsuu2.Name = "lblDaitsukeWireHonsuu2"
        lblDaitsukeWireHonsuu2.Size = New System.Drawing.Size(29, 12)
        lblDaitsukeWireHonsuu2.TabIndex = 8
        lblDaitsukeWireHonsuu2.Text = "[本]"
        '
        'lblDaitsuikeWireHonsuu
        '
        lblDaitsuikeWireHonsuu.AutoSize = True
        lblDaitsuikeWireHonsuu.Location = New System.Drawing.Point(16, 100)
        lblDaitsuikeWireHonsuu.Name = "lblDaitsuikeWireHonsuu"
        lblDaitsuikeWireHonsuu.Size = New System.Drawing.Size(113, 12)
        lblDaitsuikeWireHonsuu.TabIndex = 9
        lblDaitsuikeWireHonsuu.Text = "台付けワイヤの本数"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(128, 100)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(59, 12)
        Label6.TabIndex = 6
        Label6.Text = " ・・・・"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(144, 24)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 12)
        Label4.TabIndex = 6
        Label4.Text = "・・・"
        '
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoTaniCgs)
        Me.gpbTani.Controls.Add(Me.rdoTaniSI)
        Me.gpbTani.Location = New System.Drawing.Point(290, 32)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(320, 40)
        Me.gpbTani.TabIndex = 0
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "入力単位の切替"
        '
        'rdoTaniCgs
        '
        Me.rdoTaniCgs.AutoSize = True
        Me.rdoTaniCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoTaniCgs.Location = New System.Drawing.Point(176, 17)
        Me.rdoTaniCgs.Name = "rdoTaniCgs"
        Me.rdoTaniCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoTaniCgs.TabIndex = 0
        Me.rdoTaniCgs.TabStop = True
        Me.rdoTaniCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoTaniCgs.UseVisualStyleBackColor = True
        '
        'rdoTaniSI
        '
        Me.rdoTaniSI.AutoSize = True
        Me.rdoTaniSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoTaniSI.Location = New System.Drawing.Point(32, 17)
        Me.rdoTaniSI.Name = "rdoTaniSI"
        Me.rdoTaniSI.Size = New System.Drawing.Size(113, 16)
        Me.rdoTaniSI.TabIndex = 0
        Me.rdoTaniSI.TabStop = True
        Me.rdoTaniSI.Text = "SI単位系 [ kN ]"
        Me.rdoTaniSI.UseVisualStyleBackColor = True
        '
        'gpbPicture
        '
        Me.gpbPicture.Controls.Add(Me.lblSankouzuFront)
        Me.gpbPicture.Controls.Add(Me.lblSankouzuSide)
        Me.gpbPicture.Controls.Add(Me.pbxFront)
        Me.gpbPicture.Controls.Add(Me.pbxSide)
        Me.gpbPicture.Location = New System.Drawing.Point(8, 32)
        Me.gpbPicture.Name = "gpbPicture"
        Me.gpbPicture.Size = New System.Drawing.Size(272, 448)
        Me.gpbPicture.TabIndex = 23
        Me.gpbPicture.TabStop = False
        Me.gpbPicture.Text = "参考図"
        '
        'lblSankouzuFront
        '
        Me.lblSankouzuFront.AutoSize = True
        Me.lblSankouzuFront.Location = New System.Drawing.Point(8, 24)
        Me.lblSankouzuFront.Name = "lblSankouzuFront"
        Me.lblSankouzuFront.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuFront.TabIndex = 13
        Me.lblSankouzuFront.Text = "・正面図"
        '
        'lblSankouzuSide
        '
        Me.lblSankouzuSide.AutoSize = True
        Me.lblSankouzuSide.Location = New System.Drawing.Point(8, 280)
        Me.lblSankouzuSide.Name = "lblSankouzuSide"
        Me.lblSankouzuSide.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuSide.TabIndex = 13
        Me.lblSankouzuSide.Text = "・側面図"
        '
        'pbxFront
        '
        Me.pbxFront.BackColor = System.Drawing.Color.White
        Me.pbxFront.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbxFront.Location = New System.Drawing.Point(11, 40)
        Me.pbxFront.Name = "pbxFront"
        Me.pbxFront.Size = New System.Drawing.Size(251, 205)
        Me.pbxFront.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxFront.TabIndex = 10
        Me.pbxFront.TabStop = False
        '
        'pbxSide
        '
        Me.pbxSide.BackColor = System.Drawing.Color.White
        Me.pbxSide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbxSide.Location = New System.Drawing.Point(11, 296)
        Me.pbxSide.Name = "pbxSide"
        Me.pbxSide.Size = New System.Drawing.Size(251, 138)
        Me.pbxSide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxSide.TabIndex = 10
        Me.pbxSide.TabStop = False
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Location = New System.Drawing.Point(620, 32)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(288, 136)
        Me.gpbMessage.TabIndex = 22
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(8, 16)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(272, 104)
        Me.rtxtMessage.TabIndex = 0
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnExit)
        Me.gpbCalc.Controls.Add(Me.btnAutoInput)
        Me.gpbCalc.Controls.Add(Me.btnCalc)
        Me.gpbCalc.Location = New System.Drawing.Point(592, 440)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(316, 40)
        Me.gpbCalc.TabIndex = 6
        Me.gpbCalc.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(232, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "終　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAutoInput
        '
        Me.btnAutoInput.Location = New System.Drawing.Point(8, 12)
        Me.btnAutoInput.Name = "btnAutoInput"
        Me.btnAutoInput.Size = New System.Drawing.Size(72, 23)
        Me.btnAutoInput.TabIndex = 7
        Me.btnAutoInput.Text = "自動入力"
        Me.btnAutoInput.UseVisualStyleBackColor = True
        Me.btnAutoInput.Visible = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(150, 12)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 5
        Me.btnCalc.Text = "計　算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'gpbHitsuyouAnzenritsu
        '
        Me.gpbHitsuyouAnzenritsu.Controls.Add(Label2)
        Me.gpbHitsuyouAnzenritsu.Controls.Add(Label1)
        Me.gpbHitsuyouAnzenritsu.Controls.Add(Me.txtDaitsukiWireAnzenritsu)
        Me.gpbHitsuyouAnzenritsu.Controls.Add(Me.txtHikiageTairyokuAnzenritsu)
        Me.gpbHitsuyouAnzenritsu.Controls.Add(lblDaitsukiWireAnzenritsu)
        Me.gpbHitsuyouAnzenritsu.Controls.Add(lblHikiageTairyokuAnzenritsu)
        Me.gpbHitsuyouAnzenritsu.Location = New System.Drawing.Point(290, 408)
        Me.gpbHitsuyouAnzenritsu.Name = "gpbHitsuyouAnzenritsu"
        Me.gpbHitsuyouAnzenritsu.Size = New System.Drawing.Size(294, 72)
        Me.gpbHitsuyouAnzenritsu.TabIndex = 3
        Me.gpbHitsuyouAnzenritsu.TabStop = False
        Me.gpbHitsuyouAnzenritsu.Text = "必要安全率"
        '
        'txtDaitsukiWireAnzenritsu
        '
        Me.txtDaitsukiWireAnzenritsu.Location = New System.Drawing.Point(216, 45)
        Me.txtDaitsukiWireAnzenritsu.MaxLength = 3
        Me.txtDaitsukiWireAnzenritsu.Name = "txtDaitsukiWireAnzenritsu"
        Me.txtDaitsukiWireAnzenritsu.Size = New System.Drawing.Size(64, 19)
        Me.txtDaitsukiWireAnzenritsu.TabIndex = 1
        Me.txtDaitsukiWireAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHikiageTairyokuAnzenritsu
        '
        Me.txtHikiageTairyokuAnzenritsu.Location = New System.Drawing.Point(216, 21)
        Me.txtHikiageTairyokuAnzenritsu.MaxLength = 3
        Me.txtHikiageTairyokuAnzenritsu.Name = "txtHikiageTairyokuAnzenritsu"
        Me.txtHikiageTairyokuAnzenritsu.Size = New System.Drawing.Size(64, 19)
        Me.txtHikiageTairyokuAnzenritsu.TabIndex = 0
        Me.txtHikiageTairyokuAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbNegaMaisetsuJyouken
        '
        Me.gpbNegaMaisetsuJyouken.Controls.Add(Label3)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(Me.cmbNegaHonsuu)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(Me.txtNegaHukasa)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(lblNegaHukasa2)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(lblNegaHonsuu2)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(lblNegaHukasa)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(lblNegaHonsuu)
        Me.gpbNegaMaisetsuJyouken.Controls.Add(lblLine9)
        Me.gpbNegaMaisetsuJyouken.Location = New System.Drawing.Point(592, 368)
        Me.gpbNegaMaisetsuJyouken.Name = "gpbNegaMaisetsuJyouken"
        Me.gpbNegaMaisetsuJyouken.Size = New System.Drawing.Size(316, 72)
        Me.gpbNegaMaisetsuJyouken.TabIndex = 5
        Me.gpbNegaMaisetsuJyouken.TabStop = False
        Me.gpbNegaMaisetsuJyouken.Text = "根枷の埋設条件"
        '
        'cmbNegaHonsuu
        '
        Me.cmbNegaHonsuu.FormattingEnabled = True
        Me.cmbNegaHonsuu.Location = New System.Drawing.Point(192, 20)
        Me.cmbNegaHonsuu.Name = "cmbNegaHonsuu"
        Me.cmbNegaHonsuu.Size = New System.Drawing.Size(64, 20)
        Me.cmbNegaHonsuu.TabIndex = 0
        '
        'txtNegaHukasa
        '
        Me.txtNegaHukasa.Location = New System.Drawing.Point(192, 45)
        Me.txtNegaHukasa.MaxLength = 4
        Me.txtNegaHukasa.Name = "txtNegaHukasa"
        Me.txtNegaHukasa.Size = New System.Drawing.Size(64, 19)
        Me.txtNegaHukasa.TabIndex = 1
        Me.txtNegaHukasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbNegaKajyuuJyouken
        '
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.cmbDaitsukeWireHonsuu)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblDaitsukeWireHonsuu2)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblDaitsuikeWireHonsuu)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Label4)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Label6)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.txtWireToritsukeKakudo)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.cmbWireSyurui)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblWireSyurui)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.cmbShisenWireHonsuu)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblShisenWireHonsuu2)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblWireToritsukeichi2)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblWireToritsukeichi)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblShisenWireHonsuu)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblLine5)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblLine7)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblLine6)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblNegaKajyuu)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblWireToritsukeKakudo)
        Me.gpbNegaKajyuuJyouken.Controls.Add(lblWireToritsukeKakudo2)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.lblNegaKajyuu2)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.txtWireToritsukeichi)
        Me.gpbNegaKajyuuJyouken.Controls.Add(Me.txtNegaKajyuu)
        Me.gpbNegaKajyuuJyouken.Location = New System.Drawing.Point(592, 176)
        Me.gpbNegaKajyuuJyouken.Name = "gpbNegaKajyuuJyouken"
        Me.gpbNegaKajyuuJyouken.Size = New System.Drawing.Size(316, 176)
        Me.gpbNegaKajyuuJyouken.TabIndex = 4
        Me.gpbNegaKajyuuJyouken.TabStop = False
        Me.gpbNegaKajyuuJyouken.Text = "根枷に加わる荷重条件"
        '
        'cmbDaitsukeWireHonsuu
        '
        Me.cmbDaitsukeWireHonsuu.FormattingEnabled = True
        Me.cmbDaitsukeWireHonsuu.Location = New System.Drawing.Point(192, 96)
        Me.cmbDaitsukeWireHonsuu.Name = "cmbDaitsukeWireHonsuu"
        Me.cmbDaitsukeWireHonsuu.Size = New System.Drawing.Size(64, 20)
        Me.cmbDaitsukeWireHonsuu.TabIndex = 3
        '
        'txtWireToritsukeKakudo
        '
        Me.txtWireToritsukeKakudo.Location = New System.Drawing.Point(192, 21)
        Me.txtWireToritsukeKakudo.MaxLength = 2
        Me.txtWireToritsukeKakudo.Name = "txtWireToritsukeKakudo"
        Me.txtWireToritsukeKakudo.Size = New System.Drawing.Size(64, 19)
        Me.txtWireToritsukeKakudo.TabIndex = 0
        Me.txtWireToritsukeKakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbWireSyurui
        '
        Me.cmbWireSyurui.FormattingEnabled = True
        Me.cmbWireSyurui.Location = New System.Drawing.Point(96, 45)
        Me.cmbWireSyurui.Name = "cmbWireSyurui"
        Me.cmbWireSyurui.Size = New System.Drawing.Size(216, 20)
        Me.cmbWireSyurui.TabIndex = 1
        '
        'cmbShisenWireHonsuu
        '
        Me.cmbShisenWireHonsuu.FormattingEnabled = True
        Me.cmbShisenWireHonsuu.Location = New System.Drawing.Point(192, 70)
        Me.cmbShisenWireHonsuu.Name = "cmbShisenWireHonsuu"
        Me.cmbShisenWireHonsuu.Size = New System.Drawing.Size(64, 20)
        Me.cmbShisenWireHonsuu.TabIndex = 2
        '
        'lblWireToritsukeichi2
        '
        Me.lblWireToritsukeichi2.AutoSize = True
        Me.lblWireToritsukeichi2.Location = New System.Drawing.Point(264, 152)
        Me.lblWireToritsukeichi2.Name = "lblWireToritsukeichi2"
        Me.lblWireToritsukeichi2.Size = New System.Drawing.Size(23, 12)
        Me.lblWireToritsukeichi2.TabIndex = 3
        Me.lblWireToritsukeichi2.Text = "[m]"
        '
        'lblWireToritsukeichi
        '
        Me.lblWireToritsukeichi.AutoSize = True
        Me.lblWireToritsukeichi.Location = New System.Drawing.Point(16, 152)
        Me.lblWireToritsukeichi.Name = "lblWireToritsukeichi"
        Me.lblWireToritsukeichi.Size = New System.Drawing.Size(125, 12)
        Me.lblWireToritsukeichi.TabIndex = 3
        Me.lblWireToritsukeichi.Text = "ワイヤの取付け位置 L"
        '
        'lblLine7
        '
        Me.lblLine7.AutoSize = True
        Me.lblLine7.Location = New System.Drawing.Point(144, 152)
        Me.lblLine7.Name = "lblLine7"
        Me.lblLine7.Size = New System.Drawing.Size(41, 12)
        Me.lblLine7.TabIndex = 2
        Me.lblLine7.Text = "・・・"
        '
        'lblLine6
        '
        Me.lblLine6.AutoSize = True
        Me.lblLine6.Location = New System.Drawing.Point(132, 127)
        Me.lblLine6.Name = "lblLine6"
        Me.lblLine6.Size = New System.Drawing.Size(53, 12)
        Me.lblLine6.TabIndex = 2
        Me.lblLine6.Text = "・・・・"
        '
        'lblNegaKajyuu
        '
        Me.lblNegaKajyuu.AutoSize = True
        Me.lblNegaKajyuu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNegaKajyuu.Location = New System.Drawing.Point(16, 127)
        Me.lblNegaKajyuu.Name = "lblNegaKajyuu"
        Me.lblNegaKajyuu.Size = New System.Drawing.Size(116, 12)
        Me.lblNegaKajyuu.TabIndex = 0
        Me.lblNegaKajyuu.Text = "根枷に加わる全荷重 T"
        '
        'lblNegaKajyuu2
        '
        Me.lblNegaKajyuu2.AutoSize = True
        Me.lblNegaKajyuu2.Location = New System.Drawing.Point(264, 127)
        Me.lblNegaKajyuu2.Name = "lblNegaKajyuu2"
        Me.lblNegaKajyuu2.Size = New System.Drawing.Size(35, 12)
        Me.lblNegaKajyuu2.TabIndex = 0
        Me.lblNegaKajyuu2.Text = "[kgf]"
        '
        'txtWireToritsukeichi
        '
        Me.txtWireToritsukeichi.Location = New System.Drawing.Point(192, 149)
        Me.txtWireToritsukeichi.MaxLength = 4
        Me.txtWireToritsukeichi.Name = "txtWireToritsukeichi"
        Me.txtWireToritsukeichi.Size = New System.Drawing.Size(64, 19)
        Me.txtWireToritsukeichi.TabIndex = 5
        Me.txtWireToritsukeichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNegaKajyuu
        '
        Me.txtNegaKajyuu.Location = New System.Drawing.Point(192, 124)
        Me.txtNegaKajyuu.MaxLength = 10
        Me.txtNegaKajyuu.Name = "txtNegaKajyuu"
        Me.txtNegaKajyuu.Size = New System.Drawing.Size(64, 19)
        Me.txtNegaKajyuu.TabIndex = 4
        Me.txtNegaKajyuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbMokuzaiJyouken
        '
        Me.gpbMokuzaiJyouken.Controls.Add(Me.txtRaltaniaTyokkei)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.txtRaltaniaNagasa)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.cmbRaltaniaSyubetsu)
        Me.gpbMokuzaiJyouken.Controls.Add(lblLine4)
        Me.gpbMokuzaiJyouken.Controls.Add(lblLine3)
        Me.gpbMokuzaiJyouken.Controls.Add(lblLine2)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaTyokkei2)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaNagasa2)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaTyokkei)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaNagasa)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaSyubetsu)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.lblRaltaniaKyoyouShiatsu2)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.lblRaltaniaKyoyouSendan2)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.lblRaltaniaKyoyouMage2)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.txtRaltaniaKyoyouShiatsu)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaShiyouJyouken)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.txtRaltaniaKyoyouSendan)
        Me.gpbMokuzaiJyouken.Controls.Add(Me.txtRaltaniaKyoyouMage)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaKyoyouShiatsu)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaKyoyouSendan)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaKyoyouMage)
        Me.gpbMokuzaiJyouken.Controls.Add(lblRaltaniaKyoyouOuryokuDo)
        Me.gpbMokuzaiJyouken.Location = New System.Drawing.Point(290, 176)
        Me.gpbMokuzaiJyouken.Name = "gpbMokuzaiJyouken"
        Me.gpbMokuzaiJyouken.Size = New System.Drawing.Size(294, 224)
        Me.gpbMokuzaiJyouken.TabIndex = 2
        Me.gpbMokuzaiJyouken.TabStop = False
        Me.gpbMokuzaiJyouken.Text = "木材条件"
        '
        'txtRaltaniaTyokkei
        '
        Me.txtRaltaniaTyokkei.Location = New System.Drawing.Point(152, 90)
        Me.txtRaltaniaTyokkei.MaxLength = 4
        Me.txtRaltaniaTyokkei.Name = "txtRaltaniaTyokkei"
        Me.txtRaltaniaTyokkei.Size = New System.Drawing.Size(72, 19)
        Me.txtRaltaniaTyokkei.TabIndex = 2
        Me.txtRaltaniaTyokkei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRaltaniaNagasa
        '
        Me.txtRaltaniaNagasa.Location = New System.Drawing.Point(152, 66)
        Me.txtRaltaniaNagasa.MaxLength = 4
        Me.txtRaltaniaNagasa.Name = "txtRaltaniaNagasa"
        Me.txtRaltaniaNagasa.Size = New System.Drawing.Size(72, 19)
        Me.txtRaltaniaNagasa.TabIndex = 1
        Me.txtRaltaniaNagasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbRaltaniaSyubetsu
        '
        Me.cmbRaltaniaSyubetsu.FormattingEnabled = True
        Me.cmbRaltaniaSyubetsu.Location = New System.Drawing.Point(152, 41)
        Me.cmbRaltaniaSyubetsu.Name = "cmbRaltaniaSyubetsu"
        Me.cmbRaltaniaSyubetsu.Size = New System.Drawing.Size(128, 20)
        Me.cmbRaltaniaSyubetsu.TabIndex = 0
        '
        'lblRaltaniaKyoyouShiatsu2
        '
        Me.lblRaltaniaKyoyouShiatsu2.AutoSize = True
        Me.lblRaltaniaKyoyouShiatsu2.Location = New System.Drawing.Point(232, 197)
        Me.lblRaltaniaKyoyouShiatsu2.Name = "lblRaltaniaKyoyouShiatsu2"
        Me.lblRaltaniaKyoyouShiatsu2.Size = New System.Drawing.Size(59, 12)
        Me.lblRaltaniaKyoyouShiatsu2.TabIndex = 3
        Me.lblRaltaniaKyoyouShiatsu2.Text = "[kgf/cm²]"
        '
        'lblRaltaniaKyoyouSendan2
        '
        Me.lblRaltaniaKyoyouSendan2.AutoSize = True
        Me.lblRaltaniaKyoyouSendan2.Location = New System.Drawing.Point(232, 173)
        Me.lblRaltaniaKyoyouSendan2.Name = "lblRaltaniaKyoyouSendan2"
        Me.lblRaltaniaKyoyouSendan2.Size = New System.Drawing.Size(59, 12)
        Me.lblRaltaniaKyoyouSendan2.TabIndex = 3
        Me.lblRaltaniaKyoyouSendan2.Text = "[kgf/cm²]"
        '
        'lblRaltaniaKyoyouMage2
        '
        Me.lblRaltaniaKyoyouMage2.AutoSize = True
        Me.lblRaltaniaKyoyouMage2.Location = New System.Drawing.Point(232, 149)
        Me.lblRaltaniaKyoyouMage2.Name = "lblRaltaniaKyoyouMage2"
        Me.lblRaltaniaKyoyouMage2.Size = New System.Drawing.Size(59, 12)
        Me.lblRaltaniaKyoyouMage2.TabIndex = 3
        Me.lblRaltaniaKyoyouMage2.Text = "[kgf/cm²]"
        '
        'txtRaltaniaKyoyouShiatsu
        '
        Me.txtRaltaniaKyoyouShiatsu.Location = New System.Drawing.Point(152, 194)
        Me.txtRaltaniaKyoyouShiatsu.MaxLength = 5
        Me.txtRaltaniaKyoyouShiatsu.Name = "txtRaltaniaKyoyouShiatsu"
        Me.txtRaltaniaKyoyouShiatsu.Size = New System.Drawing.Size(72, 19)
        Me.txtRaltaniaKyoyouShiatsu.TabIndex = 5
        Me.txtRaltaniaKyoyouShiatsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRaltaniaKyoyouSendan
        '
        Me.txtRaltaniaKyoyouSendan.Location = New System.Drawing.Point(152, 170)
        Me.txtRaltaniaKyoyouSendan.MaxLength = 5
        Me.txtRaltaniaKyoyouSendan.Name = "txtRaltaniaKyoyouSendan"
        Me.txtRaltaniaKyoyouSendan.Size = New System.Drawing.Size(72, 19)
        Me.txtRaltaniaKyoyouSendan.TabIndex = 4
        Me.txtRaltaniaKyoyouSendan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRaltaniaKyoyouMage
        '
        Me.txtRaltaniaKyoyouMage.Location = New System.Drawing.Point(152, 146)
        Me.txtRaltaniaKyoyouMage.MaxLength = 5
        Me.txtRaltaniaKyoyouMage.Name = "txtRaltaniaKyoyouMage"
        Me.txtRaltaniaKyoyouMage.Size = New System.Drawing.Size(72, 19)
        Me.txtRaltaniaKyoyouMage.TabIndex = 3
        Me.txtRaltaniaKyoyouMage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbDoshitsuJyouken
        '
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbTsutiSyurui)
        Me.gpbDoshitsuJyouken.Controls.Add(ｌｂｌTsutiSyurui)
        Me.gpbDoshitsuJyouken.Controls.Add(Label0)
        Me.gpbDoshitsuJyouken.Controls.Add(lblLine1)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtHikiageYuukouKakudo)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTaniJyuuryou)
        Me.gpbDoshitsuJyouken.Controls.Add(lblHikiageYuukouKakudo)
        Me.gpbDoshitsuJyouken.Controls.Add(lblHikiageYuukouKakudo2)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTaniJyuuryou2)
        Me.gpbDoshitsuJyouken.Controls.Add(lblTaniJyuuryou)
        Me.gpbDoshitsuJyouken.Location = New System.Drawing.Point(290, 80)
        Me.gpbDoshitsuJyouken.Name = "gpbDoshitsuJyouken"
        Me.gpbDoshitsuJyouken.Size = New System.Drawing.Size(320, 88)
        Me.gpbDoshitsuJyouken.TabIndex = 1
        Me.gpbDoshitsuJyouken.TabStop = False
        Me.gpbDoshitsuJyouken.Text = "土質条件"
        '
        'cmbTsutiSyurui
        '
        Me.cmbTsutiSyurui.FormattingEnabled = True
        Me.cmbTsutiSyurui.Location = New System.Drawing.Point(203, 16)
        Me.cmbTsutiSyurui.Name = "cmbTsutiSyurui"
        Me.cmbTsutiSyurui.Size = New System.Drawing.Size(80, 20)
        Me.cmbTsutiSyurui.TabIndex = 0
        '
        'txtHikiageYuukouKakudo
        '
        Me.txtHikiageYuukouKakudo.Location = New System.Drawing.Point(203, 65)
        Me.txtHikiageYuukouKakudo.MaxLength = 2
        Me.txtHikiageYuukouKakudo.Name = "txtHikiageYuukouKakudo"
        Me.txtHikiageYuukouKakudo.Size = New System.Drawing.Size(64, 19)
        Me.txtHikiageYuukouKakudo.TabIndex = 2
        Me.txtHikiageYuukouKakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTaniJyuuryou
        '
        Me.txtTaniJyuuryou.Location = New System.Drawing.Point(203, 41)
        Me.txtTaniJyuuryou.MaxLength = 4
        Me.txtTaniJyuuryou.Name = "txtTaniJyuuryou"
        Me.txtTaniJyuuryou.Size = New System.Drawing.Size(64, 19)
        Me.txtTaniJyuuryou.TabIndex = 1
        Me.txtTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTaniJyuuryou2
        '
        Me.lblTaniJyuuryou2.AutoSize = True
        Me.lblTaniJyuuryou2.Location = New System.Drawing.Point(267, 44)
        Me.lblTaniJyuuryou2.Name = "lblTaniJyuuryou2"
        Me.lblTaniJyuuryou2.Size = New System.Drawing.Size(47, 12)
        Me.lblTaniJyuuryou2.TabIndex = 0
        Me.lblTaniJyuuryou2.Text = "[kg/m³]"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(916, 20)
        Me.msp.TabIndex = 25
        Me.msp.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCalc, Me.ToolStripSeparator7, Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 17)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmCalc
        '
        Me.tsmCalc.Name = "tsmCalc"
        Me.tsmCalc.Size = New System.Drawing.Size(118, 22)
        Me.tsmCalc.Text = "計算開始"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(115, 6)
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(118, 22)
        Me.tsmExit.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAllInputClear, Me.toolStripSeparator3, Me.tsmStrCut, Me.tsmStrCopy, Me.tsmStrPaste})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 17)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'tsmAllInputClear
        '
        Me.tsmAllInputClear.Name = "tsmAllInputClear"
        Me.tsmAllInputClear.Size = New System.Drawing.Size(170, 22)
        Me.tsmAllInputClear.Text = "全ての入力値をクリア"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'tsmStrCut
        '
        Me.tsmStrCut.Image = CType(resources.GetObject("tsmStrCut.Image"), System.Drawing.Image)
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.Image = CType(resources.GetObject("tsmStrCopy.Image"), System.Drawing.Image)
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.Image = CType(resources.GetObject("tsmStrPaste.Image"), System.Drawing.Image)
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.tsmSankouRendou, Me.ToolStripSeparator1, Me.tsmTaniTransCalc, Me.ToolStripSeparator6, Me.tsmWireMainte, Me.ToolStripSeparator2, Me.tsmSaveSetting, Me.tsmAutoSaveSetting})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 17)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
        '
        'tsmSankouRendou
        '
        Me.tsmSankouRendou.CheckOnClick = True
        Me.tsmSankouRendou.Name = "tsmSankouRendou"
        Me.tsmSankouRendou.Size = New System.Drawing.Size(214, 22)
        Me.tsmSankouRendou.Text = "参考値連動"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(211, 6)
        '
        'tsmTaniTransCalc
        '
        Me.tsmTaniTransCalc.Name = "tsmTaniTransCalc"
        Me.tsmTaniTransCalc.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTransCalc.Text = "単位変換電卓"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(211, 6)
        '
        'tsmWireMainte
        '
        Me.tsmWireMainte.Name = "tsmWireMainte"
        Me.tsmWireMainte.Size = New System.Drawing.Size(214, 22)
        Me.tsmWireMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(211, 6)
        '
        'tsmSaveSetting
        '
        Me.tsmSaveSetting.Name = "tsmSaveSetting"
        Me.tsmSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmSaveSetting.Text = "設定の保存"
        '
        'tsmAutoSaveSetting
        '
        Me.tsmAutoSaveSetting.CheckOnClick = True
        Me.tsmAutoSaveSetting.Name = "tsmAutoSaveSetting"
        Me.tsmAutoSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmAutoSaveSetting.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmMokuzaiSyogen, Me.tsmJibanSyogen, Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmMokuzaiSyogen
        '
        Me.tsmMokuzaiSyogen.Name = "tsmMokuzaiSyogen"
        Me.tsmMokuzaiSyogen.Size = New System.Drawing.Size(161, 22)
        Me.tsmMokuzaiSyogen.Text = "木材の諸元表"
        '
        'tsmJibanSyogen
        '
        Me.tsmJibanSyogen.Name = "tsmJibanSyogen"
        Me.tsmJibanSyogen.Size = New System.Drawing.Size(161, 22)
        Me.tsmJibanSyogen.Text = "地盤の諸元表"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(161, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 488)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.gpbPicture)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.gpbHitsuyouAnzenritsu)
        Me.Controls.Add(Me.gpbNegaMaisetsuJyouken)
        Me.Controls.Add(Me.gpbNegaKajyuuJyouken)
        Me.Controls.Add(Me.gpbMokuzaiJyouken)
        Me.Controls.Add(Me.gpbDoshitsuJyouken)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "根枷丸太設計計算(条件入力)"
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbPicture.ResumeLayout(False)
        Me.gpbPicture.PerformLayout()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbCalc.ResumeLayout(False)
        Me.gpbHitsuyouAnzenritsu.ResumeLayout(False)
        Me.gpbHitsuyouAnzenritsu.PerformLayout()
        Me.gpbNegaMaisetsuJyouken.ResumeLayout(False)
        Me.gpbNegaMaisetsuJyouken.PerformLayout()
        Me.gpbNegaKajyuuJyouken.ResumeLayout(False)
        Me.gpbNegaKajyuuJyouken.PerformLayout()
        Me.gpbMokuzaiJyouken.ResumeLayout(False)
        Me.gpbMokuzaiJyouken.PerformLayout()
        Me.gpbDoshitsuJyouken.ResumeLayout(False)
        Me.gpbDoshitsuJyouken.PerformLayout()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
