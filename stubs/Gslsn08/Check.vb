' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers
' (CheckValueScope in DblSakuCal FrmConInput, WindowsApplication1 FrmShityuKaju.vb and
' FrmWireSakuRikakuJoken).
Namespace Sys

    ''' <summary>
    ''' 入力値の検査
    ''' </summary>
    Public NotInheritable Class Check

        Private Sub New()
        End Sub

        ''' <summary>
        ''' テキストボックスの値が範囲内の数値かどうかを検査し、そうでない場合はメッセージを表示する
        ''' </summary>
        ''' <param name="textBox">検査するテキストボックス</param>
        ''' <param name="scpStart">範囲の開始値</param>
        ''' <param name="scpEnd">範囲の終端値</param>
        ''' <param name="int">整数として検査する場合True</param>
        ''' <param name="del">検査に通らなかった時、テキストボックスの中身を消す場合True</param>
        ''' <returns>空欄または範囲内の数値ならTrue</returns>
        Public Shared Function CheckValueScope(ByRef textBox As TextBox, _
                                               ByVal scpStart As String, ByVal scpEnd As String, _
                                               Optional ByVal int As Boolean = False, _
                                               Optional ByVal del As Boolean = False) As Boolean
            Dim str As String = textBox.Text
            If CheckValueScope(str, scpStart, scpEnd, int) Then Return True
            ' The callers that pass del go on to format the text, so a refused value must not stay.
            If del = True Then textBox.Clear()
            textBox.Select()
            textBox.SelectAll()
            Return False
        End Function

        ''' <summary>
        ''' 文字列が範囲内の数値かどうかを検査し、そうでない場合はメッセージを表示する
        ''' </summary>
        ''' <param name="str">検査する文字列</param>
        ''' <param name="scpStart">範囲の開始値</param>
        ''' <param name="scpEnd">範囲の終端値</param>
        ''' <param name="int">整数として検査する場合True</param>
        ''' <returns>空欄または範囲内の数値ならTrue</returns>
        Public Shared Function CheckValueScope(ByRef str As String, _
                                               ByVal scpStart As String, ByVal scpEnd As String, _
                                               Optional ByVal int As Boolean = False) As Boolean
            ' An empty entry passes; the callers check for missing entries themselves.
            If str = "" Then Return True
            Dim Main As Decimal
            If Not Decimal.TryParse(str, Main) OrElse (int AndAlso Main <> Decimal.Truncate(Main)) Then
                If int Then
                    MessageBox.Show("整数のみ入力してください。", "入力エラー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("数値のみ入力してください。", "入力エラー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Return False
            End If
            If Main < CDec(scpStart) OrElse Main > CDec(scpEnd) Then
                MessageBox.Show("入力値が範囲外です。範囲:" & scpStart & "～" & scpEnd, _
                                "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            Return True
        End Function

    End Class

End Namespace
