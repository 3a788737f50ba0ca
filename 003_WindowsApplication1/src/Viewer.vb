' Shows calculation reports for an endless tyler carrier ropeway in an ActiveReports viewer form
' and saves the shown report as PDF. The constructor changes the toolbar, and then one of
' ReportRun, Shityurun or itemPrint builds and runs a report into m_report and binds its Document
' to Viewer1. ReportRun records the report kind in m_rptType, and PdfExport uses that value to
' choose the default file name. m_report belongs to the form until FormClosing disposes it;
' itemPrint disposes its partial reports itself once the modal viewer returns.
Option Explicit On

Imports DataDynamics.ActiveReports
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

Public Class Viewer

    ''' <summary>
    ''' The report whose Document Viewer1 shows and PdfExport writes; it is Nothing after the form
    ''' closes.
    ''' </summary>
    Private m_report As DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Report kind last passed to ReportRun: 0 is wire, 1 is pole. Only ReportRun changes it, so
    ''' after Shityurun or itemPrint alone it stays -1 and PdfExport uses its generic file name.
    ''' </summary>
    Dim m_rptType As Integer = -1

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' AddExportMenu must run before ChangeMenu, because ChangeMenu's fixed indexes count the
        ' inserted PDF button.
        AddExportMenu()
        ChangeMenu()
        Setting()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します
    End Sub

    Private Sub AddExportMenu()
        Dim b As New DataDynamics.ActiveReports.Toolbar.Button
        b.ImageIndex = 13
        b.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
        b.Caption = "PDFの保存"
        b.Id = 1000
        b.ToolTip = "PDF形式でファイルに保存を行います。"
        ' Id 1000 is the value Viewer1_ToolClick matches to start PdfExport.
        Me.Viewer1.Toolbar.Tools.Insert(3, b)
    End Sub

    Private Sub Setting()
        Me.Icon = My.Resources.icon
        ' Resizing before CenterToScreen makes the centering use the new size.
        FormControl.ChangeFormSize(Me, False, 1000, 860, 50, 50)
        Me.CenterToScreen()
    End Sub

    Private Sub ChangeMenu()
        ' Removal goes from the highest index down, so each RemoveAt leaves the lower indexes
        ' still to be removed in place. The PDF button inserted at 3 is not shifted by the
        ' removals at 24 to 5, but the removals at 1 and 0 move it to index 1.
        Me.Viewer1.Toolbar.Tools.RemoveAt(24)
        Me.Viewer1.Toolbar.Tools.RemoveAt(23)
        Me.Viewer1.Toolbar.Tools.RemoveAt(22)
        Me.Viewer1.Toolbar.Tools.RemoveAt(21)
        Me.Viewer1.Toolbar.Tools.RemoveAt(6)
        Me.Viewer1.Toolbar.Tools.RemoveAt(5)
        Me.Viewer1.Toolbar.Tools.RemoveAt(1)
        Me.Viewer1.Toolbar.Tools.RemoveAt(0)
        ' These indexes refer to the toolbar as it is after the eight removals above.
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"
        Me.Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Me.Viewer1.Toolbar.Tools(3).ToolTip = "検索"
        Me.Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Me.Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Me.Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Me.Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Me.Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Me.Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Me.Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Me.Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Me.Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"
    End Sub

    ''' <summary>
    ''' Returns False when the dialog is cancelled or repttype is neither 0 nor 1; in both cases
    ''' m_report is left unchanged. It does not show the form, so the caller must do that after a
    ''' True result.
    ''' </summary>
    Public Function ReportRun(ByVal repttype As Integer, ByVal unit As Integer) As Boolean
        Dim result As DialogResult
        Dim tyuusyaku As String = ""
        ' Set before the dialog, so it changes even if the user then cancels.
        Me.m_rptType = repttype

        Using d As New dlgTyuusyaku
            result = d.showDialog(Me, tyuusyaku)
            d.Hide()
            d.Close()

            ' The Return inside Using still disposes the dialog.
            If result = Windows.Forms.DialogResult.Cancel Then Return False
        End Using


        Select Case repttype
            Case 0
                Me.Text = "エンドレスタイラ方式キャリア索道設計計算（ワイヤ及び離隔検討結果）"
                g_Tyuusyaku_Wire = tyuusyaku
                ' unit 1 picks the SI report and any other value picks CGS; for example, repttype
                ' 1 and unit 2 create S_ActRept_MainCGS.
                If unit = 1 Then
                    Me.m_report = New ActiveRptResult_SI
                Else
                    Me.m_report = New ActiveRptResult_CGS
                End If
            Case 1
                Me.Text = "エンドレスタイラ方式キャリア索道設計計算（支柱の荷重計算結果）"
                g_Tyuusyaku_Shityu = tyuusyaku
                If unit = 1 Then
                    Me.m_report = New S_ActRept_Main
                Else
                    Me.m_report = New S_ActRept_MainCGS
                End If
            Case Else
                Exit Function
        End Select
        repttype = -1
        ' The viewer is bound to the Document before Run, so it shows the pages that Run adds to
        ' it.
        Me.Viewer1.Document = m_report.Document
        Dim sw As New Stopwatch
        sw.Start()
        m_report.Run()
        sw.Stop()
        Dim eltime As Long = sw.ElapsedMilliseconds
        ' Report generation time in milliseconds, written to the console.
        System.Console.WriteLine(eltime)

        Return True
    End Function

    ''' <summary>
    ''' Always runs the SI pole report, without the dlgTyuusyaku dialog and without setting
    ''' g_Tyuusyaku_Shityu, and then blocks until the viewer closes.
    ''' </summary>
    Public Sub Shityurun()
        Me.m_report = New S_ActRept_Main
        Me.Viewer1.Document = m_report.Document
        m_report.Run()
        Me.ShowDialog()
    End Sub

    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            Select Case e.Tool.Id
                Case 1000
                    PdfExport()
            End Select
        Catch ex As Exception
            ' Any exception from the toolbar action is shown with its full text, including the
            ' stack trace.
            MessageBoxCust.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' PDFエクスポート
    ''' </summary>
    Private Sub PdfExport()
        Dim svD As New SaveFileDialog          '保存ダイアログ
        Dim filename As String = String.Empty  'ファイル名
        Dim export As New DataDynamics.ActiveReports.Export.Pdf.PdfExport '出力オブジェクト

        Try
            'フォーマット&ファイル名設定
            svD.AddExtension = True
            svD.DefaultExt = "pdf"
            svD.Filter = "PDFファイル(*.pdf)|*.pdf"
            Select Case Me.m_rptType
                Case 0
                    filename = "エンドレスタイラ方式キャリア索道" & _
                              "（ワイヤ及び離隔検討結果）"
                Case 1
                    filename = "エンドレスタイラ方式キャリア索道" & _
                               "（支柱の計算結果）"
                Case Else
                    filename = "エンドレスタイラ方式キャリア索道設計計算結果"
            End Select
            ' The date part is formatted as yyyyMMdd. The ropeway name is the one the report prints:
            ' the pole file's for the pole report, the wire study's for the wire report and batch print.
            svD.FileName = filename & If(Me.m_rptType = 1, g_SakuName_s, g_SakuName) & "(" & Date.Now.Date.ToString("yyyyMMdd") & ")"

            ' Exit Sub still runs the Finally block, so the dialog is disposed even when saving is
            ' cancelled. The report stays on screen for another save and is released at closing.
            If svD.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            '出力先を指定
            export.Export(Me.m_report.Document, svD.FileName)

        Catch ex As Exception
            ' Only ex.Message is shown here. The Finally block still runs before Exit Sub.
            MessageBoxCust.Show("PDFの保存に失敗しました。" & vbCrLf & vbCrLf & ex.Message, _
                       "ERROR", _
                       Windows.Forms.MessageBoxButtons.OK, _
                       Windows.Forms.MessageBoxIcon.Error)
            Exit Sub
        Finally
            'オブジェクト破棄
            svD.Dispose()
            export.Dispose()
        End Try
        MessageBoxCust.Show(svD.FileName & vbCrLf & "に保存しました。", _
                       "PDF Export", _
                       Windows.Forms.MessageBoxButtons.OK, _
                       Windows.Forms.MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' tani 1 selects SI reports and any other value selects CGS. The one dlgTyuusyaku text is
    ''' stored for both the wire and the pole reports.
    ''' </summary>
    Public Function itemPrint(ByVal tani As Integer, ByVal wire As Boolean, ByVal shityu As Boolean, ByVal kisakuMaru As Boolean, ByVal kisakuCon As Boolean) As Boolean
        Dim r_wire As ActiveReport3 = Nothing
        Dim r_shityu As ActiveReport3 = Nothing
        Dim r_kisakuMaru As ActiveReport3 = Nothing
        Dim r_kisakuCon As ActiveReport3 = Nothing

        Dim result As DialogResult
        Dim tyuusyaku As String = ""

        Using d As New dlgTyuusyaku
            result = d.showDialog(Me, tyuusyaku)
            d.Hide()
            d.Close()
            If result = Windows.Forms.DialogResult.Cancel Then Return False
        End Using

        g_Tyuusyaku_Wire = tyuusyaku
        g_Tyuusyaku_Shityu = tyuusyaku

        Me.Text = "エンドレスタイラ方式キャリア索道設計計算結果"
        If wire = True Then
            If tani = 1 Then
                r_wire = New ActiveRptResult_SI
                r_wire.Run()
            Else
                r_wire = New ActiveRptResult_CGS
                r_wire.Run()
            End If
        End If

        If shityu = True Then
            If tani = 1 Then
                r_shityu = New S_ActRept_Main
                r_shityu.Run()
            Else
                r_shityu = New S_ActRept_MainCGS
                r_shityu.Run()
            End If
        End If

        ' A new empty report collects the pages of each selected report in a fixed order: wire,
        ' pole, then the two kisaku reports.
        m_report = New DataDynamics.ActiveReports.ActiveReport3
        If wire = True Then
            m_report.Document.Pages.AddRange(r_wire.Document.Pages)
        End If
        If shityu = True Then
            m_report.Document.Pages.AddRange(r_shityu.Document.Pages)
        End If
        If kisakuMaru = True Then
            m_report.Document.Pages.AddRange(r_kisakuMaru.Document.Pages)
        End If
        If kisakuCon = True Then
            m_report.Document.Pages.AddRange(r_kisakuCon.Document.Pages)
        End If
        Me.Viewer1.Document = m_report.Document

        ' Runs modally, so the partial reports below are disposed only after the user closes the
        ' viewer.
        Me.ShowDialog()

        If r_wire IsNot Nothing Then
            r_wire.Dispose()
            r_wire = Nothing
        End If
        If r_shityu IsNot Nothing Then
            r_shityu.Dispose()
            r_shityu = Nothing
        End If
        If r_kisakuMaru IsNot Nothing Then
            r_kisakuMaru.Dispose()
            r_kisakuMaru = Nothing
        End If
        If r_kisakuCon IsNot Nothing Then
            r_kisakuCon.Dispose()
            r_kisakuCon = Nothing
        End If
        Return True
    End Function

    Private Sub Viewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.m_report IsNot Nothing Then
            ' Releases the report made by whichever of ReportRun, Shityurun or itemPrint ran last.
            m_report.Dispose()
            m_report = Nothing
        End If
    End Sub

End Class
