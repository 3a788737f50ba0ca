' Designer parts 4, 7, 34 of ActiveRptResult_CGS that the report calls but that were missing: each section is given
' its controls and size; controls laid out nowhere are placed where the SI report places them, and
' the remaining ones (wire data rows, design-condition captions, the column heads) beside the values they label.
Partial Public Class ActiveRptResult_CGS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.Label8, Me.Label9, Me.SyuWire, Me.Label10, Me.Label11, Me.Label12, Me.Label6, Me.Label13, Me.Label14, Me.OuWire, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.MakiWire, Me.Label23, Me.Label24, Me.Label25, Me.Label33, Me.Label34, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label52, Me.Label53, Me.r_Ds, Me.r_As, Me.r_Ws, Me.r_Ts, Me.r_Es, Me.r_Do, Me.r_Ao, Me.r_Wo, Me.r_To, Me.r_Eo, Me.r_Dm, Me.r_Am, Me.r_Wm, Me.r_Tm, Me.r_Em, Me.r_N, Me.r_S, Me.r_P1, Me.r_P2, Me.r_P3, Me.r_ht, Me.r_h, Me.r_Lo, Me.r_t, Me.r_Ah, Me.r_Ar, Me.r_uv, Me.r_v, Me.r_η, Me.Label54, Me.Label55, Me.Label59, Me.Label56, Me.Label57, Me.Label58, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label90, Me.Label89, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.PageBreak1, Me.Label15, Me.Label22, Me.lblSakuName, Me.lblTyuusyaku, Me.Label154, Me.Label196, Me.Label206, Me.Label217, Me.Label218, Me.Label246, Me.Label248})
        Me.GroupHeader1.Height = 10.8698!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1458333!
        Me.Label1.Left = 0.2087435!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label1.Text = "1. 設計条件"
        Me.Label1.Top = 1.322916!
        Me.Label1.Width = 2.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.1458333!
        Me.Label3.Left = 0.59375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label3.Text = "(1) 主索"
        Me.Label3.Top = 1.614583!
        Me.Label3.Width = 1!
        '
        'Label4
        '
        Me.Label4.Height = 0.1458333!
        Me.Label4.Left = 0.78125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label4.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label4.Top = 1.822916!
        Me.Label4.Width = 3.520833!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.Left = 0.78125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label5.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label5.Top = 2.03125!
        Me.Label5.Width = 3.520833!
        '
        'Label7
        '
        Me.Label7.Height = 0.1458333!
        Me.Label7.Left = 0.78125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label7.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label7.Top = 2.25!
        Me.Label7.Width = 3.520833!
        '
        'Label8
        '
        Me.Label8.Height = 0.1458333!
        Me.Label8.Left = 0.78125!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label8.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label8.Top = 2.458333!
        Me.Label8.Width = 3.520833!
        '
        'Label9
        '
        Me.Label9.Height = 0.1458333!
        Me.Label9.Left = 0.78125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label9.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label9.Top = 2.666666!
        Me.Label9.Width = 3.520833!
        '
        'SyuWire
        '
        Me.SyuWire.Height = 0.1458333!
        Me.SyuWire.Left = 1.59375!
        Me.SyuWire.Name = "SyuWire"
        Me.SyuWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.SyuWire.Text = ""
        Me.SyuWire.Top = 1.614583!
        Me.SyuWire.Width = 3.5!
        '
        'Label10
        '
        Me.Label10.Height = 0.1458333!
        Me.Label10.Left = 0.59375!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label10.Text = "(2) 横行索"
        Me.Label10.Top = 2.833333!
        Me.Label10.Width = 1!
        '
        'Label11
        '
        Me.Label11.Height = 0.1458333!
        Me.Label11.Left = 0.78125!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label11.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label11.Top = 3.041666!
        Me.Label11.Width = 3.520833!
        '
        'Label12
        '
        Me.Label12.Height = 0.1458333!
        Me.Label12.Left = 0.78125!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label12.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label12.Top = 3.260416!
        Me.Label12.Width = 3.520833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1458333!
        Me.Label6.Left = 0.78125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label6.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label6.Top = 3.46875!
        Me.Label6.Width = 3.520833!
        '
        'Label13
        '
        Me.Label13.Height = 0.1458333!
        Me.Label13.Left = 0.78125!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label13.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label13.Top = 3.6875!
        Me.Label13.Width = 3.520833!
        '
        'Label14
        '
        Me.Label14.Height = 0.1458333!
        Me.Label14.Left = 0.78125!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label14.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label14.Top = 3.895833!
        Me.Label14.Width = 3.520833!
        '
        'OuWire
        '
        Me.OuWire.Height = 0.1458333!
        Me.OuWire.Left = 1.59375!
        Me.OuWire.Name = "OuWire"
        Me.OuWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.OuWire.Text = ""
        Me.OuWire.Top = 2.833333!
        Me.OuWire.Width = 3.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1458333!
        Me.Label16.Left = 0.59375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label16.Text = "(3) 巻上索"
        Me.Label16.Top = 4.093751!
        Me.Label16.Width = 1!
        '
        'Label17
        '
        Me.Label17.Height = 0.1458333!
        Me.Label17.Left = 0.78125!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label17.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label17.Top = 4.302084!
        Me.Label17.Width = 3.520833!
        '
        'Label18
        '
        Me.Label18.Height = 0.1458333!
        Me.Label18.Left = 0.78125!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label18.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label18.Top = 4.520834!
        Me.Label18.Width = 3.520833!
        '
        'Label19
        '
        Me.Label19.Height = 0.1458333!
        Me.Label19.Left = 0.78125!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label19.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label19.Top = 4.75!
        Me.Label19.Width = 3.520833!
        '
        'Label20
        '
        Me.Label20.Height = 0.1458333!
        Me.Label20.Left = 0.78125!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label20.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label20.Top = 4.96875!
        Me.Label20.Width = 3.520833!
        '
        'Label21
        '
        Me.Label21.Height = 0.1458333!
        Me.Label21.Left = 0.78125!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label21.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label21.Top = 5.1875!
        Me.Label21.Width = 3.520833!
        '
        'MakiWire
        '
        Me.MakiWire.Height = 0.1458333!
        Me.MakiWire.Left = 1.59375!
        Me.MakiWire.Name = "MakiWire"
        Me.MakiWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.MakiWire.Text = ""
        Me.MakiWire.Top = 4.093751!
        Me.MakiWire.Width = 3.5!
        '
        'Label23
        '
        Me.Label23.Height = 0.1458333!
        Me.Label23.Left = 0.59375!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label23.Text = "(4) 設計条件"
        Me.Label23.Top = 5.46875!
        Me.Label23.Width = 1.5!
        '
        'Label24
        '
        Me.Label24.Height = 0.1458333!
        Me.Label24.Left = 0.78125!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label24.Text = "巻上索の荷重吊上げ本数　　　N ・・・・・・・・・・"
        Me.Label24.Top = 5.677083!
        Me.Label24.Width = 3.520833!
        '
        'Label25
        '
        Me.Label25.Height = 0.1458333!
        Me.Label25.Left = 0.78125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label25.Text = "中央垂下比　　　　　　　　S ・・・・・・・・・・"
        Me.Label25.Top = 5.864583!
        Me.Label25.Width = 3.520833!
        '
        'Label33
        '
        Me.Label33.Height = 0.1458333!
        Me.Label33.Left = 0.78125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label33.Text = "積載重量　　　　　　　　　P1 ・・・・・・・・・・"
        Me.Label33.Top = 6.041667!
        Me.Label33.Width = 3.520833!
        '
        'Label34
        '
        Me.Label34.Height = 0.1458333!
        Me.Label34.Left = 0.78125!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label34.Text = "搬器重量(キャレージ)　　　P2 ・・・・・・・・・・"
        Me.Label34.Top = 6.208333!
        Me.Label34.Width = 3.520833!
        '
        'Label36
        '
        Me.Label36.Height = 0.1458333!
        Me.Label36.Left = 0.78125!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label36.Text = "搬器重量(ローディングブロック) P3 ・・・・・・・・・・"
        Me.Label36.Top = 6.385417!
        Me.Label36.Width = 3.520833!
        '
        'Label37
        '
        Me.Label37.Height = 0.1458333!
        Me.Label37.Left = 0.78125!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label37.Text = "張力補正高低差　　　　　　ht ・・・・・・・・・・"
        Me.Label37.Top = 6.572917!
        Me.Label37.Width = 3.520833!
        '
        'Label41
        '
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Left = 0.7916667!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Name = "Label41"
        Me.Label41.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label41.Text = " (最大径間低支持点から終点までの高低差)"
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Top = 6.752082!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Width = 3.520833!
        '
        'Label42
        '
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label42.HyperLink = Nothing
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Left = 0.7916667!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Name = "Label42"
        Me.Label42.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label42.Text = "揚程 (ローディングブロック巻上げ高さ)　　  h ・・・・・"
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Top = 6.929165!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Width = 3.520833!
        '
        'Label43
        '
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Left = 0.7916667!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Name = "Label43"
        Me.Label43.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label43.Text = "積荷による支持点変位量(径間減少量)　  ⊿ℓo ・・・・・・"
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Top = 7.127083!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Width = 3.520833!
        '
        'Label44
        '
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label44.HyperLink = Nothing
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Left = 0.7916667!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Name = "Label44"
        Me.Label44.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label44.Text = "補正温度差　　t  ・・・・・・・・・・・・・・・・・・・"
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Top = 7.314583!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Width = 3.520833!
        '
        'Label45
        '
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Left = 0.7916667!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Name = "Label45"
        Me.Label45.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label45.Text = " (作業時温度－架設時温度)"
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Top = 7.491665!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Width = 3.520833!
        '
        'Label246
        '
        Me.Label246.Height = 0.3543307!
        Me.Label246.Left = 0.59375!
        Me.Label246.Name = "Label246"
        Me.Label246.Border.BottomColor = System.Drawing.Color.Black
        Me.Label246.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.LeftColor = System.Drawing.Color.Black
        Me.Label246.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.RightColor = System.Drawing.Color.Black
        Me.Label246.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Border.TopColor = System.Drawing.Color.Black
        Me.Label246.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label246.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label246.Text = "径間No"
        Me.Label246.Top = 10.51042!
        Me.Label246.Width = 0.8228346!
        '
        'Label248
        '
        Me.Label248.Height = 0.3543307!
        Me.Label248.Left = 3.0625!
        Me.Label248.Name = "Label248"
        Me.Label248.Border.BottomColor = System.Drawing.Color.Black
        Me.Label248.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.LeftColor = System.Drawing.Color.Black
        Me.Label248.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.RightColor = System.Drawing.Color.Black
        Me.Label248.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Border.TopColor = System.Drawing.Color.Black
        Me.Label248.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label248.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label248.Text = "仰角　α       (°)"
        Me.Label248.Top = 10.51042!
        Me.Label248.Width = 0.8228346!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label741, Me.Label580, Me.Ps_Bunshi, Me.Ps_Bunbo, Me.Label581, Me.Label725, Me.Label775, Me.MaxKeikan, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.PageBreak2, Me.Kentou3, Me.Label105, Me.Label104, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.a_i_ℓ, Me.a_i_β1, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.a_ii_W01, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.a_i_β2, Me.Label122, Me.a_i_β3, Me.a_i_L, Me.Label126, Me.Label127, Me.Label128, Me.a_iii_w1, Me.a_iii_w2, Me.Label129, Me.Label132, Me.Label133, Me.Line11, Me.Label134, Me.Label135, Me.Label136, Me.Line109, Me.Line110, Me.Line111, Me.Line112, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Label137, Me.Line19, Me.iv_φ01, Me.Label138, Me.iv_φ02, Me.Label139, Me.iv_φ03, Me.Label140, Me.Label141, Me.Label142, Me.Label144, Me.Label145, Me.Label147, Me.Line20, Me.Line21, Me.Line23, Me.Line24, Me.Label148, Me.Line26, Me.Line27, Me.Line28, Me.Label143, Me.Label149, Me.b_i_w1, Me.b_i_w2, Me.Label150, Me.Label152, Me.Label153, Me.Label155, Me.Label156, Me.b_i_w3, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.a_iv_t01, Me.Line29, Me.Line30, Me.Line31, Me.Label165, Me.Pw_Coment, Me.Label167, Me.Label168, Me.Label169, Me.Label173, Me.Label170, Me.Label172, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Label171, Me.Label174, Me.Label175, Me.Label177, Me.b_ii_w21, Me.Label178, Me.PageBreak3, Me.Label179, Me.Label180, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line43, Me.Label181, Me.Label182, Me.Label183, Me.Label184, Me.Label185, Me.Line44, Me.Line45, Me.Line46, Me.Line47, Me.Label188, Me.c_i_p1, Me.Label187, Me.Label186, Me.c_i_p2, Me.Label191, Me.c_i_p3, Me.Label194, Me.c_i_p4, Me.Label195, Me.c_i_p5, Me.Label197, Me.Label198, Me.Label199, Me.c_i_p6, Me.Label200, Me.Label203, Me.Line52, Me.Line53, Me.Line54, Me.Line55, Me.Label216, Me.Label222, Me.Label228, Me.Label251, Me.Label252, Me.c_ii_pchu, Me.Label253, Me.Line56, Me.Line57, Me.Line58, Me.Label254, Me.c_ii_i1, Me.c_i_idk, Me.Label256, Me.Label255, Me.Label257, Me.Label258, Me.Label259, Me.Label260, Me.a_2_wwsaku, Me.Label261, Me.a_2_l5, Me.Label263, Me.a_2_wssaku, Me.Label265, Me.Label266, Me.Label267, Me.Label268, Me.b_2_wssaku, Me.Label270, Me.b_2_faio, Me.Label272, Me.b_2_twsaku, Me.Label269, Me.Label271, Me.PageBreak4, Me.Line12, Me.c_2_psaku, Me.c_2_wssaku, Me.Label276, Me.c_2_nsaku, Me.Label273, Me.Line13, Me.Label275, Me.Label277, Me.Label278, Me.Label279, Me.Label280, Me.Line14, Me.Line22, Me.Line59, Me.Line60, Me.Line61, Me.Label281, Me.Label282, Me.Label283, Me.Label284, Me.Line62, Me.Line63, Me.Line64, Me.Line65, Me.Line66, Me.Label285, Me.Label286, Me.d_2_nsaku3, Me.d_2_nsaku1, Me.Label288, Me.d_2_nsaku2, Me.Label289, Me.Label287, Me.Label290, Me.Label291, Me.Label292, Me.e_2_s1, Me.Label293, Me.Label294, Me.Label295, Me.Line67, Me.Line72, Me.Line73, Me.Line74, Me.Line75, Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Label301, Me.Line68, Me.Line69, Me.Line70, Me.Line71, Me.Line76, Me.Label302, Me.f_2_ssaku1, Me.Label303, Me.f_2_arufa1, Me.Label305, Me.Label306, Me.f_2_ssaku2, Me.Label304, Me.Label307, Me.Label308, Me.Label309, Me.g_2_t1, Me.Label310, Me.Label311, Me.Label312, Me.Line77, Me.Label313, Me.Label314, Me.Label315, Me.Label316, Me.Label317, Me.Line78, Me.h_i_Bunshi, Me.h_i_Bunbo, Me.Label318, Me.Line79, Me.Label319, Me.Label320, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Label329, Me.Label330, Me.Label331, Me.Label332, Me.Line81, Me.Line82, Me.Line83, Me.Line84, Me.Label333, Me.Line85, Me.Label334, Me.Label335, Me.Label336, Me.Label337, Me.Label338, Me.Line86, Me.Label339, Me.Label340, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.h_i_dele, Me.h_i_s2, Me.Label341, Me.Label342, Me.Label348, Me.h_i_arufa1, Me.Label350, Me.Label351, Me.h_i_ee, Me.Label347, Me.Label349, Me.Line87, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Line88, Me.ii_2_dl1, Me.ii_2_l3, Me.Label357, Me.ii_2_l6, Me.Line89, Me.Line90, Me.Line91, Me.Line92, Me.Label358, Me.Label364, Me.Label365, Me.Label366, Me.Label367, Me.Label369, Me.Label370, Me.Label371, Me.Label372, Me.Line93, Me.Label359, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label361, Me.Label362, Me.Label363, Me.Label374, Me.Label375, Me.Label376, Me.ii_1_l61, Me.ii_1_l62, Me.ii_2_s2, Me.Label368, Me.Label373, Me.Label379, Me.ii_2_arufa1, Me.Label381, Me.Label360, Me.ii_2_ED, Me.Label377, Me.Label378, Me.Label380, Me.Label382, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Line102, Me.Label387, Me.Label388, Me.Label389, Me.Label390, Me.Label391, Me.Label392, Me.iii_2_s2, Me.Label394, Me.Label395, Me.Label396, Me.iii_2_arufa1, Me.Label393, Me.iii_2_c1, Me.Label398, Me.iii_2_ET, Me.d_2_zsaku, Me.Label397, Me.f_2_ssaku3, Me.h_i_dele2, Me.Label400, Me.PageBreak5, Me.Label399, Me.Label401, Me.iv_ε, Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.i_s1, Me.Label407, Me.Label408, Me.Line104, Me.Line105, Me.Line106, Me.Line107, Me.Line108, Me.Line113, Me.Line114, Me.Line115, Me.Label409, Me.Label410, Me.Label411, Me.Label412, Me.Label413, Me.Label414, Me.Line117, Me.Line118, Me.Line119, Me.Label415, Me.φ1_hssaku1, Me.Label416, Me.φ1_arufa, Me.Label417, Me.Label418, Me.Line120, Me.φ1_hssaku2, Me.Label419, Me.φ1_hmsaku, Me.Label421, Me.Label422, Me.Label423, Me.Label424, Me.i_T1, Me.Label425, Me.Label426, Me.Line121, Me.sf_ta, Me.sf_hsakutmax, Me.Label427, Me.sf_sf2, Me.Label428, Me.Label429, Me.Label430, Me.Label431, Me.Label432, Me.w_wschu, Me.Label434, Me.Label435, Me.Label437, Me.Label436, Me.T0_twchu, Me.Label438, Me.n_nchu, Me.Label440, Me.Label441, Me.Line122, Me.Label442, Me.Label443, Me.Label444, Me.Label445, Me.Label446, Me.z1_zchu, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.s1_schu, Me.Label451, Me.Label452, Me.Label453, Me.Line127, Me.Label454, Me.Label455, Me.Line128, Me.Line129, Me.Line130, Me.Line131, Me.Label456, Me.Label457, Me.Label458, Me.φ1_mchu, Me.Label460, Me.Label461, Me.Label462, Me.Label463, Me.Label464, Me.t1_tchu, Me.Label465, Me.Label466, Me.Label468, Me.Line132, Me.Label469, Me.Label470, Me.Label471, Me.H_e_delechu, Me.Label472, Me.Line133, Me.Label473, Me.Label474, Me.Label475, Me.Label476, Me.Line134, Me.Line135, Me.Line136, Me.Line137, Me.Label477, Me.Label478, Me.Label479, Me.Line138, Me.Label480, Me.Label481, Me.Label482, Me.Label483, Me.Label484, Me.Label485, Me.Label486, Me.εe_eechu, Me.PageBreak6, Me.Label406, Me.Label420, Me.Label433, Me.Label459, Me.Line139, Me.Label488, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.d_l6, Me.Line140, Me.Line141, Me.Line142, Me.Line143, Me.Label495, Me.Label496, Me.Line144, Me.Label497, Me.Label498, Me.Label499, Me.Label500, Me.Label501, Me.Label493, Me.Label494, Me.Line145, Me.Label502, Me.Label503, Me.εd_ED, Me.Label505, Me.Label506, Me.Label507, Me.Line146, Me.Label508, Me.Label509, Me.Label510, Me.Label511, Me.Label512, Me.Label513, Me.Label514, Me.Label515, Me.Label516, Me.Label517, Me.εt_ET, Me.εt_edchu, Me.s_hschu, Me.Label519, Me.Label520, Me.Label521, Me.Label522, Me.Label523, Me.Line147, Me.Line148, Me.Line149, Me.Line150, Me.Line151, Me.Label524, Me.Label525, Me.Label526, Me.Label527, Me.Label528, Me.Label529, Me.s_hmchu, Me.Label530, Me.Label531, Me.Label532, Me.Label533, Me.T1_hchutmax, Me.Label535, Me.Label504, Me.PageBreak7, Me.Label536, Me.Label164, Me.Label204, Me.Label207, Me.Label213, Me.Label223, Me.Label264, Me.Label274, Me.Label537, Me.Label538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label543, Me.Label544, Me.Label545, Me.Label546, Me.Label547, Me.Line152, Me.Line153, Me.Line154, Me.Line155, Me.Line156, Me.Label548, Me.Label549, Me.Label550, Me.Label551, Me.Label552, Me.Label553, Me.Line157, Me.Label554, Me.Label555, Me.n_w, Me.Line158, Me.n_p, Me.Label558, Me.n_n, Me.SubReport1, Me.Label560, Me.kenNo, Me.Label556, Me.Label557, Me.Label559, Me.Label561, Me.Label562, Me.Label563, Me.Label564, Me.Label565, Me.Label566, Me.Label567, Me.Label568, Me.Label569, Me.Label570, Me.Label571, Me.Label572, Me.Label573, Me.Label574, Me.Label575, Me.Label576, Me.Label577, Me.Label578, Me.Line1, Me.Label579, Me.Label582, Me.Label583, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Label584, Me.Label585, Me.SubReport2, Me.PageBreak8, Me.PageBreak9, Me.Label586, Me.Label587, Me.Label588, Me.Label589, Me.Label591, Me.Label592, Me.Label593, Me.Label594, Me.Label595, Me.Line7, Me.Label596, Me.Label597, Me.Label598, Me.Line8, Me.c_n_p, Me.c_n_w, Me.Label601, Me.Label602, Me.Label603, Me.Label604, Me.Label605, Me.Label606, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Line9, Me.Label613, Me.Label614, Me.Label615, Me.Label616, Me.Label617, Me.Line10, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.w_wwsaku, Me.Label626, Me.w_l5, Me.Label625, Me.w_wssaku, Me.wc_w, Me.Label629, Me.wc_w23n, Me.Label633, Me.Label634, Me.c_n_n, Me.Label599, Me.tanθ_arufa1, Me.Label600, Me.tanθ_s2, Me.Label636, Me.tanθ_nsaku, Me.Label637, Me.tanθ_otans, Me.θ_osita, Me.Line159, Me.Label635, Me.Pt_p1n, Me.Label638, Me.Pt_p8n, Me.Label639, Me.Pt_p9n, Me.Label640, Me.Pt_w23n, Me.Label641, Me.Pt_l5, Me.Label643, Me.Pt_opt, Me.Label644, Me.Tp_opt, Me.Tp_osita, Me.Label647, Me.Label649, Me.Tp_Tp, Me.Tu_Tu, Me.ft_ft, Me.Tq_w1, Me.Label650, Me.Tq_l3, Me.Label653, Me.Label654, Me.Tq_oft, Me.Label646, Me.Tq_otq, Me.Th_w1, Me.Label656, Me.Th_ht, Me.Label655, Me.Th_oht, Me.Tt_Tt, Me.PageBreak10, Me.Label658, Me.Line162, Me.Line163, Me.Line164, Me.Label663, Me.Label664, Me.Label666, Me.Label667, Me.Label668, Me.Label669, Me.Label670, Me.Label671, Me.Label672, Me.Line165, Me.SF_TA3, Me.SF_TNMAX, Me.Label673, Me.SF6, Me.Label674, Me.Label693, Me.Label695, Me.Line170, Me.Label699, Me.Label700, Me.Label702, Me.Line171, Me.Label706, Me.Ps_Ps, Me.Line172, Me.Line173, Me.Line174, Me.Label708, Me.Label709, Me.Label710, Me.Label711, Me.Label712, Me.W_W2, Me.Label683, Me.C_W_L5, Me.Label704, Me.Label705, Me.Line176, Me.Label707, Me.Label713, Me.Label714, Me.Line177, Me.n_PCHU, Me.n_WSCHU, Me.Label716, Me.Label715, Me.Label718, Me.Line178, Me.Line179, Me.Line180, Me.Line181, Me.Line182, Me.Label439, Me.Z1_NCHU3, Me.Z1_NCHU1, Me.Label717, Me.Z1_NCHU2, Me.Line183, Me.φ_8S1, Me.Line185, Me.Line186, Me.Line187, Me.Label721, Me.Label722, Me.Label723, Me.φ_SCHU, Me.Label720, Me.φ_ARUFA, Me.Line188, Me.d_Bunshi, Me.d_Bunbo, Me.Label726, Me.Label719, Me.Line189, Me.Label724, Me.Label727, Me.Label728, Me.Label729, Me.Line190, Me.Line191, Me.Line192, Me.Line193, Me.Label730, Me.Label731, Me.Label732, Me.Label733, Me.Label734, Me.Label735, Me.Label736, Me.Label737, Me.e_DELECHU, Me.Label739, Me.Label740, Me.e_S, Me.e_arufa1, Me.Label743, Me.Label487, Me.DD_LL0, Me.Line195, Me.DD_L0, Me.Label744, Me.Line196, Me.Line197, Me.Line198, Me.Line199, Me.Label738, Me.Label742, Me.Label745, Me.Label746, Me.Label747, Me.Label748, Me.ED_L6, Me.Line201, Me.ED_Bunbo, Me.ED_S, Me.Label752, Me.Label753, Me.Label754, Me.ED_α, Me.Label756, Me.Label749, Me.Line202, Me.Label750, Me.Label751, Me.Label755, Me.Label757, Me.Label758, Me.Label759, Me.ET_S, Me.Label761, Me.Label762, Me.ET_ARUFA, Me.Label764, Me.ET_C1, Me.Label766, Me.Line203, Me.φ1_Bunbo, Me.Line205, Me.Line206, Me.Line207, Me.Label763, Me.Label767, Me.φ_HSCHU, Me.Label769, Me.φ_arufa1, Me.Label771, Me.Label760, Me.Line208, Me.Line209, Me.Line210, Me.Line211, Me.P_I, Me.Label770, Me.Label772, Me.Label773, Me.Label774, Me.Label777, Me.Label778, Me.Label779, Me.P_Po, Me.Label781, Me.P_Pr, Me.Label783, Me.Label784, Me.Label785, Me.Label786, Me.P_Pc, Me.Label788, Me.P_Wc, Me.Label790, Me.P_Lk1, Me.Line212, Me.P_Wp, Me.Label792, Me.P_Ap, Me.Label794, Me.P_Ar, Me.Label796, Me.P_Wh, Me.Label798, Me.P_Ah, Me.Label800, Me.P_Ww, Me.Label802, Me.P_lk2, Me.Label789, Me.Label791, Me.Line213, Me.Label793, Me.I_uv, Me.Label797, Me.Line214, Me.Label799, Me.Line123, Me.Line124, Me.Line125, Me.Line126, Me.W_WIN, Me.W_kei, Me.Label804, Me.Label806, Me.Label807, Me.Label809, Me.Label810, Me.Label811, Me.Label795, Me.Line49, Me.Line50, Me.Line51, Me.Label201, Me.c_i_p1n, Me.Label205, Me.c_i_p9n, Me.Label208, Me.Label209, Me.Label210, Me.c_i_p8n, Me.Label212, Me.Label214, Me.c_i_w23n, Me.Label219, Me.Label220, Me.Label221, Me.c_i_Lk1, Me.Label224, Me.Label225, Me.Label226, Me.c_i_wp1n, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.c_i_Ar, Me.Label233, Me.Label234, Me.Label235, Me.Label236, Me.Label237, Me.Label238, Me.Label239, Me.Label240, Me.Label241, Me.c_i_AH, Me.Label242, Me.Label243, Me.Label244, Me.Label245, Me.c_i_D23N, Me.Label250, Me.Label247, Me.Label801, Me.Line215, Me.Label812, Me.Label803, Me.Wc_wo, Me.Label820, Me.Wc_wm, Me.Label822, Me.Lk_l, Me.Line216, Me.Label823, Me.Label824, Me.Ap_po, Me.Label825, Me.Label821, Me.ww_do, Me.Label827, Me.ww_dm, Me.Label829, Me.Label123, Me.W_Pw, Me.Label125, Me.w2_Pw, Me.Label130, Me.ww_pw1, Me.Label131, Me.ww_pw2, Me.Line101, Me.Line200, Me.Line94, Me.Line99, Me.Line194, Me.Label28, Me.MakiAnzen, Me.Label30, Me.SyuAnzen, Me.Line80, Me.Line100, Me.Label26, Me.Picture1, Me.Label680, Me.Label681, Me.Label2, Me.Label31, Me.Label32, Me.Label35, Me.Label49, Me.Label50, Me.Line167, Me.Label76, Me.Label77, Me.Line168, Me.Label78, Me.Label79, Me.Label75, Me.Label51, Me.Label80, Me.Line25, Me.Label81, Me.Label124, Me.Label146, Me.Label193, Me.Line48, Me.Label227, Me.Label151, Me.Label157, Me.Label158, Me.Line103, Me.Line116, Me.Line184, Me.Label765, Me.Line204, Me.Label590, Me.Label166, Me.Label176, Me.Line166, Me.Label189, Me.Label190, Me.Line169, Me.SF_TA_o, Me.SF_OTT, Me.Label202, Me.SF_SFOE, Me.Label211, Me.Label215, Me.OukouAnzen, Me.Label659, Me.Label660, Me.Label661, Me.Wl_W, Me.Label691, Me.Tb_Wl, Me.Line160, Me.Label697, Me.Label698, Me.Label701, Me.Label703, Me.Tb_L2, Me.Label828, Me.Tb_NM1, Me.Tb_K, Me.Label832, Me.Tb_P1N, Me.Label834, Me.Tb_P9N, Me.Line161, Me.Label836, Me.Tb_Wl_2, Me.Label840, Me.Tb_HT, Me.Label842, Me.Tb_TNMAX, Me.Label677, Me.Label694, Me.Label192, Me.Label27, Me.Label29, Me.Label249})
        Me.GroupFooter1.Height = 66.5458!
        Me.GroupFooter1.Name = "GroupFooter1"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        '
        'Label741
        '
        Me.Label741.Border.BottomColor = System.Drawing.Color.Black
        Me.Label741.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label741.Border.LeftColor = System.Drawing.Color.Black
        Me.Label741.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label741.Border.RightColor = System.Drawing.Color.Black
        Me.Label741.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label741.Border.TopColor = System.Drawing.Color.Black
        Me.Label741.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label741.Height = 0.1458333!
        Me.Label741.HyperLink = Nothing
        Me.Label741.Left = 3.7237!
        Me.Label741.Name = "Label741"
        Me.Label741.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label741.Text = "× cos  ("
        Me.Label741.Top = 37.62741!
        Me.Label741.Width = 0.6049686!
        '
        'Ps_Bunshi
        '
        Me.Ps_Bunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.Ps_Bunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.Ps_Bunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunshi.Border.RightColor = System.Drawing.Color.Black
        Me.Ps_Bunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunshi.Border.TopColor = System.Drawing.Color.Black
        Me.Ps_Bunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunshi.Height = 0.1458333!
        Me.Ps_Bunshi.HyperLink = Nothing
        Me.Ps_Bunshi.Left = 1.270833!
        Me.Ps_Bunshi.Name = "Ps_Bunshi"
        Me.Ps_Bunshi.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Ps_Bunshi.Text = "(Tt - Ta)"
        Me.Ps_Bunshi.Top = 64.85068!
        Me.Ps_Bunshi.Width = 1.638412!
        '
        'Ps_Bunbo
        '
        Me.Ps_Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.Ps_Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.Ps_Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.Ps_Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.Ps_Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ps_Bunbo.Height = 0.1458333!
        Me.Ps_Bunbo.HyperLink = Nothing
        Me.Ps_Bunbo.Left = 1.270833!
        Me.Ps_Bunbo.Name = "Ps_Bunbo"
        Me.Ps_Bunbo.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Ps_Bunbo.Text = "(Tt - Ta)"
        Me.Ps_Bunbo.Top = 64.99698!
        Me.Ps_Bunbo.Width = 1.638412!
        '
        'Label725
        '
        Me.Label725.Border.BottomColor = System.Drawing.Color.Black
        Me.Label725.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label725.Border.LeftColor = System.Drawing.Color.Black
        Me.Label725.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label725.Border.RightColor = System.Drawing.Color.Black
        Me.Label725.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label725.Border.TopColor = System.Drawing.Color.Black
        Me.Label725.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label725.Height = 0.1458333!
        Me.Label725.HyperLink = Nothing
        Me.Label725.Left = 4.979302!
        Me.Label725.Name = "Label725"
        Me.Label725.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label725.Text = "))"
        Me.Label725.Top = 34.95753!
        Me.Label725.Width = 0.1818917!
        '
        'MaxKeikan
        '
        Me.MaxKeikan.Height = 0.1458333!
        Me.MaxKeikan.Left = 0.2087435!
        Me.MaxKeikan.Name = "MaxKeikan"
        Me.MaxKeikan.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.MaxKeikan.Text = ""
        Me.MaxKeikan.Top = 0.1!
        Me.MaxKeikan.Width = 5.5!
        '
        'Label100
        '
        Me.Label100.Text = "h2 ：若番側支柱(A)の高さ"
        Me.Label100.Top = 0.3874995!
        Me.Label100.Width = 2.479166!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.Black
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.LeftColor = System.Drawing.Color.Black
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.RightColor = System.Drawing.Color.Black
        Me.Label101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.TopColor = System.Drawing.Color.Black
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Height = 0.1458333!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 3.354167!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label101.Text = "C  ：障害物との離隔距離"
        Me.Label101.Top = 0.6062495!
        Me.Label101.Width = 2.479166!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.Black
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.LeftColor = System.Drawing.Color.Black
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.RightColor = System.Drawing.Color.Black
        Me.Label102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.TopColor = System.Drawing.Color.Black
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Height = 0.1458333!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 3.354167!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label102.Text = "α ：仰角"
        Me.Label102.Top = 0.8145828!
        Me.Label102.Width = 2.479166!
        '
        'Label130
        '
        Me.Label130.Border.BottomColor = System.Drawing.Color.Black
        Me.Label130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.LeftColor = System.Drawing.Color.Black
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.RightColor = System.Drawing.Color.Black
        Me.Label130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.TopColor = System.Drawing.Color.Black
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Height = 0.1458333!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.229577!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label130.Text = "× 10"
        Me.Label130.Top = 7.239583!
        Me.Label130.Width = 0.4479163!
        '
        'Label131
        '
        Me.Label131.Border.BottomColor = System.Drawing.Color.Black
        Me.Label131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.LeftColor = System.Drawing.Color.Black
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.RightColor = System.Drawing.Color.Black
        Me.Label131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.Black
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Height = 0.1354166!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 2.572916!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label131.Text = "-3"
        Me.Label131.Top = 7.197916!
        Me.Label131.Width = 0.15625!
        '
        'Label28
        '
        Me.Label28.Height = 0.1458333!
        Me.Label28.Left = 3.145174!
        Me.Label28.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label28.Text = ">"
        Me.Label28.Top = 63.69705!
        Me.Label28.Width = 0.1153851!
        '
        'MakiAnzen
        '
        Me.MakiAnzen.Height = 0.1458333!
        Me.MakiAnzen.Left = 3.332674!
        Me.MakiAnzen.Name = "MakiAnzen"
        Me.MakiAnzen.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.MakiAnzen.Text = "Anzen"
        Me.MakiAnzen.Top = 63.69705!
        Me.MakiAnzen.Width = 0.3758017!
        '
        'SyuAnzen
        '
        Me.SyuAnzen.Height = 0.1458333!
        Me.SyuAnzen.Left = 3.155591!
        Me.SyuAnzen.Name = "SyuAnzen"
        Me.SyuAnzen.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.SyuAnzen.Text = "Anzen"
        Me.SyuAnzen.Top = 31.02083!
        Me.SyuAnzen.Width = 0.3758017!
        '
        'Line100
        '
        Me.Line100.Border.BottomColor = System.Drawing.Color.Black
        Me.Line100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line100.Border.LeftColor = System.Drawing.Color.Black
        Me.Line100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line100.Border.RightColor = System.Drawing.Color.Black
        Me.Line100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line100.Border.TopColor = System.Drawing.Color.Black
        Me.Line100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line100.Height = 0.001831055!
        Me.Line100.Left = 1.619588!
        Me.Line100.LineWeight = 1.0!
        Me.Line100.Name = "Line100"
        Me.Line100.Top = 26.80069!
        Me.Line100.Width = 3.31049!
        Me.Line100.X1 = 1.619588!
        Me.Line100.X2 = 4.930078!
        Me.Line100.Y1 = 26.80252!
        Me.Line100.Y2 = 26.80069!
        '
        'Label680
        '
        Me.Label680.Border.BottomColor = System.Drawing.Color.Black
        Me.Label680.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label680.Border.LeftColor = System.Drawing.Color.Black
        Me.Label680.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label680.Border.RightColor = System.Drawing.Color.Black
        Me.Label680.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label680.Border.TopColor = System.Drawing.Color.Black
        Me.Label680.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label680.Height = 0.15625!
        Me.Label680.HyperLink = Nothing
        Me.Label680.Left = 2.166667!
        Me.Label680.Name = "Label680"
        Me.Label680.Style = "font-size: 9.75pt; font-family: ＭＳ ゴシック; "
        Me.Label680.Text = "(A)"
        Me.Label680.Top = 2.6875!
        Me.Label680.Width = 0.2708333!
        '
        'Label681
        '
        Me.Label681.Border.BottomColor = System.Drawing.Color.Black
        Me.Label681.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label681.Border.LeftColor = System.Drawing.Color.Black
        Me.Label681.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label681.Border.RightColor = System.Drawing.Color.Black
        Me.Label681.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label681.Border.TopColor = System.Drawing.Color.Black
        Me.Label681.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label681.Height = 0.15625!
        Me.Label681.HyperLink = Nothing
        Me.Label681.Left = 4.53125!
        Me.Label681.Name = "Label681"
        Me.Label681.Style = "font-size: 9.75pt; font-family: ＭＳ ゴシック; "
        Me.Label681.Text = "(B)"
        Me.Label681.Top = 1.28125!
        Me.Label681.Width = 0.2708333!
        '
        'Line168
        '
        Me.Line168.Border.BottomColor = System.Drawing.Color.Black
        Me.Line168.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line168.Border.LeftColor = System.Drawing.Color.Black
        Me.Line168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line168.Border.RightColor = System.Drawing.Color.Black
        Me.Line168.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line168.Border.TopColor = System.Drawing.Color.Black
        Me.Line168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line168.Height = 0!
        Me.Line168.Left = 2.645833!
        Me.Line168.LineWeight = 1.0!
        Me.Line168.Name = "Line168"
        Me.Line168.Top = 53.72916!
        Me.Line168.Width = 0.28125!
        Me.Line168.X1 = 2.645833!
        Me.Line168.X2 = 2.927083!
        Me.Line168.Y1 = 53.72916!
        Me.Line168.Y2 = 53.72916!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.Black
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.RightColor = System.Drawing.Color.Black
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.TopColor = System.Drawing.Color.Black
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Height = 0.1458333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.945119!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label80.Text = "(kgf)"
        Me.Label80.Top = 19.88783!
        Me.Label80.Width = 0.4663464!
        '
        'Line25
        '
        Me.Line25.Border.BottomColor = System.Drawing.Color.Black
        Me.Line25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.LeftColor = System.Drawing.Color.Black
        Me.Line25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.RightColor = System.Drawing.Color.Black
        Me.Line25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.TopColor = System.Drawing.Color.Black
        Me.Line25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Height = 0!
        Me.Line25.Left = 3.554683!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 8.618763!
        Me.Line25.Width = 2.893823!
        Me.Line25.X1 = 3.554683!
        Me.Line25.X2 = 6.448506!
        Me.Line25.Y1 = 8.618763!
        Me.Line25.Y2 = 8.618763!
        '
        'Label81
        '
        Me.Label81.Border.BottomColor = System.Drawing.Color.Black
        Me.Label81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.LeftColor = System.Drawing.Color.Black
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.RightColor = System.Drawing.Color.Black
        Me.Label81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.TopColor = System.Drawing.Color.Black
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Height = 0.1666666!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 4.113109!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label81.Text = "×"
        Me.Label81.Top = 26.54125!
        Me.Label81.Width = 0.1987187!
        '
        'Label124
        '
        Me.Label124.Border.BottomColor = System.Drawing.Color.Black
        Me.Label124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.LeftColor = System.Drawing.Color.Black
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.RightColor = System.Drawing.Color.Black
        Me.Label124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.Black
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.1249999!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.09375!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label124.Text = "-3"
        Me.Label124.Top = 8.644227!
        Me.Label124.Width = 0.1354167!
        '
        'Label146
        '
        Me.Label146.Border.BottomColor = System.Drawing.Color.Black
        Me.Label146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.LeftColor = System.Drawing.Color.Black
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.RightColor = System.Drawing.Color.Black
        Me.Label146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.TopColor = System.Drawing.Color.Black
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Height = 0.1041666!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 2.825318!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label146.Text = "-3"
        Me.Label146.Top = 8.612981!
        Me.Label146.Width = 0.125!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.Black
        Me.Label193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.LeftColor = System.Drawing.Color.Black
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.RightColor = System.Drawing.Color.Black
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.TopColor = System.Drawing.Color.Black
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Height = 0.1458333!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 1.288872!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label193.Text = "+ {0.166 × ("
        Me.Label193.Top = 12.79407!
        Me.Label193.Width = 0.9142631!
        '
        'TextBox136
        '
        Me.TextBox136.Top = 0.0431174!
        Me.TextBox136.Width = 0.25!
    End Sub

End Class
