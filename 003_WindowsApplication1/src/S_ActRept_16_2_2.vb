''' <summary>
''' Sub-report of S_ActRept_16_2 for an intermediate pole (中間柱): the Hys derivation of
''' S_ActRept_06_2_2 in CGS units (kgf, result row 0).
''' </summary>
Public Class S_ActRept_16_2_2
    Inherits S_ActRept_06_2_2

    Public Sub New()
        MyBase.New()
        m_unit = 0
    End Sub

End Class
