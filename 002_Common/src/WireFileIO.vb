' Loads wire data from an Access database through the Jet OLE DB provider, runs batches of update
' statements inside one transaction, and reads and writes Shift_JIS CSV files. Most failures are
' shown to the user through MessageBoxCust dialogs instead of being thrown. ImportsDtWireData
' fills the shared _dtWireData through GetDtFromMdb, keeps an unmodified copy in _dtWireOrg, then
' adds a display-name column and rescales one load column. Callers get copies of both tables
' through the read-only properties. FileExistent and CsvExistent can run before a load to offer
' restoring a missing file from a backup folder, and CsvExistent and MakeDt record failures in the
' shared AppError flag.
Imports System.IO.File
Imports System.Data.OleDb
Imports System.Text
Imports Gslsn08.Win.Forms
Imports System.Windows.Forms.MessageBox
Imports System.IO
Imports Microsoft.VisualBasic.FileIO 'TextFieldParserを使うために必要

Namespace Global.Cls

Public Class ClsIO

#Region "定数関連"

    ''' <summary>
    ''' The trailing slash matters: the path-joining code in FileExistent, CsvExistent and MakeDt
    ''' adds a "/" only when the directory does not already end with one.
    ''' </summary>
    Public Shared ReadOnly Property PLCDataDirPath() As String
        Get
            Return "C:/PLCData/"
        End Get
    End Property

    Public Shared ReadOnly Property WireMdbName() As String
        Get
            Return "Wire.mdb"
        End Get
    End Property

    Public Shared ReadOnly Property WireMdbPath() As String
        Get
            ' This literal is not built from PLCDataDirPath and WireMdbName, so a change to either
            ' of those must be repeated here and in _CnWireName.
            Return "C:/PLCData/Wire.mdb"
        End Get
    End Property

    ''' <summary>
    ''' Evaluated once when the class is initialised, so it always points at the Jet 4.0 provider
    ''' and the fixed WireMdbPath.
    ''' </summary>
    Public Shared ReadOnly _CnWireName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & WireMdbPath

#End Region

#Region "共有変数関連"

    ''' <summary>
    ''' Only CsvExistent and MakeDt set this to True, and nothing in this class sets it back to
    ''' False, so one failed CSV check or load stays visible through AppError until the process
    ''' ends.
    ''' </summary>
    Private Shared _AppError As Boolean = False
    Private Shared _dtWireData As New DataTable
    Private Shared _dtWireOrg As New DataTable
    Private Shared _dtEnsenSekouDataMaster As New DataTable
    Private Shared _dtEnsenSekouDataMain As New DataTable
    Private Shared _dtEnsenSekouDataSub As New DataTable

    Public Shared ReadOnly Property AppError() As Boolean
        Get
            Return _AppError
        End Get
    End Property

    ''' <summary>
    ''' Returns a full copy of the shared table on every read, so callers can edit the result
    ''' without affecting the loaded data. Cache the result rather than reading the property inside
    ''' a loop.
    ''' </summary>
    Public Shared ReadOnly Property DtWireData() As DataTable
        Get
            Dim dt As DataTable = _dtWireData.Copy()
            Return dt
        End Get
    End Property

    Public Shared ReadOnly Property DtWireOrg() As DataTable
        Get
            Return _dtWireOrg.Copy()
        End Get
    End Property

#End Region

