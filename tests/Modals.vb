Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: answers the modal windows (message boxes, dialogs) that a job opens, from a timer on the
''' UI thread, and records what each one said, so that a test can run a job the way a user would.
''' </summary>
Public Module Modals

    ''' <summary>Caption and text of every modal window answered, in order ("caption|text").</summary>
    Public ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' Runs action. Each modal window that opens meanwhile goes once to answer, which closes or drives it
    ''' (by default the window's first button is pressed: Yes or OK on a message box).
    ''' </summary>
    Public Sub Run(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing)
        Dim handled As New HashSet(Of Form)
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick,
            Sub()
                Dim open = Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                For Each f In open
                    If f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                        handled.Add(f)
                        Said.Add(f.Text & "|" & TextOf(f))
                        If answer Is Nothing Then Press(f) Else answer(f)
                        Exit For
                    End If
                Next
            End Sub
        tm.Start()
        Try
            action()
        Finally
            tm.Stop()
            tm.Dispose()
        End Try
    End Sub

    ''' <summary>An answer that presses the button giving the result r (e.g. No), else closes with r.</summary>
    Public Function Choose(ByVal r As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Dim b = Buttons(f).FirstOrDefault(Function(x) x.DialogResult = r)
                   If b IsNot Nothing Then b.PerformClick() Else f.DialogResult = r
               End Sub
    End Function

    ''' <summary>Presses the window's first button (Yes/OK of a message box).</summary>
    Public Sub Press(ByVal f As Form)
        Dim b = Buttons(f).FirstOrDefault()
        If b IsNot Nothing Then b.PerformClick() Else f.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>The text a window shows: a message box's message, else the texts of its labels.</summary>
    Public Function TextOf(ByVal f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If fi IsNot Nothing Then Return CStr(fi.GetValue(f))
        Return String.Join(" ", All(f).OfType(Of Label)().Select(Function(l) l.Text))
    End Function

    ''' <summary>The control of that name inside c.</summary>
    Public Function Find(ByVal c As Control, ByVal name As String) As Control
        Return All(c).First(Function(x) x.Name = name)
    End Function

    ''' <summary>Clicks a button or radio button (both have PerformClick).</summary>
    Public Sub Click(ByVal f As Form, ByVal name As String)
        Dim c As Object = Find(f, name)
        c.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a step that opens further windows from the form's message loop, not from the answering timer,
    ''' so that the timer goes on answering them.
    ''' </summary>
    Public Sub Later(ByVal f As Form, ByVal stepToRun As Action)
        f.BeginInvoke(stepToRun)
    End Sub

    ''' <summary>The pages the report viewer on f previews (the stand-in keeps them in Document.Pages.Items).</summary>
    Public Function Pages(ByVal f As Form) As IList
        Dim doc = All(f).OfType(Of DataDynamics.ActiveReports.Viewer.Viewer)().First().Document
        Return CType(doc.Pages.GetType().GetField("Items", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(doc.Pages), IList)
    End Function

    ''' <summary>Every control inside c, depth first.</summary>
    Public Function All(ByVal c As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each x As Control In c.Controls
            list.Add(x)
            list.AddRange(All(x))
        Next
        Return list
    End Function

    Private Function Buttons(ByVal f As Form) As IEnumerable(Of Button)
        Return All(f).OfType(Of Button)().OrderBy(Function(b) b.TabIndex)
    End Function

End Module
