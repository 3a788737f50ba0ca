''' <summary>
''' Shows a set of pass/fail checks: values computed elsewhere sit beside the input values that
''' limit them, and the form adds OK or Not OK verdicts and a required wire width. Both DataTables
''' come from the owning FrmMain. In each table, row 0 holds values in SI units and row 1 holds the
''' same quantities in CGS units, and the state of rdoTaniSI decides which row every method reads.
''' Load calls Setting first, then the checks, and any check that returns False disables printing. A
''' change to rdoTaniSI reruns the same methods for the other row without touching the print button.
''' Print opens a dialog and then FrmReport with the unit choice shown at that moment.
''' </summary>
Public Class FrmResult

    '自己のFormのインスタンス
    Private _IstFrmMain As FrmMain
    '単位 (SI単位系 -> True / CGS単位系 -> false)
    Private _Tani As Boolean

    '入力SQLデータを格納する
    Private _dtInput As DataTable
    ''' <summary>
    ''' Holds the computed values from the owner's DtCalcData. Every method here assumes it has at
    ''' least two rows, laid out like _dtInput.
    ''' </summary>
    Private _dtResult As DataTable

    Private _flagLoading As Boolean = False

    '******************************************
    'デフォルトコンストラクタ
    '******************************************
    Sub New(ByVal Tani As Boolean)

        ' デザイナー生成コード
        InitializeComponent()

        ' Read only in Setting, to pick which radio button starts checked. After that, the radio
        ' buttons alone decide which row and unit labels are used.
        _Tani = Tani
        _IstFrmMain = FrmMain.IstFrmMain

    End Sub

    ''' <summary>
    ''' The order matters: Setting must run first, because it assigns _dtInput and _dtResult, which
    ''' every check reads. Each check returns False only on a Not OK verdict, and nothing in this
    ''' form sets btnPrint.Enabled back to True. Any failure found at load therefore blocks printing
    ''' for the life of the form, even after the units are switched.
    ''' </summary>
    Private Sub FrmResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _flagLoading = True
        '表示(印刷)単位系のセッティング...
        Setting()
        '引揚耐力の検討
        If HikiageTairyokuKentou() = False Then
            ' A failure here does not stop the later checks from running, so every label is still
            ' filled in before the form appears.
            btnPrint.Enabled = False
        End If
        '根枷に働く応力度の検討
        If NegaOuryokudoKentou1() = False Then
            btnPrint.Enabled = False
        End If
        '根枷に働く応力度の検討
        If NegaOuryokudoKentou2() = False Then
            btnPrint.Enabled = False
        End If
        'ワイヤの巻付け巾の検討
        WireMakitsukekinKentou()
        '台付けワイヤの検討
        If DaitsukeWireKentou() = False Then
            btnPrint.Enabled = False
        End If
        _flagLoading = False
    End Sub

    '*****************************************************************************
    'プロシージャ名　:Setting
    '機能　　        :単位系のセッティング
    '出力　　        :なし　
    '*****************************************************************************
    Private Sub Setting()
        Icon = My.Resources.icon

        '配列 
        _dtInput = CType(Owner, FrmMain).DtInputData
        ' Owner must be a FrmMain and must be set before Load runs. CType throws
        ' InvalidCastException for any other form type, and an unset Owner gives Nothing, so
        ' reading DtCalcData would then throw NullReferenceException.
        _dtResult = CType(Owner, FrmMain).DtCalcData

        ' The tables are assigned before this line on purpose. Checking a radio button can raise
        ' rdoTaniSI.CheckedChanged, and that handler immediately runs every check against _dtInput
        ' and _dtResult.
        If _Tani = True Then        'SI
            rdoTaniSI.Checked = True
        ElseIf _Tani = False Then   'CGS
            rdoTaniCgs.Checked = True
        End If

        'フォームの位置を中央ヘ
        Cls.ClsMy.CenterPosition(Me)

    End Sub

    '*****************************************************************************
    'プロシージャ名　:HikiageTairyokuKentou
    '機能　　        :引揚耐力の検討
    '出力　　        :true / false　
    '*****************************************************************************
    Private Function HikiageTairyokuKentou() As Boolean

        '根枷の引揚耐力・根枷に加わる全荷重
        If rdoTaniSI.Checked = True Then
            ' Under SI, values come from row 0 and forces are labelled in kN. Each "@@" in the
            ' template is replaced with the cell's ToString text, so the label shows the stored
            ' value as it is, not the rounded value used in the comparison below.
            lblNegaHikiageTairyoku.Text = "根枷の引揚耐力    Ps  = @@ [kN]".Replace("@@", _dtResult.Rows(0)("根枷引揚耐力").ToString)
            lblNegaKajyuuT.Text = "根枷に加わる全荷重 T  = @@ [kN]".Replace("@@", _dtInput.Rows(0)("根枷に加わる全荷重T").ToString)
            lblHikiageHitsuyouAnzenritsu.Text = "引揚耐力必要安全率 sf = @@".Replace("@@", _dtInput.Rows(0)("引揚耐力の必要安全率sf").ToString)
            lblHikiageHasseiAnzenritsu.Text = "引揚耐力発生安全率    = @@".Replace("@@", _dtResult.Rows(0)("引揚発生安全率").ToString)

            ' Both tests pass the value through MyRound(..., 2, ...), so one branch always
            ' returns. The CType to Decimal throws if a cell holds DBNull.
            If System.Decimal.Compare(Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("引揚発生安全率"), Decimal), 2, False, ""), CType(_dtInput.Rows(0)("引揚耐力の必要安全率sf"), Decimal)) >= 0 Then
                ' OK
                lblHikiageAnzenritsuResult.Text = "∴ 引揚発生安全率 (= @@1 ) ≧ @@2".Replace("@@1", _dtResult.Rows(0)("引揚発生安全率").ToString).Replace("@@2", _dtInput.Rows(0)("引揚耐力の必要安全率sf").ToString)
                ' Decimal.Compare returns a negative number, zero or a positive number. A tie
                ' counts as OK. For example, if the rounded occurring factor is 3.00 and the
                ' required factor is 3, Compare returns 0 and this branch runs. With 2.95 against
                ' 3, it returns a negative number and the Not OK branch runs.
                With lblOK1
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                ' True leaves btnPrint as it is when called from Load. The CheckedChanged rerun
                ' ignores this value.
                Return True
            ElseIf System.Decimal.Compare(Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("引揚発生安全率"), Decimal), 2, False, ""), CType(_dtInput.Rows(0)("引揚耐力の必要安全率sf"), Decimal)) < 0 Then
                ' NG
                lblHikiageAnzenritsuResult.Text = "∴ 引揚発生安全率 (= @@1 ) < @@2".Replace("@@1", _dtResult.Rows(0)("引揚発生安全率").ToString).Replace("@@2", _dtInput.Rows(0)("引揚耐力の必要安全率sf").ToString)
                With lblOK1
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If

        ElseIf rdoTaniSI.Checked = False Then
            ' Under CGS, values come from row 1 and forces are labelled in kgf. The verdict logic
            ' is the same as in the SI branch.
            lblNegaHikiageTairyoku.Text = "根枷の引揚耐力    Ps  = @@ [kgf]".Replace("@@", _dtResult.Rows(1)("根枷引揚耐力").ToString)
            lblNegaKajyuuT.Text = "根枷に加わる全荷重 T  = @@ [kgf]".Replace("@@", _dtInput.Rows(1)("根枷に加わる全荷重T").ToString)
            lblHikiageHitsuyouAnzenritsu.Text = "引揚耐力必要安全率 sf = @@".Replace("@@", _dtInput.Rows(0)("引揚耐力の必要安全率sf").ToString)
            lblHikiageHasseiAnzenritsu.Text = "引揚耐力発生安全率    = @@".Replace("@@", _dtResult.Rows(1)("引揚発生安全率").ToString)

            If System.Decimal.Compare(Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("引揚発生安全率"), Decimal), 2, False, ""), CType(_dtInput.Rows(1)("引揚耐力の必要安全率sf"), Decimal)) >= 0 Then
                ' OK
                lblHikiageAnzenritsuResult.Text = "∴ 引揚発生安全率 (= @@1 ) ≧ @@2".Replace("@@1", _dtResult.Rows(1)("引揚発生安全率").ToString).Replace("@@2", _dtInput.Rows(1)("引揚耐力の必要安全率sf").ToString)
                With lblOK1
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("引揚発生安全率"), Decimal), 2, False, ""), CType(_dtInput.Rows(1)("引揚耐力の必要安全率sf"), Decimal)) < 0 Then
                ' NG
                lblHikiageAnzenritsuResult.Text = "∴ 引揚発生安全率 (= @@1 ) < @@2".Replace("@@1", _dtResult.Rows(1)("引揚発生安全率").ToString).Replace("@@2", _dtInput.Rows(1)("引揚耐力の必要安全率sf").ToString)
                With lblOK1
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If
        End If

    End Function

    '*****************************************************************************
    'プロシージャ名　:NegaOuryokudoKentou1
    '機能　　        :根枷に働く応力度の検討(1)
    '出力　　        :true / false　
    '*****************************************************************************
    Private Function NegaOuryokudoKentou1() As Boolean

        ' The occurring bending stress passes through Cls.ClsMy.MyRound with the argument 2 and is
        ' then compared with the allowable stress. The Compare arguments here are in the opposite
        ' order to the uplift check, so zero or more means allowable ≥ occurring.
        If rdoTaniSI.Checked = True Then
            '丸太の断面係数・許容曲げ応力度・発生曲げ応力度
            lblRaltaniaDanmenKeisuu.Text = "丸太の断面係数   Z  = @@ [cm³]".Replace("@@", _dtResult.Rows(0)("丸太断面係数").ToString)
            lblRaltaniaKyoyouMageOuryokudo.Text = "許容曲げ応力度 δm  = @@ [N/mm²]".Replace("@@", _dtInput.Rows(0)("丸太の許容曲げ応力度δm").ToString)
            lblRaltaniaHasseiMageOuryokudo.Text = "発生曲げ応力度 δm' = @@ [N/mm²]".Replace("@@", _dtResult.Rows(0)("発生曲応力度").ToString)

            ' Worked case: an allowable δm of 9 against a rounded occurring value of 8.50 makes
            ' Compare return a positive number, so the verdict is OK. The same δm against 9.20
            ' makes it return a negative number, so the verdict is Not OK and the method returns
            ' False.
            If System.Decimal.Compare(CType(_dtInput.Rows(0)("丸太の許容曲げ応力度δm"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("発生曲応力度"), Decimal), 2, False, "")) >= 0 Then
                    ' OK
                    lblMageOuryokudoResult.Text = "∴ 許容曲げ応力度δm (= @@1 ) ≧ 発生曲げ応力度δm' (= @@2 )".Replace("@@1", _dtInput.Rows(0)("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _dtResult.Rows(0)("発生曲応力度").ToString)
                    With lblOK2_1
                        .Text = "～ OK"
                        .ForeColor = Color.Black
                        .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                    End With
                    Return True
            ElseIf System.Decimal.Compare(CType(_dtInput.Rows(0)("丸太の許容曲げ応力度δm"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("発生曲応力度"), Decimal), 2, False, "")) < 0 Then
                    ' NG
                    lblMageOuryokudoResult.Text = "∴ 許容曲げ応力度δm (= @@1 ) < 発生曲げ応力度δm' (= @@2 )".Replace("@@1", _dtInput.Rows(0)("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _dtResult.Rows(0)("発生曲応力度").ToString)
                    With lblOK2_1
                        .Text = "～ Not OK"
                        .ForeColor = Color.Red
                        .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                    End With
                    Return False
            End If

        ElseIf rdoTaniSI.Checked = False Then
            '丸太の断面係数・許容曲げ応力度・発生曲げ応力度
            lblRaltaniaDanmenKeisuu.Text = "丸太の断面係数   Z  = @@ [cm³]".Replace("@@", _dtResult.Rows(1)("丸太断面係数").ToString)
            ' The section modulus Z is labelled cm³ under both unit systems; only the stress
            ' labels switch from N/mm² to kgf/cm².
            lblRaltaniaKyoyouMageOuryokudo.Text = "許容曲げ応力度 δm  = @@ [kgf/cm²]".Replace("@@", _dtInput.Rows(1)("丸太の許容曲げ応力度δm").ToString)
            lblRaltaniaHasseiMageOuryokudo.Text = "発生曲げ応力度 δm' = @@ [kgf/cm²]".Replace("@@", _dtResult.Rows(1)("発生曲応力度").ToString)

            If System.Decimal.Compare(CType(_dtInput.Rows(1)("丸太の許容曲げ応力度δm"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("発生曲応力度"), Decimal), 2, False, "")) >= 0 Then
                ' OK
                lblMageOuryokudoResult.Text = "∴ 許容曲げ応力度δm (= @@1 ) ≧ 発生曲げ応力度δm' (= @@2 )".Replace("@@1", _dtInput.Rows(1)("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _dtResult.Rows(1)("発生曲応力度").ToString)
                With lblOK2_1
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(CType(_dtInput.Rows(1)("丸太の許容曲げ応力度δm"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("発生曲応力度"), Decimal), 2, False, "")) < 0 Then
                ' NG
                lblMageOuryokudoResult.Text = "∴ 許容曲げ応力度δm (= @@1 ) < 発生曲げ応力度δm' (= @@2 )".Replace("@@1", _dtInput.Rows(1)("丸太の許容曲げ応力度δm").ToString).Replace("@@2", _dtResult.Rows(1)("発生曲応力度").ToString)
                With lblOK2_1
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If

        End If

    End Function

    '*****************************************************************************
    'プロシージャ名　:NegaOuryokudoKentou2
    '機能　　        :根枷に働く応力度の検討(2)
    '出力　　        :true / false　
    '*****************************************************************************
    Private Function NegaOuryokudoKentou2() As Boolean
        '丸太の断面積・許容せん断応力度・発生せん断応力度
        If rdoTaniSI.Checked = True Then
            ' The shear check follows the same pattern as the bending check. The section area is
            ' labelled cm² in both unit systems, while the stresses switch between N/mm² and
            ' kgf/cm².
            lblRaltaniaDanmenseki.Text = "丸 太 の 断 面 積  A  = @@ [cm²]".Replace("@@", _dtResult.Rows(0)("丸太断面積").ToString)
            lblRaltaniaKyoyouSendanOuryokudo.Text = "許容せん断応力度 δs  = @@ [N/mm²]".Replace("@@", _dtInput.Rows(0)("丸太の許容せん断応力度δs").ToString)
            lblRaltaniaHasseiSendanOuryokudo.Text = "発生せん断応力度 δs' = @@ [N/mm²]".Replace("@@", _dtResult.Rows(0)("発生せん断応力度").ToString)

            ' Allowable shear stress comes first in the Compare call, so zero or more means
            ' allowable ≥ occurring and the check passes. Only the occurring value goes through
            ' MyRound.
            If System.Decimal.Compare(CType(_dtInput.Rows(0)("丸太の許容せん断応力度δs"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("発生せん断応力度"), Decimal), 2, False, "")) >= 0 Then
                ' OK
                lblSendanOuryokudoResult.Text = "∴ 許容せん断応力度 δs (= @@1 ) ≧ 発生せん断応力度 δs' (= @@2 )".Replace("@@1", _dtInput.Rows(0)("丸太の許容せん断応力度δs").ToString).Replace("@@2", _dtResult.Rows(0)("発生せん断応力度").ToString)
                With lblOK2_2
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(CType(_dtInput.Rows(0)("丸太の許容せん断応力度δs"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(0)("発生せん断応力度"), Decimal), 2, False, "")) < 0 Then
                ' NG
                lblSendanOuryokudoResult.Text = "∴ 許容せん断応力度 δs (= @@1 ) < 発生せん断応力度 δs' (= @@2 )".Replace("@@1", _dtInput.Rows(0)("丸太の許容せん断応力度δs").ToString).Replace("@@2", _dtResult.Rows(0)("発生せん断応力度").ToString)
                With lblOK2_2
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If

        ElseIf rdoTaniSI.Checked = False Then
            lblRaltaniaDanmenseki.Text = "丸 太 の 断 面 積  A  = @@ [cm²]".Replace("@@", _dtResult.Rows(1)("丸太断面積").ToString)
            lblRaltaniaKyoyouSendanOuryokudo.Text = "許容せん断応力度 δs  = @@ [kgf/cm²]".Replace("@@", _dtInput.Rows(1)("丸太の許容せん断応力度δs").ToString)
            lblRaltaniaHasseiSendanOuryokudo.Text = "発生せん断応力度 δs' = @@ [kgf/cm²]".Replace("@@", _dtResult.Rows(1)("発生せん断応力度").ToString)

            If System.Decimal.Compare(CType(_dtInput.Rows(1)("丸太の許容せん断応力度δs"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("発生せん断応力度"), Decimal), 2, False, "")) >= 0 Then
                ' OK
                lblSendanOuryokudoResult.Text = "∴ 許容せん断応力度 δs (= @@1 ) ≧ 発生せん断応力度 δs' (= @@2 )".Replace("@@1", _dtInput.Rows(1)("丸太の許容せん断応力度δs").ToString).Replace("@@2", _dtResult.Rows(1)("発生せん断応力度").ToString)
                With lblOK2_2
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(CType(_dtInput.Rows(1)("丸太の許容せん断応力度δs"), Decimal), _
                Cls.ClsMy.MyRound(CType(_dtResult.Rows(1)("発生せん断応力度"), Decimal), 2, False, "")) < 0 Then
                ' NG
                lblSendanOuryokudoResult.Text = "∴ 許容せん断応力度 δs (= @@1 ) < 発生せん断応力度 δs' (= @@2 )".Replace("@@1", _dtInput.Rows(1)("丸太の許容せん断応力度δs").ToString).Replace("@@2", _dtResult.Rows(1)("発生せん断応力度").ToString)
                With lblOK2_2
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If

        End If

    End Function

    '*****************************************************************************
    'プロシージャ名　:WireMakitsukekinKentou
    '機能　　        :ワイヤの巻付け巾の検討
    '出力　　        :なし　
    '*****************************************************************************
    Private Sub WireMakitsukekinKentou()

        ' Only displays values and gives no verdict, so the required width can never disable
        ' printing. The width is labelled cm in both unit systems, and the same cell fills both
        ' the value label and the concluding sentence.
        If rdoTaniSI.Checked = True Then
            lblRaltaniaKyoyouShiatsuOuryokudo.Text = "丸太の許容支圧応力度 δb = @@ [N/mm²]".Replace("@@", _dtInput.Rows(0)("丸太の許容支圧応力度δb").ToString)
            lblHitsuyoumakitsukekin.Text = "必 要 巻 付 け 巾     bs = @@ [cm]".Replace("@@", _dtResult.Rows(0)("必要巻付け巾").ToString)
            lblWireMakitsukekinResult.Text = "∴ ワイヤの巻付け巾は @@[cm] 以上で施工する。".Replace("@@", _dtResult.Rows(0)("必要巻付け巾").ToString)

        ElseIf rdoTaniSI.Checked = False Then
            lblRaltaniaKyoyouShiatsuOuryokudo.Text = "丸太の許容支圧応力度 δb = @@ [kgf/cm²]".Replace("@@", _dtInput.Rows(1)("丸太の許容支圧応力度δb").ToString)
            lblHitsuyoumakitsukekin.Text = "必 要 巻 付 け 巾     bs = @@ [cm]".Replace("@@", _dtResult.Rows(1)("必要巻付け巾").ToString)
            lblWireMakitsukekinResult.Text = "∴ ワイヤの巻付け巾は @@[cm] 以上で施工する。".Replace("@@", _dtResult.Rows(1)("必要巻付け巾").ToString)

        End If

    End Sub

    '*****************************************************************************
    'プロシージャ名　:DaitsukeWireKentou
    '機能　　        :台付けワイヤの検討
    '出力　　        :true / false　
    '*****************************************************************************
    Private Function DaitsukeWireKentou() As Boolean
        Dim frm As FrmMain = CType(Owner, FrmMain)

        ' Set before the unit branch and always read from row 0, so this label does not change
        ' when the units are switched.
        lblDaitsukeWireHitsuyouAnzenritsu.Text = "台付けワイヤの必要安全率 Fd = @@".Replace("@@", _dtInput.Rows(0)("台付ワイヤの必要安全率Fd").ToString)
        ' The wire type cell is turned into a row index with CInt, which rounds a fractional value
        ' to the nearest whole number. For example, a stored 2 selects DtWireData.Rows(2), and the
        ' "完全種別名" text of that row becomes the wire rope name shown here. An index past the last
        ' row throws.
        lblShiyouWireRope.Text = Cls.ClsIO.DtWireData.Rows(CInt(_dtInput.Rows(0)("ワイヤ種類")))("完全種別名").ToString

        If rdoTaniSI.Checked = True Then
            lblDaitsukeWireHasseiAnzenritsu.Text = "台付けワイヤの安全率    sfd = @@".Replace("@@", _dtResult.Rows(0)("台付ワイヤ発生安全率").ToString)
            ' Unlike the other checks, neither value is rounded before this comparison. A stored
            ' occurring factor of 4.996 against a required 5 makes Compare return a negative
            ' number, so the verdict is Not OK, and the label shows 4.996.
            If System.Decimal.Compare(CType(_dtResult.Rows(0)("台付ワイヤ発生安全率"), Decimal), _
                CType(_dtInput.Rows(0)("台付ワイヤの必要安全率Fd"), Decimal)) >= 0 Then
                ' OK
                lblDaitsukeWireResult.Text = "∴ 台付けワイヤの発生安全率 sfd (= @@1 ) ≧ 台付けワイヤの必要安全率 Fd (= @@2 )".Replace("@@1", _dtResult.Rows(0)("台付ワイヤ発生安全率").ToString).Replace("@@2", _dtInput.Rows(0)("台付ワイヤの必要安全率Fd").ToString)
                With lblOK3
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(CType(_dtResult.Rows(0)("台付ワイヤ発生安全率"), Decimal), _
                CType(_dtInput.Rows(0)("台付ワイヤの必要安全率Fd"), Decimal)) < 0 Then
                ' NG
                lblDaitsukeWireResult.Text = "∴ 台付けワイヤの発生安全率 sfd (= @@1 ) < 台付けワイヤの必要安全率 Fd (= @@2 )".Replace("@@1", _dtResult.Rows(0)("台付ワイヤ発生安全率").ToString).Replace("@@2", _dtInput.Rows(0)("台付ワイヤの必要安全率Fd").ToString)
                With lblOK3
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If

        ElseIf rdoTaniSI.Checked = False Then
            lblDaitsukeWireHasseiAnzenritsu.Text = "台付けワイヤの安全率    sfd = @@".Replace("@@", _dtResult.Rows(1)("台付ワイヤ発生安全率").ToString)

            If System.Decimal.Compare(CType(_dtResult.Rows(1)("台付ワイヤ発生安全率"), Decimal), _
                CType(_dtInput.Rows(1)("台付ワイヤの必要安全率Fd"), Decimal)) >= 0 Then
                ' OK
                lblDaitsukeWireResult.Text = "∴ 台付けワイヤの発生安全率 sfd (= @@1 ) ≧ 台付けワイヤの必要安全率 Fd (= @@2 )".Replace("@@1", _dtResult.Rows(1)("台付ワイヤ発生安全率").ToString).Replace("@@2", _dtInput.Rows(1)("台付ワイヤの必要安全率Fd").ToString)
                With lblOK3
                    .Text = "～ OK"
                    .ForeColor = Color.Black
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return True
            ElseIf System.Decimal.Compare(CType(_dtResult.Rows(1)("台付ワイヤ発生安全率"), Decimal), _
                CType(_dtInput.Rows(1)("台付ワイヤの必要安全率Fd"), Decimal)) < 0 Then
                ' NG
                lblDaitsukeWireResult.Text = "∴ 台付けワイヤの発生安全率 sfd (= @@1 ) < 台付けワイヤの必要安全率 Fd (= @@2 )".Replace("@@1", _dtResult.Rows(1)("台付ワイヤ発生安全率").ToString).Replace("@@2", _dtInput.Rows(1)("台付ワイヤの必要安全率Fd").ToString)
                With lblOK3
                    .Text = "～ Not OK"
                    .ForeColor = Color.Red
                    .Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
                End With
                Return False
            End If
        End If

    End Function

    '*****************************************************************************
    'プロシージャ名　:btnClose_Click
    '機能　　        :イベントプロシージャ[ 閉じるボタン ]
    '出力　　        :なし
    '*****************************************************************************
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close only closes this result form. The tables stay owned by FrmMain and are not
        ' modified here.
        Close()
    End Sub

    '*****************************************************************************
    'プロシージャ名　:btnPrint_Click
    '機能　　        :イベントプロシージャ[ 印刷ボタン ]
    '出力　　        :なし
    '*****************************************************************************
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click

        ' Using disposes the dialog when the block ends. Its Chusyaku value is read inside the
        ' block, before that disposal.
        Using dlg As New Cls.dlgTyuusyaku
            Dim result As DialogResult
            result = dlg.ShowDialog(Me)

            ' Any result other than OK, such as closing the dialog with Cancel, ends the click
            ' without creating a report.
            If result = DialogResult.OK Then

                ' The report gets the radio button's current state rather than _Tani, so it prints
                ' in whichever unit system is on screen when Print is pressed. It also gets the
                ' text collected by the dialog.
                Dim frm As New FrmReport(rdoTaniSI.Checked, dlg.Chusyaku)
                Try
                    frm.ShowInTaskbar = False
                    ' ShowDialog makes the report modal to the application. With ShowInTaskbar set
                    ' to False, only this form's taskbar entry stays visible while the report is
                    ' open.
                    frm.ShowDialog()
                Catch ex As Exception
                    frm.Dispose()
                End Try
            End If
        End Using

    End Sub

    '********************************************************************************
    ' ラジオボタンのプロシージャ
    '********************************************************************************
    Private Sub rdoTaniSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTaniSI.CheckedChanged
        '引揚耐力の検討
        HikiageTairyokuKentou()
        '根枷に働く応力度の検討
        NegaOuryokudoKentou1()
        '根枷に働く応力度の検討
        NegaOuryokudoKentou2()
        'ワイヤの巻付け巾の検討
        WireMakitsukekinKentou()
        '台付けワイヤの検討
        DaitsukeWireKentou()

    End Sub

End Class
