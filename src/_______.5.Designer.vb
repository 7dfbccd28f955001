Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txt_11_5.Location = New System.Drawing.Point(709, 348)
        Me.txt_11_5.Name = "txt_11_5"
        Me.txt_11_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_5.TabIndex = 3
        Me.txt_11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_1
        '
        Me.txt_11_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_1.Location = New System.Drawing.Point(381, 348)
        Me.txt_11_1.Name = "txt_11_1"
        Me.txt_11_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_1.TabIndex = 3
        Me.txt_11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_10
        '
        Me.txt_11_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_10.Location = New System.Drawing.Point(1119, 348)
        Me.txt_11_10.Name = "txt_11_10"
        Me.txt_11_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_10.TabIndex = 3
        Me.txt_11_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_2
        '
        Me.txt_12_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_2.Location = New System.Drawing.Point(463, 370)
        Me.txt_12_2.Name = "txt_12_2"
        Me.txt_12_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_2.TabIndex = 3
        Me.txt_12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_4
        '
        Me.txt_12_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_4.Location = New System.Drawing.Point(626, 370)
        Me.txt_12_4.Name = "txt_12_4"
        Me.txt_12_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_4.TabIndex = 3
        Me.txt_12_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_6
        '
        Me.txt_12_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_6.Location = New System.Drawing.Point(791, 369)
        Me.txt_12_6.Name = "txt_12_6"
        Me.txt_12_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_6.TabIndex = 3
        Me.txt_12_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_8
        '
        Me.txt_12_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_8.Location = New System.Drawing.Point(956, 370)
        Me.txt_12_8.Name = "txt_12_8"
        Me.txt_12_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_8.TabIndex = 3
        Me.txt_12_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_9
        '
        Me.txt_12_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_9.Location = New System.Drawing.Point(1036, 370)
        Me.txt_12_9.Name = "txt_12_9"
        Me.txt_12_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_9.TabIndex = 3
        Me.txt_12_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_7
        '
        Me.txt_12_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_7.Location = New System.Drawing.Point(873, 370)
        Me.txt_12_7.Name = "txt_12_7"
        Me.txt_12_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_7.TabIndex = 3
        Me.txt_12_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_5
        '
        Me.txt_12_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_5.Location = New System.Drawing.Point(709, 370)
        Me.txt_12_5.Name = "txt_12_5"
        Me.txt_12_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_5.TabIndex = 3
        Me.txt_12_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_3
        '
        Me.txt_12_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_3.Location = New System.Drawing.Point(544, 370)
        Me.txt_12_3.Name = "txt_12_3"
        Me.txt_12_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_3.TabIndex = 3
        Me.txt_12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_10
        '
        Me.txt_12_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_10.Location = New System.Drawing.Point(1119, 370)
        Me.txt_12_10.Name = "txt_12_10"
        Me.txt_12_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_10.TabIndex = 3
        Me.txt_12_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_9
        '
        Me.txt_13_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_9.Location = New System.Drawing.Point(1036, 391)
        Me.txt_13_9.Name = "txt_13_9"
        Me.txt_13_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_9.TabIndex = 3
        Me.txt_13_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_8
        '
        Me.txt_13_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_8.Location = New System.Drawing.Point(956, 391)
        Me.txt_13_8.Name = "txt_13_8"
        Me.txt_13_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_8.TabIndex = 3
        Me.txt_13_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_7
        '
        Me.txt_13_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_7.Location = New System.Drawing.Point(873, 391)
        Me.txt_13_7.Name = "txt_13_7"
        Me.txt_13_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_7.TabIndex = 3
        Me.txt_13_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_6
        '
        Me.txt_13_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_6.Location = New System.Drawing.Point(791, 390)
        Me.txt_13_6.Name = "txt_13_6"
        Me.txt_13_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_6.TabIndex = 3
        Me.txt_13_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_5
        '
        Me.txt_13_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_5.Location = New System.Drawing.Point(709, 391)
        Me.txt_13_5.Name = "txt_13_5"
        Me.txt_13_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_5.TabIndex = 3
        Me.txt_13_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_4
        '
        Me.txt_13_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_4.Location = New System.Drawing.Point(626, 391)
        Me.txt_13_4.Name = "txt_13_4"
        Me.txt_13_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_4.TabIndex = 3
        Me.txt_13_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_3
        '
        Me.txt_13_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_3.Location = New System.Drawing.Point(544, 391)
        Me.txt_13_3.Name = "txt_13_3"
        Me.txt_13_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_3.TabIndex = 3
        Me.txt_13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_2
        '
        Me.txt_13_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_2.Location = New System.Drawing.Point(463, 391)
        Me.txt_13_2.Name = "txt_13_2"
        Me.txt_13_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_2.TabIndex = 3
        Me.txt_13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_1
        '
        Me.txt_13_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_1.Location = New System.Drawing.Point(381, 391)
        Me.txt_13_1.Name = "txt_13_1"
        Me.txt_13_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_1.TabIndex = 3
        Me.txt_13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_13_10
        '
        Me.txt_13_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_13_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_13_10.Location = New System.Drawing.Point(1119, 391)
        Me.txt_13_10.Name = "txt_13_10"
        Me.txt_13_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_13_10.TabIndex = 3
        Me.txt_13_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Location = New System.Drawing.Point(113, 832)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(121, 12)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "短期障害　保険控除額"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Location = New System.Drawing.Point(113, 810)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(121, 12)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "長期障害　保険控除額"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Location = New System.Drawing.Point(114, 789)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(121, 12)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "個人年金　保険控除額"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Location = New System.Drawing.Point(114, 769)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(121, 12)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "一般生命　保険控除額"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Location = New System.Drawing.Point(114, 738)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(133, 12)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "短期保険料の支払い金額"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Location = New System.Drawing.Point(113, 716)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(133, 12)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "長期保険料の支払い金額"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Location = New System.Drawing.Point(114, 694)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(121, 12)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "個人年金の支払い金額"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Location = New System.Drawing.Point(113, 672)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(121, 12)
        Me.Label77.TabIndex = 2
        Me.Label77.Text = "一般生命の支払い金額"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Location = New System.Drawing.Point(36, 820)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 12)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "▽　損保"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Location = New System.Drawing.Point(38, 723)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(49, 12)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "▽　損保"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Location = New System.Drawing.Point(36, 779)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 12)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "▼　生保"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Location = New System.Drawing.Point(38, 683)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 12)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "▼　生保"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(271, 972)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 12)
        Me.Label72.TabIndex = 95
        Me.Label72.Text = "　年調・給与額"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(245, 934)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(103, 12)
        Me.Label71.TabIndex = 95
        Me.Label71.Text = "●　寡婦・寡夫控除"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(245, 913)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(85, 12)
        Me.Label70.TabIndex = 95
        Me.Label70.Text = "●　老年者控除"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(245, 892)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(109, 12)
        Me.Label69.TabIndex = 95
        Me.Label69.Text = "●　配偶者特別控除"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(1121, 867)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(73, 12)
        Me.Label68.TabIndex = 95
        Me.Label68.Text = "☆　注意事項"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(1039, 867)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(73, 12)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "☆　注意事項"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(958, 867)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 12)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "☆　注意事項"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(874, 867)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(73, 12)
        Me.Label65.TabIndex = 95
        Me.Label65.Text = "☆　注意事項"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(793, 867)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(73, 12)
        Me.Label64.TabIndex = 95
        Me.Label64.Text = "☆　注意事項"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(712, 867)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(73, 12)
        Me.Label63.TabIndex = 95
        Me.Label63.Text = "☆　注意事項"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(629, 867)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(73, 12)
        Me.Label62.TabIndex = 95
        Me.Label62.Text = "☆　注意事項"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(547, 867)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(73, 12)
        Me.Label61.TabIndex = 95
        Me.Label61.Text = "☆　注意事項"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(466, 867)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(73, 12)
        Me.Label60.TabIndex = 95
        Me.Label60.Text = "☆　注意事項"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(383, 867)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(73, 12)
        Me.Label59.TabIndex = 95
        Me.Label59.Text = "☆　注意事項"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Location = New System.Drawing.Point(36, 538)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(125, 12)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "(16)に対する所得税年額"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Location = New System.Drawing.Point(36, 642)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(163, 12)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "差引超過額(ー）又は不足額(＋)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Location = New System.Drawing.Point(36, 579)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(175, 12)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "差引年税額 ((17)ー(18)、赤字は0)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Location = New System.Drawing.Point(36, 559)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(137, 12)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "住宅借入金等特別控除額"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Location = New System.Drawing.Point(36, 499)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(101, 24)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "差引課税所得金額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  　 (7) － (15)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Location = New System.Drawing.Point(36, 458)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(181, 24)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "所得控除額の合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   (8)+(9)+(10)+(11)+(12)+(13)+(14)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Location = New System.Drawing.Point(36, 414)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(185, 24)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "配偶者控除額・扶養控除・基礎控除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障害者等控除の合計額　"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Location = New System.Drawing.Point(36, 391)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(109, 12)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "配偶者特別控除額　"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Location = New System.Drawing.Point(36, 369)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(131, 12)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "損害保険料の控除額　▽"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Location = New System.Drawing.Point(36, 348)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(131, 12)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "生命保険料の控除額　▼"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Location = New System.Drawing.Point(113, 307)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(92, 12)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "申告による控除分"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Location = New System.Drawing.Point(38, 289)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 24)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "社会保険" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "料控除額"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(349, 813)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 12)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "(12)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(349, 644)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 12)
        Me.Label45.TabIndex = 94
        Me.Label45.Text = "(20)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(348, 715)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(25, 12)
        Me.Label42.TabIndex = 94
        Me.Label42.Text = "(22)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(348, 768)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 12)
        Me.Label44.TabIndex = 94
        Me.Label44.Text = "(11)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(348, 672)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 12)
        Me.Label43.TabIndex = 94
        Me.Label43.Text = "(21)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(348, 580)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(25, 12)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "(19)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(349, 470)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 12)
        Me.Label27.TabIndex = 94
        Me.Label27.Text = "(15)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(349, 558)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 12)
        Me.Label40.TabIndex = 94
        Me.Label40.Text = "(18)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(348, 505)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 12)
        Me.Label28.TabIndex = 94
        Me.Label28.Text = "(16)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(349, 538)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(25, 12)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "(17)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(349, 426)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 12)
        Me.Label26.TabIndex = 94
        Me.Label26.Text = "(14)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(349, 391)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 12)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "(13)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(352, 286)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 12)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "(8)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(349, 369)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 12)
        Me.Label24.TabIndex = 94
        Me.Label24.Text = "(12)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(352, 307)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 12)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "(9)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(349, 348)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 12)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "(11)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(349, 328)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 12)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "(10)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(352, 265)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 12)
        Me.Label19.TabIndex = 94
        Me.Label19.Text = "(7)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(352, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 12)
        Me.Label18.TabIndex = 94
        Me.Label18.Text = "(6)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(352, 222)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 12)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "(5)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(352, 201)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 12)
        Me.Label16.TabIndex = 94
        Me.Label16.Text = "(4)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(352, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 12)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "(3)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(352, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 12)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "(2)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(352, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 12)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "(1)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(40, 244)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "(4) + (5) 　　　　　　　　　合計額"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(40, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "(2)に関わる源泉所得税"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Location = New System.Drawing.Point(266, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "年末調整をしない = 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(296, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "●　氏　名"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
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
        Me.Panel10.Location = New System.Drawing.Point(752, 17)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(446, 36)
        Me.Panel10.TabIndex = 93
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(372, 3)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(299, 3)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(223, 3)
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
        Me.RadioButton10.Location = New System.Drawing.Point(183, 5)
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
        Me.RadioButton8.Location = New System.Drawing.Point(145, 5)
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
        Me.RadioButton6.Location = New System.Drawing.Point(107, 5)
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
        Me.RadioButton4.Location = New System.Drawing.Point(70, 5)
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
        Me.RadioButton2.Location = New System.Drawing.Point(32, 5)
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
        Me.RadioButton9.Location = New System.Drawing.Point(164, 5)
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
        Me.RadioButton7.Location = New System.Drawing.Point(126, 5)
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
        Me.RadioButton5.Location = New System.Drawing.Point(89, 5)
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
        Me.RadioButton3.Location = New System.Drawing.Point(51, 5)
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
        Me.RadioButton1.Location = New System.Drawing.Point(13, 5)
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
        Me.Label241.Location = New System.Drawing.Point(1009, 45)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(121, 12)
        Me.Label241.TabIndex = 92
        Me.Label241.Text = "年分　源泉徴収簿一覧"
        '
        'txt_7_10
        '
        Me.txt_7_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_10.Location = New System.Drawing.Point(1119, 265)
        Me.txt_7_10.Name = "txt_7_10"
        Me.txt_7_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_10.TabIndex = 3
        Me.txt_7_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_1
        '
        Me.txt_7_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_1.Location = New System.Drawing.Point(381, 265)
        Me.txt_7_1.Name = "txt_7_1"
        Me.txt_7_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_1.TabIndex = 3
        Me.txt_7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_2
        '
        Me.txt_7_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_2.Location = New System.Drawing.Point(463, 265)
        Me.txt_7_2.Name = "txt_7_2"
        Me.txt_7_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_2.TabIndex = 3
        Me.txt_7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_3
        '
        Me.txt_7_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_3.Location = New System.Drawing.Point(544, 265)
        Me.txt_7_3.Name = "txt_7_3"
        Me.txt_7_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_3.TabIndex = 3
        Me.txt_7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_4
        '
        Me.txt_7_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_4.Location = New System.Drawing.Point(626, 265)
        Me.txt_7_4.Name = "txt_7_4"
        Me.txt_7_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_4.TabIndex = 3
        Me.txt_7_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_5
        '
        Me.txt_7_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_5.Location = New System.Drawing.Point(709, 265)
        Me.txt_7_5.Name = "txt_7_5"
        Me.txt_7_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_5.TabIndex = 3
        Me.txt_7_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_6
        '
        Me.txt_7_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_6.Location = New System.Drawing.Point(791, 264)
        Me.txt_7_6.Name = "txt_7_6"
        Me.txt_7_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_6.TabIndex = 3
        Me.txt_7_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_7
        '
        Me.txt_7_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_7.Location = New System.Drawing.Point(873, 265)
        Me.txt_7_7.Name = "txt_7_7"
        Me.txt_7_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_7.TabIndex = 3
        Me.txt_7_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_8
        '
        Me.txt_7_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_8.Location = New System.Drawing.Point(956, 265)
        Me.txt_7_8.Name = "txt_7_8"
        Me.txt_7_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_8.TabIndex = 3
        Me.txt_7_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_7_9
        '
        Me.txt_7_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_7_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_7_9.Location = New System.Drawing.Point(1036, 265)
        Me.txt_7_9.Name = "txt_7_9"
        Me.txt_7_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_7_9.TabIndex = 3
        Me.txt_7_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_10
        '
        Me.txt_6_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_10.Location = New System.Drawing.Point(1119, 244)
        Me.txt_6_10.Name = "txt_6_10"
        Me.txt_6_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_10.TabIndex = 3
        Me.txt_6_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_1
        '
        Me.txt_6_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_1.Location = New System.Drawing.Point(381, 244)
        Me.txt_6_1.Name = "txt_6_1"
        Me.txt_6_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_1.TabIndex = 3
        Me.txt_6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_3
        '
        Me.txt_6_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_3.Location = New System.Drawing.Point(544, 244)
        Me.txt_6_3.Name = "txt_6_3"
        Me.txt_6_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_3.TabIndex = 3
        Me.txt_6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_5
        '
        Me.txt_6_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_5.Location = New System.Drawing.Point(709, 244)
        Me.txt_6_5.Name = "txt_6_5"
        Me.txt_6_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_5.TabIndex = 3
        Me.txt_6_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_7
        '
        Me.txt_6_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_7.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
