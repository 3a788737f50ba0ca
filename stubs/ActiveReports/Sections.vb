' Stand-in for the ActiveReports report engine (its sections), written from the program's callers:
' a section holds its controls, raises Format each time it is printed and then turns its visible
' controls into a band of page items; a sub-report's output grows the section where it sits.

Imports DataDynamics.ActiveReports.Document

Namespace Global.DataDynamics.ActiveReports

    ''' <summary>
    ''' 印刷された一つのセクション：上端からの位置（インチ）で並べた内容、高さ、改ページの位置
    ''' </summary>
    Friend Class Band

        Friend ReadOnly Items As New List(Of PageItem)
        Friend ReadOnly Breaks As New List(Of Single)
        Friend Height As Single

        ''' <summary>
        ''' 別の帯の内容を (dx, dy) にずらして加える
        ''' </summary>
        Friend Sub Add(ByVal other As Band, ByVal dx As Single, ByVal dy As Single)
            For Each item As PageItem In other.Items
                Items.Add(item.Moved(dx, dy))
            Next
            For Each y As Single In other.Breaks
                Breaks.Add(y + dy)
            Next
        End Sub

    End Class

    Public MustInherit Class Section

        Public ReadOnly Property Controls As New ControlCollection
        Public Property Name As String
        Public Property Height As Single
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean

        Public Event Format As EventHandler

        ''' <summary>
        ''' Format を起こしてから内容を帯にする。サブレポートの出力が枠より高ければ、その下のコントロールを下げる。
        ''' </summary>
        Friend Function Print() As Band
            RaiseEvent Format(Me, EventArgs.Empty)
            Dim band As New Band
            Dim grown As New List(Of SubReport)
            For Each c As ARControl In Controls.Items
                Dim sr As SubReport = TryCast(c, SubReport)
                If sr IsNot Nothing AndAlso sr.Visible AndAlso sr.Report IsNot Nothing Then
                    sr.Output = sr.Report.RunBody()
                    grown.Add(sr)
                End If
            Next
            Dim growth As Func(Of Single, Single) =
                Function(y) grown.Where(Function(s) y >= s.Top + s.Height - 0.001!).
                                  Sum(Function(s) Math.Max(0!, s.Output.Height - s.Height))
            For Each c As ARControl In Controls.Items
                Dim sr As SubReport = TryCast(c, SubReport)
                If c.Visible AndAlso (sr Is Nothing OrElse grown.Contains(sr)) Then
                    Dim ln As Line = TryCast(c, Line)
                    c.Print(band, growth(If(ln Is Nothing, c.Top, Math.Min(ln.Y1, ln.Y2))))
                End If
            Next
            ' The height grows only by sub-report overflow, whatever CanGrow says, and never
            ' shrinks. In ActiveReports, CanGrow also lets a section grow to fit its growing text,
            ' and CanShrink lets it shrink.
            band.Height = Height + growth(Single.MaxValue)
            Return band
        End Function

    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnSpacing As Single
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    ''' <summary>
    ''' レポートのセクション（追加順＝印刷順）
    ''' </summary>
    Public Class SectionCollection

        Friend ReadOnly Items As New List(Of Section)

        Public Sub Add(ByVal section As Section)
            Items.Add(section)
        End Sub

    End Class

End Namespace
