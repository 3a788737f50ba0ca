''' <summary>
''' A dialog that keeps a shared reference to its newest instance while open, and on closing sets
''' the main form's SetTsmJibanSyogenEnable to True and clears that reference.
''' </summary>
Public Class dlgJiban

    Private m_Tani As Boolean

    Private _IstFrmMain As FrmMain
    Private Shared _IstDlgJiban As dlgJiban

    Public Sub New(ByVal Tani As Boolean)
        Call InitializeComponent()

        m_Tani = Tani

        ' FrmMain.IstFrmMain is read once here, so it must already be set before construction, or
        ' the FormClosed handler will fail.
        _IstFrmMain = FrmMain.IstFrmMain
        _IstDlgJiban = Me
    End Sub


    Public Shared ReadOnly Property IstDlgJiban() As dlgJiban
        Get
            Return _IstDlgJiban
        End Get
    End Property

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub dlgJiban_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) _
        Handles Me.FormClosed
        ' This runs on every close, whether from btnClose or any other close path.
        _IstFrmMain.SetTsmJibanSyogenEnable = True
        _IstDlgJiban = Nothing
    End Sub

    Private Sub dlgJiban_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon
    End Sub

End Class
