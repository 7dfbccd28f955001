Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(334, 3)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmd保存ボ
        '
        Me.cmd保存ボ.BackColor = System.Drawing.SystemColors.Control
        Me.cmd保存ボ.Location = New System.Drawing.Point(463, 3)
        Me.cmd保存ボ.Name = "cmd保存ボ"
        Me.cmd保存ボ.Size = New System.Drawing.Size(60, 28)
        Me.cmd保存ボ.TabIndex = 1
        Me.cmd保存ボ.Text = "保　存"
        Me.cmd保存ボ.UseVisualStyleBackColor = False
        '
        'cmd保護
        '
        Me.cmd保護.BackColor = System.Drawing.SystemColors.Control
        Me.cmd保護.Location = New System.Drawing.Point(404, 3)
        Me.cmd保護.Name = "cmd保護"
        Me.cmd保護.Size = New System.Drawing.Size(60, 28)
        Me.cmd保護.TabIndex = 1
        Me.cmd保護.Text = "保　護"
        Me.cmd保護.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.Location = New System.Drawing.Point(70, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Location = New System.Drawing.Point(32, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton9.Location = New System.Drawing.Point(164, 5)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "9"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton7.Location = New System.Drawing.Point(126, 5)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = "7"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton5.Location = New System.Drawing.Point(89, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "5"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton3.Location = New System.Drawing.Point(51, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(196, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 15)
        Me.Label7.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(39, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 43)
        Me.Panel1.TabIndex = 34
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.実施月)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入10)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入2)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入6)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入3)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入7)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入9)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入5)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入4)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入8)
        Me.Panel2.Controls.Add(Me.chk介護保険該当10)
        Me.Panel2.Controls.Add(Me.chk介護保険該当2)
        Me.Panel2.Controls.Add(Me.chk介護保険該当3)
        Me.Panel2.Controls.Add(Me.chk介護保険該当9)
        Me.Panel2.Controls.Add(Me.chk介護保険該当4)
        Me.Panel2.Controls.Add(Me.chk介護保険該当8)
        Me.Panel2.Controls.Add(Me.chk介護保険該当5)
        Me.Panel2.Controls.Add(Me.chk介護保険該当7)
        Me.Panel2.Controls.Add(Me.chk介護保険該当6)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入1)
        Me.Panel2.Controls.Add(Me.chk介護保険該当1)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入10)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入9)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入8)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入7)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入6)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入5)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入4)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入3)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入2)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.txt差引支給額2)
        Me.Panel2.Controls.Add(Me.txt差引支給額3)
        Me.Panel2.Controls.Add(Me.txt差引支給額9)
        Me.Panel2.Controls.Add(Me.txt差引支給額5)
        Me.Panel2.Controls.Add(Me.txt差引支給額10)
        Me.Panel2.Controls.Add(Me.txt差引支給額4)
        Me.Panel2.Controls.Add(Me.txt差引支給額8)
        Me.Panel2.Controls.Add(Me.txt差引支給額合計)
        Me.Panel2.Controls.Add(Me.txt差引支給額6)
        Me.Panel2.Controls.Add(Me.txt差引支給額7)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額2)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額3)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額5)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額4)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額合計)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額7)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額6)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額8)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額10)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額9)
        Me.Panel2.Controls.Add(Me.txt税還付2)
        Me.Panel2.Controls.Add(Me.txt税還付3)
        Me.Panel2.Controls.Add(Me.txt税還付4)
        Me.Panel2.Controls.Add(Me.txt税還付7)
        Me.Panel2.Controls.Add(Me.txt税還付8)
        Me.Panel2.Controls.Add(Me.txt税還付9)
        Me.Panel2.Controls.Add(Me.txt税還付10)
        Me.Panel2.Controls.Add(Me.txt税還付6)
        Me.Panel2.Controls.Add(Me.txt税還付合計)
        Me.Panel2.Controls.Add(Me.txt税還付5)
        Me.Panel2.Controls.Add(Me.txt総控除額2)
        Me.Panel2.Controls.Add(Me.txt総控除額3)
        Me.Panel2.Controls.Add(Me.txt総控除額7)
        Me.Panel2.Controls.Add(Me.txt総控除額9)
        Me.Panel2.Controls.Add(Me.txt総控除額6)
        Me.Panel2.Controls.Add(Me.txt総控除額5)
        Me.Panel2.Controls.Add(Me.txt総控除額合計)
        Me.Panel2.Controls.Add(Me.txt総控除額10)
        Me.Panel2.Controls.Add(Me.txt総控除額8)
        Me.Panel2.Controls.Add(Me.txt総控除額4)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計2)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計3)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計9)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計5)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計10)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計4)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計8)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計の合計)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計6)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計7)
        Me.Panel2.Controls.Add(Me.txt住民税2)
        Me.Panel2.Controls.Add(Me.txt住民税3)
        Me.Panel2.Controls.Add(Me.txt住民税4)
        Me.Panel2.Controls.Add(Me.txt住民税7)
        Me.Panel2.Controls.Add(Me.txt住民税8)
        Me.Panel2.Controls.Add(Me.txt住民税9)
        Me.Panel2.Controls.Add(Me.txt住民税10)
        Me.Panel2.Controls.Add(Me.txt住民税6)
        Me.Panel2.Controls.Add(Me.txt住民税合計)
        Me.Panel2.Controls.Add(Me.txt住民税5)
        Me.Panel2.Controls.Add(Me.txt源泉所得税2)
        Me.Panel2.Controls.Add(Me.txt源泉所得税5)
        Me.Panel2.Controls.Add(Me.txt源泉所得税合計)
        Me.Panel2.Controls.Add(Me.txt源泉所得税6)
        Me.Panel2.Controls.Add(Me.txt源泉所得税10)
        Me.Panel2.Controls.Add(Me.txt源泉所得税9)
        Me.Panel2.Controls.Add(Me.txt源泉所得税8)
        Me.Panel2.Controls.Add(Me.txt源泉所得税7)
        Me.Panel2.Controls.Add(Me.txt源泉所得税4)
        Me.Panel2.Controls.Add(Me.txt源泉所得税3)
        Me.Panel2.Controls.Add(Me.TextBox202)
        Me.Panel2.Controls.Add(Me.TextBox201)
        Me.Panel2.Controls.Add(Me.TextBox193)
        Me.Panel2.Controls.Add(Me.TextBox200)
        Me.Panel2.Controls.Add(Me.TextBox194)
        Me.Panel2.Controls.Add(Me.TextBox199)
        Me.Panel2.Controls.Add(Me.TextBox195)
        Me.Panel2.Controls.Add(Me.TextBox198)
        Me.Panel2.Controls.Add(Me.TextBox196)
        Me.Panel2.Controls.Add(Me.TextBox197)
        Me.Panel2.Controls.Add(Me.txt課税対象額2)
        Me.Panel2.Controls.Add(Me.txt課税対象額5)
        Me.Panel2.Controls.Add(Me.txt課税対象額9)
        Me.Panel2.Controls.Add(Me.txt課税対象額3)
        Me.Panel2.Controls.Add(Me.txt課税対象額8)
        Me.Panel2.Controls.Add(Me.txt課税対象額合計)
        Me.Panel2.Controls.Add(Me.txt課税対象額10)
        Me.Panel2.Controls.Add(Me.txt課税対象額4)
        Me.Panel2.Controls.Add(Me.txt課税対象額7)
        Me.Panel2.Controls.Add(Me.txt課税対象額6)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計2)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計5)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計3)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計の合計)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計4)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計6)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計7)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計10)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計8)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計9)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額2)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額5)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額合計)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額6)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額10)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額9)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額8)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額7)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額4)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額3)
        Me.Panel2.Controls.Add(Me.txt雇用保険料2)
        Me.Panel2.Controls.Add(Me.txt雇用保険料5)
        Me.Panel2.Controls.Add(Me.txt雇用保険料6)
        Me.Panel2.Controls.Add(Me.txt雇用保険料9)
        Me.Panel2.Controls.Add(Me.txt雇用保険料7)
        Me.Panel2.Controls.Add(Me.txt雇用保険料3)
        Me.Panel2.Controls.Add(Me.txt雇用保険料4)
        Me.Panel2.Controls.Add(Me.txt雇用保険料8)
        Me.Panel2.Controls.Add(Me.txt雇用保険料10)
        Me.Panel2.Controls.Add(Me.txt雇用保険料合計)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料2)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料5)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料9)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料3)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料8)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料合計)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料10)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料4)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料7)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料6)
        Me.Panel2.Controls.Add(Me.txt介護保険料2)
        Me.Panel2.Controls.Add(Me.txt介護保険料5)
        Me.Panel2.Controls.Add(Me.txt介護保険料3)
        Me.Panel2.Controls.Add(Me.txt介護保険料合計)
        Me.Panel2.Controls.Add(Me.txt介護保険料4)
        Me.Panel2.Controls.Add(Me.txt介護保険料6)
        Me.Panel2.Controls.Add(Me.txt介護保険料7)
        Me.Panel2.Controls.Add(Me.txt介護保険料10)
        Me.Panel2.Controls.Add(Me.txt介護保険料8)
        Me.Panel2.Controls.Add(Me.txt介護保険料9)
        Me.Panel2.Controls.Add(Me.txt健康保険料2)
        Me.Panel2.Controls.Add(Me.txt健康保険料5)
        Me.Panel2.Controls.Add(Me.txt健康保険料合計)
        Me.Panel2.Controls.Add(Me.txt健康保険料6)
        Me.Panel2.Controls.Add(Me.txt健康保険料10)
        Me.Panel2.Controls.Add(Me.txt健康保険料9)
        Me.Panel2.Controls.Add(Me.txt健康保険料8)
        Me.Panel2.Controls.Add(Me.txt健康保険料7)
        Me.Panel2.Controls.Add(Me.txt健康保険料4)
        Me.Panel2.Controls.Add(Me.txt健康保険料3)
        Me.Panel2.Controls.Add(Me.txt総支給額2)
        Me.Panel2.Controls.Add(Me.txt総支給額5)
        Me.Panel2.Controls.Add(Me.txt総支給額6)
        Me.Panel2.Controls.Add(Me.txt総支給額9)
        Me.Panel2.Controls.Add(Me.txt総支給額7)
        Me.Panel2.Controls.Add(Me.txt総支給額3)
        Me.Panel2.Controls.Add(Me.txt総支給額4)
        Me.Panel2.Controls.Add(Me.txt総支給額8)
        Me.Panel2.Controls.Add(Me.txt総支給額10)
        Me.Panel2.Controls.Add(Me.txt総支給額合計)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分2)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分5)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分9)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分3)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分8)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分合計)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分10)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分4)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分7)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分6)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計2)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計5)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計の合計)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計6)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計10)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計9)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計8)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計7)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計4)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計3)
        Me.Panel2.Controls.Add(Me.txt差引支給額1)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額1)
        Me.Panel2.Controls.Add(Me.txt税還付1)
        Me.Panel2.Controls.Add(Me.txt総控除額1)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計1)
        Me.Panel2.Controls.Add(Me.txt住民税1)
        Me.Panel2.Controls.Add(Me.txt源泉所得税1)
        Me.Panel2.Controls.Add(Me.txt課税対象額1)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計1)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額1)
        Me.Panel2.Controls.Add(Me.txt雇用保険料1)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料1)
        Me.Panel2.Controls.Add(Me.txt介護保険料1)
        Me.Panel2.Controls.Add(Me.txt健康保険料1)
        Me.Panel2.Controls.Add(Me.txt総支給額1)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分1)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計1)
        Me.Panel2.Controls.Add(Me.txt賞与額合計)
        Me.Panel2.Controls.Add(Me.txt賞与額10)
        Me.Panel2.Controls.Add(Me.txt賞与額1)
        Me.Panel2.Controls.Add(Me.txt賞与額9)
        Me.Panel2.Controls.Add(Me.txt賞与額2)
        Me.Panel2.Controls.Add(Me.txt賞与額6)
        Me.Panel2.Controls.Add(Me.txt賞与額3)
        Me.Panel2.Controls.Add(Me.txt賞与額8)
        Me.Panel2.Controls.Add(Me.txt賞与額4)
        Me.Panel2.Controls.Add(Me.txt賞与額7)
        Me.Panel2.Controls.Add(Me.txt賞与額5)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率合計)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率10)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率8)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率4)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率1)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率3)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率7)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率9)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率6)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率5)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率2)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額合計)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額10)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額4)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額3)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額9)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額5)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額2)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額6)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額7)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額1)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額8)
        Me.Panel2.Controls.Add(Me.txt扶養家族数合計)
        Me.Panel2.Controls.Add(Me.txt扶養家族数10)
        Me.Panel2.Controls.Add(Me.txt扶養家族数3)
        Me.Panel2.Controls.Add(Me.txt扶養家族数5)
        Me.Panel2.Controls.Add(Me.txt扶養家族数6)
        Me.Panel2.Controls.Add(Me.txt扶養家族数1)
        Me.Panel2.Controls.Add(Me.txt扶養家族数8)
        Me.Panel2.Controls.Add(Me.txt扶養家族数7)
        Me.Panel2.Controls.Add(Me.txt扶養家族数2)
        Me.Panel2.Controls.Add(Me.txt扶養家族数9)
        Me.Panel2.Controls.Add(Me.txt扶養家族数4)
        Me.Panel2.Controls.Add(Me.txt雇用保険に加入合計)
        Me.Panel2.Controls.Add(Me.txt介護保険該当合計)
        Me.Panel2.Controls.Add(Me.txt介護保険該当10)
        Me.Panel2.Controls.Add(Me.txt介護保険該当9)
        Me.Panel2.Controls.Add(Me.txt介護保険該当2)
        Me.Panel2.Controls.Add(Me.txt介護保険該当6)
        Me.Panel2.Controls.Add(Me.txt介護保険該当3)
        Me.Panel2.Controls.Add(Me.txt介護保険該当8)
        Me.Panel2.Controls.Add(Me.txt介護保険該当4)
        Me.Panel2.Controls.Add(Me.txt介護保険該当7)
        Me.Panel2.Controls.Add(Me.txt介護保険該当5)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入合計)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入10)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入9)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入6)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入8)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入7)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入5)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入4)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入3)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入2)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.txt氏名10)
        Me.Panel2.Controls.Add(Me.txt氏名9)
        Me.Panel2.Controls.Add(Me.txt氏名6)
        Me.Panel2.Controls.Add(Me.txt氏名8)
        Me.Panel2.Controls.Add(Me.txt氏名7)
        Me.Panel2.Controls.Add(Me.txt氏名5)
        Me.Panel2.Controls.Add(Me.txt氏名4)
        Me.Panel2.Controls.Add(Me.txt氏名3)
        Me.Panel2.Controls.Add(Me.txt氏名2)
        Me.Panel2.Controls.Add(Me.txt氏名1)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Location = New System.Drawing.Point(22, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1218, 592)
        Me.Panel2.TabIndex = 36
        '
        '実施月
        '
        Me.実施月.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.実施月.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "支給年月", True))
        Me.実施月.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.実施月.FormattingEnabled = True
        Me.実施月.Items.AddRange(New Object() {"7月度", "12月度"})
        Me.実施月.Location = New System.Drawing.Point(25, 15)
        Me.実施月.Name = "実施月"
        Me.実施月.Size = New System.Drawing.Size(87, 23)
        Me.実施月.TabIndex = 31
        '
        '賞与BindingSource
        '
        Me.賞与BindingSource.DataMember = "賞与"
        Me.賞与BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'chk健康保険厚生年金加入10
        '
        Me.chk健康保険厚生年金加入10.AutoSize = True
        Me.chk健康保険厚生年金加入10.Location = New System.Drawing.Point(1062, 43)
        Me.chk健康保険厚生年金加入10.Name = "chk健康保険厚生年金加入10"
        Me.chk健康保険厚生年金加入10.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入10.TabIndex = 30
        Me.chk健康保険厚生年金加入10.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入2
        '
        Me.chk健康保険厚生年金加入2.AutoSize = True
        Me.chk健康保険厚生年金加入2.Location = New System.Drawing.Point(422, 43)
        Me.chk健康保険厚生年金加入2.Name = "chk健康保険厚生年金加入2"
        Me.chk健康保険厚生年金加入2.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入2.TabIndex = 30
        Me.chk健康保険厚生年金加入2.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入6
        '
        Me.chk健康保険厚生年金加入6.AutoSize = True
        Me.chk健康保険厚生年金加入6.Location = New System.Drawing.Point(742, 43)
        Me.chk健康保険厚生年金加入6.Name = "chk健康保険厚生年金加入6"
        Me.chk健康保険厚生年金加入6.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入6.TabIndex = 30
        Me.chk健康保険厚生年金加入6.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入3
        '
        Me.chk健康保険厚生年金加入3.AutoSize = True
        Me.chk健康保険厚生年金加入3.Location = New System.Drawing.Point(505, 43)
        Me.chk健康保険厚生年金加入3.Name = "chk健康保険厚生年金加入3"
        Me.chk健康保険厚生年金加入3.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入3.TabIndex = 30
        Me.chk健康保険厚生年金加入3.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入7
        '
        Me.chk健康保険厚生年金加入7.AutoSize = True
        Me.chk健康保険厚生年金加入7.Location = New System.Drawing.Point(823, 43)
        Me.chk健康保険厚生年金加入7.Name = "chk健康保険厚生年金加入7"
        Me.chk健康保険厚生年金加入7.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入7.TabIndex = 30
        Me.chk健康保険厚生年金加入7.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入9
        '
        Me.chk健康保険厚生年金加入9.AutoSize = True
        Me.chk健康保険厚生年金加入9.Location = New System.Drawing.Point(982, 43)
        Me.chk健康保険厚生年金加入9.Name = "chk健康保険厚生年金加入9"
        Me.chk健康保険厚生年金加入9.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入9.TabIndex = 30
        Me.chk健康保険厚生年金加入9.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入5
        '
        Me.chk健康保険厚生年金加入5.AutoSize = True
        Me.chk健康保険厚生年金加入5.Location = New System.Drawing.Point(661, 43)
        Me.chk健康保険厚生年金加入5.Name = "chk健康保険厚生年金加入5"
        Me.chk健康保険厚生年金加入5.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入5.TabIndex = 30
        Me.chk健康保険厚生年金加入5.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入4
        '
        Me.chk健康保険厚生年金加入4.AutoSize = True
        Me.chk健康保険厚生年金加入4.Location = New System.Drawing.Point(584, 43)
        Me.chk健康保険厚生年金加入4.Name = "chk健康保険厚生年金加入4"
        Me.chk健康保険厚生年金加入4.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入4.TabIndex = 30
        Me.chk健康保険厚生年金加入4.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入8
        '
        Me.chk健康保険厚生年金加入8.AutoSize = True
        Me.chk健康保険厚生年金加入8.Location = New System.Drawing.Point(903, 43)
        Me.chk健康保険厚生年金加入8.Name = "chk健康保険厚生年金加入8"
        Me.chk健康保険厚生年金加入8.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入8.TabIndex = 30
        Me.chk健康保険厚生年金加入8.UseVisualStyleBackColor = True
        '
        'chk介護保険該当10
        '
        Me.chk介護保険該当10.AutoSize = True
        Me.chk介護保険該当10.Location = New System.Drawing.Point(1062, 61)
        Me.chk介護保険該当10.Name = "chk介護保険該当10"
        Me.chk介護保険該当10.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当10.TabIndex = 30
        Me.chk介護保険該当10.UseVisualStyleBackColor = True
        '
        'chk介護保険該当2
        '
        Me.chk介護保険該当2.AutoSize = True
        Me.chk介護保険該当2.Location = New System.Drawing.Point(422, 61)
        Me.chk介護保険該当2.Name = "chk介護保険該当2"
        Me.chk介護保険該当2.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当2.TabIndex = 30
        Me.chk介護保険該当2.UseVisualStyleBackColor = True
        '
        'chk介護保険該当3
        '
        Me.chk介護保険該当3.AutoSize = True
        Me.chk介護保険該当3.Location = New System.Drawing.Point(505, 61)
        Me.chk介護保険該当3.Name = "chk介護保険該当3"
        Me.chk介護保険該当3.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当3.TabIndex = 30
        Me.chk介護保険該当3.UseVisualStyleBackColor = True
        '
        'chk介護保険該当9
        '
        Me.chk介護保険該当9.AutoSize = True
        Me.chk介護保険該当9.Location = New System.Drawing.Point(982, 61)
        Me.chk介護保険該当9.Name = "chk介護保険該当9"
        Me.chk介護保険該当9.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当9.TabIndex = 30
        Me.chk介護保険該当9.UseVisualStyleBackColor = True
        '
        'chk介護保険該当4
        '
        Me.chk介護保険該当4.AutoSize = True
        Me.chk介護保険該当4.Location = New System.Drawing.Point(584, 61)
        Me.chk介護保険該当4.Name = "chk介護保険該当4"
        Me.chk介護保険該当4.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当4.TabIndex = 30
        Me.chk介護保険該当4.UseVisualStyleBackColor = True
        '
        'chk介護保険該当8
        '
        Me.chk介護保険該当8.AutoSize = True
        Me.chk介護保険該当8.Location = New System.Drawing.Point(903, 61)
        Me.chk介護保険該当8.Name = "chk介護保険該当8"
        Me.chk介護保険該当8.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当8.TabIndex = 30
        Me.chk介護保険該当8.UseVisualStyleBackColor = True
        '
        'chk介護保険該当5
        '
        Me.chk介護保険該当5.AutoSize = True
        Me.chk介護保険該当5.Location = New System.Drawing.Point(661, 61)
        Me.chk介護保険該当5.Name = "chk介護保険該当5"
        Me.chk介護保険該当5.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当5.TabIndex = 30
        Me.chk介護保険該当5.UseVisualStyleBackColor = True
        '
        'chk介護保険該当7
        '
        Me.chk介護保険該当7.AutoSize = True
        Me.chk介護保険該当7.Location = New System.Drawing.Point(823, 61)
        Me.chk介護保険該当7.Name = "chk介護保険該当7"
        Me.chk介護保険該当7.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当7.TabIndex = 30
        Me.chk介護保険該当7.UseVisualStyleBackColor = True
        '
        'chk介護保険該当6
        '
        Me.chk介護保険該当6.AutoSize = True
        Me.chk介護保険該当6.Location = New System.Drawing.Point(742, 61)
        Me.chk介護保険該当6.Name = "chk介護保険該当6"
        Me.chk介護保険該当6.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当6.TabIndex = 30
        Me.chk介護保険該当6.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入1
        '
        Me.chk健康保険厚生年金加入1.AutoSize = True
        Me.chk健康保険厚生年金加入1.Location = New System.Drawing.Point(343, 43)
        Me.chk健康保険厚生年金加入1.Name = "chk健康保険厚生年金加入1"
        Me.chk健康保険厚生年金加入1.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入1.TabIndex = 30
        Me.chk健康保険厚生年金加入1.UseVisualStyleBackColor = True
        '
        'chk介護保険該当1
        '
        Me.chk介護保険該当1.AutoSize = True
        Me.chk介護保険該当1.Location = New System.Drawing.Point(343, 61)
        Me.chk介護保険該当1.Name = "chk介護保険該当1"
        Me.chk介護保険該当1.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当1.TabIndex = 30
        Me.chk介護保険該当1.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入10
        '
        Me.chk雇用保険に加入10.AutoSize = True
        Me.chk雇用保険に加入10.Location = New System.Drawing.Point(1062, 79)
        Me.chk雇用保険に加入10.Name = "chk雇用保険に加入10"
        Me.chk雇用保険に加入10.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入10.TabIndex = 30
        Me.chk雇用保険に加入10.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入9
        '
        Me.chk雇用保険に加入9.AutoSize = True
        Me.chk雇用保険に加入9.Location = New System.Drawing.Point(982, 79)
        Me.chk雇用保険に加入9.Name = "chk雇用保険に加入9"
        Me.chk雇用保険に加入9.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入9.TabIndex = 30
        Me.chk雇用保険に加入9.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入8
        '
        Me.chk雇用保険に加入8.AutoSize = True
        Me.chk雇用保険に加入8.Location = New System.Drawing.Point(903, 79)
        Me.chk雇用保険に加入8.Name = "chk雇用保険に加入8"
        Me.chk雇用保険に加入8.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入8.TabIndex = 30
        Me.chk雇用保険に加入8.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入7
        '
        Me.chk雇用保険に加入7.AutoSize = True
        Me.chk雇用保険に加入7.Location = New System.Drawing.Point(823, 79)
        Me.chk雇用保険に加入7.Name = "chk雇用保険に加入7"
        Me.chk雇用保険に加入7.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入7.TabIndex = 30
        Me.chk雇用保険に加入7.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入6
        '
        Me.chk雇用保険に加入6.AutoSize = True
        Me.chk雇用保険に加入6.Location = New System.Drawing.Point(742, 79)
        Me.chk雇用保険に加入6.Name = "chk雇用保険に加入6"
        Me.chk雇用保険に加入6.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入6.TabIndex = 30
        Me.chk雇用保険に加入6.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入5
        '
        Me.chk雇用保険に加入5.AutoSize = True
        Me.chk雇用保険に加入5.Location = New System.Drawing.Point(661, 79)
        Me.chk雇用保険に加入5.Name = "chk雇用保険に加入5"
        Me.chk雇用保険に加入5.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入5.TabIndex = 30
        Me.chk雇用保険に加入5.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入4
        '
        Me.chk雇用保険に加入4.AutoSize = True
        Me.chk雇用保険に加入4.Location = New System.Drawing.Point(584, 79)
        Me.chk雇用保険に加入4.Name = "chk雇用保険に加入4"
        Me.chk雇用保険に加入4.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入4.TabIndex = 30
        Me.chk雇用保険に加入4.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入3
        '
        Me.chk雇用保険に加入3.AutoSize = True
        Me.chk雇用保険に加入3.Location = New System.Drawing.Point(505, 79)
        Me.chk雇用保険に加入3.Name = "chk雇用保険に加入3"
        Me.chk雇用保険に加入3.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入3.TabIndex = 30
        Me.chk雇用保険に加入3.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入2
        '
        Me.chk雇用保険に加入2.AutoSize = True
        Me.chk雇用保険に加入2.Location = New System.Drawing.Point(422, 79)
        Me.chk雇用保険に加入2.Name = "chk雇用保険に加入2"
        Me.chk雇用保険に加入2.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入2.TabIndex = 30
        Me.chk雇用保険に加入2.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入1
        '
        Me.chk雇用保険に加入1.AutoSize = True
        Me.chk雇用保険に加入1.Location = New System.Drawing.Point(343, 79)
        Me.chk雇用保険に加入1.Name = "chk雇用保険に加入1"
        Me.chk雇用保険に加入1.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入1.TabIndex = 30
        Me.chk雇用保険に加入1.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(143, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(132, 16)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "項　目　＼　氏　名"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
    End Sub

End Class
