Partial Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'RectangleShape177
        '
        Me.RectangleShape177.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape176
        '
        Me.RectangleShape176.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape176.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape176.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape176.Location = New System.Drawing.Point(789, 365)
        Me.RectangleShape176.Name = "RectangleShape1"
        Me.RectangleShape176.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape175
        '
        Me.RectangleShape175.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape175.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape175.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape175.Location = New System.Drawing.Point(789, 344)
        Me.RectangleShape175.Name = "RectangleShape1"
        Me.RectangleShape175.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape174
        '
        Me.RectangleShape174.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape174.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape174.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape174.Location = New System.Drawing.Point(789, 323)
        Me.RectangleShape174.Name = "RectangleShape1"
        Me.RectangleShape174.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape173
        '
        Me.RectangleShape173.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape173.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape173.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape173.Location = New System.Drawing.Point(789, 302)
        Me.RectangleShape173.Name = "RectangleShape1"
        Me.RectangleShape173.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape172
        '
        Me.RectangleShape172.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape172.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape172.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape172.Location = New System.Drawing.Point(789, 281)
        Me.RectangleShape172.Name = "RectangleShape1"
        Me.RectangleShape172.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape171
        '
        Me.RectangleShape171.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape171.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape171.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape171.Location = New System.Drawing.Point(789, 260)
        Me.RectangleShape171.Name = "RectangleShape1"
        Me.RectangleShape171.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape170
        '
        Me.RectangleShape170.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape170.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape170.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape170.Location = New System.Drawing.Point(789, 239)
        Me.RectangleShape170.Name = "RectangleShape1"
        Me.RectangleShape170.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape169
        '
        Me.RectangleShape169.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape169.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape169.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape169.Location = New System.Drawing.Point(789, 218)
        Me.RectangleShape169.Name = "RectangleShape1"
        Me.RectangleShape169.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape168
        '
        Me.RectangleShape168.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape168.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape168.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape168.Location = New System.Drawing.Point(789, 197)
        Me.RectangleShape168.Name = "RectangleShape1"
        Me.RectangleShape168.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape167
        '
        Me.RectangleShape167.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape167.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape167.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape167.Location = New System.Drawing.Point(789, 176)
        Me.RectangleShape167.Name = "RectangleShape1"
        Me.RectangleShape167.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape166
        '
        Me.RectangleShape166.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape166.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape166.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape166.Location = New System.Drawing.Point(789, 155)
        Me.RectangleShape166.Name = "RectangleShape1"
        Me.RectangleShape166.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape165
        '
        Me.RectangleShape165.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape165.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape165.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape165.Location = New System.Drawing.Point(789, 134)
        Me.RectangleShape165.Name = "RectangleShape1"
        Me.RectangleShape165.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape164
        '
        Me.RectangleShape164.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape164.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape164.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape164.Location = New System.Drawing.Point(789, 113)
        Me.RectangleShape164.Name = "RectangleShape1"
        Me.RectangleShape164.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape163
        '
        Me.RectangleShape163.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape163.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape163.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape163.Location = New System.Drawing.Point(789, 92)
        Me.RectangleShape163.Name = "RectangleShape1"
        Me.RectangleShape163.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape162
        '
        Me.RectangleShape162.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape162.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape162.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape162.Location = New System.Drawing.Point(789, 71)
        Me.RectangleShape162.Name = "RectangleShape1"
        Me.RectangleShape162.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape160
        '
        Me.RectangleShape160.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape160.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape160.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape160.Location = New System.Drawing.Point(707, 491)
        Me.RectangleShape160.Name = "RectangleShape1"
        Me.RectangleShape160.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape159
        '
        Me.RectangleShape159.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape159.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape159.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape159.Location = New System.Drawing.Point(707, 470)
        Me.RectangleShape159.Name = "RectangleShape1"
        Me.RectangleShape159.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape158
        '
        Me.RectangleShape158.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape158.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape158.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape158.Location = New System.Drawing.Point(707, 449)
        Me.RectangleShape158.Name = "RectangleShape1"
        Me.RectangleShape158.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape157
        '
        Me.RectangleShape157.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape157.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape157.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape157.Location = New System.Drawing.Point(707, 428)
        Me.RectangleShape157.Name = "RectangleShape1"
        Me.RectangleShape157.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape156
        '
        Me.RectangleShape156.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape156.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape156.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape156.Location = New System.Drawing.Point(707, 407)
        Me.RectangleShape156.Name = "RectangleShape1"
        Me.RectangleShape156.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape155
        '
        Me.RectangleShape155.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape155.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape155.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape155.Location = New System.Drawing.Point(707, 386)
        Me.RectangleShape155.Name = "RectangleShape1"
        Me.RectangleShape155.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape154
        '
        Me.RectangleShape154.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape154.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape154.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape154.Location = New System.Drawing.Point(707, 365)
        Me.RectangleShape154.Name = "RectangleShape1"
        Me.RectangleShape154.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape153
        '
        Me.RectangleShape153.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape153.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape153.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape153.Location = New System.Drawing.Point(707, 344)
        Me.RectangleShape153.Name = "RectangleShape1"
        Me.RectangleShape153.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape152
        '
        Me.RectangleShape152.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape152.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape152.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape152.Location = New System.Drawing.Point(707, 323)
        Me.RectangleShape152.Name = "RectangleShape1"
        Me.RectangleShape152.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape151
        '
        Me.RectangleShape151.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape151.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape151.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape151.Location = New System.Drawing.Point(707, 302)
        Me.RectangleShape151.Name = "RectangleShape1"
        Me.RectangleShape151.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape150
        '
        Me.RectangleShape150.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape150.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape150.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape150.Location = New System.Drawing.Point(707, 281)
        Me.RectangleShape150.Name = "RectangleShape1"
        Me.RectangleShape150.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape149
        '
        Me.RectangleShape149.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape149.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape149.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape149.Location = New System.Drawing.Point(707, 260)
        Me.RectangleShape149.Name = "RectangleShape1"
        Me.RectangleShape149.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape148
        '
        Me.RectangleShape148.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape148.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape148.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape148.Location = New System.Drawing.Point(707, 239)
        Me.RectangleShape148.Name = "RectangleShape1"
        Me.RectangleShape148.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape147
        '
        Me.RectangleShape147.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape147.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape147.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape147.Location = New System.Drawing.Point(707, 218)
        Me.RectangleShape147.Name = "RectangleShape1"
        Me.RectangleShape147.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape146
        '
        Me.RectangleShape146.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape146.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape146.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape146.Location = New System.Drawing.Point(707, 197)
        Me.RectangleShape146.Name = "RectangleShape1"
        Me.RectangleShape146.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape145
        '
        Me.RectangleShape145.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape145.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape145.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape145.Location = New System.Drawing.Point(707, 176)
        Me.RectangleShape145.Name = "RectangleShape1"
        Me.RectangleShape145.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape144
        '
        Me.RectangleShape144.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape144.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape144.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape144.Location = New System.Drawing.Point(707, 155)
        Me.RectangleShape144.Name = "RectangleShape1"
        Me.RectangleShape144.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape143
        '
        Me.RectangleShape143.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape143.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape143.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape143.Location = New System.Drawing.Point(707, 134)
        Me.RectangleShape143.Name = "RectangleShape1"
        Me.RectangleShape143.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape142
        '
        Me.RectangleShape142.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape142.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape142.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape142.Location = New System.Drawing.Point(707, 113)
        Me.RectangleShape142.Name = "RectangleShape1"
        Me.RectangleShape142.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape141
        '
        Me.RectangleShape141.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape141.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape141.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape141.Location = New System.Drawing.Point(707, 92)
        Me.RectangleShape141.Name = "RectangleShape1"
        Me.RectangleShape141.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape140
        '
        Me.RectangleShape140.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape140.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape140.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape140.Location = New System.Drawing.Point(707, 71)
        Me.RectangleShape140.Name = "RectangleShape1"
        Me.RectangleShape140.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape138
        '
        Me.RectangleShape138.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape138.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape138.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape138.Location = New System.Drawing.Point(625, 491)
        Me.RectangleShape138.Name = "RectangleShape1"
        Me.RectangleShape138.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape137
        '
        Me.RectangleShape137.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape137.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape137.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape137.Location = New System.Drawing.Point(625, 470)
        Me.RectangleShape137.Name = "RectangleShape1"
        Me.RectangleShape137.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape136
        '
        Me.RectangleShape136.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape136.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape136.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape136.Location = New System.Drawing.Point(625, 449)
        Me.RectangleShape136.Name = "RectangleShape1"
        Me.RectangleShape136.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape135
        '
        Me.RectangleShape135.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape135.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape135.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape135.Location = New System.Drawing.Point(625, 428)
        Me.RectangleShape135.Name = "RectangleShape1"
        Me.RectangleShape135.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape134
        '
        Me.RectangleShape134.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape134.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape134.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape134.Location = New System.Drawing.Point(625, 407)
        Me.RectangleShape134.Name = "RectangleShape1"
        Me.RectangleShape134.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape133
        '
        Me.RectangleShape133.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape133.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape133.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape133.Location = New System.Drawing.Point(625, 386)
        Me.RectangleShape133.Name = "RectangleShape1"
        Me.RectangleShape133.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape132
        '
        Me.RectangleShape132.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape132.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape132.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape132.Location = New System.Drawing.Point(625, 365)
        Me.RectangleShape132.Name = "RectangleShape1"
        Me.RectangleShape132.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape131
        '
        Me.RectangleShape131.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape131.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape131.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape131.Location = New System.Drawing.Point(625, 344)
        Me.RectangleShape131.Name = "RectangleShape1"
        Me.RectangleShape131.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape130
        '
        Me.RectangleShape130.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape130.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape130.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape130.Location = New System.Drawing.Point(625, 323)
        Me.RectangleShape130.Name = "RectangleShape1"
        Me.RectangleShape130.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape129
        '
        Me.RectangleShape129.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape129.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape129.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape129.Location = New System.Drawing.Point(625, 302)
        Me.RectangleShape129.Name = "RectangleShape1"
        Me.RectangleShape129.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape128
        '
        Me.RectangleShape128.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape128.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape128.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape128.Location = New System.Drawing.Point(625, 281)
        Me.RectangleShape128.Name = "RectangleShape1"
        Me.RectangleShape128.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape127
        '
        Me.RectangleShape127.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape127.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape127.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape127.Location = New System.Drawing.Point(625, 260)
        Me.RectangleShape127.Name = "RectangleShape1"
        Me.RectangleShape127.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape126
        '
        Me.RectangleShape126.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape126.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape126.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape126.Location = New System.Drawing.Point(625, 239)
        Me.RectangleShape126.Name = "RectangleShape1"
        Me.RectangleShape126.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape125
        '
        Me.RectangleShape125.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape125.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape125.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape125.Location = New System.Drawing.Point(625, 218)
        Me.RectangleShape125.Name = "RectangleShape1"
        Me.RectangleShape125.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape124
        '
        Me.RectangleShape124.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape124.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape124.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape124.Location = New System.Drawing.Point(625, 197)
        Me.RectangleShape124.Name = "RectangleShape1"
        Me.RectangleShape124.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape123
        '
        Me.RectangleShape123.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape123.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape123.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape123.Location = New System.Drawing.Point(625, 176)
        Me.RectangleShape123.Name = "RectangleShape1"
        Me.RectangleShape123.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape122
        '
        Me.RectangleShape122.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape122.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape122.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape122.Location = New System.Drawing.Point(625, 155)
        Me.RectangleShape122.Name = "RectangleShape1"
        Me.RectangleShape122.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape121
        '
        Me.RectangleShape121.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape121.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape121.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape121.Location = New System.Drawing.Point(625, 134)
        Me.RectangleShape121.Name = "RectangleShape1"
        Me.RectangleShape121.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape120
        '
        Me.RectangleShape120.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape120.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape120.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape120.Location = New System.Drawing.Point(625, 113)
        Me.RectangleShape120.Name = "RectangleShape1"
        Me.RectangleShape120.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape119
        '
        Me.RectangleShape119.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape119.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape119.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape119.Location = New System.Drawing.Point(625, 92)
        Me.RectangleShape119.Name = "RectangleShape1"
        Me.RectangleShape119.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape118
        '
        Me.RectangleShape118.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape118.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape118.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape118.Location = New System.Drawing.Point(625, 71)
        Me.RectangleShape118.Name = "RectangleShape1"
        Me.RectangleShape118.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape116
        '
        Me.RectangleShape116.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape116.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape116.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape116.Location = New System.Drawing.Point(543, 491)
        Me.RectangleShape116.Name = "RectangleShape1"
        Me.RectangleShape116.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape115
        '
        Me.RectangleShape115.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape115.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape115.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape115.Location = New System.Drawing.Point(543, 470)
        Me.RectangleShape115.Name = "RectangleShape1"
        Me.RectangleShape115.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape114
        '
        Me.RectangleShape114.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape114.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape114.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape114.Location = New System.Drawing.Point(543, 449)
        Me.RectangleShape114.Name = "RectangleShape1"
        Me.RectangleShape114.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape113
        '
        Me.RectangleShape113.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape113.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape113.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape113.Location = New System.Drawing.Point(543, 428)
        Me.RectangleShape113.Name = "RectangleShape1"
        Me.RectangleShape113.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape112
        '
        Me.RectangleShape112.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape112.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape112.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape112.Location = New System.Drawing.Point(543, 407)
        Me.RectangleShape112.Name = "RectangleShape1"
        Me.RectangleShape112.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape111
        '
        Me.RectangleShape111.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape111.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape111.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape111.Location = New System.Drawing.Point(543, 386)
        Me.RectangleShape111.Name = "RectangleShape1"
        Me.RectangleShape111.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape110
        '
        Me.RectangleShape110.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape110.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape110.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape110.Location = New System.Drawing.Point(543, 365)
        Me.RectangleShape110.Name = "RectangleShape1"
    End Sub

End Class
