Partial Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '
        'RectangleShape244
        '
        Me.RectangleShape244.Location = New System.Drawing.Point(1035, 407)
        Me.RectangleShape244.Name = "RectangleShape1"
        Me.RectangleShape244.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape243
        '
        Me.RectangleShape243.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape243.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape243.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape243.Location = New System.Drawing.Point(1035, 386)
        Me.RectangleShape243.Name = "RectangleShape1"
        Me.RectangleShape243.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape242
        '
        Me.RectangleShape242.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape242.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape242.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape242.Location = New System.Drawing.Point(1035, 365)
        Me.RectangleShape242.Name = "RectangleShape1"
        Me.RectangleShape242.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape241
        '
        Me.RectangleShape241.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape241.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape241.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape241.Location = New System.Drawing.Point(1035, 344)
        Me.RectangleShape241.Name = "RectangleShape1"
        Me.RectangleShape241.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape240
        '
        Me.RectangleShape240.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape240.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape240.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape240.Location = New System.Drawing.Point(1035, 323)
        Me.RectangleShape240.Name = "RectangleShape1"
        Me.RectangleShape240.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape239
        '
        Me.RectangleShape239.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape239.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape239.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape239.Location = New System.Drawing.Point(1035, 302)
        Me.RectangleShape239.Name = "RectangleShape1"
        Me.RectangleShape239.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape238
        '
        Me.RectangleShape238.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape238.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape238.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape238.Location = New System.Drawing.Point(1035, 281)
        Me.RectangleShape238.Name = "RectangleShape1"
        Me.RectangleShape238.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape237
        '
        Me.RectangleShape237.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape237.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape237.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape237.Location = New System.Drawing.Point(1035, 260)
        Me.RectangleShape237.Name = "RectangleShape1"
        Me.RectangleShape237.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape236
        '
        Me.RectangleShape236.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape236.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape236.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape236.Location = New System.Drawing.Point(1035, 239)
        Me.RectangleShape236.Name = "RectangleShape1"
        Me.RectangleShape236.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape235
        '
        Me.RectangleShape235.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape233.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape233.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape233.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape233.Location = New System.Drawing.Point(1035, 176)
        Me.RectangleShape233.Name = "RectangleShape1"
        Me.RectangleShape233.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape232
        '
        Me.RectangleShape232.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape230.BackColor = System.Drawing.SystemColors.Info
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
        'RectangleShape226
        '
        Me.RectangleShape226.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape226.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape226.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape226.Location = New System.Drawing.Point(953, 491)
        Me.RectangleShape226.Name = "RectangleShape1"
        Me.RectangleShape226.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape225
        '
        Me.RectangleShape225.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape225.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape225.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape225.Location = New System.Drawing.Point(953, 470)
        Me.RectangleShape225.Name = "RectangleShape1"
        Me.RectangleShape225.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape224
        '
        Me.RectangleShape224.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape224.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape224.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape224.Location = New System.Drawing.Point(953, 449)
        Me.RectangleShape224.Name = "RectangleShape1"
        Me.RectangleShape224.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape223
        '
        Me.RectangleShape223.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape223.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape223.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape223.Location = New System.Drawing.Point(953, 428)
        Me.RectangleShape223.Name = "RectangleShape1"
        Me.RectangleShape223.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape222
        '
        Me.RectangleShape222.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape222.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape222.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape222.Location = New System.Drawing.Point(953, 407)
        Me.RectangleShape222.Name = "RectangleShape1"
        Me.RectangleShape222.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape221
        '
        Me.RectangleShape221.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape221.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape221.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape221.Location = New System.Drawing.Point(953, 386)
        Me.RectangleShape221.Name = "RectangleShape1"
        Me.RectangleShape221.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape220
        '
        Me.RectangleShape220.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape220.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape220.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape220.Location = New System.Drawing.Point(953, 365)
        Me.RectangleShape220.Name = "RectangleShape1"
        Me.RectangleShape220.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape219
        '
        Me.RectangleShape219.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape219.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape219.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape219.Location = New System.Drawing.Point(953, 344)
        Me.RectangleShape219.Name = "RectangleShape1"
        Me.RectangleShape219.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape218
        '
        Me.RectangleShape218.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape218.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape218.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape218.Location = New System.Drawing.Point(953, 323)
        Me.RectangleShape218.Name = "RectangleShape1"
        Me.RectangleShape218.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape217
        '
        Me.RectangleShape217.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape217.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape217.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape217.Location = New System.Drawing.Point(953, 302)
        Me.RectangleShape217.Name = "RectangleShape1"
        Me.RectangleShape217.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape216
        '
        Me.RectangleShape216.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape216.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape216.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape216.Location = New System.Drawing.Point(953, 281)
        Me.RectangleShape216.Name = "RectangleShape1"
        Me.RectangleShape216.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape215
        '
        Me.RectangleShape215.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape215.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape215.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape215.Location = New System.Drawing.Point(953, 260)
        Me.RectangleShape215.Name = "RectangleShape1"
        Me.RectangleShape215.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape214
        '
        Me.RectangleShape214.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape214.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape214.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape214.Location = New System.Drawing.Point(953, 239)
        Me.RectangleShape214.Name = "RectangleShape1"
        Me.RectangleShape214.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape213
        '
        Me.RectangleShape213.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape211.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape211.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape211.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape211.Location = New System.Drawing.Point(953, 176)
        Me.RectangleShape211.Name = "RectangleShape1"
        Me.RectangleShape211.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape210
        '
        Me.RectangleShape210.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape208.BackColor = System.Drawing.SystemColors.Info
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
        'RectangleShape204
        '
        Me.RectangleShape204.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape204.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape204.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape204.Location = New System.Drawing.Point(871, 491)
        Me.RectangleShape204.Name = "RectangleShape1"
        Me.RectangleShape204.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape203
        '
        Me.RectangleShape203.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape203.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape203.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape203.Location = New System.Drawing.Point(871, 470)
        Me.RectangleShape203.Name = "RectangleShape1"
        Me.RectangleShape203.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape202
        '
        Me.RectangleShape202.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape202.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape202.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape202.Location = New System.Drawing.Point(871, 449)
        Me.RectangleShape202.Name = "RectangleShape1"
        Me.RectangleShape202.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape201
        '
        Me.RectangleShape201.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape201.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape201.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape201.Location = New System.Drawing.Point(871, 428)
        Me.RectangleShape201.Name = "RectangleShape1"
        Me.RectangleShape201.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape200
        '
        Me.RectangleShape200.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape200.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape200.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape200.Location = New System.Drawing.Point(871, 407)
        Me.RectangleShape200.Name = "RectangleShape1"
        Me.RectangleShape200.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape199
        '
        Me.RectangleShape199.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape199.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape199.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape199.Location = New System.Drawing.Point(871, 386)
        Me.RectangleShape199.Name = "RectangleShape1"
        Me.RectangleShape199.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape198
        '
        Me.RectangleShape198.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape198.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape198.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape198.Location = New System.Drawing.Point(871, 365)
        Me.RectangleShape198.Name = "RectangleShape1"
        Me.RectangleShape198.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape197
        '
        Me.RectangleShape197.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape197.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape197.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape197.Location = New System.Drawing.Point(871, 344)
        Me.RectangleShape197.Name = "RectangleShape1"
        Me.RectangleShape197.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape196
        '
        Me.RectangleShape196.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape196.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape196.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape196.Location = New System.Drawing.Point(871, 323)
        Me.RectangleShape196.Name = "RectangleShape1"
        Me.RectangleShape196.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape195
        '
        Me.RectangleShape195.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape195.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape195.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape195.Location = New System.Drawing.Point(871, 302)
        Me.RectangleShape195.Name = "RectangleShape1"
        Me.RectangleShape195.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape194
        '
        Me.RectangleShape194.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape194.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape194.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape194.Location = New System.Drawing.Point(871, 281)
        Me.RectangleShape194.Name = "RectangleShape1"
        Me.RectangleShape194.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape193
        '
        Me.RectangleShape193.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape193.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape193.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape193.Location = New System.Drawing.Point(871, 260)
        Me.RectangleShape193.Name = "RectangleShape1"
        Me.RectangleShape193.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape192
        '
        Me.RectangleShape192.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape192.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape192.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape192.Location = New System.Drawing.Point(871, 239)
        Me.RectangleShape192.Name = "RectangleShape1"
        Me.RectangleShape192.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape191
        '
        Me.RectangleShape191.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape189.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape189.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape189.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape189.Location = New System.Drawing.Point(871, 176)
        Me.RectangleShape189.Name = "RectangleShape1"
        Me.RectangleShape189.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape188
        '
        Me.RectangleShape188.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape186.BackColor = System.Drawing.SystemColors.Info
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
        'RectangleShape182
        '
        Me.RectangleShape182.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape182.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape182.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape182.Location = New System.Drawing.Point(789, 491)
        Me.RectangleShape182.Name = "RectangleShape1"
        Me.RectangleShape182.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape181
        '
        Me.RectangleShape181.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape181.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape181.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape181.Location = New System.Drawing.Point(789, 470)
        Me.RectangleShape181.Name = "RectangleShape1"
        Me.RectangleShape181.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape180
        '
        Me.RectangleShape180.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape180.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape180.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape180.Location = New System.Drawing.Point(789, 449)
        Me.RectangleShape180.Name = "RectangleShape1"
        Me.RectangleShape180.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape179
        '
        Me.RectangleShape179.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape179.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape179.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape179.Location = New System.Drawing.Point(789, 428)
        Me.RectangleShape179.Name = "RectangleShape1"
        Me.RectangleShape179.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape178
        '
        Me.RectangleShape178.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape178.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape178.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape178.Location = New System.Drawing.Point(789, 407)
        Me.RectangleShape178.Name = "RectangleShape1"
        Me.RectangleShape178.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape177
        '
        Me.RectangleShape177.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape177.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape177.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape177.Location = New System.Drawing.Point(789, 386)
        Me.RectangleShape177.Name = "RectangleShape1"

    End Sub
End Class
