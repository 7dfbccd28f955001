Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the bonus sheet for staff in the 91st to 100th band. It loads names, dependants and
    ''' insurance flags. It then works out each person's tax rate from the previous month's pay,
    ''' followed by premiums, tax and net bonus.
    ''' </summary>
    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        ' The lookup key for last term's bonus rows is picked in three passes, and each later pass
        ' overrides the earlier ones. The month is the last two characters of 登録.cbo実施年月 read with
        ' Val, so "H30.07" gives 7. Year(Now) - 1988 turns the current calendar year into the
        ' H-prefixed year, so 2018 gives "H30". Year(Now) - 1989 gives the year before.
        Dim 旧実印字年月 As String
        ' Val reads digits until the first character that is not part of a number, so a combo
        ' ending in "07" gives 7, and an empty or non-numeric ending gives 0, which the
        ' months-1-to-5 pass below then treats like January. In this first pass, months 8, 9 and
        ' 10 take July of the current H-prefixed year, so in 2018 they get "H30.07". Every other
        ' month first gets July of the year before, "H29.07".
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            旧実印字年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            旧実印字年月 = "H" & Year(Now) - 1989 & ".07"
        End If
        ' For months 1 to 5 this replaces the value set above with the previous December, in the
        ' same "H" form, so 2018 gives "H29.12".
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            旧実印字年月 = "H" & Year(Now) - 1989 & ".12"
        End If
        ' Months 6, 7, 11 and 12 run last and override both earlier passes. Months 8, 9 and 10
        ' keep the ".07" key set above.
        Dim flag As Boolean = Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12
        ' When flag is False, the key from the first two passes stands. When it is True, the
        ' outcome depends on the year in the combo. In 2018 with the combo at "H29.12", 29 + 1988
        ' = 2017 does not match 2018, so the combo text "H29.12" itself becomes the key. With
        ' "H30.07" in 2018, 30 + 1988 = 2018 matches, and the key is built from today's month
        ' rather than the combo's month.
        If flag = True Then
            ' Mid(text, 2, 2) assumes a one-letter prefix followed by a two-digit year, as in
            ' "H30.07". CDbl throws if those two characters are not numeric. When the year in the
            ' combo is the current year, the key is this year's bonus period that 保存 writes:
            ' ".07" up to October, ".12" in November and December.
            If CDbl(Mid(登録.cbo実施年月.Text, 2, 2)) + 1988 = Year(Now) Then
                旧実印字年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                旧実印字年月 = 登録.cbo実施年月.Text
            End If
        End If
        ' The Jet 4.0 OLE DB provider opens the Access .mdb file at this path. Every query in this
        ' method goes through the single connection built from this string, including the salary
        ' and rate queries repeated inside the calculation loop.
        Dim 接続文字列 As String
        接続文字列 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"
        ' The connection is never opened here. Fill opens a closed connection itself and closes it
        ' again afterwards.
        Dim 接続 As New OleDb.OleDbConnection(接続文字列)
        ' The ORDER BY 整理番号 fixes row positions. The name loop takes rows from index 90 onward, so
        ' changing this ordering changes which staff land on this sheet.
        Dim 実行コマンド1 As String
        実行コマンド1 = "SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号"
        Dim アダプタ1 As New OleDb.OleDbDataAdapter(実行コマンド1, 接続)
        ' 表1 holds every staff record. Its row count alone decides whether the band branch runs or
        ' the no-one message is shown.
        Dim 表1 As New DataTable
        アダプタ1.Fill(表1)
        ' 基本データ is sorted by WoID and read purely by position. Its row 90 must belong to the same
        ' person as row 90 of 表1, or a dependant count will sit beside the wrong name.
        Dim 実行コマンド3 As String
        実行コマンド3 = "SELECT * FROM 基本データ ORDER BY WoID"
        Dim アダプタ3 As New OleDb.OleDbDataAdapter(実行コマンド3, 接続)
        ' Only the 扶養家族数 column of 表3 is used. That count later picks the column pair of the rate
        ' grid from which each person's tax rate is taken.
        Dim 表3 As New DataTable
        アダプタ3.Fill(表3)
        ' The inner join keeps only bonus rows whose WoID matches a staff 整理番号, and the WHERE
        ' clause keeps only rows for the key chosen above. A staff member with no bonus row under
        ' that key is absent from the result, so 表2 can hold fewer rows than 表1, and its positions
        ' need not line up with 表1's.
        Dim 実行コマンド2 As String
        実行コマンド2 = "SELECT 賞与.*, サービス実施者.氏名 " & _
                         "FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;"

        ' OleDb binds parameters by position, not by name. The "?" passed to AddWithValue is only
        ' a label, and the one value added here fills the one placeholder in the WHERE clause.
        Dim アダプタ2 As New OleDb.OleDbDataAdapter(実行コマンド2, 接続)
        アダプタ2.SelectCommand.Parameters.AddWithValue("?", 旧実印字年月)
        ' 表2 is ordered by 賞与.WoID. Both the flag loop and the calculation loop index it from row
        ' 90, as the name loop does with 表1.
        Dim 表2 As New DataTable
        アダプタ2.Fill(表2)
        ' Declared before the band check and set to 0 just before the flag loop, where it serves
        ' as the first screen index.
        Dim m今回該当範囲2 As Integer
        ' Each array maps one column of on-screen boxes. Index 0 is the first box in the column,
        ' and each array lists ten boxes.
        Dim arrtxt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' This array holds the chk健康保険厚生年金加入 boxes. The flag loop checks or unchecks them from the
        ' 健康保険厚生年金の加入 column of 表2.
        Dim arrchk介護保険該当() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        ' This array holds the chk介護保険該当 boxes, which are set from the 介護保険40歳以上65歳未満に該当 column.
        ' The calculation loop reads neither this array nor the previous one. It takes health and
        ' nursing-care premiums straight from their text boxes.
        Dim arrchk介護保険該当2() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}

        ' The flag loop writes these boxes, and the calculation loop then reads them to decide the
        ' employment premium. The flag loop must therefore finish before the calculation loop
        ' starts.
        Dim arrchk雇用保険に加入() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        ' Filled from 表3 and later compared with each whole number from 0 to 7. A box the
        ' dependant loop did not reach keeps its earlier text, and that text is what the
        ' comparison converts.
        Dim arrtxt扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}

        ' Written only in the 7月度 and 12月度 branches. Every bracket check reads it through Int, so
        ' under any other label it holds whatever the box showed before the click.
        Dim arrtxt前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        ' Each rate is stored as a percentage such as 4.084. The tax line later divides it by 100.
        Dim arrtxt課税対象額に対する所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        ' The method reads these boxes but never writes them, so the bonus amounts must already be
        ' on screen before the click.
        Dim arrtxt賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        ' Set to a copy of the bonus amount on each pass. It is then the base for both gross pay
        ' and the taxable amount.
        Dim arrtxt賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        ' Read only. It is added to gross pay but not to the taxable amount.
        Dim arrtxtその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        ' Gross pay, the starting figure from which net pay is computed at the end of each pass.
        Dim arrtxt総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}

        ' Health premiums are read from these boxes and never computed here.
        Dim arrtxt健康保険料() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        ' Nursing-care premiums are likewise read as they stand, and Val gives 0 for an empty box.
        Dim arrtxt介護保険料() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        ' Written on each pass by the pension formula, which uses the bonus amount alone, not
        ' gross pay.
        Dim arrtxt厚生年金保険料() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        ' Written on each pass: 6/1000 of gross pay when the employment box is checked, otherwise
        ' 0.
        Dim arrtxt雇用保険料() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        ' Reset to 0 on each pass. It is not part of the deduction sum.
        Dim arrtxt社会保険料調整額() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        ' The sum of the health, nursing-care, pension and employment premiums. Both the taxable
        ' amount and the total deductions read it.
        Dim arrtxt社会保険料控除額の合計() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        ' The bonus total minus the social-insurance deductions.
        Dim arrtxt課税対象額() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        ' The taxable amount times the rate, divided by 100.
        Dim arrtxt源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        ' Resident tax, set to 0 on each pass.
        Dim arrtxt住民税() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        ' Income tax plus resident tax.
        Dim arrtxt税金等控除額の合計() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        ' Social-insurance deductions plus tax deductions. This total is subtracted from gross pay
        ' to give net pay.
        Dim arrtxt総控除額() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}

        ' Reset to 0 on each pass, and no later line reads it.
        Dim arrtxt税還付() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        ' Reset to 0 and, like the refund box, left out of the net-pay formula.
        Dim arrtxt年末調整不足額() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        ' Net pay, the last value written for each person on each pass.
        Dim arrtxt差引支給額() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}
        ' This branch runs only when the staff table has more than 90 rows. Any other count falls
        ' through to the message at the end.
        If 表1.Rows.Count > 90 Then
            ' The calculations run only while RadioButton10 is checked. Otherwise the method ends
            ' without touching any box and without a message, because the message belongs to the
            ' outer If.
            If RadioButton10.Checked Then
                ' Start index for the name loop. Screen index 0 pairs with table row 90.
                Dim m今回該当範囲 As Integer = 0
                ' With 95 staff, Math.Min(95, 100) − 91 = 4, so boxes 0 to 4 are filled from rows
                ' 90 to 94. With 150 staff, 100 − 91 = 9, so all ten boxes are filled from rows 90
                ' to 99. Boxes past the last index keep whatever they showed before.
                Dim lastrow3 As Integer = Math.Min(表1.Rows.Count, 100) - 91
                ' Row 90 is the 91st staff record in 整理番号 order and goes to screen row 1. The loop
                ' ends at the last row, at most index 99.
                For i As Integer = m今回該当範囲 To lastrow3
                    ' 表1(i + 90) uses the DataTable row indexer. ToString turns a DBNull name into
                    ' an empty string.
                    arrtxt氏名(i).Text = 表1(i + 90)("氏名").ToString
                Next
                ' Start index for the dependant loop, kept separate from the name loop's index.
                Dim m扶養家族該当範囲 As Integer = 0
                ' The bound comes from 表3's own row count, not 表1's, so the two loops can fill
                ' different numbers of boxes. With 90 rows in 表3 the bound is −1, and the loop
                ' body never runs.
                Dim lastrow4 As Integer = Math.Min(表3.Rows.Count, 100) - 91
                ' Dependant counts are read from 基本データ starting at row 90, as the names are.
                For I As Integer = m扶養家族該当範囲 To lastrow4
                    ' The count is stored as text. The calculation loop later compares this text
                    ' with the numbers 0 to 7.
                    arrtxt扶養家族数(I).Text = 表3(I + 90)("扶養家族数").ToString
                Next

                ' Both the flag loop and the calculation loop start at the same index as the name
                ' loop. All three loops must stay aligned with it.
                m今回該当範囲2 = 0
                ' The bound comes from 表2's row count. With 93 bonus rows it is 2, so only boxes 0
                ' to 2 get flags. With 90 or fewer rows it is negative, and no box changes.
                Dim lastrow2 As Integer = Math.Min(表2.Rows.Count, 100) - 91
                ' Screen row j shows the name from 表1 row j + 90 but the flags from 表2 row j + 90.
                ' These describe the same person only while the bonus query returns one row per
                ' staff member in 整理番号 order.
                For j As Integer = m今回該当範囲2 To lastrow2
                    ' The flag columns are compared to True through late binding. A flag that is
                    ' False unchecks the box, so the box never keeps an earlier state.
                    If 表2(j + 90)("健康保険厚生年金の加入") = True Then
                        arrchk介護保険該当(j).Checked = True
                    Else
                        arrchk介護保険該当(j).Checked = False
                    End If
                    ' The nursing-care flag is copied to the box in the same screen row,
                    ' independently of the enrolment flag above.
                    If 表2(j + 90)("介護保険40歳以上65歳未満に該当") = True Then
                        arrchk介護保険該当2(j).Checked = True
                    Else
                        arrchk介護保険該当2(j).Checked = False
                    End If
                    ' Of the three flags, only this one feeds the calculation loop, through the
                    ' employment premium.
                    If 表2(j + 90)("雇用保険の加入") = True Then
                        arrchk雇用保険に加入(j).Checked = True
                    Else
                        arrchk雇用保険に加入(j).Checked = False
                    End If
                Next
                ' Start index for the calculation loop, equal to the start of every other loop in
                ' this branch.
                Dim m今回該当範囲3 As Integer = 0
                ' Same bound as the flag loop, so each screen row that gets flags also gets a full
                ' calculation, and no other row does.
                Dim lastrow6 As Integer = Math.Min(表2.Rows.Count, 100) - 91
                ' This loop runs over the bonus rows in 表2, not the staff rows in 表1. The two
                ' counts can differ because of the join.
                For i As Integer = m今回該当範囲3 To lastrow6

                    ' The comparison is against the exact label text. For any label other than
                    ' "7月度" or "12月度", the previous-month box keeps its current contents, and the
                    ' rate lookup below uses that value.
                    If 実施月.Text = "7月度" Then

                        ' This query runs again on every loop pass. It returns the July salary
                        ' rows for the year taken from characters 2 and 3 of the combo text.
                        Dim 実行コマンド11 As String
                        実行コマンド11 = "SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;"
                        ' Fill opens and closes the shared connection for this query, as it did
                        ' for the earlier ones. The resulting table is read at the single row i +
                        ' 90.
                        Dim アダプタ11 As New OleDb.OleDbDataAdapter(実行コマンド11, 接続)
                        アダプタ11.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        Dim 表11 As New DataTable
                        アダプタ11.Fill(表11)
                        ' Previous month's taxable amount = 総支給額 − 社会保険料控除額の合計. For example,
                        ' 300000 − 45000 = 255000. Val turns an empty or non-numeric field into 0.
                        ' Row i + 90 of 表11 is paired with that bonus row purely by position,
                        ' so both sets must list the same staff in the same order.
                        arrtxt前月の課税対象額(i).Text = Val(表11(i + 90)("総支給額").ToString) - Val(表11(i + 90)("社会保険料控除額の合計").ToString)
                    End If
                    ' The December branch mirrors the July one with ".12" in place of ".07". With
                    ' the combo at "H30.12", Mid gives "30" and the key is "H30.12".
                    If 実施月.Text = "12月度" Then
                        Dim 実行コマンド12 As String
                        実行コマンド12 = "SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;"
                        ' Same positional "?" binding as the bonus query.
                        Dim アダプタ12 As New OleDb.OleDbDataAdapter(実行コマンド12, 接続)
                        アダプタ12.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        ' 表12 is read only at row i + 90, by position in WoID order, as in the
                        ' July branch.
                        Dim 表12 As New DataTable
                        アダプタ12.Fill(表12)
                        ' For example, 総支給額 320000 and 社会保険料控除額の合計 48500 put 271500 in the
                        ' previous-month box.
                        arrtxt前月の課税対象額(i).Text = Val(表12(i + 90)("総支給額").ToString) - Val(表12(i + 90)("社会保険料控除額の合計").ToString)
                    End If
                    ' Each dependant count from 0 to 7 reads its own pair of grid columns: for n
                    ' dependants, the lower bound is in cell 2n+1 and the upper bound in cell
                    ' 2n+2. With 1 dependant these are cells 3 and 4. Comparing the text box to an
                    ' Integer converts its text to a number, so the box must hold a numeric
                    ' string. For any count above 7, the rate box keeps whatever it held before.
                    If arrtxt扶養家族数(i).Text = 0 Then
                        ' The rate grid is on 賞与計算関連 and is read cell by cell. It must hold at
                        ' least 20 rows, indexes 0 to 19, and for 0 dependants it needs cells 1
                        ' and 2 in each row.
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        ' Grid values are in thousands of yen and are multiplied by 1000 before
                        ' comparing. Int drops the fraction of the previous month's amount, so
                        ' 255000.9 is compared as 255000. Row 0 has only an upper bound: anything
                        ' below it gets a rate of 0.
                        If (Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(2).Value * 1000)) Then
                            ' For example, if row 0's cell 2 held 68, any previous-month amount
                            ' below 68000 would get a rate of 0, including the 0 produced from an
                            ' empty salary row.
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        ' Each band is a half-open range, lower bound inclusive and upper bound
                        ' exclusive. If row 1 held 68 and 79, the band would cover 68000 up to
                        ' 78999. The checks are separate Ifs, not ElseIf. Where ranges overlap,
                        ' the last match wins. Where an amount falls in no range, the rate box is
                        ' left unchanged.
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(2).Value * 1000)) Then
                            ' Rates are percentages. From row 1 to row 15 they step by 2.042: row
                            ' 5 is 5 × 2.042 = 10.21 and row 15 is 30.63. Rows 16 to 19 continue
                            ' with 32.672, 35.735, 38.798 and 40.84.
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        ' Int rounds down, not toward zero, so a negative previous-month amount
                        ' such as −1500.5 becomes −1501. That falls below row 0's bound and takes
                        ' the rate 0. Because every test runs, an amount such as 271500 is checked
                        ' against all twenty rows, and the box ends with the rate of the last row
                        ' whose bounds enclose it.
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(1).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(2).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        ' Row 19 has no upper bound, so any amount at or above its lower bound
                        ' gets 40.84.
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(1).Value * 1000) Then
                            ' For 0 dependants the last row reads only cell 1. The matching tests
                            ' in the blocks below read cells 3, 5, 7, 9, 11, 13 and 15.
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        ' This clears only the local reference. The grid on 賞与計算関連 stays as it is.
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' The 1-dependant block repeats the 0-dependant checks using cells 3 and 4 in
                    ' place of 1 and 2. Every block from 0 to 7 dependants writes the same twenty
                    ' rates; only the column pair changes. Each block tests for one exact number,
                    ' so at most one block matches any count.
                    If arrtxt扶養家族数(i).Text = 1 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        ' Each block fetches the grid reference again and clears it at its end.
                        ' The blocks share only the variable name, not the variable.
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        ' Row 0's upper bound for 1 dependant is cell 4, which is 2 × 1 + 2.
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(4).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(3).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(4).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(3).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' For 2 dependants the columns are cells 5 and 6, that is 2 × 2 + 1 and 2 × 2
                    ' + 2.
                    If arrtxt扶養家族数(i).Text = 2 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        ' Below row 0's cell 6 times 1000, the rate is 0.
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(6).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(5).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(6).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(5).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing

                    End If
                    ' For 3 dependants the columns are cells 7 and 8.
                    If arrtxt扶養家族数(i).Text = 3 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(8).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(7).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(8).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(7).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' For 4 dependants the columns are cells 9 and 10. The test compares
                    ' numerically, so a box reading "04" also matches.
                    If arrtxt扶養家族数(i).Text = 4 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(10).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(9).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(10).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(9).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' For 5 dependants the columns are cells 11 and 12.
                    If arrtxt扶養家族数(i).Text = 5 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(12).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(11).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(12).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(11).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing

                    End If
                    ' For 6 dependants the columns are cells 13 and 14.
                    If arrtxt扶養家族数(i).Text = 6 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(14).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(13).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(14).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(13).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' For 7 dependants the columns are cells 15 and 16. This is the highest pair
                    ' read, so the grid needs at least 17 columns.
                    If arrtxt扶養家族数(i).Text = 7 Then
                        Dim dgv賞与に対する算出率の表DataGridView As DataGridView
                        dgv賞与に対する算出率の表DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(0).Cells(16).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 0
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(1).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 2.042
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(2).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 4.084
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(3).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 6.126
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(4).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 8.168
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(5).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 10.21
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(6).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 12.252
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(7).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 14.294
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(8).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 16.336
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(9).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 18.378
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(10).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 20.42
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(11).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 22.462
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(12).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 24.504
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(13).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 26.546
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(14).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 28.588
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(15).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 30.63
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(16).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 32.672
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(17).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 35.735
                        End If
                        If (Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(15).Value * 1000) And Int(arrtxt前月の課税対象額(i).Text) < (dgv賞与に対する算出率の表DataGridView.Rows(18).Cells(16).Value * 1000)) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 38.798
                        End If
                        If Int(arrtxt前月の課税対象額(i).Text) >= (dgv賞与に対する算出率の表DataGridView.Rows(19).Cells(15).Value * 1000) Then
                            arrtxt課税対象額に対する所得税率(i).Text = 40.84
                        End If
                        ' Clearing the local reference here has no effect on later passes, which
                        ' declare and assign their own.
                        dgv賞与に対する算出率の表DataGridView = Nothing
                    End If
                    ' The bonus-and-allowances total here is simply the bonus amount.
                    arrtxt賞与及び諸手当の合計(i).Text = arrtxt賞与額(i).Text
                    ' For example, 500000 + 10000 = 510000. Val treats an empty non-taxable box as
                    ' 0.
                    arrtxt総支給額(i).Text = Val(arrtxt賞与及び諸手当の合計(i).Text) + Val(arrtxtその他の非課税分(i).Text)
                    ' The pension rate is queried afresh on each pass. Only the first row of
                    ' 給与賞与年調関連 is read, so the table needs at least one row, and any further rows
                    ' are ignored.
                    Dim 実行コマンド13 As String
                    実行コマンド13 = "SELECT 厚生年金保険料率 FROM 給与賞与年調関連"
                    Dim アダプタ13 As New OleDb.OleDbDataAdapter(実行コマンド13, 接続)
                    ' With the rate at 18.3 and a bonus of 500000, the pension line gives
                    ' Int(500000 × 18.3 / 100 / 2) = 45750. That is the pension figure in the
                    ' deduction example below.
                    Dim 表13 As New DataTable
                    アダプタ13.Fill(表13)
                    ' Pension premium = bonus × rate / 100 / 2, truncated by Int. For example,
                    ' with a bonus of 123456 and a rate of 18.3: 123456 × 18.3 / 100 / 2 =
                    ' 11296.224, which becomes 11296.
                    arrtxt厚生年金保険料(i).Text = Int((Val(arrtxt賞与額(i).Text)) / 1000 * 1000 * Val(表13(0)("厚生年金保険料率").ToString) / 100 / 2)
                    ' Reads the box that the flag loop set from 表2's 雇用保険の加入 column for the same
                    ' screen row.
                    If arrchk雇用保険に加入(i).Checked = True Then
                        ' Employment insurance is 6/1000 of gross pay and is not rounded. For
                        ' example, 510000 gives 3060, but 123456 gives 740.736.
                        arrtxt雇用保険料(i).Text = Val(arrtxt総支給額(i).Text) * 6 / 1000
                    Else
                        ' When the box is not checked, the premium is 0 and adds nothing to the
                        ' deduction sum.
                        arrtxt雇用保険料(i).Text = 0
                    End If
                    ' Health and nursing-care premiums are not computed in this method. The values
                    ' already in their boxes are added, and Val treats an empty box as 0.
                    arrtxt社会保険料調整額(i).Text = 0
                    ' The sum includes the employment premium just set, so that assignment must
                    ' come first.
                    arrtxt社会保険料控除額の合計(i).Text = Val(arrtxt健康保険料(i).Text) + Val(arrtxt介護保険料(i).Text) + Val(arrtxt厚生年金保険料(i).Text) + Val(arrtxt雇用保険料(i).Text)
                    ' The taxable amount excludes the other non-taxable part. For example, 500000
                    ' − (25000 + 4000 + 45750 + 3060) = 500000 − 77810 = 422190.
                    arrtxt課税対象額(i).Text = Val(arrtxt賞与及び諸手当の合計(i).Text) - Val(arrtxt社会保険料控除額の合計(i).Text)
                    ' Text is a String, so IsDBNull returns False for it and the tax line runs on
                    ' every pass. It uses whatever the rate box holds at that moment.
                    If Not IsDBNull(arrtxt課税対象額に対する所得税率(i).Text) Then
                        ' Tax is taxable amount × rate / 100, with no rounding. For example,
                        ' 422190 × 4.084 / 100 = 17242.2396. This requires the rate box to have
                        ' been filled by the bracket checks above.
                        arrtxt源泉所得税(i).Text = Val(arrtxt課税対象額(i).Text) * Val(arrtxt課税対象額に対する所得税率(i).Text) / 100
                    End If
                    ' Resident tax, tax refund and year-end shortfall are always set to 0 on this
                    ' sheet.
                    arrtxt住民税(i).Text = 0
                    ' Continuing the example, the income tax of 17242.2396 plus resident tax of 0
                    ' gives 17242.2396.
                    arrtxt税金等控除額の合計(i).Text = Val(arrtxt源泉所得税(i).Text) + Val(arrtxt住民税(i).Text)
                    ' Continuing the example, 77810 + 17242.2396 = 95052.2396 is the total
                    ' subtracted from gross pay.
                    arrtxt総控除額(i).Text = Val(arrtxt社会保険料控除額の合計(i).Text) + Val(arrtxt税金等控除額の合計(i).Text)
                    ' The refund box is reset to 0 and plays no part in net pay.
                    arrtxt税還付(i).Text = 0
                    ' The shortfall box is reset to 0 and is likewise left out of net pay.
                    arrtxt年末調整不足額(i).Text = 0
                    ' Net pay starts from gross, which includes the non-taxable part. For example,
                    ' 510000 − (77810 + 17242.2396) = 414947.7604.
                    arrtxt差引支給額(i).Text = Val(arrtxt総支給額(i).Text) - Val(arrtxt総控除額(i).Text)
                Next
            End If
        Else
            ' This message appears whenever the staff count is 90 or fewer, whichever radio button
            ' was clicked.
            MsgBox("91～100の範囲に該当する人はいません。", , "該当者")
        End If
    End Sub

End Class
