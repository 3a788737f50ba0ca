Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox55.Left = 2.66!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "text-align: left; white-space: nowrap; vertical-align: top; "
        Me.TextBox55.Text = "π・( ―― )²・N・10"
        Me.TextBox55.Top = 18.83!
        Me.TextBox55.Width = 1.4!
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = False
        Me.TextBox56.Height = 0.1641048!
        Me.TextBox56.Left = 3.08!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox56.Text = "C"
        Me.TextBox56.Top = 18.76!
        Me.TextBox56.Width = 0.278!
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = False
        Me.TextBox59.Height = 0.1641048!
        Me.TextBox59.Left = 3.08!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox59.Text = "2"
        Me.TextBox59.Top = 18.91!
        Me.TextBox59.Width = 0.278!
        '
        'txtRaltaniaHasseiSendanShikiMain
        '
        Me.txtRaltaniaHasseiSendanShikiMain.CanGrow = False
        Me.txtRaltaniaHasseiSendanShikiMain.Height = 0.2362205!
        Me.txtRaltaniaHasseiSendanShikiMain.Left = 0.8278379!
        Me.txtRaltaniaHasseiSendanShikiMain.Name = "txtRaltaniaHasseiSendanShikiMain"
        Me.txtRaltaniaHasseiSendanShikiMain.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtRaltaniaHasseiSendanShikiMain.Text = "     = ―――――――――――― ="
        Me.txtRaltaniaHasseiSendanShikiMain.Top = 19.27952!
        Me.txtRaltaniaHasseiSendanShikiMain.Width = 2.425!
        '
        'txtRaltaniaHasseiSendanShikiMainBunshi
        '
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.CanGrow = False
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Height = 0.2362205!
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Left = 1.243602!
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Name = "txtRaltaniaHasseiSendanShikiMainBunshi"
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Text = "@@ × 2"
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Top = 19.13374!
        Me.txtRaltaniaHasseiSendanShikiMainBunshi.Width = 1.8!
        '
        'txtRaltaniaHasseiSendanShikiMainBunbo
        '
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.CanGrow = False
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Height = 0.2362205!
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Left = 1.243602!
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Name = "txtRaltaniaHasseiSendanShikiMainBunbo"
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Text = "π × @.@@² × @ × 10"
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Top = 19.39662!
        Me.txtRaltaniaHasseiSendanShikiMainBunbo.Width = 1.8!
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = False
        Me.TextBox60.Height = 0.2362205!
        Me.TextBox60.Left = 4.2!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox60.Text = "T・2"
        Me.TextBox60.Top = 18.49835!
        Me.TextBox60.Width = 1.11!
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Height = 0.2362205!
        Me.TextBox63.Left = 4.2!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox63.Text = "π・C²・N・10"
        Me.TextBox63.Top = 18.75541!
        Me.TextBox63.Width = 1.11!
        '
        'txtDeltamTeigiBekijyou3
        '
        Me.txtDeltamTeigiBekijyou3.CanGrow = False
        Me.txtDeltamTeigiBekijyou3.Height = 0.125!
        Me.txtDeltamTeigiBekijyou3.Left = 4.03!
        Me.txtDeltamTeigiBekijyou3.Name = "txtDeltamTeigiBekijyou3"
        Me.txtDeltamTeigiBekijyou3.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltamTeigiBekijyou3.Text = "6"
        Me.txtDeltamTeigiBekijyou3.Top = 15.8!
        Me.txtDeltamTeigiBekijyou3.Width = 0.1354167!
        '
        'txtDeltamTeigiBekijyou4
        '
        Me.txtDeltamTeigiBekijyou4.CanGrow = False
        Me.txtDeltamTeigiBekijyou4.Height = 0.125!
        Me.txtDeltamTeigiBekijyou4.Left = 5.31!
        Me.txtDeltamTeigiBekijyou4.Name = "txtDeltamTeigiBekijyou4"
        Me.txtDeltamTeigiBekijyou4.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltamTeigiBekijyou4.Text = "4"
        Me.txtDeltamTeigiBekijyou4.Top = 15.8!
        Me.txtDeltamTeigiBekijyou4.Width = 0.1354167!
        '
        'txtDeltamTeigiBekijyou1
        '
        Me.txtDeltamTeigiBekijyou1.CanGrow = False
        Me.txtDeltamTeigiBekijyou1.Height = 0.125!
        Me.txtDeltamTeigiBekijyou1.Left = 1.96!
        Me.txtDeltamTeigiBekijyou1.Name = "txtDeltamTeigiBekijyou1"
        Me.txtDeltamTeigiBekijyou1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltamTeigiBekijyou1.Text = "2"
        Me.txtDeltamTeigiBekijyou1.Top = 15.59!
        Me.txtDeltamTeigiBekijyou1.Width = 0.1354167!
        '
        'txtDeltamTeigiBekijyou2
        '
        Me.txtDeltamTeigiBekijyou2.CanGrow = False
        Me.txtDeltamTeigiBekijyou2.Height = 0.125!
        Me.txtDeltamTeigiBekijyou2.Left = 2.78!
        Me.txtDeltamTeigiBekijyou2.Name = "txtDeltamTeigiBekijyou2"
        Me.txtDeltamTeigiBekijyou2.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltamTeigiBekijyou2.Text = "2"
        Me.txtDeltamTeigiBekijyou2.Top = 15.59!
        Me.txtDeltamTeigiBekijyou2.Width = 0.1354167!
        '
        'txtDeltasTeigiBekijyou1
        '
        Me.txtDeltasTeigiBekijyou1.CanGrow = False
        Me.txtDeltasTeigiBekijyou1.Height = 0.125!
        Me.txtDeltasTeigiBekijyou1.Left = 2.36!
        Me.txtDeltasTeigiBekijyou1.Name = "txtDeltasTeigiBekijyou1"
        Me.txtDeltasTeigiBekijyou1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasTeigiBekijyou1.Text = "3"
        Me.txtDeltasTeigiBekijyou1.Top = 18.52!
        Me.txtDeltasTeigiBekijyou1.Visible = False
        Me.txtDeltasTeigiBekijyou1.Width = 0.1354167!
        '
        'txtDeltasTeigiBekijyou3
        '
        Me.txtDeltasTeigiBekijyou3.CanGrow = False
        Me.txtDeltasTeigiBekijyou3.Height = 0.125!
        Me.txtDeltasTeigiBekijyou3.Left = 5.18!
        Me.txtDeltasTeigiBekijyou3.Name = "txtDeltasTeigiBekijyou3"
        Me.txtDeltasTeigiBekijyou3.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasTeigiBekijyou3.Text = "4"
        Me.txtDeltasTeigiBekijyou3.Top = 18.74!
        Me.txtDeltasTeigiBekijyou3.Width = 0.1354167!
        '
        'txtDeltamBekijyou1
        '
        Me.txtDeltamBekijyou1.CanGrow = False
        Me.txtDeltamBekijyou1.Height = 0.125!
        Me.txtDeltamBekijyou1.Left = 3.02!
        Me.txtDeltamBekijyou1.Name = "txtDeltamBekijyou1"
        Me.txtDeltamBekijyou1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltamBekijyou1.Text = "4"
        Me.txtDeltamBekijyou1.Top = 16.29!
        Me.txtDeltamBekijyou1.Width = 0.1354167!
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = False
        Me.TextBox43.Height = 0.125!
        Me.TextBox43.Left = 3.083!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox43.Text = "4"
        Me.TextBox43.Top = 17.625!
        Me.TextBox43.Width = 0.1354167!
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = False
        Me.TextBox50.Height = 0.125!
        Me.TextBox50.Left = 5.307292!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.TextBox50.Text = "4"
        Me.TextBox50.Top = 17.625!
        Me.TextBox50.Width = 0.1354167!
        '
        'txtDeltasBekijyou1
        '
        Me.txtDeltasBekijyou1.CanGrow = False
        Me.txtDeltasBekijyou1.Height = 0.125!
        Me.txtDeltasBekijyou1.Left = 2.91!
        Me.txtDeltasBekijyou1.Name = "txtDeltasBekijyou1"
        Me.txtDeltasBekijyou1.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasBekijyou1.Text = "4"
        Me.txtDeltasBekijyou1.Top = 19.38!
        Me.txtDeltasBekijyou1.Width = 0.1354167!
        '
        'txtDeltasTeigiBekijyou2
        '
        Me.txtDeltasTeigiBekijyou2.CanGrow = False
        Me.txtDeltasTeigiBekijyou2.Height = 0.125!
        Me.txtDeltasTeigiBekijyou2.Left = 4.02!
        Me.txtDeltasTeigiBekijyou2.Name = "txtDeltasTeigiBekijyou2"
        Me.txtDeltasTeigiBekijyou2.Style = "text-align: left; font-size: 6pt; vertical-align: bottom; "
        Me.txtDeltasTeigiBekijyou2.Text = "4"
        Me.txtDeltasTeigiBekijyou2.Top = 18.81!
        Me.txtDeltasTeigiBekijyou2.Width = 0.1354167!
        '
        'txtNeedMakikinBunshi
        '
        Me.txtNeedMakikinBunshi.CanGrow = False
        Me.txtNeedMakikinBunshi.Height = 0.2362205!
        Me.txtNeedMakikinBunshi.Left = 2.351239!
        Me.txtNeedMakikinBunshi.Name = "txtNeedMakikinBunshi"
        Me.txtNeedMakikinBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtNeedMakikinBunshi.Text = "@@"
        Me.txtNeedMakikinBunshi.Top = 21.37682!
        Me.txtNeedMakikinBunshi.Width = 1.810982!
        '
        'txtNeedMakikinBunbo
        '
        Me.txtNeedMakikinBunbo.CanGrow = False
        Me.txtNeedMakikinBunbo.Height = 0.2362205!
        Me.txtNeedMakikinBunbo.Left = 2.351239!
        Me.txtNeedMakikinBunbo.Name = "txtNeedMakikinBunbo"
        Me.txtNeedMakikinBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10²"
        Me.txtNeedMakikinBunbo.Top = 21.64429!
        Me.txtNeedMakikinBunbo.Width = 1.810982!
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = False
        Me.TextBox41.Height = 0.2362205!
        Me.TextBox41.Left = 0.6811025!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox41.Text = "sfd = ――― = ―――――――― ="
        Me.TextBox41.Top = 23.87245!
        Me.TextBox41.Width = 2.406!
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = False
        Me.TextBox48.Height = 0.1641048!
        Me.TextBox48.Left = 1.173358!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox48.Text = "T"
        Me.TextBox48.Top = 24.01!
        Me.TextBox48.Width = 0.2812016!
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = False
        Me.TextBox53.Height = 0.2362205!
        Me.TextBox53.Left = 1.173358!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox53.Text = "Td"
        Me.TextBox53.Top = 23.74!
        Me.TextBox53.Width = 0.2812016!
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = False
        Me.TextBox64.Height = 0.1641048!
        Me.TextBox64.Left = 1.173358!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox64.Text = "nd"
        Me.TextBox64.Top = 24.18!
        Me.TextBox64.Width = 0.2812016!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.180568!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 24.17!
        Me.Line3.Width = 0.277246!
        Me.Line3.X1 = 1.180568!
        Me.Line3.X2 = 1.457814!
        Me.Line3.Y1 = 24.17!
        Me.Line3.Y2 = 24.17!
        '
        'txtSfdShikiSubBunshi
        '
        Me.txtSfdShikiSubBunshi.CanGrow = False
        Me.txtSfdShikiSubBunshi.Height = 0.1641048!
        Me.txtSfdShikiSubBunshi.Left = 2.027525!
        Me.txtSfdShikiSubBunshi.Name = "txtSfdShikiSubBunshi"
        Me.txtSfdShikiSubBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSfdShikiSubBunshi.Text = "@"
        Me.txtSfdShikiSubBunshi.Top = 24.01!
        Me.txtSfdShikiSubBunshi.Width = 0.5246388!
        '
        'txtSfdShikiSubBunbo
        '
        Me.txtSfdShikiSubBunbo.CanGrow = False
        Me.txtSfdShikiSubBunbo.Height = 0.1641048!
        Me.txtSfdShikiSubBunbo.Left = 2.027525!
        Me.txtSfdShikiSubBunbo.Name = "txtSfdShikiSubBunbo"
        Me.txtSfdShikiSubBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSfdShikiSubBunbo.Text = "@"
        Me.txtSfdShikiSubBunbo.Top = 24.18!
        Me.txtSfdShikiSubBunbo.Width = 0.5246388!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 2.034735!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 24.17!
        Me.Line4.Width = 0.520684!
        Me.Line4.X1 = 2.034735!
        Me.Line4.X2 = 2.555419!
        Me.Line4.Y1 = 24.17!
        Me.Line4.Y2 = 24.17!
        '
        'txtSfdShikiBunbo
        '
        Me.txtSfdShikiBunbo.CanGrow = False
        Me.txtSfdShikiBunbo.Height = 0.2362205!
        Me.txtSfdShikiBunbo.Left = 1.735858!
        Me.txtSfdShikiBunbo.Name = "txtSfdShikiBunbo"
        Me.txtSfdShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtSfdShikiBunbo.Text = "@"
        Me.txtSfdShikiBunbo.Top = 23.74!
        Me.txtSfdShikiBunbo.Width = 1.105492!
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = False
        Me.TextBox65.Height = 0.2362205!
        Me.TextBox65.Left = 2.930774!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox65.Text = "（図-1 参照）"
        Me.TextBox65.Top = 3.228346!
        Me.TextBox65.Width = 0.9789206!
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = False
        Me.TextBox66.Height = 0.2362205!
        Me.TextBox66.Left = 2.930774!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox66.Text = "（図-1 参照）"
        Me.TextBox66.Top = 4.330709!
        Me.TextBox66.Width = 0.9789206!
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = False
        Me.TextBox67.Height = 0.2362205!
        Me.TextBox67.Left = 2.930774!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox67.Text = "（図-1 参照）"
        Me.TextBox67.Top = 5.19685!
        Me.TextBox67.Width = 0.9789206!
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Height = 0.2362205!
        Me.TextBox68.Left = 3.368274!
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox68.Text = "（図-1）"
        Me.TextBox68.Top = 7.372!
        Me.TextBox68.Width = 0.6976706!
        '
        'txtPsShiki2
        '
        Me.txtPsShiki2.CanGrow = False
        Me.txtPsShiki2.Height = 0.2362205!
        Me.txtPsShiki2.Left = 4.041667!
        Me.txtPsShiki2.Name = "txtPsShiki2"
        Me.txtPsShiki2.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtPsShiki2.Text = "+ ―― × @@2² × tan²(@@6) }"
        Me.txtPsShiki2.Top = 11.66538!
        Me.txtPsShiki2.Width = 2.934629!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Height = 0.2952756!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.833917!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.05063259!
        Me.txtPageNo.Width = 1.099702!
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
    End Sub

End Class
