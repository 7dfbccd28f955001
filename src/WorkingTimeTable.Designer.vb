<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkingTimeTable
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lst開始 = New System.Windows.Forms.ListBox()
        Me.lst終了 = New System.Windows.Forms.ListBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdキャンセル = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "開始"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(160, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "終了"
        '
        'lst開始
        '
        Me.lst開始.Location = New System.Drawing.Point(20, 30)
        Me.lst開始.Name = "lst開始"
        Me.lst開始.Size = New System.Drawing.Size(120, 208)
        Me.lst開始.TabIndex = 2
        Me.lst開始.ItemHeight = 12
        '
        'lst終了
        '
        Me.lst終了.Location = New System.Drawing.Point(160, 30)
        Me.lst終了.Name = "lst終了"
        Me.lst終了.Size = New System.Drawing.Size(120, 208)
        Me.lst終了.TabIndex = 3
        Me.lst終了.ItemHeight = 12
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(50, 255)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(90, 28)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdキャンセル
        '
        Me.cmdキャンセル.Location = New System.Drawing.Point(160, 255)
        Me.cmdキャンセル.Name = "cmdキャンセル"
        Me.cmdキャンセル.Size = New System.Drawing.Size(90, 28)
        Me.cmdキャンセル.TabIndex = 5
        Me.cmdキャンセル.Text = "キャンセル"
        Me.cmdキャンセル.UseVisualStyleBackColor = True
        '
        'WorkingTimeTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 300)
        Me.Controls.Add(Me.cmdキャンセル)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lst終了)
        Me.Controls.Add(Me.lst開始)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "WorkingTimeTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "勤務時間帯"
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdキャンセル
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lst開始 As System.Windows.Forms.ListBox
    Friend WithEvents lst終了 As System.Windows.Forms.ListBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdキャンセル As System.Windows.Forms.Button
End Class
