' Menu form that sends the user back to the owner form or on to one of two calculation screens,
' and shows a short description of each calculation button on hover. Each child screen is opened
' modally with this form as its owner. The menu is hidden while the child runs and is disposed of
' afterwards. The title-bar close command is intercepted so that it shuts down the application
' instead of closing only this menu.
Imports Gslsn08.Sys.FormControl
Imports Gslsn08.Win.Forms
Imports System.Runtime.InteropServices

Public Class FrmKisakuMenu

    ' *************************************************************** 
    ' 　機能：クローズメッセージの制御に使う定数
    ' ***************************************************************
#Region "Pinvoke.Win32"
    ''' <summary>
    ''' Standard Win32 message and system-command values, compared against incoming messages in
    ''' WndProc.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

#End Region


    ' *************************************************************** 
    ' 　機能：各種初期処理を行います
    ' ***************************************************************
    Private Sub FrmKisakuMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.icon

        CenterPosition(Me)

    End Sub

    ' *************************************************************** 
    ' 　機能：各メニューへの処理を分岐します
    ' ***************************************************************
    Private Sub menuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click, btn1pon.Click, btnCon.Click

        ' Dispatches on the control name through late binding, because sender is typed Object, so
        ' renaming a button silently breaks its branch.
        Select Case sender.Name

            Case "btnPre"                       ' 前画面へ

                ' Assumes the form was shown with an owner; the previous screen is made visible
                ' again before this menu closes.
                Owner.Show()
                Me.Close()

            Case "btn1pon"                      ' 根枷丸太
                ' Using disposes the dialog once ShowDialog returns, since a modally shown form is
                ' not disposed by closing it.
                Using frmMaru As New FrmRaltania

                    ' Hidden first so only the child is visible; passing Me makes this menu the
                    ' child's Owner.
                    Me.Hide()
                    frmMaru.ShowDialog(Me)

                End Using

            Case "btnCon"                       ' コンクリートブロック
                Using frmCon As New DblSakuCal.FrmConInput

                    Me.Hide()
                    frmCon.ShowDialog(Me)

                End Using

        End Select

    End Sub

    ' *************************************************************** 
    ' 　機能：計算書確認で　根枷丸太　を選択した時の処理
    ' ***************************************************************
    Private Sub startKisakuMaru()
        Dim sFilenames() As String = Nothing
        'フォルダ参照
        Dim sFolder As String = FolderDataImport(0)
        ' An empty string means no folder was chosen, so nothing further happens.
        If sFolder = "" Then
            Exit Sub
        End If
        'フォルダ内のデータをすべて取得
        Dim iCount As Integer = GetInsideFolderFilePass(sFolder, sFilenames)
        ' A zero file count stops here with an error message instead of opening an empty reference
        ' screen.
        If iCount = 0 Then
            MessageBoxCust.Show("このフォルダには、キャリア索道の参照ファイルがありません。", _
                                        "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Using fr As New FrmMaruSansyo(sFilenames)
            Me.Hide()
            fr.ShowDialog(Me)
        End Using


    End Sub

    ' *************************************************************** 
    ' 　機能：Closeボタンが押された時にアプリケーションを終了します
    ' **************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are reserved by Windows, so they are masked off
                ' before comparing with SC_CLOSE.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    ' Closeボタンが押された時の処理
                    Call GComAppEnd()
                    ' Returning without calling the base procedure suppresses the default close
                    ' handling.
                    Exit Sub
                End If
            ' WM_CLOSE is left unchanged and falls through to the base handler.
            Case WM_CLOSE
                '
                ' nop
                '
        End Select

        MyBase.WndProc(m)

    End Sub

    ' *************************************************************** 
    ' 　機能：メニューの概要を助言メッセージに表示します
    ' **************************************************************
    Private Sub Btn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1pon.MouseEnter, btnCon.MouseEnter

        Const msgHead As String = "  <<各項目の概要>>" & vbCrLf & vbCrLf

        ' Only the two calculation buttons are wired to this handler, so the message text is only
        ' ever set for them.
        Select Case sender.Name
            Case "btn1pon"
                '根枷丸太基礎設計計算
                Me.rtxtMessage.Text = msgHead & "　根枷丸太基礎設計計算" & vbCrLf & _
                                "　及びレポートの作成を行います。" & vbCrLf

            Case "btnCon"
                'コンクリートブロック設計計算
                Me.rtxtMessage.Text = msgHead & "　コンクリートブロック設計計算" & vbCrLf & _
                                "　及びレポートの作成を行います。" & vbCrLf

        End Select

    End Sub
End Class
