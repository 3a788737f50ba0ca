<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConSansyo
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.fileView = New DblSakuCal.DataGridView_Cust
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblFile = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblsakuName = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblTsmax = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblTomax = New System.Windows.Forms.Label
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblTmmax = New System.Windows.Forms.Label
        Me.lblTani3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblSiki = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblKaju = New System.Windows.Forms.Label
        Me.lblTani4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSansyo = New System.Windows.Forms.Button
        Me.btnMenu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(18, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "ファイル名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(118, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "索    道    名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fileView
        '
        Me.fileView.AllowUserToAddRows = False
        Me.fileView.AllowUserToDeleteRows = False
        Me.fileView.AllowUserToResizeColumns = False
        Me.fileView.AllowUserToResizeRows = False
        Me.fileView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fileView.ColumnHeadersVisible = False
        Me.fileView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.fileView.Location = New System.Drawing.Point(18, 36)
        Me.fileView.MultiSelect = False
        Me.fileView.Name = "fileView"
        Me.fileView.ReadOnly = True
        Me.fileView.RowHeadersVisible = False
        Me.fileView.RowTemplate.Height = 21
        Me.fileView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.fileView.Size = New System.Drawing.Size(340, 154)
        Me.fileView.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "ファイル名"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 101
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "索道名"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(18, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 203)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "登録名"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "ファイル名　　　 ："
        Me.GroupBox1.Controls.Add(Me.Label5)
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(126, 18)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(210, 12)
        Me.lblFile.TabIndex = 6
        Me.lblFile.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblFile)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "索　道　名　　 ："
        Me.GroupBox1.Controls.Add(Me.Label7)
        '
        'lblsakuName
        '
        Me.lblsakuName.Location = New System.Drawing.Point(126, 38)
        Me.lblsakuName.Name = "lblsakuName"
        Me.lblsakuName.Size = New System.Drawing.Size(210, 12)
        Me.lblsakuName.TabIndex = 6
        Me.lblsakuName.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblsakuName)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "主索"
        Me.GroupBox1.Controls.Add(Me.Label4)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "最大支持点張力"
        Me.GroupBox1.Controls.Add(Me.Label9)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(171, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Tsmax  ="
        Me.GroupBox1.Controls.Add(Me.Label12)
        '
        'lblTsmax
        '
        Me.lblTsmax.Location = New System.Drawing.Point(230, 67)
        Me.lblTsmax.Name = "lblTsmax"
        Me.lblTsmax.Size = New System.Drawing.Size(60, 12)
        Me.lblTsmax.TabIndex = 6
        Me.lblTsmax.Text = ""
        Me.lblTsmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox1.Controls.Add(Me.lblTsmax)
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(296, 67)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(41, 12)
        Me.lblTani1.TabIndex = 6
        Me.lblTani1.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblTani1)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "横行索"
        Me.GroupBox1.Controls.Add(Me.Label6)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(63, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "最大支持点張力"
        Me.GroupBox1.Controls.Add(Me.Label10)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(171, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Tomax  ="
        Me.GroupBox1.Controls.Add(Me.Label13)
        '
        'lblTomax
        '
        Me.lblTomax.Location = New System.Drawing.Point(230, 91)
        Me.lblTomax.Name = "lblTomax"
        Me.lblTomax.Size = New System.Drawing.Size(60, 12)
        Me.lblTomax.TabIndex = 6
        Me.lblTomax.Text = ""
        Me.lblTomax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox1.Controls.Add(Me.lblTomax)
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(296, 91)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(41, 12)
        Me.lblTani2.TabIndex = 6
        Me.lblTani2.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblTani2)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "巻上索"
        Me.GroupBox1.Controls.Add(Me.Label8)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 12)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "最大支持点張力"
        Me.GroupBox1.Controls.Add(Me.Label11)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(171, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Tmmax  ="
        Me.GroupBox1.Controls.Add(Me.Label14)
        '
        'lblTmmax
        '
        Me.lblTmmax.Location = New System.Drawing.Point(230, 115)
        Me.lblTmmax.Name = "lblTmmax"
        Me.lblTmmax.Size = New System.Drawing.Size(60, 12)
        Me.lblTmmax.TabIndex = 6
        Me.lblTmmax.Text = ""
        Me.lblTmmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox1.Controls.Add(Me.lblTmmax)
        '
        'lblTani3
        '
        Me.lblTani3.AutoSize = True
        Me.lblTani3.Location = New System.Drawing.Point(296, 115)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(41, 12)
        Me.lblTani3.TabIndex = 6
        Me.lblTani3.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblTani3)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 12)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "基礎に加わる荷重 T"
        Me.GroupBox1.Controls.Add(Me.Label15)
        '
        'lblSiki
        '
        Me.lblSiki.AutoSize = True
        Me.lblSiki.Location = New System.Drawing.Point(40, 167)
        Me.lblSiki.Name = "lblSiki"
        Me.lblSiki.Size = New System.Drawing.Size(125, 12)
        Me.lblSiki.TabIndex = 6
        Me.lblSiki.Text = "Tsmax+2(Tomax)+Tmmax"
        Me.GroupBox1.Controls.Add(Me.lblSiki)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(213, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "="
        Me.GroupBox1.Controls.Add(Me.Label21)
        '
        'lblKaju
        '
        Me.lblKaju.Location = New System.Drawing.Point(230, 167)
        Me.lblKaju.Name = "lblKaju"
        Me.lblKaju.Size = New System.Drawing.Size(60, 12)
        Me.lblKaju.TabIndex = 6
        Me.lblKaju.Text = ""
        Me.lblKaju.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox1.Controls.Add(Me.lblKaju)
        '
        'lblTani4
        '
        Me.lblTani4.AutoSize = True
        Me.lblTani4.Location = New System.Drawing.Point(296, 167)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(41, 12)
        Me.lblTani4.TabIndex = 6
        Me.lblTani4.Text = ""
        Me.GroupBox1.Controls.Add(Me.lblTani4)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(18, 405)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 39)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'btnSansyo
        '
        Me.btnSansyo.Location = New System.Drawing.Point(20, 9)
        Me.btnSansyo.Name = "btnSansyo"
        Me.btnSansyo.Size = New System.Drawing.Size(130, 25)
        Me.btnSansyo.TabIndex = 0
        Me.btnSansyo.Text = "入力画面に反映"
        Me.btnSansyo.Tag = "1"
        Me.GroupBox2.Controls.Add(Me.btnSansyo)
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(221, 9)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(100, 25)
        Me.btnMenu.TabIndex = 1
        Me.btnMenu.Text = "閉じる"
        Me.btnMenu.Tag = "2"
        Me.GroupBox2.Controls.Add(Me.btnMenu)
        '
        'FrmConSansyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 456)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.fileView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "FrmConSansyo"
        Me.ShowInTaskbar = False
        Me.Text = "設計データの参照"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents fileView As DblSakuCal.DataGridView_Cust
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblsakuName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblTsmax As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTomax As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblTmmax As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSiki As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblKaju As System.Windows.Forms.Label
    Friend WithEvents lblTani4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSansyo As System.Windows.Forms.Button
    Friend WithEvents btnMenu As System.Windows.Forms.Button
End Class
