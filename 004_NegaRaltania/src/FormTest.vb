' Hides the designer's version menu item and adds a runtime copy of its text under the help menu,
' which shows a test message and then the about dialog.
Imports Gslsn08.Win.Forms
Public Class FormTest

    Dim _tspHelp2 As New ToolStripMenuItem

    Private Sub FormTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tsmVersion.Visible = False
        _tspHelp2.Text = tsmVersion.Text
        AddHandler _tspHelp2.Click, AddressOf Help2
        ヘルプHToolStripMenuItem.DropDownItems.Add(_tspHelp2)
    End Sub

    Private Sub Help2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using dlg As New AboutBox1()
            MessageBoxCust.Show("TEST")
            ' Owned by this form; the Using block disposes the dialog once it closes.
            dlg.ShowDialog(Me)
        End Using

    End Sub
End Class
