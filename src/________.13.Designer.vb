Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtロ合計
        '
        Me.txtロ合計.TabIndex = 3
        Me.txtロ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ1
        '
        Me.txtロ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ1.Location = New System.Drawing.Point(308, 139)
        Me.txtロ1.Name = "txtロ1"
        Me.txtロ1.Size = New System.Drawing.Size(77, 12)
        Me.txtロ1.TabIndex = 3
        Me.txtロ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ5
        '
        Me.txtロ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ5.Location = New System.Drawing.Point(636, 141)
        Me.txtロ5.Name = "txtロ5"
        Me.txtロ5.Size = New System.Drawing.Size(77, 12)
        Me.txtロ5.TabIndex = 3
        Me.txtロ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ9
        '
        Me.txtロ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ9.Location = New System.Drawing.Point(963, 140)
        Me.txtロ9.Name = "txtロ9"
        Me.txtロ9.Size = New System.Drawing.Size(77, 12)
        Me.txtロ9.TabIndex = 3
        Me.txtロ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ6
        '
        Me.txtロ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ6.Location = New System.Drawing.Point(718, 140)
        Me.txtロ6.Name = "txtロ6"
        Me.txtロ6.Size = New System.Drawing.Size(77, 12)
        Me.txtロ6.TabIndex = 3
        Me.txtロ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ2
        '
        Me.txtロ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ2.Location = New System.Drawing.Point(389, 139)
        Me.txtロ2.Name = "txtロ2"
        Me.txtロ2.Size = New System.Drawing.Size(77, 12)
        Me.txtロ2.TabIndex = 3
        Me.txtロ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ4
        '
        Me.txtロ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ4.Location = New System.Drawing.Point(553, 140)
        Me.txtロ4.Name = "txtロ4"
        Me.txtロ4.Size = New System.Drawing.Size(77, 12)
        Me.txtロ4.TabIndex = 3
        Me.txtロ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ8
        '
        Me.txtロ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ8.Location = New System.Drawing.Point(881, 140)
        Me.txtロ8.Name = "txtロ8"
        Me.txtロ8.Size = New System.Drawing.Size(77, 12)
        Me.txtロ8.TabIndex = 3
        Me.txtロ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ7
        '
        Me.txtロ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ7.Location = New System.Drawing.Point(799, 140)
        Me.txtロ7.Name = "txtロ7"
        Me.txtロ7.Size = New System.Drawing.Size(77, 12)
        Me.txtロ7.TabIndex = 3
        Me.txtロ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtロ3
        '
        Me.txtロ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtロ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtロ3.Location = New System.Drawing.Point(471, 140)
        Me.txtロ3.Name = "txtロ3"
        Me.txtロ3.Size = New System.Drawing.Size(77, 12)
        Me.txtロ3.TabIndex = 3
        Me.txtロ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ合計
        '
        Me.txtイ合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtイ合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ合計.Location = New System.Drawing.Point(1135, 118)
        Me.txtイ合計.Name = "txtイ合計"
        Me.txtイ合計.Size = New System.Drawing.Size(77, 12)
        Me.txtイ合計.TabIndex = 3
        Me.txtイ合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ1
        '
        Me.txtイ1.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ1.Location = New System.Drawing.Point(308, 118)
        Me.txtイ1.Name = "txtイ1"
        Me.txtイ1.Size = New System.Drawing.Size(77, 12)
        Me.txtイ1.TabIndex = 3
        Me.txtイ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ9
        '
        Me.txtイ9.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ9.Location = New System.Drawing.Point(963, 119)
        Me.txtイ9.Name = "txtイ9"
        Me.txtイ9.Size = New System.Drawing.Size(77, 12)
        Me.txtイ9.TabIndex = 3
        Me.txtイ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ2
        '
        Me.txtイ2.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ2.Location = New System.Drawing.Point(389, 118)
        Me.txtイ2.Name = "txtイ2"
        Me.txtイ2.Size = New System.Drawing.Size(77, 12)
        Me.txtイ2.TabIndex = 3
        Me.txtイ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ8
        '
        Me.txtイ8.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ8.Location = New System.Drawing.Point(881, 119)
        Me.txtイ8.Name = "txtイ8"
        Me.txtイ8.Size = New System.Drawing.Size(77, 12)
        Me.txtイ8.TabIndex = 3
        Me.txtイ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ3
        '
        Me.txtイ3.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ3.Location = New System.Drawing.Point(471, 119)
        Me.txtイ3.Name = "txtイ3"
        Me.txtイ3.Size = New System.Drawing.Size(77, 12)
        Me.txtイ3.TabIndex = 3
        Me.txtイ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ7
        '
        Me.txtイ7.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ7.Location = New System.Drawing.Point(799, 118)
        Me.txtイ7.Name = "txtイ7"
        Me.txtイ7.Size = New System.Drawing.Size(77, 12)
        Me.txtイ7.TabIndex = 3
        Me.txtイ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ4
        '
        Me.txtイ4.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ4.Location = New System.Drawing.Point(553, 119)
        Me.txtイ4.Name = "txtイ4"
        Me.txtイ4.Size = New System.Drawing.Size(77, 12)
        Me.txtイ4.TabIndex = 3
        Me.txtイ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ6
        '
        Me.txtイ6.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ6.Location = New System.Drawing.Point(718, 119)
        Me.txtイ6.Name = "txtイ6"
        Me.txtイ6.Size = New System.Drawing.Size(77, 12)
        Me.txtイ6.TabIndex = 3
        Me.txtイ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtイ5
        '
        Me.txtイ5.BackColor = System.Drawing.SystemColors.Control
        Me.txtイ5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtイ5.Location = New System.Drawing.Point(636, 120)
        Me.txtイ5.Name = "txtイ5"
        Me.txtイ5.Size = New System.Drawing.Size(77, 12)
        Me.txtイ5.TabIndex = 3
        Me.txtイ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名11
        '
        Me.txt氏名11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt氏名11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名11.Location = New System.Drawing.Point(1137, 87)
        Me.txt氏名11.Name = "txt氏名11"
        Me.txt氏名11.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名11.TabIndex = 3
        Me.txt氏名11.Text = "合　計"
        Me.txt氏名11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名9
        '
        Me.txt氏名9.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名9.Location = New System.Drawing.Point(965, 88)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名9.TabIndex = 3
        Me.txt氏名9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名8
        '
        Me.txt氏名8.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名8.Location = New System.Drawing.Point(881, 88)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名8.TabIndex = 3
        Me.txt氏名8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名7
        '
        Me.txt氏名7.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名7.Location = New System.Drawing.Point(801, 88)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名7.TabIndex = 3
        Me.txt氏名7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名6
        '
        Me.txt氏名6.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名6.Location = New System.Drawing.Point(720, 88)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名6.TabIndex = 3
        Me.txt氏名6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名5
        '
        Me.txt氏名5.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名5.Location = New System.Drawing.Point(636, 88)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名5.TabIndex = 3
        Me.txt氏名5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(555, 88)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名4.TabIndex = 3
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(473, 88)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名3.TabIndex = 3
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(391, 88)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名2.TabIndex = 3
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "氏名", True))
        Me.txt氏名1.Location = New System.Drawing.Point(310, 88)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(77, 12)
        Me.txt氏名1.TabIndex = 3
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(36, 455)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 12)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "メモ１"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(36, 498)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "メモ２"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(116, 391)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "扶養家族数"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(115, 350)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(157, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "厚生年金保険　標準報酬月額"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(115, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(133, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "健康保険　標準報酬月額"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Info
        Me.Label14.Location = New System.Drawing.Point(115, 286)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "非課税分交通費"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Info
        Me.Label13.Location = New System.Drawing.Point(115, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "課税分交通費"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Info
        Me.Label11.Location = New System.Drawing.Point(115, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "業務手当"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(117, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "深夜残業単価"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Info
        Me.Label6.Location = New System.Drawing.Point(117, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "家族手当"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(117, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "基本給（月給）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(49, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "基本給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape227, Me.RectangleShape206, Me.RectangleShape205, Me.RectangleShape184, Me.RectangleShape183, Me.RectangleShape162, Me.RectangleShape161, Me.RectangleShape140, Me.RectangleShape139, Me.RectangleShape118, Me.RectangleShape117, Me.RectangleShape96, Me.RectangleShape95, Me.RectangleShape74, Me.RectangleShape73, Me.RectangleShape52, Me.RectangleShape51, Me.RectangleShape50, Me.RectangleShape49, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape23, Me.RectangleShape20, Me.RectangleShape11, Me.RectangleShape2, Me.RectangleShape1, Me.RectangleShape7, Me.RectangleShape270, Me.RectangleShape269, Me.RectangleShape268, Me.RectangleShape267, Me.RectangleShape266, Me.RectangleShape265, Me.RectangleShape264, Me.RectangleShape263, Me.RectangleShape262, Me.RectangleShape261, Me.RectangleShape260, Me.RectangleShape259, Me.RectangleShape258, Me.RectangleShape257, Me.RectangleShape256, Me.RectangleShape255, Me.RectangleShape254, Me.RectangleShape253, Me.RectangleShape252, Me.RectangleShape251, Me.RectangleShape248, Me.RectangleShape247, Me.RectangleShape246, Me.RectangleShape245, Me.RectangleShape244, Me.RectangleShape243, Me.RectangleShape242, Me.RectangleShape241, Me.RectangleShape240, Me.RectangleShape239, Me.RectangleShape238, Me.RectangleShape237, Me.RectangleShape236, Me.RectangleShape235, Me.RectangleShape234, Me.RectangleShape233, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape226, Me.RectangleShape225, Me.RectangleShape224, Me.RectangleShape223, Me.RectangleShape222, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape219, Me.RectangleShape218, Me.RectangleShape217, Me.RectangleShape216, Me.RectangleShape215, Me.RectangleShape214, Me.RectangleShape213, Me.RectangleShape212, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape208, Me.RectangleShape207, Me.RectangleShape204, Me.RectangleShape203, Me.RectangleShape202, Me.RectangleShape201, Me.RectangleShape200, Me.RectangleShape199, Me.RectangleShape198, Me.RectangleShape197, Me.RectangleShape196, Me.RectangleShape195, Me.RectangleShape194, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape182, Me.RectangleShape181, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape178, Me.RectangleShape177, Me.RectangleShape176, Me.RectangleShape175, Me.RectangleShape174, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape169, Me.RectangleShape168, Me.RectangleShape167, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape163, Me.RectangleShape160, Me.RectangleShape159, Me.RectangleShape158, Me.RectangleShape157, Me.RectangleShape156, Me.RectangleShape155, Me.RectangleShape154, Me.RectangleShape153, Me.RectangleShape152, Me.RectangleShape151, Me.RectangleShape150, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape138, Me.RectangleShape137, Me.RectangleShape136, Me.RectangleShape135, Me.RectangleShape134, Me.RectangleShape133, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape128, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape124, Me.RectangleShape123, Me.RectangleShape122, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape116, Me.RectangleShape115, Me.RectangleShape114, Me.RectangleShape113, Me.RectangleShape112, Me.RectangleShape111, Me.RectangleShape110, Me.RectangleShape109, Me.RectangleShape108, Me.RectangleShape107, Me.RectangleShape106, Me.RectangleShape105, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape79, Me.RectangleShape78, Me.RectangleShape77, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape72, Me.RectangleShape71, Me.RectangleShape70, Me.RectangleShape69, Me.RectangleShape68, Me.RectangleShape67, Me.RectangleShape66, Me.RectangleShape65, Me.RectangleShape64, Me.RectangleShape63, Me.RectangleShape62, Me.RectangleShape61, Me.RectangleShape60, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape15, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape12, Me.RectangleShape8, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1234, 597)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape227
        '
        Me.RectangleShape227.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape227.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape227.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape227.Location = New System.Drawing.Point(1044, 533)
        Me.RectangleShape227.Name = "RectangleShape1"
        Me.RectangleShape227.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape206
        '
        Me.RectangleShape206.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape206.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape206.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape206.Location = New System.Drawing.Point(1044, 491)
        Me.RectangleShape206.Name = "RectangleShape1"
        Me.RectangleShape206.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape205
        '
        Me.RectangleShape205.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape205.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape205.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape205.Location = New System.Drawing.Point(1044, 449)
        Me.RectangleShape205.Name = "RectangleShape1"
        Me.RectangleShape205.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape184
        '
        Me.RectangleShape184.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape184.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape184.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape184.Location = New System.Drawing.Point(1044, 428)
        Me.RectangleShape184.Name = "RectangleShape1"
        Me.RectangleShape184.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape183
        '
        Me.RectangleShape183.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape183.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape183.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape183.Location = New System.Drawing.Point(1044, 407)
        Me.RectangleShape183.Name = "RectangleShape1"
        Me.RectangleShape183.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape162
        '
        Me.RectangleShape162.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape162.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape162.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape162.Location = New System.Drawing.Point(1044, 386)
        Me.RectangleShape162.Name = "RectangleShape1"
        Me.RectangleShape162.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape161
        '
        Me.RectangleShape161.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape161.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape161.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape161.Location = New System.Drawing.Point(1044, 365)
        Me.RectangleShape161.Name = "RectangleShape1"
        Me.RectangleShape161.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape140
        '
        Me.RectangleShape140.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape140.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape140.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape140.Location = New System.Drawing.Point(1044, 344)
        Me.RectangleShape140.Name = "RectangleShape1"
        Me.RectangleShape140.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape139
        '
        Me.RectangleShape139.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape139.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape139.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape139.Location = New System.Drawing.Point(1044, 323)
        Me.RectangleShape139.Name = "RectangleShape1"
        Me.RectangleShape139.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape118
        '
        Me.RectangleShape118.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape118.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape118.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape118.Location = New System.Drawing.Point(1044, 302)
        Me.RectangleShape118.Name = "RectangleShape1"
        Me.RectangleShape118.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape117
        '
        Me.RectangleShape117.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape117.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape117.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape117.Location = New System.Drawing.Point(1044, 281)
        Me.RectangleShape117.Name = "RectangleShape1"
        Me.RectangleShape117.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape96
        '
        Me.RectangleShape96.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape96.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape96.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape96.Location = New System.Drawing.Point(1044, 260)
        Me.RectangleShape96.Name = "RectangleShape1"
        Me.RectangleShape96.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape95
        '
        Me.RectangleShape95.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape95.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape95.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape95.Location = New System.Drawing.Point(1044, 239)
        Me.RectangleShape95.Name = "RectangleShape1"
        Me.RectangleShape95.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape74
        '
        Me.RectangleShape74.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape74.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape74.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape74.Location = New System.Drawing.Point(1044, 218)
        Me.RectangleShape74.Name = "RectangleShape1"
        Me.RectangleShape74.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape73
        '
        Me.RectangleShape73.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape73.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape73.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape73.Location = New System.Drawing.Point(1044, 197)
        Me.RectangleShape73.Name = "RectangleShape1"
        Me.RectangleShape73.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape52
        '
        Me.RectangleShape52.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape52.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape52.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape52.Location = New System.Drawing.Point(1044, 176)
        Me.RectangleShape52.Name = "RectangleShape1"
        Me.RectangleShape52.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape51
        '
        Me.RectangleShape51.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape51.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape51.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape51.Location = New System.Drawing.Point(1044, 155)
        Me.RectangleShape51.Name = "RectangleShape1"
        Me.RectangleShape51.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape50
        '
        Me.RectangleShape50.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape50.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape50.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape50.Location = New System.Drawing.Point(1044, 134)
        Me.RectangleShape50.Name = "RectangleShape1"
        Me.RectangleShape50.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape49
        '
        Me.RectangleShape49.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape49.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape49.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape49.Location = New System.Drawing.Point(1044, 113)
        Me.RectangleShape49.Name = "RectangleShape1"
        Me.RectangleShape49.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(1044, 72)
        Me.RectangleShape28.Name = "RectangleShape1"
        Me.RectangleShape28.Size = New System.Drawing.Size(82, 41)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape27.Location = New System.Drawing.Point(26, 533)
        Me.RectangleShape27.Name = "RectangleShape1"
        Me.RectangleShape27.Size = New System.Drawing.Size(276, 42)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(26, 491)
        Me.RectangleShape26.Name = "RectangleShape1"
        Me.RectangleShape26.Size = New System.Drawing.Size(276, 42)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.Location = New System.Drawing.Point(26, 407)
        Me.RectangleShape23.Name = "RectangleShape1"
        Me.RectangleShape23.Size = New System.Drawing.Size(84, 42)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape20.Location = New System.Drawing.Point(26, 386)
        Me.RectangleShape20.Name = "RectangleShape1"
        Me.RectangleShape20.Size = New System.Drawing.Size(84, 21)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(26, 281)
        Me.RectangleShape11.Name = "RectangleShape1"
        Me.RectangleShape11.Size = New System.Drawing.Size(84, 21)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(26, 218)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(84, 63)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape1.Location = New System.Drawing.Point(26, 155)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(84, 63)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(26, 71)
        Me.RectangleShape7.Name = "RectangleShape1"
        Me.RectangleShape7.Size = New System.Drawing.Size(276, 42)
        '
        'RectangleShape270
        '
        Me.RectangleShape270.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape270.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape270.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape270.Location = New System.Drawing.Point(1133, 533)
        Me.RectangleShape270.Name = "RectangleShape1"
        Me.RectangleShape270.Size = New System.Drawing.Size(82, 42)
        '
        'RectangleShape269
        '
        Me.RectangleShape269.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape269.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape269.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
