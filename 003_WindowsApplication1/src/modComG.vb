' Shared helpers for ending the program and returning to the main menu, plus a rounding helper.
' GComMainSet must run first: it stores the main form that GComAppEnd, FormEnableRestore and
' GComMainShow all use, and it hooks the idle handler and the message filter. GComAppEnd and the
' filter share m_appEndAsked, so that one WM_CLOSE arriving right after an exit prompt is dropped.
Imports PLCMessage

Module modComG
    Private m_mainForm As Form
    Private m_appEndAsked As Boolean
    Private ReadOnly m_closeFilter As New TitleBarCloseFilter
    Public Function ToRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer) As Double
        Dim result As Decimal
        result = 0D

        Dim evaluate As Decimal
        evaluate = Convert.ToDecimal(Math.Pow(10, Convert.ToDouble(DecPoint)))

        ' Rounds half away from zero to DecPoint places. With DecPoint 1, 1.25 gives
        ' Floor(12.5+0.5)/10 = 1.3, and -1.25 gives Ceiling(-12.5-0.5)/10 = -1.3; zero takes the
        ' Else branch and stays 0.
        If value > 0D Then
            result = Math.Floor(value * evaluate + 0.5D) / evaluate
        Else
            result = Math.Ceiling(value * evaluate - 0.5D) / evaluate
        End If

        Return Convert.ToDouble(result)
    End Function

    ''アプリケーションを終了処理終了
    ''' <summary>
    ''' Mono は無効な画面を閉じず（開いた画面の下でメイン画面は無効）、モーダル画面の下で閉じたメイン画面では
    ''' Application.Run が終わらない。Windows と同じく確認（メイン画面の FormClosing）が出るよう閉じる間だけ有効にし、
    ''' いいえなら元に戻し、はいならここで終了する。
    ''' </summary>
    Public Sub GComAppEnd()
        Dim enabled As Boolean = m_mainForm.Enabled
        m_mainForm.Enabled = True
        m_mainForm.Close()
        ' Close runs the main form's FormClosing prompt; a disposed form means the close went
        ' through, so the process ends here.
        If m_mainForm.IsDisposed Then Environment.Exit(0)
        m_mainForm.Enabled = enabled
        m_appEndAsked = True
    End Sub

    ''メインフォーム設定
    Public Sub GComMainSet(ByVal mainFrm As Form)
        m_mainForm = mainFrm
        ' Removing before adding keeps repeated calls from subscribing the idle handler or the
        ' filter twice; the single m_closeFilter instance makes the removal match.
        RemoveHandler Application.Idle, AddressOf FormEnableRestore
        AddHandler Application.Idle, AddressOf FormEnableRestore
        Application.RemoveMessageFilter(m_closeFilter)
        Application.AddMessageFilter(m_closeFilter)
    End Sub

    ''' <summary>
    ''' Mono はタイトルバーの×を SC_CLOSE の後に WM_CLOSE でも送る。SC_CLOSE を GComAppEnd に回す画面は Windows では
    ''' 閉じないので、GComAppEnd の直後に来た WM_CLOSE は捨てる。
    ''' </summary>
    Private Class TitleBarCloseFilter
        Implements IMessageFilter
        Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements IMessageFilter.PreFilterMessage
            ' m_appEndAsked is cleared on every message, so only the very next message after
            ' GComAppEnd can be swallowed, and only if that message is WM_CLOSE.
            PreFilterMessage = m_appEndAsked AndAlso m.Msg = &H10   'WM_CLOSE
            m_appEndAsked = False
        End Function
    End Class

    ''' <summary>
    ''' Mono では、閉じずに非表示（Hide）で終わったモーダル画面が、表示中に無効にした画面を有効に戻さない
    ''' （前へ、メインメニューへで戻った画面が操作できなくなる）。Windows と同じく、最前面のモーダル画面
    ''' （無ければ表示中の全画面）を有効に戻す。
    ''' Mono の Application.Exit は全画面を閉じて破棄しても終了メッセージを一つしか送らず、外側のモーダル画面の
    ''' ループは画面の無いまま待ち続ける（終了後に出た画面も閉じない）。メイン画面が破棄されていれば、Windows と同じくここで終了する。
    ''' </summary>
    Private Sub FormEnableRestore(ByVal sender As Object, ByVal e As EventArgs)
        If m_mainForm.IsDisposed Then Environment.Exit(0)
        Dim top As Form = Nothing
        For Each f As Form In Application.OpenForms
            ' The last visible modal form in OpenForms order counts as the topmost.
            If f.Visible AndAlso f.Modal Then top = f
        Next
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso Not f.Enabled AndAlso (top Is Nothing OrElse f Is top) Then f.Enabled = True
        Next
    End Sub

    ''メインフォーム表示
    Public Function GComMainShow() As DialogResult
        Dim res As DialogResult = S017EndlessT.MSG_MainMenuRe()

        ' On any other answer the main form is left as it is; the caller acts on the returned
        ' result.
        If res = DialogResult.Yes Then
            m_mainForm.Show()
        End If

        Return res
    End Function
End Module
