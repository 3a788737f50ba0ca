' Runs the main form's input help, menus, unit-system switching and calculation launch. Entering
' an input shows its range help in rtxtMessage, and the load range and MaxLength both follow
' My.Settings.TaniTransTemp, the in-session unit flag (True for SI kN, False for CGS kgf). Unit
' changes start from the menu or from the two radio buttons, and all of them pass through
' TaniTrans. TaniTrans clears the unit-dependent inputs, relabels them and keeps the radio Tags
' and the menu text in step. calc checks the inputs, fills a two-row input table through
' GetInputData, runs Cls.ClsCalc.Calc and shows the result form modally.
Imports Gslsn08.Win.Forms

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "入力欄enter時"

    ''' <summary>
    ''' 入力欄Enter時に説明メッセージを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtWireToritsukeKakudo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtWireToritsukeKakudo.Enter, cmbWireSyurui.Enter, cmbShisenWireHonsuu.Enter, _
        cmbDaitsukeWireHonsuu.Enter, txtWireToritsukeichi.Enter, txtNegaKajyuu.Enter
        ' Stays empty for a sender that matches no branch, so the help box is cleared rather than
        ' left showing the previous control's text.
        Dim msg As String = ""

        If TypeOf sender Is TextBox Then
            If sender Is txtWireToritsukeKakudo Then
                msg = "　<<ワイヤの取付け角度>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　ワイヤの取付け角度を入力" & Environment.NewLine

                msg &= "　【入力可能範囲：1～89】"
            ElseIf sender Is txtNegaKajyuu Then
                msg = "　<<根枷に加わる全荷重>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　根枷に加わる全荷重を入力" & Environment.NewLine

                ' The load range follows the active unit system and matches TextBoxSetLength:
                ' "300.00" needs 6 characters in SI and "30000" needs 5 in CGS.
                If My.Settings.TaniTransTemp = True Then
                    msg &= "　【入力可能範囲：0.49～300.00】"
                ElseIf My.Settings.TaniTransTemp = False Then
                    msg &= "　【入力可能範囲：50～30000】"
                End If

            ElseIf sender Is txtWireToritsukeichi Then
                msg = "　<<ワイヤの取付け位置>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　ワイヤの取付け位置を入力" & Environment.NewLine

                ' The upper bound is half the length in txtRaltaniaNagasa. For example, 2.50 gives
                ' 2.50 / 2 = 1.25, which is passed to MyRoundDown with 2 and then formatted "0.00"
                ' as 1.25. With no length entered, a placeholder text is shown instead.
                If txtRaltaniaNagasa.Text = "" Then
                    msg &= "　【入力可能範囲：0.50～<丸太の長さの半分>】"
                ElseIf txtRaltaniaNagasa.Text <> "" Then

                    msg = msg & "　【入力可能範囲：0.50～" & _
                    Cls.ClsMy.MyRoundDown(Decimal.Parse(txtRaltaniaNagasa.Text) / 2, 2, False, "").ToString("0.00") & "】"
                End If
            End If
        ElseIf TypeOf sender Is ComboBox Then
            ' The combo box hints are fixed and do not depend on the unit system.
            If sender Is cmbWireSyurui Then
                msg = "　<<ワイヤの種類>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　ワイヤの種類を選択" & Environment.NewLine
                msg = msg & "　希望するワイヤが一覧にない場合は" & Environment.NewLine
                msg = msg & "　　「ツール」の「ワイヤ・ロープデータメンテナンス」より" & Environment.NewLine
                msg &= "　　 新規に追加可"
            ElseIf sender Is cmbShisenWireHonsuu Then
                msg = "　<<支線ワイヤの本数>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　支線ワイヤの本数を選択" & Environment.NewLine
                msg &= "　「1本」もしくは「2本」"
            ElseIf sender Is cmbDaitsukeWireHonsuu Then
                msg = "　<<台付けワイヤの本数>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine

                msg = msg & "　台付けワイヤの本数を選択" & Environment.NewLine
                msg &= "　「1本」もしくは「2本」"
            End If
        End If

        Me.rtxtMessage.Text = msg
    End Sub

    ''' <summary>
    ''' 「根枷埋設条件」の入力欄Enter時に説明メッセージを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NegaMaisetsuJyouken_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtNegaHukasa.Enter, cmbNegaHonsuu.Enter
        Dim msg As String = ""
        If TypeOf sender Is TextBox Then
            If sender Is txtNegaHukasa Then
                msg = "　<<根枷の埋設深さ>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　根枷の埋設深さを入力" & Environment.NewLine

                msg &= "　【入力可能範囲：0.50～5.00】"
            End If
        ElseIf TypeOf sender Is ComboBox Then
            If sender Is cmbNegaHonsuu Then
                msg = "　<<根枷の本数>>" & Environment.NewLine


                msg = msg & "　" & Environment.NewLine


                msg = msg & "　根枷の本数を選択" & Environment.NewLine

                msg &= "　「1本」～「4本」"
            End If
        End If

        ' Overwrites whatever help text the other Enter handler left, so only the focused
        ' control's help is visible.
        Me.rtxtMessage.Text = msg
    End Sub
