' Stand-in for the maker's library PLCMessage (it can't be had here), written from its callers in
' DblSakuCal (FrmConInput): the messages of the concrete block program.

''' <summary>
''' コンクリートブロック(DblSakuCal)のメッセージ
''' </summary>
Public NotInheritable Class S008DblEndless
    Inherits MsgCommon

    Private Sub New()
    End Sub

    ''' <summary>単位系の切り替え確認 (FrmConInput の Clear_unit が消す入力値を示す)</summary>
    ''' <param name="msg">切り替え先の単位系</param>
    Public Shared Function MSG_UnitChange(ByVal msg As String) As DialogResult
        Return UnitChange(msg, "地盤の圧縮耐力度 q・床板側面圧縮耐力度 qf・基礎に加わる荷重 T・" & _
                          "許容付着応力 τ・許容引張応力度 σta・許容せん断応力度 σsa の入力値")
    End Function

    ''' <summary>未入力・未選択の項目を知らせる</summary>
    ''' <param name="ctl">未入力のコントロール。Tag に項目名を持つ</param>
    Public Shared Sub MSG_InputCheck(ByVal ctl As Control)
        Dim Item As String = Convert.ToString(ctl.Tag).Trim
        If TypeOf ctl Is ComboBox Then
            Warn("「" & Item & "」が選択されていません。", "入力チェック")
        Else
            Warn("「" & Item & "」が入力されていません。", "入力チェック")
        End If
    End Sub

End Class
