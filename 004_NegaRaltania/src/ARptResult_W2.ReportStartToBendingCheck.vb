' Fills the text boxes and pictures of an ActiveReports calculation sheet for a buried log anchor:
' its soil conditions, log dimensions, loads, uplift-resistance check and bending check. The
' constructor takes the input and result rows from the main form's data tables and stores the unit
' flag. When ActiveReports raises ReportStart, the handler runs the section routines in a fixed
' order, and each routine writes its text boxes. Each unit-dependent routine branches on the
' stored flag: when it is True, values come from the SI rows with kN and N/mm² labels; when it is
' False, they come from the CGS rows with kgf and kgf/cm² labels.
Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="Tani">単位系(FALSE:CGS単位 TRUE:SI単位)</param>
    Public Sub New(ByVal Tani As Boolean)

        '===== この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '===== InitializeComponent() 呼び出しの後で初期化を追加します。


        'インスタンス生成
        Dim _frmMain As FrmMain = FrmMain.IstFrmMain

        'データ
        _drInputSI = _frmMain.DtInputData.Rows(0)
        ' Row 0 of each table is read as SI and row 1 as CGS, so both tables must hold at least
        ' two rows, or Rows(1) throws before the report can start.
        _drInputCGS = _frmMain.DtInputData.Rows(1)
        ' The result rows are only read here, never recalculated, so the values shown are whatever
        ' the main form last stored in its calculation table.
        _drResultSI = _frmMain.DtCalcData.Rows(0)
        _drResultCGS = _frmMain.DtCalcData.Rows(1)

        '単位
        _Tani = Tani

        '計算書註釈(初期化)
        _Chusyaku = ""

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 書き出し処理(入力データ)
    ''' </summary>
    ''' <param name="sender">イベントのソース</param>
    ''' <param name="e">イベント データを格納している EventArgs オブジェクト</param>
    Private Sub ARptResult_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        '日付出力
        Me.txtDateTime.Text = Cls.ClsMy.DateTimeJpn()

        '作動棒について
        If FrmMain.IstFrmMain.SakudouRendou = True Then
            ' The title changes only when the main form's SakudouRendou flag is True; otherwise
            ' the title set in the designer is kept.
            Me.txtTitle1.Text = "索引き留め根枷丸太の検討"
        End If

        '計算書註釈
        Chusyaku()

        '検討条件(地下水)
        KentouJyouken()

        '丸太の許容応力度
        RaltaniaKyoyouOuryokudo()

        '丸太の仕様条件
        RaltaniaShiyouJyouken()

        '根枷に加わる荷重
        NegaKajyuuJyouken()

        '根枷の埋設条件
        NegaMaisetsuJyouken()

        '必要安全率
        HitsuyouAnzenritsu()

        '図の表示
        Picture()

        '根枷の引揚耐力の検討
        NegaHikiageTairyokuKentou()

        '丸太の曲げ応力度の検討
        RaltaniaMageOuryokudoKentou()

        '丸太のせん断応力度の検討
        RaltaniaSendanOuryokudoKentou()

        '丸太のワイヤー止め金物についての検討
        WireMakitsukeKinKentou()

        '台付ワイヤーについての検討
        DaitsukeWireKentou()

    End Sub

#End Region

#Region "プライベート"

    ''' <summary>
    ''' 計算書註釈
    ''' </summary>
    Private Sub Chusyaku()

        ' The annotation text is fetched from FrmReport each time the report starts, so it
        ' reflects that form's current state rather than the empty _Chusyaku value set in the
        ' constructor.
        Me.txtChusyaku.Text = FrmReport.getChusyaku

    End Sub

    ''' <summary>
    ''' 検討条件
    ''' </summary>
    Private Sub KentouJyouken()

        '単位体積重量
        Me.txtTaniJyuuryou.Text = _drInputCGS.Item("土の単位重量We").ToString

        '引揚力に抵抗する土の有効角度
        Me.txtHikiageYuukoukakudo.Text = _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString

    End Sub

    ''' <summary>
    ''' 丸太の許容応力度
    ''' </summary>
    Private Sub RaltaniaKyoyouOuryokudo()

        ' The allowable stresses are shown from one row only: SI values with N/mm² when the flag
        ' is True, CGS values with kgf/cm² when it is False.
        If _Tani = True Then

            '許容曲げ応力度
            Me.txtRaltaniaKyoyouMage.Text = _drInputSI.Item("丸太の許容曲げ応力度δm").ToString
            ' The unit labels sit in separate text boxes next to the values, so changing the unit
            ' text never touches the numbers.
            Me.txtRaltaniaKyoyouMage2.Text = " [N/mm²]"

            '許容せん断応力度
            Me.txtRaltaniaKyoyouSendan.Text = _drInputSI.Item("丸太の許容せん断応力度δs").ToString
            Me.txtRaltaniaKyoyouSendan2.Text = " [N/mm²]"

            '許容支圧応力度
            Me.txtRaltaniaKyoyouShiatsu.Text = _drInputSI.Item("丸太の許容支圧応力度δb").ToString
            Me.txtRaltaniaKyoyouShiatsu2.Text = " [N/mm²]"

        ElseIf _Tani = False Then

            '許容曲げ応力度
            Me.txtRaltaniaKyoyouMage.Text = _drInputCGS.Item("丸太の許容曲げ応力度δm").ToString
            Me.txtRaltaniaKyoyouMage2.Text = " [kgf/cm²]"

            '許容せん断応力度
            Me.txtRaltaniaKyoyouSendan.Text = _drInputCGS.Item("丸太の許容せん断応力度δs").ToString
            Me.txtRaltaniaKyoyouSendan2.Text = " [kgf/cm²]"

            '許容支圧応力度
            Me.txtRaltaniaKyoyouShiatsu.Text = _drInputCGS.Item("丸太の許容支圧応力度δb").ToString
            Me.txtRaltaniaKyoyouShiatsu2.Text = " [kgf/cm²]"

        End If

    End Sub

    ''' <summary>
    ''' 丸太の仕様条件
    ''' </summary>
    Private Sub RaltaniaShiyouJyouken()

        '丸太の種類
        Me.txtRaltaniaSyubetsu.Text = _drInputSI.Item("丸太の種類").ToString

        '丸太の長さ
        Me.txtRaltaniaNagasa.Text = _drInputSI.Item("丸太の長さB").ToString

        '丸太の直径
        Me.txtRaltaniaTyokkei.Text = _drInputSI.Item("丸太の直径C").ToString

    End Sub

    ''' <summary>
    ''' 根枷に加わる荷重
    ''' </summary>
    Private Sub NegaKajyuuJyouken()

        'ワイヤの取付角度
        Me.txtWireToritsukeKakudo.Text = _drInputSI.Item("ワイヤの取付角度α").ToString

        ' The wire angle above is always read from the SI row, but position and load follow the
        ' unit flag.
        If _Tani = True Then

            'ワイヤの取付位置
            Me.txtWireToritsukeIchi.Text = _drInputSI.Item("ワイヤの取付位置L").ToString

            'ワイヤの取付位置(根枷に加わる全荷重÷2)
            Me.txtWireToritsuketenKajyuu.Text = (Convert.ToDecimal(_drInputSI.Item("根枷に加わる全荷重T")) / 2D).ToString("0.00")

            '根枷に加わる全荷重
            Me.txtNegaZenkajyuu.Text = _drInputSI.Item("根枷に加わる全荷重T").ToString

            '単位
            Me.txtWireToritsuketenKajyuu2.Text = "　[kN]"
            ' The half-load label starts with a full-width space, while the total-load label
            ' starts with an ASCII space.
            Me.txtNegaZenkajyuu2.Text = " [kN]"

        ElseIf _Tani = False Then

            'ワイヤの取付位置
            Me.txtWireToritsukeIchi.Text = _drInputCGS.Item("ワイヤの取付位置L").ToString

            'ワイヤの取付位置(根枷に加わる全荷重÷2)
            Me.txtWireToritsuketenKajyuu.Text = (Convert.ToDecimal(_drInputCGS.Item("根枷に加わる全荷重T")) / 2D).ToString

            '根枷に加わる全荷重
            Me.txtNegaZenkajyuu.Text = _drInputCGS.Item("根枷に加わる全荷重T").ToString

            '単位
            Me.txtWireToritsuketenKajyuu2.Text = " [kgf]"
            ' In the CGS branch the half load is not formatted, so a T of 15 prints as 7.5, while
            ' the SI branch above prints "7.50".
            Me.txtNegaZenkajyuu2.Text = " [kgf]"

        End If

    End Sub

    ''' <summary>
    ''' 根枷の埋設条件
    ''' </summary>
    Private Sub NegaMaisetsuJyouken()

        '根枷の本数
        Me.txtNegaHonsuu.Text = _drInputSI.Item("根枷の本数N").ToString

        '根枷の埋設深さ
        Me.txtNegaHukasa.Text = _drInputSI.Item("根枷の埋設深さH").ToString

    End Sub

    ''' <summary>
    ''' 必要安全率
    ''' </summary>
    Private Sub HitsuyouAnzenritsu()

        '引揚耐力の必要安全率
        Me.txtHikiageHitsuyouAnzenritsu.Text = _drInputSI.Item("引揚耐力の必要安全率sf").ToString

        '台付ワイヤーの必要安全率
        Me.txtDaitsukeWireHitsuyouanzenritsu.Text = _drInputSI.Item("台付ワイヤの必要安全率Fd").ToString

    End Sub

    ''' <summary>
    ''' 図
    ''' </summary>
    Private Sub Picture()

        ' The front and side diagrams are swapped for the kN or kgf resource images so that the
        ' figures match the unit system of the numbers.
        If _Tani = True Then

            'SI単位
            Me.picFront.Image = My.Resources.kN_Wire2_Front
            Me.picSide.Image = My.Resources.kN_Wire2_Side

        ElseIf _Tani = False Then

            'CGS単位
            Me.picFront.Image = My.Resources.kgf_Wire2_Front
            Me.picSide.Image = My.Resources.kgf_Wire2_Side

        End If

    End Sub

    ''' <summary>
    ''' 根枷の引揚耐力の検討
    ''' </summary>
    Private Sub NegaHikiageTairyokuKentou()

        ' Only the SI branch shows the We' conversion boxes and primes We in the main formula; the
        ' CGS branch leaves both as the designer set them.
        If _Tani = True Then

            'SI単位
            Me.txtWeKansan.Visible = True
            Me.txtWeKansan1.Visible = True

            'Ps計算式
            Me.txtPsShikiMain.Text = txtPsShikiMain.Text.Replace("We", "We'")
            ' Each Replace swaps every occurrence of its token, so @@2 and @@3, which appear
            ' twice, are both filled; with H = 1.5 the text "@@2²" in the next line becomes
            ' "1.5²". The tokens are single digits, so no token is a prefix of another.
            Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)".Replace("@@1", _drInputSI.Item("土の単位重量We").ToString).Replace("@@2", _drInputSI.Item("根枷の埋設深さH").ToString).Replace("@@3", _drInputSI.Item("丸太の長さB").ToString).Replace("@@4", _drInputSI.Item("根枷の本数N").ToString).Replace("@@5", _drInputSI.Item("丸太の直径C").ToString).Replace("@@6", _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString)
            ' This second formula line only closes the brace opened above and needs just the depth
            ' H and the angle θ.
            Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }".Replace("@@2", _drInputSI.Item("根枷の埋設深さH").ToString).Replace("@@6", _drInputSI.Item("引揚力に抵抗する土の有効角度θ").ToString)

            '根枷引揚耐力
            Me.txtPs.Text = "   = @@ [kN]".Replace("@@", _drResultSI.Item("根枷引揚耐力").ToString)

            '根枷に加わる全荷重
            Me.txtNegaKajyuu_2.Text = "@@ [kN]".Replace("@@", Convert.ToDecimal(_drInputSI.Item("根枷に加わる全荷重T")).ToString)

            '引揚耐力の必要安全率
            Me.txtHikiageHitsuyouAnzenritsu_2.Text = _drInputSI.Item("引揚耐力の必要安全率sf").ToString

            '引揚耐力の発生安全率(-分子)
            Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = _drResultSI.Item("根枷引揚耐力").ToString

            '引揚耐力の発生安全率(-分母)
            Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )".Replace("@@2", Convert.ToDecimal(_drInputSI.Item("根枷に加わる全荷重T")).ToString).Replace("@@3", _drInputSI.Item("ワイヤの取付角度α").ToString)

            '引揚耐力の発生安全率(-結果)
            Me.txtHikiageHasseiAnzenritsu.Text = _drResultSI.Item("引揚発生安全率").ToString

            '結果
            Me.txtNegaHikiageTairyokuResult.Text = "∴引揚耐力の発生安全率(= @@1 )　≧　sf = @@2　・・・・・・・・・・OK。".Replace("@@1", _drResultSI.Item("引揚発生安全率").ToString).Replace("@@2", _drInputSI.Item("引揚耐力の必要安全率sf").ToString)

        ElseIf _Tani = False Then

            'CGS単位

            'Ps計算式
            Me.txtPsShiki1.Text = "   = @@1 × @@2 × { @@3 × @@4 × @@5 + ( @@3 + @@4 × @@5 ) × @@2 × tan(@@6)".Replace("@@1", _drInputCGS.Item("土の単位重量We").ToString).Replace("@@2", _drInputCGS.Item("根枷の埋設深さH").ToString).Replace("@@3", _drInputCGS.Item("丸太の長さB").ToString).Replace("@@4", _drInputCGS.Item("根枷の本数N").ToString).Replace("@@5", _drInputCGS.Item("丸太の直径C").ToString).Replace("@@6", _drInputCGS.Item("引揚力に抵抗する土の有効角度θ").ToString)
            ' The CGS formula uses the CGS depth and angle, even though the conditions section
            ' shows depth from the SI row.
            Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }".Replace("@@2", _drInputCGS.Item("根枷の埋設深さH").ToString).Replace("@@6", _drInputCGS.Item("引揚力に抵抗する土の有効角度θ").ToString)

            '根枷引揚耐力
            Me.txtPs.Text = "   = @@ [kgf]".Replace("@@", _drResultCGS.Item("根枷引揚耐力").ToString)

            '根枷に加わる全荷重
            Me.txtNegaKajyuu_2.Text = "@@ [kgf]".Replace("@@", Convert.ToDecimal(_drInputCGS.Item("根枷に加わる全荷重T")).ToString)

            '引揚耐力の必要安全率
            Me.txtHikiageHitsuyouAnzenritsu_2.Text = _drInputCGS.Item("引揚耐力の必要安全率sf").ToString

            '引揚耐力の発生安全率(-分子)
            Me.txtHikiageHasseiAnzenritsuShikiBunshi.Text = _drResultCGS.Item("根枷引揚耐力").ToString

            '引揚耐力の発生安全率(-分母)
            Me.txtHikiageHasseiAnzenritsuShikiBunbo.Text = "( @@2 × sin(@@3) )".Replace("@@2", Convert.ToDecimal(_drInputCGS.Item("根枷に加わる全荷重T")).ToString).Replace("@@3", _drInputCGS.Item("ワイヤの取付角度α").ToString)

            '引揚耐力の発生安全率(-結果)
            Me.txtHikiageHasseiAnzenritsu.Text = _drResultCGS.Item("引揚発生安全率").ToString

            '結果
            Me.txtNegaHikiageTairyokuResult.Text = "∴引揚耐力の発生安全率(= @@1 )　≧　sf = @@2　・・・・・・・・・・OK。".Replace("@@1", _drResultCGS.Item("引揚発生安全率").ToString).Replace("@@2", _drInputCGS.Item("引揚耐力の必要安全率sf").ToString)

        End If

    End Sub

    ''' <summary>
    ''' 丸太の曲げ応力度の検討
    ''' </summary>
    Private Sub RaltaniaMageOuryokudoKentou()

        ' Z and the generated stress are read from the result row; this routine only prints them
        ' beside the formula text.
        If _Tani = True Then

            '丸太断面係数
            Me.txtRaltaniaDanmenKeisuuShikiMain.Text =
                "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  =".Replace("@.@@", _drInputSI.Item("丸太の直径C").ToString)

            ' The numerator under the Z formula is the log count N from the same unit row as the
            ' diameter.
            Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Text = _drInputSI.Item("根枷の本数N").ToString
            ' Z is labelled cm³ in both unit branches.
            Me.txtRaltaniaDanmenKeisuu.Text = "@@ [cm³]".Replace("@@", _drResultSI.Item("丸太断面係数").ToString)

            '丸太の許容曲げ応力度
            Me.txtKyoyouMageOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI.Item("丸太の許容曲げ応力度δm").ToString)

            'δm'
            Me.txtDeltamTeigiBunshi.Text = "T'・L・10³"
            ' T' is half the total load, so a T of 20 gives "10×L×10³"; the SI numerator uses 10³,
            ' while the CGS branch uses 10².
            Me.txtDeltamBunshi.Text = "@1×@2×10³".Replace("@1", (Convert.ToDecimal(_drInputSI.Item("根枷に加わる全荷重T")) / 2D).ToString).Replace("@2", _drInputSI.Item("ワイヤの取付位置L").ToString)
            ' The denominator repeats the Z value printed above, so both places show the same
            ' result field.
            Me.txtDeltamBunbo2.Text = _drResultSI.Item("丸太断面係数").ToString

            '発生曲応力度
            Me.txtHasseiMageOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drResultSI.Item("発生曲応力度").ToString)

            '結果
            Me.txtRaltaniaMageOuryokudoResult.Text = "∴δm(= @@1 [N/mm²]　≧　δm'（= @@2 [N/mm²]）　・・・・・・・・・・OK。".Replace("@@1", _drInputSI.Item("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _drResultSI.Item("発生曲応力度").ToString)

        ElseIf _Tani = False Then

            '丸太断面係数
            Me.txtRaltaniaDanmenKeisuuShikiMain.Text =
                 "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  =".Replace("@.@@", _drInputCGS.Item("丸太の直径C").ToString)

            ' The CGS branch does not set txtDeltamTeigiBunshi, so that box keeps its designer
            ' text when the flag is False.
            Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Text = _drInputCGS.Item("根枷の本数N").ToString
            ' As in SI, Z comes from the result row rather than being computed here.
            Me.txtRaltaniaDanmenKeisuu.Text = "@@ [cm³]".Replace("@@", _drResultCGS.Item("丸太断面係数").ToString)

            '丸太の許容曲げ応力度
            Me.txtKyoyouMageOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS.Item("丸太の許容曲げ応力度δm").ToString)

            'δm'
            Me.txtDeltamBunshi.Text = "@1×@2×10²".Replace("@1", (Convert.ToDecimal(_drInputCGS.Item("根枷に加わる全荷重T")) / 2D).ToString).Replace("@2", _drInputCGS.Item("ワイヤの取付位置L").ToString)
            ' The CGS denominator is the same CGS Z shown in txtRaltaniaDanmenKeisuu, which keeps
            ' the fraction consistent with the printed modulus.
            Me.txtDeltamBunbo2.Text = _drResultCGS.Item("丸太断面係数").ToString

            '発生曲応力度
            Me.txtHasseiMageOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drResultCGS.Item("発生曲応力度").ToString)

            '結果
            Me.txtRaltaniaMageOuryokudoResult.Text = "∴δm(= @@1 [kgf/cm²]　≧　δm'（= @@2 [kgf/cm²]）　・・・・・・・・・・OK。".Replace("@@1", _drInputCGS.Item("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _drResultCGS.Item("発生曲応力度").ToString)

        End If

    End Sub

#End Region

End Class
