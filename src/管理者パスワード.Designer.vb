<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 管理者パスワード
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
        Me.txtパスワード = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdキャンセル = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "管理者のパスワードを入力してください。"
        '
        'txtパスワード
        '
        Me.txtパスワード.Location = New System.Drawing.Point(20, 40)
        Me.txtパスワード.Name = "txtパスワード"
        Me.txtパスワード.Size = New System.Drawing.Size(280, 19)
        Me.txtパスワード.TabIndex = 1
        Me.txtパスワード.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(60, 80)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(90, 28)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdキャンセル
        '
        Me.cmdキャンセル.Location = New System.Drawing.Point(170, 80)
        Me.cmdキャンセル.Name = "cmdキャンセル"
        Me.cmdキャンセル.Size = New System.Drawing.Size(90, 28)
        Me.cmdキャンセル.TabIndex = 3
        Me.cmdキャンセル.Text = "キャンセル"
        Me.cmdキャンセル.UseVisualStyleBackColor = True
        '
        '管理者パスワード
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.Add(Me.cmdキャンセル)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtパスワード)
        Me.Controls.Add(Me.Label1)
        Me.Name = "管理者パスワード"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "管理者パスワード"
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdキャンセル
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtパスワード As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdキャンセル As System.Windows.Forms.Button
End Class
