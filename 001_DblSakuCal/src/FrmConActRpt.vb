Imports DataDynamics.ActiveReports
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

''' <summary>
''' コンクリートブロック基礎の検討結果レポートの画面。引揚力・水平力の検討（ActReptCon_02）と、アンカー材を
''' 検討した時はアンカー材の検討（ActReptCon_04）のページを表示し、印刷と PDF の保存を行う。
''' </summary>
Public Class FrmConActRpt

    ''' <summary>
    ''' 両方のレポートのページを集めた入れ物（これ自体は実行しない）
    ''' </summary>
    Private m_report As ActiveReport3

    Public Sub New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' ChangeMenu の添字は先に挿入した PDF の保存ボタンを数えている
        AddExportMenu()
        ChangeMenu()
        Me.Icon = My.Resources.icon
        FormControl.ChangeFormSize(Me, False, 1000, 860, 50, 50)
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>
    ''' レポートを実行してページを表示に渡す
    ''' </summary>
    ''' <param name="ShowTani">True = SI単位系、False = CGS単位系</param>
    ''' <param name="AnkaFlg">アンカー材の検討をしたか</param>
    Public Sub PrintData(ByVal ShowTani As Boolean, ByVal AnkaFlg As Boolean)
        ' A new container is made on each call, so calling PrintData again starts from no pages
        ' instead of adding to the old ones.
        m_report = New ActiveReport3

        Dim rpt02 As New ActReptCon_02
        ' TaniServe must come before AddPages, because Run formats the detail sections, and they
        ' read the unit flag there.
        rpt02.TaniServe(ShowTani)
        ' ipBox is the same text that PdfExport puts into the file name.
        rpt02.Label2.Text = ipBox
        AddPages(rpt02)

        ' The anchor pages are added after the first report's pages, so they follow them in the
        ' viewer.
        If AnkaFlg Then
            Dim rpt04 As New ActReptCon_04
            rpt04.TaniServe(ShowTani)
            rpt04.Label2.Text = ipBox
            AddPages(rpt04)
        End If

        Me.Viewer1.Document = m_report.Document
    End Sub

    ''' <summary>
    ''' レポートを実行し、そのページを後ろに加える
    ''' </summary>
    Private Sub AddPages(ByVal rpt As ActiveReport3)
        ' Run must finish before the pages are taken. The report is disposed only after its pages
        ' have been added to m_report.
        rpt.Run()
        m_report.Document.Pages.AddRange(rpt.Document.Pages)
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' ツールバーに PDF の保存ボタンを加える
    ''' </summary>
    Private Sub AddExportMenu()
        Dim b As New DataDynamics.ActiveReports.Toolbar.Button
        b.ImageIndex = 13
        b.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
        b.Caption = "PDFの保存"
        ' Viewer1_ToolClick looks for this Id, so the two values must change together.
        b.Id = 1000
        b.ToolTip = "PDF形式でファイルに保存を行います。"
        ' The insert happens before ChangeMenu, so the indices removed there already count this
        ' button.
        Me.Viewer1.Toolbar.Tools.Insert(3, b)
    End Sub

    ''' <summary>
    ''' 使わないツール（印刷設定、パラメータ、ワイドページ、スクロール、編集、検索ダイアログ、目次、散布図）を除く
    ''' </summary>
    Private Sub ChangeMenu()
        ' The indices are removed from highest to lowest, so each RemoveAt leaves the positions
        ' still to be removed unshifted.
        For Each i As Integer In New Integer() {24, 23, 22, 21, 6, 5, 1, 0}
            Me.Viewer1.Toolbar.Tools.RemoveAt(i)
        Next
        ' After positions 0 and 1 are removed, the tool that stood at position 2 becomes the first
        ' tool and gets this caption.
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"
    End Sub

    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        ' Tool clicks with any other Id are left to the viewer.
        If e.Tool.Id = 1000 Then PdfExport()
    End Sub

    ''' <summary>
    ''' PDFの保存（ファイル名に注釈と日付を付ける）
    ''' </summary>
    Private Sub PdfExport()
        ' Using disposes the dialog and the exporter on every exit, including the early Exit Sub
        ' paths.
        Using svD As New SaveFileDialog, export As New DataDynamics.ActiveReports.Export.Pdf.PdfExport
            svD.AddExtension = True
            svD.DefaultExt = "pdf"
            svD.Filter = "PDFファイル(*.pdf)|*.pdf"
            ' When ipBox is empty, the 【】 part is left out. Today's date follows as eight digits
            ' in parentheses.
            svD.FileName = "エンドレスタイラ方式キャリア索道（コンクリートブロックの検討結果）" & _
                           If(ipBox <> "", "【" & ipBox & "】", "") & "(" & Date.Now.Date.ToString("yyyyMMdd") & ")"
            ' A cancelled dialog exits before anything is written.
            If svD.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            Try
                export.Export(m_report.Document, svD.FileName)
            Catch ex As Exception
                MessageBoxCust.Show("PDFの保存に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                    "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaving here keeps the success message from appearing after a failed export.
                Exit Sub
            End Try
            MessageBoxCust.Show(svD.FileName & Environment.NewLine & "に保存しました。", _
                                "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using
    End Sub

End Class
