''' <summary>
''' 帳票作成中の待機画面。作成中のページ数を表示します。
''' </summary>
Public Class dlgWait

    Private m_total As Integer

    ''' <summary>待機画面の生成</summary>
    ''' <param name="total">総ページ数</param>
    Public Sub New(ByVal total As Integer)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The total is kept for the label text in NowCount and also caps the progress value there.
        m_total = total
        prgPage.Maximum = total
    End Sub

    ''' <summary>帳票名などの表示文字列</summary>
    Public Property FreeText() As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value
        End Set
    End Property

    ''' <summary>作成中のページを表示します。</summary>
    Public Sub NowCount(ByVal page As Integer)
        lblCount.Text = page & " / " & m_total & " ページ作成中..."
        ' Math.Min keeps a page past the total below the bar's Maximum; for example, page 12 of 10
        ' shows "12 / 10" on the label with a full bar.
        prgPage.Value = Math.Min(page, m_total)
        ' Refresh repaints at once instead of waiting for the message loop.
        Me.Refresh()
    End Sub

    ''' <summary>待機画面を閉じます。</summary>
    Public Sub CloseDlg()
        ' After Close and Dispose the same instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
