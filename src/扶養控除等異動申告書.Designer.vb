<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 扶養控除等異動申告書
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.lbl氏名 = New System.Windows.Forms.Label()
        Me.lbl基礎控除 = New System.Windows.Forms.Label()
        Me.lbl配偶者一般 = New System.Windows.Forms.Label()
        Me.lbl配偶者老人 = New System.Windows.Forms.Label()
        Me.lbl扶養控除一般 = New System.Windows.Forms.Label()
        Me.lbl扶養控除特定 = New System.Windows.Forms.Label()
        Me.lbl扶養控除老人同居以外 = New System.Windows.Forms.Label()
        Me.lbl扶養控除老人同居 = New System.Windows.Forms.Label()
        Me.lbl障害者一般 = New System.Windows.Forms.Label()
        Me.lbl障害者特別 = New System.Windows.Forms.Label()
        Me.lbl障害者同居特別 = New System.Windows.Forms.Label()
        Me.lbl寡婦一般 = New System.Windows.Forms.Label()
        Me.lbl寡婦特別 = New System.Windows.Forms.Label()
        Me.lbl寡夫 = New System.Windows.Forms.Label()
        Me.lbl勤労学生 = New System.Windows.Forms.Label()
        Me.txt氏名1 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除1 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般1 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人1 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般1 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定1 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外1 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居1 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般1 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別1 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別1 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般1 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別1 = New System.Windows.Forms.TextBox()
        Me.txt寡夫1 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生1 = New System.Windows.Forms.TextBox()
        Me.txt氏名2 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除2 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般2 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人2 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般2 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定2 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外2 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居2 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般2 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別2 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別2 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般2 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別2 = New System.Windows.Forms.TextBox()
        Me.txt寡夫2 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生2 = New System.Windows.Forms.TextBox()
        Me.txt氏名3 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人3 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般3 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定3 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外3 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居3 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般3 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別3 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別3 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般3 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別3 = New System.Windows.Forms.TextBox()
        Me.txt寡夫3 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生3 = New System.Windows.Forms.TextBox()
        Me.txt氏名4 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除4 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般4 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人4 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般4 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定4 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外4 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居4 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般4 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別4 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別4 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般4 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別4 = New System.Windows.Forms.TextBox()
        Me.txt寡夫4 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生4 = New System.Windows.Forms.TextBox()
        Me.txt氏名5 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人5 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般5 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定5 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外5 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居5 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般5 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別5 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別5 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般5 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別5 = New System.Windows.Forms.TextBox()
        Me.txt寡夫5 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生5 = New System.Windows.Forms.TextBox()
        Me.txt氏名6 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除6 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般6 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人6 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般6 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定6 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外6 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居6 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般6 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別6 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別6 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般6 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別6 = New System.Windows.Forms.TextBox()
        Me.txt寡夫6 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生6 = New System.Windows.Forms.TextBox()
        Me.txt氏名7 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除7 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般7 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人7 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般7 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定7 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外7 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居7 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般7 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別7 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別7 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般7 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別7 = New System.Windows.Forms.TextBox()
        Me.txt寡夫7 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生7 = New System.Windows.Forms.TextBox()
        Me.txt氏名8 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除8 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般8 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人8 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般8 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定8 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外8 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居8 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般8 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別8 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別8 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般8 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別8 = New System.Windows.Forms.TextBox()
        Me.txt寡夫8 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生8 = New System.Windows.Forms.TextBox()
        Me.txt氏名9 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除9 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般9 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人9 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般9 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定9 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外9 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居9 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般9 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別9 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別9 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般9 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別9 = New System.Windows.Forms.TextBox()
        Me.txt寡夫9 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生9 = New System.Windows.Forms.TextBox()
        Me.txt氏名10 = New System.Windows.Forms.TextBox()
        Me.txt基礎控除10 = New System.Windows.Forms.TextBox()
        Me.txt配偶者一般10 = New System.Windows.Forms.TextBox()
        Me.txt配偶者老人10 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除一般10 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除特定10 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居以外10 = New System.Windows.Forms.TextBox()
        Me.txt扶養控除老人同居10 = New System.Windows.Forms.TextBox()
        Me.txt障害者一般10 = New System.Windows.Forms.TextBox()
        Me.txt障害者特別10 = New System.Windows.Forms.TextBox()
        Me.txt障害者同居特別10 = New System.Windows.Forms.TextBox()
        Me.txt寡婦一般10 = New System.Windows.Forms.TextBox()
        Me.txt寡婦特別10 = New System.Windows.Forms.TextBox()
        Me.txt寡夫10 = New System.Windows.Forms.TextBox()
        Me.txt勤労学生10 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(600, 24)
        Me.Label1.Text = "扶養控除等（異動）申告書を基に、該当する人数を入力する。"
        '
        'cmd閉じる
        '
        Me.cmd閉じる.Location = New System.Drawing.Point(925, 12)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 1
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = True
        '
        'lbl氏名
        '
        Me.lbl氏名.AutoSize = False
        Me.lbl氏名.Location = New System.Drawing.Point(20, 55)
        Me.lbl氏名.Name = "lbl氏名"
        Me.lbl氏名.Size = New System.Drawing.Size(110, 30)
        Me.lbl氏名.Text = "氏名"
        '
        'lbl基礎控除
        '
        Me.lbl基礎控除.AutoSize = False
        Me.lbl基礎控除.Location = New System.Drawing.Point(140, 55)
        Me.lbl基礎控除.Name = "lbl基礎控除"
        Me.lbl基礎控除.Size = New System.Drawing.Size(58, 30)
        Me.lbl基礎控除.Text = "基礎控除"
        '
        'lbl配偶者一般
        '
        Me.lbl配偶者一般.AutoSize = False
        Me.lbl配偶者一般.Location = New System.Drawing.Point(201, 55)
        Me.lbl配偶者一般.Name = "lbl配偶者一般"
        Me.lbl配偶者一般.Size = New System.Drawing.Size(58, 30)
        Me.lbl配偶者一般.Text = "配偶者" & vbCrLf & "一般"
        '
        'lbl配偶者老人
        '
        Me.lbl配偶者老人.AutoSize = False
        Me.lbl配偶者老人.Location = New System.Drawing.Point(262, 55)
        Me.lbl配偶者老人.Name = "lbl配偶者老人"
        Me.lbl配偶者老人.Size = New System.Drawing.Size(58, 30)
        Me.lbl配偶者老人.Text = "配偶者" & vbCrLf & "老人"
        '
        'lbl扶養控除一般
        '
        Me.lbl扶養控除一般.AutoSize = False
        Me.lbl扶養控除一般.Location = New System.Drawing.Point(323, 55)
        Me.lbl扶養控除一般.Name = "lbl扶養控除一般"
        Me.lbl扶養控除一般.Size = New System.Drawing.Size(58, 30)
        Me.lbl扶養控除一般.Text = "扶養" & vbCrLf & "一般"
        '
        'lbl扶養控除特定
        '
        Me.lbl扶養控除特定.AutoSize = False
        Me.lbl扶養控除特定.Location = New System.Drawing.Point(384, 55)
        Me.lbl扶養控除特定.Name = "lbl扶養控除特定"
        Me.lbl扶養控除特定.Size = New System.Drawing.Size(58, 30)
        Me.lbl扶養控除特定.Text = "扶養" & vbCrLf & "特定"
        '
        'lbl扶養控除老人同居以外
        '
        Me.lbl扶養控除老人同居以外.AutoSize = False
        Me.lbl扶養控除老人同居以外.Location = New System.Drawing.Point(445, 55)
        Me.lbl扶養控除老人同居以外.Name = "lbl扶養控除老人同居以外"
        Me.lbl扶養控除老人同居以外.Size = New System.Drawing.Size(58, 30)
        Me.lbl扶養控除老人同居以外.Text = "老人扶養" & vbCrLf & "同居以外"
        '
        'lbl扶養控除老人同居
        '
        Me.lbl扶養控除老人同居.AutoSize = False
        Me.lbl扶養控除老人同居.Location = New System.Drawing.Point(506, 55)
        Me.lbl扶養控除老人同居.Name = "lbl扶養控除老人同居"
        Me.lbl扶養控除老人同居.Size = New System.Drawing.Size(58, 30)
        Me.lbl扶養控除老人同居.Text = "老人扶養" & vbCrLf & "同居"
        '
        'lbl障害者一般
        '
        Me.lbl障害者一般.AutoSize = False
        Me.lbl障害者一般.Location = New System.Drawing.Point(567, 55)
        Me.lbl障害者一般.Name = "lbl障害者一般"
        Me.lbl障害者一般.Size = New System.Drawing.Size(58, 30)
        Me.lbl障害者一般.Text = "障害者" & vbCrLf & "一般"
        '
        'lbl障害者特別
        '
        Me.lbl障害者特別.AutoSize = False
        Me.lbl障害者特別.Location = New System.Drawing.Point(628, 55)
        Me.lbl障害者特別.Name = "lbl障害者特別"
        Me.lbl障害者特別.Size = New System.Drawing.Size(58, 30)
        Me.lbl障害者特別.Text = "障害者" & vbCrLf & "特別"
        '
        'lbl障害者同居特別
        '
        Me.lbl障害者同居特別.AutoSize = False
        Me.lbl障害者同居特別.Location = New System.Drawing.Point(689, 55)
        Me.lbl障害者同居特別.Name = "lbl障害者同居特別"
        Me.lbl障害者同居特別.Size = New System.Drawing.Size(58, 30)
        Me.lbl障害者同居特別.Text = "障害者" & vbCrLf & "同居特別"
        '
        'lbl寡婦一般
        '
        Me.lbl寡婦一般.AutoSize = False
        Me.lbl寡婦一般.Location = New System.Drawing.Point(750, 55)
        Me.lbl寡婦一般.Name = "lbl寡婦一般"
        Me.lbl寡婦一般.Size = New System.Drawing.Size(58, 30)
        Me.lbl寡婦一般.Text = "寡婦" & vbCrLf & "一般"
        '
        'lbl寡婦特別
        '
        Me.lbl寡婦特別.AutoSize = False
        Me.lbl寡婦特別.Location = New System.Drawing.Point(811, 55)
        Me.lbl寡婦特別.Name = "lbl寡婦特別"
        Me.lbl寡婦特別.Size = New System.Drawing.Size(58, 30)
        Me.lbl寡婦特別.Text = "寡婦" & vbCrLf & "特別"
        '
        'lbl寡夫
        '
        Me.lbl寡夫.AutoSize = False
        Me.lbl寡夫.Location = New System.Drawing.Point(872, 55)
        Me.lbl寡夫.Name = "lbl寡夫"
        Me.lbl寡夫.Size = New System.Drawing.Size(58, 30)
        Me.lbl寡夫.Text = "寡夫"
        '
        'lbl勤労学生
        '
        Me.lbl勤労学生.AutoSize = False
        Me.lbl勤労学生.Location = New System.Drawing.Point(933, 55)
        Me.lbl勤労学生.Name = "lbl勤労学生"
        Me.lbl勤労学生.Size = New System.Drawing.Size(58, 30)
        Me.lbl勤労学生.Text = "勤労学生"
        '
        'txt氏名1
        '
        Me.txt氏名1.Location = New System.Drawing.Point(20, 90)
        Me.txt氏名1.Name = "txt氏名1"
        Me.txt氏名1.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名1.ReadOnly = True
        Me.txt氏名1.TabStop = False
        '
        'txt基礎控除1
        '
        Me.txt基礎控除1.Location = New System.Drawing.Point(140, 90)
        Me.txt基礎控除1.Name = "txt基礎控除1"
        Me.txt基礎控除1.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除1.TabIndex = 2
        Me.txt基礎控除1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般1
        '
        Me.txt配偶者一般1.Location = New System.Drawing.Point(201, 90)
        Me.txt配偶者一般1.Name = "txt配偶者一般1"
        Me.txt配偶者一般1.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般1.TabIndex = 3
        Me.txt配偶者一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人1
        '
        Me.txt配偶者老人1.Location = New System.Drawing.Point(262, 90)
        Me.txt配偶者老人1.Name = "txt配偶者老人1"
        Me.txt配偶者老人1.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人1.TabIndex = 4
        Me.txt配偶者老人1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般1
        '
        Me.txt扶養控除一般1.Location = New System.Drawing.Point(323, 90)
        Me.txt扶養控除一般1.Name = "txt扶養控除一般1"
        Me.txt扶養控除一般1.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般1.TabIndex = 5
        Me.txt扶養控除一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定1
        '
        Me.txt扶養控除特定1.Location = New System.Drawing.Point(384, 90)
        Me.txt扶養控除特定1.Name = "txt扶養控除特定1"
        Me.txt扶養控除特定1.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定1.TabIndex = 6
        Me.txt扶養控除特定1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外1
        '
        Me.txt扶養控除老人同居以外1.Location = New System.Drawing.Point(445, 90)
        Me.txt扶養控除老人同居以外1.Name = "txt扶養控除老人同居以外1"
        Me.txt扶養控除老人同居以外1.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外1.TabIndex = 7
        Me.txt扶養控除老人同居以外1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居1
        '
        Me.txt扶養控除老人同居1.Location = New System.Drawing.Point(506, 90)
        Me.txt扶養控除老人同居1.Name = "txt扶養控除老人同居1"
        Me.txt扶養控除老人同居1.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居1.TabIndex = 8
        Me.txt扶養控除老人同居1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般1
        '
        Me.txt障害者一般1.Location = New System.Drawing.Point(567, 90)
        Me.txt障害者一般1.Name = "txt障害者一般1"
        Me.txt障害者一般1.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般1.TabIndex = 9
        Me.txt障害者一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別1
        '
        Me.txt障害者特別1.Location = New System.Drawing.Point(628, 90)
        Me.txt障害者特別1.Name = "txt障害者特別1"
        Me.txt障害者特別1.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別1.TabIndex = 10
        Me.txt障害者特別1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別1
        '
        Me.txt障害者同居特別1.Location = New System.Drawing.Point(689, 90)
        Me.txt障害者同居特別1.Name = "txt障害者同居特別1"
        Me.txt障害者同居特別1.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別1.TabIndex = 11
        Me.txt障害者同居特別1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般1
        '
        Me.txt寡婦一般1.Location = New System.Drawing.Point(750, 90)
        Me.txt寡婦一般1.Name = "txt寡婦一般1"
        Me.txt寡婦一般1.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般1.TabIndex = 12
        Me.txt寡婦一般1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別1
        '
        Me.txt寡婦特別1.Location = New System.Drawing.Point(811, 90)
        Me.txt寡婦特別1.Name = "txt寡婦特別1"
        Me.txt寡婦特別1.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別1.TabIndex = 13
        Me.txt寡婦特別1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫1
        '
        Me.txt寡夫1.Location = New System.Drawing.Point(872, 90)
        Me.txt寡夫1.Name = "txt寡夫1"
        Me.txt寡夫1.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫1.TabIndex = 14
        Me.txt寡夫1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生1
        '
        Me.txt勤労学生1.Location = New System.Drawing.Point(933, 90)
        Me.txt勤労学生1.Name = "txt勤労学生1"
        Me.txt勤労学生1.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生1.TabIndex = 15
        Me.txt勤労学生1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名2
        '
        Me.txt氏名2.Location = New System.Drawing.Point(20, 120)
        Me.txt氏名2.Name = "txt氏名2"
        Me.txt氏名2.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名2.ReadOnly = True
        Me.txt氏名2.TabStop = False
        '
        'txt基礎控除2
        '
        Me.txt基礎控除2.Location = New System.Drawing.Point(140, 120)
        Me.txt基礎控除2.Name = "txt基礎控除2"
        Me.txt基礎控除2.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除2.TabIndex = 16
        Me.txt基礎控除2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般2
        '
        Me.txt配偶者一般2.Location = New System.Drawing.Point(201, 120)
        Me.txt配偶者一般2.Name = "txt配偶者一般2"
        Me.txt配偶者一般2.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般2.TabIndex = 17
        Me.txt配偶者一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人2
        '
        Me.txt配偶者老人2.Location = New System.Drawing.Point(262, 120)
        Me.txt配偶者老人2.Name = "txt配偶者老人2"
        Me.txt配偶者老人2.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人2.TabIndex = 18
        Me.txt配偶者老人2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般2
        '
        Me.txt扶養控除一般2.Location = New System.Drawing.Point(323, 120)
        Me.txt扶養控除一般2.Name = "txt扶養控除一般2"
        Me.txt扶養控除一般2.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般2.TabIndex = 19
        Me.txt扶養控除一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定2
        '
        Me.txt扶養控除特定2.Location = New System.Drawing.Point(384, 120)
        Me.txt扶養控除特定2.Name = "txt扶養控除特定2"
        Me.txt扶養控除特定2.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定2.TabIndex = 20
        Me.txt扶養控除特定2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外2
        '
        Me.txt扶養控除老人同居以外2.Location = New System.Drawing.Point(445, 120)
        Me.txt扶養控除老人同居以外2.Name = "txt扶養控除老人同居以外2"
        Me.txt扶養控除老人同居以外2.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外2.TabIndex = 21
        Me.txt扶養控除老人同居以外2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居2
        '
        Me.txt扶養控除老人同居2.Location = New System.Drawing.Point(506, 120)
        Me.txt扶養控除老人同居2.Name = "txt扶養控除老人同居2"
        Me.txt扶養控除老人同居2.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居2.TabIndex = 22
        Me.txt扶養控除老人同居2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般2
        '
        Me.txt障害者一般2.Location = New System.Drawing.Point(567, 120)
        Me.txt障害者一般2.Name = "txt障害者一般2"
        Me.txt障害者一般2.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般2.TabIndex = 23
        Me.txt障害者一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別2
        '
        Me.txt障害者特別2.Location = New System.Drawing.Point(628, 120)
        Me.txt障害者特別2.Name = "txt障害者特別2"
        Me.txt障害者特別2.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別2.TabIndex = 24
        Me.txt障害者特別2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別2
        '
        Me.txt障害者同居特別2.Location = New System.Drawing.Point(689, 120)
        Me.txt障害者同居特別2.Name = "txt障害者同居特別2"
        Me.txt障害者同居特別2.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別2.TabIndex = 25
        Me.txt障害者同居特別2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般2
        '
        Me.txt寡婦一般2.Location = New System.Drawing.Point(750, 120)
        Me.txt寡婦一般2.Name = "txt寡婦一般2"
        Me.txt寡婦一般2.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般2.TabIndex = 26
        Me.txt寡婦一般2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別2
        '
        Me.txt寡婦特別2.Location = New System.Drawing.Point(811, 120)
        Me.txt寡婦特別2.Name = "txt寡婦特別2"
        Me.txt寡婦特別2.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別2.TabIndex = 27
        Me.txt寡婦特別2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫2
        '
        Me.txt寡夫2.Location = New System.Drawing.Point(872, 120)
        Me.txt寡夫2.Name = "txt寡夫2"
        Me.txt寡夫2.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫2.TabIndex = 28
        Me.txt寡夫2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生2
        '
        Me.txt勤労学生2.Location = New System.Drawing.Point(933, 120)
        Me.txt勤労学生2.Name = "txt勤労学生2"
        Me.txt勤労学生2.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生2.TabIndex = 29
        Me.txt勤労学生2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名3
        '
        Me.txt氏名3.Location = New System.Drawing.Point(20, 150)
        Me.txt氏名3.Name = "txt氏名3"
        Me.txt氏名3.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名3.ReadOnly = True
        Me.txt氏名3.TabStop = False
        '
        'txt基礎控除3
        '
        Me.txt基礎控除3.Location = New System.Drawing.Point(140, 150)
        Me.txt基礎控除3.Name = "txt基礎控除3"
        Me.txt基礎控除3.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除3.TabIndex = 30
        Me.txt基礎控除3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般3
        '
        Me.txt配偶者一般3.Location = New System.Drawing.Point(201, 150)
        Me.txt配偶者一般3.Name = "txt配偶者一般3"
        Me.txt配偶者一般3.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般3.TabIndex = 31
        Me.txt配偶者一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人3
        '
        Me.txt配偶者老人3.Location = New System.Drawing.Point(262, 150)
        Me.txt配偶者老人3.Name = "txt配偶者老人3"
        Me.txt配偶者老人3.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人3.TabIndex = 32
        Me.txt配偶者老人3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般3
        '
        Me.txt扶養控除一般3.Location = New System.Drawing.Point(323, 150)
        Me.txt扶養控除一般3.Name = "txt扶養控除一般3"
        Me.txt扶養控除一般3.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般3.TabIndex = 33
        Me.txt扶養控除一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定3
        '
        Me.txt扶養控除特定3.Location = New System.Drawing.Point(384, 150)
        Me.txt扶養控除特定3.Name = "txt扶養控除特定3"
        Me.txt扶養控除特定3.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定3.TabIndex = 34
        Me.txt扶養控除特定3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外3
        '
        Me.txt扶養控除老人同居以外3.Location = New System.Drawing.Point(445, 150)
        Me.txt扶養控除老人同居以外3.Name = "txt扶養控除老人同居以外3"
        Me.txt扶養控除老人同居以外3.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外3.TabIndex = 35
        Me.txt扶養控除老人同居以外3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居3
        '
        Me.txt扶養控除老人同居3.Location = New System.Drawing.Point(506, 150)
        Me.txt扶養控除老人同居3.Name = "txt扶養控除老人同居3"
        Me.txt扶養控除老人同居3.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居3.TabIndex = 36
        Me.txt扶養控除老人同居3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般3
        '
        Me.txt障害者一般3.Location = New System.Drawing.Point(567, 150)
        Me.txt障害者一般3.Name = "txt障害者一般3"
        Me.txt障害者一般3.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般3.TabIndex = 37
        Me.txt障害者一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別3
        '
        Me.txt障害者特別3.Location = New System.Drawing.Point(628, 150)
        Me.txt障害者特別3.Name = "txt障害者特別3"
        Me.txt障害者特別3.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別3.TabIndex = 38
        Me.txt障害者特別3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別3
        '
        Me.txt障害者同居特別3.Location = New System.Drawing.Point(689, 150)
        Me.txt障害者同居特別3.Name = "txt障害者同居特別3"
        Me.txt障害者同居特別3.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別3.TabIndex = 39
        Me.txt障害者同居特別3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般3
        '
        Me.txt寡婦一般3.Location = New System.Drawing.Point(750, 150)
        Me.txt寡婦一般3.Name = "txt寡婦一般3"
        Me.txt寡婦一般3.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般3.TabIndex = 40
        Me.txt寡婦一般3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別3
        '
        Me.txt寡婦特別3.Location = New System.Drawing.Point(811, 150)
        Me.txt寡婦特別3.Name = "txt寡婦特別3"
        Me.txt寡婦特別3.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別3.TabIndex = 41
        Me.txt寡婦特別3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫3
        '
        Me.txt寡夫3.Location = New System.Drawing.Point(872, 150)
        Me.txt寡夫3.Name = "txt寡夫3"
        Me.txt寡夫3.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫3.TabIndex = 42
        Me.txt寡夫3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生3
        '
        Me.txt勤労学生3.Location = New System.Drawing.Point(933, 150)
        Me.txt勤労学生3.Name = "txt勤労学生3"
        Me.txt勤労学生3.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生3.TabIndex = 43
        Me.txt勤労学生3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名4
        '
        Me.txt氏名4.Location = New System.Drawing.Point(20, 180)
        Me.txt氏名4.Name = "txt氏名4"
        Me.txt氏名4.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名4.ReadOnly = True
        Me.txt氏名4.TabStop = False
        '
        'txt基礎控除4
        '
        Me.txt基礎控除4.Location = New System.Drawing.Point(140, 180)
        Me.txt基礎控除4.Name = "txt基礎控除4"
        Me.txt基礎控除4.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除4.TabIndex = 44
        Me.txt基礎控除4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般4
        '
        Me.txt配偶者一般4.Location = New System.Drawing.Point(201, 180)
        Me.txt配偶者一般4.Name = "txt配偶者一般4"
        Me.txt配偶者一般4.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般4.TabIndex = 45
        Me.txt配偶者一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人4
        '
        Me.txt配偶者老人4.Location = New System.Drawing.Point(262, 180)
        Me.txt配偶者老人4.Name = "txt配偶者老人4"
        Me.txt配偶者老人4.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人4.TabIndex = 46
        Me.txt配偶者老人4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般4
        '
        Me.txt扶養控除一般4.Location = New System.Drawing.Point(323, 180)
        Me.txt扶養控除一般4.Name = "txt扶養控除一般4"
        Me.txt扶養控除一般4.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般4.TabIndex = 47
        Me.txt扶養控除一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定4
        '
        Me.txt扶養控除特定4.Location = New System.Drawing.Point(384, 180)
        Me.txt扶養控除特定4.Name = "txt扶養控除特定4"
        Me.txt扶養控除特定4.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定4.TabIndex = 48
        Me.txt扶養控除特定4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外4
        '
        Me.txt扶養控除老人同居以外4.Location = New System.Drawing.Point(445, 180)
        Me.txt扶養控除老人同居以外4.Name = "txt扶養控除老人同居以外4"
        Me.txt扶養控除老人同居以外4.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外4.TabIndex = 49
        Me.txt扶養控除老人同居以外4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居4
        '
        Me.txt扶養控除老人同居4.Location = New System.Drawing.Point(506, 180)
        Me.txt扶養控除老人同居4.Name = "txt扶養控除老人同居4"
        Me.txt扶養控除老人同居4.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居4.TabIndex = 50
        Me.txt扶養控除老人同居4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般4
        '
        Me.txt障害者一般4.Location = New System.Drawing.Point(567, 180)
        Me.txt障害者一般4.Name = "txt障害者一般4"
        Me.txt障害者一般4.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般4.TabIndex = 51
        Me.txt障害者一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別4
        '
        Me.txt障害者特別4.Location = New System.Drawing.Point(628, 180)
        Me.txt障害者特別4.Name = "txt障害者特別4"
        Me.txt障害者特別4.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別4.TabIndex = 52
        Me.txt障害者特別4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別4
        '
        Me.txt障害者同居特別4.Location = New System.Drawing.Point(689, 180)
        Me.txt障害者同居特別4.Name = "txt障害者同居特別4"
        Me.txt障害者同居特別4.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別4.TabIndex = 53
        Me.txt障害者同居特別4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般4
        '
        Me.txt寡婦一般4.Location = New System.Drawing.Point(750, 180)
        Me.txt寡婦一般4.Name = "txt寡婦一般4"
        Me.txt寡婦一般4.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般4.TabIndex = 54
        Me.txt寡婦一般4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別4
        '
        Me.txt寡婦特別4.Location = New System.Drawing.Point(811, 180)
        Me.txt寡婦特別4.Name = "txt寡婦特別4"
        Me.txt寡婦特別4.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別4.TabIndex = 55
        Me.txt寡婦特別4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫4
        '
        Me.txt寡夫4.Location = New System.Drawing.Point(872, 180)
        Me.txt寡夫4.Name = "txt寡夫4"
        Me.txt寡夫4.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫4.TabIndex = 56
        Me.txt寡夫4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生4
        '
        Me.txt勤労学生4.Location = New System.Drawing.Point(933, 180)
        Me.txt勤労学生4.Name = "txt勤労学生4"
        Me.txt勤労学生4.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生4.TabIndex = 57
        Me.txt勤労学生4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名5
        '
        Me.txt氏名5.Location = New System.Drawing.Point(20, 210)
        Me.txt氏名5.Name = "txt氏名5"
        Me.txt氏名5.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名5.ReadOnly = True
        Me.txt氏名5.TabStop = False
        '
        'txt基礎控除5
        '
        Me.txt基礎控除5.Location = New System.Drawing.Point(140, 210)
        Me.txt基礎控除5.Name = "txt基礎控除5"
        Me.txt基礎控除5.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除5.TabIndex = 58
        Me.txt基礎控除5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般5
        '
        Me.txt配偶者一般5.Location = New System.Drawing.Point(201, 210)
        Me.txt配偶者一般5.Name = "txt配偶者一般5"
        Me.txt配偶者一般5.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般5.TabIndex = 59
        Me.txt配偶者一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人5
        '
        Me.txt配偶者老人5.Location = New System.Drawing.Point(262, 210)
        Me.txt配偶者老人5.Name = "txt配偶者老人5"
        Me.txt配偶者老人5.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人5.TabIndex = 60
        Me.txt配偶者老人5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般5
        '
        Me.txt扶養控除一般5.Location = New System.Drawing.Point(323, 210)
        Me.txt扶養控除一般5.Name = "txt扶養控除一般5"
        Me.txt扶養控除一般5.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般5.TabIndex = 61
        Me.txt扶養控除一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定5
        '
        Me.txt扶養控除特定5.Location = New System.Drawing.Point(384, 210)
        Me.txt扶養控除特定5.Name = "txt扶養控除特定5"
        Me.txt扶養控除特定5.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定5.TabIndex = 62
        Me.txt扶養控除特定5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外5
        '
        Me.txt扶養控除老人同居以外5.Location = New System.Drawing.Point(445, 210)
        Me.txt扶養控除老人同居以外5.Name = "txt扶養控除老人同居以外5"
        Me.txt扶養控除老人同居以外5.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外5.TabIndex = 63
        Me.txt扶養控除老人同居以外5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居5
        '
        Me.txt扶養控除老人同居5.Location = New System.Drawing.Point(506, 210)
        Me.txt扶養控除老人同居5.Name = "txt扶養控除老人同居5"
        Me.txt扶養控除老人同居5.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居5.TabIndex = 64
        Me.txt扶養控除老人同居5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般5
        '
        Me.txt障害者一般5.Location = New System.Drawing.Point(567, 210)
        Me.txt障害者一般5.Name = "txt障害者一般5"
        Me.txt障害者一般5.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般5.TabIndex = 65
        Me.txt障害者一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別5
        '
        Me.txt障害者特別5.Location = New System.Drawing.Point(628, 210)
        Me.txt障害者特別5.Name = "txt障害者特別5"
        Me.txt障害者特別5.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別5.TabIndex = 66
        Me.txt障害者特別5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別5
        '
        Me.txt障害者同居特別5.Location = New System.Drawing.Point(689, 210)
        Me.txt障害者同居特別5.Name = "txt障害者同居特別5"
        Me.txt障害者同居特別5.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別5.TabIndex = 67
        Me.txt障害者同居特別5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般5
        '
        Me.txt寡婦一般5.Location = New System.Drawing.Point(750, 210)
        Me.txt寡婦一般5.Name = "txt寡婦一般5"
        Me.txt寡婦一般5.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般5.TabIndex = 68
        Me.txt寡婦一般5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別5
        '
        Me.txt寡婦特別5.Location = New System.Drawing.Point(811, 210)
        Me.txt寡婦特別5.Name = "txt寡婦特別5"
        Me.txt寡婦特別5.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別5.TabIndex = 69
        Me.txt寡婦特別5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫5
        '
        Me.txt寡夫5.Location = New System.Drawing.Point(872, 210)
        Me.txt寡夫5.Name = "txt寡夫5"
        Me.txt寡夫5.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫5.TabIndex = 70
        Me.txt寡夫5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生5
        '
        Me.txt勤労学生5.Location = New System.Drawing.Point(933, 210)
        Me.txt勤労学生5.Name = "txt勤労学生5"
        Me.txt勤労学生5.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生5.TabIndex = 71
        Me.txt勤労学生5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名6
        '
        Me.txt氏名6.Location = New System.Drawing.Point(20, 240)
        Me.txt氏名6.Name = "txt氏名6"
        Me.txt氏名6.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名6.ReadOnly = True
        Me.txt氏名6.TabStop = False
        '
        'txt基礎控除6
        '
        Me.txt基礎控除6.Location = New System.Drawing.Point(140, 240)
        Me.txt基礎控除6.Name = "txt基礎控除6"
        Me.txt基礎控除6.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除6.TabIndex = 72
        Me.txt基礎控除6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般6
        '
        Me.txt配偶者一般6.Location = New System.Drawing.Point(201, 240)
        Me.txt配偶者一般6.Name = "txt配偶者一般6"
        Me.txt配偶者一般6.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般6.TabIndex = 73
        Me.txt配偶者一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人6
        '
        Me.txt配偶者老人6.Location = New System.Drawing.Point(262, 240)
        Me.txt配偶者老人6.Name = "txt配偶者老人6"
        Me.txt配偶者老人6.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人6.TabIndex = 74
        Me.txt配偶者老人6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般6
        '
        Me.txt扶養控除一般6.Location = New System.Drawing.Point(323, 240)
        Me.txt扶養控除一般6.Name = "txt扶養控除一般6"
        Me.txt扶養控除一般6.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般6.TabIndex = 75
        Me.txt扶養控除一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定6
        '
        Me.txt扶養控除特定6.Location = New System.Drawing.Point(384, 240)
        Me.txt扶養控除特定6.Name = "txt扶養控除特定6"
        Me.txt扶養控除特定6.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定6.TabIndex = 76
        Me.txt扶養控除特定6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外6
        '
        Me.txt扶養控除老人同居以外6.Location = New System.Drawing.Point(445, 240)
        Me.txt扶養控除老人同居以外6.Name = "txt扶養控除老人同居以外6"
        Me.txt扶養控除老人同居以外6.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外6.TabIndex = 77
        Me.txt扶養控除老人同居以外6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居6
        '
        Me.txt扶養控除老人同居6.Location = New System.Drawing.Point(506, 240)
        Me.txt扶養控除老人同居6.Name = "txt扶養控除老人同居6"
        Me.txt扶養控除老人同居6.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居6.TabIndex = 78
        Me.txt扶養控除老人同居6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般6
        '
        Me.txt障害者一般6.Location = New System.Drawing.Point(567, 240)
        Me.txt障害者一般6.Name = "txt障害者一般6"
        Me.txt障害者一般6.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般6.TabIndex = 79
        Me.txt障害者一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別6
        '
        Me.txt障害者特別6.Location = New System.Drawing.Point(628, 240)
        Me.txt障害者特別6.Name = "txt障害者特別6"
        Me.txt障害者特別6.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別6.TabIndex = 80
        Me.txt障害者特別6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別6
        '
        Me.txt障害者同居特別6.Location = New System.Drawing.Point(689, 240)
        Me.txt障害者同居特別6.Name = "txt障害者同居特別6"
        Me.txt障害者同居特別6.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別6.TabIndex = 81
        Me.txt障害者同居特別6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般6
        '
        Me.txt寡婦一般6.Location = New System.Drawing.Point(750, 240)
        Me.txt寡婦一般6.Name = "txt寡婦一般6"
        Me.txt寡婦一般6.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般6.TabIndex = 82
        Me.txt寡婦一般6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別6
        '
        Me.txt寡婦特別6.Location = New System.Drawing.Point(811, 240)
        Me.txt寡婦特別6.Name = "txt寡婦特別6"
        Me.txt寡婦特別6.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別6.TabIndex = 83
        Me.txt寡婦特別6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫6
        '
        Me.txt寡夫6.Location = New System.Drawing.Point(872, 240)
        Me.txt寡夫6.Name = "txt寡夫6"
        Me.txt寡夫6.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫6.TabIndex = 84
        Me.txt寡夫6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生6
        '
        Me.txt勤労学生6.Location = New System.Drawing.Point(933, 240)
        Me.txt勤労学生6.Name = "txt勤労学生6"
        Me.txt勤労学生6.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生6.TabIndex = 85
        Me.txt勤労学生6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名7
        '
        Me.txt氏名7.Location = New System.Drawing.Point(20, 270)
        Me.txt氏名7.Name = "txt氏名7"
        Me.txt氏名7.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名7.ReadOnly = True
        Me.txt氏名7.TabStop = False
        '
        'txt基礎控除7
        '
        Me.txt基礎控除7.Location = New System.Drawing.Point(140, 270)
        Me.txt基礎控除7.Name = "txt基礎控除7"
        Me.txt基礎控除7.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除7.TabIndex = 86
        Me.txt基礎控除7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般7
        '
        Me.txt配偶者一般7.Location = New System.Drawing.Point(201, 270)
        Me.txt配偶者一般7.Name = "txt配偶者一般7"
        Me.txt配偶者一般7.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般7.TabIndex = 87
        Me.txt配偶者一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人7
        '
        Me.txt配偶者老人7.Location = New System.Drawing.Point(262, 270)
        Me.txt配偶者老人7.Name = "txt配偶者老人7"
        Me.txt配偶者老人7.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人7.TabIndex = 88
        Me.txt配偶者老人7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般7
        '
        Me.txt扶養控除一般7.Location = New System.Drawing.Point(323, 270)
        Me.txt扶養控除一般7.Name = "txt扶養控除一般7"
        Me.txt扶養控除一般7.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般7.TabIndex = 89
        Me.txt扶養控除一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定7
        '
        Me.txt扶養控除特定7.Location = New System.Drawing.Point(384, 270)
        Me.txt扶養控除特定7.Name = "txt扶養控除特定7"
        Me.txt扶養控除特定7.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定7.TabIndex = 90
        Me.txt扶養控除特定7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外7
        '
        Me.txt扶養控除老人同居以外7.Location = New System.Drawing.Point(445, 270)
        Me.txt扶養控除老人同居以外7.Name = "txt扶養控除老人同居以外7"
        Me.txt扶養控除老人同居以外7.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外7.TabIndex = 91
        Me.txt扶養控除老人同居以外7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居7
        '
        Me.txt扶養控除老人同居7.Location = New System.Drawing.Point(506, 270)
        Me.txt扶養控除老人同居7.Name = "txt扶養控除老人同居7"
        Me.txt扶養控除老人同居7.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居7.TabIndex = 92
        Me.txt扶養控除老人同居7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般7
        '
        Me.txt障害者一般7.Location = New System.Drawing.Point(567, 270)
        Me.txt障害者一般7.Name = "txt障害者一般7"
        Me.txt障害者一般7.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般7.TabIndex = 93
        Me.txt障害者一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別7
        '
        Me.txt障害者特別7.Location = New System.Drawing.Point(628, 270)
        Me.txt障害者特別7.Name = "txt障害者特別7"
        Me.txt障害者特別7.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別7.TabIndex = 94
        Me.txt障害者特別7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別7
        '
        Me.txt障害者同居特別7.Location = New System.Drawing.Point(689, 270)
        Me.txt障害者同居特別7.Name = "txt障害者同居特別7"
        Me.txt障害者同居特別7.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別7.TabIndex = 95
        Me.txt障害者同居特別7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般7
        '
        Me.txt寡婦一般7.Location = New System.Drawing.Point(750, 270)
        Me.txt寡婦一般7.Name = "txt寡婦一般7"
        Me.txt寡婦一般7.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般7.TabIndex = 96
        Me.txt寡婦一般7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別7
        '
        Me.txt寡婦特別7.Location = New System.Drawing.Point(811, 270)
        Me.txt寡婦特別7.Name = "txt寡婦特別7"
        Me.txt寡婦特別7.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別7.TabIndex = 97
        Me.txt寡婦特別7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫7
        '
        Me.txt寡夫7.Location = New System.Drawing.Point(872, 270)
        Me.txt寡夫7.Name = "txt寡夫7"
        Me.txt寡夫7.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫7.TabIndex = 98
        Me.txt寡夫7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生7
        '
        Me.txt勤労学生7.Location = New System.Drawing.Point(933, 270)
        Me.txt勤労学生7.Name = "txt勤労学生7"
        Me.txt勤労学生7.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生7.TabIndex = 99
        Me.txt勤労学生7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名8
        '
        Me.txt氏名8.Location = New System.Drawing.Point(20, 300)
        Me.txt氏名8.Name = "txt氏名8"
        Me.txt氏名8.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名8.ReadOnly = True
        Me.txt氏名8.TabStop = False
        '
        'txt基礎控除8
        '
        Me.txt基礎控除8.Location = New System.Drawing.Point(140, 300)
        Me.txt基礎控除8.Name = "txt基礎控除8"
        Me.txt基礎控除8.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除8.TabIndex = 100
        Me.txt基礎控除8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般8
        '
        Me.txt配偶者一般8.Location = New System.Drawing.Point(201, 300)
        Me.txt配偶者一般8.Name = "txt配偶者一般8"
        Me.txt配偶者一般8.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般8.TabIndex = 101
        Me.txt配偶者一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人8
        '
        Me.txt配偶者老人8.Location = New System.Drawing.Point(262, 300)
        Me.txt配偶者老人8.Name = "txt配偶者老人8"
        Me.txt配偶者老人8.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人8.TabIndex = 102
        Me.txt配偶者老人8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般8
        '
        Me.txt扶養控除一般8.Location = New System.Drawing.Point(323, 300)
        Me.txt扶養控除一般8.Name = "txt扶養控除一般8"
        Me.txt扶養控除一般8.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般8.TabIndex = 103
        Me.txt扶養控除一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定8
        '
        Me.txt扶養控除特定8.Location = New System.Drawing.Point(384, 300)
        Me.txt扶養控除特定8.Name = "txt扶養控除特定8"
        Me.txt扶養控除特定8.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定8.TabIndex = 104
        Me.txt扶養控除特定8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外8
        '
        Me.txt扶養控除老人同居以外8.Location = New System.Drawing.Point(445, 300)
        Me.txt扶養控除老人同居以外8.Name = "txt扶養控除老人同居以外8"
        Me.txt扶養控除老人同居以外8.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外8.TabIndex = 105
        Me.txt扶養控除老人同居以外8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居8
        '
        Me.txt扶養控除老人同居8.Location = New System.Drawing.Point(506, 300)
        Me.txt扶養控除老人同居8.Name = "txt扶養控除老人同居8"
        Me.txt扶養控除老人同居8.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居8.TabIndex = 106
        Me.txt扶養控除老人同居8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般8
        '
        Me.txt障害者一般8.Location = New System.Drawing.Point(567, 300)
        Me.txt障害者一般8.Name = "txt障害者一般8"
        Me.txt障害者一般8.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般8.TabIndex = 107
        Me.txt障害者一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別8
        '
        Me.txt障害者特別8.Location = New System.Drawing.Point(628, 300)
        Me.txt障害者特別8.Name = "txt障害者特別8"
        Me.txt障害者特別8.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別8.TabIndex = 108
        Me.txt障害者特別8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別8
        '
        Me.txt障害者同居特別8.Location = New System.Drawing.Point(689, 300)
        Me.txt障害者同居特別8.Name = "txt障害者同居特別8"
        Me.txt障害者同居特別8.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別8.TabIndex = 109
        Me.txt障害者同居特別8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般8
        '
        Me.txt寡婦一般8.Location = New System.Drawing.Point(750, 300)
        Me.txt寡婦一般8.Name = "txt寡婦一般8"
        Me.txt寡婦一般8.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般8.TabIndex = 110
        Me.txt寡婦一般8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別8
        '
        Me.txt寡婦特別8.Location = New System.Drawing.Point(811, 300)
        Me.txt寡婦特別8.Name = "txt寡婦特別8"
        Me.txt寡婦特別8.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別8.TabIndex = 111
        Me.txt寡婦特別8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫8
        '
        Me.txt寡夫8.Location = New System.Drawing.Point(872, 300)
        Me.txt寡夫8.Name = "txt寡夫8"
        Me.txt寡夫8.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫8.TabIndex = 112
        Me.txt寡夫8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生8
        '
        Me.txt勤労学生8.Location = New System.Drawing.Point(933, 300)
        Me.txt勤労学生8.Name = "txt勤労学生8"
        Me.txt勤労学生8.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生8.TabIndex = 113
        Me.txt勤労学生8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名9
        '
        Me.txt氏名9.Location = New System.Drawing.Point(20, 330)
        Me.txt氏名9.Name = "txt氏名9"
        Me.txt氏名9.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名9.ReadOnly = True
        Me.txt氏名9.TabStop = False
        '
        'txt基礎控除9
        '
        Me.txt基礎控除9.Location = New System.Drawing.Point(140, 330)
        Me.txt基礎控除9.Name = "txt基礎控除9"
        Me.txt基礎控除9.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除9.TabIndex = 114
        Me.txt基礎控除9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般9
        '
        Me.txt配偶者一般9.Location = New System.Drawing.Point(201, 330)
        Me.txt配偶者一般9.Name = "txt配偶者一般9"
        Me.txt配偶者一般9.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般9.TabIndex = 115
        Me.txt配偶者一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人9
        '
        Me.txt配偶者老人9.Location = New System.Drawing.Point(262, 330)
        Me.txt配偶者老人9.Name = "txt配偶者老人9"
        Me.txt配偶者老人9.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人9.TabIndex = 116
        Me.txt配偶者老人9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般9
        '
        Me.txt扶養控除一般9.Location = New System.Drawing.Point(323, 330)
        Me.txt扶養控除一般9.Name = "txt扶養控除一般9"
        Me.txt扶養控除一般9.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般9.TabIndex = 117
        Me.txt扶養控除一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定9
        '
        Me.txt扶養控除特定9.Location = New System.Drawing.Point(384, 330)
        Me.txt扶養控除特定9.Name = "txt扶養控除特定9"
        Me.txt扶養控除特定9.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定9.TabIndex = 118
        Me.txt扶養控除特定9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外9
        '
        Me.txt扶養控除老人同居以外9.Location = New System.Drawing.Point(445, 330)
        Me.txt扶養控除老人同居以外9.Name = "txt扶養控除老人同居以外9"
        Me.txt扶養控除老人同居以外9.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外9.TabIndex = 119
        Me.txt扶養控除老人同居以外9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居9
        '
        Me.txt扶養控除老人同居9.Location = New System.Drawing.Point(506, 330)
        Me.txt扶養控除老人同居9.Name = "txt扶養控除老人同居9"
        Me.txt扶養控除老人同居9.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居9.TabIndex = 120
        Me.txt扶養控除老人同居9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般9
        '
        Me.txt障害者一般9.Location = New System.Drawing.Point(567, 330)
        Me.txt障害者一般9.Name = "txt障害者一般9"
        Me.txt障害者一般9.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般9.TabIndex = 121
        Me.txt障害者一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別9
        '
        Me.txt障害者特別9.Location = New System.Drawing.Point(628, 330)
        Me.txt障害者特別9.Name = "txt障害者特別9"
        Me.txt障害者特別9.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別9.TabIndex = 122
        Me.txt障害者特別9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別9
        '
        Me.txt障害者同居特別9.Location = New System.Drawing.Point(689, 330)
        Me.txt障害者同居特別9.Name = "txt障害者同居特別9"
        Me.txt障害者同居特別9.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別9.TabIndex = 123
        Me.txt障害者同居特別9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般9
        '
        Me.txt寡婦一般9.Location = New System.Drawing.Point(750, 330)
        Me.txt寡婦一般9.Name = "txt寡婦一般9"
        Me.txt寡婦一般9.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般9.TabIndex = 124
        Me.txt寡婦一般9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別9
        '
        Me.txt寡婦特別9.Location = New System.Drawing.Point(811, 330)
        Me.txt寡婦特別9.Name = "txt寡婦特別9"
        Me.txt寡婦特別9.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別9.TabIndex = 125
        Me.txt寡婦特別9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫9
        '
        Me.txt寡夫9.Location = New System.Drawing.Point(872, 330)
        Me.txt寡夫9.Name = "txt寡夫9"
        Me.txt寡夫9.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫9.TabIndex = 126
        Me.txt寡夫9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生9
        '
        Me.txt勤労学生9.Location = New System.Drawing.Point(933, 330)
        Me.txt勤労学生9.Name = "txt勤労学生9"
        Me.txt勤労学生9.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生9.TabIndex = 127
        Me.txt勤労学生9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt氏名10
        '
        Me.txt氏名10.Location = New System.Drawing.Point(20, 360)
        Me.txt氏名10.Name = "txt氏名10"
        Me.txt氏名10.Size = New System.Drawing.Size(110, 19)
        Me.txt氏名10.ReadOnly = True
        Me.txt氏名10.TabStop = False
        '
        'txt基礎控除10
        '
        Me.txt基礎控除10.Location = New System.Drawing.Point(140, 360)
        Me.txt基礎控除10.Name = "txt基礎控除10"
        Me.txt基礎控除10.Size = New System.Drawing.Size(55, 19)
        Me.txt基礎控除10.TabIndex = 128
        Me.txt基礎控除10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者一般10
        '
        Me.txt配偶者一般10.Location = New System.Drawing.Point(201, 360)
        Me.txt配偶者一般10.Name = "txt配偶者一般10"
        Me.txt配偶者一般10.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者一般10.TabIndex = 129
        Me.txt配偶者一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者老人10
        '
        Me.txt配偶者老人10.Location = New System.Drawing.Point(262, 360)
        Me.txt配偶者老人10.Name = "txt配偶者老人10"
        Me.txt配偶者老人10.Size = New System.Drawing.Size(55, 19)
        Me.txt配偶者老人10.TabIndex = 130
        Me.txt配偶者老人10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除一般10
        '
        Me.txt扶養控除一般10.Location = New System.Drawing.Point(323, 360)
        Me.txt扶養控除一般10.Name = "txt扶養控除一般10"
        Me.txt扶養控除一般10.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除一般10.TabIndex = 131
        Me.txt扶養控除一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除特定10
        '
        Me.txt扶養控除特定10.Location = New System.Drawing.Point(384, 360)
        Me.txt扶養控除特定10.Name = "txt扶養控除特定10"
        Me.txt扶養控除特定10.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除特定10.TabIndex = 132
        Me.txt扶養控除特定10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居以外10
        '
        Me.txt扶養控除老人同居以外10.Location = New System.Drawing.Point(445, 360)
        Me.txt扶養控除老人同居以外10.Name = "txt扶養控除老人同居以外10"
        Me.txt扶養控除老人同居以外10.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居以外10.TabIndex = 133
        Me.txt扶養控除老人同居以外10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt扶養控除老人同居10
        '
        Me.txt扶養控除老人同居10.Location = New System.Drawing.Point(506, 360)
        Me.txt扶養控除老人同居10.Name = "txt扶養控除老人同居10"
        Me.txt扶養控除老人同居10.Size = New System.Drawing.Size(55, 19)
        Me.txt扶養控除老人同居10.TabIndex = 134
        Me.txt扶養控除老人同居10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者一般10
        '
        Me.txt障害者一般10.Location = New System.Drawing.Point(567, 360)
        Me.txt障害者一般10.Name = "txt障害者一般10"
        Me.txt障害者一般10.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者一般10.TabIndex = 135
        Me.txt障害者一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者特別10
        '
        Me.txt障害者特別10.Location = New System.Drawing.Point(628, 360)
        Me.txt障害者特別10.Name = "txt障害者特別10"
        Me.txt障害者特別10.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者特別10.TabIndex = 136
        Me.txt障害者特別10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt障害者同居特別10
        '
        Me.txt障害者同居特別10.Location = New System.Drawing.Point(689, 360)
        Me.txt障害者同居特別10.Name = "txt障害者同居特別10"
        Me.txt障害者同居特別10.Size = New System.Drawing.Size(55, 19)
        Me.txt障害者同居特別10.TabIndex = 137
        Me.txt障害者同居特別10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦一般10
        '
        Me.txt寡婦一般10.Location = New System.Drawing.Point(750, 360)
        Me.txt寡婦一般10.Name = "txt寡婦一般10"
        Me.txt寡婦一般10.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦一般10.TabIndex = 138
        Me.txt寡婦一般10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦特別10
        '
        Me.txt寡婦特別10.Location = New System.Drawing.Point(811, 360)
        Me.txt寡婦特別10.Name = "txt寡婦特別10"
        Me.txt寡婦特別10.Size = New System.Drawing.Size(55, 19)
        Me.txt寡婦特別10.TabIndex = 139
        Me.txt寡婦特別10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡夫10
        '
        Me.txt寡夫10.Location = New System.Drawing.Point(872, 360)
        Me.txt寡夫10.Name = "txt寡夫10"
        Me.txt寡夫10.Size = New System.Drawing.Size(55, 19)
        Me.txt寡夫10.TabIndex = 140
        Me.txt寡夫10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt勤労学生10
        '
        Me.txt勤労学生10.Location = New System.Drawing.Point(933, 360)
        Me.txt勤労学生10.Name = "txt勤労学生10"
        Me.txt勤労学生10.Size = New System.Drawing.Size(55, 19)
        Me.txt勤労学生10.TabIndex = 141
        Me.txt勤労学生10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '扶養控除等異動申告書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1010, 420)
        Me.Controls.Add(Me.txt勤労学生10)
        Me.Controls.Add(Me.txt寡夫10)
        Me.Controls.Add(Me.txt寡婦特別10)
        Me.Controls.Add(Me.txt寡婦一般10)
        Me.Controls.Add(Me.txt障害者同居特別10)
        Me.Controls.Add(Me.txt障害者特別10)
        Me.Controls.Add(Me.txt障害者一般10)
        Me.Controls.Add(Me.txt扶養控除老人同居10)
        Me.Controls.Add(Me.txt扶養控除老人同居以外10)
        Me.Controls.Add(Me.txt扶養控除特定10)
        Me.Controls.Add(Me.txt扶養控除一般10)
        Me.Controls.Add(Me.txt配偶者老人10)
        Me.Controls.Add(Me.txt配偶者一般10)
        Me.Controls.Add(Me.txt基礎控除10)
        Me.Controls.Add(Me.txt氏名10)
        Me.Controls.Add(Me.txt勤労学生9)
        Me.Controls.Add(Me.txt寡夫9)
        Me.Controls.Add(Me.txt寡婦特別9)
        Me.Controls.Add(Me.txt寡婦一般9)
        Me.Controls.Add(Me.txt障害者同居特別9)
        Me.Controls.Add(Me.txt障害者特別9)
        Me.Controls.Add(Me.txt障害者一般9)
        Me.Controls.Add(Me.txt扶養控除老人同居9)
        Me.Controls.Add(Me.txt扶養控除老人同居以外9)
        Me.Controls.Add(Me.txt扶養控除特定9)
        Me.Controls.Add(Me.txt扶養控除一般9)
        Me.Controls.Add(Me.txt配偶者老人9)
        Me.Controls.Add(Me.txt配偶者一般9)
        Me.Controls.Add(Me.txt基礎控除9)
        Me.Controls.Add(Me.txt氏名9)
        Me.Controls.Add(Me.txt勤労学生8)
        Me.Controls.Add(Me.txt寡夫8)
        Me.Controls.Add(Me.txt寡婦特別8)
        Me.Controls.Add(Me.txt寡婦一般8)
        Me.Controls.Add(Me.txt障害者同居特別8)
        Me.Controls.Add(Me.txt障害者特別8)
        Me.Controls.Add(Me.txt障害者一般8)
        Me.Controls.Add(Me.txt扶養控除老人同居8)
        Me.Controls.Add(Me.txt扶養控除老人同居以外8)
        Me.Controls.Add(Me.txt扶養控除特定8)
        Me.Controls.Add(Me.txt扶養控除一般8)
        Me.Controls.Add(Me.txt配偶者老人8)
        Me.Controls.Add(Me.txt配偶者一般8)
        Me.Controls.Add(Me.txt基礎控除8)
        Me.Controls.Add(Me.txt氏名8)
        Me.Controls.Add(Me.txt勤労学生7)
        Me.Controls.Add(Me.txt寡夫7)
        Me.Controls.Add(Me.txt寡婦特別7)
        Me.Controls.Add(Me.txt寡婦一般7)
        Me.Controls.Add(Me.txt障害者同居特別7)
        Me.Controls.Add(Me.txt障害者特別7)
        Me.Controls.Add(Me.txt障害者一般7)
        Me.Controls.Add(Me.txt扶養控除老人同居7)
        Me.Controls.Add(Me.txt扶養控除老人同居以外7)
        Me.Controls.Add(Me.txt扶養控除特定7)
        Me.Controls.Add(Me.txt扶養控除一般7)
        Me.Controls.Add(Me.txt配偶者老人7)
        Me.Controls.Add(Me.txt配偶者一般7)
        Me.Controls.Add(Me.txt基礎控除7)
        Me.Controls.Add(Me.txt氏名7)
        Me.Controls.Add(Me.txt勤労学生6)
        Me.Controls.Add(Me.txt寡夫6)
        Me.Controls.Add(Me.txt寡婦特別6)
        Me.Controls.Add(Me.txt寡婦一般6)
        Me.Controls.Add(Me.txt障害者同居特別6)
        Me.Controls.Add(Me.txt障害者特別6)
        Me.Controls.Add(Me.txt障害者一般6)
        Me.Controls.Add(Me.txt扶養控除老人同居6)
        Me.Controls.Add(Me.txt扶養控除老人同居以外6)
        Me.Controls.Add(Me.txt扶養控除特定6)
        Me.Controls.Add(Me.txt扶養控除一般6)
        Me.Controls.Add(Me.txt配偶者老人6)
        Me.Controls.Add(Me.txt配偶者一般6)
        Me.Controls.Add(Me.txt基礎控除6)
        Me.Controls.Add(Me.txt氏名6)
        Me.Controls.Add(Me.txt勤労学生5)
        Me.Controls.Add(Me.txt寡夫5)
        Me.Controls.Add(Me.txt寡婦特別5)
        Me.Controls.Add(Me.txt寡婦一般5)
        Me.Controls.Add(Me.txt障害者同居特別5)
        Me.Controls.Add(Me.txt障害者特別5)
        Me.Controls.Add(Me.txt障害者一般5)
        Me.Controls.Add(Me.txt扶養控除老人同居5)
        Me.Controls.Add(Me.txt扶養控除老人同居以外5)
        Me.Controls.Add(Me.txt扶養控除特定5)
        Me.Controls.Add(Me.txt扶養控除一般5)
        Me.Controls.Add(Me.txt配偶者老人5)
        Me.Controls.Add(Me.txt配偶者一般5)
        Me.Controls.Add(Me.txt基礎控除5)
        Me.Controls.Add(Me.txt氏名5)
        Me.Controls.Add(Me.txt勤労学生4)
        Me.Controls.Add(Me.txt寡夫4)
        Me.Controls.Add(Me.txt寡婦特別4)
        Me.Controls.Add(Me.txt寡婦一般4)
        Me.Controls.Add(Me.txt障害者同居特別4)
        Me.Controls.Add(Me.txt障害者特別4)
        Me.Controls.Add(Me.txt障害者一般4)
        Me.Controls.Add(Me.txt扶養控除老人同居4)
        Me.Controls.Add(Me.txt扶養控除老人同居以外4)
        Me.Controls.Add(Me.txt扶養控除特定4)
        Me.Controls.Add(Me.txt扶養控除一般4)
        Me.Controls.Add(Me.txt配偶者老人4)
        Me.Controls.Add(Me.txt配偶者一般4)
        Me.Controls.Add(Me.txt基礎控除4)
        Me.Controls.Add(Me.txt氏名4)
        Me.Controls.Add(Me.txt勤労学生3)
        Me.Controls.Add(Me.txt寡夫3)
        Me.Controls.Add(Me.txt寡婦特別3)
        Me.Controls.Add(Me.txt寡婦一般3)
        Me.Controls.Add(Me.txt障害者同居特別3)
        Me.Controls.Add(Me.txt障害者特別3)
        Me.Controls.Add(Me.txt障害者一般3)
        Me.Controls.Add(Me.txt扶養控除老人同居3)
        Me.Controls.Add(Me.txt扶養控除老人同居以外3)
        Me.Controls.Add(Me.txt扶養控除特定3)
        Me.Controls.Add(Me.txt扶養控除一般3)
        Me.Controls.Add(Me.txt配偶者老人3)
        Me.Controls.Add(Me.txt配偶者一般3)
        Me.Controls.Add(Me.txt基礎控除3)
        Me.Controls.Add(Me.txt氏名3)
        Me.Controls.Add(Me.txt勤労学生2)
        Me.Controls.Add(Me.txt寡夫2)
        Me.Controls.Add(Me.txt寡婦特別2)
        Me.Controls.Add(Me.txt寡婦一般2)
        Me.Controls.Add(Me.txt障害者同居特別2)
        Me.Controls.Add(Me.txt障害者特別2)
        Me.Controls.Add(Me.txt障害者一般2)
        Me.Controls.Add(Me.txt扶養控除老人同居2)
        Me.Controls.Add(Me.txt扶養控除老人同居以外2)
        Me.Controls.Add(Me.txt扶養控除特定2)
        Me.Controls.Add(Me.txt扶養控除一般2)
        Me.Controls.Add(Me.txt配偶者老人2)
        Me.Controls.Add(Me.txt配偶者一般2)
        Me.Controls.Add(Me.txt基礎控除2)
        Me.Controls.Add(Me.txt氏名2)
        Me.Controls.Add(Me.txt勤労学生1)
        Me.Controls.Add(Me.txt寡夫1)
        Me.Controls.Add(Me.txt寡婦特別1)
        Me.Controls.Add(Me.txt寡婦一般1)
        Me.Controls.Add(Me.txt障害者同居特別1)
        Me.Controls.Add(Me.txt障害者特別1)
        Me.Controls.Add(Me.txt障害者一般1)
        Me.Controls.Add(Me.txt扶養控除老人同居1)
        Me.Controls.Add(Me.txt扶養控除老人同居以外1)
        Me.Controls.Add(Me.txt扶養控除特定1)
        Me.Controls.Add(Me.txt扶養控除一般1)
        Me.Controls.Add(Me.txt配偶者老人1)
        Me.Controls.Add(Me.txt配偶者一般1)
        Me.Controls.Add(Me.txt基礎控除1)
        Me.Controls.Add(Me.txt氏名1)
        Me.Controls.Add(Me.lbl勤労学生)
        Me.Controls.Add(Me.lbl寡夫)
        Me.Controls.Add(Me.lbl寡婦特別)
        Me.Controls.Add(Me.lbl寡婦一般)
        Me.Controls.Add(Me.lbl障害者同居特別)
        Me.Controls.Add(Me.lbl障害者特別)
        Me.Controls.Add(Me.lbl障害者一般)
        Me.Controls.Add(Me.lbl扶養控除老人同居)
        Me.Controls.Add(Me.lbl扶養控除老人同居以外)
        Me.Controls.Add(Me.lbl扶養控除特定)
        Me.Controls.Add(Me.lbl扶養控除一般)
        Me.Controls.Add(Me.lbl配偶者老人)
        Me.Controls.Add(Me.lbl配偶者一般)
        Me.Controls.Add(Me.lbl基礎控除)
        Me.Controls.Add(Me.lbl氏名)
        Me.Controls.Add(Me.cmd閉じる)
        Me.Controls.Add(Me.Label1)
        Me.Name = "扶養控除等異動申告書"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "扶養控除等異動申告書"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents lbl氏名 As System.Windows.Forms.Label
    Friend WithEvents lbl基礎控除 As System.Windows.Forms.Label
    Friend WithEvents lbl配偶者一般 As System.Windows.Forms.Label
    Friend WithEvents lbl配偶者老人 As System.Windows.Forms.Label
    Friend WithEvents lbl扶養控除一般 As System.Windows.Forms.Label
    Friend WithEvents lbl扶養控除特定 As System.Windows.Forms.Label
    Friend WithEvents lbl扶養控除老人同居以外 As System.Windows.Forms.Label
    Friend WithEvents lbl扶養控除老人同居 As System.Windows.Forms.Label
    Friend WithEvents lbl障害者一般 As System.Windows.Forms.Label
    Friend WithEvents lbl障害者特別 As System.Windows.Forms.Label
    Friend WithEvents lbl障害者同居特別 As System.Windows.Forms.Label
    Friend WithEvents lbl寡婦一般 As System.Windows.Forms.Label
    Friend WithEvents lbl寡婦特別 As System.Windows.Forms.Label
    Friend WithEvents lbl寡夫 As System.Windows.Forms.Label
    Friend WithEvents lbl勤労学生 As System.Windows.Forms.Label
    Friend WithEvents txt氏名1 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除1 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人1 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定1 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外1 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居1 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別1 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別1 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別1 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫1 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生1 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名2 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除2 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人2 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定2 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外2 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居2 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別2 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別2 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別2 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫2 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生2 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名3 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人3 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定3 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外3 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居3 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別3 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別3 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別3 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫3 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生3 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名4 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除4 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人4 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定4 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外4 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居4 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別4 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別4 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別4 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫4 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生4 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名5 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人5 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定5 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外5 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居5 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別5 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別5 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別5 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫5 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生5 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名6 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除6 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人6 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定6 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外6 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居6 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別6 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別6 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別6 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫6 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生6 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名7 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除7 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人7 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定7 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外7 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居7 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別7 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別7 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別7 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫7 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生7 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名8 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除8 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人8 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定8 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外8 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居8 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別8 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別8 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別8 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫8 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生8 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名9 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除9 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人9 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定9 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外9 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居9 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別9 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別9 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別9 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫9 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生9 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名10 As System.Windows.Forms.TextBox
    Friend WithEvents txt基礎控除10 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者老人10 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除特定10 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居以外10 As System.Windows.Forms.TextBox
    Friend WithEvents txt扶養控除老人同居10 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者特別10 As System.Windows.Forms.TextBox
    Friend WithEvents txt障害者同居特別10 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦特別10 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡夫10 As System.Windows.Forms.TextBox
    Friend WithEvents txt勤労学生10 As System.Windows.Forms.TextBox
End Class
