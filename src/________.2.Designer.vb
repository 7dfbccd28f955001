Partial Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        'txt税金等控除額の合計の合計
        '
        Me.txt税金等控除額の合計の合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計の合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計の合計.Location = New System.Drawing.Point(638, 476)
        Me.txt税金等控除額の合計の合計.Name = "txt税金等控除額の合計の合計"
        Me.txt税金等控除額の合計の合計.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計の合計.TabIndex = 26
        Me.txt税金等控除額の合計の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金2
        '
        Me.txt積立金2.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金2.Location = New System.Drawing.Point(394, 458)
        Me.txt積立金2.Name = "txt積立金2"
        Me.txt積立金2.Size = New System.Drawing.Size(72, 12)
        Me.txt積立金2.TabIndex = 26
        Me.txt積立金2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金3
        '
        Me.txt積立金3.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金3.Location = New System.Drawing.Point(473, 459)
        Me.txt積立金3.Name = "txt積立金3"
        Me.txt積立金3.Size = New System.Drawing.Size(72, 12)
        Me.txt積立金3.TabIndex = 26
        Me.txt積立金3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金4
        '
        Me.txt積立金4.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金4.Location = New System.Drawing.Point(554, 458)
        Me.txt積立金4.Name = "txt積立金4"
        Me.txt積立金4.Size = New System.Drawing.Size(72, 12)
        Me.txt積立金4.TabIndex = 26
        Me.txt積立金4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金合計
        '
        Me.txt積立金合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金合計.Location = New System.Drawing.Point(638, 458)
        Me.txt積立金合計.Name = "txt積立金合計"
        Me.txt積立金合計.Size = New System.Drawing.Size(72, 12)
        Me.txt積立金合計.TabIndex = 26
        Me.txt積立金合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt住民税合計
        '
        Me.txt住民税合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税合計.Location = New System.Drawing.Point(638, 404)
        Me.txt住民税合計.Name = "txt住民税合計"
        Me.txt住民税合計.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税合計.TabIndex = 26
        Me.txt住民税合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt源泉所得税合計
        '
        Me.txt源泉所得税合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税合計.Location = New System.Drawing.Point(638, 387)
        Me.txt源泉所得税合計.Name = "txt源泉所得税合計"
        Me.txt源泉所得税合計.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税合計.TabIndex = 26
        Me.txt源泉所得税合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt課税対象額合計
        '
        Me.txt課税対象額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額合計.Location = New System.Drawing.Point(638, 368)
        Me.txt課税対象額合計.Name = "txt課税対象額合計"
        Me.txt課税対象額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額合計.TabIndex = 26
        Me.txt課税対象額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txt社会保険料控除額の合計の合計.Location = New System.Drawing.Point(638, 350)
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
        'txt社会保険料調整額合計
        '
        Me.txt社会保険料調整額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額合計.Location = New System.Drawing.Point(638, 331)
        Me.txt社会保険料調整額合計.Name = "txt社会保険料調整額合計"
        Me.txt社会保険料調整額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額合計.TabIndex = 26
        Me.txt社会保険料調整額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額4
        '
        Me.txt社会保険料調整額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額4.Location = New System.Drawing.Point(554, 331)
        Me.txt社会保険料調整額4.Name = "txt社会保険料調整額4"
        Me.txt社会保険料調整額4.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額4.TabIndex = 26
        Me.txt社会保険料調整額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額3
        '
        Me.txt社会保険料調整額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額3.Location = New System.Drawing.Point(473, 332)
        Me.txt社会保険料調整額3.Name = "txt社会保険料調整額3"
        Me.txt社会保険料調整額3.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額3.TabIndex = 26
        Me.txt社会保険料調整額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料2
        '
        Me.txt雇用保険料2.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料2.Location = New System.Drawing.Point(394, 314)
        Me.txt雇用保険料2.Name = "txt雇用保険料2"
        Me.txt雇用保険料2.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険料2.TabIndex = 26
        Me.txt雇用保険料2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料3
        '
        Me.txt雇用保険料3.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料3.Location = New System.Drawing.Point(473, 314)
        Me.txt雇用保険料3.Name = "txt雇用保険料3"
        Me.txt雇用保険料3.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険料3.TabIndex = 26
        Me.txt雇用保険料3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料4
        '
        Me.txt雇用保険料4.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料4.Location = New System.Drawing.Point(554, 313)
        Me.txt雇用保険料4.Name = "txt雇用保険料4"
        Me.txt雇用保険料4.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険料4.TabIndex = 26
        Me.txt雇用保険料4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料合計
        '
        Me.txt雇用保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料合計.Location = New System.Drawing.Point(638, 313)
        Me.txt雇用保険料合計.Name = "txt雇用保険料合計"
        Me.txt雇用保険料合計.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険料合計.TabIndex = 26
        Me.txt雇用保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料2
        '
        Me.txt厚生年金保険料2.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料2.Location = New System.Drawing.Point(394, 297)
        Me.txt厚生年金保険料2.Name = "txt厚生年金保険料2"
        Me.txt厚生年金保険料2.Size = New System.Drawing.Size(72, 12)
        Me.txt厚生年金保険料2.TabIndex = 26
        Me.txt厚生年金保険料2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料3
        '
        Me.txt厚生年金保険料3.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料3.Location = New System.Drawing.Point(473, 297)
        Me.txt厚生年金保険料3.Name = "txt厚生年金保険料3"
        Me.txt厚生年金保険料3.Size = New System.Drawing.Size(72, 12)
        Me.txt厚生年金保険料3.TabIndex = 26
        Me.txt厚生年金保険料3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料合計
        '
        Me.txt厚生年金保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料合計.Location = New System.Drawing.Point(638, 296)
        Me.txt厚生年金保険料合計.Name = "txt厚生年金保険料合計"
        Me.txt厚生年金保険料合計.Size = New System.Drawing.Size(72, 12)
        Me.txt厚生年金保険料合計.TabIndex = 26
        Me.txt厚生年金保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料4
        '
        Me.txt厚生年金保険料4.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料4.Location = New System.Drawing.Point(554, 296)
        Me.txt厚生年金保険料4.Name = "txt厚生年金保険料4"
        Me.txt厚生年金保険料4.Size = New System.Drawing.Size(72, 12)
        Me.txt厚生年金保険料4.TabIndex = 26
        Me.txt厚生年金保険料4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料2
        '
        Me.txt介護保険料2.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料2.Location = New System.Drawing.Point(394, 279)
        Me.txt介護保険料2.Name = "txt介護保険料2"
        Me.txt介護保険料2.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険料2.TabIndex = 26
        Me.txt介護保険料2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料3
        '
        Me.txt介護保険料3.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料3.Location = New System.Drawing.Point(473, 279)
        Me.txt介護保険料3.Name = "txt介護保険料3"
        Me.txt介護保険料3.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険料3.TabIndex = 26
        Me.txt介護保険料3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料合計
        '
        Me.txt介護保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料合計.Location = New System.Drawing.Point(638, 278)
        Me.txt介護保険料合計.Name = "txt介護保険料合計"
        Me.txt介護保険料合計.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険料合計.TabIndex = 26
        Me.txt介護保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料4
        '
        Me.txt介護保険料4.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料4.Location = New System.Drawing.Point(554, 278)
        Me.txt介護保険料4.Name = "txt介護保険料4"
        Me.txt介護保険料4.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険料4.TabIndex = 26
        Me.txt介護保険料4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料2
        '
        Me.txt健康保険料2.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料2.Location = New System.Drawing.Point(394, 261)
        Me.txt健康保険料2.Name = "txt健康保険料2"
        Me.txt健康保険料2.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険料2.TabIndex = 26
        Me.txt健康保険料2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料合計
        '
        Me.txt健康保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料合計.Location = New System.Drawing.Point(638, 260)
        Me.txt健康保険料合計.Name = "txt健康保険料合計"
        Me.txt健康保険料合計.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険料合計.TabIndex = 26
        Me.txt健康保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料4
        '
        Me.txt健康保険料4.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料4.Location = New System.Drawing.Point(554, 260)
        Me.txt健康保険料4.Name = "txt健康保険料4"
        Me.txt健康保険料4.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険料4.TabIndex = 26
        Me.txt健康保険料4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料3
        '
        Me.txt健康保険料3.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料3.Location = New System.Drawing.Point(473, 261)
        Me.txt健康保険料3.Name = "txt健康保険料3"
        Me.txt健康保険料3.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険料3.TabIndex = 26
        Me.txt健康保険料3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額2
        '
        Me.txt総支給額2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総支給額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額2.Location = New System.Drawing.Point(394, 242)
        Me.txt総支給額2.Name = "txt総支給額2"
        Me.txt総支給額2.Size = New System.Drawing.Size(72, 12)
        Me.txt総支給額2.TabIndex = 26
        Me.txt総支給額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額3
        '
        Me.txt総支給額3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総支給額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額3.Location = New System.Drawing.Point(473, 242)
        Me.txt総支給額3.Name = "txt総支給額3"
        Me.txt総支給額3.Size = New System.Drawing.Size(72, 12)
        Me.txt総支給額3.TabIndex = 26
        Me.txt総支給額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額4
        '
        Me.txt総支給額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総支給額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額4.Location = New System.Drawing.Point(554, 241)
        Me.txt総支給額4.Name = "txt総支給額4"
        Me.txt総支給額4.Size = New System.Drawing.Size(72, 12)
        Me.txt総支給額4.TabIndex = 26
        Me.txt総支給額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額合計
        '
        Me.txt総支給額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額合計.Location = New System.Drawing.Point(638, 241)
        Me.txt総支給額合計.Name = "txt総支給額合計"
        Me.txt総支給額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt総支給額合計.TabIndex = 26
        Me.txt総支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他の非課税分2
        '
        Me.txtその他の非課税分2.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他の非課税分2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他の非課税分2.Location = New System.Drawing.Point(394, 224)
        Me.txtその他の非課税分2.Name = "txtその他の非課税分2"
        Me.txtその他の非課税分2.Size = New System.Drawing.Size(72, 12)
        Me.txtその他の非課税分2.TabIndex = 26
        Me.txtその他の非課税分2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他の非課税分3
        '
        Me.txtその他の非課税分3.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他の非課税分3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他の非課税分3.Location = New System.Drawing.Point(473, 224)
        Me.txtその他の非課税分3.Name = "txtその他の非課税分3"
        Me.txtその他の非課税分3.Size = New System.Drawing.Size(72, 12)
        Me.txtその他の非課税分3.TabIndex = 26
        Me.txtその他の非課税分3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他の非課税分合計
        '
        Me.txtその他の非課税分合計.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他の非課税分合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他の非課税分合計.Location = New System.Drawing.Point(638, 223)
        Me.txtその他の非課税分合計.Name = "txtその他の非課税分合計"
        Me.txtその他の非課税分合計.Size = New System.Drawing.Size(72, 12)
        Me.txtその他の非課税分合計.TabIndex = 26
        Me.txtその他の非課税分合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他の非課税分4
        '
        Me.txtその他の非課税分4.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他の非課税分4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他の非課税分4.Location = New System.Drawing.Point(554, 223)
        Me.txtその他の非課税分4.Name = "txtその他の非課税分4"
        Me.txtその他の非課税分4.Size = New System.Drawing.Size(72, 12)
        Me.txtその他の非課税分4.TabIndex = 26
        Me.txtその他の非課税分4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与及び諸手当の合計2
        '
        Me.txt賞与及び諸手当の合計2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt賞与及び諸手当の合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与及び諸手当の合計2.Location = New System.Drawing.Point(394, 206)
        Me.txt賞与及び諸手当の合計2.Name = "txt賞与及び諸手当の合計2"
        Me.txt賞与及び諸手当の合計2.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与及び諸手当の合計2.TabIndex = 26
        Me.txt賞与及び諸手当の合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与及び諸手当の合計の合計
        '
        Me.txt賞与及び諸手当の合計の合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt賞与及び諸手当の合計の合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与及び諸手当の合計の合計.Location = New System.Drawing.Point(638, 206)
        Me.txt賞与及び諸手当の合計の合計.Name = "txt賞与及び諸手当の合計の合計"
        Me.txt賞与及び諸手当の合計の合計.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与及び諸手当の合計の合計.TabIndex = 26
        Me.txt賞与及び諸手当の合計の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与及び諸手当の合計4
        '
        Me.txt賞与及び諸手当の合計4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt賞与及び諸手当の合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与及び諸手当の合計4.Location = New System.Drawing.Point(554, 206)
        Me.txt賞与及び諸手当の合計4.Name = "txt賞与及び諸手当の合計4"
        Me.txt賞与及び諸手当の合計4.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与及び諸手当の合計4.TabIndex = 26
        Me.txt賞与及び諸手当の合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与及び諸手当の合計3
        '
        Me.txt賞与及び諸手当の合計3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt賞与及び諸手当の合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与及び諸手当の合計3.Location = New System.Drawing.Point(473, 206)
        Me.txt賞与及び諸手当の合計3.Name = "txt賞与及び諸手当の合計3"
        Me.txt賞与及び諸手当の合計3.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与及び諸手当の合計3.TabIndex = 26
        Me.txt賞与及び諸手当の合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額1
        '
        Me.txt差引支給額1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額1.Location = New System.Drawing.Point(313, 547)
        Me.txt差引支給額1.Name = "txt差引支給額1"
        Me.txt差引支給額1.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額1.TabIndex = 26
        Me.txt差引支給額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額1
        '
        Me.txt年末調整不足額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額1.Location = New System.Drawing.Point(314, 529)
        Me.txt年末調整不足額1.Name = "txt年末調整不足額1"
        Me.txt年末調整不足額1.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額1.TabIndex = 26
        Me.txt年末調整不足額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付1
        '
        Me.txt税還付1.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付1.Location = New System.Drawing.Point(313, 512)
        Me.txt税還付1.Name = "txt税還付1"
        Me.txt税還付1.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付1.TabIndex = 26
        Me.txt税還付1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額1
        '
        Me.txt総控除額1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額1.Location = New System.Drawing.Point(313, 494)
        Me.txt総控除額1.Name = "txt総控除額1"
        Me.txt総控除額1.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額1.TabIndex = 26
        Me.txt総控除額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税金等控除額の合計1
        '
        Me.txt税金等控除額の合計1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt税金等控除額の合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税金等控除額の合計1.Location = New System.Drawing.Point(313, 476)
        Me.txt税金等控除額の合計1.Name = "txt税金等控除額の合計1"
        Me.txt税金等控除額の合計1.Size = New System.Drawing.Size(72, 12)
        Me.txt税金等控除額の合計1.TabIndex = 26
        Me.txt税金等控除額の合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金1
        '
        Me.txt積立金1.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金1.Location = New System.Drawing.Point(313, 457)
        Me.txt積立金1.Name = "txt積立金1"
        Me.txt積立金1.Size = New System.Drawing.Size(72, 12)
        Me.txt積立金1.TabIndex = 26
        Me.txt積立金1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税1
        '
        Me.txt住民税1.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税1.Location = New System.Drawing.Point(313, 404)
        Me.txt住民税1.Name = "txt住民税1"
        Me.txt住民税1.Size = New System.Drawing.Size(72, 12)
        Me.txt住民税1.TabIndex = 26
        Me.txt住民税1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt源泉所得税1
        '
        Me.txt源泉所得税1.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉所得税1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉所得税1.Location = New System.Drawing.Point(313, 386)
        Me.txt源泉所得税1.Name = "txt源泉所得税1"
        Me.txt源泉所得税1.Size = New System.Drawing.Size(72, 12)
        Me.txt源泉所得税1.TabIndex = 26
        Me.txt源泉所得税1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額1
        '
        Me.txt課税対象額1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt課税対象額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額1.Location = New System.Drawing.Point(313, 368)
        Me.txt課税対象額1.Name = "txt課税対象額1"
        Me.txt課税対象額1.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額1.TabIndex = 26
        Me.txt課税対象額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料控除額の合計1
        '
        Me.txt社会保険料控除額の合計1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt社会保険料控除額の合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料控除額の合計1.Location = New System.Drawing.Point(313, 350)
        Me.txt社会保険料控除額の合計1.Name = "txt社会保険料控除額の合計1"
        Me.txt社会保険料控除額の合計1.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料控除額の合計1.TabIndex = 26
        Me.txt社会保険料控除額の合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整額1
        '
        Me.txt社会保険料調整額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整額1.Location = New System.Drawing.Point(313, 332)
        Me.txt社会保険料調整額1.Name = "txt社会保険料調整額1"
        Me.txt社会保険料調整額1.Size = New System.Drawing.Size(72, 12)
        Me.txt社会保険料調整額1.TabIndex = 26
        Me.txt社会保険料調整額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料1
        '
        Me.txt雇用保険料1.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料1.Location = New System.Drawing.Point(313, 314)
        Me.txt雇用保険料1.Name = "txt雇用保険料1"
        Me.txt雇用保険料1.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険料1.TabIndex = 26
        Me.txt雇用保険料1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料1
        '
        Me.txt厚生年金保険料1.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料1.Location = New System.Drawing.Point(313, 296)
        Me.txt厚生年金保険料1.Name = "txt厚生年金保険料1"
        Me.txt厚生年金保険料1.Size = New System.Drawing.Size(72, 12)
        Me.txt厚生年金保険料1.TabIndex = 26
        Me.txt厚生年金保険料1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料1
        '
        Me.txt介護保険料1.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料1.Location = New System.Drawing.Point(313, 279)
        Me.txt介護保険料1.Name = "txt介護保険料1"
        Me.txt介護保険料1.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険料1.TabIndex = 26
        Me.txt介護保険料1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料1
        '
        Me.txt健康保険料1.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料1.Location = New System.Drawing.Point(314, 261)
        Me.txt健康保険料1.Name = "txt健康保険料1"
        Me.txt健康保険料1.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険料1.TabIndex = 26
        Me.txt健康保険料1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額1
        '
        Me.txt総支給額1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総支給額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額1.Location = New System.Drawing.Point(313, 242)
        Me.txt総支給額1.Name = "txt総支給額1"
        Me.txt総支給額1.Size = New System.Drawing.Size(72, 12)
        Me.txt総支給額1.TabIndex = 26
        Me.txt総支給額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(314, 548)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(72, 12)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他の非課税分1
        '
        Me.txtその他の非課税分1.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他の非課税分1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他の非課税分1.Location = New System.Drawing.Point(313, 224)
        Me.txtその他の非課税分1.Name = "txtその他の非課税分1"
        Me.txtその他の非課税分1.Size = New System.Drawing.Size(72, 12)
        Me.txtその他の非課税分1.TabIndex = 26
        Me.txtその他の非課税分1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与及び諸手当の合計1
        '
        Me.txt賞与及び諸手当の合計1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt賞与及び諸手当の合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与及び諸手当の合計1.Location = New System.Drawing.Point(313, 206)
        Me.txt賞与及び諸手当の合計1.Name = "txt賞与及び諸手当の合計1"
        Me.txt賞与及び諸手当の合計1.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与及び諸手当の合計1.TabIndex = 26
        Me.txt賞与及び諸手当の合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額合計
        '
        Me.txt賞与額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額合計.Location = New System.Drawing.Point(638, 151)
        Me.txt賞与額合計.Name = "txt賞与額合計"
        Me.txt賞与額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額合計.TabIndex = 26
        Me.txt賞与額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額1
        '
        Me.txt賞与額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額1.Location = New System.Drawing.Point(314, 151)
        Me.txt賞与額1.Name = "txt賞与額1"
        Me.txt賞与額1.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額1.TabIndex = 26
        Me.txt賞与額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額2
        '
        Me.txt賞与額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額2.Location = New System.Drawing.Point(394, 152)
        Me.txt賞与額2.Name = "txt賞与額2"
        Me.txt賞与額2.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額2.TabIndex = 26
        Me.txt賞与額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額3
        '
        Me.txt賞与額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額3.Location = New System.Drawing.Point(473, 152)
        Me.txt賞与額3.Name = "txt賞与額3"
        Me.txt賞与額3.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額3.TabIndex = 26
        Me.txt賞与額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額4
        '
        Me.txt賞与額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額4.Location = New System.Drawing.Point(554, 151)
        Me.txt賞与額4.Name = "txt賞与額4"
        Me.txt賞与額4.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額4.TabIndex = 26
        Me.txt賞与額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率合計
        '
        Me.txt課税対象額に対する所得税率合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率合計.Location = New System.Drawing.Point(638, 133)
        Me.txt課税対象額に対する所得税率合計.Name = "txt課税対象額に対する所得税率合計"
        Me.txt課税対象額に対する所得税率合計.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率合計.TabIndex = 26
        Me.txt課税対象額に対する所得税率合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率4
        '
        Me.txt課税対象額に対する所得税率4.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率4.Location = New System.Drawing.Point(554, 133)
        Me.txt課税対象額に対する所得税率4.Name = "txt課税対象額に対する所得税率4"
        Me.txt課税対象額に対する所得税率4.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率4.TabIndex = 26
        Me.txt課税対象額に対する所得税率4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率1
        '
        Me.txt課税対象額に対する所得税率1.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率1.Location = New System.Drawing.Point(314, 133)
        Me.txt課税対象額に対する所得税率1.Name = "txt課税対象額に対する所得税率1"
        Me.txt課税対象額に対する所得税率1.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率1.TabIndex = 26
        Me.txt課税対象額に対する所得税率1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率3
        '
        Me.txt課税対象額に対する所得税率3.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率3.Location = New System.Drawing.Point(473, 134)
        Me.txt課税対象額に対する所得税率3.Name = "txt課税対象額に対する所得税率3"
        Me.txt課税対象額に対する所得税率3.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率3.TabIndex = 26
        Me.txt課税対象額に対する所得税率3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率2
        '
        Me.txt課税対象額に対する所得税率2.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率2.Location = New System.Drawing.Point(394, 134)
        Me.txt課税対象額に対する所得税率2.Name = "txt課税対象額に対する所得税率2"
        Me.txt課税対象額に対する所得税率2.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率2.TabIndex = 26
        Me.txt課税対象額に対する所得税率2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額合計
        '
        Me.txt前月の課税対象額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額合計.Location = New System.Drawing.Point(638, 115)
        Me.txt前月の課税対象額合計.Name = "txt前月の課税対象額合計"
        Me.txt前月の課税対象額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額合計.TabIndex = 26
        Me.txt前月の課税対象額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額4
        '
        Me.txt前月の課税対象額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額4.Location = New System.Drawing.Point(554, 115)
        Me.txt前月の課税対象額4.Name = "txt前月の課税対象額4"
        Me.txt前月の課税対象額4.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額4.TabIndex = 26
        Me.txt前月の課税対象額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額3
        '
        Me.txt前月の課税対象額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額3.Location = New System.Drawing.Point(473, 116)
        Me.txt前月の課税対象額3.Name = "txt前月の課税対象額3"
        Me.txt前月の課税対象額3.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額3.TabIndex = 26
        Me.txt前月の課税対象額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額2
        '
        Me.txt前月の課税対象額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額2.Location = New System.Drawing.Point(394, 116)
        Me.txt前月の課税対象額2.Name = "txt前月の課税対象額2"
        Me.txt前月の課税対象額2.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額2.TabIndex = 26
        Me.txt前月の課税対象額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額1
        '
        Me.txt前月の課税対象額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額1.Location = New System.Drawing.Point(314, 115)
        Me.txt前月の課税対象額1.Name = "txt前月の課税対象額1"
    End Sub
End Class
