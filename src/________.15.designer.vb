Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'RectangleShape199
        '
        Me.RectangleShape199.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape198
        '
        Me.RectangleShape198.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape198.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape198.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape198.Location = New System.Drawing.Point(798, 365)
        Me.RectangleShape198.Name = "RectangleShape1"
        Me.RectangleShape198.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape197
        '
        Me.RectangleShape197.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape197.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape197.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape197.Location = New System.Drawing.Point(798, 344)
        Me.RectangleShape197.Name = "RectangleShape1"
        Me.RectangleShape197.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape196
        '
        Me.RectangleShape196.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape196.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape196.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape196.Location = New System.Drawing.Point(798, 323)
        Me.RectangleShape196.Name = "RectangleShape1"
        Me.RectangleShape196.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape195
        '
        Me.RectangleShape195.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape195.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape195.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape195.Location = New System.Drawing.Point(798, 302)
        Me.RectangleShape195.Name = "RectangleShape1"
        Me.RectangleShape195.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape194
        '
        Me.RectangleShape194.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape194.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape194.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape194.Location = New System.Drawing.Point(798, 281)
        Me.RectangleShape194.Name = "RectangleShape1"
        Me.RectangleShape194.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape193
        '
        Me.RectangleShape193.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape193.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape193.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape193.Location = New System.Drawing.Point(798, 260)
        Me.RectangleShape193.Name = "RectangleShape1"
        Me.RectangleShape193.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape192
        '
        Me.RectangleShape192.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape192.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape192.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape192.Location = New System.Drawing.Point(798, 239)
        Me.RectangleShape192.Name = "RectangleShape1"
        Me.RectangleShape192.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape191
        '
        Me.RectangleShape191.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape191.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape191.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape191.Location = New System.Drawing.Point(798, 218)
        Me.RectangleShape191.Name = "RectangleShape1"
        Me.RectangleShape191.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape190
        '
        Me.RectangleShape190.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape190.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape190.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape190.Location = New System.Drawing.Point(798, 197)
        Me.RectangleShape190.Name = "RectangleShape1"
        Me.RectangleShape190.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape189
        '
        Me.RectangleShape189.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape189.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape189.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape189.Location = New System.Drawing.Point(798, 176)
        Me.RectangleShape189.Name = "RectangleShape1"
        Me.RectangleShape189.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape188
        '
        Me.RectangleShape188.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape188.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape188.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape188.Location = New System.Drawing.Point(798, 155)
        Me.RectangleShape188.Name = "RectangleShape1"
        Me.RectangleShape188.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape187
        '
        Me.RectangleShape187.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape187.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape187.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape187.Location = New System.Drawing.Point(798, 134)
        Me.RectangleShape187.Name = "RectangleShape1"
        Me.RectangleShape187.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape186
        '
        Me.RectangleShape186.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape186.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape186.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape186.Location = New System.Drawing.Point(798, 113)
        Me.RectangleShape186.Name = "RectangleShape1"
        Me.RectangleShape186.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape185
        '
        Me.RectangleShape185.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape185.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape185.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape185.Location = New System.Drawing.Point(798, 72)
        Me.RectangleShape185.Name = "RectangleShape1"
        Me.RectangleShape185.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape182
        '
        Me.RectangleShape182.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape182.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape182.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape182.Location = New System.Drawing.Point(716, 533)
        Me.RectangleShape182.Name = "RectangleShape1"
        Me.RectangleShape182.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape181
        '
        Me.RectangleShape181.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape181.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape181.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape181.Location = New System.Drawing.Point(716, 491)
        Me.RectangleShape181.Name = "RectangleShape1"
        Me.RectangleShape181.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape180
        '
        Me.RectangleShape180.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape180.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape180.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape180.Location = New System.Drawing.Point(716, 449)
        Me.RectangleShape180.Name = "RectangleShape1"
        Me.RectangleShape180.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape179
        '
        Me.RectangleShape179.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape179.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape179.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape179.Location = New System.Drawing.Point(716, 428)
        Me.RectangleShape179.Name = "RectangleShape1"
        Me.RectangleShape179.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape178
        '
        Me.RectangleShape178.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape178.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape178.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape178.Location = New System.Drawing.Point(716, 407)
        Me.RectangleShape178.Name = "RectangleShape1"
        Me.RectangleShape178.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape177
        '
        Me.RectangleShape177.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape177.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape177.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape177.Location = New System.Drawing.Point(716, 386)
        Me.RectangleShape177.Name = "RectangleShape1"
        Me.RectangleShape177.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape176
        '
        Me.RectangleShape176.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape176.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape176.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape176.Location = New System.Drawing.Point(716, 365)
        Me.RectangleShape176.Name = "RectangleShape1"
        Me.RectangleShape176.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape175
        '
        Me.RectangleShape175.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape175.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape175.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape175.Location = New System.Drawing.Point(716, 344)
        Me.RectangleShape175.Name = "RectangleShape1"
        Me.RectangleShape175.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape174
        '
        Me.RectangleShape174.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape174.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape174.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape174.Location = New System.Drawing.Point(716, 323)
        Me.RectangleShape174.Name = "RectangleShape1"
        Me.RectangleShape174.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape173
        '
        Me.RectangleShape173.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape173.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape173.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape173.Location = New System.Drawing.Point(716, 302)
        Me.RectangleShape173.Name = "RectangleShape1"
        Me.RectangleShape173.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape172
        '
        Me.RectangleShape172.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape172.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape172.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape172.Location = New System.Drawing.Point(716, 281)
        Me.RectangleShape172.Name = "RectangleShape1"
        Me.RectangleShape172.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape171
        '
        Me.RectangleShape171.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape171.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape171.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape171.Location = New System.Drawing.Point(716, 260)
        Me.RectangleShape171.Name = "RectangleShape1"
        Me.RectangleShape171.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape170
        '
        Me.RectangleShape170.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape170.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape170.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape170.Location = New System.Drawing.Point(716, 239)
        Me.RectangleShape170.Name = "RectangleShape1"
        Me.RectangleShape170.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape169
        '
        Me.RectangleShape169.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape169.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape169.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape169.Location = New System.Drawing.Point(716, 218)
        Me.RectangleShape169.Name = "RectangleShape1"
        Me.RectangleShape169.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape168
        '
        Me.RectangleShape168.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape168.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape168.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape168.Location = New System.Drawing.Point(716, 197)
        Me.RectangleShape168.Name = "RectangleShape1"
        Me.RectangleShape168.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape167
        '
        Me.RectangleShape167.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape167.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape167.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape167.Location = New System.Drawing.Point(716, 176)
        Me.RectangleShape167.Name = "RectangleShape1"
        Me.RectangleShape167.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape166
        '
        Me.RectangleShape166.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape166.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape166.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape166.Location = New System.Drawing.Point(716, 155)
        Me.RectangleShape166.Name = "RectangleShape1"
        Me.RectangleShape166.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape165
        '
        Me.RectangleShape165.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape165.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape165.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape165.Location = New System.Drawing.Point(716, 134)
        Me.RectangleShape165.Name = "RectangleShape1"
        Me.RectangleShape165.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape164
        '
        Me.RectangleShape164.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape164.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape164.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape164.Location = New System.Drawing.Point(716, 113)
        Me.RectangleShape164.Name = "RectangleShape1"
        Me.RectangleShape164.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape163
        '
        Me.RectangleShape163.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape163.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape163.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape163.Location = New System.Drawing.Point(716, 72)
        Me.RectangleShape163.Name = "RectangleShape1"
        Me.RectangleShape163.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape160
        '
        Me.RectangleShape160.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape160.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape160.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape160.Location = New System.Drawing.Point(634, 533)
        Me.RectangleShape160.Name = "RectangleShape1"
        Me.RectangleShape160.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape159
        '
        Me.RectangleShape159.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape159.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape159.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape159.Location = New System.Drawing.Point(634, 491)
        Me.RectangleShape159.Name = "RectangleShape1"
        Me.RectangleShape159.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape158
        '
        Me.RectangleShape158.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape158.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape158.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape158.Location = New System.Drawing.Point(634, 449)
        Me.RectangleShape158.Name = "RectangleShape1"
        Me.RectangleShape158.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape157
        '
        Me.RectangleShape157.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape157.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape157.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape157.Location = New System.Drawing.Point(634, 428)
        Me.RectangleShape157.Name = "RectangleShape1"
        Me.RectangleShape157.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape156
        '
        Me.RectangleShape156.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape156.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape156.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape156.Location = New System.Drawing.Point(634, 407)
        Me.RectangleShape156.Name = "RectangleShape1"
        Me.RectangleShape156.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape155
        '
        Me.RectangleShape155.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape155.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape155.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape155.Location = New System.Drawing.Point(634, 386)
        Me.RectangleShape155.Name = "RectangleShape1"
        Me.RectangleShape155.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape154
        '
        Me.RectangleShape154.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape154.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape154.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape154.Location = New System.Drawing.Point(634, 365)
        Me.RectangleShape154.Name = "RectangleShape1"
        Me.RectangleShape154.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape153
        '
        Me.RectangleShape153.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape153.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape153.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape153.Location = New System.Drawing.Point(634, 344)
        Me.RectangleShape153.Name = "RectangleShape1"
        Me.RectangleShape153.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape152
        '
        Me.RectangleShape152.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape152.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape152.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape152.Location = New System.Drawing.Point(634, 323)
        Me.RectangleShape152.Name = "RectangleShape1"
        Me.RectangleShape152.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape151
        '
        Me.RectangleShape151.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape151.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape151.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape151.Location = New System.Drawing.Point(634, 302)
        Me.RectangleShape151.Name = "RectangleShape1"
        Me.RectangleShape151.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape150
        '
        Me.RectangleShape150.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape150.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape150.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape150.Location = New System.Drawing.Point(634, 281)
        Me.RectangleShape150.Name = "RectangleShape1"
        Me.RectangleShape150.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape149
        '
        Me.RectangleShape149.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape149.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape149.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape149.Location = New System.Drawing.Point(634, 260)
        Me.RectangleShape149.Name = "RectangleShape1"
        Me.RectangleShape149.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape148
        '
        Me.RectangleShape148.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape148.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape148.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape148.Location = New System.Drawing.Point(634, 239)
        Me.RectangleShape148.Name = "RectangleShape1"
        Me.RectangleShape148.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape147
        '
        Me.RectangleShape147.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape147.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape147.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape147.Location = New System.Drawing.Point(634, 218)
        Me.RectangleShape147.Name = "RectangleShape1"
        Me.RectangleShape147.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape146
        '
        Me.RectangleShape146.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape146.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape146.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape146.Location = New System.Drawing.Point(634, 197)
        Me.RectangleShape146.Name = "RectangleShape1"
        Me.RectangleShape146.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape145
        '
        Me.RectangleShape145.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape145.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape145.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape145.Location = New System.Drawing.Point(634, 176)
        Me.RectangleShape145.Name = "RectangleShape1"
        Me.RectangleShape145.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape144
        '
        Me.RectangleShape144.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape144.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape144.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape144.Location = New System.Drawing.Point(634, 155)
        Me.RectangleShape144.Name = "RectangleShape1"
        Me.RectangleShape144.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape143
        '
        Me.RectangleShape143.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape143.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape143.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape143.Location = New System.Drawing.Point(634, 134)
        Me.RectangleShape143.Name = "RectangleShape1"
        Me.RectangleShape143.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape142
        '
        Me.RectangleShape142.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape142.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape142.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape142.Location = New System.Drawing.Point(634, 113)
        Me.RectangleShape142.Name = "RectangleShape1"
        Me.RectangleShape142.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape141
        '
        Me.RectangleShape141.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape141.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape141.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape141.Location = New System.Drawing.Point(634, 72)
        Me.RectangleShape141.Name = "RectangleShape1"
        Me.RectangleShape141.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape138
        '
        Me.RectangleShape138.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape138.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape138.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape138.Location = New System.Drawing.Point(552, 533)
        Me.RectangleShape138.Name = "RectangleShape1"
        Me.RectangleShape138.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape137
        '
        Me.RectangleShape137.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape137.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape137.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape137.Location = New System.Drawing.Point(552, 491)
        Me.RectangleShape137.Name = "RectangleShape1"
        Me.RectangleShape137.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape136
        '
        Me.RectangleShape136.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape136.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape136.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape136.Location = New System.Drawing.Point(552, 449)
        Me.RectangleShape136.Name = "RectangleShape1"
        Me.RectangleShape136.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape135
        '
        Me.RectangleShape135.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape135.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape135.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape135.Location = New System.Drawing.Point(552, 428)
        Me.RectangleShape135.Name = "RectangleShape1"
        Me.RectangleShape135.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape134
        '
        Me.RectangleShape134.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape134.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape134.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape134.Location = New System.Drawing.Point(552, 407)
        Me.RectangleShape134.Name = "RectangleShape1"
        Me.RectangleShape134.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape133
        '
        Me.RectangleShape133.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape133.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape133.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape133.Location = New System.Drawing.Point(552, 386)
        Me.RectangleShape133.Name = "RectangleShape1"
        Me.RectangleShape133.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape132
        '
        Me.RectangleShape132.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape132.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape132.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape132.Location = New System.Drawing.Point(552, 365)
        Me.RectangleShape132.Name = "RectangleShape1"
        Me.RectangleShape132.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape131
        '
        Me.RectangleShape131.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape131.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape131.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape131.Location = New System.Drawing.Point(552, 344)
        Me.RectangleShape131.Name = "RectangleShape1"
        Me.RectangleShape131.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape130
        '
        Me.RectangleShape130.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape130.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape130.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape130.Location = New System.Drawing.Point(552, 323)
        Me.RectangleShape130.Name = "RectangleShape1"
        Me.RectangleShape130.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape129
        '
        Me.RectangleShape129.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape129.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape129.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape129.Location = New System.Drawing.Point(552, 302)
        Me.RectangleShape129.Name = "RectangleShape1"
        Me.RectangleShape129.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape128
        '
        Me.RectangleShape128.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
