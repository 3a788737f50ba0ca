' Extends the DataGridView with optional behaviours set through designer properties. These are row
' numbers painted in the row headers, Enter and Left/Right keys that move the current cell, a
' floor on the row count for Delete, and navigation that lands only on visible, editable cells.
' Keys go through both ProcessDialogKey and ProcessDataGridViewKey, and each branches first on
' TabStopNotReadOnly. When it is off, keys become the base grid's own up, down, Tab and Shift+Tab
' moves. When it is on, NextCell or PreviousCell picks the target and the matching Move method
' sets it, leaving the grid at its ends only when called from ProcessDataGridViewKey.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Gslsn08.Win.Forms   'MessageBoxCust

Public Class DataGridView_Cust
    Inherits DataGridView

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub


#Region "RowNumberの表示"
    Private _debug As [Boolean] = True


    ''' <summary>
    ''' Off by default; when on, RowPostPaint draws the numbers and resizes the header column.
    ''' </summary>
    Private _ShowNumber As Boolean = False
    <Description("行番号を振るかどうかを指定します。"), DefaultValue(False), Category("表示2")> _
    Public Property ShowRowNumber() As Boolean
        Get
            Return Me._ShowNumber
        End Get
        Set(ByVal value As Boolean)
            Me._ShowNumber = value
        End Set
    End Property

    ''' <summary>
    ''' DebuggerStepThrough keeps the debugger from stopping in this handler, which runs once for
    ''' every painted row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub DataGridView_Cust_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles Me.RowPostPaint
        If Me.ShowRowNumber = False Then Return
        Dim rect As Rectangle
        ' The text area spans the header minus 4 pixels, so right-aligned numbers keep a small gap
        ' from the header edge; the number shown is the zero-based row index plus one.
        rect = New Rectangle(e.RowBounds.Location.X, e.RowBounds.Location.Y, Me.RowHeadersWidth - 4, Me.Rows(e.RowIndex).Height)

        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), Me.RowHeadersDefaultCellStyle.Font, rect, Me.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)

        ' Widens the header by 5 pixels per extra digit of RowCount, so 150 rows give 43; a
        ' million rows or more leave the width as it is. RowCount includes the new-row
        ' placeholder, so 9 data rows plus it already use the two-digit width.
        With Me
            Select Case .RowCount
                Case 0 To 9
                    .RowHeadersWidth = 33
                Case 10 To 99
                    .RowHeadersWidth = 38
                Case 100 To 999
                    .RowHeadersWidth = 43
                Case 1000 To 9999
                    .RowHeadersWidth = 48
                Case 10000 To 99999
                    .RowHeadersWidth = 53
                Case 100000 To 999999
                    .RowHeadersWidth = 58
                Case Else
            End Select
        End With

    End Sub
#End Region

