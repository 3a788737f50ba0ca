' Handles the input side of the main form: it fills the selection lists, writes preset values into
' text boxes when tsmSankouRendou is checked, filters and checks typed numbers, and shows help
' text in rtxtMessage for the control being entered. Typed numbers pass three stages: KeyPress
' drops keys other than digits, '.' and Backspace, TextChanged blanks text that does not parse,
' and Leave passes the box and its range to Cls.ClsMy.CheckValueScope, then reformats the text to
' a fixed number of decimals. My.Settings.TaniTransTemp is read by several handlers and picks
' which presets, ranges, help ranges and pictures apply, so those four must stay in step. The
' list-filling subs set SelectedIndex = 0, which raises the matching selection handlers at that
' point. CheckTextNothing reports the first empty enabled input in tab order. On close, a user
' close asks for confirmation when _exitMsg is set, then settings are saved or autosave is turned
' off depending on tsmAutoSaveSetting.
Partial Public Class FrmMain
    Inherits Form

#Region "Combo Setting"

    ''' <summary>  通知種類選択更新イベント</summary>
    ''' <remarks>各通知種類により、通知内容を変更する</remarks>
    Private Sub cmbTsutiSyurui_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTsutiSyurui.SelectedValueChanged

        ' With tsmSankouRendou unchecked the selection changes nothing, so values the user typed
        ' are never overwritten by presets.
        If Me.tsmSankouRendou.Checked = False Then Exit Sub

        ' Index 0 empties both boxes for free input; indices 1 to 3 write fixed texts. While the
        ' combo has focus, ActiveControl is the combo, so the TextChanged check exits at once and
        ' these presets are not parsed there. Leave is not raised either, so they are not rounded.
        Select Case cmbTsutiSyurui.SelectedIndex
            Case 0
                ' Clear raises TextChanged on each box, which returns at once for empty text.
                Me.txtHikiageYuukouKakudo.Clear()
                Me.txtTaniJyuuryou.Clear()
            Case 1
                Me.txtHikiageYuukouKakudo.Text = "30"
                Me.txtTaniJyuuryou.Text = "1600"
            Case 2
                Me.txtHikiageYuukouKakudo.Text = "20"
                Me.txtTaniJyuuryou.Text = "1500"
            Case 3
                Me.txtHikiageYuukouKakudo.Text = "10"
                Me.txtTaniJyuuryou.Text = "1400"
        End Select

    End Sub

    ''' <summary>コンボ初期設定(丸太種別設定)</summary>
    Private Sub RaltaniaSyubetsuSetting()

        ' The order of these Add calls fixes the indexes that
        ' cmbRaltaniaSyubetsu_SelectedIndexChanged switches on. Item 0 is the free-input marker,
        ' which CheckTextNothing treats the same as an empty combo.
        With cmbRaltaniaSyubetsu

            .Items.Add("<<任意入力>>")
            .Items.Add("(針葉樹)あかまつ")
            .Items.Add("(針葉樹)くろまつ")
            .Items.Add("(針葉樹)からまつ")
            .Items.Add("(針葉樹)つが")
            .Items.Add("(針葉樹)ひば")
            .Items.Add("(針葉樹)ひのき")
            .Items.Add("(針葉樹)べいまつ")
            .Items.Add("(針葉樹)べいひ")
            .Items.Add("(針葉樹)すぎ")
            .Items.Add("(針葉樹)もみ")
            .Items.Add("(針葉樹)えぞまつ")
            .Items.Add("(針葉樹)とどまつ")
            .Items.Add("(針葉樹)べいすぎ")
            .Items.Add("(針葉樹)べいつが")
            .Items.Add("(広葉樹)かし")
            .Items.Add("(広葉樹)くり")
            .Items.Add("(広葉樹)なら")
            .Items.Add("(広葉樹)ぶな")
            .Items.Add("(広葉樹)けやき")
            ' With twenty items and ten shown, the drop-down list scrolls.
            .MaxDropDownItems = 10 '表示数
            ' Moving from no selection to index 0 raises SelectedIndexChanged, so the handler runs
            ' here. It sets DropDown style and, when tsmSankouRendou is checked, empties the three
            ' stress boxes.
            .SelectedIndex = 0

        End With
    End Sub

    ''' <summary> 丸太種別選択更新イベント</summary>
    ''' <remarks>各丸太種別により、数値入力か選択かを設定する</remarks>
    Private Sub cmbRaltaniaSyubetsu_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbRaltaniaSyubetsu.SelectedIndexChanged

        ' When linking is on, each species group writes three preset stresses and locks the combo
        ' to DropDownList. Index 0 empties the stresses and switches to DropDown so a species name
        ' can be typed. When linking is off, only the style follows the selection.
        If (Me.tsmSankouRendou.Checked = True) Then
            ' 単位系変換されたときのルーチン
            If My.Settings.TaniTransTemp Then
                ' The case numbers follow the order of the items added in RaltaniaSyubetsuSetting:
                ' 1–8 and 9–14 are the two conifer groups, 15 is the first broadleaf and 16–19 are
                ' the rest. Inserting or reordering items shifts every group.
                Select Case cmbRaltaniaSyubetsu.SelectedIndex
                    ' An empty free-input choice leaves the three boxes blank, so CheckTextNothing
                    ' flags them until the user fills them.
                    Case 0
                        Me.txtRaltaniaKyoyouMage.Text = ""
                        Me.txtRaltaniaKyoyouSendan.Text = ""
                        Me.txtRaltaniaKyoyouShiatsu.Text = ""
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDown
                    ' Every preset in this branch has two decimals and lies inside 0.10 to 20.00.
                    ' That is the Leave range and "0.00" format used for these boxes in this unit
                    ' mode, so Leave keeps the preset as written.
                    Case 1, 2, 3, 4, 5, 6, 7, 8
                        Me.txtRaltaniaKyoyouMage.Text = "13.24"
                        Me.txtRaltaniaKyoyouSendan.Text = "1.52"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "2.45"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 9, 10, 11, 12, 13, 14
                        Me.txtRaltaniaKyoyouMage.Text = "10.30"
                        Me.txtRaltaniaKyoyouSendan.Text = "1.13"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "1.96"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 15
                        Me.txtRaltaniaKyoyouMage.Text = "19.12"
                        Me.txtRaltaniaKyoyouSendan.Text = "3.09"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "4.41"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 16, 17, 18, 19
                        Me.txtRaltaniaKyoyouMage.Text = "14.71"
                        Me.txtRaltaniaKyoyouSendan.Text = "2.21"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "3.43"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                End Select
            End If
            ' This second test is the exact complement of the first, so exactly one preset table
            ' is used. Its values, such as 135.0 or 22.5, have one decimal and lie inside 1.0 to
            ' 200.0, which matches the Leave range and "0.0" format for this mode.
            If Not My.Settings.TaniTransTemp Then
                Select Case cmbRaltaniaSyubetsu.SelectedIndex
                    Case 0
                        Me.txtRaltaniaKyoyouMage.Text = ""
                        Me.txtRaltaniaKyoyouSendan.Text = ""
                        Me.txtRaltaniaKyoyouShiatsu.Text = ""
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDown
                    Case 1, 2, 3, 4, 5, 6, 7, 8
                        Me.txtRaltaniaKyoyouMage.Text = "135.0"
                        Me.txtRaltaniaKyoyouSendan.Text = "15.5"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "25.0"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 9, 10, 11, 12, 13, 14
                        Me.txtRaltaniaKyoyouMage.Text = "105.0"
                        Me.txtRaltaniaKyoyouSendan.Text = "11.5"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "20.0"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 15
                        Me.txtRaltaniaKyoyouMage.Text = "195.0"
                        Me.txtRaltaniaKyoyouSendan.Text = "31.5"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "45.0"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                    Case 16, 17, 18, 19
                        Me.txtRaltaniaKyoyouMage.Text = "150.0"
                        Me.txtRaltaniaKyoyouSendan.Text = "22.5"
                        Me.txtRaltaniaKyoyouShiatsu.Text = "35.0"
                        cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
                End Select
            End If
        ElseIf Me.tsmSankouRendou.Checked = False Then
            ' Without linking, the stress boxes keep whatever was typed. Only free input versus
            ' fixed list is switched.
            Select Case cmbRaltaniaSyubetsu.SelectedIndex
                Case 0
                    cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDown
                Case Else
                    cmbRaltaniaSyubetsu.DropDownStyle = ComboBoxStyle.DropDownList
            End Select
        End If

    End Sub


    ''' <summary>シーブ数の設定(数値だけで可)</summary>
    Private Sub NegaHonsuu()

        ' Item i stands for the count i + 1. DropDownList keeps the text limited to these four
        ' entries.
        With cmbNegaHonsuu

            .Items.Add("1")
            .Items.Add("2")
            .Items.Add("3")
            .Items.Add("4")
            .SelectedIndex = 0
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 4

        End With

    End Sub
    ''' <summary>支線に使用するワイヤ―関連の設定</summary>
    Private Sub ShisenWireSettings()

        ' Index 0 means one wire and index 1 means two. cmbWireHonsuu_SelectedIndexChanged relies
        ' on that order.
        With cmbShisenWireHonsuu

            .Items.Add("1")
            .Items.Add("2")
            ' This first selection raises cmbWireHonsuu_SelectedIndexChanged, which disables the
            ' position input and loads the one-wire pictures before any user choice.
            .SelectedIndex = 0
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2

        End With

    End Sub

    ''' <summary>支線に使うワイヤー本数の選択により、図面を変更する</summary>
    ''' <remarks>2本以上の場合、ワイヤ―取付位置が追加で表示されます</remarks>
    Private Sub cmbWireHonsuu_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbShisenWireHonsuu.SelectedIndexChanged

        ' Only indexes 0 and 1 exist in the list, so these two cases cover every selection.
        Select Case cmbShisenWireHonsuu.SelectedIndex
            Case 0
                ' Disabling the box also keeps it out of CheckTextNothing, which only reports
                ' enabled empty text boxes, so one wire needs no position.
                Me.lblWireToritsukeichi.Enabled = False
                Me.lblLine7.Enabled = False
                Me.txtWireToritsukeichi.Enabled = False
                Me.lblWireToritsukeichi2.Enabled = False

                ' Four picture pairs exist, one for each unit mode and wire count. The unit
                ' setting is read again on every change of count.
                If My.Settings.TaniTransTemp Then
                    Me.pbxFront.Image = My.Resources.kN_Wire1_Front
                    Me.pbxSide.Image = My.Resources.kN_Wire1_Side
                ElseIf Not My.Settings.TaniTransTemp Then
                    Me.pbxFront.Image = My.Resources.kgf_Wire1_Front
                    Me.pbxSide.Image = My.Resources.kgf_Wire1_Side
                End If

            ' Enabling the position box while it is still empty (see the Clear below) makes
            ' CheckTextNothing report it until a value is entered.
            Case 1
                Me.lblWireToritsukeichi.Enabled = True
                Me.lblLine7.Enabled = True
                Me.txtWireToritsukeichi.Enabled = True
                Me.lblWireToritsukeichi2.Enabled = True

                If My.Settings.TaniTransTemp Then
                    Me.pbxFront.Image = My.Resources.kN_Wire2_Front
                    Me.pbxSide.Image = My.Resources.kN_Wire2_Side
                ElseIf Not My.Settings.TaniTransTemp Then
                    Me.pbxFront.Image = My.Resources.kgf_Wire2_Front
                    Me.pbxSide.Image = My.Resources.kgf_Wire2_Side
                End If
        End Select

        ' Clearing after every change drops a position entered for the other wire count. The combo
        ' holds focus, so the resulting TextChanged returns without a check.
        Me.txtWireToritsukeichi.Clear()

    End Sub

    ''' <summary>台付けワイヤ―関連の設定</summary>
    Private Sub DaitsukeWireSettings()

        ' Same two-entry, first-item-selected layout as the support wire list.
        With cmbDaitsukeWireHonsuu

            .Items.Add("1")
            .Items.Add("2")
            .SelectedIndex = 0
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 2

        End With

    End Sub

    ''' <summary>ワイヤ―データの追加</summary>
    Public Sub AddWire()

        ' Binding the table makes the list show one entry per row of _dtWire, using the 完全種別名
        ' column as text. DropDownList limits the choice to those rows.
        With cmbWireSyurui

            .DataSource = _dtWire
            .DisplayMember = "完全種別名"
            .DropDownStyle = ComboBoxStyle.DropDownList

        End With

    End Sub

#End Region
    ''' <summary>入力漏れを検索する</summary>
    ''' <returns>入力漏れがある場合、一番上の入力漏れの場所にフォーカスを移し、Falseを返す</returns>
    Private Function CheckTextNothing() As Boolean

        ' Only text boxes placed directly on the form, or directly inside a GroupBox, are scanned.
        ' Controls nested deeper, or in other container types, are not checked. The table is used
        ' only to sort the findings and is disposed on both returns.
        Using dt As New DataTable

            ' A Decimal key sorts numerically, so 10 comes after 9. The fractional part orders
            ' boxes inside a group.
            dt.Columns.Add("TabIndex", GetType(Decimal))
            dt.Columns.Add("ControlName", GetType(String))

            For Each _con As Control In Me.Controls
                '　コントロール配列を作る
                If TypeOf _con Is TextBox Then
                    ' Disabled boxes are skipped, so an input turned off, such as the wire
                    ' position for one wire, never counts as missing.
                    If _con.Text = "" AndAlso _con.Enabled Then
                        Dim _rowValues(1) As Object
                        ' A box on the form at TabIndex 2 gets key 3. That is below 3.0000000005
                        ' for a box inside a group at TabIndex 2, so the form-level box is found
                        ' first.
                        _rowValues(0) = Convert.ToDecimal((_con.TabIndex + 1).ToString)
                        _rowValues(1) = CType(_con, TextBox).Name
                        dt.Rows.Add(_rowValues)
                    End If
                ElseIf TypeOf _con Is GroupBox Then
                    ' Only the group's direct children are looked at.
                    For Each _ctl As Control In _con.Controls
                        If TypeOf _ctl Is TextBox Then
                            If _ctl.Text = "" AndAlso _ctl.Enabled Then
                                Dim _rowValues(1) As Object
                                ' Boxes inside a group box get the key "group TabIndex + 1" then
                                ' "." then their own TabIndex padded to ten digits. A group at
                                ' TabIndex 2 holding a box at TabIndex 5 gives 3.0000000005, so
                                ' missing entries sort by group first, then by position inside the group.
                                _rowValues(0) = Convert.ToDecimal((_con.TabIndex + 1).ToString & "." & CType(_ctl, TextBox).TabIndex.ToString("D10"))
                                _rowValues(1) = CType(_ctl, TextBox).Name
                                dt.Rows.Add(_rowValues)
                            End If
                        ElseIf TypeOf _ctl Is ComboBox Then
                            ' Of all combos, only the species combo is checked. The others are
                            ' DropDownList with a preset selection.
                            If _ctl Is cmbRaltaniaSyubetsu Then
                                ' The marker text counts as missing, so the species name must be
                                ' typed before the check passes. Unlike the text boxes, the
                                ' combo's Enabled state is not tested.
                                If _ctl.Text = "" OrElse _ctl.Text = "<<任意入力>>" Then
                                    Dim _rowValues(1) As Object
                                    _rowValues(0) = Convert.ToDecimal((_con.TabIndex + 1).ToString & "." & CType(_ctl, ComboBox).TabIndex.ToString("D10"))
                                    _rowValues(1) = CType(_ctl, ComboBox).Name
                                    dt.Rows.Add(_rowValues)
                                End If
                            End If
                        End If
                    Next
                End If
            Next

            'データビューを作成
            If dt.Rows.Count > 0 Then
                ' The view sorts without reordering the table. Row 0 is the lowest key, which is
                ' the first missing input in tab order.
                Dim dv As New DataView(dt)
                dv.Sort = "TabIndex ASC"

                ' Find searches all nested controls by Name, and [0] takes the first match. Focus
                ' moves before the message box so the user lands on the field after closing it.
                Me.Controls.Find(dv(0).Item("ControlName").ToString, True)(0).Select()
                Gslsn08.Win.Forms.MessageBoxCust.Show("未入力の項目が存在します。" & System.Environment.NewLine & _
                                " 入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' True is returned only when no empty enabled box and no blank or marker species entry
            ' was found.
            Return True

        End Using

    End Function

#Region "単位重量の範囲指定"
    ''' <summary>単位重量等の範囲指定</summary>
    Private Sub txtTaniJyuuryou_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtNegaKajyuu.Leave, _
                                                                                            txtTaniJyuuryou.Leave, _
                                                                                            txtHikiageYuukouKakudo.Leave, _
                                                                                            txtRaltaniaNagasa.Leave, _
                                                                                            txtRaltaniaTyokkei.Leave, _
                                                                                            txtRaltaniaKyoyouMage.Leave, _
                                                                                            txtRaltaniaKyoyouSendan.Leave, _
                                                                                            txtRaltaniaKyoyouShiatsu.Leave, _
                                                                                            txtHikiageTairyokuAnzenritsu.Leave, _
                                                                                            txtDaitsukiWireAnzenritsu.Leave, _
                                                                                            txtWireToritsukeichi.Leave, _
                                                                                            txtNegaHukasa.Leave, _
                                                                                            txtWireToritsukeKakudo.Leave

        ' Every control in the Handles list is a TextBox, so the cast holds for all senders.
        Dim _tb As TextBox = CType(sender, TextBox)
        ' If no branch below sets the bounds, these defaults are used. That happens for
        ' txtWireToritsukeichi when it is empty or when the length prompt fired, so
        ' CheckValueScope is then called with 0 to 0.
        Dim _scopeMin As String = "0"
        Dim _scopeMax As String = "0"
        Dim _keta As Integer = 0
        Dim _format As String = "0"

        ' Each branch sets a range, a decimal count and a format with the same number of decimals,
        ' for example 2 with "0.00". Those must stay in step, and the help texts repeat these
        ' ranges.
        If _tb Is Me.txtTaniJyuuryou Then
            _keta = 0
            _scopeMin = "1000"
            _scopeMax = "2000"
            _format = "0"
        ElseIf _tb Is Me.txtHikiageYuukouKakudo Then
            _keta = 0
            _scopeMin = "0"
            _scopeMax = "89"
            _format = "0"
        ElseIf _tb Is Me.txtRaltaniaNagasa Then
            _keta = 2
            _scopeMin = "1.00"
            _scopeMax = "5.00"
            _format = "0.00"
        ElseIf _tb Is Me.txtRaltaniaTyokkei Then
            _keta = 2
            _scopeMin = "0.10"
            _scopeMax = "0.70"
            _format = "0.00"

        ElseIf _tb Is Me.txtRaltaniaKyoyouMage _
            OrElse _tb Is Me.txtRaltaniaKyoyouSendan _
        OrElse _tb Is Me.txtRaltaniaKyoyouShiatsu Then
            ' The three stress boxes share one range, and the unit setting picks which one. The
            ' linked presets were chosen inside these ranges.
            If My.Settings.TaniTransTemp Then
                _keta = 2
                _scopeMin = "0.10"
                _scopeMax = "20.00"
                _format = "0.00"
            Else
                _keta = 1
                _scopeMin = "1.0"
                _scopeMax = "200.0"
                _format = "0.0"
            End If
        ElseIf _tb Is Me.txtHikiageTairyokuAnzenritsu Then
            _keta = 1
            _scopeMin = "1.0"
            _scopeMax = "3.0"
            _format = "0.0"

        ElseIf _tb Is Me.txtDaitsukiWireAnzenritsu Then
            _keta = 1
            _scopeMin = "1.0"
            _scopeMax = "10.0"
            _format = "0.0"
        ElseIf _tb Is Me.txtWireToritsukeKakudo Then
            _keta = 0
            _scopeMin = "1"
            _scopeMax = "89"
            _format = "0"
        ElseIf _tb Is Me.txtNegaKajyuu Then
            ' In kN mode two decimals are kept. In the other mode only whole numbers from 50 to
            ' 30000 are kept.
            If My.Settings.TaniTransTemp Then
                _keta = 2
                _scopeMin = "0.49"
                _scopeMax = "300.00"
                _format = "0.00"
            Else
                _keta = 0
                _scopeMin = "50"
                _scopeMax = "30000"
                _format = "0"
            End If

        ElseIf _tb Is Me.txtWireToritsukeichi Then
            ' The upper limit depends on the log length, so an entry with no length is removed and
            ' focus goes to the length box.
            If txtWireToritsukeichi.Text <> "" AndAlso txtRaltaniaNagasa.Text = "" Then
                Gslsn08.Win.Forms.MessageBoxCust.Show("先に丸太の長さを入力してください。", "丸太長さ未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtWireToritsukeichi.Clear()
                txtRaltaniaNagasa.Focus()

            ElseIf txtWireToritsukeichi.Text <> "" AndAlso txtRaltaniaNagasa.Text <> "" Then
                _keta = 2
                _scopeMin = "0.50"
                ' The limit is half the length: a length of 3.25 gives 1.625, which goes to
                ' MyRoundDown with two digits and is formatted "0.00". Since the length range
                ' starts at 1.00, this upper bound is never below the 0.50 minimum.
                _scopeMax = Cls.ClsMy.MyRoundDown(Decimal.Divide(Decimal.Parse(txtRaltaniaNagasa.Text), 2), 2, False, "").ToString("0.00")
                _format = "0.00"
            End If
        ElseIf _tb Is Me.txtNegaHukasa Then
            _keta = 2
            _scopeMin = "0.50"
            _scopeMax = "5.00"
            _format = "0.00"

        End If

        ' The range check runs before rounding. The text is tested again afterwards, so an empty
        ' result is not parsed.
        Cls.ClsMy.CheckValueScope(_tb, _scopeMin, _scopeMax, True, False)
        If _tb.Text <> "" Then
            ' The value is reparsed and written back in the field's fixed format. For a
            ' two-decimal field, an entry such as 2.5 is shown with two decimals.
            _tb.Text = Cls.ClsMy.MyRoundDown(Decimal.Parse(_tb.Text), _keta, False, "").ToString(_format)
        End If
    End Sub

    '入力値をチェックする　半角数字小数点と制御文字（バックスペース）以外はキャンセル
    Private Sub txtTaniJyuuryou_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHikiageYuukouKakudo.KeyPress, txtWireToritsukeKakudo.KeyPress, _
                                                                                                                           txtTaniJyuuryou.KeyPress, _
                                                                                                                           txtRaltaniaNagasa.KeyPress, _
                                                                                                                           txtRaltaniaTyokkei.KeyPress, _
                                                                                                                           txtRaltaniaKyoyouMage.KeyPress, _
                                                                                                                           txtRaltaniaKyoyouSendan.KeyPress, _
                                                                                                                           txtRaltaniaKyoyouShiatsu.KeyPress, _
                                                                                                                           txtHikiageTairyokuAnzenritsu.KeyPress, _
                                                                                                                           txtDaitsukiWireAnzenritsu.KeyPress, _
                                                                                                                           txtWireToritsukeichi.KeyPress, _
                                                                                                                           txtNegaHukasa.KeyPress, _
                                                                                                                           txtNegaKajyuu.KeyPress
        ' Keys are judged by the focused control, not by the sender. The two angle boxes take
        ' integers only, so '.' is refused there. A second '.' is not blocked here; "1.2.3" is
        ' rejected later because it fails Double.Parse in TextChanged.
        If Me.ActiveControl Is txtHikiageYuukouKakudo OrElse Me.ActiveControl Is txtWireToritsukeKakudo Then
            '０～９と制御文字（バックスペース）以外はキャンセル
            If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso _
                    e.KeyChar <> Convert.ToChar(Keys.Back) Then
                e.Handled = True
            End If
        Else
            '０～９小数点と制御文字（バックスペース）以外はキャンセル
            If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso _
                    e.KeyChar <> Convert.ToChar(Keys.Back) AndAlso e.KeyChar <> "."c Then
                e.Handled = True
            End If
        End If

    End Sub

    '入力値を検証する 半角数字小数点以外はキャンセル
    Private Sub txtTaniJyuuryou_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtWireToritsukeKakudo.TextChanged, _
                                                                                                    txtNegaKajyuu.TextChanged, _
                                                                                          txtTaniJyuuryou.TextChanged, _
                                                                                          txtHikiageYuukouKakudo.TextChanged, _
                                                                                          txtRaltaniaNagasa.TextChanged, _
                                                                                          txtRaltaniaTyokkei.TextChanged, _
                                                                                          txtRaltaniaKyoyouMage.TextChanged, _
                                                                                          txtRaltaniaKyoyouSendan.TextChanged, _
                                                                                          txtRaltaniaKyoyouShiatsu.TextChanged, _
                                                                                          txtHikiageTairyokuAnzenritsu.TextChanged, _
                                                                                          txtDaitsukiWireAnzenritsu.TextChanged, _
                                                                                          txtWireToritsukeichi.TextChanged, _
                                                                                          txtNegaHukasa.TextChanged
        ' TextChanged also fires when code sets text. When focus is on a non-text control, such as
        ' the combo writing presets, this exits, so only user edits in the focused box are
        ' checked.
        If Not TypeOf Me.ActiveControl Is TextBox Then Exit Sub

        Dim _chars() As Char
        _chars = Me.ActiveControl.Text.ToCharArray

        ' Only this angle box gets the per-character digit test. txtWireToritsukeKakudo takes the
        ' parse path below, though its keys are also restricted to digits.
        If Me.ActiveControl Is txtHikiageYuukouKakudo Then
            '０～９のどれか以外があればキャンセル
            For Each [cchar] As Char In _chars
                If Char.IsDigit([cchar]) = False Then
                    Gslsn08.Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Setting the text to empty raises TextChanged again. With no characters the
                    ' loop finds nothing, so the handler does not recurse further.
                    Me.ActiveControl.Text = ""
                    Exit Sub
                End If
            Next
        ElseIf Me.ActiveControl.Text = "" Then
            Return

        Else
            Dim _check As Boolean = True
            Try
                ' The parsed value is thrown away; only success matters. "1." parses, but a lone
                ' "." typed as the first character does not, so the box is emptied with a warning.
                Dim _double As Double = Double.Parse(Me.ActiveControl.Text)
            Catch
                _check = False
            End Try

            If _check = False Then
                Gslsn08.Win.Forms.MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.ActiveControl.Text = ""
                Return
            End If

        End If


    End Sub

#End Region


    ''' <summary>Enterを押した際、どこでもフォカスを移せる</summary>
    Private Sub FrmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' A form-level KeyDown only sees keys typed into child controls when the form's KeyPreview
        ' is on.
        If e.KeyCode = Keys.Enter Then

            Dim bl As Boolean = False

            If Not bl Then
                ' True when Shift is not held, so Enter moves forward and Shift+Enter moves back.
                ' Any other modifier combination with Enter also moves forward.
                Dim bl_Shift As Boolean = Not (e.Modifiers = Keys.Shift)

                ' Only tab stops are visited, nested controls are included, and the order wraps
                ' from the last control back to the first.
                Me.SelectNextControl(Me.ActiveControl, bl_Shift, True, True, True)
            End If

        End If

    End Sub

#Region "終了・設定の反映"
    ''' <summary>終了ボタンを押した場合</summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click

        ' Close raises FormClosing with UserClosing as the reason, so the exit prompt applies to
        ' this button too.
        Me.Close()

    End Sub

    ''' <summary>フォームが閉じられた場合（システムをシャットダウンしても実行されるよう対処）</summary>
    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only a user close asks for confirmation, with No as the default button. Shutdown, MDI
        ' parent closing and all other reasons pass through, as does everything when _exitMsg is
        ' off.
        If _exitMsg Then
            Select Case e.CloseReason
                Case CloseReason.WindowsShutDown
                Case CloseReason.MdiFormClosing
                Case CloseReason.UserClosing
                    Dim _result As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If _result = DialogResult.No Then
                        ' Cancelling keeps the form open, so FormClosed is not raised and settings
                        ' are neither saved nor changed.
                        e.Cancel = True
                        Exit Sub
                    End If
            End Select
        End If

    End Sub

    ''' <summary>フォームが閉じられた場合の処理</summary>
    Private Sub FrmMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed

        ' This runs only after the close went through. Autosave on calls SaveSetting; autosave off
        ' writes False to the AutoSave setting.
        If Me.tsmAutoSaveSetting.Checked = True Then
            Call SaveSetting()

        ElseIf Me.tsmAutoSaveSetting.Checked = False Then
            My.Settings.AutoSave = False
        End If

    End Sub

#End Region

#Region "RichTextBox"

    ''' <summary>
    ''' Hovering over or focusing either unit button replaces the whole help text with that button's
    ''' explanation.
    ''' </summary>
    Private Sub rdoTaniCgs_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles rdoTaniCgs.MouseEnter, _
                                                                                                   rdoTaniCgs.Enter, _
                                                                                                   rdoTaniSI.MouseEnter, _
                                                                                                   rdoTaniSI.Enter

        Dim _setumeiMsg As String = ""
        Dim _rdo As RadioButton = CType(sender, RadioButton)

        If _rdo Is Me.rdoTaniSI Then
            _setumeiMsg = "　<<入力単位の切替>>" & Environment.NewLine
            _setumeiMsg &= "　　入力する単位を切り替え" & Environment.NewLine
            _setumeiMsg &= "　SI単位系 [kN]で入力を行う。"
        ElseIf _rdo Is Me.rdoTaniCgs Then
            _setumeiMsg = "　<<入力単位の切替>>" & Environment.NewLine
            _setumeiMsg &= "　　入力する単位を切り替え" & Environment.NewLine
            _setumeiMsg &= "　CGS単位系 [kgf]で入力を行う。"
        End If

        Me.rtxtMessage.Text = _setumeiMsg

    End Sub

    ''' <summary>
    ''' The ranges quoted in the help text, 1000 to 2000 and 0 to 89, repeat the Leave handler's
    ''' limits and must be changed together with them.
    ''' </summary>
    Private Sub DoshitusJyouken_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTsutiSyurui.Enter, _
                                                                                            txtHikiageYuukouKakudo.Enter, _
                                                                                            txtTaniJyuuryou.Enter

        Dim _setumeiMsg As String = ""

        If TypeOf sender Is ComboBox Then

            If sender Is Me.cmbTsutiSyurui Then
                _setumeiMsg = "　<<土の種類>>" & Environment.NewLine
                ' Appending an empty string and a newline gives a blank spacer line.
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　土の種類を選択" & Environment.NewLine
                _setumeiMsg &= "　「甲」「乙」「丙」" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「地盤の諸元表」を参照"
            End If

        ElseIf TypeOf sender Is TextBox Then
            If sender Is Me.txtTaniJyuuryou Then
                _setumeiMsg = "　<<土の単位重量>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　土の単位重量を入力" & Environment.NewLine
                _setumeiMsg &= "　【入力可能範囲：1000～2000】" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「地盤の諸元表」を参照"

            ElseIf sender Is Me.txtHikiageYuukouKakudo Then
                _setumeiMsg = "　<<引揚力に抵抗する土の有効角度>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　引揚力に抵抗する土の有効角度を入力" & Environment.NewLine
                _setumeiMsg &= "　【入力可能範囲：0～89】" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「地盤の諸元表」を参照"
            End If
        End If

        Me.rtxtMessage.Text = _setumeiMsg

    End Sub

    ''' <summary>
    ''' Every sender in the Handles list matches one branch, so the help box is always replaced. It
    ''' is never left blank for these controls.
    ''' </summary>
    Private Sub MokuzaiJyouken_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles cmbRaltaniaSyubetsu.Enter, _
                                                                                                       txtRaltaniaNagasa.Enter, _
                                                                                                       txtRaltaniaTyokkei.Enter, _
                                                                                                       txtRaltaniaKyoyouMage.Enter, _
                                                                                                       txtRaltaniaKyoyouSendan.Enter, _
                                                                                                       txtRaltaniaKyoyouShiatsu.Enter
        Dim _setumeiMsg As String = ""

        If TypeOf sender Is ComboBox Then
            If sender Is Me.cmbRaltaniaSyubetsu Then
                _setumeiMsg = "　<<丸太の種別>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の種別を選択" & Environment.NewLine
                _setumeiMsg &= "　リストにない場合は任意に入力可" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「木材の諸元表」を参照"
            End If

        ElseIf TypeOf sender Is TextBox Then
            If sender Is Me.txtRaltaniaNagasa Then
                _setumeiMsg = "　<<丸太の長さ>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の長さを入力" & Environment.NewLine
                ' These ranges repeat the Leave limits for length and diameter.
                _setumeiMsg &= "　【入力可能範囲：1.00～5.00】"

            ElseIf sender Is Me.txtRaltaniaTyokkei Then
                _setumeiMsg = "　<<丸太の直径>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の直径を入力" & Environment.NewLine
                _setumeiMsg &= "　【入力可能範囲：0.10～0.70】"
            ElseIf sender Is Me.txtRaltaniaKyoyouMage Then
                _setumeiMsg = "　<<丸太の許容曲げ応力度>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の許容曲げ応力度を入力" & Environment.NewLine
                ' The quoted range follows the same unit setting the Leave handler uses, so the
                ' help matches the limits that will be enforced.
                If My.Settings.TaniTransTemp Then
                    _setumeiMsg &= "　【入力可能範囲：0.10～20.00】" & Environment.NewLine
                Else
                    _setumeiMsg &= "　【入力可能範囲：1.0～200.0】" & Environment.NewLine
                End If
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「木材の諸元表」を参照"
            ElseIf sender Is Me.txtRaltaniaKyoyouSendan Then
                _setumeiMsg = "　<<丸太の許容せん断応力度>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の許容せん断応力度を入力" & Environment.NewLine
                If My.Settings.TaniTransTemp Then
                    _setumeiMsg &= "　【入力可能範囲：0.10～20.00】" & Environment.NewLine
                Else
                    _setumeiMsg &= "　【入力可能範囲：1.0～200.0】" & Environment.NewLine
                End If
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　※参考値は、「ヘルプ」→「木材の諸元表」を参照"
            ElseIf sender Is Me.txtRaltaniaKyoyouShiatsu Then
                _setumeiMsg = "　<<丸太の許容支圧応力度>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　丸太の許容支圧応力度を入力" & Environment.NewLine
                If My.Settings.TaniTransTemp Then
                    _setumeiMsg &= "　【入力可能範囲：0.10～20.00】" & Environment.NewLine
                Else
                    _setumeiMsg &= "　【入力可能範囲：1.0～200.0】" & Environment.NewLine
                End If
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　参考値は、「ヘルプ」→「木材の諸元表」を参照"
            End If
        End If

        Me.rtxtMessage.Text = _setumeiMsg
    End Sub

    ''' <summary>
    ''' The quoted ranges, 1.0 to 3.0 and 1.0 to 10.0, match the Leave handler's limits for the two
    ''' safety factor boxes.
    ''' </summary>
    Private Sub NegaKajyuuJyouken_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtHikiageTairyokuAnzenritsu.Enter, _
                                                                                                    txtDaitsukiWireAnzenritsu.Enter


        Dim _setumeiMsg As String = ""
        If TypeOf sender Is TextBox Then
            If sender Is Me.txtHikiageTairyokuAnzenritsu Then
                _setumeiMsg = "　<<引揚耐力の必要安全率>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　引揚耐力の必要安全率を入力" & Environment.NewLine
                _setumeiMsg &= "　【入力可能範囲：1.0～3.0】" & Environment.NewLine
                _setumeiMsg &= "　参考値：2.0" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　「改訂 送電線建設技術資料 架線編」及び" & Environment.NewLine
                _setumeiMsg &= "　「改訂 架線工事用ワイヤロープの安全率" & Environment.NewLine
                _setumeiMsg &= "　 と廃棄基準」を参照"

            ElseIf sender Is Me.txtDaitsukiWireAnzenritsu Then
                _setumeiMsg = "　<<台付けワイヤの必要安全率>>" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　台付けワイヤの必要安全率を入力" & Environment.NewLine
                _setumeiMsg &= "　【入力可能範囲：1.0～10.0】" & Environment.NewLine
                _setumeiMsg &= "　参考値：4.0" & Environment.NewLine
                _setumeiMsg &= "" & Environment.NewLine
                _setumeiMsg &= "　「改訂 送電線建設技術資料 架線編」及び" & Environment.NewLine
                _setumeiMsg &= "　「改訂 架線工事用ワイヤロープの安全率" & Environment.NewLine
                _setumeiMsg &= "　 と廃棄基準」を参照"
            End If
        End If

        ' Any previous help text is overwritten whenever one of these boxes gains focus.
        Me.rtxtMessage.Text = _setumeiMsg

    End Sub

#End Region

End Class
