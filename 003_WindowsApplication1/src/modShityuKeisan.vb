Module modShityuKeisan
    ''' <summary>
    ''' Computes the SI results into g_sShityuKekkaSI from the second row of g_RikakuResult_s and
    ''' g_Sekkeidt_s, the three wire rows of g_Wiredt_s and the inputs in g_sShityuJoken. Each step
    ''' reads fields set by earlier steps, so the order of the assignments matters.
    ''' </summary>
    Sub ShityuKeisanSI()
        Dim drRK1S, drSDTS1 As System.Data.DataRow
        drRK1S = g_RikakuResult_s.Rows(1)
        ' Index 1 is used for the SI result and design rows; ShityuKeisanCGS reads index 0 of the
        ' same tables.
        drSDTS1 = g_Sekkeidt_s.Rows(1)
        '2013.3.6 追加  水平力T1max,および上下間隔の最大値の取得
        g_sShityuKekkaSI.HTTMAX = (drRK1S.Item("WS1") + drRK1S.Item("PCHU")) / (8 * drRK1S.Item("HSCHU"))

        ' WBM is the root-sum-square of the vertical load W1M and a horizontal term that is
        ' proportional to the row-0 diameter scaled by 0.001.
        g_sShityuKekkaSI.WBM = Math.Sqrt((drRK1S("W1M") ^ 2) + (2.35 * g_Wiredt_s.Rows(0)("径") * 0.001) ^ 2)
        ' ARUFA1 goes straight into Math.Tan and Math.Cos, so it must be in radians. S and
        ' Cos(ARUFA1) must be non-zero because they are divisors.
        g_sShityuKekkaSI.TB1 = (g_sShityuKekkaSI.WBM * drRK1S("L3")) * Math.Sqrt(1 + ((4 * drSDTS1("S") + Math.Tan(drRK1S("ARUFA1"))) ^ 2)) / (8 * drSDTS1("S") * Math.Cos(drRK1S("ARUFA1")))
        ' DELEB is the excess of TB1 over TMAX0, divided by cross-section area times modulus, and
        ' feeds EEB. A negative excess lowers EEB.
        g_sShityuKekkaSI.DELEB = (g_sShityuKekkaSI.TB1 - drRK1S("TMAX0")) / (g_Wiredt_s.Rows(0)("計算断面積") * g_Wiredt_s.Rows(0)("弾性係数_SI"))
        ' When DELEB is 0, EEB = (1 + Sqrt(1)) / 2 = 1, and HBB takes the same form as HBBE and
        ' HBBM, which use a literal factor of 1. A DELEB that is negative enough makes the inner
        ' square root NaN.
        g_sShityuKekkaSI.EEB = (1 + Math.Sqrt(1 + (1 + 3 / (8 * (drSDTS1("S") ^ 2) * (Math.Cos(drRK1S("ARUFA1")) ^ 4))) * g_sShityuKekkaSI.DELEB)) / 2

        g_sShityuKekkaSI.HBB = (g_sShityuKekkaSI.WBM * drRK1S("L3")) / (8 * drSDTS1("S") * g_sShityuKekkaSI.EEB * Math.Cos(drRK1S("ARUFA1")))
        ' The slope factor Sqrt(1 + (4S + Tan α)^2) matches the one in TB1, so HBTMAX equals TB1
        ' rescaled by 1/EEB.
        g_sShityuKekkaSI.HBTMAX = g_sShityuKekkaSI.HBB * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1S("ARUFA1"))) ^ 2)
        '架渉線
        g_sShityuKekkaSI.WBEM = Math.Sqrt((9.80665D * g_Wiredt_s.Rows(1)("単位重量") * 0.001) ^ 2 + (2.35 * g_Wiredt_s.Rows(1)("径") * 0.001) ^ 2)
        ' WBEM for wire row 1 converts 単位重量 with 9.80665 and 0.001 before combining it with the
        ' diameter term. Its horizontal tension uses no EEB correction.
        g_sShityuKekkaSI.HBBE = (g_sShityuKekkaSI.WBEM * drRK1S("L3")) / (8 * drSDTS1("S") * 1 * Math.Cos(drRK1S("ARUFA1")))
        g_sShityuKekkaSI.HBETMAX = g_sShityuKekkaSI.HBBE * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1S("ARUFA1"))) ^ 2)
        'メッセ単独
        g_sShityuKekkaSI.WBMM = Math.Sqrt((9.80665D * g_Wiredt_s.Rows(2)("単位重量") * 0.001) ^ 2 + (2.35 * g_Wiredt_s.Rows(2)("径") * 0.001) ^ 2)
        ' Row 2 follows the same pattern as row 1.
        g_sShityuKekkaSI.HBBM = (g_sShityuKekkaSI.WBMM * drRK1S("L3")) / (8 * drSDTS1("S") * 1 * Math.Cos(drRK1S("ARUFA1")))
        g_sShityuKekkaSI.HBMTMAX = g_sShityuKekkaSI.HBBM * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1S("ArUFA1"))) ^ 2)
        '上下間隔
        g_sShityuKekkaSI.SVS1 = (drRK1S("PCHU") * 1) / 2 + (g_sShityuJoken.SSW + g_sShityuJoken.SSO) * drRK1S("W1M") / 2 + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * g_sShityuKekkaSI.HTTMAX)
        ' Angles are converted from radians to degrees here and back to radians before each Sin or
        ' Cos. PCHU is multiplied by 0, so it adds nothing to SFAIS1, while SFAIS2 includes it in
        ' full.
        g_sShityuKekkaSI.SFAIS1 = Math.Atan((drRK1S("PCHU") * 0 + g_sShityuJoken.SSW * drRK1S("W1M")) / (2 * g_sShityuKekkaSI.HTTMAX) + g_sShityuJoken.SHW / g_sShityuJoken.SSW) * 180 / 3.1415926535897936

        g_sShityuKekkaSI.SFAIS2 = Math.Atan((drRK1S("PCHU") * 1 + g_sShityuJoken.SSO * drRK1S("W1M")) / (2 * g_sShityuKekkaSI.HTTMAX) + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * 180 / 3.1415926535897936
        ' SVS2 and SVS3 project OTT and TNMAX onto the vertical through the sines of both side
        ' angles.
        g_sShityuKekkaSI.SVS2 = drRK1S("OTT") * (Math.Sin(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) + Math.Sin(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180))
        g_sShityuKekkaSI.SVS3 = drRK1S("TNMAX") * (Math.Sin(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) + Math.Sin(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180))
        ' SVS2 is doubled, matching 2·OTT in SSIGH and 2·HBBE in SVSB and SSIGHB.
        g_sShityuKekkaSI.SVS = g_sShityuKekkaSI.SVS1 + 2 * g_sShityuKekkaSI.SVS2 + g_sShityuKekkaSI.SVS3
        '支線時 上下間隔
        g_sShityuKekkaSI.SVSB = ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) * (drRK1S("W1M") + drRK1S("W23N"))) / 2 + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * (g_sShityuKekkaSI.HBB + 2 * g_sShityuKekkaSI.HBBE + g_sShityuKekkaSI.HBBM))

        ' Only SS values 1 and 2 compute anything. Any other value leaves SHYSE and SHYSC holding
        ' whatever an earlier call stored in these module-wide results.
        Select Case g_sShityuJoken.SS
            Case 1
                g_sShityuKekkaSI.SFAIS11 = Math.Atan(g_sShityuJoken.SHW / g_sShityuJoken.SSW) * 180 / 3.1415926535897936
                ' SFAIS11 is the side angle from SHW/SSW alone, with no load term.
                g_sShityuKekkaSI.SHYSE = drRK1S("HCHUTMAX") * Math.Abs(Math.Cos(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180) - Math.Cos(g_sShityuKekkaSI.SFAIS11 * 3.1415926535897936 / 180))
            Case 2
                ' Sqrt of a square is the absolute cosine difference, as with Math.Abs in case 1.
                g_sShityuKekkaSI.SHYSC = 0.2 * g_sShityuKekkaSI.SVS1 + (drRK1S("OTT") + drRK1S("TNMAX")) * Math.Sqrt((Math.Cos(g_sShityuKekkaSI.SFAIS1 * 3.1415926535897936 / 180) - Math.Cos(g_sShityuKekkaSI.SFAIS2 * 3.1415926535897936 / 180)) ^ 2)
        End Select
        '支持物面圧
        g_sShityuKekkaSI.SSIGH = g_sShityuKekkaSI.HTTMAX + (2 * drRK1S("OTT")) + drRK1S("TNMAX")
        '風圧による並回線荷重直角方向
        g_sShityuKekkaSI.SSIGW = 0.199 * (g_Wiredt_s.Rows(0)("径") + 2 * g_Wiredt_s.Rows(1)("径") + g_Wiredt_s.Rows(2)("径")) * 0.001
        ' SSITA is in degrees and is halved before conversion. For SSITA = 60, Sin(30°) = 0.5, so
        ' the first term equals SSIGH; the second term adds half the total span times SSIGW.
        g_sShityuKekkaSI.SHX = 2 * g_sShityuKekkaSI.SSIGH * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2) * g_sShityuKekkaSI.SSIGW
        '各線時荷重
        '直角方向
        g_sShityuKekkaSI.SSIGHB = g_sShityuKekkaSI.HBB + 2 * g_sShityuKekkaSI.HBBE + g_sShityuKekkaSI.HBBM

        ' For SSW + SSO = 250, SEK1 = 0.35 + 0.224 = 0.574, which is kept. For 100 it is 0.91, and
        ' for 2000 it is 0.378; both fall outside the range and are replaced by 1.
        g_sShityuKekkaSI.SEK1 = 0.35 + 56 / (g_sShityuJoken.SSW + g_sShityuJoken.SSO)
        ' 0.63 itself is kept, since only values strictly above it are replaced. A total span of
        ' 200 gives exactly 0.63.
        If g_sShityuKekkaSI.SEK1 < 0.39 Or g_sShityuKekkaSI.SEK1 > 0.63 Then
            g_sShityuKekkaSI.SEK = 1
        Else
            g_sShityuKekkaSI.SEK = g_sShityuKekkaSI.SEK1
        End If
        '風圧による並回線荷重直角方向
        g_sShityuKekkaSI.SSIGWB = 2.35 * g_sShityuKekkaSI.SEK * (g_Wiredt_s.Rows(0)("径") + 2 * g_Wiredt_s.Rows(1)("径") + g_Wiredt_s.Rows(2)("径")) * 0.001
        ' SHXB mirrors SHX but uses the per-wire horizontal tensions SSIGHB and the SEK-scaled
        ' wind term SSIGWB.
        g_sShityuKekkaSI.SHXB = 2 * g_sShityuKekkaSI.SSIGHB * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2) * g_sShityuKekkaSI.SSIGWB
    End Sub

    ''' <summary>
    ''' Same sequence of steps as ShityuKeisanSI, written into g_sshityukekkaCGS from row 0 of the
    ''' result and design tables.
    ''' </summary>
    Sub ShityuKeisanCGS()
        Dim drRK1, drSDTS1 As System.Data.DataRow
        drRK1 = g_RikakuResult_s.Rows(0)
        ' The three wire rows of g_Wiredt_s are shared with the SI method; only the unit-dependent
        ' columns and constants differ.
        drSDTS1 = g_Sekkeidt_s.Rows(0)
        '2013.3.6 追加  水平力T1max,および上下間隔の最大値の取得
        g_sshityukekkaCGS.HTTMAX = (drRK1.Item("WS1") + drRK1.Item("PCHU")) / (8 * drRK1.Item("HSCHU"))

        ' The diameter term uses 240 here instead of the SI method's 2.35.
        g_sshityukekkaCGS.WBM = Math.Sqrt((drRK1("W1M") ^ 2) + (240 * g_Wiredt_s.Rows(0)("径") * 0.001) ^ 2)
        g_sshityukekkaCGS.TB1 = (g_sshityukekkaCGS.WBM * drRK1("L3")) * Math.Sqrt(1 + ((4 * drSDTS1("S") + Math.Tan(drRK1("ARUFA1"))) ^ 2)) / (8 * drSDTS1("S") * Math.Cos(drRK1("ARUFA1")))
        ' 弾性係数_CGS is multiplied by 1000 before use, unlike 弾性係数_SI in the SI method.
        g_sshityukekkaCGS.DELEB = (g_sshityukekkaCGS.TB1 - drRK1("TMAX0")) / (g_Wiredt_s.Rows(0)("計算断面積") * (g_Wiredt_s.Rows(0)("弾性係数_CGS") * 1000.0)) '2015.6.2張力の単位を愛K1000で割る
        g_sshityukekkaCGS.EEB = (1 + Math.Sqrt(1 + (1 + 3 / (8 * (drSDTS1("S") ^ 2) * (Math.Cos(drRK1("ARUFA1")) ^ 4))) * g_sshityukekkaCGS.DELEB)) / 2
        g_sshityukekkaCGS.HBB = (g_sshityukekkaCGS.WBM * drRK1("L3")) / (8 * drSDTS1("S") * g_sshityukekkaCGS.EEB * Math.Cos(drRK1("ARUFA1")))
        g_sshityukekkaCGS.HBTMAX = g_sshityukekkaCGS.HBB * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1("ARUFA1"))) ^ 2)
        '架渉線
        g_sshityukekkaCGS.WBEM = Math.Sqrt((g_Wiredt_s.Rows(1)("単位重量") ^ 2) + (240 * g_Wiredt_s.Rows(1)("径") * 0.001) ^ 2)
        ' WBEM uses 単位重量 as stored, without the 9.80665·0.001 conversion applied in the SI method.
        g_sshityukekkaCGS.HBBE = (g_sshityukekkaCGS.WBEM * drRK1("L3")) / (8 * drSDTS1("S") * 1 * Math.Cos(drRK1("ARUFA1")))
        g_sshityukekkaCGS.HBETMAX = g_sshityukekkaCGS.HBBE * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1("ARUFA1"))) ^ 2)
        'メッセ単独
        g_sshityukekkaCGS.WBMM = Math.Sqrt((g_Wiredt_s.Rows(2)("単位重量") ^ 2) + (240 * g_Wiredt_s.Rows(2)("径") * 0.001) ^ 2)
        g_sshityukekkaCGS.HBBM = (g_sshityukekkaCGS.WBMM * drRK1("L3")) / (8 * drSDTS1("S") * 1 * Math.Cos(drRK1("ARUFA1")))
        g_sshityukekkaCGS.HBMTMAX = g_sshityukekkaCGS.HBBM * Math.Sqrt(1 + ((4 * drSDTS1("S")) + Math.Tan(drRK1("ARUFA1"))) ^ 2)
        '上下間隔
        g_sshityukekkaCGS.SVS1 = (drRK1("PCHU") * 1) / 2 + (g_sShityuJoken.SSW + g_sShityuJoken.SSO) * drRK1("W1M") / 2 + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * g_sshityukekkaCGS.HTTMAX)
        g_sshityukekkaCGS.SFAIS1 = Math.Atan((drRK1("PCHU") * 0 + g_sShityuJoken.SSW * drRK1("W1M")) / (2 * g_sshityukekkaCGS.HTTMAX) + g_sShityuJoken.SHW / g_sShityuJoken.SSW) * 180 / 3.1415926535897936
        ' As in the SI method, PCHU enters SFAIS2 but not SFAIS1.
        g_sshityukekkaCGS.SFAIS2 = Math.Atan((drRK1("PCHU") * 1 + g_sShityuJoken.SSO * drRK1("W1M")) / (2 * g_sshityukekkaCGS.HTTMAX) + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * 180 / 3.1415926535897936
        g_sshityukekkaCGS.SVS2 = drRK1("OTT") * (Math.Sin(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) + Math.Sin(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180))
        g_sshityukekkaCGS.SVS3 = drRK1("TNMAX") * (Math.Sin(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) + Math.Sin(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180))
        g_sshityukekkaCGS.SVS = g_sshityukekkaCGS.SVS1 + 2 * g_sshityukekkaCGS.SVS2 + g_sshityukekkaCGS.SVS3
        '支線時 上下間隔
        g_sshityukekkaCGS.SVSB = ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) * (drRK1("W1M") + drRK1("W23N"))) / 2 + ((g_sShityuJoken.SHW / g_sShityuJoken.SSW + g_sShityuJoken.SHO / g_sShityuJoken.SSO) * (g_sshityukekkaCGS.HBB + 2 * g_sshityukekkaCGS.HBBE + g_sshityukekkaCGS.HBBM))
        Select Case g_sShityuJoken.SS
            Case 1
                g_sshityukekkaCGS.SFAIS11 = Math.Atan(g_sShityuJoken.SHW / g_sShityuJoken.SSW) * 180 / 3.1415926535897936
                ' Case 1 uses the absolute cosine difference between SFAIS2 and the no-load angle
                ' SFAIS11.
                g_sshityukekkaCGS.SHYSE = drRK1("HCHUTMAX") * Math.Abs(Math.Cos(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180) - Math.Cos(g_sshityukekkaCGS.SFAIS11 * 3.1415926535897936 / 180))
            Case 2
                g_sshityukekkaCGS.SHYSC = 0.2 * g_sshityukekkaCGS.SVS1 + (drRK1("OTT") + drRK1("TNMAX")) * Math.Sqrt((Math.Cos(g_sshityukekkaCGS.SFAIS1 * 3.1415926535897936 / 180) - Math.Cos(g_sshityukekkaCGS.SFAIS2 * 3.1415926535897936 / 180)) ^ 2)
        End Select
        '支持物面圧
        g_sshityukekkaCGS.SSIGH = g_sshityukekkaCGS.HTTMAX + (2 * drRK1("OTT")) + drRK1("TNMAX")
        '風圧による並回線荷重直角方向
        g_sshityukekkaCGS.SSIGW = 20.3 * (g_Wiredt_s.Rows(0)("径") + 2 * g_Wiredt_s.Rows(1)("径") + g_Wiredt_s.Rows(2)("径")) * 0.001
        ' The SSIGW on the line above uses 20.3 instead of 0.199; the rest of the combination
        ' matches SHX in the SI method.
        g_sshityukekkaCGS.SHX = 2 * g_sshityukekkaCGS.SSIGH * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2) * g_sshityukekkaCGS.SSIGW
        '各線時荷重
        '直角方向
        g_sshityukekkaCGS.SSIGHB = g_sshityukekkaCGS.HBB + 2 * g_sshityukekkaCGS.HBBE + g_sshityukekkaCGS.HBBM
        ' The SEK1 clamp is identical in both unit systems because it depends only on span
        ' lengths.
        g_sshityukekkaCGS.SEK1 = 0.35 + 56 / (g_sShityuJoken.SSW + g_sShityuJoken.SSO)
        If g_sshityukekkaCGS.SEK1 < 0.39 Or g_sshityukekkaCGS.SEK1 > 0.63 Then
            g_sshityukekkaCGS.SEK = 1
        Else
            g_sshityukekkaCGS.SEK = g_sshityukekkaCGS.SEK1
        End If
        '風圧による並回線荷重直角方向
        g_sshityukekkaCGS.SSIGWB = (240 * g_sshityukekkaCGS.SEK) * (g_Wiredt_s.Rows(0)("径") + 2 * g_Wiredt_s.Rows(1)("径") + g_Wiredt_s.Rows(2)("径")) * 0.001
        ' SSIGWB scales the diameter sum by 240·SEK, so with SEK = 1 the coefficient is 240.
        g_sshityukekkaCGS.SHXB = 2 * g_sshityukekkaCGS.SSIGHB * Math.Sin(g_sShityuJoken.SSITA / 2 * 3.1415926535897936 / 180) + ((g_sShityuJoken.SSW + g_sShityuJoken.SSO) / 2) * g_sshityukekkaCGS.SSIGWB
    End Sub

End Module
