<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireOkosakuKekka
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblAnzen = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblTsmax_uni = New System.Windows.Forms.Label
        Me.lblTs_uni = New System.Windows.Forms.Label
        Me.lblsf3 = New System.Windows.Forms.Label
        Me.lblTsmax = New System.Windows.Forms.Label
        Me.lblTs = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lblAnzen)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblTsmax_uni)
        Me.GroupBox1.Controls.Add(Me.lblTs_uni)
        Me.GroupBox1.Controls.Add(Me.lblsf3)
        Me.GroupBox1.Controls.Add(Me.lblTsmax)
        Me.GroupBox1.Controls.Add(Me.lblTs)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(650, 145)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "荷重負荷時"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Crimson
        Me.Label11.Location = New System.Drawing.Point(441, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "～NOT OK"
        '
        'lblAnzen
        '
        Me.lblAnzen.AutoSize = True
        Me.lblAnzen.BackColor = System.Drawing.SystemColors.Control
        Me.lblAnzen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAnzen.ForeColor = System.Drawing.Color.Crimson
        Me.lblAnzen.Location = New System.Drawing.Point(369, 108)
        Me.lblAnzen.Name = "lblAnzen"
        Me.lblAnzen.Size = New System.Drawing.Size(65, 12)
        Me.lblAnzen.TabIndex = 5
        Me.lblAnzen.Text = "OukouAnzen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Crimson
        Me.Label10.Location = New System.Drawing.Point(354, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 12)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "<"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Crimson
        Me.Label8.Location = New System.Drawing.Point(129, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "∴To/Tomax ( =sf3 ) ="
        '
        'lblTsmax_uni
        '
        Me.lblTsmax_uni.AutoSize = True
        Me.lblTsmax_uni.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsmax_uni.Location = New System.Drawing.Point(354, 64)
        Me.lblTsmax_uni.Name = "lblTsmax_uni"
        Me.lblTsmax_uni.Size = New System.Drawing.Size(17, 12)
        Me.lblTsmax_uni.TabIndex = 3
        Me.lblTsmax_uni.Text = "kN"
        '
        'lblTs_uni
        '
        Me.lblTs_uni.AutoSize = True
        Me.lblTs_uni.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs_uni.Location = New System.Drawing.Point(354, 31)
        Me.lblTs_uni.Name = "lblTs_uni"
        Me.lblTs_uni.Size = New System.Drawing.Size(17, 12)
        Me.lblTs_uni.TabIndex = 3
        Me.lblTs_uni.Text = "kN"
        '
        'lblsf3
        '
        Me.lblsf3.AutoSize = True
        Me.lblsf3.BackColor = System.Drawing.SystemColors.Control
        Me.lblsf3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsf3.ForeColor = System.Drawing.Color.Crimson
        Me.lblsf3.Location = New System.Drawing.Point(276, 108)
        Me.lblsf3.Name = "lblsf3"
        Me.lblsf3.Size = New System.Drawing.Size(53, 12)
        Me.lblsf3.TabIndex = 2
        Me.lblsf3.Text = "********"
        '
        'lblTsmax
        '
        Me.lblTsmax.AutoSize = True
        Me.lblTsmax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsmax.Location = New System.Drawing.Point(276, 64)
        Me.lblTsmax.Name = "lblTsmax"
        Me.lblTsmax.Size = New System.Drawing.Size(53, 12)
        Me.lblTsmax.TabIndex = 2
        Me.lblTsmax.Text = "********"
        '
        'lblTs
        '
        Me.lblTs.AutoSize = True
        Me.lblTs.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTs.Location = New System.Drawing.Point(276, 31)
        Me.lblTs.Name = "lblTs"
        Me.lblTs.Size = New System.Drawing.Size(53, 12)
        Me.lblTs.TabIndex = 2
        Me.lblTs.Text = "********"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(135, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "最大張力　(Tomax)　="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(117, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "横行索切断荷重　(To)　="
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(126, 10)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMenu.TabIndex = 3
        Me.btnMenu.Tag = "2"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(6, 10)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(113, 25)
        Me.btnPre.TabIndex = 3
        Me.btnPre.Tag = "1"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Controls.Add(Me.btnMenu)
        Me.GroupBox2.Location = New System.Drawing.Point(414, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 38)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'FrmWireOkosakuKekka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 210)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmWireOkosakuKekka"
        Me.Text = "エンドレスタイラキャリア索道(横行索の強度検討結果)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTs As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblTsmax_uni As System.Windows.Forms.Label
    Friend WithEvents lblTs_uni As System.Windows.Forms.Label
    Friend WithEvents lblTsmax As System.Windows.Forms.Label
    Friend WithEvents lblsf3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnzen As System.Windows.Forms.Label
End Class
