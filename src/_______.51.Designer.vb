Partial Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'RectangleShape257
        '
        Me.RectangleShape257.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape257.Location = New System.Drawing.Point(1117, 218)
        Me.RectangleShape257.Name = "RectangleShape1"
        Me.RectangleShape257.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape256
        '
        Me.RectangleShape256.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape256.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape256.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape256.Location = New System.Drawing.Point(1117, 197)
        Me.RectangleShape256.Name = "RectangleShape1"
        Me.RectangleShape256.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape255
        '
        Me.RectangleShape255.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape255.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape255.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape255.Location = New System.Drawing.Point(1117, 176)
        Me.RectangleShape255.Name = "RectangleShape1"
        Me.RectangleShape255.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape254
        '
        Me.RectangleShape254.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape254.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape254.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape254.Location = New System.Drawing.Point(1117, 155)
        Me.RectangleShape254.Name = "RectangleShape1"
        Me.RectangleShape254.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape253
        '
        Me.RectangleShape253.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape253.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape253.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape253.Location = New System.Drawing.Point(1117, 134)
        Me.RectangleShape253.Name = "RectangleShape1"
        Me.RectangleShape253.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape252
        '
        Me.RectangleShape252.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape252.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape252.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape252.Location = New System.Drawing.Point(1117, 113)
        Me.RectangleShape252.Name = "RectangleShape1"
        Me.RectangleShape252.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape251
        '
        Me.RectangleShape251.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape251.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape251.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape251.Location = New System.Drawing.Point(1117, 92)
        Me.RectangleShape251.Name = "RectangleShape1"
        Me.RectangleShape251.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape250
        '
        Me.RectangleShape250.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape250.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape250.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape250.Location = New System.Drawing.Point(1117, 71)
        Me.RectangleShape250.Name = "RectangleShape1"
        Me.RectangleShape250.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape237
        '
        Me.RectangleShape237.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape237.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape237.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape237.Location = New System.Drawing.Point(1035, 260)
        Me.RectangleShape237.Name = "RectangleShape1"
        Me.RectangleShape237.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape236
        '
        Me.RectangleShape236.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape236.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape236.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape236.Location = New System.Drawing.Point(1035, 239)
        Me.RectangleShape236.Name = "RectangleShape1"
        Me.RectangleShape236.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape235
        '
        Me.RectangleShape235.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape235.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape235.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape235.Location = New System.Drawing.Point(1035, 218)
        Me.RectangleShape235.Name = "RectangleShape1"
        Me.RectangleShape235.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape234
        '
        Me.RectangleShape234.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape234.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape234.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape234.Location = New System.Drawing.Point(1035, 197)
        Me.RectangleShape234.Name = "RectangleShape1"
        Me.RectangleShape234.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape233
        '
        Me.RectangleShape233.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape233.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape233.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape233.Location = New System.Drawing.Point(1035, 176)
        Me.RectangleShape233.Name = "RectangleShape1"
        Me.RectangleShape233.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape232
        '
        Me.RectangleShape232.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape232.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape232.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape232.Location = New System.Drawing.Point(1035, 155)
        Me.RectangleShape232.Name = "RectangleShape1"
        Me.RectangleShape232.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape231
        '
        Me.RectangleShape231.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape231.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape231.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape231.Location = New System.Drawing.Point(1035, 134)
        Me.RectangleShape231.Name = "RectangleShape1"
        Me.RectangleShape231.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape230
        '
        Me.RectangleShape230.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape230.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape230.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape230.Location = New System.Drawing.Point(1035, 113)
        Me.RectangleShape230.Name = "RectangleShape1"
        Me.RectangleShape230.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape229
        '
        Me.RectangleShape229.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape229.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape229.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape229.Location = New System.Drawing.Point(1035, 92)
        Me.RectangleShape229.Name = "RectangleShape1"
        Me.RectangleShape229.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape228
        '
        Me.RectangleShape228.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape228.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape228.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape228.Location = New System.Drawing.Point(1035, 71)
        Me.RectangleShape228.Name = "RectangleShape1"
        Me.RectangleShape228.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape215
        '
        Me.RectangleShape215.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape215.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape215.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape215.Location = New System.Drawing.Point(953, 260)
        Me.RectangleShape215.Name = "RectangleShape1"
        Me.RectangleShape215.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape214
        '
        Me.RectangleShape214.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape214.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape214.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape214.Location = New System.Drawing.Point(953, 239)
        Me.RectangleShape214.Name = "RectangleShape1"
        Me.RectangleShape214.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape213
        '
        Me.RectangleShape213.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape213.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape213.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape213.Location = New System.Drawing.Point(953, 218)
        Me.RectangleShape213.Name = "RectangleShape1"
        Me.RectangleShape213.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape212
        '
        Me.RectangleShape212.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape212.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape212.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape212.Location = New System.Drawing.Point(953, 197)
        Me.RectangleShape212.Name = "RectangleShape1"
        Me.RectangleShape212.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape211
        '
        Me.RectangleShape211.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape211.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape211.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape211.Location = New System.Drawing.Point(953, 176)
        Me.RectangleShape211.Name = "RectangleShape1"
        Me.RectangleShape211.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape210
        '
        Me.RectangleShape210.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape210.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape210.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape210.Location = New System.Drawing.Point(953, 155)
        Me.RectangleShape210.Name = "RectangleShape1"
        Me.RectangleShape210.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape209
        '
        Me.RectangleShape209.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape209.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape209.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape209.Location = New System.Drawing.Point(953, 134)
        Me.RectangleShape209.Name = "RectangleShape1"
        Me.RectangleShape209.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape208
        '
        Me.RectangleShape208.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape208.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape208.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape208.Location = New System.Drawing.Point(953, 113)
        Me.RectangleShape208.Name = "RectangleShape1"
        Me.RectangleShape208.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape207
        '
        Me.RectangleShape207.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape207.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape207.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape207.Location = New System.Drawing.Point(953, 92)
        Me.RectangleShape207.Name = "RectangleShape1"
        Me.RectangleShape207.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape206
        '
        Me.RectangleShape206.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape206.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape206.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape206.Location = New System.Drawing.Point(953, 71)
        Me.RectangleShape206.Name = "RectangleShape1"
        Me.RectangleShape206.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape193
        '
        Me.RectangleShape193.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape193.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape193.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape193.Location = New System.Drawing.Point(871, 260)
        Me.RectangleShape193.Name = "RectangleShape1"
        Me.RectangleShape193.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape192
        '
        Me.RectangleShape192.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape192.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape192.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape192.Location = New System.Drawing.Point(871, 239)
        Me.RectangleShape192.Name = "RectangleShape1"
        Me.RectangleShape192.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape191
        '
        Me.RectangleShape191.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape191.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape191.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape191.Location = New System.Drawing.Point(871, 218)
        Me.RectangleShape191.Name = "RectangleShape1"
        Me.RectangleShape191.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape190
        '
        Me.RectangleShape190.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape190.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape190.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape190.Location = New System.Drawing.Point(871, 197)
        Me.RectangleShape190.Name = "RectangleShape1"
        Me.RectangleShape190.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape189
        '
        Me.RectangleShape189.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape189.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape189.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape189.Location = New System.Drawing.Point(871, 176)
        Me.RectangleShape189.Name = "RectangleShape1"
        Me.RectangleShape189.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape188
        '
        Me.RectangleShape188.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape188.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape188.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape188.Location = New System.Drawing.Point(871, 155)
        Me.RectangleShape188.Name = "RectangleShape1"
        Me.RectangleShape188.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape187
        '
        Me.RectangleShape187.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape187.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape187.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape187.Location = New System.Drawing.Point(871, 134)
        Me.RectangleShape187.Name = "RectangleShape1"
        Me.RectangleShape187.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape186
        '
        Me.RectangleShape186.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape186.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape186.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape186.Location = New System.Drawing.Point(871, 113)
        Me.RectangleShape186.Name = "RectangleShape1"
        Me.RectangleShape186.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape185
        '
        Me.RectangleShape185.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape185.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape185.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape185.Location = New System.Drawing.Point(871, 92)
        Me.RectangleShape185.Name = "RectangleShape1"
        Me.RectangleShape185.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape184
        '
        Me.RectangleShape184.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape184.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape184.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape184.Location = New System.Drawing.Point(871, 71)
        Me.RectangleShape184.Name = "RectangleShape1"
        Me.RectangleShape184.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape171
        '
        Me.RectangleShape171.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape171.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape171.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape171.Location = New System.Drawing.Point(789, 260)
        Me.RectangleShape171.Name = "RectangleShape1"
        Me.RectangleShape171.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape170
        '
        Me.RectangleShape170.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape170.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape170.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape170.Location = New System.Drawing.Point(789, 239)
        Me.RectangleShape170.Name = "RectangleShape1"
        Me.RectangleShape170.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape169
        '
        Me.RectangleShape169.BackColor = System.Drawing.SystemColors.Info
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
        Me.RectangleShape167.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape167.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape167.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape167.Location = New System.Drawing.Point(789, 176)
        Me.RectangleShape167.Name = "RectangleShape1"
        Me.RectangleShape167.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape166
        '
        Me.RectangleShape166.BackColor = System.Drawing.SystemColors.Info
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
        Me.RectangleShape164.BackColor = System.Drawing.SystemColors.Control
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
        'RectangleShape149
        '
        Me.RectangleShape149.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape149.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape149.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape149.Location = New System.Drawing.Point(707, 260)
        Me.RectangleShape149.Name = "RectangleShape1"
        Me.RectangleShape149.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape148
        '
        Me.RectangleShape148.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape148.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape148.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape148.Location = New System.Drawing.Point(707, 239)
        Me.RectangleShape148.Name = "RectangleShape1"
        Me.RectangleShape148.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape147
        '
        Me.RectangleShape147.BackColor = System.Drawing.SystemColors.Info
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
        Me.RectangleShape145.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape145.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape145.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape145.Location = New System.Drawing.Point(707, 176)
        Me.RectangleShape145.Name = "RectangleShape1"
        Me.RectangleShape145.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape144
        '
        Me.RectangleShape144.BackColor = System.Drawing.SystemColors.Info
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
        Me.RectangleShape142.BackColor = System.Drawing.SystemColors.Control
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
        'RectangleShape127
        '
        Me.RectangleShape127.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape127.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape127.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape127.Location = New System.Drawing.Point(625, 260)
        Me.RectangleShape127.Name = "RectangleShape1"
        Me.RectangleShape127.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape126
        '
        Me.RectangleShape126.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape126.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape126.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape126.Location = New System.Drawing.Point(625, 239)
        Me.RectangleShape126.Name = "RectangleShape1"
        Me.RectangleShape126.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape125
        '
        Me.RectangleShape125.BackColor = System.Drawing.SystemColors.Info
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
        Me.RectangleShape123.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape123.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape123.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape123.Location = New System.Drawing.Point(625, 176)
    End Sub

End Class
