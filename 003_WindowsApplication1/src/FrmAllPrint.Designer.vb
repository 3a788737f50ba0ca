<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAllPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkWire = New System.Windows.Forms.CheckBox
        Me.chkShityu = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkWire
        '
        Me.chkWire.AutoSize = True
        Me.chkWire.Location = New System.Drawing.Point(17, 19)
        Me.chkWire.Name = "chkWire"
        Me.chkWire.Size = New System.Drawing.Size(132, 16)
        Me.chkWire.TabIndex = 0
        Me.chkWire.Text = "ワイヤ及び離隔検討"
        Me.chkWire.UseVisualStyleBackColor = True
        '
        'chkShityu
        '
        Me.chkShityu.AutoSize = True
        Me.chkShityu.Location = New System.Drawing.Point(17, 41)
        Me.chkShityu.Name = "chkShityu"
        Me.chkShityu.Size = New System.Drawing.Size(108, 16)
        Me.chkShityu.TabIndex = 1
        Me.chkShityu.Text = "支柱の荷重計算"
        Me.chkShityu.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkShityu)
        Me.GroupBox1.Controls.Add(Me.chkWire)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 71)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "選択"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(180, 151)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 25)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(12, 151)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(100, 25)
        Me.btnPre.TabIndex = 5
        Me.btnPre.Text = "キャンセル"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(137, 21)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 6
        Me.rdoKgf.TabStop = True
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(6, 21)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 7
        Me.rdoKn.TabStop = True
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoKn)
        Me.GroupBox2.Controls.Add(Me.rdoKgf)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 57)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "単位選択"
        '
        'FrmAllPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 187)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnPre)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAllPrint"
        Me.Text = "一括印刷"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkWire As System.Windows.Forms.CheckBox
    Friend WithEvents chkShityu As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
