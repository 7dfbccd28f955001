Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txt賞与額3.TabIndex = 26
        Me.txt賞与額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額8
        '
        Me.txt賞与額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額8.Location = New System.Drawing.Point(872, 152)
        Me.txt賞与額8.Name = "txt賞与額8"
        Me.txt賞与額8.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額8.TabIndex = 26
        Me.txt賞与額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt賞与額7
        '
        Me.txt賞与額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額7.Location = New System.Drawing.Point(793, 152)
        Me.txt賞与額7.Name = "txt賞与額7"
        Me.txt賞与額7.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額7.TabIndex = 26
        Me.txt賞与額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与額5
        '
        Me.txt賞与額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与額5.Location = New System.Drawing.Point(634, 150)
        Me.txt賞与額5.Name = "txt賞与額5"
        Me.txt賞与額5.Size = New System.Drawing.Size(72, 12)
        Me.txt賞与額5.TabIndex = 26
        Me.txt賞与額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率合計
        '
        Me.txt課税対象額に対する所得税率合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率合計.Location = New System.Drawing.Point(1118, 133)
        Me.txt課税対象額に対する所得税率合計.Name = "txt課税対象額に対する所得税率合計"
        Me.txt課税対象額に対する所得税率合計.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率合計.TabIndex = 26
        Me.txt課税対象額に対する所得税率合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率10
        '
        Me.txt課税対象額に対する所得税率10.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率10.Location = New System.Drawing.Point(1033, 132)
        Me.txt課税対象額に対する所得税率10.Name = "txt課税対象額に対する所得税率10"
        Me.txt課税対象額に対する所得税率10.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率10.TabIndex = 26
        Me.txt課税対象額に対する所得税率10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率8
        '
        Me.txt課税対象額に対する所得税率8.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率8.Location = New System.Drawing.Point(872, 134)
        Me.txt課税対象額に対する所得税率8.Name = "txt課税対象額に対する所得税率8"
        Me.txt課税対象額に対する所得税率8.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率8.TabIndex = 26
        Me.txt課税対象額に対する所得税率8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt課税対象額に対する所得税率7
        '
        Me.txt課税対象額に対する所得税率7.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率7.Location = New System.Drawing.Point(793, 134)
        Me.txt課税対象額に対する所得税率7.Name = "txt課税対象額に対する所得税率7"
        Me.txt課税対象額に対する所得税率7.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率7.TabIndex = 26
        Me.txt課税対象額に対する所得税率7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率9
        '
        Me.txt課税対象額に対する所得税率9.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率9.Location = New System.Drawing.Point(953, 133)
        Me.txt課税対象額に対する所得税率9.Name = "txt課税対象額に対する所得税率9"
        Me.txt課税対象額に対する所得税率9.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率9.TabIndex = 26
        Me.txt課税対象額に対する所得税率9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率6
        '
        Me.txt課税対象額に対する所得税率6.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率6.Location = New System.Drawing.Point(713, 133)
        Me.txt課税対象額に対する所得税率6.Name = "txt課税対象額に対する所得税率6"
        Me.txt課税対象額に対する所得税率6.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率6.TabIndex = 26
        Me.txt課税対象額に対する所得税率6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額に対する所得税率5
        '
        Me.txt課税対象額に対する所得税率5.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額に対する所得税率5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額に対する所得税率5.Location = New System.Drawing.Point(634, 132)
        Me.txt課税対象額に対する所得税率5.Name = "txt課税対象額に対する所得税率5"
        Me.txt課税対象額に対する所得税率5.Size = New System.Drawing.Size(72, 12)
        Me.txt課税対象額に対する所得税率5.TabIndex = 26
        Me.txt課税対象額に対する所得税率5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txt前月の課税対象額合計.Location = New System.Drawing.Point(1118, 115)
        Me.txt前月の課税対象額合計.Name = "txt前月の課税対象額合計"
        Me.txt前月の課税対象額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額合計.TabIndex = 26
        Me.txt前月の課税対象額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額10
        '
        Me.txt前月の課税対象額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額10.Location = New System.Drawing.Point(1033, 114)
        Me.txt前月の課税対象額10.Name = "txt前月の課税対象額10"
        Me.txt前月の課税対象額10.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額10.TabIndex = 26
        Me.txt前月の課税対象額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt前月の課税対象額9
        '
        Me.txt前月の課税対象額9.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額9.Location = New System.Drawing.Point(953, 115)
        Me.txt前月の課税対象額9.Name = "txt前月の課税対象額9"
        Me.txt前月の課税対象額9.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額9.TabIndex = 26
        Me.txt前月の課税対象額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額5
        '
        Me.txt前月の課税対象額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額5.Location = New System.Drawing.Point(634, 114)
        Me.txt前月の課税対象額5.Name = "txt前月の課税対象額5"
        Me.txt前月の課税対象額5.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額5.TabIndex = 26
        Me.txt前月の課税対象額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt前月の課税対象額6
        '
        Me.txt前月の課税対象額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額6.Location = New System.Drawing.Point(713, 115)
        Me.txt前月の課税対象額6.Name = "txt前月の課税対象額6"
        Me.txt前月の課税対象額6.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額6.TabIndex = 26
        Me.txt前月の課税対象額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額7
        '
        Me.txt前月の課税対象額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額7.Location = New System.Drawing.Point(793, 116)
        Me.txt前月の課税対象額7.Name = "txt前月の課税対象額7"
        Me.txt前月の課税対象額7.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額7.TabIndex = 26
        Me.txt前月の課税対象額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額1
        '
        Me.txt前月の課税対象額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額1.Location = New System.Drawing.Point(314, 115)
        Me.txt前月の課税対象額1.Name = "txt前月の課税対象額1"
        Me.txt前月の課税対象額1.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額1.TabIndex = 26
        Me.txt前月の課税対象額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前月の課税対象額8
        '
        Me.txt前月の課税対象額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt前月の課税対象額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前月の課税対象額8.Location = New System.Drawing.Point(872, 116)
        Me.txt前月の課税対象額8.Name = "txt前月の課税対象額8"
        Me.txt前月の課税対象額8.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額8.TabIndex = 26
        Me.txt前月の課税対象額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数合計
        '
        Me.txt扶養家族数合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数合計.Location = New System.Drawing.Point(1118, 97)
        Me.txt扶養家族数合計.Name = "txt扶養家族数合計"
        Me.txt扶養家族数合計.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数合計.TabIndex = 26
        Me.txt扶養家族数合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数10
        '
        Me.txt扶養家族数10.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数10.Location = New System.Drawing.Point(1033, 96)
        Me.txt扶養家族数10.Name = "txt扶養家族数10"
        Me.txt扶養家族数10.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数10.TabIndex = 26
        Me.txt扶養家族数10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数3
        '
        Me.txt扶養家族数3.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数3.Location = New System.Drawing.Point(473, 98)
        Me.txt扶養家族数3.Name = "txt扶養家族数3"
        Me.txt扶養家族数3.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数3.TabIndex = 26
        Me.txt扶養家族数3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数5
        '
        Me.txt扶養家族数5.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数5.Location = New System.Drawing.Point(634, 96)
        Me.txt扶養家族数5.Name = "txt扶養家族数5"
        Me.txt扶養家族数5.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数5.TabIndex = 26
        Me.txt扶養家族数5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数6
        '
        Me.txt扶養家族数6.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数6.Location = New System.Drawing.Point(713, 97)
        Me.txt扶養家族数6.Name = "txt扶養家族数6"
        Me.txt扶養家族数6.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数6.TabIndex = 26
        Me.txt扶養家族数6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数1
        '
        Me.txt扶養家族数1.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数1.Location = New System.Drawing.Point(314, 97)
        Me.txt扶養家族数1.Name = "txt扶養家族数1"
        Me.txt扶養家族数1.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数1.TabIndex = 26
        Me.txt扶養家族数1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数8
        '
        Me.txt扶養家族数8.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数8.Location = New System.Drawing.Point(872, 98)
        Me.txt扶養家族数8.Name = "txt扶養家族数8"
        Me.txt扶養家族数8.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数8.TabIndex = 26
        Me.txt扶養家族数8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数7
        '
        Me.txt扶養家族数7.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数7.Location = New System.Drawing.Point(793, 98)
        Me.txt扶養家族数7.Name = "txt扶養家族数7"
        Me.txt扶養家族数7.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数7.TabIndex = 26
        Me.txt扶養家族数7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数2
        '
        Me.txt扶養家族数2.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数2.Location = New System.Drawing.Point(394, 98)
        Me.txt扶養家族数2.Name = "txt扶養家族数2"
        Me.txt扶養家族数2.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数2.TabIndex = 26
        Me.txt扶養家族数2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数9
        '
        Me.txt扶養家族数9.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数9.Location = New System.Drawing.Point(953, 97)
        Me.txt扶養家族数9.Name = "txt扶養家族数9"
        Me.txt扶養家族数9.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数9.TabIndex = 26
        Me.txt扶養家族数9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数4
        '
        Me.txt扶養家族数4.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数4.Location = New System.Drawing.Point(554, 97)
        Me.txt扶養家族数4.Name = "txt扶養家族数4"
        Me.txt扶養家族数4.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数4.TabIndex = 26
        Me.txt扶養家族数4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険に加入合計
        '
        Me.txt雇用保険に加入合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険に加入合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険に加入合計.Location = New System.Drawing.Point(1118, 79)
        Me.txt雇用保険に加入合計.Name = "txt雇用保険に加入合計"
        Me.txt雇用保険に加入合計.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険に加入合計.TabIndex = 26
        Me.txt雇用保険に加入合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt介護保険該当合計
        '
        Me.txt介護保険該当合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当合計.Location = New System.Drawing.Point(1118, 61)
        Me.txt介護保険該当合計.Name = "txt介護保険該当合計"
        Me.txt介護保険該当合計.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当合計.TabIndex = 26
        Me.txt介護保険該当合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt介護保険該当10
        '
        Me.txt介護保険該当10.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当10.Location = New System.Drawing.Point(1033, 60)
        Me.txt介護保険該当10.Name = "txt介護保険該当10"
        Me.txt介護保険該当10.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当10.TabIndex = 26
        Me.txt介護保険該当10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当9
        '
        Me.txt介護保険該当9.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当9.Location = New System.Drawing.Point(953, 61)
        Me.txt介護保険該当9.Name = "txt介護保険該当9"
        Me.txt介護保険該当9.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当9.TabIndex = 26
        Me.txt介護保険該当9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当2
        '
        Me.txt介護保険該当2.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当2.Location = New System.Drawing.Point(394, 62)
        Me.txt介護保険該当2.Name = "txt介護保険該当2"
        Me.txt介護保険該当2.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当2.TabIndex = 26
        Me.txt介護保険該当2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当6
        '
        Me.txt介護保険該当6.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当6.Location = New System.Drawing.Point(713, 61)
        Me.txt介護保険該当6.Name = "txt介護保険該当6"
        Me.txt介護保険該当6.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当6.TabIndex = 26
        Me.txt介護保険該当6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当3
        '
        Me.txt介護保険該当3.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当3.Location = New System.Drawing.Point(473, 62)
        Me.txt介護保険該当3.Name = "txt介護保険該当3"
        Me.txt介護保険該当3.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当3.TabIndex = 26
        Me.txt介護保険該当3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当8
        '
        Me.txt介護保険該当8.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当8.Location = New System.Drawing.Point(872, 62)
        Me.txt介護保険該当8.Name = "txt介護保険該当8"
        Me.txt介護保険該当8.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当8.TabIndex = 26
        Me.txt介護保険該当8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当4
        '
        Me.txt介護保険該当4.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当4.Location = New System.Drawing.Point(554, 61)
        Me.txt介護保険該当4.Name = "txt介護保険該当4"
        Me.txt介護保険該当4.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当4.TabIndex = 26
        Me.txt介護保険該当4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当7
        '
        Me.txt介護保険該当7.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当7.Location = New System.Drawing.Point(793, 62)
        Me.txt介護保険該当7.Name = "txt介護保険該当7"
        Me.txt介護保険該当7.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当7.TabIndex = 26
        Me.txt介護保険該当7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当5
        '
        Me.txt介護保険該当5.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当5.Location = New System.Drawing.Point(634, 60)
        Me.txt介護保険該当5.Name = "txt介護保険該当5"
        Me.txt介護保険該当5.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当5.TabIndex = 26
        Me.txt介護保険該当5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入合計
        '
        Me.txt健康保険厚生年金加入合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入合計.Location = New System.Drawing.Point(1118, 43)
        Me.txt健康保険厚生年金加入合計.Name = "txt健康保険厚生年金加入合計"
        Me.txt健康保険厚生年金加入合計.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入合計.TabIndex = 26
        Me.txt健康保険厚生年金加入合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt健康保険厚生年金加入10
        '
        Me.txt健康保険厚生年金加入10.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入10.Location = New System.Drawing.Point(1033, 42)
        Me.txt健康保険厚生年金加入10.Name = "txt健康保険厚生年金加入10"
        Me.txt健康保険厚生年金加入10.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入10.TabIndex = 26
        Me.txt健康保険厚生年金加入10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入9
        '
        Me.txt健康保険厚生年金加入9.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入9.Location = New System.Drawing.Point(953, 43)
        Me.txt健康保険厚生年金加入9.Name = "txt健康保険厚生年金加入9"
        Me.txt健康保険厚生年金加入9.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入9.TabIndex = 26
        Me.txt健康保険厚生年金加入9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入6
        '
        Me.txt健康保険厚生年金加入6.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入6.Location = New System.Drawing.Point(713, 43)
        Me.txt健康保険厚生年金加入6.Name = "txt健康保険厚生年金加入6"
        Me.txt健康保険厚生年金加入6.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入6.TabIndex = 26
        Me.txt健康保険厚生年金加入6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入8
        '
        Me.txt健康保険厚生年金加入8.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入8.Location = New System.Drawing.Point(872, 44)
        Me.txt健康保険厚生年金加入8.Name = "txt健康保険厚生年金加入8"
        Me.txt健康保険厚生年金加入8.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入8.TabIndex = 26
        Me.txt健康保険厚生年金加入8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入7
        '
        Me.txt健康保険厚生年金加入7.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入7.Location = New System.Drawing.Point(793, 44)
        Me.txt健康保険厚生年金加入7.Name = "txt健康保険厚生年金加入7"
        Me.txt健康保険厚生年金加入7.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入7.TabIndex = 26
        Me.txt健康保険厚生年金加入7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入5
        '
        Me.txt健康保険厚生年金加入5.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入5.Location = New System.Drawing.Point(634, 42)
        Me.txt健康保険厚生年金加入5.Name = "txt健康保険厚生年金加入5"
        Me.txt健康保険厚生年金加入5.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入5.TabIndex = 26
        Me.txt健康保険厚生年金加入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入4
        '
        Me.txt健康保険厚生年金加入4.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入4.Location = New System.Drawing.Point(554, 43)
        Me.txt健康保険厚生年金加入4.Name = "txt健康保険厚生年金加入4"
        Me.txt健康保険厚生年金加入4.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入4.TabIndex = 26
        Me.txt健康保険厚生年金加入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入3
        '
        Me.txt健康保険厚生年金加入3.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入3.Location = New System.Drawing.Point(473, 44)
        Me.txt健康保険厚生年金加入3.Name = "txt健康保険厚生年金加入3"
        Me.txt健康保険厚生年金加入3.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入3.TabIndex = 26
        Me.txt健康保険厚生年金加入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入2
        '
        Me.txt健康保険厚生年金加入2.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入2.Location = New System.Drawing.Point(394, 44)
        Me.txt健康保険厚生年金加入2.Name = "txt健康保険厚生年金加入2"
        Me.txt健康保険厚生年金加入2.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入2.TabIndex = 26
        Me.txt健康保険厚生年金加入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(1134, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 12)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "合　計"
        '
        'txt氏名10
        '
        Me.txt氏名10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名10.Location = New System.Drawing.Point(1030, 20)
        Me.txt氏名10.Name = "txt氏名10"
        Me.txt氏名10.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名10.TabIndex = 24
        Me.txt氏名10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名9
        '
        Me.txt氏名9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名9.Location = New System.Drawing.Point(953, 22)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名9.TabIndex = 24
        Me.txt氏名9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名6
        '
        Me.txt氏名6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名6.Location = New System.Drawing.Point(712, 21)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名6.TabIndex = 24
        Me.txt氏名6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名8
        '
        Me.txt氏名8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名8.Location = New System.Drawing.Point(872, 22)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名8.TabIndex = 24
        Me.txt氏名8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名7
        '
        Me.txt氏名7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名7.Location = New System.Drawing.Point(791, 21)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名7.TabIndex = 24
        Me.txt氏名7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(631, 20)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名5.TabIndex = 24
        Me.txt氏名5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(554, 22)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名4.TabIndex = 24
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(473, 22)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名3.TabIndex = 24
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(392, 21)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名2.TabIndex = 24
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "氏名", True))
        Me.txt氏名1.Location = New System.Drawing.Point(313, 21)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名1.TabIndex = 24
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(119, 529)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 12)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "年末調整不足額"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(119, 511)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 12)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "税還付"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(119, 475)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(163, 12)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = "税金等控除額の合計　　　　　⑥"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(119, 404)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 12)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "住民税"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(119, 386)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 12)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "源泉所得税"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(119, 350)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(163, 12)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "社会保険料控除額の合計　　④"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(119, 332)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 12)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "社会保険料調整額"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(119, 314)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "雇用保険料"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(119, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 12)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "厚生年金保険料"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(119, 279)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "介護保険料"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(119, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 12)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "健康保険料"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(119, 224)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(158, 12)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "その他の非課税分　   　　　　②"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(119, 206)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(157, 12)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "賞与及び諸手当の合計  　　①"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(119, 151)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "賞与額"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(46, 520)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 12)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "その他"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(17, 548)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(196, 12)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "差引支給額 ( ③　－　⑦  ±　その他 )"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(41, 420)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 24)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "税金等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控除額"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(17, 369)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(265, 12)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "課税対象額　(　①　－　④　)　　　　　　　　　　　 　 ⑤"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(33, 293)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 24)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "社会保険料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　控除額"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(17, 242)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(261, 12)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "総支給額　(　①　＋　②　)　　　　　　　 　　 　  　　③" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(57, 164)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 60)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "賞" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "与" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(41, 83)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 12)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "基本データ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(119, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "課税対象額に対する所得税率  ％"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(119, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "前月の課税対象額"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(119, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "扶養家族数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(119, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "雇用保険に加入"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(119, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "介護保険40歳以上60歳未満に該当"
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(582, 3)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(523, 3)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(60, 28)
        Me.cmdヘルプ.TabIndex = 1
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(119, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "健康保険・厚生年金の加入"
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
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd個人別帳票一覧表)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmd保存ボ)
        Me.Panel10.Controls.Add(Me.cmd保護)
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
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Location = New System.Drawing.Point(564, 8)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(652, 36)
        Me.Panel10.TabIndex = 35
        '
        'cmd個人別帳票一覧表
        '
        Me.cmd個人別帳票一覧表.BackColor = System.Drawing.SystemColors.Control
        Me.cmd個人別帳票一覧表.Location = New System.Drawing.Point(215, 3)
        Me.cmd個人別帳票一覧表.Name = "cmd個人別帳票一覧表"
        Me.cmd個人別帳票一覧表.Size = New System.Drawing.Size(116, 28)
        Me.cmd個人別帳票一覧表.TabIndex = 1
        Me.cmd個人別帳票一覧表.Text = "個人別賞与一覧表"
        Me.cmd個人別帳票一覧表.UseVisualStyleBackColor = False
    End Sub

End Class
