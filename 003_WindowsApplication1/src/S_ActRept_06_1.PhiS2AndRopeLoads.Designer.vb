Partial Public Class S_ActRept_06_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label78.Height = 0.1458333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.343094!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label78.Text = "2Hs"
        Me.Label78.Top = 4.540354!
        Me.Label78.Width = 0.9999997!
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.Black
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.LeftColor = System.Drawing.Color.Black
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.RightColor = System.Drawing.Color.Black
        Me.Label79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.TopColor = System.Drawing.Color.Black
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Height = 0.1458333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 2.426428!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label79.Text = "+"
        Me.Label79.Top = 4.436188!
        Me.Label79.Width = 0.1249997!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0!
        Me.Line14.Left = 2.572917!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 4.510416!
        Me.Line14.Width = 0.28125!
        Me.Line14.X1 = 2.572917!
        Me.Line14.X2 = 2.854167!
        Me.Line14.Y1 = 4.510416!
        Me.Line14.Y2 = 4.510416!
        '
        'Label80
        '
        Me.Label80.Border.BottomColor = System.Drawing.Color.Black
        Me.Label80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.LeftColor = System.Drawing.Color.Black
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.RightColor = System.Drawing.Color.Black
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.TopColor = System.Drawing.Color.Black
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Height = 0.1458333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 2.603511!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label80.Text = "h"
        Me.Label80.Top = 4.342438!
        Me.Label80.Width = 0.1979164!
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
        Me.Label81.Height = 0.1458333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 2.603511!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label81.Text = "S"
        Me.Label81.Top = 4.519521!
        Me.Label81.Width = 0.1979164!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1354167!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 2.739583!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label82.Text = "2"
        Me.Label82.Top = 4.364582!
        Me.Label82.Width = 0.08333337!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.Black
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.LeftColor = System.Drawing.Color.Black
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.RightColor = System.Drawing.Color.Black
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.TopColor = System.Drawing.Color.Black
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Height = 0.1354167!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.75!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label83.Text = "2"
        Me.Label83.Top = 4.562499!
        Me.Label83.Width = 0.08333337!
        '
        'Label84
        '
        Me.Label84.Border.BottomColor = System.Drawing.Color.Black
        Me.Label84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.LeftColor = System.Drawing.Color.Black
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.RightColor = System.Drawing.Color.Black
        Me.Label84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.TopColor = System.Drawing.Color.Black
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Height = 0.28125!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 2.854167!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label84.Text = ")"
        Me.Label84.Top = 4.375!
        Me.Label84.Width = 0.09455206!
        '
        'Label85
        '
        Me.Label85.Border.BottomColor = System.Drawing.Color.Black
        Me.Label85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.LeftColor = System.Drawing.Color.Black
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.RightColor = System.Drawing.Color.Black
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.TopColor = System.Drawing.Color.Black
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.1458333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 2.968095!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label85.Text = "="
        Me.Label85.Top = 4.436188!
        Me.Label85.Width = 0.1249997!
        '
        'Label86
        '
        Me.Label86.Border.BottomColor = System.Drawing.Color.Black
        Me.Label86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.LeftColor = System.Drawing.Color.Black
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.RightColor = System.Drawing.Color.Black
        Me.Label86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.TopColor = System.Drawing.Color.Black
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Height = 0.1458333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 3.093094!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label86.Text = "tan"
        Me.Label86.Top = 4.436188!
        Me.Label86.Width = 0.3437497!
        '
        'Label87
        '
        Me.Label87.Border.BottomColor = System.Drawing.Color.Black
        Me.Label87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.LeftColor = System.Drawing.Color.Black
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.RightColor = System.Drawing.Color.Black
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.TopColor = System.Drawing.Color.Black
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Height = 0.125!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 3.291666!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label87.Text = "-1"
        Me.Label87.Top = 4.385415!
        Me.Label87.Width = 0.1458334!
        '
        'Label88
        '
        Me.Label88.Border.BottomColor = System.Drawing.Color.Black
        Me.Label88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.LeftColor = System.Drawing.Color.Black
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.RightColor = System.Drawing.Color.Black
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.TopColor = System.Drawing.Color.Black
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Height = 0.2604167!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 6.84375!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label88.Text = ")"
        Me.Label88.Top = 3.625!
        Me.Label88.Width = 0.1049687!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 3.5625!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 4.489583!
        Me.Line15.Width = 2.614583!
        Me.Line15.X1 = 3.5625!
        Me.Line15.X2 = 6.177083!
        Me.Line15.Y1 = 4.489583!
        Me.Line15.Y2 = 4.489583!
        '
        'φs2_Ps
        '
        Me.φs2_Ps.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_Ps.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Ps.Height = 0.1458333!
        Me.φs2_Ps.HyperLink = Nothing
        Me.φs2_Ps.Left = 3.552916!
        Me.φs2_Ps.Name = "φs2_Ps"
        Me.φs2_Ps.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_Ps.Text = "P・i +S ・ Ws"
        Me.φs2_Ps.Top = 4.332022!
        Me.φs2_Ps.Width = 2.092262!
        '
        'Label90
        '
        Me.Label90.Border.BottomColor = System.Drawing.Color.Black
        Me.Label90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.LeftColor = System.Drawing.Color.Black
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Height = 0.1458333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.697259!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label90.Text = "× 10"
        Me.Label90.Top = 4.332021!
        Me.Label90.Width = 0.3541664!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.Black
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.LeftColor = System.Drawing.Color.Black
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.RightColor = System.Drawing.Color.Black
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.TopColor = System.Drawing.Color.Black
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Height = 0.1145833!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.052083!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label91.Text = "-3"
        Me.Label91.Top = 4.291665!
        Me.Label91.Width = 0.2083334!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.Black
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.LeftColor = System.Drawing.Color.Black
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.RightColor = System.Drawing.Color.Black
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.TopColor = System.Drawing.Color.Black
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Height = 0.1458333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 6.249342!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label92.Text = "+"
        Me.Label92.Top = 4.415354!
        Me.Label92.Width = 0.1249997!
        '
        'φs2_Hs
        '
        Me.φs2_Hs.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_Hs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_Hs.Height = 0.1458333!
        Me.φs2_Hs.HyperLink = Nothing
        Me.φs2_Hs.Left = 4.541009!
        Me.φs2_Hs.Name = "φs2_Hs"
        Me.φs2_Hs.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_Hs.Text = "2Hs"
        Me.φs2_Hs.Top = 4.519521!
        Me.φs2_Hs.Width = 0.9999997!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0!
        Me.Line16.Left = 6.40625!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.479166!
        Me.Line16.Width = 0.4479165!
        Me.Line16.X1 = 6.40625!
        Me.Line16.X2 = 6.854167!
        Me.Line16.Y1 = 4.479166!
        Me.Line16.Y2 = 4.479166!
        '
        'φs2_h2
        '
        Me.φs2_h2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_h2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_h2.Height = 0.1458333!
        Me.φs2_h2.HyperLink = Nothing
        Me.φs2_h2.Left = 6.416008!
        Me.φs2_h2.Name = "φs2_h2"
        Me.φs2_h2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_h2.Text = "@@@@"
        Me.φs2_h2.Top = 4.321604!
        Me.φs2_h2.Width = 0.4062497!
        '
        'φs2_s2
        '
        Me.φs2_s2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_s2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_s2.Height = 0.1458333!
        Me.φs2_s2.HyperLink = Nothing
        Me.φs2_s2.Left = 6.426425!
        Me.φs2_s2.Name = "φs2_s2"
        Me.φs2_s2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_s2.Text = "@@@@"
        Me.φs2_s2.Top = 4.498688!
        Me.φs2_s2.Width = 0.4062497!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.Black
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.LeftColor = System.Drawing.Color.Black
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.RightColor = System.Drawing.Color.Black
        Me.Label96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.TopColor = System.Drawing.Color.Black
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Height = 0.28125!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 7.208333!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label96.Text = ")"
        Me.Label96.Top = 3.3125!
        Me.Label96.Width = 0.1049687!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.Black
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.LeftColor = System.Drawing.Color.Black
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.RightColor = System.Drawing.Color.Black
        Me.Label98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.TopColor = System.Drawing.Color.Black
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Height = 0.1354167!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 1.666666!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label98.Text = "1"
        Me.Label98.Top = 3.666666!
        Me.Label98.Width = 0.07291671!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.Black
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.LeftColor = System.Drawing.Color.Black
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1354167!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 1.875!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label99.Text = "1"
        Me.Label99.Top = 3.666666!
        Me.Label99.Width = 0.07291671!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.Black
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.LeftColor = System.Drawing.Color.Black
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.RightColor = System.Drawing.Color.Black
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.TopColor = System.Drawing.Color.Black
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Height = 0.1354167!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.6875!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label100.Text = "2"
        Me.Label100.Top = 4.385416!
        Me.Label100.Width = 0.07291671!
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
        Me.Label101.Height = 0.1354167!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 1.885416!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label101.Text = "2"
        Me.Label101.Top = 4.385416!
        Me.Label101.Width = 0.07291671!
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
        Me.Label102.Left = 0.4055939!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label102.Text = "     ="
        Me.Label102.Top = 4.082021!
        Me.Label102.Width = 0.4687497!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.Black
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.LeftColor = System.Drawing.Color.Black
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.RightColor = System.Drawing.Color.Black
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.TopColor = System.Drawing.Color.Black
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Height = 0.1458333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.3951772!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label103.Text = "     ="
        Me.Label103.Top = 4.811188!
        Me.Label103.Width = 0.4687497!
        '
        'φs1_φs1
        '
        Me.φs1_φs1.Border.BottomColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.LeftColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.RightColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Border.TopColor = System.Drawing.Color.Black
        Me.φs1_φs1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs1_φs1.Height = 0.1458333!
        Me.φs1_φs1.HyperLink = Nothing
        Me.φs1_φs1.Left = 0.8743438!
        Me.φs1_φs1.Name = "φs1_φs1"
        Me.φs1_φs1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs1_φs1.Text = "@@@@@@@  (°)"
        Me.φs1_φs1.Top = 4.082021!
        Me.φs1_φs1.Width = 2.083333!
        '
        'φs2_φs2
        '
        Me.φs2_φs2.Border.BottomColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.LeftColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.RightColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Border.TopColor = System.Drawing.Color.Black
        Me.φs2_φs2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.φs2_φs2.Height = 0.1458333!
        Me.φs2_φs2.HyperLink = Nothing
        Me.φs2_φs2.Left = 0.8639267!
        Me.φs2_φs2.Name = "φs2_φs2"
        Me.φs2_φs2.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.φs2_φs2.Text = "@@@@@@@  (°)"
        Me.φs2_φs2.Top = 4.811188!
        Me.φs2_φs2.Width = 2.083333!
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.Black
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.LeftColor = System.Drawing.Color.Black
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.RightColor = System.Drawing.Color.Black
        Me.Label63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.TopColor = System.Drawing.Color.Black
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Height = 0.1458333!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.3951772!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label63.Text = "横行索分"
        Me.Label63.Top = 5.085418!
        Me.Label63.Width = 1.364583!
        '
        'Label67
        '
        Me.Label67.Border.BottomColor = System.Drawing.Color.Black
        Me.Label67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.LeftColor = System.Drawing.Color.Black
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.RightColor = System.Drawing.Color.Black
        Me.Label67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.Black
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.1458333!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.3951772!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label67.Text = "V   = Te ・ (sinφ   + sinφ   ) ="
        Me.Label67.Top = 5.335415!
        Me.Label67.Width = 2.1875!
        '
        'Label68
        '
        Me.Label68.Border.BottomColor = System.Drawing.Color.Black
        Me.Label68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.LeftColor = System.Drawing.Color.Black
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.RightColor = System.Drawing.Color.Black
        Me.Label68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.TopColor = System.Drawing.Color.Black
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Height = 0.125!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.520833!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label68.Text = "s1"
        Me.Label68.Top = 5.385417!
        Me.Label68.Width = 0.1562501!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.Black
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.LeftColor = System.Drawing.Color.Black
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.RightColor = System.Drawing.Color.Black
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.TopColor = System.Drawing.Color.Black
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Height = 0.125!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.145833!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label69.Text = "s2"
        Me.Label69.Top = 5.385417!
        Me.Label69.Width = 0.1562501!
        '
        'Label89
        '
        Me.Label89.Border.BottomColor = System.Drawing.Color.Black
        Me.Label89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.LeftColor = System.Drawing.Color.Black
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.RightColor = System.Drawing.Color.Black
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.TopColor = System.Drawing.Color.Black
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Height = 0.125!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.4895826!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label89.Text = "s2"
        Me.Label89.Top = 5.375!
        Me.Label89.Width = 0.1562501!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.Black
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.LeftColor = System.Drawing.Color.Black
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.RightColor = System.Drawing.Color.Black
        Me.Label93.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.TopColor = System.Drawing.Color.Black
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Height = 0.1458333!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.3951772!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label93.Text = "V   = Tb ・ (sinφ   + sinφ   ) ="
        Me.Label93.Top = 5.762499!
        Me.Label93.Width = 2.208333!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.Black
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.LeftColor = System.Drawing.Color.Black
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.RightColor = System.Drawing.Color.Black
        Me.Label94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.TopColor = System.Drawing.Color.Black
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Height = 0.125!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.5!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label94.Text = "s1"
        Me.Label94.Top = 5.822917!
        Me.Label94.Width = 0.1562501!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.Black
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.LeftColor = System.Drawing.Color.Black
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.RightColor = System.Drawing.Color.Black
        Me.Label95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.TopColor = System.Drawing.Color.Black
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Height = 0.125!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.135416!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label95.Text = "s2"
        Me.Label95.Top = 5.822917!
        Me.Label95.Width = 0.1562501!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.Black
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.LeftColor = System.Drawing.Color.Black
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.RightColor = System.Drawing.Color.Black
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.TopColor = System.Drawing.Color.Black
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Height = 0.125!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 0.4895826!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label97.Text = "s3"
        Me.Label97.Top = 5.802083!
        Me.Label97.Width = 0.1562501!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.Black
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.LeftColor = System.Drawing.Color.Black
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.RightColor = System.Drawing.Color.Black
        Me.Label104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.TopColor = System.Drawing.Color.Black
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Height = 0.1458333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.3951772!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label104.Text = "巻上索分"
        Me.Label104.Top = 5.554166!
        Me.Label104.Width = 1.364583!
        '
        'Vs2
        '
        Me.Vs2.Border.BottomColor = System.Drawing.Color.Black
        Me.Vs2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Border.LeftColor = System.Drawing.Color.Black
        Me.Vs2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vs2.Border.RightColor = System.Drawing.Color.Black
        Me.Vs2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None

    End Sub

End Class
