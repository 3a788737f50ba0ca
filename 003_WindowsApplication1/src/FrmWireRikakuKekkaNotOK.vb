''' <summary>
''' Dialog showing the first row whose C1 value is negative, with its KNO number and C1 at one
''' decimal. The showDialog overload picks the SI or CGS result table by the unit flag and fills the
''' labels before showing modally. Result rows and g_KenKeidt rows are paired by index, up to
''' g_intRikakuSu. The title-bar close ends the application, not just this form.
''' </summary>
Public Class FrmWireRikakuKekkaNotOK

    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    Private Sub FrmWireRikakuKekkaNotOK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
        Call Gslsn08.Sys.FormControl.CenterPosition(Me)
    End Sub

    Public Overloads Sub showDialog(ByVal owner As IWin32Window, ByVal tani As Integer)
        ' Any value other than 1 selects the CGS table.
        If tani = 1 Then
            showSI()
        Else
            showCGS()
        End If
        MyClass.ShowDialog(owner)
    End Sub
    Private Sub showSI()
        Dim i As Integer

        For i = 0 To g_intRikakuSu - 1
            ' If no row is negative, the labels keep their previous text.
            If g_RikakuKekkadt_SI.Rows(i).Item("C1") < 0 Then
                lblNo.Text = CStr(g_KenKeidt.Rows(i).Item("KNO"))
                lblKyori.Text = Format(g_RikakuKekkadt_SI.Rows(i).Item("C1"), "#####0.0")
                Exit For
            End If
        Next
    End Sub

    Private Sub showCGS()
        Dim i As Integer

        For i = 0 To g_intRikakuSu - 1
            If g_RikakuKekkadt_CGS.Rows(i).Item("C1") < 0 Then
                lblNo.Text = CStr(g_KenKeidt.Rows(i).Item("KNO"))
                lblKyori.Text = Format(g_RikakuKekkadt_CGS.Rows(i).Item("C1"), "#####0.0")
                Exit For
            End If
        Next
    End Sub

    Private Sub MenuBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPre.Click, btnMenu.Click
        ' Tag 1 hides this form and reshows its owner; tag 2 closes only on a Yes result.
        Select Case sender.tag
            Case 0
                Call GComAppEnd()
            Case 1
                Me.Owner.Show()
                Me.Hide()
            Case 2
                If GComMainShow() = System.Windows.Forms.DialogResult.Yes Then
                    Me.Close()
                End If
        End Select
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits are masked off because Windows uses them internally; returning
                ' early keeps the base handler from closing the form.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    Call GComAppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
            Case Else
        End Select
        MyBase.WndProc(m)

    End Sub

End Class
