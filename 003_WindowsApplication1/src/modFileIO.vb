Option Explicit On

Imports System.IO
Imports Gslsn08.Win.Forms

''' <summary>
''' キャリア索道の参照ファイル（ワイヤ及び離隔検討の登録データ）の選択・一覧・読込・保存。
''' ファイルの形式は DblSakuCal の ModKansuu が持ちます（1 ファイル 1 DataSet）。
''' </summary>
Module modFileIO

    ''' <summary>参照ファイル 1 件の概要</summary>
    Public Structure FDATA
        ''' <summary>ファイルのフルパス</summary>
        Dim name As String
        ''' <summary>読み込めるファイルか</summary>
        Dim ok As Boolean
        ''' <summary>索道名</summary>
        Dim saku As String
        ''' <summary>更新日</summary>
        Dim upDate As Date
        ''' <summary>主索の最大張力 Tsmax（0 = CGS[kgf]、1 = SI[kN]）: ワイヤ検討結果の HSAKUTMAX</summary>
        Dim tsmax() As Double
        ''' <summary>横行索の最大張力 Tomax（0 = CGS[kgf]、1 = SI[kN]）: ワイヤ検討結果の TSMAX1</summary>
        Dim tomax() As Double
        ''' <summary>巻上索の最大張力 Tmmax（0 = CGS[kgf]、1 = SI[kN]）: ワイヤ検討結果の TNMAX</summary>
        Dim tmmax() As Double
    End Structure

    ''' <summary>
    ''' 参照ファイルのフォルダを選択します。
    ''' </summary>
    ''' <param name="mode">1 = ワイヤ・支柱、0 = 軌索（どちらもキャリア索道の参照ファイル）</param>
    ''' <returns>フォルダ。キャンセル時は ""</returns>
    Public Function FolderDataImport(ByVal mode As Integer) As String
        Return ModKansuu.FolderDataImport()
    End Function

    ''' <summary>
    ''' フォルダ内の参照ファイルを取得します。
    ''' </summary>
    ''' <param name="folder">フォルダ</param>
    ''' <param name="files">参照ファイルのフルパス</param>
    ''' <returns>参照ファイルの数</returns>
    Public Function GetInsideFolderFilePass(ByVal folder As String, ByRef files() As String) As Integer
        ' The array comes straight from ModKansuu, and the count returned is just its length, so
        ' callers may use either.
        files = ModKansuu.DataFilePaths(folder)
        Return files.Length
    End Function

    ''' <summary>
    ''' 参照ファイルごとの概要（索道名・更新日・最大張力）を読み込みます。読めないファイルは ok = False です。
    ''' </summary>
    Public Sub modDataFileGet(ByVal filePass() As String, ByRef data() As FDATA)
        ' ReDim gives one entry per path; for an empty filePass the upper bound is -1, which makes
        ' an empty array, and the loop does not run.
        ReDim data(filePass.Length - 1)

        For i As Integer = 0 To filePass.Length - 1
            data(i).name = filePass(i)
            data(i).ok = False
            data(i).saku = ""
            ' The update date is the file's last write time, so it is filled in even when the file
            ' fails to load below.
            data(i).upDate = File.GetLastWriteTime(filePass(i))
            ' Each tension array has two slots, index 0 = CGS and 1 = SI, matching rows 0 and 1 of
            ' ワイヤ検討結果; they stay 0 for a file that cannot be read.
            data(i).tsmax = New Double(1) {}
            data(i).tomax = New Double(1) {}
            data(i).tmmax = New Double(1) {}

            ' A Nothing DataSet marks a file ModKansuu could not load, and the entry then keeps ok
            ' = False and the defaults above.
            Dim ds As DataSet = ModKansuu.DataFileLoad(filePass(i))
            If ds IsNot Nothing Then
                data(i).ok = True
                data(i).saku = ds.Tables("索道名").Rows(0).Item("索道名").ToString
                Dim kekka As DataTable = ds.Tables("ワイヤ検討結果")
                ' tani reads rows 0 and 1 of the result table, so a loaded file needs at least two
                ' result rows, or Rows(tani) throws.
                For tani As Integer = 0 To 1
                    data(i).tsmax(tani) = CDbl(kekka.Rows(tani).Item("HSAKUTMAX"))
                    data(i).tomax(tani) = CDbl(kekka.Rows(tani).Item("TSMAX1"))
                    data(i).tmmax(tani) = CDbl(kekka.Rows(tani).Item("TNMAX"))
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' 参照ファイルを読み込みます。
    ''' </summary>
    ''' <param name="fileName">ファイルのフルパス</param>
    ''' <param name="wire">True = ワイヤ及び離隔検討（g_*）、False = 支柱の荷重計算（g_*_s）へ読み込む</param>
    ''' <returns>True = 正常、False = 読込エラー（メッセージ表示済み）</returns>
    Public Function fileImport(ByVal fileName As String, ByVal wire As Boolean) As Boolean
        Dim ds As DataSet = ModKansuu.DataFileLoad(fileName)
        ' The error is shown here, so callers only check the Boolean and must not show their own
        ' message.
        If ds Is Nothing Then
            MessageBoxCust.Show("ファイルを読み込めませんでした。" & vbNewLine & Path.GetFileName(fileName), _
                                "読込エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' All six tables are taken before the Clear below; the local variables keep them alive
        ' after they leave the DataSet.
        Dim sakuName As String = ds.Tables("索道名").Rows(0).Item("索道名").ToString
        Dim keidt As DataTable = ds.Tables("径間データ")
        Dim kenKeidt As DataTable = ds.Tables("検討径間データ")
        Dim wiredt As DataTable = ds.Tables("入力ワイヤデータ")
        Dim sekkeidt As DataTable = ds.Tables("設計条件データ")
        Dim kekka As DataTable = ds.Tables("ワイヤ検討結果")
        ' テーブルを DataSet から外す（次の登録で別の DataSet に加えられるように）
        ds.Tables.Clear()

        ' True fills the wire-study globals and recounts the spans from the loaded tables; False
        ' fills the *_s copies the pole sheets read, and no counts are stored for them.
        If wire Then
            g_SakuName = sakuName
            g_Keidt = keidt
            g_KenKeidt = kenKeidt
            g_Wiredt = wiredt
            g_Sekkeidt = sekkeidt
            g_RikakuResult = kekka
            g_intSakudoSu = keidt.Rows.Count
            g_intRikakuSu = kenKeidt.Rows.Count
        Else
            g_SakuName_s = sakuName
            g_Keidt_s = keidt
            g_KenKeidt_s = kenKeidt
            g_Wiredt_s = wiredt
            g_Sekkeidt_s = sekkeidt
            g_RikakuResult_s = kekka
        End If

        Return True
    End Function

    ''' <summary>
    ''' 登録データ（索道名・径間データ・検討径間データ・入力ワイヤデータ・設計条件データ・ワイヤ検討結果）を保存します。
    ''' </summary>
    ''' <param name="ds">登録データ</param>
    ''' <returns>保存したファイルのフルパス。キャンセル・失敗時は ""</returns>
    Public Function dataSaveBin(ByVal ds As DataSet) As String
        ' Using disposes the dialog on every return path, including cancel and a failed save.
        Using dlg As New SaveFileDialog
            dlg.Title = "キャリア索道の参照ファイルの登録"
            dlg.Filter = "キャリア索道の参照ファイル (*" & ModKansuu.DATA_FILE_EXT & ")|*" & ModKansuu.DATA_FILE_EXT
            dlg.DefaultExt = ModKansuu.DATA_FILE_EXT
            ' The suggested name is the ropeway name from the first row of 索道名 plus the data
            ' extension.
            dlg.FileName = ds.Tables("索道名").Rows(0).Item("索道名").ToString & ModKansuu.DATA_FILE_EXT
            If dlg.ShowDialog() <> DialogResult.OK Then
                Return ""
            End If

            Try
                ModKansuu.DataFileSave(ds, dlg.FileName)
            Catch ex As Exception
                MessageBoxCust.Show("登録に失敗しました。" & vbNewLine & ex.Message, "登録エラー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return ""
            End Try

            ' The full path shown in the message is the same path that is returned.
            MessageBoxCust.Show("登録しました。" & vbNewLine & dlg.FileName, "登録", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dlg.FileName
        End Using
    End Function

End Module
