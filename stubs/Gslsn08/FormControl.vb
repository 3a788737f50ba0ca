' Stand-in for the maker's library Gslsn08 (it can't be had here), written from its callers
' (CenterPosition in every part's forms, ChangeFormSize in WindowsApplication1's Viewer).
Namespace Sys

    ''' <summary>
    ''' フォームの位置と大きさ
    ''' </summary>
    Public NotInheritable Class FormControl

        Private Sub New()
        End Sub

        ''' <summary>
        ''' フォームを画面(作業領域)の中央に移動させる。画面より大きい場合は左上に合わせる。
        ''' </summary>
        ''' <param name="frm">移動させたいフォーム</param>
        Public Shared Sub CenterPosition(ByVal frm As Form)
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            frm.StartPosition = FormStartPosition.Manual
            frm.Location = New Point(area.X + Math.Max(0, (area.Width - frm.Width) \ 2), _
                                     area.Y + Math.Max(0, (area.Height - frm.Height) \ 2))
        End Sub

        ''' <summary>
        ''' フォームのサイズを画面に合わせて変更する
        ''' </summary>
        ''' <param name="frm">サイズを変更するフォーム</param>
        ''' <param name="primary">プライマリースクリーンを基にする時True、フォームが属するスクリーンを基にする時False</param>
        ''' <param name="maxHeight">フォームの最大の高さ</param>
        ''' <param name="maxWidth">フォームの最大の幅</param>
        ''' <param name="marginTopBottom">画面の高さから除く余白</param>
        ''' <param name="marginLeftRight">画面の幅から除く余白</param>
        Public Shared Sub ChangeFormSize(ByVal frm As Form, ByVal primary As Boolean, _
                                         ByVal maxHeight As Integer, ByVal maxWidth As Integer, _
                                         Optional ByVal marginTopBottom As Integer = 0, _
                                         Optional ByVal marginLeftRight As Integer = 0)
            Dim area As Rectangle
            If primary Then
                area = Screen.PrimaryScreen.WorkingArea
            Else
                area = Screen.FromControl(frm).WorkingArea
            End If
            frm.Width = Math.Min(maxWidth, area.Width - marginLeftRight)
            frm.Height = Math.Min(maxHeight, area.Height - marginTopBottom)
        End Sub

    End Class

End Namespace
