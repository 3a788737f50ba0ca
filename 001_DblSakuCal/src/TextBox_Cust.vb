''' <summary>
''' 数値入力用のテキストボックス。InputValueRegulation の種類に合わない文字はキー入力の時点で受け付けない。
''' </summary>
Public Class TextBox_Cust
    Inherits System.Windows.Forms.TextBox

    ''' <summary>
    ''' 入力できる値の種類
    ''' </summary>
    Public Enum Inputregulation_Type
        ''' <summary>正の実数（数字と小数点）</summary>
        RealNumberPlus
        ''' <summary>実数（数字、小数点と先頭のマイナス）</summary>
        RealNumber
        ''' <summary>整数（数字と先頭のマイナス）</summary>
        IntNumber
        ''' <summary>正の整数（数字のみ）</summary>
        IntNumberPlus
    End Enum

    ''' <summary>
    ''' The default is RealNumberPlus, so a box whose property is never set accepts digits and a
    ''' single decimal point. IntNumberPlus has no Case below, so it accepts only digits and control
    ''' characters.
    ''' </summary>
    Private _InputValueRegulation As Inputregulation_Type = Inputregulation_Type.RealNumberPlus

    ''' <summary>
    ''' 入力制限の種類
    ''' </summary>
    <System.ComponentModel.Category("チェック"), _
    System.ComponentModel.Description("入力できる値の種類")> _
    Public Property InputValueRegulation() As Inputregulation_Type
        Get
            Return _InputValueRegulation
        End Get
        Set(ByVal Value As Inputregulation_Type)
            _InputValueRegulation = Value
        End Set
    End Property

    ''' <summary>
    ''' 入力制限機能：制御文字（BackSpace、Enter、切り取り・コピー・貼り付け）はそのまま通す
    ''' </summary>
    Private Sub TextBox_Cust_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim c As Char = e.KeyChar
        If Char.IsControl(c) OrElse (c >= "0"c And c <= "9"c) Then Exit Sub

        '入力後の文字列（選択範囲は置き換えられる）
        Dim after As String = Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, c)
        ' Each rule is checked on the text as it would read after the key, with the selection
        ' replaced by c. For example, in "1.5" with ".5" selected, typing "." gives "1.", which
        ' has one point, so the key is kept.
        Select Case _InputValueRegulation
            Case Inputregulation_Type.RealNumberPlus
                '小数点は一つだけ
                If c = "."c AndAlso after.IndexOf("."c) = after.LastIndexOf("."c) Then Exit Sub
            ' A "-" is kept only when the last "-" in the resulting text is at index 0. Typing "-"
            ' at the caret before "-3" gives "--3", whose last minus is at 1, so it is rejected.
            Case Inputregulation_Type.RealNumber
                If c = "."c AndAlso after.IndexOf("."c) = after.LastIndexOf("."c) Then Exit Sub
                'マイナスは先頭に一つだけ
                If c = "-"c AndAlso after.LastIndexOf("-"c) = 0 Then Exit Sub
            Case Inputregulation_Type.IntNumber
                If c = "-"c AndAlso after.LastIndexOf("-"c) = 0 Then Exit Sub
        End Select
        ' Any other character is discarded, for example a letter, or a "." in an IntNumber box.
        e.Handled = True
    End Sub

End Class
