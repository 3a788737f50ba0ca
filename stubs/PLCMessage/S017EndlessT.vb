' Stand-in for the maker's library PLCMessage (it can't be had here), written from its callers in
' WindowsApplication1 (FrmEndlessT, modComG, FrmShityuKaju, FrmWireSakuRikakuJoken, BaseForm,
' FrmAllPrint): the messages of the main program.

''' <summary>
''' キャリア索道設計(WindowsApplication1)のメッセージ
''' </summary>
Public NotInheritable Class S017EndlessT
    Inherits MsgCommon

    Private Sub New()
    End Sub

    ''' <summary>単位系の切り替え確認 (FrmWireSakuRikakuJoken の Clear_unit が消す入力値を示す)</summary>
    ''' <param name="msg">切り替え先の単位系</param>
    Public Shared Function MSG_UnitChange(ByVal msg As String) As DialogResult
        Return UnitChange(msg, "主索・横行索・巻上索のワイヤロープの選択とその諸元")
    End Function

    ''' <summary>数値でない入力を知らせる</summary>
    Public Shared Sub MSG_InputErr()
        Warn("入力形式が間違っています。" & Environment.NewLine & "数値を入力してください。", "入力エラー")
    End Sub

    ''' <summary>未入力の項目を知らせる</summary>
    ''' <param name="itemName">項目名</param>
    Public Shared Sub MSG_InputNull(ByVal itemName As String)
        Warn("「" & itemName.Trim & "」が未入力です。" & Environment.NewLine & _
             "入力項目を確認してください。", "未入力項目")
    End Sub

    ''' <summary>一括印刷: 計算の終わった項目がない</summary>
    Public Shared Sub MSG_ALLPRINT_NOTCALC()
        Warn("計算が終了した項目がありません。" & Environment.NewLine & _
             "各検討の計算を行ってから一括印刷してください。", "一括印刷")
    End Sub

    ''' <summary>一括印刷: 印刷する項目が選ばれていない</summary>
    Public Shared Sub MSG_ALLPRINT_NOTITEM()
        Warn("印刷する項目が選択されていません。", "一括印刷")
    End Sub

    ''' <summary>一括印刷: 単位系が選ばれていない</summary>
    Public Shared Sub MSG_ALLPRINT_NOTUNIT()
        Warn("印刷する単位系が選択されていません。", "一括印刷")
    End Sub

End Class
