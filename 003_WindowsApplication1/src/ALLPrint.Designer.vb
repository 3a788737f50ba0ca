<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ALLPrint
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form は、Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メイン プログラムで必要です
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ALLPrint))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox134, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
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
        Me.TextBox134.Left = 1.583333!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0!
        Me.TextBox134.Width = 1.099702!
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
        Me.txtPageNo.Left = 3.009843!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0!
        Me.txtPageNo.Width = 1.099702!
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
        Me.TextBox136.Left = 2.754464!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0!
        Me.TextBox136.Width = 0.1994043!
        '
        'ALLPrint
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" & _
                    "t; color: Black; font-family: MS UI Gothic; ddo-char-set: 128; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
End Class
