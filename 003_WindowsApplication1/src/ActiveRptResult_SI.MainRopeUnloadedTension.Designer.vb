Partial Public Class ActiveRptResult_SI
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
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
        Me.Label103.Left = 0.7916667!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label103.Text = "▲・・・・・障害物   (A)・・・・・・若番側支柱   (B)・・・・・・・老番側支柱"& _
            " "
        Me.Label103.Top = 1.022916!
        Me.Label103.Width = 5.239583!
        '
        'PageBreak2
        '
        Me.PageBreak2.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Height = 0.1875!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.1875!)
        Me.PageBreak2.Top = 4.239583!
        Me.PageBreak2.Width = 6.5!
        '
        'Kentou3
        '
        Me.Kentou3.Border.BottomColor = System.Drawing.Color.Black
        Me.Kentou3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Kentou3.Border.LeftColor = System.Drawing.Color.Black
        Me.Kentou3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Kentou3.Border.RightColor = System.Drawing.Color.Black
        Me.Kentou3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Kentou3.Border.TopColor = System.Drawing.Color.Black
        Me.Kentou3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Kentou3.Height = 0.1458333!
        Me.Kentou3.HyperLink = Nothing
        Me.Kentou3.Left = 0.3441601!
        Me.Kentou3.Name = "Kentou3"
        Me.Kentou3.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Kentou3.Text = "主索の最大張力は最大径間の上部支持点に生じる。故に"
        Me.Kentou3.Top = 4.5!
        Me.Kentou3.Width = 6.208333!
        '
        'Label105
        '
        Me.Label105.Border.BottomColor = System.Drawing.Color.Black
        Me.Label105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.LeftColor = System.Drawing.Color.Black
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.RightColor = System.Drawing.Color.Black
        Me.Label105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.TopColor = System.Drawing.Color.Black
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Height = 0.1458333!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.1670768!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label105.Text = "3. 主索の強度検討"
        Me.Label105.Top = 4.291667!
        Me.Label105.Width = 1.479167!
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
        Me.Label104.Left = 0.3545768!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label104.Text = "(1) 予備計算"
        Me.Label104.Top = 4.697917!
        Me.Label104.Width = 0.8958333!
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
        Me.Label106.Left = 0.5524934!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label106.Text = "a)無負荷時の高支持点張力の算出"
        Me.Label106.Top = 4.885417!
        Me.Label106.Width = 2.010417!
        '
        'Label107
        '
        Me.Label107.Border.BottomColor = System.Drawing.Color.Black
        Me.Label107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.LeftColor = System.Drawing.Color.Black
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.RightColor = System.Drawing.Color.Black
        Me.Label107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.TopColor = System.Drawing.Color.Black
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Height = 0.1458333!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.7504101!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label107.Text = "i)主索の索長L"
        Me.Label107.Top = 5.083333!
        Me.Label107.Width = 0.947917!
        '
        'Label108
        '
        Me.Label108.Border.BottomColor = System.Drawing.Color.Black
        Me.Label108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.LeftColor = System.Drawing.Color.Black
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.RightColor = System.Drawing.Color.Black
        Me.Label108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.TopColor = System.Drawing.Color.Black
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Height = 0.1458333!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.9483268!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label108.Text = "斜距離　ℓ = ℓ ・secα ="
        Me.Label108.Top = 5.28125!
        Me.Label108.Width = 1.53125!
        '
        'Label109
        '
        Me.Label109.Border.BottomColor = System.Drawing.Color.Black
        Me.Label109.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.LeftColor = System.Drawing.Color.Black
        Me.Label109.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.RightColor = System.Drawing.Color.Black
        Me.Label109.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.TopColor = System.Drawing.Color.Black
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Height = 0.1458333!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.9379101!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label109.Text = "索長比　β= 1 +      ・S ・cos α ="
        Me.Label109.Top = 5.5625!
        Me.Label109.Width = 2.270833!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.Black
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.LeftColor = System.Drawing.Color.Black
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.RightColor = System.Drawing.Color.Black
        Me.Label110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.TopColor = System.Drawing.Color.Black
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Height = 0.1249999!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 2.447916!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label110.Text = "2"
        Me.Label110.Top = 5.510416!
        Me.Label110.Width = 0.08333337!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.Black
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.LeftColor = System.Drawing.Color.Black
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.RightColor = System.Drawing.Color.Black
        Me.Label111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.TopColor = System.Drawing.Color.Black
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Height = 0.1145833!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.822916!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label111.Text = "4"
        Me.Label111.Top = 5.520833!
        Me.Label111.Width = 0.07291671!
        '
        'a_i_ℓ
        '
        Me.a_i_ℓ.Border.BottomColor = System.Drawing.Color.Black
        Me.a_i_ℓ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_ℓ.Border.LeftColor = System.Drawing.Color.Black
        Me.a_i_ℓ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_ℓ.Border.RightColor = System.Drawing.Color.Black
        Me.a_i_ℓ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_ℓ.Border.TopColor = System.Drawing.Color.Black
        Me.a_i_ℓ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_ℓ.Height = 0.1458333!
        Me.a_i_ℓ.HyperLink = Nothing
        Me.a_i_ℓ.Left = 2.479576!
        Me.a_i_ℓ.Name = "a_i_ℓ"
        Me.a_i_ℓ.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_i_ℓ.Text = ""
        Me.a_i_ℓ.Top = 5.28125!
        Me.a_i_ℓ.Width = 2.989583!
        '
        'a_i_β1
        '
        Me.a_i_β1.Border.BottomColor = System.Drawing.Color.Black
        Me.a_i_β1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β1.Border.LeftColor = System.Drawing.Color.Black
        Me.a_i_β1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β1.Border.RightColor = System.Drawing.Color.Black
        Me.a_i_β1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β1.Border.TopColor = System.Drawing.Color.Black
        Me.a_i_β1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β1.Height = 0.1458333!
        Me.a_i_β1.HyperLink = Nothing
        Me.a_i_β1.Left = 4.021244!
        Me.a_i_β1.Name = "a_i_β1"
        Me.a_i_β1.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_i_β1.Text = ""
        Me.a_i_β1.Top = 5.5625!
        Me.a_i_β1.Width = 0.3749997!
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
        Me.Label112.Left = 1.635826!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label112.Text = "(S：主索の中央垂下比)"
        Me.Label112.Top = 5.875!
        Me.Label112.Width = 1.458333!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.Black
        Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.LeftColor = System.Drawing.Color.Black
        Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.RightColor = System.Drawing.Color.Black
        Me.Label113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.TopColor = System.Drawing.Color.Black
        Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Height = 0.1458333!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.9379101!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label113.Text = "索長    L = β・ℓ ="
        Me.Label113.Top = 6.125!
        Me.Label113.Width = 1.260416!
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
        Me.Label114.Height = 0.1458333!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.7504101!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label114.Text = "ii)主索1m当たりの重量"
        Me.Label114.Top = 6.34375!
        Me.Label114.Width = 2.010417!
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
        Me.Label115.Height = 0.1458333!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 0.9379101!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label115.Text = "W  = g・Ws = "
        Me.Label115.Top = 6.53125!
        Me.Label115.Width = 0.7812497!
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
        Me.Label116.Height = 0.1041666!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.770833!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label116.Text = "0"
        Me.Label116.Top = 5.3125!
        Me.Label116.Width = 0.06250004!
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
        Me.Label117.Height = 0.09374993!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 1.031249!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label117.Text = "0"
        Me.Label117.Top = 6.572917!
        Me.Label117.Width = 0.06250004!
        '
        'a_ii_W01
        '
        Me.a_ii_W01.Border.BottomColor = System.Drawing.Color.Black
        Me.a_ii_W01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W01.Border.LeftColor = System.Drawing.Color.Black
        Me.a_ii_W01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W01.Border.RightColor = System.Drawing.Color.Black
        Me.a_ii_W01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W01.Border.TopColor = System.Drawing.Color.Black
        Me.a_ii_W01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W01.Height = 0.1458333!
        Me.a_ii_W01.HyperLink = Nothing
        Me.a_ii_W01.Left = 1.71916!
        Me.a_ii_W01.Name = "a_ii_W01"
        Me.a_ii_W01.Style = "text-align: right; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_ii_W01.Text = ""
        Me.a_ii_W01.Top = 6.53125!
        Me.a_ii_W01.Width = 0.9999997!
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
        Me.Label118.Left = 3.208743!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label118.Text = "1 +       ×"
        Me.Label118.Top = 5.5625!
        Me.Label118.Width = 0.8124997!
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
        Me.Label119.Height = 0.1249999!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.40625!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label119.Text = "2"
        Me.Label119.Top = 5.520833!
        Me.Label119.Width = 0.08333337!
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
        Me.Label120.Height = 0.1458333!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 4.469162!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label120.Text = "× cos ("
        Me.Label120.Top = 5.5625!
        Me.Label120.Width = 0.6041663!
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
        Me.Label121.Height = 0.1041666!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.885417!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label121.Text = "4"
        Me.Label121.Top = 5.520833!
        Me.Label121.Width = 0.06250004!
        '
        'a_i_β2
        '
        Me.a_i_β2.Border.BottomColor = System.Drawing.Color.Black
        Me.a_i_β2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β2.Border.LeftColor = System.Drawing.Color.Black
        Me.a_i_β2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β2.Border.RightColor = System.Drawing.Color.Black
        Me.a_i_β2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β2.Border.TopColor = System.Drawing.Color.Black
        Me.a_i_β2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β2.Height = 0.1458333!
        Me.a_i_β2.HyperLink = Nothing
        Me.a_i_β2.Left = 5.073328!
        Me.a_i_β2.Name = "a_i_β2"
        Me.a_i_β2.Style = "text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_i_β2.Text = ""
        Me.a_i_β2.Top = 5.5625!
        Me.a_i_β2.Width = 0.489583!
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
        Me.Label122.Height = 0.1458333!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 5.562912!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label122.Text = ")="
        Me.Label122.Top = 5.5625!
        Me.Label122.Width = 0.1874997!
        '
        'a_i_β3
        '
        Me.a_i_β3.Border.BottomColor = System.Drawing.Color.Black
        Me.a_i_β3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β3.Border.LeftColor = System.Drawing.Color.Black
        Me.a_i_β3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β3.Border.RightColor = System.Drawing.Color.Black
        Me.a_i_β3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β3.Border.TopColor = System.Drawing.Color.Black
        Me.a_i_β3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_β3.Height = 0.1458333!
        Me.a_i_β3.HyperLink = Nothing
        Me.a_i_β3.Left = 5.750412!
        Me.a_i_β3.Name = "a_i_β3"
        Me.a_i_β3.Style = "text-align: left; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_i_β3.Text = ""
        Me.a_i_β3.Top = 5.5625!
        Me.a_i_β3.Width = 0.614583!
        '
        'a_ii_W02
        '
        Me.a_ii_W02.Border.BottomColor = System.Drawing.Color.Black
        Me.a_ii_W02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W02.Border.LeftColor = System.Drawing.Color.Black
        Me.a_ii_W02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W02.Border.RightColor = System.Drawing.Color.Black
        Me.a_ii_W02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W02.Border.TopColor = System.Drawing.Color.Black
        Me.a_ii_W02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W02.Height = 0.1458333!
        Me.a_ii_W02.HyperLink = Nothing
        Me.a_ii_W02.Left = 3.396243!
        Me.a_ii_W02.Name = "a_ii_W02"
        Me.a_ii_W02.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_ii_W02.Text = ""
        Me.a_ii_W02.Top = 6.53125!
        Me.a_ii_W02.Width = 0.4086535!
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
        Me.Label123.Left = 2.771243!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label123.Text = "× 10   ="
        Me.Label123.Top = 6.53125!
        Me.Label123.Width = 0.6249997!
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
        Me.Label124.Top = 6.489583!
        Me.Label124.Width = 0.1354167!
        '
        'a_ii_W03
        '
        Me.a_ii_W03.Border.BottomColor = System.Drawing.Color.Black
        Me.a_ii_W03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W03.Border.LeftColor = System.Drawing.Color.Black
        Me.a_ii_W03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W03.Border.RightColor = System.Drawing.Color.Black
        Me.a_ii_W03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W03.Border.TopColor = System.Drawing.Color.Black
        Me.a_ii_W03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_ii_W03.Height = 0.1458333!
        Me.a_ii_W03.HyperLink = Nothing
        Me.a_ii_W03.Left = 3.796885!
        Me.a_ii_W03.Name = "a_ii_W03"
        Me.a_ii_W03.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_ii_W03.Text = "× 10"
        Me.a_ii_W03.Top = 6.53125!
        Me.a_ii_W03.Width = 0.458333!
        '
        'a_i_L
        '
        Me.a_i_L.Border.BottomColor = System.Drawing.Color.Black
        Me.a_i_L.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_L.Border.LeftColor = System.Drawing.Color.Black
        Me.a_i_L.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_L.Border.RightColor = System.Drawing.Color.Black
        Me.a_i_L.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_L.Border.TopColor = System.Drawing.Color.Black
        Me.a_i_L.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_i_L.Height = 0.1458333!
        Me.a_i_L.HyperLink = Nothing
        Me.a_i_L.Left = 2.198326!
        Me.a_i_L.Name = "a_i_L"
        Me.a_i_L.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_i_L.Text = ""
        Me.a_i_L.Top = 6.125!
        Me.a_i_L.Width = 1.812501!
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
        Me.Label125.Height = 0.1145833!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.140223!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label125.Text = "-3"
        Me.Label125.Top = 6.489583!
        Me.Label125.Width = 0.1354167!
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
        Me.Label126.Height = 0.1458333!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.7191601!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label126.Text = "iii)主索の重量"
        Me.Label126.Top = 6.895833!
        Me.Label126.Width = 1.0!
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
        Me.Label127.Left = 0.9379101!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.Label127.Text = "W  = W ・ L = "
        Me.Label127.Top = 7.072917!
        Me.Label127.Width = 0.8854163!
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
        Me.Label128.Height = 0.09374993!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 1.32532!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "ddo-char-set: 128; font-size: 6.75pt; font-family: ＭＳ 明朝; "
        Me.Label128.Text = "0"
        Me.Label128.Top = 7.116987!
        Me.Label128.Width = 0.06250004!
        '
        'a_iii_w1
        '
        Me.a_iii_w1.Border.BottomColor = System.Drawing.Color.Black
        Me.a_iii_w1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iii_w1.Border.LeftColor = System.Drawing.Color.Black
        Me.a_iii_w1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iii_w1.Border.RightColor = System.Drawing.Color.Black
        Me.a_iii_w1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iii_w1.Border.TopColor = System.Drawing.Color.Black
        Me.a_iii_w1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.a_iii_w1.Height = 0.1458333!
        Me.a_iii_w1.HyperLink = Nothing
        Me.a_iii_w1.Left = 1.823326!
        Me.a_iii_w1.Name = "a_iii_w1"
        Me.a_iii_w1.Style = "font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.a_iii_w1.Text = "@@@@@@"
        Me.a_iii_w1.Top = 7.072917!
        Me.a_iii_w1.Width = 0.4062497!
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
    End Sub

End Class
