<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgConHelp4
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTani = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.Label
        Me.a2 = New System.Windows.Forms.Label
        Me.b2 = New System.Windows.Forms.Label
        Me.a4 = New System.Windows.Forms.Label
        Me.b4 = New System.Windows.Forms.Label
        Me.a5 = New System.Windows.Forms.Label
        Me.b5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.a3 = New System.Windows.Forms.Label
        Me.b3 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.a6 = New System.Windows.Forms.Label
        Me.b6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(350, 220)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 46)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "アンカーの種類"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(9, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "SS400(16mm＜厚さ≦40mm)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(9, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "SS400(厚さ≦16mm)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(9, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "SS490(16mm＜厚さ≦40mm)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(9, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "SS490(厚さ≦16mm)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTani
        '
        Me.lblTani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTani.Location = New System.Drawing.Point(175, 39)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(245, 24)
        Me.lblTani.TabIndex = 6
        Me.lblTani.Text = "許容応力度(kgf/cm²)"
        Me.lblTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(175, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "引張(σta)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(297, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 24)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "せん断(σsa)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(411, 31)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "アンカーの許容応力度　(参考資料)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a1.Location = New System.Drawing.Point(175, 84)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(123, 22)
        Me.a1.TabIndex = 6
        Me.a1.Text = "1600"
        Me.a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b1
        '
        Me.b1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1.Location = New System.Drawing.Point(297, 84)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(123, 22)
        Me.b1.TabIndex = 6
        Me.b1.Text = "1600"
        Me.b1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a2.Location = New System.Drawing.Point(175, 105)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(123, 23)
        Me.a2.TabIndex = 6
        Me.a2.Text = "1650"
        Me.a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b2
        '
        Me.b2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2.Location = New System.Drawing.Point(297, 105)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(123, 23)
        Me.b2.TabIndex = 6
        Me.b2.Text = "1650"
        Me.b2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a4
        '
        Me.a4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a4.Location = New System.Drawing.Point(175, 149)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(123, 23)
        Me.a4.TabIndex = 6
        Me.a4.Text = "1850"
        Me.a4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b4
        '
        Me.b4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b4.Location = New System.Drawing.Point(297, 149)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(123, 23)
        Me.b4.TabIndex = 6
        Me.b4.Text = "1850"
        Me.b4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'a5
        '
        Me.a5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a5.Location = New System.Drawing.Point(175, 171)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(123, 23)
        Me.a5.TabIndex = 6
        Me.a5.Text = "1900"
        Me.a5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b5
        '
        Me.b5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b5.Location = New System.Drawing.Point(297, 171)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(123, 23)
        Me.b5.TabIndex = 6
        Me.b5.Text = "1900"
        Me.b5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(9, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SS400(40mm＜厚さ)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a3
        '
        Me.a3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a3.Location = New System.Drawing.Point(175, 127)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(123, 23)
        Me.a3.TabIndex = 6
        Me.a3.Text = "1650"
        Me.a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b3
        '
        Me.b3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b3.Location = New System.Drawing.Point(297, 127)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(123, 23)
        Me.b3.TabIndex = 6
        Me.b3.Text = "1650"
        Me.b3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(9, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(167, 23)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "SS490(40mm＜厚さ)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'a6
        '
        Me.a6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.a6.Location = New System.Drawing.Point(175, 193)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(123, 23)
        Me.a6.TabIndex = 6
        Me.a6.Text = "1900"
        Me.a6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b6
        '
        Me.b6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b6.Location = New System.Drawing.Point(297, 193)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(123, 23)
        Me.b6.TabIndex = 6
        Me.b6.Text = "1900"
        Me.b6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DlgConHelp4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 245)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTani)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgConHelp4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "アンカー許容応力度"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTani As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.Label
    Friend WithEvents a2 As System.Windows.Forms.Label
    Friend WithEvents b2 As System.Windows.Forms.Label
    Friend WithEvents a4 As System.Windows.Forms.Label
    Friend WithEvents b4 As System.Windows.Forms.Label
    Friend WithEvents a5 As System.Windows.Forms.Label
    Friend WithEvents b5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents a3 As System.Windows.Forms.Label
    Friend WithEvents b3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents a6 As System.Windows.Forms.Label
    Friend WithEvents b6 As System.Windows.Forms.Label
End Class
