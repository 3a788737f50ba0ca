''' <summary>
''' Shows a fixed table of allowable stress values in twelve labels, a1 to a6 and b1 to b6, in
''' either kgf/cm² or N/mm² units. Load reads the unit flag only once, so TaniServe must be called
''' before the form is shown to take effect. The OK button only closes the form.
''' </summary>
Public Class DlgConHelp4

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Defaults to False, so if TaniServe is never called, the N/mm² set is shown.
    ''' </summary>
    Private flgTani As Boolean
    Public Sub TaniServe(ByVal Tani As Boolean)
        flgTani = Tani
    End Sub

    Private Sub DlgConHelp4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If flgTani = True Then
            lblTani.Text = "許容応力度(kgf/cm²)"
            a1.Text = "1670"
            a2.Text = "1600"
            a3.Text = "1470"
            a4.Text = "1930"
            a5.Text = "1860"
            a6.Text = "1730"
            b1.Text = "960"
            b2.Text = "920"
            b3.Text = "850"
            b4.Text = "1120"
            b5.Text = "1080"
            b6.Text = "1000"
        Else
            lblTani.Text = "許容応力度(N/mm²)"
            a1.Text = "163"
            a2.Text = "156"
            a3.Text = "143"
            a4.Text = "190"
            a5.Text = "183"
            a6.Text = "170"
            b1.Text = "94.3"
            b2.Text = "90.4"
            b3.Text = "82.7"
            b4.Text = "109.0"
            b5.Text = "105.0"
            b6.Text = "98.1"
        End If
    End Sub


End Class
