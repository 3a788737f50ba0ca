Imports System.IO
Imports System.Linq

''' <summary>
''' コンクリートブロック (concrete block): FrmKisakuMenu opened as the main menu opens it → コンクリートブロック →
''' DblSakuCal.FrmConInput, 計算 → ModConcreteKeisan → FrmCalResult → 印刷 → FrmConActRpt (anchorage.md §6.1).
''' </summary>
Public Class ConcreteBlockTests

    ''' <summary>The texts of FrmCalResult's labels (CGS view under "CGS:") and whether 印刷 was enabled.</summary>
    Private ReadOnly Shown As New Dictionary(Of String, String)
    Private PrintEnabled As Boolean

    ''' <summary>
    ''' The §6.1 SI sample with anchors: uplift SF 63.5, horizontal SF 164.25, σt 1.27, σs 2.55 N/mm², ℓt shown as 2 cm,
    ''' all OK; the same case shown in CGS agrees (SF 63.4, 164.23, σt 13 kgf/cm²).
    ''' </summary>
    <Fact>
    Public Sub SiSampleCalculates()
        Calculate(Sub(f) Fill(f, "10", True))
        Assert.Equal({"27.10", "6.00", "76.74", "6.43", "63.5", "OK", "164.25", "OK", "6.2", "1.27", "2.55", "2"},
                     {"lblIn_Ve", "lblIn_Vc", "lblEn_G", "lblIn_Tsin", "lblIn_SF", "lblIn_Handan", "lblSui_SF", "lblSui_Handan",
                      "lblWiresfd", "lblWireσt", "lblWireσs", "lblWirelt"}.Select(Function(n) Shown(n).Trim()))
        Assert.Equal({"63.4", "164.23", "13", "26", "2"},
                     {"lblIn_SF", "lblSui_SF", "lblWireσt", "lblWireσs", "lblWirelt"}.Select(Function(n) Shown("CGS:" & n).Trim()))
        Assert.True(PrintEnabled)
    End Sub

    ''' <summary>FrmCalResult keeps its designed size under Mono's fonts, so its 12-px labels draw their figures.</summary>
    <Fact>
    Public Sub ResultKeepsDesignedSize()
        Dim size As Size
        Calculate(Sub(f) Fill(f, "10", True), Sub(f)
                                                  If TypeOf f Is DblSakuCal.FrmCalResult Then size = f.ClientSize : f.Close() Else Modals.Press(f)
                                              End Sub)
        Assert.Equal(New Size(799, 616), size)
    End Sub

    ''' <summary>T = 500 kN lifts the block: the uplift check is NOT OK (SF 1.3 &lt; 2.0) and 印刷 is disabled.</summary>
    <Fact>
    Public Sub OverloadIsNotOk()
        Calculate(Sub(f) Fill(f, "500", False))
        Assert.Equal({"1.3", "<", "NOT OK"}, {"lblIn_SF", "lblIn_Fugou", "lblIn_Handan"}.Select(Function(n) Shown(n).Trim()))
        Assert.False(PrintEnabled)
    End Sub

    ''' <summary>With no 台付ワイヤ chosen, 計算 names the field and no result window opens.</summary>
    <Fact>
    Public Sub MissingWireGetsMessage()
        Calculate(Sub(f)
                      Fill(f, "10", False)
                      CType(Find(f, "cmbWire"), ComboBox).SelectedIndex = -1
                  End Sub)
        Assert.Contains("入力チェック|「台付ワイヤ」が選択されていません。", Modals.Said)
        Assert.Empty(Shown)
    End Sub

    ''' <summary>
    ''' A lone "." in 寸法 t while h1 holds a value, and in the unit calculator (ツール→単位変換電卓), is answered with a
    ''' message, not an error.
    ''' </summary>
    <Fact>
    Public Sub LoneDecimalPointBreaksNothing()
        Dim failed As Exception = Nothing
        Modals.Said.Clear()
        Open(Sub(f)
                 Try
                     Fill(f, "10", False)
                     Find(f, "txtSunT").Text = "."
                     Dim d As New DblSakuCal.dlgDentaku
                     d.Show(f)
                     Find(d, "txt1").Text = "."
                     CType(Find(d, "OK_Button"), Button).PerformClick()
                     d.Close()
                 Catch ex As Exception
                     failed = ex
                 End Try
             End Sub, AddressOf Modals.Press)
        Assert.Null(failed)
        Assert.Contains(Modals.Said, Function(s) s.EndsWith("|数値を入力してください。"))
    End Sub

    ''' <summary>
    ''' 印刷 → 注釈 → FrmConActRpt: with anchors the report has two pages (ActReptCon_02 and _04) and saves as a PDF.
    ''' </summary>
    <Fact>
    Public Sub ReportHasTwoPagesAndSavesPdf()
        Dim pdf As String = Path.Combine(Path.GetTempPath(), "concrete-block-test.pdf")
        File.Delete(pdf)
        Calculate(Sub(f) Fill(f, "10", True), Sub(f)
                                                  If TypeOf f Is DblSakuCal.FrmCalResult Then
                                                      f.BeginInvoke(New MethodInvoker(Sub() CType(Find(f, "btnNext"), Button).PerformClick()))
                                                  ElseIf TypeOf f Is DblSakuCal.dlgConTyuusyaku Then
                                                      Find(f, "txtTyuusyaku").Text = "試験"
                                                      f.BeginInvoke(New MethodInvoker(Sub() CType(Find(f, "OK_Button"), Button).PerformClick()))
                                                  ElseIf TypeOf f Is DblSakuCal.FrmConActRpt Then
                                                      Dim v = CType(Find(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                                      Call New DataDynamics.ActiveReports.Export.Pdf.PdfExport().Export(v.Document, pdf)
                                                      f.Close()
                                                      Application.OpenForms.OfType(Of DblSakuCal.FrmCalResult)().First().Close()
                                                  Else
                                                      Modals.Press(f)
                                                  End If
                                              End Sub)
        Assert.Contains("/Count 2 ", File.ReadAllText(pdf))
    End Sub

    ''' <summary>
    ''' 基礎に加わる荷重 T 参照 in CGS: a saved design with Tsmax 2500, Tomax 800, Tmmax 600 kgf hands
    ''' T = Tsmax + 2·Tomax + Tmmax = 4.70 tf to 基礎に加わる荷重 T; an unreadable file is listed without values.
    ''' </summary>
    <Fact>
    Public Sub TReferenceHandsTensionToInput()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "concrete-block-designs")
        Directory.CreateDirectory(folder)
        Dim ds As New DataSet
        ds.Tables.Add("索道名").Columns.Add("索道名")
        ds.Tables("索道名").Rows.Add("試験索道")
        Dim r As DataTable = ds.Tables.Add("ワイヤ検討結果")
        For Each c In {"HSAKUTMAX", "TSMAX1", "TNMAX"}
            r.Columns.Add(c, GetType(Decimal))
        Next
        r.Rows.Add(2500D, 800D, 600D)
        r.Rows.Add(24.5D, 7.8D, 5.9D)
        For Each n In {"径間データ", "検討径間データ", "入力ワイヤデータ", "設計条件データ"}
            ds.Tables.Add(n)
        Next
        DblSakuCal.ModKansuu.DataFileSave(ds, Path.Combine(folder, "a.dat"))
        File.WriteAllText(Path.Combine(folder, "b.dat"), "not a design")
        Dim t As String = "", broken As Object() = Nothing
        Open(Sub(f)
                 If Not CType(Find(f, "rdoKgf"), RadioButton).Checked Then CType(Find(f, "rdoKgf"), RadioButton).PerformClick()
                 ' as ヘルプ→基礎に加わる荷重 T 参照 does once the folder is chosen
                 Dim count As Integer
                 Dim sansyo As New DblSakuCal.FrmConSansyo
                 Dim files As String() = sansyo.GetInsideFolderFilePass(folder, count)
                 sansyo.SakudouNameShow(files, count)
                 sansyo.TaniServe(True)
                 sansyo.Show(f)
                 Dim grid = CType(Find(sansyo, "fileView"), DataGridView)
                 grid.CurrentCell = grid.Rows(0).Cells(0)
                 CType(Find(sansyo, "btnSansyo"), Button).PerformClick()
                 t = Find(f, "txtT").Text
                 grid.CurrentCell = grid.Rows(1).Cells(0)
                 broken = {Find(sansyo, "lblKaju").Text, Find(sansyo, "btnSansyo").Enabled}
                 sansyo.Close()
             End Sub, AddressOf Modals.Press)
        Assert.Equal("4.70", t)
        Assert.Equal({"", False}, broken)
    End Sub

    ''' <summary>
    ''' Opens FrmKisakuMenu with an owner, as the main menu does, presses コンクリートブロック and runs drive on
    ''' FrmConInput, then leaves it by <<前へ; the other windows get answer.
    ''' </summary>
    Private Sub Open(ByVal drive As Action(Of Form), ByVal answer As Action(Of Form))
        Directory.CreateDirectory(DblSakuCal.ClsDB.PLCDataDirPath)
        File.Copy("./backup/Wire.mdb", DblSakuCal.ClsDB.WireMdbPath, True)
        LogAnchorTests.FromKisakuMenu(Of DblSakuCal.FrmConInput)("btnCon", Sub(f)
                                                                          drive(f)
                                                                          Click(f, "btnMenu")
                                                                      End Sub, answer)
    End Sub

    ''' <summary>Fills FrmConInput through fill and presses 計算; FrmCalResult's labels are kept, in both unit views.</summary>
    Private Sub Calculate(ByVal fill As Action(Of Form), Optional ByVal answer As Action(Of Form) = Nothing)
        Shown.Clear()
        Modals.Said.Clear()
        Open(Sub(f)
                 fill(f)
                 CType(Find(f, "btnNext"), Button).PerformClick()
             End Sub,
             Sub(f)
                 If TypeOf f Is DblSakuCal.FrmCalResult AndAlso Shown.Count = 0 Then
                     For Each l In Modals.All(f).OfType(Of Label)()
                         Shown(l.Name) = l.Text
                     Next
                     PrintEnabled = Find(f, "btnNext").Enabled
                     CType(Find(f, "rdoKgf"), RadioButton).PerformClick()
                     For Each l In Modals.All(f).OfType(Of Label)()
                         Shown("CGS:" & l.Name) = l.Text
                     Next
                     CType(Find(f, "rdoKn"), RadioButton).PerformClick()
                 End If
                 If answer IsNot Nothing Then
                     answer(f)
                 ElseIf TypeOf f Is DblSakuCal.FrmCalResult Then
                     f.Close()
                 Else
                     Modals.Press(f)
                 End If
             End Sub)
    End Sub

    ''' <summary>The §6.1 sample in SI units with load t [kN], with or without the anchor check.</summary>
    Private Sub Fill(ByVal f As Form, ByVal t As String, ByVal anka As Boolean)
        If Not CType(Find(f, "rdoKn"), RadioButton).Checked Then CType(Find(f, "rdoKn"), RadioButton).PerformClick()
        CType(Find(f, "cmbWire"), ComboBox).SelectedIndex = 0                   ' [1] 6×19 8mm, Td 31.1 kN
        CType(Find(f, "ChkAnka"), CheckBox).Checked = anka
        For Each v In {"txtγe=1.60", "txtq=589.0", "txtqf=392.0", "txtθ=30", "txtγc=2.30", "txtμ=0.50", "txtT=" & t,
                       "txtα=40", "txtB1=2.00", "txtB2=3.00", "txth1=2.00", "txtSunT=1.00", "txtHw=0.00", "txtWireHonsu=2",
                       "txtF=2.0", "txtFd=4.0"}
            Find(f, v.Split("="c)(0)).Text = v.Split("="c)(1)
        Next
        If anka Then
            For Each v In {"txtd=5.00", "txtAnkaHonsu=2", "txtτ=1.2", "txtσta=167.0", "txtσsa=96.0"}
                Find(f, v.Split("="c)(0)).Text = v.Split("="c)(1)
            Next
        End If
    End Sub

End Class
