' Stand-in for the maker's library PLCMessage (it can't be had here), written from its callers:
' the message boxes that S008DblEndless (DblSakuCal) and S017EndlessT (WindowsApplication1) share.

''' <summary>
''' 両製品に共通のメッセージ
''' </summary>
Public MustInherit Class MsgCommon

    Friend Sub New()
    End Sub

    ''' <summary>プログラムの終了確認</summary>
    Public Shared Function MSG_ProgramExit() As DialogResult
        Return Confirm("プログラムを終了してもよろしいですか？", "プログラムの終了")
    End Function

    ''' <summary>メインメニューに戻る確認</summary>
    Public Shared Function MSG_MainMenuRe() As DialogResult
        Return Confirm("メインメニューに戻ってもよろしいですか？", "メインメニューに戻る")
    End Function

    ''' <summary>全入力値のクリア確認</summary>
    Public Shared Function MSG_AllClear() As DialogResult
        Return Confirm("全ての入力値がクリアされますがよろしいですか？", "入力値のクリア")
    End Function

    ''' <summary>はい/いいえ で確認する (既定は いいえ)</summary>
    Protected Shared Function Confirm(ByVal text As String, ByVal caption As String) As DialogResult
        Return MessageBox.Show(text, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2)
    End Function

    ''' <summary>単位系の切り替え確認</summary>
    ''' <param name="msg">切り替え先の単位系</param>
    ''' <param name="cleared">切り替えでクリアされる入力値</param>
    Protected Shared Function UnitChange(ByVal msg As String, ByVal cleared As String) As DialogResult
        Return Confirm(msg & "に切り替えます。" & Environment.NewLine & _
                       cleared & "がクリアされます。" & Environment.NewLine & _
                       "よろしいですか？", "単位系の切り替え確認")
    End Function

    ''' <summary>入力の誤りを知らせる</summary>
    Protected Shared Sub Warn(ByVal text As String, ByVal caption As String)
        MessageBox.Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
