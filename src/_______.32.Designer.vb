Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'RectangleShape371
        '
        Me.RectangleShape371.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape370
        '
        Me.RectangleShape370.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape370.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape370.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape370.Location = New System.Drawing.Point(1558, 92)
        Me.RectangleShape370.Name = "RectangleShape1"
        Me.RectangleShape370.Size = New System.Drawing.Size(150, 42)
        '
        'RectangleShape369
        '
        Me.RectangleShape369.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape369.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape369.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape369.Location = New System.Drawing.Point(1558, 71)
        Me.RectangleShape369.Name = "RectangleShape1"
        Me.RectangleShape369.Size = New System.Drawing.Size(150, 21)
        '
        'RectangleShape368
        '
        Me.RectangleShape368.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape368.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape368.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape368.Location = New System.Drawing.Point(908, 581)
        Me.RectangleShape368.Name = "RectangleShape1"
        Me.RectangleShape368.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape367
        '
        Me.RectangleShape367.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape367.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape367.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape367.Location = New System.Drawing.Point(858, 581)
        Me.RectangleShape367.Name = "RectangleShape1"
        Me.RectangleShape367.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape366
        '
        Me.RectangleShape366.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape366.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape366.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape366.Location = New System.Drawing.Point(808, 581)
        Me.RectangleShape366.Name = "RectangleShape1"
        Me.RectangleShape366.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape365
        '
        Me.RectangleShape365.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape365.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape365.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape365.Location = New System.Drawing.Point(908, 560)
        Me.RectangleShape365.Name = "RectangleShape1"
        Me.RectangleShape365.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape364
        '
        Me.RectangleShape364.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape364.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape364.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape364.Location = New System.Drawing.Point(908, 539)
        Me.RectangleShape364.Name = "RectangleShape1"
        Me.RectangleShape364.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape363
        '
        Me.RectangleShape363.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape363.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape363.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape363.Location = New System.Drawing.Point(908, 518)
        Me.RectangleShape363.Name = "RectangleShape1"
        Me.RectangleShape363.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape362
        '
        Me.RectangleShape362.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape362.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape362.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape362.Location = New System.Drawing.Point(858, 560)
        Me.RectangleShape362.Name = "RectangleShape1"
        Me.RectangleShape362.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape361
        '
        Me.RectangleShape361.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape361.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape361.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape361.Location = New System.Drawing.Point(858, 539)
        Me.RectangleShape361.Name = "RectangleShape1"
        Me.RectangleShape361.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape360
        '
        Me.RectangleShape360.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape360.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape360.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape360.Location = New System.Drawing.Point(858, 518)
        Me.RectangleShape360.Name = "RectangleShape1"
        Me.RectangleShape360.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape359
        '
        Me.RectangleShape359.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape359.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape359.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape359.Location = New System.Drawing.Point(808, 560)
        Me.RectangleShape359.Name = "RectangleShape1"
        Me.RectangleShape359.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape358
        '
        Me.RectangleShape358.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape358.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape358.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape358.Location = New System.Drawing.Point(808, 539)
        Me.RectangleShape358.Name = "RectangleShape1"
        Me.RectangleShape358.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape357
        '
        Me.RectangleShape357.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape357.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape357.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape357.Location = New System.Drawing.Point(808, 518)
        Me.RectangleShape357.Name = "RectangleShape1"
        Me.RectangleShape357.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape356
        '
        Me.RectangleShape356.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape356.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape356.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape356.Location = New System.Drawing.Point(908, 497)
        Me.RectangleShape356.Name = "RectangleShape1"
        Me.RectangleShape356.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape355
        '
        Me.RectangleShape355.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape355.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape355.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape355.Location = New System.Drawing.Point(908, 476)
        Me.RectangleShape355.Name = "RectangleShape1"
        Me.RectangleShape355.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape354
        '
        Me.RectangleShape354.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape354.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape354.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape354.Location = New System.Drawing.Point(908, 455)
        Me.RectangleShape354.Name = "RectangleShape1"
        Me.RectangleShape354.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape353
        '
        Me.RectangleShape353.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape353.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape353.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape353.Location = New System.Drawing.Point(908, 428)
        Me.RectangleShape353.Name = "RectangleShape1"
        Me.RectangleShape353.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape352
        '
        Me.RectangleShape352.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape352.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape352.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape352.Location = New System.Drawing.Point(908, 407)
        Me.RectangleShape352.Name = "RectangleShape1"
        Me.RectangleShape352.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape351
        '
        Me.RectangleShape351.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape351.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape351.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape351.Location = New System.Drawing.Point(908, 386)
        Me.RectangleShape351.Name = "RectangleShape1"
        Me.RectangleShape351.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape350
        '
        Me.RectangleShape350.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape350.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape350.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape350.Location = New System.Drawing.Point(908, 365)
        Me.RectangleShape350.Name = "RectangleShape1"
        Me.RectangleShape350.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape349
        '
        Me.RectangleShape349.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape349.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape349.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape349.Location = New System.Drawing.Point(908, 344)
        Me.RectangleShape349.Name = "RectangleShape1"
        Me.RectangleShape349.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape348
        '
        Me.RectangleShape348.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape348.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape348.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape348.Location = New System.Drawing.Point(908, 323)
        Me.RectangleShape348.Name = "RectangleShape1"
        Me.RectangleShape348.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape347
        '
        Me.RectangleShape347.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape347.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape347.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape347.Location = New System.Drawing.Point(908, 302)
        Me.RectangleShape347.Name = "RectangleShape1"
        Me.RectangleShape347.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape346
        '
        Me.RectangleShape346.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape346.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape346.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape346.Location = New System.Drawing.Point(908, 281)
        Me.RectangleShape346.Name = "RectangleShape1"
        Me.RectangleShape346.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape345
        '
        Me.RectangleShape345.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape345.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape345.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape345.Location = New System.Drawing.Point(908, 260)
        Me.RectangleShape345.Name = "RectangleShape1"
        Me.RectangleShape345.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape344
        '
        Me.RectangleShape344.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape344.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape344.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape344.Location = New System.Drawing.Point(908, 239)
        Me.RectangleShape344.Name = "RectangleShape1"
        Me.RectangleShape344.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape343
        '
        Me.RectangleShape343.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape343.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape343.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape343.Location = New System.Drawing.Point(908, 218)
        Me.RectangleShape343.Name = "RectangleShape1"
        Me.RectangleShape343.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape342
        '
        Me.RectangleShape342.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape342.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape342.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape342.Location = New System.Drawing.Point(908, 197)
        Me.RectangleShape342.Name = "RectangleShape1"
        Me.RectangleShape342.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape341
        '
        Me.RectangleShape341.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape341.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape341.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape341.Location = New System.Drawing.Point(908, 176)
        Me.RectangleShape341.Name = "RectangleShape1"
        Me.RectangleShape341.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape340
        '
        Me.RectangleShape340.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape340.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape340.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape340.Location = New System.Drawing.Point(908, 155)
        Me.RectangleShape340.Name = "RectangleShape1"
        Me.RectangleShape340.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape339
        '
        Me.RectangleShape339.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape339.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape339.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape339.Location = New System.Drawing.Point(908, 134)
        Me.RectangleShape339.Name = "RectangleShape1"
        Me.RectangleShape339.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape338
        '
        Me.RectangleShape338.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape338.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape338.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape338.Location = New System.Drawing.Point(858, 497)
        Me.RectangleShape338.Name = "RectangleShape1"
        Me.RectangleShape338.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape337
        '
        Me.RectangleShape337.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape337.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape337.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape337.Location = New System.Drawing.Point(858, 476)
        Me.RectangleShape337.Name = "RectangleShape1"
        Me.RectangleShape337.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape336
        '
        Me.RectangleShape336.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape336.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape336.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape336.Location = New System.Drawing.Point(858, 455)
        Me.RectangleShape336.Name = "RectangleShape1"
        Me.RectangleShape336.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape335
        '
        Me.RectangleShape335.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape335.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape335.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape335.Location = New System.Drawing.Point(858, 428)
        Me.RectangleShape335.Name = "RectangleShape1"
        Me.RectangleShape335.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape334
        '
        Me.RectangleShape334.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape334.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape334.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape334.Location = New System.Drawing.Point(858, 407)
        Me.RectangleShape334.Name = "RectangleShape1"
        Me.RectangleShape334.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape333
        '
        Me.RectangleShape333.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape333.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape333.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape333.Location = New System.Drawing.Point(858, 386)
        Me.RectangleShape333.Name = "RectangleShape1"
        Me.RectangleShape333.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape332
        '
        Me.RectangleShape332.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape332.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape332.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape332.Location = New System.Drawing.Point(858, 365)
        Me.RectangleShape332.Name = "RectangleShape1"
        Me.RectangleShape332.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape331
        '
        Me.RectangleShape331.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape331.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape331.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape331.Location = New System.Drawing.Point(858, 344)
        Me.RectangleShape331.Name = "RectangleShape1"
        Me.RectangleShape331.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape330
        '
        Me.RectangleShape330.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape330.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape330.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape330.Location = New System.Drawing.Point(858, 323)
        Me.RectangleShape330.Name = "RectangleShape1"
        Me.RectangleShape330.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape329
        '
        Me.RectangleShape329.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape329.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape329.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape329.Location = New System.Drawing.Point(858, 302)
        Me.RectangleShape329.Name = "RectangleShape1"
        Me.RectangleShape329.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape328
        '
        Me.RectangleShape328.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape328.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape328.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape328.Location = New System.Drawing.Point(858, 281)
        Me.RectangleShape328.Name = "RectangleShape1"
        Me.RectangleShape328.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape327
        '
        Me.RectangleShape327.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape327.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape327.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape327.Location = New System.Drawing.Point(858, 260)
        Me.RectangleShape327.Name = "RectangleShape1"
        Me.RectangleShape327.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape326
        '
        Me.RectangleShape326.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape326.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape326.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape326.Location = New System.Drawing.Point(858, 239)
        Me.RectangleShape326.Name = "RectangleShape1"
        Me.RectangleShape326.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape325
        '
        Me.RectangleShape325.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape325.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape325.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape325.Location = New System.Drawing.Point(858, 218)
        Me.RectangleShape325.Name = "RectangleShape1"
        Me.RectangleShape325.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape324
        '
        Me.RectangleShape324.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape324.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape324.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape324.Location = New System.Drawing.Point(858, 197)
        Me.RectangleShape324.Name = "RectangleShape1"
        Me.RectangleShape324.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape323
        '
        Me.RectangleShape323.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape323.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape323.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape323.Location = New System.Drawing.Point(858, 176)
        Me.RectangleShape323.Name = "RectangleShape1"
        Me.RectangleShape323.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape322
        '
        Me.RectangleShape322.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape322.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape322.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape322.Location = New System.Drawing.Point(858, 155)
        Me.RectangleShape322.Name = "RectangleShape1"
        Me.RectangleShape322.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape321
        '
        Me.RectangleShape321.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape321.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape321.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape321.Location = New System.Drawing.Point(858, 134)
        Me.RectangleShape321.Name = "RectangleShape1"
        Me.RectangleShape321.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape320
        '
        Me.RectangleShape320.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape320.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape320.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape320.Location = New System.Drawing.Point(808, 497)
        Me.RectangleShape320.Name = "RectangleShape1"
        Me.RectangleShape320.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape319
        '
        Me.RectangleShape319.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape319.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape319.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape319.Location = New System.Drawing.Point(808, 476)
        Me.RectangleShape319.Name = "RectangleShape1"
        Me.RectangleShape319.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape318
        '
        Me.RectangleShape318.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape318.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape318.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape318.Location = New System.Drawing.Point(808, 455)
        Me.RectangleShape318.Name = "RectangleShape1"
        Me.RectangleShape318.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape317
        '
        Me.RectangleShape317.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape317.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape317.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape317.Location = New System.Drawing.Point(808, 428)
        Me.RectangleShape317.Name = "RectangleShape1"
        Me.RectangleShape317.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape316
        '
        Me.RectangleShape316.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape316.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape316.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape316.Location = New System.Drawing.Point(808, 407)
        Me.RectangleShape316.Name = "RectangleShape1"
        Me.RectangleShape316.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape315
        '
        Me.RectangleShape315.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape315.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape315.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape315.Location = New System.Drawing.Point(808, 386)
        Me.RectangleShape315.Name = "RectangleShape1"
        Me.RectangleShape315.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape314
        '
        Me.RectangleShape314.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape314.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape314.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape314.Location = New System.Drawing.Point(808, 365)
        Me.RectangleShape314.Name = "RectangleShape1"
        Me.RectangleShape314.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape313
        '
        Me.RectangleShape313.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape313.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape313.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape313.Location = New System.Drawing.Point(808, 344)
        Me.RectangleShape313.Name = "RectangleShape1"
        Me.RectangleShape313.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape312
        '
        Me.RectangleShape312.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape312.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape312.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape312.Location = New System.Drawing.Point(808, 323)
        Me.RectangleShape312.Name = "RectangleShape1"
        Me.RectangleShape312.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape311
        '
        Me.RectangleShape311.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape311.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape311.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape311.Location = New System.Drawing.Point(808, 302)
        Me.RectangleShape311.Name = "RectangleShape1"
        Me.RectangleShape311.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape310
        '
        Me.RectangleShape310.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape310.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape310.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape310.Location = New System.Drawing.Point(808, 281)
        Me.RectangleShape310.Name = "RectangleShape1"
        Me.RectangleShape310.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape309
        '
        Me.RectangleShape309.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape309.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape309.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape309.Location = New System.Drawing.Point(808, 260)
        Me.RectangleShape309.Name = "RectangleShape1"
        Me.RectangleShape309.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape308
        '
        Me.RectangleShape308.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape308.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape308.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape308.Location = New System.Drawing.Point(808, 239)
    End Sub

End Class
