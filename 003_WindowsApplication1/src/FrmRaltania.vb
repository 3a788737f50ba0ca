' Drives the form for this calculation. It adds two Help menu items to the menu inherited from
' FrmMain and sends every button and both items through one click handler. It also decides whether
' closing this window ends the whole program. The m_appEnd flag is the shared state: it starts
' True, so a close from FormClosing hands off to GComAppEnd. Only the main-menu and previous
' buttons clear it before calling Close. Opening the reference window disables the Help item at
' index 2, and sansyoEnd turns it back on.
Imports NegaRaltania
Imports DgrsCls
Imports Gslsn08.Win.Forms
Public Class FrmRaltania
    Inherits FrmMain
    Private m_unitType As Integer '単位系の保持
    ''' <summary>
    ''' True means a close of this form is handled as closing the application; btnMenu and btnPre
    ''' set it False first, so their own Close drops only this form.
    ''' </summary>
    Private m_appEnd As Boolean = True
    '****************************************
    '   定数定義
    '****************************************
    Const WM_CLOSE As Int32 = &H10
    Const WM_SYSCOMMAND As Int32 = &H112
    Const SC_CLOSE As Int32 = &HF060

    '   コンストラクタ
    Public Sub New()
        MyBase.new(False)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.CenterToScreen()

        Me.Icon = My.Resources.icon

        '----------------------------------
        '   ヘルプ（根枷に加わる全荷重Ｔ参照）
        '----------------------------------
        Dim tsmOpenTer As New ToolStripMenuItem
        ' btnMenu_Click matches on the item's Name, not on the object, so the name "tsmSansyo"
        ' must stay as written.
        With tsmOpenTer
            .Name = "tsmSansyo"
            .Size = New System.Drawing.Size(161, 22)
            .Text = "根枷に加わる全荷重Ｔ参照"
            AddHandler .Click, AddressOf btnMenu_Click
        End With
        ヘルプHToolStripMenuItem.DropDownItems.Insert(2, tsmOpenTer)

        ' The inherited version item is hidden rather than removed, and a replacement that opens
        ' AboutBox1 takes its role. The replacement is inserted at index 4 after the first insert,
        ' so the reference item stays at index 2, where startKajuSan and sansyoEnd look for it.
        tsmVersion.Visible = False

        Dim tsmVersionMaru As New ToolStripMenuItem
        With tsmVersionMaru
            .Name = "tsmVersionMaru"
            .Size = New System.Drawing.Size(161, 22)
            .Text = "バージョン情報(&A)..."
            AddHandler .Click, AddressOf btnMenu_Click
        End With
        ヘルプHToolStripMenuItem.DropDownItems.Insert(4, tsmVersionMaru)

    End Sub

    '****************************************
    '   読み込み（FrmMain_Load の後）
    '   Wire.mdb が無い場合は FrmMain の計算ボタンと同じく「計算」を使用不可にする
    '****************************************
    Private Sub FrmRaltania_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        btnKeisan.Enabled = IO.File.Exists(Cls.ClsIO.WireMdbPath)
    End Sub

    '****************************************
    '   全てのボタン処理
    '****************************************
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnMenu.Click, btnKeisan.Click, btnPre.Click

        ' Dispatch is late-bound on the sender's Name, so the buttons and the added menu items
        ' share this handler; a sender with any other name does nothing.
        Select Case sender.Name
            Case "btnMenu"
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then

                    ' Cleared before Close so FormClosing lets this form go instead of ending the
                    ' program; on Yes, GComMainShow has already shown the main form.
                    m_appEnd = False
                    Me.Close()
                End If

            Case "btnKeisan"
                calc()

            Case "btnPre"
                m_appEnd = False
                ' Owner must have been set by whatever opened this form; it is shown before Close
                ' so that a visible window remains.
                Me.Owner.Show()
                Me.Close()

            Case "tsmSansyo"
                Me.startKajuSan()
            Case "tsmVersionMaru"
                Using dlg As New AboutBox1
                    dlg.ShowDialog(Me)
                End Using
        End Select

    End Sub

    '****************************************
    '   根枷に加わる全荷重Ｔ参照処理
    '****************************************
    Private Sub startKajuSan()
        Dim outFiles() As String = Nothing
        Dim selectFolder As String = FolderDataImport(1)

        ' An empty folder result ends here without any message.
        If selectFolder = "" Then
            Exit Sub
        End If
        '       選択フォルダ内のファイル一覧を渡す.
        Dim st As Integer = GetInsideFolderFilePass(selectFolder, outFiles)

        If st = 0 Then
            '選択フォルダ内にファイルがありません
            MessageBoxCust.Show("このフォルダには、キャリア索道の参照ファイルがありません。", _
                    "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Stays 0, the CGS value, when neither radio button is checked.
        Dim unitType As Integer
        If rdoTaniCgs.Checked Then
            unitType = 0
        ElseIf rdoTaniSI.Checked Then
            unitType = 1
        End If

        Dim kajuSansyo As New FrmMaruSansyo(outFiles)
        kajuSansyo.show(Me, unitType)
        ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = False

    End Sub

    '****************************************
    '   ヘルプ（根枷に加わる全荷重Ｔ参照）
    '   Enable復帰
    '****************************************
    Friend Sub sansyoEnd()
        ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = True
    End Sub

    Private Sub txtNegaKajyuu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNegaKajyuu.Enter
        ' The hint is appended on every entry, so the message box grows by these lines each time
        ' the field gains focus.
        rtxtMessage.Text = rtxtMessage.Text & Environment.NewLine _
         & "  ワイヤ及び離隔検討結果の張力を【ヘルプ】→" & Environment.NewLine _
         & "  【根枷に加わる全荷重Ｔ参照】から参照できます。"
    End Sub

    '****************************************
    '   WndProc (override)
    '      プロセス制御
    '   param  : ref m:Message
    '****************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND   '印刷プレビュー右上クリック
                ' The system uses the low four bits of the SC_ code, so they are masked off before
                ' the comparison with SC_CLOSE.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    ' Returning without MyBase.WndProc stops the window from closing by itself;
                    ' GComAppEnd asks through the main form instead.
                    GComAppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select
        MyBase.WndProc(m)
    End Sub

    Private Sub FrmRaltania_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is set only after GComAppEnd returns, which happens when the main form was not
        ' disposed; if the user confirmed the exit, GComAppEnd has already ended the process.
        If m_appEnd Then  '根枷基本・コンクリート以外が閉じられた時メイン終了
            GComAppEnd()
            e.Cancel = True
        End If
    End Sub

End Class
