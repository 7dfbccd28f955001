<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BirthdayDialog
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
        Me.cbo年号 = New System.Windows.Forms.ComboBox()
        Me.cbo年 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbo月 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbo日 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdキャンセル = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cbo年号
        '
        Me.cbo年号.Location = New System.Drawing.Point(20, 20)
        Me.cbo年号.Name = "cbo年号"
        Me.cbo年号.Size = New System.Drawing.Size(70, 20)
        Me.cbo年号.TabIndex = 0
        Me.cbo年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo年号.Items.AddRange(New Object() {"明治", "大正", "昭和"})
        '
        'cbo年
        '
        Me.cbo年.Location = New System.Drawing.Point(100, 20)
        Me.cbo年.Name = "cbo年"
        Me.cbo年.Size = New System.Drawing.Size(60, 20)
        Me.cbo年.TabIndex = 1
        Me.cbo年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(162, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "年"
        '
        'cbo月
        '
        Me.cbo月.Location = New System.Drawing.Point(180, 20)
        Me.cbo月.Name = "cbo月"
        Me.cbo月.Size = New System.Drawing.Size(45, 20)
        Me.cbo月.TabIndex = 3
        Me.cbo月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo月.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(227, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "月"
        '
        'cbo日
        '
        Me.cbo日.Location = New System.Drawing.Point(245, 20)
        Me.cbo日.Name = "cbo日"
        Me.cbo日.Size = New System.Drawing.Size(45, 20)
        Me.cbo日.TabIndex = 5
        Me.cbo日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(292, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "日"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(60, 70)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(90, 28)
        Me.cmdOK.TabIndex = 7
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdキャンセル
        '
        Me.cmdキャンセル.Location = New System.Drawing.Point(170, 70)
        Me.cmdキャンセル.Name = "cmdキャンセル"
        Me.cmdキャンセル.Size = New System.Drawing.Size(90, 28)
        Me.cmdキャンセル.TabIndex = 8
        Me.cmdキャンセル.Text = "キャンセル"
        Me.cmdキャンセル.UseVisualStyleBackColor = True
        '
        'BirthdayDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 120)
        Me.Controls.Add(Me.cmdキャンセル)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbo日)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbo月)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbo年)
        Me.Controls.Add(Me.cbo年号)
        Me.Name = "BirthdayDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "生年月日"
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdキャンセル
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbo年号 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo年 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbo月 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbo日 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdキャンセル As System.Windows.Forms.Button
End Class
