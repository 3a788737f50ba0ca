' Stand-in for the ActiveReports report engine (the report viewer), written from the program's
' callers: a Windows Forms control that shows its Document's pages plainly (one page, pages one
' under another, or several pages side by side), with a toolbar of stock tools in a fixed order
' that the viewer forms edit by index: print, find, single/multiple/continuous view, zoom out/in,
' 100%, previous/next page and the page number. Print prints the pages on a printer through
' System.Drawing.Printing. Every tool click also raises ToolClick with the tool.

Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar

Namespace Global.DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
        MultiplePage
        Continuous
    End Enum

    ''' <summary>
    ''' 表示の設定（CurrentPage は 0 から）
    ''' </summary>
    Public Class ReportViewer

        Private ReadOnly m_owner As Viewer
        Private m_currentPage As Integer
        Private m_viewType As ViewType

        Public Property MultiplePageCols As Integer = 3
        Public Property MultiplePageRows As Integer = 2

        Friend Sub New(ByVal owner As Viewer)
            m_owner = owner
        End Sub

        Public Property CurrentPage As Integer
            Get
                Return m_currentPage
            End Get
            Set(ByVal value As Integer)
                m_currentPage = value
                m_owner.ShowCurrentPage()
            End Set
        End Property

        ''' <summary>
        ''' スクロールで見えているページを現在のページにする（スクロールはしない）
        ''' </summary>
        Friend Sub SetCurrentPage(ByVal value As Integer)
            m_currentPage = value
        End Sub

        Public Property ViewType As ViewType
            Get
                Return m_viewType
            End Get
            Set(ByVal value As ViewType)
                m_viewType = value
                m_owner.LayoutPages()
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 目次（このビューアには目次の表示は無い）
    ''' </summary>
    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Class Viewer
        Inherits UserControl

        ' 既定のツールの Id（並びの順）
        Private Const ToolPrint As Integer = 3, ToolFind As Integer = 7, ToolSingle As Integer = 9,
            ToolMultiple As Integer = 10, ToolContinuous As Integer = 11, ToolZoomOut As Integer = 13,
            ToolZoomIn As Integer = 14, ToolZoom As Integer = 15, ToolPrevious As Integer = 17,
            ToolNext As Integer = 18, ToolPageNumber As Integer = 19

        ' ページの間隔（ピクセル）
        Private Const Gap As Integer = 12

        Private m_document As Global.DataDynamics.ActiveReports.Document.Document
        Private m_zoom As Single = 1
        ' 表示中の各ページの位置（ピクセル）と 1 インチのピクセル数
        Private ReadOnly m_places As New Dictionary(Of Integer, RectangleF)
        Private m_ppi As Single
        Private WithEvents m_canvas As New Canvas
        Private WithEvents m_toolbar As New Global.DataDynamics.ActiveReports.Toolbar.Toolbar

        Public ReadOnly Property ReportViewer As ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public Property TabTitleLength As Integer

        Public Event ToolClick(ByVal sender As Object, ByVal e As ToolClickEventArgs)

        Public Sub New()
            ReportViewer = New ReportViewer(Me)
            ' Only print, find, the three view types, zoom and the page moves act here; the other
            ' stock tools do nothing but raise ToolClick. ActiveReports's viewer acts on some of
            ' them itself, such as page setup and the table-of-contents toggle.
            Dim captions As String() = {"印刷設定", "パラメータ", "印刷...", "-", "ワイドページ", "スクロール", "検索", "-",
                "単一ページ", "複数ページ", "連続ページ", "-", "縮小", "拡大", "100%", "-", "前ページ", "次ページ", "", "-",
                "編集", "検索ダイアログ", "目次", "散布図"}
            For i As Integer = 0 To captions.Length - 1
                Dim t As Tool = If(captions(i) = "-", New Separator, New Global.DataDynamics.ActiveReports.Toolbar.Button)
                t.Id = i + 1
                t.Caption = captions(i)
                t.ToolTip = captions(i)
                Toolbar.Tools.Add(t)
            Next
            m_canvas.Dock = DockStyle.Fill
            Controls.Add(m_canvas)
            Controls.Add(m_toolbar.Strip)
        End Sub

        Public ReadOnly Property Toolbar As Global.DataDynamics.ActiveReports.Toolbar.Toolbar
            Get
                Return m_toolbar
            End Get
        End Property

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return m_document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                If m_document IsNot Nothing Then RemoveHandler m_document.Changed, AddressOf Document_Changed
                m_document = value
                If m_document IsNot Nothing Then AddHandler m_document.Changed, AddressOf Document_Changed
                Document_Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Private ReadOnly Property Pages As List(Of Page)
            Get
                Return If(m_document Is Nothing, New List(Of Page), m_document.Pages.Items)
            End Get
        End Property

        Private Sub Document_Changed(ByVal sender As Object, ByVal e As EventArgs)
            ReportViewer.CurrentPage = 0
            LayoutPages()
        End Sub

        ''' <summary>
        ''' 表示の形と倍率から各ページの位置を決める
        ''' </summary>
        Friend Sub LayoutPages()
            m_places.Clear()
            Dim pages As List(Of Page) = Me.Pages
            Dim cols As Integer = 1
            m_ppi = 96 * m_zoom
            If ReportViewer.ViewType = ViewType.MultiplePage AndAlso pages.Count > 0 Then
                cols = Math.Max(ReportViewer.MultiplePageCols, 1)
                Dim rows As Integer = Math.Max(ReportViewer.MultiplePageRows, 1)
                Dim fit As Single = Math.Min((m_canvas.ClientSize.Width - Gap * (cols + 1)) / (cols * pages(0).Width),
                                             (m_canvas.ClientSize.Height - Gap * (rows + 1)) / (rows * pages(0).Height))
                m_ppi = Math.Max(fit, 8) * m_zoom
            End If
            Dim x As Single = Gap, y As Single = Gap, rowHeight As Single = 0, width As Single = 0
            For i As Integer = 0 To pages.Count - 1
                If ReportViewer.ViewType = ViewType.Normal AndAlso i <> ReportViewer.CurrentPage Then Continue For
                Dim r As New RectangleF(x, y, pages(i).Width * m_ppi, pages(i).Height * m_ppi)
                m_places(i) = r
                rowHeight = Math.Max(rowHeight, r.Height)
                width = Math.Max(width, r.Right + Gap)
                x = r.Right + Gap
                If m_places.Count Mod cols = 0 Then
                    x = Gap
                    y += rowHeight + Gap
                    rowHeight = 0
                End If
            Next
            m_canvas.AutoScrollMinSize = New Size(CInt(width), CInt(y + rowHeight + Gap))
            ShowPageNumber()
            m_canvas.Invalidate()
        End Sub

        ''' <summary>
        ''' 現在のページを表示する（単一ページ表示では描き直し、ほかはそのページまでスクロール）
        ''' </summary>
        Friend Sub ShowCurrentPage()
            If ReportViewer.ViewType = ViewType.Normal Then
                LayoutPages()
            ElseIf m_places.ContainsKey(ReportViewer.CurrentPage) Then
                Dim r As RectangleF = m_places(ReportViewer.CurrentPage)
                m_canvas.AutoScrollPosition = New Point(CInt(r.X - Gap), CInt(r.Y - Gap))
                m_canvas.Invalidate()
                ShowPageNumber()
            End If
        End Sub

        ''' <summary>
        ''' The page number is only a button caption and can't be typed into, unlike the editable
        ''' page-number box on ActiveReports's toolbar.
        ''' </summary>
        Private Sub ShowPageNumber()
            Dim caption As String = If(Pages.Count = 0, "", (ReportViewer.CurrentPage + 1) & " / " & Pages.Count)
            For Each t As Tool In Toolbar.Tools
                If t.Id = ToolPageNumber AndAlso t.Caption <> caption Then t.Caption = caption
                If t.Id = ToolZoom Then t.Caption = CInt(m_zoom * 100) & "%"
            Next
        End Sub

        Private Sub m_canvas_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles m_canvas.Paint
            Dim g As Graphics = e.Graphics
            g.TranslateTransform(m_canvas.AutoScrollPosition.X, m_canvas.AutoScrollPosition.Y)
            For Each kv As KeyValuePair(Of Integer, RectangleF) In m_places
                Dim r As RectangleF = kv.Value
                g.FillRectangle(Brushes.White, r)
                g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                Pages(kv.Key).Draw(g, r.X, r.Y, m_ppi)
            Next
        End Sub

        Private Sub m_canvas_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles m_canvas.Scroll
            Dim top As Single = -m_canvas.AutoScrollPosition.Y
            For Each kv As KeyValuePair(Of Integer, RectangleF) In m_places
                If kv.Value.Bottom > top + Gap Then
                    ReportViewer.SetCurrentPage(kv.Key)
                    ShowPageNumber()
                    Return
                End If
            Next
        End Sub

        Private Sub m_canvas_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles m_canvas.Resize
            If ReportViewer.ViewType = ViewType.MultiplePage Then LayoutPages()
        End Sub

        Private Sub m_toolbar_Click(ByVal tool As Tool) Handles m_toolbar.Click
            Dim count As Integer = Pages.Count
            Select Case tool.Id
                Case ToolPrint
                    PrintPages()
                Case ToolFind
                    FindText()
                Case ToolSingle
                    ReportViewer.ViewType = ViewType.Normal
                Case ToolMultiple
                    ReportViewer.ViewType = ViewType.MultiplePage
                Case ToolContinuous
                    ReportViewer.ViewType = ViewType.Continuous
                Case ToolZoomOut, ToolZoomIn, ToolZoom
                    ' The zoom tool here is a button that goes back to 100% and shows the current
                    ' percent, while ActiveReports's toolbar offers a drop-down of zoom levels.
                    m_zoom = If(tool.Id = ToolZoom, 1, m_zoom * If(tool.Id = ToolZoomIn, 1.25!, 0.8!))
                    LayoutPages()
                Case ToolPrevious
                    If ReportViewer.CurrentPage > 0 Then ReportViewer.CurrentPage -= 1
                Case ToolNext
                    If ReportViewer.CurrentPage < count - 1 Then ReportViewer.CurrentPage += 1
            End Select
            RaiseEvent ToolClick(Me, New ToolClickEventArgs(tool))
        End Sub

        ''' <summary>
        ''' 現在のページの次から、文字列を含むページを探して表示する
        ''' </summary>
        Private Sub FindText()
            ' The search text is asked for in an InputBox, and the found page is shown whole with
            ' no mark on the match, unlike ActiveReports's viewer, which highlights what it finds.
            Dim text As String = InputBox("検索する文字列", "検索")
            If text = "" Then Return
            Dim count As Integer = Pages.Count
            For k As Integer = 1 To count
                Dim i As Integer = (ReportViewer.CurrentPage + k) Mod count
                If Pages(i).Contains(text) Then
                    ReportViewer.CurrentPage = i
                    Return
                End If
            Next
            MessageBox.Show("「" & text & "」は見つかりませんでした。", "検索")
        End Sub

        ''' <summary>
        ''' 印刷ダイアログで選んだプリンタに全ページを印刷する
        ''' </summary>
        Private Sub PrintPages()
            Dim pages As List(Of Page) = Me.Pages
            If pages.Count = 0 Then Return
            ' Every page is printed whatever is set in the dialog, and no page range is offered
            ' there. ActiveReports's viewer lets the user print a chosen range of pages.
            Using doc As New PrintDocument, dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                doc.DocumentName = If(FindForm()?.Text, m_document.Name)
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                Dim index As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(s As Object, e As PrintPageEventArgs)
                        pages(index).Draw(e.Graphics, -e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY, 100)
                        index += 1
                        e.HasMorePages = index < pages.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' ページを描く面（スクロールできる）
        ''' </summary>
        Private Class Canvas
            Inherits Panel

            Public Sub New()
                AutoScroll = True
                DoubleBuffered = True
                BackColor = SystemColors.ControlDark
            End Sub

            Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
                MyBase.OnScroll(se)
                Invalidate()
            End Sub

            Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
                MyBase.OnMouseWheel(e)
                OnScroll(New ScrollEventArgs(ScrollEventType.ThumbPosition, -AutoScrollPosition.Y))
            End Sub

        End Class

    End Class

End Namespace
