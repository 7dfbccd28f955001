Partial Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txt給与所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得所得金額5.Location = New System.Drawing.Point(1329, 224)
        Me.txt給与所得所得金額5.Name = "txt給与所得所得金額5"
        Me.txt給与所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得所得金額5.TabIndex = 97
        Me.txt給与所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得必要経費5
        '
        Me.txt給与所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得必要経費5.Location = New System.Drawing.Point(1257, 224)
        Me.txt給与所得必要経費5.Name = "txt給与所得必要経費5"
        Me.txt給与所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得必要経費5.TabIndex = 97
        Me.txt給与所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得収入5
        '
        Me.txt給与所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得収入5.Location = New System.Drawing.Point(1183, 224)
        Me.txt給与所得収入5.Name = "txt給与所得収入5"
        Me.txt給与所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得収入5.TabIndex = 97
        Me.txt給与所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得所得金額4
        '
        Me.txt給与所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得所得金額4.Location = New System.Drawing.Point(1107, 224)
        Me.txt給与所得所得金額4.Name = "txt給与所得所得金額4"
        Me.txt給与所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得所得金額4.TabIndex = 97
        Me.txt給与所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得必要経費4
        '
        Me.txt給与所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得必要経費4.Location = New System.Drawing.Point(1035, 224)
        Me.txt給与所得必要経費4.Name = "txt給与所得必要経費4"
        Me.txt給与所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得必要経費4.TabIndex = 97
        Me.txt給与所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得収入4
        '
        Me.txt給与所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得収入4.Location = New System.Drawing.Point(964, 224)
        Me.txt給与所得収入4.Name = "txt給与所得収入4"
        Me.txt給与所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得収入4.TabIndex = 97
        Me.txt給与所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得所得金額3
        '
        Me.txt給与所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得所得金額3.Location = New System.Drawing.Point(891, 224)
        Me.txt給与所得所得金額3.Name = "txt給与所得所得金額3"
        Me.txt給与所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得所得金額3.TabIndex = 97
        Me.txt給与所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得必要経費3
        '
        Me.txt給与所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得必要経費3.Location = New System.Drawing.Point(816, 224)
        Me.txt給与所得必要経費3.Name = "txt給与所得必要経費3"
        Me.txt給与所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得必要経費3.TabIndex = 97
        Me.txt給与所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得収入3
        '
        Me.txt給与所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得収入3.Location = New System.Drawing.Point(744, 224)
        Me.txt給与所得収入3.Name = "txt給与所得収入3"
        Me.txt給与所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得収入3.TabIndex = 97
        Me.txt給与所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得所得金額2
        '
        Me.txt給与所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得所得金額2.Location = New System.Drawing.Point(671, 224)
        Me.txt給与所得所得金額2.Name = "txt給与所得所得金額2"
        Me.txt給与所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得所得金額2.TabIndex = 97
        Me.txt給与所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得必要経費2
        '
        Me.txt給与所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得必要経費2.Location = New System.Drawing.Point(599, 224)
        Me.txt給与所得必要経費2.Name = "txt給与所得必要経費2"
        Me.txt給与所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得必要経費2.TabIndex = 97
        Me.txt給与所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得収入2
        '
        Me.txt給与所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得収入2.Location = New System.Drawing.Point(525, 224)
        Me.txt給与所得収入2.Name = "txt給与所得収入2"
        Me.txt給与所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得収入2.TabIndex = 97
        Me.txt給与所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得所得金額1
        '
        Me.txt給与所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得所得金額1.Location = New System.Drawing.Point(451, 224)
        Me.txt給与所得所得金額1.Name = "txt給与所得所得金額1"
        Me.txt給与所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得所得金額1.TabIndex = 97
        Me.txt給与所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得必要経費1
        '
        Me.txt給与所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得必要経費1.Location = New System.Drawing.Point(379, 224)
        Me.txt給与所得必要経費1.Name = "txt給与所得必要経費1"
        Me.txt給与所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得必要経費1.TabIndex = 97
        Me.txt給与所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得収入1
        '
        Me.txt給与所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt給与所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得収入1.Location = New System.Drawing.Point(307, 224)
        Me.txt給与所得収入1.Name = "txt給与所得収入1"
        Me.txt給与所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt給与所得収入1.TabIndex = 97
        Me.txt給与所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者氏名5
        '
        Me.txt配偶者氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者氏名5.Location = New System.Drawing.Point(1184, 180)
        Me.txt配偶者氏名5.Name = "txt配偶者氏名5"
        Me.txt配偶者氏名5.Size = New System.Drawing.Size(177, 12)
        Me.txt配偶者氏名5.TabIndex = 97
        '
        'txt配偶者氏名4
        '
        Me.txt配偶者氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者氏名4.Location = New System.Drawing.Point(963, 180)
        Me.txt配偶者氏名4.Name = "txt配偶者氏名4"
        Me.txt配偶者氏名4.Size = New System.Drawing.Size(177, 12)
        Me.txt配偶者氏名4.TabIndex = 97
        '
        'txt配偶者氏名3
        '
        Me.txt配偶者氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者氏名3.Location = New System.Drawing.Point(742, 180)
        Me.txt配偶者氏名3.Name = "txt配偶者氏名3"
        Me.txt配偶者氏名3.Size = New System.Drawing.Size(177, 12)
        Me.txt配偶者氏名3.TabIndex = 97
        '
        'txt配偶者氏名2
        '
        Me.txt配偶者氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者氏名2.Location = New System.Drawing.Point(524, 180)
        Me.txt配偶者氏名2.Name = "txt配偶者氏名2"
        Me.txt配偶者氏名2.Size = New System.Drawing.Size(177, 12)
        Me.txt配偶者氏名2.TabIndex = 97
        '
        'txt配偶者氏名1
        '
        Me.txt配偶者氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者氏名1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.配偶者特別控除申告書BindingSource, "配偶者氏名", True))
        Me.txt配偶者氏名1.Location = New System.Drawing.Point(307, 180)
        Me.txt配偶者氏名1.Name = "txt配偶者氏名1"
        Me.txt配偶者氏名1.Size = New System.Drawing.Size(177, 12)
        Me.txt配偶者氏名1.TabIndex = 97
        '
        '配偶者特別控除申告書BindingSource
        '
        Me.配偶者特別控除申告書BindingSource.DataMember = "配偶者特別控除申告書"
        Me.配偶者特別控除申告書BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(1184, 159)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(177, 12)
        Me.txt氏名5.TabIndex = 97
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(963, 159)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(177, 12)
        Me.txt氏名4.TabIndex = 97
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(745, 159)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(177, 12)
        Me.txt氏名3.TabIndex = 97
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(524, 159)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(177, 12)
        Me.txt氏名2.TabIndex = 97
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.Location = New System.Drawing.Point(310, 159)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(177, 12)
        Me.txt氏名1.TabIndex = 97
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(490, 137)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(30, 12)
        Me.TextBox5.TabIndex = 97
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(1365, 137)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 12)
        Me.TextBox4.TabIndex = 97
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(1146, 137)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 12)
        Me.TextBox3.TabIndex = 97
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(927, 137)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 12)
        Me.TextBox2.TabIndex = 97
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(708, 137)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 12)
        Me.TextBox1.TabIndex = 97
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmdチェックリスト)
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd登録)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmdヘルプ)
        Me.Panel10.Controls.Add(Me.RadioButton10)
        Me.Panel10.Controls.Add(Me.RadioButton8)
        Me.Panel10.Controls.Add(Me.RadioButton6)
        Me.Panel10.Controls.Add(Me.RadioButton4)
        Me.Panel10.Controls.Add(Me.RadioButton2)
        Me.Panel10.Controls.Add(Me.RadioButton9)
        Me.Panel10.Controls.Add(Me.RadioButton7)
        Me.Panel10.Controls.Add(Me.RadioButton5)
        Me.Panel10.Controls.Add(Me.RadioButton3)
        Me.Panel10.Controls.Add(Me.RadioButton1)
        Me.Panel10.Location = New System.Drawing.Point(790, 38)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(608, 46)
        Me.Panel10.TabIndex = 96
        '
        'cmdチェックリスト
        '
        Me.cmdチェックリスト.BackColor = System.Drawing.SystemColors.Control
        Me.cmdチェックリスト.Location = New System.Drawing.Point(299, 8)
        Me.cmdチェックリスト.Name = "cmdチェックリスト"
        Me.cmdチェックリスト.Size = New System.Drawing.Size(85, 28)
        Me.cmdチェックリスト.TabIndex = 2
        Me.cmdチェックリスト.Text = "チェックリスト"
        Me.cmdチェックリスト.UseVisualStyleBackColor = False
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(530, 8)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd登録
        '
        Me.cmd登録.BackColor = System.Drawing.SystemColors.Control
        Me.cmd登録.Location = New System.Drawing.Point(229, 8)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(70, 28)
        Me.cmd登録.TabIndex = 1
        Me.cmd登録.Text = "登　録"
        Me.cmd登録.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(385, 8)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(75, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(460, 8)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(70, 28)
        Me.cmdヘルプ.TabIndex = 1
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton10.Location = New System.Drawing.Point(183, 10)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(27, 22)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "10"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton8.Location = New System.Drawing.Point(145, 10)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "8"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton6.Location = New System.Drawing.Point(107, 10)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "6"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.Location = New System.Drawing.Point(70, 10)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Location = New System.Drawing.Point(32, 10)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton9.Location = New System.Drawing.Point(164, 10)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "9"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton7.Location = New System.Drawing.Point(126, 10)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = "7"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton5.Location = New System.Drawing.Point(89, 10)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "5"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton3.Location = New System.Drawing.Point(51, 10)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 10)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(104, 466)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(206, 65)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Location = New System.Drawing.Point(1335, 203)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "所得金額"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Location = New System.Drawing.Point(1184, 203)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "収入金額等"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Location = New System.Drawing.Point(1255, 203)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "必要経費等"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Location = New System.Drawing.Point(1116, 203)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "所得金額"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Location = New System.Drawing.Point(965, 203)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 12)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "収入金額等"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Location = New System.Drawing.Point(1036, 203)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 12)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "必要経費等"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Location = New System.Drawing.Point(896, 203)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "所得金額"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Location = New System.Drawing.Point(745, 203)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 12)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "収入金額等"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Location = New System.Drawing.Point(816, 203)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 12)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "必要経費等"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Location = New System.Drawing.Point(677, 203)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "所得金額"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Location = New System.Drawing.Point(526, 203)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 12)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "収入金額等"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Location = New System.Drawing.Point(597, 203)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "必要経費等"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(29, 401)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(111, 12)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "配偶者の特別控除額"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Location = New System.Drawing.Point(459, 203)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "所得金額"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Location = New System.Drawing.Point(379, 203)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 12)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "必要経費等"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(276, 357)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "7"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Location = New System.Drawing.Point(308, 203)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 12)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "収入金額等"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(276, 335)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(276, 312)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "5"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(276, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(276, 268)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(276, 245)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(276, 224)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(29, 425)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(145, 24)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "控除対象者の配偶者の有無" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  （控除対象配偶者有=1）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(29, 378)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "合計所得金額"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.RectangleShape118, Me.LineShape19, Me.RectangleShape117, Me.RectangleShape116, Me.RectangleShape115, Me.RectangleShape114, Me.RectangleShape113, Me.RectangleShape112, Me.RectangleShape111, Me.LineShape18, Me.RectangleShape110, Me.LineShape17, Me.RectangleShape109, Me.RectangleShape108, Me.RectangleShape107, Me.RectangleShape106, Me.RectangleShape105, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.LineShape16, Me.RectangleShape96, Me.RectangleShape95, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.LineShape15, Me.RectangleShape89, Me.LineShape14, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape79, Me.RectangleShape78, Me.RectangleShape77, Me.RectangleShape76, Me.LineShape13, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape73, Me.RectangleShape72, Me.RectangleShape71, Me.RectangleShape70, Me.RectangleShape69, Me.LineShape12, Me.RectangleShape68, Me.LineShape11, Me.RectangleShape67, Me.RectangleShape66, Me.RectangleShape65, Me.RectangleShape64, Me.RectangleShape63, Me.RectangleShape62, Me.RectangleShape61, Me.RectangleShape60, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.LineShape10, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape52, Me.RectangleShape51, Me.RectangleShape50, Me.RectangleShape49, Me.LineShape9, Me.RectangleShape48, Me.LineShape8, Me.LineShape7, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape35, Me.LineShape5, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape28, Me.LineShape6, Me.RectangleShape27, Me.LineShape4, Me.RectangleShape26, Me.LineShape3, Me.LineShape2, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape20, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape15, Me.RectangleShape14, Me.RectangleShape13, Me.LineShape1, Me.RectangleShape12, Me.RectangleShape11, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1452, 486)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape22
        '
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape1"
        Me.LineShape22.X1 = 1254
        Me.LineShape22.X2 = 1254
        Me.LineShape22.Y1 = 197
        Me.LineShape22.Y2 = 373
        '
        'LineShape21
        '
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape1"
        Me.LineShape21.X1 = 1032
        Me.LineShape21.X2 = 1032
        Me.LineShape21.Y1 = 198
        Me.LineShape21.Y2 = 374
        '
        'LineShape20
        '
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineShape1"
        Me.LineShape20.X1 = 813
        Me.LineShape20.X2 = 813
        Me.LineShape20.Y1 = 198
        Me.LineShape20.Y2 = 374
        '
        'RectangleShape118
        '
        Me.RectangleShape118.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape118.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape118.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape118.Location = New System.Drawing.Point(1178, 417)
        Me.RectangleShape118.Name = "RectangleShape1"
        Me.RectangleShape118.Size = New System.Drawing.Size(219, 40)
        '
        'LineShape19
        '
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineShape5"
        Me.LineShape19.X1 = 1362
        Me.LineShape19.X2 = 1362
        Me.LineShape19.Y1 = 131
        Me.LineShape19.Y2 = 152
        '
        'RectangleShape117
        '
        Me.RectangleShape117.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape117.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape117.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape117.Location = New System.Drawing.Point(1323, 351)
        Me.RectangleShape117.Name = "RectangleShape1"
        Me.RectangleShape117.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape116
        '
        Me.RectangleShape116.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape116.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape116.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape116.Location = New System.Drawing.Point(1323, 329)
        Me.RectangleShape116.Name = "RectangleShape1"
        Me.RectangleShape116.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape115
        '
        Me.RectangleShape115.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape115.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape115.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape115.Location = New System.Drawing.Point(1323, 307)
        Me.RectangleShape115.Name = "RectangleShape1"
        Me.RectangleShape115.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape114
        '
        Me.RectangleShape114.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape114.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape114.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape114.Location = New System.Drawing.Point(1323, 285)
        Me.RectangleShape114.Name = "RectangleShape1"
        Me.RectangleShape114.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape113
        '
        Me.RectangleShape113.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape113.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape113.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape113.Location = New System.Drawing.Point(1323, 263)
        Me.RectangleShape113.Name = "RectangleShape1"
        Me.RectangleShape113.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape112
        '
        Me.RectangleShape112.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape112.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape112.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape112.Location = New System.Drawing.Point(1323, 241)
        Me.RectangleShape112.Name = "RectangleShape1"
        Me.RectangleShape112.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape111
        '
        Me.RectangleShape111.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape111.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape111.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape111.Location = New System.Drawing.Point(1323, 219)
        Me.RectangleShape111.Name = "RectangleShape1"
        Me.RectangleShape111.Size = New System.Drawing.Size(74, 22)
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape1"
        Me.LineShape18.X1 = 1323
        Me.LineShape18.X2 = 1323
        Me.LineShape18.Y1 = 218
        Me.LineShape18.Y2 = 415
        '
        'RectangleShape110
        '
        Me.RectangleShape110.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape110.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape110.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape110.Location = New System.Drawing.Point(1178, 395)
        Me.RectangleShape110.Name = "RectangleShape1"
        Me.RectangleShape110.Size = New System.Drawing.Size(219, 22)
        '
        'LineShape17
        '
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineShape1"
        Me.LineShape17.X1 = 1323
        Me.LineShape17.X2 = 1323
        Me.LineShape17.Y1 = 196
        Me.LineShape17.Y2 = 393
        '
        'RectangleShape109
        '
        Me.RectangleShape109.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape109.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape109.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape109.Location = New System.Drawing.Point(1178, 373)
        Me.RectangleShape109.Name = "RectangleShape1"
        Me.RectangleShape109.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape108
        '
        Me.RectangleShape108.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape108.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape108.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape108.Location = New System.Drawing.Point(1178, 351)
        Me.RectangleShape108.Name = "RectangleShape1"
        Me.RectangleShape108.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape107
        '
        Me.RectangleShape107.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape107.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape107.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
