Partial Public Class ActReptCon_02
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '注意: 以下のプロシージャは DataDynamics ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.SF7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF7.Border.RightColor = System.Drawing.Color.Black
        Me.SF7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF7.Border.TopColor = System.Drawing.Color.Black
        Me.SF7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF7.Height = 0.1722441!
        Me.SF7.HyperLink = Nothing
        Me.SF7.Left = 0.6795438!
        Me.SF7.Name = "SF7"
        Me.SF7.Style = "text-align: center; "
        Me.SF7.Text = "@@@@@@"
        Me.SF7.Top = 5.9375!
        Me.SF7.Width = 0.471866!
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
        Me.Label103.Height = 0.1722441!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 1.148294!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = ""
        Me.Label103.Text = "＞"
        Me.Label103.Top = 5.9375!
        Me.Label103.Width = 0.2322826!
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
        Me.Label104.Height = 0.1722441!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 1.37746!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-align: center; "
        Me.Label104.Text = "F  ="
        Me.Label104.Top = 5.9375!
        Me.Label104.Width = 0.4510326!
        '
        'SF8
        '
        Me.SF8.Border.BottomColor = System.Drawing.Color.Black
        Me.SF8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF8.Border.LeftColor = System.Drawing.Color.Black
        Me.SF8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF8.Border.RightColor = System.Drawing.Color.Black
        Me.SF8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF8.Border.TopColor = System.Drawing.Color.Black
        Me.SF8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF8.Height = 0.1722441!
        Me.SF8.HyperLink = Nothing
        Me.SF8.Left = 1.825377!
        Me.SF8.Name = "SF8"
        Me.SF8.Style = "text-align: center; "
        Me.SF8.Text = "@@@@"
        Me.SF8.Top = 5.9375!
        Me.SF8.Width = 0.3260326!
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
        Me.Label106.Height = 0.1722441!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.148294!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = ""
        Me.Label106.Text = "・・・・・・・・・・・・・・ OK"
        Me.Label106.Top = 5.9375!
        Me.Label106.Width = 2.503116!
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
        Me.Label107.Height = 0.1722441!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.0!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = ""
        Me.Label107.Text = "3. 水平力に対する検討"
        Me.Label107.Top = 6.197917!
        Me.Label107.Width = 2.21145!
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
        Me.Label108.Height = 0.1722441!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.3149606!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = ""
        Me.Label108.Text = "SF ="
        Me.Label108.Top = 6.604167!
        Me.Label108.Width = 0.3676993!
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
        Me.Label109.Height = 0.1722441!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.7916667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "text-align: center; "
        Me.Label109.Text = "μ・{γe・(B1・B2・h1-Vc)+G-T・sinα} + qf・B2・t"
        Me.Label109.Top = 6.489583!
        Me.Label109.Width = 3.721866!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.6770833!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 6.6875!
        Me.Line5.Width = 3.9375!
        Me.Line5.X1 = 0.6770833!
        Me.Line5.X2 = 4.614583!
        Me.Line5.Y1 = 6.6875!
        Me.Line5.Y2 = 6.6875!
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
        Me.Label110.Height = 0.1722441!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 0.7916667!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: center; "
        Me.Label110.Text = "Tcosα"
        Me.Label110.Top = 6.729167!
        Me.Label110.Width = 3.721866!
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
        Me.Label111.Height = 0.1722441!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.3149606!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = ""
        Me.Label111.Text = "SF ="
        Me.Label111.Top = 7.104167!
        Me.Label111.Width = 0.3676993!
        '
        'SF2_1
        '
        Me.SF2_1.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_1.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_1.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_1.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_1.Height = 0.1722441!
        Me.SF2_1.HyperLink = Nothing
        Me.SF2_1.Left = 0.6875!
        Me.SF2_1.Name = "SF2_1"
        Me.SF2_1.Style = "text-align: center; "
        Me.SF2_1.Text = "@@@"
        Me.SF2_1.Top = 6.989583!
        Me.SF2_1.Width = 0.3260326!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.TopColor = System.Drawing.Color.Black
        Me.Line6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.6666667!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 7.1875!
        Me.Line6.Width = 5.238845!
        Me.Line6.X1 = 0.6666667!
        Me.Line6.X2 = 5.905512!
        Me.Line6.Y1 = 7.1875!
        Me.Line6.Y2 = 7.1875!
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
        Me.Label114.Height = 0.1722441!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 1.013533!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: center; "
        Me.Label114.Text = "×{"
        Me.Label114.Top = 6.989583!
        Me.Label114.Width = 0.2635326!
        '
        'SF2_2
        '
        Me.SF2_2.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_2.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_2.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_2.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_2.Height = 0.1722441!
        Me.SF2_2.HyperLink = Nothing
        Me.SF2_2.Left = 1.277065!
        Me.SF2_2.Name = "SF2_2"
        Me.SF2_2.Style = "text-align: center; "
        Me.SF2_2.Text = "@@@@@"
        Me.SF2_2.Top = 6.989583!
        Me.SF2_2.Width = 0.378116!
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
        Me.Label116.Height = 0.1722441!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.655181!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: center; "
        Me.Label116.Text = "×("
        Me.Label116.Top = 6.989583!
        Me.Label116.Width = 0.2635326!
        '
        'SF2_3
        '
        Me.SF2_3.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_3.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_3.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_3.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_3.Height = 0.1722441!
        Me.SF2_3.HyperLink = Nothing
        Me.SF2_3.Left = 1.918714!
        Me.SF2_3.Name = "SF2_3"
        Me.SF2_3.Style = "text-align: center; "
        Me.SF2_3.Text = "@@@@@"
        Me.SF2_3.Top = 6.989583!
        Me.SF2_3.Width = 0.3781159!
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
        Me.Label118.Height = 0.1722441!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.29683!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: center; "
        Me.Label118.Text = "×"
        Me.Label118.Top = 6.989583!
        Me.Label118.Width = 0.1385327!
        '
        'SF2_4
        '
        Me.SF2_4.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_4.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_4.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_4.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_4.Height = 0.1722441!
        Me.SF2_4.HyperLink = Nothing
        Me.SF2_4.Left = 2.435362!
        Me.SF2_4.Name = "SF2_4"
        Me.SF2_4.Style = "text-align: center; "
        Me.SF2_4.Text = "@@@@@"
        Me.SF2_4.Top = 6.989583!
        Me.SF2_4.Width = 0.3781159!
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
        Me.Label120.Height = 0.1722441!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 2.813478!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: center; "
        Me.Label120.Text = "×"
        Me.Label120.Top = 6.989583!
        Me.Label120.Width = 0.159366!
        '
        'SF2_6
        '
        Me.SF2_6.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_6.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_6.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_6.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_6.Height = 0.1722441!
        Me.SF2_6.HyperLink = Nothing
        Me.SF2_6.Left = 2.972844!
        Me.SF2_6.Name = "SF2_6"
        Me.SF2_6.Style = "text-align: center; "
        Me.SF2_6.Text = "@@@@@"
        Me.SF2_6.Top = 6.989583!
        Me.SF2_6.Width = 0.3781159!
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
        Me.Label122.Height = 0.1722441!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 3.35096!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: center; "
        Me.Label122.Text = "-"
        Me.Label122.Top = 6.989583!
        Me.Label122.Width = 0.159366!
        '
        'SF2_7
        '
        Me.SF2_7.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_7.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_7.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_7.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_7.Height = 0.1722441!
        Me.SF2_7.HyperLink = Nothing
        Me.SF2_7.Left = 3.510326!
        Me.SF2_7.Name = "SF2_7"
        Me.SF2_7.Style = "text-align: center; "
        Me.SF2_7.Text = "@@@@@"
        Me.SF2_7.Top = 6.989583!
        Me.SF2_7.Width = 0.3885326!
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
        Me.Label124.Height = 0.1722441!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.898859!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: center; "
        Me.Label124.Text = ") +"
        Me.Label124.Top = 6.989583!
        Me.Label124.Width = 0.2426993!
        '
        'SF2_8
        '
        Me.SF2_8.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_8.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_8.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_8.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_8.Height = 0.1722441!
        Me.SF2_8.HyperLink = Nothing
        Me.SF2_8.Left = 4.141558!
        Me.SF2_8.Name = "SF2_8"
        Me.SF2_8.Style = "text-align: center; "
        Me.SF2_8.Text = "@@@@@@"
        Me.SF2_8.Top = 6.989583!
        Me.SF2_8.Width = 0.471866!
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
        Me.Label126.Height = 0.1722441!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.613424!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: center; "
        Me.Label126.Text = "-"
        Me.Label126.Top = 6.989583!
        Me.Label126.Width = 0.1385327!
        '
        'SF2_9
        '
        Me.SF2_9.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_9.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_9.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_9.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_9.Height = 0.1722441!
        Me.SF2_9.HyperLink = Nothing
        Me.SF2_9.Left = 4.751956!
        Me.SF2_9.Name = "SF2_9"
        Me.SF2_9.Style = "text-align: center; "
        Me.SF2_9.Text = "@@@@"
        Me.SF2_9.Top = 6.989583!
        Me.SF2_9.Width = 0.3260326!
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
        Me.Label128.Height = 0.1722441!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 5.077989!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: center; "
        Me.Label128.Text = "×sin("
        Me.Label128.Top = 6.989583!
        Me.Label128.Width = 0.4510326!
        '
        'SF2_10
        '
        Me.SF2_10.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_10.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_10.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_10.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_10.Height = 0.1722441!
        Me.SF2_10.HyperLink = Nothing
        Me.SF2_10.Left = 5.529022!
        Me.SF2_10.Name = "SF2_10"
        Me.SF2_10.Style = "text-align: center; "
        Me.SF2_10.Text = "@@"
        Me.SF2_10.Top = 6.989583!
        Me.SF2_10.Width = 0.1801993!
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
        Me.Label130.Height = 0.1722441!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.709221!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: center; "
        Me.Label130.Text = ")}"
        Me.Label130.Top = 6.989583!
        Me.Label130.Width = 0.1801993!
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
        Me.Label131.Height = 0.1722441!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.6587098!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: center; "
        Me.Label131.Text = "+"
        Me.Label131.Top = 7.588205!
        Me.Label131.Width = 0.1385326!
        '
        'SF2_11
        '
        Me.SF2_11.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_11.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_11.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_11.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_11.Height = 0.1722441!
        Me.SF2_11.HyperLink = Nothing
        Me.SF2_11.Left = 1.012877!
        Me.SF2_11.Name = "SF2_11"
        Me.SF2_11.Style = "text-align: center; "
        Me.SF2_11.Text = "@@@@@@@"
        Me.SF2_11.Top = 7.479167!
        Me.SF2_11.Width = 0.534366!
        '
        'Label134
        '
        Me.Label134.Border.BottomColor = System.Drawing.Color.Black
        Me.Label134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.LeftColor = System.Drawing.Color.Black
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.RightColor = System.Drawing.Color.Black
        Me.Label134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.TopColor = System.Drawing.Color.Black
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Height = 0.1722441!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 1.544127!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: center; "
        Me.Label134.Text = "×"
        Me.Label134.Top = 7.479167!
        Me.Label134.Width = 0.159366!
        '
        'SF2_12
        '
        Me.SF2_12.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_12.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_12.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_12.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_12.Height = 0.1722441!
        Me.SF2_12.HyperLink = Nothing
        Me.SF2_12.Left = 1.697917!
        Me.SF2_12.Name = "SF2_12"
        Me.SF2_12.Style = "text-align: center; "
        Me.SF2_12.Text = "@@@@"
        Me.SF2_12.Top = 7.479167!
        Me.SF2_12.Width = 0.3989493!
        '
        'Label136
        '
        Me.Label136.Border.BottomColor = System.Drawing.Color.Black
        Me.Label136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.LeftColor = System.Drawing.Color.Black
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.RightColor = System.Drawing.Color.Black
        Me.Label136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.TopColor = System.Drawing.Color.Black
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Height = 0.1722441!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 2.096866!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: center; "
        Me.Label136.Text = "×"
        Me.Label136.Top = 7.479167!
        Me.Label136.Width = 0.159366!
        '
        'SF2_13
        '
        Me.SF2_13.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_13.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_13.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_13.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_13.Height = 0.1722441!
        Me.SF2_13.HyperLink = Nothing
        Me.SF2_13.Left = 2.256232!
        Me.SF2_13.Name = "SF2_13"
        Me.SF2_13.Style = "text-align: center; "
        Me.SF2_13.Text = "@@@@"
        Me.SF2_13.Top = 7.479167!
        Me.SF2_13.Width = 0.3989493!
        '
        'SF2_14_1
        '
        Me.SF2_14_1.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_14_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_14_1.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_14_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_14_1.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_14_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_14_1.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_14_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_14_1.Height = 0.1722441!
        Me.SF2_14_1.HyperLink = Nothing
        Me.SF2_14_1.Left = 2.575378!
        Me.SF2_14_1.Name = "SF2_14_1"
        Me.SF2_14_1.Style = "text-align: center; "
        Me.SF2_14_1.Text = "@@@@"
        Me.SF2_14_1.Top = 7.208333!
        Me.SF2_14_1.Width = 0.3260326!
        '
        'Label133
        '
        Me.Label133.Border.BottomColor = System.Drawing.Color.Black
        Me.Label133.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.LeftColor = System.Drawing.Color.Black
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.RightColor = System.Drawing.Color.Black
        Me.Label133.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.TopColor = System.Drawing.Color.Black
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Height = 0.1722441!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.898294!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "text-align: left; "
        Me.Label133.Text = "× cos("
        Me.Label133.Top = 7.208333!
        Me.Label133.Width = 0.565616!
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
        Me.Label138.Height = 0.1722441!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 3.679544!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: center; "
        Me.Label138.Text = ")"
        Me.Label138.Top = 7.208333!
        Me.Label138.Width = 0.1385326!
        '
        'SF2_15_1
        '
        Me.SF2_15_1.Border.BottomColor = System.Drawing.Color.Black
        Me.SF2_15_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_15_1.Border.LeftColor = System.Drawing.Color.Black
        Me.SF2_15_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_15_1.Border.RightColor = System.Drawing.Color.Black
        Me.SF2_15_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_15_1.Border.TopColor = System.Drawing.Color.Black
        Me.SF2_15_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SF2_15_1.Height = 0.1722441!
        Me.SF2_15_1.HyperLink = Nothing
        Me.SF2_15_1.Left = 3.458334!
        Me.SF2_15_1.Name = "SF2_15_1"
        Me.SF2_15_1.Style = "text-align: center; "
        Me.SF2_15_1.Text = "@@"
        Me.SF2_15_1.Top = 7.208333!
        Me.SF2_15_1.Width = 0.221866!
        '
        'Label140
        '
        Me.Label140.Border.BottomColor = System.Drawing.Color.Black
        Me.Label140.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.LeftColor = System.Drawing.Color.Black
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.RightColor = System.Drawing.Color.Black
        Me.Label140.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.TopColor = System.Drawing.Color.Black
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Height = 0.1722441!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 0.3149606!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = ""
        Me.Label140.Text = "   ="
        Me.Label140.Top = 8.03125!
        Me.Label140.Width = 0.3676993!
    End Sub

End Class
