' Moves wire and design-condition values between the form's controls and the shared tables
' g_Wiredt and g_Sekkeidt, and clears those controls. WireDataSetB and SekkeiDataSet copy control
' values into the tables, converting the elastic modulus between the kgf and kN units.
' showDialog_sansyo goes the other way: it fills the controls from those tables and from g_Keidt
' and g_KenKeidt, then opens the form modally with m_sansyo set. Throughout, rows 0, 1 and 2 of
' g_Wiredt belong to the Syu, Yoko and Maki wires, and g_Sekkeidt row 0 is read in kgf mode and
' row 1 in kN mode. AllClear and Clear_unit return the controls to an empty state, AllClear more
' widely than Clear_unit.
Imports DblSakuCal

Partial Public Class FrmWireSakuRikakuJoken
    Inherits BaseForm

#Region "初期ロード処理"

#Region "DataSetの作成"

    ''' <summary>
    ''' Fills rows 0 to 2 of g_Wiredt, which must already exist, from the three wire grids and
    ''' combos. The modulus columns are written for each wire even when its combo has no selection.
    ''' The catalogue columns copied from dt are written only when a combo item is selected.
    ''' </summary>
    Private Sub WireDataSetB()

        ' Selected combo indexes, used below as row numbers into dt, so the combo item order must
        ' match the dt row order. The Decimal value is converted implicitly to the Integer row
        ' index.
        Dim WireRowsNo(2) As Decimal
        WireRowsNo(0) = cmbWireSyu.SelectedIndex
        WireRowsNo(1) = cmbWireYoko.SelectedIndex
        WireRowsNo(2) = cmbWireMaki.SelectedIndex

        For j As Integer = 0 To 2
            ' The checked unit decides which modulus column takes the grid value as it is and
            ' which one is derived from it.
            If rdoKgf.Checked Then
                '単位が[kgf]の時 

                Select Case j
                    Case 0
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = DataGridView_Syu.Rows(0).Cells(4).Value
                        ' Cell 4 holds the modulus in whichever unit is checked. In kgf mode the
                        ' kN value is derived as value × 9.80665, as WireDataSet does: 10.000
                        ' [10³ kgf/mm²] gives 98.0665 before ToRoundDown to 2 digits.
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = modComG.ToRoundDown(DataGridView_Syu.Rows(0).Cells(4).Value * 9.80665D, 2)
                        ' With no wire selected, GoTo Jump skips the dt copy, because
                        ' WireRowsNo(j) would be -1 and dt.Rows(-1) would throw. The catalogue
                        ' values already in that g_Wiredt row stay as they were.
                        If cmbWireSyu.SelectedIndex = -1 Then GoTo Jump
                    Case 1
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = DataGridView_Yoko.Rows(0).Cells(4).Value
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = modComG.ToRoundDown(DataGridView_Yoko.Rows(0).Cells(4).Value * 9.80665D, 2)
                        If cmbWireYoko.SelectedIndex = -1 Then GoTo Jump
                    Case 2
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = DataGridView_Maki.Rows(0).Cells(4).Value
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = modComG.ToRoundDown(DataGridView_Maki.Rows(0).Cells(4).Value * 9.80665D, 2)
                        If cmbWireMaki.SelectedIndex = -1 Then GoTo Jump
                End Select

            Else
                '単位が[kN]の時

                Select Case j

                    Case 0
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = DataGridView_Syu.Rows(0).Cells(4).Value
                        ' This is the reverse conversion, kept to 3 digits. For example, 98.06 /
                        ' 9.80665 ≈ 9.999, so a kgf → kN → kgf round trip does not return
                        ' exactly 10.
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = modComG.ToRoundDown(DataGridView_Syu.Rows(0).Cells(4).Value / 9.80665D, 3)
                        If cmbWireSyu.SelectedIndex = -1 Then GoTo Jump
                    Case 1
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = DataGridView_Yoko.Rows(0).Cells(4).Value
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = modComG.ToRoundDown(DataGridView_Yoko.Rows(0).Cells(4).Value / 9.80665D, 3)
                        If cmbWireYoko.SelectedIndex = -1 Then GoTo Jump
                    Case 2
                        g_Wiredt.Rows(j).Item("弾性係数_SI") = DataGridView_Maki.Rows(0).Cells(4).Value
                        g_Wiredt.Rows(j).Item("弾性係数_CGS") = modComG.ToRoundDown(DataGridView_Maki.Rows(0).Cells(4).Value / 9.80665D, 3)
                        If cmbWireMaki.SelectedIndex = -1 Then GoTo Jump

                End Select
            End If
            With g_Wiredt
                .Rows(j).Item("No") = dt.Rows(WireRowsNo(j)).Item("No")
                .Rows(j).Item("種別") = dt.Rows(WireRowsNo(j)).Item("種別")
                .Rows(j).Item("線種") = dt.Rows(WireRowsNo(j)).Item("線種")
                .Rows(j).Item("径") = dt.Rows(WireRowsNo(j)).Item("径")
                .Rows(j).Item("計算断面積") = dt.Rows(WireRowsNo(j)).Item("計算断面積")
                .Rows(j).Item("単位重量") = dt.Rows(WireRowsNo(j)).Item("単位重量")
                ' The CGS cutting load is stored divided by 1000, and showDialog_sansyo multiplies
                ' it by 1000 to display it. For example, 5000 in dt is stored here as 5 and shown
                ' again as 5000.
                .Rows(j).Item("切断荷重_CGS") = dt.Rows(WireRowsNo(j)).Item("切断荷重_CGS") / 1000
                .Rows(j).Item("切断荷重_SI") = dt.Rows(WireRowsNo(j)).Item("切断荷重_SI")

            End With
' The label sits inside the loop body, so GoTo Jump moves on to the next wire rather than leaving
' the loop.
Jump:
        Next

    End Sub

#End Region

#Region "SekkeiDataSetの作成"

    ''' <summary>
    ''' Rebuilds g_Sekkeidt from scratch. Reset drops all rows and columns, two empty rows are
    ''' added, and then each Decimal column is added and both rows get the same value parsed from
    ''' its text box. Text that cannot convert to Decimal, including an empty box, makes CType throw
    ''' partway through and leaves the table partly built.
    ''' </summary>
    Private Sub SekkeiDataSet()

        g_Sekkeidt.Reset()
        ' The rows are added before any column exists, so each column added later starts as DBNull
        ' in both rows until the two assignments after it.
        g_Sekkeidt.Rows.Add()
        g_Sekkeidt.Rows.Add()

        '施工安全率　定数
        g_Sekkeidt.Columns.Add("SyuAnzen", GetType(Decimal))
        ' showDialog_sansyo reads row 0 in kgf mode and row 1 in kN mode. Both rows get the same
        ' value here, so these design constants are not unit-converted.
        g_Sekkeidt.Rows(0).Item("SyuAnzen") = CType(Me.SyusakuAnzen.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("SyuAnzen") = CType(Me.SyusakuAnzen.Text, Decimal)

        '応荷重安全率　定数
        g_Sekkeidt.Columns.Add("OukouAnzen", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("OukouAnzen") = CType(Me.OukouAnzen.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("OukouAnzen") = CType(Me.OukouAnzen.Text, Decimal)

        '巻上安全率　定数
        g_Sekkeidt.Columns.Add("MakiAnzen", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("MakiAnzen") = CType(Me.MakiageAnzen.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("MakiAnzen") = CType(Me.MakiageAnzen.Text, Decimal)

        '定数S
        g_Sekkeidt.Columns.Add("S", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("S") = CType(Me.txtS.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("S") = CType(Me.txtS.Text, Decimal)

        '定数N
        g_Sekkeidt.Columns.Add("N", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("N") = CType(Me.txtN.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("N") = CType(Me.txtN.Text, Decimal)

        'ランナー支持点数P1
        g_Sekkeidt.Columns.Add("P1", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("P1") = Me.txtP1.Text
        g_Sekkeidt.Rows(1).Item("P1") = CType(Me.txtP1.Text, Decimal)


        'シャックル支持点数P2
        g_Sekkeidt.Columns.Add("P2", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("P2") = CType(Me.txtP2.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("P2") = CType(Me.txtP2.Text, Decimal)

        'シャックル支持点数P3
        g_Sekkeidt.Columns.Add("P3", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("P3") = CType(Me.txtP3.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("P3") = CType(Me.txtP3.Text, Decimal)

        '巻下げ許容高さht
        g_Sekkeidt.Columns.Add("ht", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("ht") = CType(Me.txtht.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("ht") = CType(Me.txtht.Text, Decimal)

        '施工高さh
        g_Sekkeidt.Columns.Add("h", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("h") = CType(Me.txth.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("h") = CType(Me.txth.Text, Decimal)

        '無効スペースL0
        g_Sekkeidt.Columns.Add("L0", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("L0") = CType(Me.txtL0.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("L0") = CType(Me.txtL0.Text, Decimal)

        '余長t
        g_Sekkeidt.Columns.Add("t", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("t") = CType(Me.txtt.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("t") = CType(Me.txtt.Text, Decimal)

        'Ar
        g_Sekkeidt.Columns.Add("Ar", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("Ar") = CType(Me.txtAr.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("Ar") = CType(Me.txtAr.Text, Decimal)

        'Ah
        g_Sekkeidt.Columns.Add("Ah", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("Ah") = CType(Me.txtAh.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("Ah") = CType(Me.txtAh.Text, Decimal)

        '吊り角度uv
        g_Sekkeidt.Columns.Add("uv", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("uv") = CType(Me.txtuv.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("uv") = CType(Me.txtuv.Text, Decimal)

        '力のモーメントv
        g_Sekkeidt.Columns.Add("v", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("v") = CType(Me.txtv.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("v") = CType(Me.txtv.Text, Decimal)

        '効率η
        g_Sekkeidt.Columns.Add("η", GetType(Decimal))
        g_Sekkeidt.Rows(0).Item("η") = CType(Me.txtη.Text, Decimal)
        g_Sekkeidt.Rows(1).Item("η") = CType(Me.txtη.Text, Decimal)

    End Sub

#End Region

#End Region

#Region "参照処理"

    '参照モード起動
    Public Overloads Sub showDialog_sansyo(ByVal owner As System.Windows.Forms.IWin32Window, ByVal tani As Integer)

        ' Reference mode. tani = 1 selects the kN (SI) columns and row 1 of g_Sekkeidt, and any
        ' other value selects kgf (CGS) and row 0. The unit group box and the conversion menu item
        ' are then disabled so the unit cannot be changed while the form is open.
        If tani = 1 Then
            rdoKn.Checked = True
            m_tani = "SI"
        Else
            rdoKgf.Checked = True
            m_tani = "CGS"
        End If

        '単位変換グループボックスを使用不可にする
        GroupBox5.Enabled = False

        'g_Keidtが未編集なので参照も無効とする
        tsmTaniTrans.Enabled = False

        '受け取ってきたデータをコントロールにセットする
        txtSakuName.Text = g_SakuName

        'データGridView設定
        g_intSakudoSu = g_Keidt.Rows.Count
        g_intRikakuSu = g_KenKeidt.Rows.Count

        '索道径間Combo設定
        cmbKeikan.SelectedIndex = g_Keidt.Rows.Count - 1

        ' The loop writes DataGridView1.Rows(i) for every g_Keidt row, so the grid must already
        ' hold at least that many rows or indexing throws. When g_Keidt is empty, cmbKeikan gets
        ' index -1 and the loop does nothing.
        For i As Integer = 0 To g_Keidt.Rows.Count - 1
            DataGridView1.Rows(i).Cells(1).Value = g_Keidt.Rows(i).Item("径間長L")
            DataGridView1.Rows(i).Cells(2).Value = g_Keidt.Rows(i).Item("支持点高低差")
        Next

        '理搬径間Combo設定
        cmbRikakuKeikan.SelectedIndex = g_KenKeidt.Rows.Count - 1

        ' The same rule applies to DataGridView2 and g_KenKeidt. The columns KNO, LS, HS1 and HS2
        ' go into cells 0 to 3.
        For i As Integer = 0 To g_KenKeidt.Rows.Count - 1
            DataGridView2.Rows(i).Cells(0).Value = g_KenKeidt.Rows(i).Item("KNO")
            DataGridView2.Rows(i).Cells(1).Value = g_KenKeidt.Rows(i).Item("LS")
            DataGridView2.Rows(i).Cells(2).Value = g_KenKeidt.Rows(i).Item("HS1")
            DataGridView2.Rows(i).Cells(3).Value = g_KenKeidt.Rows(i).Item("HS2")
        Next

        'DataSet値 → コントロール値
        '------------------------------------------------------------
        'ワイヤー寸法

        '種類及び線径(径)
        DataGridView_Syu.Rows(0).Cells(0).Value = g_Wiredt.Rows(0).Item("径")
        DataGridView_Syu.Rows(0).Cells(1).Value = g_Wiredt.Rows(0).Item("単位重量")
        DataGridView_Syu.Rows(0).Cells(2).Value = g_Wiredt.Rows(0).Item("計算断面積")
        ' The display formats match the rounding in WireDataSetB: two decimals for the kN modulus
        ' and three for the kgf modulus. The CGS cutting load is multiplied back by 1000 and shown
        ' without decimals, so a stored 12.345 is shown as 12345.
        If tani = 1 Then
            '単位重量[kN]
            DataGridView_Syu.Rows(0).Cells(3).Value = g_Wiredt.Rows(0).Item("切断荷重_SI") '0.00
            DataGridView_Syu.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(0).Item("弾性係数_SI"), "0.00")
        Else
            '単位重量[kgf]
            DataGridView_Syu.Rows(0).Cells(3).Value = Format(g_Wiredt.Rows(0).Item("切断荷重_CGS") * 1000, "#0")
            DataGridView_Syu.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(0).Item("弾性係数_CGS"), "0.000")
        End If


        'ワイヤー寸法

        '種類及び線径(径)
        DataGridView_Yoko.Rows(0).Cells(0).Value = g_Wiredt.Rows(1).Item("径")
        DataGridView_Yoko.Rows(0).Cells(1).Value = g_Wiredt.Rows(1).Item("単位重量")
        DataGridView_Yoko.Rows(0).Cells(2).Value = g_Wiredt.Rows(1).Item("計算断面積")
        ' Row 1 of g_Wiredt feeds the Yoko grid, matching case 1 in WireDataSetB.
        If tani = 1 Then
            '単位重量[kN]
            DataGridView_Yoko.Rows(0).Cells(3).Value = g_Wiredt.Rows(1).Item("切断荷重_SI")
            DataGridView_Yoko.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(1).Item("弾性係数_SI"), "0.00") '横行
        Else
            '単位重量[kgf]
            DataGridView_Yoko.Rows(0).Cells(3).Value = Format(g_Wiredt.Rows(1).Item("切断荷重_CGS") * 1000, "#0")
            DataGridView_Yoko.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(1).Item("弾性係数_CGS"), "0.000") '横行
        End If


        'ワイヤー寸法

        '種類及び線径(径)
        DataGridView_Maki.Rows(0).Cells(0).Value = g_Wiredt.Rows(2).Item("径")
        DataGridView_Maki.Rows(0).Cells(1).Value = g_Wiredt.Rows(2).Item("単位重量")
        DataGridView_Maki.Rows(0).Cells(2).Value = g_Wiredt.Rows(2).Item("計算断面積")
        ' Row 2 feeds the Maki grid, matching case 2 in WireDataSetB.
        If tani = 1 Then
            '単位重量[kN]
            DataGridView_Maki.Rows(0).Cells(3).Value = g_Wiredt.Rows(2).Item("切断荷重_SI")
            DataGridView_Maki.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(2).Item("弾性係数_SI"), "0.00") '巻行
        Else
            '単位重量[kgf]
            DataGridView_Maki.Rows(0).Cells(3).Value = Format(g_Wiredt.Rows(2).Item("切断荷重_CGS") * 1000, "#0")
            DataGridView_Maki.Rows(0).Cells(4).Value = Format(g_Wiredt.Rows(2).Item("弾性係数_CGS"), "0.000") '巻行
        End If

        '---------------------------------------------------------------
        '設計条件
        If tani = 1 Then
            '施工安全率
            SyusakuAnzen.Text = g_Sekkeidt.Rows(1).Item("SyuAnzen")
            ' SekkeiDataSet writes the same values to both rows, so for a table it built this
            ' branch and the Else branch show the same numbers.
            OukouAnzen.Text = g_Sekkeidt.Rows(1).Item("OukouAnzen")
            MakiageAnzen.Text = g_Sekkeidt.Rows(1).Item("MakiAnzen")
            '定数
            txtS.Text = g_Sekkeidt.Rows(1).Item("S")
            txtN.Text = g_Sekkeidt.Rows(1).Item("N")
            'ランナー支持点数
            txtP1.Text = g_Sekkeidt.Rows(1).Item("P1")
            'シャックル支持点数
            txtP2.Text = g_Sekkeidt.Rows(1).Item("P2")
            txtP3.Text = g_Sekkeidt.Rows(1).Item("P3")
            '巻下げ許容高さht
            txtht.Text = g_Sekkeidt.Rows(1).Item("ht")
            '施工高さ
            txth.Text = g_Sekkeidt.Rows(1).Item("h")
            '无効スペース
            txtL0.Text = g_Sekkeidt.Rows(1).Item("L0")
            '余長
            txtt.Text = g_Sekkeidt.Rows(1).Item("t")
            'Ar
            txtAr.Text = g_Sekkeidt.Rows(1).Item("Ar")
            'Ah
            txtAh.Text = g_Sekkeidt.Rows(1).Item("Ah")
            '吊り角度
            txtuv.Text = g_Sekkeidt.Rows(1).Item("uv")
            '力のモーメント
            txtv.Text = g_Sekkeidt.Rows(1).Item("v")
            '効率
            txtη.Text = g_Sekkeidt.Rows(1).Item("η")

        Else
            '施工安全率
            SyusakuAnzen.Text = g_Sekkeidt.Rows(0).Item("SyuAnzen")
            OukouAnzen.Text = g_Sekkeidt.Rows(0).Item("OukouAnzen")
            MakiageAnzen.Text = g_Sekkeidt.Rows(0).Item("MakiAnzen")
            '定数
            txtS.Text = g_Sekkeidt.Rows(0).Item("S")
            txtN.Text = g_Sekkeidt.Rows(0).Item("N")
            'ランナー支持点数
            txtP1.Text = g_Sekkeidt.Rows(0).Item("P1")
            'シャックル支持点数
            txtP2.Text = g_Sekkeidt.Rows(0).Item("P2")
            txtP3.Text = g_Sekkeidt.Rows(0).Item("P3")
            '巻下げ許容高さht
            txtht.Text = g_Sekkeidt.Rows(0).Item("ht")
            '施工高さ
            txth.Text = g_Sekkeidt.Rows(0).Item("h")
            '无効スペース
            txtL0.Text = g_Sekkeidt.Rows(0).Item("L0")
            '余長
            txtt.Text = g_Sekkeidt.Rows(0).Item("t")
            'Ar
            txtAr.Text = g_Sekkeidt.Rows(0).Item("Ar")
            'Ah
            txtAh.Text = g_Sekkeidt.Rows(0).Item("Ah")
            '吊り角度
            txtuv.Text = g_Sekkeidt.Rows(0).Item("uv")
            '力のモーメント
            txtv.Text = g_Sekkeidt.Rows(0).Item("v")
            '効率
            txtη.Text = g_Sekkeidt.Rows(0).Item("η")

        End If

        'ワイヤー選択名の提示 
        cmbWireSyu.Text = wireName(0)
        ' Each combo shows the name wireName builds from the matching g_Wiredt row (0 Syu, 1 Yoko,
        ' 2 Maki).
        cmbWireYoko.Text = wireName(1)
        cmbWireMaki.Text = wireName(2)

        ' The flag is set before ShowDialog, so it is already True while the dialog is open.
        ' ShowDialog blocks until the form closes.
        m_sansyo = True

        MyBase.ShowDialog(owner)
    End Sub

    ''' <summary>
    ''' Builds a display name from g_Wiredt row type as 種別, an optional grade suffix from 線種, and
    ''' the diameter followed by [mm]. For example, 種別 "X" with 線種 2 and 径 10 gives "X B種 10[mm]",
    ''' while 線種 0 adds nothing and gives "X 10[mm]".
    ''' </summary>
    Private Function wireName(ByVal type As Integer) As String

        Dim nameStr As String = ""

        nameStr = nameStr & g_Wiredt.Rows(type).Item("種別")

        Select Case g_Wiredt.Rows(type).Item("線種")

            Case 0
                nameStr = nameStr & ""
            Case 1
                nameStr = nameStr & " A種"
            Case 2
                nameStr = nameStr & " B種"
            Case 3
                nameStr = nameStr & " C種"
            Case 4
                nameStr = nameStr & " G種"
            Case 5
                nameStr = nameStr & " 特殊"
            ' An unknown 線種 code shows an error box but does not stop the method, so the name is
            ' still returned without a suffix.
            Case Else
                MsgBox("データベースエラー")
        End Select


        nameStr = nameStr & " " & g_Wiredt.Rows(type).Item("径") & "[mm]"
        Return nameStr

    End Function

