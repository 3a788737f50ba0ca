' Checks the form's required inputs, fills them with a sample data set, switches the unit labels
' between the gravitational (tf, kgf) and SI (kN, N) systems, and shows a hint in rtxtMessage
' whenever an input control receives focus. Several hints and the sample values depend on which
' unit radio button is checked, so rdoKgf and rdoKn act as shared state across the handlers. The
' clear routine walks every control in tab order through GetAllControls. The remaining handlers
' serve the menu strip and let another form push a load value into the load field.
#Region "Imports"

Imports Microsoft.Win32

Imports Gslsn08.Sys.ConvertSn

Imports PLCMessage
#End Region

Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form

#Region "Input Check"
    ''' <summary>
    ''' Returns True only when every required field has a value. Fields are checked one at a time in
    ''' a fixed order, and the first empty one gets focus and a message, so the user is pointed at a
    ''' single field per call. Only emptiness is tested: a non-numeric or out-of-range entry passes
    ''' here. The anchor fields are checked only when AnkaFlg is True.
    ''' </summary>
    Private Function ControlNullCheck(ByVal AnkaFlg As Boolean) As Boolean
        ' An empty Text counts as missing. A field holding only spaces is not empty and passes.
        If txtγe.Text = "" Then
            txtγe.Focus()
            MSG_InputCheck(txtγe)
            Return False
        End If
        If txtq.Text = "" Then
            txtq.Focus()
            MSG_InputCheck(txtq)
            Return False
        End If
        If txtqf.Text = "" Then
            txtqf.Focus()
            MSG_InputCheck(txtqf)
            Return False
        End If
        If txtθ.Text = "" Then
            txtθ.Focus()
            MSG_InputCheck(txtθ)
            Return False
        End If
        If txtγc.Text = "" Then
            txtγc.Focus()
            MSG_InputCheck(txtγc)
            Return False
        End If

        If txtμ.Text = "" Then
            txtμ.Focus()
            MSG_InputCheck(txtμ)
            Return False
        End If
        If txtT.Text = "" Then
            txtT.Focus()
            MSG_InputCheck(txtT)
            Return False
        End If
        If txtα.Text = "" Then
            txtα.Focus()
            MSG_InputCheck(txtα)
            Return False
        End If
        If txtB1.Text = "" Then
            txtB1.Focus()
            MSG_InputCheck(txtB1)
            Return False
        End If
        If txtB2.Text = "" Then
            txtB2.Focus()
            MSG_InputCheck(txtB2)
            Return False
        End If
        If txtSunT.Text = "" Then
            txtSunT.Focus()
            MSG_InputCheck(txtSunT)
            Return False
        End If
        '----地下水関連
        If txth1.Text = "" Then
            txth1.Focus()
            MSG_InputCheck(txth1)
            Return False
        End If
        If txtHw.Text = "" Then
            txtHw.Focus()
            MSG_InputCheck(txtHw)
            Return False
        End If
        '-----アンカー材関連
        If cmbWire.SelectedIndex = -1 Then
            cmbWire.Focus()
            MSG_InputCheck(cmbWire)
            Return False
        End If
        If txtWireHonsu.Text = "" Then
            txtWireHonsu.Focus()
            MSG_InputCheck(txtWireHonsu)
            Return False
        End If
        ' The anchor diameter, count, bond stress and the two allowable stresses are required only
        ' for the anchor check. With AnkaFlg False, empty anchor fields do not stop the
        ' calculation.
        If AnkaFlg = True Then
            If txtd.Text = "" Then
                txtd.Focus()
                MSG_InputCheck(txtd)
                Return False
            End If
            If txtAnkaHonsu.Text = "" Then
                txtAnkaHonsu.Focus()
                MSG_InputCheck(txtAnkaHonsu)
                Return False
            End If
            If txtτ.Text = "" Then
                txtτ.Focus()
                MSG_InputCheck(txtτ)
                Return False
            End If
            If txtσta.Text = "" Then
                txtσta.Focus()
                MSG_InputCheck(txtσta)
                Return False
            End If
            If txtσsa.Text = "" Then
                txtσsa.Focus()
                MSG_InputCheck(txtσsa)
                Return False
            End If
        End If

        If txtF.Text = "" Then '--必要安全率----
            txtF.Focus()
            MSG_InputCheck(txtF)
            Return False
        End If
        If txtFd.Text = "" Then '--台付けワイヤ安全率----
            txtFd.Focus()
            MSG_InputCheck(txtFd)
            Return False
        End If


        ' txth2 is never checked here, because its value comes from h2 = h1 - t rather than from
        ' the user.
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Fills every input with one sample case, choosing values by the selected unit system. Anchor
    ''' fields are written only when ChkAnka is checked; otherwise they keep whatever they already
    ''' hold.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '-----コントロールへのSet-------
        If rdoKn.Checked = True Then
            ' In this SI branch, q, qf, T and the anchor stresses are written as plain literals,
            ' and only the two unit weights pass through TaniTrans, with mode 1.
            txtγe.Text = TaniTrans(15.7D, TaniTrans_Type.N_T, 1).ToString
            txtγc.Text = TaniTrans(22.6D, TaniTrans_Type.N_T, 1).ToString
            txtq.Text = "589"
            txtθ.Text = "30"
            txtF.Text = "2"
            cmbWire.SelectedIndex = 39
            cmbWire.Text = ""
            txtWireHonsu.Text = "2"
            txtFd.Text = "4"
            If ChkAnka.Checked = True Then
                txtd.Text = "5"
                txtAnkaHonsu.Text = "2"
                txtτ.Text = "1.2"
                txtσta.Text = "167"
                txtσsa.Text = "96"
            End If

            '----------V1.4 2004/9/10-------------
            txtqf.Text = "392"
            ' Dimensionless values and lengths (μ, α, B1, B2, t, h1, h2, Hw) are the same in both
            ' branches.
            txtμ.Text = "0.5"
            txtT.Text = "10"
            txtα.Text = "40"
            txtB1.Text = "2"
            txtB2.Text = "3"
            txtSunT.Text = "1"
            txth1.Text = "2"
            ' The sample h2 follows the rule h2 = h1 - t given in the h2 hint: h1 = 2 and t = 1
            ' give h2 = 1.
            txth2.Text = "1"
            txtHw.Text = "0"

        Else
            ' In this branch, every load or stress value, including both unit weights, goes
            ' through TaniTrans with mode 2. θ, F, Fd and the counts stay as literals.
            txtγe.Text = TaniTrans(15.7D, TaniTrans_Type.N_T, 2).ToString
            txtγc.Text = TaniTrans(22.6D, TaniTrans_Type.N_T, 2).ToString
            txtq.Text = TaniTrans(589D, TaniTrans_Type.N_T, 2).ToString
            txtθ.Text = "30"
            txtF.Text = "2"
            cmbWire.SelectedIndex = 39
            cmbWire.Text = ""
            txtWireHonsu.Text = "2"
            txtFd.Text = "4"
            If ChkAnka.Checked = True Then
                txtd.Text = "5"
                txtAnkaHonsu.Text = "2"
                txtτ.Text = TaniTrans(1.2D, TaniTrans_Type.N_mm2, 2).ToString
                txtσta.Text = TaniTrans(167D, TaniTrans_Type.N_mm2, 2).ToString
                txtσsa.Text = TaniTrans(96D, TaniTrans_Type.N_mm2, 2).ToString
            End If


            '----------V1.4 2004/9/10-------------
            txtqf.Text = CStr(TaniTrans(392D, TaniTrans_Type.N_T, 2))
            txtμ.Text = "0.5"
            txtT.Text = CStr(TaniTrans(10D, TaniTrans_Type.N_T, 2))
            txtα.Text = "40"
            txtB1.Text = "2"
            txtB2.Text = "3"
            txtSunT.Text = "1"
            txth1.Text = "2"
            txth2.Text = "1"
            txtHw.Text = "0"
        End If
    End Sub

