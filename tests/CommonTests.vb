Imports System.IO
Imports System.Linq

''' <summary>
''' Common: the wire catalogue (Wire.mdb built from 002_Common/data/Wire.sql, restored by the program's own offer)
''' and the wire data maintenance form DMWire.FrmWireMainte.
''' </summary>
Public Class CommonTests

    ''' <summary>
    ''' From a clean start the restore offer creates C:/PLCData/Wire.mdb from ./backup/Wire.mdb, and both readers
    ''' (DblSakuCal.ClsDB.GetDtWire and Cls.ClsIO.ImportsDtWireData) list the catalogue in its order, CGS load in kgf.
    ''' </summary>
    <Fact>
    Public Sub WireCatalogueIsRestoredAndRead()
        File.Delete(Cls.ClsIO.WireMdbPath)
        Dim dt As DataTable = Nothing
        Modals.Run(Sub() dt = DblSakuCal.ClsDB.GetDtWire())
        Assert.True(File.Exists(Cls.ClsIO.WireMdbPath))
        Assert.True(dt.Rows.Count >= 26)
        Assert.Equal("[21]：6×Fi(25) A種 20[mm]", dt.Rows(20)("合成種別名").ToString)
        Assert.Equal(24000D, CDec(dt.Rows(20)("切断荷重_CGS")))
        Assert.Equal(235D, CDec(dt.Rows(20)("切断荷重_SI")))

        Cls.ClsIO.ImportsDtWireData()
        Dim w As DataTable = Cls.ClsIO.DtWireData
        Assert.Equal(dt.Rows.Count, w.Rows.Count)
        Assert.Equal("[17]:6×Fi(25) A種 12[mm]", w.Rows(16)("完全種別名").ToString)
        Assert.Equal(8500D, CDec(w.Rows(16)("切断荷重_CGS")))
    End Sub

    ''' <summary>
    ''' FrmWireMainte, opened as the main menu opens it: an empty and a non-numeric 切断荷重 are refused and leave nothing
    ''' to save; then an edited value, an added row and a deleted row are saved in one go, the form returns Yes and
    ''' the catalogue read back holds all three.
    ''' </summary>
    <Fact>
    Public Sub WireMainteSavesEditAddDelete()
        Directory.CreateDirectory(Cls.ClsIO.PLCDataDirPath)
        File.Copy("./backup/Wire.mdb", Cls.ClsIO.WireMdbPath, True)
        Modals.Said.Clear()
        Dim frm As New DMWire.FrmWireMainte()
        Dim result As DialogResult = DialogResult.None
        ' The steps run as a message posted to the form, outside the timer, so the boxes they open get answered too.
        Modals.Run(Sub() result = frm.ShowDialog(),
                   Sub(f) If f Is frm Then f.BeginInvoke(New MethodInvoker(Sub() DriveMainte(frm))) Else Modals.Press(f))
        frm.Dispose()

        Assert.Contains(Modals.Said, Function(s) s.Contains("切断荷重[tf]を入力してください。"))
        Assert.Contains(Modals.Said, Function(s) s.Contains("数値のみ入力してください。"))
        Assert.Contains(Modals.Said, Function(s) s.Contains("変更されたデータはありません。"))
        Assert.Contains(Modals.Said, Function(s) s.Contains("追加 1 件、変更 1 件、削除 1 件"))
        Assert.Equal(DialogResult.Yes, result)
        Dim dt As DataTable = DblSakuCal.ClsDB.GetDtWire()
        Assert.Single(dt.Select("種別 = '6×S(19)' AND 径 = 11"))
        Assert.Empty(dt.Select("種別 = 'ロックドコイル' AND 径 = 24"))
        Dim edited = dt.Select("種別 = '6×7' AND 径 = 8")(0)
        Assert.Equal(2500D, CDec(edited("切断荷重_CGS")))
        Assert.Equal(24.52D, CDec(edited("切断荷重_SI")))
    End Sub

    ''' <summary>The user's steps in FrmWireMainte: refused inputs, an edit, an addition, a deletion, save, close.</summary>
    Private Sub DriveMainte(ByVal frm As Form)
        Dim c = Function(n As String) Modals.All(frm).First(Function(x) x.Name = n)
        Dim grid = CType(c("dgvWire"), DataGridView)
        grid.CurrentCell = grid.Rows(12).Cells(0)          ' 6×7 8mm
        c("txtSetsudanKajyuuCGS").Text = ""
        CType(c("btnUpdate"), Button).PerformClick()
        c("txtSetsudanKajyuuCGS").Text = "abc"
        CType(c("btnUpdate"), Button).PerformClick()
        CType(c("btnSave"), Button).PerformClick()
        c("txtSetsudanKajyuuCGS").Text = "2.5"
        c("txtSetsudanKajyuuSI").Text = "24.52"
        CType(c("btnUpdate"), Button).PerformClick()
        c("txtSyubetsu").Text = "6×S(19)"
        c("txtKei").Text = "11"
        CType(c("btnAdd"), Button).PerformClick()
        grid.CurrentCell = grid.Rows(28).Cells(0)          ' ロックドコイル 24mm
        CType(c("btnDelete"), Button).PerformClick()
        CType(c("btnSave"), Button).PerformClick()
        CType(c("btnClose"), Button).PerformClick()
    End Sub

End Class
