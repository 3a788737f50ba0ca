Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' デザイナで作成したレポートのコントロールを生成し、各セクションに配置する
    ''' </summary>
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.txtTitle1 = New DataDynamics.ActiveReports.TextBox
        Me.txtTitle2 = New DataDynamics.ActiveReports.TextBox
        Me.txtChusyaku = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.picFront = New DataDynamics.ActiveReports.Picture
        Me.picSide = New DataDynamics.ActiveReports.Picture
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txtPsShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtPs = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHasseiAnzenritsuShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHasseiAnzenritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaHikiageTairyokuResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmenKeisuuShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmenKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouMageOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseimageTeigiBunshi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseimageTeigiBunbo1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseimageTeigiBunbo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHasseiMageOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaMageOuryokudoResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmensekiShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.TextBox61 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox62 = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouSendanOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.txtHasseiSendanOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaSendanOuryokudoResult = New DataDynamics.ActiveReports.TextBox
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.txtKyoyouShiatsuOuryokudo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox83 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox84 = New DataDynamics.ActiveReports.TextBox
        Me.txtNeedMakikinTeigiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.txtHitsuyouMakitsukeKin = New DataDynamics.ActiveReports.TextBox
        Me.txtWireMakitsukeKinKentouResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox89 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox90 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox91 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox92 = New DataDynamics.ActiveReports.TextBox
        Me.txtShiyouWireRope = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeWireHitsuyouAnzenritsu_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeWireHasseiAnzenritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeWireKentouResult = New DataDynamics.ActiveReports.TextBox
        Me.TextBox104 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox105 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox106 = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeSouteiKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeSetsudanKajyuu_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitukeWireHonsuu = New DataDynamics.ActiveReports.TextBox
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.TextBox113 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox114 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox115 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox116 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox117 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox118 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox119 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox121 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox122 = New DataDynamics.ActiveReports.TextBox
        Me.txtTaniJyuuryou = New DataDynamics.ActiveReports.TextBox
        Me.txtTaniJyuuryou2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageYuukoukakudo = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageYuukoukakudo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouMage = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouSendan = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouShiatsu = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaTyokkei = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaNagasa = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.txtWireToritsukeKakudo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaKajyuu2 = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaHonsuu = New DataDynamics.ActiveReports.TextBox
        Me.TextBox120 = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaHukasa = New DataDynamics.ActiveReports.TextBox
        Me.TextBox124 = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHitsuyouAnzenritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtDaitsukeWireHitsuyouanzenritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaSyubetsu = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouMage2 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouSendan2 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaKyoyouShiatsu2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.txtNegaKajyuu_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHitsuyouAnzenritsu_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDateTime = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txtPsShiki1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.txtPsShiki2 = New DataDynamics.ActiveReports.TextBox
        Me.txtWeKansan = New DataDynamics.ActiveReports.TextBox
        Me.txtWeKansan1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHasseiAnzenritsuShikiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.txtHikiageHasseiAnzenritsuShikiBunshi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmenKeisuuShikiBunshi1 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseiMageShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseiMageShikiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtRaltaniaHasseiMageShikiBunshi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaDanmensekiShikiMainBunshi = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasTeigiBunbo1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasTeigiBunbo2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseiSendanShikiMain = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseiSendanShikiMainBunshi = New DataDynamics.ActiveReports.TextBox
        Me.txtRaltaniaHasseiSendanShikiMainBunbo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox63 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltamTeigiBekijyou3 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltamTeigiBekijyou4 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltamTeigiBekijyou1 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltamTeigiBekijyou2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasTeigiBekijyou1 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasTeigiBekijyou3 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltamBekijyou1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasBekijyou1 = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltasTeigiBekijyou2 = New DataDynamics.ActiveReports.TextBox
        Me.txtNeedMakikinBunshi = New DataDynamics.ActiveReports.TextBox
        Me.txtNeedMakikinBunbo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox64 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.txtSfdShikiSubBunshi = New DataDynamics.ActiveReports.TextBox
        Me.txtSfdShikiSubBunbo = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.txtSfdShikiBunbo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox65 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox67 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox68 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPsShiki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChusyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPsShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaKajyuu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHasseiAnzenritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaHikiageTairyokuResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmenKeisuuShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmenKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouMageOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunbo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunbo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasseiMageOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaMageOuryokudoResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmensekiShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouSendanOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasseiSendanOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaSendanOuryokudoResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyoyouShiatsuOuryokudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeedMakikinTeigiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyouMakitsukeKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWireMakitsukeKinKentouResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiyouWireRope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeWireHitsuyouAnzenritsu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeWireHasseiAnzenritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeWireKentouResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeSouteiKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeSetsudanKajyuu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitukeWireHonsuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaniJyuuryou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaniJyuuryou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageYuukoukakudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageYuukoukakudo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouMage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouSendan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouShiatsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaTyokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaNagasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWireToritsukeKakudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaKajyuu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaHonsuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNegaHukasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHitsuyouAnzenritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaitsukeWireHitsuyouanzenritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouMage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouSendan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaKyoyouShiatsu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHitsuyouAnzenritsu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPsShiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeKansan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeKansan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmenKeisuuShikiBunshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiMageShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiMageShikiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiMageShikiBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaDanmensekiShikiMainBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasTeigiBunbo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasTeigiBunbo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMainBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMainBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltamTeigiBekijyou3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltamTeigiBekijyou4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltamTeigiBekijyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltamTeigiBekijyou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasTeigiBekijyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasTeigiBekijyou3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltamBekijyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasBekijyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltasTeigiBekijyou2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeedMakikinBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeedMakikinBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfdShikiSubBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfdShikiSubBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfdShikiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtChusyaku, Me.txtDateTime})
        Me.PageHeader.Height = 0.3149606!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTitle1, Me.txtTitle2, Me.TextBox1, Me.TextBox2, _
            Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox8, Me.TextBox9, _
            Me.TextBox13, Me.TextBox16, Me.TextBox19, Me.TextBox20, Me.picFront, Me.picSide, _
            Me.PageBreak1, Me.TextBox23, Me.TextBox24, Me.txtPsShikiMain, Me.txtPs, Me.TextBox27, _
            Me.TextBox28, Me.txtHikiageHasseiAnzenritsuShikiMain, Me.txtHikiageHasseiAnzenritsu, Me.txtNegaHikiageTairyokuResult, Me.TextBox34, Me.TextBox35, _
            Me.TextBox36, Me.txtRaltaniaDanmenKeisuuShikiMain, Me.txtRaltaniaDanmenKeisuu, Me.TextBox39, Me.TextBox40, Me.txtKyoyouMageOuryokudo, _
            Me.TextBox42, Me.txtRaltaniaHasseimageTeigiBunshi, Me.TextBox44, Me.TextBox46, Me.TextBox47, Me.TextBox49, _
            Me.txtRaltaniaHasseimageTeigiBunbo1, Me.TextBox52, Me.txtRaltaniaHasseimageTeigiBunbo2, Me.txtHasseiMageOuryokudo, Me.txtRaltaniaMageOuryokudoResult, Me.TextBox57, _
            Me.TextBox58, Me.txtRaltaniaDanmensekiShikiMain, Me.txtRaltaniaDanmenseki, Me.TextBox61, Me.TextBox62, Me.txtKyoyouSendanOuryokudo, _
            Me.txtHasseiSendanOuryokudo, Me.txtRaltaniaSendanOuryokudoResult, Me.PageBreak2, Me.TextBox79, Me.TextBox80, Me.txtKyoyouShiatsuOuryokudo, _
            Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.txtNeedMakikinTeigiBunbo, Me.txtHitsuyouMakitsukeKin, Me.txtWireMakitsukeKinKentouResult, _
            Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.txtShiyouWireRope, Me.txtDaitsukeWireHitsuyouAnzenritsu_2, _
            Me.txtDaitsukeWireHasseiAnzenritsu, Me.txtDaitsukeWireKentouResult, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.txtDaitsukeSouteiKajyuu, _
            Me.txtDaitsukeSetsudanKajyuu_2, Me.txtDaitukeWireHonsuu, Me.Shape1, Me.Shape2, Me.TextBox113, Me.TextBox114, _
            Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox121, _
            Me.TextBox122, Me.txtTaniJyuuryou, Me.txtTaniJyuuryou2, Me.TextBox6, Me.txtHikiageYuukoukakudo, Me.txtHikiageYuukoukakudo2, _
            Me.txtRaltaniaKyoyouMage, Me.txtRaltaniaKyoyouSendan, Me.txtRaltaniaKyoyouShiatsu, Me.txtRaltaniaTyokkei, Me.TextBox12, Me.txtRaltaniaNagasa, _
            Me.TextBox15, Me.txtWireToritsukeKakudo, Me.TextBox18, Me.txtNegaKajyuu, Me.txtNegaKajyuu2, Me.txtNegaHonsuu, _
            Me.TextBox120, Me.txtNegaHukasa, Me.TextBox124, Me.txtHikiageHitsuyouAnzenritsu, Me.txtDaitsukeWireHitsuyouanzenritsu, Me.txtRaltaniaSyubetsu, _
            Me.txtRaltaniaKyoyouMage2, Me.txtRaltaniaKyoyouSendan2, Me.txtRaltaniaKyoyouShiatsu2, Me.txtNegaKajyuu_2, Me.txtHikiageHitsuyouAnzenritsu_2, Me.TextBox10, _
            Me.TextBox11, Me.txtPsShiki1, Me.TextBox17, Me.TextBox21, Me.txtPsShiki2, Me.txtWeKansan, _
            Me.txtWeKansan1, Me.TextBox14, Me.TextBox22, Me.txtHikiageHasseiAnzenritsuShikiBunbo, Me.txtHikiageHasseiAnzenritsuShikiBunshi, Me.TextBox25, _
            Me.TextBox26, Me.TextBox29, Me.txtRaltaniaDanmenKeisuuShikiBunshi1, Me.txtRaltaniaHasseiMageShikiMain, Me.txtRaltaniaHasseiMageShikiBunbo, Me.txtRaltaniaHasseiMageShikiBunshi, _
            Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox37, Me.txtRaltaniaDanmensekiShikiMainBunshi, _
            Me.TextBox38, Me.txtDeltasTeigiBunbo1, Me.TextBox45, Me.txtDeltasTeigiBunbo2, Me.TextBox51, Me.TextBox54, _
            Me.TextBox55, Me.TextBox56, Me.TextBox59, Me.txtRaltaniaHasseiSendanShikiMain, Me.txtRaltaniaHasseiSendanShikiMainBunshi, Me.txtRaltaniaHasseiSendanShikiMainBunbo, _
            Me.TextBox60, Me.TextBox63, Me.txtDeltamTeigiBekijyou3, Me.txtDeltamTeigiBekijyou4, Me.txtDeltamTeigiBekijyou1, Me.txtDeltamTeigiBekijyou2, _
            Me.txtDeltasTeigiBekijyou1, Me.txtDeltasTeigiBekijyou3, Me.txtDeltamBekijyou1, Me.TextBox43, Me.TextBox50, Me.txtDeltasBekijyou1, _
            Me.txtDeltasTeigiBekijyou2, Me.txtNeedMakikinBunshi, Me.txtNeedMakikinBunbo, Me.TextBox41, Me.TextBox48, Me.TextBox53, _
            Me.TextBox64, Me.Line3, Me.txtSfdShikiSubBunshi, Me.txtSfdShikiSubBunbo, Me.Line4, Me.txtSfdShikiBunbo, _
            Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68})
        Me.Detail.Height = 25.74016!
        Me.Detail.Name = "Detail"
        '
        'txtChusyaku
        '
        Me.txtChusyaku.CanGrow = False
        Me.txtChusyaku.Height = 0.2362205!
        Me.txtChusyaku.Left = 0.0!
        Me.txtChusyaku.Name = "txtChusyaku"
        Me.txtChusyaku.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtChusyaku.Text = ""
        Me.txtChusyaku.Top = 0.0393701!
        Me.txtChusyaku.Width = 4.96063!
        '
        'txtDateTime
        '
        Me.txtDateTime.CanGrow = False
        Me.txtDateTime.Height = 0.2362205!
        Me.txtDateTime.Left = 4.96063!
        Me.txtDateTime.Name = "txtDateTime"
        Me.txtDateTime.Style = "text-align: right; white-space: nowrap; vertical-align: middle; "
        Me.txtDateTime.Text = ""
        Me.txtDateTime.Top = 0.0393701!
        Me.txtDateTime.Width = 2.519685!
        '
        'txtTitle1
        '
        Me.txtTitle1.CanGrow = False
        Me.txtTitle1.Height = 0.3937008!
        Me.txtTitle1.Left = 0.0!
        Me.txtTitle1.Name = "txtTitle1"
        Me.txtTitle1.Style = "text-align: center; font-size: 16pt; font-weight: bold; vertical-align: middle; "
        Me.txtTitle1.Text = "根枷丸太の検討"
        Me.txtTitle1.Top = 0.0!
        Me.txtTitle1.Width = 7.480315!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 2.165354!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3937008!
        Me.Line1.Width = 3.149607!
        Me.Line1.X1 = 2.165354!
        Me.Line1.X2 = 5.314961!
        Me.Line1.Y1 = 0.3937008!
        Me.Line1.Y2 = 0.3937008!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 2.165354!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.4330709!
        Me.Line2.Width = 3.149607!
        Me.Line2.X1 = 2.165354!
        Me.Line2.X2 = 5.314961!
        Me.Line2.Y1 = 0.4330709!
        Me.Line2.Y2 = 0.4330709!
        '
        'txtTitle2
        '
        Me.txtTitle2.CanGrow = False
        Me.txtTitle2.Height = 0.2362205!
        Me.txtTitle2.Left = 0.0!
        Me.txtTitle2.Name = "txtTitle2"
        Me.txtTitle2.Style = "text-align: center; white-space: nowrap; vertical-align: middle; "
        Me.txtTitle2.Text = "エンドレスタイラ方式キャリア索道"
        Me.txtTitle2.Top = 0.4724409!
        Me.txtTitle2.Width = 7.480315!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 0.472441!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox1.Text = "1. 設計条件"
        Me.TextBox1.Top = 0.9055118!
        Me.TextBox1.Width = 2.125984!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 0.6299213!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox2.Text = "（1）土質条件"
        Me.TextBox2.Top = 1.259842!
        Me.TextBox2.Width = 2.125984!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 0.9819552!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox3.Text = "土の単位重量 We ・・・・・・・・・・・・・・・・・・・"
        Me.TextBox3.Top = 1.496063!
        Me.TextBox3.Width = 3.873221!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 0.9819552!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox4.Text = "引揚力に抵抗する土の有効角度 θ ・・・・・・・・・・"
        Me.TextBox4.Top = 1.7427!
        Me.TextBox4.Width = 3.873221!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Height = 0.2362205!
        Me.TextBox5.Left = 0.6299213!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox5.Text = "（2）丸太の許容応力度"
        Me.TextBox5.Top = 2.125984!
        Me.TextBox5.Width = 2.125984!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Height = 0.2362205!
        Me.TextBox6.Left = 0.9819552!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox6.Text = "丸太の許容曲げ応力度 δm ・・・・・・・・・・・・・・・"
        Me.TextBox6.Top = 2.362205!
        Me.TextBox6.Width = 3.873221!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
