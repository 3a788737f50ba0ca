' Fills the detail section of an ActiveReports report with the inputs and results of a foundation
' check, in one of two unit systems. Detail_Format runs when the Detail section formats and
' branches on TaniFlg, which TaniServe copies from the caller, so TaniServe has to be called
' before the report runs for the chosen units to take effect. When TaniFlg is True, most numbers
' come from sKisakuCon_SI, labels read kN and the conversion lines are shown. Otherwise all
' numbers come from sKisakuCon_CGS, labels read tf and a set of γ and water controls is hidden.
' Both branches fill the same controls in the same order, differing in source object, decimal
' places and label text.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActReptCon_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Each Text is built with VB Format, where 0 forces a digit and # adds one only when needed,
    ''' so "##0.00" turns 0.456 into "0.46" and 12.3 into "12.30". No value is checked here, so the
    ''' fields of sKisakuCon_SI and sKisakuCon_CGS must already hold computed results before the
    ''' section formats.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' この記述によりすべてのコントロールに対する書式設定イベントが作成されます。 

        If TaniFlg = True Then          'TaniFlg  T=>SI  F=CGS

            'γe
            SF_γe.Text = Format(sKisakuCon_CGS.GAE, "###0.00")
            ' In the SI branch the γe value is still read from sKisakuCon_CGS, and the conversion
            ' line beside it is made visible.
            SF_γe_Henkan.Visible = True     ' 換算式を表示
            SF_γe_Tani.Text = "(kN/m  ) )"

            'γc
            G_γc.Text = Format(sKisakuCon_CGS.GAC, "###0.00")
            G_γc_Henkan.Visible = True     ' 換算式を表示
            G_γc_Tani.Text = "(kN/m  ) )"

            'Vc_Coment
            'Vc中のt2の注書き
            If sKisakuCon_SI.H1 < sKisakuCon_SI.T2 Then
                ' The note picks what stands for t2. When H1 is below T2 (H1 = 1.5, T2 = 2.0) it
                ' reads t2 = h1, otherwise (H1 = 2.5) it reads t2 = t. Only the text changes; the
                ' T22 value shown in Vc3 is printed as given.
                Vc_coment.Text = "ここでt  は基礎体の土中部分の厚さで t  = h1 とする。"
            Else
                Vc_coment.Text = "ここでt  は基礎体の土中部分の厚さで t  = t とする。"
            End If

            'hwComent
            'hwの注書き
            If (sKisakuCon_SI.H1 - sKisakuCon_SI.HW) < sKisakuCon_SI.T2 Then
                ' There are three cases, from H1 - HW against T2. With H1 = 2.0, T2 = 2.0 and HW =
                ' 0.5, the result 1.5 is below T2 and not negative, so hw = h1 - Hw. HW = 2.5
                ' gives -0.5, so hw = 0. HW = 0 gives 2.0, which is not below T2, so hw = t. A
                ' difference of exactly 0 falls into the first case.
                If (sKisakuCon_SI.H1 - sKisakuCon_SI.HW) >= 0 Then
                    hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = h1 - Hw とする。"
                Else
                    hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = 0 とする。"
                End If
            Else
                hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = t とする。"
            End If

            '判定検討　Ve　　
            Ve1.Text = Format(sKisakuCon_SI.H1, "##0.00")
            ' B1, B2 and H1 each fill two controls here, so a change of format has to be made in
            ' both places.
            Ve2.Text = Format(sKisakuCon_SI.B1, "##0.00")
            Ve3.Text = Format(sKisakuCon_SI.B2, "##0.00")
            Ve4.Text = Format(sKisakuCon_SI.B1, "##0.00")
            Ve5.Text = Format(sKisakuCon_SI.B2, "##0.00")
            Ve6.Text = Format(sKisakuCon_SI.H1, "##0.00")
            '単位
            Ve7.Text = Format(sKisakuCon_SI.SIT, "##0")
            Ve8.Text = Format(sKisakuCon_SI.H1, "##0.00")
            '単位
            Ve9.Text = Format(sKisakuCon_SI.SIT, "##0")
            '面積
            Ve10.Text = Format(sKisakuCon_SI.VE, "####0.00")

            '判定検討　Vc
            Vc1.Text = Format(sKisakuCon_SI.B1, "##0.00")
            ' Vc3 shows T22, while the G block and SF2_13 show T2; these are separate fields of
            ' the same object.
            Vc2.Text = Format(sKisakuCon_SI.B2, "##0.00")
            Vc3.Text = Format(sKisakuCon_SI.T22, "##0.00")
            Vc4.Text = Format(sKisakuCon_SI.VC, "##0.00")

            '判定検討　G
            G1.Text = Format(sKisakuCon_SI.GAC, "###0.0")
            G2.Text = Format(sKisakuCon_SI.B1, "##0.00")
            G3.Text = Format(sKisakuCon_SI.B2, "##0.00")
            G4.Text = Format(sKisakuCon_SI.T2, "##0.00")
            G5.Text = Format(sKisakuCon_SI.B1, "##0.00")
            G6.Text = Format(sKisakuCon_SI.B2, "##0.00")
            '単位
            G7.Text = Format(sKisakuCon_SI.HW1, "##0.00")
            ' G8 gets two decimals in the kN branch and three in the tf branch.
            G8.Text = Format(sKisakuCon_SI.G, "####0.00")

            '入力表のSF

            'block 1
            '2015 SF1 背面土のみの自重　
            SF1.Text = Format(sKisakuCon_SI.GAE, "##0.0")
            ' In the SI branch GAE is printed with one decimal in SF1 and SF2_2 but with two in
            ' SF_γe and SF2_γe, which also read it from sKisakuCon_CGS.
            SF2.Text = Format(sKisakuCon_SI.VE, "##0.00")
            SF3.Text = Format(sKisakuCon_SI.VC, "##0.00")
            SF4.Text = Format(sKisakuCon_SI.G, "##0.00")

            '2015 SF5~6 たて壁　前面土圧
            SF5.Text = Format(sKisakuCon_SI.T1, "##0.0")
            '単位は動的に変更できないので
            SF6.Text = Format(sKisakuCon_SI.S1, "##0")

            '2015 SF7 2017ほとんど部分　今の所正しい

            SF7.Text = Format(sKisakuCon_SI.SF2, "##0.0")

            '2015 SF8　後面土圧

            SF8.Text = Format(sKisakuCon_SI.SF, "##0.0")

            'block2

            '2015 1 3~4 Sf2 

            SF2_1.Text = Format(sKisakuCon_SI.MYU, "##0.00")

            '2015 2 背面土の土の単位体積重量
            SF2_2.Text = Format(sKisakuCon_SI.GAE, "##0.0")

            '2015 2 3~13, 15~17, は同時

            SF2_3.Text = Format(sKisakuCon_SI.B1, "#0.00")
            SF2_4.Text = Format(sKisakuCon_SI.B2, "#0.00")
            SF2_6.Text = Format(sKisakuCon_SI.H1, "#0.00")
            SF2_7.Text = Format(sKisakuCon_SI.VCC, "#0.00")
            SF2_8.Text = Format(sKisakuCon_SI.G2, "##0.00")
            SF2_9.Text = Format(sKisakuCon_SI.T1, "##0.0")
            SF2_10.Text = Format(sKisakuCon_SI.S1, "##0")
            SF2_11.Text = Format(sKisakuCon_SI.QF, "##0.0")
            SF2_12.Text = Format(sKisakuCon_SI.B2, "#0.00")
            SF2_13.Text = Format(sKisakuCon_SI.T2, "#0.00")
            ' T1 and S1 each fill a pair of controls. T1 gets one decimal here and two in the tf
            ' branch, while S1 is rounded to a whole number in both branches.
            SF2_14_1.Text = Format(sKisakuCon_SI.T1, "#0.0")
            SF2_14_2.Text = Format(sKisakuCon_SI.T1, "#0.0")
            SF2_15_1.Text = Format(sKisakuCon_SI.S1, "#0")
            SF2_15_2.Text = Format(sKisakuCon_SI.S1, "#0")

            SF2_16.Text = Format(sKisakuCon_SI.HAN4, "##0.0")
            SF2_17.Text = Format(sKisakuCon_SI.SF, "##0.0")
            SF2_γe.Text = Format(sKisakuCon_CGS.GAE, "###0.00")
            SF2_γe_Henkan.Visible = True     ' 換算式を表示
            SF2_γe_Tani.Text = "(kN/m  ) )"

            ' Unit labels are fixed strings chosen per branch. The water weight appears as 9.81
            ' here and 1.00 in the tf branch, so it is written both into the label text and into
            ' G_Hw.
            G_Tani.Text = "(kN)"
            G9.Text = " (kN)"
            Hw_Tani.Text = "9.81 (kN/m  ) )"
            G_Hw.Text = "9.81"
            γw_Tani.Text = " 9.81 (kN/m ))"
        Else

            'γe
            SF_γe.Text = Format(sKisakuCon_CGS.GAE, "###0.00")
            ' The tf branch hides the conversion line. Its whole group of controls is hidden again
            ' further down, together with the value fields.
            SF_γe_Henkan.Visible = False     ' 換算式を表示
            SF_γe_Tani.Text = "(tf/m  ) )"

            'γc
            G_γc.Text = Format(sKisakuCon_CGS.GAC, "###0.00")
            G_γc_Henkan.Visible = False     ' 換算式を表示
            G_γc_Tani.Text = "(tf/m  ) )"

            'Vc_Coment
            'Vc中のt2の注書き
            If sKisakuCon_CGS.H1 < sKisakuCon_CGS.T2 Then
                Vc_coment.Text = "ここでt  は基礎体の土中部分の厚さで t  = h1 とする。"
            Else
                Vc_coment.Text = "ここでt  は基礎体の土中部分の厚さで t  = t とする。"
            End If

            'hwComent
            'hwの注書き
            If (sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW) < sKisakuCon_CGS.T2 Then
                If (sKisakuCon_CGS.H1 - sKisakuCon_CGS.HW) >= 0 Then
                    hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = h1 - Hw とする。"
                Else
                    hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = 0 とする。"
                End If
            Else
                hwComent.Text = "ここでhwは基礎体の水没している厚さで hw = t とする。"
            End If

            '判定検討　Ve
            Ve1.Text = Format(sKisakuCon_CGS.H1, "##0.00")
            Ve2.Text = Format(sKisakuCon_CGS.B1, "##0.00")
            Ve3.Text = Format(sKisakuCon_CGS.B2, "##0.00")
            Ve4.Text = Format(sKisakuCon_CGS.B1, "##0.00")
            Ve5.Text = Format(sKisakuCon_CGS.B2, "##0.00")
            Ve6.Text = Format(sKisakuCon_CGS.H1, "##0.00")
            '単位
            Ve7.Text = Format(sKisakuCon_CGS.SIT, "##0")
            Ve8.Text = Format(sKisakuCon_CGS.H1, "##0.00")
            '単位
            Ve9.Text = Format(sKisakuCon_CGS.SIT, "##0")
            '面積
            Ve10.Text = Format(sKisakuCon_CGS.VE, "####0.00")

            '判定検討　Vc
            Vc1.Text = Format(sKisakuCon_CGS.B1, "##0.00")
            Vc2.Text = Format(sKisakuCon_CGS.B2, "##0.00")
            Vc3.Text = Format(sKisakuCon_CGS.T22, "##0.00")
            Vc4.Text = Format(sKisakuCon_CGS.VC, "##0.00")

            '判定検討　G
            G1.Text = Format(sKisakuCon_CGS.GAC, "###0.00")
            G2.Text = Format(sKisakuCon_CGS.B1, "##0.00")
            G3.Text = Format(sKisakuCon_CGS.B2, "##0.00")
            G4.Text = Format(sKisakuCon_CGS.T2, "##0.00")
            G5.Text = Format(sKisakuCon_CGS.B1, "##0.00")
            G6.Text = Format(sKisakuCon_CGS.B2, "##0.00")
            '単位
            G7.Text = Format(sKisakuCon_CGS.HW1, "##0.00")
            ' G here and G2 at SF2_8 get three decimals in tf, one more than in the kN branch. For
            ' example, 1.2345 prints as "1.235" rather than "1.23".
            G8.Text = Format(sKisakuCon_CGS.G, "####0.000")

            '入力表のSF

            '2015 SF1 背面土のみの自重　
            SF1.Text = Format(sKisakuCon_CGS.GAE, "##0.00")
            SF2.Text = Format(sKisakuCon_CGS.VE, "##0.00")
            SF3.Text = Format(sKisakuCon_CGS.VC, "##0.00")
            SF4.Text = Format(sKisakuCon_CGS.G, "##0.000")

            '2015 SF5~6 たて壁　前面土圧
            SF5.Text = Format(sKisakuCon_CGS.T1, "##0.00")
            '単位は動的に変更できないので
            SF6.Text = Format(sKisakuCon_CGS.S1, "##0")

            '2015 SF7 2017ほとんど部分　今の所正しい

            SF7.Text = Format(sKisakuCon_CGS.SF2, "##0.0")

            '2015 SF8　後面土圧

            SF8.Text = Format(sKisakuCon_CGS.SF, "##0.0")

            'block2

            '2015 1 3~4 Sf2 

            SF2_1.Text = Format(sKisakuCon_CGS.MYU, "##0.00")

            '2015 2 背面土の土の単位体積重量
            SF2_2.Text = Format(sKisakuCon_CGS.GAE, "##0.00")

            '2015 2 3~13, 15～17　は同時

            SF2_3.Text = Format(sKisakuCon_CGS.B1, "#0.00")
            SF2_4.Text = Format(sKisakuCon_CGS.B2, "#0.00")
            SF2_6.Text = Format(sKisakuCon_CGS.H1, "#0.00")
            SF2_7.Text = Format(sKisakuCon_CGS.VCC, "#0.00")
            SF2_8.Text = Format(sKisakuCon_CGS.G2, "##0.000")
            SF2_9.Text = Format(sKisakuCon_CGS.T1, "##0.00")
            SF2_10.Text = Format(sKisakuCon_CGS.S1, "##0")
            SF2_11.Text = Format(sKisakuCon_CGS.QF, "##0.00")
            SF2_12.Text = Format(sKisakuCon_CGS.B2, "#0.00")
            SF2_13.Text = Format(sKisakuCon_CGS.T2, "#0.00")
            SF2_14_1.Text = Format(sKisakuCon_CGS.T1, "#0.00")
            ' SF2_14_1 and SF2_14_2 both show T1, and both get the second decimal here.
            SF2_14_2.Text = Format(sKisakuCon_CGS.T1, "#0.00")
            SF2_15_1.Text = Format(sKisakuCon_CGS.S1, "#0")
            SF2_15_2.Text = Format(sKisakuCon_CGS.S1, "#0")

            SF2_16.Text = Format(sKisakuCon_CGS.HAN4, "##0.0")
            SF2_17.Text = Format(sKisakuCon_CGS.SF, "##0.0")
            SF2_γe.Text = Format(sKisakuCon_CGS.GAE, "###0.00")
            SF2_γe_Henkan.Visible = False     ' 換算式を表示
            SF2_γe_Tani.Text = "(tf/m  ) )"

            G_Tani.Text = "(tf)"
            G9.Text = " (tf)"
            Hw_Tani.Text = "1.00 (tf/m  ) )"
            G_Hw.Text = "1.00"
            γw_Tani.Text = " 1.00 (tf/m ))"

            ' Only the tf branch sets these Visible flags. In the SI branch these controls keep
            ' the Visible state they already have.
            SF_γw_coment.Visible = False
            SF_γe.Visible = False
            SF_γe_Henkan.Visible = False
            SF_γe_Tani.Visible = False
            in2_2.Visible = False
            G_γc_Coment.Visible = False
            G_γc.Visible = False
            G_γc_Henkan.Visible = False
            G_γc_Tani.Visible = False

            G_Jo3.Visible = False
            G_γw_Coment.Visible = False

            SF2_γe.Visible = False
            SF2_γe_Tani.Visible = False

            γe_Jo3.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Copies the caller's unit choice into TaniFlg, where True selects the kN output in
    ''' Detail_Format. The parameter is ByRef but is only read, so the caller's variable is left as
    ''' it was.
    ''' </summary>
    Public Sub TaniServe(ByRef Tani As Boolean)
        '単位を親フォームの物をここのものと同期する
        TaniFlg = Tani
    End Sub

End Class