#End Region

#Region "ツールバー"

#Region "「ファイル」"

#End Region

#Region "「設定」"

    ''' <summary>
    ''' 単位系切替メニュークリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmTaniTrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmTaniTrans.Click
        ' The menu text names the target system, not the current one, because TaniTrans sets it to
        ' the opposite system after each switch. The radios are set first so they already match if
        ' the user confirms.
        If Me.tsmTaniTrans.Text.Contains("SI単位系 [ kN ]") Then
            Me.rdoTaniSI.Checked = True
            Me.rdoTaniCgs.Checked = False
            ' Always asks for confirmation, because the menu is only used after the form has
            ' loaded.
            Call Me.TaniTrans("SI単位系 [ kN ]", True)
        ElseIf Me.tsmTaniTrans.Text.Contains("CGS単位系 [ kgf ]") Then
            Me.rdoTaniCgs.Checked = True
            Me.rdoTaniSI.Checked = False
            Call Me.TaniTrans("CGS単位系 [ kgf ]", True)
        End If
    End Sub

    ''' <summary>
    ''' 単位変換ラジオボタンクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTaniCgs_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rdoTaniCgs.Click, rdoTaniSI.Click
        ' 押下されたラジオボタン
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)

        ' 単位系変換
        If rdo Is rdoTaniSI Then
            ' A Tag of True marks the system that is already active, so clicking the active radio
            ' does nothing. The dialog is suppressed while _FlagLoad is set, so a switch during
            ' load applies silently.
            If Convert.ToBoolean(rdo.Tag) = False Then
                TaniTrans("SI単位系 [ kN ]", (Not _FlagLoad))     ' メニュー側に合わせる
            End If
        ElseIf rdo Is rdoTaniCgs Then
            If Convert.ToBoolean(rdo.Tag) = False Then
                TaniTrans("CGS単位系 [ kgf ]", (Not _FlagLoad)) ' メニュー側に合わせる
            End If
        End If
    End Sub

    ''' <summary>
    ''' 単位変更する
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <remarks></remarks>
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)
        ' Defaults to Yes so that a call with dlg = False applies the switch without asking. The
        ' dialog itself defaults to the No button.
        Dim result As DialogResult = DialogResult.Yes
        If dlg = True Then
            result = MessageBoxCust.Show(msg & "に切り替えます。" & Environment.NewLine & _
                           "特定の入力値がリセットされますがよろしいですか？", "単位系の切り替え確認", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                           MessageBoxDefaultButton.Button2)
        End If

        ' These inputs are unit-dependent, so they are cleared instead of converted. The combo box
        ' is only reset when it has items, because index 0 would not exist otherwise.
        If result = DialogResult.Yes Then
            ' 判定ボタンOFF
            If Me.cmbRaltaniaSyubetsu.Items.Count <> 0 Then Me.cmbRaltaniaSyubetsu.SelectedIndex = 0

            Me.txtRaltaniaKyoyouMage.Clear()
            Me.txtRaltaniaKyoyouSendan.Clear()
            Me.txtRaltaniaKyoyouShiatsu.Clear()
            Me.txtNegaKajyuu.Clear()


            If msg = "SI単位系 [ kN ]" Then
                ' TaniTransTemp must be set before SetTani_N, because TextBoxSetLength reads it to
                ' pick the MaxLength.
                My.Settings.TaniTransTemp = True
                Call SetTani_N()
                ' After the switch the menu offers the other system, and the Tags record SI as
                ' active for rdoTaniCgs_Click and for the No branch below.
                Me.tsmTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
                Me.rdoTaniSI.Tag = True
                Me.rdoTaniCgs.Tag = False

                ' Dlg
                If dlgMokuzai.IstDlgMokuzai IsNot Nothing Then
                    ' Keeps an open wood reference dialog showing the same units as the main form.
                    dlgMokuzai.IstDlgMokuzai.TaniTrans(My.Settings.TaniTransTemp)
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                ' Mirrors the SI branch. The flag goes False before SetTani_kg so that the load
                ' box gets MaxLength 5.
                My.Settings.TaniTransTemp = False
                Call SetTani_kg()
                Me.tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
                Me.rdoTaniSI.Tag = False
                Me.rdoTaniCgs.Tag = True

                ' Dlg
                If dlgMokuzai.IstDlgMokuzai IsNot Nothing Then
                    dlgMokuzai.IstDlgMokuzai.TaniTrans(My.Settings.TaniTransTemp)
                End If
            End If
        ElseIf result = DialogResult.No Then
            ' タグ判定
            If msg = "SI単位系 [ kN ]" Then
                ' On No, a radio whose Tag is False was not the active system, so the check is
                ' moved back to the other radio to match the unchanged units.
                If Convert.ToBoolean(rdoTaniSI.Tag) = False Then
                    rdoTaniCgs.Checked = True
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                If Convert.ToBoolean(rdoTaniCgs.Tag) = False Then
                    rdoTaniSI.Checked = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 単位をcgsに変換する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTani_kg()
        ' 単位変換文字列の設定
        Me.lblRaltaniaKyoyouMage2.Text = "[kgf/cm²]"              ' 丸太の許容曲げ応力度[kgf/cm²]
        ' Only the labels change here. Values were already cleared by TaniTrans, and none are
        ' converted.
        Me.lblRaltaniaKyoyouSendan2.Text = "[kgf/cm²]"           ' 丸太の許容せん断応力度[kgf/cm²]
        Me.lblRaltaniaKyoyouShiatsu2.Text = "[kgf/cm²]"          ' 丸太の許容支圧応力度[kgf/cm²]
        Me.lblNegaKajyuu2.Text = "[kgf]"                       ' 根枷に加わる全荷重
        ' Picks the diagram for index 0 or 1 of cmbShisenWireHonsuu. Any other index, such as -1
        ' with nothing selected, leaves the current images in place.
        Select Case cmbShisenWireHonsuu.SelectedIndex
            Case 0
                pbxFront.Image = My.Resources.kgf_Wire1_Front
                pbxSide.Image = My.Resources.kgf_Wire1_Side
            Case 1
                pbxFront.Image = My.Resources.kgf_Wire2_Front
                pbxSide.Image = My.Resources.kgf_Wire2_Side
        End Select

        ' 最大入力桁数設定
        Call TextBoxSetLength()
    End Sub

    ''' <summary>
    ''' 単位をSIに変換する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTani_N()
        ' 単位変換文字列の設定
        Me.lblRaltaniaKyoyouMage2.Text = "[N/mm²]"             ' 丸太の許容曲げ応力度[N/mm²]
        Me.lblRaltaniaKyoyouSendan2.Text = "[N/mm²]"          ' 丸太の許容せん断応力度[N/mm²]
        Me.lblRaltaniaKyoyouShiatsu2.Text = "[N/mm²]"         ' 丸太の許容支圧応力度[N/mm²]
        Me.lblNegaKajyuu2.Text = "[kN]"                     ' 根枷に加わる全荷重
        ' Same choice as SetTani_kg, but with the kN picture set.
        Select Case cmbShisenWireHonsuu.SelectedIndex
            Case 0
                pbxFront.Image = My.Resources.kN_Wire1_Front
                pbxSide.Image = My.Resources.kN_Wire1_Side
            Case 1
                pbxFront.Image = My.Resources.kN_Wire2_Front
                pbxSide.Image = My.Resources.kN_Wire2_Side
        End Select
        ' Runs last so the limit follows the flag that TaniTrans has just set.
        Call TextBoxSetLength()
    End Sub

    ''' <summary>
    ''' 入力できる文字の最大置数を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TextBoxSetLength()
        ' 6 characters fits the SI maximum "300.00", and 5 fits the CGS maximum "30000".
        If My.Settings.TaniTransTemp = True Then
            txtNegaKajyuu.MaxLength = 6
        ElseIf My.Settings.TaniTransTemp = False Then
            txtNegaKajyuu.MaxLength = 5
        End If
    End Sub

    ''' <summary>
    ''' 地盤参照参照Dlgを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmJibanSyogen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmJibanSyogen.Click
        ' Opened modeless with this form as owner, and given the current unit flag at creation.
        Dim dlg As New NegaRaltania.dlgJiban(My.Settings.TaniTransTemp)
        dlg.Show(Me)
        ' Disabling the menu item stops this handler from opening a second instance while one is
        ' shown.
        tsmJibanSyogen.Enabled = False
    End Sub

    ''' <summary>
    ''' 木材許容応力度等参照Dlgを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmMokuzaiSyogen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmMokuzaiSyogen.Click
        ' Same pattern as the ground dialog. calc and TaniTrans reach the open instance through
        ' dlgMokuzai.IstDlgMokuzai.
        Dim dlg As New dlgMokuzai(My.Settings.TaniTransTemp)
        dlg.Show(Me)
        tsmMokuzaiSyogen.Enabled = False
    End Sub

    ''' <summary>
    ''' 単位変換表参照Dlgを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmTaniTransCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmTaniTransCalc.Click
        ' Takes no unit flag, unlike the other two reference dialogs.
        Dim dlg As New dlgCalcTaniTrans
        dlg.Show(Me)
        tsmTaniTransCalc.Enabled = False
    End Sub

    ''' <summary>
    ''' ワイヤー・台付メンテナンス
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmWireMainte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmWireMainte.Click
        ' The maintenance form is modal. Only a Yes result means the wire data changed.
        Dim frm As New DMWire.FrmWireMainte
        Try
            Dim result As DialogResult = frm.ShowDialog(Me)
            If result = Windows.Forms.DialogResult.Yes Then
                ' 再度インポート
                Cls.ClsIO.ImportsDtWireData()
                Me._dtWire = Cls.ClsIO.DtWireData

                ' ComboBoxへツールの内容反映
                Call Me.AddWire()
            End If
        Catch ex As Exception
            ' Errors from the maintenance form or the re-import are reported to the user and not
            ' rethrown. Finally disposes the form either way.
            MessageBoxCust.Show(ex.Message)
        Finally
            frm.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' ウィンドウを中央に
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tspCenterWindow_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' 参照ページ連動に関する設定を保存する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmSaveSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSaveSetting.Click
        ' Also persists the current unit system as the startup default through SaveSetting.
        Call SaveSetting()
    End Sub

    Private Sub SaveSetting()
        With My.Settings
            ' Pairs with OpenSetting: each value saved here is read back there.
            .SankouchiRendou = tsmSankouRendou.Checked

            ' 最後の単位設定を保存
            ' ※クローズ時に自分自身をSaveすると「LastCloseに対して不明な設定 'x.y.z.w'を使おうとしています。」エラーが発生のため、テンポラリに一時保存させておいた
            ' 1からの読込の場合はテンポラリにTrue、2からの読込の場合はテンポラリにFalseが格納されている
            .TaniTrans = .TaniTransTemp
            ' Save writes every assigned value at once, so all three fields are stored together.
            .AutoSave = tsmAutoSaveSetting.Checked
            .Save()
        End With
    End Sub

    ''' <summary>
    ''' 参照ページ連動に関する設定を読み込む
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenSetting()
        With My.Settings

            ' Must run before anything reads TaniTransTemp, because the temp flag is seeded from
            ' the saved TaniTrans value.
            tsmSankouRendou.Checked = .SankouchiRendou

            ' 2から1に戻る場合の単位設定
            .TaniTransTemp = .TaniTrans
            ' The menu check state is restored from the saved AutoSave value.
            tsmAutoSaveSetting.Checked = .AutoSave

        End With
    End Sub
