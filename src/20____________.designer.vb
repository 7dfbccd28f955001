Partial Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txt退職所得収入4
        '
        Me.txt退職所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得必要経費5
        '
        Me.txt退職所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得必要経費5.Location = New System.Drawing.Point(1257, 335)
        Me.txt退職所得必要経費5.Name = "txt退職所得必要経費5"
        Me.txt退職所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得必要経費5.TabIndex = 97
        Me.txt退職所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得所得金額3
        '
        Me.txt退職所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt退職所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得所得金額3.Location = New System.Drawing.Point(891, 335)
        Me.txt退職所得所得金額3.Name = "txt退職所得所得金額3"
        Me.txt退職所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得所得金額3.TabIndex = 97
        Me.txt退職所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得収入2
        '
        Me.txt退職所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得収入2.Location = New System.Drawing.Point(525, 335)
        Me.txt退職所得収入2.Name = "txt退職所得収入2"
        Me.txt退職所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得収入2.TabIndex = 97
        Me.txt退職所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得所得金額1
        '
        Me.txt退職所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt退職所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得所得金額1.Location = New System.Drawing.Point(451, 335)
        Me.txt退職所得所得金額1.Name = "txt退職所得所得金額1"
        Me.txt退職所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得所得金額1.TabIndex = 97
        Me.txt退職所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得必要経費3
        '
        Me.txt退職所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得必要経費3.Location = New System.Drawing.Point(816, 335)
        Me.txt退職所得必要経費3.Name = "txt退職所得必要経費3"
        Me.txt退職所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得必要経費3.TabIndex = 97
        Me.txt退職所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得収入5
        '
        Me.txt退職所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得収入5.Location = New System.Drawing.Point(1183, 335)
        Me.txt退職所得収入5.Name = "txt退職所得収入5"
        Me.txt退職所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得収入5.TabIndex = 97
        Me.txt退職所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得必要経費4
        '
        Me.txt退職所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得必要経費4.Location = New System.Drawing.Point(1035, 335)
        Me.txt退職所得必要経費4.Name = "txt退職所得必要経費4"
        Me.txt退職所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得必要経費4.TabIndex = 97
        Me.txt退職所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得所得金額2
        '
        Me.txt退職所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt退職所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得所得金額2.Location = New System.Drawing.Point(671, 335)
        Me.txt退職所得所得金額2.Name = "txt退職所得所得金額2"
        Me.txt退職所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得所得金額2.TabIndex = 97
        Me.txt退職所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得所得金額5
        '
        Me.txt退職所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt退職所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得所得金額5.Location = New System.Drawing.Point(1329, 335)
        Me.txt退職所得所得金額5.Name = "txt退職所得所得金額5"
        Me.txt退職所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得所得金額5.TabIndex = 97
        Me.txt退職所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt控除対象者の配偶者の有無5
        '
        Me.txt控除対象者の配偶者の有無5.BackColor = System.Drawing.SystemColors.Control
        Me.txt控除対象者の配偶者の有無5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt控除対象者の配偶者の有無5.Location = New System.Drawing.Point(1329, 431)
        Me.txt控除対象者の配偶者の有無5.Name = "txt控除対象者の配偶者の有無5"
        Me.txt控除対象者の配偶者の有無5.Size = New System.Drawing.Size(66, 12)
        Me.txt控除対象者の配偶者の有無5.TabIndex = 97
        Me.txt控除対象者の配偶者の有無5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt控除対象者の配偶者の有無1
        '
        Me.txt控除対象者の配偶者の有無1.BackColor = System.Drawing.SystemColors.Control
        Me.txt控除対象者の配偶者の有無1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt控除対象者の配偶者の有無1.Location = New System.Drawing.Point(451, 431)
        Me.txt控除対象者の配偶者の有無1.Name = "txt控除対象者の配偶者の有無1"
        Me.txt控除対象者の配偶者の有無1.Size = New System.Drawing.Size(66, 12)
        Me.txt控除対象者の配偶者の有無1.TabIndex = 97
        Me.txt控除対象者の配偶者の有無1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt控除対象者の配偶者の有無3
        '
        Me.txt控除対象者の配偶者の有無3.BackColor = System.Drawing.SystemColors.Control
        Me.txt控除対象者の配偶者の有無3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt控除対象者の配偶者の有無3.Location = New System.Drawing.Point(891, 431)
        Me.txt控除対象者の配偶者の有無3.Name = "txt控除対象者の配偶者の有無3"
        Me.txt控除対象者の配偶者の有無3.Size = New System.Drawing.Size(66, 12)
        Me.txt控除対象者の配偶者の有無3.TabIndex = 97
        Me.txt控除対象者の配偶者の有無3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt控除対象者の配偶者の有無4
        '
        Me.txt控除対象者の配偶者の有無4.BackColor = System.Drawing.SystemColors.Control
        Me.txt控除対象者の配偶者の有無4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt控除対象者の配偶者の有無4.Location = New System.Drawing.Point(1107, 431)
        Me.txt控除対象者の配偶者の有無4.Name = "txt控除対象者の配偶者の有無4"
        Me.txt控除対象者の配偶者の有無4.Size = New System.Drawing.Size(66, 12)
        Me.txt控除対象者の配偶者の有無4.TabIndex = 97
        Me.txt控除対象者の配偶者の有無4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt控除対象者の配偶者の有無2
        '
        Me.txt控除対象者の配偶者の有無2.BackColor = System.Drawing.SystemColors.Control
        Me.txt控除対象者の配偶者の有無2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt控除対象者の配偶者の有無2.Location = New System.Drawing.Point(671, 431)
        Me.txt控除対象者の配偶者の有無2.Name = "txt控除対象者の配偶者の有無2"
        Me.txt控除対象者の配偶者の有無2.Size = New System.Drawing.Size(66, 12)
        Me.txt控除対象者の配偶者の有無2.TabIndex = 97
        Me.txt控除対象者の配偶者の有無2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者の特別控除額5
        '
        Me.txt配偶者の特別控除額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt配偶者の特別控除額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者の特別控除額5.Location = New System.Drawing.Point(1329, 401)
        Me.txt配偶者の特別控除額5.Name = "txt配偶者の特別控除額5"
        Me.txt配偶者の特別控除額5.Size = New System.Drawing.Size(66, 12)
        Me.txt配偶者の特別控除額5.TabIndex = 97
        Me.txt配偶者の特別控除額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者の特別控除額3
        '
        Me.txt配偶者の特別控除額3.BackColor = System.Drawing.SystemColors.Info
        Me.txt配偶者の特別控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者の特別控除額3.Location = New System.Drawing.Point(891, 401)
        Me.txt配偶者の特別控除額3.Name = "txt配偶者の特別控除額3"
        Me.txt配偶者の特別控除額3.Size = New System.Drawing.Size(66, 12)
        Me.txt配偶者の特別控除額3.TabIndex = 97
        Me.txt配偶者の特別控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者の特別控除額4
        '
        Me.txt配偶者の特別控除額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt配偶者の特別控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者の特別控除額4.Location = New System.Drawing.Point(1107, 401)
        Me.txt配偶者の特別控除額4.Name = "txt配偶者の特別控除額4"
        Me.txt配偶者の特別控除額4.Size = New System.Drawing.Size(66, 12)
        Me.txt配偶者の特別控除額4.TabIndex = 97
        Me.txt配偶者の特別控除額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者の特別控除額2
        '
        Me.txt配偶者の特別控除額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt配偶者の特別控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者の特別控除額2.Location = New System.Drawing.Point(671, 401)
        Me.txt配偶者の特別控除額2.Name = "txt配偶者の特別控除額2"
        Me.txt配偶者の特別控除額2.Size = New System.Drawing.Size(66, 12)
        Me.txt配偶者の特別控除額2.TabIndex = 97
        Me.txt配偶者の特別控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者の特別控除額1
        '
        Me.txt配偶者の特別控除額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt配偶者の特別控除額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者の特別控除額1.Location = New System.Drawing.Point(451, 401)
        Me.txt配偶者の特別控除額1.Name = "txt配偶者の特別控除額1"
        Me.txt配偶者の特別控除額1.Size = New System.Drawing.Size(66, 12)
        Me.txt配偶者の特別控除額1.TabIndex = 97
        Me.txt配偶者の特別控除額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt合計所得金額5
        '
        Me.txt合計所得金額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt合計所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt合計所得金額5.Location = New System.Drawing.Point(1329, 378)
        Me.txt合計所得金額5.Name = "txt合計所得金額5"
        Me.txt合計所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt合計所得金額5.TabIndex = 97
        Me.txt合計所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt合計所得金額3
        '
        Me.txt合計所得金額3.BackColor = System.Drawing.SystemColors.Info
        Me.txt合計所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt合計所得金額3.Location = New System.Drawing.Point(891, 378)
        Me.txt合計所得金額3.Name = "txt合計所得金額3"
        Me.txt合計所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt合計所得金額3.TabIndex = 97
        Me.txt合計所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt合計所得金額4
        '
        Me.txt合計所得金額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt合計所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt合計所得金額4.Location = New System.Drawing.Point(1107, 378)
        Me.txt合計所得金額4.Name = "txt合計所得金額4"
        Me.txt合計所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt合計所得金額4.TabIndex = 97
        Me.txt合計所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt合計所得金額2
        '
        Me.txt合計所得金額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt合計所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt合計所得金額2.Location = New System.Drawing.Point(671, 378)
        Me.txt合計所得金額2.Name = "txt合計所得金額2"
        Me.txt合計所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt合計所得金額2.TabIndex = 97
        Me.txt合計所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt合計所得金額1
        '
        Me.txt合計所得金額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt合計所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt合計所得金額1.Location = New System.Drawing.Point(451, 378)
        Me.txt合計所得金額1.Name = "txt合計所得金額1"
        Me.txt合計所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt合計所得金額1.TabIndex = 97
        Me.txt合計所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得所得金額5
        '
        Me.txt他所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt他所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得所得金額5.Location = New System.Drawing.Point(1329, 357)
        Me.txt他所得所得金額5.Name = "txt他所得所得金額5"
        Me.txt他所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得所得金額5.TabIndex = 97
        Me.txt他所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得収入1
        '
        Me.txt他所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得収入1.Location = New System.Drawing.Point(307, 357)
        Me.txt他所得収入1.Name = "txt他所得収入1"
        Me.txt他所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得収入1.TabIndex = 97
        Me.txt他所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得所得金額4
        '
        Me.txt他所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt他所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得所得金額4.Location = New System.Drawing.Point(1107, 357)
        Me.txt他所得所得金額4.Name = "txt他所得所得金額4"
        Me.txt他所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得所得金額4.TabIndex = 97
        Me.txt他所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得所得金額2
        '
        Me.txt他所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt他所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得所得金額2.Location = New System.Drawing.Point(671, 357)
        Me.txt他所得所得金額2.Name = "txt他所得所得金額2"
        Me.txt他所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得所得金額2.TabIndex = 97
        Me.txt他所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得収入3
        '
        Me.txt他所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得収入3.Location = New System.Drawing.Point(744, 357)
        Me.txt他所得収入3.Name = "txt他所得収入3"
        Me.txt他所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得収入3.TabIndex = 97
        Me.txt他所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得必要経費4
        '
        Me.txt他所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得必要経費4.Location = New System.Drawing.Point(1035, 357)
        Me.txt他所得必要経費4.Name = "txt他所得必要経費4"
        Me.txt他所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得必要経費4.TabIndex = 97
        Me.txt他所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得必要経費1
        '
        Me.txt他所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得必要経費1.Location = New System.Drawing.Point(379, 357)
        Me.txt他所得必要経費1.Name = "txt他所得必要経費1"
        Me.txt他所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得必要経費1.TabIndex = 97
        Me.txt他所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得収入5
        '
        Me.txt他所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得収入5.Location = New System.Drawing.Point(1183, 357)
        Me.txt他所得収入5.Name = "txt他所得収入5"
        Me.txt他所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得収入5.TabIndex = 97
        Me.txt他所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得必要経費2
        '
        Me.txt他所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得必要経費2.Location = New System.Drawing.Point(599, 357)
        Me.txt他所得必要経費2.Name = "txt他所得必要経費2"
        Me.txt他所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得必要経費2.TabIndex = 97
        Me.txt他所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得必要経費3
        '
        Me.txt他所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得必要経費3.Location = New System.Drawing.Point(816, 357)
        Me.txt他所得必要経費3.Name = "txt他所得必要経費3"
        Me.txt他所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得必要経費3.TabIndex = 97
        Me.txt他所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得収入4
        '
        Me.txt他所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得収入4.Location = New System.Drawing.Point(964, 357)
        Me.txt他所得収入4.Name = "txt他所得収入4"
        Me.txt他所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得収入4.TabIndex = 97
        Me.txt他所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得所得金額1
        '
        Me.txt他所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt他所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得所得金額1.Location = New System.Drawing.Point(451, 357)
        Me.txt他所得所得金額1.Name = "txt他所得所得金額1"
        Me.txt他所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得所得金額1.TabIndex = 97
        Me.txt他所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得必要経費5
        '
        Me.txt他所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得必要経費5.Location = New System.Drawing.Point(1257, 357)
        Me.txt他所得必要経費5.Name = "txt他所得必要経費5"
        Me.txt他所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得必要経費5.TabIndex = 97
        Me.txt他所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得収入2
        '
        Me.txt他所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt他所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得収入2.Location = New System.Drawing.Point(525, 357)
        Me.txt他所得収入2.Name = "txt他所得収入2"
        Me.txt他所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得収入2.TabIndex = 97
        Me.txt他所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt他所得所得金額3
        '
        Me.txt他所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt他所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt他所得所得金額3.Location = New System.Drawing.Point(891, 357)
        Me.txt他所得所得金額3.Name = "txt他所得所得金額3"
        Me.txt他所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt他所得所得金額3.TabIndex = 97
        Me.txt他所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得所得金額5
        '
        Me.txt不動産所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt不動産所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得所得金額5.Location = New System.Drawing.Point(1329, 312)
        Me.txt不動産所得所得金額5.Name = "txt不動産所得所得金額5"
        Me.txt不動産所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得所得金額5.TabIndex = 97
        Me.txt不動産所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得収入1
        '
        Me.txt不動産所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得収入1.Location = New System.Drawing.Point(307, 312)
        Me.txt不動産所得収入1.Name = "txt不動産所得収入1"
        Me.txt不動産所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得収入1.TabIndex = 97
        Me.txt不動産所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得所得金額2
        '
        Me.txt不動産所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt不動産所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得所得金額2.Location = New System.Drawing.Point(671, 312)
        Me.txt不動産所得所得金額2.Name = "txt不動産所得所得金額2"
        Me.txt不動産所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得所得金額2.TabIndex = 97
        Me.txt不動産所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得必要経費4
        '
        Me.txt不動産所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得必要経費4.Location = New System.Drawing.Point(1035, 312)
        Me.txt不動産所得必要経費4.Name = "txt不動産所得必要経費4"
        Me.txt不動産所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得必要経費4.TabIndex = 97
        Me.txt不動産所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得収入5
        '
        Me.txt不動産所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得収入5.Location = New System.Drawing.Point(1183, 312)
        Me.txt不動産所得収入5.Name = "txt不動産所得収入5"
        Me.txt不動産所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得収入5.TabIndex = 97
        Me.txt不動産所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得必要経費3
        '
        Me.txt不動産所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得必要経費3.Location = New System.Drawing.Point(816, 312)
        Me.txt不動産所得必要経費3.Name = "txt不動産所得必要経費3"
        Me.txt不動産所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得必要経費3.TabIndex = 97
        Me.txt不動産所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得所得金額1
        '
        Me.txt不動産所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt不動産所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得所得金額1.Location = New System.Drawing.Point(451, 312)
        Me.txt不動産所得所得金額1.Name = "txt不動産所得所得金額1"
        Me.txt不動産所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得所得金額1.TabIndex = 97
        Me.txt不動産所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得収入2
        '
        Me.txt不動産所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得収入2.Location = New System.Drawing.Point(525, 312)
        Me.txt不動産所得収入2.Name = "txt不動産所得収入2"
        Me.txt不動産所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得収入2.TabIndex = 97
        Me.txt不動産所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得所得金額3
        '
        Me.txt不動産所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt不動産所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得所得金額3.Location = New System.Drawing.Point(891, 312)
        Me.txt不動産所得所得金額3.Name = "txt不動産所得所得金額3"
        Me.txt不動産所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得所得金額3.TabIndex = 97
        Me.txt不動産所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得必要経費5
        '
        Me.txt不動産所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得必要経費5.Location = New System.Drawing.Point(1257, 312)
        Me.txt不動産所得必要経費5.Name = "txt不動産所得必要経費5"
        Me.txt不動産所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得必要経費5.TabIndex = 97
        Me.txt不動産所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得収入4
        '
        Me.txt不動産所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得収入4.Location = New System.Drawing.Point(964, 312)
        Me.txt不動産所得収入4.Name = "txt不動産所得収入4"
        Me.txt不動産所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得収入4.TabIndex = 97
        Me.txt不動産所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得必要経費2
        '
        Me.txt不動産所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得必要経費2.Location = New System.Drawing.Point(599, 312)
        Me.txt不動産所得必要経費2.Name = "txt不動産所得必要経費2"
        Me.txt不動産所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得必要経費2.TabIndex = 97
        Me.txt不動産所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得必要経費1
        '
        Me.txt不動産所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得必要経費1.Location = New System.Drawing.Point(379, 312)
        Me.txt不動産所得必要経費1.Name = "txt不動産所得必要経費1"
        Me.txt不動産所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得必要経費1.TabIndex = 97
        Me.txt不動産所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得収入3
        '
        Me.txt不動産所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt不動産所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得収入3.Location = New System.Drawing.Point(744, 312)
        Me.txt不動産所得収入3.Name = "txt不動産所得収入3"
        Me.txt不動産所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得収入3.TabIndex = 97
        Me.txt不動産所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt不動産所得所得金額4
        '
        Me.txt不動産所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt不動産所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt不動産所得所得金額4.Location = New System.Drawing.Point(1107, 312)
        Me.txt不動産所得所得金額4.Name = "txt不動産所得所得金額4"
        Me.txt不動産所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt不動産所得所得金額4.TabIndex = 97
        Me.txt不動産所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得所得金額5
        '
        Me.txt配当所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt配当所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得所得金額5.Location = New System.Drawing.Point(1329, 290)
        Me.txt配当所得所得金額5.Name = "txt配当所得所得金額5"
        Me.txt配当所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得所得金額5.TabIndex = 97
        Me.txt配当所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得収入1
        '
        Me.txt配当所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得収入1.Location = New System.Drawing.Point(307, 290)
        Me.txt配当所得収入1.Name = "txt配当所得収入1"
        Me.txt配当所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得収入1.TabIndex = 97
        Me.txt配当所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得必要経費4
        '
        Me.txt配当所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得必要経費4.Location = New System.Drawing.Point(1035, 290)
        Me.txt配当所得必要経費4.Name = "txt配当所得必要経費4"
        Me.txt配当所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得必要経費4.TabIndex = 97
        Me.txt配当所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得必要経費3
        '
        Me.txt配当所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得必要経費3.Location = New System.Drawing.Point(816, 290)
        Me.txt配当所得必要経費3.Name = "txt配当所得必要経費3"
        Me.txt配当所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得必要経費3.TabIndex = 97
        Me.txt配当所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得収入2
        '
        Me.txt配当所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得収入2.Location = New System.Drawing.Point(525, 290)
        Me.txt配当所得収入2.Name = "txt配当所得収入2"
        Me.txt配当所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得収入2.TabIndex = 97
        Me.txt配当所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得必要経費5
        '
        Me.txt配当所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得必要経費5.Location = New System.Drawing.Point(1257, 290)
        Me.txt配当所得必要経費5.Name = "txt配当所得必要経費5"
        Me.txt配当所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得必要経費5.TabIndex = 97
        Me.txt配当所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得必要経費2
        '
        Me.txt配当所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得必要経費2.Location = New System.Drawing.Point(599, 290)
        Me.txt配当所得必要経費2.Name = "txt配当所得必要経費2"
        Me.txt配当所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得必要経費2.TabIndex = 97
        Me.txt配当所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得収入3
        '
        Me.txt配当所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得収入3.Location = New System.Drawing.Point(744, 290)
        Me.txt配当所得収入3.Name = "txt配当所得収入3"
        Me.txt配当所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得収入3.TabIndex = 97
        Me.txt配当所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得所得金額4
        '
        Me.txt配当所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt配当所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得所得金額4.Location = New System.Drawing.Point(1107, 290)
        Me.txt配当所得所得金額4.Name = "txt配当所得所得金額4"
        Me.txt配当所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得所得金額4.TabIndex = 97
        Me.txt配当所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得必要経費1
        '
        Me.txt配当所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得必要経費1.Location = New System.Drawing.Point(379, 290)
        Me.txt配当所得必要経費1.Name = "txt配当所得必要経費1"
        Me.txt配当所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得必要経費1.TabIndex = 97
        Me.txt配当所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得収入4
        '
        Me.txt配当所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得収入4.Location = New System.Drawing.Point(964, 290)
        Me.txt配当所得収入4.Name = "txt配当所得収入4"
        Me.txt配当所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得収入4.TabIndex = 97
        Me.txt配当所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得所得金額3
        '
        Me.txt配当所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt配当所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得所得金額3.Location = New System.Drawing.Point(891, 290)
        Me.txt配当所得所得金額3.Name = "txt配当所得所得金額3"
        Me.txt配当所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得所得金額3.TabIndex = 97
        Me.txt配当所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得所得金額1
        '
        Me.txt配当所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt配当所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得所得金額1.Location = New System.Drawing.Point(451, 290)
        Me.txt配当所得所得金額1.Name = "txt配当所得所得金額1"
        Me.txt配当所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得所得金額1.TabIndex = 97
        Me.txt配当所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得収入5
        '
        Me.txt配当所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt配当所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得収入5.Location = New System.Drawing.Point(1183, 290)
        Me.txt配当所得収入5.Name = "txt配当所得収入5"
        Me.txt配当所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得収入5.TabIndex = 97
        Me.txt配当所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配当所得所得金額2
        '
        Me.txt配当所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt配当所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配当所得所得金額2.Location = New System.Drawing.Point(671, 290)
        Me.txt配当所得所得金額2.Name = "txt配当所得所得金額2"
        Me.txt配当所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt配当所得所得金額2.TabIndex = 97
        Me.txt配当所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得所得金額5
        '
        Me.txt雑所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt雑所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得所得金額5.Location = New System.Drawing.Point(1329, 269)
        Me.txt雑所得所得金額5.Name = "txt雑所得所得金額5"
        Me.txt雑所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得所得金額5.TabIndex = 97
        Me.txt雑所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得収入1
        '
        Me.txt雑所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得収入1.Location = New System.Drawing.Point(307, 269)
        Me.txt雑所得収入1.Name = "txt雑所得収入1"
        Me.txt雑所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得収入1.TabIndex = 97
        Me.txt雑所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得必要経費3
        '
        Me.txt雑所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得必要経費3.Location = New System.Drawing.Point(816, 269)
        Me.txt雑所得必要経費3.Name = "txt雑所得必要経費3"
        Me.txt雑所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得必要経費3.TabIndex = 97
        Me.txt雑所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得必要経費5
        '
        Me.txt雑所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得必要経費5.Location = New System.Drawing.Point(1257, 269)
        Me.txt雑所得必要経費5.Name = "txt雑所得必要経費5"
        Me.txt雑所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得必要経費5.TabIndex = 97
        Me.txt雑所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得収入3
        '
        Me.txt雑所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得収入3.Location = New System.Drawing.Point(744, 269)
        Me.txt雑所得収入3.Name = "txt雑所得収入3"
        Me.txt雑所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得収入3.TabIndex = 97
        Me.txt雑所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得必要経費1
        '
        Me.txt雑所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得必要経費1.Location = New System.Drawing.Point(379, 269)
        Me.txt雑所得必要経費1.Name = "txt雑所得必要経費1"
        Me.txt雑所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得必要経費1.TabIndex = 97
        Me.txt雑所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得所得金額3
        '
        Me.txt雑所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt雑所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得所得金額3.Location = New System.Drawing.Point(891, 269)
        Me.txt雑所得所得金額3.Name = "txt雑所得所得金額3"
        Me.txt雑所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得所得金額3.TabIndex = 97
        Me.txt雑所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得収入5
        '
        Me.txt雑所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得収入5.Location = New System.Drawing.Point(1183, 269)
        Me.txt雑所得収入5.Name = "txt雑所得収入5"
        Me.txt雑所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得収入5.TabIndex = 97
        Me.txt雑所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得所得金額2
        '
        Me.txt雑所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt雑所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得所得金額2.Location = New System.Drawing.Point(671, 269)
        Me.txt雑所得所得金額2.Name = "txt雑所得所得金額2"
        Me.txt雑所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得所得金額2.TabIndex = 97
        Me.txt雑所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得所得金額1
        '
        Me.txt雑所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt雑所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得所得金額1.Location = New System.Drawing.Point(451, 269)
        Me.txt雑所得所得金額1.Name = "txt雑所得所得金額1"
        Me.txt雑所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得所得金額1.TabIndex = 97
        Me.txt雑所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得収入4
        '
        Me.txt雑所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得収入4.Location = New System.Drawing.Point(964, 269)
        Me.txt雑所得収入4.Name = "txt雑所得収入4"
        Me.txt雑所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得収入4.TabIndex = 97
        Me.txt雑所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得所得金額4
        '
        Me.txt雑所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt雑所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得所得金額4.Location = New System.Drawing.Point(1107, 269)
        Me.txt雑所得所得金額4.Name = "txt雑所得所得金額4"
        Me.txt雑所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得所得金額4.TabIndex = 97
        Me.txt雑所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得必要経費2
        '
        Me.txt雑所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得必要経費2.Location = New System.Drawing.Point(599, 269)
        Me.txt雑所得必要経費2.Name = "txt雑所得必要経費2"
        Me.txt雑所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得必要経費2.TabIndex = 97
        Me.txt雑所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得収入2
        '
        Me.txt雑所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得収入2.Location = New System.Drawing.Point(525, 269)
        Me.txt雑所得収入2.Name = "txt雑所得収入2"
        Me.txt雑所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得収入2.TabIndex = 97
        Me.txt雑所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雑所得必要経費4
        '
        Me.txt雑所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt雑所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雑所得必要経費4.Location = New System.Drawing.Point(1035, 269)
        Me.txt雑所得必要経費4.Name = "txt雑所得必要経費4"
        Me.txt雑所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt雑所得必要経費4.TabIndex = 97
        Me.txt雑所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得所得金額5
        '
        Me.txt事業所得所得金額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt事業所得所得金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得所得金額5.Location = New System.Drawing.Point(1329, 246)
        Me.txt事業所得所得金額5.Name = "txt事業所得所得金額5"
        Me.txt事業所得所得金額5.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得所得金額5.TabIndex = 97
        Me.txt事業所得所得金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得収入1
        '
        Me.txt事業所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得収入1.Location = New System.Drawing.Point(307, 246)
        Me.txt事業所得収入1.Name = "txt事業所得収入1"
        Me.txt事業所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得収入1.TabIndex = 97
        Me.txt事業所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得必要経費5
        '
        Me.txt事業所得必要経費5.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得必要経費5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得必要経費5.Location = New System.Drawing.Point(1257, 246)
        Me.txt事業所得必要経費5.Name = "txt事業所得必要経費5"
        Me.txt事業所得必要経費5.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得必要経費5.TabIndex = 97
        Me.txt事業所得必要経費5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得必要経費1
        '
        Me.txt事業所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得必要経費1.Location = New System.Drawing.Point(379, 246)
        Me.txt事業所得必要経費1.Name = "txt事業所得必要経費1"
        Me.txt事業所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得必要経費1.TabIndex = 97
        Me.txt事業所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得収入5
        '
        Me.txt事業所得収入5.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得収入5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得収入5.Location = New System.Drawing.Point(1183, 246)
        Me.txt事業所得収入5.Name = "txt事業所得収入5"
        Me.txt事業所得収入5.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得収入5.TabIndex = 97
        Me.txt事業所得収入5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得所得金額1
        '
        Me.txt事業所得所得金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt事業所得所得金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得所得金額1.Location = New System.Drawing.Point(451, 246)
        Me.txt事業所得所得金額1.Name = "txt事業所得所得金額1"
        Me.txt事業所得所得金額1.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得所得金額1.TabIndex = 97
        Me.txt事業所得所得金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得所得金額4
        '
        Me.txt事業所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt事業所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得所得金額4.Location = New System.Drawing.Point(1107, 246)
        Me.txt事業所得所得金額4.Name = "txt事業所得所得金額4"
        Me.txt事業所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得所得金額4.TabIndex = 97
        Me.txt事業所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得収入2
        '
        Me.txt事業所得収入2.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得収入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得収入2.Location = New System.Drawing.Point(525, 246)
        Me.txt事業所得収入2.Name = "txt事業所得収入2"
        Me.txt事業所得収入2.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得収入2.TabIndex = 97
        Me.txt事業所得収入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得必要経費4
        '
        Me.txt事業所得必要経費4.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得必要経費4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得必要経費4.Location = New System.Drawing.Point(1035, 246)
        Me.txt事業所得必要経費4.Name = "txt事業所得必要経費4"
        Me.txt事業所得必要経費4.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得必要経費4.TabIndex = 97
        Me.txt事業所得必要経費4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得必要経費2
        '
        Me.txt事業所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得必要経費2.Location = New System.Drawing.Point(599, 246)
        Me.txt事業所得必要経費2.Name = "txt事業所得必要経費2"
        Me.txt事業所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得必要経費2.TabIndex = 97
        Me.txt事業所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得収入4
        '
        Me.txt事業所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得収入4.Location = New System.Drawing.Point(964, 246)
        Me.txt事業所得収入4.Name = "txt事業所得収入4"
        Me.txt事業所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得収入4.TabIndex = 97
        Me.txt事業所得収入4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得所得金額2
        '
        Me.txt事業所得所得金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt事業所得所得金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得所得金額2.Location = New System.Drawing.Point(671, 246)
        Me.txt事業所得所得金額2.Name = "txt事業所得所得金額2"
        Me.txt事業所得所得金額2.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得所得金額2.TabIndex = 97
        Me.txt事業所得所得金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得所得金額3
        '
        Me.txt事業所得所得金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt事業所得所得金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得所得金額3.Location = New System.Drawing.Point(891, 246)
        Me.txt事業所得所得金額3.Name = "txt事業所得所得金額3"
        Me.txt事業所得所得金額3.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得所得金額3.TabIndex = 97
        Me.txt事業所得所得金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得収入3
        '
        Me.txt事業所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得収入3.Location = New System.Drawing.Point(744, 246)
        Me.txt事業所得収入3.Name = "txt事業所得収入3"
        Me.txt事業所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得収入3.TabIndex = 97
        Me.txt事業所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt事業所得必要経費3
        '
        Me.txt事業所得必要経費3.BackColor = System.Drawing.SystemColors.Info
        Me.txt事業所得必要経費3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt事業所得必要経費3.Location = New System.Drawing.Point(816, 246)
        Me.txt事業所得必要経費3.Name = "txt事業所得必要経費3"
        Me.txt事業所得必要経費3.Size = New System.Drawing.Size(66, 12)
        Me.txt事業所得必要経費3.TabIndex = 97
        Me.txt事業所得必要経費3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right

    End Sub

End Class
