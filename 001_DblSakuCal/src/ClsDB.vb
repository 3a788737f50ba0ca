' Loads two Access data files, a power line table and a wire table, from a fixed data folder
' through the Jet OLE DB provider and keeps each result in a shared DataTable. Each load first
' runs MdbExistent, which can restore a missing file from a backup folder after asking the user.
' It then fills the shared table through GetDtFromMdb and adds a display-name column numbered by
' row position. The DtPowerLine and DtWire properties hand out copies of the shared tables, so
' they stay empty until a load fills them.
Imports Gslsn08.Win.Forms   'MessageBoxCust
Imports System.IO           'Directory,File

Public Class ClsDB
    Private Sub New()
    End Sub

    Public Shared ReadOnly Property PLCDataDirPath() As String
        Get
            Return "C:/PLCData/"
        End Get
    End Property


#Region "PowerLine.mdb"

    Public Shared ReadOnly Property PowerLineMdbName() As String
        Get
            Return "PowerLine.mdb"
        End Get
    End Property

    Public Shared ReadOnly Property PowerLineMdbPath() As String
        Get
            Return PLCDataDirPath & PowerLineMdbName
        End Get
    End Property

    ''' <summary>
    ''' Built once when the class is first used, from PowerLineMdbPath; GetDtFromMdb opens a new
    ''' connection with it on every query.
    ''' </summary>
    Private Shared ReadOnly _CnPowerLineName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PowerLineMdbPath
    Private Shared _dtPowerLine As New DataTable
    Public Shared ReadOnly Property DtPowerLine() As DataTable
        Get
            ' Copy gives callers their own rows and schema, so edits to the returned table do not
            ' reach the shared cache.
            Dim dt As DataTable = _dtPowerLine.Copy
            Return dt
        End Get
    End Property
#End Region

#Region "Wire.mdb"

    Public Shared ReadOnly Property WireMdbName() As String
        Get
            Return "Wire.mdb"
        End Get
    End Property

    Public Shared ReadOnly Property WireMdbPath() As String
        Get
            Return PLCDataDirPath & WireMdbName
        End Get
    End Property

    Public Shared ReadOnly _CnWireName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & WireMdbPath
    Public Shared _dtWire As New DataTable
    Public Shared ReadOnly Property DtWire() As DataTable
        Get
            Dim dt As DataTable = _dtWire.Copy
            Return dt
        End Get
    End Property

#End Region

#Region "変更したmdbのバックアップを読み込む"
    'データファイル存在確認
    Public Shared Function MdbExistent(ByVal DirPath As String, _
            ByVal FileName As String, ByVal ErrorMsg As String, _
            ByVal ErrorMsgTitle As String) As Boolean

        Dim path As String
        ' Avoids a doubled separator: "C:/PLCData/" with "Wire.mdb" gives "C:/PLCData/Wire.mdb",
        ' and "C:/PLCData" gives the same path.
        If DirPath.EndsWith("/") = True Then
            path = DirPath & FileName
        Else
            path = DirPath & "/" & FileName
        End If

        If File.Exists(path) = False Then

            ' Only a missing file triggers the prompt; an existing file returns True without being
            ' opened or checked.
            Dim ans As DialogResult = MessageBoxCust.Show(path & "が見つかりません。" _
                        & System.Environment.NewLine _
                        & "バックアップから復元しますか？", FileName & " ReadError", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button1)
            If ans = Windows.Forms.DialogResult.No Then
                'いいえ
                Return False

            ElseIf ans = Windows.Forms.DialogResult.Yes Then
                'はい復元
                Dim backupPath As String = "./backup/" & FileName
                Dim toFile As String = path
                '存在確認
                If File.Exists(backupPath) = False Then
                    ' Without a backup the caller's own message is shown, and False tells the
                    ' caller to abort its load.
                    MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Else
                    ' The backup is read from a backup folder relative to the current working
                    ' directory. CreateDirectory does nothing if the data folder already exists,
                    ' and Copy needs no overwrite because the target was just found missing.
                    Directory.CreateDirectory(PLCDataDirPath)
                    File.Copy(backupPath, toFile)
                End If
            End If
        End If
        Return True

    End Function

#End Region

