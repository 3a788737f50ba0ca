<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgJiban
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
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblKou = New System.Windows.Forms.Label()
        Me.lblTsuchiSyurui = New System.Windows.Forms.Label()
        Me.lblOtsu = New System.Windows.Forms.Label()
        Me.lblHei = New System.Windows.Forms.Label()
        Me.lblHikiageYuukouKakudo = New System.Windows.Forms.Label()
        Me.lblTaniJyuuryou = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblKouYuukouKakudo = New System.Windows.Forms.Label()
        Me.lblKouTaniJyuuryou = New System.Windows.Forms.Label()
        Me.lblOtsuYuukouKakudo = New System.Windows.Forms.Label()
        Me.lblOtsuTaniJyuuryou = New System.Windows.Forms.Label()
        Me.lblHeiTaniJyuuryou = New System.Windows.Forms.Label()
        Me.lblHeiYuukouKakudo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Location = New System.Drawing.Point(280, 187)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(67, 21)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "閉じる"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.29644!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.34897!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.43108!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTsuchiSyurui, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOtsu, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHei, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHikiageYuukouKakudo, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTaniJyuuryou, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKouYuukouKakudo, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKouTaniJyuuryou, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOtsuYuukouKakudo, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOtsuTaniJyuuryou, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHeiTaniJyuuryou, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblHeiYuukouKakudo, 1, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(344, 176)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'lblKou
        '
        Me.lblKou.AutoSize = True
        Me.lblKou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou.Location = New System.Drawing.Point(1, 71)
        Me.lblKou.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou.Name = "lblKou"
        Me.lblKou.Size = New System.Drawing.Size(85, 34)
        Me.lblKou.TabIndex = 0
        Me.lblKou.Text = "甲"
        Me.lblKou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTsuchiSyurui
        '
        Me.lblTsuchiSyurui.AutoSize = True
        Me.lblTsuchiSyurui.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTsuchiSyurui.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTsuchiSyurui.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuchiSyurui.Location = New System.Drawing.Point(1, 36)
        Me.lblTsuchiSyurui.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTsuchiSyurui.Name = "lblTsuchiSyurui"
        Me.lblTsuchiSyurui.Size = New System.Drawing.Size(85, 34)
        Me.lblTsuchiSyurui.TabIndex = 0
        Me.lblTsuchiSyurui.Text = "土の種類"
        Me.lblTsuchiSyurui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtsu
        '
        Me.lblOtsu.AutoSize = True
        Me.lblOtsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOtsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtsu.Location = New System.Drawing.Point(1, 106)
        Me.lblOtsu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOtsu.Name = "lblOtsu"
        Me.lblOtsu.Size = New System.Drawing.Size(85, 34)
        Me.lblOtsu.TabIndex = 0
        Me.lblOtsu.Text = "乙"
        Me.lblOtsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHei
        '
        Me.lblHei.AutoSize = True
        Me.lblHei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHei.Location = New System.Drawing.Point(1, 141)
        Me.lblHei.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHei.Name = "lblHei"
        Me.lblHei.Size = New System.Drawing.Size(85, 34)
        Me.lblHei.TabIndex = 0
        Me.lblHei.Text = "丙"
        Me.lblHei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikiageYuukouKakudo
        '
        Me.lblHikiageYuukouKakudo.AutoEllipsis = True
        Me.lblHikiageYuukouKakudo.AutoSize = True
        Me.lblHikiageYuukouKakudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHikiageYuukouKakudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHikiageYuukouKakudo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikiageYuukouKakudo.Location = New System.Drawing.Point(87, 36)
        Me.lblHikiageYuukouKakudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHikiageYuukouKakudo.Name = "lblHikiageYuukouKakudo"
        Me.lblHikiageYuukouKakudo.Size = New System.Drawing.Size(140, 34)
        Me.lblHikiageYuukouKakudo.TabIndex = 0
        Me.lblHikiageYuukouKakudo.Text = "引揚力に抵抗する" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "土の有効角度 θ(°)"
        Me.lblHikiageYuukouKakudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTaniJyuuryou
        '
        Me.lblTaniJyuuryou.AutoEllipsis = True
        Me.lblTaniJyuuryou.AutoSize = True
        Me.lblTaniJyuuryou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTaniJyuuryou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTaniJyuuryou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaniJyuuryou.Location = New System.Drawing.Point(228, 36)
        Me.lblTaniJyuuryou.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTaniJyuuryou.Name = "lblTaniJyuuryou"
        Me.lblTaniJyuuryou.Size = New System.Drawing.Size(115, 34)
        Me.lblTaniJyuuryou.TabIndex = 0
        Me.lblTaniJyuuryou.Text = "単位重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "We (kg/m" & Global.Microsoft.VisualBasic.ChrW(179) & ")"
        Me.lblTaniJyuuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(342, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "地盤の諸元表(参考資料)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouYuukouKakudo
        '
        Me.lblKouYuukouKakudo.AutoSize = True
        Me.lblKouYuukouKakudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKouYuukouKakudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKouYuukouKakudo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouYuukouKakudo.Location = New System.Drawing.Point(87, 71)
        Me.lblKouYuukouKakudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKouYuukouKakudo.Name = "lblKouYuukouKakudo"
        Me.lblKouYuukouKakudo.Size = New System.Drawing.Size(140, 34)
        Me.lblKouYuukouKakudo.TabIndex = 1
        Me.lblKouYuukouKakudo.Text = "30"
        Me.lblKouYuukouKakudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouTaniJyuuryou
        '
        Me.lblKouTaniJyuuryou.AutoSize = True
        Me.lblKouTaniJyuuryou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKouTaniJyuuryou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKouTaniJyuuryou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouTaniJyuuryou.Location = New System.Drawing.Point(228, 71)
        Me.lblKouTaniJyuuryou.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKouTaniJyuuryou.Name = "lblKouTaniJyuuryou"
        Me.lblKouTaniJyuuryou.Size = New System.Drawing.Size(115, 34)
        Me.lblKouTaniJyuuryou.TabIndex = 1
        Me.lblKouTaniJyuuryou.Text = "1,600"
        Me.lblKouTaniJyuuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtsuYuukouKakudo
        '
        Me.lblOtsuYuukouKakudo.AutoSize = True
        Me.lblOtsuYuukouKakudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOtsuYuukouKakudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtsuYuukouKakudo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtsuYuukouKakudo.Location = New System.Drawing.Point(87, 106)
        Me.lblOtsuYuukouKakudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOtsuYuukouKakudo.Name = "lblOtsuYuukouKakudo"
        Me.lblOtsuYuukouKakudo.Size = New System.Drawing.Size(140, 34)
        Me.lblOtsuYuukouKakudo.TabIndex = 1
        Me.lblOtsuYuukouKakudo.Text = "20"
        Me.lblOtsuYuukouKakudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOtsuTaniJyuuryou
        '
        Me.lblOtsuTaniJyuuryou.AutoSize = True
        Me.lblOtsuTaniJyuuryou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOtsuTaniJyuuryou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOtsuTaniJyuuryou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtsuTaniJyuuryou.Location = New System.Drawing.Point(228, 106)
        Me.lblOtsuTaniJyuuryou.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOtsuTaniJyuuryou.Name = "lblOtsuTaniJyuuryou"
        Me.lblOtsuTaniJyuuryou.Size = New System.Drawing.Size(115, 34)
        Me.lblOtsuTaniJyuuryou.TabIndex = 1
        Me.lblOtsuTaniJyuuryou.Text = "1,500"
        Me.lblOtsuTaniJyuuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeiTaniJyuuryou
        '
        Me.lblHeiTaniJyuuryou.AutoSize = True
        Me.lblHeiTaniJyuuryou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHeiTaniJyuuryou.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeiTaniJyuuryou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeiTaniJyuuryou.Location = New System.Drawing.Point(228, 141)
        Me.lblHeiTaniJyuuryou.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHeiTaniJyuuryou.Name = "lblHeiTaniJyuuryou"
        Me.lblHeiTaniJyuuryou.Size = New System.Drawing.Size(115, 34)
        Me.lblHeiTaniJyuuryou.TabIndex = 1
        Me.lblHeiTaniJyuuryou.Text = "1,400"
        Me.lblHeiTaniJyuuryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeiYuukouKakudo
        '
        Me.lblHeiYuukouKakudo.AutoSize = True
        Me.lblHeiYuukouKakudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHeiYuukouKakudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeiYuukouKakudo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeiYuukouKakudo.Location = New System.Drawing.Point(87, 141)
        Me.lblHeiYuukouKakudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHeiYuukouKakudo.Name = "lblHeiYuukouKakudo"
        Me.lblHeiYuukouKakudo.Size = New System.Drawing.Size(140, 34)
        Me.lblHeiYuukouKakudo.TabIndex = 1
        Me.lblHeiYuukouKakudo.Text = "10"
        Me.lblHeiYuukouKakudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgJiban
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 211)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgJiban"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "地盤の諸元表"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblKou As System.Windows.Forms.Label
    Friend WithEvents lblTsuchiSyurui As System.Windows.Forms.Label
    Friend WithEvents lblOtsu As System.Windows.Forms.Label
    Friend WithEvents lblHei As System.Windows.Forms.Label
    Friend WithEvents lblHikiageYuukouKakudo As System.Windows.Forms.Label
    Friend WithEvents lblTaniJyuuryou As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblKouYuukouKakudo As System.Windows.Forms.Label
    Friend WithEvents lblKouTaniJyuuryou As System.Windows.Forms.Label
    Friend WithEvents lblOtsuYuukouKakudo As System.Windows.Forms.Label
    Friend WithEvents lblOtsuTaniJyuuryou As System.Windows.Forms.Label
    Friend WithEvents lblHeiTaniJyuuryou As System.Windows.Forms.Label
    Friend WithEvents lblHeiYuukouKakudo As System.Windows.Forms.Label
End Class
