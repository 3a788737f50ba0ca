''' <summary>
''' Keeps a shared array of completion flags, one per calculation type, indexed by calcType. Other
''' code sets them with PINF_setCalcFin and reads them with PINF_getCalcFin, and PINF_CheckPrintItem
''' reports whether any flag is set.
''' </summary>
Module modPrintFin

    Const PRINTITEMNUM = 4
    Public Enum calcType
        WIRE = 0
        SHITU = 1
        MARU = 2
        CON = 3
        NUM = 4
    End Enum

    '系統毎のファイル名
    Dim m_CurrentDataFile As String

    '系統毎のファイル名の格納用フィールド 退避用
    Dim m_CurrentDataFileTmp
    ''' <summary>
    ''' 各計算書の完了をチェックする
    ''' </summary>
    ''' <remarks></remarks>
    Dim info(PRINTITEMNUM - 1) As Boolean

    Sub PINF_setCalcFin(ByVal calcType As calcType, ByVal fin As Boolean)
        ' Only WIRE through CON (0 to 3) fit the array; calcType.NUM (4) falls outside its bounds.
        info(calcType) = fin
    End Sub

    Private Sub PINF_resetALL()
        Dim i As Integer

        For i = 0 To PRINTITEMNUM - 1
            info(i) = False
        Next

    End Sub

    Public Function PINF_getCalcFin(ByVal calcType As calcType) As Boolean
        Return info(CInt(calcType))
    End Function

    Public Function PINF_CheckPrintItem() As Boolean
        Dim i As Integer = 0
        For i = 0 To PRINTITEMNUM - 1
            If info(i) Then
                Return True
            End If
        Next
        Return False
    End Function

End Module
