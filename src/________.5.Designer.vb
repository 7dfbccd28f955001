Partial Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'RectangleShape126
        '
        Me.RectangleShape126.Location = New System.Drawing.Point(389, 256)
        Me.RectangleShape126.Name = "RectangleShape2"
        Me.RectangleShape126.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape125
        '
        Me.RectangleShape125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape125.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape125.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape125.Location = New System.Drawing.Point(389, 238)
        Me.RectangleShape125.Name = "RectangleShape2"
        Me.RectangleShape125.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape123
        '
        Me.RectangleShape123.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape123.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape123.Location = New System.Drawing.Point(389, 220)
        Me.RectangleShape123.Name = "RectangleShape2"
        Me.RectangleShape123.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape121
        '
        Me.RectangleShape121.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape121.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape121.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape121.Location = New System.Drawing.Point(389, 202)
        Me.RectangleShape121.Name = "RectangleShape2"
        Me.RectangleShape121.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape120
        '
        Me.RectangleShape120.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape120.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape120.Location = New System.Drawing.Point(389, 184)
        Me.RectangleShape120.Name = "RectangleShape2"
        Me.RectangleShape120.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape119
        '
        Me.RectangleShape119.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape119.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape119.Location = New System.Drawing.Point(389, 166)
        Me.RectangleShape119.Name = "RectangleShape2"
        Me.RectangleShape119.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape109
        '
        Me.RectangleShape109.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape109.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape109.Location = New System.Drawing.Point(389, 148)
        Me.RectangleShape109.Name = "RectangleShape2"
        Me.RectangleShape109.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape104
        '
        Me.RectangleShape104.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape104.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape104.Location = New System.Drawing.Point(389, 130)
        Me.RectangleShape104.Name = "RectangleShape2"
        Me.RectangleShape104.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape103
        '
        Me.RectangleShape103.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape103.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape103.Location = New System.Drawing.Point(389, 112)
        Me.RectangleShape103.Name = "RectangleShape2"
        Me.RectangleShape103.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape102
        '
        Me.RectangleShape102.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape102.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape102.Location = New System.Drawing.Point(389, 94)
        Me.RectangleShape102.Name = "RectangleShape2"
        Me.RectangleShape102.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape101
        '
        Me.RectangleShape101.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape101.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape101.Location = New System.Drawing.Point(389, 76)
        Me.RectangleShape101.Name = "RectangleShape2"
        Me.RectangleShape101.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape100
        '
        Me.RectangleShape100.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape100.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape100.Location = New System.Drawing.Point(389, 58)
        Me.RectangleShape100.Name = "RectangleShape2"
        Me.RectangleShape100.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape99
        '
        Me.RectangleShape99.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape99.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape99.Location = New System.Drawing.Point(389, 40)
        Me.RectangleShape99.Name = "RectangleShape2"
        Me.RectangleShape99.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape98
        '
        Me.RectangleShape98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape98.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape98.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape98.Location = New System.Drawing.Point(389, 11)
        Me.RectangleShape98.Name = "RectangleShape1"
        Me.RectangleShape98.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape97
        '
        Me.RectangleShape97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape97.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape97.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape97.Location = New System.Drawing.Point(309, 544)
        Me.RectangleShape97.Name = "RectangleShape2"
        Me.RectangleShape97.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape96
        '
        Me.RectangleShape96.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape96.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape96.Location = New System.Drawing.Point(309, 526)
        Me.RectangleShape96.Name = "RectangleShape2"
        Me.RectangleShape96.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape95
        '
        Me.RectangleShape95.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape95.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape95.Location = New System.Drawing.Point(309, 508)
        Me.RectangleShape95.Name = "RectangleShape2"
        Me.RectangleShape95.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape94
        '
        Me.RectangleShape94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape94.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape94.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape94.Location = New System.Drawing.Point(309, 490)
        Me.RectangleShape94.Name = "RectangleShape2"
        Me.RectangleShape94.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape93
        '
        Me.RectangleShape93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape93.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape93.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape93.Location = New System.Drawing.Point(309, 472)
        Me.RectangleShape93.Name = "RectangleShape2"
        Me.RectangleShape93.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape92
        '
        Me.RectangleShape92.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape92.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape92.Location = New System.Drawing.Point(309, 454)
        Me.RectangleShape92.Name = "RectangleShape2"
        Me.RectangleShape92.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape91
        '
        Me.RectangleShape91.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape91.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape91.Location = New System.Drawing.Point(309, 436)
        Me.RectangleShape91.Name = "RectangleShape2"
        Me.RectangleShape91.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape90
        '
        Me.RectangleShape90.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape90.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape90.Location = New System.Drawing.Point(309, 418)
        Me.RectangleShape90.Name = "RectangleShape2"
        Me.RectangleShape90.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape89
        '
        Me.RectangleShape89.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape89.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape89.Location = New System.Drawing.Point(309, 400)
        Me.RectangleShape89.Name = "RectangleShape2"
        Me.RectangleShape89.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape88
        '
        Me.RectangleShape88.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape88.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape88.Location = New System.Drawing.Point(309, 382)
        Me.RectangleShape88.Name = "RectangleShape2"
        Me.RectangleShape88.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape87
        '
        Me.RectangleShape87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape87.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape87.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape87.Location = New System.Drawing.Point(309, 364)
        Me.RectangleShape87.Name = "RectangleShape2"
        Me.RectangleShape87.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape86
        '
        Me.RectangleShape86.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape86.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape86.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape86.Location = New System.Drawing.Point(309, 346)
        Me.RectangleShape86.Name = "RectangleShape2"
        Me.RectangleShape86.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape85
        '
        Me.RectangleShape85.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape85.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape85.Location = New System.Drawing.Point(309, 328)
        Me.RectangleShape85.Name = "RectangleShape2"
        Me.RectangleShape85.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape84
        '
        Me.RectangleShape84.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape84.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape84.Location = New System.Drawing.Point(309, 310)
        Me.RectangleShape84.Name = "RectangleShape2"
        Me.RectangleShape84.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape83
        '
        Me.RectangleShape83.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape83.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape83.Location = New System.Drawing.Point(309, 292)
        Me.RectangleShape83.Name = "RectangleShape2"
        Me.RectangleShape83.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape82
        '
        Me.RectangleShape82.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape82.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape82.Location = New System.Drawing.Point(309, 274)
        Me.RectangleShape82.Name = "RectangleShape2"
        Me.RectangleShape82.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape81
        '
        Me.RectangleShape81.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape81.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape81.Location = New System.Drawing.Point(309, 256)
        Me.RectangleShape81.Name = "RectangleShape2"
        Me.RectangleShape81.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape80
        '
        Me.RectangleShape80.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape80.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape80.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape80.Location = New System.Drawing.Point(309, 238)
        Me.RectangleShape80.Name = "RectangleShape2"
        Me.RectangleShape80.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape78
        '
        Me.RectangleShape78.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape78.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape78.Location = New System.Drawing.Point(309, 220)
        Me.RectangleShape78.Name = "RectangleShape2"
        Me.RectangleShape78.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape76
        '
        Me.RectangleShape76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape76.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape76.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape76.Location = New System.Drawing.Point(309, 202)
        Me.RectangleShape76.Name = "RectangleShape2"
        Me.RectangleShape76.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape75
        '
        Me.RectangleShape75.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape75.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape75.Location = New System.Drawing.Point(309, 184)
        Me.RectangleShape75.Name = "RectangleShape2"
        Me.RectangleShape75.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape74
        '
        Me.RectangleShape74.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape74.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape74.Location = New System.Drawing.Point(309, 166)
        Me.RectangleShape74.Name = "RectangleShape2"
        Me.RectangleShape74.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape64
        '
        Me.RectangleShape64.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape64.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape64.Location = New System.Drawing.Point(309, 148)
        Me.RectangleShape64.Name = "RectangleShape2"
        Me.RectangleShape64.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape59.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape59.Location = New System.Drawing.Point(309, 130)
        Me.RectangleShape59.Name = "RectangleShape2"
        Me.RectangleShape59.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape58.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape58.Location = New System.Drawing.Point(309, 112)
        Me.RectangleShape58.Name = "RectangleShape2"
        Me.RectangleShape58.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape57
        '
        Me.RectangleShape57.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape57.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape57.Location = New System.Drawing.Point(309, 94)
        Me.RectangleShape57.Name = "RectangleShape2"
        Me.RectangleShape57.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape56
        '
        Me.RectangleShape56.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape56.Location = New System.Drawing.Point(309, 76)
        Me.RectangleShape56.Name = "RectangleShape2"
        Me.RectangleShape56.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape48
        '
        Me.RectangleShape48.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape48.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape48.Location = New System.Drawing.Point(309, 58)
        Me.RectangleShape48.Name = "RectangleShape2"
        Me.RectangleShape48.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape47
        '
        Me.RectangleShape47.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape47.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape47.Location = New System.Drawing.Point(309, 40)
        Me.RectangleShape47.Name = "RectangleShape2"
        Me.RectangleShape47.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape46
        '
        Me.RectangleShape46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape46.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape46.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape46.Location = New System.Drawing.Point(309, 11)
        Me.RectangleShape46.Name = "RectangleShape1"
        Me.RectangleShape46.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape55
        '
        Me.RectangleShape55.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape55.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape55.Location = New System.Drawing.Point(14, 508)
        Me.RectangleShape55.Name = "RectangleShape49"
        Me.RectangleShape55.Size = New System.Drawing.Size(101, 36)
        '
        'RectangleShape54
        '
        Me.RectangleShape54.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape54.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape54.Location = New System.Drawing.Point(14, 382)
        Me.RectangleShape54.Name = "RectangleShape49"
        Me.RectangleShape54.Size = New System.Drawing.Size(101, 108)
        '
        'RectangleShape53
        '
        Me.RectangleShape53.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape53.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape53.Location = New System.Drawing.Point(14, 256)
        Me.RectangleShape53.Name = "RectangleShape49"
        Me.RectangleShape53.Size = New System.Drawing.Size(101, 108)
        '
        'RectangleShape51
        '
        Me.RectangleShape51.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape51.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape51.Location = New System.Drawing.Point(14, 148)
        Me.RectangleShape51.Name = "RectangleShape49"
        Me.RectangleShape51.Size = New System.Drawing.Size(101, 90)
        '
        'RectangleShape49
        '
        Me.RectangleShape49.Location = New System.Drawing.Point(14, 40)
        Me.RectangleShape49.Name = "RectangleShape49"
        Me.RectangleShape49.Size = New System.Drawing.Size(101, 108)
        '
        'RectangleShape45
        '
        Me.RectangleShape45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape45.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape45.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape45.Location = New System.Drawing.Point(14, 544)
        Me.RectangleShape45.Name = "RectangleShape2"
        Me.RectangleShape45.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape44
        '
        Me.RectangleShape44.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape44.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape44.Location = New System.Drawing.Point(115, 526)
        Me.RectangleShape44.Name = "RectangleShape2"
        Me.RectangleShape44.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape43
        '
        Me.RectangleShape43.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape43.Location = New System.Drawing.Point(115, 508)
        Me.RectangleShape43.Name = "RectangleShape2"
        Me.RectangleShape43.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape42
        '
        Me.RectangleShape42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape42.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape42.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape42.Location = New System.Drawing.Point(14, 490)
        Me.RectangleShape42.Name = "RectangleShape2"
        Me.RectangleShape42.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape41
        '
        Me.RectangleShape41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape41.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape41.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape41.Location = New System.Drawing.Point(115, 472)
        Me.RectangleShape41.Name = "RectangleShape2"
        Me.RectangleShape41.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape40
        '
        Me.RectangleShape40.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape40.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape40.Location = New System.Drawing.Point(115, 454)
        Me.RectangleShape40.Name = "RectangleShape2"
        Me.RectangleShape40.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape39
        '
        Me.RectangleShape39.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape39.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape39.Location = New System.Drawing.Point(115, 436)
        Me.RectangleShape39.Name = "RectangleShape2"
        Me.RectangleShape39.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape38
        '
        Me.RectangleShape38.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape38.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape38.Location = New System.Drawing.Point(115, 418)
        Me.RectangleShape38.Name = "RectangleShape2"
        Me.RectangleShape38.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape37
        '
        Me.RectangleShape37.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape37.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape37.Location = New System.Drawing.Point(115, 400)
        Me.RectangleShape37.Name = "RectangleShape2"
        Me.RectangleShape37.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape36.Location = New System.Drawing.Point(115, 382)
        Me.RectangleShape36.Name = "RectangleShape2"
        Me.RectangleShape36.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape35.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape35.Location = New System.Drawing.Point(14, 364)
        Me.RectangleShape35.Name = "RectangleShape2"
        Me.RectangleShape35.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape34.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape34.Location = New System.Drawing.Point(115, 346)
        Me.RectangleShape34.Name = "RectangleShape2"
        Me.RectangleShape34.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape33.Location = New System.Drawing.Point(115, 328)
        Me.RectangleShape33.Name = "RectangleShape2"
        Me.RectangleShape33.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape32.Location = New System.Drawing.Point(115, 310)
        Me.RectangleShape32.Name = "RectangleShape2"
        Me.RectangleShape32.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape31.Location = New System.Drawing.Point(115, 292)
        Me.RectangleShape31.Name = "RectangleShape2"
        Me.RectangleShape31.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape30.Location = New System.Drawing.Point(115, 274)
        Me.RectangleShape30.Name = "RectangleShape2"
        Me.RectangleShape30.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape29.Location = New System.Drawing.Point(115, 256)
        Me.RectangleShape29.Name = "RectangleShape2"
        Me.RectangleShape29.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(14, 238)
        Me.RectangleShape28.Name = "RectangleShape2"
        Me.RectangleShape28.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(115, 220)
        Me.RectangleShape26.Name = "RectangleShape2"
        Me.RectangleShape26.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(115, 202)
        Me.RectangleShape24.Name = "RectangleShape2"
        Me.RectangleShape24.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.Location = New System.Drawing.Point(115, 184)
        Me.RectangleShape23.Name = "RectangleShape2"
        Me.RectangleShape23.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(115, 166)
        Me.RectangleShape22.Name = "RectangleShape2"
        Me.RectangleShape22.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(115, 148)
        Me.RectangleShape12.Name = "RectangleShape2"
        Me.RectangleShape12.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(115, 130)
    End Sub

End Class
