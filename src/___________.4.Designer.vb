Partial Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtロ8.Location = New System.Drawing.Point(955, 139)
        Me.txtロ8.Name = "txtロ8"
        Me.txtロ8.Size = New System.Drawing.Size(77, 12)
        Me.txtロ8.TabIndex = 3
        Me.txtロ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ7
        '
        Me.txtロ7.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ7.Location = New System.Drawing.Point(873, 139)
        Me.txtロ7.Name = "txtロ7"
        Me.txtロ7.Size = New System.Drawing.Size(77, 12)
        Me.txtロ7.TabIndex = 3
        Me.txtロ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ3
        '
        Me.txtロ3.BackColor = System.Drawing.SystemColors.Info
        Me.txtロ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ3.Location = New System.Drawing.Point(544, 139)
        Me.txtロ3.Name = "txtロ3"
        Me.txtロ3.Size = New System.Drawing.Size(77, 12)
        Me.txtロ3.TabIndex = 3
        Me.txtロ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ10
        '
        Me.txtイ10.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ10.Location = New System.Drawing.Point(1119, 118)
        Me.txtイ10.Name = "txtイ10"
        Me.txtイ10.Size = New System.Drawing.Size(77, 12)
        Me.txtイ10.TabIndex = 3
        Me.txtイ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ1
        '
        Me.txtイ1.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.保険料控除申告書BindingSource, "イ", True))
        Me.txtイ1.Location = New System.Drawing.Point(381, 118)
        Me.txtイ1.Name = "txtイ1"
        Me.txtイ1.Size = New System.Drawing.Size(77, 12)
        Me.txtイ1.TabIndex = 3
        Me.txtイ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '保険料控除申告書BindingSource
        '
        Me.保険料控除申告書BindingSource.DataMember = "保険料控除申告書"
        Me.保険料控除申告書BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtイ9
        '
        Me.txtイ9.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ9.Location = New System.Drawing.Point(1036, 118)
        Me.txtイ9.Name = "txtイ9"
        Me.txtイ9.Size = New System.Drawing.Size(77, 12)
        Me.txtイ9.TabIndex = 3
        Me.txtイ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ2
        '
        Me.txtイ2.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ2.Location = New System.Drawing.Point(463, 118)
        Me.txtイ2.Name = "txtイ2"
        Me.txtイ2.Size = New System.Drawing.Size(77, 12)
        Me.txtイ2.TabIndex = 3
        Me.txtイ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ8
        '
        Me.txtイ8.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ8.Location = New System.Drawing.Point(955, 118)
        Me.txtイ8.Name = "txtイ8"
        Me.txtイ8.Size = New System.Drawing.Size(77, 12)
        Me.txtイ8.TabIndex = 3
        Me.txtイ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ3
        '
        Me.txtイ3.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ3.Location = New System.Drawing.Point(544, 118)
        Me.txtイ3.Name = "txtイ3"
        Me.txtイ3.Size = New System.Drawing.Size(77, 12)
        Me.txtイ3.TabIndex = 3
        Me.txtイ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ7
        '
        Me.txtイ7.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ7.Location = New System.Drawing.Point(873, 118)
        Me.txtイ7.Name = "txtイ7"
        Me.txtイ7.Size = New System.Drawing.Size(77, 12)
        Me.txtイ7.TabIndex = 3
        Me.txtイ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ4
        '
        Me.txtイ4.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ4.Location = New System.Drawing.Point(626, 118)
        Me.txtイ4.Name = "txtイ4"
        Me.txtイ4.Size = New System.Drawing.Size(77, 12)
        Me.txtイ4.TabIndex = 3
        Me.txtイ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ6
        '
        Me.txtイ6.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ6.Location = New System.Drawing.Point(791, 117)
        Me.txtイ6.Name = "txtイ6"
        Me.txtイ6.Size = New System.Drawing.Size(77, 12)
        Me.txtイ6.TabIndex = 3
        Me.txtイ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ5
        '
        Me.txtイ5.BackColor = System.Drawing.SystemColors.Info
        Me.txtイ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ5.Location = New System.Drawing.Point(709, 118)
        Me.txtイ5.Name = "txtイ5"
        Me.txtイ5.Size = New System.Drawing.Size(77, 12)
        Me.txtイ5.TabIndex = 3
        Me.txtイ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名10
        '
        Me.txt氏名10.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名10.Location = New System.Drawing.Point(1121, 97)
        Me.txt氏名10.Name = "txt氏名10"
        Me.txt氏名10.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名10.TabIndex = 3
        Me.txt氏名10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名9
        '
        Me.txt氏名9.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名9.Location = New System.Drawing.Point(1038, 97)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名9.TabIndex = 3
        Me.txt氏名9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名8
        '
        Me.txt氏名8.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名8.Location = New System.Drawing.Point(955, 97)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名8.TabIndex = 3
        Me.txt氏名8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名7
        '
        Me.txt氏名7.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名7.Location = New System.Drawing.Point(875, 97)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名7.TabIndex = 3
        Me.txt氏名7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名6
        '
        Me.txt氏名6.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名6.Location = New System.Drawing.Point(793, 96)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名6.TabIndex = 3
        Me.txt氏名6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(711, 97)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名5.TabIndex = 3
        Me.txt氏名5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(628, 97)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名4.TabIndex = 3
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(546, 97)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名3.TabIndex = 3
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(465, 97)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名2.TabIndex = 3
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.Location = New System.Drawing.Point(383, 97)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名1.TabIndex = 3
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(114, 455)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(147, 12)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "中小企業事業団の共済協約"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(114, 475)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(113, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "個人年金加入者掛金"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(116, 390)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 12)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "合計（C＋D）"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(115, 350)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "長期損害保険料控除額"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(115, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "長期損害保険の差引保険料等の金額の合計"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(115, 286)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(142, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "生命保険料控除額（ト＋チ）"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(115, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "個人年金保険料の控除額"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(115, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "一般生命保険料の控除額"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(112, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "一般"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(146, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "契約保険料等の金額の合計"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(146, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "差し引き保険料等の金額（ニーホ）"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(146, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "契約保険料等の金額の合計"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(38, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 36)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "生命保険料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 控  除"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape275, Me.RectangleShape274, Me.RectangleShape273, Me.RectangleShape272, Me.RectangleShape2, Me.RectangleShape1, Me.RectangleShape270, Me.RectangleShape269, Me.RectangleShape268, Me.RectangleShape267, Me.RectangleShape266, Me.RectangleShape265, Me.RectangleShape264, Me.RectangleShape263, Me.RectangleShape262, Me.RectangleShape261, Me.RectangleShape260, Me.RectangleShape259, Me.RectangleShape258, Me.RectangleShape257, Me.RectangleShape256, Me.RectangleShape255, Me.RectangleShape254, Me.RectangleShape253, Me.RectangleShape252, Me.RectangleShape251, Me.RectangleShape250, Me.RectangleShape248, Me.RectangleShape247, Me.RectangleShape246, Me.RectangleShape245, Me.RectangleShape244, Me.RectangleShape243, Me.RectangleShape242, Me.RectangleShape241, Me.RectangleShape240, Me.RectangleShape239, Me.RectangleShape238, Me.RectangleShape237, Me.RectangleShape236, Me.RectangleShape235, Me.RectangleShape234, Me.RectangleShape233, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape228, Me.RectangleShape226, Me.RectangleShape225, Me.RectangleShape224, Me.RectangleShape223, Me.RectangleShape222, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape219, Me.RectangleShape218, Me.RectangleShape217, Me.RectangleShape216, Me.RectangleShape215, Me.RectangleShape214, Me.RectangleShape213, Me.RectangleShape212, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape208, Me.RectangleShape207, Me.RectangleShape206, Me.RectangleShape204, Me.RectangleShape203, Me.RectangleShape202, Me.RectangleShape201, Me.RectangleShape200, Me.RectangleShape199, Me.RectangleShape198, Me.RectangleShape197, Me.RectangleShape196, Me.RectangleShape195, Me.RectangleShape194, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape184, Me.RectangleShape182, Me.RectangleShape181, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape178, Me.RectangleShape177, Me.RectangleShape176, Me.RectangleShape175, Me.RectangleShape174, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape169, Me.RectangleShape168, Me.RectangleShape167, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape163, Me.RectangleShape162, Me.RectangleShape160, Me.RectangleShape159, Me.RectangleShape158, Me.RectangleShape157, Me.RectangleShape156, Me.RectangleShape155, Me.RectangleShape154, Me.RectangleShape153, Me.RectangleShape152, Me.RectangleShape151, Me.RectangleShape150, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape140, Me.RectangleShape138, Me.RectangleShape137, Me.RectangleShape136, Me.RectangleShape135, Me.RectangleShape134, Me.RectangleShape133, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape128, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape124, Me.RectangleShape123, Me.RectangleShape122, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape118, Me.RectangleShape116, Me.RectangleShape115, Me.RectangleShape114, Me.RectangleShape113, Me.RectangleShape112, Me.RectangleShape111, Me.RectangleShape110, Me.RectangleShape109, Me.RectangleShape108, Me.RectangleShape107, Me.RectangleShape106, Me.RectangleShape105, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape96, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape79, Me.RectangleShape78, Me.RectangleShape77, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape72, Me.RectangleShape71, Me.RectangleShape70, Me.RectangleShape69, Me.RectangleShape68, Me.RectangleShape67, Me.RectangleShape66, Me.RectangleShape65, Me.RectangleShape64, Me.RectangleShape63, Me.RectangleShape62, Me.RectangleShape61, Me.RectangleShape60, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape52, Me.RectangleShape50, Me.RectangleShape49, Me.RectangleShape48, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape15, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape12, Me.RectangleShape8, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1222, 565)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape275
        '
        Me.RectangleShape275.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape275.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape275.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape275.Location = New System.Drawing.Point(110, 218)
        Me.RectangleShape275.Name = "RectangleShape1"
        Me.RectangleShape275.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape274
        '
        Me.RectangleShape274.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape274.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape274.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape274.Location = New System.Drawing.Point(110, 197)
        Me.RectangleShape274.Name = "RectangleShape1"
        Me.RectangleShape274.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape273
        '
        Me.RectangleShape273.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape273.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape273.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape273.Location = New System.Drawing.Point(110, 176)
        Me.RectangleShape273.Name = "RectangleShape1"
        Me.RectangleShape273.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape272
        '
        Me.RectangleShape272.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape272.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape272.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape272.Location = New System.Drawing.Point(110, 155)
        Me.RectangleShape272.Name = "RectangleShape1"
        Me.RectangleShape272.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(110, 134)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape1.Location = New System.Drawing.Point(110, 113)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(31, 21)
        '
        'RectangleShape270
        '
        Me.RectangleShape270.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape270.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape270.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape270.Location = New System.Drawing.Point(1117, 491)
        Me.RectangleShape270.Name = "RectangleShape1"
        Me.RectangleShape270.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape269
        '
        Me.RectangleShape269.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape269.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape269.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape269.Location = New System.Drawing.Point(1117, 470)
        Me.RectangleShape269.Name = "RectangleShape1"
        Me.RectangleShape269.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape268
        '
        Me.RectangleShape268.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape268.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape268.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape268.Location = New System.Drawing.Point(1117, 449)
        Me.RectangleShape268.Name = "RectangleShape1"
        Me.RectangleShape268.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape267
        '
        Me.RectangleShape267.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape267.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape267.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape267.Location = New System.Drawing.Point(1117, 428)
        Me.RectangleShape267.Name = "RectangleShape1"
        Me.RectangleShape267.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape266
        '
        Me.RectangleShape266.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape266.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape266.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape266.Location = New System.Drawing.Point(1117, 407)
        Me.RectangleShape266.Name = "RectangleShape1"
        Me.RectangleShape266.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape265
        '
        Me.RectangleShape265.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape265.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape265.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape265.Location = New System.Drawing.Point(1117, 386)
        Me.RectangleShape265.Name = "RectangleShape1"
        Me.RectangleShape265.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape264
        '
        Me.RectangleShape264.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape264.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape264.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape264.Location = New System.Drawing.Point(1117, 365)
        Me.RectangleShape264.Name = "RectangleShape1"
        Me.RectangleShape264.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape263
        '
        Me.RectangleShape263.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape263.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape263.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape263.Location = New System.Drawing.Point(1117, 344)
        Me.RectangleShape263.Name = "RectangleShape1"
        Me.RectangleShape263.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape262
        '
        Me.RectangleShape262.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape262.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape262.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape262.Location = New System.Drawing.Point(1117, 323)
        Me.RectangleShape262.Name = "RectangleShape1"
        Me.RectangleShape262.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape261
        '
        Me.RectangleShape261.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape261.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape261.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape261.Location = New System.Drawing.Point(1117, 302)
        Me.RectangleShape261.Name = "RectangleShape1"
        Me.RectangleShape261.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape260
        '
        Me.RectangleShape260.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape260.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape260.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape260.Location = New System.Drawing.Point(1117, 281)
        Me.RectangleShape260.Name = "RectangleShape1"
        Me.RectangleShape260.Size = New System.Drawing.Size(82, 21)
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
        Me.RectangleShape255.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape255.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape255.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape255.Location = New System.Drawing.Point(1117, 176)
        Me.RectangleShape255.Name = "RectangleShape1"
        Me.RectangleShape255.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape254
        '
        Me.RectangleShape254.BackColor = System.Drawing.SystemColors.Control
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
        Me.RectangleShape252.BackColor = System.Drawing.SystemColors.Info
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
        'RectangleShape248
        '
        Me.RectangleShape248.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape248.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape248.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape248.Location = New System.Drawing.Point(1035, 491)
        Me.RectangleShape248.Name = "RectangleShape1"
        Me.RectangleShape248.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape247
        '
        Me.RectangleShape247.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape247.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape247.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape247.Location = New System.Drawing.Point(1035, 470)
        Me.RectangleShape247.Name = "RectangleShape1"
        Me.RectangleShape247.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape246
        '
        Me.RectangleShape246.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape246.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape246.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape246.Location = New System.Drawing.Point(1035, 449)
        Me.RectangleShape246.Name = "RectangleShape1"
        Me.RectangleShape246.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape245
        '
        Me.RectangleShape245.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape245.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape245.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape245.Location = New System.Drawing.Point(1035, 428)
        Me.RectangleShape245.Name = "RectangleShape1"
        Me.RectangleShape245.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape244
        '
        Me.RectangleShape244.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape244.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape244.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
