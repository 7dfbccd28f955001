Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txt賞与A月2
        '
        Me.txt賞与A月2.Location = New System.Drawing.Point(361, 481)
        Me.txt賞与A月2.Name = "txt賞与A月2"
        Me.txt賞与A月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月2.TabIndex = 3
        Me.txt賞与A月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月2
        '
        Me.txt給与所得税9月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月2.Location = New System.Drawing.Point(463, 348)
        Me.txt給与所得税9月2.Name = "txt給与所得税9月2"
        Me.txt給与所得税9月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月2.TabIndex = 3
        Me.txt給与所得税9月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月2
        '
        Me.txt賞与社会保険A月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月2.Location = New System.Drawing.Point(413, 481)
        Me.txt賞与社会保険A月2.Name = "txt賞与社会保険A月2"
        Me.txt賞与社会保険A月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月2.TabIndex = 3
        Me.txt賞与社会保険A月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月2
        '
        Me.txt給与社会保険9月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月2.Location = New System.Drawing.Point(413, 348)
        Me.txt給与社会保険9月2.Name = "txt給与社会保険9月2"
        Me.txt給与社会保険9月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月2.TabIndex = 3
        Me.txt給与社会保険9月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月2
        '
        Me.txt賞与所得税A月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月2.Location = New System.Drawing.Point(463, 480)
        Me.txt賞与所得税A月2.Name = "txt賞与所得税A月2"
        Me.txt賞与所得税A月2.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月2.TabIndex = 3
        Me.txt賞与所得税A月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月2
        '
        Me.txt給与9月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月2.Location = New System.Drawing.Point(361, 349)
        Me.txt給与9月2.Name = "txt給与9月2"
        Me.txt給与9月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月2.TabIndex = 3
        Me.txt給与9月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計2
        '
        Me.txt給与小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計2.Location = New System.Drawing.Point(361, 433)
        Me.txt給与小計2.Name = "txt給与小計2"
        Me.txt給与小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計2.TabIndex = 3
        Me.txt給与小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月2
        '
        Me.txt給与所得税10月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月2.Location = New System.Drawing.Point(463, 370)
        Me.txt給与所得税10月2.Name = "txt給与所得税10月2"
        Me.txt給与所得税10月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月2.TabIndex = 3
        Me.txt給与所得税10月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計2
        '
        Me.txt給与社会保険小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計2.Location = New System.Drawing.Point(413, 433)
        Me.txt給与社会保険小計2.Name = "txt給与社会保険小計2"
        Me.txt給与社会保険小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計2.TabIndex = 3
        Me.txt給与社会保険小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月2
        '
        Me.txt給与社会保険10月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月2.Location = New System.Drawing.Point(413, 370)
        Me.txt給与社会保険10月2.Name = "txt給与社会保険10月2"
        Me.txt給与社会保険10月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月2.TabIndex = 3
        Me.txt給与社会保険10月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計2
        '
        Me.txt給与所得税小計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計2.Location = New System.Drawing.Point(463, 433)
        Me.txt給与所得税小計2.Name = "txt給与所得税小計2"
        Me.txt給与所得税小計2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計2.TabIndex = 3
        Me.txt給与所得税小計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月2
        '
        Me.txt給与10月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月2.Location = New System.Drawing.Point(361, 371)
        Me.txt給与10月2.Name = "txt給与10月2"
        Me.txt給与10月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月2.TabIndex = 3
        Me.txt給与10月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月2
        '
        Me.txt給与12月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月2.Location = New System.Drawing.Point(361, 412)
        Me.txt給与12月2.Name = "txt給与12月2"
        Me.txt給与12月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月2.TabIndex = 3
        Me.txt給与12月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月2
        '
        Me.txt給与所得税11月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月2.Location = New System.Drawing.Point(463, 390)
        Me.txt給与所得税11月2.Name = "txt給与所得税11月2"
        Me.txt給与所得税11月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月2.TabIndex = 3
        Me.txt給与所得税11月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月2
        '
        Me.txt給与所得税12月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月2.Location = New System.Drawing.Point(463, 412)
        Me.txt給与所得税12月2.Name = "txt給与所得税12月2"
        Me.txt給与所得税12月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月2.TabIndex = 3
        Me.txt給与所得税12月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月2
        '
        Me.txt給与社会保険11月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月2.Location = New System.Drawing.Point(413, 390)
        Me.txt給与社会保険11月2.Name = "txt給与社会保険11月2"
        Me.txt給与社会保険11月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月2.TabIndex = 3
        Me.txt給与社会保険11月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月2
        '
        Me.txt給与社会保険12月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月2.Location = New System.Drawing.Point(413, 411)
        Me.txt給与社会保険12月2.Name = "txt給与社会保険12月2"
        Me.txt給与社会保険12月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月2.TabIndex = 3
        Me.txt給与社会保険12月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月2
        '
        Me.txt給与11月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月2.Location = New System.Drawing.Point(361, 391)
        Me.txt給与11月2.Name = "txt給与11月2"
        Me.txt給与11月2.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月2.TabIndex = 3
        Me.txt給与11月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(152, 542)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 96
        Me.Label25.Text = "月"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(152, 521)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 96
        Me.Label24.Text = "月"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(152, 501)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "月"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(152, 480)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 96
        Me.Label22.Text = "月"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Location = New System.Drawing.Point(61, 528)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 24)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Location = New System.Drawing.Point(61, 489)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 24)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Location = New System.Drawing.Point(102, 586)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 12)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "合" & Global.Microsoft.VisualBasic.ChrW(12288) & "計"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Location = New System.Drawing.Point(102, 565)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "小" & Global.Microsoft.VisualBasic.ChrW(12288) & "計"
        '
        'txt氏名1
        '
        Me.txt氏名1.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "氏名", True))
        Me.txt氏名1.Location = New System.Drawing.Point(212, 76)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(143, 12)
        Me.txt氏名1.TabIndex = 3
        Me.txt氏名1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Location = New System.Drawing.Point(61, 341)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 36)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Location = New System.Drawing.Point(140, 411)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "12月"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Location = New System.Drawing.Point(140, 390)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "11月"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(146, 307)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "7月"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Location = New System.Drawing.Point(140, 369)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "10月"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Location = New System.Drawing.Point(146, 327)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "8月"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Location = New System.Drawing.Point(146, 349)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "9月"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(146, 286)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "6月"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Location = New System.Drawing.Point(146, 265)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "5月"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Location = New System.Drawing.Point(146, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "4月"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(146, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "3月"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(146, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "2月"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(94, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "前職分"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(95, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "氏" & Global.Microsoft.VisualBasic.ChrW(12288) & "名"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Location = New System.Drawing.Point(360, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(362, 61)
        Me.Panel2.TabIndex = 95
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(11, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(340, 48)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "データが改ざんされないようデータには「保護」がかけてあります。「保護」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ボタンを押し、管理者のパス" & _
    "ワード入力により「非保護」とボタンの文字が" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変わるとデータの変更が可能になります。変更後、再度このボタンを押し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「保護」" & _
    "にしておくこと。以下他のフォームの「保護」ボタンも同じ。"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd保存)
        Me.Panel10.Controls.Add(Me.cmd保護)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmdヘルプ)
        Me.Panel10.Controls.Add(Me.RadioButton10)
        Me.Panel10.Controls.Add(Me.RadioButton8)
        Me.Panel10.Controls.Add(Me.RadioButton6)
        Me.Panel10.Controls.Add(Me.RadioButton4)
        Me.Panel10.Controls.Add(Me.RadioButton2)
        Me.Panel10.Controls.Add(Me.RadioButton9)
        Me.Panel10.Controls.Add(Me.RadioButton7)
        Me.Panel10.Controls.Add(Me.RadioButton5)
        Me.Panel10.Controls.Add(Me.RadioButton3)
        Me.Panel10.Controls.Add(Me.RadioButton1)
        Me.Panel10.Location = New System.Drawing.Point(739, 11)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(521, 45)
        Me.Panel10.TabIndex = 93
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(454, 8)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd保存
        '
        Me.cmd保存.BackColor = System.Drawing.SystemColors.Control
        Me.cmd保存.Location = New System.Drawing.Point(336, 8)
        Me.cmd保存.Name = "cmd保存"
        Me.cmd保存.Size = New System.Drawing.Size(60, 28)
        Me.cmd保存.TabIndex = 1
        Me.cmd保存.Text = "保" & Global.Microsoft.VisualBasic.ChrW(12288) & "存"
        Me.cmd保存.UseVisualStyleBackColor = False
        '
        'cmd保護
        '
        Me.cmd保護.BackColor = System.Drawing.SystemColors.Control
        Me.cmd保護.Location = New System.Drawing.Point(277, 8)
        Me.cmd保護.Name = "cmd保護"
        Me.cmd保護.Size = New System.Drawing.Size(60, 28)
        Me.cmd保護.TabIndex = 1
        Me.cmd保護.Text = "保" & Global.Microsoft.VisualBasic.ChrW(12288) & "護"
        Me.cmd保護.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(208, 8)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(395, 8)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(60, 28)
        Me.cmdヘルプ.TabIndex = 1
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton10.Location = New System.Drawing.Point(177, 10)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(27, 22)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "10"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton8.Location = New System.Drawing.Point(139, 10)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "8"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton6.Location = New System.Drawing.Point(101, 10)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "6"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.Location = New System.Drawing.Point(64, 10)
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
        Me.RadioButton2.Location = New System.Drawing.Point(26, 10)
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
        Me.RadioButton9.Location = New System.Drawing.Point(158, 10)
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
        Me.RadioButton7.Location = New System.Drawing.Point(120, 10)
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
        Me.RadioButton5.Location = New System.Drawing.Point(83, 10)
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
        Me.RadioButton3.Location = New System.Drawing.Point(45, 10)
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
        Me.RadioButton1.Location = New System.Drawing.Point(7, 10)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(964, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 26)
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(940, 45)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(113, 12)
        Me.Label241.TabIndex = 92
        Me.Label241.Text = "年分" & Global.Microsoft.VisualBasic.ChrW(12288) & "給与データ入力"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Location = New System.Drawing.Point(109, 433)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 12)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "小" & Global.Microsoft.VisualBasic.ChrW(12288) & "計"
        '
        'txt賞与B月1
        '
        Me.txt賞与B月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与B月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与B月1.Location = New System.Drawing.Point(211, 502)
        Me.txt賞与B月1.Name = "txt賞与B月1"
        Me.txt賞与B月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与B月1.TabIndex = 3
        Me.txt賞与B月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税B月1
        '
        Me.txt賞与所得税B月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税B月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税B月1.Location = New System.Drawing.Point(312, 502)
        Me.txt賞与所得税B月1.Name = "txt賞与所得税B月1"
        Me.txt賞与所得税B月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税B月1.TabIndex = 3
        Me.txt賞与所得税B月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険B月1
        '
        Me.txt賞与社会保険B月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険B月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険B月1.Location = New System.Drawing.Point(261, 502)
        Me.txt賞与社会保険B月1.Name = "txt賞与社会保険B月1"
        Me.txt賞与社会保険B月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険B月1.TabIndex = 3
        Me.txt賞与社会保険B月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与A月1
        '
        Me.txt賞与A月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与A月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与A月1.Location = New System.Drawing.Point(211, 481)
        Me.txt賞与A月1.Name = "txt賞与A月1"
        Me.txt賞与A月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与A月1.TabIndex = 3
        Me.txt賞与A月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与社会保険A月1
        '
        Me.txt賞与社会保険A月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与社会保険A月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与社会保険A月1.Location = New System.Drawing.Point(261, 481)
        Me.txt賞与社会保険A月1.Name = "txt賞与社会保険A月1"
        Me.txt賞与社会保険A月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与社会保険A月1.TabIndex = 3
        Me.txt賞与社会保険A月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与所得税A月1
        '
        Me.txt賞与所得税A月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与所得税A月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与所得税A月1.Location = New System.Drawing.Point(312, 481)
        Me.txt賞与所得税A月1.Name = "txt賞与所得税A月1"
        Me.txt賞与所得税A月1.Size = New System.Drawing.Size(45, 12)
        Me.txt賞与所得税A月1.TabIndex = 3
        Me.txt賞与所得税A月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与小計1
        '
        Me.txt給与小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与小計1.Location = New System.Drawing.Point(211, 433)
        Me.txt給与小計1.Name = "txt給与小計1"
        Me.txt給与小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与小計1.TabIndex = 3
        Me.txt給与小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険小計1
        '
        Me.txt給与社会保険小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険小計1.Location = New System.Drawing.Point(261, 433)
        Me.txt給与社会保険小計1.Name = "txt給与社会保険小計1"
        Me.txt給与社会保険小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険小計1.TabIndex = 3
        Me.txt給与社会保険小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税小計1
        '
        Me.txt給与所得税小計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税小計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税小計1.Location = New System.Drawing.Point(312, 433)
        Me.txt給与所得税小計1.Name = "txt給与所得税小計1"
        Me.txt給与所得税小計1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税小計1.TabIndex = 3
        Me.txt給与所得税小計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与12月1
        '
        Me.txt給与12月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与12月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与12月1.Location = New System.Drawing.Point(211, 412)
        Me.txt給与12月1.Name = "txt給与12月1"
        Me.txt給与12月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与12月1.TabIndex = 3
        Me.txt給与12月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税12月1
        '
        Me.txt給与所得税12月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税12月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税12月1.Location = New System.Drawing.Point(312, 412)
        Me.txt給与所得税12月1.Name = "txt給与所得税12月1"
        Me.txt給与所得税12月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税12月1.TabIndex = 3
        Me.txt給与所得税12月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険12月1
        '
        Me.txt給与社会保険12月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険12月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険12月1.Location = New System.Drawing.Point(261, 411)
        Me.txt給与社会保険12月1.Name = "txt給与社会保険12月1"
        Me.txt給与社会保険12月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険12月1.TabIndex = 3
        Me.txt給与社会保険12月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与11月1
        '
        Me.txt給与11月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与11月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与11月1.Location = New System.Drawing.Point(211, 391)
        Me.txt給与11月1.Name = "txt給与11月1"
        Me.txt給与11月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与11月1.TabIndex = 3
        Me.txt給与11月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険11月1
        '
        Me.txt給与社会保険11月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険11月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険11月1.Location = New System.Drawing.Point(261, 390)
        Me.txt給与社会保険11月1.Name = "txt給与社会保険11月1"
        Me.txt給与社会保険11月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険11月1.TabIndex = 3
        Me.txt給与社会保険11月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税11月1
        '
        Me.txt給与所得税11月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税11月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税11月1.Location = New System.Drawing.Point(312, 390)
        Me.txt給与所得税11月1.Name = "txt給与所得税11月1"
        Me.txt給与所得税11月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税11月1.TabIndex = 3
        Me.txt給与所得税11月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与10月1
        '
        Me.txt給与10月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与10月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与10月1.Location = New System.Drawing.Point(211, 371)
        Me.txt給与10月1.Name = "txt給与10月1"
        Me.txt給与10月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与10月1.TabIndex = 3
        Me.txt給与10月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険10月1
        '
        Me.txt給与社会保険10月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険10月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険10月1.Location = New System.Drawing.Point(261, 370)
        Me.txt給与社会保険10月1.Name = "txt給与社会保険10月1"
        Me.txt給与社会保険10月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険10月1.TabIndex = 3
        Me.txt給与社会保険10月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税10月1
        '
        Me.txt給与所得税10月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税10月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税10月1.Location = New System.Drawing.Point(312, 370)
        Me.txt給与所得税10月1.Name = "txt給与所得税10月1"
        Me.txt給与所得税10月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税10月1.TabIndex = 3
        Me.txt給与所得税10月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与9月1
        '
        Me.txt給与9月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与9月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与9月1.Location = New System.Drawing.Point(211, 349)
        Me.txt給与9月1.Name = "txt給与9月1"
        Me.txt給与9月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与9月1.TabIndex = 3
        Me.txt給与9月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険9月1
        '
        Me.txt給与社会保険9月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険9月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険9月1.Location = New System.Drawing.Point(261, 348)
        Me.txt給与社会保険9月1.Name = "txt給与社会保険9月1"
        Me.txt給与社会保険9月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険9月1.TabIndex = 3
        Me.txt給与社会保険9月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税9月1
        '
        Me.txt給与所得税9月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税9月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税9月1.Location = New System.Drawing.Point(312, 348)
        Me.txt給与所得税9月1.Name = "txt給与所得税9月1"
        Me.txt給与所得税9月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税9月1.TabIndex = 3
        Me.txt給与所得税9月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与8月1
        '
        Me.txt給与8月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与8月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与8月1.Location = New System.Drawing.Point(211, 330)
        Me.txt給与8月1.Name = "txt給与8月1"
        Me.txt給与8月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与8月1.TabIndex = 3
        Me.txt給与8月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税8月1
        '
        Me.txt給与所得税8月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税8月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税8月1.Location = New System.Drawing.Point(312, 328)
        Me.txt給与所得税8月1.Name = "txt給与所得税8月1"
        Me.txt給与所得税8月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税8月1.TabIndex = 3
        Me.txt給与所得税8月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険8月1
        '
        Me.txt給与社会保険8月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険8月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険8月1.Location = New System.Drawing.Point(261, 328)
        Me.txt給与社会保険8月1.Name = "txt給与社会保険8月1"
        Me.txt給与社会保険8月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険8月1.TabIndex = 3
        Me.txt給与社会保険8月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与7月1
        '
        Me.txt給与7月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与7月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与7月1.Location = New System.Drawing.Point(211, 307)
        Me.txt給与7月1.Name = "txt給与7月1"
        Me.txt給与7月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与7月1.TabIndex = 3
        Me.txt給与7月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険7月1
        '
        Me.txt給与社会保険7月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険7月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険7月1.Location = New System.Drawing.Point(261, 307)
        Me.txt給与社会保険7月1.Name = "txt給与社会保険7月1"
        Me.txt給与社会保険7月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険7月1.TabIndex = 3
        Me.txt給与社会保険7月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税7月1
        '
        Me.txt給与所得税7月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税7月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税7月1.Location = New System.Drawing.Point(312, 307)
        Me.txt給与所得税7月1.Name = "txt給与所得税7月1"
        Me.txt給与所得税7月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税7月1.TabIndex = 3
        Me.txt給与所得税7月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与6月1
        '
        Me.txt給与6月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与6月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与6月1.Location = New System.Drawing.Point(211, 287)
        Me.txt給与6月1.Name = "txt給与6月1"
        Me.txt給与6月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与6月1.TabIndex = 3
        Me.txt給与6月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険6月1
        '
        Me.txt給与社会保険6月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険6月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険6月1.Location = New System.Drawing.Point(261, 286)
        Me.txt給与社会保険6月1.Name = "txt給与社会保険6月1"
        Me.txt給与社会保険6月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険6月1.TabIndex = 3
        Me.txt給与社会保険6月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税6月1
        '
        Me.txt給与所得税6月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税6月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税6月1.Location = New System.Drawing.Point(312, 286)
        Me.txt給与所得税6月1.Name = "txt給与所得税6月1"
        Me.txt給与所得税6月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税6月1.TabIndex = 3
        Me.txt給与所得税6月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与5月1
        '
        Me.txt給与5月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与5月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与5月1.Location = New System.Drawing.Point(211, 265)
        Me.txt給与5月1.Name = "txt給与5月1"
        Me.txt給与5月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与5月1.TabIndex = 3
        Me.txt給与5月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険5月1
        '
        Me.txt給与社会保険5月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険5月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険5月1.Location = New System.Drawing.Point(261, 265)
        Me.txt給与社会保険5月1.Name = "txt給与社会保険5月1"
        Me.txt給与社会保険5月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険5月1.TabIndex = 3
        Me.txt給与社会保険5月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税5月1
        '
        Me.txt給与所得税5月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税5月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税5月1.Location = New System.Drawing.Point(312, 265)
        Me.txt給与所得税5月1.Name = "txt給与所得税5月1"
        Me.txt給与所得税5月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税5月1.TabIndex = 3
        Me.txt給与所得税5月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与4月1
        '
        Me.txt給与4月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与4月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与4月1.Location = New System.Drawing.Point(211, 245)
        Me.txt給与4月1.Name = "txt給与4月1"
        Me.txt給与4月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与4月1.TabIndex = 3
        Me.txt給与4月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税4月1
        '
        Me.txt給与所得税4月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税4月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税4月1.Location = New System.Drawing.Point(312, 244)
        Me.txt給与所得税4月1.Name = "txt給与所得税4月1"
        Me.txt給与所得税4月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税4月1.TabIndex = 3
        Me.txt給与所得税4月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険4月1
        '
        Me.txt給与社会保険4月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険4月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険4月1.Location = New System.Drawing.Point(261, 244)
        Me.txt給与社会保険4月1.Name = "txt給与社会保険4月1"
        Me.txt給与社会保険4月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険4月1.TabIndex = 3
        Me.txt給与社会保険4月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与3月1
        '
        Me.txt給与3月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与3月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与3月1.Location = New System.Drawing.Point(211, 223)
        Me.txt給与3月1.Name = "txt給与3月1"
        Me.txt給与3月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与3月1.TabIndex = 3
        Me.txt給与3月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険3月1
        '
        Me.txt給与社会保険3月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険3月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険3月1.Location = New System.Drawing.Point(261, 222)
        Me.txt給与社会保険3月1.Name = "txt給与社会保険3月1"
        Me.txt給与社会保険3月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険3月1.TabIndex = 3
        Me.txt給与社会保険3月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税3月1
        '
        Me.txt給与所得税3月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税3月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税3月1.Location = New System.Drawing.Point(312, 222)
        Me.txt給与所得税3月1.Name = "txt給与所得税3月1"
        Me.txt給与所得税3月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税3月1.TabIndex = 3
    End Sub

End Class
