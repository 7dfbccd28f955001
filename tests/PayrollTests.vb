Imports System.Data.Common
Imports System.IO

''' <summary>
''' 給与の画面のテストの共通部分: 社員と月の勤怠をデータベースに入れ、登録の実施年月・整理番号を選ぶ。
''' </summary>
Public MustInherit Class 給与テスト
    Inherits FormTest

    ''' <summary>
    ''' This returns the My.Forms default instances, so every test in a subclass drives the same
    ''' form objects.
    ''' </summary>
    Friend ReadOnly Property 画面 As PayrollAccountingTrial.My.MyProject.MyForms
        Get
            Return PayrollAccountingTrial.My.MyProject.Forms
        End Get
    End Property

    Protected Function 値(ByVal sql As String) As Object
        ' Each call opens its own connection, and the Using block disposes the connection and
        ' command when it ends.
        Using cn = CType(新規("OleDbConnection", 接続文字列), DbConnection), cmd = cn.CreateCommand()
            cn.Open()
            cmd.CommandText = sql
            ' ExecuteScalar returns the first column of the first row. Callers convert it with
            ' CInt or CDec.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' 社員 (標準報酬月額 300,000、扶養なし) を 1 人入れ、その月の勤怠 (基本給 300,000) を入れる。
    ''' 基本データの画面は今年 (1 ～ 6 月は前の年) の 4 ～ 6 月の総支給額から標準報酬月額を決め直すので、その 3 か月も 300,000 にする。
    ''' </summary>
    Protected Sub 社員(ByVal 整理番号 As Integer, ByVal 氏名 As String, ByVal 実施年月 As String)
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 郵便番号, 住所) VALUES (" & 整理番号 & ", '" & 氏名 & "', '100-0001', '東京都千代田区')")
        実行("INSERT INTO 基本データ (WoID, 基本給, 健康保険標準報酬月額, 厚生年金保険標準報酬月額, 扶養家族数, 配偶者有, 配偶者無, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 労働契約締結, 社会保険資格取得, 雇用保険資格取得, 給与所得者の源泉徴収票提出, 転勤等による特別徴収届出書提出, 社会保険資格喪失手続き, 雇用保険資格喪失手続き, 給与所得の源泉徴収表交付, 退職所得の源泉徴収票交付, [給与所得者の扶養控除等（異動）申告書提出], [健康保険・厚生年金の加入]) " &
            "VALUES (" & 整理番号 & ", 300000, 300000, 300000, 0, 0, 1, 0, 1, 1, 1, 1, 0, 0, 0, 0, 0, 0, 1, 1)")
        実行("INSERT INTO 給与 (WoID, 実施年月, 就業日数, 出勤日数, 出勤時間, 基本給, 時給, 日給, 源泉所得税) VALUES (" & 整理番号 & ", '" & 実施年月 & "', 20, 20, 160, 300000, 0, 0, 0)")
        ' Year(Now) − 1988 gives the Heisei-style year, and January to June step back one. In July
        ' 2012 this is H24, and in March 2013 it is 25 − 1, also H24.
        Dim 定時決定の年 = "H" & (Year(Now) - 1988 - If(Month(Now) <= 6, 1, 0))
        ' The April to June rows hold only 総支給額, matching the 300,000 standard monthly amount
        ' inserted above.
        For Each 月 In {".04", ".05", ".06"}
            実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 時給, 日給, 源泉所得税) VALUES (" & 整理番号 & ", '" & 定時決定の年 & 月 & "', 300000, 0, 0, 0)")
        Next
    End Sub

    ''' <summary>登録で実施年月と社員を選んだ状態にする</summary>
    Protected Sub 選ぶ(ByVal 実施年月 As String, ByVal 整理番号 As Integer)
        画面.登録.cbo実施年月.Text = 実施年月
        画面.登録.txt実施者整理番号.Text = CStr(整理番号)
    End Sub
