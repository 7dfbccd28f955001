Partial Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label33.Size = New System.Drawing.Size(13, 12)
        Me.Label33.TabIndex = 94
        Me.Label33.Text = "C"
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(357, 307)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 12)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "A"
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(357, 327)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 12)
        Me.Label31.TabIndex = 94
        Me.Label31.Text = "B"
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(357, 264)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 12)
        Me.Label30.TabIndex = 94
        Me.Label30.Text = "チ"
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(357, 243)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 12)
        Me.Label29.TabIndex = 94
        Me.Label29.Text = "ト"
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(357, 222)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 12)
        Me.Label26.TabIndex = 94
        Me.Label26.Text = "ヘ"
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(357, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 12)
        Me.Label24.TabIndex = 94
        Me.Label24.Text = "ホ"
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(357, 180)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 12)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "ニ"
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(357, 158)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 12)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "ハ"
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(357, 139)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 12)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "ロ"
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(357, 118)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 12)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "イ"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(350, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 94
        Me.Label18.Text = "氏名"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(115, 412)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "損害保険料控除額"
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(115, 369)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "短期損害保険料控除額"
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(115, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "短期損害保険の差引保険料等の金額の合計"
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(146, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(195, 12)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "契分配を受けた剰余金、割戻金の合計"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(112, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "年金"
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(112, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "個人"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(112, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "生保"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(146, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "分配を受けた剰余金、割戻金の合計"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd登録)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmdチェックリスト)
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
        Me.Panel10.Location = New System.Drawing.Point(645, 14)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(557, 45)
        Me.Panel10.TabIndex = 93
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(486, 9)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd登録
        '
        Me.cmd登録.BackColor = System.Drawing.SystemColors.Control
        Me.cmd登録.Location = New System.Drawing.Point(415, 9)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(70, 28)
        Me.cmd登録.TabIndex = 1
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(345, 9)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdチェックリスト
        '
        Me.cmdチェックリスト.BackColor = System.Drawing.SystemColors.Control
        Me.cmdチェックリスト.Location = New System.Drawing.Point(276, 9)
        Me.cmdチェックリスト.Name = "cmdチェックリスト"
        Me.cmdチェックリスト.Size = New System.Drawing.Size(70, 28)
        Me.cmdチェックリスト.TabIndex = 1
        Me.cmdチェックリスト.Text = "チェックリスト"
        Me.cmdチェックリスト.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(227, 9)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(50, 28)
        Me.cmdヘルプ.TabIndex = 1
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton10.Location = New System.Drawing.Point(198, 11)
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
        Me.RadioButton8.Location = New System.Drawing.Point(156, 11)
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
        Me.RadioButton6.Location = New System.Drawing.Point(114, 11)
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
        Me.RadioButton4.Location = New System.Drawing.Point(72, 12)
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
        Me.RadioButton2.Location = New System.Drawing.Point(30, 12)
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
        Me.RadioButton9.Location = New System.Drawing.Point(177, 11)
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
        Me.RadioButton7.Location = New System.Drawing.Point(135, 11)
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
        Me.RadioButton5.Location = New System.Drawing.Point(93, 12)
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
        Me.RadioButton3.Location = New System.Drawing.Point(51, 12)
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
        Me.RadioButton1.Location = New System.Drawing.Point(8, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(1017, 17)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(161, 12)
        Me.Label241.TabIndex = 92
        Me.Label241.Text = "給与所得者保険料控除申告書"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(36, 433)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(89, 12)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "社会保険料控除"
        '
        'txt共済制度10
        '
        Me.txt共済制度10.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度10.Location = New System.Drawing.Point(1119, 496)
        Me.txt共済制度10.Name = "txt共済制度10"
        Me.txt共済制度10.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度10.TabIndex = 3
        Me.txt共済制度10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度1
        '
        Me.txt共済制度1.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度1.Location = New System.Drawing.Point(381, 496)
        Me.txt共済制度1.Name = "txt共済制度1"
        Me.txt共済制度1.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度1.TabIndex = 3
        Me.txt共済制度1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度3
        '
        Me.txt共済制度3.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度3.Location = New System.Drawing.Point(544, 496)
        Me.txt共済制度3.Name = "txt共済制度3"
        Me.txt共済制度3.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度3.TabIndex = 3
        Me.txt共済制度3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度5
        '
        Me.txt共済制度5.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度5.Location = New System.Drawing.Point(709, 496)
        Me.txt共済制度5.Name = "txt共済制度5"
        Me.txt共済制度5.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度5.TabIndex = 3
        Me.txt共済制度5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度7
        '
        Me.txt共済制度7.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度7.Location = New System.Drawing.Point(873, 496)
        Me.txt共済制度7.Name = "txt共済制度7"
        Me.txt共済制度7.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度7.TabIndex = 3
        Me.txt共済制度7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度9
        '
        Me.txt共済制度9.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度9.Location = New System.Drawing.Point(1036, 496)
        Me.txt共済制度9.Name = "txt共済制度9"
        Me.txt共済制度9.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度9.TabIndex = 3
        Me.txt共済制度9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度8
        '
        Me.txt共済制度8.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度8.Location = New System.Drawing.Point(955, 496)
        Me.txt共済制度8.Name = "txt共済制度8"
        Me.txt共済制度8.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度8.TabIndex = 3
        Me.txt共済制度8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度6
        '
        Me.txt共済制度6.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度6.Location = New System.Drawing.Point(791, 495)
        Me.txt共済制度6.Name = "txt共済制度6"
        Me.txt共済制度6.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度6.TabIndex = 3
        Me.txt共済制度6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度4
        '
        Me.txt共済制度4.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度4.Location = New System.Drawing.Point(626, 496)
        Me.txt共済制度4.Name = "txt共済制度4"
        Me.txt共済制度4.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度4.TabIndex = 3
        Me.txt共済制度4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度2
        '
        Me.txt共済制度2.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済制度2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度2.Location = New System.Drawing.Point(463, 496)
        Me.txt共済制度2.Name = "txt共済制度2"
        Me.txt共済制度2.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度2.TabIndex = 3
        Me.txt共済制度2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金10
        '
        Me.txt掛金10.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金10.Location = New System.Drawing.Point(1119, 475)
        Me.txt掛金10.Name = "txt掛金10"
        Me.txt掛金10.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金10.TabIndex = 3
        Me.txt掛金10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金1
        '
        Me.txt掛金1.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金1.Location = New System.Drawing.Point(381, 475)
        Me.txt掛金1.Name = "txt掛金1"
        Me.txt掛金1.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金1.TabIndex = 3
        Me.txt掛金1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金5
        '
        Me.txt掛金5.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金5.Location = New System.Drawing.Point(709, 475)
        Me.txt掛金5.Name = "txt掛金5"
        Me.txt掛金5.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金5.TabIndex = 3
        Me.txt掛金5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金9
        '
        Me.txt掛金9.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金9.Location = New System.Drawing.Point(1036, 475)
        Me.txt掛金9.Name = "txt掛金9"
        Me.txt掛金9.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金9.TabIndex = 3
        Me.txt掛金9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金6
        '
        Me.txt掛金6.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金6.Location = New System.Drawing.Point(791, 474)
        Me.txt掛金6.Name = "txt掛金6"
        Me.txt掛金6.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金6.TabIndex = 3
        Me.txt掛金6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金2
        '
        Me.txt掛金2.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金2.Location = New System.Drawing.Point(463, 475)
        Me.txt掛金2.Name = "txt掛金2"
        Me.txt掛金2.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金2.TabIndex = 3
        Me.txt掛金2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金4
        '
        Me.txt掛金4.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金4.Location = New System.Drawing.Point(626, 475)
        Me.txt掛金4.Name = "txt掛金4"
        Me.txt掛金4.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金4.TabIndex = 3
        Me.txt掛金4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金8
        '
        Me.txt掛金8.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金8.Location = New System.Drawing.Point(955, 475)
        Me.txt掛金8.Name = "txt掛金8"
        Me.txt掛金8.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金8.TabIndex = 3
        Me.txt掛金8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金7
        '
        Me.txt掛金7.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金7.Location = New System.Drawing.Point(873, 475)
        Me.txt掛金7.Name = "txt掛金7"
        Me.txt掛金7.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金7.TabIndex = 3
        Me.txt掛金7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金3
        '
        Me.txt掛金3.BackColor = System.Drawing.SystemColors.Info
        Me.txt掛金3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金3.Location = New System.Drawing.Point(544, 475)
        Me.txt掛金3.Name = "txt掛金3"
        Me.txt掛金3.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金3.TabIndex = 3
        Me.txt掛金3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約10
        '
        Me.txt共済協約10.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約10.Location = New System.Drawing.Point(1119, 454)
        Me.txt共済協約10.Name = "txt共済協約10"
        Me.txt共済協約10.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約10.TabIndex = 3
        Me.txt共済協約10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約1
        '
        Me.txt共済協約1.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約1.Location = New System.Drawing.Point(381, 454)
        Me.txt共済協約1.Name = "txt共済協約1"
        Me.txt共済協約1.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約1.TabIndex = 3
        Me.txt共済協約1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約9
        '
        Me.txt共済協約9.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約9.Location = New System.Drawing.Point(1036, 454)
        Me.txt共済協約9.Name = "txt共済協約9"
        Me.txt共済協約9.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約9.TabIndex = 3
        Me.txt共済協約9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約2
        '
        Me.txt共済協約2.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約2.Location = New System.Drawing.Point(463, 454)
        Me.txt共済協約2.Name = "txt共済協約2"
        Me.txt共済協約2.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約2.TabIndex = 3
        Me.txt共済協約2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約8
        '
        Me.txt共済協約8.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約8.Location = New System.Drawing.Point(955, 454)
        Me.txt共済協約8.Name = "txt共済協約8"
        Me.txt共済協約8.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約8.TabIndex = 3
        Me.txt共済協約8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約3
        '
        Me.txt共済協約3.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約3.Location = New System.Drawing.Point(544, 454)
        Me.txt共済協約3.Name = "txt共済協約3"
        Me.txt共済協約3.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約3.TabIndex = 3
        Me.txt共済協約3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約7
        '
        Me.txt共済協約7.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約7.Location = New System.Drawing.Point(873, 454)
        Me.txt共済協約7.Name = "txt共済協約7"
        Me.txt共済協約7.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約7.TabIndex = 3
        Me.txt共済協約7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約4
        '
        Me.txt共済協約4.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約4.Location = New System.Drawing.Point(626, 454)
        Me.txt共済協約4.Name = "txt共済協約4"
        Me.txt共済協約4.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約4.TabIndex = 3
        Me.txt共済協約4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約6
        '
        Me.txt共済協約6.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約6.Location = New System.Drawing.Point(791, 453)
        Me.txt共済協約6.Name = "txt共済協約6"
        Me.txt共済協約6.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約6.TabIndex = 3
        Me.txt共済協約6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約5
        '
        Me.txt共済協約5.BackColor = System.Drawing.SystemColors.Info
        Me.txt共済協約5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約5.Location = New System.Drawing.Point(709, 454)
        Me.txt共済協約5.Name = "txt共済協約5"
        Me.txt共済協約5.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約5.TabIndex = 3
        Me.txt共済協約5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額10
        '
        Me.txt社会保険料控除額10.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額10.Location = New System.Drawing.Point(1119, 433)
        Me.txt社会保険料控除額10.Name = "txt社会保険料控除額10"
        Me.txt社会保険料控除額10.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額10.TabIndex = 3
        Me.txt社会保険料控除額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額1
        '
        Me.txt社会保険料控除額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額1.Location = New System.Drawing.Point(381, 433)
        Me.txt社会保険料控除額1.Name = "txt社会保険料控除額1"
        Me.txt社会保険料控除額1.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額1.TabIndex = 3
        Me.txt社会保険料控除額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額2
        '
        Me.txt社会保険料控除額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額2.Location = New System.Drawing.Point(463, 433)
        Me.txt社会保険料控除額2.Name = "txt社会保険料控除額2"
        Me.txt社会保険料控除額2.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額2.TabIndex = 3
        Me.txt社会保険料控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額3
        '
        Me.txt社会保険料控除額3.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額3.Location = New System.Drawing.Point(544, 433)
        Me.txt社会保険料控除額3.Name = "txt社会保険料控除額3"
        Me.txt社会保険料控除額3.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額3.TabIndex = 3
        Me.txt社会保険料控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額4
        '
        Me.txt社会保険料控除額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額4.Location = New System.Drawing.Point(626, 433)
        Me.txt社会保険料控除額4.Name = "txt社会保険料控除額4"
        Me.txt社会保険料控除額4.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額4.TabIndex = 3
        Me.txt社会保険料控除額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額5
        '
        Me.txt社会保険料控除額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額5.Location = New System.Drawing.Point(709, 433)
        Me.txt社会保険料控除額5.Name = "txt社会保険料控除額5"
        Me.txt社会保険料控除額5.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額5.TabIndex = 3
        Me.txt社会保険料控除額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額6
        '
        Me.txt社会保険料控除額6.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額6.Location = New System.Drawing.Point(791, 432)
        Me.txt社会保険料控除額6.Name = "txt社会保険料控除額6"
        Me.txt社会保険料控除額6.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額6.TabIndex = 3
        Me.txt社会保険料控除額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額7
        '
        Me.txt社会保険料控除額7.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額7.Location = New System.Drawing.Point(873, 433)
        Me.txt社会保険料控除額7.Name = "txt社会保険料控除額7"
        Me.txt社会保険料控除額7.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額7.TabIndex = 3
        Me.txt社会保険料控除額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額8
        '
        Me.txt社会保険料控除額8.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額8.Location = New System.Drawing.Point(955, 433)
        Me.txt社会保険料控除額8.Name = "txt社会保険料控除額8"
        Me.txt社会保険料控除額8.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額8.TabIndex = 3
        Me.txt社会保険料控除額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額9
        '
        Me.txt社会保険料控除額9.BackColor = System.Drawing.SystemColors.Info
        Me.txt社会保険料控除額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額9.Location = New System.Drawing.Point(1036, 433)
        Me.txt社会保険料控除額9.Name = "txt社会保険料控除額9"
        Me.txt社会保険料控除額9.Size = New System.Drawing.Size(77, 12)
        Me.txt社会保険料控除額9.TabIndex = 3
        Me.txt社会保険料控除額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額10
        '
        Me.txt損害保険料控除額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額10.Location = New System.Drawing.Point(1119, 411)
        Me.txt損害保険料控除額10.Name = "txt損害保険料控除額10"
        Me.txt損害保険料控除額10.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額10.TabIndex = 3
        Me.txt損害保険料控除額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額1
        '
        Me.txt損害保険料控除額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額1.Location = New System.Drawing.Point(381, 411)
        Me.txt損害保険料控除額1.Name = "txt損害保険料控除額1"
        Me.txt損害保険料控除額1.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額1.TabIndex = 3
        Me.txt損害保険料控除額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額3
        '
        Me.txt損害保険料控除額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額3.Location = New System.Drawing.Point(544, 411)
        Me.txt損害保険料控除額3.Name = "txt損害保険料控除額3"
        Me.txt損害保険料控除額3.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額3.TabIndex = 3
        Me.txt損害保険料控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額5
        '
        Me.txt損害保険料控除額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額5.Location = New System.Drawing.Point(709, 411)
        Me.txt損害保険料控除額5.Name = "txt損害保険料控除額5"
        Me.txt損害保険料控除額5.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額5.TabIndex = 3
        Me.txt損害保険料控除額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額7
        '
        Me.txt損害保険料控除額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額7.Location = New System.Drawing.Point(873, 411)
        Me.txt損害保険料控除額7.Name = "txt損害保険料控除額7"
        Me.txt損害保険料控除額7.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額7.TabIndex = 3
        Me.txt損害保険料控除額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額9
        '
        Me.txt損害保険料控除額9.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額9.Location = New System.Drawing.Point(1036, 411)
        Me.txt損害保険料控除額9.Name = "txt損害保険料控除額9"
        Me.txt損害保険料控除額9.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額9.TabIndex = 3
        Me.txt損害保険料控除額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額8
        '
        Me.txt損害保険料控除額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額8.Location = New System.Drawing.Point(955, 411)
        Me.txt損害保険料控除額8.Name = "txt損害保険料控除額8"
        Me.txt損害保険料控除額8.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額8.TabIndex = 3
        Me.txt損害保険料控除額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額6
        '
        Me.txt損害保険料控除額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額6.Location = New System.Drawing.Point(791, 410)
        Me.txt損害保険料控除額6.Name = "txt損害保険料控除額6"
        Me.txt損害保険料控除額6.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額6.TabIndex = 3
        Me.txt損害保険料控除額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額4
        '
        Me.txt損害保険料控除額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額4.Location = New System.Drawing.Point(626, 411)
        Me.txt損害保険料控除額4.Name = "txt損害保険料控除額4"
        Me.txt損害保険料控除額4.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額4.TabIndex = 3
        Me.txt損害保険料控除額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt損害保険料控除額2
        '
        Me.txt損害保険料控除額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt損害保険料控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt損害保険料控除額2.Location = New System.Drawing.Point(463, 411)
        Me.txt損害保険料控除額2.Name = "txt損害保険料控除額2"
        Me.txt損害保険料控除額2.Size = New System.Drawing.Size(77, 12)
        Me.txt損害保険料控除額2.TabIndex = 3
        Me.txt損害保険料控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE10
        '
        Me.txtE10.BackColor = System.Drawing.SystemColors.Control
        Me.txtE10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE10.Location = New System.Drawing.Point(1119, 390)
        Me.txtE10.Name = "txtE10"
        Me.txtE10.Size = New System.Drawing.Size(77, 12)
        Me.txtE10.TabIndex = 3
        Me.txtE10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE1
        '
        Me.txtE1.BackColor = System.Drawing.SystemColors.Control
        Me.txtE1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE1.Location = New System.Drawing.Point(381, 390)
        Me.txtE1.Name = "txtE1"
        Me.txtE1.Size = New System.Drawing.Size(77, 12)
        Me.txtE1.TabIndex = 3
        Me.txtE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE5
        '
        Me.txtE5.BackColor = System.Drawing.SystemColors.Control
        Me.txtE5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE5.Location = New System.Drawing.Point(709, 390)
        Me.txtE5.Name = "txtE5"
        Me.txtE5.Size = New System.Drawing.Size(77, 12)
        Me.txtE5.TabIndex = 3
        Me.txtE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE9
        '
        Me.txtE9.BackColor = System.Drawing.SystemColors.Control
        Me.txtE9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE9.Location = New System.Drawing.Point(1036, 390)
        Me.txtE9.Name = "txtE9"
        Me.txtE9.Size = New System.Drawing.Size(77, 12)
        Me.txtE9.TabIndex = 3
        Me.txtE9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE6
        '
        Me.txtE6.BackColor = System.Drawing.SystemColors.Control
        Me.txtE6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE6.Location = New System.Drawing.Point(791, 389)
        Me.txtE6.Name = "txtE6"
        Me.txtE6.Size = New System.Drawing.Size(77, 12)
        Me.txtE6.TabIndex = 3
        Me.txtE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE2
        '
        Me.txtE2.BackColor = System.Drawing.SystemColors.Control
        Me.txtE2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE2.Location = New System.Drawing.Point(463, 390)
        Me.txtE2.Name = "txtE2"
        Me.txtE2.Size = New System.Drawing.Size(77, 12)
        Me.txtE2.TabIndex = 3
        Me.txtE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE4
        '
        Me.txtE4.BackColor = System.Drawing.SystemColors.Control
        Me.txtE4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE4.Location = New System.Drawing.Point(626, 390)
        Me.txtE4.Name = "txtE4"
        Me.txtE4.Size = New System.Drawing.Size(77, 12)
        Me.txtE4.TabIndex = 3
        Me.txtE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE8
        '
        Me.txtE8.BackColor = System.Drawing.SystemColors.Control
        Me.txtE8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE8.Location = New System.Drawing.Point(955, 390)
        Me.txtE8.Name = "txtE8"
        Me.txtE8.Size = New System.Drawing.Size(77, 12)
        Me.txtE8.TabIndex = 3
        Me.txtE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE7
        '
        Me.txtE7.BackColor = System.Drawing.SystemColors.Control
        Me.txtE7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE7.Location = New System.Drawing.Point(874, 390)
        Me.txtE7.Name = "txtE7"
        Me.txtE7.Size = New System.Drawing.Size(77, 12)
        Me.txtE7.TabIndex = 3
        Me.txtE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE3
        '
        Me.txtE3.BackColor = System.Drawing.SystemColors.Control
        Me.txtE3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE3.Location = New System.Drawing.Point(544, 390)
        Me.txtE3.Name = "txtE3"
        Me.txtE3.Size = New System.Drawing.Size(77, 12)
        Me.txtE3.TabIndex = 3
        Me.txtE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD10
        '
        Me.txtD10.BackColor = System.Drawing.SystemColors.Control
        Me.txtD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD10.Location = New System.Drawing.Point(1119, 370)
        Me.txtD10.Name = "txtD10"
        Me.txtD10.Size = New System.Drawing.Size(77, 12)
        Me.txtD10.TabIndex = 3
        Me.txtD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD1
        '
        Me.txtD1.BackColor = System.Drawing.SystemColors.Control
        Me.txtD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD1.Location = New System.Drawing.Point(381, 370)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(77, 12)
        Me.txtD1.TabIndex = 3
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD9
        '
        Me.txtD9.BackColor = System.Drawing.SystemColors.Control
        Me.txtD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD9.Location = New System.Drawing.Point(1036, 370)
        Me.txtD9.Name = "txtD9"
        Me.txtD9.Size = New System.Drawing.Size(77, 12)
        Me.txtD9.TabIndex = 3
        Me.txtD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD2
        '
        Me.txtD2.BackColor = System.Drawing.SystemColors.Control
        Me.txtD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD2.Location = New System.Drawing.Point(463, 370)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(77, 12)
        Me.txtD2.TabIndex = 3
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD8
        '
        Me.txtD8.BackColor = System.Drawing.SystemColors.Control
        Me.txtD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD8.Location = New System.Drawing.Point(955, 370)
        Me.txtD8.Name = "txtD8"
        Me.txtD8.Size = New System.Drawing.Size(77, 12)
        Me.txtD8.TabIndex = 3
        Me.txtD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD3
        '
        Me.txtD3.BackColor = System.Drawing.SystemColors.Control
        Me.txtD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD3.Location = New System.Drawing.Point(544, 370)
        Me.txtD3.Name = "txtD3"
        Me.txtD3.Size = New System.Drawing.Size(77, 12)
        Me.txtD3.TabIndex = 3
        Me.txtD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD7
        '
        Me.txtD7.BackColor = System.Drawing.SystemColors.Control
        Me.txtD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD7.Location = New System.Drawing.Point(873, 370)
        Me.txtD7.Name = "txtD7"
        Me.txtD7.Size = New System.Drawing.Size(77, 12)
        Me.txtD7.TabIndex = 3
        Me.txtD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD4
        '
        Me.txtD4.BackColor = System.Drawing.SystemColors.Control
        Me.txtD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD4.Location = New System.Drawing.Point(626, 370)
        Me.txtD4.Name = "txtD4"
        Me.txtD4.Size = New System.Drawing.Size(77, 12)
        Me.txtD4.TabIndex = 3
        Me.txtD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD6
        '
        Me.txtD6.BackColor = System.Drawing.SystemColors.Control
        Me.txtD6.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
