Partial Class 給与明細書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(給与明細書))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmd保護 = New System.Windows.Forms.Button()
        Me.サービス実施者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmd保存 = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txt当月支給額 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txt休日出勤時間 = New System.Windows.Forms.TextBox()
        Me.txt深夜残業時間 = New System.Windows.Forms.TextBox()
        Me.txt残業時間 = New System.Windows.Forms.TextBox()
        Me.txt出勤時間 = New System.Windows.Forms.TextBox()
        Me.txt遅刻日数 = New System.Windows.Forms.TextBox()
        Me.txt欠勤日数 = New System.Windows.Forms.TextBox()
        Me.txt特別日数 = New System.Windows.Forms.TextBox()
        Me.txt有給日数 = New System.Windows.Forms.TextBox()
        Me.txt出勤日数 = New System.Windows.Forms.TextBox()
        Me.txt就業日数 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txt差引支給額 = New System.Windows.Forms.TextBox()
        Me.txt年調不足分 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.txt税還付 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整 = New System.Windows.Forms.TextBox()
        Me.txt積立金 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.txt総控除額 = New System.Windows.Forms.TextBox()
        Me.txt住民税 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料合計 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額 = New System.Windows.Forms.TextBox()
        Me.txt所得税 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料 = New System.Windows.Forms.TextBox()
        Me.txt総支給額 = New System.Windows.Forms.TextBox()
        Me.txt非課税額計 = New System.Windows.Forms.TextBox()
        Me.txtddd = New System.Windows.Forms.TextBox()
        Me.txt非課税分交通費 = New System.Windows.Forms.TextBox()
        Me.txteee = New System.Windows.Forms.TextBox()
        Me.txtその他非課税分 = New System.Windows.Forms.TextBox()
        Me.txtfff = New System.Windows.Forms.TextBox()
        Me.txt課税分交通費 = New System.Windows.Forms.TextBox()
        Me.txtccc = New System.Windows.Forms.TextBox()
        Me.txt皆勤手当 = New System.Windows.Forms.TextBox()
        Me.txt家族手当 = New System.Windows.Forms.TextBox()
        Me.txt業務手当 = New System.Windows.Forms.TextBox()
        Me.txt役職手当 = New System.Windows.Forms.TextBox()
        Me.txt賞与 = New System.Windows.Forms.TextBox()
        Me.txt時間外手当 = New System.Windows.Forms.TextBox()
        Me.txt基本給 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txt社員コード = New System.Windows.Forms.TextBox()
        Me.給与BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.txt所属コード = New System.Windows.Forms.TextBox()
        Me.txt支給年月 = New System.Windows.Forms.TextBox()
        Me.txt氏名 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.給与TableAdapter1 = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与TableAdapter()
        Me.TableAdapterManager1 = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel52.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.給与BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(740, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "給 与 明 細 書"
        '
        'cmd保護
        '
        Me.cmd保護.Location = New System.Drawing.Point(187, 4)
        Me.cmd保護.Name = "cmd保護"
        Me.cmd保護.Size = New System.Drawing.Size(60, 34)
        Me.cmd保護.TabIndex = 3
        Me.cmd保護.Text = "保　護"
        Me.ToolTip1.SetToolTip(Me.cmd保護, "データの改ざんを防ぐため、全てのデータに保護がかけてあります。")
        Me.cmd保護.UseVisualStyleBackColor = True
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        '
        '給与BindingSource
        '
        Me.給与BindingSource.DataMember = "給与"
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Panel10)
        Me.Panel52.Controls.Add(Me.Label26)
        Me.Panel52.Controls.Add(Me.txt当月支給額)
        Me.Panel52.Controls.Add(Me.Label96)
        Me.Panel52.Controls.Add(Me.Label95)
        Me.Panel52.Controls.Add(Me.Label94)
        Me.Panel52.Controls.Add(Me.txt休日出勤時間)
        Me.Panel52.Controls.Add(Me.txt深夜残業時間)
        Me.Panel52.Controls.Add(Me.txt残業時間)
        Me.Panel52.Controls.Add(Me.txt出勤時間)
        Me.Panel52.Controls.Add(Me.txt遅刻日数)
        Me.Panel52.Controls.Add(Me.txt欠勤日数)
        Me.Panel52.Controls.Add(Me.txt特別日数)
        Me.Panel52.Controls.Add(Me.txt有給日数)
        Me.Panel52.Controls.Add(Me.txt出勤日数)
        Me.Panel52.Controls.Add(Me.txt就業日数)
        Me.Panel52.Controls.Add(Me.Label93)
        Me.Panel52.Controls.Add(Me.Label90)
        Me.Panel52.Controls.Add(Me.Label92)
        Me.Panel52.Controls.Add(Me.Label91)
        Me.Panel52.Controls.Add(Me.Label89)
        Me.Panel52.Controls.Add(Me.Label88)
        Me.Panel52.Controls.Add(Me.Label87)
        Me.Panel52.Controls.Add(Me.Label86)
        Me.Panel52.Controls.Add(Me.Label85)
        Me.Panel52.Controls.Add(Me.Label84)
        Me.Panel52.Controls.Add(Me.Label83)
        Me.Panel52.Controls.Add(Me.Label82)
        Me.Panel52.Controls.Add(Me.txt差引支給額)
        Me.Panel52.Controls.Add(Me.txt年調不足分)
        Me.Panel52.Controls.Add(Me.txt介護保険料)
        Me.Panel52.Controls.Add(Me.TextBox32)
        Me.Panel52.Controls.Add(Me.txt税還付)
        Me.Panel52.Controls.Add(Me.txt社会保険料調整)
        Me.Panel52.Controls.Add(Me.txt積立金)
        Me.Panel52.Controls.Add(Me.TextBox30)
        Me.Panel52.Controls.Add(Me.txt総控除額)
        Me.Panel52.Controls.Add(Me.txt住民税)
        Me.Panel52.Controls.Add(Me.txt社会保険料合計)
        Me.Panel52.Controls.Add(Me.txt健康保険料)
        Me.Panel52.Controls.Add(Me.txt雇用保険料)
        Me.Panel52.Controls.Add(Me.txt課税対象額)
        Me.Panel52.Controls.Add(Me.txt所得税)
        Me.Panel52.Controls.Add(Me.txt厚生年金保険料)
        Me.Panel52.Controls.Add(Me.txt総支給額)
        Me.Panel52.Controls.Add(Me.txt非課税額計)
        Me.Panel52.Controls.Add(Me.txtddd)
        Me.Panel52.Controls.Add(Me.txt非課税分交通費)
        Me.Panel52.Controls.Add(Me.txteee)
        Me.Panel52.Controls.Add(Me.txtその他非課税分)
        Me.Panel52.Controls.Add(Me.txtfff)
        Me.Panel52.Controls.Add(Me.txt課税分交通費)
        Me.Panel52.Controls.Add(Me.txtccc)
        Me.Panel52.Controls.Add(Me.txt皆勤手当)
        Me.Panel52.Controls.Add(Me.txt家族手当)
        Me.Panel52.Controls.Add(Me.txt業務手当)
        Me.Panel52.Controls.Add(Me.txt役職手当)
        Me.Panel52.Controls.Add(Me.txt賞与)
        Me.Panel52.Controls.Add(Me.txt時間外手当)
        Me.Panel52.Controls.Add(Me.txt基本給)
        Me.Panel52.Controls.Add(Me.Label81)
        Me.Panel52.Controls.Add(Me.Label80)
        Me.Panel52.Controls.Add(Me.Label78)
        Me.Panel52.Controls.Add(Me.Label79)
        Me.Panel52.Controls.Add(Me.Label77)
        Me.Panel52.Controls.Add(Me.Label75)
        Me.Panel52.Controls.Add(Me.Label76)
        Me.Panel52.Controls.Add(Me.Label74)
        Me.Panel52.Controls.Add(Me.Label72)
        Me.Panel52.Controls.Add(Me.Label73)
        Me.Panel52.Controls.Add(Me.Label71)
        Me.Panel52.Controls.Add(Me.Label69)
        Me.Panel52.Controls.Add(Me.Label70)
        Me.Panel52.Controls.Add(Me.Label68)
        Me.Panel52.Controls.Add(Me.Label67)
        Me.Panel52.Controls.Add(Me.Label66)
        Me.Panel52.Controls.Add(Me.Label65)
        Me.Panel52.Controls.Add(Me.Label64)
        Me.Panel52.Controls.Add(Me.Label63)
        Me.Panel52.Controls.Add(Me.Label62)
        Me.Panel52.Controls.Add(Me.Label61)
        Me.Panel52.Controls.Add(Me.Label60)
        Me.Panel52.Controls.Add(Me.Label59)
        Me.Panel52.Controls.Add(Me.Label58)
        Me.Panel52.Controls.Add(Me.Label57)
        Me.Panel52.Controls.Add(Me.txt社員コード)
        Me.Panel52.Controls.Add(Me.txt所属コード)
        Me.Panel52.Controls.Add(Me.txt支給年月)
        Me.Panel52.Controls.Add(Me.txt氏名)
        Me.Panel52.Controls.Add(Me.Label56)
        Me.Panel52.Controls.Add(Me.Label55)
        Me.Panel52.Controls.Add(Me.Label52)
        Me.Panel52.Controls.Add(Me.Label51)
        Me.Panel52.Controls.Add(Me.ShapeContainer1)
        Me.Panel52.Location = New System.Drawing.Point(12, 59)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(965, 333)
        Me.Panel52.TabIndex = 27
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmdLast)
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd保存)
        Me.Panel10.Controls.Add(Me.cmd保護)
        Me.Panel10.Controls.Add(Me.cmdヘルプ)
        Me.Panel10.Controls.Add(Me.cmdNext)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmdPrevious)
        Me.Panel10.Controls.Add(Me.cmdFirst)
        Me.Panel10.Location = New System.Drawing.Point(510, 11)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(436, 45)
        Me.Panel10.TabIndex = 27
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
        Me.cmd閉じる.Location = New System.Drawing.Point(367, 4)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(60, 34)
        Me.cmd閉じる.TabIndex = 3
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'cmd保存
        '
        Me.cmd保存.Location = New System.Drawing.Point(247, 4)
        Me.cmd保存.Name = "cmd保存"
        Me.cmd保存.Size = New System.Drawing.Size(60, 34)
        Me.cmd保存.TabIndex = 3
        Me.cmd保存.Text = "保存"
        Me.cmd保存.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(307, 4)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(60, 34)
        Me.cmdヘルプ.TabIndex = 3
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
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
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(116, 4)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(70, 34)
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
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(351, 169)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(135, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "社会保険料控除額の合計"
        '
        'txt当月支給額
        '
        Me.txt当月支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt当月支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt当月支給額.Location = New System.Drawing.Point(824, 301)
        Me.txt当月支給額.Name = "txt当月支給額"
        Me.txt当月支給額.Size = New System.Drawing.Size(97, 12)
        Me.txt当月支給額.TabIndex = 2
        Me.txt当月支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(840, 275)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(65, 12)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = "当月支給額"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(20, 74)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(17, 84)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "支" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目" & _
            ""
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(21, 172)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(17, 84)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目" & _
            ""
        '
        'txt休日出勤時間
        '
        Me.txt休日出勤時間.BackColor = System.Drawing.SystemColors.Control
        Me.txt休日出勤時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt休日出勤時間.Location = New System.Drawing.Point(475, 302)
        Me.txt休日出勤時間.Name = "txt休日出勤時間"
        Me.txt休日出勤時間.Size = New System.Drawing.Size(30, 12)
        Me.txt休日出勤時間.TabIndex = 2
        Me.txt休日出勤時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt深夜残業時間
        '
        Me.txt深夜残業時間.BackColor = System.Drawing.SystemColors.Control
        Me.txt深夜残業時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt深夜残業時間.Location = New System.Drawing.Point(427, 302)
        Me.txt深夜残業時間.Name = "txt深夜残業時間"
        Me.txt深夜残業時間.Size = New System.Drawing.Size(30, 12)
        Me.txt深夜残業時間.TabIndex = 2
        Me.txt深夜残業時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt残業時間
        '
        Me.txt残業時間.BackColor = System.Drawing.SystemColors.Control
        Me.txt残業時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt残業時間.Location = New System.Drawing.Point(382, 302)
        Me.txt残業時間.Name = "txt残業時間"
        Me.txt残業時間.Size = New System.Drawing.Size(30, 12)
        Me.txt残業時間.TabIndex = 2
        Me.txt残業時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt出勤時間
        '
        Me.txt出勤時間.BackColor = System.Drawing.SystemColors.Control
        Me.txt出勤時間.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt出勤時間.Location = New System.Drawing.Point(339, 302)
        Me.txt出勤時間.Name = "txt出勤時間"
        Me.txt出勤時間.Size = New System.Drawing.Size(30, 12)
        Me.txt出勤時間.TabIndex = 2
        Me.txt出勤時間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt遅刻日数
        '
        Me.txt遅刻日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt遅刻日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt遅刻日数.Location = New System.Drawing.Point(273, 302)
        Me.txt遅刻日数.Name = "txt遅刻日数"
        Me.txt遅刻日数.Size = New System.Drawing.Size(30, 12)
        Me.txt遅刻日数.TabIndex = 2
        Me.txt遅刻日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt欠勤日数
        '
        Me.txt欠勤日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt欠勤日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt欠勤日数.Location = New System.Drawing.Point(226, 302)
        Me.txt欠勤日数.Name = "txt欠勤日数"
        Me.txt欠勤日数.Size = New System.Drawing.Size(30, 12)
        Me.txt欠勤日数.TabIndex = 2
        Me.txt欠勤日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt特別日数
        '
        Me.txt特別日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt特別日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt特別日数.Location = New System.Drawing.Point(178, 302)
        Me.txt特別日数.Name = "txt特別日数"
        Me.txt特別日数.Size = New System.Drawing.Size(30, 12)
        Me.txt特別日数.TabIndex = 2
        Me.txt特別日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt有給日数
        '
        Me.txt有給日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt有給日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt有給日数.Location = New System.Drawing.Point(134, 302)
        Me.txt有給日数.Name = "txt有給日数"
        Me.txt有給日数.Size = New System.Drawing.Size(30, 12)
        Me.txt有給日数.TabIndex = 2
        Me.txt有給日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt出勤日数
        '
        Me.txt出勤日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt出勤日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt出勤日数.Location = New System.Drawing.Point(88, 302)
        Me.txt出勤日数.Name = "txt出勤日数"
        Me.txt出勤日数.Size = New System.Drawing.Size(30, 12)
        Me.txt出勤日数.TabIndex = 2
        Me.txt出勤日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt就業日数
        '
        Me.txt就業日数.BackColor = System.Drawing.SystemColors.Control
        Me.txt就業日数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt就業日数.Location = New System.Drawing.Point(43, 302)
        Me.txt就業日数.Name = "txt就業日数"
        Me.txt就業日数.Size = New System.Drawing.Size(30, 12)
        Me.txt就業日数.TabIndex = 2
        Me.txt就業日数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(477, 275)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(29, 12)
        Me.Label93.TabIndex = 5
        Me.Label93.Text = "休日"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(340, 275)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(29, 12)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "出勤"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(428, 275)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(29, 12)
        Me.Label92.TabIndex = 5
        Me.Label92.Text = "深夜"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(383, 275)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(29, 12)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "残業"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(274, 275)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(29, 12)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "遅刻"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(227, 275)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 12)
        Me.Label88.TabIndex = 5
        Me.Label88.Text = "欠勤"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(180, 275)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 12)
        Me.Label87.TabIndex = 5
        Me.Label87.Text = "特別"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(132, 275)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 12)
        Me.Label86.TabIndex = 5
        Me.Label86.Text = "有給"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(86, 275)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(29, 12)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "出勤"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(46, 275)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 12)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "就業"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(315, 274)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(17, 48)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "就" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "労" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "間" & _
            ""
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(19, 273)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(17, 48)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "就" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "労" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "数" & _
            ""
        '
        'txt差引支給額
        '
        Me.txt差引支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt差引支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額.Location = New System.Drawing.Point(824, 243)
        Me.txt差引支給額.Name = "txt差引支給額"
        Me.txt差引支給額.Size = New System.Drawing.Size(97, 12)
        Me.txt差引支給額.TabIndex = 2
        Me.txt差引支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調不足分
        '
        Me.txt年調不足分.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調不足分.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調不足分.Location = New System.Drawing.Point(692, 243)
        Me.txt年調不足分.Name = "txt年調不足分"
        Me.txt年調不足分.Size = New System.Drawing.Size(80, 12)
        Me.txt年調不足分.TabIndex = 2
        Me.txt年調不足分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt介護保険料
        '
        Me.txt介護保険料.BackColor = System.Drawing.SystemColors.Control
        Me.txt介護保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt介護保険料.Location = New System.Drawing.Point(160, 243)
        Me.txt介護保険料.Name = "txt介護保険料"
        Me.txt介護保険料.Size = New System.Drawing.Size(73, 12)
        Me.txt介護保険料.TabIndex = 2
        Me.txt介護保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox32.Location = New System.Drawing.Point(396, 243)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(80, 12)
        Me.TextBox32.TabIndex = 2
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付
        '
        Me.txt税還付.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付.Location = New System.Drawing.Point(599, 243)
        Me.txt税還付.Name = "txt税還付"
        Me.txt税還付.Size = New System.Drawing.Size(73, 12)
        Me.txt税還付.TabIndex = 2
        Me.txt税還付.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料調整
        '
        Me.txt社会保険料調整.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料調整.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料調整.Location = New System.Drawing.Point(58, 243)
        Me.txt社会保険料調整.Name = "txt社会保険料調整"
        Me.txt社会保険料調整.Size = New System.Drawing.Size(73, 12)
        Me.txt社会保険料調整.TabIndex = 2
        Me.txt社会保険料調整.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt積立金
        '
        Me.txt積立金.BackColor = System.Drawing.SystemColors.Control
        Me.txt積立金.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt積立金.Location = New System.Drawing.Point(502, 243)
        Me.txt積立金.Name = "txt積立金"
        Me.txt積立金.Size = New System.Drawing.Size(73, 12)
        Me.txt積立金.TabIndex = 2
        Me.txt積立金.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Location = New System.Drawing.Point(252, 243)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(80, 12)
        Me.TextBox30.TabIndex = 2
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額
        '
        Me.txt総控除額.BackColor = System.Drawing.SystemColors.Control
        Me.txt総控除額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額.Location = New System.Drawing.Point(824, 195)
        Me.txt総控除額.Name = "txt総控除額"
        Me.txt総控除額.Size = New System.Drawing.Size(97, 12)
        Me.txt総控除額.TabIndex = 2
        Me.txt総控除額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住民税
        '
        Me.txt住民税.BackColor = System.Drawing.SystemColors.Control
        Me.txt住民税.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住民税.Location = New System.Drawing.Point(692, 195)
        Me.txt住民税.Name = "txt住民税"
        Me.txt住民税.Size = New System.Drawing.Size(80, 12)
        Me.txt住民税.TabIndex = 2
        Me.txt住民税.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt社会保険料合計
        '
        Me.txt社会保険料合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt社会保険料合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社会保険料合計.Location = New System.Drawing.Point(396, 195)
        Me.txt社会保険料合計.Name = "txt社会保険料合計"
        Me.txt社会保険料合計.Size = New System.Drawing.Size(80, 12)
        Me.txt社会保険料合計.TabIndex = 2
        Me.txt社会保険料合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt健康保険料
        '
        Me.txt健康保険料.BackColor = System.Drawing.SystemColors.Control
        Me.txt健康保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt健康保険料.Location = New System.Drawing.Point(58, 195)
        Me.txt健康保険料.Name = "txt健康保険料"
        Me.txt健康保険料.Size = New System.Drawing.Size(73, 12)
        Me.txt健康保険料.TabIndex = 2
        Me.txt健康保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt雇用保険料
        '
        Me.txt雇用保険料.BackColor = System.Drawing.SystemColors.Control
        Me.txt雇用保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt雇用保険料.Location = New System.Drawing.Point(252, 195)
        Me.txt雇用保険料.Name = "txt雇用保険料"
        Me.txt雇用保険料.Size = New System.Drawing.Size(80, 12)
        Me.txt雇用保険料.TabIndex = 2
        Me.txt雇用保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税対象額
        '
        Me.txt課税対象額.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税対象額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税対象額.Location = New System.Drawing.Point(502, 195)
        Me.txt課税対象額.Name = "txt課税対象額"
        Me.txt課税対象額.Size = New System.Drawing.Size(73, 12)
        Me.txt課税対象額.TabIndex = 2
        Me.txt課税対象額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得税
        '
        Me.txt所得税.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得税.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得税.Location = New System.Drawing.Point(599, 195)
        Me.txt所得税.Name = "txt所得税"
        Me.txt所得税.Size = New System.Drawing.Size(73, 12)
        Me.txt所得税.TabIndex = 2
        Me.txt所得税.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt厚生年金保険料
        '
        Me.txt厚生年金保険料.BackColor = System.Drawing.SystemColors.Control
        Me.txt厚生年金保険料.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厚生年金保険料.Location = New System.Drawing.Point(160, 195)
        Me.txt厚生年金保険料.Name = "txt厚生年金保険料"
        Me.txt厚生年金保険料.Size = New System.Drawing.Size(73, 12)
        Me.txt厚生年金保険料.TabIndex = 2
        Me.txt厚生年金保険料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総支給額
        '
        Me.txt総支給額.BackColor = System.Drawing.SystemColors.Control
        Me.txt総支給額.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総支給額.Location = New System.Drawing.Point(824, 145)
        Me.txt総支給額.Name = "txt総支給額"
        Me.txt総支給額.Size = New System.Drawing.Size(97, 12)
        Me.txt総支給額.TabIndex = 2
        Me.txt総支給額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt非課税額計
        '
        Me.txt非課税額計.BackColor = System.Drawing.SystemColors.Control
        Me.txt非課税額計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt非課税額計.Location = New System.Drawing.Point(692, 145)
        Me.txt非課税額計.Name = "txt非課税額計"
        Me.txt非課税額計.Size = New System.Drawing.Size(80, 12)
        Me.txt非課税額計.TabIndex = 2
        Me.txt非課税額計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtddd
        '
        Me.txtddd.BackColor = System.Drawing.SystemColors.Control
        Me.txtddd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtddd.Location = New System.Drawing.Point(58, 145)
        Me.txtddd.Name = "txtddd"
        Me.txtddd.Size = New System.Drawing.Size(73, 12)
        Me.txtddd.TabIndex = 2
        Me.txtddd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt非課税分交通費
        '
        Me.txt非課税分交通費.BackColor = System.Drawing.SystemColors.Control
        Me.txt非課税分交通費.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt非課税分交通費.Location = New System.Drawing.Point(502, 145)
        Me.txt非課税分交通費.Name = "txt非課税分交通費"
        Me.txt非課税分交通費.Size = New System.Drawing.Size(73, 12)
        Me.txt非課税分交通費.TabIndex = 2
        Me.txt非課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txteee
        '
        Me.txteee.BackColor = System.Drawing.SystemColors.Control
        Me.txteee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txteee.Location = New System.Drawing.Point(160, 145)
        Me.txteee.Name = "txteee"
        Me.txteee.Size = New System.Drawing.Size(73, 12)
        Me.txteee.TabIndex = 2
        Me.txteee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtその他非課税分
        '
        Me.txtその他非課税分.BackColor = System.Drawing.SystemColors.Control
        Me.txtその他非課税分.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtその他非課税分.Location = New System.Drawing.Point(599, 145)
        Me.txtその他非課税分.Name = "txtその他非課税分"
        Me.txtその他非課税分.Size = New System.Drawing.Size(73, 12)
        Me.txtその他非課税分.TabIndex = 2
        Me.txtその他非課税分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfff
        '
        Me.txtfff.BackColor = System.Drawing.SystemColors.Control
        Me.txtfff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtfff.Location = New System.Drawing.Point(252, 145)
        Me.txtfff.Name = "txtfff"
        Me.txtfff.Size = New System.Drawing.Size(80, 12)
        Me.txtfff.TabIndex = 2
        Me.txtfff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt課税分交通費
        '
        Me.txt課税分交通費.BackColor = System.Drawing.SystemColors.Control
        Me.txt課税分交通費.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt課税分交通費.Location = New System.Drawing.Point(396, 145)
        Me.txt課税分交通費.Name = "txt課税分交通費"
        Me.txt課税分交通費.Size = New System.Drawing.Size(80, 12)
        Me.txt課税分交通費.TabIndex = 2
        Me.txt課税分交通費.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtccc
        '
        Me.txtccc.BackColor = System.Drawing.SystemColors.Control
        Me.txtccc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtccc.Location = New System.Drawing.Point(824, 96)
        Me.txtccc.Name = "txtccc"
        Me.txtccc.Size = New System.Drawing.Size(97, 12)
        Me.txtccc.TabIndex = 2
        Me.txtccc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt皆勤手当
        '
        Me.txt皆勤手当.BackColor = System.Drawing.SystemColors.Control
        Me.txt皆勤手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt皆勤手当.Location = New System.Drawing.Point(692, 96)
        Me.txt皆勤手当.Name = "txt皆勤手当"
        Me.txt皆勤手当.Size = New System.Drawing.Size(80, 12)
        Me.txt皆勤手当.TabIndex = 2
        Me.txt皆勤手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt家族手当
        '
        Me.txt家族手当.BackColor = System.Drawing.SystemColors.Control
        Me.txt家族手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt家族手当.Location = New System.Drawing.Point(502, 96)
        Me.txt家族手当.Name = "txt家族手当"
        Me.txt家族手当.Size = New System.Drawing.Size(73, 12)
        Me.txt家族手当.TabIndex = 2
        Me.txt家族手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt業務手当
        '
        Me.txt業務手当.BackColor = System.Drawing.SystemColors.Control
        Me.txt業務手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt業務手当.Location = New System.Drawing.Point(599, 96)
        Me.txt業務手当.Name = "txt業務手当"
        Me.txt業務手当.Size = New System.Drawing.Size(73, 12)
        Me.txt業務手当.TabIndex = 2
        Me.txt業務手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt役職手当
        '
        Me.txt役職手当.BackColor = System.Drawing.SystemColors.Control
        Me.txt役職手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt役職手当.Location = New System.Drawing.Point(396, 96)
        Me.txt役職手当.Name = "txt役職手当"
        Me.txt役職手当.Size = New System.Drawing.Size(80, 12)
        Me.txt役職手当.TabIndex = 2
        Me.txt役職手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与
        '
        Me.txt賞与.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与.Location = New System.Drawing.Point(252, 96)
        Me.txt賞与.Name = "txt賞与"
        Me.txt賞与.Size = New System.Drawing.Size(80, 12)
        Me.txt賞与.TabIndex = 2
        Me.txt賞与.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt時間外手当
        '
        Me.txt時間外手当.BackColor = System.Drawing.SystemColors.Control
        Me.txt時間外手当.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt時間外手当.Location = New System.Drawing.Point(160, 96)
        Me.txt時間外手当.Name = "txt時間外手当"
        Me.txt時間外手当.Size = New System.Drawing.Size(73, 12)
        Me.txt時間外手当.TabIndex = 2
        Me.txt時間外手当.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt基本給
        '
        Me.txt基本給.BackColor = System.Drawing.SystemColors.Control
        Me.txt基本給.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt基本給.Location = New System.Drawing.Point(58, 96)
        Me.txt基本給.Name = "txt基本給"
        Me.txt基本給.Size = New System.Drawing.Size(73, 12)
        Me.txt基本給.TabIndex = 2
        Me.txt基本給.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(835, 219)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(65, 12)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "差引支給額"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(606, 219)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(57, 12)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "税　還　付"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(509, 219)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(57, 12)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "積　立　金"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(704, 219)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(65, 12)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "年調不足分"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(831, 169)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(77, 12)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "総　控　除　額"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(606, 169)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(57, 12)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "所　得　税"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(705, 169)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(57, 12)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "住　民　税"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(509, 169)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 12)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "課税対象額"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(162, 218)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(65, 12)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "介護保険料"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(43, 218)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(101, 12)
        Me.Label73.TabIndex = 3
        Me.Label73.Text = "社会保険料調整額"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(267, 169)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 12)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "雇用保険料"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(60, 169)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "健康保険料"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(152, 169)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(89, 12)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "厚生年金保険料"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(829, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(77, 12)
        Me.Label68.TabIndex = 3
        Me.Label68.Text = "総　支　給　額"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(705, 120)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 12)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "非課税額計"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(595, 120)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(84, 12)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "その他非課税分"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(498, 120)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(89, 12)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "非課税分交通費"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(708, 71)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 12)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "皆勤手当"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(609, 71)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 12)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "業務手当"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(524, 71)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 12)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "家族手当"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(370, 120)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(77, 12)
        Me.Label61.TabIndex = 3
        Me.Label61.Text = "課税分交通費"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(384, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 12)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "役職手当"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(271, 71)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 12)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "賞　　与"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(166, 71)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 12)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "時間外手当"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(66, 71)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(57, 12)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "基　本　給"
        '
        'txt社員コード
        '
        Me.txt社員コード.BackColor = System.Drawing.SystemColors.Control
        Me.txt社員コード.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt社員コード.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.給与BindingSource1, "WoID", True))
        Me.txt社員コード.Location = New System.Drawing.Point(182, 35)
        Me.txt社員コード.Name = "txt社員コード"
        Me.txt社員コード.Size = New System.Drawing.Size(89, 12)
        Me.txt社員コード.TabIndex = 2
        Me.txt社員コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '給与BindingSource1
        '
        Me.給与BindingSource1.DataMember = "給与"
        Me.給与BindingSource1.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt所属コード
        '
        Me.txt所属コード.BackColor = System.Drawing.SystemColors.Control
        Me.txt所属コード.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所属コード.Location = New System.Drawing.Point(104, 35)
        Me.txt所属コード.Name = "txt所属コード"
        Me.txt所属コード.Size = New System.Drawing.Size(70, 12)
        Me.txt所属コード.TabIndex = 2
        Me.txt所属コード.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt支給年月
        '
        Me.txt支給年月.BackColor = System.Drawing.SystemColors.Control
        Me.txt支給年月.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支給年月.Location = New System.Drawing.Point(25, 35)
        Me.txt支給年月.Name = "txt支給年月"
        Me.txt支給年月.Size = New System.Drawing.Size(73, 12)
        Me.txt支給年月.TabIndex = 2
        Me.txt支給年月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt氏名
        '
        Me.txt氏名.BackColor = System.Drawing.SystemColors.Control
        Me.txt氏名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt氏名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt氏名.Location = New System.Drawing.Point(289, 35)
        Me.txt氏名.Name = "txt氏名"
        Me.txt氏名.Size = New System.Drawing.Size(193, 15)
        Me.txt氏名.TabIndex = 2
        Me.txt氏名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(362, 11)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(37, 12)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "氏　名"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(200, 11)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 12)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "社員コード"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(110, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 12)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "所属コード"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(33, 11)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 12)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "支給年月"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape29, Me.RectangleShape16, Me.LineShape28, Me.RectangleShape14, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.RectangleShape12, Me.LineShape24, Me.LineShape23, Me.LineShape22, Me.LineShape21, Me.LineShape20, Me.RectangleShape15, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.RectangleShape13, Me.LineShape14, Me.RectangleShape11, Me.LineShape13, Me.RectangleShape10, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.RectangleShape9, Me.RectangleShape8, Me.LineShape9, Me.RectangleShape7, Me.RectangleShape6, Me.LineShape8, Me.LineShape7, Me.RectangleShape5, Me.RectangleShape4, Me.LineShape6, Me.RectangleShape3, Me.LineShape5, Me.RectangleShape2, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(965, 333)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape29
        '
        Me.LineShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape29.Name = "LineShape1"
        Me.LineShape29.X1 = 787
        Me.LineShape29.X2 = 941
        Me.LineShape29.Y1 = 291
        Me.LineShape29.Y2 = 291
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.Location = New System.Drawing.Point(787, 271)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(154, 49)
        '
        'LineShape28
        '
        Me.LineShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape28.Name = "LineShape1"
        Me.LineShape28.X1 = 335
        Me.LineShape28.X2 = 514
        Me.LineShape28.Y1 = 291
        Me.LineShape28.Y2 = 291
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.Location = New System.Drawing.Point(334, 271)
        Me.RectangleShape14.Name = "RectangleShape1"
        Me.RectangleShape14.Size = New System.Drawing.Size(179, 52)
        '
        'LineShape27
        '
        Me.LineShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape27.Name = "LineShape2"
        Me.LineShape27.X1 = 465
        Me.LineShape27.X2 = 465
        Me.LineShape27.Y1 = 270
        Me.LineShape27.Y2 = 322
        '
        'LineShape26
        '
        Me.LineShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape26.Name = "LineShape2"
        Me.LineShape26.X1 = 419
        Me.LineShape26.X2 = 419
        Me.LineShape26.Y1 = 271
        Me.LineShape26.Y2 = 322
        '
        'LineShape25
        '
        Me.LineShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape25.Name = "LineShape2"
        Me.LineShape25.X1 = 374
        Me.LineShape25.X2 = 374
        Me.LineShape25.Y1 = 271
        Me.LineShape25.Y2 = 322
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(312, 271)
        Me.RectangleShape12.Name = "RectangleShape4"
        Me.RectangleShape12.Size = New System.Drawing.Size(22, 52)
        '
        'LineShape24
        '
        Me.LineShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape24.Name = "LineShape2"
        Me.LineShape24.X1 = 264
        Me.LineShape24.X2 = 264
        Me.LineShape24.Y1 = 270
        Me.LineShape24.Y2 = 322
        '
        'LineShape23
        '
        Me.LineShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape23.Name = "LineShape2"
        Me.LineShape23.X1 = 216
        Me.LineShape23.X2 = 216
        Me.LineShape23.Y1 = 270
        Me.LineShape23.Y2 = 322
        '
        'LineShape22
        '
        Me.LineShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape22.Name = "LineShape2"
        Me.LineShape22.X1 = 169
        Me.LineShape22.X2 = 169
        Me.LineShape22.Y1 = 270
        Me.LineShape22.Y2 = 322
        '
        'LineShape21
        '
        Me.LineShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape21.Name = "LineShape2"
        Me.LineShape21.X1 = 123
        Me.LineShape21.X2 = 123
        Me.LineShape21.Y1 = 271
        Me.LineShape21.Y2 = 322
        '
        'LineShape20
        '
        Me.LineShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape20.Name = "LineShape2"
        Me.LineShape20.X1 = 78
        Me.LineShape20.X2 = 78
        Me.LineShape20.Y1 = 271
        Me.LineShape20.Y2 = 322
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(491, 214)
        Me.RectangleShape15.Name = "RectangleShape1"
        Me.RectangleShape15.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape19
        '
        Me.LineShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape19.Name = "LineShape2"
        Me.LineShape19.X1 = 784
        Me.LineShape19.X2 = 784
        Me.LineShape19.Y1 = 66
        Me.LineShape19.Y2 = 262
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape2"
        Me.LineShape18.X1 = 680
        Me.LineShape18.X2 = 680
        Me.LineShape18.Y1 = 68
        Me.LineShape18.Y2 = 264
        '
        'LineShape17
        '
        Me.LineShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape17.Name = "LineShape2"
        Me.LineShape17.X1 = 591
        Me.LineShape17.X2 = 591
        Me.LineShape17.Y1 = 67
        Me.LineShape17.Y2 = 263
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape1"
        Me.LineShape16.X1 = 491
        Me.LineShape16.X2 = 943
        Me.LineShape16.Y1 = 234
        Me.LineShape16.Y2 = 234
        '
        'LineShape15
        '
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape1"
        Me.LineShape15.X1 = 491
        Me.LineShape15.X2 = 943
        Me.LineShape15.Y1 = 185
        Me.LineShape15.Y2 = 185
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(491, 165)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape1"
        Me.LineShape14.X1 = 491
        Me.LineShape14.X2 = 943
        Me.LineShape14.Y1 = 136
        Me.LineShape14.Y2 = 136
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(491, 116)
        Me.RectangleShape11.Name = "RectangleShape1"
        Me.RectangleShape11.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape13
        '
        Me.LineShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape13.Name = "LineShape1"
        Me.LineShape13.X1 = 491
        Me.LineShape13.X2 = 943
        Me.LineShape13.Y1 = 87
        Me.LineShape13.Y2 = 87
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(491, 67)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape12
        '
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape2"
        Me.LineShape12.X1 = 345
        Me.LineShape12.X2 = 345
        Me.LineShape12.Y1 = 66
        Me.LineShape12.Y2 = 262
        '
        'LineShape11
        '
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineShape2"
        Me.LineShape11.X1 = 243
        Me.LineShape11.X2 = 243
        Me.LineShape11.Y1 = 68
        Me.LineShape11.Y2 = 264
        '
        'LineShape10
        '
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape2"
        Me.LineShape10.X1 = 145
        Me.LineShape10.X2 = 145
        Me.LineShape10.Y1 = 67
        Me.LineShape10.Y2 = 263
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(38, 271)
        Me.RectangleShape9.Name = "RectangleShape1"
        Me.RectangleShape9.Size = New System.Drawing.Size(274, 52)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(16, 271)
        Me.RectangleShape8.Name = "RectangleShape4"
        Me.RectangleShape8.Size = New System.Drawing.Size(22, 52)
        '
        'LineShape9
        '
        Me.LineShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape9.Name = "LineShape1"
        Me.LineShape9.X1 = 38
        Me.LineShape9.X2 = 312
        Me.LineShape9.Y1 = 291
        Me.LineShape9.Y2 = 291
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(39, 214)
        Me.RectangleShape7.Name = "RectangleShape1"
        Me.RectangleShape7.Size = New System.Drawing.Size(452, 49)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(17, 165)
        Me.RectangleShape6.Name = "RectangleShape4"
        Me.RectangleShape6.Size = New System.Drawing.Size(22, 98)
        '
        'LineShape8
        '
        Me.LineShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape8.Name = "LineShape1"
        Me.LineShape8.X1 = 39
        Me.LineShape8.X2 = 491
        Me.LineShape8.Y1 = 234
        Me.LineShape8.Y2 = 234
        '
        'LineShape7
        '
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape1"
        Me.LineShape7.X1 = 39
        Me.LineShape7.X2 = 491
        Me.LineShape7.Y1 = 185
        Me.LineShape7.Y2 = 185
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(39, 165)
        Me.RectangleShape5.Name = "RectangleShape1"
        Me.RectangleShape5.Size = New System.Drawing.Size(452, 49)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(17, 67)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(22, 98)
        '
        'LineShape6
        '
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 39
        Me.LineShape6.X2 = 491
        Me.LineShape6.Y1 = 136
        Me.LineShape6.Y2 = 136
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(39, 116)
        Me.RectangleShape3.Name = "RectangleShape1"
        Me.RectangleShape3.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape5
        '
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape1"
        Me.LineShape5.X1 = 39
        Me.LineShape5.X2 = 491
        Me.LineShape5.Y1 = 87
        Me.LineShape5.Y2 = 87
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(39, 67)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(452, 49)
        '
        'LineShape4
        '
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape2"
        Me.LineShape4.X1 = 279
        Me.LineShape4.X2 = 279
        Me.LineShape4.Y1 = 7
        Me.LineShape4.Y2 = 57
        '
        'LineShape3
        '
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape2"
        Me.LineShape3.X1 = 175
        Me.LineShape3.X2 = 175
        Me.LineShape3.Y1 = 7
        Me.LineShape3.Y2 = 57
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 101
        Me.LineShape2.X2 = 101
        Me.LineShape2.Y1 = 8
        Me.LineShape2.Y2 = 57
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 17
        Me.LineShape1.X2 = 490
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 27
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(17, 7)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(474, 49)
        '
        '給与TableAdapter1
        '
        Me.給与TableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.LoginTableAdapter = Nothing
        Me.TableAdapterManager1.Sheet2__インポート_エラーTableAdapter = Nothing
        Me.TableAdapterManager1.Switchboard_ItemsTableAdapter = Nothing
        Me.TableAdapterManager1.tblHolidays1TableAdapter = Nothing
        Me.TableAdapterManager1.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager1.tblStaffTableAdapter = Nothing
        Me.TableAdapterManager1.tblWorkOrderDetailsTableAdapter = Nothing
        Me.TableAdapterManager1.tblWorkOrderTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.ZIPJISTableAdapter = Nothing
        Me.TableAdapterManager1.zstblDeleteOrderTableAdapter = Nothing
        Me.TableAdapterManager1.zstblPreloadFormsTableAdapter = Nothing
        Me.TableAdapterManager1.サービス実施者1TableAdapter = Nothing
        Me.TableAdapterManager1.サービス実施者TableAdapter = Nothing
        Me.TableAdapterManager1.メールアドレスTableAdapter = Nothing
        Me.TableAdapterManager1.事業者登録TableAdapter = Nothing
        Me.TableAdapterManager1.介護区分TableAdapter = Nothing
        Me.TableAdapterManager1.介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager1.住宅借入金特別控除TableAdapter = Nothing
        Me.TableAdapterManager1.保険料控除申告書TableAdapter = Nothing
        Me.TableAdapterManager1.健康保険料額表TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表1TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表2TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表3TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表4TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表5TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表6TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表7TableAdapter = Nothing
        Me.TableAdapterManager1.初任給基準表8TableAdapter = Nothing
        Me.TableAdapterManager1.利用日TableAdapter = Nothing
        Me.TableAdapterManager1.厚生年金保険料額表TableAdapter = Nothing
        Me.TableAdapterManager1.基本データTableAdapter = Nothing
        Me.TableAdapterManager1.基本給設定見直しTableAdapter = Nothing
        Me.TableAdapterManager1.大正年号TableAdapter = Nothing
        Me.TableAdapterManager1.実施年月TableAdapter = Nothing
        Me.TableAdapterManager1.居宅介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager1.年末調整のための所得税額TableAdapter = Nothing
        Me.TableAdapterManager1.年齢給TableAdapter = Nothing
        Me.TableAdapterManager1.扶養控除TableAdapter = Nothing
        Me.TableAdapterManager1.扶養控除サブTableAdapter = Nothing
        Me.TableAdapterManager1.明治年号TableAdapter = Nothing
        Me.TableAdapterManager1.昭和年号TableAdapter = Nothing
        Me.TableAdapterManager1.時間帯終了TableAdapter = Nothing
        Me.TableAdapterManager1.時間帯開始TableAdapter = Nothing
        Me.TableAdapterManager1.標準在級年数表TableAdapter = Nothing
        Me.TableAdapterManager1.源泉徴収票TableAdapter = Nothing
        Me.TableAdapterManager1.源泉徴収税額TableAdapter = Nothing
        Me.TableAdapterManager1.管理者パスワードTableAdapter = Nothing
        Me.TableAdapterManager1.給与TableAdapter = Me.給与TableAdapter1
        Me.TableAdapterManager1.給与所得の源泉徴収税額日額表TableAdapter = Nothing
        Me.TableAdapterManager1.給与所得の源泉徴収税額表_月額表_TableAdapter = Nothing
        Me.TableAdapterManager1.給与所得の源泉徴収税額表日額表TableAdapter = Nothing
        Me.TableAdapterManager1.給与所得控除後の給与等の金額表TableAdapter = Nothing
        Me.TableAdapterManager1.給与賞与シミュレーションATableAdapter = Nothing
        Me.TableAdapterManager1.給与賞与シミュレーションBTableAdapter = Nothing
        Me.TableAdapterManager1.給与賞与年調関連TableAdapter = Nothing
        Me.TableAdapterManager1.編集対象TableAdapter = Nothing
        Me.TableAdapterManager1.職種別職務グレード表TableAdapter = Nothing
        Me.TableAdapterManager1.能力給TableAdapter = Nothing
        Me.TableAdapterManager1.貼り付けエラーTableAdapter = Nothing
        Me.TableAdapterManager1.資格TableAdapter = Nothing
        Me.TableAdapterManager1.賞与TableAdapter = Nothing
        Me.TableAdapterManager1.賞与に対する源泉徴収税額の算出率の表TableAdapter = Nothing
        Me.TableAdapterManager1.賞与支給年月TableAdapter = Nothing
        Me.TableAdapterManager1.過不足金額TableAdapter = Nothing
        Me.TableAdapterManager1.郵便番号TableAdapter = Nothing
        Me.TableAdapterManager1.都道府県別健康保険料率TableAdapter = Nothing
        Me.TableAdapterManager1.配偶者特別控除申告書TableAdapter = Nothing
        Me.TableAdapterManager1.配偶者特別控除額TableAdapter = Nothing
        Me.TableAdapterManager1.集計表TableAdapter = Nothing
        Me.TableAdapterManager1.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager1.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager1.非課税給与TableAdapter = Nothing
        '
        '給与明細書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 406)
        Me.Controls.Add(Me.Panel52)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "給与明細書"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与明細書"
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.給与BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
