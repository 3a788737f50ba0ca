' Writes the log bending, log shear, wire wrap width and sling wire checks into this ActiveReports
' report's text boxes as formula lines with the numbers filled in. Each of the four methods reads
' the `_Tani` flag: when it is True it takes values from `_drInputSI` and `_drResultSI` and labels
' them with SI units, otherwise from `_drInputCGS` and `_drResultCGS` with kgf/cm units. Numbers
' reach the page by replacing `@` placeholders in literal templates with each field's `ToString`.
' No arithmetic happens here; every shown value is already in the input or result rows. The
' methods write to separate text boxes, so their relative call order does not change the output.
Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3


#Region "丸太に生じる曲げ応力度の検討"
    ''' <summary>
    ''' Builds the bending check: section modulus Z from diameter C and count N, then the acting
    ''' bending stress formula, then a verdict line that places the allowable stress δm beside the
    ''' computed one.
    ''' </summary>
    Private Sub RaltaniaMageOuryokudoKentou()

        '単位がSI系の場合
        If _Tani Then

            ' Only the SI branch sets these exponent labels, so in CGS mode they keep whatever
            ' text they already hold.
            Me.txtDeltamTeigiBekijyou1.Text = "3"
            Me.txtDeltamTeigiBekijyou2.Text = "6"
            Me.txtDeltamTeigiBekijyou3.Text = "9"
            Me.txtDeltamTeigiBekijyou4.Text = "3"

            ' Only the diameter is substituted here; the count N goes into its own numerator text
            ' box on the next line rather than into this template.
            Me.txtRaltaniaDanmenKeisuuShikiMain.Text = "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  =" _
                                                    .Replace("@.@@", _drInputSI("丸太の直径C").ToString)
            Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Text = _drInputSI("根枷の本数N").ToString

            Me.txtRaltaniaDanmenKeisuu.Text = "@@ [cm³]".Replace("@@", _drResultSI("丸太断面係数").ToString)


            Me.txtKyoyouMageOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI("丸太の許容曲げ応力度δm").ToString)


            ' The tokens `@@1` and `@@2` do not contain each other, so the two replacements cannot
            ' interfere.
            Me.txtRaltaniaHasseiMageShikiBunshi.Text = "@@1 × @@2 × 4".Replace("@@1", _drInputSI("根枷に加わる全荷重T").ToString) _
                                                                     .Replace("@@2", _drInputSI("丸太の長さB").ToString)

            ' `@.@@` must be replaced before `@`, because the single-character token would
            ' otherwise also match the characters inside `@.@@`; for example, with C = 0.25 and N
            ' = 2 the text becomes "π × 0.25³ × @ × 10" and then "π × 0.25³ × 2 × 10".
            Me.txtRaltaniaHasseiMageShikiBunbo.Text = "π × @.@@³ × @ × 10".Replace("@.@@", _drInputSI("丸太の直径C").ToString) _
                                                                               .Replace("@", _drInputSI("根枷の本数N").ToString)


            Me.txtDeltamBekijyou1.Text = "3"
            Me.txtHasseiMageOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drResultSI("発生曲応力度").ToString)


            ' The trailing "OK" is literal text, so this method only prints the two stresses side
            ' by side and does not evaluate the comparison.
            Me.txtRaltaniaMageOuryokudoResult.Text = "∴δm(= @@1 [N/mm²]　≧　δm'（= @@2 [N/mm²]）　・・・・・・・・・・OK。" _
                                                        .Replace("@@1", _drInputSI("丸太の許容曲げ応力度δm").ToString) _
                                                        .Replace("@@2", _drResultSI("発生曲応力度").ToString)


            '単位がCGS系の場合
        ElseIf Not _Tani Then

            ' The CGS branch writes the same text boxes with CGS row values and unit labels, but
            ' leaves the exponent and `txtDeltamBekijyou1` labels untouched.
            Me.txtRaltaniaDanmenKeisuuShikiMain.Text = "Z = π ・ C³ ・ ―― ・ 10  = π × @.@@³ × ―― × 10  =" _
                                                    .Replace("@.@@", _drInputCGS("丸太の直径C").ToString)
            Me.txtRaltaniaDanmenKeisuuShikiBunshi1.Text = _drInputCGS("根枷の本数N").ToString

            Me.txtRaltaniaDanmenKeisuu.Text = "@@ [cm³]".Replace("@@", _drResultCGS("丸太断面係数").ToString)


            Me.txtKyoyouMageOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS("丸太の許容曲げ応力度δm").ToString)


            Me.txtRaltaniaHasseiMageShikiBunshi.Text = "@@1 × @@2 × 4".Replace("@@1", _drInputCGS("根枷に加わる全荷重T").ToString) _
                                                                     .Replace("@@2", _drInputCGS("丸太の長さB").ToString)

            Me.txtRaltaniaHasseiMageShikiBunbo.Text = "π × @.@@³ × @ × 10".Replace("@.@@", _drInputCGS("丸太の直径C").ToString) _
                                                                               .Replace("@", _drInputCGS("根枷の本数N").ToString)

            Me.txtHasseiMageOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drResultCGS("発生曲応力度").ToString)


            Me.txtRaltaniaMageOuryokudoResult.Text = "∴δm(= @@1 [kgf/cm²]　≧　δm'（= @@2 [kgf/cm²]）　・・・・・・・・・・OK。" _
                                                            .Replace("@@1", _drInputCGS("丸太の許容曲げ応力度δm").ToString) _
                                                            .Replace("@@2", _drResultCGS("発生曲応力度").ToString)

        End If

    End Sub
#End Region

#Region "丸太に生じるせん断応力度の検討"
    ''' <summary>
    ''' Mirrors the bending check for shear: section area A from C and N, the acting shear stress
    ''' formula (load T × 2 over π·C²·N·10), and the allowable-versus-acting verdict line.
    ''' </summary>
    Private Sub RaltaniaSendanOuryokudoKentou()

        '単位がSI系の場合
        If _Tani Then

            Me.txtDeltasTeigiBunbo1.Text = "T・10"
            Me.txtDeltasTeigiBunbo2.Text = "T・10"
            ' This label is made visible only in SI mode, so in CGS mode its visibility stays as
            ' it was.
            Me.txtDeltasTeigiBekijyou1.Visible = True
            Me.txtDeltasTeigiBekijyou2.Text = "6"
            Me.txtDeltasTeigiBekijyou3.Text = "3"

            ' The template holds exactly one `@`, which receives N; the diameter goes into the
            ' separate numerator box beneath the bracket.
            Me.txtRaltaniaDanmensekiShikiMain.Text = "A = π ・ ( ――― )² ・ N ・ 10  = π × ( ――― )² × @ × 10  =" _
                                                    .Replace("@", _drInputSI("根枷の本数N").ToString)
            Me.txtRaltaniaDanmensekiShikiMainBunshi.Text = _drInputSI("丸太の直径C").ToString

            Me.txtRaltaniaDanmenseki.Text = "@@ [cm²]".Replace("@@", _drResultSI("丸太断面積").ToString)


            Me.txtKyoyouSendanOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI("丸太の許容せん断応力度δs").ToString)


            Me.txtRaltaniaHasseiSendanShikiMainBunshi.Text = "@@ × 2".Replace("@@", _drInputSI("根枷に加わる全荷重T").ToString)
            ' The replacement order matters here for the same reason as in the bending
            ' denominator: `@.@@` is replaced first, and only then the lone `@` for N.
            Me.txtRaltaniaHasseiSendanShikiMainBunbo.Text = "π × @.@@² × @ × 10".Replace("@.@@", _drInputSI("丸太の直径C").ToString) _
                                                                               .Replace("@", _drInputSI("根枷の本数N").ToString)


            Me.txtDeltasBekijyou1.Text = "3"
            Me.txtHasseiSendanOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drResultSI("発生せん断応力度").ToString)


            Me.txtRaltaniaSendanOuryokudoResult.Text = "∴δs(= @@1 [N/mm²]　≧　δs'（= @@2 [N/mm²]）・・・・・・・・・・OK。" _
                                                        .Replace("@@1", _drInputSI("丸太の許容せん断応力度δs").ToString) _
                                                        .Replace("@@2", _drResultSI("発生せん断応力度").ToString)


            '単位がCGS系の場合
        ElseIf Not _Tani Then

            Me.txtRaltaniaDanmensekiShikiMain.Text = "A = π ・ ( ――― )² ・ N ・ 10  = π × ( ――― )² × @ × 10  =" _
                                                    .Replace("@", _drInputCGS("根枷の本数N").ToString)
            Me.txtRaltaniaDanmensekiShikiMainBunshi.Text = _drInputCGS("丸太の直径C").ToString


            Me.txtRaltaniaDanmenseki.Text = "@@ [cm²]".Replace("@@", _drResultCGS("丸太断面積").ToString)


            Me.txtKyoyouSendanOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS("丸太の許容せん断応力度δs").ToString)


            Me.txtRaltaniaHasseiSendanShikiMainBunshi.Text = "@@ × 2".Replace("@@", _drInputCGS("根枷に加わる全荷重T").ToString)
            Me.txtRaltaniaHasseiSendanShikiMainBunbo.Text = "π × @.@@² × @ × 10".Replace("@.@@", _drInputCGS("丸太の直径C").ToString) _
                                                                               .Replace("@", _drInputCGS("根枷の本数N").ToString)

            Me.txtHasseiSendanOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drResultCGS("発生せん断応力度").ToString)


            Me.txtRaltaniaSendanOuryokudoResult.Text = "∴δs(= @@1 [kgf/cm²]　≧　δs'（= @@2 [kgf/cm²]）・・・・・・・・・・OK。" _
                                                            .Replace("@@1", _drInputCGS("丸太の許容せん断応力度δs").ToString) _
                                                            .Replace("@@2", _drResultCGS("発生せん断応力度").ToString)

        End If

    End Sub
#End Region

#Region "ワイヤ巻き付け巾の検討"
    ''' <summary>
    ''' Shows the required wire wrap width bs: the numerator is load T, the denominator is N × δb ×
    ''' C × a power of ten, and the final sentence states the minimum width taken from the result
    ''' row.
    ''' </summary>
    Private Sub WireMakitsukeKinKentou()

        If _Tani Then
            ' Only the SI branch overwrites the definition denominator; in CGS mode this box keeps
            ' its existing text.
            Me.txtNeedMakikinTeigiBunbo.Text = "N・δb・C・10"
            Me.txtKyoyouShiatsuOuryokudo.Text = "@@ [N/mm²]".Replace("@@", _drInputSI("丸太の許容支圧応力度δb").ToString)
            Me.txtNeedMakikinBunshi.Text = "@@".Replace("@@", _drInputSI("根枷に加わる全荷重T").ToString)
            Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10".Replace("@1", _drInputSI("根枷の本数N").ToString) _
                                                             .Replace("@2", _drInputSI("丸太の許容支圧応力度δb").ToString) _
                                                             .Replace("@3", _drInputSI("丸太の直径C").ToString)

            Me.txtHitsuyouMakitsukeKin.Text = "@@ [cm]".Replace("@@", _drResultSI("必要巻付け巾").ToString)
            Me.txtWireMakitsukeKinKentouResult.Text = "ワイヤの巻付け巾bsは @@ [cm] 以上で施工する。".Replace("@@", _drResultSI("必要巻付け巾").ToString)

        ElseIf Not _Tani Then
            Me.txtKyoyouShiatsuOuryokudo.Text = "@@ [kgf/cm²]".Replace("@@", _drInputCGS("丸太の許容支圧応力度δb").ToString)
            Me.txtNeedMakikinBunshi.Text = "@@".Replace("@@", _drInputCGS("根枷に加わる全荷重T").ToString)
            ' The CGS denominator ends in 10² where the SI one ends in 10, so the printed formula
            ' differs by unit system even though the placeholders are the same.
            Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10²".Replace("@1", _drInputCGS("根枷の本数N").ToString) _
                                                                 .Replace("@2", _drInputCGS("丸太の許容支圧応力度δb").ToString) _
                                                                 .Replace("@3", _drInputCGS("丸太の直径C").ToString)

            Me.txtHitsuyouMakitsukeKin.Text = "@@ [cm]".Replace("@@", _drResultCGS("必要巻付け巾").ToString)
            Me.txtWireMakitsukeKinKentouResult.Text = "∴ワイヤの巻付け巾bsは @@ [cm] 以上で施工する。".Replace("@@", _drResultCGS("必要巻付け巾").ToString)

        End If

    End Sub
