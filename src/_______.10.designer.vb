Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'RectangleShape90
        '
        Me.RectangleShape90.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape90.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape90.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape90.Location = New System.Drawing.Point(953, 386)
        Me.RectangleShape90.Name = "RectangleShape1"
        Me.RectangleShape90.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape89
        '
        Me.RectangleShape89.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape89.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape89.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape89.Location = New System.Drawing.Point(953, 365)
        Me.RectangleShape89.Name = "RectangleShape1"
        Me.RectangleShape89.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape88
        '
        Me.RectangleShape88.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape88.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape88.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape88.Location = New System.Drawing.Point(953, 344)
        Me.RectangleShape88.Name = "RectangleShape1"
        Me.RectangleShape88.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape87
        '
        Me.RectangleShape87.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape87.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape87.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape87.Location = New System.Drawing.Point(953, 323)
        Me.RectangleShape87.Name = "RectangleShape1"
        Me.RectangleShape87.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape86
        '
        Me.RectangleShape86.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape86.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape86.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape86.Location = New System.Drawing.Point(953, 302)
        Me.RectangleShape86.Name = "RectangleShape1"
        Me.RectangleShape86.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape85
        '
        Me.RectangleShape85.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape85.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape85.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape85.Location = New System.Drawing.Point(953, 281)
        Me.RectangleShape85.Name = "RectangleShape1"
        Me.RectangleShape85.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape84
        '
        Me.RectangleShape84.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape84.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape84.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape84.Location = New System.Drawing.Point(871, 407)
        Me.RectangleShape84.Name = "RectangleShape1"
        Me.RectangleShape84.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape73
        '
        Me.RectangleShape73.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape73.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape73.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape73.Location = New System.Drawing.Point(871, 386)
        Me.RectangleShape73.Name = "RectangleShape1"
        Me.RectangleShape73.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape72
        '
        Me.RectangleShape72.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape72.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape72.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape72.Location = New System.Drawing.Point(871, 365)
        Me.RectangleShape72.Name = "RectangleShape1"
        Me.RectangleShape72.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape71
        '
        Me.RectangleShape71.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape71.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape71.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape71.Location = New System.Drawing.Point(871, 344)
        Me.RectangleShape71.Name = "RectangleShape1"
        Me.RectangleShape71.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape70
        '
        Me.RectangleShape70.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape70.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape70.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape70.Location = New System.Drawing.Point(871, 323)
        Me.RectangleShape70.Name = "RectangleShape1"
        Me.RectangleShape70.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape69
        '
        Me.RectangleShape69.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape69.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape69.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape69.Location = New System.Drawing.Point(871, 302)
        Me.RectangleShape69.Name = "RectangleShape1"
        Me.RectangleShape69.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape68
        '
        Me.RectangleShape68.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape68.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape68.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape68.Location = New System.Drawing.Point(871, 281)
        Me.RectangleShape68.Name = "RectangleShape1"
        Me.RectangleShape68.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape67
        '
        Me.RectangleShape67.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape67.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape67.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape67.Location = New System.Drawing.Point(789, 407)
        Me.RectangleShape67.Name = "RectangleShape1"
        Me.RectangleShape67.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape66
        '
        Me.RectangleShape66.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape66.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape66.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape66.Location = New System.Drawing.Point(789, 386)
        Me.RectangleShape66.Name = "RectangleShape1"
        Me.RectangleShape66.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape65
        '
        Me.RectangleShape65.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape65.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape65.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape65.Location = New System.Drawing.Point(789, 365)
        Me.RectangleShape65.Name = "RectangleShape1"
        Me.RectangleShape65.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape64
        '
        Me.RectangleShape64.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape64.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape64.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape64.Location = New System.Drawing.Point(789, 344)
        Me.RectangleShape64.Name = "RectangleShape1"
        Me.RectangleShape64.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape63
        '
        Me.RectangleShape63.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape63.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape63.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape63.Location = New System.Drawing.Point(789, 323)
        Me.RectangleShape63.Name = "RectangleShape1"
        Me.RectangleShape63.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape62
        '
        Me.RectangleShape62.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape62.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape62.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape62.Location = New System.Drawing.Point(789, 302)
        Me.RectangleShape62.Name = "RectangleShape1"
        Me.RectangleShape62.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape51
        '
        Me.RectangleShape51.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape51.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape51.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape51.Location = New System.Drawing.Point(789, 281)
        Me.RectangleShape51.Name = "RectangleShape1"
        Me.RectangleShape51.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape50
        '
        Me.RectangleShape50.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape50.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape50.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape50.Location = New System.Drawing.Point(707, 407)
        Me.RectangleShape50.Name = "RectangleShape1"
        Me.RectangleShape50.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape49
        '
        Me.RectangleShape49.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape49.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape49.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape49.Location = New System.Drawing.Point(707, 386)
        Me.RectangleShape49.Name = "RectangleShape1"
        Me.RectangleShape49.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape48
        '
        Me.RectangleShape48.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape48.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape48.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape48.Location = New System.Drawing.Point(707, 365)
        Me.RectangleShape48.Name = "RectangleShape1"
        Me.RectangleShape48.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape47
        '
        Me.RectangleShape47.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape47.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape47.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape47.Location = New System.Drawing.Point(707, 344)
        Me.RectangleShape47.Name = "RectangleShape1"
        Me.RectangleShape47.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape46
        '
        Me.RectangleShape46.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape46.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape46.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape46.Location = New System.Drawing.Point(707, 323)
        Me.RectangleShape46.Name = "RectangleShape1"
        Me.RectangleShape46.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape45
        '
        Me.RectangleShape45.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape45.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape45.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape45.Location = New System.Drawing.Point(707, 302)
        Me.RectangleShape45.Name = "RectangleShape1"
        Me.RectangleShape45.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape44
        '
        Me.RectangleShape44.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape44.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape44.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape44.Location = New System.Drawing.Point(707, 281)
        Me.RectangleShape44.Name = "RectangleShape1"
        Me.RectangleShape44.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape43
        '
        Me.RectangleShape43.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape43.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape43.Location = New System.Drawing.Point(625, 407)
        Me.RectangleShape43.Name = "RectangleShape1"
        Me.RectangleShape43.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape42
        '
        Me.RectangleShape42.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape42.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape42.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape42.Location = New System.Drawing.Point(625, 386)
        Me.RectangleShape42.Name = "RectangleShape1"
        Me.RectangleShape42.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape41
        '
        Me.RectangleShape41.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape41.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape41.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape41.Location = New System.Drawing.Point(625, 365)
        Me.RectangleShape41.Name = "RectangleShape1"
        Me.RectangleShape41.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape40
        '
        Me.RectangleShape40.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape40.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape40.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape40.Location = New System.Drawing.Point(625, 344)
        Me.RectangleShape40.Name = "RectangleShape1"
        Me.RectangleShape40.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape39
        '
        Me.RectangleShape39.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape39.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape39.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape39.Location = New System.Drawing.Point(625, 323)
        Me.RectangleShape39.Name = "RectangleShape1"
        Me.RectangleShape39.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape38
        '
        Me.RectangleShape38.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape38.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape38.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape38.Location = New System.Drawing.Point(625, 302)
        Me.RectangleShape38.Name = "RectangleShape1"
        Me.RectangleShape38.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape37
        '
        Me.RectangleShape37.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape37.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape37.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape37.Location = New System.Drawing.Point(625, 281)
        Me.RectangleShape37.Name = "RectangleShape1"
        Me.RectangleShape37.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape36.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape36.Location = New System.Drawing.Point(543, 407)
        Me.RectangleShape36.Name = "RectangleShape1"
        Me.RectangleShape36.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape35.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape35.Location = New System.Drawing.Point(543, 386)
        Me.RectangleShape35.Name = "RectangleShape1"
        Me.RectangleShape35.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape34.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape34.Location = New System.Drawing.Point(543, 365)
        Me.RectangleShape34.Name = "RectangleShape1"
        Me.RectangleShape34.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape33.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape33.Location = New System.Drawing.Point(543, 344)
        Me.RectangleShape33.Name = "RectangleShape1"
        Me.RectangleShape33.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape32.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape32.Location = New System.Drawing.Point(543, 323)
        Me.RectangleShape32.Name = "RectangleShape1"
        Me.RectangleShape32.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape31.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape31.Location = New System.Drawing.Point(543, 302)
        Me.RectangleShape31.Name = "RectangleShape1"
        Me.RectangleShape31.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape30.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape30.Location = New System.Drawing.Point(543, 281)
        Me.RectangleShape30.Name = "RectangleShape1"
        Me.RectangleShape30.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape29.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape29.Location = New System.Drawing.Point(461, 407)
        Me.RectangleShape29.Name = "RectangleShape1"
        Me.RectangleShape29.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(461, 386)
        Me.RectangleShape28.Name = "RectangleShape1"
        Me.RectangleShape28.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape27.Location = New System.Drawing.Point(461, 365)
        Me.RectangleShape27.Name = "RectangleShape1"
        Me.RectangleShape27.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(461, 344)
        Me.RectangleShape26.Name = "RectangleShape1"
        Me.RectangleShape26.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape25.Location = New System.Drawing.Point(461, 323)
        Me.RectangleShape25.Name = "RectangleShape1"
        Me.RectangleShape25.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(461, 302)
        Me.RectangleShape24.Name = "RectangleShape1"
        Me.RectangleShape24.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.Location = New System.Drawing.Point(461, 281)
        Me.RectangleShape23.Name = "RectangleShape1"
        Me.RectangleShape23.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(379, 407)
        Me.RectangleShape22.Name = "RectangleShape1"
        Me.RectangleShape22.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape21.Location = New System.Drawing.Point(379, 386)
        Me.RectangleShape21.Name = "RectangleShape1"
        Me.RectangleShape21.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape20.Location = New System.Drawing.Point(379, 365)
        Me.RectangleShape20.Name = "RectangleShape1"
        Me.RectangleShape20.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape19.Location = New System.Drawing.Point(379, 344)
        Me.RectangleShape19.Name = "RectangleShape1"
        Me.RectangleShape19.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape18.Location = New System.Drawing.Point(379, 323)
        Me.RectangleShape18.Name = "RectangleShape1"
        Me.RectangleShape18.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape17.Location = New System.Drawing.Point(379, 302)
        Me.RectangleShape17.Name = "RectangleShape1"
        Me.RectangleShape17.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.Location = New System.Drawing.Point(379, 281)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(27, 407)
        Me.RectangleShape15.Name = "RectangleShape1"
        Me.RectangleShape15.Size = New System.Drawing.Size(352, 42)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(27, 386)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(27, 365)
        Me.RectangleShape11.Name = "RectangleShape1"
        Me.RectangleShape11.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(27, 323)
        Me.RectangleShape7.Name = "RectangleShape1"
        Me.RectangleShape7.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(27, 344)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(96, 302)
        Me.RectangleShape3.Name = "RectangleShape1"
        Me.RectangleShape3.Size = New System.Drawing.Size(283, 21)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(96, 281)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(283, 21)
        '
        'RectangleShape259
        '
        Me.RectangleShape259.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape259.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape259.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape259.Location = New System.Drawing.Point(1117, 260)
        Me.RectangleShape259.Name = "RectangleShape1"
        Me.RectangleShape259.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape258
        '
        Me.RectangleShape258.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape258.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape258.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape258.Location = New System.Drawing.Point(1117, 239)
        Me.RectangleShape258.Name = "RectangleShape1"
        Me.RectangleShape258.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape257
        '
        Me.RectangleShape257.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape257.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape257.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape257.Location = New System.Drawing.Point(1117, 218)
        Me.RectangleShape257.Name = "RectangleShape1"

    End Sub
End Class
