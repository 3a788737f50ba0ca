<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgMokuzai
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
        Me.lblMokuzaiSyurui = New System.Windows.Forms.Label
        Me.lblShinyoujyuTitle = New System.Windows.Forms.Label
        Me.lblKouyoujyuTitle = New System.Windows.Forms.Label
        Me.lblShiatsuOuryokudo = New System.Windows.Forms.Label
        Me.lblSendanOuryokudo = New System.Windows.Forms.Label
        Me.lblMokuzaiSyogen = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblShinyoujyu1 = New System.Windows.Forms.Label
        Me.lblShin1Shiatsu = New System.Windows.Forms.Label
        Me.lblKou1Shiatsu = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblShin2Shiatsu = New System.Windows.Forms.Label
        Me.lblShinyoujyu2 = New System.Windows.Forms.Label
        Me.lblKouyoujyu1 = New System.Windows.Forms.Label
        Me.lblKyoyouOuryokudo = New System.Windows.Forms.Label
        Me.lblMageOuryokudo = New System.Windows.Forms.Label
        Me.lblShin1Mage = New System.Windows.Forms.Label
        Me.lblShin1Sendan = New System.Windows.Forms.Label
        Me.lblKou1Sendan = New System.Windows.Forms.Label
        Me.lblKou1Mage = New System.Windows.Forms.Label
        Me.lblKouyoujyu2 = New System.Windows.Forms.Label
        Me.lblShin2Mage = New System.Windows.Forms.Label
        Me.lblShin2Sendan = New System.Windows.Forms.Label
        Me.lblKou2Shiatsu = New System.Windows.Forms.Label
        Me.lblKou2Mage = New System.Windows.Forms.Label
        Me.lblKou2Sendan = New System.Windows.Forms.Label
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMokuzaiSyurui
        '
        Me.lblMokuzaiSyurui.AutoSize = True
        Me.lblMokuzaiSyurui.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblMokuzaiSyurui, 2)
        Me.lblMokuzaiSyurui.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMokuzaiSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMokuzaiSyurui.Location = New System.Drawing.Point(1, 24)
        Me.lblMokuzaiSyurui.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMokuzaiSyurui.Name = "lblMokuzaiSyurui"
        Me.TableLayoutPanel2.SetRowSpan(Me.lblMokuzaiSyurui, 2)
        Me.lblMokuzaiSyurui.Size = New System.Drawing.Size(242, 39)
        Me.lblMokuzaiSyurui.TabIndex = 0
        Me.lblMokuzaiSyurui.Text = "木材の種類"
        Me.lblMokuzaiSyurui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShinyoujyuTitle
        '
        Me.lblShinyoujyuTitle.AutoSize = True
        Me.lblShinyoujyuTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShinyoujyuTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShinyoujyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinyoujyuTitle.Location = New System.Drawing.Point(1, 64)
        Me.lblShinyoujyuTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShinyoujyuTitle.Name = "lblShinyoujyuTitle"
        Me.TableLayoutPanel2.SetRowSpan(Me.lblShinyoujyuTitle, 2)
        Me.lblShinyoujyuTitle.Size = New System.Drawing.Size(74, 109)
        Me.lblShinyoujyuTitle.TabIndex = 0
        Me.lblShinyoujyuTitle.Text = "針葉樹"
        Me.lblShinyoujyuTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouyoujyuTitle
        '
        Me.lblKouyoujyuTitle.AutoSize = True
        Me.lblKouyoujyuTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKouyoujyuTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKouyoujyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouyoujyuTitle.Location = New System.Drawing.Point(1, 174)
        Me.lblKouyoujyuTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKouyoujyuTitle.Name = "lblKouyoujyuTitle"
        Me.TableLayoutPanel2.SetRowSpan(Me.lblKouyoujyuTitle, 2)
        Me.lblKouyoujyuTitle.Size = New System.Drawing.Size(74, 113)
        Me.lblKouyoujyuTitle.TabIndex = 0
        Me.lblKouyoujyuTitle.Text = "広葉樹"
        Me.lblKouyoujyuTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShiatsuOuryokudo
        '
        Me.lblShiatsuOuryokudo.AutoEllipsis = True
        Me.lblShiatsuOuryokudo.AutoSize = True
        Me.lblShiatsuOuryokudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShiatsuOuryokudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShiatsuOuryokudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiatsuOuryokudo.Location = New System.Drawing.Point(244, 44)
        Me.lblShiatsuOuryokudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShiatsuOuryokudo.Name = "lblShiatsuOuryokudo"
        Me.lblShiatsuOuryokudo.Size = New System.Drawing.Size(74, 19)
        Me.lblShiatsuOuryokudo.TabIndex = 0
        Me.lblShiatsuOuryokudo.Text = "支圧"
        Me.lblShiatsuOuryokudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSendanOuryokudo
        '
        Me.lblSendanOuryokudo.AutoEllipsis = True
        Me.lblSendanOuryokudo.AutoSize = True
        Me.lblSendanOuryokudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSendanOuryokudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSendanOuryokudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSendanOuryokudo.Location = New System.Drawing.Point(394, 44)
        Me.lblSendanOuryokudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSendanOuryokudo.Name = "lblSendanOuryokudo"
        Me.lblSendanOuryokudo.Size = New System.Drawing.Size(77, 19)
        Me.lblSendanOuryokudo.TabIndex = 0
        Me.lblSendanOuryokudo.Text = "せん断"
        Me.lblSendanOuryokudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMokuzaiSyogen
        '
        Me.lblMokuzaiSyogen.AutoSize = True
        Me.lblMokuzaiSyogen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblMokuzaiSyogen, 5)
        Me.lblMokuzaiSyogen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMokuzaiSyogen.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMokuzaiSyogen.Location = New System.Drawing.Point(1, 1)
        Me.lblMokuzaiSyogen.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMokuzaiSyogen.Name = "lblMokuzaiSyogen"
        Me.lblMokuzaiSyogen.Size = New System.Drawing.Size(470, 22)
        Me.lblMokuzaiSyogen.TabIndex = 0
        Me.lblMokuzaiSyogen.Text = "木材の諸元表(参考資料)"
        Me.lblMokuzaiSyogen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(409, 299)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(67, 21)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        '
        'lblShinyoujyu1
        '
        Me.lblShinyoujyu1.AutoSize = True
        Me.lblShinyoujyu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShinyoujyu1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShinyoujyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinyoujyu1.Location = New System.Drawing.Point(76, 64)
        Me.lblShinyoujyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShinyoujyu1.Name = "lblShinyoujyu1"
        Me.lblShinyoujyu1.Size = New System.Drawing.Size(167, 54)
        Me.lblShinyoujyu1.TabIndex = 1
        Me.lblShinyoujyu1.Text = "あかまつ、くろまつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "からまつ、つが、ひば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ひのき、べいまつ、べいひ"
        Me.lblShinyoujyu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblShin1Shiatsu
        '
        Me.lblShin1Shiatsu.AutoSize = True
        Me.lblShin1Shiatsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin1Shiatsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin1Shiatsu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin1Shiatsu.Location = New System.Drawing.Point(244, 64)
        Me.lblShin1Shiatsu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin1Shiatsu.Name = "lblShin1Shiatsu"
        Me.lblShin1Shiatsu.Size = New System.Drawing.Size(74, 54)
        Me.lblShin1Shiatsu.TabIndex = 1
        Me.lblShin1Shiatsu.Text = "25"
        Me.lblShin1Shiatsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou1Shiatsu
        '
        Me.lblKou1Shiatsu.AutoSize = True
        Me.lblKou1Shiatsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou1Shiatsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou1Shiatsu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou1Shiatsu.Location = New System.Drawing.Point(244, 174)
        Me.lblKou1Shiatsu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou1Shiatsu.Name = "lblKou1Shiatsu"
        Me.lblKou1Shiatsu.Size = New System.Drawing.Size(74, 54)
        Me.lblKou1Shiatsu.TabIndex = 1
        Me.lblKou1Shiatsu.Text = "45"
        Me.lblKou1Shiatsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin2Shiatsu, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShinyoujyu2, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMokuzaiSyurui, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShinyoujyuTitle, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKouyoujyuTitle, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMokuzaiSyogen, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShinyoujyu1, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin1Shiatsu, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou1Shiatsu, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKouyoujyu1, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShiatsuOuryokudo, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSendanOuryokudo, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKyoyouOuryokudo, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMageOuryokudo, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin1Mage, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin1Sendan, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou1Sendan, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou1Mage, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKouyoujyu2, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin2Mage, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShin2Sendan, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou2Shiatsu, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou2Mage, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblKou2Sendan, 4, 6)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.5!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(472, 288)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'lblShin2Shiatsu
        '
        Me.lblShin2Shiatsu.AutoSize = True
        Me.lblShin2Shiatsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin2Shiatsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin2Shiatsu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin2Shiatsu.Location = New System.Drawing.Point(244, 119)
        Me.lblShin2Shiatsu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin2Shiatsu.Name = "lblShin2Shiatsu"
        Me.lblShin2Shiatsu.Size = New System.Drawing.Size(74, 54)
        Me.lblShin2Shiatsu.TabIndex = 4
        Me.lblShin2Shiatsu.Text = "20"
        Me.lblShin2Shiatsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShinyoujyu2
        '
        Me.lblShinyoujyu2.AutoSize = True
        Me.lblShinyoujyu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShinyoujyu2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShinyoujyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinyoujyu2.Location = New System.Drawing.Point(76, 119)
        Me.lblShinyoujyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShinyoujyu2.Name = "lblShinyoujyu2"
        Me.lblShinyoujyu2.Size = New System.Drawing.Size(167, 54)
        Me.lblShinyoujyu2.TabIndex = 2
        Me.lblShinyoujyu2.Text = "すぎ、もみ、えぞまつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "とどまつ、べい、すぎ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "べいつが"
        Me.lblShinyoujyu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKouyoujyu1
        '
        Me.lblKouyoujyu1.AutoSize = True
        Me.lblKouyoujyu1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKouyoujyu1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKouyoujyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouyoujyu1.Location = New System.Drawing.Point(76, 174)
        Me.lblKouyoujyu1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKouyoujyu1.Name = "lblKouyoujyu1"
        Me.lblKouyoujyu1.Size = New System.Drawing.Size(167, 54)
        Me.lblKouyoujyu1.TabIndex = 1
        Me.lblKouyoujyu1.Text = "かし"
        Me.lblKouyoujyu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKyoyouOuryokudo
        '
        Me.lblKyoyouOuryokudo.AutoEllipsis = True
        Me.lblKyoyouOuryokudo.AutoSize = True
        Me.lblKyoyouOuryokudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblKyoyouOuryokudo, 3)
        Me.lblKyoyouOuryokudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKyoyouOuryokudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoyouOuryokudo.Location = New System.Drawing.Point(244, 24)
        Me.lblKyoyouOuryokudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKyoyouOuryokudo.Name = "lblKyoyouOuryokudo"
        Me.lblKyoyouOuryokudo.Size = New System.Drawing.Size(227, 19)
        Me.lblKyoyouOuryokudo.TabIndex = 0
        Me.lblKyoyouOuryokudo.Text = "許容応力度 (kgf/cm²)"
        Me.lblKyoyouOuryokudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMageOuryokudo
        '
        Me.lblMageOuryokudo.AutoEllipsis = True
        Me.lblMageOuryokudo.AutoSize = True
        Me.lblMageOuryokudo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMageOuryokudo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMageOuryokudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMageOuryokudo.Location = New System.Drawing.Point(319, 44)
        Me.lblMageOuryokudo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMageOuryokudo.Name = "lblMageOuryokudo"
        Me.lblMageOuryokudo.Size = New System.Drawing.Size(74, 19)
        Me.lblMageOuryokudo.TabIndex = 0
        Me.lblMageOuryokudo.Text = "曲げ"
        Me.lblMageOuryokudo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShin1Mage
        '
        Me.lblShin1Mage.AutoSize = True
        Me.lblShin1Mage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin1Mage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin1Mage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin1Mage.Location = New System.Drawing.Point(319, 64)
        Me.lblShin1Mage.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin1Mage.Name = "lblShin1Mage"
        Me.lblShin1Mage.Size = New System.Drawing.Size(74, 54)
        Me.lblShin1Mage.TabIndex = 1
        Me.lblShin1Mage.Text = "135"
        Me.lblShin1Mage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShin1Sendan
        '
        Me.lblShin1Sendan.AutoSize = True
        Me.lblShin1Sendan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin1Sendan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin1Sendan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin1Sendan.Location = New System.Drawing.Point(394, 64)
        Me.lblShin1Sendan.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin1Sendan.Name = "lblShin1Sendan"
        Me.lblShin1Sendan.Size = New System.Drawing.Size(77, 54)
        Me.lblShin1Sendan.TabIndex = 1
        Me.lblShin1Sendan.Text = "15.5"
        Me.lblShin1Sendan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou1Sendan
        '
        Me.lblKou1Sendan.AutoSize = True
        Me.lblKou1Sendan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou1Sendan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou1Sendan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou1Sendan.Location = New System.Drawing.Point(394, 174)
        Me.lblKou1Sendan.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou1Sendan.Name = "lblKou1Sendan"
        Me.lblKou1Sendan.Size = New System.Drawing.Size(77, 54)
        Me.lblKou1Sendan.TabIndex = 1
        Me.lblKou1Sendan.Text = "31.5"
        Me.lblKou1Sendan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou1Mage
        '
        Me.lblKou1Mage.AutoSize = True
        Me.lblKou1Mage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou1Mage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou1Mage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou1Mage.Location = New System.Drawing.Point(319, 174)
        Me.lblKou1Mage.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou1Mage.Name = "lblKou1Mage"
        Me.lblKou1Mage.Size = New System.Drawing.Size(74, 54)
        Me.lblKou1Mage.TabIndex = 1
        Me.lblKou1Mage.Text = "195"
        Me.lblKou1Mage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouyoujyu2
        '
        Me.lblKouyoujyu2.AutoSize = True
        Me.lblKouyoujyu2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKouyoujyu2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKouyoujyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouyoujyu2.Location = New System.Drawing.Point(76, 229)
        Me.lblKouyoujyu2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKouyoujyu2.Name = "lblKouyoujyu2"
        Me.lblKouyoujyu2.Size = New System.Drawing.Size(167, 58)
        Me.lblKouyoujyu2.TabIndex = 3
        Me.lblKouyoujyu2.Text = "くり、なら、ぶな、けやき"
        Me.lblKouyoujyu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblShin2Mage
        '
        Me.lblShin2Mage.AutoSize = True
        Me.lblShin2Mage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin2Mage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin2Mage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin2Mage.Location = New System.Drawing.Point(319, 119)
        Me.lblShin2Mage.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin2Mage.Name = "lblShin2Mage"
        Me.lblShin2Mage.Size = New System.Drawing.Size(74, 54)
        Me.lblShin2Mage.TabIndex = 4
        Me.lblShin2Mage.Text = "105"
        Me.lblShin2Mage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShin2Sendan
        '
        Me.lblShin2Sendan.AutoSize = True
        Me.lblShin2Sendan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShin2Sendan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShin2Sendan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin2Sendan.Location = New System.Drawing.Point(394, 119)
        Me.lblShin2Sendan.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShin2Sendan.Name = "lblShin2Sendan"
        Me.lblShin2Sendan.Size = New System.Drawing.Size(77, 54)
        Me.lblShin2Sendan.TabIndex = 4
        Me.lblShin2Sendan.Text = "11.5"
        Me.lblShin2Sendan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou2Shiatsu
        '
        Me.lblKou2Shiatsu.AutoSize = True
        Me.lblKou2Shiatsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou2Shiatsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou2Shiatsu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou2Shiatsu.Location = New System.Drawing.Point(244, 229)
        Me.lblKou2Shiatsu.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou2Shiatsu.Name = "lblKou2Shiatsu"
        Me.lblKou2Shiatsu.Size = New System.Drawing.Size(74, 58)
        Me.lblKou2Shiatsu.TabIndex = 4
        Me.lblKou2Shiatsu.Text = "35"
        Me.lblKou2Shiatsu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou2Mage
        '
        Me.lblKou2Mage.AutoSize = True
        Me.lblKou2Mage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou2Mage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou2Mage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou2Mage.Location = New System.Drawing.Point(319, 229)
        Me.lblKou2Mage.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou2Mage.Name = "lblKou2Mage"
        Me.lblKou2Mage.Size = New System.Drawing.Size(74, 58)
        Me.lblKou2Mage.TabIndex = 4
        Me.lblKou2Mage.Text = "150"
        Me.lblKou2Mage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKou2Sendan
        '
        Me.lblKou2Sendan.AutoSize = True
        Me.lblKou2Sendan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKou2Sendan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKou2Sendan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKou2Sendan.Location = New System.Drawing.Point(394, 229)
        Me.lblKou2Sendan.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKou2Sendan.Name = "lblKou2Sendan"
        Me.lblKou2Sendan.Size = New System.Drawing.Size(77, 58)
        Me.lblKou2Sendan.TabIndex = 4
        Me.lblKou2Sendan.Text = "22.5"
        Me.lblKou2Sendan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgMokuzai
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 322)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgMokuzai"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "木材の諸元表"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMokuzaiSyurui As System.Windows.Forms.Label
    Friend WithEvents lblShinyoujyuTitle As System.Windows.Forms.Label
    Friend WithEvents lblKouyoujyuTitle As System.Windows.Forms.Label
    Friend WithEvents lblShiatsuOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblSendanOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblMokuzaiSyogen As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblShinyoujyu1 As System.Windows.Forms.Label
    Friend WithEvents lblShin1Shiatsu As System.Windows.Forms.Label
    Friend WithEvents lblKou1Shiatsu As System.Windows.Forms.Label
    Friend WithEvents lblKouyoujyu1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblKyoyouOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblMageOuryokudo As System.Windows.Forms.Label
    Friend WithEvents lblShin1Mage As System.Windows.Forms.Label
    Friend WithEvents lblShin1Sendan As System.Windows.Forms.Label
    Friend WithEvents lblKou1Sendan As System.Windows.Forms.Label
    Friend WithEvents lblKou1Mage As System.Windows.Forms.Label
    Friend WithEvents lblShin2Shiatsu As System.Windows.Forms.Label
    Friend WithEvents lblShinyoujyu2 As System.Windows.Forms.Label
    Friend WithEvents lblKouyoujyu2 As System.Windows.Forms.Label
    Friend WithEvents lblShin2Mage As System.Windows.Forms.Label
    Friend WithEvents lblShin2Sendan As System.Windows.Forms.Label
    Friend WithEvents lblKou2Shiatsu As System.Windows.Forms.Label
    Friend WithEvents lblKou2Mage As System.Windows.Forms.Label
    Friend WithEvents lblKou2Sendan As System.Windows.Forms.Label
End Class
