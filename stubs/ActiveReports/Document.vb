' Stand-in for the ActiveReports report engine (the printed document), written from the program's
' callers: a document is the list of pages a report run produced; each page keeps what was
' printed on it (texts at their places, lines, boxes, pictures, in inches) and can draw itself
' for the viewer and the printer. Pages.AddRange appends another document's pages.

Namespace Global.DataDynamics.ActiveReports

    ''' <summary>
    ''' スタイル文字列（「font-size: 9pt; text-align: center; ...」）の読み取り
    ''' </summary>
    Friend Module Css

        ''' <summary>
        ''' key の値（無ければ空文字列）
        ''' </summary>
        Friend Function Value(ByVal css As String, ByVal key As String) As String
            For Each part As String In If(css, "").Split(";"c)
                Dim kv As String() = part.Split(":"c)
                If kv.Length = 2 AndAlso kv(0).Trim().ToLower() = key Then Return kv(1).Trim().ToLower()
            Next
            Return ""
        End Function

    End Module

End Namespace

Namespace Global.DataDynamics.ActiveReports.Document

    ''' <summary>
    ''' Only Portrait is defined in this stub; ActiveReports also offers Landscape.
    ''' </summary>
    Public Enum PageOrientation
        Portrait
    End Enum

    ''' <summary>
    ''' ページに印刷された一つのもの（文字列・線・四角形・画像）。位置はインチ。
    ''' </summary>
    Friend Class PageItem

        Friend Const SummaryPageNumber As Integer = 1
        Friend Const SummaryPageCount As Integer = 2

        Friend Enum Kinds
            Text
            Line
            Box
            Image
        End Enum

        Friend Kind As Kinds
        ' 線は (X, Y)-(X2, Y2)、そのほかは (X, Y) から幅 W・高さ H
        Friend X, Y, W, H, X2, Y2 As Single
        Friend Text As String
        ' 0 はレポートの標準の大きさ
        Friend FontSize As Single
        Friend Bold As Boolean
        Friend Align As StringAlignment
        Friend VAlign As StringAlignment
        Friend Color As Color = Color.Black
        Friend BackColor As Color = Color.Transparent
        Friend Weight As Single = 1
        Friend Image As Image
        Friend Summary As Integer

        ''' <summary>
        ''' 上端（改ページの判定に使う）
        ''' </summary>
        Friend ReadOnly Property Top As Single
            Get
                Return If(Kind = Kinds.Line, Math.Min(Y, Y2), Y)
            End Get
        End Property

        Friend Shared Function NewText(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal text As String, ByVal style As String) As PageItem
            Dim it As New PageItem With {.Kind = Kinds.Text, .X = x, .Y = y, .W = w, .H = h, .Text = If(text, "")}
            Dim size As String = Css.Value(style, "font-size")
            If size.EndsWith("pt") Then it.FontSize = CSng(Val(size))
            it.Bold = (Css.Value(style, "font-weight") = "bold")
            it.Align = AlignmentOf(Css.Value(style, "text-align"), "center", "right")
            it.VAlign = AlignmentOf(Css.Value(style, "vertical-align"), "middle", "bottom")
            Return it
        End Function

        Private Shared Function AlignmentOf(ByVal value As String, ByVal center As String, ByVal far As String) As StringAlignment
            If value = center Then Return StringAlignment.Center
            If value = far Then Return StringAlignment.Far
            Return StringAlignment.Near
        End Function

        Friend Shared Function NewLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal weight As Single, ByVal color As Color) As PageItem
            Return New PageItem With {.Kind = Kinds.Line, .X = x1, .Y = y1, .X2 = x2, .Y2 = y2, .Weight = weight, .Color = color}
        End Function

        Friend Shared Function NewBox(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal back As Color, ByVal line As Color) As PageItem
            Return New PageItem With {.Kind = Kinds.Box, .X = x, .Y = y, .W = w, .H = h, .BackColor = back, .Color = line}
        End Function

        Friend Shared Function NewImage(ByVal x As Single, ByVal y As Single, ByVal w As Single, ByVal h As Single, ByVal image As Image) As PageItem
            Return New PageItem With {.Kind = Kinds.Image, .X = x, .Y = y, .W = w, .H = h, .Image = image}
        End Function

        ''' <summary>
        ''' (dx, dy) ずらした写し
        ''' </summary>
        Friend Function Moved(ByVal dx As Single, ByVal dy As Single) As PageItem
            Dim it As PageItem = DirectCast(MemberwiseClone(), PageItem)
            it.X += dx : it.X2 += dx
            it.Y += dy : it.Y2 += dy
            Return it
        End Function

    End Class

    ''' <summary>
    ''' 1 ページ分の印刷結果
    ''' </summary>
    Friend Class Page

        ''' <summary>
        ''' 画面・印刷で使う日本語の字体（あるもの）
        ''' </summary>
        Private Shared ReadOnly FontName As String = FindFontName()

        Friend ReadOnly Width, Height As Single
        Friend ReadOnly Number As Integer
        Friend ReadOnly Items As New List(Of PageItem)

        Friend Sub New(ByVal width As Single, ByVal height As Single, ByVal number As Integer)
            Me.Width = width
            Me.Height = height
            Me.Number = number
        End Sub

        Friend Sub Add(ByVal item As PageItem)
            If item.Summary = PageItem.SummaryPageNumber Then item.Text = CStr(Number)
            Items.Add(item)
        End Sub

        Friend Sub SetPageCount(ByVal count As Integer)
            For Each it As PageItem In Items
                If it.Summary = PageItem.SummaryPageCount Then it.Text = CStr(count)
            Next
        End Sub

        ''' <summary>
        ''' 内容を含む文字列があるか（検索）
        ''' </summary>
        Friend Function Contains(ByVal text As String) As Boolean
            Return Items.Exists(Function(it) it.Kind = PageItem.Kinds.Text AndAlso it.Text.Contains(text))
        End Function

        ''' <summary>
        ''' 左上 (left, top) から 1 インチ = ppi の単位でページを描く
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal left As Single, ByVal top As Single, ByVal ppi As Single)
            Dim r As Func(Of Single, Single, Single, Single, RectangleF) =
                Function(x, y, w, h) New RectangleF(left + x * ppi, top + y * ppi, w * ppi, h * ppi)
            For Each it As PageItem In Items
                Select Case it.Kind
                    Case PageItem.Kinds.Text
                        Using f As New Font(FontName, Math.Max(it.FontSize * ppi / 72, 1), If(it.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.World),
                              b As New SolidBrush(it.Color),
                              sf As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip) With {.Alignment = it.Align, .LineAlignment = it.VAlign}
                            ' 行は PDF と同じ所で分け、PDF と同じく折り返さず枠で切らない（Mono の GDI+ は空白の並びや日本語を別の所で折り返し、字を枠より広く測る）
                            g.DrawString(String.Join(vbLf, Export.Pdf.PdfExport.Wrap(it.Text, it.W, it.FontSize / 72)), f, b, r(it.X, it.Y, it.W, it.H), sf)
                        End Using
                    Case PageItem.Kinds.Line
                        Using p As New Pen(it.Color, Math.Max(it.Weight * ppi / 96, 1))
                            g.DrawLine(p, left + it.X * ppi, top + it.Y * ppi, left + it.X2 * ppi, top + it.Y2 * ppi)
                        End Using
                    Case PageItem.Kinds.Box
                        Dim rc As RectangleF = r(it.X, it.Y, it.W, it.H)
                        Using b As New SolidBrush(it.BackColor), p As New Pen(it.Color)
                            g.FillRectangle(b, rc)
                            g.DrawRectangle(p, rc.X, rc.Y, rc.Width, rc.Height)
                        End Using
                    Case PageItem.Kinds.Image
                        g.DrawImage(it.Image, r(it.X, it.Y, it.W, it.H))
                End Select
            Next
        End Sub

        Private Shared Function FindFontName() As String
            Using fonts As New System.Drawing.Text.InstalledFontCollection
                Dim names As New List(Of String)(fonts.Families.Select(Function(f) f.Name))
                For Each name As String In {"MS Gothic", "ＭＳ ゴシック", "Noto Sans CJK JP", "IPAGothic"}
                    If names.Contains(name) Then Return name
                Next
            End Using
            Return FontFamily.GenericSansSerif.Name
        End Function

    End Class

    ''' <summary>
    ''' 文書のページ
    ''' </summary>
    Public Class PagesCollection

        Friend ReadOnly Items As New List(Of Page)
        Private ReadOnly m_owner As Document

        Friend Sub New(ByVal owner As Document)
            m_owner = owner
        End Sub

        ''' <summary>
        ''' 別の文書のページを後ろに加える
        ''' </summary>
        Public Sub AddRange(ByVal pages As PagesCollection)
            Items.AddRange(pages.Items)
            m_owner.OnChanged()
        End Sub

    End Class

    ''' <summary>
    ''' レポートの実行結果（ページの並び）
    ''' </summary>
    Public Class Document

        Friend ReadOnly Name As String
        Public ReadOnly Property Pages As PagesCollection

        ''' <summary>
        ''' ページが変わった（ビューアが描き直す）
        ''' </summary>
        Friend Event Changed As EventHandler

        Public Sub New(ByVal name As String)
            Me.Name = name
            Pages = New PagesCollection(Me)
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
