<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 年末調整関連
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.住宅借入金特別控除TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.住宅借入金特別控除TableAdapter()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.lbl適用年度 = New System.Windows.Forms.Label()
        Me.住宅借入金関連適用年度 = New System.Windows.Forms.TextBox()
        Me.lbl居住の用に供した日 = New System.Windows.Forms.Label()
        Me.居住の用に供した日1_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日1_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日2_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日2_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日3_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日3_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日4_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日4_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日5_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日5_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日6_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日6_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日7_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日7_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日8_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日8_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日9_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日9_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日10_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日10_2 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日11_1 = New System.Windows.Forms.TextBox()
        Me.居住の用に供した日11_2 = New System.Windows.Forms.TextBox()
        Me.lbl控除率 = New System.Windows.Forms.Label()
        Me.lbl控除限度額 = New System.Windows.Forms.Label()
        Me.控除率1 = New System.Windows.Forms.TextBox()
        Me.控除限度額1 = New System.Windows.Forms.TextBox()
        Me.控除率2 = New System.Windows.Forms.TextBox()
        Me.控除限度額2 = New System.Windows.Forms.TextBox()
        Me.控除率3 = New System.Windows.Forms.TextBox()
        Me.控除限度額3 = New System.Windows.Forms.TextBox()
        Me.控除率4 = New System.Windows.Forms.TextBox()
        Me.控除限度額4 = New System.Windows.Forms.TextBox()
        Me.控除率5 = New System.Windows.Forms.TextBox()
        Me.控除限度額5 = New System.Windows.Forms.TextBox()
        Me.控除率6 = New System.Windows.Forms.TextBox()
        Me.控除限度額6 = New System.Windows.Forms.TextBox()
        Me.控除率7 = New System.Windows.Forms.TextBox()
        Me.控除限度額7 = New System.Windows.Forms.TextBox()
        Me.控除率8 = New System.Windows.Forms.TextBox()
        Me.控除限度額8 = New System.Windows.Forms.TextBox()
        Me.控除率9 = New System.Windows.Forms.TextBox()
        Me.控除限度額9 = New System.Windows.Forms.TextBox()
        Me.控除率10 = New System.Windows.Forms.TextBox()
        Me.控除限度額10 = New System.Windows.Forms.TextBox()
        Me.控除率11 = New System.Windows.Forms.TextBox()
        Me.控除限度額11 = New System.Windows.Forms.TextBox()
        Me.控除率12 = New System.Windows.Forms.TextBox()
        Me.控除限度額12 = New System.Windows.Forms.TextBox()
        Me.控除率13 = New System.Windows.Forms.TextBox()
        Me.控除限度額13 = New System.Windows.Forms.TextBox()
        Me.控除率14 = New System.Windows.Forms.TextBox()
        Me.控除限度額14 = New System.Windows.Forms.TextBox()
        Me.控除率15 = New System.Windows.Forms.TextBox()
        Me.控除限度額15 = New System.Windows.Forms.TextBox()
        Me.控除率16 = New System.Windows.Forms.TextBox()
        Me.控除限度額16 = New System.Windows.Forms.TextBox()
        Me.控除率17 = New System.Windows.Forms.TextBox()
        Me.控除限度額17 = New System.Windows.Forms.TextBox()
        Me.控除率18 = New System.Windows.Forms.TextBox()
        Me.控除限度額18 = New System.Windows.Forms.TextBox()
        Me.控除率19 = New System.Windows.Forms.TextBox()
        Me.控除限度額19 = New System.Windows.Forms.TextBox()
        Me.控除率20 = New System.Windows.Forms.TextBox()
        Me.控除限度額20 = New System.Windows.Forms.TextBox()
        Me.控除率21 = New System.Windows.Forms.TextBox()
        Me.控除限度額21 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 24)
        Me.Label1.Text = "住宅借入金等特別控除の控除率と控除限度額を入力する。"
        '
        'cmd登録
        '
        Me.cmd登録.Location = New System.Drawing.Point(650, 12)
        Me.cmd登録.Name = "cmd登録"
        Me.cmd登録.Size = New System.Drawing.Size(59, 28)
        Me.cmd登録.TabIndex = 0
        Me.cmd登録.Text = "登録"
        Me.cmd登録.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(715, 12)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 1
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'lbl適用年度
        '
        Me.lbl適用年度.AutoSize = False
        Me.lbl適用年度.Location = New System.Drawing.Point(20, 50)
        Me.lbl適用年度.Name = "lbl適用年度"
        Me.lbl適用年度.Size = New System.Drawing.Size(80, 19)
        Me.lbl適用年度.Text = "適用年度"
        '
        '住宅借入金関連適用年度
        '
        Me.住宅借入金関連適用年度.Location = New System.Drawing.Point(105, 48)
        Me.住宅借入金関連適用年度.Name = "住宅借入金関連適用年度"
        Me.住宅借入金関連適用年度.Size = New System.Drawing.Size(80, 19)
        Me.住宅借入金関連適用年度.TabIndex = 2
        '
        'lbl居住の用に供した日
        '
        Me.lbl居住の用に供した日.AutoSize = False
        Me.lbl居住の用に供した日.Location = New System.Drawing.Point(20, 80)
        Me.lbl居住の用に供した日.Name = "lbl居住の用に供した日"
        Me.lbl居住の用に供した日.Size = New System.Drawing.Size(330, 19)
        Me.lbl居住の用に供した日.Text = "居住の用に供した日（から・まで）"
        '
        '居住の用に供した日1_1
        '
        Me.居住の用に供した日1_1.Location = New System.Drawing.Point(20, 105)
        Me.居住の用に供した日1_1.Name = "居住の用に供した日1_1"
        Me.居住の用に供した日1_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日1_1.TabIndex = 3
        '
        '居住の用に供した日1_2
        '
        Me.居住の用に供した日1_2.Location = New System.Drawing.Point(180, 105)
        Me.居住の用に供した日1_2.Name = "居住の用に供した日1_2"
        Me.居住の用に供した日1_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日1_2.TabIndex = 4
        '
        '居住の用に供した日2_1
        '
        Me.居住の用に供した日2_1.Location = New System.Drawing.Point(20, 131)
        Me.居住の用に供した日2_1.Name = "居住の用に供した日2_1"
        Me.居住の用に供した日2_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日2_1.TabIndex = 5
        '
        '居住の用に供した日2_2
        '
        Me.居住の用に供した日2_2.Location = New System.Drawing.Point(180, 131)
        Me.居住の用に供した日2_2.Name = "居住の用に供した日2_2"
        Me.居住の用に供した日2_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日2_2.TabIndex = 6
        '
        '居住の用に供した日3_1
        '
        Me.居住の用に供した日3_1.Location = New System.Drawing.Point(20, 157)
        Me.居住の用に供した日3_1.Name = "居住の用に供した日3_1"
        Me.居住の用に供した日3_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日3_1.TabIndex = 7
        '
        '居住の用に供した日3_2
        '
        Me.居住の用に供した日3_2.Location = New System.Drawing.Point(180, 157)
        Me.居住の用に供した日3_2.Name = "居住の用に供した日3_2"
        Me.居住の用に供した日3_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日3_2.TabIndex = 8
        '
        '居住の用に供した日4_1
        '
        Me.居住の用に供した日4_1.Location = New System.Drawing.Point(20, 183)
        Me.居住の用に供した日4_1.Name = "居住の用に供した日4_1"
        Me.居住の用に供した日4_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日4_1.TabIndex = 9
        '
        '居住の用に供した日4_2
        '
        Me.居住の用に供した日4_2.Location = New System.Drawing.Point(180, 183)
        Me.居住の用に供した日4_2.Name = "居住の用に供した日4_2"
        Me.居住の用に供した日4_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日4_2.TabIndex = 10
        '
        '居住の用に供した日5_1
        '
        Me.居住の用に供した日5_1.Location = New System.Drawing.Point(20, 209)
        Me.居住の用に供した日5_1.Name = "居住の用に供した日5_1"
        Me.居住の用に供した日5_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日5_1.TabIndex = 11
        '
        '居住の用に供した日5_2
        '
        Me.居住の用に供した日5_2.Location = New System.Drawing.Point(180, 209)
        Me.居住の用に供した日5_2.Name = "居住の用に供した日5_2"
        Me.居住の用に供した日5_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日5_2.TabIndex = 12
        '
        '居住の用に供した日6_1
        '
        Me.居住の用に供した日6_1.Location = New System.Drawing.Point(20, 235)
        Me.居住の用に供した日6_1.Name = "居住の用に供した日6_1"
        Me.居住の用に供した日6_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日6_1.TabIndex = 13
        '
        '居住の用に供した日6_2
        '
        Me.居住の用に供した日6_2.Location = New System.Drawing.Point(180, 235)
        Me.居住の用に供した日6_2.Name = "居住の用に供した日6_2"
        Me.居住の用に供した日6_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日6_2.TabIndex = 14
        '
        '居住の用に供した日7_1
        '
        Me.居住の用に供した日7_1.Location = New System.Drawing.Point(20, 261)
        Me.居住の用に供した日7_1.Name = "居住の用に供した日7_1"
        Me.居住の用に供した日7_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日7_1.TabIndex = 15
        '
        '居住の用に供した日7_2
        '
        Me.居住の用に供した日7_2.Location = New System.Drawing.Point(180, 261)
        Me.居住の用に供した日7_2.Name = "居住の用に供した日7_2"
        Me.居住の用に供した日7_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日7_2.TabIndex = 16
        '
        '居住の用に供した日8_1
        '
        Me.居住の用に供した日8_1.Location = New System.Drawing.Point(20, 287)
        Me.居住の用に供した日8_1.Name = "居住の用に供した日8_1"
        Me.居住の用に供した日8_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日8_1.TabIndex = 17
        '
        '居住の用に供した日8_2
        '
        Me.居住の用に供した日8_2.Location = New System.Drawing.Point(180, 287)
        Me.居住の用に供した日8_2.Name = "居住の用に供した日8_2"
        Me.居住の用に供した日8_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日8_2.TabIndex = 18
        '
        '居住の用に供した日9_1
        '
        Me.居住の用に供した日9_1.Location = New System.Drawing.Point(20, 313)
        Me.居住の用に供した日9_1.Name = "居住の用に供した日9_1"
        Me.居住の用に供した日9_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日9_1.TabIndex = 19
        '
        '居住の用に供した日9_2
        '
        Me.居住の用に供した日9_2.Location = New System.Drawing.Point(180, 313)
        Me.居住の用に供した日9_2.Name = "居住の用に供した日9_2"
        Me.居住の用に供した日9_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日9_2.TabIndex = 20
        '
        '居住の用に供した日10_1
        '
        Me.居住の用に供した日10_1.Location = New System.Drawing.Point(20, 339)
        Me.居住の用に供した日10_1.Name = "居住の用に供した日10_1"
        Me.居住の用に供した日10_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日10_1.TabIndex = 21
        '
        '居住の用に供した日10_2
        '
        Me.居住の用に供した日10_2.Location = New System.Drawing.Point(180, 339)
        Me.居住の用に供した日10_2.Name = "居住の用に供した日10_2"
        Me.居住の用に供した日10_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日10_2.TabIndex = 22
        '
        '居住の用に供した日11_1
        '
        Me.居住の用に供した日11_1.Location = New System.Drawing.Point(20, 365)
        Me.居住の用に供した日11_1.Name = "居住の用に供した日11_1"
        Me.居住の用に供した日11_1.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日11_1.TabIndex = 23
        '
        '居住の用に供した日11_2
        '
        Me.居住の用に供した日11_2.Location = New System.Drawing.Point(180, 365)
        Me.居住の用に供した日11_2.Name = "居住の用に供した日11_2"
        Me.居住の用に供した日11_2.Size = New System.Drawing.Size(150, 19)
        Me.居住の用に供した日11_2.TabIndex = 24
        '
        'lbl控除率
        '
        Me.lbl控除率.AutoSize = False
        Me.lbl控除率.Location = New System.Drawing.Point(400, 80)
        Me.lbl控除率.Name = "lbl控除率"
        Me.lbl控除率.Size = New System.Drawing.Size(120, 19)
        Me.lbl控除率.Text = "控除率（％）"
        '
        'lbl控除限度額
        '
        Me.lbl控除限度額.AutoSize = False
        Me.lbl控除限度額.Location = New System.Drawing.Point(530, 80)
        Me.lbl控除限度額.Name = "lbl控除限度額"
        Me.lbl控除限度額.Size = New System.Drawing.Size(120, 19)
        Me.lbl控除限度額.Text = "控除限度額（円）"
        '
        '控除率1
        '
        Me.控除率1.Location = New System.Drawing.Point(400, 105)
        Me.控除率1.Name = "控除率1"
        Me.控除率1.Size = New System.Drawing.Size(120, 19)
        Me.控除率1.TabIndex = 25
        Me.控除率1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額1
        '
        Me.控除限度額1.Location = New System.Drawing.Point(530, 105)
        Me.控除限度額1.Name = "控除限度額1"
        Me.控除限度額1.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額1.TabIndex = 26
        Me.控除限度額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率2
        '
        Me.控除率2.Location = New System.Drawing.Point(400, 131)
        Me.控除率2.Name = "控除率2"
        Me.控除率2.Size = New System.Drawing.Size(120, 19)
        Me.控除率2.TabIndex = 27
        Me.控除率2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額2
        '
        Me.控除限度額2.Location = New System.Drawing.Point(530, 131)
        Me.控除限度額2.Name = "控除限度額2"
        Me.控除限度額2.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額2.TabIndex = 28
        Me.控除限度額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率3
        '
        Me.控除率3.Location = New System.Drawing.Point(400, 157)
        Me.控除率3.Name = "控除率3"
        Me.控除率3.Size = New System.Drawing.Size(120, 19)
        Me.控除率3.TabIndex = 29
        Me.控除率3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額3
        '
        Me.控除限度額3.Location = New System.Drawing.Point(530, 157)
        Me.控除限度額3.Name = "控除限度額3"
        Me.控除限度額3.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額3.TabIndex = 30
        Me.控除限度額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率4
        '
        Me.控除率4.Location = New System.Drawing.Point(400, 183)
        Me.控除率4.Name = "控除率4"
        Me.控除率4.Size = New System.Drawing.Size(120, 19)
        Me.控除率4.TabIndex = 31
        Me.控除率4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額4
        '
        Me.控除限度額4.Location = New System.Drawing.Point(530, 183)
        Me.控除限度額4.Name = "控除限度額4"
        Me.控除限度額4.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額4.TabIndex = 32
        Me.控除限度額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率5
        '
        Me.控除率5.Location = New System.Drawing.Point(400, 209)
        Me.控除率5.Name = "控除率5"
        Me.控除率5.Size = New System.Drawing.Size(120, 19)
        Me.控除率5.TabIndex = 33
        Me.控除率5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額5
        '
        Me.控除限度額5.Location = New System.Drawing.Point(530, 209)
        Me.控除限度額5.Name = "控除限度額5"
        Me.控除限度額5.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額5.TabIndex = 34
        Me.控除限度額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率6
        '
        Me.控除率6.Location = New System.Drawing.Point(400, 235)
        Me.控除率6.Name = "控除率6"
        Me.控除率6.Size = New System.Drawing.Size(120, 19)
        Me.控除率6.TabIndex = 35
        Me.控除率6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額6
        '
        Me.控除限度額6.Location = New System.Drawing.Point(530, 235)
        Me.控除限度額6.Name = "控除限度額6"
        Me.控除限度額6.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額6.TabIndex = 36
        Me.控除限度額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率7
        '
        Me.控除率7.Location = New System.Drawing.Point(400, 261)
        Me.控除率7.Name = "控除率7"
        Me.控除率7.Size = New System.Drawing.Size(120, 19)
        Me.控除率7.TabIndex = 37
        Me.控除率7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額7
        '
        Me.控除限度額7.Location = New System.Drawing.Point(530, 261)
        Me.控除限度額7.Name = "控除限度額7"
        Me.控除限度額7.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額7.TabIndex = 38
        Me.控除限度額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率8
        '
        Me.控除率8.Location = New System.Drawing.Point(400, 287)
        Me.控除率8.Name = "控除率8"
        Me.控除率8.Size = New System.Drawing.Size(120, 19)
        Me.控除率8.TabIndex = 39
        Me.控除率8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額8
        '
        Me.控除限度額8.Location = New System.Drawing.Point(530, 287)
        Me.控除限度額8.Name = "控除限度額8"
        Me.控除限度額8.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額8.TabIndex = 40
        Me.控除限度額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率9
        '
        Me.控除率9.Location = New System.Drawing.Point(400, 313)
        Me.控除率9.Name = "控除率9"
        Me.控除率9.Size = New System.Drawing.Size(120, 19)
        Me.控除率9.TabIndex = 41
        Me.控除率9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額9
        '
        Me.控除限度額9.Location = New System.Drawing.Point(530, 313)
        Me.控除限度額9.Name = "控除限度額9"
        Me.控除限度額9.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額9.TabIndex = 42
        Me.控除限度額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率10
        '
        Me.控除率10.Location = New System.Drawing.Point(400, 339)
        Me.控除率10.Name = "控除率10"
        Me.控除率10.Size = New System.Drawing.Size(120, 19)
        Me.控除率10.TabIndex = 43
        Me.控除率10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額10
        '
        Me.控除限度額10.Location = New System.Drawing.Point(530, 339)
        Me.控除限度額10.Name = "控除限度額10"
        Me.控除限度額10.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額10.TabIndex = 44
        Me.控除限度額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率11
        '
        Me.控除率11.Location = New System.Drawing.Point(400, 365)
        Me.控除率11.Name = "控除率11"
        Me.控除率11.Size = New System.Drawing.Size(120, 19)
        Me.控除率11.TabIndex = 45
        Me.控除率11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額11
        '
        Me.控除限度額11.Location = New System.Drawing.Point(530, 365)
        Me.控除限度額11.Name = "控除限度額11"
        Me.控除限度額11.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額11.TabIndex = 46
        Me.控除限度額11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率12
        '
        Me.控除率12.Location = New System.Drawing.Point(400, 391)
        Me.控除率12.Name = "控除率12"
        Me.控除率12.Size = New System.Drawing.Size(120, 19)
        Me.控除率12.TabIndex = 47
        Me.控除率12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額12
        '
        Me.控除限度額12.Location = New System.Drawing.Point(530, 391)
        Me.控除限度額12.Name = "控除限度額12"
        Me.控除限度額12.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額12.TabIndex = 48
        Me.控除限度額12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率13
        '
        Me.控除率13.Location = New System.Drawing.Point(400, 417)
        Me.控除率13.Name = "控除率13"
        Me.控除率13.Size = New System.Drawing.Size(120, 19)
        Me.控除率13.TabIndex = 49
        Me.控除率13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額13
        '
        Me.控除限度額13.Location = New System.Drawing.Point(530, 417)
        Me.控除限度額13.Name = "控除限度額13"
        Me.控除限度額13.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額13.TabIndex = 50
        Me.控除限度額13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率14
        '
        Me.控除率14.Location = New System.Drawing.Point(400, 443)
        Me.控除率14.Name = "控除率14"
        Me.控除率14.Size = New System.Drawing.Size(120, 19)
        Me.控除率14.TabIndex = 51
        Me.控除率14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額14
        '
        Me.控除限度額14.Location = New System.Drawing.Point(530, 443)
        Me.控除限度額14.Name = "控除限度額14"
        Me.控除限度額14.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額14.TabIndex = 52
        Me.控除限度額14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率15
        '
        Me.控除率15.Location = New System.Drawing.Point(400, 469)
        Me.控除率15.Name = "控除率15"
        Me.控除率15.Size = New System.Drawing.Size(120, 19)
        Me.控除率15.TabIndex = 53
        Me.控除率15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額15
        '
        Me.控除限度額15.Location = New System.Drawing.Point(530, 469)
        Me.控除限度額15.Name = "控除限度額15"
        Me.控除限度額15.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額15.TabIndex = 54
        Me.控除限度額15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率16
        '
        Me.控除率16.Location = New System.Drawing.Point(400, 495)
        Me.控除率16.Name = "控除率16"
        Me.控除率16.Size = New System.Drawing.Size(120, 19)
        Me.控除率16.TabIndex = 55
        Me.控除率16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額16
        '
        Me.控除限度額16.Location = New System.Drawing.Point(530, 495)
        Me.控除限度額16.Name = "控除限度額16"
        Me.控除限度額16.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額16.TabIndex = 56
        Me.控除限度額16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率17
        '
        Me.控除率17.Location = New System.Drawing.Point(400, 521)
        Me.控除率17.Name = "控除率17"
        Me.控除率17.Size = New System.Drawing.Size(120, 19)
        Me.控除率17.TabIndex = 57
        Me.控除率17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額17
        '
        Me.控除限度額17.Location = New System.Drawing.Point(530, 521)
        Me.控除限度額17.Name = "控除限度額17"
        Me.控除限度額17.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額17.TabIndex = 58
        Me.控除限度額17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率18
        '
        Me.控除率18.Location = New System.Drawing.Point(400, 547)
        Me.控除率18.Name = "控除率18"
        Me.控除率18.Size = New System.Drawing.Size(120, 19)
        Me.控除率18.TabIndex = 59
        Me.控除率18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額18
        '
        Me.控除限度額18.Location = New System.Drawing.Point(530, 547)
        Me.控除限度額18.Name = "控除限度額18"
        Me.控除限度額18.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額18.TabIndex = 60
        Me.控除限度額18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率19
        '
        Me.控除率19.Location = New System.Drawing.Point(400, 573)
        Me.控除率19.Name = "控除率19"
        Me.控除率19.Size = New System.Drawing.Size(120, 19)
        Me.控除率19.TabIndex = 61
        Me.控除率19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額19
        '
        Me.控除限度額19.Location = New System.Drawing.Point(530, 573)
        Me.控除限度額19.Name = "控除限度額19"
        Me.控除限度額19.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額19.TabIndex = 62
        Me.控除限度額19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率20
        '
        Me.控除率20.Location = New System.Drawing.Point(400, 599)
        Me.控除率20.Name = "控除率20"
        Me.控除率20.Size = New System.Drawing.Size(120, 19)
        Me.控除率20.TabIndex = 63
        Me.控除率20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額20
        '
        Me.控除限度額20.Location = New System.Drawing.Point(530, 599)
        Me.控除限度額20.Name = "控除限度額20"
        Me.控除限度額20.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額20.TabIndex = 64
        Me.控除限度額20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除率21
        '
        Me.控除率21.Location = New System.Drawing.Point(400, 625)
        Me.控除率21.Name = "控除率21"
        Me.控除率21.Size = New System.Drawing.Size(120, 19)
        Me.控除率21.TabIndex = 65
        Me.控除率21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '控除限度額21
        '
        Me.控除限度額21.Location = New System.Drawing.Point(530, 625)
        Me.控除限度額21.Name = "控除限度額21"
        Me.控除限度額21.Size = New System.Drawing.Size(120, 19)
        Me.控除限度額21.TabIndex = 66
        Me.控除限度額21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '年末調整関連
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(800, 740)
        Me.Controls.Add(Me.控除限度額21)
        Me.Controls.Add(Me.控除率21)
        Me.Controls.Add(Me.控除限度額20)
        Me.Controls.Add(Me.控除率20)
        Me.Controls.Add(Me.控除限度額19)
        Me.Controls.Add(Me.控除率19)
        Me.Controls.Add(Me.控除限度額18)
        Me.Controls.Add(Me.控除率18)
        Me.Controls.Add(Me.控除限度額17)
        Me.Controls.Add(Me.控除率17)
        Me.Controls.Add(Me.控除限度額16)
        Me.Controls.Add(Me.控除率16)
        Me.Controls.Add(Me.控除限度額15)
        Me.Controls.Add(Me.控除率15)
        Me.Controls.Add(Me.控除限度額14)
        Me.Controls.Add(Me.控除率14)
        Me.Controls.Add(Me.控除限度額13)
        Me.Controls.Add(Me.控除率13)
        Me.Controls.Add(Me.控除限度額12)
        Me.Controls.Add(Me.控除率12)
        Me.Controls.Add(Me.控除限度額11)
        Me.Controls.Add(Me.控除率11)
        Me.Controls.Add(Me.控除限度額10)
        Me.Controls.Add(Me.控除率10)
        Me.Controls.Add(Me.控除限度額9)
        Me.Controls.Add(Me.控除率9)
        Me.Controls.Add(Me.控除限度額8)
        Me.Controls.Add(Me.控除率8)
        Me.Controls.Add(Me.控除限度額7)
        Me.Controls.Add(Me.控除率7)
        Me.Controls.Add(Me.控除限度額6)
        Me.Controls.Add(Me.控除率6)
        Me.Controls.Add(Me.控除限度額5)
        Me.Controls.Add(Me.控除率5)
        Me.Controls.Add(Me.控除限度額4)
        Me.Controls.Add(Me.控除率4)
        Me.Controls.Add(Me.控除限度額3)
        Me.Controls.Add(Me.控除率3)
        Me.Controls.Add(Me.控除限度額2)
        Me.Controls.Add(Me.控除率2)
        Me.Controls.Add(Me.控除限度額1)
        Me.Controls.Add(Me.控除率1)
        Me.Controls.Add(Me.lbl控除限度額)
        Me.Controls.Add(Me.lbl控除率)
        Me.Controls.Add(Me.居住の用に供した日11_2)
        Me.Controls.Add(Me.居住の用に供した日11_1)
        Me.Controls.Add(Me.居住の用に供した日10_2)
        Me.Controls.Add(Me.居住の用に供した日10_1)
        Me.Controls.Add(Me.居住の用に供した日9_2)
        Me.Controls.Add(Me.居住の用に供した日9_1)
        Me.Controls.Add(Me.居住の用に供した日8_2)
        Me.Controls.Add(Me.居住の用に供した日8_1)
        Me.Controls.Add(Me.居住の用に供した日7_2)
        Me.Controls.Add(Me.居住の用に供した日7_1)
        Me.Controls.Add(Me.居住の用に供した日6_2)
        Me.Controls.Add(Me.居住の用に供した日6_1)
        Me.Controls.Add(Me.居住の用に供した日5_2)
        Me.Controls.Add(Me.居住の用に供した日5_1)
        Me.Controls.Add(Me.居住の用に供した日4_2)
        Me.Controls.Add(Me.居住の用に供した日4_1)
        Me.Controls.Add(Me.居住の用に供した日3_2)
        Me.Controls.Add(Me.居住の用に供した日3_1)
        Me.Controls.Add(Me.居住の用に供した日2_2)
        Me.Controls.Add(Me.居住の用に供した日2_1)
        Me.Controls.Add(Me.居住の用に供した日1_2)
        Me.Controls.Add(Me.居住の用に供した日1_1)
        Me.Controls.Add(Me.lbl居住の用に供した日)
        Me.Controls.Add(Me.住宅借入金関連適用年度)
        Me.Controls.Add(Me.lbl適用年度)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmd登録)
        Me.Controls.Add(Me.Label1)
        Me.Name = "年末調整関連"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "年末調整関連"
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '住宅借入金特別控除TableAdapter
        '
        Me.住宅借入金特別控除TableAdapter.ClearBeforeFill = True
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd登録 As System.Windows.Forms.Button
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents lbl適用年度 As System.Windows.Forms.Label
    Friend WithEvents 住宅借入金関連適用年度 As System.Windows.Forms.TextBox
    Friend WithEvents lbl居住の用に供した日 As System.Windows.Forms.Label
    Friend WithEvents 居住の用に供した日1_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日1_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日2_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日2_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日3_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日3_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日4_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日4_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日5_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日5_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日6_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日6_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日7_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日7_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日8_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日8_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日9_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日9_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日10_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日10_2 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日11_1 As System.Windows.Forms.TextBox
    Friend WithEvents 居住の用に供した日11_2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl控除率 As System.Windows.Forms.Label
    Friend WithEvents lbl控除限度額 As System.Windows.Forms.Label
    Friend WithEvents 控除率1 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額1 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率3 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額3 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率4 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額4 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率5 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額5 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率6 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額6 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率7 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額7 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率8 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額8 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率9 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額9 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率10 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額10 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率11 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額11 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率12 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額12 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率13 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額13 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率14 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額14 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率15 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額15 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率16 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額16 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率17 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額17 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率18 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額18 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率19 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額19 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率20 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額20 As System.Windows.Forms.TextBox
    Friend WithEvents 控除率21 As System.Windows.Forms.TextBox
    Friend WithEvents 控除限度額21 As System.Windows.Forms.TextBox
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents 住宅借入金特別控除TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.住宅借入金特別控除TableAdapter
End Class
