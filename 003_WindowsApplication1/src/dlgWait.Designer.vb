<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgWait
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFreeText = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.prgPage = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblFreeText
        '
        Me.lblFreeText.Location = New System.Drawing.Point(12, 12)
        Me.lblFreeText.Name = "lblFreeText"
        Me.lblFreeText.Size = New System.Drawing.Size(296, 18)
        Me.lblFreeText.TabIndex = 0
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(12, 36)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(296, 18)
        Me.lblCount.TabIndex = 1
        '
        'prgPage
        '
        Me.prgPage.Location = New System.Drawing.Point(12, 60)
        Me.prgPage.Name = "prgPage"
        Me.prgPage.Size = New System.Drawing.Size(296, 18)
        Me.prgPage.TabIndex = 2
        '
        'dlgWait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 92)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFreeText)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.prgPage)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "dlgWait"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "帳票作成中"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFreeText As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents prgPage As System.Windows.Forms.ProgressBar
End Class
