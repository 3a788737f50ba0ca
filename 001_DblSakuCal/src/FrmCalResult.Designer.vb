<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalResult
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label32 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim lblSuiTani_Vc As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label74 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCalResult))
        Me.lblSuiTani_G = New System.Windows.Forms.Label
        Me.lblYouinHandan = New System.Windows.Forms.Label
        Me.lblSuiTani_T = New System.Windows.Forms.Label
        Me.lblSui_SF = New System.Windows.Forms.Label
        Me.lblSui_Vc = New System.Windows.Forms.Label
        Me.lblSui_T = New System.Windows.Forms.Label
        Me.lblSui_G = New System.Windows.Forms.Label
        Me.lblSui_F = New System.Windows.Forms.Label
        Me.lblWiresfd = New System.Windows.Forms.Label
        Me.lblDaiFugou = New System.Windows.Forms.Label
        Me.lblWireDaiAnzen = New System.Windows.Forms.Label
        Me.lblDaiHandan = New System.Windows.Forms.Label
        Me.lblWireσt = New System.Windows.Forms.Label
        Me.lblWIreTaniσt = New System.Windows.Forms.Label
        Me.lblWireFugou = New System.Windows.Forms.Label
        Me.lblWIreσta = New System.Windows.Forms.Label
        Me.lblWireTani_σta = New System.Windows.Forms.Label
        Me.lblWireTaniσs = New System.Windows.Forms.Label
        Me.lblWireTaniτ = New System.Windows.Forms.Label
        Me.lblWireσs = New System.Windows.Forms.Label
        Me.lblWireτ = New System.Windows.Forms.Label
        Me.lblSenHandan = New System.Windows.Forms.Label
        Me.lblSenFugou = New System.Windows.Forms.Label
        Me.lblWirelt = New System.Windows.Forms.Label
        Me.lblIn_Ve = New System.Windows.Forms.Label
        Me.lblIn_Vc = New System.Windows.Forms.Label
        Me.lblEn_G = New System.Windows.Forms.Label
        Me.lblInTani_G = New System.Windows.Forms.Label
        Me.lblIn_Tsin = New System.Windows.Forms.Label
        Me.lblInTani_Tsin = New System.Windows.Forms.Label
        Me.lblIn_F = New System.Windows.Forms.Label
        Me.lblIn_SF = New System.Windows.Forms.Label
        Me.lblIn_Handan = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblIn_Fugou = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblSui_Handan = New System.Windows.Forms.Label
        Me.lblSui_Fugou = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ltJo = New System.Windows.Forms.Label
        Me.σsJo = New System.Windows.Forms.Label
        Me.σtJo = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        lblSuiTani_Vc = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label60 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label44 = New System.Windows.Forms.Label
        Label46 = New System.Windows.Forms.Label
        Label47 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label52 = New System.Windows.Forms.Label
        Label55 = New System.Windows.Forms.Label
        Label57 = New System.Windows.Forms.Label
        Label58 = New System.Windows.Forms.Label
        Label59 = New System.Windows.Forms.Label
        Label65 = New System.Windows.Forms.Label
        Label67 = New System.Windows.Forms.Label
        Label69 = New System.Windows.Forms.Label
        Label70 = New System.Windows.Forms.Label
        Label71 = New System.Windows.Forms.Label
        Label72 = New System.Windows.Forms.Label
        Label74 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label32.Location = New System.Drawing.Point(11, 25)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(206, 12)
        Label32.TabIndex = 17
        Label32.Tag = ""
        Label32.Text = "基礎底面上の倒立錘体の体積   Ve ="
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(11, 50)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(206, 12)
        Label1.TabIndex = 17
        Label1.Tag = ""
        Label1.Text = "地表面下の基礎体の体積       Vc ="
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(11, 73)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(206, 12)
        Label2.TabIndex = 17
        Label2.Tag = ""
        Label2.Text = "浮力を考慮した基礎体重量　　  G ="
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(11, 97)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(206, 12)
        Label3.TabIndex = 17
        Label3.Tag = ""
        Label3.Text = "荷重による垂直方向引揚力 Tsinα ="
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(11, 119)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(206, 12)
        Label4.TabIndex = 17
        Label4.Tag = ""
        Label4.Text = "引揚力必要安全率              F ="
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(11, 155)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(119, 12)
        Label5.TabIndex = 17
        Label5.Tag = ""
        Label5.Text = "発生安全率   SF ="
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(138, 142)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(89, 12)
        Label6.TabIndex = 17
        Label6.Tag = ""
        Label6.Text = "(γe(Ve-Vc)+G)"
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(138, 165)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(89, 12)
        Label7.TabIndex = 17
        Label7.Tag = ""
        Label7.Text = "Tsinα"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.Location = New System.Drawing.Point(247, 154)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(26, 12)
        Label8.TabIndex = 17
        Label8.Tag = ""
        Label8.Text = "="
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(300, 25)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(29, 12)
        Label10.TabIndex = 17
        Label10.Tag = ""
        Label10.Text = "(m³)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(300, 50)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(29, 12)
        Label12.TabIndex = 17
        Label12.Tag = ""
        Label12.Text = "(m³)"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label18.Location = New System.Drawing.Point(88, 187)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(47, 12)
        Label18.TabIndex = 17
        Label18.Tag = ""
        Label18.Text = "∴　SF "
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label21.Location = New System.Drawing.Point(111, 163)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(11, 12)
        Label21.TabIndex = 17
        Label21.Tag = ""
        Label21.Text = "="
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label22.Location = New System.Drawing.Point(213, 148)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(89, 12)
        Label22.TabIndex = 17
        Label22.Tag = ""
        Label22.Text = "Tcosα"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label23.Location = New System.Drawing.Point(127, 125)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(275, 12)
        Label23.TabIndex = 17
        Label23.Tag = ""
        Label23.Text = "μ{γe(B1×B2×h1-Vc)+G-Tsinα}+qf × B2 × t"
        '
        'Label24
        '
        Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label24.Location = New System.Drawing.Point(15, 138)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(119, 12)
        Label24.TabIndex = 17
        Label24.Tag = ""
        Label24.Text = "発生安全率   SF ="
        '
        'Label29
        '
        Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label29.Location = New System.Drawing.Point(15, 73)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(206, 12)
        Label29.TabIndex = 17
        Label29.Tag = ""
        Label29.Text = "基礎体の体積                 Vc ="
        '
        'Label30
        '
        Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label30.Location = New System.Drawing.Point(15, 50)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(206, 12)
        Label30.TabIndex = 17
        Label30.Tag = ""
        Label30.Text = "基礎に加わる荷重             T ="
        '
        'Label42
        '
        Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label42.Location = New System.Drawing.Point(15, 25)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(206, 12)
        Label42.TabIndex = 17
        Label42.Tag = ""
        Label42.Text = "浮力を考慮した基礎体の重量    G ="
        '
        'lblSuiTani_Vc
        '
        lblSuiTani_Vc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSuiTani_Vc.Location = New System.Drawing.Point(304, 73)
        lblSuiTani_Vc.Name = "lblSuiTani_Vc"
        lblSuiTani_Vc.Size = New System.Drawing.Size(48, 12)
        lblSuiTani_Vc.TabIndex = 17
        lblSuiTani_Vc.Tag = ""
        lblSuiTani_Vc.Text = "(m³)"
        '
        'Label27
        '
        Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.Location = New System.Drawing.Point(15, 97)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(204, 12)
        Label27.TabIndex = 17
        Label27.Tag = ""
        Label27.Text = "水平力必要安全率              F ="
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label60.Location = New System.Drawing.Point(11, 24)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(299, 12)
        Label60.TabIndex = 17
        Label60.Tag = ""
        Label60.Text = "【台付けワイヤの検討】　sfd ： 台付けワイヤ安全率"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label35.Location = New System.Drawing.Point(30, 47)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(131, 12)
        Label35.TabIndex = 17
        Label35.Tag = ""
        Label35.Text = "sfd = Td × nd / Tt ="
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label44.Location = New System.Drawing.Point(316, 47)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(185, 12)
        Label44.TabIndex = 17
        Label44.Tag = ""
        Label44.Text = "・・・・・・・・・・・・・・・"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label46.Location = New System.Drawing.Point(11, 26)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(407, 12)
        Label46.TabIndex = 17
        Label46.Tag = ""
        Label46.Text = "【引張応力度の検討】  σt ：発生引張応力度    σta ：許容引張応力度"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label47.Location = New System.Drawing.Point(30, 49)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(227, 12)
        Label47.TabIndex = 17
        Label47.Tag = ""
        Label47.Text = "σt = 2 × T / (π × d  × na) × 10"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label48.Location = New System.Drawing.Point(150, 70)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(11, 12)
        Label48.TabIndex = 17
        Label48.Tag = ""
        Label48.Text = "="
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label52.Location = New System.Drawing.Point(309, 70)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(41, 12)
        Label52.TabIndex = 17
        Label52.Tag = ""
        Label52.Text = "σta ="
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label55.Location = New System.Drawing.Point(502, 70)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(185, 12)
        Label55.TabIndex = 17
        Label55.Tag = ""
        Label55.Text = "・・・・・・・・・・・・・・・"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label57.Location = New System.Drawing.Point(11, 94)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(437, 12)
        Label57.TabIndex = 17
        Label57.Tag = ""
        Label57.Text = "【せん断応力度の検討】  σs ： 発生せん断応力度   σsa：許容せん断応力度"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label58.Location = New System.Drawing.Point(30, 117)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(227, 12)
        Label58.TabIndex = 17
        Label58.Tag = ""
        Label58.Text = "σs = 4 × T / (π × d  × na) × 10"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label59.Location = New System.Drawing.Point(150, 138)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(11, 12)
        Label59.TabIndex = 17
        Label59.Tag = ""
        Label59.Text = "="
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label65.Location = New System.Drawing.Point(311, 138)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(41, 12)
        Label65.TabIndex = 17
        Label65.Tag = ""
        Label65.Text = "σsa ="
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label67.Location = New System.Drawing.Point(502, 138)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(185, 12)
        Label67.TabIndex = 17
        Label67.Tag = ""
        Label67.Text = "・・・・・・・・・・・・・・・"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label69.Location = New System.Drawing.Point(170, 113)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(11, 12)
        Label69.TabIndex = 17
        Label69.Tag = ""
        Label69.Text = "³"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label70.Location = New System.Drawing.Point(170, 46)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(11, 12)
        Label70.TabIndex = 17
        Label70.Tag = ""
        Label70.Text = "³"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label71.Location = New System.Drawing.Point(11, 160)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(209, 12)
        Label71.TabIndex = 17
        Label71.Tag = ""
        Label71.Text = "【定着長の計算】  lt ： 必要定着長"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label72.Location = New System.Drawing.Point(30, 183)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(275, 12)
        Label72.TabIndex = 17
        Label72.Tag = ""
        Label72.Text = "lt = T / 2 × (π × d × τ × na ) × 10  ="
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label74.Location = New System.Drawing.Point(399, 183)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(29, 12)
        Label74.TabIndex = 17
        Label74.Tag = ""
        Label74.Text = "(cm)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label13.Location = New System.Drawing.Point(160, 187)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(17, 12)
        Label13.TabIndex = 17
        Label13.Tag = ""
        Label13.Text = "F "
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(145, 187)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(47, 12)
        Label9.TabIndex = 17
        Label9.Tag = ""
        Label9.Text = "∴　SF "
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(217, 187)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(17, 12)
        Label11.TabIndex = 17
        Label11.Tag = ""
        Label11.Text = "F "
        '
        'lblSuiTani_G
        '
        Me.lblSuiTani_G.AutoSize = True
        Me.lblSuiTani_G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuiTani_G.Location = New System.Drawing.Point(304, 25)
        Me.lblSuiTani_G.Name = "lblSuiTani_G"
        Me.lblSuiTani_G.Size = New System.Drawing.Size(23, 12)
        Me.lblSuiTani_G.TabIndex = 17
        Me.lblSuiTani_G.Tag = ""
        Me.lblSuiTani_G.Text = "(t)"
        '
        'lblYouinHandan
        '
        Me.lblYouinHandan.AutoSize = True
        Me.lblYouinHandan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYouinHandan.Location = New System.Drawing.Point(690, 70)
        Me.lblYouinHandan.Name = "lblYouinHandan"
        Me.lblYouinHandan.Size = New System.Drawing.Size(29, 12)
        Me.lblYouinHandan.TabIndex = 17
        Me.lblYouinHandan.Tag = ""
        Me.lblYouinHandan.Text = "ＯＫ"
        '
        'lblSuiTani_T
        '
        Me.lblSuiTani_T.AutoSize = True
        Me.lblSuiTani_T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuiTani_T.Location = New System.Drawing.Point(304, 50)
        Me.lblSuiTani_T.Name = "lblSuiTani_T"
        Me.lblSuiTani_T.Size = New System.Drawing.Size(29, 12)
        Me.lblSuiTani_T.TabIndex = 17
        Me.lblSuiTani_T.Tag = ""
        Me.lblSuiTani_T.Text = "(kN)"
        '
        'lblSui_SF
        '
        Me.lblSui_SF.AutoSize = True
        Me.lblSui_SF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_SF.Location = New System.Drawing.Point(142, 163)
        Me.lblSui_SF.Name = "lblSui_SF"
        Me.lblSui_SF.Size = New System.Drawing.Size(65, 12)
        Me.lblSui_SF.TabIndex = 17
        Me.lblSui_SF.Tag = ""
        Me.lblSui_SF.Text = "@@@@@@@.@@"
        '
        'lblSui_Vc
        '
        Me.lblSui_Vc.AutoSize = True
        Me.lblSui_Vc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_Vc.Location = New System.Drawing.Point(227, 73)
        Me.lblSui_Vc.Name = "lblSui_Vc"
        Me.lblSui_Vc.Size = New System.Drawing.Size(65, 12)
        Me.lblSui_Vc.TabIndex = 17
        Me.lblSui_Vc.Tag = ""
        Me.lblSui_Vc.Text = "@@@@@@@.@@"
        '
        'lblSui_T
        '
        Me.lblSui_T.AutoSize = True
        Me.lblSui_T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_T.Location = New System.Drawing.Point(227, 50)
        Me.lblSui_T.Name = "lblSui_T"
        Me.lblSui_T.Size = New System.Drawing.Size(65, 12)
        Me.lblSui_T.TabIndex = 17
        Me.lblSui_T.Tag = ""
        Me.lblSui_T.Text = "@@@@@@@.@@"
        '
        'lblSui_G
        '
        Me.lblSui_G.AutoSize = True
        Me.lblSui_G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_G.Location = New System.Drawing.Point(227, 25)
        Me.lblSui_G.Name = "lblSui_G"
        Me.lblSui_G.Size = New System.Drawing.Size(65, 12)
        Me.lblSui_G.TabIndex = 17
        Me.lblSui_G.Tag = ""
        Me.lblSui_G.Text = "@@@@@@@.@@"
        '
        'lblSui_F
        '
        Me.lblSui_F.AutoSize = True
        Me.lblSui_F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_F.Location = New System.Drawing.Point(227, 97)
        Me.lblSui_F.Name = "lblSui_F"
        Me.lblSui_F.Size = New System.Drawing.Size(65, 12)
        Me.lblSui_F.TabIndex = 17
        Me.lblSui_F.Tag = ""
        Me.lblSui_F.Text = "@@@@@@@.@@"
        '
        'lblWiresfd
        '
        Me.lblWiresfd.AutoSize = True
        Me.lblWiresfd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWiresfd.Location = New System.Drawing.Point(167, 47)
        Me.lblWiresfd.Name = "lblWiresfd"
        Me.lblWiresfd.Size = New System.Drawing.Size(41, 12)
        Me.lblWiresfd.TabIndex = 17
        Me.lblWiresfd.Tag = ""
        Me.lblWiresfd.Text = "@@@@.@"
        '
        'lblDaiFugou
        '
        Me.lblDaiFugou.AutoSize = True
        Me.lblDaiFugou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaiFugou.Location = New System.Drawing.Point(223, 47)
        Me.lblDaiFugou.Name = "lblDaiFugou"
        Me.lblDaiFugou.Size = New System.Drawing.Size(11, 12)
        Me.lblDaiFugou.TabIndex = 17
        Me.lblDaiFugou.Tag = ""
        Me.lblDaiFugou.Text = "<"
        '
        'lblWireDaiAnzen
        '
        Me.lblWireDaiAnzen.AutoSize = True
        Me.lblWireDaiAnzen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireDaiAnzen.Location = New System.Drawing.Point(253, 47)
        Me.lblWireDaiAnzen.Name = "lblWireDaiAnzen"
        Me.lblWireDaiAnzen.Size = New System.Drawing.Size(41, 12)
        Me.lblWireDaiAnzen.TabIndex = 17
        Me.lblWireDaiAnzen.Tag = ""
        Me.lblWireDaiAnzen.Text = "@@@@.@"
        '
        'lblDaiHandan
        '
        Me.lblDaiHandan.AutoSize = True
        Me.lblDaiHandan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaiHandan.Location = New System.Drawing.Point(504, 47)
        Me.lblDaiHandan.Name = "lblDaiHandan"
        Me.lblDaiHandan.Size = New System.Drawing.Size(29, 12)
        Me.lblDaiHandan.TabIndex = 17
        Me.lblDaiHandan.Tag = ""
        Me.lblDaiHandan.Text = "ＯＫ"
        '
        'lblWireσt
        '
        Me.lblWireσt.AutoSize = True
        Me.lblWireσt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireσt.Location = New System.Drawing.Point(167, 70)
        Me.lblWireσt.Name = "lblWireσt"
        Me.lblWireσt.Size = New System.Drawing.Size(53, 12)
        Me.lblWireσt.TabIndex = 17
        Me.lblWireσt.Tag = ""
        Me.lblWireσt.Text = "@@@@@@@@"
        '
        'lblWIreTaniσt
        '
        Me.lblWIreTaniσt.AutoSize = True
        Me.lblWIreTaniσt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWIreTaniσt.Location = New System.Drawing.Point(226, 70)
        Me.lblWIreTaniσt.Name = "lblWIreTaniσt"
        Me.lblWIreTaniσt.Size = New System.Drawing.Size(47, 12)
        Me.lblWIreTaniσt.TabIndex = 17
        Me.lblWIreTaniσt.Tag = ""
        Me.lblWIreTaniσt.Text = "(N/m㎡)"
        '
        'lblWireFugou
        '
        Me.lblWireFugou.AutoSize = True
        Me.lblWireFugou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireFugou.Location = New System.Drawing.Point(292, 70)
        Me.lblWireFugou.Name = "lblWireFugou"
        Me.lblWireFugou.Size = New System.Drawing.Size(11, 12)
        Me.lblWireFugou.TabIndex = 17
        Me.lblWireFugou.Tag = ""
        Me.lblWireFugou.Text = "<"
        '
        'lblWIreσta
        '
        Me.lblWIreσta.AutoSize = True
        Me.lblWIreσta.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWIreσta.Location = New System.Drawing.Point(365, 70)
        Me.lblWIreσta.Name = "lblWIreσta"
        Me.lblWIreσta.Size = New System.Drawing.Size(53, 12)
        Me.lblWIreσta.TabIndex = 17
        Me.lblWIreσta.Tag = ""
        Me.lblWIreσta.Text = "@@@@@@.@"
        '
        'lblWireTani_σta
        '
        Me.lblWireTani_σta.AutoSize = True
        Me.lblWireTani_σta.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireTani_σta.Location = New System.Drawing.Point(430, 70)
        Me.lblWireTani_σta.Name = "lblWireTani_σta"
        Me.lblWireTani_σta.Size = New System.Drawing.Size(47, 12)
        Me.lblWireTani_σta.TabIndex = 17
        Me.lblWireTani_σta.Tag = ""
        Me.lblWireTani_σta.Text = "(N/m㎡)"
        '
        'lblWireTaniσs
        '
        Me.lblWireTaniσs.AutoSize = True
        Me.lblWireTaniσs.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireTaniσs.Location = New System.Drawing.Point(226, 138)
        Me.lblWireTaniσs.Name = "lblWireTaniσs"
        Me.lblWireTaniσs.Size = New System.Drawing.Size(47, 12)
        Me.lblWireTaniσs.TabIndex = 17
        Me.lblWireTaniσs.Tag = ""
        Me.lblWireTaniσs.Text = "(N/m㎡)"
        '
        'lblWireTaniτ
        '
        Me.lblWireTaniτ.AutoSize = True
        Me.lblWireTaniτ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireTaniτ.Location = New System.Drawing.Point(431, 138)
        Me.lblWireTaniτ.Name = "lblWireTaniτ"
        Me.lblWireTaniτ.Size = New System.Drawing.Size(47, 12)
        Me.lblWireTaniτ.TabIndex = 17
        Me.lblWireTaniτ.Tag = ""
        Me.lblWireTaniτ.Text = "(N/m㎡)"
        '
        'lblWireσs
        '
        Me.lblWireσs.AutoSize = True
        Me.lblWireσs.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireσs.Location = New System.Drawing.Point(167, 138)
        Me.lblWireσs.Name = "lblWireσs"
        Me.lblWireσs.Size = New System.Drawing.Size(53, 12)
        Me.lblWireσs.TabIndex = 17
        Me.lblWireσs.Tag = ""
        Me.lblWireσs.Text = "@@@@@@@@"
        '
        'lblWireτ
        '
        Me.lblWireτ.AutoSize = True
        Me.lblWireτ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWireτ.Location = New System.Drawing.Point(365, 138)
        Me.lblWireτ.Name = "lblWireτ"
        Me.lblWireτ.Size = New System.Drawing.Size(53, 12)
        Me.lblWireτ.TabIndex = 17
        Me.lblWireτ.Tag = ""
        Me.lblWireτ.Text = "@@@@@@.@"
        '
        'lblSenHandan
        '
        Me.lblSenHandan.AutoSize = True
        Me.lblSenHandan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenHandan.Location = New System.Drawing.Point(690, 138)
        Me.lblSenHandan.Name = "lblSenHandan"
        Me.lblSenHandan.Size = New System.Drawing.Size(29, 12)
        Me.lblSenHandan.TabIndex = 17
        Me.lblSenHandan.Tag = ""
        Me.lblSenHandan.Text = "ＯＫ"
        '
        'lblSenFugou
        '
        Me.lblSenFugou.AutoSize = True
        Me.lblSenFugou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenFugou.Location = New System.Drawing.Point(292, 138)
        Me.lblSenFugou.Name = "lblSenFugou"
        Me.lblSenFugou.Size = New System.Drawing.Size(11, 12)
        Me.lblSenFugou.TabIndex = 17
        Me.lblSenFugou.Tag = ""
        Me.lblSenFugou.Text = "<"
        '
        'lblWirelt
        '
        Me.lblWirelt.AutoSize = True
        Me.lblWirelt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWirelt.Location = New System.Drawing.Point(331, 183)
        Me.lblWirelt.Name = "lblWirelt"
        Me.lblWirelt.Size = New System.Drawing.Size(53, 12)
        Me.lblWirelt.TabIndex = 17
        Me.lblWirelt.Tag = ""
        Me.lblWirelt.Text = "@@@@@@.@"
        '
        'lblIn_Ve
        '
        Me.lblIn_Ve.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_Ve.Location = New System.Drawing.Point(223, 25)
        Me.lblIn_Ve.Name = "lblIn_Ve"
        Me.lblIn_Ve.Size = New System.Drawing.Size(71, 12)
        Me.lblIn_Ve.TabIndex = 17
        Me.lblIn_Ve.Tag = ""
        Me.lblIn_Ve.Text = "@@@@@@@.@@"
        '
        'lblIn_Vc
        '
        Me.lblIn_Vc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_Vc.Location = New System.Drawing.Point(223, 50)
        Me.lblIn_Vc.Name = "lblIn_Vc"
        Me.lblIn_Vc.Size = New System.Drawing.Size(71, 12)
        Me.lblIn_Vc.TabIndex = 17
        Me.lblIn_Vc.Tag = ""
        Me.lblIn_Vc.Text = "@@@@@@@.@@"
        '
        'lblEn_G
        '
        Me.lblEn_G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn_G.Location = New System.Drawing.Point(223, 73)
        Me.lblEn_G.Name = "lblEn_G"
        Me.lblEn_G.Size = New System.Drawing.Size(71, 12)
        Me.lblEn_G.TabIndex = 17
        Me.lblEn_G.Tag = ""
        Me.lblEn_G.Text = "@@@@@@@.@@"
        '
        'lblInTani_G
        '
        Me.lblInTani_G.AutoSize = True
        Me.lblInTani_G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInTani_G.Location = New System.Drawing.Point(300, 73)
        Me.lblInTani_G.Name = "lblInTani_G"
        Me.lblInTani_G.Size = New System.Drawing.Size(29, 12)
        Me.lblInTani_G.TabIndex = 17
        Me.lblInTani_G.Tag = ""
        Me.lblInTani_G.Text = "(kN)"
        '
        'lblIn_Tsin
        '
        Me.lblIn_Tsin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_Tsin.Location = New System.Drawing.Point(223, 97)
        Me.lblIn_Tsin.Name = "lblIn_Tsin"
        Me.lblIn_Tsin.Size = New System.Drawing.Size(71, 12)
        Me.lblIn_Tsin.TabIndex = 17
        Me.lblIn_Tsin.Tag = ""
        Me.lblIn_Tsin.Text = "@@@@@@@.@@"
        '
        'lblInTani_Tsin
        '
        Me.lblInTani_Tsin.AutoSize = True
        Me.lblInTani_Tsin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInTani_Tsin.Location = New System.Drawing.Point(300, 97)
        Me.lblInTani_Tsin.Name = "lblInTani_Tsin"
        Me.lblInTani_Tsin.Size = New System.Drawing.Size(29, 12)
        Me.lblInTani_Tsin.TabIndex = 17
        Me.lblInTani_Tsin.Tag = ""
        Me.lblInTani_Tsin.Text = "(kN)"
        '
        'lblIn_F
        '
        Me.lblIn_F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_F.Location = New System.Drawing.Point(223, 119)
        Me.lblIn_F.Name = "lblIn_F"
        Me.lblIn_F.Size = New System.Drawing.Size(71, 12)
        Me.lblIn_F.TabIndex = 17
        Me.lblIn_F.Tag = ""
        Me.lblIn_F.Text = "@@@@@@@.@@"
        '
        'lblIn_SF
        '
        Me.lblIn_SF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_SF.Location = New System.Drawing.Point(278, 152)
        Me.lblIn_SF.Name = "lblIn_SF"
        Me.lblIn_SF.Size = New System.Drawing.Size(71, 12)
        Me.lblIn_SF.TabIndex = 17
        Me.lblIn_SF.Tag = ""
        Me.lblIn_SF.Text = "@@@@@@@.@@"
        '
        'lblIn_Handan
        '
        Me.lblIn_Handan.AutoSize = True
        Me.lblIn_Handan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_Handan.Location = New System.Drawing.Point(196, 187)
        Me.lblIn_Handan.Name = "lblIn_Handan"
        Me.lblIn_Handan.Size = New System.Drawing.Size(17, 12)
        Me.lblIn_Handan.TabIndex = 17
        Me.lblIn_Handan.Tag = ""
        Me.lblIn_Handan.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.lblIn_Handan)
        Me.GroupBox1.Controls.Add(Me.lblIn_Fugou)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.lblInTani_Tsin)
        Me.GroupBox1.Controls.Add(Me.lblInTani_G)
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.lblIn_SF)
        Me.GroupBox1.Controls.Add(Me.lblIn_F)
        Me.GroupBox1.Controls.Add(Me.lblIn_Tsin)
        Me.GroupBox1.Controls.Add(Me.lblEn_G)
        Me.GroupBox1.Controls.Add(Me.lblIn_Vc)
        Me.GroupBox1.Controls.Add(Me.lblIn_Ve)
        Me.GroupBox1.Controls.Add(Label32)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 211)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "引揚力に対する検討"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(128, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 1)
        Me.Label14.TabIndex = 18
        '
        'lblIn_Fugou
        '
        Me.lblIn_Fugou.AutoSize = True
        Me.lblIn_Fugou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIn_Fugou.Location = New System.Drawing.Point(138, 187)
        Me.lblIn_Fugou.Name = "lblIn_Fugou"
        Me.lblIn_Fugou.Size = New System.Drawing.Size(11, 12)
        Me.lblIn_Fugou.TabIndex = 17
        Me.lblIn_Fugou.Tag = ""
        Me.lblIn_Fugou.Text = ">"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Label21)
        Me.GroupBox2.Controls.Add(Label22)
        Me.GroupBox2.Controls.Add(Label23)
        Me.GroupBox2.Controls.Add(Label27)
        Me.GroupBox2.Controls.Add(Me.lblSui_Handan)
        Me.GroupBox2.Controls.Add(Label24)
        Me.GroupBox2.Controls.Add(Me.lblSui_Fugou)
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Label29)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Controls.Add(Label30)
        Me.GroupBox2.Controls.Add(Me.lblSuiTani_T)
        Me.GroupBox2.Controls.Add(Me.lblSuiTani_G)
        Me.GroupBox2.Controls.Add(lblSuiTani_Vc)
        Me.GroupBox2.Controls.Add(Me.lblSui_F)
        Me.GroupBox2.Controls.Add(Me.lblSui_SF)
        Me.GroupBox2.Controls.Add(Me.lblSui_Vc)
        Me.GroupBox2.Controls.Add(Me.lblSui_T)
        Me.GroupBox2.Controls.Add(Me.lblSui_G)
        Me.GroupBox2.Controls.Add(Label42)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(370, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 211)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "水平力に対する検討"
        '
        'lblSui_Handan
        '
        Me.lblSui_Handan.AutoSize = True
        Me.lblSui_Handan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_Handan.Location = New System.Drawing.Point(253, 187)
        Me.lblSui_Handan.Name = "lblSui_Handan"
        Me.lblSui_Handan.Size = New System.Drawing.Size(17, 12)
        Me.lblSui_Handan.TabIndex = 17
        Me.lblSui_Handan.Tag = ""
        Me.lblSui_Handan.Text = "OK"
        '
        'lblSui_Fugou
        '
        Me.lblSui_Fugou.AutoSize = True
        Me.lblSui_Fugou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui_Fugou.Location = New System.Drawing.Point(195, 187)
        Me.lblSui_Fugou.Name = "lblSui_Fugou"
        Me.lblSui_Fugou.Size = New System.Drawing.Size(11, 12)
        Me.lblSui_Fugou.TabIndex = 17
        Me.lblSui_Fugou.Tag = ""
        Me.lblSui_Fugou.Text = ">"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ltJo)
        Me.GroupBox3.Controls.Add(Me.σsJo)
        Me.GroupBox3.Controls.Add(Me.σtJo)
        Me.GroupBox3.Controls.Add(Label70)
        Me.GroupBox3.Controls.Add(Label69)
        Me.GroupBox3.Controls.Add(Me.lblSenFugou)
        Me.GroupBox3.Controls.Add(Me.lblWireFugou)
        Me.GroupBox3.Controls.Add(Label67)
        Me.GroupBox3.Controls.Add(Label55)
        Me.GroupBox3.Controls.Add(Me.lblSenHandan)
        Me.GroupBox3.Controls.Add(Me.lblYouinHandan)
        Me.GroupBox3.Controls.Add(Label65)
        Me.GroupBox3.Controls.Add(Label52)
        Me.GroupBox3.Controls.Add(Me.lblWirelt)
        Me.GroupBox3.Controls.Add(Me.lblWireτ)
        Me.GroupBox3.Controls.Add(Me.lblWIreσta)
        Me.GroupBox3.Controls.Add(Me.lblWireσs)
        Me.GroupBox3.Controls.Add(Me.lblWireσt)
        Me.GroupBox3.Controls.Add(Label74)
        Me.GroupBox3.Controls.Add(Me.lblWireTaniτ)
        Me.GroupBox3.Controls.Add(Me.lblWireTani_σta)
        Me.GroupBox3.Controls.Add(Me.lblWireTaniσs)
        Me.GroupBox3.Controls.Add(Me.lblWIreTaniσt)
        Me.GroupBox3.Controls.Add(Label59)
        Me.GroupBox3.Controls.Add(Label48)
        Me.GroupBox3.Controls.Add(Label72)
        Me.GroupBox3.Controls.Add(Label58)
        Me.GroupBox3.Controls.Add(Label47)
        Me.GroupBox3.Controls.Add(Label71)
        Me.GroupBox3.Controls.Add(Label57)
        Me.GroupBox3.Controls.Add(Label46)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 355)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(769, 211)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "アンカー材の検討"
        '
        'ltJo
        '
        Me.ltJo.AutoSize = True
        Me.ltJo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ltJo.Location = New System.Drawing.Point(283, 177)
        Me.ltJo.Name = "ltJo"
        Me.ltJo.Size = New System.Drawing.Size(11, 12)
        Me.ltJo.TabIndex = 18
        Me.ltJo.Tag = ""
        Me.ltJo.Text = "³"
        '
        'σsJo
        '
        Me.σsJo.AutoSize = True
        Me.σsJo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.σsJo.Location = New System.Drawing.Point(253, 113)
        Me.σsJo.Name = "σsJo"
        Me.σsJo.Size = New System.Drawing.Size(11, 12)
        Me.σsJo.TabIndex = 18
        Me.σsJo.Tag = ""
        Me.σsJo.Text = "³"
        '
        'σtJo
        '
        Me.σtJo.AutoSize = True
        Me.σtJo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.σtJo.Location = New System.Drawing.Point(253, 46)
        Me.σtJo.Name = "σtJo"
        Me.σtJo.Size = New System.Drawing.Size(11, 12)
        Me.σtJo.TabIndex = 18
        Me.σtJo.Tag = ""
        Me.σtJo.Text = "³"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoKn)
        Me.GroupBox4.Controls.Add(Me.rdoKgf)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(350, 35)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "表示(印刷)単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(15, 13)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(221, 13)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnBack)
        Me.gpbCalc.Controls.Add(Me.btnNext)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(558, 567)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(223, 43)
        Me.gpbCalc.TabIndex = 9
        Me.gpbCalc.TabStop = False
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(113, 12)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(101, 28)
        Me.btnBack.TabIndex = 0
        Me.btnBack.Tag = "1"
        Me.btnBack.Text = "閉じる"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(6, 12)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(101, 28)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Tag = "0"
        Me.btnNext.Text = "印刷"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Label60)
        Me.GroupBox5.Controls.Add(Me.lblDaiHandan)
        Me.GroupBox5.Controls.Add(Me.lblWireDaiAnzen)
        Me.GroupBox5.Controls.Add(Me.lblWiresfd)
        Me.GroupBox5.Controls.Add(Label44)
        Me.GroupBox5.Controls.Add(Me.lblDaiFugou)
        Me.GroupBox5.Controls.Add(Label35)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 269)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(769, 80)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "台付けワイヤロープの検討"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(126, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(275, 1)
        Me.Label15.TabIndex = 18
        '
        'FrmCalResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 616)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCalResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算(コンクリートブロック検討結果)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gpbCalc.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblIn_Ve As System.Windows.Forms.Label
    Friend WithEvents lblIn_Vc As System.Windows.Forms.Label
    Friend WithEvents lblEn_G As System.Windows.Forms.Label
    Friend WithEvents lblInTani_G As System.Windows.Forms.Label
    Friend WithEvents lblIn_Tsin As System.Windows.Forms.Label
    Friend WithEvents lblInTani_Tsin As System.Windows.Forms.Label
    Friend WithEvents lblIn_F As System.Windows.Forms.Label
    Friend WithEvents lblIn_SF As System.Windows.Forms.Label
    Friend WithEvents lblIn_Handan As System.Windows.Forms.Label
    Friend WithEvents lblIn_Fugou As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblSui_Vc As System.Windows.Forms.Label
    Friend WithEvents lblSui_T As System.Windows.Forms.Label
    Friend WithEvents lblSui_G As System.Windows.Forms.Label
    Friend WithEvents lblSui_Handan As System.Windows.Forms.Label
    Friend WithEvents lblSui_Fugou As System.Windows.Forms.Label
    Friend WithEvents lblSui_SF As System.Windows.Forms.Label
    Friend WithEvents lblSui_F As System.Windows.Forms.Label
    Friend WithEvents lblSuiTani_T As System.Windows.Forms.Label
    Friend WithEvents lblWiresfd As System.Windows.Forms.Label
    Friend WithEvents lblDaiFugou As System.Windows.Forms.Label
    Friend WithEvents lblWireDaiAnzen As System.Windows.Forms.Label
    Friend WithEvents lblWireσt As System.Windows.Forms.Label
    Friend WithEvents lblWIreTaniσt As System.Windows.Forms.Label
    Friend WithEvents lblWIreσta As System.Windows.Forms.Label
    Friend WithEvents lblWireTani_σta As System.Windows.Forms.Label
    Friend WithEvents lblWireFugou As System.Windows.Forms.Label
    Friend WithEvents lblDaiHandan As System.Windows.Forms.Label
    Friend WithEvents lblWireTaniσs As System.Windows.Forms.Label
    Friend WithEvents lblWireTaniτ As System.Windows.Forms.Label
    Friend WithEvents lblWireσs As System.Windows.Forms.Label
    Friend WithEvents lblWireτ As System.Windows.Forms.Label
    Friend WithEvents lblSenHandan As System.Windows.Forms.Label
    Friend WithEvents lblSenFugou As System.Windows.Forms.Label
    Friend WithEvents lblWirelt As System.Windows.Forms.Label
    Friend WithEvents lblYouinHandan As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents σtJo As System.Windows.Forms.Label
    Friend WithEvents ltJo As System.Windows.Forms.Label
    Friend WithEvents σsJo As System.Windows.Forms.Label
    Friend WithEvents lblSuiTani_G As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
