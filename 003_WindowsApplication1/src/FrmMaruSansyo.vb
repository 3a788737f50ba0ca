''' <summary>
''' Lists the design files read by modFileIO.modDataFileGet and shows the maximum values of the
''' selected file in the unit system chosen by the owner. The constructor loads m_fileData and fills
''' the grid. show must then be called to set the unit type and labels. Entering a grid row copies
''' its name cells into labels and fills the value labels from the matching m_fileData entry.
''' Closing the form reports back to the owning FrmRaltania through sansyoEnd.
''' </summary>
Public Class FrmMaruSansyo
    ''' <summary>
    ''' Stays -1 until show runs, and fileInfo leaves the value labels blank while it is -1. The
    ''' value is also used as the index into the tsmax, tomax and tmmax arrays.
    ''' </summary>
    Private m_unitType As Integer = -1
    ''' <summary>
    ''' Grid row n always corresponds to element n, because setDgv writes rows by array index.
    ''' </summary>
    Private m_fileData() As modFileIO.FDATA

    'フォーム生成
    Public Sub New(ByVal filePass() As String)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '------ 追加処理 ------'
        '☆★アイコン設定★☆'
        Me.Icon = My.Resources.icon

        ' InitializeComponent() 呼び出しの後で、初期化を追加します。
        '設計ファイル取得
        modFileIO.modDataFileGet(filePass, m_fileData)

        '一覧表示
        setDgv()
    End Sub

    '閉じる直前
    Private Sub FrmMaruSansyo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '座標更新
        CType(Me.Owner, FrmRaltania).sansyoEnd()
    End Sub

    '読み込み
    Private Sub FrmMaruSansyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面中央に設定
        Me.CenterToScreen()
    End Sub
    '------------------------------------------------------------------------------------------
    'メソッド名　　：show
    '機能　　　　　：メニューフォームの表示
    '返り値　　　　：無し
    '機能説明　　　：項目設定後、メニューフォームの表示
    '------------------------------------------------------------------------------------------
    Public Overloads Sub show(ByVal owner As IWin32Window, ByVal unitType As Integer)
        ' Stored before setLblTani and MyBase.Show, so the labels match the unit before the first
        ' RowEnter calls fileInfo.
        m_unitType = unitType

        '単位定義
        setLblTani()

        '表示
        MyBase.Show(owner)
    End Sub

    '------------------------------------------------------------------------------------------
    'メソッド名　　：Menu_Click
    '機能　　　　　：メニュー項目クリックイベント
    '返り値　　　　：無し
    '機能説明　　　：選択された項目によって各フォームを表示
    '------------------------------------------------------------------------------------------
    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click

        ' Name is resolved late-bound on the sender object, and only the close button is handled.
        Select Case sender.Name
            Case "btnMenu" '閉じる
                ' The owner must be a FrmRaltania, or this cast fails.
                CType(Me.Owner, FrmRaltania).sansyoEnd()
                Me.Close()
        End Select
    End Sub

    '------------------------------------------------------------------------------------------
    'メソッド名　　：setLblTani
    '機能　　　　　：単位定義
    '返り値　　　　：無し
    '機能説明　　　：項目設定
    '------------------------------------------------------------------------------------------
    Private Sub setLblTani()
        ' Any value other than 0, including -1, falls through to the kN labels.
        If m_unitType = 0 Then
            '重力単位系
            lblTani1.Text = "[kgf]"
            lblTani2.Text = "[kgf]"
            lblTani3.Text = "[kgf]"
            lblTani4.Text = "[kgf]"
        Else
            'SI単位系
            lblTani1.Text = "[kN]"
            lblTani2.Text = "[kN]"
            lblTani3.Text = "[kN]"
            lblTani4.Text = "[kN]"
        End If
    End Sub

    '一覧表に表示
    Private Sub setDgv()

        ' Growing RowCount to ln + 1 on each pass guarantees that Rows(ln) exists before it is
        ' written. With an empty array no rows are added.
        For ln As Integer = 0 To m_fileData.Length - 1
            If m_fileData(ln).ok Then
                fileView.RowCount = ln + 1
                fileView.Rows(ln).Cells(0).Value = System.IO.Path.GetFileName(m_fileData(ln).name)
                fileView.Rows(ln).Cells(1).Value = m_fileData(ln).saku
            Else
                'ファイルなし
                fileView.RowCount = ln + 1
                fileView.Rows(ln).Cells(0).Value = System.IO.Path.GetFileName(m_fileData(ln).name)
                ' Files that failed to load get a gray row with no name in column 1, and fileInfo
                ' blanks their values.
                fileView.Rows(ln).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
    End Sub

    'セルの選択が変わったとき
    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fileView.RowEnter
        Dim ln As Integer
        ' Used directly as the m_fileData index.
        ln = e.RowIndex

        'ファイル名・索道名
        lblFile.Text = fileView.Rows(ln).Cells(0).Value
        lblsakuName.Text = fileView.Rows(ln).Cells(1).Value

        '設定した値の表示
        fileInfo(ln)
    End Sub


    '設定内容表示
    Private Sub fileInfo(ByVal RowIndex As Integer)

        'ファイルの読み込みok?
        If (m_fileData(RowIndex).ok = False) OrElse (m_unitType = -1) Then
            lblTsmax.Text = ""
            lblTomax.Text = ""
            lblTmmax.Text = ""
            lblKaju.Text = ""
        Else
            '項目表示
            If m_unitType = 1 Then
                lblTsmax.Text = Format(m_fileData(RowIndex).tsmax(m_unitType), "0.0")
                lblTomax.Text = Format(m_fileData(RowIndex).tomax(m_unitType), "0.0")
                lblTmmax.Text = Format(m_fileData(RowIndex).tmmax(m_unitType), "0.0")
                ' Sums the rounded label texts as ts + 2 × to + tm, e.g. 10.0 + 2 × 3.0 + 5.0 =
                ' 21.0.
                lblKaju.Text = Format(CDbl(lblTsmax.Text) + (2 * CDbl(lblTomax.Text)) + CDbl(lblTmmax.Text), "0.0")
            Else
                ' Reached only for unit type 0, since -1 is handled above, and shown with two
                ' decimals instead of one.
                lblTsmax.Text = Format(m_fileData(RowIndex).tsmax(m_unitType), "0.00")
                lblTomax.Text = Format(m_fileData(RowIndex).tomax(m_unitType), "0.00")
                lblTmmax.Text = Format(m_fileData(RowIndex).tmmax(m_unitType), "0.00")
                lblKaju.Text = Format(CDbl(lblTsmax.Text) + (2 * CDbl(lblTomax.Text)) + CDbl(lblTmmax.Text), "0.00")

            End If

        End If

    End Sub
End Class
