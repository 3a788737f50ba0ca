''' <summary>
''' Sub-report of S_ActRept_16_2 for an end pole (両端柱): the Hys derivation of S_ActRept_06_2_1
''' in CGS units (kgf, result row 0).
''' </summary>
Public Class S_ActRept_16_2_1
    Inherits S_ActRept_06_2_1

    Public Sub New()
        MyBase.New()
        m_unit = 0
    End Sub

End Class
