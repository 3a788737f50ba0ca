' Designer parts 4, 7, 26, 35 of ActiveRptResult_SI that the report calls but that were missing: each section is given
' its controls and size; controls laid out nowhere are placed where the CGS report places them, and
' the remaining ones (wire data rows, design-condition captions, the column heads) beside the values they label.
Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Label5, Me.Label7, Me.Label8, Me.Label9, Me.SyuWire, Me.Label10, Me.Label11, Me.Label12, Me.Label6, Me.Label13, Me.Label14, Me.OuWire, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.MakiWire, Me.Label23, Me.Label24, Me.Label25, Me.Label33, Me.Label34, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label52, Me.Label53, Me.r_Ds, Me.r_As, Me.r_Ws, Me.r_Ts, Me.r_Es, Me.r_Do, Me.r_Ao, Me.r_Wo, Me.r_To, Me.r_Eo, Me.r_Dm, Me.r_Am, Me.r_Wm, Me.r_Tm, Me.r_Em, Me.r_N, Me.r_S, Me.r_P1, Me.r_P2, Me.r_P3, Me.r_ht, Me.r_h, Me.r_Lo, Me.r_t, Me.r_Ah, Me.r_Ar, Me.r_uv, Me.r_v, Me.r_η, Me.Label54, Me.Label55, Me.Label59, Me.Label56, Me.Label57, Me.Label58, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label90, Me.Label89, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.PageBreak1, Me.Label15, Me.Label22, Me.lblSakuName, Me.lblTyuusyaku, Me.Label27, Me.Label638, Me.Label692, Me.Label826, Me.Label830, Me.Label831, Me.Label833})
        Me.GroupHeader1.Height = 9.7135!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1458333!
        Me.Label1.Left = 0.2087435!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label1.Text = "1. 設計条件"
        Me.Label1.Top = 1.343749!
        Me.Label1.Width = 2.5!
        '
        'Label3
        '
        Me.Label3.Height = 0.1458333!
        Me.Label3.Left = 0.59375!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label3.Text = "(1) 主索"
        Me.Label3.Top = 1.635416!
        Me.Label3.Width = 1!
        '
        'Label4
        '
        Me.Label4.Height = 0.1458333!
        Me.Label4.Left = 0.78125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label4.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label4.Top = 1.843749!
        Me.Label4.Width = 3.520833!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458333!
        Me.Label5.Left = 0.78125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label5.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label5.Top = 2.052083!
        Me.Label5.Width = 3.520833!
        '
        'Label7
        '
        Me.Label7.Height = 0.1458333!
        Me.Label7.Left = 0.78125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label7.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label7.Top = 2.270833!
        Me.Label7.Width = 3.520833!
        '
        'Label8
        '
        Me.Label8.Height = 0.1458333!
        Me.Label8.Left = 0.78125!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label8.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label8.Top = 2.479166!
        Me.Label8.Width = 3.520833!
        '
        'Label9
        '
        Me.Label9.Height = 0.1458333!
        Me.Label9.Left = 0.78125!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label9.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label9.Top = 2.687499!
        Me.Label9.Width = 3.520833!
        '
        'SyuWire
        '
        Me.SyuWire.Height = 0.1458333!
        Me.SyuWire.Left = 1.59375!
        Me.SyuWire.Name = "SyuWire"
        Me.SyuWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.SyuWire.Text = ""
        Me.SyuWire.Top = 1.635416!
        Me.SyuWire.Width = 3.5!
        '
        'Label10
        '
        Me.Label10.Height = 0.1458333!
        Me.Label10.Left = 0.59375!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label10.Text = "(2) 横行索"
        Me.Label10.Top = 2.854166!
        Me.Label10.Width = 1!
        '
        'Label11
        '
        Me.Label11.Height = 0.1458333!
        Me.Label11.Left = 0.78125!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label11.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label11.Top = 3.062499!
        Me.Label11.Width = 3.520833!
        '
        'Label12
        '
        Me.Label12.Height = 0.1458333!
        Me.Label12.Left = 0.78125!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label12.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label12.Top = 3.281249!
        Me.Label12.Width = 3.520833!
        '
        'Label6
        '
        Me.Label6.Height = 0.1458333!
        Me.Label6.Left = 0.78125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label6.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label6.Top = 3.489583!
        Me.Label6.Width = 3.520833!
        '
        'Label13
        '
        Me.Label13.Height = 0.1458333!
        Me.Label13.Left = 0.78125!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label13.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label13.Top = 3.708333!
        Me.Label13.Width = 3.520833!
        '
        'Label14
        '
        Me.Label14.Height = 0.1458333!
        Me.Label14.Left = 0.78125!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label14.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label14.Top = 3.916666!
        Me.Label14.Width = 3.520833!
        '
        'OuWire
        '
        Me.OuWire.Height = 0.1458333!
        Me.OuWire.Left = 1.59375!
        Me.OuWire.Name = "OuWire"
        Me.OuWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.OuWire.Text = ""
        Me.OuWire.Top = 2.854166!
        Me.OuWire.Width = 3.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1458333!
        Me.Label16.Left = 0.59375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label16.Text = "(3) 巻上索"
        Me.Label16.Top = 4.114584!
        Me.Label16.Width = 1!
        '
        'Label17
        '
        Me.Label17.Height = 0.1458333!
        Me.Label17.Left = 0.78125!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label17.Text = "ワイヤロープ径　　　　　　　D ・・・・・・・・・・"
        Me.Label17.Top = 4.322917!
        Me.Label17.Width = 3.520833!
        '
        'Label18
        '
        Me.Label18.Height = 0.1458333!
        Me.Label18.Left = 0.78125!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label18.Text = "計算断面積　　　　　　　　A ・・・・・・・・・・"
        Me.Label18.Top = 4.541667!
        Me.Label18.Width = 3.520833!
        '
        'Label19
        '
        Me.Label19.Height = 0.1458333!
        Me.Label19.Left = 0.78125!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label19.Text = "単位重量　　　　　　　　　W ・・・・・・・・・・"
        Me.Label19.Top = 4.770833!
        Me.Label19.Width = 3.520833!
        '
        'Label20
        '
        Me.Label20.Height = 0.1458333!
        Me.Label20.Left = 0.78125!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label20.Text = "切断荷重　　　　　　　　　T ・・・・・・・・・・"
        Me.Label20.Top = 4.989583!
        Me.Label20.Width = 3.520833!
        '
        'Label21
        '
        Me.Label21.Height = 0.1458333!
        Me.Label21.Left = 0.78125!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label21.Text = "弾性係数　　　　　　　　　E ・・・・・・・・・・"
        Me.Label21.Top = 5.208333!
        Me.Label21.Width = 3.520833!
        '
        'MakiWire
        '
        Me.MakiWire.Height = 0.1458333!
        Me.MakiWire.Left = 1.59375!
        Me.MakiWire.Name = "MakiWire"
        Me.MakiWire.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.MakiWire.Text = ""
        Me.MakiWire.Top = 4.114584!
        Me.MakiWire.Width = 3.5!
        '
        'Label23
        '
        Me.Label23.Height = 0.1458333!
        Me.Label23.Left = 0.59375!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label23.Text = "(4) 設計条件"
        Me.Label23.Top = 5.510417!
        Me.Label23.Width = 1.5!
        '
        'Label24
        '
        Me.Label24.Height = 0.1458333!
        Me.Label24.Left = 0.78125!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label24.Text = "巻上索の荷重吊上げ本数　　　N ・・・・・・・・・・"
        Me.Label24.Top = 5.71875!
        Me.Label24.Width = 3.520833!
        '
        'Label25
        '
        Me.Label25.Height = 0.1458333!
        Me.Label25.Left = 0.78125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label25.Text = "中央垂下比　　　　　　　　S ・・・・・・・・・・"
        Me.Label25.Top = 5.916667!
        Me.Label25.Width = 3.520833!
        '
        'Label33
        '
        Me.Label33.Height = 0.1458333!
        Me.Label33.Left = 0.78125!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label33.Text = "積載重量　　　　　　　　　P1 ・・・・・・・・・・"
        Me.Label33.Top = 6.09375!
        Me.Label33.Width = 3.520833!
        '
        'Label34
        '
        Me.Label34.Height = 0.1458333!
        Me.Label34.Left = 0.78125!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label34.Text = "搬器重量(キャレージ)　　　P2 ・・・・・・・・・・"
        Me.Label34.Top = 6.260417!
        Me.Label34.Width = 3.520833!
        '
        'Label36
        '
        Me.Label36.Height = 0.1458333!
        Me.Label36.Left = 0.78125!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label36.Text = "搬器重量(ローディングブロック) P3 ・・・・・・・・・・"
        Me.Label36.Top = 6.4375!
        Me.Label36.Width = 3.520833!
        '
        'Label37
        '
        Me.Label37.Height = 0.1458333!
        Me.Label37.Left = 0.78125!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label37.Text = "張力補正高低差　　　　　　ht ・・・・・・・・・・"
        Me.Label37.Top = 6.625!
        Me.Label37.Width = 3.520833!
        '
        'Label638
        '
        Me.Label638.Height = 0.3543307!
        Me.Label638.Left = 1.416667!
        Me.Label638.Name = "Label638"
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label638, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label638.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label638.Text = "径間長ℓo         (m)"
        Me.Label638.Top = 9.354167!
        Me.Label638.Width = 0.8228346!
        '
        'Label692
        '
        Me.Label692.Height = 0.3543307!
        Me.Label692.Left = 2.239583!
        Me.Label692.Name = "Label692"
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label692, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label692.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label692.Text = "支持点高低差       (m)"
        Me.Label692.Top = 9.354167!
        Me.Label692.Width = 0.8228346!
        '
        'Label826
        '
        Me.Label826.Height = 0.3543307!
        Me.Label826.Left = 3.0625!
        Me.Label826.Name = "Label826"
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label826, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label826.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label826.Text = "仰角　α       (°)"
        Me.Label826.Top = 9.354167!
        Me.Label826.Width = 0.8228346!
        '
        'Label830
        '
        Me.Label830.Height = 0.3543307!
        Me.Label830.Left = 3.885417!
        Me.Label830.Name = "Label830"
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label830, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label830.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label830.Text = "ℓ1          (m)"
        Me.Label830.Top = 9.354167!
        Me.Label830.Width = 0.8228346!
        '
        'Label831
        '
        Me.Label831.Height = 0.3543307!
        Me.Label831.Left = 4.708333!
        Me.Label831.Name = "Label831"
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label831, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label831.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label831.Text = "h1           (m)"
        Me.Label831.Top = 9.354167!
        Me.Label831.Width = 0.8228346!
        '
        'Label833
        '
        Me.Label833.Height = 0.3543307!
        Me.Label833.Left = 5.53125!
        Me.Label833.Name = "Label833"
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label833, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label833.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.Label833.Text = "h2             (m)"
        Me.Label833.Top = 9.354167!
        Me.Label833.Width = 0.8228346!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label633, Me.Label358, Me.Picture1, Me.Label775, Me.MaxKeikan, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.PageBreak2, Me.Kentou3, Me.Label105, Me.Label104, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.a_i_ℓ, Me.a_i_β1, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.a_ii_W01, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.a_i_β2, Me.Label122, Me.a_i_β3, Me.a_ii_W02, Me.Label123, Me.Label124, Me.a_ii_W03, Me.a_i_L, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.a_iii_w1, Me.Label130, Me.Label131, Me.a_iii_w2, Me.Label129, Me.Label132, Me.Label133, Me.Line11, Me.Label134, Me.Label135, Me.Label136, Me.Line109, Me.Line110, Me.Line111, Me.Line112, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Label137, Me.Line19, Me.iv_φ01, Me.Label138, Me.iv_φ02, Me.Label139, Me.iv_φ03, Me.Label140, Me.Label141, Me.Label142, Me.Label144, Me.Label146, Me.Label147, Me.Line20, Me.Line21, Me.Line23, Me.Line24, Me.Label148, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Label143, Me.b_i_w1, Me.b_i_w2, Me.Label150, Me.Label151, Me.Label152, Me.Label153, Me.Label154, Me.Label155, Me.Label156, Me.b_i_w3, Me.Label157, Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.a_iv_t01, Me.Line29, Me.Line30, Me.Line31, Me.Label165, Me.Label166, Me.Label167, Me.Label168, Me.Label169, Me.Label173, Me.Label170, Me.Label172, Me.Line33, Me.Line34, Me.Line35, Me.Label171, Me.Label174, Me.Label175, Me.Label176, Me.Label177, Me.b_ii_w21, Me.Label178, Me.PageBreak3, Me.Label179, Me.Label180, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line41, Me.Line42, Me.Line43, Me.Label181, Me.Label182, Me.Label183, Me.Label184, Me.Label185, Me.Line44, Me.Line45, Me.Line46, Me.Line47, Me.Label188, Me.c_i_p1, Me.Label187, Me.Label186, Me.Label189, Me.c_i_p2, Me.Label191, Me.Label190, Me.Label192, Me.Line48, Me.Label193, Me.c_i_p3, Me.Label194, Me.c_i_p4, Me.Label195, Me.Label196, Me.c_i_p5, Me.Label197, Me.Label198, Me.Label199, Me.c_i_p6, Me.Label200, Me.Line49, Me.Line50, Me.Line51, Me.Label201, Me.Label202, Me.c_i_p1n, Me.Label205, Me.Label206, Me.c_i_p9n, Me.Label208, Me.Label209, Me.Label210, Me.Label211, Me.c_i_p8n, Me.Label212, Me.Label214, Me.Label215, Me.c_i_w23n, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.c_i_Lk1, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.c_i_wp1n, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.c_i_Ar, Me.Label233, Me.Label234, Me.Label235, Me.Label236, Me.Label237, Me.Label238, Me.Label240, Me.Label241, Me.c_i_AH, Me.Label242, Me.Label243, Me.Label244, Me.Label245, Me.Label246, Me.c_i_D23N, Me.Label248, Me.Label250, Me.Label247, Me.Label203, Me.Line52, Me.Line53, Me.Line54, Me.Line55, Me.Label216, Me.Label222, Me.Label228, Me.Label251, Me.Label252, Me.c_ii_pchu, Me.Label253, Me.Line56, Me.Line57, Me.Line58, Me.Label254, Me.c_ii_i1, Me.c_i_idk, Me.Label256, Me.Label255, Me.Label257, Me.Label258, Me.Label259, Me.Label260, Me.a_2_wwsaku, Me.Label261, Me.Label262, Me.a_2_l5, Me.Label263, Me.a_2_wssaku, Me.Label265, Me.Label266, Me.Label267, Me.Label268, Me.b_2_wssaku, Me.Label270, Me.b_2_faio, Me.Label272, Me.b_2_twsaku, Me.Label269, Me.Label271, Me.PageBreak4, Me.Line12, Me.c_2_psaku, Me.c_2_wssaku, Me.Label276, Me.c_2_nsaku, Me.Label273, Me.Line13, Me.Label275, Me.Label277, Me.Label278, Me.Label279, Me.Label280, Me.Line14, Me.Line22, Me.Line59, Me.Line60, Me.Line61, Me.Label281, Me.Label282, Me.Label283, Me.Label284, Me.Line62, Me.Line63, Me.Line64, Me.Line65, Me.Line66, Me.Label285, Me.Label286, Me.d_2_nsaku3, Me.d_2_nsaku1, Me.Label288, Me.d_2_nsaku2, Me.Label289, Me.Label287, Me.Label290, Me.Label291, Me.Label292, Me.e_2_s1, Me.Label293, Me.Label294, Me.Label295, Me.Line67, Me.Line72, Me.Line73, Me.Line74, Me.Line75, Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Label301, Me.Line68, Me.Line69, Me.Line70, Me.Line71, Me.Line76, Me.Label302, Me.f_2_ssaku1, Me.Label303, Me.f_2_arufa1, Me.Label305, Me.Label306, Me.f_2_ssaku2, Me.Label304, Me.Label307, Me.Label308, Me.Label309, Me.g_2_t1, Me.Label310, Me.Label311, Me.Label312, Me.Line77, Me.Label313, Me.Label314, Me.Label315, Me.Label316, Me.Label317, Me.Line78, Me.h_i_Bunshi, Me.h_i_Bunbo, Me.Label318, Me.Line79, Me.Label319, Me.Label320, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Label327, Me.Label328, Me.Label329, Me.Label330, Me.Label331, Me.Label332, Me.Line81, Me.Line82, Me.Line83, Me.Line84, Me.Label333, Me.Line85, Me.Label334, Me.Label335, Me.Label336, Me.Label337, Me.Label338, Me.Line86, Me.Label339, Me.Label340, Me.Label343, Me.Label344, Me.Label345, Me.Label346, Me.h_i_dele, Me.h_i_s2, Me.Label341, Me.Label342, Me.Label348, Me.h_i_arufa1, Me.Label350, Me.Label351, Me.h_i_ee, Me.Label347, Me.Label349, Me.Line87, Me.Label352, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Line88, Me.ii_2_dl1, Me.ii_2_l3, Me.Label357, Me.ii_2_l6, Me.Line89, Me.Line90, Me.Line91, Me.Line92, Me.Label364, Me.Label365, Me.Label366, Me.Label367, Me.Label369, Me.Label370, Me.Label371, Me.Label372, Me.Line93, Me.Label359, Me.Line95, Me.Line96, Me.Line97, Me.Line98, Me.Label361, Me.Label362, Me.Label363, Me.Label374, Me.Label375, Me.Label376, Me.ii_1_l61, Me.ii_1_l62, Me.ii_2_s2, Me.Label368, Me.Label373, Me.Label379, Me.ii_2_arufa1, Me.Label381, Me.Label360, Me.ii_2_ED, Me.Label377, Me.Label378, Me.Label380, Me.Label382, Me.Label383, Me.Label384, Me.Label385, Me.Label386, Me.Line102, Me.Label387, Me.Label388, Me.Label389, Me.Label390, Me.Label391, Me.Label392, Me.iii_2_s2, Me.Label394, Me.Label395, Me.Label396, Me.iii_2_arufa1, Me.Label393, Me.iii_2_c1, Me.Label398, Me.iii_2_ET, Me.d_2_zsaku, Me.Label397, Me.f_2_ssaku3, Me.h_i_dele2, Me.Label400, Me.PageBreak5, Me.Label399, Me.Label401, Me.iv_ε, Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.i_s1, Me.Label407, Me.Label408, Me.Line103, Me.Line104, Me.Line105, Me.Line106, Me.Line107, Me.Line108, Me.Line113, Me.Line114, Me.Line115, Me.Label409, Me.Label410, Me.Label411, Me.Label412, Me.Label413, Me.Label414, Me.Line117, Me.Line118, Me.Line119, Me.Label415, Me.φ1_hssaku1, Me.Label416, Me.φ1_arufa, Me.Label417, Me.Label418, Me.Line120, Me.φ1_hssaku2, Me.Label419, Me.φ1_hmsaku, Me.Label421, Me.Label422, Me.Label423, Me.Label424, Me.i_T1, Me.Label425, Me.Label426, Me.Line121, Me.sf_ta, Me.sf_hsakutmax, Me.Label427, Me.sf_sf2, Me.Label428, Me.Label429, Me.Label430, Me.Label431, Me.Label432, Me.w_wschu, Me.Label434, Me.Label435, Me.Label437, Me.Label436, Me.T0_twchu, Me.Label438, Me.n_nchu, Me.Label440, Me.Label441, Me.Line122, Me.Label442, Me.Label443, Me.Label444, Me.Label445, Me.Label446, Me.z1_zchu, Me.Label447, Me.Label448, Me.Label449, Me.Label450, Me.s1_schu, Me.Label451, Me.Label452, Me.Label453, Me.Line127, Me.Label454, Me.Label455, Me.Line128, Me.Line129, Me.Line130, Me.Line131, Me.Label456, Me.Label457, Me.Label458, Me.φ1_mchu, Me.Label460, Me.Label461, Me.Label462, Me.Label463, Me.Label464, Me.t1_tchu, Me.Label465, Me.Label466, Me.Label468, Me.Line132, Me.Label469, Me.Label470, Me.Label471, Me.H_e_delechu, Me.Label472, Me.Line133, Me.Label473, Me.Label474, Me.Label475, Me.Label476, Me.Line134, Me.Line135, Me.Line136, Me.Line137, Me.Label477, Me.Label478, Me.Label479, Me.Line138, Me.Label480, Me.Label481, Me.Label482, Me.Label483, Me.Label484, Me.Label485, Me.Label486, Me.εe_eechu, Me.PageBreak6, Me.Label406, Me.Label420, Me.Label433, Me.Label459, Me.Line139, Me.Label488, Me.Label489, Me.Label490, Me.Label491, Me.Label492, Me.d_l6, Me.Line140, Me.Line141, Me.Line142, Me.Line143, Me.Label495, Me.Label496, Me.Label497, Me.Label498, Me.Label499, Me.Label500, Me.Label501, Me.Label493, Me.Label494, Me.Line145, Me.Label502, Me.Label503, Me.εd_ED, Me.Label505, Me.Label506, Me.Label507, Me.Line146, Me.Label508, Me.Label509, Me.Label510, Me.Label511, Me.Label512, Me.Label513, Me.Label514, Me.Label515, Me.Label516, Me.Label517, Me.εt_ET, Me.εt_edchu, Me.s_hschu, Me.Label519, Me.Label520, Me.Label521, Me.Label522, Me.Label523, Me.Line147, Me.Line148, Me.Line149, Me.Line150, Me.Line151, Me.Label524, Me.Label525, Me.Label526, Me.Label527, Me.Label528, Me.Label529, Me.s_hmchu, Me.Label530, Me.Label531, Me.Label532, Me.Label533, Me.T1_hchutmax, Me.Label535, Me.Label504, Me.PageBreak7, Me.Label534, Me.Label536, Me.Label164, Me.Label204, Me.Label207, Me.Label213, Me.Label223, Me.Label264, Me.Label274, Me.Label537, Me.Label538, Me.Label539, Me.Label540, Me.Label541, Me.Label542, Me.Label543, Me.Label544, Me.Label545, Me.Label546, Me.Label547, Me.Line152, Me.Line153, Me.Line154, Me.Line155, Me.Line156, Me.Label548, Me.Label549, Me.Label550, Me.Label551, Me.Label552, Me.Label553, Me.Line157, Me.Label554, Me.Label555, Me.n_w, Me.Line158, Me.n_p, Me.Label558, Me.n_n, Me.SubReport1, Me.Label560, Me.kenNo, Me.Label556, Me.Label557, Me.Label559, Me.Label561, Me.Label562, Me.Label563, Me.Label564, Me.Label565, Me.Label566, Me.Label567, Me.Label568, Me.Label569, Me.Label570, Me.Label571, Me.Label572, Me.Label573, Me.Label574, Me.Label575, Me.Label576, Me.Label577, Me.Label578, Me.Line1, Me.Label579, Me.Label581, Me.Label583, Me.Line2, Me.Line4, Me.Line5, Me.Line6, Me.Label580, Me.Label584, Me.Label585, Me.SubReport2, Me.PageBreak8, Me.PageBreak9, Me.Label586, Me.Label587, Me.Label588, Me.Label589, Me.Label590, Me.Label591, Me.Label592, Me.Label593, Me.Label594, Me.Label595, Me.Line7, Me.Label596, Me.Label597, Me.Label598, Me.Line8, Me.c_n_p, Me.c_n_w, Me.Label601, Me.Label602, Me.Label603, Me.Label604, Me.Label605, Me.Label606, Me.Label607, Me.Label608, Me.Label609, Me.Label610, Me.Label611, Me.Label612, Me.Label613, Me.Label615, Me.Label616, Me.Label617, Me.Line10, Me.Label618, Me.Label619, Me.Label620, Me.Label621, Me.Label622, Me.Label623, Me.Label624, Me.w_wwsaku, Me.Label626, Me.Label627, Me.w_l5, Me.Label625, Me.w_wssaku, Me.Label628, Me.wc_w, Me.Label630, Me.Label629, Me.Label631, Me.wc_w23n, Me.Label632, Me.Label634, Me.c_n_n, Me.Label599, Me.tanθ_arufa1, Me.Label600, Me.tanθ_s2, Me.Label636, Me.tanθ_nsaku, Me.Label637, Me.tanθ_otans, Me.θ_osita, Me.Line159, Me.Label635, Me.Pt_p1n, Me.Pt_p8n, Me.Pt_p9n, Me.Pt_w23n, Me.Label641, Me.Label642, Me.Pt_l5, Me.Label643, Me.Pt_opt, Me.Label644, Me.Tp_opt, Me.Tp_osita, Me.Label647, Me.Label649, Me.Tp_Tp, Me.Tu_Tu, Me.ft_ft, Me.Label645, Me.Tq_w1, Me.Label650, Me.Label651, Me.Tq_l3, Me.Label653, Me.Label654, Me.Tq_oft, Me.Label646, Me.Tq_otq, Me.Label652, Me.Th_w1, Me.Label656, Me.Label657, Me.Th_ht, Me.Label655, Me.Th_oht, Me.Tt_Tt, Me.PageBreak10, Me.Label658, Me.Line162, Me.Line163, Me.Line164, Me.Label663, Me.Label664, Me.Label666, Me.Label667, Me.Label668, Me.Label669, Me.Label670, Me.Label671, Me.Label672, Me.Line165, Me.SF_TA3, Me.SF_TNMAX, Me.Label673, Me.SF6, Me.Label674, Me.Label693, Me.Label695, Me.Line170, Me.Label699, Me.Label700, Me.Label702, Me.Line171, Me.Ps_Bunshi, Me.Ps_Bunbo, Me.Label706, Me.Ps_Ps, Me.Line172, Me.Label708, Me.Label709, Me.Label710, Me.Label711, Me.Label712, Me.Label680, Me.Label681, Me.W_W2, Me.Label683, Me.Label687, Me.C_W_L5, Me.Label704, Me.Label705, Me.Line176, Me.Label707, Me.Label713, Me.Label714, Me.Line177, Me.n_PCHU, Me.n_WSCHU, Me.Label716, Me.Label715, Me.Label718, Me.Line178, Me.Line179, Me.Line180, Me.Line181, Me.Line182, Me.Label439, Me.Z1_NCHU3, Me.Z1_NCHU1, Me.Label717, Me.Z1_NCHU2, Me.Line183, Me.φ_8S1, Me.Line185, Me.Line186, Me.Line187, Me.Label721, Me.Label723, Me.φ_SCHU, Me.Label720, Me.φ_ARUFA, Me.Label725, Me.Line188, Me.d_Bunshi, Me.d_Bunbo, Me.Label726, Me.Label719, Me.Line189, Me.Label724, Me.Label727, Me.Label728, Me.Label729, Me.Line190, Me.Line191, Me.Line192, Me.Line193, Me.Label730, Me.Label731, Me.Label732, Me.Label733, Me.Label734, Me.Label735, Me.Label736, Me.Label737, Me.e_DELECHU, Me.Label739, Me.Label740, Me.e_S, Me.Label741, Me.e_arufa1, Me.Label743, Me.Label487, Me.DD_LL0, Me.Line195, Me.DD_L0, Me.Label744, Me.Line196, Me.Line197, Me.Line198, Me.Line199, Me.Label738, Me.Label742, Me.Label745, Me.Label746, Me.Label747, Me.Label748, Me.ED_L6, Me.Line201, Me.ED_Bunbo, Me.ED_S, Me.Label752, Me.Label753, Me.Label754, Me.ED_α, Me.Label756, Me.Label749, Me.Line202, Me.Label750, Me.Label751, Me.Label755, Me.Label757, Me.Label758, Me.Label759, Me.ET_S, Me.Label761, Me.Label762, Me.ET_ARUFA, Me.Label764, Me.ET_C1, Me.Label766, Me.Line203, Me.φ1_Bunbo, Me.Line205, Me.Line206, Me.Line207, Me.Label763, Me.Label767, Me.φ_HSCHU, Me.Label769, Me.φ_arufa1, Me.Label771, Me.Label760, Me.Line209, Me.Line210, Me.Line211, Me.P_I, Me.Label770, Me.Label772, Me.Label773, Me.Label774, Me.Label777, Me.Label778, Me.Label779, Me.P_Po, Me.Label781, Me.P_Pr, Me.Label783, Me.Label784, Me.Label785, Me.Label786, Me.P_Pc, Me.Label788, Me.P_Wc, Me.Label790, Me.P_Lk1, Me.Line212, Me.P_Wp, Me.Label792, Me.P_Ap, Me.Label794, Me.P_Ar, Me.Label796, Me.P_Wh, Me.Label798, Me.P_Ah, Me.Label800, Me.P_Ww, Me.Label802, Me.P_lk2, Me.Label776, Me.Label780, Me.Label782, Me.Label787, Me.Label789, Me.Label791, Me.Line213, Me.Label793, Me.I_uv, Me.Label797, Me.Line214, Me.Label799, Me.Line123, Me.Line124, Me.Line125, Me.Line126, Me.W_WIN, Me.W_kei, Me.Label804, Me.Label805, Me.Label806, Me.Label807, Me.Label808, Me.Label809, Me.Label810, Me.Label811, Me.Label795, Me.Label801, Me.Line215, Me.Label812, Me.Label803, Me.Po_p1, Me.Label815, Me.Label816, Me.Label813, Me.Label814, Me.Pr_P3, Me.Label817, Me.Label818, Me.Pc_p2, Me.Label819, Me.Wc_wo, Me.Label820, Me.Wc_wm, Me.Label822, Me.Lk_l, Me.Line216, Me.Label823, Me.Label824, Me.Ap_po, Me.Label825, Me.Label827, Me.ww_dm, Me.Label829, Me.Line40, Me.Line80, Me.Line94, Me.Line99, Me.Line101, Me.Line194, Me.Line200, Me.Label28, Me.MakiAnzen, Me.Label30, Me.SyuAnzen, Me.Label582, Me.Line3, Me.Label145, Me.Label149, Me.Line208, Me.Label2, Me.Label26, Me.Label31, Me.Label32, Me.Label35, Me.Label49, Me.Label50, Me.Label51, Me.Line166, Me.Label75, Me.Label76, Me.Line167, Me.Label77, Me.Label821, Me.ww_do, Me.Label249, Me.Label78, Me.Label79, Me.Label80, Me.Line100, Me.Label81, Me.Label518, Me.Label675, Me.Label722, Me.Line184, Me.Line144, Me.Label765, Me.Line204, Me.Label467, Me.Label676, Me.Line168, Me.Label614, Me.Line9, Me.Label678, Me.Label679, Me.SF_TA_o, Me.Line169, Me.SF_OTT, Me.Label685, Me.SF_SFOE, Me.Label688, Me.Label689, Me.OukouAnzen, Me.Label659, Me.Label660, Me.Label661, Me.Wl_W, Me.Label665, Me.Label682, Me.Wl_Wl, Me.Label686, Me.Label690, Me.Label691, Me.Tb_Wl, Me.Label694, Me.Label696, Me.Line160, Me.Label697, Me.Label698, Me.Label701, Me.Label703, Me.Tb_L2, Me.Label828, Me.Tb_NM1, Me.Tb_K, Me.Label832, Me.Tb_P1N, Me.Label834, Me.Tb_P9N, Me.Line161, Me.Label836, Me.Tb_Wl_2, Me.Label838, Me.Label839, Me.Label840, Me.Tb_HT, Me.Label842, Me.Tb_TNMAX, Me.Label844, Me.Line173, Me.Line174, Me.Line32, Me.Line116, Me.Label662, Me.Label677, Me.Label684, Me.Label639, Me.Label640, Me.Label239, Me.Label29, Me.Label835, Me.Label768})
        Me.GroupFooter1.Height = 64.8071!
        Me.GroupFooter1.Name = "GroupFooter1"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'Label633
        '
        Me.Label633.Border.BottomColor = System.Drawing.Color.Black
        Me.Label633.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.LeftColor = System.Drawing.Color.Black
        Me.Label633.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.RightColor = System.Drawing.Color.Black
        Me.Label633.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Border.TopColor = System.Drawing.Color.Black
        Me.Label633.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label633.Height = 0.1458333!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 3.520175!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label633.Text = "  (kN/m) "
        Me.Label633.Top = 50.28818!
        Me.Label633.Width = 1.021635!
        '
        'Label358
        '
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Height = 0.1458333!
        Me.Label358.HyperLink = Nothing
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Left = 1.013231!
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Name = "Label358"
        Me.Label358.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label358.Text = "εd ="
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Top = 24.70833!
        CType(Me.Label358,DataDynamics.ActiveReports.ARControl).Width = 0.407052!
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
        's_hmchu
        '
        Me.s_hmchu.Border.BottomColor = System.Drawing.Color.Black
        Me.s_hmchu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s_hmchu.Border.LeftColor = System.Drawing.Color.Black
        Me.s_hmchu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s_hmchu.Border.RightColor = System.Drawing.Color.Black
        Me.s_hmchu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s_hmchu.Border.TopColor = System.Drawing.Color.Black
        Me.s_hmchu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.s_hmchu.Height = 0.1458333!
        Me.s_hmchu.HyperLink = Nothing
        Me.s_hmchu.Left = 6.020175!
        Me.s_hmchu.Name = "s_hmchu"
        Me.s_hmchu.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.s_hmchu.Text = "s_hmchu"
        Me.s_hmchu.Top = 40.90277!
        Me.s_hmchu.Width = 0.7716354!
        '
        'Label577
        '
        Me.Label577.Left = 4.82573!
        Me.Label577.Name = "Label577"
        Me.Label577.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label577.Text = "(ε：合成補正係数)"
        Me.Label577.Top = 47.02083!
        Me.Label577.Width = 1.625802!
        '
        'Label578
        '
        Me.Label578.Border.BottomColor = System.Drawing.Color.Black
        Me.Label578.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label578.Border.LeftColor = System.Drawing.Color.Black
        Me.Label578.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label578.Border.RightColor = System.Drawing.Color.Black
        Me.Label578.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label578.Border.TopColor = System.Drawing.Color.Black
        Me.Label578.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label578.Height = 0.1458333!
        Me.Label578.HyperLink = Nothing
        Me.Label578.Left = 0.9993413!
        Me.Label578.Name = "Label578"
        Me.Label578.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label578.Text = "増垂係数 V1 ="
        Me.Label578.Top = 47.51042!
        Me.Label578.Width = 0.9070517!
        '
        'Line1
        '
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line1.Height = 0!
        Me.Line1.Left = 3.23417!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 46.14281!
        Me.Line1.Width = 0.4250751!
        Me.Line1.X1 = 3.23417!
        Me.Line1.X2 = 3.659245!
        Me.Line1.Y1 = 46.14281!
        Me.Line1.Y2 = 46.14281!
        '
        'Label579
        '
        Me.Label579.Border.BottomColor = System.Drawing.Color.Black
        Me.Label579.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label579.Border.LeftColor = System.Drawing.Color.Black
        Me.Label579.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label579.Border.RightColor = System.Drawing.Color.Black
        Me.Label579.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label579.Border.TopColor = System.Drawing.Color.Black
        Me.Label579.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label579.Height = 0.1458333!
        Me.Label579.HyperLink = Nothing
        Me.Label579.Left = 2.856981!
        Me.Label579.Name = "Label579"
        Me.Label579.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label579.Text = "k1 = "
        Me.Label579.Top = 46.08333!
        Me.Label579.Width = 0.3445517!
        '
        'Label583
        '
        Me.Label583.Border.BottomColor = System.Drawing.Color.Black
        Me.Label583.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label583.Border.LeftColor = System.Drawing.Color.Black
        Me.Label583.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label583.Border.RightColor = System.Drawing.Color.Black
        Me.Label583.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label583.Border.TopColor = System.Drawing.Color.Black
        Me.Label583.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label583.Height = 0.1249999!
        Me.Label583.HyperLink = Nothing
        Me.Label583.Left = 4.002467!
        Me.Label583.Name = "Label583"
        Me.Label583.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label583.Text = "1"
        Me.Label583.Top = 47.25357!
        Me.Label583.Width = 0.1041667!
        '
        'Line2
        '
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line2.Height = 0.0005607605!
        Me.Line2.Left = 1.932087!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 47.57973!
        Me.Line2.Width = 2.768824!
        Me.Line2.X1 = 1.932087!
        Me.Line2.X2 = 4.700911!
        Me.Line2.Y1 = 47.58029!
        Me.Line2.Y2 = 47.57973!
        '
        'Line4
        '
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line4.Height = 0.15625!
        Me.Line4.Left = 2.08814!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 47.62178!
        Me.Line4.Width = 0.0625!
        Me.Line4.X1 = 2.15064!
        Me.Line4.X2 = 2.08814!
        Me.Line4.Y1 = 47.62178!
        Me.Line4.Y2 = 47.77803!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line5.Height = 0.04167175!
        Me.Line5.Left = 2.072517!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 47.73117!
        Me.Line5.Width = 0.015625!
        Me.Line5.X1 = 2.072517!
        Me.Line5.X2 = 2.088142!
        Me.Line5.Y1 = 47.73117!
        Me.Line5.Y2 = 47.77284!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line6.Border.TopColor = System.Drawing.Color.Black
        Me.Line6.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line6.Height = 0.02373123!
        Me.Line6.Left = 2.060899!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 47.72949!
        Me.Line6.Width = 0.01264191!
        Me.Line6.X1 = 2.060899!
        Me.Line6.X2 = 2.073541!
        Me.Line6.Y1 = 47.75322!
        Me.Line6.Y2 = 47.72949!
        '
        'Label584
        '
        Me.Label584.Border.BottomColor = System.Drawing.Color.Black
        Me.Label584.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label584.Border.LeftColor = System.Drawing.Color.Black
        Me.Label584.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label584.Border.RightColor = System.Drawing.Color.Black
        Me.Label584.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label584.Border.TopColor = System.Drawing.Color.Black
        Me.Label584.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label584.Height = 0.1354166!
        Me.Label584.HyperLink = Nothing
        Me.Label584.Left = 3.346215!
        Me.Label584.Name = "Label584"
        Me.Label584.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label584.Text = "2"
        Me.Label584.Top = 47.65982!
        Me.Label584.Width = 0.09374999!
        '
        'Label585
        '
        Me.Label585.Border.BottomColor = System.Drawing.Color.Black
        Me.Label585.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label585.Border.LeftColor = System.Drawing.Color.Black
        Me.Label585.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label585.Border.RightColor = System.Drawing.Color.Black
        Me.Label585.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label585.Border.TopColor = System.Drawing.Color.Black
        Me.Label585.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label585.Height = 0.1458333!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 2.867397!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label585.Text = "1 + 2n"
        Me.Label585.Top = 47.42708!
        Me.Label585.Width = 0.7299684!
        '
        'SubReport2
        '
        Me.SubReport2.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport2.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.SubReport2.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport2.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.SubReport2.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport2.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.SubReport2.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport2.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.SubReport2.CloseBorder = False
        Me.SubReport2.Height = 0.6889764!
        Me.SubReport2.Left = 0.04166667!
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport1"
        Me.SubReport2.Top = 48.00886!
        Me.SubReport2.Width = 7.047244!
        '
        'PageBreak8
        '
        Me.PageBreak8.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak8.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak8.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak8.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak8.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak8.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak8.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak8.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak8.Height = 0.0625!
        Me.PageBreak8.Left = 0!
        Me.PageBreak8.Name = "PageBreak8"
        Me.PageBreak8.Size = New System.Drawing.SizeF(6.5!, 0.0625!)
        Me.PageBreak8.Top = 45.69792!
        Me.PageBreak8.Width = 6.5!
        '
        'PageBreak9
        '
        Me.PageBreak9.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak9.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak9.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak9.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak9.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak9.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak9.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak9.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.PageBreak9.Height = 0.25!
        Me.PageBreak9.Left = 0!
        Me.PageBreak9.Name = "PageBreak9"
        Me.PageBreak9.Size = New System.Drawing.SizeF(6.5!, 0.25!)
        Me.PageBreak9.Top = 49.07291!
        Me.PageBreak9.Width = 6.5!
        '
        'Label586
        '
        Me.Label586.Border.BottomColor = System.Drawing.Color.Black
        Me.Label586.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label586.Border.LeftColor = System.Drawing.Color.Black
        Me.Label586.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label586.Border.RightColor = System.Drawing.Color.Black
        Me.Label586.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label586.Border.TopColor = System.Drawing.Color.Black
        Me.Label586.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label586.Height = 0.1458333!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 0.1566601!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label586.Text = "4. 横行索の張力"
        Me.Label586.Top = 49.20832!
        Me.Label586.Width = 1.188302!
        '
        'Label587
        '
        Me.Label587.Border.BottomColor = System.Drawing.Color.Black
        Me.Label587.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label587.Border.LeftColor = System.Drawing.Color.Black
        Me.Label587.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label587.Border.RightColor = System.Drawing.Color.Black
        Me.Label587.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label587.Border.TopColor = System.Drawing.Color.Black
        Me.Label587.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label587.Height = 0.1458333!
        Me.Label587.HyperLink = Nothing
        Me.Label587.Left = 0.5861473!
        Me.Label587.Name = "Label587"
        Me.Label587.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label587.Text = "a) 風荷重による主索合成荷重"
        Me.Label587.Top = 49.48749!
        Me.Label587.Width = 2.219552!
        '
        'Label588
        '
        Me.Label588.Border.BottomColor = System.Drawing.Color.Black
        Me.Label588.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label588.Border.LeftColor = System.Drawing.Color.Black
        Me.Label588.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label588.Border.RightColor = System.Drawing.Color.Black
        Me.Label588.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label588.Border.TopColor = System.Drawing.Color.Black
        Me.Label588.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label588.Height = 0.1458333!
        Me.Label588.HyperLink = Nothing
        Me.Label588.Left = 0.791008!
        Me.Label588.Name = "Label588"
        Me.Label588.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label588.Text = "W = W ・ L ="
        Me.Label588.Top = 49.72568!
        Me.Label588.Width = 0.8341351!
        '
        'Label589
        '
        Me.Label589.Border.BottomColor = System.Drawing.Color.Black
        Me.Label589.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label589.Border.LeftColor = System.Drawing.Color.Black
        Me.Label589.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label589.Border.RightColor = System.Drawing.Color.Black
        Me.Label589.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label589.Border.TopColor = System.Drawing.Color.Black
        Me.Label589.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label589.Height = 0.1458333!
        Me.Label589.HyperLink = Nothing
        Me.Label589.Left = 0.5861473!
        Me.Label589.Name = "Label589"
        Me.Label589.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label589.Text = "b) 横行索と巻上索1m当たりの重量の和"
        Me.Label589.Top = 50.01874!
        Me.Label589.Width = 2.979968!
        '
        'Label590
        '
        Me.Label590.Border.BottomColor = System.Drawing.Color.Black
        Me.Label590.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label590.Border.LeftColor = System.Drawing.Color.Black
        Me.Label590.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label590.Border.RightColor = System.Drawing.Color.Black
        Me.Label590.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label590.Border.TopColor = System.Drawing.Color.Black
        Me.Label590.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label590.Height = 0.1458333!
        Me.Label590.HyperLink = Nothing
        Me.Label590.Left = 0.791008!
        Me.Label590.Name = "Label590"
        Me.Label590.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label590.Text = "Wc = Wo + Wm = "
        Me.Label590.Top = 50.28818!
        Me.Label590.Width = 1.021635!
        '
        'Label591
        '
        Me.Label591.Border.BottomColor = System.Drawing.Color.Black
        Me.Label591.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label591.Border.LeftColor = System.Drawing.Color.Black
        Me.Label591.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label591.Border.RightColor = System.Drawing.Color.Black
        Me.Label591.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label591.Border.TopColor = System.Drawing.Color.Black
        Me.Label591.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label591.Height = 0.1458333!
        Me.Label591.HyperLink = Nothing
        Me.Label591.Left = 0.5861473!
        Me.Label591.Name = "Label591"
        Me.Label591.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label591.Text = "c) 荷重比"
        Me.Label591.Top = 50.57082!
        Me.Label591.Width = 2.979968!
        '
        'Label592
        '
        Me.Label592.Border.BottomColor = System.Drawing.Color.Black
        Me.Label592.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label592.Border.LeftColor = System.Drawing.Color.Black
        Me.Label592.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label592.Border.RightColor = System.Drawing.Color.Black
        Me.Label592.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label592.Border.TopColor = System.Drawing.Color.Black
        Me.Label592.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label592.Height = 0.1458333!
        Me.Label592.HyperLink = Nothing
        Me.Label592.Left = 0.791008!
        Me.Label592.Name = "Label592"
        Me.Label592.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label592.Text = "n  = "
        Me.Label592.Top = 50.9236!
        Me.Label592.Width = 0.3862184!
        '
        'Label593
        '
        Me.Label593.Border.BottomColor = System.Drawing.Color.Black
        Me.Label593.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label593.Border.LeftColor = System.Drawing.Color.Black
        Me.Label593.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label593.Border.RightColor = System.Drawing.Color.Black
        Me.Label593.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label593.Border.TopColor = System.Drawing.Color.Black
        Me.Label593.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label593.Height = 0.1458333!
        Me.Label593.HyperLink = Nothing
        Me.Label593.Left = 0.5861473!
        Me.Label593.Name = "Label593"
        Me.Label593.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label593.Text = "d) 荷重けん引力"
        Me.Label593.Top = 51.31041!
        Me.Label593.Width = 2.979968!
        '
        'Label594
        '
        Me.Label594.Border.BottomColor = System.Drawing.Color.Black
        Me.Label594.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label594.Border.LeftColor = System.Drawing.Color.Black
        Me.Label594.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label594.Border.RightColor = System.Drawing.Color.Black
        Me.Label594.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label594.Border.TopColor = System.Drawing.Color.Black
        Me.Label594.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label594.Height = 0.1458333!
        Me.Label594.HyperLink = Nothing
        Me.Label594.Left = 0.791008!
        Me.Label594.Name = "Label594"
        Me.Label594.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label594.Text = "tanθ = tanα + 4S ・ ( 1 + n ) ="
        Me.Label594.Top = 51.57985!
        Me.Label594.Width = 2.157052!
        '
        'Label595
        '
        Me.Label595.Border.BottomColor = System.Drawing.Color.Black
        Me.Label595.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label595.Border.LeftColor = System.Drawing.Color.Black
        Me.Label595.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label595.Border.RightColor = System.Drawing.Color.Black
        Me.Label595.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label595.Border.TopColor = System.Drawing.Color.Black
        Me.Label595.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label595.Height = 0.1458333!
        Me.Label595.HyperLink = Nothing
        Me.Label595.Left = 0.791008!
        Me.Label595.Name = "Label595"
        Me.Label595.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label595.Text = "   θ ="
        Me.Label595.Top = 51.81163!
        Me.Label595.Width = 0.5216351!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line7.Height = 0!
        Me.Line7.Left = 1.255003!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 50.97614!
        Me.Line7.Width = 0.6959081!
        Me.Line7.X1 = 1.255003!
        Me.Line7.X2 = 1.950911!
        Me.Line7.Y1 = 50.97614!
        Me.Line7.Y2 = 50.97614!
        '
        'Label596
        '
        Me.Label596.Border.BottomColor = System.Drawing.Color.Black
        Me.Label596.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label596.Border.LeftColor = System.Drawing.Color.Black
        Me.Label596.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label596.Border.RightColor = System.Drawing.Color.Black
        Me.Label596.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label596.Border.TopColor = System.Drawing.Color.Black
        Me.Label596.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label596.Height = 0.1458333!
        Me.Label596.HyperLink = Nothing
        Me.Label596.Left = 1.395174!
        Me.Label596.Name = "Label596"
        Me.Label596.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label596.Text = "P"
        Me.Label596.Top = 50.80902!
        Me.Label596.Width = 0.3862184!
        '
        'Label597
        '
        Me.Label597.Border.BottomColor = System.Drawing.Color.Black
        Me.Label597.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label597.Border.LeftColor = System.Drawing.Color.Black
        Me.Label597.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label597.Border.RightColor = System.Drawing.Color.Black
        Me.Label597.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label597.Border.TopColor = System.Drawing.Color.Black
        Me.Label597.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label597.Height = 0.1458333!
        Me.Label597.HyperLink = Nothing
        Me.Label597.Left = 1.395174!
        Me.Label597.Name = "Label597"
        Me.Label597.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label597.Text = "W"
        Me.Label597.Top = 51.01735!
        Me.Label597.Width = 0.3862184!
        '
        'Label598
        '
        Me.Label598.Border.BottomColor = System.Drawing.Color.Black
        Me.Label598.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label598.Border.LeftColor = System.Drawing.Color.Black
        Me.Label598.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label598.Border.RightColor = System.Drawing.Color.Black
        Me.Label598.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label598.Border.TopColor = System.Drawing.Color.Black
        Me.Label598.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label598.Height = 0.1458333!
        Me.Label598.HyperLink = Nothing
        Me.Label598.Left = 1.978507!
        Me.Label598.Name = "Label598"
        Me.Label598.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label598.Text = "= "
        Me.Label598.Top = 50.90277!
        Me.Label598.Width = 0.1778851!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line8.Height = 0!
        Me.Line8.Left = 2.192503!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 50.97614!
        Me.Line8.Width = 0.695909!
        Me.Line8.X1 = 2.192503!
        Me.Line8.X2 = 2.888412!
        Me.Line8.Y1 = 50.97614!
        Me.Line8.Y2 = 50.97614!
        '
        'c_n_p
        '
        Me.c_n_p.Border.BottomColor = System.Drawing.Color.Black
        Me.c_n_p.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_p.Border.LeftColor = System.Drawing.Color.Black
        Me.c_n_p.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_p.Border.RightColor = System.Drawing.Color.Black
        Me.c_n_p.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_p.Border.TopColor = System.Drawing.Color.Black
        Me.c_n_p.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_p.Height = 0.1458333!
        Me.c_n_p.HyperLink = Nothing
        Me.c_n_p.Left = 2.291007!
        Me.c_n_p.Name = "c_n_p"
        Me.c_n_p.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_n_p.Text = "c_n_p"
        Me.c_n_p.Top = 50.80902!
        Me.c_n_p.Width = 0.5424684!
        '
        'c_n_w
        '
        Me.c_n_w.Border.BottomColor = System.Drawing.Color.Black
        Me.c_n_w.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_w.Border.LeftColor = System.Drawing.Color.Black
        Me.c_n_w.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_w.Border.RightColor = System.Drawing.Color.Black
        Me.c_n_w.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_w.Border.TopColor = System.Drawing.Color.Black
        Me.c_n_w.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.c_n_w.Height = 0.1458333!
        Me.c_n_w.HyperLink = Nothing
        Me.c_n_w.Left = 2.291007!
        Me.c_n_w.Name = "c_n_w"
        Me.c_n_w.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.c_n_w.Text = "c_n_w"
        Me.c_n_w.Top = 50.99652!
        Me.c_n_w.Width = 0.5424684!
        '
        'Label601
        '
        Me.Label601.Border.BottomColor = System.Drawing.Color.Black
        Me.Label601.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label601.Border.LeftColor = System.Drawing.Color.Black
        Me.Label601.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label601.Border.RightColor = System.Drawing.Color.Black
        Me.Label601.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label601.Border.TopColor = System.Drawing.Color.Black
        Me.Label601.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label601.Height = 0.1458333!
        Me.Label601.HyperLink = Nothing
        Me.Label601.Left = 0.791008!
        Me.Label601.Name = "Label601"
        Me.Label601.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label601.Text = "Pt    =  Po + Pc + Pr + Wc ・ "
        Me.Label601.Top = 8.854783!
        Me.Label601.Width = 1.865385!
        '
        'Label602
        '
        Me.Label602.Border.BottomColor = System.Drawing.Color.Black
        Me.Label602.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.LeftColor = System.Drawing.Color.Black
        Me.Label602.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.RightColor = System.Drawing.Color.Black
        Me.Label602.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Border.TopColor = System.Drawing.Color.Black
        Me.Label602.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label602.Height = 0.1458333!
        Me.Label602.HyperLink = Nothing
        Me.Label602.Left = 0.791008!
        Me.Label602.Name = "Label602"
        Me.Label602.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label602.Text = "      ="
        Me.Label602.Top = 52.57724!
        Me.Label602.Width = 0.5216351!
        '
        'Label603
        '
        Me.Label603.Border.BottomColor = System.Drawing.Color.Black
        Me.Label603.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.LeftColor = System.Drawing.Color.Black
        Me.Label603.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.RightColor = System.Drawing.Color.Black
        Me.Label603.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Border.TopColor = System.Drawing.Color.Black
        Me.Label603.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label603.Height = 0.1458333!
        Me.Label603.HyperLink = Nothing
        Me.Label603.Left = 0.791008!
        Me.Label603.Name = "Label603"
        Me.Label603.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label603.Text = "Tp    = Pt ・ sinθ = "
        Me.Label603.Top = 52.99652!
        Me.Label603.Width = 1.396635!
        '
        'Label604
        '
        Me.Label604.Border.BottomColor = System.Drawing.Color.Black
        Me.Label604.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.LeftColor = System.Drawing.Color.Black
        Me.Label604.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.RightColor = System.Drawing.Color.Black
        Me.Label604.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Border.TopColor = System.Drawing.Color.Black
        Me.Label604.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label604.Height = 0.1458333!
        Me.Label604.HyperLink = Nothing
        Me.Label604.Left = 0.5861473!
        Me.Label604.Name = "Label604"
        Me.Label604.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label604.Text = "e) 運転抵抗"
        Me.Label604.Top = 53.25832!
        Me.Label604.Width = 2.979968!
        '
        'Label605
        '
        Me.Label605.Border.BottomColor = System.Drawing.Color.Black
        Me.Label605.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.LeftColor = System.Drawing.Color.Black
        Me.Label605.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.RightColor = System.Drawing.Color.Black
        Me.Label605.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Border.TopColor = System.Drawing.Color.Black
        Me.Label605.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label605.Height = 0.1458333!
        Me.Label605.HyperLink = Nothing
        Me.Label605.Left = 0.791008!
        Me.Label605.Name = "Label605"
        Me.Label605.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label605.Text = "Tu = μ・in・Pt ="
        Me.Label605.Top = 53.47568!
        Me.Label605.Width = 1.146635!
        '
        'Label606
        '
        Me.Label606.Border.BottomColor = System.Drawing.Color.Black
        Me.Label606.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.LeftColor = System.Drawing.Color.Black
        Me.Label606.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.RightColor = System.Drawing.Color.Black
        Me.Label606.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Border.TopColor = System.Drawing.Color.Black
        Me.Label606.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label606.Height = 0.1458333!
        Me.Label606.HyperLink = Nothing
        Me.Label606.Left = 1.947257!
        Me.Label606.Name = "Label606"
        Me.Label606.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label606.Text = "(μ    ：摩擦係数 0.05)"
        Me.Label606.Top = 53.69443!
        Me.Label606.Width = 1.813302!
        '
        'Label607
        '
        Me.Label607.Border.BottomColor = System.Drawing.Color.Black
        Me.Label607.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.LeftColor = System.Drawing.Color.Black
        Me.Label607.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.RightColor = System.Drawing.Color.Black
        Me.Label607.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Border.TopColor = System.Drawing.Color.Black
        Me.Label607.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label607.Height = 0.1458333!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 1.947257!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label607.Text = "(in    ：1荷重運搬の場合 1)"
        Me.Label607.Top = 53.90277!
        Me.Label607.Width = 1.782052!
        '
        'Label824
        '
        Me.Label824.Border.LeftColor = System.Drawing.Color.Black
        Me.Label824.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label824.Border.RightColor = System.Drawing.Color.Black
        Me.Label824.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label824.Border.TopColor = System.Drawing.Color.Black
        Me.Label824.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label824.Height = 0.1458333!
        Me.Label824.HyperLink = Nothing
        Me.Label824.Left = 2.934706!
        Me.Label824.Name = "Label824"
        Me.Label824.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label824.Text = " ="
        Me.Label824.Top = 13.53366!
        Me.Label824.Width = 0.2475964!
        '
        'Ap_po
        '
        Me.Ap_po.Border.BottomColor = System.Drawing.Color.Black
        Me.Ap_po.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ap_po.Border.LeftColor = System.Drawing.Color.Black
        Me.Ap_po.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ap_po.Border.RightColor = System.Drawing.Color.Black
        Me.Ap_po.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ap_po.Border.TopColor = System.Drawing.Color.Black
        Me.Ap_po.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Ap_po.Height = 0.1458333!
        Me.Ap_po.HyperLink = Nothing
        Me.Ap_po.Left = 2.632622!
        Me.Ap_po.Name = "Ap_po"
        Me.Ap_po.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Ap_po.Text = "Ap_po"
        Me.Ap_po.Top = 14.36699!
        Me.Ap_po.Width = 0.4663461!
        '
        'Label825
        '
        Me.Label825.Border.BottomColor = System.Drawing.Color.Black
        Me.Label825.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label825.Border.LeftColor = System.Drawing.Color.Black
        Me.Label825.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label825.Border.RightColor = System.Drawing.Color.Black
        Me.Label825.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label825.Border.TopColor = System.Drawing.Color.Black
        Me.Label825.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label825.Height = 0.1458333!
        Me.Label825.HyperLink = Nothing
        Me.Label825.Left = 3.122206!
        Me.Label825.Name = "Label825"
        Me.Label825.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label825.Text = " × 0.001 ="
        Me.Label825.Top = 14.36699!
        Me.Label825.Width = 0.7163467!
        '
        'Label827
        '
        Me.Label827.Border.BottomColor = System.Drawing.Color.Black
        Me.Label827.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label827.Border.LeftColor = System.Drawing.Color.Black
        Me.Label827.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label827.Border.RightColor = System.Drawing.Color.Black
        Me.Label827.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label827.Border.TopColor = System.Drawing.Color.Black
        Me.Label827.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label827.Height = 0.1458333!
        Me.Label827.HyperLink = Nothing
        Me.Label827.Left = 4.820126!
        Me.Label827.Name = "Label827"
        Me.Label827.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label827.Text = "+"
        Me.Label827.Top = 15.79408!
        Me.Label827.Width = 0.1225964!
        '
        'ww_dm
        '
        Me.ww_dm.Border.BottomColor = System.Drawing.Color.Black
        Me.ww_dm.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_dm.Border.LeftColor = System.Drawing.Color.Black
        Me.ww_dm.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_dm.Border.RightColor = System.Drawing.Color.Black
        Me.ww_dm.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_dm.Border.TopColor = System.Drawing.Color.Black
        Me.ww_dm.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_dm.Height = 0.1458333!
        Me.ww_dm.HyperLink = Nothing
        Me.ww_dm.Left = 4.976371!
        Me.ww_dm.Name = "ww_dm"
        Me.ww_dm.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ww_dm.Text = "ww_dm"
        Me.ww_dm.Top = 15.79408!
        Me.ww_dm.Width = 0.3309294!
        '
        'Label829
        '
        Me.Label829.Border.BottomColor = System.Drawing.Color.Black
        Me.Label829.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label829.Border.LeftColor = System.Drawing.Color.Black
        Me.Label829.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label829.Border.RightColor = System.Drawing.Color.Black
        Me.Label829.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label829.Border.TopColor = System.Drawing.Color.Black
        Me.Label829.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label829.Height = 0.1458333!
        Me.Label829.HyperLink = Nothing
        Me.Label829.Left = 5.330538!
        Me.Label829.Name = "Label829"
        Me.Label829.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label829.Text = ") × 10   ="
        Me.Label829.Top = 15.79408!
        Me.Label829.Width = 0.7580131!
        '
        'Line40
        '
        Me.Line40.Border.BottomColor = System.Drawing.Color.Black
        Me.Line40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.LeftColor = System.Drawing.Color.Black
        Me.Line40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.RightColor = System.Drawing.Color.Black
        Me.Line40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Border.TopColor = System.Drawing.Color.Black
        Me.Line40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line40.Height = 0.0!
        Me.Line40.Left = 1.363176!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 10.87197!
        Me.Line40.Width = 4.15424!
        Me.Line40.X1 = 1.363176!
        Me.Line40.X2 = 5.517416!
        Me.Line40.Y1 = 10.87197!
        Me.Line40.Y2 = 10.87197!
        '
        'Label28
        '
        Me.Label28.Height = 0.1458333!
        Me.Label28.Left = 3.103508!
        Me.Label28.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label28.Text = ">"
        Me.Label28.Top = 61.90538!
        Me.Label28.Width = 0.1362184!
        '
        'MakiAnzen
        '
        Me.MakiAnzen.Height = 0.1458333!
        Me.MakiAnzen.Left = 3.311841!
        Me.MakiAnzen.Name = "MakiAnzen"
        Me.MakiAnzen.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.MakiAnzen.Text = "Anzen"
        Me.MakiAnzen.Top = 61.90538!
        Me.MakiAnzen.Width = 0.3758017!
        '
        'SyuAnzen
        '
        Me.SyuAnzen.Height = 0.1458333!
        Me.SyuAnzen.Left = 3.134758!
        Me.SyuAnzen.Name = "SyuAnzen"
        Me.SyuAnzen.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.SyuAnzen.Text = "Anzen"
        Me.SyuAnzen.Top = 29.4375!
        Me.SyuAnzen.Width = 0.3758017!
        '
        'Label582
        '
        Me.Label582.Border.BottomColor = System.Drawing.Color.Black
        Me.Label582.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label582.Border.LeftColor = System.Drawing.Color.Black
        Me.Label582.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label582.Border.RightColor = System.Drawing.Color.Black
        Me.Label582.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label582.Border.TopColor = System.Drawing.Color.Black
        Me.Label582.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Label582.Height = 0.1249999!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 4.304548!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label582.Text = "2"
        Me.Label582.Top = 47.65982!
        Me.Label582.Width = 0.1041667!
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = CType(0, DataDynamics.ActiveReports.BorderLineStyle)
        Me.Line3.Height = 0!
        Me.Line3.Left = 2.150837!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 47.62197!
        Me.Line3.Width = 2.362575!
        Me.Line3.X1 = 2.150837!
        Me.Line3.X2 = 4.513412!
        Me.Line3.Y1 = 47.62197!
        Me.Line3.Y2 = 47.62197!
        '
        'Label145
        '
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Height = 0.09374993!
        Me.Label145.HyperLink = Nothing
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Left = 1.596154!
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Name = "Label145"
        Me.Label145.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label145.Text = "0"
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Top = 8.533653!
        CType(Me.Label145, DataDynamics.ActiveReports.ARControl).Width = 0.06250004!
        '
        'Label149
        '
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Height = 0.09374993!
        Me.Label149.HyperLink = Nothing
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Left = 1.024839!
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Name = "Label149"
        Me.Label149.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label149.Text = "2"
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Top = 8.535255!
        CType(Me.Label149, DataDynamics.ActiveReports.ARControl).Width = 0.06250004!
        '
        'Line208
        '
        Me.Line208.Border.BottomColor = System.Drawing.Color.Black
        Me.Line208.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line208.Border.LeftColor = System.Drawing.Color.Black
        Me.Line208.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line208.Border.RightColor = System.Drawing.Color.Black
        Me.Line208.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line208.Border.TopColor = System.Drawing.Color.Black
        Me.Line208.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line208.Height = 0.0!
        Me.Line208.Left = 1.317503!
        Me.Line208.LineWeight = 1.0!
        Me.Line208.Name = "Line208"
        Me.Line208.Top = 16.62196!
        Me.Line208.Width = 3.758408!
        Me.Line208.X1 = 1.317503!
        Me.Line208.X2 = 5.075911!
        Me.Line208.Y1 = 16.62196!
        Me.Line208.Y2 = 16.62196!
        '
        'Line166
        '
        Me.Line166.Border.BottomColor = System.Drawing.Color.Black
        Me.Line166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line166.Border.LeftColor = System.Drawing.Color.Black
        Me.Line166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line166.Border.RightColor = System.Drawing.Color.Black
        Me.Line166.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line166.Border.TopColor = System.Drawing.Color.Black
        Me.Line166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line166.Height = 0.0!
        Me.Line166.Left = 2.625!
        Me.Line166.LineWeight = 1.0!
        Me.Line166.Name = "Line166"
        Me.Line166.Top = 8.925963!
        Me.Line166.Width = 0.333333!
        Me.Line166.X1 = 2.625!
        Me.Line166.X2 = 2.958333!
        Me.Line166.Y1 = 8.925963!
        Me.Line166.Y2 = 8.925963!
        '
        'Label821
        '
        Me.Label821.Border.BottomColor = System.Drawing.Color.Black
        Me.Label821.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label821.Border.LeftColor = System.Drawing.Color.Black
        Me.Label821.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label821.Border.RightColor = System.Drawing.Color.Black
        Me.Label821.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label821.Border.TopColor = System.Drawing.Color.Black
        Me.Label821.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label821.Height = 0.1458333!
        Me.Label821.HyperLink = Nothing
        Me.Label821.Left = 4.205538!
        Me.Label821.Name = "Label821"
        Me.Label821.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label821.Text = "× ("
        Me.Label821.Top = 15.79408!
        Me.Label821.Width = 0.2892631!
        '
        'ww_do
        '
        Me.ww_do.Border.BottomColor = System.Drawing.Color.Black
        Me.ww_do.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_do.Border.LeftColor = System.Drawing.Color.Black
        Me.ww_do.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_do.Border.RightColor = System.Drawing.Color.Black
        Me.ww_do.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_do.Border.TopColor = System.Drawing.Color.Black
        Me.ww_do.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ww_do.Height = 0.1458333!
        Me.ww_do.HyperLink = Nothing
        Me.ww_do.Left = 4.476371!
        Me.ww_do.Name = "ww_do"
        Me.ww_do.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.ww_do.Text = "ww_do"
        Me.ww_do.Top = 15.79408!
        Me.ww_do.Width = 0.3205128!
        '
        'Label249
        '
        Me.Label249.Border.BottomColor = System.Drawing.Color.Black
        Me.Label249.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.LeftColor = System.Drawing.Color.Black
        Me.Label249.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.RightColor = System.Drawing.Color.Black
        Me.Label249.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.TopColor = System.Drawing.Color.Black
        Me.Label249.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Height = 0.1458333!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 2.495992!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label249.Text = "2"
        Me.Label249.Top = 13.98286!
        Me.Label249.Width = 0.09375004!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Height = 0.2916667!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.926509!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0431174!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox134
        '
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.5!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0431174!
        Me.TextBox134.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 3.671131!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0431174!
        Me.TextBox136.Width = 0.25!
        '
        'H_KeikanNo
        '
        Me.H_KeikanNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_KeikanNo.Height = 0.2637796!
        Me.H_KeikanNo.HyperLink = Nothing
        Me.H_KeikanNo.Left = 0.6041667!
        Me.H_KeikanNo.Name = "H_KeikanNo"
        Me.H_KeikanNo.Style = "text-decoration: none; text-align: center; font-weight: normal; font-style: norma" & _
            "l; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_KeikanNo.Text = "径間No"
        Me.H_KeikanNo.Top = 0!
        Me.H_KeikanNo.Width = 0.8228346!
        '
        'H_α
        '
        Me.H_α.Border.BottomColor = System.Drawing.Color.Black
        Me.H_α.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.LeftColor = System.Drawing.Color.Black
        Me.H_α.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.RightColor = System.Drawing.Color.Black
        Me.H_α.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Border.TopColor = System.Drawing.Color.Black
        Me.H_α.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.H_α.Height = 0.2637796!
        Me.H_α.HyperLink = Nothing
        Me.H_α.Left = 3.072917!
        Me.H_α.Name = "H_α"
        Me.H_α.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.H_α.Text = "仰角　α       (°)"
        Me.H_α.Top = 0!
        Me.H_α.Width = 0.8228346!
    End Sub

End Class
