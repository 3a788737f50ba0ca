' Stand-in for the ActiveReports report engine (the report and its run), written from the program's
' callers. Run raises ReportStart, then prints the sections in report order (report header, group
' headers, one Detail per record, group footers, report footer) with a page header and footer on
' every page between PageStart and PageEnd. A report that handles FetchData gets one record per
' FetchData until the handler sets EOF; any other report prints one record. A section that does
' not fit on the rest of a page goes to the next one, a PageBreak starts a new page, and a section
' taller than a page is cut at the page bottoms. No measuring of texts: sizes are as designed.

Imports DataDynamics.ActiveReports.Document

Namespace Global.DataDynamics.ActiveReports

    ''' <summary>
    ''' 用紙の余白（インチ）
    ''' </summary>
    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>
    ''' 用紙の設定（インチ）
    ''' </summary>
    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean = True
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public Property PaperWidth As Single = 8.5
        Public Property PaperHeight As Single = 11
        ''' <summary>
        ''' Orientation is kept but never read, so a page is always PaperWidth wide and PaperHeight
        ''' tall; ActiveReports instead lays out a landscape page with its two sides swapped.
        ''' </summary>
        Public Property Orientation As PageOrientation
        ''' <summary>
        ''' MirrorMargins is never read, so every page is shifted right by Margins.Left;
        ''' ActiveReports swaps the left and right margins on facing pages when this is set.
        ''' </summary>
        Public Property MirrorMargins As Boolean
        Public ReadOnly Property Margins As New Margins
    End Class

    ''' <summary>
    ''' レポート。Run で Document にページを作る。
    ''' </summary>
    Public Class ActiveReport3
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' FetchData の引数。EOF を True にするとレコードの終わり。
        ''' </summary>
        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean = True
        End Class

        Public Event ReportStart As EventHandler
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler
        Public Event ReportEnd As EventHandler
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New DDCssLib.StyleSheet
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public Property ScriptLanguage As String

        ' 実行中のページ
        Private m_page As Page
        Private m_y As Single
        Private m_bodyTop As Single

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub Run()
            Run(True)
        End Sub

        Public Sub Run(ByVal syncDocument As Boolean)
            Document.Pages.Items.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            NewPage()
            Dim pending As Boolean = False
            For Each band As Band In Bands()
                Dim tops As New List(Of Single)(band.Breaks)
                tops.Sort()
                tops.Insert(0, 0)
                tops.Add(band.Height)
                For i As Integer = 0 To tops.Count - 2
                    Dim top As Single = tops(i), bottom As Single = Math.Max(tops(i), tops(i + 1))
                    Dim last As Boolean = (i = tops.Count - 2), firstPart As Boolean = (i = 0)
                    Dim part As List(Of PageItem) = band.Items.FindAll(Function(it) (it.Top >= top OrElse firstPart) AndAlso (it.Top < bottom OrElse last))
                    If i > 0 Then pending = True
                    If part.Count > 0 Then
                        If pending Then NewPage()
                        pending = False
                        Place(part, top, bottom - top)
                    End If
                Next
            Next
            EndPage()
            For Each p As Page In Document.Pages.Items
                p.SetPageCount(Document.Pages.Items.Count)
            Next
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
            Document.OnChanged()
        End Sub

        ''' <summary>
        ''' サブレポートとして実行：本体のセクションを縦に並べた一つの帯（ページヘッダ・フッタなし）
        ''' </summary>
        Friend Function RunBody() As Band
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim body As New Band
            For Each band As Band In Bands()
                body.Add(band, 0, body.Height)
                body.Height += band.Height
            Next
            Dim size As Single = StyleSheet.NormalFontSize()
            For Each it As PageItem In body.Items.FindAll(Function(x) x.FontSize = 0)
                it.FontSize = size
            Next
            Return body
        End Function

        ''' <summary>
        ''' 本体のセクションを印刷順に印刷する
        ''' </summary>
        Private Iterator Function Bands() As IEnumerable(Of Band)
            For Each s As Section In Sections.Items.OfType(Of ReportHeader)()
                Yield s.Print()
            Next
            Dim first As Boolean = True
            Do
                If FetchDataEvent IsNot Nothing Then
                    Dim args As New FetchEventArgs
                    RaiseEvent FetchData(Me, args)
                    If args.EOF Then Exit Do
                ElseIf Not first Then
                    Exit Do
                End If
                If first Then
                    For Each s As Section In Sections.Items.OfType(Of GroupHeader)()
                        Yield s.Print()
                    Next
                    first = False
                End If
                For Each s As Section In Sections.Items.OfType(Of Detail)()
                    Yield s.Print()
                Next
            Loop
            If first Then
                For Each s As Section In Sections.Items.OfType(Of GroupHeader)()
                    Yield s.Print()
                Next
            End If
            For Each s As Section In Sections.Items.OfType(Of GroupFooter)()
                Yield s.Print()
            Next
            For Each s As Section In Sections.Items.OfType(Of ReportFooter)()
                Yield s.Print()
            Next
        End Function

        ''' <summary>
        ''' 本文の下端（ページフッタの上）
        ''' </summary>
        Private Function BodyBottom() As Single
            Dim footer As Section = Sections.Items.OfType(Of PageFooter)().FirstOrDefault()
            Return PageSettings.PaperHeight - PageSettings.Margins.Bottom - If(footer Is Nothing, 0, footer.Height)
        End Function

        ''' <summary>
        ''' 高さ h の内容を今のページに置く。入らなければ次のページへ、1 ページより高ければページの下端で切る。
        ''' </summary>
        Private Sub Place(ByVal items As List(Of PageItem), ByVal top As Single, ByVal h As Single)
            If m_y + h > BodyBottom() AndAlso m_y > m_bodyTop Then NewPage()
            Dim rest As New List(Of PageItem)(items)
            Do
                Dim room As Single = BodyBottom() - m_y
                Dim cut As Single = If(h <= room, Single.MaxValue, top + Math.Max(room, 0.01!))
                For Each it As PageItem In rest.FindAll(Function(x) x.Top < cut)
                    Put(it, m_y - top)
                    rest.Remove(it)
                Next
                If h <= room Then
                    m_y += h
                    Exit Do
                End If
                h -= cut - top
                top = cut
                NewPage()
            Loop
        End Sub

        Private Sub NewPage()
            EndPage()
            m_page = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight, Document.Pages.Items.Count + 1)
            RaiseEvent PageStart(Me, EventArgs.Empty)
            m_y = PageSettings.Margins.Top
            For Each s As Section In Sections.Items.OfType(Of PageHeader)()
                Dim band As Band = s.Print()
                For Each it As PageItem In band.Items
                    Put(it, m_y)
                Next
                m_y += band.Height
            Next
            m_bodyTop = m_y
        End Sub

        Private Sub EndPage()
            If m_page Is Nothing Then Return
            For Each s As Section In Sections.Items.OfType(Of PageFooter)()
                Dim band As Band = s.Print()
                For Each it As PageItem In band.Items
                    Put(it, BodyBottom())
                Next
            Next
            Document.Pages.Items.Add(m_page)
            m_page = Nothing
            RaiseEvent PageEnd(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' 本文の内容を左余白と y だけずらして今のページに置く（文字の大きさの指定が無ければ標準の大きさ）
        ''' </summary>
        Private Sub Put(ByVal item As PageItem, ByVal dy As Single)
            item = item.Moved(PageSettings.Margins.Left, dy)
            If item.FontSize = 0 Then item.FontSize = StyleSheet.NormalFontSize()
            m_page.Add(item)
        End Sub

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
