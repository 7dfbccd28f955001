<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 賞与計算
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
        Me.cmd賞与の設定 = New System.Windows.Forms.Button()
        Me.cmd賞与一覧表 = New System.Windows.Forms.Button()
        Me.cmd個人別賞与一覧表 = New System.Windows.Forms.Button()
        Me.cmd賞与計算関連 = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmd賞与の設定
        '
        Me.cmd賞与の設定.Location = New System.Drawing.Point(20, 20)
        Me.cmd賞与の設定.Name = "cmd賞与の設定"
        Me.cmd賞与の設定.Size = New System.Drawing.Size(150, 36)
        Me.cmd賞与の設定.TabIndex = 0
        Me.cmd賞与の設定.Text = "賞与の設定"
        Me.cmd賞与の設定.UseVisualStyleBackColor = True
        '
        'cmd賞与一覧表
        '
        Me.cmd賞与一覧表.Location = New System.Drawing.Point(190, 20)
        Me.cmd賞与一覧表.Name = "cmd賞与一覧表"
        Me.cmd賞与一覧表.Size = New System.Drawing.Size(150, 36)
        Me.cmd賞与一覧表.TabIndex = 1
        Me.cmd賞与一覧表.Text = "賞与一覧表"
        Me.cmd賞与一覧表.UseVisualStyleBackColor = True
        '
        'cmd個人別賞与一覧表
        '
        Me.cmd個人別賞与一覧表.Location = New System.Drawing.Point(20, 76)
        Me.cmd個人別賞与一覧表.Name = "cmd個人別賞与一覧表"
        Me.cmd個人別賞与一覧表.Size = New System.Drawing.Size(150, 36)
        Me.cmd個人別賞与一覧表.TabIndex = 2
        Me.cmd個人別賞与一覧表.Text = "個人別賞与一覧表"
        Me.cmd個人別賞与一覧表.UseVisualStyleBackColor = True
        '
        'cmd賞与計算関連
        '
        Me.cmd賞与計算関連.Location = New System.Drawing.Point(190, 76)
        Me.cmd賞与計算関連.Name = "cmd賞与計算関連"
        Me.cmd賞与計算関連.Size = New System.Drawing.Size(150, 36)
        Me.cmd賞与計算関連.TabIndex = 3
        Me.cmd賞与計算関連.Text = "賞与計算関連"
        Me.cmd賞与計算関連.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(105, 160)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(150, 36)
        Me.cmd閉じる.TabIndex = 4
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        '賞与計算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 220)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmd賞与計算関連)
        Me.Controls.Add(Me.cmd個人別賞与一覧表)
        Me.Controls.Add(Me.cmd賞与一覧表)
        Me.Controls.Add(Me.cmd賞与の設定)
        Me.Name = "賞与計算"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "賞与計算"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd賞与の設定 As System.Windows.Forms.Button
    Friend WithEvents cmd賞与一覧表 As System.Windows.Forms.Button
    Friend WithEvents cmd個人別賞与一覧表 As System.Windows.Forms.Button
    Friend WithEvents cmd賞与計算関連 As System.Windows.Forms.Button
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
End Class
