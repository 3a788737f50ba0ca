''' <summary>
''' Layout help for the pole sheets (S_ActRept_*) whose designer layout is lost: the controls that
''' no layout part places get a plain place, one after another in declaration order.
''' </summary>
Friend Module S_ActRept_Layout

    Private Const ROW_W As Single = 7.0!
    Private Const CELL_H As Single = 0.2!

    ''' <summary>
    ''' Places the controls left to right, cols cells of 0.2 inch height to a row of 7 inches, from
    ''' top down. A line becomes a point at its cell, as its length is not known.
    ''' </summary>
    ''' <returns>The top below the last row, for the section height.</returns>
    Friend Function PlainPlace(ByVal top As Single, ByVal cols As Integer, ByVal ParamArray ctrls() As DataDynamics.ActiveReports.ARControl) As Single
        Dim cellW As Single = ROW_W / cols
        Dim i As Integer
        For i = 0 To ctrls.Length - 1
            Dim x As Single = (i Mod cols) * cellW
            Dim y As Single = top + (i \ cols) * CELL_H
            If TypeOf ctrls(i) Is DataDynamics.ActiveReports.Line Then
                With CType(ctrls(i), DataDynamics.ActiveReports.Line)
                    .X1 = x
                    .X2 = x
                    .Y1 = y
                    .Y2 = y
                End With
            Else
                ctrls(i).Left = x
                ctrls(i).Top = y
                ctrls(i).Width = cellW
                ctrls(i).Height = CELL_H
            End If
        Next
        Return top + ((ctrls.Length + cols - 1) \ cols) * CELL_H
    End Function

End Module
