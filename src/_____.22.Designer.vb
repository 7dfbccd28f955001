<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 賞与明細書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(賞与明細書))
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.当月支給額 = New System.Windows.Forms.TextBox()
        Me.賞与BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.休日出勤時間 = New System.Windows.Forms.TextBox()
        Me.深夜残業時間 = New System.Windows.Forms.TextBox()
        Me.残業時間 = New System.Windows.Forms.TextBox()
        Me.出勤時間 = New System.Windows.Forms.TextBox()
        Me.特別日数 = New System.Windows.Forms.TextBox()
        Me.出勤日数 = New System.Windows.Forms.TextBox()
        Me.遅刻日数 = New System.Windows.Forms.TextBox()
        Me.有給休暇日数 = New System.Windows.Forms.TextBox()
        Me.就業日数 = New System.Windows.Forms.TextBox()
        Me.欠勤日数 = New System.Windows.Forms.TextBox()
        Me.Q_賞与BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.賞与TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.賞与TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.Q_賞与TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.Q_賞与TableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.支給年月 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.所属コード = New System.Windows.Forms.TextBox()
        Me.WoID = New System.Windows.Forms.TextBox()
        Me.氏名 = New System.Windows.Forms.TextBox()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmd保護 = New System.Windows.Forms.Button()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.賞与 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.業務手当 = New System.Windows.Forms.TextBox()
        Me.aaa = New System.Windows.Forms.TextBox()
        Me.bbb = New System.Windows.Forms.TextBox()
        Me.ccc = New System.Windows.Forms.TextBox()
        Me.ddd = New System.Windows.Forms.TextBox()
        Me.eee = New System.Windows.Forms.TextBox()
        Me.fff = New System.Windows.Forms.TextBox()
        Me.課税分交通費 = New System.Windows.Forms.TextBox()
        Me.その他の非課税分 = New System.Windows.Forms.TextBox()
        Me.非課税分交通費 = New System.Windows.Forms.TextBox()
        Me.非課税分賃金額の合計 = New System.Windows.Forms.TextBox()
        Me.総支給額 = New System.Windows.Forms.TextBox()
        Me.社会保険料合計 = New System.Windows.Forms.TextBox()
        Me.雇用保険料 = New System.Windows.Forms.TextBox()
        Me.所得税 = New System.Windows.Forms.TextBox()
        Me.厚生年金保険料 = New System.Windows.Forms.TextBox()
        Me.課税対象額 = New System.Windows.Forms.TextBox()
        Me.健康保険料 = New System.Windows.Forms.TextBox()
        Me.住民税 = New System.Windows.Forms.TextBox()
        Me.総控除額 = New System.Windows.Forms.TextBox()
        Me.介護保険料 = New System.Windows.Forms.TextBox()
        Me.税還付 = New System.Windows.Forms.TextBox()
        Me.積立金 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.社会保険料調整額 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.年末調整不足額 = New System.Windows.Forms.TextBox()
        Me.差引支給額 = New System.Windows.Forms.TextBox()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        CType(Me.賞与BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_賞与BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(325, 356)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 48)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "就" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "労" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "間"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(20, 356)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 48)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "就" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "労" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(826, 353)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(110, 18)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "　　当 月 支 給 額"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '当月支給額
        '
        Me.当月支給額.BackColor = System.Drawing.SystemColors.Control
        Me.当月支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.当月支給額.Location = New System.Drawing.Point(832, 383)
        Me.当月支給額.Name = "当月支給額"
        Me.当月支給額.Size = New System.Drawing.Size(104, 12)
        Me.当月支給額.TabIndex = 0
        Me.当月支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '賞与BindingSource
        '
        Me.賞与BindingSource.DataMember = "賞与"
        Me.賞与BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '休日出勤時間
        '
        Me.休日出勤時間.BackColor = System.Drawing.SystemColors.Control
        Me.休日出勤時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.休日出勤時間.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "休日出勤時間", True))
        Me.休日出勤時間.Location = New System.Drawing.Point(505, 383)
        Me.休日出勤時間.Name = "休日出勤時間"
        Me.休日出勤時間.Size = New System.Drawing.Size(33, 12)
        Me.休日出勤時間.TabIndex = 0
        Me.休日出勤時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '深夜残業時間
        '
        Me.深夜残業時間.BackColor = System.Drawing.SystemColors.Control
        Me.深夜残業時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.深夜残業時間.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "深夜残業時間", True))
        Me.深夜残業時間.Location = New System.Drawing.Point(454, 383)
        Me.深夜残業時間.Name = "深夜残業時間"
        Me.深夜残業時間.Size = New System.Drawing.Size(32, 12)
        Me.深夜残業時間.TabIndex = 0
        Me.深夜残業時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '残業時間
        '
        Me.残業時間.BackColor = System.Drawing.SystemColors.Control
        Me.残業時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.残業時間.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "残業時間", True))
        Me.残業時間.Location = New System.Drawing.Point(402, 383)
        Me.残業時間.Name = "残業時間"
        Me.残業時間.Size = New System.Drawing.Size(31, 12)
        Me.残業時間.TabIndex = 0
        Me.残業時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出勤時間
        '
        Me.出勤時間.BackColor = System.Drawing.SystemColors.Control
        Me.出勤時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.出勤時間.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "出勤時間", True))
        Me.出勤時間.Location = New System.Drawing.Point(350, 383)
        Me.出勤時間.Name = "出勤時間"
        Me.出勤時間.Size = New System.Drawing.Size(36, 12)
        Me.出勤時間.TabIndex = 0
        Me.出勤時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '特別日数
        '
        Me.特別日数.BackColor = System.Drawing.SystemColors.Control
        Me.特別日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.特別日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "特別日数", True))
        Me.特別日数.Location = New System.Drawing.Point(186, 383)
        Me.特別日数.Name = "特別日数"
        Me.特別日数.Size = New System.Drawing.Size(37, 12)
        Me.特別日数.TabIndex = 0
        Me.特別日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '出勤日数
        '
        Me.出勤日数.BackColor = System.Drawing.SystemColors.Control
        Me.出勤日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.出勤日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "出勤日数", True))
        Me.出勤日数.Location = New System.Drawing.Point(94, 383)
        Me.出勤日数.Name = "出勤日数"
        Me.出勤日数.Size = New System.Drawing.Size(32, 12)
        Me.出勤日数.TabIndex = 0
        Me.出勤日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '遅刻日数
        '
        Me.遅刻日数.BackColor = System.Drawing.SystemColors.Control
        Me.遅刻日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.遅刻日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "遅刻日数", True))
        Me.遅刻日数.Location = New System.Drawing.Point(284, 383)
        Me.遅刻日数.Name = "遅刻日数"
        Me.遅刻日数.Size = New System.Drawing.Size(32, 12)
        Me.遅刻日数.TabIndex = 0
        Me.遅刻日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '有給休暇日数
        '
        Me.有給休暇日数.BackColor = System.Drawing.SystemColors.Control
        Me.有給休暇日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.有給休暇日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "有給休暇日数", True))
        Me.有給休暇日数.Location = New System.Drawing.Point(147, 383)
        Me.有給休暇日数.Name = "有給休暇日数"
        Me.有給休暇日数.Size = New System.Drawing.Size(26, 12)
        Me.有給休暇日数.TabIndex = 0
        Me.有給休暇日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '就業日数
        '
        Me.就業日数.BackColor = System.Drawing.SystemColors.Control
        Me.就業日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.就業日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "就業日数", True))
        Me.就業日数.Location = New System.Drawing.Point(47, 383)
        Me.就業日数.Name = "就業日数"
        Me.就業日数.Size = New System.Drawing.Size(33, 12)
        Me.就業日数.TabIndex = 0
        Me.就業日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '欠勤日数
        '
        Me.欠勤日数.BackColor = System.Drawing.SystemColors.Control
        Me.欠勤日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.欠勤日数.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "欠勤日数", True))
        Me.欠勤日数.Location = New System.Drawing.Point(234, 383)
        Me.欠勤日数.Name = "欠勤日数"
        Me.欠勤日数.Size = New System.Drawing.Size(34, 12)
        Me.欠勤日数.TabIndex = 0
        Me.欠勤日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Q_賞与BindingSource
        '
        Me.Q_賞与BindingSource.DataMember = "Q_賞与"
        Me.Q_賞与BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(744, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 33)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "賞 与 明 細 書"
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(963, 25)
        Me.BindingNavigator1.TabIndex = 45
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
        '賞与TableAdapter
        '
        Me.賞与TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ZIPJISTableAdapter = Nothing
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
        Me.TableAdapterManager.賞与TableAdapter = Me.賞与TableAdapter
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
        'Q_賞与TableAdapter
        '
        Me.Q_賞与TableAdapter.ClearBeforeFill = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape25, Me.RectangleShape16, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.RectangleShape15, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape12, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.RectangleShape11, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(963, 431)
        Me.ShapeContainer1.TabIndex = 46
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape9"
        Me.LineShape14.X1 = 826
        Me.LineShape14.X2 = 826
        Me.LineShape14.Y1 = 143
        Me.LineShape14.Y2 = 339
        '
        'LineShape13
        '
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "LineShape9"
        Me.LineShape13.X1 = 716
        Me.LineShape13.X2 = 716
        Me.LineShape13.Y1 = 142
        Me.LineShape13.Y2 = 338
        '
        'LineShape12
        '
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape9"
        Me.LineShape12.X1 = 606
        Me.LineShape12.X2 = 606
        Me.LineShape12.Y1 = 144
        Me.LineShape12.Y2 = 340
        '
        'LineShape11
        '
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineShape9"
        Me.LineShape11.X1 = 381
        Me.LineShape11.X2 = 381
        Me.LineShape11.Y1 = 142
        Me.LineShape11.Y2 = 338
        '
        'LineShape10
        '
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape9"
        Me.LineShape10.X1 = 265
        Me.LineShape10.X2 = 265
        Me.LineShape10.Y1 = 142
        Me.LineShape10.Y2 = 338
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 152
        Me.LineShape9.X2 = 152
        Me.LineShape9.Y1 = 143
        Me.LineShape9.Y2 = 339
        '
        'LineShape8
        '
        Me.LineShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape8.Name = "LineShape5"
        Me.LineShape8.X1 = 39
        Me.LineShape8.X2 = 940
        Me.LineShape8.Y1 = 312
        Me.LineShape8.Y2 = 312
        '
        'LineShape7
        '
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape5"
        Me.LineShape7.X1 = 39
        Me.LineShape7.X2 = 940
        Me.LineShape7.Y1 = 263
        Me.LineShape7.Y2 = 263
        '
        'LineShape6
        '
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape5"
        Me.LineShape6.X1 = 39
        Me.LineShape6.X2 = 940
        Me.LineShape6.Y1 = 214
        Me.LineShape6.Y2 = 214
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.Visible = False
        Me.LineShape5.X1 = 39
        Me.LineShape5.X2 = 940
        Me.LineShape5.Y1 = 164
        Me.LineShape5.Y2 = 164
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(490, 241)
        Me.RectangleShape11.Name = "RectangleShape2"
        Me.RectangleShape11.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(490, 290)
        Me.RectangleShape10.Name = "RectangleShape2"
        Me.RectangleShape10.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(490, 192)
        Me.RectangleShape9.Name = "RectangleShape2"
        Me.RectangleShape9.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(490, 143)
        Me.RectangleShape8.Name = "RectangleShape2"
        Me.RectangleShape8.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(17, 241)
        Me.RectangleShape7.Name = "RectangleShape6"
        Me.RectangleShape7.Size = New System.Drawing.Size(22, 98)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(17, 143)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(22, 98)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(39, 241)
        Me.RectangleShape5.Name = "RectangleShape2"
        Me.RectangleShape5.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(39, 290)
        Me.RectangleShape4.Name = "RectangleShape2"
        Me.RectangleShape4.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(39, 192)
        Me.RectangleShape3.Name = "RectangleShape2"
        Me.RectangleShape3.Size = New System.Drawing.Size(451, 49)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(39, 143)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(451, 49)
        '
        'LineShape4
        '
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape2"
        Me.LineShape4.X1 = 274
        Me.LineShape4.X2 = 274
        Me.LineShape4.Y1 = 88
        Me.LineShape4.Y2 = 136
        '
        'LineShape3
        '
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape2"
        Me.LineShape3.X1 = 180
        Me.LineShape3.X2 = 180
        Me.LineShape3.Y1 = 87
        Me.LineShape3.Y2 = 135
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 99
        Me.LineShape2.X2 = 99
        Me.LineShape2.Y1 = 88
        Me.LineShape2.Y2 = 136
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 18
        Me.LineShape1.X2 = 497
        Me.LineShape1.Y1 = 108
        Me.LineShape1.Y2 = 108
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(17, 87)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(480, 49)
        '
        '支給年月
        '
        Me.支給年月.BackColor = System.Drawing.SystemColors.Control
        Me.支給年月.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.支給年月.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.賞与BindingSource, "支給年月", True))
        Me.支給年月.Location = New System.Drawing.Point(24, 115)
        Me.支給年月.Name = "支給年月"
        Me.支給年月.Size = New System.Drawing.Size(69, 12)
        Me.支給年月.TabIndex = 49
        Me.支給年月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "支給年月"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(112, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 12)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "所属コード"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(199, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 12)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "社員コード"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(373, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 12)
        Me.Label47.TabIndex = 50
        Me.Label47.Text = "氏　名"
        '
        '所属コード
        '
        Me.所属コード.BackColor = System.Drawing.SystemColors.Control
        Me.所属コード.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.所属コード.Location = New System.Drawing.Point(106, 115)
        Me.所属コード.Name = "所属コード"
        Me.所属コード.Size = New System.Drawing.Size(69, 12)
        Me.所属コード.TabIndex = 49
        Me.所属コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WoID
        '
        Me.WoID.BackColor = System.Drawing.SystemColors.Control
        Me.WoID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WoID.Location = New System.Drawing.Point(195, 115)
        Me.WoID.Name = "WoID"
        Me.WoID.Size = New System.Drawing.Size(69, 12)
        Me.WoID.TabIndex = 49
        Me.WoID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '氏名
        '
        Me.氏名.BackColor = System.Drawing.SystemColors.Control
        Me.氏名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.氏名.Location = New System.Drawing.Point(289, 115)
        Me.氏名.Name = "氏名"
        Me.氏名.Size = New System.Drawing.Size(199, 12)
        Me.氏名.TabIndex = 49
        Me.氏名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.cmdLast)
        Me.Panel48.Controls.Add(Me.cmd閉じる)
        Me.Panel48.Controls.Add(Me.cmdHelp)
        Me.Panel48.Controls.Add(Me.cmdNext)
        Me.Panel48.Controls.Add(Me.cmd保護)
        Me.Panel48.Controls.Add(Me.cmd帳票作成)
        Me.Panel48.Controls.Add(Me.cmdPrevious)
        Me.Panel48.Controls.Add(Me.cmdFirst)
        Me.Panel48.Location = New System.Drawing.Point(519, 88)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(422, 45)
        Me.Panel48.TabIndex = 44
        '
        'cmdLast
        '
        Me.cmdLast.Location = New System.Drawing.Point(82, 8)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(28, 28)
        Me.cmdLast.TabIndex = 0
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(341, 4)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(70, 34)
        Me.cmd閉じる.TabIndex = 3
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Location = New System.Drawing.Point(269, 4)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(70, 34)
        Me.cmdHelp.TabIndex = 3
        Me.cmdHelp.Text = "ヘルプ"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(56, 8)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 28)
        Me.cmdNext.TabIndex = 0
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmd保護
        '
        Me.cmd保護.Location = New System.Drawing.Point(196, 4)
        Me.cmd保護.Name = "cmd保護"
        Me.cmd保護.Size = New System.Drawing.Size(70, 34)
        Me.cmd保護.TabIndex = 3
        Me.cmd保護.Text = "保　護"
        Me.cmd保護.UseVisualStyleBackColor = True
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(113, 4)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(80, 34)
        Me.cmd帳票作成.TabIndex = 3
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(30, 8)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(28, 28)
        Me.cmdPrevious.TabIndex = 0
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Location = New System.Drawing.Point(4, 8)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(28, 28)
        Me.cmdFirst.TabIndex = 0
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(48, 171)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(91, 12)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(298, 148)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 12)
        Me.Label52.TabIndex = 50
        Me.Label52.Text = "賞　与　額"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(525, 148)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(53, 12)
        Me.Label55.TabIndex = 50
        Me.Label55.Text = "業務手当"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(399, 198)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 12)
        Me.Label56.TabIndex = 50
        Me.Label56.Text = "課税分交通費"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(508, 198)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(89, 12)
        Me.Label57.TabIndex = 50
        Me.Label57.Text = "非課税分交通費"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(620, 198)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(84, 12)
        Me.Label58.TabIndex = 50
        Me.Label58.Text = "その他非課税分"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(737, 198)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 12)
        Me.Label59.TabIndex = 50
        Me.Label59.Text = "非課税額計"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(854, 198)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 12)
        Me.Label60.TabIndex = 50
        Me.Label60.Text = "総 支 給 額"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(854, 246)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 12)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "総 控 除 額"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(844, 296)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(81, 12)
        Me.Label62.TabIndex = 50
        Me.Label62.Text = "差 引 支 給 額"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(742, 246)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(57, 12)
        Me.Label63.TabIndex = 50
        Me.Label63.Text = "住　民　税"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(632, 246)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(57, 12)
        Me.Label64.TabIndex = 50
        Me.Label64.Text = "所　得　税"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(508, 246)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(81, 12)
        Me.Label65.TabIndex = 50
        Me.Label65.Text = "課 税 対 象 額"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(392, 246)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(89, 12)
        Me.Label66.TabIndex = 50
        Me.Label66.Text = "社会保険料合計"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(283, 246)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(81, 12)
        Me.Label67.TabIndex = 50
        Me.Label67.Text = "雇 用 保 険 料"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(164, 246)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(89, 12)
        Me.Label68.TabIndex = 50
        Me.Label68.Text = "厚生年金保険料"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(54, 246)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(81, 12)
        Me.Label69.TabIndex = 50
        Me.Label69.Text = "健 康 保 険 料"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(46, 296)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(101, 12)
        Me.Label70.TabIndex = 50
        Me.Label70.Text = "社会保険料調整額"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(168, 296)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(81, 12)
        Me.Label71.TabIndex = 50
        Me.Label71.Text = "介 護 保 険 料"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(521, 296)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 12)
        Me.Label72.TabIndex = 50
        Me.Label72.Text = "積　立　金"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(632, 296)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(57, 12)
        Me.Label73.TabIndex = 50
        Me.Label73.Text = "税　還　付"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(737, 296)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(81, 12)
        Me.Label74.TabIndex = 50
        Me.Label74.Text = "年 調 不 足 分"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(20, 149)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 84)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "支" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(20, 248)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 84)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(165, 171)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(91, 12)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '賞与
        '
        Me.賞与.BackColor = System.Drawing.SystemColors.Control
        Me.賞与.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.賞与.Location = New System.Drawing.Point(280, 171)
        Me.賞与.Name = "賞与"
        Me.賞与.Size = New System.Drawing.Size(91, 12)
        Me.賞与.TabIndex = 0
        Me.賞与.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(391, 171)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(91, 12)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '業務手当
        '
        Me.業務手当.BackColor = System.Drawing.SystemColors.Control
        Me.業務手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.業務手当.Location = New System.Drawing.Point(506, 171)
        Me.業務手当.Name = "業務手当"
        Me.業務手当.Size = New System.Drawing.Size(91, 12)
        Me.業務手当.TabIndex = 0
        Me.業務手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aaa
        '
        Me.aaa.BackColor = System.Drawing.SystemColors.Control
        Me.aaa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aaa.Location = New System.Drawing.Point(616, 171)
        Me.aaa.Name = "aaa"
        Me.aaa.Size = New System.Drawing.Size(91, 12)
        Me.aaa.TabIndex = 0
        Me.aaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bbb
        '
        Me.bbb.BackColor = System.Drawing.SystemColors.Control
        Me.bbb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.bbb.Location = New System.Drawing.Point(727, 171)
        Me.bbb.Name = "bbb"
        Me.bbb.Size = New System.Drawing.Size(91, 12)
        Me.bbb.TabIndex = 0
        Me.bbb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccc
        '
        Me.ccc.BackColor = System.Drawing.SystemColors.Control
        Me.ccc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ccc.Location = New System.Drawing.Point(840, 171)
        Me.ccc.Name = "ccc"
        Me.ccc.Size = New System.Drawing.Size(91, 12)
        Me.ccc.TabIndex = 0
        Me.ccc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ddd
        '
        Me.ddd.BackColor = System.Drawing.SystemColors.Control
        Me.ddd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ddd.Location = New System.Drawing.Point(48, 221)
        Me.ddd.Name = "ddd"
        Me.ddd.Size = New System.Drawing.Size(91, 12)
        Me.ddd.TabIndex = 0
        Me.ddd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'eee
        '
        Me.eee.BackColor = System.Drawing.SystemColors.Control
        Me.eee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.eee.Location = New System.Drawing.Point(165, 221)
        Me.eee.Name = "eee"
        Me.eee.Size = New System.Drawing.Size(91, 12)
        Me.eee.TabIndex = 0
        Me.eee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fff
        '
        Me.fff.BackColor = System.Drawing.SystemColors.Control
        Me.fff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fff.Location = New System.Drawing.Point(280, 221)
        Me.fff.Name = "fff"
        Me.fff.Size = New System.Drawing.Size(91, 12)
        Me.fff.TabIndex = 0
        Me.fff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '課税分交通費
        '
        Me.課税分交通費.BackColor = System.Drawing.SystemColors.Control
        Me.課税分交通費.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.課税分交通費.Location = New System.Drawing.Point(391, 221)
        Me.課税分交通費.Name = "課税分交通費"
        Me.課税分交通費.Size = New System.Drawing.Size(91, 12)
        Me.課税分交通費.TabIndex = 0
        Me.課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'その他の非課税分
        '
        Me.その他の非課税分.BackColor = System.Drawing.SystemColors.Control
        Me.その他の非課税分.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.その他の非課税分.Location = New System.Drawing.Point(616, 221)
        Me.その他の非課税分.Name = "その他の非課税分"
        Me.その他の非課税分.Size = New System.Drawing.Size(91, 12)
        Me.その他の非課税分.TabIndex = 0
        Me.その他の非課税分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '非課税分交通費
        '
        Me.非課税分交通費.BackColor = System.Drawing.SystemColors.Control
        Me.非課税分交通費.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.非課税分交通費.Location = New System.Drawing.Point(506, 221)
        Me.非課税分交通費.Name = "非課税分交通費"
        Me.非課税分交通費.Size = New System.Drawing.Size(91, 12)
        Me.非課税分交通費.TabIndex = 0
        Me.非課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '非課税分賃金額の合計
        '
        Me.非課税分賃金額の合計.BackColor = System.Drawing.SystemColors.Control
        Me.非課税分賃金額の合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.非課税分賃金額の合計.Location = New System.Drawing.Point(727, 221)
        Me.非課税分賃金額の合計.Name = "非課税分賃金額の合計"
        Me.非課税分賃金額の合計.Size = New System.Drawing.Size(91, 12)
        Me.非課税分賃金額の合計.TabIndex = 0
        Me.非課税分賃金額の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '総支給額
        '
        Me.総支給額.BackColor = System.Drawing.SystemColors.Control
        Me.総支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総支給額.Location = New System.Drawing.Point(840, 221)
        Me.総支給額.Name = "総支給額"
        Me.総支給額.Size = New System.Drawing.Size(91, 12)
        Me.総支給額.TabIndex = 0
        Me.総支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '社会保険料合計
        '
        Me.社会保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.社会保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.社会保険料合計.Location = New System.Drawing.Point(391, 271)
        Me.社会保険料合計.Name = "社会保険料合計"
        Me.社会保険料合計.Size = New System.Drawing.Size(91, 12)
        Me.社会保険料合計.TabIndex = 0
        Me.社会保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '雇用保険料
        '
        Me.雇用保険料.BackColor = System.Drawing.SystemColors.Control
        Me.雇用保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.雇用保険料.Location = New System.Drawing.Point(280, 271)
        Me.雇用保険料.Name = "雇用保険料"
        Me.雇用保険料.Size = New System.Drawing.Size(91, 12)
        Me.雇用保険料.TabIndex = 0
        Me.雇用保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '所得税
        '
        Me.所得税.BackColor = System.Drawing.SystemColors.Control
        Me.所得税.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.所得税.Location = New System.Drawing.Point(616, 271)
        Me.所得税.Name = "所得税"
        Me.所得税.Size = New System.Drawing.Size(91, 12)
        Me.所得税.TabIndex = 0
        Me.所得税.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '厚生年金保険料
        '
        Me.厚生年金保険料.BackColor = System.Drawing.SystemColors.Control
        Me.厚生年金保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.厚生年金保険料.Location = New System.Drawing.Point(165, 271)
        Me.厚生年金保険料.Name = "厚生年金保険料"
        Me.厚生年金保険料.Size = New System.Drawing.Size(91, 12)
        Me.厚生年金保険料.TabIndex = 0
        Me.厚生年金保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '課税対象額
        '
        Me.課税対象額.BackColor = System.Drawing.SystemColors.Control
        Me.課税対象額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.課税対象額.Location = New System.Drawing.Point(506, 271)
        Me.課税対象額.Name = "課税対象額"
        Me.課税対象額.Size = New System.Drawing.Size(91, 12)
        Me.課税対象額.TabIndex = 0
        Me.課税対象額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '健康保険料
        '
        Me.健康保険料.BackColor = System.Drawing.SystemColors.Control
        Me.健康保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.健康保険料.Location = New System.Drawing.Point(48, 271)
        Me.健康保険料.Name = "健康保険料"
        Me.健康保険料.Size = New System.Drawing.Size(91, 12)
        Me.健康保険料.TabIndex = 0
        Me.健康保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '住民税
        '
        Me.住民税.BackColor = System.Drawing.SystemColors.Control
        Me.住民税.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.住民税.Location = New System.Drawing.Point(727, 271)
        Me.住民税.Name = "住民税"
        Me.住民税.Size = New System.Drawing.Size(91, 12)
        Me.住民税.TabIndex = 0
        Me.住民税.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '総控除額
        '
        Me.総控除額.BackColor = System.Drawing.SystemColors.Control
        Me.総控除額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.総控除額.Location = New System.Drawing.Point(840, 271)
        Me.総控除額.Name = "総控除額"
        Me.総控除額.Size = New System.Drawing.Size(91, 12)
        Me.総控除額.TabIndex = 0
        Me.総控除額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '介護保険料
        '
        Me.介護保険料.BackColor = System.Drawing.SystemColors.Control
        Me.介護保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.介護保険料.Location = New System.Drawing.Point(165, 320)
        Me.介護保険料.Name = "介護保険料"
        Me.介護保険料.Size = New System.Drawing.Size(91, 12)
        Me.介護保険料.TabIndex = 0
        Me.介護保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '税還付
        '
        Me.税還付.BackColor = System.Drawing.SystemColors.Control
        Me.税還付.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.税還付.Location = New System.Drawing.Point(616, 320)
        Me.税還付.Name = "税還付"
        Me.税還付.Size = New System.Drawing.Size(91, 12)
        Me.税還付.TabIndex = 0
        Me.税還付.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '積立金
        '
        Me.積立金.BackColor = System.Drawing.SystemColors.Control
        Me.積立金.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.積立金.Location = New System.Drawing.Point(506, 320)
        Me.積立金.Name = "積立金"
        Me.積立金.Size = New System.Drawing.Size(91, 12)
        Me.積立金.TabIndex = 0
        Me.積立金.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox35.Location = New System.Drawing.Point(280, 320)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(91, 12)
        Me.TextBox35.TabIndex = 0
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '社会保険料調整額
        '
        Me.社会保険料調整額.BackColor = System.Drawing.SystemColors.Control
        Me.社会保険料調整額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.社会保険料調整額.Location = New System.Drawing.Point(48, 320)
        Me.社会保険料調整額.Name = "社会保険料調整額"
        Me.社会保険料調整額.Size = New System.Drawing.Size(91, 12)
        Me.社会保険料調整額.TabIndex = 0
        Me.社会保険料調整額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox37.Location = New System.Drawing.Point(391, 320)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(91, 12)
        Me.TextBox37.TabIndex = 0
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '年末調整不足額
        '
        Me.年末調整不足額.BackColor = System.Drawing.SystemColors.Control
        Me.年末調整不足額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.年末調整不足額.Location = New System.Drawing.Point(727, 320)
        Me.年末調整不足額.Name = "年末調整不足額"
        Me.年末調整不足額.Size = New System.Drawing.Size(91, 12)
        Me.年末調整不足額.TabIndex = 0
        Me.年末調整不足額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '差引支給額
        '
        Me.差引支給額.BackColor = System.Drawing.SystemColors.Control
        Me.差引支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.差引支給額.Location = New System.Drawing.Point(840, 320)
        Me.差引支給額.Name = "差引支給額"
        Me.差引支給額.Size = New System.Drawing.Size(91, 12)
        Me.差引支給額.TabIndex = 0
        Me.差引支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RectangleShape12
        '
        Me.RectangleShape12.Location = New System.Drawing.Point(39, 351)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(283, 57)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(344, 351)
        Me.RectangleShape13.Name = "RectangleShape12"
        Me.RectangleShape13.Size = New System.Drawing.Size(201, 57)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.Location = New System.Drawing.Point(17, 351)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(22, 57)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(322, 351)
        Me.RectangleShape15.Name = "RectangleShape14"
        Me.RectangleShape15.Size = New System.Drawing.Size(22, 57)
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 39
        Me.LineShape15.X2 = 322
        Me.LineShape15.Y1 = 372
        Me.LineShape15.Y2 = 372
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape15"
        Me.LineShape16.X1 = 344
        Me.LineShape16.X2 = 545
        Me.LineShape16.Y1 = 372
        Me.LineShape16.Y2 = 372
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 86
        Me.LineShape17.X2 = 86
        Me.LineShape17.Y1 = 352
        Me.LineShape17.Y2 = 408
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape17"
        Me.LineShape18.X1 = 133
        Me.LineShape18.X2 = 133
        Me.LineShape18.Y1 = 350
        Me.LineShape18.Y2 = 406
        '
        'LineShape19
        '
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineShape17"
        Me.LineShape19.X1 = 180
        Me.LineShape19.X2 = 180
        Me.LineShape19.Y1 = 352
        Me.LineShape19.Y2 = 408
        '
        'LineShape20
        '
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineShape17"
        Me.LineShape20.X1 = 227
        Me.LineShape20.X2 = 227
        Me.LineShape20.Y1 = 350
        Me.LineShape20.Y2 = 406
        '
        'LineShape21
        '
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape17"
        Me.LineShape21.X1 = 276
        Me.LineShape21.X2 = 276
        Me.LineShape21.Y1 = 351
        Me.LineShape21.Y2 = 407
        '
        'LineShape22
        '
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape17"
        Me.LineShape22.X1 = 441
        Me.LineShape22.X2 = 441
        Me.LineShape22.Y1 = 351
        Me.LineShape22.Y2 = 407
        '
        'LineShape23
        '
        Me.LineShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape23.Name = "LineShape17"
        Me.LineShape23.X1 = 391
        Me.LineShape23.X2 = 391
        Me.LineShape23.Y1 = 351
        Me.LineShape23.Y2 = 407
        '
        'LineShape24
        '
        Me.LineShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape24.Name = "LineShape17"
        Me.LineShape24.X1 = 493
        Me.LineShape24.X2 = 493
        Me.LineShape24.Y1 = 352
        Me.LineShape24.Y2 = 408
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 356)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "就業"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(97, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "出勤"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(144, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "有給"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(188, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "特別"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(238, 356)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "欠勤"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(286, 356)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "遅刻"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(353, 356)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "出勤"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(402, 356)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "残業"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(452, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "深夜"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(506, 356)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "休日"
        '
        'RectangleShape16
        '
        Me.RectangleShape16.Location = New System.Drawing.Point(822, 351)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(119, 57)
        '
        'LineShape25
        '
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 823
        Me.LineShape25.X2 = 941
        Me.LineShape25.Y1 = 372
        Me.LineShape25.Y2 = 372
        '
        '賞与明細書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 431)
        Me.Controls.Add(Me.当月支給額)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.休日出勤時間)
        Me.Controls.Add(Me.深夜残業時間)
        Me.Controls.Add(Me.残業時間)
        Me.Controls.Add(Me.出勤時間)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.就業日数)
        Me.Controls.Add(Me.出勤日数)
        Me.Controls.Add(Me.有給休暇日数)
        Me.Controls.Add(Me.特別日数)
        Me.Controls.Add(Me.欠勤日数)
        Me.Controls.Add(Me.遅刻日数)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.差引支給額)
        Me.Controls.Add(Me.年末調整不足額)
        Me.Controls.Add(Me.介護保険料)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.税還付)
        Me.Controls.Add(Me.社会保険料調整額)
        Me.Controls.Add(Me.積立金)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.総控除額)
        Me.Controls.Add(Me.住民税)
        Me.Controls.Add(Me.社会保険料合計)
        Me.Controls.Add(Me.健康保険料)
        Me.Controls.Add(Me.雇用保険料)
        Me.Controls.Add(Me.課税対象額)
        Me.Controls.Add(Me.所得税)
        Me.Controls.Add(Me.厚生年金保険料)
        Me.Controls.Add(Me.総支給額)
        Me.Controls.Add(Me.非課税分賃金額の合計)
        Me.Controls.Add(Me.ddd)
        Me.Controls.Add(Me.非課税分交通費)
        Me.Controls.Add(Me.eee)
        Me.Controls.Add(Me.その他の非課税分)
        Me.Controls.Add(Me.fff)
        Me.Controls.Add(Me.課税分交通費)
        Me.Controls.Add(Me.ccc)
        Me.Controls.Add(Me.bbb)
        Me.Controls.Add(Me.業務手当)
        Me.Controls.Add(Me.aaa)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.賞与)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.氏名)
        Me.Controls.Add(Me.WoID)
        Me.Controls.Add(Me.所属コード)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.支給年月)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "賞与明細書"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "賞与明細書"
        CType(Me.賞与BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_賞与BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
