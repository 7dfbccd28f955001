Partial Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    Friend WithEvents RectangleShape107 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape106 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape105 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape104 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape103 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape102 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape101 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape100 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape99 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape98 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape97 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape96 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape95 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape94 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape93 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape92 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape91 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape90 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape89 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape88 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape87 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape86 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape85 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape84 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape83 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape82 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape81 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape80 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape79 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape78 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape77 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape76 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape75 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape74 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape73 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape72 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape71 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape70 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape69 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape68 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape67 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape66 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape65 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape64 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape63 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape62 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape61 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape60 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape59 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape58 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape57 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape56 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape55 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape54 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape53 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape52 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape51 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape50 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape49 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape48 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape47 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.RectangleShape107.Location = New System.Drawing.Point(1178, 329)
        Me.RectangleShape107.Name = "RectangleShape1"
        Me.RectangleShape107.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape106
        '
        Me.RectangleShape106.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape106.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape106.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape106.Location = New System.Drawing.Point(1178, 307)
        Me.RectangleShape106.Name = "RectangleShape1"
        Me.RectangleShape106.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape105
        '
        Me.RectangleShape105.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape105.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape105.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape105.Location = New System.Drawing.Point(1178, 285)
        Me.RectangleShape105.Name = "RectangleShape1"
        Me.RectangleShape105.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape104
        '
        Me.RectangleShape104.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape104.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape104.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape104.Location = New System.Drawing.Point(1178, 263)
        Me.RectangleShape104.Name = "RectangleShape1"
        Me.RectangleShape104.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape103
        '
        Me.RectangleShape103.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape103.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape103.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape103.Location = New System.Drawing.Point(1178, 241)
        Me.RectangleShape103.Name = "RectangleShape1"
        Me.RectangleShape103.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape102
        '
        Me.RectangleShape102.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape102.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape102.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape102.Location = New System.Drawing.Point(1178, 219)
        Me.RectangleShape102.Name = "RectangleShape1"
        Me.RectangleShape102.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape101
        '
        Me.RectangleShape101.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape101.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape101.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape101.Location = New System.Drawing.Point(1178, 197)
        Me.RectangleShape101.Name = "RectangleShape1"
        Me.RectangleShape101.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape100
        '
        Me.RectangleShape100.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape100.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape100.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape100.Location = New System.Drawing.Point(1178, 175)
        Me.RectangleShape100.Name = "RectangleShape1"
        Me.RectangleShape100.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape99
        '
        Me.RectangleShape99.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape99.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape99.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape99.Location = New System.Drawing.Point(1178, 153)
        Me.RectangleShape99.Name = "RectangleShape1"
        Me.RectangleShape99.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape98
        '
        Me.RectangleShape98.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape98.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape98.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape98.Location = New System.Drawing.Point(1178, 131)
        Me.RectangleShape98.Name = "RectangleShape1"
        Me.RectangleShape98.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape97
        '
        Me.RectangleShape97.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape97.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape97.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape97.Location = New System.Drawing.Point(959, 417)
        Me.RectangleShape97.Name = "RectangleShape1"
        Me.RectangleShape97.Size = New System.Drawing.Size(219, 40)
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape5"
        Me.LineShape16.X1 = 1143
        Me.LineShape16.X2 = 1143
        Me.LineShape16.Y1 = 132
        Me.LineShape16.Y2 = 153
        '
        'RectangleShape96
        '
        Me.RectangleShape96.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape96.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape96.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape96.Location = New System.Drawing.Point(1104, 351)
        Me.RectangleShape96.Name = "RectangleShape1"
        Me.RectangleShape96.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape95
        '
        Me.RectangleShape95.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape95.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape95.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape95.Location = New System.Drawing.Point(1104, 329)
        Me.RectangleShape95.Name = "RectangleShape1"
        Me.RectangleShape95.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape94
        '
        Me.RectangleShape94.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape94.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape94.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape94.Location = New System.Drawing.Point(1104, 307)
        Me.RectangleShape94.Name = "RectangleShape1"
        Me.RectangleShape94.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape93
        '
        Me.RectangleShape93.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape93.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape93.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape93.Location = New System.Drawing.Point(1104, 285)
        Me.RectangleShape93.Name = "RectangleShape1"
        Me.RectangleShape93.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape92
        '
        Me.RectangleShape92.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape92.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape92.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape92.Location = New System.Drawing.Point(1104, 263)
        Me.RectangleShape92.Name = "RectangleShape1"
        Me.RectangleShape92.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape91
        '
        Me.RectangleShape91.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape91.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape91.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape91.Location = New System.Drawing.Point(1104, 241)
        Me.RectangleShape91.Name = "RectangleShape1"
        Me.RectangleShape91.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape90
        '
        Me.RectangleShape90.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape90.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape90.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape90.Location = New System.Drawing.Point(1104, 219)
        Me.RectangleShape90.Name = "RectangleShape1"
        Me.RectangleShape90.Size = New System.Drawing.Size(74, 22)
        '
        'LineShape15
        '
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape1"
        Me.LineShape15.X1 = 1104
        Me.LineShape15.X2 = 1104
        Me.LineShape15.Y1 = 219
        Me.LineShape15.Y2 = 416
        '
        'RectangleShape89
        '
        Me.RectangleShape89.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape89.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape89.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape89.Location = New System.Drawing.Point(959, 395)
        Me.RectangleShape89.Name = "RectangleShape1"
        Me.RectangleShape89.Size = New System.Drawing.Size(219, 22)
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape1"
        Me.LineShape14.X1 = 1104
        Me.LineShape14.X2 = 1104
        Me.LineShape14.Y1 = 197
        Me.LineShape14.Y2 = 394
        '
        'RectangleShape88
        '
        Me.RectangleShape88.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape88.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape88.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape88.Location = New System.Drawing.Point(959, 373)
        Me.RectangleShape88.Name = "RectangleShape1"
        Me.RectangleShape88.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape87
        '
        Me.RectangleShape87.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape87.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape87.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape87.Location = New System.Drawing.Point(959, 351)
        Me.RectangleShape87.Name = "RectangleShape1"
        Me.RectangleShape87.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape86
        '
        Me.RectangleShape86.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape86.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape86.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape86.Location = New System.Drawing.Point(959, 329)
        Me.RectangleShape86.Name = "RectangleShape1"
        Me.RectangleShape86.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape85
        '
        Me.RectangleShape85.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape85.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape85.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape85.Location = New System.Drawing.Point(959, 307)
        Me.RectangleShape85.Name = "RectangleShape1"
        Me.RectangleShape85.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape84
        '
        Me.RectangleShape84.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape84.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape84.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape84.Location = New System.Drawing.Point(959, 285)
        Me.RectangleShape84.Name = "RectangleShape1"
        Me.RectangleShape84.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape83
        '
        Me.RectangleShape83.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape83.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape83.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape83.Location = New System.Drawing.Point(959, 263)
        Me.RectangleShape83.Name = "RectangleShape1"
        Me.RectangleShape83.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape82
        '
        Me.RectangleShape82.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape82.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape82.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape82.Location = New System.Drawing.Point(959, 241)
        Me.RectangleShape82.Name = "RectangleShape1"
        Me.RectangleShape82.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape81
        '
        Me.RectangleShape81.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape81.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape81.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape81.Location = New System.Drawing.Point(959, 219)
        Me.RectangleShape81.Name = "RectangleShape1"
        Me.RectangleShape81.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape80
        '
        Me.RectangleShape80.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape80.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape80.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape80.Location = New System.Drawing.Point(959, 197)
        Me.RectangleShape80.Name = "RectangleShape1"
        Me.RectangleShape80.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape79
        '
        Me.RectangleShape79.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape79.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape79.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape79.Location = New System.Drawing.Point(959, 175)
        Me.RectangleShape79.Name = "RectangleShape1"
        Me.RectangleShape79.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape78
        '
        Me.RectangleShape78.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape78.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape78.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape78.Location = New System.Drawing.Point(959, 153)
        Me.RectangleShape78.Name = "RectangleShape1"
        Me.RectangleShape78.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape77
        '
        Me.RectangleShape77.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape77.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape77.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape77.Location = New System.Drawing.Point(959, 131)
        Me.RectangleShape77.Name = "RectangleShape1"
        Me.RectangleShape77.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape76
        '
        Me.RectangleShape76.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape76.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape76.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape76.Location = New System.Drawing.Point(740, 417)
        Me.RectangleShape76.Name = "RectangleShape1"
        Me.RectangleShape76.Size = New System.Drawing.Size(219, 40)
        '
        'LineShape13
        '
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "LineShape5"
        Me.LineShape13.X1 = 924
        Me.LineShape13.X2 = 924
        Me.LineShape13.Y1 = 132
        Me.LineShape13.Y2 = 153
        '
        'RectangleShape75
        '
        Me.RectangleShape75.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape75.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape75.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape75.Location = New System.Drawing.Point(885, 351)
        Me.RectangleShape75.Name = "RectangleShape1"
        Me.RectangleShape75.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape74
        '
        Me.RectangleShape74.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape74.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape74.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape74.Location = New System.Drawing.Point(885, 329)
        Me.RectangleShape74.Name = "RectangleShape1"
        Me.RectangleShape74.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape73
        '
        Me.RectangleShape73.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape73.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape73.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape73.Location = New System.Drawing.Point(885, 307)
        Me.RectangleShape73.Name = "RectangleShape1"
        Me.RectangleShape73.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape72
        '
        Me.RectangleShape72.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape72.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape72.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape72.Location = New System.Drawing.Point(885, 285)
        Me.RectangleShape72.Name = "RectangleShape1"
        Me.RectangleShape72.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape71
        '
        Me.RectangleShape71.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape71.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape71.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape71.Location = New System.Drawing.Point(885, 263)
        Me.RectangleShape71.Name = "RectangleShape1"
        Me.RectangleShape71.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape70
        '
        Me.RectangleShape70.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape70.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape70.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape70.Location = New System.Drawing.Point(885, 241)
        Me.RectangleShape70.Name = "RectangleShape1"
        Me.RectangleShape70.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape69
        '
        Me.RectangleShape69.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape69.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape69.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape69.Location = New System.Drawing.Point(885, 219)
        Me.RectangleShape69.Name = "RectangleShape1"
        Me.RectangleShape69.Size = New System.Drawing.Size(74, 22)
        '
        'LineShape12
        '
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape1"
        Me.LineShape12.X1 = 885
        Me.LineShape12.X2 = 885
        Me.LineShape12.Y1 = 219
        Me.LineShape12.Y2 = 416
        '
        'RectangleShape68
        '
        Me.RectangleShape68.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape68.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape68.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape68.Location = New System.Drawing.Point(740, 395)
        Me.RectangleShape68.Name = "RectangleShape1"
        Me.RectangleShape68.Size = New System.Drawing.Size(219, 22)
        '
        'LineShape11
        '
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineShape1"
        Me.LineShape11.X1 = 885
        Me.LineShape11.X2 = 885
        Me.LineShape11.Y1 = 197
        Me.LineShape11.Y2 = 394
        '
        'RectangleShape67
        '
        Me.RectangleShape67.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape67.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape67.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape67.Location = New System.Drawing.Point(740, 373)
        Me.RectangleShape67.Name = "RectangleShape1"
        Me.RectangleShape67.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape66
        '
        Me.RectangleShape66.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape66.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape66.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape66.Location = New System.Drawing.Point(740, 351)
        Me.RectangleShape66.Name = "RectangleShape1"
        Me.RectangleShape66.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape65
        '
        Me.RectangleShape65.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape65.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape65.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape65.Location = New System.Drawing.Point(740, 329)
        Me.RectangleShape65.Name = "RectangleShape1"
        Me.RectangleShape65.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape64
        '
        Me.RectangleShape64.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape64.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape64.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape64.Location = New System.Drawing.Point(740, 307)
        Me.RectangleShape64.Name = "RectangleShape1"
        Me.RectangleShape64.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape63
        '
        Me.RectangleShape63.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape63.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape63.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape63.Location = New System.Drawing.Point(740, 285)
        Me.RectangleShape63.Name = "RectangleShape1"
        Me.RectangleShape63.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape62
        '
        Me.RectangleShape62.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape62.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape62.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape62.Location = New System.Drawing.Point(740, 263)
        Me.RectangleShape62.Name = "RectangleShape1"
        Me.RectangleShape62.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape61
        '
        Me.RectangleShape61.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape61.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape61.Location = New System.Drawing.Point(740, 241)
        Me.RectangleShape61.Name = "RectangleShape1"
        Me.RectangleShape61.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape60
        '
        Me.RectangleShape60.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape60.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape60.Location = New System.Drawing.Point(740, 219)
        Me.RectangleShape60.Name = "RectangleShape1"
        Me.RectangleShape60.Size = New System.Drawing.Size(145, 22)
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape59.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape59.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape59.Location = New System.Drawing.Point(740, 197)
        Me.RectangleShape59.Name = "RectangleShape1"
        Me.RectangleShape59.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape58.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape58.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape58.Location = New System.Drawing.Point(740, 175)
        Me.RectangleShape58.Name = "RectangleShape1"
        Me.RectangleShape58.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape57
        '
        Me.RectangleShape57.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape57.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape57.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape57.Location = New System.Drawing.Point(740, 153)
        Me.RectangleShape57.Name = "RectangleShape1"
        Me.RectangleShape57.Size = New System.Drawing.Size(219, 22)
        '
        'RectangleShape56
        '
        Me.RectangleShape56.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape56.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape56.Location = New System.Drawing.Point(740, 131)
        Me.RectangleShape56.Name = "RectangleShape1"
        Me.RectangleShape56.Size = New System.Drawing.Size(219, 22)
        '
        'LineShape10
        '
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape5"
        Me.LineShape10.X1 = 705
        Me.LineShape10.X2 = 705
        Me.LineShape10.Y1 = 132
        Me.LineShape10.Y2 = 153
        '
        'RectangleShape55
        '
        Me.RectangleShape55.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape55.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape55.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape55.Location = New System.Drawing.Point(666, 351)
        Me.RectangleShape55.Name = "RectangleShape1"
        Me.RectangleShape55.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape54
        '
        Me.RectangleShape54.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape54.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape54.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape54.Location = New System.Drawing.Point(666, 329)
        Me.RectangleShape54.Name = "RectangleShape1"
        Me.RectangleShape54.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape53
        '
        Me.RectangleShape53.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape53.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape53.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape53.Location = New System.Drawing.Point(666, 307)
        Me.RectangleShape53.Name = "RectangleShape1"
        Me.RectangleShape53.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape52
        '
        Me.RectangleShape52.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape52.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape52.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape52.Location = New System.Drawing.Point(666, 285)
        Me.RectangleShape52.Name = "RectangleShape1"
        Me.RectangleShape52.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape51
        '
        Me.RectangleShape51.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape51.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape51.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape51.Location = New System.Drawing.Point(666, 263)
        Me.RectangleShape51.Name = "RectangleShape1"
        Me.RectangleShape51.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape50
        '
        Me.RectangleShape50.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape50.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape50.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape50.Location = New System.Drawing.Point(666, 241)
        Me.RectangleShape50.Name = "RectangleShape1"
        Me.RectangleShape50.Size = New System.Drawing.Size(74, 22)
        '
        'RectangleShape49
        '
        Me.RectangleShape49.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape49.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape49.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape49.Location = New System.Drawing.Point(666, 219)
        Me.RectangleShape49.Name = "RectangleShape1"
        Me.RectangleShape49.Size = New System.Drawing.Size(74, 22)
        '
        'LineShape9
        '
        Me.LineShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape9.Name = "LineShape1"
        Me.LineShape9.X1 = 666
        Me.LineShape9.X2 = 666
        Me.LineShape9.Y1 = 219
        Me.LineShape9.Y2 = 416
        '
        'RectangleShape48
        '
        Me.RectangleShape48.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape48.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape48.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape48.Location = New System.Drawing.Point(521, 395)
        Me.RectangleShape48.Name = "RectangleShape1"
        Me.RectangleShape48.Size = New System.Drawing.Size(219, 22)
        '
        'LineShape8
        '
        Me.LineShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape8.Name = "LineShape1"
        Me.LineShape8.X1 = 666
        Me.LineShape8.X2 = 666
        Me.LineShape8.Y1 = 197
        Me.LineShape8.Y2 = 394
        '
        'LineShape7
        '
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape1"
        Me.LineShape7.X1 = 595
        Me.LineShape7.X2 = 595
        Me.LineShape7.Y1 = 197
        Me.LineShape7.Y2 = 373
        '
        'RectangleShape47
        '
        Me.RectangleShape47.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape47.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    End Sub
End Class
