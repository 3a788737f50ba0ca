''' <summary>
''' 支柱の荷重計算結果 in CGS units: S_ActRept_Main with the sheets S_ActRept_12, S_ActRept_16_1
''' and S_ActRept_16_2.
''' </summary>
Public Class S_ActRept_MainCGS
    Inherits S_ActRept_Main

    Public Sub New()
        MyBase.New()
        m_unit = 0
    End Sub

End Class
