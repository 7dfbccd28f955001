Imports System.IO

''' <summary>
''' 給与明細書: 社員と月の明細の表示、社員の移動、帳票、保護。
''' </summary>
<TestFixture>
Public Class PayslipTests
    Inherits 給与テスト

    ''' <summary>計算済みの月の給与 (保険料・税・差引支給額) を入れる</summary>
    Private Sub 計算済み(ByVal 整理番号 As Integer)
        実行("UPDATE 給与 SET 総支給額=300000, 健康保険料=14955, 厚生年金保険料=25149, 雇用保険料=1500, 社会保険料控除額の合計=41604, 課税対象額=134210, 源泉所得税=6850, 総控除額=48454, 差引支給額=251546 WHERE WoID=" & 整理番号)
    End Sub

    ''' <summary>給与計算関連から給与明細書を開く</summary>
    Private Function 明細を開く() As PayrollAccountingTrial.給与明細書
        画面.給与計算関連.Show()
        画面.給与計算関連.Button5.PerformClick()
        Pump()
        Return 画面.給与明細書
    End Function

    ''' <summary>
    ''' 計算済み fixes the amounts, so each expected text is one of its figures shown with a backslash,
    ''' a space and thousands separators: 41,604 is 14955 + 25149 + 1500, and 251,546 is 300000 −
    ''' 41604 − 6850.
    ''' </summary>
    <Test>
    Public Sub 社員と月の支給と控除と差引支給額を表示する()
        社員(1, "山田太郎", "H24.04")
        計算済み(1)
        選ぶ("H24.04", 1)

        With 明細を開く()
            Assert.AreEqual("山田太郎", .txt氏名.Text)
            Assert.AreEqual("H24.04", .txt支給年月.Text)
            Assert.AreEqual("\ 300,000", .txt基本給.Text)
            Assert.AreEqual("\ 300,000", .txt総支給額.Text)
            Assert.AreEqual("\ 41,604", .txt社会保険料合計.Text)
            Assert.AreEqual("\ 6,850", .txt所得税.Text)
            Assert.AreEqual("\ 251,546", .txt差引支給額.Text)
        End With
    End Sub

    <Test>
    Public Sub 次へで次の社員の明細に移る()
        社員(1, "山田太郎", "H24.04")
        社員(2, "鈴木花子", "H24.04")
        選ぶ("H24.04", 1)
        ' Both employees share the month H24.04 and the first is selected, so the payslip opens on
        ' the first employee before any move.
        Dim 明細 = 明細を開く()
        Assert.AreEqual("山田太郎", 明細.txt氏名.Text)

        明細.cmdNext.PerformClick()
        Pump()

        Assert.AreEqual("鈴木花子", 明細.txt氏名.Text)
    End Sub

    ''' <summary>
    ''' Only the second row gets 所属コード 2, so the field passes only if it is refilled from the new
    ''' record on the move instead of keeping the first one's value.
    ''' </summary>
    <Test>
    Public Sub 次へで次の社員の所属コードを出す()
        社員(1, "山田太郎", "H24.04")
        社員(2, "鈴木花子", "H24.04")
        実行("UPDATE 給与 SET 所属コード=2 WHERE WoID=2")
        選ぶ("H24.04", 1)
        Dim 明細 = 明細を開く()

        明細.cmdNext.PerformClick()
        Pump()

        Assert.AreEqual("2", 明細.txt所属コード.Text)
    End Sub

    <Test>
    Public Sub 整理番号が飛んでいても移動するとその番号の社員と所属コードを出す()
        社員(1, "山田太郎", "H24.04")
        社員(3, "鈴木一郎", "H24.04")
        実行("UPDATE 給与 SET 所属コード=WoID * 11 WHERE 実施年月='H24.04'")
        選ぶ("H24.04", 1)
        Dim 明細 = 明細を開く()

        ' With numbers 1 and 3 and codes of WoID × 11 (11 and 33), the moves go Last → 3, Previous
        ' → 1 (past the missing 2), Next → 3, First → 1, and the button name labels any failing
        ' step.
        For Each 移動 In {明細.cmdLast, 明細.cmdPrevious, 明細.cmdNext, 明細.cmdFirst}
            移動.PerformClick()
            Pump()
            Dim 表示 = 明細.txt社員コード.Text & " " & 明細.txt氏名.Text & " " & 明細.txt所属コード.Text
            Assert.AreEqual(If(移動 Is 明細.cmdLast Or 移動 Is 明細.cmdNext, "3 鈴木一郎 33", "1 山田太郎 11"), 表示, 移動.Name)
        Next
    End Sub

    <Test>
    Public Sub 帳票作成で明細の金額をファイルに書く()
        社員(1, "山田太郎", "H24.04")
        計算済み(1)
        選ぶ("H24.04", 1)
        Dim 明細 = 明細を開く()
        ' The file name uses the current calendar year in Heisei form (Year − 1988, e.g. 2012
        ' gives H24), not the selected month H24.04.
        Dim ファイル = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "給与明細書(山田太郎_H" & Year(Now) - 1988 & "FY_).xlsx")
        ' Deleting first means the existence check below passes only if this click wrote the file.
        If File.Exists(ファイル) Then File.Delete(ファイル)

        ' The queued No goes to the first message box after the click, and Single() below requires
        ' that box to be the only one and to carry the completion notice.
        Answers.Enqueue("No")
        明細.cmd帳票作成.PerformClick()
        Pump()

        Assert.IsTrue(File.Exists(ファイル))
        Dim 内容 = File.ReadAllText(ファイル)
        StringAssert.Contains("山田太郎", 内容)
        StringAssert.Contains("251546", 内容)
        StringAssert.Contains("「給与明細書」を作成しました。", Messages.Single())
    End Sub

    <Test>
    Public Sub 帳票作成は深夜残業時間を深夜の欄に書く()
        社員(1, "山田太郎", "H24.04")
        計算済み(1)
        実行("UPDATE 給与 SET 残業時間=10, 深夜残業時間=3 WHERE WoID=1")
        選ぶ("H24.04", 1)
        Dim 明細 = 明細を開く()
        ' Overtime 10 and late-night 3 differ, so a swap between columns S and U fails one of the
        ' two line checks.
        Dim ファイル = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "給与明細書(山田太郎_H" & Year(Now) - 1988 & "FY_).xlsx")

        Answers.Enqueue("No")
        明細.cmd帳票作成.PerformClick()
        Pump()

        ' 15 行目は 出勤時間 (Q)・残業時間 (S)・深夜残業時間 (U)・休日出勤時間 (V)
        CollectionAssert.Contains(File.ReadAllLines(ファイル), "S15" & vbTab & "10")
        CollectionAssert.Contains(File.ReadAllLines(ファイル), "U15" & vbTab & "3")
    End Sub

    <Test>
    Public Sub 登録が二人目を示していても明細は控除と差引支給額を出す()
        社員(1, "山田太郎", "H24.04")
        社員(2, "鈴木花子", "H24.04")
        計算済み(1)
        計算済み(2)
        選ぶ("H24.04", 2)

        ' Both rows carry the same figures from 計算済み, so these checks show only that deduction and
        ' net pay are filled while the second row is selected: 48,454 is 41604 + 6850.
        With 明細を開く()
            Assert.AreEqual("\ 48,454", .txt総控除額.Text)
            Assert.AreEqual("\ 251,546", .txt差引支給額.Text)
        End With
    End Sub

    <Test>
    Public Sub 基本データの保存で入った給与の行も明細に出る()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (1, '山田太郎')")
        実行("INSERT INTO 基本データ (WoID, 基本給) VALUES (1, 300000)")
        選ぶ("H24.05", 1)
        画面.登録.txt所定労働時間数.Text = "160"
        画面.基本データ.Show()
        Pump()
        画面.基本データ.txt健康保険標準報酬月額.Text = "300000"
        ' Yes answers the first message box raised by the save.
        Answers.Enqueue("Yes")
        画面.基本データ.cmd登録.PerformClick()
        Pump()

        Assert.AreEqual("\ 300,000", 明細を開く().txt基本給.Text)
    End Sub

    <Test>
    Public Sub 行のない月の保存は一覧の社員ごとに新しい行を入れる()
        社員(1, "山田太郎", "H24.04")
        選ぶ("H24.05", 1)
        ' H24.05 has no 給与 row for this employee, so the save has to insert one rather than update
        ' an existing row.
        Dim 明細 = 明細を開く()
        ' 行のない月の一覧は氏名だけなので、1 行目の欄をすべて入れ、明細の支給年月も入れる
        Dim 欄 As Func(Of Control, IEnumerable(Of TextBox)) = Nothing
        欄 = Function(c) c.Controls.OfType(Of TextBox)().Concat(c.Controls.Cast(Of Control)().SelectMany(Function(k) 欄(k)))
        ' 欄 is declared before its lambda is assigned so the lambda can call itself, collecting
        ' text boxes from every nesting level of the list form.
        For Each t In 欄(画面.月別給与一覧表).Where(Function(b) b.Name.EndsWith("1") And b.Name <> "txt氏名1")
            t.Text = "0"
        Next
        画面.月別給与一覧表.txt基本給1.Text = "280000"
        明細.txt支給年月.Text = "H24.05"

        明細.cmd保存.PerformClick()
        Pump()

        Assert.AreEqual(280000, CDec(値("SELECT 基本給 FROM 給与 WHERE WoID=1 AND 実施年月='H24.05'")))
        CollectionAssert.IsEmpty(Messages)
    End Sub
End Class
