Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txt給与社会保険2月5
        '
        Me.txt給与社会保険2月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月5
        '
        Me.txt賞与社会保険B月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月5.Location = New System.Drawing.Point(861, 502)
        Me.txt賞与社会保険B月5.Name = "txt賞与社会保険B月5"
        Me.txt賞与社会保険B月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月5.TabIndex = 3
        Me.txt賞与社会保険B月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計5
        '
        Me.txt給与社会保険小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計5.Location = New System.Drawing.Point(861, 433)
        Me.txt給与社会保険小計5.Name = "txt給与社会保険小計5"
        Me.txt給与社会保険小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計5.TabIndex = 3
        Me.txt給与社会保険小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月5
        '
        Me.txt給与社会保険9月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月5.Location = New System.Drawing.Point(861, 349)
        Me.txt給与社会保険9月5.Name = "txt給与社会保険9月5"
        Me.txt給与社会保険9月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月5.TabIndex = 3
        Me.txt給与社会保険9月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月5
        '
        Me.txt給与9月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月5.Location = New System.Drawing.Point(812, 349)
        Me.txt給与9月5.Name = "txt給与9月5"
        Me.txt給与9月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月5.TabIndex = 3
        Me.txt給与9月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月5
        '
        Me.txt給与12月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月5.Location = New System.Drawing.Point(812, 412)
        Me.txt給与12月5.Name = "txt給与12月5"
        Me.txt給与12月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月5.TabIndex = 3
        Me.txt給与12月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与5
        '
        Me.txt前職分給与5.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与5.Location = New System.Drawing.Point(810, 160)
        Me.txt前職分給与5.Name = "txt前職分給与5"
        Me.txt前職分給与5.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与5.TabIndex = 3
        Me.txt前職分給与5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月5
        '
        Me.txt給与5月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月5.Location = New System.Drawing.Point(812, 265)
        Me.txt給与5月5.Name = "txt給与5月5"
        Me.txt給与5月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月5.TabIndex = 3
        Me.txt給与5月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計5
        '
        Me.txt給与小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計5.Location = New System.Drawing.Point(812, 433)
        Me.txt給与小計5.Name = "txt給与小計5"
        Me.txt給与小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計5.TabIndex = 3
        Me.txt給与小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月5
        '
        Me.txt給与8月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月5.Location = New System.Drawing.Point(812, 329)
        Me.txt給与8月5.Name = "txt給与8月5"
        Me.txt給与8月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月5.TabIndex = 3
        Me.txt給与8月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月5
        '
        Me.txt給与10月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月5.Location = New System.Drawing.Point(812, 371)
        Me.txt給与10月5.Name = "txt給与10月5"
        Me.txt給与10月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月5.TabIndex = 3
        Me.txt給与10月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月5
        '
        Me.txt賞与B月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月5.Location = New System.Drawing.Point(812, 502)
        Me.txt賞与B月5.Name = "txt賞与B月5"
        Me.txt賞与B月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月5.TabIndex = 3
        Me.txt賞与B月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月5
        '
        Me.txt賞与A月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月5.Location = New System.Drawing.Point(812, 481)
        Me.txt賞与A月5.Name = "txt賞与A月5"
        Me.txt賞与A月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月5.TabIndex = 3
        Me.txt賞与A月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月5
        '
        Me.txt給与2月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月5.Location = New System.Drawing.Point(812, 204)
        Me.txt給与2月5.Name = "txt給与2月5"
        Me.txt給与2月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月5.TabIndex = 3
        Me.txt給与2月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月5
        '
        Me.txt給与4月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月5.Location = New System.Drawing.Point(812, 245)
        Me.txt給与4月5.Name = "txt給与4月5"
        Me.txt給与4月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月5.TabIndex = 3
        Me.txt給与4月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月5
        '
        Me.txt給与3月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月5.Location = New System.Drawing.Point(812, 223)
        Me.txt給与3月5.Name = "txt給与3月5"
        Me.txt給与3月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月5.TabIndex = 3
        Me.txt給与3月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月5
        '
        Me.txt給与1月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月5.Location = New System.Drawing.Point(812, 182)
        Me.txt給与1月5.Name = "txt給与1月5"
        Me.txt給与1月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月5.TabIndex = 3
        Me.txt給与1月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月5
        '
        Me.txt給与6月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月5.Location = New System.Drawing.Point(812, 287)
        Me.txt給与6月5.Name = "txt給与6月5"
        Me.txt給与6月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月5.TabIndex = 3
        Me.txt給与6月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月5
        '
        Me.txt給与7月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月5.Location = New System.Drawing.Point(812, 307)
        Me.txt給与7月5.Name = "txt給与7月5"
        Me.txt給与7月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月5.TabIndex = 3
        Me.txt給与7月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月5
        '
        Me.txt給与11月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月5.Location = New System.Drawing.Point(812, 391)
        Me.txt給与11月5.Name = "txt給与11月5"
        Me.txt給与11月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月5.TabIndex = 3
        Me.txt給与11月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月6
        '
        Me.txt給与9月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月6.Location = New System.Drawing.Point(962, 349)
        Me.txt給与9月6.Name = "txt給与9月6"
        Me.txt給与9月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月6.TabIndex = 3
        Me.txt給与9月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月9
        '
        Me.txt給与3月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月9.Location = New System.Drawing.Point(1412, 222)
        Me.txt給与3月9.Name = "txt給与3月9"
        Me.txt給与3月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月9.TabIndex = 3
        Me.txt給与3月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月6
        '
        Me.txt給与社会保険3月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月6.Location = New System.Drawing.Point(1013, 222)
        Me.txt給与社会保険3月6.Name = "txt給与社会保険3月6"
        Me.txt給与社会保険3月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月6.TabIndex = 3
        Me.txt給与社会保険3月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計6
        '
        Me.txt給与小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計6.Location = New System.Drawing.Point(962, 433)
        Me.txt給与小計6.Name = "txt給与小計6"
        Me.txt給与小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計6.TabIndex = 3
        Me.txt給与小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月9
        '
        Me.txt賞与A月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月9.Location = New System.Drawing.Point(1412, 480)
        Me.txt賞与A月9.Name = "txt賞与A月9"
        Me.txt賞与A月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月9.TabIndex = 3
        Me.txt賞与A月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月6
        '
        Me.txt賞与B月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月6.Location = New System.Drawing.Point(962, 502)
        Me.txt賞与B月6.Name = "txt賞与B月6"
        Me.txt賞与B月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月6.TabIndex = 3
        Me.txt賞与B月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月6
        '
        Me.txt給与2月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月6.Location = New System.Drawing.Point(962, 204)
        Me.txt給与2月6.Name = "txt給与2月6"
        Me.txt給与2月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月6.TabIndex = 3
        Me.txt給与2月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月6
        '
        Me.txt給与3月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月6.Location = New System.Drawing.Point(962, 223)
        Me.txt給与3月6.Name = "txt給与3月6"
        Me.txt給与3月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月6.TabIndex = 3
        Me.txt給与3月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox209
        '
        Me.TextBox209.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox209.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox209.Location = New System.Drawing.Point(1410, 139)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(45, 12)
        Me.TextBox209.TabIndex = 3
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月9
        '
        Me.txt給与10月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月9.Location = New System.Drawing.Point(1412, 370)
        Me.txt給与10月9.Name = "txt給与10月9"
        Me.txt給与10月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月9.TabIndex = 3
        Me.txt給与10月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月6
        '
        Me.txt給与社会保険7月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月6.Location = New System.Drawing.Point(1013, 307)
        Me.txt給与社会保険7月6.Name = "txt給与社会保険7月6"
        Me.txt給与社会保険7月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月6.TabIndex = 3
        Me.txt給与社会保険7月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月6
        '
        Me.txt給与社会保険9月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月6.Location = New System.Drawing.Point(1013, 348)
        Me.txt給与社会保険9月6.Name = "txt給与社会保険9月6"
        Me.txt給与社会保険9月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月6.TabIndex = 3
        Me.txt給与社会保険9月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月6
        '
        Me.txt給与11月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月6.Location = New System.Drawing.Point(962, 391)
        Me.txt給与11月6.Name = "txt給与11月6"
        Me.txt給与11月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月6.TabIndex = 3
        Me.txt給与11月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月6
        '
        Me.txt給与社会保険2月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月6.Location = New System.Drawing.Point(1013, 203)
        Me.txt給与社会保険2月6.Name = "txt給与社会保険2月6"
        Me.txt給与社会保険2月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月6.TabIndex = 3
        Me.txt給与社会保険2月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月9
        '
        Me.txt給与7月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月9.Location = New System.Drawing.Point(1412, 307)
        Me.txt給与7月9.Name = "txt給与7月9"
        Me.txt給与7月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月9.TabIndex = 3
        Me.txt給与7月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月6
        '
        Me.txt給与社会保険4月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月6.Location = New System.Drawing.Point(1013, 244)
        Me.txt給与社会保険4月6.Name = "txt給与社会保険4月6"
        Me.txt給与社会保険4月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月6.TabIndex = 3
        Me.txt給与社会保険4月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計6
        '
        Me.txt給与社会保険小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計6.Location = New System.Drawing.Point(1013, 433)
        Me.txt給与社会保険小計6.Name = "txt給与社会保険小計6"
        Me.txt給与社会保険小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計6.TabIndex = 3
        Me.txt給与社会保険小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月6
        '
        Me.txt給与7月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月6.Location = New System.Drawing.Point(962, 307)
        Me.txt給与7月6.Name = "txt給与7月6"
        Me.txt給与7月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月6.TabIndex = 3
        Me.txt給与7月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月6
        '
        Me.txt賞与社会保険A月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月6.Location = New System.Drawing.Point(1013, 481)
        Me.txt賞与社会保険A月6.Name = "txt賞与社会保険A月6"
        Me.txt賞与社会保険A月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月6.TabIndex = 3
        Me.txt賞与社会保険A月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月6
        '
        Me.txt給与社会保険12月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月6.Location = New System.Drawing.Point(1013, 411)
        Me.txt給与社会保険12月6.Name = "txt給与社会保険12月6"
        Me.txt給与社会保険12月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月6.TabIndex = 3
        Me.txt給与社会保険12月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月9
        '
        Me.txt給与2月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月9.Location = New System.Drawing.Point(1412, 203)
        Me.txt給与2月9.Name = "txt給与2月9"
        Me.txt給与2月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月9.TabIndex = 3
        Me.txt給与2月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月6
        '
        Me.txt給与6月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月6.Location = New System.Drawing.Point(962, 287)
        Me.txt給与6月6.Name = "txt給与6月6"
        Me.txt給与6月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月6.TabIndex = 3
        Me.txt給与6月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月9
        '
        Me.txt給与4月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月9.Location = New System.Drawing.Point(1412, 244)
        Me.txt給与4月9.Name = "txt給与4月9"
        Me.txt給与4月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月9.TabIndex = 3
        Me.txt給与4月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月6
        '
        Me.txt給与社会保険8月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月6.Location = New System.Drawing.Point(1013, 328)
        Me.txt給与社会保険8月6.Name = "txt給与社会保険8月6"
        Me.txt給与社会保険8月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月6.TabIndex = 3
        Me.txt給与社会保険8月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月6
        '
        Me.txt給与社会保険10月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月6.Location = New System.Drawing.Point(1013, 370)
        Me.txt給与社会保険10月6.Name = "txt給与社会保険10月6"
        Me.txt給与社会保険10月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月6.TabIndex = 3
        Me.txt給与社会保険10月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月6
        '
        Me.txt給与社会保険11月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月6.Location = New System.Drawing.Point(1013, 390)
        Me.txt給与社会保険11月6.Name = "txt給与社会保険11月6"
        Me.txt給与社会保険11月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月6.TabIndex = 3
        Me.txt給与社会保険11月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月9
        '
        Me.txt給与9月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月9.Location = New System.Drawing.Point(1412, 348)
        Me.txt給与9月9.Name = "txt給与9月9"
        Me.txt給与9月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月9.TabIndex = 3
        Me.txt給与9月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月6
        '
        Me.txt給与社会保険6月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月6.Location = New System.Drawing.Point(1013, 286)
        Me.txt給与社会保険6月6.Name = "txt給与社会保険6月6"
        Me.txt給与社会保険6月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月6.TabIndex = 3
        Me.txt給与社会保険6月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月6
        '
        Me.txt給与1月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月6.Location = New System.Drawing.Point(962, 182)
        Me.txt給与1月6.Name = "txt給与1月6"
        Me.txt給与1月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月6.TabIndex = 3
        Me.txt給与1月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険6
        '
        Me.txt前職分社会保険6.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険6.Location = New System.Drawing.Point(1011, 159)
        Me.txt前職分社会保険6.Name = "txt前職分社会保険6"
        Me.txt前職分社会保険6.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険6.TabIndex = 3
        Me.txt前職分社会保険6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月6
        '
        Me.txt給与4月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月6.Location = New System.Drawing.Point(962, 245)
        Me.txt給与4月6.Name = "txt給与4月6"
        Me.txt給与4月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月6.TabIndex = 3
        Me.txt給与4月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月9
        '
        Me.txt賞与B月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月9.Location = New System.Drawing.Point(1412, 501)
        Me.txt賞与B月9.Name = "txt賞与B月9"
        Me.txt賞与B月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月9.TabIndex = 3
        Me.txt賞与B月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計9
        '
        Me.txt給与小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計9.Location = New System.Drawing.Point(1412, 433)
        Me.txt給与小計9.Name = "txt給与小計9"
        Me.txt給与小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計9.TabIndex = 3
        Me.txt給与小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月9
        '
        Me.txt給与12月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月9.Location = New System.Drawing.Point(1412, 412)
        Me.txt給与12月9.Name = "txt給与12月9"
        Me.txt給与12月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月9.TabIndex = 3
        Me.txt給与12月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月6
        '
        Me.txt賞与A月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月6.Location = New System.Drawing.Point(962, 481)
        Me.txt賞与A月6.Name = "txt賞与A月6"
        Me.txt賞与A月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月6.TabIndex = 3
        Me.txt賞与A月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月9
        '
        Me.txt給与6月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月9.Location = New System.Drawing.Point(1412, 286)
        Me.txt給与6月9.Name = "txt給与6月9"
        Me.txt給与6月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月9.TabIndex = 3
        Me.txt給与6月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月6
        '
        Me.txt給与社会保険1月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月6.Location = New System.Drawing.Point(1013, 181)
        Me.txt給与社会保険1月6.Name = "txt給与社会保険1月6"
        Me.txt給与社会保険1月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月6.TabIndex = 3
        Me.txt給与社会保険1月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与9
        '
        Me.txt前職分給与9.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与9.Location = New System.Drawing.Point(1410, 159)
        Me.txt前職分給与9.Name = "txt前職分給与9"
        Me.txt前職分給与9.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与9.TabIndex = 3
        Me.txt前職分給与9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月9
        '
        Me.txt給与5月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月9.Location = New System.Drawing.Point(1412, 265)
        Me.txt給与5月9.Name = "txt給与5月9"
        Me.txt給与5月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月9.TabIndex = 3
        Me.txt給与5月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月9
        '
        Me.txt給与8月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月9.Location = New System.Drawing.Point(1412, 328)
        Me.txt給与8月9.Name = "txt給与8月9"
        Me.txt給与8月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月9.TabIndex = 3
        Me.txt給与8月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月6
        '
        Me.txt給与10月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月6.Location = New System.Drawing.Point(962, 371)
        Me.txt給与10月6.Name = "txt給与10月6"
        Me.txt給与10月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月6.TabIndex = 3
        Me.txt給与10月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月9
        '
        Me.txt給与11月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月9.Location = New System.Drawing.Point(1412, 390)
        Me.txt給与11月9.Name = "txt給与11月9"
        Me.txt給与11月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月9.TabIndex = 3
        Me.txt給与11月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月6
        '
        Me.txt給与8月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月6.Location = New System.Drawing.Point(962, 329)
        Me.txt給与8月6.Name = "txt給与8月6"
        Me.txt給与8月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月6.TabIndex = 3
        Me.txt給与8月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月6
        '
        Me.txt給与5月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月6.Location = New System.Drawing.Point(962, 265)
        Me.txt給与5月6.Name = "txt給与5月6"
        Me.txt給与5月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月6.TabIndex = 3
        Me.txt給与5月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月9
        '
        Me.txt給与1月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月9.Location = New System.Drawing.Point(1412, 181)
        Me.txt給与1月9.Name = "txt給与1月9"
        Me.txt給与1月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月9.TabIndex = 3
        Me.txt給与1月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与6
        '
        Me.txt前職分給与6.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与6.Location = New System.Drawing.Point(960, 160)
        Me.txt前職分給与6.Name = "txt前職分給与6"
        Me.txt前職分給与6.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与6.TabIndex = 3
        Me.txt前職分給与6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月6
        '
        Me.txt給与社会保険5月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月6.Location = New System.Drawing.Point(1013, 265)
        Me.txt給与社会保険5月6.Name = "txt給与社会保険5月6"
        Me.txt給与社会保険5月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月6.TabIndex = 3
        Me.txt給与社会保険5月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月6
        '
        Me.txt賞与社会保険B月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月6.Location = New System.Drawing.Point(1013, 502)
        Me.txt賞与社会保険B月6.Name = "txt賞与社会保険B月6"
        Me.txt賞与社会保険B月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月6.TabIndex = 3
        Me.txt賞与社会保険B月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月6
        '
        Me.txt給与12月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月6.Location = New System.Drawing.Point(962, 412)
        Me.txt給与12月6.Name = "txt給与12月6"
        Me.txt給与12月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月6.TabIndex = 3
        Me.txt給与12月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住所4
        '
        Me.txt住所4.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所4.Location = New System.Drawing.Point(660, 98)
        Me.txt住所4.Multiline = True
        Me.txt住所4.Name = "txt住所4"
        Me.txt住所4.Size = New System.Drawing.Size(143, 30)
        Me.txt住所4.TabIndex = 3
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(660, 76)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名4.TabIndex = 3
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所3
        '
        Me.txt住所3.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所3.Location = New System.Drawing.Point(511, 98)
        Me.txt住所3.Multiline = True
        Me.txt住所3.Name = "txt住所3"
        Me.txt住所3.Size = New System.Drawing.Size(143, 30)
        Me.txt住所3.TabIndex = 3
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(511, 76)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名3.TabIndex = 3
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt住所2
        '
        Me.txt住所2.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所2.Location = New System.Drawing.Point(362, 98)
        Me.txt住所2.Multiline = True
        Me.txt住所2.Name = "txt住所2"
        Me.txt住所2.Size = New System.Drawing.Size(143, 30)
        Me.txt住所2.TabIndex = 3
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(362, 76)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名2.TabIndex = 3
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt賞与B月4
        '
        Me.txt賞与B月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月4.Location = New System.Drawing.Point(662, 502)
        Me.txt賞与B月4.Name = "txt賞与B月4"
        Me.txt賞与B月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月4.TabIndex = 3
        Me.txt賞与B月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月4
        '
        Me.txt給与社会保険7月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月4.Location = New System.Drawing.Point(713, 307)
        Me.txt給与社会保険7月4.Name = "txt給与社会保険7月4"
        Me.txt給与社会保険7月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月4.TabIndex = 3
        Me.txt給与社会保険7月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月4
        '
        Me.txt給与11月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月4.Location = New System.Drawing.Point(662, 391)
        Me.txt給与11月4.Name = "txt給与11月4"
        Me.txt給与11月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月4.TabIndex = 3
        Me.txt給与11月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月4
        '
        Me.txt給与所得税7月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月4.Location = New System.Drawing.Point(763, 307)
        Me.txt給与所得税7月4.Name = "txt給与所得税7月4"
        Me.txt給与所得税7月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月4.TabIndex = 3
        Me.txt給与所得税7月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月4
        '
        Me.txt給与7月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月4.Location = New System.Drawing.Point(662, 307)
        Me.txt給与7月4.Name = "txt給与7月4"
        Me.txt給与7月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月4.TabIndex = 3
        Me.txt給与7月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月4
        '
        Me.txt給与社会保険12月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月4.Location = New System.Drawing.Point(713, 411)
        Me.txt給与社会保険12月4.Name = "txt給与社会保険12月4"
        Me.txt給与社会保険12月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月4.TabIndex = 3
        Me.txt給与社会保険12月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月4
        '
        Me.txt給与6月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月4.Location = New System.Drawing.Point(662, 287)
        Me.txt給与6月4.Name = "txt給与6月4"
        Me.txt給与6月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月4.TabIndex = 3
        Me.txt給与6月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月4
        '
        Me.txt給与社会保険8月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月4.Location = New System.Drawing.Point(713, 328)
        Me.txt給与社会保険8月4.Name = "txt給与社会保険8月4"
        Me.txt給与社会保険8月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月4.TabIndex = 3
        Me.txt給与社会保険8月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月4
        '
        Me.txt給与社会保険11月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月4.Location = New System.Drawing.Point(713, 390)
        Me.txt給与社会保険11月4.Name = "txt給与社会保険11月4"
        Me.txt給与社会保険11月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月4.TabIndex = 3
        Me.txt給与社会保険11月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月4
        '
        Me.txt給与社会保険6月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月4.Location = New System.Drawing.Point(713, 286)
        Me.txt給与社会保険6月4.Name = "txt給与社会保険6月4"
        Me.txt給与社会保険6月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月4.TabIndex = 3
        Me.txt給与社会保険6月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険4
        '
        Me.txt前職分社会保険4.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険4.Location = New System.Drawing.Point(711, 159)
        Me.txt前職分社会保険4.Name = "txt前職分社会保険4"
        Me.txt前職分社会保険4.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険4.TabIndex = 3
        Me.txt前職分社会保険4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月4
        '
        Me.txt賞与所得税B月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月4.Location = New System.Drawing.Point(763, 501)
        Me.txt賞与所得税B月4.Name = "txt賞与所得税B月4"
        Me.txt賞与所得税B月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月4.TabIndex = 3
        Me.txt賞与所得税B月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月4
        '
        Me.txt給与所得税12月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月4.Location = New System.Drawing.Point(763, 412)
        Me.txt給与所得税12月4.Name = "txt給与所得税12月4"
        Me.txt給与所得税12月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月4.TabIndex = 3
        Me.txt給与所得税12月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月4
        '
        Me.txt給与所得税6月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月4.Location = New System.Drawing.Point(763, 286)
        Me.txt給与所得税6月4.Name = "txt給与所得税6月4"
        Me.txt給与所得税6月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月4.TabIndex = 3
        Me.txt給与所得税6月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税4
        '
        Me.txt前職分所得税4.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税4.Location = New System.Drawing.Point(761, 159)
        Me.txt前職分所得税4.Name = "txt前職分所得税4"
        Me.txt前職分所得税4.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税4.TabIndex = 3
        Me.txt前職分所得税4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月4
        '
        Me.txt給与所得税8月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月4.Location = New System.Drawing.Point(763, 328)
        Me.txt給与所得税8月4.Name = "txt給与所得税8月4"
        Me.txt給与所得税8月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月4.TabIndex = 3
        Me.txt給与所得税8月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月4
        '
        Me.txt給与所得税11月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月4.Location = New System.Drawing.Point(763, 390)
        Me.txt給与所得税11月4.Name = "txt給与所得税11月4"
        Me.txt給与所得税11月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月4.TabIndex = 3
        Me.txt給与所得税11月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月4
        '
        Me.txt給与5月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月4.Location = New System.Drawing.Point(662, 265)
        Me.txt給与5月4.Name = "txt給与5月4"
        Me.txt給与5月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月4.TabIndex = 3
        Me.txt給与5月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与4
        '
        Me.txt前職分給与4.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与4.Location = New System.Drawing.Point(660, 160)
        Me.txt前職分給与4.Name = "txt前職分給与4"
        Me.txt前職分給与4.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与4.TabIndex = 3
        Me.txt前職分給与4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月4
        '
        Me.txt賞与社会保険B月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月4.Location = New System.Drawing.Point(713, 502)
        Me.txt賞与社会保険B月4.Name = "txt賞与社会保険B月4"
        Me.txt賞与社会保険B月4.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月4.TabIndex = 3
        Me.txt賞与社会保険B月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月4
        '
        Me.txt給与12月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月4.Location = New System.Drawing.Point(662, 412)
        Me.txt給与12月4.Name = "txt給与12月4"
        Me.txt給与12月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月4.TabIndex = 3
        Me.txt給与12月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月4
        '
        Me.txt給与社会保険5月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月4.Location = New System.Drawing.Point(713, 265)
        Me.txt給与社会保険5月4.Name = "txt給与社会保険5月4"
        Me.txt給与社会保険5月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月4.TabIndex = 3
        Me.txt給与社会保険5月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月4
        '
        Me.txt給与所得税1月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月4.Location = New System.Drawing.Point(763, 181)
        Me.txt給与所得税1月4.Name = "txt給与所得税1月4"
        Me.txt給与所得税1月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月4.TabIndex = 3
        Me.txt給与所得税1月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月4
        '
        Me.txt給与8月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月4.Location = New System.Drawing.Point(662, 329)
        Me.txt給与8月4.Name = "txt給与8月4"
        Me.txt給与8月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月4.TabIndex = 3
        Me.txt給与8月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月4
        '
        Me.txt給与10月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月4.Location = New System.Drawing.Point(662, 371)
        Me.txt給与10月4.Name = "txt給与10月4"
        Me.txt給与10月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月4.TabIndex = 3
        Me.txt給与10月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月4
        '
        Me.txt給与所得税5月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月4.Location = New System.Drawing.Point(763, 265)
        Me.txt給与所得税5月4.Name = "txt給与所得税5月4"
        Me.txt給与所得税5月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月4.TabIndex = 3
        Me.txt給与所得税5月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月4
        '
        Me.txt給与社会保険1月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月4.Location = New System.Drawing.Point(713, 181)
        Me.txt給与社会保険1月4.Name = "txt給与社会保険1月4"
        Me.txt給与社会保険1月4.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月4.TabIndex = 3

    End Sub
End Class
