Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'RectangleShape128
        '
        Me.RectangleShape128.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape128.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape128.Location = New System.Drawing.Point(552, 281)
        Me.RectangleShape128.Name = "RectangleShape1"
        Me.RectangleShape128.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape127
        '
        Me.RectangleShape127.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape127.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape127.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape127.Location = New System.Drawing.Point(552, 260)
        Me.RectangleShape127.Name = "RectangleShape1"
        Me.RectangleShape127.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape126
        '
        Me.RectangleShape126.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape126.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape126.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape126.Location = New System.Drawing.Point(552, 239)
        Me.RectangleShape126.Name = "RectangleShape1"
        Me.RectangleShape126.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape125
        '
        Me.RectangleShape125.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape125.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape125.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape125.Location = New System.Drawing.Point(552, 218)
        Me.RectangleShape125.Name = "RectangleShape1"
        Me.RectangleShape125.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape124
        '
        Me.RectangleShape124.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape124.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape124.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape124.Location = New System.Drawing.Point(552, 197)
        Me.RectangleShape124.Name = "RectangleShape1"
        Me.RectangleShape124.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape123
        '
        Me.RectangleShape123.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape123.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape123.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape123.Location = New System.Drawing.Point(552, 176)
        Me.RectangleShape123.Name = "RectangleShape1"
        Me.RectangleShape123.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape122
        '
        Me.RectangleShape122.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape122.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape122.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape122.Location = New System.Drawing.Point(552, 155)
        Me.RectangleShape122.Name = "RectangleShape1"
        Me.RectangleShape122.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape121
        '
        Me.RectangleShape121.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape121.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape121.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape121.Location = New System.Drawing.Point(552, 134)
        Me.RectangleShape121.Name = "RectangleShape1"
        Me.RectangleShape121.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape120
        '
        Me.RectangleShape120.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape120.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape120.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape120.Location = New System.Drawing.Point(552, 113)
        Me.RectangleShape120.Name = "RectangleShape1"
        Me.RectangleShape120.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape119
        '
        Me.RectangleShape119.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape119.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape119.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape119.Location = New System.Drawing.Point(552, 72)
        Me.RectangleShape119.Name = "RectangleShape1"
        Me.RectangleShape119.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape116
        '
        Me.RectangleShape116.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape116.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape116.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape116.Location = New System.Drawing.Point(470, 533)
        Me.RectangleShape116.Name = "RectangleShape1"
        Me.RectangleShape116.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape115
        '
        Me.RectangleShape115.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape115.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape115.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape115.Location = New System.Drawing.Point(470, 491)
        Me.RectangleShape115.Name = "RectangleShape1"
        Me.RectangleShape115.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape114
        '
        Me.RectangleShape114.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape114.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape114.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape114.Location = New System.Drawing.Point(470, 449)
        Me.RectangleShape114.Name = "RectangleShape1"
        Me.RectangleShape114.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape113
        '
        Me.RectangleShape113.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape113.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape113.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape113.Location = New System.Drawing.Point(470, 428)
        Me.RectangleShape113.Name = "RectangleShape1"
        Me.RectangleShape113.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape112
        '
        Me.RectangleShape112.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape112.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape112.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape112.Location = New System.Drawing.Point(470, 407)
        Me.RectangleShape112.Name = "RectangleShape1"
        Me.RectangleShape112.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape111
        '
        Me.RectangleShape111.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape111.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape111.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape111.Location = New System.Drawing.Point(470, 386)
        Me.RectangleShape111.Name = "RectangleShape1"
        Me.RectangleShape111.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape110
        '
        Me.RectangleShape110.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape110.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape110.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape110.Location = New System.Drawing.Point(470, 365)
        Me.RectangleShape110.Name = "RectangleShape1"
        Me.RectangleShape110.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape109
        '
        Me.RectangleShape109.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape109.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape109.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape109.Location = New System.Drawing.Point(470, 344)
        Me.RectangleShape109.Name = "RectangleShape1"
        Me.RectangleShape109.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape108
        '
        Me.RectangleShape108.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape108.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape108.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape108.Location = New System.Drawing.Point(470, 323)
        Me.RectangleShape108.Name = "RectangleShape1"
        Me.RectangleShape108.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape107
        '
        Me.RectangleShape107.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape107.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape107.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape107.Location = New System.Drawing.Point(470, 302)
        Me.RectangleShape107.Name = "RectangleShape1"
        Me.RectangleShape107.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape106
        '
        Me.RectangleShape106.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape106.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape106.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape106.Location = New System.Drawing.Point(470, 281)
        Me.RectangleShape106.Name = "RectangleShape1"
        Me.RectangleShape106.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape105
        '
        Me.RectangleShape105.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape105.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape105.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape105.Location = New System.Drawing.Point(470, 260)
        Me.RectangleShape105.Name = "RectangleShape1"
        Me.RectangleShape105.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape104
        '
        Me.RectangleShape104.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape104.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape104.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape104.Location = New System.Drawing.Point(470, 239)
        Me.RectangleShape104.Name = "RectangleShape1"
        Me.RectangleShape104.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape103
        '
        Me.RectangleShape103.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape103.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape103.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape103.Location = New System.Drawing.Point(470, 218)
        Me.RectangleShape103.Name = "RectangleShape1"
        Me.RectangleShape103.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape102
        '
        Me.RectangleShape102.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape102.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape102.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape102.Location = New System.Drawing.Point(470, 197)
        Me.RectangleShape102.Name = "RectangleShape1"
        Me.RectangleShape102.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape101
        '
        Me.RectangleShape101.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape101.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape101.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape101.Location = New System.Drawing.Point(470, 176)
        Me.RectangleShape101.Name = "RectangleShape1"
        Me.RectangleShape101.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape100
        '
        Me.RectangleShape100.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape100.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape100.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape100.Location = New System.Drawing.Point(470, 155)
        Me.RectangleShape100.Name = "RectangleShape1"
        Me.RectangleShape100.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape99
        '
        Me.RectangleShape99.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape99.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape99.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape99.Location = New System.Drawing.Point(470, 134)
        Me.RectangleShape99.Name = "RectangleShape1"
        Me.RectangleShape99.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape98
        '
        Me.RectangleShape98.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape98.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape98.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape98.Location = New System.Drawing.Point(470, 113)
        Me.RectangleShape98.Name = "RectangleShape1"
        Me.RectangleShape98.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape97
        '
        Me.RectangleShape97.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape97.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape97.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape97.Location = New System.Drawing.Point(470, 72)
        Me.RectangleShape97.Name = "RectangleShape1"
        Me.RectangleShape97.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape94
        '
        Me.RectangleShape94.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape94.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape94.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape94.Location = New System.Drawing.Point(388, 533)
        Me.RectangleShape94.Name = "RectangleShape1"
        Me.RectangleShape94.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape93
        '
        Me.RectangleShape93.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape93.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape93.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape93.Location = New System.Drawing.Point(388, 491)
        Me.RectangleShape93.Name = "RectangleShape1"
        Me.RectangleShape93.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape92
        '
        Me.RectangleShape92.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape92.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape92.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape92.Location = New System.Drawing.Point(388, 449)
        Me.RectangleShape92.Name = "RectangleShape1"
        Me.RectangleShape92.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape91
        '
        Me.RectangleShape91.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape91.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape91.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape91.Location = New System.Drawing.Point(388, 428)
        Me.RectangleShape91.Name = "RectangleShape1"
        Me.RectangleShape91.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape90
        '
        Me.RectangleShape90.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape90.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape90.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape90.Location = New System.Drawing.Point(388, 407)
        Me.RectangleShape90.Name = "RectangleShape1"
        Me.RectangleShape90.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape89
        '
        Me.RectangleShape89.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape89.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape89.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape89.Location = New System.Drawing.Point(388, 386)
        Me.RectangleShape89.Name = "RectangleShape1"
        Me.RectangleShape89.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape88
        '
        Me.RectangleShape88.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape88.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape88.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape88.Location = New System.Drawing.Point(388, 365)
        Me.RectangleShape88.Name = "RectangleShape1"
        Me.RectangleShape88.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape87
        '
        Me.RectangleShape87.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape87.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape87.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape87.Location = New System.Drawing.Point(388, 344)
        Me.RectangleShape87.Name = "RectangleShape1"
        Me.RectangleShape87.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape86
        '
        Me.RectangleShape86.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape86.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape86.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape86.Location = New System.Drawing.Point(388, 323)
        Me.RectangleShape86.Name = "RectangleShape1"
        Me.RectangleShape86.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape85
        '
        Me.RectangleShape85.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape85.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape85.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape85.Location = New System.Drawing.Point(388, 302)
        Me.RectangleShape85.Name = "RectangleShape1"
        Me.RectangleShape85.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape84
        '
        Me.RectangleShape84.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape84.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape84.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape84.Location = New System.Drawing.Point(388, 281)
        Me.RectangleShape84.Name = "RectangleShape1"
        Me.RectangleShape84.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape83
        '
        Me.RectangleShape83.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape83.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape83.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape83.Location = New System.Drawing.Point(388, 260)
        Me.RectangleShape83.Name = "RectangleShape1"
        Me.RectangleShape83.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape82
        '
        Me.RectangleShape82.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape82.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape82.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape82.Location = New System.Drawing.Point(388, 239)
        Me.RectangleShape82.Name = "RectangleShape1"
        Me.RectangleShape82.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape81
        '
        Me.RectangleShape81.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape81.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape81.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape81.Location = New System.Drawing.Point(388, 218)
        Me.RectangleShape81.Name = "RectangleShape1"
        Me.RectangleShape81.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape80
        '
        Me.RectangleShape80.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape80.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape80.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape80.Location = New System.Drawing.Point(388, 197)
        Me.RectangleShape80.Name = "RectangleShape1"
        Me.RectangleShape80.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape79
        '
        Me.RectangleShape79.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape79.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape79.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape79.Location = New System.Drawing.Point(388, 176)
        Me.RectangleShape79.Name = "RectangleShape1"
        Me.RectangleShape79.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape78
        '
        Me.RectangleShape78.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape78.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape78.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape78.Location = New System.Drawing.Point(388, 155)
        Me.RectangleShape78.Name = "RectangleShape1"
        Me.RectangleShape78.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape77
        '
        Me.RectangleShape77.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape77.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape77.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape77.Location = New System.Drawing.Point(388, 134)
        Me.RectangleShape77.Name = "RectangleShape1"
        Me.RectangleShape77.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape76
        '
        Me.RectangleShape76.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape76.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape76.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape76.Location = New System.Drawing.Point(388, 113)
        Me.RectangleShape76.Name = "RectangleShape1"
        Me.RectangleShape76.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape75
        '
        Me.RectangleShape75.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape75.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape75.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape75.Location = New System.Drawing.Point(388, 72)
        Me.RectangleShape75.Name = "RectangleShape1"
        Me.RectangleShape75.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape72
        '
        Me.RectangleShape72.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape72.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape72.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape72.Location = New System.Drawing.Point(306, 533)
        Me.RectangleShape72.Name = "RectangleShape1"
        Me.RectangleShape72.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape71
        '
        Me.RectangleShape71.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape71.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape71.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape71.Location = New System.Drawing.Point(306, 491)
        Me.RectangleShape71.Name = "RectangleShape1"
        Me.RectangleShape71.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape70
        '
        Me.RectangleShape70.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape70.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape70.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape70.Location = New System.Drawing.Point(306, 449)
        Me.RectangleShape70.Name = "RectangleShape1"
        Me.RectangleShape70.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape69
        '
        Me.RectangleShape69.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape69.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape69.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape69.Location = New System.Drawing.Point(306, 428)
        Me.RectangleShape69.Name = "RectangleShape1"
        Me.RectangleShape69.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape68
        '
        Me.RectangleShape68.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape68.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape68.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape68.Location = New System.Drawing.Point(306, 407)
        Me.RectangleShape68.Name = "RectangleShape1"
        Me.RectangleShape68.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape67
        '
        Me.RectangleShape67.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape67.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape67.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape67.Location = New System.Drawing.Point(306, 386)
        Me.RectangleShape67.Name = "RectangleShape1"
        Me.RectangleShape67.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape66
        '
        Me.RectangleShape66.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape66.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape66.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape66.Location = New System.Drawing.Point(306, 365)
        Me.RectangleShape66.Name = "RectangleShape1"
        Me.RectangleShape66.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape65
        '
        Me.RectangleShape65.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape65.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape65.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape65.Location = New System.Drawing.Point(306, 344)
        Me.RectangleShape65.Name = "RectangleShape1"
        Me.RectangleShape65.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape64
        '
        Me.RectangleShape64.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape64.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape64.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape64.Location = New System.Drawing.Point(306, 323)
        Me.RectangleShape64.Name = "RectangleShape1"
        Me.RectangleShape64.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape63
        '
        Me.RectangleShape63.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape63.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape63.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape63.Location = New System.Drawing.Point(306, 302)
        Me.RectangleShape63.Name = "RectangleShape1"
        Me.RectangleShape63.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape62
        '
        Me.RectangleShape62.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape62.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape62.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape62.Location = New System.Drawing.Point(306, 281)
        Me.RectangleShape62.Name = "RectangleShape1"
        Me.RectangleShape62.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape61
        '
        Me.RectangleShape61.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape61.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape61.Location = New System.Drawing.Point(306, 260)
        Me.RectangleShape61.Name = "RectangleShape1"
        Me.RectangleShape61.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape60
        '
        Me.RectangleShape60.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape60.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape60.Location = New System.Drawing.Point(306, 239)
        Me.RectangleShape60.Name = "RectangleShape1"
        Me.RectangleShape60.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape59.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape59.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape59.Location = New System.Drawing.Point(306, 218)
        Me.RectangleShape59.Name = "RectangleShape1"
        Me.RectangleShape59.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape58.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape58.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape58.Location = New System.Drawing.Point(306, 197)
        Me.RectangleShape58.Name = "RectangleShape1"
    End Sub

End Class
