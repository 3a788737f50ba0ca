' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers
' (MyRoundDown in DblSakuCal and WindowsApplication1).
Namespace Sys

    ''' <summary>
    ''' 数値の丸め
    ''' </summary>
    Public NotInheritable Class MathSn

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 切り捨てを行う関数
        ''' </summary>
        ''' <param name="value">処理対象の値</param>
        ''' <param name="decPoint">残す小数の桁数</param>
        ''' <param name="bln">カットされた値が存在する際、メッセージが表示されるかどうか</param>
        ''' <param name="msg">メッセージの1行目に表示する文字列</param>
        Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal decPoint As Integer, _
                                           Optional ByVal bln As Boolean = False, _
                                           Optional ByVal msg As String = "") As Decimal
            ' Truncates toward zero: 1.239 at 2 places gives 1.23, -1.239 gives -1.23.
            Dim sYose As Decimal = CDec(10 ^ decPoint)
            Dim Main As Decimal = Decimal.Truncate(value * sYose) / sYose
            If bln = True AndAlso Main <> value Then
                If msg <> "" Then msg &= Environment.NewLine
                MessageBox.Show(msg & "小数点【第" & decPoint + 1 & "位】以下は切り捨てられます。", _
                                "入力値の切り捨て", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Return Main
        End Function

    End Class

End Namespace
