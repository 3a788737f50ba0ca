<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEndlessT
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnWire = New System.Windows.Forms.Button
        Me.btnShityuu = New System.Windows.Forms.Button
        Me.btnKisaku = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.btnEnd = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmToolMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDataMent = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVer = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnWire
        '
        Me.btnWire.Location = New System.Drawing.Point(26, 18)
        Me.btnWire.Name = "btnWire"
        Me.btnWire.Size = New System.Drawing.Size(137, 36)
        Me.btnWire.TabIndex = 0
        Me.btnWire.Text = "ワイヤ及び離隔検討"
        Me.btnWire.UseVisualStyleBackColor = True
        '
        'btnShityuu
        '
        Me.btnShityuu.Location = New System.Drawing.Point(26, 60)
        Me.btnShityuu.Name = "btnShityuu"
        Me.btnShityuu.Size = New System.Drawing.Size(137, 36)
        Me.btnShityuu.TabIndex = 1
        Me.btnShityuu.Text = "支柱の荷重計算"
        Me.btnShityuu.UseVisualStyleBackColor = True
        '
        'btnKisaku
        '
        Me.btnKisaku.Location = New System.Drawing.Point(26, 102)
        Me.btnKisaku.Name = "btnKisaku"
        Me.btnKisaku.Size = New System.Drawing.Size(137, 36)
        Me.btnKisaku.TabIndex = 2
        Me.btnKisaku.Text = "軌索の引き留め基礎"
        Me.btnKisaku.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(26, 144)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(137, 35)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "一括印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.btnKisaku)
        Me.GroupBox1.Controls.Add(Me.btnShityuu)
        Me.GroupBox1.Controls.Add(Me.btnWire)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 184)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "メニュー"
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(194, 23)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(333, 184)
        Me.gpbMessage.TabIndex = 9
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.Location = New System.Drawing.Point(6, 15)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.Size = New System.Drawing.Size(318, 165)
        Me.rtxtMessage.TabIndex = 0
        Me.rtxtMessage.Text = ""
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(390, 215)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(137, 36)
        Me.btnEnd.TabIndex = 6
        Me.btnEnd.Text = "終了"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.tsmToolMenu, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(537, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(109, 22)
        Me.tsmExit.Text = "終了(&X)"
        '
        'tsmToolMenu
        '
        Me.tsmToolMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDataMent})
        Me.tsmToolMenu.Name = "tsmToolMenu"
        Me.tsmToolMenu.Size = New System.Drawing.Size(61, 20)
        Me.tsmToolMenu.Text = "ツール(&T)"
        '
        'tsmDataMent
        '
        Me.tsmDataMent.Name = "tsmDataMent"
        Me.tsmDataMent.Size = New System.Drawing.Size(152, 22)
        Me.tsmDataMent.Text = "データメンテナンス"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator5, Me.tsmVer})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'tsmVer
        '
        Me.tsmVer.Name = "tsmVer"
        Me.tsmVer.Size = New System.Drawing.Size(161, 22)
        Me.tsmVer.Text = "バージョン情報(&A)..."
        '
        'FrmEndlessT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 257)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEndlessT"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算"
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbMessage.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnWire As System.Windows.Forms.Button
    Friend WithEvents btnShityuu As System.Windows.Forms.Button
    Friend WithEvents btnKisaku As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmVer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDataMent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
End Class
