' Handles application startup and unhandled exceptions. Startup shows a FrmHsck form keyed by the
' assembly's GUID attribute and starts a 10-second timer. The first tick ends the process with
' exit code 1 unless FrmHsck.IstFrmHaspCheck then holds an undisposed form; otherwise it stops and
' disposes the timer. Unhandled exceptions are mapped by type to a titled MessageBoxError dialog,
' and file-load failures first go to HspErrMsg, which can show its own message and request exit
' instead.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Gslsn08.Win.Forms
Imports gshsck


Namespace My

    Partial Friend Class MyApplication
        ''' <summary>動作試用期間であることを示します。</summary>
        Public Const TRIAL_PERIOD As Boolean = False

        ''' <summary>GUIDから起動チェック用フォームを生成します。</summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' NOTE : メソッド経由にするとこの時点で例外が発生してしまう（らしい）ので
            '        呼び出しは行わない。

            Dim ass As Assembly = Assembly.GetExecutingAssembly()
            ' The GUID comes from the assembly's own GuidAttribute, so the value passed to FrmHsck
            ' follows the project's assembly settings.
            Dim ga As GuidAttribute = DirectCast(Attribute.GetCustomAttribute( _
                ass, GetType(GuidAttribute)), GuidAttribute)

            ' The form is shown modelessly, so startup goes on to start the timer without waiting
            ' for it.
            CType(New FrmHsck(ga.Value), Control).Show()

            ' This is the Windows Forms timer, so Tick runs on the UI thread; 10000 ms gives
            ' FrmHsck.IstFrmHaspCheck ten seconds to be set before the first tick tests it.
            _Tmr = New Timer
            _Tmr.Interval = 10000
            AddHandler _Tmr.Tick, AddressOf CheckTmr_Tick
            _Tmr.Start()
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim d As MessageBoxError.DialogResultMsg
           
            ' The checks run in order and each matching branch returns, so one dialog is shown per
            ' exception; anything unmatched falls through to the generic 未知の例外 dialog with an
            ' empty message.
            Try
                If TypeOf e.Exception Is DivideByZeroException Then
                    d = MessageBoxError.Show( _
                        "0除算エラー", _
                        "0での除算が行われました。", _
                        e)
                    Return
                End If

                If TypeOf e.Exception Is IndexOutOfRangeException Then
                    d = MessageBoxError.Show( _
                        "境界外インデックスエラー", _
                        "境界外のインデック参照が行われました。", _
                        e)
                    Return
                End If

                If TypeOf e.Exception Is InvalidCastException Then
                    d = MessageBoxError.Show( _
                        "変換エラー", _
                        "型の変換に失敗しました。", _
                        e)
                    Return
                End If

                If (TypeOf e.Exception Is FileNotFoundException) Then
                    ' The three load-failure branches share one EDL01 message, which is skipped
                    ' whenever HspErrMsg has already handled the exception.
                    If HspErrMsg(e) Then Return
                    d = MessageBoxError.Show( _
                        "必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & Environment.NewLine & _
                        "　プログラムを再インストールしてください。", _
                        e, True)
                    Return
                End If

                If (TypeOf e.Exception Is FileLoadException) Then
                    If HspErrMsg(e) Then Return
                    d = MessageBoxError.Show( _
                        "必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & Environment.NewLine & _
                        "　プログラムを再インストールしてください。", _
                        e, True)
                    Return
                End If

                If (TypeOf e.Exception Is BadImageFormatException) Then
                    If HspErrMsg(e) Then Return
                    d = MessageBoxError.Show( _
                        "必要ファイルの読み込みエラー", _
                        "必要なファイルが見つからない為起動できませんでした。(EDL01)" & Environment.NewLine & _
                        "　プログラムを再インストールしてください。", _
                        e, True)
                    Return
                End If

                d = MessageBoxError.Show( _
                    "未知の例外", _
                    "", _
                    e)
            Catch
            End Try
        End Sub
        ''' <summary>
        ''' Returns True only for a file name containing "gshsck", using codes EH001 to EH003 for
        ''' FileNotFound, FileLoad and BadImageFormat. For example, a FileLoadException naming a
        ''' gshsck assembly shows (EH002) and sets ExitApplication.
        ''' </summary>
        Private Function HspErrMsg(ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) As Boolean
            Dim FileName As String = ""
            Dim StrId As String = ""

            If TypeOf e.Exception Is FileNotFoundException Then
                FileName = DirectCast(e.Exception, System.IO.FileNotFoundException).FileName
                StrId = "EH001"
            ElseIf TypeOf e.Exception Is FileLoadException Then
                FileName = DirectCast(e.Exception, System.IO.FileLoadException).FileName
                StrId = "EH002"
            ElseIf TypeOf e.Exception Is BadImageFormatException Then
                FileName = DirectCast(e.Exception, System.BadImageFormatException).FileName
                StrId = "EH003"
            End If
            ' A null or empty FileName, or any other file, returns False, so the caller shows the
            ' EDL01 dialog instead.
            If Not String.IsNullOrEmpty(FileName) AndAlso FileName.Contains("gshsck") Then
                Gslsn08.Win.Forms.MessageBoxCust.Show("必要なファイルが見つからない為起動できませんでした。(" & StrId & ")" & System.Environment.NewLine & "　プログラムを再インストールしてください。", "必要ファイルが見つかりません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.ExitApplication = True
                Return True
            End If
            Return False
        End Function

#Region " ハスプタイマー "
        Private _Tmr As Timer
        ''' <summary>
        ''' _FlagMsg is set before the error box is shown, so a tick re-entering while it is open
        ''' skips the block.
        ''' </summary>
        Private _FlagMsg As Boolean

        Private Sub CheckTmr_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
            If FrmHsck.IstFrmHaspCheck Is Nothing OrElse FrmHsck.IstFrmHaspCheck.IsDisposed Then
                If _FlagMsg = False Then
                    _FlagMsg = True
                    Gslsn08.Win.Forms.MessageBoxCust.Show("起動に失敗しました。(EH004)", "起動エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Environment.Exit(1)
                    _FlagMsg = False
                End If
            Else
                ' Once the form exists, the timer is stopped and disposed, so the check runs only
                ' on the first tick.
                _Tmr.Stop()
                _Tmr.Dispose()
            End If
        End Sub
#End Region

    End Class
End Namespace
