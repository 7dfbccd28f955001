Partial Class 集計表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(集計表))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt上期給料等人数 = New System.Windows.Forms.TextBox()
        Me.集計表BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txt上期賞与人数 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt上期報酬人数 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt上期給料等支給額 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txt上期賞与支給額 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txt上期支給額合計 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.aaa上期支給額 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txt上期報酬支給額 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.aaa上期人数 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txt上期人数合計 = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txt上期給料等税額 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txt上期賞与税額 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txt上期報酬税額 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.aaa上期税額 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txt上期税額合計 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt下期給料等人数 = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt下期賞与人数 = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt下期報酬人数 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txt下期給料等支給額 = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.txt下期賞与支給額 = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.txt下期支給額合計 = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.txt下期報酬支給額 = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.txt下期人数合計 = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.txt下期給料等税額 = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.txt下期賞与税額 = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.txt下期報酬税額 = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.txt下期税額合計 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.txt支給額合計 = New System.Windows.Forms.TextBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.txt人数合計 = New System.Windows.Forms.TextBox()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.txt税額合計 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.cmdチェックリスト = New System.Windows.Forms.Button()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.集計表TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.集計表TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.集計表BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 173.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 3, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(76, 141)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.85714!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 57.14286!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(401, 130)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(91, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "人数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(144, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "支給額"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(229, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "税額"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(4, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "給 料 等"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "賞 与"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(4, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "報酬、料金"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(4, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "合　　計"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(4, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 17)
        Me.Label7.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(4, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 22)
        Me.Label9.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.txt上期給料等人数)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(91, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(46, 17)
        Me.Panel1.TabIndex = 10
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(29, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "人"
        '
        'txt上期給料等人数
        '
        Me.txt上期給料等人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt上期給料等人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期給料等人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期給料等人数", True))
        Me.txt上期給料等人数.Location = New System.Drawing.Point(2, 4)
        Me.txt上期給料等人数.Name = "txt上期給料等人数"
        Me.txt上期給料等人数.Size = New System.Drawing.Size(20, 12)
        Me.txt上期給料等人数.TabIndex = 0
        Me.txt上期給料等人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '集計表BindingSource
        '
        Me.集計表BindingSource.DataMember = "集計表"
        Me.集計表BindingSource.DataSource = Me.給与計算DBDataSet
        '
        '給与計算DBDataSet
        '
        Me.給与計算DBDataSet.DataSetName = "給与計算DBDataSet"
        Me.給与計算DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.txt上期賞与人数)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(91, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(46, 15)
        Me.Panel2.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(30, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "人"
        '
        'txt上期賞与人数
        '
        Me.txt上期賞与人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt上期賞与人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期賞与人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期賞与人数", True))
        Me.txt上期賞与人数.Location = New System.Drawing.Point(2, 2)
        Me.txt上期賞与人数.Name = "txt上期賞与人数"
        Me.txt上期賞与人数.Size = New System.Drawing.Size(20, 12)
        Me.txt上期賞与人数.TabIndex = 0
        Me.txt上期賞与人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.txt上期報酬人数)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(91, 68)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(46, 14)
        Me.Panel3.TabIndex = 12
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(29, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "人"
        '
        'txt上期報酬人数
        '
        Me.txt上期報酬人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt上期報酬人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期報酬人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期報酬人数", True))
        Me.txt上期報酬人数.Location = New System.Drawing.Point(2, 2)
        Me.txt上期報酬人数.Name = "txt上期報酬人数"
        Me.txt上期報酬人数.Size = New System.Drawing.Size(20, 12)
        Me.txt上期報酬人数.TabIndex = 0
        Me.txt上期報酬人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txt上期給料等支給額)
        Me.Panel4.Location = New System.Drawing.Point(144, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(78, 17)
        Me.Panel4.TabIndex = 13
        '
        'txt上期給料等支給額
        '
        Me.txt上期給料等支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期給料等支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期給料等支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期給料等支給額", True))
        Me.txt上期給料等支給額.Location = New System.Drawing.Point(3, 3)
        Me.txt上期給料等支給額.Name = "txt上期給料等支給額"
        Me.txt上期給料等支給額.Size = New System.Drawing.Size(72, 12)
        Me.txt上期給料等支給額.TabIndex = 0
        Me.txt上期給料等支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txt上期賞与支給額)
        Me.Panel5.Location = New System.Drawing.Point(144, 46)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(78, 15)
        Me.Panel5.TabIndex = 13
        '
        'txt上期賞与支給額
        '
        Me.txt上期賞与支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期賞与支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期賞与支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期賞与支給額", True))
        Me.txt上期賞与支給額.Location = New System.Drawing.Point(3, 1)
        Me.txt上期賞与支給額.Name = "txt上期賞与支給額"
        Me.txt上期賞与支給額.Size = New System.Drawing.Size(72, 12)
        Me.txt上期賞与支給額.TabIndex = 0
        Me.txt上期賞与支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txt上期支給額合計)
        Me.Panel7.Location = New System.Drawing.Point(144, 112)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(78, 14)
        Me.Panel7.TabIndex = 13
        '
        'txt上期支給額合計
        '
        Me.txt上期支給額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期支給額合計.Location = New System.Drawing.Point(3, 1)
        Me.txt上期支給額合計.Name = "txt上期支給額合計"
        Me.txt上期支給額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt上期支給額合計.TabIndex = 0
        Me.txt上期支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.aaa上期支給額)
        Me.Panel6.Location = New System.Drawing.Point(144, 89)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(78, 14)
        Me.Panel6.TabIndex = 13
        '
        'aaa上期支給額
        '
        Me.aaa上期支給額.BackColor = System.Drawing.SystemColors.Control
        Me.aaa上期支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aaa上期支給額.Location = New System.Drawing.Point(3, 1)
        Me.aaa上期支給額.Name = "aaa上期支給額"
        Me.aaa上期支給額.Size = New System.Drawing.Size(72, 12)
        Me.aaa上期支給額.TabIndex = 0
        Me.aaa上期支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txt上期報酬支給額)
        Me.Panel8.Location = New System.Drawing.Point(144, 68)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(78, 14)
        Me.Panel8.TabIndex = 13
        '
        'txt上期報酬支給額
        '
        Me.txt上期報酬支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期報酬支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期報酬支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期報酬支給額", True))
        Me.txt上期報酬支給額.Location = New System.Drawing.Point(3, 1)
        Me.txt上期報酬支給額.Name = "txt上期報酬支給額"
        Me.txt上期報酬支給額.Size = New System.Drawing.Size(72, 12)
        Me.txt上期報酬支給額.TabIndex = 0
        Me.txt上期報酬支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.aaa上期人数)
        Me.Panel9.Location = New System.Drawing.Point(91, 89)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(43, 14)
        Me.Panel9.TabIndex = 13
        '
        'aaa上期人数
        '
        Me.aaa上期人数.BackColor = System.Drawing.SystemColors.Control
        Me.aaa上期人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aaa上期人数.Location = New System.Drawing.Point(2, 1)
        Me.aaa上期人数.Name = "aaa上期人数"
        Me.aaa上期人数.Size = New System.Drawing.Size(34, 12)
        Me.aaa上期人数.TabIndex = 0
        Me.aaa上期人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txt上期人数合計)
        Me.Panel10.Location = New System.Drawing.Point(91, 112)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(41, 13)
        Me.Panel10.TabIndex = 13
        '
        'txt上期人数合計
        '
        Me.txt上期人数合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期人数合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期人数合計.Location = New System.Drawing.Point(2, 1)
        Me.txt上期人数合計.Name = "txt上期人数合計"
        Me.txt上期人数合計.Size = New System.Drawing.Size(38, 12)
        Me.txt上期人数合計.TabIndex = 0
        Me.txt上期人数合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.txt上期給料等税額)
        Me.Panel11.Location = New System.Drawing.Point(229, 22)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(148, 17)
        Me.Panel11.TabIndex = 13
        '
        'txt上期給料等税額
        '
        Me.txt上期給料等税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期給料等税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期給料等税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期給料等税額", True))
        Me.txt上期給料等税額.Location = New System.Drawing.Point(4, 2)
        Me.txt上期給料等税額.Name = "txt上期給料等税額"
        Me.txt上期給料等税額.Size = New System.Drawing.Size(141, 12)
        Me.txt上期給料等税額.TabIndex = 0
        Me.txt上期給料等税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.txt上期賞与税額)
        Me.Panel12.Location = New System.Drawing.Point(229, 46)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(148, 15)
        Me.Panel12.TabIndex = 13
        '
        'txt上期賞与税額
        '
        Me.txt上期賞与税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期賞与税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期賞与税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期賞与税額", True))
        Me.txt上期賞与税額.Location = New System.Drawing.Point(4, 1)
        Me.txt上期賞与税額.Name = "txt上期賞与税額"
        Me.txt上期賞与税額.Size = New System.Drawing.Size(141, 12)
        Me.txt上期賞与税額.TabIndex = 0
        Me.txt上期賞与税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.txt上期報酬税額)
        Me.Panel13.Location = New System.Drawing.Point(229, 68)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(148, 14)
        Me.Panel13.TabIndex = 13
        '
        'txt上期報酬税額
        '
        Me.txt上期報酬税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期報酬税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期報酬税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "上期報酬税額", True))
        Me.txt上期報酬税額.Location = New System.Drawing.Point(4, 1)
        Me.txt上期報酬税額.Name = "txt上期報酬税額"
        Me.txt上期報酬税額.Size = New System.Drawing.Size(141, 12)
        Me.txt上期報酬税額.TabIndex = 0
        Me.txt上期報酬税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.aaa上期税額)
        Me.Panel14.Location = New System.Drawing.Point(229, 89)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(148, 14)
        Me.Panel14.TabIndex = 13
        '
        'aaa上期税額
        '
        Me.aaa上期税額.BackColor = System.Drawing.SystemColors.Control
        Me.aaa上期税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aaa上期税額.Location = New System.Drawing.Point(4, 1)
        Me.aaa上期税額.Name = "aaa上期税額"
        Me.aaa上期税額.Size = New System.Drawing.Size(141, 12)
        Me.aaa上期税額.TabIndex = 0
        Me.aaa上期税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.txt上期税額合計)
        Me.Panel15.Location = New System.Drawing.Point(229, 112)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(148, 14)
        Me.Panel15.TabIndex = 13
        '
        'txt上期税額合計
        '
        Me.txt上期税額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt上期税額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt上期税額合計.Location = New System.Drawing.Point(4, 1)
        Me.txt上期税額合計.Name = "txt上期税額合計"
        Me.txt上期税額合計.Size = New System.Drawing.Size(141, 12)
        Me.txt上期税額合計.TabIndex = 0
        Me.txt上期税額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 91.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel16, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel17, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel18, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel19, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel20, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel21, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel22, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel23, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel24, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel25, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel26, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel27, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel28, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel29, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel30, 3, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(549, 141)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.85714!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 57.14286!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(401, 130)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(89, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "人数"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(140, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "支給額"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(232, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(165, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "税額"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(4, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 23)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "給 与 等"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(4, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 21)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "賞 与"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(4, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "報酬、料金"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(4, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 20)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "合　　計"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(4, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 17)
        Me.Label17.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(4, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 22)
        Me.Label18.TabIndex = 9
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.Info
        Me.Panel16.Controls.Add(Me.Label31)
        Me.Panel16.Controls.Add(Me.txt下期給料等人数)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(89, 22)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(44, 17)
        Me.Panel16.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "人"
        '
        'txt下期給料等人数
        '
        Me.txt下期給料等人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt下期給料等人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期給料等人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期給料等人数", True))
        Me.txt下期給料等人数.Location = New System.Drawing.Point(2, 3)
        Me.txt下期給料等人数.Name = "txt下期給料等人数"
        Me.txt下期給料等人数.Size = New System.Drawing.Size(17, 12)
        Me.txt下期給料等人数.TabIndex = 0
        Me.txt下期給料等人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.Info
        Me.Panel17.Controls.Add(Me.Label32)
        Me.Panel17.Controls.Add(Me.txt下期賞与人数)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(89, 46)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(44, 15)
        Me.Panel17.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(19, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "人"
        '
        'txt下期賞与人数
        '
        Me.txt下期賞与人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt下期賞与人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期賞与人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期賞与人数", True))
        Me.txt下期賞与人数.Location = New System.Drawing.Point(2, 2)
        Me.txt下期賞与人数.Name = "txt下期賞与人数"
        Me.txt下期賞与人数.Size = New System.Drawing.Size(17, 12)
        Me.txt下期賞与人数.TabIndex = 0
        Me.txt下期賞与人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.Info
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.txt下期報酬人数)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(89, 68)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(44, 14)
        Me.Panel18.TabIndex = 12
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "人"
        '
        'txt下期報酬人数
        '
        Me.txt下期報酬人数.BackColor = System.Drawing.SystemColors.Info
        Me.txt下期報酬人数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期報酬人数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期報酬人数", True))
        Me.txt下期報酬人数.Location = New System.Drawing.Point(2, 2)
        Me.txt下期報酬人数.Name = "txt下期報酬人数"
        Me.txt下期報酬人数.Size = New System.Drawing.Size(17, 12)
        Me.txt下期報酬人数.TabIndex = 0
        Me.txt下期報酬人数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.txt下期給料等支給額)
        Me.Panel19.Location = New System.Drawing.Point(140, 22)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(85, 17)
        Me.Panel19.TabIndex = 13
        '
        'txt下期給料等支給額
        '
        Me.txt下期給料等支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期給料等支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期給料等支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期給料等支給額", True))
        Me.txt下期給料等支給額.Location = New System.Drawing.Point(3, 3)
        Me.txt下期給料等支給額.Name = "txt下期給料等支給額"
        Me.txt下期給料等支給額.Size = New System.Drawing.Size(79, 12)
        Me.txt下期給料等支給額.TabIndex = 0
        Me.txt下期給料等支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.txt下期賞与支給額)
        Me.Panel20.Location = New System.Drawing.Point(140, 46)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(85, 14)
        Me.Panel20.TabIndex = 13
        '
        'txt下期賞与支給額
        '
        Me.txt下期賞与支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期賞与支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期賞与支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期賞与支給額", True))
        Me.txt下期賞与支給額.Location = New System.Drawing.Point(3, 1)
        Me.txt下期賞与支給額.Name = "txt下期賞与支給額"
        Me.txt下期賞与支給額.Size = New System.Drawing.Size(82, 12)
        Me.txt下期賞与支給額.TabIndex = 0
        Me.txt下期賞与支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.txt下期支給額合計)
        Me.Panel21.Location = New System.Drawing.Point(140, 112)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(85, 14)
        Me.Panel21.TabIndex = 13
        '
        'txt下期支給額合計
        '
        Me.txt下期支給額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期支給額合計.Location = New System.Drawing.Point(3, 1)
        Me.txt下期支給額合計.Name = "txt下期支給額合計"
        Me.txt下期支給額合計.Size = New System.Drawing.Size(79, 12)
        Me.txt下期支給額合計.TabIndex = 0
        Me.txt下期支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.TextBox22)
        Me.Panel22.Location = New System.Drawing.Point(140, 89)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(85, 16)
        Me.Panel22.TabIndex = 13
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.Location = New System.Drawing.Point(3, 1)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(79, 12)
        Me.TextBox22.TabIndex = 0
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.txt下期報酬支給額)
        Me.Panel23.Location = New System.Drawing.Point(140, 68)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(85, 14)
        Me.Panel23.TabIndex = 13
        '
        'txt下期報酬支給額
        '
        Me.txt下期報酬支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期報酬支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期報酬支給額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期報酬支給額", True))
        Me.txt下期報酬支給額.Location = New System.Drawing.Point(3, 1)
        Me.txt下期報酬支給額.Name = "txt下期報酬支給額"
        Me.txt下期報酬支給額.Size = New System.Drawing.Size(79, 12)
        Me.txt下期報酬支給額.TabIndex = 0
        Me.txt下期報酬支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.TextBox24)
        Me.Panel24.Location = New System.Drawing.Point(89, 89)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(44, 16)
        Me.Panel24.TabIndex = 13
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox24.Location = New System.Drawing.Point(2, 1)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(44, 12)
        Me.TextBox24.TabIndex = 0
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.txt下期人数合計)
        Me.Panel25.Location = New System.Drawing.Point(89, 112)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(44, 14)
        Me.Panel25.TabIndex = 13
        '
        'txt下期人数合計
        '
        Me.txt下期人数合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期人数合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期人数合計.Location = New System.Drawing.Point(2, 1)
        Me.txt下期人数合計.Name = "txt下期人数合計"
        Me.txt下期人数合計.Size = New System.Drawing.Size(44, 12)
        Me.txt下期人数合計.TabIndex = 0
        Me.txt下期人数合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.txt下期給料等税額)
        Me.Panel26.Location = New System.Drawing.Point(232, 22)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(148, 17)
        Me.Panel26.TabIndex = 13
        '
        'txt下期給料等税額
        '
        Me.txt下期給料等税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期給料等税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期給料等税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期給料等税額", True))
        Me.txt下期給料等税額.Location = New System.Drawing.Point(4, 2)
        Me.txt下期給料等税額.Name = "txt下期給料等税額"
        Me.txt下期給料等税額.Size = New System.Drawing.Size(141, 12)
        Me.txt下期給料等税額.TabIndex = 0
        Me.txt下期給料等税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.txt下期賞与税額)
        Me.Panel27.Location = New System.Drawing.Point(232, 46)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(148, 15)
        Me.Panel27.TabIndex = 13
        '
        'txt下期賞与税額
        '
        Me.txt下期賞与税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期賞与税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期賞与税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期賞与税額", True))
        Me.txt下期賞与税額.Location = New System.Drawing.Point(4, 1)
        Me.txt下期賞与税額.Name = "txt下期賞与税額"
        Me.txt下期賞与税額.Size = New System.Drawing.Size(141, 12)
        Me.txt下期賞与税額.TabIndex = 0
        Me.txt下期賞与税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.txt下期報酬税額)
        Me.Panel28.Location = New System.Drawing.Point(232, 68)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(148, 14)
        Me.Panel28.TabIndex = 13
        '
        'txt下期報酬税額
        '
        Me.txt下期報酬税額.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期報酬税額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期報酬税額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "下期報酬税額", True))
        Me.txt下期報酬税額.Location = New System.Drawing.Point(4, 1)
        Me.txt下期報酬税額.Name = "txt下期報酬税額"
        Me.txt下期報酬税額.Size = New System.Drawing.Size(141, 12)
        Me.txt下期報酬税額.TabIndex = 0
        Me.txt下期報酬税額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.TextBox29)
        Me.Panel29.Location = New System.Drawing.Point(232, 89)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(148, 14)
        Me.Panel29.TabIndex = 13
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox29.Location = New System.Drawing.Point(4, 1)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(141, 12)
        Me.TextBox29.TabIndex = 0
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.txt下期税額合計)
        Me.Panel30.Location = New System.Drawing.Point(232, 112)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(148, 14)
        Me.Panel30.TabIndex = 13
        '
        'txt下期税額合計
        '
        Me.txt下期税額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt下期税額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt下期税額合計.Location = New System.Drawing.Point(4, 1)
        Me.txt下期税額合計.Name = "txt下期税額合計"
        Me.txt下期税額合計.Size = New System.Drawing.Size(141, 12)
        Me.txt下期税額合計.TabIndex = 0
        Me.txt下期税額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel36, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel40, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel45, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label20, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label21, 3, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(76, 355)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(401, 57)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(4, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 32)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "給与、賞与等"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(4, 1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 22)
        Me.Label27.TabIndex = 9
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.txt支給額合計)
        Me.Panel36.Location = New System.Drawing.Point(118, 27)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(104, 24)
        Me.Panel36.TabIndex = 13
        '
        'txt支給額合計
        '
        Me.txt支給額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支給額合計.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "支給額合計", True))
        Me.txt支給額合計.Location = New System.Drawing.Point(3, 6)
        Me.txt支給額合計.Name = "txt支給額合計"
        Me.txt支給額合計.Size = New System.Drawing.Size(98, 12)
        Me.txt支給額合計.TabIndex = 0
        Me.txt支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.txt人数合計)
        Me.Panel40.Location = New System.Drawing.Point(75, 27)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(36, 24)
        Me.Panel40.TabIndex = 13
        '
        'txt人数合計
        '
        Me.txt人数合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt人数合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt人数合計.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "人数合計", True))
        Me.txt人数合計.Location = New System.Drawing.Point(2, 6)
        Me.txt人数合計.Name = "txt人数合計"
        Me.txt人数合計.Size = New System.Drawing.Size(20, 12)
        Me.txt人数合計.TabIndex = 0
        Me.txt人数合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.txt税額合計)
        Me.Panel45.Location = New System.Drawing.Point(233, 27)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(148, 24)
        Me.Panel45.TabIndex = 13
        '
        'txt税額合計
        '
        Me.txt税額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt税額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税額合計.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.集計表BindingSource, "税額合計", True))
        Me.txt税額合計.Location = New System.Drawing.Point(4, 6)
        Me.txt税額合計.Name = "txt税額合計"
        Me.txt税額合計.Size = New System.Drawing.Size(141, 12)
        Me.txt税額合計.TabIndex = 0
        Me.txt税額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(75, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 22)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "人数"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(118, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 22)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "支給額"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(233, 1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(164, 22)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "税額"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(72, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(240, 16)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "<<　上期集計表（1月～6月）　>>"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(546, 101)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(249, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "<<　下期集計表（7月～12月）　>>"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(72, 319)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(269, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "<<　給与所得の源泉徴収票合計　>>"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(538, 379)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 70)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(573, 397)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "年分　集　計　表"
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(925, 26)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(81, 32)
        Me.cmd閉じる.TabIndex = 12
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(838, 26)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(81, 32)
        Me.cmdヘルプ.TabIndex = 11
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmdチェックリスト
        '
        Me.cmdチェックリスト.Location = New System.Drawing.Point(665, 26)
        Me.cmdチェックリスト.Name = "cmdチェックリスト"
        Me.cmdチェックリスト.Size = New System.Drawing.Size(81, 32)
        Me.cmdチェックリスト.TabIndex = 10
        Me.cmdチェックリスト.Text = "チェックリスト"
        Me.cmdチェックリスト.UseVisualStyleBackColor = True
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(751, 26)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(81, 32)
        Me.cmd帳票作成.TabIndex = 10
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = True
        '
        '集計表TableAdapter
        '
        Me.集計表TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.集計表TableAdapter = Me.集計表TableAdapter
        Me.TableAdapterManager.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.非課税給与TableAdapter = Nothing
        '
        '集計表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 542)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmdヘルプ)
        Me.Controls.Add(Me.cmd帳票作成)
        Me.Controls.Add(Me.cmdチェックリスト)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label26)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "集計表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "集計表"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.集計表BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
