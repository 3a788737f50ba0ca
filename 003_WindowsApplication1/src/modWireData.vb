Option Explicit On

''' <summary>
''' ワイヤ及び離隔検討の共通データ。入力画面が作る入力テーブル、計算（modKeisanWire）が書く結果テーブル、
''' 登録データ（modFileIO）から読み込んだ支柱側の写しを持ちます。
''' g_RikakuResult と g_Sekkeidt は行 0 = CGS、行 1 = SI です。
''' </summary>
Module modWireData

    '****************************************************************
    '   ワイヤ及び離隔検討（入力・計算・結果）
    '****************************************************************
    ''' <summary>索道名</summary>
    Public g_SakuName As String = ""
    ''' <summary>索道の径間数</summary>
    Public g_intSakudoSu As Integer
    ''' <summary>離隔検討をする径間数</summary>
    Public g_intRikakuSu As Integer

    ''' <summary>径間データ（No, 径間長L, 支持点高低差, 仰角α）</summary>
    Public g_Keidt As New DataTable
    ''' <summary>検討径間データ（KNO, LS, HS1, HS2）</summary>
    Public g_KenKeidt As New DataTable
    ''' <summary>入力ワイヤデータ（行 0 = 主索、1 = 横行索、2 = 巻上索）</summary>
    Public g_Wiredt As New DataTable
    ''' <summary>設計条件データ（行 0 = CGS、1 = SI。値は同じ）</summary>
    Public g_Sekkeidt As New DataTable
    ''' <summary>ワイヤ検討結果（行 0 = CGS、1 = SI）</summary>
    Public g_RikakuResult As New DataTable
    ''' <summary>線形計算結果（SI）</summary>
    Public g_SenkeiKekkadt_SI As New DataTable
    ''' <summary>線形計算結果（CGS）</summary>
    Public g_SenkeiKekkadt_CGS As New DataTable
    ''' <summary>離隔計算結果（SI）</summary>
    Public g_RikakuKekkadt_SI As New DataTable
    ''' <summary>離隔計算結果（CGS）</summary>
    Public g_RikakuKekkadt_CGS As New DataTable

    ''' <summary>計算書の注釈（ワイヤ及び離隔検討）</summary>
    Public g_Tyuusyaku_Wire As String = ""
    ''' <summary>計算書の注釈（支柱の荷重計算）</summary>
    Public g_Tyuusyaku_Shityu As String = ""

    '****************************************************************
    '   支柱の荷重計算用（登録データの写し：modFileIO.fileImport(…, False)）
    '****************************************************************
    ''' <summary>索道名（支柱）</summary>
    Public g_SakuName_s As String = ""
    ''' <summary>径間データ（支柱、一括印刷時のワイヤ再計算用）</summary>
    Public g_Keidt_s As New DataTable
    ''' <summary>検討径間データ（支柱、一括印刷時のワイヤ再計算用）</summary>
    Public g_KenKeidt_s As New DataTable
    ''' <summary>入力ワイヤデータ（支柱）</summary>
    Public g_Wiredt_s As New DataTable
    ''' <summary>設計条件データ（支柱）</summary>
    Public g_Sekkeidt_s As New DataTable
    ''' <summary>ワイヤ検討結果（支柱）</summary>
    Public g_RikakuResult_s As New DataTable

    ''' <summary>ワイヤ検討結果の項目（modKeisanWire が行 0・行 1 に書く値）</summary>
    Private ReadOnly RESULT_COLUMNS() As String = { _
        "NO1", "L3", "ARUFA", "ARUFA1", "L4", "BETA", "L5", "W1M", "WS1", "FAI0", "TMAX0", "WWSAKU", "WWCHU", _
        "P1N", "P9N", "P8N", "W23N", "LK1", "WP1N", "D23N", "PSAKU", "IDK", "PCHU", "WSSAKU", "TWSAKU", "NSAKU", _
        "ZSAKU", "SSAKU", "MSAKU", "TMAX1", "DELE", "Z2", "EE", "L6", "ED", "ET", "E0", "HSSAKU", "HMSAKU", _
        "HSAKUTMAX", "T2", "SF2", "WSCHU", "TWCHU", "NCHU", "ZCHU", "SCHU", "MCHU", "TCHU", "DELECHU", "EECHU", _
        "E0CHU", "HSCHU", "HMCHU", "HCHUTMAX", "WS11", "PT1", "N1", "OTANS", "OSITA", "OPT", "OTP", "OTU", "OFT", _
        "OTQ", "OHT", "OTT", "SFOE", "TSMAX1", "T3", "K", "W1", "TNMAX", "T5", "SF6", "PS"}

    ''' <summary>径間データの初期化（空のテーブル）</summary>
    Public Sub mod_KeidtIni()
        ' Each Ini assigns a new table instead of clearing the old one, so code that still holds
        ' the old table keeps its rows.
        g_Keidt = New DataTable("径間データ")
        With g_Keidt.Columns
            ' All four columns are Decimal, so values stored in them are converted to Decimal.
            .Add("No", GetType(Decimal))
            .Add("径間長L", GetType(Decimal))
            .Add("支持点高低差", GetType(Decimal))
            .Add("仰角α", GetType(Decimal))
        End With
    End Sub

    ''' <summary>検討径間データの初期化（空のテーブル）</summary>
    Public Sub mod_kenkeidtIni()
        g_KenKeidt = New DataTable("検討径間データ")
        With g_KenKeidt.Columns
            .Add("KNO", GetType(Decimal))
            .Add("LS", GetType(Decimal))
            .Add("HS1", GetType(Decimal))
            .Add("HS2", GetType(Decimal))
        End With
    End Sub

    ''' <summary>ワイヤ検討結果の初期化（行 0 = CGS、行 1 = SI の 2 行）</summary>
    Public Sub mod_RikakuResultIni()
        ' The table name matches the one modFileIO looks up in a loaded DataSet, so a table built
        ' here can be found there by name.
        g_RikakuResult = New DataTable("ワイヤ検討結果")
        ' Columns follow RESULT_COLUMNS in order, all Double, which gives modFileIO the HSAKUTMAX,
        ' TSMAX1 and TNMAX columns it reads.
        For Each col As String In RESULT_COLUMNS
            g_RikakuResult.Columns.Add(col, GetType(Double))
        Next
        ' Exactly two rows are added, row 0 for CGS and row 1 for SI. Every cell stays DBNull
        ' until a value is written into it.
        g_RikakuResult.Rows.Add()
        g_RikakuResult.Rows.Add()
    End Sub

    ''' <summary>線形計算結果（SI）の初期化（空のテーブル）</summary>
    Public Sub mod_SenkeiKekkadtIni()
        ' SI and CGS get separate tables built by the same factory, so their columns always match.
        g_SenkeiKekkadt_SI = NewSenkeiTable()
    End Sub

    ''' <summary>線形計算結果（CGS）の初期化（空のテーブル）</summary>
    Public Sub mod_SenkeiKekkaCGSIni()
        g_SenkeiKekkadt_CGS = NewSenkeiTable()
    End Sub

    ''' <summary>離隔計算結果（SI）の初期化（空のテーブル）</summary>
    Public Sub mod_RikakuKekkadtIni()
        g_RikakuKekkadt_SI = NewRikakuTable()
    End Sub

    ''' <summary>離隔計算結果（CGS）の初期化（空のテーブル）</summary>
    Public Sub mod_RikakuKekkaCGSIni()
        g_RikakuKekkadt_CGS = NewRikakuTable()
    End Sub

    ''' <summary>線形計算結果のテーブル（K1 X1 M1 FX V1 FF FF1）</summary>
    Private Function NewSenkeiTable() As DataTable
        ' Unlike the input and result tables, this table has no name and starts with no rows.
        Dim dt As New DataTable
        For Each col As String In New String() {"K1", "X1", "M1", "FX", "V1", "FF", "FF1"}
            dt.Columns.Add(col, GetType(Double))
        Next
        Return dt
    End Function

    ''' <summary>離隔計算結果のテーブル（K2 M2 FX2 V2 FF2 FF3 C1）</summary>
    Private Function NewRikakuTable() As DataTable
        ' This table is built the same way as NewSenkeiTable, with seven Double columns and no
        ' rows.
        Dim dt As New DataTable
        For Each col As String In New String() {"K2", "M2", "FX2", "V2", "FF2", "FF3", "C1"}
            dt.Columns.Add(col, GetType(Double))
        Next
        Return dt
    End Function

    ''' <summary>
    ''' 一括印刷: 支柱の荷重計算で読み込んだ登録データ（g_*_s）をワイヤ及び離隔検討の入力へ写します。
    ''' 続く WireKeisan がこのデータでワイヤ検討結果を計算し直し、ワイヤの計算書が支柱と同じ索道を印刷します。
    ''' テーブルは写しなので、ワイヤ側の変更は支柱側のデータに及びません。
    ''' </summary>
    Public Sub mod_copyWireData()
        ' Only the name and the four input tables are taken over. g_RikakuResult and the
        ' line-shape and clearance result tables keep their values until the calculation writes
        ' them again.
        g_SakuName = g_SakuName_s
        ' Copy brings both the schema and the rows, so the wire side gets the table names and
        ' columns exactly as loaded.
        g_Keidt = g_Keidt_s.Copy
        g_KenKeidt = g_KenKeidt_s.Copy
        g_Wiredt = g_Wiredt_s.Copy
        g_Sekkeidt = g_Sekkeidt_s.Copy
        ' The counts are recomputed from the copied tables, as fileImport does when wire is True,
        ' so they always equal the row counts.
        g_intSakudoSu = g_Keidt.Rows.Count
        g_intRikakuSu = g_KenKeidt.Rows.Count
    End Sub

End Module
