' Stand-in for the ActiveReports report engine (its style-sheet part), written from the program's
' callers: the report designers add the "Normal" and heading rules; the stand-in only reads the
' font size of "Normal" as the default size of a report's texts.

Namespace Global.DDCssLib

    ''' <summary>
    ''' 名前付きのスタイル（CSS 形式の文字列）
    ''' </summary>
    Public Class StyleSheetRule

        Friend ReadOnly CssText As String
        Friend ReadOnly Name As String

        Public Sub New(ByVal cssText As String, ByVal name As String)
            Me.CssText = cssText
            Me.Name = name
        End Sub

        Public Sub New(ByVal cssText As String, ByVal name As String, ByVal baseName As String)
            Me.New(cssText, name)
        End Sub

    End Class

    ''' <summary>
    ''' レポートのスタイルシート
    ''' </summary>
    Public Class StyleSheet

        Private ReadOnly m_rules As New List(Of StyleSheetRule)

        Public Sub Add(ByVal rule As StyleSheetRule)
            m_rules.Add(rule)
        End Sub

        ''' <summary>
        ''' 「Normal」の文字サイズ（pt）。無ければ 10pt。
        ''' </summary>
        Friend Function NormalFontSize() As Single
            For Each r As StyleSheetRule In m_rules
                If r.Name = "Normal" Then
                    Dim size As String = DataDynamics.ActiveReports.Css.Value(r.CssText, "font-size")
                    If size.EndsWith("pt") Then Return CSng(Val(size))
                End If
            Next
            Return 10.0!
        End Function

    End Class

End Namespace
