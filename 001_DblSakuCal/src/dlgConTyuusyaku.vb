''' <summary>
''' Dialog that takes one annotation line for a report and prints it. Typing is capped at 60
''' Shift_JIS bytes. The caller sets the two flags with TaniServe before OK is pressed. OK stores
''' the text in ipBox, passes the flags to the report form's PrintData, shows that report modally
''' and then disposes it.
''' </summary>
Public Class dlgConTyuusyaku
    '連続打設用レポートのための注釈はりつけ　ver1.00.01　2012.11.08

    Public FrmActRpt1 As FrmConActRpt

    Public ShowTani As Boolean  '「単位」印字用フラグ-　VER1.00.01 2012.12.10
    Public AnkaFlg As Boolean   '「安課」代入 -　VER1.00.16 2014.02.06

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Disabling the button stops a second click while the rest of this handler still runs
        ' after Close.
        Me.OK_Button.Enabled = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

        Try
        Catch ex As Exception
            '印字中に中止などを行うとObject.Disposedエラーが発生する
            FrmActRpt1.Dispose()        '20120724 追加
        End Try
        ' A new report form is made when the caller supplied none or a previous OK disposed it.
        If FrmActRpt1 Is Nothing Then
            FrmActRpt1 = New FrmConActRpt
        End If

        '無筋の場合でもここで代入
        ipBox = txtTyuusyaku.Text

        FrmActRpt1.PrintData(ShowTani, AnkaFlg) '単位印字用フラグの受け渡し　VER1.00.01 2012.12.10  ﾌﾗｸクラスへ

        'レポートの印刷
        FrmActRpt1.ShowInTaskbar = False
        FrmActRpt1.ShowDialog(Me)
        FrmActRpt1.Close()

        FrmActRpt1.Dispose()
        ' Clearing the field makes the next OK build a fresh report form.
        FrmActRpt1 = Nothing

    End Sub

    Private Sub txtTyuusyaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTyuusyaku.KeyPress
        '文字サイズでチェック
        Dim currentText As String
        Dim count As Integer
        Dim sjisEnc As System.Text.Encoding

        currentText = txtTyuusyaku.Text                             'テストする文字列

        sjisEnc = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' For example, 29 full-width characters (58 bytes) plus one more full-width key gives 60
        ' and is accepted.
        count = sjisEnc.GetByteCount(currentText & e.KeyChar) 'shift-jis byte length


        ' The count includes the character of this key. A full-width character is 2 bytes in
        ' Shift_JIS, so 60 bytes means 30 full-width or 60 half-width characters.
        If count > 60 Then
            ' Enter must be handled here because the next step blanks it, so the later Enter check
            ' no longer matches.
            If e.KeyChar = vbCr Then SelectNextControl(ActiveControl, True, True, True, True)

            ' Backspace and "." still pass once the limit is reached, so the text can still be
            ' shortened.
            If Not e.KeyChar = CChar(vbBack) And Not e.KeyChar = "." Then       ' (.)はFLGでもありうる
                e.KeyChar = ""
                e.Handled = False
            End If
        End If

        If e.KeyChar = vbCr Then SelectNextControl(ActiveControl, True, True, True, True)
    End Sub

    Public Sub TaniServe(ByVal Tani As Boolean, ByVal Anka As Boolean)
        ShowTani = Tani
        AnkaFlg = Anka
    End Sub

End Class
