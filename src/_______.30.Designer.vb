Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.RectangleShape559.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape559.Location = New System.Drawing.Point(1208, 476)
        Me.RectangleShape559.Name = "RectangleShape1"
        Me.RectangleShape559.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape558.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape558.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape558.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape558.Location = New System.Drawing.Point(1208, 455)
        Me.RectangleShape558.Name = "RectangleShape1"
        Me.RectangleShape558.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape557.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape557.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape557.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape557.Location = New System.Drawing.Point(1208, 428)
        Me.RectangleShape557.Name = "RectangleShape1"
        Me.RectangleShape557.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape556.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape556.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape556.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape556.Location = New System.Drawing.Point(1208, 407)
        Me.RectangleShape556.Name = "RectangleShape1"
        Me.RectangleShape556.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape555.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape555.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape555.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape555.Location = New System.Drawing.Point(1208, 386)
        Me.RectangleShape555.Name = "RectangleShape1"
        Me.RectangleShape555.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape554.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape554.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape554.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape554.Location = New System.Drawing.Point(1208, 365)
        Me.RectangleShape554.Name = "RectangleShape1"
        Me.RectangleShape554.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape553.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape553.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape553.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape553.Location = New System.Drawing.Point(1208, 344)
        Me.RectangleShape553.Name = "RectangleShape1"
        Me.RectangleShape553.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape552.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape552.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape552.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape552.Location = New System.Drawing.Point(1208, 323)
        Me.RectangleShape552.Name = "RectangleShape1"
        Me.RectangleShape552.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape551.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape551.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape551.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape551.Location = New System.Drawing.Point(1208, 302)
        Me.RectangleShape551.Name = "RectangleShape1"
        Me.RectangleShape551.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape550.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape550.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape550.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape550.Location = New System.Drawing.Point(1208, 281)
        Me.RectangleShape550.Name = "RectangleShape1"
        Me.RectangleShape550.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape549.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape549.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape549.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape549.Location = New System.Drawing.Point(1208, 260)
        Me.RectangleShape549.Name = "RectangleShape1"
        Me.RectangleShape549.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape548.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape548.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape548.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape548.Location = New System.Drawing.Point(1208, 239)
        Me.RectangleShape548.Name = "RectangleShape1"
        Me.RectangleShape548.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape547.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape547.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape547.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape547.Location = New System.Drawing.Point(1208, 218)
        Me.RectangleShape547.Name = "RectangleShape1"
        Me.RectangleShape547.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape546.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape546.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape546.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape546.Location = New System.Drawing.Point(1208, 197)
        Me.RectangleShape546.Name = "RectangleShape1"
        Me.RectangleShape546.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape545.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape545.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape545.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape545.Location = New System.Drawing.Point(1208, 176)
        Me.RectangleShape545.Name = "RectangleShape1"
        Me.RectangleShape545.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape544.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape544.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape544.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape544.Location = New System.Drawing.Point(1208, 155)
        Me.RectangleShape544.Name = "RectangleShape1"
        Me.RectangleShape544.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape543.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape543.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape543.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape543.Location = New System.Drawing.Point(1208, 134)
        Me.RectangleShape543.Name = "RectangleShape1"
        Me.RectangleShape543.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape542.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape542.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape542.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape542.Location = New System.Drawing.Point(1158, 497)
        Me.RectangleShape542.Name = "RectangleShape1"
        Me.RectangleShape542.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape541.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape541.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape541.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape541.Location = New System.Drawing.Point(1158, 476)
        Me.RectangleShape541.Name = "RectangleShape1"
        Me.RectangleShape541.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape540.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape540.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape540.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape540.Location = New System.Drawing.Point(1158, 455)
        Me.RectangleShape540.Name = "RectangleShape1"
        Me.RectangleShape540.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape539.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape539.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape539.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape539.Location = New System.Drawing.Point(1158, 428)
        Me.RectangleShape539.Name = "RectangleShape1"
        Me.RectangleShape539.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape538.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape538.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape538.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape538.Location = New System.Drawing.Point(1158, 407)
        Me.RectangleShape538.Name = "RectangleShape1"
        Me.RectangleShape538.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape537.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape537.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape537.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape537.Location = New System.Drawing.Point(1158, 386)
        Me.RectangleShape537.Name = "RectangleShape1"
        Me.RectangleShape537.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape536.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape536.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape536.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape536.Location = New System.Drawing.Point(1158, 365)
        Me.RectangleShape536.Name = "RectangleShape1"
        Me.RectangleShape536.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape535.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape535.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape535.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape535.Location = New System.Drawing.Point(1158, 344)
        Me.RectangleShape535.Name = "RectangleShape1"
        Me.RectangleShape535.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape534.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape534.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape534.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape534.Location = New System.Drawing.Point(1158, 323)
        Me.RectangleShape534.Name = "RectangleShape1"
        Me.RectangleShape534.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape533.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape533.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape533.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape533.Location = New System.Drawing.Point(1158, 302)
        Me.RectangleShape533.Name = "RectangleShape1"
        Me.RectangleShape533.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape532.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape532.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape532.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape532.Location = New System.Drawing.Point(1158, 281)
        Me.RectangleShape532.Name = "RectangleShape1"
        Me.RectangleShape532.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape531.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape531.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape531.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape531.Location = New System.Drawing.Point(1158, 260)
        Me.RectangleShape531.Name = "RectangleShape1"
        Me.RectangleShape531.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape530.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape530.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape530.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape530.Location = New System.Drawing.Point(1158, 239)
        Me.RectangleShape530.Name = "RectangleShape1"
        Me.RectangleShape530.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape529.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape529.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape529.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape529.Location = New System.Drawing.Point(1158, 218)
        Me.RectangleShape529.Name = "RectangleShape1"
        Me.RectangleShape529.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape528.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape528.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape528.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape528.Location = New System.Drawing.Point(1158, 197)
        Me.RectangleShape528.Name = "RectangleShape1"
        Me.RectangleShape528.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape527.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape527.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape527.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape527.Location = New System.Drawing.Point(1158, 176)
        Me.RectangleShape527.Name = "RectangleShape1"
        Me.RectangleShape527.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape526.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape526.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape526.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape526.Location = New System.Drawing.Point(1158, 155)
        Me.RectangleShape526.Name = "RectangleShape1"
        Me.RectangleShape526.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape525.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape525.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape525.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape525.Location = New System.Drawing.Point(1158, 134)
        Me.RectangleShape525.Name = "RectangleShape1"
        Me.RectangleShape525.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape524.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape524.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape524.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape524.Location = New System.Drawing.Point(1108, 497)
        Me.RectangleShape524.Name = "RectangleShape1"
        Me.RectangleShape524.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape523.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape523.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape523.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape523.Location = New System.Drawing.Point(1108, 476)
        Me.RectangleShape523.Name = "RectangleShape1"
        Me.RectangleShape523.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape522.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape522.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape522.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape522.Location = New System.Drawing.Point(1108, 455)
        Me.RectangleShape522.Name = "RectangleShape1"
        Me.RectangleShape522.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape521.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape521.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape521.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape521.Location = New System.Drawing.Point(1108, 428)
        Me.RectangleShape521.Name = "RectangleShape1"
        Me.RectangleShape521.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape520.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape520.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape520.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape520.Location = New System.Drawing.Point(1108, 407)
        Me.RectangleShape520.Name = "RectangleShape1"
        Me.RectangleShape520.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape519.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape519.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape519.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape519.Location = New System.Drawing.Point(1108, 386)
        Me.RectangleShape519.Name = "RectangleShape1"
        Me.RectangleShape519.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape518.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape518.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape518.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape518.Location = New System.Drawing.Point(1108, 365)
        Me.RectangleShape518.Name = "RectangleShape1"
        Me.RectangleShape518.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape517.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape517.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape517.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape517.Location = New System.Drawing.Point(1108, 344)
        Me.RectangleShape517.Name = "RectangleShape1"
        Me.RectangleShape517.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape516.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape516.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape516.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape516.Location = New System.Drawing.Point(1108, 323)
        Me.RectangleShape516.Name = "RectangleShape1"
        Me.RectangleShape516.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape515.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape515.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape515.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape515.Location = New System.Drawing.Point(1108, 302)
        Me.RectangleShape515.Name = "RectangleShape1"
        Me.RectangleShape515.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape514.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape514.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape514.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape514.Location = New System.Drawing.Point(1108, 281)
        Me.RectangleShape514.Name = "RectangleShape1"
        Me.RectangleShape514.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape513.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape513.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape513.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape513.Location = New System.Drawing.Point(1108, 260)
        Me.RectangleShape513.Name = "RectangleShape1"
        Me.RectangleShape513.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape512.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape512.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape512.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape512.Location = New System.Drawing.Point(1108, 239)
        Me.RectangleShape512.Name = "RectangleShape1"
        Me.RectangleShape512.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape511.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape511.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape511.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape511.Location = New System.Drawing.Point(1108, 218)
        Me.RectangleShape511.Name = "RectangleShape1"
        Me.RectangleShape511.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape510.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape510.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape510.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape510.Location = New System.Drawing.Point(1108, 197)
        Me.RectangleShape510.Name = "RectangleShape1"
        Me.RectangleShape510.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape509.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape509.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape509.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape509.Location = New System.Drawing.Point(1108, 176)
        Me.RectangleShape509.Name = "RectangleShape1"
        Me.RectangleShape509.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape508.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape508.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape508.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape508.Location = New System.Drawing.Point(1108, 155)
        Me.RectangleShape508.Name = "RectangleShape1"
        Me.RectangleShape508.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape507.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape507.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape507.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape507.Location = New System.Drawing.Point(1108, 134)
        Me.RectangleShape507.Name = "RectangleShape1"
        Me.RectangleShape507.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape506.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape506.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape506.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape506.Location = New System.Drawing.Point(1108, 92)
        Me.RectangleShape506.Name = "RectangleShape1"
        Me.RectangleShape506.Size = New System.Drawing.Size(150, 42)
        Me.RectangleShape505.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape505.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape505.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape505.Location = New System.Drawing.Point(1108, 71)
        Me.RectangleShape505.Name = "RectangleShape1"
        Me.RectangleShape505.Size = New System.Drawing.Size(150, 21)
        Me.RectangleShape504.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape504.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape504.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape504.Location = New System.Drawing.Point(1058, 581)
        Me.RectangleShape504.Name = "RectangleShape1"
        Me.RectangleShape504.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape503.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape503.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape503.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape503.Location = New System.Drawing.Point(1008, 581)
        Me.RectangleShape503.Name = "RectangleShape1"
        Me.RectangleShape503.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape502.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape502.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape502.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape502.Location = New System.Drawing.Point(958, 581)
        Me.RectangleShape502.Name = "RectangleShape1"
        Me.RectangleShape502.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape501.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape501.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape501.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape501.Location = New System.Drawing.Point(1058, 560)
        Me.RectangleShape501.Name = "RectangleShape1"
        Me.RectangleShape501.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape500.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape500.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape500.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape500.Location = New System.Drawing.Point(1058, 539)
        Me.RectangleShape500.Name = "RectangleShape1"
        Me.RectangleShape500.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape499.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape499.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape499.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape499.Location = New System.Drawing.Point(1058, 518)
        Me.RectangleShape499.Name = "RectangleShape1"
        Me.RectangleShape499.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape498.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape498.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape498.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape498.Location = New System.Drawing.Point(1008, 560)
        Me.RectangleShape498.Name = "RectangleShape1"
        Me.RectangleShape498.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape497.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape497.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape497.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape497.Location = New System.Drawing.Point(1008, 539)
        Me.RectangleShape497.Name = "RectangleShape1"
        Me.RectangleShape497.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape496.BackColor = System.Drawing.SystemColors.Control
    End Sub

    Friend WithEvents RectangleShape559 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape558 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape557 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape556 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape555 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape554 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape553 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape552 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape551 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape550 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape549 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape548 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape547 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape546 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape545 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape544 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape543 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape542 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape541 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape540 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape539 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape538 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape537 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape536 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape535 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape534 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape533 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape532 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape531 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape530 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape529 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape528 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape527 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape526 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape525 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape524 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape523 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape522 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape521 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape520 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape519 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape518 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape517 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape516 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape515 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape514 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape513 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape512 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape511 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape510 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape509 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape508 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape507 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape506 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape505 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape504 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape503 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape502 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape501 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape500 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape499 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape498 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape497 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape496 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
