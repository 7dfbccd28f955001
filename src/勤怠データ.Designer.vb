<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 勤怠データ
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
        Me.lbl氏名 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt作業日付 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt出勤時刻 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt退勤時刻 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt休憩時間 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt支給金額 = New System.Windows.Forms.TextBox()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "氏名"
        '
        'lbl氏名
        '
        Me.lbl氏名.Location = New System.Drawing.Point(120, 20)
        Me.lbl氏名.Name = "lbl氏名"
        Me.lbl氏名.Size = New System.Drawing.Size(150, 20)
        Me.lbl氏名.TabIndex = 1
        Me.lbl氏名.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "作業日付"
        '
        'txt作業日付
        '
        Me.txt作業日付.Location = New System.Drawing.Point(120, 47)
        Me.txt作業日付.Name = "txt作業日付"
        Me.txt作業日付.Size = New System.Drawing.Size(150, 19)
        Me.txt作業日付.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "出勤時刻"
        '
        'txt出勤時刻
        '
        Me.txt出勤時刻.Location = New System.Drawing.Point(120, 77)
        Me.txt出勤時刻.Name = "txt出勤時刻"
        Me.txt出勤時刻.Size = New System.Drawing.Size(150, 19)
        Me.txt出勤時刻.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "退勤時刻"
        '
        'txt退勤時刻
        '
        Me.txt退勤時刻.Location = New System.Drawing.Point(120, 107)
        Me.txt退勤時刻.Name = "txt退勤時刻"
        Me.txt退勤時刻.Size = New System.Drawing.Size(150, 19)
        Me.txt退勤時刻.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "休憩時間(分)"
        '
        'txt休憩時間
        '
        Me.txt休憩時間.Location = New System.Drawing.Point(120, 137)
        Me.txt休憩時間.Name = "txt休憩時間"
        Me.txt休憩時間.Size = New System.Drawing.Size(150, 19)
        Me.txt休憩時間.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "支給金額"
        '
        'txt支給金額
        '
        Me.txt支給金額.Location = New System.Drawing.Point(120, 167)
        Me.txt支給金額.Name = "txt支給金額"
        Me.txt支給金額.Size = New System.Drawing.Size(150, 19)
        Me.txt支給金額.TabIndex = 11
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(30, 220)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(110, 32)
        Me.cmd登録.TabIndex = 12
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(160, 220)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(110, 32)
        Me.cmd閉じる.TabIndex = 13
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        '勤怠データ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 280)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.txt支給金額)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt休憩時間)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt退勤時刻)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt出勤時刻)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt作業日付)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl氏名)
        Me.Controls.Add(Me.Label1)
        Me.Name = "勤怠データ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "勤怠データ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl氏名 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt作業日付 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt出勤時刻 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt退勤時刻 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt休憩時間 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt支給金額 As System.Windows.Forms.TextBox
    Friend WithEvents cmd登録 As System.Windows.Forms.Button
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
End Class
