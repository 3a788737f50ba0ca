' Lists data files in a grid so one can be picked, loaded and handed to the load calculation form,
' or the user can go back to the owner form. A caller passes search paths to sansyoShowDialog,
' which fills m_fileData, builds one grid row per entry, and then shows this form modally. The row
' handlers and the select button index m_fileData by grid row index, so rows and array entries
' must stay in the same order. The title bar close button ends the whole application instead of
' closing only this form.
Option Explicit On
Imports System.IO

Public Class FrmShityuSasnsyo

    '---------------------------------------------------------------------------------
    'ﾒﾝﾊﾞｰ定数
    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060
    '---------------------------------------------------------------------------------
    'ﾒﾝﾊﾞｰ変数
    Dim m_fileData() As FDATA                       'ファイル情報

    '---------------------------------------------------------------------------------
    'フォームロード処理
    '   アイコン設定、画面中央表示
    '---------------------------------------------------------------------------------
    Private Sub FrmShityuSasnsyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon         'アイコン設定
        Me.CenterToScreen()                 '画面中央表示
    End Sub

    '---------------------------------------------------------------------------------
    'ボタンイベント
    '   Name    説明
    '   Sansyo  ファイル選択ボタン（支柱の荷重計算へ移行）
    '   Pre     前に戻るボタン
    '---------------------------------------------------------------------------------
    Private Sub MenuBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSansyo.Click, btnPre.Click
        Dim p_bRet As Boolean
        ' Both buttons share this handler, and the control name picks the branch.
        Select Case sender.Name

            '**** 支柱の荷重計算へ ****
            Case "btnSansyo"

                '未選択
                If fileView.CurrentRow Is Nothing Then
                    Return
                End If

                'ファイル読込(戻り値：True=正常、False=異常)
                p_bRet = modFileIO.fileImport(m_fileData(fileView.CurrentRow.Index).name, False)
                If p_bRet = False Then
                    Return              '読込みエラー
                End If

                '印字用荷重計算完了印字
                modPrintFin.PINF_setCalcFin(modPrintFin.calcType.SHITU, False)

                '支柱の荷重計算へ移行
                Me.Hide()
                ' Control stays here until the calculation form closes, and the form is then
                ' disposed.
                Using p_form As New FrmShityuKaju()
                    p_form.ShowDialog(Me)
                End Using

            '**** 前へ ****
            Case "btnPre"
                ' Shows the owner again before this dialog closes.
                Owner.Show()
                Me.Close()

        End Select
    End Sub

    '---------------------------------------------------------------------------------
    'データグリッドビューにデータを設定し、ダイアログを表示する。
    '   引数
    '     filePass  :  読込み検索ファイルパス保持配列
    '---------------------------------------------------------------------------------
    Public Sub sansyoShowDialog(ByVal filePass() As String, Optional ByVal owner As IWin32Window = Nothing)

        'データファイル配列を戻す
        modFileIO.modDataFileGet(filePass, m_fileData)

        '一覧へ設定(ファイル名、索道名、更新日、読込可能か)
        Dim iLoop As Integer
        ' For an empty array the upper bound is -1, so the loop does not run and the grid stays
        ' empty.
        For iLoop = 0 To m_fileData.Length - 1

            If (m_fileData(iLoop).ok) Then
                '選択値設定
                Me.fileView.RowCount = iLoop + 1
                Me.fileView.Rows(iLoop).Cells(0).Value = Path.GetFileName(m_fileData(iLoop).name)
                Me.fileView.Rows(iLoop).Cells(1).Value = m_fileData(iLoop).saku
                Me.fileView.Rows(iLoop).Cells(2).Value = m_fileData(iLoop).upDate
            Else
                '選択値設定
                Me.fileView.RowCount = iLoop + 1
                ' Unreadable entries get only a file name, so their name and date cells stay
                ' empty.
                Me.fileView.Rows(iLoop).Cells(0).Value = Path.GetFileName(m_fileData(iLoop).name)
                '読込不可　対象行の色を変える
                Me.fileView.Rows(iLoop).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next iLoop

        'ダイアログ表示
        Me.ShowDialog(owner)

    End Sub


    '---------------------------------------------------------------------------------
    'データグリッドビューにフォーカスが当たった場合、メッセージエリアに指定内容を表示する。
    '---------------------------------------------------------------------------------
    Private Sub fileView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fileView.Enter
        Me.rtxtMessage.Text = "  <<ファイル名・索道名選択>>" _
                            & vbCrLf & ChrW(12288) & "使用したいファイルを選択します。"
    End Sub


    '---------------------------------------------------------------------------------
    'データグリッドビューで行が選択された場合、右下の選択されたファイル情報を更新する。
    '---------------------------------------------------------------------------------
    Private Sub fileView_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles fileView.RowEnter

        Dim rowNo As Integer
        rowNo = e.RowIndex              'Long型からInteger型への暗黙的な型の変換はできません。－＞e.RowIndex
        ' RowEnter passes the index of the row being entered, and the same index is used for
        ' m_fileData below.
        lblFile.Text = Me.fileView.Rows(rowNo).Cells(0).Value
        lblsakuName.Text = Me.fileView.Rows(rowNo).Cells(1).Value
        ' The date is taken from m_fileData rather than the grid cell and formatted with the month
        ' and day unpadded.
        lblUpDate.Text = Format(m_fileData(rowNo).upDate, "yyyy年M月d日")
    End Sub

    '---------------------------------------------------------------------------------
    ' プロシージャ名: Protected Overrides Sub WndProc(ByRef m As Message)
    '
    ' 機能    : ウィンドウ メッセージを処理します。
    '
    ' 返り値 :
    '
    ' 機能説明 : 閉じるボタンでアプリケーションを終了します。
    '
    ' 備考    :
    '
    '---------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        '--- 閉じるボタン
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are used by the system, so they are masked off
                ' before the value is compared with SC_CLOSE.
                Select Case m.WParam.ToInt32() And &HFFF0
                    Case SC_CLOSE
                        ' Exiting without calling the base handler keeps the default close from
                        ' running.
                        Call GComAppEnd()
                        Exit Sub
                End Select

            ' A plain WM_CLOSE is passed on to the base handler, so Me.Close from the back button
            ' still closes the form normally.
            Case WM_CLOSE
                Exit Select

        End Select
        MyBase.WndProc(m)

    End Sub

End Class
