Imports System.Data.OleDb
Imports Gslsn08.Win.Forms
Imports Cls

Namespace Global.DMWire

''' <summary>
''' ワイヤ・ロープデータメンテナンス画面。Wire.mdbのWireDataを一覧し、行の追加・変更・削除を一つのトランザクションで保存する。
''' 呼出し元は保存された時(DialogResult.Yes)だけワイヤ一覧を読み直す。
''' </summary>
Public Class FrmWireMainte

#Region "変数・定数"

    ''' <summary>
    ''' 一覧の順(種別, 径, 線種)はワイヤの識別そのもの。各計算画面と同じ順で読み込む。
    ''' </summary>
    Private Const SQL_SELECT As String = "SELECT Key, [No], 種別, 線種, 径, 上層素線径, 計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量 FROM WireData ORDER BY 種別, 径, 線種"

    ''' <summary>
    ''' 保存する列(Keyはデータベースが振る)。INSERTとUPDATEのパラメータはこの順。
    ''' </summary>
    Private Shared ReadOnly SaveColumns() As String = {"No", "種別", "線種", "径", "上層素線径", "計算断面積", "切断荷重_SI", "切断荷重_CGS", "単位重量"}

    ''' <summary>
    ''' 数値入力欄の列名・項目名・範囲・桁数(桁数0は整数)・必須の有無。
    ''' </summary>
    Private Structure NumInput
        Dim Box As TextBox
        Dim Column As String
        Dim Caption As String
        Dim ScopeStart As String
        Dim ScopeEnd As String
        ''' <summary>
        ''' Keta sets the rounding places in CheckNumInput. When it is 0, it also makes
        ''' CheckValueScope require an integer.
        ''' </summary>
        Dim Keta As Integer
        Dim Required As Boolean
    End Structure

    ''' <summary>
    ''' The registration order decides the order in which CheckAllInput checks the boxes and where
    ''' it stops at the first bad one.
    ''' </summary>
    Private _inputs As New List(Of NumInput)
    ''' <summary>
    ''' This table is bound to the grid. Its Added, Modified and Deleted rows since the last
    ''' AcceptChanges are the pending edits that WireDataSave writes.
    ''' </summary>
    Private _dtWire As New DataTable
    ''' <summary>一度でも保存が成功した時True(閉じる時にDialogResult.Yesを返す)</summary>
    Private _blnSaved As Boolean = False

#End Region

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.dgvWire.AutoGenerateColumns = False
        ' The range is given as strings for CheckValueScope, together with the decimal places; for
        ' example, 径 accepts 1.0 to 100.0 with one decimal. Only 上層素線径 is optional, and InputToRow
        ' stores it blank as DBNull.
        AddInput(Me.txtSensyu, "線種", "線種", "0", "5", 0, True)
        AddInput(Me.txtKei, "径", "径", "1.0", "100.0", 1, True)
        AddInput(Me.txtJyousouSosenkei, "上層素線径", "上層素線径", "0.01", "20.00", 2, False)
        AddInput(Me.txtDanmenseki, "計算断面積", "計算断面積", "0.01", "9999.99", 2, True)
        AddInput(Me.txtSetsudanKajyuuSI, "切断荷重_SI", "切断荷重[kN]", "0.01", "99999.99", 2, True)
        AddInput(Me.txtSetsudanKajyuuCGS, "切断荷重_CGS", "切断荷重[tf]", "0.001", "9999.999", 3, True)
        AddInput(Me.txtTaniJyuuryou, "単位重量", "単位重量", "0.0001", "99.9999", 4, True)

    End Sub

    Private Sub AddInput(ByVal box As TextBox, ByVal column As String, ByVal caption As String, _
                         ByVal scpStart As String, ByVal scpEnd As String, ByVal keta As Integer, ByVal required As Boolean)
        ' NumInput is a Structure, so the list holds copies. Each copy still refers to the form's
        ' own TextBox.
        _inputs.Add(New NumInput With {.Box = box, .Column = column, .Caption = caption, .ScopeStart = scpStart, .ScopeEnd = scpEnd, .Keta = keta, .Required = required})
    End Sub

