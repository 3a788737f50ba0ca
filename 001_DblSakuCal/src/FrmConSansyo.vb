Imports Gslsn08.Win.Forms

''' <summary>
''' 基礎に加わる荷重 T の参照。フォルダにあるキャリア索道の参照ファイル（ワイヤ及び離隔検討で登録した設計データ）を
''' 一覧にし、選んだ索道の主索・横行索・巻上索の最大支持点張力から T = Tsmax + 2(Tomax) + Tmmax を示す。
''' 「入力画面に反映」で T を入力画面（FrmConInput）に渡す。
''' </summary>
Public Class FrmConSansyo

    ''' <summary>
    ''' 一覧の行ごとのワイヤ検討結果（読めないファイルは Nothing）。行番号 = 配列の添字。
    ''' </summary>
    Private m_kekka() As DataTable
    ''' <summary>True = CGS単位系 (tf)、False = SI単位系 (kN)</summary>
    Private m_kgf As Boolean

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        Me.Icon = My.Resources.icon
    End Sub

    ''' <summary>
    ''' フォルダにあるキャリア索道の参照ファイルのパスを返す
    ''' </summary>
    ''' <param name="folder">フォルダ</param>
    ''' <param name="count">ファイルの数</param>
    ''' <returns>ファイルのパス。フォルダが読めない時は先頭が "エラー"、ファイルが無い時は "" 一つ。</returns>
    Public Function GetInsideFolderFilePass(ByVal folder As String, ByRef count As Integer) As String()
        Dim files() As String
        Try
            ' Loading can fail: count is then 0 and the single element is "エラー". Callers should go
            ' by count, since the returned array is never empty.
            files = ModKansuu.DataFilePaths(folder)
        Catch ex As Exception
            count = 0
            MessageBoxCust.Show("フォルダを読み込めませんでした。" & Environment.NewLine & ex.Message, "エラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return New String() {"エラー"}
        End Try
        count = files.Length
        ' With no files, count is 0 and the list is one empty string, so SakudouNameShow gets 0
        ' and shows an empty grid.
        If count = 0 Then Return New String() {""}
        Return files
    End Function

    ''' <summary>
    ''' 参照ファイルを読み、ファイル名と索道名を一覧に表示する。読めないファイルは灰色の行で索道名なし。
    ''' </summary>
    Public Sub SakudouNameShow(ByVal filePass() As String, ByVal count As Integer)
        ' m_kekka is sized to match the grid, so a grid row index is also an index into the array.
        ' With count 0 the array is empty.
        ReDim m_kekka(count - 1)
        fileView.RowCount = count
        For ln As Integer = 0 To count - 1
            ' A Nothing DataSet marks an unreadable file. Its m_kekka slot stays Nothing, which
            ' fileInfo checks to blank the labels and disable btnSansyo.
            Dim ds As DataSet = ModKansuu.DataFileLoad(filePass(ln))
            fileView.Rows(ln).Cells(0).Value = System.IO.Path.GetFileName(filePass(ln))
            If ds IsNot Nothing Then
                m_kekka(ln) = ds.Tables("ワイヤ検討結果")
                ' The sakudou name comes from the first row of the 索道名 table.
                fileView.Rows(ln).Cells(1).Value = ds.Tables("索道名").Rows(0).Item("索道名")
            Else
                fileView.Rows(ln).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
    End Sub

    ''' <summary>
    ''' 単位系を受け取って表示する
    ''' </summary>
    ''' <param name="kgf">True = CGS単位系 (tf)、False = SI単位系 (kN)</param>
    Public Sub TaniServe(ByVal kgf As Boolean)
        ' fileInfo reads m_kgf to pick the result row and divisor. The current row is then redrawn
        ' so the labels take the new unit.
        m_kgf = kgf
        Dim tani As String = If(kgf, "[tf]", "[kN]")
        lblTani1.Text = tani
        lblTani2.Text = tani
        lblTani3.Text = tani
        lblTani4.Text = tani
        If fileView.CurrentRow IsNot Nothing Then fileInfo(fileView.CurrentRow.Index)
    End Sub

    'セルの選択が変わったとき
    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fileView.RowEnter
        lblFile.Text = fileView.Rows(e.RowIndex).Cells(0).Value
        lblsakuName.Text = fileView.Rows(e.RowIndex).Cells(1).Value
        fileInfo(e.RowIndex)
    End Sub

    ''' <summary>
    ''' 最大支持点張力と T を表示する。ワイヤ検討結果の行 0 は CGS (kgf)、行 1 は SI (kN)。
    ''' CGS の T は tf で入力するので kgf を 1000 で割る。
    ''' </summary>
    Private Sub fileInfo(ByVal RowIndex As Integer)
        ' This case covers files that could not be read.
        If m_kekka(RowIndex) Is Nothing Then
            lblTsmax.Text = ""
            lblTomax.Text = ""
            lblTmmax.Text = ""
            lblKaju.Text = ""
            btnSansyo.Enabled = False
            Exit Sub
        End If
        ' In CGS, HSAKUTMAX 12340 kgf is divided by 1000 and shown as "12.34". In SI the value is
        ' shown as stored, to one decimal.
        Dim row As DataRow = m_kekka(RowIndex).Rows(If(m_kgf, 0, 1))
        Dim div As Decimal = If(m_kgf, 1000D, 1D)
        ' 入力画面の T と同じ桁数（CGS 小数 2 桁、SI 小数 1 桁）
        Dim fmt As String = If(m_kgf, "0.00", "0.0")
        lblTsmax.Text = Format(CDec(row.Item("HSAKUTMAX")) / div, fmt)
        lblTomax.Text = Format(CDec(row.Item("TSMAX1")) / div, fmt)
        ' In SI, Tsmax 10.5, Tomax 3.2 and Tmmax 4.0 sum below to 10.5 + 2×3.2 + 4.0 = 20.9.
        lblTmmax.Text = Format(CDec(row.Item("TNMAX")) / div, fmt)
        ' 表示した値で合計するので、表の値と T が食い違わない
        lblKaju.Text = Format(CDec(lblTsmax.Text) + 2 * CDec(lblTomax.Text) + CDec(lblTmmax.Text), fmt)
        btnSansyo.Enabled = True
    End Sub

    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSansyo.Click, btnMenu.Click
        ' The handler branches on the sender's control name, so renaming either button stops its
        ' branch from running.
        Select Case sender.Name
            Case "btnSansyo" '入力画面に反映
                ' The owner must be a FrmConInput, or CType throws.
                Dim frm As FrmConInput = CType(Me.Owner, FrmConInput)
                ' 入力画面の単位系がその後切り替わっていれば、その単位系で表示し直してから渡す
                frm.TaniCheckFlg = frm.rdoKgf.Checked
                If frm.TaniCheckFlg <> m_kgf Then TaniServe(frm.TaniCheckFlg)
                frm.DataKaju = lblKaju.Text
                ' T is handed over as the displayed text, already in the input form's unit.
                frm.NecesarryDataServing(frm.DataKaju)
            Case "btnMenu" '閉じる
                Me.Close()
        End Select
    End Sub

End Class
