Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtニ10.Location = New System.Drawing.Point(1046, 181)
        Me.txtニ10.Name = "txtニ10"
        Me.txtニ10.Size = New System.Drawing.Size(77, 12)
        Me.txtニ10.TabIndex = 3
        Me.txtニ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ10
        '
        Me.txtホ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ10.Location = New System.Drawing.Point(1046, 202)
        Me.txtホ10.Name = "txtホ10"
        Me.txtホ10.Size = New System.Drawing.Size(77, 12)
        Me.txtホ10.TabIndex = 3
        Me.txtホ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ10
        '
        Me.txtヘ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ10.Location = New System.Drawing.Point(1046, 223)
        Me.txtヘ10.Name = "txtヘ10"
        Me.txtヘ10.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ10.TabIndex = 3
        Me.txtヘ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト10
        '
        Me.txtト10.BackColor = System.Drawing.SystemColors.Control
        Me.txtト10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト10.Location = New System.Drawing.Point(1046, 245)
        Me.txtト10.Name = "txtト10"
        Me.txtト10.Size = New System.Drawing.Size(77, 12)
        Me.txtト10.TabIndex = 3
        Me.txtト10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ10
        '
        Me.txtチ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ10.Location = New System.Drawing.Point(1046, 266)
        Me.txtチ10.Name = "txtチ10"
        Me.txtチ10.Size = New System.Drawing.Size(77, 12)
        Me.txtチ10.TabIndex = 3
        Me.txtチ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ10
        '
        Me.txtリ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ10.Location = New System.Drawing.Point(1046, 286)
        Me.txtリ10.Name = "txtリ10"
        Me.txtリ10.Size = New System.Drawing.Size(77, 12)
        Me.txtリ10.TabIndex = 3
        Me.txtリ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA10
        '
        Me.txtA10.BackColor = System.Drawing.SystemColors.Control
        Me.txtA10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA10.Location = New System.Drawing.Point(1046, 307)
        Me.txtA10.Name = "txtA10"
        Me.txtA10.Size = New System.Drawing.Size(77, 12)
        Me.txtA10.TabIndex = 3
        Me.txtA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB10
        '
        Me.txtB10.BackColor = System.Drawing.SystemColors.Control
        Me.txtB10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB10.Location = New System.Drawing.Point(1046, 328)
        Me.txtB10.Name = "txtB10"
        Me.txtB10.Size = New System.Drawing.Size(77, 12)
        Me.txtB10.TabIndex = 3
        Me.txtB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC10
        '
        Me.txtC10.BackColor = System.Drawing.SystemColors.Control
        Me.txtC10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC10.Location = New System.Drawing.Point(1046, 349)
        Me.txtC10.Name = "txtC10"
        Me.txtC10.Size = New System.Drawing.Size(77, 12)
        Me.txtC10.TabIndex = 3
        Me.txtC10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD10
        '
        Me.txtD10.BackColor = System.Drawing.SystemColors.Control
        Me.txtD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD10.Location = New System.Drawing.Point(1046, 370)
        Me.txtD10.Name = "txtD10"
        Me.txtD10.Size = New System.Drawing.Size(77, 12)
        Me.txtD10.TabIndex = 3
        Me.txtD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE10
        '
        Me.txtE10.BackColor = System.Drawing.SystemColors.Control
        Me.txtE10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE10.Location = New System.Drawing.Point(1046, 391)
        Me.txtE10.Name = "txtE10"
        Me.txtE10.Size = New System.Drawing.Size(77, 12)
        Me.txtE10.TabIndex = 3
        Me.txtE10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF10
        '
        Me.txtF10.BackColor = System.Drawing.SystemColors.Control
        Me.txtF10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF10.Location = New System.Drawing.Point(1046, 412)
        Me.txtF10.Name = "txtF10"
        Me.txtF10.Size = New System.Drawing.Size(77, 12)
        Me.txtF10.TabIndex = 3
        Me.txtF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG10
        '
        Me.txtG10.BackColor = System.Drawing.SystemColors.Control
        Me.txtG10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG10.Location = New System.Drawing.Point(1046, 433)
        Me.txtG10.Name = "txtG10"
        Me.txtG10.Size = New System.Drawing.Size(77, 12)
        Me.txtG10.TabIndex = 3
        Me.txtG10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約10
        '
        Me.txt共済協約10.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約10.Location = New System.Drawing.Point(1048, 457)
        Me.txt共済協約10.Name = "txt共済協約10"
        Me.txt共済協約10.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約10.TabIndex = 3
        Me.txt共済協約10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金10
        '
        Me.txt掛金10.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金10.Location = New System.Drawing.Point(1048, 498)
        Me.txt掛金10.Name = "txt掛金10"
        Me.txt掛金10.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金10.TabIndex = 3
        Me.txt掛金10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度10
        '
        Me.txt共済制度10.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度10.Location = New System.Drawing.Point(1048, 540)
        Me.txt共済制度10.Name = "txt共済制度10"
        Me.txt共済制度10.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度10.TabIndex = 3
        Me.txt共済制度10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Info
        Me.Label20.Location = New System.Drawing.Point(115, 432)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "積立金"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(117, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "残業単価"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(32, 390)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "源泉所得税用"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(34, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "非課税手当"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(36, 249)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "課税分手当"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(32, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = " 時間外手当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(１時間あたり)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(37, 539)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 12)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "メモ３"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(32, 338)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 24)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "社会保険料用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　   データ"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Info
        Me.Label16.Location = New System.Drawing.Point(115, 412)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "住民税"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(115, 370)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "雇用保険の加入"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(115, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(182, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "介護保険40歳以上65歳未満に該当"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(116, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 12)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "休日残業単価"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(116, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "基本給（時給）"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd月別給与一覧表)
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
        Me.Panel10.Location = New System.Drawing.Point(664, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(557, 45)
        Me.Panel10.TabIndex = 93
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(483, 9)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd月別給与一覧表
        '
        Me.cmd月別給与一覧表.BackColor = System.Drawing.SystemColors.Control
        Me.cmd月別給与一覧表.Location = New System.Drawing.Point(240, 9)
        Me.cmd月別給与一覧表.Name = "cmd月別給与一覧表"
        Me.cmd月別給与一覧表.Size = New System.Drawing.Size(97, 28)
        Me.cmd月別給与一覧表.TabIndex = 1
        Me.cmd月別給与一覧表.Text = "月別給与一覧表"
        Me.cmd月別給与一覧表.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(339, 9)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(411, 9)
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
        Me.RadioButton10.Location = New System.Drawing.Point(203, 11)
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
        Me.RadioButton8.Location = New System.Drawing.Point(161, 11)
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
        Me.RadioButton6.Location = New System.Drawing.Point(119, 11)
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
        Me.RadioButton4.Location = New System.Drawing.Point(77, 12)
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
        Me.RadioButton2.Location = New System.Drawing.Point(35, 12)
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
        Me.RadioButton9.Location = New System.Drawing.Point(182, 11)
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
        Me.RadioButton7.Location = New System.Drawing.Point(140, 11)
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
        Me.RadioButton5.Location = New System.Drawing.Point(98, 12)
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
        Me.RadioButton3.Location = New System.Drawing.Point(56, 12)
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
        Me.RadioButton1.Location = New System.Drawing.Point(13, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(998, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 26)
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(991, 45)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(93, 12)
        Me.Label241.TabIndex = 92
        Me.Label241.Text = "基本データ一覧表"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(37, 421)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "税金等控除"
        '
        'txt共済制度合計
        '
        Me.txt共済制度合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt共済制度合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度合計.Location = New System.Drawing.Point(1137, 540)
        Me.txt共済制度合計.Name = "txt共済制度合計"
        Me.txt共済制度合計.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度合計.TabIndex = 3
        Me.txt共済制度合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度1
        '
        Me.txt共済制度1.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度1.Location = New System.Drawing.Point(310, 541)
        Me.txt共済制度1.Name = "txt共済制度1"
        Me.txt共済制度1.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度1.TabIndex = 3
        Me.txt共済制度1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度3
        '
        Me.txt共済制度3.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度3.Location = New System.Drawing.Point(473, 541)
        Me.txt共済制度3.Name = "txt共済制度3"
        Me.txt共済制度3.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度3.TabIndex = 3
        Me.txt共済制度3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度5
        '
        Me.txt共済制度5.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度5.Location = New System.Drawing.Point(638, 542)
        Me.txt共済制度5.Name = "txt共済制度5"
        Me.txt共済制度5.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度5.TabIndex = 3
        Me.txt共済制度5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度7
        '
        Me.txt共済制度7.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度7.Location = New System.Drawing.Point(801, 541)
        Me.txt共済制度7.Name = "txt共済制度7"
        Me.txt共済制度7.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度7.TabIndex = 3
        Me.txt共済制度7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度9
        '
        Me.txt共済制度9.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度9.Location = New System.Drawing.Point(965, 541)
        Me.txt共済制度9.Name = "txt共済制度9"
        Me.txt共済制度9.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度9.TabIndex = 3
        Me.txt共済制度9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度8
        '
        Me.txt共済制度8.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度8.Location = New System.Drawing.Point(882, 541)
        Me.txt共済制度8.Name = "txt共済制度8"
        Me.txt共済制度8.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度8.TabIndex = 3
        Me.txt共済制度8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度6
        '
        Me.txt共済制度6.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度6.Location = New System.Drawing.Point(721, 544)
        Me.txt共済制度6.Name = "txt共済制度6"
        Me.txt共済制度6.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度6.TabIndex = 3
        Me.txt共済制度6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度4
        '
        Me.txt共済制度4.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度4.Location = New System.Drawing.Point(555, 541)
        Me.txt共済制度4.Name = "txt共済制度4"
        Me.txt共済制度4.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度4.TabIndex = 3
        Me.txt共済制度4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済制度2
        '
        Me.txt共済制度2.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済制度2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済制度2.Location = New System.Drawing.Point(391, 540)
        Me.txt共済制度2.Name = "txt共済制度2"
        Me.txt共済制度2.Size = New System.Drawing.Size(77, 12)
        Me.txt共済制度2.TabIndex = 3
        Me.txt共済制度2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金合計
        '
        Me.txt掛金合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt掛金合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金合計.Location = New System.Drawing.Point(1137, 497)
        Me.txt掛金合計.Name = "txt掛金合計"
        Me.txt掛金合計.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金合計.TabIndex = 3
        Me.txt掛金合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金1
        '
        Me.txt掛金1.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金1.Location = New System.Drawing.Point(310, 498)
        Me.txt掛金1.Name = "txt掛金1"
        Me.txt掛金1.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金1.TabIndex = 3
        Me.txt掛金1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金5
        '
        Me.txt掛金5.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金5.Location = New System.Drawing.Point(638, 499)
        Me.txt掛金5.Name = "txt掛金5"
        Me.txt掛金5.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金5.TabIndex = 3
        Me.txt掛金5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金9
        '
        Me.txt掛金9.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金9.Location = New System.Drawing.Point(965, 498)
        Me.txt掛金9.Name = "txt掛金9"
        Me.txt掛金9.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金9.TabIndex = 3
        Me.txt掛金9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金6
        '
        Me.txt掛金6.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金6.Location = New System.Drawing.Point(720, 498)
        Me.txt掛金6.Name = "txt掛金6"
        Me.txt掛金6.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金6.TabIndex = 3
        Me.txt掛金6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金2
        '
        Me.txt掛金2.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金2.Location = New System.Drawing.Point(391, 497)
        Me.txt掛金2.Name = "txt掛金2"
        Me.txt掛金2.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金2.TabIndex = 3
        Me.txt掛金2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金4
        '
        Me.txt掛金4.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金4.Location = New System.Drawing.Point(555, 498)
        Me.txt掛金4.Name = "txt掛金4"
        Me.txt掛金4.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金4.TabIndex = 3
        Me.txt掛金4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金8
        '
        Me.txt掛金8.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金8.Location = New System.Drawing.Point(882, 498)
        Me.txt掛金8.Name = "txt掛金8"
        Me.txt掛金8.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金8.TabIndex = 3
        Me.txt掛金8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金7
        '
        Me.txt掛金7.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金7.Location = New System.Drawing.Point(801, 498)
        Me.txt掛金7.Name = "txt掛金7"
        Me.txt掛金7.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金7.TabIndex = 3
        Me.txt掛金7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt掛金3
        '
        Me.txt掛金3.BackColor = System.Drawing.SystemColors.Control
        Me.txt掛金3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt掛金3.Location = New System.Drawing.Point(473, 498)
        Me.txt掛金3.Name = "txt掛金3"
        Me.txt掛金3.Size = New System.Drawing.Size(77, 12)
        Me.txt掛金3.TabIndex = 3
        Me.txt掛金3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約合計
        '
        Me.txt共済協約合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt共済協約合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約合計.Location = New System.Drawing.Point(1137, 456)
        Me.txt共済協約合計.Name = "txt共済協約合計"
        Me.txt共済協約合計.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約合計.TabIndex = 3
        Me.txt共済協約合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約1
        '
        Me.txt共済協約1.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約1.Location = New System.Drawing.Point(310, 457)
        Me.txt共済協約1.Name = "txt共済協約1"
        Me.txt共済協約1.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約1.TabIndex = 3
        Me.txt共済協約1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約9
        '
        Me.txt共済協約9.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約9.Location = New System.Drawing.Point(965, 457)
        Me.txt共済協約9.Name = "txt共済協約9"
        Me.txt共済協約9.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約9.TabIndex = 3
        Me.txt共済協約9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約2
        '
        Me.txt共済協約2.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約2.Location = New System.Drawing.Point(391, 456)
        Me.txt共済協約2.Name = "txt共済協約2"
        Me.txt共済協約2.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約2.TabIndex = 3
        Me.txt共済協約2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約8
        '
        Me.txt共済協約8.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約8.Location = New System.Drawing.Point(882, 457)
        Me.txt共済協約8.Name = "txt共済協約8"
        Me.txt共済協約8.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約8.TabIndex = 3
        Me.txt共済協約8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約3
        '
        Me.txt共済協約3.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約3.Location = New System.Drawing.Point(473, 457)
        Me.txt共済協約3.Name = "txt共済協約3"
        Me.txt共済協約3.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約3.TabIndex = 3
        Me.txt共済協約3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約7
        '
        Me.txt共済協約7.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約7.Location = New System.Drawing.Point(801, 457)
        Me.txt共済協約7.Name = "txt共済協約7"
        Me.txt共済協約7.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約7.TabIndex = 3
        Me.txt共済協約7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約4
        '
        Me.txt共済協約4.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約4.Location = New System.Drawing.Point(555, 457)
        Me.txt共済協約4.Name = "txt共済協約4"
        Me.txt共済協約4.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約4.TabIndex = 3
        Me.txt共済協約4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約6
        '
        Me.txt共済協約6.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約6.Location = New System.Drawing.Point(720, 457)
        Me.txt共済協約6.Name = "txt共済協約6"
        Me.txt共済協約6.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約6.TabIndex = 3
        Me.txt共済協約6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt共済協約5
        '
        Me.txt共済協約5.BackColor = System.Drawing.SystemColors.Control
        Me.txt共済協約5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt共済協約5.Location = New System.Drawing.Point(638, 458)
        Me.txt共済協約5.Name = "txt共済協約5"
        Me.txt共済協約5.Size = New System.Drawing.Size(77, 12)
        Me.txt共済協約5.TabIndex = 3
        Me.txt共済協約5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG合計
        '
        Me.txtG合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtG合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG合計.Location = New System.Drawing.Point(1135, 433)
        Me.txtG合計.Name = "txtG合計"
        Me.txtG合計.Size = New System.Drawing.Size(77, 12)
        Me.txtG合計.TabIndex = 3
        Me.txtG合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG1
        '
        Me.txtG1.BackColor = System.Drawing.SystemColors.Control
        Me.txtG1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG1.Location = New System.Drawing.Point(308, 433)
        Me.txtG1.Name = "txtG1"
        Me.txtG1.Size = New System.Drawing.Size(77, 12)
        Me.txtG1.TabIndex = 3
        Me.txtG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG2
        '
        Me.txtG2.BackColor = System.Drawing.SystemColors.Control
        Me.txtG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG2.Location = New System.Drawing.Point(389, 433)
        Me.txtG2.Name = "txtG2"
        Me.txtG2.Size = New System.Drawing.Size(77, 12)
        Me.txtG2.TabIndex = 3
        Me.txtG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG3
        '
        Me.txtG3.BackColor = System.Drawing.SystemColors.Control
        Me.txtG3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG3.Location = New System.Drawing.Point(471, 434)
        Me.txtG3.Name = "txtG3"
        Me.txtG3.Size = New System.Drawing.Size(77, 12)
        Me.txtG3.TabIndex = 3
        Me.txtG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG4
        '
        Me.txtG4.BackColor = System.Drawing.SystemColors.Control
        Me.txtG4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG4.Location = New System.Drawing.Point(553, 433)
        Me.txtG4.Name = "txtG4"
        Me.txtG4.Size = New System.Drawing.Size(77, 12)
        Me.txtG4.TabIndex = 3
        Me.txtG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG5
        '
        Me.txtG5.BackColor = System.Drawing.SystemColors.Control
        Me.txtG5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG5.Location = New System.Drawing.Point(636, 433)
        Me.txtG5.Name = "txtG5"
        Me.txtG5.Size = New System.Drawing.Size(77, 12)
        Me.txtG5.TabIndex = 3
        Me.txtG5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG6
        '
        Me.txtG6.BackColor = System.Drawing.SystemColors.Control
        Me.txtG6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG6.Location = New System.Drawing.Point(718, 434)
        Me.txtG6.Name = "txtG6"
        Me.txtG6.Size = New System.Drawing.Size(77, 12)
        Me.txtG6.TabIndex = 3
        Me.txtG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG7
        '
        Me.txtG7.BackColor = System.Drawing.SystemColors.Control
        Me.txtG7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG7.Location = New System.Drawing.Point(799, 434)
        Me.txtG7.Name = "txtG7"
        Me.txtG7.Size = New System.Drawing.Size(77, 12)
        Me.txtG7.TabIndex = 3
        Me.txtG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG8
        '
        Me.txtG8.BackColor = System.Drawing.SystemColors.Control
        Me.txtG8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG8.Location = New System.Drawing.Point(881, 434)
        Me.txtG8.Name = "txtG8"
        Me.txtG8.Size = New System.Drawing.Size(77, 12)
        Me.txtG8.TabIndex = 3
        Me.txtG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG9
        '
        Me.txtG9.BackColor = System.Drawing.SystemColors.Control
        Me.txtG9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtG9.Location = New System.Drawing.Point(963, 434)
        Me.txtG9.Name = "txtG9"
        Me.txtG9.Size = New System.Drawing.Size(77, 12)
        Me.txtG9.TabIndex = 3
        Me.txtG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF合計
        '
        Me.txtF合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtF合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF合計.Location = New System.Drawing.Point(1135, 412)
        Me.txtF合計.Name = "txtF合計"
        Me.txtF合計.Size = New System.Drawing.Size(77, 12)
        Me.txtF合計.TabIndex = 3
        Me.txtF合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF1
        '
        Me.txtF1.BackColor = System.Drawing.SystemColors.Control
        Me.txtF1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF1.Location = New System.Drawing.Point(308, 411)
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(77, 12)
        Me.txtF1.TabIndex = 3
        Me.txtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF3
        '
        Me.txtF3.BackColor = System.Drawing.SystemColors.Control
        Me.txtF3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF3.Location = New System.Drawing.Point(471, 412)
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(77, 12)
        Me.txtF3.TabIndex = 3
        Me.txtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF5
        '
        Me.txtF5.BackColor = System.Drawing.SystemColors.Control
        Me.txtF5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF5.Location = New System.Drawing.Point(636, 412)
        Me.txtF5.Name = "txtF5"
        Me.txtF5.Size = New System.Drawing.Size(77, 12)
        Me.txtF5.TabIndex = 3
        Me.txtF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF7
        '
        Me.txtF7.BackColor = System.Drawing.SystemColors.Control
        Me.txtF7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF7.Location = New System.Drawing.Point(799, 412)
        Me.txtF7.Name = "txtF7"
        Me.txtF7.Size = New System.Drawing.Size(77, 12)
        Me.txtF7.TabIndex = 3
        Me.txtF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF9
        '
        Me.txtF9.BackColor = System.Drawing.SystemColors.Control
        Me.txtF9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF9.Location = New System.Drawing.Point(963, 412)
        Me.txtF9.Name = "txtF9"
        Me.txtF9.Size = New System.Drawing.Size(77, 12)
        Me.txtF9.TabIndex = 3
        Me.txtF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF8
        '
        Me.txtF8.BackColor = System.Drawing.SystemColors.Control
        Me.txtF8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF8.Location = New System.Drawing.Point(881, 412)
        Me.txtF8.Name = "txtF8"
        Me.txtF8.Size = New System.Drawing.Size(77, 12)
        Me.txtF8.TabIndex = 3
        Me.txtF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF6
        '
        Me.txtF6.BackColor = System.Drawing.SystemColors.Control
        Me.txtF6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF6.Location = New System.Drawing.Point(718, 412)
        Me.txtF6.Name = "txtF6"
        Me.txtF6.Size = New System.Drawing.Size(77, 12)
        Me.txtF6.TabIndex = 3
        Me.txtF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF4
        '
        Me.txtF4.BackColor = System.Drawing.SystemColors.Control
        Me.txtF4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF4.Location = New System.Drawing.Point(553, 412)
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(77, 12)
        Me.txtF4.TabIndex = 3
        Me.txtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtF2
        '
        Me.txtF2.BackColor = System.Drawing.SystemColors.Control
        Me.txtF2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtF2.Location = New System.Drawing.Point(391, 411)
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(77, 12)
        Me.txtF2.TabIndex = 3
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE合計
        '
        Me.txtE合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtE合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE合計.Location = New System.Drawing.Point(1135, 390)
        Me.txtE合計.Name = "txtE合計"
        Me.txtE合計.Size = New System.Drawing.Size(77, 12)
        Me.txtE合計.TabIndex = 3
        Me.txtE合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE1
        '
        Me.txtE1.BackColor = System.Drawing.SystemColors.Control
        Me.txtE1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE1.Location = New System.Drawing.Point(308, 390)
        Me.txtE1.Name = "txtE1"
        Me.txtE1.Size = New System.Drawing.Size(77, 12)
        Me.txtE1.TabIndex = 3
        Me.txtE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE5
        '
        Me.txtE5.BackColor = System.Drawing.SystemColors.Control
        Me.txtE5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE5.Location = New System.Drawing.Point(636, 391)
        Me.txtE5.Name = "txtE5"
        Me.txtE5.Size = New System.Drawing.Size(77, 12)
        Me.txtE5.TabIndex = 3
        Me.txtE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE9
        '
        Me.txtE9.BackColor = System.Drawing.SystemColors.Control
        Me.txtE9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE9.Location = New System.Drawing.Point(963, 391)
        Me.txtE9.Name = "txtE9"
        Me.txtE9.Size = New System.Drawing.Size(77, 12)
        Me.txtE9.TabIndex = 3
        Me.txtE9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE6
        '
        Me.txtE6.BackColor = System.Drawing.SystemColors.Control
        Me.txtE6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE6.Location = New System.Drawing.Point(718, 391)
        Me.txtE6.Name = "txtE6"
        Me.txtE6.Size = New System.Drawing.Size(77, 12)
        Me.txtE6.TabIndex = 3
        Me.txtE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE2
        '
        Me.txtE2.BackColor = System.Drawing.SystemColors.Control
        Me.txtE2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE2.Location = New System.Drawing.Point(389, 390)
        Me.txtE2.Name = "txtE2"
        Me.txtE2.Size = New System.Drawing.Size(77, 12)
        Me.txtE2.TabIndex = 3
        Me.txtE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE4
        '
        Me.txtE4.BackColor = System.Drawing.SystemColors.Control
        Me.txtE4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE4.Location = New System.Drawing.Point(553, 391)
        Me.txtE4.Name = "txtE4"
        Me.txtE4.Size = New System.Drawing.Size(77, 12)
        Me.txtE4.TabIndex = 3
        Me.txtE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE8
        '
        Me.txtE8.BackColor = System.Drawing.SystemColors.Control
        Me.txtE8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE8.Location = New System.Drawing.Point(881, 391)
        Me.txtE8.Name = "txtE8"
        Me.txtE8.Size = New System.Drawing.Size(77, 12)
        Me.txtE8.TabIndex = 3
        Me.txtE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE7
        '
        Me.txtE7.BackColor = System.Drawing.SystemColors.Control
        Me.txtE7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE7.Location = New System.Drawing.Point(799, 391)
        Me.txtE7.Name = "txtE7"
        Me.txtE7.Size = New System.Drawing.Size(77, 12)
        Me.txtE7.TabIndex = 3
        Me.txtE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtE3
        '
        Me.txtE3.BackColor = System.Drawing.SystemColors.Control
        Me.txtE3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtE3.Location = New System.Drawing.Point(471, 391)
        Me.txtE3.Name = "txtE3"
        Me.txtE3.Size = New System.Drawing.Size(77, 12)
        Me.txtE3.TabIndex = 3
        Me.txtE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD合計
        '
        Me.txtD合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD合計.Location = New System.Drawing.Point(1135, 370)
        Me.txtD合計.Name = "txtD合計"
    End Sub

End Class