#Region "読込・表示"

    Private Sub FrmWireMainte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClsMy.CenterPosition(Me)

        ' Wire.mdbが無い時はバックアップからの復元を尋ねる。復元しなければ一覧は空のまま編集もできない。
        If ClsIO.FileIsNotFound(ClsIO.PLCDataDirPath, ClsIO.WireMdbName) = False Then
            ' When FileIsNotFound returns False, all four buttons are disabled and WireDataLoad is
            ' skipped, so the grid is never bound.
            Me.btnAdd.Enabled = False
            Me.btnUpdate.Enabled = False
            Me.btnDelete.Enabled = False
            Me.btnSave.Enabled = False
            Exit Sub
        End If
        Me.WireDataLoad()
    End Sub

    ''' <summary>
    ''' WireDataを読み直して一覧に表示する。
    ''' </summary>
    Private Sub WireDataLoad()
        ' The fill uses SQL_SELECT, so the rows come in 種別, 径, 線種 order with the Key values stored
        ' in the database.
        ClsIO.GetDtFromMdb(ClsIO._CnWireName, _dtWire, SQL_SELECT)
        ' The filled rows become Unchanged, so DRowState and WireDataSave see only the edits made
        ' after this point.
        _dtWire.AcceptChanges()
        Me.dgvWire.DataSource = _dtWire
    End Sub

    ''' <summary>
    ''' 選択した行の値を入力欄に表示する。
    ''' </summary>
    Private Sub dgvWire_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvWire.SelectionChanged
        ' With no selected row the boxes keep their current text.
        Dim dr As DataRow = SelectedWireRow()
        If dr Is Nothing Then Exit Sub
        ' No and 種別 are filled here because they are not in _inputs. No is shown but never
        ' validated or written from a box.
        Me.txtNo.Text = dr("No").ToString
        Me.txtSyubetsu.Text = dr("種別").ToString
        For Each inp As NumInput In _inputs
            inp.Box.Text = dr(inp.Column).ToString
        Next
    End Sub

    ''' <summary>
    ''' 一覧で選択している行(無ければNothing)。
    ''' </summary>
    Private Function SelectedWireRow() As DataRow
        If Me.dgvWire.SelectedRows.Count = 0 Then Return Nothing
        Return ClsMy.ConversionFromDgrToDr(Me.dgvWire.SelectedRows(0))
    End Function

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 数値欄は半角数字・小数点・バックスペースだけを受け付ける(線種は整数なので小数点も受け付けない)。
    ''' </summary>
    Private Sub txtNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSensyu.KeyPress, txtKei.KeyPress, _
                                                                                                                   txtJyousouSosenkei.KeyPress, txtDanmenseki.KeyPress, _
                                                                                                                   txtSetsudanKajyuuSI.KeyPress, txtSetsudanKajyuuCGS.KeyPress, _
                                                                                                                   txtTaniJyuuryou.KeyPress
        ' A key is discarded unless it is a digit, Backspace, or a "." typed outside txtSensyu. A
        ' minus is always discarded, so only non-negative values can be typed.
        If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso e.KeyChar <> Convert.ToChar(Keys.Back) AndAlso _
                (e.KeyChar <> "."c OrElse sender Is Me.txtSensyu) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 数値欄を離れた時に確かめる(空欄はボタンを押した時に確かめる)。
    ''' </summary>
    Private Sub txtNum_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSensyu.Validated, txtKei.Validated, _
                                                                                              txtJyousouSosenkei.Validated, txtDanmenseki.Validated, _
                                                                                              txtSetsudanKajyuuSI.Validated, txtSetsudanKajyuuCGS.Validated, _
                                                                                              txtTaniJyuuryou.Validated
        For Each inp As NumInput In _inputs
            ' Only the box that lost focus is checked, and only when it is non-empty. An empty
            ' required box is reported later by CheckAllInput.
            If inp.Box Is sender AndAlso inp.Box.Text <> "" Then CheckNumInput(inp)
        Next
    End Sub

    ''' <summary>
    ''' 数値欄一つを確かめる。全角数字は半角にする。数値でない・範囲外の値はメッセージを出して消し、
    ''' 必須の空欄はメッセージを出してFalseを返す。正しい値は桁数で四捨五入して表示し直す。
    ''' </summary>
    Private Function CheckNumInput(ByVal inp As NumInput) As Boolean
        ' The text is trimmed and converted to half-width before the checks, so the later parsing
        ' sees half-width text.
        Dim str As String = ClsMy.NumHalfConvert(inp.Box.Text.Trim)
        If str = "" Then
            ' An optional blank box counts as valid and stays blank.
            If inp.Required = False Then Return True
            MessageBoxCust.Show(inp.Caption & "を入力してください。", "未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            inp.Box.Select()
            Return False
        End If
        ' 他の入力画面と同じく、規定外の値は消して入力し直してもらう
        If ClsMy.CheckValueScope(str, inp.ScopeStart, inp.ScopeEnd, inp.Keta = 0) = False Then
            ' An out-of-range or non-numeric value is cleared and the box is focused. False stops
            ' CheckAllInput at this box.
            inp.Box.Clear()
            inp.Box.Select()
            Return False
        End If
        ' The value is rounded to Keta places and written back, and this text is what InputToRow
        ' parses later. For example, 径 "12.34" with Keta 1 becomes 12.3.
        inp.Box.Text = ClsMy.MyRound(Decimal.Parse(str), inp.Keta, True, inp.Caption).ToString
        Return True
    End Function

    ''' <summary>
    ''' 追加・変更の前に全ての入力欄を確かめる。
    ''' </summary>
    Private Function CheckAllInput() As Boolean
        Me.txtSyubetsu.Text = Me.txtSyubetsu.Text.Trim
        If Me.txtSyubetsu.Text = "" Then
            MessageBoxCust.Show("種別を入力してください。", "未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.txtSyubetsu.Select()
            Return False
        End If
        ' 一覧の表示名に入るため全角20文字まで
        If ClsMy.StringByteReturn(Me.txtSyubetsu.Text) > 40 Then
            MessageBoxCust.Show("種別は全角20文字(半角40文字)以内で入力してください。", "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.txtSyubetsu.Select()
            Return False
        End If
        For Each inp As NumInput In _inputs
            ' Checking stops at the first failing box in _inputs order, and the later boxes are
            ' left unchecked.
            If CheckNumInput(inp) = False Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' 入力欄の値を行に書き込む。
    ''' </summary>
    Private Sub InputToRow(ByVal dr As DataRow)
        dr("種別") = Me.txtSyubetsu.Text
        For Each inp As NumInput In _inputs
            ' The text was normalised by CheckNumInput, so Decimal.Parse gets checked text. An
            ' empty box, possible only for an optional column, becomes DBNull.
            dr(inp.Column) = If(inp.Box.Text = "", CObj(DBNull.Value), Decimal.Parse(inp.Box.Text))
        Next
    End Sub

#End Region

#Region "追加・変更・削除"

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Validation runs before NewRow, so rejected input adds nothing to the table.
        If CheckAllInput() = False Then Exit Sub
        Dim dr As DataRow = _dtWire.NewRow
        ' Noは削除していない行の最大値の次
        Dim maxNo As Object = _dtWire.Compute("MAX([No])", "")
        dr("No") = If(IsDBNull(maxNo), 1, CDec(maxNo) + 1)
        InputToRow(dr)
        ' The new row is Added without a Key, and the INSERT leaves Key to the database.
        _dtWire.Rows.Add(dr)
        ' Making the last grid row current moves the selection to it and refills the boxes through
        ' SelectionChanged.
        Me.dgvWire.CurrentCell = Me.dgvWire.Rows(Me.dgvWire.Rows.Count - 1).Cells(0)
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim dr As DataRow = SelectedWireRow()
        If dr Is Nothing Then
            MessageBoxCust.Show("変更する行を選択してください。", "行の未選択", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If CheckAllInput() = False Then Exit Sub
        ' Writing into an Unchanged row makes it Modified, while an Added row stays Added. Nothing
        ' reaches Wire.mdb until Save.
        InputToRow(dr)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim dr As DataRow = SelectedWireRow()
        If dr Is Nothing Then
            MessageBoxCust.Show("削除する行を選択してください。", "行の未選択", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Button2 as the default makes No the Enter choice for the deletion.
        If MessageBoxCust.Show("「" & dr("種別").ToString & " " & dr("径").ToString & "[mm]」を削除しますか？", "行の削除", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Delete removes an Added row outright. A loaded row is marked Deleted, hidden from
            ' the grid, and kept for WireDataSave.
            dr.Delete()
        End If
    End Sub

#End Region

#Region "保存"

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' 件数は 0:追加 1:変更 2:削除
        Dim cnt() As Integer = ClsMy.DRowState(_dtWire)
        ' With nothing pending, no confirmation is asked and no connection is opened.
        If cnt(0) + cnt(1) + cnt(2) = 0 Then
            MessageBoxCust.Show("変更されたデータはありません。", "保存", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBoxCust.Show("追加 " & cnt(0) & " 件、変更 " & cnt(1) & " 件、削除 " & cnt(2) & " 件をWire.mdbに保存しますか？", "保存", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        ' After a failed save the rows keep their states, so the user can retry or discard them on
        ' close.
        If WireDataSave() = False Then Exit Sub
        ' The flag stays True for the rest of the form's life and makes FormClosing return
        ' DialogResult.Yes.
        _blnSaved = True
        MessageBoxCust.Show("更新が完了しました。", "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The reload, with its AcceptChanges, turns the pending states to Unchanged, so the same
        ' edits are not counted or written again.
        Me.WireDataLoad()
    End Sub

    ''' <summary>
    ''' 追加・変更・削除された行をパラメータ付きのSQLで一つのトランザクションに書き込む。失敗すれば全て取り消す。
    ''' </summary>
    ''' <returns>コミットできた時True</returns>
    Private Function WireDataSave() As Boolean
        Dim cn As New OleDbConnection
        cn.ConnectionString = ClsIO._CnWireName
        ' trn starts as Nothing so the Catch can tell whether a transaction was ever begun.
        Dim trn As OleDbTransaction = Nothing
        Try
            cn.Open()
            trn = cn.BeginTransaction()
            ' Rows also yields Deleted rows, which is why the Deleted case reads the Original
            ' version of Key.
            For Each dr As DataRow In _dtWire.Rows
                Dim cmd As New OleDbCommand
                cmd.Connection = cn
                cmd.Transaction = trn
                ' Unchanged rows fall to Case Else and send no command.
                Select Case dr.RowState
                    Case DataRowState.Added
                        cmd.CommandText = "INSERT INTO WireData ([No], 種別, 線種, 径, 上層素線径, 計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                        ' OleDb binds "?" by position, so the order of SaveColumns must match the
                        ' column list of the INSERT and of the UPDATE SET.
                        AddRowValues(cmd, dr)
                    Case DataRowState.Modified
                        cmd.CommandText = "UPDATE WireData SET [No] = ?, 種別 = ?, 線種 = ?, 径 = ?, 上層素線径 = ?, 計算断面積 = ?, 切断荷重_SI = ?, 切断荷重_CGS = ?, 単位重量 = ? WHERE Key = ?"
                        AddRowValues(cmd, dr)
                        ' Key is added last to match the WHERE placeholder that follows the nine
                        ' SET values.
                        cmd.Parameters.AddWithValue("@Key", dr("Key"))
                    Case DataRowState.Deleted
                        cmd.CommandText = "DELETE FROM WireData WHERE Key = ?"
                        ' A Deleted row cannot be read in its current version, so the Key is taken
                        ' from its Original version.
                        cmd.Parameters.AddWithValue("@Key", dr("Key", DataRowVersion.Original))
                    Case Else
                        cmd.Dispose()
                        Continue For
                End Select
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Next
            ' Commit comes only after every row has succeeded, and any exception rolls back all
            ' the rows.
            trn.Commit()
        Catch ex As Exception
            ' trn is still Nothing when Open or BeginTransaction failed, so there is nothing to
            ' roll back.
            If trn IsNot Nothing Then trn.Rollback()
            MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' The connection is closed and disposed on both paths, including the Return False in
            ' Catch.
            cn.Close()
            cn.Dispose()
        End Try
        Return True
    End Function

    Private Sub AddRowValues(ByVal cmd As OleDbCommand, ByVal dr As DataRow)
        For Each col As String In SaveColumns
            ' The parameter names are only labels here, and the position of each value decides its
            ' placeholder.
            cmd.Parameters.AddWithValue("@" & col, dr(col))
        Next
    End Sub

#End Region

#Region "閉じる"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存していない変更があれば破棄してよいか尋ねる。保存が一度でもあればDialogResult.Yesを返す。
    ''' </summary>
    Private Sub FrmWireMainte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This also runs for a close that does not come from btnClose, such as the title-bar
        ' button.
        Dim cnt() As Integer = ClsMy.DRowState(_dtWire)
        If cnt(0) + cnt(1) + cnt(2) > 0 Then
            If MessageBoxCust.Show("保存されていない変更があります。" & Environment.NewLine & "変更を破棄して閉じますか？", "確認", _
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                ' Cancelling keeps the form open with the unsaved edits still pending.
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' The result is Yes whenever any save succeeded, even if edits made after it were
        ' discarded on closing.
        Me.DialogResult = If(_blnSaved, Windows.Forms.DialogResult.Yes, Windows.Forms.DialogResult.No)
    End Sub

#End Region

End Class

End Namespace
