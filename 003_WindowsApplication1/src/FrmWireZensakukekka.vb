' Displays the results of a wire and separation calculation held in shared global tables, in
' either kN or kgf units, and lets the user save them, preview a report or move on. The caller
' opens the form through the two-argument showdialog, which ticks a unit radio button. The radio
' handler then sets m_tani and calls resultShow, which fills the labels through wireResultShow and
' the grid through rikakuResultShow. For the labels, SI results are read from row 1 of the result
' table and CGS results from row 0, while the grid reads from separate SI and CGS tables. The
' title-bar close button is intercepted in WndProc and routed to the application-end routine.
Option Explicit On

Imports System.Windows.Forms

Imports Gslsn08.Sys
Imports NegaRaltania
Public Class FrmWireZensakukekka

    ''' <summary>
    ''' Selected unit system, where 1 means kN and 0 means kgf; it picks both the result row or
    ''' table to read and the number formats, and stays 0 until a radio handler sets it.
    ''' </summary>
    Private m_tani As Integer      'データグリッド：単位

    ''' <summary>
    ''' Win32 message and system-command codes that WndProc compares against.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    Private Sub FrmWireZensakukekka_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アイコン選択
        Icon = My.Resources.icon
        FormControl.CenterPosition(Me)

    End Sub

    ''' <summary>
    ''' DB内容表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub resultShow()

        ' ワイヤー計算結果表示
        wireResultShow()
        '離隔計算結果表示
        rikakuResultShow()

      
    End Sub

    ''' <summary>
    ''' Unit 1 ticks kN and 0 ticks kgf, and any other value leaves the radios as they are. Ticking
    ''' a radio that changes state raises CheckedChanged, so the display is filled before the dialog
    ''' opens. The final call resolves to the inherited one-argument Form.ShowDialog, not to this
    ''' overload.
    ''' </summary>
    Public Overloads Function showdialog(ByVal owner As System.Windows.Forms.IWin32Window, ByVal unitType As Integer) As DialogResult

        If unitType = 1 Then
            rdoKn.Checked = True
        ElseIf unitType = 0 Then
            rdoKgf.Checked = True
        End If

        Return Me.ShowDialog(owner)
    End Function
    ''' <summary>
    ''' One handler serves all four buttons, which are told apart by control name through late
    ''' binding on sender.
    ''' </summary>
    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click, btnPrint.Click, btnPre.Click, btnMenu.Click

        Select Case sender.Name
            Case "btnNext"
                startTouroku()
            Case "btnPre"
                ' Goes back by re-showing the owner, so the form must have been opened with an
                ' owner set.
                Owner.Show()
                Me.Close()
            Case "btnMenu"
                ' メインメニューへ移行：移行時に「はい」が押されたら
                If GComMainShow() = DialogResult.Yes Then
                    Me.Close()                                          '現在表示中のフォームを閉じる
                End If
            Case "btnPrint"
                startPrint()
        End Select

    End Sub

    ''' <summary>
    ''' 印刷プレビュー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub startPrint()

        ' This static guard survives between calls, so a second click returns at once while a
        ' preview is still running; it is reset after the Using block.
        Static inBusy As String = 0
        If inBusy = 1 Then Exit Sub
        inBusy = 1

        Dim msg As Boolean


        Using myResForm As New Viewer  'PRintpreview

            ' The preview window is shown only when ReportRun returns True; the Using block
            ' disposes the viewer in either case.
            msg = myResForm.ReportRun(0, m_tani)
            If msg = True Then
                myResForm.ShowDialog(Me)          '表示モーダル
                myResForm.Close()
            End If
        End Using

        inBusy = 0

    End Sub

    ''' <summary>
    ''' 計算結果をDBに登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub startTouroku()
        Dim DS As New DataSet

        ' Builds a one-row table whose single column carries g_SakuName; the row is added before
        ' the column exists, and the value is then set in row 0.
        Dim sakuName As New DataTable
        sakuName.Reset()
        sakuName.Rows.Add()
        sakuName.Columns.Add("索道名", GetType(String))
        sakuName.Rows(0).Item("索道名") = g_SakuName


        'データセットへデータ追加：テーブル名必須
        setSaveData(DS, sakuName)

        'データセット保存
        Dim DSFile As String = dataSaveBin(DS)

        ' The shared global tables were attached to DS in setSaveData, and a DataTable can belong
        ' to only one DataSet, so clearing the collection detaches them and lets the next save add
        ' them again without an exception.
        DS.Tables.Clear()
        DS.Dispose()


    End Sub

    ''' <summary>
    ''' Reset empties DS first, and then each global table is renamed before being added. Those
    ''' names stay on the shared tables after the save, and the name table is always added first,
    ''' followed by the others in the order shown.
    ''' </summary>
    Private Sub setSaveData(ByRef DS As DataSet, ByVal sakuName As DataTable)
        DS.Reset()

        sakuName.TableName = "索道名"
        DS.Tables.Add(sakuName)

        g_Keidt.TableName = "径間データ"
        DS.Tables.Add(g_Keidt)
        g_KenKeidt.TableName = "検討径間データ"
        DS.Tables.Add(g_KenKeidt)

        g_Wiredt.TableName = "入力ワイヤデータ"
        DS.Tables.Add(g_Wiredt)


        g_Sekkeidt.TableName = "設計条件データ"
        DS.Tables.Add(g_Sekkeidt)


        g_RikakuResult.TableName = "ワイヤ検討結果"
        DS.Tables.Add(g_RikakuResult)

    End Sub

    Private Sub wireResultShow()

        ' Safety factors come from row 1 of g_Sekkeidt whatever the unit and are shown with one
        ' decimal, so 3.46 shows as "3.5".
        SyuAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("SyuAnzen"), "0.0")
        OukouAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("OukouAnzen"), "0.0")
        MakiAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("MakiAnzen"), "0.0")

        Select Case m_tani
            Case 1    ' SI単位
                ' SI values come from row 1 of g_RikakuResult with one decimal; for example, 12.34
                ' shows as "12.3".
                lblT1.Text = Format(g_RikakuResult.Rows(1).Item("T2"), "##0.0")
                lblT1max.Text = Format(g_RikakuResult.Rows(1).Item("HSAKUTMAX"), "#0.0")
                lblsf2.Text = Format(g_RikakuResult.Rows(1).Item("SF2"), "###0.0")

                lblTs.Text = Format(g_RikakuResult.Rows(1).Item("T3"), "##0.0")
                lblTsmax.Text = Format(g_RikakuResult.Rows(1).Item("TSMAX1"), "#0.0")
                lblsf3.Text = Format(g_RikakuResult.Rows(1).Item("SFOE"), "###0.0")

                lblTh.Text = Format(g_RikakuResult.Rows(1).Item("T5"), "##0.0")
                lblThmax.Text = Format(g_RikakuResult.Rows(1).Item("TNMAX"), "#0.0")
                lblsf4.Text = Format(g_RikakuResult.Rows(1).Item("SF6"), "###0.0")

                lblT1_uni.Text = "[kN]"
                lblT1max_uni.Text = "[kN]"
                lblTh_uni.Text = "[kN]"
                lblThmax_uni.Text = "[kN]"
                lblTs_uni.Text = "[kN]"
                lblTsmax_uni.Text = "[kN]"

            Case 0    ' CGS単位
                ' CGS values come from row 0, with tensions shown as whole numbers, so 1234.6
                ' shows as "1235", while the SF labels keep one decimal.
                lblT1.Text = Format(g_RikakuResult.Rows(0).Item("T2"), "#0")
                lblT1max.Text = Format(g_RikakuResult.Rows(0).Item("HSAKUTMAX"), "#0")
                lblsf2.Text = Format(g_RikakuResult.Rows(0).Item("SF2"), "#0.0")

                lblTs.Text = Format(g_RikakuResult.Rows(0).Item("T3"), "#0")
                lblTsmax.Text = Format(g_RikakuResult.Rows(0).Item("TSMAX1"), "#0")
                lblsf3.Text = Format(g_RikakuResult.Rows(0).Item("SFOE"), "#0.0")

                lblTh.Text = Format(g_RikakuResult.Rows(0).Item("T5"), "#0")
                lblThmax.Text = Format(g_RikakuResult.Rows(0).Item("TNMAX"), "#0")
                lblsf4.Text = Format(g_RikakuResult.Rows(0).Item("SF6"), "#0.0")

                lblT1_uni.Text = "[kgf]"
                lblT1max_uni.Text = "[kgf]"
                lblTh_uni.Text = "[kgf]"
                lblThmax_uni.Text = "kgf"
                lblTs_uni.Text = "[kgf]"
                lblTsmax_uni.Text = "[kgf]"
                ' These two labels end up as "[kgf]", overriding the values set just above.
                lblTh_uni.Text = "[kgf]"
                lblThmax_uni.Text = "[kgf]"

        End Select

    End Sub

    Private Sub rikakuResultShow()

        Dim index As Integer

        'データグリッド
        Select Case m_tani
            Case 1
                ' SI単位を表示
                'グリッド部をクリア
                kekkaView.RowCount = 0
                ' The grid shows g_intRikakuSu rows, so g_KenKeidt and g_RikakuKekkadt_SI must
                ' each hold at least that many rows, and a count of 0 leaves the grid empty.
                ' Columns 1 to 6 use two decimals, so 5.678 shows as "5.68".
                For index = 0 To g_intRikakuSu - 1
                    kekkaView.Rows.Add()
                    kekkaView.Rows.Item(index).Cells(0).Value = g_KenKeidt.Rows(index).Item("KNO")
                    kekkaView.Rows.Item(index).Cells(1).Value = Format(g_RikakuKekkadt_SI.Rows(index).Item("K2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(2).Value = Format(g_KenKeidt.Rows(index).Item("LS"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(3).Value = Format(g_RikakuKekkadt_SI.Rows(index).Item("FX2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(4).Value = Format(g_RikakuKekkadt_SI.Rows(index).Item("FF2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(5).Value = Format(g_RikakuKekkadt_SI.Rows(index).Item("FF3"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(6).Value = Format(g_RikakuKekkadt_SI.Rows(index).Item("C1"), "######0.00")
                Next index

            Case 0
                ' CGS単位を表示
                'グリッド部をクリア
                kekkaView.RowCount = 0
                ' Uses the same layout as the SI case but reads g_RikakuKekkadt_CGS instead; KNO
                ' and LS come from g_KenKeidt in both units.
                For index = 0 To g_intRikakuSu - 1
                    kekkaView.Rows.Add()
                    kekkaView.Rows.Item(index).Cells(0).Value = g_KenKeidt.Rows(index).Item("KNO")
                    kekkaView.Rows.Item(index).Cells(1).Value = Format(g_RikakuKekkadt_CGS.Rows(index).Item("K2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(2).Value = Format(g_KenKeidt.Rows(index).Item("LS"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(3).Value = Format(g_RikakuKekkadt_CGS.Rows(index).Item("FX2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(4).Value = Format(g_RikakuKekkadt_CGS.Rows(index).Item("FF2"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(5).Value = Format(g_RikakuKekkadt_CGS.Rows(index).Item("FF3"), "######0.00")
                    kekkaView.Rows.Item(index).Cells(6).Value = Format(g_RikakuKekkadt_CGS.Rows(index).Item("C1"), "######0.00")
                Next index
        End Select

    End Sub


    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg
            ' ×ボタンで閉じる場合
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are used by the system, so they are masked off; for
                ' example, &HF063 becomes &HF060 and matches. Returning without calling the base
                ' handler stops the default close and leaves the outcome to GComAppEnd.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    GComAppEnd()    'アプリケーション終了要求時処理
                    Exit Sub
                End If
            ' WM_CLOSE gets no special handling and falls through to the base handler.
            Case WM_CLOSE   'フォームを閉じる
        End Select

        MyBase.WndProc(m)

    End Sub
    ''' <summary>
    ''' Handles both radios, so one switch may run resultShow more than once. This does no harm,
    ''' because each run clears the grid and overwrites every label. If neither radio is checked,
    ''' m_tani keeps its previous value.
    ''' </summary>
    Private Sub rdoUnit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.CheckedChanged, rdoKgf.CheckedChanged
        ' 単位切り替え
        If rdoKn.Checked = True Then
            m_tani = 1
        ElseIf rdoKgf.Checked = True Then
            m_tani = 0
        End If

        'データグリッド表示
        Call Me.resultShow()
    End Sub


End Class
