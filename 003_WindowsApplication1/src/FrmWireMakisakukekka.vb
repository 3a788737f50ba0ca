''' <summary>
''' Shows a modal dialog of results from row 1 (unit flag 1) or row 0 (other flags) of
''' modWireData.g_RikakuResult, plus row 1 of g_Sekkeidt, so those rows must exist before showDialog
''' runs. Its two buttons either go back to the owner or close after confirmation, and the system
''' close command goes to GComAppEnd.
''' </summary>
Public Class FrmWireMakisakukekka

    Private Const WM_CLOSE As Integer = 16
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    Private Sub FrmWireMakisakukekka_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
        Gslsn08.Sys.FormControl.CenterPosition(Me)

    End Sub

    ''' <summary>
    ''' Labels are filled before ShowDialog because ShowDialog blocks until the form is hidden or
    ''' closed.
    ''' </summary>
    Public Overloads Sub showDialog(ByVal owner As System.Windows.Forms.IWin32Window, ByVal tani As Integer)

        If tani = 1 Then 'SI単位の場合
            showSI()
        Else
            showCGS()
        End If
        Me.ShowDialog(owner)
    End Sub

    Private Sub showSI()
        ' Row 1 holds the SI values, for example 12.345 formats as "12.3".
        Me.lblTh.Text = Format(modWireData.g_RikakuResult.Rows(1).Item("T5"), "##0.0")
        Me.lblThmax.Text = Format(modWireData.g_RikakuResult.Rows(1).Item("TNMAX"), "#0.0")
        Me.lblsf4.Text = Format(modWireData.g_RikakuResult.Rows(1).Item("SF6"), "###0.0")
        Me.lblAnzen.Text = Format(modWireData.g_Sekkeidt.Rows(1).Item("MakiAnzen"), "0.0")
        Me.lblTh_uni.Text = "[kN]"
        Me.lblThmax_uni.Text = "[kN]"
    End Sub

    Private Sub showCGS()
        ' Row 0 values display without decimals, for example 1234.6 formats as "1235".
        Me.lblTh.Text = Format(modWireData.g_RikakuResult.Rows(0).Item("T5"), "#0")
        Me.lblThmax.Text = Format(modWireData.g_RikakuResult.Rows(0).Item("TNMAX"), "#0")
        Me.lblsf4.Text = Format(modWireData.g_RikakuResult.Rows(0).Item("SF6"), "#0.0")
        Me.lblAnzen.Text = Format(modWireData.g_Sekkeidt.Rows(1).Item("MakiAnzen"), "0.0")
        Me.lblTh_uni.Text = "[kgf]"
        Me.lblThmax_uni.Text = "[kgf]"
    End Sub

    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnPre.Click
        ' Tag values other than 1 or 2 do nothing.
        Select Case sender.tag
            Case 1 '"前へボタン"
                Me.Owner.Show()
                Me.Hide()
            Case 2 '"メインへボタン"
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then
                    Me.Close()
                End If
        End Select

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of wParam are masked off before comparing with SC_CLOSE, and
                ' Return skips default handling so the window stays open.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    GComAppEnd()
                    Return
                End If
            Case WM_CLOSE
                '処理なし
        End Select
        MyBase.WndProc(m)
    End Sub

End Class
