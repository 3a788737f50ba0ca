<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRaltania
    Inherits NegaRaltania.FrmMain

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRaltania))
        Me.btnPre = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnKeisan = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoTaniCgs
        '
        Me.rdoTaniCgs.Checked = True
        Me.rdoTaniCgs.Tag = True
        '
        'rdoTaniSI
        '
        Me.rdoTaniSI.TabStop = False
        Me.rdoTaniSI.Tag = False
        '
        'txtNegaKajyuu
        '
        Me.txtNegaKajyuu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNegaKajyuu.MaxLength = 5
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(12, 12)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(85, 21)
        Me.btnPre.TabIndex = 26
        Me.btnPre.Tag = "3"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMenu)
        Me.GroupBox1.Controls.Add(Me.btnKeisan)
        Me.GroupBox1.Controls.Add(Me.btnPre)
        Me.GroupBox1.Location = New System.Drawing.Point(592, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 40)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(194, 12)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 21)
        Me.btnMenu.TabIndex = 26
        Me.btnMenu.Tag = "0"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'btnKeisan
        '
        Me.btnKeisan.Location = New System.Drawing.Point(103, 12)
        Me.btnKeisan.Name = "btnKeisan"
        Me.btnKeisan.Size = New System.Drawing.Size(85, 21)
        Me.btnKeisan.TabIndex = 26
        Me.btnKeisan.Tag = "1"
        Me.btnKeisan.Text = "計算"
        Me.btnKeisan.UseVisualStyleBackColor = True
        '
        'FrmRaltania
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 488)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FrmRaltania"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算（根枷丸太基礎）"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnKeisan As System.Windows.Forms.Button

End Class
