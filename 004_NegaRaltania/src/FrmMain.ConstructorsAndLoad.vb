' Builds and starts the main form. Either constructor records the new form in the shared
' _IstFrmMain; the Boolean one also marks the form as linked and stores the exit-message flag. On
' Load the form checks the wire database file, imports the wire data into _dtWire, and then runs
' its setup routines in a fixed order while FlagLoad is True. Setting applies the saved unit
' system, the window position, the IME mode and the text limits. The table properties hand out
' copies, so callers cannot change the form's own tables.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents txtHikiageYuukouKakudo As System.Windows.Forms.TextBox
    Private WithEvents txtTaniJyuuryou As System.Windows.Forms.TextBox
    Private WithEvents cmbDaitsukeWireHonsuu As System.Windows.Forms.ComboBox
    Protected WithEvents rdoTaniCgs As System.Windows.Forms.RadioButton
    Protected WithEvents rdoTaniSI As System.Windows.Forms.RadioButton
    Protected WithEvents msp As System.Windows.Forms.MenuStrip
    Protected WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents btnAutoInput As System.Windows.Forms.Button
    Protected WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Protected WithEvents txtNegaKajyuu As System.Windows.Forms.TextBox

#Region "変数定義"

    ''' <summary>
    ''' True unless the form is built with New(exitMsg), which overwrites it with the caller's
    ''' value.
    ''' </summary>
    Private _exitMsg As Boolean = True
    Private _dtInputData As New DataTable
    Private _dtCalcData As New DataTable
    ''' <summary>
    ''' Starts empty and is replaced in Load by the table ClsIO.DtWireData holds after
    ''' ImportsDtWireData.
    ''' </summary>
    Private _dtWire As New DataTable

#End Region
#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
        _IstFrmMain = Me
    End Sub

    Public Sub New(ByVal exitMsg As Boolean)
        InitializeComponent()
        '１回だけインスタンスの生成する
        _IstFrmMain = Me

        '他のプログラムと連動中 上書き ※true→連動
        _sakudouRendou = True
        Me._exitMsg = exitMsg
    End Sub

