Imports System.IO
Imports PayrollAccountingTrial

''' <summary>
''' 年末調整 II: 保険料控除申告書データ・配偶者特別控除の申告書・住宅借入金等特別控除 (年末調整関連)。
''' </summary>
<TestFixture>
Public Class DeductionTests
    Inherits FormTest

    ''' <summary>
    ''' Shortens access to the application's default form instances, which the tests and 登録 share.
    ''' </summary>
    Private ReadOnly Property Forms As Global.PayrollAccountingTrial.My.MyProject.MyForms
        Get
            Return Global.PayrollAccountingTrial.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs before each test, so every test starts with employee 1, a December salary row, a
    ''' business registration, the register set to that December and the year-end procedure form
    ''' open.
    ''' </summary>
    <SetUp>
    Public Sub 一人()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (1, '山田太郎')")
        実行("INSERT INTO 給与 (WoID, 実施年月, 基本給及び諸手当の合計, 源泉所得税) VALUES (1, '" & Nencho.年 & ".12', 300000, 6000)")
        実行("INSERT INTO 事業者登録 (居宅サービス事業者, 所在地) VALUES ('テスト事業所', '東京都')")
        Forms.登録.cbo実施年月.Text = Nencho.年 & ".12"
        Forms.年末調整の事務手順.Show()
        Pump()
    End Sub

    ''' <summary>form の name1 ～ name10 の箱</summary>
    Private Function 欄(form As Form, name As String) As TextBox
        ' The search includes nested containers and takes the first match. Indexing throws if
        ' nothing is found, and CType throws if the control is not a TextBox.
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    <Test>
    Public Sub 保険料控除は入力した保険料から出して人のいる欄だけ保存する()
        Nencho.Click(Forms.年末調整の事務手順.pnl保険料控除申請)
        Pump()
        Dim f = OpenForm(Of 保険料控除申告書データ)()
        ' Every amount box in row 1 is zeroed first, so the only non-zero inputs are ト and チ.
        For Each col In {"イ", "ロ", "ハ", "ニ", "ホ", "ヘ", "ト", "チ", "生命保険料控除額", "A", "B", "C", "D", "E", "損害保険料控除額", "社会保険料控除額", "共済協約", "掛金", "共済制度"}
            欄(f, "txt" & col & "1").Text = "0"
        Next
        f.txtト1.Text = "40000"
        f.txtチ1.Text = "20000"
        ' Answers the new-record confirmation for employee 1's first save.
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        Assert.That(Messages, [Is].EqualTo({"新規レコードとして登録します。"}))
        Dim dt = 読む("SELECT * FROM 保険料控除申告書 WHERE WoID = 1")
        Assert.That(CInt(dt(0)("ト")), [Is].EqualTo(40000))

        f.cmd閉じる.PerformClick()
        Pump()
        Nencho.Click(Forms.年末調整の事務手順.pnl保険料控除申請)
        Pump()
        ' Reopening shows the life insurance deduction of 40,000 + 20,000 = 60,000, calculated
        ' from the saved row.
        Assert.That(OpenForm(Of 保険料控除申告書データ)().txt生命保険料控除額1.Text, [Is].EqualTo("60,000"))
    End Sub

    <Test>
    Public Sub 十一人いて二ページ目を押しても一ページ目の金額は縮まず登録しても元のまま()
        ' Eleven people make a second page exist.
        For n = 2 To 11
            実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (?, ?)", n, "人" & n)
        Next
        実行("INSERT INTO 保険料控除申告書 (WoID, ト) VALUES (1, 40000)")
        Nencho.Click(Forms.年末調整の事務手順.pnl保険料控除申請)
        Pump()
        Dim f = OpenForm(Of 保険料控除申告書データ)()
        f.RadioButton2.PerformClick()
        Pump()
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        ' Row 1 stays at 40,000 on screen and in the table after the page switch and save, and is
        ' not reduced.
        Assert.That(f.txtト1.Text, [Is].EqualTo("40,000"))
        Assert.That(CInt(読む("SELECT ト FROM 保険料控除申告書 WHERE WoID = 1")(0)(0)), [Is].EqualTo(40000))
    End Sub

    <Test>
    Public Sub 配偶者の合計所得金額は所得の種類ごとの合計になり開き直すと氏名が出て更新は欄ごとの人の行に入る()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (2, '鈴木一郎')")
        Nencho.Click(Forms.年末調整の事務手順.pnl配偶者特別控除)
        Pump()
        Dim f = OpenForm(Of 配偶者特別控除の申告書)()
        ' Rows 1 and 2 get zero in every income box, so the totals come only from the two amounts
        ' set next.
        For i = 1 To 2
            For Each col In {"給与所得", "事業所得", "雑所得", "配当所得", "不動産所得", "退職所得", "他所得"}
                For Each kind In {"収入", "必要経費", "所得金額"}
                    欄(f, "txt" & col & kind & i).Text = "0"
                Next
            Next
            欄(f, "txt合計所得金額" & i).Text = "0"
            欄(f, "txt配偶者の特別控除額" & i).Text = "0"
        Next
        f.txt配偶者氏名1.Text = "山田花子"
        f.txt給与所得所得金額1.Text = "350000"
        f.txt雑所得所得金額1.Text = "30000"
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        Assert.That(Messages, [Is].EqualTo({"新規レコードとして登録します。"}))
        f.cmd閉じる.PerformClick()
        Pump()
        Nencho.Click(Forms.年末調整の事務手順.pnl配偶者特別控除)
        Pump()
        f = OpenForm(Of 配偶者特別控除の申告書)()
        ' The total income is 350,000 salary plus 30,000 miscellaneous, which gives 380,000.
        Assert.That({f.txt氏名1.Text, f.txt氏名2.Text, f.txt合計所得金額1.Text}, [Is].EqualTo({"山田太郎", "鈴木一郎", "380,000"}))

        f.txt配偶者の特別控除額2.Text = "260000"
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        Dim dt = 読む("SELECT 配偶者氏名, 配偶者特別控除額 FROM 配偶者特別控除申告書 ORDER BY WoID")
        ' ORDER BY WoID makes dt(1) employee 2, so the 260,000 typed in row 2 must be stored
        ' against that person.
        Assert.That({dt(0)(0), dt(1)(1)}, [Is].EqualTo({"山田花子", 260000}))
        Answers.Enqueue("No")
        f.cmd帳票作成.PerformClick()
        Assert.That(Nencho.セル("配偶者特別控除の申告書"), [Is].SupersetOf({"B12" & vbTab & "山田太郎", "E12" & vbTab & "鈴木一郎"}))
    End Sub

    <Test>
    Public Sub 源泉徴収簿一覧は申告書の控除を所得控除合計に入れる()
        実行("INSERT INTO 保険料控除申告書 (WoID, ト, チ, 社会保険料控除) VALUES (1, 40000, 20000, 5000)")
        実行("INSERT INTO 配偶者特別控除申告書 (WoID, 配偶者氏名, 配偶者特別控除額) VALUES (1, '山田花子', 260000)")
        Nencho.Click(Forms.年末調整の事務手順.pnl源泉徴収簿一覧)
        Pump()
        Dim f = OpenForm(Of 源泉徴収簿一覧)()
        ' The 60,000 is ト plus チ, and the 260,000 comes from the spouse deduction form.
        Assert.That({f.txt_11_1.Text, f.txt_13_1.Text}, [Is].EqualTo({"60,000", "260,000"}))
        ' 60,000 + 260,000 + 5,000 social insurance gives 325,000.
        Assert.That(f.txt_15_1.Text, [Is].EqualTo("325,000"))
    End Sub

    ''' <summary>住宅借入金の手順からチェックリスト、年末調整関連へ進み、控除率と限度額を登録する</summary>
    Private Function 年末調整関連を開く() As 年末調整関連
        Nencho.Click(Forms.年末調整の事務手順.pnl住宅借入金)
        Pump()
        OpenForm(Of 住宅借入金等特別控除関係チェックリスト)().cmd年末調整関連.PerformClick()
        Pump()
        Return OpenForm(Of 年末調整関連)()
    End Function

    <Test>
    Public Sub 住宅借入金等特別控除は登録し同じ年度なら更新する()
        Dim f = 年末調整関連を開く()
        f.住宅借入金関連適用年度.Text = Nencho.年
        f.居住の用に供した日1_1.Text = "H20.1.1"
        ' All 21 rate and limit pairs are filled so the save has a number in each.
        For i = 1 To 21
            欄(f, "控除率" & i).Text = "1"
            欄(f, "控除限度額" & i).Text = "400000"
        Next
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        f.控除限度額1.Text = "200000"
        ' The second save has no queued answer and must update the existing row for the same year,
        ' not insert another.
        f.cmd登録.PerformClick()
        Pump()
        Dim dt = 読む("SELECT * FROM 住宅借入金特別控除")
        Assert.That(dt.Rows.Count, [Is].EqualTo(1))
        Assert.That(CDbl(dt(0)("控除限度額1")), [Is].EqualTo(200000))
        Assert.That(dt(0)("居住の用に供した日1_1").ToString, [Is].EqualTo("H20.1.1"))
    End Sub

    <Test>
    Public Sub 数でない控除率はメッセージを出し保存しない()
        Dim f = 年末調整関連を開く()
        f.控除率1.Text = "abc"
        Answers.Enqueue("Yes")
        f.cmd登録.PerformClick()
        Pump()
        Assert.That(Messages(0), [Is].EqualTo("新規レコードとして登録します。"))
        ' The error message quotes the offending text "abc", and the following check shows no row
        ' was saved.
        Assert.That(Messages(1), Does.Contain("""abc"""))
        Assert.That(読む("SELECT * FROM 住宅借入金特別控除").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub 保険料控除と配偶者特別控除の申告書は帳票のファイルを書く()
        Nencho.Click(Forms.年末調整の事務手順.pnl保険料控除申請)
        Pump()
        Dim 保険料 = OpenForm(Of 保険料控除申告書データ)()
        保険料.txtト1.Text = "40000"
        Answers.Enqueue("No")
        保険料.cmd帳票作成.PerformClick()
        ' The file found through Nencho.帳票 must contain the 40000 typed into row 1.
        Assert.That(File.ReadAllText(Nencho.帳票("給与所得者の保険料控除申告書")), Does.Contain("40000"))

        保険料.cmd閉じる.PerformClick()
        Pump()
        Nencho.Click(Forms.年末調整の事務手順.pnl配偶者特別控除)
        Pump()
        Dim 配偶者 = OpenForm(Of 配偶者特別控除の申告書)()
        配偶者.txt配偶者氏名1.Text = "山田花子"
        Answers.Enqueue("No")
        配偶者.cmd帳票作成.PerformClick()
        Assert.That(File.ReadAllText(Nencho.帳票("配偶者特別控除の申告書")), Does.Contain("山田花子"))
    End Sub
End Class
