''' <summary>
''' Shows a fixed table of allowable stresses in one of two unit systems, chosen by the Boolean
''' passed to the constructor. The constructor stores that flag, captures the main form and
''' publishes itself through the shared IstDlgMokuzai. Load calls TaniTrans to fill the labels.
''' TaniTrans is public, so it can also be called on an open dialog. Closing sets the main form's
''' SetTsmMokuzaiSyogenEnable back to True and clears the shared reference.
''' </summary>
Public Class dlgMokuzai

    Private m_Tani As Boolean
    Private _IstFrmMain As FrmMain

#Region "■共有プロパティ"
    ''' <summary>
    ''' Holds the most recently constructed instance, and is Nothing after that instance closes.
    ''' </summary>
    Private Shared _IstDlgMokuzai As dlgMokuzai
    Public Shared ReadOnly Property IstDlgMokuzai() As dlgMokuzai
        Get
            Return _IstDlgMokuzai
        End Get
    End Property
#End Region
#Region "■コンストラクタ"
    Public Sub New(ByVal Tani As Boolean)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_Tani = Tani
        ' Captured here for FormClosed, which fails if FrmMain.IstFrmMain was Nothing at
        ' construction.
        _IstFrmMain = FrmMain.IstFrmMain
        _IstDlgMokuzai = Me
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#Region "■dlgMokuzai_FormClosed"
    Private Sub dlgMokuzai_FormClosed(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                         Handles Me.FormClosed
        _IstFrmMain.SetTsmMokuzaiSyogenEnable = True
        ' Clearing this means IstDlgMokuzai reads Nothing once the dialog has closed.
        _IstDlgMokuzai = Nothing
    End Sub
#End Region
#Region "■dlgMokuzai_Load"
    Private Sub dlgMokuzai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.Icon = My.Resources.icon
        ' Both branches make the same call, so the labels always follow the stored flag.
        If m_Tani Then '単位系切り替え
            TaniTrans(m_Tani)
        ElseIf m_Tani = False Then

            TaniTrans(m_Tani)

        End If

    End Sub

#End Region

    Public Sub TaniTrans(ByVal tani As Boolean)
        ' True gives N/mm² and False gives kgf/cm², e.g. 25 kgf/cm² × 0.0980665 ≈ 2.45 N/mm².
        If tani Then
            Me.lblKyoyouOuryokudo.Text = "許容応力度 (N/mm²)"
            Me.lblShin1Shiatsu.Text = "2.45"
            Me.lblShin2Shiatsu.Text = "1.96"
            Me.lblShin1Mage.Text = "13.24"
            Me.lblShin2Mage.Text = "10.30"
            Me.lblShin1Sendan.Text = "1.52"
            Me.lblShin2Sendan.Text = "1.13"
            Me.lblKou1Shiatsu.Text = "4.41"
            Me.lblKou2Shiatsu.Text = "3.43"
            Me.lblKou1Mage.Text = "19.12"
            Me.lblKou2Mage.Text = "14.71"
            Me.lblKou1Sendan.Text = "3.09"
            Me.lblKou2Sendan.Text = "2.21"
        ElseIf tani = False Then
            Me.lblKyoyouOuryokudo.Text = "許容応力度 (kgf/cm²)"
            Me.lblShin1Shiatsu.Text = "25"
            Me.lblShin2Shiatsu.Text = "20"
            Me.lblShin1Mage.Text = "135"
            Me.lblShin2Mage.Text = "105"
            Me.lblShin1Sendan.Text = "15.5"
            Me.lblShin2Sendan.Text = "11.5"
            Me.lblKou1Shiatsu.Text = "45"
            Me.lblKou2Shiatsu.Text = "35"
            Me.lblKou1Mage.Text = "195"
            Me.lblKou2Mage.Text = "150"
            Me.lblKou1Sendan.Text = "31.5"
            Me.lblKou2Sendan.Text = "22.5"

        End If
    End Sub
End Class
