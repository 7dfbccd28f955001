<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 報酬
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(報酬))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt郵便番号 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txt厳選徴収税額3 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txt支払金額3 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txt細目3 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txt区分3 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txt源泉徴収税額1 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txt区分2 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txt細目2 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txt支払金額2 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txt源泉徴収税額2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt区分1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txt細目1 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txt支払金額1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt摘要 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt支払者氏名名称 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt支払者住所 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txt整理欄2 = New System.Windows.Forms.TextBox()
        Me.txt整理欄1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.txt支払を受けた者の住所 = New System.Windows.Forms.TextBox()
        Me.txt支払を受けた者の氏名又は名称 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(118, 187)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.24242!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.75758!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(82, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "郵便番号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(4, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 74)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "支払を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "受ける者"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txt郵便番号, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(199, 187)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.34426!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.65574!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(78, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(4, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 36)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "住所（居所）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "又は所在地"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt郵便番号
        '
        Me.txt郵便番号.BackColor = System.Drawing.SystemColors.Control
        Me.txt郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt郵便番号.Location = New System.Drawing.Point(4, 4)
        Me.txt郵便番号.Name = "txt郵便番号"
        Me.txt郵便番号.Size = New System.Drawing.Size(70, 12)
        Me.txt郵便番号.TabIndex = 0
        Me.txt郵便番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(4, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 37)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "氏名又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "称"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.01424!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.98576!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 138.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Panel11, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel12, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel13, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel14, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel6, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel10, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel9, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel8, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel7, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 2, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(118, 286)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(631, 147)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.txt厳選徴収税額3)
        Me.Panel11.Location = New System.Drawing.Point(492, 107)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(124, 33)
        Me.Panel11.TabIndex = 7
        '
        'txt厳選徴収税額3
        '
        Me.txt厳選徴収税額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt厳選徴収税額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt厳選徴収税額3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt厳選徴収税額3.Location = New System.Drawing.Point(3, 9)
        Me.txt厳選徴収税額3.Name = "txt厳選徴収税額3"
        Me.txt厳選徴収税額3.Size = New System.Drawing.Size(118, 12)
        Me.txt厳選徴収税額3.TabIndex = 0
        Me.txt厳選徴収税額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.txt支払金額3)
        Me.Panel12.Location = New System.Drawing.Point(353, 107)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(123, 33)
        Me.Panel12.TabIndex = 7
        '
        'txt支払金額3
        '
        Me.txt支払金額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払金額3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt支払金額3.Location = New System.Drawing.Point(2, 9)
        Me.txt支払金額3.Name = "txt支払金額3"
        Me.txt支払金額3.Size = New System.Drawing.Size(118, 12)
        Me.txt支払金額3.TabIndex = 0
        Me.txt支払金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.txt細目3)
        Me.Panel13.Location = New System.Drawing.Point(161, 107)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(185, 33)
        Me.Panel13.TabIndex = 7
        '
        'txt細目3
        '
        Me.txt細目3.BackColor = System.Drawing.SystemColors.Control
        Me.txt細目3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt細目3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt細目3.Location = New System.Drawing.Point(2, 10)
        Me.txt細目3.Name = "txt細目3"
        Me.txt細目3.Size = New System.Drawing.Size(181, 12)
        Me.txt細目3.TabIndex = 0
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.txt区分3)
        Me.Panel14.Location = New System.Drawing.Point(4, 107)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(148, 33)
        Me.Panel14.TabIndex = 7
        '
        'txt区分3
        '
        Me.txt区分3.BackColor = System.Drawing.SystemColors.Control
        Me.txt区分3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt区分3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt区分3.Location = New System.Drawing.Point(6, 11)
        Me.txt区分3.Name = "txt区分3"
        Me.txt区分3.Size = New System.Drawing.Size(138, 12)
        Me.txt区分3.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txt源泉徴収税額1)
        Me.Panel6.Location = New System.Drawing.Point(492, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(124, 33)
        Me.Panel6.TabIndex = 7
        '
        'txt源泉徴収税額1
        '
        Me.txt源泉徴収税額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉徴収税額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉徴収税額1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt源泉徴収税額1.Location = New System.Drawing.Point(3, 10)
        Me.txt源泉徴収税額1.Name = "txt源泉徴収税額1"
        Me.txt源泉徴収税額1.Size = New System.Drawing.Size(118, 12)
        Me.txt源泉徴収税額1.TabIndex = 0
        Me.txt源泉徴収税額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txt区分2)
        Me.Panel10.Location = New System.Drawing.Point(4, 67)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(148, 33)
        Me.Panel10.TabIndex = 7
        '
        'txt区分2
        '
        Me.txt区分2.BackColor = System.Drawing.SystemColors.Control
        Me.txt区分2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt区分2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt区分2.Location = New System.Drawing.Point(9, 11)
        Me.txt区分2.Name = "txt区分2"
        Me.txt区分2.Size = New System.Drawing.Size(135, 12)
        Me.txt区分2.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.txt細目2)
        Me.Panel9.Location = New System.Drawing.Point(161, 67)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(185, 33)
        Me.Panel9.TabIndex = 7
        '
        'txt細目2
        '
        Me.txt細目2.BackColor = System.Drawing.SystemColors.Control
        Me.txt細目2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt細目2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt細目2.Location = New System.Drawing.Point(2, 11)
        Me.txt細目2.Name = "txt細目2"
        Me.txt細目2.Size = New System.Drawing.Size(181, 12)
        Me.txt細目2.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txt支払金額2)
        Me.Panel8.Location = New System.Drawing.Point(353, 67)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(123, 33)
        Me.Panel8.TabIndex = 7
        '
        'txt支払金額2
        '
        Me.txt支払金額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払金額2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt支払金額2.Location = New System.Drawing.Point(2, 10)
        Me.txt支払金額2.Name = "txt支払金額2"
        Me.txt支払金額2.Size = New System.Drawing.Size(118, 12)
        Me.txt支払金額2.TabIndex = 0
        Me.txt支払金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txt源泉徴収税額2)
        Me.Panel7.Location = New System.Drawing.Point(492, 67)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(124, 33)
        Me.Panel7.TabIndex = 7
        '
        'txt源泉徴収税額2
        '
        Me.txt源泉徴収税額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt源泉徴収税額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt源泉徴収税額2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt源泉徴収税額2.Location = New System.Drawing.Point(3, 11)
        Me.txt源泉徴収税額2.Name = "txt源泉徴収税額2"
        Me.txt源泉徴収税額2.Size = New System.Drawing.Size(118, 12)
        Me.txt源泉徴収税額2.TabIndex = 0
        Me.txt源泉徴収税額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 22)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "区" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "分"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(161, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(185, 22)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "細" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "目" & Global.Microsoft.VisualBasic.ChrW(12288)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(353, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(132, 22)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "支払金額"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(492, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 22)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "源泉徴収税額"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txt区分1)
        Me.Panel3.Location = New System.Drawing.Point(4, 27)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(148, 33)
        Me.Panel3.TabIndex = 16
        '
        'txt区分1
        '
        Me.txt区分1.BackColor = System.Drawing.SystemColors.Control
        Me.txt区分1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt区分1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt区分1.Location = New System.Drawing.Point(7, 9)
        Me.txt区分1.Name = "txt区分1"
        Me.txt区分1.Size = New System.Drawing.Size(137, 12)
        Me.txt区分1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txt細目1)
        Me.Panel4.Location = New System.Drawing.Point(161, 27)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(185, 33)
        Me.Panel4.TabIndex = 17
        '
        'txt細目1
        '
        Me.txt細目1.BackColor = System.Drawing.SystemColors.Control
        Me.txt細目1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt細目1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt細目1.Location = New System.Drawing.Point(3, 10)
        Me.txt細目1.Name = "txt細目1"
        Me.txt細目1.Size = New System.Drawing.Size(180, 12)
        Me.txt細目1.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txt支払金額1)
        Me.Panel5.Location = New System.Drawing.Point(353, 27)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(123, 33)
        Me.Panel5.TabIndex = 18
        '
        'txt支払金額1
        '
        Me.txt支払金額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払金額1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt支払金額1.Location = New System.Drawing.Point(3, 10)
        Me.txt支払金額1.Name = "txt支払金額1"
        Me.txt支払金額1.Size = New System.Drawing.Size(117, 12)
        Me.txt支払金額1.TabIndex = 0
        Me.txt支払金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txt摘要)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(118, 432)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(630, 70)
        Me.Panel1.TabIndex = 2
        '
        'txt摘要
        '
        Me.txt摘要.BackColor = System.Drawing.SystemColors.Control
        Me.txt摘要.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt摘要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt摘要.Location = New System.Drawing.Point(45, 13)
        Me.txt摘要.Name = "txt摘要"
        Me.txt摘要.Size = New System.Drawing.Size(568, 12)
        Me.txt摘要.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "摘要"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txt支払者氏名名称)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txt支払者住所)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Location = New System.Drawing.Point(118, 501)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(630, 50)
        Me.Panel2.TabIndex = 3
        '
        'txt支払者氏名名称
        '
        Me.txt支払者氏名名称.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払者氏名名称.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払者氏名名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt支払者氏名名称.Location = New System.Drawing.Point(178, 31)
        Me.txt支払者氏名名称.Name = "txt支払者氏名名称"
        Me.txt支払者氏名名称.Size = New System.Drawing.Size(446, 12)
        Me.txt支払者氏名名称.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 12)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "氏名・名称"
        '
        'txt支払者住所
        '
        Me.txt支払者住所.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払者住所.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払者住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt支払者住所.Location = New System.Drawing.Point(175, 7)
        Me.txt支払者住所.Name = "txt支払者住所"
        Me.txt支払者住所.Size = New System.Drawing.Size(450, 12)
        Me.txt支払者住所.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(85, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "住所・所在地"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "支払者"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(628, 48)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 77
        Me.LineShape2.X2 = 628
        Me.LineShape2.Y1 = 25
        Me.LineShape2.Y2 = 25
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 77
        Me.LineShape1.X2 = 77
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 48
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(338, 171)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(253, 12)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "年度分" & Global.Microsoft.VisualBasic.ChrW(12288) & "報酬、料金、契約金及び賞金の支払調書"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.txt整理欄2)
        Me.Panel15.Controls.Add(Me.txt整理欄1)
        Me.Panel15.Controls.Add(Me.Label15)
        Me.Panel15.Controls.Add(Me.Label14)
        Me.Panel15.Controls.Add(Me.Label13)
        Me.Panel15.Controls.Add(Me.ShapeContainer2)
        Me.Panel15.Location = New System.Drawing.Point(118, 550)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(630, 23)
        Me.Panel15.TabIndex = 7
        '
        'txt整理欄2
        '
        Me.txt整理欄2.BackColor = System.Drawing.SystemColors.Control
        Me.txt整理欄2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt整理欄2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt整理欄2.Location = New System.Drawing.Point(355, 5)
        Me.txt整理欄2.Name = "txt整理欄2"
        Me.txt整理欄2.Size = New System.Drawing.Size(270, 12)
        Me.txt整理欄2.TabIndex = 4
        '
        'txt整理欄1
        '
        Me.txt整理欄1.BackColor = System.Drawing.SystemColors.Control
        Me.txt整理欄1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt整理欄1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt整理欄1.Location = New System.Drawing.Point(103, 5)
        Me.txt整理欄1.Name = "txt整理欄1"
        Me.txt整理欄1.Size = New System.Drawing.Size(220, 12)
        Me.txt整理欄1.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(337, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "２"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(84, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "１"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(2, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "整理欄"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(628, 21)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape3"
        Me.LineShape4.X1 = 330
        Me.LineShape4.X2 = 330
        Me.LineShape4.Y1 = 0
        Me.LineShape4.Y2 = 21
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 77
        Me.LineShape3.X2 = 77
        Me.LineShape3.Y1 = -2
        Me.LineShape3.Y2 = 19
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(331, 155)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(270, 48)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.Location = New System.Drawing.Point(615, 29)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(81, 32)
        Me.cmd帳票作成.TabIndex = 9
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = True
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.Location = New System.Drawing.Point(702, 29)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(81, 32)
        Me.cmdヘルプ.TabIndex = 9
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = True
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(789, 29)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(81, 32)
        Me.cmd閉じる.TabIndex = 9
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(908, 636)
        Me.ShapeContainer3.TabIndex = 10
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(276, 211)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(472, 37)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(276, 248)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(472, 39)
        '
        'txt支払を受けた者の住所
        '
        Me.txt支払を受けた者の住所.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払を受けた者の住所.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払を受けた者の住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt支払を受けた者の住所.Location = New System.Drawing.Point(294, 224)
        Me.txt支払を受けた者の住所.Name = "txt支払を受けた者の住所"
        Me.txt支払を受けた者の住所.Size = New System.Drawing.Size(441, 12)
        Me.txt支払を受けた者の住所.TabIndex = 0
        '
        'txt支払を受けた者の氏名又は名称
        '
        Me.txt支払を受けた者の氏名又は名称.BackColor = System.Drawing.SystemColors.Control
        Me.txt支払を受けた者の氏名又は名称.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt支払を受けた者の氏名又は名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt支払を受けた者の氏名又は名称.Location = New System.Drawing.Point(294, 262)
        Me.txt支払を受けた者の氏名又は名称.Name = "txt支払を受けた者の氏名又は名称"
        Me.txt支払を受けた者の氏名又は名称.Size = New System.Drawing.Size(441, 12)
        Me.txt支払を受けた者の氏名又は名称.TabIndex = 0
        '
        '報酬
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 636)
        Me.Controls.Add(Me.txt支払を受けた者の氏名又は名称)
        Me.Controls.Add(Me.txt支払を受けた者の住所)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.cmdヘルプ)
        Me.Controls.Add(Me.cmd帳票作成)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ShapeContainer3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "報酬"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "報酬"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txt摘要 As System.Windows.Forms.TextBox
    Friend WithEvents txt支払者氏名名称 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt支払者住所 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txt区分1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents txt厳選徴収税額3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txt支払金額3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents txt細目3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txt区分3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txt源泉徴収税額1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txt区分2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txt細目2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txt支払金額2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txt源泉徴収税額2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txt細目1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txt支払金額1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txt整理欄2 As System.Windows.Forms.TextBox
    Friend WithEvents txt整理欄1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd帳票作成 As System.Windows.Forms.Button
    Friend WithEvents cmdヘルプ As System.Windows.Forms.Button
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents txt郵便番号 As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txt支払を受けた者の住所 As System.Windows.Forms.TextBox
    Friend WithEvents txt支払を受けた者の氏名又は名称 As System.Windows.Forms.TextBox
End Class
