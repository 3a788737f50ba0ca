<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCalcTaniTrans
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnTrans = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.gbxkn_kgf = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtJyuuryou = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbNTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtNTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtNTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbKgfTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtKgfTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtKgfTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbxkn_kgf.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnTrans, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(307, 274)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'btnTrans
        '
        Me.btnTrans.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTrans.Location = New System.Drawing.Point(3, 3)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(67, 21)
        Me.btnTrans.TabIndex = 0
        Me.btnTrans.Text = "変換"
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(76, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(67, 21)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        '
        'gbxkn_kgf
        '
        Me.gbxkn_kgf.Controls.Add(Me.Label1)
        Me.gbxkn_kgf.Controls.Add(Me.cmbJyuuryou)
        Me.gbxkn_kgf.Controls.Add(Me.txtJyuuryouResult)
        Me.gbxkn_kgf.Controls.Add(Me.txtJyuuryou)
        Me.gbxkn_kgf.Location = New System.Drawing.Point(8, 24)
        Me.gbxkn_kgf.Name = "gbxkn_kgf"
        Me.gbxkn_kgf.Size = New System.Drawing.Size(448, 56)
        Me.gbxkn_kgf.TabIndex = 0
        Me.gbxkn_kgf.TabStop = False
        Me.gbxkn_kgf.Text = "KN ⇔ kgf"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "⇒"
        '
        'cmbJyuuryou
        '
        Me.cmbJyuuryou.FormattingEnabled = True
        Me.cmbJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbJyuuryou.Name = "cmbJyuuryou"
        Me.cmbJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbJyuuryou.TabIndex = 1
        '
        'txtJyuuryouResult
        '
        Me.txtJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtJyuuryouResult.Multiline = True
        Me.txtJyuuryouResult.Name = "txtJyuuryouResult"
        Me.txtJyuuryouResult.ReadOnly = True
        Me.txtJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtJyuuryouResult.TabIndex = 2
        Me.txtJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJyuuryou
        '
        Me.txtJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtJyuuryou.MaxLength = 10
        Me.txtJyuuryou.Multiline = True
        Me.txtJyuuryou.Name = "txtJyuuryou"
        Me.txtJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtJyuuryou.TabIndex = 0
        Me.txtJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbTaniJyuuryou)
        Me.GroupBox1.Controls.Add(Me.txtTaniJyuuryouResult)
        Me.GroupBox1.Controls.Add(Me.txtTaniJyuuryou)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "kgf/cm² ⇔ N/mm²"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "⇒"
        '
        'cmbTaniJyuuryou
        '
        Me.cmbTaniJyuuryou.FormattingEnabled = True
        Me.cmbTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbTaniJyuuryou.Name = "cmbTaniJyuuryou"
        Me.cmbTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbTaniJyuuryou.TabIndex = 1
        '
        'txtTaniJyuuryouResult
        '
        Me.txtTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtTaniJyuuryouResult.Multiline = True
        Me.txtTaniJyuuryouResult.Name = "txtTaniJyuuryouResult"
        Me.txtTaniJyuuryouResult.ReadOnly = True
        Me.txtTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtTaniJyuuryouResult.TabIndex = 2
        Me.txtTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTaniJyuuryou
        '
        Me.txtTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtTaniJyuuryou.MaxLength = 10
        Me.txtTaniJyuuryou.Multiline = True
        Me.txtTaniJyuuryou.Name = "txtTaniJyuuryou"
        Me.txtTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtTaniJyuuryou.TabIndex = 0
        Me.txtTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmbNTaniJyuuryou)
        Me.GroupBox2.Controls.Add(Me.txtNTaniJyuuryouResult)
        Me.GroupBox2.Controls.Add(Me.txtNTaniJyuuryou)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "N/mm² ⇔ N/cm²"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "⇒"
        '
        'cmbNTaniJyuuryou
        '
        Me.cmbNTaniJyuuryou.FormattingEnabled = True
        Me.cmbNTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbNTaniJyuuryou.Name = "cmbNTaniJyuuryou"
        Me.cmbNTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbNTaniJyuuryou.TabIndex = 1
        '
        'txtNTaniJyuuryouResult
        '
        Me.txtNTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtNTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtNTaniJyuuryouResult.Multiline = True
        Me.txtNTaniJyuuryouResult.Name = "txtNTaniJyuuryouResult"
        Me.txtNTaniJyuuryouResult.ReadOnly = True
        Me.txtNTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtNTaniJyuuryouResult.TabIndex = 2
        Me.txtNTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNTaniJyuuryou
        '
        Me.txtNTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtNTaniJyuuryou.MaxLength = 10
        Me.txtNTaniJyuuryou.Multiline = True
        Me.txtNTaniJyuuryou.Name = "txtNTaniJyuuryou"
        Me.txtNTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtNTaniJyuuryou.TabIndex = 0
        Me.txtNTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.cmbKgfTaniJyuuryou)
        Me.GroupBox3.Controls.Add(Me.txtKgfTaniJyuuryouResult)
        Me.GroupBox3.Controls.Add(Me.txtKgfTaniJyuuryou)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "kgf/cm² ⇔ kgf/mm²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(176, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "⇒"
        '
        'cmbKgfTaniJyuuryou
        '
        Me.cmbKgfTaniJyuuryou.FormattingEnabled = True
        Me.cmbKgfTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbKgfTaniJyuuryou.Name = "cmbKgfTaniJyuuryou"
        Me.cmbKgfTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbKgfTaniJyuuryou.TabIndex = 1
        '
        'txtKgfTaniJyuuryouResult
        '
        Me.txtKgfTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtKgfTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtKgfTaniJyuuryouResult.Multiline = True
        Me.txtKgfTaniJyuuryouResult.Name = "txtKgfTaniJyuuryouResult"
        Me.txtKgfTaniJyuuryouResult.ReadOnly = True
        Me.txtKgfTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtKgfTaniJyuuryouResult.TabIndex = 2
        Me.txtKgfTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKgfTaniJyuuryou
        '
        Me.txtKgfTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKgfTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtKgfTaniJyuuryou.MaxLength = 10
        Me.txtKgfTaniJyuuryou.Multiline = True
        Me.txtKgfTaniJyuuryou.Name = "txtKgfTaniJyuuryou"
        Me.txtKgfTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtKgfTaniJyuuryou.TabIndex = 0
        Me.txtKgfTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(304, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "※1N = 0.101971621㎏f 換算"
        '
        'dlgCalcTaniTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(465, 303)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxkn_kgf)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgCalcTaniTrans"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "単位変換電卓"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbxkn_kgf.ResumeLayout(False)
        Me.gbxkn_kgf.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTrans As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents gbxkn_kgf As System.Windows.Forms.GroupBox
    Friend WithEvents cmbJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbNTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtNTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtNTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbKgfTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtKgfTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtKgfTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
