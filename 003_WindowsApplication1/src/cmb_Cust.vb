''' <summary>
''' 編集禁止のコンボボックス。項目は一覧から選ぶだけで、キー入力では書き換えられません。
''' Text はプログラムから設定でき、参照モードでは一覧にないワイヤ名も表示できます。
''' </summary>
Public Class cmb_Cust
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>文字キーの入力を止めます。</summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Every character key is marked handled before the base call, so typing never changes the
        ' text or the selection.
        e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>Delete キーによる削除を止めます。</summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Delete raises no KeyPress, so it has to be stopped here instead.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

End Class
