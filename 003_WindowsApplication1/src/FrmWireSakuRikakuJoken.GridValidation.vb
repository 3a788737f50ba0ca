' Validates, normalises and completeness-checks the entries on this form, and sets up its input
' ranges, help texts and rope grids. Each grid's CellValidating handler rejects an out-of-range
' entry by setting e.Cancel and calling CancelEdit. Its CellValidated handler then rewrites the
' accepted value as text with a fixed number of decimals. The obstacle grid DataGridView2 depends
' on the span grid DataGridView1: its span number must name an existing, unused span, and its ℓ1
' is capped by that span's length. The modulus column of the three rope grids switches range and
' decimals with rdoKgf. CheckTextNULL_TAB walks the controls in tab order and hands each
' DataGridView_Cust grid to CheckDatagridNULL.
#Region "インポート"
Imports System.Math
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys
Imports WindowsApplication1.NegaRaltania

#End Region

Partial Public Class FrmWireSakuRikakuJoken
    Inherits BaseForm


    ''' <summary>
    ''' Runs after a DataGridView2 cell has passed CellValidating. For columns 1 to 3 it passes the
    ''' value to MathSn.MyRoundDown with one decimal place and stores the result as text formatted
    ''' "0.0", so a value of 5 is stored as "5.0". Column 0, the span number, is left exactly as
    ''' entered.
    ''' </summary>
    Private Sub DataGridView2_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValidated
        ''偏荷重（0.1刻みで切り捨て）
        Dim Index1 As Integer = e.ColumnIndex
        Dim Index2 As Integer = e.RowIndex
        ' An empty cell is skipped, so a cleared cell stays empty instead of going through the
        ' helper.
        If DataGridView2.Rows(Index2).Cells(Index1).Value = Nothing Then Return
        ' The three cases are identical; another column needing the same one-decimal treatment
        ' would be added as another case here.
        Select Case Index1
            Case 1
                DataGridView2.Rows(Index2).Cells(Index1).Value = Format((MathSn.MyRoundDown(DataGridView2.Rows(Index2).Cells(Index1).Value, 1, False, "")), "0.0")
            Case 2
                DataGridView2.Rows(Index2).Cells(Index1).Value = Format((MathSn.MyRoundDown(DataGridView2.Rows(Index2).Cells(Index1).Value, 1, False, "")), "0.0")
            Case 3
                DataGridView2.Rows(Index2).Cells(Index1).Value = Format((MathSn.MyRoundDown(DataGridView2.Rows(Index2).Cells(Index1).Value, 1, False, "")), "0.0")
        End Select
    End Sub
    ''' <summary>
    ''' Runs before an edit is committed. Value is the text as typed (FormattedValue). On rejection,
    ''' e.Cancel keeps the user in the cell and CancelEdit puts the cell's previous value back.
    ''' </summary>
    Private Sub DataGridView2_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating
        Dim Value As String = CType(e.FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex
        Dim Index2 As Integer = e.RowIndex
        ' While cmbRikakuKeikan has no selection, this handler accepts any text in every column of
        ' DataGridView2.
        If cmbRikakuKeikan.SelectedIndex = -1 Then
            Return
        End If
        Select Case Index1
            Case 0  '検討径間
                ' KeiNoCheck shows its own message boxes; this branch only cancels the edit.
                If Not KeiNoCheck(Value) Then
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                Else
                    ' Entering a span number unlocks columns 1 to 3 of that row, and clearing it
                    ' locks them again. CheckDatagridNULL skips read-only cells, so a row with no
                    ' span number is not reported as missing ℓ1, h1 or h2.
                    If Value <> "" Then
                        For i As Integer = 1 To 3
                            DataGridView2.Item(i, Index2).ReadOnly = False
                        Next
                    Else
                        For i As Integer = 1 To 3
                            DataGridView2.Item(i, Index2).ReadOnly = True
                        Next
                    End If
                End If
            Case 1  '偏荷重
                ' An empty ℓ1 is accepted here; a missing value is reported later by
                ' CheckDatagridNULL.
                If Not String.IsNullOrEmpty(Value) Then
                    ' KeiL1Check reads the committed span number in column 0 of this row, so the
                    ' ℓ1 limit follows whichever span that row already names.
                    If Not KeiL1Check(Value, Index2) Then
                        e.Cancel = True
                        DataGridView2.CancelEdit()
                    End If
                End If
            Case 2  '支持点高低差
                ' Unlike column 1, empty text is not screened out here; it goes to CheckValueScope
                ' like any other value.
                If Not Check.CheckValueScope(Value, "-200.0", "200.0", False) Then
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                End If
            Case 3  '吊上げ高さ
                If Not Check.CheckValueScope(Value, "1.0", "50.0", False) Then
                    e.Cancel = True
                    DataGridView2.CancelEdit()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Returns True for a blank span number, or for an integer from 1 to DataGridView1's row count
    ''' that no other row of DataGridView2 already uses. Example: with 3 rows in DataGridView1, "3"
    ''' passes if unused, while "0" or "4" shows the range message and returns False.
    ''' </summary>
    Private Function KeiNoCheck(ByVal CellValue As String) As Boolean
        Dim Kei As Integer

        ' With no span count chosen in cmbKeikan, every entry is rejected without a message, even
        ' a blank one.
        If String.IsNullOrEmpty(cmbKeikan.Text) Then
            Return False
        End If

        ' A blank value is accepted so that a row can be emptied. The caller then makes that row's
        ' other columns read-only.
        If String.IsNullOrEmpty(CellValue) Then
            Return True
        End If


        Kei = CType(CellValue, Integer)
        ' The span number is checked against the row count of DataGridView1, so span numbers are
        ' treated as 1-based positions in that grid.
        If Kei <= 0 OrElse Kei > DataGridView1.Rows.Count Then
            Call MsgBox("索道の径間Noに不正なデータがあります。" & vbNewLine & _
        "上記で入力したの索道径間に存在するか" & vbNewLine & _
        "確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
            Return False
        End If

        ' Compares against column 0 of every other row. The current row is excluded because during
        ' validation its cell still holds the value from before this edit.
        For Each dgvrow As DataGridViewRow In DataGridView2.Rows
            If dgvrow.Index <> DataGridView2.CurrentRow.Index AndAlso dgvrow.Cells(0).Value = CellValue Then  '画面上で変更中のセルは除外
                Call MsgBox("重複したNoがあります。確認の上再度入力下さい。", MsgBoxStyle.Exclamation, "入力エラー")
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Finds the DataGridView1 row whose column 0 equals the span number in column 0 of the given
    ''' DataGridView2 row. It then checks that CellValue lies from 1.0 up to that row's span length
    ''' in column 1. Example: span 2 with length 120.0 allows ℓ1 from 1.0 to 120.0, so 130.0 returns
    ''' False.
    ''' </summary>
    Private Function KeiL1Check(ByVal CellValue As String, ByVal row As Integer) As Boolean
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            If DataGridView2.Rows(row).Cells(0).Value = DataGridView1.Rows(i).Cells(0).Value Then
                ' A matched span that has no length yet blocks any ℓ1 entry and shows a message
                ' asking for the span length first.
                If DataGridView1.Rows(i).Cells(1).Value Is Nothing Then
                    Call MsgBox("索道の径間長が未入力です。", MsgBoxStyle.Exclamation, "径間長未入力")
                    Return False
                End If
                ' The length is turned into one-decimal text so it can be passed as the upper
                ' bound in the same form as the fixed bounds used elsewhere.
                Dim DgvVal As String = Format(CType(DataGridView1.Rows(i).Cells(1).Value, Decimal), "0.0")
                Return Check.CheckValueScope(CellValue, "1.0", DgvVal, False)
            End If
        Next
        ' If no DataGridView1 row matches, for example because the span number is blank, no range
        ' check is made and the value is accepted.
        Return True
    End Function
    '--------------------------------------------------------------------------
    ''索道データ
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        ' Checks DataGridView1: horizontal distance in column 1 from 1.0 to 999.0, and span height
        ' difference in column 2 from -200.0 to 200.0. Other columns are not checked.
        Dim Value As String = CType(e.FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex
        Dim Index2 As Integer = e.RowIndex
        ' Blank text returns at once, so an empty cell passes here and is reported only by
        ' CheckDatagridNULL.
        If String.IsNullOrEmpty(Value) Then Return
        Select Case Index1
            Case 1  '水平距離 1.0～999.0
                If Not Check.CheckValueScope(Value, "1.0", "999.0", False) Then
                    e.Cancel = True
                    DataGridView1.CancelEdit()
                End If
            Case 2  '径間差 -200.0～200.0
                If Not Check.CheckValueScope(Value, "-200.0", "200.0", False) Then
                    e.Cancel = True
                    DataGridView1.CancelEdit()
                End If
        End Select
    End Sub
    ''水平距離、径間差を小数点一桁に丸める
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        ''水平距離、径間差
        Dim Index1 As Integer = e.ColumnIndex
        Dim Index2 As Integer = e.RowIndex
        ' Applies the same one-decimal step as DataGridView2_CellValidated to columns 1 and 2. The
        ' "0.0" text stored in column 1 is what KeiL1Check later reads as the ℓ1 upper bound.
        If DataGridView1.Rows(Index2).Cells(Index1).Value = Nothing Then Return
        Select Case Index1
            Case 1
                DataGridView1.Rows(Index2).Cells(Index1).Value = Format((MathSn.MyRoundDown(DataGridView1.Rows(Index2). _
                   Cells(Index1).Value, 1, False, "")), "0.0")
            Case 2
                DataGridView1.Rows(Index2).Cells(Index1).Value = Format((MathSn.MyRoundDown(DataGridView1.Rows(Index2). _
                   Cells(Index1).Value, 1, False, "")), "0.0")
        End Select
    End Sub

    ''' <summary>
    ''' Visits controls in the order GetAllControls returns them, which is tab order, and stops at
    ''' the first empty TextBox text, empty ComboBox text or DataGridView_Cust grid that fails
    ''' CheckDatagridNULL. That control is put in errCtrl and False is returned. errCtrl is left
    ''' untouched when True is returned. No message is shown here for text boxes or combo boxes;
    ''' grid messages come from CheckDatagridNULL.
    ''' </summary>
    Public Function CheckTextNULL_TAB(ByRef errCtrl As Control) As Boolean
        Dim flag As Boolean
        '画面上のテキストボックスのTAGをチェックしNULL項目があれば
        '最初にNULLが発生したコントロールオブジェクトを返す。
        '関数の戻り値はNULLの有無で、NULLがなければTrueを返す。

        Dim lst As List(Of Control) = Me.GetAllControls()

        ' flag starts True, so a form with nothing empty returns True after the loop ends.
        flag = True
        For Each ctrl As Control In lst
            ''2011/06/28 datagridviewもチェック
            If (TypeOf ctrl Is TextBox) OrElse (TypeOf ctrl Is TextBox) Then
                If CType(ctrl, TextBox).Text = "" Then
                    errCtrl = ctrl
                    flag = False
                    Exit For
                End If
            ElseIf TypeOf ctrl Is ComboBox Then
                If CType(ctrl, ComboBox).Text = "" Then
                    errCtrl = ctrl
                    flag = False
                    Exit For
                End If
            ElseIf TypeOf ctrl Is DataGridView_Cust Then
                If Not CheckDatagridNULL(ctrl) Then
                    errCtrl = ctrl
                    flag = False
                    Exit For
                End If

            End If

        Next
        Return flag
    End Function

    ''' <summary>
    ''' Starts from GetNextControl(Me, True), the first control in tab order, and keeps calling
    ''' GetNextControl from the last control found until it returns Nothing. The list holds every
    ''' control visited, in that order.
    ''' </summary>
    Public Function GetAllControls() As List(Of Control)
        Dim ctrls As New List(Of Control)
        Dim ctrl As Control
        ctrl = GetNextControl(Me, True)
        Do

            ctrls.Add(ctrl)
            ctrl = GetNextControl(ctrl, True)
        Loop While Not ctrl Is Nothing

        Return ctrls
    End Function

    ''' <summary>
    ''' For DataGridView1 and DataGridView2, scans every cell row by row and skips read-only cells.
    ''' For the three rope grids, scans every column of row 0 only; DataGridSetting1 gives each of
    ''' them exactly one row. At the first cell whose Value is Nothing, it focuses the grid, makes
    ''' that cell current, shows a message naming the grid, row and column, and returns False. Any
    ''' other control returns True.
    ''' </summary>
    Public Function CheckDatagridNULL(ByVal ctrl As Control) As Boolean
        Dim flg As Boolean = True

        '画面上のデータグリッドビューコントロールでデータがNULLの場合、該当項目,該当列などの情報を画面に表示し
        'Falseを返す。
        'すべて入力されていればTrueを返す。

        If ctrl Is DataGridView1 Then
            For intRowIndex As Integer = 0 To DataGridView1.RowCount - 1
                For intColIndex As Integer = 0 To DataGridView1.ColumnCount - 1
                    ' Read-only cells are skipped, which is how locked DataGridView2 rows escape
                    ' the check (see CellValidating, column 0).
                    If Not CBool(DataGridView1.Rows(intRowIndex).Cells(intColIndex).ReadOnly) Then
                        If DataGridView1.Rows(intRowIndex).Cells(intColIndex).Value Is Nothing Then
                            DataGridView1.Focus()
                            DataGridView1.CurrentCell = DataGridView1(intColIndex, intRowIndex)
                            ''エラー表示をしてリターン
                            Dim WK_HEAD As String
                            ' Only columns 1 and 2 have labels; a missing value in any other
                            ' column is shown with an empty label.
                            If intColIndex = 1 Then
                                WK_HEAD = "径間長"
                            ElseIf intColIndex = 2 Then
                                WK_HEAD = "支持点高低差"
                            Else
                                WK_HEAD = ""
                            End If
                            ' The row is shown as intRowIndex + 1, so the first row appears as row
                            ' 1.
                            MessageBoxCust.Show("索道縦断条件入力の【" & (intRowIndex + 1).ToString & "行目の " & WK_HEAD & "】が未入力です。" & vbNewLine & "入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Return False
                        End If
                    End If
                Next
            Next
        ElseIf ctrl Is DataGridView2 Then
            For intRowIndex As Integer = 0 To DataGridView2.RowCount - 1
                For intColIndex As Integer = 0 To DataGridView2.ColumnCount - 1
                    If Not CBool(DataGridView2.Rows(intRowIndex).Cells(intColIndex).ReadOnly) Then
                        If DataGridView2.Rows(intRowIndex).Cells(intColIndex).Value Is Nothing Then
                            DataGridView2.Focus()
                            DataGridView2.CurrentCell = DataGridView2(intColIndex, intRowIndex)
                            ''エラー表示をしてリターン
                            Dim WK_HEAD As String
                            ' Columns 0 to 3 carry the labels of the span number, ℓ1, h1 and h2
                            ' that CellValidating checks.
                            If intColIndex = 0 Then
                                WK_HEAD = "検討径間No"
                            ElseIf intColIndex = 1 Then
                                WK_HEAD = "ℓ1"
                            ElseIf intColIndex = 2 Then
                                WK_HEAD = "h1"
                            ElseIf intColIndex = 3 Then
                                WK_HEAD = "h2"
                            Else
                                WK_HEAD = ""
                            End If
                            MessageBoxCust.Show("障害物との離隔条件入力の【" & (intRowIndex + 1).ToString & "行目の " & WK_HEAD & "】が未入力です。" & vbNewLine & "入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Return False
                        End If
                    End If
                Next
            Next
        ElseIf ctrl Is DataGridView_Syu Then
            ' ReadOnly is not checked here, so every column of row 0 must hold a value, including
            ' columns that cannot be typed into.
            For intColIndex As Integer = 0 To DataGridView_Syu.Columns.Count - 1
                If DataGridView_Syu.Rows(0).Cells(intColIndex).Value Is Nothing Then
                    DataGridView_Syu.Focus()
                    DataGridView_Syu.CurrentCell = DataGridView_Syu.Rows(0).Cells(intColIndex)
                    ''エラー表示をしてリターン
                    Dim WK_HEAD As String
                    ' The same five labels are used for all three rope grids; only the rope name
                    ' in the message differs.
                    If intColIndex = 0 Then
                        WK_HEAD = "d1"
                    ElseIf intColIndex = 1 Then
                        WK_HEAD = "W1"
                    ElseIf intColIndex = 2 Then
                        WK_HEAD = "A1"
                    ElseIf intColIndex = 3 Then
                        WK_HEAD = "T1"
                    ElseIf intColIndex = 4 Then
                        WK_HEAD = "弾性係数"
                    Else
                        WK_HEAD = ""
                    End If
                    Call MessageBoxCust.Show("主索ワイヤーロープの【" & WK_HEAD & "】が未入力です。" & vbNewLine & "入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            Next
        ElseIf ctrl Is DataGridView_Yoko Then
            For intColIndex As Integer = 0 To DataGridView_Yoko.Columns.Count - 1
                If DataGridView_Yoko.Rows(0).Cells(intColIndex).Value Is Nothing Then
                    DataGridView_Yoko.Focus()
                    DataGridView_Yoko.CurrentCell = DataGridView_Yoko.Rows(0).Cells(intColIndex)
                    ''エラー表示をしてリターン
                    Dim WK_HEAD As String
                    If intColIndex = 0 Then
                        WK_HEAD = "d1"
                    ElseIf intColIndex = 1 Then
                        WK_HEAD = "W1"
                    ElseIf intColIndex = 2 Then
                        WK_HEAD = "A1"
                    ElseIf intColIndex = 3 Then
                        WK_HEAD = "T1"
                    ElseIf intColIndex = 4 Then
                        WK_HEAD = "弾性係数"
                    Else
                        WK_HEAD = ""
                    End If
                    Call MessageBoxCust.Show("横行索ワイヤーロープの【" & WK_HEAD & "】が未入力です。" & vbNewLine & "入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            Next
        ElseIf ctrl Is DataGridView_Maki Then
            For intColIndex As Integer = 0 To DataGridView_Maki.Columns.Count - 1
                If DataGridView_Maki.Rows(0).Cells(intColIndex).Value Is Nothing Then
                    DataGridView_Maki.Focus()
                    DataGridView_Maki.CurrentCell = DataGridView_Maki.Rows(0).Cells(intColIndex)
                    ''エラー表示をしてリターン
                    Dim WK_HEAD As String
                    If intColIndex = 0 Then
                        WK_HEAD = "d1"
                    ElseIf intColIndex = 1 Then
                        WK_HEAD = "W1"
                    ElseIf intColIndex = 2 Then
                        WK_HEAD = "A1"
                    ElseIf intColIndex = 3 Then
                        WK_HEAD = "T1"
                    ElseIf intColIndex = 4 Then
                        WK_HEAD = "弾性係数"
                    Else
                        WK_HEAD = ""
                    End If
                    Call MessageBoxCust.Show("巻上索ワイヤーロープの【" & WK_HEAD & "】が未入力です。" & vbNewLine & "入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
            Next
        End If

        Return True
    End Function


    ''' <summary>
    ''' For the modulus column 4, takes the displayed text (FormattedValue) and stores it back as
    ''' text cut to 3 decimals "0.000" when rdoKgf is checked, otherwise 2 decimals "0.00". This
    ''' matches the precision of the bounds in DataGridView_Syu_CellValidating. Example: in kgf
    ''' mode, 2.5 is stored as "2.500".
    ''' </summary>
    Private Sub DataGridView_Syu_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Syu.CellValidated
        Dim Value As String = CType(DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex

        Select Case Index1
            Case 4 '弾性係数
                ' The unit is read when the cell is validated. Changing rdoKgf later does not
                ' reformat a value already stored.
                If rdoKgf.Checked Then
                    ' An empty text is left alone, so CType to Decimal is never applied to a
                    ' blank.
                    If Value <> "" Then
                        DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 3, False, ""), "0.000")
                    End If
                Else
                    If Value <> "" Then
                        DataGridView_Syu.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 2, False, ""), "0.00")
                    End If

                End If
        End Select
    End Sub

    ''' <summary>
    ''' The modulus range is 1.000 to 20.000 when rdoKgf is checked and 10.00 to 200.00 otherwise.
    ''' Only column 4 is checked; other columns of this grid are not range-checked here.
    ''' </summary>
    Private Sub DataGridView_Syu_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Syu.CellValidating
        Dim Value As String = CType(e.FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex
        Select Case Index1
            Case 4 '弾性係数
                If rdoKgf.Checked Then
                    If Not Check.CheckValueScope(Value, "1.000", "20.000", False) Then
                        e.Cancel = True
                        DataGridView_Syu.CancelEdit()
                    End If
                Else
                    If Not Check.CheckValueScope(Value, "10.00", "200.00", False) Then
                        e.Cancel = True
                        DataGridView_Syu.CancelEdit()
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same steps as DataGridView_Syu_CellValidated for the horizontal rope grid. The three copies
    ''' need to stay in step if the precision changes.
    ''' </summary>
    Private Sub DataGridView_Yoko_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Yoko.CellValidated
        Dim Value As String = CType(DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex

        Select Case Index1
            Case 4 '弾性係数
                If rdoKgf.Checked Then
                    If Value <> "" Then
                        DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 3, False, ""), "0.000")
                    End If
                Else
                    If Value <> "" Then
                        DataGridView_Yoko.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 2, False, ""), "0.00")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same ranges as DataGridView_Syu_CellValidating, applied to the horizontal rope grid.
    ''' </summary>
    Private Sub DataGridView_Yoko_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Yoko.CellValidating
        Dim Value As String = CType(e.FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex
        Select Case Index1
            Case 4 '弾性係数
                If rdoKgf.Checked Then
                    If Not Check.CheckValueScope(Value, "1.000", "20.000", False) Then
                        e.Cancel = True
                        DataGridView_Yoko.CancelEdit()
                    End If
                Else
                    If Not Check.CheckValueScope(Value, "10.00", "200.00", False) Then
                        e.Cancel = True
                        DataGridView_Yoko.CancelEdit()
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same steps as DataGridView_Syu_CellValidated for the hoist rope grid.
    ''' </summary>
    Private Sub DataGridView_Maki_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Maki.CellValidated
        Dim Value As String = CType(DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex

        Select Case Index1
            Case 4 '弾性係数
                If rdoKgf.Checked Then
                    If Value <> "" Then
                        DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 3, False, ""), "0.000")
                    End If
                Else
                    If Value <> "" Then
                        DataGridView_Maki.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Format(MathSn.MyRoundDown(CType(Value, Decimal), 2, False, ""), "0.00")
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same ranges as DataGridView_Syu_CellValidating, applied to the hoist rope grid.
    ''' </summary>
    Private Sub DataGridView_Maki_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView_Maki.CellValidating
        Dim Value As String = CType(e.FormattedValue, String)
        Dim Index1 As Integer = e.ColumnIndex
        Select Case Index1
            Case 4 '弾性係数
                If rdoKgf.Checked Then
                    If Not Check.CheckValueScope(Value, "1.000", "20.000", False) Then
                        e.Cancel = True
                        DataGridView_Maki.CancelEdit()
                    End If
                Else
                    If Not Check.CheckValueScope(Value, "10.00", "200.00", False) Then
                        e.Cancel = True
                        DataGridView_Maki.CancelEdit()
                    End If
                End If
        End Select
    End Sub
    '----------------------------------------------------------------------------------
    ' 機能      : 入力範囲設定
    '----------------------------------------------------------------------------------
    ' 返り値　 : なし
    ' 機能説明  : 入力範囲を設定する。
    '----------------------------------------------------------------------------------
    Private Sub setScope()
        ' Columns whose CellValidating range goes below zero (DataGridView1 column 2 and
        ' DataGridView2 column 2) get INPUT.MINUS_POINT. The other decimal columns get
        ' INPUT.PLUS_POINT.
        setDgvInput(DataGridView1.Columns(1), INPUT.PLUS_POINT, INPUT.PLUS)    '水平距離
        setDgvInput(DataGridView1.Columns(2), INPUT.MINUS_POINT, INPUT.PLUS)  '径間差

        ' The span number column gets INPUT.PLUS alone, unlike the decimal columns; KeiNoCheck
        ' converts its value to Integer.
        setDgvInput(DataGridView2.Columns(0), INPUT.PLUS, INPUT.PLUS)        '検討径間
        setDgvInput(DataGridView2.Columns(1), INPUT.PLUS_POINT, INPUT.PLUS) '偏荷重
        setDgvInput(DataGridView2.Columns(2), INPUT.MINUS_POINT, INPUT.PLUS)   '支持点高低差
        setDgvInput(DataGridView2.Columns(3), INPUT.PLUS_POINT, INPUT.PLUS)       '吊上高さ

        ' Only column 4 of each rope grid is set, the same column the rope grids' CellValidating
        ' handlers check.
        setDgvInput(DataGridView_Syu.Columns(4), INPUT.PLUS_POINT, INPUT.PLUS) '弾性係数
        setDgvInput(DataGridView_Yoko.Columns(4), INPUT.PLUS_POINT, INPUT.PLUS) '弾性係数
        setDgvInput(DataGridView_Maki.Columns(4), INPUT.PLUS_POINT, INPUT.PLUS) '弾性係数


        ' The second argument matches the number of decimals in the bound strings: 1 for "1.0", 3
        ' for "0.600", 2 for "-200.00" and 0 for whole numbers. A changed range should keep the
        ' two in step.
        setScope_CGS(SyusakuAnzen, 1, "1.0", "10.0", 0, Nothing, Nothing)  '工事用
        setScope_CGS(OukouAnzen, 1, "1.0", "10.0", 0, Nothing, Nothing)    '工事用
        setScope_CGS(MakiageAnzen, 1, "1.0", "10.0", 0, Nothing, Nothing)  '工事用

        setScope_CGS(txtS, 3, "0.001", "0.600", 0, Nothing, Nothing)       '工事用

        setScope_CGS(txtN, 0, "1", "4", 0, Nothing, Nothing)       '工事用
        setScope_CGS(txtP1, 0, "100", "3000", 0, Nothing, Nothing)          '工事用
        setScope_CGS(txtP2, 0, "10", "1000", 0, Nothing, Nothing)             '工事用
        setScope_CGS(txtP3, 0, "1", "500", 0, Nothing, Nothing)              '工事用

        ' txtht takes the same -200 to 200 span as the height-difference grid columns, but with
        ' two decimals instead of one.
        setScope_CGS(txtht, 2, "-200.00", "200.00", 0, Nothing, Nothing)       '工事用
        setScope_CGS(txth, 2, "1.00", "99.00", 0, Nothing, Nothing)            '工事用
        setScope_CGS(txtL0, 2, "0.00", "3.00", 0, Nothing, Nothing)            '工事用
        setScope_CGS(txtt, 0, "-50", "50", 0, Nothing, Nothing)                '工事用
        setScope_CGS(txtAr, 2, "0.01", "1.00", 0, Nothing, Nothing)              '工事用
        setScope_CGS(txtAh, 2, "0.10", "10.00", 0, Nothing, Nothing)            '工事用
        setScope_CGS(txtuv, 2, "1.00", "500.00", 0, Nothing, Nothing)                '工事用
        setScope_CGS(txtv, 0, "1", "300", 0, Nothing, Nothing)                  '工事用
        setScope_CGS(txtη, 0, "50", "100", 0, Nothing, Nothing)                '工事用


    End Sub
    '----------------------------------------------------------------------------------
    ' 機能      : ヘルプメッセージ設定
    '----------------------------------------------------------------------------------
    ' 返り値　 : なし
    ' 機能説明  : ヘルプメッセージを設定する。
    '----------------------------------------------------------------------------------
    Private Sub setHelpMsg()

        ' The help texts set here are later shown by helpMsg in rtxtMessage.
        SetCtrMsg(txtSakuName, "  <<索道名>>" & vbNewLine & vbNewLine & _
        "　索道名を入力（20文字以内）", Nothing)   '工事用
        ' The selectable range 1 to 17 is written into the text itself and is not taken from
        ' cmbKeikan's items.
        SetCtrMsg(cmbKeikan, "  <<索道の径間数>>" & vbNewLine & vbNewLine & _
        "　索道の径間数を選択" & vbNewLine & "　【選択可能範囲 1～17】", Nothing)   '工事用 
        ' This text ends in a new line and has no $MIN$～$MAX$ marker; helpMsg appends
        ' cmbRikakuKeikan's range after it.
        SetCtrMsg(cmbRikakuKeikan, "  <<障害物との離隔検討をする径間数>>" & vbNewLine & vbNewLine & _
        "　障害物との離隔検討をする径間数を選択" & vbNewLine, Nothing)   '工事用 
        SetCtrMsg(rdoKgf, "  <<単位系>>" & vbNewLine & vbNewLine & _
        "  入力の単位系を【CGS単位系】に切り替えます。", Nothing)   '工事用 
        SetCtrMsg(rdoKn, "  <<単位系>>" & vbNewLine & vbNewLine & _
        "  入力の単位系を【SI単位系】に切り替えます。", Nothing)   '工事用
        SetCtrMsg(cmbWireSyu, "  <<主索ワイヤロープ>>" & vbNewLine & vbNewLine & _
                        "　主索ワイヤロープを選択" & vbNewLine & _
                        "　追加等は、" & vbNewLine & _
                        "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbNewLine & _
                        "  より可能。", Nothing)   '工事用
        SetCtrMsg(cmbWireYoko, "  <<横行索ワイヤロープ>>" & vbNewLine & vbNewLine & _
                        "　横行索ワイヤロープを選択" & vbNewLine & _
                        "　追加等は、" & vbNewLine & _
                        "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbNewLine & _
                        "  より可能。", Nothing)   '工事用
        SetCtrMsg(cmbWireMaki, "  <<巻上索ワイヤロープ>>" & vbNewLine & vbNewLine & _
                        "　巻上索ワイヤロープを選択" & vbNewLine & _
                        "　追加等は、" & vbNewLine & _
                        "  [ツール]→[ワイヤ・ロープデータメンテナンス]" & vbNewLine & _
                        "  より可能。", Nothing)   '工事用

        ' The $MIN$～$MAX$ markers appear only in texts for controls that setScope gives a range
        ' through setScope_CGS. A new ranged field needs an entry in both methods.
        SetCtrMsg(SyusakuAnzen, "  <<主索の安全率>>" & vbNewLine & vbNewLine & _
                        "  主索の安全率を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】" & vbNewLine & _
                        "  参考値: 2.7", Nothing)   '工事用
        SetCtrMsg(OukouAnzen, "  <<横行索の安全率>>" & vbNewLine & vbNewLine & _
                        "  横行索の安全率を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】" & vbNewLine & _
                        "  参考値: 4.0", Nothing)   '工事用
        SetCtrMsg(MakiageAnzen, "  <<巻上索の安全率>>" & vbNewLine & vbNewLine & _
                        "  巻上索の安全率を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】" & vbNewLine & _
                        "  参考値: 4.0", Nothing)   '工事用

        SetCtrMsg(txtS, "  <<中央垂下比>>" & vbNewLine & vbNewLine & _
                        "　中央垂下比を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用

        SetCtrMsg(txtN, "  <<巻上索の荷重吊上げ本数>>" & vbNewLine & vbNewLine & _
                        "　巻上索の荷重吊上げ本数を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用  

        SetCtrMsg(txtP1, "  <<積載重量(運搬物重量の最大値)>>" & vbNewLine & vbNewLine & _
                        "　積載重量(運搬物重量の最大値)を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtP2, "  <<搬器重量(キャレージ)>>" & vbNewLine & vbNewLine & _
                        "　搬器重量(キャレージ)を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtP3, "  <<般器重量(ローディングブロック)>>" & vbNewLine & vbNewLine & _
                        "　般器重量(ローディングブロック) を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用

        SetCtrMsg(txtht, "  <<張力補正高低差>>" & vbNewLine & vbNewLine & _
                        "　張力補正高低差を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txth, "  <<揚程(ローディングブロック巻上高さ)>>" & vbNewLine & vbNewLine & _
                        "　揚程(ローディングブロック巻上高さ)を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtL0, "  <<積荷による支持点変位量(径間減少量)>>" & vbNewLine & vbNewLine & _
                        "　積荷による支持点変位量(径間減少量)を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtt, "  <<補正温度差(作業時温度－架設時温度)>>" & vbNewLine & vbNewLine & _
                        "　補正温度差(作業時温度－架設時温度)" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtAr, "  <<ローディングブロック受風面積>>" & vbNewLine & vbNewLine & _
                        "　ローディングブロック受風面積を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtAh, "  <<キャレージ受風面積>>" & vbNewLine & vbNewLine & _
                        "　キャレージ受風面積を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtuv, "  <<吊荷の吊上速度>>" & vbNewLine & vbNewLine & _
                        "　吊荷の吊上速度を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtv, "  <<索道の運転速度>>" & vbNewLine & vbNewLine & _
                        "　索道の運転速度を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用
        SetCtrMsg(txtη, "  <<駆動装置の効率>>" & vbNewLine & vbNewLine & _
                        "　駆動装置の効率を入力" & vbNewLine & _
                        "  【入力可能範囲：$MIN$～$MAX$】", Nothing)   '工事用


    End Sub

    ''' <summary>
    ''' Gives each rope grid exactly one row, which CheckDatagridNULL relies on when it reads only
    ''' row 0. Each grid starts on column 4, the only column these grids validate and truncate.
    ''' EndEdit: Mono starts editing the current cell (EditOnEnter) at once, before the form is shown,
    ''' and would write that empty edit back over the modulus showDialog_sansyo puts in.
    ''' </summary>
    Protected Sub DataGridSetting1()
        With Me.DataGridView_Syu
            .RowCount = 1
            .CurrentCell = .Rows(0).Cells(4)
            .EndEdit()
        End With
        With Me.DataGridView_Yoko
            .RowCount = 1
            .CurrentCell = .Rows(0).Cells(4)
            .EndEdit()
        End With
        With Me.DataGridView_Maki
            .RowCount = 1
            .CurrentCell = .Rows(0).Cells(4)
            .EndEdit()
        End With
    End Sub

    ''' <summary>
    ''' For cmbRikakuKeikan, appends Message.ms_maxmin called with the item count and "1", so the
    ''' range shown follows however many items the combo box holds. With 5 items the call is
    ''' ms_maxmin("5", "1"). Every message, extended or not, then replaces the text of rtxtMessage.
    ''' </summary>
    Protected Overrides Sub helpMsg(ByVal msg As String, ByVal sender As Object)
        If sender Is cmbRikakuKeikan Then
            msg += Message.ms_maxmin(cmbRikakuKeikan.Items.Count.ToString(), "1")
        End If
        Me.rtxtMessage.Text = msg
    End Sub



End Class
