Partial Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基本給設定_見直し))
        Me.cmd給与体系 = New System.Windows.Forms.Button
        Me.cmd登録 = New System.Windows.Forms.Button
        Me.cmd閉じる = New System.Windows.Forms.Button
        Me.cmdヘルプ = New System.Windows.Forms.Button
        Me.cmd帳票作成 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.WoIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.年齢DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.年齢給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.等級DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.号俸DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.能力給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.基本給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.修正基本給DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.基本給予算額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.実施年月DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Q_基本給設定見直しBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cbo職務給 = New System.Windows.Forms.ComboBox
        Me.cbo年齢給 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.cbo実施年月 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txt整理番号 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txt修正基本給 = New System.Windows.Forms.TextBox
        Me.txt基本給 = New System.Windows.Forms.TextBox
        Me.txt等級 = New System.Windows.Forms.TextBox
        Me.txt号俸 = New System.Windows.Forms.TextBox
        Me.txt年齢 = New System.Windows.Forms.TextBox
        Me.txt社員氏名 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt基本給予算額 = New System.Windows.Forms.TextBox
        Me.txt基本給総合計 = New System.Windows.Forms.TextBox
        Me.txt職務給合計 = New System.Windows.Forms.TextBox
        Me.txt平均等級 = New System.Windows.Forms.TextBox
        Me.txt年齢給合計 = New System.Windows.Forms.TextBox
        Me.txt平均年齢 = New System.Windows.Forms.TextBox
        Me.txt対象者合計 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.基本給設定見直しBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.サービス実施者TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter
        Me.給与TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter
        Me.基本給設定見直しTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.基本給設定見直しTableAdapter
        Me.Q_基本給設定見直しTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_基本給設定見直しTableAdapter
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_基本給設定見直しBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.基本給設定見直しBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd給与体系
        '
        Me.cmd給与体系.Location = New System.Drawing.Point(375, 11)
        Me.cmd給与体系.Name = "cmd給与体系"
        Me.cmd給与体系.Size = New System.Drawing.Size(70, 32)
        Me.cmd給与体系.TabIndex = 26
        Me.cmd給与体系.Text = "給与体系"
        Me.cmd給与体系.UseVisualStyleBackColor = True
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(301, 11)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(70, 32)
        Me.cmd登録.TabIndex = 27
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(595, 11)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(70, 32)
        Me.cmd閉じる.TabIndex = 29
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(522, 11)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(70, 32)
        Me.cmdヘルプ.TabIndex = 28
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(450, 11)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 32)
        Me.cmd帳票作成.TabIndex = 25
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(137, 596)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(374, 24)
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WoIDDataGridViewTextBoxColumn, Me.氏名DataGridViewTextBoxColumn, Me.年齢DataGridViewTextBoxColumn, Me.年齢給DataGridViewTextBoxColumn, Me.等級DataGridViewTextBoxColumn, Me.号俸DataGridViewTextBoxColumn, Me.能力給DataGridViewTextBoxColumn, Me.基本給DataGridViewTextBoxColumn, Me.修正基本給DataGridViewTextBoxColumn, Me.基本給予算額DataGridViewTextBoxColumn, Me.実施年月DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Q_基本給設定見直しBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(55, 483)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(556, 102)
        Me.DataGridView1.TabIndex = 22
        '
        'WoIDDataGridViewTextBoxColumn
        '
        Me.WoIDDataGridViewTextBoxColumn.DataPropertyName = "WoID"
        Me.WoIDDataGridViewTextBoxColumn.HeaderText = "WoID"
        Me.WoIDDataGridViewTextBoxColumn.Name = "WoIDDataGridViewTextBoxColumn"
        Me.WoIDDataGridViewTextBoxColumn.Width = 80
        '
        '氏名DataGridViewTextBoxColumn
        '
        Me.氏名DataGridViewTextBoxColumn.DataPropertyName = "氏名"
        Me.氏名DataGridViewTextBoxColumn.HeaderText = "氏名"
        Me.氏名DataGridViewTextBoxColumn.Name = "氏名DataGridViewTextBoxColumn"
        '
        '年齢DataGridViewTextBoxColumn
        '
        Me.年齢DataGridViewTextBoxColumn.DataPropertyName = "年齢"
        Me.年齢DataGridViewTextBoxColumn.HeaderText = "年齢"
        Me.年齢DataGridViewTextBoxColumn.Name = "年齢DataGridViewTextBoxColumn"
        Me.年齢DataGridViewTextBoxColumn.Width = 60
        '
        '年齢給DataGridViewTextBoxColumn
        '
        Me.年齢給DataGridViewTextBoxColumn.DataPropertyName = "年齢給"
        Me.年齢給DataGridViewTextBoxColumn.HeaderText = "年齢給"
        Me.年齢給DataGridViewTextBoxColumn.Name = "年齢給DataGridViewTextBoxColumn"
        Me.年齢給DataGridViewTextBoxColumn.Width = 80
        '
        '等級DataGridViewTextBoxColumn
        '
        Me.等級DataGridViewTextBoxColumn.DataPropertyName = "等級"
        Me.等級DataGridViewTextBoxColumn.HeaderText = "等級"
        Me.等級DataGridViewTextBoxColumn.Name = "等級DataGridViewTextBoxColumn"
        Me.等級DataGridViewTextBoxColumn.Width = 60
        '
        '号俸DataGridViewTextBoxColumn
        '
        Me.号俸DataGridViewTextBoxColumn.DataPropertyName = "号俸"
        Me.号俸DataGridViewTextBoxColumn.HeaderText = "号俸"
        Me.号俸DataGridViewTextBoxColumn.Name = "号俸DataGridViewTextBoxColumn"
        Me.号俸DataGridViewTextBoxColumn.Width = 60
        '
        '能力給DataGridViewTextBoxColumn
        '
        Me.能力給DataGridViewTextBoxColumn.DataPropertyName = "能力給"
        Me.能力給DataGridViewTextBoxColumn.HeaderText = "能力給"
        Me.能力給DataGridViewTextBoxColumn.Name = "能力給DataGridViewTextBoxColumn"
        Me.能力給DataGridViewTextBoxColumn.Width = 80
        '
        '基本給DataGridViewTextBoxColumn
        '
        Me.基本給DataGridViewTextBoxColumn.DataPropertyName = "基本給"
        Me.基本給DataGridViewTextBoxColumn.HeaderText = "基本給"
        Me.基本給DataGridViewTextBoxColumn.Name = "基本給DataGridViewTextBoxColumn"
        Me.基本給DataGridViewTextBoxColumn.Width = 80
        '
        '修正基本給DataGridViewTextBoxColumn
        '
        Me.修正基本給DataGridViewTextBoxColumn.DataPropertyName = "修正基本給"
        Me.修正基本給DataGridViewTextBoxColumn.HeaderText = "修正基本給"
        Me.修正基本給DataGridViewTextBoxColumn.Name = "修正基本給DataGridViewTextBoxColumn"
        '
        '基本給予算額DataGridViewTextBoxColumn
        '
        Me.基本給予算額DataGridViewTextBoxColumn.DataPropertyName = "基本給予算額"
        Me.基本給予算額DataGridViewTextBoxColumn.HeaderText = "基本給予算額"
        Me.基本給予算額DataGridViewTextBoxColumn.Name = "基本給予算額DataGridViewTextBoxColumn"
        '
        '実施年月DataGridViewTextBoxColumn
        '
        Me.実施年月DataGridViewTextBoxColumn.DataPropertyName = "実施年月"
        Me.実施年月DataGridViewTextBoxColumn.HeaderText = "実施年月"
        Me.実施年月DataGridViewTextBoxColumn.Name = "実施年月DataGridViewTextBoxColumn"
        '
        'Q_基本給設定見直しBindingSource
        '
        Me.Q_基本給設定見直しBindingSource.DataMember = "Q_基本給設定見直し"
        Me.Q_基本給設定見直しBindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(151, 600)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 12)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "基本給の設定／見直し"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cbo職務給)
        Me.Panel1.Controls.Add(Me.cbo年齢給)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.cmdLast)
        Me.Panel1.Controls.Add(Me.cmdNext)
        Me.Panel1.Controls.Add(Me.cmdPrevious)
        Me.Panel1.Controls.Add(Me.cmdFirst)
        Me.Panel1.Controls.Add(Me.cbo実施年月)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txt整理番号)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txt修正基本給)
        Me.Panel1.Controls.Add(Me.txt基本給)
        Me.Panel1.Controls.Add(Me.txt等級)
        Me.Panel1.Controls.Add(Me.txt号俸)
        Me.Panel1.Controls.Add(Me.txt年齢)
        Me.Panel1.Controls.Add(Me.txt社員氏名)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txt基本給予算額)
        Me.Panel1.Controls.Add(Me.txt基本給総合計)
        Me.Panel1.Controls.Add(Me.txt職務給合計)
        Me.Panel1.Controls.Add(Me.txt平均等級)
        Me.Panel1.Controls.Add(Me.txt年齢給合計)
        Me.Panel1.Controls.Add(Me.txt平均年齢)
        Me.Panel1.Controls.Add(Me.txt対象者合計)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(55, 126)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(537, 312)
        Me.Panel1.TabIndex = 30
        '
        'cbo職務給
        '
        Me.cbo職務給.BackColor = System.Drawing.SystemColors.Info
        Me.cbo職務給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "能力給", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.cbo職務給.DisplayMember = "能力給"
        Me.cbo職務給.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbo職務給.DropDownWidth = 300
        Me.cbo職務給.FormattingEnabled = True
        Me.cbo職務給.Location = New System.Drawing.Point(283, 222)
        Me.cbo職務給.Name = "cbo職務給"
        Me.cbo職務給.Size = New System.Drawing.Size(59, 20)
        Me.cbo職務給.TabIndex = 64
        Me.cbo職務給.ValueMember = "能力給"
        '
        'cbo年齢給
        '
        Me.cbo年齢給.BackColor = System.Drawing.SystemColors.Info
        Me.cbo年齢給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "年齢給", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.cbo年齢給.DisplayMember = "年齢給"
        Me.cbo年齢給.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbo年齢給.DropDownWidth = 150
        Me.cbo年齢給.FormattingEnabled = True
        Me.cbo年齢給.Location = New System.Drawing.Point(172, 221)
        Me.cbo年齢給.Name = "cbo年齢給"
        Me.cbo年齢給.Size = New System.Drawing.Size(57, 20)
        Me.cbo年齢給.TabIndex = 63
        Me.cbo年齢給.ValueMember = "年齢給"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(218, 292)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 12)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "（1～10 号俸）"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(221, 276)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 12)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "（1～4 等級）"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(116, 276)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 12)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "（１８歳以上）"
        '
        'cmdLast
        '
        Me.cmdLast.Location = New System.Drawing.Point(460, 137)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(25, 25)
        Me.cmdLast.TabIndex = 57
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(436, 137)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(25, 25)
        Me.cmdNext.TabIndex = 56
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(412, 137)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(25, 25)
        Me.cmdPrevious.TabIndex = 59
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Location = New System.Drawing.Point(388, 137)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(25, 25)
        Me.cmdFirst.TabIndex = 58
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'cbo実施年月
        '
        Me.cbo実施年月.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "実施年月", True))
        Me.cbo実施年月.FormattingEnabled = True
        Me.cbo実施年月.Items.AddRange(New System.Object() {"H24.01", "H24.02", "H24.03", "H24.04", "H24.05", "H24.06", "H24.07", "H24.08", "H24.09", "H24.10", "H24.11", "H24.12", "H25.01", "H25.02", "H25.03", "H25.04", "H25.05", "H25.06", "H25.07", "H25.08", "H25.09", "H25.10", "H25.11", "H25.12", "H26.01", "H26.02", "H26.03", "H26.04", "H26.05", "H26.06", "H26.07", "H26.08", "H26.09", "H26.10", "H26.11", "H26.12", "H27.01", "H27.02", "H27.03", "H27.04", "H27.05", "H27.06", "H27.07", "H27.08", "H27.09", "H27.10", "H27.11", "H27.12", "H28.01", "H28.02", "H28.03", "H28.04", "H28.05", "H28.06", "H28.07", "H28.08", "H28.09", "H28.10", "H28.11", "H28.12", "H29.01", "H29.02", "H29.03", "H29.04", "H29.05", "H29.06", "H29.07", "H29.08", "H29.09", "H29.10", "H29.11", "H29.12", "H30.01", "H30.02", "H30.03", "H30.04", "H30.05", "H30.06", "H30.07", "H30.08", "H30.09", "H30.10", "H30.11", "H30.12", "H31.01", "H31.02", "H31.03", "H31.04", "H31.05", "H31.06", "H31.07", "H31.08", "H31.09", "H31.10", "H31.11", "H31.12", "H32.01", "H32.02", "H32.03", "H32.04", "H32.05", "H32.06", "H32.07", "H32.08", "H32.09", "H32.10", "H32.11", "H32.12", "H33.01", "H33.02", "H33.03", "H33.04", "H33.05", "H33.06", "H33.07", "H33.08", "H33.09", "H33.10", "H33.11", "H33.12", "H34.01", "H34.02", "H34.03", "H34.04", "H34.05", "H34.06", "H34.07", "H34.08", "H34.09", "H34.10", "H34.11", "H34.12", "H35.01", "H35.02", "H35.03", "H35.04", "H35.05", "H35.06", "H35.07", "H35.08", "H35.09", "H35.10", "H35.11", "H35.12"})
        Me.cbo実施年月.Location = New System.Drawing.Point(284, 142)
        Me.cbo実施年月.Name = "cbo実施年月"
        Me.cbo実施年月.Size = New System.Drawing.Size(65, 20)
        Me.cbo実施年月.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(221, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "実施年月"
        '
        'txt整理番号
        '
        Me.txt整理番号.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "WoID", True))
        Me.txt整理番号.Location = New System.Drawing.Point(124, 144)
        Me.txt整理番号.Name = "txt整理番号"
        Me.txt整理番号.Size = New System.Drawing.Size(38, 19)
        Me.txt整理番号.TabIndex = 53
        Me.txt整理番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(57, 148)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "整理番号"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(52, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(139, 19)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "【データ入力欄】"
        '
        'txt修正基本給
        '
        Me.txt修正基本給.BackColor = System.Drawing.SystemColors.Info
        Me.txt修正基本給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt修正基本給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "修正基本給", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txt修正基本給.Location = New System.Drawing.Point(420, 228)
        Me.txt修正基本給.Name = "txt修正基本給"
        Me.txt修正基本給.Size = New System.Drawing.Size(65, 12)
        Me.txt修正基本給.TabIndex = 42
        Me.txt修正基本給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt基本給
        '
        Me.txt基本給.BackColor = System.Drawing.SystemColors.Info
        Me.txt基本給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt基本給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "基本給", True))
        Me.txt基本給.Location = New System.Drawing.Point(348, 228)
        Me.txt基本給.Name = "txt基本給"
        Me.txt基本給.Size = New System.Drawing.Size(65, 12)
        Me.txt基本給.TabIndex = 38
        Me.txt基本給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt等級
        '
        Me.txt等級.BackColor = System.Drawing.SystemColors.Control
        Me.txt等級.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt等級.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "等級", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txt等級.Location = New System.Drawing.Point(239, 221)
        Me.txt等級.Name = "txt等級"
        Me.txt等級.Size = New System.Drawing.Size(38, 12)
        Me.txt等級.TabIndex = 32
        Me.txt等級.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt号俸
        '
        Me.txt号俸.BackColor = System.Drawing.SystemColors.Control
        Me.txt号俸.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt号俸.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "号俸", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txt号俸.Location = New System.Drawing.Point(239, 240)
        Me.txt号俸.Name = "txt号俸"
        Me.txt号俸.Size = New System.Drawing.Size(38, 12)
        Me.txt号俸.TabIndex = 34
        Me.txt号俸.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt年齢
        '
        Me.txt年齢.BackColor = System.Drawing.SystemColors.Control
        Me.txt年齢.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年齢.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "年齢", True))
        Me.txt年齢.Location = New System.Drawing.Point(131, 228)
        Me.txt年齢.Name = "txt年齢"
        Me.txt年齢.Size = New System.Drawing.Size(34, 12)
        Me.txt年齢.TabIndex = 33
        Me.txt年齢.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt社員氏名
        '
        Me.txt社員氏名.BackColor = System.Drawing.SystemColors.Control
        Me.txt社員氏名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社員氏名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "氏名", True))
        Me.txt社員氏名.Location = New System.Drawing.Point(51, 228)
        Me.txt社員氏名.Name = "txt社員氏名"
        Me.txt社員氏名.Size = New System.Drawing.Size(73, 12)
        Me.txt社員氏名.TabIndex = 37
        Me.txt社員氏名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(418, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 12)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "修正基本給"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(362, 181)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "基本給"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(294, 181)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "職務給"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(245, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 24)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "等級" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "号俸"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(184, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "年齢給"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(134, 181)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "年齢"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(63, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "社員氏名"
        '
        'txt基本給予算額
        '
        Me.txt基本給予算額.BackColor = System.Drawing.SystemColors.Control
        Me.txt基本給予算額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt基本給予算額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q_基本給設定見直しBindingSource, "基本給予算額", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.txt基本給予算額.Location = New System.Drawing.Point(420, 60)
        Me.txt基本給予算額.Name = "txt基本給予算額"
        Me.txt基本給予算額.Size = New System.Drawing.Size(65, 12)
        Me.txt基本給予算額.TabIndex = 36
        Me.txt基本給予算額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt基本給総合計
        '
        Me.txt基本給総合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt基本給総合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt基本給総合計.Location = New System.Drawing.Point(350, 60)
        Me.txt基本給総合計.Name = "txt基本給総合計"
        Me.txt基本給総合計.Size = New System.Drawing.Size(65, 12)
        Me.txt基本給総合計.TabIndex = 43
        Me.txt基本給総合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt職務給合計
        '
        Me.txt職務給合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt職務給合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt職務給合計.Location = New System.Drawing.Point(286, 60)
        Me.txt職務給合計.Name = "txt職務給合計"
        Me.txt職務給合計.Size = New System.Drawing.Size(59, 12)
        Me.txt職務給合計.TabIndex = 44
        Me.txt職務給合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt平均等級
        '
        Me.txt平均等級.BackColor = System.Drawing.SystemColors.Control
        Me.txt平均等級.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt平均等級.Location = New System.Drawing.Point(242, 60)
        Me.txt平均等級.Name = "txt平均等級"
        Me.txt平均等級.Size = New System.Drawing.Size(38, 12)
        Me.txt平均等級.TabIndex = 35
        Me.txt平均等級.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt年齢給合計
        '
        Me.txt年齢給合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt年齢給合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年齢給合計.Location = New System.Drawing.Point(176, 60)
        Me.txt年齢給合計.Name = "txt年齢給合計"
        Me.txt年齢給合計.Size = New System.Drawing.Size(60, 12)
        Me.txt年齢給合計.TabIndex = 39
        Me.txt年齢給合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt平均年齢
        '
        Me.txt平均年齢.BackColor = System.Drawing.SystemColors.Control
        Me.txt平均年齢.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt平均年齢.Location = New System.Drawing.Point(134, 60)
        Me.txt平均年齢.Name = "txt平均年齢"
        Me.txt平均年齢.Size = New System.Drawing.Size(34, 12)
        Me.txt平均年齢.TabIndex = 40
        Me.txt平均年齢.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt対象者合計
        '
        Me.txt対象者合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt対象者合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt対象者合計.Location = New System.Drawing.Point(65, 60)
        Me.txt対象者合計.Name = "txt対象者合計"
        Me.txt対象者合計.Size = New System.Drawing.Size(41, 12)
        Me.txt対象者合計.TabIndex = 41
        Me.txt対象者合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(108, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "名"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(432, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 24)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "基本給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "予算額"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(362, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "基本給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "総合計"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(294, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 24)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "職務給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 合計"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(248, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 24)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "平均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等級"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(186, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 24)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "年齢給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 合計"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(136, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 24)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "平均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年齢"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(59, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "対象者合計"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape24, Me.LineShape23, Me.RectangleShape14, Me.RectangleShape13, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.RectangleShape12, Me.RectangleShape11, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.RectangleShape10, Me.RectangleShape9})
        Me.ShapeContainer2.Size = New System.Drawing.Size(537, 312)
        Me.ShapeContainer2.TabIndex = 65
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape24
        '
        Me.LineShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape24.Name = "LineShape23"
        Me.LineShape24.X1 = 344
        Me.LineShape24.X2 = 344
        Me.LineShape24.Y1 = 172
        Me.LineShape24.Y2 = 266
        '
        'LineShape23
        '
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 415
        Me.LineShape23.X2 = 415
        Me.LineShape23.Y1 = 171
        Me.LineShape23.Y2 = 265
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Location = New System.Drawing.Point(278, 207)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(210, 60)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.Location = New System.Drawing.Point(168, 207)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(64, 60)
        '
        'LineShape22
        '
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape13"
        Me.LineShape22.X1 = 278
        Me.LineShape22.X2 = 278
        Me.LineShape22.Y1 = 172
        Me.LineShape22.Y2 = 267
        '
        'LineShape21
        '
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape13"
        Me.LineShape21.X1 = 232
        Me.LineShape21.X2 = 232
        Me.LineShape21.Y1 = 171
        Me.LineShape21.Y2 = 266
        '
        'LineShape20
        '
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineShape13"
        Me.LineShape20.X1 = 168
        Me.LineShape20.X2 = 168
        Me.LineShape20.Y1 = 171
        Me.LineShape20.Y2 = 266
        '
        'LineShape19
        '
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineShape13"
        Me.LineShape19.X1 = 125
        Me.LineShape19.X2 = 125
        Me.LineShape19.Y1 = 172
        Me.LineShape19.Y2 = 267
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(49, 171)
        Me.RectangleShape12.Name = "RectangleShape9"
        Me.RectangleShape12.Size = New System.Drawing.Size(439, 36)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(49, 207)
        Me.RectangleShape11.Name = "RectangleShape9"
        Me.RectangleShape11.Size = New System.Drawing.Size(439, 60)
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape13"
        Me.LineShape18.X1 = 419
        Me.LineShape18.X2 = 419
        Me.LineShape18.Y1 = 4
        Me.LineShape18.Y2 = 99
        '
        'LineShape17
        '
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineShape13"
        Me.LineShape17.X1 = 348
        Me.LineShape17.X2 = 348
        Me.LineShape17.Y1 = 5
        Me.LineShape17.Y2 = 100
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape13"
        Me.LineShape16.X1 = 283
        Me.LineShape16.X2 = 283
        Me.LineShape16.Y1 = 5
        Me.LineShape16.Y2 = 100
        '
        'LineShape15
        '
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape13"
        Me.LineShape15.X1 = 237
        Me.LineShape15.X2 = 237
        Me.LineShape15.Y1 = 4
        Me.LineShape15.Y2 = 99
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape13"
        Me.LineShape14.X1 = 173
        Me.LineShape14.X2 = 173
        Me.LineShape14.Y1 = 4
        Me.LineShape14.Y2 = 99
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 130
        Me.LineShape13.X2 = 130
        Me.LineShape13.Y1 = 5
        Me.LineShape13.Y2 = 100
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(51, 4)
        Me.RectangleShape10.Name = "RectangleShape9"
        Me.RectangleShape10.Size = New System.Drawing.Size(439, 36)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.Location = New System.Drawing.Point(51, 40)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(439, 60)
        '
        '基本給設定見直しBindingSource
        '
        Me.基本給設定見直しBindingSource.DataMember = "基本給設定見直し"
        Me.基本給設定見直しBindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.Q_基本給設定見直しBindingSource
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(674, 25)
        Me.BindingNavigator1.TabIndex = 31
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
        'サービス実施者TableAdapter
        '
        Me.サービス実施者TableAdapter.ClearBeforeFill = True
        '
        '給与TableAdapter
        '
        Me.給与TableAdapter.ClearBeforeFill = True
        '
        '基本給設定見直しTableAdapter
        '
        Me.基本給設定見直しTableAdapter.ClearBeforeFill = True
        '
        'Q_基本給設定見直しTableAdapter
        '
        Me.Q_基本給設定見直しTableAdapter.ClearBeforeFill = True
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
        '基本給設定_見直し
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 631)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.cmd給与体系)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmdヘルプ)
        Me.Controls.Add(Me.cmd帳票作成)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "基本給設定_見直し"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "基本給設定_見直し"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_基本給設定見直しBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.基本給設定見直しBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