#Region "単位変換のスイッチ関連"
    ''' <summary>
    ''' Relabels only the unit captions beside the load and stress fields and on the two T diagram
    ''' labels; it does not touch any entered number. rdoKgf checked selects tf and kgf/cm², and
    ''' anything else selects kN and N/mm².
    ''' </summary>
    Private Sub TaniSetting()
        If rdoKgf.Checked = True Then
            '-----表示データ単位の変更---
            lblTani_q.Text = "[tf/㎡]"
            lblTani_qf.Text = "[tf/㎡]"
            lblTani_T.Text = "[tf]"
            lblTani_τ.Text = "[kgf/cm²]"
            lblTani_σta.Text = "[kgf/cm²]"
            lblTani_σsa.Text = "[kgf/cm²]"
            SyoumenT.Text = "T (tf)"
            SokumenT.Text = "T (tf)"
        Else
            '-----表示データ単位の変更---
            lblTani_q.Text = "[kN/m²]"
            lblTani_qf.Text = "[kN/m²]"
            lblTani_T.Text = "[kN]"
            lblTani_τ.Text = "[N/mm²]"
            lblTani_σta.Text = "[N/mm²]"
            lblTani_σsa.Text = "[N/mm²]"
            SyoumenT.Text = "T (kN)"
            SokumenT.Text = "T (kN)"
        End If
    End Sub
#End Region

#Region "DoshituEnter"
    ''' <summary>
    ''' Each Enter handler in this region builds its hint text from scratch and replaces
    ''' rtxtMessage's contents. A hint therefore lasts only until another control with an Enter
    ''' handler takes focus.
    ''' </summary>
    Private Sub cmbTsuchiKind_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTsuchiKind.Enter
        Dim Str As String = ""

        Str = "  <<土の種類>>" & Environment.NewLine & Environment.NewLine
        Str += "　土の種類を選択" & Environment.NewLine
        Str += "  参考値は、「ヘルプ」→「地盤の緒元表」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str

    End Sub

    Private Sub txtγe_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtγe.Enter
        Dim Str As String = ""

        Str = "  <<土の単位重量>>" & Environment.NewLine & Environment.NewLine
        Str += "　土の単位重量を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1.00～3.00】" & Environment.NewLine
        Str += "  参考値は、「ヘルプ」→「各種地盤の緒元表」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtq_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtq.Enter
        Dim Str As String = ""

        Str = "  <<地盤の圧縮耐力度>>" & Environment.NewLine & Environment.NewLine
        Str += "　地盤の圧縮耐力度を入力" & Environment.NewLine
        ' The hinted range follows the unit switch at the moment of focus. The SI range is the
        ' gravitational range times ten: 5.00～90.00 becomes 50.0～900.0.
        If rdoKgf.Checked = True Then
            Str += " 【入力可能範囲 5.00～90.00】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 50.0～900.0】" & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→「各種地盤の緒元表」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtqf_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqf.Enter
        Dim Str As String = ""

        Str = "  <<床板側面圧縮耐力度>>" & Environment.NewLine & Environment.NewLine
        Str += "　床板側面圧縮耐力度を入力" & Environment.NewLine
        If rdoKgf.Checked = True Then
            ' As with q, the SI range is the gravitational range times ten (1.00～100.00 becomes
            ' 10.0～1000.0).
            Str += " 【入力可能範囲 1.00～100.00】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 10.0～1000.0】" & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→「各種地盤の緒元表」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtθ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtθ.Enter
        Dim Str As String = ""

        Str = "  <<引揚力有効角度>>" & Environment.NewLine & Environment.NewLine
        Str += "　引揚力有効角度を入力" & Environment.NewLine
        Str += " 【入力可能範囲 0～50】" & Environment.NewLine
        Str += "  参考値は、「ヘルプ」→「各種地盤の緒元表」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtγc_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtγc.Enter
        Dim Str As String = ""

        Str = "  <<コンクリートの単位重量>>" & Environment.NewLine & Environment.NewLine
        Str += "　コンクリートの単位重量を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1.00～3.00】" & Environment.NewLine
        Str += "  参考値 ： 2.30 t/m³"
        rtxtMessage.Text = Str
    End Sub

    Private Sub cmbDoshitusu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDoshitusu.Enter
        Dim Str As String = ""

        Str = "  <<土質>>" & Environment.NewLine & Environment.NewLine
        Str += "　土質を選択" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtμ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtμ.Enter
        Dim Str As String = ""

        Str = "  <<コンクリートと地盤間の摩擦係数>>" & Environment.NewLine & Environment.NewLine
        Str += "　コンクリートと地盤間の摩擦係数を入力" & Environment.NewLine
        Str += " 【入力可能範囲 0.10～1.00】" & Environment.NewLine
        Str += "  参考値は、「ヘルプ」→ " & Environment.NewLine
        Str += "  「コンクリートと地盤の摩擦係数」" & Environment.NewLine
        Str += "  を参照"
        rtxtMessage.Text = Str

    End Sub

    Private Sub txtT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtT.Enter
        Dim Str As String = ""

        Str = "  <<基礎に加わる荷重>>" & Environment.NewLine & Environment.NewLine
        Str += "　基礎に加わる荷重を入力" & Environment.NewLine
        If rdoKgf.Checked = True Then
            ' The load range scales by ten between the two unit systems, the same as q and qf.
            Str += " 【入力可能範囲 1.00～50.00 】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 10.0～500.0】" & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→" & Environment.NewLine
        Str += " 「基礎に加わる荷重Ｔ参照」を参照"
        rtxtMessage.Text = Str

        ' Entering T turns both T labels on the diagrams blue, marking where the load acts.
        SyoumenT.ForeColor = Color.Blue
        SokumenT.ForeColor = Color.Blue
    End Sub

    Private Sub txtα_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtα.Enter
        Dim Str As String = ""

        Str = "  <<基礎の引上角度>>" & Environment.NewLine & Environment.NewLine
        Str += "　基礎の引上角度を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1～89】" & Environment.NewLine
        rtxtMessage.Text = Str

        ' Besides the hint, each dimension field highlights its matching diagram label in blue.
        Sokumenα.ForeColor = Color.Blue
    End Sub

    Private Sub txtB1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB1.Enter
        Dim Str As String = ""

        Str = "  <<寸法 B1>>" & Environment.NewLine & Environment.NewLine
        Str += "　寸法 B1を入力" & Environment.NewLine
        Str += " 【入力可能範囲 0.10～30.00】" & Environment.NewLine
        rtxtMessage.Text = Str

        SokumenB1.ForeColor = Color.Blue
    End Sub

    Private Sub txtB2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2.Enter
        Dim Str As String = ""

        Str = "  <<寸法 B2>>" & Environment.NewLine & Environment.NewLine
        Str += "　寸法 B2を入力" & Environment.NewLine
        Str += " 【入力可能範囲 0.10～30.00】" & Environment.NewLine
        rtxtMessage.Text = Str

        SyoumenB2.ForeColor = Color.Blue
    End Sub

    Private Sub txtSunT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSunT.Enter
        Dim Str As String = ""

        Str = "  <<寸法 t>>" & Environment.NewLine & Environment.NewLine
        Str += "　寸法 tを入力" & Environment.NewLine
        ' The upper bound of t follows h1 when h1 is filled, since h2 = h1 - t must not go
        ' negative. With h1 = 2 the hint reads "0.10～2.00". When h1 is not a number, the default
        ' range is shown.
        Dim decH1 As Decimal
        If txth1.Text = "" OrElse Not Decimal.TryParse(txth1.Text, decH1) Then
            Str += " 【入力可能範囲 0.10～5.00】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 0.10～" & _
            Format(decH1, "#0.00") & "】" & Environment.NewLine
        End If
        rtxtMessage.Text = Str

        SyoumenSt.ForeColor = Color.Blue
    End Sub

    Private Sub txth1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth1.Enter
        Dim Str As String = ""

        Str = "  <<寸法 h1>>" & Environment.NewLine & Environment.NewLine
        Str += "　寸法 h1を入力" & Environment.NewLine
        Dim decT As Decimal
        ' The lower bound follows t, because h1 may not be smaller than t. With t = 1 the hint
        ' reads "1.00～6.00". An empty or non-numeric t falls back to 0.1～6.00.
        If txtSunT.Text = "" OrElse Not Decimal.TryParse(txtSunT.Text, decT) Then
            Str += " 【入力可能範囲 0.1～6.00】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 " & _
                Format(decT, "#0.00") & "～6.00】" & Environment.NewLine
        End If

        rtxtMessage.Text = Str

        SokumenH1.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' h2 takes no typing (see txth2_KeyPress), so this hint explains the formula instead of giving
    ''' an input range.
    ''' </summary>
    Private Sub txth2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txth2.Enter
        Dim Str As String = ""

        Str = "  <<寸法 h2>>" & Environment.NewLine & Environment.NewLine
        Str += "　寸法 h2を自動計算" & Environment.NewLine
        Str += "  計算式: h2 = h1 - t" & Environment.NewLine
        Str += " 【入力不可】" & Environment.NewLine
        rtxtMessage.Text = Str

        SyoumenH2.ForeColor = Color.Blue
    End Sub

    Private Sub txtHw_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHw.Enter
        Dim Str As String = ""

        Str = "  <<地下水位 Hw>>" & Environment.NewLine & Environment.NewLine
        Str += "　地下水位 Hwを入力" & Environment.NewLine
        Str += " 【入力可能範囲 0.00～6.00】" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub cmbWire_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWire.Enter
        Dim Str As String = ""

        Str = "  <<台付ワイヤ>>" & Environment.NewLine & Environment.NewLine
        Str += "　台付ワイヤを選択" & Environment.NewLine
        ' Chr(13) & Chr(10) is a carriage return plus line feed, the same break that
        ' Environment.NewLine gives on Windows.
        Str += "　追加等は、 [ツール]→" & Chr(13) & Chr(10) & _
               "   [ワイヤ・ロープデータメンテナンス]" & Chr(13) & Chr(10) & _
               "  より可能。"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtWireHonsu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWireHonsu.Enter
        Dim Str As String = ""

        Str = "  <<本数>>" & Environment.NewLine & Environment.NewLine
        Str += "　本数を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1～9】" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtd_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtd.Enter
        Dim Str As String = ""

        Str = "  <<アンカー材の直径>>" & Environment.NewLine & Environment.NewLine
        Str += "　アンカー材の直径を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1.00～10.00】" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtAnkaHonsu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnkaHonsu.Enter
        Dim Str As String = ""

        Str = "  <<アンカー材の本数>>" & Environment.NewLine & Environment.NewLine
        Str += "　アンカー材の本数を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1～5】" & Environment.NewLine
        Str += "  全荷重を分担するアンカーの本数" & Environment.NewLine
        Str += "  (U字型を1本とする)" & Environment.NewLine
        Str += "  アンカー材の検討をする" & Environment.NewLine
        Str += "  場合のみ入力可"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtτ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtτ.Enter
        Dim Str As String = ""

        Str = " 【アンカーとコンクリート許容付着応力】" & Environment.NewLine & Environment.NewLine
        Str += "　アンカーとコンクリートの" & Environment.NewLine
        Str += "　許容付着応力を入力" & Environment.NewLine
        ' For bond stress, the gravitational range is ten times the SI range (1～100 kgf/cm²
        ' against 0.1～10.0 N/mm²). This is the reverse of q and T, because here the smaller unit
        ' belongs to SI.
        If rdoKgf.Checked = True Then
            Str += " 【入力可能範囲 1～100】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 0.1～10.0】" & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→" & Environment.NewLine
        Str += "  「アンカーとコンクリートの許容付着応力」" & Environment.NewLine
        Str += "  を参照" & Environment.NewLine & Environment.NewLine
        Str += "  アンカー材の検討をする" & Environment.NewLine
        Str += "  場合のみ入力可"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtσta_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtσta.Enter
        Dim Str As String = ""

        Str = "  <<アンカー材の許容引張応力度>>" & Environment.NewLine & Environment.NewLine
        Str += "　アンカー材の許容引張応力度を入力" & Environment.NewLine
        ' Both allowable stress hints use a gravitational range ten times the SI range: 500～3000
        ' against 50.0～300.0.
        If rdoKgf.Checked = True Then
            Str += " 【入力可能範囲 500～3000】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 50.0～300.0】" & Environment.NewLine & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→" & Environment.NewLine
        Str += "  「アンカー許容応力度」を参照" & Environment.NewLine & Environment.NewLine
        Str += "  アンカー材の検討をする" & Environment.NewLine
        Str += "  場合のみ入力可" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtσsa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtσsa.Enter
        Dim Str As String = ""

        Str = "  <<アンカー材の許容せん断応力度>>" & Environment.NewLine & Environment.NewLine
        Str += "　アンカー材の許容せん断応力度を入力" & Environment.NewLine
        If rdoKgf.Checked = True Then
            Str += " 【入力可能範囲 500～3000】" & Environment.NewLine
        Else
            Str += " 【入力可能範囲 50.0～300.0】" & Environment.NewLine
        End If
        Str += "  参考値は、「ヘルプ」→" & Environment.NewLine
        Str += "  「アンカー許容応力度」を参照" & Environment.NewLine & Environment.NewLine
        Str += "  アンカー材の検討をする" & Environment.NewLine
        Str += "  場合のみ入力可" & Environment.NewLine
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtF_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF.Enter
        Dim Str As String = ""

        Str = "  <<必要安全率>>" & Environment.NewLine & Environment.NewLine
        Str += "　必要安全率を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1.0～5.0】" & Environment.NewLine
        Str += "  参考値 2.0 以上"
        rtxtMessage.Text = Str
    End Sub

    Private Sub txtFd_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFd.Enter
        Dim Str As String = ""

        Str = "  <<台付けワイヤの安全率>>" & Environment.NewLine & Environment.NewLine
        Str += "　台付けワイヤの安全率を入力" & Environment.NewLine
        Str += " 【入力可能範囲 1.0～10.0】" & Environment.NewLine
        Str += "  参考値 4.0 以上"
        rtxtMessage.Text = Str
    End Sub

