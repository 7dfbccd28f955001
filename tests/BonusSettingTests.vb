Imports System.Data.Common
Imports System.IO

''' <summary>
''' 賞与の設定A: 賞与計算の画面から開き、査定を入れて賞与の基本給比例率で Enter を押すと、社員ごとに
''' 合計して 給与賞与シミュレーションA と 賞与 に保存する。比例率の範囲の誤りを知らせ、帳票を書く。
''' </summary>
<TestFixture>
Public Class BonusSettingTests
    Inherits FormTest

    Private ReadOnly 年 As String = "H" & (Year(Now) - 1988)
    Private ReadOnly 今月 As String = 年 & "." & Format(Month(Now), "00")
    ''' <summary>プログラムと同じく今日の月から: 6～10 月は今年の 7 月分、11・12 月は今年の 12 月分、1～5 月は前年の 12 月分</summary>
    Private ReadOnly 支給年月 As String = If(Month(Now) >= 6 And Month(Now) < 11, 年 & ".07", "H" & (Year(Now) - If(Month(Now) < 6, 1989, 1988)) & ".12")

    Private Sub Enterキー(ByVal box As Control)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
        Pump()
    End Sub

    ''' <summary>月給 300,000 円の社員 1 人 (見直しありなら基本給設定見直しも) を登録で選び、賞与計算から賞与の設定A を開く</summary>
    Private Function 賞与の設定を開く(Optional 見直しあり As Boolean = True) As PayrollAccountingTrial.賞与の設定A
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ, 年齢, 月給) VALUES (1, '山田太郎', 'やまだたろう', 40, 300000)")
        If 見直しあり Then 実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 能力給, 基本給) VALUES (1, ?, 40, 150000, 3, 150000, 300000)", 今月)
        With PayrollAccountingTrial.My.MyProject.Forms
            .登録.cbo実施年月.Text = 今月
            .登録.txt実施者整理番号.Text = "1"
            .賞与計算.Show()
            .賞与計算.cmd賞与の設定.PerformClick()
        End With
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.賞与の設定A)()
    End Function

    <Test>
    Public Sub 査定を入れて比例率でEnterを押すと社員ごとに合計して保存する()
        Dim f = 賞与の設定を開く()
        Assert.AreEqual("山田太郎", f.社員氏名.Text)

        f.勤務態度査定.Text = "5"
        f.自己啓発査定.Text = "4"
        f.顧客対応査定.Text = "3"
        f.報連相査定.Text = "2"
        f.事務処理査定.Text = "1"
        f.賞与予算額.Text = "600000"
        f.賞与の基本給比例率.Text = "0.5"
        Enterキー(f.賞与の基本給比例率)

        ' 基本給比例分 300,000 × 0.5 = 150,000、実績給比例分 600,000 − 150,000 = 450,000
        Assert.AreEqual("600000", f.賞与総額.Text)
        Dim dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=1 AND 支給年月=?", 支給年月)
        Assert.AreEqual(1, dt.Rows.Count)
        Assert.AreEqual(15, CInt(dt(0)("査定ポイント計")))
        Assert.AreEqual(15, CInt(dt(0)("実績ポイント計")))
        Assert.AreEqual(150000, CInt(dt(0)("基本給比例賞与額")))
        Assert.AreEqual(600000, CInt(dt(0)("賞与総額")))
        Dim 賞与 = 読む("SELECT * FROM 賞与 WHERE WoID=1 AND 支給年月=?", 支給年月)
        Assert.AreEqual(600000D, CDec(賞与(0)("賞与額")))
        CollectionAssert.IsEmpty(Messages)

        ' 次の社員へ移っても同じ支給年月のまま
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 年齢, 月給) VALUES (2, '佐藤花子', 30, 250000)")
        実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 能力給, 基本給) VALUES (2, ?, 30, 130000, 2, 120000, 250000)", 今月)
        f.cmdNext.PerformClick()
        Assert.AreEqual("佐藤花子", f.社員氏名.Text)
        Assert.AreEqual(支給年月, f.cbo支給年月.Text)
    End Sub

    <Test>
    Public Sub 保存済みの社員の比例率を変えてEnterを押すと基本給比例分と実績給比例分を新しい比例率で出し直して保存する()
        Dim f = 賞与の設定を開く()
        f.勤務態度査定.Text = "5" : f.自己啓発査定.Text = "4" : f.顧客対応査定.Text = "3" : f.報連相査定.Text = "2" : f.事務処理査定.Text = "1"
        f.賞与予算額.Text = "600000"
        f.賞与の基本給比例率.Text = "0.5"
        Enterキー(f.賞与の基本給比例率)

        f.賞与の基本給比例率.Text = "0.2"
        Enterキー(f.賞与の基本給比例率)

        ' 基本給比例分 300,000 × 0.2 = 60,000、実績給比例分 600,000 − 60,000 = 540,000
        Dim dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=1 AND 支給年月=?", 支給年月)
        CollectionAssert.AreEqual({0.2, 60000, 540000, 600000}, {CDbl(dt(0)("賞与の基本給比例率")), CDbl(dt(0)("基本給比例賞与額")), CDbl(dt(0)("実績給比例賞与額")), CDbl(dt(0)("賞与総額"))})
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub 保存済みの期に次へで進んだ社員の比例率でEnterを押すとその期の基本給の合計で出して保存する()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 年齢, 月給) VALUES (2, '佐藤花子', 30, 300000)")
        For Each w In {1, 2}
            実行("INSERT INTO 給与賞与シミュレーションA (WoID, 支給年月, 年齢, 年齢給, 等級, 能力給, 基本給, 勤務態度査定, 自己啓発査定, 顧客対応査定, 報連相査定, 事務処理査定, 査定ポイント計, 賞与予算額, 賞与の基本給比例率) VALUES (?, ?, 40, 150000, 3, 150000, 300000, 1, 1, 1, 1, 1, 5, 1000000, 0.5)", w, 支給年月)
        Next
        Dim f = 賞与の設定を開く()
        f.cmdNext.PerformClick()
        Assert.AreEqual("佐藤花子", f.社員氏名.Text)

        f.賞与の基本給比例率.Text = "0.4"
        Enterキー(f.賞与の基本給比例率)

        ' 基本給の合計 600,000 × 0.4 = 240,000 の半分 120,000、実績給比例分 (1,000,000 − 240,000) の半分 380,000
        Dim dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=2 AND 支給年月=?", 支給年月)
        CollectionAssert.AreEqual({120000, 380000, 500000}, {CInt(dt(0)("基本給比例賞与額")), CInt(dt(0)("実績給比例賞与額")), CInt(dt(0)("賞与総額"))})
    End Sub

    <Test>
    Public Sub 比例率が1以上なら知らせて保存しない()
        Dim f = 賞与の設定を開く()
        f.賞与の基本給比例率.Text = "1.2"
        Enterキー(f.賞与の基本給比例率)

        Assert.AreEqual("１より小さい値を記入してください。", Messages.Last())
        Assert.AreEqual(0, 読む("SELECT * FROM 給与賞与シミュレーションA").Rows.Count)
    End Sub

    <Test>
    Public Sub 比例率が0なら賞与予算額をみな実績給比例分にし空なら落ちずに保存しない()
        Dim f = 賞与の設定を開く()
        f.勤務態度査定.Text = "5" : f.自己啓発査定.Text = "4" : f.顧客対応査定.Text = "3" : f.報連相査定.Text = "2" : f.事務処理査定.Text = "1"
        f.賞与予算額.Text = "600000"
        f.賞与の基本給比例率.Text = ""
        Enterキー(f.賞与の基本給比例率)
        Assert.AreEqual(0, 読む("SELECT * FROM 給与賞与シミュレーションA").Rows.Count)
        Assert.AreEqual(1, Messages.Count)

        f.賞与の基本給比例率.Text = "0"
        Enterキー(f.賞与の基本給比例率)

        ' 基本給比例分 300,000 × 0 = 0、実績給比例分 600,000 − 0 = 600,000 を基本給の割合 (1 人なのですべて) で
        Dim dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=1 AND 支給年月=?", 支給年月)
        CollectionAssert.AreEqual({0, 600000, 600000}, {CInt(dt(0)("基本給比例賞与額")), CInt(dt(0)("実績給比例賞与額")), CInt(dt(0)("賞与総額"))})
        Assert.AreEqual(600000D, CDec(読む("SELECT * FROM 賞与 WHERE WoID=1 AND 支給年月=?", 支給年月)(0)("賞与額")))
    End Sub

    <Test>
    Public Sub 帳票作成はファイルを書く()
        Dim f = 賞与の設定を開く()
        f.勤務態度査定.Text = "5"
        f.賞与予算額.Text = "600000"
        f.賞与の基本給比例率.Text = "0.5"
        Enterキー(f.賞与の基本給比例率)
        Dim path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "給与賞与シミュレーションA(_" & 年 & "FY_).xlsx")
        If File.Exists(path) Then File.Delete(path)
        Answers.Enqueue("No")

        f.cmd帳票作成.PerformClick()
        Pump()

        Assert.IsTrue(File.Exists(path))
        ' 4 行目が 1 人目: I 列が勤務態度査定、P 列が賞与総額
        StringAssert.Contains("I4" & vbTab & "5" & vbLf, File.ReadAllText(path))
        StringAssert.Contains("P4" & vbTab & "600000" & vbLf, File.ReadAllText(path))
        StringAssert.Contains("引き続き印刷しますか？", Messages.Last())
        File.Delete(path)
    End Sub
    <Test>
    Public Sub 保存済みの期間に事務処理査定を離れると賞与総額は基本給比例分と実績給比例分の和()
        Dim f = 賞与の設定を開く()
        実行("INSERT INTO 給与賞与シミュレーションA (WoID, 支給年月, 事務処理査定) VALUES (2, ?, 15)", 支給年月)
        f.勤務態度査定.Text = "5" : f.自己啓発査定.Text = "4" : f.顧客対応査定.Text = "3" : f.報連相査定.Text = "2" : f.事務処理査定.Text = "1"
        f.勤務態度.Text = "5" : f.自己啓発.Text = "4" : f.顧客対応.Text = "3" : f.報連相.Text = "2"
        f.基本給比例賞与額.Text = "150000"
        f.実績給比例賞与額合計.Text = "450000"

        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.事務処理査定, {EventArgs.Empty})

        ' 事務処理 15 + 1 = 16、実績ポイント計 30、実績給比例分 450,000 × 15 ÷ 30 = 225,000
        Assert.AreEqual("225000", f.実績給比例賞与額.Text)
        Assert.AreEqual("375000", f.賞与総額.Text)
    End Sub

    <Test>
    Public Sub 基本給設定見直しのない社員でも開いて社員合計を出す()
        Dim f = 賞与の設定を開く(見直しあり:=False)
        Assert.AreEqual("山田太郎", f.社員氏名.Text)
        Assert.AreEqual("1", f.社員合計.Text)
    End Sub

    <Test>
    Public Sub 今期の行のない社員を保存すると新しい行を入れ二度目のEnterはその社員の査定の合計で更新する()
        Dim f = 賞与の設定を開く()
        ' 1 人目は今期を保存済みで、今年の 7 月分の行もある (7 月分を入れる月には今期の行がそれ)
        実行("INSERT INTO 給与賞与シミュレーションA (WoID, 支給年月, 勤務態度査定, 賞与予算額) VALUES (1, ?, 5, 600000)", 支給年月)
        If 支給年月 <> 年 & ".07" Then 実行("INSERT INTO 給与賞与シミュレーションA (WoID, 支給年月, 勤務態度査定) VALUES (1, ?, 5)", 年 & ".07")
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 年齢, 月給) VALUES (2, '佐藤花子', 30, 250000)")
        実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 能力給, 基本給) VALUES (2, ?, 30, 130000, 2, 120000, 250000)", 今月)
        f.cmdNext.PerformClick()
        f.勤務態度査定.Text = "3" : f.自己啓発査定.Text = "3" : f.顧客対応査定.Text = "3" : f.報連相査定.Text = "3" : f.事務処理査定.Text = "3"
        f.賞与の基本給比例率.Text = "0.5"
        Enterキー(f.賞与の基本給比例率)

        Dim dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=2 AND 支給年月=?", 支給年月)
        Assert.AreEqual(1, dt.Rows.Count)

        ' 二度目は保存した行を、1 人目ではなく 2 人目の査定 (各 3、計 15) で更新する
        Enterキー(f.賞与の基本給比例率)
        dt = 読む("SELECT * FROM 給与賞与シミュレーションA WHERE WoID=2 AND 支給年月=?", 支給年月)
        Assert.AreEqual(1, dt.Rows.Count)
        CollectionAssert.AreEqual({3, 15}, {CInt(dt(0)("勤務態度")), CInt(dt(0)("実績ポイント計"))})
    End Sub

    <Test>
    Public Sub 次へは基本給設定見直しの欠けた社員へも最後の社員の先へも落ちずに進む()
        Dim f = 賞与の設定を開く()
        ' 2 人目の見直しは登録が書くとおり年齢給と能力給が空、3 人目は見直しがない
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 年齢, 月給) VALUES (2, '佐藤花子', 30, 250000)")
        実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 能力給, 基本給) VALUES (2, ?, 30, NULL, NULL, 250000)", 今月)
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, 年齢, 月給) VALUES (3, '鈴木一郎', 25, 200000)")

        f.cmdNext.PerformClick()
        CollectionAssert.AreEqual({"佐藤花子", "0", "250000"}, {f.社員氏名.Text, f.年齢給.Text, f.基本給.Text})
        f.cmdNext.PerformClick()
        Assert.AreEqual("鈴木一郎", f.社員氏名.Text)
        f.cmdNext.PerformClick()
        Assert.AreEqual("", f.社員氏名.Text)
    End Sub

    ''' <summary>賞与計算から個人別賞与一覧表を開き、最初の社員を出す</summary>
    Private Function 個人別賞与一覧表を開く() As PayrollAccountingTrial.個人別賞与一覧表
        With PayrollAccountingTrial.My.MyProject.Forms
            .登録.cbo実施年月.Text = 今月
            .賞与計算.Show()
            .賞与計算.cmd個人別賞与一覧表.PerformClick()
        End With
        Pump()
        Dim f = OpenForm(Of PayrollAccountingTrial.個人別賞与一覧表)()
        f.cmdFirst.PerformClick()
        Pump()
        Return f
    End Function

    <Test>
    Public Sub 個人別賞与一覧表の保存は表示した期の賞与だけに書き前の期の行は変えない()
        Dim 前の期 As String = "H" & (Year(Now) - 1990) & ".12"
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (1, '山田太郎', 'やまだたろう')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (1, 0)")
        For Each 期 In {前の期, 支給年月}
            実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料) VALUES (1, ?, 1, 0, ?, 0, 0, 0, 0)", 期, If(期 = 前の期, 0, 1))
        Next
        Dim f = 個人別賞与一覧表を開く()
        ' 加入の印は 4 組目の欄から書く
        f.chk雇用保険に加入4.Checked = True

        f.cmd保存.PerformClick()
        Pump()

        Assert.AreEqual(False, 読む("SELECT 雇用保険の加入 FROM 賞与 WHERE 支給年月=?", 前の期)(0)(0))
        Assert.AreEqual(True, 読む("SELECT 雇用保険の加入 FROM 賞与 WHERE 支給年月=?", 支給年月)(0)(0))
    End Sub

    <Test>
    Public Sub 個人別賞与一覧表で賞与額を空にして保存すると金額を保存し表示した桁区切りの金額と所得税率も保つ()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (1, '山田太郎', 'やまだたろう')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (1, 0)")
        実行("INSERT INTO 賞与 (WoID, 支給年月, 扶養家族数, 前月の課税対象額, 所得税率, 賞与額, 賞与及び諸手当の合計, その他の非課税分, 総支給額, 健康保険料, 介護保険料, 差引支給額) VALUES (1, ?, 0, 0, 10.21, 300000, 300000, 0, 300000, 9150, 0, 290850)", 支給年月)
        Dim f = 個人別賞与一覧表を開く()
        ' 行は今期の欄 (7 月分は 2、12 月分は 4) に出る
        Dim 欄 = Function(名前 As String) f.Controls.Find(名前 & If(支給年月.EndsWith(".07"), "2", "4"), True)(0)
        欄("txt賞与額").Text = ""
        欄("txt総支給額").Text = "250000"

        f.cmd保存.PerformClick()
        Pump()

        ' 空の賞与額は 0 で健康保険料も 0、差引支給額は表示の "290,850"、所得税率は表示の 10.21
        Dim r = 読む("SELECT * FROM 賞与 WHERE WoID=1 AND 支給年月=?", 支給年月)(0)
        CollectionAssert.AreEqual({0, 0, 250000, 290850, 10.21}, {CDbl(r("賞与額")), CDbl(r("健康保険料")), CDbl(r("総支給額")), CDbl(r("差引支給額")), CDbl(r("所得税率"))})
    End Sub
End Class
