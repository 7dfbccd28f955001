Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'RectangleShape265
        '
        Me.RectangleShape265.Location = New System.Drawing.Point(629, 328)
        Me.RectangleShape265.Name = "RectangleShape2"
        Me.RectangleShape265.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape264
        '
        Me.RectangleShape264.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape264.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape264.Location = New System.Drawing.Point(629, 310)
        Me.RectangleShape264.Name = "RectangleShape2"
        Me.RectangleShape264.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape263
        '
        Me.RectangleShape263.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape263.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape263.Location = New System.Drawing.Point(629, 292)
        Me.RectangleShape263.Name = "RectangleShape2"
        Me.RectangleShape263.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape262
        '
        Me.RectangleShape262.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape262.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape262.Location = New System.Drawing.Point(629, 274)
        Me.RectangleShape262.Name = "RectangleShape2"
        Me.RectangleShape262.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape261
        '
        Me.RectangleShape261.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape261.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape261.Location = New System.Drawing.Point(629, 256)
        Me.RectangleShape261.Name = "RectangleShape2"
        Me.RectangleShape261.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape260
        '
        Me.RectangleShape260.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape260.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape260.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape260.Location = New System.Drawing.Point(629, 238)
        Me.RectangleShape260.Name = "RectangleShape2"
        Me.RectangleShape260.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape258
        '
        Me.RectangleShape258.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape258.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape258.Location = New System.Drawing.Point(629, 220)
        Me.RectangleShape258.Name = "RectangleShape2"
        Me.RectangleShape258.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape256
        '
        Me.RectangleShape256.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape256.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape256.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape256.Location = New System.Drawing.Point(629, 202)
        Me.RectangleShape256.Name = "RectangleShape2"
        Me.RectangleShape256.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape255
        '
        Me.RectangleShape255.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape255.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape255.Location = New System.Drawing.Point(629, 184)
        Me.RectangleShape255.Name = "RectangleShape2"
        Me.RectangleShape255.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape254
        '
        Me.RectangleShape254.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape254.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape254.Location = New System.Drawing.Point(629, 166)
        Me.RectangleShape254.Name = "RectangleShape2"
        Me.RectangleShape254.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape244
        '
        Me.RectangleShape244.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape244.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape244.Location = New System.Drawing.Point(629, 148)
        Me.RectangleShape244.Name = "RectangleShape2"
        Me.RectangleShape244.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape239
        '
        Me.RectangleShape239.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape239.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape239.Location = New System.Drawing.Point(629, 130)
        Me.RectangleShape239.Name = "RectangleShape2"
        Me.RectangleShape239.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape238
        '
        Me.RectangleShape238.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape238.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape238.Location = New System.Drawing.Point(629, 112)
        Me.RectangleShape238.Name = "RectangleShape2"
        Me.RectangleShape238.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape237
        '
        Me.RectangleShape237.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape237.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape237.Location = New System.Drawing.Point(629, 94)
        Me.RectangleShape237.Name = "RectangleShape2"
        Me.RectangleShape237.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape236
        '
        Me.RectangleShape236.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape236.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape236.Location = New System.Drawing.Point(629, 76)
        Me.RectangleShape236.Name = "RectangleShape2"
        Me.RectangleShape236.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape235
        '
        Me.RectangleShape235.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape235.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape235.Location = New System.Drawing.Point(629, 58)
        Me.RectangleShape235.Name = "RectangleShape2"
        Me.RectangleShape235.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape234
        '
        Me.RectangleShape234.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape234.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape234.Location = New System.Drawing.Point(629, 40)
        Me.RectangleShape234.Name = "RectangleShape2"
        Me.RectangleShape234.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape233
        '
        Me.RectangleShape233.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape233.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape233.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape233.Location = New System.Drawing.Point(629, 11)
        Me.RectangleShape233.Name = "RectangleShape1"
        Me.RectangleShape233.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape232
        '
        Me.RectangleShape232.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape232.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape232.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape232.Location = New System.Drawing.Point(549, 544)
        Me.RectangleShape232.Name = "RectangleShape2"
        Me.RectangleShape232.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape231
        '
        Me.RectangleShape231.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape231.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape231.Location = New System.Drawing.Point(549, 526)
        Me.RectangleShape231.Name = "RectangleShape2"
        Me.RectangleShape231.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape230
        '
        Me.RectangleShape230.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape230.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape230.Location = New System.Drawing.Point(549, 508)
        Me.RectangleShape230.Name = "RectangleShape2"
        Me.RectangleShape230.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape229
        '
        Me.RectangleShape229.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape229.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape229.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape229.Location = New System.Drawing.Point(549, 490)
        Me.RectangleShape229.Name = "RectangleShape2"
        Me.RectangleShape229.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape228
        '
        Me.RectangleShape228.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape228.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape228.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape228.Location = New System.Drawing.Point(549, 472)
        Me.RectangleShape228.Name = "RectangleShape2"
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
    End Sub

End Class
