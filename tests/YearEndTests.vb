Imports System.IO
Imports PayrollAccountingTrial

''' <summary>
''' 年末調整 I: 年末調整の事務手順から開く 源泉徴収簿一覧・過不足金額一覧・集計表・報酬。
''' </summary>
<TestFixture>
Public Class YearEndTests
    Inherits FormTest

    ''' <summary>テスト用の 1 人: 1 月と 12 月の給与 200,000 円と 300,000 円 (源泉所得税 4,000 円と 6,000 円)、7 月の賞与 100,000 円 (3,000 円)。</summary>
    Private Sub 一人分の給与()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (1, '山田太郎')")
        実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (1, '" & Nencho.対象年 & ".01', 200000, 200000, 4000)")
        実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (1, '" & Nencho.対象年 & ".12', 300000, 300000, 6000)")
        実行("INSERT INTO 賞与 (WoID, 支給年月, 賞与額, 賞与及び諸手当の合計, 総支給額, 源泉所得税) VALUES (1, '" & Nencho.対象年 & ".07', 100000, 100000, 100000, 3000)")
        ' 帳票の見出しは 登録.cbo実施年月 の行から取るので、1～5 月はその行 (金額なし) も置く
        If Nencho.対象年 <> Nencho.年 Then 実行("INSERT INTO 給与 (WoID, 実施年月) VALUES (1, '" & Nencho.年 & ".12')")
        ' The default 登録 instance's month combo is set to December of the current year, and the
        ' reports take their headings from its rows.
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
    End Sub

    ''' <summary>年末調整の事務手順を開き、その手順のパネルをクリックする</summary>
    Private Sub 手順(panel As Func(Of 年末調整の事務手順, Panel))
        Dim f = Global.PayrollAccountingTrial.My.MyProject.Forms.年末調整の事務手順
        f.Show()
        Pump()
        ' Panels have no PerformClick, so Nencho.Click raises their Click through reflection, and
        ' the longer 300 ms pump gives the opened form time to load.
        Nencho.Click(panel(f))
        Pump(300)
    End Sub

    <Test>
    Public Sub 源泉徴収簿一覧は一年の給与と賞与と源泉税を合計する()
        一人分の給与()
        手順(Function(m) m.pnl源泉徴収簿一覧)
        Dim f = OpenForm(Of 源泉徴収簿一覧)()
        Assert.That(f.txt氏名1.Text, [Is].EqualTo("山田太郎"))
        ' Pay is 200,000 + 300,000 = 500,000, the bonus is 100,000 and the total 600,000; tax is
        ' 4,000 + 6,000 = 10,000 on pay, 3,000 on the bonus and 13,000 in all.
        Assert.That({f.txt_1_1.Text, f.txt_2_1.Text, f.txt_3_1.Text}, [Is].EqualTo({"500,000", "100,000", "600,000"}))
        Assert.That({f.txt_4_1.Text, f.txt_5_1.Text, f.txt_6_1.Text}, [Is].EqualTo({"10,000", "3,000", "13,000"}))
        ' 給与所得控除後の金額が 0 なので、源泉徴収した全額が超過額になる
        Assert.That(f.txt_20_1.Text, [Is].EqualTo("-13,000"))
    End Sub

    <Test>
    Public Sub 過不足額は一覧に写り閉じると保存され開き直しても帳票に出て閉じる()
        一人分の給与()
        手順(Function(m) m.pnl過不足一覧)
        Dim f = OpenForm(Of 過不足金額一覧)()
        Assert.That(f, [Is].Not.Null)
        ' The expected balance is read from the default 源泉徴収簿一覧 instance, whose value the list
        ' must carry over.
        Dim 過不足額 = Global.PayrollAccountingTrial.My.MyProject.Forms.源泉徴収簿一覧.txt_20_1.Text
        Assert.That(f.txt差引超過不足額1.Text, [Is].EqualTo(過不足額))
        f.txt本年度最後の給与から徴収する金額1.Text = "1000"
        f.cmd閉じる.PerformClick()
        Pump()
        Dim dt = 読む("SELECT * FROM 過不足金額 WHERE WoID = 1")
        Assert.That(dt.Rows.Count, [Is].EqualTo(1))
        ' Val after stripping commas turns "-13,000" into −13000, which matches the stored
        ' integer.
        Assert.That(CInt(dt(0)("差引超過額または不足額")), [Is].EqualTo(CInt(Val(過不足額.Replace(",", "")))))

        手順(Function(m) m.pnl過不足一覧)
        f = OpenForm(Of 過不足金額一覧)()
        ' No answers the first box after the report click, and the cell file is read right after
        ' the click without Pump.
        Answers.Enqueue("No")
        f.cmd帳票作成.PerformClick()
        ' The 1000 entered earlier appears as 1,000 in cell E15 of the list report.
        Assert.That(Nencho.セル("過不足金額一覧"), Has.Member("E15" & vbTab & "1,000"))
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub 集計表と報酬は帳票のファイルを書く()
        一人分の給与()
        実行("INSERT INTO 事業者登録 (居宅サービス事業者, 所在地) VALUES ('テスト事業所', '東京都')")
        手順(Function(m) m.pnl集計表)
        Dim 集計 = OpenForm(Of 集計表)()
        Answers.Enqueue("No")
        集計.cmd帳票作成.PerformClick()
        ' January's pay and tax land in E8 and F8 and December's in E19 and F19, each prefixed
        ' with a backslash and written with separators.
        Assert.That(Nencho.セル("集計表"), [Is].SupersetOf({"E8" & vbTab & "\200,000", "F8" & vbTab & "\4,000", "E19" & vbTab & "\300,000", "F19" & vbTab & "\6,000"}))

        集計.cmd閉じる.PerformClick()
        Pump()
        Assert.That(集計.IsDisposed, [Is].True)
        手順(Function(m) m.pnl報酬)
        Dim 報酬 = OpenForm(Of 報酬)()
        報酬.txt支払金額1.Text = "120000"
        Answers.Enqueue("No")
        報酬.cmd帳票作成.PerformClick()
        ' The 報酬 report text must contain the entered amount without separators.
        Assert.That(File.ReadAllText(Nencho.帳票("報酬")), Does.Contain("120000"))
    End Sub

    <Test>
    Public Sub 集計表は集計表の行がなくても開いて給与と人数の合計を出す()
        一人分の給与()
        実行("DELETE FROM 集計表")
        手順(Function(m) m.pnl集計表)
        Dim f = OpenForm(Of 集計表)()
        Assert.That({f.txt上期給料等支給額.Text, f.txt下期給料等支給額.Text}, [Is].EqualTo({"\200,000", "\300,000"}))
        ' Val reads the leading digits of text such as "1人", so the total must equal the two
        ' half-year counts added together.
        Assert.That(f.txt人数合計.Text, [Is].EqualTo(Val(f.txt上期人数合計.Text) + Val(f.txt下期人数合計.Text) & "人"))
        ' 人数はその年に給与のある人 (1 月と 12 月の一人) と賞与の人数、下期の合計は 12 月の給与と (6～10 月なら 7 月の) 賞与
        Dim 賞与人数 = If(Month(Now) >= 6 And Month(Now) <= 10, 1, 0)
        ' In August, for example, the bonus counts: the first-half count is 2人 and the second-half
        ' total \400,000; in March they are 1人 and \300,000.
        Assert.That(f.txt上期人数合計.Text, [Is].EqualTo(1 + 賞与人数 & "人"))
        Assert.That(f.txt下期支給額合計.Text, [Is].EqualTo("\" & (300000 + 100000 * 賞与人数).ToString("#,##0")))
    End Sub

    <Test>
    Public Sub 集計表はその月の給与がなければ帳票を作らずメッセージを出す()
        ' This test inserts no pay rows, so the selected month has no data.
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        手順(Function(m) m.pnl集計表)
        OpenForm(Of 集計表)().cmd帳票作成.PerformClick()
        Assert.That(Messages, Has.Member("該当する実施年月のデータがありません。"))
        ' Nencho.帳票 gives the path the report would have been written to.
        Assert.That(File.Exists(Nencho.帳票("集計表")), [Is].False)
    End Sub

    ''' <summary>人数分の社員 (2 人目だけは源泉徴収していない高い給与で不足額になる) を入れ、過不足金額一覧を開いてそのページを二度押す</summary>
    Private Function 過不足のページ(人数 As Integer, ページ As Func(Of 過不足金額一覧, RadioButton)) As 過不足金額一覧
        ' The pay rows use 対象年, the year that the year-end forms total.
        For n = 1 To 人数
            実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (" & n & ", '社員" & n & "')")
            ' Employee 2 gets 5,000,000 with no tax withheld, which leaves a shortfall; every
            ' other employee n gets 300,000 with n × 100 withheld, e.g. 300 for employee 3.
            Dim 給与 = If(n = 2, 5000000, 300000)
            実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (" & n & ", '" & Nencho.対象年 & ".12', " & 給与 & ", " & 給与 & ", " & If(n = 2, 0, n * 100) & ")")
        Next
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        手順(Function(m) m.pnl過不足一覧)
        ' The page button is clicked twice, so a repeated click must leave the amounts unchanged.
        Dim f = OpenForm(Of 過不足金額一覧)()
        ページ(f).PerformClick()
        ページ(f).PerformClick()
        Return f
    End Function

    <Test>
    Public Sub 六十人を超えても五十一人目からは六ページ目に出て超過額は還付し不足額は徴収し二度押しても同じ額になる()
        ' Pages hold ten people each, so page 6 starts at employee 51 (10 × 5 + 1).
        Dim f = 過不足のページ(61, Function(m) m.RadioButton6)
        Dim 源泉 = Global.PayrollAccountingTrial.My.MyProject.Forms.源泉徴収簿一覧
        Assert.That({f.txt氏名1.Text, f.txt氏名2.Text}, [Is].EqualTo({"社員51", "社員52"}))
        ' Each row's balance must equal the matching row of 源泉徴収簿一覧.
        Assert.That({f.txt差引超過不足額1.Text, f.txt差引超過不足額2.Text}, [Is].EqualTo({源泉.txt_20_1.Text, 源泉.txt_20_2.Text}))
        ' 超過額 (負の過不足額) はその額を還付し、不足額はその額を最後の給与から徴収する
        Assert.That(CDbl(f.txt差引還付する金額1.Text), [Is].EqualTo(-CDbl(源泉.txt_20_1.Text)).And.GreaterThan(0))
        ' A shortfall is collected from the final pay at its own positive value.
        Assert.That(CDbl(f.txt本年度最後の給与から徴収する金額2.Text), [Is].EqualTo(CDbl(源泉.txt_20_2.Text)).And.GreaterThan(0))
    End Sub

    <Test>
    Public Sub 一ページ目も開いたときから超過額は還付し不足額は徴収し押し直しても同じ額になる()
        ' With two employees, the first had 100 withheld and an excess, and the second had
        ' 5,000,000 with no tax and a shortfall.
        Dim f = 過不足のページ(2, Function(m) m.RadioButton1)
        Dim 源泉 = Global.PayrollAccountingTrial.My.MyProject.Forms.源泉徴収簿一覧
        Assert.That(CDbl(f.txt差引還付する金額1.Text), [Is].EqualTo(-CDbl(源泉.txt_20_1.Text)).And.GreaterThan(0))
        Assert.That(CDbl(f.txt本年度最後の給与から徴収する金額2.Text), [Is].EqualTo(CDbl(源泉.txt_20_2.Text)).And.GreaterThan(0))
    End Sub

    <Test>
    Public Sub 三十人を超えても二十一人目からは三ページ目に出て超過額は還付し不足額は足し算で徴収する()
        ' Page 3 starts at employee 21.
        Dim f = 過不足のページ(31, Function(m) m.RadioButton3)
        Dim 源泉 = Global.PayrollAccountingTrial.My.MyProject.Forms.源泉徴収簿一覧
        Assert.That({f.txt氏名1.Text, f.txt氏名2.Text}, [Is].EqualTo({"社員21", "社員22"}))
        Assert.That(CDbl(f.txt差引還付する金額1.Text), [Is].EqualTo(-CDbl(源泉.txt_20_1.Text)).And.GreaterThan(0))
        Assert.That(CDbl(f.txt本年度最後の給与から徴収する金額2.Text), [Is].EqualTo(CDbl(源泉.txt_20_2.Text)).And.GreaterThan(0))
    End Sub

    <Test>
    Public Sub 九十人を超えると九十一人目からは十ページ目に出て超過額は正の額で還付する()
        ' Page 10 starts at employee 91, and its refund must be positive and repeated in
        ' 本年中に還付する金額.
        Dim f = 過不足のページ(91, Function(m) m.RadioButton10)
        Dim 源泉 = Global.PayrollAccountingTrial.My.MyProject.Forms.源泉徴収簿一覧
        Assert.That(f.txt氏名1.Text, [Is].EqualTo("社員91"))
        Assert.That(CDbl(f.txt差引還付する金額1.Text), [Is].EqualTo(-CDbl(源泉.txt_20_1.Text)).And.GreaterThan(0))
        Assert.That(CDbl(f.txt本年中に還付する金額1.Text), [Is].EqualTo(CDbl(f.txt差引還付する金額1.Text)))
    End Sub

    <Test>
    Public Sub 過不足金額一覧の帳票はその月の給与がなければ作らずメッセージを出す()
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        手順(Function(m) m.pnl過不足一覧)
        OpenForm(Of 過不足金額一覧)().cmd帳票作成.PerformClick()
        Assert.That(Messages, Has.Member("該当する実施年月のデータがありません。"))
        Assert.That(File.Exists(Nencho.帳票("過不足金額一覧")), [Is].False)
    End Sub

    ''' <summary>
    ''' Twelve employees are paid in December of 年, so page 1 ends at employee 10 and page 2 holds
    ''' employees 11 and 12.
    ''' </summary>
    <Test>
    Public Sub 十一人目からは二ページ目に出て保存した値は開き直すと出る()
        For n = 1 To 12
            実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (" & n & ", '社員" & n & "')")
            実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (" & n & ", '" & Nencho.年 & ".12', 300000, 300000, 6000)")
        Next
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        手順(Function(m) m.pnl過不足一覧)
        Dim f = OpenForm(Of 過不足金額一覧)()
        Assert.That(f.txt氏名10.Text, [Is].EqualTo("社員10"))
        f.RadioButton2.PerformClick()
        Assert.That({f.txt氏名1.Text, f.txt氏名2.Text}, [Is].EqualTo({"社員11", "社員12"}))
        f.RadioButton1.PerformClick()
        ' 777 is entered on page 1 after coming back from page 2.
        f.txt本年中に還付する金額2.Text = "777"
        f.cmd閉じる.PerformClick()
        Pump()
        ' Closing stores ten 過不足金額 rows for the twelve employees.
        Assert.That(読む("SELECT * FROM 過不足金額").Rows.Count, [Is].EqualTo(10))
        手順(Function(m) m.pnl過不足一覧)
        ' Reopening reloads the saved 777 into the same field.
        Assert.That(OpenForm(Of 過不足金額一覧)().txt本年中に還付する金額2.Text, [Is].EqualTo("777"))
    End Sub

    <Test>
    Public Sub 一度保存した後に加わった社員の額も閉じると保存される()
        For n = 1 To 2
            実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (" & n & ", '社員" & n & "')")
            実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 総支給額, 源泉所得税) VALUES (" & n & ", '" & Nencho.対象年 & ".12', 300000, 300000, 6000)")
        Next
        ' 1 人目の行は 2 人目が加わる前に保存したもの
        実行("INSERT INTO 過不足金額 (WoID, 本年中に還付する金額) VALUES (1, 0)")
        Global.PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        手順(Function(m) m.pnl過不足一覧)
        Dim f = OpenForm(Of 過不足金額一覧)()
        Assert.That(f.txt氏名2.Text, [Is].EqualTo("社員2"))
        ' Employee 2 has no stored row yet, while employee 1 has one.
        f.txt本年中に還付する金額2.Text = "555"
        f.cmd閉じる.PerformClick()
        Pump()
        Dim dt = 読む("SELECT 本年中に還付する金額 FROM 過不足金額 WHERE WoID = 2")
        ' Closing inserts exactly one row for employee 2, holding 555.
        Assert.That(dt.Rows.Count, [Is].EqualTo(1))
        Assert.That(CInt(dt(0)(0)), [Is].EqualTo(555))
    End Sub

    <Test>
    Public Sub 給与計算関連が開いていても手順から開いた給与データ入力は閉じると手順に戻る()
        一人分の給与()
        ' The pay menu is already open before the step opens 給与データ入力.
        Global.PayrollAccountingTrial.My.MyProject.Forms.給与計算関連.Show()
        手順(Function(m) m.pnl給与データ入力)
        OpenForm(Of 給与データ入力)().cmd閉じる.PerformClick()
        Pump()
        ' Closing the input form must leave the steps form open.
        Assert.That(OpenForm(Of 年末調整の事務手順)(), [Is].Not.Null)
    End Sub

    <Test>
    Public Sub 保険料を保存した保険料控除申告書データも閉じる()
        一人分の給与()
        実行("INSERT INTO 保険料控除申告書 (WoID, イ) VALUES (1, 120000)")
        手順(Function(m) m.pnl保険料控除申請)
        Dim f = OpenForm(Of 保険料控除申告書データ)()
        ' The stored 120000 is shown with a thousands separator.
        Assert.That(f.txtイ1.Text, [Is].EqualTo("120,000"))
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.That(f.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub 該当者のいないページを選ぶとメッセージが出る()
        一人分の給与()
        手順(Function(m) m.pnl源泉徴収簿一覧)
        OpenForm(Of 源泉徴収簿一覧)().RadioButton2.PerformClick()
        Pump()
        ' The only employee is on page 1, so page 2 (11–20) reports that nobody is in that range.
        Assert.That(Messages, Has.Some.EqualTo("11～20の範囲に該当する人はいません。"))
    End Sub
End Class

''' <summary>年末調整のテストに共通の小道具</summary>
Friend Module Nencho
    ''' <summary>登録.cbo実施年月 の年 (平成表記)</summary>
    Public ReadOnly Property 年 As String
        Get
            ' Heisei-style year: 2012 − 1988 gives "H24".
            Return "H" & (Year(Now) - 1988)
        End Get
    End Property

    ''' <summary>年末調整の画面が集計する年: 1～5 月は 登録.cbo実施年月 の前の年、6 月からはその年</summary>
    Public ReadOnly Property 対象年 As String
        Get
            ' January to May count the previous year: March 2013 gives "H24", and June 2013 gives
            ' "H25".
            Return "H" & (Year(Now) - 1988 - If(Month(Now) <= 5, 1, 0))
        End Get
    End Property

    ''' <summary>帳票が保存されるファイル (マイドキュメントの 名前(H..FY).xlsx)</summary>
    Public Function 帳票(name As String) As String
        ' For example, 集計表 in 2013 gives 集計表(H25FY).xlsx in the Personal (My Documents) folder.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), name & "(H" & (Year(Now) - 1988) & "FY).xlsx")
    End Function

    ''' <summary>帳票のファイルの行 (セルの番地、タブ、値)</summary>
    Public Function セル(name As String) As String()
        Return File.ReadAllLines(帳票(name))
    End Function

    ''' <summary>パネルやラベルのクリック</summary>
    Public Sub Click(c As Control)
        ' OnClick is protected, so reflection raises Click on controls that have no PerformClick,
        ' such as panels.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
