''' <summary>
''' メイン画面
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components; it can be Nothing when none were created, which Dispose
    ''' checks for.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Handles clause on these controls bind automatically whenever a field is
    ''' assigned, so replacing a control rewires its handlers.
    ''' </summary>
    Friend WithEvents lblTaniJyuuryou2 As System.Windows.Forms.Label
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSankouRendou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmTaniTransCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWireMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMokuzaiSyogen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJibanSyogen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblRaltaniaKyoyouMage2 As System.Windows.Forms.Label
    Friend WithEvents lblWireToritsukeichi2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

#Region "変数"

    ''' <summary>
    ''' Shared, so every FrmMain instance sees this one reference.
    ''' </summary>
    Private Shared _IstFrmMain As FrmMain

    ''' <summary>
    ''' Being a Boolean field, it starts as False until something sets it.
    ''' </summary>
    Private _sakudouRendou As Boolean   '作動構図

#End Region

    ''' <summary>
    ''' Keeps the debugger from stepping into this designer-style cleanup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not during
            ' finalization, and are skipped when the container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Lets the base Form release its own window resources after the components are cleaned
            ' up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
