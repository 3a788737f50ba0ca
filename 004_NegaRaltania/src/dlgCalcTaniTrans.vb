''' <summary>
''' A unit-conversion dialog with four independent converters: force between kN and kgf, stress
''' between N/mm² and kgf/cm², N/mm² and N/cm², and kgf/mm² and kgf/cm². Each converter pairs an
''' input TextBox with a two-item unit ComboBox and a result TextBox. Input is filtered on KeyPress,
''' parsed on TextChanged and range-checked on Leave. When the convert button is pressed, each
''' non-empty input is parsed, scaled and written with its target unit. Changing a unit resets that
''' converter's result box to the target-unit label. Closing the dialog re-enables the main form's
''' menu item.
''' </summary>
Public Class dlgCalcTaniTrans

    'インスタンス生成
    Dim _IstFrmMain As FrmMain = FrmMain.IstFrmMain

    'フォームロード
    Private Sub dlgCalcTaniTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting must run before the dialog is used, because the converters read SelectedIndex 0
        ' or 1 from combos that are empty until it fills them.
        Call Setting()              '初期化処理
    End Sub


#Region "初期設定"
    ''' <summary>
    ''' 初期表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Setting()
        ' Without KeyPreview the form-level KeyDown handler would not see Enter pressed inside a
        ' child TextBox, so Enter-to-move-focus would stop working.
        KeyPreview = True ' フォームイベントdlgCalcTaniTrans_KeyDownを発生させるため
        '単位ComboBoxに単位を追加
        JyuuryouAdd()
        TaniJyuuryouAdd()
        NTaniJyuuryouAdd()
        kgfTaniJyuuryouAdd()
    End Sub
#End Region

#Region "フォームクローズ時メニューを非活性"
    ''' <summary>
    ''' フォームクローズ時メニューを非活性にする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dlgCalcTaniTrans_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        _IstFrmMain.SetTsmTaniTransCalsEnable = True ' メニュー操作可
    End Sub
#End Region


#Region "コンボボックスに単位名を追加"
    ''' <summary>
    ''' 荷重の単位チェックに各単位を追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JyuuryouAdd()
        ' Index 0 means the input is in kN and the result in kgf; index 1 is the reverse.
        ' JyuuryouTrans and the Leave check both rely on this item order.
        With cmbJyuuryou
            .Items.Add("kN")
            .Items.Add("kgf")
            ' DropDownList blocks free text, so after setup SelectedIndex can only be 0 or 1.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2
            ' Changing SelectedIndex from -1 to 0 raises SelectedIndexChanged, so the result box
            ' starts out showing "[kgf]" before any conversion.
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' 単位荷重の単位チェックに各単位を追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TaniJyuuryouAdd()
        With cmbTaniJyuuryou
            .Items.Add("N/mm²")
            .Items.Add("kgf/cm²")
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2
            .SelectedIndex = 0
        End With
    End Sub


    ''' <summary>
    ''' N単位荷重の単位チェックに各単位を追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NTaniJyuuryouAdd()
        With cmbNTaniJyuuryou
            .Items.Add("N/mm²")
            .Items.Add("N/cm²")
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' kgf単位荷重の単位チェックに各単位を追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub kgfTaniJyuuryouAdd()
        With cmbKgfTaniJyuuryou
            .Items.Add("kgf/mm²")
            .Items.Add("kgf/cm²")
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2
            .SelectedIndex = 0
        End With
    End Sub

#End Region

#Region "単位変換処理"
    ''' <summary>
    ''' 荷重単位変換
    ''' </summary>
    ''' <returns>変換された値</returns>
    ''' <remarks></remarks>
    Private Function JyuuryouTrans() As String

        ' An empty input returns "", which btnCalc_Click treats as "leave the result box
        ' untouched".
        If Not txtJyuuryou.Text = "" Then

            Select Case cmbJyuuryou.SelectedIndex
                Case 0
                    ' The input is parsed as Single and then widened to Double, so Single rounding
                    ' shows in the ten-decimal output; for example, 0.1 passed through ×100
                    ' displays as 10.000000149 rather than 10.
                    Dim dblJyuuryou As Single = Single.Parse(txtJyuuryou.Text)
                    ' kN to kgf: 2 kN × 1000 × 0.101971621 = 203.943242, displayed as "203.943242
                    ' [kgf]".
                    Dim dblCurJyuuryou As Double = dblJyuuryou * 1000 * 0.101971621
                    ' "0.##########" keeps at most ten decimals and drops trailing zeros, so 2.5
                    ' prints as "2.5".
                    Return String.Format("{0:0.##########}", dblCurJyuuryou) & " [kgf]"
                Case 1
                    Dim dblJyuuryou As Single = Single.Parse(txtJyuuryou.Text)
                    ' kgf to kN is the inverse path: 100 kgf / 1000 / 0.101971621 ≈ 0.980665 kN.
                    Dim dblCurJyuuryou As Double = dblJyuuryou / 1000 / 0.101971621
                    Return String.Format("{0:0.##########}", dblCurJyuuryou) & " [kN]"
                ' Returned for any index other than 0 or 1, and written to the result box like a
                ' normal value.
                Case Else
                    Return "ERROR"
            End Select

        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' 単位荷重単位変換
    ''' </summary>
    ''' <returns>変換された値</returns>
    ''' <remarks></remarks>
    Private Function TaniJyuuryouTrans() As String
        If Not txtTaniJyuuryou.Text = "" Then

            Select Case cmbTaniJyuuryou.SelectedIndex
                Case 0
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtTaniJyuuryou.Text)
                    ' N/mm² to kgf/cm²: 1 × 100 × 0.101971621 = 10.1971621 [kgf/cm²].
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou * 100 * 0.101971621
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [kgf/cm²]"
                Case 1
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtTaniJyuuryou.Text)
                    ' kgf/cm² to N/mm²: 10 / 100 / 0.101971621 ≈ 0.980665 [N/mm²].
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou / 100 / 0.101971621
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [N/mm²]"
                Case Else
                    Return "ERROR"        ' 該当項目なし（なにかしらの例外）があった場合も含む
            End Select

        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' N単位荷重単位変換
    ''' </summary>
    ''' <returns>変換された値</returns>
    ''' <remarks></remarks>
    Private Function NTaniJyuuryouTrans() As String
        If Not txtNTaniJyuuryou.Text = "" Then

            Select Case cmbNTaniJyuuryou.SelectedIndex
                Case 0
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtNTaniJyuuryou.Text)
                    ' 1 N/mm² × 100 = 100 [N/cm²], since 1 mm² is 1/100 cm².
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou * 100
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [N/cm²]"
                Case 1
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtNTaniJyuuryou.Text) '入力値
                    ' 250 N/cm² / 100 = 2.5 [N/mm²].
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou / 100
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [N/mm²]" ' 単位名称連結
                Case Else
                    Return "ERROR"        ' 該当項目なし（なにかしらの例外）があった場合も含む
            End Select

        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' kgf単位荷重単位変換
    ''' </summary>
    ''' <returns>変換された値</returns>
    ''' <remarks></remarks>
    Private Function KgfTaniJyuuryouTrans() As String
        If Not txtKgfTaniJyuuryou.Text = "" Then

            Select Case cmbKgfTaniJyuuryou.SelectedIndex
                Case 0
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtKgfTaniJyuuryou.Text)
                    ' 3 kgf/mm² × 100 = 300 [kgf/cm²].
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou * 100
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [kgf/cm²]"
                Case 1
                    Dim dbltaniJyuuryou As Single = Single.Parse(txtKgfTaniJyuuryou.Text)
                    ' 50 kgf/cm² / 100 = 0.5 [kgf/mm²].
                    Dim dblCurTaniJyuuryou As Double = dbltaniJyuuryou / 100
                    Return String.Format("{0:0.##########}", dblCurTaniJyuuryou) & " [kgf/mm²]"
                Case Else
                    Return "ERROR"        ' 該当項目なし（なにかしらの例外）があった場合も含む
            End Select

        Else
            Return ""
        End If

    End Function

#End Region

#Region "計算"
    ''' <summary>
    ''' 単位変換を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrans.Click
        '小数点以下は第10位まで（第10位以下四捨五入）を表示
        If Not JyuuryouTrans() = "" Then
            ' Each converter is handled independently, so an empty input leaves its earlier result
            ' or unit label in place while the others update.
            txtJyuuryouResult.Text = JyuuryouTrans()
        End If

        If Not TaniJyuuryouTrans() = "" Then
            txtTaniJyuuryouResult.Text = TaniJyuuryouTrans()
        End If

        If Not NTaniJyuuryouTrans() = "" Then
            txtNTaniJyuuryouResult.Text = NTaniJyuuryouTrans()
        End If

        If Not KgfTaniJyuuryouTrans() = "" Then
            txtKgfTaniJyuuryouResult.Text = KgfTaniJyuuryouTrans()
        End If


    End Sub
#End Region

#Region "単位変換の結果表示"

    ''' <summary>
    ''' 荷重単位選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbJyuuryou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJyuuryou.SelectedIndexChanged
        ' Switching units replaces any previous numeric result with the new target-unit label, so
        ' a stale value is never shown under the wrong unit.
        Select Case cmbJyuuryou.SelectedIndex
            Case 0
                txtJyuuryouResult.Text = "[kgf]"
            Case 1
                txtJyuuryouResult.Text = "[kN]"
        End Select
    End Sub

    ''' <summary>
    ''' 単位荷重単位選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTaniJyuuryou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTaniJyuuryou.SelectedIndexChanged
        Select Case cmbTaniJyuuryou.SelectedIndex
            Case 0
                txtTaniJyuuryouResult.Text = "[kgf/cm²]"
            Case 1
                txtTaniJyuuryouResult.Text = "[N/mm²]"
        End Select
    End Sub

    ''' <summary>
    ''' N単位荷重単位選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbNTaniJyuuryou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNTaniJyuuryou.SelectedIndexChanged
        Select Case cmbNTaniJyuuryou.SelectedIndex
            Case 0
                txtNTaniJyuuryouResult.Text = "[N/cm²]"
            Case 1
                txtNTaniJyuuryouResult.Text = "[N/mm²]"
        End Select
    End Sub

    ''' <summary>
    ''' kgf単位荷重単位選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbkgfTaniJyuuryou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKgfTaniJyuuryou.SelectedIndexChanged
        Select Case cmbKgfTaniJyuuryou.SelectedIndex
            Case 0
                txtKgfTaniJyuuryouResult.Text = "[kgf/cm²]"
            Case 1
                txtKgfTaniJyuuryouResult.Text = "[kgf/mm²]"
        End Select
    End Sub

#End Region

#Region "Enterキー入力時にTabキーの動作と等価"
    ''' <summary>
    ''' Enterキー入力でフォーカス移動
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dlgCalcTaniTrans_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Shift exactly; Ctrl+Shift+Enter therefore counts as forward.
        If (e.KeyCode = Keys.Enter) Then
            'フォーカス移動は、Shiftを押していなければ前へ、
            'Shiftを押していれば後ろへ
            Dim forward As Boolean = e.Modifiers <> Keys.Shift

            ' The arguments mean tab-stop controls only, nested containers included, and wrap from
            ' the last control back to the first.
            Me.SelectNextControl(Me.ActiveControl, _
                forward, True, True, True)
        End If

    End Sub
#End Region

#Region "入力内容選択"

    Private Sub txtJyuuryou_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaniJyuuryou.Enter, txtNTaniJyuuryou.Enter, txtKgfTaniJyuuryou.Enter, txtJyuuryou.Enter
        Dim txtBox As TextBox           'テキストボックスコントロールを格納

        ' ActiveControl is read instead of sender, and the TypeOf guard skips the selection when
        ' focus is not on a TextBox.
        If TypeOf Me.ActiveControl Is TextBox Then
            txtBox = CType(Me.ActiveControl, TextBox)
            txtBox.SelectAll()    '全選択
        End If
    End Sub

#End Region

#Region "データチェック"

    '=======================
    'フォーカスが外れた時にデータチェック
    '=======================
    Private Sub txtJyuuryou_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaniJyuuryou.Leave, txtNTaniJyuuryou.Leave, txtKgfTaniJyuuryou.Leave, txtJyuuryou.Leave
        ' All four inputs are re-checked whenever any one of them loses focus, each against bounds
        ' chosen by its own unit combo.
        If cmbJyuuryou.SelectedIndex = 0 Then
            ' Bounds are passed as strings: 0 to 100000 when kN is the input unit, and 0 to
            ' 1000000 when kgf is the input unit.
            Call Cls.ClsMy.CheckValueScope(txtJyuuryou, "0", "100000", False, False)
        ElseIf cmbJyuuryou.SelectedIndex = 1 Then
            Call Cls.ClsMy.CheckValueScope(txtJyuuryou, "0", "1000000", False, False)
        End If

        If cmbTaniJyuuryou.SelectedIndex = 0 Then
            Call Cls.ClsMy.CheckValueScope(txtTaniJyuuryou, "0", "100000", False, False)
        ElseIf cmbTaniJyuuryou.SelectedIndex = 1 Then
            Call Cls.ClsMy.CheckValueScope(txtTaniJyuuryou, "0", "1000000", False, False)
        End If

        If cmbNTaniJyuuryou.SelectedIndex = 0 Then
            Call Cls.ClsMy.CheckValueScope(txtNTaniJyuuryou, "0", "100000", False, False)
        ElseIf cmbNTaniJyuuryou.SelectedIndex = 1 Then
            ' The upper bound for N/cm² input is 100 times the N/mm² bound, matching the 100:1
            ' area ratio.
            Call Cls.ClsMy.CheckValueScope(txtNTaniJyuuryou, "0", "10000000", False, False)
        End If

        If cmbKgfTaniJyuuryou.SelectedIndex = 0 Then
            Call Cls.ClsMy.CheckValueScope(txtKgfTaniJyuuryou, "0", "100000", False, False)
        ElseIf cmbKgfTaniJyuuryou.SelectedIndex = 1 Then
            Call Cls.ClsMy.CheckValueScope(txtKgfTaniJyuuryou, "0", "10000000", False, False)
        End If

    End Sub


    Private Sub textBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaniJyuuryou.TextChanged, txtNTaniJyuuryou.TextChanged, txtKgfTaniJyuuryou.TextChanged, txtJyuuryou.TextChanged
        '入力チェック
        If Not CType(sender, TextBox).Text = "" Then
            ' Empty text is skipped, so clearing a box, by the user or by CheckInputValue,
            ' triggers no check and no message.
            CheckInputValue(CType(sender, TextBox))
        End If
    End Sub

    ''' <summary>　
    ''' 入力した内容のチェックを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckInputValue(ByVal txtbox As TextBox)
        '貼り付け（ペースト）された場合
        If txtbox.Text.IndexOf(Environment.NewLine) >= 0 Then
            ' Assigning Text raises TextChanged again, so the text without line breaks is
            ' re-validated by that nested call; the early return avoids checking it twice.
            txtbox.Text = txtbox.Text.Replace(Environment.NewLine, "")
            Return
        End If

        Dim res As Boolean = True
        ' The value is only test-parsed here and then discarded. It is parsed as Double, while the
        ' converters later parse the same text as Single.
        Try
            '数字に変換できない場合はエラーになる
            Double.Parse(txtbox.Text)
        Catch ex As Exception
            res = False
        End Try
        '変換できない場合はエラー
        If res = False Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("正の数字のみ入力してください。", "入力チェック", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Clearing the box re-enters TextChanged with empty text, which is skipped, so the
            ' message is shown only once.
            txtbox.Text = ""
            Return
        End If

    End Sub


    ''' <summary>
    ''' 文字入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNTaniJyuuryou.KeyPress, txtKgfTaniJyuuryou.KeyPress, txtTaniJyuuryou.KeyPress, txtJyuuryou.KeyPress
        ' KeyPress filtering lets through only digits, Backspace and '.', so '-' and letters
        ' cannot be typed. Pasted text bypasses this handler and is caught by the Double.Parse
        ' check in CheckInputValue instead.
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            ' Several '.' characters can still be typed; text such as "1.2.3" then fails the parse
            ' in CheckInputValue, which shows the message and clears the box.
            If e.KeyChar <> Convert.ToChar(Keys.Back) AndAlso e.KeyChar <> "."c Then
                e.Handled = True
            End If
        End If
    End Sub

#End Region


End Class
