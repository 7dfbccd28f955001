Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(給与データ入力))
        '
        'RectangleShape91
        '
        Me.RectangleShape91.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape91.Location = New System.Drawing.Point(258, 428)
        Me.RectangleShape91.Name = "RectangleShape1"
        Me.RectangleShape91.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape90
        '
        Me.RectangleShape90.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape90.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape90.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape90.Location = New System.Drawing.Point(258, 407)
        Me.RectangleShape90.Name = "RectangleShape1"
        Me.RectangleShape90.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape89
        '
        Me.RectangleShape89.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape89.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape89.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape89.Location = New System.Drawing.Point(258, 386)
        Me.RectangleShape89.Name = "RectangleShape1"
        Me.RectangleShape89.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape88
        '
        Me.RectangleShape88.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape88.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape88.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape88.Location = New System.Drawing.Point(258, 365)
        Me.RectangleShape88.Name = "RectangleShape1"
        Me.RectangleShape88.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape87
        '
        Me.RectangleShape87.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape87.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape87.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape87.Location = New System.Drawing.Point(258, 344)
        Me.RectangleShape87.Name = "RectangleShape1"
        Me.RectangleShape87.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape86
        '
        Me.RectangleShape86.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape86.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape86.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape86.Location = New System.Drawing.Point(258, 323)
        Me.RectangleShape86.Name = "RectangleShape1"
        Me.RectangleShape86.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape85
        '
        Me.RectangleShape85.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape85.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape85.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape85.Location = New System.Drawing.Point(258, 302)
        Me.RectangleShape85.Name = "RectangleShape1"
        Me.RectangleShape85.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape84
        '
        Me.RectangleShape84.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape84.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape84.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape84.Location = New System.Drawing.Point(258, 281)
        Me.RectangleShape84.Name = "RectangleShape1"
        Me.RectangleShape84.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape83
        '
        Me.RectangleShape83.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape83.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape83.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape83.Location = New System.Drawing.Point(258, 260)
        Me.RectangleShape83.Name = "RectangleShape1"
        Me.RectangleShape83.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape82
        '
        Me.RectangleShape82.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape82.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape82.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape82.Location = New System.Drawing.Point(258, 239)
        Me.RectangleShape82.Name = "RectangleShape1"
        Me.RectangleShape82.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape81
        '
        Me.RectangleShape81.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape81.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape81.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape81.Location = New System.Drawing.Point(258, 218)
        Me.RectangleShape81.Name = "RectangleShape1"
        Me.RectangleShape81.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape80
        '
        Me.RectangleShape80.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape80.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape80.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape80.Location = New System.Drawing.Point(258, 197)
        Me.RectangleShape80.Name = "RectangleShape1"
        Me.RectangleShape80.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape79
        '
        Me.RectangleShape79.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape79.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape79.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape79.Location = New System.Drawing.Point(258, 176)
        Me.RectangleShape79.Name = "RectangleShape1"
        Me.RectangleShape79.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape78
        '
        Me.RectangleShape78.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape78.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape78.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape78.Location = New System.Drawing.Point(258, 155)
        Me.RectangleShape78.Name = "RectangleShape1"
        Me.RectangleShape78.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape77
        '
        Me.RectangleShape77.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape77.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape77.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape77.Location = New System.Drawing.Point(258, 134)
        Me.RectangleShape77.Name = "RectangleShape1"
        Me.RectangleShape77.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape72
        '
        Me.RectangleShape72.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape72.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape72.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape72.Location = New System.Drawing.Point(208, 497)
        Me.RectangleShape72.Name = "RectangleShape1"
        Me.RectangleShape72.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape71
        '
        Me.RectangleShape71.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape71.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape71.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape71.Location = New System.Drawing.Point(208, 476)
        Me.RectangleShape71.Name = "RectangleShape1"
        Me.RectangleShape71.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape70
        '
        Me.RectangleShape70.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape70.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape70.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape70.Location = New System.Drawing.Point(208, 455)
        Me.RectangleShape70.Name = "RectangleShape1"
        Me.RectangleShape70.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape69
        '
        Me.RectangleShape69.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape69.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape69.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape69.Location = New System.Drawing.Point(208, 428)
        Me.RectangleShape69.Name = "RectangleShape1"
        Me.RectangleShape69.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape68
        '
        Me.RectangleShape68.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape68.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape68.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape68.Location = New System.Drawing.Point(208, 407)
        Me.RectangleShape68.Name = "RectangleShape1"
        Me.RectangleShape68.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape67
        '
        Me.RectangleShape67.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape67.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape67.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape67.Location = New System.Drawing.Point(208, 386)
        Me.RectangleShape67.Name = "RectangleShape1"
        Me.RectangleShape67.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape66
        '
        Me.RectangleShape66.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape66.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape66.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape66.Location = New System.Drawing.Point(208, 365)
        Me.RectangleShape66.Name = "RectangleShape1"
        Me.RectangleShape66.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape65
        '
        Me.RectangleShape65.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape65.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape65.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape65.Location = New System.Drawing.Point(208, 344)
        Me.RectangleShape65.Name = "RectangleShape1"
        Me.RectangleShape65.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape64
        '
        Me.RectangleShape64.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape64.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape64.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape64.Location = New System.Drawing.Point(208, 323)
        Me.RectangleShape64.Name = "RectangleShape1"
        Me.RectangleShape64.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape63
        '
        Me.RectangleShape63.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape63.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape63.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape63.Location = New System.Drawing.Point(208, 302)
        Me.RectangleShape63.Name = "RectangleShape1"
        Me.RectangleShape63.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape62
        '
        Me.RectangleShape62.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape62.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape62.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape62.Location = New System.Drawing.Point(208, 281)
        Me.RectangleShape62.Name = "RectangleShape1"
        Me.RectangleShape62.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape61
        '
        Me.RectangleShape61.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape61.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape61.Location = New System.Drawing.Point(208, 260)
        Me.RectangleShape61.Name = "RectangleShape1"
        Me.RectangleShape61.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape60
        '
        Me.RectangleShape60.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape60.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape60.Location = New System.Drawing.Point(208, 239)
        Me.RectangleShape60.Name = "RectangleShape1"
        Me.RectangleShape60.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape59.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape59.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape59.Location = New System.Drawing.Point(208, 218)
        Me.RectangleShape59.Name = "RectangleShape1"
        Me.RectangleShape59.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape58.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape58.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape58.Location = New System.Drawing.Point(208, 197)
        Me.RectangleShape58.Name = "RectangleShape1"
        Me.RectangleShape58.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape57
        '
        Me.RectangleShape57.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape57.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape57.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape57.Location = New System.Drawing.Point(208, 176)
        Me.RectangleShape57.Name = "RectangleShape1"
        Me.RectangleShape57.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape56
        '
        Me.RectangleShape56.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape56.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape56.Location = New System.Drawing.Point(208, 155)
        Me.RectangleShape56.Name = "RectangleShape1"
        Me.RectangleShape56.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape55
        '
        Me.RectangleShape55.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape55.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape55.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape55.Location = New System.Drawing.Point(208, 134)
        Me.RectangleShape55.Name = "RectangleShape1"
        Me.RectangleShape55.Size = New System.Drawing.Size(50, 21)
        '
        'RectangleShape53
        '
        Me.RectangleShape53.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape53.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape53.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape53.Location = New System.Drawing.Point(208, 92)
        Me.RectangleShape53.Name = "RectangleShape1"
        Me.RectangleShape53.Size = New System.Drawing.Size(150, 42)
        '
        'RectangleShape52
        '
        Me.RectangleShape52.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape52.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape52.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape52.Location = New System.Drawing.Point(208, 71)
        Me.RectangleShape52.Name = "RectangleShape1"
        Me.RectangleShape52.Size = New System.Drawing.Size(150, 21)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(103, 497)
        Me.RectangleShape28.Name = "RectangleShape1"
        Me.RectangleShape28.Size = New System.Drawing.Size(105, 21)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape27.Location = New System.Drawing.Point(26, 476)
        Me.RectangleShape27.Name = "RectangleShape1"
        Me.RectangleShape27.Size = New System.Drawing.Size(77, 42)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(103, 476)
        Me.RectangleShape26.Name = "RectangleShape1"
        Me.RectangleShape26.Size = New System.Drawing.Size(105, 21)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape25.Location = New System.Drawing.Point(26, 455)
        Me.RectangleShape25.Name = "RectangleShape1"
        Me.RectangleShape25.Size = New System.Drawing.Size(182, 21)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(26, 428)
        Me.RectangleShape24.Name = "RectangleShape1"
        Me.RectangleShape24.Size = New System.Drawing.Size(182, 21)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(106, 407)
        Me.RectangleShape22.Name = "RectangleShape1"
        Me.RectangleShape22.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape21.Location = New System.Drawing.Point(106, 386)
        Me.RectangleShape21.Name = "RectangleShape1"
        Me.RectangleShape21.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(26, 302)
        Me.RectangleShape15.Name = "RectangleShape1"
        Me.RectangleShape15.Size = New System.Drawing.Size(80, 126)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape19.Location = New System.Drawing.Point(106, 344)
        Me.RectangleShape19.Name = "RectangleShape1"
        Me.RectangleShape19.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape18.Location = New System.Drawing.Point(106, 365)
        Me.RectangleShape18.Name = "RectangleShape1"
        Me.RectangleShape18.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape17.Location = New System.Drawing.Point(106, 302)
        Me.RectangleShape17.Name = "RectangleShape1"
        Me.RectangleShape17.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.Location = New System.Drawing.Point(106, 323)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.Location = New System.Drawing.Point(106, 260)
        Me.RectangleShape14.Name = "RectangleShape1"
        Me.RectangleShape14.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(106, 281)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(106, 239)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(106, 218)
        Me.RectangleShape9.Name = "RectangleShape1"
        Me.RectangleShape9.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(106, 176)
        Me.RectangleShape12.Name = "RectangleShape1"
        Me.RectangleShape12.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(106, 197)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(102, 21)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(26, 155)
        Me.RectangleShape6.Name = "RectangleShape1"
        Me.RectangleShape6.Size = New System.Drawing.Size(182, 21)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(26, 134)
        Me.RectangleShape5.Name = "RectangleShape1"
        Me.RectangleShape5.Size = New System.Drawing.Size(182, 22)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(26, 176)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(80, 126)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(364, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(362, 61)
        Me.Panel3.TabIndex = 95
        '
        'サービス実施者TableAdapter
        '
        Me.サービス実施者TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LoginTableAdapter = Nothing
        Me.TableAdapterManager.Sheet2__インポート_エラーTableAdapter = Nothing
        Me.TableAdapterManager.Switchboard_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.tblHolidays1TableAdapter = Nothing
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblStaffTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderDetailsTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.zstblDeleteOrderTableAdapter = Nothing
        Me.TableAdapterManager.zstblPreloadFormsTableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者1TableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者TableAdapter = Me.サービス実施者TableAdapter
        Me.TableAdapterManager.メールアドレスTableAdapter = Nothing
        Me.TableAdapterManager.事業者登録TableAdapter = Nothing
        Me.TableAdapterManager.介護区分TableAdapter = Nothing
        Me.TableAdapterManager.介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.住宅借入金特別控除TableAdapter = Nothing
        Me.TableAdapterManager.保険料控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.健康保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表1TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表2TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表3TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表4TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表5TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表6TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表7TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表8TableAdapter = Nothing
        Me.TableAdapterManager.利用日TableAdapter = Nothing
        Me.TableAdapterManager.厚生年金保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.基本データTableAdapter = Nothing
        Me.TableAdapterManager.基本給設定見直しTableAdapter = Nothing
        Me.TableAdapterManager.大正年号TableAdapter = Nothing
        Me.TableAdapterManager.実施年月TableAdapter = Nothing
        Me.TableAdapterManager.居宅介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.年末調整のための所得税額TableAdapter = Nothing
        Me.TableAdapterManager.年齢給TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除サブTableAdapter = Nothing
        Me.TableAdapterManager.明治年号TableAdapter = Nothing
        Me.TableAdapterManager.昭和年号TableAdapter = Nothing
        Me.TableAdapterManager.時間帯終了TableAdapter = Nothing
        Me.TableAdapterManager.時間帯開始TableAdapter = Nothing
        Me.TableAdapterManager.標準在級年数表TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収票TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収税額TableAdapter = Nothing
        Me.TableAdapterManager.管理者パスワードTableAdapter = Nothing
        Me.TableAdapterManager.給与TableAdapter = Me.給与TableAdapter
        Me.TableAdapterManager.給与所得の源泉徴収税額日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表_月額表_TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得控除後の給与等の金額表TableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションATableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションBTableAdapter = Nothing
        Me.TableAdapterManager.給与賞与年調関連TableAdapter = Nothing
        Me.TableAdapterManager.編集対象TableAdapter = Nothing
        Me.TableAdapterManager.職種別職務グレード表TableAdapter = Nothing
        Me.TableAdapterManager.能力給TableAdapter = Nothing
        Me.TableAdapterManager.貼り付けエラーTableAdapter = Nothing
        Me.TableAdapterManager.資格TableAdapter = Nothing
        Me.TableAdapterManager.賞与TableAdapter = Nothing
        Me.TableAdapterManager.賞与に対する源泉徴収税額の算出率の表TableAdapter = Nothing
        Me.TableAdapterManager.賞与支給年月TableAdapter = Nothing
        Me.TableAdapterManager.過不足金額TableAdapter = Nothing
        Me.TableAdapterManager.郵便番号TableAdapter = Nothing
        Me.TableAdapterManager.都道府県別健康保険料率TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除額TableAdapter = Nothing
        Me.TableAdapterManager.集計表TableAdapter = Me.集計表TableAdapter
        Me.TableAdapterManager.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.非課税給与TableAdapter = Nothing
        '
        '給与TableAdapter
        '
        Me.給与TableAdapter.ClearBeforeFill = True
        '
        '集計表TableAdapter
        '
        Me.集計表TableAdapter.ClearBeforeFill = True
        '
        '給与データ入力
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1266, 637)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "給与データ入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与データ入力"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