#End Region '-------------------------------------------------------------

#Region "単位"

    ''' <summary>
    ''' One handler serves both radio buttons for mouse hover and for keyboard focus, so pointing at
    ''' a button shows the same hint as tabbing to it.
    ''' </summary>
    Private Sub rdoKgf_MouseEnter1(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKgf.MouseEnter, rdoKn.MouseEnter, rdoKgf.Enter, rdoKn.Enter
        Dim Str As String = ""

        ' The hint is chosen by the sender's control name. A name other than the two listed leaves
        ' Str empty, which blanks the message box.
        Select Case CType(sender, RadioButton).Name
            Case "rdoKgf"
                Str += "  <<入力単位の切替>>" & Environment.NewLine & Environment.NewLine
                Str += "  CGS単位系で入力を行う。"
            Case "rdoKn"
                Str += "  <<入力単位の切替>>" & Environment.NewLine & Environment.NewLine
                Str += "  SI単位系で入力を行う。"
        End Select

        rtxtMessage.Text = Str
    End Sub
#End Region '----Top Tani

#Region "他タブからの呼び出し"

    ''' <summary>
    ''' Shows this form modelessly with the given owner, using Form.Show(owner).
    ''' </summary>
    Public Overloads Sub show(ByVal owner As IWin32Window, ByVal Kaju As String, ByVal TaniFlag As Boolean)
        If rdoKgf.Checked Then TaniFlag = True Else TaniFlag = False
        Show(owner)
    End Sub

    ''' <summary>
    ''' Lets another form place a load value into the T field. The value is written as text, and no
    ''' unit conversion or range check happens here.
    ''' </summary>
    Public Sub NecesarryDataServing(ByRef kaju As String)
        txtT.Text = kaju
    End Sub

#End Region

#Region "データクリア"

    ''' <summary>
    ''' Empties every text box and deselects every combo box found by GetAllControls. With conf
    ''' True, a No answer to the confirmation leaves all inputs untouched.
    ''' </summary>
    Private Sub AllClear(Optional ByVal conf As Boolean = False)

        ' AndAlso ensures the confirmation dialog appears only when conf is True.
        If conf AndAlso MSG_AllClear() = Windows.Forms.DialogResult.No Then Exit Sub

        ' Radio buttons, check boxes and labels are not text boxes or combo boxes, so they keep
        ' their state.
        For Each ctl As Control In GetAllControls()

            If TypeOf ctl Is TextBox OrElse _
                    TypeOf ctl Is TextBox_Cust Then
                '---テキストボックス
                DirectCast(ctl, TextBox).Text = ""
            ElseIf TypeOf ctl Is ComboBox Then
                '--コンボボックス
                DirectCast(ctl, ComboBox).SelectedIndex = -1
            End If
        Next ctl

    End Sub

    ''' <summary>
    ''' フォームのコントロールをすべて返す
    ''' </summary>
    Public Function GetAllControls() As List(Of Control)

        Dim Ctrls As New List(Of Control)
        ' GetNextControl(Me, True) starts at the first control in the form's tab order and
        ' descends into containers, so the walk reaches nested controls as well.
        Dim Ctrl As Control = GetNextControl(Me, True)
        Do

            Ctrls.Add(Ctrl)

            Ctrl = GetNextControl(Ctrl, True)

            ' The walk stops once GetNextControl finds no later control in tab order.
            If Ctrl Is Nothing Then Exit Do

        Loop

        Return Ctrls

    End Function

#End Region


#Region "Strip Event"

    '全コントロールClear
    Private Sub tsmAllInputClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAllInputClear.Click
        ' The menu asks for confirmation itself and then calls AllClear with conf False, so the
        ' user sees the question only once.
        If MSG_AllClear() = Windows.Forms.DialogResult.Yes Then
            AllClear()
        End If
    End Sub

    Private Sub tsmSaveSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSaveSetting.Click
        SaveSetting()
    End Sub

    Private Sub tsmTaniTransCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmTaniTransCalc.Click
        '--------表示中かどうか
        Dim dentaku As dlgDentaku
        ' The calculator dialog is found among this form's owned forms by its Name. If one is
        ' already open, the click does nothing, so only one calculator exists at a time.
        For i As Integer = 0 To OwnedForms.Length - 1
            If OwnedForms(i).Name = "dlgDentaku" Then
                '------二重起動防止
                Exit Sub
            End If
        Next
        ' Show(Me) makes this form the owner, which puts the new dialog into OwnedForms for the
        ' next duplicate check.
        dentaku = New dlgDentaku
        dentaku.Show(Me)
        '----------
    End Sub

#Region "テキストコントロールにかかわるストリップメニュー"

    Private Sub tsmStrCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStrCut.Click
        ' Cut, copy and paste act only when the active control is a text box. Otherwise the click
        ' does nothing.
        If TypeOf ActiveControl Is TextBox Then DirectCast(ActiveControl, TextBox).Cut()
    End Sub

    Private Sub tsmStrCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmStrCopy.Click
        If TypeOf ActiveControl Is TextBox Then DirectCast(ActiveControl, TextBox).Copy()
    End Sub

    Private Sub tsmStrPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmStrPaste.Click
        If TypeOf ActiveControl Is TextBox Then DirectCast(ActiveControl, TextBox).Paste()
    End Sub

    Private Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmExit.Click
        ' Close raises the form's normal closing events, the same as the window's close button.
        Close()
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Setting KeyChar to Chr(0) discards every typed character, so h2 cannot be edited from the
    ''' keyboard and keeps the value computed as h1 - t.
    ''' </summary>
    Private Sub txth2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txth2.KeyPress
        e.KeyChar = Chr(0)
    End Sub

End Class
