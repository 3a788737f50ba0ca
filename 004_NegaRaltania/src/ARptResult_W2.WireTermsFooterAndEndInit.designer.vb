Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptResult_W2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart6()
        Me.txtNeedMakikinBunshi.Border.TopStyle = BorderLineStyle.None
        Me.txtNeedMakikinBunshi.CanGrow = false
        Me.txtNeedMakikinBunshi.Height = 0.2362202!
        Me.txtNeedMakikinBunshi.Left = 2.351239!
        Me.txtNeedMakikinBunshi.Name = "txtNeedMakikinBunshi"
        Me.txtNeedMakikinBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtNeedMakikinBunshi.Text = "@@"
        Me.txtNeedMakikinBunshi.Top = 21.40717!
        Me.txtNeedMakikinBunshi.Width = 1.810982!
        Me.txtNeedMakikinBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunbo.Border.BottomStyle = BorderLineStyle.None
        Me.txtNeedMakikinBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunbo.Border.LeftStyle = BorderLineStyle.None
        Me.txtNeedMakikinBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunbo.Border.RightStyle = BorderLineStyle.None
        Me.txtNeedMakikinBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtNeedMakikinBunbo.Border.TopStyle = BorderLineStyle.None
        Me.txtNeedMakikinBunbo.CanGrow = false
        Me.txtNeedMakikinBunbo.Height = 0.2362202!
        Me.txtNeedMakikinBunbo.Left = 2.351239!
        Me.txtNeedMakikinBunbo.Name = "txtNeedMakikinBunbo"
        Me.txtNeedMakikinBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtNeedMakikinBunbo.Text = "@1 × @2 × @3 × 10²"
        Me.txtNeedMakikinBunbo.Top = 21.67464!
        Me.txtNeedMakikinBunbo.Width = 1.810982!
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.BottomStyle = BorderLineStyle.None
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.LeftStyle = BorderLineStyle.None
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.RightStyle = BorderLineStyle.None
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtDaitsukeWireHasseiAnzenritsu.Border.TopStyle = BorderLineStyle.None
        Me.txtDaitsukeWireHasseiAnzenritsu.CanGrow = false
        Me.txtDaitsukeWireHasseiAnzenritsu.Height = 0.2362204!
        Me.txtDaitsukeWireHasseiAnzenritsu.Left = 3.114742!
        Me.txtDaitsukeWireHasseiAnzenritsu.Name = "txtDaitsukeWireHasseiAnzenritsu"
        Me.txtDaitsukeWireHasseiAnzenritsu.Style = "white-space: nowrap; vertical-align: middle; "
        Me.txtDaitsukeWireHasseiAnzenritsu.Text = "@@"
        Me.txtDaitsukeWireHasseiAnzenritsu.Top = 23.84222!
        Me.txtDaitsukeWireHasseiAnzenritsu.Width = 3.817948!
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox52.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox52.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox52.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox52.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox52.Border.RightStyle = BorderLineStyle.None
        Me.TextBox52.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox52.Border.TopStyle = BorderLineStyle.None
        Me.TextBox52.CanGrow = false
        Me.TextBox52.Height = 0.2362204!
        Me.TextBox52.Left = 0.6811025!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "white-space: nowrap; vertical-align: middle; "
        Me.TextBox52.Text = "sfd = ――― = ―――――――― ="
        Me.TextBox52.Top = 23.84222!
        Me.TextBox52.Width = 2.433639!
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox53.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox53.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox53.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox53.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox53.Border.RightStyle = BorderLineStyle.None
        Me.TextBox53.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox53.Border.TopStyle = BorderLineStyle.None
        Me.TextBox53.CanGrow = false
        Me.TextBox53.Height = 0.2362202!
        Me.TextBox53.Left = 1.173358!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.TextBox53.Text = "Td"
        Me.TextBox53.Top = 23.71118!
        Me.TextBox53.Width = 0.2812016!
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox54.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox54.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox54.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox54.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox54.Border.RightStyle = BorderLineStyle.None
        Me.TextBox54.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox54.Border.TopStyle = BorderLineStyle.None
        Me.TextBox54.CanGrow = false
        Me.TextBox54.Height = 0.1641048!
        Me.TextBox54.Left = 1.173358!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox54.Text = " T'"
        Me.TextBox54.Top = 23.95702!
        Me.TextBox54.Width = 0.2812016!
        Me.TextBox64.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox64.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox64.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox64.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox64.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox64.Border.RightStyle = BorderLineStyle.None
        Me.TextBox64.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox64.Border.TopStyle = BorderLineStyle.None
        Me.TextBox64.CanGrow = false
        Me.TextBox64.Height = 0.1641048!
        Me.TextBox64.Left = 1.173358!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.TextBox64.Text = "nd"
        Me.TextBox64.Top = 24.14724!
        Me.TextBox64.Width = 0.2812016!
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = BorderLineStyle.None
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.180568!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 24.13609!
        Me.Line3.Width = 0.277246!
        Me.Line3.X1 = 1.180568!
        Me.Line3.X2 = 1.457814!
        Me.Line3.Y1 = 24.13609!
        Me.Line3.Y2 = 24.13609!
        Me.txtSfdShikiSubBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunshi.Border.BottomStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunshi.Border.LeftStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunshi.Border.RightStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunshi.Border.TopStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunshi.CanGrow = false
        Me.txtSfdShikiSubBunshi.Height = 0.1641048!
        Me.txtSfdShikiSubBunshi.Left = 2.027525!
        Me.txtSfdShikiSubBunshi.Name = "txtSfdShikiSubBunshi"
        Me.txtSfdShikiSubBunshi.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSfdShikiSubBunshi.Text = "@"
        Me.txtSfdShikiSubBunshi.Top = 23.95509!
        Me.txtSfdShikiSubBunshi.Width = 0.5246388!
        Me.txtSfdShikiSubBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunbo.Border.BottomStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunbo.Border.LeftStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunbo.Border.RightStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfdShikiSubBunbo.Border.TopStyle = BorderLineStyle.None
        Me.txtSfdShikiSubBunbo.CanGrow = false
        Me.txtSfdShikiSubBunbo.Height = 0.1641048!
        Me.txtSfdShikiSubBunbo.Left = 2.027525!
        Me.txtSfdShikiSubBunbo.Name = "txtSfdShikiSubBunbo"
        Me.txtSfdShikiSubBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: top; "
        Me.txtSfdShikiSubBunbo.Text = "@"
        Me.txtSfdShikiSubBunbo.Top = 24.14532!
        Me.txtSfdShikiSubBunbo.Width = 0.5246388!
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = BorderLineStyle.None
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = BorderLineStyle.None
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = BorderLineStyle.None
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = BorderLineStyle.None
        Me.Line4.Height = 0.003210068!
        Me.Line4.Left = 2.034735!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 24.13417!
        Me.Line4.Width = 0.520684!
        Me.Line4.X1 = 2.034735!
        Me.Line4.X2 = 2.555419!
        Me.Line4.Y1 = 24.13417!
        Me.Line4.Y2 = 24.13738!
        Me.txtSfdShikiBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfdShikiBunbo.Border.BottomStyle = BorderLineStyle.None
        Me.txtSfdShikiBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfdShikiBunbo.Border.LeftStyle = BorderLineStyle.None
        Me.txtSfdShikiBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfdShikiBunbo.Border.RightStyle = BorderLineStyle.None
        Me.txtSfdShikiBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfdShikiBunbo.Border.TopStyle = BorderLineStyle.None
        Me.txtSfdShikiBunbo.CanGrow = false
        Me.txtSfdShikiBunbo.Height = 0.2362202!
        Me.txtSfdShikiBunbo.Left = 1.735858!
        Me.txtSfdShikiBunbo.Name = "txtSfdShikiBunbo"
        Me.txtSfdShikiBunbo.Style = "text-align: center; white-space: nowrap; vertical-align: bottom; "
        Me.txtSfdShikiBunbo.Text = "@"
        Me.txtSfdShikiBunbo.Top = 23.70925!
        Me.txtSfdShikiBunbo.Width = 1.105492!
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox29.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox29.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox29.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox29.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox29.Border.RightStyle = BorderLineStyle.None
        Me.TextBox29.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox29.Border.TopStyle = BorderLineStyle.None
        Me.TextBox29.CanGrow = false
        Me.TextBox29.Height = 0.2362205!
        Me.TextBox29.Left = 2.930774!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "vertical-align: middle; "
        Me.TextBox29.Text = "（図-1 参照）"
        Me.TextBox29.Top = 3.228346!
        Me.TextBox29.Width = 0.9789206!
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = BorderLineStyle.None
        Me.TextBox47.CanGrow = false
        Me.TextBox47.Height = 0.2362205!
        Me.TextBox47.Left = 2.930774!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "vertical-align: middle; "
        Me.TextBox47.Text = "（図-1 参照）"
        Me.TextBox47.Top = 4.330709!
        Me.TextBox47.Width = 0.9789206!
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox48.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox48.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox48.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox48.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox48.Border.RightStyle = BorderLineStyle.None
        Me.TextBox48.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox48.Border.TopStyle = BorderLineStyle.None
        Me.TextBox48.CanGrow = false
        Me.TextBox48.Height = 0.2362205!
        Me.TextBox48.Left = 2.930774!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "vertical-align: middle; "
        Me.TextBox48.Text = "（図-1 参照）"
        Me.TextBox48.Top = 5.6656!
        Me.TextBox48.Width = 0.9789206!
        Me.TextBox49.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox49.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox49.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox49.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox49.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox49.Border.RightStyle = BorderLineStyle.None
        Me.TextBox49.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox49.Border.TopStyle = BorderLineStyle.None
        Me.TextBox49.CanGrow = false
        Me.TextBox49.Height = 0.2362205!
        Me.TextBox49.Left = 3.368274!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "vertical-align: middle; "
        Me.TextBox49.Text = "（図-1）"
        Me.TextBox49.Top = 7.705986!
        Me.TextBox49.Width = 0.6976706!
        Me.PageFooter.CanGrow = false
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
        Me.PageFooter.Height = 0.2952756!
        Me.PageFooter.Name = "PageFooter"
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = BorderLineStyle.None
        Me.txtPageNo.CanGrow = false
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.833917!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.05063259!
        Me.txtPageNo.Width = 1.099702!
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = BorderLineStyle.None
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = BorderLineStyle.None
        Me.TextBox134.CanGrow = false
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.531824!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0506326!
        Me.TextBox134.Width = 1.099702!
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = BorderLineStyle.None
        Me.TextBox136.CanGrow = false
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 3.640455!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0506326!
        Me.TextBox136.Width = 0.1994043!
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.480315!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col"& _ 
                        "or: Black; font-family: ""ＭＳ 明朝""; vertical-align: top; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 128; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 128; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("ddo-char-set: 204; text-align: center; vertical-align: middle; ", "Center", "Normal"))
        CType(Me.txtDateTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltasBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTitle1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTitle2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChusyaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picFront,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picSide,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPsShikiMain,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaKajyuu_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaHikiageTairyokuResult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltamTeigiBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltamTeigiBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHasseiMageOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaMageOuryokudoResult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouSendanOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltasTeigiBunbo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHasseiSendanOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaSendanOuryokudoResult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox80,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouShiatsuOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWireMakitsukeKinKentouResult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox92,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShiyouWireRope,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeWireHitsuyouAnzenritsu_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeWireKentouResult,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeSouteiKajyuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeSetsudanKajyuu_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeWireHonsuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox113,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox114,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox116,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox117,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox118,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTaniJyuuryou,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTaniJyuuryou2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageYuukoukakudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageYuukoukakudo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouMage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouSendan,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouShiatsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaTyokkei,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaNagasa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWireToritsukeKakudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaZenkajyuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaZenkajyuu2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaHonsuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNegaHukasa,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHitsuyouAnzenritsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeWireHitsuyouanzenritsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaSyubetsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouMage2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouSendan2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaKyoyouShiatsu2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHitsuyouAnzenritsu_2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWireToritsukeIchi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWireToritsuketenKajyuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWireToritsuketenKajyuu2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWeKansan,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWeKansan1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPsShiki2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPsShiki1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHasseiAnzenritsuShikiMain,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHasseiAnzenritsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmenKeisuuShikiMain,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmenKeisuu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmenKeisuuShikiBunshi1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKyoyouMageOuryokudo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltamBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltamBunbo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmensekiShikiMain,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmenseki,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtRaltaniaDanmensekiShikiMainBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltasTeigiBekijyou1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltasBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDeltasTeigiBekijyou2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNeedMakikinTeigiBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtHitsuyouMakitsukeKin,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNeedMakikinBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNeedMakikinBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDaitsukeWireHasseiAnzenritsu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSfdShikiSubBunshi,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSfdShikiSubBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSfdShikiBunbo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPageNo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox134,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox136,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    
End Class
