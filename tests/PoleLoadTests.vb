Imports System.IO
Imports System.Linq
Imports DblSakuCal
Imports WindowsApplication1

''' <summary>
''' Pole loads (支柱の荷重計算): a saved ropeway design is listed and chosen in FrmShityuSasnsyo, opened as the
''' main menu opens it, and calculated in FrmShityuKaju. The design carries the worked example
''' (wire result rows 0 = CGS, 1 = SI; main rope 16 mm, traverse and hoist ropes 9 mm).
''' </summary>
Public Class PoleLoadTests

    Private Shared ReadOnly RESULT_COLS() As String = {"WS1", "PCHU", "HSCHU", "W1M", "L3", "ARUFA1", "TMAX0", "OTT", "TNMAX", "W23N", "HCHUTMAX", "L5", "HSAKUTMAX", "TSMAX1"}
    Private Shared ReadOnly RESULT_SI() As Double = {2.96, 5.0, 0.04, 0.0098067, 300, 0.1, 18, 3, 2, 0.005884, 30, 150, 20, 3}
    ''' <summary>Ropes (径, 単位重量, 計算断面積, 切断荷重 tf, 切断荷重 kN) of the worked example.</summary>
    Private Shared ReadOnly ROPES()() As Decimal = {New Decimal() {16, 1.0, 100, 16, 157}, New Decimal() {9, 0.3, 30, 8.5, 83.4}, New Decimal() {9, 0.3, 30, 8.5, 83.4}}

    ''' <summary>
    ''' Saves a design file the way the wire study's 登録 writes it (2 spans, 1 clearance point, design
    ''' conditions, the worked example's ropes and result rows), alone in a folder. Returns the folder's design
    ''' files as the main menu lists them.
    ''' </summary>
    Friend Shared Function SaveDesign(ByVal sakuName As String) As String()
        Dim ds As New DataSet
        AddTable(ds, "索道名", {"索道名"}, GetType(String)).Rows.Add(sakuName)
        With AddTable(ds, "径間データ", {"No", "径間長L", "支持点高低差", "仰角α"}, GetType(Decimal)).Rows
            .Add(1D, 250D, 30D, 6.8D)
            .Add(2D, 180D, -10D, -3.2D)
        End With
        AddTable(ds, "検討径間データ", {"KNO", "LS", "HS1", "HS2"}, GetType(Decimal)).Rows.Add(1D, 100D, 5D, 20D)
        Dim wire As DataTable = AddTable(ds, "入力ワイヤデータ", {"No", "種別", "線種", "径", "単位重量", "計算断面積", "切断荷重_CGS", "切断荷重_SI", "弾性係数_CGS", "弾性係数_SI"}, GetType(Decimal))
        wire.Columns("種別").DataType = GetType(String)
        For i As Integer = 0 To 2
            wire.Rows.Add(i + 1, "6×Fi(25)", 1D, ROPES(i)(0), ROPES(i)(1), ROPES(i)(2), ROPES(i)(3), ROPES(i)(4), 10D, 98.07D)
        Next
        Dim joken As DataTable = AddTable(ds, "設計条件データ", {"SyuAnzen", "OukouAnzen", "MakiAnzen", "S", "N", "P1", "P2", "P3", "ht", "h", "L0", "t", "Ar", "Ah", "uv", "v", "η"}, GetType(Decimal))
        For i As Integer = 0 To 1
            joken.Rows.Add(2.7D, 4D, 4D, 0.05D, 2D, 1000D, 300D, 50D, 30D, 20D, 0.5D, 10D, 0.3D, 1D, 30D, 100D, 80D)
        Next
        ' CGS row: forces in kgf (kN × 1000 / 9.80665), weights per metre in kg/m.
        Dim kekka As DataTable = AddTable(ds, "ワイヤ検討結果", RESULT_COLS, GetType(Double))
        Dim cgs As DataRow = kekka.Rows.Add(), si As DataRow = kekka.Rows.Add()
        For i As Integer = 0 To RESULT_COLS.Length - 1
            si(i) = RESULT_SI(i)
            cgs(i) = If({"HSCHU", "L3", "ARUFA1", "L5"}.Contains(RESULT_COLS(i)), RESULT_SI(i), RESULT_SI(i) * 1000 / 9.80665)
        Next

        Dim folder As String = Path.Combine(Path.GetTempPath(), "EndlessT_" & sakuName)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        ModKansuu.DataFileSave(ds, Path.Combine(folder, sakuName & ModKansuu.DATA_FILE_EXT))
        Return ModKansuu.DataFilePaths(folder)
    End Function

    Private Shared Function AddTable(ByVal ds As DataSet, ByVal name As String, ByVal cols() As String, ByVal type As Type) As DataTable
        Dim t As DataTable = ds.Tables.Add(name)
        For Each c As String In cols
            t.Columns.Add(c, type)
        Next
        Return t
    End Function

    ''' <summary>
    ''' Opens FrmShityuSasnsyo on the files as the main menu does, chooses the first file (選択) and runs work on
    ''' FrmShityuKaju, then closes it. Other windows go to answer (by default their first button); an answer
    ''' that opens further windows runs that step through Later.
    ''' </summary>
    Friend Shared Sub OnKaju(ByVal files() As String, ByVal work As Action(Of Form), Optional ByVal answer As Action(Of Form) = Nothing)
        Using owner As New Form, sansyo As New FrmShityuSasnsyo
            Modals.Run(Sub() sansyo.sansyoShowDialog(files, owner),
                       Sub(f)
                           If TypeOf f Is FrmShityuSasnsyo Then
                               Later(f, Sub() Click(f, "btnSansyo"))
                           ElseIf TypeOf f Is FrmShityuKaju Then
                               Later(f, Sub()
                                            work(f)
                                            f.Close()
                                        End Sub)
                           ElseIf answer IsNot Nothing Then
                               answer(f)
                           Else
                               Modals.Press(f)
                           End If
                       End Sub)
        End Using
    End Sub

    ''' <summary>Enters pole 2 (θ 10, S1 150, S2 200, h1 −10, h2 15) of the given type and presses 計算.</summary>
    Friend Shared Sub Calculate(ByVal f As Form, ByVal type As Integer)
        For Each v In {({"txtNo", "2"}), ({"txtAngle", "10"}), ({"txtS1", "150.0"}), ({"txtS2", "200.0"}), ({"txth1", "-10.0"}), ({"txth2", "15.0"})}
            Find(f, v(0)).Text = v(1)
        Next
        CType(Find(f, "cmbType"), ComboBox).SelectedIndex = type - 1
        Click(f, "btnNext")
    End Sub

    ''' <summary>Vs, Vsb, Hys, Hx and Hxb as FrmShityuKaju shows them.</summary>
    Friend Shared Function Results(ByVal f As Form) As String()
        Return {"lblVs", "lblVsb", "lblHys", "lblHx", "lblHxb"}.Select(Function(n) Find(f, n).Text).ToArray()
    End Function

    ''' <summary>The worked example in kgf and kN; 印刷 in kgf previews the CGS sheets 12, 16_1 and 16_2 on three pages.</summary>
    <Fact>
    Public Sub CalculatesTheWorkedExampleFromASavedDesign()
        Dim sakuName As String = "", kgf() As String = Nothing, kN() As String = Nothing, cgsPages As Integer = 0
        OnKaju(SaveDesign("テスト索道"),
               Sub(f)
                   sakuName = Find(f, "lblSakuName").Text
                   Calculate(f, 2)
                   kgf = Results(f)
                   Click(f, "btnPrint")
                   Click(f, "rdoKn")
                   kN = Results(f)
               End Sub,
               Sub(f)
                   If TypeOf f Is Viewer Then
                       cgsPages = Modals.Pages(f).Count
                       f.Close()
                   Else
                       Modals.Press(f)
                   End If
               End Sub)
        Assert.Equal("テスト索道", sakuName)
        Assert.Equal({"592.24", "344.89", "101.25", "737.10", "2278.44"}, kgf)
        Assert.Equal({"5.81", "3.38", "0.99", "7.23", "22.31"}, kN)
        Assert.Equal(3, cgsPages)
    End Sub

    <Fact>
    Public Sub RefusesAnEmptyFieldAndTakesTheEndPoleRule()
        Dim hys As String = ""
        Modals.Said.Clear()
        OnKaju(SaveDesign("テスト索道"),
               Sub(f)
                   Click(f, "btnNext")
                   Calculate(f, 1)
                   Click(f, "rdoKn")
                   hys = Find(f, "lblHys").Text
               End Sub)
        Assert.Contains(Modals.Said, Function(s) s.Contains("「支柱番号」が未入力です"))
        Assert.Equal("0.60", hys)
    End Sub

End Class
