Partial Public Class 賞与一覧表
    Inherits Form

    ''' <summary>
    ''' Handles the option for people 21 to 30. It loads their records, fills the screen rows and
    ''' works out each bonus deduction and the net pay. All of this runs again on every click,
    ''' including several database queries per person inside the loop.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        ' Declared here and assigned once the period key is built. Every adapter in this handler
        ' takes this one instance, including the ones created inside the per-person loop, so the
        ' database path in its connection string is the only place the file location is set for a
        ' click.
        Dim cn As System.Data.OleDb.OleDbConnection
        ' Holds the key that filters the 賞与 query: "H", then year digits, then ".07" or ".12".
        ' Each of the three checks below may overwrite it, so the final value depends on which
        ' check ran last. Text ending "09" matches only the first check and keeps the current-year
        ' July key. Text ending "03" takes the July branch for the year before, then the second
        ' check replaces it with the December key for that year.
        Dim 支給年月 As String
        ' The month is the last two characters of the selected text, read with Val. Months 8 to 10
        ' pick July of the current year count after "H" (calendar year minus 1988). Any other
        ' month picks July of the year before (calendar year minus 1989). The two checks below run
        ' after this one and can replace its choice.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            支給年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            支給年月 = "H" & Year(Now) - 1989 & ".07"
        End If
        ' Runs after the July choice and replaces it for months 1 to 5, and for text whose last
        ' two characters are not a number (Val gives 0). These pick December of the previous
        ' calendar year, written with the same "H" prefix.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            支給年月 = "H" & Year(Now) - 1989 & ".12"
        End If

        ' Runs last, so for months 6, 7, 11 and 12 it wins over both earlier choices. A month
        ' above 12 matches no check here and keeps the July value from the first check.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid reads the two characters after "H", and adding 1988 turns them back into a
            ' calendar year. When that equals the current year, the bonus period that 保存 writes
            ' is used (".07" up to October, ".12" in November and December); otherwise the
            ' selected text is kept unchanged. Non-numeric characters in that
            ' position make the addition throw.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                支給年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                支給年月 = 登録.cbo実施年月.Text
            End If
        End If

        ' The adapters below share this connection and never open it themselves. Fill opens a
        ' closed connection for the query and closes it again afterwards.
        cn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Ordered by 整理番号 because rows of this table are matched to the screen rows and to the
        ' other tables only by position.
        Dim da1 As System.Data.OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        ' A new table is built on every click, so no rows carry over from an earlier click. The
        ' slice of people 21 to 30 is always taken from what サービス実施者 holds at this moment.
        Dim dt1 As System.Data.DataTable = New System.Data.DataTable()
        ' After this call the row count drives everything that follows. With 25 rows, for example,
        ' the count passes the test against 20, the name loop runs i from 0 to Min(25, 30) − 21 =
        ' 4, and screen rows 1 to 5 get the names from zero-based rows 20 to 24.
        da1.Fill(dt1)

        ' Its rows are read at the same positions as dt1, so they come in WoID order, and each
        ' dependant count is shown for its own person.
        Dim da2 As System.Data.OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", cn)
        ' From this table only the 扶養家族数 column is read. That text later decides which pair of
        ' rate-table columns is consulted for the person shown on the same screen row.
        Dim dt2 As System.Data.DataTable = New System.Data.DataTable()
        ' If this table holds 20 rows or fewer, the dependant loop computes Min(20, 30) − 21 = −1
        ' and runs zero times, even when dt1 passed its check. The dependant boxes then keep the
        ' text they had before, and that old text chooses the rate block.
        da2.Fill(dt2)

        ' OLE DB binds ? placeholders by position, not by name, so the parameter name is only a
        ' label and the Add order must follow the placeholders. Only bonus rows whose 支給年月 equals
        ' the value built above are read. The inner join drops bonus rows with no matching person.
        Dim da3 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn)
        ' The value is passed as a String, so the match is exact text equality, and a key built as
        ' "H30.07" would not match a stored "H30.7". This adapter has a single placeholder, so the
        ' one Add call lines up with it.
        da3.SelectCommand.Parameters.AddWithValue("@支給年月", 支給年月)
        ' Like dt1 and dt2, this table is new on each click. Its own row count, not dt1's, bounds
        ' both the flag loop and the calculation loop over bonus rows.
        Dim dt3 As System.Data.DataTable = New System.Data.DataTable
        ' Rows come back in WoID order and only for the chosen period. A period with no bonus rows
        ' gives a count of 0, both loops over dt3 get an upper bound of −21 and run zero times,
        ' and no pay figure on screen is recalculated.
        da3.Fill(dt3)

        ' Each array lists one column's controls from row 1 upward, so the same index is used
        ' across all columns to address one person's row.
        Dim 氏名Array() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' Receives the health insurance and pension flag from the bonus row. The pension amount
        ' further down is computed from the bonus text and the pension rate alone, whatever this
        ' box shows.
        Dim 厚生年金加入Array() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        ' Receives the care insurance flag for the age band named in the column. The care amount
        ' added into the social insurance total is read from the 介護保険料 boxes, not worked out from
        ' this flag.
        Dim 介護保険Array() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}
        ' This is the only flag whose state feeds a figure in this handler. A tick makes the
        ' employment insurance charge 6/1000 of gross pay, and no tick makes it 0.
        Dim 雇用保険Array() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        ' Filled from dt2 at index i and read back as text by the rate blocks at the same index. A
        ' person's dependant count is therefore tied to a screen row position, not looked up by
        ' WoID.
        Dim 扶養家族数Array() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        ' Written only for 7月度 and 12月度, as gross pay less social insurance from the salary table.
        ' Every rate test reads it back through Int, so text "255000.6" is compared as 255,000.
        Dim 前月の課税対象額Array() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        ' Holds the rate as text: 0 or one of the literal percentages set by the blocks below. The
        ' tax step reads it with Val and divides by 100.
        Dim 課税対象額に対する所得税率Array() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        ' Read but never written by this handler. Val stops at the first character it cannot read,
        ' so a bonus typed as "300,000" counts as 300 in the total, the pension and every later
        ' sum. Amounts need plain digits.
        Dim 賞与額Array() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        ' Takes a straight copy of the bonus text. Gross pay is then built from this copy, so the
        ' two always agree after a click.
        Dim 賞与及び諸手当の合計Array() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        ' Added into gross pay, which is also the base for employment insurance and for the
        ' current taxable amount. It is not part of the bonus text used for the pension amount.
        Dim その他の非課税分Array() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        ' Gross pay is stored as the text of a number and read back with Val by every later step.
        ' Its value must be set before the employment insurance, taxable amount and net pay steps.
        Dim 総支給額Array() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        ' One of the four summed deductions. A value typed here changes net pay only after the
        ' next click, because this handler recomputes all rows at once when the button is clicked.
        Dim 健康保険料Array() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        ' The second summed deduction. If this box holds 0 while the care flag is ticked, no care
        ' amount is deducted, because the flag plays no part in the sum.
        Dim 介護保険料Array() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        ' Receives the pension amount truncated to whole yen, which is then read back with Val
        ' into the social insurance total. The truncation therefore carries through to the taxable
        ' amount and net pay.
        Dim 厚生年金保険料Array() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        ' Holds the unrounded 6/1000 result, which can carry a fraction: gross 305,250 gives
        ' 1,831.5. Val reads the fraction back, so it passes into the social insurance total and
        ' net pay.
        Dim 雇用保険料Array() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        ' Set to 0 on every run and left out of the social insurance total, so it never moves any
        ' other figure.
        Dim 社会保険料調整額Array() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        ' The sum of health, care, pension and employment insurance. For example, 15,000 + 2,500 +
        ' 27,450 + 1,830 = 46,780.
        Dim 社会保険料控除額の合計Array() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        ' Gross pay less the social insurance total. With the figures above, 305,000 − 46,780 =
        ' 258,220. This is the current bonus's taxable amount, separate from the previous-month
        ' amount that chose the rate band.
        Dim 課税対象額Array() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        ' Tax is this bonus's taxable amount times the rate. The band is picked from the previous
        ' month's figure, but the rate is applied to the current figure.
        Dim 源泉所得税Array() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        ' Always written as 0, so the tax total equals the withholding tax alone.
        Dim 住民税Array() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        ' Withholding tax plus resident tax. Since resident tax is 0, this repeats the tax figure,
        ' fractions included.
        Dim 税金等控除額の合計Array() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        ' Social insurance plus the tax total. Net pay subtracts only this figure.
        Dim 総控除額Array() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        ' Written as 0 and added to neither total deductions nor net pay.
        Dim 税還付Array() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        ' Like the refund, set to 0 on every run. Neither value is added back into net pay.
        Dim 年末調整不足額Array() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        ' Net pay is the last value written for a row. Every figure it depends on is computed
        ' earlier in the same pass, so the order of steps from gross pay down to net pay must be
        ' kept.
        Dim 差引支給額Array() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}
        ' i is the zero-based screen row, and in every loop the matching table row is i + 20. The
        ' largest i is 9, reached when a table has 30 or more rows, which fits the ten controls in
        ' each array.
        Dim i, j As Integer

        ' Runs only when more than 20 people are registered; zero-based row 20 is the 21st person
        ' and goes to screen row 1. Twenty people or fewer fall through to the message at the end.
        If dt1.Rows.Count > 20 Then

            ' All the work sits inside this test. If the handler runs while the button is not
            ' checked, no field changes and no message appears, because the message belongs to the
            ' outer test.
            If Me.RadioButton3.Checked Then
                ' Each loop below stops at its own table's row count, so the three tables can fill
                ' a different number of rows.
                For i = 0 To Math.Min(dt1.Rows.Count, 30) - 21
                    氏名Array(i).Text = dt1(i + 20)("氏名").ToString
                Next

                ' This loop uses dt2's own count. If basic data has 25 rows and サービス実施者 has 22,
                ' dependant counts fill screen rows 1 to 5 while names fill only rows 1 and 2.
                For i = 0 To Math.Min(dt2.Rows.Count, 30) - 21
                    扶養家族数Array(i).Text = dt2(i + 20)("扶養家族数").ToString
                Next

                ' Each flag from the bonus row is copied to its check box. Both branches set the
                ' box, so a tick left from an earlier click is cleared when the flag is off.
                For i = 0 To Math.Min(dt3.Rows.Count, 30) - 21
                    ' All three flag tests read the same row, dt3(i + 20), so each screen row gets
                    ' its three flags from one bonus record. A stored true ticks the box and a
                    ' stored false unticks it.
                    If dt3(i + 20)("健康保険厚生年金の加入") = True Then
                        厚生年金加入Array(i).Checked = True
                    Else
                        厚生年金加入Array(i).Checked = False
                    End If

                    ' Same pattern as the pension flag. It reads the column for the care insurance
                    ' age band from the same bonus row.
                    If dt3(i + 20)("介護保険40歳以上65歳未満に該当") = True Then
                        介護保険Array(i).Checked = True
                    Else
                        介護保険Array(i).Checked = False
                    End If

                    ' The calculation loop checks this box later at the same index. Because it is
                    ' overwritten here from dt3, a person's employment insurance charge follows
                    ' the bonus record, not a tick changed on screen before the click.
                    If dt3(i + 20)("雇用保険の加入") = True Then
                        雇用保険Array(i).Checked = True
                    Else
                        雇用保険Array(i).Checked = False
                    End If
                Next

                ' A second pass over the same bonus rows. The employment insurance box set in the
                ' loop above is read further down, so that loop has to finish first.
                For i = 0 To Math.Min(dt3.Rows.Count, 30) - 21
                    ' Only July and December fill the previous-month taxable amount from the
                    ' salary table. In any other month the box keeps whatever it already holds,
                    ' and that text drives the rate lookup below.
                    If Me.実施月.Text = "7月度" Then
                        ' Salary rows are ordered by WoID and read at the same position as the
                        ' person.
                        Dim da50 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' The key is "H", the year digits from the selected text and a fixed
                        ' ".07", so the year comes from the selection, not from the clock.
                        da50.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        ' A new adapter and table are made for every person on each pass, so the
                        ' whole salary period is queried once per screen row. Only the row at i +
                        ' 20 is taken from each result.
                        Dim dt50 As System.Data.DataTable = New System.Data.DataTable()
                        ' The amount is gross pay less the social insurance total from that salary
                        ' row. For example, 300,000 − 45,000 gives 255,000. Val reads a blank
                        ' field as 0.
                        da50.Fill(dt50)
                        前月の課税対象額Array(i).Text = Val(dt50(i + 20)("総支給額").ToString) - Val(dt50(i + 20)("社会保険料控除額の合計").ToString)
                    End If

                    ' Same as the July case, with ".12" as the month part of the key.
                    If Me.実施月.Text = "12月度" Then
                        ' Declared inside this If block, so it does not clash with the July
                        ' block's da50 of the same name. The query text is the same, and only the
                        ' key differs.
                        Dim da50 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' Only characters 2 and 3 of the selection are kept. Selected text
                        ' "H29.06" therefore gives the key "H29.12", just as "H29.12" does.
                        da50.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        ' A fresh table per person, exactly as in the July case.
                        Dim dt50 As System.Data.DataTable = New System.Data.DataTable()
                        ' After the fill, the amount is read at row i + 20. The salary rows for
                        ' the period must reach past that index for the screen row being filled.
                        da50.Fill(dt50)
                        前月の課税対象額Array(i).Text = Val(dt50(i + 20)("総支給額").ToString) - Val(dt50(i + 20)("社会保険料控除額の合計").ToString)
                    End If


                    ' The count is text compared with a number, so VB converts it first, and blank
                    ' or non-numeric text throws here. Counts 0 to 7 each have their own block.
                    ' Any other count matches none, and the rate box keeps its earlier text.
                    If 扶養家族数Array(i).Text = 0 Then
                        ' Layout used by every block: row k is one rate band. For n dependants,
                        ' column 2n+1 holds the band's lower bound and column 2n+2 its upper
                        ' bound, both in thousands, so a cell of 68 means 68,000. The lower bound
                        ' is inclusive and the upper bound exclusive. Column 0 is never read.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0 is tested against its upper bound only, so any amount below it
                            ' gets rate 0.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            ' These are separate Ifs, not ElseIf, so every band is tested. Where
                            ' two bands overlap, the later row wins. An amount that falls in a gap
                            ' between bands keeps the rate text from before. Int drops any
                            ' fraction of the amount before the comparison. Rates are percentages
                            ' and are divided by 100 when the tax is worked out.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            ' Suppose cells 1 and 2 of row 2 hold 100 and 150. An amount of
                            ' 120,500 meets 120,500 ≥ 100,000 and 120,500 < 150,000, so this test
                            ' sets 4.084. An amount of exactly 150,000 fails here and is left to
                            ' row 3.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            ' Each band's test reads only its own row. Nothing ties row 3's lower
                            ' bound to row 2's upper bound, so the band boundaries come entirely
                            ' from the grid's contents.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            ' VB's And evaluates both sides, so Int of the amount text runs twice
                            ' per band, about forty times per block. A blank or non-numeric amount
                            ' throws on the first test of the block.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            ' A negative amount, possible when the salary row's deductions exceed
                            ' its gross pay, falls below row 0's upper bound whenever that bound
                            ' is positive, so it takes rate 0.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            ' Int rounds toward negative infinity, so −0.5 becomes −1 before the
                            ' comparison. For positive amounts it simply drops the fraction.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            ' The bounds are scaled by 1000 in each test, not truncated. A cell
                            ' holding 167.5 gives a bound of 167,500.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            ' The rate each test sets is a literal tied to the row index, and the
                            ' grid supplies only the bounds. A grid with fewer than 20 rows makes
                            ' the Rows(19) read at the end of the block throw.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            ' From this row up, the rates step by different amounts than in the
                            ' lower rows: 32.672, 35.735, 38.798, 40.84. The result still depends
                            ' only on which row's test passed.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(1).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            ' Row 19 is tested against its lower bound only, so anything at or
                            ' above it gets the top rate.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(1).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' One dependant reads columns 3 and 4.
                    If 扶養家族数Array(i).Text = 1 Then
                        ' The With target is the same grid for all eight dependant counts. Only
                        ' the column pair changes from block to block.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' For one dependant, row 0's upper bound is in column 4. If that cell
                            ' held 94, any amount under 94,000 would get rate 0.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            ' The rate literals are the same as in the zero-dependant block. A
                            ' higher count moves the band bounds, not the rates.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            ' For one dependant and an amount of 180,000, the zero-dependant block
                            ' is skipped because its count test fails, so only this block's twenty
                            ' tests decide the rate.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(3).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(3).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Two dependants read columns 5 and 6.
                    If 扶養家族数Array(i).Text = 2 Then
                        ' The count is compared with 2 after the blocks for 0 and 1. Only one
                        ' count test can be true for a given text value, so a rate set by one
                        ' block is never overwritten by another block.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0's upper bound for two dependants is read from column 6. A
                            ' person with two dependants and an amount below it gets rate 0.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(5).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(5).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Three dependants read columns 7 and 8.
                    If 扶養家族数Array(i).Text = 3 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Each block repeats the same twenty tests against its own columns. A
                            ' change to the band logic has to be made in all eight blocks to keep
                            ' them consistent.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(7).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(7).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Four dependants read columns 9 and 10.
                    If 扶養家族数Array(i).Text = 4 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' For a person with four dependants and an amount of 180,000, the
                            ' blocks for 0 to 3 and 5 to 7 are all skipped by their count tests.
                            ' Only the tests in this block run.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(9).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(9).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Five dependants read columns 11 and 12.
                    If 扶養家族数Array(i).Text = 5 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Counts 5 to 7 read columns 12, 14 and 16 for row 0. A grid narrower
                            ' than the column a block reads makes that person's block throw, while
                            ' people with smaller counts are unaffected.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(11).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(11).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Six dependants read columns 13 and 14.
                    If 扶養家族数Array(i).Text = 6 Then
                        ' A six-dependant person needs column 14 to exist. Without it, the
                        ' Cells(14) read throws before any rate is set for that row.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(13).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(13).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Seven dependants read columns 15 and 16. No block handles more than seven.
                    If 扶養家族数Array(i).Text = 7 Then
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The highest column pair read anywhere is 15 and 16, so the grid
                            ' needs at least 17 columns before a seven-dependant person can be
                            ' processed.
                            If Int(前月の課税対象額Array(i).Text) < .Rows(0).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 0
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(1).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(1).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 2.042
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(2).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(2).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 4.084
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(3).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(3).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 6.126
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(4).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(4).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 8.168
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(5).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(5).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 10.21
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(6).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(6).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 12.252
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(7).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(7).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 14.294
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(8).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(8).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 16.336
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(9).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(9).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 18.378
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(10).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(10).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 20.42
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(11).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(11).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 22.462
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(12).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(12).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 24.504
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(13).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(13).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 26.546
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(14).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(14).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 28.588
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(15).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(15).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 30.63
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(16).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(16).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 32.672
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(17).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(17).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 35.735
                            End If

                            ' As in every block, an amount that passes this test is then also
                            ' checked against row 19's lower bound. If that bound is not above
                            ' this row's range, the top rate overrides the rate just set.
                            If Int(前月の課税対象額Array(i).Text) >= .Rows(18).Cells(15).Value * 1000 And Int(前月の課税対象額Array(i).Text) < .Rows(18).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 38.798
                            End If

                            If Int(前月の課税対象額Array(i).Text) >= .Rows(19).Cells(15).Value * 1000 Then
                                課税対象額に対する所得税率Array(i).Text = 40.84
                            End If

                        End With
                    End If

                    賞与及び諸手当の合計Array(i).Text = 賞与額Array(i).Text
                    総支給額Array(i).Text = Val(賞与及び諸手当の合計Array(i).Text) + Val(その他の非課税分Array(i).Text)

                    ' Gross pay, set just above, is the bonus text plus the other non-taxable
                    ' amount, e.g. 300,000 + 5,000 = 305,000. The pension rate is queried again
                    ' for each person, and only the first row is used. The pension figure below is
                    ' the bonus times that percentage, halved and truncated to whole yen. For
                    ' example, 300,000 at 18.3 gives 300,000 × 18.3 / 100 / 2 = 27,450.
                    Dim da6 As System.Data.OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", cn)
                    ' The table is rebuilt for each person, and the value read does not depend on
                    ' i. Each row uses the pension rate as stored at the moment its query runs.
                    Dim dt6 As System.Data.DataTable = New System.Data.DataTable()
                    ' In the formula that follows, / is floating-point division, so dividing the
                    ' bonus by 1000 and multiplying back leaves 300,500 as 300,500. The only
                    ' truncation is the final Int after halving, and a blank rate reads as 0,
                    ' which gives 0 pension.
                    da6.Fill(dt6)

                    厚生年金保険料Array(i).Text = Int(Val(賞与額Array(i).Text) / 1000 * 1000 * Val(dt6(0)("厚生年金保険料率").ToString) / 100 / 2)

                    ' Employment insurance is 6/1000 of gross pay with no rounding, so 305,000
                    ' gives 1,830 and 305,500 gives 1,833. An unticked box gives 0. The health and
                    ' care insurance boxes summed next are never written by this handler, so their
                    ' current text goes into the total, with a blank read as 0.
                    If 雇用保険Array(i).Checked = True Then
                        雇用保険料Array(i).Text = Val(総支給額Array(i).Text) * 6 / 1000
                    Else
                        雇用保険料Array(i).Text = 0
                    End If

                    社会保険料調整額Array(i).Text = 0

                    社会保険料控除額の合計Array(i).Text = Val(健康保険料Array(i).Text) + _
                                                      Val(介護保険料Array(i).Text) + _
                                                      Val(厚生年金保険料Array(i).Text) + _
                                                      Val(雇用保険料Array(i).Text)

                    課税対象額Array(i).Text = Val(総支給額Array(i).Text) - Val(社会保険料控除額の合計Array(i).Text)

                    ' Text is a String and can never be DBNull, so this branch always runs. A
                    ' blank rate reads as 0 and gives no tax. Tax is the taxable amount times the
                    ' rate percentage, with no rounding: 250,000 × 4.084 / 100 = 10,210. Resident
                    ' tax, refund and year-end shortfall are then fixed at 0. Total deductions are
                    ' the social insurance total plus tax, and net pay is gross less that total.
                    ' For example, gross 305,000 with social insurance 55,000 leaves 250,000
                    ' taxable. At 4.084 the tax is 10,210, total deductions are 65,210 and net pay
                    ' is 239,790.
                    If Not IsDBNull(課税対象額に対する所得税率Array(i).Text) = True Then
                        源泉所得税Array(i).Text = Val(課税対象額Array(i).Text) * Val(課税対象額に対する所得税率Array(i).Text) / 100
                    End If

                    住民税Array(i).Text = 0

                    税金等控除額の合計Array(i).Text = Val(源泉所得税Array(i).Text) + Val(住民税Array(i).Text)

                    総控除額Array(i).Text = Val(社会保険料控除額の合計Array(i).Text) + Val(税金等控除額の合計Array(i).Text)

                    税還付Array(i).Text = 0

                    年末調整不足額Array(i).Text = 0

                    差引支給額Array(i).Text = Val(総支給額Array(i).Text) - Val(総控除額Array(i).Text)
                Next

            End If

        Else
            ' Shown when twenty or fewer people are registered.
            MsgBox("21～30の範囲に該当する人はいません。", , "該当者")
        End If
    End Sub

End Class
