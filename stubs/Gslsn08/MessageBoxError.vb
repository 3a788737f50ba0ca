' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers
' (WindowsApplication1 My/MyApplication.vb, the handler for unhandled exceptions).
Namespace Win.Forms

    ''' <summary>
    ''' 処理されなかった例外をユーザーに知らせるメッセージボックス
    ''' </summary>
    Public NotInheritable Class MessageBoxError

        ''' <summary>
        ''' 例外を知らせた後の処理
        ''' </summary>
        Public Enum DialogResultMsg
            ''' <summary>アプリケーションを続ける</summary>
            [Continue]
            ''' <summary>アプリケーションを終了する</summary>
            [Exit]
        End Enum

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 例外の内容を表示する
        ''' </summary>
        ''' <param name="title">タイトル</param>
        ''' <param name="message">メッセージ</param>
        ''' <param name="e">処理されなかった例外のイベント引数</param>
        ''' <param name="exitApplication">表示後にアプリケーションを終了する場合True</param>
        Public Shared Function Show(ByVal title As String, ByVal message As String, _
                                    ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs, _
                                    Optional ByVal exitApplication As Boolean = False) As DialogResultMsg
            ' The caller's message comes first, then the exception's own text.
            Dim text As String = message
            If text <> "" Then text &= Environment.NewLine & Environment.NewLine
            text &= e.Exception.Message
            If exitApplication Then
                text &= Environment.NewLine & Environment.NewLine & "アプリケーションを終了します。"
            End If
            MessageBox.Show(text, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Only the "reinstall" errors pass True; the others let the application go on.
            e.ExitApplication = exitApplication
            If exitApplication Then Return DialogResultMsg.Exit
            Return DialogResultMsg.Continue
        End Function

    End Class

End Namespace
