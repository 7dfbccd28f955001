Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txt所得社会保険合計6
        '
        Me.txt所得社会保険合計6.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計6.TabIndex = 3
        Me.txt所得社会保険合計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計7
        '
        Me.txt所得社会保険合計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計7.Location = New System.Drawing.Point(1162, 585)
        Me.txt所得社会保険合計7.Name = "txt所得社会保険合計7"
        Me.txt所得社会保険合計7.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計7.TabIndex = 3
        Me.txt所得社会保険合計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計9
        '
        Me.txt所得所得税合計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計9.Location = New System.Drawing.Point(1513, 585)
        Me.txt所得所得税合計9.Name = "txt所得所得税合計9"
        Me.txt所得所得税合計9.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計9.TabIndex = 3
        Me.txt所得所得税合計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計8
        '
        Me.txt所得所得税合計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計8.Location = New System.Drawing.Point(1361, 585)
        Me.txt所得所得税合計8.Name = "txt所得所得税合計8"
        Me.txt所得所得税合計8.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計8.TabIndex = 3
        Me.txt所得所得税合計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計6
        '
        Me.txt所得所得税合計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計6.Location = New System.Drawing.Point(1063, 585)
        Me.txt所得所得税合計6.Name = "txt所得所得税合計6"
        Me.txt所得所得税合計6.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計6.TabIndex = 3
        Me.txt所得所得税合計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計4
        '
        Me.txt所得合計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計4.Location = New System.Drawing.Point(662, 586)
        Me.txt所得合計4.Name = "txt所得合計4"
        Me.txt所得合計4.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計4.TabIndex = 3
        Me.txt所得合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計2
        '
        Me.txt所得社会保険合計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計2.Location = New System.Drawing.Point(413, 586)
        Me.txt所得社会保険合計2.Name = "txt所得社会保険合計2"
        Me.txt所得社会保険合計2.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計2.TabIndex = 3
        Me.txt所得社会保険合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計2
        '
        Me.txt所得合計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計2.Location = New System.Drawing.Point(361, 586)
        Me.txt所得合計2.Name = "txt所得合計2"
        Me.txt所得合計2.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計2.TabIndex = 3
        Me.txt所得合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計6
        '
        Me.txt所得合計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計6.Location = New System.Drawing.Point(962, 586)
        Me.txt所得合計6.Name = "txt所得合計6"
        Me.txt所得合計6.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計6.TabIndex = 3
        Me.txt所得合計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計7
        '
        Me.txt所得合計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計7.Location = New System.Drawing.Point(1113, 585)
        Me.txt所得合計7.Name = "txt所得合計7"
        Me.txt所得合計7.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計7.TabIndex = 3
        Me.txt所得合計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計9
        '
        Me.txt所得社会保険合計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計9.Location = New System.Drawing.Point(1462, 585)
        Me.txt所得社会保険合計9.Name = "txt所得社会保険合計9"
        Me.txt所得社会保険合計9.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計9.TabIndex = 3
        Me.txt所得社会保険合計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計1
        '
        Me.txt賞与小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計1.Location = New System.Drawing.Point(211, 565)
        Me.txt賞与小計1.Name = "txt賞与小計1"
        Me.txt賞与小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計1.TabIndex = 3
        Me.txt賞与小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計1
        '
        Me.txt賞与所得税小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計1.Location = New System.Drawing.Point(312, 565)
        Me.txt賞与所得税小計1.Name = "txt賞与所得税小計1"
        Me.txt賞与所得税小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計1.TabIndex = 3
        Me.txt賞与所得税小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計5
        '
        Me.txt賞与小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計5.Location = New System.Drawing.Point(812, 565)
        Me.txt賞与小計5.Name = "txt賞与小計5"
        Me.txt賞与小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計5.TabIndex = 3
        Me.txt賞与小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計10
        '
        Me.txt賞与社会保険小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計10.Location = New System.Drawing.Point(1613, 564)
        Me.txt賞与社会保険小計10.Name = "txt賞与社会保険小計10"
        Me.txt賞与社会保険小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計10.TabIndex = 3
        Me.txt賞与社会保険小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計5
        '
        Me.txt賞与社会保険小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計5.Location = New System.Drawing.Point(861, 565)
        Me.txt賞与社会保険小計5.Name = "txt賞与社会保険小計5"
        Me.txt賞与社会保険小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計5.TabIndex = 3
        Me.txt賞与社会保険小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計1
        '
        Me.txt賞与社会保険小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計1.Location = New System.Drawing.Point(261, 565)
        Me.txt賞与社会保険小計1.Name = "txt賞与社会保険小計1"
        Me.txt賞与社会保険小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計1.TabIndex = 3
        Me.txt賞与社会保険小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計9
        '
        Me.txt賞与小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計9.Location = New System.Drawing.Point(1412, 564)
        Me.txt賞与小計9.Name = "txt賞与小計9"
        Me.txt賞与小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計9.TabIndex = 3
        Me.txt賞与小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計10
        '
        Me.txt賞与小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計10.Location = New System.Drawing.Point(1563, 564)
        Me.txt賞与小計10.Name = "txt賞与小計10"
        Me.txt賞与小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計10.TabIndex = 3
        Me.txt賞与小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計5
        '
        Me.txt賞与所得税小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計5.Location = New System.Drawing.Point(912, 565)
        Me.txt賞与所得税小計5.Name = "txt賞与所得税小計5"
        Me.txt賞与所得税小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計5.TabIndex = 3
        Me.txt賞与所得税小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計2
        '
        Me.txt賞与所得税小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計2.Location = New System.Drawing.Point(463, 564)
        Me.txt賞与所得税小計2.Name = "txt賞与所得税小計2"
        Me.txt賞与所得税小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計2.TabIndex = 3
        Me.txt賞与所得税小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計6
        '
        Me.txt賞与社会保険小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計6.Location = New System.Drawing.Point(1013, 565)
        Me.txt賞与社会保険小計6.Name = "txt賞与社会保険小計6"
        Me.txt賞与社会保険小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計6.TabIndex = 3
        Me.txt賞与社会保険小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計9
        '
        Me.txt賞与所得税小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計9.Location = New System.Drawing.Point(1513, 564)
        Me.txt賞与所得税小計9.Name = "txt賞与所得税小計9"
        Me.txt賞与所得税小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計9.TabIndex = 3
        Me.txt賞与所得税小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計6
        '
        Me.txt賞与所得税小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計6.Location = New System.Drawing.Point(1063, 564)
        Me.txt賞与所得税小計6.Name = "txt賞与所得税小計6"
        Me.txt賞与所得税小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計6.TabIndex = 3
        Me.txt賞与所得税小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計2
        '
        Me.txt賞与社会保険小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計2.Location = New System.Drawing.Point(413, 565)
        Me.txt賞与社会保険小計2.Name = "txt賞与社会保険小計2"
        Me.txt賞与社会保険小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計2.TabIndex = 3
        Me.txt賞与社会保険小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計6
        '
        Me.txt賞与小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計6.Location = New System.Drawing.Point(962, 565)
        Me.txt賞与小計6.Name = "txt賞与小計6"
        Me.txt賞与小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計6.TabIndex = 3
        Me.txt賞与小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計9
        '
        Me.txt賞与社会保険小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計9.Location = New System.Drawing.Point(1462, 564)
        Me.txt賞与社会保険小計9.Name = "txt賞与社会保険小計9"
        Me.txt賞与社会保険小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計9.TabIndex = 3
        Me.txt賞与社会保険小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計7
        '
        Me.txt賞与小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計7.Location = New System.Drawing.Point(1113, 564)
        Me.txt賞与小計7.Name = "txt賞与小計7"
        Me.txt賞与小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計7.TabIndex = 3
        Me.txt賞与小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計2
        '
        Me.txt賞与小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計2.Location = New System.Drawing.Point(361, 565)
        Me.txt賞与小計2.Name = "txt賞与小計2"
        Me.txt賞与小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計2.TabIndex = 3
        Me.txt賞与小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計4
        '
        Me.txt賞与小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計4.Location = New System.Drawing.Point(662, 565)
        Me.txt賞与小計4.Name = "txt賞与小計4"
        Me.txt賞与小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計4.TabIndex = 3
        Me.txt賞与小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計8
        '
        Me.txt賞与所得税小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計8.Location = New System.Drawing.Point(1361, 564)
        Me.txt賞与所得税小計8.Name = "txt賞与所得税小計8"
        Me.txt賞与所得税小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計8.TabIndex = 3
        Me.txt賞与所得税小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計7
        '
        Me.txt賞与社会保険小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計7.Location = New System.Drawing.Point(1162, 564)
        Me.txt賞与社会保険小計7.Name = "txt賞与社会保険小計7"
        Me.txt賞与社会保険小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計7.TabIndex = 3
        Me.txt賞与社会保険小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計3
        '
        Me.txt賞与小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計3.Location = New System.Drawing.Point(512, 565)
        Me.txt賞与小計3.Name = "txt賞与小計3"
        Me.txt賞与小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計3.TabIndex = 3
        Me.txt賞与小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計4
        '
        Me.txt賞与社会保険小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計4.Location = New System.Drawing.Point(713, 565)
        Me.txt賞与社会保険小計4.Name = "txt賞与社会保険小計4"
        Me.txt賞与社会保険小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計4.TabIndex = 3
        Me.txt賞与社会保険小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計8
        '
        Me.txt賞与社会保険小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計8.Location = New System.Drawing.Point(1312, 564)
        Me.txt賞与社会保険小計8.Name = "txt賞与社会保険小計8"
        Me.txt賞与社会保険小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計8.TabIndex = 3
        Me.txt賞与社会保険小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計7
        '
        Me.txt賞与所得税小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計7.Location = New System.Drawing.Point(1211, 564)
        Me.txt賞与所得税小計7.Name = "txt賞与所得税小計7"
        Me.txt賞与所得税小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計7.TabIndex = 3
        Me.txt賞与所得税小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険小計3
        '
        Me.txt賞与社会保険小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険小計3.Location = New System.Drawing.Point(563, 565)
        Me.txt賞与社会保険小計3.Name = "txt賞与社会保険小計3"
        Me.txt賞与社会保険小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険小計3.TabIndex = 3
        Me.txt賞与社会保険小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計4
        '
        Me.txt賞与所得税小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計4.Location = New System.Drawing.Point(763, 564)
        Me.txt賞与所得税小計4.Name = "txt賞与所得税小計4"
        Me.txt賞与所得税小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計4.TabIndex = 3
        Me.txt賞与所得税小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与小計8
        '
        Me.txt賞与小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与小計8.Location = New System.Drawing.Point(1262, 564)
        Me.txt賞与小計8.Name = "txt賞与小計8"
        Me.txt賞与小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与小計8.TabIndex = 3
        Me.txt賞与小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計10
        '
        Me.txt賞与所得税小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計10.Location = New System.Drawing.Point(1662, 564)
        Me.txt賞与所得税小計10.Name = "txt賞与所得税小計10"
        Me.txt賞与所得税小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計10.TabIndex = 3
        Me.txt賞与所得税小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税小計3
        '
        Me.txt賞与所得税小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税小計3.Location = New System.Drawing.Point(613, 564)
        Me.txt賞与所得税小計3.Name = "txt賞与所得税小計3"
        Me.txt賞与所得税小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税小計3.TabIndex = 3
        Me.txt賞与所得税小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月1
        '
        Me.txt賞与D月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月1.Location = New System.Drawing.Point(211, 544)
        Me.txt賞与D月1.Name = "txt賞与D月1"
        Me.txt賞与D月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月1.TabIndex = 3
        Me.txt賞与D月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月1
        '
        Me.txt賞与所得税D月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月1.Location = New System.Drawing.Point(312, 544)
        Me.txt賞与所得税D月1.Name = "txt賞与所得税D月1"
        Me.txt賞与所得税D月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月1.TabIndex = 3
        Me.txt賞与所得税D月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月10
        '
        Me.txt賞与社会保険D月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月10.Location = New System.Drawing.Point(1613, 543)
        Me.txt賞与社会保険D月10.Name = "txt賞与社会保険D月10"
        Me.txt賞与社会保険D月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月10.TabIndex = 3
        Me.txt賞与社会保険D月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月1
        '
        Me.txt賞与社会保険D月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月1.Location = New System.Drawing.Point(261, 544)
        Me.txt賞与社会保険D月1.Name = "txt賞与社会保険D月1"
        Me.txt賞与社会保険D月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月1.TabIndex = 3
        Me.txt賞与社会保険D月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月10
        '
        Me.txt賞与D月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月10.Location = New System.Drawing.Point(1563, 543)
        Me.txt賞与D月10.Name = "txt賞与D月10"
        Me.txt賞与D月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月10.TabIndex = 3
        Me.txt賞与D月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月2
        '
        Me.txt賞与所得税D月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月2.Location = New System.Drawing.Point(463, 543)
        Me.txt賞与所得税D月2.Name = "txt賞与所得税D月2"
        Me.txt賞与所得税D月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月2.TabIndex = 3
        Me.txt賞与所得税D月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月9
        '
        Me.txt賞与所得税D月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月9.Location = New System.Drawing.Point(1513, 543)
        Me.txt賞与所得税D月9.Name = "txt賞与所得税D月9"
        Me.txt賞与所得税D月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月9.TabIndex = 3
        Me.txt賞与所得税D月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月2
        '
        Me.txt賞与社会保険D月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月2.Location = New System.Drawing.Point(413, 544)
        Me.txt賞与社会保険D月2.Name = "txt賞与社会保険D月2"
        Me.txt賞与社会保険D月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月2.TabIndex = 3
        Me.txt賞与社会保険D月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月9
        '
        Me.txt賞与社会保険D月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月9.Location = New System.Drawing.Point(1462, 543)
        Me.txt賞与社会保険D月9.Name = "txt賞与社会保険D月9"
        Me.txt賞与社会保険D月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月9.TabIndex = 3
        Me.txt賞与社会保険D月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月2
        '
        Me.txt賞与D月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月2.Location = New System.Drawing.Point(361, 544)
        Me.txt賞与D月2.Name = "txt賞与D月2"
        Me.txt賞与D月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月2.TabIndex = 3
        Me.txt賞与D月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月8
        '
        Me.txt賞与所得税D月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月8.Location = New System.Drawing.Point(1361, 543)
        Me.txt賞与所得税D月8.Name = "txt賞与所得税D月8"
        Me.txt賞与所得税D月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月8.TabIndex = 3
        Me.txt賞与所得税D月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月3
        '
        Me.txt賞与D月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月3.Location = New System.Drawing.Point(512, 544)
        Me.txt賞与D月3.Name = "txt賞与D月3"
        Me.txt賞与D月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月3.TabIndex = 3
        Me.txt賞与D月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月8
        '
        Me.txt賞与社会保険D月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月8.Location = New System.Drawing.Point(1312, 543)
        Me.txt賞与社会保険D月8.Name = "txt賞与社会保険D月8"
        Me.txt賞与社会保険D月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月8.TabIndex = 3
        Me.txt賞与社会保険D月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月3
        '
        Me.txt賞与社会保険D月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月3.Location = New System.Drawing.Point(563, 544)
        Me.txt賞与社会保険D月3.Name = "txt賞与社会保険D月3"
        Me.txt賞与社会保険D月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月3.TabIndex = 3
        Me.txt賞与社会保険D月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月8
        '
        Me.txt賞与D月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月8.Location = New System.Drawing.Point(1262, 543)
        Me.txt賞与D月8.Name = "txt賞与D月8"
        Me.txt賞与D月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月8.TabIndex = 3
        Me.txt賞与D月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月3
        '
        Me.txt賞与所得税D月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月3.Location = New System.Drawing.Point(613, 543)
        Me.txt賞与所得税D月3.Name = "txt賞与所得税D月3"
        Me.txt賞与所得税D月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月3.TabIndex = 3
        Me.txt賞与所得税D月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月10
        '
        Me.txt賞与所得税D月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月10.Location = New System.Drawing.Point(1662, 543)
        Me.txt賞与所得税D月10.Name = "txt賞与所得税D月10"
        Me.txt賞与所得税D月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月10.TabIndex = 3
        Me.txt賞与所得税D月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月4
        '
        Me.txt賞与所得税D月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月4.Location = New System.Drawing.Point(763, 543)
        Me.txt賞与所得税D月4.Name = "txt賞与所得税D月4"
        Me.txt賞与所得税D月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月4.TabIndex = 3
        Me.txt賞与所得税D月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月7
        '
        Me.txt賞与所得税D月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月7.Location = New System.Drawing.Point(1213, 543)
        Me.txt賞与所得税D月7.Name = "txt賞与所得税D月7"
        Me.txt賞与所得税D月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月7.TabIndex = 3
        Me.txt賞与所得税D月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月4
        '
        Me.txt賞与社会保険D月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月4.Location = New System.Drawing.Point(713, 544)
        Me.txt賞与社会保険D月4.Name = "txt賞与社会保険D月4"
        Me.txt賞与社会保険D月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月4.TabIndex = 3
        Me.txt賞与社会保険D月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月7
        '
        Me.txt賞与社会保険D月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月7.Location = New System.Drawing.Point(1162, 543)
        Me.txt賞与社会保険D月7.Name = "txt賞与社会保険D月7"
        Me.txt賞与社会保険D月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月7.TabIndex = 3
        Me.txt賞与社会保険D月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月4
        '
        Me.txt賞与D月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月4.Location = New System.Drawing.Point(662, 544)
        Me.txt賞与D月4.Name = "txt賞与D月4"
        Me.txt賞与D月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月4.TabIndex = 3
        Me.txt賞与D月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月7
        '
        Me.txt賞与D月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月7.Location = New System.Drawing.Point(1113, 543)
        Me.txt賞与D月7.Name = "txt賞与D月7"
        Me.txt賞与D月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月7.TabIndex = 3
        Me.txt賞与D月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月6
        '
        Me.txt賞与D月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月6.Location = New System.Drawing.Point(962, 544)
        Me.txt賞与D月6.Name = "txt賞与D月6"
        Me.txt賞与D月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月6.TabIndex = 3
        Me.txt賞与D月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月6
        '
        Me.txt賞与所得税D月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月6.Location = New System.Drawing.Point(1063, 543)
        Me.txt賞与所得税D月6.Name = "txt賞与所得税D月6"
        Me.txt賞与所得税D月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月6.TabIndex = 3
        Me.txt賞与所得税D月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月6
        '
        Me.txt賞与社会保険D月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月6.Location = New System.Drawing.Point(1013, 544)
        Me.txt賞与社会保険D月6.Name = "txt賞与社会保険D月6"
        Me.txt賞与社会保険D月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月6.TabIndex = 3
        Me.txt賞与社会保険D月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税D月5
        '
        Me.txt賞与所得税D月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税D月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税D月5.Location = New System.Drawing.Point(912, 544)
        Me.txt賞与所得税D月5.Name = "txt賞与所得税D月5"
        Me.txt賞与所得税D月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税D月5.TabIndex = 3
        Me.txt賞与所得税D月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月9
        '
        Me.txt賞与D月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月9.Location = New System.Drawing.Point(1412, 543)
        Me.txt賞与D月9.Name = "txt賞与D月9"
        Me.txt賞与D月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月9.TabIndex = 3
        Me.txt賞与D月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険D月5
        '
        Me.txt賞与社会保険D月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険D月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険D月5.Location = New System.Drawing.Point(861, 544)
        Me.txt賞与社会保険D月5.Name = "txt賞与社会保険D月5"
        Me.txt賞与社会保険D月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険D月5.TabIndex = 3
        Me.txt賞与社会保険D月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与D月5
        '
        Me.txt賞与D月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与D月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与D月5.Location = New System.Drawing.Point(812, 544)
        Me.txt賞与D月5.Name = "txt賞与D月5"
        Me.txt賞与D月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与D月5.TabIndex = 3
        Me.txt賞与D月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月1
        '
        Me.txt賞与C月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月1.Location = New System.Drawing.Point(211, 523)
        Me.txt賞与C月1.Name = "txt賞与C月1"
        Me.txt賞与C月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月1.TabIndex = 3
        Me.txt賞与C月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月1
        '
        Me.txt賞与所得税C月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月1.Location = New System.Drawing.Point(312, 523)
        Me.txt賞与所得税C月1.Name = "txt賞与所得税C月1"
        Me.txt賞与所得税C月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月1.TabIndex = 3
        Me.txt賞与所得税C月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月1
        '
        Me.txt賞与社会保険C月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月1.Location = New System.Drawing.Point(261, 523)
        Me.txt賞与社会保険C月1.Name = "txt賞与社会保険C月1"
        Me.txt賞与社会保険C月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月1.TabIndex = 3
        Me.txt賞与社会保険C月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月2
        '
        Me.txt賞与所得税C月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月2.Location = New System.Drawing.Point(463, 522)
        Me.txt賞与所得税C月2.Name = "txt賞与所得税C月2"
        Me.txt賞与所得税C月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月2.TabIndex = 3
        Me.txt賞与所得税C月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月2
        '
        Me.txt賞与社会保険C月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月2.Location = New System.Drawing.Point(413, 523)
        Me.txt賞与社会保険C月2.Name = "txt賞与社会保険C月2"
        Me.txt賞与社会保険C月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月2.TabIndex = 3
        Me.txt賞与社会保険C月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月2
        '
        Me.txt賞与C月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月2.Location = New System.Drawing.Point(361, 523)
        Me.txt賞与C月2.Name = "txt賞与C月2"
        Me.txt賞与C月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月2.TabIndex = 3
        Me.txt賞与C月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月3
        '
        Me.txt賞与C月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月3.Location = New System.Drawing.Point(512, 523)
        Me.txt賞与C月3.Name = "txt賞与C月3"
        Me.txt賞与C月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月3.TabIndex = 3
        Me.txt賞与C月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月3
        '
        Me.txt賞与社会保険C月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月3.Location = New System.Drawing.Point(563, 523)
        Me.txt賞与社会保険C月3.Name = "txt賞与社会保険C月3"
        Me.txt賞与社会保険C月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月3.TabIndex = 3
        Me.txt賞与社会保険C月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月3
        '
        Me.txt賞与所得税C月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月3.Location = New System.Drawing.Point(613, 522)
        Me.txt賞与所得税C月3.Name = "txt賞与所得税C月3"
        Me.txt賞与所得税C月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月3.TabIndex = 3
        Me.txt賞与所得税C月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月4
        '
        Me.txt賞与所得税C月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月4.Location = New System.Drawing.Point(763, 522)
        Me.txt賞与所得税C月4.Name = "txt賞与所得税C月4"
        Me.txt賞与所得税C月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月4.TabIndex = 3
        Me.txt賞与所得税C月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月4
        '
        Me.txt賞与社会保険C月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月4.Location = New System.Drawing.Point(713, 523)
        Me.txt賞与社会保険C月4.Name = "txt賞与社会保険C月4"
        Me.txt賞与社会保険C月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月4.TabIndex = 3
        Me.txt賞与社会保険C月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月4
        '
        Me.txt賞与C月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月4.Location = New System.Drawing.Point(662, 523)
        Me.txt賞与C月4.Name = "txt賞与C月4"
        Me.txt賞与C月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月4.TabIndex = 3
        Me.txt賞与C月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月6
        '
        Me.txt賞与C月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月6.Location = New System.Drawing.Point(962, 523)
        Me.txt賞与C月6.Name = "txt賞与C月6"
        Me.txt賞与C月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月6.TabIndex = 3
        Me.txt賞与C月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月6
        '
        Me.txt賞与社会保険C月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月6.Location = New System.Drawing.Point(1013, 523)
        Me.txt賞与社会保険C月6.Name = "txt賞与社会保険C月6"
        Me.txt賞与社会保険C月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月6.TabIndex = 3
        Me.txt賞与社会保険C月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月9
        '
        Me.txt賞与C月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月9.Location = New System.Drawing.Point(1412, 522)
        Me.txt賞与C月9.Name = "txt賞与C月9"
        Me.txt賞与C月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月9.TabIndex = 3
        Me.txt賞与C月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月5
        '
        Me.txt賞与C月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月5.Location = New System.Drawing.Point(812, 523)
        Me.txt賞与C月5.Name = "txt賞与C月5"
        Me.txt賞与C月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月5.TabIndex = 3
        Me.txt賞与C月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月5
        '
        Me.txt賞与社会保険C月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月5.Location = New System.Drawing.Point(861, 523)
        Me.txt賞与社会保険C月5.Name = "txt賞与社会保険C月5"
        Me.txt賞与社会保険C月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月5.TabIndex = 3
        Me.txt賞与社会保険C月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月5
        '
        Me.txt賞与所得税C月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月5.Location = New System.Drawing.Point(912, 523)
        Me.txt賞与所得税C月5.Name = "txt賞与所得税C月5"
        Me.txt賞与所得税C月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月5.TabIndex = 3
        Me.txt賞与所得税C月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月6
        '
        Me.txt賞与所得税C月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月6.Location = New System.Drawing.Point(1063, 522)
        Me.txt賞与所得税C月6.Name = "txt賞与所得税C月6"
        Me.txt賞与所得税C月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月6.TabIndex = 3
        Me.txt賞与所得税C月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月7
        '
        Me.txt賞与C月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月7.Location = New System.Drawing.Point(1113, 522)
        Me.txt賞与C月7.Name = "txt賞与C月7"
        Me.txt賞与C月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月7.TabIndex = 3
        Me.txt賞与C月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月7
        '
        Me.txt賞与社会保険C月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月7.Location = New System.Drawing.Point(1162, 522)
        Me.txt賞与社会保険C月7.Name = "txt賞与社会保険C月7"
        Me.txt賞与社会保険C月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月7.TabIndex = 3
        Me.txt賞与社会保険C月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月7
        '
        Me.txt賞与所得税C月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月7.Location = New System.Drawing.Point(1212, 522)
        Me.txt賞与所得税C月7.Name = "txt賞与所得税C月7"
        Me.txt賞与所得税C月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月7.TabIndex = 3
        Me.txt賞与所得税C月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月10
        '
        Me.txt賞与所得税C月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月10.Location = New System.Drawing.Point(1662, 522)
        Me.txt賞与所得税C月10.Name = "txt賞与所得税C月10"
        Me.txt賞与所得税C月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月10.TabIndex = 3
        Me.txt賞与所得税C月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月8
        '
        Me.txt賞与C月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月8.Location = New System.Drawing.Point(1262, 522)
        Me.txt賞与C月8.Name = "txt賞与C月8"
        Me.txt賞与C月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月8.TabIndex = 3
        Me.txt賞与C月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月8
        '
        Me.txt賞与社会保険C月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月8.Location = New System.Drawing.Point(1312, 522)
        Me.txt賞与社会保険C月8.Name = "txt賞与社会保険C月8"
        Me.txt賞与社会保険C月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月8.TabIndex = 3
        Me.txt賞与社会保険C月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月8
        '
        Me.txt賞与所得税C月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月8.Location = New System.Drawing.Point(1361, 522)
        Me.txt賞与所得税C月8.Name = "txt賞与所得税C月8"
        Me.txt賞与所得税C月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月8.TabIndex = 3
        Me.txt賞与所得税C月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月9
        '
        Me.txt賞与社会保険C月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月9.Location = New System.Drawing.Point(1462, 522)
        Me.txt賞与社会保険C月9.Name = "txt賞与社会保険C月9"
        Me.txt賞与社会保険C月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月9.TabIndex = 3
        Me.txt賞与社会保険C月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税C月9
        '
        Me.txt賞与所得税C月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税C月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税C月9.Location = New System.Drawing.Point(1513, 522)
        Me.txt賞与所得税C月9.Name = "txt賞与所得税C月9"
        Me.txt賞与所得税C月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税C月9.TabIndex = 3
        Me.txt賞与所得税C月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与C月10
        '
        Me.txt賞与C月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与C月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与C月10.Location = New System.Drawing.Point(1563, 522)
        Me.txt賞与C月10.Name = "txt賞与C月10"
        Me.txt賞与C月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与C月10.TabIndex = 3
        Me.txt賞与C月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険C月10
        '
        Me.txt賞与社会保険C月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険C月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険C月10.Location = New System.Drawing.Point(1613, 522)
        Me.txt賞与社会保険C月10.Name = "txt賞与社会保険C月10"
    End Sub
    
End Class
