<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgConHelp3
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
        Me.lblTani_σck = New System.Windows.Forms.Label
        Me.lblTani = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.s1 = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.Label
        Me.s2 = New System.Windows.Forms.Label
        Me.a2 = New System.Windows.Forms.Label
        Me.b2 = New System.Windows.Forms.Label
        Me.s3 = New System.Windows.Forms.Label
        Me.a3 = New System.Windows.Forms.Label
        Me.b3 = New System.Windows.Forms.Label
        Me.s4 = New System.Windows.Forms.Label
        Me.a4 = New System.Windows.Forms.Label
        Me.b4 = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(411, 31)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "アンカーとコンクリートの許容付着応力度　(参考資料)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani_σck
        '
        Me.lblTani_σck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTani_σck.Location = New System.Drawing.Point(9, 39)
        Me.lblTani_σck.Name = "lblTani_σck"
        Me.lblTani_σck.Size = New System.Drawing.Size(167, 46)
        Me.lblTani_σck.TabIndex = 6
        Me.lblTani_σck.Text = "コンクリートの設計基準強度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "σck (kgf/cm²)"
        Me.lblTani_σck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani
        '
        Me.lblTani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTani.Location = New System.Drawing.Point(175, 39)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(245, 24)
        Me.lblTani.TabIndex = 6
        Me.lblTani.Text = "許容付着応力度 τ (kgf/cm²)"
        Me.lblTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(175, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "丸鋼"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(297, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 23)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "異形棒鋼"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's1
        '
        Me.s1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s1.Location = New System.Drawing.Point(9, 84)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(167, 23)
        Me.s1.TabIndex = 6
        Me.s1.Text = ""
        Me.s1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a1.Location = New System.Drawing.Point(175, 84)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(123, 23)
        Me.a1.TabIndex = 6
        Me.a1.Text = ""
        Me.a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b1
        '
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Location = New System.Drawing.Point(297, 84)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(123, 23)
        Me.b1.TabIndex = 6
        Me.b1.Text = ""
        Me.b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's2
        '
        Me.s2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s2.Location = New System.Drawing.Point(9, 106)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(167, 23)
        Me.s2.TabIndex = 6
        Me.s2.Text = ""
        Me.s2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a2.Location = New System.Drawing.Point(175, 106)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(123, 23)
        Me.a2.TabIndex = 6
        Me.a2.Text = ""
        Me.a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b2
        '
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Location = New System.Drawing.Point(297, 106)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(123, 23)
        Me.b2.TabIndex = 6
        Me.b2.Text = ""
        Me.b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's3
        '
        Me.s3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s3.Location = New System.Drawing.Point(9, 128)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(167, 23)
        Me.s3.TabIndex = 6
        Me.s3.Text = ""
        Me.s3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a3
        '
        Me.a3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a3.Location = New System.Drawing.Point(175, 128)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(123, 23)
        Me.a3.TabIndex = 6
        Me.a3.Text = ""
        Me.a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b3
        '
        Me.b3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b3.Location = New System.Drawing.Point(297, 128)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(123, 23)
        Me.b3.TabIndex = 6
        Me.b3.Text = ""
        Me.b3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's4
        '
        Me.s4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s4.Location = New System.Drawing.Point(9, 150)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(167, 23)
        Me.s4.TabIndex = 6
        Me.s4.Text = ""
        Me.s4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a4
        '
        Me.a4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a4.Location = New System.Drawing.Point(175, 150)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(123, 23)
        Me.a4.TabIndex = 6
        Me.a4.Text = ""
        Me.a4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b4
        '
        Me.b4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b4.Location = New System.Drawing.Point(297, 150)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(123, 23)
        Me.b4.TabIndex = 6
        Me.b4.Text = ""
        Me.b4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(353, 182)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        'DlgConHelp3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 212)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTani_σck)
        Me.Controls.Add(Me.lblTani)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.s2)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.s3)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.s4)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "DlgConHelp3"
        Me.ShowInTaskbar = False
        Me.Text = "アンカーとコンクリートの許容付着応力"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTani_σck As System.Windows.Forms.Label
    Friend WithEvents lblTani As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents s1 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.Label
    Friend WithEvents s2 As System.Windows.Forms.Label
    Friend WithEvents a2 As System.Windows.Forms.Label
    Friend WithEvents b2 As System.Windows.Forms.Label
    Friend WithEvents s3 As System.Windows.Forms.Label
    Friend WithEvents a3 As System.Windows.Forms.Label
    Friend WithEvents b3 As System.Windows.Forms.Label
    Friend WithEvents s4 As System.Windows.Forms.Label
    Friend WithEvents a4 As System.Windows.Forms.Label
    Friend WithEvents b4 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
