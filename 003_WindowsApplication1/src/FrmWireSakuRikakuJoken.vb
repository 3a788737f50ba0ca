' Declares the designer-held controls of a form built on BaseForm (several custom grids, two
' custom combo boxes, buttons, text boxes, grid columns and cut/copy/paste menu items) and
' releases the form's component container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmWireSakuRikakuJoken
    Inherits BaseForm

    'Form は dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class still releases the window and its controls
        ' even if disposing the component container throws.
        Try
            ' disposing is False when this runs from the finalizer, where other managed objects
            ' may already be finalized, so the container is only disposed on an explicit Dispose
            ' call; components stays Nothing when the form holds no container-held components,
            ' hence the Nothing check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing on lets the base class make the same choice between releasing
            ' managed objects and releasing only unmanaged ones.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these grids' events through Handles clauses, and assigning
    ''' a new object to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents DataGridView1 As DataGridView_Cust
    Friend WithEvents DataGridView_Syu As DataGridView_Cust
    Friend WithEvents DataGridView_Maki As DataGridView_Cust
    Friend WithEvents DataGridView_Yoko As DataGridView_Cust
    Friend WithEvents DataGridView2 As DataGridView_Cust
    Friend WithEvents cmbKeikan As cmb_Cust
    Friend WithEvents cmbRikakuKeikan As cmb_Cust
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnSankou As System.Windows.Forms.Button
    ''' <summary>
    ''' These menu items are held WithEvents so their Click handlers can bind with Handles clauses.
    ''' </summary>
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or set these text boxes directly, not
    ''' only this form.
    ''' </summary>
    Friend WithEvents txtSakuName As System.Windows.Forms.TextBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtv As System.Windows.Forms.TextBox
    Friend WithEvents txtAh As System.Windows.Forms.TextBox
    Friend WithEvents txtt As System.Windows.Forms.TextBox
    Friend WithEvents txth As System.Windows.Forms.TextBox
    Friend WithEvents txtP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtht As System.Windows.Forms.TextBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents txtη As System.Windows.Forms.TextBox
    Friend WithEvents txtuv As System.Windows.Forms.TextBox
    Friend WithEvents txtAr As System.Windows.Forms.TextBox
    Friend WithEvents txtL0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Columns are kept as fields so code can refer to each column object directly instead of
    ''' looking it up by index or name.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents MakiageAnzen As System.Windows.Forms.TextBox
    Friend WithEvents OukouAnzen As System.Windows.Forms.TextBox
    Friend WithEvents SyusakuAnzen As System.Windows.Forms.TextBox
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts as Nothing until some code assigns it, so any reader of this field must allow for
    ''' that.
    ''' </summary>
    Private m_tani As String

    ''' <summary>
    ''' &amp;H10 is 16, the Win32 WM_CLOSE message number that asks a window to close; comparing a
    ''' message's Msg value with it identifies a close request.
    ''' </summary>
    Const WM_CLOSE As Integer = &H10

End Class
