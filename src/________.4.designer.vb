Partial Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RectangleShape228
        '
        Me.RectangleShape228.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape227
        '
        Me.RectangleShape227.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape227.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape227.Location = New System.Drawing.Point(549, 454)
        Me.RectangleShape227.Name = "RectangleShape2"
        Me.RectangleShape227.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape226
        '
        Me.RectangleShape226.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape226.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape226.Location = New System.Drawing.Point(549, 436)
        Me.RectangleShape226.Name = "RectangleShape2"
        Me.RectangleShape226.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape225
        '
        Me.RectangleShape225.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape225.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape225.Location = New System.Drawing.Point(549, 418)
        Me.RectangleShape225.Name = "RectangleShape2"
        Me.RectangleShape225.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape224
        '
        Me.RectangleShape224.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape224.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape224.Location = New System.Drawing.Point(549, 400)
        Me.RectangleShape224.Name = "RectangleShape2"
        Me.RectangleShape224.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape223
        '
        Me.RectangleShape223.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape223.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape223.Location = New System.Drawing.Point(549, 382)
        Me.RectangleShape223.Name = "RectangleShape2"
        Me.RectangleShape223.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape222
        '
        Me.RectangleShape222.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape222.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape222.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape222.Location = New System.Drawing.Point(549, 364)
        Me.RectangleShape222.Name = "RectangleShape2"
        Me.RectangleShape222.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape221
        '
        Me.RectangleShape221.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape221.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape221.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape221.Location = New System.Drawing.Point(549, 346)
        Me.RectangleShape221.Name = "RectangleShape2"
        Me.RectangleShape221.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape220
        '
        Me.RectangleShape220.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape220.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape220.Location = New System.Drawing.Point(549, 328)
        Me.RectangleShape220.Name = "RectangleShape2"
        Me.RectangleShape220.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape219
        '
        Me.RectangleShape219.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape219.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape219.Location = New System.Drawing.Point(549, 310)
        Me.RectangleShape219.Name = "RectangleShape2"
        Me.RectangleShape219.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape218
        '
        Me.RectangleShape218.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape218.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape218.Location = New System.Drawing.Point(549, 292)
        Me.RectangleShape218.Name = "RectangleShape2"
        Me.RectangleShape218.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape217
        '
        Me.RectangleShape217.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape217.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape217.Location = New System.Drawing.Point(549, 274)
        Me.RectangleShape217.Name = "RectangleShape2"
        Me.RectangleShape217.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape216
        '
        Me.RectangleShape216.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape216.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape216.Location = New System.Drawing.Point(549, 256)
        Me.RectangleShape216.Name = "RectangleShape2"
        Me.RectangleShape216.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape215
        '
        Me.RectangleShape215.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape215.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape215.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape215.Location = New System.Drawing.Point(549, 238)
        Me.RectangleShape215.Name = "RectangleShape2"
        Me.RectangleShape215.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape213
        '
        Me.RectangleShape213.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape213.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape213.Location = New System.Drawing.Point(549, 220)
        Me.RectangleShape213.Name = "RectangleShape2"
        Me.RectangleShape213.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape211
        '
        Me.RectangleShape211.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape211.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape211.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape211.Location = New System.Drawing.Point(549, 202)
        Me.RectangleShape211.Name = "RectangleShape2"
        Me.RectangleShape211.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape210
        '
        Me.RectangleShape210.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape210.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape210.Location = New System.Drawing.Point(549, 184)
        Me.RectangleShape210.Name = "RectangleShape2"
        Me.RectangleShape210.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape209
        '
        Me.RectangleShape209.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape209.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape209.Location = New System.Drawing.Point(549, 166)
        Me.RectangleShape209.Name = "RectangleShape2"
        Me.RectangleShape209.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape199
        '
        Me.RectangleShape199.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape199.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape199.Location = New System.Drawing.Point(549, 148)
        Me.RectangleShape199.Name = "RectangleShape2"
        Me.RectangleShape199.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape194
        '
        Me.RectangleShape194.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape194.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape194.Location = New System.Drawing.Point(549, 130)
        Me.RectangleShape194.Name = "RectangleShape2"
        Me.RectangleShape194.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape193
        '
        Me.RectangleShape193.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape193.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape193.Location = New System.Drawing.Point(549, 112)
        Me.RectangleShape193.Name = "RectangleShape2"
        Me.RectangleShape193.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape192
        '
        Me.RectangleShape192.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape192.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape192.Location = New System.Drawing.Point(549, 94)
        Me.RectangleShape192.Name = "RectangleShape2"
        Me.RectangleShape192.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape191
        '
        Me.RectangleShape191.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape191.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape191.Location = New System.Drawing.Point(549, 76)
        Me.RectangleShape191.Name = "RectangleShape2"
        Me.RectangleShape191.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape190
        '
        Me.RectangleShape190.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape190.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape190.Location = New System.Drawing.Point(549, 58)
        Me.RectangleShape190.Name = "RectangleShape2"
        Me.RectangleShape190.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape189
        '
        Me.RectangleShape189.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape189.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape189.Location = New System.Drawing.Point(549, 40)
        Me.RectangleShape189.Name = "RectangleShape2"
        Me.RectangleShape189.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape188
        '
        Me.RectangleShape188.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape188.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape188.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape188.Location = New System.Drawing.Point(549, 11)
        Me.RectangleShape188.Name = "RectangleShape1"
        Me.RectangleShape188.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape187
        '
        Me.RectangleShape187.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape187.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape187.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape187.Location = New System.Drawing.Point(469, 544)
        Me.RectangleShape187.Name = "RectangleShape2"
        Me.RectangleShape187.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape186
        '
        Me.RectangleShape186.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape186.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape186.Location = New System.Drawing.Point(469, 526)
        Me.RectangleShape186.Name = "RectangleShape2"
        Me.RectangleShape186.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape185
        '
        Me.RectangleShape185.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape185.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape185.Location = New System.Drawing.Point(469, 508)
        Me.RectangleShape185.Name = "RectangleShape2"
        Me.RectangleShape185.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape184
        '
        Me.RectangleShape184.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape184.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape184.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape184.Location = New System.Drawing.Point(469, 490)
        Me.RectangleShape184.Name = "RectangleShape2"
        Me.RectangleShape184.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape183
        '
        Me.RectangleShape183.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape183.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape183.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape183.Location = New System.Drawing.Point(469, 472)
        Me.RectangleShape183.Name = "RectangleShape2"
        Me.RectangleShape183.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape182
        '
        Me.RectangleShape182.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape182.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape182.Location = New System.Drawing.Point(469, 454)
        Me.RectangleShape182.Name = "RectangleShape2"
        Me.RectangleShape182.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape181
        '
        Me.RectangleShape181.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape181.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape181.Location = New System.Drawing.Point(469, 436)
        Me.RectangleShape181.Name = "RectangleShape2"
        Me.RectangleShape181.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape180
        '
        Me.RectangleShape180.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape180.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape180.Location = New System.Drawing.Point(469, 418)
        Me.RectangleShape180.Name = "RectangleShape2"
        Me.RectangleShape180.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape179
        '
        Me.RectangleShape179.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape179.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape179.Location = New System.Drawing.Point(469, 400)
        Me.RectangleShape179.Name = "RectangleShape2"
        Me.RectangleShape179.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape178
        '
        Me.RectangleShape178.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape178.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape178.Location = New System.Drawing.Point(469, 382)
        Me.RectangleShape178.Name = "RectangleShape2"
        Me.RectangleShape178.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape177
        '
        Me.RectangleShape177.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape177.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape177.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape177.Location = New System.Drawing.Point(469, 364)
        Me.RectangleShape177.Name = "RectangleShape2"
        Me.RectangleShape177.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape176
        '
        Me.RectangleShape176.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape176.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape176.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape176.Location = New System.Drawing.Point(469, 346)
        Me.RectangleShape176.Name = "RectangleShape2"
        Me.RectangleShape176.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape175
        '
        Me.RectangleShape175.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape175.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape175.Location = New System.Drawing.Point(469, 328)
        Me.RectangleShape175.Name = "RectangleShape2"
        Me.RectangleShape175.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape174
        '
        Me.RectangleShape174.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape174.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape174.Location = New System.Drawing.Point(469, 310)
        Me.RectangleShape174.Name = "RectangleShape2"
        Me.RectangleShape174.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape173
        '
        Me.RectangleShape173.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape173.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape173.Location = New System.Drawing.Point(469, 292)
        Me.RectangleShape173.Name = "RectangleShape2"
        Me.RectangleShape173.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape172
        '
        Me.RectangleShape172.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape172.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape172.Location = New System.Drawing.Point(469, 274)
        Me.RectangleShape172.Name = "RectangleShape2"
        Me.RectangleShape172.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape171
        '
        Me.RectangleShape171.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape171.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape171.Location = New System.Drawing.Point(469, 256)
        Me.RectangleShape171.Name = "RectangleShape2"
        Me.RectangleShape171.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape170
        '
        Me.RectangleShape170.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape170.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape170.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape170.Location = New System.Drawing.Point(469, 238)
        Me.RectangleShape170.Name = "RectangleShape2"
        Me.RectangleShape170.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape168
        '
        Me.RectangleShape168.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape168.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape168.Location = New System.Drawing.Point(469, 220)
        Me.RectangleShape168.Name = "RectangleShape2"
        Me.RectangleShape168.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape166
        '
        Me.RectangleShape166.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape166.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape166.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape166.Location = New System.Drawing.Point(469, 202)
        Me.RectangleShape166.Name = "RectangleShape2"
        Me.RectangleShape166.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape165
        '
        Me.RectangleShape165.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape165.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape165.Location = New System.Drawing.Point(469, 184)
        Me.RectangleShape165.Name = "RectangleShape2"
        Me.RectangleShape165.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape164
        '
        Me.RectangleShape164.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape164.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape164.Location = New System.Drawing.Point(469, 166)
        Me.RectangleShape164.Name = "RectangleShape2"
        Me.RectangleShape164.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape154
        '
        Me.RectangleShape154.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape154.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape154.Location = New System.Drawing.Point(469, 148)
        Me.RectangleShape154.Name = "RectangleShape2"
        Me.RectangleShape154.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape149
        '
        Me.RectangleShape149.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape149.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape149.Location = New System.Drawing.Point(469, 130)
        Me.RectangleShape149.Name = "RectangleShape2"
        Me.RectangleShape149.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape148
        '
        Me.RectangleShape148.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape148.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape148.Location = New System.Drawing.Point(469, 112)
        Me.RectangleShape148.Name = "RectangleShape2"
        Me.RectangleShape148.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape147
        '
        Me.RectangleShape147.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape147.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape147.Location = New System.Drawing.Point(469, 94)
        Me.RectangleShape147.Name = "RectangleShape2"
        Me.RectangleShape147.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape146
        '
        Me.RectangleShape146.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape146.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape146.Location = New System.Drawing.Point(469, 76)
        Me.RectangleShape146.Name = "RectangleShape2"
        Me.RectangleShape146.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape145
        '
        Me.RectangleShape145.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape145.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape145.Location = New System.Drawing.Point(469, 58)
        Me.RectangleShape145.Name = "RectangleShape2"
        Me.RectangleShape145.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape144
        '
        Me.RectangleShape144.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape144.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape144.Location = New System.Drawing.Point(469, 40)
        Me.RectangleShape144.Name = "RectangleShape2"
        Me.RectangleShape144.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape143
        '
        Me.RectangleShape143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape143.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape143.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape143.Location = New System.Drawing.Point(469, 11)
        Me.RectangleShape143.Name = "RectangleShape1"
        Me.RectangleShape143.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape142
        '
        Me.RectangleShape142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape142.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape142.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape142.Location = New System.Drawing.Point(389, 544)
        Me.RectangleShape142.Name = "RectangleShape2"
        Me.RectangleShape142.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape141
        '
        Me.RectangleShape141.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape141.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape141.Location = New System.Drawing.Point(389, 526)
        Me.RectangleShape141.Name = "RectangleShape2"
        Me.RectangleShape141.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape140
        '
        Me.RectangleShape140.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape140.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape140.Location = New System.Drawing.Point(389, 508)
        Me.RectangleShape140.Name = "RectangleShape2"
        Me.RectangleShape140.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape139
        '
        Me.RectangleShape139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape139.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape139.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape139.Location = New System.Drawing.Point(389, 490)
        Me.RectangleShape139.Name = "RectangleShape2"
        Me.RectangleShape139.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape138
        '
        Me.RectangleShape138.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape138.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape138.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape138.Location = New System.Drawing.Point(389, 472)
        Me.RectangleShape138.Name = "RectangleShape2"
        Me.RectangleShape138.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape137
        '
        Me.RectangleShape137.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape137.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape137.Location = New System.Drawing.Point(389, 454)
        Me.RectangleShape137.Name = "RectangleShape2"
        Me.RectangleShape137.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape136
        '
        Me.RectangleShape136.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape136.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape136.Location = New System.Drawing.Point(389, 436)
        Me.RectangleShape136.Name = "RectangleShape2"
        Me.RectangleShape136.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape135
        '
        Me.RectangleShape135.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape135.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape135.Location = New System.Drawing.Point(389, 418)
        Me.RectangleShape135.Name = "RectangleShape2"
        Me.RectangleShape135.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape134
        '
        Me.RectangleShape134.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape134.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape134.Location = New System.Drawing.Point(389, 400)
        Me.RectangleShape134.Name = "RectangleShape2"
        Me.RectangleShape134.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape133
        '
        Me.RectangleShape133.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape133.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape133.Location = New System.Drawing.Point(389, 382)
        Me.RectangleShape133.Name = "RectangleShape2"
        Me.RectangleShape133.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape132
        '
        Me.RectangleShape132.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape132.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape132.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape132.Location = New System.Drawing.Point(389, 364)
        Me.RectangleShape132.Name = "RectangleShape2"
        Me.RectangleShape132.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape131
        '
        Me.RectangleShape131.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape131.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape131.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape131.Location = New System.Drawing.Point(389, 346)
        Me.RectangleShape131.Name = "RectangleShape2"
        Me.RectangleShape131.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape130
        '
        Me.RectangleShape130.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape130.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape130.Location = New System.Drawing.Point(389, 328)
        Me.RectangleShape130.Name = "RectangleShape2"
        Me.RectangleShape130.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape129
        '
        Me.RectangleShape129.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape129.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape129.Location = New System.Drawing.Point(389, 310)
        Me.RectangleShape129.Name = "RectangleShape2"
        Me.RectangleShape129.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape128
        '
        Me.RectangleShape128.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape128.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape128.Location = New System.Drawing.Point(389, 292)
        Me.RectangleShape128.Name = "RectangleShape2"
        Me.RectangleShape128.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape127
        '
        Me.RectangleShape127.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape127.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape127.Location = New System.Drawing.Point(389, 274)
        Me.RectangleShape127.Name = "RectangleShape2"
        Me.RectangleShape127.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape126
        '
        Me.RectangleShape126.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape126.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
