Partial Public Class S_ActRept_16_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは DataDynamics ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Line17.Border.LeftColor = System.Drawing.Color.Black
        Me.Line17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.RightColor = System.Drawing.Color.Black
        Me.Line17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.TopColor = System.Drawing.Color.Black
        Me.Line17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.8124997!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 5.979167!
        Me.Line17.Width = 1.520834!
        Me.Line17.X1 = 0.8124997!
        Me.Line17.X2 = 2.333334!
        Me.Line17.Y1 = 5.979167!
        Me.Line17.Y2 = 5.979167!
        '
        'Label106
        '
        Me.Label106.Border.BottomColor = System.Drawing.Color.Black
        Me.Label106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.LeftColor = System.Drawing.Color.Black
        Me.Label106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.RightColor = System.Drawing.Color.Black
        Me.Label106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.TopColor = System.Drawing.Color.Black
        Me.Label106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Height = 0.1458333!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.8535108!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label106.Text = "(S  + S  ) ・ (Ws + Wc)"
        Me.Label106.Top = 5.804165!
        Me.Label106.Width = 1.479166!
        '
        'Label112
        '
        Me.Label112.Border.BottomColor = System.Drawing.Color.Black
        Me.Label112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.LeftColor = System.Drawing.Color.Black
        Me.Label112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.RightColor = System.Drawing.Color.Black
        Me.Label112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.TopColor = System.Drawing.Color.Black
        Me.Label112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Height = 0.1458333!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.8430946!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label112.Text = "2"
        Me.Label112.Top = 6.012499!
        Me.Label112.Width = 1.479166!
        '
        'Label114
        '
        Me.Label114.Border.BottomColor = System.Drawing.Color.Black
        Me.Label114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.LeftColor = System.Drawing.Color.Black
        Me.Label114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.RightColor = System.Drawing.Color.Black
        Me.Label114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.TopColor = System.Drawing.Color.Black
        Me.Label114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Height = 0.125!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.4791664!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label114.Text = "sb"
        Me.Label114.Top = 5.947917!
        Me.Label114.Width = 0.1562501!
        '
        'Label115
        '
        Me.Label115.Border.BottomColor = System.Drawing.Color.Black
        Me.Label115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.LeftColor = System.Drawing.Color.Black
        Me.Label115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.RightColor = System.Drawing.Color.Black
        Me.Label115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.TopColor = System.Drawing.Color.Black
        Me.Label115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Height = 0.1354167!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 1.010417!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label115.Text = "1"
        Me.Label115.Top = 5.833333!
        Me.Label115.Width = 0.08333337!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.Black
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.LeftColor = System.Drawing.Color.Black
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.RightColor = System.Drawing.Color.Black
        Me.Label116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.TopColor = System.Drawing.Color.Black
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Height = 0.1354167!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.322917!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label116.Text = "2"
        Me.Label116.Top = 5.833333!
        Me.Label116.Width = 0.08333337!
        '
        'Label117
        '
        Me.Label117.Border.BottomColor = System.Drawing.Color.Black
        Me.Label117.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.LeftColor = System.Drawing.Color.Black
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.RightColor = System.Drawing.Color.Black
        Me.Label117.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.TopColor = System.Drawing.Color.Black
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Height = 0.1458333!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 2.374346!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label117.Text = "+"
        Me.Label117.Top = 5.904939!
        Me.Label117.Width = 0.1249997!
        '
        'Line18
        '
        Me.Line18.Border.BottomColor = System.Drawing.Color.Black
        Me.Line18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.LeftColor = System.Drawing.Color.Black
        Me.Line18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.RightColor = System.Drawing.Color.Black
        Me.Line18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.TopColor = System.Drawing.Color.Black
        Me.Line18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 2.625001!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 5.958333!
        Me.Line18.Width = 0.28125!
        Me.Line18.X1 = 2.625001!
        Me.Line18.X2 = 2.906251!
        Me.Line18.Y1 = 5.958333!
        Me.Line18.Y2 = 5.958333!
        '
        'Label118
        '
        Me.Label118.Border.BottomColor = System.Drawing.Color.Black
        Me.Label118.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.LeftColor = System.Drawing.Color.Black
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.RightColor = System.Drawing.Color.Black
        Me.Label118.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.TopColor = System.Drawing.Color.Black
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Height = 0.1458333!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.655596!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label118.Text = "h"
        Me.Label118.Top = 5.790355!
        Me.Label118.Width = 0.1979164!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.Black
        Me.Label119.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.LeftColor = System.Drawing.Color.Black
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.RightColor = System.Drawing.Color.Black
        Me.Label119.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.TopColor = System.Drawing.Color.Black
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Height = 0.1458333!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.655596!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label119.Text = "S"
        Me.Label119.Top = 5.967438!
        Me.Label119.Width = 0.1979164!
        '
        'Label120
        '
        Me.Label120.Border.BottomColor = System.Drawing.Color.Black
        Me.Label120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.LeftColor = System.Drawing.Color.Black
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.RightColor = System.Drawing.Color.Black
        Me.Label120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.TopColor = System.Drawing.Color.Black
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Height = 0.1354167!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 2.791666!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label120.Text = "1"
        Me.Label120.Top = 5.812499!
        Me.Label120.Width = 0.08333337!
        '
        'Label121
        '
        Me.Label121.Border.BottomColor = System.Drawing.Color.Black
        Me.Label121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.LeftColor = System.Drawing.Color.Black
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.RightColor = System.Drawing.Color.Black
        Me.Label121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.TopColor = System.Drawing.Color.Black
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Height = 0.1354167!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.802083!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label121.Text = "1"
        Me.Label121.Top = 6.010417!
        Me.Label121.Width = 0.08333337!
        '
        'Label122
        '
        Me.Label122.Border.BottomColor = System.Drawing.Color.Black
        Me.Label122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.LeftColor = System.Drawing.Color.Black
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.RightColor = System.Drawing.Color.Black
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.TopColor = System.Drawing.Color.Black
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Height = 0.28125!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.510417!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label122.Text = "("
        Me.Label122.Top = 5.84375!
        Me.Label122.Width = 0.1049687!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.Black
        Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.LeftColor = System.Drawing.Color.Black
        Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.RightColor = System.Drawing.Color.Black
        Me.Label123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.TopColor = System.Drawing.Color.Black
        Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Height = 0.1458333!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 2.936846!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label123.Text = "+"
        Me.Label123.Top = 5.884105!
        Me.Label123.Width = 0.1249997!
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
        Me.Label124.Height = 0.1354167!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.229167!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label124.Text = "2"
        Me.Label124.Top = 5.822916!
        Me.Label124.Width = 0.08333337!
        '
        'Label125
        '
        Me.Label125.Border.BottomColor = System.Drawing.Color.Black
        Me.Label125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.LeftColor = System.Drawing.Color.Black
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.RightColor = System.Drawing.Color.Black
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.Black
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Height = 0.1458333!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.093095!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label125.Text = "h"
        Me.Label125.Top = 5.80077!
        Me.Label125.Width = 0.1979164!
        '
        'Label126
        '
        Me.Label126.Border.BottomColor = System.Drawing.Color.Black
        Me.Label126.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.LeftColor = System.Drawing.Color.Black
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.RightColor = System.Drawing.Color.Black
        Me.Label126.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.Black
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Height = 0.1354167!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 3.239584!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label126.Text = "2"
        Me.Label126.Top = 6.020833!
        Me.Label126.Width = 0.08333337!
        '
        'Label127
        '
        Me.Label127.Border.BottomColor = System.Drawing.Color.Black
        Me.Label127.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.LeftColor = System.Drawing.Color.Black
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.RightColor = System.Drawing.Color.Black
        Me.Label127.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.TopColor = System.Drawing.Color.Black
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Height = 0.1458333!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 3.093095!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label127.Text = "S"
        Me.Label127.Top = 5.977855!
        Me.Label127.Width = 0.1979164!
        '
        'Line19
        '
        Me.Line19.Border.BottomColor = System.Drawing.Color.Black
        Me.Line19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.LeftColor = System.Drawing.Color.Black
        Me.Line19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.RightColor = System.Drawing.Color.Black
        Me.Line19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.TopColor = System.Drawing.Color.Black
        Me.Line19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 3.072917!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 5.96875!
        Me.Line19.Width = 0.28125!
        Me.Line19.X1 = 3.072917!
        Me.Line19.X2 = 3.354167!
        Me.Line19.Y1 = 5.96875!
        Me.Line19.Y2 = 5.96875!
        '
        'Label128
        '
        Me.Label128.Border.BottomColor = System.Drawing.Color.Black
        Me.Label128.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.LeftColor = System.Drawing.Color.Black
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.RightColor = System.Drawing.Color.Black
        Me.Label128.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.TopColor = System.Drawing.Color.Black
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Height = 0.28125!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.375!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label128.Text = ")"
        Me.Label128.Top = 5.833333!
        Me.Label128.Width = 0.1049687!
        '
        'Label129
        '
        Me.Label129.Border.BottomColor = System.Drawing.Color.Black
        Me.Label129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.LeftColor = System.Drawing.Color.Black
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.RightColor = System.Drawing.Color.Black
        Me.Label129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.TopColor = System.Drawing.Color.Black
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Height = 0.1458333!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 3.676429!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label129.Text = "(Hsb + 2・Heb + Hbb)"
        Me.Label129.Top = 5.897915!
        Me.Label129.Width = 2.145833!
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
        Me.Label130.Left = 0.3951772!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label130.Text = "    ="
        Me.Label130.Top = 6.498688!
        Me.Label130.Width = 0.4166664!
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.9479167!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 6.572917!
        Me.Line20.Width = 2.5625!
        Me.Line20.X1 = 0.9479167!
        Me.Line20.X2 = 3.510417!
        Me.Line20.Y1 = 6.572917!
        Me.Line20.Y2 = 6.572917!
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
        Me.Label131.Height = 0.1458333!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 1.561845!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label131.Text = "2"
        Me.Label131.Top = 6.606249!
        Me.Label131.Width = 1.291666!
        '
        'Vsb_S1_S2
        '
        Me.Vsb_S1_S2.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_S1_S2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S1_S2.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_S1_S2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S1_S2.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_S1_S2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S1_S2.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_S1_S2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S1_S2.Height = 0.1458333!
        Me.Vsb_S1_S2.HyperLink = Nothing
        Me.Vsb_S1_S2.Left = 0.9160108!
        Me.Vsb_S1_S2.Name = "Vsb_S1_S2"
        Me.Vsb_S1_S2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_S1_S2.Text = "@@@@@@@@@@@@@"
        Me.Vsb_S1_S2.Top = 6.397915!
        Me.Vsb_S1_S2.Width = 2.447916!
        '
        'Label138
        '
        Me.Label138.Border.BottomColor = System.Drawing.Color.Black
        Me.Label138.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.LeftColor = System.Drawing.Color.Black
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.RightColor = System.Drawing.Color.Black
        Me.Label138.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.TopColor = System.Drawing.Color.Black
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Height = 0.1458333!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 1.905594!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label138.Text = "+"
        Me.Label138.Top = 6.946603!
        Me.Label138.Width = 0.1249997!
        '
        'Label139
        '
        Me.Label139.Border.BottomColor = System.Drawing.Color.Black
        Me.Label139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.LeftColor = System.Drawing.Color.Black
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.RightColor = System.Drawing.Color.Black
        Me.Label139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.TopColor = System.Drawing.Color.Black
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Height = 0.28125!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.03125!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label139.Text = "("
        Me.Label139.Top = 6.895833!
        Me.Label139.Width = 0.1049687!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 2.125!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 7.020833!
        Me.Line21.Width = 0.510417!
        Me.Line21.X1 = 2.125!
        Me.Line21.X2 = 2.635417!
        Me.Line21.Y1 = 7.020833!
        Me.Line21.Y2 = 7.020833!
        '
        'Vsb_h1
        '
        Me.Vsb_h1.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_h1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h1.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_h1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h1.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_h1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h1.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_h1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h1.Height = 0.1458333!
        Me.Vsb_h1.HyperLink = Nothing
        Me.Vsb_h1.Left = 2.166011!
        Me.Vsb_h1.Name = "Vsb_h1"
        Me.Vsb_h1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_h1.Text = "Vsb_h1"
        Me.Vsb_h1.Top = 6.86327!
        Me.Vsb_h1.Width = 0.4062497!
        '
        'Vsb_s1
        '
        Me.Vsb_s1.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_s1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_s1.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_s1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_s1.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_s1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_s1.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_s1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_s1.Height = 0.1458333!
        Me.Vsb_s1.HyperLink = Nothing
        Me.Vsb_s1.Left = 2.176427!
        Me.Vsb_s1.Name = "Vsb_s1"
        Me.Vsb_s1.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_s1.Text = "Vsb_s1"
        Me.Vsb_s1.Top = 7.040353!
        Me.Vsb_s1.Width = 0.4062497!
        '
        'Label142
        '
        Me.Label142.Border.BottomColor = System.Drawing.Color.Black
        Me.Label142.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.LeftColor = System.Drawing.Color.Black
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.RightColor = System.Drawing.Color.Black
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.TopColor = System.Drawing.Color.Black
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Height = 0.1458333!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 2.676428!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label142.Text = "+"
        Me.Label142.Top = 6.946603!
        Me.Label142.Width = 0.1249997!
        '
        'Vsb_h2
        '
        Me.Vsb_h2.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_h2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h2.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_h2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h2.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_h2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h2.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_h2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_h2.Height = 0.1458333!
        Me.Vsb_h2.HyperLink = Nothing
        Me.Vsb_h2.Left = 2.853511!
        Me.Vsb_h2.Name = "Vsb_h2"
        Me.Vsb_h2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_h2.Text = "Vsb_h2"
        Me.Vsb_h2.Top = 6.86327!
        Me.Vsb_h2.Width = 0.4062497!
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 2.8125!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 7.020833!
        Me.Line22.Width = 0.510417!
        Me.Line22.X1 = 2.8125!
        Me.Line22.X2 = 3.322917!
        Me.Line22.Y1 = 7.020833!
        Me.Line22.Y2 = 7.020833!
        '
        'Vsb_S2
        '
        Me.Vsb_S2.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_S2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S2.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_S2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S2.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_S2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S2.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_S2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_S2.Height = 0.1458333!
        Me.Vsb_S2.HyperLink = Nothing
        Me.Vsb_S2.Left = 2.863927!
        Me.Vsb_S2.Name = "Vsb_S2"
        Me.Vsb_S2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_S2.Text = "Vsb_S2"
        Me.Vsb_S2.Top = 7.040353!
        Me.Vsb_S2.Width = 0.4062497!
        '
        'Label145
        '
        Me.Label145.Border.BottomColor = System.Drawing.Color.Black
        Me.Label145.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.LeftColor = System.Drawing.Color.Black
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.RightColor = System.Drawing.Color.Black
        Me.Label145.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.TopColor = System.Drawing.Color.Black
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Height = 0.28125!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 3.34375!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label145.Text = ")"
        Me.Label145.Top = 6.875!
        Me.Label145.Width = 0.1049687!
        '
        'Vsb_Hseb
        '
        Me.Vsb_Hseb.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_Hseb.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Hseb.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_Hseb.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Hseb.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_Hseb.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Hseb.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_Hseb.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Hseb.Height = 0.1458333!
        Me.Vsb_Hseb.HyperLink = Nothing
        Me.Vsb_Hseb.Left = 3.613929!
        Me.Vsb_Hseb.Name = "Vsb_Hseb"
        Me.Vsb_Hseb.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_Hseb.Text = "@@@@@@@@@@@@@"
        Me.Vsb_Hseb.Top = 6.939583!
        Me.Vsb_Hseb.Width = 2.940972!
        '
        'Label147
        '
        Me.Label147.Border.BottomColor = System.Drawing.Color.Black
        Me.Label147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.LeftColor = System.Drawing.Color.Black
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.RightColor = System.Drawing.Color.Black
        Me.Label147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.TopColor = System.Drawing.Color.Black
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Height = 0.1458333!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 0.3951772!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label147.Text = "    ="
        Me.Label147.Top = 7.446605!
        Me.Label147.Width = 0.4166664!
        '
        'Vsb_Vsb
        '
        Me.Vsb_Vsb.Border.BottomColor = System.Drawing.Color.Black
        Me.Vsb_Vsb.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Vsb.Border.LeftColor = System.Drawing.Color.Black
        Me.Vsb_Vsb.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Vsb.Border.RightColor = System.Drawing.Color.Black
        Me.Vsb_Vsb.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Vsb.Border.TopColor = System.Drawing.Color.Black
        Me.Vsb_Vsb.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Vsb_Vsb.Height = 0.1458333!
        Me.Vsb_Vsb.HyperLink = Nothing
        Me.Vsb_Vsb.Left = 0.8118444!
        Me.Vsb_Vsb.Name = "Vsb_Vsb"
        Me.Vsb_Vsb.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Vsb_Vsb.Text = "@@@@@@@@@@@@@"
        Me.Vsb_Vsb.Top = 7.449999!
        Me.Vsb_Vsb.Width = 1.104166!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.Black
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.LeftColor = System.Drawing.Color.Black
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.RightColor = System.Drawing.Color.Black
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.TopColor = System.Drawing.Color.Black
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Height = 0.2604167!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.5625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-size: 15pt; font-family: ＭＳ 明朝; "
        Me.Label8.Text = ")"
        Me.Label8.Top = 3.437501!
        Me.Label8.Width = 0.1049687!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.Black
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.LeftColor = System.Drawing.Color.Black
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.RightColor = System.Drawing.Color.Black
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.TopColor = System.Drawing.Color.Black
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Height = 0.1458333!
        Me.Label9.HyperLink = Nothing
    End Sub

End Class
