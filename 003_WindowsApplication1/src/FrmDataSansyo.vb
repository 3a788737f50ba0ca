'============================================================================================================================
'   Title   :   エンドレスタイラ方式キャリア索道設計計算書作成システム
'               Endless Tailer　出力設定（ワイヤ・離隔）引用ファイル選択画面
'               Form
'   Name    :   Wire_Ruikaku_Sansho_Form.vb
'   Create  :   2009/03/20     
'   Comment :   Endless_T2→ Endless_Tailer
'============================================================================================================================
Imports General
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys

''' <summary>
''' Lets the user choose a data file to quote from and a unit system, then imports that file and
''' opens FrmWireSakuRikakuJoken as a dialog. showDialog must run first: it fills m_fileData through
''' modFileIO.modDataFileGet and builds one grid row per array entry, so a grid row index is also
''' the index into m_fileData. Entries whose ok flag is False still get a row, greyed and showing
''' only the file name. Choosing Close from the window's system menu or title bar ends the whole
''' application through GComAppEnd rather than closing only this form.
''' </summary>
Public Class FrmDataSansyo


    ''------------------------------------------------------------------------
    ''　定数定義
    ''------------------------------------------------------------------------

    ''------------------------------------------------------------------------
    ''　変数宣言
    ''------------------------------------------------------------------------
    Private m_fileData() As modFileIO.FDATA    'ファイルデータ

    ''------------------------------------------------------------------------
    ''　Windowsのお作法的なことをするための定数/API定義
    ''------------------------------------------------------------------------
    '-- ウインドウ関連のメッセージ --
    Private Const WM_CLOSE As Integer = &H10       '閉じるボタンが選ばれた
    ''' <summary>
    ''' WndProc compares the masked wParam of this message with SC_CLOSE to catch the title bar
    ''' close button.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112 'メニューなどが選ばれた
    'システムコマンド
    Private Const SC_CLOSE As Integer = &HF060      '閉じる

#Region "イベント"

    ''------------------------------------------------------------------------
    ''	フォーム Load
    ''------------------------------------------------------------------------
    Private Sub FrmDataSansyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'アイコン
        Me.Icon = My.Resources.icon
        '位置調整
        Gslsn08.Sys.FormControl.CenterPosition(Me)

    End Sub

    ''------------------------------------------------------------------------
    ''	MenuBtn_Click
    ''------------------------------------------------------------------------
    ''	[機能]
    ''
    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSansyo.Click, btnPre.Click, btnMenu.Click
        'ボタンが選ばれた

        'ボタンの区別
        Select Case sender.Name
            ' Back shows the owner passed to showDialog again and then closes this form.
            Case "btnPre"
                'もとのフォームに戻る
                Call Me.Owner.Show()
                Me.Close()

            Case "btnSansyo"
                '引用処理
                If Me.rdoCheck() = False Then Exit Sub

                Dim retBool As Boolean

                ' The grid's current row index selects the m_fileData entry; this holds because
                ' showDialog creates row i for entry i. A False result from the import stops here,
                ' so the flags below stay as they were.
                retBool = modFileIO.fileImport(m_fileData(fileView.CurrentRow.Index).name, True)
                If retBool = False Then
                    Exit Sub
                End If

                ' The calculation-finished flags for the WIRE and SHITU types are set to False
                ' only after a successful import.
                modPrintFin.PINF_setCalcFin(modPrintFin.calcType.WIRE, False)
                modPrintFin.PINF_setCalcFin(modPrintFin.calcType.SHITU, False)
                '引用用フォームを表示

                Using frmJoken As New FrmWireSakuRikakuJoken
                    'このフォームは隠す
                    Me.Hide()
                    ' rdoCheck has already made sure one unit button is checked, so Else means kN.
                    ' The mode passed is 0 for kgf and 1 for kN.
                    If rdoKgf.Checked Then
                        frmJoken.showDialog_sansyo(Me, 0)
                    Else
                        frmJoken.showDialog_sansyo(Me, 1)
                    End If
                End Using

            ' The form closes only when GComMainShow returns Yes; any other answer leaves it open.
            Case "btnMenu"
                '終了ボタン押下処理
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then
                    ''終了確認後画面を閉じる
                    Me.Close()
                End If
        End Select

    End Sub

    '********************************************************************************
    '*  [機能] Form表示処理
    '*  [引数] なし
    '*  [戻値] なし
    '*  [機能説明] +-------------------------------------------+
    '*             | <<メイン画面（画面６）>>
    '*                      ○ファイルデータから、フォームを作成
    '********************************************************************************
    Public Overloads Sub showDialog(ByVal owner As System.Windows.Forms.IWin32Window, ByVal filePass() As String)
        Dim i As Integer

        'ファイル取得
        Call modFileIO.modDataFileGet(filePass, m_fileData)

        'ファイルを選択
        For i = 0 To m_fileData.Length - 1
            If m_fileData(i).ok Then
                ' RowCount grows by one each time through the loop, so Rows(i) exists before it is
                ' filled. For three entries RowCount goes 1, 2, 3.
                Me.fileView.RowCount = i + 1
                Me.fileView.Rows(i).Cells(0).Value = System.IO.Path.GetFileName(m_fileData(i).name)
                Me.fileView.Rows(i).Cells(1).Value = m_fileData(i).saku
                Me.fileView.Rows(i).Cells(2).Value = m_fileData(i).upDate
            Else
                'NGファイル
                Me.fileView.RowCount = i + 1
                Me.fileView.Rows(i).Cells(0).Value = System.IO.Path.GetFileName(m_fileData(i).name)
                ' NG rows leave cells 1 and 2 empty, so selecting one shows a blank line name and
                ' date in the labels.
                Me.fileView.Rows(i).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next

        ' Runs modally, so this call returns only after the form is closed or hidden.
        Me.ShowDialog(owner)
    End Sub

    ''------------------------------------------------------------------------
    ''	ファイル・索道一覧　Enter
    ''------------------------------------------------------------------------
    ''	[機能]
    ''
    Private Sub fileView_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileView.Enter

        ' rtxtMessage works as a help panel, and each Enter or MouseHover handler replaces its
        ' whole text.
        rtxtMessage.Text = "  <<ファイル名・索道名選択>>" & vbCrLf & _
                            "　使用したいファイルを選択します。"
    End Sub

    ''------------------------------------------------------------------------
    ''	ラジオボタン(SI単位[kN]) On(Mouse Hover)
    ''------------------------------------------------------------------------
    ''	[機能]
    ''
    Private Sub rdoKn_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.MouseHover
        ' Only the help text changes here. The checked state comes from the user's click.
        rtxtMessage.Text = "  <<単位系>>" & vbCrLf & vbCrLf & _
                            "  引用する単位系を【SI単位系】に切り替えます。"
    End Sub

    ''------------------------------------------------------------------------
    ''	ラジオボタン(CGS単位[kgf]) On(Mouse Hover)
    ''------------------------------------------------------------------------
    ''	[機能]
    ''
    Private Sub rdoKgf_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.MouseHover
        rtxtMessage.Text = "  <<単位系>>" & vbCrLf & vbCrLf & _
                            "  引用する単位系を【CGS単位系】に切り替えます。"
    End Sub

    ''------------------------------------------------------------------------
    ''	グリッド行 Enter
    ''------------------------------------------------------------------------
    ''	[機能]	グリッドの行が選択されたとき
    ''
    Private Sub fileView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fileView.RowEnter
        Dim index As Integer

        index = e.RowIndex

        ' The labels copy the selected row's cells, so they show what the grid shows, not
        ' m_fileData.
        Me.lblFile.Text = CType(Me.fileView.Rows(index).Cells(0).Value, String)
        Me.lblsakuName.Text = CType(Me.fileView.Rows(index).Cells(1).Value, String)
        ' Cell 2 holds the upDate value, and Format applies the date pattern to it. For an NG row
        ' the cell is empty.
        Me.lblUpDate.Text = Format(Me.fileView.Rows(index).Cells(2).Value, "yyyy年M月d日")


    End Sub
#End Region

#Region "コーディングしたメソッド"

    ''' <summary>
    ''' WndProc
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                '閉じるボタンから閉じる場合
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    'アプリケーションの終了
                    GComAppEnd()
                    ' Returning here skips MyBase.WndProc, so the default close never runs after
                    ' GComAppEnd.
                    Exit Sub
                End If

            ' WM_CLOSE gets no special handling and goes on to the base handler, like all other
            ' messages.
            Case WM_CLOSE
                '閉じるボタンから閉じられたとき
            Case Else
        End Select

        '元の処理を行う
        MyBase.WndProc(m)
    End Sub

    Private Function rdoCheck() As Boolean
        Dim aHantei As Boolean = True

        ' The check fails only when neither radio button is checked. In that case a message box
        ' asks for a unit and False is returned.
        If rdoKgf.Checked = False And rdoKn.Checked = False Then
            aHantei = False
            Gslsn08.Win.Forms.MessageBoxCust.Show("引用データの単位を選択して下さい。", "引用データ単位選択", _
                                 Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Question)

        End If

        Return aHantei
    End Function

#End Region

End Class
