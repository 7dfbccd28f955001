Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'RectangleShape346
        '
        Me.RectangleShape346.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape346.Location = New System.Drawing.Point(625, 668)
        Me.RectangleShape346.Name = "RectangleShape1"
        Me.RectangleShape346.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape345
        '
        Me.RectangleShape345.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape345.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape345.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape345.Location = New System.Drawing.Point(543, 806)
        Me.RectangleShape345.Name = "RectangleShape1"
        Me.RectangleShape345.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape344
        '
        Me.RectangleShape344.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape344.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape344.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape344.Location = New System.Drawing.Point(543, 785)
        Me.RectangleShape344.Name = "RectangleShape1"
        Me.RectangleShape344.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape343
        '
        Me.RectangleShape343.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape343.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape343.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape343.Location = New System.Drawing.Point(543, 764)
        Me.RectangleShape343.Name = "RectangleShape1"
        Me.RectangleShape343.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape342
        '
        Me.RectangleShape342.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape342.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape342.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape342.Location = New System.Drawing.Point(543, 731)
        Me.RectangleShape342.Name = "RectangleShape1"
        Me.RectangleShape342.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape341
        '
        Me.RectangleShape341.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape341.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape341.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape341.Location = New System.Drawing.Point(543, 710)
        Me.RectangleShape341.Name = "RectangleShape1"
        Me.RectangleShape341.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape340
        '
        Me.RectangleShape340.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape340.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape340.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape340.Location = New System.Drawing.Point(543, 689)
        Me.RectangleShape340.Name = "RectangleShape1"
        Me.RectangleShape340.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape339
        '
        Me.RectangleShape339.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape339.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape339.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape339.Location = New System.Drawing.Point(543, 668)
        Me.RectangleShape339.Name = "RectangleShape1"
        Me.RectangleShape339.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape338
        '
        Me.RectangleShape338.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape338.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape338.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape338.Location = New System.Drawing.Point(461, 806)
        Me.RectangleShape338.Name = "RectangleShape1"
        Me.RectangleShape338.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape337
        '
        Me.RectangleShape337.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape337.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape337.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape337.Location = New System.Drawing.Point(461, 785)
        Me.RectangleShape337.Name = "RectangleShape1"
        Me.RectangleShape337.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape336
        '
        Me.RectangleShape336.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape336.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape336.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape336.Location = New System.Drawing.Point(461, 764)
        Me.RectangleShape336.Name = "RectangleShape1"
        Me.RectangleShape336.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape335
        '
        Me.RectangleShape335.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape335.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape335.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape335.Location = New System.Drawing.Point(461, 731)
        Me.RectangleShape335.Name = "RectangleShape1"
        Me.RectangleShape335.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape334
        '
        Me.RectangleShape334.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape334.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape334.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape334.Location = New System.Drawing.Point(461, 710)
        Me.RectangleShape334.Name = "RectangleShape1"
        Me.RectangleShape334.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape333
        '
        Me.RectangleShape333.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape333.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape333.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape333.Location = New System.Drawing.Point(461, 689)
        Me.RectangleShape333.Name = "RectangleShape1"
        Me.RectangleShape333.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape332
        '
        Me.RectangleShape332.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape332.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape332.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape332.Location = New System.Drawing.Point(461, 668)
        Me.RectangleShape332.Name = "RectangleShape1"
        Me.RectangleShape332.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape331
        '
        Me.RectangleShape331.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape331.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape331.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape331.Location = New System.Drawing.Point(379, 806)
        Me.RectangleShape331.Name = "RectangleShape1"
        Me.RectangleShape331.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape330
        '
        Me.RectangleShape330.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape330.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape330.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape330.Location = New System.Drawing.Point(379, 785)
        Me.RectangleShape330.Name = "RectangleShape1"
        Me.RectangleShape330.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape329
        '
        Me.RectangleShape329.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape329.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape329.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape329.Location = New System.Drawing.Point(379, 764)
        Me.RectangleShape329.Name = "RectangleShape1"
        Me.RectangleShape329.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape328
        '
        Me.RectangleShape328.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape328.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape328.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape328.Location = New System.Drawing.Point(379, 731)
        Me.RectangleShape328.Name = "RectangleShape1"
        Me.RectangleShape328.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape327
        '
        Me.RectangleShape327.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape327.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape327.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape327.Location = New System.Drawing.Point(379, 710)
        Me.RectangleShape327.Name = "RectangleShape1"
        Me.RectangleShape327.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape326
        '
        Me.RectangleShape326.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape326.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape326.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape326.Location = New System.Drawing.Point(379, 689)
        Me.RectangleShape326.Name = "RectangleShape1"
        Me.RectangleShape326.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape325
        '
        Me.RectangleShape325.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape325.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape325.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape325.Location = New System.Drawing.Point(379, 668)
        Me.RectangleShape325.Name = "RectangleShape1"
        Me.RectangleShape325.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape324
        '
        Me.RectangleShape324.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape324.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape324.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape324.Location = New System.Drawing.Point(98, 806)
        Me.RectangleShape324.Name = "RectangleShape1"
        Me.RectangleShape324.Size = New System.Drawing.Size(281, 42)
        '
        'RectangleShape322
        '
        Me.RectangleShape322.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape322.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape322.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape322.Location = New System.Drawing.Point(97, 764)
        Me.RectangleShape322.Name = "RectangleShape1"
        Me.RectangleShape322.Size = New System.Drawing.Size(282, 42)
        '
        'RectangleShape321
        '
        Me.RectangleShape321.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape321.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape321.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape321.Location = New System.Drawing.Point(98, 710)
        Me.RectangleShape321.Name = "RectangleShape1"
        Me.RectangleShape321.Size = New System.Drawing.Size(281, 42)
        '
        'RectangleShape318
        '
        Me.RectangleShape318.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape318.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape318.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape318.Location = New System.Drawing.Point(98, 668)
        Me.RectangleShape318.Name = "RectangleShape1"
        Me.RectangleShape318.Size = New System.Drawing.Size(281, 42)
        '
        'RectangleShape316
        '
        Me.RectangleShape316.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape316.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape316.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape316.Location = New System.Drawing.Point(1117, 638)
        Me.RectangleShape316.Name = "RectangleShape1"
        Me.RectangleShape316.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape315
        '
        Me.RectangleShape315.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape315.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape315.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape315.Location = New System.Drawing.Point(1117, 617)
        Me.RectangleShape315.Name = "RectangleShape1"
        Me.RectangleShape315.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape314
        '
        Me.RectangleShape314.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape314.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape314.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape314.Location = New System.Drawing.Point(1117, 596)
        Me.RectangleShape314.Name = "RectangleShape1"
        Me.RectangleShape314.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape313
        '
        Me.RectangleShape313.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape313.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape313.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape313.Location = New System.Drawing.Point(1117, 575)
        Me.RectangleShape313.Name = "RectangleShape1"
        Me.RectangleShape313.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape311
        '
        Me.RectangleShape311.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape311.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape311.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape311.Location = New System.Drawing.Point(1035, 638)
        Me.RectangleShape311.Name = "RectangleShape1"
        Me.RectangleShape311.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape310
        '
        Me.RectangleShape310.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape310.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape310.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape310.Location = New System.Drawing.Point(1035, 617)
        Me.RectangleShape310.Name = "RectangleShape1"
        Me.RectangleShape310.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape309
        '
        Me.RectangleShape309.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape309.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape309.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape309.Location = New System.Drawing.Point(1035, 596)
        Me.RectangleShape309.Name = "RectangleShape1"
        Me.RectangleShape309.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape308
        '
        Me.RectangleShape308.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape308.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape308.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape308.Location = New System.Drawing.Point(1035, 575)
        Me.RectangleShape308.Name = "RectangleShape1"
        Me.RectangleShape308.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape306
        '
        Me.RectangleShape306.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape306.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape306.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape306.Location = New System.Drawing.Point(953, 638)
        Me.RectangleShape306.Name = "RectangleShape1"
        Me.RectangleShape306.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape305
        '
        Me.RectangleShape305.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape305.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape305.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape305.Location = New System.Drawing.Point(953, 617)
        Me.RectangleShape305.Name = "RectangleShape1"
        Me.RectangleShape305.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape304
        '
        Me.RectangleShape304.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape304.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape304.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape304.Location = New System.Drawing.Point(953, 596)
        Me.RectangleShape304.Name = "RectangleShape1"
        Me.RectangleShape304.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape303
        '
        Me.RectangleShape303.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape303.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape303.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape303.Location = New System.Drawing.Point(953, 575)
        Me.RectangleShape303.Name = "RectangleShape1"
        Me.RectangleShape303.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape301
        '
        Me.RectangleShape301.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape301.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape301.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape301.Location = New System.Drawing.Point(871, 638)
        Me.RectangleShape301.Name = "RectangleShape1"
        Me.RectangleShape301.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape300
        '
        Me.RectangleShape300.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape300.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape300.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape300.Location = New System.Drawing.Point(871, 617)
        Me.RectangleShape300.Name = "RectangleShape1"
        Me.RectangleShape300.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape299
        '
        Me.RectangleShape299.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape299.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape299.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape299.Location = New System.Drawing.Point(871, 596)
        Me.RectangleShape299.Name = "RectangleShape1"
        Me.RectangleShape299.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape298
        '
        Me.RectangleShape298.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape298.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape298.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape298.Location = New System.Drawing.Point(871, 575)
        Me.RectangleShape298.Name = "RectangleShape1"
        Me.RectangleShape298.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape296
        '
        Me.RectangleShape296.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape296.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape296.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape296.Location = New System.Drawing.Point(789, 638)
        Me.RectangleShape296.Name = "RectangleShape1"
        Me.RectangleShape296.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape295
        '
        Me.RectangleShape295.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape295.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape295.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape295.Location = New System.Drawing.Point(789, 617)
        Me.RectangleShape295.Name = "RectangleShape1"
        Me.RectangleShape295.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape294
        '
        Me.RectangleShape294.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape294.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape294.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape294.Location = New System.Drawing.Point(789, 596)
        Me.RectangleShape294.Name = "RectangleShape1"
        Me.RectangleShape294.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape293
        '
        Me.RectangleShape293.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape293.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape293.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape293.Location = New System.Drawing.Point(789, 575)
        Me.RectangleShape293.Name = "RectangleShape1"
        Me.RectangleShape293.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape291
        '
        Me.RectangleShape291.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape291.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape291.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape291.Location = New System.Drawing.Point(707, 638)
        Me.RectangleShape291.Name = "RectangleShape1"
        Me.RectangleShape291.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape290
        '
        Me.RectangleShape290.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape290.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape290.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape290.Location = New System.Drawing.Point(707, 617)
        Me.RectangleShape290.Name = "RectangleShape1"
        Me.RectangleShape290.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape289
        '
        Me.RectangleShape289.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape289.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape289.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape289.Location = New System.Drawing.Point(707, 596)
        Me.RectangleShape289.Name = "RectangleShape1"
        Me.RectangleShape289.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape288
        '
        Me.RectangleShape288.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape288.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape288.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape288.Location = New System.Drawing.Point(707, 575)
        Me.RectangleShape288.Name = "RectangleShape1"
        Me.RectangleShape288.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape286
        '
        Me.RectangleShape286.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape286.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape286.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape286.Location = New System.Drawing.Point(625, 638)
        Me.RectangleShape286.Name = "RectangleShape1"
        Me.RectangleShape286.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape285
        '
        Me.RectangleShape285.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape285.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape285.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape285.Location = New System.Drawing.Point(625, 617)
        Me.RectangleShape285.Name = "RectangleShape1"
        Me.RectangleShape285.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape284
        '
        Me.RectangleShape284.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape284.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape284.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape284.Location = New System.Drawing.Point(625, 596)
        Me.RectangleShape284.Name = "RectangleShape1"
        Me.RectangleShape284.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape283
        '
        Me.RectangleShape283.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape283.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape283.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape283.Location = New System.Drawing.Point(625, 575)
        Me.RectangleShape283.Name = "RectangleShape1"
        Me.RectangleShape283.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape281
        '
        Me.RectangleShape281.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape281.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape281.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape281.Location = New System.Drawing.Point(543, 638)
        Me.RectangleShape281.Name = "RectangleShape1"
        Me.RectangleShape281.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape280
        '
        Me.RectangleShape280.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape280.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape280.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape280.Location = New System.Drawing.Point(543, 617)
        Me.RectangleShape280.Name = "RectangleShape1"
        Me.RectangleShape280.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape279
        '
        Me.RectangleShape279.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape279.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape279.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape279.Location = New System.Drawing.Point(543, 596)
        Me.RectangleShape279.Name = "RectangleShape1"
        Me.RectangleShape279.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape278
        '
        Me.RectangleShape278.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape278.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape278.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape278.Location = New System.Drawing.Point(543, 575)
        Me.RectangleShape278.Name = "RectangleShape1"
        Me.RectangleShape278.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape276
        '
        Me.RectangleShape276.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape276.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape276.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape276.Location = New System.Drawing.Point(461, 638)
        Me.RectangleShape276.Name = "RectangleShape1"
        Me.RectangleShape276.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape275
        '
        Me.RectangleShape275.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape275.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape275.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape275.Location = New System.Drawing.Point(461, 617)
        Me.RectangleShape275.Name = "RectangleShape1"
        Me.RectangleShape275.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape274
        '
        Me.RectangleShape274.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape274.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape274.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape274.Location = New System.Drawing.Point(461, 596)
        Me.RectangleShape274.Name = "RectangleShape1"
        Me.RectangleShape274.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape273
        '
        Me.RectangleShape273.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape273.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape273.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape273.Location = New System.Drawing.Point(461, 575)
        Me.RectangleShape273.Name = "RectangleShape1"
        Me.RectangleShape273.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape271
        '
        Me.RectangleShape271.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape271.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape271.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape271.Location = New System.Drawing.Point(379, 638)
        Me.RectangleShape271.Name = "RectangleShape1"
        Me.RectangleShape271.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape270
        '
        Me.RectangleShape270.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape270.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape270.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape270.Location = New System.Drawing.Point(379, 617)
        Me.RectangleShape270.Name = "RectangleShape1"
        Me.RectangleShape270.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape269
        '
        Me.RectangleShape269.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape269.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape269.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape269.Location = New System.Drawing.Point(379, 596)
    End Sub

End Class
