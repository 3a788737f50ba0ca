' Stand-in for the maker's library gshsck, the check for a hardware licence key, written from its
' callers (WindowsApplication1 My/MyApplication.vb and FrmEndlessT.vb). The key is a device this
' machine does not have, and neither the key nor its driver can be had here, so the stand-in
' behaves as a machine with no key attached: the check always fails and IstFrmHaspCheck stays
' Nothing, and the program takes its own exit path.

''' <summary>
''' ハードウェアキーの確認画面
''' </summary>
Public Class FrmHsck
    Inherits Form

    ''' <summary>
    ''' キーの確認に通った確認画面。キーが接続されていない場合は Nothing
    ''' </summary>
    Public Shared ReadOnly IstFrmHaspCheck As FrmHsck

    ''' <summary>
    ''' 製品のGUIDに対応するキーを確認する画面を生成する
    ''' </summary>
    ''' <param name="guid">製品(実行ファイル)のGUID</param>
    Public Sub New(ByVal guid As String)
        ' The check runs out of sight.
        Me.ShowInTaskbar = False
        Me.Opacity = 0
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Size = New Size(1, 1)
        ' No key for this guid is attached, so IstFrmHaspCheck is left as Nothing.
    End Sub

End Class
