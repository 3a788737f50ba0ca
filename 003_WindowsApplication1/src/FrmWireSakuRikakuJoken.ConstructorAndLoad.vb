' Builds the form: the constructor creates the designer controls, sets the icon, then runs grid
' setup, settings loading, scope, help messages and wire-data loading in that order, and reads the
' unit setting last; on Load the form is centered.
Option Explicit On

Partial Public Class FrmWireSakuRikakuJoken
    Inherits BaseForm

    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox

    Dim m_sansyo As Boolean = False

    ''' <summary>ワイヤ・ロープデータ（Wire.mdb の WireData、cmbWireSet で取得）</summary>
    Public dt As New DataTable

#Region "起動時の処理"
    ''' <summary>初期処理</summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '-- アイコンの設定
        Me.Icon = My.Resources.icon

        '-- 表示
        DataGridSetting1()    '表示

        LoadSetting()

        '-- コンボボックス編集禁止用設定
        cmbKeikan.ContextMenu = New ContextMenu
        ' An empty ContextMenu replaces the default right-click menu on each of these five combo
        ' boxes.
        cmbRikakuKeikan.ContextMenu = New ContextMenu
        cmbWireSyu.ContextMenu = New ContextMenu
        cmbWireYoko.ContextMenu = New ContextMenu
        cmbWireMaki.ContextMenu = New ContextMenu
        setScope()
        setHelpMsg()
        cmbWireSet()
        ' Assigned only after every setup call above has already run.
        m_tani = My.Settings.TaniTrans

    End Sub

    Private Sub FrmWireSakuRikakuJoken_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gslsn08.Sys.FormControl.CenterPosition(Me)
    End Sub
#End Region    '起動時の処理

End Class
