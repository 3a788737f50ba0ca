<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireMakisakukekka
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
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblAnzen = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblThmax_uni = New System.Windows.Forms.Label
        Me.lblTh_uni = New System.Windows.Forms.Label
        Me.lblsf4 = New System.Windows.Forms.Label
        Me.lblThmax = New System.Windows.Forms.Label
        Me.lblTh = New System.Windows.Forms.Label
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
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblAnzen)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblThmax_uni)
        Me.GroupBox1.Controls.Add(Me.lblTh_uni)
        Me.GroupBox1.Controls.Add(Me.lblsf4)
        Me.GroupBox1.Controls.Add(Me.lblThmax)
        Me.GroupBox1.Controls.Add(Me.lblTh)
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Crimson
        Me.Label10.Location = New System.Drawing.Point(423, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "～NOT OK"
        '
        'lblAnzen
        '
        Me.lblAnzen.AutoSize = True
        Me.lblAnzen.ForeColor = System.Drawing.Color.Crimson
        Me.lblAnzen.Location = New System.Drawing.Point(357, 117)
        Me.lblAnzen.Name = "lblAnzen"
        Me.lblAnzen.Size = New System.Drawing.Size(59, 12)
        Me.lblAnzen.TabIndex = 5
        Me.lblAnzen.Text = "MakiAnzen"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Crimson
        Me.Label9.Location = New System.Drawing.Point(339, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 12)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "<"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Crimson
        Me.Label8.Location = New System.Drawing.Point(126, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "∴Tm/Tmmax ( sf4 ) ="
        '
        'lblThmax_uni
        '
        Me.lblThmax_uni.AutoSize = True
        Me.lblThmax_uni.Location = New System.Drawing.Point(377, 63)
        Me.lblThmax_uni.Name = "lblThmax_uni"
        Me.lblThmax_uni.Size = New System.Drawing.Size(17, 12)
        Me.lblThmax_uni.TabIndex = 3
        Me.lblThmax_uni.Text = "kN"
        '
        'lblTh_uni
        '
        Me.lblTh_uni.AutoSize = True
        Me.lblTh_uni.Location = New System.Drawing.Point(376, 33)
        Me.lblTh_uni.Name = "lblTh_uni"
        Me.lblTh_uni.Size = New System.Drawing.Size(17, 12)
        Me.lblTh_uni.TabIndex = 3
        Me.lblTh_uni.Text = "kN"
        '
        'lblsf4
        '
        Me.lblsf4.AutoSize = True
        Me.lblsf4.ForeColor = System.Drawing.Color.Crimson
        Me.lblsf4.Location = New System.Drawing.Point(270, 117)
        Me.lblsf4.Name = "lblsf4"
        Me.lblsf4.Size = New System.Drawing.Size(59, 12)
        Me.lblsf4.TabIndex = 2
        Me.lblsf4.Text = "*********"
        '
        'lblThmax
        '
        Me.lblThmax.AutoSize = True
        Me.lblThmax.Location = New System.Drawing.Point(293, 63)
        Me.lblThmax.Name = "lblThmax"
        Me.lblThmax.Size = New System.Drawing.Size(59, 12)
        Me.lblThmax.TabIndex = 2
        Me.lblThmax.Text = "*********"
        '
        'lblTh
        '
        Me.lblTh.AutoSize = True
        Me.lblTh.Location = New System.Drawing.Point(291, 33)
        Me.lblTh.Name = "lblTh"
        Me.lblTh.Size = New System.Drawing.Size(59, 12)
        Me.lblTh.TabIndex = 2
        Me.lblTh.Text = "*********"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "最大張力　(Tmmax) ="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(140, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "巻上索切断荷重　(Tm) ="
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(126, 9)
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
        Me.btnPre.Location = New System.Drawing.Point(6, 9)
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
        Me.GroupBox2.Size = New System.Drawing.Size(242, 39)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'FrmWireMakisakukekka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(669, 210)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmWireMakisakukekka"
        Me.Text = "エンドレスタイラキャリア索道（ワイヤ及び離隔検討結果）"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTh As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblThmax_uni As System.Windows.Forms.Label
    Friend WithEvents lblTh_uni As System.Windows.Forms.Label
    Friend WithEvents lblThmax As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblsf4 As System.Windows.Forms.Label
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnzen As System.Windows.Forms.Label
End Class
