Namespace Global.Cls

    ''' <summary>
    ''' 根枷丸太基礎の計算
    ''' </summary>
    ''' <remarks>
    ''' 入力・計算結果とも行0がSI単位系(kN, N/mm²)、行1がCGS単位系(kgf, kgf/cm²)。
    ''' 断面係数Z[cm³]・断面積A[cm²]・巻付け巾bs[cm]は両単位系で同じ単位。
    ''' </remarks>
    Public Class ClsCalc

        ''' <summary>
        ''' The private constructor leaves only the Shared members in use.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' 根枷の引揚耐力・丸太の応力度・ワイヤの巻付け巾・台付けワイヤの安全率を計算する
        ''' </summary>
        ''' <param name="dtInput">FrmMain.DtInputDataの入力値(行0:SI単位系、行1:CGS単位系)</param>
        ''' <returns>計算結果(行0:SI単位系、行1:CGS単位系、小数点第2位まで)</returns>
        Public Shared Function Calc(ByVal dtInput As DataTable) As DataTable
            ' The result columns are Decimal, so each value keeps the two decimal places that Rnd2
            ' produces.
            Dim dtResult As New DataTable
            For Each col As String In New String() {"根枷引揚耐力", "引揚発生安全率", "丸太断面係数", "丸太断面積", _
                                                    "発生曲応力度", "発生せん断応力度", "必要巻付け巾", "台付ワイヤ発生安全率"}
                dtResult.Columns.Add(col, GetType(Decimal))
            Next

            ' Only rows 0 and 1 of dtInput are read, so it needs at least two rows. Result row i
            ' uses the same unit system as input row i.
            For i As Integer = 0 To 1
                Dim dr As DataRow = dtInput.Rows(i)
                Dim si As Boolean = (i = 0)

                Dim we As Double = CDbl(dr("土の単位重量We"))       ' SI:We'[kN/m³] CGS:We[kg/m³]
                Dim h As Double = CDbl(dr("根枷の埋設深さH"))
                Dim b As Double = CDbl(dr("丸太の長さB"))
                Dim c As Double = CDbl(dr("丸太の直径C"))
                Dim n As Integer = CInt(dr("根枷の本数N"))
                ' The angles are converted from degrees to radians. For example, θ = 30 gives tanθ
                ' ≈ 0.577.
                Dim tanT As Double = Math.Tan(CDbl(dr("引揚力に抵抗する土の有効角度θ")) * Math.PI / 180)
                Dim sinA As Double = Math.Sin(CDbl(dr("ワイヤの取付角度α")) * Math.PI / 180)
                Dim t As Double = CDbl(dr("根枷に加わる全荷重T"))
                Dim nd As Integer = CInt(dr("台付けワイヤ本数"))
                ' ワイヤ種類 is used as a row index into ClsIO.DtWireData, and the breaking-load column
                ' is chosen by the row's unit system.
                Dim td As Double = CDbl(ClsIO.DtWireData.Rows(CInt(dr("ワイヤ種類")))(If(si, "切断荷重_SI", "切断荷重_CGS")))

                ' 支線ワイヤ2本の場合、取付け位置には T' = T/2 が加わる
                Dim tw As Double = t
                ' 曲げモーメント[kN・m, kgf・m]  1本:T・B/8  2本:T'・L
                Dim m As Double = t * b / 8
                ' With two guy wires, the moment, the wrap width and the sling safety factor use
                ' T/2 (tw). The uplift safety factor and the shear stress keep the full T.
                If CInt(dr("支線ワイヤ本数")) = 2 Then
                    tw = t / 2
                    m = tw * CDbl(dr("ワイヤの取付位置L"))
                End If

                ' Ps = We・H・{ B・N・C + ( B + N・C )・H・tanθ + 4/3・H²・tan²θ }
                Dim ps As Double = we * h * (b * n * c + (b + n * c) * h * tanT + 4 / 3 * h ^ 2 * tanT ^ 2)
                ' Z = π・C³・N/32・10⁶ [cm³]、A = π・(C/2)²・N・10⁴ [cm²]
                Dim z As Double = Math.PI * c ^ 3 * n / 32 * 10 ^ 6
                ' The 10⁶ and 10⁴ factors take C in metres to cm³ and cm². For example, C = 0.2
                ' and N = 2 give Z ≈ 1570.80 and A ≈ 628.32.
                Dim a As Double = Math.PI * (c / 2) ^ 2 * n * 10 ^ 4

                Dim row As DataRow = dtResult.NewRow
                row("根枷引揚耐力") = Rnd2(ps)
                ' Ps is divided by the vertical part of the load, T·sinα. For example, Ps = 100, T
                ' = 40 and α = 30° give 100/20 = 5.00.
                row("引揚発生安全率") = Rnd2(ps / (t * sinA))
                row("丸太断面係数") = Rnd2(z)
                row("丸太断面積") = Rnd2(a)
                ' δm' = M・10³/Z [N/mm²] (CGS:M・10²/Z [kgf/cm²])
                row("発生曲応力度") = Rnd2(m * If(si, 10 ^ 3, 10 ^ 2) / z)
                ' δs' = (T/2)・10/A [N/mm²] (CGS:(T/2)/A [kgf/cm²])  1本:T/(2・A)  2本:T'/A
                row("発生せん断応力度") = Rnd2(t / 2 * If(si, 10, 1) / a)
                ' bs = T/(N・δb・C・10) [cm] (CGS:10²)、2本はT'
                row("必要巻付け巾") = Rnd2(tw / (n * CDbl(dr("丸太の許容支圧応力度δb")) * c * If(si, 10, 10 ^ 2)))
                ' sfd = Td/(T/nd)、2本はT'
                row("台付ワイヤ発生安全率") = Rnd2(td / (tw / nd))
                ' Rows are added in loop order, so the result keeps row 0 as SI and row 1 as CGS.
                dtResult.Rows.Add(row)
            Next

            Return dtResult
        End Function

        ''' <summary>
        ''' 小数点第3位で四捨五入し、小数点以下2桁の値にする
        ''' </summary>
        Private Shared Function Rnd2(ByVal value As Double) As Decimal
            ' MyRound rounds to two places, and formatting with "0.00" before CDec keeps two
            ' decimals in the Decimal. For example, 3.14159 becomes 3.14.
            Return CDec(ClsMy.MyRound(CDec(value), 2, False, "").ToString("0.00"))
        End Function

    End Class

End Namespace
