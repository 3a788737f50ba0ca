' Checks wire tension over the longest span against a series of ratio limits, running the same
' chain of formulas once in SI units and once in CGS units. WireKeisan calls WireKeisanSI and then
' WireKeisanCGS. Both read the shared tables g_Keidt, g_Sekkeidt, g_Wiredt and g_KenKeidt. Each
' writes its intermediate values into one row of g_RikakuResult: row 1 for SI and row 0 for CGS.
' Each also writes a sag-point table and a clearance table for its own unit system. Each pass
' stops at the first check that fails and returns 0 (span-reduction ratio too large), 1, 2 or 3,
' or at the end 4 or 6 from the last check.
Option Explicit On

Module modKeisanWire
    '****************************************************************
    '   モジュール名   :  電線張力計算処理
    '   機能           :
    '   作成日         :
    '   最終更新       :  H8.6.28
    '
    '   引数 input     :
    '        output    :
    '
    '   備考           :
    '
    '****************************************************************

    '
    Public Function WireKeisan(ByRef tani As Integer, Optional ByRef strMsg As String = "")
        ' Runs both the SI and the CGS calculation every time, SI first, so both result rows are
        ' always filled. tani = 1 returns the SI code; any other value returns the CGS code.
        ' strMsg receives the reason when a calculation stops with code 0.
        Dim SI_kekka As Integer
        Dim CGS_kekka As Integer
        Dim Msg As String

        Msg = ""

        ' Runs once before both passes. After it, each pass writes only its own row of
        ' g_RikakuResult, row 1 for SI and row 0 for CGS.
        mod_RikakuResultIni()
        SI_kekka = WireKeisanSI(Msg)
        ' The same Msg is passed to both passes. A pass writes it only when its L0 check stops it,
        ' so the text survives whichever pass set it.
        CGS_kekka = WireKeisanCGS(Msg)
        strMsg = Msg
        If tani = 1 Then
            WireKeisan = SI_kekka
        Else
            WireKeisan = CGS_kekka
        End If
    End Function
    '
    Public Function WireKeisanSI(ByRef strMsg As String) As Integer
        Dim dtRow As DataRow
        Dim t, a, BB, DD1, DD2, DD As Double
        Dim C, C2 As Double
        Dim Z2 As Double
        Dim i As Integer   ' 汎用カウンタ
        WireKeisanSI = 0

        ' The cursor is reset to Default before every Exit Function below and at the end, so any
        ' new exit path needs the same reset.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' dtRow is the same row as .Rows(1) in the With block, so the comparison against
        ' .Rows(1).Item("L3") sees every update made through dtRow.
        dtRow = g_RikakuResult.Rows(1)
        With g_RikakuResult
            .Rows(1).Item("NO1") = 1
            '正規化桁状態データ(1)設定
            .Rows(1).Item("L3") = g_Keidt.Rows(0).Item("径間長L")
            .Rows(1).Item("ARUFA") = g_Keidt.Rows(0).Item("仰角α")

            ' Picks the longest span. It starts from the first span and replaces L3, ARUFA and NO1
            ' (1-based span number) only when a later span is strictly longer, so ties keep the
            ' earlier span. Example: spans 80, 120, 120 give L3 = 120 and NO1 = 2. A g_intSakudoSu
            ' of 0 runs the loop zero times.
            If g_intSakudoSu <> 1 Then
                For i = 1 To g_intSakudoSu - 1
                    '正規化桁状態データ(2~)設定
                    If g_Keidt.Rows(i).Item("径間長L") > .Rows(1).Item("L3") Then
                        dtRow.Item("L3") = g_Keidt.Rows(i).Item("径間長L")
                        dtRow.Item("ARUFA") = g_Keidt.Rows(i).Item("仰角α")
                        dtRow.Item("NO1") = i + 1
                    End If
                Next
            End If

        End With

        '計算開始

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '1. 既設電線の状態変化率の計算                         '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '状態変化率を求める。ただし状態変化率のアークタンジェントの
        'とりたらないものはアルファ1を0とおけばよい。
        dtRow.Item("ARUFA1") = Math.Abs(dtRow.Item("ARUFA") * Math.PI / 180)

        'また、次式により計算桁の仰角を用いない場合の径間長を求める

        'L4= L3/cosALFA1

        dtRow.Item("L4") = dtRow.Item("L3") / Math.Cos(dtRow.Item("ARUFA1"))

        'さらに、計算桁の勾配による径間長の補正率を求め、傾斜によら
        'ない場合の径間長（これをL5と置く）を求める。(補正率BETA)

        dtRow.Item("BETA") = 1 + 8 / 3 * g_Sekkeidt.Rows(1).Item("S") ^ 2 * (Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        ' ARUFA1 is the absolute angle in radians, so uphill and downhill angles give the same L4;
        ' 30 degrees and L3 = 100 give L4 = 115.47. BETA = 1 + 8/3·S²·cos⁴(ARUFA1) is exactly 1 +
        ' 1/Z2 for the Z2 computed later. With S = 0.03 on a level span, BETA = 1.0024.
        dtRow.Item("L5") = dtRow.Item("BETA") * dtRow.Item("L4")


        '単位重量及び水平張力の最大値を知らなければならない。
        'そのために、通電系数（これをFAI0で表す）を知る必要がある
        '通電系数の計算


        '既設電線の水平張力Ｔmax0の計算

        dtRow.Item("W1M") = 9.80665D * g_Wiredt.Rows(0).Item("単位重量") * 0.001
        ' W1M is the unit weight of wire row 0 times 9.80665 and 0.001, so 500 gives 4.903. WS1
        ' spreads that load over the corrected span L5.
        dtRow.Item("WS1") = dtRow.Item("W1M") * dtRow.Item("L5")

        ' FAI0 = sqrt(1 + (4S + tan ARUFA1)²) / (8S). For S = 0.05 on a level span this is
        ' sqrt(1.04) / 0.4 = 2.55. S must be non-zero for this and Z2 to be finite.
        dtRow.Item("FAI0") = (Math.Sqrt(1 + (4 * g_Sekkeidt.Rows(1).Item("S") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / 8) / g_Sekkeidt.Rows(1).Item("S")
        ' TMAX0 is subtracted from TMAX1 further down to form the local a.
        dtRow.Item("TMAX0") = dtRow.Item("FAI0") * dtRow.Item("WS1")

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '2．事故時における新設箇所（Ｓ点）の張力             ' 
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        dtRow.Item("WWSAKU") = Math.Sqrt(dtRow.Item("W1M") ^ 2 + (0.199 * g_Wiredt.Rows(0).Item("径") * 0.001) ^ 2)
        ' WWSAKU and WWCHU combine the weight and a diameter term as the length of a vector. WWCHU
        ' scales the weight by 1.05 first.
        dtRow.Item("WWCHU") = Math.Sqrt((1.05 * dtRow.Item("W1M")) ^ 2 + (0.199 * g_Wiredt.Rows(0).Item("径") * 0.001) ^ 2)
        ' The columns map as P1 to P1N, P3 to P9N and P2 to P8N. Later formulas use only the
        ' N-suffixed fields.
        dtRow.Item("P1N") = g_Sekkeidt.Rows(1).Item("P1") * 9.80665D * 0.001
        dtRow.Item("P9N") = g_Sekkeidt.Rows(1).Item("P3") * 9.80665D * 0.001
        dtRow.Item("P8N") = g_Sekkeidt.Rows(1).Item("P2") * 9.80665D * 0.001
        ' W23N and D23N add the weight and the diameter of wire rows 1 and 2. LK1 is half of L5,
        ' so their products with LK1 give the load over half the span.
        dtRow.Item("W23N") = 9.80665D * (g_Wiredt.Rows(1).Item("単位重量") + g_Wiredt.Rows(2).Item("単位重量")) * 0.001
        dtRow.Item("LK1") = dtRow.Item("L5") / 2
        dtRow.Item("WP1N") = dtRow.Item("P1N") * 0.1
        dtRow.Item("D23N") = 0.199 * (g_Wiredt.Rows(1).Item("径") + g_Wiredt.Rows(2).Item("径")) * 0.001
        ' PSAKU is the vector sum of two totals. The vertical total is the three point loads plus
        ' W23N over LK1. The horizontal total is the weighted WP1N plus Ar, the weighted Ah, and
        ' D23N over LK1.
        dtRow.Item("PSAKU") = Math.Sqrt((dtRow.Item("P1N") + dtRow.Item("P9N") + dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1")) ^ 2 + ((0.166 * (dtRow.Item("WP1N") + g_Sekkeidt.Rows(1).Item("Ar")) + 0.216 * g_Sekkeidt.Rows(1).Item("Ah") + dtRow.Item("D23N") * dtRow.Item("LK1")) ^ 2))


        '事故時の氷雪厚さに対応する氷雪付着量を求める。
        dtRow.Item("IDK") = 1.05 * (1 + 0.6 * (g_Sekkeidt.Rows(1).Item("uv") / 60))
        ' Before this line, IDK = 1.05·(1 + 0.6·uv/60), so uv = 30 gives 1.365. PCHU is PSAKU with
        ' P1N and P9N scaled by IDK and the rest of the vertical part scaled by 1.05. Its
        ' horizontal part is unchanged.
        dtRow.Item("PCHU") = Math.Sqrt(((dtRow.Item("IDK") * (dtRow.Item("P1N") + dtRow.Item("P9N"))) + 1.05 * (dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1"))) ^ 2 + ((0.166 * (dtRow.Item("WP1N") + g_Sekkeidt.Rows(1).Item("Ar")) + 0.216 * g_Sekkeidt.Rows(1).Item("Ah") + dtRow.Item("D23N") * dtRow.Item("LK1")) ^ 2))
        dtRow.Item("WSSAKU") = dtRow.Item("WWSAKU") * dtRow.Item("L5")
        dtRow.Item("TWSAKU") = dtRow.Item("WSSAKU") * dtRow.Item("FAI0")
        dtRow.Item("NSAKU") = dtRow.Item("PSAKU") / dtRow.Item("WSSAKU")
        ' ZSAKU = (1 + N) / sqrt(1 + 3N + 3N²) is 1 at N = 0 and below 1 for any positive N; N = 1
        ' gives 2/√7 = 0.756. SSAKU is S scaled by this factor.
        dtRow.Item("ZSAKU") = (1 + dtRow.Item("NSAKU")) / Math.Sqrt(1 + 3 * dtRow.Item("NSAKU") + 3 * dtRow.Item("NSAKU") ^ 2)
        dtRow.Item("SSAKU") = g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("ZSAKU")
        ' MSAKU is the FAI0 formula with SSAKU in place of S. TMAX1 applies it to the weight plus
        ' the point load.
        dtRow.Item("MSAKU") = Math.Sqrt(1 + (4 * dtRow.Item("SSAKU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("SSAKU"))
        dtRow.Item("TMAX1") = (dtRow.Item("WSSAKU") + dtRow.Item("PSAKU")) * dtRow.Item("MSAKU")

        '事故時の水平張力（新設電線）に関する弾性係数を求める。
        dtRow.Item("DELE") = (dtRow.Item("TMAX1") - dtRow.Item("TWSAKU")) / (g_Wiredt.Rows(0).Item("計算断面積") * g_Wiredt.Rows(0).Item("弾性係数_SI"))
        ' DELE above divides the rise TMAX1 − TWSAKU by the area times the SI modulus of wire row
        ' 0. Z2 = 3 / (8·S²·cos⁴ ARUFA1), so S = 0.03 on a level span gives Z2 = 416.7.
        dtRow.Item("Z2") = 3 / (8 * g_Sekkeidt.Rows(1).Item("S") ^ 2 * Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        ' EE is 1 when DELE is 0 and grows with DELE.
        dtRow.Item("EE") = (1 + Math.Sqrt(1 + (1 + dtRow.Item("Z2")) * dtRow.Item("DELE"))) / 2

        '懸垂角の補正率を計算する。
        dtRow.Item("L6") = (g_Sekkeidt.Rows(1).Item("L0") / dtRow.Item("L3"))
        '径間減少量Ｌ０が過大で、算定式が成り立たない場合
        If dtRow.Item("L6") >= 1 Then
            strMsg = "離隔検討を続行できません。径間減少量L0を再検討してください。"

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        End If

        ' Example: Z2 = 416.7 and L6 = 0.01 give ED = sqrt(5.167 / 0.99) = 2.285.
        dtRow.Item("ED") = Math.Sqrt((1 + dtRow.Item("Z2") * dtRow.Item("L6")) / (1 - dtRow.Item("L6")))
        ' ET is 1 when t is 0. Z2 = 416.7 with t = 20 gives 1.0458.
        dtRow.Item("ET") = 1 + (dtRow.Item("Z2") / 2) * 11 * 0.000001 * g_Sekkeidt.Rows(1).Item("t")
        ' E0 is the product of the three factors. It is reused to scale every sag value, FF1 and
        ' FF3.
        dtRow.Item("E0") = dtRow.Item("EE") * dtRow.Item("ED") * dtRow.Item("ET")

        '標準径間の事故時における鉄塔施設による支配荷重(Sa)を求める。
        dtRow.Item("HSSAKU") = g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("ZSAKU") * dtRow.Item("E0")
        ' HSSAKU is SSAKU scaled by E0. HMSAKU and HSAKUTMAX repeat the MSAKU and TMAX1 formulas
        ' with it.
        dtRow.Item("HMSAKU") = Math.Sqrt(1 + (4 * dtRow.Item("HSSAKU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("HSSAKU"))
        dtRow.Item("HSAKUTMAX") = (dtRow.Item("WSSAKU") + dtRow.Item("PSAKU")) * dtRow.Item("HMSAKU")
        dtRow.Item("T2") = g_Wiredt.Rows(0).Item("切断荷重_SI")
        ' SF2 is the break load of wire row 0 divided by HSAKUTMAX. T2 keeps the break load
        ' itself.
        dtRow.Item("SF2") = g_Wiredt.Rows(0).Item("切断荷重_SI") / dtRow.Item("HSAKUTMAX")

        ' A ratio equal to SyuAnzen also fails. Returning 1 here means the sag and clearance
        ' tables are not rebuilt in this pass.
        If dtRow.Item("SF2") <= g_Sekkeidt.Rows(1).Item("SyuAnzen") Then
            '鉄塔施設による支配荷重（Sa）により算出した電線張力が、
            '事故時安定率の場合

            WireKeisanSI = 1

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '1-2）．切断作業時の合成荷重およびそれによる施設張力の空頂をZSCHU（S)点により算定
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        'ZCHU（s）を求める。
        'この計算は連続関数法微分方程式における二重数への変換計算を用いる

        '切断作業時の水平張力（新設電線）に関する弾性係数を求める
        dtRow.Item("WSCHU") = dtRow.Item("WWCHU") * dtRow.Item("L5")
        ' The CHU chain mirrors the SAKU chain step for step, using WWCHU and PCHU instead.
        dtRow.Item("TWCHU") = dtRow.Item("WSCHU") * dtRow.Item("FAI0")
        dtRow.Item("NCHU") = dtRow.Item("PCHU") / dtRow.Item("WSCHU")
        dtRow.Item("ZCHU") = (1 + dtRow.Item("NCHU")) / Math.Sqrt(1 + 3 * dtRow.Item("NCHU") + 3 * dtRow.Item("NCHU") ^ 2)

        dtRow.Item("SCHU") = g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("ZCHU")
        dtRow.Item("MCHU") = Math.Sqrt(1 + (4 * dtRow.Item("SCHU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("SCHU"))
        dtRow.Item("TCHU") = (dtRow.Item("WSCHU") + dtRow.Item("PCHU")) * dtRow.Item("MCHU")
        dtRow.Item("DELECHU") = (dtRow.Item("TCHU") - dtRow.Item("TWCHU")) / (g_Wiredt.Rows(0).Item("計算断面積") * g_Wiredt.Rows(0).Item("弾性係数_SI"))
        ' EECHU uses the Z2 field set in the accident chain above.
        dtRow.Item("EECHU") = (1 + Math.Sqrt(1 + (1 + dtRow.Item("Z2")) * dtRow.Item("DELECHU"))) / 2

        '切断作業時の懸垂角補正率を計算する
        dtRow.Item("ED") = Math.Sqrt((1 + dtRow.Item("Z2") * dtRow.Item("L6")) / (1 - dtRow.Item("L6")))
        ' ED and ET depend only on Z2, L6 and t, none of which has changed, so these lines write
        ' the same values again.
        dtRow.Item("ET") = 1 + (dtRow.Item("Z2") / 2) * 11 * 0.000001 * g_Sekkeidt.Rows(1).Item("t")
        ' E0CHU differs from E0 only through EECHU.
        dtRow.Item("E0CHU") = dtRow.Item("EECHU") * dtRow.Item("ED") * dtRow.Item("ET")

        '標準径間の暴風時における鉄塔施設による支配荷重(Sc)を求める。
        dtRow.Item("HSCHU") = g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("ZCHU") * dtRow.Item("E0CHU")
        ' HSCHU, HMCHU and HCHUTMAX repeat the HSSAKU formulas with the CHU values.
        dtRow.Item("HMCHU") = Math.Sqrt(1 + (4 * dtRow.Item("HSCHU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("HSCHU"))
        dtRow.Item("HCHUTMAX") = (dtRow.Item("WSCHU") + dtRow.Item("PCHU")) * dtRow.Item("HMCHU")

        '暴風時の水平張力Tmaxを求めることを目的として、無風時の電線張力を求める。
        dtRow.Item("WS11") = dtRow.Item("WS1")
        ' PT1 is the vertical part of PSAKU without the wind term. N1 = PT1 / WS1 feeds every sag
        ' point and clearance point below.
        dtRow.Item("PT1") = dtRow.Item("P1N") + dtRow.Item("P9N") + dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1")
        dtRow.Item("N1") = dtRow.Item("PT1") / dtRow.Item("WS11")

        ' Z2 and BB recompute the Z2 field and the ED value into locals. The L0 check above
        ' already keeps DD1 below 1.
        Z2 = 3 / (8 * g_Sekkeidt.Rows(1).Item("S") ^ 2 * Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        DD1 = g_Sekkeidt.Rows(1).Item("L0") / dtRow.Item("L3")
        BB = Math.Sqrt((1 + Z2 * DD1) / (1 - DD1))

        a = dtRow.Item("TMAX1") - dtRow.Item("TMAX0")
        ' DD divides the rise TMAX1 − TMAX0 by the area and by 10000. C applies the EE formula to
        ' it.
        DD = (a / g_Wiredt.Rows(0).Item("計算断面積")) / 10000
        C = (1 + Math.Sqrt(1 + (1 + Z2) * DD)) / 2
        t = 1 + Z2 / 2 * g_Sekkeidt.Rows(1).Item("t") * 11 * 0.000001
        ' C2 adds each factor's excess over 1 instead of multiplying the factors as E0 does. BB =
        ' 1.02, C = 1.01 and t = 1.001 give 1.031, where the product is 1.0312.
        C2 = 1 + (BB - 1) + (C - 1) + (t - 1)
        DD2 = g_Sekkeidt.Rows(1).Item("S") * C2       'Ｓ点新設電線長

        '懸垂曲線状の導線長を求める'
        Call mod_SenkeiKekkadtIni()
        ' The loop takes 20 evenly spaced points, K1 = 0.05 to 1.00. Rows are addressed as i − 1,
        ' which matches the row just added only if the table is empty after mod_SenkeiKekkadtIni.
        For i = 1 To 20

            g_SenkeiKekkadt_SI.Rows.Add()

            '径間中の点を求める’
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("K1") = i / 20     'ｘ１／Ｌ３
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("X1") = dtRow.Item("L3") * g_SenkeiKekkadt_SI.Rows(i - 1).Item("K1")  'ｘ１
            '懸垂曲線の方程式をもとめる'
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("M1") = 4 * (g_SenkeiKekkadt_SI.Rows(i - 1).Item("K1") - g_SenkeiKekkadt_SI.Rows(i - 1).Item("K1") ^ 2)
            ' M1 = 4(K1 − K1²) is 0 at the ends and 1 at mid-span. K1 = 0.25 gives 0.75, so FX =
            ' 0.75·S·L3, which is 2.25 for S = 0.03 and L3 = 100.
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("FX") = g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("L3") * g_SenkeiKekkadt_SI.Rows(i - 1).Item("M1")
            '径間中のcos（ｘ１／Ｌ３）を求める''
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("V1") = (1 + 2 * dtRow.Item("N1")) / Math.Sqrt(1 + 3 * (dtRow.Item("N1") + dtRow.Item("N1") ^ 2) * g_SenkeiKekkadt_SI.Rows(i - 1).Item("M1"))
            ' V1 is 1 when N1 is 0, and then FF equals FX. FF1 scales FF by E0.
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("FF") = g_SenkeiKekkadt_SI.Rows(i - 1).Item("V1") * g_SenkeiKekkadt_SI.Rows(i - 1).Item("FX")
            g_SenkeiKekkadt_SI.Rows(i - 1).Item("FF1") = g_SenkeiKekkadt_SI.Rows(i - 1).Item("FF") * dtRow.Item("E0")

        Next


        '2-3)．離隔の計算                                          
        '既設支持物に対する離隔の計算

        Call mod_RikakuKekkadtIni()

        ' Each g_KenKeidt row is one clearance point. KNO is its 1-based span number in g_Keidt,
        ' and LS, HS1 and HS2 enter C1.
        If g_intRikakuSu <> 0 Then
            For i = 1 To g_intRikakuSu
                g_RikakuKekkadt_SI.Rows.Add()
                '離隔点を求める
                g_RikakuKekkadt_SI.Rows(i - 1).Item("K2") = g_KenKeidt.Rows(i - 1).Item("LS") / g_Keidt.Rows(g_KenKeidt.Rows(i - 1).Item("KNO") - 1).Item("径間長L")
                '離隔点における懸垂曲線の方程式を求める。
                g_RikakuKekkadt_SI.Rows(i - 1).Item("M2") = 4 * (g_RikakuKekkadt_SI.Rows(i - 1).Item("K2") - g_RikakuKekkadt_SI.Rows(i - 1).Item("K2") ^ 2)
                ' K2 and FX2 use the length of the point's own span, not L3. E0 and N1 still come
                ' from the chosen longest span.
                g_RikakuKekkadt_SI.Rows(i - 1).Item("FX2") = g_Keidt.Rows(g_KenKeidt.Rows(i - 1).Item("KNO") - 1).Item("径間長L") * g_Sekkeidt.Rows(1).Item("S") * g_RikakuKekkadt_SI.Rows(i - 1).Item("M2")
                'ｃｏｓ（ｘ２／Ｌ３）を求める''
                g_RikakuKekkadt_SI.Rows(i - 1).Item("V2") = (1 + 2 * dtRow.Item("N1")) / Math.Sqrt(1 + 3 * (dtRow.Item("N1") + dtRow.Item("N1") ^ 2) * g_RikakuKekkadt_SI.Rows(i - 1).Item("M2"))
                g_RikakuKekkadt_SI.Rows(i - 1).Item("FF2") = g_RikakuKekkadt_SI.Rows(i - 1).Item("V2") * g_RikakuKekkadt_SI.Rows(i - 1).Item("FX2")
                g_RikakuKekkadt_SI.Rows(i - 1).Item("FF3") = dtRow.Item("E0") * g_RikakuKekkadt_SI.Rows(i - 1).Item("FF2")
                '離隔計算
                g_RikakuKekkadt_SI.Rows(i - 1).Item("C1") = g_KenKeidt.Rows(i - 1).Item("HS2") + (Math.Tan(g_Keidt.Rows(CInt(g_KenKeidt.Rows(i - 1).Item("KNO")) - 1).Item("仰角α") * Math.PI / 180) * g_KenKeidt.Rows(i - 1).Item("LS")) - g_KenKeidt.Rows(i - 1).Item("HS1") - g_RikakuKekkadt_SI.Rows(i - 1).Item("FF3")

                '離隔が確保できない場合''
                If g_RikakuKekkadt_SI.Rows(i - 1).Item("C1") < 0 Then
                    ' C1 = HS2 + tan(span angle)·LS − HS1 − FF3. The first point with C1 below 0
                    ' returns 2, and later points get no rows. Example: HS2 = 10 on a level span,
                    ' HS1 = 4 and FF3 = 7 give C1 = −1.
                    WireKeisanSI = 2

                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

                    Exit Function
                End If
            Next
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '2-4）．台風時における電線張力
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        dtRow.Item("WSSAKU") = dtRow.Item("WWSAKU") * dtRow.Item("L5")
        ' WSSAKU, W23N and NSAKU are recomputed from unchanged inputs, so they keep their
        ' accident-chain values.
        dtRow.Item("W23N") = 9.80665D * (g_Wiredt.Rows(1).Item("単位重量") + g_Wiredt.Rows(2).Item("単位重量")) * 0.001
        dtRow.Item("NSAKU") = dtRow.Item("PSAKU") / dtRow.Item("WSSAKU")
        ' OTANS = tan ARUFA1 + 4S(1 + NSAKU). OSITA holds its arctangent in degrees, and OTP
        ' converts back to radians for the sine. A level span with S = 0.05 and NSAKU = 1 gives
        ' OTANS = 0.4, OSITA ≈ 21.8 and a sine of 0.371.
        dtRow.Item("OTANS") = Math.Tan(dtRow.Item("ARUFA1")) + (4 * g_Sekkeidt.Rows(1).Item("S")) * (1 + dtRow.Item("NSAKU"))
        dtRow.Item("OSITA") = Math.Atan(dtRow.Item("OTANS")) * 180 / Math.PI
        ' L5 / 2 equals LK1, so OPT equals PT1.
        dtRow.Item("OPT") = dtRow.Item("P1N") + dtRow.Item("P8N") + dtRow.Item("P9N") + dtRow.Item("W23N") * dtRow.Item("L5") / 2
        dtRow.Item("OTP") = dtRow.Item("OPT") * Math.Sin(dtRow.Item("OSITA") * Math.PI / 180)
        dtRow.Item("OTU") = 0.05 * dtRow.Item("OPT")
        dtRow.Item("OFT") = 1.2 * g_Sekkeidt.Rows(1).Item("S") * dtRow.Item("L3")
        ' Since OFT = 1.2·S·L3, OTQ reduces to w·L3 / (9.6·S), where w is the converted weight of
        ' wire row 1. Example: w = 1, L3 = 100 and S = 0.05 give 208.3.
        dtRow.Item("OTQ") = 9.80665D * g_Wiredt.Rows(1).Item("単位重量") * 0.001 * dtRow.Item("L3") ^ 2 / (8 * dtRow.Item("OFT"))
        dtRow.Item("OHT") = 9.80665D * g_Wiredt.Rows(1).Item("単位重量") * 0.001 * g_Sekkeidt.Rows(1).Item("ht")
        ' OTT sums four parts: the angled load OTP, 5 percent of OPT, OTQ and OHT.
        dtRow.Item("OTT") = dtRow.Item("OTP") + dtRow.Item("OTU") + dtRow.Item("OTQ") + dtRow.Item("OHT")
        ' SFOE uses the break load of wire row 1, not row 0.
        dtRow.Item("SFOE") = g_Wiredt.Rows(1).Item("切断荷重_SI") / dtRow.Item("OTT")
        dtRow.Item("TSMAX1") = dtRow.Item("OTT")
        dtRow.Item("T3") = g_Wiredt.Rows(1).Item("切断荷重_SI")
        ' Only a ratio strictly below OukouAnzen fails here, whereas SF2 and SF6 also fail when
        ' equal.
        If dtRow.Item("SFOE") < g_Sekkeidt.Rows(1).Item("OukouAnzen") Then
            WireKeisanSI = 3

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        Else

            '-2-2)台風時の径間比率n(仮定K値)の計算

            '計算設定．「種類」選択欄から（1:１径間換算　2:２径間換算　3:3径間換算　4:10径間換算）を取得する.

            Select Case g_Sekkeidt.Rows(1).Item("N")
                ' K depends on N. N = 1 gives 1, N = 2 gives 0.98, N = 3 gives 0.922, and any
                ' other value, 4 included, gives 0.904.
                Case 1  '' "１径間換算(60m)":
                    dtRow.Item("K") = 1

                Case 2  '' "２径間換算(120m)":
                    dtRow.Item("K") = 0.98

                Case 3  '' "３径間換算(180m)":
                    dtRow.Item("K") = 0.922

                Case Else ' //"10径間換算(600m)"""
                    dtRow.Item("K") = 0.904

            End Select

            '2-3)．垂直張力                                        

            dtRow.Item("W1") = 9.80665D * g_Wiredt.Rows(2).Item("単位重量") * 0.001

            ' W1 comes from wire row 2. The N that picked K also divides the point loads, so N = 2
            ' splits P1N + P9N over 1.96.
            dtRow.Item("TNMAX") = dtRow.Item("W1") * g_Sekkeidt.Rows(1).Item("h") + (dtRow.Item("P1N") + dtRow.Item("P9N")) / (g_Sekkeidt.Rows(1).Item("N") * dtRow.Item("K")) + dtRow.Item("W1") * g_Sekkeidt.Rows(1).Item("ht")
            dtRow.Item("T5") = g_Wiredt.Rows(2).Item("切断荷重_SI")
            dtRow.Item("SF6") = g_Wiredt.Rows(2).Item("切断荷重_SI") / dtRow.Item("TNMAX")
            ' Both 4 and 6 continue to the PS line, so PS is filled whichever code is set.
            If (dtRow.Item("SF6") <= g_Sekkeidt.Rows(1).Item("MakiAnzen")) Then
                WireKeisanSI = 4
            Else
                WireKeisanSI = 6
            End If
            ' PS = (OTT − OTQ)·v / (60·η/100). With η = 80 the divisor is 48.
            dtRow.Item("PS") = (dtRow.Item("OTT") - dtRow.Item("OTQ")) * g_Sekkeidt.Rows(1).Item("v") / (60 * (g_Sekkeidt.Rows(1).Item("η") / 100))

        End If

        ' Only codes 4 and 6 reach this line.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Function
    '
    Public Function WireKeisanCGS(ByRef strMsg As String) As Integer
        Dim dtRow As DataRow
        Dim t, a, BB, DD1, DD2, DD As Double
        Dim C, C2 As Double
        Dim Z2 As Double
        Dim i As Integer   ' 汎用カウンタ
        WireKeisanCGS = 0

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        ' Uses the same longest-span selection into row 0. Both passes read the same g_Keidt rows,
        ' so they pick the same span.
        dtRow = g_RikakuResult.Rows(0)
        With g_RikakuResult
            .Rows(0).Item("NO1") = 1
            '正規化桁状態データ(1)設定
            .Rows(0).Item("L3") = g_Keidt.Rows(0).Item("径間長L")
            .Rows(0).Item("ARUFA") = g_Keidt.Rows(0).Item("仰角α")

            If g_intSakudoSu <> 1 Then
                For i = 1 To g_intSakudoSu - 1
                    '正規化桁状態データ(2~)設定
                    If g_Keidt.Rows(i).Item("径間長L") > .Rows(0).Item("L3") Then
                        dtRow.Item("L3") = g_Keidt.Rows(i).Item("径間長L")
                        dtRow.Item("ARUFA") = g_Keidt.Rows(i).Item("仰角α")
                        dtRow.Item("NO1") = i + 1
                    End If
                Next
            End If

        End With

        '計算開始

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '1. 既設電線の状態変化率の計算                         '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '状態変化率を求める。ただし状態変化率のアークタンジェントの
        'とりたらないものはアルファ1を0とおけばよい。
        dtRow.Item("ARUFA1") = Math.Abs(dtRow.Item("ARUFA") * Math.PI / 180)

        'また、次式により計算桁の仰角を用いない場合の径間長を求める

        'L4= L3/cosALFA1

        dtRow.Item("L4") = dtRow.Item("L3") / Math.Cos(dtRow.Item("ARUFA1"))

        'さらに、計算桁の勾配による径間長の補正率を求め、傾斜によら
        'ない場合の径間長（これをL5と置く）を求める。(補正率BETA)

        dtRow.Item("BETA") = 1 + 8 / 3 * g_Sekkeidt.Rows(0).Item("S") ^ 2 * (Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        ' BETA and L5 equal the SI values whenever rows 0 and 1 of g_Sekkeidt hold the same S.
        dtRow.Item("L5") = dtRow.Item("BETA") * dtRow.Item("L4")


        '単位重量及び水平張力の最大値を知らなければならない。
        'そのために、通電系数（これをFAI0で表す）を知る必要がある
        '通電系数の計算

        '既設電線の水平張力Ｔmax0の計算


        dtRow.Item("W1M") = g_Wiredt.Rows(0).Item("単位重量")
        ' W1M takes the unit weight as stored, without conversion.
        dtRow.Item("WS1") = dtRow.Item("W1M") * dtRow.Item("L5")
        dtRow.Item("FAI0") = (Math.Sqrt(1 + (4 * g_Sekkeidt.Rows(0).Item("S") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / 8) / g_Sekkeidt.Rows(0).Item("S")
        dtRow.Item("TMAX0") = dtRow.Item("FAI0") * dtRow.Item("WS1")

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '2．事故時における新設箇所（Ｓ点）の張力             ' 
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        dtRow.Item("WWSAKU") = Math.Sqrt(dtRow.Item("W1M") ^ 2 + (20.292352638260773 * g_Wiredt.Rows(0).Item("径") * 0.001) ^ 2)
        ' WWSAKU and WWCHU use this pass's own diameter coefficient.
        dtRow.Item("WWCHU") = Math.Sqrt((1.05 * dtRow.Item("W1M")) ^ 2 + ((20.292352638260773 * g_Wiredt.Rows(0).Item("径") * 0.001) ^ 2))
        dtRow.Item("P1N") = g_Sekkeidt.Rows(0).Item("P1")
        dtRow.Item("P9N") = g_Sekkeidt.Rows(0).Item("P3")
        dtRow.Item("P8N") = g_Sekkeidt.Rows(0).Item("P2")
        dtRow.Item("W23N") = g_Wiredt.Rows(1).Item("単位重量") + g_Wiredt.Rows(2).Item("単位重量")
        dtRow.Item("LK1") = dtRow.Item("L5") / 2
        ' WP1N is P1N times 0.001 here. PSAKU and PCHU weight the horizontal part with 16.9 and
        ' 22.0.
        dtRow.Item("WP1N") = dtRow.Item("P1N") * 0.001
        dtRow.Item("D23N") = 20.292352638260773 * (g_Wiredt.Rows(1).Item("径") + g_Wiredt.Rows(2).Item("径")) * 0.001
        dtRow.Item("PSAKU") = Math.Sqrt((dtRow.Item("P1N") + dtRow.Item("P9N") + dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1")) ^ 2 + ((16.9 * (dtRow.Item("WP1N") + g_Sekkeidt.Rows(0).Item("Ar")) + 22.0 * g_Sekkeidt.Rows(0).Item("Ah") + dtRow.Item("D23N") * dtRow.Item("LK1")) ^ 2))

        '事故時の氷雪厚さに対応する氷雪付着量を求める。

        dtRow.Item("IDK") = 1.05 * (1 + 0.6 * (g_Sekkeidt.Rows(0).Item("uv") / 60))
        dtRow.Item("PCHU") = Math.Sqrt(((dtRow.Item("IDK") * (dtRow.Item("P1N") + dtRow.Item("P9N"))) + 1.05 * (dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1"))) ^ 2 + ((16.9 * (dtRow.Item("WP1N") + g_Sekkeidt.Rows(0).Item("Ar")) + 22.0 * g_Sekkeidt.Rows(0).Item("Ah") + dtRow.Item("D23N") * dtRow.Item("LK1")) ^ 2))

        dtRow.Item("WSSAKU") = dtRow.Item("WWSAKU") * dtRow.Item("L5")
        dtRow.Item("TWSAKU") = dtRow.Item("WSSAKU") * dtRow.Item("FAI0")
        dtRow.Item("NSAKU") = dtRow.Item("PSAKU") / dtRow.Item("WSSAKU")
        dtRow.Item("ZSAKU") = (1 + dtRow.Item("NSAKU")) / Math.Sqrt(1 + 3 * dtRow.Item("NSAKU") + 3 * dtRow.Item("NSAKU") ^ 2)

        dtRow.Item("SSAKU") = g_Sekkeidt.Rows(0).Item("S") * dtRow.Item("ZSAKU")
        dtRow.Item("MSAKU") = Math.Sqrt(1 + (4 * dtRow.Item("SSAKU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("SSAKU"))
        dtRow.Item("TMAX1") = (dtRow.Item("WSSAKU") + dtRow.Item("PSAKU")) * dtRow.Item("MSAKU")

        '事故時の水平張力（新設電線）に関する弾性係数を求める。
        dtRow.Item("DELE") = (dtRow.Item("TMAX1") - dtRow.Item("TWSAKU")) / (g_Wiredt.Rows(0).Item("計算断面積") * g_Wiredt.Rows(0).Item("弾性係数_CGS") * 1000.0)
        ' DELE above divides by the area times the CGS modulus times 1000. Z2 has no unit factor,
        ' so it matches the SI value for the same S and angle.
        dtRow.Item("Z2") = 3 / (8 * g_Sekkeidt.Rows(0).Item("S") ^ 2 * Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        dtRow.Item("EE") = (1 + Math.Sqrt(1 + (1 + dtRow.Item("Z2")) * dtRow.Item("DELE"))) / 2

        '懸垂角の補正率を計算する。
        dtRow.Item("L6") = (g_Sekkeidt.Rows(0).Item("L0") / dtRow.Item("L3"))
        '径間減少量Ｌ０が過大で、算定式が成り立たない場合
        If dtRow.Item("L6") >= 1 Then
            ' Sets the same message and returns 0, as in the SI pass.
            strMsg = "離隔検討を続行できません。径間減少量L0を再検討してください。"

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        End If

        dtRow.Item("ED") = Math.Sqrt((1 + dtRow.Item("Z2") * dtRow.Item("L6")) / (1 - dtRow.Item("L6")))
        dtRow.Item("ET") = 1 + (dtRow.Item("Z2") / 2) * 11 * 0.000001 * g_Sekkeidt.Rows(0).Item("t")
        dtRow.Item("E0") = dtRow.Item("EE") * dtRow.Item("ED") * dtRow.Item("ET")

        '標準径間の事故時における鉄塔施設による支配荷重(Sa)を求める。
        dtRow.Item("HSSAKU") = g_Sekkeidt.Rows(0).Item("S") * dtRow.Item("ZSAKU") * dtRow.Item("E0")
        dtRow.Item("HMSAKU") = Math.Sqrt(1 + (4 * dtRow.Item("HSSAKU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("HSSAKU"))
        dtRow.Item("HSAKUTMAX") = (dtRow.Item("WSSAKU") + dtRow.Item("PSAKU")) * dtRow.Item("HMSAKU")
        ' T2 and SF2 both use the CGS break load of wire row 0 times 1000.
        dtRow.Item("T2") = g_Wiredt.Rows(0).Item("切断荷重_CGS") * 1000.0
        dtRow.Item("SF2") = (g_Wiredt.Rows(0).Item("切断荷重_CGS") * 1000.0) / dtRow.Item("HSAKUTMAX")

        ' As in the SI pass, equality with SyuAnzen returns 1.
        If dtRow.Item("SF2") <= g_Sekkeidt.Rows(0).Item("SyuAnzen") Then
            '鉄塔施設による支配荷重（Sa）により算出した電線張力が、
            '事故時安定率の場合

            WireKeisanCGS = 1

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '1-2）．切断作業時の合成荷重およびそれによる施設張力の空頂をZSCHU（S)点により算定
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        'ZCHU（s）を求める。

        'この計算は連続関数法微分方程式における二重数への変換計算を用いる

        '切断作業時の水平張力（新設電線）に関する弾性係数を求める
        dtRow.Item("WSCHU") = dtRow.Item("WWCHU") * dtRow.Item("L5")
        dtRow.Item("TWCHU") = dtRow.Item("WSCHU") * dtRow.Item("FAI0")
        dtRow.Item("NCHU") = dtRow.Item("PCHU") / dtRow.Item("WSCHU")
        dtRow.Item("ZCHU") = (1 + dtRow.Item("NCHU")) / Math.Sqrt(1 + 3 * dtRow.Item("NCHU") + 3 * dtRow.Item("NCHU") ^ 2)

        dtRow.Item("SCHU") = g_Sekkeidt.Rows(0).Item("S") * dtRow.Item("ZCHU")
        dtRow.Item("MCHU") = Math.Sqrt(1 + (4 * dtRow.Item("SCHU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("SCHU"))
        dtRow.Item("TCHU") = (dtRow.Item("WSCHU") + dtRow.Item("PCHU")) * dtRow.Item("MCHU")
        dtRow.Item("DELECHU") = (dtRow.Item("TCHU") - dtRow.Item("TWCHU")) / (g_Wiredt.Rows(0).Item("計算断面積") * g_Wiredt.Rows(0).Item("弾性係数_CGS") * 1000.0)
        dtRow.Item("EECHU") = (1 + Math.Sqrt(1 + (1 + dtRow.Item("Z2")) * dtRow.Item("DELECHU"))) / 2

        '切断作業時の懸垂角補正率を計算する
        dtRow.Item("ED") = Math.Sqrt((1 + dtRow.Item("Z2") * dtRow.Item("L6")) / (1 - dtRow.Item("L6")))
        dtRow.Item("ET") = 1 + (dtRow.Item("Z2") / 2) * 11 * 0.000001 * g_Sekkeidt.Rows(0).Item("t")
        dtRow.Item("E0CHU") = dtRow.Item("EECHU") * dtRow.Item("ED") * dtRow.Item("ET")

        '標準径間の暴風時における鉄塔施設による支配荷重(Sc)を求める。
        dtRow.Item("HSCHU") = g_Sekkeidt.Rows(0).Item("S") * dtRow.Item("ZCHU") * dtRow.Item("E0CHU")
        dtRow.Item("HMCHU") = Math.Sqrt(1 + (4 * dtRow.Item("HSCHU") + Math.Tan(dtRow.Item("ARUFA1"))) ^ 2) / (8 * dtRow.Item("HSCHU"))
        dtRow.Item("HCHUTMAX") = (dtRow.Item("WSCHU") + dtRow.Item("PCHU")) * dtRow.Item("HMCHU")

        '暴風時の水平張力Tmaxを求めることを目的として、無風時の電線張力を求める。
        dtRow.Item("WS11") = dtRow.Item("WS1")
        dtRow.Item("PT1") = dtRow.Item("P1N") + dtRow.Item("P9N") + dtRow.Item("P8N") + dtRow.Item("W23N") * dtRow.Item("LK1")
        dtRow.Item("N1") = dtRow.Item("PT1") / dtRow.Item("WS11")
        Z2 = 3 / (8 * g_Sekkeidt.Rows(0).Item("S") ^ 2 * Math.Cos(dtRow.Item("ARUFA1")) ^ 4)
        DD1 = g_Sekkeidt.Rows(0).Item("L0") / dtRow.Item("L3")
        BB = Math.Sqrt((1 + Z2 * DD1) / (1 - DD1))
        a = dtRow.Item("TMAX1") - dtRow.Item("TMAX0")
        ' DD divides by 10000 here too.
        DD = (a / g_Wiredt.Rows(0).Item("計算断面積")) / 10000
        C = (1 + Math.Sqrt(1 + (1 + Z2) * DD)) / 2
        t = 1 + Z2 / 2 * g_Sekkeidt.Rows(0).Item("t") * 11 * 0.000001
        C2 = 1 + (BB - 1) + (C - 1) + (t - 1)
        DD2 = g_Sekkeidt.Rows(0).Item("S") * C2 'Ｓ点新設電線長

        '懸垂曲線状の導線長を求める'
        Call mod_SenkeiKekkaCGSIni()
        ' Builds the same 20-point sag table as the SI pass, into g_SenkeiKekkadt_CGS. It relies
        ' on the table being empty after mod_SenkeiKekkaCGSIni.
        For i = 1 To 20

            g_SenkeiKekkadt_CGS.Rows.Add()

            '径間中の点を求める’
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("K1") = i / 20     'ｘ１／Ｌ３
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("X1") = dtRow.Item("L3") * g_SenkeiKekkadt_CGS.Rows(i - 1).Item("K1")  'ｘ１
            '懸垂曲線の方程式をもとめる'
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("M1") = 4 * (g_SenkeiKekkadt_CGS.Rows(i - 1).Item("K1") - g_SenkeiKekkadt_CGS.Rows(i - 1).Item("K1") ^ 2)
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("FX") = g_Sekkeidt.Rows(0).Item("S") * dtRow.Item("L3") * g_SenkeiKekkadt_CGS.Rows(i - 1).Item("M1")
            '径間中のcos（ｘ１／Ｌ３）を求める''
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("V1") = (1 + 2 * dtRow.Item("N1")) / Math.Sqrt(1 + 3 * (dtRow.Item("N1") + dtRow.Item("N1") ^ 2) * g_SenkeiKekkadt_CGS.Rows(i - 1).Item("M1"))
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("FF") = g_SenkeiKekkadt_CGS.Rows(i - 1).Item("V1") * g_SenkeiKekkadt_CGS.Rows(i - 1).Item("FX")
            g_SenkeiKekkadt_CGS.Rows(i - 1).Item("FF1") = g_SenkeiKekkadt_CGS.Rows(i - 1).Item("FF") * dtRow.Item("E0")

        Next

        '2-3)．離隔の計算                                          
        '既設支持物に対する離隔の計算

        Call mod_RikakuKekkaCGSIni()

        ' The clearance points come from the same g_KenKeidt rows as the SI pass, so only FF3
        ' differs between the two passes.
        If g_intRikakuSu <> 0 Then
            For i = 1 To g_intRikakuSu
                g_RikakuKekkadt_CGS.Rows.Add()
                '離隔点を求める
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("K2") = g_KenKeidt.Rows(i - 1).Item("LS") / g_Keidt.Rows(g_KenKeidt.Rows(i - 1).Item("KNO") - 1).Item("径間長L")
                '離隔点における懸垂曲線の方程式を求める。
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("M2") = 4 * (g_RikakuKekkadt_CGS.Rows(i - 1).Item("K2") - g_RikakuKekkadt_CGS.Rows(i - 1).Item("K2") ^ 2)
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("FX2") = g_Keidt.Rows(g_KenKeidt.Rows(i - 1).Item("KNO") - 1).Item("径間長L") * g_Sekkeidt.Rows(0).Item("S") * g_RikakuKekkadt_CGS.Rows(i - 1).Item("M2")
                'ｃｏｓ（ｘ２／Ｌ３）を求める''
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("V2") = (1 + 2 * dtRow.Item("N1")) / Math.Sqrt(1 + 3 * (dtRow.Item("N1") + dtRow.Item("N1") ^ 2) * g_RikakuKekkadt_CGS.Rows(i - 1).Item("M2"))
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("FF2") = g_RikakuKekkadt_CGS.Rows(i - 1).Item("V2") * g_RikakuKekkadt_CGS.Rows(i - 1).Item("FX2")
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("FF3") = dtRow.Item("E0") * g_RikakuKekkadt_CGS.Rows(i - 1).Item("FF2")
                '離隔計算
                g_RikakuKekkadt_CGS.Rows(i - 1).Item("C1") = g_KenKeidt.Rows(i - 1).Item("HS2") + (Math.Tan(g_Keidt.Rows(CInt(g_KenKeidt.Rows(i - 1).Item("KNO")) - 1).Item("仰角α") * Math.PI / 180) * g_KenKeidt.Rows(i - 1).Item("LS")) - g_KenKeidt.Rows(i - 1).Item("HS1") - g_RikakuKekkadt_CGS.Rows(i - 1).Item("FF3")


                '離隔が確保できない場合''
                If g_RikakuKekkadt_CGS.Rows(i - 1).Item("C1") < 0 Then
                    ' The first negative C1 returns 2 and stops adding rows.
                    WireKeisanCGS = 2

                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

                    Exit Function
                End If
            Next
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '2-4）．台風時における電線張力
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        dtRow.Item("WSSAKU") = dtRow.Item("WWSAKU") * dtRow.Item("L5")
        ' W23N is the unconverted sum of the weights of wire rows 1 and 2.
        dtRow.Item("W23N") = g_Wiredt.Rows(1).Item("単位重量") + g_Wiredt.Rows(2).Item("単位重量")
        dtRow.Item("NSAKU") = dtRow.Item("PSAKU") / dtRow.Item("WSSAKU")

        dtRow.Item("OTANS") = Math.Tan(dtRow.Item("ARUFA1")) + (4 * g_Sekkeidt.Rows(0).Item("S")) * (1 + dtRow.Item("NSAKU"))

        dtRow.Item("OSITA") = Math.Atan(dtRow.Item("OTANS")) * 180 / Math.PI

        dtRow.Item("OPT") = dtRow.Item("P1N") + dtRow.Item("P8N") + dtRow.Item("P9N") + dtRow.Item("W23N") * dtRow.Item("L5") / 2

        dtRow.Item("OTP") = dtRow.Item("OPT") * Math.Sin((dtRow.Item("OSITA") * Math.PI) / 180)

        dtRow.Item("OTU") = 0.05 * dtRow.Item("OPT")

        dtRow.Item("OFT") = (1.2 * g_Sekkeidt.Rows(0).Item("S")) * (dtRow.Item("L3"))

        ' OTQ and OHT use the unconverted weight of wire row 1.
        dtRow.Item("OTQ") = g_Wiredt.Rows(1).Item("単位重量") * dtRow.Item("L3") ^ 2 / (8 * dtRow.Item("OFT"))
        dtRow.Item("OHT") = g_Wiredt.Rows(1).Item("単位重量") * g_Sekkeidt.Rows(0).Item("ht")
        dtRow.Item("OTT") = dtRow.Item("OTP") + dtRow.Item("OTU") + dtRow.Item("OTQ") + dtRow.Item("OHT")
        dtRow.Item("SFOE") = (g_Wiredt.Rows(1).Item("切断荷重_CGS") * 1000.0) / dtRow.Item("OTT")
        dtRow.Item("TSMAX1") = dtRow.Item("OTT")
        dtRow.Item("T3") = g_Wiredt.Rows(1).Item("切断荷重_CGS") * 1000.0
        ' As in the SI pass, only a ratio strictly below OukouAnzen fails.
        If dtRow.Item("SFOE") < g_Sekkeidt.Rows(0).Item("OukouAnzen") Then
            WireKeisanCGS = 3

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

            Exit Function
        Else

            '-2-2)台風時の径間比率n(仮定K値)の計算

            '計算設定．「種類」選択欄から（1:１径間換算　2:２径間換算　3:3径間換算　4:10径間換算）を取得する.

            Select Case g_Sekkeidt.Rows(0).Item("N")
                ' Uses the same N-to-K mapping as the SI pass.
                Case 1  '' "１径間換算(60m)":
                    dtRow.Item("K") = 1

                Case 2 '' "２径間換算(120m)":
                    dtRow.Item("K") = 0.98

                Case 3  '' "３径間換算(180m)":
                    dtRow.Item("K") = 0.922

                Case Else ' //"10径間換算(600m)"""
                    dtRow.Item("K") = 0.904

            End Select

            '2-3)．垂直張力(電線張力)                                        

            dtRow.Item("W1") = g_Wiredt.Rows(2).Item("単位重量")

            ' TNMAX uses the same formula as the SI pass, with the unconverted weight of wire row
            ' 2.
            dtRow.Item("TNMAX") = (dtRow.Item("W1") * g_Sekkeidt.Rows(0).Item("h")) + ((dtRow.Item("P1N") + dtRow.Item("P9N")) / (g_Sekkeidt.Rows(0).Item("N") * dtRow.Item("K"))) + (dtRow.Item("W1") * g_Sekkeidt.Rows(0).Item("ht"))
            dtRow.Item("T5") = (g_Wiredt.Rows(2).Item("切断荷重_CGS")) * 1000.0
            dtRow.Item("SF6") = ((g_Wiredt.Rows(2).Item("切断荷重_CGS")) * 1000.0) / dtRow.Item("TNMAX")


            ' Both results continue to PS.
            If dtRow.Item("SF6") <= g_Sekkeidt.Rows(0).Item("MakiAnzen") Then
                WireKeisanCGS = 4
            Else
                WireKeisanCGS = 6
            End If

            ' The divisor here is 4500·η/100, so η = 80 gives 3600.
            dtRow.Item("PS") = ((dtRow.Item("OTT") - dtRow.Item("OTQ")) * g_Sekkeidt.Rows(0).Item("v")) / (4500 * (g_Sekkeidt.Rows(0).Item("η") / 100))

        End If

        ' Only codes 4 and 6 reach this line.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Function
End Module
