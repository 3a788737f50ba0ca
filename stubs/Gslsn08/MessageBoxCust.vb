' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers in the
' four parts, with only the members they call. MessageBoxCust is its message box.
Namespace Win.Forms

    ''' <summary>
    ''' メッセージボックス (引数は System.Windows.Forms.MessageBox.Show と同じ)
    ''' </summary>
    Public NotInheritable Class MessageBoxCust

        Private Sub New()
        End Sub

        ''' <summary>
        ''' メッセージを表示し、押されたボタンを返す
        ''' </summary>
        ''' <param name="text">メッセージ</param>
        ''' <param name="caption">タイトル</param>
        ''' <param name="buttons">ボタン</param>
        ''' <param name="icon">アイコン</param>
        ''' <param name="defaultButton">既定のボタン</param>
        Public Shared Function Show(ByVal text As String, _
                                    Optional ByVal caption As String = "", _
                                    Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, _
                                    Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.None, _
                                    Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

    End Class

End Namespace