#End Region
#Region "プロパティ "
    ''' <summary>
    ''' Returns the FrmMain constructed most recently, because both constructors overwrite
    ''' _IstFrmMain.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmMain() As FrmMain
        Get
            Return _IstFrmMain
        End Get
    End Property

    Public ReadOnly Property SakudouRendou As Boolean
        Get
            Return _sakudouRendou
        End Get
    End Property

    ''' <summary>
    ''' Copy returns a new DataTable with the same structure and rows, so a caller's edits never
    ''' reach _dtInputData; each read makes a fresh copy.
    ''' </summary>
    Public ReadOnly Property DtInputData() As DataTable
        Get
            Return _dtInputData.Copy
        End Get
    End Property

    Public ReadOnly Property DtCalcData() As DataTable
        Get
            Return _dtCalcData.Copy
        End Get
    End Property

    ''' <summary>
    ''' Set True at the start of FrmMain_Load and back to False at its end, so it is True while the
    ''' startup routines run.
    ''' </summary>
    Private Property FlagLoad As Boolean

    Public Property SetTsmJibanSyogenEnable() As Boolean
        Get
            Return tsmJibanSyogen.Enabled
        End Get
        Set(ByVal value As Boolean)
            tsmJibanSyogen.Enabled = value
        End Set
    End Property

    Public Property SetTsmMokuzaiSyogenEnable() As Boolean
        Get
            Return tsmMokuzaiSyogen.Enabled
        End Get
        Set(ByVal value As Boolean)
            tsmMokuzaiSyogen.Enabled = value
        End Set
    End Property

    Public Property SetTsmTaniTransCalsEnable() As Boolean
        Get
            Return tsmTaniTransCalc.Enabled
        End Get
        Set(ByVal value As Boolean)
            tsmTaniTransCalc.Enabled = value
        End Set
    End Property

#End Region
#Region "起動時"

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Loadフラグの設定
        FlagLoad = True

        ' When FileIsNotFound returns False for the wire file in PLCDataDirPath, calculation and
        ' wire maintenance are disabled on both the button and the menus.
        If Cls.ClsIO.FileIsNotFound(Cls.ClsIO.PLCDataDirPath, Cls.ClsIO.WireMdbName) = False Then
            btnCalc.Enabled = False
            tsmCalc.Enabled = False
            tsmWireMainte.Enabled = False
        End If

        ' The import must run before DtWireData is read; otherwise _dtWire would take whatever
        ' table ClsIO held before.
        Cls.ClsIO.ImportsDtWireData()
        _dtWire = Cls.ClsIO.DtWireData

        '前回呼出の設定
        OpenSetting()
        '尼ケ崎本数制御(尼ケ崎用初期設定)
        NegaHonsuu()
        '交差ワイヤー系統制御
        ShisenWireSettings()
        '添継ワイヤー関連の初期設定
        DaitsukeWireSettings()
        Me.Setting()
        '添継種類の制御
        TsutiSyuruiSetting()
        '丸太種類の制御
        RaltaniaSyubetsuSetting()

        'Loadフラグの設定
        FlagLoad = False
    End Sub

#Region "初期設定"

    Private Sub Setting()

        ' TaniTransTemp is Boolean, so exactly one branch runs. Each radio button's Tag records
        ' which unit system is current and is True only on the checked one.
        If My.Settings.TaniTransTemp = True Then
            rdoTaniSI.Checked = True
            rdoTaniSI.Tag = True
            rdoTaniCgs.Tag = False
        ElseIf My.Settings.TaniTransTemp = False Then
            rdoTaniCgs.Checked = True
            rdoTaniSI.Tag = False
            rdoTaniCgs.Tag = True
        End If

        'キーを押したイベントの壱福音
        Me.KeyPreview = True
        '＊＊フォームの設定＊＊
        Me.Icon = My.Resources.icon

        ' スタートアップの位置が初期設定と同じ場合は真
        If Cls.ClsMy.FormMainLocation(False) = Cls.ClsMy.FormMainLocation(True) Then
            ' If the saved location still equals the default location, the form is centered rather
            ' than placed at that default point.
            Cls.ClsMy.CenterPosition(Me)
        Else
            Me.Location = Cls.ClsMy.FormMainLocation(False)
        End If

        'IMEモードを設定　半角英数 
        Dim ctl As Control
        ' Only top-level text boxes and those directly inside a GroupBox get the IME disabled;
        ' text boxes in other containers, or nested deeper, keep their mode.
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Then
                ctl.ImeMode = Windows.Forms.ImeMode.Disable
            ElseIf TypeOf ctl Is GroupBox Then
                Dim childCtl As Control
                For Each childCtl In ctl.Controls
                    If TypeOf childCtl Is TextBox Then
                        childCtl.ImeMode = Windows.Forms.ImeMode.Disable
                    End If
                Next
            End If
        Next

        '文字数制限
        Call TextBoxSetLength()
        'ワイヤーの追加
        AddWire()

        '＊＊その他＊＊
        cmbRaltaniaSyubetsu.MaxLength = 15

        '単位設定
        If My.Settings.TaniTransTemp = True Then
            ' Same test as above, so the label passed to TaniTrans matches the radio button that
            ' was just checked.
            TaniTrans("SI単位系 [ kN ]", False)
        ElseIf My.Settings.TaniTransTemp = False Then
            TaniTrans("CGS単位系 [ kgf ]", False)
        End If

    End Sub

#End Region
#Region "添継種類の制御"

    Private Sub TsutiSyuruiSetting()
        ' Items are appended without clearing, so the list stays correct only if this runs once,
        ' as it does from Load.
        With cmbTsutiSyurui
            ' The blank first entry stands for no choice, and SelectedIndex 0 starts on it.
            .Items.Add("")
            .Items.Add("甲")
            .Items.Add("乙")
            .Items.Add("丙")
            ' DropDownList limits the choice to these four entries, and MaxDropDownItems 4 shows
            ' them all without scrolling.
            .DropDownStyle = ComboBoxStyle.DropDownList
            .MaxDropDownItems = 4
            .SelectedIndex = 0
        End With
    End Sub

#End Region

#End Region

End Class
