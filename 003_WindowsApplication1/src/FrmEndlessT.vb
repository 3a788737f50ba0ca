' A top-level menu form that refuses to start unless FrmHsck.IstFrmHaspCheck is set, and otherwise
' opens the sub-tools as modal dialogs. Five buttons share one Click handler, which picks an
' action from the button's TabIndex. Three menu items share another handler, which picks an action
' from the item's Name. Closing by the user asks for confirmation first. Hovering over four of the
' buttons puts a description of that tool into rtxtMessage.
#Region "Imports"
Option Explicit On 

Imports gshsck
Imports Gslsn08
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports PLCMessage
#End Region

Public Class FrmEndlessT

#Region " コンストラクタ "
    ''' <summary>
    ''' InitializeComponent must run before the check, because Opacity and Icon act on the designed
    ''' form.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() の呼び出しの後で初期化を追加します。
        If FrmHsck.IstFrmHaspCheck Is Nothing Then
            ' Opacity 0 keeps the form from showing, and Environment.Exit then ends the process
            ' with code 1, so the rest of the constructor never runs in that case.
            Me.Opacity = 0
            System.Environment.Exit(1)
        End If

        '２重起動代入
        modComG.GComMainSet(Me)

        Me.Icon = My.Resources.Resources.icon
    End Sub
#End Region

    Private Sub FrmEndlessT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ウィンドウを中央表示
        FormControl.CenterPosition(Me)
    End Sub

    ''' <summary>
    ''' The action depends on TabIndex, not on which button was clicked, so changing the tab order
    ''' in the designer changes what each button does. Only the values 0, 1, 2, 3 and 6 do anything,
    ''' and any other index falls through silently. sender is late-bound as Object, so both TabIndex
    ''' and the comparisons are resolved at run time.
    ''' </summary>
    Private Sub MixedControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnKisaku.Click, btnPrint.Click, btnWire.Click, _
        btnShityuu.Click, btnEnd.Click

        Dim tabNo As Object = sender.TabIndex

        If tabNo = 0 Then
            Using wirekentou As New FrmWireRikakuKentouMenu
                ' The menu is hidden while the child dialog runs, and this handler does not show
                ' it again afterwards.
                Me.Hide()
                wirekentou.ShowDialog(Me)
            End Using
        ElseIf tabNo = 1 Then
            Dim saveFileNames() As String = Nothing
            ' An empty path means the folder choice was abandoned, so the handler returns with the
            ' menu still visible.
            Dim DirectP As String = FolderDataImport(1)
            '選択されたフォルダが「キャンセル」のフォルダならば
            If DirectP = "" Then
                Exit Sub
            End If
            ' The returned count decides the branch. saveFileNames starts as Nothing and is handed
            ' to the reference dialog only when the count is not zero.
            Dim iCnt As Integer = GetInsideFolderFilePass(DirectP, saveFileNames)
            If iCnt = 0 Then
                'ファイルがない場合はここに入る
                MessageBoxCust.Show("このフォルダには、キャリア索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                ' The menu is hidden only after the folder has been confirmed to contain files, so
                ' a failed import leaves it on screen.
                Me.Hide()
                Using shityu As New FrmShityuSasnsyo
                    shityu.sansyoShowDialog(saveFileNames, Me)
                End Using
            End If
        ElseIf tabNo = 2 Then
            Using kisaku As New FrmKisakuMenu
                Me.Hide()
                kisaku.ShowDialog(Me)
            End Using
        ElseIf tabNo = 3 Then
            '内部データの印刷すべき項目がわかるフラグをチェック
            If PINF_CheckPrintItem() = False Then
                S017EndlessT.MSG_ALLPRINT_NOTCALC()
                Exit Sub
            Else
                Using AllPrint As New FrmAllPrint
                    AllPrint.ShowDialog(Me)
                End Using
            End If
        ElseIf tabNo = 6 Then
            ' Close raises FormClosing with UserClosing, so this path also goes through the exit
            ' confirmation.
            Me.Close()
        End If
    End Sub

#Region "ツール／ファイルのメニュー"
    ''' <summary>
    ''' The action is picked by matching the control's Name string, so renaming a menu item in the
    ''' designer quietly disconnects it.
    ''' </summary>
    Private Sub StripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tsmVer.Click, tsmDataMent.Click, tsmExit.Click
        Select Case sender.Name
            Case "tsmExit"
                Me.Close()
            Case "tsmVer"
                Using About1 As New AboutBox1()
                    About1.ShowDialog(Me)
                End Using
            Case "tsmDataMent"
                Using WireMante As New DMWire.FrmWireMainte()
                    WireMante.ShowDialog(Me)
                End Using
        End Select
    End Sub

#End Region

#Region "画面を閉じる時"
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing
        Dim result As DialogResult
        ' Closes not started by the user skip the prompt entirely.
        If e.CloseReason <> CloseReason.UserClosing Then
            Return
        End If
        result = S017EndlessT.MSG_ProgramExit()
        If result = Windows.Forms.DialogResult.Yes Then
        ElseIf result = Windows.Forms.DialogResult.No Then
            ' Only a No answer cancels the close; any other result lets the form close.
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "メッセージ依存関数"
    '-----------------------------------------------------
    'メッセージに関数
    '-----------------------------------------------------
    Private Sub btnWire_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWire.MouseEnter
        ' Each MouseEnter handler replaces the whole message text rather than adding to it.
        rtxtMessage.Text = "  <<各項目の概要>>" & ControlChars.CrLf & _
                           "　ワイヤ及び隔離検討" & ControlChars.CrLf & ControlChars.CrLf & _
                           "　各ワイヤの強度検討、障害物との離隔検討" & ControlChars.CrLf & _
                           "  を行います。"
    End Sub

    Private Sub btnShityuu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShityuu.MouseEnter
        rtxtMessage.Text = "  <<各項目の概要>>" & ControlChars.CrLf & _
                           "　支柱の荷重計算" & ControlChars.CrLf & ControlChars.CrLf & _
                           "  「ワイヤ及び離隔検討」の入力・結果データを" & ControlChars.CrLf & _
                           "  もとに、支柱にかかる垂直荷重、水平縦荷重、" & ControlChars.CrLf & _
                           "  水平横荷重の計算を行います。"
    End Sub

    Private Sub btnKisaku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKisaku.MouseEnter
        rtxtMessage.Text = "  <<各項目の概要>>" & ControlChars.CrLf & _
                           "　軌索の引留め基礎" & ControlChars.CrLf & ControlChars.CrLf & _
                           "　軌索の引留め基礎用根枷丸太の引揚げ力、丸太の" & ControlChars.CrLf & _
                           "　強度検討、又は、コンクリートブロックの引揚げ力、" & ControlChars.CrLf & _
                           "　水平力の検討を行います。"
    End Sub

    Private Sub btnPrint_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.MouseEnter
        rtxtMessage.Text = "  <<各項目の概要>>" & ControlChars.CrLf & _
                           "　一括印刷" & ControlChars.CrLf & ControlChars.CrLf & _
                           "　入力したデータ、計算結果のデータのみ" & ControlChars.CrLf & _
                           "　出力を行います。" & ControlChars.CrLf & _
                           "　(計算が終了した項目のみ)"
    End Sub
#End Region
End Class
