<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 年末調整の事務手順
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(年末調整の事務手順))
        Me.pnl社員データ入力 = New System.Windows.Forms.Panel
        Me.lbl社員データ入力 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pnl扶養控除等異動申告 = New System.Windows.Forms.Panel
        Me.lbl扶養控除等異動申告 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.pnl給与データ入力 = New System.Windows.Forms.Panel
        Me.lbl給与データ入力 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.pnl配偶者特別控除 = New System.Windows.Forms.Panel
        Me.lbl配偶者特別控除 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.pnl保険料控除申請 = New System.Windows.Forms.Panel
        Me.lbl保険料控除申請 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.pnl住宅借入金 = New System.Windows.Forms.Panel
        Me.lbl住宅借入金 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.pnl集計表 = New System.Windows.Forms.Panel
        Me.lbl集計表 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.pnl源泉徴収簿一覧 = New System.Windows.Forms.Panel
        Me.lbl源泉徴収簿一覧 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.pnl過不足一覧 = New System.Windows.Forms.Panel
        Me.lbl過不足一覧 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.pnl源泉徴収票 = New System.Windows.Forms.Panel
        Me.lbl源泉徴収票 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.pnl賃金台帳 = New System.Windows.Forms.Panel
        Me.lbl賃金台帳 = New System.Windows.Forms.Label
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.pnl給与支払報告書 = New System.Windows.Forms.Panel
        Me.lbl給与支払報告書 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.pnl報酬 = New System.Windows.Forms.Panel
        Me.lbl報酬 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmd閉じる = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnl社員データ入力.SuspendLayout()
        Me.pnl扶養控除等異動申告.SuspendLayout()
        Me.pnl給与データ入力.SuspendLayout()
        Me.pnl配偶者特別控除.SuspendLayout()
        Me.pnl保険料控除申請.SuspendLayout()
        Me.pnl住宅借入金.SuspendLayout()
        Me.pnl集計表.SuspendLayout()
        Me.pnl源泉徴収簿一覧.SuspendLayout()
        Me.pnl過不足一覧.SuspendLayout()
        Me.pnl源泉徴収票.SuspendLayout()
        Me.pnl賃金台帳.SuspendLayout()
        Me.pnl給与支払報告書.SuspendLayout()
        Me.pnl報酬.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl社員データ入力
        '
        Me.pnl社員データ入力.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl社員データ入力.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl社員データ入力.Controls.Add(Me.lbl社員データ入力)
        Me.pnl社員データ入力.Location = New System.Drawing.Point(41, 177)
        Me.pnl社員データ入力.Name = "pnl社員データ入力"
        Me.pnl社員データ入力.Size = New System.Drawing.Size(117, 39)
        Me.pnl社員データ入力.TabIndex = 0
        '
        'lbl社員データ入力
        '
        Me.lbl社員データ入力.AutoSize = True
        Me.lbl社員データ入力.Location = New System.Drawing.Point(17, 14)
        Me.lbl社員データ入力.Name = "lbl社員データ入力"
        Me.lbl社員データ入力.Size = New System.Drawing.Size(81, 12)
        Me.lbl社員データ入力.TabIndex = 0
        Me.lbl社員データ入力.Text = "社員データ入力"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(44, 180)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(117, 39)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(44, 245)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(117, 57)
        Me.Panel3.TabIndex = 0
        '
        'pnl扶養控除等異動申告
        '
        Me.pnl扶養控除等異動申告.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl扶養控除等異動申告.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl扶養控除等異動申告.Controls.Add(Me.lbl扶養控除等異動申告)
        Me.pnl扶養控除等異動申告.Location = New System.Drawing.Point(41, 242)
        Me.pnl扶養控除等異動申告.Name = "pnl扶養控除等異動申告"
        Me.pnl扶養控除等異動申告.Size = New System.Drawing.Size(117, 57)
        Me.pnl扶養控除等異動申告.TabIndex = 0
        '
        'lbl扶養控除等異動申告
        '
        Me.lbl扶養控除等異動申告.AutoSize = True
        Me.lbl扶養控除等異動申告.Location = New System.Drawing.Point(4, 9)
        Me.lbl扶養控除等異動申告.Name = "lbl扶養控除等異動申告"
        Me.lbl扶養控除等異動申告.Size = New System.Drawing.Size(107, 36)
        Me.lbl扶養控除等異動申告.TabIndex = 0
        Me.lbl扶養控除等異動申告.Text = "扶養控除等(異動）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "申告書の受理と内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の確認及び入力"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(44, 328)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(117, 39)
        Me.Panel5.TabIndex = 0
        '
        'pnl給与データ入力
        '
        Me.pnl給与データ入力.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl給与データ入力.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl給与データ入力.Controls.Add(Me.lbl給与データ入力)
        Me.pnl給与データ入力.Location = New System.Drawing.Point(41, 325)
        Me.pnl給与データ入力.Name = "pnl給与データ入力"
        Me.pnl給与データ入力.Size = New System.Drawing.Size(117, 39)
        Me.pnl給与データ入力.TabIndex = 0
        '
        'lbl給与データ入力
        '
        Me.lbl給与データ入力.AutoSize = True
        Me.lbl給与データ入力.Location = New System.Drawing.Point(17, 14)
        Me.lbl給与データ入力.Name = "lbl給与データ入力"
        Me.lbl給与データ入力.Size = New System.Drawing.Size(81, 12)
        Me.lbl給与データ入力.TabIndex = 0
        Me.lbl給与データ入力.Text = "給与データ入力"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(44, 396)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(117, 57)
        Me.Panel7.TabIndex = 0
        '
        'pnl配偶者特別控除
        '
        Me.pnl配偶者特別控除.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl配偶者特別控除.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl配偶者特別控除.Controls.Add(Me.lbl配偶者特別控除)
        Me.pnl配偶者特別控除.Location = New System.Drawing.Point(41, 393)
        Me.pnl配偶者特別控除.Name = "pnl配偶者特別控除"
        Me.pnl配偶者特別控除.Size = New System.Drawing.Size(117, 57)
        Me.pnl配偶者特別控除.TabIndex = 0
        '
        'lbl配偶者特別控除
        '
        Me.lbl配偶者特別控除.AutoSize = True
        Me.lbl配偶者特別控除.Location = New System.Drawing.Point(4, 9)
        Me.lbl配偶者特別控除.Name = "lbl配偶者特別控除"
        Me.lbl配偶者特別控除.Size = New System.Drawing.Size(105, 36)
        Me.lbl配偶者特別控除.TabIndex = 0
        Me.lbl配偶者特別控除.Text = "配偶者特別控除申" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請書の受理と内容の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確認及び入力"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(44, 479)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(117, 57)
        Me.Panel9.TabIndex = 0
        '
        'pnl保険料控除申請
        '
        Me.pnl保険料控除申請.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl保険料控除申請.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl保険料控除申請.Controls.Add(Me.lbl保険料控除申請)
        Me.pnl保険料控除申請.Location = New System.Drawing.Point(41, 476)
        Me.pnl保険料控除申請.Name = "pnl保険料控除申請"
        Me.pnl保険料控除申請.Size = New System.Drawing.Size(117, 57)
        Me.pnl保険料控除申請.TabIndex = 0
        '
        'lbl保険料控除申請
        '
        Me.lbl保険料控除申請.AutoSize = True
        Me.lbl保険料控除申請.Location = New System.Drawing.Point(4, 9)
        Me.lbl保険料控除申請.Name = "lbl保険料控除申請"
        Me.lbl保険料控除申請.Size = New System.Drawing.Size(105, 36)
        Me.lbl保険料控除申請.TabIndex = 0
        Me.lbl保険料控除申請.Text = "保険料控除申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の受理と内容の確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及び入力"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(44, 566)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(117, 57)
        Me.Panel11.TabIndex = 0
        '
        'pnl住宅借入金
        '
        Me.pnl住宅借入金.BackColor = System.Drawing.SystemColors.Info
        Me.pnl住宅借入金.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl住宅借入金.Controls.Add(Me.lbl住宅借入金)
        Me.pnl住宅借入金.Location = New System.Drawing.Point(41, 563)
        Me.pnl住宅借入金.Name = "pnl住宅借入金"
        Me.pnl住宅借入金.Size = New System.Drawing.Size(117, 57)
        Me.pnl住宅借入金.TabIndex = 0
        '
        'lbl住宅借入金
        '
        Me.lbl住宅借入金.AutoSize = True
        Me.lbl住宅借入金.Location = New System.Drawing.Point(4, 9)
        Me.lbl住宅借入金.Name = "lbl住宅借入金"
        Me.lbl住宅借入金.Size = New System.Drawing.Size(101, 36)
        Me.lbl住宅借入金.TabIndex = 0
        Me.lbl住宅借入金.Text = "住宅借入金等特別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控除申請書の受理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "と内容の確認" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(226, 254)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(117, 39)
        Me.Panel13.TabIndex = 0
        '
        'pnl集計表
        '
        Me.pnl集計表.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl集計表.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl集計表.Controls.Add(Me.lbl集計表)
        Me.pnl集計表.Location = New System.Drawing.Point(223, 251)
        Me.pnl集計表.Name = "pnl集計表"
        Me.pnl集計表.Size = New System.Drawing.Size(117, 39)
        Me.pnl集計表.TabIndex = 0
        '
        'lbl集計表
        '
        Me.lbl集計表.AutoSize = True
        Me.lbl集計表.Location = New System.Drawing.Point(28, 13)
        Me.lbl集計表.Name = "lbl集計表"
        Me.lbl集計表.Size = New System.Drawing.Size(57, 12)
        Me.lbl集計表.TabIndex = 0
        Me.lbl集計表.Text = "集　計　表"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(379, 254)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(117, 39)
        Me.Panel15.TabIndex = 0
        '
        'pnl源泉徴収簿一覧
        '
        Me.pnl源泉徴収簿一覧.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl源泉徴収簿一覧.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl源泉徴収簿一覧.Controls.Add(Me.lbl源泉徴収簿一覧)
        Me.pnl源泉徴収簿一覧.Controls.Add(Me.Label11)
        Me.pnl源泉徴収簿一覧.Location = New System.Drawing.Point(376, 251)
        Me.pnl源泉徴収簿一覧.Name = "pnl源泉徴収簿一覧"
        Me.pnl源泉徴収簿一覧.Size = New System.Drawing.Size(117, 39)
        Me.pnl源泉徴収簿一覧.TabIndex = 0
        '
        'lbl源泉徴収簿一覧
        '
        Me.lbl源泉徴収簿一覧.AutoSize = True
        Me.lbl源泉徴収簿一覧.Location = New System.Drawing.Point(13, 13)
        Me.lbl源泉徴収簿一覧.Name = "lbl源泉徴収簿一覧"
        Me.lbl源泉徴収簿一覧.Size = New System.Drawing.Size(89, 12)
        Me.lbl源泉徴収簿一覧.TabIndex = 0
        Me.lbl源泉徴収簿一覧.Text = "源泉徴収簿一覧"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "社員データ入力"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(543, 254)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(117, 39)
        Me.Panel17.TabIndex = 0
        '
        'pnl過不足一覧
        '
        Me.pnl過不足一覧.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl過不足一覧.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl過不足一覧.Controls.Add(Me.lbl過不足一覧)
        Me.pnl過不足一覧.Location = New System.Drawing.Point(540, 251)
        Me.pnl過不足一覧.Name = "pnl過不足一覧"
        Me.pnl過不足一覧.Size = New System.Drawing.Size(117, 39)
        Me.pnl過不足一覧.TabIndex = 0
        '
        'lbl過不足一覧
        '
        Me.lbl過不足一覧.AutoSize = True
        Me.lbl過不足一覧.Location = New System.Drawing.Point(25, 12)
        Me.lbl過不足一覧.Name = "lbl過不足一覧"
        Me.lbl過不足一覧.Size = New System.Drawing.Size(65, 12)
        Me.lbl過不足一覧.TabIndex = 0
        Me.lbl過不足一覧.Text = "過不足一覧"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(705, 254)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(117, 39)
        Me.Panel19.TabIndex = 0
        '
        'pnl源泉徴収票
        '
        Me.pnl源泉徴収票.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnl源泉徴収票.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl源泉徴収票.Controls.Add(Me.lbl源泉徴収票)
        Me.pnl源泉徴収票.Controls.Add(Me.Label15)
        Me.pnl源泉徴収票.Location = New System.Drawing.Point(702, 251)
        Me.pnl源泉徴収票.Name = "pnl源泉徴収票"
        Me.pnl源泉徴収票.Size = New System.Drawing.Size(117, 39)
        Me.pnl源泉徴収票.TabIndex = 0
        '
        'lbl源泉徴収票
        '
        Me.lbl源泉徴収票.AutoSize = True
        Me.lbl源泉徴収票.Location = New System.Drawing.Point(14, 13)
        Me.lbl源泉徴収票.Name = "lbl源泉徴収票"
        Me.lbl源泉徴収票.Size = New System.Drawing.Size(89, 12)
        Me.lbl源泉徴収票.TabIndex = 0
        Me.lbl源泉徴収票.Text = "源泉徴収票作成"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "社員データ入力"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(870, 245)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(117, 57)
        Me.Panel21.TabIndex = 0
        '
        'pnl賃金台帳
        '
        Me.pnl賃金台帳.BackColor = System.Drawing.SystemColors.HighlightText
        Me.pnl賃金台帳.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl賃金台帳.Controls.Add(Me.lbl賃金台帳)
        Me.pnl賃金台帳.Location = New System.Drawing.Point(867, 242)
        Me.pnl賃金台帳.Name = "pnl賃金台帳"
        Me.pnl賃金台帳.Size = New System.Drawing.Size(117, 57)
        Me.pnl賃金台帳.TabIndex = 0
        '
        'lbl賃金台帳
        '
        Me.lbl賃金台帳.AutoSize = True
        Me.lbl賃金台帳.Location = New System.Drawing.Point(8, 16)
        Me.lbl賃金台帳.Name = "lbl賃金台帳"
        Me.lbl賃金台帳.Size = New System.Drawing.Size(101, 24)
        Me.lbl賃金台帳.TabIndex = 0
        Me.lbl賃金台帳.Text = "所得税源泉徴収簿" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "兼賃金台帳作成" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(870, 331)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(117, 57)
        Me.Panel23.TabIndex = 0
        '
        'pnl給与支払報告書
        '
        Me.pnl給与支払報告書.BackColor = System.Drawing.SystemColors.HighlightText
        Me.pnl給与支払報告書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl給与支払報告書.Controls.Add(Me.lbl給与支払報告書)
        Me.pnl給与支払報告書.Location = New System.Drawing.Point(867, 328)
        Me.pnl給与支払報告書.Name = "pnl給与支払報告書"
        Me.pnl給与支払報告書.Size = New System.Drawing.Size(117, 57)
        Me.pnl給与支払報告書.TabIndex = 0
        '
        'lbl給与支払報告書
        '
        Me.lbl給与支払報告書.AutoSize = True
        Me.lbl給与支払報告書.Location = New System.Drawing.Point(13, 16)
        Me.lbl給与支払報告書.Name = "lbl給与支払報告書"
        Me.lbl給与支払報告書.Size = New System.Drawing.Size(89, 24)
        Me.lbl給与支払報告書.TabIndex = 0
        Me.lbl給与支払報告書.Text = "給与支払報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　入力"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(870, 424)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(117, 57)
        Me.Panel25.TabIndex = 0
        '
        'pnl報酬
        '
        Me.pnl報酬.BackColor = System.Drawing.SystemColors.HighlightText
        Me.pnl報酬.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl報酬.Controls.Add(Me.lbl報酬)
        Me.pnl報酬.Location = New System.Drawing.Point(867, 421)
        Me.pnl報酬.Name = "pnl報酬"
        Me.pnl報酬.Size = New System.Drawing.Size(117, 57)
        Me.pnl報酬.TabIndex = 0
        '
        'lbl報酬
        '
        Me.lbl報酬.AutoSize = True
        Me.lbl報酬.Location = New System.Drawing.Point(5, 10)
        Me.lbl報酬.Name = "lbl報酬"
        Me.lbl報酬.Size = New System.Drawing.Size(105, 36)
        Me.lbl報酬.TabIndex = 0
        Me.lbl報酬.Text = "報酬、料金、契約金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及び賞金支払調書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　入力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(103, 125)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 12)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "（年税額計算のための準備）"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(375, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 12)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "（年税額の計算）"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(624, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(295, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "（税額の調整、納付又は還付及び関係期間提出書類作成）"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(563, 500)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(175, 25)
        Me.Panel27.TabIndex = 0
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label21)
        Me.Panel28.Controls.Add(Me.Label26)
        Me.Panel28.ForeColor = System.Drawing.Color.White
        Me.Panel28.Location = New System.Drawing.Point(560, 497)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(175, 25)
        Me.Panel28.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(148, 12)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "各ブロックをクリックしてください。"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(26, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(111, 12)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "年末調整の事務手順"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1029, 667)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape18
        '
        Me.LineShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape18.Name = "LineShape17"
        Me.LineShape18.X1 = 927
        Me.LineShape18.X2 = 927
        Me.LineShape18.Y1 = 396
        Me.LineShape18.Y2 = 406
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 927
        Me.LineShape17.X2 = 927
        Me.LineShape17.Y1 = 305
        Me.LineShape17.Y2 = 315
        '
        'LineShape16
        '
        Me.LineShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape16.Name = "LineShape13"
        Me.LineShape16.X1 = 542
        Me.LineShape16.X2 = 1000
        Me.LineShape16.Y1 = 78
        Me.LineShape16.Y2 = 78
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.Color.Green
        Me.LineShape15.BorderWidth = 4
        Me.LineShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape15.Name = "LineShape13"
        Me.LineShape15.X1 = 542
        Me.LineShape15.X2 = 1000
        Me.LineShape15.Y1 = 69
        Me.LineShape15.Y2 = 69
        '
        'LineShape14
        '
        Me.LineShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape14.Name = "LineShape13"
        Me.LineShape14.X1 = 10
        Me.LineShape14.X2 = 240
        Me.LineShape14.Y1 = 76
        Me.LineShape14.Y2 = 76
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Green
        Me.LineShape13.BorderWidth = 4
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 10
        Me.LineShape13.X2 = 240
        Me.LineShape13.Y1 = 67
        Me.LineShape13.Y2 = 67
        '
        'LineShape12
        '
        Me.LineShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape12.Name = "LineShape8"
        Me.LineShape12.X1 = 822
        Me.LineShape12.X2 = 851
        Me.LineShape12.Y1 = 271
        Me.LineShape12.Y2 = 271
        '
        'LineShape11
        '
        Me.LineShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape11.Name = "LineShape8"
        Me.LineShape11.X1 = 660
        Me.LineShape11.X2 = 689
        Me.LineShape11.Y1 = 270
        Me.LineShape11.Y2 = 270
        '
        'LineShape10
        '
        Me.LineShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape10.Name = "LineShape8"
        Me.LineShape10.X1 = 493
        Me.LineShape10.X2 = 522
        Me.LineShape10.Y1 = 270
        Me.LineShape10.Y2 = 270
        '
        'LineShape9
        '
        Me.LineShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape9.Name = "LineShape8"
        Me.LineShape9.X1 = 342
        Me.LineShape9.X2 = 360
        Me.LineShape9.Y1 = 270
        Me.LineShape9.Y2 = 270
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 187
        Me.LineShape8.X2 = 206
        Me.LineShape8.Y1 = 270
        Me.LineShape8.Y2 = 270
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 187
        Me.LineShape7.X2 = 187
        Me.LineShape7.Y1 = 200
        Me.LineShape7.Y2 = 595
        '
        'LineShape6
        '
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 158
        Me.LineShape6.X2 = 185
        Me.LineShape6.Y1 = 595
        Me.LineShape6.Y2 = 595
        '
        'LineShape5
        '
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape1"
        Me.LineShape5.X1 = 159
        Me.LineShape5.X2 = 186
        Me.LineShape5.Y1 = 507
        Me.LineShape5.Y2 = 507
        '
        'LineShape4
        '
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape1"
        Me.LineShape4.X1 = 157
        Me.LineShape4.X2 = 184
        Me.LineShape4.Y1 = 423
        Me.LineShape4.Y2 = 423
        '
        'LineShape3
        '
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape1"
        Me.LineShape3.X1 = 160
        Me.LineShape3.X2 = 187
        Me.LineShape3.Y1 = 346
        Me.LineShape3.Y2 = 346
        '
        'LineShape2
        '
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 161
        Me.LineShape2.X2 = 188
        Me.LineShape2.Y1 = 270
        Me.LineShape2.Y2 = 270
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 159
        Me.LineShape1.X2 = 186
        Me.LineShape1.Y1 = 200
        Me.LineShape1.Y2 = 200
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(206, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "→"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(359, 265)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "→"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(523, 265)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "→"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(685, 265)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "→"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(850, 266)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "→"
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(867, 606)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(95, 34)
        Me.cmd閉じる.TabIndex = 4
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(920, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "↓"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(920, 314)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "↓"
        '
        '年末調整の事務手順
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 667)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.pnl給与支払報告書)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.pnl報酬)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.pnl賃金台帳)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.pnl住宅借入金)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.pnl保険料控除申請)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.pnl配偶者特別控除)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.pnl扶養控除等異動申告)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pnl給与データ入力)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pnl源泉徴収票)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.pnl過不足一覧)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.pnl源泉徴収簿一覧)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.pnl集計表)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.pnl社員データ入力)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "年末調整の事務手順"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "年末調整の事務手順"
        Me.pnl社員データ入力.ResumeLayout(False)
        Me.pnl社員データ入力.PerformLayout()
        Me.pnl扶養控除等異動申告.ResumeLayout(False)
        Me.pnl扶養控除等異動申告.PerformLayout()
        Me.pnl給与データ入力.ResumeLayout(False)
        Me.pnl給与データ入力.PerformLayout()
        Me.pnl配偶者特別控除.ResumeLayout(False)
        Me.pnl配偶者特別控除.PerformLayout()
        Me.pnl保険料控除申請.ResumeLayout(False)
        Me.pnl保険料控除申請.PerformLayout()
        Me.pnl住宅借入金.ResumeLayout(False)
        Me.pnl住宅借入金.PerformLayout()
        Me.pnl集計表.ResumeLayout(False)
        Me.pnl集計表.PerformLayout()
        Me.pnl源泉徴収簿一覧.ResumeLayout(False)
        Me.pnl源泉徴収簿一覧.PerformLayout()
        Me.pnl過不足一覧.ResumeLayout(False)
        Me.pnl過不足一覧.PerformLayout()
        Me.pnl源泉徴収票.ResumeLayout(False)
        Me.pnl源泉徴収票.PerformLayout()
        Me.pnl賃金台帳.ResumeLayout(False)
        Me.pnl賃金台帳.PerformLayout()
        Me.pnl給与支払報告書.ResumeLayout(False)
        Me.pnl給与支払報告書.PerformLayout()
        Me.pnl報酬.ResumeLayout(False)
        Me.pnl報酬.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl社員データ入力 As System.Windows.Forms.Panel
    Friend WithEvents lbl社員データ入力 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnl扶養控除等異動申告 As System.Windows.Forms.Panel
    Friend WithEvents lbl扶養控除等異動申告 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pnl給与データ入力 As System.Windows.Forms.Panel
    Friend WithEvents lbl給与データ入力 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents pnl配偶者特別控除 As System.Windows.Forms.Panel
    Friend WithEvents lbl配偶者特別控除 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents pnl保険料控除申請 As System.Windows.Forms.Panel
    Friend WithEvents lbl保険料控除申請 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents pnl住宅借入金 As System.Windows.Forms.Panel
    Friend WithEvents lbl住宅借入金 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents pnl集計表 As System.Windows.Forms.Panel
    Friend WithEvents lbl集計表 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents pnl源泉徴収簿一覧 As System.Windows.Forms.Panel
    Friend WithEvents lbl源泉徴収簿一覧 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents pnl過不足一覧 As System.Windows.Forms.Panel
    Friend WithEvents lbl過不足一覧 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents pnl源泉徴収票 As System.Windows.Forms.Panel
    Friend WithEvents lbl源泉徴収票 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents pnl賃金台帳 As System.Windows.Forms.Panel
    Friend WithEvents lbl賃金台帳 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents pnl給与支払報告書 As System.Windows.Forms.Panel
    Friend WithEvents lbl給与支払報告書 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents pnl報酬 As System.Windows.Forms.Panel
    Friend WithEvents lbl報酬 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
