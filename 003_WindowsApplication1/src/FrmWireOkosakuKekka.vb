' Shows a result dialog whose labels are filled from the global tables g_RikakuResult and
' g_Sekkeidt in SI or CGS form. showDialog picks the unit set first and then opens the form
' modally. The buttons and the window's system close command lead either back to the owner or to
' GComAppEnd.
Imports Gslsn08.Sys
Public Class FrmWireOkosakuKekka

    '********************************************************************
    'Windowsの閉じるイベント、コントロールメニューの閉じるイベント用
    '********************************************************************
    Private Const WM_CLOSE As Int32 = &H10
    Private Const WM_SYSCOMMAND As Int32 = &H112
    Private Const SC_CLOSE As Int32 = &HF060

    Private Sub FrmWireOkosakuKekka_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
        Call FormControl.CenterPosition(Me)
    End Sub
    ''' <summary>
    ''' Only tani = 1 selects SI; any other value, including 0, falls to CGS. The labels are set
    ''' before the modal call, because ShowDialog blocks until the form closes.
    ''' </summary>
    Public Overloads Sub showDialog(ByVal owner As IWin32Window, ByVal tani As Integer)

        '単位選択による表示分け
        If tani = 1 Then
            call showSI()
        Else
            call showCGS()
        End If

        Me.ShowDialog(owner)
    End Sub

    '################################################
    'SI単位表示用関数
    '################################################
    Private Sub showSI()
        ' SI values come from row 1 of g_RikakuResult, and CGS values from row 0. For example, a
        ' T3 value of 12.34 is shown as "12.3" with the "##0.0" format.
        Me.lblTs.Text = Format(g_RikakuResult.Rows(1).Item("T3"), "##0.0")
        Me.lblTsmax.Text = Format(g_RikakuResult.Rows(1).Item("TSMAX1"), "#0.0")
        Me.lblsf3.Text = Format(g_RikakuResult.Rows(1).Item("SFOE"), "###0.0")
        Me.lblAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("OukouAnzen"), "0.0")

        Me.lblTs_uni.Text = "[kN]"
        Me.lblTsmax_uni.Text = "[kN]"
    End Sub
    '################################################
    'CGS単位表示用関数
    '################################################
    Private Sub showCGS()
        Me.lblTs.Text = Format(g_RikakuResult.Rows(0).Item("T3"), "#0")
        Me.lblTsmax.Text = Format(g_RikakuResult.Rows(0).Item("TSMAX1"), "#0")
        Me.lblsf3.Text = Format(g_RikakuResult.Rows(0).Item("SFOE"), "#0.0")
        ' Both unit sets read OukouAnzen from row 1 of g_Sekkeidt.
        Me.lblAnzen.Text = Format(g_Sekkeidt.Rows(1).Item("OukouAnzen"), "0.0")

        Me.lblTs_uni.Text = "[kgf]"
        Me.lblTsmax_uni.Text = "[kgf]"
    End Sub

    'ボタン処理
    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnPre.Click
        ' Tag is read late-bound from whichever button raised the event. A value other than 0, 1
        ' or 2 does nothing.
        Select Case sender.tag
            Case 0
                GComAppEnd()    '終了
            Case 1
                Me.Owner.Show() '戻る
                Me.Hide()
            Case 2
                ' The form closes only when GComMainShow returns Yes.
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then
                    Me.Close()      'メインメニューに戻る
                End If
        End Select
    End Sub

    '*****************************************************************************
    'Windowsの閉じるイベント、コントロールメニューの閉じるイベント
    '*****************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are masked off before the comparison with SC_CLOSE.
                ' Exit Sub then skips MyBase.WndProc, so the default close never runs.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    'フォームが閉じようとしている時の処理
                    GComAppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
                '[X]ボタン、Alt + [F4]キーが押された時

        End Select
        MyBase.WndProc(m)
    End Sub

End Class
