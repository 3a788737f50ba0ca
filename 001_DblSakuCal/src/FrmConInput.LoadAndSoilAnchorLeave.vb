' The form code keeps its three combo boxes from being typed into, moves focus with Enter, and on
' load either fetches the wire data table and runs setup or exits the application if none is
' returned. Each Leave handler passes its text box and a lower and upper bound to
' Check.CheckValueScope. If text remains, it sends the value through MathSn.MyRoundDown with a
' digit count and the box's Tag, then reformats it with a fixed pattern. The load, tension and
' wind-load handlers pick bounds and decimals from rdoKgf.Checked. HENKAN holds 9.80665, the
' standard gravity factor between kgf and newtons.
Imports Gslsn08.Sys

Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form

    '変換係数の定義
    Public Const HENKAN As Decimal = 9.80665D


    '---------------------------------------------------------------------------------------
    '   機能：更新フラグ 設置後一時間以内判断の為に追加
    '   備考：
    '---------------------------------------------------------------------------------------

    '---------------------------------------------------------------------------------------
    '   機能：コンボボックスデータテーブル
    '   備考：
    '---------------------------------------------------------------------------------------

    '---------------------------------------------------------------------------------------
    '   機能：キー押し下げ時キー入力を無効にする
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                Handles cmbWire.KeyPress, cmbDoshitusu.KeyPress, cmbTsuchiKind.KeyPress
        ' Marking every KeyPress handled discards typed characters, so these combos change only by
        ' choosing from the list.
        e.Handled = True
    End Sub


    '---------------------------------------------------------------------------------------
    '   機能：キー押し下げ時キー入力を無効にする
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub cmbDoshitusu_KeyDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles cmbDoshitusu.KeyDown, cmbWire.KeyDown, cmbTsuchiKind.KeyDown

        ' Delete does not arrive as a KeyPress character, so the handler above cannot block it and
        ' it is cancelled here instead.
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：エンターキー押し下げ時のフォーカス移動
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub FrmConInput_KeyDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Me.KeyDown

        Dim Bflag As Boolean
        ' This handler sees Enter only because Load sets KeyPreview to True. Without Shift, the
        ' second argument is True and focus moves forward. With Shift, Modifiers equals Keys.Shift
        ' and focus moves backward. The last True lets focus wrap past the last or first control.
        If e.KeyCode = Keys.Enter Then
            Debug.Print(ActiveControl.Name)
            Bflag = False
            If Bflag = False Then
                SelectNextControl(ActiveControl, Not (e.Modifiers = Keys.Shift), True, True, True)
            End If
        End If
        If e.KeyCode = Keys.Enter + Keys.Shift Then 'BackTabのつもり
            Debug.Print(ActiveControl.Name)
            Bflag = False
            If Bflag = False Then
                TopLevelControl.SelectNextControl(Me, False, True, True, True)
            End If
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：画面表示イベント
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub FrmConInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' flag stays True for the whole of Load and is cleared at the end, whichever branch runs.
        flag = True

        '位置決め
        FormControl.CenterPosition(Me)

        'DataTbale取得
        dt = ClsDB.GetDtWire
        ' When GetDtWire returns Nothing the application exits and none of the setup below runs.
        ' dt must be set before WireCmbMaking, which reads dt.Rows.
        If dt Is Nothing Then
            Application.Exit()
        Else
            '初期条件取得
            LoadSetting()

            'ワイヤー強度のコンボボックス
            WireCmbMaking()

            'スパン長　Tagと単位処理
            TaniSetting()

            'エンターキー押し下げ時のフォーカス移動
            KeyPreview = True
        End If

        flag = False
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：ワイヤー強度のコンボボックス
    '   引数：なし
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub WireCmbMaking()
        ' An empty ContextMenu replaces the default right-click edit menu, so the mouse cannot
        ' paste text into the wire combo.
        cmbWire.ContextMenu = New ContextMenu()

        Dim i As Integer
        'ワイヤー強度のコンボボックス追加
        For i = 0 To dt.Rows.Count - 1
            ' Items are added in table row order, so position i in the combo corresponds to row i
            ' of dt.
            cmbWire.Items.Add(dt.Rows(i).Item("合成種別名"))
        Next
    End Sub
    '---------------------------------------------------------------------------------------
    '   機能：軟化による断面係数減少率:スケール設定
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub txtγe_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtγe.Leave
        Dim ctl As TextBox
        ctl = txtγe
        ' The range is 1.00 to 3.00, passed as strings.
        Call Check.CheckValueScope(ctl, "1.00", "3.00", False, True)
        txtγe = ctl
        ' CDec throws on an empty string, so the reformat runs only when the box still holds text.
        If txtγe.Text <> "" Then
            ' Two digits go to MyRoundDown, and "##0.00" always shows two decimals. For example,
            ' 1.5 displays as "1.50".
            txtγe.Text = Format(MathSn.MyRoundDown(CDec(txtγe.Text), 2, False, txtγe.Tag), "##0.00")
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：作用荷重（集中）:スケール設定
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub txtq_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtq.Leave

        ' With kgf selected, the range is 5.00 to 90.00 with two decimals. Otherwise it is 50.0 to
        ' 900.0 with one decimal, a bound ten times larger.
        If rdoKgf.Checked Then
            Dim ctl As TextBox
            ctl = txtq
            Call Check.CheckValueScope(ctl, "5.00", "90.00", False, True)
            txtq = ctl

            If txtq.Text <> "" Then
                ' "#0.00" shows a value of 7.5 as "7.50".
                txtq.Text = Format(MathSn.MyRoundDown(CDec(txtq.Text), 2, False, txtq.Tag), "#0.00")
            End If
        Else
            Dim ctl As TextBox
            ctl = txtq
            Call Check.CheckValueScope(ctl, "50.0", "900.0", False, True)
            txtq = ctl
            If txtq.Text <> "" Then
                txtq.Text = Format(MathSn.MyRoundDown(CDec(txtq.Text), 1, False, txtq.Tag), "#0.0")
            End If
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：風荷重（集中）:スケール設定
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub txtqf_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqf.Leave

        ' With kgf selected, the range is 1.00 to 100.00 with two decimals. Otherwise it is 10.0
        ' to 1000.0 with one decimal.
        If rdoKgf.Checked Then
            Dim ctl As TextBox
            ctl = txtqf
            Call Check.CheckValueScope(ctl, "1.00", "100.00", False, True)
            txtqf = ctl
            If txtqf.Text <> "" Then
                txtqf.Text = Format(MathSn.MyRoundDown(CDec(txtqf.Text), 2, False, txtqf.Tag), "##0.00")
            End If
        Else
            Dim ctl As TextBox
            ctl = txtqf
            Call Check.CheckValueScope(ctl, "10.0", "1000.0", False, True)
            txtqf = ctl
            If txtqf.Text <> "" Then
                ' "###0.0" shows the upper bound 1000 as "1000.0".
                txtqf.Text = Format(MathSn.MyRoundDown(CDec(txtqf.Text), 1, False, txtqf.Tag), "###0.0")
            End If
        End If
    End Sub

    '---------------------------------------------------------------------------------------
    '   機能：コンクリートの全塑性断面係数に対する有効塑性断面係数:スケール設定
    '   引数：sender : コントロール
    '       ：e : イベント
    '   戻値：なし
    '   備考：
    '---------------------------------------------------------------------------------------
    Private Sub txtγc_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtγc.Leave
        Dim ctl As TextBox
        ctl = txtγc
        ' The range matches txtγe, 1.00 to 3.00. For values under 100, "#0.00" prints the same as
        ' that box's "##0.00".
        Call Check.CheckValueScope(ctl, "1.00", "3.00", False, True)
        txtγc = ctl
        If txtγc.Text <> "" Then
            txtγc.Text = Format(MathSn.MyRoundDown(CDec(txtγc.Text), 2, False, txtγc.Tag), "#0.00")
        End If

    End Sub

    Private Sub txtθ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtθ.Leave
        Dim ctl As TextBox
        ctl = txtθ
        ' The bounds are passed as integers here, not strings, and the range is 0 to 50.
        Call Check.CheckValueScope(ctl, 0, 50, False, True)
        txtθ = ctl
        If txtθ.Text <> "" Then
            ' Zero digits go to MyRoundDown, and "#0" displays a whole number such as "12".
            txtθ.Text = Format(MathSn.MyRoundDown(CDec(txtθ.Text), 0, False, txtθ.Tag), "#0")
        End If

    End Sub

    Private Sub txtμ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtμ.Leave
        Dim ctl As TextBox
        ctl = txtμ
        ' The range is 0.10 to 1.00.
        Call Check.CheckValueScope(ctl, "0.10", "1.00", False, True)
        txtμ = ctl
        If txtμ.Text <> "" Then
            ' One digit goes to MyRoundDown but the pattern prints two decimals, so a value of 0.3
            ' displays as "0.30".
            txtμ.Text = Format(MathSn.MyRoundDown(CDec(txtμ.Text), 1, False, txtμ.Tag), "#0.00")
        End If
    End Sub

    Private Sub txtd_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtd.Leave
        Dim ctl As TextBox
        ctl = txtd
        ' The range is 1.00 to 10.00.
        Call Check.CheckValueScope(ctl, "1.00", "10.00", False, True)
        txtd = ctl
        If txtd.Text <> "" Then
            ' As with txtμ, one digit is passed and two decimals are shown, so 2.5 displays as
            ' "2.50".
            txtd.Text = Format(MathSn.MyRoundDown(CDec(txtd.Text), 1, False, txtd.Tag), "#0.00")
        End If

    End Sub

    Private Sub txtAnkaHonsu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnkaHonsu.Leave
        Dim ctl As TextBox
        ctl = txtAnkaHonsu
        ' The count is bounded 1 to 5 and shown as a whole number.
        Call Check.CheckValueScope(ctl, 1, 5, False, True)
        txtAnkaHonsu = ctl
        If txtAnkaHonsu.Text <> "" Then
            txtAnkaHonsu.Text = Format(MathSn.MyRoundDown(CDec(txtAnkaHonsu.Text), 0, False, txtAnkaHonsu.Tag), "#0")
        End If

    End Sub

    ''' <summary>
    ''' 常時最大使用張力
    ''' </summary>
    Private Sub txtτ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtτ.Leave
        ' With kgf selected, the range is 1 to 100 with no decimals. Otherwise it is 0.1 to 10.0
        ' with one decimal, so both bounds differ by a factor of ten.
        If rdoKgf.Checked Then
            Dim ctl As TextBox
            ctl = txtτ
            Call Check.CheckValueScope(ctl, "1", "100", False, True)
            txtτ = ctl
            If txtτ.Text <> "" Then
                ' "##0" prints the upper bound as "100".
                txtτ.Text = Format(MathSn.MyRoundDown(CDec(txtτ.Text), 0, False, txtτ.Tag), "##0")
            End If
        Else
            Dim ctl As TextBox
            ctl = txtτ
            Call Check.CheckValueScope(ctl, "0.1", "10.0", False, True)
            txtτ = ctl
            If txtτ.Text <> "" Then
                txtτ.Text = Format(MathSn.MyRoundDown(CDec(txtτ.Text), 1, False, txtτ.Tag), "#0.0")
            End If
        End If
    End Sub

    Private Sub txtWireHonsu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWireHonsu.Leave
        Dim ctl As TextBox
        ctl = txtWireHonsu
        ' The count is bounded 1 to 10 and shown as a whole number with no decimals.
        Call Check.CheckValueScope(ctl, 1, 10, False, True)
        txtWireHonsu = ctl
        If txtWireHonsu.Text <> "" Then
            txtWireHonsu.Text = Format(MathSn.MyRoundDown(CDec(txtWireHonsu.Text), 0, False, txtWireHonsu.Tag), "#0")
        End If
    End Sub

End Class
