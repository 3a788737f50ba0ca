Imports System.Linq
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Batch print (一括印刷) after a pole calculation: FrmAllPrint, opened from FrmShityuKaju's 一括印刷, offers the
''' wire and the pole report and prints both, in kN, into one preview: the wire sheets, then the pole sheets.
''' </summary>
Public Class BatchPrintTests

    <Fact>
    Public Sub PrintsTheWireAndThePoleSheetsInOnePreview()
        Dim offered() As Boolean = Nothing, kN() As String = Nothing, pages As IList = Nothing
        PoleLoadTests.OnKaju(PoleLoadTests.SaveDesign("一括印刷"),
            Sub(f)
                PoleLoadTests.Calculate(f, 2)
                Modals.Click(f, "rdoKn")
                kN = PoleLoadTests.Results(f)
                Modals.Click(f, "btnAllPrint")
            End Sub,
            Sub(f)
                If TypeOf f Is FrmAllPrint Then
                    offered = {"chkWire", "chkShityu"}.Select(Function(n) Modals.Find(f, n).Enabled).ToArray()
                    CType(Modals.Find(f, "chkWire"), CheckBox).Checked = True
                    CType(Modals.Find(f, "chkShityu"), CheckBox).Checked = True
                    CType(Modals.Find(f, "rdoKn"), RadioButton).Checked = True
                    Modals.Later(f, Sub() Modals.Click(f, "btnPrint"))
                ElseIf TypeOf f Is Viewer Then
                    pages = Modals.Pages(f)
                    f.Close()
                Else
                    Modals.Press(f)
                End If
            End Sub)

        Assert.Equal({True, True}, offered)
        Dim shows = Function(p As Object, text As String) CBool(p.GetType().GetMethod("Contains", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {text}))
        Dim firstPole As Integer = pages.Cast(Of Object)().ToList().FindIndex(Function(p) shows(p, "支柱番号:2"))
        Assert.True(firstPole > 0, "the pole sheets follow the wire sheets")
        Assert.True(shows(pages(0), "索道名:一括印刷"), "the wire sheets print the pole's ropeway")
        Assert.Equal(firstPole + 3, pages.Count)
        For Each v As String In kN
            Assert.True(pages.Cast(Of Object)().Skip(firstPole).Any(Function(p) shows(p, v)), v & " on the pole sheets")
        Next
    End Sub

End Class
