' Stand-in for the ActiveReports report engine (its report controls), written from the program's
' callers: the controls keep what the report designers set (positions and sizes in inches) and,
' when their section is printed, put their text, lines and boxes on the page.

Imports DataDynamics.ActiveReports.Document

Namespace Global.DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Enum SummaryType
        None
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        All
    End Enum

    Public Enum SizeModes
        Stretch
    End Enum

    ''' <summary>
    ''' 罫線（上下左右）
    ''' </summary>
    Public Class Border
        Public TopColor As Color = Color.Black
        Public BottomColor As Color = Color.Black
        Public LeftColor As Color = Color.Black
        Public RightColor As Color = Color.Black
        Public TopStyle As BorderLineStyle
        Public BottomStyle As BorderLineStyle
        Public LeftStyle As BorderLineStyle
        Public RightStyle As BorderLineStyle
    End Class

    ''' <summary>
    ''' レポートのコントロール。位置と大きさはセクション内のインチ。
    ''' </summary>
    Public MustInherit Class ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Border As New Border
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        ''' <summary>
        ''' Visible is never checked, so Print puts a hidden control on the page as well;
        ''' ActiveReports leaves out a control whose Visible is False.
        ''' </summary>
        Public Property Visible As Boolean = True

        Public WriteOnly Property Size As SizeF
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        ''' <summary>
        ''' 印刷する内容を帯に加える（dy はサブレポートが伸びた分のずれ）
        ''' </summary>
        Friend Overridable Sub Print(ByVal band As Band, ByVal dy As Single)
            Dim b As Border = Border
            Dim x2 As Single = Left + Width
            Dim y As Single = Top + dy
            Dim y2 As Single = y + Height
            If b.TopStyle = BorderLineStyle.Solid Then band.Items.Add(PageItem.NewLine(Left, y, x2, y, 1, b.TopColor))
            If b.BottomStyle = BorderLineStyle.Solid Then band.Items.Add(PageItem.NewLine(Left, y2, x2, y2, 1, b.BottomColor))
            If b.LeftStyle = BorderLineStyle.Solid Then band.Items.Add(PageItem.NewLine(Left, y, Left, y2, 1, b.LeftColor))
            If b.RightStyle = BorderLineStyle.Solid Then band.Items.Add(PageItem.NewLine(x2, y, x2, y2, 1, b.RightColor))
        End Sub

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>
    ''' ラベル
    ''' </summary>
    Public Class Label
        Inherits ARControl

        Public Property Text As String
        Public Property Style As String
        Public Property HyperLink As String

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            band.Items.Add(PageItem.NewText(Left, Top + dy, Width, Height, Text, Style))
            MyBase.Print(band, dy)
        End Sub

    End Class

    ''' <summary>
    ''' テキストボックス。集計 PageCount は累計（All）でページ番号、そのほかは総ページ数を印刷する。
    ''' </summary>
    Public Class TextBox
        Inherits ARControl

        Public Property Text As String
        Public Property Style As String
        ''' <summary>
        ''' CanGrow is never read, so a text box keeps its designed height; in ActiveReports a
        ''' CanGrow text box grows to fit its text.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        ''' <summary>
        ''' OutputFormat is never applied, so Text is printed as it stands; ActiveReports formats
        ''' the value with this string.
        ''' </summary>
        Public Property OutputFormat As String
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            Dim item As PageItem = PageItem.NewText(Left, Top + dy, Width, Height, Text, Style)
            If SummaryType = SummaryType.PageCount Then
                item.Summary = If(SummaryRunning = SummaryRunning.All, PageItem.SummaryPageNumber, PageItem.SummaryPageCount)
            End If
            band.Items.Add(item)
            MyBase.Print(band, dy)
        End Sub

    End Class

    ''' <summary>
    ''' 線（X1,Y1 から X2,Y2）
    ''' </summary>
    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            band.Items.Add(PageItem.NewLine(X1, Y1 + dy, X2, Y2 + dy, LineWeight, Color.Black))
        End Sub

    End Class

    ''' <summary>
    ''' 図形（四角形）
    ''' </summary>
    Public Class Shape
        Inherits ARControl

        Public Property BackColor As Color = Color.Transparent
        Public Property LineColor As Color = Color.Black
        Public Property RoundingRadius As Single

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            band.Items.Add(PageItem.NewBox(Left, Top + dy, Width, Height, BackColor, LineColor))
            MyBase.Print(band, dy)
        End Sub

    End Class

    ''' <summary>
    ''' 画像（枠いっぱいに伸ばして印刷）
    ''' </summary>
    Public Class Picture
        Inherits ARControl

        Public Property Image As Image
        Public Property ImageData As System.IO.Stream
        Public Property SizeMode As SizeModes
        Public Property LineColor As Color = Color.Black
        Public Property LineWeight As Single = 1

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            If Image IsNot Nothing Then band.Items.Add(PageItem.NewImage(Left, Top + dy, Width, Height, Image))
            MyBase.Print(band, dy)
        End Sub

    End Class

    ''' <summary>
    ''' 改ページ（この位置から次のページ）
    ''' </summary>
    Public Class PageBreak
        Inherits ARControl

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            band.Breaks.Add(Top + dy)
        End Sub

    End Class

    ''' <summary>
    ''' サブレポート。セクションの印刷時に Report を実行し、その出力をこの位置に置く。
    ''' </summary>
    Public Class SubReport
        Inherits ARControl

        Public Property Report As ActiveReport3
        Public Property ReportName As String
        Public Property CloseBorder As Boolean

        ''' <summary>
        ''' Report の本体の出力（Run で一度だけ作る）
        ''' </summary>
        Friend Output As Band

        Friend Overrides Sub Print(ByVal band As Band, ByVal dy As Single)
            ' The same Output band is placed each time this section prints; ActiveReports runs the
            ' subreport again every time its section prints.
            band.Add(Output, Left, Top + dy)
            MyBase.Print(band, dy)
        End Sub

    End Class

    ''' <summary>
    ''' セクションのコントロール
    ''' </summary>
    Public Class ControlCollection

        Friend ReadOnly Items As New List(Of ARControl)

        Public Sub AddRange(ByVal controls As ARControl())
            Items.AddRange(controls)
        End Sub

    End Class

End Namespace