End Class

''' <summary>
''' 給与データ入力と 月別給与一覧表表示: 月の給与の計算と保存、年の一覧、帳票、範囲の確認。
''' </summary>
<TestFixture>
Public Class PayrollTests
    Inherits 給与テスト

    ''' <summary>給与データ入力が読む年 (今日の月で決まる: 1 ～ 5 月は前の年)</summary>
    Private Function 一覧の年(ByVal 実施年月 As String) As String
        ' From June on, the year part of 実施年月 is kept: "H24.08" gives "H24".
        If Month(Now) >= 6 Then Return Left(実施年月, 3)
        ' Before June, one is taken from the two digits after H: "H24.08" gives "H23".
        Return "H" & (CInt(Mid(実施年月, 2, 2)) - 1)
    End Function

    <Test>
    Public Sub 月の給与の保険料と税と差引支給額を計算して給与に保存する()
        社員(1, "山田太郎", "H24.04")
        選ぶ("H24.04", 1)
        画面.給与明細書.Show()
        Pump()

        画面.給与明細書.cmd保存.PerformClick()
        Pump()

        ' 健康保険料・厚生年金保険料は 基本データ の決めた標準報酬月額から、雇用保険料は 300,000 × 5/1000。
        ' 一覧は "14,955" のように桁区切りで出るが、保存は数として入る。
        Dim 行 = Function(列 As String) CDec(値("SELECT " & 列 & " FROM 給与 WHERE WoID=1 AND 実施年月='H24.04'"))
        Dim 標準報酬月額 = CDec(値("SELECT 健康保険標準報酬月額 FROM 基本データ WHERE WoID=1"))
        Assert.AreEqual(300000, 行("総支給額"))
        ' The expected value is half of 9.97 percent of the stored standard amount, cut by Int.
        ' For 300,000 that is 14,955.
        Assert.AreEqual(Int(標準報酬月額 * 9.97D / 100 / 2), 行("健康保険料"))
        Assert.AreEqual(1500, 行("雇用保険料"))
        Assert.AreEqual(行("健康保険料") + 行("厚生年金保険料") + 行("雇用保険料"), 行("社会保険料控除額の合計"))
        ' Withholding tax must be positive and a multiple of 10.
        Assert.Greater(行("源泉所得税"), 0D)
        Assert.AreEqual(0, 行("源泉所得税") Mod 10)
        Assert.AreEqual(行("社会保険料控除額の合計") + 行("源泉所得税"), 行("総控除額"))
        Assert.AreEqual(行("総支給額") - 行("総控除額"), 行("差引支給額"))
        ' Saving must raise no message.
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub 六月の住民税は第1回目として保存する()
        社員(1, "山田太郎", "H24.06")
        実行("UPDATE 給与 SET 住民税第2回目以降=5000 WHERE WoID=1")
        選ぶ("H24.06", 1)
        画面.給与明細書.Show()
        Pump()

        画面.給与明細書.cmd保存.PerformClick()
        Pump()

        ' In June, the amount held in 住民税第2回目以降 is saved as 住民税第1回目.
        Assert.AreEqual(5000, CDec(値("SELECT 住民税第1回目 FROM 給与 WHERE WoID=1 AND 実施年月='H24.06'")))
    End Sub

    <Test>
    Public Sub 給与の行が整理番号の順に入っていなくても保存は各人の行に入る()
        社員(2, "鈴木花子", "H24.04")
        社員(1, "山田太郎", "H24.04")
        実行("UPDATE 給与 SET 残業時間=10 WHERE WoID=2")
        選ぶ("H24.04", 1)
        画面.給与明細書.Show()
        Pump()

        画面.給与明細書.cmd保存.PerformClick()
        Pump()

        ' Employee 2's row was inserted first and has overtime 10. Saving employee 1 must keep 1's
        ' overtime at 0 and leave 2's row alone.
        Assert.AreEqual(0, CInt(値("SELECT 残業時間 FROM 給与 WHERE WoID=1 AND 実施年月='H24.04'")))
        Assert.AreEqual(10, CInt(値("SELECT 残業時間 FROM 給与 WHERE WoID=2 AND 実施年月='H24.04'")))
    End Sub

    <Test>
    Public Sub 十一人目からは月別給与一覧表の2ページ目に出る()
        ' Twelve people fill page 1 with numbers 1 to 10 and page 2 with 11 and 12.
        For n = 1 To 12
            社員(n, "社員" & n, "H24.06")
        Next
        実行("UPDATE 給与 SET 有給休暇日数=0, 特別日数=0, 欠勤日数=0, 遅刻日数=0, 残業時間=0, 深夜残業時間=0, 休日出勤時間=0, 家族手当=0, 業務手当=0, 皆勤手当=0, 役職手当=0, 課税分交通費=0, 非課税分交通費=0, 住民税第2回目以降=0")
        選ぶ("H24.06", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()
        ' Page 1 ends with the tenth person.
        Assert.AreEqual("社員10", 画面.月別給与一覧表.txt氏名10.Text)

        画面.月別給与一覧表.RadioButton2.PerformClick()
        Pump()

        With 画面.月別給与一覧表
            ' After RadioButton2, row 1 shows the eleventh person, whose employment insurance is
            ' 300,000 × 5 / 1000 = 1,500.
            Assert.AreEqual("社員11", .txt氏名1.Text)
            Assert.AreEqual("社員12", .txt氏名2.Text)
            Assert.AreEqual("1,500", .txt雇用保険料1.Text)
            Assert.Greater(CDec(.txt差引支給額1.Text), 0D)
        End With
    End Sub

    <Test>
    Public Sub 月別給与一覧表は介護保険を各人の該当で決め総控除額を合計する()
        社員(1, "山田太郎", "H24.04")
        社員(2, "鈴木花子", "H24.04")
        実行("UPDATE 基本データ SET 介護保険40歳以上65歳未満に該当=1 WHERE WoID=1")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()

        With 画面.月別給与一覧表
            ' Only employee 1 is flagged for care insurance, so row 1 shows a premium and row 2
            ' shows 0.
            Assert.AreNotEqual("0", .txt介護保険料1.Text)
            Assert.AreEqual("0", .txt介護保険料2.Text)
            ' The grand total must equal the two row totals added, each parsed with CDec from
            ' separated text.
            Assert.AreEqual(CDec(.txt総控除額1.Text) + CDec(.txt総控除額2.Text), CDec(.txt総控除額合計.Text))
        End With
    End Sub

    <Test>
    Public Sub 雇用保険料率の行がなくても月別給与一覧表は保険料を0として出す()
        社員(1, "山田太郎", "H24.04")
        実行("DELETE FROM 雇用保険料率")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()

        With 画面.月別給与一覧表
            ' With no rate rows, the row still shows the name and the 300,000 basic pay, and the
            ' health and pension premiums come out as 0.
            Assert.AreEqual("山田太郎 300,000 0 0", .txt氏名1.Text & " " & .txt基本給1.Text & " " & .txt健康保険料1.Text & " " & .txt厚生年金保険料1.Text)
        End With
    End Sub

    <Test>
    Public Sub 月別給与一覧表の三ページ目も総控除額を合計する()
        For 番号 = 1 To 21
            社員(番号, "社員" & 番号, "H24.04")
        Next
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()

        With 画面.月別給与一覧表
            ' Page 3 holds only the 21st person, so the grand total equals that one row.
            .RadioButton3.Checked = True
            Assert.AreEqual("社員21", .txt氏名1.Text)
            Assert.AreEqual(CDec(.txt総控除額1.Text), CDec(.txt総控除額合計.Text))
            ' The grand total of deductions must not be the figure shown as the total of tax and
            ' other deductions.
            Assert.AreNotEqual(.txt税金等控除額の合計の合計.Text, .txt総控除額合計.Text)
        End With
    End Sub

    <Test>
    Public Sub 月別給与一覧表の二ページ目からも保険料は各行の人の標準報酬月額で決まる()
        ' With 22 people, numbers 12 and 22 are the second rows of pages 2 and 3.
        For 番号 = 1 To 22
            社員(番号, "社員" & 番号, "H24.04")
        Next
        実行("UPDATE 基本データ SET 健康保険標準報酬月額=200000, 厚生年金保険標準報酬月額=200000 WHERE WoID IN (12, 22)")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()

        ' 標準報酬月額 200,000 の本人負担は 健康保険 9,970、厚生年金 16,766 (300,000 の 1 行目とは違う)
        With 画面.月別給与一覧表
            ' On each page, row 2 must use that person's own 200,000 amount, not row 1's 300,000.
            ' The page name is the failure message.
            For Each ページ In {.RadioButton2, .RadioButton3}
                ページ.Checked = True
                Assert.AreEqual("9,970 16,766", .txt健康保険料2.Text & " " & .txt厚生年金保険料2.Text, ページ.Name)
                Assert.AreNotEqual(.txt健康保険料1.Text, .txt健康保険料2.Text, ページ.Name)
            Next
        End With
    End Sub

    <Test>
    Public Sub 月別給与一覧表の二ページ目からも介護保険は各行の人の該当で決まり皆勤手当と役職手当も合計に入る()
        ' 92 people fill pages 1 to 10, reached through RadioButton1 to RadioButton10, with 12,
        ' 22, … 92 as the second row of each later page.
        For 番号 = 1 To 92
            社員(番号, "社員" & 番号, "H24.04")
        Next
        ' 各ページの 2 行目の人だけが介護保険に該当し、皆勤手当 10,000 と役職手当 5,000 がある
        実行("UPDATE 基本データ SET 介護保険40歳以上65歳未満に該当=1 WHERE WoID % 10 = 2 AND WoID > 10")
        実行("UPDATE 給与 SET 皆勤手当=10000, 役職手当=5000 WHERE 実施年月='H24.04' AND WoID % 10 = 2 AND WoID > 10")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        Pump()

        With 画面.月別給与一覧表
            For Each ページ In {.RadioButton2, .RadioButton3, .RadioButton4, .RadioButton5, .RadioButton6, .RadioButton7, .RadioButton8, .RadioButton9, .RadioButton10}
                ページ.Checked = True
                ' Row 2 shows care insurance 3,000 and 300,000 + 10,000 + 5,000 = 315,000, while
                ' row 1 shows 0 care insurance.
                Assert.AreEqual("0 3,000 315,000", .txt介護保険料1.Text & " " & .txt介護保険料2.Text & " " & .txt基本給及び諸手当の合計2.Text, ページ.Name)
            Next
        End With
    End Sub

    <Test>
    Public Sub 管理者パスワードで保護を押した画面だけが入力できるようになり残業が保存される()
        社員(1, "山田太郎", "H24.04")
        実行("UPDATE 給与 SET 残業単価=2000 WHERE WoID=1")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button6.PerformClick()
        画面.給与計算関連.Button4.PerformClick()
        ' Button6 opens the monthly list and Button4 opens 給与データ入力, so both forms are open, each
        ' with its own 保護 button.
        Pump()
        Dim 一覧 = 画面.月別給与一覧表
        ' The overtime box starts read-only.
        Assert.IsTrue(一覧.txt残業1.ReadOnly)

        ' 保護のボタンを押すとそのボタンにフォーカスが移る
        一覧.cmd保護.Focus()
        一覧.cmd保護.PerformClick()
        Pump()
        Dim パスワード = OpenForm(Of PayrollAccountingTrial.管理者パスワード)()
        パスワード.txtパスワード.Text = "admin"
        パスワード.cmdOK.PerformClick()
        Pump()
        Assert.AreEqual("非保護", 一覧.cmd保護.Text)
        Assert.AreEqual("保　護", 画面.給与データ入力.cmd保護.Text)
        Assert.IsFalse(一覧.txt残業1.ReadOnly)

        一覧.txt残業1.Text = "10"
        画面.給与明細書.Show()
        画面.給与明細書.cmd保存.PerformClick()
        Pump()
        ' Overtime typed into the list reaches the 給与 row through the statement form's save.
        Assert.AreEqual(10, CInt(値("SELECT 残業時間 FROM 給与 WHERE WoID=1 AND 実施年月='H24.04'")))
        ' ページを選び直すと残業 10 時間 × 残業単価 2,000 が時間外手当になり、明細書の保存で明細に届く
        一覧.RadioButton2.Checked = True
        一覧.RadioButton1.Checked = True
        画面.給与明細書.cmd保存.PerformClick()
        Pump()
        Assert.AreEqual(20000, CInt(値("SELECT 時間外手当 FROM 給与 WHERE WoID=1 AND 実施年月='H24.04'")))
    End Sub

    <Test>
    Public Sub 給与計算関連から開いた給与データ入力は閉じると給与計算関連に戻る()
        社員(1, "山田太郎", "H24.04")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button4.PerformClick()
        Pump()

        画面.給与データ入力.cmd閉じる.PerformClick()
        Pump()

        ' Closing returns to 給与計算関連, and 年末調整の事務手順 must not be open.
        Assert.IsNull(OpenForm(Of PayrollAccountingTrial.年末調整の事務手順)())
        Assert.IsTrue(画面.給与計算関連.Visible)
    End Sub

    <Test>
    Public Sub 給与計算関連から開いたままの給与データ入力を年末調整の事務手順から開くと閉じて年末調整の事務手順に戻る()
        社員(1, "山田太郎", "H24.04")
        選ぶ("H24.04", 1)
        画面.給与計算関連.Show()
        画面.給与計算関連.Button4.PerformClick()
        Pump()
        画面.年末調整の事務手順.Show()
        Pump()
        ' 給与データ入力 is already open from 給与計算関連 when the procedures panel is clicked.
        Nencho.Click(画面.年末調整の事務手順.pnl給与データ入力)
        Pump()

        画面.給与データ入力.cmd閉じる.PerformClick()
        Pump()

        ' Closing now returns to the procedures form, which opened it last.
        Assert.IsTrue(画面.年末調整の事務手順.Visible)
    End Sub

    <Test>
    Public Sub 年の一覧に月の給与と社会保険と税が出る()
        ' The year the form reads depends on today's month, so the April row is inserted under
        ' that year.
        Dim 年 = 一覧の年("H24.08")
        社員(1, "山田太郎", 年 & ".04")
        実行("UPDATE 給与 SET 総支給額=300000, 社会保険料控除額の合計=41604, 源泉所得税=6850 WHERE WoID=1")
        選ぶ("H24.08", 1)

        画面.給与データ入力.Show()
        Pump()

        With 画面.給与データ入力
            Assert.AreEqual("山田太郎", .txt氏名1.Text)
            ' Separators are removed before Val, because Val stops at the first comma.
            Assert.AreEqual(300000, Val(.txt給与4月1.Text.Replace(",", "")))
            Assert.AreEqual(41604, Val(.txt給与社会保険4月1.Text.Replace(",", "")))
            Assert.AreEqual(6850, Val(.txt給与所得税4月1.Text.Replace(",", "")))
        End With
    End Sub

    <Test>
    Public Sub 帳票作成で給与データ入力のファイルを書く()
        Dim 年 = 一覧の年("H24.08")
        社員(1, "山田太郎", 年 & ".04")
        実行("INSERT INTO 事業者登録 (居宅サービス事業者, 所在地) VALUES ('山田商店', '東京都千代田区')")
        選ぶ(年 & ".04", 1)
        画面.給与データ入力.Show()
        Pump()
        ' The file name takes the Heisei-style year from today, not from 実施年月. Any earlier copy is
        ' deleted so that File.Exists proves this run wrote it.
        Dim ファイル = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "給与データ入力(H" & Year(Now) - 1988 & "FY).xlsx")
        If File.Exists(ファイル) Then File.Delete(ファイル)

        Answers.Enqueue("No")
        画面.給与データ入力.cmd帳票作成.PerformClick()
        Pump()

        Assert.IsTrue(File.Exists(ファイル))
        StringAssert.Contains("山田太郎", File.ReadAllText(ファイル))
        StringAssert.Contains("山田商店", File.ReadAllText(ファイル))
        ' Messages.Single requires exactly one message: the completion notice.
        StringAssert.Contains("「給与データ入力」を作成しました。", Messages.Single())
    End Sub

    <Test>
    Public Sub 次の十人がいないページを選ぶと該当者なしと言う()
        Dim 年 = 一覧の年("H24.08")
        社員(1, "山田太郎", 年 & ".04")
        選ぶ("H24.08", 1)
        画面.給与データ入力.Show()
        Pump()

        画面.給与データ入力.RadioButton2.PerformClick()
        Pump()

        ' With one employee, page 2 (11 to 20) is empty, and this must be the only message.
        Assert.AreEqual("11～20の範囲に該当する人はいません。", Messages.Single())
    End Sub

    <Test>
    Public Sub 前の年の賞与があっても給与データ入力の七月の欄に各人の七月の賞与が出る()
        ' The H20.12 bonus falls in another year and must not appear. Each person's July bonus of
        ' the list year goes in the July column of that person's row.
        Dim 年 = 一覧の年("H24.08")
        社員(1, "山田太郎", 年 & ".04")
        社員(2, "鈴木花子", 年 & ".04")
        実行("INSERT INTO 賞与 (WoID, 支給年月, 賞与及び諸手当の合計, 総支給額) VALUES (1, 'H20.12', 400000, 400000)")
        実行("INSERT INTO 賞与 (WoID, 支給年月, 賞与及び諸手当の合計, 総支給額) VALUES (1, ?, 500000, 500000)", 年 & ".07")
        実行("INSERT INTO 賞与 (WoID, 支給年月, 賞与及び諸手当の合計, 総支給額) VALUES (2, ?, 600000, 600000)", 年 & ".07")
        選ぶ("H24.08", 1)

        画面.給与データ入力.Show()
        Pump()

        With 画面.給与データ入力
            ' Both values are compared as one Double array.
            Assert.AreEqual(New Double() {500000, 600000}, {Val(.txt賞与A月1.Text.Replace(",", "")), Val(.txt賞与A月2.Text.Replace(",", ""))})
        End With
    End Sub

    <Test>
    Public Sub 源泉徴収簿一覧は給与総額が二千万円を超える社員に確定申告と出して一覧を作り終える()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (1, '山田太郎')")
        実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (1, '" & Nencho.対象年 & ".12', 21000000, 21000000, 4000000)")
        画面.登録.cbo実施年月.Text = Nencho.年 & ".12"
        画面.年末調整の事務手順.Show()
        Pump()

        Nencho.Click(画面.年末調整の事務手順.pnl源泉徴収簿一覧)
        Pump()

        ' 21,000,000 is over twenty million, so txt_7_1 must carry the 確定申告 mark and txt_3_1 the
        ' total with separators.
        With OpenForm(Of PayrollAccountingTrial.源泉徴収簿一覧)()
            Assert.AreEqual("  ☆確定申告☆", .txt_7_1.Text)
            Assert.AreEqual("21,000,000", .txt_3_1.Text)
        End With
    End Sub
End Class
