' Shows a calculation result as a report in an ActiveReports viewer and can save the same report
' as a PDF file. The constructor stores the unit flag and annotation, takes the input table from
' the main form and registers the instance in a shared field. On load the form adds a PDF-save
' button to the toolbar, trims and relabels the toolbar, then picks ARptResult_W1 or ARptResult_W2
' from the "支線ワイヤ本数" column of the first input row. The toolbar button builds a fresh report of
' the same kind for export.
Imports Cls.ClsMy

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Export.Pdf
Imports DataDynamics.ActiveReports.Toolbar
Imports DataDynamics.ActiveReports.Viewer

Imports Gslsn08.Win.Forms

Public Class FrmReport

    ''' <summary>
    ''' Main form instance, used only to reach its input table.
    ''' </summary>
    Private _IstFrmMain As FrmMain

    Private _Tani As Boolean
    ''' <summary>
    ''' Shared, so each newly constructed FrmReport overwrites the annotation for every instance and
    ''' for readers of getChusyaku.
    ''' </summary>
    Private Shared _chusyaku As String
    Private _dtInput As DataTable

    ''' <summary>
    ''' Set by the constructor and cleared to Nothing when any instance closes, so it holds the last
    ''' form opened until a close happens.
    ''' </summary>
    Private Shared _IstFrmResultAReport As FrmReport

    Public Sub New(ByVal Tani As Boolean, ByVal chusyaku As String)

        InitializeComponent()

        _Tani = Tani
        _chusyaku = chusyaku

        _IstFrmMain = FrmMain.IstFrmMain
        ' The table is read again on each export click, so later changes to the main form's table
        ' affect which PDF is produced.
        _dtInput = _IstFrmMain.DtInputData

        _IstFrmResultAReport = Me

    End Sub

    '設定
    Private Sub Setting()

        '============================================================
        'フォーム
        Me.Icon = My.Resources.icon
        ChangeFormSize(Me, False, 1000, 860, 50, 50)
        CenterToScreen()

    End Sub

    Private Sub FrmResultAReport_FormClosed(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        _IstFrmResultAReport = Nothing

    End Sub

    Private Sub FrmResultAReport_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor

        '設定
        Setting()

        'メニュー
        Call AddExportMenu()
        ' Must run after AddExportMenu: the removal indices in ChangeMenu assume the PDF button
        ' has already been inserted at index 3.
        Call ChangeMenu()

        ' Rows(0) needs at least one row. Values other than "1" or "2" run no report and leave the
        ' viewer empty.
        If _dtInput.Rows(0).Item("支線ワイヤ本数").ToString = "1" Then
            Call Report_W1()
        ElseIf _dtInput.Rows(0).Item("支線ワイヤ本数").ToString = "2" Then
            Call Report_W2()
        End If

        Me.Cursor = Cursors.Default

    End Sub


    Private Sub Report_W1()
        ' The report object is disposed at End Using, after its Document has been handed to the
        ' viewer.
        Using oARptResult_W1 As New ARptResult_W1(_Tani)
            Try
                oARptResult_W1.Run()

                Viewer1.Document = oARptResult_W1.Document

            Catch ex As Exception
                ' A failure to run the report is shown in a message box, and the form stays open
                ' with whatever the viewer already holds.
                MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    Private Sub Report_W2()
        Using oARptResult_W2 As New ARptResult_W2(_Tani)
            Try
                oARptResult_W2.Run()

                Viewer1.Document = oARptResult_W2.Document

            Catch ex As Exception
                MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Returns the shared annotation, which is used as part of the PDF file name.
    ''' </summary>
    Public Shared ReadOnly Property getChusyaku() As String
        Get
            Return _chusyaku
        End Get
    End Property

    Public Shared ReadOnly Property IstFrmResultAReport() As FrmReport
        Get
            Return _IstFrmResultAReport
        End Get
    End Property

