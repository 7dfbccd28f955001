Partial Public Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txt老年者控除4.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除4.TabIndex = 3
        Me.txt老年者控除4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期1
        '
        Me.txt_12_短期1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期1.Location = New System.Drawing.Point(381, 832)
        Me.txt_12_短期1.Name = "txt_12_短期1"
        Me.txt_12_短期1.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期1.TabIndex = 3
        Me.txt_12_短期1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期10
        '
        Me.txt_12_短期10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期10.Location = New System.Drawing.Point(1119, 832)
        Me.txt_12_短期10.Name = "txt_12_短期10"
        Me.txt_12_短期10.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期10.TabIndex = 3
        Me.txt_12_短期10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人1
        '
        Me.txt_11_個人1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人1.Location = New System.Drawing.Point(381, 790)
        Me.txt_11_個人1.Name = "txt_11_個人1"
        Me.txt_11_個人1.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人1.TabIndex = 3
        Me.txt_11_個人1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般5
        '
        Me.txt_11_一般5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般5.Location = New System.Drawing.Point(709, 769)
        Me.txt_11_一般5.Name = "txt_11_一般5"
        Me.txt_11_一般5.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般5.TabIndex = 3
        Me.txt_11_一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人5
        '
        Me.txt_11_個人5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人5.Location = New System.Drawing.Point(709, 790)
        Me.txt_11_個人5.Name = "txt_11_個人5"
        Me.txt_11_個人5.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人5.TabIndex = 3
        Me.txt_11_個人5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期2
        '
        Me.txt_12_短期2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期2.Location = New System.Drawing.Point(463, 832)
        Me.txt_12_短期2.Name = "txt_12_短期2"
        Me.txt_12_短期2.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期2.TabIndex = 3
        Me.txt_12_短期2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人10
        '
        Me.txt_11_個人10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人10.Location = New System.Drawing.Point(1119, 790)
        Me.txt_11_個人10.Name = "txt_11_個人10"
        Me.txt_11_個人10.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人10.TabIndex = 3
        Me.txt_11_個人10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般6
        '
        Me.txt_11_一般6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般6.Location = New System.Drawing.Point(791, 768)
        Me.txt_11_一般6.Name = "txt_11_一般6"
        Me.txt_11_一般6.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般6.TabIndex = 3
        Me.txt_11_一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人9
        '
        Me.txt_11_個人9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人9.Location = New System.Drawing.Point(1036, 790)
        Me.txt_11_個人9.Name = "txt_11_個人9"
        Me.txt_11_個人9.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人9.TabIndex = 3
        Me.txt_11_個人9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期3
        '
        Me.txt_12_短期3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期3.Location = New System.Drawing.Point(544, 832)
        Me.txt_12_短期3.Name = "txt_12_短期3"
        Me.txt_12_短期3.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期3.TabIndex = 3
        Me.txt_12_短期3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期2
        '
        Me.txt_12_長期2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期2.Location = New System.Drawing.Point(463, 811)
        Me.txt_12_長期2.Name = "txt_12_長期2"
        Me.txt_12_長期2.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期2.TabIndex = 3
        Me.txt_12_長期2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般4
        '
        Me.txt_11_一般4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般4.Location = New System.Drawing.Point(626, 769)
        Me.txt_11_一般4.Name = "txt_11_一般4"
        Me.txt_11_一般4.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般4.TabIndex = 3
        Me.txt_11_一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人6
        '
        Me.txt_11_個人6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人6.Location = New System.Drawing.Point(791, 789)
        Me.txt_11_個人6.Name = "txt_11_個人6"
        Me.txt_11_個人6.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人6.TabIndex = 3
        Me.txt_11_個人6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期4
        '
        Me.txt_12_短期4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期4.Location = New System.Drawing.Point(626, 832)
        Me.txt_12_短期4.Name = "txt_12_短期4"
        Me.txt_12_短期4.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期4.TabIndex = 3
        Me.txt_12_短期4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期4
        '
        Me.txt_12_長期4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期4.Location = New System.Drawing.Point(626, 811)
        Me.txt_12_長期4.Name = "txt_12_長期4"
        Me.txt_12_長期4.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期4.TabIndex = 3
        Me.txt_12_長期4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般7
        '
        Me.txt_11_一般7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般7.Location = New System.Drawing.Point(873, 769)
        Me.txt_11_一般7.Name = "txt_11_一般7"
        Me.txt_11_一般7.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般7.TabIndex = 3
        Me.txt_11_一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人2
        '
        Me.txt_11_個人2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人2.Location = New System.Drawing.Point(463, 790)
        Me.txt_11_個人2.Name = "txt_11_個人2"
        Me.txt_11_個人2.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人2.TabIndex = 3
        Me.txt_11_個人2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期5
        '
        Me.txt_12_短期5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期5.Location = New System.Drawing.Point(709, 832)
        Me.txt_12_短期5.Name = "txt_12_短期5"
        Me.txt_12_短期5.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期5.TabIndex = 3
        Me.txt_12_短期5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期6
        '
        Me.txt_12_長期6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期6.Location = New System.Drawing.Point(791, 810)
        Me.txt_12_長期6.Name = "txt_12_長期6"
        Me.txt_12_長期6.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期6.TabIndex = 3
        Me.txt_12_長期6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般3
        '
        Me.txt_11_一般3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般3.Location = New System.Drawing.Point(544, 769)
        Me.txt_11_一般3.Name = "txt_11_一般3"
        Me.txt_11_一般3.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般3.TabIndex = 3
        Me.txt_11_一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人4
        '
        Me.txt_11_個人4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人4.Location = New System.Drawing.Point(626, 790)
        Me.txt_11_個人4.Name = "txt_11_個人4"
        Me.txt_11_個人4.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人4.TabIndex = 3
        Me.txt_11_個人4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期6
        '
        Me.txt_12_短期6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期6.Location = New System.Drawing.Point(791, 831)
        Me.txt_12_短期6.Name = "txt_12_短期6"
        Me.txt_12_短期6.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期6.TabIndex = 3
        Me.txt_12_短期6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期8
        '
        Me.txt_12_長期8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期8.Location = New System.Drawing.Point(956, 811)
        Me.txt_12_長期8.Name = "txt_12_長期8"
        Me.txt_12_長期8.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期8.TabIndex = 3
        Me.txt_12_長期8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般8
        '
        Me.txt_11_一般8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般8.Location = New System.Drawing.Point(956, 769)
        Me.txt_11_一般8.Name = "txt_11_一般8"
        Me.txt_11_一般8.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般8.TabIndex = 3
        Me.txt_11_一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人8
        '
        Me.txt_11_個人8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人8.Location = New System.Drawing.Point(956, 790)
        Me.txt_11_個人8.Name = "txt_11_個人8"
        Me.txt_11_個人8.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人8.TabIndex = 3
        Me.txt_11_個人8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期7
        '
        Me.txt_12_短期7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期7.Location = New System.Drawing.Point(873, 832)
        Me.txt_12_短期7.Name = "txt_12_短期7"
        Me.txt_12_短期7.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期7.TabIndex = 3
        Me.txt_12_短期7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期9
        '
        Me.txt_12_長期9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期9.Location = New System.Drawing.Point(1036, 811)
        Me.txt_12_長期9.Name = "txt_12_長期9"
        Me.txt_12_長期9.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期9.TabIndex = 3
        Me.txt_12_長期9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般2
        '
        Me.txt_11_一般2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般2.Location = New System.Drawing.Point(463, 769)
        Me.txt_11_一般2.Name = "txt_11_一般2"
        Me.txt_11_一般2.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般2.TabIndex = 3
        Me.txt_11_一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人7
        '
        Me.txt_11_個人7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人7.Location = New System.Drawing.Point(873, 790)
        Me.txt_11_個人7.Name = "txt_11_個人7"
        Me.txt_11_個人7.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人7.TabIndex = 3
        Me.txt_11_個人7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期8
        '
        Me.txt_12_短期8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期8.Location = New System.Drawing.Point(956, 832)
        Me.txt_12_短期8.Name = "txt_12_短期8"
        Me.txt_12_短期8.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期8.TabIndex = 3
        Me.txt_12_短期8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期7
        '
        Me.txt_12_長期7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期7.Location = New System.Drawing.Point(873, 811)
        Me.txt_12_長期7.Name = "txt_12_長期7"
        Me.txt_12_長期7.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期7.TabIndex = 3
        Me.txt_12_長期7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般9
        '
        Me.txt_11_一般9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般9.Location = New System.Drawing.Point(1036, 769)
        Me.txt_11_一般9.Name = "txt_11_一般9"
        Me.txt_11_一般9.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般9.TabIndex = 3
        Me.txt_11_一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_個人3
        '
        Me.txt_11_個人3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_個人3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_個人3.Location = New System.Drawing.Point(544, 790)
        Me.txt_11_個人3.Name = "txt_11_個人3"
        Me.txt_11_個人3.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_個人3.TabIndex = 3
        Me.txt_11_個人3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_短期9
        '
        Me.txt_12_短期9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_短期9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_短期9.Location = New System.Drawing.Point(1036, 832)
        Me.txt_12_短期9.Name = "txt_12_短期9"
        Me.txt_12_短期9.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_短期9.TabIndex = 3
        Me.txt_12_短期9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期5
        '
        Me.txt_12_長期5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期5.Location = New System.Drawing.Point(709, 811)
        Me.txt_12_長期5.Name = "txt_12_長期5"
        Me.txt_12_長期5.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期5.TabIndex = 3
        Me.txt_12_長期5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般1
        '
        Me.txt_11_一般1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般1.Location = New System.Drawing.Point(381, 769)
        Me.txt_11_一般1.Name = "txt_11_一般1"
        Me.txt_11_一般1.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般1.TabIndex = 3
        Me.txt_11_一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_11_一般10
        '
        Me.txt_11_一般10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_11_一般10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_11_一般10.Location = New System.Drawing.Point(1119, 769)
        Me.txt_11_一般10.Name = "txt_11_一般10"
        Me.txt_11_一般10.Size = New System.Drawing.Size(77, 12)
        Me.txt_11_一般10.TabIndex = 3
        Me.txt_11_一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期10
        '
        Me.txt_12_長期10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期10.Location = New System.Drawing.Point(1119, 811)
        Me.txt_12_長期10.Name = "txt_12_長期10"
        Me.txt_12_長期10.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期10.TabIndex = 3
        Me.txt_12_長期10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期3
        '
        Me.txt_12_長期3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期3.Location = New System.Drawing.Point(544, 811)
        Me.txt_12_長期3.Name = "txt_12_長期3"
        Me.txt_12_長期3.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期3.TabIndex = 3
        Me.txt_12_長期3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_12_長期1
        '
        Me.txt_12_長期1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_12_長期1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_12_長期1.Location = New System.Drawing.Point(381, 811)
        Me.txt_12_長期1.Name = "txt_12_長期1"
        Me.txt_12_長期1.Size = New System.Drawing.Size(77, 12)
        Me.txt_12_長期1.TabIndex = 3
        Me.txt_12_長期1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期1
        '
        Me.txt_22_短期1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期1.Location = New System.Drawing.Point(381, 736)
        Me.txt_22_短期1.Name = "txt_22_短期1"
        Me.txt_22_短期1.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期1.TabIndex = 3
        Me.txt_22_短期1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期10
        '
        Me.txt_22_短期10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期10.Location = New System.Drawing.Point(1119, 736)
        Me.txt_22_短期10.Name = "txt_22_短期10"
        Me.txt_22_短期10.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期10.TabIndex = 3
        Me.txt_22_短期10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般5
        '
        Me.txt_21_一般5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般5.Location = New System.Drawing.Point(709, 673)
        Me.txt_21_一般5.Name = "txt_21_一般5"
        Me.txt_21_一般5.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般5.TabIndex = 3
        Me.txt_21_一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期2
        '
        Me.txt_22_短期2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期2.Location = New System.Drawing.Point(463, 736)
        Me.txt_22_短期2.Name = "txt_22_短期2"
        Me.txt_22_短期2.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期2.TabIndex = 3
        Me.txt_22_短期2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般6
        '
        Me.txt_21_一般6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般6.Location = New System.Drawing.Point(791, 672)
        Me.txt_21_一般6.Name = "txt_21_一般6"
        Me.txt_21_一般6.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般6.TabIndex = 3
        Me.txt_21_一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期3
        '
        Me.txt_22_短期3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期3.Location = New System.Drawing.Point(544, 736)
        Me.txt_22_短期3.Name = "txt_22_短期3"
        Me.txt_22_短期3.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期3.TabIndex = 3
        Me.txt_22_短期3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般4
        '
        Me.txt_21_一般4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般4.Location = New System.Drawing.Point(626, 673)
        Me.txt_21_一般4.Name = "txt_21_一般4"
        Me.txt_21_一般4.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般4.TabIndex = 3
        Me.txt_21_一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期4
        '
        Me.txt_22_短期4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期4.Location = New System.Drawing.Point(626, 736)
        Me.txt_22_短期4.Name = "txt_22_短期4"
        Me.txt_22_短期4.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期4.TabIndex = 3
        Me.txt_22_短期4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般7
        '
        Me.txt_21_一般7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般7.Location = New System.Drawing.Point(873, 673)
        Me.txt_21_一般7.Name = "txt_21_一般7"
        Me.txt_21_一般7.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般7.TabIndex = 3
        Me.txt_21_一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期5
        '
        Me.txt_22_短期5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期5.Location = New System.Drawing.Point(709, 736)
        Me.txt_22_短期5.Name = "txt_22_短期5"
        Me.txt_22_短期5.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期5.TabIndex = 3
        Me.txt_22_短期5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般3
        '
        Me.txt_21_一般3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般3.Location = New System.Drawing.Point(544, 673)
        Me.txt_21_一般3.Name = "txt_21_一般3"
        Me.txt_21_一般3.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般3.TabIndex = 3
        Me.txt_21_一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期6
        '
        Me.txt_22_短期6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期6.Location = New System.Drawing.Point(791, 735)
        Me.txt_22_短期6.Name = "txt_22_短期6"
        Me.txt_22_短期6.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期6.TabIndex = 3
        Me.txt_22_短期6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般8
        '
        Me.txt_21_一般8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般8.Location = New System.Drawing.Point(956, 673)
        Me.txt_21_一般8.Name = "txt_21_一般8"
        Me.txt_21_一般8.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般8.TabIndex = 3
        Me.txt_21_一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期7
        '
        Me.txt_22_短期7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期7.Location = New System.Drawing.Point(873, 736)
        Me.txt_22_短期7.Name = "txt_22_短期7"
        Me.txt_22_短期7.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期7.TabIndex = 3
        Me.txt_22_短期7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般2
        '
        Me.txt_21_一般2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般2.Location = New System.Drawing.Point(463, 673)
        Me.txt_21_一般2.Name = "txt_21_一般2"
        Me.txt_21_一般2.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般2.TabIndex = 3
        Me.txt_21_一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期8
        '
        Me.txt_22_短期8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期8.Location = New System.Drawing.Point(956, 736)
        Me.txt_22_短期8.Name = "txt_22_短期8"
        Me.txt_22_短期8.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期8.TabIndex = 3
        Me.txt_22_短期8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般9
        '
        Me.txt_21_一般9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般9.Location = New System.Drawing.Point(1036, 673)
        Me.txt_21_一般9.Name = "txt_21_一般9"
        Me.txt_21_一般9.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般9.TabIndex = 3
        Me.txt_21_一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_短期9
        '
        Me.txt_22_短期9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_短期9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_短期9.Location = New System.Drawing.Point(1036, 736)
        Me.txt_22_短期9.Name = "txt_22_短期9"
        Me.txt_22_短期9.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_短期9.TabIndex = 3
        Me.txt_22_短期9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般1
        '
        Me.txt_21_一般1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般1.Location = New System.Drawing.Point(381, 673)
        Me.txt_21_一般1.Name = "txt_21_一般1"
        Me.txt_21_一般1.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般1.TabIndex = 3
        Me.txt_21_一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期10
        '
        Me.txt_22_長期10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期10.Location = New System.Drawing.Point(1119, 715)
        Me.txt_22_長期10.Name = "txt_22_長期10"
        Me.txt_22_長期10.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期10.TabIndex = 3
        Me.txt_22_長期10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期1
        '
        Me.txt_22_長期1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期1.Location = New System.Drawing.Point(381, 715)
        Me.txt_22_長期1.Name = "txt_22_長期1"
        Me.txt_22_長期1.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期1.TabIndex = 3
        Me.txt_22_長期1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期3
        '
        Me.txt_22_長期3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期3.Location = New System.Drawing.Point(544, 715)
        Me.txt_22_長期3.Name = "txt_22_長期3"
        Me.txt_22_長期3.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期3.TabIndex = 3
        Me.txt_22_長期3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_一般10
        '
        Me.txt_21_一般10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_一般10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_一般10.Location = New System.Drawing.Point(1119, 673)
        Me.txt_21_一般10.Name = "txt_21_一般10"
        Me.txt_21_一般10.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_一般10.TabIndex = 3
        Me.txt_21_一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期5
        '
        Me.txt_22_長期5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期5.Location = New System.Drawing.Point(709, 715)
        Me.txt_22_長期5.Name = "txt_22_長期5"
        Me.txt_22_長期5.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期5.TabIndex = 3
        Me.txt_22_長期5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人3
        '
        Me.txt_21_個人3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人3.Location = New System.Drawing.Point(544, 694)
        Me.txt_21_個人3.Name = "txt_21_個人3"
        Me.txt_21_個人3.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人3.TabIndex = 3
        Me.txt_21_個人3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期7
        '
        Me.txt_22_長期7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期7.Location = New System.Drawing.Point(873, 715)
        Me.txt_22_長期7.Name = "txt_22_長期7"
        Me.txt_22_長期7.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期7.TabIndex = 3
        Me.txt_22_長期7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人7
        '
        Me.txt_21_個人7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人7.Location = New System.Drawing.Point(873, 694)
        Me.txt_21_個人7.Name = "txt_21_個人7"
        Me.txt_21_個人7.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人7.TabIndex = 3
        Me.txt_21_個人7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期9
        '
        Me.txt_22_長期9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期9.Location = New System.Drawing.Point(1036, 715)
        Me.txt_22_長期9.Name = "txt_22_長期9"
        Me.txt_22_長期9.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期9.TabIndex = 3
        Me.txt_22_長期9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人8
        '
        Me.txt_21_個人8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人8.Location = New System.Drawing.Point(956, 694)
        Me.txt_21_個人8.Name = "txt_21_個人8"
        Me.txt_21_個人8.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人8.TabIndex = 3
        Me.txt_21_個人8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期8
        '
        Me.txt_22_長期8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期8.Location = New System.Drawing.Point(956, 715)
        Me.txt_22_長期8.Name = "txt_22_長期8"
        Me.txt_22_長期8.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期8.TabIndex = 3
        Me.txt_22_長期8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人4
        '
        Me.txt_21_個人4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人4.Location = New System.Drawing.Point(626, 694)
        Me.txt_21_個人4.Name = "txt_21_個人4"
        Me.txt_21_個人4.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人4.TabIndex = 3
        Me.txt_21_個人4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期6
        '
        Me.txt_22_長期6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期6.Location = New System.Drawing.Point(791, 714)
        Me.txt_22_長期6.Name = "txt_22_長期6"
        Me.txt_22_長期6.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期6.TabIndex = 3
        Me.txt_22_長期6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人2
        '
        Me.txt_21_個人2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人2.Location = New System.Drawing.Point(463, 694)
        Me.txt_21_個人2.Name = "txt_21_個人2"
        Me.txt_21_個人2.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人2.TabIndex = 3
        Me.txt_21_個人2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期4
        '
        Me.txt_22_長期4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期4.Location = New System.Drawing.Point(626, 715)
        Me.txt_22_長期4.Name = "txt_22_長期4"
        Me.txt_22_長期4.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期4.TabIndex = 3
        Me.txt_22_長期4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人6
        '
        Me.txt_21_個人6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人6.Location = New System.Drawing.Point(791, 693)
        Me.txt_21_個人6.Name = "txt_21_個人6"
        Me.txt_21_個人6.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人6.TabIndex = 3
        Me.txt_21_個人6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_22_長期2
        '
        Me.txt_22_長期2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_22_長期2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_22_長期2.Location = New System.Drawing.Point(463, 715)
        Me.txt_22_長期2.Name = "txt_22_長期2"
        Me.txt_22_長期2.Size = New System.Drawing.Size(77, 12)
        Me.txt_22_長期2.TabIndex = 3
        Me.txt_22_長期2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人9
        '
        Me.txt_21_個人9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人9.Location = New System.Drawing.Point(1036, 694)
        Me.txt_21_個人9.Name = "txt_21_個人9"
        Me.txt_21_個人9.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人9.TabIndex = 3
        Me.txt_21_個人9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人10
        '
        Me.txt_21_個人10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人10.Location = New System.Drawing.Point(1119, 694)
        Me.txt_21_個人10.Name = "txt_21_個人10"
        Me.txt_21_個人10.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人10.TabIndex = 3
        Me.txt_21_個人10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人5
        '
        Me.txt_21_個人5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人5.Location = New System.Drawing.Point(709, 694)
        Me.txt_21_個人5.Name = "txt_21_個人5"
        Me.txt_21_個人5.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人5.TabIndex = 3
        Me.txt_21_個人5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_21_個人1
        '
        Me.txt_21_個人1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_21_個人1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_21_個人1.Location = New System.Drawing.Point(381, 694)
        Me.txt_21_個人1.Name = "txt_21_個人1"
        Me.txt_21_個人1.Size = New System.Drawing.Size(77, 12)
        Me.txt_21_個人1.TabIndex = 3
        Me.txt_21_個人1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_1
        '
        Me.txt_20_1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_1.Location = New System.Drawing.Point(381, 643)
        Me.txt_20_1.Name = "txt_20_1"
        Me.txt_20_1.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_1.TabIndex = 3
        Me.txt_20_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_10
        '
        Me.txt_20_10.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_10.Location = New System.Drawing.Point(1119, 643)
        Me.txt_20_10.Name = "txt_20_10"
        Me.txt_20_10.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_10.TabIndex = 3
        Me.txt_20_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_2
        '
        Me.txt_20_2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_2.Location = New System.Drawing.Point(463, 643)
        Me.txt_20_2.Name = "txt_20_2"
        Me.txt_20_2.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_2.TabIndex = 3
        Me.txt_20_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_3
        '
        Me.txt_20_3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_3.Location = New System.Drawing.Point(544, 643)
        Me.txt_20_3.Name = "txt_20_3"
        Me.txt_20_3.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_3.TabIndex = 3
        Me.txt_20_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_4
        '
        Me.txt_20_4.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_4.Location = New System.Drawing.Point(626, 643)
        Me.txt_20_4.Name = "txt_20_4"
        Me.txt_20_4.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_4.TabIndex = 3
        Me.txt_20_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_5
        '
        Me.txt_20_5.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_5.Location = New System.Drawing.Point(709, 643)
        Me.txt_20_5.Name = "txt_20_5"
        Me.txt_20_5.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_5.TabIndex = 3
        Me.txt_20_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_6
        '
        Me.txt_20_6.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_6.Location = New System.Drawing.Point(791, 642)
        Me.txt_20_6.Name = "txt_20_6"
        Me.txt_20_6.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_6.TabIndex = 3
        Me.txt_20_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_7
        '
        Me.txt_20_7.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_7.Location = New System.Drawing.Point(873, 643)
        Me.txt_20_7.Name = "txt_20_7"
        Me.txt_20_7.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_7.TabIndex = 3
        Me.txt_20_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_8
        '
        Me.txt_20_8.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_8.Location = New System.Drawing.Point(956, 643)
        Me.txt_20_8.Name = "txt_20_8"
        Me.txt_20_8.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_8.TabIndex = 3
        Me.txt_20_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_20_9
        '
        Me.txt_20_9.BackColor = System.Drawing.SystemColors.Control
        Me.txt_20_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_20_9.Location = New System.Drawing.Point(1036, 643)
        Me.txt_20_9.Name = "txt_20_9"
        Me.txt_20_9.Size = New System.Drawing.Size(77, 12)
        Me.txt_20_9.TabIndex = 3
        Me.txt_20_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox101
        '
        Me.TextBox101.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Location = New System.Drawing.Point(1119, 622)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(77, 12)
        Me.TextBox101.TabIndex = 3
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Location = New System.Drawing.Point(544, 622)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(77, 12)
        Me.TextBox102.TabIndex = 3
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox103
        '
        Me.TextBox103.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Location = New System.Drawing.Point(709, 622)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(77, 12)
        Me.TextBox103.TabIndex = 3
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox104
        '
        Me.TextBox104.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Location = New System.Drawing.Point(873, 622)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(77, 12)
        Me.TextBox104.TabIndex = 3
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Location = New System.Drawing.Point(1036, 622)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(77, 12)
        Me.TextBox105.TabIndex = 3
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Location = New System.Drawing.Point(956, 622)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(77, 12)
        Me.TextBox106.TabIndex = 3
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Location = New System.Drawing.Point(791, 621)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(77, 12)
        Me.TextBox107.TabIndex = 3
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Location = New System.Drawing.Point(626, 622)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(77, 12)
        Me.TextBox108.TabIndex = 3
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Location = New System.Drawing.Point(463, 622)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(77, 12)
        Me.TextBox109.TabIndex = 3
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Location = New System.Drawing.Point(1119, 601)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(77, 12)
        Me.TextBox110.TabIndex = 3
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Location = New System.Drawing.Point(381, 601)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(77, 12)
        Me.TextBox111.TabIndex = 3
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Location = New System.Drawing.Point(709, 601)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(77, 12)
        Me.TextBox112.TabIndex = 3
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Location = New System.Drawing.Point(1036, 601)
        Me.TextBox113.Name = "TextBox113"

    End Sub

End Class
