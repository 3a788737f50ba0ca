<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShityuKaju
    Inherits BaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmShityuKaju))
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txth2 = New System.Windows.Forms.TextBox
        Me.txth1 = New System.Windows.Forms.TextBox
        Me.txtS2 = New System.Windows.Forms.TextBox
        Me.txtS1 = New System.Windows.Forms.TextBox
        Me.txtAngle = New System.Windows.Forms.TextBox
        Me.txtNo = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.btnMenu = New System.Windows.Forms.Button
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
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblVs = New System.Windows.Forms.Label
        Me.lblHys = New System.Windows.Forms.Label
        Me.lblHx = New System.Windows.Forms.Label
        Me.lblVsb = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblHxb = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnAllPrint = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnReSetting = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblSakuName = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbType.Items.AddRange(New Object() {"1： 両端柱", "2： 中間柱"})
        Me.cmbType.Location = New System.Drawing.Point(177, 45)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(102, 20)
        Me.cmbType.TabIndex = 1
        Me.cmbType.Tag = "支柱種別"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(134, 10)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(67, 25)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Tag = "1"
        Me.btnNext.Text = "計算"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "支柱番号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "支柱種別"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "水平角度 θ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "短径間側径間長　S"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "長径間側径間長　S"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "短径間側支持点高低差　h"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(143, 12)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "長径間側支持点高低差　h"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txth2)
        Me.GroupBox1.Controls.Add(Me.txth1)
        Me.GroupBox1.Controls.Add(Me.txtS2)
        Me.GroupBox1.Controls.Add(Me.txtS1)
        Me.GroupBox1.Controls.Add(Me.txtAngle)
        Me.GroupBox1.Controls.Add(Me.txtNo)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbType)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(285, 203)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "設計条件入力"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(155, 176)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 9)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(119, 127)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 9)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(155, 152)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 9)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(119, 101)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 9)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "1"
        '
        'txth2
        '
        Me.txth2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth2.Location = New System.Drawing.Point(177, 170)
        Me.txth2.Name = "txth2"
        Me.txth2.Size = New System.Drawing.Size(50, 19)
        Me.txth2.TabIndex = 6
        Me.txth2.Tag = "長径間側支持高低差"
        Me.txth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth1
        '
        Me.txth1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth1.Location = New System.Drawing.Point(177, 145)
        Me.txth1.Name = "txth1"
        Me.txth1.Size = New System.Drawing.Size(50, 19)
        Me.txth1.TabIndex = 5
        Me.txth1.Tag = "短径間側支持高低差"
        Me.txth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS2
        '
        Me.txtS2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS2.Location = New System.Drawing.Point(177, 120)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.Size = New System.Drawing.Size(50, 19)
        Me.txtS2.TabIndex = 4
        Me.txtS2.Tag = "長径間側径間長"
        Me.txtS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS1
        '
        Me.txtS1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS1.Location = New System.Drawing.Point(177, 95)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.Size = New System.Drawing.Size(50, 19)
        Me.txtS1.TabIndex = 3
        Me.txtS1.Tag = "短径間側径間長"
        Me.txtS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAngle
        '
        Me.txtAngle.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAngle.Location = New System.Drawing.Point(177, 70)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(50, 19)
        Me.txtAngle.TabIndex = 2
        Me.txtAngle.Tag = "水平角度"
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNo
        '
        Me.txtNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo.Location = New System.Drawing.Point(177, 20)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(50, 19)
        Me.txtNo.TabIndex = 0
        Me.txtNo.Tag = "支柱番号"
        Me.txtNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(234, 174)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 12)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "[m]"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(234, 149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "[m]"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(234, 124)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 12)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "[m]"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(234, 99)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "[m]"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(234, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "[°]"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rtxtMessage)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(297, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(283, 160)
        Me.GroupBox6.TabIndex = 46
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(6, 16)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(268, 133)
        Me.rtxtMessage.TabIndex = 60
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(410, 9)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMenu.TabIndex = 7
        Me.btnMenu.TabStop = False
        Me.btnMenu.Tag = "2"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(626, 20)
        Me.msp.TabIndex = 49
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
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVs, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHys, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHx, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVsb, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHxb, 4, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(17, 15)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(567, 177)
        Me.TableLayoutPanel1.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 43)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "垂直荷重"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(4, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 43)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "水平縦荷重"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(4, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 43)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "水平横荷重"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 2)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(139, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 43)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "作業時（16m風速)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label12, 2)
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(353, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 43)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "暴風時（55m風速）"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(139, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 43)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Vs"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(139, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 43)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Hys"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(139, 133)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 43)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Hx"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(353, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 43)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Hxb"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(353, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 43)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Vsb"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVs
        '
        Me.lblVs.AutoSize = True
        Me.lblVs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVs.Location = New System.Drawing.Point(246, 45)
        Me.lblVs.Name = "lblVs"
        Me.lblVs.Size = New System.Drawing.Size(100, 43)
        Me.lblVs.TabIndex = 11
        Me.lblVs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHys
        '
        Me.lblHys.AutoSize = True
        Me.lblHys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHys.Location = New System.Drawing.Point(246, 89)
        Me.lblHys.Name = "lblHys"
        Me.lblHys.Size = New System.Drawing.Size(100, 43)
        Me.lblHys.TabIndex = 12
        Me.lblHys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHx
        '
        Me.lblHx.AutoSize = True
        Me.lblHx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHx.Location = New System.Drawing.Point(246, 133)
        Me.lblHx.Name = "lblHx"
        Me.lblHx.Size = New System.Drawing.Size(100, 43)
        Me.lblHx.TabIndex = 13
        Me.lblHx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVsb
        '
        Me.lblVsb.AutoSize = True
        Me.lblVsb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVsb.Location = New System.Drawing.Point(460, 45)
        Me.lblVsb.Name = "lblVsb"
        Me.lblVsb.Size = New System.Drawing.Size(103, 43)
        Me.lblVsb.TabIndex = 14
        Me.lblVsb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(460, 89)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 43)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "-"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHxb
        '
        Me.lblHxb.AutoSize = True
        Me.lblHxb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHxb.Location = New System.Drawing.Point(460, 133)
        Me.lblHxb.Name = "lblHxb"
        Me.lblHxb.Size = New System.Drawing.Size(103, 43)
        Me.lblHxb.TabIndex = 16
        Me.lblHxb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnMenu)
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Controls.Add(Me.btnAllPrint)
        Me.GroupBox2.Controls.Add(Me.btnPrint)
        Me.GroupBox2.Location = New System.Drawing.Point(69, 520)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(536, 35)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(291, 9)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(113, 25)
        Me.btnPre.TabIndex = 1
        Me.btnPre.TabStop = False
        Me.btnPre.Tag = "3"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnAllPrint
        '
        Me.btnAllPrint.Location = New System.Drawing.Point(57, 9)
        Me.btnAllPrint.Name = "btnAllPrint"
        Me.btnAllPrint.Size = New System.Drawing.Size(113, 25)
        Me.btnAllPrint.TabIndex = 1
        Me.btnAllPrint.Tag = "3"
        Me.btnAllPrint.Text = "一括印刷"
        Me.btnAllPrint.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(174, 9)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(113, 25)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Tag = "3"
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnReSetting)
        Me.GroupBox3.Controls.Add(Me.btnNext)
        Me.GroupBox3.Location = New System.Drawing.Point(370, 186)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 40)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'btnReSetting
        '
        Me.btnReSetting.Location = New System.Drawing.Point(6, 10)
        Me.btnReSetting.Name = "btnReSetting"
        Me.btnReSetting.Size = New System.Drawing.Size(112, 25)
        Me.btnReSetting.TabIndex = 53
        Me.btnReSetting.TabStop = False
        Me.btnReSetting.Text = "設計条件再設定"
        Me.btnReSetting.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdoKn)
        Me.GroupBox5.Controls.Add(Me.rdoKgf)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 33)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(289, 35)
        Me.GroupBox5.TabIndex = 56
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "表示（印刷）単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(17, 14)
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
        Me.rdoKgf.Location = New System.Drawing.Point(142, 14)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 74)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(597, 232)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "支柱の荷重計算"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblTani2)
        Me.GroupBox7.Controls.Add(Me.lblTani1)
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 313)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(601, 207)
        Me.GroupBox7.TabIndex = 58
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "計算結果表示"
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(525, 31)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(41, 12)
        Me.lblTani2.TabIndex = 53
        Me.lblTani2.Text = "[単位]"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(308, 31)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(41, 12)
        Me.lblTani1.TabIndex = 53
        Me.lblTani1.Text = "[単位]"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "索道名："
        '
        'lblSakuName
        '
        Me.lblSakuName.AutoSize = True
        Me.lblSakuName.Location = New System.Drawing.Point(65, 14)
        Me.lblSakuName.Name = "lblSakuName"
        Me.lblSakuName.Size = New System.Drawing.Size(53, 12)
        Me.lblSakuName.TabIndex = 60
        Me.lblSakuName.Text = "sakuName"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblSakuName)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Location = New System.Drawing.Point(311, 33)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(287, 35)
        Me.GroupBox8.TabIndex = 61
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "索道名"
        '
        'FrmShityuKaju
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 566)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.msp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Name = "FrmShityuKaju"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算（支柱の荷重計算）"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblVs As System.Windows.Forms.Label
    Friend WithEvents lblHys As System.Windows.Forms.Label
    Friend WithEvents lblHx As System.Windows.Forms.Label
    Friend WithEvents lblVsb As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblHxb As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblSakuName As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents btnReSetting As System.Windows.Forms.Button
    Friend WithEvents btnAllPrint As System.Windows.Forms.Button
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents txth2 As System.Windows.Forms.TextBox
    Friend WithEvents txth1 As System.Windows.Forms.TextBox
    Friend WithEvents txtS2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
End Class
