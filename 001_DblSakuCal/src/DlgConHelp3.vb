''' <summary>
''' アンカーとコンクリートの許容付着応力度 τ（コンクリートの設計基準強度ごと、丸鋼と異形棒鋼）。
''' </summary>
Public Class DlgConHelp3

    ''' <summary>
    ''' Written by show and read by the Load handler. True selects the kgf/cm² texts, and False, the
    ''' default, selects N/mm².
    ''' </summary>
    Private flgTani As Boolean

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 単位系を受け取って表示する
    ''' </summary>
    ''' <param name="owner">入力画面</param>
    ''' <param name="kgf">True = CGS単位系 (kgf/cm²)、False = SI単位系 (N/mm²)</param>
    Public Overloads Sub show(ByVal owner As IWin32Window, ByVal kgf As Boolean)
        ' Stored before MyBase.Show, because the Load handler reads it during that first display.
        flgTani = kgf
        MyBase.Show(owner)
    End Sub

    Private Sub DlgConHelp3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If flgTani = True Then
            lblTani_σck.Text = "コンクリートの設計基準強度" & Environment.NewLine & "σck (kgf/cm²)"
            lblTani.Text = "許容付着応力度 τ (kgf/cm²)"
            s1.Text = "210"
            s2.Text = "240"
            s3.Text = "270"
            s4.Text = "300"
            ' Within each unit system, each b value is twice the a value in the same column. For
            ' example, 8.5 becomes 17.
            a1.Text = "7"
            a2.Text = "8"
            a3.Text = "8.5"
            a4.Text = "9"
            b1.Text = "14"
            b2.Text = "16"
            b3.Text = "17"
            b4.Text = "18"
        Else
            ' Every N/mm² text is the matching kgf/cm² text divided by ten. For example, 210
            ' becomes 21 and 8.5 becomes 0.85.
            lblTani_σck.Text = "コンクリートの設計基準強度" & Environment.NewLine & "σck (N/mm²)"
            lblTani.Text = "許容付着応力度 τ (N/mm²)"
            s1.Text = "21"
            s2.Text = "24"
            s3.Text = "27"
            s4.Text = "30"
            a1.Text = "0.70"
            a2.Text = "0.80"
            a3.Text = "0.85"
            a4.Text = "0.90"
            b1.Text = "1.40"
            b2.Text = "1.60"
            b3.Text = "1.70"
            b4.Text = "1.80"
        End If
    End Sub

End Class
