' Runs a one-tier beam stability check twice over, once per unit system: each function reads
' inputs from its own module-level record and writes the derived volumes, loads and ratios back
' into that same record. Each check compares a computed value with an allowed limit and sets a
' shared Boolean flag. ggConKeisan then combines the five flags. Callers must fill the record
' before calling and read results from it afterwards. Both functions write the same flags, so the
' values left are those from whichever function ran last.
Option Strict On
Option Explicit On

Imports System.Math

Module ModConcreteKeisan

    ''' <summary>
    ''' Record used by KisakuConKeisanKekka_SI. It reads its inputs from here and overwrites derived
    ''' fields such as VE, VC, G, HAN2, SF2, HAN4 and SF1 in place, so results from an earlier run
    ''' remain until recomputed.
    ''' </summary>
    Public sKisakuCon_SI As InputDataKisakuCon
    ''' <summary>
    ''' Same role for the CGS routine. The two records are independent of each other, but both
    ''' routines write the same flags declared below.
    ''' </summary>
    Public sKisakuCon_CGS As InputDataKisakuCon

    ''' <summary>
    ''' レポートの注釈（dlgConTyuusyaku で入力、FrmConActRpt がレポートと PDF のファイル名に載せる）
    ''' </summary>
    Public ipBox As String = ""

    ''' <summary>
    ''' ggblnHiki, ggblnH and ggblnDai are assigned on every call of either routine. ggblnHippari is
    ''' assigned only when AnkaFlag is True and otherwise keeps its previous value.
    ''' </summary>
    Public ggblnHiki As Boolean, ggblnH As Boolean, ggblnHippari As Boolean
    ''' <summary>
    ''' ggblnSendan and ggConKeisan are assigned only inside the AnkaFlag branch, so a call with
    ''' AnkaFlag False leaves them as the previous call set them.
    ''' </summary>
    Public ggblnSendan As Boolean, ggblnDai As Boolean, ggConKeisan As Boolean

    ''' <summary>
    ''' A value type: copying the record into a local variable would detach it, which is why the
    ''' routines update the module fields directly so the results persist.
    ''' </summary>
    Public Structure InputDataKisakuCon

        '　入力数字
        Public GAE As Decimal                    '永久荷重
        Public GAC As Decimal                    '単位重量コンクリート
        Public Q As Decimal                      '積載荷重
        Public SIT As Decimal                    '勾配
        Public SF As Decimal
        Public COD As Integer
        Public T0 As Decimal
        Public Wire As String
        Public HON As Integer
        Public FD As Decimal
        Public AD As Decimal
        Public TAU As Decimal
        Public HONA As Integer
        Public MYU As Decimal
        Public QF As Decimal
        Public SIGT As Decimal
        Public TOU As Decimal
        Public T1 As Decimal
        Public S1 As Decimal                     '　斜め筋角度
        Public B1 As Decimal
        Public B2 As Decimal
        Public T2 As Decimal
        Public H1 As Decimal
        Public H2 As Decimal
        Public HW As Decimal
        Public VE As Decimal
        Public VC As Decimal
        Public G As Decimal
        Public HAN1 As Decimal
        Public G2 As Decimal
        Public VCC As Decimal
        Public TU As Decimal
        Public HAN3 As Decimal
        Public SF1 As Decimal
        Public SF2 As Decimal
        Public SIGT1 As Decimal
        Public TOU1 As Decimal
        Public SIGD1 As Decimal
        Public LT As Decimal

        Public T22 As Decimal
        Public HW1 As Decimal
        Public HAN2 As Decimal
        Public HAN4 As Decimal
        Public INFO As String                    ' 計算結果備考

    End Structure


    '****************************************************************
    ' 関数名　：　KisakuConKeisanKekka_SI()
    '
    ' 説明　　：　１段梁の安定計算（SI単位系）
    '
    ' 戻り値　：　Integer
    '****************************************************************
    Public Function KisakuConKeisanKekka_SI(ByVal AnkaFlag As Boolean) As Integer

        ' The only return value ever assigned is 0. Results come back through sKisakuCon_SI and
        ' the flags, and a zero divisor raises an exception rather than a nonzero code.
        KisakuConKeisanKekka_SI = 0      ' 0:正常終了

        ' SIT is entered in degrees. With SIT 0 the tangent terms in VE vanish and VE reduces to
        ' H1*B1*B2. For example, B1 1, B2 2, H1 3 and SIT 45 give VE = 3*(2+9+12) = 69.
        Dim SIT As Double                       'ラジアン

        '　安定検討
        ' 縦筋の横座屈検討

        '　スロープ角（ラジアン）
        SIT = CDbl(sKisakuCon_SI.SIT * CDec(PI) / 180@)

        '　片腕の梁のコンクリート体積　（１段の梁の体積は　２VE）
        sKisakuCon_SI.VE = CDec(CDbl(sKisakuCon_SI.H1) * (CDbl(sKisakuCon_SI.B1 * sKisakuCon_SI.B2) + CDbl((sKisakuCon_SI.B1 + sKisakuCon_SI.B2) * sKisakuCon_SI.H1) * Tan(SIT) + 4 / 3 * sKisakuCon_SI.H1 ^ 2 * Tan(SIT) ^ 2))

        ' 鉄筋が梁に食い込まない長さ
        If sKisakuCon_SI.H1 < sKisakuCon_SI.T2 Then
            ' T22 is the smaller of H1 and T2, so VC never counts depth beyond H1; H1 0.8 with T2
            ' 1.0 gives T22 0.8.
            sKisakuCon_SI.T22 = sKisakuCon_SI.H1
        Else
            sKisakuCon_SI.T22 = sKisakuCon_SI.T2
        End If

        '　片腕の梁を鉄筋が完全に占める部分の体積（参考：１段の梁のVCは　２VC）
        sKisakuCon_SI.VC = sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.T22

        '　梁に埋め込まれている鉄筋の埋め込まれていない部分の長さ
        If sKisakuCon_SI.T2 < (sKisakuCon_SI.H1 - sKisakuCon_SI.HW) Then
            ' HW1 is the smaller of T2 and H1-HW. For example, H1 1.0, HW 0.3 and T2 0.5 give 0.5,
            ' while an HW larger than H1 makes HW1 negative, which the next block clamps to 0.
            sKisakuCon_SI.HW1 = sKisakuCon_SI.T2
        Else
            sKisakuCon_SI.HW1 = sKisakuCon_SI.H1 - sKisakuCon_SI.HW
        End If

        '　梁幅の2倍+主筋の単位体積重量が主筋深さに与える荷重
        If sKisakuCon_SI.HW1 >= 0@ Then
            ' The /9.81*1000 and *9.81/1000 factors cancel, so G works out to GAC*B1*B2*T2 -
            ' 9.81*B1*B2*HW1, computed in Double and converted back to Decimal.
            sKisakuCon_SI.G = CDec((CDbl(sKisakuCon_SI.GAC) / 9.81 * 1000 * CDbl(sKisakuCon_SI.B1) * CDbl(sKisakuCon_SI.B2) * CDbl(sKisakuCon_SI.T2) - CDbl(1000 * sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.HW1)) * 9.81 / 1000)
        Else
            sKisakuCon_SI.HW1 = 0@
            ' With HW1 clamped to 0, the subtraction drops out and G is just GAC*B1*B2*T2.
            sKisakuCon_SI.G = CDec(CDbl(sKisakuCon_SI.GAC) / 9.81 * 1000 * CDbl(sKisakuCon_SI.B1) * CDbl(sKisakuCon_SI.B2) * CDbl(sKisakuCon_SI.T2) * 9.81 / 1000)
        End If

        '　ラジアン
        Dim RS1 As Double
        ' RS1 feeds the sine in HAN1, SF2 and TU; HAN4 repeats the degree-to-radian conversion
        ' inline.
        RS1 = CDbl(sKisakuCon_SI.S1 * CDec(PI) / 180@)

        '　縦筋の負う荷重（主筋の横力）
        sKisakuCon_SI.HAN1 = CDec(CDbl(sKisakuCon_SI.T1) * Sin(RS1))

        '　縦筋座屈安全率Fk=縦筋があおられる力/縦筋の横座屈限界力=1段梁の自重*単位重量コンクリート/縦筋の横座屈限界力
        '              Fk=(G+GAE*(VE-VC))/SF
        sKisakuCon_SI.HAN2 = (sKisakuCon_SI.GAE * (sKisakuCon_SI.VE - sKisakuCon_SI.VC) + sKisakuCon_SI.G) / sKisakuCon_SI.SF

        '　横座屈限界力
        sKisakuCon_SI.SF2 = CDec((CDbl(sKisakuCon_SI.GAE * (sKisakuCon_SI.VE - sKisakuCon_SI.VC) + sKisakuCon_SI.G)) / (CDbl(sKisakuCon_SI.T1) * Sin(RS1)))
        ' SF2 and HAN2 share the same numerator; SF2 divides by T1*sin(S1) and HAN2 by SF. An S1
        ' or T1 of 0 makes the Double divisor zero, and converting the infinite or NaN quotient to
        ' Decimal throws OverflowException, while an SF of 0 makes the Decimal division for HAN2
        ' throw DivideByZeroException. The check passes only when SF2 is strictly greater than SF.
        If sKisakuCon_SI.SF2 > sKisakuCon_SI.SF Then
            ggblnHiki = True
        Else
            ggblnHiki = False
        End If

        'nyu-nyu梁の解析
        '　鉄筋が体積に占める割合が小さい場合とする。縦筋に加わる力と、梁断面の圧縮力を引き抜き力 Nゆとする。
        '　　縦筋に加わる力だけは、全て横筋の付け根で反力を受けるとする。
        '　　(梁断面の圧縮力 Nゆはさきほど求めた横座屈限界力と同じ）
        sKisakuCon_SI.TU = CDec(CDbl(sKisakuCon_SI.T1) * Sin(RS1))

        '　縦筋曲げ半径 C
        If sKisakuCon_SI.T2 < (sKisakuCon_SI.H1 - sKisakuCon_SI.HW) Then
            ' HW1 is recomputed from the raw inputs because the earlier block may have clamped it
            ' to 0; the outcome matches the first time, so G2 takes the same branch as G.
            sKisakuCon_SI.HW1 = sKisakuCon_SI.T2
        Else
            sKisakuCon_SI.HW1 = sKisakuCon_SI.H1 - sKisakuCon_SI.HW
        End If

        '　梁幅の2倍+主筋の単位体積重量が主筋深さに与える荷重
        '　G2（横筋が受け持つ荷重）
        If sKisakuCon_SI.HW1 >= 0@ Then
            '　GAC*B1*B2*T2
            sKisakuCon_SI.G2 = CDec(CDbl(sKisakuCon_SI.GAC * sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.T2) - 9.81 * CDbl(sKisakuCon_SI.B1) * CDbl(sKisakuCon_SI.B2) * CDbl(sKisakuCon_SI.HW1))
        Else
            ' In SI, G2 is algebraically equal to G and can differ only by Double rounding.
            sKisakuCon_SI.HW1 = 0@
            sKisakuCon_SI.G2 = sKisakuCon_SI.GAC * sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.T2
        End If

        '　横筋体積 　VCC
        sKisakuCon_SI.VCC = sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.T2

        ' Since VCC = B1*B2*T2, HAN4 = (MYU*(GAE*B1*B2*(H1-T2) + G2 - T1*sin S1) + QF*B2*T2) /
        ' (T1*cos S1). As with SF2, the check passes only when HAN4 is strictly greater than SF.
        sKisakuCon_SI.HAN4 = CDec((CDbl(sKisakuCon_SI.MYU) * (CDbl(sKisakuCon_SI.GAE * (sKisakuCon_SI.B1 * sKisakuCon_SI.B2 * sKisakuCon_SI.H1 - sKisakuCon_SI.VCC) + sKisakuCon_SI.G2) - CDbl(sKisakuCon_SI.T1) * Sin(CDbl(sKisakuCon_SI.S1 * CDec(PI) / 180@))) + CDbl(sKisakuCon_SI.QF * sKisakuCon_SI.B2 * sKisakuCon_SI.T2)) / (CDbl(sKisakuCon_SI.T1) * Cos(CDbl(sKisakuCon_SI.S1 * CDec(PI) / 180@))))

        '　横筋のせん断力Fs
        If sKisakuCon_SI.HAN4 > sKisakuCon_SI.SF Then
            ggblnH = True
        Else
            ggblnH = False
        End If

        '　許容せん断力の求め方と断面欠損を考慮した鉄筋量の必要量の計算

        sKisakuCon_SI.SF1 = sKisakuCon_SI.T0 * CDec(sKisakuCon_SI.HON) / sKisakuCon_SI.T1

        '　被り厚さの検討（耐久性を考える）
        If sKisakuCon_SI.SF1 < sKisakuCon_SI.FD Then
            ' SF1 = T0*HON/T1 in Decimal, so a T1 of 0 throws DivideByZeroException. For example,
            ' T0 5, HON 4 and T1 10 give 2. Unlike the checks above, an SF1 equal to FD passes.
            ggblnDai = False
        Else
            ggblnDai = True
        End If

        ' With AnkaFlag False, SIGT1, TOU1 and LT are not recalculated and keep their earlier
        ' values in the record.
        If AnkaFlag = True Then     '　鉄筋量がピッタリの時は無し

            '　鉄筋応力度
            sKisakuCon_SI.SIGT1 = CDec(CDbl(2 * sKisakuCon_SI.T1 * 10) / (PI * CDbl(sKisakuCon_SI.AD) ^ 2 * sKisakuCon_SI.HONA))

            ' SIGT1 = 20*T1/(PI*AD^2*HONA); T1 10, AD 1 and HONA 2 give 200/6.283 ≈ 31.8. This
            ' check passes when SIGT1 is at most SIGT, the opposite direction to the earlier
            ' checks.
            If sKisakuCon_SI.SIGT1 > sKisakuCon_SI.SIGT Then
                ggblnHippari = False
            Else
                ggblnHippari = True
            End If

            '　鉄筋せん断力度
            '   せん断応力度Fs
            sKisakuCon_SI.TOU1 = CDec(CDbl(4 * sKisakuCon_SI.T1 * 10) / (PI * CDbl(sKisakuCon_SI.AD) ^ 2 * sKisakuCon_SI.HONA))

            ' TOU1 uses 4 where SIGT1 uses 2, so it is always twice SIGT1, ≈ 63.7 in the same
            ' example; it passes when it does not exceed TOU.
            If sKisakuCon_SI.TOU1 > sKisakuCon_SI.TOU Then
                ggblnSendan = False
            Else
                ggblnSendan = True
            End If

            'ｔ0検討
            '   付着に対する計算
            sKisakuCon_SI.LT = CDec((sKisakuCon_SI.T1 * 10) / (PI * sKisakuCon_SI.AD * sKisakuCon_SI.TAU * sKisakuCon_SI.HONA * 2))
            ' LT is not part of this condition; T1 10, AD 1, TAU 1 and HONA 2 give 100/12.57 ≈
            ' 7.96. = binds tighter than And, so the last term is ggblnSendan = True. The flag is
            ' set False when any check fails.
            If ggblnHiki And ggblnH And ggblnDai And ggblnHippari And ggblnSendan = True Then
                ggConKeisan = True
            Else
                ggConKeisan = False

            End If

        End If
    End Function

    '****************************************************************
    ' 関数名　：　KisakuConKeisanKekka_CGS()
    '
    ' 説明　　：　１段梁の安定計算（CGS単位系）
    '
    ' 戻り値　：　Integer
    '****************************************************************
    Public Function KisakuConKeisanKekka_CGS(ByVal AnkaFlag As Boolean) As Integer

        ' As in the SI routine, 0 is the only value assigned, and results are written to
        ' sKisakuCon_CGS and the shared flags.
        KisakuConKeisanKekka_CGS = 0      ' 0:正常終了

        ' The steps mirror the SI routine one for one; the only formulas that differ are those for
        ' G and G2.
        Dim SIT As Double                       'ラジアン

        '　安定検討
        ' 縦筋の横座屈検討

        '　スロープ角（ラジアン）
        SIT = CDbl(sKisakuCon_CGS.SIT * CDec(PI) / 180@)

        '　片腕の梁のコンクリート体積　（１段の梁の体積は　２VE）
        sKisakuCon_CGS.VE = CDec(CDbl(sKisakuCon_CGS.H1) * (CDbl(sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2) + CDbl((sKisakuCon_CGS.B1 + sKisakuCon_CGS.B2) * sKisakuCon_CGS.H1) * Tan(SIT) + 4 / 3 * sKisakuCon_CGS.H1 ^ 2 * Tan(SIT) ^ 2))

        ' 鉄筋が梁に食い込まない長さ
        If sKisakuCon_CGS.H1 < sKisakuCon_CGS.T2 Then
            sKisakuCon_CGS.T22 = sKisakuCon_CGS.H1
        Else
            sKisakuCon_CGS.T22 = sKisakuCon_CGS.T2
        End If

        '　片腕の梁を鉄筋が完全に占める部分の体積（参考：１段の梁のVCは　２VC）
        sKisakuCon_CGS.VC = sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T22

        '　梁に埋め込まれている鉄筋の埋め込まれていない部分の長さ
        If sKisakuCon_CGS.T2 < (sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW) Then
            sKisakuCon_CGS.HW1 = sKisakuCon_CGS.T2
        Else
            sKisakuCon_CGS.HW1 = sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW
        End If

        '　梁幅の2倍+主筋の単位体積重量が主筋深さに与える荷重
        If sKisakuCon_CGS.HW1 >= 0@ Then
            ' The 1000 factors cancel, giving G = GAC*B1*B2*T2 - B1*B2*HW1; unlike the SI form,
            ' the HW1 term carries no 9.81 factor.
            sKisakuCon_CGS.G = (sKisakuCon_CGS.GAC * 1000 * sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2 - 1000 * sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.HW1) / 1000
        Else
            sKisakuCon_CGS.HW1 = 0@
            sKisakuCon_CGS.G = (sKisakuCon_CGS.GAC * 1000 * sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2) / 1000
        End If

        '　ラジアン
        Dim RS1 As Double
        ' As in SI, an S1 of 0 makes the SF2 divisor zero and the conversion to Decimal throws.
        RS1 = CDbl(sKisakuCon_CGS.S1 * CDec(PI) / 180@)

        '　縦筋の負う荷重（主筋の横力）
        sKisakuCon_CGS.HAN1 = CDec(CDbl(sKisakuCon_CGS.T1) * Sin(RS1))

        '　縦筋座屈安全率Fk=縦筋があおられる力/縦筋の横座屈限界力=1段梁の自重*単位重量コンクリート/縦筋の横座屈限界力
        '              Fk=(G+GAE*(VE-VC))/SF
        sKisakuCon_CGS.HAN2 = (sKisakuCon_CGS.GAE * (sKisakuCon_CGS.VE - sKisakuCon_CGS.VC) + sKisakuCon_CGS.G) / sKisakuCon_CGS.SF

        '　横座屈限界力
        sKisakuCon_CGS.SF2 = CDec((CDbl(sKisakuCon_CGS.GAE * (sKisakuCon_CGS.VE - sKisakuCon_CGS.VC) + sKisakuCon_CGS.G)) / (CDbl(sKisakuCon_CGS.T1) * Sin(RS1)))
        ' This is the same ratio with the same strict comparison as the SI routine, so an SF2
        ' equal to SF fails.
        If sKisakuCon_CGS.SF2 > sKisakuCon_CGS.SF Then
            ggblnHiki = True
        Else
            ggblnHiki = False
        End If

        'nyu-nyu梁の解析
        '　鉄筋が体積に占める割合が小さい場合とする。縦筋に加わる力と、梁断面の圧縮力を引き抜き力 Nゆとする。
        '　　縦筋に加わる力だけは、全て横筋の付け根で反力を受けるとする。
        '　　(梁断面の圧縮力 Nゆはさきほど求めた横座屈限界力と同じ）
        sKisakuCon_CGS.TU = CDec(CDbl(sKisakuCon_CGS.T1) * Sin(RS1))

        '　縦筋曲げ半径 C
        If sKisakuCon_CGS.T2 < (sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW) Then
            ' HW1 is recomputed because the previous block may have clamped it to 0; the result
            ' equals the first computation.
            sKisakuCon_CGS.HW1 = sKisakuCon_CGS.T2
        Else
            sKisakuCon_CGS.HW1 = sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW
        End If

        '　梁幅の2倍+主筋の単位体積重量が主筋深さに与える荷重
        '　G2（横筋が受け持つ荷重）
        If sKisakuCon_CGS.HW1 >= 0@ Then
            '　GAC*B1*B2*T2
            sKisakuCon_CGS.G2 = sKisakuCon_CGS.GAC * sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2 - sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.HW1
        Else
            ' Here too G2 reduces to the same expression as G, with no 9.81 factor on the HW1
            ' term.
            sKisakuCon_CGS.HW1 = 0@
            sKisakuCon_CGS.G2 = sKisakuCon_CGS.GAC * sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2
        End If

        '　横筋の体積　VCC
        sKisakuCon_CGS.VCC = sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2

        ' This is the same HAN4 formula as in SI, built from this record's values.
        sKisakuCon_CGS.HAN4 = CDec((CDbl(sKisakuCon_CGS.MYU) * (CDbl(sKisakuCon_CGS.GAE * (sKisakuCon_CGS.B1 * sKisakuCon_CGS.B2 * sKisakuCon_CGS.H1 - sKisakuCon_CGS.VCC) + sKisakuCon_CGS.G2) - CDbl(sKisakuCon_CGS.T1) * Sin(CDbl(sKisakuCon_CGS.S1 * CDec(PI) / 180@))) + CDbl(sKisakuCon_CGS.QF * sKisakuCon_CGS.B2 * sKisakuCon_CGS.T2)) / (CDbl(sKisakuCon_CGS.T1) * Cos(CDbl(sKisakuCon_CGS.S1 * CDec(PI) / 180@))))

        '　横筋のせん断力Fs
        If sKisakuCon_CGS.HAN4 > sKisakuCon_CGS.SF Then
            ggblnH = True
        Else
            ggblnH = False
        End If

        ' A T1 of 0 throws DivideByZeroException here, just as in the SI routine.
        sKisakuCon_CGS.SF1 = sKisakuCon_CGS.T0 * CDec(sKisakuCon_CGS.HON) / sKisakuCon_CGS.T1

        '　被り厚さの検討（耐久性を考える）
        If sKisakuCon_CGS.SF1 < sKisakuCon_CGS.FD Then
            ggblnDai = False
        Else
            ggblnDai = True
        End If

        ' Skipping this branch leaves ggblnHippari, ggblnSendan and ggConKeisan as a previous call
        ' of either routine set them.
        If AnkaFlag = True Then     '　鉄筋量がピッタリの時は無し

            '　鉄筋応力度
            sKisakuCon_CGS.SIGT1 = CDec(CDbl(2 * sKisakuCon_CGS.T1 * 10) / (PI * CDbl(sKisakuCon_CGS.AD) ^ 2 * sKisakuCon_CGS.HONA))

            ' The formula and pass direction match the SI routine: the check passes when SIGT1 is
            ' at most SIGT.
            If sKisakuCon_CGS.SIGT1 > sKisakuCon_CGS.SIGT Then
                ggblnHippari = False
            Else
                ggblnHippari = True
            End If

            '　鉄筋せん断力度
            '   せん断応力度Fs
            sKisakuCon_CGS.TOU1 = CDec(CDbl(4 * sKisakuCon_CGS.T1 * 10) / (PI * CDbl(sKisakuCon_CGS.AD) ^ 2 * sKisakuCon_CGS.HONA))
            ' TOU1 is again exactly twice SIGT1, so for the same inputs it fails whenever SIGT1
            ' exceeds half of TOU.
            If sKisakuCon_CGS.TOU1 > sKisakuCon_CGS.TOU Then
                ggblnSendan = False
            Else
                ggblnSendan = True
            End If

            'ｔ0検討
            '   付着に対する計算
            'LT
            sKisakuCon_CGS.LT = CDec((sKisakuCon_CGS.T1 * 10) / (PI * sKisakuCon_CGS.AD * sKisakuCon_CGS.TAU * sKisakuCon_CGS.HONA * 2))

            ' Follows the same rule as the SI function: the flag is set True when all checks pass
            ' and False otherwise.
            If ggblnHiki And ggblnH And ggblnDai And ggblnHippari And ggblnSendan = True Then
                ggConKeisan = True
            Else
                ggConKeisan = False

            End If

        End If

    End Function
End Module
