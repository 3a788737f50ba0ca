Namespace Global.DMWire

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWireMainte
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
        Me.dgvWire = New System.Windows.Forms.DataGridView()
        Me.colNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSyubetsu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSensyu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colKei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colJyousouSosenkei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDanmenseki = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSetsudanKajyuuSI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSetsudanKajyuuCGS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTaniJyuuryou = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpInput = New System.Windows.Forms.GroupBox()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.txtNo = New System.Windows.Forms.TextBox()
        Me.lblSyubetsu = New System.Windows.Forms.Label()
        Me.txtSyubetsu = New System.Windows.Forms.TextBox()
        Me.lblSensyu = New System.Windows.Forms.Label()
        Me.txtSensyu = New System.Windows.Forms.TextBox()
        Me.lblKei = New System.Windows.Forms.Label()
        Me.txtKei = New System.Windows.Forms.TextBox()
        Me.lblJyousouSosenkei = New System.Windows.Forms.Label()
        Me.txtJyousouSosenkei = New System.Windows.Forms.TextBox()
        Me.lblDanmenseki = New System.Windows.Forms.Label()
        Me.txtDanmenseki = New System.Windows.Forms.TextBox()
        Me.lblSetsudanKajyuuSI = New System.Windows.Forms.Label()
        Me.txtSetsudanKajyuuSI = New System.Windows.Forms.TextBox()
        Me.lblSetsudanKajyuuCGS = New System.Windows.Forms.Label()
        Me.txtSetsudanKajyuuCGS = New System.Windows.Forms.TextBox()
        Me.lblTaniJyuuryou = New System.Windows.Forms.Label()
        Me.txtTaniJyuuryou = New System.Windows.Forms.TextBox()
        Me.lblSensyuHint = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.dgvWire, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvWire
        '
        Me.dgvWire.AllowUserToAddRows = False
        Me.dgvWire.AllowUserToDeleteRows = False
        Me.dgvWire.AllowUserToResizeRows = False
        Me.dgvWire.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWire.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWire.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNo, Me.colSyubetsu, Me.colSensyu, Me.colKei, Me.colJyousouSosenkei, Me.colDanmenseki, Me.colSetsudanKajyuuSI, Me.colSetsudanKajyuuCGS, Me.colTaniJyuuryou})
        Me.dgvWire.Location = New System.Drawing.Point(12, 12)
        Me.dgvWire.MultiSelect = False
        Me.dgvWire.Name = "dgvWire"
        Me.dgvWire.ReadOnly = True
        Me.dgvWire.RowHeadersVisible = False
        Me.dgvWire.RowTemplate.Height = 21
        Me.dgvWire.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWire.Size = New System.Drawing.Size(736, 300)
        Me.dgvWire.TabIndex = 0
        '
        'colNo
        '
        Me.colNo.DataPropertyName = "No"
        Me.colNo.HeaderText = "No"
        Me.colNo.Name = "colNo"
        Me.colNo.ReadOnly = True
        Me.colNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colNo.Width = 40
        '
        'colSyubetsu
        '
        Me.colSyubetsu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colSyubetsu.DataPropertyName = "種別"
        Me.colSyubetsu.HeaderText = "種別"
        Me.colSyubetsu.Name = "colSyubetsu"
        Me.colSyubetsu.ReadOnly = True
        Me.colSyubetsu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSyubetsu.Width = 150
        '
        'colSensyu
        '
        Me.colSensyu.DataPropertyName = "線種"
        Me.colSensyu.HeaderText = "線種"
        Me.colSensyu.Name = "colSensyu"
        Me.colSensyu.ReadOnly = True
        Me.colSensyu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSensyu.Width = 40
        '
        'colKei
        '
        Me.colKei.DataPropertyName = "径"
        Me.colKei.HeaderText = "径[mm]"
        Me.colKei.Name = "colKei"
        Me.colKei.ReadOnly = True
        Me.colKei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colKei.Width = 60
        '
        'colJyousouSosenkei
        '
        Me.colJyousouSosenkei.DataPropertyName = "上層素線径"
        Me.colJyousouSosenkei.HeaderText = "上層素線径[mm]"
        Me.colJyousouSosenkei.Name = "colJyousouSosenkei"
        Me.colJyousouSosenkei.ReadOnly = True
        Me.colJyousouSosenkei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colJyousouSosenkei.Width = 80
        '
        'colDanmenseki
        '
        Me.colDanmenseki.DataPropertyName = "計算断面積"
        Me.colDanmenseki.HeaderText = "計算断面積[mm²]"
        Me.colDanmenseki.Name = "colDanmenseki"
        Me.colDanmenseki.ReadOnly = True
        Me.colDanmenseki.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDanmenseki.Width = 90
        '
        'colSetsudanKajyuuSI
        '
        Me.colSetsudanKajyuuSI.DataPropertyName = "切断荷重_SI"
        Me.colSetsudanKajyuuSI.HeaderText = "切断荷重[kN]"
        Me.colSetsudanKajyuuSI.Name = "colSetsudanKajyuuSI"
        Me.colSetsudanKajyuuSI.ReadOnly = True
        Me.colSetsudanKajyuuSI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSetsudanKajyuuSI.Width = 80
        '
        'colSetsudanKajyuuCGS
        '
        Me.colSetsudanKajyuuCGS.DataPropertyName = "切断荷重_CGS"
        Me.colSetsudanKajyuuCGS.HeaderText = "切断荷重[tf]"
        Me.colSetsudanKajyuuCGS.Name = "colSetsudanKajyuuCGS"
        Me.colSetsudanKajyuuCGS.ReadOnly = True
        Me.colSetsudanKajyuuCGS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSetsudanKajyuuCGS.Width = 80
        '
        'colTaniJyuuryou
        '
        Me.colTaniJyuuryou.DataPropertyName = "単位重量"
        Me.colTaniJyuuryou.HeaderText = "単位重量[kg/m]"
        Me.colTaniJyuuryou.Name = "colTaniJyuuryou"
        Me.colTaniJyuuryou.ReadOnly = True
        Me.colTaniJyuuryou.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colTaniJyuuryou.Width = 80
        '
        'grpInput
        '
        Me.grpInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInput.Controls.Add(Me.lblNo)
        Me.grpInput.Controls.Add(Me.txtNo)
        Me.grpInput.Controls.Add(Me.lblSyubetsu)
        Me.grpInput.Controls.Add(Me.txtSyubetsu)
        Me.grpInput.Controls.Add(Me.lblSensyu)
        Me.grpInput.Controls.Add(Me.txtSensyu)
        Me.grpInput.Controls.Add(Me.lblKei)
        Me.grpInput.Controls.Add(Me.txtKei)
        Me.grpInput.Controls.Add(Me.lblJyousouSosenkei)
        Me.grpInput.Controls.Add(Me.txtJyousouSosenkei)
        Me.grpInput.Controls.Add(Me.lblDanmenseki)
        Me.grpInput.Controls.Add(Me.txtDanmenseki)
        Me.grpInput.Controls.Add(Me.lblSetsudanKajyuuSI)
        Me.grpInput.Controls.Add(Me.txtSetsudanKajyuuSI)
        Me.grpInput.Controls.Add(Me.lblSetsudanKajyuuCGS)
        Me.grpInput.Controls.Add(Me.txtSetsudanKajyuuCGS)
        Me.grpInput.Controls.Add(Me.lblTaniJyuuryou)
        Me.grpInput.Controls.Add(Me.txtTaniJyuuryou)
        Me.grpInput.Controls.Add(Me.lblSensyuHint)
        Me.grpInput.Location = New System.Drawing.Point(12, 320)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(736, 150)
        Me.grpInput.TabIndex = 1
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "ワイヤ・ロープデータ"
        '
        'lblNo
        '
        Me.lblNo.AutoSize = True
        Me.lblNo.Location = New System.Drawing.Point(16, 27)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.TabIndex = 20
        Me.lblNo.Text = "No"
        '
        'txtNo
        '
        Me.txtNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo.Location = New System.Drawing.Point(126, 24)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.ReadOnly = True
        Me.txtNo.Size = New System.Drawing.Size(50, 19)
        Me.txtNo.TabIndex = 0
        '
        'lblSyubetsu
        '
        Me.lblSyubetsu.AutoSize = True
        Me.lblSyubetsu.Location = New System.Drawing.Point(256, 27)
        Me.lblSyubetsu.Name = "lblSyubetsu"
        Me.lblSyubetsu.TabIndex = 21
        Me.lblSyubetsu.Text = "種別"
        '
        'txtSyubetsu
        '
        Me.txtSyubetsu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtSyubetsu.Location = New System.Drawing.Point(366, 24)
        Me.txtSyubetsu.Name = "txtSyubetsu"
        Me.txtSyubetsu.Size = New System.Drawing.Size(120, 19)
        Me.txtSyubetsu.TabIndex = 1
        '
        'lblSensyu
        '
        Me.lblSensyu.AutoSize = True
        Me.lblSensyu.Location = New System.Drawing.Point(496, 27)
        Me.lblSensyu.Name = "lblSensyu"
        Me.lblSensyu.TabIndex = 22
        Me.lblSensyu.Text = "線種"
        '
        'txtSensyu
        '
        Me.txtSensyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSensyu.Location = New System.Drawing.Point(606, 24)
        Me.txtSensyu.Name = "txtSensyu"
        Me.txtSensyu.Size = New System.Drawing.Size(40, 19)
        Me.txtSensyu.TabIndex = 2
        '
        'lblKei
        '
        Me.lblKei.AutoSize = True
        Me.lblKei.Location = New System.Drawing.Point(16, 59)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.TabIndex = 23
        Me.lblKei.Text = "径[mm]"
        '
        'txtKei
        '
        Me.txtKei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKei.Location = New System.Drawing.Point(126, 56)
        Me.txtKei.Name = "txtKei"
        Me.txtKei.Size = New System.Drawing.Size(80, 19)
        Me.txtKei.TabIndex = 3
        '
        'lblJyousouSosenkei
        '
        Me.lblJyousouSosenkei.AutoSize = True
        Me.lblJyousouSosenkei.Location = New System.Drawing.Point(256, 59)
        Me.lblJyousouSosenkei.Name = "lblJyousouSosenkei"
        Me.lblJyousouSosenkei.TabIndex = 24
        Me.lblJyousouSosenkei.Text = "上層素線径[mm]"
        '
        'txtJyousouSosenkei
        '
        Me.txtJyousouSosenkei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyousouSosenkei.Location = New System.Drawing.Point(366, 56)
        Me.txtJyousouSosenkei.Name = "txtJyousouSosenkei"
        Me.txtJyousouSosenkei.Size = New System.Drawing.Size(80, 19)
        Me.txtJyousouSosenkei.TabIndex = 4
        '
        'lblDanmenseki
        '
        Me.lblDanmenseki.AutoSize = True
        Me.lblDanmenseki.Location = New System.Drawing.Point(496, 59)
        Me.lblDanmenseki.Name = "lblDanmenseki"
        Me.lblDanmenseki.TabIndex = 25
        Me.lblDanmenseki.Text = "計算断面積[mm²]"
        '
        'txtDanmenseki
        '
        Me.txtDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDanmenseki.Location = New System.Drawing.Point(606, 56)
        Me.txtDanmenseki.Name = "txtDanmenseki"
        Me.txtDanmenseki.Size = New System.Drawing.Size(80, 19)
        Me.txtDanmenseki.TabIndex = 5
        '
        'lblSetsudanKajyuuSI
        '
        Me.lblSetsudanKajyuuSI.AutoSize = True
        Me.lblSetsudanKajyuuSI.Location = New System.Drawing.Point(16, 91)
        Me.lblSetsudanKajyuuSI.Name = "lblSetsudanKajyuuSI"
        Me.lblSetsudanKajyuuSI.TabIndex = 26
        Me.lblSetsudanKajyuuSI.Text = "切断荷重[kN]"
        '
        'txtSetsudanKajyuuSI
        '
        Me.txtSetsudanKajyuuSI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetsudanKajyuuSI.Location = New System.Drawing.Point(126, 88)
        Me.txtSetsudanKajyuuSI.Name = "txtSetsudanKajyuuSI"
        Me.txtSetsudanKajyuuSI.Size = New System.Drawing.Size(80, 19)
        Me.txtSetsudanKajyuuSI.TabIndex = 6
        '
        'lblSetsudanKajyuuCGS
        '
        Me.lblSetsudanKajyuuCGS.AutoSize = True
        Me.lblSetsudanKajyuuCGS.Location = New System.Drawing.Point(256, 91)
        Me.lblSetsudanKajyuuCGS.Name = "lblSetsudanKajyuuCGS"
        Me.lblSetsudanKajyuuCGS.TabIndex = 27
        Me.lblSetsudanKajyuuCGS.Text = "切断荷重[tf]"
        '
        'txtSetsudanKajyuuCGS
        '
        Me.txtSetsudanKajyuuCGS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSetsudanKajyuuCGS.Location = New System.Drawing.Point(366, 88)
        Me.txtSetsudanKajyuuCGS.Name = "txtSetsudanKajyuuCGS"
        Me.txtSetsudanKajyuuCGS.Size = New System.Drawing.Size(80, 19)
        Me.txtSetsudanKajyuuCGS.TabIndex = 7
        '
        'lblTaniJyuuryou
        '
        Me.lblTaniJyuuryou.AutoSize = True
        Me.lblTaniJyuuryou.Location = New System.Drawing.Point(496, 91)
        Me.lblTaniJyuuryou.Name = "lblTaniJyuuryou"
        Me.lblTaniJyuuryou.TabIndex = 28
        Me.lblTaniJyuuryou.Text = "単位重量[kg/m]"
        '
        'txtTaniJyuuryou
        '
        Me.txtTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaniJyuuryou.Location = New System.Drawing.Point(606, 88)
        Me.txtTaniJyuuryou.Name = "txtTaniJyuuryou"
        Me.txtTaniJyuuryou.Size = New System.Drawing.Size(80, 19)
        Me.txtTaniJyuuryou.TabIndex = 8
        '
        'lblSensyuHint
        '
        Me.lblSensyuHint.AutoSize = True
        Me.lblSensyuHint.Location = New System.Drawing.Point(16, 123)
        Me.lblSensyuHint.Name = "lblSensyuHint"
        Me.lblSensyuHint.TabIndex = 29
        Me.lblSensyuHint.Text = "線種　0:なし　1:A種　2:B種　3:C種　4:G種　5:特種"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 482)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 25)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "追加(&A)"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(98, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(80, 25)
        Me.btnUpdate.TabIndex = 3
        Me.btnUpdate.Text = "変更(&U)"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(184, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 25)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除(&D)"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(582, 482)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 25)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "保存(&S)"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(668, 482)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる(&C)"
        '
        'FrmWireMainte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 519)
        Me.Controls.Add(Me.dgvWire)
        Me.Controls.Add(Me.grpInput)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 400)
        Me.Name = "FrmWireMainte"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ワイヤ・ロープデータメンテナンス"
        CType(Me.dgvWire, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvWire As System.Windows.Forms.DataGridView
    Friend WithEvents colNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSyubetsu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSensyu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colJyousouSosenkei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDanmenseki As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSetsudanKajyuuSI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSetsudanKajyuuCGS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTaniJyuuryou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpInput As System.Windows.Forms.GroupBox
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents lblSyubetsu As System.Windows.Forms.Label
    Friend WithEvents txtSyubetsu As System.Windows.Forms.TextBox
    Friend WithEvents lblSensyu As System.Windows.Forms.Label
    Friend WithEvents txtSensyu As System.Windows.Forms.TextBox
    Friend WithEvents lblKei As System.Windows.Forms.Label
    Friend WithEvents txtKei As System.Windows.Forms.TextBox
    Friend WithEvents lblJyousouSosenkei As System.Windows.Forms.Label
    Friend WithEvents txtJyousouSosenkei As System.Windows.Forms.TextBox
    Friend WithEvents lblDanmenseki As System.Windows.Forms.Label
    Friend WithEvents txtDanmenseki As System.Windows.Forms.TextBox
    Friend WithEvents lblSetsudanKajyuuSI As System.Windows.Forms.Label
    Friend WithEvents txtSetsudanKajyuuSI As System.Windows.Forms.TextBox
    Friend WithEvents lblSetsudanKajyuuCGS As System.Windows.Forms.Label
    Friend WithEvents txtSetsudanKajyuuCGS As System.Windows.Forms.TextBox
    Friend WithEvents lblTaniJyuuryou As System.Windows.Forms.Label
    Friend WithEvents txtTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents lblSensyuHint As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class

End Namespace
