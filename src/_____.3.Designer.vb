Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'RectangleShape433
        '
        Me.RectangleShape433.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape433.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape433.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape433.Location = New System.Drawing.Point(1658, 560)
        Me.RectangleShape433.Name = "RectangleShape1"
        Me.RectangleShape433.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape432
        '
        Me.RectangleShape432.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape432.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape432.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape432.Location = New System.Drawing.Point(1658, 539)
        Me.RectangleShape432.Name = "RectangleShape1"
        Me.RectangleShape432.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape431
        '
        Me.RectangleShape431.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape431.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape431.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape431.Location = New System.Drawing.Point(1658, 518)
        Me.RectangleShape431.Name = "RectangleShape1"
        Me.RectangleShape431.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape430
        '
        Me.RectangleShape430.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape430.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape430.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape430.Location = New System.Drawing.Point(1608, 560)
        Me.RectangleShape430.Name = "RectangleShape1"
        Me.RectangleShape430.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape429
        '
        Me.RectangleShape429.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape429.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape429.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape429.Location = New System.Drawing.Point(1608, 539)
        Me.RectangleShape429.Name = "RectangleShape1"
        Me.RectangleShape429.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape428
        '
        Me.RectangleShape428.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape428.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape428.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape428.Location = New System.Drawing.Point(1608, 518)
        Me.RectangleShape428.Name = "RectangleShape1"
        Me.RectangleShape428.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape427
        '
        Me.RectangleShape427.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape427.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape427.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape427.Location = New System.Drawing.Point(1558, 560)
        Me.RectangleShape427.Name = "RectangleShape1"
        Me.RectangleShape427.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape426
        '
        Me.RectangleShape426.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape426.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape426.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape426.Location = New System.Drawing.Point(1558, 539)
        Me.RectangleShape426.Name = "RectangleShape1"
        Me.RectangleShape426.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape425
        '
        Me.RectangleShape425.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape425.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape425.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape425.Location = New System.Drawing.Point(1558, 518)
        Me.RectangleShape425.Name = "RectangleShape1"
        Me.RectangleShape425.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape424
        '
        Me.RectangleShape424.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape424.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape424.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape424.Location = New System.Drawing.Point(1658, 497)
        Me.RectangleShape424.Name = "RectangleShape1"
        Me.RectangleShape424.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape423
        '
        Me.RectangleShape423.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape423.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape423.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape423.Location = New System.Drawing.Point(1658, 476)
        Me.RectangleShape423.Name = "RectangleShape1"
        Me.RectangleShape423.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape422
        '
        Me.RectangleShape422.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape422.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape422.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape422.Location = New System.Drawing.Point(1658, 455)
        Me.RectangleShape422.Name = "RectangleShape1"
        Me.RectangleShape422.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape421
        '
        Me.RectangleShape421.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape421.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape421.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape421.Location = New System.Drawing.Point(1658, 428)
        Me.RectangleShape421.Name = "RectangleShape1"
        Me.RectangleShape421.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape420
        '
        Me.RectangleShape420.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape420.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape420.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape420.Location = New System.Drawing.Point(1658, 407)
        Me.RectangleShape420.Name = "RectangleShape1"
        Me.RectangleShape420.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape419
        '
        Me.RectangleShape419.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape419.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape419.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape419.Location = New System.Drawing.Point(1658, 386)
        Me.RectangleShape419.Name = "RectangleShape1"
        Me.RectangleShape419.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape418
        '
        Me.RectangleShape418.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape418.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape418.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape418.Location = New System.Drawing.Point(1658, 365)
        Me.RectangleShape418.Name = "RectangleShape1"
        Me.RectangleShape418.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape417
        '
        Me.RectangleShape417.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape417.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape417.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape417.Location = New System.Drawing.Point(1658, 344)
        Me.RectangleShape417.Name = "RectangleShape1"
        Me.RectangleShape417.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape416
        '
        Me.RectangleShape416.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape416.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape416.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape416.Location = New System.Drawing.Point(1658, 323)
        Me.RectangleShape416.Name = "RectangleShape1"
        Me.RectangleShape416.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape415
        '
        Me.RectangleShape415.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape415.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape415.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape415.Location = New System.Drawing.Point(1658, 302)
        Me.RectangleShape415.Name = "RectangleShape1"
        Me.RectangleShape415.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape414
        '
        Me.RectangleShape414.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape414.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape414.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape414.Location = New System.Drawing.Point(1658, 281)
        Me.RectangleShape414.Name = "RectangleShape1"
        Me.RectangleShape414.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape413
        '
        Me.RectangleShape413.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape413.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape413.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape413.Location = New System.Drawing.Point(1658, 260)
        Me.RectangleShape413.Name = "RectangleShape1"
        Me.RectangleShape413.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape412
        '
        Me.RectangleShape412.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape412.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape412.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape412.Location = New System.Drawing.Point(1658, 239)
        Me.RectangleShape412.Name = "RectangleShape1"
        Me.RectangleShape412.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape411
        '
        Me.RectangleShape411.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape411.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape411.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape411.Location = New System.Drawing.Point(1658, 218)
        Me.RectangleShape411.Name = "RectangleShape1"
        Me.RectangleShape411.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape410
        '
        Me.RectangleShape410.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape410.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape410.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape410.Location = New System.Drawing.Point(1658, 197)
        Me.RectangleShape410.Name = "RectangleShape1"
        Me.RectangleShape410.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape409
        '
        Me.RectangleShape409.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape409.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape409.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape409.Location = New System.Drawing.Point(1658, 176)
        Me.RectangleShape409.Name = "RectangleShape1"
        Me.RectangleShape409.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape408
        '
        Me.RectangleShape408.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape408.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape408.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape408.Location = New System.Drawing.Point(1658, 155)
        Me.RectangleShape408.Name = "RectangleShape1"
        Me.RectangleShape408.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape407
        '
        Me.RectangleShape407.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape407.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape407.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape407.Location = New System.Drawing.Point(1658, 134)
        Me.RectangleShape407.Name = "RectangleShape1"
        Me.RectangleShape407.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape406
        '
        Me.RectangleShape406.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape406.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape406.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape406.Location = New System.Drawing.Point(1608, 497)
        Me.RectangleShape406.Name = "RectangleShape1"
        Me.RectangleShape406.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape405
        '
        Me.RectangleShape405.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape405.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape405.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape405.Location = New System.Drawing.Point(1608, 476)
        Me.RectangleShape405.Name = "RectangleShape1"
        Me.RectangleShape405.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape404
        '
        Me.RectangleShape404.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape404.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape404.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape404.Location = New System.Drawing.Point(1608, 455)
        Me.RectangleShape404.Name = "RectangleShape1"
        Me.RectangleShape404.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape403
        '
        Me.RectangleShape403.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape403.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape403.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape403.Location = New System.Drawing.Point(1608, 428)
        Me.RectangleShape403.Name = "RectangleShape1"
        Me.RectangleShape403.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape402
        '
        Me.RectangleShape402.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape402.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape402.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape402.Location = New System.Drawing.Point(1608, 407)
        Me.RectangleShape402.Name = "RectangleShape1"
        Me.RectangleShape402.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape401
        '
        Me.RectangleShape401.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape401.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape401.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape401.Location = New System.Drawing.Point(1608, 386)
        Me.RectangleShape401.Name = "RectangleShape1"
        Me.RectangleShape401.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape400
        '
        Me.RectangleShape400.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape400.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape400.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape400.Location = New System.Drawing.Point(1608, 365)
        Me.RectangleShape400.Name = "RectangleShape1"
        Me.RectangleShape400.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape399
        '
        Me.RectangleShape399.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape399.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape399.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape399.Location = New System.Drawing.Point(1608, 344)
        Me.RectangleShape399.Name = "RectangleShape1"
        Me.RectangleShape399.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape398
        '
        Me.RectangleShape398.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape398.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape398.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape398.Location = New System.Drawing.Point(1608, 323)
        Me.RectangleShape398.Name = "RectangleShape1"
        Me.RectangleShape398.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape397
        '
        Me.RectangleShape397.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape397.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape397.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape397.Location = New System.Drawing.Point(1608, 302)
        Me.RectangleShape397.Name = "RectangleShape1"
        Me.RectangleShape397.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape396
        '
        Me.RectangleShape396.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape396.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape396.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape396.Location = New System.Drawing.Point(1608, 281)
        Me.RectangleShape396.Name = "RectangleShape1"
        Me.RectangleShape396.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape395
        '
        Me.RectangleShape395.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape395.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape395.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape395.Location = New System.Drawing.Point(1608, 260)
        Me.RectangleShape395.Name = "RectangleShape1"
        Me.RectangleShape395.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape394
        '
        Me.RectangleShape394.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape394.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape394.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape394.Location = New System.Drawing.Point(1608, 239)
        Me.RectangleShape394.Name = "RectangleShape1"
        Me.RectangleShape394.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape393
        '
        Me.RectangleShape393.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape393.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape393.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape393.Location = New System.Drawing.Point(1608, 218)
        Me.RectangleShape393.Name = "RectangleShape1"
        Me.RectangleShape393.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape392
        '
        Me.RectangleShape392.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape392.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape392.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape392.Location = New System.Drawing.Point(1608, 197)
        Me.RectangleShape392.Name = "RectangleShape1"
        Me.RectangleShape392.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape391
        '
        Me.RectangleShape391.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape391.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape391.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape391.Location = New System.Drawing.Point(1608, 176)
        Me.RectangleShape391.Name = "RectangleShape1"
        Me.RectangleShape391.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape390
        '
        Me.RectangleShape390.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape390.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape390.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape390.Location = New System.Drawing.Point(1608, 155)
        Me.RectangleShape390.Name = "RectangleShape1"
        Me.RectangleShape390.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape389
        '
        Me.RectangleShape389.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape389.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape389.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape389.Location = New System.Drawing.Point(1608, 134)
        Me.RectangleShape389.Name = "RectangleShape1"
        Me.RectangleShape389.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape388
        '
        Me.RectangleShape388.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape388.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape388.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape388.Location = New System.Drawing.Point(1558, 497)
        Me.RectangleShape388.Name = "RectangleShape1"
        Me.RectangleShape388.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape387
        '
        Me.RectangleShape387.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape387.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape387.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape387.Location = New System.Drawing.Point(1558, 476)
        Me.RectangleShape387.Name = "RectangleShape1"
        Me.RectangleShape387.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape386
        '
        Me.RectangleShape386.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape386.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape386.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape386.Location = New System.Drawing.Point(1558, 455)
        Me.RectangleShape386.Name = "RectangleShape1"
        Me.RectangleShape386.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape385
        '
        Me.RectangleShape385.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape385.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape385.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape385.Location = New System.Drawing.Point(1558, 428)
        Me.RectangleShape385.Name = "RectangleShape1"
        Me.RectangleShape385.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape384
        '
        Me.RectangleShape384.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape384.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape384.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape384.Location = New System.Drawing.Point(1558, 407)
        Me.RectangleShape384.Name = "RectangleShape1"
        Me.RectangleShape384.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape383
        '
        Me.RectangleShape383.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape383.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape383.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape383.Location = New System.Drawing.Point(1558, 386)
        Me.RectangleShape383.Name = "RectangleShape1"
        Me.RectangleShape383.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape382
        '
        Me.RectangleShape382.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape382.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape382.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape382.Location = New System.Drawing.Point(1558, 365)
        Me.RectangleShape382.Name = "RectangleShape1"
        Me.RectangleShape382.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape381
        '
        Me.RectangleShape381.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape381.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape381.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape381.Location = New System.Drawing.Point(1558, 344)
        Me.RectangleShape381.Name = "RectangleShape1"
        Me.RectangleShape381.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape380
        '
        Me.RectangleShape380.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape380.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape380.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape380.Location = New System.Drawing.Point(1558, 323)
        Me.RectangleShape380.Name = "RectangleShape1"
        Me.RectangleShape380.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape379
        '
        Me.RectangleShape379.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape379.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape379.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape379.Location = New System.Drawing.Point(1558, 302)
        Me.RectangleShape379.Name = "RectangleShape1"
        Me.RectangleShape379.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape378
        '
        Me.RectangleShape378.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape378.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape378.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape378.Location = New System.Drawing.Point(1558, 281)
        Me.RectangleShape378.Name = "RectangleShape1"
        Me.RectangleShape378.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape377
        '
        Me.RectangleShape377.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape377.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape377.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape377.Location = New System.Drawing.Point(1558, 260)
        Me.RectangleShape377.Name = "RectangleShape1"
        Me.RectangleShape377.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape376
        '
        Me.RectangleShape376.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape376.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape376.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape376.Location = New System.Drawing.Point(1558, 239)
        Me.RectangleShape376.Name = "RectangleShape1"
        Me.RectangleShape376.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape375
        '
        Me.RectangleShape375.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape375.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape375.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape375.Location = New System.Drawing.Point(1558, 218)
        Me.RectangleShape375.Name = "RectangleShape1"
        Me.RectangleShape375.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape374
        '
        Me.RectangleShape374.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape374.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape374.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape374.Location = New System.Drawing.Point(1558, 197)
        Me.RectangleShape374.Name = "RectangleShape1"
        Me.RectangleShape374.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape373
        '
        Me.RectangleShape373.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape373.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape373.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape373.Location = New System.Drawing.Point(1558, 176)
        Me.RectangleShape373.Name = "RectangleShape1"
        Me.RectangleShape373.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape372
        '
        Me.RectangleShape372.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape372.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape372.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape372.Location = New System.Drawing.Point(1558, 155)
        Me.RectangleShape372.Name = "RectangleShape1"
        Me.RectangleShape372.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape371
        '
        Me.RectangleShape371.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape371.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape371.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape371.Location = New System.Drawing.Point(1558, 134)
        Me.RectangleShape371.Name = "RectangleShape1"
    End Sub
End Class
