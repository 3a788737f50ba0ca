''' <summary>
''' Extends TextBox with per-key input filtering and a range check when focus leaves. KeyPress first
''' filters the key by the CheckType mode, then, if poCheck is set, runs pointCheck on the same key
''' code, which can clear the box and raise PointChkErr. Leave either raises inputEnd when range
''' checking is off, or parses the text and, on a bad format or a value outside min..max, shows a
''' warning, clears the box and refocuses it. Enter moves focus to the next control in every mode.
''' </summary>
Public Class txtBox_Cust
    Inherits System.Windows.Forms.TextBox

    '---------------------------------------------------------------------------------------------
    'キー入力チェック設定用
    '---------------------------------------------------------------------------------------------
    Private _KeyCheckType As eCheckType_Mode = eCheckType_Mode.chk1
    ''' <summary>
    ''' When True, every keystroke also goes through pointCheck after the mode filter.
    ''' </summary>
    Private _poCheck As Boolean = False
    Private _ValueCheck As Boolean = False
    ''' <summary>
    ''' Inclusive bounds used only when ValueCheck is True; both default to 0, so turning the check
    ''' on without setting them accepts only zero.
    ''' </summary>
    Private _min As Double
    Private _max As Double

    ''' <summary>
    ''' キー入力チェックの設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("チェック"), _
    System.ComponentModel.Description("キー入力チェック")> _
    Public Property CheckType() As eCheckType_Mode
        Get
            Return _KeyCheckType
        End Get
        Set(ByVal Value As eCheckType_Mode)
            _KeyCheckType = Value
        End Set
    End Property
    ''' <summary>
    ''' 小数点の入力チェック
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("チェック"), _
    System.ComponentModel.Description("小数点チェック")> _
    Public Property poCheck() As Boolean
        Get
            Return _poCheck
        End Get
        Set(ByVal Value As Boolean)
            _poCheck = Value
        End Set
    End Property

    ''' <summary>
    ''' 入力範囲チェック
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("入力範囲"), _
               System.ComponentModel.Description("入力範囲チェックを行う")> _
               Public Property ValueCheck() As Boolean
        Get
            Return _ValueCheck
        End Get
        Set(ByVal Value As Boolean)
            _ValueCheck = Value
        End Set
    End Property
    ''' <summary>
    ''' 最小値　設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("入力範囲"), _
                   System.ComponentModel.Description("最小値")> _
                   Public Property min() As Double
        Get
            Return _min
        End Get
        Set(ByVal Value As Double)
            _min = Value
        End Set
    End Property
    ''' <summary>
    ''' 最大値　設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("入力範囲"), _
                       System.ComponentModel.Description("最大値")> _
                       Public Property max() As Double
        Get
            Return _max
        End Get
        Set(ByVal Value As Double)
            _max = Value
        End Set
    End Property

    ''' <summary>
    ''' 入力制限機能
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBox_Cust_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim iAsc As Short
        Dim frm As Windows.Forms.Form

        '文字コードを取得
        iAsc = Asc(e.KeyChar)
        frm = Me.FindForm()
        Select Case _KeyCheckType
            Case eCheckType_Mode.chk1
                ' Because of that match with Keys.Delete, chk1 lets through digits, "-",
                ' Backspace, Enter and also "."; any other key sets iAsc to 0 as the rejection
                ' marker.
                If (Not ((Chr(iAsc) >= "0" And Chr(iAsc) <= "9") Or Chr(iAsc) = "-") And Not (Chr(iAsc) = ControlChars.Back) And iAsc <> Windows.Forms.Keys.Delete And iAsc <> Windows.Forms.Keys.Enter) Then
                    '押されたキーが 0～9でない場合は、イベントをキャンセルする
                    iAsc = 0
                End If
                'エンターキー押下時は、別のコントロールへフォーカス移動
                If (iAsc = Keys.Enter) Then
                    frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
                End If
                ' イベントがキャンセルされていたら、他のイベントをキャンセルする
                If iAsc = 0 Then
                    e.Handled = True
                End If
            Case eCheckType_Mode.chk2
                ' chk2 has no Delete test, so "." and "-" are rejected here and only digits,
                ' Backspace and Enter pass.
                If (Not ((Chr(iAsc) >= "0" And Chr(iAsc) <= "9")) And Not (Chr(iAsc) = ControlChars.Back) And iAsc <> Windows.Forms.Keys.Enter) Then
                    '押されたキーが 整数のみの場合　数字でない場合は、イベントをキャンセルする
                    iAsc = 0
                End If
                If (iAsc = Keys.Enter) Then
                    frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
                End If
                ' イベントがキャンセルされていたら、他のイベントをキャンセルする
                If iAsc = 0 Then
                    e.Handled = True
                End If
            ' non filters nothing; it only adds the Enter focus move.
            Case eCheckType_Mode.non
                If (iAsc = Keys.Enter) Then
                    frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
                End If
        End Select

        '小数点制限
        If _poCheck = True Then
            If pointCheck(iAsc) = False Then
                e.Handled = True
            End If
        End If
    End Sub

    '--------------------------------------------------------------------
    '数値範囲チェック用チェック用処理
    '--------------------------------------------------------------------
    'OBJ: 入力値の範囲チェック
    Public Event inputEnd(ByVal sender As Object, ByVal min As Double, ByVal max As Double)

    Private Sub txtBox_Cust_Leave(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                               Handles MyBase.Leave

        ' An empty box skips both the range check and the inputEnd event.
        If Me.Text = "" Then
            Exit Sub
        End If

        ' TryParse uses the current culture, so the accepted decimal separator depends on it;
        ' bounds are inclusive, e.g. min 1, max 10: "10" passes, "0.5" and "10.5" call ValueErr,
        ' "abc" calls inputErr.
        Dim TextVal As Double

        ' inputEnd is raised only when range checking is off; with it on, no event is raised even
        ' for a valid value.
        If _ValueCheck = False Then
            RaiseEvent inputEnd(Me, _min, _max)
            Exit Sub
        Else
            '入力された値をdoubleに変換（できなければ入力エラー処理）
            If Double.TryParse(Text, TextVal) = True Then
                '値が最小値（_min）未満なら入力値範囲エラー処理
                If TextVal < _min Then
                    ValueErr()
                '値が最大値（_max）を超えるなら入力値範囲エラー処理
                ElseIf TextVal > _max Then
                    ValueErr()
                End If
            Else
                inputErr()
            End If
        End If
    End Sub
    ''' <summary>
    ''' 入力範囲エラー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ValueErr()
        ' Shows the allowed range built from _min and _max, then empties the box and pulls focus
        ' back so the user must enter a new value.
        Gslsn08.Win.Forms.MessageBoxCust.Show("入力値が範囲外です。" & vbNewLine & _
                                       "【入力可能範囲 :" & _min & "～" & _max & "】", _
                                       "入力値の規定オーバー", _
                                       MessageBoxButtons.OK, _
                                       MessageBoxIcon.Warning)
        'テキストコントロールの値をクリアし、再取得
        Me.Clear()
        Me.Focus()
    End Sub
    ''' <summary>
    ''' 入力エラー処理 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub inputErr()
        ' Used when the text does not parse as a Double; like ValueErr, it clears the box and
        ' refocuses it.
        Gslsn08.Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
        'テキストコントロールの値をクリアし、再取得
        Me.Clear()
        Me.Focus()
    End Sub

    '------------------------------------------------------------------------------
    '小数点チェック用処理　
    '------------------------------------------------------------------------------
    'OBJ: 小数点が入力された時のエラーイベント
    Public Event PointChkErr()

    ''' <summary>
    ''' 小数点の入力チェック（不正な場合はエラーイベントを発生）
    ''' </summary>
    ''' <param name="keyAscii"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function pointCheck(ByVal keyAscii As Short) As Boolean
        'テキストボックスの入力値を変数currentTextに設定
        Dim currentText As String = Me.Text


        ' Rejects a "." typed into empty text. Rejects any key but "." or Enter when the text is exactly
        ' "0", so "0" then "5" clears the box. Rejects a second "." when the text already holds
        ' one after its first character.
        If currentText = "" And keyAscii = 46 Then
        ElseIf currentText = "0" And keyAscii <> 46 And keyAscii <> Windows.Forms.Keys.Enter Then
        ElseIf currentText.IndexOf(".") > 0 And keyAscii = 46 Then
            '入力値に"."が含まれている　かつ　新規入力キーが"."
            '処理なし
        Else
            ' Any other key is accepted; because this is called from KeyPress, the check sees Text
            ' before the pressed key is inserted and ignores caret position and selection.
            Return True
        End If

        'テキストコントロールの値をクリアし、再取得
        Me.Clear()
        Me.Focus()
        ' Handlers of PointChkErr run after the box is already empty and focused.
        RaiseEvent PointChkErr()
        Return False
    End Function

    '-------------------------------------------------------------------
    ' レンダリング処理
    '-------------------------------------------------------------------
    Protected Overloads Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Only forwards to the base painting; no custom drawing is added.
        MyBase.OnPaint(e)
    End Sub

    '---------------------------------------------------
    ' enum
    '   チェックの形式
    '---------------------------------------------------
    Public Enum eCheckType_Mode
        ''' <summary>
        ''' Selects the KeyPress filter applied in txtBox_Cust_KeyPress; chk1 is the default for new
        ''' instances.
        ''' </summary>
        non      '通常
        chk1    '整数、"-"のみ許可
        chk2     '整数のみ許可
    End Enum
End Class
