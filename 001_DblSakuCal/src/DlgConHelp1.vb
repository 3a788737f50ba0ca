''' <summary>
''' 各種地盤の諸元表（土の種類 甲種・乙種・丙種ごとの θ、γe、q、qf）。値は入力画面の参考値連動と同じ。
''' </summary>
Public Class DlgConHelp1

    ''' <summary>
    ''' Set by show before the form is displayed and read in the Load handler. True selects tf/㎡
    ''' here, the opposite of the report's TaniFlg, where True means SI. A plain Show call leaves it
    ''' False, so the kN/m² values appear.
    ''' </summary>
    Private flgTani As Boolean

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 単位系を受け取って表示する
    ''' </summary>
    ''' <param name="owner">入力画面</param>
    ''' <param name="kgf">True = CGS単位系 (tf/㎡)、False = SI単位系 (kN/㎡)</param>
    Public Overloads Sub show(ByVal owner As IWin32Window, ByVal kgf As Boolean)
        ' The flag must be stored before MyBase.Show, because Load runs during that first display
        ' and reads it.
        flgTani = kgf
        MyBase.Show(owner)
    End Sub

    ''' <summary>
    ''' q と qf だけが単位系で変わる
    ''' </summary>
    Private Sub DlgConHelp1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If flgTani = True Then
            lblTani_q.Text = "地盤の圧縮耐力度" & Environment.NewLine & "q (tf/㎡)"
            lblTani_qf.Text = "床板側面圧縮耐力度" & Environment.NewLine & "qf (tf/㎡)"
            q1.Text = "60.00"
            q2.Text = "40.00"
            q3.Text = "20.00"
            qf1.Text = "40.00"
            qf2.Text = "30.00"
            qf3.Text = "15.00"
        Else
            ' The kN/m² texts are about 9.81 times the tf/㎡ texts. For example, 60.00 becomes
            ' 589.0.
            lblTani_q.Text = "地盤の圧縮耐力度" & Environment.NewLine & "q (kN/m²)"
            lblTani_qf.Text = "床板側面圧縮耐力度" & Environment.NewLine & "qf (kN/m²)"
            q1.Text = "589.0"
            q2.Text = "392.0"
            q3.Text = "196.0"
            qf1.Text = "392.0"
            qf2.Text = "294.0"
            qf3.Text = "147.0"
        End If
    End Sub

End Class
