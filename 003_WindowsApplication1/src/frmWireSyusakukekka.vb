' Displays one set of wire results in SI or CGS units and routes the user onward. The caller uses
' the showDialog overload, which fills the labels before showing the form modally under the owner.
' Values come from the shared tables g_RikakuResult and g_Sekkeidt. WndProc sends the title-bar
' close to GComAppEnd.
Imports Gslsn08.Sys.FormControl

Public Class frmWireSyusakukekka

    Const WM_CLOSE = 16
    Const WM_SYSCOMMAND = &H112
    ''' <summary>
    ''' Windows uses the low four bits of this command word internally, so WndProc masks them off
    ''' before comparing with this value.
    ''' </summary>
    Const SC_CLOSE = &HF060

    Private Sub frmWireSyusakukekka_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '表示位置を常に中央左
        Me.Icon = My.Resources.icon
        CenterPosition(Me)
    End Sub

    ''' <summary>
    ''' 画面表示メソッド
    ''' </summary>
    ''' <param name="owner">親ウィンドウの指定</param>
    ''' <param name="tani">単位フラグ（1が全てSI単位、2が全てCGS単位）</param>
    Public Overloads Sub showDialog(ByVal owner As System.Windows.Forms.IWin32Window, ByVal tani As Integer)
        '単位フラグで処理分岐させる
        If tani = 1 Then
            ' Only a flag of exactly 1 selects SI; 2 and any other value, including 0, fall
            ' through to CGS.
            showSI()     'SI単位で表示
        Else
            showCGS()    'CGS単位で表示
        End If
        'モーダルで表示
        Me.ShowDialog(owner)
    End Sub

    Private Sub showSI()
        '各内容を取得

        'T1
        lblT1.Text = Format(g_RikakuResult.Rows.Item(1)("T2"), "##0.0")
        'T1max
        lblT1max.Text = Format(g_RikakuResult.Rows.Item(1)("HSAKUTMAX"), "#0.0")
        'sf2
        lblsf2.Text = Format(g_RikakuResult.Rows.Item(1)("SF2"), "###0.0")
        '安全率
        lblAnzen.Text = Format(g_Sekkeidt.Rows.Item(1)("SyuAnzen"), "0.0")
        '単位
        lblT1_uni.Text = "[kN]"
        lblT1max_uni.Text = "[kN]"
    End Sub

    Private Sub showCGS()
        '各内容を取得

        'T1
        lblT1.Text = Format(g_RikakuResult.Rows.Item(0)("T2"), "#0")
        'T1max
        lblT1max.Text = Format(g_RikakuResult.Rows.Item(0)("HSAKUTMAX"), "#0")
        'sf2
        lblsf2.Text = Format(g_RikakuResult.Rows.Item(0)("SF2"), "#0.0")
        '安全率
        lblAnzen.Text = Format(g_Sekkeidt.Rows.Item(1)("SyuAnzen"), "0.0")
        '単位
        lblT1_uni.Text = "[kgf]"
        lblT1max_uni.Text = "[kgf]"
    End Sub
    ''' <summary>
    ''' ボタンクリック処理
    ''' </summary>
    Private Sub MenuBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click, btnPre.Click
        ' Tag is read late-bound; a value other than 0, 1 or 2 does nothing.
        Select Case sender.tag
            Case 0  '終了
                Call GComAppEnd()
            Case 1  '戻る
                ' Owner is the window passed to showDialog.
                Owner.Show()
                Me.Hide()
            Case 2  'MainMenu
                If GComMainShow() = Windows.Forms.DialogResult.Yes Then Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' ユーザー処理
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Returning without calling the base handler keeps the default close from running.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    Call GComAppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select

        MyBase.WndProc(m)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
