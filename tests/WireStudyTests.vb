Imports System.IO
Imports System.Linq
Imports DblSakuCal
Imports WindowsApplication1

''' <summary>
''' Wire and clearance study (ワイヤ及び離隔検討): FrmWireRikakuKentouMenu opened as the main menu opens it,
''' 新規データ作成 → input → 計算 → result; 登録 and 登録データ使用 (FrmDataSansyo) for a saved study. The input is
''' the worked example (2 spans, 1 clearance point, main rope 6×Fi(25) 20 mm, traverse and
''' hoist ropes 6×Fi(25) 12 mm).
''' </summary>
Public Class WireStudyTests

    ''' <summary>The worked example's figures on the all-OK screen, in kgf and in kN.</summary>
    Private Shared ReadOnly KGF() As String = {"24000", "6195", "3.9", "8500", "1430", "5.9", "8500", "563", "15.1", "9.56"}
    Private Shared ReadOnly KN() As String = {"235.0", "60.7", "3.9", "83.4", "14.0", "5.9", "83.4", "5.5", "15.1", "9.56"}

    <Fact>
    Public Sub CalculatesTheWorkedExample()
        Dim figs As String()() = Nothing
        Using owner As New Form, menu As New FrmWireRikakuKentouMenu
            figs = Study(Sub() menu.ShowDialog(owner), Nothing)
        End Using
        Assert.Equal(KGF, figs(0))
        Assert.Equal(KN, figs(1))
    End Sub

    ''' <summary>
    ''' 登録 writes the study to a file; 登録データ使用 lists it (FrmDataSansyo, unit kgf), loads it into the input
    ''' form and 計算 gives the same figures in both units.
    ''' </summary>
    <Fact>
    Public Sub SavedStudyLoadsBackToTheSameFigures()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "EndlessT_WireStudy")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Using owner As New Form, menu As New FrmWireRikakuKentouMenu
            Study(Sub() menu.ShowDialog(owner), Path.Combine(folder, "試験索道" & ModKansuu.DATA_FILE_EXT))
        End Using
        Dim files() As String = ModKansuu.DataFilePaths(folder)
        Assert.Single(files)

        Dim figs As String()() = Nothing, listed As String = ""
        Using owner As New Form, sansyo As New FrmDataSansyo
            figs = Study(Sub() sansyo.showDialog(owner, files), Nothing,
                         Sub(f) listed = CType(Modals.Find(f, "fileView"), DataGridView).Rows(0).Cells(1).Value)
        End Using
        Assert.Equal("試験索道", listed)
        Assert.Equal(KGF, figs(0))
        Assert.Equal(KN, figs(1))
    End Sub

    ''' <summary>
    ''' A one-span line whose L0 is not shorter than the span stops the calculation (code 0): the message says why.
    ''' </summary>
    <Fact>
    Public Sub FailedCalculationGivesTheReason()
        Modals.Said.Clear()
        Using owner As New Form, menu As New FrmWireRikakuKentouMenu
            Study(Sub() menu.ShowDialog(owner), Nothing, change:=
                  Sub(f)
                      Dim find = Function(n As String) Modals.Find(f, n)
                      CType(find("cmbKeikan"), ComboBox).SelectedIndex = 0
                      CType(find("DataGridView1"), DataGridView).Rows(0).SetValues(1, "2.0", "0.0")
                      CType(find("cmbRikakuKeikan"), ComboBox).SelectedIndex = 0
                      CType(find("DataGridView2"), DataGridView).Rows(0).SetValues("1", "1.0", "0.0", "1.0")
                      find("txtL0").Text = "3.00"
                  End Sub)
        End Using
        Assert.Contains(Modals.Said, Function(s) s.Contains("径間減少量L0を再検討してください。") AndAlso s.Contains("計算を失敗しました。"))
    End Sub

    ''' <summary>
    ''' After a unit switch (which clears the ropes) the ropes are chosen again but no modulus is entered: 計算
    ''' names the empty 弾性係数.
    ''' </summary>
    <Fact>
    Public Sub UnitSwitchLeavesTheModulusToBeEntered()
        Modals.Said.Clear()
        Using owner As New Form, menu As New FrmWireRikakuKentouMenu
            Study(Sub() menu.ShowDialog(owner), Nothing, change:=
                  Sub(f)
                      Modals.Click(f, "rdoKn")
                      PickRopes(f)
                  End Sub)
        End Using
        Assert.Contains(Modals.Said, Function(s) s.Contains("主索ワイヤーロープの【弾性係数】が未入力です。"))
    End Sub

    ''' <summary>
    ''' A first start in a fresh profile (its own AppDomain, user.config under a new XDG_DATA_HOME) reads the unit as
    ''' the input form does and saves the settings; read back from user.config the unit is still kgf ("CGS").
    ''' </summary>
    <Fact>
    Public Sub SavedUnitSettingKeepsTheDefault()
        Dim profile As String = Path.Combine(Path.GetTempPath(), "EndlessT_Profile")
        If Directory.Exists(profile) Then Directory.Delete(profile, True)
        Dim old As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", profile)
        Dim start As AppDomain = AppDomain.CreateDomain("start", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            start.DoCallBack(AddressOf SaveAndReloadUnit)
            Assert.Equal({"CGS", "CGS"}, {start.GetData("first"), start.GetData("next")})
        Finally
            AppDomain.Unload(start)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", old)
        End Try
    End Sub

    ''' <summary>My.Settings' unit as the input form reads it, then saved and read again from user.config.</summary>
    Private Shared Sub SaveAndReloadUnit()
        Dim settings = CType(GetType(FrmWireSakuRikakuJoken).Assembly.GetType("WindowsApplication1.My.MySettings").
                             GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        AppDomain.CurrentDomain.SetData("first", settings("TaniTrans"))
        settings.Save()
        settings.Reload()
        AppDomain.CurrentDomain.SetData("next", settings("TaniTrans"))
    End Sub

    ''' <summary>
    ''' Runs start and answers the study's windows as a user would: 新規データ作成 on the menu; on the input form the
    ''' worked example (new data, then change) or nothing (a loaded file), then 計算, and it is closed; on FrmDataSansyo unit kgf and 選択; on the
    ''' result the figures in kgf and kN are read, 登録 saves to saveTo when given, and the result is closed.
    ''' </summary>
    ''' <returns>The result screen's figures: (0) kgf, (1) kN.</returns>
    Private Shared Function Study(ByVal start As Action, ByVal saveTo As String, Optional ByVal onSansyo As Action(Of Form) = Nothing,
                                  Optional ByVal change As Action(Of Form) = Nothing) As String()()
        Dim figs(1)() As String
        Dim loaded As Boolean = False
        Modals.Run(start,
            Sub(f)
                If TypeOf f Is FrmWireRikakuKentouMenu Then
                    Modals.Later(f, Sub() Modals.Click(f, "btnShinki"))
                ElseIf TypeOf f Is FrmDataSansyo Then
                    loaded = True
                    If onSansyo IsNot Nothing Then onSansyo(f)
                    Modals.Later(f, Sub()
                                               Modals.Click(f, "rdoKgf")
                                               Modals.Click(f, "btnSansyo")
                                           End Sub)
                ElseIf TypeOf f Is FrmWireSakuRikakuJoken Then
                    Modals.Later(f, Sub()
                                               Try
                                                   If Not loaded Then EnterWorkedExample(f)
                                                   If change IsNot Nothing Then change(f)
                                                   Modals.Click(f, "btnNext")
                                               Catch ex As Exception
                                                   Modals.Said.Add(ex.GetType().Name & "|" & ex.Message)
                                               Finally
                                                   f.Close()
                                               End Try
                                           End Sub)
                ElseIf TypeOf f Is FrmWireZensakukekka Then
                    Modals.Later(f, Sub()
                                               Try
                                                   figs(0) = Figures(f)
                                                   Modals.Click(f, "rdoKn")
                                                   figs(1) = Figures(f)
                                                   If saveTo IsNot Nothing Then Modals.Click(f, "btnNext")
                                               Catch ex As Exception
                                                   figs(1) = {ex.Message}
                                               Finally
                                                   f.Close()
                                               End Try
                                           End Sub)
                ElseIf f.GetType().Name = "DialogForm" Then
                    ' 登録's file dialog (Mono's): the file name, then Save.
                    Modals.All(f).OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(ModKansuu.DATA_FILE_EXT)).Text = saveTo
                    Modals.All(f).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                Else
                    Modals.Press(f)
                End If
            End Sub)
        Return figs
    End Function

    ''' <summary>The worked example typed into the input form (unit kgf).</summary>
    Private Shared Sub EnterWorkedExample(ByVal f As Form)
        Dim find = Function(n As String) Modals.Find(f, n)
        Dim cell = Sub(grid As String, r As Integer, c As Integer, v As String) CType(find(grid), DataGridView).Rows(r).Cells(c).Value = v
        If CType(find("rdoKn"), RadioButton).Checked Then Modals.Click(f, "rdoKgf")
        find("txtSakuName").Text = "試験索道"
        CType(find("cmbKeikan"), ComboBox).SelectedIndex = 1
        cell("DataGridView1", 0, 1, "250.0") : cell("DataGridView1", 0, 2, "30.0")
        cell("DataGridView1", 1, 1, "180.0") : cell("DataGridView1", 1, 2, "-10.0")
        CType(find("cmbRikakuKeikan"), ComboBox).SelectedIndex = 0
        cell("DataGridView2", 0, 0, "1") : cell("DataGridView2", 0, 1, "100.0") : cell("DataGridView2", 0, 2, "5.0") : cell("DataGridView2", 0, 3, "20.0")
        PickRopes(f)
        For Each g In {"DataGridView_Syu", "DataGridView_Yoko", "DataGridView_Maki"}
            cell(g, 0, 4, "10.000")
        Next
        For Each v In {({"SyusakuAnzen", "2.7"}), ({"OukouAnzen", "4.0"}), ({"MakiageAnzen", "4.0"}), ({"txtN", "2"}), ({"txtS", "0.040"}),
                       ({"txtP1", "1000"}), ({"txtP2", "300"}), ({"txtP3", "50"}), ({"txtht", "30.00"}), ({"txth", "20.00"}), ({"txtL0", "0.50"}),
                       ({"txtt", "10"}), ({"txtAr", "0.30"}), ({"txtAh", "1.00"}), ({"txtuv", "30.00"}), ({"txtv", "100"}), ({"txtη", "80"})}
            find(v(0)).Text = v(1)
        Next
    End Sub

    ''' <summary>The worked example's ropes chosen in the three rope combos.</summary>
    Private Shared Sub PickRopes(ByVal f As Form)
        For Each v In {({"cmbWireSyu", "6×Fi(25) A種 20[mm]"}), ({"cmbWireYoko", "6×Fi(25) A種 12[mm]"}), ({"cmbWireMaki", "6×Fi(25) A種 12[mm]"})}
            Dim cb = CType(Modals.Find(f, v(0)), ComboBox)
            cb.SelectedIndex = cb.Items.Cast(Of Object)().ToList().FindIndex(Function(x) x.ToString().EndsWith(v(1)))
        Next
    End Sub

    ''' <summary>T, Tmax and sf of the three ropes, and the clearance C of the first check, as the result shows them.</summary>
    Private Shared Function Figures(ByVal f As Form) As String()
        Dim names() As String = {"lblT1", "lblT1max", "lblsf2", "lblTs", "lblTsmax", "lblsf3", "lblTh", "lblThmax", "lblsf4"}
        Return names.Select(Function(n) Modals.Find(f, n).Text).
               Concat({CStr(CType(Modals.Find(f, "kekkaView"), DataGridView).Rows(0).Cells(6).Value)}).ToArray()
    End Function

End Class
