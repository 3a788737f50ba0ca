' Restricts and checks numeric entry in text boxes and grid columns, shows help text, and switches
' both between two value sets chosen by UNIT: 1 picks the SI settings and any other value picks
' CGS. Derived forms register controls through SetCtrMsg, setScope_CGS, SetInput and setDgvInput.
' Each of these stores its settings in a dictionary keyed by the control or column and attaches an
' event handler. The handlers read UNIT when the event fires, so a change of UNIT applies from the
' next keystroke, focus change or Leave without registering again. Results reach derived forms
' through the overridable hooks checkScopeEnd and helpMsg.
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

Public Class BaseForm

    ''' <summary>
    ''' Sets which characters a numeric field accepts: PLUS takes digits only, PLUS_POINT adds '.',
    ''' MINUS adds '-', and MINUS_POINT takes all three. NON matches no Select Case branch in the
    ''' key filters, so every key passes.
    ''' </summary>
    Public Enum INPUT As Integer
        PLUS
        PLUS_POINT
        MINUS
        MINUS_POINT
        NON
    End Enum

    ''' <summary>
    ''' Holds the key filter for one control, one entry per unit system. If SI is left as NON, the
    ''' CGS filter is also used in SI mode.
    ''' </summary>
    Public Structure S_LIMIT
        Dim CGS As INPUT
        Dim SI As INPUT
    End Structure

    ''' <summary>
    ''' Holds the help text per unit system. If SI is left as Nothing, the CGS text is used in SI
    ''' mode.
    ''' </summary>
    Public Structure S_MSG
        Dim CGS As String
        Dim SI As String
    End Structure

    ''' <summary>
    ''' Holds the decimal places and bounds per unit system. Bounds are kept as strings, shown as
    ''' typed in messages and converted with CDbl only when checked, so they must parse as numbers.
    ''' </summary>
    Public Structure S_SCOPE
        Dim roundCGS As Integer
        Dim minCGS As String
        Dim maxCGS As String
        Dim roundSI As Integer
        Dim minSI As String
        Dim maxSI As String
    End Structure

#Region "フィールド/プロパティ"
    ''' <summary>
    ''' Holds every control that has help text. txtBoxAllClear and txtBoxNullCheck also use its keys
    ''' as their list of text boxes, so a text box never passed to SetCtrMsg is skipped by both.
    ''' </summary>
    Dim m_helpMsg As New Dictionary(Of Control, S_MSG)
    Dim m_txtInput As New Dictionary(Of Control, S_LIMIT)
    Dim m_dgvInput As New Dictionary(Of DataGridViewColumn, S_LIMIT)
    Dim m_Scope_CGS As New Dictionary(Of Control, S_SCOPE)
    ''' <summary>
    ''' A value of 1 selects the SI settings; every other value, including the default 0, selects
    ''' CGS.
    ''' </summary>
    Dim m_unit As Integer = 0
    ''' <summary>
    ''' Holds the editing control of the grid cell being edited. It is set when the control is
    ''' shown, so TextEditCtrl_KeyPress can reach its grid and column.
    ''' </summary>
    Dim TextEditCtrl As DataGridViewTextBoxEditingControl

#End Region

    Public Property UNIT() As Integer
        Get
            Return m_unit
        End Get
        Set(ByVal value As Integer)
            m_unit = value
        End Set
    End Property

    Private Sub BaseForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter moves focus the way Tab does. Only Shift on its own with Enter goes backward,
        ' because Modifiers must equal Shift exactly.
        If e.KeyCode = Keys.Enter Then
            Dim backflg As Boolean
            If Not e.Modifiers = Keys.Shift Then
                backflg = True
            Else
                backflg = False
            End If

            ' Compares the exact type, so a grid of this type keeps Enter for itself, but
            ' subclasses of it do not.
            If Me.ActiveControl.GetType Is GetType(DataGridView_Cust) Then
            Else
                Me.SelectNextControl(Me.ActiveControl, backflg, True, True, True)
            End If
        End If
    End Sub

    Protected Sub txtBoxAllClear()
        'テキストボックスの全クリア(NOTE:全テキストボックスが登録されていることが前提)
        For Each ctrl As Control In m_helpMsg.Keys
            If TypeOf ctrl Is TextBox Then
                CType(ctrl, TextBox).Clear()
            End If
        Next
    End Sub

    Protected Function txtBoxNullCheck() As TextBox
        'テキストボックスの未入力チェック
        txtBoxNullCheck = Nothing
        ' The loop does not stop at the first match, so the result is the last visible empty text
        ' box in dictionary order, or Nothing if none is empty. Hidden boxes are never reported.
        For Each ctrl As Control In m_helpMsg.Keys
            If TypeOf ctrl Is TextBox Then
                Dim txtBox As TextBox = CType(ctrl, TextBox)
                If txtBox.Visible Then
                    If txtBox.Text = Nothing OrElse txtBox.Text = "" Then
                        txtBoxNullCheck = txtBox
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' テキストボックスの入力値範囲設定
    ''' </summary>
    Protected Sub setScope_CGS(ByVal txtBox As TextBox, ByVal round_CGS As Integer, ByVal min_CGS As String, ByVal max_CGS As String, Optional ByVal round_SI As Integer = 0, Optional ByVal min_SI As String = Nothing, Optional ByVal max_SI As String = Nothing)
        ' Only the sign and the point in the minimum decide the key filter: a minimum of "-10.5"
        ' gives MINUS_POINT and "0" gives PLUS. The maximum and the decimal count are not
        ' consulted.
        Dim input_CGS = INPUT.NON
        Dim input_SI = INPUT.NON
        Dim limit As S_SCOPE
        limit.roundCGS = round_CGS
        limit.minCGS = min_CGS
        limit.maxCGS = max_CGS
        limit.roundSI = round_SI
        limit.minSI = min_SI
        limit.maxSI = max_SI
        ' Assigning through the indexer replaces earlier settings for the same box, but the
        ' AddHandler calls below run on every call, so each call adds one more Leave and KeyPress
        ' handler.
        m_Scope_CGS(txtBox) = limit

        If InStr(min_CGS, "-", CompareMethod.Binary) > 0 Then
            If InStr(min_CGS, ".", CompareMethod.Binary) > 0 Then
                input_CGS = INPUT.MINUS_POINT
            Else
                input_CGS = INPUT.MINUS
            End If
        Else
            If InStr(min_CGS, ".", CompareMethod.Binary) > 0 Then
                input_CGS = INPUT.PLUS_POINT
            Else
                input_CGS = INPUT.PLUS
            End If
        End If


        ' Without an SI minimum the SI filter stays NON, and checkInput then uses the CGS filter
        ' in SI mode.
        If min_SI = Nothing Then
        Else
            If InStr(min_SI, "-", CompareMethod.Binary) > 0 Then
                If InStr(min_SI, ".", CompareMethod.Binary) > 0 Then
                    input_SI = INPUT.MINUS_POINT
                Else
                    input_SI = INPUT.MINUS
                End If
            Else
                If InStr(min_SI, ".", CompareMethod.Binary) > 0 Then
                    input_SI = INPUT.PLUS_POINT
                Else
                    input_SI = INPUT.PLUS
                End If
            End If
        End If

        SetInput(txtBox, input_CGS, input_SI)

        'スコープを超えないチェック処理
        AddHandler txtBox.Leave, AddressOf checkScope

    End Sub

    Private Sub checkScope(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ResultFlg As Boolean = True
        Dim strMin As String = ""
        Dim strMax As String = ""
        Dim strTxt As String = CType(sender, TextBox).Text
        Dim dblTxt As Double

        ' An empty box is accepted as it is, and checkScopeEnd is not called.
        If CType(sender, TextBox).Text = "" Then
            Exit Sub
        End If

        ' Text that does not parse, or that starts with '.', is rejected before rounding. The box
        ' is cleared and refocused, and checkScopeEnd is not called for it.
        If Not Double.TryParse(strTxt, dblTxt) = True Then
            'Double変換できない場合
            PLCMessage.S017EndlessT.MSG_InputErr()
            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
            Exit Sub
        ElseIf InStr(CType(sender, TextBox).Text, ".", CompareMethod.Binary) = 1 Then
            'ピリオドが先頭にくる場合
            PLCMessage.S017EndlessT.MSG_InputErr()
            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
            Exit Sub
        End If

        ' This lookup relies on the box having been registered by setScope_CGS, the only place
        ' this handler is attached.
        Dim limit As S_SCOPE = m_Scope_CGS(sender)

        ' Decimal places follow SI only when UNIT is 1 and roundSI is non-zero. The bounds below
        ' follow SI only when UNIT is 1 and minSI is set, so the two choices are made separately.
        If m_unit = 1 AndAlso limit.roundSI <> 0 Then
            dblTxt = MathSn.MyRoundDown(CDec(dblTxt), limit.roundSI, False, "")
        Else
            dblTxt = MathSn.MyRoundDown(CDec(dblTxt), limit.roundCGS, False, "")
        End If

        CType(sender, TextBox).Text = dblTxt

        ' Both bounds are inclusive, and the rounded value, not the typed one, is compared.
        If m_unit = 1 AndAlso limit.minSI <> Nothing Then
            If dblTxt < CDbl(limit.minSI) OrElse CDbl(limit.maxSI) < dblTxt Then
                ResultFlg = False
                strMin = limit.minSI
                strMax = limit.maxSI
            End If
        Else
            If dblTxt < CDbl(limit.minCGS) OrElse CDbl(limit.maxCGS) < dblTxt Then
                ResultFlg = False
                strMin = limit.minCGS
                strMax = limit.maxCGS
            End If
        End If

        If ResultFlg Then
            ' Builds a fixed-decimal format: roundCGS of 2 gives "0.00", so 12.3 is shown as
            ' "12.30".
            Dim strf As String = "0."
            If m_unit = 1 AndAlso limit.roundSI <> 0 Then
                For i As Integer = 0 To limit.roundSI - 1
                    strf &= "0"
                Next
            Else
                For i As Integer = 0 To limit.roundCGS - 1
                    strf &= "0"
                Next
            End If

            CType(sender, TextBox).Text = Format(dblTxt, strf)
        Else
            'スコープNG
            MessageBoxCust.Show("入力値が範囲外です。" + Environment.NewLine + "【入力可能範囲:" + strMin + "～" + strMax + "】", _
               "入力値の規定オーバー", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            CType(sender, TextBox).Clear()
            CType(sender, TextBox).Focus()
        End If

        ' Runs for both in-range and out-of-range values, passing the box and the result to
        ' derived forms.
        checkScopeEnd(sender, ResultFlg)
    End Sub

    ''' <summary>
    ''' 子フォームでオーバーライドされるscopeチェックの終端処理
    ''' </summary>
    ''' <param name="ctrl">対象コントロール</param>
    ''' <param name="ok">スコープチェック結果</param>
    Protected Overridable Sub checkScopeEnd(ByVal ctrl As Control, ByVal ok As Boolean)
        '子側でオーバーライドされる
    End Sub

    ''' <summary>
    ''' テキストボックスの入力制御を行う
    ''' </summary>
    ''' <param name="txtBox">対象コントロール</param>
    ''' <param name="input_CGS">CGS単位での入力値</param>
    ''' <param name="input_SI">SI単位での入力値</param>
    Protected Sub SetInput(ByVal txtBox As TextBox, ByVal input_CGS As INPUT, Optional ByVal input_SI As INPUT = INPUT.NON)
        ' Stores the filter per box and attaches checkInput, which looks the box up again on each
        ' key press.
        Dim limit As S_LIMIT
        limit.CGS = input_CGS
        limit.SI = input_SI
        m_txtInput(txtBox) = limit
        AddHandler txtBox.KeyPress, AddressOf checkInput
    End Sub

#Region "DGV用の入力規制処理"

    'NOTE:まずは数値のみDGV入力制限うける


    Private Sub TextEditCtrl_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Takes the column from the grid's current cell, because one editing control serves all
        ' text cells of the grid.
        Dim dgv As DataGridView = TextEditCtrl.EditingControlDataGridView
        Dim col As DataGridViewColumn = dgv.Columns(dgv.CurrentCell.ColumnIndex)

        ' Backspace is always allowed so typed text can be corrected. Any other key outside the
        ' active set, including other control keys, is suppressed.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
            Exit Sub
        End If

        Dim limit As INPUT

        ' Columns never passed to setDgvInput accept every key.
        If Not m_dgvInput.ContainsKey(col) Then
            Exit Sub
        End If

        If m_unit = 1 AndAlso m_dgvInput(col).SI <> INPUT.NON Then
            limit = m_dgvInput(col).SI
        Else
            limit = m_dgvInput(col).CGS
        End If

        Select Case limit
            Case INPUT.MINUS
                If InStr("-0123456789", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.MINUS_POINT
                If InStr("-0123456789.", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS
                If InStr("0123456789", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS_POINT
                If InStr("0123456789.", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
        End Select
    End Sub

    Private Sub checkInput(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim limit As INPUT

        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
            Exit Sub
        End If

        ' This lookup relies on the sender having been registered by SetInput, the only place this
        ' handler is attached.
        If m_unit = 1 AndAlso m_txtInput(sender).SI <> INPUT.NON Then
            limit = m_txtInput(sender).SI
        Else
            limit = m_txtInput(sender).CGS
        End If

        ' Each character is checked on its own, so the count and position of '-' or '.' are not
        ' enforced here. Text that does not parse is caught by checkScope on Leave when a range is
        ' set.
        Select Case limit
            Case INPUT.MINUS
                If InStr("-0123456789", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.MINUS_POINT
                If InStr("-0123456789.", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS
                If InStr("0123456789", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS_POINT
                If InStr("0123456789.", e.KeyChar, CompareMethod.Binary) = 0 Then
                    e.Handled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' DataGridView上での入力制御を行う
    ''' </summary>
    ''' <param name="dgvClm">対象コントロール</param>
    ''' <param name="input_CGS">CGS単位での入力値</param>
    ''' <param name="input_SI">SI単位での入力値</param>
    Protected Sub setDgvInput(ByVal dgvClm As DataGridViewColumn, ByVal input_CGS As INPUT, Optional ByVal input_SI As INPUT = INPUT.NON)
        ' Grid-level handlers are attached on every call, so registering several columns of one
        ' grid attaches them once per column.
        Dim limit As S_LIMIT
        limit.CGS = input_CGS
        limit.SI = input_SI
        m_dgvInput(dgvClm) = limit
        Dim dgv As DataGridView = dgvClm.DataGridView
        AddHandler dgv.EditingControlShowing, AddressOf dgv_EditingControlShowing
        AddHandler dgv.CellEndEdit, AddressOf dgv_CellEndEdit

    End Sub

    Private Sub dgv_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        ' The cast assumes the grid is editing a text cell. A KeyPress handler is added each time
        ' an editing control is shown.
        TextEditCtrl = CType(e.Control, DataGridViewTextBoxEditingControl)
        AddHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress
    End Sub

    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        ' Mono's grid also raises CellEndEdit when its handle is created, before any editing
        ' control has been shown.
        If TextEditCtrl Is Nothing Then Exit Sub
        ' Removing the handler at the end of each edit stops handlers from piling up on the grid's
        ' reused editing control.
        RemoveHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress
    End Sub

#End Region

    ''' <summary>
    ''' Buttons and radio buttons show help when the mouse hovers over them; other controls show it
    ''' when they gain focus. The exact type is compared, so controls derived from these types take
    ''' the focus path.
    ''' </summary>
    Protected Sub SetCtrMsg(ByVal ctrl As Control, ByVal messageCGS As String, Optional ByVal messageSI As String = Nothing)
        Dim msg As S_MSG
        msg.CGS = messageCGS
        msg.SI = messageSI
        m_helpMsg(ctrl) = msg
        If ctrl.GetType() Is GetType(RadioButton) OrElse ctrl.GetType() Is GetType(Button) Then
            AddHandler ctrl.MouseEnter, AddressOf sendMsg
        Else
            AddHandler ctrl.Enter, AddressOf sendMsg
        End If
    End Sub

    Private Sub sendMsg(ByVal sender As Object, ByVal e As EventArgs)
        Dim msg As String
        Dim limit As S_SCOPE = New S_SCOPE
        If UNIT = 1 Then
            If m_helpMsg(sender).SI <> Nothing Then
                msg = m_helpMsg(sender).SI
            Else
                msg = m_helpMsg(sender).CGS
            End If
        Else
            msg = m_helpMsg(sender).CGS
        End If

        ' $MIN$ and $MAX$ are replaced with the active unit system's bounds only if the control
        ' also has a range from setScope_CGS. For example, "Range $MIN$-$MAX$" with a minimum of
        ' "0" and a maximum of "100" becomes "Range 0-100".
        If m_Scope_CGS.TryGetValue(sender, limit) Then
            If m_unit = 1 AndAlso limit.minSI <> Nothing Then
                msg = Replace(msg, "$MAX$", limit.maxSI)
                msg = Replace(msg, "$MIN$", limit.minSI)
            Else
                msg = Replace(msg, "$MAX$", limit.maxCGS)
                msg = Replace(msg, "$MIN$", limit.minCGS)
            End If
        End If

        ' Empty help text is not passed on to helpMsg.
        If msg <> Nothing Then
            helpMsg(msg, sender)
        End If
    End Sub

    ''' <summary>
    ''' Receives the final help text, with placeholders already replaced, together with the control
    ''' that triggered it.
    ''' </summary>
    Protected Overridable Sub helpMsg(ByVal message As String, ByVal sender As Object)
        '子側でオーバーライドされる
    End Sub

End Class
