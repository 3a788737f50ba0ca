Partial Public Class ActReptCon_04
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' デザイナで作成したレポートのコントロールを生成し、明細セクションに配置する
    ''' （アンカー材の引張応力度、せん断応力度、付着長の検討）
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.σt4 = New DataDynamics.ActiveReports.Label
        Me.σt_Tani = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.σt2 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.σt3 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.σt1 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.σt5 = New DataDynamics.ActiveReports.Label
        Me.σta1_Tani = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.σta_Tani = New DataDynamics.ActiveReports.Label
        Me.σta = New DataDynamics.ActiveReports.Label
        Me.T = New DataDynamics.ActiveReports.Label
        Me.na = New DataDynamics.ActiveReports.Label
        Me.T_Tani = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.σs3 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.σs4 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.σs1 = New DataDynamics.ActiveReports.Label
        Me.σs2 = New DataDynamics.ActiveReports.Label
        Me.σs5 = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.σs_Tani = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.σs6 = New DataDynamics.ActiveReports.Label
        Me.σsa_Tani = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.σs7 = New DataDynamics.ActiveReports.Label
        Me.σsa1_Tani = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.ℓt1 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.ℓt2 = New DataDynamics.ActiveReports.Label
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.ℓt3 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.ℓt4 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.ℓt = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.a1 = New DataDynamics.ActiveReports.Label
        Me.a2 = New DataDynamics.ActiveReports.Label
        Me.a3 = New DataDynamics.ActiveReports.Label
        Me.a4 = New DataDynamics.ActiveReports.Label
        Me.a5 = New DataDynamics.ActiveReports.Label
        Me.a6 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.last = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.lblP3_d = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.lblP3_tau = New DataDynamics.ActiveReports.Label
        Me.lblP3_tau_Tani = New DataDynamics.ActiveReports.Label
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σta1_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σta_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.na, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σsa_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σs7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.σsa1_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ℓt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ℓt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ℓt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ℓt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ℓt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.last, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP3_d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP3_tau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP3_tau_Tani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label2, Me.Label1, Me.Label3, Me.Label4, Me.Line1, Me.Label5, Me.Label6, Me.Label68, Me.Label7, Me.σt4, Me.σt_Tani, Me.Label10, Me.Line2, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.σt2, Me.Label17, Me.σt3, Me.Label19, Me.σt1, Me.Label21, Me.Label22, Me.Label23, Me.σt5, Me.σta1_Tani, Me.Label26, Me.Line11, Me.Line12, Me.Line13, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.σta_Tani, Me.σta, Me.T, Me.na, Me.T_Tani, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Line3, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Line4, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.σs3, Me.Label52, Me.σs4, Me.Label54, Me.σs1, Me.σs2, Me.σs5, Me.Label58, Me.σs_Tani, Me.Label60, Me.Label61, Me.σs6, Me.σsa_Tani, Me.Label64, Me.Label65, Me.Label66, Me.σs7, Me.σsa1_Tani, Me.Label70, Me.Label71, Me.Line5, Me.Label72, Me.Label73, Me.Label75, Me.Line6, Me.ℓt1, Me.Label76, Me.Label77, Me.ℓt2, Me.Label79, Me.ℓt3, Me.Label81, Me.ℓt4, Me.Label83, Me.ℓt, Me.Label85, Me.Label8, Me.Label9, Me.Label16, Me.Label18, Me.Label20, Me.Label24, Me.a1, Me.a2, Me.a3, Me.a4, Me.a5, Me.a6, Me.Label25, Me.last, Me.Label34, Me.Label33, Me.lblP3_d, Me.Label36, Me.Label35, Me.lblP3_tau, Me.lblP3_tau_Tani})
        Me.Detail.Height = 7.425!
        Me.Detail.Name = "Detail"
        '
        'Label2
        '
        Me.Label2.Height = 0.172244!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right; "
        Me.Label2.Text = ""
        Me.Label2.Top = 0!
        Me.Label2.Width = 3.58661!
        '
        'Label1
        '
        Me.Label1.Height = 0.172244!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "4. アンカー材の検討"
        Me.Label1.Top = 0.197917!
        Me.Label1.Width = 2.21145!
        '
        'Label3
        '
        Me.Label3.Height = 0.172244!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.15625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = ""
        Me.Label3.Text = "(1) 引張応力度の検討"
        Me.Label3.Top = 0.46875!
        Me.Label3.Width = 2.5!
        '
        'Label4
        '
        Me.Label4.Height = 0.172244!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.314961!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = "σt ="
        Me.Label4.Top = 0.78125!
        Me.Label4.Width = 0.367699!
        '
        'Label5
        '
        Me.Label5.Height = 0.172244!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.78125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = "2・T・10"
        Me.Label5.Top = 0.65625!
        Me.Label5.Width = 0.6!
        '
        'a1
        '
        Me.a1.Height = 0.172244!
        Me.a1.HyperLink = Nothing
        Me.a1.Left = 1.36!
        Me.a1.Name = "a1"
        Me.a1.Style = ""
        Me.a1.Text = "00"
        Me.a1.Top = 0.65625!
        Me.a1.Width = 0.17!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.729167!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.86425!
        Me.Line1.Width = 0.895833!
        Me.Line1.X1 = 0.729167!
        Me.Line1.X2 = 1.625!
        Me.Line1.Y1 = 0.86425!
        Me.Line1.Y2 = 0.86425!
        '
        'Label6
        '
        Me.Label6.Height = 0.172244!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.78125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = "π・d ・na"
        Me.Label6.Top = 0.89625!
        Me.Label6.Width = 0.8!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.115!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label8.Text = "2"
        Me.Label8.Top = 0.86625!
        Me.Label8.Width = 0.0833333!
        '
        'Label68
        '
        Me.Label68.Height = 0.172244!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.6875!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = ""
        Me.Label68.Text = "≦ σta"
        Me.Label68.Top = 0.78125!
        Me.Label68.Width = 0.7!
        '
        'Label7
        '
        Me.Label7.Height = 0.172244!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.314961!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Text = "σt ="
        Me.Label7.Top = 1.33333!
        Me.Label7.Width = 0.367699!
        '
        'Label10
        '
        Me.Label10.Height = 0.172244!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.75!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: center; "
        Me.Label10.Text = "2 ×"
        Me.Label10.Top = 1.20833!
        Me.Label10.Width = 0.3!
        '
        'σt1
        '
        Me.σt1.Height = 0.172244!
        Me.σt1.HyperLink = Nothing
        Me.σt1.Left = 1.05!
        Me.σt1.Name = "σt1"
        Me.σt1.Style = "text-align: center; "
        Me.σt1.Text = "@@@@"
        Me.σt1.Top = 1.20833!
        Me.σt1.Width = 0.45!
        '
        'Label11
        '
        Me.Label11.Height = 0.172244!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: center; "
        Me.Label11.Text = "× 10"
        Me.Label11.Top = 1.20833!
        Me.Label11.Width = 0.35!
        '
        'a2
        '
        Me.a2.Height = 0.172244!
        Me.a2.HyperLink = Nothing
        Me.a2.Left = 1.82!
        Me.a2.Name = "a2"
        Me.a2.Style = ""
        Me.a2.Text = "00"
        Me.a2.Top = 1.20833!
        Me.a2.Width = 0.17!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.729167!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.41633!
        Me.Line2.Width = 1.45833!
        Me.Line2.X1 = 0.729167!
        Me.Line2.X2 = 2.1875!
        Me.Line2.Y1 = 1.41633!
        Me.Line2.Y2 = 1.41633!
        '
        'Label12
        '
        Me.Label12.Height = 0.172244!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.75!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: center; "
        Me.Label12.Text = "π ×"
        Me.Label12.Top = 1.44833!
        Me.Label12.Width = 0.3!
        '
        'σt2
        '
        Me.σt2.Height = 0.172244!
        Me.σt2.HyperLink = Nothing
        Me.σt2.Left = 1.05!
        Me.σt2.Name = "σt2"
        Me.σt2.Style = "text-align: center; "
        Me.σt2.Text = "@@@@"
        Me.σt2.Top = 1.44833!
        Me.σt2.Width = 0.4!
        '
        'Label9
        '
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.43!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label9.Text = "2"
        Me.Label9.Top = 1.41833!
        Me.Label9.Width = 0.0833333!
        '
        'Label13
        '
        Me.Label13.Height = 0.172244!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.52!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: center; "
        Me.Label13.Text = "×"
        Me.Label13.Top = 1.44833!
        Me.Label13.Width = 0.16!
        '
        'σt3
        '
        Me.σt3.Height = 0.172244!
        Me.σt3.HyperLink = Nothing
        Me.σt3.Left = 1.68!
        Me.σt3.Name = "σt3"
        Me.σt3.Style = "text-align: center; "
        Me.σt3.Text = "@@"
        Me.σt3.Top = 1.44833!
        Me.σt3.Width = 0.3!
        '
        'Label14
        '
        Me.Label14.Height = 0.172244!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.25!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: center; "
        Me.Label14.Text = "="
        Me.Label14.Top = 1.33333!
        Me.Label14.Width = 0.16!
        '
        'σt4
        '
        Me.σt4.Height = 0.172244!
        Me.σt4.HyperLink = Nothing
        Me.σt4.Left = 2.41!
        Me.σt4.Name = "σt4"
        Me.σt4.Style = "text-align: center; "
        Me.σt4.Text = "@@@@@"
        Me.σt4.Top = 1.33333!
        Me.σt4.Width = 0.6!
        '
        'σt_Tani
        '
        Me.σt_Tani.Height = 0.172244!
        Me.σt_Tani.HyperLink = Nothing
        Me.σt_Tani.Left = 3.01!
        Me.σt_Tani.Name = "σt_Tani"
        Me.σt_Tani.Style = "text-align: right; "
        Me.σt_Tani.Text = "(N/mm )"
        Me.σt_Tani.Top = 1.33333!
        Me.σt_Tani.Width = 0.8!
        '
        'Label16
        '
        Me.Label16.Height = 0.125!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.665!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label16.Text = "2"
        Me.Label16.Top = 1.30208!
        Me.Label16.Width = 0.0833333!
        '
        'Label15
        '
        Me.Label15.Height = 0.172244!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = ""
        Me.Label15.Text = "＜"
        Me.Label15.Top = 1.33333!
        Me.Label15.Width = 0.22!
        '
        'Label17
        '
        Me.Label17.Height = 0.172244!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.1!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: center; "
        Me.Label17.Text = "σta ="
        Me.Label17.Top = 1.33333!
        Me.Label17.Width = 0.5!
        '
        'σt5
        '
        Me.σt5.Height = 0.172244!
        Me.σt5.HyperLink = Nothing
        Me.σt5.Left = 4.6!
        Me.σt5.Name = "σt5"
        Me.σt5.Style = "text-align: center; "
        Me.σt5.Text = "@@@@"
        Me.σt5.Top = 1.33333!
        Me.σt5.Width = 0.55!
        '
        'σta1_Tani
        '
        Me.σta1_Tani.Height = 0.172244!
        Me.σta1_Tani.HyperLink = Nothing
        Me.σta1_Tani.Left = 5.15!
        Me.σta1_Tani.Name = "σta1_Tani"
        Me.σta1_Tani.Style = "text-align: right; "
        Me.σta1_Tani.Text = "(N/mm )"
        Me.σta1_Tani.Top = 1.33333!
        Me.σta1_Tani.Width = 0.8!
        '
        'Label18
        '
        Me.Label18.Height = 0.125!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.805!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label18.Text = "2"
        Me.Label18.Top = 1.30208!
        Me.Label18.Width = 0.0833333!
        '
        'Label19
        '
        Me.Label19.Height = 0.172244!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.875!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = ""
        Me.Label19.Text = "・・・・・・・・・・・・・・ OK"
        Me.Label19.Top = 1.61458!
        Me.Label19.Width = 2.50312!
        '
        'Label21
        '
        Me.Label21.Height = 0.172244!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.15625!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = ""
        Me.Label21.Text = "(2) せん断応力度の検討"
        Me.Label21.Top = 1.94792!
        Me.Label21.Width = 2.5!
        '
        'Label22
        '
        Me.Label22.Height = 0.172244!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.314961!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = ""
        Me.Label22.Text = "σs ="
        Me.Label22.Top = 2.26042!
        Me.Label22.Width = 0.367699!
        '
        'Label23
        '
        Me.Label23.Height = 0.172244!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.78125!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = ""
        Me.Label23.Text = "4・T・10"
        Me.Label23.Top = 2.13542!
        Me.Label23.Width = 0.6!
        '
        'a3
        '
        Me.a3.Height = 0.172244!
        Me.a3.HyperLink = Nothing
        Me.a3.Left = 1.36!
        Me.a3.Name = "a3"
        Me.a3.Style = ""
        Me.a3.Text = "00"
        Me.a3.Top = 2.13542!
        Me.a3.Width = 0.17!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.729167!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.34342!
        Me.Line3.Width = 0.895833!
        Me.Line3.X1 = 0.729167!
        Me.Line3.X2 = 1.625!
        Me.Line3.Y1 = 2.34342!
        Me.Line3.Y2 = 2.34342!
        '
        'Label38
        '
        Me.Label38.Height = 0.172244!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.78125!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = ""
        Me.Label38.Text = "π・d ・na"
        Me.Label38.Top = 2.37542!
        Me.Label38.Width = 0.8!
        '
        'Label77
        '
        Me.Label77.Height = 0.125!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 1.115!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label77.Text = "2"
        Me.Label77.Top = 2.34542!
        Me.Label77.Width = 0.0833333!
        '
        'Label39
        '
        Me.Label39.Height = 0.172244!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.6875!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = ""
        Me.Label39.Text = "≦ σsa"
        Me.Label39.Top = 2.26042!
        Me.Label39.Width = 0.7!
        '
        'Label40
        '
        Me.Label40.Height = 0.172244!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.314961!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = ""
        Me.Label40.Text = "σs ="
        Me.Label40.Top = 2.8125!
        Me.Label40.Width = 0.367699!
        '
        'Label41
        '
        Me.Label41.Height = 0.172244!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.75!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "text-align: center; "
        Me.Label41.Text = "4 ×"
        Me.Label41.Top = 2.6875!
        Me.Label41.Width = 0.3!
        '
        'σs1
        '
        Me.σs1.Height = 0.172244!
        Me.σs1.HyperLink = Nothing
        Me.σs1.Left = 1.05!
        Me.σs1.Name = "σs1"
        Me.σs1.Style = "text-align: center; "
        Me.σs1.Text = "@@@@"
        Me.σs1.Top = 2.6875!
        Me.σs1.Width = 0.45!
        '
        'σs2
        '
        Me.σs2.Height = 0.172244!
        Me.σs2.HyperLink = Nothing
        Me.σs2.Left = 1.5!
        Me.σs2.Name = "σs2"
        Me.σs2.Style = "text-align: center; "
        Me.σs2.Text = "× 10"
        Me.σs2.Top = 2.6875!
        Me.σs2.Width = 0.35!
        '
        'a4
        '
        Me.a4.Height = 0.172244!
        Me.a4.HyperLink = Nothing
        Me.a4.Left = 1.82!
        Me.a4.Name = "a4"
        Me.a4.Style = ""
        Me.a4.Text = "00"
        Me.a4.Top = 2.6875!
        Me.a4.Width = 0.17!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.729167!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.8955!
        Me.Line4.Width = 1.45833!
        Me.Line4.X1 = 0.729167!
        Me.Line4.X2 = 2.1875!
        Me.Line4.Y1 = 2.8955!
        Me.Line4.Y2 = 2.8955!
        '
        'Label43
        '
        Me.Label43.Height = 0.172244!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.75!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "text-align: center; "
        Me.Label43.Text = "π ×"
        Me.Label43.Top = 2.9275!
        Me.Label43.Width = 0.3!
        '
        'σs3
        '
        Me.σs3.Height = 0.172244!
        Me.σs3.HyperLink = Nothing
        Me.σs3.Left = 1.05!
        Me.σs3.Name = "σs3"
        Me.σs3.Style = "text-align: center; "
        Me.σs3.Text = "@@@@"
        Me.σs3.Top = 2.9275!
        Me.σs3.Width = 0.4!
        '
        'Label79
        '
        Me.Label79.Height = 0.125!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 1.43!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label79.Text = "2"
        Me.Label79.Top = 2.8975!
        Me.Label79.Width = 0.0833333!
        '
        'Label44
        '
        Me.Label44.Height = 0.172244!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.52!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-align: center; "
        Me.Label44.Text = "×"
        Me.Label44.Top = 2.9275!
        Me.Label44.Width = 0.16!
        '
        'σs4
        '
        Me.σs4.Height = 0.172244!
        Me.σs4.HyperLink = Nothing
        Me.σs4.Left = 1.68!
        Me.σs4.Name = "σs4"
        Me.σs4.Style = "text-align: center; "
        Me.σs4.Text = "@@"
        Me.σs4.Top = 2.9275!
        Me.σs4.Width = 0.3!
        '
        'Label45
        '
        Me.Label45.Height = 0.172244!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.25!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "text-align: center; "
        Me.Label45.Text = "="
        Me.Label45.Top = 2.8125!
        Me.Label45.Width = 0.16!
        '
        'σs5
        '
        Me.σs5.Height = 0.172244!
        Me.σs5.HyperLink = Nothing
        Me.σs5.Left = 2.41!
        Me.σs5.Name = "σs5"
        Me.σs5.Style = "text-align: center; "
        Me.σs5.Text = "@@@@@"
        Me.σs5.Top = 2.8125!
        Me.σs5.Width = 0.6!
        '
        'σs_Tani
        '
        Me.σs_Tani.Height = 0.172244!
        Me.σs_Tani.HyperLink = Nothing
        Me.σs_Tani.Left = 3.01!
        Me.σs_Tani.Name = "σs_Tani"
        Me.σs_Tani.Style = "text-align: right; "
        Me.σs_Tani.Text = "(N/mm )"
        Me.σs_Tani.Top = 2.8125!
        Me.σs_Tani.Width = 0.8!
        '
        'Label20
        '
        Me.Label20.Height = 0.125!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.665!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label20.Text = "2"
        Me.Label20.Top = 2.78125!
        Me.Label20.Width = 0.0833333!
        '
        'Label46
        '
        Me.Label46.Height = 0.172244!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.875!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = ""
        Me.Label46.Text = "＜"
        Me.Label46.Top = 2.8125!
        Me.Label46.Width = 0.22!
        '
        'Label47
        '
        Me.Label47.Height = 0.172244!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.1!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "text-align: center; "
        Me.Label47.Text = "σsa ="
        Me.Label47.Top = 2.8125!
        Me.Label47.Width = 0.5!
        '
        'σs6
        '
        Me.σs6.Height = 0.172244!
        Me.σs6.HyperLink = Nothing
        Me.σs6.Left = 4.6!
        Me.σs6.Name = "σs6"
        Me.σs6.Style = "text-align: center; "
        Me.σs6.Text = "@@@@"
        Me.σs6.Top = 2.8125!
        Me.σs6.Width = 0.55!
        '
        'σsa1_Tani
        '
        Me.σsa1_Tani.Height = 0.172244!
        Me.σsa1_Tani.HyperLink = Nothing
        Me.σsa1_Tani.Left = 5.15!
        Me.σsa1_Tani.Name = "σsa1_Tani"
        Me.σsa1_Tani.Style = "text-align: right; "
        Me.σsa1_Tani.Text = "(N/mm )"
        Me.σsa1_Tani.Top = 2.8125!
        Me.σsa1_Tani.Width = 0.8!
        '
        'Label24
        '
        Me.Label24.Height = 0.125!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.805!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label24.Text = "2"
        Me.Label24.Top = 2.78125!
        Me.Label24.Width = 0.0833333!
        '
        'Label48
        '
        Me.Label48.Height = 0.172244!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 3.875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = ""
        Me.Label48.Text = "・・・・・・・・・・・・・・ OK"
        Me.Label48.Top = 3.09375!
        Me.Label48.Width = 2.50312!
        '
        'Label49
        '
        Me.Label49.Height = 0.172244!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.15625!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = ""
        Me.Label49.Text = "(3) 付着長の検討"
        Me.Label49.Top = 3.42708!
        Me.Label49.Width = 2.5!
        '
        'Label50
        '
        Me.Label50.Height = 0.172244!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.314961!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = ""
        Me.Label50.Text = "ℓt ="
        Me.Label50.Top = 3.73958!
        Me.Label50.Width = 0.367699!
        '
        'Label52
        '
        Me.Label52.Height = 0.172244!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.78125!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = ""
        Me.Label52.Text = "T・10"
        Me.Label52.Top = 3.61458!
        Me.Label52.Width = 0.45!
        '
        'a5
        '
        Me.a5.Height = 0.172244!
        Me.a5.HyperLink = Nothing
        Me.a5.Left = 1.17!
        Me.a5.Name = "a5"
        Me.a5.Style = ""
        Me.a5.Text = "00"
        Me.a5.Top = 3.61458!
        Me.a5.Width = 0.17!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.729167!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.82258!
        Me.Line5.Width = 1.14583!
        Me.Line5.X1 = 0.729167!
        Me.Line5.X2 = 1.875!
        Me.Line5.Y1 = 3.82258!
        Me.Line5.Y2 = 3.82258!
        '
        'Label54
        '
        Me.Label54.Height = 0.172244!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.78125!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = ""
        Me.Label54.Text = "π・d・τ・na・2"
        Me.Label54.Top = 3.85458!
        Me.Label54.Width = 1.6!
        '
        'Label58
        '
        Me.Label58.Height = 0.172244!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.314961!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = ""
        Me.Label58.Text = "ℓt ="
        Me.Label58.Top = 4.29167!
        Me.Label58.Width = 0.367699!
        '
        'ℓt1
        '
        Me.ℓt1.Height = 0.172244!
        Me.ℓt1.HyperLink = Nothing
        Me.ℓt1.Left = 0.75!
        Me.ℓt1.Name = "ℓt1"
        Me.ℓt1.Style = "text-align: center; "
        Me.ℓt1.Text = "@@@@"
        Me.ℓt1.Top = 4.16667!
        Me.ℓt1.Width = 0.45!
        '
        'Label60
        '
        Me.Label60.Height = 0.172244!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.2!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: center; "
        Me.Label60.Text = "× 10"
        Me.Label60.Top = 4.16667!
        Me.Label60.Width = 0.35!
        '
        'a6
        '
        Me.a6.Height = 0.172244!
        Me.a6.HyperLink = Nothing
        Me.a6.Left = 1.52!
        Me.a6.Name = "a6"
        Me.a6.Style = ""
        Me.a6.Text = "00"
        Me.a6.Top = 4.16667!
        Me.a6.Width = 0.17!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.729167!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.37467!
        Me.Line6.Width = 2.39583!
        Me.Line6.X1 = 0.729167!
        Me.Line6.X2 = 3.125!
        Me.Line6.Y1 = 4.37467!
        Me.Line6.Y2 = 4.37467!
        '
        'Label61
        '
        Me.Label61.Height = 0.172244!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.75!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-align: center; "
        Me.Label61.Text = "π ×"
        Me.Label61.Top = 4.40667!
        Me.Label61.Width = 0.3!
        '
        'ℓt2
        '
        Me.ℓt2.Height = 0.172244!
        Me.ℓt2.HyperLink = Nothing
        Me.ℓt2.Left = 1.05!
        Me.ℓt2.Name = "ℓt2"
        Me.ℓt2.Style = "text-align: center; "
        Me.ℓt2.Text = "@@@@"
        Me.ℓt2.Top = 4.40667!
        Me.ℓt2.Width = 0.4!
        '
        'Label64
        '
        Me.Label64.Height = 0.172244!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.45!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: center; "
        Me.Label64.Text = "×"
        Me.Label64.Top = 4.40667!
        Me.Label64.Width = 0.16!
        '
        'ℓt3
        '
        Me.ℓt3.Height = 0.172244!
        Me.ℓt3.HyperLink = Nothing
        Me.ℓt3.Left = 1.61!
        Me.ℓt3.Name = "ℓt3"
        Me.ℓt3.Style = "text-align: center; "
        Me.ℓt3.Text = "@@@@"
        Me.ℓt3.Top = 4.40667!
        Me.ℓt3.Width = 0.4!
        '
        'Label65
        '
        Me.Label65.Height = 0.172244!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.01!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: center; "
        Me.Label65.Text = "×"
        Me.Label65.Top = 4.40667!
        Me.Label65.Width = 0.16!
        '
        'ℓt4
        '
        Me.ℓt4.Height = 0.172244!
        Me.ℓt4.HyperLink = Nothing
        Me.ℓt4.Left = 2.17!
        Me.ℓt4.Name = "ℓt4"
        Me.ℓt4.Style = "text-align: center; "
        Me.ℓt4.Text = "@@"
        Me.ℓt4.Top = 4.40667!
        Me.ℓt4.Width = 0.3!
        '
        'Label66
        '
        Me.Label66.Height = 0.172244!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.47!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: center; "
        Me.Label66.Text = "× 2"
        Me.Label66.Top = 4.40667!
        Me.Label66.Width = 0.3!
        '
        'Label70
        '
        Me.Label70.Height = 0.172244!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 3.1875!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "text-align: center; "
        Me.Label70.Text = "="
        Me.Label70.Top = 4.29167!
        Me.Label70.Width = 0.16!
        '
        'ℓt
        '
        Me.ℓt.Height = 0.172244!
        Me.ℓt.HyperLink = Nothing
        Me.ℓt.Left = 3.35!
        Me.ℓt.Name = "ℓt"
        Me.ℓt.Style = "text-align: center; "
        Me.ℓt.Text = "@@@@"
        Me.ℓt.Top = 4.29167!
        Me.ℓt.Width = 0.55!
        '
        'Label71
        '
        Me.Label71.Height = 0.172244!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.9!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = ""
        Me.Label71.Text = "(cm)"
        Me.Label71.Top = 4.29167!
        Me.Label71.Width = 0.45!
        '
        'Label72
        '
        Me.Label72.Height = 0.172244!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.314961!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = ""
        Me.Label72.Text = "∴ アンカー材の付着長は"
        Me.Label72.Top = 4.63542!
        Me.Label72.Width = 2!
        '
        'last
        '
        Me.last.Height = 0.172244!
        Me.last.HyperLink = Nothing
        Me.last.Left = 2.3!
        Me.last.Name = "last"
        Me.last.Style = "text-align: center; "
        Me.last.Text = "@@@@"
        Me.last.Top = 4.63542!
        Me.last.Width = 0.55!
        '
        'Label73
        '
        Me.Label73.Height = 0.172244!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.85!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = ""
        Me.Label73.Text = "cm 以上とする。"
        Me.Label73.Top = 4.63542!
        Me.Label73.Width = 1.6!
        '
        'Label27
        '
        Me.Label27.Height = 0.172244!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.78125!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = ""
        Me.Label27.Text = "T    ：基礎に加わる荷重 ="
        Me.Label27.Top = 5.1!
        Me.Label27.Width = 1.9!
        '
        'T
        '
        Me.T.Height = 0.172244!
        Me.T.HyperLink = Nothing
        Me.T.Left = 2.6!
        Me.T.Name = "T"
        Me.T.Style = "text-align: center; "
        Me.T.Text = "@@@@"
        Me.T.Top = 5.1!
        Me.T.Width = 0.45!
        '
        'Label28
        '
        Me.Label28.Height = 0.172244!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.05!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = "("
        Me.Label28.Top = 5.1!
        Me.Label28.Width = 0.1!
        '
        'T_Tani
        '
        Me.T_Tani.Height = 0.172244!
        Me.T_Tani.HyperLink = Nothing
        Me.T_Tani.Left = 3.15!
        Me.T_Tani.Name = "T_Tani"
        Me.T_Tani.Style = ""
        Me.T_Tani.Text = "kN)"
        Me.T_Tani.Top = 5.1!
        Me.T_Tani.Width = 0.5!
        '
        'Label29
        '
        Me.Label29.Height = 0.172244!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.78125!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = ""
        Me.Label29.Text = "na   ：アンカー材の本数 ="
        Me.Label29.Top = 5.30833!
        Me.Label29.Width = 1.9!
        '
        'na
        '
        Me.na.Height = 0.172244!
        Me.na.HyperLink = Nothing
        Me.na.Left = 2.6!
        Me.na.Name = "na"
        Me.na.Style = "text-align: center; "
        Me.na.Text = "@@@@"
        Me.na.Top = 5.30833!
        Me.na.Width = 0.45!
        '
        'Label30
        '
        Me.Label30.Height = 0.172244!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.05!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = ""
        Me.Label30.Text = "(本)"
        Me.Label30.Top = 5.30833!
        Me.Label30.Width = 0.5!
        '
        'Label33
        '
        Me.Label33.Height = 0.172244!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.78125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = ""
        Me.Label33.Text = "d    ：アンカー材の直径 ="
        Me.Label33.Top = 5.51667!
        Me.Label33.Width = 1.9!
        '
        'lblP3_d
        '
        Me.lblP3_d.Height = 0.172244!
        Me.lblP3_d.HyperLink = Nothing
        Me.lblP3_d.Left = 2.6!
        Me.lblP3_d.Name = "lblP3_d"
        Me.lblP3_d.Style = "text-align: center; "
        Me.lblP3_d.Text = "@@@@"
        Me.lblP3_d.Top = 5.51667!
        Me.lblP3_d.Width = 0.45!
        '
        'Label34
        '
        Me.Label34.Height = 0.172244!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.05!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = ""
        Me.Label34.Text = "(cm)"
        Me.Label34.Top = 5.51667!
        Me.Label34.Width = 0.5!
        '
        'Label35
        '
        Me.Label35.Height = 0.172244!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.78125!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = ""
        Me.Label35.Text = "τ    ：許容付着応力度 ="
        Me.Label35.Top = 5.725!
        Me.Label35.Width = 1.9!
        '
        'lblP3_tau
        '
        Me.lblP3_tau.Height = 0.172244!
        Me.lblP3_tau.HyperLink = Nothing
        Me.lblP3_tau.Left = 2.6!
        Me.lblP3_tau.Name = "lblP3_tau"
        Me.lblP3_tau.Style = "text-align: center; "
        Me.lblP3_tau.Text = "@@@@"
        Me.lblP3_tau.Top = 5.725!
        Me.lblP3_tau.Width = 0.45!
        '
        'Label36
        '
        Me.Label36.Height = 0.172244!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.05!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = ""
        Me.Label36.Text = "("
        Me.Label36.Top = 5.725!
        Me.Label36.Width = 0.1!
        '
        'lblP3_tau_Tani
        '
        Me.lblP3_tau_Tani.Height = 0.172244!
        Me.lblP3_tau_Tani.HyperLink = Nothing
        Me.lblP3_tau_Tani.Left = 3.15!
        Me.lblP3_tau_Tani.Name = "lblP3_tau_Tani"
        Me.lblP3_tau_Tani.Style = ""
        Me.lblP3_tau_Tani.Text = "N/mm²)"
        Me.lblP3_tau_Tani.Top = 5.725!
        Me.lblP3_tau_Tani.Width = 0.8!
        '
        'Label31
        '
        Me.Label31.Height = 0.172244!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.78125!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = ""
        Me.Label31.Text = "σta  ：許容引張応力度 ="
        Me.Label31.Top = 5.93333!
        Me.Label31.Width = 1.9!
        '
        'σta
        '
        Me.σta.Height = 0.172244!
        Me.σta.HyperLink = Nothing
        Me.σta.Left = 2.6!
        Me.σta.Name = "σta"
        Me.σta.Style = "text-align: center; "
        Me.σta.Text = "@@@@"
        Me.σta.Top = 5.93333!
        Me.σta.Width = 0.45!
        '
        'Label32
        '
        Me.Label32.Height = 0.172244!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.05!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = ""
        Me.Label32.Text = "("
        Me.Label32.Top = 5.93333!
        Me.Label32.Width = 0.1!
        '
        'σta_Tani
        '
        Me.σta_Tani.Height = 0.172244!
        Me.σta_Tani.HyperLink = Nothing
        Me.σta_Tani.Left = 3.15!
        Me.σta_Tani.Name = "σta_Tani"
        Me.σta_Tani.Style = ""
        Me.σta_Tani.Text = "N/mm )"
        Me.σta_Tani.Top = 5.93333!
        Me.σta_Tani.Width = 0.8!
        '
        'Label25
        '
        Me.Label25.Height = 0.125!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.51!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label25.Text = "2"
        Me.Label25.Top = 5.90208!
        Me.Label25.Width = 0.0833333!
        '
        'Label75
        '
        Me.Label75.Height = 0.172244!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.78125!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = ""
        Me.Label75.Text = "σsa  ：許容せん断応力度 ="
        Me.Label75.Top = 6.14167!
        Me.Label75.Width = 1.9!
        '
        'σs7
        '
        Me.σs7.Height = 0.172244!
        Me.σs7.HyperLink = Nothing
        Me.σs7.Left = 2.6!
        Me.σs7.Name = "σs7"
        Me.σs7.Style = "text-align: center; "
        Me.σs7.Text = "@@@@"
        Me.σs7.Top = 6.14167!
        Me.σs7.Width = 0.45!
        '
        'σsa_Tani
        '
        Me.σsa_Tani.Height = 0.172244!
        Me.σsa_Tani.HyperLink = Nothing
        Me.σsa_Tani.Left = 3.05!
        Me.σsa_Tani.Name = "σsa_Tani"
        Me.σsa_Tani.Style = ""
        Me.σsa_Tani.Text = "(N/mm )"
        Me.σsa_Tani.Top = 6.14167!
        Me.σsa_Tani.Width = 0.8!
        '
        'Label26
        '
        Me.Label26.Height = 0.125!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.48!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "ddo-char-set: 128; font-size: 6.75pt; "
        Me.Label26.Text = "2"
        Me.Label26.Top = 6.11042!
        Me.Label26.Width = 0.0833333!
        '
        'Label83
        '
        Me.Label83.Height = 0.172244!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.78125!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = ""
        Me.Label83.Text = "σt   ：アンカー材の引張応力度"
        Me.Label83.Top = 6.35!
        Me.Label83.Width = 3!
        '
        'Label85
        '
        Me.Label85.Height = 0.172244!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.78125!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = ""
        Me.Label85.Text = "σs   ：アンカー材のせん断応力度"
        Me.Label85.Top = 6.55833!
        Me.Label85.Width = 3!
        '
        'Label76
        '
        Me.Label76.Height = 0.172244!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.78125!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = ""
        Me.Label76.Text = "ℓt   ：アンカー材の付着長"
        Me.Label76.Top = 6.76667!
        Me.Label76.Width = 3!
        '
        'Line11
        '
        Me.Line11.Height = 0.123!
        Me.Line11.Left = 0.635417!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.0625!
        Me.Line11.Width = 0.0493127!
        Me.Line11.X1 = 0.684729!
        Me.Line11.X2 = 0.635417!
        Me.Line11.Y1 = 5.0625!
        Me.Line11.Y2 = 5.1855!
        '
        'Line12
        '
        Me.Line12.Height = 1.7395!
        Me.Line12.Left = 0.635417!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 5.1855!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 0.635417!
        Me.Line12.X2 = 0.635417!
        Me.Line12.Y1 = 5.1855!
        Me.Line12.Y2 = 6.925!
        '
        'Line13
        '
        Me.Line13.Height = 0.123!
        Me.Line13.Left = 0.635417!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 6.925!
        Me.Line13.Width = 0.0493127!
        Me.Line13.X1 = 0.635417!
        Me.Line13.X2 = 0.684729!
        Me.Line13.Y1 = 6.925!
        Me.Line13.Y2 = 7.048!
        '
        'Label42
        '
        Me.Label42.Height = 0.172244!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.314961!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = ""
        Me.Label42.Text = "ここに、"
        Me.Label42.Top = 4.875!
        Me.Label42.Width = 1!
        '
        'Label81
        '
        Me.Label81.Height = 0.172244!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.78125!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = ""
        Me.Label81.Text = "※ U字型のアンカーは1本とする。"
        Me.Label81.Top = 7.125!
        Me.Label81.Width = 3.5!
        '
        'ActReptCon_04
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
                    "ack; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σta1_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σta_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.na, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σsa_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σs7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.σsa1_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ℓt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ℓt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ℓt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ℓt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ℓt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.last, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP3_d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP3_tau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP3_tau_Tani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
