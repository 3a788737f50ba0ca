' Designer half of a partial Windows form that disposes its component container and declares its
' menu items, the form references m_preForm and m_nextForm, and public fields that other code
' reads or sets.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConInput
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, and only when the designer
            ' created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is still disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these menu items' events.
    ''' </summary>
    Friend WithEvents tsmMasatsukeisu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKyoyoufutyaku As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWireMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKouzaikyoyou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    Private m_preForm As Form
    Private m_nextForm As Form
    Private m_tani As String

    '単位変換中か判定

    '参照画面
    Public FrmConSansyo1 As FrmConSansyo

    'メニュー画面から参照・データ数→呼ばれているか
    Public DataKaju As String

    ''' <summary>
    ''' Defaults to False until some code sets it.
    ''' </summary>
    Public TaniCheckFlg As Boolean
End Class
