Partial Class 登録
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 整理番号Label As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(登録))
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.cmd給与体系 = New System.Windows.Forms.Button()
        Me.cmd登録抹消 = New System.Windows.Forms.Button()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmdAddNew = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabサービス事業者 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboサービス識別 = New System.Windows.Forms.ComboBox()
        Me.事業者登録BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.txt給料支払日 = New System.Windows.Forms.TextBox()
        Me.txt級地区分 = New System.Windows.Forms.TextBox()
        Me.txtEMail = New System.Windows.Forms.TextBox()
        Me.txt事業所連絡先 = New System.Windows.Forms.MaskedTextBox()
        Me.txt所在地 = New System.Windows.Forms.TextBox()
        Me.btn郵便番号変換 = New System.Windows.Forms.Button()
        Me.txt郵便番号 = New System.Windows.Forms.MaskedTextBox()
        Me.txt事業所名 = New System.Windows.Forms.TextBox()
        Me.txt事業所番号 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.介護支援事業者DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.介護支援事業者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt介護支援事業者整理番号 = New System.Windows.Forms.TextBox()
        Me.txt介護支援事業所番号 = New System.Windows.Forms.TextBox()
        Me.txt介護支援事業所担当 = New System.Windows.Forms.TextBox()
        Me.txtメールアドレス = New System.Windows.Forms.TextBox()
        Me.txt介護支援事業者連絡先 = New System.Windows.Forms.MaskedTextBox()
        Me.txt介護支援事業者住所 = New System.Windows.Forms.TextBox()
        Me.btn介護支援事業者郵便番号変換 = New System.Windows.Forms.Button()
        Me.txt介護支援事業者郵便番号 = New System.Windows.Forms.MaskedTextBox()
        Me.txt介護支援事業所名 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tab介護スタッフ = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmd基本給の設定更新 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdo月給 = New System.Windows.Forms.RadioButton()
        Me.rdo日給 = New System.Windows.Forms.RadioButton()
        Me.rdo時給 = New System.Windows.Forms.RadioButton()
        Me.txt勤務時間帯終了4 = New System.Windows.Forms.TextBox()
        Me.サービス実施者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txt勤務時間帯開始4 = New System.Windows.Forms.TextBox()
        Me.txt勤務時間帯終了3 = New System.Windows.Forms.TextBox()
        Me.txt所定労働時間数 = New System.Windows.Forms.TextBox()
        Me.土日祝祭日以外会社指定休日 = New System.Windows.Forms.TextBox()
        Me.txt日給 = New System.Windows.Forms.TextBox()
        Me.txt時給 = New System.Windows.Forms.TextBox()
        Me.txt月給 = New System.Windows.Forms.TextBox()
        Me.txt勤務時間帯開始3 = New System.Windows.Forms.TextBox()
        Me.txt勤務時間帯終了2 = New System.Windows.Forms.TextBox()
        Me.txt勤務時間帯開始2 = New System.Windows.Forms.TextBox()
        Me.txt勤務時間帯終了1 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txt勤務時間帯開始1 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cbo実施年月 = New System.Windows.Forms.ComboBox()
        Me.lbl日給 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lbl時給 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lbl基本月給 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chk出勤日日 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日土 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日月 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日金 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日木 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日水 = New System.Windows.Forms.CheckBox()
        Me.chk出勤日火 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt配偶者名 = New System.Windows.Forms.TextBox()
        Me.lbl配偶者名 = New System.Windows.Forms.Label()
        Me.chk配偶者無 = New System.Windows.Forms.CheckBox()
        Me.chk配偶者有 = New System.Windows.Forms.CheckBox()
        Me.txt生年月日スタッフ = New System.Windows.Forms.TextBox()
        Me.txt部署役職 = New System.Windows.Forms.TextBox()
        Me.txtFAX = New System.Windows.Forms.TextBox()
        Me.txt実施者連絡先 = New System.Windows.Forms.TextBox()
        Me.btnサービス実施者年齢変換 = New System.Windows.Forms.Button()
        Me.txtスタッフ年齢 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cbo勤務形態 = New System.Windows.Forms.ComboBox()
        Me.cbo資格 = New System.Windows.Forms.ComboBox()
        Me.txt実施者メールアドレス = New System.Windows.Forms.TextBox()
        Me.txt携帯電話番号 = New System.Windows.Forms.MaskedTextBox()
        Me.txt実施者住所 = New System.Windows.Forms.TextBox()
        Me.btnサービス実施者郵便番号変換 = New System.Windows.Forms.Button()
        Me.txt実施者郵便番号 = New System.Windows.Forms.MaskedTextBox()
        Me.txt実施者よみ = New System.Windows.Forms.TextBox()
        Me.txt実施者氏名 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt実施者整理番号 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.事業者登録TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.事業者登録TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.サービス実施者TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter()
        Me.基本給設定見直しTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TblWorkOrderTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.tblWorkOrderTableAdapter()
        Me.基本データTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本データTableAdapter()
        Me.介護支援事業者TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.介護支援事業者TableAdapter()
        Me.サービス実施者BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        整理番号Label = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Me.Panel10.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabサービス事業者.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.事業者登録BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.介護支援事業者DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.介護支援事業者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab介護スタッフ.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.サービス実施者BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '整理番号Label
        '
        整理番号Label.AutoSize = True
        整理番号Label.ForeColor = System.Drawing.Color.Blue
        整理番号Label.Location = New System.Drawing.Point(67, 17)
        整理番号Label.Name = "整理番号Label"
        整理番号Label.Size = New System.Drawing.Size(55, 12)
        整理番号Label.TabIndex = 33
        整理番号Label.Text = "整理番号:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label27.ForeColor = System.Drawing.Color.Blue
        Label27.Location = New System.Drawing.Point(244, 66)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(62, 13)
        Label27.TabIndex = 154
        Label27.Text = "生年月日:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label25.ForeColor = System.Drawing.Color.Blue
        Label25.Location = New System.Drawing.Point(566, 66)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(27, 13)
        Label25.TabIndex = 154
        Label25.Text = "歳）"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmdヘルプ)
        Me.Panel10.Controls.Add(Me.cmd給与体系)
        Me.Panel10.Controls.Add(Me.cmd登録抹消)
        Me.Panel10.Controls.Add(Me.cmd登録)
        Me.Panel10.Controls.Add(Me.cmdAddNew)
        Me.Panel10.Controls.Add(Me.cmdLast)
        Me.Panel10.Controls.Add(Me.cmdNext)
        Me.Panel10.Controls.Add(Me.cmdPrevious)
        Me.Panel10.Controls.Add(Me.cmdFirst)
        Me.Panel10.Location = New System.Drawing.Point(283, 6)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(556, 45)
        Me.Panel10.TabIndex = 28
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(462, 8)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(75, 28)
        Me.cmd閉じる.TabIndex = 0
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(388, 8)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(70, 28)
        Me.cmdヘルプ.TabIndex = 0
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmd給与体系
        '
        Me.cmd給与体系.Location = New System.Drawing.Point(311, 8)
        Me.cmd給与体系.Name = "cmd給与体系"
        Me.cmd給与体系.Size = New System.Drawing.Size(75, 28)
        Me.cmd給与体系.TabIndex = 0
        Me.cmd給与体系.Text = "給与体系"
        Me.cmd給与体系.UseVisualStyleBackColor = True
        '
        'cmd登録抹消
        '
        Me.cmd登録抹消.Location = New System.Drawing.Point(237, 8)
        Me.cmd登録抹消.Name = "cmd登録抹消"
        Me.cmd登録抹消.Size = New System.Drawing.Size(75, 28)
        Me.cmd登録抹消.TabIndex = 0
        Me.cmd登録抹消.Text = "登録抹消"
        Me.cmd登録抹消.UseVisualStyleBackColor = True
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(163, 8)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(75, 28)
        Me.cmd登録.TabIndex = 0
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmdAddNew
        '
        Me.cmdAddNew.Location = New System.Drawing.Point(125, 8)
        Me.cmdAddNew.Name = "cmdAddNew"
        Me.cmdAddNew.Size = New System.Drawing.Size(28, 28)
        Me.cmdAddNew.TabIndex = 0
        Me.cmdAddNew.Text = ">*"
        Me.cmdAddNew.UseVisualStyleBackColor = True
        '
        'cmdLast
        '
        Me.cmdLast.Location = New System.Drawing.Point(90, 8)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(28, 28)
        Me.cmdLast.TabIndex = 0
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(64, 8)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 28)
        Me.cmdNext.TabIndex = 0
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(38, 8)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(28, 28)
        Me.cmdPrevious.TabIndex = 0
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Location = New System.Drawing.Point(12, 8)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(28, 28)
        Me.cmdFirst.TabIndex = 0
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 628)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(847, 23)
        Me.StatusStrip1.TabIndex = 30
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(672, 18)
        Me.ToolStripStatusLabel1.Text = "登録                                                                              " & _
            "                                                                                  "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(136, 18)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(136, 18)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabサービス事業者)
        Me.TabControl1.Controls.Add(Me.tab介護スタッフ)
        Me.TabControl1.Location = New System.Drawing.Point(12, 96)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(834, 519)
        Me.TabControl1.TabIndex = 29
        '
        'tabサービス事業者
        '
        Me.tabサービス事業者.AutoScroll = True
        Me.tabサービス事業者.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabサービス事業者.Controls.Add(Me.Label8)
        Me.tabサービス事業者.Controls.Add(Me.Panel1)
        Me.tabサービス事業者.Controls.Add(Me.Label1)
        Me.tabサービス事業者.Controls.Add(Me.Label41)
        Me.tabサービス事業者.Controls.Add(Me.Panel3)
        Me.tabサービス事業者.Location = New System.Drawing.Point(4, 22)
        Me.tabサービス事業者.Name = "tabサービス事業者"
        Me.tabサービス事業者.Padding = New System.Windows.Forms.Padding(3)
        Me.tabサービス事業者.Size = New System.Drawing.Size(826, 493)
        Me.tabサービス事業者.TabIndex = 0
        Me.tabサービス事業者.Text = "サービス事業者"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Blue
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(46, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "サービス事業者"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cboサービス識別)
        Me.Panel1.Controls.Add(Me.txt給料支払日)
        Me.Panel1.Controls.Add(Me.txt級地区分)
        Me.Panel1.Controls.Add(Me.txtEMail)
        Me.Panel1.Controls.Add(Me.txt事業所連絡先)
        Me.Panel1.Controls.Add(Me.txt所在地)
        Me.Panel1.Controls.Add(Me.btn郵便番号変換)
        Me.Panel1.Controls.Add(Me.txt郵便番号)
        Me.Panel1.Controls.Add(Me.txt事業所名)
        Me.Panel1.Controls.Add(Me.txt事業所番号)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(33, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 162)
        Me.Panel1.TabIndex = 13
        '
        'cboサービス識別
        '
        Me.cboサービス識別.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "サービス識別", True))
        Me.cboサービス識別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboサービス識別.Items.AddRange(New Object() {"指定", "基準該当"})
        Me.cboサービス識別.Location = New System.Drawing.Point(269, 125)
        Me.cboサービス識別.Name = "cboサービス識別"
        Me.cboサービス識別.Size = New System.Drawing.Size(100, 20)
        Me.cboサービス識別.TabIndex = 16
        '
        '事業者登録BindingSource
        '
        Me.事業者登録BindingSource.DataMember = "事業者登録"
        Me.事業者登録BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt給料支払日
        '
        Me.txt給料支払日.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "給料支払日", True))
        Me.txt給料支払日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt給料支払日.Location = New System.Drawing.Point(532, 128)
        Me.txt給料支払日.Name = "txt給料支払日"
        Me.txt給料支払日.Size = New System.Drawing.Size(36, 19)
        Me.txt給料支払日.TabIndex = 17
        Me.txt給料支払日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt級地区分
        '
        Me.txt級地区分.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "級地区分", True))
        Me.txt級地区分.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt級地区分.Location = New System.Drawing.Point(107, 125)
        Me.txt級地区分.Name = "txt級地区分"
        Me.txt級地区分.Size = New System.Drawing.Size(82, 19)
        Me.txt級地区分.TabIndex = 17
        '
        'txtEMail
        '
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "メールアドレス", True))
        Me.txtEMail.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEMail.Location = New System.Drawing.Point(269, 97)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(223, 19)
        Me.txtEMail.TabIndex = 18
        '
        'txt事業所連絡先
        '
        Me.txt事業所連絡先.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "連絡先", True))
        Me.txt事業所連絡先.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt事業所連絡先.Location = New System.Drawing.Point(107, 97)
        Me.txt事業所連絡先.Mask = "99900-9990-0000"
        Me.txt事業所連絡先.Name = "txt事業所連絡先"
        Me.txt事業所連絡先.Size = New System.Drawing.Size(82, 19)
        Me.txt事業所連絡先.TabIndex = 19
        '
        'txt所在地
        '
        Me.txt所在地.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "所在地", True))
        Me.txt所在地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt所在地.Location = New System.Drawing.Point(388, 67)
        Me.txt所在地.Name = "txt所在地"
        Me.txt所在地.Size = New System.Drawing.Size(352, 19)
        Me.txt所在地.TabIndex = 20
        '
        'btn郵便番号変換
        '
        Me.btn郵便番号変換.BackColor = System.Drawing.Color.Blue
        Me.btn郵便番号変換.ForeColor = System.Drawing.Color.White
        Me.btn郵便番号変換.Location = New System.Drawing.Point(196, 63)
        Me.btn郵便番号変換.Name = "btn郵便番号変換"
        Me.btn郵便番号変換.Size = New System.Drawing.Size(186, 23)
        Me.btn郵便番号変換.TabIndex = 21
        Me.btn郵便番号変換.Text = "〒⇒所在地変換(都道府県名無）"
        Me.btn郵便番号変換.UseVisualStyleBackColor = False
        '
        'txt郵便番号
        '
        Me.txt郵便番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "郵便番号", True))
        Me.txt郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt郵便番号.Location = New System.Drawing.Point(135, 64)
        Me.txt郵便番号.Mask = "000-0000"
        Me.txt郵便番号.Name = "txt郵便番号"
        Me.txt郵便番号.Size = New System.Drawing.Size(55, 19)
        Me.txt郵便番号.TabIndex = 22
        '
        'txt事業所名
        '
        Me.txt事業所名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "居宅サービス事業者", True))
        Me.txt事業所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt事業所名.Location = New System.Drawing.Point(135, 38)
        Me.txt事業所名.Name = "txt事業所名"
        Me.txt事業所名.Size = New System.Drawing.Size(205, 19)
        Me.txt事業所名.TabIndex = 23
        '
        'txt事業所番号
        '
        Me.txt事業所番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.事業者登録BindingSource, "居宅サービス事業所番号", True))
        Me.txt事業所番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt事業所番号.Location = New System.Drawing.Point(135, 12)
        Me.txt事業所番号.Name = "txt事業所番号"
        Me.txt事業所番号.Size = New System.Drawing.Size(100, 19)
        Me.txt事業所番号.TabIndex = 24
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(195, 127)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(68, 12)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "サービス識別:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(574, 131)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 12)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "日"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(502, 131)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "毎月"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(417, 131)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 12)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "給料支払日:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(222, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "E-Mail:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(38, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "級地区分:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(50, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "連絡先:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(22, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 12)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "　〒　事業所所在地:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(66, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "事業所名:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(54, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "事業所番号:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(356, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 11)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "登 録"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Blue
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(46, 198)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(133, 12)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "介護支援事業者(依頼元)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.介護支援事業者DataGridView)
        Me.Panel3.Controls.Add(整理番号Label)
        Me.Panel3.Controls.Add(Me.txt介護支援事業者整理番号)
        Me.Panel3.Controls.Add(Me.txt介護支援事業所番号)
        Me.Panel3.Controls.Add(Me.txt介護支援事業所担当)
        Me.Panel3.Controls.Add(Me.txtメールアドレス)
        Me.Panel3.Controls.Add(Me.txt介護支援事業者連絡先)
        Me.Panel3.Controls.Add(Me.txt介護支援事業者住所)
        Me.Panel3.Controls.Add(Me.btn介護支援事業者郵便番号変換)
        Me.Panel3.Controls.Add(Me.txt介護支援事業者郵便番号)
        Me.Panel3.Controls.Add(Me.txt介護支援事業所名)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Location = New System.Drawing.Point(32, 202)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(791, 357)
        Me.Panel3.TabIndex = 3
        '
        '介護支援事業者DataGridView
        '
        Me.介護支援事業者DataGridView.AutoGenerateColumns = False
        Me.介護支援事業者DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.介護支援事業者DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.介護支援事業者DataGridView.DataSource = Me.介護支援事業者BindingSource
        Me.介護支援事業者DataGridView.Location = New System.Drawing.Point(41, 113)
        Me.介護支援事業者DataGridView.Name = "介護支援事業者DataGridView"
        Me.介護支援事業者DataGridView.RowTemplate.Height = 21
        Me.介護支援事業者DataGridView.Size = New System.Drawing.Size(693, 140)
        Me.介護支援事業者DataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "整理番号"
        Me.DataGridViewTextBoxColumn1.HeaderText = "整理番号"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "事業所番号"
        Me.DataGridViewTextBoxColumn2.HeaderText = "事業所番号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "事業所名"
        Me.DataGridViewTextBoxColumn3.HeaderText = "事業所名"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "郵便番号"
        Me.DataGridViewTextBoxColumn4.HeaderText = "郵便番号"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "住所"
        Me.DataGridViewTextBoxColumn5.HeaderText = "住所"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "連絡先"
        Me.DataGridViewTextBoxColumn6.HeaderText = "連絡先"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "担当"
        Me.DataGridViewTextBoxColumn7.HeaderText = "担当"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "メールアドレス"
        Me.DataGridViewTextBoxColumn8.HeaderText = "メールアドレス"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        '介護支援事業者BindingSource
        '
        Me.介護支援事業者BindingSource.DataMember = "介護支援事業者"
        Me.介護支援事業者BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'txt介護支援事業者整理番号
        '
        Me.txt介護支援事業者整理番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "整理番号", True))
        Me.txt介護支援事業者整理番号.Location = New System.Drawing.Point(128, 14)
        Me.txt介護支援事業者整理番号.Name = "txt介護支援事業者整理番号"
        Me.txt介護支援事業者整理番号.Size = New System.Drawing.Size(31, 19)
        Me.txt介護支援事業者整理番号.TabIndex = 34
        Me.txt介護支援事業者整理番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt介護支援事業所番号
        '
        Me.txt介護支援事業所番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "事業所番号", True))
        Me.txt介護支援事業所番号.Location = New System.Drawing.Point(287, 14)
        Me.txt介護支援事業所番号.Name = "txt介護支援事業所番号"
        Me.txt介護支援事業所番号.Size = New System.Drawing.Size(100, 19)
        Me.txt介護支援事業所番号.TabIndex = 33
        '
        'txt介護支援事業所担当
        '
        Me.txt介護支援事業所担当.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "担当", True))
        Me.txt介護支援事業所担当.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt介護支援事業所担当.Location = New System.Drawing.Point(657, 73)
        Me.txt介護支援事業所担当.Name = "txt介護支援事業所担当"
        Me.txt介護支援事業所担当.Size = New System.Drawing.Size(82, 19)
        Me.txt介護支援事業所担当.TabIndex = 24
        '
        'txtメールアドレス
        '
        Me.txtメールアドレス.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "メールアドレス", True))
        Me.txtメールアドレス.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtメールアドレス.Location = New System.Drawing.Point(393, 72)
        Me.txtメールアドレス.Name = "txtメールアドレス"
        Me.txtメールアドレス.Size = New System.Drawing.Size(150, 19)
        Me.txtメールアドレス.TabIndex = 25
        '
        'txt介護支援事業者連絡先
        '
        Me.txt介護支援事業者連絡先.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "連絡先", True))
        Me.txt介護支援事業者連絡先.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt介護支援事業者連絡先.Location = New System.Drawing.Point(128, 72)
        Me.txt介護支援事業者連絡先.Mask = "99900-9990-0000"
        Me.txt介護支援事業者連絡先.Name = "txt介護支援事業者連絡先"
        Me.txt介護支援事業者連絡先.Size = New System.Drawing.Size(110, 19)
        Me.txt介護支援事業者連絡先.TabIndex = 26
        '
        'txt介護支援事業者住所
        '
        Me.txt介護支援事業者住所.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "住所", True))
        Me.txt介護支援事業者住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt介護支援事業者住所.Location = New System.Drawing.Point(393, 43)
        Me.txt介護支援事業者住所.Name = "txt介護支援事業者住所"
        Me.txt介護支援事業者住所.Size = New System.Drawing.Size(346, 19)
        Me.txt介護支援事業者住所.TabIndex = 27
        '
        'btn介護支援事業者郵便番号変換
        '
        Me.btn介護支援事業者郵便番号変換.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn介護支援事業者郵便番号変換.ForeColor = System.Drawing.Color.White
        Me.btn介護支援事業者郵便番号変換.Location = New System.Drawing.Point(203, 41)
        Me.btn介護支援事業者郵便番号変換.Name = "btn介護支援事業者郵便番号変換"
        Me.btn介護支援事業者郵便番号変換.Size = New System.Drawing.Size(184, 23)
        Me.btn介護支援事業者郵便番号変換.TabIndex = 28
        Me.btn介護支援事業者郵便番号変換.Text = "〒⇒所在地変換(都道府県名無）"
        Me.btn介護支援事業者郵便番号変換.UseVisualStyleBackColor = False
        '
        'txt介護支援事業者郵便番号
        '
        Me.txt介護支援事業者郵便番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "郵便番号", True))
        Me.txt介護支援事業者郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt介護支援事業者郵便番号.Location = New System.Drawing.Point(128, 41)
        Me.txt介護支援事業者郵便番号.Mask = "000-0000"
        Me.txt介護支援事業者郵便番号.Name = "txt介護支援事業者郵便番号"
        Me.txt介護支援事業者郵便番号.Size = New System.Drawing.Size(69, 19)
        Me.txt介護支援事業者郵便番号.TabIndex = 29
        '
        'txt介護支援事業所名
        '
        Me.txt介護支援事業所名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.介護支援事業者BindingSource, "事業所名", True))
        Me.txt介護支援事業所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt介護支援事業所名.Location = New System.Drawing.Point(509, 14)
        Me.txt介護支援事業所名.Name = "txt介護支援事業所名"
        Me.txt介護支援事業所名.Size = New System.Drawing.Size(150, 19)
        Me.txt介護支援事業所名.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(336, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "E-Mail:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(605, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 12)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "担当者:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(79, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 12)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "連絡先:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(71, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 12)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "住所　〒:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(438, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "事業所名:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(214, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 12)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "事業所番号:"
        '
        'tab介護スタッフ
        '
        Me.tab介護スタッフ.AutoScroll = True
        Me.tab介護スタッフ.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tab介護スタッフ.Controls.Add(Me.Label36)
        Me.tab介護スタッフ.Controls.Add(Me.Panel5)
        Me.tab介護スタッフ.Controls.Add(Me.Label49)
        Me.tab介護スタッフ.Controls.Add(Me.Panel4)
        Me.tab介護スタッフ.Location = New System.Drawing.Point(4, 22)
        Me.tab介護スタッフ.Name = "tab介護スタッフ"
        Me.tab介護スタッフ.Padding = New System.Windows.Forms.Padding(3)
        Me.tab介護スタッフ.Size = New System.Drawing.Size(826, 493)
        Me.tab介護スタッフ.TabIndex = 1
        Me.tab介護スタッフ.Text = "介護スタッフ"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Blue
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(51, 199)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "就労"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.cmd基本給の設定更新)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯終了4)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯開始4)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯終了3)
        Me.Panel5.Controls.Add(Me.txt所定労働時間数)
        Me.Panel5.Controls.Add(Me.土日祝祭日以外会社指定休日)
        Me.Panel5.Controls.Add(Me.txt日給)
        Me.Panel5.Controls.Add(Me.txt時給)
        Me.Panel5.Controls.Add(Me.txt月給)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯開始3)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯終了2)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯開始2)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯終了1)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.txt勤務時間帯開始1)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Controls.Add(Me.cbo実施年月)
        Me.Panel5.Controls.Add(Me.lbl日給)
        Me.Panel5.Controls.Add(Me.Label51)
        Me.Panel5.Controls.Add(Me.lbl時給)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.lbl基本月給)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Label70)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.GroupBox5)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Location = New System.Drawing.Point(30, 203)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(761, 284)
        Me.Panel5.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Location = New System.Drawing.Point(-4, 200)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(763, 81)
        Me.Panel7.TabIndex = 156
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(602, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 43)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "年末調整"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(460, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 43)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "賞与計算"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(317, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 43)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "給与計算"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(33, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 43)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "基本データ"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(176, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 43)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "勤怠管理"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmd基本給の設定更新
        '
        Me.cmd基本給の設定更新.Location = New System.Drawing.Point(608, 63)
        Me.cmd基本給の設定更新.Name = "cmd基本給の設定更新"
        Me.cmd基本給の設定更新.Size = New System.Drawing.Size(135, 25)
        Me.cmd基本給の設定更新.TabIndex = 155
        Me.cmd基本給の設定更新.Text = "基本月給の設定／更新"
        Me.cmd基本給の設定更新.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.rdo月給)
        Me.Panel6.Controls.Add(Me.rdo日給)
        Me.Panel6.Controls.Add(Me.rdo時給)
        Me.Panel6.Location = New System.Drawing.Point(33, 45)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(172, 44)
        Me.Panel6.TabIndex = 154
        '
        'rdo月給
        '
        Me.rdo月給.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdo月給.AutoSize = True
        Me.rdo月給.BackColor = System.Drawing.SystemColors.Control
        Me.rdo月給.Location = New System.Drawing.Point(115, 10)
        Me.rdo月給.Name = "rdo月給"
        Me.rdo月給.Size = New System.Drawing.Size(43, 22)
        Me.rdo月給.TabIndex = 0
        Me.rdo月給.TabStop = True
        Me.rdo月給.Text = "月 給"
        Me.rdo月給.UseVisualStyleBackColor = False
        '
        'rdo日給
        '
        Me.rdo日給.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdo日給.AutoSize = True
        Me.rdo日給.BackColor = System.Drawing.SystemColors.Control
        Me.rdo日給.Location = New System.Drawing.Point(63, 10)
        Me.rdo日給.Name = "rdo日給"
        Me.rdo日給.Size = New System.Drawing.Size(43, 22)
        Me.rdo日給.TabIndex = 0
        Me.rdo日給.TabStop = True
        Me.rdo日給.Text = "日 給"
        Me.rdo日給.UseVisualStyleBackColor = False
        '
        'rdo時給
        '
        Me.rdo時給.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdo時給.AutoSize = True
        Me.rdo時給.BackColor = System.Drawing.SystemColors.Control
        Me.rdo時給.Location = New System.Drawing.Point(11, 10)
        Me.rdo時給.Name = "rdo時給"
        Me.rdo時給.Size = New System.Drawing.Size(43, 22)
        Me.rdo時給.TabIndex = 0
        Me.rdo時給.TabStop = True
        Me.rdo時給.Text = "時 給"
        Me.rdo時給.UseVisualStyleBackColor = False
        '
        'txt勤務時間帯終了4
        '
        Me.txt勤務時間帯終了4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間終了4", True))
        Me.txt勤務時間帯終了4.Location = New System.Drawing.Point(564, 166)
        Me.txt勤務時間帯終了4.Name = "txt勤務時間帯終了4"
        Me.txt勤務時間帯終了4.Size = New System.Drawing.Size(75, 19)
        Me.txt勤務時間帯終了4.TabIndex = 153
        Me.txt勤務時間帯終了4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'txt勤務時間帯開始4
        '
        Me.txt勤務時間帯開始4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間開始4", True))
        Me.txt勤務時間帯開始4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt勤務時間帯開始4.Location = New System.Drawing.Point(459, 166)
        Me.txt勤務時間帯開始4.Name = "txt勤務時間帯開始4"
        Me.txt勤務時間帯開始4.Size = New System.Drawing.Size(70, 19)
        Me.txt勤務時間帯開始4.TabIndex = 152
        Me.txt勤務時間帯開始4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt勤務時間帯終了3
        '
        Me.txt勤務時間帯終了3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間終了3", True))
        Me.txt勤務時間帯終了3.Location = New System.Drawing.Point(564, 141)
        Me.txt勤務時間帯終了3.Name = "txt勤務時間帯終了3"
        Me.txt勤務時間帯終了3.Size = New System.Drawing.Size(75, 19)
        Me.txt勤務時間帯終了3.TabIndex = 153
        Me.txt勤務時間帯終了3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt所定労働時間数
        '
        Me.txt所定労働時間数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt所定労働時間数.Location = New System.Drawing.Point(673, 38)
        Me.txt所定労働時間数.Name = "txt所定労働時間数"
        Me.txt所定労働時間数.Size = New System.Drawing.Size(70, 19)
        Me.txt所定労働時間数.TabIndex = 152
        Me.txt所定労働時間数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '土日祝祭日以外会社指定休日
        '
        Me.土日祝祭日以外会社指定休日.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "土日祝祭日以外会社指定年間休日数", True))
        Me.土日祝祭日以外会社指定休日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.土日祝祭日以外会社指定休日.Location = New System.Drawing.Point(673, 15)
        Me.土日祝祭日以外会社指定休日.Name = "土日祝祭日以外会社指定休日"
        Me.土日祝祭日以外会社指定休日.Size = New System.Drawing.Size(70, 19)
        Me.土日祝祭日以外会社指定休日.TabIndex = 152
        Me.土日祝祭日以外会社指定休日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt日給
        '
        Me.txt日給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "日給", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "C0"))
        Me.txt日給.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt日給.Location = New System.Drawing.Point(390, 63)
        Me.txt日給.Name = "txt日給"
        Me.txt日給.Size = New System.Drawing.Size(58, 19)
        Me.txt日給.TabIndex = 152
        Me.txt日給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt時給
        '
        Me.txt時給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "時給", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "C0"))
        Me.txt時給.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt時給.Location = New System.Drawing.Point(274, 63)
        Me.txt時給.Name = "txt時給"
        Me.txt時給.Size = New System.Drawing.Size(58, 19)
        Me.txt時給.TabIndex = 152
        Me.txt時給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt月給
        '
        Me.txt月給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "月給", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "C0"))
        Me.txt月給.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt月給.Location = New System.Drawing.Point(541, 65)
        Me.txt月給.Name = "txt月給"
        Me.txt月給.Size = New System.Drawing.Size(58, 19)
        Me.txt月給.TabIndex = 152
        Me.txt月給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤務時間帯開始3
        '
        Me.txt勤務時間帯開始3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間開始3", True))
        Me.txt勤務時間帯開始3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt勤務時間帯開始3.Location = New System.Drawing.Point(459, 141)
        Me.txt勤務時間帯開始3.Name = "txt勤務時間帯開始3"
        Me.txt勤務時間帯開始3.Size = New System.Drawing.Size(70, 19)
        Me.txt勤務時間帯開始3.TabIndex = 152
        Me.txt勤務時間帯開始3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt勤務時間帯終了2
        '
        Me.txt勤務時間帯終了2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間終了2", True))
        Me.txt勤務時間帯終了2.Location = New System.Drawing.Point(264, 166)
        Me.txt勤務時間帯終了2.Name = "txt勤務時間帯終了2"
        Me.txt勤務時間帯終了2.Size = New System.Drawing.Size(75, 19)
        Me.txt勤務時間帯終了2.TabIndex = 153
        Me.txt勤務時間帯終了2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt勤務時間帯開始2
        '
        Me.txt勤務時間帯開始2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間開始2", True))
        Me.txt勤務時間帯開始2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt勤務時間帯開始2.Location = New System.Drawing.Point(159, 166)
        Me.txt勤務時間帯開始2.Name = "txt勤務時間帯開始2"
        Me.txt勤務時間帯開始2.Size = New System.Drawing.Size(70, 19)
        Me.txt勤務時間帯開始2.TabIndex = 152
        Me.txt勤務時間帯開始2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt勤務時間帯終了1
        '
        Me.txt勤務時間帯終了1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間終了1", True))
        Me.txt勤務時間帯終了1.Location = New System.Drawing.Point(264, 141)
        Me.txt勤務時間帯終了1.Name = "txt勤務時間帯終了1"
        Me.txt勤務時間帯終了1.Size = New System.Drawing.Size(75, 19)
        Me.txt勤務時間帯終了1.TabIndex = 153
        Me.txt勤務時間帯終了1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(537, 173)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 12)
        Me.Label48.TabIndex = 136
        Me.Label48.Text = "～"
        '
        'txt勤務時間帯開始1
        '
        Me.txt勤務時間帯開始1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務時間開始1", True))
        Me.txt勤務時間帯開始1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt勤務時間帯開始1.Location = New System.Drawing.Point(159, 141)
        Me.txt勤務時間帯開始1.Name = "txt勤務時間帯開始1"
        Me.txt勤務時間帯開始1.Size = New System.Drawing.Size(70, 19)
        Me.txt勤務時間帯開始1.TabIndex = 152
        Me.txt勤務時間帯開始1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(537, 148)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 136
        Me.Label46.Text = "～"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(523, 41)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(145, 12)
        Me.Label52.TabIndex = 137
        Me.Label52.Text = "1ヶ月平均所定労働時間数："
        '
        'cbo実施年月
        '
        Me.cbo実施年月.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "実施年月", True))
        Me.cbo実施年月.FormattingEnabled = True
        Me.cbo実施年月.Items.AddRange(New Object() {"H22.09", "H22.10", "H22.11", "H22.12", "H23.01", "H23.02", "H23.03", "H23.04", "H23.05", "H23.06", "H23.07", "H23.08", "H23.09", "H23.10", "H23.11", "H23.12", "H24.01", "H24.02", "H24.03", "H24.04", "H24.05", "H24.06", "H24.07", "H24.08", "H24.09", "H24.10", "H24.11", "H24.12", "H25.01", "H25.02", "H25.03", "H25.04", "H25.05", "H25.06", "H25.07", "H25.08", "H25.09", "H25.10", "H25.11", "H25.12", "H26.01", "H26.02", "H26.03", "H26.04", "H26.05", "H26.06", "H26.07", "H26.08", "H26.09", "H26.10", "H26.11", "H26.12", "H27.01", "H27.02", "H27.03", "H27.04", "H27.05", "H27.06", "H27.07", "H27.08", "H27.09", "", ""})
        Me.cbo実施年月.Location = New System.Drawing.Point(89, 16)
        Me.cbo実施年月.Name = "cbo実施年月"
        Me.cbo実施年月.Size = New System.Drawing.Size(80, 20)
        Me.cbo実施年月.TabIndex = 151
        '
        'lbl日給
        '
        Me.lbl日給.AutoSize = True
        Me.lbl日給.ForeColor = System.Drawing.Color.Blue
        Me.lbl日給.Location = New System.Drawing.Point(352, 66)
        Me.lbl日給.Name = "lbl日給"
        Me.lbl日給.Size = New System.Drawing.Size(31, 12)
        Me.lbl日給.TabIndex = 137
        Me.lbl日給.Text = "日給:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(457, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(211, 12)
        Me.Label51.TabIndex = 137
        Me.Label51.Text = "土日、祝祭日以外会社指定年間休日数："
        '
        'lbl時給
        '
        Me.lbl時給.AutoSize = True
        Me.lbl時給.ForeColor = System.Drawing.Color.Blue
        Me.lbl時給.Location = New System.Drawing.Point(234, 66)
        Me.lbl時給.Name = "lbl時給"
        Me.lbl時給.Size = New System.Drawing.Size(31, 12)
        Me.lbl時給.TabIndex = 137
        Me.lbl時給.Text = "時給:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(377, 173)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 12)
        Me.Label47.TabIndex = 137
        Me.Label47.Text = "勤務時間帯4:"
        '
        'lbl基本月給
        '
        Me.lbl基本月給.AutoSize = True
        Me.lbl基本月給.ForeColor = System.Drawing.Color.Blue
        Me.lbl基本月給.Location = New System.Drawing.Point(474, 68)
        Me.lbl基本月給.Name = "lbl基本月給"
        Me.lbl基本月給.Size = New System.Drawing.Size(55, 12)
        Me.lbl基本月給.TabIndex = 137
        Me.lbl基本月給.Text = "基本月給:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(237, 173)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 12)
        Me.Label43.TabIndex = 136
        Me.Label43.Text = "～"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(377, 148)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 12)
        Me.Label45.TabIndex = 137
        Me.Label45.Text = "勤務時間帯3:"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Location = New System.Drawing.Point(70, 94)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(613, 28)
        Me.Panel8.TabIndex = 149
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(8, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(604, 17)
        Me.Label40.TabIndex = 148
        Me.Label40.Text = "勤務時間帯が連続している場合は、勤務時間帯１に入力し、不連続の場合はj、個々の時間帯に入力してください。"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(77, 173)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 12)
        Me.Label38.TabIndex = 137
        Me.Label38.Text = "勤務時間帯2:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(237, 148)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(17, 12)
        Me.Label70.TabIndex = 136
        Me.Label70.Text = "～"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(77, 148)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 12)
        Me.Label44.TabIndex = 137
        Me.Label44.Text = "勤務時間帯1:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chk出勤日日)
        Me.GroupBox5.Controls.Add(Me.chk出勤日土)
        Me.GroupBox5.Controls.Add(Me.chk出勤日月)
        Me.GroupBox5.Controls.Add(Me.chk出勤日金)
        Me.GroupBox5.Controls.Add(Me.chk出勤日木)
        Me.GroupBox5.Controls.Add(Me.chk出勤日水)
        Me.GroupBox5.Controls.Add(Me.chk出勤日火)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Location = New System.Drawing.Point(251, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(188, 54)
        Me.GroupBox5.TabIndex = 140
        Me.GroupBox5.TabStop = False
        '
        'chk出勤日日
        '
        Me.chk出勤日日.AutoSize = True
        Me.chk出勤日日.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日日", True))
        Me.chk出勤日日.Location = New System.Drawing.Point(157, 30)
        Me.chk出勤日日.Name = "chk出勤日日"
        Me.chk出勤日日.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日日.TabIndex = 158
        Me.chk出勤日日.UseVisualStyleBackColor = True
        '
        'chk出勤日土
        '
        Me.chk出勤日土.AutoSize = True
        Me.chk出勤日土.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日土", True))
        Me.chk出勤日土.Location = New System.Drawing.Point(135, 30)
        Me.chk出勤日土.Name = "chk出勤日土"
        Me.chk出勤日土.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日土.TabIndex = 158
        Me.chk出勤日土.UseVisualStyleBackColor = True
        '
        'chk出勤日月
        '
        Me.chk出勤日月.AutoSize = True
        Me.chk出勤日月.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日月", True))
        Me.chk出勤日月.Location = New System.Drawing.Point(13, 30)
        Me.chk出勤日月.Name = "chk出勤日月"
        Me.chk出勤日月.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日月.TabIndex = 158
        Me.chk出勤日月.UseVisualStyleBackColor = True
        '
        'chk出勤日金
        '
        Me.chk出勤日金.AutoSize = True
        Me.chk出勤日金.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日金", True))
        Me.chk出勤日金.Location = New System.Drawing.Point(112, 30)
        Me.chk出勤日金.Name = "chk出勤日金"
        Me.chk出勤日金.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日金.TabIndex = 158
        Me.chk出勤日金.UseVisualStyleBackColor = True
        '
        'chk出勤日木
        '
        Me.chk出勤日木.AutoSize = True
        Me.chk出勤日木.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日木", True))
        Me.chk出勤日木.Location = New System.Drawing.Point(88, 30)
        Me.chk出勤日木.Name = "chk出勤日木"
        Me.chk出勤日木.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日木.TabIndex = 158
        Me.chk出勤日木.UseVisualStyleBackColor = True
        '
        'chk出勤日水
        '
        Me.chk出勤日水.AutoSize = True
        Me.chk出勤日水.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日水", True))
        Me.chk出勤日水.Location = New System.Drawing.Point(63, 30)
        Me.chk出勤日水.Name = "chk出勤日水"
        Me.chk出勤日水.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日水.TabIndex = 158
        Me.chk出勤日水.UseVisualStyleBackColor = True
        '
        'chk出勤日火
        '
        Me.chk出勤日火.AutoSize = True
        Me.chk出勤日火.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.サービス実施者BindingSource, "出勤日火", True))
        Me.chk出勤日火.Location = New System.Drawing.Point(39, 30)
        Me.chk出勤日火.Name = "chk出勤日火"
        Me.chk出勤日火.Size = New System.Drawing.Size(15, 14)
        Me.chk出勤日火.TabIndex = 158
        Me.chk出勤日火.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Magenta
        Me.Label34.Location = New System.Drawing.Point(158, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "日"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(134, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "土"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(110, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "金"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(86, 15)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "木"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(62, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "水"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(38, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "火"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(11, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "月"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(206, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 12)
        Me.Label35.TabIndex = 139
        Me.Label35.Text = "出勤日:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(22, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 12)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "実施年月:"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(74, 98)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(613, 28)
        Me.Panel9.TabIndex = 149
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Blue
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(48, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 12)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "実施者"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.txt配偶者名)
        Me.Panel4.Controls.Add(Me.lbl配偶者名)
        Me.Panel4.Controls.Add(Me.chk配偶者無)
        Me.Panel4.Controls.Add(Me.chk配偶者有)
        Me.Panel4.Controls.Add(Me.txt生年月日スタッフ)
        Me.Panel4.Controls.Add(Me.txt部署役職)
        Me.Panel4.Controls.Add(Me.txtFAX)
        Me.Panel4.Controls.Add(Me.txt実施者連絡先)
        Me.Panel4.Controls.Add(Me.btnサービス実施者年齢変換)
        Me.Panel4.Controls.Add(Me.txtスタッフ年齢)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Label25)
        Me.Panel4.Controls.Add(Label27)
        Me.Panel4.Controls.Add(Me.cbo勤務形態)
        Me.Panel4.Controls.Add(Me.cbo資格)
        Me.Panel4.Controls.Add(Me.txt実施者メールアドレス)
        Me.Panel4.Controls.Add(Me.txt携帯電話番号)
        Me.Panel4.Controls.Add(Me.txt実施者住所)
        Me.Panel4.Controls.Add(Me.btnサービス実施者郵便番号変換)
        Me.Panel4.Controls.Add(Me.txt実施者郵便番号)
        Me.Panel4.Controls.Add(Me.txt実施者よみ)
        Me.Panel4.Controls.Add(Me.txt実施者氏名)
        Me.Panel4.Controls.Add(Me.Label53)
        Me.Panel4.Controls.Add(Me.txt実施者整理番号)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Location = New System.Drawing.Point(30, 26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(761, 181)
        Me.Panel4.TabIndex = 2
        '
        'txt配偶者名
        '
        Me.txt配偶者名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "配偶者氏名", True))
        Me.txt配偶者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt配偶者名.Location = New System.Drawing.Point(642, 126)
        Me.txt配偶者名.Name = "txt配偶者名"
        Me.txt配偶者名.Size = New System.Drawing.Size(84, 19)
        Me.txt配偶者名.TabIndex = 175
        '
        'lbl配偶者名
        '
        Me.lbl配偶者名.AutoSize = True
        Me.lbl配偶者名.ForeColor = System.Drawing.Color.Blue
        Me.lbl配偶者名.Location = New System.Drawing.Point(579, 129)
        Me.lbl配偶者名.Name = "lbl配偶者名"
        Me.lbl配偶者名.Size = New System.Drawing.Size(59, 12)
        Me.lbl配偶者名.TabIndex = 174
        Me.lbl配偶者名.Text = "配偶者名："
        '
        'chk配偶者無
        '
        Me.chk配偶者無.AutoSize = True
        Me.chk配偶者無.ForeColor = System.Drawing.Color.Blue
        Me.chk配偶者無.Location = New System.Drawing.Point(587, 128)
        Me.chk配偶者無.Name = "chk配偶者無"
        Me.chk配偶者無.Size = New System.Drawing.Size(72, 16)
        Me.chk配偶者無.TabIndex = 173
        Me.chk配偶者無.Text = "配偶者無"
        Me.chk配偶者無.UseVisualStyleBackColor = True
        '
        'chk配偶者有
        '
        Me.chk配偶者有.AutoSize = True
        Me.chk配偶者有.ForeColor = System.Drawing.Color.Blue
        Me.chk配偶者有.Location = New System.Drawing.Point(492, 128)
        Me.chk配偶者有.Name = "chk配偶者有"
        Me.chk配偶者有.Size = New System.Drawing.Size(72, 16)
        Me.chk配偶者有.TabIndex = 173
        Me.chk配偶者有.Text = "配偶者有"
        Me.chk配偶者有.UseVisualStyleBackColor = True
        '
        'txt生年月日スタッフ
        '
        Me.txt生年月日スタッフ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "生年月日", True))
        Me.txt生年月日スタッフ.Location = New System.Drawing.Point(308, 64)
        Me.txt生年月日スタッフ.Name = "txt生年月日スタッフ"
        Me.txt生年月日スタッフ.Size = New System.Drawing.Size(67, 19)
        Me.txt生年月日スタッフ.TabIndex = 172
        Me.txt生年月日スタッフ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt部署役職
        '
        Me.txt部署役職.Location = New System.Drawing.Point(327, 34)
        Me.txt部署役職.Name = "txt部署役職"
        Me.txt部署役職.Size = New System.Drawing.Size(243, 19)
        Me.txt部署役職.TabIndex = 171
        '
        'txtFAX
        '
        Me.txtFAX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "Fax", True))
        Me.txtFAX.Location = New System.Drawing.Point(290, 114)
        Me.txtFAX.Name = "txtFAX"
        Me.txtFAX.Size = New System.Drawing.Size(107, 19)
        Me.txtFAX.TabIndex = 171
        '
        'txt実施者連絡先
        '
        Me.txt実施者連絡先.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "連絡先", True))
        Me.txt実施者連絡先.Location = New System.Drawing.Point(102, 116)
        Me.txt実施者連絡先.Name = "txt実施者連絡先"
        Me.txt実施者連絡先.Size = New System.Drawing.Size(105, 19)
        Me.txt実施者連絡先.TabIndex = 171
        '
        'btnサービス実施者年齢変換
        '
        Me.btnサービス実施者年齢変換.BackColor = System.Drawing.Color.Lime
        Me.btnサービス実施者年齢変換.Location = New System.Drawing.Point(380, 59)
        Me.btnサービス実施者年齢変換.Name = "btnサービス実施者年齢変換"
        Me.btnサービス実施者年齢変換.Size = New System.Drawing.Size(128, 25)
        Me.btnサービス実施者年齢変換.TabIndex = 157
        Me.btnサービス実施者年齢変換.Text = "生年月日⇒年齢"
        Me.btnサービス実施者年齢変換.UseVisualStyleBackColor = False
        '
        'txtスタッフ年齢
        '
        Me.txtスタッフ年齢.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "年齢", True))
        Me.txtスタッフ年齢.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtスタッフ年齢.Location = New System.Drawing.Point(525, 61)
        Me.txtスタッフ年齢.Name = "txtスタッフ年齢"
        Me.txtスタッフ年齢.Size = New System.Drawing.Size(31, 19)
        Me.txtスタッフ年齢.TabIndex = 158
        Me.txtスタッフ年齢.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(514, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(11, 13)
        Me.Label26.TabIndex = 155
        Me.Label26.Text = "("
        '
        'cbo勤務形態
        '
        Me.cbo勤務形態.AutoCompleteCustomSource.AddRange(New String() {"正社員", "契約社員", "アルバイト", "パート", "常勤", "非常勤"})
        Me.cbo勤務形態.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "勤務形態", True))
        Me.cbo勤務形態.Items.AddRange(New Object() {"正社員", "契約社員", "アルバイト", "パート", "常勤", "非常勤"})
        Me.cbo勤務形態.Location = New System.Drawing.Point(585, 6)
        Me.cbo勤務形態.Name = "cbo勤務形態"
        Me.cbo勤務形態.Size = New System.Drawing.Size(97, 20)
        Me.cbo勤務形態.TabIndex = 159
        '
        'cbo資格
        '
        Me.cbo資格.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "資格", True))
        Me.cbo資格.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cbo資格.Items.AddRange(New Object() {"サービス提供責任者", "医師", "看護師", "准看護師", "理学療法士", "作業療法士", "言語聴覚士", "介護支援専門員", "ホームヘールパー", "福祉施設介護員", "介護職員（含ケアクラーク）", "生活相談員", "支援相談員"})
        Me.cbo資格.Location = New System.Drawing.Point(329, 9)
        Me.cbo資格.Name = "cbo資格"
        Me.cbo資格.Size = New System.Drawing.Size(167, 20)
        Me.cbo資格.TabIndex = 160
        '
        'txt実施者メールアドレス
        '
        Me.txt実施者メールアドレス.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "E-Mail", True))
        Me.txt実施者メールアドレス.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt実施者メールアドレス.Location = New System.Drawing.Point(288, 138)
        Me.txt実施者メールアドレス.Name = "txt実施者メールアドレス"
        Me.txt実施者メールアドレス.Size = New System.Drawing.Size(171, 19)
        Me.txt実施者メールアドレス.TabIndex = 162
        '
        'txt携帯電話番号
        '
        Me.txt携帯電話番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "携帯電話番号", True))
        Me.txt携帯電話番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt携帯電話番号.Location = New System.Drawing.Point(102, 138)
        Me.txt携帯電話番号.Mask = "000-0000-0000"
        Me.txt携帯電話番号.Name = "txt携帯電話番号"
        Me.txt携帯電話番号.Size = New System.Drawing.Size(105, 19)
        Me.txt携帯電話番号.TabIndex = 164
        '
        'txt実施者住所
        '
        Me.txt実施者住所.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "住所", True))
        Me.txt実施者住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt実施者住所.Location = New System.Drawing.Point(373, 89)
        Me.txt実施者住所.Name = "txt実施者住所"
        Me.txt実施者住所.Size = New System.Drawing.Size(298, 19)
        Me.txt実施者住所.TabIndex = 166
        '
        'btnサービス実施者郵便番号変換
        '
        Me.btnサービス実施者郵便番号変換.BackColor = System.Drawing.Color.Purple
        Me.btnサービス実施者郵便番号変換.ForeColor = System.Drawing.Color.White
        Me.btnサービス実施者郵便番号変換.Location = New System.Drawing.Point(172, 87)
        Me.btnサービス実施者郵便番号変換.Name = "btnサービス実施者郵便番号変換"
        Me.btnサービス実施者郵便番号変換.Size = New System.Drawing.Size(194, 27)
        Me.btnサービス実施者郵便番号変換.TabIndex = 153
        Me.btnサービス実施者郵便番号変換.Text = "〒⇒所在地変換(都道府県名無）"
        Me.btnサービス実施者郵便番号変換.UseVisualStyleBackColor = False
        '
        'txt実施者郵便番号
        '
        Me.txt実施者郵便番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "郵便番号", True))
        Me.txt実施者郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt実施者郵便番号.Location = New System.Drawing.Point(102, 89)
        Me.txt実施者郵便番号.Mask = "000-0000"
        Me.txt実施者郵便番号.Name = "txt実施者郵便番号"
        Me.txt実施者郵便番号.Size = New System.Drawing.Size(65, 19)
        Me.txt実施者郵便番号.TabIndex = 167
        '
        'txt実施者よみ
        '
        Me.txt実施者よみ.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "よみ", True))
        Me.txt実施者よみ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.txt実施者よみ.Location = New System.Drawing.Point(102, 37)
        Me.txt実施者よみ.Name = "txt実施者よみ"
        Me.txt実施者よみ.Size = New System.Drawing.Size(130, 19)
        Me.txt実施者よみ.TabIndex = 168
        '
        'txt実施者氏名
        '
        Me.txt実施者氏名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "氏名", True))
        Me.txt実施者氏名.Font = New System.Drawing.Font("HG正楷書体-PRO", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt実施者氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt実施者氏名.Location = New System.Drawing.Point(102, 55)
        Me.txt実施者氏名.Name = "txt実施者氏名"
        Me.txt実施者氏名.Size = New System.Drawing.Size(130, 26)
        Me.txt実施者氏名.TabIndex = 169
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(257, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 12)
        Me.Label53.TabIndex = 145
        Me.Label53.Text = "部署・役職:"
        '
        'txt実施者整理番号
        '
        Me.txt実施者整理番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource1, "整理番号", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txt実施者整理番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt実施者整理番号.Location = New System.Drawing.Point(102, 9)
        Me.txt実施者整理番号.Name = "txt実施者整理番号"
        Me.txt実施者整理番号.Size = New System.Drawing.Size(37, 19)
        Me.txt実施者整理番号.TabIndex = 170
        Me.txt実施者整理番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(255, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 12)
        Me.Label9.TabIndex = 145
        Me.Label9.Text = "Fax:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(17, 141)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 12)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "携帯電話番号:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(241, 143)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 142
        Me.Label16.Text = "E-Mail:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(73, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 143
        Me.Label18.Text = "Tel:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(37, 92)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 12)
        Me.Label19.TabIndex = 150
        Me.Label19.Text = "　〒　住所:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(524, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 12)
        Me.Label23.TabIndex = 151
        Me.Label23.Text = "勤務形態:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(65, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 12)
        Me.Label20.TabIndex = 152
        Me.Label20.Text = "氏名:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(287, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 12)
        Me.Label22.TabIndex = 147
        Me.Label22.Text = "職種:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(41, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 12)
        Me.Label21.TabIndex = 149
        Me.Label21.Text = "整理番号:"
        '
        '事業者登録TableAdapter
        '
        Me.事業者登録TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.サービス実施者TableAdapter = Me.サービス実施者TableAdapter
        Me.TableAdapterManager.メールアドレスTableAdapter = Nothing
        Me.TableAdapterManager.事業者登録TableAdapter = Me.事業者登録TableAdapter
        Me.TableAdapterManager.介護区分TableAdapter = Nothing
        Me.TableAdapterManager.介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.住宅借入金特別控除TableAdapter = Nothing
        Me.TableAdapterManager.保険料控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.健康保険料額表TableAdapter = Nothing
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
        Me.TableAdapterManager.基本データTableAdapter = Nothing
        Me.TableAdapterManager.基本給設定見直しTableAdapter = Me.基本給設定見直しTableAdapter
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
        Me.TableAdapterManager.給与TableAdapter = Nothing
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
        'サービス実施者TableAdapter
        '
        Me.サービス実施者TableAdapter.ClearBeforeFill = True
        '
        '基本給設定見直しTableAdapter
        '
        Me.基本給設定見直しTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(847, 25)
        Me.BindingNavigator1.TabIndex = 155
        Me.BindingNavigator1.Text = "BindingNavigator1"
        Me.BindingNavigator1.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblWorkOrderTableAdapter
        '
        Me.TblWorkOrderTableAdapter.ClearBeforeFill = True
        '
        '基本データTableAdapter
        '
        Me.基本データTableAdapter.ClearBeforeFill = True
        '
        '介護支援事業者TableAdapter
        '
        Me.介護支援事業者TableAdapter.ClearBeforeFill = True
        '
        'サービス実施者BindingSource1
        '
        Me.サービス実施者BindingSource1.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource1.DataSource = Me.給与計算体験版DBDataSet
        '
        '登録
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 651)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "登録"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "登録"
        Me.Panel10.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabサービス事業者.ResumeLayout(False)
        Me.tabサービス事業者.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.事業者登録BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.介護支援事業者DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.介護支援事業者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab介護スタッフ.ResumeLayout(False)
        Me.tab介護スタッフ.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.サービス実施者BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
