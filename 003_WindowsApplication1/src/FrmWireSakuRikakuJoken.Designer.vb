Partial Class FrmWireSakuRikakuJoken
    Inherits BaseForm

    '' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '' Windows フォーム デザイナーを使用して変更できます。  
    '' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWireSakuRikakuJoken))
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Tani_P2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DataGridView_Maki = New DataGridView_Cust
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_Yoko = New DataGridView_Cust
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_Syu = New DataGridView_Cust
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbWireMaki = New cmb_Cust
        Me.cmbWireYoko = New cmb_Cust
        Me.cmbWireSyu = New cmb_Cust
        Me.ColDh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColWh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Col_M_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColDs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColWs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColAs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColTs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Col_Y_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colD1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colW1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colA1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.conT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Col_S_dansei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtv = New System.Windows.Forms.TextBox
        Me.txtAh = New System.Windows.Forms.TextBox
        Me.txtt = New System.Windows.Forms.TextBox
        Me.txth = New System.Windows.Forms.TextBox
        Me.txtP3 = New System.Windows.Forms.TextBox
        Me.txtP1 = New System.Windows.Forms.TextBox
        Me.txtη = New System.Windows.Forms.TextBox
        Me.txtuv = New System.Windows.Forms.TextBox
        Me.txtAr = New System.Windows.Forms.TextBox
        Me.txtL0 = New System.Windows.Forms.TextBox
        Me.txtht = New System.Windows.Forms.TextBox
        Me.txtP2 = New System.Windows.Forms.TextBox
        Me.txtN = New System.Windows.Forms.TextBox
        Me.txtS = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSankou = New System.Windows.Forms.Button
        Me.cmbKeikan = New cmb_Cust
        Me.DataGridView1 = New DataGridView_Cust
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Colkeikan1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Colkeikan2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Colkeikan3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbRikakuKeikan = New cmb_Cust
        Me.DataGridView2 = New DataGridView_Cust
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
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
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmTaniTransCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmDMWire = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtSakuName = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.MakiageAnzen = New System.Windows.Forms.TextBox
        Me.OukouAnzen = New System.Windows.Forms.TextBox
        Me.SyusakuAnzen = New System.Windows.Forms.TextBox
        Label14 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label52 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView_Maki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Yoko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_Syu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(12, 183)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(221, 24)
        Label14.TabIndex = 19
        Label14.Text = "揚程                               h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ローディングブロック巻上高さ)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(12, 150)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(221, 24)
        Label12.TabIndex = 18
        Label12.Text = "搬器重量                          P3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ローディングブロック)"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(12, 84)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(221, 24)
        Label10.TabIndex = 16
        Label10.Text = "積載重量                          P1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(運搬物重量の最大値)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(339, 51)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(203, 24)
        Label16.TabIndex = 27
        Label16.Text = "補正温度差                      t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(作業時温度-架設時温度)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(339, 18)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(203, 24)
        Label15.TabIndex = 26
        Label15.Text = "積荷による支持点変位量       ⊿ℓo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(径間減少量)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(12, 216)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(239, 24)
        Label13.TabIndex = 20
        Label13.Text = "張力補正高低差                    ht" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(最大径間低支持点から終点までの高低差) "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 51)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(221, 24)
        Label2.TabIndex = 15
        Label2.Text = "中央垂下比 　　　　　　　　　　　　S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(弛度/径間　通常0.03～0.05)"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(339, 84)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(203, 12)
        Label18.TabIndex = 28
        Label18.Text = "キャレージ受風面積             Ah"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(339, 150)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(203, 12)
        Label19.TabIndex = 30
        Label19.Text = "吊荷の吊上速度                 uv"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(339, 117)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(203, 12)
        Label17.TabIndex = 29
        Label17.Tag = ""
        Label17.Text = "ローディングブロック受風面積   Ar"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(12, 117)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(221, 24)
        Label11.TabIndex = 17
        Label11.Text = "搬器重量                          P2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(キャレージ)"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(12, 18)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(209, 12)
        Label7.TabIndex = 14
        Label7.Text = "巻上索の荷重吊上げ本数　　　　　 N"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(12, 21)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(203, 12)
        Label6.TabIndex = 2
        Label6.Text = "障害物との離隔検討をする径間数 ："
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(339, 216)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(203, 24)
        Label21.TabIndex = 32
        Label21.Text = "駆動装置の効率                 η" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(機械式80～85%･油圧式65～75%)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(339, 183)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(203, 24)
        Label9.TabIndex = 31
        Label9.Text = "索道の運転速度                  v" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(60～200m/min)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(11, 22)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(95, 12)
        Label1.TabIndex = 5
        Label1.Text = "索道の径間数 ："
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(11, 18)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(41, 12)
        Label22.TabIndex = 1
        Label22.Text = "索道名"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(10, 158)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(131, 12)
        Label52.TabIndex = 8
        Label52.Text = "巻上索 ・・・・・・・"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(10, 92)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(131, 12)
        Label36.TabIndex = 7
        Label36.Text = "横行索 ・・・・・・・"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(10, 26)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(143, 12)
        Label8.TabIndex = 6
        Label8.Text = "主　索 ・・・・・・・・"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(9, 18)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(77, 12)
        Label3.TabIndex = 0
        Label3.Text = "主索の安全率"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(9, 42)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 12)
        Label4.TabIndex = 0
        Label4.Text = "横行索の安全率"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(9, 66)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(89, 12)
        Label5.TabIndex = 0
        Label5.Text = "巻上索の安全率"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(606, 216)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(23, 12)
        Label23.TabIndex = 38
        Label23.Text = "[%]"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(606, 150)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 12)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "[m/min]"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(606, 117)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "[㎡]"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(606, 84)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "[㎡]"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(606, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 12)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "[m]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(606, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "[℃]"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(297, 180)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 12)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "[m]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(297, 216)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 12)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "[m]"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(297, 150)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "[kg]"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(297, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 12)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "[kg]"
        '
        'Tani_P2
        '
        Me.Tani_P2.AutoSize = True
        Me.Tani_P2.Location = New System.Drawing.Point(297, 117)
        Me.Tani_P2.Name = "Tani_P2"
        Me.Tani_P2.Size = New System.Drawing.Size(29, 12)
        Me.Tani_P2.TabIndex = 22
        Me.Tani_P2.Text = "[kg]"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataGridView_Maki)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Yoko)
        Me.GroupBox3.Controls.Add(Me.DataGridView_Syu)
        Me.GroupBox3.Controls.Add(Me.cmbWireMaki)
        Me.GroupBox3.Controls.Add(Me.cmbWireYoko)
        Me.GroupBox3.Controls.Add(Me.cmbWireSyu)
        Me.GroupBox3.Controls.Add(Label52)
        Me.GroupBox3.Controls.Add(Label36)
        Me.GroupBox3.Controls.Add(Label8)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(297, 75)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(321, 216)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ワイヤロープ条件"
        '
        'DataGridView_Maki
        '
        Me.DataGridView_Maki.AllowUserToAddRows = False
        Me.DataGridView_Maki.AllowUserToDeleteRows = False
        Me.DataGridView_Maki.AllowUserToResizeColumns = False
        Me.DataGridView_Maki.AllowUserToResizeRows = False
        Me.DataGridView_Maki.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Maki.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Maki.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Maki.ColumnHeadersHeight = 15
        Me.DataGridView_Maki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Maki.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridView_Maki.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView_Maki.EnableHeadersVisualStyles = False
        Me.DataGridView_Maki.EnterFocus = DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView_Maki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Maki.Location = New System.Drawing.Point(12, 177)
        Me.DataGridView_Maki.MultiSelect = False
        Me.DataGridView_Maki.Name = "DataGridView_Maki"
        Me.DataGridView_Maki.RowHeadersVisible = False
        Me.DataGridView_Maki.RowTemplate.DividerHeight = 1
        Me.DataGridView_Maki.RowTemplate.Height = 17
        Me.DataGridView_Maki.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Maki.Size = New System.Drawing.Size(297, 31)
        Me.DataGridView_Maki.StandardTab = True
        Me.DataGridView_Maki.TabIndex = 5
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn6.HeaderText = "Dm"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn7.HeaderText = "Wm"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn8.HeaderText = "Am"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn9.HeaderText = "Tm"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn10.HeaderText = "弾性係数"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridView_Yoko
        '
        Me.DataGridView_Yoko.AllowUserToAddRows = False
        Me.DataGridView_Yoko.AllowUserToDeleteRows = False
        Me.DataGridView_Yoko.AllowUserToResizeColumns = False
        Me.DataGridView_Yoko.AllowUserToResizeRows = False
        Me.DataGridView_Yoko.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Yoko.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Yoko.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridView_Yoko.ColumnHeadersHeight = 15
        Me.DataGridView_Yoko.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Yoko.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView_Yoko.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView_Yoko.EnableHeadersVisualStyles = False
        Me.DataGridView_Yoko.EnterFocus = DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView_Yoko.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Yoko.Location = New System.Drawing.Point(12, 114)
        Me.DataGridView_Yoko.MultiSelect = False
        Me.DataGridView_Yoko.Name = "DataGridView_Yoko"
        Me.DataGridView_Yoko.RowHeadersVisible = False
        Me.DataGridView_Yoko.RowTemplate.DividerHeight = 1
        Me.DataGridView_Yoko.RowTemplate.Height = 17
        Me.DataGridView_Yoko.Size = New System.Drawing.Size(297, 31)
        Me.DataGridView_Yoko.StandardTab = True
        Me.DataGridView_Yoko.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn1.HeaderText = "Do"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn2.HeaderText = "Wo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ao"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn4.HeaderText = "To"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle53
        Me.DataGridViewTextBoxColumn5.HeaderText = "弾性係数"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridView_Syu
        '
        Me.DataGridView_Syu.AllowUserToAddRows = False
        Me.DataGridView_Syu.AllowUserToDeleteRows = False
        Me.DataGridView_Syu.AllowUserToResizeColumns = False
        Me.DataGridView_Syu.AllowUserToResizeRows = False
        Me.DataGridView_Syu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Syu.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Syu.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.DataGridView_Syu.ColumnHeadersHeight = 15
        Me.DataGridView_Syu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_Syu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15})
        Me.DataGridView_Syu.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView_Syu.EnableHeadersVisualStyles = False
        Me.DataGridView_Syu.EnterFocus = DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView_Syu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView_Syu.Location = New System.Drawing.Point(12, 48)
        Me.DataGridView_Syu.MultiSelect = False
        Me.DataGridView_Syu.Name = "DataGridView_Syu"
        Me.DataGridView_Syu.RowHeadersVisible = False
        Me.DataGridView_Syu.RowTemplate.DividerHeight = 1
        Me.DataGridView_Syu.RowTemplate.Height = 17
        Me.DataGridView_Syu.Size = New System.Drawing.Size(297, 31)
        Me.DataGridView_Syu.StandardTab = True
        Me.DataGridView_Syu.TabIndex = 1
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column11.HeaderText = "Ds"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle56
        Me.Column12.HeaderText = "Ws"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle57
        Me.Column13.HeaderText = "As"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle58
        Me.Column14.HeaderText = "Ts"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column15
        '
        Me.Column15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle59
        Me.Column15.HeaderText = "弾性係数"
        Me.Column15.Name = "Column15"
        '
        'cmbWireMaki
        '
        Me.cmbWireMaki.FormattingEnabled = True
        Me.cmbWireMaki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireMaki.Location = New System.Drawing.Point(99, 153)
        Me.cmbWireMaki.Name = "cmbWireMaki"
        Me.cmbWireMaki.Size = New System.Drawing.Size(212, 20)
        Me.cmbWireMaki.TabIndex = 4
        Me.cmbWireMaki.Tag = "巻上索"
        '
        'cmbWireYoko
        '
        Me.cmbWireYoko.FormattingEnabled = True
        Me.cmbWireYoko.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireYoko.Location = New System.Drawing.Point(99, 90)
        Me.cmbWireYoko.Name = "cmbWireYoko"
        Me.cmbWireYoko.Size = New System.Drawing.Size(212, 20)
        Me.cmbWireYoko.TabIndex = 2
        Me.cmbWireYoko.Tag = "横行索"
        '
        'cmbWireSyu
        '
        Me.cmbWireSyu.FormattingEnabled = True
        Me.cmbWireSyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbWireSyu.Location = New System.Drawing.Point(98, 23)
        Me.cmbWireSyu.Name = "cmbWireSyu"
        Me.cmbWireSyu.Size = New System.Drawing.Size(212, 20)
        Me.cmbWireSyu.TabIndex = 0
        Me.cmbWireSyu.Tag = "主索"
        '
        'ColDh
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColDh.DefaultCellStyle = DataGridViewCellStyle60
        Me.ColDh.HeaderText = "Column1"
        Me.ColDh.MaxInputLength = 5
        Me.ColDh.Name = "ColDh"
        Me.ColDh.ReadOnly = True
        Me.ColDh.Width = 68
        '
        'ColWh
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColWh.DefaultCellStyle = DataGridViewCellStyle61
        Me.ColWh.HeaderText = "Column2"
        Me.ColWh.MaxInputLength = 5
        Me.ColWh.Name = "ColWh"
        Me.ColWh.ReadOnly = True
        Me.ColWh.Width = 68
        '
        'ColAh
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColAh.DefaultCellStyle = DataGridViewCellStyle62
        Me.ColAh.HeaderText = "Column3"
        Me.ColAh.MaxInputLength = 5
        Me.ColAh.Name = "ColAh"
        Me.ColAh.ReadOnly = True
        Me.ColAh.Width = 68
        '
        'ColTh
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColTh.DefaultCellStyle = DataGridViewCellStyle13
        Me.ColTh.HeaderText = "Column4"
        Me.ColTh.Name = "ColTh"
        Me.ColTh.ReadOnly = True
        Me.ColTh.Width = 68
        '
        'Col_M_dansei
        '
        Me.Col_M_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col_M_dansei.DefaultCellStyle = DataGridViewCellStyle14
        Me.Col_M_dansei.HeaderText = "Column5"
        Me.Col_M_dansei.Name = "Col_M_dansei"
        '
        'ColDs
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColDs.DefaultCellStyle = DataGridViewCellStyle15
        Me.ColDs.HeaderText = "Column1"
        Me.ColDs.MaxInputLength = 5
        Me.ColDs.Name = "ColDs"
        Me.ColDs.ReadOnly = True
        Me.ColDs.Width = 68
        '
        'ColWs
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColWs.DefaultCellStyle = DataGridViewCellStyle16
        Me.ColWs.HeaderText = "Column1"
        Me.ColWs.MaxInputLength = 5
        Me.ColWs.Name = "ColWs"
        Me.ColWs.ReadOnly = True
        Me.ColWs.Width = 68
        '
        'ColAs
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColAs.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColAs.HeaderText = "Column1"
        Me.ColAs.MaxInputLength = 5
        Me.ColAs.Name = "ColAs"
        Me.ColAs.ReadOnly = True
        Me.ColAs.Width = 68
        '
        'ColTs
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ColTs.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColTs.HeaderText = "Column1"
        Me.ColTs.MaxInputLength = 5
        Me.ColTs.Name = "ColTs"
        Me.ColTs.ReadOnly = True
        Me.ColTs.Width = 68
        '
        'Col_Y_dansei
        '
        Me.Col_Y_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col_Y_dansei.DefaultCellStyle = DataGridViewCellStyle19
        Me.Col_Y_dansei.HeaderText = "Column1"
        Me.Col_Y_dansei.MaxInputLength = 5
        Me.Col_Y_dansei.Name = "Col_Y_dansei"
        '
        'colD1
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colD1.DefaultCellStyle = DataGridViewCellStyle20
        Me.colD1.HeaderText = "Column1"
        Me.colD1.MaxInputLength = 5
        Me.colD1.Name = "colD1"
        Me.colD1.ReadOnly = True
        Me.colD1.Width = 68
        '
        'colW1
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colW1.DefaultCellStyle = DataGridViewCellStyle21
        Me.colW1.HeaderText = "Column2"
        Me.colW1.MaxInputLength = 5
        Me.colW1.Name = "colW1"
        Me.colW1.ReadOnly = True
        Me.colW1.Width = 68
        '
        'colA1
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colA1.DefaultCellStyle = DataGridViewCellStyle22
        Me.colA1.HeaderText = "Column3"
        Me.colA1.MaxInputLength = 5
        Me.colA1.Name = "colA1"
        Me.colA1.ReadOnly = True
        Me.colA1.Width = 68
        '
        'conT1
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.conT1.DefaultCellStyle = DataGridViewCellStyle23
        Me.conT1.HeaderText = "Column4"
        Me.conT1.MaxInputLength = 5
        Me.conT1.Name = "conT1"
        Me.conT1.ReadOnly = True
        Me.conT1.Width = 68
        '
        'Col_S_dansei
        '
        Me.Col_S_dansei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col_S_dansei.DefaultCellStyle = DataGridViewCellStyle24
        Me.Col_S_dansei.HeaderText = "Column5"
        Me.Col_S_dansei.MaxInputLength = 5
        Me.Col_S_dansei.Name = "Col_S_dansei"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtv)
        Me.GroupBox4.Controls.Add(Me.txtAh)
        Me.GroupBox4.Controls.Add(Me.txtt)
        Me.GroupBox4.Controls.Add(Me.txth)
        Me.GroupBox4.Controls.Add(Me.txtP3)
        Me.GroupBox4.Controls.Add(Me.txtP1)
        Me.GroupBox4.Controls.Add(Me.txtη)
        Me.GroupBox4.Controls.Add(Me.txtuv)
        Me.GroupBox4.Controls.Add(Me.txtAr)
        Me.GroupBox4.Controls.Add(Me.txtL0)
        Me.GroupBox4.Controls.Add(Me.txtht)
        Me.GroupBox4.Controls.Add(Me.txtP2)
        Me.GroupBox4.Controls.Add(Me.txtN)
        Me.GroupBox4.Controls.Add(Me.txtS)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Label23)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Tani_P2)
        Me.GroupBox4.Controls.Add(Label14)
        Me.GroupBox4.Controls.Add(Label12)
        Me.GroupBox4.Controls.Add(Label10)
        Me.GroupBox4.Controls.Add(Label16)
        Me.GroupBox4.Controls.Add(Label15)
        Me.GroupBox4.Controls.Add(Label13)
        Me.GroupBox4.Controls.Add(Label2)
        Me.GroupBox4.Controls.Add(Label21)
        Me.GroupBox4.Controls.Add(Label9)
        Me.GroupBox4.Controls.Add(Label18)
        Me.GroupBox4.Controls.Add(Label19)
        Me.GroupBox4.Controls.Add(Label17)
        Me.GroupBox4.Controls.Add(Label11)
        Me.GroupBox4.Controls.Add(Label7)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(297, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(660, 252)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "設計条件"
        '
        'txtv
        '
        Me.txtv.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtv.Location = New System.Drawing.Point(552, 180)
        Me.txtv.MaxLength = 5
        Me.txtv.Name = "txtv"
        Me.txtv.Size = New System.Drawing.Size(50, 19)
        Me.txtv.TabIndex = 12
        Me.txtv.Tag = "索道の運転速度"
        Me.txtv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAh
        '
        Me.txtAh.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAh.Location = New System.Drawing.Point(552, 81)
        Me.txtAh.MaxLength = 5
        Me.txtAh.Name = "txtAh"
        Me.txtAh.Size = New System.Drawing.Size(50, 19)
        Me.txtAh.TabIndex = 9
        Me.txtAh.Tag = "キャレージ受風面積"
        Me.txtAh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtt
        '
        Me.txtt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtt.Location = New System.Drawing.Point(552, 48)
        Me.txtt.MaxLength = 3
        Me.txtt.Name = "txtt"
        Me.txtt.Size = New System.Drawing.Size(50, 19)
        Me.txtt.TabIndex = 8
        Me.txtt.Tag = "補正温度差"
        Me.txtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth
        '
        Me.txth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth.Location = New System.Drawing.Point(243, 180)
        Me.txth.MaxLength = 5
        Me.txth.Name = "txth"
        Me.txth.Size = New System.Drawing.Size(50, 19)
        Me.txth.TabIndex = 5
        Me.txth.Tag = "揚程"
        Me.txth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP3
        '
        Me.txtP3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP3.Location = New System.Drawing.Point(243, 147)
        Me.txtP3.MaxLength = 5
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(50, 19)
        Me.txtP3.TabIndex = 4
        Me.txtP3.Tag = "搬器重量"
        Me.txtP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP1
        '
        Me.txtP1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP1.Location = New System.Drawing.Point(243, 81)
        Me.txtP1.MaxLength = 5
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(50, 19)
        Me.txtP1.TabIndex = 2
        Me.txtP1.Tag = "積載重量"
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtη
        '
        Me.txtη.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtη.Location = New System.Drawing.Point(552, 213)
        Me.txtη.MaxLength = 5
        Me.txtη.Name = "txtη"
        Me.txtη.Size = New System.Drawing.Size(50, 19)
        Me.txtη.TabIndex = 13
        Me.txtη.Tag = "駆動装置の効率"
        Me.txtη.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtuv
        '
        Me.txtuv.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtuv.Location = New System.Drawing.Point(552, 147)
        Me.txtuv.MaxLength = 6
        Me.txtuv.Name = "txtuv"
        Me.txtuv.Size = New System.Drawing.Size(50, 19)
        Me.txtuv.TabIndex = 11
        Me.txtuv.Tag = "吊荷の吊上速度"
        Me.txtuv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAr
        '
        Me.txtAr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAr.Location = New System.Drawing.Point(552, 114)
        Me.txtAr.MaxLength = 5
        Me.txtAr.Name = "txtAr"
        Me.txtAr.Size = New System.Drawing.Size(50, 19)
        Me.txtAr.TabIndex = 10
        Me.txtAr.Tag = "ローディングブロック受風面積"
        Me.txtAr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtL0
        '
        Me.txtL0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtL0.Location = New System.Drawing.Point(552, 15)
        Me.txtL0.MaxLength = 5
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(50, 19)
        Me.txtL0.TabIndex = 7
        Me.txtL0.Tag = "積荷による支持点変位量"
        Me.txtL0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtht
        '
        Me.txtht.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtht.Location = New System.Drawing.Point(243, 213)
        Me.txtht.MaxLength = 7
        Me.txtht.Name = "txtht"
        Me.txtht.Size = New System.Drawing.Size(50, 19)
        Me.txtht.TabIndex = 6
        Me.txtht.Tag = "張力補正高低差"
        Me.txtht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP2
        '
        Me.txtP2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP2.Location = New System.Drawing.Point(243, 114)
        Me.txtP2.MaxLength = 5
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(50, 19)
        Me.txtP2.TabIndex = 3
        Me.txtP2.Tag = "搬器重量"
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN
        '
        Me.txtN.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtN.Location = New System.Drawing.Point(243, 15)
        Me.txtN.MaxLength = 5
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(50, 19)
        Me.txtN.TabIndex = 0
        Me.txtN.Tag = "巻上索の荷重吊上げ本数"
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS
        '
        Me.txtS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS.Location = New System.Drawing.Point(243, 48)
        Me.txtS.MaxLength = 5
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(50, 19)
        Me.txtS.TabIndex = 1
        Me.txtS.Tag = "中央垂下比"
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(606, 183)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 12)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "[m/min]"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSankou)
        Me.GroupBox1.Controls.Add(Me.cmbKeikan)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 309)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "索道縦断条件"
        '
        'btnSankou
        '
        Me.btnSankou.Location = New System.Drawing.Point(190, 16)
        Me.btnSankou.Name = "btnSankou"
        Me.btnSankou.Size = New System.Drawing.Size(78, 23)
        Me.btnSankou.TabIndex = 101
        Me.btnSankou.TabStop = False
        Me.btnSankou.Tag = "4"
        Me.btnSankou.Text = "参考図"
        Me.btnSankou.UseVisualStyleBackColor = True
        '
        'cmbKeikan
        '
        Me.cmbKeikan.FormattingEnabled = True
        Me.cmbKeikan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbKeikan.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17"})
        Me.cmbKeikan.Location = New System.Drawing.Point(113, 19)
        Me.cmbKeikan.Name = "cmbKeikan"
        Me.cmbKeikan.Size = New System.Drawing.Size(52, 20)
        Me.cmbKeikan.TabIndex = 0
        Me.cmbKeikan.Tag = "索道の径間数"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.EnterFocus = DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView1.Location = New System.Drawing.Point(13, 45)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(254, 255)
        Me.DataGridView1.TabIndex = 1
        Me.DataGridView1.TabStopNotReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column5.HeaderText = "No"
        Me.Column5.MaxInputLength = 10
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 35
        '
        'Column6
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column6.HeaderText = "径間長(m)"
        Me.Column6.MaxInputLength = 10
        Me.Column6.Name = "Column6"
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 90
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column7.HeaderText = "支持点高低差(m)"
        Me.Column7.MaxInputLength = 10
        Me.Column7.Name = "Column7"
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Colkeikan1
        '
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Colkeikan1.DefaultCellStyle = DataGridViewCellStyle29
        Me.Colkeikan1.HeaderText = "Column1"
        Me.Colkeikan1.MaxInputLength = 5
        Me.Colkeikan1.Name = "Colkeikan1"
        Me.Colkeikan1.ReadOnly = True
        Me.Colkeikan1.Width = 52
        '
        'Colkeikan2
        '
        Me.Colkeikan2.HeaderText = "Column2"
        Me.Colkeikan2.Name = "Colkeikan2"
        Me.Colkeikan2.Width = 102
        '
        'Colkeikan3
        '
        Me.Colkeikan3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Colkeikan3.HeaderText = "Column3"
        Me.Colkeikan3.Name = "Colkeikan3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbRikakuKeikan)
        Me.GroupBox2.Controls.Add(Me.DataGridView2)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 396)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(282, 204)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "障害物との離隔条件"
        '
        'cmbRikakuKeikan
        '
        Me.cmbRikakuKeikan.FormattingEnabled = True
        Me.cmbRikakuKeikan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRikakuKeikan.Location = New System.Drawing.Point(219, 18)
        Me.cmbRikakuKeikan.Name = "cmbRikakuKeikan"
        Me.cmbRikakuKeikan.Size = New System.Drawing.Size(57, 20)
        Me.cmbRikakuKeikan.TabIndex = 0
        Me.cmbRikakuKeikan.Tag = "障害物との離隔検討をする径間数"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView2.ColumnHeadersHeight = 25
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column16, Me.Column9, Me.Column10})
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.EnterFocus = DataGridView_Cust.EnterMode_Type.LeftRight
        Me.DataGridView2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.DataGridView2.Location = New System.Drawing.Point(12, 45)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(261, 151)
        Me.DataGridView2.TabIndex = 1
        Me.DataGridView2.TabStopNotReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column8.HeaderText = "検討径間No"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 71
        '
        'Column16
        '
        Me.Column16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column16.HeaderText = "ℓ1(m)"
        Me.Column16.Name = "Column16"
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column9.HeaderText = "ｈ1(m)"
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column10.HeaderText = "h2(m)"
        Me.Column10.Name = "Column10"
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.MaxInputLength = 5
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 71
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.MaxInputLength = 5
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.MaxInputLength = 5
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 70
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.HeaderText = "Column4"
        Me.Column4.MaxInputLength = 5
        Me.Column4.Name = "Column4"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnPre)
        Me.GroupBox7.Controls.Add(Me.btnMenu)
        Me.GroupBox7.Controls.Add(Me.btnNext)
        Me.GroupBox7.Location = New System.Drawing.Point(600, 558)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(359, 39)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(6, 9)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(113, 25)
        Me.btnPre.TabIndex = 41
        Me.btnPre.TabStop = False
        Me.btnPre.Tag = "1"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(243, 9)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMenu.TabIndex = 41
        Me.btnMenu.TabStop = False
        Me.btnMenu.Tag = "1"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(126, 9)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(113, 25)
        Me.btnNext.TabIndex = 6
        Me.btnNext.Tag = "3"
        Me.btnNext.Text = "計算"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdoKn)
        Me.GroupBox5.Controls.Add(Me.rdoKgf)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(300, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(318, 42)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "入力単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(18, 21)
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
        Me.rdoKgf.Location = New System.Drawing.Point(141, 21)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rtxtMessage)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(624, 27)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(333, 162)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(9, 18)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(315, 138)
        Me.rtxtMessage.TabIndex = 60
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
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
        Me.msp.Size = New System.Drawing.Size(964, 20)
        Me.msp.TabIndex = 46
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
        Me.tsmStrCut.Image = CType(Resources.GetObject("tsmStrCut.Image"), System.Drawing.Image)
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.Image = CType(Resources.GetObject("tsmStrCopy.Image"), System.Drawing.Image)
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.Image = CType(Resources.GetObject("tsmStrPaste.Image"), System.Drawing.Image)
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.ToolStripSeparator1, Me.tsmTaniTransCalc, Me.ToolStripSeparator6, Me.tsmDMWire, Me.tsmSaveSetting, Me.tsmAutoSaveSetting})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 17)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTrans.Text = "[kgf] ⇒ [kN]"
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
        'tsmDMWire
        '
        Me.tsmDMWire.Name = "tsmDMWire"
        Me.tsmDMWire.Size = New System.Drawing.Size(214, 22)
        Me.tsmDMWire.Text = "ワイヤ・ロープデータメンテナンス"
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
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(161, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Label22)
        Me.GroupBox8.Controls.Add(Me.txtSakuName)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(281, 42)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "索道名"
        '
        'txtSakuName
        '
        Me.txtSakuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSakuName.Location = New System.Drawing.Point(58, 15)
        Me.txtSakuName.MaxLength = 30
        Me.txtSakuName.Name = "txtSakuName"
        Me.txtSakuName.Size = New System.Drawing.Size(209, 19)
        Me.txtSakuName.TabIndex = 0
        Me.txtSakuName.Tag = "索道名"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.MakiageAnzen)
        Me.GroupBox9.Controls.Add(Me.OukouAnzen)
        Me.GroupBox9.Controls.Add(Me.SyusakuAnzen)
        Me.GroupBox9.Controls.Add(Label5)
        Me.GroupBox9.Controls.Add(Label4)
        Me.GroupBox9.Controls.Add(Label3)
        Me.GroupBox9.Location = New System.Drawing.Point(627, 198)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "安全率"
        '
        'MakiageAnzen
        '
        Me.MakiageAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.MakiageAnzen.Location = New System.Drawing.Point(222, 63)
        Me.MakiageAnzen.Name = "MakiageAnzen"
        Me.MakiageAnzen.Size = New System.Drawing.Size(50, 19)
        Me.MakiageAnzen.TabIndex = 3
        Me.MakiageAnzen.Tag = "巻上索の安全率"
        Me.MakiageAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OukouAnzen
        '
        Me.OukouAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.OukouAnzen.Location = New System.Drawing.Point(222, 39)
        Me.OukouAnzen.Name = "OukouAnzen"
        Me.OukouAnzen.Size = New System.Drawing.Size(50, 19)
        Me.OukouAnzen.TabIndex = 2
        Me.OukouAnzen.Tag = "横行索の安全率"
        Me.OukouAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SyusakuAnzen
        '
        Me.SyusakuAnzen.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.SyusakuAnzen.Location = New System.Drawing.Point(222, 15)
        Me.SyusakuAnzen.Name = "SyusakuAnzen"
        Me.SyusakuAnzen.Size = New System.Drawing.Size(50, 19)
        Me.SyusakuAnzen.TabIndex = 1
        Me.SyusakuAnzen.Tag = "主索の安全率"
        Me.SyusakuAnzen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrmWireSakuRikakuJoken
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 607)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmWireSakuRikakuJoken"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算（ワイヤ及び離隔検討入力）"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView_Maki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Yoko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_Syu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