#Region "テーブルからデータテーブルを取り出す"
    ''' <summary>
    ''' Runs one SELECT and replaces the rows of dt with its result; the adapter opens and closes
    ''' the connection itself during Fill. Any exception yields False, with an error box only when
    ''' blnMsg is True, and Finally releases the connection and adapter on both paths.
    ''' </summary>
    Private Shared Function GetDtFromMdb(ByVal cnName As String, _
             ByRef dt As DataTable, ByVal sql As String, _
             Optional ByVal blnMsg As Boolean = True) As Boolean
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = cnName
        Dim cmd As OleDb.OleDbCommand = cn.CreateCommand()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        Try
            cmd.CommandText = sql
            ' Clearing first keeps rows from an earlier load from piling up in the shared table;
            ' columns added after a previous load stay in place.
            dt.Clear()
            da.Fill(dt)
        Catch ex As Exception
            If blnMsg = True Then
                MessageBoxCust.Show("アクセスに失敗しました。", "アクセスエラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
        Return True
    End Function

    Public Shared Function GetPowerLineDt() As System.Data.DataTable

        'データファイル存在確認
        Dim Msg As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim MsgTitle As String = "復元の失敗"
        ' Nothing is returned both when the file cannot be found or restored and when the query
        ' fails, with no access message for the latter because blnMsg is False.
        If Not MdbExistent(ClsDB.PLCDataDirPath, _
                    ClsDB.PowerLineMdbName, Msg, MsgTitle) Then
            Return Nothing
        End If

        Dim sql As String = ""
        sql = "SELECT "
        sql &= "Key, 種別, サイズ, 弾性係数_SI, 弾性係数_CGS, "
        sql &= "線膨張係数, 合計断面積, 直径, 重量, "
        sql &= "張力_SI, 張力_CGS"
        sql &= " FROM PowerLineData ORDER BY 種別, サイズ"
        If Not GetDtFromMdb(_CnPowerLineName, _dtPowerLine, sql, False) Then
            Return Nothing
        End If

        ' The column survives later refills, so it is only added on the first load.
        If _dtPowerLine.Columns("合成種別名") Is Nothing Then
            _dtPowerLine.Columns.Add("合成種別名", GetType(String))
        End If
        ' Label example: the third row with 種別 "A" and サイズ "120" becomes "[3]：A 120[mm²]"; the
        ' number follows the ORDER BY position, not Key.
        Dim r As Integer = 0
        For r = 0 To _dtPowerLine.Rows.Count - 1
            _dtPowerLine.Rows(r)("合成種別名") = _
                    "[" & (r + 1).ToString & "]：" & _
                    _dtPowerLine.Rows(r)("種別").ToString & " " & _
                    _dtPowerLine.Rows(r)("サイズ").ToString & "[mm²]"
        Next

        Return _dtPowerLine.Copy

    End Function

    Public Shared Function GetDtWire() As System.Data.DataTable

        'データファイル存在確認
        Dim Msg As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim MsgTitle As String = "復元の失敗"
        If Not ClsDB.MdbExistent(ClsDB.PLCDataDirPath, _
                ClsDB.WireMdbName, Msg, MsgTitle) Then
            Return Nothing
        End If

        Dim sql As String = ""
        sql = "SELECT "
        sql &= "Key, [No], 種別, 線種, "
        sql &= "径, 上層素線径, 計算断面積, "
        sql &= "切断荷重_SI, 切断荷重_CGS, 単位重量"
        sql &= " FROM WireData ORDER BY 種別, 径, 線種"
        ' On failure the access error box is shown and execution continues with whatever rows the
        ' table then holds.
        GetDtFromMdb(_CnWireName, _dtWire, sql)

        If _dtWire.Columns("合成種別名") Is Nothing Then
            _dtWire.Columns.Add("合成種別名", GetType(String))
        End If
        Dim r As Integer = 0
        ' The Replace chain applies only to the 線種 text and turns its digit codes into grade
        ' names, with "0" removed. 径 is appended unchanged, so a first row with 種別 "S", 線種 "1" and
        ' 径 "4" gives "[1]：S A種 4[mm]".
        For r = 0 To _dtWire.Rows.Count - 1
            _dtWire.Rows(r)("合成種別名") = _
                    "[" & (r + 1).ToString & "]：" & _
                    _dtWire.Rows(r)("種別").ToString & " " & _
                    _dtWire.Rows(r)("線種").ToString _
                    .Replace("0", "").Replace("1", "A種").Replace("2", "B種") _
                    .Replace("3", "C種").Replace("4", "G種") _
                    .Replace("5", "特種") & " " & _
                    _dtWire.Rows(r)("径").ToString & "[mm]"

            ' Scales the CGS breaking load by 1000 in place, so 2.5 becomes 2500; each load
            ' refills the table first, so the factor is applied once per load and does not
            ' compound.
            _dtWire.Rows(r)("切断荷重_CGS") = System.Convert.ToDecimal(_dtWire.Rows(r)("切断荷重_CGS")) * 1000
        Next

        ' Hands back the shared table itself rather than a copy, so changes made by a caller show
        ' up in later DtWire copies until the next load.
        Return _dtWire

    End Function

#End Region

End Class
