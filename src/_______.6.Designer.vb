Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txt_6_7
        '
        Me.txt_6_7.Location = New System.Drawing.Point(873, 244)
        Me.txt_6_7.Name = "txt_6_7"
        Me.txt_6_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_7.TabIndex = 3
        Me.txt_6_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_9
        '
        Me.txt_6_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_9.Location = New System.Drawing.Point(1036, 244)
        Me.txt_6_9.Name = "txt_6_9"
        Me.txt_6_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_9.TabIndex = 3
        Me.txt_6_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_8
        '
        Me.txt_6_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_8.Location = New System.Drawing.Point(956, 244)
        Me.txt_6_8.Name = "txt_6_8"
        Me.txt_6_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_8.TabIndex = 3
        Me.txt_6_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_6
        '
        Me.txt_6_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_6.Location = New System.Drawing.Point(791, 243)
        Me.txt_6_6.Name = "txt_6_6"
        Me.txt_6_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_6.TabIndex = 3
        Me.txt_6_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_4
        '
        Me.txt_6_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_4.Location = New System.Drawing.Point(626, 244)
        Me.txt_6_4.Name = "txt_6_4"
        Me.txt_6_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_4.TabIndex = 3
        Me.txt_6_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6_2
        '
        Me.txt_6_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_6_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_6_2.Location = New System.Drawing.Point(463, 244)
        Me.txt_6_2.Name = "txt_6_2"
        Me.txt_6_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_6_2.TabIndex = 3
        Me.txt_6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_10
        '
        Me.txt_5_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_10.Location = New System.Drawing.Point(1119, 222)
        Me.txt_5_10.Name = "txt_5_10"
        Me.txt_5_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_10.TabIndex = 3
        Me.txt_5_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_1
        '
        Me.txt_5_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_1.Location = New System.Drawing.Point(381, 222)
        Me.txt_5_1.Name = "txt_5_1"
        Me.txt_5_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_1.TabIndex = 3
        Me.txt_5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_5
        '
        Me.txt_5_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_5.Location = New System.Drawing.Point(709, 222)
        Me.txt_5_5.Name = "txt_5_5"
        Me.txt_5_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_5.TabIndex = 3
        Me.txt_5_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_9
        '
        Me.txt_5_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_9.Location = New System.Drawing.Point(1036, 222)
        Me.txt_5_9.Name = "txt_5_9"
        Me.txt_5_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_9.TabIndex = 3
        Me.txt_5_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_6
        '
        Me.txt_5_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_6.Location = New System.Drawing.Point(791, 221)
        Me.txt_5_6.Name = "txt_5_6"
        Me.txt_5_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_6.TabIndex = 3
        Me.txt_5_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_2
        '
        Me.txt_5_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_2.Location = New System.Drawing.Point(463, 222)
        Me.txt_5_2.Name = "txt_5_2"
        Me.txt_5_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_2.TabIndex = 3
        Me.txt_5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_4
        '
        Me.txt_5_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_4.Location = New System.Drawing.Point(626, 222)
        Me.txt_5_4.Name = "txt_5_4"
        Me.txt_5_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_4.TabIndex = 3
        Me.txt_5_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_8
        '
        Me.txt_5_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_8.Location = New System.Drawing.Point(956, 222)
        Me.txt_5_8.Name = "txt_5_8"
        Me.txt_5_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_8.TabIndex = 3
        Me.txt_5_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_7
        '
        Me.txt_5_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_7.Location = New System.Drawing.Point(873, 222)
        Me.txt_5_7.Name = "txt_5_7"
        Me.txt_5_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_7.TabIndex = 3
        Me.txt_5_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5_3
        '
        Me.txt_5_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_5_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_5_3.Location = New System.Drawing.Point(544, 222)
        Me.txt_5_3.Name = "txt_5_3"
        Me.txt_5_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_5_3.TabIndex = 3
        Me.txt_5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_10
        '
        Me.txt_4_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_10.Location = New System.Drawing.Point(1119, 203)
        Me.txt_4_10.Name = "txt_4_10"
        Me.txt_4_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_10.TabIndex = 3
        Me.txt_4_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_1
        '
        Me.txt_4_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_1.Location = New System.Drawing.Point(381, 203)
        Me.txt_4_1.Name = "txt_4_1"
        Me.txt_4_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_1.TabIndex = 3
        Me.txt_4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_9
        '
        Me.txt_4_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_9.Location = New System.Drawing.Point(1036, 203)
        Me.txt_4_9.Name = "txt_4_9"
        Me.txt_4_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_9.TabIndex = 3
        Me.txt_4_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_2
        '
        Me.txt_4_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_2.Location = New System.Drawing.Point(463, 203)
        Me.txt_4_2.Name = "txt_4_2"
        Me.txt_4_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_2.TabIndex = 3
        Me.txt_4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_8
        '
        Me.txt_4_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_8.Location = New System.Drawing.Point(956, 203)
        Me.txt_4_8.Name = "txt_4_8"
        Me.txt_4_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_8.TabIndex = 3
        Me.txt_4_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_3
        '
        Me.txt_4_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_3.Location = New System.Drawing.Point(544, 203)
        Me.txt_4_3.Name = "txt_4_3"
        Me.txt_4_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_3.TabIndex = 3
        Me.txt_4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_7
        '
        Me.txt_4_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_7.Location = New System.Drawing.Point(873, 203)
        Me.txt_4_7.Name = "txt_4_7"
        Me.txt_4_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_7.TabIndex = 3
        Me.txt_4_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_4
        '
        Me.txt_4_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_4.Location = New System.Drawing.Point(626, 203)
        Me.txt_4_4.Name = "txt_4_4"
        Me.txt_4_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_4.TabIndex = 3
        Me.txt_4_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_6
        '
        Me.txt_4_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_6.Location = New System.Drawing.Point(791, 202)
        Me.txt_4_6.Name = "txt_4_6"
        Me.txt_4_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_6.TabIndex = 3
        Me.txt_4_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4_5
        '
        Me.txt_4_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_4_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_4_5.Location = New System.Drawing.Point(709, 203)
        Me.txt_4_5.Name = "txt_4_5"
        Me.txt_4_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_4_5.TabIndex = 3
        Me.txt_4_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_10
        '
        Me.txt_3_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_10.Location = New System.Drawing.Point(1119, 181)
        Me.txt_3_10.Name = "txt_3_10"
        Me.txt_3_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_10.TabIndex = 3
        Me.txt_3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_1
        '
        Me.txt_3_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_1.Location = New System.Drawing.Point(381, 181)
        Me.txt_3_1.Name = "txt_3_1"
        Me.txt_3_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_1.TabIndex = 3
        Me.txt_3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_2
        '
        Me.txt_3_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_2.Location = New System.Drawing.Point(463, 181)
        Me.txt_3_2.Name = "txt_3_2"
        Me.txt_3_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_2.TabIndex = 3
        Me.txt_3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_3
        '
        Me.txt_3_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_3.Location = New System.Drawing.Point(544, 181)
        Me.txt_3_3.Name = "txt_3_3"
        Me.txt_3_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_3.TabIndex = 3
        Me.txt_3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_4
        '
        Me.txt_3_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_4.Location = New System.Drawing.Point(626, 181)
        Me.txt_3_4.Name = "txt_3_4"
        Me.txt_3_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_4.TabIndex = 3
        Me.txt_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_5
        '
        Me.txt_3_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_5.Location = New System.Drawing.Point(709, 181)
        Me.txt_3_5.Name = "txt_3_5"
        Me.txt_3_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_5.TabIndex = 3
        Me.txt_3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_6
        '
        Me.txt_3_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_6.Location = New System.Drawing.Point(791, 180)
        Me.txt_3_6.Name = "txt_3_6"
        Me.txt_3_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_6.TabIndex = 3
        Me.txt_3_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_7
        '
        Me.txt_3_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_7.Location = New System.Drawing.Point(873, 181)
        Me.txt_3_7.Name = "txt_3_7"
        Me.txt_3_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_7.TabIndex = 3
        Me.txt_3_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_8
        '
        Me.txt_3_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_8.Location = New System.Drawing.Point(956, 181)
        Me.txt_3_8.Name = "txt_3_8"
        Me.txt_3_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_8.TabIndex = 3
        Me.txt_3_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3_9
        '
        Me.txt_3_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_3_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_3_9.Location = New System.Drawing.Point(1036, 181)
        Me.txt_3_9.Name = "txt_3_9"
        Me.txt_3_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_3_9.TabIndex = 3
        Me.txt_3_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_10
        '
        Me.txt_2_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_10.Location = New System.Drawing.Point(1119, 159)
        Me.txt_2_10.Name = "txt_2_10"
        Me.txt_2_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_10.TabIndex = 3
        Me.txt_2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_1
        '
        Me.txt_2_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_1.Location = New System.Drawing.Point(381, 159)
        Me.txt_2_1.Name = "txt_2_1"
        Me.txt_2_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_1.TabIndex = 3
        Me.txt_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_3
        '
        Me.txt_2_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_3.Location = New System.Drawing.Point(544, 159)
        Me.txt_2_3.Name = "txt_2_3"
        Me.txt_2_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_3.TabIndex = 3
        Me.txt_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_5
        '
        Me.txt_2_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_5.Location = New System.Drawing.Point(709, 159)
        Me.txt_2_5.Name = "txt_2_5"
        Me.txt_2_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_5.TabIndex = 3
        Me.txt_2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_7
        '
        Me.txt_2_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_7.Location = New System.Drawing.Point(873, 159)
        Me.txt_2_7.Name = "txt_2_7"
        Me.txt_2_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_7.TabIndex = 3
        Me.txt_2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_9
        '
        Me.txt_2_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_9.Location = New System.Drawing.Point(1036, 159)
        Me.txt_2_9.Name = "txt_2_9"
        Me.txt_2_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_9.TabIndex = 3
        Me.txt_2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_8
        '
        Me.txt_2_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_8.Location = New System.Drawing.Point(956, 159)
        Me.txt_2_8.Name = "txt_2_8"
        Me.txt_2_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_8.TabIndex = 3
        Me.txt_2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_6
        '
        Me.txt_2_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_6.Location = New System.Drawing.Point(791, 158)
        Me.txt_2_6.Name = "txt_2_6"
        Me.txt_2_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_6.TabIndex = 3
        Me.txt_2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_4
        '
        Me.txt_2_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_4.Location = New System.Drawing.Point(626, 159)
        Me.txt_2_4.Name = "txt_2_4"
        Me.txt_2_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_4.TabIndex = 3
        Me.txt_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2_2
        '
        Me.txt_2_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_2_2.Location = New System.Drawing.Point(463, 159)
        Me.txt_2_2.Name = "txt_2_2"
        Me.txt_2_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_2_2.TabIndex = 3
        Me.txt_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_10
        '
        Me.txt_1_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_10.Location = New System.Drawing.Point(1119, 139)
        Me.txt_1_10.Name = "txt_1_10"
        Me.txt_1_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_10.TabIndex = 3
        Me.txt_1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_1
        '
        Me.txt_1_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_1.Location = New System.Drawing.Point(381, 139)
        Me.txt_1_1.Name = "txt_1_1"
        Me.txt_1_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_1.TabIndex = 3
        Me.txt_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_5
        '
        Me.txt_1_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_5.Location = New System.Drawing.Point(709, 139)
        Me.txt_1_5.Name = "txt_1_5"
        Me.txt_1_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_5.TabIndex = 3
        Me.txt_1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_9
        '
        Me.txt_1_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_9.Location = New System.Drawing.Point(1036, 139)
        Me.txt_1_9.Name = "txt_1_9"
        Me.txt_1_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_9.TabIndex = 3
        Me.txt_1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_6
        '
        Me.txt_1_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_6.Location = New System.Drawing.Point(791, 138)
        Me.txt_1_6.Name = "txt_1_6"
        Me.txt_1_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_6.TabIndex = 3
        Me.txt_1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_2
        '
        Me.txt_1_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_2.Location = New System.Drawing.Point(463, 139)
        Me.txt_1_2.Name = "txt_1_2"
        Me.txt_1_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_2.TabIndex = 3
        Me.txt_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_4
        '
        Me.txt_1_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_4.Location = New System.Drawing.Point(626, 139)
        Me.txt_1_4.Name = "txt_1_4"
        Me.txt_1_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_4.TabIndex = 3
        Me.txt_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_8
        '
        Me.txt_1_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_8.Location = New System.Drawing.Point(956, 139)
        Me.txt_1_8.Name = "txt_1_8"
        Me.txt_1_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_8.TabIndex = 3
        Me.txt_1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_7
        '
        Me.txt_1_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_7.Location = New System.Drawing.Point(873, 139)
        Me.txt_1_7.Name = "txt_1_7"
        Me.txt_1_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_7.TabIndex = 3
        Me.txt_1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1_3
        '
        Me.txt_1_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_1_3.Location = New System.Drawing.Point(544, 139)
        Me.txt_1_3.Name = "txt_1_3"
        Me.txt_1_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_1_3.TabIndex = 3
        Me.txt_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整10
        '
        Me.txt年末調整10.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整10.Location = New System.Drawing.Point(1119, 118)
        Me.txt年末調整10.Name = "txt年末調整10"
        Me.txt年末調整10.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整10.TabIndex = 3
        Me.txt年末調整10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整1
        '
        Me.txt年末調整1.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整1.Location = New System.Drawing.Point(381, 118)
        Me.txt年末調整1.Name = "txt年末調整1"
        Me.txt年末調整1.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整1.TabIndex = 3
        Me.txt年末調整1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整9
        '
        Me.txt年末調整9.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整9.Location = New System.Drawing.Point(1036, 118)
        Me.txt年末調整9.Name = "txt年末調整9"
        Me.txt年末調整9.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整9.TabIndex = 3
        Me.txt年末調整9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整2
        '
        Me.txt年末調整2.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整2.Location = New System.Drawing.Point(463, 118)
        Me.txt年末調整2.Name = "txt年末調整2"
        Me.txt年末調整2.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整2.TabIndex = 3
        Me.txt年末調整2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整8
        '
        Me.txt年末調整8.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整8.Location = New System.Drawing.Point(955, 118)
        Me.txt年末調整8.Name = "txt年末調整8"
        Me.txt年末調整8.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整8.TabIndex = 3
        Me.txt年末調整8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整3
        '
        Me.txt年末調整3.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整3.Location = New System.Drawing.Point(544, 118)
        Me.txt年末調整3.Name = "txt年末調整3"
        Me.txt年末調整3.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整3.TabIndex = 3
        Me.txt年末調整3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整7
        '
        Me.txt年末調整7.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整7.Location = New System.Drawing.Point(873, 118)
        Me.txt年末調整7.Name = "txt年末調整7"
        Me.txt年末調整7.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整7.TabIndex = 3
        Me.txt年末調整7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整4
        '
        Me.txt年末調整4.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整4.Location = New System.Drawing.Point(626, 118)
        Me.txt年末調整4.Name = "txt年末調整4"
        Me.txt年末調整4.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整4.TabIndex = 3
        Me.txt年末調整4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整6
        '
        Me.txt年末調整6.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整6.Location = New System.Drawing.Point(791, 117)
        Me.txt年末調整6.Name = "txt年末調整6"
        Me.txt年末調整6.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整6.TabIndex = 3
        Me.txt年末調整6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整5
        '
        Me.txt年末調整5.BackColor = System.Drawing.SystemColors.Info
        Me.txt年末調整5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整5.Location = New System.Drawing.Point(709, 118)
        Me.txt年末調整5.Name = "txt年末調整5"
        Me.txt年末調整5.Size = New System.Drawing.Size(77, 12)
        Me.txt年末調整5.TabIndex = 3
        Me.txt年末調整5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名10
        '
        Me.txt氏名10.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名10.Location = New System.Drawing.Point(1121, 97)
        Me.txt氏名10.Name = "txt氏名10"
        Me.txt氏名10.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名10.TabIndex = 3
        Me.txt氏名10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Location = New System.Drawing.Point(1154, 76)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "10"
        '
        'txt氏名9
        '
        Me.txt氏名9.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名9.Location = New System.Drawing.Point(1038, 97)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名9.TabIndex = 3
        Me.txt氏名9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名8
        '
        Me.txt氏名8.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名8.Location = New System.Drawing.Point(955, 97)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名8.TabIndex = 3
        Me.txt氏名8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名7
        '
        Me.txt氏名7.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名7.Location = New System.Drawing.Point(875, 97)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名7.TabIndex = 3
        Me.txt氏名7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名6
        '
        Me.txt氏名6.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名6.Location = New System.Drawing.Point(793, 96)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名6.TabIndex = 3
        Me.txt氏名6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(711, 97)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名5.TabIndex = 3
        Me.txt氏名5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(628, 97)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名4.TabIndex = 3
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(546, 97)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名3.TabIndex = 3
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(465, 97)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名2.TabIndex = 3
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.源泉徴収票BindingSource, "氏名", True))
        Me.txt氏名1.Location = New System.Drawing.Point(383, 97)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名1.TabIndex = 3
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '源泉徴収票BindingSource
        '
        Me.源泉徴収票BindingSource.DataMember = "源泉徴収票"
        Me.源泉徴収票BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Location = New System.Drawing.Point(1071, 76)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "9"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Location = New System.Drawing.Point(990, 76)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 12)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "8"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Location = New System.Drawing.Point(745, 76)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "5"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Location = New System.Drawing.Point(910, 76)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 12)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "7"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Location = New System.Drawing.Point(826, 76)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 12)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "6"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Location = New System.Drawing.Point(663, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(11, 12)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "4"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Location = New System.Drawing.Point(583, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(11, 12)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "3"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Location = New System.Drawing.Point(499, 76)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 12)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Location = New System.Drawing.Point(418, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Location = New System.Drawing.Point(42, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "給与所得控除後の金額"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(36, 328)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "小規模企業等共済掛金の控除額"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Location = New System.Drawing.Point(114, 286)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "給料等控除分"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(41, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "(1)に関わる源泉所得税"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Location = New System.Drawing.Point(41, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "(1) + (2 ) 　　　　　　　　　合計額"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(41, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "賞　与　等"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(41, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "給料・手当等"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(51, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "年末調整"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
    End Sub

End Class
