' Fills the fields of a report sheet that checks the uplift resistance of buried log anchors.
' Values come from the main form's input and calculation tables. The constructor caches row 0 (SI
' values) and row 1 (gravitational-unit values) of both tables, along with a unit flag. The
' ReportStart handler then calls each section filler in a fixed sequence. Every filler reads only
' those cached rows and writes text boxes or pictures. Unit-dependent sections choose the SI or
' gravitational row by the flag and add the matching unit label.
Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "プロパティ"

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <param name="Tani"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Tani As Boolean)

        InitializeComponent()

        ' Both tables on the main form instance must already hold at least two rows when the
        ' report is built, otherwise these Rows lookups fail.
        With FrmMain.IstFrmMain
            _drInputSI = .DtInputData.Rows(0)
            _drInputCGS = .DtInputData.Rows(1)
            _drResultSI = .DtCalcData.Rows(0)
            _drResultCGS = .DtCalcData.Rows(1)
        End With
        ' True selects SI output and False selects gravitational units; every unit-dependent
        ' section below branches on this value.
        _Tani = Tani
        _Chusyaku = ""

    End Sub

#End Region

#Region "各Sub"

    ''' <summary>
    ''' レポートスタート時呼び出しルーチン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptResult_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '日時を設定
        Me.txtDateTime.Text = Cls.ClsMy.DateTimeJpn

        ' The first title is replaced only when the main form's SakudouRendou flag is set;
        ' otherwise the title from the layout stays.
        If FrmMain.IstFrmMain.SakudouRendou Then
            '作動時連動を考慮
            Me.txtTitle1.Text = "索引き留め根枷丸太の検討"
        End If

        ' Each call fills its own controls from the rows cached in the constructor, so no call
        ' depends on another having run first.
        Chusyaku()
        DoshitsuJyouken()
        RaltaniaKyoyouOuryokudo()
        RaltaniaShiyouJyouken()
        NegaKajyuuJyouken()
        NegaMaisetsuJyouken()
        HitsuyouAnzenritsu()
        Picture()
        NegaHikiageTairyokuKentou()
        RaltaniaMageOuryokudoKentou()
        RaltaniaSendanOuryokudoKentou()
        WireMakitsukeKinKentou()
        DaitsukeWireKentou()

    End Sub

    ''' <summary>
    ''' 中瑶の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Chusyaku()

        ' The annotation text is taken from FrmReport rather than from the cached data rows.
        txtChusyaku.Text = FrmReport.getChusyaku

    End Sub

    ''' <summary>
    ''' 土質要件の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoshitsuJyouken()

        ' The unit weight always comes from the gravitational row and the effective angle always
        ' comes from the SI row, whatever the unit flag.
        txtTaniJyuuryou.Text = _drInputCGS.Item("土の単位重量We").ToString
        txtHikiageYuukoukakudo.Text = _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString

    End Sub

    ''' <summary>
    ''' 丸太の許容応力度を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RaltaniaKyoyouOuryokudo()

        ' Because _Tani is a Boolean, the ElseIf covers the only remaining case, so exactly one
        ' branch sets both the values and their unit labels.
        If _Tani Then
            'SI単位系
            Me.txtRaltaniaKyoyouMage.Text = _drInputSI.Item("丸太の許容曲げ応力度δm").ToString
            Me.txtRaltaniaKyoyouMage2.Text = " [N/mm²]"
            Me.txtRaltaniaKyoyouSendan.Text = _drInputSI.Item("丸太の許容せん断応力度δs").ToString
            Me.txtRaltaniaKyoyouSendan2.Text = " [N/mm²]"
            Me.txtRaltaniaKyoyouShiatsu.Text = _drInputSI.Item("丸太の許容支圧応力度δb").ToString
            Me.txtRaltaniaKyoyouShiatsu2.Text = " [N/mm²]"
        ElseIf _Tani = False Then
            '重力単位系
            Me.txtRaltaniaKyoyouMage.Text = _drInputCGS.Item("丸太の許容曲げ応力度δm").ToString
            Me.txtRaltaniaKyoyouMage2.Text = " [kgf/cm²]"
            Me.txtRaltaniaKyoyouSendan.Text = _drInputCGS.Item("丸太の許容せん断応力度δs").ToString
            Me.txtRaltaniaKyoyouSendan2.Text = " [kgf/cm²]"
            Me.txtRaltaniaKyoyouShiatsu.Text = _drInputCGS.Item("丸太の許容支圧応力度δb").ToString
            Me.txtRaltaniaKyoyouShiatsu2.Text = " [kgf/cm²]"
        End If

    End Sub

    ''' <summary>
    ''' 丸太の仕様条件を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RaltaniaShiyouJyouken()

        ' Log type, length and diameter are read from the SI row in both unit modes.
        Me.txtRaltaniaSyubetsu.Text = _drInputSI.Item("丸太の種類").ToString
        Me.txtRaltaniaNagasa.Text = _drInputSI.Item("丸太の長さB").ToString
        Me.txtRaltaniaTyokkei.Text = _drInputSI.Item("丸太の直径C").ToString

    End Sub

    ''' <summary>
    ''' 根枷等の荷重条件を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NegaKajyuuJyouken()

        ' The wire angle is read from the SI row in both modes; only the total load below switches
        ' rows.
        Me.txtWireToritsukeKakudo.Text = _drInputSI.Item("ワイヤの取付角度α").ToString

        If _Tani Then
            Me.txtNegaKajyuu.Text = _drInputSI.Item("根枷に加わる全荷重T").ToString
            Me.txtNegaKajyuu2.Text = " [kN]"
        ElseIf _Tani = False Then
            Me.txtNegaKajyuu.Text = _drInputCGS.Item("根枷に加わる全荷重T").ToString
            Me.txtNegaKajyuu2.Text = " [kgf]"
        End If

    End Sub

    ''' <summary>
    ''' 根枷及び土の条件を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NegaMaisetsuJyouken()

        ' Anchor count and burial depth come from the SI row in both modes.
        Me.txtNegaHonsuu.Text = _drInputSI.Item("根枷の本数N").ToString
        Me.txtNegaHukasa.Text = _drInputSI.Item("根枷の埋設深さH").ToString

    End Sub

    ''' <summary>
    ''' 必要安全率の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HitsuyouAnzenritsu()

        ' Both required safety factors come from the SI row in both modes.
        Me.txtHikiageHitsuyouAnzenritsu.Text = _drInputSI.Item("引揚耐力の必要安全率sf").ToString
        Me.txtDaitsukeWireHitsuyouanzenritsu.Text = _drInputSI.Item("台付ワイヤの必要安全率Fd").ToString

    End Sub

    ''' <summary>
    ''' 図の表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Picture()

        ' The front and side drawings are swapped as a pair, so both pictures always match the
        ' chosen unit system.
        If _Tani Then

            '表示（SI単位系）
            Me.picFront.Image = My.Resources.kN_Wire1_Front
            Me.picSide.Image = My.Resources.kN_Wire1_Side

        ElseIf _Tani = False Then

            '表示（重力単位系）
            Me.picFront.Image = My.Resources.kgf_Wire1_Front
            Me.picSide.Image = My.Resources.kgf_Wire1_Side

        End If

    End Sub

    ''' <summary>
    ''' 根枷引抜き耐力の検討結果
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NegaHikiageTairyokuKentou()

        ' Only SI mode makes the We conversion fields visible and rewrites the main formula's We
        ' as We'. Gravitational mode leaves both as laid out.
        If _Tani Then
            'SI単位系
            Me.txtWeKansan.Visible = True
            Me.txtWeKansan1.Visible = True
            Me.txtPsShikiMain.Text = txtPsShikiMain.Text.Replace("We", "We'")
            ' Each @@n placeholder is replaced by the matching input value. @@2 and @@3 appear
            ' twice and are filled everywhere they occur. For example, H = 1.5 and θ = 30 in the
            ' next line turn "@@2² × tan²(@@6)" into "1.5² × tan²(30)".
            Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)".Replace("@@1", _drInputSI.Item("土の単位重量We").ToString).Replace("@@2", _drInputSI.Item("根枷の埋設深さH").ToString).Replace("@@3", _drInputSI.Item("丸太の長さB").ToString).Replace("@@4", _drInputSI.Item("根枷の本数N").ToString).Replace("@@5", _drInputSI.Item("丸太の直径C").ToString).Replace("@@6", _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString)
            Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }".Replace("@@2", _drInputSI.Item("根枷の埋設深さH").ToString).Replace("@@6", _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString)
            ' The uplift capacity is shown exactly as stored in the calculation row; nothing is
            ' computed in this method.
            Me.txtPs.Text = "   = @@ [kN]".Replace("@@", _drResultSI.Item("根枷引揚耐力").ToString)
            Me.txtNegaKajyuu_2.Text = "@@ [kN]".Replace("@@", _drInputSI.Item("根枷に加わる全荷重T").ToString)
            Me.txtHikiageHitsuyouAnzenritsu_2.Text = (_drInputSI.Item("引揚耐力の必要安全率sf").ToString)
            Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = _drResultSI.Item("根枷引揚耐力").ToString
            ' The numerator box holds the uplift capacity and this box holds T × sin(α), so the
            ' printed fraction reads capacity ÷ (T·sin α). The factor itself comes from the
            ' calculation row.
            Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )".Replace("@@2", _drInputSI.Item("根枷に加わる全荷重T").ToString).Replace("@@3", _drInputSI.Item("ワイヤの取付角度α").ToString)
            Me.txtHikiageHasseiAnzenritsu.Text = _drResultSI.Item("引揚発生安全率").ToString
            ' The conclusion line combines the stored safety factor with the required sf from the
            ' input row.
            Me.txtNegaHikiageTairyokuResult.Text = "∴引揚耐力の発生安全率(= @@1 )　≧　sf = @@2　・・・・・・・・・・OK。".Replace("@@1", _drResultSI.Item("引揚発生安全率").ToString).Replace("@@2", _drInputSI.Item("引揚耐力の必要安全率sf").ToString)
        ElseIf _Tani = False Then
            '重力単位系
            Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)".Replace("@@1", _drInputCGS.Item("土の単位重量We").ToString).Replace("@@2", _drInputCGS.Item("根枷の埋設深さH").ToString).Replace("@@3", _drInputCGS.Item("丸太の長さB").ToString).Replace("@@4", _drInputCGS.Item("根枷の本数N").ToString).Replace("@@5", _drInputCGS.Item("丸太の直径C").ToString).Replace("@@6", _drInputCGS.Item("引揚力に抵抗する土の有効角度θ").ToString)
            Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }".Replace("@@2", _drInputCGS.Item("根枷の埋設深さH").ToString).Replace("@@6", _drInputCGS.Item("引揚力に抵抗する土の有効角度θ").ToString)
            ' The gravitational branch builds the same texts from the gravitational rows with kgf
            ' labels.
            Me.txtPs.Text = "   = @@ [kgf]".Replace("@@", _drResultCGS.Item("根枷引揚耐力").ToString)
            Me.txtNegaKajyuu_2.Text = "@@ [kgf]".Replace("@@", _drInputCGS.Item("根枷に加わる全荷重T").ToString)
            Me.txtHikiageHitsuyouAnzenritsu_2.Text = _drInputCGS.Item("引揚耐力の必要安全率sf").ToString
            Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = _drResultCGS.Item("根枷引揚耐力").ToString
            Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )".Replace("@@2", _drInputCGS.Item("根枷に加わる全荷重T").ToString).Replace("@@3", _drInputCGS.Item("ワイヤの取付角度α").ToString)
            Me.txtHikiageHasseiAnzenritsu.Text = _drResultCGS.Item("引揚発生安全率").ToString
            Me.txtNegaHikiageTairyokuResult.Text = "∴引揚耐力の発生安全率(= @@1 )　≧　sf = @@2　・・・・・・・・・・OK。".Replace("@@1", _drResultCGS.Item("引揚発生安全率").ToString).Replace("@@2", _drInputCGS.Item("引揚耐力の必要安全率sf").ToString)
        End If

    End Sub

#End Region

End Class
