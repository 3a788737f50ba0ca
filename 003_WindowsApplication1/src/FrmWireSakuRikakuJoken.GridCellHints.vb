' Shows a guidance message in rtxtMessage whenever the user enters a cell of one of the form's
' five grids, with one CellEnter handler per grid and one message per column. The handlers only
' set rtxtMessage.Text; none of them reads back or checks what the user types, so the ranges shown
' are text for the user. The main, traverse and hoist rope grids follow the same column layout and
' all read rdoKgf to pick kgf or kN units. DataGridView2's ℓ1 hint depends on the span lengths
' already entered in DataGridView1.
Imports System.Data.OleDb
Partial Public Class FrmWireSakuRikakuJoken
    Inherits WindowsApplication1.BaseForm

    ''' <summary>
    ''' Columns 0 to 3 describe the main rope's displayed properties and column 4 its editable
    ''' elastic modulus. A column with no matching case leaves the previous message on screen.
    ''' </summary>
    Private Sub DataGridView_Syu_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Syu.CellEnter

        Select Case e.ColumnIndex
            Case 0 : rtxtMessage.Text = "  <<" & "主索ワイヤ 径 Ds" & ">>" & vbCrLf & vbCrLf & _
                                     "　主索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"

            Case 1 : rtxtMessage.Text = "  <<" & "主索ワイヤ 単位重量 Ws" & ">>" & vbCrLf & vbCrLf & _
                                     "　主索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
            Case 2 : rtxtMessage.Text = "  <<" & "主索ワイヤ 断面積 As" & ">>" & vbCrLf & vbCrLf & _
                                     "　主索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
            ' The unit is read from rdoKgf at the moment the cell is entered, so toggling the
            ' radio button does not refresh a hint that is already showing until the next
            ' CellEnter.
            Case 3
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "主索ワイヤ 切断荷重 Ts" & ">>" & vbCrLf & vbCrLf & _
                                       "　主索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
                Else
                    rtxtMessage.Text = "  <<" & "主索ワイヤ 切断荷重 Ts" & ">>" & vbCrLf & vbCrLf & _
                                       "　主索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"
                End If

            ' The two ranges are the same modulus in different units: the kgf text is scaled by
            ' 10³ (1.000 to 20.000 × 10³ kgf/mm²), while the kN text is unscaled (10.00 to 200.00
            ' kN/mm²).
            Case 4
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "主索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "　主索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"
                Else
                    rtxtMessage.Text = "  <<" & "主索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "　主索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
                End If
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Traverse rope grid, with the same five-column layout and unit switching as the main rope
    ''' handler. Because there is no Case Else, any other column leaves the existing message
    ''' unchanged.
    ''' </summary>
    Private Sub DataGridView_Yoko_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Yoko.CellEnter
        Select Case e.ColumnIndex
            Case 0 : rtxtMessage.Text = "  <<" & "横行索ワイヤ 径 Do" & ">>" & vbCrLf & vbCrLf & _
                                     "　横行索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"

            Case 1 : rtxtMessage.Text = "  <<" & "横行索ワイヤ 単位重量 Wo" & ">>" & vbCrLf & vbCrLf & _
                                     "　横行索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
            Case 2 : rtxtMessage.Text = "  <<" & "横行索ワイヤ 断面積 Ao" & ">>" & vbCrLf & vbCrLf & _
                                     "　横行索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
            Case 3
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "横行索ワイヤ 切断荷重 To" & ">>" & vbCrLf & vbCrLf & _
                                       "　横行索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
                Else
                    rtxtMessage.Text = "  <<" & "横行索ワイヤ 切断荷重 To" & ">>" & vbCrLf & vbCrLf & _
                                       "　横行索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"
                End If
            Case 4
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "横行索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "　横行索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"
                Else
                    rtxtMessage.Text = "  <<" & "横行索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "　横行索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Hoist rope grid, with the same layout and rdoKgf unit rule as the main and traverse rope
    ''' handlers.
    ''' </summary>
    Private Sub DataGridView_Maki_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_Maki.CellEnter
        Select Case e.ColumnIndex
            Case 0 : rtxtMessage.Text = "  <<" & "巻上索ワイヤ 径 Dm" & ">>" & vbCrLf & vbCrLf & _
                                     "　巻上索ワイヤ 径を表示" & vbCrLf & " 【単位=mm】"

            Case 1 : rtxtMessage.Text = "  <<" & "巻上索ワイヤ 単位重量 Wm" & ">>" & vbCrLf & vbCrLf & _
                                     "　巻上索ワイヤ 単位重量を表示" & vbCrLf & " 【単位=kg/m】"
            Case 2 : rtxtMessage.Text = "  <<" & "巻上索ワイヤ 断面積 Am" & ">>" & vbCrLf & vbCrLf & _
                                     "　巻上索ワイヤ 断面積を表示" & vbCrLf & " 【単位=m㎡】"
            Case 3
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "巻上索ワイヤ 切断荷重 Tm" & ">>" & vbCrLf & vbCrLf & _
                                       "　巻上索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kgf】"
                Else
                    rtxtMessage.Text = "  <<" & "巻上索ワイヤ 切断荷重 Tm" & ">>" & vbCrLf & vbCrLf & _
                                       "　巻上索ワイヤ 切断荷重を表示" & vbCrLf & " 【単位=kN】"
                End If
            Case 4
                If rdoKgf.Checked = True Then
                    rtxtMessage.Text = "  <<" & "巻上索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "  巻上索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 1.000～20.000】" & vbCrLf & "  単位=kgf/m㎡ × 10³"
                Else
                    rtxtMessage.Text = "  <<" & "巻上索の弾性係数" & ">>" & vbCrLf & vbCrLf & _
                                       "　巻上索の弾性係数を入力" & vbCrLf & _
                                       "  【入力可能範囲 10.00～200.00】" & vbCrLf & "  単位=kN/m㎡"
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Span grid. Its column 1 holds the span length L, which DataGridView2_CellEnter later reads
    ''' by row to build the ℓ1 hint.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Select Case e.ColumnIndex
            ' Column 0 has no hint, so entering it keeps whatever message was last shown.
            Case 0

            Case 1 : rtxtMessage.Text = "  <<" & "径間長 L" & ">>" & vbCrLf & vbCrLf & _
                                         "　径間長 L を入力" & vbCrLf & _
                                         " 【入力可能範囲 1.0～999.0】"
            Case 2 : rtxtMessage.Text = "  <<" & "支持点高低差" & ">>" & vbCrLf & vbCrLf & _
                                         "  支持点高低差を入力" & vbCrLf & _
                                         "  【入力可能範囲 -200.0～200.0】"

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Study-span grid. Several of its hints are built at run time with Message.ms_maxmin instead
    ''' of using fixed range text.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        Dim tmp_Row As Integer, dblL As Double
        Dim tmp_text As String
        tmp_Row = e.RowIndex
        Select Case e.ColumnIndex
            ' The text of cmbKeikan and "1" go to Message.ms_maxmin, and the string it returns
            ' ends the message.
            Case 0 : rtxtMessage.Text = "  <<" & "検討径間 No" & ">>" & vbCrLf & vbCrLf & _
                                      "　検討径間 Noを入力" & vbCrLf & _
                                      Message.ms_maxmin(cmbKeikan.Text, "1")
            ' The ℓ1 hint uses the span length L of the span whose number is typed in column 0 of
            ' the same row.
            Case 1
                tmp_text = CStr(DataGridView2.Rows(tmp_Row).Cells(0).Value)
                ' An empty span number (CStr of Nothing also gives "") sets the length to 0, which
                ' is formatted as "0.0".
                If tmp_text = "" Then
                    dblL = 0
                Else
                    ' Span numbers start at 1 and rows start at 0, hence the -1. For example, span
                    ' "3" reads row 2 of DataGridView1, and a length of 120 there becomes "120.0"
                    ' for the hint.
                    dblL = CDbl(DataGridView1.Rows(CInt(CDbl(tmp_text) - 1)).Cells(1).Value)
                End If
                ' The span length is formatted with "###0.0" and passed with "1.0" to
                ' Message.ms_maxmin, which builds the last line of this message.
                rtxtMessage.Text = "  <<" & "ℓ1" & ">>" & vbCrLf & vbCrLf & _
                                    "　ℓ1を入力" & vbCrLf & _
                                    Message.ms_maxmin(Format(dblL, "###0.0"), "1.0")


            Case 2 : rtxtMessage.Text = "  <<" & "h1" & ">>" & vbCrLf & vbCrLf & _
                                        "　h1を入力" & vbCrLf & _
                                        " 【入力可能範囲 -200.0～200.0】"
            ' h2 has its own fixed range of 1.0 to 50.0, unlike the signed ±200.0 range used for
            ' h1 and for the support height difference.
            Case 3 : rtxtMessage.Text = "  <<" & "h2" & ">>" & vbCrLf & vbCrLf & _
                                       "　h2を入力" & vbCrLf & _
                                       " 【入力可能範囲 1.0～50.0】"

            Case Else

        End Select

    End Sub

End Class
