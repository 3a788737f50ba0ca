<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgConHelp2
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.a2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.a3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.a4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.a5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.a6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.a7 = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(330, 31)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "コンクリートと地盤間の摩擦係数　(参考資料)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 24)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "土　　質"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(208, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "摩擦係数 μ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(9, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "つき固めた土"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a1
        '
        Me.a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a1.Location = New System.Drawing.Point(208, 62)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(131, 23)
        Me.a1.TabIndex = 6
        Me.a1.Text = "0.50"
        Me.a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(9, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "湿　　土"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a2
        '
        Me.a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a2.Location = New System.Drawing.Point(208, 84)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(131, 23)
        Me.a2.TabIndex = 6
        Me.a2.Text = "0.33"
        Me.a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(9, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "乾燥した粘土"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a3
        '
        Me.a3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a3.Location = New System.Drawing.Point(208, 106)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(131, 23)
        Me.a3.TabIndex = 6
        Me.a3.Text = "0.50"
        Me.a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(9, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "湿潤な粘土"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a4
        '
        Me.a4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a4.Location = New System.Drawing.Point(208, 128)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(131, 23)
        Me.a4.TabIndex = 6
        Me.a4.Text = "0.20"
        Me.a4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(9, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "普通の砂　（乾）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a5
        '
        Me.a5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a5.Location = New System.Drawing.Point(208, 150)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(131, 23)
        Me.a5.TabIndex = 6
        Me.a5.Text = "0.50"
        Me.a5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(9, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 23)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "普通の砂　（湿）"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a6
        '
        Me.a6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a6.Location = New System.Drawing.Point(208, 172)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(131, 23)
        Me.a6.TabIndex = 6
        Me.a6.Text = "0.25"
        Me.a6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(9, 194)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 23)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "砂利もしくは玉石"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a7
        '
        Me.a7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a7.Location = New System.Drawing.Point(208, 194)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(131, 23)
        Me.a7.TabIndex = 6
        Me.a7.Text = "0.50"
        Me.a7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(272, 227)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        'DlgConHelp2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 257)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.a7)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "DlgConHelp2"
        Me.ShowInTaskbar = False
        Me.Text = "コンクリートと地盤間の摩擦係数"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents a2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents a3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents a4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents a5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents a6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents a7 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
