Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' キャリア索道の参照ファイル: the ropeway designs that the wire study registers (登録), one DataSet a file kept
''' whole in binary form, read back by the wire study, the pole loads and both anchorage calculations.
''' </summary>
Public Module ModKansuu

    ''' <summary>Extension of a saved ropeway design file.</summary>
    Public Const DATA_FILE_EXT As String = ".dat"

    ''' <summary>Tables of a design file (ワイヤ検討結果: row 0 = CGS, row 1 = SI).</summary>
    Private ReadOnly DATA_TABLES() As String = {"索道名", "径間データ", "検討径間データ", "入力ワイヤデータ", "設計条件データ", "ワイヤ検討結果"}

    ''' <summary>Folder chosen last, offered again by the next choice.</summary>
    Private m_LastFolder As String = ""

    ''' <summary>
    ''' Lets the user choose the folder of the ropeway design files.
    ''' </summary>
    ''' <returns>The folder, or "" when the user cancelled.</returns>
    Public Function FolderDataImport() As String
        Using dlg As New FolderBrowserDialog
            dlg.Description = "キャリア索道の参照ファイルがあるフォルダを選択してください。"
            If m_LastFolder <> "" Then dlg.SelectedPath = m_LastFolder
            If dlg.ShowDialog() <> DialogResult.OK Then Return ""
            m_LastFolder = dlg.SelectedPath
            Return dlg.SelectedPath
        End Using
    End Function

    ''' <summary>Full paths of the design files in the folder, sorted by name.</summary>
    Public Function DataFilePaths(ByVal folder As String) As String()
        Dim files As String() = Directory.GetFiles(folder, "*" & DATA_FILE_EXT)
        Array.Sort(files)
        Return files
    End Function

    ''' <summary>Writes the DataSet whole to the file.</summary>
    Public Sub DataFileSave(ByVal ds As DataSet, ByVal path As String)
        ds.RemotingFormat = SerializationFormat.Binary
        Using fs As New FileStream(path, FileMode.Create)
            Dim bf As New BinaryFormatter
            bf.Serialize(fs, ds)
        End Using
    End Sub

    ''' <summary>Reads a design file back.</summary>
    ''' <returns>
    ''' The DataSet, or Nothing when the file is not a design: not a DataSet, a table missing, no ropeway name or
    ''' not both result rows.
    ''' </returns>
    Public Function DataFileLoad(ByVal path As String) As DataSet
        Dim ds As DataSet
        Try
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                Dim bf As New BinaryFormatter
                ds = TryCast(bf.Deserialize(fs), DataSet)
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
        If ds Is Nothing Then Return Nothing
        For Each tbl As String In DATA_TABLES
            If Not ds.Tables.Contains(tbl) Then Return Nothing
        Next
        If ds.Tables("索道名").Rows.Count = 0 OrElse ds.Tables("ワイヤ検討結果").Rows.Count < 2 Then Return Nothing
        Return ds
    End Function

End Module
