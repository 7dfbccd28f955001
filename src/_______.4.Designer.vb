Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox113
        '
        Me.TextBox113.Size = New System.Drawing.Size(77, 12)
        Me.TextBox113.TabIndex = 3
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Location = New System.Drawing.Point(791, 600)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(77, 12)
        Me.TextBox114.TabIndex = 3
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Location = New System.Drawing.Point(463, 601)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(77, 12)
        Me.TextBox115.TabIndex = 3
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Location = New System.Drawing.Point(626, 601)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(77, 12)
        Me.TextBox116.TabIndex = 3
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Location = New System.Drawing.Point(956, 601)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(77, 12)
        Me.TextBox117.TabIndex = 3
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Location = New System.Drawing.Point(873, 601)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(77, 12)
        Me.TextBox118.TabIndex = 3
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Location = New System.Drawing.Point(544, 601)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(77, 12)
        Me.TextBox119.TabIndex = 3
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_10
        '
        Me.txt_19_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_10.Location = New System.Drawing.Point(1119, 580)
        Me.txt_19_10.Name = "txt_19_10"
        Me.txt_19_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_10.TabIndex = 3
        Me.txt_19_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox150
        '
        Me.TextBox150.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox150.Location = New System.Drawing.Point(381, 622)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(77, 12)
        Me.TextBox150.TabIndex = 3
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_1
        '
        Me.txt_19_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_1.Location = New System.Drawing.Point(381, 580)
        Me.txt_19_1.Name = "txt_19_1"
        Me.txt_19_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_1.TabIndex = 3
        Me.txt_19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_2
        '
        Me.txt_17_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_2.Location = New System.Drawing.Point(463, 538)
        Me.txt_17_2.Name = "txt_17_2"
        Me.txt_17_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_2.TabIndex = 3
        Me.txt_17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_9
        '
        Me.txt_19_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_9.Location = New System.Drawing.Point(1036, 580)
        Me.txt_19_9.Name = "txt_19_9"
        Me.txt_19_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_9.TabIndex = 3
        Me.txt_19_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_4
        '
        Me.txt_17_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_4.Location = New System.Drawing.Point(626, 538)
        Me.txt_17_4.Name = "txt_17_4"
        Me.txt_17_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_4.TabIndex = 3
        Me.txt_17_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_2
        '
        Me.txt_19_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_2.Location = New System.Drawing.Point(463, 580)
        Me.txt_19_2.Name = "txt_19_2"
        Me.txt_19_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_2.TabIndex = 3
        Me.txt_19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_6
        '
        Me.txt_17_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_6.Location = New System.Drawing.Point(791, 537)
        Me.txt_17_6.Name = "txt_17_6"
        Me.txt_17_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_6.TabIndex = 3
        Me.txt_17_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_8
        '
        Me.txt_19_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_8.Location = New System.Drawing.Point(956, 580)
        Me.txt_19_8.Name = "txt_19_8"
        Me.txt_19_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_8.TabIndex = 3
        Me.txt_19_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_8
        '
        Me.txt_17_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_8.Location = New System.Drawing.Point(956, 538)
        Me.txt_17_8.Name = "txt_17_8"
        Me.txt_17_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_8.TabIndex = 3
        Me.txt_17_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_3
        '
        Me.txt_19_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_3.Location = New System.Drawing.Point(544, 580)
        Me.txt_19_3.Name = "txt_19_3"
        Me.txt_19_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_3.TabIndex = 3
        Me.txt_19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_9
        '
        Me.txt_17_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_9.Location = New System.Drawing.Point(1036, 538)
        Me.txt_17_9.Name = "txt_17_9"
        Me.txt_17_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_9.TabIndex = 3
        Me.txt_17_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_7
        '
        Me.txt_19_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_7.Location = New System.Drawing.Point(873, 580)
        Me.txt_19_7.Name = "txt_19_7"
        Me.txt_19_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_7.TabIndex = 3
        Me.txt_19_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_7
        '
        Me.txt_17_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_7.Location = New System.Drawing.Point(873, 538)
        Me.txt_17_7.Name = "txt_17_7"
        Me.txt_17_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_7.TabIndex = 3
        Me.txt_17_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_4
        '
        Me.txt_19_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_4.Location = New System.Drawing.Point(626, 580)
        Me.txt_19_4.Name = "txt_19_4"
        Me.txt_19_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_4.TabIndex = 3
        Me.txt_19_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_5
        '
        Me.txt_17_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_5.Location = New System.Drawing.Point(709, 538)
        Me.txt_17_5.Name = "txt_17_5"
        Me.txt_17_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_5.TabIndex = 3
        Me.txt_17_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_6
        '
        Me.txt_19_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_6.Location = New System.Drawing.Point(791, 579)
        Me.txt_19_6.Name = "txt_19_6"
        Me.txt_19_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_6.TabIndex = 3
        Me.txt_19_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_3
        '
        Me.txt_17_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_3.Location = New System.Drawing.Point(544, 538)
        Me.txt_17_3.Name = "txt_17_3"
        Me.txt_17_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_3.TabIndex = 3
        Me.txt_17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_19_5
        '
        Me.txt_19_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_19_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_19_5.Location = New System.Drawing.Point(709, 580)
        Me.txt_19_5.Name = "txt_19_5"
        Me.txt_19_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_19_5.TabIndex = 3
        Me.txt_19_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_1
        '
        Me.txt_17_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_1.Location = New System.Drawing.Point(381, 538)
        Me.txt_17_1.Name = "txt_17_1"
        Me.txt_17_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_1.TabIndex = 3
        Me.txt_17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_10
        '
        Me.txt_18_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_10.Location = New System.Drawing.Point(1119, 560)
        Me.txt_18_10.Name = "txt_18_10"
        Me.txt_18_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_10.TabIndex = 3
        Me.txt_18_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_17_10
        '
        Me.txt_17_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_17_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_17_10.Location = New System.Drawing.Point(1119, 538)
        Me.txt_17_10.Name = "txt_17_10"
        Me.txt_17_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_17_10.TabIndex = 3
        Me.txt_17_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_1
        '
        Me.txt_18_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_1.Location = New System.Drawing.Point(381, 560)
        Me.txt_18_1.Name = "txt_18_1"
        Me.txt_18_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_1.TabIndex = 3
        Me.txt_18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_9
        '
        Me.txt_18_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_9.Location = New System.Drawing.Point(1036, 560)
        Me.txt_18_9.Name = "txt_18_9"
        Me.txt_18_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_9.TabIndex = 3
        Me.txt_18_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_2
        '
        Me.txt_18_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_2.Location = New System.Drawing.Point(463, 560)
        Me.txt_18_2.Name = "txt_18_2"
        Me.txt_18_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_2.TabIndex = 3
        Me.txt_18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_8
        '
        Me.txt_18_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_8.Location = New System.Drawing.Point(956, 560)
        Me.txt_18_8.Name = "txt_18_8"
        Me.txt_18_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_8.TabIndex = 3
        Me.txt_18_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_3
        '
        Me.txt_18_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_3.Location = New System.Drawing.Point(544, 560)
        Me.txt_18_3.Name = "txt_18_3"
        Me.txt_18_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_3.TabIndex = 3
        Me.txt_18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_7
        '
        Me.txt_18_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_7.Location = New System.Drawing.Point(873, 560)
        Me.txt_18_7.Name = "txt_18_7"
        Me.txt_18_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_7.TabIndex = 3
        Me.txt_18_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_4
        '
        Me.txt_18_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_4.Location = New System.Drawing.Point(626, 560)
        Me.txt_18_4.Name = "txt_18_4"
        Me.txt_18_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_4.TabIndex = 3
        Me.txt_18_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_6
        '
        Me.txt_18_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_6.Location = New System.Drawing.Point(791, 559)
        Me.txt_18_6.Name = "txt_18_6"
        Me.txt_18_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_6.TabIndex = 3
        Me.txt_18_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_18_5
        '
        Me.txt_18_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_18_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_18_5.Location = New System.Drawing.Point(709, 560)
        Me.txt_18_5.Name = "txt_18_5"
        Me.txt_18_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_18_5.TabIndex = 3
        Me.txt_18_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_1
        '
        Me.txt_16_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_1.Location = New System.Drawing.Point(381, 507)
        Me.txt_16_1.Name = "txt_16_1"
        Me.txt_16_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_1.TabIndex = 3
        Me.txt_16_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_10
        '
        Me.txt_16_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_10.Location = New System.Drawing.Point(1119, 507)
        Me.txt_16_10.Name = "txt_16_10"
        Me.txt_16_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_10.TabIndex = 3
        Me.txt_16_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_5
        '
        Me.txt_16_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_5.Location = New System.Drawing.Point(709, 507)
        Me.txt_16_5.Name = "txt_16_5"
        Me.txt_16_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_5.TabIndex = 3
        Me.txt_16_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_9
        '
        Me.txt_16_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_9.Location = New System.Drawing.Point(1036, 507)
        Me.txt_16_9.Name = "txt_16_9"
        Me.txt_16_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_9.TabIndex = 3
        Me.txt_16_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_6
        '
        Me.txt_16_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_6.Location = New System.Drawing.Point(791, 506)
        Me.txt_16_6.Name = "txt_16_6"
        Me.txt_16_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_6.TabIndex = 3
        Me.txt_16_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_2
        '
        Me.txt_16_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_2.Location = New System.Drawing.Point(463, 507)
        Me.txt_16_2.Name = "txt_16_2"
        Me.txt_16_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_2.TabIndex = 3
        Me.txt_16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_4
        '
        Me.txt_16_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_4.Location = New System.Drawing.Point(626, 507)
        Me.txt_16_4.Name = "txt_16_4"
        Me.txt_16_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_4.TabIndex = 3
        Me.txt_16_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_8
        '
        Me.txt_16_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_8.Location = New System.Drawing.Point(956, 507)
        Me.txt_16_8.Name = "txt_16_8"
        Me.txt_16_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_8.TabIndex = 3
        Me.txt_16_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_7
        '
        Me.txt_16_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_7.Location = New System.Drawing.Point(873, 507)
        Me.txt_16_7.Name = "txt_16_7"
        Me.txt_16_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_7.TabIndex = 3
        Me.txt_16_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_16_3
        '
        Me.txt_16_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_16_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_16_3.Location = New System.Drawing.Point(544, 507)
        Me.txt_16_3.Name = "txt_16_3"
        Me.txt_16_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_16_3.TabIndex = 3
        Me.txt_16_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_1
        '
        Me.txt_15_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_1.Location = New System.Drawing.Point(381, 465)
        Me.txt_15_1.Name = "txt_15_1"
        Me.txt_15_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_1.TabIndex = 3
        Me.txt_15_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_10
        '
        Me.txt_15_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_10.Location = New System.Drawing.Point(1119, 465)
        Me.txt_15_10.Name = "txt_15_10"
        Me.txt_15_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_10.TabIndex = 3
        Me.txt_15_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_9
        '
        Me.txt_15_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_9.Location = New System.Drawing.Point(1036, 465)
        Me.txt_15_9.Name = "txt_15_9"
        Me.txt_15_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_9.TabIndex = 3
        Me.txt_15_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_2
        '
        Me.txt_15_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_2.Location = New System.Drawing.Point(463, 465)
        Me.txt_15_2.Name = "txt_15_2"
        Me.txt_15_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_2.TabIndex = 3
        Me.txt_15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_8
        '
        Me.txt_15_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_8.Location = New System.Drawing.Point(956, 465)
        Me.txt_15_8.Name = "txt_15_8"
        Me.txt_15_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_8.TabIndex = 3
        Me.txt_15_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_3
        '
        Me.txt_15_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_3.Location = New System.Drawing.Point(544, 465)
        Me.txt_15_3.Name = "txt_15_3"
        Me.txt_15_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_3.TabIndex = 3
        Me.txt_15_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_7
        '
        Me.txt_15_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_7.Location = New System.Drawing.Point(873, 465)
        Me.txt_15_7.Name = "txt_15_7"
        Me.txt_15_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_7.TabIndex = 3
        Me.txt_15_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_4
        '
        Me.txt_15_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_4.Location = New System.Drawing.Point(626, 465)
        Me.txt_15_4.Name = "txt_15_4"
        Me.txt_15_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_4.TabIndex = 3
        Me.txt_15_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_6
        '
        Me.txt_15_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_6.Location = New System.Drawing.Point(791, 464)
        Me.txt_15_6.Name = "txt_15_6"
        Me.txt_15_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_6.TabIndex = 3
        Me.txt_15_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_15_5
        '
        Me.txt_15_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_15_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_15_5.Location = New System.Drawing.Point(709, 465)
        Me.txt_15_5.Name = "txt_15_5"
        Me.txt_15_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_15_5.TabIndex = 3
        Me.txt_15_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_1
        '
        Me.txt_14_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_1.Location = New System.Drawing.Point(381, 422)
        Me.txt_14_1.Name = "txt_14_1"
        Me.txt_14_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_1.TabIndex = 3
        Me.txt_14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_10
        '
        Me.txt_14_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_10.Location = New System.Drawing.Point(1119, 422)
        Me.txt_14_10.Name = "txt_14_10"
        Me.txt_14_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_10.TabIndex = 3
        Me.txt_14_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_2
        '
        Me.txt_14_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_2.Location = New System.Drawing.Point(463, 422)
        Me.txt_14_2.Name = "txt_14_2"
        Me.txt_14_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_2.TabIndex = 3
        Me.txt_14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_3
        '
        Me.txt_14_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_3.Location = New System.Drawing.Point(544, 422)
        Me.txt_14_3.Name = "txt_14_3"
        Me.txt_14_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_3.TabIndex = 3
        Me.txt_14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_4
        '
        Me.txt_14_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_4.Location = New System.Drawing.Point(626, 422)
        Me.txt_14_4.Name = "txt_14_4"
        Me.txt_14_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_4.TabIndex = 3
        Me.txt_14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_5
        '
        Me.txt_14_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_5.Location = New System.Drawing.Point(709, 422)
        Me.txt_14_5.Name = "txt_14_5"
        Me.txt_14_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_5.TabIndex = 3
        Me.txt_14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_6
        '
        Me.txt_14_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_6.Location = New System.Drawing.Point(791, 421)
        Me.txt_14_6.Name = "txt_14_6"
        Me.txt_14_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_6.TabIndex = 3
        Me.txt_14_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_7
        '
        Me.txt_14_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_7.Location = New System.Drawing.Point(873, 422)
        Me.txt_14_7.Name = "txt_14_7"
        Me.txt_14_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_7.TabIndex = 3
        Me.txt_14_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_8
        '
        Me.txt_14_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_8.Location = New System.Drawing.Point(956, 422)
        Me.txt_14_8.Name = "txt_14_8"
        Me.txt_14_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_8.TabIndex = 3
        Me.txt_14_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_14_9
        '
        Me.txt_14_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_14_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_14_9.Location = New System.Drawing.Point(1036, 422)
        Me.txt_14_9.Name = "txt_14_9"
        Me.txt_14_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_14_9.TabIndex = 3
        Me.txt_14_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_1
        '
        Me.txt_12_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_1.Location = New System.Drawing.Point(381, 370)
        Me.txt_12_1.Name = "txt_12_1"
        Me.txt_12_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_1.TabIndex = 3
        Me.txt_12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_2
        '
        Me.txt_8_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_2.Location = New System.Drawing.Point(463, 285)
        Me.txt_8_2.Name = "txt_8_2"
        Me.txt_8_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_2.TabIndex = 3
        Me.txt_8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_4
        '
        Me.txt_8_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_4.Location = New System.Drawing.Point(626, 285)
        Me.txt_8_4.Name = "txt_8_4"
        Me.txt_8_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_4.TabIndex = 3
        Me.txt_8_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_6
        '
        Me.txt_8_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_6.Location = New System.Drawing.Point(791, 284)
        Me.txt_8_6.Name = "txt_8_6"
        Me.txt_8_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_6.TabIndex = 3
        Me.txt_8_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_8
        '
        Me.txt_8_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_8.Location = New System.Drawing.Point(956, 285)
        Me.txt_8_8.Name = "txt_8_8"
        Me.txt_8_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_8.TabIndex = 3
        Me.txt_8_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_9
        '
        Me.txt_8_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_9.Location = New System.Drawing.Point(1036, 285)
        Me.txt_8_9.Name = "txt_8_9"
        Me.txt_8_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_9.TabIndex = 3
        Me.txt_8_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_7
        '
        Me.txt_8_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_7.Location = New System.Drawing.Point(873, 285)
        Me.txt_8_7.Name = "txt_8_7"
        Me.txt_8_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_7.TabIndex = 3
        Me.txt_8_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_5
        '
        Me.txt_8_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_5.Location = New System.Drawing.Point(709, 285)
        Me.txt_8_5.Name = "txt_8_5"
        Me.txt_8_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_5.TabIndex = 3
        Me.txt_8_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_3
        '
        Me.txt_8_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_3.Location = New System.Drawing.Point(544, 285)
        Me.txt_8_3.Name = "txt_8_3"
        Me.txt_8_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_3.TabIndex = 3
        Me.txt_8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_1
        '
        Me.txt_8_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_1.Location = New System.Drawing.Point(381, 285)
        Me.txt_8_1.Name = "txt_8_1"
        Me.txt_8_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_1.TabIndex = 3
        Me.txt_8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_8_10
        '
        Me.txt_8_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_8_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_8_10.Location = New System.Drawing.Point(1119, 285)
        Me.txt_8_10.Name = "txt_8_10"
        Me.txt_8_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_8_10.TabIndex = 3
        Me.txt_8_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_9
        '
        Me.txt_9_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_9.Location = New System.Drawing.Point(1036, 307)
        Me.txt_9_9.Name = "txt_9_9"
        Me.txt_9_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_9.TabIndex = 3
        Me.txt_9_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_8
        '
        Me.txt_9_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_8.Location = New System.Drawing.Point(956, 307)
        Me.txt_9_8.Name = "txt_9_8"
        Me.txt_9_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_8.TabIndex = 3
        Me.txt_9_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_7
        '
        Me.txt_9_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_7.Location = New System.Drawing.Point(873, 307)
        Me.txt_9_7.Name = "txt_9_7"
        Me.txt_9_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_7.TabIndex = 3
        Me.txt_9_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_6
        '
        Me.txt_9_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_6.Location = New System.Drawing.Point(791, 306)
        Me.txt_9_6.Name = "txt_9_6"
        Me.txt_9_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_6.TabIndex = 3
        Me.txt_9_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_5
        '
        Me.txt_9_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_5.Location = New System.Drawing.Point(709, 307)
        Me.txt_9_5.Name = "txt_9_5"
        Me.txt_9_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_5.TabIndex = 3
        Me.txt_9_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_4
        '
        Me.txt_9_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_4.Location = New System.Drawing.Point(626, 307)
        Me.txt_9_4.Name = "txt_9_4"
        Me.txt_9_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_4.TabIndex = 3
        Me.txt_9_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_3
        '
        Me.txt_9_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_3.Location = New System.Drawing.Point(544, 307)
        Me.txt_9_3.Name = "txt_9_3"
        Me.txt_9_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_3.TabIndex = 3
        Me.txt_9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_2
        '
        Me.txt_9_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_2.Location = New System.Drawing.Point(463, 307)
        Me.txt_9_2.Name = "txt_9_2"
        Me.txt_9_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_2.TabIndex = 3
        Me.txt_9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_1
        '
        Me.txt_9_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_1.Location = New System.Drawing.Point(381, 307)
        Me.txt_9_1.Name = "txt_9_1"
        Me.txt_9_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_1.TabIndex = 3
        Me.txt_9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_9_10
        '
        Me.txt_9_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_9_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_9_10.Location = New System.Drawing.Point(1119, 307)
        Me.txt_9_10.Name = "txt_9_10"
        Me.txt_9_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_9_10.TabIndex = 3
        Me.txt_9_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_5
        '
        Me.txt_10_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_5.Location = New System.Drawing.Point(709, 329)
        Me.txt_10_5.Name = "txt_10_5"
        Me.txt_10_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_5.TabIndex = 3
        Me.txt_10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_6
        '
        Me.txt_10_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_6.Location = New System.Drawing.Point(791, 328)
        Me.txt_10_6.Name = "txt_10_6"
        Me.txt_10_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_6.TabIndex = 3
        Me.txt_10_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_4
        '
        Me.txt_10_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_4.Location = New System.Drawing.Point(626, 329)
        Me.txt_10_4.Name = "txt_10_4"
        Me.txt_10_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_4.TabIndex = 3
        Me.txt_10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_7
        '
        Me.txt_10_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_7.Location = New System.Drawing.Point(873, 329)
        Me.txt_10_7.Name = "txt_10_7"
        Me.txt_10_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_7.TabIndex = 3
        Me.txt_10_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_3
        '
        Me.txt_10_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_3.Location = New System.Drawing.Point(544, 329)
        Me.txt_10_3.Name = "txt_10_3"
        Me.txt_10_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_3.TabIndex = 3
        Me.txt_10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_8
        '
        Me.txt_10_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_8.Location = New System.Drawing.Point(956, 329)
        Me.txt_10_8.Name = "txt_10_8"
        Me.txt_10_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_8.TabIndex = 3
        Me.txt_10_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_2
        '
        Me.txt_10_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_2.Location = New System.Drawing.Point(463, 329)
        Me.txt_10_2.Name = "txt_10_2"
        Me.txt_10_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_2.TabIndex = 3
        Me.txt_10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_9
        '
        Me.txt_10_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_9.Location = New System.Drawing.Point(1036, 329)
        Me.txt_10_9.Name = "txt_10_9"
        Me.txt_10_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_9.TabIndex = 3
        Me.txt_10_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_1
        '
        Me.txt_10_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_1.Location = New System.Drawing.Point(381, 329)
        Me.txt_10_1.Name = "txt_10_1"
        Me.txt_10_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_1.TabIndex = 3
        Me.txt_10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_10_10
        '
        Me.txt_10_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_10_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_10_10.Location = New System.Drawing.Point(1119, 329)
        Me.txt_10_10.Name = "txt_10_10"
        Me.txt_10_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_10_10.TabIndex = 3
        Me.txt_10_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_3
        '
        Me.txt_11_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_3.Location = New System.Drawing.Point(544, 348)
        Me.txt_11_3.Name = "txt_11_3"
        Me.txt_11_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_3.TabIndex = 3
        Me.txt_11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_7
        '
        Me.txt_11_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_7.Location = New System.Drawing.Point(873, 348)
        Me.txt_11_7.Name = "txt_11_7"
        Me.txt_11_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_7.TabIndex = 3
        Me.txt_11_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_8
        '
        Me.txt_11_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_8.Location = New System.Drawing.Point(956, 348)
        Me.txt_11_8.Name = "txt_11_8"
        Me.txt_11_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_8.TabIndex = 3
        Me.txt_11_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_4
        '
        Me.txt_11_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_4.Location = New System.Drawing.Point(626, 348)
        Me.txt_11_4.Name = "txt_11_4"
        Me.txt_11_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_4.TabIndex = 3
        Me.txt_11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_2
        '
        Me.txt_11_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_2.Location = New System.Drawing.Point(463, 348)
        Me.txt_11_2.Name = "txt_11_2"
        Me.txt_11_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_2.TabIndex = 3
        Me.txt_11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_6
        '
        Me.txt_11_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_6.Location = New System.Drawing.Point(791, 347)
        Me.txt_11_6.Name = "txt_11_6"
        Me.txt_11_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_6.TabIndex = 3
        Me.txt_11_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_9
        '
        Me.txt_11_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_9.Location = New System.Drawing.Point(1036, 348)
        Me.txt_11_9.Name = "txt_11_9"
        Me.txt_11_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_9.TabIndex = 3
        Me.txt_11_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_5
        '
        Me.txt_11_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_5.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
