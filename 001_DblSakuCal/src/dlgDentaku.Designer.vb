<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDentaku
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txt2 = New DblSakuCal.TextBox_Cust
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmb2 = New System.Windows.Forms.ComboBox
        Me.txtchange2 = New System.Windows.Forms.TextBox
        Me.gbxkn_kgf = New System.Windows.Forms.GroupBox
        Me.txt1 = New DblSakuCal.TextBox_Cust
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmb1 = New System.Windows.Forms.ComboBox
        Me.txtchange1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txt3 = New DblSakuCal.TextBox_Cust
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb3 = New System.Windows.Forms.ComboBox
        Me.txtchange3 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxkn_kgf.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(307, 208)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "変換"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "閉じる"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmb2)
        Me.GroupBox1.Controls.Add(Me.txtchange2)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "N ⇔ kgf"
        '
        'txt2
        '
        Me.txt2.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txt2.Location = New System.Drawing.Point(16, 21)
        Me.txt2.MaxLength = 7
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(80, 20)
        Me.txt2.TabIndex = 0
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'cmb2
        '
        Me.cmb2.FormattingEnabled = True
        Me.cmb2.Items.AddRange(New Object() {"N", "kgf"})
        Me.cmb2.Location = New System.Drawing.Point(96, 21)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(72, 20)
        Me.cmb2.TabIndex = 1
        '
        'txtchange2
        '
        Me.txtchange2.BackColor = System.Drawing.Color.White
        Me.txtchange2.Location = New System.Drawing.Point(200, 21)
        Me.txtchange2.Multiline = True
        Me.txtchange2.Name = "txtchange2"
        Me.txtchange2.ReadOnly = True
        Me.txtchange2.Size = New System.Drawing.Size(232, 20)
        Me.txtchange2.TabIndex = 2
        Me.txtchange2.TabStop = False
        Me.txtchange2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbxkn_kgf
        '
        Me.gbxkn_kgf.Controls.Add(Me.txt1)
        Me.gbxkn_kgf.Controls.Add(Me.Label1)
        Me.gbxkn_kgf.Controls.Add(Me.cmb1)
        Me.gbxkn_kgf.Controls.Add(Me.txtchange1)
        Me.gbxkn_kgf.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxkn_kgf.Location = New System.Drawing.Point(8, 12)
        Me.gbxkn_kgf.Name = "gbxkn_kgf"
        Me.gbxkn_kgf.Size = New System.Drawing.Size(448, 56)
        Me.gbxkn_kgf.TabIndex = 0
        Me.gbxkn_kgf.TabStop = False
        Me.gbxkn_kgf.Text = "KN ⇔ tf"
        '
        'txt1
        '
        Me.txt1.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txt1.Location = New System.Drawing.Point(16, 21)
        Me.txt1.MaxLength = 7
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(80, 20)
        Me.txt1.TabIndex = 0
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'cmb1
        '
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Items.AddRange(New Object() {"kN", "tf"})
        Me.cmb1.Location = New System.Drawing.Point(96, 21)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(72, 20)
        Me.cmb1.TabIndex = 1
        '
        'txtchange1
        '
        Me.txtchange1.BackColor = System.Drawing.Color.White
        Me.txtchange1.Location = New System.Drawing.Point(200, 21)
        Me.txtchange1.Multiline = True
        Me.txtchange1.Name = "txtchange1"
        Me.txtchange1.ReadOnly = True
        Me.txtchange1.Size = New System.Drawing.Size(232, 20)
        Me.txtchange1.TabIndex = 2
        Me.txtchange1.TabStop = False
        Me.txtchange1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmb3)
        Me.GroupBox2.Controls.Add(Me.txtchange3)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "N/㎡ ⇔ kgf/㎡"
        '
        'txt3
        '
        Me.txt3.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txt3.Location = New System.Drawing.Point(16, 21)
        Me.txt3.MaxLength = 7
        Me.txt3.Multiline = True
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(80, 20)
        Me.txt3.TabIndex = 0
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'cmb3
        '
        Me.cmb3.FormattingEnabled = True
        Me.cmb3.Items.AddRange(New Object() {"N/㎡", "kgf/㎡"})
        Me.cmb3.Location = New System.Drawing.Point(96, 21)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Size = New System.Drawing.Size(72, 20)
        Me.cmb3.TabIndex = 1
        '
        'txtchange3
        '
        Me.txtchange3.BackColor = System.Drawing.Color.White
        Me.txtchange3.Location = New System.Drawing.Point(200, 21)
        Me.txtchange3.Multiline = True
        Me.txtchange3.Name = "txtchange3"
        Me.txtchange3.ReadOnly = True
        Me.txtchange3.Size = New System.Drawing.Size(232, 20)
        Me.txtchange3.TabIndex = 2
        Me.txtchange3.TabStop = False
        Me.txtchange3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dlgDentaku
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(465, 246)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxkn_kgf)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgDentaku"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "単位変換電卓"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxkn_kgf.ResumeLayout(False)
        Me.gbxkn_kgf.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtchange2 As System.Windows.Forms.TextBox
    Friend WithEvents gbxkn_kgf As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtchange1 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As DblSakuCal.TextBox_Cust
    Friend WithEvents txt2 As DblSakuCal.TextBox_Cust
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt3 As DblSakuCal.TextBox_Cust
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtchange3 As System.Windows.Forms.TextBox

End Class
