Imports System.Data.Common
Imports System.IO

''' <summary>
''' 賞与一覧表・賞与明細書・個人別賞与一覧表: 賞与計算の画面から開き、賞与額の入力で保険料・税・差引支給額を
''' 計算して賞与に保存し、明細書と個人別の一覧に出し、帳票を書く。
''' 支給年月はプログラムと同じく今日の月から決まる: 6～10 月は今年の 7 月分 (夏)、11・12 月は今年の 12 月分、
''' 1～5 月は前年の 12 月分 (冬)。前月の課税対象額は今年のその月の給与から読む。
''' </summary>
<TestFixture>
Public Class BonusTests
    Inherits FormTest

    ''' <summary>
    ''' 年 is the Heisei year label, the Western year minus 1988, so 2018 gives "H30"; the fixture
    ''' expects the forms to write years in this same "H" form.
    ''' </summary>
    Private ReadOnly 年 As String = "H" & (Year(Now) - 1988)
    ''' <summary>
    ''' 今月 is the current month in the register's format; in March 2018 it is "H30.03".
    ''' </summary>
    Private ReadOnly 今月 As String = 年 & "." & Format(Month(Now), "00")
    ''' <summary>
    ''' Months 6 through 10 select the July payment and every other month selects December. The And
    ''' is not short-circuit, but both sides are plain comparisons, so the result is unaffected.
    ''' </summary>
    Private ReadOnly 支給月 As String = If(Month(Now) >= 6 And Month(Now) < 11, ".07", ".12")
    ''' <summary>
    ''' In January to May, subtracting 1989 instead of 1988 moves to the previous year's December.
    ''' March 2018 gives "H29.12", August 2018 gives "H30.07" and November 2018 gives "H30.12".
    ''' </summary>
    Private ReadOnly 支給年月 As String = "H" & (Year(Now) - If(Month(Now) < 6, 1989, 1988)) & 支給月
    ''' <summary>
    ''' Val drops the leading dot and zero, so ".07" becomes 7 and the label is "7月度"; ".12" gives
    ''' "12月度". The list form's 実施月 box must hold exactly this text.
    ''' </summary>
    Private ReadOnly 実施月 As String = Val(Mid(支給月, 2)) & "月度"

    ''' <summary>社員 1 人 (扶養 0 人)、今年の支給月の給与 (課税対象 255,000 円)、支給年月の賞与の行</summary>
    Private Sub 社員と賞与の行を入れる()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (1, '山田太郎', 'やまだたろう')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (1, 0)")
        実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 社会保険料控除額の合計) VALUES (1, ?, 300000, 45000)", 年 & 支給月)
        実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料) VALUES (1, ?, 1, 0, 1, 0, 0, 0, 0)", 支給年月)
        ' The period and employee are set on the default 登録 instance, which the bonus forms read;
        ' a later test changes the employee number to 2 to make the slip show another person.
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 今月
        PayrollAccountingTrial.My.MyProject.Forms.登録.txt実施者整理番号.Text = "1"
    End Sub

    ''' <summary>社員 12 人 (扶養 0 人)、今年の支給月の給与、支給年月の賞与の行</summary>
    Private Sub 社員12人と賞与の行を入れる()
        ' Twelve people means numbers 11 and 12 fall outside the first page of ten. The paging
        ' tests use this to check that page two reads the right person's rows.
        For i = 1 To 12
            実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (?, ?, 'しゃいん')", i, "社員" & i)
            実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (?, 0)", i)
            実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 社会保険料控除額の合計) VALUES (?, ?, 300000, 45000)", i, 年 & 支給月)
            実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料) VALUES (?, ?, 1, 1, 0, 0, 0, 0)", i, 支給年月)
        Next
        ' As in the single-employee setup, employee 1 is the one selected on the register.
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 今月
        PayrollAccountingTrial.My.MyProject.Forms.登録.txt実施者整理番号.Text = "1"
    End Sub

    ''' <summary>テキストボックスで Enter キーを押す</summary>
    Private Sub Enterキー(ByVal box As Control)
        ' OnKeyDown is protected on Control, so it is invoked through reflection. This raises the
        ' box's KeyDown handlers with Enter as if the key were typed, and Pump() follows so the
        ' form's work runs before the test checks the fields.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
        Pump()
    End Sub

    ''' <summary>賞与計算から賞与一覧表を開く</summary>
    Private Function 賞与一覧表を開く() As PayrollAccountingTrial.賞与一覧表
        With PayrollAccountingTrial.My.MyProject.Forms
            ' 給与関連の料率 (健康保険料・厚生年金保険料の計算に使う) を、給与の一覧表と同じく読み込んでおく
            .給与関連.Show() : .給与関連.Hide()
            .賞与計算.Show()
            ' Clicking the button, not creating the form directly, keeps the open path the same as
            ' a user's, so whatever 賞与計算 prepares before showing the list is included.
            .賞与計算.cmd賞与一覧表.PerformClick()
        End With
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.賞与一覧表)()
    End Function

    ''' <summary>賞与計算から賞与一覧表を開き、1～10 人目を出して 1 人目に賞与額を入れる</summary>
    Private Function 賞与額を入れる(ByVal 賞与額 As String) As PayrollAccountingTrial.賞与一覧表
        Dim f = 賞与一覧表を開く()
        ' The month label must be set before a page is chosen, because the page load reads it.
        f.実施月.Text = 実施月
        f.RadioButton1.PerformClick()
        Pump()
        f.txt賞与額1.Text = 賞与額
        ' The Enter is what triggers the calculation; setting Text alone leaves the premium and
        ' tax boxes unfilled.
        Enterキー(f.txt賞与額1)
        Return f
    End Function

    ''' <summary>賞与計算から個人別賞与一覧表を開く</summary>
    Private Function 個人別賞与一覧表を開く() As PayrollAccountingTrial.個人別賞与一覧表
        With PayrollAccountingTrial.My.MyProject.Forms
            .賞与計算.Show()
            .賞与計算.cmd個人別賞与一覧表.PerformClick()
        End With
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.個人別賞与一覧表)()
    End Function

    <Test>
    Public Sub 賞与額を入れると保険料と税と差引支給額を計算し保存で賞与に書く()
        社員と賞与の行を入れる()

        Dim f = 賞与額を入れる("510000")

        Assert.AreEqual("山田太郎", f.txt氏名1.Text)
        ' The 給与 row's 300,000 total pay minus 45,000 social insurance gives the expected 255,000
        ' previous-month taxable amount.
        Assert.AreEqual("255,000", f.txt前月の課税対象額1.Text)
        ' The expected 6.126 is the rate the form must pick for a 255,000 previous-month amount
        ' with no dependents.
        Assert.AreEqual("6.126", f.txt課税対象額に対する所得税率1.Text)
        ' 健康保険料 510,000 × 9.97% ÷ 2 = 25,423.5 (円未満は切り上げ)、厚生年金保険料 510,000 × 16.766% ÷ 2 = 42,753.3、
        ' 雇用保険料 510,000 × 6/1000 = 3,060
        Assert.AreEqual(25424D, CDec(f.txt健康保険料1.Text))
        Assert.AreEqual(42753D, CDec(f.txt厚生年金保険料1.Text))
        Assert.AreEqual(3060D, CDec(f.txt雇用保険料1.Text))
        ' 課税対象額 510,000 − 71,237.3 = 438,762.7、源泉所得税 × 6.126% = 26,878.6、差引支給額 411,884.1 (円未満は四捨五入で表示)
        Assert.AreEqual("438,763", f.txt課税対象額1.Text)
        Assert.AreEqual("26,879", f.txt源泉所得税1.Text)
        Assert.AreEqual("411,884", f.txt差引支給額1.Text)

        f.cmd保存ボ.PerformClick()
        Pump()

        Dim dt = 読む("SELECT * FROM 賞与 WHERE WoID=1 AND 支給年月=?", 支給年月)
        Assert.AreEqual(510000D, CDec(dt(0)("賞与額")))
        ' The stored total is the sum of the rounded premiums: 25,424 + 42,753 + 3,060 = 71,237.
        Assert.AreEqual(71237D, CDec(dt(0)("社会保険料控除額の合計")))
        Assert.AreEqual(6.126, CDbl(dt(0)("所得税率")))
        Assert.AreEqual(411884D, CDec(dt(0)("差引支給額")))
        ' An empty message list shows that neither the calculation nor the save asked or warned
        ' anything, because the row already existed.
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub 表示でカンマの付いた賞与額を二度目のEnterも1ページ目も全額で読み保存する()
        社員と賞与の行を入れる()
        実行("UPDATE 賞与 SET その他の非課税分=10000, 介護保険料=4000")
        Dim f = 賞与額を入れる("520000")
        ' The first results are captured so that a second Enter on the now comma-formatted
        ' "520,000" can be compared against them; reading only "520" would shrink every value.
        Dim 一度目 = {f.txt賞与及び諸手当の合計1.Text, f.txt健康保険料1.Text, f.txt厚生年金保険料1.Text, f.txt雇用保険料1.Text, f.txt差引支給額1.Text}

        Enterキー(f.txt賞与額1)
        CollectionAssert.AreEqual(一度目, {f.txt賞与及び諸手当の合計1.Text, f.txt健康保険料1.Text, f.txt厚生年金保険料1.Text, f.txt雇用保険料1.Text, f.txt差引支給額1.Text})

        ' Switching to page two and back reloads page one from the form, and the save that follows
        ' must still read the full comma-formatted amount.
        f.RadioButton2.PerformClick()
        f.RadioButton1.PerformClick()
        f.cmd保存ボ.PerformClick()
        Pump()

        Dim dt = 読む("SELECT * FROM 賞与 WHERE WoID=1 AND 支給年月=?", 支給年月)
        ' 社会保険料控除額の合計 = 健康保険料 26,421 (総支給額 530,000 から) + 介護保険料 4,000 + 厚生年金保険料 43,591 (1 ページ目は賞与額から) + 雇用保険料 3,180
        CollectionAssert.AreEqual({520000D, 530000D, 77192D}, {CDec(dt(0)("賞与及び諸手当の合計")), CDec(dt(0)("総支給額")), CDec(dt(0)("社会保険料控除額の合計"))})
    End Sub

    <Test>
    Public Sub 個人別賞与一覧表から開いた賞与明細書に入れた賞与が出る()
        社員と賞与の行を入れる()
        賞与額を入れる("510000")

        With PayrollAccountingTrial.My.MyProject.Forms
            ' The 賞与計算 form is still open from the bonus entry, so its button is clicked directly
            ' without showing it again.
            .賞与計算.cmd個人別賞与一覧表.PerformClick()
            Pump()
            OpenForm(Of PayrollAccountingTrial.個人別賞与一覧表)().cmd賞与明細書.PerformClick()
        End With
        Pump()

        Dim slip = OpenForm(Of PayrollAccountingTrial.賞与明細書)()
        ' The slip announces the payment period it shows, for example "H30.07の「賞与明細書」を表示します".
        CollectionAssert.AreEqual({支給年月 & "の「賞与明細書」を表示します"}, Messages)
        Assert.AreEqual("山田太郎", slip.氏名.Text)
        ' The slip's amount boxes carry a backslash and space before the comma-formatted yen
        ' figure.
        Assert.AreEqual("\ 510,000", slip.総支給額.Text)
        Assert.AreEqual("\ 71,237", slip.社会保険料合計.Text)
        Assert.AreEqual("\ 26,879", slip.所得税.Text)
        Assert.AreEqual("\ 411,884", slip.差引支給額.Text)
        Assert.IsTrue(slip.総支給額.ReadOnly)
    End Sub

    <Test>
    Public Sub 各行は自分の加入と総支給額で保険料を出し十一人目からは2ページ目に出て保存はそのページの人に書く()
        社員12人と賞与の行を入れる()
        実行("UPDATE 賞与 SET 雇用保険の加入=0 WHERE WoID IN (1, 11)")
        Dim f = 賞与額を入れる("500000")
        ' 2～10 行目も 1 行目 (雇用保険に加入していない) でなく自分の行の加入と総支給額から計算する
        For i = 2 To 10
            ' Find searches nested containers for the numbered box, for example "txt賞与額5", and
            ' Single throws unless exactly one box matches.
            Dim 欄 = Function(名前 As String) f.Controls.Find(名前 & i, True).Single()
            欄("txt賞与額").Text = "510000"
            Enterキー(欄("txt賞与額"))
            ' 510,000 × 6/1000 = 3,060, which is non-zero only because rows 2 to 10 are members,
            ' unlike row 1.
            Assert.AreEqual(3060D, CDec(欄("txt雇用保険料").Text), "雇用保険料" & i)
            Assert.AreEqual(42753D, CDec(欄("txt厚生年金保険料").Text), "厚生年金保険料" & i)
        Next
        ' Row 1 keeps its own amount after other rows are edited.
        Assert.AreEqual("500,000", f.txt賞与額1.Text)
        f.cmd保存ボ.PerformClick()

        f.RadioButton2.PerformClick()
        Pump()
        Assert.AreEqual("社員11", f.txt氏名1.Text)
        Assert.AreEqual("社員12", f.txt氏名2.Text)
        ' 2 ページ目も保存する支給年月の賞与の行を読む
        Assert.IsFalse(f.chk雇用保険に加入1.Checked)
        f.txt賞与額1.Text = "610000"
        Enterキー(f.txt賞与額1)
        f.cmd保存ボ.PerformClick()
        Pump()

        Dim dt = 読む("SELECT 賞与額 FROM 賞与 WHERE 支給年月=? ORDER BY WoID", 支給年月)
        ' With ORDER BY WoID, dt(10) is employee 11, who was saved from page two's first row.
        CollectionAssert.AreEqual({500000D, 510000D, 610000D}, {CDec(dt(0)(0)), CDec(dt(1)(0)), CDec(dt(10)(0))})
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub 各行のEnterはそのページのその行の人の非課税分と介護保険料を読む()
        社員12人と賞与の行を入れる()
        実行("UPDATE 賞与 SET その他の非課税分=WoID*1000, 介護保険料=WoID*100")
        Dim f = 賞与額を入れる("500000")
        For i = 2 To 10
            Dim 欄 = Function(名前 As String) f.Controls.Find(名前 & i, True).Single()
            欄("txt賞与額").Text = "510000"
            Enterキー(欄("txt賞与額"))
            Assert.AreEqual(i * 1000D, CDec(欄("txtその他の非課税分").Text), "その他の非課税分" & i)
            Assert.AreEqual(i * 100D, CDec(欄("txt介護保険料").Text), "介護保険料" & i)
        Next
        ' Row 1 still shows employee 1's 1,000 after the other rows' Enters.
        Assert.AreEqual(1000D, CDec(f.txtその他の非課税分1.Text))

        f.RadioButton2.PerformClick()
        Pump()
        f.txt賞与額1.Text = "610000"
        Enterキー(f.txt賞与額1)
        ' Page two's first row is employee 11, whose non-taxable amount is 11 × 1,000.
        Assert.AreEqual(11000D, CDec(f.txtその他の非課税分1.Text))
        ' 610,000 plus 11,000 gives the 621,000 gross.
        Assert.AreEqual(621000D, CDec(f.txt総支給額1.Text))
    End Sub

    <Test>
    Public Sub 賞与の行が番号順に入っていなくてもページとEnterはその行の人の賞与の行を読む()
        社員12人と賞与の行を入れる()
        ' 賞与の行は 12 人目から 1 人目へと逆の順に入れ直す
        実行("DELETE FROM 賞与")
        ' Employees 1 and 11 are again non-members, and the non-taxable amount is i × 1,000, so a
        ' lookup by insertion position instead of by WoID would show up in both checks.
        For i = 12 To 1 Step -1
            実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料) VALUES (?, ?, 1, ?, 0, ?, 0, 0)", i, 支給年月, If(i = 1 Or i = 11, 0, 1), i * 1000)
        Next
        Dim f = 賞与一覧表を開く()
        f.実施月.Text = 実施月

        f.RadioButton1.PerformClick()
        Pump()
        ' Row 1 is employee 1 (non-member) and row 2 is employee 2 (member), whatever the table's
        ' physical order.
        CollectionAssert.AreEqual({False, True}, {f.chk雇用保険に加入1.Checked, f.chk雇用保険に加入2.Checked})
        f.RadioButton2.PerformClick()
        Pump()

        CollectionAssert.AreEqual({"社員11", "社員12"}, {f.txt氏名1.Text, f.txt氏名2.Text})
        CollectionAssert.AreEqual({False, True}, {f.chk雇用保険に加入1.Checked, f.chk雇用保険に加入2.Checked})
        f.txt賞与額1.Text = "610000"
        Enterキー(f.txt賞与額1)
        Assert.AreEqual(11000D, CDec(f.txtその他の非課税分1.Text))
        ' Employee 11 is not a member, so the premium is 0 even on a 610,000 bonus.
        Assert.AreEqual(0D, CDec(f.txt雇用保険料1.Text))
    End Sub

    <Test>
    Public Sub 基本データが番号順に入っていなくてもページはその人の扶養家族数を出す()
        社員12人と賞与の行を入れる()
        ' 基本データは 12 人目から 1 人目へと逆の順に入れ直し、1 人目は扶養 1 人、11 人目は 2 人
        実行("DELETE FROM 基本データ")
        ' Only employee 1 (1 dependent) and employee 11 (2 dependents) differ from 0, so reading
        ' another person's row would be visible.
        For i = 12 To 1 Step -1
            実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (?, ?)", i, If(i = 11, 2, If(i = 1, 1, 0)))
        Next
        Dim f = 賞与一覧表を開く()
        f.実施月.Text = 実施月

        f.RadioButton1.PerformClick()
        Pump()
        Assert.AreEqual("1", f.txt扶養家族数1.Text)
        f.RadioButton2.PerformClick()
        Pump()

        CollectionAssert.AreEqual({"社員11", "社員12"}, {f.txt氏名1.Text, f.txt氏名2.Text})
        CollectionAssert.AreEqual({"2", "0"}, {f.txt扶養家族数1.Text, f.txt扶養家族数2.Text})
    End Sub

    <Test>
    Public Sub 健康保険料は折半額が円ちょうどならそのままにする()
        社員12人と賞与の行を入れる()
        Dim f = 賞与額を入れる("500000")
        ' Row 9 is calculated by its own Enter and is checked as well as row 1, so the no-round-up
        ' case is covered in more than one row.
        f.txt賞与額9.Text = "500000"
        Enterキー(f.txt賞与額9)

        ' 500,000 × 9.97% ÷ 2 = 24,925 ちょうど
        Assert.AreEqual(24925D, CDec(f.txt健康保険料1.Text))
        Assert.AreEqual(24925D, CDec(f.txt健康保険料9.Text))
    End Sub

    <Test>
    Public Sub 賞与の行のない支給年月も賞与額を入れて保存すると新しい行に書く()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (1, '山田太郎', 'やまだたろう')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (1, 0)")
        ' Only the period is set here; employee 1 is the default, and there are no 給与 or 賞与 rows
        ' to read.
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 今月
        Dim f = 賞与額を入れる("510000")
        ' With no rows to load, the previous-month taxable amount, rate and zero amounts are typed
        ' in before Enter recalculates.
        f.txt前月の課税対象額1.Text = "255000" : f.txt課税対象額に対する所得税率1.Text = "6.126"
        f.txtその他の非課税分1.Text = "0" : f.txt介護保険料1.Text = "0"
        Enterキー(f.txt賞与額1)

        ' The queued "Yes" answers the new-record confirmation, without which nothing is inserted.
        Answers.Enqueue("Yes")
        f.cmd保存ボ.PerformClick()
        Pump()

        CollectionAssert.AreEqual({"新規レコードとして登録します。"}, Messages)
        Dim dt = 読む("SELECT WoID, 賞与額, 健康保険料 FROM 賞与 WHERE 支給年月=?", 支給年月)
        Assert.AreEqual(1, dt.Rows.Count)
        ' The new row gets the same 25,424 health premium as the calculation on an existing row.
        CollectionAssert.AreEqual({1D, 510000D, 25424D}, {CDec(dt(0)(0)), CDec(dt(0)(1)), CDec(dt(0)(2))})
    End Sub

    <Test>
    Public Sub 個人別賞与一覧表は最初へを押す前の次へで1人目を出し5人目以降へも進む()
        社員12人と賞与の行を入れる()
        Dim f = 個人別賞与一覧表を開く()

        ' Next is pressed before First has ever been used and must land on employee 1, not skip
        ' past that employee.
        f.cmdNext.PerformClick()
        Assert.AreEqual("社員1", f.氏名.Text)
        ' Last must reach employee 12, well beyond the fifth person.
        f.cmdLast.PerformClick()
        Assert.AreEqual("社員12", f.氏名.Text)
    End Sub

    <Test>
    Public Sub 個人別賞与一覧表は保存した賞与を年の合計に出す()
        社員と賞与の行を入れる()
        実行("UPDATE 賞与 SET 前月の課税対象額=255000, 所得税率=6.126, 賞与額=500000, 賞与及び諸手当の合計=500000, 総支給額=500000, 健康保険料=24925, 厚生年金保険料=41915, 雇用保険料=3000, 社会保険料控除額の合計=69840, 課税対象額=430160, 源泉所得税=26352, 住民税=0, 税金等控除額の合計=26352, 総控除額=96192, 税還付=0, 年末調整不足額=0, 差引支給額=403808 WHERE 支給年月=?", 支給年月)

        Dim f = 個人別賞与一覧表を開く()
        f.cmdFirst.PerformClick()
        Pump()

        StringAssert.EndsWith("の「個人別賞与一覧表」を表示します。", Messages.Single())
        Assert.AreEqual("山田太郎", f.氏名.Text)
        ' With one bonus row in the year, each yearly total equals that row.
        Assert.AreEqual("500,000", f.txt賞与額合計.Text)
        Assert.AreEqual("96,192", f.txt総控除額合計.Text)
        Assert.AreEqual("403,808", f.txt差引支給額合計.Text)
    End Sub

    <Test>
    Public Sub 個人別賞与一覧表の保存は加入と扶養家族数を基本データに書く()
        社員と賞与の行を入れる()
        Dim f = 個人別賞与一覧表を開く()
        f.cmdFirst.PerformClick()
        Pump()
        ' 夏は 2 組目、冬は 4 組目の欄を保存する
        f.chk健康保険厚生年金加入2.Checked = True : f.chk健康保険厚生年金加入4.Checked = True
        f.txt扶養家族数2.Text = "2" : f.txt扶養家族数4.Text = "2"

        f.cmd保存.PerformClick()
        Pump()

        ' The 基本データ row, not the 賞与 row, receives the membership and dependents.
        Dim dt = 読む("SELECT * FROM 基本データ WHERE WoID=1")
        Assert.AreEqual(True, dt(0)("健康保険・厚生年金の加入"))
        Assert.AreEqual(2, CInt(dt(0)("扶養家族数")))
    End Sub

    <Test>
    Public Sub 賞与一覧表の帳票作成はファイルを書く()
        社員と賞与の行を入れる()
        Dim f = 賞与額を入れる("510000")
        ' The report goes to My Documents under the month label, for example "賞与一覧表(7月度).xlsx".
        ' The old file is deleted first so that its existence afterwards proves this run wrote it.
        Dim path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "賞与一覧表(" & 実施月 & ").xlsx")
        If File.Exists(path) Then File.Delete(path)
        ' "No" answers the print prompt, whose text is checked as the last message.
        Answers.Enqueue("No")
        ' 帳票は登録で選んだ実施年月の賞与を書く
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 支給年月

        f.cmd帳票作成.PerformClick()
        Pump()

        Assert.IsTrue(File.Exists(path))
        ' E 列が 1 人目: E5 氏名、E12 賞与額
        StringAssert.Contains("E5" & vbTab & "山田太郎" & vbLf, File.ReadAllText(path))
        StringAssert.Contains("E12" & vbTab & "510,000" & vbLf, File.ReadAllText(path))
        StringAssert.Contains("引き続き印刷しますか？", Messages.Last())
        File.Delete(path)
    End Sub

    <Test>
    Public Sub 賞与一覧表の帳票作成は賞与の行のない実施年月なら知らせてファイルを書かない()
        社員と賞与の行を入れる()
        Dim f = 賞与額を入れる("510000")
        Dim path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "賞与一覧表(" & 実施月 & ").xlsx")
        If File.Exists(path) Then File.Delete(path)
        ' 4 月は賞与の支給年月でない
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 年 & ".04"

        f.cmd帳票作成.PerformClick()
        Pump()

        CollectionAssert.AreEqual({"該当する実施年月のデータがありません。"}, Messages)
        ' The report file must not be created when the period has no bonus rows.
        Assert.IsFalse(File.Exists(path))
    End Sub

    <Test>
    Public Sub 該当者のいないページを選ぶと知らせる()
        社員と賞与の行を入れる()
        With PayrollAccountingTrial.My.MyProject.Forms
            .賞与計算.Show()
            .賞与計算.cmd賞与一覧表.PerformClick()
        End With
        Pump()

        ' With only one employee, the 11 to 20 page is empty and the form must say so.
        OpenForm(Of PayrollAccountingTrial.賞与一覧表)().RadioButton2.PerformClick()
        Pump()

        Assert.AreEqual("11～20の範囲に該当する人はいません。", Messages.Last())
    End Sub
    <Test>
    Public Sub 賞与明細書は登録で選んだ社員の賞与一覧表の行を出し千円以上の非課税分も全額で出す()
        社員と賞与の行を入れる()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (2, '佐藤花子', 'さとうはなこ')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (2, 0)")
        実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 社会保険料控除額の合計) VALUES (2, ?, 300000, 45000)", 年 & 支給月)
        実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 介護保険40歳以上65歳未満に該当, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料, 残業時間) VALUES (2, ?, 1, 0, 1, 0, 2000, 0, 0, 7)", 支給年月)
        Dim f = 賞与額を入れる("510000")
        f.txt賞与額2.Text = "400000"
        Enterキー(f.txt賞与額2)
        ' Changing the register's employee to 2 selects whose slip opens.
        PayrollAccountingTrial.My.MyProject.Forms.登録.txt実施者整理番号.Text = "2"

        個人別賞与一覧表を開く().cmd賞与明細書.PerformClick()
        Pump()

        Dim slip = OpenForm(Of PayrollAccountingTrial.賞与明細書)()
        CollectionAssert.AreEqual({"2", "佐藤花子", "7"}, {slip.WoID.Text, slip.氏名.Text, slip.残業時間.Text})
        ' 402,000 is the 400,000 bonus plus 2,000, so the comma-formatted 2,000 must be read as
        ' two thousand.
        CollectionAssert.AreEqual({"\ 400,000", "\ 2,000", "\ 402,000"}, {slip.賞与.Text, slip.その他の非課税分.Text, slip.総支給額.Text})
        ' Mid from position 3 drops the backslash and space so the slip matches the list row's
        ' text.
        Assert.AreEqual(f.txt差引支給額2.Text, Mid(slip.差引支給額.Text, 3))
    End Sub

    <Test>
    Public Sub 賞与明細書の次へは番号の飛んだ次の社員の賞与を出す()
        社員と賞与の行を入れる()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (3, '佐藤花子', 'さとうはなこ')")
        実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (3, 0)")
        実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 社会保険料控除額の合計) VALUES (3, ?, 300000, 45000)", 年 & 支給月)
        実行("INSERT INTO 賞与 (WoID, 支給年月, 賞与額, 総支給額, 総控除額) VALUES (3, ?, 400000, 400000, 60000)", 支給年月)
        賞与額を入れる("510000")
        個人別賞与一覧表を開く().cmd賞与明細書.PerformClick()
        Pump()
        Dim slip = OpenForm(Of PayrollAccountingTrial.賞与明細書)()
        Assert.AreEqual("山田太郎", slip.氏名.Text)

        slip.cmdNext.PerformClick()

        Assert.AreEqual("3", slip.WoID.Text)
        Assert.AreEqual("佐藤花子", slip.氏名.Text)
        Assert.AreEqual("\ 400,000", slip.総支給額.Text)
        ' 400,000 minus the stored 60,000 deductions gives 340,000.
        Assert.AreEqual("\ 340,000", slip.差引支給額.Text)
    End Sub

    <Test>
    Public Sub 賞与明細書の帳票作成は深夜残業時間を深夜の欄に書く()
        社員と賞与の行を入れる()
        実行("UPDATE 賞与 SET 残業時間=10, 深夜残業時間=3")
        賞与額を入れる("510000")
        個人別賞与一覧表を開く().cmd賞与明細書.PerformClick()
        Pump()
        Dim slip = OpenForm(Of PayrollAccountingTrial.賞与明細書)()
        ' The slip's file name uses the person's name and the Heisei fiscal year, for example
        ' "賞与明細書(山田太郎_H30FY_).xlsx".
        Dim ファイル = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "賞与明細書(山田太郎_H" & Year(Now) - 1988 & "FY_).xlsx")

        Answers.Enqueue("No")
        slip.cmd帳票作成.PerformClick()
        Pump()

        ' 15 行目は 出勤時間 (Q)・残業時間 (S)・深夜残業時間 (U)・休日出勤時間 (V)
        CollectionAssert.Contains(File.ReadAllLines(ファイル), "S15" & vbTab & "10")
        CollectionAssert.Contains(File.ReadAllLines(ファイル), "U15" & vbTab & "3")
    End Sub

    <Test>
    Public Sub 実施年月が1月から5月なら21人目からのページも前年12月の賞与の行を読む()
        ' 21 people makes a third page, 21 to 30. Salary rows are under this year's December, and
        ' bonus rows are under last year's December, as the January to May rule requires.
        For i = 1 To 21
            実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ) VALUES (?, ?, 'しゃいん')", i, "社員" & i)
            実行("INSERT INTO 基本データ (WoID, 扶養家族数) VALUES (?, 0)", i)
            実行("INSERT INTO 給与 (WoID, 実施年月, 総支給額, 社会保険料控除額の合計) VALUES (?, ?, 300000, 45000)", i, 年 & ".12")
            実行("INSERT INTO 賞与 (WoID, 支給年月, 健康保険厚生年金の加入, 雇用保険の加入, 扶養家族数, その他の非課税分, 健康保険料, 介護保険料) VALUES (?, ?, 1, 1, 0, 0, 0, 0)", i, "H" & (Year(Now) - 1989) & ".12")
        Next
        ' A March period must send even page three to the previous year's December bonus rows.
        PayrollAccountingTrial.My.MyProject.Forms.登録.cbo実施年月.Text = 年 & ".03"
        Dim f = 賞与一覧表を開く()
        f.実施月.Text = "12月度"

        f.RadioButton3.PerformClick()
        Pump()

        Assert.AreEqual("社員21", f.txt氏名1.Text)
        Assert.IsTrue(f.chk雇用保険に加入1.Checked)
        ' The amount comes from this year's December salary, 300,000 minus 45,000, and is expected
        ' without a comma here.
        Assert.AreEqual("255000", f.txt前月の課税対象額1.Text)
    End Sub
End Class
