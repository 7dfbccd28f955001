Partial Class 基本データ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基本データ))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chk退職所得の源泉徴収票交付済み = New System.Windows.Forms.CheckBox()
        Me.基本データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.chk源泉徴収票交付済み = New System.Windows.Forms.CheckBox()
        Me.chk源泉徴収票取得済 = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険喪失手続き = New System.Windows.Forms.CheckBox()
        Me.chk給与所得者の扶養控除申告書 = New System.Windows.Forms.CheckBox()
        Me.chk社会保険資格喪失手続き = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険資格取得済 = New System.Windows.Forms.CheckBox()
        Me.chk特別徴収届出書 = New System.Windows.Forms.CheckBox()
        Me.chk社会保険資格取得済 = New System.Windows.Forms.CheckBox()
        Me.chk労働契約提携済 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt基本給_日給 = New System.Windows.Forms.TextBox()
        Me.txt基本給_時給 = New System.Windows.Forms.TextBox()
        Me.txt基本給_月給 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.給与BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt休日残業単価 = New System.Windows.Forms.TextBox()
        Me.txt深夜残業単価 = New System.Windows.Forms.TextBox()
        Me.txt残業単価 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt課税分交通費 = New System.Windows.Forms.TextBox()
        Me.txt家族手当 = New System.Windows.Forms.TextBox()
        Me.txt業務手当 = New System.Windows.Forms.TextBox()
        Me.txt皆勤手当 = New System.Windows.Forms.TextBox()
        Me.txt役職手当 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txt厚生年金保険標準報酬日額 = New System.Windows.Forms.TextBox()
        Me.lbl厚生年金保険標準報酬日額 = New System.Windows.Forms.Label()
        Me.txt健康保険標準報酬日額 = New System.Windows.Forms.TextBox()
        Me.lbl健康保険標準報酬日額 = New System.Windows.Forms.Label()
        Me.chk健康保険厚生年金保険の加入 = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険の加入 = New System.Windows.Forms.CheckBox()
        Me.chk介護保険該当 = New System.Windows.Forms.CheckBox()
        Me.txt厚生年金保険標準報酬月額 = New System.Windows.Forms.TextBox()
        Me.txt健康保険標準報酬月額 = New System.Windows.Forms.TextBox()
        Me.lbl厚生年金保険標準報酬月額 = New System.Windows.Forms.Label()
        Me.lbl健康保険標準報酬月額 = New System.Windows.Forms.Label()
        Me.健康保険料額表BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt積立金 = New System.Windows.Forms.TextBox()
        Me.txt住民税２回目以降 = New System.Windows.Forms.TextBox()
        Me.txt住民税１回目 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt非課税分交通費 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.メモ1 = New System.Windows.Forms.TextBox()
        Me.lblメモ１ = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.メモ2 = New System.Windows.Forms.TextBox()
        Me.lblメモ２ = New System.Windows.Forms.Label()
        Me.txt整理番号 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt氏名 = New System.Windows.Forms.TextBox()
        Me.Q_基本データBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmd基本データ一覧表 = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.chk配偶者無 = New System.Windows.Forms.CheckBox()
        Me.chk配偶者有 = New System.Windows.Forms.CheckBox()
        Me.txt扶養家族数 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Q_基本データTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_基本データTableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.健康保険料額表TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.健康保険料額表TableAdapter()
        Me.基本データTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本データTableAdapter()
        Me.給与TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.基本データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.給与BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.健康保険料額表BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.Q_基本データBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.chk退職所得の源泉徴収票交付済み)
        Me.Panel1.Controls.Add(Me.chk源泉徴収票交付済み)
        Me.Panel1.Controls.Add(Me.chk源泉徴収票取得済)
        Me.Panel1.Controls.Add(Me.chk雇用保険喪失手続き)
        Me.Panel1.Controls.Add(Me.chk給与所得者の扶養控除申告書)
        Me.Panel1.Controls.Add(Me.chk社会保険資格喪失手続き)
        Me.Panel1.Controls.Add(Me.chk雇用保険資格取得済)
        Me.Panel1.Controls.Add(Me.chk特別徴収届出書)
        Me.Panel1.Controls.Add(Me.chk社会保険資格取得済)
        Me.Panel1.Controls.Add(Me.chk労働契約提携済)
        Me.Panel1.Location = New System.Drawing.Point(42, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(728, 137)
        Me.Panel1.TabIndex = 0
        '
        'chk退職所得の源泉徴収票交付済み
        '
        Me.chk退職所得の源泉徴収票交付済み.AutoSize = True
        Me.chk退職所得の源泉徴収票交付済み.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "退職所得の源泉徴収票交付", True))
        Me.chk退職所得の源泉徴収票交付済み.Location = New System.Drawing.Point(394, 107)
        Me.chk退職所得の源泉徴収票交付済み.Name = "chk退職所得の源泉徴収票交付済み"
        Me.chk退職所得の源泉徴収票交付済み.Size = New System.Drawing.Size(246, 16)
        Me.chk退職所得の源泉徴収票交付済み.TabIndex = 0
        Me.chk退職所得の源泉徴収票交付済み.Text = "「退職所得の源泉徴収票」交付済　（退職時）"
        Me.chk退職所得の源泉徴収票交付済み.UseVisualStyleBackColor = True
        '
        '基本データBindingSource
        '
        Me.基本データBindingSource.DataMember = "基本データ"
        Me.基本データBindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chk源泉徴収票交付済み
        '
        Me.chk源泉徴収票交付済み.AutoSize = True
        Me.chk源泉徴収票交付済み.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "給与所得の源泉徴収表交付", True))
        Me.chk源泉徴収票交付済み.Location = New System.Drawing.Point(394, 85)
        Me.chk源泉徴収票交付済み.Name = "chk源泉徴収票交付済み"
        Me.chk源泉徴収票交付済み.Size = New System.Drawing.Size(270, 16)
        Me.chk源泉徴収票交付済み.TabIndex = 0
        Me.chk源泉徴収票交付済み.Text = "「給与所得の源泉徴収票」交付済　（中途退職時）"
        Me.chk源泉徴収票交付済み.UseVisualStyleBackColor = True
        '
        'chk源泉徴収票取得済
        '
        Me.chk源泉徴収票取得済.AutoSize = True
        Me.chk源泉徴収票取得済.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "給与所得者の源泉徴収票提出", True))
        Me.chk源泉徴収票取得済.Location = New System.Drawing.Point(28, 107)
        Me.chk源泉徴収票取得済.Name = "chk源泉徴収票取得済"
        Me.chk源泉徴収票取得済.Size = New System.Drawing.Size(294, 16)
        Me.chk源泉徴収票取得済.TabIndex = 0
        Me.chk源泉徴収票取得済.Text = "「給与所得者の源泉徴収票」提出済　（前職者採用時）"
        Me.chk源泉徴収票取得済.UseVisualStyleBackColor = True
        '
        'chk雇用保険喪失手続き
        '
        Me.chk雇用保険喪失手続き.AutoSize = True
        Me.chk雇用保険喪失手続き.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "雇用保険資格喪失手続き", True))
        Me.chk雇用保険喪失手続き.Location = New System.Drawing.Point(394, 63)
        Me.chk雇用保険喪失手続き.Name = "chk雇用保険喪失手続き"
        Me.chk雇用保険喪失手続き.Size = New System.Drawing.Size(209, 16)
        Me.chk雇用保険喪失手続き.TabIndex = 0
        Me.chk雇用保険喪失手続き.Text = "「雇用保険喪失手続き」済　（退職時）"
        Me.chk雇用保険喪失手続き.UseVisualStyleBackColor = True
        '
        'chk給与所得者の扶養控除申告書
        '
        Me.chk給与所得者の扶養控除申告書.AutoSize = True
        Me.chk給与所得者の扶養控除申告書.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "給与所得者の扶養控除等（異動）申告書提出", True))
        Me.chk給与所得者の扶養控除申告書.Location = New System.Drawing.Point(28, 85)
        Me.chk給与所得者の扶養控除申告書.Name = "chk給与所得者の扶養控除申告書"
        Me.chk給与所得者の扶養控除申告書.Size = New System.Drawing.Size(352, 16)
        Me.chk給与所得者の扶養控除申告書.TabIndex = 0
        Me.chk給与所得者の扶養控除申告書.Text = "「給与所得者の扶養控除等(異動）申告書」提出済　（新規採用時）"
        Me.chk給与所得者の扶養控除申告書.UseVisualStyleBackColor = True
        '
        'chk社会保険資格喪失手続き
        '
        Me.chk社会保険資格喪失手続き.AutoSize = True
        Me.chk社会保険資格喪失手続き.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "社会保険資格喪失手続き", True))
        Me.chk社会保険資格喪失手続き.Location = New System.Drawing.Point(394, 41)
        Me.chk社会保険資格喪失手続き.Name = "chk社会保険資格喪失手続き"
        Me.chk社会保険資格喪失手続き.Size = New System.Drawing.Size(233, 16)
        Me.chk社会保険資格喪失手続き.TabIndex = 0
        Me.chk社会保険資格喪失手続き.Text = "「社会保険資格喪失手続き」済　（退職時）"
        Me.chk社会保険資格喪失手続き.UseVisualStyleBackColor = True
        '
        'chk雇用保険資格取得済
        '
        Me.chk雇用保険資格取得済.AutoSize = True
        Me.chk雇用保険資格取得済.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "雇用保険資格取得", True))
        Me.chk雇用保険資格取得済.Location = New System.Drawing.Point(28, 63)
        Me.chk雇用保険資格取得済.Name = "chk雇用保険資格取得済"
        Me.chk雇用保険資格取得済.Size = New System.Drawing.Size(144, 16)
        Me.chk雇用保険資格取得済.TabIndex = 0
        Me.chk雇用保険資格取得済.Text = "「雇用保険資格」取得済"
        Me.chk雇用保険資格取得済.UseVisualStyleBackColor = True
        '
        'chk特別徴収届出書
        '
        Me.chk特別徴収届出書.AutoSize = True
        Me.chk特別徴収届出書.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "転勤等による特別徴収届出書提出", True))
        Me.chk特別徴収届出書.Location = New System.Drawing.Point(394, 19)
        Me.chk特別徴収届出書.Name = "chk特別徴収届出書"
        Me.chk特別徴収届出書.Size = New System.Drawing.Size(311, 16)
        Me.chk特別徴収届出書.TabIndex = 0
        Me.chk特別徴収届出書.Text = "「転勤等による特別徴収届出書」提出済　（前職者採用時）"
        Me.chk特別徴収届出書.UseVisualStyleBackColor = True
        '
        'chk社会保険資格取得済
        '
        Me.chk社会保険資格取得済.AutoSize = True
        Me.chk社会保険資格取得済.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "社会保険資格取得", True))
        Me.chk社会保険資格取得済.Location = New System.Drawing.Point(28, 41)
        Me.chk社会保険資格取得済.Name = "chk社会保険資格取得済"
        Me.chk社会保険資格取得済.Size = New System.Drawing.Size(144, 16)
        Me.chk社会保険資格取得済.TabIndex = 0
        Me.chk社会保険資格取得済.Text = "「社会保険資格」取得済"
        Me.chk社会保険資格取得済.UseVisualStyleBackColor = True
        '
        'chk労働契約提携済
        '
        Me.chk労働契約提携済.AutoSize = True
        Me.chk労働契約提携済.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "労働契約締結", True))
        Me.chk労働契約提携済.Location = New System.Drawing.Point(28, 19)
        Me.chk労働契約提携済.Name = "chk労働契約提携済"
        Me.chk労働契約提携済.Size = New System.Drawing.Size(120, 16)
        Me.chk労働契約提携済.TabIndex = 0
        Me.chk労働契約提携済.Text = "「労働契約」締結済"
        Me.chk労働契約提携済.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.txt基本給_日給)
        Me.Panel2.Controls.Add(Me.txt基本給_時給)
        Me.Panel2.Controls.Add(Me.txt基本給_月給)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(44, 247)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 95)
        Me.Panel2.TabIndex = 1
        '
        'txt基本給_日給
        '
        Me.txt基本給_日給.Location = New System.Drawing.Point(207, 63)
        Me.txt基本給_日給.Name = "txt基本給_日給"
        Me.txt基本給_日給.Size = New System.Drawing.Size(97, 19)
        Me.txt基本給_日給.TabIndex = 1
        Me.txt基本給_日給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt基本給_時給
        '
        Me.txt基本給_時給.Location = New System.Drawing.Point(207, 38)
        Me.txt基本給_時給.Name = "txt基本給_時給"
        Me.txt基本給_時給.Size = New System.Drawing.Size(97, 19)
        Me.txt基本給_時給.TabIndex = 1
        Me.txt基本給_時給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt基本給_月給
        '
        Me.txt基本給_月給.Location = New System.Drawing.Point(207, 15)
        Me.txt基本給_月給.Name = "txt基本給_月給"
        Me.txt基本給_月給.Size = New System.Drawing.Size(97, 19)
        Me.txt基本給_月給.TabIndex = 1
        Me.txt基本給_月給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(84, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "基本給（日給）："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(84, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "基本給（時給）："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(84, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "基本給（月給）："
        '
        '給与BindingSource
        '
        Me.給与BindingSource.DataMember = "給与"
        Me.給与BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(59, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "　給与計算関連諸手続き　"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Blue
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(59, 242)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 12)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "　基本給　"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.txt休日残業単価)
        Me.Panel3.Controls.Add(Me.txt深夜残業単価)
        Me.Panel3.Controls.Add(Me.txt残業単価)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(440, 247)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(330, 88)
        Me.Panel3.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(70, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "休日残業単価："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(70, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "深夜残業単価："
        '
        'txt休日残業単価
        '
        Me.txt休日残業単価.Location = New System.Drawing.Point(201, 55)
        Me.txt休日残業単価.Name = "txt休日残業単価"
        Me.txt休日残業単価.Size = New System.Drawing.Size(97, 19)
        Me.txt休日残業単価.TabIndex = 1
        Me.txt休日残業単価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt深夜残業単価
        '
        Me.txt深夜残業単価.Location = New System.Drawing.Point(201, 32)
        Me.txt深夜残業単価.Name = "txt深夜残業単価"
        Me.txt深夜残業単価.Size = New System.Drawing.Size(97, 19)
        Me.txt深夜残業単価.TabIndex = 1
        Me.txt深夜残業単価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt残業単価
        '
        Me.txt残業単価.Location = New System.Drawing.Point(201, 10)
        Me.txt残業単価.Name = "txt残業単価"
        Me.txt残業単価.Size = New System.Drawing.Size(97, 19)
        Me.txt残業単価.TabIndex = 1
        Me.txt残業単価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(70, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "残業単価："
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Blue
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(454, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "　時間外単価　"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Info
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.txt課税分交通費)
        Me.Panel4.Controls.Add(Me.txt家族手当)
        Me.Panel4.Controls.Add(Me.txt業務手当)
        Me.Panel4.Controls.Add(Me.txt皆勤手当)
        Me.Panel4.Controls.Add(Me.txt役職手当)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Location = New System.Drawing.Point(44, 355)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(330, 149)
        Me.Panel4.TabIndex = 1
        '
        'txt課税分交通費
        '
        Me.txt課税分交通費.Location = New System.Drawing.Point(207, 113)
        Me.txt課税分交通費.Name = "txt課税分交通費"
        Me.txt課税分交通費.Size = New System.Drawing.Size(97, 19)
        Me.txt課税分交通費.TabIndex = 1
        Me.txt課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt家族手当
        '
        Me.txt家族手当.Location = New System.Drawing.Point(207, 63)
        Me.txt家族手当.Name = "txt家族手当"
        Me.txt家族手当.Size = New System.Drawing.Size(97, 19)
        Me.txt家族手当.TabIndex = 1
        Me.txt家族手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt業務手当
        '
        Me.txt業務手当.Location = New System.Drawing.Point(207, 88)
        Me.txt業務手当.Name = "txt業務手当"
        Me.txt業務手当.Size = New System.Drawing.Size(97, 19)
        Me.txt業務手当.TabIndex = 1
        Me.txt業務手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt皆勤手当
        '
        Me.txt皆勤手当.Location = New System.Drawing.Point(207, 38)
        Me.txt皆勤手当.Name = "txt皆勤手当"
        Me.txt皆勤手当.Size = New System.Drawing.Size(97, 19)
        Me.txt皆勤手当.TabIndex = 1
        Me.txt皆勤手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt役職手当
        '
        Me.txt役職手当.Location = New System.Drawing.Point(207, 14)
        Me.txt役職手当.Name = "txt役職手当"
        Me.txt役職手当.Size = New System.Drawing.Size(97, 19)
        Me.txt役職手当.TabIndex = 1
        Me.txt役職手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(82, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "課税分交通費："
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(82, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "家族手当："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(82, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 12)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "業務手当："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(82, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "皆勤手当："
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(82, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "役職手当："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Blue
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(59, 350)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 12)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "　課税分手当　"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.txt厚生年金保険標準報酬日額)
        Me.Panel5.Controls.Add(Me.lbl厚生年金保険標準報酬日額)
        Me.Panel5.Controls.Add(Me.txt健康保険標準報酬日額)
        Me.Panel5.Controls.Add(Me.lbl健康保険標準報酬日額)
        Me.Panel5.Controls.Add(Me.chk健康保険厚生年金保険の加入)
        Me.Panel5.Controls.Add(Me.chk雇用保険の加入)
        Me.Panel5.Controls.Add(Me.chk介護保険該当)
        Me.Panel5.Controls.Add(Me.txt厚生年金保険標準報酬月額)
        Me.Panel5.Controls.Add(Me.txt健康保険標準報酬月額)
        Me.Panel5.Controls.Add(Me.lbl厚生年金保険標準報酬月額)
        Me.Panel5.Controls.Add(Me.lbl健康保険標準報酬月額)
        Me.Panel5.Location = New System.Drawing.Point(440, 347)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(330, 149)
        Me.Panel5.TabIndex = 1
        '
        'txt厚生年金保険標準報酬日額
        '
        Me.txt厚生年金保険標準報酬日額.Location = New System.Drawing.Point(198, 120)
        Me.txt厚生年金保険標準報酬日額.Name = "txt厚生年金保険標準報酬日額"
        Me.txt厚生年金保険標準報酬日額.Size = New System.Drawing.Size(97, 19)
        Me.txt厚生年金保険標準報酬日額.TabIndex = 6
        Me.txt厚生年金保険標準報酬日額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl厚生年金保険標準報酬日額
        '
        Me.lbl厚生年金保険標準報酬日額.AutoSize = True
        Me.lbl厚生年金保険標準報酬日額.ForeColor = System.Drawing.Color.Blue
        Me.lbl厚生年金保険標準報酬日額.Location = New System.Drawing.Point(32, 123)
        Me.lbl厚生年金保険標準報酬日額.Name = "lbl厚生年金保険標準報酬日額"
        Me.lbl厚生年金保険標準報酬日額.Size = New System.Drawing.Size(155, 12)
        Me.lbl厚生年金保険標準報酬日額.TabIndex = 5
        Me.lbl厚生年金保険標準報酬日額.Text = "　　〃　　　　 　標準報酬日額："
        '
        'txt健康保険標準報酬日額
        '
        Me.txt健康保険標準報酬日額.Location = New System.Drawing.Point(198, 76)
        Me.txt健康保険標準報酬日額.Name = "txt健康保険標準報酬日額"
        Me.txt健康保険標準報酬日額.Size = New System.Drawing.Size(97, 19)
        Me.txt健康保険標準報酬日額.TabIndex = 4
        Me.txt健康保険標準報酬日額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl健康保険標準報酬日額
        '
        Me.lbl健康保険標準報酬日額.AutoSize = True
        Me.lbl健康保険標準報酬日額.ForeColor = System.Drawing.Color.Blue
        Me.lbl健康保険標準報酬日額.Location = New System.Drawing.Point(32, 79)
        Me.lbl健康保険標準報酬日額.Name = "lbl健康保険標準報酬日額"
        Me.lbl健康保険標準報酬日額.Size = New System.Drawing.Size(131, 12)
        Me.lbl健康保険標準報酬日額.TabIndex = 3
        Me.lbl健康保険標準報酬日額.Text = "　　〃　　 標準報酬日額："
        '
        'chk健康保険厚生年金保険の加入
        '
        Me.chk健康保険厚生年金保険の加入.AutoSize = True
        Me.chk健康保険厚生年金保険の加入.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "健康保険・厚生年金の加入", True))
        Me.chk健康保険厚生年金保険の加入.ForeColor = System.Drawing.Color.Blue
        Me.chk健康保険厚生年金保険の加入.Location = New System.Drawing.Point(19, 34)
        Me.chk健康保険厚生年金保険の加入.Name = "chk健康保険厚生年金保険の加入"
        Me.chk健康保険厚生年金保険の加入.Size = New System.Drawing.Size(184, 16)
        Me.chk健康保険厚生年金保険の加入.TabIndex = 2
        Me.chk健康保険厚生年金保険の加入.Text = "健康保険・厚生年金保険の加入"
        Me.chk健康保険厚生年金保険の加入.UseVisualStyleBackColor = True
        '
        'chk雇用保険の加入
        '
        Me.chk雇用保険の加入.AutoSize = True
        Me.chk雇用保険の加入.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "雇用保険の加入", True))
        Me.chk雇用保険の加入.ForeColor = System.Drawing.Color.Blue
        Me.chk雇用保険の加入.Location = New System.Drawing.Point(210, 34)
        Me.chk雇用保険の加入.Name = "chk雇用保険の加入"
        Me.chk雇用保険の加入.Size = New System.Drawing.Size(106, 16)
        Me.chk雇用保険の加入.TabIndex = 2
        Me.chk雇用保険の加入.Text = "雇用保険の加入"
        Me.chk雇用保険の加入.UseVisualStyleBackColor = True
        '
        'chk介護保険該当
        '
        Me.chk介護保険該当.AutoSize = True
        Me.chk介護保険該当.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.基本データBindingSource, "介護保険40歳以上65歳未満に該当", True))
        Me.chk介護保険該当.ForeColor = System.Drawing.Color.Blue
        Me.chk介護保険該当.Location = New System.Drawing.Point(19, 14)
        Me.chk介護保険該当.Name = "chk介護保険該当"
        Me.chk介護保険該当.Size = New System.Drawing.Size(201, 16)
        Me.chk介護保険該当.TabIndex = 2
        Me.chk介護保険該当.Text = "介護保険40歳以上65歳未満に該当"
        Me.chk介護保険該当.UseVisualStyleBackColor = True
        '
        'txt厚生年金保険標準報酬月額
        '
        Me.txt厚生年金保険標準報酬月額.Location = New System.Drawing.Point(198, 97)
        Me.txt厚生年金保険標準報酬月額.Name = "txt厚生年金保険標準報酬月額"
        Me.txt厚生年金保険標準報酬月額.Size = New System.Drawing.Size(97, 19)
        Me.txt厚生年金保険標準報酬月額.TabIndex = 1
        Me.txt厚生年金保険標準報酬月額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険標準報酬月額
        '
        Me.txt健康保険標準報酬月額.Location = New System.Drawing.Point(198, 54)
        Me.txt健康保険標準報酬月額.Name = "txt健康保険標準報酬月額"
        Me.txt健康保険標準報酬月額.Size = New System.Drawing.Size(97, 19)
        Me.txt健康保険標準報酬月額.TabIndex = 1
        Me.txt健康保険標準報酬月額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl厚生年金保険標準報酬月額
        '
        Me.lbl厚生年金保険標準報酬月額.AutoSize = True
        Me.lbl厚生年金保険標準報酬月額.ForeColor = System.Drawing.Color.Blue
        Me.lbl厚生年金保険標準報酬月額.Location = New System.Drawing.Point(32, 100)
        Me.lbl厚生年金保険標準報酬月額.Name = "lbl厚生年金保険標準報酬月額"
        Me.lbl厚生年金保険標準報酬月額.Size = New System.Drawing.Size(155, 12)
        Me.lbl厚生年金保険標準報酬月額.TabIndex = 0
        Me.lbl厚生年金保険標準報酬月額.Text = "厚生年金保険標準報酬月額："
        '
        'lbl健康保険標準報酬月額
        '
        Me.lbl健康保険標準報酬月額.AutoSize = True
        Me.lbl健康保険標準報酬月額.ForeColor = System.Drawing.Color.Blue
        Me.lbl健康保険標準報酬月額.Location = New System.Drawing.Point(32, 57)
        Me.lbl健康保険標準報酬月額.Name = "lbl健康保険標準報酬月額"
        Me.lbl健康保険標準報酬月額.Size = New System.Drawing.Size(131, 12)
        Me.lbl健康保険標準報酬月額.TabIndex = 0
        Me.lbl健康保険標準報酬月額.Text = "健康保険標準報酬月額："
        '
        '健康保険料額表BindingSource
        '
        Me.健康保険料額表BindingSource.DataMember = "健康保険料額表"
        Me.健康保険料額表BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Blue
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(454, 342)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 12)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "　社会保険料用データ　"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.txt積立金)
        Me.Panel6.Controls.Add(Me.txt住民税２回目以降)
        Me.Panel6.Controls.Add(Me.txt住民税１回目)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Location = New System.Drawing.Point(440, 565)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(330, 95)
        Me.Panel6.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(40, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 12)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "積立金："
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(40, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "住民税第２回目以降："
        '
        'txt積立金
        '
        Me.txt積立金.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本データBindingSource, "積立金", True))
        Me.txt積立金.Location = New System.Drawing.Point(201, 63)
        Me.txt積立金.Name = "txt積立金"
        Me.txt積立金.Size = New System.Drawing.Size(97, 19)
        Me.txt積立金.TabIndex = 1
        Me.txt積立金.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税２回目以降
        '
        Me.txt住民税２回目以降.Location = New System.Drawing.Point(201, 38)
        Me.txt住民税２回目以降.Name = "txt住民税２回目以降"
        Me.txt住民税２回目以降.Size = New System.Drawing.Size(97, 19)
        Me.txt住民税２回目以降.TabIndex = 1
        Me.txt住民税２回目以降.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税１回目
        '
        Me.txt住民税１回目.Location = New System.Drawing.Point(201, 14)
        Me.txt住民税１回目.Name = "txt住民税１回目"
        Me.txt住民税１回目.Size = New System.Drawing.Size(97, 19)
        Me.txt住民税１回目.TabIndex = 1
        Me.txt住民税１回目.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(40, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "住民税第１回目："
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Blue
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(454, 560)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "　税金控除額"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(128, 520)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "非課税分交通費："
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(42, 569)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 12)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "メモ１："
        '
        'txt非課税分交通費
        '
        Me.txt非課税分交通費.Location = New System.Drawing.Point(253, 517)
        Me.txt非課税分交通費.Name = "txt非課税分交通費"
        Me.txt非課税分交通費.Size = New System.Drawing.Size(97, 19)
        Me.txt非課税分交通費.TabIndex = 1
        Me.txt非課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.メモ1)
        Me.Panel7.Controls.Add(Me.lblメモ１)
        Me.Panel7.Location = New System.Drawing.Point(94, 566)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(279, 43)
        Me.Panel7.TabIndex = 4
        '
        'メモ1
        '
        Me.メモ1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.メモ1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本データBindingSource, "メモ1", True))
        Me.メモ1.Location = New System.Drawing.Point(6, 4)
        Me.メモ1.Multiline = True
        Me.メモ1.Name = "メモ1"
        Me.メモ1.Size = New System.Drawing.Size(265, 32)
        Me.メモ1.TabIndex = 2
        '
        'lblメモ１
        '
        Me.lblメモ１.AutoSize = True
        Me.lblメモ１.Location = New System.Drawing.Point(17, 8)
        Me.lblメモ１.Name = "lblメモ１"
        Me.lblメモ１.Size = New System.Drawing.Size(0, 12)
        Me.lblメモ１.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(43, 619)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 12)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "メモ2："
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.メモ2)
        Me.Panel8.Controls.Add(Me.lblメモ２)
        Me.Panel8.Location = New System.Drawing.Point(94, 615)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(279, 43)
        Me.Panel8.TabIndex = 4
        '
        'メモ2
        '
        Me.メモ2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.メモ2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本データBindingSource, "メモ2", True))
        Me.メモ2.Location = New System.Drawing.Point(5, 4)
        Me.メモ2.Multiline = True
        Me.メモ2.Name = "メモ2"
        Me.メモ2.Size = New System.Drawing.Size(266, 33)
        Me.メモ2.TabIndex = 2
        '
        'lblメモ２
        '
        Me.lblメモ２.AutoSize = True
        Me.lblメモ２.Location = New System.Drawing.Point(17, 8)
        Me.lblメモ２.Name = "lblメモ２"
        Me.lblメモ２.Size = New System.Drawing.Size(0, 12)
        Me.lblメモ２.TabIndex = 0
        '
        'txt整理番号
        '
        Me.txt整理番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.基本データBindingSource, "WoID", True))
        Me.txt整理番号.Location = New System.Drawing.Point(107, 59)
        Me.txt整理番号.Name = "txt整理番号"
        Me.txt整理番号.Size = New System.Drawing.Size(38, 19)
        Me.txt整理番号.TabIndex = 17
        Me.txt整理番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(40, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 12)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "整理番号："
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(163, 62)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 12)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "氏名："
        '
        'txt氏名
        '
        Me.txt氏名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本データBindingSource, "氏名", True))
        Me.txt氏名.Location = New System.Drawing.Point(206, 58)
        Me.txt氏名.Name = "txt氏名"
        Me.txt氏名.Size = New System.Drawing.Size(98, 19)
        Me.txt氏名.TabIndex = 17
        '
        'Q_基本データBindingSource
        '
        Me.Q_基本データBindingSource.DataMember = "Q_基本データ"
        Me.Q_基本データBindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(434, 622)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(335, 36)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(464, 628)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 12)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "基本データ（H"
        '
        'cmd基本データ一覧表
        '
        Me.cmd基本データ一覧表.Location = New System.Drawing.Point(498, 28)
        Me.cmd基本データ一覧表.Name = "cmd基本データ一覧表"
        Me.cmd基本データ一覧表.Size = New System.Drawing.Size(119, 35)
        Me.cmd基本データ一覧表.TabIndex = 20
        Me.cmd基本データ一覧表.Text = "基本データ一覧表"
        Me.cmd基本データ一覧表.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(681, 28)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(60, 35)
        Me.cmdヘルプ.TabIndex = 20
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(743, 28)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(60, 35)
        Me.cmd閉じる.TabIndex = 20
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(620, 28)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(60, 35)
        Me.cmd登録.TabIndex = 20
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLast.Location = New System.Drawing.Point(461, 31)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(28, 28)
        Me.cmdLast.TabIndex = 23
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = False
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNext.Location = New System.Drawing.Point(435, 31)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 28)
        Me.cmdNext.TabIndex = 24
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = False
        '
        'cmdPrevious
        '
        Me.cmdPrevious.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrevious.Location = New System.Drawing.Point(409, 31)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(28, 28)
        Me.cmdPrevious.TabIndex = 21
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = False
        '
        'cmdFirst
        '
        Me.cmdFirst.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFirst.Location = New System.Drawing.Point(383, 31)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(28, 28)
        Me.cmdFirst.TabIndex = 22
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.chk配偶者無)
        Me.Panel9.Controls.Add(Me.chk配偶者有)
        Me.Panel9.Controls.Add(Me.txt扶養家族数)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Location = New System.Drawing.Point(444, 507)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(329, 41)
        Me.Panel9.TabIndex = 25
        '
        'chk配偶者無
        '
        Me.chk配偶者無.AutoSize = True
        Me.chk配偶者無.ForeColor = System.Drawing.Color.Blue
        Me.chk配偶者無.Location = New System.Drawing.Point(115, 15)
        Me.chk配偶者無.Name = "chk配偶者無"
        Me.chk配偶者無.Size = New System.Drawing.Size(72, 16)
        Me.chk配偶者無.TabIndex = 5
        Me.chk配偶者無.Text = "配偶者無"
        Me.chk配偶者無.UseVisualStyleBackColor = True
        '
        'chk配偶者有
        '
        Me.chk配偶者有.AutoSize = True
        Me.chk配偶者有.ForeColor = System.Drawing.Color.Blue
        Me.chk配偶者有.Location = New System.Drawing.Point(26, 16)
        Me.chk配偶者有.Name = "chk配偶者有"
        Me.chk配偶者有.Size = New System.Drawing.Size(72, 16)
        Me.chk配偶者有.TabIndex = 4
        Me.chk配偶者有.Text = "配偶者有"
        Me.chk配偶者有.UseVisualStyleBackColor = True
        '
        'txt扶養家族数
        '
        Me.txt扶養家族数.Location = New System.Drawing.Point(280, 12)
        Me.txt扶養家族数.Name = "txt扶養家族数"
        Me.txt扶養家族数.Size = New System.Drawing.Size(25, 19)
        Me.txt扶養家族数.TabIndex = 3
        Me.txt扶養家族数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(199, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 12)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "扶養家族数："
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Blue
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(456, 503)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(111, 12)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "　配偶者・扶養家族　"
        '
        'Q_基本データTableAdapter
        '
        Me.Q_基本データTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LoginTableAdapter = Nothing
        Me.TableAdapterManager.Sheet2__インポート_エラーTableAdapter = Nothing
        Me.TableAdapterManager.Switchboard_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.tblHolidays1TableAdapter = Nothing
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblStaffTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderDetailsTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.zstblDeleteOrderTableAdapter = Nothing
        Me.TableAdapterManager.zstblPreloadFormsTableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者1TableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者TableAdapter = Nothing
        Me.TableAdapterManager.メールアドレスTableAdapter = Nothing
        Me.TableAdapterManager.事業者登録TableAdapter = Nothing
        Me.TableAdapterManager.介護区分TableAdapter = Nothing
        Me.TableAdapterManager.介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.住宅借入金特別控除TableAdapter = Nothing
        Me.TableAdapterManager.保険料控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.健康保険料額表TableAdapter = Me.健康保険料額表TableAdapter
        Me.TableAdapterManager.初任給基準表1TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表2TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表3TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表4TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表5TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表6TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表7TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表8TableAdapter = Nothing
        Me.TableAdapterManager.利用日TableAdapter = Nothing
        Me.TableAdapterManager.厚生年金保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.基本データTableAdapter = Me.基本データTableAdapter
        Me.TableAdapterManager.基本給設定見直しTableAdapter = Nothing
        Me.TableAdapterManager.大正年号TableAdapter = Nothing
        Me.TableAdapterManager.実施年月TableAdapter = Nothing
        Me.TableAdapterManager.居宅介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.年末調整のための所得税額TableAdapter = Nothing
        Me.TableAdapterManager.年齢給TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除サブTableAdapter = Nothing
        Me.TableAdapterManager.明治年号TableAdapter = Nothing
        Me.TableAdapterManager.昭和年号TableAdapter = Nothing
        Me.TableAdapterManager.時間帯終了TableAdapter = Nothing
        Me.TableAdapterManager.時間帯開始TableAdapter = Nothing
        Me.TableAdapterManager.標準在級年数表TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収票TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収税額TableAdapter = Nothing
        Me.TableAdapterManager.管理者パスワードTableAdapter = Nothing
        Me.TableAdapterManager.給与TableAdapter = Me.給与TableAdapter
        Me.TableAdapterManager.給与所得の源泉徴収税額日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表_月額表_TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得控除後の給与等の金額表TableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションATableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションBTableAdapter = Nothing
        Me.TableAdapterManager.給与賞与年調関連TableAdapter = Nothing
        Me.TableAdapterManager.編集対象TableAdapter = Nothing
        Me.TableAdapterManager.職種別職務グレード表TableAdapter = Nothing
        Me.TableAdapterManager.能力給TableAdapter = Nothing
        Me.TableAdapterManager.貼り付けエラーTableAdapter = Nothing
        Me.TableAdapterManager.資格TableAdapter = Nothing
        Me.TableAdapterManager.賞与TableAdapter = Nothing
        Me.TableAdapterManager.賞与に対する源泉徴収税額の算出率の表TableAdapter = Nothing
        Me.TableAdapterManager.賞与支給年月TableAdapter = Nothing
        Me.TableAdapterManager.過不足金額TableAdapter = Nothing
        Me.TableAdapterManager.郵便番号TableAdapter = Nothing
        Me.TableAdapterManager.都道府県別健康保険料率TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除額TableAdapter = Nothing
        Me.TableAdapterManager.集計表TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.非課税給与TableAdapter = Nothing
        '
        '健康保険料額表TableAdapter
        '
        Me.健康保険料額表TableAdapter.ClearBeforeFill = True
        '
        '基本データTableAdapter
        '
        Me.基本データTableAdapter.ClearBeforeFill = True
        '
        '給与TableAdapter
        '
        Me.給与TableAdapter.ClearBeforeFill = True
        '
        '基本データ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 708)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.cmdヘルプ)
        Me.Controls.Add(Me.cmd基本データ一覧表)
        Me.Controls.Add(Me.txt氏名)
        Me.Controls.Add(Me.txt整理番号)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt非課税分交通費)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label28)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "基本データ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "s"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.基本データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.給与BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.健康保険料額表BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.Q_基本データBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
