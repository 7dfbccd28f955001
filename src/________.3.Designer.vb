Partial Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: (1) 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '(2) 変更するには、Windows フォーム デザイナーを使用します。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txt前月の課税対象額1
        '
        Me.txt前月の課税対象額1.Size = New System.Drawing.Size(72, 12)
        Me.txt前月の課税対象額1.TabIndex = 26
        Me.txt前月の課税対象額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数合計
        '
        Me.txt扶養家族数合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数合計.Location = New System.Drawing.Point(638, 97)
        Me.txt扶養家族数合計.Name = "txt扶養家族数合計"
        Me.txt扶養家族数合計.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数合計.TabIndex = 26
        Me.txt扶養家族数合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数3
        '
        Me.txt扶養家族数3.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数3.Location = New System.Drawing.Point(473, 98)
        Me.txt扶養家族数3.Name = "txt扶養家族数3"
        Me.txt扶養家族数3.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数3.TabIndex = 26
        Me.txt扶養家族数3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数1
        '
        Me.txt扶養家族数1.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数1.Location = New System.Drawing.Point(314, 97)
        Me.txt扶養家族数1.Name = "txt扶養家族数1"
        Me.txt扶養家族数1.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数1.TabIndex = 26
        Me.txt扶養家族数1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数2
        '
        Me.txt扶養家族数2.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数2.Location = New System.Drawing.Point(394, 98)
        Me.txt扶養家族数2.Name = "txt扶養家族数2"
        Me.txt扶養家族数2.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数2.TabIndex = 26
        Me.txt扶養家族数2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養家族数4
        '
        Me.txt扶養家族数4.BackColor = System.Drawing.SystemColors.Control
        Me.txt扶養家族数4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt扶養家族数4.Location = New System.Drawing.Point(554, 97)
        Me.txt扶養家族数4.Name = "txt扶養家族数4"
        Me.txt扶養家族数4.Size = New System.Drawing.Size(72, 12)
        Me.txt扶養家族数4.TabIndex = 26
        Me.txt扶養家族数4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険に加入合計
        '
        Me.txt雇用保険に加入合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険に加入合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険に加入合計.Location = New System.Drawing.Point(638, 79)
        Me.txt雇用保険に加入合計.Name = "txt雇用保険に加入合計"
        Me.txt雇用保険に加入合計.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険に加入合計.TabIndex = 26
        Me.txt雇用保険に加入合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険に加入2
        '
        Me.txt雇用保険に加入2.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険に加入2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険に加入2.Location = New System.Drawing.Point(394, 80)
        Me.txt雇用保険に加入2.Name = "txt雇用保険に加入2"
        Me.txt雇用保険に加入2.Size = New System.Drawing.Size(72, 12)
        Me.txt雇用保険に加入2.TabIndex = 26
        Me.txt雇用保険に加入2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険該当合計
        '
        Me.txt介護保険該当合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険該当合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険該当合計.Location = New System.Drawing.Point(638, 61)
        Me.txt介護保険該当合計.Name = "txt介護保険該当合計"
        Me.txt介護保険該当合計.Size = New System.Drawing.Size(72, 12)
        Me.txt介護保険該当合計.TabIndex = 26
        Me.txt介護保険該当合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険厚生年金加入合計
        '
        Me.txt健康保険厚生年金加入合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険厚生年金加入合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険厚生年金加入合計.Location = New System.Drawing.Point(638, 43)
        Me.txt健康保険厚生年金加入合計.Name = "txt健康保険厚生年金加入合計"
        Me.txt健康保険厚生年金加入合計.Size = New System.Drawing.Size(72, 12)
        Me.txt健康保険厚生年金加入合計.TabIndex = 26
        Me.txt健康保険厚生年金加入合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(655, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 12)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "合　計"
        '
        'txt氏名4
        '
        Me.txt氏名4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名4.Location = New System.Drawing.Point(554, 22)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名4.TabIndex = 24
        Me.txt氏名4.Text = "１２月"
        Me.txt氏名4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名3
        '
        Me.txt氏名3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名3.Location = New System.Drawing.Point(473, 22)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名3.TabIndex = 24
        Me.txt氏名3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名2
        '
        Me.txt氏名2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名2.Location = New System.Drawing.Point(392, 21)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名2.TabIndex = 24
        Me.txt氏名2.Text = "７月"
        Me.txt氏名2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.Location = New System.Drawing.Point(313, 21)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(75, 12)
        Me.txt氏名1.TabIndex = 24
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(119, 529)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 12)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "年末調整不足額"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(119, 511)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 12)
        Me.Label34.TabIndex = 21
        Me.Label34.Text = "税還付"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(119, 475)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(163, 12)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = "税金等控除額の合計　　　　　⑥"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(119, 458)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 12)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "積立金"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(119, 404)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 12)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "住民税"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(119, 386)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 12)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "源泉所得税"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(119, 350)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(163, 12)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "社会保険料控除額の合計　　④"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(119, 332)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 12)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "社会保険料調整額"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(119, 314)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "雇用保険料"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(119, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 12)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "厚生年金保険料"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(119, 279)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "介護保険料"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(119, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 12)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "健康保険料"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(119, 224)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 12)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "その他の非課税分"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(119, 206)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(149, 12)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "賞与及び諸手当の合計　　①"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(119, 151)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "賞与額"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(46, 520)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 12)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "その他"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(17, 548)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(196, 12)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "差引支給額 ( ③　－　⑦  ±　その他 )"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(41, 420)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 24)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "税金等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控除額"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(17, 369)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(265, 12)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "課税対象額　(　①　－　④　)　　　　　　　　　　　 　 ⑤"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(33, 293)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 24)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "社会保険料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　控除額"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(17, 242)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(261, 12)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "総支給額　(　①　＋　②　)　　　　　　　 　　 　  　　③" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(57, 165)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 60)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "賞" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "与" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(41, 83)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 12)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "基本データ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(119, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "課税対象額に対する所得税率"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(119, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "前月の課税対象額"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(119, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "扶養家族数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(119, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "雇用保険に加入"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(119, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "介護保険40歳以上60歳未満に該当"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(119, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "健康保険・厚生年金の加入"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(19, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 13)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "項 目 ＼ 氏 名"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.RectangleShape547, Me.RectangleShape546, Me.RectangleShape545, Me.RectangleShape544, Me.RectangleShape543, Me.RectangleShape542, Me.RectangleShape541, Me.RectangleShape540, Me.RectangleShape539, Me.RectangleShape538, Me.RectangleShape537, Me.RectangleShape536, Me.RectangleShape535, Me.RectangleShape534, Me.RectangleShape533, Me.RectangleShape532, Me.RectangleShape531, Me.RectangleShape530, Me.RectangleShape528, Me.RectangleShape526, Me.RectangleShape525, Me.RectangleShape524, Me.RectangleShape514, Me.RectangleShape509, Me.RectangleShape508, Me.RectangleShape507, Me.RectangleShape506, Me.RectangleShape505, Me.RectangleShape504, Me.RectangleShape503, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape228, Me.RectangleShape227, Me.RectangleShape226, Me.RectangleShape225, Me.RectangleShape224, Me.RectangleShape223, Me.RectangleShape222, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape219, Me.RectangleShape218, Me.RectangleShape217, Me.RectangleShape216, Me.RectangleShape215, Me.RectangleShape213, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape199, Me.RectangleShape194, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape184, Me.RectangleShape183, Me.RectangleShape182, Me.RectangleShape181, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape178, Me.RectangleShape177, Me.RectangleShape176, Me.RectangleShape175, Me.RectangleShape174, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape168, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape154, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape140, Me.RectangleShape139, Me.RectangleShape138, Me.RectangleShape137, Me.RectangleShape136, Me.RectangleShape135, Me.RectangleShape134, Me.RectangleShape133, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape128, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape123, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape109, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape96, Me.RectangleShape95, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape78, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape64, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape48, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape51, Me.RectangleShape49, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape28, Me.RectangleShape26, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape12, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(721, 590)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 115
        Me.LineShape1.X2 = 115
        Me.LineShape1.Y1 = 11
        Me.LineShape1.Y2 = 39
        '
        'RectangleShape547
        '
        Me.RectangleShape547.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape547.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape547.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape547.Location = New System.Drawing.Point(633, 544)
        Me.RectangleShape547.Name = "RectangleShape2"
        Me.RectangleShape547.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape546
        '
        Me.RectangleShape546.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape546.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape546.Location = New System.Drawing.Point(633, 526)
        Me.RectangleShape546.Name = "RectangleShape2"
        Me.RectangleShape546.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape545
        '
        Me.RectangleShape545.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape545.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape545.Location = New System.Drawing.Point(633, 508)
        Me.RectangleShape545.Name = "RectangleShape2"
        Me.RectangleShape545.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape544
        '
        Me.RectangleShape544.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape544.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape544.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape544.Location = New System.Drawing.Point(633, 490)
        Me.RectangleShape544.Name = "RectangleShape2"
        Me.RectangleShape544.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape543
        '
        Me.RectangleShape543.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape543.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape543.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape543.Location = New System.Drawing.Point(633, 472)
        Me.RectangleShape543.Name = "RectangleShape2"
        Me.RectangleShape543.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape542
        '
        Me.RectangleShape542.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape542.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape542.Location = New System.Drawing.Point(633, 454)
        Me.RectangleShape542.Name = "RectangleShape2"
        Me.RectangleShape542.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape541
        '
        Me.RectangleShape541.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape541.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape541.Location = New System.Drawing.Point(633, 436)
        Me.RectangleShape541.Name = "RectangleShape2"
        Me.RectangleShape541.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape540
        '
        Me.RectangleShape540.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape540.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape540.Location = New System.Drawing.Point(633, 418)
        Me.RectangleShape540.Name = "RectangleShape2"
        Me.RectangleShape540.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape539
        '
        Me.RectangleShape539.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape539.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape539.Location = New System.Drawing.Point(633, 400)
        Me.RectangleShape539.Name = "RectangleShape2"
        Me.RectangleShape539.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape538
        '
        Me.RectangleShape538.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape538.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape538.Location = New System.Drawing.Point(633, 382)
        Me.RectangleShape538.Name = "RectangleShape2"
        Me.RectangleShape538.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape537
        '
        Me.RectangleShape537.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape537.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape537.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape537.Location = New System.Drawing.Point(633, 364)
        Me.RectangleShape537.Name = "RectangleShape2"
        Me.RectangleShape537.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape536
        '
        Me.RectangleShape536.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape536.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape536.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape536.Location = New System.Drawing.Point(633, 346)
        Me.RectangleShape536.Name = "RectangleShape2"
        Me.RectangleShape536.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape535
        '
        Me.RectangleShape535.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape535.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape535.Location = New System.Drawing.Point(633, 328)
        Me.RectangleShape535.Name = "RectangleShape2"
        Me.RectangleShape535.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape534
        '
        Me.RectangleShape534.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape534.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape534.Location = New System.Drawing.Point(633, 310)
        Me.RectangleShape534.Name = "RectangleShape2"
        Me.RectangleShape534.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape533
        '
        Me.RectangleShape533.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape533.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape533.Location = New System.Drawing.Point(633, 292)
        Me.RectangleShape533.Name = "RectangleShape2"
        Me.RectangleShape533.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape532
        '
        Me.RectangleShape532.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape532.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape532.Location = New System.Drawing.Point(633, 274)
        Me.RectangleShape532.Name = "RectangleShape2"
        Me.RectangleShape532.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape531
        '
        Me.RectangleShape531.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape531.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape531.Location = New System.Drawing.Point(633, 256)
        Me.RectangleShape531.Name = "RectangleShape2"
        Me.RectangleShape531.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape530
        '
        Me.RectangleShape530.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape530.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape530.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape530.Location = New System.Drawing.Point(633, 238)
        Me.RectangleShape530.Name = "RectangleShape2"
        Me.RectangleShape530.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape528
        '
        Me.RectangleShape528.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape528.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape528.Location = New System.Drawing.Point(633, 220)
        Me.RectangleShape528.Name = "RectangleShape2"
        Me.RectangleShape528.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape526
        '
        Me.RectangleShape526.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape526.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape526.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape526.Location = New System.Drawing.Point(633, 202)
        Me.RectangleShape526.Name = "RectangleShape2"
        Me.RectangleShape526.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape525
        '
        Me.RectangleShape525.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape525.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape525.Location = New System.Drawing.Point(633, 184)
        Me.RectangleShape525.Name = "RectangleShape2"
        Me.RectangleShape525.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape524
        '
        Me.RectangleShape524.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape524.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape524.Location = New System.Drawing.Point(633, 166)
        Me.RectangleShape524.Name = "RectangleShape2"
        Me.RectangleShape524.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape514
        '
        Me.RectangleShape514.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape514.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape514.Location = New System.Drawing.Point(633, 148)
        Me.RectangleShape514.Name = "RectangleShape2"
        Me.RectangleShape514.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape509
        '
        Me.RectangleShape509.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape509.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape509.Location = New System.Drawing.Point(633, 130)
        Me.RectangleShape509.Name = "RectangleShape2"
        Me.RectangleShape509.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape508
        '
        Me.RectangleShape508.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape508.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape508.Location = New System.Drawing.Point(633, 112)
        Me.RectangleShape508.Name = "RectangleShape2"
        Me.RectangleShape508.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape507
        '
        Me.RectangleShape507.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape507.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape507.Location = New System.Drawing.Point(633, 94)
        Me.RectangleShape507.Name = "RectangleShape2"
        Me.RectangleShape507.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape506
        '
        Me.RectangleShape506.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape506.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape506.Location = New System.Drawing.Point(633, 76)
        Me.RectangleShape506.Name = "RectangleShape2"
        Me.RectangleShape506.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape505
        '
        Me.RectangleShape505.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape505.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape505.Location = New System.Drawing.Point(633, 58)
        Me.RectangleShape505.Name = "RectangleShape2"
        Me.RectangleShape505.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape504
        '
        Me.RectangleShape504.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape504.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape504.Location = New System.Drawing.Point(633, 40)
        Me.RectangleShape504.Name = "RectangleShape2"
        Me.RectangleShape504.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape503
        '
        Me.RectangleShape503.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape503.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape503.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape503.Location = New System.Drawing.Point(633, 11)
        Me.RectangleShape503.Name = "RectangleShape1"
        Me.RectangleShape503.Size = New System.Drawing.Size(80, 29)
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
    End Sub
End Class
