Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'RectangleShape479
        '
        Me.RectangleShape479.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape479.Location = New System.Drawing.Point(1029, 166)
        Me.RectangleShape479.Name = "RectangleShape2"
        Me.RectangleShape479.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape469
        '
        Me.RectangleShape469.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape469.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape469.Location = New System.Drawing.Point(1029, 148)
        Me.RectangleShape469.Name = "RectangleShape2"
        Me.RectangleShape469.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape464
        '
        Me.RectangleShape464.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape464.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape464.Location = New System.Drawing.Point(1029, 130)
        Me.RectangleShape464.Name = "RectangleShape2"
        Me.RectangleShape464.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape463
        '
        Me.RectangleShape463.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape463.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape463.Location = New System.Drawing.Point(1029, 112)
        Me.RectangleShape463.Name = "RectangleShape2"
        Me.RectangleShape463.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape462
        '
        Me.RectangleShape462.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape462.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape462.Location = New System.Drawing.Point(1029, 94)
        Me.RectangleShape462.Name = "RectangleShape2"
        Me.RectangleShape462.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape461
        '
        Me.RectangleShape461.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape461.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape461.Location = New System.Drawing.Point(1029, 76)
        Me.RectangleShape461.Name = "RectangleShape2"
        Me.RectangleShape461.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape460
        '
        Me.RectangleShape460.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape460.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape460.Location = New System.Drawing.Point(1029, 58)
        Me.RectangleShape460.Name = "RectangleShape2"
        Me.RectangleShape460.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape459
        '
        Me.RectangleShape459.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape459.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape459.Location = New System.Drawing.Point(1029, 40)
        Me.RectangleShape459.Name = "RectangleShape2"
        Me.RectangleShape459.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape458
        '
        Me.RectangleShape458.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape458.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape458.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape458.Location = New System.Drawing.Point(1029, 11)
        Me.RectangleShape458.Name = "RectangleShape1"
        Me.RectangleShape458.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape457
        '
        Me.RectangleShape457.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape457.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape457.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape457.Location = New System.Drawing.Point(949, 544)
        Me.RectangleShape457.Name = "RectangleShape2"
        Me.RectangleShape457.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape456
        '
        Me.RectangleShape456.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape456.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape456.Location = New System.Drawing.Point(949, 526)
        Me.RectangleShape456.Name = "RectangleShape2"
        Me.RectangleShape456.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape455
        '
        Me.RectangleShape455.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape455.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape455.Location = New System.Drawing.Point(949, 508)
        Me.RectangleShape455.Name = "RectangleShape2"
        Me.RectangleShape455.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape454
        '
        Me.RectangleShape454.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape454.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape454.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape454.Location = New System.Drawing.Point(949, 490)
        Me.RectangleShape454.Name = "RectangleShape2"
        Me.RectangleShape454.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape453
        '
        Me.RectangleShape453.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape453.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape453.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape453.Location = New System.Drawing.Point(949, 472)
        Me.RectangleShape453.Name = "RectangleShape2"
        Me.RectangleShape453.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape452
        '
        Me.RectangleShape452.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape452.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape452.Location = New System.Drawing.Point(949, 454)
        Me.RectangleShape452.Name = "RectangleShape2"
        Me.RectangleShape452.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape451
        '
        Me.RectangleShape451.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape451.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape451.Location = New System.Drawing.Point(949, 436)
        Me.RectangleShape451.Name = "RectangleShape2"
        Me.RectangleShape451.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape450
        '
        Me.RectangleShape450.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape450.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape450.Location = New System.Drawing.Point(949, 418)
        Me.RectangleShape450.Name = "RectangleShape2"
        Me.RectangleShape450.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape449
        '
        Me.RectangleShape449.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape449.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape449.Location = New System.Drawing.Point(949, 400)
        Me.RectangleShape449.Name = "RectangleShape2"
        Me.RectangleShape449.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape448
        '
        Me.RectangleShape448.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape448.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape448.Location = New System.Drawing.Point(949, 382)
        Me.RectangleShape448.Name = "RectangleShape2"
        Me.RectangleShape448.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape447
        '
        Me.RectangleShape447.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape447.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape447.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape447.Location = New System.Drawing.Point(949, 364)
        Me.RectangleShape447.Name = "RectangleShape2"
        Me.RectangleShape447.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape446
        '
        Me.RectangleShape446.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape446.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape446.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape446.Location = New System.Drawing.Point(949, 346)
        Me.RectangleShape446.Name = "RectangleShape2"
        Me.RectangleShape446.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape445
        '
        Me.RectangleShape445.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape445.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape445.Location = New System.Drawing.Point(949, 328)
        Me.RectangleShape445.Name = "RectangleShape2"
        Me.RectangleShape445.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape444
        '
        Me.RectangleShape444.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape444.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape444.Location = New System.Drawing.Point(949, 310)
        Me.RectangleShape444.Name = "RectangleShape2"
        Me.RectangleShape444.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape443
        '
        Me.RectangleShape443.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape443.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape443.Location = New System.Drawing.Point(949, 292)
        Me.RectangleShape443.Name = "RectangleShape2"
        Me.RectangleShape443.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape442
        '
        Me.RectangleShape442.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape442.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape442.Location = New System.Drawing.Point(949, 274)
        Me.RectangleShape442.Name = "RectangleShape2"
        Me.RectangleShape442.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape441
        '
        Me.RectangleShape441.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape441.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape441.Location = New System.Drawing.Point(949, 256)
        Me.RectangleShape441.Name = "RectangleShape2"
        Me.RectangleShape441.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape440
        '
        Me.RectangleShape440.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape440.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape440.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape440.Location = New System.Drawing.Point(949, 238)
        Me.RectangleShape440.Name = "RectangleShape2"
        Me.RectangleShape440.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape438
        '
        Me.RectangleShape438.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape438.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape438.Location = New System.Drawing.Point(949, 220)
        Me.RectangleShape438.Name = "RectangleShape2"
        Me.RectangleShape438.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape436
        '
        Me.RectangleShape436.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape436.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape436.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape436.Location = New System.Drawing.Point(949, 202)
        Me.RectangleShape436.Name = "RectangleShape2"
        Me.RectangleShape436.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape435
        '
        Me.RectangleShape435.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape435.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape435.Location = New System.Drawing.Point(949, 184)
        Me.RectangleShape435.Name = "RectangleShape2"
        Me.RectangleShape435.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape434
        '
        Me.RectangleShape434.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape434.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape434.Location = New System.Drawing.Point(949, 166)
        Me.RectangleShape434.Name = "RectangleShape2"
        Me.RectangleShape434.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape424
        '
        Me.RectangleShape424.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape424.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape424.Location = New System.Drawing.Point(949, 148)
        Me.RectangleShape424.Name = "RectangleShape2"
        Me.RectangleShape424.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape419
        '
        Me.RectangleShape419.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape419.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape419.Location = New System.Drawing.Point(949, 130)
        Me.RectangleShape419.Name = "RectangleShape2"
        Me.RectangleShape419.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape418
        '
        Me.RectangleShape418.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape418.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape418.Location = New System.Drawing.Point(949, 112)
        Me.RectangleShape418.Name = "RectangleShape2"
        Me.RectangleShape418.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape417
        '
        Me.RectangleShape417.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape417.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape417.Location = New System.Drawing.Point(949, 94)
        Me.RectangleShape417.Name = "RectangleShape2"
        Me.RectangleShape417.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape416
        '
        Me.RectangleShape416.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape416.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape416.Location = New System.Drawing.Point(949, 76)
        Me.RectangleShape416.Name = "RectangleShape2"
        Me.RectangleShape416.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape415
        '
        Me.RectangleShape415.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape415.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape415.Location = New System.Drawing.Point(949, 58)
        Me.RectangleShape415.Name = "RectangleShape2"
        Me.RectangleShape415.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape414
        '
        Me.RectangleShape414.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape414.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape414.Location = New System.Drawing.Point(949, 40)
        Me.RectangleShape414.Name = "RectangleShape2"
        Me.RectangleShape414.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape413
        '
        Me.RectangleShape413.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape413.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape413.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape413.Location = New System.Drawing.Point(949, 11)
        Me.RectangleShape413.Name = "RectangleShape1"
        Me.RectangleShape413.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape412
        '
        Me.RectangleShape412.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape412.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape412.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape412.Location = New System.Drawing.Point(869, 544)
        Me.RectangleShape412.Name = "RectangleShape2"
        Me.RectangleShape412.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape411
        '
        Me.RectangleShape411.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape411.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape411.Location = New System.Drawing.Point(869, 526)
        Me.RectangleShape411.Name = "RectangleShape2"
        Me.RectangleShape411.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape410
        '
        Me.RectangleShape410.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape410.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape410.Location = New System.Drawing.Point(869, 508)
        Me.RectangleShape410.Name = "RectangleShape2"
        Me.RectangleShape410.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape409
        '
        Me.RectangleShape409.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape409.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape409.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape409.Location = New System.Drawing.Point(869, 490)
        Me.RectangleShape409.Name = "RectangleShape2"
        Me.RectangleShape409.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape408
        '
        Me.RectangleShape408.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape408.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape408.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape408.Location = New System.Drawing.Point(869, 472)
        Me.RectangleShape408.Name = "RectangleShape2"
        Me.RectangleShape408.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape407
        '
        Me.RectangleShape407.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape407.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape407.Location = New System.Drawing.Point(869, 454)
        Me.RectangleShape407.Name = "RectangleShape2"
        Me.RectangleShape407.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape406
        '
        Me.RectangleShape406.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape406.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape406.Location = New System.Drawing.Point(869, 436)
        Me.RectangleShape406.Name = "RectangleShape2"
        Me.RectangleShape406.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape405
        '
        Me.RectangleShape405.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape405.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape405.Location = New System.Drawing.Point(869, 418)
        Me.RectangleShape405.Name = "RectangleShape2"
        Me.RectangleShape405.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape404
        '
        Me.RectangleShape404.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape404.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape404.Location = New System.Drawing.Point(869, 400)
        Me.RectangleShape404.Name = "RectangleShape2"
        Me.RectangleShape404.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape403
        '
        Me.RectangleShape403.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape403.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape403.Location = New System.Drawing.Point(869, 382)
        Me.RectangleShape403.Name = "RectangleShape2"
        Me.RectangleShape403.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape402
        '
        Me.RectangleShape402.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape402.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape402.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape402.Location = New System.Drawing.Point(869, 364)
        Me.RectangleShape402.Name = "RectangleShape2"
        Me.RectangleShape402.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape401
        '
        Me.RectangleShape401.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape401.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape401.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape401.Location = New System.Drawing.Point(869, 346)
        Me.RectangleShape401.Name = "RectangleShape2"
        Me.RectangleShape401.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape400
        '
        Me.RectangleShape400.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape400.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape400.Location = New System.Drawing.Point(869, 328)
        Me.RectangleShape400.Name = "RectangleShape2"
        Me.RectangleShape400.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape399
        '
        Me.RectangleShape399.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape399.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape399.Location = New System.Drawing.Point(869, 310)
        Me.RectangleShape399.Name = "RectangleShape2"
        Me.RectangleShape399.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape398
        '
        Me.RectangleShape398.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape398.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape398.Location = New System.Drawing.Point(869, 292)
        Me.RectangleShape398.Name = "RectangleShape2"
        Me.RectangleShape398.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape397
        '
        Me.RectangleShape397.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape397.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape397.Location = New System.Drawing.Point(869, 274)
        Me.RectangleShape397.Name = "RectangleShape2"
        Me.RectangleShape397.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape396
        '
        Me.RectangleShape396.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape396.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape396.Location = New System.Drawing.Point(869, 256)
        Me.RectangleShape396.Name = "RectangleShape2"
        Me.RectangleShape396.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape395
        '
        Me.RectangleShape395.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape395.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape395.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape395.Location = New System.Drawing.Point(869, 238)
        Me.RectangleShape395.Name = "RectangleShape2"
        Me.RectangleShape395.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape393
        '
        Me.RectangleShape393.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape393.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape393.Location = New System.Drawing.Point(869, 220)
        Me.RectangleShape393.Name = "RectangleShape2"
        Me.RectangleShape393.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape391
        '
        Me.RectangleShape391.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape391.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape391.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape391.Location = New System.Drawing.Point(869, 202)
        Me.RectangleShape391.Name = "RectangleShape2"
        Me.RectangleShape391.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape390
        '
        Me.RectangleShape390.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape390.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape390.Location = New System.Drawing.Point(869, 184)
        Me.RectangleShape390.Name = "RectangleShape2"
        Me.RectangleShape390.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape389
        '
        Me.RectangleShape389.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape389.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape389.Location = New System.Drawing.Point(869, 166)
        Me.RectangleShape389.Name = "RectangleShape2"
        Me.RectangleShape389.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape379
        '
        Me.RectangleShape379.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape379.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape379.Location = New System.Drawing.Point(869, 148)
        Me.RectangleShape379.Name = "RectangleShape2"
        Me.RectangleShape379.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape374
        '
        Me.RectangleShape374.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape374.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape374.Location = New System.Drawing.Point(869, 130)
        Me.RectangleShape374.Name = "RectangleShape2"
        Me.RectangleShape374.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape373
        '
        Me.RectangleShape373.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape373.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape373.Location = New System.Drawing.Point(869, 112)
        Me.RectangleShape373.Name = "RectangleShape2"
        Me.RectangleShape373.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape372
        '
        Me.RectangleShape372.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape372.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape372.Location = New System.Drawing.Point(869, 94)
        Me.RectangleShape372.Name = "RectangleShape2"
        Me.RectangleShape372.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape371
        '
        Me.RectangleShape371.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape371.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape371.Location = New System.Drawing.Point(869, 76)
        Me.RectangleShape371.Name = "RectangleShape2"
        Me.RectangleShape371.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape370
        '
        Me.RectangleShape370.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape370.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape370.Location = New System.Drawing.Point(869, 58)
        Me.RectangleShape370.Name = "RectangleShape2"
        Me.RectangleShape370.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape369
        '
        Me.RectangleShape369.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape369.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape369.Location = New System.Drawing.Point(869, 40)
        Me.RectangleShape369.Name = "RectangleShape2"
        Me.RectangleShape369.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape368
        '
        Me.RectangleShape368.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape368.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape368.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape368.Location = New System.Drawing.Point(869, 11)
        Me.RectangleShape368.Name = "RectangleShape1"
        Me.RectangleShape368.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape367
        '
        Me.RectangleShape367.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape367.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape367.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape367.Location = New System.Drawing.Point(789, 544)
        Me.RectangleShape367.Name = "RectangleShape2"
        Me.RectangleShape367.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape366
        '
        Me.RectangleShape366.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape366.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape366.Location = New System.Drawing.Point(789, 526)
        Me.RectangleShape366.Name = "RectangleShape2"
        Me.RectangleShape366.Size = New System.Drawing.Size(80, 18)
    End Sub
End Class
