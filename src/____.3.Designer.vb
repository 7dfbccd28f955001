Partial Class 給与体系
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(給与体系))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.年齢給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年齢DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年齢給BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.能力給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.号俸DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.能力給BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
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
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.基本給 = New System.Windows.Forms.TextBox()
        Me.年齢給TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.年齢給TableAdapter()
        Me.能力給TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.能力給TableAdapter()
        Me.txt実施者氏名 = New System.Windows.Forms.TextBox()
        Me.txt実施者整理番号 = New System.Windows.Forms.TextBox()
        Me.Q_サービス実施者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.基本給設定見直しTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter()
        Me.Q_サービス実施者TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_サービス実施者TableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.年齢給BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.能力給BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.Q_サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(340, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(219, 38)
        Me.Panel1.TabIndex = 0
        'Label1
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "御社の「給与体系」に応じてリストの変更を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "してください"
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(343, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(219, 38)
        Me.Panel2.TabIndex = 0
        'DataGridView1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.年齢給DataGridViewTextBoxColumn, Me.年齢DataGridViewTextBoxColumn})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.DataSource = Me.年齢給BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(44, 202)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(178, 208)
        Me.DataGridView1.TabIndex = 1
        '年齢給DataGridViewTextBoxColumn
        Me.年齢給DataGridViewTextBoxColumn.DataPropertyName = "年齢給"
        Me.年齢給DataGridViewTextBoxColumn.HeaderText = "年齢給"
        Me.年齢給DataGridViewTextBoxColumn.Name = "年齢給DataGridViewTextBoxColumn"
        Me.年齢給DataGridViewTextBoxColumn.Width = 80
        '年齢DataGridViewTextBoxColumn
        Me.年齢DataGridViewTextBoxColumn.DataPropertyName = "年齢"
        Me.年齢DataGridViewTextBoxColumn.HeaderText = "年齢"
        Me.年齢DataGridViewTextBoxColumn.Name = "年齢DataGridViewTextBoxColumn"
        Me.年齢DataGridViewTextBoxColumn.Width = 55
        '年齢給BindingSource
        Me.年齢給BindingSource.DataMember = "年齢給"
        Me.年齢給BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '給与計算体験版DBDataSet
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DataGridView2
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.能力給DataGridViewTextBoxColumn, Me.等級DataGridViewTextBoxColumn, Me.号俸DataGridViewTextBoxColumn})
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.DataSource = Me.能力給BindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(282, 202)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(233, 208)
        Me.DataGridView2.TabIndex = 1
        '能力給DataGridViewTextBoxColumn
        Me.能力給DataGridViewTextBoxColumn.DataPropertyName = "能力給"
        Me.能力給DataGridViewTextBoxColumn.HeaderText = "能力給"
        Me.能力給DataGridViewTextBoxColumn.Name = "能力給DataGridViewTextBoxColumn"
        Me.能力給DataGridViewTextBoxColumn.Width = 80
        '等級DataGridViewTextBoxColumn
        Me.等級DataGridViewTextBoxColumn.DataPropertyName = "等級"
        Me.等級DataGridViewTextBoxColumn.HeaderText = "等級"
        Me.等級DataGridViewTextBoxColumn.Name = "等級DataGridViewTextBoxColumn"
        Me.等級DataGridViewTextBoxColumn.Width = 55
        '号俸DataGridViewTextBoxColumn
        Me.号俸DataGridViewTextBoxColumn.DataPropertyName = "号俸"
        Me.号俸DataGridViewTextBoxColumn.HeaderText = "号俸"
        Me.号俸DataGridViewTextBoxColumn.Name = "号俸DataGridViewTextBoxColumn"
        Me.号俸DataGridViewTextBoxColumn.Width = 55
        '能力給BindingSource
        Me.能力給BindingSource.DataMember = "能力給"
        Me.能力給BindingSource.DataSource = Me.給与計算体験版DBDataSet
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "年齢給"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(278, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "職務給"
        'Button1
        Me.Button1.Location = New System.Drawing.Point(227, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 22)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "▲"
        Me.Button1.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(524, 202)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 22)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "▲"
        Me.Button2.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.Location = New System.Drawing.Point(524, 224)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 22)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "▼"
        Me.Button3.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.Location = New System.Drawing.Point(227, 222)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 22)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "▼"
        Me.Button4.UseVisualStyleBackColor = True
        'PictureBox1
        Me.PictureBox1.Location = New System.Drawing.Point(116, 398)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 32)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(139, 418)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "給　与　体　系"
        'cmd閉じる
        Me.cmd閉じる.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd閉じる.ForeColor = System.Drawing.Color.Blue
        Me.cmd閉じる.Location = New System.Drawing.Point(495, 12)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(63, 28)
        Me.cmd閉じる.TabIndex = 6
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        'ShapeContainer1
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(573, 443)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = False
        'LineShape2
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 38
        Me.LineShape2.X2 = 239
        Me.LineShape2.Y1 = 79
        Me.LineShape2.Y2 = 79
        'LineShape1
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 39
        Me.LineShape1.X2 = 240
        Me.LineShape1.Y1 = 75
        Me.LineShape1.Y2 = 75
        'BindingNavigator1
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.年齢給BindingSource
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(573, 25)
        Me.BindingNavigator1.TabIndex = 8
        Me.BindingNavigator1.Text = "BindingNavigator1"
        Me.BindingNavigator1.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'BindingNavigator2
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigator2.BindingSource = Me.能力給BindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(573, 25)
        Me.BindingNavigator2.TabIndex = 9
        Me.BindingNavigator2.Text = "BindingNavigator2"
        Me.BindingNavigator2.Visible = False
        'BindingNavigatorAddNewItem1
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "新規追加"
        'BindingNavigatorCountItem1
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "項目の総数"
        'BindingNavigatorDeleteItem1
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "削除"
        'BindingNavigatorMoveFirstItem1
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        'BindingNavigatorMovePreviousItem1
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        'BindingNavigatorSeparator3
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem1
        Me.BindingNavigatorPositionItem1.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "現在の場所"
        'BindingNavigatorSeparator4
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem1
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "次に移動"
        'BindingNavigatorMoveLastItem1
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "最後に移動"
        'BindingNavigatorSeparator5
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(384, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "基本給："
        '基本給
        Me.基本給.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.基本給.Location = New System.Drawing.Point(460, 135)
        Me.基本給.Name = "基本給"
        Me.基本給.Size = New System.Drawing.Size(80, 23)
        Me.基本給.TabIndex = 11
        Me.基本給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '年齢給TableAdapter
        Me.年齢給TableAdapter.ClearBeforeFill = True
        '能力給TableAdapter
        Me.能力給TableAdapter.ClearBeforeFill = True
        'txt実施者氏名
        Me.txt実施者氏名.Font = New System.Drawing.Font("HG正楷書体-PRO", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt実施者氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt実施者氏名.Location = New System.Drawing.Point(178, 129)
        Me.txt実施者氏名.Name = "txt実施者氏名"
        Me.txt実施者氏名.Size = New System.Drawing.Size(135, 26)
        Me.txt実施者氏名.TabIndex = 174
        'txt実施者整理番号
        Me.txt実施者整理番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_サービス実施者BindingSource, "整理番号", True))
        Me.txt実施者整理番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt実施者整理番号.Location = New System.Drawing.Point(89, 132)
        Me.txt実施者整理番号.Name = "txt実施者整理番号"
        Me.txt実施者整理番号.Size = New System.Drawing.Size(37, 19)
        Me.txt実施者整理番号.TabIndex = 175
        Me.txt実施者整理番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Q_サービス実施者BindingSource
        Me.Q_サービス実施者BindingSource.DataMember = "Q_サービス実施者"
        Me.Q_サービス実施者BindingSource.DataSource = Me.給与計算体験版DBDataSet
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(139, 137)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 12)
        Me.Label20.TabIndex = 172
        Me.Label20.Text = "氏名:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(28, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 12)
        Me.Label21.TabIndex = 171
        Me.Label21.Text = "整理番号:"
        'cmd登録
        Me.cmd登録.Location = New System.Drawing.Point(427, 13)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(63, 28)
        Me.cmd登録.TabIndex = 179
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        'cmdLast
        Me.cmdLast.Location = New System.Drawing.Point(382, 13)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(28, 28)
        Me.cmdLast.TabIndex = 181
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        'cmdNext
        Me.cmdNext.Location = New System.Drawing.Point(356, 13)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 28)
        Me.cmdNext.TabIndex = 176
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        'cmdPrevious
        Me.cmdPrevious.Location = New System.Drawing.Point(330, 13)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(28, 28)
        Me.cmdPrevious.TabIndex = 177
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        'cmdFirst
        Me.cmdFirst.Location = New System.Drawing.Point(304, 13)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(28, 28)
        Me.cmdFirst.TabIndex = 178
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        'BindingNavigator3
        Me.BindingNavigator3.AddNewItem = Me.BindingNavigatorAddNewItem2
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem2
        Me.BindingNavigator3.DeleteItem = Me.BindingNavigatorDeleteItem2
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorAddNewItem2, Me.BindingNavigatorDeleteItem2})
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator3.Size = New System.Drawing.Size(573, 25)
        Me.BindingNavigator3.TabIndex = 182
        Me.BindingNavigator3.Text = "BindingNavigator3"
        Me.BindingNavigator3.Visible = False
        'BindingNavigatorAddNewItem2
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem2.Image = CType(resources.GetObject("BindingNavigatorAddNewItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem2.Text = "新規追加"
        'BindingNavigatorCountItem2
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem2.Text = "/ {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "項目の総数"
        'BindingNavigatorDeleteItem2
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem2.Image = CType(resources.GetObject("BindingNavigatorDeleteItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem2.Text = "削除"
        'BindingNavigatorMoveFirstItem2
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem2.Text = "最初に移動"
        'BindingNavigatorMovePreviousItem2
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem2.Text = "前に戻る"
        'BindingNavigatorSeparator6
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem2
        Me.BindingNavigatorPositionItem2.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 25)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "現在の場所"
        'BindingNavigatorSeparator7
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem2
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem2.Text = "次に移動"
        'BindingNavigatorMoveLastItem2
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem2.Text = "最後に移動"
        'BindingNavigatorSeparator8
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 25)
        'TableAdapterManager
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
        Me.TableAdapterManager.基本給設定見直しTableAdapter = Me.基本給設定見直しTableAdapter
        Me.TableAdapterManager.大正年号TableAdapter = Nothing
        Me.TableAdapterManager.実施年月TableAdapter = Nothing
        Me.TableAdapterManager.居宅介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.年末調整のための所得税額TableAdapter = Nothing
        Me.TableAdapterManager.年齢給TableAdapter = Me.年齢給TableAdapter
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
        Me.TableAdapterManager.能力給TableAdapter = Me.能力給TableAdapter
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
        '基本給設定見直しTableAdapter
        Me.基本給設定見直しTableAdapter.ClearBeforeFill = True
        'Q_サービス実施者TableAdapter
        Me.Q_サービス実施者TableAdapter.ClearBeforeFill = True
        '給与体系
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.BindingNavigator3)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.txt実施者氏名)
        Me.Controls.Add(Me.txt実施者整理番号)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.基本給)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.BindingNavigator2)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "給与体系"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.年齢給BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.能力給BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.Q_サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
