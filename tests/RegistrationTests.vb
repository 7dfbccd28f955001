Imports System.IO
Imports PayrollAccountingTrial

''' <summary>
''' 登録画面 (登録): 事業者とスタッフの登録、レコードの移動、郵便番号変換、入力の確認。
''' </summary>
<TestFixture>
Public Class RegistrationTests
    Inherits FormTest

    ''' <summary>スタッフのタブで一人分を入力して登録ボタンを押す (確定: 利用者が Tab で欄を移るように各欄を検証させる)</summary>
    Private Sub スタッフを登録(ByVal f As 登録, ByVal 番号 As Integer, ByVal 氏名 As String, ByVal 月給 As String, Optional ByVal 確定 As Boolean = False)
        ' 番号 reaches Text by implicit conversion, and every call fills the same fixed values
        ' except for number, name and monthly pay.
        f.txt実施者整理番号.Text = 番号
        f.txt実施者氏名.Text = 氏名
        f.cbo資格.Text = "看護師"
        f.cbo勤務形態.Text = "正社員"
        f.txt生年月日スタッフ.Text = "S50/4/15"
        f.txtスタッフ年齢.Text = "50"
        f.txt実施者連絡先.Text = "045-000-0000"
        f.chk出勤日月.Checked = True
        f.rdo月給.Checked = True
        f.txt月給.Text = 月給
        ' ValidateChildren raises Validating and Validated on the child controls, as moving
        ' through them with Tab would, before the button is clicked.
        If 確定 Then f.ValidateChildren()
        f.cmd登録.PerformClick()
        Pump()
    End Sub

    ''' <summary>スタッフのタブで山田 (1) と佐藤 (2) を登録し、一人目を表示する</summary>
    Private Function 二人を登録して一人目を表示() As 登録
        Dim f = 登録を開く()
        ' Index 1 is the staff tab, and Pump lets the tab change run before the fields are filled.
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        スタッフを登録(f, 2, "佐藤太郎", "230000")
        ' No Pump follows, so callers read the first record exactly as the click handler left it.
        f.cmdFirst.PerformClick()
        Return f
    End Function

    ''' <summary>事業者と介護支援事業者を登録する</summary>
    Private Sub 事業者を登録(ByVal f As PayrollAccountingTrial.登録)
        f.txt事業所番号.Text = "1470000001"
        f.txt事業所名.Text = "ケア横浜"
        f.txt介護支援事業所番号.Text = "1470000002"
        f.txt介護支援事業所名.Text = "支援センター高島"
        f.cmd登録.PerformClick()
        Pump()
    End Sub

    <Test>
    Public Sub 事業者とスタッフを登録すると開き直しても表示される()
        Dim f = 登録を開く()
        事業者を登録(f)
        ' Contains rather than equality, because other message boxes may also be recorded.
        CollectionAssert.Contains(Messages, "新規登録しました。")

        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        f.cmd閉じる.PerformClick()
        Pump()

        ' Reopening through the title form reloads from the database, which shows that both the
        ' provider and the staff record were saved.
        f = 登録を開く()
        Assert.AreEqual("ケア横浜", f.txt事業所名.Text)
        Assert.AreEqual("支援センター高島", f.txt介護支援事業所名.Text)
        f.TabControl1.SelectedIndex = 1
        Pump()
        Assert.AreEqual("山田花子", f.txt実施者氏名.Text)
        Assert.AreEqual("看護師", f.cbo資格.Text)
        Assert.IsTrue(f.rdo月給.Checked)
        ' Only the Monday box was ticked at registration, so Tuesday must stay clear after the
        ' reload.
        Assert.IsTrue(f.chk出勤日月.Checked)
        Assert.IsFalse(f.chk出勤日火.Checked)
        ' 月給が "\250,000" と表示されていても閉じられる
        f.cmd閉じる.PerformClick()
        Pump()
        ' OpenForm returns Nothing once the form is no longer in Application.OpenForms.
        Assert.IsNull(OpenForm(Of 登録)())
    End Sub

    <Test>
    Public Sub 次へ前へ最初最後でスタッフを移動する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        スタッフを登録(f, 2, "佐藤太郎", "230000")
        スタッフを登録(f, 3, "鈴木一郎", "210000")

        ' The moves run without Pump, so each record is already shown when its click handler
        ' returns: the sequence visits 1, 2, 3 and then 2 again.
        f.cmdFirst.PerformClick()
        Assert.AreEqual("山田花子", f.txt実施者氏名.Text)
        f.cmdNext.PerformClick()
        Assert.AreEqual("佐藤太郎", f.txt実施者氏名.Text)
        f.cmdLast.PerformClick()
        Assert.AreEqual("鈴木一郎", f.txt実施者氏名.Text)
        f.cmdPrevious.PerformClick()
        Assert.AreEqual("佐藤太郎", f.txt実施者氏名.Text)
    End Sub

    <Test>
    Public Sub 整理番号が飛んでいても移動するとその番号のスタッフを表示する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        スタッフを登録(f, 3, "鈴木一郎", "210000")

        ' With numbers 1 and 3 the moves go First → 1, Next → 3 (past 2), Previous → 1, Last → 3.
        For Each 移動 In {f.cmdFirst, f.cmdNext, f.cmdPrevious, f.cmdLast}
            移動.PerformClick()
            Dim 表示 = f.txt実施者整理番号.Text & " " & f.txt実施者氏名.Text
            Assert.AreEqual(If(移動 Is f.cmdNext Or 移動 Is f.cmdLast, "3 鈴木一郎", "1 山田花子"), 表示, 移動.Name)
        Next
    End Sub

    <Test>
    Public Sub 整理番号の欄を空にしても移動すると登録済みのスタッフを表示する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        スタッフを登録(f, 3, "鈴木一郎", "210000")

        ' 空の欄は番号がないものとして読む: 次へ・前へは最初の人へ、最後は最後の人へ
        For Each 移動 In {f.cmdFirst, f.cmdNext, f.cmdPrevious, f.cmdLast}
            f.txt実施者整理番号.Text = ""
            移動.PerformClick()
            Dim 表示 = f.txt実施者整理番号.Text & " " & f.txt実施者氏名.Text
            ' Only Last reaches number 3, while First, Next and Previous all land on number 1 when
            ' the field is empty.
            Assert.AreEqual(If(移動 Is f.cmdLast, "3 鈴木一郎", "1 山田花子"), 表示, 移動.Name)
        Next
    End Sub

    <Test>
    Public Sub 介護支援事業者の整理番号の欄を空にしても移動ボタンで止まらない()
        Dim f = 登録を開く()
        事業者を登録(f)

        For Each 移動 In {f.cmdFirst, f.cmdNext, f.cmdPrevious, f.cmdLast}
            ' Blanking the number before each move must neither raise an exception nor lose the
            ' care-support name on display.
            f.txt介護支援事業者整理番号.Text = ""
            Assert.DoesNotThrow(Sub() 移動.PerformClick(), 移動.Name)
            Assert.AreEqual("支援センター高島", f.txt介護支援事業所名.Text, 移動.Name)
        Next
    End Sub

    <Test>
    Public Sub 続けて入力したスタッフはそれぞれの行になり登録後はその人の給与を表示する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        ' Each entry is "number,name,monthly pay" and is registered with 確定, so each field is
        ' validated as if tabbed through.
        For Each s In {"1,山田花子,250000", "2,佐藤太郎,230000", "3,鈴木一郎,210000"}
            Dim v = s.Split(","c)
            スタッフを登録(f, v(0), v(1), v(2), True)
            ' Messages keeps growing across the loop, so it must stay empty after every
            ' registration, and the name labels a failure.
            CollectionAssert.IsEmpty(Messages, v(1))
            ' Compared as Decimal values rather than as text.
            Assert.AreEqual(CDec(v(2)), CDec(f.txt月給.Text), v(1))
        Next

        ' Both tables must hold the same three rows, one per entry, in number order (ORDER BY 1
        ' sorts on the first selected column), with columns joined by spaces and rows by "|".
        For Each 表 In {"SELECT 整理番号, 氏名, 月給 FROM サービス実施者", "SELECT WoID, 氏名, 基本給 FROM tblWorkOrder"}
            Dim dt = 読む(表 & " ORDER BY 1")
            Assert.AreEqual("1 山田花子 250000|2 佐藤太郎 230000|3 鈴木一郎 210000",
                String.Join("|", dt.AsEnumerable().Select(Function(r) String.Join(" ", r.ItemArray))), 表)
        Next
        Assert.AreEqual(3, 読む("SELECT WoID FROM 基本データ").Rows.Count)
    End Sub

    <Test>
    Public Sub 二人目を表示中でも閉じるで閉じる()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        スタッフを登録(f, 2, "佐藤太郎", "230000")
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.IsNull(OpenForm(Of 登録)())
    End Sub

    <Test>
    Public Sub 移動するとその人の配偶者氏名を表示する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        ' The spouse box is ticked after staff 1 is registered, so only staff 2 and 3 carry a
        ' spouse name.
        f.chk配偶者有.Checked = True
        For Each 番号 In {2, 3}
            f.txt配偶者名.Text = "配偶者" & 番号
            スタッフを登録(f, 番号, "スタッフ" & 番号, "200000")
        Next

        ' Last shows staff 3, Previous shows staff 2 and First shows staff 1, who must have an
        ' empty spouse name with 無 selected.
        f.cmdLast.PerformClick()
        Assert.IsTrue(f.txt配偶者名.Visible)
        f.cmdPrevious.PerformClick()
        Assert.AreEqual("配偶者2", f.txt配偶者名.Text)
        Assert.IsTrue(f.txt配偶者名.Visible)
        f.cmdFirst.PerformClick()
        Assert.AreEqual("", f.txt配偶者名.Text)
        Assert.IsTrue(f.chk配偶者無.Checked)
    End Sub

    <Test>
    Public Sub 開き直した登録画面で登録したスタッフは自分の年齢を表示し保存する()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        f.cmd閉じる.PerformClick()
        Pump()
        ' Reopening starts a fresh form, so the new staff member is entered on a form that has
        ' registered no one in this session.
        f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        f.txt実施者整理番号.Text = 2
        f.txt実施者氏名.Text = "鈴木一郎"
        f.txt生年月日スタッフ.Text = "S45/1/20"
        f.ValidateChildren()
        ' 年齢は欄に入らず年齢変換で入れる (検証されないので表示中の行には書かれない)
        f.btnサービス実施者年齢変換.PerformClick()
        Dim 年齢 = f.txtスタッフ年齢.Text
        ' The second click saves the same number again, and the age shown must survive both saves
        ' and match the stored 年齢.
        For Each 回 In {1, 2}
            f.cmd登録.PerformClick()
            Pump()
            Assert.AreEqual(年齢, f.txtスタッフ年齢.Text, 回 & "回目")
        Next
        Assert.AreEqual(年齢, 読む("SELECT 年齢 FROM サービス実施者 WHERE 整理番号=2").Rows(0)(0).ToString)
    End Sub

    <Test>
    Public Sub 勤務時間帯終了1のEnterで登録したスタッフを表示したまま一人目の行は変わらない()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        f.txt実施者整理番号.Text = 2
        f.txt実施者氏名.Text = "佐藤太郎"
        f.txt月給.Text = "230000"
        f.txt勤務時間帯終了1.Text = "18:00"
        f.ValidateChildren()
        ' OnKeyDown is protected, so reflection invokes it to deliver an Enter key to the end-time
        ' field without a real keyboard.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txt勤務時間帯終了1, {New KeyEventArgs(Keys.Enter)})
        Pump()
        ' The form must still show staff 2 with 230000 after the Enter key is handled.
        Assert.AreEqual("2 230000", f.txt実施者整理番号.Text & " " & CDec(f.txt月給.Text))
        f.cmd登録.PerformClick()
        Pump()
        ' The first row keeps its 250000 pay, so the Enter handling did not write the second
        ' person's values into it.
        Assert.AreEqual("1 山田花子 250000|2 佐藤太郎 230000",
            String.Join("|", 読む("SELECT 整理番号, 氏名, 月給 FROM サービス実施者 ORDER BY 1").AsEnumerable().Select(Function(r) String.Join(" ", r.ItemArray))))
    End Sub

    ''' <summary>
    ''' The test runs twice: once closing the 勤怠データ form after each save, and once leaving it open.
    ''' </summary>
    <TestCase(True), TestCase(False)>
    Public Sub 勤怠データは登録画面に表示中のスタッフの氏名と給与を表示しその人の勤怠を保存する(ByVal 閉じる As Boolean)
        Dim f = 二人を登録して一人目を表示()
        For Each 表示 In {"山田花子 250000", "佐藤太郎 230000"}
            Answers.Enqueue("Yes") ' 「…さんの本画面のデータ及び基本データは登録されていますか？」
            ' Button1 opens 勤怠データ for the staff member on display, and its confirmation box takes
            ' the queued Yes.
            f.Button1.PerformClick()
            Pump()
            Dim k = OpenForm(Of 勤怠データ)()
            ' The attendance form must show the name and pay of the staff member currently
            ' displayed: 250000 first, then 230000.
            Assert.AreEqual(表示, k.lbl氏名.Text & " " & k.txt支給金額.Text)
            k.txt出勤時刻.Text = "09:00"
            k.cmd登録.PerformClick()
            Pump()
            If 閉じる Then k.cmd閉じる.PerformClick()
            f.cmdNext.PerformClick()
        Next
        ' There must be exactly one detail row each for WoID 1 and 2, in that order.
        Assert.AreEqual("1|2", String.Join("|", 読む("SELECT WoID FROM tblWorkOrderDetails ORDER BY WoID").AsEnumerable().Select(Function(r) r(0))))
    End Sub

    <Test>
    Public Sub 勤怠データは登録画面が次のスタッフに移っても表示中のスタッフの勤怠を保存する()
        Dim f = 二人を登録して一人目を表示()
        Answers.Enqueue("Yes") ' 「…さんの本画面のデータ及び基本データは登録されていますか？」
        f.Button1.PerformClick()
        Pump()
        Dim k = OpenForm(Of 勤怠データ)()
        ' The registration form moves to staff 2 while the attendance form for staff 1 stays open.
        f.cmdNext.PerformClick()
        Pump()
        k.cmd登録.PerformClick()
        Pump()
        ' The save must use staff 1's WoID and label, not the record the registration form now
        ' shows.
        Assert.AreEqual("山田花子 1", k.lbl氏名.Text & " " & 読む("SELECT WoID FROM tblWorkOrderDetails").Rows(0)(0).ToString)
    End Sub

    <Test>
    Public Sub 明治の生年月日から年齢になる()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        ' 明治元年は 1868 年: 明治44年は 1911 年、明治5年は 1872 年
        For Each 生年月日 In {"M44/3/15", "M5/3/15"}
            ' Val reads the leading digits after the era letter: "M44/3/15" gives 44, so the year
            ' is 1867 + 44 = 1911, and "M5/3/15" gives 1872.
            Dim 年 = 1867 + Val(Mid(生年月日, 2))
            f.txt生年月日スタッフ.Text = 生年月日
            f.btnサービス実施者年齢変換.PerformClick()
            ' The expected age is the difference in years, less one before March 15 of this year;
            ' for 1911 in a year Y before that day it is Y − 1911 − 1.
            Assert.AreEqual(CStr(Year(Today) - 年 - If(Today < DateSerial(Year(Today), 3, 15), 1, 0)), f.txtスタッフ年齢.Text, 生年月日)
        Next
    End Sub

    <Test>
    Public Sub 郵便番号から所在地と級地区分になる()
        ' 郵便番号変換は C:\Windows\temp\ の temp1.csv (郵便局の全国一括データの形) から Zip.txt を作って引く
        Dim 元 = Environment.CurrentDirectory
        ' Relative paths resolve inside this test's temporary DataFolder until the Finally block
        ' restores the previous directory.
        Environment.CurrentDirectory = PayrollAccountingTrial.My.MySettings.Default.DataFolder
        Try
            ' MONO_IOMAP はファイルのパスの \ を / と読むので、そのフォルダーを作っておく
            Directory.CreateDirectory("C:/Windows/temp")
            ' Removing Zip.txt makes the conversion work from the one-record temp1.csv written
            ' next, and File.Delete does nothing when the file is absent.
            File.Delete("C:\Windows\temp\Zip.txt")
            File.WriteAllText("C:\Windows\temp\temp1.csv",
                "14103,""220  "",""2200011"",""ｶﾅｶﾞﾜｹﾝ"",""ﾖｺﾊﾏｼﾆｼｸ"",""ﾀｶｼﾏ"",""神奈川県"",""横浜市西区"",""高島""" & vbCrLf,
                System.Text.Encoding.GetEncoding("Shift_JIS"))

            Dim f = 登録を開く()
            f.txt郵便番号.Text = "2200011"
            f.btn郵便番号変換.PerformClick()

            Assert.AreEqual("横浜市西区高島", f.txt所在地.Text)
            ' The 級地区分 follows from the converted location with no further input.
            Assert.AreEqual("特甲地", f.txt級地区分.Text)
        Finally
            Environment.CurrentDirectory = 元
        End Try
    End Sub

    <Test>
    Public Sub 市外局番の表にない郵便番号は住所だけを入れて知らせる()
        ' 郵便局のデータにはあるが、市外局番の表 ZIPJIS にはない郵便番号
        Dim 元 = Environment.CurrentDirectory
        Environment.CurrentDirectory = PayrollAccountingTrial.My.MySettings.Default.DataFolder
        Try
            Directory.CreateDirectory("C:/Windows/temp")
            File.Delete("C:\Windows\temp\Zip.txt")
            File.WriteAllText("C:\Windows\temp\temp1.csv",
                "47201,""900  "",""9000001"",""ｵｷﾅﾜｹﾝ"",""ﾅﾊｼ"",""ﾐﾅﾄﾏﾁ"",""沖縄県"",""那覇市"",""港町""" & vbCrLf,
                System.Text.Encoding.GetEncoding("Shift_JIS"))

            Dim f = 登録を開く()
            ' The three contact numbers are captured before any conversion so the test can show
            ' that none of them changed.
            Dim 連絡先 = {f.txt事業所連絡先.Text, f.txt介護支援事業者連絡先.Text, f.txt実施者連絡先.Text}
            f.txt郵便番号.Text = "9000001"
            f.btn郵便番号変換.PerformClick()
            f.txt介護支援事業者郵便番号.Text = "9000001"
            f.btn介護支援事業者郵便番号変換.PerformClick()
            f.TabControl1.SelectedIndex = 1
            Pump()
            f.txt実施者郵便番号.Text = "9000001"
            f.btnサービス実施者郵便番号変換.PerformClick()
            Pump()

            ' All three converters fill their address field even though the area-code lookup
            ' fails.
            Assert.AreEqual({"那覇市港町", "那覇市港町", "那覇市港町"}, {f.txt所在地.Text, f.txt介護支援事業者住所.Text, f.txt実施者住所.Text})
            Assert.AreEqual(連絡先, {f.txt事業所連絡先.Text, f.txt介護支援事業者連絡先.Text, f.txt実施者連絡先.Text})
            Assert.AreEqual(3, Messages.Where(Function(m) m = "「郵便番号」に該当する市外局番がありません").Count())
        Finally
            Environment.CurrentDirectory = 元
        End Try
    End Sub

    <Test>
    Public Sub 所在地を番地まで入れるとその市区の級地区分になる()
        Dim f = 登録を開く()
        ' Each case is "address,expected class", and setting Text alone must update the class; two
        ' cases use city names where one ends with the other, so each must still get its own
        ' class.
        For Each s In {"東京都千代田区丸の内1-1-1,特別区", "大阪府大阪狭山市狭山1-2384-1,甲地", "大阪府泉大津市東雲町9-12,特甲地", "埼玉県狭山市入間川1-23-5,乙地"}
            Dim v = s.Split(","c)
            f.txt所在地.Text = v(0)
            Assert.AreEqual(v(1), f.txt級地区分.Text, v(0))
        Next
    End Sub

    <Test>
    Public Sub 資格が未選択なら確認のメッセージが出て登録されない()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        f.txt実施者整理番号.Text = 1
        f.txt実施者氏名.Text = "山田花子"
        f.cmd登録.PerformClick()
        Pump()

        CollectionAssert.Contains(Messages, "「資格」が選択されていません")
        ' The count comes from the generated table adapter, so there is no サービス実施者 row at all.
        Assert.AreEqual(0, New 給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter().GetData().Count)
    End Sub

    <Test>
    Public Sub 確認で断られた新しいスタッフはどの表にも書かれない()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        ' 勤務時間帯1 の終了を入れ忘れる
        f.txt勤務時間帯開始1.Text = "09:00"
        スタッフを登録(f, 1, "山田花子", "250000")

        CollectionAssert.Contains(Messages, "「勤務時間帯1終了」が記入されていません")
        ' None of the four tables may receive a partial row for the refused staff member.
        For Each 表 In {"tblWorkOrder", "基本データ", "基本給設定見直し", "サービス実施者"}
            Assert.AreEqual(0, 読む("SELECT * FROM " & 表).Rows.Count, 表)
        Next
    End Sub

    <Test>
    Public Sub 月給から時給に変えたスタッフは使わない給与の欄が空でも時給で更新される()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        スタッフを登録(f, 1, "山田花子", "250000")
        f.rdo時給.Checked = True
        f.txt時給.Text = "1200"
        f.txt日給.Text = ""
        f.txt月給.Text = ""
        f.cmd登録.PerformClick()
        Pump()

        ' tblWorkOrder stores WagesBasedOn 1 with 時給 1200 and 基本給 0, and 基本データ holds the same pay
        ' pair.
        Assert.AreEqual("1 1200 0", String.Join(" ", 読む("SELECT WagesBasedOn, 時給, 基本給 FROM tblWorkOrder").Rows(0).ItemArray))
        Assert.AreEqual("1200 0", String.Join(" ", 読む("SELECT 時給, 基本給 FROM 基本データ").Rows(0).ItemArray))
    End Sub
End Class
