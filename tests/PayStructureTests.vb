Imports System.IO

''' <summary>
''' 基本給設定_見直し: 年齢給と能力給からの基本給の計算と保存、予算額からの修正基本給、帳票、月給でない人。
''' 給与体系: 社員ごとの年齢給と能力給の選択と保存、年齢給と能力給の表の修正。
''' </summary>
<TestFixture>
Public Class PayStructureTests
    Inherits 給与テスト

    ''' <summary>
    ''' Review rows, the 登録 selection and the query filters in these tests use this month.
    ''' </summary>
    Private Const 月 As String = "H24.04"

    ''' <summary>月給の社員を一人入れる (30 歳、正社員)</summary>
    Private Sub 職員(ByVal 整理番号 As Integer, ByVal 氏名 As String, ByVal 月給 As Integer)
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ, 年齢, 勤務形態, 給与の種類, 月給) VALUES (" & 整理番号 & ", '" & 氏名 & "', 'やまだ', 30, '正社員', 1, " & 月給 & ")")
        実行("INSERT INTO 基本データ (WoID, 基本給) VALUES (" & 整理番号 & ", " & 月給 & ")")
    End Sub

    ''' <summary>登録で社員を選び、基本給の設定更新と同じく見直しの画面を開く</summary>
    Private Function 見直しを開く(ByVal 氏名 As String, Optional ByVal 整理番号 As Integer = 1) As PayrollAccountingTrial.基本給設定_見直し
        選ぶ(月, 整理番号)
        画面.登録.txt実施者氏名.Text = 氏名
        画面.基本給設定_見直し.Show()
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.基本給設定_見直し)()
    End Function

    ''' <summary>等級 (と号俸) を入れて登録を二度押す: 一度目で年齢給と能力給を引き、二度目でその基本給を保存する</summary>
    Private Function 等級を登録(ByVal 等級 As String, Optional ByVal 号俸 As String = "") As PayrollAccountingTrial.基本給設定_見直し
        ' This always opens employee 1, 山田花子, so every test using the helper must first insert her
        ' under number 1.
        Dim f = 見直しを開く("山田花子")
        f.txt等級.Text = 等級
        f.txt号俸.Text = 号俸
        f.cmd登録.PerformClick()
        Pump()
        f.cmd登録.PerformClick()
        Pump()
        Return f
    End Function

    <Test>
    Public Sub 年齢と等級から基本給を計算して保存する()
        職員(1, "山田花子", 250000)
        Dim f = 等級を登録("2")
        ' 30 歳の年齢給 198,000 + 等級 2 の能力給 35,000
        Assert.AreEqual("233000", f.txt基本給.Text)
        ' The saved row is found by WoID and 実施年月 and holds the same 233,000 shown on the form.
        Assert.AreEqual(233000, CInt(値("SELECT 基本給 FROM 基本給設定見直し WHERE WoID=1 AND 実施年月='" & 月 & "'")))
        ' With no month filter, this works only while employee 1 has a single review row.
        Assert.AreEqual(198000, CInt(値("SELECT 年齢給 FROM 基本給設定見直し WHERE WoID=1")))

        ' Closing is what copies the new basic pay into サービス実施者.月給 and 基本データ.基本給, replacing the
        ' 250,000 that 職員 inserted.
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.AreEqual(233000D, CDec(値("SELECT 月給 FROM サービス実施者 WHERE 整理番号=1")))
        Assert.AreEqual(233000D, CDec(値("SELECT 基本給 FROM 基本データ WHERE WoID=1")))
    End Sub

    <Test>
    Public Sub 登録は等級と号俸の能力給を引く()
        職員(1, "山田花子", 250000)
        Dim f = 等級を登録("2", "4")
        ' 2 等級 4 号俸は 39,500 (1 号俸なら 35,000)
        Assert.AreEqual("39500", f.cbo職務給.Text)
        ' The saved basic pay is 198,000 + 39,500 = 237,500, so the step-4 allowance takes the
        ' place of the step-1 one.
        Assert.AreEqual(237500, CInt(値("SELECT 基本給 FROM 基本給設定見直し WHERE WoID=1")))
    End Sub

    ''' <summary>見直しの行を入れる (年齢給、能力給が Nothing なら Null)</summary>
    Private Sub 見直し行(ByVal 整理番号 As Integer, ByVal 年齢給 As Object, ByVal 能力給 As Object, ByVal 基本給 As Integer)
        実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 号俸, 能力給, 基本給) VALUES (?, ?, 30, ?, 1, 1, ?, ?)",
             整理番号, 月, If(年齢給, DBNull.Value), If(能力給, DBNull.Value), 基本給)
    End Sub

    ''' <summary>予算額を入れて Enter を押す</summary>
    Private Sub 予算額を入れる(ByVal f As PayrollAccountingTrial.基本給設定_見直し, ByVal 予算額 As String)
        f.txt基本給予算額.Text = 予算額
        ' OnKeyDown is protected, so it is reached by reflection on the box's runtime type. A
        ' KeyEventArgs for Enter raises KeyDown as a real Enter press would, and the revised pay
        ' checked afterwards depends on it.
        f.txt基本給予算額.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txt基本給予算額, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Test>
    Public Sub 登録したばかりの人も開けて修正基本給が空でも閉じられる()
        職員(1, "山田花子", 250000)
        ' 登録は年齢給と能力給を入れずに見直しの行を作るので、その月の合計は Null になる
        見直し行(1, Nothing, Nothing, 250000)
        Dim f = 見直しを開く("山田花子")
        ' The total is shown with a thousands separator and the person's basic pay without one.
        ' Both come from the 250,000 row, whose 年齢給 and 能力給 are Null.
        Assert.AreEqual("250,000", f.txt基本給総合計.Text)
        Assert.AreEqual("250000", f.txt基本給.Text)
        ' An empty revised pay must not stop the form from closing.
        f.txt修正基本給.Text = ""
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.IsNull(OpenForm(Of PayrollAccountingTrial.基本給設定_見直し)())
        ' 年齢給も能力給もまだないので、登録した月給のまま
        For Each 表 In {"SELECT 月給 FROM サービス実施者", "SELECT 基本給 FROM 基本データ", "SELECT 基本給 FROM 基本給設定見直し"}
            ' No query has a WHERE clause, so each reads the single row inserted for employee 1.
            ' The query text is the failure message.
            Assert.AreEqual(250000D, CDec(値(表)), 表)
        Next
    End Sub

    <Test>
    Public Sub 二人目を開くとその人の基本給を出し予算額から修正基本給を出して保存する()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        見直し行(1, 198000, 35000, 233000)
        見直し行(2, 198000, 20000, 218000)
        Dim f = 見直しを開く("佐藤太郎", 2)
        ' Opening employee 2 loads that person's saved 能力給 and basic pay, not employee 1's.
        Assert.AreEqual("20000", f.cbo職務給.Text)
        Assert.AreEqual("218000", f.txt基本給.Text)
        ' The total adds both people's review rows: 233,000 + 218,000 = 451,000.
        Assert.AreEqual("451,000", f.txt基本給総合計.Text)
        予算額を入れる(f, "500000")
        ' 500,000 × 218,000 / 451,000 = 241,685.1…
        Assert.AreEqual("241685", f.txt修正基本給.Text)

        f.cmd閉じる.PerformClick()
        Pump()
        Assert.AreEqual(20000, CInt(値("SELECT 能力給 FROM 基本給設定見直し WHERE WoID=2")))
        Assert.AreEqual(241685D, CDec(値("SELECT 月給 FROM サービス実施者 WHERE 整理番号=2")))
        ' Saving changes only the opened person, so employee 1 keeps the 250,000 from 職員.
        Assert.AreEqual(250000D, CDec(値("SELECT 月給 FROM サービス実施者 WHERE 整理番号=1")))

        ' 開き直すと予算額は「500,000」と出る。閉じてもそのまま保存される
        見直しを開く("佐藤太郎", 2).cmd閉じる.PerformClick()
        Pump()
        ' On reopening, the budget is shown with a separator. Closing without input must read it
        ' back and save it as 500,000.
        Assert.AreEqual(500000, CInt(値("SELECT 基本給予算額 FROM 基本給設定見直し WHERE WoID=2")))
    End Sub

    <Test>
    Public Sub 予算額を入れると基本給の割合で修正基本給を出す()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        見直し行(2, 198000, 20000, 218000)
        Dim f = 等級を登録("2")
        ' The total is the 233,000 just registered for employee 1 plus employee 2's 218,000, shown
        ' here without a separator. After the budget below, 258,314.8 becomes 258314, so the
        ' result is truncated rather than rounded.
        Assert.AreEqual("451000", f.txt基本給総合計.Text)

        予算額を入れる(f, "500000")
        ' 500,000 × 233,000 / 451,000 = 258,314.8…
        Assert.AreEqual("258314", f.txt修正基本給.Text)
    End Sub

    <Test>
    Public Sub 帳票をマイドキュメントに書く()
        職員(1, "山田花子", 250000)
        Dim f = 等級を登録("2")
        ' The report name uses the Heisei-style year Year(Now) − 1988, so 2012 gives H24FY. Any
        ' older copy is deleted first so that the checks see only this run's file.
        Dim 帳票 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "基本給の設定見直し(H" & Year(Now) - 1988 & "FY).xlsx")
        If File.Exists(帳票) Then File.Delete(帳票)
        ' The queued "No" is the answer the test gives to the form's next question during report
        ' creation.
        Answers.Enqueue("No")
        f.cmd帳票作成.PerformClick()
        Pump()
        Try
            ' The file is read as text, with each cell written as its address, a tab and the
            ' value. Row 11 holds the first person, and G11 holds the 233,000 basic pay.
            Assert.IsTrue(Messages.Any(Function(m) m.StartsWith("「基本給の設定見直し」を作成しました。")))
            Dim 中身 = File.ReadAllText(帳票)
            StringAssert.Contains("B11" & vbTab & "山田花子", 中身)
            StringAssert.Contains("G11" & vbTab & "233000", 中身)
        Finally
            ' The file is removed even when an assertion fails, so later runs start without it.
            File.Delete(帳票)
        End Try
    End Sub

    <Test>
    Public Sub その月の見直しがない社員がいても帳票を書き見直した社員の行を出す()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        ' Only employee 1 gets a review row for the month, and employee 2 has none.
        Dim f = 等級を登録("2")
        Dim 帳票 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "基本給の設定見直し(H" & Year(Now) - 1988 & "FY).xlsx")
        Answers.Enqueue("No")
        f.cmd帳票作成.PerformClick()
        Pump()
        Try
            Dim 中身 = File.ReadAllText(帳票)
            StringAssert.Contains("B11" & vbTab & "山田花子", 中身)
            ' No second line may be written for the employee who has no review.
            StringAssert.DoesNotContain("B12" & vbTab, 中身)
        Finally
            File.Delete(帳票)
        End Try
    End Sub

    <Test>
    Public Sub 月給でない人は開けないと知らせて登録に戻る()
        職員(1, "時給さん", 0)
        ' Monthly pay 0 is the only difference from the other tests' staff. The message adds さん to
        ' the name, so it appears as 時給さんさん.
        Dim f = 見直しを開く("時給さん")
        CollectionAssert.Contains(Messages, "時給さんさんの給与の種類が「月給」でないため、開くことができません。" & vbCrLf &
                   "「登録]画面でサービス実施者の給与の種類が「月給」の人を選んで再度実施してください。")
        ' After the message the user is sent back to 登録.
        Assert.IsTrue(画面.登録.Visible)
    End Sub

    ''' <summary>給与計算関連の「給与体系」で開く</summary>
    Private Function 給与体系を開く() As PayrollAccountingTrial.給与体系
        画面.給与計算関連.Show()
        画面.給与計算関連.Button2.PerformClick()
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.給与体系)()
    End Function

    ''' <summary>年齢給と能力給の表の行をクリックする (能力給のクリックで基本給が出る)</summary>
    Private Sub 行を選ぶ(ByVal f As PayrollAccountingTrial.給与体系, ByVal 年齢給の行 As Integer, ByVal 能力給の行 As Integer)
        ' Both current cells are set before the click, so the selection matches the rows passed
        ' in. Only column 0 is used.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(年齢給の行).Cells(0)
        f.DataGridView2.CurrentCell = f.DataGridView2.Rows(能力給の行).Cells(0)
        ' CellContentClick is raised through the protected OnCellContentClick with column 0 and
        ' the chosen row.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView2, New Object() {New DataGridViewCellEventArgs(0, 能力給の行)})
    End Sub

    ''' <summary>保存された見直しの行: 年齢給/年齢/等級/号俸/能力給/基本給</summary>
    Private Function 保存行(ByVal 整理番号 As Integer) As String
        ' The first matching row's values are joined with "/", so a whole saved row is compared as
        ' one string.
        Return String.Join("/", 読む("SELECT 年齢給, 年齢, 等級, 号俸, 能力給, 基本給 FROM 基本給設定見直し WHERE WoID=" & 整理番号).Rows(0).ItemArray)
    End Function

    <Test>
    Public Sub 給与体系で社員ごとに選んだ年齢給と能力給を登録し開き直しても同じ行を登録する()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        ' By the expected rows below, DataGridView1 row n is age 18 + n (row 12 is 30, row 20 is
        ' 38). DataGridView2 rows 10 and 11 are grade 2, steps 1 and 2.
        Dim f = 給与体系を開く()
        行を選ぶ(f, 12, 10)
        f.cmd登録.PerformClick()
        ' cmdNext moves to employee 2, whose rows are chosen next.
        f.cmdNext.PerformClick()
        行を選ぶ(f, 20, 11)
        f.cmd登録.PerformClick()
        ' 30 歳 198,000 と 2 等級 1 号俸 35,000、38 歳 222,000 と 2 等級 2 号俸 36,500
        Dim 山田 = "198000/30/2/1/35000/233000", 佐藤 = "222000/38/2/2/36500/258500"
        Assert.AreEqual(山田, 保存行(1))
        Assert.AreEqual(佐藤, 保存行(2))
        CollectionAssert.Contains(Messages, "登録しました。")

        f.cmd閉じる.PerformClick()
        f = 給与体系を開く()
        ' Nothing registers on the first record without moving. Every later registration after
        ' reopening must leave both saved rows as they were, so each person's earlier choice has
        ' to come back.
        For Each 移動 In {Nothing, f.cmdNext, f.cmdPrevious, f.cmdLast, f.cmdFirst}
            If 移動 IsNot Nothing Then 移動.PerformClick()
            f.cmd登録.PerformClick()
            Assert.AreEqual(山田, 保存行(1), f.txt実施者氏名.Text)
            Assert.AreEqual(佐藤, 保存行(2), f.txt実施者氏名.Text)
        Next
    End Sub

    <Test>
    Public Sub 給与体系で上下のボタンや年齢給のクリックで選んだ行の合計を基本給として登録する()
        職員(1, "山田花子", 250000)
        Dim f = 給与体系を開く()
        行を選ぶ(f, 12, 10)
        ' Each of the four buttons, and then a click on DataGridView1 row 20, changes the
        ' selection before registering.
        For Each 選択 In {f.Button4, f.Button3, f.Button1, f.Button2, Nothing}
            If 選択 IsNot Nothing Then
                選択.PerformClick()
            Else
                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(20).Cells(0)
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, New Object() {New DataGridViewCellEventArgs(0, 20)})
            End If
            f.cmd登録.PerformClick()
            ' The two saved parts are summed in SQL and compared with the saved total.
            Dim 行 = 読む("SELECT 年齢給 + 能力給, 基本給 FROM 基本給設定見直し WHERE WoID=1").Rows(0)
            Assert.AreEqual(CDec(行(0)), CDec(行(1)), If(選択 Is Nothing, "年齢給のクリック", 選択.Name))
        Next
    End Sub

    <Test>
    Public Sub 給与体系で年齢給と能力給の表を直すと登録で保存される()
        職員(1, "山田花子", 250000)
        Dim f = 給与体系を開く()
        For Each 表 In {f.DataGridView1, f.DataGridView2}
            表.Focus()
            表.CurrentCell = 表.Rows(0).Cells(0)
            表.BeginEdit(True)
            表.EditingControl.Text = If(表 Is f.DataGridView1, "151000", "20500")
        Next
        ' Focus leaves the grids before the click, as it does when a user clicks the button.
        f.cmd登録.Focus()
        f.cmd登録.PerformClick()
        ' Row 0 of each grid, the row just edited, is age 18 and grade 1 step 1.
        Assert.AreEqual(151000, CInt(値("SELECT 年齢給 FROM 年齢給 WHERE 年齢=18")))
        Assert.AreEqual(20500, CInt(値("SELECT 能力給 FROM 能力給 WHERE 等級=1 AND 号俸=1")))
    End Sub

    <Test>
    Public Sub 給与体系で22歳の社員に移ると年齢給を選び基本給に足す()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        ' 二人とも 22 歳の年齢給 166,000 と 2 等級 1 号俸 35,000 で見直し済み
        For Each 番号 In {1, 2}
            実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 号俸, 能力給, 基本給) VALUES (?, ?, 22, 166000, 2, 1, 35000, 201000)", 番号, 月)
        Next
        Dim f = 給与体系を開く()
        ' Every move must show 166,000 + 35,000 = 201,000 with the currency sign and separators.
        For Each 移動 In {f.cmdNext, f.cmdPrevious, f.cmdLast, f.cmdFirst}
            移動.PerformClick()
            Assert.AreEqual("\201,000", f.基本給.Text, 移動.Name)
        Next
    End Sub
End Class
