' Fills rows 51 to 60 of a bonus list screen: it reads staff, basic data and one period's bonus
' records, then computes each person's bonus deductions and net pay into ten fixed rows of
' controls. A click first turns the chosen 登録.cbo実施年月 text into a 支給年月 string. Three tables are
' then read through OleDb, and names, dependent counts and insurance flags are copied onto the
' screen. For each row that has a bonus record, the code finds the previous month's taxable
' amount, picks a withholding rate from the bracket grid on 賞与計算関連 by dependent count, and works
' out premiums, tax and net payment. Everything is matched by position: control index i always
' pairs with table row i + 50, and the tables are ordered by staff number or WoID. Each amount is
' written into a text box and read back from it by the next step, so the order of the steps in the
' loop matters.
Imports System.Data.OleDb
Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when RadioButton6 is clicked and fills the "51 to 60" block. It builds the period
    ''' string first, loads all data, and then fills and computes row by row. If there are 50 staff
    ''' or fewer, it only shows a message.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        ' Holds the period key used to filter the 賞与 table. It is built as "H", an era-year
        ' number, "." and a two-digit month, such as ".07" or ".12".
        Dim 支給年月 As String
        ' Val of the last two characters gives the chosen month, so text ending in ".09" gives 9.
        ' Months 8, 9 and 10 give the current year minus 1988 with ".07". Every other month falls
        ' to the Else branch, which gives one year less with ".07". Later blocks may overwrite
        ' either result.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            支給年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            支給年月 = "H" & Year(Now) - 1989 & ".07"
        End If
        ' For months 1 to 5 this replaces the Else result of the block above with the previous
        ' year's ".12". Month 6 is not caught here and is handled by the next block.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            支給年月 = "H" & Year(Now) - 1989 & ".12" '実施月が1～5月の場合支給月（実施年月の一つ前の月）は一つ前の的年の1２月になるため（西暦１９８９年は平成元年１月７日から、平成２年は１月１日まである。）

        End If
        ' For months 6, 7, 11 and 12 this result wins over both earlier blocks. If the selected
        ' era year is the current one, this year's bonus period is used as 保存 writes it (".07"
        ' up to October, ".12" in November and December). Otherwise the selected text is used
        ' unchanged. The string must match 賞与.支給年月 exactly for the query below to return rows.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid takes the two digits after "H". With loose typing, that string plus 1988 becomes
            ' a number to compare with the current calendar year. For example, digits "22" give
            ' 2010, which matches only when Year(Now) is 2010.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                支給年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                支給年月 = 登録.cbo実施年月.Text
            End If
        End If


        ' The connection is never opened by hand. Each Fill below opens it and closes it again
        ' because it starts out closed, so every query is a separate round trip.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Staff come in 整理番号 order. Row i + 50 of this table is the person shown in screen row i +
        ' 1.
        Dim da1 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt1 As New DataTable
        ' Fill loads every staff row. The count of this table alone decides whether the block is
        ' filled.
        da1.Fill(dt1)
        ' Rows of 基本データ are matched to staff by position, so they come in WoID order as dt1
        ' comes in 整理番号 order.
        Dim da2 As New OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", cn)
        Dim dt2 As New DataTable
        ' Only the 扶養家族数 column of this table is used below, read at the same offset of 50.
        da2.Fill(dt2)

        ' The join adds each person's name to their bonus rows. Only rows whose 支給年月 equals the
        ' string built above come back, in WoID order, so the offset of 50 lines up with the other
        ' tables only if every staff member has one record for the period.
        Dim da3 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn)
        ' OleDb binds ? placeholders by position, not by name, so the name given here has no
        ' effect. The order of AddWithValue calls must follow the order of the ? marks.
        da3.SelectCommand.Parameters.AddWithValue("@支給年月", 支給年月)
        Dim dt3 As New DataTable
        ' If no row matches the period, this table is empty. The flag and calculation loops below
        ' then do not run, and only names and dependents are shown.
        da3.Fill(dt3)

        ' Each of the following arrays lists one column of screen controls in row order. Index 0
        ' to 9 is screen row 1 to 10, which stands for person 51 to 60. Every array must keep the
        ' same order, because one index is used across all of them.
        Dim t氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim chk健康保険厚生年金加入() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        Dim chk介護保険該当() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}
        Dim chk雇用保険加入() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        Dim t扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        Dim t前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        Dim t課税対象額に対する所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        Dim t賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        Dim t賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        Dim tその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        Dim t総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        Dim t健康保険料() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        Dim t介護保険料() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        Dim t厚生年金保険料() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        Dim t雇用保険料() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        Dim t社会保険料調整額() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        Dim t社会保険料控除額の合計() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        Dim t課税対象額() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        Dim t源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        Dim t住民税() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        Dim t税金等控除額の合計() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        Dim t総控除額() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        Dim t税還付() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        Dim t年末調整不足額() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        Dim t差引支給額() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}
        ' Loop counter for the name and dependent loops.
        Dim i As Integer
        ' Loop counter for the insurance flag loop.
        Dim j1 As Integer
        ' Loop counter for the calculation loop.
        Dim j2 As Integer

        ' The sheet is filled only when there are more than 50 staff; the 51st to 60th go to screen
        ' rows 1 to 10. Any other count shows the message at the end instead.
        If dt1.Rows.Count > 50 Then
            ' The block is filled only while the button is checked. Otherwise the handler does
            ' nothing and no message is shown.
            If RadioButton6.Checked = True Then
                ' The upper bound caps the table at 60 rows and shifts it down by 51. With 55
                ' staff the loop runs i = 0 to 4, filling five rows. With 70 staff it runs 0 to 9,
                ' and people beyond the 60th are not shown. Because the outer test requires more
                ' than 50 rows, the bound is at least 0 here.
                For i = 0 To Math.Min(dt1.Rows.Count, 60) - 51
                    ' The offset of 50 picks the 51st to 60th staff member for screen rows 1 to
                    ' 10. Rows past the end of a shorter list are left as they were.
                    t氏名(i).Text = dt1(i + 50)("氏名").ToString
                Next i
                ' This loop is bounded by the count of the basic data table on its own. If that
                ' table has 50 rows or fewer, the bound is negative and no dependent count is
                ' written.
                For i = 0 To Math.Min(dt2.Rows.Count, 60) - 51
                    ' The dependent count written here is read back below as the key for choosing
                    ' a column pair in the rate grid.
                    t扶養家族数(i).Text = dt2(i + 50)("扶養家族数").ToString
                Next i
                ' Bounded by the number of bonus records for the period, so flags are set only for
                ' rows that have a record.
                For j1 = 0 To Math.Min(dt3.Rows.Count, 60) - 51
                    ' Each of the three flags is copied from a yes/no column of the bonus record.
                    ' Only the employment insurance box is read again later, to decide whether
                    ' that premium is charged.
                    If dt3(j1 + 50)("健康保険厚生年金の加入") = True Then
                        chk健康保険厚生年金加入(j1).Checked = True
                    Else
                        chk健康保険厚生年金加入(j1).Checked = False
                    End If
                    If dt3(j1 + 50)("介護保険40歳以上65歳未満に該当") = True Then
                        chk介護保険該当(j1).Checked = True
                    Else
                        chk介護保険該当(j1).Checked = False
                    End If
                    If dt3(j1 + 50)("雇用保険の加入") = True Then
                        chk雇用保険加入(j1).Checked = True
                    Else
                        chk雇用保険加入(j1).Checked = False
                    End If
                Next j1
                ' The calculation loop uses the same bound as the flag loop, so a row is computed
                ' only if its bonus record exists at index j2 + 50.
                For j2 = 0 To Math.Min(dt3.Rows.Count, 60) - 51
                    ' The previous-month taxable amount is refreshed only when 実施月 reads "7月度" or
                    ' "12月度". For any other text, the box keeps whatever it already held, and the
                    ' rate lookup below uses that.
                    If 実施月.Text = "7月度" Then
                        Dim da4 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' The key is built from the era digits of the chosen 実施年月 and a fixed
                        ' ".07". It selects the salary records of that year's seventh month, in
                        ' WoID order.
                        da4.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")

                        Dim dt4 As New DataTable
                        ' The query runs again on each pass of the loop, and each pass reads only
                        ' one row of the result.
                        da4.Fill(dt4)
                        ' The taxable amount is gross pay minus total social insurance, taken from
                        ' salary row j2 + 50. For example, 250000 - 36000 = 214000. This value is
                        ' then compared against the rate brackets.
                        t前月の課税対象額(j2).Text = Val(dt4(j2 + 50)("総支給額").ToString) - Val(dt4(j2 + 50)("社会保険料控除額の合計").ToString)
                    End If
                    If 実施月.Text = "12月度" Then
                        Dim da4 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' Same as the July case, but with a fixed ".12", so the December salary
                        ' records are read.
                        da4.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")


                        Dim dt4 As New DataTable
                        da4.Fill(dt4)
                        ' Uses the same offset of 50 into the salary rows as the bonus rows, so
                        ' both tables must list the same people in the same WoID order.
                        t前月の課税対象額(j2).Text = Val(dt4(j2 + 50)("総支給額").ToString) - Val(dt4(j2 + 50)("社会保険料控除額の合計").ToString)
                        '十二月度の賞与の支給の場合12月の給与合計額から社会保険料を差し引いた額を前月の課税対象額とする。
                    End If

                    ' The text is compared with a number, so "0" matches. For 0 dependents, the
                    ' lower bound is in column 1 and the upper bound in column 2. For n dependents
                    ' up to 7, the columns are 2n + 1 and 2n + 2. Counts above 7 match no branch,
                    ' and the rate box keeps its old text.
                    If t扶養家族数(j2).Text = 0 Then
                        ' The grid on 賞与計算関連 must already hold at least 20 rows. Its bounds are in
                        ' thousands of yen, which is why each is multiplied by 1000. The rate for
                        ' each row is written in the code here, not read from the grid.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0 gives only an upper bound: anything below it gets rate 0. Int
                            ' drops any fraction before each comparison.
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            ' Rows 1 to 18 are half-open brackets [lower, upper). For example,
                            ' with bounds 200 and 250, an amount of 214000 meets 200000 <= 214000
                            ' < 250000 and gets that row's rate. If an amount falls between
                            ' brackets, no line fires and the previous rate text stays.
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            ' The top bracket has no upper bound. Any amount at or above its lower
                            ' bound gets the highest rate.
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(1).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84

                        End With
                    End If
                    ' For one dependent, the bounds are in columns 3 and 4. The bracket logic and
                    ' rates are the same as for 0 dependents.
                    If t扶養家族数(j2).Text = 1 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(3).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(4).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(3).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84

                        End With
                    End If
                    ' For two dependents, the bounds are in columns 5 and 6.
                    If t扶養家族数(j2).Text = 2 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(5).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(6).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(5).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With
                    End If
                    ' For three dependents, the bounds are in columns 7 and 8.
                    If t扶養家族数(j2).Text = 3 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(7).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(8).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(7).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With
                    End If
                    ' For four dependents, the bounds are in columns 9 and 10.
                    If t扶養家族数(j2).Text = 4 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(9).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(10).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(9).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With
                    End If
                    ' For five dependents, the bounds are in columns 11 and 12.
                    If t扶養家族数(j2).Text = 5 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(11).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(12).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(11).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With
                    End If
                    ' For six dependents, the bounds are in columns 13 and 14.
                    If t扶養家族数(j2).Text = 6 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(13).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(14).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(13).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With
                    End If
                    ' For seven dependents, the bounds are in columns 15 and 16. This is the last
                    ' branch, so higher counts get no new rate.
                    If t扶養家族数(j2).Text = 7 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(1).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(1).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 2.042
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(2).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(2).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 4.084
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(3).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(3).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 6.126
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(4).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(4).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 8.168
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(5).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(5).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 10.21
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(6).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(6).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 12.252
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(7).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(7).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 14.294
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(8).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(8).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 16.336
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(9).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(9).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 18.378
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(10).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(10).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 20.42
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(11).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(11).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 22.462
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(12).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(12).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 24.504
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(13).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(13).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 26.546
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(14).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(14).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 28.588
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(15).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(15).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 30.63
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(16).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(16).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 32.672
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(17).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(17).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 35.735
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(18).Cells(15).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(18).Cells(16).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 38.798
                            If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(15).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 40.84
                        End With

                    End If
                    ' The bonus and allowances total is just the bonus amount copied over. No
                    ' other allowance is added here.
                    t賞与及び諸手当の合計(j2).Text = t賞与額(j2).Text

                    ' Val reads an empty box as 0. For example, a bonus of 300000 plus a
                    ' non-taxable 5000 gives a gross of 305000.
                    t総支給額(j2).Text = Val(t賞与及び諸手当の合計(j2).Text) + Val(tその他の非課税分(j2).Text)


                    ' The pension rate comes from the first row of this settings table and is read
                    ' again for each person. If the table is empty, indexing row 0 throws.
                    Dim da5 As New OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", cn)
                    Dim dt5 As New DataTable
                    da5.Fill(dt5)
                    ' The rate is a percent, and it is halved to give the employee's half. Int
                    ' truncates only the final product. For example, 300000 at a rate of 18.3
                    ' gives 300000 × 18.3 / 100 / 2 = 27450.
                    t厚生年金保険料(j2).Text = Int(Val(t賞与額(j2).Text) / 1000 * 1000 * Val(dt5(0)("厚生年金保険料率").ToString) / 100 / 2)
                    ' If the person is covered by employment insurance, the premium is 6/1000 of
                    ' gross pay with no rounding. For example, 305000 gives 1830. An uncovered
                    ' person pays 0.
                    If chk雇用保険加入(j2).Checked = True Then
                        t雇用保険料(j2).Text = Val(t総支給額(j2).Text) * 6 / 1000
                    Else
                        t雇用保険料(j2).Text = 0
                    End If
                    ' The adjustment is always shown as 0 here and is not part of the total below.
                    t社会保険料調整額(j2).Text = 0
                    ' The health and nursing boxes are not written in this handler, so whatever
                    ' they already hold is added; empty counts as 0. For example, 0 + 0 + 27450 +
                    ' 1830 = 29280.
                    t社会保険料控除額の合計(j2).Text = Val(t健康保険料(j2).Text) + Val(t介護保険料(j2).Text) + Val(t厚生年金保険料(j2).Text) + Val(t雇用保険料(j2).Text)
                    ' Tax is based on the bonus total, not on gross pay, so the non-taxable part
                    ' stays out. For example, 300000 - 29280 = 270720.
                    t課税対象額(j2).Text = Val(t賞与及び諸手当の合計(j2).Text) - Val(t社会保険料控除額の合計(j2).Text)

                    ' A TextBox's Text is a String, so the IsDBNull test always passes and
                    ' withholding is always computed as taxable amount × rate / 100, with no
                    ' rounding. For example, 270720 × 4.084 / 100 = 11056.2048.
                    If Not IsDBNull(t課税対象額に対する所得税率(j2).Text) Then t源泉所得税(j2).Text = Val(t課税対象額(j2).Text) * Val(t課税対象額に対する所得税率(j2).Text) / 100
                    ' Resident tax is always 0 for a bonus row.
                    t住民税(j2).Text = 0

                    ' With resident tax at 0, the tax total equals the withholding tax.
                    t税金等控除額の合計(j2).Text = Val(t源泉所得税(j2).Text) + Val(t住民税(j2).Text)
                    ' Total deductions are social insurance plus taxes. For example, 29280 +
                    ' 11056.2048 = 40336.2048.
                    t総控除額(j2).Text = Val(t社会保険料控除額の合計(j2).Text) + Val(t税金等控除額の合計(j2).Text)
                    ' Tax refund and year-end shortfall are always 0 on bonus rows, so they do not
                    ' change net pay.
                    t税還付(j2).Text = 0
                    t年末調整不足額(j2).Text = 0
                    ' Net pay is gross minus total deductions. For example, 305000 - 40336.2048 =
                    ' 264663.7952, shown unrounded.
                    t差引支給額(j2).Text = Val(t総支給額(j2).Text) - Val(t総控除額(j2).Text)
                Next j2
            End If
        Else
            ' Shown whenever the staff count is 50 or fewer.
            MsgBox("51～60の範囲に該当する人はいません。", vbOKOnly, "該当者")
        End If
    End Sub
End Class
