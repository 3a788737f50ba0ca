' Collects span and wire inputs on a form, switches between SI and CGS units, and turns grid rows
' and combo selections into shared tables that the wire calculation reads. LoadSetting restores
' the saved unit system and auto-save flag, and SaveSetting writes them back on close or on
' demand. The unit system lives in m_tani and is mirrored by the radio buttons and the toggle menu
' text. The Next button validates input, then calls DataSet, WireDataSet or WireDataSetB,
' SekkeiDataSet and WireKeisan in that order, and opens a result form chosen by the returned code.
' Wire combo indexes double as row indexes into dt, so cmbWireSet must fill the combos in dt row
' order.
Imports DMWire
Imports PLCMessage
Partial Public Class FrmWireSakuRikakuJoken
    Inherits BaseForm

    ''' <summary>
    ''' ×ボタン押下時の処理
    ''' </summary>
    Private Sub FrmWireSakuRikakuJoken_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ロード時と処理結果の落差をなくすため処理追加
        Call SaveSetting()

    End Sub

    ''' <summary>
    ''' データセット・保存したデータの強制クリアを行いたい場合はこちらを呼ぶ
    ''' </summary>
    Public Overloads Sub showDialog_clear(ByVal owner As System.Windows.Forms.IWin32Window, Optional ByVal clear As Boolean = False)
        Me.ShowDialog(owner)
    End Sub

    ''' <summary>
    ''' 単位設定（前回データセット）
    ''' </summary>
    Private Sub LoadSetting()
        '単位は保存された前回の設定を保持  
        If My.Settings.TaniTrans = "SI" Then
            ' Only the exact string "SI" selects kN; any other stored value, including an empty
            ' one, falls through to kgf. The menu item always offers the system that is not
            ' currently selected.
            rdoKn.Checked = True
            tsmTaniTrans.Text = "CGS単位系[kgf]に切り替え"

        Else
            rdoKgf.Checked = True
            tsmTaniTrans.Text = "SI単位系[kn]に切り替え"
        End If

        ' メニュー自動データセット保存
        If My.Settings.AutoSave Then
            ' Mirrors the saved flag onto the menu check, which SaveSetting reads when the form
            ' closes.
            tsmAutoSaveSetting.Checked = True
        Else
            tsmAutoSaveSetting.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' 画面に展開されている情報を保存
    ''' </summary>
    Private Sub SaveSetting(Optional ByVal kyosei As Boolean = False)
        'メニューの自動保存にチェックしていない、もしくは強制保存しない場合
        If tsmAutoSaveSetting.Checked = False And kyosei = False Then
            'プロパティ内の自動保存をfalse(未チェック)にする
            My.Settings.AutoSave = False

        Else
            '自動保存を保持
            My.Settings.AutoSave = tsmAutoSaveSetting.Checked

            '単位を保存
            If rdoKn.Checked = True Then
                ' Units are written only on this branch, so closing with auto-save unchecked keeps
                ' the previously saved unit system. A forced save (kyosei True) stores units even
                ' then, while AutoSave still records the unchecked state.
                My.Settings.TaniTrans = "SI"
            Else
                My.Settings.TaniTrans = "CGS"
            End If
        End If

        ' Save runs on both branches, so a cleared AutoSave flag is persisted too.
        My.Settings.Save()

    End Sub


    ''' <summary>
    ''' 基本ボタンクリック
    ''' </summary>
    Private Sub MenuBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnNext.Click, btnSankou.Click, btnPre.Click
        ' Dispatch compares the sender's Name at run time, so each handled button must keep a
        ' distinct Name.
        Select Case sender.Name
            Case btnMenu.Name
                'メニューへボタン
                If modComG.GComMainShow() = System.Windows.Forms.DialogResult.Yes Then
                    '終了
                    Me.Close()
                End If
            Case btnPre.Name
                '前へボタン
                Me.Owner.Show()
                ' The owner is shown before this form is hidden, so a window stays visible. Hiding
                ' rather than closing keeps this form and its inputs alive.
                Me.Hide()

            Case btnNext.Name
                '次へボタン
                Dim i As Integer
                Dim strErr As String = ""
                Dim Result As Boolean = True

                'フォームコレクション
                For Each Frm As Form In Me.OwnedForms
                    ' Any open image window owned by this form is closed before the calculation
                    ' runs.
                    If Frm.Name = "FrmImage" Then
                        Frm.Close()
                    End If
                Next

                'ヌル入力かどうかを判定する
                Dim errControl As Control = Nothing
                ' On failure, errControl points to the offending control.
                Result = CheckTextNULL_TAB(errControl)
                '該当コントロールがnullの場合
                If Result = False Then

                    ' For a grid, no focus or message is given here and the calculation is
                    ' abandoned.
                    If TypeOf errControl Is DataGridView_Cust Then
                        Exit Sub
                    End If

                    errControl.Focus()
                    ' The control's Tag supplies the field label for the message, so every checked
                    ' control needs a non-null Tag.
                    Call MSG_InputNull(errControl.Tag.ToString)
                    Exit Sub
                End If

                '作成者を作業名称に置き換え
                g_SakuName = txtSakuName.Text

                '共通クラスに値をセットする
                Call DataSet()
                '参照の場合と新規の場合でで取得元が違ってくる為２パターン用意
                If m_sansyo = False Then
                    ' DataSet must run before this and SekkeiDataSet after it, so the calculation
                    ' sees the span tables and g_Wiredt together.
                    Call WireDataSet()
                Else
                    Call WireDataSetB()
                End If
                '計算クラスにデータをセットする
                Call SekkeiDataSet()

                Dim Hantei As Integer

                '結果判定
                If m_tani = "SI" Then
                    ' The mode argument is 1 for SI and 0 for CGS and is taken from m_tani. The
                    ' result-form flag below comes from the radio buttons instead, and Tani_Click
                    ' keeps those in step with m_tani.
                    Hantei = CInt(WireKeisan(1, strErr))
                Else
                    Hantei = CInt(WireKeisan(0, strErr))
                End If

                ' Only code 6 marks the wire calculation finished; any other code clears that
                ' flag. The SHITU flag is cleared on every run.
                If Hantei = 6 Then
                    Call PINF_setCalcFin(calcType.WIRE, True)
                Else
                    Call PINF_setCalcFin(calcType.WIRE, False)
                End If

                Call PINF_setCalcFin(calcType.SHITU, False)

                ' Codes 1 to 4 and 6 each open their own result form. Code 0 shows the error text,
                ' while 5 and any other value return without showing a form.
                Select Case Hantei
                    ' strErr holds the reason WireKeisan gives (L0 not shorter than the span).
                    Case 0
                        'エラーの場合
                        MsgBox(strErr & vbNewLine & "計算を失敗しました。", MsgBoxStyle.Exclamation, "エンドレスタイラ方式" & ChrW(&H3000) & "キャリア索道")
                        Exit Sub
                    Case 1
                        '１：主索
                        '結果
                        Using F As New frmWireSyusakukekka
                            ' This form is hidden before the modal result form opens, and Using
                            ' disposes the result form once its dialog returns. The second
                            ' argument is 0 for kgf and 1 for kN.
                            Me.Hide()
                            If rdoKgf.Checked = True Then
                                F.showDialog(Me, 0)
                            Else
                                F.showDialog(Me, 1)
                            End If
                        End Using
                    Case 2
                        '2:支索不可
                        '結果
                        Using F As New FrmWireRikakuKekkaNotOK
                            Me.Hide()
                            If rdoKgf.Checked = True Then
                                F.showDialog(Me, 0)
                            Else
                                F.showDialog(Me, 1)
                            End If
                        End Using
                    Case 3
                        '3:オコシ取り不可
                        Using F As New FrmWireOkosakuKekka
                            Me.Hide()
                            If rdoKgf.Checked = True Then
                                F.showDialog(Me, 0)
                            Else
                                F.showDialog(Me, 1)
                            End If
                        End Using

                    Case 4
                        '4:張り線不可
                        Using F As New FrmWireMakisakukekka
                            Me.Hide()
                            If rdoKgf.Checked = True Then
                                F.showDialog(Me, 0)
                            Else
                                F.showDialog(Me, 1)
                            End If
                        End Using
                    Case 5
                        '5:レベルワインダ引込不可
                        Exit Sub
                    Case 6
                        '6:全作図結果
                        Using F As New FrmWireZensakukekka
                            Me.Hide()
                            If rdoKgf.Checked = True Then
                                F.showdialog(Me, 0)
                            Else
                                F.showdialog(Me, 1)
                            End If
                        End Using
                    Case Else
                        'その他
                        Exit Sub
                End Select

            Case btnSankou.Name
                '作画錯

                For Each Frm As Form In Me.OwnedForms
                    If Frm.Name = "FrmImage" Then
                        ' Only one image window is allowed; if one is already open, nothing
                        ' happens.
                        Exit Sub
                    End If
                Next
                Dim f As New FrmImage
                ' Shown modeless with this form as owner, so it appears in OwnedForms and is
                ' closed by the Next button.
                f.Show(Me)
        End Select

    End Sub

    ''' <summary>
    ''' メニュー選択時の処理
    ''' </summary>
    Private Sub menuStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tsmCalc.Click, tsmExit.Click, tsmAllInputClear.Click, tsmTaniTransCalc.Click, _
                tsmDMWire.Click, tsmSaveSetting.Click, tsmVersion.Click, tsmStrCut.Click, tsmStrCopy.Click, tsmStrPaste.Click

        Select Case sender.name
            Case tsmExit.Name
                '終了
                Call GComAppEnd()

            Case tsmCalc.Name
                '計算
                btnNext.PerformClick()

            Case tsmAllInputClear.Name
                '全入力クリア
                Call AllClear(True)

            Case tsmStrCopy.Name
                'コピー
                If TypeOf Me.ActiveControl Is TextBox Then
                    DirectCast(Me.ActiveControl, TextBox).Copy()
                End If

            Case tsmStrCut.Name
                '切り取り
                If TypeOf Me.ActiveControl Is TextBox Then
                    DirectCast(Me.ActiveControl, TextBox).Cut()
                End If

            Case tsmStrPaste.Name
                '貼り付け
                If TypeOf Me.ActiveControl Is TextBox Then
                    DirectCast(Me.ActiveControl, TextBox).Paste()
                End If

            Case tsmDMWire.Name
                'ＤＢメンテナンス
                Dim result As System.Windows.Forms.DialogResult = DialogResult.No

                Using F As New FrmWireMainte
                    result = F.ShowDialog(Me)
                End Using

                ' Only a Yes result from the maintenance dialog reloads the wire list, which also
                ' clears the current wire selections and their grid values.
                If result = System.Windows.Forms.DialogResult.Yes Then

                    Call cmbWireSet()

                End If

            Case tsmVersion.Name
                'バージョン
                Using F As New AboutBox1
                    F.ShowDialog(Me)
                End Using

            Case tsmTaniTransCalc.Name
                ''単位換算計算機
                Dim FrmCalc As New dlgTaniDentaku
                ' Shown without an owner and disposed explicitly rather than through Using.
                FrmCalc.ShowDialog()
                FrmCalc.Dispose()

            Case tsmSaveSetting.Name
                ' True forces units and the auto-save flag to be written even when auto-save is
                ' unchecked.
                Call SaveSetting(True)
        End Select

    End Sub

    ''' <summary>
    ''' 単位系の切り替え
    ''' </summary>
    Private Sub Tani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKn.Click, rdoKgf.Click, tsmTaniTrans.Click

        ' Handles both radios and the menu item. Clicking the radio for the system already in
        ' m_tani only re-checks it and returns. The menu item never matches either radio, so it
        ' always proposes a switch.
        Dim Result As DialogResult

        '設定前と同一単位系をクリックした場合
        If sender Is rdoKgf Then
            If m_tani = "CGS" Then
                rdoKgf.Checked = True
                Exit Sub
            End If
        ElseIf sender Is rdoKn Then
            If m_tani = "SI" Then
                rdoKn.Checked = True
                Exit Sub
            End If
        End If

        '単位系メッセージ表示
        If m_tani = "CGS" Then
            Result = MSG_UnitChange("SI単位系[KN]")
            If Result = Windows.Forms.DialogResult.Yes Then

                ' On Yes, m_tani, the radio and the menu text change together, and the inputs are
                ' cleared because values entered in the old units no longer fit.
                m_tani = "SI"
                rdoKn.Checked = True
                tsmTaniTrans.Text = "CGS単位系[kgf]に切り替え"

                '単位を選択した時に全入力項目をクリアする
                Call Clear_unit()

            Else
                ' Declining restores the radio of the unchanged system, because the click has
                ' already checked the other one. Example: with m_tani "CGS", clicking rdoKn and
                ' answering No re-checks rdoKgf.
                rdoKgf.Checked = True
            End If

        Else
            Result = MSG_UnitChange("CGS単位系[kgf]")
            If Result = Windows.Forms.DialogResult.Yes Then
                m_tani = "CGS"
                rdoKgf.Checked = True
                tsmTaniTrans.Text = "SI単位系[kn]に切り替え"

                '単位を選択した時に全入力項目をクリアする
                Call Clear_unit()

            Else
                rdoKn.Checked = True
            End If
        End If

    End Sub

#Region "システムメニュー制御"
    Private Const WM_SYSCOMMAND As Integer = &H112 'システムメニューが選ばれた時のWindowsメッセージ
    Private Const SC_CLOSE As Integer = &HF060     '×ボタンのコード

    ''' <summary>
    ''' The attribute keeps the debugger from stepping into this method, which runs for every window
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND 'システムメニューが選ばれた時
                ' The low four bits of wParam are used by the system, so they are masked off
                ' before comparing. The title-bar close button, the system menu Close and Alt+F4
                ' all send SC_CLOSE. Returning without calling the base method means the default
                ' close never starts, and GComAppEnd handles it instead.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    'このUIを閉じようとした時
                    Call GComAppEnd()
                    Return
                End If

            ' WM_CLOSE takes no special action and reaches the base handler like any other
            ' message.
            Case WM_CLOSE
        End Select



        MyBase.WndProc(m)
    End Sub
#End Region

    ''' <summary>
    ''' 線種編集後の再セット
    ''' </summary>
    Protected Sub cmbWireSet()

        ' If the wire table cannot be loaded, the whole application exits.
        dt = ClsDB.GetDtWire()

        If dt Is Nothing = True Then
            Application.Exit()
            Exit Sub
        End If

        '作成方法部品クリア
        For i As Integer = 0 To 4
            ' Clears cells 0 to 4 of the single row in each wire grid, including the user-entered
            ' elastic modulus in cell 4.
            DataGridView_Syu.Rows(0).Cells(i).Value = Nothing
            DataGridView_Yoko.Rows(0).Cells(i).Value = Nothing
            DataGridView_Maki.Rows(0).Cells(i).Value = Nothing
        Next

        ' Deselecting first raises SelectedIndexChanged with -1, which cmb_Change ignores for the
        ' wire combos.
        cmbWireSyu.SelectedIndex = -1
        cmbWireYoko.SelectedIndex = -1
        cmbWireMaki.SelectedIndex = -1

        cmbWireSyu.Items.Clear()
        cmbWireYoko.Items.Clear()
        cmbWireMaki.Items.Clear()

        '種別の追加
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Items are added in dt row order, so a combo's SelectedIndex equals the matching dt
            ' row index; cmb_Change and WireDataSet both rely on this.
            cmbWireSyu.Items.Add(dt.Rows(i).Item("合成種別名").ToString)
            cmbWireYoko.Items.Add(dt.Rows(i).Item("合成種別名"))
            cmbWireMaki.Items.Add(dt.Rows(i).Item("合成種別名"))
        Next
    End Sub

    ''' <summary>
    ''' 索道段数の選択に対して動的にコンボボックス項目の数値を増やしていく
    ''' </summary>
    Private Sub setCmbKeikan()
        cmbRikakuKeikan.SelectedIndex = -1
        cmbRikakuKeikan.Items.Clear()
        If String.IsNullOrEmpty(cmbKeikan.Text) = True Then
            Exit Sub
        End If
        Dim intMax As Integer

        ' The choice list is capped at six. Example: 8 spans give items 1 to 6, and 3 spans give
        ' items 1 to 3. Text that is not a number makes CInt throw.
        If CInt(cmbKeikan.Text) >= 6 Then
            intMax = 6
        Else
            intMax = CInt(cmbKeikan.Text)
        End If
        '計算マックスの数だけ追加
        For i As Integer = 1 To intMax
            cmbRikakuKeikan.Items.Add(i)
        Next
    End Sub

    ''' <summary>
    ''' コンボ選択時の処理
    ''' </summary>
    Private Sub cmb_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWireMaki.SelectedIndexChanged, cmbWireYoko.SelectedIndexChanged, cmbWireSyu.SelectedIndexChanged, cmbKeikan.SelectedIndexChanged, cmbRikakuKeikan.SelectedIndexChanged
        Select Case sender.Name
            Case cmbKeikan.Name
                'スパンインデックスが空の時データグリッドをクリアする
                If cmbKeikan.SelectedIndex <> -1 Then

                    '選択されたスパンの数で行の数を設定
                    DataGridView1.RowCount = CInt(cmbKeikan.Text)

                    '索道段数の選択に対して動的にコンボボックス項目の数値を増やしていく
                    Call setCmbKeikan()

                    'ハト該段数の選択時にハト該段用のデータグリッドの数をクリア
                    Me.DataGridView2.RowCount = 0

                    ' Column 0 holds the 1-based span number. DataGridView2 was reset to zero rows
                    ' above, so its count must be chosen again from the rebuilt list.
                    For i As Integer = 0 To DataGridView1.RowCount - 1
                        DataGridView1.Rows(i).Cells(0).Value = i + 1

                    Next
                Else

                    '値をクリア
                    Me.DataGridView1.Rows.Clear()
                    ' With no span count selected, both grids and the dependent list are emptied.
                    Me.DataGridView2.Rows.Clear()
                    Me.cmbRikakuKeikan.Items.Clear()


                End If
            Case cmbRikakuKeikan.Name

                'ハト該段数の選択時にハト該段用のデータグリッドの数をクリア
                If cmbRikakuKeikan.Text <> "" Then
                    ' Empty text, as when setCmbKeikan deselects the list, leaves DataGridView2
                    ' unchanged.
                    DataGridView2.RowCount = CInt(cmbRikakuKeikan.Text)
                End If

            Case cmbWireSyu.Name

                If cmbWireSyu.SelectedIndex = -1 Then
                    Exit Sub
                End If

                Dim dgr As DataGridViewRow
                dgr = DataGridView_Syu.Rows(0)

                ' Cells 0 to 3 come from the dt row whose index equals the selection; cell 4 is
                ' left for the user's elastic modulus.
                dgr.Cells(0).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("径")             '径
                dgr.Cells(1).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("単位重量")       '単位重量
                dgr.Cells(2).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("計算断面積")     '計算断面積
                If rdoKn.Checked = True Then
                    ' Breaking load is shown in the unit of the checked radio. The CGS value is
                    ' formatted with "#0", which gives a whole-number string.
                    dgr.Cells(3).Value = dt.Rows(cmbWireSyu.SelectedIndex).Item("切断荷重_SI")   '切断荷重(SI)
                Else
                    dgr.Cells(3).Value = Format(dt.Rows(cmbWireSyu.SelectedIndex).Item("切断荷重_CGS"), "#0")  '切断荷重(CGS)
                End If
                dgr = Nothing

            Case cmbWireYoko.Name

                If cmbWireYoko.SelectedIndex = -1 Then
                    Exit Sub
                End If

                Dim dgr As DataGridViewRow
                dgr = DataGridView_Yoko.Rows(0)

                ' Same mapping as the Syu grid, applied to the Yoko grid.
                dgr.Cells(0).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("径")             '径
                dgr.Cells(1).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("単位重量")       '単位重量
                dgr.Cells(2).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("計算断面積")     '計算断面積
                If rdoKn.Checked = True Then
                    dgr.Cells(3).Value = dt.Rows(cmbWireYoko.SelectedIndex).Item("切断荷重_SI")    '切断荷重(SI)
                Else
                    dgr.Cells(3).Value = Format(dt.Rows(cmbWireYoko.SelectedIndex).Item("切断荷重_CGS"), "#0") '切断荷重(CGS)
                End If
                dgr = Nothing


            Case cmbWireMaki.Name
                If cmbWireMaki.SelectedIndex = -1 Then
                    Exit Sub
                End If

                Dim dgr As DataGridViewRow
                dgr = DataGridView_Maki.Rows(0)

                ' Same mapping as the Syu grid, applied to the Maki grid.
                dgr.Cells(0).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("径")             '径
                dgr.Cells(1).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("単位重量")       '単位重量
                dgr.Cells(2).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("計算断面積")     '計算断面積
                If rdoKn.Checked = True Then
                    dgr.Cells(3).Value = dt.Rows(cmbWireMaki.SelectedIndex).Item("切断荷重_SI")  '切断荷重(SI)
                Else
                    dgr.Cells(3).Value = Format(dt.Rows(cmbWireMaki.SelectedIndex).Item("切断荷重_CGS"), "#0")   '切断荷重(CGS)
                End If

                dgr = Nothing
        End Select


    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    Private Sub DataSet()
        'データセット
        Call mod_KeidtIni()
        ' Both tables are initialised before rows are added, so Rows(i) below refers to the row
        ' just appended.
        Call mod_kenkeidtIni()

        ' These CInt calls expect numeric combo text; the null check in the Next button runs
        ' before this.
        g_intSakudoSu = CInt(cmbKeikan.Text)
        g_intRikakuSu = CInt(cmbRikakuKeikan.Text)


        For i As Integer = 0 To g_intSakudoSu - 1

            With g_Keidt
                .Rows.Add()
                .Rows(i).Item("No") = DataGridView1.Rows(i).Cells(0).Value
                .Rows(i).Item("径間長L") = ToRoundDown(CDec(DataGridView1.Rows(i).Cells(1).Value), 2)
                .Rows(i).Item("支持点高低差") = DataGridView1.Rows(i).Cells(2).Value

                ' Elevation angle is atan(height difference / L) in degrees, rounded half up to
                ' one decimal by Int(x*10+0.5)/10. Example: a difference of 10 and L of 100 give
                ' 5.7106 degrees, 57.606 after scaling, Int 57, so 5.7. L is the value already
                ' stored in the row, and a negative difference gives a negative angle.
                Dim bunsi As Decimal = CDec(Int(Math.Atan(.Rows(i).Item("支持点高低差") / .Rows(i).Item("径間長L")) * 180 / Math.PI * 10 + 0.5) / 10)
                .Rows(i).Item("仰角α") = bunsi
            End With

        Next

        For i As Integer = 0 To g_intRikakuSu - 1

            With g_KenKeidt
                .Rows.Add()
                .Rows(i).Item("KNO") = DataGridView2.Rows(i).Cells(0).Value
                ' LS, HS1 and HS2 pass through ToRoundDown with 2, as L does above; KNO is copied
                ' unchanged.
                .Rows(i).Item("LS") = ToRoundDown(CDec(DataGridView2.Rows(i).Cells(1).Value), 2)
                .Rows(i).Item("HS1") = ToRoundDown(CDec(DataGridView2.Rows(i).Cells(2).Value), 2)
                .Rows(i).Item("HS2") = ToRoundDown(CDec(DataGridView2.Rows(i).Cells(3).Value), 2)
            End With

        Next

    End Sub

    ''' <summary>
    ''' セットされたデータをクラスに移す
    ''' </summary>
    Private Sub WireDataSet()
        ' Combo indexes are stored as Decimal and turned back with CInt to pick dt rows. The
        ' elements follow the Syu, Yoko and Maki combos in that order.
        Dim Wire(2) As Decimal

        '値入力
        '主索
        Wire(0) = CDec(cmbWireSyu.SelectedIndex)

        '横取り線
        Wire(1) = CDec(cmbWireYoko.SelectedIndex)

        '巻取り線
        Wire(2) = CDec(cmbWireMaki.SelectedIndex)


        ' Reset drops both rows and columns, so the schema is rebuilt on every call and row i
        ' matches Wire(i).
        g_Wiredt.Reset()

        With g_Wiredt.Columns
            .Add("No", GetType(Decimal))
            .Add("種別", GetType(String))
            .Add("線種", GetType(Decimal))
            .Add("径", GetType(Decimal))
            .Add("単位重量", GetType(Decimal))
            .Add("計算断面積", GetType(Decimal))
            .Add("切断荷重_CGS", GetType(Decimal))
            .Add("切断荷重_SI", GetType(Decimal))
            .Add("弾性係数_CGS", GetType(Decimal))
            .Add("弾性係数_SI", GetType(Decimal))
        End With

        For i As Integer = 0 To 2
            With g_Wiredt
                .Rows.Add()
                .Rows(i).Item("No") = dt.Rows(CInt(Wire(i))).Item("No")
                .Rows(i).Item("種別") = dt.Rows(CInt(Wire(i))).Item("種別")
                .Rows(i).Item("線種") = dt.Rows(CInt(Wire(i))).Item("線種")
                .Rows(i).Item("径") = dt.Rows(CInt(Wire(i))).Item("径")
                .Rows(i).Item("計算断面積") = dt.Rows(CInt(Wire(i))).Item("計算断面積")
                .Rows(i).Item("単位重量") = dt.Rows(CInt(Wire(i))).Item("単位重量")
                ' The CGS breaking load is stored divided by 1000, while the SI value is copied as
                ' is.
                .Rows(i).Item("切断荷重_CGS") = dt.Rows(CInt(Wire(i))).Item("切断荷重_CGS") / 1000
                .Rows(i).Item("切断荷重_SI") = dt.Rows(CInt(Wire(i))).Item("切断荷重_SI")
            End With

            ' The unit of the entered modulus follows the radio. In kgf mode it is kg/mm2 and is
            ' multiplied by 9.80665 to get N/mm2. Example: 10000 gives 98066.5.
            If rdoKgf.Checked = True Then
                Select Case i
                    Case 0 '主索
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Syu.Rows(0).Cells(4).Value), 3)    '弾性係数(単位kg/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Syu.Rows(0).Cells(4).Value * 9.80665D), 2)    '弾性係数(単位N/mm2)
                    Case 1
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Yoko.Rows(0).Cells(4).Value), 3)    '弾性係数(単位kg/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Yoko.Rows(0).Cells(4).Value * 9.80665D), 2)    '弾性係数(単位N/mm2)
                    Case 2
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Maki.Rows(0).Cells(4).Value), 3)    '弾性係数(単位kg/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Maki.Rows(0).Cells(4).Value * 9.80665D), 2)    '弾性係数(単位N/mm2)
                End Select
            Else
                Select Case i
                    Case 0 '主索
                        ' In kN mode the entry is N/mm2 and is divided by 9.80665. Example:
                        ' 98066.5 gives 10000. The CGS value keeps three decimals and the SI value
                        ' two, in both modes.
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Syu.Rows(0).Cells(4).Value), 2)    '弾性係数(単位N/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Syu.Rows(0).Cells(4).Value / 9.80665D), 3)    '弾性係数(単位kg/mm2)
                    Case 1
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Yoko.Rows(0).Cells(4).Value), 2)    '弾性係数(単位N/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Yoko.Rows(0).Cells(4).Value / 9.80665D), 3)    '弾性係数(単位kg/mm2)
                    Case 2
                        g_Wiredt.Rows(i).Item("弾性係数_SI") = ToRoundDown(CDec(DataGridView_Maki.Rows(0).Cells(4).Value), 2)    '弾性係数(単位N/mm2)
                        g_Wiredt.Rows(i).Item("弾性係数_CGS") = ToRoundDown(CDec(DataGridView_Maki.Rows(0).Cells(4).Value / 9.80665D), 3)    '弾性係数(単位kg/mm2)
                End Select
            End If

        Next


    End Sub


End Class
