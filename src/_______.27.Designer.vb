Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txt給与社会保険1月4
        '
        Me.txt給与社会保険1月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月4
        '
        Me.txt賞与A月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月4.Location = New System.Drawing.Point(662, 481)
        Me.txt賞与A月4.Name = "txt賞与A月4"
        Me.txt賞与A月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月4.TabIndex = 3
        Me.txt賞与A月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計4
        '
        Me.txt給与所得税小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計4.Location = New System.Drawing.Point(763, 433)
        Me.txt給与所得税小計4.Name = "txt給与所得税小計4"
        Me.txt給与所得税小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計4.TabIndex = 3
        Me.txt給与所得税小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月4
        '
        Me.txt給与4月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月4.Location = New System.Drawing.Point(662, 245)
        Me.txt給与4月4.Name = "txt給与4月4"
        Me.txt給与4月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月4.TabIndex = 3
        Me.txt給与4月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月4
        '
        Me.txt給与1月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月4.Location = New System.Drawing.Point(662, 182)
        Me.txt給与1月4.Name = "txt給与1月4"
        Me.txt給与1月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月4.TabIndex = 3
        Me.txt給与1月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月4
        '
        Me.txt給与所得税9月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月4.Location = New System.Drawing.Point(763, 348)
        Me.txt給与所得税9月4.Name = "txt給与所得税9月4"
        Me.txt給与所得税9月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月4.TabIndex = 3
        Me.txt給与所得税9月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月4
        '
        Me.txt給与社会保険10月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月4.Location = New System.Drawing.Point(713, 370)
        Me.txt給与社会保険10月4.Name = "txt給与社会保険10月4"
        Me.txt給与社会保険10月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月4.TabIndex = 3
        Me.txt給与社会保険10月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月4
        '
        Me.txt給与所得税4月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月4.Location = New System.Drawing.Point(763, 244)
        Me.txt給与所得税4月4.Name = "txt給与所得税4月4"
        Me.txt給与所得税4月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月4.TabIndex = 3
        Me.txt給与所得税4月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月4
        '
        Me.txt給与所得税2月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月4.Location = New System.Drawing.Point(763, 203)
        Me.txt給与所得税2月4.Name = "txt給与所得税2月4"
        Me.txt給与所得税2月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月4.TabIndex = 3
        Me.txt給与所得税2月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月4
        '
        Me.txt賞与社会保険A月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月4.Location = New System.Drawing.Point(713, 481)
        Me.txt賞与社会保険A月4.Name = "txt賞与社会保険A月4"
        Me.txt賞与社会保険A月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月4.TabIndex = 3
        Me.txt賞与社会保険A月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計4
        '
        Me.txt給与社会保険小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計4.Location = New System.Drawing.Point(713, 433)
        Me.txt給与社会保険小計4.Name = "txt給与社会保険小計4"
        Me.txt給与社会保険小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計4.TabIndex = 3
        Me.txt給与社会保険小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月4
        '
        Me.txt給与社会保険4月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月4.Location = New System.Drawing.Point(713, 244)
        Me.txt給与社会保険4月4.Name = "txt給与社会保険4月4"
        Me.txt給与社会保険4月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月4.TabIndex = 3
        Me.txt給与社会保険4月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月4
        '
        Me.txt給与社会保険2月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月4.Location = New System.Drawing.Point(713, 203)
        Me.txt給与社会保険2月4.Name = "txt給与社会保険2月4"
        Me.txt給与社会保険2月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月4.TabIndex = 3
        Me.txt給与社会保険2月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月4
        '
        Me.txt給与社会保険9月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月4.Location = New System.Drawing.Point(713, 348)
        Me.txt給与社会保険9月4.Name = "txt給与社会保険9月4"
        Me.txt給与社会保険9月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月4.TabIndex = 3
        Me.txt給与社会保険9月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月4
        '
        Me.txt給与所得税10月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月4.Location = New System.Drawing.Point(763, 370)
        Me.txt給与所得税10月4.Name = "txt給与所得税10月4"
        Me.txt給与所得税10月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月4.TabIndex = 3
        Me.txt給与所得税10月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月4
        '
        Me.txt給与3月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月4.Location = New System.Drawing.Point(662, 223)
        Me.txt給与3月4.Name = "txt給与3月4"
        Me.txt給与3月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月4.TabIndex = 3
        Me.txt給与3月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月4
        '
        Me.txt給与2月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月4.Location = New System.Drawing.Point(662, 204)
        Me.txt給与2月4.Name = "txt給与2月4"
        Me.txt給与2月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月4.TabIndex = 3
        Me.txt給与2月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月4
        '
        Me.txt賞与所得税A月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月4.Location = New System.Drawing.Point(763, 480)
        Me.txt賞与所得税A月4.Name = "txt賞与所得税A月4"
        Me.txt賞与所得税A月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月4.TabIndex = 3
        Me.txt賞与所得税A月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計4
        '
        Me.txt給与小計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計4.Location = New System.Drawing.Point(662, 433)
        Me.txt給与小計4.Name = "txt給与小計4"
        Me.txt給与小計4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計4.TabIndex = 3
        Me.txt給与小計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月4
        '
        Me.txt給与社会保険3月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月4.Location = New System.Drawing.Point(713, 222)
        Me.txt給与社会保険3月4.Name = "txt給与社会保険3月4"
        Me.txt給与社会保険3月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月4.TabIndex = 3
        Me.txt給与社会保険3月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月4
        '
        Me.txt給与所得税3月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月4.Location = New System.Drawing.Point(763, 222)
        Me.txt給与所得税3月4.Name = "txt給与所得税3月4"
        Me.txt給与所得税3月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月4.TabIndex = 3
        Me.txt給与所得税3月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月4
        '
        Me.txt給与9月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月4.Location = New System.Drawing.Point(662, 349)
        Me.txt給与9月4.Name = "txt給与9月4"
        Me.txt給与9月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月4.TabIndex = 3
        Me.txt給与9月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月3
        '
        Me.txt賞与B月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月3.Location = New System.Drawing.Point(512, 502)
        Me.txt賞与B月3.Name = "txt賞与B月3"
        Me.txt賞与B月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月3.TabIndex = 3
        Me.txt賞与B月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月3
        '
        Me.txt給与11月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月3.Location = New System.Drawing.Point(512, 391)
        Me.txt給与11月3.Name = "txt給与11月3"
        Me.txt給与11月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月3.TabIndex = 3
        Me.txt給与11月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月3
        '
        Me.txt給与社会保険12月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月3.Location = New System.Drawing.Point(563, 411)
        Me.txt給与社会保険12月3.Name = "txt給与社会保険12月3"
        Me.txt給与社会保険12月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月3.TabIndex = 3
        Me.txt給与社会保険12月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月3
        '
        Me.txt給与社会保険11月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月3.Location = New System.Drawing.Point(563, 390)
        Me.txt給与社会保険11月3.Name = "txt給与社会保険11月3"
        Me.txt給与社会保険11月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月3.TabIndex = 3
        Me.txt給与社会保険11月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険3
        '
        Me.txt前職分社会保険3.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険3.Location = New System.Drawing.Point(561, 159)
        Me.txt前職分社会保険3.Name = "txt前職分社会保険3"
        Me.txt前職分社会保険3.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険3.TabIndex = 3
        Me.txt前職分社会保険3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月3
        '
        Me.txt給与所得税12月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月3.Location = New System.Drawing.Point(613, 412)
        Me.txt給与所得税12月3.Name = "txt給与所得税12月3"
        Me.txt給与所得税12月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月3.TabIndex = 3
        Me.txt給与所得税12月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税3
        '
        Me.txt前職分所得税3.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税3.Location = New System.Drawing.Point(611, 159)
        Me.txt前職分所得税3.Name = "txt前職分所得税3"
        Me.txt前職分所得税3.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税3.TabIndex = 3
        Me.txt前職分所得税3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月3
        '
        Me.txt給与所得税11月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月3.Location = New System.Drawing.Point(613, 390)
        Me.txt給与所得税11月3.Name = "txt給与所得税11月3"
        Me.txt給与所得税11月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月3.TabIndex = 3
        Me.txt給与所得税11月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与3
        '
        Me.txt前職分給与3.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与3.Location = New System.Drawing.Point(510, 160)
        Me.txt前職分給与3.Name = "txt前職分給与3"
        Me.txt前職分給与3.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与3.TabIndex = 3
        Me.txt前職分給与3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月3
        '
        Me.txt給与12月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月3.Location = New System.Drawing.Point(512, 412)
        Me.txt給与12月3.Name = "txt給与12月3"
        Me.txt給与12月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月3.TabIndex = 3
        Me.txt給与12月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月3
        '
        Me.txt給与所得税1月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月3.Location = New System.Drawing.Point(613, 181)
        Me.txt給与所得税1月3.Name = "txt給与所得税1月3"
        Me.txt給与所得税1月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月3.TabIndex = 3
        Me.txt給与所得税1月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月3
        '
        Me.txt給与10月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月3.Location = New System.Drawing.Point(512, 371)
        Me.txt給与10月3.Name = "txt給与10月3"
        Me.txt給与10月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月3.TabIndex = 3
        Me.txt給与10月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月3
        '
        Me.txt給与社会保険1月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月3.Location = New System.Drawing.Point(563, 181)
        Me.txt給与社会保険1月3.Name = "txt給与社会保険1月3"
        Me.txt給与社会保険1月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月3.TabIndex = 3
        Me.txt給与社会保険1月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計3
        '
        Me.txt給与所得税小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計3.Location = New System.Drawing.Point(613, 433)
        Me.txt給与所得税小計3.Name = "txt給与所得税小計3"
        Me.txt給与所得税小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計3.TabIndex = 3
        Me.txt給与所得税小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月3
        '
        Me.txt給与1月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月3.Location = New System.Drawing.Point(512, 182)
        Me.txt給与1月3.Name = "txt給与1月3"
        Me.txt給与1月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月3.TabIndex = 3
        Me.txt給与1月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月3
        '
        Me.txt給与社会保険10月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月3.Location = New System.Drawing.Point(563, 370)
        Me.txt給与社会保険10月3.Name = "txt給与社会保険10月3"
        Me.txt給与社会保険10月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月3.TabIndex = 3
        Me.txt給与社会保険10月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月3
        '
        Me.txt給与所得税2月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月3.Location = New System.Drawing.Point(613, 203)
        Me.txt給与所得税2月3.Name = "txt給与所得税2月3"
        Me.txt給与所得税2月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月3.TabIndex = 3
        Me.txt給与所得税2月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計3
        '
        Me.txt給与社会保険小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計3.Location = New System.Drawing.Point(563, 433)
        Me.txt給与社会保険小計3.Name = "txt給与社会保険小計3"
        Me.txt給与社会保険小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計3.TabIndex = 3
        Me.txt給与社会保険小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月3
        '
        Me.txt給与社会保険2月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月3.Location = New System.Drawing.Point(563, 203)
        Me.txt給与社会保険2月3.Name = "txt給与社会保険2月3"
        Me.txt給与社会保険2月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月3.TabIndex = 3
        Me.txt給与社会保険2月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月3
        '
        Me.txt給与所得税10月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月3.Location = New System.Drawing.Point(613, 370)
        Me.txt給与所得税10月3.Name = "txt給与所得税10月3"
        Me.txt給与所得税10月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月3.TabIndex = 3
        Me.txt給与所得税10月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月3
        '
        Me.txt給与2月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月3.Location = New System.Drawing.Point(512, 204)
        Me.txt給与2月3.Name = "txt給与2月3"
        Me.txt給与2月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月3.TabIndex = 3
        Me.txt給与2月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計3
        '
        Me.txt給与小計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計3.Location = New System.Drawing.Point(512, 433)
        Me.txt給与小計3.Name = "txt給与小計3"
        Me.txt給与小計3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計3.TabIndex = 3
        Me.txt給与小計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月3
        '
        Me.txt給与所得税3月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月3.Location = New System.Drawing.Point(613, 222)
        Me.txt給与所得税3月3.Name = "txt給与所得税3月3"
        Me.txt給与所得税3月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月3.TabIndex = 3
        Me.txt給与所得税3月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月3
        '
        Me.txt給与9月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月3.Location = New System.Drawing.Point(512, 349)
        Me.txt給与9月3.Name = "txt給与9月3"
        Me.txt給与9月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月3.TabIndex = 3
        Me.txt給与9月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月3
        '
        Me.txt給与社会保険3月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月3.Location = New System.Drawing.Point(563, 222)
        Me.txt給与社会保険3月3.Name = "txt給与社会保険3月3"
        Me.txt給与社会保険3月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月3.TabIndex = 3
        Me.txt給与社会保険3月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月3
        '
        Me.txt賞与所得税A月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月3.Location = New System.Drawing.Point(613, 480)
        Me.txt賞与所得税A月3.Name = "txt賞与所得税A月3"
        Me.txt賞与所得税A月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月3.TabIndex = 3
        Me.txt賞与所得税A月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月3
        '
        Me.txt給与3月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月3.Location = New System.Drawing.Point(512, 223)
        Me.txt給与3月3.Name = "txt給与3月3"
        Me.txt給与3月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月3.TabIndex = 3
        Me.txt給与3月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月3
        '
        Me.txt給与社会保険9月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月3.Location = New System.Drawing.Point(563, 348)
        Me.txt給与社会保険9月3.Name = "txt給与社会保険9月3"
        Me.txt給与社会保険9月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月3.TabIndex = 3
        Me.txt給与社会保険9月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月3
        '
        Me.txt給与社会保険4月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月3.Location = New System.Drawing.Point(563, 244)
        Me.txt給与社会保険4月3.Name = "txt給与社会保険4月3"
        Me.txt給与社会保険4月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月3.TabIndex = 3
        Me.txt給与社会保険4月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月3
        '
        Me.txt賞与社会保険A月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月3.Location = New System.Drawing.Point(563, 481)
        Me.txt賞与社会保険A月3.Name = "txt賞与社会保険A月3"
        Me.txt賞与社会保険A月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月3.TabIndex = 3
        Me.txt賞与社会保険A月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月3
        '
        Me.txt給与所得税4月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月3.Location = New System.Drawing.Point(613, 244)
        Me.txt給与所得税4月3.Name = "txt給与所得税4月3"
        Me.txt給与所得税4月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月3.TabIndex = 3
        Me.txt給与所得税4月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月3
        '
        Me.txt給与所得税9月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月3.Location = New System.Drawing.Point(613, 348)
        Me.txt給与所得税9月3.Name = "txt給与所得税9月3"
        Me.txt給与所得税9月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月3.TabIndex = 3
        Me.txt給与所得税9月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月3
        '
        Me.txt給与4月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月3.Location = New System.Drawing.Point(512, 245)
        Me.txt給与4月3.Name = "txt給与4月3"
        Me.txt給与4月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月3.TabIndex = 3
        Me.txt給与4月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月3
        '
        Me.txt賞与A月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月3.Location = New System.Drawing.Point(512, 481)
        Me.txt賞与A月3.Name = "txt賞与A月3"
        Me.txt賞与A月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月3.TabIndex = 3
        Me.txt賞与A月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月3
        '
        Me.txt給与所得税5月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月3.Location = New System.Drawing.Point(613, 265)
        Me.txt給与所得税5月3.Name = "txt給与所得税5月3"
        Me.txt給与所得税5月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月3.TabIndex = 3
        Me.txt給与所得税5月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月3
        '
        Me.txt給与8月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月3.Location = New System.Drawing.Point(512, 329)
        Me.txt給与8月3.Name = "txt給与8月3"
        Me.txt給与8月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月3.TabIndex = 3
        Me.txt給与8月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月3
        '
        Me.txt給与社会保険5月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月3.Location = New System.Drawing.Point(563, 265)
        Me.txt給与社会保険5月3.Name = "txt給与社会保険5月3"
        Me.txt給与社会保険5月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月3.TabIndex = 3
        Me.txt給与社会保険5月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月3
        '
        Me.txt賞与社会保険B月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月3.Location = New System.Drawing.Point(563, 502)
        Me.txt賞与社会保険B月3.Name = "txt賞与社会保険B月3"
        Me.txt賞与社会保険B月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月3.TabIndex = 3
        Me.txt賞与社会保険B月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月3
        '
        Me.txt給与5月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月3.Location = New System.Drawing.Point(512, 265)
        Me.txt給与5月3.Name = "txt給与5月3"
        Me.txt給与5月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月3.TabIndex = 3
        Me.txt給与5月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月3
        '
        Me.txt給与所得税8月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月3.Location = New System.Drawing.Point(613, 328)
        Me.txt給与所得税8月3.Name = "txt給与所得税8月3"
        Me.txt給与所得税8月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月3.TabIndex = 3
        Me.txt給与所得税8月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月3
        '
        Me.txt給与所得税6月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月3.Location = New System.Drawing.Point(613, 286)
        Me.txt給与所得税6月3.Name = "txt給与所得税6月3"
        Me.txt給与所得税6月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月3.TabIndex = 3
        Me.txt給与所得税6月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月3
        '
        Me.txt賞与所得税B月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月3.Location = New System.Drawing.Point(613, 501)
        Me.txt賞与所得税B月3.Name = "txt賞与所得税B月3"
        Me.txt賞与所得税B月3.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月3.TabIndex = 3
        Me.txt賞与所得税B月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月3
        '
        Me.txt給与社会保険6月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月3.Location = New System.Drawing.Point(563, 286)
        Me.txt給与社会保険6月3.Name = "txt給与社会保険6月3"
        Me.txt給与社会保険6月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月3.TabIndex = 3
        Me.txt給与社会保険6月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月3
        '
        Me.txt給与社会保険8月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月3.Location = New System.Drawing.Point(563, 328)
        Me.txt給与社会保険8月3.Name = "txt給与社会保険8月3"
        Me.txt給与社会保険8月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月3.TabIndex = 3
        Me.txt給与社会保険8月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月3
        '
        Me.txt給与6月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月3.Location = New System.Drawing.Point(512, 287)
        Me.txt給与6月3.Name = "txt給与6月3"
        Me.txt給与6月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月3.TabIndex = 3
        Me.txt給与6月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月3
        '
        Me.txt給与7月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月3.Location = New System.Drawing.Point(512, 307)
        Me.txt給与7月3.Name = "txt給与7月3"
        Me.txt給与7月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月3.TabIndex = 3
        Me.txt給与7月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月3
        '
        Me.txt給与所得税7月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月3.Location = New System.Drawing.Point(613, 307)
        Me.txt給与所得税7月3.Name = "txt給与所得税7月3"
        Me.txt給与所得税7月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月3.TabIndex = 3
        Me.txt給与所得税7月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月3
        '
        Me.txt給与社会保険7月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月3.Location = New System.Drawing.Point(563, 307)
        Me.txt給与社会保険7月3.Name = "txt給与社会保険7月3"
        Me.txt給与社会保険7月3.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月3.TabIndex = 3
        Me.txt給与社会保険7月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険2
        '
        Me.txt前職分社会保険2.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険2.Location = New System.Drawing.Point(411, 159)
        Me.txt前職分社会保険2.Name = "txt前職分社会保険2"
        Me.txt前職分社会保険2.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険2.TabIndex = 3
        Me.txt前職分社会保険2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税2
        '
        Me.txt前職分所得税2.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税2.Location = New System.Drawing.Point(461, 159)
        Me.txt前職分所得税2.Name = "txt前職分所得税2"
        Me.txt前職分所得税2.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税2.TabIndex = 3
        Me.txt前職分所得税2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与2
        '
        Me.txt前職分給与2.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与2.Location = New System.Drawing.Point(359, 160)
        Me.txt前職分給与2.Name = "txt前職分給与2"
        Me.txt前職分給与2.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与2.TabIndex = 3
        Me.txt前職分給与2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月2
        '
        Me.txt給与所得税1月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月2.Location = New System.Drawing.Point(463, 181)
        Me.txt給与所得税1月2.Name = "txt給与所得税1月2"
        Me.txt給与所得税1月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月2.TabIndex = 3
        Me.txt給与所得税1月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月2
        '
        Me.txt給与社会保険1月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月2.Location = New System.Drawing.Point(413, 181)
        Me.txt給与社会保険1月2.Name = "txt給与社会保険1月2"
        Me.txt給与社会保険1月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月2.TabIndex = 3
        Me.txt給与社会保険1月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月2
        '
        Me.txt給与1月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月2.Location = New System.Drawing.Point(361, 182)
        Me.txt給与1月2.Name = "txt給与1月2"
        Me.txt給与1月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月2.TabIndex = 3
        Me.txt給与1月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月2
        '
        Me.txt給与所得税2月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月2.Location = New System.Drawing.Point(463, 203)
        Me.txt給与所得税2月2.Name = "txt給与所得税2月2"
        Me.txt給与所得税2月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月2.TabIndex = 3
        Me.txt給与所得税2月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月2
        '
        Me.txt給与社会保険2月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月2.Location = New System.Drawing.Point(413, 203)
        Me.txt給与社会保険2月2.Name = "txt給与社会保険2月2"
        Me.txt給与社会保険2月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月2.TabIndex = 3
        Me.txt給与社会保険2月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月2
        '
        Me.txt給与2月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月2.Location = New System.Drawing.Point(361, 204)
        Me.txt給与2月2.Name = "txt給与2月2"
        Me.txt給与2月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月2.TabIndex = 3
        Me.txt給与2月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月2
        '
        Me.txt給与所得税3月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月2.Location = New System.Drawing.Point(463, 222)
        Me.txt給与所得税3月2.Name = "txt給与所得税3月2"
        Me.txt給与所得税3月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月2.TabIndex = 3
        Me.txt給与所得税3月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月2
        '
        Me.txt給与社会保険3月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月2.Location = New System.Drawing.Point(413, 222)
        Me.txt給与社会保険3月2.Name = "txt給与社会保険3月2"
        Me.txt給与社会保険3月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月2.TabIndex = 3
        Me.txt給与社会保険3月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月2
        '
        Me.txt給与3月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月2.Location = New System.Drawing.Point(361, 223)
        Me.txt給与3月2.Name = "txt給与3月2"
        Me.txt給与3月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月2.TabIndex = 3
        Me.txt給与3月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月2
        '
        Me.txt給与社会保険4月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月2.Location = New System.Drawing.Point(413, 244)
        Me.txt給与社会保険4月2.Name = "txt給与社会保険4月2"
        Me.txt給与社会保険4月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月2.TabIndex = 3
        Me.txt給与社会保険4月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月2
        '
        Me.txt給与所得税4月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月2.Location = New System.Drawing.Point(463, 244)
        Me.txt給与所得税4月2.Name = "txt給与所得税4月2"
        Me.txt給与所得税4月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月2.TabIndex = 3
        Me.txt給与所得税4月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月2
        '
        Me.txt給与4月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月2.Location = New System.Drawing.Point(361, 245)
        Me.txt給与4月2.Name = "txt給与4月2"
        Me.txt給与4月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月2.TabIndex = 3
        Me.txt給与4月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月2
        '
        Me.txt給与所得税5月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月2.Location = New System.Drawing.Point(463, 265)
        Me.txt給与所得税5月2.Name = "txt給与所得税5月2"
        Me.txt給与所得税5月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月2.TabIndex = 3
        Me.txt給与所得税5月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月2
        '
        Me.txt給与社会保険5月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月2.Location = New System.Drawing.Point(413, 265)
        Me.txt給与社会保険5月2.Name = "txt給与社会保険5月2"
        Me.txt給与社会保険5月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月2.TabIndex = 3
        Me.txt給与社会保険5月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月2
        '
        Me.txt給与5月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月2.Location = New System.Drawing.Point(361, 265)
        Me.txt給与5月2.Name = "txt給与5月2"
        Me.txt給与5月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月2.TabIndex = 3
        Me.txt給与5月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月2
        '
        Me.txt給与所得税6月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月2.Location = New System.Drawing.Point(463, 286)
        Me.txt給与所得税6月2.Name = "txt給与所得税6月2"
        Me.txt給与所得税6月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月2.TabIndex = 3
        Me.txt給与所得税6月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月2
        '
        Me.txt給与社会保険6月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月2.Location = New System.Drawing.Point(413, 286)
        Me.txt給与社会保険6月2.Name = "txt給与社会保険6月2"
        Me.txt給与社会保険6月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月2.TabIndex = 3
        Me.txt給与社会保険6月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月2
        '
        Me.txt給与6月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月2.Location = New System.Drawing.Point(361, 287)
        Me.txt給与6月2.Name = "txt給与6月2"
        Me.txt給与6月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月2.TabIndex = 3
        Me.txt給与6月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月2
        '
        Me.txt給与所得税7月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月2.Location = New System.Drawing.Point(463, 307)
        Me.txt給与所得税7月2.Name = "txt給与所得税7月2"
        Me.txt給与所得税7月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月2.TabIndex = 3
        Me.txt給与所得税7月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月2
        '
        Me.txt給与社会保険7月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月2.Location = New System.Drawing.Point(413, 307)
        Me.txt給与社会保険7月2.Name = "txt給与社会保険7月2"
        Me.txt給与社会保険7月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月2.TabIndex = 3
        Me.txt給与社会保険7月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月2
        '
        Me.txt給与7月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月2.Location = New System.Drawing.Point(361, 307)
        Me.txt給与7月2.Name = "txt給与7月2"
        Me.txt給与7月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月2.TabIndex = 3
        Me.txt給与7月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月2
        '
        Me.txt賞与B月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月2.Location = New System.Drawing.Point(361, 502)
        Me.txt賞与B月2.Name = "txt賞与B月2"
        Me.txt賞与B月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月2.TabIndex = 3
        Me.txt賞与B月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月2
        '
        Me.txt給与社会保険8月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月2.Location = New System.Drawing.Point(413, 328)
        Me.txt給与社会保険8月2.Name = "txt給与社会保険8月2"
        Me.txt給与社会保険8月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月2.TabIndex = 3
        Me.txt給与社会保険8月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月2
        '
        Me.txt賞与所得税B月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月2.Location = New System.Drawing.Point(463, 501)
        Me.txt賞与所得税B月2.Name = "txt賞与所得税B月2"
        Me.txt賞与所得税B月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月2.TabIndex = 3
        Me.txt賞与所得税B月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月2
        '
        Me.txt給与所得税8月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月2.Location = New System.Drawing.Point(463, 328)
        Me.txt給与所得税8月2.Name = "txt給与所得税8月2"
        Me.txt給与所得税8月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月2.TabIndex = 3
        Me.txt給与所得税8月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月2
        '
        Me.txt賞与社会保険B月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月2.Location = New System.Drawing.Point(413, 502)
        Me.txt賞与社会保険B月2.Name = "txt賞与社会保険B月2"
        Me.txt賞与社会保険B月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月2.TabIndex = 3
        Me.txt賞与社会保険B月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月2
        '
        Me.txt給与8月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月2.Location = New System.Drawing.Point(361, 329)
        Me.txt給与8月2.Name = "txt給与8月2"
        Me.txt給与8月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月2.TabIndex = 3
        Me.txt給与8月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月2
        '
        Me.txt賞与A月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月2.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
