' Stand-in for the ActiveReports report engine (its PDF export), written from the program's callers:
' Export writes the document's pages to a PDF file, each page with its texts at their places and
' its lines and boxes (pictures are left out). The texts use the Japanese font HeiseiKakuGo-W5,
' which PDF readers supply themselves (not embedded), in UTF-16 (UniJIS-UCS2-H, with the Latin letters and
' half-width kana set half-width), so Japanese text stays readable and searchable.

Imports System.IO
Imports System.Text
Imports DataDynamics.ActiveReports.Document

Namespace Global.DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' 文書の全ページを PDF ファイルに書く
        ''' </summary>
        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal filePath As String)
            Dim pages As List(Of Page) = document.Pages.Items
            ' 1 カタログ, 2 ページの並び, 3 字体, 4 以降 ページと内容
            Dim objects As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Count " & pages.Count & " /Kids [" &
                    String.Join(" ", pages.Select(Function(p, i) (4 + 2 * i) & " 0 R")) & "] >>",
                "<< /Type /Font /Subtype /Type0 /BaseFont /HeiseiKakuGo-W5 /Encoding /UniJIS-UCS2-H " &
                    "/DescendantFonts [<< /Type /Font /Subtype /CIDFontType0 /BaseFont /HeiseiKakuGo-W5 " &
                    "/CIDSystemInfo << /Registry (Adobe) /Ordering (Japan1) /Supplement 2 >> " &
                    "/FontDescriptor << /Type /FontDescriptor /FontName /HeiseiKakuGo-W5 /Flags 4 " &
                    "/FontBBox [-92 -250 1010 922] /ItalicAngle 0 /Ascent 752 /Descent -250 /CapHeight 737 /StemV 114 >> " &
                    "/DW 1000 /W [1 95 500 327 389 500] >>] >>"}
            For i As Integer = 0 To pages.Count - 1
                Dim content As String = PageContent(pages(i))
                objects.Add(String.Format(Globalization.CultureInfo.InvariantCulture,
                    "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /Font << /F1 3 0 R >> >> /Contents {2} 0 R >>",
                    pages(i).Width * 72, pages(i).Height * 72, 5 + 2 * i))
                objects.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
            Next

            Using w As New StreamWriter(filePath, False, Encoding.ASCII)
                w.NewLine = vbLf
                w.Write("%PDF-1.4" & vbLf)
                Dim offsets As New List(Of Long)
                For i As Integer = 0 To objects.Count - 1
                    w.Flush()
                    offsets.Add(w.BaseStream.Position)
                    w.Write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                w.Flush()
                Dim xref As Long = w.BaseStream.Position
                w.Write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o As Long In offsets
                    w.Write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                w.Write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf &
                        "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub

        ''' <summary>
        ''' 1 ページの描画命令（PDF の座標は左下から、1 インチ = 72）
        ''' </summary>
        Private Shared Function PageContent(ByVal page As Page) As String
            Dim sb As New StringBuilder
            Dim n As Func(Of Single, String) = Function(v) v.ToString("0.##", Globalization.CultureInfo.InvariantCulture)
            Dim px As Func(Of Single, String) = Function(x) n(x * 72)
            Dim py As Func(Of Single, String) = Function(y) n((page.Height - y) * 72)
            Dim rgb As Func(Of Color, String) = Function(c) n(c.R / 255.0!) & " " & n(c.G / 255.0!) & " " & n(c.B / 255.0!)
            For Each it As PageItem In page.Items
                Select Case it.Kind
                    Case PageItem.Kinds.Line
                        sb.Append(n(it.Weight * 72 / 96) & " w " & rgb(it.Color) & " RG " & px(it.X) & " " & py(it.Y) & " m " &
                                  px(it.X2) & " " & py(it.Y2) & " l S" & vbLf)
                    Case PageItem.Kinds.Box
                        Dim rect As String = px(it.X) & " " & py(it.Y + it.H) & " " & n(it.W * 72) & " " & n(it.H * 72) & " re "
                        If it.BackColor.A > 0 Then sb.Append(rgb(it.BackColor) & " rg " & rect & "f" & vbLf)
                        sb.Append("0.75 w " & rgb(it.Color) & " RG " & rect & "S" & vbLf)
                    Case PageItem.Kinds.Text
                        Dim size As Single = it.FontSize / 72
                        Dim lines As List(Of String) = Wrap(it.Text, it.W, size)
                        Dim y As Single = it.Y + size * 0.88!
                        If it.VAlign <> StringAlignment.Near Then
                            y += (it.H - size * lines.Count) / If(it.VAlign = StringAlignment.Center, 2, 1)
                        End If
                        For Each line As String In lines
                            Dim x As Single = it.X
                            If it.Align <> StringAlignment.Near Then
                                x += (it.W - TextWidth(line, size)) / If(it.Align = StringAlignment.Center, 2, 1)
                            End If
                            sb.Append("BT /F1 " & n(it.FontSize) & " Tf " & rgb(it.Color) & " rg " & px(x) & " " & py(y) & " Td <" &
                                      String.Concat(line.Select(Function(c) AscW(c).ToString("X4"))) & "> Tj ET" & vbLf)
                            y += size
                        Next
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' 幅（インチ）。半角は文字の大きさの半分、全角は文字の大きさ。
        ''' </summary>
        Private Shared Function TextWidth(ByVal text As String, ByVal size As Single) As Single
            ' Widths here are only estimated, as half or whole font size per character class, so
            ' wrapping and alignment can differ from ActiveReports, which measures text with the
            ' actual font.
            Return text.Sum(Function(c) If(AscW(c) < &H100 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F), 0.5!, 1.0!)) * size
        End Function

        ''' <summary>
        ''' 改行と枠の幅で行に分ける（折り返した行の頭の空白は落とす）
        ''' </summary>
        Friend Shared Function Wrap(ByVal text As String, ByVal width As Single, ByVal size As Single) As List(Of String)
            Dim lines As New List(Of String)
            For Each part As String In text.Replace(vbCrLf, vbLf).Split(CChar(vbLf), CChar(vbCr))
                Dim line As String = ""
                Dim wrapped As Boolean = False
                For Each c As Char In part
                    If line <> "" AndAlso TextWidth(line & c, size) > width + 0.01! Then
                        lines.Add(line.TrimEnd())
                        line = ""
                        wrapped = True
                    End If
                    If Not (wrapped AndAlso line = "" AndAlso c = " "c) Then line &= c
                Next
                lines.Add(line.TrimEnd())
            Next
            Return lines
        End Function

    End Class

End Namespace
