' Switches the input form between SI (kN) and CGS (kgf) units, and handles the buttons that leave
' the form or run the calculation. A unit change can start from either radio button or the menu
' item, and both go through TaniTrans_1. TaniTrans_1 asks for confirmation, clears the
' unit-dependent inputs and records the active unit in each radio button's Tag, and the menu text
' then offers the other unit. The calculate button first checks the inputs. ControlDataInput then
' copies every field into both the SI and CGS parameter structures, converting the set that does
' not match the active unit, and both calculations run before a result form opens modally.
Option Strict Off
Imports Gslsn08.File
Imports Gslsn08.Sys.ConvertSn
Imports PLCMessage.S008DblEndless

Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form

#Region "変数定義"
    Private m_sansyo As Boolean = False
    ''' <summary>
    ''' When False, a unit change from a radio button asks for confirmation; when True it switches
    ''' without asking, because the click handler passes Not flag as the dialog switch.
    ''' </summary>
    Public flag As Boolean = False
    ''' <summary>
    ''' Wire lookup table: ControlDataInput reads the row at the wire combo's SelectedIndex for the
    ''' break load in both units and the type name, so its row order must match the combo's items.
    ''' </summary>
    Public dt As New DataTable
    ''' <summary>
    ''' Set to True for the span of TaniTrans_1 and back to False at its end.
    ''' </summary>
    Private _FlagTaniChangeing As Boolean = False
    ''' <summary>
    ''' Both message strings also identify the unit: TaniTrans_1 compares its argument against them
    ''' and the menu handler searches the menu text for them, so changing the wording changes both
    ''' the dialog text and the matching.
    ''' </summary>
    Private MSGCGS As String = "CGS単位系 [ kgf ]"
    Private MSGSI As String = "SI単位系 [ kN ]"


#End Region

#Region "単位変換"
    '============================================================
    '           単位変換
    '============================================================

    '============================================================
    '   単位ラジオボタン押下
    '============================================================
    Private Sub rdoKgf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles rdoKn.Click, rdoKgf.Click
        ' Each radio's Tag holds whether its unit is the active one, so a click on the unit
        ' already active does nothing. The handler is on Click, not CheckedChanged, so setting
        ' Checked in code elsewhere in this file does not re-enter it.
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)
        If rdo Is rdoKn Then
            If Convert.ToBoolean(rdo.Tag) = False Then
                TaniTrans_1(MSGSI, Not flag)
            End If
        ElseIf rdo Is rdoKgf Then
            If Convert.ToBoolean(rdo.Tag) = False Then
                TaniTrans_1(MSGCGS, Not flag)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The answer defaults to Yes, so with dlg False the switch goes through unasked. On Yes the
    ''' unit-dependent inputs are cleared, TaniSetting runs, the menu is set to offer the other unit
    ''' and the Tags are swapped. On No the still-active unit's radio is checked again. Any other
    ''' answer changes nothing.
    ''' </summary>
    Private Sub TaniTrans_1(ByVal msg As String, Optional ByVal dlg As Boolean = True)
        Dim ans As Windows.Forms.DialogResult = Windows.Forms.DialogResult.Yes
        If dlg = True Then
            ans = MSG_UnitChange(msg)
        End If
        _FlagTaniChangeing = True
        If ans = Windows.Forms.DialogResult.Yes Then
            ' Clearing before TaniSetting means no value typed in the old unit remains to be read
            ' in the new one.
            Clear_unit()
            Call TaniSetting()
            If msg = MSGSI Then
                tsmTaniTrans.Text = MSGCGS & "に切替"
                rdoKn.Tag = True
                rdoKgf.Tag = False
            ElseIf msg = MSGCGS Then
                tsmTaniTrans.Text = MSGSI & "に切替"
                rdoKn.Tag = False
                rdoKgf.Tag = True
            End If
        ElseIf ans = Windows.Forms.DialogResult.No Then
            If msg = MSGSI Then
                ' kN's Tag still False means CGS remains active, so the kgf radio is checked back
                ' to match the refused change.
                If Convert.ToBoolean(rdoKn.Tag) = False Then
                    rdoKgf.Checked = True
                End If
            ElseIf msg = MSGCGS Then
                ' Mirror case: kgf's Tag still False means SI remains active, so the kN radio is
                ' re-checked.
                If Convert.ToBoolean(rdoKgf.Tag) = False Then
                    rdoKn.Checked = True
                End If
            End If
        End If
        _FlagTaniChangeing = False
    End Sub
    '============================================================
    '   単位変換メニュー押下
    '============================================================
    Private Sub tsmTaniTrans_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmTaniTrans.Click
        ' The menu text names the unit it offers, e.g. 'SI単位系 [ kN ]に切替' while CGS is active, so
        ' the containment test picks the target. The radio is checked before the dialog, and a No
        ' answer makes TaniTrans_1 re-check the previous one. dlg keeps its default True here, so
        ' the dialog always appears.
        If tsmTaniTrans.Text.Contains(MSGSI) Then
            rdoKn.Checked = True
            rdoKgf.Checked = False
            Call TaniTrans_1(MSGSI)
        ElseIf tsmTaniTrans.Text.Contains(MSGCGS) Then
            rdoKgf.Checked = True
            rdoKn.Checked = False
            Call TaniTrans_1(MSGCGS)
        End If
    End Sub
    '============================================================
    '   設定値の読込
    '============================================================
    Private Sub LoadSetting()
        With My.Settings
            tsmAutoSaveSetting.Checked = .AutoSave
            tsmSankouRendou.Checked = .SankouchiRendou
            ' A saved tsmTaniTrans of True means SI was active; the Tags are restored here so the
            ' first radio click is compared against the restored unit.
            If .tsmTaniTrans = True Then
                tsmTaniTrans.Text = MSGCGS & "に切替"
                rdoKn.Checked = True
                rdoKn.Tag = True
                rdoKgf.Tag = False
            Else
                tsmTaniTrans.Text = MSGSI & "に切替"
                rdoKgf.Checked = True
                rdoKgf.Tag = True
                rdoKn.Tag = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Empties the inputs whose numbers depend on the unit system (q, qf, τ, σta, σsa, T1); all
    ''' other inputs keep their values.
    ''' </summary>
    Private Sub Clear_unit()
        txtq.Text = ""                'q
        txtqf.Text = ""           'qf
        txtτ.Text = ""           'τ
        txtσta.Text = ""           'σta
        txtσsa.Text = ""           'σsa
        txtT.Text = ""           'T1
    End Sub

