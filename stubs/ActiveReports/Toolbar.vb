' Stand-in for the ActiveReports report engine (the viewer's toolbar), written from the program's
' callers: the viewer forms remove stock tools by index, retitle others and insert their own
' button, so Tools holds the stock tools in a fixed order (see Viewer.vb) and a click on any tool
' is handed to the viewer, which raises ToolClick with it.

Imports System.Collections.ObjectModel

Namespace Global.DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        TextAndIcon
    End Enum

    ''' <summary>
    ''' ツールバーの項目
    ''' </summary>
    Public MustInherit Class Tool

        Private m_caption, m_toolTip As String
        Friend Owner As ToolsCollection

        Public Property Id As Integer

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                Owner?.Changed()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return m_toolTip
            End Get
            Set(ByVal value As String)
                m_toolTip = value
                Owner?.Changed()
            End Set
        End Property

    End Class

    ''' <summary>
    ''' ボタン（画像は無く、見出しを表示する）
    ''' </summary>
    Public Class Button
        Inherits Tool
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle
    End Class

    ''' <summary>
    ''' 区切り線
    ''' </summary>
    Friend Class Separator
        Inherits Tool
    End Class

    ''' <summary>
    ''' ツールバーの項目の並び。変わるたびにツールバーを作り直す。
    ''' </summary>
    Public Class ToolsCollection
        Inherits Collection(Of Tool)

        Private ReadOnly m_owner As Toolbar

        Friend Sub New(ByVal owner As Toolbar)
            m_owner = owner
        End Sub

        Friend Sub Changed()
            m_owner.Rebuild()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Tool)
            item.Owner = Me
            MyBase.SetItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub

    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Tool As Tool

        Friend Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub

    End Class

    ''' <summary>
    ''' ビューアのツールバー（Windows フォームの ToolStrip に表示する）
    ''' </summary>
    Public Class Toolbar

        Friend ReadOnly Strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Public ReadOnly Property Tools As ToolsCollection

        ''' <summary>
        ''' 項目がクリックされた
        ''' </summary>
        Friend Event Click(ByVal tool As Tool)

        Friend Sub New()
            Tools = New ToolsCollection(Me)
        End Sub

        Public Property Font As Font
            Get
                Return Strip.Font
            End Get
            Set(ByVal value As Font)
                Strip.Font = value
            End Set
        End Property

        Friend Sub Rebuild()
            ' One by one from the end: Mono's Items.Clear() throws once an auto-scaled form has laid the strip out.
            For i As Integer = Strip.Items.Count - 1 To 0 Step -1
                Strip.Items.RemoveAt(i)
            Next
            For Each t As Tool In Tools
                If TypeOf t Is Separator Then
                    Strip.Items.Add(New ToolStripSeparator)
                Else
                    Dim b As New ToolStripButton(t.Caption) With {.ToolTipText = t.ToolTip, .DisplayStyle = ToolStripItemDisplayStyle.Text}
                    Dim tool As Tool = t
                    AddHandler b.Click, Sub() RaiseEvent Click(tool)
                    Strip.Items.Add(b)
                End If
            Next
        End Sub

    End Class

End Namespace
