' Menu form that branches into a new calculation, a calculation from saved data, or back to the
' form that owns it. Each forward choice hides this form, shows the next form as a modal dialog
' with this form as owner, and disposes that dialog when it returns. The back button shows Owner,
' so this form must have been shown with an owner. Hovering over the two forward buttons writes a
' description into the message box, and the title-bar close command ends the whole application
' instead of closing only this form.
Imports WindowsApplication1.dNihonGengo
Imports WindowsApplication1.bOrgParts
Imports WindowsApplication1.bDraw
Imports WindowsApplication1.bGishuPrint
Imports WindowsApplication1.bDimwin

Imports WindowsApplication1.PublicModule.ModuleMain
Imports WindowsApplication1.PublicModule.ModuleDimOfCarrier
Imports WindowsApplication1.PublicModule.ModuleSpan
Imports WindowsApplication1.PublicModule.modAllUtility
Imports WindowsApplication1.PublicModule.modOutputPrint
Imports Gslsn08
Imports Gslsn08.Win.Forms

Public Class FrmWireRikakuKentouMenu
    Const WM_CLOSE As Integer = &H10
    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_CLOSE As Integer = &HF060

    Private Sub FrmWireRikakuKentouMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.icon
        Sys.FormControl.CenterPosition(Me)
    End Sub

#Region " イベント "
    '新規以降CmdBtn以降クリック" 
    Private Sub MenuBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShinki.Click, btnTouroku.Click, btnPre.Click

        ' The button is picked by the late-bound Name property, so each name here must match a
        ' control in the Handles list.
        Select Case sender.Name
            Case "btnShinki" '新規
                Dim frmchild As New FrmWireSakuRikakuJoken
                Try
                    Me.Hide()
                    ''ワイヤ及び離隔データ作成
                    frmchild.showDialog_clear(Me, False)

                    ' Exit Sub still runs the Finally block, so the child is closed and then
                    ' disposed.
                    frmchild.Close()
                    Exit Sub
                Finally
                    If frmchild IsNot Nothing Then frmchild.Dispose()
                End Try

            Case "btnTouroku" '登録

                Dim FileNames() As String = Nothing
                Dim sSelectfolder As String
                Dim iFilecnt As Integer
                ' An empty result means no folder was chosen, and the menu stays visible without
                ' further action.
                sSelectfolder = modFileIO.FolderDataImport(1)

                If sSelectfolder <> "" Then
                    ' FileNames is filled through the argument, and the returned count decides
                    ' whether to continue.
                    iFilecnt = modFileIO.GetInsideFolderFilePass(sSelectfolder, FileNames)
                Else
                    Exit Sub
                End If

                ' With zero files, an error is shown and this menu stays visible.
                If iFilecnt = 0 Then
                    MessageBoxCust.Show("このフォルダには、キャリア索道の参照ファイルがありません。", _
                        "参照ファイルなし", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)

                    Exit Sub
                End If

                Dim frmchild As New FrmDataSansyo
                Try
                    ' Nothing here shows this form again after the dialog returns.
                    Me.Hide()
                    frmchild.showDialog(Me, FileNames)
                Finally
                    If frmchild IsNot Nothing Then frmchild.Dispose()
                End Try

            Case "btnPre" '前
                ' Owner must not be Nothing, or this line throws before the form closes.
                Owner.Show()
                Me.Close()
                Return
        End Select
    End Sub

    ''' <summary>
    ''' 最小化ボタン、最大化ボタンを表示しない場合に、タイトルバーの×も利用不可にする
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of WParam, so they are masked off before
                ' comparing with SC_CLOSE. Returning skips MyBase.WndProc, so the default close
                ' never runs.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    modComG.GComAppEnd()
                    Return
                End If

            ' WM_CLOSE is not handled here and falls through to the base handler.
            Case WM_CLOSE
        End Select

        MyBase.WndProc(m)

    End Sub

#End Region

#Region " メニューボタン上にカーソルを置いたときのメッセージ表示 "
    ''' <summary>
    ''' btnPre is not in this list, so hovering over it leaves the message unchanged.
    ''' </summary>
    Private Sub btnMsg_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShinki.MouseEnter, btnTouroku.MouseEnter
        Dim wButton As Button = CType(sender, Button)

        If wButton Is btnShinki Then '新規データ作成
            rtxtMessage.Text = "  <<ワイヤ及び離隔検討>>" & vbCrLf & vbCrLf & _
            "　新規データ作成" & vbCrLf & _
            "　新規計算をする場合に選択します。" & vbCrLf & _
            "　計算後計データを保存、レポートの印刷" & vbCrLf & _
            "　します。"

        ElseIf wButton Is btnTouroku Then '登録データ使用
            rtxtMessage.Text = "  <<ワイヤ及び離隔検討>>" & vbCrLf & vbCrLf & _
            "　登録データ使用" & vbCrLf & _
            "　以前計算して保存したデータを" & vbCrLf & _
              "  使用し計算します。" & vbCrLf & _
            "　計算後データ保存、レポートの印刷" & vbCrLf & _
              "  をします。"
        End If
    End Sub
#End Region

End Class
