Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txt差引支給額10
        '
        Me.txt差引支給額10.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額10.TabIndex = 26
        Me.txt差引支給額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額4
        '
        Me.txt差引支給額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額4.Location = New System.Drawing.Point(554, 548)
        Me.txt差引支給額4.Name = "txt差引支給額4"
        Me.txt差引支給額4.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額4.TabIndex = 26
        Me.txt差引支給額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額8
        '
        Me.txt差引支給額8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額8.Location = New System.Drawing.Point(872, 549)
        Me.txt差引支給額8.Name = "txt差引支給額8"
        Me.txt差引支給額8.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額8.TabIndex = 26
        Me.txt差引支給額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額合計
        '
        Me.txt差引支給額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額合計.Location = New System.Drawing.Point(1118, 548)
        Me.txt差引支給額合計.Name = "txt差引支給額合計"
        Me.txt差引支給額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額合計.TabIndex = 26
        Me.txt差引支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額6
        '
        Me.txt差引支給額6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額6.Location = New System.Drawing.Point(713, 548)
        Me.txt差引支給額6.Name = "txt差引支給額6"
        Me.txt差引支給額6.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額6.TabIndex = 26
        Me.txt差引支給額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額7
        '
        Me.txt差引支給額7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額7.Location = New System.Drawing.Point(793, 549)
        Me.txt差引支給額7.Name = "txt差引支給額7"
        Me.txt差引支給額7.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額7.TabIndex = 26
        Me.txt差引支給額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額2
        '
        Me.txt年末調整不足額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額2.Location = New System.Drawing.Point(394, 529)
        Me.txt年末調整不足額2.Name = "txt年末調整不足額2"
        Me.txt年末調整不足額2.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額2.TabIndex = 26
        Me.txt年末調整不足額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額3
        '
        Me.txt年末調整不足額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額3.Location = New System.Drawing.Point(473, 530)
        Me.txt年末調整不足額3.Name = "txt年末調整不足額3"
        Me.txt年末調整不足額3.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額3.TabIndex = 26
        Me.txt年末調整不足額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額5
        '
        Me.txt年末調整不足額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額5.Location = New System.Drawing.Point(634, 528)
        Me.txt年末調整不足額5.Name = "txt年末調整不足額5"
        Me.txt年末調整不足額5.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額5.TabIndex = 26
        Me.txt年末調整不足額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額4
        '
        Me.txt年末調整不足額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額4.Location = New System.Drawing.Point(554, 529)
        Me.txt年末調整不足額4.Name = "txt年末調整不足額4"
        Me.txt年末調整不足額4.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額4.TabIndex = 26
        Me.txt年末調整不足額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額合計
        '
        Me.txt年末調整不足額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額合計.Location = New System.Drawing.Point(1118, 529)
        Me.txt年末調整不足額合計.Name = "txt年末調整不足額合計"
        Me.txt年末調整不足額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額合計.TabIndex = 26
        Me.txt年末調整不足額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額7
        '
        Me.txt年末調整不足額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額7.Location = New System.Drawing.Point(793, 530)
        Me.txt年末調整不足額7.Name = "txt年末調整不足額7"
        Me.txt年末調整不足額7.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額7.TabIndex = 26
        Me.txt年末調整不足額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額6
        '
        Me.txt年末調整不足額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額6.Location = New System.Drawing.Point(713, 529)
        Me.txt年末調整不足額6.Name = "txt年末調整不足額6"
        Me.txt年末調整不足額6.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額6.TabIndex = 26
        Me.txt年末調整不足額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額8
        '
        Me.txt年末調整不足額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額8.Location = New System.Drawing.Point(872, 530)
        Me.txt年末調整不足額8.Name = "txt年末調整不足額8"
        Me.txt年末調整不足額8.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額8.TabIndex = 26
        Me.txt年末調整不足額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額10
        '
        Me.txt年末調整不足額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額10.Location = New System.Drawing.Point(1033, 528)
        Me.txt年末調整不足額10.Name = "txt年末調整不足額10"
        Me.txt年末調整不足額10.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額10.TabIndex = 26
        Me.txt年末調整不足額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額9
        '
        Me.txt年末調整不足額9.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額9.Location = New System.Drawing.Point(953, 529)
        Me.txt年末調整不足額9.Name = "txt年末調整不足額9"
        Me.txt年末調整不足額9.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額9.TabIndex = 26
        Me.txt年末調整不足額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付2
        '
        Me.txt税還付2.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付2.Location = New System.Drawing.Point(394, 511)
        Me.txt税還付2.Name = "txt税還付2"
        Me.txt税還付2.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付2.TabIndex = 26
        Me.txt税還付2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付3
        '
        Me.txt税還付3.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付3.Location = New System.Drawing.Point(473, 512)
        Me.txt税還付3.Name = "txt税還付3"
        Me.txt税還付3.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付3.TabIndex = 26
        Me.txt税還付3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付4
        '
        Me.txt税還付4.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付4.Location = New System.Drawing.Point(554, 511)
        Me.txt税還付4.Name = "txt税還付4"
        Me.txt税還付4.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付4.TabIndex = 26
        Me.txt税還付4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付7
        '
        Me.txt税還付7.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付7.Location = New System.Drawing.Point(793, 512)
        Me.txt税還付7.Name = "txt税還付7"
        Me.txt税還付7.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付7.TabIndex = 26
        Me.txt税還付7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付8
        '
        Me.txt税還付8.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付8.Location = New System.Drawing.Point(872, 512)
        Me.txt税還付8.Name = "txt税還付8"
        Me.txt税還付8.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付8.TabIndex = 26
        Me.txt税還付8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付9
        '
        Me.txt税還付9.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付9.Location = New System.Drawing.Point(953, 511)
        Me.txt税還付9.Name = "txt税還付9"
        Me.txt税還付9.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付9.TabIndex = 26
        Me.txt税還付9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付10
        '
        Me.txt税還付10.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付10.Location = New System.Drawing.Point(1033, 510)
        Me.txt税還付10.Name = "txt税還付10"
        Me.txt税還付10.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付10.TabIndex = 26
        Me.txt税還付10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付6
        '
        Me.txt税還付6.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付6.Location = New System.Drawing.Point(713, 511)
        Me.txt税還付6.Name = "txt税還付6"
        Me.txt税還付6.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付6.TabIndex = 26
        Me.txt税還付6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付合計
        '
        Me.txt税還付合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付合計.Location = New System.Drawing.Point(1118, 511)
        Me.txt税還付合計.Name = "txt税還付合計"
        Me.txt税還付合計.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付合計.TabIndex = 26
        Me.txt税還付合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付5
        '
        Me.txt税還付5.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付5.Location = New System.Drawing.Point(634, 510)
        Me.txt税還付5.Name = "txt税還付5"
        Me.txt税還付5.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付5.TabIndex = 26
        Me.txt税還付5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額2
        '
        Me.txt総控除額2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額2.Location = New System.Drawing.Point(394, 493)
        Me.txt総控除額2.Name = "txt総控除額2"
        Me.txt総控除額2.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額2.TabIndex = 26
        Me.txt総控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額3
        '
        Me.txt総控除額3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額3.Location = New System.Drawing.Point(473, 494)
        Me.txt総控除額3.Name = "txt総控除額3"
        Me.txt総控除額3.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額3.TabIndex = 26
        Me.txt総控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額7
        '
        Me.txt総控除額7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額7.Location = New System.Drawing.Point(793, 494)
        Me.txt総控除額7.Name = "txt総控除額7"
        Me.txt総控除額7.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額7.TabIndex = 26
        Me.txt総控除額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額9
        '
        Me.txt総控除額9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額9.Location = New System.Drawing.Point(953, 493)
        Me.txt総控除額9.Name = "txt総控除額9"
        Me.txt総控除額9.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額9.TabIndex = 26
        Me.txt総控除額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額6
        '
        Me.txt総控除額6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額6.Location = New System.Drawing.Point(713, 493)
        Me.txt総控除額6.Name = "txt総控除額6"
        Me.txt総控除額6.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額6.TabIndex = 26
        Me.txt総控除額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額5
        '
        Me.txt総控除額5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額5.Location = New System.Drawing.Point(634, 492)
        Me.txt総控除額5.Name = "txt総控除額5"
        Me.txt総控除額5.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額5.TabIndex = 26
        Me.txt総控除額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額合計
        '
        Me.txt総控除額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額合計.Location = New System.Drawing.Point(1118, 493)
        Me.txt総控除額合計.Name = "txt総控除額合計"
        Me.txt総控除額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額合計.TabIndex = 26
        Me.txt総控除額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額10
        '
        Me.txt総控除額10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額10.Location = New System.Drawing.Point(1033, 492)
        Me.txt総控除額10.Name = "txt総控除額10"
        Me.txt総控除額10.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額10.TabIndex = 26
        Me.txt総控除額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額8
        '
        Me.txt総控除額8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額8.Location = New System.Drawing.Point(872, 494)
        Me.txt総控除額8.Name = "txt総控除額8"
        Me.txt総控除額8.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額8.TabIndex = 26
        Me.txt総控除額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額4
        '
        Me.txt総控除額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額4.Location = New System.Drawing.Point(554, 493)
        Me.txt総控除額4.Name = "txt総控除額4"
        Me.txt総控除額4.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額4.TabIndex = 26
        Me.txt総控除額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計2
        '
        Me.txt税金等控除額の合計2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計2.Location = New System.Drawing.Point(394, 476)
        Me.txt税金等控除額の合計2.Name = "txt税金等控除額の合計2"
        Me.txt税金等控除額の合計2.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計2.TabIndex = 26
        Me.txt税金等控除額の合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計3
        '
        Me.txt税金等控除額の合計3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計3.Location = New System.Drawing.Point(473, 477)
        Me.txt税金等控除額の合計3.Name = "txt税金等控除額の合計3"
        Me.txt税金等控除額の合計3.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計3.TabIndex = 26
        Me.txt税金等控除額の合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計9
        '
        Me.txt税金等控除額の合計9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計9.Location = New System.Drawing.Point(953, 476)
        Me.txt税金等控除額の合計9.Name = "txt税金等控除額の合計9"
        Me.txt税金等控除額の合計9.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計9.TabIndex = 26
        Me.txt税金等控除額の合計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計5
        '
        Me.txt税金等控除額の合計5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計5.Location = New System.Drawing.Point(634, 475)
        Me.txt税金等控除額の合計5.Name = "txt税金等控除額の合計5"
        Me.txt税金等控除額の合計5.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計5.TabIndex = 26
        Me.txt税金等控除額の合計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計10
        '
        Me.txt税金等控除額の合計10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計10.Location = New System.Drawing.Point(1033, 475)
        Me.txt税金等控除額の合計10.Name = "txt税金等控除額の合計10"
        Me.txt税金等控除額の合計10.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計10.TabIndex = 26
        Me.txt税金等控除額の合計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計4
        '
        Me.txt税金等控除額の合計4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計4.Location = New System.Drawing.Point(554, 476)
        Me.txt税金等控除額の合計4.Name = "txt税金等控除額の合計4"
        Me.txt税金等控除額の合計4.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計4.TabIndex = 26
        Me.txt税金等控除額の合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計8
        '
        Me.txt税金等控除額の合計8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計8.Location = New System.Drawing.Point(872, 477)
        Me.txt税金等控除額の合計8.Name = "txt税金等控除額の合計8"
        Me.txt税金等控除額の合計8.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計8.TabIndex = 26
        Me.txt税金等控除額の合計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計の合計
        '
        Me.txt税金等控除額の合計の合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計の合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計の合計.Location = New System.Drawing.Point(1118, 476)
        Me.txt税金等控除額の合計の合計.Name = "txt税金等控除額の合計の合計"
        Me.txt税金等控除額の合計の合計.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計の合計.TabIndex = 26
        Me.txt税金等控除額の合計の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計6
        '
        Me.txt税金等控除額の合計6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計6.Location = New System.Drawing.Point(713, 476)
        Me.txt税金等控除額の合計6.Name = "txt税金等控除額の合計6"
        Me.txt税金等控除額の合計6.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計6.TabIndex = 26
        Me.txt税金等控除額の合計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計7
        '
        Me.txt税金等控除額の合計7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計7.Location = New System.Drawing.Point(793, 477)
        Me.txt税金等控除額の合計7.Name = "txt税金等控除額の合計7"
        Me.txt税金等控除額の合計7.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計7.TabIndex = 26
        Me.txt税金等控除額の合計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税2
        '
        Me.txt住民税2.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税2.Location = New System.Drawing.Point(394, 404)
        Me.txt住民税2.Name = "txt住民税2"
        Me.txt住民税2.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税2.TabIndex = 26
        Me.txt住民税2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税3
        '
        Me.txt住民税3.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税3.Location = New System.Drawing.Point(473, 405)
        Me.txt住民税3.Name = "txt住民税3"
        Me.txt住民税3.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税3.TabIndex = 26
        Me.txt住民税3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税4
        '
        Me.txt住民税4.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税4.Location = New System.Drawing.Point(554, 404)
        Me.txt住民税4.Name = "txt住民税4"
        Me.txt住民税4.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税4.TabIndex = 26
        Me.txt住民税4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税7
        '
        Me.txt住民税7.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税7.Location = New System.Drawing.Point(793, 405)
        Me.txt住民税7.Name = "txt住民税7"
        Me.txt住民税7.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税7.TabIndex = 26
        Me.txt住民税7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税8
        '
        Me.txt住民税8.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税8.Location = New System.Drawing.Point(872, 405)
        Me.txt住民税8.Name = "txt住民税8"
        Me.txt住民税8.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税8.TabIndex = 26
        Me.txt住民税8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税9
        '
        Me.txt住民税9.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税9.Location = New System.Drawing.Point(953, 404)
        Me.txt住民税9.Name = "txt住民税9"
        Me.txt住民税9.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税9.TabIndex = 26
        Me.txt住民税9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税10
        '
        Me.txt住民税10.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税10.Location = New System.Drawing.Point(1033, 403)
        Me.txt住民税10.Name = "txt住民税10"
        Me.txt住民税10.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税10.TabIndex = 26
        Me.txt住民税10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税6
        '
        Me.txt住民税6.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税6.Location = New System.Drawing.Point(713, 404)
        Me.txt住民税6.Name = "txt住民税6"
        Me.txt住民税6.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税6.TabIndex = 26
        Me.txt住民税6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税合計
        '
        Me.txt住民税合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税合計.Location = New System.Drawing.Point(1118, 404)
        Me.txt住民税合計.Name = "txt住民税合計"
        Me.txt住民税合計.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税合計.TabIndex = 26
        Me.txt住民税合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税5
        '
        Me.txt住民税5.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税5.Location = New System.Drawing.Point(634, 403)
        Me.txt住民税5.Name = "txt住民税5"
        Me.txt住民税5.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税5.TabIndex = 26
        Me.txt住民税5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税2
        '
        Me.txt源泉所得税2.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税2.Location = New System.Drawing.Point(394, 387)
        Me.txt源泉所得税2.Name = "txt源泉所得税2"
        Me.txt源泉所得税2.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税2.TabIndex = 26
        Me.txt源泉所得税2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税5
        '
        Me.txt源泉所得税5.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税5.Location = New System.Drawing.Point(634, 386)
        Me.txt源泉所得税5.Name = "txt源泉所得税5"
        Me.txt源泉所得税5.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税5.TabIndex = 26
        Me.txt源泉所得税5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税合計
        '
        Me.txt源泉所得税合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税合計.Location = New System.Drawing.Point(1118, 387)
        Me.txt源泉所得税合計.Name = "txt源泉所得税合計"
        Me.txt源泉所得税合計.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税合計.TabIndex = 26
        Me.txt源泉所得税合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税6
        '
        Me.txt源泉所得税6.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税6.Location = New System.Drawing.Point(713, 387)
        Me.txt源泉所得税6.Name = "txt源泉所得税6"
        Me.txt源泉所得税6.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税6.TabIndex = 26
        Me.txt源泉所得税6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税10
        '
        Me.txt源泉所得税10.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税10.Location = New System.Drawing.Point(1033, 386)
        Me.txt源泉所得税10.Name = "txt源泉所得税10"
        Me.txt源泉所得税10.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税10.TabIndex = 26
        Me.txt源泉所得税10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税9
        '
        Me.txt源泉所得税9.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税9.Location = New System.Drawing.Point(953, 387)
        Me.txt源泉所得税9.Name = "txt源泉所得税9"
        Me.txt源泉所得税9.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税9.TabIndex = 26
        Me.txt源泉所得税9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税8
        '
        Me.txt源泉所得税8.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税8.Location = New System.Drawing.Point(872, 388)
        Me.txt源泉所得税8.Name = "txt源泉所得税8"
        Me.txt源泉所得税8.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税8.TabIndex = 26
        Me.txt源泉所得税8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税7
        '
        Me.txt源泉所得税7.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税7.Location = New System.Drawing.Point(793, 388)
        Me.txt源泉所得税7.Name = "txt源泉所得税7"
        Me.txt源泉所得税7.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税7.TabIndex = 26
        Me.txt源泉所得税7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税4
        '
        Me.txt源泉所得税4.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税4.Location = New System.Drawing.Point(554, 387)
        Me.txt源泉所得税4.Name = "txt源泉所得税4"
        Me.txt源泉所得税4.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税4.TabIndex = 26
        Me.txt源泉所得税4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税3
        '
        Me.txt源泉所得税3.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税3.Location = New System.Drawing.Point(473, 388)
        Me.txt源泉所得税3.Name = "txt源泉所得税3"
        Me.txt源泉所得税3.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税3.TabIndex = 26
        Me.txt源泉所得税3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox202.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox202.Location = New System.Drawing.Point(394, 655)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(72, 12)
        Me.TextBox202.TabIndex = 26
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox201
        '
        Me.TextBox201.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox201.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox201.Location = New System.Drawing.Point(634, 654)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(72, 12)
        Me.TextBox201.TabIndex = 26
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox193
        '
        Me.TextBox193.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox193.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox193.Location = New System.Drawing.Point(713, 655)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(72, 12)
        Me.TextBox193.TabIndex = 26
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox200
        '
        Me.TextBox200.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox200.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox200.Location = New System.Drawing.Point(953, 655)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(72, 12)
        Me.TextBox200.TabIndex = 26
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox194
        '
        Me.TextBox194.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox194.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox194.Location = New System.Drawing.Point(793, 656)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(72, 12)
        Me.TextBox194.TabIndex = 26
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox199
        '
        Me.TextBox199.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox199.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox199.Location = New System.Drawing.Point(473, 656)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(72, 12)
        Me.TextBox199.TabIndex = 26
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox195
        '
        Me.TextBox195.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox195.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox195.Location = New System.Drawing.Point(554, 655)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(72, 12)
        Me.TextBox195.TabIndex = 26
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox198
        '
        Me.TextBox198.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox198.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox198.Location = New System.Drawing.Point(872, 656)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(72, 12)
        Me.TextBox198.TabIndex = 26
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox196
        '
        Me.TextBox196.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox196.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox196.Location = New System.Drawing.Point(1033, 654)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(72, 12)
        Me.TextBox196.TabIndex = 26
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox197
        '
        Me.TextBox197.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox197.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox197.Location = New System.Drawing.Point(1118, 655)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(72, 12)
        Me.TextBox197.TabIndex = 26
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額2
        '
        Me.txt課税対象額2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額2.Location = New System.Drawing.Point(394, 369)
        Me.txt課税対象額2.Name = "txt課税対象額2"
        Me.txt課税対象額2.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額2.TabIndex = 26
        Me.txt課税対象額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額5
        '
        Me.txt課税対象額5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額5.Location = New System.Drawing.Point(634, 367)
        Me.txt課税対象額5.Name = "txt課税対象額5"
        Me.txt課税対象額5.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額5.TabIndex = 26
        Me.txt課税対象額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額9
        '
        Me.txt課税対象額9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額9.Location = New System.Drawing.Point(953, 368)
        Me.txt課税対象額9.Name = "txt課税対象額9"
        Me.txt課税対象額9.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額9.TabIndex = 26
        Me.txt課税対象額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額3
        '
        Me.txt課税対象額3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額3.Location = New System.Drawing.Point(473, 369)
        Me.txt課税対象額3.Name = "txt課税対象額3"
        Me.txt課税対象額3.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額3.TabIndex = 26
        Me.txt課税対象額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額8
        '
        Me.txt課税対象額8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額8.Location = New System.Drawing.Point(872, 369)
        Me.txt課税対象額8.Name = "txt課税対象額8"
        Me.txt課税対象額8.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額8.TabIndex = 26
        Me.txt課税対象額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額合計
        '
        Me.txt課税対象額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額合計.Location = New System.Drawing.Point(1118, 368)
        Me.txt課税対象額合計.Name = "txt課税対象額合計"
        Me.txt課税対象額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額合計.TabIndex = 26
        Me.txt課税対象額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額10
        '
        Me.txt課税対象額10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額10.Location = New System.Drawing.Point(1033, 367)
        Me.txt課税対象額10.Name = "txt課税対象額10"
        Me.txt課税対象額10.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額10.TabIndex = 26
        Me.txt課税対象額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額4
        '
        Me.txt課税対象額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額4.Location = New System.Drawing.Point(554, 368)
        Me.txt課税対象額4.Name = "txt課税対象額4"
        Me.txt課税対象額4.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額4.TabIndex = 26
        Me.txt課税対象額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額7
        '
        Me.txt課税対象額7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額7.Location = New System.Drawing.Point(793, 369)
        Me.txt課税対象額7.Name = "txt課税対象額7"
        Me.txt課税対象額7.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額7.TabIndex = 26
        Me.txt課税対象額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額6
        '
        Me.txt課税対象額6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額6.Location = New System.Drawing.Point(713, 368)
        Me.txt課税対象額6.Name = "txt課税対象額6"
        Me.txt課税対象額6.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額6.TabIndex = 26
        Me.txt課税対象額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計2
        '
        Me.txt社会保険料控除額の合計2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計2.Location = New System.Drawing.Point(394, 350)
        Me.txt社会保険料控除額の合計2.Name = "txt社会保険料控除額の合計2"
        Me.txt社会保険料控除額の合計2.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計2.TabIndex = 26
        Me.txt社会保険料控除額の合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計5
        '
        Me.txt社会保険料控除額の合計5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計5.Location = New System.Drawing.Point(634, 350)
        Me.txt社会保険料控除額の合計5.Name = "txt社会保険料控除額の合計5"
        Me.txt社会保険料控除額の合計5.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計5.TabIndex = 26
        Me.txt社会保険料控除額の合計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計3
        '
        Me.txt社会保険料控除額の合計3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計3.Location = New System.Drawing.Point(473, 350)
        Me.txt社会保険料控除額の合計3.Name = "txt社会保険料控除額の合計3"
        Me.txt社会保険料控除額の合計3.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計3.TabIndex = 26
        Me.txt社会保険料控除額の合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計の合計
        '
        Me.txt社会保険料控除額の合計の合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計の合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計の合計.Location = New System.Drawing.Point(1118, 350)
        Me.txt社会保険料控除額の合計の合計.Name = "txt社会保険料控除額の合計の合計"
        Me.txt社会保険料控除額の合計の合計.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計の合計.TabIndex = 26
        Me.txt社会保険料控除額の合計の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計4
        '
        Me.txt社会保険料控除額の合計4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計4.Location = New System.Drawing.Point(554, 351)
        Me.txt社会保険料控除額の合計4.Name = "txt社会保険料控除額の合計4"
        Me.txt社会保険料控除額の合計4.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計4.TabIndex = 26
        Me.txt社会保険料控除額の合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計6
        '
        Me.txt社会保険料控除額の合計6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計6.Location = New System.Drawing.Point(713, 350)
        Me.txt社会保険料控除額の合計6.Name = "txt社会保険料控除額の合計6"
        Me.txt社会保険料控除額の合計6.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計6.TabIndex = 26
        Me.txt社会保険料控除額の合計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計7
        '
        Me.txt社会保険料控除額の合計7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計7.Location = New System.Drawing.Point(793, 350)
        Me.txt社会保険料控除額の合計7.Name = "txt社会保険料控除額の合計7"
        Me.txt社会保険料控除額の合計7.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計7.TabIndex = 26
        Me.txt社会保険料控除額の合計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計10
        '
        Me.txt社会保険料控除額の合計10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計10.Location = New System.Drawing.Point(1033, 350)
        Me.txt社会保険料控除額の合計10.Name = "txt社会保険料控除額の合計10"
        Me.txt社会保険料控除額の合計10.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計10.TabIndex = 26
        Me.txt社会保険料控除額の合計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計8
        '
        Me.txt社会保険料控除額の合計8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計8.Location = New System.Drawing.Point(872, 350)
        Me.txt社会保険料控除額の合計8.Name = "txt社会保険料控除額の合計8"
        Me.txt社会保険料控除額の合計8.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計8.TabIndex = 26
        Me.txt社会保険料控除額の合計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計9
        '
        Me.txt社会保険料控除額の合計9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計9.Location = New System.Drawing.Point(953, 349)
        Me.txt社会保険料控除額の合計9.Name = "txt社会保険料控除額の合計9"
        Me.txt社会保険料控除額の合計9.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計9.TabIndex = 26
        Me.txt社会保険料控除額の合計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額2
        '
        Me.txt社会保険料調整額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額2.Location = New System.Drawing.Point(394, 332)
        Me.txt社会保険料調整額2.Name = "txt社会保険料調整額2"
        Me.txt社会保険料調整額2.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額2.TabIndex = 26
        Me.txt社会保険料調整額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額5
        '
        Me.txt社会保険料調整額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額5.Location = New System.Drawing.Point(634, 330)
        Me.txt社会保険料調整額5.Name = "txt社会保険料調整額5"
        Me.txt社会保険料調整額5.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額5.TabIndex = 26
        Me.txt社会保険料調整額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額合計
        '
        Me.txt社会保険料調整額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額合計.Location = New System.Drawing.Point(1118, 331)
        Me.txt社会保険料調整額合計.Name = "txt社会保険料調整額合計"
        Me.txt社会保険料調整額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額合計.TabIndex = 26
        Me.txt社会保険料調整額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額6
        '
        Me.txt社会保険料調整額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額6.Location = New System.Drawing.Point(713, 331)
        Me.txt社会保険料調整額6.Name = "txt社会保険料調整額6"
        Me.txt社会保険料調整額6.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額6.TabIndex = 26
        Me.txt社会保険料調整額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額10
        '
        Me.txt社会保険料調整額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額10.Location = New System.Drawing.Point(1033, 330)
        Me.txt社会保険料調整額10.Name = "txt社会保険料調整額10"
    End Sub

End Class