#End Region

#Region "初期設定"

    Public Sub New()
        '' この呼び出しは(Windows フォーム デザイナで必要です)。
        InitializeComponent()
        ' The sleeve-pipe group starts disabled and only ChkAnka enables it. LoadSetting follows
        ' InitializeComponent because it sets control states.
        GrpAnka.Enabled = False
        LoadSetting()            '追加
        ' An empty ContextMenu replaces the combo boxes' default right-click edit menu, so
        ' right-clicking them shows nothing.
        cmbDoshitusu.ContextMenu = New ContextMenu
        cmbTsuchiKind.ContextMenu = New ContextMenu
    End Sub
    Private Sub ChkAnka_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAnka.CheckedChanged
        If ChkAnka.Checked = True Then
            GrpAnka.Enabled = True
        Else
            ' Unchecking empties the sleeve-pipe inputs, so they start blank if the box is checked
            ' again; ControlDataInput reads them only while the box is checked.
            GrpAnka.Enabled = False
            txtd.Text = ""  'd
            txtAnkaHonsu.Text = ""  'Nd
            txtτ.Text = ""           'τ
            txtσta.Text = ""           'σta
            txtσsa.Text = ""           'σsa
        End If
    End Sub

#End Region

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles tsmCalc.Click, btnEnd.Click, btnNext.Click, btnMenu.Click
        ' Dispatches on the sender's Tag, read late-bound under Option Strict Off. 0 returns to
        ' the owning form, 2 runs the calculation, and 3 returns to the owner's owner after
        ' confirmation. A Tag with no matching case does nothing.
        Select Case sender.tag
            '================================
            ' 前の画面へ
            '================================
            Case 0  '標準計算
                ' Needs Owner to be set; the owner is shown before this form hides and closes.
                Owner.Show()
                Call Me.Hide()
                Me.Close()
                '================================
                ' 次の画面へ
                '================================
            Case 2   '計算(さや管アリ)
                Dim AnkaFlg As Boolean
                If ChkAnka.Checked = True Then
                    AnkaFlg = True  'さや管チェックアリ
                Else
                    AnkaFlg = False 'さや管チェックナシ
                End If
                ' ControlNullCheck decides whether to go on. ControlDataInput then fills
                ' sKisakuCon_SI and sKisakuCon_CGS before the SI and CGS calculation calls, and
                ' both calculations run whichever unit is active.
                If ControlNullCheck(AnkaFlg) = True Then
                    '入力チェック


                    Call ControlDataInput(AnkaFlg)

                    Call KisakuConKeisanKekka_SI(AnkaFlg) 'SI単位計算
                    Call KisakuConKeisanKekka_CGS(AnkaFlg) 'CGS単位計算
                    '-------------------
                    '   開放形結果画面
                    '-------------------
                    Dim F As System.Windows.Forms.Form
                    ' Every form this form owns is closed before a new result form opens modally.
                    ' The active unit and AnkaFlg reach the result form through TaniKeiServe.
                    For Each F In Me.OwnedForms
                        F.Close()
                    Next
                    Dim newFrm As New FrmCalResult
                    If rdoKn.Checked = True Then
                        newFrm.TaniKeiServe(True, AnkaFlg)
                    Else
                        newFrm.TaniKeiServe(False, AnkaFlg)
                    End If
                    newFrm.ShowDialog()
                End If
            Case 3
                '################################
                '   メインシステムに戻る
                '################################
                If MSG_MainMenuRe() = Windows.Forms.DialogResult.Yes Then
                    ' Goes two levels up the owner chain, so both Owner and Owner.Owner must be
                    ' set.
                    Owner.Owner.Show()
                    Call Me.Hide()
                    Me.Close()
                End If
                '================================
        End Select

    End Sub

    ''' <summary>
    ''' Values typed in the active unit go straight into the matching structure and are converted
    ''' with TaniTrans for the other. CDec and CInt throw on blank or non-numeric text, so this
    ''' relies on ControlNullCheck having passed. dt.Rows also needs a wire selected, since a
    ''' SelectedIndex of -1 throws. Sleeve-pipe fields are written only when AnkaFlg is True;
    ''' otherwise the structures keep the values they held before.
    ''' </summary>
    Private Sub ControlDataInput(AnkaFlg As Boolean)

        If rdoKn.Checked = True Then
            ' SI is active: most SI fields are taken as typed, but γe and γc pass through
            ' TaniTrans with SiToCgs for the SI structure and go unconverted into the CGS
            ' structure.
            sKisakuCon_SI.GAE = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtγe.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)     'γe
            sKisakuCon_SI.GAC = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtγc.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)  'γc
            sKisakuCon_SI.Q = CDec(txtq.Text)            'q
            sKisakuCon_SI.SIT = CDec(txtθ.Text)            'θ
            sKisakuCon_SI.SF = CDec(txtF.Text)            'F
            sKisakuCon_SI.COD = cmbWire.SelectedIndex        'CODE
            sKisakuCon_SI.INFO = cmbWire.Text           'CODE
            sKisakuCon_SI.HON = CInt(txtWireHonsu.Text)        'ロープ本数
            sKisakuCon_SI.FD = CDec(txtFd.Text)            'Fd
            If AnkaFlg = True Then       'さや管ありの時のみ
                sKisakuCon_SI.AD = CDec(txtd.Text)          'Ｄ
                sKisakuCon_SI.HONA = CInt(txtAnkaHonsu.Text) 'Ｎd
                sKisakuCon_SI.TAU = CDec(txtτ.Text)         'τ
                sKisakuCon_SI.SIGT = CDec(txtσta.Text)          'σｔ
                sKisakuCon_SI.TOU = CDec(txtσsa.Text)           'σｓ
            End If
            sKisakuCon_SI.QF = CDec(txtqf.Text)           'qf
            sKisakuCon_SI.MYU = CDec(txtμ.Text)          'μ
            ' The break load and wire name come from the dt row for the selected wire, not from a
            ' text box.
            sKisakuCon_SI.T0 = CDec(dt.Rows(sKisakuCon_SI.COD)("切断荷重_SI"))        '切断荷重
            sKisakuCon_SI.Wire = CStr(dt.Rows(sKisakuCon_SI.COD)("合成種別名"))        'ワイヤー径Ø入力値 
            sKisakuCon_SI.T1 = CDec(txtT.Text)            'T1入力値
            sKisakuCon_SI.S1 = CDec(txtα.Text)           'α
            sKisakuCon_SI.B1 = CDec(txtB1.Text)          'B1
            sKisakuCon_SI.B2 = CDec(txtB2.Text)          'B2
            sKisakuCon_SI.T2 = CDec(txtSunT.Text)  'T2
            sKisakuCon_SI.H1 = CDec(txth1.Text)           'h1
            sKisakuCon_SI.H2 = CDec(txth2.Text)           'h2
            sKisakuCon_SI.HW = CDec(txtHw.Text)           'hw
            sKisakuCon_CGS.GAE = CDec(txtγe.Text)    'γe
            sKisakuCon_CGS.GAC = CDec(txtγc.Text)  'γc
            ' In the CGS copy, q, τ, σta, σsa, qf and T1 are converted with NToKgf. θ, F, the
            ' counts, μ, α, B1, B2, T2, h1, h2 and hw go into both structures unchanged.
            sKisakuCon_CGS.Q = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtq.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)            'q
            sKisakuCon_CGS.SIT = CDec(txtθ.Text)            'θ
            sKisakuCon_CGS.SF = CDec(txtF.Text)            'F
            sKisakuCon_CGS.COD = cmbWire.SelectedIndex        'CODE
            sKisakuCon_CGS.INFO = cmbWire.Text           'CODE
            sKisakuCon_CGS.HON = CInt(txtWireHonsu.Text)       'ロープ本数
            sKisakuCon_CGS.FD = CDec(txtFd.Text)            'Fd
            If AnkaFlg = True Then      'さや管ありの時のみ
                sKisakuCon_CGS.AD = CDec(txtd.Text)          'Ｄ
                sKisakuCon_CGS.HONA = CInt(txtAnkaHonsu.Text) 'Ｎd
                sKisakuCon_CGS.TAU = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtτ.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)         'τ
                sKisakuCon_CGS.SIGT = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtσta.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)         'σｔ
                sKisakuCon_CGS.TOU = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtσsa.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)         'σｓ
            End If
            sKisakuCon_CGS.MYU = CDec(txtμ.Text)          'μ
            sKisakuCon_CGS.QF = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtqf.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)           'qf
            ' The CGS break-load column is divided by 1000, so a table value of 5000 gives T0 = 5.
            ' The row index reuses the SI structure's COD, which came from the same SelectedIndex.
            sKisakuCon_CGS.T0 = CDec(dt.Rows(sKisakuCon_SI.COD)("切断荷重_CGS") / 1000.0)        '切断荷重
            sKisakuCon_CGS.Wire = CStr(dt.Rows(sKisakuCon_SI.COD)("合成種別名"))        'ワイヤー径Ø入力値 
            sKisakuCon_CGS.T1 = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtT.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKgf)           'T1入力値
            sKisakuCon_CGS.S1 = CDec(txtα.Text)          'α
            sKisakuCon_CGS.B1 = CDec(txtB1.Text)          'B1
            sKisakuCon_CGS.B2 = CDec(txtB2.Text)          'B2
            sKisakuCon_CGS.T2 = CDec(txtSunT.Text)  'T2
            sKisakuCon_CGS.H1 = CDec(txth1.Text)           'h1
            sKisakuCon_CGS.H2 = CDec(txth2.Text)           'h2
            sKisakuCon_CGS.HW = CDec(txtHw.Text)           'hw
        Else
            ' CGS is active: the CGS structure takes the inputs as typed and the SI structure
            ' receives converted values.
            sKisakuCon_CGS.GAE = CDec(txtγe.Text)      'γe
            sKisakuCon_CGS.GAC = CDec(txtγc.Text)      'γc
            sKisakuCon_CGS.Q = CDec(txtq.Text)        'q
            sKisakuCon_CGS.SIT = CDec(txtθ.Text)        'θ
            sKisakuCon_CGS.SF = CDec(txtF.Text)        'F
            sKisakuCon_CGS.COD = cmbWire.SelectedIndex    'CODE
            sKisakuCon_CGS.INFO = cmbWire.Text       'CODE
            sKisakuCon_CGS.HON = CInt(txtWireHonsu.Text)   'ロープ本数
            sKisakuCon_CGS.FD = CDec(txtFd.Text)        'Fd
            If AnkaFlg = True Then  'さや管ありの時のみ
                sKisakuCon_CGS.AD = CDec(txtd.Text)              'Ｄ
                sKisakuCon_CGS.HONA = CInt(txtAnkaHonsu.Text)     'Ｎd
                ' These three sleeve-pipe stresses are divided by 100 even in their own unit, so τ
                ' typed as 150 is stored as 1.5. The SI branch converts them with NToKgf instead.
                sKisakuCon_CGS.TAU = CDec(txtτ.Text) / 100
                sKisakuCon_CGS.SIGT = CDec(txtσta.Text) / 100
                sKisakuCon_CGS.TOU = CDec(txtσsa.Text) / 100
            End If
            sKisakuCon_CGS.MYU = CDec(txtμ.Text)         'μ
            sKisakuCon_CGS.QF = CDec(txtqf.Text)       'qf
            sKisakuCon_CGS.T0 = CDec(dt.Rows(sKisakuCon_CGS.COD)("切断荷重_CGS") / 1000.0)    '切断荷重
            sKisakuCon_CGS.Wire = CStr(dt.Rows(sKisakuCon_CGS.COD)("合成種別名")) 'ワイヤー径Ø入力値
            sKisakuCon_CGS.T1 = CDec(txtT.Text)        'T1入力値
            sKisakuCon_CGS.S1 = CDec(txtα.Text)       'α
            sKisakuCon_CGS.B1 = CDec(txtB1.Text)       'B1
            sKisakuCon_CGS.B2 = CDec(txtB2.Text)       'B2
            sKisakuCon_CGS.T2 = CDec(txtSunT.Text)    'T2
            sKisakuCon_CGS.H1 = CDec(txth1.Text)       'h1
            sKisakuCon_CGS.H2 = CDec(txth2.Text)       'h2
            sKisakuCon_CGS.HW = CDec(txtHw.Text)       'hw

            ' The SI copy converts γe, γc, q, qf and T1 with SiToCgs and a third argument of 1. θ,
            ' F, μ and the geometry inputs are copied as typed.
            sKisakuCon_SI.GAE = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtγe.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)     'γe
            sKisakuCon_SI.GAC = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtγc.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)  'γc
            sKisakuCon_SI.Q = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtq.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)                      'q
            sKisakuCon_SI.SIT = CDec(txtθ.Text)              'θ
            sKisakuCon_SI.SF = CDec(txtF.Text)              'F
            sKisakuCon_SI.COD = cmbWire.SelectedIndex    'CODE
            sKisakuCon_SI.INFO = cmbWire.Text       'CODE
            sKisakuCon_SI.HON = CInt(txtWireHonsu.Text)      'ロープ本数
            sKisakuCon_SI.FD = CDec(txtFd.Text)              'Fd
            If AnkaFlg = True Then      'さや管ありの時のみ
                sKisakuCon_SI.AD = CDec(txtd.Text)            'Ｄ
                sKisakuCon_SI.HONA = CInt(txtAnkaHonsu.Text)   'Ｎd
                ' The stresses use NToKn for the SI copy; τ is called without the third argument,
                ' while σta and σsa pass 1.
                sKisakuCon_SI.TAU = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtτ.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKn)                 'τ
                sKisakuCon_SI.SIGT = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtσta.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKn, 1)                'σｔ
                sKisakuCon_SI.TOU = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtσsa.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.NToKn, 1)           'σｓ
            End If
            sKisakuCon_SI.MYU = CDec(txtμ.Text)              'μ
            sKisakuCon_SI.QF = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtqf.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)                   'qf
            ' The SI break load is read unscaled from its column, unlike the CGS column, which is
            ' divided by 1000.
            sKisakuCon_SI.T0 = CDec(dt.Rows(sKisakuCon_SI.COD)("切断荷重_SI"))            '切断荷重
            sKisakuCon_SI.Wire = CStr(dt.Rows(sKisakuCon_SI.COD)("合成種別名"))            'ワイヤー径Ø入力値 
            sKisakuCon_SI.T1 = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(txtT.Text), Gslsn08.Sys.ConvertSn.TaniTrans_Type.SiToCgs, 1)            'T1入力値
            sKisakuCon_SI.S1 = CDec(txtα.Text)               'α
            sKisakuCon_SI.B1 = CDec(txtB1.Text)              'B1
            sKisakuCon_SI.B2 = CDec(txtB2.Text)              'B2
            sKisakuCon_SI.T2 = CDec(txtSunT.Text)            'T2
            sKisakuCon_SI.H1 = CDec(txth1.Text)              'h1
            sKisakuCon_SI.H2 = CDec(txth2.Text)              'h2
            sKisakuCon_SI.HW = CDec(txtHw.Text)              'hw
        End If

    End Sub


End Class
