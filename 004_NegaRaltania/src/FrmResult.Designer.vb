<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmResult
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label80 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmResult))
        Me.PrintDocResult = New System.Drawing.Printing.PrintDocument
        Me.PrintPreResult = New System.Windows.Forms.PrintPreviewDialog
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoTaniCgs = New System.Windows.Forms.RadioButton
        Me.rdoTaniSI = New System.Windows.Forms.RadioButton
        Me.gpbHikiageTairyokuKentou = New System.Windows.Forms.GroupBox
        Me.lblHikiageHitsuyouAnzenritsu = New System.Windows.Forms.Label
        Me.lblOK1 = New System.Windows.Forms.Label
        Me.lblHikiageAnzenritsuResult = New System.Windows.Forms.Label
        Me.lblHikiageHasseiAnzenritsu = New System.Windows.Forms.Label
        Me.lblNegaKajyuuT = New System.Windows.Forms.Label
        Me.lblNegaHikiageTairyoku = New System.Windows.Forms.Label
        Me.gpbNegaOuryokudoKentou = New System.Windows.Forms.GroupBox
        Me.lblRaltaniaHasseiMageOuryokudo = New System.Windows.Forms.Label
        Me.lblRaltaniaHasseiSendanOuryokudo = New System.Windows.Forms.Label
        Me.lblRaltaniaKyoyouSendanOuryokudo = New System.Windows.Forms.Label
        Me.lblRaltaniaKyoyouMageOuryokudo = New System.Windows.Forms.Label
        Me.lblRaltaniaDanmenseki = New System.Windows.Forms.Label
        Me.lblRaltaniaDanmenKeisuu = New System.Windows.Forms.Label
        Me.lblOK2_1 = New System.Windows.Forms.Label
        Me.lblOK2_2 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblSendanOuryokudoResult = New System.Windows.Forms.Label
        Me.lblMageOuryokudoResult = New System.Windows.Forms.Label
        Me.gpbWireMakiKinKentou = New System.Windows.Forms.GroupBox
        Me.lblHitsuyoumakitsukekin = New System.Windows.Forms.Label
        Me.lblRaltaniaKyoyouShiatsuOuryokudo = New System.Windows.Forms.Label
        Me.lblWireMakitsukekinResult = New System.Windows.Forms.Label
        Me.gpbDaitsukeWireKentou = New System.Windows.Forms.GroupBox
        Me.lblDaitsukeWireResult = New System.Windows.Forms.Label
        Me.lblShiyouWireRope = New System.Windows.Forms.Label
        Me.lblDaitsukeWireHitsuyouAnzenritsu = New System.Windows.Forms.Label
        Me.lblDaitsukeWireHasseiAnzenritsu = New System.Windows.Forms.Label
        Me.lblOK3 = New System.Windows.Forms.Label
        Me.gpb01 = New System.Windows.Forms.GroupBox
        Label80 = New System.Windows.Forms.Label
        Me.gpbTani.SuspendLayout()
        Me.gpbHikiageTairyokuKentou.SuspendLayout()
        Me.gpbNegaOuryokudoKentou.SuspendLayout()
        Me.gpbWireMakiKinKentou.SuspendLayout()
        Me.gpbDaitsukeWireKentou.SuspendLayout()
        Me.gpb01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(16, 72)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(83, 12)
        Label80.TabIndex = 0
        Label80.Text = "使用ワイヤ ："
        '
        'PrintPreResult
        '
        Me.PrintPreResult.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreResult.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreResult.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreResult.Document = Me.PrintDocResult
        Me.PrintPreResult.Enabled = True
        Me.PrintPreResult.Icon = CType(resources.GetObject("PrintPreResult.Icon"), System.Drawing.Icon)
        Me.PrintPreResult.Name = "PrintPreResult"
        Me.PrintPreResult.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPrint.Location = New System.Drawing.Point(8, 11)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(65, 24)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(736, 11)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 24)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoTaniCgs)
        Me.gpbTani.Controls.Add(Me.rdoTaniSI)
        Me.gpbTani.Location = New System.Drawing.Point(12, 8)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(316, 40)
        Me.gpbTani.TabIndex = 4
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "表示(印刷)単位の切替"
        '
        'rdoTaniCgs
        '
        Me.rdoTaniCgs.AutoSize = True
        Me.rdoTaniCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoTaniCgs.Location = New System.Drawing.Point(168, 16)
        Me.rdoTaniCgs.Name = "rdoTaniCgs"
        Me.rdoTaniCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoTaniCgs.TabIndex = 2
        Me.rdoTaniCgs.TabStop = True
        Me.rdoTaniCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoTaniCgs.UseVisualStyleBackColor = True
        '
        'rdoTaniSI
        '
        Me.rdoTaniSI.AutoSize = True
        Me.rdoTaniSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoTaniSI.Location = New System.Drawing.Point(32, 16)
        Me.rdoTaniSI.Name = "rdoTaniSI"
        Me.rdoTaniSI.Size = New System.Drawing.Size(113, 16)
        Me.rdoTaniSI.TabIndex = 1
        Me.rdoTaniSI.TabStop = True
        Me.rdoTaniSI.Text = "SI単位系 [ kN ]"
        Me.rdoTaniSI.UseVisualStyleBackColor = True
        '
        'gpbHikiageTairyokuKentou
        '
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblHikiageHitsuyouAnzenritsu)
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblOK1)
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblHikiageAnzenritsuResult)
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblHikiageHasseiAnzenritsu)
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblNegaKajyuuT)
        Me.gpbHikiageTairyokuKentou.Controls.Add(Me.lblNegaHikiageTairyoku)
        Me.gpbHikiageTairyokuKentou.Location = New System.Drawing.Point(16, 56)
        Me.gpbHikiageTairyokuKentou.Name = "gpbHikiageTairyokuKentou"
        Me.gpbHikiageTairyokuKentou.Size = New System.Drawing.Size(312, 160)
        Me.gpbHikiageTairyokuKentou.TabIndex = 7
        Me.gpbHikiageTairyokuKentou.TabStop = False
        Me.gpbHikiageTairyokuKentou.Text = "引揚耐力の検討"
        '
        'lblHikiageHitsuyouAnzenritsu
        '
        Me.lblHikiageHitsuyouAnzenritsu.AutoSize = True
        Me.lblHikiageHitsuyouAnzenritsu.Location = New System.Drawing.Point(16, 72)
        Me.lblHikiageHitsuyouAnzenritsu.Name = "lblHikiageHitsuyouAnzenritsu"
        Me.lblHikiageHitsuyouAnzenritsu.Size = New System.Drawing.Size(161, 12)
        Me.lblHikiageHitsuyouAnzenritsu.TabIndex = 1
        Me.lblHikiageHitsuyouAnzenritsu.Text = "引揚耐力必要安全率 sf = @@"
        '
        'lblOK1
        '
        Me.lblOK1.AutoSize = True
        Me.lblOK1.Location = New System.Drawing.Point(240, 136)
        Me.lblOK1.Name = "lblOK1"
        Me.lblOK1.Size = New System.Drawing.Size(35, 12)
        Me.lblOK1.TabIndex = 0
        Me.lblOK1.Text = "～ OK"
        '
        'lblHikiageAnzenritsuResult
        '
        Me.lblHikiageAnzenritsuResult.AutoSize = True
        Me.lblHikiageAnzenritsuResult.Location = New System.Drawing.Point(16, 120)
        Me.lblHikiageAnzenritsuResult.Name = "lblHikiageAnzenritsuResult"
        Me.lblHikiageAnzenritsuResult.Size = New System.Drawing.Size(197, 12)
        Me.lblHikiageAnzenritsuResult.TabIndex = 0
        Me.lblHikiageAnzenritsuResult.Text = "∴ 引揚発生安全率 (= @@1 ) > @@2"
        '
        'lblHikiageHasseiAnzenritsu
        '
        Me.lblHikiageHasseiAnzenritsu.AutoSize = True
        Me.lblHikiageHasseiAnzenritsu.Location = New System.Drawing.Point(16, 96)
        Me.lblHikiageHasseiAnzenritsu.Name = "lblHikiageHasseiAnzenritsu"
        Me.lblHikiageHasseiAnzenritsu.Size = New System.Drawing.Size(161, 12)
        Me.lblHikiageHasseiAnzenritsu.TabIndex = 0
        Me.lblHikiageHasseiAnzenritsu.Text = "引揚耐力発生安全率    = @@"
        '
        'lblNegaKajyuuT
        '
        Me.lblNegaKajyuuT.AutoSize = True
        Me.lblNegaKajyuuT.Location = New System.Drawing.Point(16, 48)
        Me.lblNegaKajyuuT.Name = "lblNegaKajyuuT"
        Me.lblNegaKajyuuT.Size = New System.Drawing.Size(197, 12)
        Me.lblNegaKajyuuT.TabIndex = 0
        Me.lblNegaKajyuuT.Text = "根枷に加わる全荷重 T  = @@ [kgf]"
        '
        'lblNegaHikiageTairyoku
        '
        Me.lblNegaHikiageTairyoku.AutoSize = True
        Me.lblNegaHikiageTairyoku.Location = New System.Drawing.Point(16, 24)
        Me.lblNegaHikiageTairyoku.Name = "lblNegaHikiageTairyoku"
        Me.lblNegaHikiageTairyoku.Size = New System.Drawing.Size(197, 12)
        Me.lblNegaHikiageTairyoku.TabIndex = 0
        Me.lblNegaHikiageTairyoku.Text = "根枷の引揚耐力    Ps  = @@ [kgf]"
        '
        'gpbNegaOuryokudoKentou
        '
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaHasseiMageOuryokudo)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaHasseiSendanOuryokudo)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaKyoyouSendanOuryokudo)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaKyoyouMageOuryokudo)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaDanmenseki)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblRaltaniaDanmenKeisuu)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblOK2_1)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblOK2_2)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.Label45)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.Label24)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblSendanOuryokudoResult)
        Me.gpbNegaOuryokudoKentou.Controls.Add(Me.lblMageOuryokudoResult)
        Me.gpbNegaOuryokudoKentou.Location = New System.Drawing.Point(336, 56)
        Me.gpbNegaOuryokudoKentou.Name = "gpbNegaOuryokudoKentou"
        Me.gpbNegaOuryokudoKentou.Size = New System.Drawing.Size(488, 296)
        Me.gpbNegaOuryokudoKentou.TabIndex = 8
        Me.gpbNegaOuryokudoKentou.TabStop = False
        Me.gpbNegaOuryokudoKentou.Text = "根枷に働く応力度の検討"
        '
        'lblRaltaniaHasseiMageOuryokudo
        '
        Me.lblRaltaniaHasseiMageOuryokudo.AutoSize = True
        Me.lblRaltaniaHasseiMageOuryokudo.Location = New System.Drawing.Point(40, 96)
        Me.lblRaltaniaHasseiMageOuryokudo.Name = "lblRaltaniaHasseiMageOuryokudo"
        Me.lblRaltaniaHasseiMageOuryokudo.Size = New System.Drawing.Size(209, 12)
        Me.lblRaltaniaHasseiMageOuryokudo.TabIndex = 0
        Me.lblRaltaniaHasseiMageOuryokudo.Text = "発生曲げ応力度 δm' = @@ [kgf/cm²]"
        '
        'lblRaltaniaHasseiSendanOuryokudo
        '
        Me.lblRaltaniaHasseiSendanOuryokudo.AutoSize = True
        Me.lblRaltaniaHasseiSendanOuryokudo.Location = New System.Drawing.Point(40, 232)
        Me.lblRaltaniaHasseiSendanOuryokudo.Name = "lblRaltaniaHasseiSendanOuryokudo"
        Me.lblRaltaniaHasseiSendanOuryokudo.Size = New System.Drawing.Size(221, 12)
        Me.lblRaltaniaHasseiSendanOuryokudo.TabIndex = 0
        Me.lblRaltaniaHasseiSendanOuryokudo.Text = "発生せん断応力度 δs' = @@ [kgf/cm²]"
        '
        'lblRaltaniaKyoyouSendanOuryokudo
        '
        Me.lblRaltaniaKyoyouSendanOuryokudo.AutoSize = True
        Me.lblRaltaniaKyoyouSendanOuryokudo.Location = New System.Drawing.Point(40, 208)
        Me.lblRaltaniaKyoyouSendanOuryokudo.Name = "lblRaltaniaKyoyouSendanOuryokudo"
        Me.lblRaltaniaKyoyouSendanOuryokudo.Size = New System.Drawing.Size(221, 12)
        Me.lblRaltaniaKyoyouSendanOuryokudo.TabIndex = 0
        Me.lblRaltaniaKyoyouSendanOuryokudo.Text = "許容せん断応力度 δs  = @@ [kgf/cm²]"
        '
        'lblRaltaniaKyoyouMageOuryokudo
        '
        Me.lblRaltaniaKyoyouMageOuryokudo.AutoSize = True
        Me.lblRaltaniaKyoyouMageOuryokudo.Location = New System.Drawing.Point(40, 72)
        Me.lblRaltaniaKyoyouMageOuryokudo.Name = "lblRaltaniaKyoyouMageOuryokudo"
        Me.lblRaltaniaKyoyouMageOuryokudo.Size = New System.Drawing.Size(209, 12)
        Me.lblRaltaniaKyoyouMageOuryokudo.TabIndex = 0
        Me.lblRaltaniaKyoyouMageOuryokudo.Text = "許容曲げ応力度 δm  = @@ [kgf/cm²]"
        '
        'lblRaltaniaDanmenseki
        '
        Me.lblRaltaniaDanmenseki.AutoSize = True
        Me.lblRaltaniaDanmenseki.Location = New System.Drawing.Point(40, 185)
        Me.lblRaltaniaDanmenseki.Name = "lblRaltaniaDanmenseki"
        Me.lblRaltaniaDanmenseki.Size = New System.Drawing.Size(197, 12)
        Me.lblRaltaniaDanmenseki.TabIndex = 0
        Me.lblRaltaniaDanmenseki.Text = "丸 太 の 断 面 積  A  = @@ [cm²]"
        '
        'lblRaltaniaDanmenKeisuu
        '
        Me.lblRaltaniaDanmenKeisuu.AutoSize = True
        Me.lblRaltaniaDanmenKeisuu.Location = New System.Drawing.Point(40, 48)
        Me.lblRaltaniaDanmenKeisuu.Name = "lblRaltaniaDanmenKeisuu"
        Me.lblRaltaniaDanmenKeisuu.Size = New System.Drawing.Size(185, 12)
        Me.lblRaltaniaDanmenKeisuu.TabIndex = 0
        Me.lblRaltaniaDanmenKeisuu.Text = "丸太の断面係数   Z  = @@ [cm³]"
        '
        'lblOK2_1
        '
        Me.lblOK2_1.AutoSize = True
        Me.lblOK2_1.Location = New System.Drawing.Point(416, 144)
        Me.lblOK2_1.Name = "lblOK2_1"
        Me.lblOK2_1.Size = New System.Drawing.Size(35, 12)
        Me.lblOK2_1.TabIndex = 0
        Me.lblOK2_1.Text = "～ OK"
        '
        'lblOK2_2
        '
        Me.lblOK2_2.AutoSize = True
        Me.lblOK2_2.Location = New System.Drawing.Point(416, 272)
        Me.lblOK2_2.Name = "lblOK2_2"
        Me.lblOK2_2.Size = New System.Drawing.Size(35, 12)
        Me.lblOK2_2.TabIndex = 0
        Me.lblOK2_2.Text = "～ OK"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 161)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(137, 12)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "(2) せん断応力度の検討"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(125, 12)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "(1) 曲げ応力度の検討"
        '
        'lblSendanOuryokudoResult
        '
        Me.lblSendanOuryokudoResult.AutoSize = True
        Me.lblSendanOuryokudoResult.Location = New System.Drawing.Point(40, 253)
        Me.lblSendanOuryokudoResult.Name = "lblSendanOuryokudoResult"
        Me.lblSendanOuryokudoResult.Size = New System.Drawing.Size(395, 12)
        Me.lblSendanOuryokudoResult.TabIndex = 0
        Me.lblSendanOuryokudoResult.Text = "∴ 許容せん断応力度 δs (= @@1 ) > 発生せん断応力度 δs' (= @@2 )"
        '
        'lblMageOuryokudoResult
        '
        Me.lblMageOuryokudoResult.AutoSize = True
        Me.lblMageOuryokudoResult.Location = New System.Drawing.Point(40, 124)
        Me.lblMageOuryokudoResult.Name = "lblMageOuryokudoResult"
        Me.lblMageOuryokudoResult.Size = New System.Drawing.Size(359, 12)
        Me.lblMageOuryokudoResult.TabIndex = 0
        Me.lblMageOuryokudoResult.Text = "∴ 許容曲げ応力度δm (= @@1 ) > 発生曲げ応力度δm' (= @@2 )"
        '
        'gpbWireMakiKinKentou
        '
        Me.gpbWireMakiKinKentou.Controls.Add(Me.lblHitsuyoumakitsukekin)
        Me.gpbWireMakiKinKentou.Controls.Add(Me.lblRaltaniaKyoyouShiatsuOuryokudo)
        Me.gpbWireMakiKinKentou.Controls.Add(Me.lblWireMakitsukekinResult)
        Me.gpbWireMakiKinKentou.Location = New System.Drawing.Point(16, 232)
        Me.gpbWireMakiKinKentou.Name = "gpbWireMakiKinKentou"
        Me.gpbWireMakiKinKentou.Size = New System.Drawing.Size(312, 120)
        Me.gpbWireMakiKinKentou.TabIndex = 5
        Me.gpbWireMakiKinKentou.TabStop = False
        Me.gpbWireMakiKinKentou.Text = "ワイヤの巻付け巾の検討"
        '
        'lblHitsuyoumakitsukekin
        '
        Me.lblHitsuyoumakitsukekin.AutoSize = True
        Me.lblHitsuyoumakitsukekin.Location = New System.Drawing.Point(16, 56)
        Me.lblHitsuyoumakitsukekin.Name = "lblHitsuyoumakitsukekin"
        Me.lblHitsuyoumakitsukekin.Size = New System.Drawing.Size(209, 12)
        Me.lblHitsuyoumakitsukekin.TabIndex = 0
        Me.lblHitsuyoumakitsukekin.Text = "必 要 巻 付 け 巾     bs = @@ [cm]"
        '
        'lblRaltaniaKyoyouShiatsuOuryokudo
        '
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.AutoSize = True
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.Location = New System.Drawing.Point(16, 32)
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.Name = "lblRaltaniaKyoyouShiatsuOuryokudo"
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.Size = New System.Drawing.Size(239, 12)
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.TabIndex = 0
        Me.lblRaltaniaKyoyouShiatsuOuryokudo.Text = "丸太の許容支圧応力度 δb = @@ [kgf/cm²]"
        '
        'lblWireMakitsukekinResult
        '
        Me.lblWireMakitsukekinResult.AutoSize = True
        Me.lblWireMakitsukekinResult.Location = New System.Drawing.Point(16, 80)
        Me.lblWireMakitsukekinResult.Name = "lblWireMakitsukekinResult"
        Me.lblWireMakitsukekinResult.Size = New System.Drawing.Size(275, 12)
        Me.lblWireMakitsukekinResult.TabIndex = 0
        Me.lblWireMakitsukekinResult.Text = "∴ ワイヤの巻付け巾は @@[cm] 以上で施工する。"
        '
        'gpbDaitsukeWireKentou
        '
        Me.gpbDaitsukeWireKentou.Controls.Add(Me.lblDaitsukeWireResult)
        Me.gpbDaitsukeWireKentou.Controls.Add(Me.lblShiyouWireRope)
        Me.gpbDaitsukeWireKentou.Controls.Add(Label80)
        Me.gpbDaitsukeWireKentou.Controls.Add(Me.lblDaitsukeWireHitsuyouAnzenritsu)
        Me.gpbDaitsukeWireKentou.Controls.Add(Me.lblDaitsukeWireHasseiAnzenritsu)
        Me.gpbDaitsukeWireKentou.Controls.Add(Me.lblOK3)
        Me.gpbDaitsukeWireKentou.Location = New System.Drawing.Point(16, 368)
        Me.gpbDaitsukeWireKentou.Name = "gpbDaitsukeWireKentou"
        Me.gpbDaitsukeWireKentou.Size = New System.Drawing.Size(808, 152)
        Me.gpbDaitsukeWireKentou.TabIndex = 6
        Me.gpbDaitsukeWireKentou.TabStop = False
        Me.gpbDaitsukeWireKentou.Text = "台付けワイヤの検討"
        '
        'lblDaitsukeWireResult
        '
        Me.lblDaitsukeWireResult.AutoSize = True
        Me.lblDaitsukeWireResult.Location = New System.Drawing.Point(16, 104)
        Me.lblDaitsukeWireResult.Name = "lblDaitsukeWireResult"
        Me.lblDaitsukeWireResult.Size = New System.Drawing.Size(485, 12)
        Me.lblDaitsukeWireResult.TabIndex = 0
        Me.lblDaitsukeWireResult.Text = "∴ 台付けワイヤの発生安全率 sfd (= @@1 ) >= 台付けワイヤの必要安全率 Fd (= @@2 )"
        '
        'lblShiyouWireRope
        '
        Me.lblShiyouWireRope.AutoSize = True
        Me.lblShiyouWireRope.Location = New System.Drawing.Point(104, 72)
        Me.lblShiyouWireRope.Name = "lblShiyouWireRope"
        Me.lblShiyouWireRope.Size = New System.Drawing.Size(29, 12)
        Me.lblShiyouWireRope.TabIndex = 0
        Me.lblShiyouWireRope.Text = "○○"
        '
        'lblDaitsukeWireHitsuyouAnzenritsu
        '
        Me.lblDaitsukeWireHitsuyouAnzenritsu.AutoSize = True
        Me.lblDaitsukeWireHitsuyouAnzenritsu.Location = New System.Drawing.Point(16, 24)
        Me.lblDaitsukeWireHitsuyouAnzenritsu.Name = "lblDaitsukeWireHitsuyouAnzenritsu"
        Me.lblDaitsukeWireHitsuyouAnzenritsu.Size = New System.Drawing.Size(197, 12)
        Me.lblDaitsukeWireHitsuyouAnzenritsu.TabIndex = 0
        Me.lblDaitsukeWireHitsuyouAnzenritsu.Text = "台付けワイヤの必要安全率 Fd = @@"
        '
        'lblDaitsukeWireHasseiAnzenritsu
        '
        Me.lblDaitsukeWireHasseiAnzenritsu.AutoSize = True
        Me.lblDaitsukeWireHasseiAnzenritsu.Location = New System.Drawing.Point(16, 48)
        Me.lblDaitsukeWireHasseiAnzenritsu.Name = "lblDaitsukeWireHasseiAnzenritsu"
        Me.lblDaitsukeWireHasseiAnzenritsu.Size = New System.Drawing.Size(197, 12)
        Me.lblDaitsukeWireHasseiAnzenritsu.TabIndex = 0
        Me.lblDaitsukeWireHasseiAnzenritsu.Text = "台付けワイヤの安全率    sfd = @@"
        '
        'lblOK3
        '
        Me.lblOK3.AutoSize = True
        Me.lblOK3.Location = New System.Drawing.Point(736, 128)
        Me.lblOK3.Name = "lblOK3"
        Me.lblOK3.Size = New System.Drawing.Size(35, 12)
        Me.lblOK3.TabIndex = 0
        Me.lblOK3.Text = "～ OK"
        '
        'gpb01
        '
        Me.gpb01.Controls.Add(Me.btnPrint)
        Me.gpb01.Controls.Add(Me.btnClose)
        Me.gpb01.Location = New System.Drawing.Point(16, 520)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(808, 40)
        Me.gpb01.TabIndex = 9
        Me.gpb01.TabStop = False
        '
        'FrmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 568)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.gpbHikiageTairyokuKentou)
        Me.Controls.Add(Me.gpbNegaOuryokudoKentou)
        Me.Controls.Add(Me.gpbWireMakiKinKentou)
        Me.Controls.Add(Me.gpbDaitsukeWireKentou)
        Me.Controls.Add(Me.gpbTani)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmResult"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算(根枷丸太設計計算)"
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbHikiageTairyokuKentou.ResumeLayout(False)
        Me.gpbHikiageTairyokuKentou.PerformLayout()
        Me.gpbNegaOuryokudoKentou.ResumeLayout(False)
        Me.gpbNegaOuryokudoKentou.PerformLayout()
        Me.gpbWireMakiKinKentou.ResumeLayout(False)
        Me.gpbWireMakiKinKentou.PerformLayout()
        Me.gpbDaitsukeWireKentou.ResumeLayout(False)
        Me.gpbDaitsukeWireKentou.PerformLayout()
        Me.gpb01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocResult As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreResult As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents gpbTani As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTaniCgs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTaniSI As System.Windows.Forms.RadioButton
    Friend WithEvents gpbHikiageTairyokuKentou As System.Windows.Forms.GroupBox
    Friend WithEvents lblOK1 As System.Windows.Forms.Label
    Friend WithEvents lblHikiageAnzenritsuResult As System.Windows.Forms.Label
    Friend WithEvents lblHikiageHasseiAnzenritsu As System.Windows.Forms.Label
    Friend WithEvents lblNegaKajyuuT As System.Windows.Forms.Label
    Friend WithEvents lblNegaHikiageTairyoku As System.Windows.Forms.Label
    Friend WithEvents gpbNegaOuryokudoKentou As System.Windows.Forms.GroupBox
    Friend WithEvents lblRaltaniaHasseiMageOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaHasseiSendanOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaKyoyouSendanOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaKyoyouMageOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaDanmenseki As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaDanmenKeisuu As System.Windows.Forms.Label
    Friend WithEvents lblOK2_1 As System.Windows.Forms.Label
    Friend WithEvents lblOK2_2 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblSendanOuryokudoResult As System.Windows.Forms.Label
    Friend WithEvents lblMageOuryokudoResult As System.Windows.Forms.Label
    Friend WithEvents gpbWireMakiKinKentou As System.Windows.Forms.GroupBox
    Friend WithEvents lblHitsuyoumakitsukekin As System.Windows.Forms.Label
    Friend WithEvents lblRaltaniaKyoyouShiatsuOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblWireMakitsukekinResult As System.Windows.Forms.Label
    Friend WithEvents gpbDaitsukeWireKentou As System.Windows.Forms.GroupBox
    Friend WithEvents lblDaitsukeWireResult As System.Windows.Forms.Label
    Friend WithEvents lblShiyouWireRope As System.Windows.Forms.Label
    Friend WithEvents lblDaitsukeWireHitsuyouAnzenritsu As System.Windows.Forms.Label
    Friend WithEvents lblDaitsukeWireHasseiAnzenritsu As System.Windows.Forms.Label
    Friend WithEvents lblOK3 As System.Windows.Forms.Label
    Friend WithEvents lblHikiageHitsuyouAnzenritsu As System.Windows.Forms.Label
    Friend WithEvents gpb01 As System.Windows.Forms.GroupBox
End Class