#End Region

#Region "クリアの処理"

    '構成クリア
    Private Sub AllClear(Optional ByVal conf As Boolean = False)

        ' With conf True the user is asked first, and answering No leaves everything untouched.
        ' The default of False clears without asking.
        If conf Then
            If PLCMessage.S017EndlessT.MSG_AllClear() = DialogResult.No Then
                Exit Sub
            End If
        End If

        txtSakuName.Clear()
        '全てのテキストボックスをクリアする
        txtBoxAllClear()

        '係間Comboクリア
        cmbRikakuKeikan.SelectedIndex = -1
        cmbKeikan.SelectedIndex = -1

        'Combo クリア
        cmbWireSyu.SelectedIndex = -1
        ' Text is cleared as well as SelectedIndex so that assigned text is removed too, such as
        ' the wire names that showDialog_sansyo sets.
        cmbWireSyu.Text = Nothing

        cmbWireMaki.SelectedIndex = -1
        cmbWireMaki.Text = Nothing

        cmbWireYoko.SelectedIndex = -1
        cmbWireYoko.Text = Nothing

        'クリア
        For i As Integer = 0 To 4
            ' Nothing, as Clear_unit and cmbWireSet do: CheckDatagridNULL reports only Nothing as empty.
            DataGridView_Syu.Rows(0).Cells(i).Value = Nothing
            DataGridView_Yoko.Rows(0).Cells(i).Value = Nothing
            DataGridView_Maki.Rows(0).Cells(i).Value = Nothing
        Next

    End Sub

    '部分クリア
    Private Sub Clear_unit()

        'Combo クリア
        cmbWireSyu.SelectedIndex = -1
        cmbWireYoko.SelectedIndex = -1
        cmbWireMaki.SelectedIndex = -1

        ' Clear_unit resets only the wire combos and the three wire grids. Unlike AllClear, it
        ' leaves the name, the span grids and combos, and the design text boxes as they are.
        cmbWireSyu.Text = ""
        cmbWireYoko.Text = ""
        cmbWireMaki.Text = ""

        'クリア
        For i As Integer = 0 To 4
            ' Cells 0 to 4 are the five cells that showDialog_sansyo fills: diameter, unit weight,
            ' area, cutting load and modulus.
            DataGridView_Syu.Rows(0).Cells(i).Value = Nothing
            DataGridView_Yoko.Rows(0).Cells(i).Value = Nothing
            DataGridView_Maki.Rows(0).Cells(i).Value = Nothing
        Next

    End Sub

#End Region

End Class
