<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgConHelp1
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
        Me.lblTani_q = New System.Windows.Forms.Label
        Me.lblTani_qf = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.Label
        Me.q1 = New System.Windows.Forms.Label
        Me.qf1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.a2 = New System.Windows.Forms.Label
        Me.b2 = New System.Windows.Forms.Label
        Me.q2 = New System.Windows.Forms.Label
        Me.qf2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.a3 = New System.Windows.Forms.Label
        Me.b3 = New System.Windows.Forms.Label
        Me.q3 = New System.Windows.Forms.Label
        Me.qf3 = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(568, 31)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "各種地盤の諸元表　(参考資料)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 46)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "土の種類"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(88, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 46)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "引揚力有効角度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "θ (度)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(199, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 46)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "土の単位重量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "γe (t/m³)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani_q
        '
        Me.lblTani_q.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTani_q.Location = New System.Drawing.Point(310, 39)
        Me.lblTani_q.Name = "lblTani_q"
        Me.lblTani_q.Size = New System.Drawing.Size(134, 46)
        Me.lblTani_q.TabIndex = 6
        Me.lblTani_q.Text = "地盤の圧縮耐力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "q (tf/㎡)"
        Me.lblTani_q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani_qf
        '
        Me.lblTani_qf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTani_qf.Location = New System.Drawing.Point(443, 39)
        Me.lblTani_qf.Name = "lblTani_qf"
        Me.lblTani_qf.Size = New System.Drawing.Size(134, 46)
        Me.lblTani_qf.TabIndex = 6
        Me.lblTani_qf.Text = "床板側面圧縮耐力度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "qf (tf/㎡)"
        Me.lblTani_qf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(9, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "甲種"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a1.Location = New System.Drawing.Point(88, 84)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(112, 23)
        Me.a1.TabIndex = 6
        Me.a1.Text = "30"
        Me.a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b1
        '
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Location = New System.Drawing.Point(199, 84)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(112, 23)
        Me.b1.TabIndex = 6
        Me.b1.Text = "1.60"
        Me.b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'q1
        '
        Me.q1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.q1.Location = New System.Drawing.Point(310, 84)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(134, 23)
        Me.q1.TabIndex = 6
        Me.q1.Text = "60.00"
        Me.q1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qf1
        '
        Me.qf1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qf1.Location = New System.Drawing.Point(443, 84)
        Me.qf1.Name = "qf1"
        Me.qf1.Size = New System.Drawing.Size(134, 23)
        Me.qf1.TabIndex = 6
        Me.qf1.Text = "40.00"
        Me.qf1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(9, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "乙種"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a2.Location = New System.Drawing.Point(88, 106)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(112, 23)
        Me.a2.TabIndex = 6
        Me.a2.Text = "20"
        Me.a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b2
        '
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Location = New System.Drawing.Point(199, 106)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(112, 23)
        Me.b2.TabIndex = 6
        Me.b2.Text = "1.50"
        Me.b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'q2
        '
        Me.q2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.q2.Location = New System.Drawing.Point(310, 106)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(134, 23)
        Me.q2.TabIndex = 6
        Me.q2.Text = "40.00"
        Me.q2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qf2
        '
        Me.qf2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qf2.Location = New System.Drawing.Point(443, 106)
        Me.qf2.Name = "qf2"
        Me.qf2.Size = New System.Drawing.Size(134, 23)
        Me.qf2.TabIndex = 6
        Me.qf2.Text = "30.00"
        Me.qf2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(9, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "丙種"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a3
        '
        Me.a3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a3.Location = New System.Drawing.Point(88, 128)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(112, 23)
        Me.a3.TabIndex = 6
        Me.a3.Text = "10"
        Me.a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b3
        '
        Me.b3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b3.Location = New System.Drawing.Point(199, 128)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(112, 23)
        Me.b3.TabIndex = 6
        Me.b3.Text = "1.40"
        Me.b3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'q3
        '
        Me.q3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.q3.Location = New System.Drawing.Point(310, 128)
        Me.q3.Name = "q3"
        Me.q3.Size = New System.Drawing.Size(134, 23)
        Me.q3.TabIndex = 6
        Me.q3.Text = "20.00"
        Me.q3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qf3
        '
        Me.qf3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qf3.Location = New System.Drawing.Point(443, 128)
        Me.qf3.Name = "qf3"
        Me.qf3.Size = New System.Drawing.Size(134, 23)
        Me.qf3.TabIndex = 6
        Me.qf3.Text = "15.00"
        Me.qf3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(510, 160)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        'DlgConHelp1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 190)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTani_q)
        Me.Controls.Add(Me.lblTani_qf)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.q1)
        Me.Controls.Add(Me.qf1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.qf2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.q3)
        Me.Controls.Add(Me.qf3)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "DlgConHelp1"
        Me.ShowInTaskbar = False
        Me.Text = "各種地盤の諸元表"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTani_q As System.Windows.Forms.Label
    Friend WithEvents lblTani_qf As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.Label
    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents qf1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents a2 As System.Windows.Forms.Label
    Friend WithEvents b2 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Friend WithEvents qf2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents a3 As System.Windows.Forms.Label
    Friend WithEvents b3 As System.Windows.Forms.Label
    Friend WithEvents q3 As System.Windows.Forms.Label
    Friend WithEvents qf3 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
