' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers
' (TaniTrans in DblSakuCal FrmConInput and dlgDentaku.vb, WindowsApplication1
' dlgTaniDentaku.vb). Each member's direction is worked out from the units of what the callers put
' in and of what they do with the result (labels, ranges and defaults beside them).
Namespace Sys

    ''' <summary>
    ''' 単位の換算 (1 kgf = 9.80665 N)
    ''' </summary>
    Public NotInheritable Class ConvertSn

        ''' <summary>
        ''' 換算の種類
        ''' </summary>
        Public Enum TaniTrans_Type
            ''' <summary>÷9.80665: kN→tf, kN/m²→tf/m², N/mm²→kgf/mm² (FrmConInput: SI entry to the CGS set)</summary>
            NToKgf = 1
            ''' <summary>×0.0980665: kgf/cm²→N/mm² (FrmConInput: CGS τ, σta, σsa to the SI set)</summary>
            NToKn = 2
            ''' <summary>×9.80665: t/m³→kN/m³, tf/m²→kN/m², tf→kN (FrmConInput: CGS entry and γ to the SI set)</summary>
            SiToCgs = 3
            ''' <summary>×100/9.80665: N/mm²→kgf/cm² (FrmConInput: CGS defaults 1.2, 167, 96 N/mm²)</summary>
            N_mm2 = 4
            ''' <summary>÷9.80665: N→kgf, N/㎡→kgf/㎡ (dlgDentaku)</summary>
            N_kgf = 5
            ''' <summary>×9.80665: kgf→N, kgf/㎡→N/㎡ (dlgDentaku)</summary>
            kgf_N = 6
            ''' <summary>÷9.80665: kN→tf (dlgDentaku)</summary>
            kn_tf = 7
            ''' <summary>×9.80665: tf→kN (dlgDentaku)</summary>
            tf_kn = 8
            ''' <summary>×9.80665/1000: kgf→kN (dlgTaniDentaku)</summary>
            kgf2KN = 9
            ''' <summary>×1000/9.80665: kN→kgf (dlgTaniDentaku)</summary>
            kN2kgf = 10
            ''' <summary>÷9.80665: kN→tf, kN/m³→t/m³ (FrmConInput: 15.7 kN/m³ gives 1.60 t/m³; FrmConInput passes the number 14)</summary>
            N_T = 14
        End Enum

        ''' <summary>標準重力加速度 (1 kgf = 9.80665 N)</summary>
        Private Const G As Decimal = 9.80665D

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 単位を換算する
        ''' </summary>
        ''' <param name="value">換算する値</param>
        ''' <param name="type">換算の種類</param>
        ''' <param name="digits">結果を四捨五入する小数の桁数。省略時は丸めない</param>
        Public Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type, _
                                         Optional ByVal digits As Integer = -1) As Decimal
            Dim Main As Decimal
            Select Case type
                Case TaniTrans_Type.NToKgf, TaniTrans_Type.N_T, TaniTrans_Type.N_kgf, TaniTrans_Type.kn_tf
                    Main = value / G
                Case TaniTrans_Type.SiToCgs, TaniTrans_Type.kgf_N, TaniTrans_Type.tf_kn
                    Main = value * G
                Case TaniTrans_Type.NToKn
                    Main = value * G / 100D
                Case TaniTrans_Type.N_mm2
                    Main = value * 100D / G
                Case TaniTrans_Type.kgf2KN
                    Main = value * G / 1000D
                Case TaniTrans_Type.kN2kgf
                    Main = value * 1000D / G
                Case Else
                    Throw New ArgumentOutOfRangeException("type")
            End Select
            If digits >= 0 Then Main = Math.Round(Main, digits, MidpointRounding.AwayFromZero)
            Return Main
        End Function

    End Class

End Namespace
