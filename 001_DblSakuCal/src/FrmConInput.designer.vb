Partial Class FrmConInput
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConInput))
        Dim Label32 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim ｌｂｌTsutiSyurui As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim lblTaniJyuuryou As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim lbl333 As System.Windows.Forms.Label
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
        Me.tsmJibanSyogen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMasatsukeisu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKyoyoufutyaku = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKouzaikyoyou = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmKisokaju = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbDoshitsuJyouken = New System.Windows.Forms.GroupBox
        Me.txtμ = New DblSakuCal.TextBox_Cust
        Me.txtγc = New DblSakuCal.TextBox_Cust
        Me.txtθ = New DblSakuCal.TextBox_Cust
        Me.txtqf = New DblSakuCal.TextBox_Cust
        Me.txtq = New DblSakuCal.TextBox_Cust
        Me.txtγe = New DblSakuCal.TextBox_Cust
        Me.cmbDoshitusu = New System.Windows.Forms.ComboBox
        Me.cmbTsuchiKind = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTani_qf = New System.Windows.Forms.Label
        Me.lblTani_q = New System.Windows.Forms.Label
        Me.lblTsuWeight = New System.Windows.Forms.Label
        Me.lblUnitGNen = New System.Windows.Forms.Label
        Me.grpTani = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.gpbPicture = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SokumenH1 = New System.Windows.Forms.Label
        Me.Sokumenα = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SyoumenH2 = New System.Windows.Forms.Label
        Me.SyoumenSt = New System.Windows.Forms.Label
        Me.SokumenT = New System.Windows.Forms.Label
        Me.SyoumenT = New System.Windows.Forms.Label
        Me.SokumenB1 = New System.Windows.Forms.Label
        Me.SyoumenB2 = New System.Windows.Forms.Label
        Me.pbxSide = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbxFront = New System.Windows.Forms.PictureBox
        Me.lblSankouzuFront = New System.Windows.Forms.Label
        Me.lblSankouzuSide = New System.Windows.Forms.Label
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtFd = New DblSakuCal.TextBox_Cust
        Me.txtF = New DblSakuCal.TextBox_Cust
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbWire = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWireHonsu = New DblSakuCal.TextBox_Cust
        Me.lblTani_σsa = New System.Windows.Forms.Label
        Me.lblTani_σta = New System.Windows.Forms.Label
        Me.GrpAnka = New System.Windows.Forms.GroupBox
        Me.txtσsa = New DblSakuCal.TextBox_Cust
        Me.txtσta = New DblSakuCal.TextBox_Cust
        Me.txtτ = New DblSakuCal.TextBox_Cust
        Me.txtAnkaHonsu = New DblSakuCal.TextBox_Cust
        Me.txtd = New DblSakuCal.TextBox_Cust
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblTani_τ = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtα = New DblSakuCal.TextBox_Cust
        Me.txtT = New DblSakuCal.TextBox_Cust
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblTani_T = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtB1 = New DblSakuCal.TextBox_Cust
        Me.txtHw = New DblSakuCal.TextBox_Cust
        Me.txth2 = New DblSakuCal.TextBox_Cust
        Me.txth1 = New DblSakuCal.TextBox_Cust
        Me.txtSunT = New DblSakuCal.TextBox_Cust
        Me.txtB2 = New DblSakuCal.TextBox_Cust
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Me.ChkAnka = New System.Windows.Forms.CheckBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Label32 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        ｌｂｌTsutiSyurui = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        lblTaniJyuuryou = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label38 = New System.Windows.Forms.Label
        lbl333 = New System.Windows.Forms.Label
        Me.msp.SuspendLayout()
        Me.gpbDoshitsuJyouken.SuspendLayout()
        Me.grpTani.SuspendLayout()
        Me.gpbPicture.SuspendLayout()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMessage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GrpAnka.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label32.Location = New System.Drawing.Point(6, 22)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(53, 12)
        Label32.TabIndex = 16
        Label32.Tag = ""
        Label32.Text = "土の種類"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(6, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(101, 12)
        Label1.TabIndex = 4
        Label1.Tag = ""
        Label1.Text = "土の単位重量 γe"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(4, 144)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(167, 12)
        Label2.TabIndex = 5
        Label2.Tag = ""
        Label2.Text = "コンクリートの単位重量 γc "
        '
        'ｌｂｌTsutiSyurui
        '
        ｌｂｌTsutiSyurui.AutoSize = True
        ｌｂｌTsutiSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ｌｂｌTsutiSyurui.Location = New System.Drawing.Point(6, 71)
        ｌｂｌTsutiSyurui.Name = "ｌｂｌTsutiSyurui"
        ｌｂｌTsutiSyurui.Size = New System.Drawing.Size(113, 12)
        ｌｂｌTsutiSyurui.TabIndex = 3
        ｌｂｌTsutiSyurui.Text = "地盤の圧縮耐力度 q"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(6, 94)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(131, 12)
        Label7.TabIndex = 0
        Label7.Text = "床板側面圧縮耐力度 qf"
        '
        'lblTaniJyuuryou
        '
        lblTaniJyuuryou.AutoSize = True
        lblTaniJyuuryou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTaniJyuuryou.Location = New System.Drawing.Point(6, 119)
        lblTaniJyuuryou.Name = "lblTaniJyuuryou"
        lblTaniJyuuryou.Size = New System.Drawing.Size(107, 12)
        lblTaniJyuuryou.TabIndex = 0
        lblTaniJyuuryou.Tag = "引揚力有効角度 θ"
        lblTaniJyuuryou.Text = "引揚力有効角度 θ"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(6, 41)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(143, 12)
        Label28.TabIndex = 5
        Label28.Text = "台付けワイヤの安全率 Fd"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(6, 18)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(77, 12)
        Label29.TabIndex = 4
        Label29.Tag = "必要安全率 F"
        Label29.Text = "必要安全率 F"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(6, 43)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(29, 12)
        Label4.TabIndex = 5
        Label4.Text = "本数"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(6, 21)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(65, 12)
        Label3.TabIndex = 5
        Label3.Text = "台付ワイヤ"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label19.Location = New System.Drawing.Point(6, 192)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(203, 12)
        Label19.TabIndex = 5
        Label19.Text = "コンクリートと地盤間の摩擦係数 μ"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(8, 85)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(119, 12)
        Label21.TabIndex = 5
        Label21.Text = "許容引張応力度 σta"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label22.Location = New System.Drawing.Point(8, 107)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(131, 12)
        Label22.TabIndex = 5
        Label22.Tag = "許容せん断応力度 σsa"
        Label22.Text = "許容せん断応力度 σsa"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(7, 18)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(113, 12)
        Label27.TabIndex = 5
        Label27.Text = "基礎に加わる荷重 T"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.Location = New System.Drawing.Point(7, 40)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(113, 12)
        Label30.TabIndex = 5
        Label30.Text = "基礎の引上角度 α "
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label34.Location = New System.Drawing.Point(7, 15)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(47, 12)
        Label34.TabIndex = 5
        Label34.Text = "寸法 B1"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label35.Location = New System.Drawing.Point(7, 37)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(47, 12)
        Label35.TabIndex = 5
        Label35.Tag = ""
        Label35.Text = "寸法 B2"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label36.Location = New System.Drawing.Point(7, 59)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(41, 12)
        Label36.TabIndex = 5
        Label36.Tag = ""
        Label36.Text = "寸法 t"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label37.Location = New System.Drawing.Point(7, 103)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(47, 12)
        Label37.TabIndex = 5
        Label37.Text = "寸法 h2"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label38.Location = New System.Drawing.Point(7, 81)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(47, 12)
        Label38.TabIndex = 5
        Label38.Text = "寸法 h1"
        '
        'lbl333
        '
        lbl333.AutoSize = True
        lbl333.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl333.Location = New System.Drawing.Point(5, 125)
        lbl333.Name = "lbl333"
        lbl333.Size = New System.Drawing.Size(71, 12)
        lbl333.TabIndex = 5
        lbl333.Tag = ""
        lbl333.Text = "地下水位 Hw"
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
        Me.msp.Size = New System.Drawing.Size(928, 20)
        Me.msp.TabIndex = 23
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
        Me.tsmCalc.Tag = "2"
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
        Me.tsmTaniTrans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(214, 22)
        '
        'tsmSankouRendou
        '
        Me.tsmSankouRendou.Checked = True
        Me.tsmSankouRendou.CheckOnClick = True
        Me.tsmSankouRendou.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJibanSyogen, Me.tsmMasatsukeisu, Me.tsmKyoyoufutyaku, Me.tsmKouzaikyoyou, Me.tsmKisokaju, Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmJibanSyogen
        '
        Me.tsmJibanSyogen.Name = "tsmJibanSyogen"
        Me.tsmJibanSyogen.Size = New System.Drawing.Size(247, 22)
        Me.tsmJibanSyogen.Text = "各種地盤の諸元表"
        '
        'tsmMasatsukeisu
        '
        Me.tsmMasatsukeisu.Name = "tsmMasatsukeisu"
        Me.tsmMasatsukeisu.Size = New System.Drawing.Size(247, 22)
        Me.tsmMasatsukeisu.Text = "コンクリートと地盤間の摩擦係数"
        '
        'tsmKyoyoufutyaku
        '
        Me.tsmKyoyoufutyaku.Name = "tsmKyoyoufutyaku"
        Me.tsmKyoyoufutyaku.Size = New System.Drawing.Size(247, 22)
        Me.tsmKyoyoufutyaku.Text = "アンカーとコンクリートの許容付着応力"
        '
        'tsmKouzaikyoyou
        '
        Me.tsmKouzaikyoyou.Name = "tsmKouzaikyoyou"
        Me.tsmKouzaikyoyou.Size = New System.Drawing.Size(247, 22)
        Me.tsmKouzaikyoyou.Text = "アンカー許容応力度"
        '
        'tsmKisokaju
        '
        Me.tsmKisokaju.Name = "tsmKisokaju"
        Me.tsmKisokaju.Size = New System.Drawing.Size(247, 22)
        Me.tsmKisokaju.Text = "基礎に加わる荷重 T 参照"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(244, 6)
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(247, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'gpbDoshitsuJyouken
        '
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtμ)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtγc)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtθ)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtqf)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtq)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtγe)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbDoshitusu)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbTsuchiKind)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label25)
        Me.gpbDoshitsuJyouken.Controls.Add(Label32)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label6)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTani_qf)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTani_q)
        Me.gpbDoshitsuJyouken.Controls.Add(Label1)
        Me.gpbDoshitsuJyouken.Controls.Add(Label19)
        Me.gpbDoshitsuJyouken.Controls.Add(Label2)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTsuWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(ｌｂｌTsutiSyurui)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblUnitGNen)
        Me.gpbDoshitsuJyouken.Controls.Add(Label7)
        Me.gpbDoshitsuJyouken.Controls.Add(lblTaniJyuuryou)
        Me.gpbDoshitsuJyouken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbDoshitsuJyouken.Location = New System.Drawing.Point(277, 70)
        Me.gpbDoshitsuJyouken.Name = "gpbDoshitsuJyouken"
        Me.gpbDoshitsuJyouken.Size = New System.Drawing.Size(327, 216)
        Me.gpbDoshitsuJyouken.TabIndex = 1
        Me.gpbDoshitsuJyouken.TabStop = False
        Me.gpbDoshitsuJyouken.Text = "設計条件"
        '
        'txtμ
        '
        Me.txtμ.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtμ.Location = New System.Drawing.Point(213, 188)
        Me.txtμ.MaxLength = 6
        Me.txtμ.Name = "txtμ"
        Me.txtμ.Size = New System.Drawing.Size(61, 19)
        Me.txtμ.TabIndex = 7
        Me.txtμ.Tag = "コンクリートと地盤間の摩擦係数 μ"
        Me.txtμ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtγc
        '
        Me.txtγc.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtγc.Location = New System.Drawing.Point(212, 139)
        Me.txtγc.MaxLength = 6
        Me.txtγc.Name = "txtγc"
        Me.txtγc.Size = New System.Drawing.Size(61, 19)
        Me.txtγc.TabIndex = 5
        Me.txtγc.Tag = "コンクリートの単位重量 γc "
        Me.txtγc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtθ
        '
        Me.txtθ.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.IntNumber
        Me.txtθ.Location = New System.Drawing.Point(212, 116)
        Me.txtθ.MaxLength = 2
        Me.txtθ.Name = "txtθ"
        Me.txtθ.Size = New System.Drawing.Size(61, 19)
        Me.txtθ.TabIndex = 4
        Me.txtθ.Tag = "引揚力有効角度 θ"
        Me.txtθ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtqf
        '
        Me.txtqf.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtqf.Location = New System.Drawing.Point(212, 91)
        Me.txtqf.MaxLength = 6
        Me.txtqf.Name = "txtqf"
        Me.txtqf.Size = New System.Drawing.Size(61, 19)
        Me.txtqf.TabIndex = 3
        Me.txtqf.Tag = "床板側面圧縮耐力度 qf"
        Me.txtqf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtq
        '
        Me.txtq.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtq.Location = New System.Drawing.Point(212, 66)
        Me.txtq.MaxLength = 6
        Me.txtq.Name = "txtq"
        Me.txtq.Size = New System.Drawing.Size(61, 19)
        Me.txtq.TabIndex = 2
        Me.txtq.Tag = "地盤の圧縮耐力度 q"
        Me.txtq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtγe
        '
        Me.txtγe.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtγe.Location = New System.Drawing.Point(212, 43)
        Me.txtγe.MaxLength = 6
        Me.txtγe.Name = "txtγe"
        Me.txtγe.Size = New System.Drawing.Size(61, 19)
        Me.txtγe.TabIndex = 1
        Me.txtγe.Tag = "土の単位重量 γe"
        Me.txtγe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbDoshitusu
        '
        Me.cmbDoshitusu.FormattingEnabled = True
        Me.cmbDoshitusu.Items.AddRange(New Object() {"つき固めた土", "湿　　土", "乾燥した粘土", "湿潤な粘土", "普通の砂　（乾）", "普通の砂　（湿）", "砂利もしくは玉石"})
        Me.cmbDoshitusu.Location = New System.Drawing.Point(212, 164)
        Me.cmbDoshitusu.Name = "cmbDoshitusu"
        Me.cmbDoshitusu.Size = New System.Drawing.Size(107, 20)
        Me.cmbDoshitusu.TabIndex = 6
        Me.cmbDoshitusu.Tag = "土質"
        '
        'cmbTsuchiKind
        '
        Me.cmbTsuchiKind.FormattingEnabled = True
        Me.cmbTsuchiKind.Items.AddRange(New Object() {"甲種", "乙種", "丙種"})
        Me.cmbTsuchiKind.Location = New System.Drawing.Point(212, 19)
        Me.cmbTsuchiKind.Name = "cmbTsuchiKind"
        Me.cmbTsuchiKind.Size = New System.Drawing.Size(62, 20)
        Me.cmbTsuchiKind.TabIndex = 0
        Me.cmbTsuchiKind.Tag = "土の種類"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 167)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "土質"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(270, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "[t/m³]"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTani_qf
        '
        Me.lblTani_qf.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_qf.Location = New System.Drawing.Point(270, 94)
        Me.lblTani_qf.Name = "lblTani_qf"
        Me.lblTani_qf.Size = New System.Drawing.Size(55, 12)
        Me.lblTani_qf.TabIndex = 6
        Me.lblTani_qf.Text = "[kN/m²]"
        Me.lblTani_qf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTani_q
        '
        Me.lblTani_q.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_q.Location = New System.Drawing.Point(270, 71)
        Me.lblTani_q.Name = "lblTani_q"
        Me.lblTani_q.Size = New System.Drawing.Size(55, 12)
        Me.lblTani_q.TabIndex = 6
        Me.lblTani_q.Text = "[kN/m²]"
        Me.lblTani_q.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTsuWeight
        '
        Me.lblTsuWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuWeight.Location = New System.Drawing.Point(270, 46)
        Me.lblTsuWeight.Name = "lblTsuWeight"
        Me.lblTsuWeight.Size = New System.Drawing.Size(55, 12)
        Me.lblTsuWeight.TabIndex = 7
        Me.lblTsuWeight.Text = "[tf/m³]"
        Me.lblTsuWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitGNen
        '
        Me.lblUnitGNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnitGNen.Location = New System.Drawing.Point(270, 119)
        Me.lblUnitGNen.Name = "lblUnitGNen"
        Me.lblUnitGNen.Size = New System.Drawing.Size(55, 12)
        Me.lblUnitGNen.TabIndex = 0
        Me.lblUnitGNen.Text = "[  ° ]"
        Me.lblUnitGNen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpTani
        '
        Me.grpTani.Controls.Add(Me.rdoKn)
        Me.grpTani.Controls.Add(Me.rdoKgf)
        Me.grpTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpTani.Location = New System.Drawing.Point(277, 28)
        Me.grpTani.Name = "grpTani"
        Me.grpTani.Size = New System.Drawing.Size(327, 35)
        Me.grpTani.TabIndex = 0
        Me.grpTani.TabStop = False
        Me.grpTani.Text = "入力単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(24, 13)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(192, 13)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'gpbPicture
        '
        Me.gpbPicture.Controls.Add(Me.Label14)
        Me.gpbPicture.Controls.Add(Me.Label13)
        Me.gpbPicture.Controls.Add(Me.SokumenH1)
        Me.gpbPicture.Controls.Add(Me.Sokumenα)
        Me.gpbPicture.Controls.Add(Me.Label8)
        Me.gpbPicture.Controls.Add(Me.Label12)
        Me.gpbPicture.Controls.Add(Me.SyoumenH2)
        Me.gpbPicture.Controls.Add(Me.SyoumenSt)
        Me.gpbPicture.Controls.Add(Me.SokumenT)
        Me.gpbPicture.Controls.Add(Me.SyoumenT)
        Me.gpbPicture.Controls.Add(Me.SokumenB1)
        Me.gpbPicture.Controls.Add(Me.SyoumenB2)
        Me.gpbPicture.Controls.Add(Me.pbxSide)
        Me.gpbPicture.Controls.Add(Me.PictureBox1)
        Me.gpbPicture.Controls.Add(Me.pbxFront)
        Me.gpbPicture.Controls.Add(Me.lblSankouzuFront)
        Me.gpbPicture.Controls.Add(Me.lblSankouzuSide)
        Me.gpbPicture.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbPicture.Location = New System.Drawing.Point(4, 28)
        Me.gpbPicture.Name = "gpbPicture"
        Me.gpbPicture.Size = New System.Drawing.Size(266, 524)
        Me.gpbPicture.TabIndex = 26
        Me.gpbPicture.TabStop = False
        Me.gpbPicture.Text = "参考図"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(142, 309)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 12)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "ﾜｲﾔ"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 446)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 12)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ"
        '
        'SokumenH1
        '
        Me.SokumenH1.AutoSize = True
        Me.SokumenH1.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenH1.Location = New System.Drawing.Point(41, 391)
        Me.SokumenH1.Name = "SokumenH1"
        Me.SokumenH1.Size = New System.Drawing.Size(35, 12)
        Me.SokumenH1.TabIndex = 27
        Me.SokumenH1.Text = "h1(m)"
        '
        'Sokumenα
        '
        Me.Sokumenα.AutoSize = True
        Me.Sokumenα.BackColor = System.Drawing.SystemColors.Window
        Me.Sokumenα.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sokumenα.Location = New System.Drawing.Point(100, 376)
        Me.Sokumenα.Name = "Sokumenα"
        Me.Sokumenα.Size = New System.Drawing.Size(17, 12)
        Me.Sokumenα.TabIndex = 27
        Me.Sokumenα.Text = "α"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(234, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "GL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(41, 354)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "GL"
        '
        'SyoumenH2
        '
        Me.SyoumenH2.AutoSize = True
        Me.SyoumenH2.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenH2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenH2.Location = New System.Drawing.Point(201, 123)
        Me.SyoumenH2.Name = "SyoumenH2"
        Me.SyoumenH2.Size = New System.Drawing.Size(35, 12)
        Me.SyoumenH2.TabIndex = 27
        Me.SyoumenH2.Text = "h2(m)"
        '
        'SyoumenSt
        '
        Me.SyoumenSt.AutoSize = True
        Me.SyoumenSt.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenSt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenSt.Location = New System.Drawing.Point(201, 162)
        Me.SyoumenSt.Name = "SyoumenSt"
        Me.SyoumenSt.Size = New System.Drawing.Size(29, 12)
        Me.SyoumenSt.TabIndex = 27
        Me.SyoumenSt.Text = "t(m)"
        '
        'SokumenT
        '
        Me.SokumenT.AutoSize = True
        Me.SokumenT.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenT.Location = New System.Drawing.Point(35, 309)
        Me.SokumenT.Name = "SokumenT"
        Me.SokumenT.Size = New System.Drawing.Size(11, 12)
        Me.SokumenT.TabIndex = 27
        Me.SokumenT.Text = "T"
        '
        'SyoumenT
        '
        Me.SyoumenT.AutoSize = True
        Me.SyoumenT.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenT.Location = New System.Drawing.Point(141, 58)
        Me.SyoumenT.Name = "SyoumenT"
        Me.SyoumenT.Size = New System.Drawing.Size(11, 12)
        Me.SyoumenT.TabIndex = 27
        Me.SyoumenT.Text = "T"
        '
        'SokumenB1
        '
        Me.SokumenB1.AutoSize = True
        Me.SokumenB1.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenB1.Location = New System.Drawing.Point(137, 458)
        Me.SokumenB1.Name = "SokumenB1"
        Me.SokumenB1.Size = New System.Drawing.Size(35, 12)
        Me.SokumenB1.TabIndex = 27
        Me.SokumenB1.Text = "B1(m)"
        '
        'SyoumenB2
        '
        Me.SyoumenB2.AutoSize = True
        Me.SyoumenB2.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenB2.Location = New System.Drawing.Point(118, 204)
        Me.SyoumenB2.Name = "SyoumenB2"
        Me.SyoumenB2.Size = New System.Drawing.Size(35, 12)
        Me.SyoumenB2.TabIndex = 27
        Me.SyoumenB2.Text = "B2(m)"
        '
        'pbxSide
        '
        Me.pbxSide.BackColor = System.Drawing.Color.White
        Me.pbxSide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxSide.ErrorImage = Nothing
        Me.pbxSide.Image = CType(resources.GetObject("pbxSide.Image"), System.Drawing.Image)
        Me.pbxSide.InitialImage = Nothing
        Me.pbxSide.Location = New System.Drawing.Point(10, 305)
        Me.pbxSide.Name = "pbxSide"
        Me.pbxSide.Size = New System.Drawing.Size(234, 177)
        Me.pbxSide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxSide.TabIndex = 15
        Me.pbxSide.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 304)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'pbxFront
        '
        Me.pbxFront.BackColor = System.Drawing.Color.White
        Me.pbxFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbxFront.Image = CType(resources.GetObject("pbxFront.Image"), System.Drawing.Image)
        Me.pbxFront.InitialImage = Nothing
        Me.pbxFront.Location = New System.Drawing.Point(6, 53)
        Me.pbxFront.Name = "pbxFront"
        Me.pbxFront.Size = New System.Drawing.Size(250, 175)
        Me.pbxFront.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxFront.TabIndex = 14
        Me.pbxFront.TabStop = False
        '
        'lblSankouzuFront
        '
        Me.lblSankouzuFront.AutoSize = True
        Me.lblSankouzuFront.Location = New System.Drawing.Point(8, 28)
        Me.lblSankouzuFront.Name = "lblSankouzuFront"
        Me.lblSankouzuFront.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuFront.TabIndex = 13
        Me.lblSankouzuFront.Text = "・正面図"
        '
        'lblSankouzuSide
        '
        Me.lblSankouzuSide.AutoSize = True
        Me.lblSankouzuSide.Location = New System.Drawing.Point(8, 275)
        Me.lblSankouzuSide.Name = "lblSankouzuSide"
        Me.lblSankouzuSide.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuSide.TabIndex = 13
        Me.lblSankouzuSide.Text = "・側面図"
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(616, 28)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(300, 135)
        Me.gpbMessage.TabIndex = 27
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(10, 17)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(278, 110)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtFd)
        Me.GroupBox3.Controls.Add(Me.txtF)
        Me.GroupBox3.Controls.Add(Label28)
        Me.GroupBox3.Controls.Add(Label29)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(616, 448)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(298, 64)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "安全率"
        '
        'txtFd
        '
        Me.txtFd.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtFd.Location = New System.Drawing.Point(153, 35)
        Me.txtFd.MaxLength = 4
        Me.txtFd.Name = "txtFd"
        Me.txtFd.Size = New System.Drawing.Size(61, 19)
        Me.txtFd.TabIndex = 1
        Me.txtFd.Tag = "台付けワイヤの安全率 Fd"
        Me.txtFd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF
        '
        Me.txtF.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumber
        Me.txtF.Location = New System.Drawing.Point(153, 12)
        Me.txtF.MaxLength = 4
        Me.txtF.Name = "txtF"
        Me.txtF.Size = New System.Drawing.Size(61, 19)
        Me.txtF.TabIndex = 0
        Me.txtF.Tag = "必要安全率 F"
        Me.txtF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbWire)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtWireHonsu)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(616, 169)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 64)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ワイヤロープ情報"
        '
        'cmbWire
        '
        Me.cmbWire.FormattingEnabled = True
        Me.cmbWire.Location = New System.Drawing.Point(80, 18)
        Me.cmbWire.Name = "cmbWire"
        Me.cmbWire.Size = New System.Drawing.Size(206, 20)
        Me.cmbWire.TabIndex = 0
        Me.cmbWire.Tag = "台付ワイヤ"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(254, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "[本]"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWireHonsu
        '
        Me.txtWireHonsu.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtWireHonsu.Location = New System.Drawing.Point(153, 42)
        Me.txtWireHonsu.MaxLength = 1
        Me.txtWireHonsu.Name = "txtWireHonsu"
        Me.txtWireHonsu.Size = New System.Drawing.Size(61, 19)
        Me.txtWireHonsu.TabIndex = 1
        Me.txtWireHonsu.Tag = "ワイヤ本数"
        Me.txtWireHonsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTani_σsa
        '
        Me.lblTani_σsa.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_σsa.Location = New System.Drawing.Point(228, 107)
        Me.lblTani_σsa.Name = "lblTani_σsa"
        Me.lblTani_σsa.Size = New System.Drawing.Size(64, 12)
        Me.lblTani_σsa.TabIndex = 6
        Me.lblTani_σsa.Text = "[N/mm²]"
        Me.lblTani_σsa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTani_σta
        '
        Me.lblTani_σta.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_σta.Location = New System.Drawing.Point(229, 85)
        Me.lblTani_σta.Name = "lblTani_σta"
        Me.lblTani_σta.Size = New System.Drawing.Size(63, 12)
        Me.lblTani_σta.TabIndex = 6
        Me.lblTani_σta.Text = "[N/mm²]"
        Me.lblTani_σta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrpAnka
        '
        Me.GrpAnka.Controls.Add(Me.txtσsa)
        Me.GrpAnka.Controls.Add(Me.txtσta)
        Me.GrpAnka.Controls.Add(Me.txtτ)
        Me.GrpAnka.Controls.Add(Me.txtAnkaHonsu)
        Me.GrpAnka.Controls.Add(Me.txtd)
        Me.GrpAnka.Controls.Add(Me.Label10)
        Me.GrpAnka.Controls.Add(Label22)
        Me.GrpAnka.Controls.Add(Me.Label17)
        Me.GrpAnka.Controls.Add(Me.Label11)
        Me.GrpAnka.Controls.Add(Label21)
        Me.GrpAnka.Controls.Add(Me.Label16)
        Me.GrpAnka.Controls.Add(Me.Label15)
        Me.GrpAnka.Controls.Add(Me.lblTani_σsa)
        Me.GrpAnka.Controls.Add(Me.lblTani_τ)
        Me.GrpAnka.Controls.Add(Me.lblTani_σta)
        Me.GrpAnka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpAnka.Location = New System.Drawing.Point(616, 313)
        Me.GrpAnka.Name = "GrpAnka"
        Me.GrpAnka.Size = New System.Drawing.Size(300, 130)
        Me.GrpAnka.TabIndex = 6
        Me.GrpAnka.TabStop = False
        Me.GrpAnka.Text = "アンカー材条件"
        '
        'txtσsa
        '
        Me.txtσsa.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtσsa.Location = New System.Drawing.Point(153, 104)
        Me.txtσsa.MaxLength = 6
        Me.txtσsa.Name = "txtσsa"
        Me.txtσsa.Size = New System.Drawing.Size(61, 19)
        Me.txtσsa.TabIndex = 5
        Me.txtσsa.Tag = "許容せん断応力度 σsa"
        Me.txtσsa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtσta
        '
        Me.txtσta.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtσta.Location = New System.Drawing.Point(153, 82)
        Me.txtσta.MaxLength = 6
        Me.txtσta.Name = "txtσta"
        Me.txtσta.Size = New System.Drawing.Size(61, 19)
        Me.txtσta.TabIndex = 4
        Me.txtσta.Tag = "許容引張応力度 σta"
        Me.txtσta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtτ
        '
        Me.txtτ.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtτ.Location = New System.Drawing.Point(153, 59)
        Me.txtτ.MaxLength = 6
        Me.txtτ.Name = "txtτ"
        Me.txtτ.Size = New System.Drawing.Size(61, 19)
        Me.txtτ.TabIndex = 3
        Me.txtτ.Tag = "許容付着応力 τ"
        Me.txtτ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnkaHonsu
        '
        Me.txtAnkaHonsu.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.IntNumber
        Me.txtAnkaHonsu.Location = New System.Drawing.Point(153, 35)
        Me.txtAnkaHonsu.MaxLength = 2
        Me.txtAnkaHonsu.Name = "txtAnkaHonsu"
        Me.txtAnkaHonsu.Size = New System.Drawing.Size(61, 19)
        Me.txtAnkaHonsu.TabIndex = 2
        Me.txtAnkaHonsu.Tag = "アンカー材の本数"
        Me.txtAnkaHonsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtd
        '
        Me.txtd.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtd.Location = New System.Drawing.Point(153, 13)
        Me.txtd.MaxLength = 6
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(61, 19)
        Me.txtd.TabIndex = 1
        Me.txtd.Tag = "アンカー材の直径 d"
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "本数"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 12)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "許容付着応力 τ"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 12)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "アンカー材の直径 d"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(256, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 12)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "[cm]"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(255, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 12)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "[本]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTani_τ
        '
        Me.lblTani_τ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_τ.Location = New System.Drawing.Point(229, 62)
        Me.lblTani_τ.Name = "lblTani_τ"
        Me.lblTani_τ.Size = New System.Drawing.Size(63, 12)
        Me.lblTani_τ.TabIndex = 6
        Me.lblTani_τ.Text = "[N/mm²]"
        Me.lblTani_τ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtα)
        Me.GroupBox5.Controls.Add(Me.txtT)
        Me.GroupBox5.Controls.Add(Label27)
        Me.GroupBox5.Controls.Add(Label30)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.lblTani_T)
        Me.GroupBox5.Location = New System.Drawing.Point(277, 292)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(327, 62)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "基礎の条件"
        '
        'txtα
        '
        Me.txtα.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtα.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.IntNumberPlus
        Me.txtα.Location = New System.Drawing.Point(213, 37)
        Me.txtα.MaxLength = 2
        Me.txtα.Name = "txtα"
        Me.txtα.Size = New System.Drawing.Size(61, 19)
        Me.txtα.TabIndex = 1
        Me.txtα.Tag = "基礎の引上角度 α "
        Me.txtα.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtT
        '
        Me.txtT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtT.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtT.Location = New System.Drawing.Point(213, 15)
        Me.txtT.MaxLength = 6
        Me.txtT.Name = "txtT"
        Me.txtT.Size = New System.Drawing.Size(61, 19)
        Me.txtT.TabIndex = 0
        Me.txtT.Tag = "基礎に加わる荷重 T"
        Me.txtT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(273, 37)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 12)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "[  ° ]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTani_T
        '
        Me.lblTani_T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani_T.Location = New System.Drawing.Point(290, 18)
        Me.lblTani_T.Name = "lblTani_T"
        Me.lblTani_T.Size = New System.Drawing.Size(29, 12)
        Me.lblTani_T.TabIndex = 8
        Me.lblTani_T.Text = "[kN]"
        Me.lblTani_T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtB1)
        Me.GroupBox6.Controls.Add(Me.txtHw)
        Me.GroupBox6.Controls.Add(Me.txth2)
        Me.GroupBox6.Controls.Add(Me.txth1)
        Me.GroupBox6.Controls.Add(Me.txtSunT)
        Me.GroupBox6.Controls.Add(Me.txtB2)
        Me.GroupBox6.Controls.Add(lbl333)
        Me.GroupBox6.Controls.Add(Label38)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Label35)
        Me.GroupBox6.Controls.Add(Label37)
        Me.GroupBox6.Controls.Add(Label36)
        Me.GroupBox6.Controls.Add(Label34)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(277, 360)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(328, 152)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "コンクリートブロック設計条件"
        '
        'txtB1
        '
        Me.txtB1.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtB1.Location = New System.Drawing.Point(212, 12)
        Me.txtB1.MaxLength = 6
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(61, 19)
        Me.txtB1.TabIndex = 0
        Me.txtB1.Tag = "寸法 B1"
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHw
        '
        Me.txtHw.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtHw.Location = New System.Drawing.Point(212, 123)
        Me.txtHw.MaxLength = 6
        Me.txtHw.Name = "txtHw"
        Me.txtHw.Size = New System.Drawing.Size(61, 19)
        Me.txtHw.TabIndex = 5
        Me.txtHw.Tag = "地下水位 Hw"
        Me.txtHw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth2
        '
        Me.txth2.BackColor = System.Drawing.SystemColors.Control
        Me.txth2.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumber
        Me.txth2.Location = New System.Drawing.Point(212, 100)
        Me.txth2.Name = "txth2"
        Me.txth2.Size = New System.Drawing.Size(61, 19)
        Me.txth2.TabIndex = 4
        Me.txth2.TabStop = False
        Me.txth2.Tag = "寸法 h2"
        Me.txth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth1
        '
        Me.txth1.BackColor = System.Drawing.SystemColors.Window
        Me.txth1.Location = New System.Drawing.Point(212, 78)
        Me.txth1.MaxLength = 6
        Me.txth1.Name = "txth1"
        Me.txth1.Size = New System.Drawing.Size(61, 19)
        Me.txth1.TabIndex = 3
        Me.txth1.Tag = "寸法 h1"
        Me.txth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSunT
        '
        Me.txtSunT.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtSunT.Location = New System.Drawing.Point(212, 56)
        Me.txtSunT.MaxLength = 6
        Me.txtSunT.Name = "txtSunT"
        Me.txtSunT.Size = New System.Drawing.Size(61, 19)
        Me.txtSunT.TabIndex = 2
        Me.txtSunT.Tag = "寸法 t"
        Me.txtSunT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB2
        '
        Me.txtB2.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtB2.Location = New System.Drawing.Point(212, 34)
        Me.txtB2.MaxLength = 6
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(61, 19)
        Me.txtB2.TabIndex = 1
        Me.txtB2.Tag = "寸法 B2"
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(291, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 12)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "[m]"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(291, 59)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 12)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "[m]"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(291, 125)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 12)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "[m]"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(291, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 12)
        Me.Label44.TabIndex = 8
        Me.Label44.Text = "[m]"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(291, 37)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 12)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "[m]"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(291, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 12)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "[m]"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnEnd)
        Me.gpbCalc.Controls.Add(Me.btnNext)
        Me.gpbCalc.Controls.Add(Me.btnMenu)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(551, 513)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(363, 43)
        Me.gpbCalc.TabIndex = 8
        Me.gpbCalc.TabStop = False
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(245, 13)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(110, 25)
        Me.btnEnd.TabIndex = 3
        Me.btnEnd.Tag = "3"
        Me.btnEnd.Text = "メインメニューへ"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(127, 13)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(110, 25)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Tag = "2"
        Me.btnNext.Text = "計算 "
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(11, 13)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(110, 25)
        Me.btnMenu.TabIndex = 2
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "<<　前へ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'ChkAnka
        '
        Me.ChkAnka.AutoSize = True
        Me.ChkAnka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkAnka.Location = New System.Drawing.Point(9, 24)
        Me.ChkAnka.Name = "ChkAnka"
        Me.ChkAnka.Size = New System.Drawing.Size(120, 16)
        Me.ChkAnka.TabIndex = 0
        Me.ChkAnka.Text = "アンカー材の検討"
        Me.ChkAnka.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(160, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(125, 36)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "※アンカー材の検討を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　行う場合チェックを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　付けて下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChkAnka)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(616, 241)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(300, 54)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "アンカー検討選択"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(283, 529)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 21)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmConInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 563)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GrpAnka)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbPicture)
        Me.Controls.Add(Me.grpTani)
        Me.Controls.Add(Me.gpbDoshitsuJyouken)
        Me.Controls.Add(Me.msp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmConInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算(コンクリートブロック)"
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbDoshitsuJyouken.ResumeLayout(False)
        Me.gpbDoshitsuJyouken.PerformLayout()
        Me.grpTani.ResumeLayout(False)
        Me.grpTani.PerformLayout()
        Me.gpbPicture.ResumeLayout(False)
        Me.gpbPicture.PerformLayout()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMessage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpAnka.ResumeLayout(False)
        Me.GrpAnka.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
