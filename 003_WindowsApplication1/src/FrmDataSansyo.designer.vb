<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataSansyo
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label7 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSansyo = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblUpDate = New System.Windows.Forms.Label
        Me.lblsakuName = New System.Windows.Forms.Label
        Me.lblFile = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.btnPre = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fileView = New DblSakuCal.DataGridView_Cust
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(12, 63)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 12)
        Label7.TabIndex = 5
        Label7.Text = "索道名"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(12, 24)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(65, 12)
        Label5.TabIndex = 5
        Label5.Text = "ファイル名"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 102)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(41, 12)
        Label1.TabIndex = 5
        Label1.Text = "更新日"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 58)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(340, 24)
        Me.TableLayoutPanel1.TabIndex = 38
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(105, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(231, 22)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "索    道    名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 22)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "ファイル名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSansyo
        '
        Me.btnSansyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSansyo.Location = New System.Drawing.Point(125, 9)
        Me.btnSansyo.Name = "btnSansyo"
        Me.btnSansyo.Size = New System.Drawing.Size(113, 25)
        Me.btnSansyo.TabIndex = 40
        Me.btnSansyo.Tag = "1"
        Me.btnSansyo.Text = "選択"
        Me.btnSansyo.UseVisualStyleBackColor = True
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(244, 9)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMenu.TabIndex = 40
        Me.btnMenu.Tag = "3"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUpDate)
        Me.GroupBox1.Controls.Add(Me.lblsakuName)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.lblFile)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(358, 193)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 212)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "登録ファイルの内容"
        '
        'lblUpDate
        '
        Me.lblUpDate.Location = New System.Drawing.Point(24, 120)
        Me.lblUpDate.Name = "lblUpDate"
        Me.lblUpDate.Size = New System.Drawing.Size(218, 12)
        Me.lblUpDate.TabIndex = 5
        '
        'lblsakuName
        '
        Me.lblsakuName.Location = New System.Drawing.Point(24, 81)
        Me.lblsakuName.Name = "lblsakuName"
        Me.lblsakuName.Size = New System.Drawing.Size(218, 12)
        Me.lblsakuName.TabIndex = 5
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(24, 42)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(218, 12)
        Me.lblFile.TabIndex = 5
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdoKn)
        Me.GroupBox5.Controls.Add(Me.rdoKgf)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(340, 35)
        Me.GroupBox5.TabIndex = 42
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "引用データの単位選択"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(33, 13)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(183, 13)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(358, 12)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(343, 175)
        Me.gpbMessage.TabIndex = 43
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(17, 18)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(312, 139)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(6, 9)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(113, 25)
        Me.btnPre.TabIndex = 44
        Me.btnPre.Tag = "3"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPre)
        Me.GroupBox2.Controls.Add(Me.btnMenu)
        Me.GroupBox2.Controls.Add(Me.btnSansyo)
        Me.GroupBox2.Location = New System.Drawing.Point(334, 421)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(367, 40)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        '
        'fileView
        '
        Me.fileView.AllowUserToAddRows = False
        Me.fileView.AllowUserToDeleteRows = False
        Me.fileView.AllowUserToResizeColumns = False
        Me.fileView.AllowUserToResizeRows = False
        Me.fileView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fileView.ColumnHeadersVisible = False
        Me.fileView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.fileView.Location = New System.Drawing.Point(12, 79)
        Me.fileView.MultiSelect = False
        Me.fileView.Name = "fileView"
        Me.fileView.ReadOnly = True
        Me.fileView.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fileView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.fileView.RowTemplate.Height = 21
        Me.fileView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.fileView.Size = New System.Drawing.Size(340, 326)
        Me.fileView.TabIndex = 39
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 237
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        Me.Column3.Width = 5
        '
        'FrmDataSansyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 473)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fileView)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmDataSansyo"
        Me.Text = "エンドレスタイラ方式キャリア索道（ワイヤ及び離隔検討）"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fileView As DblSakuCal.DataGridView_Cust
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSansyo As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsakuName As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblUpDate As System.Windows.Forms.Label
End Class
