' Fills the text boxes of a report's calculation sheet for three checks: shear stress in the logs,
' the wrapping width of the wire, and the safety factor of the lifting wire. Each routine picks SI
' or CGS data rows from _Tani and then writes every value into its text box or formula template.
' The inputs come from _drInputSI/_drInputCGS, and the computed figures come from
' _drResultSI/_drResultCGS, which must already be filled before these routines run. Nothing is
' calculated here except halving the total load T.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports Cls

Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナによって生成されたコード "

#End Region

    ''' <summary>
    ''' Shows the log shear-stress check. The area and the generated shear stress are read from the
    ''' result row. Only T/2 is derived here, for the numerator: with T = 25 the numerator box shows
    ''' "12.5×4". The final line always uses the same OK wording and only inserts the allowable and
    ''' generated stresses, so no comparison is made here.
    ''' </summary>
    Private Sub RaltaniaSendanOuryokudoKentou()
        ' True selects the SI rows and units (N/mm²); False selects the CGS rows and units
        ' (kgf/cm²). The two branches fill the same text boxes, so a box added to one branch must
        ' also be added to the other.
        If _Tani = True Then
            ' These two boxes are set only in the SI branch. In CGS mode they keep whatever text
            ' the layout gives them.
            Me.txtDeltasTeigiBekijyou1.Text = "3"
            ' CDec on the load field throws InvalidCastException if the value is DBNull, so T must
            ' be present in the active unit row.
            Me.txtDeltasTeigiBekijyou2.Text = "3"
            '丸太の直径ACテキストボックス
            Me.txtRaltaniaDanmensekiShikiMainBunshi.Text = _drInputSI("丸太の直径C").ToString
            '丸太断面積式テキストボックス
            Me.txtRaltaniaDanmensekiShikiMain.Text = "A = π ・ ( ――― )² ・ N ・ 10  = π × ( ――― )² × @ × 10  =".Replace("@", _drInputSI("根枷の本数N").ToString)
            '丸太断面積テキストボックス
            Me.txtRaltaniaDanmenseki.Text = "@@ [cm²]".Replace("@@", _drResultSI("丸太断面積").ToString)
            '丸太の許容せん断応力度δsテキストボックス
            Me.txtKyoyouSendanOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI("丸太の許容せん断応力度δs").ToString)
            '丸太のせん断式テキストボックス
            Me.txtDeltasBunshi.Text = "@@×4".Replace("@@", (CDec(_drInputSI("根枷に加わる全荷重T")) / 2).ToString)
            ' The order of the Replace calls matters. "@.@@" must be replaced before "@", or the
            ' single "@" replacement would eat its characters. Example: diameter 0.25 and N = 2
            ' give "π×0.25²×2×10".
            Me.txtDeltasBunbo.Text = "π×@.@@²×@×10".Replace("@.@@", _drInputSI("丸太の直径C").ToString).Replace("@", _drInputSI("根枷の本数N").ToString)
            '丸太の発生せん断応力度δ'sテキストボックス
            Me.txtHasseiSendanOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drResultSI("発生せん断応力度").ToString)
            '丸太のせん断応力度検討結果テキストボックス
            Me.txtRaltaniaSendanOuryokudoResult.Text = "∴δs(= @@1 [N/mm²]　≧　δs'（= @@2 [N/mm²]）・・・・・・・・・・OK。".Replace("@@1", _drInputSI("丸太の許容せん断応力度δs").ToString).Replace("@@2", _drResultSI("発生せん断応力度").ToString)

        ElseIf _Tani = False Then
            'cgs
            '丸太の直径ACテキストボックス
            Me.txtRaltaniaDanmensekiShikiMainBunshi.Text = _drInputCGS("丸太の直径C").ToString
            '丸太断面積式テキストボックス
            Me.txtRaltaniaDanmensekiShikiMain.Text = "A = π ・ ( ――― )² ・ N ・ 10  = π × ( ――― )² × @ × 10  =".Replace("@", _drInputCGS("根枷の本数N").ToString)
            '丸太断面積テキストボックス
            Me.txtRaltaniaDanmenseki.Text = "@@ [cm²]".Replace("@@", _drResultCGS("丸太断面積").ToString)
            '丸太の許容せん断応力度δsテキストボックス
            Me.txtKyoyouSendanOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS("丸太の許容せん断応力度δs").ToString)
            '丸太のせん断式テキストボックス
            Me.txtDeltasBunshi.Text = "@@×4".Replace("@@", (CDec(_drInputCGS("根枷に加わる全荷重T")) / 2).ToString)
            ' This uses the same template and replacement order as the SI branch, fed from the CGS
            ' input row.
            Me.txtDeltasBunbo.Text = "π×@.@@²×@×10".Replace("@.@@", _drInputCGS("丸太の直径C").ToString).Replace("@", _drInputCGS("根枷の本数N").ToString)
            '丸太の発生せん断応力度δ'sテキストボックス
            Me.txtHasseiSendanOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drResultCGS("発生せん断応力度").ToString)
            '丸太のせん断応力度検討結果テキストボックス
            Me.txtRaltaniaSendanOuryokudoResult.Text = "∴δs(= @@1 [kgf/cm²]　≧　δs'（= @@2 [kgf/cm²]）・・・・・・・・・・OK。".Replace("@@1", _drInputCGS("丸太の許容せん断応力度δs").ToString).Replace("@@2", _drResultCGS("発生せん断応力度").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Shows the required wrapping width. The numerator is T/2 and the denominator is N × δb × C,
    ''' multiplied by 10 in SI or 10² in CGS. The width itself comes from the result row "必要巻付け巾"
    ''' and is repeated in the conclusion sentence.
    ''' </summary>
    Private Sub WireMakitsukeKinKentou()
        ' The SI and CGS conclusion sentences differ only in the leading "∴", so a wording change
        ' has to be made in both.
        If _Tani = True Then
            ' The symbolic denominator is written only in SI mode. CGS relies on the layout's own
            ' text for this box.
            Me.txtNeedMakikinTeigiBunbo.Text = "N・δb・C・10"
            '丸太の許容支圧応力度δbテキストボックス
            Me.txtKyoyouShiatsuOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI("丸太の許容支圧応力度δb").ToString)
            '根枷1本当たりの巻木Tテキストボックス
            Me.txtNeedMakikinBunshi.Text = "@@".Replace("@@", (CDec(_drInputSI("根枷に加わる全荷重T")) / 2).ToString)
            '根枷1本当たりの巻木Tテキストボックス
            Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10".Replace("@1", _drInputSI("根枷の本数N").ToString).Replace("@2", _drInputSI("丸太の許容支圧応力度δb").ToString).Replace("@3", _drInputSI("丸太の直径C").ToString)
            '必要巻付け長さ bsテキストボックス
            Me.txtHitsuyouMakitsukeKin.Text = "@@ [cm]".Replace("@@", _drResultSI("必要巻付け巾").ToString)
            '必要巻付け長さ bs検討の結果テキストボックス
            Me.txtWireMakitsukeKinKentouResult.Text = "ワイヤの巻付け巾bsは @@ [cm] 以上で施工する。".Replace("@@", _drResultSI("必要巻付け巾").ToString)

        ElseIf _Tani = False Then
            'cgs
            '丸太の許容支圧応力度δbテキストボックス
            Me.txtKyoyouShiatsuOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS("丸太の許容支圧応力度δb").ToString)
            '根枷1本当たりの巻木Tテキストボックス
            Me.txtNeedMakikinBunshi.Text = "@@".Replace("@@", (CDec(_drInputCGS("根枷に加わる全荷重T")) / 2).ToString)
            '根枷1本当たりの巻木Tテキストボックス
            Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10²".Replace("@1", _drInputCGS("根枷の本数N").ToString).Replace("@2", _drInputCGS("丸太の許容支圧応力度δb").ToString).Replace("@3", _drInputCGS("丸太の直径C").ToString)
            '必要巻付け長さ bsテキストボックス
            Me.txtHitsuyouMakitsukeKin.Text = "@@ [cm]".Replace("@@", _drResultCGS("必要巻付け巾").ToString)
            '必要巻付け長さ bs検討の結果テキストボックス
            Me.txtWireMakitsukeKinKentouResult.Text = "∴ワイヤの巻付け巾bsは @@ [cm] 以上で施工する。".Replace("@@", _drResultCGS("必要巻付け巾").ToString)
        End If
    End Sub

    ''' <summary>
    ''' The wire name is found by converting "ワイヤ種類" to an integer row index into ClsIO.DtWireData.
    ''' This index is always read from the SI input row, even in CGS mode, so both rows must hold
    ''' the same wire type. An index outside the table's row count throws.
    ''' </summary>
    Private Sub DaitsukeWireKentou()
        '使用ワイヤテキストボックス
        Me.txtShiyouWireRope.Text = ClsIO.DtWireData.Rows(CInt(_drInputSI("ワイヤ種類")))("完全種別名").ToString
        ' The breaking load comes from the same wire row, using the "切断荷重_SI" or "切断荷重_CGS"
        ' column. The sub-formula shows T/2 over the number of wires. Example: T = 60 kN with 2
        ' wires gives "30" over "2". The stated safety factor sfd is taken from the result row,
        ' not computed.
        If _Tani = True Then
            '台付ワイヤの必要安全率Fd_2テキストボックス
            Me.txtDaitsukeWireHitsuyouAnzenritsu_2.Text = _drInputSI("台付ワイヤの必要安全率Fd").ToString
            '安全率式sfd分母テキストボックス
            Me.txtSfdShikiBunbo.Text = ClsIO.DtWireData.Rows(CInt(_drInputSI("ワイヤ種類")))("切断荷重_SI").ToString
            '安全率式sfd副式分子テキストボックス
            Me.txtSfdShikiSubBunshi.Text = (CDec(_drInputSI("根枷に加わる全荷重T")) / 2).ToString
            '安全率式sfd副式分母テキストボックス
            Me.txtSfdShikiSubBunbo.Text = _drInputSI("台付けワイヤ本数").ToString
            '台付ワイヤ発生安全率テキストボックス
            Me.txtDaitsukeWireHasseiAnzenritsu.Text = _drResultSI("台付ワイヤ発生安全率").ToString
            '台付ワイヤの発生安全率検討の結果テキストボックス
            Me.txtDaitsukeWireKentouResult.Text = "sfd（= @@1 ） ≧ Fd（= @@2 ）".Replace("@@1", _drResultSI("台付ワイヤ発生安全率").ToString).Replace("@@2", _drInputSI("台付ワイヤの必要安全率Fd").ToString)
            '台付ワイヤの想定荷重Τ1
            Me.txtDaitsukeSouteiKajyuu.Text = "（= " & (CDec(_drInputSI("根枷に加わる全荷重T")) / 2).ToString & " [kN]）"
            '台付ワイヤの切断荷重Τ0_2
            Me.txtDaitsukeSetsudanKajyuu_2.Text = "（= " & ClsIO.DtWireData.Rows(CInt(_drInputSI("ワイヤ種類")))("切断荷重_SI").ToString & " [kN]）"
            '台付ワイヤの本数
            Me.txtDaitsukeWireHonsuu.Text = "（= " & _drInputSI("台付けワイヤ本数").ToString & " [本]）"

        ElseIf _Tani = False Then
            'cgs
            '台付ワイヤの必要安全率Fd_2テキストボックス
            Me.txtDaitsukeWireHitsuyouAnzenritsu_2.Text = _drInputCGS("台付ワイヤの必要安全率Fd").ToString
            '安全率式sfd分母テキストボックス
            Me.txtSfdShikiBunbo.Text = ClsIO.DtWireData.Rows(CInt(_drInputCGS("ワイヤ種類")))("切断荷重_CGS").ToString
            '安全率式sfd副式分子テキストボックス
            Me.txtSfdShikiSubBunshi.Text = (CDec(_drInputCGS("根枷に加わる全荷重T")) / 2).ToString
            '安全率式sfd副式分母テキストボックス
            Me.txtSfdShikiSubBunbo.Text = _drInputCGS("台付けワイヤ本数").ToString
            '台付ワイヤ発生安全率テキストボックス
            Me.txtDaitsukeWireHasseiAnzenritsu.Text = _drResultCGS("台付ワイヤ発生安全率").ToString
            '台付ワイヤの発生安全率検討の結果テキストボックス
            Me.txtDaitsukeWireKentouResult.Text = "sfd（= @@1 ） ≧ Fd（= @@2 ）".Replace("@@1", _drResultCGS("台付ワイヤ発生安全率").ToString).Replace("@@2", _drInputCGS("台付ワイヤの必要安全率Fd").ToString)
            '台付ワイヤの想定荷重Τ1
            Me.txtDaitsukeSouteiKajyuu.Text = "（= " & (CDec(_drInputCGS("根枷に加わる全荷重T")) / 2).ToString & " [kgf]）"
            '台付ワイヤの切断荷重Τ0_2
            Me.txtDaitsukeSetsudanKajyuu_2.Text = "（= " & ClsIO.DtWireData.Rows(CInt(_drInputCGS("ワイヤ種類")))("切断荷重_CGS").ToString & " [kgf]）"
            '台付ワイヤの本数
            Me.txtDaitsukeWireHonsuu.Text = "（= " & _drInputCGS("台付けワイヤ本数").ToString & " [本]）"
        End If
    End Sub

End Class