#Region "ファイル検索＆復元有無の確認"

    ''' <summary>
    ''' Returns True when the MDB exists or was restored, and False otherwise, despite its name. It
    ''' passes FileExistent a fixed message for a missing backup.
    ''' </summary>
    Public Shared Function FileIsNotFound(ByVal filePath As String, ByVal fileName As String) As Boolean
        Dim backupErrorMsg As String = "バックアップファイルが存在しない為復元できませんでした。" & Environment.NewLine & _
                                       "アプリケーションを終了します。"
        Dim backupErrorMsgTitle As String = "復元の失敗"
        Return FileExistent(filePath, fileName, backupErrorMsg, backupErrorMsgTitle)
    End Function

    ''' <summary>
    ''' Appends ".mdb" only if the name does not already end with it. The check is case-sensitive,
    ''' so "Wire.MDB" becomes "Wire.MDB.mdb". Example: DirPath "C:/PLCData" and FileName "Wire" give
    ''' "C:/PLCData/Wire.mdb". When the user agrees to a restore, the file is copied from ./backup/,
    ''' which is relative to the current working directory. Only PLCDataDirPath is created before
    ''' the copy, so any other DirPath must already exist.
    ''' </summary>
    Public Shared Function FileExistent(ByVal DirPath As String, ByVal FileName As String, ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean
        If FileName.EndsWith(".mdb") = False Then
            FileName += ".mdb"
        End If
        Dim FilePath As String = If(DirPath.EndsWith("/"), DirPath + FileName, DirPath + "/" + FileName)
        If System.IO.File.Exists(FilePath) = False Then
            Dim mb As DialogResult = MessageBoxCust.Show(FilePath & "が見つかりません。" & Environment.NewLine & "バックアップから復元しますか？", FileName & " ReadError", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Declining the restore returns False, but unlike CsvExistent it leaves _AppError
            ' unchanged.
            If mb = Windows.Forms.DialogResult.No Then
                Return False
            End If
            If mb = Windows.Forms.DialogResult.Yes Then
                Dim BackupFilePath As String = "./backup/" & FileName
                Dim PLCDataFilePath As String = FilePath
                If System.IO.File.Exists(BackupFilePath) = False Then
                    MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                Try
                    System.IO.Directory.CreateDirectory(PLCDataDirPath)
                    System.IO.File.Copy(BackupFilePath, PLCDataFilePath)
                Catch ex As Exception
                    ' A failed copy is only written to Trace, and execution continues to the
                    ' completion message and the True result.
                    System.Diagnostics.Trace.WriteLine(ex.Message)
                End Try
                MessageBoxCust.Show("「" & FileName & "」の復元が完了しました。", "ファイルの復元", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Return True
    End Function

#End Region

#Region "DB関連"

#Region "MDBからDataTableへの読込"

    ''' <summary>
    ''' Loads WireData sorted by 種別, 径 and 線種, keeps the raw values in _dtWireOrg, and then
    ''' decorates _dtWireData for display.
    ''' </summary>
    Public Shared Sub ImportsDtWireData()

        Dim mdbSql As String = "SELECT "
        mdbSql &= "Key, "
        mdbSql &= "種別, "
        mdbSql &= "線種, "
        mdbSql &= "径, "
        mdbSql &= "上層素線径, "
        mdbSql &= "計算断面積, "
        mdbSql &= "切断荷重_SI, "
        mdbSql &= "切断荷重_CGS, "
        mdbSql &= "単位重量"
        mdbSql &= " FROM WireData ORDER BY 種別, 径, 線種"

        ' GetDtFromMdb clears rows but not columns. On a second call, the 完全種別名 column added by
        ' the first call survives in _dtWireData.
        ClsIO.GetDtFromMdb(ClsIO._CnWireName, ClsIO._dtWireData, mdbSql)

        ClsIO._dtWireOrg = ClsIO._dtWireData.Copy()
        ' That carried-over 完全種別名 column is removed from the raw copy so that _dtWireOrg holds
        ' only the columns from the database.
        For i As Integer = ClsIO._dtWireOrg.Columns.Count - 1 To 0 Step -1
            If ClsIO._dtWireOrg.Columns(i).ColumnName = "完全種別名" Then
                ClsIO._dtWireOrg.Columns.Remove(ClsIO._dtWireOrg.Columns("完全種別名"))
            End If
        Next
        ' The guard avoids a duplicate-column exception when this method runs more than once.
        If ClsIO._dtWireData.Columns("完全種別名") Is Nothing Then
            ClsIO._dtWireData.Columns.Add("完全種別名", GetType(String))
        End If

        For i As Integer = 0 To ClsIO._dtWireOrg.Rows.Count - 1
            ' Rows are matched by index, which works because _dtWireOrg is a copy taken in the
            ' same order. Each digit in 線種 is mapped separately, so a multi-digit value maps digit
            ' by digit. Example: row 0 with 種別 "SA", 線種 0 and 径 5 builds "[1]:SA" & " " & " " & "
            ' " & "5[mm]". Collapsing the triple space then gives "[1]:SA 5[mm]".
            ClsIO._dtWireData.Rows(i)("完全種別名") = ("[" & (i + 1).ToString & "]:" & _
                                               ClsIO._dtWireOrg.Rows(i)("種別").ToString & " " & _
                                               ClsIO._dtWireData.Rows(i)("線種").ToString.
                                                Replace("0", " ").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " & _
                                               ClsIO._dtWireData.Rows(i)("径").ToString & "[mm]").Replace("   ", " ").Replace("  ", " ")

            ' The value is scaled from the raw copy, so _dtWireOrg keeps the database value (1.5
            ' becomes 1500 here only). A DBNull in this column makes Convert.ToDecimal throw, and
            ' this method does not catch it.
            ClsIO._dtWireData.Rows(i)("切断荷重_CGS") = Convert.ToDecimal(ClsIO._dtWireOrg.Rows(i)("切断荷重_CGS")) * 1000
        Next

        ' Marks the edits above as the loaded state, so later change tracking starts from the
        ' decorated values.
        ClsIO._dtWireData.AcceptChanges()
    End Sub

#End Region

#Region "MDBからDataTableへの読込"

    ''' <summary>
    ''' Fills the caller's table in place. The DataAdapter opens and closes the connection itself.
    ''' Existing rows are cleared first, while existing columns are kept and missing ones are added
    ''' by Fill. On any failure the user sees a dialog and no exception reaches the caller.
    ''' </summary>
    Public Shared Sub GetDtFromMdb(ByVal cnName As String, ByRef dt As DataTable, ByVal sql As String)
        Dim cmd As OleDbCommand
        Dim cn As New OleDbConnection
        cn.ConnectionString = cnName
        cmd = cn.CreateCommand()
        Dim da As New OleDbDataAdapter(cmd)
        Try
            cmd.CommandText = sql
            dt.Clear()
            da.Fill(dt)
        Catch ex As Exception
            MessageBoxCust.Show("アクセスに失敗しました。", "アクセスエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
    End Sub

#End Region

#Region "更新クエリを実行"

    '更新クエリを実行する
    '(挿入、更新、削除)
    'トランザクションを使用
    Public Shared Function DataUpdate( _
                        ByVal cnString As String, _
                        ByVal sqlArray As ArrayList, _
                        Optional msg As Boolean = True) As Boolean
        ' Runs every non-empty statement in sqlArray on one connection and one transaction, so
        ' they succeed or fail together. An empty list commits nothing and returns True. Each
        ' element must be a String, because the For Each casts it.
        Dim cn As New OleDbConnection
        cn.ConnectionString = cnString
        Dim cmd As New OleDbCommand
        Dim trn As OleDbTransaction
        Try
            cn.Open()
            ' If opening the connection or starting the transaction fails, nothing has run yet and
            ' the method returns False after cleanup.
            trn = cn.BeginTransaction()
        Catch ex As Exception
            MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            Return False
        End Try
        cmd.Connection = cn
        cmd.Transaction = trn
        Try
            For Each sql As String In sqlArray
                ' Empty strings are skipped, so callers can leave placeholder entries in the list.
                If sql = "" Then Continue For
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            Next
            cmd.Transaction.Commit()
        Catch ex As Exception
            ' The first failing statement undoes every earlier one in the batch. The Return below
            ' still runs the Finally block, so cleanup happens on both paths.
            cmd.Transaction.Rollback()
            MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            trn.Dispose()
        End Try
        ' msg only controls the success dialog; failure dialogs are always shown.
        If msg = True Then
            MessageBoxCust.Show("更新が完了しました。", "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True
    End Function

#End Region

#End Region '<< DB関連 >>

#Region "CSV関連"

#Region "ファイル検索＆復元有無の確認"

    ''' <summary>
    ''' Same flow as FileExistent but for ".csv". It differs in that declining the restore or
    ''' lacking a backup also sets _AppError.
    ''' </summary>
    Public Shared Function CsvExistent(ByVal DirPath As String, ByVal FileName As String, ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean

        If FileName.EndsWith(".csv") = False Then
            FileName += ".csv"
        End If

        Dim FilePath As String = If(DirPath.EndsWith("/"), DirPath + FileName, DirPath + "/" + FileName)

        If System.IO.File.Exists(FilePath) = False Then
            Dim mb As DialogResult = MessageBoxCust.Show(FilePath & "が見つかりません。" & Environment.NewLine & "バックアップから復元しますか？", FileName & " ReadError", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If mb = Windows.Forms.DialogResult.No Then
                _AppError = True
                Return False
            End If
            If mb = Windows.Forms.DialogResult.Yes Then
                Dim BackupFilePath As String = "./backup/" & FileName
                Dim PLCDataFilePath As String = FilePath
                If System.IO.File.Exists(BackupFilePath) = False Then
                    MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    _AppError = True
                    Return False
                End If
                Try
                    System.IO.Directory.CreateDirectory(ClsIO.PLCDataDirPath)
                    System.IO.File.Copy(BackupFilePath, PLCDataFilePath)
                Catch ex As Exception
                    System.Diagnostics.Trace.WriteLine(ex.Message)
                End Try
                MessageBoxCust.Show("「" & FileName & "」の復元が完了しました。", "ファイルの復元", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        Return True
    End Function

#End Region

#Region "DataTable作成"

    ''' <summary>
    ''' CSVファイルからDataTableを作成します。
    ''' </summary>
    ''' <param name="Clmns">吐き出したいデータのDataTable内のカラム名とデータタイプを記述します。</param>
    ''' <param name="DirPath">吐き出したいディレクトリのパスを記述します。</param>
    ''' <param name="FileName">吐き出したいCSVファイル名を記述します。拡張子(.csv)は省略可能です。</param>
    ''' <returns>読み込んだCSVデータをDataTable化した物を返します。</returns>
    Public Shared Function MakeDt(ByVal Clmns(,) As String, ByVal DirPath As String, ByVal FileName As String) As DataTable

        ' Each row of Clmns is a column name followed by a type name that System.Type.GetType can
        ' resolve, such as "System.String".
        If FileName.EndsWith(".csv") = False Then
            FileName += ".csv"
        End If
        Dim FilePath As String = If(DirPath.EndsWith("/"), DirPath + FileName, DirPath + "/" + FileName)
        Dim dt As New DataTable

        If dt.Columns.Count = 0 Then
            For i As Integer = 0 To Clmns.GetLength(0) - 1
                dt.Columns.Add(Clmns(i, 0), System.Type.GetType(Clmns(i, 1)))
            Next
        End If

        Dim r As DataRow
        Try
            ' The constructor throws when the file is missing. The outer Catch handles that and
            ' returns an empty table that already has its columns.
            Dim parser As New TextFieldParser(FilePath, Encoding.GetEncoding("SHIFT_JIS"))
            With parser
                .TextFieldType = FieldType.Delimited
                .HasFieldsEnclosedInQuotes = True
                .SetDelimiters(",")
            End With
            Try
                Dim i As Integer = 0
                dt.Clear()
                While Not parser.EndOfData
                    ' The first line is a header and is discarded. CSV fields are matched to
                    ' columns by position, not by header name.
                    If i = 0 Then
                        parser.ReadFields()
                        i = 1
                    End If
                    r = dt.NewRow
                    ' ItemArray throws if a line has more fields than the table has columns or a
                    ' value that does not fit its column. The inner catch then reports it, sets
                    ' _AppError and returns the rows read so far, without AcceptChanges.
                    r.ItemArray = parser.ReadFields()
                    dt.Rows.Add(r)
                End While
            Catch ex As Exception
                MessageBoxCust.Show(FileName & "の読込に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, "CSV LoadError", MessageBoxButtons.OK, MessageBoxIcon.Error)
                _AppError = True
                Return dt
            Finally
                parser.Dispose()
            End Try
        Catch ex As Exception
            MessageBoxCust.Show(FileName & "の読込に失敗しました。" & Environment.NewLine & FileName & "が存在するか確認してください。" & Environment.NewLine & Environment.NewLine & ex.Message, "CSV LoadError", MessageBoxButtons.OK, MessageBoxIcon.Error)
            _AppError = True
            Return dt
        End Try
        ' Rows are marked Unchanged only after a complete read; the error paths above return
        ' before this line.
        dt.AcceptChanges()
        Return dt
    End Function

#End Region

#Region "CSVファイル吐き出し"

    ''' <summary>
    ''' Overwrites csvPath with a header line built from column captions, followed by every
    ''' non-deleted row, each ending in CRLF. Exceptions are not caught here.
    ''' </summary>
    Public Shared Sub Export_dt(ByVal Table As DataTable, ByVal csvPath As String)

        'Shift JISで書き込む
        'まず、出力先と同じ場所にファイルが存在していれば削除する
        If System.IO.File.Exists(csvPath) Then
            Dim fileAtt As System.IO.FileAttributes
            'ファイルの属性を取得
            fileAtt = System.IO.File.GetAttributes(csvPath)
            'ファイルの属性にReadOnlyが含まれているか調べる
            If (fileAtt And System.IO.FileAttributes.ReadOnly) > 0 Then
                'ファイルの属性からReadOnlyを取り除く
                System.IO.File.SetAttributes(csvPath, fileAtt Xor System.IO.FileAttributes.ReadOnly)
            End If
        End If

        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim sw As New System.IO.StreamWriter(csvPath, False, enc)
        Dim max As Integer = Table.Columns.Count
        Dim fieldStr As String
        ' Fields are followed by a comma only while i is below columnMax, so lines never end with
        ' a trailing comma.
        Dim columnMax As Integer = max - 1
        'フィールド名を書き込む
        For i As Integer = 0 To max - 1
            fieldStr = Table.Columns(i).Caption
            ' A field is quoted when it contains a quote, comma, CR or LF, or when it starts or
            ' ends with a space or tab. Inner quotes are doubled, so a"b is written as "a""b".
            If fieldStr.IndexOf(""""c) > -1 OrElse _
                fieldStr.IndexOf(","c) > -1 OrElse _
                fieldStr.IndexOf(ControlChars.Cr) > -1 OrElse _
                fieldStr.IndexOf(ControlChars.Lf) > -1 OrElse _
                fieldStr.StartsWith(" ") OrElse _
                fieldStr.StartsWith(ControlChars.Tab) OrElse _
                fieldStr.EndsWith(" ") OrElse _
                fieldStr.EndsWith(ControlChars.Tab) Then
                'フィールドを引用符で囲む
                'DQUOTE"→""
                If fieldStr.IndexOf(""""c) > -1 Then
                    fieldStr = fieldStr.Replace("""", """""")
                End If
                fieldStr = """" & fieldStr & """"
            End If
            sw.Write(fieldStr)
            If columnMax > i Then
                'フィールドを区切る文字を書き込む
                sw.Write(","c)
            End If
        Next
        sw.Write(ControlChars.CrLf)

        'レコードを書き込む
        For Each r As DataRow In Table.Rows
            ' Reading a value from a Deleted row throws, so these rows are skipped rather than
            ' written.
            If Not (r.RowState = DataRowState.Deleted) Then
                For i As Integer = 0 To max - 1
                    ' DBNull is written as an empty field, and other values use their ToString
                    ' text under the current culture.
                    fieldStr = r(i).ToString
                    If fieldStr.IndexOf(""""c) > -1 OrElse _
                        fieldStr.IndexOf(","c) > -1 OrElse _
                        fieldStr.IndexOf(ControlChars.Cr) > -1 OrElse _
                        fieldStr.IndexOf(ControlChars.Lf) > -1 OrElse _
                        fieldStr.StartsWith(" ") OrElse _
                        fieldStr.StartsWith(ControlChars.Tab) OrElse _
                        fieldStr.EndsWith(" ") OrElse _
                        fieldStr.EndsWith(ControlChars.Tab) Then
                        'フィールドを引用符で囲む
                        'DQUOTE"→""
                        If fieldStr.IndexOf(""""c) > -1 Then
                            fieldStr = fieldStr.Replace("""", """""")
                        End If
                        fieldStr = """" & fieldStr & """"
                    End If
                    sw.Write(fieldStr)
                    If columnMax > i Then
                        'フィールドを区切る文字を書き込む
                        sw.Write(","c)
                    End If
                Next
                sw.Write(ControlChars.CrLf)
            End If
        Next

        '閉じる
        sw.Close()

    End Sub

#End Region

#End Region 'CSV関連

End Class

End Namespace
