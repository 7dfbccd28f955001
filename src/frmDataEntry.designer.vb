Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txt給与所得税4月10
        '
        Me.txt給与所得税4月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月10.Location = New System.Drawing.Point(1662, 244)
        Me.txt給与所得税4月10.Name = "txt給与所得税4月10"
        Me.txt給与所得税4月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月10.TabIndex = 3
        Me.txt給与所得税4月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月10
        '
        Me.txt給与所得税2月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月10.Location = New System.Drawing.Point(1662, 203)
        Me.txt給与所得税2月10.Name = "txt給与所得税2月10"
        Me.txt給与所得税2月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月10.TabIndex = 3
        Me.txt給与所得税2月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月10
        '
        Me.txt給与所得税7月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月10.Location = New System.Drawing.Point(1662, 307)
        Me.txt給与所得税7月10.Name = "txt給与所得税7月10"
        Me.txt給与所得税7月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月10.TabIndex = 3
        Me.txt給与所得税7月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月10
        '
        Me.txt給与所得税10月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月10.Location = New System.Drawing.Point(1662, 370)
        Me.txt給与所得税10月10.Name = "txt給与所得税10月10"
        Me.txt給与所得税10月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月10.TabIndex = 3
        Me.txt給与所得税10月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月10
        '
        Me.txt賞与所得税A月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月10.Location = New System.Drawing.Point(1662, 480)
        Me.txt賞与所得税A月10.Name = "txt賞与所得税A月10"
        Me.txt賞与所得税A月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月10.TabIndex = 3
        Me.txt賞与所得税A月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月10
        '
        Me.txt給与所得税3月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月10.Location = New System.Drawing.Point(1662, 222)
        Me.txt給与所得税3月10.Name = "txt給与所得税3月10"
        Me.txt給与所得税3月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月10.TabIndex = 3
        Me.txt給与所得税3月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月7
        '
        Me.txt給与所得税1月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月7.Location = New System.Drawing.Point(1213, 181)
        Me.txt給与所得税1月7.Name = "txt給与所得税1月7"
        Me.txt給与所得税1月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月7.TabIndex = 3
        Me.txt給与所得税1月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月7
        '
        Me.txt給与所得税11月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月7.Location = New System.Drawing.Point(1213, 390)
        Me.txt給与所得税11月7.Name = "txt給与所得税11月7"
        Me.txt給与所得税11月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月7.TabIndex = 3
        Me.txt給与所得税11月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月7
        '
        Me.txt給与所得税8月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月7.Location = New System.Drawing.Point(1213, 328)
        Me.txt給与所得税8月7.Name = "txt給与所得税8月7"
        Me.txt給与所得税8月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月7.TabIndex = 3
        Me.txt給与所得税8月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月7
        '
        Me.txt給与所得税5月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月7.Location = New System.Drawing.Point(1213, 265)
        Me.txt給与所得税5月7.Name = "txt給与所得税5月7"
        Me.txt給与所得税5月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月7.TabIndex = 3
        Me.txt給与所得税5月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税7
        '
        Me.txt前職分所得税7.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税7.Location = New System.Drawing.Point(1211, 159)
        Me.txt前職分所得税7.Name = "txt前職分所得税7"
        Me.txt前職分所得税7.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税7.TabIndex = 3
        Me.txt前職分所得税7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月7
        '
        Me.txt給与所得税6月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月7.Location = New System.Drawing.Point(1213, 286)
        Me.txt給与所得税6月7.Name = "txt給与所得税6月7"
        Me.txt給与所得税6月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月7.TabIndex = 3
        Me.txt給与所得税6月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月7
        '
        Me.txt給与所得税12月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月7.Location = New System.Drawing.Point(1213, 412)
        Me.txt給与所得税12月7.Name = "txt給与所得税12月7"
        Me.txt給与所得税12月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月7.TabIndex = 3
        Me.txt給与所得税12月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計7
        '
        Me.txt給与所得税小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計7.Location = New System.Drawing.Point(1213, 433)
        Me.txt給与所得税小計7.Name = "txt給与所得税小計7"
        Me.txt給与所得税小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計7.TabIndex = 3
        Me.txt給与所得税小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月7
        '
        Me.txt賞与所得税B月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月7.Location = New System.Drawing.Point(1211, 501)
        Me.txt賞与所得税B月7.Name = "txt賞与所得税B月7"
        Me.txt賞与所得税B月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月7.TabIndex = 3
        Me.txt賞与所得税B月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月7
        '
        Me.txt給与所得税9月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月7.Location = New System.Drawing.Point(1213, 348)
        Me.txt給与所得税9月7.Name = "txt給与所得税9月7"
        Me.txt給与所得税9月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月7.TabIndex = 3
        Me.txt給与所得税9月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月7
        '
        Me.txt給与所得税4月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月7.Location = New System.Drawing.Point(1213, 244)
        Me.txt給与所得税4月7.Name = "txt給与所得税4月7"
        Me.txt給与所得税4月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月7.TabIndex = 3
        Me.txt給与所得税4月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月7
        '
        Me.txt給与所得税2月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月7.Location = New System.Drawing.Point(1213, 203)
        Me.txt給与所得税2月7.Name = "txt給与所得税2月7"
        Me.txt給与所得税2月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月7.TabIndex = 3
        Me.txt給与所得税2月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月7
        '
        Me.txt給与所得税7月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月7.Location = New System.Drawing.Point(1213, 307)
        Me.txt給与所得税7月7.Name = "txt給与所得税7月7"
        Me.txt給与所得税7月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月7.TabIndex = 3
        Me.txt給与所得税7月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月7
        '
        Me.txt給与所得税10月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月7.Location = New System.Drawing.Point(1213, 370)
        Me.txt給与所得税10月7.Name = "txt給与所得税10月7"
        Me.txt給与所得税10月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月7.TabIndex = 3
        Me.txt給与所得税10月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月7
        '
        Me.txt賞与所得税A月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月7.Location = New System.Drawing.Point(1211, 480)
        Me.txt賞与所得税A月7.Name = "txt賞与所得税A月7"
        Me.txt賞与所得税A月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月7.TabIndex = 3
        Me.txt賞与所得税A月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月7
        '
        Me.txt給与所得税3月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月7.Location = New System.Drawing.Point(1213, 222)
        Me.txt給与所得税3月7.Name = "txt給与所得税3月7"
        Me.txt給与所得税3月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月7.TabIndex = 3
        Me.txt給与所得税3月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月7
        '
        Me.txt給与社会保険1月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月7.Location = New System.Drawing.Point(1162, 181)
        Me.txt給与社会保険1月7.Name = "txt給与社会保険1月7"
        Me.txt給与社会保険1月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月7.TabIndex = 3
        Me.txt給与社会保険1月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月7
        '
        Me.txt給与社会保険11月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月7.Location = New System.Drawing.Point(1162, 390)
        Me.txt給与社会保険11月7.Name = "txt給与社会保険11月7"
        Me.txt給与社会保険11月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月7.TabIndex = 3
        Me.txt給与社会保険11月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月7
        '
        Me.txt給与社会保険8月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月7.Location = New System.Drawing.Point(1162, 328)
        Me.txt給与社会保険8月7.Name = "txt給与社会保険8月7"
        Me.txt給与社会保険8月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月7.TabIndex = 3
        Me.txt給与社会保険8月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月7
        '
        Me.txt給与社会保険5月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月7.Location = New System.Drawing.Point(1162, 265)
        Me.txt給与社会保険5月7.Name = "txt給与社会保険5月7"
        Me.txt給与社会保険5月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月7.TabIndex = 3
        Me.txt給与社会保険5月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険7
        '
        Me.txt前職分社会保険7.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険7.Location = New System.Drawing.Point(1160, 159)
        Me.txt前職分社会保険7.Name = "txt前職分社会保険7"
        Me.txt前職分社会保険7.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険7.TabIndex = 3
        Me.txt前職分社会保険7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月7
        '
        Me.txt給与社会保険6月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月7.Location = New System.Drawing.Point(1162, 286)
        Me.txt給与社会保険6月7.Name = "txt給与社会保険6月7"
        Me.txt給与社会保険6月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月7.TabIndex = 3
        Me.txt給与社会保険6月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月7
        '
        Me.txt給与社会保険12月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月7.Location = New System.Drawing.Point(1162, 412)
        Me.txt給与社会保険12月7.Name = "txt給与社会保険12月7"
        Me.txt給与社会保険12月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月7.TabIndex = 3
        Me.txt給与社会保険12月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計7
        '
        Me.txt給与社会保険小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計7.Location = New System.Drawing.Point(1162, 433)
        Me.txt給与社会保険小計7.Name = "txt給与社会保険小計7"
        Me.txt給与社会保険小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計7.TabIndex = 3
        Me.txt給与社会保険小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月7
        '
        Me.txt賞与社会保険B月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月7.Location = New System.Drawing.Point(1162, 501)
        Me.txt賞与社会保険B月7.Name = "txt賞与社会保険B月7"
        Me.txt賞与社会保険B月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月7.TabIndex = 3
        Me.txt賞与社会保険B月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月7
        '
        Me.txt給与社会保険9月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月7.Location = New System.Drawing.Point(1162, 348)
        Me.txt給与社会保険9月7.Name = "txt給与社会保険9月7"
        Me.txt給与社会保険9月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月7.TabIndex = 3
        Me.txt給与社会保険9月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月7
        '
        Me.txt給与社会保険4月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月7.Location = New System.Drawing.Point(1162, 244)
        Me.txt給与社会保険4月7.Name = "txt給与社会保険4月7"
        Me.txt給与社会保険4月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月7.TabIndex = 3
        Me.txt給与社会保険4月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月7
        '
        Me.txt給与社会保険2月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月7.Location = New System.Drawing.Point(1162, 203)
        Me.txt給与社会保険2月7.Name = "txt給与社会保険2月7"
        Me.txt給与社会保険2月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月7.TabIndex = 3
        Me.txt給与社会保険2月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月7
        '
        Me.txt給与社会保険7月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月7.Location = New System.Drawing.Point(1162, 307)
        Me.txt給与社会保険7月7.Name = "txt給与社会保険7月7"
        Me.txt給与社会保険7月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月7.TabIndex = 3
        Me.txt給与社会保険7月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月7
        '
        Me.txt給与社会保険10月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月7.Location = New System.Drawing.Point(1162, 370)
        Me.txt給与社会保険10月7.Name = "txt給与社会保険10月7"
        Me.txt給与社会保険10月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月7.TabIndex = 3
        Me.txt給与社会保険10月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月7
        '
        Me.txt賞与社会保険A月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月7.Location = New System.Drawing.Point(1162, 480)
        Me.txt賞与社会保険A月7.Name = "txt賞与社会保険A月7"
        Me.txt賞与社会保険A月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月7.TabIndex = 3
        Me.txt賞与社会保険A月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月7
        '
        Me.txt給与社会保険3月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月7.Location = New System.Drawing.Point(1162, 222)
        Me.txt給与社会保険3月7.Name = "txt給与社会保険3月7"
        Me.txt給与社会保険3月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月7.TabIndex = 3
        Me.txt給与社会保険3月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月7
        '
        Me.txt給与1月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月7.Location = New System.Drawing.Point(1113, 181)
        Me.txt給与1月7.Name = "txt給与1月7"
        Me.txt給与1月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月7.TabIndex = 3
        Me.txt給与1月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月7
        '
        Me.txt給与11月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月7.Location = New System.Drawing.Point(1113, 390)
        Me.txt給与11月7.Name = "txt給与11月7"
        Me.txt給与11月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月7.TabIndex = 3
        Me.txt給与11月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月7
        '
        Me.txt給与8月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月7.Location = New System.Drawing.Point(1113, 328)
        Me.txt給与8月7.Name = "txt給与8月7"
        Me.txt給与8月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月7.TabIndex = 3
        Me.txt給与8月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月7
        '
        Me.txt給与5月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月7.Location = New System.Drawing.Point(1113, 265)
        Me.txt給与5月7.Name = "txt給与5月7"
        Me.txt給与5月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月7.TabIndex = 3
        Me.txt給与5月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与7
        '
        Me.txt前職分給与7.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与7.Location = New System.Drawing.Point(1111, 159)
        Me.txt前職分給与7.Name = "txt前職分給与7"
        Me.txt前職分給与7.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与7.TabIndex = 3
        Me.txt前職分給与7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月7
        '
        Me.txt給与6月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月7.Location = New System.Drawing.Point(1113, 286)
        Me.txt給与6月7.Name = "txt給与6月7"
        Me.txt給与6月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月7.TabIndex = 3
        Me.txt給与6月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月7
        '
        Me.txt給与12月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月7.Location = New System.Drawing.Point(1113, 412)
        Me.txt給与12月7.Name = "txt給与12月7"
        Me.txt給与12月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月7.TabIndex = 3
        Me.txt給与12月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計7
        '
        Me.txt給与小計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計7.Location = New System.Drawing.Point(1113, 433)
        Me.txt給与小計7.Name = "txt給与小計7"
        Me.txt給与小計7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計7.TabIndex = 3
        Me.txt給与小計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月7
        '
        Me.txt賞与B月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月7.Location = New System.Drawing.Point(1113, 501)
        Me.txt賞与B月7.Name = "txt賞与B月7"
        Me.txt賞与B月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月7.TabIndex = 3
        Me.txt賞与B月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月7
        '
        Me.txt給与9月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月7.Location = New System.Drawing.Point(1113, 348)
        Me.txt給与9月7.Name = "txt給与9月7"
        Me.txt給与9月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月7.TabIndex = 3
        Me.txt給与9月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月7
        '
        Me.txt給与4月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月7.Location = New System.Drawing.Point(1113, 244)
        Me.txt給与4月7.Name = "txt給与4月7"
        Me.txt給与4月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月7.TabIndex = 3
        Me.txt給与4月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月7
        '
        Me.txt給与2月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月7.Location = New System.Drawing.Point(1113, 203)
        Me.txt給与2月7.Name = "txt給与2月7"
        Me.txt給与2月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月7.TabIndex = 3
        Me.txt給与2月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月7
        '
        Me.txt給与7月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月7.Location = New System.Drawing.Point(1113, 307)
        Me.txt給与7月7.Name = "txt給与7月7"
        Me.txt給与7月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月7.TabIndex = 3
        Me.txt給与7月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月7
        '
        Me.txt給与10月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月7.Location = New System.Drawing.Point(1113, 370)
        Me.txt給与10月7.Name = "txt給与10月7"
        Me.txt給与10月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月7.TabIndex = 3
        Me.txt給与10月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月7
        '
        Me.txt賞与A月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月7.Location = New System.Drawing.Point(1113, 480)
        Me.txt賞与A月7.Name = "txt賞与A月7"
        Me.txt賞与A月7.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月7.TabIndex = 3
        Me.txt賞与A月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月7
        '
        Me.txt給与3月7.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月7.Location = New System.Drawing.Point(1113, 222)
        Me.txt給与3月7.Name = "txt給与3月7"
        Me.txt給与3月7.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月7.TabIndex = 3
        Me.txt給与3月7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月6
        '
        Me.txt給与所得税1月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月6.Location = New System.Drawing.Point(1063, 181)
        Me.txt給与所得税1月6.Name = "txt給与所得税1月6"
        Me.txt給与所得税1月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月6.TabIndex = 3
        Me.txt給与所得税1月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月6
        '
        Me.txt給与所得税11月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月6.Location = New System.Drawing.Point(1063, 390)
        Me.txt給与所得税11月6.Name = "txt給与所得税11月6"
        Me.txt給与所得税11月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月6.TabIndex = 3
        Me.txt給与所得税11月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月6
        '
        Me.txt給与所得税8月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月6.Location = New System.Drawing.Point(1063, 328)
        Me.txt給与所得税8月6.Name = "txt給与所得税8月6"
        Me.txt給与所得税8月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月6.TabIndex = 3
        Me.txt給与所得税8月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月6
        '
        Me.txt給与所得税5月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月6.Location = New System.Drawing.Point(1063, 265)
        Me.txt給与所得税5月6.Name = "txt給与所得税5月6"
        Me.txt給与所得税5月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月6.TabIndex = 3
        Me.txt給与所得税5月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税6
        '
        Me.txt前職分所得税6.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税6.Location = New System.Drawing.Point(1061, 159)
        Me.txt前職分所得税6.Name = "txt前職分所得税6"
        Me.txt前職分所得税6.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税6.TabIndex = 3
        Me.txt前職分所得税6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月6
        '
        Me.txt給与所得税6月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月6.Location = New System.Drawing.Point(1063, 286)
        Me.txt給与所得税6月6.Name = "txt給与所得税6月6"
        Me.txt給与所得税6月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月6.TabIndex = 3
        Me.txt給与所得税6月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月6
        '
        Me.txt給与所得税12月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月6.Location = New System.Drawing.Point(1063, 412)
        Me.txt給与所得税12月6.Name = "txt給与所得税12月6"
        Me.txt給与所得税12月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月6.TabIndex = 3
        Me.txt給与所得税12月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計6
        '
        Me.txt給与所得税小計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計6.Location = New System.Drawing.Point(1063, 433)
        Me.txt給与所得税小計6.Name = "txt給与所得税小計6"
        Me.txt給与所得税小計6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計6.TabIndex = 3
        Me.txt給与所得税小計6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月6
        '
        Me.txt賞与所得税B月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月6.Location = New System.Drawing.Point(1063, 501)
        Me.txt賞与所得税B月6.Name = "txt賞与所得税B月6"
        Me.txt賞与所得税B月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月6.TabIndex = 3
        Me.txt賞与所得税B月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月6
        '
        Me.txt給与所得税9月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月6.Location = New System.Drawing.Point(1063, 348)
        Me.txt給与所得税9月6.Name = "txt給与所得税9月6"
        Me.txt給与所得税9月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月6.TabIndex = 3
        Me.txt給与所得税9月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月6
        '
        Me.txt給与所得税4月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月6.Location = New System.Drawing.Point(1063, 244)
        Me.txt給与所得税4月6.Name = "txt給与所得税4月6"
        Me.txt給与所得税4月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月6.TabIndex = 3
        Me.txt給与所得税4月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月6
        '
        Me.txt給与所得税2月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月6.Location = New System.Drawing.Point(1063, 203)
        Me.txt給与所得税2月6.Name = "txt給与所得税2月6"
        Me.txt給与所得税2月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月6.TabIndex = 3
        Me.txt給与所得税2月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月6
        '
        Me.txt給与所得税7月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月6.Location = New System.Drawing.Point(1063, 307)
        Me.txt給与所得税7月6.Name = "txt給与所得税7月6"
        Me.txt給与所得税7月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月6.TabIndex = 3
        Me.txt給与所得税7月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月6
        '
        Me.txt給与所得税10月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月6.Location = New System.Drawing.Point(1063, 370)
        Me.txt給与所得税10月6.Name = "txt給与所得税10月6"
        Me.txt給与所得税10月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月6.TabIndex = 3
        Me.txt給与所得税10月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月6
        '
        Me.txt賞与所得税A月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月6.Location = New System.Drawing.Point(1063, 480)
        Me.txt賞与所得税A月6.Name = "txt賞与所得税A月6"
        Me.txt賞与所得税A月6.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月6.TabIndex = 3
        Me.txt賞与所得税A月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月6
        '
        Me.txt給与所得税3月6.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月6.Location = New System.Drawing.Point(1063, 222)
        Me.txt給与所得税3月6.Name = "txt給与所得税3月6"
        Me.txt給与所得税3月6.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月6.TabIndex = 3
        Me.txt給与所得税3月6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月5
        '
        Me.txt給与所得税12月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月5.Location = New System.Drawing.Point(912, 412)
        Me.txt給与所得税12月5.Name = "txt給与所得税12月5"
        Me.txt給与所得税12月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月5.TabIndex = 3
        Me.txt給与所得税12月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税5
        '
        Me.txt前職分所得税5.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税5.Location = New System.Drawing.Point(910, 160)
        Me.txt前職分所得税5.Name = "txt前職分所得税5"
        Me.txt前職分所得税5.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税5.TabIndex = 3
        Me.txt前職分所得税5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月5
        '
        Me.txt給与所得税5月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月5.Location = New System.Drawing.Point(912, 265)
        Me.txt給与所得税5月5.Name = "txt給与所得税5月5"
        Me.txt給与所得税5月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月5.TabIndex = 3
        Me.txt給与所得税5月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月5
        '
        Me.txt給与所得税8月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月5.Location = New System.Drawing.Point(912, 329)
        Me.txt給与所得税8月5.Name = "txt給与所得税8月5"
        Me.txt給与所得税8月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月5.TabIndex = 3
        Me.txt給与所得税8月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月5
        '
        Me.txt給与所得税10月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月5.Location = New System.Drawing.Point(912, 371)
        Me.txt給与所得税10月5.Name = "txt給与所得税10月5"
        Me.txt給与所得税10月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月5.TabIndex = 3
        Me.txt給与所得税10月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月5
        '
        Me.txt賞与所得税A月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月5.Location = New System.Drawing.Point(912, 481)
        Me.txt賞与所得税A月5.Name = "txt賞与所得税A月5"
        Me.txt賞与所得税A月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月5.TabIndex = 3
        Me.txt賞与所得税A月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月5
        '
        Me.txt給与所得税4月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月5.Location = New System.Drawing.Point(912, 245)
        Me.txt給与所得税4月5.Name = "txt給与所得税4月5"
        Me.txt給与所得税4月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月5.TabIndex = 3
        Me.txt給与所得税4月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月5
        '
        Me.txt給与所得税1月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月5.Location = New System.Drawing.Point(912, 182)
        Me.txt給与所得税1月5.Name = "txt給与所得税1月5"
        Me.txt給与所得税1月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月5.TabIndex = 3
        Me.txt給与所得税1月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月5
        '
        Me.txt給与所得税6月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月5.Location = New System.Drawing.Point(912, 287)
        Me.txt給与所得税6月5.Name = "txt給与所得税6月5"
        Me.txt給与所得税6月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月5.TabIndex = 3
        Me.txt給与所得税6月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月5
        '
        Me.txt給与所得税7月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月5.Location = New System.Drawing.Point(912, 307)
        Me.txt給与所得税7月5.Name = "txt給与所得税7月5"
        Me.txt給与所得税7月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月5.TabIndex = 3
        Me.txt給与所得税7月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月5
        '
        Me.txt給与所得税11月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月5.Location = New System.Drawing.Point(912, 391)
        Me.txt給与所得税11月5.Name = "txt給与所得税11月5"
        Me.txt給与所得税11月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月5.TabIndex = 3
        Me.txt給与所得税11月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月5
        '
        Me.txt給与所得税3月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月5.Location = New System.Drawing.Point(912, 223)
        Me.txt給与所得税3月5.Name = "txt給与所得税3月5"
        Me.txt給与所得税3月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月5.TabIndex = 3
        Me.txt給与所得税3月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月5
        '
        Me.txt給与所得税2月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月5.Location = New System.Drawing.Point(912, 204)
        Me.txt給与所得税2月5.Name = "txt給与所得税2月5"
        Me.txt給与所得税2月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月5.TabIndex = 3
        Me.txt給与所得税2月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月5
        '
        Me.txt賞与所得税B月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月5.Location = New System.Drawing.Point(912, 502)
        Me.txt賞与所得税B月5.Name = "txt賞与所得税B月5"
        Me.txt賞与所得税B月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月5.TabIndex = 3
        Me.txt賞与所得税B月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計5
        '
        Me.txt給与所得税小計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計5.Location = New System.Drawing.Point(912, 433)
        Me.txt給与所得税小計5.Name = "txt給与所得税小計5"
        Me.txt給与所得税小計5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計5.TabIndex = 3
        Me.txt給与所得税小計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月5
        '
        Me.txt給与所得税9月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月5.Location = New System.Drawing.Point(912, 349)
        Me.txt給与所得税9月5.Name = "txt給与所得税9月5"
        Me.txt給与所得税9月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月5.TabIndex = 3
        Me.txt給与所得税9月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月5
        '
        Me.txt給与社会保険12月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月5.Location = New System.Drawing.Point(861, 412)
        Me.txt給与社会保険12月5.Name = "txt給与社会保険12月5"
        Me.txt給与社会保険12月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月5.TabIndex = 3
        Me.txt給与社会保険12月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険5
        '
        Me.txt前職分社会保険5.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険5.Location = New System.Drawing.Point(859, 160)
        Me.txt前職分社会保険5.Name = "txt前職分社会保険5"
        Me.txt前職分社会保険5.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険5.TabIndex = 3
        Me.txt前職分社会保険5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月5
        '
        Me.txt給与社会保険5月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月5.Location = New System.Drawing.Point(861, 265)
        Me.txt給与社会保険5月5.Name = "txt給与社会保険5月5"
        Me.txt給与社会保険5月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月5.TabIndex = 3
        Me.txt給与社会保険5月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月5
        '
        Me.txt給与社会保険8月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月5.Location = New System.Drawing.Point(861, 329)
        Me.txt給与社会保険8月5.Name = "txt給与社会保険8月5"
        Me.txt給与社会保険8月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月5.TabIndex = 3
        Me.txt給与社会保険8月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月5
        '
        Me.txt給与社会保険10月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月5.Location = New System.Drawing.Point(861, 371)
        Me.txt給与社会保険10月5.Name = "txt給与社会保険10月5"
        Me.txt給与社会保険10月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月5.TabIndex = 3
        Me.txt給与社会保険10月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月5
        '
        Me.txt賞与社会保険A月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月5.Location = New System.Drawing.Point(861, 481)
        Me.txt賞与社会保険A月5.Name = "txt賞与社会保険A月5"
        Me.txt賞与社会保険A月5.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月5.TabIndex = 3
        Me.txt賞与社会保険A月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月5
        '
        Me.txt給与社会保険4月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月5.Location = New System.Drawing.Point(861, 245)
        Me.txt給与社会保険4月5.Name = "txt給与社会保険4月5"
        Me.txt給与社会保険4月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月5.TabIndex = 3
        Me.txt給与社会保険4月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月5
        '
        Me.txt給与社会保険1月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月5.Location = New System.Drawing.Point(861, 182)
        Me.txt給与社会保険1月5.Name = "txt給与社会保険1月5"
        Me.txt給与社会保険1月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月5.TabIndex = 3
        Me.txt給与社会保険1月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月5
        '
        Me.txt給与社会保険6月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月5.Location = New System.Drawing.Point(861, 287)
        Me.txt給与社会保険6月5.Name = "txt給与社会保険6月5"
        Me.txt給与社会保険6月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月5.TabIndex = 3
        Me.txt給与社会保険6月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月5
        '
        Me.txt給与社会保険7月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月5.Location = New System.Drawing.Point(861, 307)
        Me.txt給与社会保険7月5.Name = "txt給与社会保険7月5"
        Me.txt給与社会保険7月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月5.TabIndex = 3
        Me.txt給与社会保険7月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月5
        '
        Me.txt給与社会保険11月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月5.Location = New System.Drawing.Point(861, 391)
        Me.txt給与社会保険11月5.Name = "txt給与社会保険11月5"
        Me.txt給与社会保険11月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月5.TabIndex = 3
        Me.txt給与社会保険11月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月5
        '
        Me.txt給与社会保険3月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月5.Location = New System.Drawing.Point(861, 223)
        Me.txt給与社会保険3月5.Name = "txt給与社会保険3月5"
        Me.txt給与社会保険3月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月5.TabIndex = 3
        Me.txt給与社会保険3月5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月5
        '
        Me.txt給与社会保険2月5.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月5.Location = New System.Drawing.Point(861, 204)
        Me.txt給与社会保険2月5.Name = "txt給与社会保険2月5"
        Me.txt給与社会保険2月5.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月5.TabIndex = 3
    End Sub
End Class
