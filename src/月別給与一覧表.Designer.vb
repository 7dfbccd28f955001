<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 月別給与一覧表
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

    ''' <summary>
    ''' 一覧の欄を作る。行は項目 (氏名、就業 ... 差引支給額)、列は 1 ～ 10 人目と合計。
    ''' </summary>
    Private Function 欄(ByVal 名前 As String, ByVal 行 As Integer, ByVal 列 As Integer) As System.Windows.Forms.TextBox
        Dim t As New System.Windows.Forms.TextBox()
        t.Name = 名前
        t.Location = New System.Drawing.Point(150 + 列 * 76, 70 + 行 * 20)
        t.Size = New System.Drawing.Size(74, 19)
        If 行 > 0 Then t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Controls.Add(t)
        Return t
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        Me.実施月 = New System.Windows.Forms.Label()
        Me.cbo実施月 = New System.Windows.Forms.ComboBox()
        Me.cmd保護 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        '
        '実施月
        '
        Me.実施月.AutoSize = True
        Me.実施月.Location = New System.Drawing.Point(12, 15)
        Me.実施月.Name = "実施月"
        Me.実施月.Size = New System.Drawing.Size(60, 12)
        '
        'cbo実施月
        '
        Me.cbo実施月.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.cbo実施月.Location = New System.Drawing.Point(90, 12)
        Me.cbo実施月.Name = "cbo実施月"
        Me.cbo実施月.Size = New System.Drawing.Size(50, 20)
        Me.cbo実施月.TabIndex = 0
        '
        'cmd保護
        '
        Me.cmd保護.Location = New System.Drawing.Point(760, 8)
        Me.cmd保護.Name = "cmd保護"
        Me.cmd保護.Size = New System.Drawing.Size(60, 28)
        Me.cmd保護.TabIndex = 2
        Me.cmd保護.Text = "保" & Global.Microsoft.VisualBasic.ChrW(12288) & "護"
        '
        'RadioButton1 ～ RadioButton10 (10 人ずつのページ)
        '
        Dim ページ() As System.Windows.Forms.RadioButton = {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.RadioButton4, Me.RadioButton5, Me.RadioButton6, Me.RadioButton7, Me.RadioButton8, Me.RadioButton9, Me.RadioButton10}
        For i As Integer = 0 To 9
            ページ(i).Name = "RadioButton" & (i + 1)
            ページ(i).Text = CStr(i + 1)
            ページ(i).Location = New System.Drawing.Point(160 + i * 56, 14)
            ページ(i).Size = New System.Drawing.Size(52, 16)
            ページ(i).TabIndex = 1
            Me.Controls.Add(ページ(i))
        Next
        Me.RadioButton1.Checked = True
        '
        '見出し
        '
        Dim 項目() As String = {"氏名", "就業", "出勤", "有給休暇", "特別", "欠勤", "遅刻", "出勤時間", "残業", "深夜", "休日", "基本給", "時間外手当", "賞与", "家族手当", "業務手当", "皆勤手当", "役職手当", "課税分交通費", "基本給及び諸手当の合計", "非課税分交通費", "その他の非課税分", "非課税分賃金の合計", "健康保険料", "介護保険料", "厚生年金保険料", "雇用保険料", "社会保険料調整額", "社会保険料控除額の合計", "源泉所得税", "住民税", "積立金", "税還付", "年末調整不足額", "課税対象額", "総支給額", "税金等控除額の合計", "総控除額", "差引支給額"}
        For i As Integer = 0 To 項目.Length - 1
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Text = 項目(i), .AutoSize = True, .Location = New System.Drawing.Point(8, 73 + i * 20)})
        Next
        For i As Integer = 0 To 10
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Text = If(i < 10, CStr(i + 1), "合計"), .AutoSize = True, .Location = New System.Drawing.Point(180 + i * 76, 50)})
        Next
        '
        '一覧の欄
        '
        Me.txt氏名1 = 欄("txt氏名1", 0, 0)
        Me.txt氏名2 = 欄("txt氏名2", 0, 1)
        Me.txt氏名3 = 欄("txt氏名3", 0, 2)
        Me.txt氏名4 = 欄("txt氏名4", 0, 3)
        Me.txt氏名5 = 欄("txt氏名5", 0, 4)
        Me.txt氏名6 = 欄("txt氏名6", 0, 5)
        Me.txt氏名7 = 欄("txt氏名7", 0, 6)
        Me.txt氏名8 = 欄("txt氏名8", 0, 7)
        Me.txt氏名9 = 欄("txt氏名9", 0, 8)
        Me.txt氏名10 = 欄("txt氏名10", 0, 9)
        Me.txt就業1 = 欄("txt就業1", 1, 0)
        Me.txt就業2 = 欄("txt就業2", 1, 1)
        Me.txt就業3 = 欄("txt就業3", 1, 2)
        Me.txt就業4 = 欄("txt就業4", 1, 3)
        Me.txt就業5 = 欄("txt就業5", 1, 4)
        Me.txt就業6 = 欄("txt就業6", 1, 5)
        Me.txt就業7 = 欄("txt就業7", 1, 6)
        Me.txt就業8 = 欄("txt就業8", 1, 7)
        Me.txt就業9 = 欄("txt就業9", 1, 8)
        Me.txt就業10 = 欄("txt就業10", 1, 9)
        Me.txt就業合計 = 欄("txt就業合計", 1, 10)
        Me.txt出勤1 = 欄("txt出勤1", 2, 0)
        Me.txt出勤2 = 欄("txt出勤2", 2, 1)
        Me.txt出勤3 = 欄("txt出勤3", 2, 2)
        Me.txt出勤4 = 欄("txt出勤4", 2, 3)
        Me.txt出勤5 = 欄("txt出勤5", 2, 4)
        Me.txt出勤6 = 欄("txt出勤6", 2, 5)
        Me.txt出勤7 = 欄("txt出勤7", 2, 6)
        Me.txt出勤8 = 欄("txt出勤8", 2, 7)
        Me.txt出勤9 = 欄("txt出勤9", 2, 8)
        Me.txt出勤10 = 欄("txt出勤10", 2, 9)
        Me.txt出勤合計 = 欄("txt出勤合計", 2, 10)
        Me.txt有給休暇1 = 欄("txt有給休暇1", 3, 0)
        Me.txt有給休暇2 = 欄("txt有給休暇2", 3, 1)
        Me.txt有給休暇3 = 欄("txt有給休暇3", 3, 2)
        Me.txt有給休暇4 = 欄("txt有給休暇4", 3, 3)
        Me.txt有給休暇5 = 欄("txt有給休暇5", 3, 4)
        Me.txt有給休暇6 = 欄("txt有給休暇6", 3, 5)
        Me.txt有給休暇7 = 欄("txt有給休暇7", 3, 6)
        Me.txt有給休暇8 = 欄("txt有給休暇8", 3, 7)
        Me.txt有給休暇9 = 欄("txt有給休暇9", 3, 8)
        Me.txt有給休暇10 = 欄("txt有給休暇10", 3, 9)
        Me.txt有給休暇合計 = 欄("txt有給休暇合計", 3, 10)
        Me.txt特別1 = 欄("txt特別1", 4, 0)
        Me.txt特別2 = 欄("txt特別2", 4, 1)
        Me.txt特別3 = 欄("txt特別3", 4, 2)
        Me.txt特別4 = 欄("txt特別4", 4, 3)
        Me.txt特別5 = 欄("txt特別5", 4, 4)
        Me.txt特別6 = 欄("txt特別6", 4, 5)
        Me.txt特別7 = 欄("txt特別7", 4, 6)
        Me.txt特別8 = 欄("txt特別8", 4, 7)
        Me.txt特別9 = 欄("txt特別9", 4, 8)
        Me.txt特別10 = 欄("txt特別10", 4, 9)
        Me.txt特別合計 = 欄("txt特別合計", 4, 10)
        Me.txt欠勤1 = 欄("txt欠勤1", 5, 0)
        Me.txt欠勤2 = 欄("txt欠勤2", 5, 1)
        Me.txt欠勤3 = 欄("txt欠勤3", 5, 2)
        Me.txt欠勤4 = 欄("txt欠勤4", 5, 3)
        Me.txt欠勤5 = 欄("txt欠勤5", 5, 4)
        Me.txt欠勤6 = 欄("txt欠勤6", 5, 5)
        Me.txt欠勤7 = 欄("txt欠勤7", 5, 6)
        Me.txt欠勤8 = 欄("txt欠勤8", 5, 7)
        Me.txt欠勤9 = 欄("txt欠勤9", 5, 8)
        Me.txt欠勤10 = 欄("txt欠勤10", 5, 9)
        Me.txt欠勤合計 = 欄("txt欠勤合計", 5, 10)
        Me.txt遅刻1 = 欄("txt遅刻1", 6, 0)
        Me.txt遅刻2 = 欄("txt遅刻2", 6, 1)
        Me.txt遅刻3 = 欄("txt遅刻3", 6, 2)
        Me.txt遅刻4 = 欄("txt遅刻4", 6, 3)
        Me.txt遅刻5 = 欄("txt遅刻5", 6, 4)
        Me.txt遅刻6 = 欄("txt遅刻6", 6, 5)
        Me.txt遅刻7 = 欄("txt遅刻7", 6, 6)
        Me.txt遅刻8 = 欄("txt遅刻8", 6, 7)
        Me.txt遅刻9 = 欄("txt遅刻9", 6, 8)
        Me.txt遅刻10 = 欄("txt遅刻10", 6, 9)
        Me.txt遅刻合計 = 欄("txt遅刻合計", 6, 10)
        Me.txt出勤時間1 = 欄("txt出勤時間1", 7, 0)
        Me.txt出勤時間2 = 欄("txt出勤時間2", 7, 1)
        Me.txt出勤時間3 = 欄("txt出勤時間3", 7, 2)
        Me.txt出勤時間4 = 欄("txt出勤時間4", 7, 3)
        Me.txt出勤時間5 = 欄("txt出勤時間5", 7, 4)
        Me.txt出勤時間6 = 欄("txt出勤時間6", 7, 5)
        Me.txt出勤時間7 = 欄("txt出勤時間7", 7, 6)
        Me.txt出勤時間8 = 欄("txt出勤時間8", 7, 7)
        Me.txt出勤時間9 = 欄("txt出勤時間9", 7, 8)
        Me.txt出勤時間10 = 欄("txt出勤時間10", 7, 9)
        Me.txt出勤時間合計 = 欄("txt出勤時間合計", 7, 10)
        Me.txt残業1 = 欄("txt残業1", 8, 0)
        Me.txt残業2 = 欄("txt残業2", 8, 1)
        Me.txt残業3 = 欄("txt残業3", 8, 2)
        Me.txt残業4 = 欄("txt残業4", 8, 3)
        Me.txt残業5 = 欄("txt残業5", 8, 4)
        Me.txt残業6 = 欄("txt残業6", 8, 5)
        Me.txt残業7 = 欄("txt残業7", 8, 6)
        Me.txt残業8 = 欄("txt残業8", 8, 7)
        Me.txt残業9 = 欄("txt残業9", 8, 8)
        Me.txt残業10 = 欄("txt残業10", 8, 9)
        Me.txt残業合計 = 欄("txt残業合計", 8, 10)
        Me.txt深夜1 = 欄("txt深夜1", 9, 0)
        Me.txt深夜2 = 欄("txt深夜2", 9, 1)
        Me.txt深夜3 = 欄("txt深夜3", 9, 2)
        Me.txt深夜4 = 欄("txt深夜4", 9, 3)
        Me.txt深夜5 = 欄("txt深夜5", 9, 4)
        Me.txt深夜6 = 欄("txt深夜6", 9, 5)
        Me.txt深夜7 = 欄("txt深夜7", 9, 6)
        Me.txt深夜8 = 欄("txt深夜8", 9, 7)
        Me.txt深夜9 = 欄("txt深夜9", 9, 8)
        Me.txt深夜10 = 欄("txt深夜10", 9, 9)
        Me.txt深夜合計 = 欄("txt深夜合計", 9, 10)
        Me.txt休日1 = 欄("txt休日1", 10, 0)
        Me.txt休日2 = 欄("txt休日2", 10, 1)
        Me.txt休日3 = 欄("txt休日3", 10, 2)
        Me.txt休日4 = 欄("txt休日4", 10, 3)
        Me.txt休日5 = 欄("txt休日5", 10, 4)
        Me.txt休日6 = 欄("txt休日6", 10, 5)
        Me.txt休日7 = 欄("txt休日7", 10, 6)
        Me.txt休日8 = 欄("txt休日8", 10, 7)
        Me.txt休日9 = 欄("txt休日9", 10, 8)
        Me.txt休日10 = 欄("txt休日10", 10, 9)
        Me.txt休日合計 = 欄("txt休日合計", 10, 10)
        Me.txt基本給1 = 欄("txt基本給1", 11, 0)
        Me.txt基本給2 = 欄("txt基本給2", 11, 1)
        Me.txt基本給3 = 欄("txt基本給3", 11, 2)
        Me.txt基本給4 = 欄("txt基本給4", 11, 3)
        Me.txt基本給5 = 欄("txt基本給5", 11, 4)
        Me.txt基本給6 = 欄("txt基本給6", 11, 5)
        Me.txt基本給7 = 欄("txt基本給7", 11, 6)
        Me.txt基本給8 = 欄("txt基本給8", 11, 7)
        Me.txt基本給9 = 欄("txt基本給9", 11, 8)
        Me.txt基本給10 = 欄("txt基本給10", 11, 9)
        Me.txt基本給合計 = 欄("txt基本給合計", 11, 10)
        Me.txt時間外手当1 = 欄("txt時間外手当1", 12, 0)
        Me.txt時間外手当2 = 欄("txt時間外手当2", 12, 1)
        Me.txt時間外手当3 = 欄("txt時間外手当3", 12, 2)
        Me.txt時間外手当4 = 欄("txt時間外手当4", 12, 3)
        Me.txt時間外手当5 = 欄("txt時間外手当5", 12, 4)
        Me.txt時間外手当6 = 欄("txt時間外手当6", 12, 5)
        Me.txt時間外手当7 = 欄("txt時間外手当7", 12, 6)
        Me.txt時間外手当8 = 欄("txt時間外手当8", 12, 7)
        Me.txt時間外手当9 = 欄("txt時間外手当9", 12, 8)
        Me.txt時間外手当10 = 欄("txt時間外手当10", 12, 9)
        Me.txt時間外手当合計 = 欄("txt時間外手当合計", 12, 10)
        Me.txt賞与1 = 欄("txt賞与1", 13, 0)
        Me.txt賞与2 = 欄("txt賞与2", 13, 1)
        Me.txt賞与3 = 欄("txt賞与3", 13, 2)
        Me.txt賞与4 = 欄("txt賞与4", 13, 3)
        Me.txt賞与5 = 欄("txt賞与5", 13, 4)
        Me.txt賞与6 = 欄("txt賞与6", 13, 5)
        Me.txt賞与7 = 欄("txt賞与7", 13, 6)
        Me.txt賞与8 = 欄("txt賞与8", 13, 7)
        Me.txt賞与9 = 欄("txt賞与9", 13, 8)
        Me.txt賞与10 = 欄("txt賞与10", 13, 9)
        Me.txt賞与合計 = 欄("txt賞与合計", 13, 10)
        Me.txt家族手当1 = 欄("txt家族手当1", 14, 0)
        Me.txt家族手当2 = 欄("txt家族手当2", 14, 1)
        Me.txt家族手当3 = 欄("txt家族手当3", 14, 2)
        Me.txt家族手当4 = 欄("txt家族手当4", 14, 3)
        Me.txt家族手当5 = 欄("txt家族手当5", 14, 4)
        Me.txt家族手当6 = 欄("txt家族手当6", 14, 5)
        Me.txt家族手当7 = 欄("txt家族手当7", 14, 6)
        Me.txt家族手当8 = 欄("txt家族手当8", 14, 7)
        Me.txt家族手当9 = 欄("txt家族手当9", 14, 8)
        Me.txt家族手当10 = 欄("txt家族手当10", 14, 9)
        Me.txt家族手当合計 = 欄("txt家族手当合計", 14, 10)
        Me.txt業務手当1 = 欄("txt業務手当1", 15, 0)
        Me.txt業務手当2 = 欄("txt業務手当2", 15, 1)
        Me.txt業務手当3 = 欄("txt業務手当3", 15, 2)
        Me.txt業務手当4 = 欄("txt業務手当4", 15, 3)
        Me.txt業務手当5 = 欄("txt業務手当5", 15, 4)
        Me.txt業務手当6 = 欄("txt業務手当6", 15, 5)
        Me.txt業務手当7 = 欄("txt業務手当7", 15, 6)
        Me.txt業務手当8 = 欄("txt業務手当8", 15, 7)
        Me.txt業務手当9 = 欄("txt業務手当9", 15, 8)
        Me.txt業務手当10 = 欄("txt業務手当10", 15, 9)
        Me.txt業務手当合計 = 欄("txt業務手当合計", 15, 10)
        Me.txt皆勤手当1 = 欄("txt皆勤手当1", 16, 0)
        Me.txt皆勤手当2 = 欄("txt皆勤手当2", 16, 1)
        Me.txt皆勤手当3 = 欄("txt皆勤手当3", 16, 2)
        Me.txt皆勤手当4 = 欄("txt皆勤手当4", 16, 3)
        Me.txt皆勤手当5 = 欄("txt皆勤手当5", 16, 4)
        Me.txt皆勤手当6 = 欄("txt皆勤手当6", 16, 5)
        Me.txt皆勤手当7 = 欄("txt皆勤手当7", 16, 6)
        Me.txt皆勤手当8 = 欄("txt皆勤手当8", 16, 7)
        Me.txt皆勤手当9 = 欄("txt皆勤手当9", 16, 8)
        Me.txt皆勤手当10 = 欄("txt皆勤手当10", 16, 9)
        Me.txt皆勤手当合計 = 欄("txt皆勤手当合計", 16, 10)
        Me.txt役職手当1 = 欄("txt役職手当1", 17, 0)
        Me.txt役職手当2 = 欄("txt役職手当2", 17, 1)
        Me.txt役職手当3 = 欄("txt役職手当3", 17, 2)
        Me.txt役職手当4 = 欄("txt役職手当4", 17, 3)
        Me.txt役職手当5 = 欄("txt役職手当5", 17, 4)
        Me.txt役職手当6 = 欄("txt役職手当6", 17, 5)
        Me.txt役職手当7 = 欄("txt役職手当7", 17, 6)
        Me.txt役職手当8 = 欄("txt役職手当8", 17, 7)
        Me.txt役職手当9 = 欄("txt役職手当9", 17, 8)
        Me.txt役職手当10 = 欄("txt役職手当10", 17, 9)
        Me.txt役職手当合計 = 欄("txt役職手当合計", 17, 10)
        Me.txt課税分交通費1 = 欄("txt課税分交通費1", 18, 0)
        Me.txt課税分交通費2 = 欄("txt課税分交通費2", 18, 1)
        Me.txt課税分交通費3 = 欄("txt課税分交通費3", 18, 2)
        Me.txt課税分交通費4 = 欄("txt課税分交通費4", 18, 3)
        Me.txt課税分交通費5 = 欄("txt課税分交通費5", 18, 4)
        Me.txt課税分交通費6 = 欄("txt課税分交通費6", 18, 5)
        Me.txt課税分交通費7 = 欄("txt課税分交通費7", 18, 6)
        Me.txt課税分交通費8 = 欄("txt課税分交通費8", 18, 7)
        Me.txt課税分交通費9 = 欄("txt課税分交通費9", 18, 8)
        Me.txt課税分交通費10 = 欄("txt課税分交通費10", 18, 9)
        Me.txt課税分交通費合計 = 欄("txt課税分交通費合計", 18, 10)
        Me.txt基本給及び諸手当の合計1 = 欄("txt基本給及び諸手当の合計1", 19, 0)
        Me.txt基本給及び諸手当の合計2 = 欄("txt基本給及び諸手当の合計2", 19, 1)
        Me.txt基本給及び諸手当の合計3 = 欄("txt基本給及び諸手当の合計3", 19, 2)
        Me.txt基本給及び諸手当の合計4 = 欄("txt基本給及び諸手当の合計4", 19, 3)
        Me.txt基本給及び諸手当の合計5 = 欄("txt基本給及び諸手当の合計5", 19, 4)
        Me.txt基本給及び諸手当の合計6 = 欄("txt基本給及び諸手当の合計6", 19, 5)
        Me.txt基本給及び諸手当の合計7 = 欄("txt基本給及び諸手当の合計7", 19, 6)
        Me.txt基本給及び諸手当の合計8 = 欄("txt基本給及び諸手当の合計8", 19, 7)
        Me.txt基本給及び諸手当の合計9 = 欄("txt基本給及び諸手当の合計9", 19, 8)
        Me.txt基本給及び諸手当の合計10 = 欄("txt基本給及び諸手当の合計10", 19, 9)
        Me.txt基本給及び諸手当の合計の合計 = 欄("txt基本給及び諸手当の合計の合計", 19, 10)
        Me.txt非課税分交通費1 = 欄("txt非課税分交通費1", 20, 0)
        Me.txt非課税分交通費2 = 欄("txt非課税分交通費2", 20, 1)
        Me.txt非課税分交通費3 = 欄("txt非課税分交通費3", 20, 2)
        Me.txt非課税分交通費4 = 欄("txt非課税分交通費4", 20, 3)
        Me.txt非課税分交通費5 = 欄("txt非課税分交通費5", 20, 4)
        Me.txt非課税分交通費6 = 欄("txt非課税分交通費6", 20, 5)
        Me.txt非課税分交通費7 = 欄("txt非課税分交通費7", 20, 6)
        Me.txt非課税分交通費8 = 欄("txt非課税分交通費8", 20, 7)
        Me.txt非課税分交通費9 = 欄("txt非課税分交通費9", 20, 8)
        Me.txt非課税分交通費10 = 欄("txt非課税分交通費10", 20, 9)
        Me.txt非課税分交通費合計 = 欄("txt非課税分交通費合計", 20, 10)
        Me.txtその他の非課税分1 = 欄("txtその他の非課税分1", 21, 0)
        Me.txtその他の非課税分2 = 欄("txtその他の非課税分2", 21, 1)
        Me.txtその他の非課税分3 = 欄("txtその他の非課税分3", 21, 2)
        Me.txtその他の非課税分4 = 欄("txtその他の非課税分4", 21, 3)
        Me.txtその他の非課税分5 = 欄("txtその他の非課税分5", 21, 4)
        Me.txtその他の非課税分6 = 欄("txtその他の非課税分6", 21, 5)
        Me.txtその他の非課税分7 = 欄("txtその他の非課税分7", 21, 6)
        Me.txtその他の非課税分8 = 欄("txtその他の非課税分8", 21, 7)
        Me.txtその他の非課税分9 = 欄("txtその他の非課税分9", 21, 8)
        Me.txtその他の非課税分10 = 欄("txtその他の非課税分10", 21, 9)
        Me.txtその他の非課税分合計 = 欄("txtその他の非課税分合計", 21, 10)
        Me.txt非課税分賃金の合計1 = 欄("txt非課税分賃金の合計1", 22, 0)
        Me.txt非課税分賃金の合計2 = 欄("txt非課税分賃金の合計2", 22, 1)
        Me.txt非課税分賃金の合計3 = 欄("txt非課税分賃金の合計3", 22, 2)
        Me.txt非課税分賃金の合計4 = 欄("txt非課税分賃金の合計4", 22, 3)
        Me.txt非課税分賃金の合計5 = 欄("txt非課税分賃金の合計5", 22, 4)
        Me.txt非課税分賃金の合計6 = 欄("txt非課税分賃金の合計6", 22, 5)
        Me.txt非課税分賃金の合計7 = 欄("txt非課税分賃金の合計7", 22, 6)
        Me.txt非課税分賃金の合計8 = 欄("txt非課税分賃金の合計8", 22, 7)
        Me.txt非課税分賃金の合計9 = 欄("txt非課税分賃金の合計9", 22, 8)
        Me.txt非課税分賃金の合計10 = 欄("txt非課税分賃金の合計10", 22, 9)
        Me.txt非課税分賃金の合計の合計 = 欄("txt非課税分賃金の合計の合計", 22, 10)
        Me.txt健康保険料1 = 欄("txt健康保険料1", 23, 0)
        Me.txt健康保険料2 = 欄("txt健康保険料2", 23, 1)
        Me.txt健康保険料3 = 欄("txt健康保険料3", 23, 2)
        Me.txt健康保険料4 = 欄("txt健康保険料4", 23, 3)
        Me.txt健康保険料5 = 欄("txt健康保険料5", 23, 4)
        Me.txt健康保険料6 = 欄("txt健康保険料6", 23, 5)
        Me.txt健康保険料7 = 欄("txt健康保険料7", 23, 6)
        Me.txt健康保険料8 = 欄("txt健康保険料8", 23, 7)
        Me.txt健康保険料9 = 欄("txt健康保険料9", 23, 8)
        Me.txt健康保険料10 = 欄("txt健康保険料10", 23, 9)
        Me.txt健康保険料合計 = 欄("txt健康保険料合計", 23, 10)
        Me.txt介護保険料1 = 欄("txt介護保険料1", 24, 0)
        Me.txt介護保険料2 = 欄("txt介護保険料2", 24, 1)
        Me.txt介護保険料3 = 欄("txt介護保険料3", 24, 2)
        Me.txt介護保険料4 = 欄("txt介護保険料4", 24, 3)
        Me.txt介護保険料5 = 欄("txt介護保険料5", 24, 4)
        Me.txt介護保険料6 = 欄("txt介護保険料6", 24, 5)
        Me.txt介護保険料7 = 欄("txt介護保険料7", 24, 6)
        Me.txt介護保険料8 = 欄("txt介護保険料8", 24, 7)
        Me.txt介護保険料9 = 欄("txt介護保険料9", 24, 8)
        Me.txt介護保険料10 = 欄("txt介護保険料10", 24, 9)
        Me.txt介護保険料合計 = 欄("txt介護保険料合計", 24, 10)
        Me.txt厚生年金保険料1 = 欄("txt厚生年金保険料1", 25, 0)
        Me.txt厚生年金保険料2 = 欄("txt厚生年金保険料2", 25, 1)
        Me.txt厚生年金保険料3 = 欄("txt厚生年金保険料3", 25, 2)
        Me.txt厚生年金保険料4 = 欄("txt厚生年金保険料4", 25, 3)
        Me.txt厚生年金保険料5 = 欄("txt厚生年金保険料5", 25, 4)
        Me.txt厚生年金保険料6 = 欄("txt厚生年金保険料6", 25, 5)
        Me.txt厚生年金保険料7 = 欄("txt厚生年金保険料7", 25, 6)
        Me.txt厚生年金保険料8 = 欄("txt厚生年金保険料8", 25, 7)
        Me.txt厚生年金保険料9 = 欄("txt厚生年金保険料9", 25, 8)
        Me.txt厚生年金保険料10 = 欄("txt厚生年金保険料10", 25, 9)
        Me.txt厚生年金保険料合計 = 欄("txt厚生年金保険料合計", 25, 10)
        Me.txt雇用保険料1 = 欄("txt雇用保険料1", 26, 0)
        Me.txt雇用保険料2 = 欄("txt雇用保険料2", 26, 1)
        Me.txt雇用保険料3 = 欄("txt雇用保険料3", 26, 2)
        Me.txt雇用保険料4 = 欄("txt雇用保険料4", 26, 3)
        Me.txt雇用保険料5 = 欄("txt雇用保険料5", 26, 4)
        Me.txt雇用保険料6 = 欄("txt雇用保険料6", 26, 5)
        Me.txt雇用保険料7 = 欄("txt雇用保険料7", 26, 6)
        Me.txt雇用保険料8 = 欄("txt雇用保険料8", 26, 7)
        Me.txt雇用保険料9 = 欄("txt雇用保険料9", 26, 8)
        Me.txt雇用保険料10 = 欄("txt雇用保険料10", 26, 9)
        Me.txt雇用保険料合計 = 欄("txt雇用保険料合計", 26, 10)
        Me.txt社会保険料調整額1 = 欄("txt社会保険料調整額1", 27, 0)
        Me.txt社会保険料調整額2 = 欄("txt社会保険料調整額2", 27, 1)
        Me.txt社会保険料調整額3 = 欄("txt社会保険料調整額3", 27, 2)
        Me.txt社会保険料調整額4 = 欄("txt社会保険料調整額4", 27, 3)
        Me.txt社会保険料調整額5 = 欄("txt社会保険料調整額5", 27, 4)
        Me.txt社会保険料調整額6 = 欄("txt社会保険料調整額6", 27, 5)
        Me.txt社会保険料調整額7 = 欄("txt社会保険料調整額7", 27, 6)
        Me.txt社会保険料調整額8 = 欄("txt社会保険料調整額8", 27, 7)
        Me.txt社会保険料調整額9 = 欄("txt社会保険料調整額9", 27, 8)
        Me.txt社会保険料調整額10 = 欄("txt社会保険料調整額10", 27, 9)
        Me.txt社会保険料調整額合計 = 欄("txt社会保険料調整額合計", 27, 10)
        Me.txt社会保険料控除額の合計1 = 欄("txt社会保険料控除額の合計1", 28, 0)
        Me.txt社会保険料控除額の合計2 = 欄("txt社会保険料控除額の合計2", 28, 1)
        Me.txt社会保険料控除額の合計3 = 欄("txt社会保険料控除額の合計3", 28, 2)
        Me.txt社会保険料控除額の合計4 = 欄("txt社会保険料控除額の合計4", 28, 3)
        Me.txt社会保険料控除額の合計5 = 欄("txt社会保険料控除額の合計5", 28, 4)
        Me.txt社会保険料控除額の合計6 = 欄("txt社会保険料控除額の合計6", 28, 5)
        Me.txt社会保険料控除額の合計7 = 欄("txt社会保険料控除額の合計7", 28, 6)
        Me.txt社会保険料控除額の合計8 = 欄("txt社会保険料控除額の合計8", 28, 7)
        Me.txt社会保険料控除額の合計9 = 欄("txt社会保険料控除額の合計9", 28, 8)
        Me.txt社会保険料控除額の合計10 = 欄("txt社会保険料控除額の合計10", 28, 9)
        Me.txt社会保険料控除額の合計の合計 = 欄("txt社会保険料控除額の合計の合計", 28, 10)
        Me.txt源泉所得税1 = 欄("txt源泉所得税1", 29, 0)
        Me.txt源泉所得税2 = 欄("txt源泉所得税2", 29, 1)
        Me.txt源泉所得税3 = 欄("txt源泉所得税3", 29, 2)
        Me.txt源泉所得税4 = 欄("txt源泉所得税4", 29, 3)
        Me.txt源泉所得税5 = 欄("txt源泉所得税5", 29, 4)
        Me.txt源泉所得税6 = 欄("txt源泉所得税6", 29, 5)
        Me.txt源泉所得税7 = 欄("txt源泉所得税7", 29, 6)
        Me.txt源泉所得税8 = 欄("txt源泉所得税8", 29, 7)
        Me.txt源泉所得税9 = 欄("txt源泉所得税9", 29, 8)
        Me.txt源泉所得税10 = 欄("txt源泉所得税10", 29, 9)
        Me.txt源泉所得税合計 = 欄("txt源泉所得税合計", 29, 10)
        Me.txt住民税1 = 欄("txt住民税1", 30, 0)
        Me.txt住民税2 = 欄("txt住民税2", 30, 1)
        Me.txt住民税3 = 欄("txt住民税3", 30, 2)
        Me.txt住民税4 = 欄("txt住民税4", 30, 3)
        Me.txt住民税5 = 欄("txt住民税5", 30, 4)
        Me.txt住民税6 = 欄("txt住民税6", 30, 5)
        Me.txt住民税7 = 欄("txt住民税7", 30, 6)
        Me.txt住民税8 = 欄("txt住民税8", 30, 7)
        Me.txt住民税9 = 欄("txt住民税9", 30, 8)
        Me.txt住民税10 = 欄("txt住民税10", 30, 9)
        Me.txt住民税合計 = 欄("txt住民税合計", 30, 10)
        Me.txt積立金1 = 欄("txt積立金1", 31, 0)
        Me.txt積立金2 = 欄("txt積立金2", 31, 1)
        Me.txt積立金3 = 欄("txt積立金3", 31, 2)
        Me.txt積立金4 = 欄("txt積立金4", 31, 3)
        Me.txt積立金5 = 欄("txt積立金5", 31, 4)
        Me.txt積立金6 = 欄("txt積立金6", 31, 5)
        Me.txt積立金7 = 欄("txt積立金7", 31, 6)
        Me.txt積立金8 = 欄("txt積立金8", 31, 7)
        Me.txt積立金9 = 欄("txt積立金9", 31, 8)
        Me.txt積立金10 = 欄("txt積立金10", 31, 9)
        Me.txt積立金合計 = 欄("txt積立金合計", 31, 10)
        Me.txt税還付1 = 欄("txt税還付1", 32, 0)
        Me.txt税還付2 = 欄("txt税還付2", 32, 1)
        Me.txt税還付3 = 欄("txt税還付3", 32, 2)
        Me.txt税還付4 = 欄("txt税還付4", 32, 3)
        Me.txt税還付5 = 欄("txt税還付5", 32, 4)
        Me.txt税還付6 = 欄("txt税還付6", 32, 5)
        Me.txt税還付7 = 欄("txt税還付7", 32, 6)
        Me.txt税還付8 = 欄("txt税還付8", 32, 7)
        Me.txt税還付9 = 欄("txt税還付9", 32, 8)
        Me.txt税還付10 = 欄("txt税還付10", 32, 9)
        Me.txt税還付合計 = 欄("txt税還付合計", 32, 10)
        Me.txt年末調整不足額1 = 欄("txt年末調整不足額1", 33, 0)
        Me.txt年末調整不足額2 = 欄("txt年末調整不足額2", 33, 1)
        Me.txt年末調整不足額3 = 欄("txt年末調整不足額3", 33, 2)
        Me.txt年末調整不足額4 = 欄("txt年末調整不足額4", 33, 3)
        Me.txt年末調整不足額5 = 欄("txt年末調整不足額5", 33, 4)
        Me.txt年末調整不足額6 = 欄("txt年末調整不足額6", 33, 5)
        Me.txt年末調整不足額7 = 欄("txt年末調整不足額7", 33, 6)
        Me.txt年末調整不足額8 = 欄("txt年末調整不足額8", 33, 7)
        Me.txt年末調整不足額9 = 欄("txt年末調整不足額9", 33, 8)
        Me.txt年末調整不足額10 = 欄("txt年末調整不足額10", 33, 9)
        Me.txt年末調整不足額合計 = 欄("txt年末調整不足額合計", 33, 10)
        Me.txt課税対象額1 = 欄("txt課税対象額1", 34, 0)
        Me.txt課税対象額2 = 欄("txt課税対象額2", 34, 1)
        Me.txt課税対象額3 = 欄("txt課税対象額3", 34, 2)
        Me.txt課税対象額4 = 欄("txt課税対象額4", 34, 3)
        Me.txt課税対象額5 = 欄("txt課税対象額5", 34, 4)
        Me.txt課税対象額6 = 欄("txt課税対象額6", 34, 5)
        Me.txt課税対象額7 = 欄("txt課税対象額7", 34, 6)
        Me.txt課税対象額8 = 欄("txt課税対象額8", 34, 7)
        Me.txt課税対象額9 = 欄("txt課税対象額9", 34, 8)
        Me.txt課税対象額10 = 欄("txt課税対象額10", 34, 9)
        Me.txt課税対象額合計 = 欄("txt課税対象額合計", 34, 10)
        Me.txt総支給額1 = 欄("txt総支給額1", 35, 0)
        Me.txt総支給額2 = 欄("txt総支給額2", 35, 1)
        Me.txt総支給額3 = 欄("txt総支給額3", 35, 2)
        Me.txt総支給額4 = 欄("txt総支給額4", 35, 3)
        Me.txt総支給額5 = 欄("txt総支給額5", 35, 4)
        Me.txt総支給額6 = 欄("txt総支給額6", 35, 5)
        Me.txt総支給額7 = 欄("txt総支給額7", 35, 6)
        Me.txt総支給額8 = 欄("txt総支給額8", 35, 7)
        Me.txt総支給額9 = 欄("txt総支給額9", 35, 8)
        Me.txt総支給額10 = 欄("txt総支給額10", 35, 9)
        Me.txt総支給額合計 = 欄("txt総支給額合計", 35, 10)
        Me.txt税金等控除額の合計1 = 欄("txt税金等控除額の合計1", 36, 0)
        Me.txt税金等控除額の合計2 = 欄("txt税金等控除額の合計2", 36, 1)
        Me.txt税金等控除額の合計3 = 欄("txt税金等控除額の合計3", 36, 2)
        Me.txt税金等控除額の合計4 = 欄("txt税金等控除額の合計4", 36, 3)
        Me.txt税金等控除額の合計5 = 欄("txt税金等控除額の合計5", 36, 4)
        Me.txt税金等控除額の合計6 = 欄("txt税金等控除額の合計6", 36, 5)
        Me.txt税金等控除額の合計7 = 欄("txt税金等控除額の合計7", 36, 6)
        Me.txt税金等控除額の合計8 = 欄("txt税金等控除額の合計8", 36, 7)
        Me.txt税金等控除額の合計9 = 欄("txt税金等控除額の合計9", 36, 8)
        Me.txt税金等控除額の合計10 = 欄("txt税金等控除額の合計10", 36, 9)
        Me.txt税金等控除額の合計の合計 = 欄("txt税金等控除額の合計の合計", 36, 10)
        Me.txt総控除額1 = 欄("txt総控除額1", 37, 0)
        Me.txt総控除額2 = 欄("txt総控除額2", 37, 1)
        Me.txt総控除額3 = 欄("txt総控除額3", 37, 2)
        Me.txt総控除額4 = 欄("txt総控除額4", 37, 3)
        Me.txt総控除額5 = 欄("txt総控除額5", 37, 4)
        Me.txt総控除額6 = 欄("txt総控除額6", 37, 5)
        Me.txt総控除額7 = 欄("txt総控除額7", 37, 6)
        Me.txt総控除額8 = 欄("txt総控除額8", 37, 7)
        Me.txt総控除額9 = 欄("txt総控除額9", 37, 8)
        Me.txt総控除額10 = 欄("txt総控除額10", 37, 9)
        Me.txt総控除額合計 = 欄("txt総控除額合計", 37, 10)
        Me.txt差引支給額1 = 欄("txt差引支給額1", 38, 0)
        Me.txt差引支給額2 = 欄("txt差引支給額2", 38, 1)
        Me.txt差引支給額3 = 欄("txt差引支給額3", 38, 2)
        Me.txt差引支給額4 = 欄("txt差引支給額4", 38, 3)
        Me.txt差引支給額5 = 欄("txt差引支給額5", 38, 4)
        Me.txt差引支給額6 = 欄("txt差引支給額6", 38, 5)
        Me.txt差引支給額7 = 欄("txt差引支給額7", 38, 6)
        Me.txt差引支給額8 = 欄("txt差引支給額8", 38, 7)
        Me.txt差引支給額9 = 欄("txt差引支給額9", 38, 8)
        Me.txt差引支給額10 = 欄("txt差引支給額10", 38, 9)
        Me.txt差引支給額合計 = 欄("txt差引支給額合計", 38, 10)
        '
        '月別給与一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.実施月)
        Me.Controls.Add(Me.cbo実施月)
        Me.Controls.Add(Me.cmd保護)
        Me.Name = "月別給与一覧表"
        Me.Text = "月別給与一覧表"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 実施月 As System.Windows.Forms.Label
    Friend WithEvents cbo実施月 As System.Windows.Forms.ComboBox
    Friend WithEvents cmd保護 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents txt氏名1 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名2 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名3 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名4 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名5 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名6 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名7 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名8 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名9 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名10 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業1 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業2 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業3 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業4 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業5 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業6 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業7 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業8 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業9 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業10 As System.Windows.Forms.TextBox
    Friend WithEvents txt就業合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤1 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤2 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤3 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤4 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤5 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤6 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤7 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤8 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤9 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤10 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇1 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇2 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇3 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇4 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇5 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇6 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇7 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇8 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇9 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇10 As System.Windows.Forms.TextBox
    Friend WithEvents txt有給休暇合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別1 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別2 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別3 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別4 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別5 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別6 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別7 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別8 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別9 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別10 As System.Windows.Forms.TextBox
    Friend WithEvents txt特別合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤1 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤2 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤3 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤4 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤5 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤6 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤7 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤8 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤9 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤10 As System.Windows.Forms.TextBox
    Friend WithEvents txt欠勤合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻1 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻2 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻3 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻4 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻5 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻6 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻7 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻8 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻9 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻10 As System.Windows.Forms.TextBox
    Friend WithEvents txt遅刻合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間1 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間2 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間3 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間4 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間5 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間6 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間7 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間8 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間9 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間10 As System.Windows.Forms.TextBox
    Friend WithEvents txt出勤時間合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業1 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業2 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業3 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業4 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業5 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業6 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業7 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業8 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業9 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業10 As System.Windows.Forms.TextBox
    Friend WithEvents txt残業合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜1 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜2 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜3 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜4 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜5 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜6 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜7 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜8 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜9 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜10 As System.Windows.Forms.TextBox
    Friend WithEvents txt深夜合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日1 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日2 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日3 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日4 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日5 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日6 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日7 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日8 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日9 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日10 As System.Windows.Forms.TextBox
    Friend WithEvents txt休日合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給1 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給2 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給3 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給4 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給5 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給6 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給7 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給8 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給9 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給10 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当1 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当2 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当3 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当4 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当5 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当6 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当7 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当8 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当9 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当10 As System.Windows.Forms.TextBox
    Friend WithEvents txt時間外手当合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与1 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与2 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与3 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与4 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与5 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与6 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与7 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与8 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与9 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与10 As System.Windows.Forms.TextBox
    Friend WithEvents txt賞与合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当1 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当2 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当3 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当4 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当5 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当6 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当7 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当8 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当9 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当10 As System.Windows.Forms.TextBox
    Friend WithEvents txt家族手当合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当1 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当2 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当3 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当4 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当5 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当6 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当7 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当8 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当9 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当10 As System.Windows.Forms.TextBox
    Friend WithEvents txt業務手当合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当1 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当2 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当3 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当4 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当5 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当6 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当7 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当8 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当9 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当10 As System.Windows.Forms.TextBox
    Friend WithEvents txt皆勤手当合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当1 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当2 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当3 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当4 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当5 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当6 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当7 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当8 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当9 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当10 As System.Windows.Forms.TextBox
    Friend WithEvents txt役職手当合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費1 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費2 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費3 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費4 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費5 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費6 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費7 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費8 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費9 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費10 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税分交通費合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計1 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計2 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計3 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計4 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計5 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計6 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計7 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計8 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計9 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計10 As System.Windows.Forms.TextBox
    Friend WithEvents txt基本給及び諸手当の合計の合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費1 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費2 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費3 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費4 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費5 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費6 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費7 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費8 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費9 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費10 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分交通費合計 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分1 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分2 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分3 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分4 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分5 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分6 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分7 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分8 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分9 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分10 As System.Windows.Forms.TextBox
    Friend WithEvents txtその他の非課税分合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計1 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計2 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計3 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計4 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計5 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計6 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計7 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計8 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計9 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計10 As System.Windows.Forms.TextBox
    Friend WithEvents txt非課税分賃金の合計の合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料1 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料2 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料3 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料4 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料5 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料6 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料7 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料8 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料9 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料10 As System.Windows.Forms.TextBox
    Friend WithEvents txt健康保険料合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料1 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料2 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料3 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料4 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料5 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料6 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料7 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料8 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料9 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料10 As System.Windows.Forms.TextBox
    Friend WithEvents txt介護保険料合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料1 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料2 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料3 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料4 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料5 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料6 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料7 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料8 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料9 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料10 As System.Windows.Forms.TextBox
    Friend WithEvents txt厚生年金保険料合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料1 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料2 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料3 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料4 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料5 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料6 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料7 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料8 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料9 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料10 As System.Windows.Forms.TextBox
    Friend WithEvents txt雇用保険料合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料調整額合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計1 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計2 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計3 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計4 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計5 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計6 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計7 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計8 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計9 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計10 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計の合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税1 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税2 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税3 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税4 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税5 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税6 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税7 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税8 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税9 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税10 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税1 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税2 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税3 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税4 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税5 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税6 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税7 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税8 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税9 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税10 As System.Windows.Forms.TextBox
    Friend WithEvents txt住民税合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金1 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金2 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金3 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金4 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金5 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金6 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金7 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金8 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金9 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金10 As System.Windows.Forms.TextBox
    Friend WithEvents txt積立金合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付1 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付2 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付3 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付4 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付5 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付6 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付7 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付8 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付9 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付10 As System.Windows.Forms.TextBox
    Friend WithEvents txt税還付合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整不足額合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt課税対象額合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計1 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計2 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計3 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計4 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計5 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計6 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計7 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計8 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計9 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計10 As System.Windows.Forms.TextBox
    Friend WithEvents txt税金等控除額の合計の合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt総控除額合計 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt差引支給額合計 As System.Windows.Forms.TextBox
End Class
