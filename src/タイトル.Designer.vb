<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class タイトル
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmd終了 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Text = "給与計算体験版"
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(100, 80)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(150, 36)
        Me.cmd登録.TabIndex = 1
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmd終了
        '
        Me.cmd終了.Location = New System.Drawing.Point(100, 130)
        Me.cmd終了.Name = "cmd終了"
        Me.cmd終了.Size = New System.Drawing.Size(150, 36)
        Me.cmd終了.TabIndex = 2
        Me.cmd終了.Text = "終了"
        Me.cmd終了.UseVisualStyleBackColor = True
        '
        'タイトル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 200)
        Me.Controls.Add(Me.cmd終了)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.Label1)
        Me.Name = "タイトル"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与計算体験版"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd登録 As System.Windows.Forms.Button
    Friend WithEvents cmd終了 As System.Windows.Forms.Button
End Class