#End Region

#Region "台付けワイヤの許容応力度の検討"
    ''' <summary>
    ''' Fills the sling wire safety factor check, where the generated factor sfd is compared with
    ''' the required factor Fd, using the breaking load of the chosen wire from
    ''' `Cls.ClsIO.DtWireData`.
    ''' </summary>
    Private Sub DaitsukeWireKentou()

        ' The wire type index is read from the SI input row even when CGS is selected, so
        ' `_drInputSI` must hold a valid row index in both modes; `Convert.ToInt32` fails on a
        ' null value, and an index outside `DtWireData.Rows` throws.
        Me.txtShiyouWireRope.Text = Cls.ClsIO.DtWireData.Rows(Convert.ToInt32(_drInputSI("ワイヤ種類")))("完全種別名").ToString

        ''単位がSI系の場合
        If _Tani Then
            Me.txtDaitsukeWireHitsuyouAnzenritsu_2.Text = _drInputSI("台付ワイヤの必要安全率Fd").ToString
            ' The breaking-load column is chosen by unit system: `切断荷重_SI` here and `切断荷重_CGS` in
            ' the other branch, both from the same wire row.
            Me.txtSfdShikiBunbo.Text = Cls.ClsIO.DtWireData.Rows(Convert.ToInt32(_drInputSI("ワイヤ種類")))("切断荷重_SI").ToString
            Me.txtSfdShikiSubBunshi.Text = _drInputSI("根枷に加わる全荷重T").ToString
            Me.txtSfdShikiSubBunbo.Text = _drInputSI("台付けワイヤ本数").ToString
            Me.txtDaitsukeWireHasseiAnzenritsu.Text = _drResultSI("台付ワイヤ発生安全率").ToString
            Me.txtDaitsukeWireKentouResult.Text = "sfd（= @@1 ） ≧ Fd（= @@2 ）".Replace("@@1", _drResultSI("台付ワイヤ発生安全率").ToString).Replace("@@2", _drInputSI("台付ワイヤの必要安全率Fd").ToString)
            ' These three boxes use plain string concatenation rather than placeholders, and wrap
            ' each value as "（= value [unit]）", with kN or kgf chosen by the branch.
            Me.txtDaitsukeSouteiKajyuu.Text = "（= " + _drInputSI("根枷に加わる全荷重T").ToString + " [kN]）"
            Me.txtDaitsukeSetsudanKajyuu_2.Text = "（= " + Cls.ClsIO.DtWireData.Rows(Convert.ToInt32(_drInputSI("ワイヤ種類")))("切断荷重_SI").ToString + " [kN]）"
            Me.txtDaitukeWireHonsuu.Text = "（= " + _drInputSI("台付けワイヤ本数").ToString + " [本]）"


            '単位がCGS系の場合
        ElseIf Not _Tani Then
            Me.txtDaitsukeWireHitsuyouAnzenritsu_2.Text = _drInputCGS("台付ワイヤの必要安全率Fd").ToString
            Me.txtSfdShikiBunbo.Text = Cls.ClsIO.DtWireData.Rows(Convert.ToInt32(_drInputCGS("ワイヤ種類")))("切断荷重_CGS").ToString
            Me.txtSfdShikiSubBunshi.Text = _drInputCGS("根枷に加わる全荷重T").ToString
            Me.txtSfdShikiSubBunbo.Text = _drInputCGS("台付けワイヤ本数").ToString
            Me.txtDaitsukeWireHasseiAnzenritsu.Text = _drResultCGS("台付ワイヤ発生安全率").ToString
            Me.txtDaitsukeWireKentouResult.Text = "sfd（= @@1 ） ≧ Fd（= @@2 ）".Replace("@@1", _drResultCGS("台付ワイヤ発生安全率").ToString).Replace("@@2", _drInputCGS("台付ワイヤの必要安全率Fd").ToString)
            Me.txtDaitsukeSouteiKajyuu.Text = "（= " + _drInputCGS("根枷に加わる全荷重T").ToString + " [kgf]）"
            Me.txtDaitsukeSetsudanKajyuu_2.Text = "（= " + Cls.ClsIO.DtWireData.Rows(Convert.ToInt32(_drInputCGS("ワイヤ種類")))("切断荷重_CGS").ToString + " [kgf]）"
            Me.txtDaitukeWireHonsuu.Text = "（= " + _drInputCGS("台付けワイヤ本数").ToString + " [本]）"

        End If

    End Sub
#End Region

End Class
