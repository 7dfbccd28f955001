Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txt賞与社会保険C月10
        '
        Me.txt賞与社会保険C月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険C月10.TabIndex = 3
        Me.txt賞与社会保険C月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(1666, 461)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 11)
        Me.Label87.TabIndex = 97
        Me.Label87.Text = "所得税"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(1569, 461)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 11)
        Me.Label86.TabIndex = 97
        Me.Label86.Text = "賞　与"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(1609, 461)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(49, 11)
        Me.Label85.TabIndex = 97
        Me.Label85.Text = "社会保険"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(1515, 461)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 11)
        Me.Label84.TabIndex = 97
        Me.Label84.Text = "所得税"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(1418, 461)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(34, 11)
        Me.Label83.TabIndex = 97
        Me.Label83.Text = "賞　与"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(1459, 461)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(49, 11)
        Me.Label82.TabIndex = 97
        Me.Label82.Text = "社会保険"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(1365, 461)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 11)
        Me.Label81.TabIndex = 97
        Me.Label81.Text = "所得税"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(1268, 461)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(34, 11)
        Me.Label80.TabIndex = 97
        Me.Label80.Text = "賞　与"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(1309, 461)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(49, 11)
        Me.Label79.TabIndex = 97
        Me.Label79.Text = "社会保険"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(1215, 461)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(38, 11)
        Me.Label78.TabIndex = 97
        Me.Label78.Text = "所得税"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(1064, 461)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(38, 11)
        Me.Label75.TabIndex = 97
        Me.Label75.Text = "所得税"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(1118, 461)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(34, 11)
        Me.Label77.TabIndex = 97
        Me.Label77.Text = "賞　与"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(1159, 461)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(49, 11)
        Me.Label76.TabIndex = 97
        Me.Label76.Text = "社会保険"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(967, 461)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(34, 11)
        Me.Label74.TabIndex = 97
        Me.Label74.Text = "賞　与"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(1009, 461)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 11)
        Me.Label73.TabIndex = 97
        Me.Label73.Text = "社会保険"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(914, 461)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(38, 11)
        Me.Label72.TabIndex = 97
        Me.Label72.Text = "所得税"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(765, 461)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(38, 11)
        Me.Label69.TabIndex = 97
        Me.Label69.Text = "所得税"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(817, 461)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 11)
        Me.Label71.TabIndex = 97
        Me.Label71.Text = "賞　与"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(859, 461)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 11)
        Me.Label70.TabIndex = 97
        Me.Label70.Text = "社会保険"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(668, 461)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 11)
        Me.Label68.TabIndex = 97
        Me.Label68.Text = "賞　与"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(709, 461)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 11)
        Me.Label67.TabIndex = 97
        Me.Label67.Text = "社会保険"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(614, 461)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(38, 11)
        Me.Label66.TabIndex = 97
        Me.Label66.Text = "所得税"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(517, 461)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(34, 11)
        Me.Label65.TabIndex = 97
        Me.Label65.Text = "賞　与"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(559, 461)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(49, 11)
        Me.Label64.TabIndex = 97
        Me.Label64.Text = "社会保険"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(464, 461)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(38, 11)
        Me.Label63.TabIndex = 97
        Me.Label63.Text = "所得税"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(367, 461)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(34, 11)
        Me.Label62.TabIndex = 97
        Me.Label62.Text = "賞　与"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(409, 461)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 11)
        Me.Label61.TabIndex = 97
        Me.Label61.Text = "社会保険"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(314, 461)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 11)
        Me.Label60.TabIndex = 97
        Me.Label60.Text = "所得税"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(217, 461)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(34, 11)
        Me.Label58.TabIndex = 97
        Me.Label58.Text = "賞　与"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(259, 461)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 11)
        Me.Label59.TabIndex = 97
        Me.Label59.Text = "社会保険"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(1666, 140)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 11)
        Me.Label57.TabIndex = 97
        Me.Label57.Text = "所得税"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(1609, 140)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 11)
        Me.Label56.TabIndex = 97
        Me.Label56.Text = "社会保険"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(1268, 140)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(34, 11)
        Me.Label49.TabIndex = 97
        Me.Label49.Text = "給　与"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(1518, 140)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 11)
        Me.Label55.TabIndex = 97
        Me.Label55.Text = "所得税"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(1309, 140)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(49, 11)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "社会保険"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(1569, 140)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(34, 11)
        Me.Label54.TabIndex = 97
        Me.Label54.Text = "給　与"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(1367, 140)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(38, 11)
        Me.Label51.TabIndex = 97
        Me.Label51.Text = "所得税"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(1459, 140)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 11)
        Me.Label53.TabIndex = 97
        Me.Label53.Text = "社会保険"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(1418, 140)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 11)
        Me.Label52.TabIndex = 97
        Me.Label52.Text = "給　与"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(1214, 140)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 11)
        Me.Label48.TabIndex = 97
        Me.Label48.Text = "所得税"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(1159, 140)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 11)
        Me.Label47.TabIndex = 97
        Me.Label47.Text = "社会保険"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(1068, 140)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 11)
        Me.Label45.TabIndex = 97
        Me.Label45.Text = "所得税"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(1118, 140)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 11)
        Me.Label46.TabIndex = 97
        Me.Label46.Text = "給　与"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(1009, 140)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 11)
        Me.Label44.TabIndex = 97
        Me.Label44.Text = "社会保険"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(967, 140)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 11)
        Me.Label43.TabIndex = 97
        Me.Label43.Text = "給　与"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(916, 140)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 11)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "所得税"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(859, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(49, 11)
        Me.Label41.TabIndex = 97
        Me.Label41.Text = "社会保険"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(819, 140)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 11)
        Me.Label40.TabIndex = 97
        Me.Label40.Text = "給　与"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(765, 140)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 11)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "所得税"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(709, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 11)
        Me.Label36.TabIndex = 97
        Me.Label36.Text = "社会保険"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(668, 140)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 11)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "給　与"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(614, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 11)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "所得税"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(559, 140)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 11)
        Me.Label33.TabIndex = 97
        Me.Label33.Text = "社会保険"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(466, 140)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 11)
        Me.Label31.TabIndex = 97
        Me.Label31.Text = "所得税"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(517, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 11)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "給　与"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(409, 140)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 11)
        Me.Label30.TabIndex = 97
        Me.Label30.Text = "社会保険"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(367, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 11)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "給　与"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(314, 140)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 11)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "所得税"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(259, 140)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 11)
        Me.Label27.TabIndex = 97
        Me.Label27.Text = "社会保険"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(217, 140)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 11)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "給　与"
        '
        'txt住所10
        '
        Me.txt住所10.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所10.Location = New System.Drawing.Point(1563, 98)
        Me.txt住所10.Multiline = True
        Me.txt住所10.Name = "txt住所10"
        Me.txt住所10.Size = New System.Drawing.Size(143, 30)
        Me.txt住所10.TabIndex = 3
        '
        'txt氏名10
        '
        Me.txt氏名10.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名10.Location = New System.Drawing.Point(1563, 76)
        Me.txt氏名10.Name = "txt氏名10"
        Me.txt氏名10.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名10.TabIndex = 3
        Me.txt氏名10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所9
        '
        Me.txt住所9.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所9.Location = New System.Drawing.Point(1412, 98)
        Me.txt住所9.Multiline = True
        Me.txt住所9.Name = "txt住所9"
        Me.txt住所9.Size = New System.Drawing.Size(143, 30)
        Me.txt住所9.TabIndex = 3
        '
        'txt氏名9
        '
        Me.txt氏名9.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名9.Location = New System.Drawing.Point(1412, 76)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名9.TabIndex = 3
        Me.txt氏名9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所8
        '
        Me.txt住所8.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所8.Location = New System.Drawing.Point(1262, 98)
        Me.txt住所8.Multiline = True
        Me.txt住所8.Name = "txt住所8"
        Me.txt住所8.Size = New System.Drawing.Size(143, 30)
        Me.txt住所8.TabIndex = 3
        '
        'txt氏名8
        '
        Me.txt氏名8.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名8.Location = New System.Drawing.Point(1262, 76)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名8.TabIndex = 3
        Me.txt氏名8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所7
        '
        Me.txt住所7.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所7.Location = New System.Drawing.Point(1111, 98)
        Me.txt住所7.Multiline = True
        Me.txt住所7.Name = "txt住所7"
        Me.txt住所7.Size = New System.Drawing.Size(143, 30)
        Me.txt住所7.TabIndex = 3
        '
        'txt氏名7
        '
        Me.txt氏名7.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名7.Location = New System.Drawing.Point(1111, 76)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名7.TabIndex = 3
        Me.txt氏名7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所6
        '
        Me.txt住所6.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所6.Location = New System.Drawing.Point(963, 98)
        Me.txt住所6.Multiline = True
        Me.txt住所6.Name = "txt住所6"
        Me.txt住所6.Size = New System.Drawing.Size(143, 30)
        Me.txt住所6.TabIndex = 3
        '
        'txt氏名6
        '
        Me.txt氏名6.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名6.Location = New System.Drawing.Point(963, 76)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名6.TabIndex = 3
        Me.txt氏名6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所5
        '
        Me.txt住所5.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所5.Location = New System.Drawing.Point(814, 98)
        Me.txt住所5.Multiline = True
        Me.txt住所5.Name = "txt住所5"
        Me.txt住所5.Size = New System.Drawing.Size(143, 30)
        Me.txt住所5.TabIndex = 3
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(814, 76)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名5.TabIndex = 3
        Me.txt氏名5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox466
        '
        Me.TextBox466.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox466.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox466.Location = New System.Drawing.Point(1611, 139)
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New System.Drawing.Size(45, 12)
        Me.TextBox466.TabIndex = 3
        Me.TextBox466.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月10
        '
        Me.txt給与社会保険3月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月10.Location = New System.Drawing.Point(1613, 222)
        Me.txt給与社会保険3月10.Name = "txt給与社会保険3月10"
        Me.txt給与社会保険3月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月10.TabIndex = 3
        Me.txt給与社会保険3月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月10
        '
        Me.txt賞与社会保険A月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月10.Location = New System.Drawing.Point(1613, 480)
        Me.txt賞与社会保険A月10.Name = "txt賞与社会保険A月10"
        Me.txt賞与社会保険A月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月10.TabIndex = 3
        Me.txt賞与社会保険A月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月10
        '
        Me.txt給与社会保険10月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月10.Location = New System.Drawing.Point(1613, 370)
        Me.txt給与社会保険10月10.Name = "txt給与社会保険10月10"
        Me.txt給与社会保険10月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月10.TabIndex = 3
        Me.txt給与社会保険10月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月10
        '
        Me.txt給与社会保険7月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月10.Location = New System.Drawing.Point(1613, 307)
        Me.txt給与社会保険7月10.Name = "txt給与社会保険7月10"
        Me.txt給与社会保険7月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月10.TabIndex = 3
        Me.txt給与社会保険7月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月10
        '
        Me.txt給与社会保険2月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月10.Location = New System.Drawing.Point(1613, 203)
        Me.txt給与社会保険2月10.Name = "txt給与社会保険2月10"
        Me.txt給与社会保険2月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月10.TabIndex = 3
        Me.txt給与社会保険2月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月10
        '
        Me.txt給与社会保険4月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月10.Location = New System.Drawing.Point(1613, 244)
        Me.txt給与社会保険4月10.Name = "txt給与社会保険4月10"
        Me.txt給与社会保険4月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月10.TabIndex = 3
        Me.txt給与社会保険4月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月10
        '
        Me.txt給与社会保険9月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月10.Location = New System.Drawing.Point(1613, 348)
        Me.txt給与社会保険9月10.Name = "txt給与社会保険9月10"
        Me.txt給与社会保険9月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月10.TabIndex = 3
        Me.txt給与社会保険9月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月10
        '
        Me.txt賞与社会保険B月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月10.Location = New System.Drawing.Point(1613, 501)
        Me.txt賞与社会保険B月10.Name = "txt賞与社会保険B月10"
        Me.txt賞与社会保険B月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月10.TabIndex = 3
        Me.txt賞与社会保険B月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計10
        '
        Me.txt給与社会保険小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計10.Location = New System.Drawing.Point(1613, 433)
        Me.txt給与社会保険小計10.Name = "txt給与社会保険小計10"
        Me.txt給与社会保険小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計10.TabIndex = 3
        Me.txt給与社会保険小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月10
        '
        Me.txt給与社会保険12月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月10.Location = New System.Drawing.Point(1613, 412)
        Me.txt給与社会保険12月10.Name = "txt給与社会保険12月10"
        Me.txt給与社会保険12月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月10.TabIndex = 3
        Me.txt給与社会保険12月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月10
        '
        Me.txt給与社会保険6月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月10.Location = New System.Drawing.Point(1613, 286)
        Me.txt給与社会保険6月10.Name = "txt給与社会保険6月10"
        Me.txt給与社会保険6月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月10.TabIndex = 3
        Me.txt給与社会保険6月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険10
        '
        Me.txt前職分社会保険10.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険10.Location = New System.Drawing.Point(1611, 159)
        Me.txt前職分社会保険10.Name = "txt前職分社会保険10"
        Me.txt前職分社会保険10.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険10.TabIndex = 3
        Me.txt前職分社会保険10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月10
        '
        Me.txt給与社会保険5月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月10.Location = New System.Drawing.Point(1613, 265)
        Me.txt給与社会保険5月10.Name = "txt給与社会保険5月10"
        Me.txt給与社会保険5月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月10.TabIndex = 3
        Me.txt給与社会保険5月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月10
        '
        Me.txt給与社会保険8月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月10.Location = New System.Drawing.Point(1613, 328)
        Me.txt給与社会保険8月10.Name = "txt給与社会保険8月10"
        Me.txt給与社会保険8月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月10.TabIndex = 3
        Me.txt給与社会保険8月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月10
        '
        Me.txt給与社会保険11月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月10.Location = New System.Drawing.Point(1613, 390)
        Me.txt給与社会保険11月10.Name = "txt給与社会保険11月10"
        Me.txt給与社会保険11月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月10.TabIndex = 3
        Me.txt給与社会保険11月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月10
        '
        Me.txt給与社会保険1月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月10.Location = New System.Drawing.Point(1613, 181)
        Me.txt給与社会保険1月10.Name = "txt給与社会保険1月10"
        Me.txt給与社会保険1月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月10.TabIndex = 3
        Me.txt給与社会保険1月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox449.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox449.Location = New System.Drawing.Point(1561, 139)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New System.Drawing.Size(45, 12)
        Me.TextBox449.TabIndex = 3
        Me.TextBox449.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月10
        '
        Me.txt給与3月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月10.Location = New System.Drawing.Point(1563, 222)
        Me.txt給与3月10.Name = "txt給与3月10"
        Me.txt給与3月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月10.TabIndex = 3
        Me.txt給与3月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月10
        '
        Me.txt賞与A月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月10.Location = New System.Drawing.Point(1563, 480)
        Me.txt賞与A月10.Name = "txt賞与A月10"
        Me.txt賞与A月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月10.TabIndex = 3
        Me.txt賞与A月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月10
        '
        Me.txt給与10月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月10.Location = New System.Drawing.Point(1563, 370)
        Me.txt給与10月10.Name = "txt給与10月10"
        Me.txt給与10月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月10.TabIndex = 3
        Me.txt給与10月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月10
        '
        Me.txt給与7月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月10.Location = New System.Drawing.Point(1563, 307)
        Me.txt給与7月10.Name = "txt給与7月10"
        Me.txt給与7月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月10.TabIndex = 3
        Me.txt給与7月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月10
        '
        Me.txt給与2月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月10.Location = New System.Drawing.Point(1563, 203)
        Me.txt給与2月10.Name = "txt給与2月10"
        Me.txt給与2月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月10.TabIndex = 3
        Me.txt給与2月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月10
        '
        Me.txt給与4月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月10.Location = New System.Drawing.Point(1563, 244)
        Me.txt給与4月10.Name = "txt給与4月10"
        Me.txt給与4月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月10.TabIndex = 3
        Me.txt給与4月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月10
        '
        Me.txt給与9月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月10.Location = New System.Drawing.Point(1563, 348)
        Me.txt給与9月10.Name = "txt給与9月10"
        Me.txt給与9月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月10.TabIndex = 3
        Me.txt給与9月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月10
        '
        Me.txt賞与B月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月10.Location = New System.Drawing.Point(1563, 501)
        Me.txt賞与B月10.Name = "txt賞与B月10"
        Me.txt賞与B月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月10.TabIndex = 3
        Me.txt賞与B月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計10
        '
        Me.txt給与小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計10.Location = New System.Drawing.Point(1563, 433)
        Me.txt給与小計10.Name = "txt給与小計10"
        Me.txt給与小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計10.TabIndex = 3
        Me.txt給与小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月10
        '
        Me.txt給与12月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月10.Location = New System.Drawing.Point(1563, 412)
        Me.txt給与12月10.Name = "txt給与12月10"
        Me.txt給与12月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月10.TabIndex = 3
        Me.txt給与12月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月10
        '
        Me.txt給与6月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月10.Location = New System.Drawing.Point(1563, 286)
        Me.txt給与6月10.Name = "txt給与6月10"
        Me.txt給与6月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月10.TabIndex = 3
        Me.txt給与6月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与10
        '
        Me.txt前職分給与10.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与10.Location = New System.Drawing.Point(1561, 159)
        Me.txt前職分給与10.Name = "txt前職分給与10"
        Me.txt前職分給与10.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与10.TabIndex = 3
        Me.txt前職分給与10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月10
        '
        Me.txt給与5月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月10.Location = New System.Drawing.Point(1563, 265)
        Me.txt給与5月10.Name = "txt給与5月10"
        Me.txt給与5月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月10.TabIndex = 3
    End Sub

End Class
