<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaruSansyo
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblTani4 = New System.Windows.Forms.Label
        Me.lblTani3 = New System.Windows.Forms.Label
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblKaju = New System.Windows.Forms.Label
        Me.lblTmmax = New System.Windows.Forms.Label
        Me.lblTomax = New System.Windows.Forms.Label
        Me.lblTsmax = New System.Windows.Forms.Label
        Me.lblSiki = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Me.lblsakuName = New System.Windows.Forms.Label
        Me.lblFile = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Me.btnMenu = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fileView = New DblSakuCal.DataGridView_Cust
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Label7 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(7, 36)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(101, 12)
        Label7.TabIndex = 5
        Label7.Text = "索　道　名　　："
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(7, 15)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(119, 12)
        Label5.TabIndex = 5
        Label5.Text = "ファイル名　　　 ："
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 13)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(340, 24)
        Me.TableLayoutPanel1.TabIndex = 56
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTani4)
        Me.GroupBox1.Controls.Add(Me.lblTani3)
        Me.GroupBox1.Controls.Add(Me.lblTani2)
        Me.GroupBox1.Controls.Add(Me.lblTani1)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.lblKaju)
        Me.GroupBox1.Controls.Add(Me.lblTmmax)
        Me.GroupBox1.Controls.Add(Me.lblTomax)
        Me.GroupBox1.Controls.Add(Me.lblTsmax)
        Me.GroupBox1.Controls.Add(Me.lblSiki)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblsakuName)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.lblFile)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 203)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "登録名"
        '
        'lblTani4
        '
        Me.lblTani4.AutoSize = True
        Me.lblTani4.Location = New System.Drawing.Point(296, 167)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(41, 12)
        Me.lblTani4.TabIndex = 24
        Me.lblTani4.Text = "Label1"
        '
        'lblTani3
        '
        Me.lblTani3.AutoSize = True
        Me.lblTani3.Location = New System.Drawing.Point(296, 116)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(41, 12)
        Me.lblTani3.TabIndex = 24
        Me.lblTani3.Text = "Label1"
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(296, 91)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(41, 12)
        Me.lblTani2.TabIndex = 24
        Me.lblTani2.Text = "Label1"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(296, 69)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(41, 12)
        Me.lblTani1.TabIndex = 24
        Me.lblTani1.Text = "Label1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(213, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "="
        '
        'lblKaju
        '
        Me.lblKaju.Location = New System.Drawing.Point(236, 167)
        Me.lblKaju.Name = "lblKaju"
        Me.lblKaju.Size = New System.Drawing.Size(53, 12)
        Me.lblKaju.TabIndex = 22
        Me.lblKaju.Text = "lblKajyu"
        Me.lblKaju.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTmmax
        '
        Me.lblTmmax.Location = New System.Drawing.Point(236, 116)
        Me.lblTmmax.Name = "lblTmmax"
        Me.lblTmmax.Size = New System.Drawing.Size(53, 12)
        Me.lblTmmax.TabIndex = 22
        Me.lblTmmax.Text = "lblTmmax"
        Me.lblTmmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTomax
        '
        Me.lblTomax.Location = New System.Drawing.Point(236, 91)
        Me.lblTomax.Name = "lblTomax"
        Me.lblTomax.Size = New System.Drawing.Size(53, 12)
        Me.lblTomax.TabIndex = 22
        Me.lblTomax.Text = "lblTomax"
        Me.lblTomax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTsmax
        '
        Me.lblTsmax.Location = New System.Drawing.Point(236, 69)
        Me.lblTsmax.Name = "lblTsmax"
        Me.lblTsmax.Size = New System.Drawing.Size(53, 12)
        Me.lblTsmax.TabIndex = 22
        Me.lblTsmax.Text = "lblTsmax"
        Me.lblTsmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSiki
        '
        Me.lblSiki.AutoSize = True
        Me.lblSiki.Location = New System.Drawing.Point(63, 167)
        Me.lblSiki.Name = "lblSiki"
        Me.lblSiki.Size = New System.Drawing.Size(125, 12)
        Me.lblSiki.TabIndex = 21
        Me.lblSiki.Text = "Tsmax+2(Tomax)+Tmmax"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 12)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "支線に加わる荷重"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(171, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Tmmax  ="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(171, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Tomax  ="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(171, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Tsmax  ="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 12)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "最大支持点張力"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(62, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 12)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "最大支持点張力"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "最大支持点張力"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "巻上索"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "横行索"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "主索"
        '
        'lblsakuName
        '
        Me.lblsakuName.Location = New System.Drawing.Point(94, 36)
        Me.lblsakuName.Name = "lblsakuName"
        Me.lblsakuName.Size = New System.Drawing.Size(218, 12)
        Me.lblsakuName.TabIndex = 5
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(100, 15)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(218, 12)
        Me.lblFile.TabIndex = 5
        '
        'btnMenu
        '
        Me.btnMenu.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnMenu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(221, 8)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(100, 25)
        Me.btnMenu.TabIndex = 62
        Me.btnMenu.Tag = "2"
        Me.btnMenu.Text = "閉じる"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnMenu)
        Me.GroupBox2.Location = New System.Drawing.Point(31, 405)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 39)
        Me.GroupBox2.TabIndex = 64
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
        Me.fileView.Location = New System.Drawing.Point(18, 36)
        Me.fileView.MultiSelect = False
        Me.fileView.Name = "fileView"
        Me.fileView.ReadOnly = True
        Me.fileView.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fileView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.fileView.RowTemplate.Height = 21
        Me.fileView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.fileView.Size = New System.Drawing.Size(340, 154)
        Me.fileView.TabIndex = 57
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 101
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        Me.Column3.Width = 5
        '
        'FrmMaruSansyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 461)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fileView)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMaruSansyo"
        Me.Text = "設計データの参照"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.fileView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fileView As DblSakuCal.DataGridView_Cust
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblsakuName As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents lblSiki As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblKaju As System.Windows.Forms.Label
    Friend WithEvents lblTmmax As System.Windows.Forms.Label
    Friend WithEvents lblTomax As System.Windows.Forms.Label
    Friend WithEvents lblTsmax As System.Windows.Forms.Label
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTani4 As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
