Partial Public Class ARptResult_W1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TextBox134
        '
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.531824!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0506326!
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
        Me.TextBox136.Left = 3.640455!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0506326!
        Me.TextBox136.Width = 0.1994043!
        '
        'ARptResult_W1
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: ""ＭＳ 明朝""; vertical-align: top; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 128; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 128; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("ddo-char-set: 204; text-align: center; vertical-align: middle; ", "Center", "Normal"))
        CType(Me.txtDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPsShiki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChusyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPsShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaKajyuu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHasseiAnzenritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaHikiageTairyokuResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmenKeisuuShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmenKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoyouMageOuryokudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunbo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseimageTeigiBunbo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasseiMageOuryokudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaMageOuryokudoResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmensekiShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoyouSendanOuryokudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasseiSendanOuryokudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaSendanOuryokudoResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoyouShiatsuOuryokudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedMakikinTeigiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyouMakitsukeKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWireMakitsukeKinKentouResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiyouWireRope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeWireHitsuyouAnzenritsu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeWireHasseiAnzenritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeWireKentouResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeSouteiKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeSetsudanKajyuu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitukeWireHonsuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaniJyuuryou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaniJyuuryou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageYuukoukakudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageYuukoukakudo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouMage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouSendan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouShiatsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaTyokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaNagasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWireToritsukeKakudo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaKajyuu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaHonsuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNegaHukasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHitsuyouAnzenritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaitsukeWireHitsuyouanzenritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaSyubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouMage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouSendan2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaKyoyouShiatsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHitsuyouAnzenritsu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPsShiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeKansan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeKansan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikiageHasseiAnzenritsuShikiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmenKeisuuShikiBunshi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiMageShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiMageShikiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiMageShikiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaDanmensekiShikiMainBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasTeigiBunbo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasTeigiBunbo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMainBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaltaniaHasseiSendanShikiMainBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltamTeigiBekijyou3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltamTeigiBekijyou4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltamTeigiBekijyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltamTeigiBekijyou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasTeigiBekijyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasTeigiBekijyou3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltamBekijyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasBekijyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltasTeigiBekijyou2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedMakikinBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeedMakikinBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfdShikiSubBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfdShikiSubBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfdShikiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
