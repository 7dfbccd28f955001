Partial Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart3()
        '
        'txtD6
        '
        Me.txtD6.Location = New System.Drawing.Point(791, 369)
        Me.txtD6.Name = "txtD6"
        Me.txtD6.Size = New System.Drawing.Size(77, 12)
        Me.txtD6.TabIndex = 3
        Me.txtD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD5
        '
        Me.txtD5.BackColor = System.Drawing.SystemColors.Control
        Me.txtD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD5.Location = New System.Drawing.Point(709, 370)
        Me.txtD5.Name = "txtD5"
        Me.txtD5.Size = New System.Drawing.Size(77, 12)
        Me.txtD5.TabIndex = 3
        Me.txtD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC10
        '
        Me.txtC10.BackColor = System.Drawing.SystemColors.Control
        Me.txtC10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC10.Location = New System.Drawing.Point(1119, 348)
        Me.txtC10.Name = "txtC10"
        Me.txtC10.Size = New System.Drawing.Size(77, 12)
        Me.txtC10.TabIndex = 3
        Me.txtC10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC1
        '
        Me.txtC1.BackColor = System.Drawing.SystemColors.Control
        Me.txtC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC1.Location = New System.Drawing.Point(381, 348)
        Me.txtC1.Name = "txtC1"
        Me.txtC1.Size = New System.Drawing.Size(77, 12)
        Me.txtC1.TabIndex = 3
        Me.txtC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC2
        '
        Me.txtC2.BackColor = System.Drawing.SystemColors.Control
        Me.txtC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC2.Location = New System.Drawing.Point(463, 348)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(77, 12)
        Me.txtC2.TabIndex = 3
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC3
        '
        Me.txtC3.BackColor = System.Drawing.SystemColors.Control
        Me.txtC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC3.Location = New System.Drawing.Point(544, 348)
        Me.txtC3.Name = "txtC3"
        Me.txtC3.Size = New System.Drawing.Size(77, 12)
        Me.txtC3.TabIndex = 3
        Me.txtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC4
        '
        Me.txtC4.BackColor = System.Drawing.SystemColors.Control
        Me.txtC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC4.Location = New System.Drawing.Point(626, 348)
        Me.txtC4.Name = "txtC4"
        Me.txtC4.Size = New System.Drawing.Size(77, 12)
        Me.txtC4.TabIndex = 3
        Me.txtC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC5
        '
        Me.txtC5.BackColor = System.Drawing.SystemColors.Control
        Me.txtC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC5.Location = New System.Drawing.Point(709, 348)
        Me.txtC5.Name = "txtC5"
        Me.txtC5.Size = New System.Drawing.Size(77, 12)
        Me.txtC5.TabIndex = 3
        Me.txtC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC6
        '
        Me.txtC6.BackColor = System.Drawing.SystemColors.Control
        Me.txtC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC6.Location = New System.Drawing.Point(791, 347)
        Me.txtC6.Name = "txtC6"
        Me.txtC6.Size = New System.Drawing.Size(77, 12)
        Me.txtC6.TabIndex = 3
        Me.txtC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC7
        '
        Me.txtC7.BackColor = System.Drawing.SystemColors.Control
        Me.txtC7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC7.Location = New System.Drawing.Point(873, 348)
        Me.txtC7.Name = "txtC7"
        Me.txtC7.Size = New System.Drawing.Size(77, 12)
        Me.txtC7.TabIndex = 3
        Me.txtC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC8
        '
        Me.txtC8.BackColor = System.Drawing.SystemColors.Control
        Me.txtC8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC8.Location = New System.Drawing.Point(955, 348)
        Me.txtC8.Name = "txtC8"
        Me.txtC8.Size = New System.Drawing.Size(77, 12)
        Me.txtC8.TabIndex = 3
        Me.txtC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC9
        '
        Me.txtC9.BackColor = System.Drawing.SystemColors.Control
        Me.txtC9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC9.Location = New System.Drawing.Point(1036, 348)
        Me.txtC9.Name = "txtC9"
        Me.txtC9.Size = New System.Drawing.Size(77, 12)
        Me.txtC9.TabIndex = 3
        Me.txtC9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB10
        '
        Me.txtB10.BackColor = System.Drawing.SystemColors.Info
        Me.txtB10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB10.Location = New System.Drawing.Point(1119, 328)
        Me.txtB10.Name = "txtB10"
        Me.txtB10.Size = New System.Drawing.Size(77, 12)
        Me.txtB10.TabIndex = 3
        Me.txtB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB1
        '
        Me.txtB1.BackColor = System.Drawing.SystemColors.Info
        Me.txtB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB1.Location = New System.Drawing.Point(381, 328)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(77, 12)
        Me.txtB1.TabIndex = 3
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB3
        '
        Me.txtB3.BackColor = System.Drawing.SystemColors.Info
        Me.txtB3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB3.Location = New System.Drawing.Point(544, 328)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(77, 12)
        Me.txtB3.TabIndex = 3
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB5
        '
        Me.txtB5.BackColor = System.Drawing.SystemColors.Info
        Me.txtB5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB5.Location = New System.Drawing.Point(709, 328)
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(77, 12)
        Me.txtB5.TabIndex = 3
        Me.txtB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB7
        '
        Me.txtB7.BackColor = System.Drawing.SystemColors.Info
        Me.txtB7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB7.Location = New System.Drawing.Point(873, 328)
        Me.txtB7.Name = "txtB7"
        Me.txtB7.Size = New System.Drawing.Size(77, 12)
        Me.txtB7.TabIndex = 3
        Me.txtB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB9
        '
        Me.txtB9.BackColor = System.Drawing.SystemColors.Info
        Me.txtB9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB9.Location = New System.Drawing.Point(1036, 328)
        Me.txtB9.Name = "txtB9"
        Me.txtB9.Size = New System.Drawing.Size(77, 12)
        Me.txtB9.TabIndex = 3
        Me.txtB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB8
        '
        Me.txtB8.BackColor = System.Drawing.SystemColors.Info
        Me.txtB8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB8.Location = New System.Drawing.Point(955, 328)
        Me.txtB8.Name = "txtB8"
        Me.txtB8.Size = New System.Drawing.Size(77, 12)
        Me.txtB8.TabIndex = 3
        Me.txtB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB6
        '
        Me.txtB6.BackColor = System.Drawing.SystemColors.Info
        Me.txtB6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB6.Location = New System.Drawing.Point(791, 327)
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(77, 12)
        Me.txtB6.TabIndex = 3
        Me.txtB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB4
        '
        Me.txtB4.BackColor = System.Drawing.SystemColors.Info
        Me.txtB4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB4.Location = New System.Drawing.Point(626, 328)
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(77, 12)
        Me.txtB4.TabIndex = 3
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.SystemColors.Info
        Me.txtB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB2.Location = New System.Drawing.Point(463, 328)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(77, 12)
        Me.txtB2.TabIndex = 3
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA10
        '
        Me.txtA10.BackColor = System.Drawing.SystemColors.Info
        Me.txtA10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA10.Location = New System.Drawing.Point(1119, 307)
        Me.txtA10.Name = "txtA10"
        Me.txtA10.Size = New System.Drawing.Size(77, 12)
        Me.txtA10.TabIndex = 3
        Me.txtA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA1
        '
        Me.txtA1.BackColor = System.Drawing.SystemColors.Info
        Me.txtA1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA1.Location = New System.Drawing.Point(381, 307)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(77, 12)
        Me.txtA1.TabIndex = 3
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA5
        '
        Me.txtA5.BackColor = System.Drawing.SystemColors.Info
        Me.txtA5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA5.Location = New System.Drawing.Point(709, 307)
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(77, 12)
        Me.txtA5.TabIndex = 3
        Me.txtA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA9
        '
        Me.txtA9.BackColor = System.Drawing.SystemColors.Info
        Me.txtA9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA9.Location = New System.Drawing.Point(1036, 307)
        Me.txtA9.Name = "txtA9"
        Me.txtA9.Size = New System.Drawing.Size(77, 12)
        Me.txtA9.TabIndex = 3
        Me.txtA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA6
        '
        Me.txtA6.BackColor = System.Drawing.SystemColors.Info
        Me.txtA6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA6.Location = New System.Drawing.Point(791, 306)
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(77, 12)
        Me.txtA6.TabIndex = 3
        Me.txtA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA2
        '
        Me.txtA2.BackColor = System.Drawing.SystemColors.Info
        Me.txtA2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA2.Location = New System.Drawing.Point(463, 307)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(77, 12)
        Me.txtA2.TabIndex = 3
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA4
        '
        Me.txtA4.BackColor = System.Drawing.SystemColors.Info
        Me.txtA4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA4.Location = New System.Drawing.Point(626, 307)
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(77, 12)
        Me.txtA4.TabIndex = 3
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA8
        '
        Me.txtA8.BackColor = System.Drawing.SystemColors.Info
        Me.txtA8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA8.Location = New System.Drawing.Point(955, 307)
        Me.txtA8.Name = "txtA8"
        Me.txtA8.Size = New System.Drawing.Size(77, 12)
        Me.txtA8.TabIndex = 3
        Me.txtA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA7
        '
        Me.txtA7.BackColor = System.Drawing.SystemColors.Info
        Me.txtA7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA7.Location = New System.Drawing.Point(873, 307)
        Me.txtA7.Name = "txtA7"
        Me.txtA7.Size = New System.Drawing.Size(77, 12)
        Me.txtA7.TabIndex = 3
        Me.txtA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA3
        '
        Me.txtA3.BackColor = System.Drawing.SystemColors.Info
        Me.txtA3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA3.Location = New System.Drawing.Point(544, 307)
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(77, 12)
        Me.txtA3.TabIndex = 3
        Me.txtA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額10
        '
        Me.txt生命保険料控除額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額10.Location = New System.Drawing.Point(1119, 286)
        Me.txt生命保険料控除額10.Name = "txt生命保険料控除額10"
        Me.txt生命保険料控除額10.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額10.TabIndex = 3
        Me.txt生命保険料控除額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額1
        '
        Me.txt生命保険料控除額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額1.Location = New System.Drawing.Point(381, 286)
        Me.txt生命保険料控除額1.Name = "txt生命保険料控除額1"
        Me.txt生命保険料控除額1.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額1.TabIndex = 3
        Me.txt生命保険料控除額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額9
        '
        Me.txt生命保険料控除額9.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額9.Location = New System.Drawing.Point(1036, 286)
        Me.txt生命保険料控除額9.Name = "txt生命保険料控除額9"
        Me.txt生命保険料控除額9.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額9.TabIndex = 3
        Me.txt生命保険料控除額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額2
        '
        Me.txt生命保険料控除額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額2.Location = New System.Drawing.Point(463, 286)
        Me.txt生命保険料控除額2.Name = "txt生命保険料控除額2"
        Me.txt生命保険料控除額2.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額2.TabIndex = 3
        Me.txt生命保険料控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額8
        '
        Me.txt生命保険料控除額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額8.Location = New System.Drawing.Point(955, 286)
        Me.txt生命保険料控除額8.Name = "txt生命保険料控除額8"
        Me.txt生命保険料控除額8.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額8.TabIndex = 3
        Me.txt生命保険料控除額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額3
        '
        Me.txt生命保険料控除額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額3.Location = New System.Drawing.Point(544, 286)
        Me.txt生命保険料控除額3.Name = "txt生命保険料控除額3"
        Me.txt生命保険料控除額3.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額3.TabIndex = 3
        Me.txt生命保険料控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額7
        '
        Me.txt生命保険料控除額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額7.Location = New System.Drawing.Point(873, 286)
        Me.txt生命保険料控除額7.Name = "txt生命保険料控除額7"
        Me.txt生命保険料控除額7.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額7.TabIndex = 3
        Me.txt生命保険料控除額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額4
        '
        Me.txt生命保険料控除額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額4.Location = New System.Drawing.Point(626, 286)
        Me.txt生命保険料控除額4.Name = "txt生命保険料控除額4"
        Me.txt生命保険料控除額4.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額4.TabIndex = 3
        Me.txt生命保険料控除額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額6
        '
        Me.txt生命保険料控除額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額6.Location = New System.Drawing.Point(791, 285)
        Me.txt生命保険料控除額6.Name = "txt生命保険料控除額6"
        Me.txt生命保険料控除額6.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額6.TabIndex = 3
        Me.txt生命保険料控除額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt生命保険料控除額5
        '
        Me.txt生命保険料控除額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt生命保険料控除額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt生命保険料控除額5.Location = New System.Drawing.Point(709, 286)
        Me.txt生命保険料控除額5.Name = "txt生命保険料控除額5"
        Me.txt生命保険料控除額5.Size = New System.Drawing.Size(77, 12)
        Me.txt生命保険料控除額5.TabIndex = 3
        Me.txt生命保険料控除額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ10
        '
        Me.txtチ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ10.Location = New System.Drawing.Point(1119, 265)
        Me.txtチ10.Name = "txtチ10"
        Me.txtチ10.Size = New System.Drawing.Size(77, 12)
        Me.txtチ10.TabIndex = 3
        Me.txtチ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ1
        '
        Me.txtチ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ1.Location = New System.Drawing.Point(381, 265)
        Me.txtチ1.Name = "txtチ1"
        Me.txtチ1.Size = New System.Drawing.Size(77, 12)
        Me.txtチ1.TabIndex = 3
        Me.txtチ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ2
        '
        Me.txtチ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ2.Location = New System.Drawing.Point(463, 265)
        Me.txtチ2.Name = "txtチ2"
        Me.txtチ2.Size = New System.Drawing.Size(77, 12)
        Me.txtチ2.TabIndex = 3
        Me.txtチ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ3
        '
        Me.txtチ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ3.Location = New System.Drawing.Point(544, 265)
        Me.txtチ3.Name = "txtチ3"
        Me.txtチ3.Size = New System.Drawing.Size(77, 12)
        Me.txtチ3.TabIndex = 3
        Me.txtチ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ4
        '
        Me.txtチ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ4.Location = New System.Drawing.Point(626, 265)
        Me.txtチ4.Name = "txtチ4"
        Me.txtチ4.Size = New System.Drawing.Size(77, 12)
        Me.txtチ4.TabIndex = 3
        Me.txtチ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ5
        '
        Me.txtチ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ5.Location = New System.Drawing.Point(709, 265)
        Me.txtチ5.Name = "txtチ5"
        Me.txtチ5.Size = New System.Drawing.Size(77, 12)
        Me.txtチ5.TabIndex = 3
        Me.txtチ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ6
        '
        Me.txtチ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ6.Location = New System.Drawing.Point(791, 264)
        Me.txtチ6.Name = "txtチ6"
        Me.txtチ6.Size = New System.Drawing.Size(77, 12)
        Me.txtチ6.TabIndex = 3
        Me.txtチ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ7
        '
        Me.txtチ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ7.Location = New System.Drawing.Point(873, 265)
        Me.txtチ7.Name = "txtチ7"
        Me.txtチ7.Size = New System.Drawing.Size(77, 12)
        Me.txtチ7.TabIndex = 3
        Me.txtチ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ8
        '
        Me.txtチ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ8.Location = New System.Drawing.Point(955, 265)
        Me.txtチ8.Name = "txtチ8"
        Me.txtチ8.Size = New System.Drawing.Size(77, 12)
        Me.txtチ8.TabIndex = 3
        Me.txtチ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ9
        '
        Me.txtチ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ9.Location = New System.Drawing.Point(1036, 265)
        Me.txtチ9.Name = "txtチ9"
        Me.txtチ9.Size = New System.Drawing.Size(77, 12)
        Me.txtチ9.TabIndex = 3
        Me.txtチ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト10
        '
        Me.txtト10.BackColor = System.Drawing.SystemColors.Control
        Me.txtト10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト10.Location = New System.Drawing.Point(1119, 244)
        Me.txtト10.Name = "txtト10"
        Me.txtト10.Size = New System.Drawing.Size(77, 12)
        Me.txtト10.TabIndex = 3
        Me.txtト10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト1
        '
        Me.txtト1.BackColor = System.Drawing.SystemColors.Control
        Me.txtト1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト1.Location = New System.Drawing.Point(381, 244)
        Me.txtト1.Name = "txtト1"
        Me.txtト1.Size = New System.Drawing.Size(77, 12)
        Me.txtト1.TabIndex = 3
        Me.txtト1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト3
        '
        Me.txtト3.BackColor = System.Drawing.SystemColors.Control
        Me.txtト3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト3.Location = New System.Drawing.Point(544, 244)
        Me.txtト3.Name = "txtト3"
        Me.txtト3.Size = New System.Drawing.Size(77, 12)
        Me.txtト3.TabIndex = 3
        Me.txtト3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト5
        '
        Me.txtト5.BackColor = System.Drawing.SystemColors.Control
        Me.txtト5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト5.Location = New System.Drawing.Point(709, 244)
        Me.txtト5.Name = "txtト5"
        Me.txtト5.Size = New System.Drawing.Size(77, 12)
        Me.txtト5.TabIndex = 3
        Me.txtト5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト7
        '
        Me.txtト7.BackColor = System.Drawing.SystemColors.Control
        Me.txtト7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト7.Location = New System.Drawing.Point(873, 244)
        Me.txtト7.Name = "txtト7"
        Me.txtト7.Size = New System.Drawing.Size(77, 12)
        Me.txtト7.TabIndex = 3
        Me.txtト7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト9
        '
        Me.txtト9.BackColor = System.Drawing.SystemColors.Control
        Me.txtト9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト9.Location = New System.Drawing.Point(1036, 244)
        Me.txtト9.Name = "txtト9"
        Me.txtト9.Size = New System.Drawing.Size(77, 12)
        Me.txtト9.TabIndex = 3
        Me.txtト9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト8
        '
        Me.txtト8.BackColor = System.Drawing.SystemColors.Control
        Me.txtト8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト8.Location = New System.Drawing.Point(955, 244)
        Me.txtト8.Name = "txtト8"
        Me.txtト8.Size = New System.Drawing.Size(77, 12)
        Me.txtト8.TabIndex = 3
        Me.txtト8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト6
        '
        Me.txtト6.BackColor = System.Drawing.SystemColors.Control
        Me.txtト6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト6.Location = New System.Drawing.Point(791, 243)
        Me.txtト6.Name = "txtト6"
        Me.txtト6.Size = New System.Drawing.Size(77, 12)
        Me.txtト6.TabIndex = 3
        Me.txtト6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト4
        '
        Me.txtト4.BackColor = System.Drawing.SystemColors.Control
        Me.txtト4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト4.Location = New System.Drawing.Point(626, 244)
        Me.txtト4.Name = "txtト4"
        Me.txtト4.Size = New System.Drawing.Size(77, 12)
        Me.txtト4.TabIndex = 3
        Me.txtト4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト2
        '
        Me.txtト2.BackColor = System.Drawing.SystemColors.Control
        Me.txtト2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト2.Location = New System.Drawing.Point(463, 244)
        Me.txtト2.Name = "txtト2"
        Me.txtト2.Size = New System.Drawing.Size(77, 12)
        Me.txtト2.TabIndex = 3
        Me.txtト2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ10
        '
        Me.txtヘ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ10.Location = New System.Drawing.Point(1119, 222)
        Me.txtヘ10.Name = "txtヘ10"
        Me.txtヘ10.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ10.TabIndex = 3
        Me.txtヘ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ1
        '
        Me.txtヘ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ1.Location = New System.Drawing.Point(381, 222)
        Me.txtヘ1.Name = "txtヘ1"
        Me.txtヘ1.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ1.TabIndex = 3
        Me.txtヘ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ5
        '
        Me.txtヘ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ5.Location = New System.Drawing.Point(709, 222)
        Me.txtヘ5.Name = "txtヘ5"
        Me.txtヘ5.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ5.TabIndex = 3
        Me.txtヘ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ9
        '
        Me.txtヘ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ9.Location = New System.Drawing.Point(1036, 222)
        Me.txtヘ9.Name = "txtヘ9"
        Me.txtヘ9.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ9.TabIndex = 3
        Me.txtヘ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ6
        '
        Me.txtヘ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ6.Location = New System.Drawing.Point(791, 221)
        Me.txtヘ6.Name = "txtヘ6"
        Me.txtヘ6.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ6.TabIndex = 3
        Me.txtヘ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ2
        '
        Me.txtヘ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ2.Location = New System.Drawing.Point(463, 222)
        Me.txtヘ2.Name = "txtヘ2"
        Me.txtヘ2.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ2.TabIndex = 3
        Me.txtヘ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ4
        '
        Me.txtヘ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ4.Location = New System.Drawing.Point(626, 222)
        Me.txtヘ4.Name = "txtヘ4"
        Me.txtヘ4.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ4.TabIndex = 3
        Me.txtヘ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ8
        '
        Me.txtヘ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ8.Location = New System.Drawing.Point(955, 222)
        Me.txtヘ8.Name = "txtヘ8"
        Me.txtヘ8.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ8.TabIndex = 3
        Me.txtヘ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ7
        '
        Me.txtヘ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ7.Location = New System.Drawing.Point(873, 222)
        Me.txtヘ7.Name = "txtヘ7"
        Me.txtヘ7.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ7.TabIndex = 3
        Me.txtヘ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ3
        '
        Me.txtヘ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ3.Location = New System.Drawing.Point(544, 222)
        Me.txtヘ3.Name = "txtヘ3"
        Me.txtヘ3.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ3.TabIndex = 3
        Me.txtヘ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ10
        '
        Me.txtホ10.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ10.Location = New System.Drawing.Point(1119, 203)
        Me.txtホ10.Name = "txtホ10"
        Me.txtホ10.Size = New System.Drawing.Size(77, 12)
        Me.txtホ10.TabIndex = 3
        Me.txtホ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ1
        '
        Me.txtホ1.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ1.Location = New System.Drawing.Point(381, 203)
        Me.txtホ1.Name = "txtホ1"
        Me.txtホ1.Size = New System.Drawing.Size(77, 12)
        Me.txtホ1.TabIndex = 3
        Me.txtホ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ9
        '
        Me.txtホ9.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ9.Location = New System.Drawing.Point(1038, 203)
        Me.txtホ9.Name = "txtホ9"
        Me.txtホ9.Size = New System.Drawing.Size(77, 12)
        Me.txtホ9.TabIndex = 3
        Me.txtホ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ2
        '
        Me.txtホ2.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ2.Location = New System.Drawing.Point(463, 203)
        Me.txtホ2.Name = "txtホ2"
        Me.txtホ2.Size = New System.Drawing.Size(77, 12)
        Me.txtホ2.TabIndex = 3
        Me.txtホ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ8
        '
        Me.txtホ8.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ8.Location = New System.Drawing.Point(955, 203)
        Me.txtホ8.Name = "txtホ8"
        Me.txtホ8.Size = New System.Drawing.Size(77, 12)
        Me.txtホ8.TabIndex = 3
        Me.txtホ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ3
        '
        Me.txtホ3.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ3.Location = New System.Drawing.Point(544, 203)
        Me.txtホ3.Name = "txtホ3"
        Me.txtホ3.Size = New System.Drawing.Size(77, 12)
        Me.txtホ3.TabIndex = 3
        Me.txtホ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ7
        '
        Me.txtホ7.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ7.Location = New System.Drawing.Point(873, 203)
        Me.txtホ7.Name = "txtホ7"
        Me.txtホ7.Size = New System.Drawing.Size(77, 12)
        Me.txtホ7.TabIndex = 3
        Me.txtホ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ4
        '
        Me.txtホ4.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ4.Location = New System.Drawing.Point(626, 203)
        Me.txtホ4.Name = "txtホ4"
        Me.txtホ4.Size = New System.Drawing.Size(77, 12)
        Me.txtホ4.TabIndex = 3
        Me.txtホ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ6
        '
        Me.txtホ6.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ6.Location = New System.Drawing.Point(791, 202)
        Me.txtホ6.Name = "txtホ6"
        Me.txtホ6.Size = New System.Drawing.Size(77, 12)
        Me.txtホ6.TabIndex = 3
        Me.txtホ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ5
        '
        Me.txtホ5.BackColor = System.Drawing.SystemColors.Info
        Me.txtホ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ5.Location = New System.Drawing.Point(709, 203)
        Me.txtホ5.Name = "txtホ5"
        Me.txtホ5.Size = New System.Drawing.Size(77, 12)
        Me.txtホ5.TabIndex = 3
        Me.txtホ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ10
        '
        Me.txtニ10.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ10.Location = New System.Drawing.Point(1119, 181)
        Me.txtニ10.Name = "txtニ10"
        Me.txtニ10.Size = New System.Drawing.Size(77, 12)
        Me.txtニ10.TabIndex = 3
        Me.txtニ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ1
        '
        Me.txtニ1.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ1.Location = New System.Drawing.Point(381, 181)
        Me.txtニ1.Name = "txtニ1"
        Me.txtニ1.Size = New System.Drawing.Size(77, 12)
        Me.txtニ1.TabIndex = 3
        Me.txtニ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ2
        '
        Me.txtニ2.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ2.Location = New System.Drawing.Point(463, 181)
        Me.txtニ2.Name = "txtニ2"
        Me.txtニ2.Size = New System.Drawing.Size(77, 12)
        Me.txtニ2.TabIndex = 3
        Me.txtニ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ3
        '
        Me.txtニ3.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ3.Location = New System.Drawing.Point(544, 181)
        Me.txtニ3.Name = "txtニ3"
        Me.txtニ3.Size = New System.Drawing.Size(77, 12)
        Me.txtニ3.TabIndex = 3
        Me.txtニ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ4
        '
        Me.txtニ4.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ4.Location = New System.Drawing.Point(626, 181)
        Me.txtニ4.Name = "txtニ4"
        Me.txtニ4.Size = New System.Drawing.Size(77, 12)
        Me.txtニ4.TabIndex = 3
        Me.txtニ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ5
        '
        Me.txtニ5.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ5.Location = New System.Drawing.Point(709, 181)
        Me.txtニ5.Name = "txtニ5"
        Me.txtニ5.Size = New System.Drawing.Size(77, 12)
        Me.txtニ5.TabIndex = 3
        Me.txtニ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ6
        '
        Me.txtニ6.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ6.Location = New System.Drawing.Point(791, 180)
        Me.txtニ6.Name = "txtニ6"
        Me.txtニ6.Size = New System.Drawing.Size(77, 12)
        Me.txtニ6.TabIndex = 3
        Me.txtニ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ7
        '
        Me.txtニ7.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ7.Location = New System.Drawing.Point(873, 181)
        Me.txtニ7.Name = "txtニ7"
        Me.txtニ7.Size = New System.Drawing.Size(77, 12)
        Me.txtニ7.TabIndex = 3
        Me.txtニ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ8
        '
        Me.txtニ8.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ8.Location = New System.Drawing.Point(955, 181)
        Me.txtニ8.Name = "txtニ8"
        Me.txtニ8.Size = New System.Drawing.Size(77, 12)
        Me.txtニ8.TabIndex = 3
        Me.txtニ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ9
        '
        Me.txtニ9.BackColor = System.Drawing.SystemColors.Info
        Me.txtニ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ9.Location = New System.Drawing.Point(1036, 181)
        Me.txtニ9.Name = "txtニ9"
        Me.txtニ9.Size = New System.Drawing.Size(77, 12)
        Me.txtニ9.TabIndex = 3
        Me.txtニ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ10
        '
        Me.txtハ10.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ10.Location = New System.Drawing.Point(1119, 159)
        Me.txtハ10.Name = "txtハ10"
        Me.txtハ10.Size = New System.Drawing.Size(77, 12)
        Me.txtハ10.TabIndex = 3
        Me.txtハ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ1
        '
        Me.txtハ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ1.Location = New System.Drawing.Point(381, 159)
        Me.txtハ1.Name = "txtハ1"
        Me.txtハ1.Size = New System.Drawing.Size(77, 12)
        Me.txtハ1.TabIndex = 3
        Me.txtハ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ3
        '
        Me.txtハ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ3.Location = New System.Drawing.Point(544, 159)
        Me.txtハ3.Name = "txtハ3"
        Me.txtハ3.Size = New System.Drawing.Size(77, 12)
        Me.txtハ3.TabIndex = 3
        Me.txtハ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ5
        '
        Me.txtハ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ5.Location = New System.Drawing.Point(709, 159)
        Me.txtハ5.Name = "txtハ5"
        Me.txtハ5.Size = New System.Drawing.Size(77, 12)
        Me.txtハ5.TabIndex = 3
        Me.txtハ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ7
        '
        Me.txtハ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ7.Location = New System.Drawing.Point(873, 159)
        Me.txtハ7.Name = "txtハ7"
        Me.txtハ7.Size = New System.Drawing.Size(77, 12)
        Me.txtハ7.TabIndex = 3
        Me.txtハ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ9
        '
        Me.txtハ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ9.Location = New System.Drawing.Point(1036, 159)
        Me.txtハ9.Name = "txtハ9"
        Me.txtハ9.Size = New System.Drawing.Size(77, 12)
        Me.txtハ9.TabIndex = 3
        Me.txtハ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ8
        '
        Me.txtハ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ8.Location = New System.Drawing.Point(955, 159)
        Me.txtハ8.Name = "txtハ8"
        Me.txtハ8.Size = New System.Drawing.Size(77, 12)
        Me.txtハ8.TabIndex = 3
        Me.txtハ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ6
        '
        Me.txtハ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ6.Location = New System.Drawing.Point(791, 158)
        Me.txtハ6.Name = "txtハ6"
        Me.txtハ6.Size = New System.Drawing.Size(77, 12)
        Me.txtハ6.TabIndex = 3
        Me.txtハ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ4
        '
        Me.txtハ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ4.Location = New System.Drawing.Point(626, 159)
        Me.txtハ4.Name = "txtハ4"
        Me.txtハ4.Size = New System.Drawing.Size(77, 12)
        Me.txtハ4.TabIndex = 3
        Me.txtハ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ2
        '
        Me.txtハ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ2.Location = New System.Drawing.Point(463, 159)
        Me.txtハ2.Name = "txtハ2"
        Me.txtハ2.Size = New System.Drawing.Size(77, 12)
        Me.txtハ2.TabIndex = 3
        Me.txtハ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ10
        '
        Me.txtロ10.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ10.Location = New System.Drawing.Point(1119, 139)
        Me.txtロ10.Name = "txtロ10"
        Me.txtロ10.Size = New System.Drawing.Size(77, 12)
        Me.txtロ10.TabIndex = 3
        Me.txtロ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ1
        '
        Me.txtロ1.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ1.Location = New System.Drawing.Point(381, 139)
        Me.txtロ1.Name = "txtロ1"
        Me.txtロ1.Size = New System.Drawing.Size(77, 12)
        Me.txtロ1.TabIndex = 3
        Me.txtロ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ5
        '
        Me.txtロ5.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ5.Location = New System.Drawing.Point(709, 139)
        Me.txtロ5.Name = "txtロ5"
        Me.txtロ5.Size = New System.Drawing.Size(77, 12)
        Me.txtロ5.TabIndex = 3
        Me.txtロ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ9
        '
        Me.txtロ9.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ9.Location = New System.Drawing.Point(1036, 139)
        Me.txtロ9.Name = "txtロ9"
        Me.txtロ9.Size = New System.Drawing.Size(77, 12)
        Me.txtロ9.TabIndex = 3
        Me.txtロ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ6
        '
        Me.txtロ6.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ6.Location = New System.Drawing.Point(791, 138)
        Me.txtロ6.Name = "txtロ6"
        Me.txtロ6.Size = New System.Drawing.Size(77, 12)
        Me.txtロ6.TabIndex = 3
        Me.txtロ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ2
        '
        Me.txtロ2.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ2.Location = New System.Drawing.Point(463, 139)
        Me.txtロ2.Name = "txtロ2"
        Me.txtロ2.Size = New System.Drawing.Size(77, 12)
        Me.txtロ2.TabIndex = 3
        Me.txtロ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ4
        '
        Me.txtロ4.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ4.Location = New System.Drawing.Point(626, 139)
        Me.txtロ4.Name = "txtロ4"
        Me.txtロ4.Size = New System.Drawing.Size(77, 12)
        Me.txtロ4.TabIndex = 3
        Me.txtロ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ8
        '
        Me.txtロ8.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ8.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