#End Region

#Region "「ヘルプ」"

    ''' <summary>
    ''' 全ての入力値をクリアする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmAllInputClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmAllInputClear.Click
        ' The default button is No (Button2), so pressing Enter keeps the inputs.
        Dim result As DialogResult = MessageBoxCust.Show("全ての入力値が初期化されますがよろしいですか？", "入力値の初期化", _
                                              MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                              MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            ' ControlValueClear does nothing while _FlagLoad is set.
            Call ControlValueClear()
        End If
    End Sub

    ''' <summary>
    ''' クリアできるコントロールのテキストを全てクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ControlValueClear()
        ' Skipped during load so that initial values are not wiped.
        If Me._FlagLoad = True Then Exit Sub
        ' Visits only controls placed directly on the form plus one level inside each GroupBox.
        ' Controls nested deeper are not reached. Combo boxes are reset to their first item, not
        ' emptied.
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is TextBox Then
                DirectCast(ctl, TextBox).Clear()
            ElseIf TypeOf ctl Is ComboBox Then
                DirectCast(ctl, ComboBox).SelectedIndex = 0
            ElseIf TypeOf ctl Is GroupBox Then
                For Each c As Control In ctl.Controls
                    If TypeOf c Is TextBox Then
                        DirectCast(c, TextBox).Clear()
                    ElseIf TypeOf c Is ComboBox Then
                        DirectCast(c, ComboBox).SelectedIndex = 0
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' 計算を実行する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsmCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmCalc.Click
        ' Same entry point as btnCalc, so the menu and the button behave identically.
        Call calc()
    End Sub

    ''' <summary>
    ''' 文字列貼付け
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmStrPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmStrPaste.Click
        ' Acts only when focus is in a TextBox. For any other focused control, the paste command
        ' does nothing.
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    ''' <summary>
    ''' 文字列コピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmStrCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmStrCopy.Click
        ' Same TextBox-only rule as paste.
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    ''' <summary>
    ''' 文字列切り取り
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmStrCut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmStrCut.Click
        ' Same TextBox-only rule as paste and copy.
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    ''' <summary>
    ''' バージョン版権表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        ' Shown modally and disposed in Finally, even if ShowDialog throws.
        Dim ver As New AboutBox1
        Try
            ver.ShowDialog()
        Finally
            ver.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Closing goes through the form's normal close path, so any closing handlers still run.
    ''' </summary>
    Private Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmExit.Click
        ' 終了
        Me.Close()
    End Sub
#End Region

#End Region

#Region "算定タブ"

    ''' <summary>
    ''' 算定ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKeisanTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        '計算実行
        Me.calc()
    End Sub

    ''' <summary>
    ''' Order matters: the inputs are checked, then _dtInputData is filled, then Calc consumes
    ''' DtInputData and the result goes to _dtCalcData for the result form.
    ''' </summary>
    Protected Sub calc()
        ' 未入力があったた場合抜ける
        If Me.CheckTextNothing = False Then Return

        ' 入力値を取得する
        Me.GetInputData()

        ' 計算実行
        Me._dtCalcData = Cls.ClsCalc.Calc(Me.DtInputData)

        ' 計算結果
        Dim frm As New NegaRaltania.FrmResult(My.Settings.TaniTransTemp)
        ' The reference dialogs are modeless and owned by this form. Closing them first keeps them
        ' from appearing above the modal result form. Each is checked for Nothing and disposal
        ' before Close.
        Try
            ' 計算結果表示中に地盤、木材参照を開くと計算結果が↑に来てしまうため閉じる
            If dlgJiban.IstDlgJiban IsNot Nothing Then
                If dlgJiban.IstDlgJiban.IsDisposed = False Then
                    dlgJiban.IstDlgJiban.Close()
                End If
            End If

            If dlgMokuzai.IstDlgMokuzai IsNot Nothing Then
                If dlgMokuzai.IstDlgMokuzai.IsDisposed = False Then
                    dlgMokuzai.IstDlgMokuzai.Close()
                End If
            End If

            ' タスクバー非表示
            frm.ShowInTaskbar = False

            ' Modal with this form as owner, and kept off the taskbar.
            frm.ShowDialog(Me)
        Catch ex As Exception
            ' Errors while showing results are only written to trace output, so the user sees no
            ' message. Finally always disposes the form.
            Trace.WriteLine(ex.Message)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 入力値を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetInputData()
        ' Clearing removes the previous run's rows. The columns are created only once, on the
        ' first call.
        Me._dtInputData.Clear()
        Dim dtIn As DataTable = Me._dtInputData

        If dtIn.Columns.Count = 0 Then
            ' Some columns are typed Int32 yet are filled from TextBox text or SelectedItem. The
            ' DataRow converts those values when they are assigned.
            dtIn.Columns.Add("土の種類", GetType(String))
            dtIn.Columns.Add("土の単位重量We", GetType(String))
            dtIn.Columns.Add("引揚力に抵抗する土の有効角度θ", GetType(Int32))
            dtIn.Columns.Add("丸太の種類", GetType(String))
            dtIn.Columns.Add("丸太の長さB", GetType(String))
            dtIn.Columns.Add("丸太の直径C", GetType(String))
            dtIn.Columns.Add("丸太の許容曲げ応力度δm", GetType(String))
            dtIn.Columns.Add("丸太の許容せん断応力度δs", GetType(String))
            dtIn.Columns.Add("丸太の許容支圧応力度δb", GetType(String))
            dtIn.Columns.Add("引揚耐力の必要安全率sf", GetType(String))
            dtIn.Columns.Add("台付ワイヤの必要安全率Fd", GetType(String))
            dtIn.Columns.Add("ワイヤの取付角度α", GetType(Int32))
            dtIn.Columns.Add("ワイヤ種類", GetType(Int32))
            dtIn.Columns.Add("支線ワイヤ本数", GetType(Int32))
            dtIn.Columns.Add("台付けワイヤ本数", GetType(String))
            dtIn.Columns.Add("根枷に加わる全荷重T", GetType(String))
            dtIn.Columns.Add("ワイヤの取付位置L", GetType(String))
            dtIn.Columns.Add("根枷の本数N", GetType(Int32))
            dtIn.Columns.Add("根枷の埋設深さH", GetType(String))
        End If

        ' 行を追加
        Dim temp As Integer = 0
        ' Two rows are used. Row 0 holds the SI values and row 1 the CGS values, whichever system
        ' is active. The loop below copies the unit-free inputs into both rows.
        dtIn.Rows.Add(New Object() {})
        dtIn.Rows.Add(New Object() {})

        For i As Integer = temp To dtIn.Rows.Count - 1
            dtIn.Rows(i)("土の種類") = Me.cmbTsutiSyurui.SelectedItem
            dtIn.Rows(i)("引揚力に抵抗する土の有効角度θ") = Me.txtHikiageYuukouKakudo.Text

            ' An editable combo box may hold typed text that is not in the list, so Text is read.
            ' A list-only combo box uses SelectedItem.
            If Me.cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDown Then
                dtIn.Rows(i)("丸太の種類") = Me.cmbRaltaniaSyubetsu.Text
            Else
                dtIn.Rows(i)("丸太の種類") = Me.cmbRaltaniaSyubetsu.SelectedItem.ToString
            End If

            dtIn.Rows(i)("丸太の長さB") = Me.txtRaltaniaNagasa.Text
            dtIn.Rows(i)("丸太の直径C") = Me.txtRaltaniaTyokkei.Text
            dtIn.Rows(i)("引揚耐力の必要安全率sf") = Me.txtHikiageTairyokuAnzenritsu.Text
            dtIn.Rows(i)("台付ワイヤの必要安全率Fd") = Me.txtDaitsukiWireAnzenritsu.Text
            dtIn.Rows(i)("ワイヤの取付角度α") = Me.txtWireToritsukeKakudo.Text
            ' The wire type is stored by list index, not by name, so it depends on the order
            ' AddWire filled the combo box in.
            dtIn.Rows(i)("ワイヤ種類") = Me.cmbWireSyurui.SelectedIndex
            dtIn.Rows(i)("支線ワイヤ本数") = Me.cmbShisenWireHonsuu.SelectedItem
            dtIn.Rows(i)("台付けワイヤ本数") = Me.cmbDaitsukeWireHonsuu.SelectedItem
            dtIn.Rows(i)("ワイヤの取付位置L") = Me.txtWireToritsukeichi.Text
            dtIn.Rows(i)("根枷の本数N") = Me.cmbNegaHonsuu.SelectedItem
            dtIn.Rows(i)("根枷の埋設深さH") = Me.txtNegaHukasa.Text
        Next

        ' 参照データの追加部分
        If My.Settings.TaniTransTemp = True Then
            ' SI単位系 -> CGS単位系 変換部
            dtIn.Rows(0)("土の単位重量We") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtTaniJyuuryou.Text) * _
                0.00980665D, 2, False, "")
            ' The three stresses and the load go into row 0 exactly as typed.
            dtIn.Rows(0)("丸太の許容曲げ応力度δm") = Me.txtRaltaniaKyoyouMage.Text
            dtIn.Rows(0)("丸太の許容せん断応力度δs") = Me.txtRaltaniaKyoyouSendan.Text
            dtIn.Rows(0)("丸太の許容支圧応力度δb") = Me.txtRaltaniaKyoyouShiatsu.Text
            dtIn.Rows(0)("根枷に加わる全荷重T") = Me.txtNegaKajyuu.Text

            ' txtTaniJyuuryou is handled the same way in both modes: raw in row 1 and multiplied
            ' by 0.00980665 in row 0. For example, 1800 gives 17.65197 before MyRound with 2.
            dtIn.Rows(1)("土の単位重量We") = Me.txtTaniJyuuryou.Text
            ' Stress into kgf/cm² row: 13.20 / 0.0980665 ≈ 134.60, rounded by MyRound with 1.
            dtIn.Rows(1)("丸太の許容曲げ応力度δm") = _
                Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouMage.Text) / 0.0980665D, 1, False, "")
            dtIn.Rows(1)("丸太の許容せん断応力度δs") = _
                Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouSendan.Text) / 0.0980665D, 1, False, "")
            dtIn.Rows(1)("丸太の許容支圧応力度δb") = _
                Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouShiatsu.Text) / 0.0980665D, 1, False, "")
            dtIn.Rows(1)("根枷に加わる全荷重T") = _
                Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtNegaKajyuu.Text) / 0.00980665D, 0, False, "")

        ElseIf My.Settings.TaniTransTemp = False Then

            ' In CGS mode, row 1 takes the typed values and row 0 receives the SI conversions
            ' below.
            dtIn.Rows(1)("土の単位重量We") = Me.txtTaniJyuuryou.Text

            dtIn.Rows(1)("丸太の許容曲げ応力度δm") = Me.txtRaltaniaKyoyouMage.Text

            dtIn.Rows(1)("丸太の許容せん断応力度δs") = Me.txtRaltaniaKyoyouSendan.Text

            dtIn.Rows(1)("丸太の許容支圧応力度δb") = Me.txtRaltaniaKyoyouShiatsu.Text

            dtIn.Rows(1)("根枷に加わる全荷重T") = Me.txtNegaKajyuu.Text

            ' CGS単位系 -> SI単位系 変換部
            dtIn.Rows(0)("土の単位重量We") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtTaniJyuuryou.Text) * _
                0.00980665D, 2, False, "")

            ' Stress into N/mm²: 135.0 × 0.0980665 ≈ 13.239, passed to MyRound with 2.
            dtIn.Rows(0)("丸太の許容曲げ応力度δm") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouMage.Text) * _
                0.0980665D, 2, False, "")

            dtIn.Rows(0)("丸太の許容せん断応力度δs") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouSendan.Text) * _
                0.0980665D, 2, False, "")

            dtIn.Rows(0)("丸太の許容支圧応力度δb") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtRaltaniaKyoyouShiatsu.Text) * _
                0.0980665D, 2, False, "")

            ' Load into kN: 1000 × 0.00980665 = 9.80665, passed to MyRound with 2.
            dtIn.Rows(0)("根枷に加わる全荷重T") = Cls.ClsMy.MyRound(Convert.ToDecimal(Me.txtNegaKajyuu.Text) * _
                0.00980665D, 2, False, "")
        End If
    End Sub

#Region "自動入力"

    ''' <summary>
    ''' Fills a sample data set. Only the stresses and the load differ by unit system. The other
    ''' fields, including txtTaniJyuuryou, are the same in both.
    ''' </summary>
    Private Sub btnAutoInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoInput.Click
        Me.txtTaniJyuuryou.Text = "1800"

        ' The load pair corresponds across systems: 1000 kgf × 0.00980665 = 9.80665 ≈ 9.81 kN.
        If My.Settings.TaniTransTemp = True Then
            Me.txtRaltaniaKyoyouMage.Text = "13.20"
            Me.txtRaltaniaKyoyouSendan.Text = "1.50"
            Me.txtRaltaniaKyoyouShiatsu.Text = "2.50"
            Me.txtNegaKajyuu.Text = "9.81"
        ElseIf My.Settings.TaniTransTemp = False Then
            Me.txtRaltaniaKyoyouMage.Text = "135.0"
            Me.txtRaltaniaKyoyouSendan.Text = "15.5"
            Me.txtRaltaniaKyoyouShiatsu.Text = "25.0"
            Me.txtNegaKajyuu.Text = "1000"
        End If
        Me.txtHikiageYuukouKakudo.Text = "30"
        Me.txtRaltaniaNagasa.Text = "2.50"
        Me.txtRaltaniaTyokkei.Text = "0.30"
        Me.txtWireToritsukeKakudo.Text = "45"

        ' Index 25 requires the wire list to hold at least 26 entries.
        Me.cmbWireSyurui.SelectedIndex = 25

        Me.txtNegaHukasa.Text = "2.00"
        ' Both safety factors use the same sample value, 2.5.
        Me.txtHikiageTairyokuAnzenritsu.Text = "2.5"
        Me.txtDaitsukiWireAnzenritsu.Text = "2.5"
    End Sub

#End Region

#End Region

End Class
