<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(賞与の設定A))
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmd削除 = New System.Windows.Forms.Button
        Me.cmd登録 = New System.Windows.Forms.Button
        Me.cmd再計算 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.給与賞与シミュレーションABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet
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
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.等級 = New System.Windows.Forms.TextBox
        Me.cmd閉じる = New System.Windows.Forms.Button
        Me.cmdヘルプ = New System.Windows.Forms.Button
        Me.cmd帳票作成 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.賞与の基本給比例率 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.賞与の実績給比率 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.cbo支給年月 = New System.Windows.Forms.ComboBox
        Me.実施年月BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtWoID = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.社員氏名 = New System.Windows.Forms.TextBox
        Me.年齢 = New System.Windows.Forms.TextBox
        Me.年齢給 = New System.Windows.Forms.TextBox
        Me.能力給 = New System.Windows.Forms.TextBox
        Me.基本給比例賞与額 = New System.Windows.Forms.TextBox
        Me.勤務態度査定 = New System.Windows.Forms.TextBox
        Me.基本給 = New System.Windows.Forms.TextBox
        Me.自己啓発査定 = New System.Windows.Forms.TextBox
        Me.顧客対応査定 = New System.Windows.Forms.TextBox
        Me.査定ポイント計 = New System.Windows.Forms.TextBox
        Me.報連相査定 = New System.Windows.Forms.TextBox
        Me.事務処理査定 = New System.Windows.Forms.TextBox
        Me.実績給比例賞与額 = New System.Windows.Forms.TextBox
        Me.賞与総額 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.賞与予算額 = New System.Windows.Forms.TextBox
        Me.実績給比例賞与額合計 = New System.Windows.Forms.TextBox
        Me.事務処理 = New System.Windows.Forms.TextBox
        Me.報連相 = New System.Windows.Forms.TextBox
        Me.実績ポイント計 = New System.Windows.Forms.TextBox
        Me.顧客対応 = New System.Windows.Forms.TextBox
        Me.自己啓発 = New System.Windows.Forms.TextBox
        Me.基本給総合計 = New System.Windows.Forms.TextBox
        Me.勤務態度 = New System.Windows.Forms.TextBox
        Me.基本給比例賞与額合計 = New System.Windows.Forms.TextBox
        Me.能力給合計 = New System.Windows.Forms.TextBox
        Me.平均等級 = New System.Windows.Forms.TextBox
        Me.年齢給合計 = New System.Windows.Forms.TextBox
        Me.平均年齢 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.社員合計 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape42 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape41 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape40 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape39 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape38 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.給与賞与シミュレーションATableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与賞与シミュレーションATableAdapter
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
        Me.実施年月TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.実施年月TableAdapter
        Me.賞与TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.賞与TableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.給与賞与シミュレーションABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.実施年月BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(20, 104)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(970, 55)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(20, 68)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(970, 36)
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 115
        Me.LineShape1.X2 = 115
        Me.LineShape1.Y1 = 69
        Me.LineShape1.Y2 = 159
        '
        'LineShape2
        '
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 161
        Me.LineShape2.X2 = 161
        Me.LineShape2.Y1 = 68
        Me.LineShape2.Y2 = 158
        '
        'LineShape3
        '
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape1"
        Me.LineShape3.X1 = 220
        Me.LineShape3.X2 = 220
        Me.LineShape3.Y1 = 68
        Me.LineShape3.Y2 = 158
        '
        'LineShape4
        '
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape1"
        Me.LineShape4.X1 = 274
        Me.LineShape4.X2 = 274
        Me.LineShape4.Y1 = 68
        Me.LineShape4.Y2 = 158
        '
        'LineShape5
        '
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape1"
        Me.LineShape5.X1 = 334
        Me.LineShape5.X2 = 334
        Me.LineShape5.Y1 = 69
        Me.LineShape5.Y2 = 159
        '
        'LineShape6
        '
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 398
        Me.LineShape6.X2 = 398
        Me.LineShape6.Y1 = 69
        Me.LineShape6.Y2 = 159
        '
        'LineShape7
        '
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape1"
        Me.LineShape7.X1 = 483
        Me.LineShape7.X2 = 483
        Me.LineShape7.Y1 = 68
        Me.LineShape7.Y2 = 158
        '
        'LineShape8
        '
        Me.LineShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape8.Name = "LineShape1"
        Me.LineShape8.X1 = 533
        Me.LineShape8.X2 = 533
        Me.LineShape8.Y1 = 68
        Me.LineShape8.Y2 = 158
        '
        'LineShape9
        '
        Me.LineShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape9.Name = "LineShape1"
        Me.LineShape9.X1 = 581
        Me.LineShape9.X2 = 581
        Me.LineShape9.Y1 = 68
        Me.LineShape9.Y2 = 158
        '
        'LineShape10
        '
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape1"
        Me.LineShape10.X1 = 635
        Me.LineShape10.X2 = 635
        Me.LineShape10.Y1 = 69
        Me.LineShape10.Y2 = 159
        '
        'LineShape11
        '
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineShape1"
        Me.LineShape11.X1 = 691
        Me.LineShape11.X2 = 691
        Me.LineShape11.Y1 = 68
        Me.LineShape11.Y2 = 158
        '
        'LineShape12
        '
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape1"
        Me.LineShape12.X1 = 739
        Me.LineShape12.X2 = 739
        Me.LineShape12.Y1 = 68
        Me.LineShape12.Y2 = 158
        '
        'LineShape13
        '
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "LineShape1"
        Me.LineShape13.X1 = 810
        Me.LineShape13.X2 = 810
        Me.LineShape13.Y1 = 69
        Me.LineShape13.Y2 = 159
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape1"
        Me.LineShape14.X1 = 896
        Me.LineShape14.X2 = 896
        Me.LineShape14.Y1 = 68
        Me.LineShape14.Y2 = 158
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(18, 279)
        Me.RectangleShape3.Name = "RectangleShape1"
        Me.RectangleShape3.Size = New System.Drawing.Size(970, 44)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(18, 243)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(970, 36)
        '
        'LineShape15
        '
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape1"
        Me.LineShape15.X1 = 113
        Me.LineShape15.X2 = 113
        Me.LineShape15.Y1 = 244
        Me.LineShape15.Y2 = 324
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape1"
        Me.LineShape16.X1 = 159
        Me.LineShape16.X2 = 159
        Me.LineShape16.Y1 = 243
        Me.LineShape16.Y2 = 324
        '
        'LineShape17
        '
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineShape1"
        Me.LineShape17.X1 = 218
        Me.LineShape17.X2 = 218
        Me.LineShape17.Y1 = 243
        Me.LineShape17.Y2 = 324
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape1"
        Me.LineShape18.X1 = 272
        Me.LineShape18.X2 = 272
        Me.LineShape18.Y1 = 243
        Me.LineShape18.Y2 = 324
        '
        'LineShape19
        '
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineShape1"
        Me.LineShape19.X1 = 332
        Me.LineShape19.X2 = 332
        Me.LineShape19.Y1 = 244
        Me.LineShape19.Y2 = 324
        '
        'LineShape20
        '
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineShape1"
        Me.LineShape20.X1 = 396
        Me.LineShape20.X2 = 396
        Me.LineShape20.Y1 = 244
        Me.LineShape20.Y2 = 324
        '
        'LineShape21
        '
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape1"
        Me.LineShape21.X1 = 481
        Me.LineShape21.X2 = 481
        Me.LineShape21.Y1 = 243
        Me.LineShape21.Y2 = 324
        '
        'LineShape22
        '
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape1"
        Me.LineShape22.X1 = 531
        Me.LineShape22.X2 = 531
        Me.LineShape22.Y1 = 243
        Me.LineShape22.Y2 = 324
        '
        'LineShape23
        '
        Me.LineShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape23.Name = "LineShape1"
        Me.LineShape23.X1 = 579
        Me.LineShape23.X2 = 579
        Me.LineShape23.Y1 = 243
        Me.LineShape23.Y2 = 324
        '
        'LineShape24
        '
        Me.LineShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape24.Name = "LineShape1"
        Me.LineShape24.X1 = 633
        Me.LineShape24.X2 = 633
        Me.LineShape24.Y1 = 244
        Me.LineShape24.Y2 = 324
        '
        'LineShape25
        '
        Me.LineShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape25.Name = "LineShape1"
        Me.LineShape25.X1 = 689
        Me.LineShape25.X2 = 689
        Me.LineShape25.Y1 = 243
        Me.LineShape25.Y2 = 324
        '
        'LineShape26
        '
        Me.LineShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape26.Name = "LineShape1"
        Me.LineShape26.X1 = 737
        Me.LineShape26.X2 = 737
        Me.LineShape26.Y1 = 243
        Me.LineShape26.Y2 = 324
        '
        'LineShape27
        '
        Me.LineShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape27.Name = "LineShape1"
        Me.LineShape27.X1 = 808
        Me.LineShape27.X2 = 808
        Me.LineShape27.Y1 = 244
        Me.LineShape27.Y2 = 324
        '
        'LineShape28
        '
        Me.LineShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape28.Name = "LineShape1"
        Me.LineShape28.X1 = 894
        Me.LineShape28.X2 = 894
        Me.LineShape28.Y1 = 243
        Me.LineShape28.Y2 = 324
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Red
        Me.RectangleShape5.Location = New System.Drawing.Point(482, 280)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(255, 43)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Red
        Me.RectangleShape6.Location = New System.Drawing.Point(399, 159)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(84, 45)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmd削除)
        Me.Panel1.Controls.Add(Me.cmd登録)
        Me.Panel1.Controls.Add(Me.cmd再計算)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel1.Controls.Add(Me.cmdLast)
        Me.Panel1.Controls.Add(Me.cmdNext)
        Me.Panel1.Controls.Add(Me.cmdPrevious)
        Me.Panel1.Controls.Add(Me.cmdFirst)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.等級)
        Me.Panel1.Controls.Add(Me.cmd閉じる)
        Me.Panel1.Controls.Add(Me.cmdヘルプ)
        Me.Panel1.Controls.Add(Me.cmd帳票作成)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.賞与の基本給比例率)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.賞与の実績給比率)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.cbo支給年月)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.txtWoID)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.社員氏名)
        Me.Panel1.Controls.Add(Me.年齢)
        Me.Panel1.Controls.Add(Me.年齢給)
        Me.Panel1.Controls.Add(Me.能力給)
        Me.Panel1.Controls.Add(Me.基本給比例賞与額)
        Me.Panel1.Controls.Add(Me.勤務態度査定)
        Me.Panel1.Controls.Add(Me.基本給)
        Me.Panel1.Controls.Add(Me.自己啓発査定)
        Me.Panel1.Controls.Add(Me.顧客対応査定)
        Me.Panel1.Controls.Add(Me.査定ポイント計)
        Me.Panel1.Controls.Add(Me.報連相査定)
        Me.Panel1.Controls.Add(Me.事務処理査定)
        Me.Panel1.Controls.Add(Me.実績給比例賞与額)
        Me.Panel1.Controls.Add(Me.賞与総額)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.賞与予算額)
        Me.Panel1.Controls.Add(Me.実績給比例賞与額合計)
        Me.Panel1.Controls.Add(Me.事務処理)
        Me.Panel1.Controls.Add(Me.報連相)
        Me.Panel1.Controls.Add(Me.実績ポイント計)
        Me.Panel1.Controls.Add(Me.顧客対応)
        Me.Panel1.Controls.Add(Me.自己啓発)
        Me.Panel1.Controls.Add(Me.基本給総合計)
        Me.Panel1.Controls.Add(Me.勤務態度)
        Me.Panel1.Controls.Add(Me.基本給比例賞与額合計)
        Me.Panel1.Controls.Add(Me.能力給合計)
        Me.Panel1.Controls.Add(Me.平均等級)
        Me.Panel1.Controls.Add(Me.年齢給合計)
        Me.Panel1.Controls.Add(Me.平均年齢)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.社員合計)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(12, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1006, 565)
        Me.Panel1.TabIndex = 1
        '
        'cmd削除
        '
        Me.cmd削除.Location = New System.Drawing.Point(769, 18)
        Me.cmd削除.Name = "cmd削除"
        Me.cmd削除.Size = New System.Drawing.Size(60, 30)
        Me.cmd削除.TabIndex = 91
        Me.cmd削除.Text = "削除"
        Me.cmd削除.UseVisualStyleBackColor = True
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(651, 18)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(60, 30)
        Me.cmd登録.TabIndex = 91
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmd再計算
        '
        Me.cmd再計算.Location = New System.Drawing.Point(710, 18)
        Me.cmd再計算.Name = "cmd再計算"
        Me.cmd再計算.Size = New System.Drawing.Size(60, 30)
        Me.cmd再計算.TabIndex = 91
        Me.cmd再計算.Text = "再計算"
        Me.cmd再計算.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Location = New System.Drawing.Point(246, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(395, 41)
        Me.Panel2.TabIndex = 98
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(8, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(377, 24)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "赤枠内を「賞与予算額」「実績給の査定能力」「賞与の基本給比例率」の順に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入力し、最後に「賞与の基本給比例率」で「" & _
            "Enter」キーを押して下さい。"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Info
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(913, 387)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 12)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "賞与総額"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Info
        Me.Label45.Location = New System.Drawing.Point(821, 382)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 24)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "実績給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   賞与額"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Info
        Me.Label46.Location = New System.Drawing.Point(745, 382)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 24)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "　 実績" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポイント計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Info
        Me.Label47.Location = New System.Drawing.Point(698, 382)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 24)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "事務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Info
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(649, 378)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 33)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "報告・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連絡・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相談"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Info
        Me.Label49.Location = New System.Drawing.Point(593, 382)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 24)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "顧客" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対応" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.Info
        Me.Label50.Location = New System.Drawing.Point(282, 387)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 12)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "能力給"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Info
        Me.Label51.Location = New System.Drawing.Point(495, 382)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 24)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "勤務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Info
        Me.Label52.Location = New System.Drawing.Point(408, 382)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 24)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "基本給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 賞与額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Info
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(345, 387)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(41, 12)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "基本給"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.Info
        Me.Label54.Location = New System.Drawing.Point(542, 382)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 24)
        Me.Label54.TabIndex = 22
        Me.Label54.Text = "自己" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "啓発" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.Info
        Me.Label55.Location = New System.Drawing.Point(233, 387)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 12)
        Me.Label55.TabIndex = 17
        Me.Label55.Text = "等級" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Info
        Me.Label56.Location = New System.Drawing.Point(169, 387)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 12)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "年齢給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.Info
        Me.Label57.Location = New System.Drawing.Point(123, 387)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 12)
        Me.Label57.TabIndex = 19
        Me.Label57.Text = "年齢" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.Info
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(41, 387)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 12)
        Me.Label58.TabIndex = 38
        Me.Label58.Text = "社員氏名"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.給与賞与シミュレーションABindingSource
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(1006, 25)
        Me.BindingNavigator1.TabIndex = 97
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
        '給与賞与シミュレーションABindingSource
        '
        Me.給与賞与シミュレーションABindingSource.DataMember = "給与賞与シミュレーションA"
        Me.給与賞与シミュレーションABindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'cmdLast
        '
        Me.cmdLast.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdLast.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdLast.Location = New System.Drawing.Point(956, 202)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(28, 28)
        Me.cmdLast.TabIndex = 96
        Me.cmdLast.Text = ">>"
        Me.cmdLast.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdNext.Location = New System.Drawing.Point(930, 202)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(28, 28)
        Me.cmdNext.TabIndex = 94
        Me.cmdNext.Text = ">"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPrevious.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPrevious.Location = New System.Drawing.Point(904, 202)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(28, 28)
        Me.cmdPrevious.TabIndex = 92
        Me.cmdPrevious.Text = "<"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdFirst
        '
        Me.cmdFirst.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFirst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdFirst.Location = New System.Drawing.Point(878, 202)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(28, 28)
        Me.cmdFirst.TabIndex = 93
        Me.cmdFirst.Text = "<<"
        Me.cmdFirst.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(649, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 33)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "報告・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連絡・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相談"
        '
        '等級
        '
        Me.等級.BackColor = System.Drawing.SystemColors.Control
        Me.等級.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.等級.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "等級", True))
        Me.等級.Location = New System.Drawing.Point(227, 293)
        Me.等級.Name = "等級"
        Me.等級.Size = New System.Drawing.Size(42, 12)
        Me.等級.TabIndex = 62
        Me.等級.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(939, 18)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(50, 30)
        Me.cmd閉じる.TabIndex = 91
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(890, 18)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(50, 30)
        Me.cmdヘルプ.TabIndex = 91
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(828, 18)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(63, 30)
        Me.cmd帳票作成.TabIndex = 91
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(559, 333)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(113, 12)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "（ 0～50等級で査定 ）"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(210, 333)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 12)
        Me.Label42.TabIndex = 75
        Me.Label42.Text = "（ 1～100等級 ）"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(98, 333)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 12)
        Me.Label41.TabIndex = 76
        Me.Label41.Text = "（ 18歳以上 ）"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Location = New System.Drawing.Point(18, 412)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(990, 83)
        Me.DataGridView1.TabIndex = 87
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(144, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(98, 15)
        Me.Label40.TabIndex = 74
        Me.Label40.Text = "（　％　指定　）"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(489, 174)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 72
        Me.Label39.Text = "）"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(271, 174)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(117, 12)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "（賞与の基本給比例率"
        '
        '賞与の基本給比例率
        '
        Me.賞与の基本給比例率.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "賞与の基本給比例率", True))
        Me.賞与の基本給比例率.Location = New System.Drawing.Point(405, 171)
        Me.賞与の基本給比例率.Name = "賞与の基本給比例率"
        Me.賞与の基本給比例率.Size = New System.Drawing.Size(74, 19)
        Me.賞与の基本給比例率.TabIndex = 83
        Me.賞与の基本給比例率.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(904, 174)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "）"
        '
        '賞与の実績給比率
        '
        Me.賞与の実績給比率.Location = New System.Drawing.Point(811, 171)
        Me.賞与の実績給比率.Name = "賞与の実績給比率"
        Me.賞与の実績給比率.Size = New System.Drawing.Size(87, 19)
        Me.賞与の実績給比率.TabIndex = 85
        Me.賞与の実績給比率.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(693, 174)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(117, 12)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "（賞与の実績給比例率"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(483, 224)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(259, 12)
        Me.Label35.TabIndex = 78
        Me.Label35.Text = "←　　　 　　　　　実績給の査定能力　　 　　　　　　→"
        '
        'cbo支給年月
        '
        Me.cbo支給年月.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.給与賞与シミュレーションABindingSource, "支給年月", True))
        Me.cbo支給年月.DataSource = Me.実施年月BindingSource
        Me.cbo支給年月.DisplayMember = "実施年月"
        Me.cbo支給年月.FormattingEnabled = True
        Me.cbo支給年月.Location = New System.Drawing.Point(275, 216)
        Me.cbo支給年月.Name = "cbo支給年月"
        Me.cbo支給年月.Size = New System.Drawing.Size(70, 20)
        Me.cbo支給年月.TabIndex = 86
        Me.cbo支給年月.ValueMember = "実施年月"
        '
        '実施年月BindingSource
        '
        Me.実施年月BindingSource.DataMember = "実施年月"
        Me.実施年月BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(210, 218)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 12)
        Me.Label34.TabIndex = 81
        Me.Label34.Text = "支給年月："
        '
        'txtWoID
        '
        Me.txtWoID.Location = New System.Drawing.Point(139, 214)
        Me.txtWoID.Name = "txtWoID"
        Me.txtWoID.Size = New System.Drawing.Size(38, 19)
        Me.txtWoID.TabIndex = 84
        Me.txtWoID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(77, 218)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 12)
        Me.Label33.TabIndex = 82
        Me.Label33.Text = "整理番号："
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(17, 187)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(167, 19)
        Me.Label32.TabIndex = 71
        Me.Label32.Text = "【　データ入力欄　】"
        '
        '社員氏名
        '
        Me.社員氏名.BackColor = System.Drawing.SystemColors.Control
        Me.社員氏名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.社員氏名.Location = New System.Drawing.Point(33, 293)
        Me.社員氏名.Name = "社員氏名"
        Me.社員氏名.Size = New System.Drawing.Size(76, 12)
        Me.社員氏名.TabIndex = 69
        '
        '年齢
        '
        Me.年齢.BackColor = System.Drawing.SystemColors.Control
        Me.年齢.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.年齢.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "年齢", True))
        Me.年齢.Location = New System.Drawing.Point(120, 293)
        Me.年齢.Name = "年齢"
        Me.年齢.Size = New System.Drawing.Size(38, 12)
        Me.年齢.TabIndex = 68
        Me.年齢.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '年齢給
        '
        Me.年齢給.BackColor = System.Drawing.SystemColors.Control
        Me.年齢給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.年齢給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "年齢給", True))
        Me.年齢給.Location = New System.Drawing.Point(166, 294)
        Me.年齢給.Name = "年齢給"
        Me.年齢給.Size = New System.Drawing.Size(52, 12)
        Me.年齢給.TabIndex = 67
        Me.年齢給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '能力給
        '
        Me.能力給.BackColor = System.Drawing.SystemColors.Control
        Me.能力給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.能力給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "能力給", True))
        Me.能力給.Location = New System.Drawing.Point(280, 293)
        Me.能力給.Name = "能力給"
        Me.能力給.Size = New System.Drawing.Size(52, 12)
        Me.能力給.TabIndex = 57
        Me.能力給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '基本給比例賞与額
        '
        Me.基本給比例賞与額.BackColor = System.Drawing.SystemColors.Control
        Me.基本給比例賞与額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.基本給比例賞与額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "基本給比例賞与額", True))
        Me.基本給比例賞与額.Location = New System.Drawing.Point(405, 294)
        Me.基本給比例賞与額.Name = "基本給比例賞与額"
        Me.基本給比例賞与額.Size = New System.Drawing.Size(74, 12)
        Me.基本給比例賞与額.TabIndex = 56
        Me.基本給比例賞与額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '勤務態度査定
        '
        Me.勤務態度査定.BackColor = System.Drawing.SystemColors.Control
        Me.勤務態度査定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.勤務態度査定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "勤務態度査定", True))
        Me.勤務態度査定.Location = New System.Drawing.Point(484, 295)
        Me.勤務態度査定.Name = "勤務態度査定"
        Me.勤務態度査定.Size = New System.Drawing.Size(41, 12)
        Me.勤務態度査定.TabIndex = 65
        Me.勤務態度査定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '基本給
        '
        Me.基本給.BackColor = System.Drawing.SystemColors.Control
        Me.基本給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.基本給.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "基本給", True))
        Me.基本給.Location = New System.Drawing.Point(340, 294)
        Me.基本給.Name = "基本給"
        Me.基本給.Size = New System.Drawing.Size(54, 12)
        Me.基本給.TabIndex = 58
        Me.基本給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '自己啓発査定
        '
        Me.自己啓発査定.BackColor = System.Drawing.SystemColors.Control
        Me.自己啓発査定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.自己啓発査定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "自己啓発査定", True))
        Me.自己啓発査定.Location = New System.Drawing.Point(533, 295)
        Me.自己啓発査定.Name = "自己啓発査定"
        Me.自己啓発査定.Size = New System.Drawing.Size(40, 12)
        Me.自己啓発査定.TabIndex = 61
        Me.自己啓発査定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '顧客対応査定
        '
        Me.顧客対応査定.BackColor = System.Drawing.SystemColors.Control
        Me.顧客対応査定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.顧客対応査定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "顧客対応査定", True))
        Me.顧客対応査定.Location = New System.Drawing.Point(581, 294)
        Me.顧客対応査定.Name = "顧客対応査定"
        Me.顧客対応査定.Size = New System.Drawing.Size(46, 12)
        Me.顧客対応査定.TabIndex = 60
        Me.顧客対応査定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '査定ポイント計
        '
        Me.査定ポイント計.BackColor = System.Drawing.SystemColors.Control
        Me.査定ポイント計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.査定ポイント計.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "査定ポイント計", True))
        Me.査定ポイント計.Location = New System.Drawing.Point(750, 294)
        Me.査定ポイント計.Name = "査定ポイント計"
        Me.査定ポイント計.Size = New System.Drawing.Size(51, 12)
        Me.査定ポイント計.TabIndex = 64
        Me.査定ポイント計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '報連相査定
        '
        Me.報連相査定.BackColor = System.Drawing.SystemColors.Control
        Me.報連相査定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.報連相査定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "報連相査定", True))
        Me.報連相査定.Location = New System.Drawing.Point(639, 293)
        Me.報連相査定.Name = "報連相査定"
        Me.報連相査定.Size = New System.Drawing.Size(43, 12)
        Me.報連相査定.TabIndex = 63
        Me.報連相査定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '事務処理査定
        '
        Me.事務処理査定.BackColor = System.Drawing.SystemColors.Control
        Me.事務処理査定.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.事務処理査定.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "事務処理査定", True))
        Me.事務処理査定.Location = New System.Drawing.Point(691, 293)
        Me.事務処理査定.Name = "事務処理査定"
        Me.事務処理査定.Size = New System.Drawing.Size(38, 12)
        Me.事務処理査定.TabIndex = 66
        Me.事務処理査定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実績給比例賞与額
        '
        Me.実績給比例賞与額.BackColor = System.Drawing.SystemColors.Control
        Me.実績給比例賞与額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.実績給比例賞与額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "実績給比例賞与額", True))
        Me.実績給比例賞与額.Location = New System.Drawing.Point(819, 293)
        Me.実績給比例賞与額.Name = "実績給比例賞与額"
        Me.実績給比例賞与額.Size = New System.Drawing.Size(71, 12)
        Me.実績給比例賞与額.TabIndex = 55
        Me.実績給比例賞与額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '賞与総額
        '
        Me.賞与総額.BackColor = System.Drawing.SystemColors.Control
        Me.賞与総額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.賞与総額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "賞与総額", True))
        Me.賞与総額.Location = New System.Drawing.Point(906, 293)
        Me.賞与総額.Name = "賞与総額"
        Me.賞与総額.Size = New System.Drawing.Size(77, 12)
        Me.賞与総額.TabIndex = 59
        Me.賞与総額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(43, 254)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "社員氏名"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(125, 254)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "年齢" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(171, 254)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "年齢給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(235, 254)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "等級" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(544, 249)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 24)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "自己" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "啓発" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(347, 254)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "基本給"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(410, 249)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 24)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "基本給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 賞与額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(497, 249)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 24)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "勤務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(284, 254)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 12)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "能力給"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(595, 249)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 24)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "顧客" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対応" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(651, 245)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 33)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "報告・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連絡・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相談"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(700, 249)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 24)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "事務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(747, 249)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 24)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "　 実績" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポイント計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(823, 249)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 24)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "実績給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   賞与額"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(912, 254)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 12)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "賞与総額"
        '
        '賞与予算額
        '
        Me.賞与予算額.BackColor = System.Drawing.SystemColors.Control
        Me.賞与予算額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.賞与予算額.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "賞与予算額", True))
        Me.賞与予算額.Location = New System.Drawing.Point(906, 123)
        Me.賞与予算額.Name = "賞与予算額"
        Me.賞与予算額.Size = New System.Drawing.Size(77, 12)
        Me.賞与予算額.TabIndex = 44
        Me.賞与予算額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実績給比例賞与額合計
        '
        Me.実績給比例賞与額合計.BackColor = System.Drawing.SystemColors.Control
        Me.実績給比例賞与額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.実績給比例賞与額合計.Location = New System.Drawing.Point(818, 123)
        Me.実績給比例賞与額合計.Name = "実績給比例賞与額合計"
        Me.実績給比例賞与額合計.Size = New System.Drawing.Size(71, 12)
        Me.実績給比例賞与額合計.TabIndex = 45
        Me.実績給比例賞与額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '事務処理
        '
        Me.事務処理.BackColor = System.Drawing.SystemColors.Control
        Me.事務処理.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.事務処理.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "事務処理", True))
        Me.事務処理.Location = New System.Drawing.Point(693, 123)
        Me.事務処理.Name = "事務処理"
        Me.事務処理.Size = New System.Drawing.Size(38, 12)
        Me.事務処理.TabIndex = 46
        Me.事務処理.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '報連相
        '
        Me.報連相.BackColor = System.Drawing.SystemColors.Control
        Me.報連相.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.報連相.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "報連相", True))
        Me.報連相.Location = New System.Drawing.Point(640, 123)
        Me.報連相.Name = "報連相"
        Me.報連相.Size = New System.Drawing.Size(43, 12)
        Me.報連相.TabIndex = 43
        Me.報連相.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '実績ポイント計
        '
        Me.実績ポイント計.BackColor = System.Drawing.SystemColors.Control
        Me.実績ポイント計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.実績ポイント計.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "実績ポイント計", True))
        Me.実績ポイント計.Location = New System.Drawing.Point(750, 124)
        Me.実績ポイント計.Name = "実績ポイント計"
        Me.実績ポイント計.Size = New System.Drawing.Size(51, 12)
        Me.実績ポイント計.TabIndex = 41
        Me.実績ポイント計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '顧客対応
        '
        Me.顧客対応.BackColor = System.Drawing.SystemColors.Control
        Me.顧客対応.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.顧客対応.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "顧客対応", True))
        Me.顧客対応.Location = New System.Drawing.Point(583, 124)
        Me.顧客対応.Name = "顧客対応"
        Me.顧客対応.Size = New System.Drawing.Size(46, 12)
        Me.顧客対応.TabIndex = 42
        Me.顧客対応.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '自己啓発
        '
        Me.自己啓発.BackColor = System.Drawing.SystemColors.Control
        Me.自己啓発.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.自己啓発.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "自己啓発", True))
        Me.自己啓発.Location = New System.Drawing.Point(535, 125)
        Me.自己啓発.Name = "自己啓発"
        Me.自己啓発.Size = New System.Drawing.Size(40, 12)
        Me.自己啓発.TabIndex = 40
        Me.自己啓発.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '基本給総合計
        '
        Me.基本給総合計.BackColor = System.Drawing.SystemColors.Control
        Me.基本給総合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.基本給総合計.Location = New System.Drawing.Point(340, 124)
        Me.基本給総合計.Name = "基本給総合計"
        Me.基本給総合計.Size = New System.Drawing.Size(54, 12)
        Me.基本給総合計.TabIndex = 47
        Me.基本給総合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '勤務態度
        '
        Me.勤務態度.BackColor = System.Drawing.SystemColors.Control
        Me.勤務態度.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.勤務態度.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与賞与シミュレーションABindingSource, "勤務態度", True))
        Me.勤務態度.Location = New System.Drawing.Point(485, 125)
        Me.勤務態度.Name = "勤務態度"
        Me.勤務態度.Size = New System.Drawing.Size(41, 12)
        Me.勤務態度.TabIndex = 52
        Me.勤務態度.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '基本給比例賞与額合計
        '
        Me.基本給比例賞与額合計.BackColor = System.Drawing.SystemColors.Control
        Me.基本給比例賞与額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.基本給比例賞与額合計.Location = New System.Drawing.Point(405, 124)
        Me.基本給比例賞与額合計.Name = "基本給比例賞与額合計"
        Me.基本給比例賞与額合計.Size = New System.Drawing.Size(74, 12)
        Me.基本給比例賞与額合計.TabIndex = 53
        Me.基本給比例賞与額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '能力給合計
        '
        Me.能力給合計.BackColor = System.Drawing.SystemColors.Control
        Me.能力給合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.能力給合計.Location = New System.Drawing.Point(280, 123)
        Me.能力給合計.Name = "能力給合計"
        Me.能力給合計.Size = New System.Drawing.Size(52, 12)
        Me.能力給合計.TabIndex = 54
        Me.能力給合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '平均等級
        '
        Me.平均等級.BackColor = System.Drawing.SystemColors.Control
        Me.平均等級.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.平均等級.Location = New System.Drawing.Point(227, 123)
        Me.平均等級.Name = "平均等級"
        Me.平均等級.Size = New System.Drawing.Size(42, 12)
        Me.平均等級.TabIndex = 51
        Me.平均等級.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '年齢給合計
        '
        Me.年齢給合計.BackColor = System.Drawing.SystemColors.Control
        Me.年齢給合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.年齢給合計.Location = New System.Drawing.Point(166, 124)
        Me.年齢給合計.Name = "年齢給合計"
        Me.年齢給合計.Size = New System.Drawing.Size(52, 12)
        Me.年齢給合計.TabIndex = 48
        Me.年齢給合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '平均年齢
        '
        Me.平均年齢.BackColor = System.Drawing.SystemColors.Control
        Me.平均年齢.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.平均年齢.Location = New System.Drawing.Point(120, 123)
        Me.平均年齢.Name = "平均年齢"
        Me.平均年齢.Size = New System.Drawing.Size(38, 12)
        Me.平均年齢.TabIndex = 49
        Me.平均年齢.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(92, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "名"
        '
        '社員合計
        '
        Me.社員合計.BackColor = System.Drawing.SystemColors.Control
        Me.社員合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.社員合計.Location = New System.Drawing.Point(33, 123)
        Me.社員合計.Name = "社員合計"
        Me.社員合計.Size = New System.Drawing.Size(54, 12)
        Me.社員合計.TabIndex = 50
        Me.社員合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(910, 79)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 12)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "賞与予算額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(823, 74)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 24)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "実績給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "賞与額合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(747, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 24)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "　 実績" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ポイント計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(704, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 24)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "事務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(595, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 24)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "顧客" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対応" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(284, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 24)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "能力給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(497, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 24)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "勤務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(410, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 24)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "基本給比例" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "賞与額合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(347, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "基本給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "総合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(544, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 24)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "自己" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "啓発" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(235, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 24)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "平均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等級" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(174, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 24)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "年齢給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "社員合計"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(125, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 24)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "平均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年齢" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape42, Me.LineShape41, Me.LineShape40, Me.LineShape39, Me.LineShape38, Me.LineShape37, Me.LineShape36, Me.LineShape35, Me.LineShape34, Me.LineShape33, Me.LineShape32, Me.LineShape31, Me.LineShape30, Me.LineShape29, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape2, Me.RectangleShape1, Me.RectangleShape5, Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1006, 565)
        Me.ShapeContainer2.TabIndex = 88
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape42
        '
        Me.LineShape42.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape42.Name = "LineShape1"
        Me.LineShape42.X1 = 894
        Me.LineShape42.X2 = 894
        Me.LineShape42.Y1 = 376
        Me.LineShape42.Y2 = 412
        '
        'LineShape41
        '
        Me.LineShape41.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape41.Name = "LineShape1"
        Me.LineShape41.X1 = 808
        Me.LineShape41.X2 = 808
        Me.LineShape41.Y1 = 376
        Me.LineShape41.Y2 = 412
        '
        'LineShape40
        '
        Me.LineShape40.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape40.Name = "LineShape1"
        Me.LineShape40.X1 = 737
        Me.LineShape40.X2 = 737
        Me.LineShape40.Y1 = 376
        Me.LineShape40.Y2 = 412
        '
        'LineShape39
        '
        Me.LineShape39.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape39.Name = "LineShape1"
        Me.LineShape39.X1 = 689
        Me.LineShape39.X2 = 689
        Me.LineShape39.Y1 = 376
        Me.LineShape39.Y2 = 412
        '
        'LineShape38
        '
        Me.LineShape38.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape38.Name = "LineShape1"
        Me.LineShape38.X1 = 633
        Me.LineShape38.X2 = 633
        Me.LineShape38.Y1 = 376
        Me.LineShape38.Y2 = 412
        '
        'LineShape37
        '
        Me.LineShape37.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape37.Name = "LineShape1"
        Me.LineShape37.X1 = 579
        Me.LineShape37.X2 = 579
        Me.LineShape37.Y1 = 376
        Me.LineShape37.Y2 = 412
        '
        'LineShape36
        '
        Me.LineShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape36.Name = "LineShape1"
        Me.LineShape36.X1 = 531
        Me.LineShape36.X2 = 531
        Me.LineShape36.Y1 = 376
        Me.LineShape36.Y2 = 412
        '
        'LineShape35
        '
        Me.LineShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape35.Name = "LineShape1"
        Me.LineShape35.X1 = 481
        Me.LineShape35.X2 = 481
        Me.LineShape35.Y1 = 376
        Me.LineShape35.Y2 = 412
        '
        'LineShape34
        '
        Me.LineShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape34.Name = "LineShape1"
        Me.LineShape34.X1 = 396
        Me.LineShape34.X2 = 396
        Me.LineShape34.Y1 = 376
        Me.LineShape34.Y2 = 412
        '
        'LineShape33
        '
        Me.LineShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape33.Name = "LineShape1"
        Me.LineShape33.X1 = 332
        Me.LineShape33.X2 = 332
        Me.LineShape33.Y1 = 376
        Me.LineShape33.Y2 = 412
        '
        'LineShape32
        '
        Me.LineShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape32.Name = "LineShape1"
        Me.LineShape32.X1 = 272
        Me.LineShape32.X2 = 272
        Me.LineShape32.Y1 = 376
        Me.LineShape32.Y2 = 412
        '
        'LineShape31
        '
        Me.LineShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape31.Name = "LineShape1"
        Me.LineShape31.X1 = 218
        Me.LineShape31.X2 = 218
        Me.LineShape31.Y1 = 376
        Me.LineShape31.Y2 = 412
        '
        'LineShape30
        '
        Me.LineShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape30.Name = "LineShape1"
        Me.LineShape30.X1 = 159
        Me.LineShape30.X2 = 159
        Me.LineShape30.Y1 = 377
        Me.LineShape30.Y2 = 413
        '
        'LineShape29
        '
        Me.LineShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape29.Name = "LineShape1"
        Me.LineShape29.X1 = 113
        Me.LineShape29.X2 = 113
        Me.LineShape29.Y1 = 376
        Me.LineShape29.Y2 = 412
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(18, 376)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(972, 36)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Red
        Me.RectangleShape7.Location = New System.Drawing.Point(896, 104)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(94, 55)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(830, 360)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 26)
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(840, 374)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(71, 12)
        Me.Label64.TabIndex = 90
        Me.Label64.Text = "賞与の設定A"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(249, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(395, 41)
        Me.Panel3.TabIndex = 98
        '
        '給与賞与シミュレーションATableAdapter
        '
        Me.給与賞与シミュレーションATableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.実施年月TableAdapter = Me.実施年月TableAdapter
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
        Me.TableAdapterManager.給与賞与シミュレーションATableAdapter = Me.給与賞与シミュレーションATableAdapter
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
        '実施年月TableAdapter
        '
        Me.実施年月TableAdapter.ClearBeforeFill = True
        '
        '賞与TableAdapter
        '
        Me.賞与TableAdapter.ClearBeforeFill = True
        '
        '賞与の設定A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 574)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "賞与の設定A"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "賞与の設定A"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.給与賞与シミュレーションABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.実施年月BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
