Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txt給与5月10
        '
        Me.txt給与5月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月10
        '
        Me.txt給与8月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月10.Location = New System.Drawing.Point(1563, 328)
        Me.txt給与8月10.Name = "txt給与8月10"
        Me.txt給与8月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月10.TabIndex = 3
        Me.txt給与8月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月10
        '
        Me.txt給与11月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月10.Location = New System.Drawing.Point(1563, 390)
        Me.txt給与11月10.Name = "txt給与11月10"
        Me.txt給与11月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月10.TabIndex = 3
        Me.txt給与11月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月10
        '
        Me.txt給与1月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月10.Location = New System.Drawing.Point(1563, 181)
        Me.txt給与1月10.Name = "txt給与1月10"
        Me.txt給与1月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月10.TabIndex = 3
        Me.txt給与1月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox432.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox432.Location = New System.Drawing.Point(1511, 139)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(45, 12)
        Me.TextBox432.TabIndex = 3
        Me.TextBox432.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月9
        '
        Me.txt給与所得税3月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月9.Location = New System.Drawing.Point(1513, 222)
        Me.txt給与所得税3月9.Name = "txt給与所得税3月9"
        Me.txt給与所得税3月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月9.TabIndex = 3
        Me.txt給与所得税3月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月9
        '
        Me.txt賞与所得税A月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月9.Location = New System.Drawing.Point(1513, 480)
        Me.txt賞与所得税A月9.Name = "txt賞与所得税A月9"
        Me.txt賞与所得税A月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月9.TabIndex = 3
        Me.txt賞与所得税A月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月9
        '
        Me.txt給与所得税10月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月9.Location = New System.Drawing.Point(1513, 370)
        Me.txt給与所得税10月9.Name = "txt給与所得税10月9"
        Me.txt給与所得税10月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月9.TabIndex = 3
        Me.txt給与所得税10月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月9
        '
        Me.txt給与所得税7月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月9.Location = New System.Drawing.Point(1513, 307)
        Me.txt給与所得税7月9.Name = "txt給与所得税7月9"
        Me.txt給与所得税7月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月9.TabIndex = 3
        Me.txt給与所得税7月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月9
        '
        Me.txt給与所得税2月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月9.Location = New System.Drawing.Point(1513, 203)
        Me.txt給与所得税2月9.Name = "txt給与所得税2月9"
        Me.txt給与所得税2月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月9.TabIndex = 3
        Me.txt給与所得税2月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月9
        '
        Me.txt給与所得税4月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月9.Location = New System.Drawing.Point(1513, 244)
        Me.txt給与所得税4月9.Name = "txt給与所得税4月9"
        Me.txt給与所得税4月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月9.TabIndex = 3
        Me.txt給与所得税4月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月9
        '
        Me.txt給与所得税9月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月9.Location = New System.Drawing.Point(1513, 348)
        Me.txt給与所得税9月9.Name = "txt給与所得税9月9"
        Me.txt給与所得税9月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月9.TabIndex = 3
        Me.txt給与所得税9月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月9
        '
        Me.txt賞与所得税B月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月9.Location = New System.Drawing.Point(1513, 501)
        Me.txt賞与所得税B月9.Name = "txt賞与所得税B月9"
        Me.txt賞与所得税B月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月9.TabIndex = 3
        Me.txt賞与所得税B月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計9
        '
        Me.txt給与所得税小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計9.Location = New System.Drawing.Point(1513, 433)
        Me.txt給与所得税小計9.Name = "txt給与所得税小計9"
        Me.txt給与所得税小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計9.TabIndex = 3
        Me.txt給与所得税小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月9
        '
        Me.txt給与所得税12月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月9.Location = New System.Drawing.Point(1513, 412)
        Me.txt給与所得税12月9.Name = "txt給与所得税12月9"
        Me.txt給与所得税12月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月9.TabIndex = 3
        Me.txt給与所得税12月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月9
        '
        Me.txt給与所得税6月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月9.Location = New System.Drawing.Point(1513, 286)
        Me.txt給与所得税6月9.Name = "txt給与所得税6月9"
        Me.txt給与所得税6月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月9.TabIndex = 3
        Me.txt給与所得税6月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税9
        '
        Me.txt前職分所得税9.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税9.Location = New System.Drawing.Point(1511, 159)
        Me.txt前職分所得税9.Name = "txt前職分所得税9"
        Me.txt前職分所得税9.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税9.TabIndex = 3
        Me.txt前職分所得税9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月9
        '
        Me.txt給与所得税5月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月9.Location = New System.Drawing.Point(1513, 265)
        Me.txt給与所得税5月9.Name = "txt給与所得税5月9"
        Me.txt給与所得税5月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月9.TabIndex = 3
        Me.txt給与所得税5月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月9
        '
        Me.txt給与所得税8月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月9.Location = New System.Drawing.Point(1513, 328)
        Me.txt給与所得税8月9.Name = "txt給与所得税8月9"
        Me.txt給与所得税8月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月9.TabIndex = 3
        Me.txt給与所得税8月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月9
        '
        Me.txt給与所得税11月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月9.Location = New System.Drawing.Point(1513, 390)
        Me.txt給与所得税11月9.Name = "txt給与所得税11月9"
        Me.txt給与所得税11月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月9.TabIndex = 3
        Me.txt給与所得税11月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月9
        '
        Me.txt給与所得税1月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月9.Location = New System.Drawing.Point(1513, 181)
        Me.txt給与所得税1月9.Name = "txt給与所得税1月9"
        Me.txt給与所得税1月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月9.TabIndex = 3
        Me.txt給与所得税1月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox415
        '
        Me.TextBox415.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox415.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox415.Location = New System.Drawing.Point(1460, 139)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(45, 12)
        Me.TextBox415.TabIndex = 3
        Me.TextBox415.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月9
        '
        Me.txt給与社会保険3月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月9.Location = New System.Drawing.Point(1462, 222)
        Me.txt給与社会保険3月9.Name = "txt給与社会保険3月9"
        Me.txt給与社会保険3月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月9.TabIndex = 3
        Me.txt給与社会保険3月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月9
        '
        Me.txt賞与社会保険A月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月9.Location = New System.Drawing.Point(1462, 480)
        Me.txt賞与社会保険A月9.Name = "txt賞与社会保険A月9"
        Me.txt賞与社会保険A月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月9.TabIndex = 3
        Me.txt賞与社会保険A月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月9
        '
        Me.txt給与社会保険10月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月9.Location = New System.Drawing.Point(1462, 370)
        Me.txt給与社会保険10月9.Name = "txt給与社会保険10月9"
        Me.txt給与社会保険10月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月9.TabIndex = 3
        Me.txt給与社会保険10月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月9
        '
        Me.txt給与社会保険7月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月9.Location = New System.Drawing.Point(1462, 307)
        Me.txt給与社会保険7月9.Name = "txt給与社会保険7月9"
        Me.txt給与社会保険7月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月9.TabIndex = 3
        Me.txt給与社会保険7月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月9
        '
        Me.txt給与社会保険2月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月9.Location = New System.Drawing.Point(1462, 203)
        Me.txt給与社会保険2月9.Name = "txt給与社会保険2月9"
        Me.txt給与社会保険2月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月9.TabIndex = 3
        Me.txt給与社会保険2月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月9
        '
        Me.txt給与社会保険4月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月9.Location = New System.Drawing.Point(1462, 244)
        Me.txt給与社会保険4月9.Name = "txt給与社会保険4月9"
        Me.txt給与社会保険4月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月9.TabIndex = 3
        Me.txt給与社会保険4月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月9
        '
        Me.txt給与社会保険9月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月9.Location = New System.Drawing.Point(1462, 348)
        Me.txt給与社会保険9月9.Name = "txt給与社会保険9月9"
        Me.txt給与社会保険9月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月9.TabIndex = 3
        Me.txt給与社会保険9月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月9
        '
        Me.txt賞与社会保険B月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月9.Location = New System.Drawing.Point(1462, 501)
        Me.txt賞与社会保険B月9.Name = "txt賞与社会保険B月9"
        Me.txt賞与社会保険B月9.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月9.TabIndex = 3
        Me.txt賞与社会保険B月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計9
        '
        Me.txt給与社会保険小計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計9.Location = New System.Drawing.Point(1462, 433)
        Me.txt給与社会保険小計9.Name = "txt給与社会保険小計9"
        Me.txt給与社会保険小計9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計9.TabIndex = 3
        Me.txt給与社会保険小計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月9
        '
        Me.txt給与社会保険12月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月9.Location = New System.Drawing.Point(1462, 412)
        Me.txt給与社会保険12月9.Name = "txt給与社会保険12月9"
        Me.txt給与社会保険12月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月9.TabIndex = 3
        Me.txt給与社会保険12月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月9
        '
        Me.txt給与社会保険6月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月9.Location = New System.Drawing.Point(1462, 286)
        Me.txt給与社会保険6月9.Name = "txt給与社会保険6月9"
        Me.txt給与社会保険6月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月9.TabIndex = 3
        Me.txt給与社会保険6月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険9
        '
        Me.txt前職分社会保険9.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険9.Location = New System.Drawing.Point(1460, 159)
        Me.txt前職分社会保険9.Name = "txt前職分社会保険9"
        Me.txt前職分社会保険9.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険9.TabIndex = 3
        Me.txt前職分社会保険9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月9
        '
        Me.txt給与社会保険5月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月9.Location = New System.Drawing.Point(1462, 265)
        Me.txt給与社会保険5月9.Name = "txt給与社会保険5月9"
        Me.txt給与社会保険5月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月9.TabIndex = 3
        Me.txt給与社会保険5月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月9
        '
        Me.txt給与社会保険8月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月9.Location = New System.Drawing.Point(1462, 328)
        Me.txt給与社会保険8月9.Name = "txt給与社会保険8月9"
        Me.txt給与社会保険8月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月9.TabIndex = 3
        Me.txt給与社会保険8月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月9
        '
        Me.txt給与社会保険11月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月9.Location = New System.Drawing.Point(1462, 390)
        Me.txt給与社会保険11月9.Name = "txt給与社会保険11月9"
        Me.txt給与社会保険11月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月9.TabIndex = 3
        Me.txt給与社会保険11月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月9
        '
        Me.txt給与社会保険1月9.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月9.Location = New System.Drawing.Point(1462, 181)
        Me.txt給与社会保険1月9.Name = "txt給与社会保険1月9"
        Me.txt給与社会保険1月9.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月9.TabIndex = 3
        Me.txt給与社会保険1月9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox396.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox396.Location = New System.Drawing.Point(1359, 139)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(45, 12)
        Me.TextBox396.TabIndex = 3
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月8
        '
        Me.txt給与所得税1月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月8.Location = New System.Drawing.Point(1361, 181)
        Me.txt給与所得税1月8.Name = "txt給与所得税1月8"
        Me.txt給与所得税1月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月8.TabIndex = 3
        Me.txt給与所得税1月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月8
        '
        Me.txt給与所得税11月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月8.Location = New System.Drawing.Point(1361, 390)
        Me.txt給与所得税11月8.Name = "txt給与所得税11月8"
        Me.txt給与所得税11月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月8.TabIndex = 3
        Me.txt給与所得税11月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月8
        '
        Me.txt給与所得税8月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月8.Location = New System.Drawing.Point(1361, 328)
        Me.txt給与所得税8月8.Name = "txt給与所得税8月8"
        Me.txt給与所得税8月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月8.TabIndex = 3
        Me.txt給与所得税8月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月8
        '
        Me.txt給与所得税5月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月8.Location = New System.Drawing.Point(1361, 265)
        Me.txt給与所得税5月8.Name = "txt給与所得税5月8"
        Me.txt給与所得税5月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月8.TabIndex = 3
        Me.txt給与所得税5月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税8
        '
        Me.txt前職分所得税8.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税8.Location = New System.Drawing.Point(1359, 159)
        Me.txt前職分所得税8.Name = "txt前職分所得税8"
        Me.txt前職分所得税8.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税8.TabIndex = 3
        Me.txt前職分所得税8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月8
        '
        Me.txt給与所得税6月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月8.Location = New System.Drawing.Point(1361, 286)
        Me.txt給与所得税6月8.Name = "txt給与所得税6月8"
        Me.txt給与所得税6月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月8.TabIndex = 3
        Me.txt給与所得税6月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月8
        '
        Me.txt給与所得税12月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月8.Location = New System.Drawing.Point(1361, 412)
        Me.txt給与所得税12月8.Name = "txt給与所得税12月8"
        Me.txt給与所得税12月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月8.TabIndex = 3
        Me.txt給与所得税12月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計8
        '
        Me.txt給与所得税小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計8.Location = New System.Drawing.Point(1361, 433)
        Me.txt給与所得税小計8.Name = "txt給与所得税小計8"
        Me.txt給与所得税小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計8.TabIndex = 3
        Me.txt給与所得税小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月8
        '
        Me.txt賞与所得税B月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月8.Location = New System.Drawing.Point(1361, 501)
        Me.txt賞与所得税B月8.Name = "txt賞与所得税B月8"
        Me.txt賞与所得税B月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月8.TabIndex = 3
        Me.txt賞与所得税B月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月8
        '
        Me.txt給与所得税9月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月8.Location = New System.Drawing.Point(1361, 348)
        Me.txt給与所得税9月8.Name = "txt給与所得税9月8"
        Me.txt給与所得税9月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月8.TabIndex = 3
        Me.txt給与所得税9月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月8
        '
        Me.txt給与所得税4月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月8.Location = New System.Drawing.Point(1361, 244)
        Me.txt給与所得税4月8.Name = "txt給与所得税4月8"
        Me.txt給与所得税4月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月8.TabIndex = 3
        Me.txt給与所得税4月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月8
        '
        Me.txt給与所得税2月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月8.Location = New System.Drawing.Point(1361, 203)
        Me.txt給与所得税2月8.Name = "txt給与所得税2月8"
        Me.txt給与所得税2月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月8.TabIndex = 3
        Me.txt給与所得税2月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月8
        '
        Me.txt給与所得税7月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月8.Location = New System.Drawing.Point(1361, 307)
        Me.txt給与所得税7月8.Name = "txt給与所得税7月8"
        Me.txt給与所得税7月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月8.TabIndex = 3
        Me.txt給与所得税7月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月8
        '
        Me.txt給与所得税10月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月8.Location = New System.Drawing.Point(1361, 370)
        Me.txt給与所得税10月8.Name = "txt給与所得税10月8"
        Me.txt給与所得税10月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月8.TabIndex = 3
        Me.txt給与所得税10月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月8
        '
        Me.txt賞与所得税A月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月8.Location = New System.Drawing.Point(1361, 480)
        Me.txt賞与所得税A月8.Name = "txt賞与所得税A月8"
        Me.txt賞与所得税A月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月8.TabIndex = 3
        Me.txt賞与所得税A月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月8
        '
        Me.txt給与所得税3月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月8.Location = New System.Drawing.Point(1361, 222)
        Me.txt給与所得税3月8.Name = "txt給与所得税3月8"
        Me.txt給与所得税3月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月8.TabIndex = 3
        Me.txt給与所得税3月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox379
        '
        Me.TextBox379.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox379.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox379.Location = New System.Drawing.Point(1310, 139)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New System.Drawing.Size(45, 12)
        Me.TextBox379.TabIndex = 3
        Me.TextBox379.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月8
        '
        Me.txt給与社会保険1月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月8.Location = New System.Drawing.Point(1312, 181)
        Me.txt給与社会保険1月8.Name = "txt給与社会保険1月8"
        Me.txt給与社会保険1月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月8.TabIndex = 3
        Me.txt給与社会保険1月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月8
        '
        Me.txt給与社会保険11月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月8.Location = New System.Drawing.Point(1312, 390)
        Me.txt給与社会保険11月8.Name = "txt給与社会保険11月8"
        Me.txt給与社会保険11月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月8.TabIndex = 3
        Me.txt給与社会保険11月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月8
        '
        Me.txt給与社会保険8月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月8.Location = New System.Drawing.Point(1312, 328)
        Me.txt給与社会保険8月8.Name = "txt給与社会保険8月8"
        Me.txt給与社会保険8月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月8.TabIndex = 3
        Me.txt給与社会保険8月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月8
        '
        Me.txt給与社会保険5月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月8.Location = New System.Drawing.Point(1312, 265)
        Me.txt給与社会保険5月8.Name = "txt給与社会保険5月8"
        Me.txt給与社会保険5月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月8.TabIndex = 3
        Me.txt給与社会保険5月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険8
        '
        Me.txt前職分社会保険8.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険8.Location = New System.Drawing.Point(1310, 159)
        Me.txt前職分社会保険8.Name = "txt前職分社会保険8"
        Me.txt前職分社会保険8.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険8.TabIndex = 3
        Me.txt前職分社会保険8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月8
        '
        Me.txt給与社会保険6月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月8.Location = New System.Drawing.Point(1312, 286)
        Me.txt給与社会保険6月8.Name = "txt給与社会保険6月8"
        Me.txt給与社会保険6月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月8.TabIndex = 3
        Me.txt給与社会保険6月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月8
        '
        Me.txt給与社会保険12月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月8.Location = New System.Drawing.Point(1312, 412)
        Me.txt給与社会保険12月8.Name = "txt給与社会保険12月8"
        Me.txt給与社会保険12月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月8.TabIndex = 3
        Me.txt給与社会保険12月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計8
        '
        Me.txt給与社会保険小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計8.Location = New System.Drawing.Point(1312, 433)
        Me.txt給与社会保険小計8.Name = "txt給与社会保険小計8"
        Me.txt給与社会保険小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計8.TabIndex = 3
        Me.txt給与社会保険小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月8
        '
        Me.txt賞与社会保険B月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月8.Location = New System.Drawing.Point(1312, 501)
        Me.txt賞与社会保険B月8.Name = "txt賞与社会保険B月8"
        Me.txt賞与社会保険B月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月8.TabIndex = 3
        Me.txt賞与社会保険B月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月8
        '
        Me.txt給与社会保険9月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月8.Location = New System.Drawing.Point(1312, 348)
        Me.txt給与社会保険9月8.Name = "txt給与社会保険9月8"
        Me.txt給与社会保険9月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月8.TabIndex = 3
        Me.txt給与社会保険9月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月8
        '
        Me.txt給与社会保険4月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月8.Location = New System.Drawing.Point(1312, 244)
        Me.txt給与社会保険4月8.Name = "txt給与社会保険4月8"
        Me.txt給与社会保険4月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月8.TabIndex = 3
        Me.txt給与社会保険4月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月8
        '
        Me.txt給与社会保険2月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月8.Location = New System.Drawing.Point(1312, 203)
        Me.txt給与社会保険2月8.Name = "txt給与社会保険2月8"
        Me.txt給与社会保険2月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月8.TabIndex = 3
        Me.txt給与社会保険2月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月8
        '
        Me.txt給与社会保険7月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月8.Location = New System.Drawing.Point(1312, 307)
        Me.txt給与社会保険7月8.Name = "txt給与社会保険7月8"
        Me.txt給与社会保険7月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月8.TabIndex = 3
        Me.txt給与社会保険7月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月8
        '
        Me.txt給与社会保険10月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月8.Location = New System.Drawing.Point(1312, 370)
        Me.txt給与社会保険10月8.Name = "txt給与社会保険10月8"
        Me.txt給与社会保険10月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月8.TabIndex = 3
        Me.txt給与社会保険10月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月8
        '
        Me.txt賞与社会保険A月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月8.Location = New System.Drawing.Point(1312, 480)
        Me.txt賞与社会保険A月8.Name = "txt賞与社会保険A月8"
        Me.txt賞与社会保険A月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月8.TabIndex = 3
        Me.txt賞与社会保険A月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月8
        '
        Me.txt給与社会保険3月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月8.Location = New System.Drawing.Point(1312, 222)
        Me.txt給与社会保険3月8.Name = "txt給与社会保険3月8"
        Me.txt給与社会保険3月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月8.TabIndex = 3
        Me.txt給与社会保険3月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox362
        '
        Me.TextBox362.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox362.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox362.Location = New System.Drawing.Point(1260, 139)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New System.Drawing.Size(45, 12)
        Me.TextBox362.TabIndex = 3
        Me.TextBox362.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月8
        '
        Me.txt給与1月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月8.Location = New System.Drawing.Point(1262, 181)
        Me.txt給与1月8.Name = "txt給与1月8"
        Me.txt給与1月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月8.TabIndex = 3
        Me.txt給与1月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月8
        '
        Me.txt給与11月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月8.Location = New System.Drawing.Point(1262, 390)
        Me.txt給与11月8.Name = "txt給与11月8"
        Me.txt給与11月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月8.TabIndex = 3
        Me.txt給与11月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月8
        '
        Me.txt給与8月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月8.Location = New System.Drawing.Point(1262, 328)
        Me.txt給与8月8.Name = "txt給与8月8"
        Me.txt給与8月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月8.TabIndex = 3
        Me.txt給与8月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月8
        '
        Me.txt給与5月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月8.Location = New System.Drawing.Point(1262, 265)
        Me.txt給与5月8.Name = "txt給与5月8"
        Me.txt給与5月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月8.TabIndex = 3
        Me.txt給与5月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与8
        '
        Me.txt前職分給与8.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与8.Location = New System.Drawing.Point(1260, 159)
        Me.txt前職分給与8.Name = "txt前職分給与8"
        Me.txt前職分給与8.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与8.TabIndex = 3
        Me.txt前職分給与8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月8
        '
        Me.txt給与6月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月8.Location = New System.Drawing.Point(1262, 286)
        Me.txt給与6月8.Name = "txt給与6月8"
        Me.txt給与6月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月8.TabIndex = 3
        Me.txt給与6月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月8
        '
        Me.txt給与12月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月8.Location = New System.Drawing.Point(1262, 412)
        Me.txt給与12月8.Name = "txt給与12月8"
        Me.txt給与12月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月8.TabIndex = 3
        Me.txt給与12月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計8
        '
        Me.txt給与小計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計8.Location = New System.Drawing.Point(1262, 433)
        Me.txt給与小計8.Name = "txt給与小計8"
        Me.txt給与小計8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計8.TabIndex = 3
        Me.txt給与小計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与B月8
        '
        Me.txt賞与B月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月8.Location = New System.Drawing.Point(1262, 501)
        Me.txt賞与B月8.Name = "txt賞与B月8"
        Me.txt賞与B月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月8.TabIndex = 3
        Me.txt賞与B月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月8
        '
        Me.txt給与9月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月8.Location = New System.Drawing.Point(1262, 348)
        Me.txt給与9月8.Name = "txt給与9月8"
        Me.txt給与9月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月8.TabIndex = 3
        Me.txt給与9月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月8
        '
        Me.txt給与4月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月8.Location = New System.Drawing.Point(1262, 244)
        Me.txt給与4月8.Name = "txt給与4月8"
        Me.txt給与4月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月8.TabIndex = 3
        Me.txt給与4月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月8
        '
        Me.txt給与2月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月8.Location = New System.Drawing.Point(1262, 203)
        Me.txt給与2月8.Name = "txt給与2月8"
        Me.txt給与2月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月8.TabIndex = 3
        Me.txt給与2月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月8
        '
        Me.txt給与7月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月8.Location = New System.Drawing.Point(1262, 307)
        Me.txt給与7月8.Name = "txt給与7月8"
        Me.txt給与7月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月8.TabIndex = 3
        Me.txt給与7月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月8
        '
        Me.txt給与10月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月8.Location = New System.Drawing.Point(1262, 370)
        Me.txt給与10月8.Name = "txt給与10月8"
        Me.txt給与10月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月8.TabIndex = 3
        Me.txt給与10月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月8
        '
        Me.txt賞与A月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月8.Location = New System.Drawing.Point(1262, 480)
        Me.txt賞与A月8.Name = "txt賞与A月8"
        Me.txt賞与A月8.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月8.TabIndex = 3
        Me.txt賞与A月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月8
        '
        Me.txt給与3月8.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月8.Location = New System.Drawing.Point(1262, 222)
        Me.txt給与3月8.Name = "txt給与3月8"
        Me.txt給与3月8.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月8.TabIndex = 3
        Me.txt給与3月8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox345
        '
        Me.TextBox345.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox345.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox345.Location = New System.Drawing.Point(1660, 139)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(45, 12)
        Me.TextBox345.TabIndex = 3
        Me.TextBox345.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月10
        '
        Me.txt給与所得税1月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月10.Location = New System.Drawing.Point(1662, 181)
        Me.txt給与所得税1月10.Name = "txt給与所得税1月10"
        Me.txt給与所得税1月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月10.TabIndex = 3
        Me.txt給与所得税1月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月10
        '
        Me.txt給与所得税11月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月10.Location = New System.Drawing.Point(1662, 390)
        Me.txt給与所得税11月10.Name = "txt給与所得税11月10"
        Me.txt給与所得税11月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月10.TabIndex = 3
        Me.txt給与所得税11月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月10
        '
        Me.txt給与所得税8月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月10.Location = New System.Drawing.Point(1662, 328)
        Me.txt給与所得税8月10.Name = "txt給与所得税8月10"
        Me.txt給与所得税8月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月10.TabIndex = 3
        Me.txt給与所得税8月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月10
        '
        Me.txt給与所得税5月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月10.Location = New System.Drawing.Point(1662, 265)
        Me.txt給与所得税5月10.Name = "txt給与所得税5月10"
        Me.txt給与所得税5月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月10.TabIndex = 3
        Me.txt給与所得税5月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税10
        '
        Me.txt前職分所得税10.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税10.Location = New System.Drawing.Point(1660, 159)
        Me.txt前職分所得税10.Name = "txt前職分所得税10"
        Me.txt前職分所得税10.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税10.TabIndex = 3
        Me.txt前職分所得税10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月10
        '
        Me.txt給与所得税6月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月10.Location = New System.Drawing.Point(1662, 286)
        Me.txt給与所得税6月10.Name = "txt給与所得税6月10"
        Me.txt給与所得税6月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月10.TabIndex = 3
        Me.txt給与所得税6月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月10
        '
        Me.txt給与所得税12月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月10.Location = New System.Drawing.Point(1662, 412)
        Me.txt給与所得税12月10.Name = "txt給与所得税12月10"
        Me.txt給与所得税12月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月10.TabIndex = 3
        Me.txt給与所得税12月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計10
        '
        Me.txt給与所得税小計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計10.Location = New System.Drawing.Point(1662, 433)
        Me.txt給与所得税小計10.Name = "txt給与所得税小計10"
        Me.txt給与所得税小計10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計10.TabIndex = 3
        Me.txt給与所得税小計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月10
        '
        Me.txt賞与所得税B月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月10.Location = New System.Drawing.Point(1662, 501)
        Me.txt賞与所得税B月10.Name = "txt賞与所得税B月10"
        Me.txt賞与所得税B月10.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月10.TabIndex = 3
        Me.txt賞与所得税B月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月10
        '
        Me.txt給与所得税9月10.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月10.Location = New System.Drawing.Point(1662, 348)
        Me.txt給与所得税9月10.Name = "txt給与所得税9月10"
        Me.txt給与所得税9月10.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月10.TabIndex = 3
        Me.txt給与所得税9月10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月10
        '
        Me.txt給与所得税4月10.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
