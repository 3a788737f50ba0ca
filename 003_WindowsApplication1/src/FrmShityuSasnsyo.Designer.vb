<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShityuSasnsyo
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSansyo = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnPre = New System.Windows.Forms.Button
        Me.Group3 = New System.Windows.Forms.GroupBox
        Me.lblUpDate = New System.Windows.Forms.Label
        Me.lblsakuName = New System.Windows.Forms.Label
        Me.lblFile = New System.Windows.Forms.Label
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.fileView = New DblSakuCal.DataGridView_Cust
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Group3.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(17, 27)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(65, 12)
        Label5.TabIndex = 5
        Label5.Text = "ファイル名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(18, 66)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 12)
        Label7.TabIndex = 5
        Label7.Text = "索道名"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(18, 105)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(41, 12)
        Label1.TabIndex = 5
        Label1.Text = "更新日"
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
        Me.btnSansyo.Location = New System.Drawing.Point(612, 416)
        Me.btnSansyo.Name = "btnSansyo"
        Me.btnSansyo.Size = New System.Drawing.Size(100, 25)
        Me.btnSansyo.TabIndex = 49
        Me.btnSansyo.Tag = "1"
        Me.btnSansyo.Text = "選択"
        Me.btnSansyo.UseVisualStyleBackColor = True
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(21, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(340, 24)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(506, 416)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(100, 25)
        Me.btnPre.TabIndex = 48
        Me.btnPre.Tag = "2"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'Group3
        '
        Me.Group3.Controls.Add(Me.lblUpDate)
        Me.Group3.Controls.Add(Me.lblsakuName)
        Me.Group3.Controls.Add(Label1)
        Me.Group3.Controls.Add(Label7)
        Me.Group3.Controls.Add(Me.lblFile)
        Me.Group3.Controls.Add(Label5)
        Me.Group3.Location = New System.Drawing.Point(367, 206)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(343, 203)
        Me.Group3.TabIndex = 50
        Me.Group3.TabStop = False
        Me.Group3.Text = "登録ファイルの内容"
        '
        'lblUpDate
        '
        Me.lblUpDate.Location = New System.Drawing.Point(30, 126)
        Me.lblUpDate.Name = "lblUpDate"
        Me.lblUpDate.Size = New System.Drawing.Size(218, 18)
        Me.lblUpDate.TabIndex = 5
        '
        'lblsakuName
        '
        Me.lblsakuName.Location = New System.Drawing.Point(30, 84)
        Me.lblsakuName.Name = "lblsakuName"
        Me.lblsakuName.Size = New System.Drawing.Size(258, 12)
        Me.lblsakuName.TabIndex = 5
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(30, 45)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(261, 12)
        Me.lblFile.TabIndex = 5
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(25, 18)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(312, 139)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(367, 13)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(343, 175)
        Me.gpbMessage.TabIndex = 52
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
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
        Me.fileView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.fileView.Location = New System.Drawing.Point(21, 41)
        Me.fileView.MultiSelect = False
        Me.fileView.Name = "fileView"
        Me.fileView.ReadOnly = True
        Me.fileView.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fileView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.fileView.RowTemplate.Height = 21
        Me.fileView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.fileView.Size = New System.Drawing.Size(340, 367)
        Me.fileView.TabIndex = 46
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
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        '
        'FrmShityuSasnsyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 458)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.fileView)
        Me.Controls.Add(Me.btnSansyo)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Group3)
        Me.Controls.Add(Me.btnPre)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.Name = "FrmShityuSasnsyo"
        Me.Text = "エンドレスタイラ方式キャリア索道設計計算（支柱の荷重計算）"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Group3.ResumeLayout(False)
        Me.Group3.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSansyo As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents Group3 As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents fileView As DblSakuCal.DataGridView_Cust
    Friend WithEvents lblsakuName As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblUpDate As System.Windows.Forms.Label
End Class