#Region "入力キー"
    ''' <summary>
    ''' None keeps the base Enter behaviour, UpDown moves to the row below or above, and LeftRight
    ''' moves like Tab or Shift+Tab; with TabStopNotReadOnly on, both non-None modes step through
    ''' editable cells the same way.
    ''' </summary>
    Public Enum EnterMode_Type As Integer
        None
        LeftRight
        UpDown
    End Enum

    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None
    <Category("キー"), _
    Description("Enterキーによるフォーカスの上下、左右の移動を有効にします。")> _
    Public Property EnterFocus() As EnterMode_Type
        Get
            Return Me._EnterFocus
        End Get
        Set(ByVal value As EnterMode_Type)
            Me._EnterFocus = value
        End Set
    End Property
    ''' <summary>
    ''' The designer finds ShouldSerialize and Reset methods by name: the property is written to
    ''' designer code only when it differs from None, and Reset restores None.
    ''' </summary>
    Private Function ShouldSerializeEnterFocus() As Boolean
        Return Not EnterFocus.Equals(EnterMode_Type.None)
    End Function
    Private Sub ResetEnterFocus()
        Me._EnterFocus = EnterMode_Type.None
    End Sub


    ''' <summary>
    ''' LeftRight makes the Right and Left arrows act as Tab and Shift+Tab, so at a row end they
    ''' continue onto the next or previous row.
    ''' </summary>
    Public Enum RightLeftMode_Type As Integer
        None
        LeftRight
    End Enum

    Private _RightLeftFocus As RightLeftMode_Type = RightLeftMode_Type.None
    <Description("Right,Leftキーによるフォーカスの左右での改行移動を有効にします。"), Category("キー")> _
    Public Property RightLeftFocus() As RightLeftMode_Type
        Get
            Return Me._RightLeftFocus
        End Get
        Set(ByVal value As RightLeftMode_Type)
            Me._RightLeftFocus = value
        End Set
    End Property
    Private Function ShouldSerializeRightLeftFocus() As Boolean
        Return Not RightLeftFocus.Equals(RightLeftMode_Type.None)
    End Function
    Private Sub ResetRightLeftFocus()
        Me._RightLeftFocus = RightLeftMode_Type.None
    End Sub

    'ProcessDialogKey の方
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Masking with Keys.KeyCode drops Shift, Ctrl and Alt before comparing, while the modifier
        ' test counts only Shift alone as backward; Ctrl+Enter and Shift+Ctrl+Enter both move
        ' forward.
        If (Me.TabStopNotReadOnly = False) Then
            If EnterFocus = EnterMode_Type.UpDown Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    'Enter 押された
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        Return ProcessDownKey(keyData)
                    Else
                        Return ProcessUpKey(keyData)
                    End If
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    'Enter 押された
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        ' The nested call with Tab reenters this method, matches none of its
                        ' branches and falls through to the base Tab handling.
                        Return ProcessDialogKey(Keys.Tab)
                    Else
                        ' Keys.LButton Or Keys.Back combines the values 1 and 8 into 9, the Tab
                        ' key code, so with Shift this asks for a Shift+Tab move.
                        Return ProcessDialogKey(Keys.LButton Or Keys.Back Or Keys.Shift)
                    End If
                End If
            End If

            ' Checked after the Enter block, so Right and Left behave the same whatever EnterFocus
            ' holds.
            If RightLeftFocus = RightLeftMode_Type.LeftRight Then
                If (keyData And Keys.KeyCode) = Keys.Right Then
                    Return ProcessDialogKey(Keys.Tab)
                ElseIf (keyData And Keys.KeyCode) = Keys.Left Then
                    Return ProcessDialogKey(Keys.LButton Or Keys.Back Or Keys.Shift)
                End If
            End If

            Return MyBase.ProcessDialogKey(keyData)

        ElseIf Me.TabStopNotReadOnly Then
            If EnterFocus = EnterMode_Type.UpDown Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    'Enter 押された
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        ' The move is done here; NextCellMove gets no argument, so at the last
                        ' editable cell focus stays in the grid.
                        Me.NextCellMove()
                        Return False
                    Else
                        Me.PreviousCellMove()
                        Return False
                    End If
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    'Enter 押された
                    If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                        Me.NextCellMove()
                        Return False
                    Else
                        Me.PreviousCellMove()
                        Return False
                    End If
                End If
            End If

            ' In this mode Tab and Shift+Tab are always taken over, even with EnterFocus None, so
            ' they too skip read-only and hidden cells.
            If ((keyData And Keys.KeyCode) = Keys.Tab) Then
                If ((keyData And Keys.Modifiers) <> Keys.Shift) Then
                    Me.NextCellMove()
                    Return False
                Else
                    Me.PreviousCellMove()
                    Return False
                End If
            End If

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then
                If (keyData And Keys.KeyCode) = Keys.Right Then
                    Me.NextCellMove()
                    Return False
                ElseIf (keyData And Keys.KeyCode) = Keys.Left Then
                    Me.PreviousCellMove()
                    Return False
                End If
            End If

        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    ''' <summary>
    ''' Mirrors ProcessDialogKey for keys the grid handles itself, reading the key code and
    ''' modifiers from e with the same Shift-only rule.
    ''' </summary>
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        If (Me.TabStopNotReadOnly = False) Then
            If EnterFocus = EnterMode_Type.UpDown Then
                If e.KeyCode = Keys.Enter Then
                    'Enter 押された
                    If e.Modifiers <> Keys.Shift Then
                        ' Only the key code is passed, so the base move runs as if no modifier was
                        ' held.
                        Return ProcessDownKey(e.KeyCode)
                    Else
                        Return ProcessUpKey(e.KeyCode)
                    End If
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If e.KeyCode = Keys.Enter Then
                    'Enter 押された
                    If e.Modifiers <> Keys.Shift Then
                        Return ProcessDialogKey(Keys.Tab)
                    Else
                        Return ProcessDialogKey(Keys.LButton Or Keys.Back Or Keys.Shift)
                    End If
                End If
            End If

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then
                If e.KeyCode = Keys.Right Then
                    Return ProcessDialogKey(Keys.Tab)
                ElseIf e.KeyCode = Keys.Left Then
                    Return ProcessDialogKey(Keys.LButton Or Keys.Back Or Keys.Shift)
                End If
            End If
            Return MyBase.ProcessDataGridViewKey(e)

        ElseIf Me.TabStopNotReadOnly Then
            Dim frm As Form = CType(Me.TopLevelControl, Form)
            If EnterFocus = EnterMode_Type.UpDown Then
                If e.KeyCode = Keys.Enter Then
                    'Enter 押された
                    If e.Modifiers <> Keys.Shift Then
                        ' True lets focus leave the grid for the next control once no editable
                        ' cell remains; only this UpDown case marks the key handled and returns
                        ' True.
                        Me.NextCellMove(True)
                        e.Handled = True
                        Return True
                    Else
                        Me.PreviousCellMove(True)
                        e.Handled = True
                        Return True
                    End If
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If e.KeyCode = Keys.Enter Then
                    'Enter 押された
                    If e.Modifiers <> Keys.Shift Then
                        Me.NextCellMove(True)
                        Return False
                    Else
                        Me.PreviousCellMove(True)
                        Return False
                    End If
                End If
            End If
            If (e.KeyCode = Keys.Tab) Then
                If e.Modifiers <> Keys.Shift Then
                    Me.NextCellMove(True)
                    Return False
                Else
                    Me.PreviousCellMove(True)
                    Return False
                End If
            End If
            If RightLeftFocus = RightLeftMode_Type.LeftRight Then
                If (e.KeyCode = Keys.Right) Then
                    Me.NextCellMove(True)
                    Return False
                ElseIf (e.KeyCode = Keys.Left) Then
                    Me.PreviousCellMove(True)
                    Return False
                End If
            End If

        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function
#End Region

#Region "削除されたくない行数"
    Private _NotDeleteRowCount As Integer = 0
    <Description("入力された行数より少ない行数に出来ないようにします。"), Category("キー")> _
    Public Property NotDeleteRowCount() As Integer
        Get
            Return _NotDeleteRowCount
        End Get
        Set(ByVal value As Integer)
            ' A negative value is refused with a message and the previous value is kept.
            If value < 0 Then
                MessageBoxCust.Show("負の値は指定できません。", "正の整数を入力してください。", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                _NotDeleteRowCount = value
            End If
        End Set
    End Property
    Private Function ShouldSerializeNotDeleteRowCount() As Boolean
        Return Not NotDeleteRowCount.Equals(0)
    End Function
    Private Sub ResetNotDeleteRowCount()
        Me._NotDeleteRowCount = 0
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Only a bare Delete is checked; Shift+Delete and other combinations go straight to the
        ' base handler.
        If e.KeyData = Keys.Delete Then
            If Me.NotDeleteRowCount > 0 Then
                ' Counts the rows left after deleting the selection, not counting the new-row
                ' placeholder. With 6 rows including the placeholder and 2 selected, 6 - 2 - 1 =
                ' 3, so a floor of 4 blocks the delete. SelectedRows holds only whole selected
                ' rows, so a cell selection subtracts nothing.
                Dim mcnt = Me.Rows.Count - Me.SelectedRows.Count - If(Me.AllowUserToAddRows, 1, 0)
                If mcnt < Me.NotDeleteRowCount Then
                    ' Skipping the base handler here is what stops the deletion.
                    MessageBoxCust.Show("レコードを【" & NotDeleteRowCount & "行】以下にすることはできません。", "行削除上限オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MyBase.OnKeyDown(e)   '削除の操作を許可
                End If
            Else
                MyBase.OnKeyDown(e)   '制限されていない
            End If
        Else
            MyBase.OnKeyDown(e)
        End If
    End Sub
#End Region

#Region "readonly外の行のみタブで移れるようにする"
    Private _TabStopNotReadOnly As Boolean = False
    <Description("ReadOnlyでないセルのみにTabStopを行うかどうか。"), DefaultValue(False), Category("動作2")> _
    Public Property TabStopNotReadOnly() As Boolean
        Get
            Return Me._TabStopNotReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me._TabStopNotReadOnly = value
        End Set
    End Property
    ''' <summary>
    ''' When the grid gains focus with no current cell, picks the first visible, editable cell,
    ''' scanning rows top to bottom and columns by index. An empty grid hands focus on to the next
    ''' control instead.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        If Me.RowCount <> 0 Then
            If Me.CurrentCell Is Nothing Then
                Dim i, j As Integer
                For i = 0 To Me.Rows.Count - 1
                    For j = 0 To Me.Columns.Count - 1
                        If Me.Rows(i).Cells(j).Visible Then
                            If Me.Rows(i).Cells(j).ReadOnly = False Then
                                Me.CurrentCell = Me.Rows(i).Cells(j)
                                Return
                            End If
                        End If
                    Next
                Next
            End If
        Else
            Dim frm As Form = CType(Me.TopLevelControl, Form)
            frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
        End If
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' Searches forward: first the rest of the current row, then each later row from column 0, and
    ''' returns the first visible, non-read-only cell. Returns Nothing when none remains or no row
    ''' is current. Columns go by index, not display order, and Rows.Count includes the new-row
    ''' placeholder, so that row can be chosen.
    ''' </summary>
    Private Function NextCell() As DataGridViewCell
        If Not Me.CurrentRow Is Nothing Then
            Dim y, x, x1 As Integer
            For y = Me.CurrentRow.Index To Me.Rows.Count - 1
                If Me.CurrentRow.Index = y Then
                    For x = Me.CurrentCell.ColumnIndex + 1 To Me.Columns.Count - 1
                        If Me.CurrentCell.ColumnIndex + 1 > Me.Columns.Count - 1 Then Exit For
                        If Me.Rows(y).Cells(x).Visible = True Then
                            If Me.Rows(y).Cells(x).ReadOnly = False Then
                                Return Me.Rows(y).Cells(x)
                            End If
                        End If
                    Next
                Else
                    If Me.CurrentRow.Index < y Then
                        For x1 = 0 To Me.Columns.Count - 1
                            If Me.Rows(y).Cells(x1).Visible = True Then
                                If Me.Rows(y).Cells(x1).ReadOnly = False Then
                                    Return Me.Rows(y).Cells(x1)
                                End If
                            End If
                        Next
                    End If
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Mirrors NextCell backwards: cells left of the current one, then each earlier row from its
    ''' last column, returning Nothing at the start of the grid.
    ''' </summary>
    Private Function PreviousCell() As DataGridViewCell
        If Not Me.CurrentRow Is Nothing Then
            Dim y, x, x1 As Integer
            For y = Me.CurrentRow.Index To 0 Step -1
                If Me.CurrentRow.Index = y Then
                    For x = Me.CurrentCell.ColumnIndex - 1 To 0 Step -1
                        If Me.CurrentCell.ColumnIndex < 0 Then Exit For
                        If Me.Rows(y).Cells(x).Visible = True Then
                            If Me.Rows(y).Cells(x).ReadOnly = False Then
                                Return Me.Rows(y).Cells(x)
                            End If
                        End If
                    Next
                Else
                    If Me.CurrentRow.Index > y Then
                        For x1 = Me.ColumnCount - 1 To 0 Step -1
                            If Me.Rows(y).Cells(x1).Visible = True Then
                                If Me.Rows(y).Cells(x1).ReadOnly = False Then
                                    Return Me.Rows(y).Cells(x1)
                                End If
                            End If
                        Next
                    End If
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' When NextCell finds nothing and nextCtrl is True, focus moves to the next tab stop on the
    ''' form, wrapping, and Focus is called on the control that is then active.
    ''' </summary>
    Private Sub NextCellMove(Optional ByVal nextCtrl As Boolean = False)
        Dim c As DataGridViewCell = NextCell()
        Dim frm As Form = CType(Me.TopLevelControl, Form)
        If c Is Nothing Then
            If nextCtrl Then
                frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
                frm.ActiveControl.Focus()
            End If
        Else
            ' Setting CurrentCell can throw when the pending edit cannot be committed; swallowing
            ' the exception leaves the current cell where it was.
            Try
                Me.CurrentCell = c
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub PreviousCellMove(Optional ByVal preCtrl As Boolean = False)
        Dim c As DataGridViewCell = PreviousCell()
        Dim frm As Form = CType(Me.TopLevelControl, Form)
        If c Is Nothing Then
            If preCtrl Then
                ' False searches backwards, so focus goes to the previous tab stop, wrapping past
                ' the first control.
                frm.SelectNextControl(frm.ActiveControl, False, True, True, True)
            End If
        Else
            Try
                Me.CurrentCell = c
            Catch ex As Exception
            End Try
        End If
    End Sub

#End Region

End Class