#Region "メニュー変更"

    ''' <summary>
    ''' メニュー変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeMenu()

        ' Removed from the highest index down, so each removal leaves the lower indices still to
        ' be removed unchanged. For example, the button inserted at 3 stays at 3 through the
        ' removals of 24 to 5, moves to 2 after RemoveAt(1), and ends at 1 after RemoveAt(0).
        Viewer1.Toolbar.Tools.RemoveAt(24) '散布図メニューを「-」3項目と一緒に取り除く
        Viewer1.Toolbar.Tools.RemoveAt(23) '目次メニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(22) '検索ダイアログメニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(21) '編集メニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(6) 'スクロールメニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(5) 'ワイドページメニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(1) 'パラメータ設定メニューを取り除く
        Viewer1.Toolbar.Tools.RemoveAt(0) '印刷セットアップメニューを取り除く

        ' These indices refer to positions after the removals. Index 1 is the PDF button, which is
        ' why it gets no new caption here.
        Viewer1.Toolbar.Tools(0).Caption = "印刷"
        Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Viewer1.Toolbar.Tools(3).ToolTip = "検索"
        Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"

    End Sub

    ''' <summary>
    ''' メニューにPDFの保存メニュー追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddExportMenu()
        Dim oFirst As New DataDynamics.ActiveReports.Toolbar.Button
        oFirst.ImageIndex = 13
        oFirst.ButtonStyle = ButtonStyle.TextAndIcon
        oFirst.Caption = "PDFの保存"
        ' This Id is the value Viewer1_ToolClick matches to start the export.
        oFirst.Id = 1000
        oFirst.ToolTip = "PDF形式でファイルに保存を行います。"

        Viewer1.Toolbar.Tools.Insert(3, oFirst)
    End Sub

    ''' <summary>
    ''' 追加したメニュークリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Only Id 1000 is handled here, and other tool IDs do nothing in this handler. The
            ' export follows the same "1" or "2" choice as the load.
            Select Case e.Tool.Id
                Case 1000
                    If _dtInput.Rows(0).Item("支線ワイヤ本数").ToString = "1" Then
                        Call W1PdfExport()
                    ElseIf _dtInput.Rows(0).Item("支線ワイヤ本数").ToString = "2" Then
                        Call W2PdfExport()
                    End If
            End Select
        Catch ex As Exception
            MessageBoxCust.Show(ex.ToString())
        End Try
    End Sub

#End Region

#Region "PDFの保存"

    Private Sub W1PdfExport()
        Using oSaveFileDialog As New SaveFileDialog _
                , oARptResult_W1 As New ARptResult_W1(_Tani) _
                , oPdfExport As New PdfExport

            ' Copied to a local so the brackets added below do not change the shared value.
            Dim chusyaku As String = getChusyaku

            Try
                oSaveFileDialog.AddExtension = True
                oSaveFileDialog.DefaultExt = "pdf"
                oSaveFileDialog.Filter = "PDFファイル(*.pdf)|*.pdf"

                ' With an annotation of "X" the name becomes "...【X】(yyyyMMdd)". An empty
                ' annotation gives "...(yyyyMMdd)" with no brackets.
                If chusyaku <> "" Then
                    chusyaku = "【" & chusyaku & "】"
                End If
                oSaveFileDialog.FileName = "エンドレスタイラ方式キャリア索道（根枷丸太の検討結果）" & chusyaku & _
                                           "(" & System.DateTime.Now.Date.ToString("yyyyMMdd") & ")"
                If oSaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Runs a new report instance rather than reusing the viewer's document.
                    oARptResult_W1.Run(False)
                    oPdfExport.Export(oARptResult_W1.Document, oSaveFileDialog.FileName)
                Else
                    ' Leaving on cancel skips the completion message. The Using block still
                    ' disposes the dialog, the report and the exporter.
                    Exit Sub
                End If
            Catch ex As Exception
                MessageBoxCust.Show("PDFの保存に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Reached only when the dialog returned OK and the export threw no exception.
            MessageBoxCust.Show(oSaveFileDialog.FileName & Environment.NewLine & "に保存しました。" _
                , "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using
    End Sub

    Private Sub W2PdfExport()
        Using oSaveFileDialog As New SaveFileDialog _
                , oARptResult_W2 As New ARptResult_W2(_Tani) _
                , oPdfExport As New PdfExport

            Dim chusyaku As String = getChusyaku

            Try
                oSaveFileDialog.AddExtension = True
                oSaveFileDialog.DefaultExt = "pdf"
                oSaveFileDialog.Filter = "PDFファイル(*.pdf)|*.pdf"

                If chusyaku <> "" Then
                    chusyaku = "【" & chusyaku & "】"
                End If
                ' Same flow as W1PdfExport, except for the report class and the file name prefix.
                oSaveFileDialog.FileName = "根枷丸太の検討結果" & chusyaku & "(" & System.DateTime.Now.Date.ToString("yyyyMMdd") & ")"
                If oSaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    oARptResult_W2.Run(False)
                    oPdfExport.Export(oARptResult_W2.Document, oSaveFileDialog.FileName)
                Else
                    Exit Sub
                End If
            Catch ex As Exception
                MessageBoxCust.Show("PDFの保存に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            MessageBoxCust.Show(oSaveFileDialog.FileName & Environment.NewLine & "に保存しました。" _
                , "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using
    End Sub

#End Region

End Class
