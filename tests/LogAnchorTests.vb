Imports System.IO
Imports System.Linq

''' <summary>
''' 根枷丸太 (log anchor): FrmKisakuMenu opened as the main menu opens it → 根枷丸太 → FrmRaltania (NegaRaltania.FrmMain),
''' 計算 → FrmMain.calc → Cls.ClsCalc.Calc → FrmResult.
''' </summary>
Public Class LogAnchorTests

    ''' <summary>The texts of FrmResult's labels and whether 印刷 was enabled, read while it was shown.</summary>
    Private ReadOnly Shown As New Dictionary(Of String, String)
    Private PrintEnabled As Boolean

    ''' <summary>
    ''' One guy wire, N = 1, CGS input (anchorage.md §2.1): FrmResult shows every check OK and both rows of the result
    ''' hold the worked example's figures (row 0 SI, row 1 CGS).
    ''' </summary>
    <Fact>
    Public Sub OneWireCalculatesWorkedExample()
        Dim dt As DataTable = Calculate(Sub(f) Fill(f, "1000", 1))
        Assert.Equal({20739.38D, 29.33D, 2650.72D, 706.86D, 11.79D, 0.71D, 1.33D, 24D}, Figures(dt.Rows(1)))
        Assert.Equal({203.36D, 29.32D, 2650.72D, 706.86D, 1.16D, 0.07D, 1.33D, 23.96D}, Figures(dt.Rows(0)))
        Assert.Contains("20739.38 [kgf]", Shown("lblNegaHikiageTairyoku"))
        AssertChecks("～ OK")
    End Sub

    ''' <summary>Two guy wires, N = 2, L = 1.00: the load at each attachment is T' = T/2 and the moment is T'・L.</summary>
    <Fact>
    Public Sub TwoWiresUseHalfLoadAtAttachment()
        Dim dt As DataTable = Calculate(Sub(f) Fill(f, "1000", 2))
        Assert.Equal({24686.46D, 34.91D, 5301.44D, 1413.72D, 9.43D, 0.35D, 0.33D, 48D}, Figures(dt.Rows(1)))
    End Sub

    ''' <summary>A load of 30000 kgf fails every check: each shows "～ Not OK" and 印刷 is disabled.</summary>
    <Fact>
    Public Sub OverloadShowsNotOk()
        Calculate(Sub(f) Fill(f, "30000", 1))
        Assert.Contains("(= 0.98 ) < 2.0", Shown("lblHikiageAnzenritsuResult"))
        AssertChecks("～ Not OK")
    End Sub

    ''' <summary>
    ''' A log length pasted as "1e3" passes the typing check, being a number, and on leaving the box is refused with
    ''' the range message and cleared.
    ''' </summary>
    <Fact>
    Public Sub PastedExponentIsRefusedAsOutOfRange()
        Dim failed As Exception = Nothing, left As String = Nothing
        RestoreWireMdb()
        Modals.Said.Clear()
        Open(Sub(f)
                 Try
                     f.Activate()
                     Find(f, "txtRaltaniaNagasa").Focus()
                     Find(f, "txtRaltaniaNagasa").Text = "1e3"
                     Find(f, "txtRaltaniaTyokkei").Focus()
                     left = Find(f, "txtRaltaniaNagasa").Text
                 Catch ex As Exception
                     failed = ex
                 End Try
                 CType(Find(f, "btnPre"), Button).PerformClick()
             End Sub, AddressOf Modals.Press)
        Assert.Null(failed)
        Assert.Equal("", left)
        Assert.Contains(Modals.Said, Function(s) s.EndsWith("|入力値が範囲外です。範囲:1.00～5.00"))
    End Sub

    ''' <summary>
    ''' Without Wire.mdb (restore declined) FrmRaltania's 計算 is unavailable, as FrmMain's own button is; its caption
    ''' 「根枷に加わる全荷重 T」 (MS UI Gothic) ends before the dot leader laid over it, so its T shows.
    ''' </summary>
    <Fact>
    Public Sub NoWireCatalogueDisablesCalculation()
        File.Delete(Cls.ClsIO.WireMdbPath)
        Dim enabled As Boolean = True, room As Integer = -1
        Open(Sub(f)
                 enabled = Find(f, "btnKeisan").Enabled
                 room = Find(f, "lblLine6").Left - Find(f, "lblNegaKajyuu").Right
                 CType(Find(f, "btnPre"), Button).PerformClick()
             End Sub, Modals.Choose(DialogResult.No))
        RestoreWireMdb()
        Assert.False(enabled)
        Assert.True(room >= 0, "lblNegaKajyuu overruns lblLine6 by " & -room & " px")
    End Sub

    ''' <summary>
    ''' ファイル→終了 on FrmRaltania asks 「プログラムを終了してもよろしいですか？」 through the main form's FormClosing, and No
    ''' leaves every window as it was. FrmEndlessT can't be built here (licence check): a stand-in with its confirmation,
    ''' hidden under the dialogs as the menu hides itself, is registered through modComG.GComMainSet as its constructor does.
    ''' It stays undisposed for the rest of the run: the program ends once its main form is disposed.
    ''' </summary>
    <Fact>
    Public Sub ExitAsksAndNoLeavesTheWindows()
        Modals.Said.Clear()
        Dim after As String = ""
        Dim main As New Form
        AddHandler main.FormClosing, Sub(s, e) e.Cancel = PLCMessage.S017EndlessT.MSG_ProgramExit() = DialogResult.No
        GetType(WindowsApplication1.FrmRaltania).Assembly.GetType("WindowsApplication1.modComG").GetMethod("GComMainSet").Invoke(Nothing, {main})
        main.Show()
        main.Hide()
        Open(Sub(f)
                 Modals.All(f).OfType(Of MenuStrip)().First().Items.OfType(Of ToolStripMenuItem)().
                     Select(Function(m) m.DropDownItems("tsmExit")).First(Function(i) i IsNot Nothing).PerformClick()
                 after = String.Join(",", f.Visible, main.IsDisposed, main.Enabled)
                 CType(Find(f, "btnPre"), Button).PerformClick()
             End Sub, Modals.Choose(DialogResult.No))
        Assert.Contains("プログラムの終了|プログラムを終了してもよろしいですか？", Modals.Said)
        Assert.Equal("True,False,False", after)
    End Sub

    ''' <summary>
    ''' Opens FrmKisakuMenu with an owner, as the main menu does, presses 根枷丸太 and runs drive on FrmRaltania; the
    ''' other windows get answer.
    ''' </summary>
    Private Sub Open(ByVal drive As Action(Of Form), ByVal answer As Action(Of Form))
        FromKisakuMenu(Of WindowsApplication1.FrmRaltania)("btn1pon", drive, answer)
    End Sub

    ''' <summary>
    ''' Opens FrmKisakuMenu with an owner, as the main menu does, presses button and runs drive on the form of type T
    ''' it opens; the other windows get answer. The menu is closed when drive has left that form.
    ''' </summary>
    Friend Shared Sub FromKisakuMenu(Of T As Form)(ByVal button As String, ByVal drive As Action(Of Form), ByVal answer As Action(Of Form))
        Using owner As New Form, menu As New WindowsApplication1.FrmKisakuMenu
            owner.Show()
            Modals.Run(Sub() menu.ShowDialog(owner),
                       Sub(f)
                           If f Is menu Then
                               f.BeginInvoke(New MethodInvoker(Sub() CType(Find(f, button), Button).PerformClick()))
                           ElseIf TypeOf f Is T Then
                               f.BeginInvoke(New MethodInvoker(Sub()
                                                                   drive(f)
                                                                   menu.Close()
                                                               End Sub))
                           Else
                               answer(f)
                           End If
                       End Sub)
        End Using
    End Sub

    ''' <summary>Fills FrmRaltania through fill, presses 計算, keeps what FrmResult showed and returns FrmMain.DtCalcData.</summary>
    Private Function Calculate(ByVal fill As Action(Of Form)) As DataTable
        RestoreWireMdb()
        Shown.Clear()
        Dim dt As DataTable = Nothing
        Open(Sub(f)
                 fill(f)
                 CType(Find(f, "btnKeisan"), Button).PerformClick()
                 dt = NegaRaltania.FrmMain.IstFrmMain.DtCalcData
                 CType(Find(f, "btnPre"), Button).PerformClick()
             End Sub,
             Sub(f)
                 If TypeOf f Is NegaRaltania.FrmResult Then
                     For Each l In Modals.All(f).OfType(Of Label)()
                         Shown(l.Name) = l.Text
                     Next
                     PrintEnabled = Find(f, "btnPrint").Enabled
                     f.Close()
                 Else
                     Modals.Press(f)
                 End If
             End Sub)
        Return dt
    End Function

    Private Shared Sub RestoreWireMdb()
        Directory.CreateDirectory(Cls.ClsIO.PLCDataDirPath)
        File.Copy("./backup/Wire.mdb", Cls.ClsIO.WireMdbPath, True)
    End Sub

    ''' <summary>The §2.1 example in CGS units with load t [kgf] and the given number of guy wires (N = wires, L = 1.00).</summary>
    Private Sub Fill(ByVal f As Form, ByVal t As String, ByVal wires As Integer)
        If Not CType(Find(f, "rdoTaniCgs"), RadioButton).Checked Then CType(Find(f, "rdoTaniCgs"), RadioButton).PerformClick()
        CType(Find(f, "cmbRaltaniaSyubetsu"), ComboBox).SelectedIndex = 1          ' (針葉樹)あかまつ
        CType(Find(f, "cmbWireSyurui"), ComboBox).SelectedIndex = 20               ' [21] 6×Fi(25) 20mm, Td 24000 kgf
        CType(Find(f, "cmbShisenWireHonsuu"), ComboBox).SelectedIndex = wires - 1
        CType(Find(f, "cmbDaitsukeWireHonsuu"), ComboBox).SelectedIndex = 0
        CType(Find(f, "cmbNegaHonsuu"), ComboBox).SelectedIndex = wires - 1
        For Each v In {"txtHikiageYuukouKakudo=30", "txtTaniJyuuryou=1800", "txtRaltaniaNagasa=2.50", "txtRaltaniaTyokkei=0.30",
                       "txtRaltaniaKyoyouMage=135.0", "txtRaltaniaKyoyouSendan=15.5", "txtRaltaniaKyoyouShiatsu=25.0",
                       "txtWireToritsukeKakudo=45", "txtNegaKajyuu=" & t, "txtNegaHukasa=2.00",
                       "txtHikiageTairyokuAnzenritsu=2.0", "txtDaitsukiWireAnzenritsu=4.0"}
            Find(f, v.Split("="c)(0)).Text = v.Split("="c)(1)
        Next
        If wires = 2 Then Find(f, "txtWireToritsukeichi").Text = "1.00"
    End Sub

    ''' <summary>Every check on FrmResult showed mark; 印刷 was enabled only when all were OK.</summary>
    Private Sub AssertChecks(ByVal mark As String)
        Assert.All({"lblOK1", "lblOK2_1", "lblOK2_2", "lblOK3"}, Sub(n) Assert.Equal(mark, Shown(n)))
        Assert.Equal(mark = "～ OK", PrintEnabled)
    End Sub

    Private Shared Function Figures(ByVal r As DataRow) As Decimal()
        Return {"根枷引揚耐力", "引揚発生安全率", "丸太断面係数", "丸太断面積", "発生曲応力度", "発生せん断応力度", "必要巻付け巾",
                "台付ワイヤ発生安全率"}.Select(Function(c) CDec(r(c))).ToArray()
    End Function

End Class
