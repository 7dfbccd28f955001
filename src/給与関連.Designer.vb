<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 給与関連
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt介護保険非該当健康保険料率 = New System.Windows.Forms.TextBox()
        Me.txt介護保険該当健康保険料率 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料率 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料率 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "健康保険料率（介護保険第2号被保険者非該当）%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "健康保険料率（介護保険第2号被保険者該当）%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "介護保険料率 %"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "厚生年金保険料率 %"
        '
        'txt介護保険非該当健康保険料率
        '
        Me.txt介護保険非該当健康保険料率.Location = New System.Drawing.Point(300, 12)
        Me.txt介護保険非該当健康保険料率.Name = "txt介護保険非該当健康保険料率"
        Me.txt介護保険非該当健康保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt介護保険非該当健康保険料率.TabIndex = 0
        '
        'txt介護保険該当健康保険料率
        '
        Me.txt介護保険該当健康保険料率.Location = New System.Drawing.Point(300, 37)
        Me.txt介護保険該当健康保険料率.Name = "txt介護保険該当健康保険料率"
        Me.txt介護保険該当健康保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt介護保険該当健康保険料率.TabIndex = 1
        '
        'txt介護保険料率
        '
        Me.txt介護保険料率.Location = New System.Drawing.Point(300, 62)
        Me.txt介護保険料率.Name = "txt介護保険料率"
        Me.txt介護保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt介護保険料率.TabIndex = 2
        '
        'txt厚生年金保険料率
        '
        Me.txt厚生年金保険料率.Location = New System.Drawing.Point(300, 87)
        Me.txt厚生年金保険料率.Name = "txt厚生年金保険料率"
        Me.txt厚生年金保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt厚生年金保険料率.TabIndex = 3
        '
        '給与関連
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 120)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt介護保険非該当健康保険料率)
        Me.Controls.Add(Me.txt介護保険該当健康保険料率)
        Me.Controls.Add(Me.txt介護保険料率)
        Me.Controls.Add(Me.txt厚生年金保険料率)
        Me.Name = "給与関連"
        Me.Text = "給与関連"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt介護保険非該当健康保険料率 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険該当健康保険料率 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料率 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料率 As System.Windows.Forms.TextBox
End Class
