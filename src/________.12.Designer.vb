Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtD合計
        '
        Me.txtD合計.Size = New System.Drawing.Size(77, 12)
        Me.txtD合計.TabIndex = 3
        Me.txtD合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtD1
        '
        Me.txtD1.BackColor = System.Drawing.SystemColors.Control
        Me.txtD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD1.Location = New System.Drawing.Point(308, 370)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(77, 12)
        Me.txtD1.TabIndex = 3
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD9
        '
        Me.txtD9.BackColor = System.Drawing.SystemColors.Control
        Me.txtD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD9.Location = New System.Drawing.Point(963, 370)
        Me.txtD9.Name = "txtD9"
        Me.txtD9.Size = New System.Drawing.Size(77, 12)
        Me.txtD9.TabIndex = 3
        Me.txtD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD2
        '
        Me.txtD2.BackColor = System.Drawing.SystemColors.Control
        Me.txtD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD2.Location = New System.Drawing.Point(389, 370)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(77, 12)
        Me.txtD2.TabIndex = 3
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD8
        '
        Me.txtD8.BackColor = System.Drawing.SystemColors.Control
        Me.txtD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD8.Location = New System.Drawing.Point(881, 371)
        Me.txtD8.Name = "txtD8"
        Me.txtD8.Size = New System.Drawing.Size(77, 12)
        Me.txtD8.TabIndex = 3
        Me.txtD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD3
        '
        Me.txtD3.BackColor = System.Drawing.SystemColors.Control
        Me.txtD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD3.Location = New System.Drawing.Point(471, 371)
        Me.txtD3.Name = "txtD3"
        Me.txtD3.Size = New System.Drawing.Size(77, 12)
        Me.txtD3.TabIndex = 3
        Me.txtD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD7
        '
        Me.txtD7.BackColor = System.Drawing.SystemColors.Control
        Me.txtD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD7.Location = New System.Drawing.Point(799, 371)
        Me.txtD7.Name = "txtD7"
        Me.txtD7.Size = New System.Drawing.Size(77, 12)
        Me.txtD7.TabIndex = 3
        Me.txtD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD4
        '
        Me.txtD4.BackColor = System.Drawing.SystemColors.Control
        Me.txtD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD4.Location = New System.Drawing.Point(553, 371)
        Me.txtD4.Name = "txtD4"
        Me.txtD4.Size = New System.Drawing.Size(77, 12)
        Me.txtD4.TabIndex = 3
        Me.txtD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD6
        '
        Me.txtD6.BackColor = System.Drawing.SystemColors.Control
        Me.txtD6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD6.Location = New System.Drawing.Point(718, 370)
        Me.txtD6.Name = "txtD6"
        Me.txtD6.Size = New System.Drawing.Size(77, 12)
        Me.txtD6.TabIndex = 3
        Me.txtD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD5
        '
        Me.txtD5.BackColor = System.Drawing.SystemColors.Control
        Me.txtD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtD5.Location = New System.Drawing.Point(636, 370)
        Me.txtD5.Name = "txtD5"
        Me.txtD5.Size = New System.Drawing.Size(77, 12)
        Me.txtD5.TabIndex = 3
        Me.txtD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC合計
        '
        Me.txtC合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtC合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC合計.Location = New System.Drawing.Point(1135, 349)
        Me.txtC合計.Name = "txtC合計"
        Me.txtC合計.Size = New System.Drawing.Size(77, 12)
        Me.txtC合計.TabIndex = 3
        Me.txtC合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC1
        '
        Me.txtC1.BackColor = System.Drawing.SystemColors.Control
        Me.txtC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC1.Location = New System.Drawing.Point(308, 348)
        Me.txtC1.Name = "txtC1"
        Me.txtC1.Size = New System.Drawing.Size(77, 12)
        Me.txtC1.TabIndex = 3
        Me.txtC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC2
        '
        Me.txtC2.BackColor = System.Drawing.SystemColors.Control
        Me.txtC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC2.Location = New System.Drawing.Point(389, 348)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(77, 12)
        Me.txtC2.TabIndex = 3
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC3
        '
        Me.txtC3.BackColor = System.Drawing.SystemColors.Control
        Me.txtC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC3.Location = New System.Drawing.Point(471, 349)
        Me.txtC3.Name = "txtC3"
        Me.txtC3.Size = New System.Drawing.Size(77, 12)
        Me.txtC3.TabIndex = 3
        Me.txtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC4
        '
        Me.txtC4.BackColor = System.Drawing.SystemColors.Control
        Me.txtC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC4.Location = New System.Drawing.Point(553, 349)
        Me.txtC4.Name = "txtC4"
        Me.txtC4.Size = New System.Drawing.Size(77, 12)
        Me.txtC4.TabIndex = 3
        Me.txtC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC5
        '
        Me.txtC5.BackColor = System.Drawing.SystemColors.Control
        Me.txtC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC5.Location = New System.Drawing.Point(636, 350)
        Me.txtC5.Name = "txtC5"
        Me.txtC5.Size = New System.Drawing.Size(77, 12)
        Me.txtC5.TabIndex = 3
        Me.txtC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC6
        '
        Me.txtC6.BackColor = System.Drawing.SystemColors.Control
        Me.txtC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC6.Location = New System.Drawing.Point(718, 349)
        Me.txtC6.Name = "txtC6"
        Me.txtC6.Size = New System.Drawing.Size(77, 12)
        Me.txtC6.TabIndex = 3
        Me.txtC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC7
        '
        Me.txtC7.BackColor = System.Drawing.SystemColors.Control
        Me.txtC7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC7.Location = New System.Drawing.Point(799, 349)
        Me.txtC7.Name = "txtC7"
        Me.txtC7.Size = New System.Drawing.Size(77, 12)
        Me.txtC7.TabIndex = 3
        Me.txtC7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC8
        '
        Me.txtC8.BackColor = System.Drawing.SystemColors.Control
        Me.txtC8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC8.Location = New System.Drawing.Point(881, 349)
        Me.txtC8.Name = "txtC8"
        Me.txtC8.Size = New System.Drawing.Size(77, 12)
        Me.txtC8.TabIndex = 3
        Me.txtC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC9
        '
        Me.txtC9.BackColor = System.Drawing.SystemColors.Control
        Me.txtC9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC9.Location = New System.Drawing.Point(963, 349)
        Me.txtC9.Name = "txtC9"
        Me.txtC9.Size = New System.Drawing.Size(77, 12)
        Me.txtC9.TabIndex = 3
        Me.txtC9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB合計
        '
        Me.txtB合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtB合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB合計.Location = New System.Drawing.Point(1135, 328)
        Me.txtB合計.Name = "txtB合計"
        Me.txtB合計.Size = New System.Drawing.Size(77, 12)
        Me.txtB合計.TabIndex = 3
        Me.txtB合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB1
        '
        Me.txtB1.BackColor = System.Drawing.SystemColors.Control
        Me.txtB1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB1.Location = New System.Drawing.Point(308, 328)
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(77, 12)
        Me.txtB1.TabIndex = 3
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB3
        '
        Me.txtB3.BackColor = System.Drawing.SystemColors.Control
        Me.txtB3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB3.Location = New System.Drawing.Point(471, 329)
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(77, 12)
        Me.txtB3.TabIndex = 3
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB5
        '
        Me.txtB5.BackColor = System.Drawing.SystemColors.Control
        Me.txtB5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB5.Location = New System.Drawing.Point(636, 330)
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(77, 12)
        Me.txtB5.TabIndex = 3
        Me.txtB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB7
        '
        Me.txtB7.BackColor = System.Drawing.SystemColors.Control
        Me.txtB7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB7.Location = New System.Drawing.Point(799, 328)
        Me.txtB7.Name = "txtB7"
        Me.txtB7.Size = New System.Drawing.Size(77, 12)
        Me.txtB7.TabIndex = 3
        Me.txtB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB9
        '
        Me.txtB9.BackColor = System.Drawing.SystemColors.Control
        Me.txtB9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB9.Location = New System.Drawing.Point(963, 328)
        Me.txtB9.Name = "txtB9"
        Me.txtB9.Size = New System.Drawing.Size(77, 12)
        Me.txtB9.TabIndex = 3
        Me.txtB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB8
        '
        Me.txtB8.BackColor = System.Drawing.SystemColors.Control
        Me.txtB8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB8.Location = New System.Drawing.Point(881, 329)
        Me.txtB8.Name = "txtB8"
        Me.txtB8.Size = New System.Drawing.Size(77, 12)
        Me.txtB8.TabIndex = 3
        Me.txtB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB6
        '
        Me.txtB6.BackColor = System.Drawing.SystemColors.Control
        Me.txtB6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB6.Location = New System.Drawing.Point(718, 328)
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(77, 12)
        Me.txtB6.TabIndex = 3
        Me.txtB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB4
        '
        Me.txtB4.BackColor = System.Drawing.SystemColors.Control
        Me.txtB4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB4.Location = New System.Drawing.Point(553, 329)
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(77, 12)
        Me.txtB4.TabIndex = 3
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.SystemColors.Control
        Me.txtB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtB2.Location = New System.Drawing.Point(389, 328)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(77, 12)
        Me.txtB2.TabIndex = 3
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA合計
        '
        Me.txtA合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtA合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA合計.Location = New System.Drawing.Point(1135, 307)
        Me.txtA合計.Name = "txtA合計"
        Me.txtA合計.Size = New System.Drawing.Size(77, 12)
        Me.txtA合計.TabIndex = 3
        Me.txtA合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA1
        '
        Me.txtA1.BackColor = System.Drawing.SystemColors.Control
        Me.txtA1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA1.Location = New System.Drawing.Point(308, 307)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(77, 12)
        Me.txtA1.TabIndex = 3
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA5
        '
        Me.txtA5.BackColor = System.Drawing.SystemColors.Control
        Me.txtA5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA5.Location = New System.Drawing.Point(636, 309)
        Me.txtA5.Name = "txtA5"
        Me.txtA5.Size = New System.Drawing.Size(77, 12)
        Me.txtA5.TabIndex = 3
        Me.txtA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA9
        '
        Me.txtA9.BackColor = System.Drawing.SystemColors.Control
        Me.txtA9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA9.Location = New System.Drawing.Point(963, 306)
        Me.txtA9.Name = "txtA9"
        Me.txtA9.Size = New System.Drawing.Size(77, 12)
        Me.txtA9.TabIndex = 3
        Me.txtA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA6
        '
        Me.txtA6.BackColor = System.Drawing.SystemColors.Control
        Me.txtA6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA6.Location = New System.Drawing.Point(718, 308)
        Me.txtA6.Name = "txtA6"
        Me.txtA6.Size = New System.Drawing.Size(77, 12)
        Me.txtA6.TabIndex = 3
        Me.txtA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA2
        '
        Me.txtA2.BackColor = System.Drawing.SystemColors.Control
        Me.txtA2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA2.Location = New System.Drawing.Point(389, 307)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(77, 12)
        Me.txtA2.TabIndex = 3
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA4
        '
        Me.txtA4.BackColor = System.Drawing.SystemColors.Control
        Me.txtA4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA4.Location = New System.Drawing.Point(553, 308)
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(77, 12)
        Me.txtA4.TabIndex = 3
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA8
        '
        Me.txtA8.BackColor = System.Drawing.SystemColors.Control
        Me.txtA8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA8.Location = New System.Drawing.Point(881, 307)
        Me.txtA8.Name = "txtA8"
        Me.txtA8.Size = New System.Drawing.Size(77, 12)
        Me.txtA8.TabIndex = 3
        Me.txtA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA7
        '
        Me.txtA7.BackColor = System.Drawing.SystemColors.Control
        Me.txtA7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA7.Location = New System.Drawing.Point(799, 307)
        Me.txtA7.Name = "txtA7"
        Me.txtA7.Size = New System.Drawing.Size(77, 12)
        Me.txtA7.TabIndex = 3
        Me.txtA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA3
        '
        Me.txtA3.BackColor = System.Drawing.SystemColors.Control
        Me.txtA3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtA3.Location = New System.Drawing.Point(471, 308)
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(77, 12)
        Me.txtA3.TabIndex = 3
        Me.txtA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ合計
        '
        Me.txtリ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtリ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ合計.Location = New System.Drawing.Point(1135, 286)
        Me.txtリ合計.Name = "txtリ合計"
        Me.txtリ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtリ合計.TabIndex = 3
        Me.txtリ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ1
        '
        Me.txtリ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ1.Location = New System.Drawing.Point(308, 286)
        Me.txtリ1.Name = "txtリ1"
        Me.txtリ1.Size = New System.Drawing.Size(77, 12)
        Me.txtリ1.TabIndex = 3
        Me.txtリ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ9
        '
        Me.txtリ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ9.Location = New System.Drawing.Point(963, 286)
        Me.txtリ9.Name = "txtリ9"
        Me.txtリ9.Size = New System.Drawing.Size(77, 12)
        Me.txtリ9.TabIndex = 3
        Me.txtリ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ2
        '
        Me.txtリ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ2.Location = New System.Drawing.Point(389, 286)
        Me.txtリ2.Name = "txtリ2"
        Me.txtリ2.Size = New System.Drawing.Size(77, 12)
        Me.txtリ2.TabIndex = 3
        Me.txtリ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ8
        '
        Me.txtリ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ8.Location = New System.Drawing.Point(881, 287)
        Me.txtリ8.Name = "txtリ8"
        Me.txtリ8.Size = New System.Drawing.Size(77, 12)
        Me.txtリ8.TabIndex = 3
        Me.txtリ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ3
        '
        Me.txtリ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ3.Location = New System.Drawing.Point(471, 287)
        Me.txtリ3.Name = "txtリ3"
        Me.txtリ3.Size = New System.Drawing.Size(77, 12)
        Me.txtリ3.TabIndex = 3
        Me.txtリ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ7
        '
        Me.txtリ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ7.Location = New System.Drawing.Point(799, 286)
        Me.txtリ7.Name = "txtリ7"
        Me.txtリ7.Size = New System.Drawing.Size(77, 12)
        Me.txtリ7.TabIndex = 3
        Me.txtリ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ4
        '
        Me.txtリ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ4.Location = New System.Drawing.Point(553, 287)
        Me.txtリ4.Name = "txtリ4"
        Me.txtリ4.Size = New System.Drawing.Size(77, 12)
        Me.txtリ4.TabIndex = 3
        Me.txtリ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ6
        '
        Me.txtリ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ6.Location = New System.Drawing.Point(718, 287)
        Me.txtリ6.Name = "txtリ6"
        Me.txtリ6.Size = New System.Drawing.Size(77, 12)
        Me.txtリ6.TabIndex = 3
        Me.txtリ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtリ5
        '
        Me.txtリ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtリ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtリ5.Location = New System.Drawing.Point(636, 288)
        Me.txtリ5.Name = "txtリ5"
        Me.txtリ5.Size = New System.Drawing.Size(77, 12)
        Me.txtリ5.TabIndex = 3
        Me.txtリ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ合計
        '
        Me.txtチ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtチ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ合計.Location = New System.Drawing.Point(1135, 265)
        Me.txtチ合計.Name = "txtチ合計"
        Me.txtチ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtチ合計.TabIndex = 3
        Me.txtチ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ1
        '
        Me.txtチ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ1.Location = New System.Drawing.Point(308, 265)
        Me.txtチ1.Name = "txtチ1"
        Me.txtチ1.Size = New System.Drawing.Size(77, 12)
        Me.txtチ1.TabIndex = 3
        Me.txtチ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ2
        '
        Me.txtチ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ2.Location = New System.Drawing.Point(389, 265)
        Me.txtチ2.Name = "txtチ2"
        Me.txtチ2.Size = New System.Drawing.Size(77, 12)
        Me.txtチ2.TabIndex = 3
        Me.txtチ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ3
        '
        Me.txtチ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ3.Location = New System.Drawing.Point(471, 266)
        Me.txtチ3.Name = "txtチ3"
        Me.txtチ3.Size = New System.Drawing.Size(77, 12)
        Me.txtチ3.TabIndex = 3
        Me.txtチ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ4
        '
        Me.txtチ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ4.Location = New System.Drawing.Point(553, 266)
        Me.txtチ4.Name = "txtチ4"
        Me.txtチ4.Size = New System.Drawing.Size(77, 12)
        Me.txtチ4.TabIndex = 3
        Me.txtチ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ5
        '
        Me.txtチ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ5.Location = New System.Drawing.Point(636, 267)
        Me.txtチ5.Name = "txtチ5"
        Me.txtチ5.Size = New System.Drawing.Size(77, 12)
        Me.txtチ5.TabIndex = 3
        Me.txtチ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ6
        '
        Me.txtチ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ6.Location = New System.Drawing.Point(718, 266)
        Me.txtチ6.Name = "txtチ6"
        Me.txtチ6.Size = New System.Drawing.Size(77, 12)
        Me.txtチ6.TabIndex = 3
        Me.txtチ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ7
        '
        Me.txtチ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ7.Location = New System.Drawing.Point(799, 265)
        Me.txtチ7.Name = "txtチ7"
        Me.txtチ7.Size = New System.Drawing.Size(77, 12)
        Me.txtチ7.TabIndex = 3
        Me.txtチ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ8
        '
        Me.txtチ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ8.Location = New System.Drawing.Point(881, 266)
        Me.txtチ8.Name = "txtチ8"
        Me.txtチ8.Size = New System.Drawing.Size(77, 12)
        Me.txtチ8.TabIndex = 3
        Me.txtチ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtチ9
        '
        Me.txtチ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtチ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtチ9.Location = New System.Drawing.Point(963, 265)
        Me.txtチ9.Name = "txtチ9"
        Me.txtチ9.Size = New System.Drawing.Size(77, 12)
        Me.txtチ9.TabIndex = 3
        Me.txtチ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト合計
        '
        Me.txtト合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtト合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト合計.Location = New System.Drawing.Point(1135, 244)
        Me.txtト合計.Name = "txtト合計"
        Me.txtト合計.Size = New System.Drawing.Size(77, 12)
        Me.txtト合計.TabIndex = 3
        Me.txtト合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト1
        '
        Me.txtト1.BackColor = System.Drawing.SystemColors.Control
        Me.txtト1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト1.Location = New System.Drawing.Point(308, 244)
        Me.txtト1.Name = "txtト1"
        Me.txtト1.Size = New System.Drawing.Size(77, 12)
        Me.txtト1.TabIndex = 3
        Me.txtト1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト3
        '
        Me.txtト3.BackColor = System.Drawing.SystemColors.Control
        Me.txtト3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト3.Location = New System.Drawing.Point(471, 245)
        Me.txtト3.Name = "txtト3"
        Me.txtト3.Size = New System.Drawing.Size(77, 12)
        Me.txtト3.TabIndex = 3
        Me.txtト3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト5
        '
        Me.txtト5.BackColor = System.Drawing.SystemColors.Control
        Me.txtト5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト5.Location = New System.Drawing.Point(636, 246)
        Me.txtト5.Name = "txtト5"
        Me.txtト5.Size = New System.Drawing.Size(77, 12)
        Me.txtト5.TabIndex = 3
        Me.txtト5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト7
        '
        Me.txtト7.BackColor = System.Drawing.SystemColors.Control
        Me.txtト7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト7.Location = New System.Drawing.Point(799, 244)
        Me.txtト7.Name = "txtト7"
        Me.txtト7.Size = New System.Drawing.Size(77, 12)
        Me.txtト7.TabIndex = 3
        Me.txtト7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト9
        '
        Me.txtト9.BackColor = System.Drawing.SystemColors.Control
        Me.txtト9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト9.Location = New System.Drawing.Point(963, 244)
        Me.txtト9.Name = "txtト9"
        Me.txtト9.Size = New System.Drawing.Size(77, 12)
        Me.txtト9.TabIndex = 3
        Me.txtト9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト8
        '
        Me.txtト8.BackColor = System.Drawing.SystemColors.Control
        Me.txtト8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト8.Location = New System.Drawing.Point(881, 245)
        Me.txtト8.Name = "txtト8"
        Me.txtト8.Size = New System.Drawing.Size(77, 12)
        Me.txtト8.TabIndex = 3
        Me.txtト8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト6
        '
        Me.txtト6.BackColor = System.Drawing.SystemColors.Control
        Me.txtト6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト6.Location = New System.Drawing.Point(718, 245)
        Me.txtト6.Name = "txtト6"
        Me.txtト6.Size = New System.Drawing.Size(77, 12)
        Me.txtト6.TabIndex = 3
        Me.txtト6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト4
        '
        Me.txtト4.BackColor = System.Drawing.SystemColors.Control
        Me.txtト4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト4.Location = New System.Drawing.Point(553, 245)
        Me.txtト4.Name = "txtト4"
        Me.txtト4.Size = New System.Drawing.Size(77, 12)
        Me.txtト4.TabIndex = 3
        Me.txtト4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtト2
        '
        Me.txtト2.BackColor = System.Drawing.SystemColors.Control
        Me.txtト2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtト2.Location = New System.Drawing.Point(389, 244)
        Me.txtト2.Name = "txtト2"
        Me.txtト2.Size = New System.Drawing.Size(77, 12)
        Me.txtト2.TabIndex = 3
        Me.txtト2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ合計
        '
        Me.txtヘ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtヘ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ合計.Location = New System.Drawing.Point(1135, 223)
        Me.txtヘ合計.Name = "txtヘ合計"
        Me.txtヘ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ合計.TabIndex = 3
        Me.txtヘ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ1
        '
        Me.txtヘ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ1.Location = New System.Drawing.Point(308, 222)
        Me.txtヘ1.Name = "txtヘ1"
        Me.txtヘ1.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ1.TabIndex = 3
        Me.txtヘ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ5
        '
        Me.txtヘ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ5.Location = New System.Drawing.Point(636, 224)
        Me.txtヘ5.Name = "txtヘ5"
        Me.txtヘ5.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ5.TabIndex = 3
        Me.txtヘ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ9
        '
        Me.txtヘ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ9.Location = New System.Drawing.Point(963, 223)
        Me.txtヘ9.Name = "txtヘ9"
        Me.txtヘ9.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ9.TabIndex = 3
        Me.txtヘ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ6
        '
        Me.txtヘ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ6.Location = New System.Drawing.Point(718, 223)
        Me.txtヘ6.Name = "txtヘ6"
        Me.txtヘ6.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ6.TabIndex = 3
        Me.txtヘ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ2
        '
        Me.txtヘ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ2.Location = New System.Drawing.Point(389, 222)
        Me.txtヘ2.Name = "txtヘ2"
        Me.txtヘ2.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ2.TabIndex = 3
        Me.txtヘ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ4
        '
        Me.txtヘ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ4.Location = New System.Drawing.Point(553, 223)
        Me.txtヘ4.Name = "txtヘ4"
        Me.txtヘ4.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ4.TabIndex = 3
        Me.txtヘ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ8
        '
        Me.txtヘ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ8.Location = New System.Drawing.Point(881, 223)
        Me.txtヘ8.Name = "txtヘ8"
        Me.txtヘ8.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ8.TabIndex = 3
        Me.txtヘ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ7
        '
        Me.txtヘ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ7.Location = New System.Drawing.Point(799, 223)
        Me.txtヘ7.Name = "txtヘ7"
        Me.txtヘ7.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ7.TabIndex = 3
        Me.txtヘ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtヘ3
        '
        Me.txtヘ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtヘ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtヘ3.Location = New System.Drawing.Point(471, 223)
        Me.txtヘ3.Name = "txtヘ3"
        Me.txtヘ3.Size = New System.Drawing.Size(77, 12)
        Me.txtヘ3.TabIndex = 3
        Me.txtヘ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ合計
        '
        Me.txtホ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtホ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ合計.Location = New System.Drawing.Point(1135, 202)
        Me.txtホ合計.Name = "txtホ合計"
        Me.txtホ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtホ合計.TabIndex = 3
        Me.txtホ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ1
        '
        Me.txtホ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ1.Location = New System.Drawing.Point(308, 203)
        Me.txtホ1.Name = "txtホ1"
        Me.txtホ1.Size = New System.Drawing.Size(77, 12)
        Me.txtホ1.TabIndex = 3
        Me.txtホ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ9
        '
        Me.txtホ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ9.Location = New System.Drawing.Point(963, 202)
        Me.txtホ9.Name = "txtホ9"
        Me.txtホ9.Size = New System.Drawing.Size(77, 12)
        Me.txtホ9.TabIndex = 3
        Me.txtホ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ2
        '
        Me.txtホ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ2.Location = New System.Drawing.Point(389, 203)
        Me.txtホ2.Name = "txtホ2"
        Me.txtホ2.Size = New System.Drawing.Size(77, 12)
        Me.txtホ2.TabIndex = 3
        Me.txtホ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ8
        '
        Me.txtホ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ8.Location = New System.Drawing.Point(881, 204)
        Me.txtホ8.Name = "txtホ8"
        Me.txtホ8.Size = New System.Drawing.Size(77, 12)
        Me.txtホ8.TabIndex = 3
        Me.txtホ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ3
        '
        Me.txtホ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ3.Location = New System.Drawing.Point(471, 204)
        Me.txtホ3.Name = "txtホ3"
        Me.txtホ3.Size = New System.Drawing.Size(77, 12)
        Me.txtホ3.TabIndex = 3
        Me.txtホ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ7
        '
        Me.txtホ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ7.Location = New System.Drawing.Point(799, 204)
        Me.txtホ7.Name = "txtホ7"
        Me.txtホ7.Size = New System.Drawing.Size(77, 12)
        Me.txtホ7.TabIndex = 3
        Me.txtホ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ4
        '
        Me.txtホ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ4.Location = New System.Drawing.Point(553, 204)
        Me.txtホ4.Name = "txtホ4"
        Me.txtホ4.Size = New System.Drawing.Size(77, 12)
        Me.txtホ4.TabIndex = 3
        Me.txtホ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ6
        '
        Me.txtホ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ6.Location = New System.Drawing.Point(718, 204)
        Me.txtホ6.Name = "txtホ6"
        Me.txtホ6.Size = New System.Drawing.Size(77, 12)
        Me.txtホ6.TabIndex = 3
        Me.txtホ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtホ5
        '
        Me.txtホ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtホ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtホ5.Location = New System.Drawing.Point(636, 205)
        Me.txtホ5.Name = "txtホ5"
        Me.txtホ5.Size = New System.Drawing.Size(77, 12)
        Me.txtホ5.TabIndex = 3
        Me.txtホ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ合計
        '
        Me.txtニ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtニ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ合計.Location = New System.Drawing.Point(1135, 181)
        Me.txtニ合計.Name = "txtニ合計"
        Me.txtニ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtニ合計.TabIndex = 3
        Me.txtニ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ1
        '
        Me.txtニ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ1.Location = New System.Drawing.Point(308, 181)
        Me.txtニ1.Name = "txtニ1"
        Me.txtニ1.Size = New System.Drawing.Size(77, 12)
        Me.txtニ1.TabIndex = 3
        Me.txtニ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ2
        '
        Me.txtニ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ2.Location = New System.Drawing.Point(389, 181)
        Me.txtニ2.Name = "txtニ2"
        Me.txtニ2.Size = New System.Drawing.Size(77, 12)
        Me.txtニ2.TabIndex = 3
        Me.txtニ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ3
        '
        Me.txtニ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ3.Location = New System.Drawing.Point(471, 182)
        Me.txtニ3.Name = "txtニ3"
        Me.txtニ3.Size = New System.Drawing.Size(77, 12)
        Me.txtニ3.TabIndex = 3
        Me.txtニ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ4
        '
        Me.txtニ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ4.Location = New System.Drawing.Point(553, 182)
        Me.txtニ4.Name = "txtニ4"
        Me.txtニ4.Size = New System.Drawing.Size(77, 12)
        Me.txtニ4.TabIndex = 3
        Me.txtニ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ5
        '
        Me.txtニ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ5.Location = New System.Drawing.Point(636, 183)
        Me.txtニ5.Name = "txtニ5"
        Me.txtニ5.Size = New System.Drawing.Size(77, 12)
        Me.txtニ5.TabIndex = 3
        Me.txtニ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ6
        '
        Me.txtニ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ6.Location = New System.Drawing.Point(718, 182)
        Me.txtニ6.Name = "txtニ6"
        Me.txtニ6.Size = New System.Drawing.Size(77, 12)
        Me.txtニ6.TabIndex = 3
        Me.txtニ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ7
        '
        Me.txtニ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ7.Location = New System.Drawing.Point(799, 182)
        Me.txtニ7.Name = "txtニ7"
        Me.txtニ7.Size = New System.Drawing.Size(77, 12)
        Me.txtニ7.TabIndex = 3
        Me.txtニ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ8
        '
        Me.txtニ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ8.Location = New System.Drawing.Point(881, 182)
        Me.txtニ8.Name = "txtニ8"
        Me.txtニ8.Size = New System.Drawing.Size(77, 12)
        Me.txtニ8.TabIndex = 3
        Me.txtニ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtニ9
        '
        Me.txtニ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtニ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtニ9.Location = New System.Drawing.Point(963, 182)
        Me.txtニ9.Name = "txtニ9"
        Me.txtニ9.Size = New System.Drawing.Size(77, 12)
        Me.txtニ9.TabIndex = 3
        Me.txtニ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ合計
        '
        Me.txtハ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtハ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ合計.Location = New System.Drawing.Point(1135, 160)
        Me.txtハ合計.Name = "txtハ合計"
        Me.txtハ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtハ合計.TabIndex = 3
        Me.txtハ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ1
        '
        Me.txtハ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ1.Location = New System.Drawing.Point(308, 159)
        Me.txtハ1.Name = "txtハ1"
        Me.txtハ1.Size = New System.Drawing.Size(77, 12)
        Me.txtハ1.TabIndex = 3
        Me.txtハ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ3
        '
        Me.txtハ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ3.Location = New System.Drawing.Point(471, 160)
        Me.txtハ3.Name = "txtハ3"
        Me.txtハ3.Size = New System.Drawing.Size(77, 12)
        Me.txtハ3.TabIndex = 3
        Me.txtハ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ5
        '
        Me.txtハ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ5.Location = New System.Drawing.Point(636, 161)
        Me.txtハ5.Name = "txtハ5"
        Me.txtハ5.Size = New System.Drawing.Size(77, 12)
        Me.txtハ5.TabIndex = 3
        Me.txtハ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ7
        '
        Me.txtハ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ7.Location = New System.Drawing.Point(799, 160)
        Me.txtハ7.Name = "txtハ7"
        Me.txtハ7.Size = New System.Drawing.Size(77, 12)
        Me.txtハ7.TabIndex = 3
        Me.txtハ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ9
        '
        Me.txtハ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ9.Location = New System.Drawing.Point(963, 160)
        Me.txtハ9.Name = "txtハ9"
        Me.txtハ9.Size = New System.Drawing.Size(77, 12)
        Me.txtハ9.TabIndex = 3
        Me.txtハ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ8
        '
        Me.txtハ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ8.Location = New System.Drawing.Point(881, 160)
        Me.txtハ8.Name = "txtハ8"
        Me.txtハ8.Size = New System.Drawing.Size(77, 12)
        Me.txtハ8.TabIndex = 3
        Me.txtハ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ6
        '
        Me.txtハ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ6.Location = New System.Drawing.Point(718, 160)
        Me.txtハ6.Name = "txtハ6"
        Me.txtハ6.Size = New System.Drawing.Size(77, 12)
        Me.txtハ6.TabIndex = 3
        Me.txtハ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ4
        '
        Me.txtハ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ4.Location = New System.Drawing.Point(553, 160)
        Me.txtハ4.Name = "txtハ4"
        Me.txtハ4.Size = New System.Drawing.Size(77, 12)
        Me.txtハ4.TabIndex = 3
        Me.txtハ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtハ2
        '
        Me.txtハ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtハ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtハ2.Location = New System.Drawing.Point(389, 159)
        Me.txtハ2.Name = "txtハ2"
        Me.txtハ2.Size = New System.Drawing.Size(77, 12)
        Me.txtハ2.TabIndex = 3
        Me.txtハ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ合計
        '
        Me.txtロ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtロ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ合計.Location = New System.Drawing.Point(1135, 139)
        Me.txtロ合計.Name = "txtロ合計"
        Me.txtロ合計.Size = New System.Drawing.Size(77, 12)
End Sub

End Class
