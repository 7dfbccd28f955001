Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for RadioButton9. It fills screen rows for staff 81 to 90, which are positions 80 to
    ''' 89 in the staff table sorted by 整理番号, and computes each person's bonus deductions.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        ' Holds the period key in the form H, Heisei year, a dot and a month suffix. It is used
        ' only as the parameter of the bonus query further down. The pay-table lookups inside the
        ' loop build their own key from the combo text, so the two can name different years.
        Dim 実施年月 As String
        ' Reads the month from the last two characters of the combo text, e.g. "H27.09" gives 9.
        ' Months 8 to 10 give this year's Heisei number with ".07"; in 2015 that is 2015 - 1988 =
        ' 27, so "H27.07". Other months first get last year's number, "H26.07". The year always
        ' comes from the clock, not from the combo.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            実施年月 = "H" & Year(Now()) - 1988 & ".07"
        Else
            実施年月 = "H" & Year(Now()) - 1989 & ".07"
        End If
        ' This runs after the block above and overrides it for months 1 to 5 with last year's
        ' ".12". For month 3 in 2015 the result is "H26.12".
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            実施年月 = "H" & Year(Now()) - 1989 & ".12"
        End If
        ' This runs last and overrides both earlier results for months 6, 7, 11 and 12. Months 8
        ' to 10 keep the ".07" value from the first block.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or _
            Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or _
            Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or _
            Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Characters 2 and 3 of the combo are its Heisei year; with late binding the string is
            ' added as a number, so "27" + 1988 = 2015. This year's bonus period is then used as
            ' 保存 writes it (".07" up to October, ".12" in November and December). When the years
            ' differ, the combo text is used unchanged.
            If Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now()) Then
                実施年月 = "H" & Year(Now()) - 1988 & IIf(Month(Now()) < 11, ".07", ".12")
            Else
                実施年月 = 登録.cbo実施年月.Text
            End If
        End If

        ' Fill opens and closes a closed connection by itself, so this connection is never opened
        ' explicitly. The database path is fixed.
        Dim Cnn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")


        ' Sorted by 整理番号 so that row position i is the person whose screen row is i - 80.
        ' Positions 80 and up are staff 81 onward.
        Dim d1 As New OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", Cnn)
        ' The staff table is filled once per click. Each row is one staff member, and the only
        ' column read later is 氏名, at positions 80 to 89.
        Dim wo1 As New DataTable
        ' Fill adds rows to a new, empty table, so nothing is left over from an earlier click. The
        ' row count it gives decides whether the screen is filled at all and how many names are
        ' written.
        d1.Fill(wo1)

        ' Rows are read by position as the same person as the wo1 row with the same index, both in
        ' number order.
        Dim d4 As New OleDb.OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", Cnn)
        ' Only the 扶養家族数 column of this table is read, and only at positions 80 to 89.
        Dim kihon As New DataTable
        ' If this table holds 80 or fewer rows, the dependants loop runs zero times and those
        ' boxes keep their text, even when wo1 has more than 80 rows: Math.Min(80, 90) - 81 is -1,
        ' and For 0 To -1 does nothing.
        d4.Fill(kihon)

        ' The OLE DB provider binds "?" by position, and the parameter name is not used for
        ' matching. Only bonus rows whose 支給年月 equals 実施年月 exactly are returned, so "H26.6" and
        ' "H26.06" do not match each other.
        Dim d3 As New OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", Cnn)
        ' AddWithValue takes its type from the String it is given, so the period is sent as text
        ' and compared as text with 支給年月.
        d3.SelectCommand.Parameters.AddWithValue("@支給年月", 実施年月)
        ' Each row carries all 賞与 columns plus 氏名 from the join. The INNER JOIN drops a bonus row
        ' whose WoID has no matching 整理番号 in サービス実施者.
        Dim w3 As New DataTable
        ' Its row count bounds both the check-box loop and the calculation loop. With 80 or fewer
        ' matching bonus rows, neither loop runs, and every amount box on the screen keeps its
        ' earlier text.
        d3.Fill(w3)

        ' Each control array lists the ten screen rows in order, row 1 first. Every array used
        ' below must keep the same order, or values land on another person's row.
        Dim TextBoxes1() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7,
            txt氏名8, txt氏名9, txt氏名10}
        ' Assigning an array copies only the reference. 氏名 and TextBoxes1 are the same array, and
        ' the same holds for the other pairs below.
        Dim 氏名() = TextBoxes1
        ' Pension check boxes, one per screen row. The loop below sets each one from the
        ' 健康保険厚生年金の加入 column.
        Dim Check7() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3,
            chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7,
            chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        ' Later code uses this name. Setting Checked through it changes the same controls as
        ' Check7, because both names hold one array.
        Dim 厚生年金保険に加入() = Check7
        ' Care-insurance check boxes, set from 介護保険40歳以上65歳未満に該当. This handler writes these boxes
        ' but never reads them again, so they play no part in any premium computed below.
        Dim Check8() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4,
            chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8,
            chk介護保険該当9, chk介護保険該当10}
        Dim 介護保険該当() = Check8
        ' Employment-insurance check boxes. Unlike the care flag, this one is read again in the
        ' calculation loop: a ticked box produces a premium, and an empty one writes 0.
        Dim Check9() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4,
            chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9,
            chk雇用保険に加入10}
        Dim 雇用保険に() = Check9
        ' Dependant counts per row, filled from 基本データ. The text is compared as a number with 0 to
        ' 7 to pick the column pair in the rate grid.
        Dim TextBoxes2() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4,
            txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        Dim 扶養家族数() = TextBoxes2
        ' Previous taxable amount per row. It is written only for 7月度 and 12月度, and it is always
        ' read through Int for the band lookup, so it must hold a number by the time that lookup
        ' runs.
        Dim TextBoxes1001() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3,
            txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7,
            txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        Dim 前月の課税対象額() = TextBoxes1001
        ' Rate per row, in percent. The band lookup writes it and the tax line reads it with Val,
        ' so 4.084 here means 4.084 percent of the taxable amount.
        Dim 算出率_ As TextBox() = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3,
            txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6,
            txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9,
            txt課税対象額に対する所得税率10}
        ' The ten-slot array made here is replaced on the next line. From then on 算出率 and 算出率_
        ' name one array.
        Dim 算出率(9) As TextBox
        算出率 = 算出率_
        ' Bonus amount per row. This handler never writes these boxes, so they must already hold
        ' the amounts when the button is clicked. An empty box counts as 0 through Val.
        Dim TextBoxes15() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7,
            txt賞与額8, txt賞与額9, txt賞与額10}
        Dim 賞与額() = TextBoxes15
        ' Bonus-and-allowance total per row. The loop copies the bonus text here unchanged, and
        ' this value, not 総支給額, is then the base for the taxable amount.
        Dim TextBoxes14() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3,
            txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7,
            txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        Dim 賞与及び諸手当の合計() = TextBoxes14
        ' Non-taxable extras per row. They are only read: they are added into 総支給額 and so into the
        ' net pay, but they are kept out of the taxable amount.
        Dim TextBoxes2_ As TextBox() = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4,
            txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9,
            txtその他の非課税分10}
        ' As with 算出率, this ten-slot array is replaced at once, and both names then refer to
        ' TextBoxes2_.
        Dim その他の非課税分(9) As TextBox
        その他の非課税分 = TextBoxes2_
        ' Gross pay per row is the bonus total plus the non-taxable extras, e.g. 500000 + 10000 =
        ' 510000. It is the base for employment insurance and the starting point of the net
        ' amount.
        Dim TextBoxes3_ As TextBox() = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6,
             txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        Dim 総支給額() = TextBoxes3_
        ' Health-insurance premium per row. It is never written here, so the value already in each
        ' box is what enters the deduction total.
        Dim TextBoxes4_ As TextBox() = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5,
             txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        Dim 健康保険料() = TextBoxes4_
        ' Care-insurance premium per row. Like health insurance, it is only read, whatever the
        ' care check box shows.
        Dim TextBoxes5_ As TextBox() = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5,
             txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        Dim 介護保険料() = TextBoxes5_
        ' Pension premium per row, recomputed on every pass from the bonus amount and the stored
        ' rate.
        Dim TextBoxes6_ As TextBox() = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4,
            txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9,
            txt厚生年金保険料10}
        Dim 厚生年金保険料() = TextBoxes6_
        ' Employment-insurance premium per row, written either as 0 or as 総支給額 * 6 / 1000, e.g.
        ' 510000 gives 3060.
        Dim TextBoxes7_ As TextBox() = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5,
            txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        ' The ten-slot array is discarded on the next line, after which 雇用保険料 names TextBoxes7_.
        Dim 雇用保険料(9) As TextBox
        雇用保険料 = TextBoxes7_
        ' Social-insurance adjustment per row. It is always set to 0 and is not part of the
        ' premium sum.
        Dim TextBoxes9_ As TextBox() = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4,
            txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9,
            txt社会保険料調整額10}
        Dim 社会保険料調整額() = TextBoxes9_
        ' Sum of the four premiums per row, e.g. health 12000 + care 0 + pension 45000 +
        ' employment 3060 = 60060.
        Dim TextBoxes10_ As TextBox() = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3,
            txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7,
            txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        Dim 社会保険料控除額の合計() = TextBoxes10_
        ' Taxable amount per row is the bonus total minus that sum, e.g. 500000 - 60060 = 439940.
        ' It goes below zero if the premiums exceed the bonus.
        Dim TextBoxes11_ As TextBox() = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5,
            txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        Dim 課税対象額() = TextBoxes11_
        ' Withholding tax per row, written only when the test before it passes, as the taxable
        ' amount times the rate divided by 100.
        Dim TextBoxes12_ As TextBox() = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5,
            txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        Dim 源泉所得税() = TextBoxes12_
        ' Resident tax per row. The loop always sets it to 0.
        Dim TextBoxes13_ As TextBox() = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7,
            txt住民税8, txt住民税9, txt住民税10}
        Dim 住民税() = TextBoxes13_
        ' Tax-deduction total per row is the withholding tax plus the resident tax of 0, so it
        ' equals the tax itself.
        Dim TextBoxes14_ As TextBox() = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4,
            txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9,
            txt税金等控除額の合計10}
        Dim 税金等控除額の合計() = TextBoxes14_
        ' Total deductions per row are the premium sum plus the tax total, e.g. 60060 + 17966.15 =
        ' 78026.15.
        Dim TextBoxes15_ As TextBox() = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6,
            txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        Dim 総控除額() = TextBoxes15_
        ' Tax refund per row. It is always set to 0 and is not used in the net amount.
        Dim TextBoxes16_ As TextBox() = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7,
            txt税還付8, txt税還付9, txt税還付10}
        Dim 税還付() = TextBoxes16_
        ' Year-end shortfall per row. It is always set to 0 and is not used in the net amount.
        Dim TextBoxes17_ As TextBox() = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5,
            txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        Dim 年末調整不足額() = TextBoxes17_
        ' Net pay per row is gross pay minus total deductions. The non-taxable extras are paid in
        ' full, because they are added to gross pay but never taxed.
        Dim TextBoxes18_ As TextBox() = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6,
            txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}
        Dim 差引支給額() = TextBoxes18_


        ' Runs only when the staff table holds more than 80 rows. With 85 rows, positions 80 to 84
        ' go to screen rows 1 to 5; with 80 or fewer, the message below is shown instead.
        If wo1.Rows.Count > 80 Then

            ' Counter for the name and dependants loops, which are bounded by the row counts of
            ' wo1 and kihon.
            Dim i As Integer
            ' Counter for the two loops bounded by the row count of w3. Both loops start it again
            ' from 0.
            Dim j As Integer

            ' The rest runs only while RadioButton9 is checked after the click.
            If RadioButton9.Checked = True Then
                ' Math.Min caps the last index at 9. With 100 staff rows, 90 - 81 = 9, so i runs
                ' from 0 to 9 and reads positions 80 to 89; with 83 rows it runs from 0 to 2.
                For i = 0 To Math.Min(wo1.Rows.Count, 90) - 81

                    氏名(i).Text = wo1(i + 80)("氏名").ToString

                Next
                ' Bound by the row count of 基本データ, not of the staff table, so the two counts may
                ' cover different positions.
                For i = 0 To Math.Min(kihon.Rows.Count, 90) - 81

                    扶養家族数(i).Text = kihon(i + 80)("扶養家族数").ToString

                Next
                ' Driven by the rows of w3, which holds only people with a bonus row for 実施年月.
                ' People without one leave their check boxes as they were.
                For j = 0 To Math.Min(w3.Rows.Count, 90) - 81

                    ' The field is compared with True: the box is ticked when the field is true
                    ' and cleared otherwise. Each processed box therefore ends with the stored
                    ' value, never with its earlier screen state.
                    If w3(j + 80)("健康保険厚生年金の加入") = True Then

                        厚生年金保険に加入(j).Checked = True

                    Else

                        厚生年金保険に加入(j).Checked = False

                    End If

                    ' Same pattern for the care flag. This box is only displayed and has no effect
                    ' on any amount below.
                    If w3(j + 80)("介護保険40歳以上65歳未満に該当") = True Then

                        介護保険該当(j).Checked = True

                    Else

                        介護保険該当(j).Checked = False

                    End If

                    ' The employment flag written here is the one the calculation loop reads a
                    ' moment later. A stored false therefore gives a premium of 0, whatever the
                    ' user had ticked before the click.
                    If w3(j + 80)("雇用保険の加入") = True Then

                        雇用保険に(j).Checked = True

                    Else

                        雇用保険に(j).Checked = False

                    End If


                Next
                ' Per person: work out the previous taxable amount, pick the rate band, then build
                ' the deductions. Steps later in the loop read the text boxes that earlier steps
                ' wrote, so the order must stay as it is.
                For j = 0 To Math.Min(w3.Rows.Count, 90) - 81
                    ' Only "7月度" and "12月度" load a value. For any other text the box keeps its
                    ' current content, and that content is then used for the band lookup.
                    If 実施月.Text = "7月度" Then
                        ' A new adapter and query are built inside the loop for each person, so
                        ' ten people mean ten identical reads of the same pay month.
                        Dim d10 As New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", Cnn)
                        ' The year comes from characters 2 and 3 of the combo, not from 実施年月. The
                        ' pay table is reloaded for every person, and row j is read as the same
                        ' person because both sides are used by position; w10 is sorted by WoID.
                        d10.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        ' A fresh table is made each time, so rows never pile up from one person
                        ' to the next.
                        Dim w10 As New DataTable
                        ' Val turns an empty field into 0, so a pay row with blank figures gives a
                        ' previous taxable amount of 0, which then falls into the lowest band.
                        d10.Fill(w10)
                        前月の課税対象額(j).Text = Val(w10(j + 80)("総支給額").ToString) - Val(w10(j + 80)("社会保険料控除額の合計").ToString)
                    End If
                    ' Same as the 7月度 case but for the ".12" pay month. The amount is 総支給額 minus
                    ' 社会保険料控除額の合計, e.g. 300000 - 45000 = 255000.
                    If 実施月.Text = "12月度" Then
                        ' Both Ifs are tested, but 実施月 holds a single text, so at most one of them
                        ' loads pay data for a given person.
                        Dim d10 As New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", Cnn)
                        ' For combo text "H26.12" the key is "H26.12". The suffix is fixed here;
                        ' only the year digits come from the combo.
                        d10.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        Dim w10 As New DataTable
                        ' Filled like the July case, and row j + 80 is read from it on the next
                        ' line.
                        d10.Fill(w10)
                        前月の課税対象額(j).Text = Val(w10(j + 80)("総支給額").ToString) - Val(w10(j + 80)("社会保険料控除額の合計").ToString)
                    End If
                    ' Looks up the rate in the grid on 賞与計算関連. For dependants n, column 2n+1 holds
                    ' a band's lower bound and column 2n+2 its upper bound, both in thousands,
                    ' hence the * 1000. Zero dependants use columns 1 and 2. The grid must have at
                    ' least 20 rows.
                    If 扶養家族数(j).Text = 0 Then
                        ' The grid is read through the form name 賞与計算関連, so that form's grid must
                        ' already hold its rows when this runs. Each cell value is multiplied by
                        ' 1000 as a number before the comparison.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0 is tested only against its upper bound: any amount below it
                            ' gets rate 0.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(2).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            ' Rows 1 to 18 are half-open bands, lower <= amount < upper. If a row
                            ' reads 250 and 260, then 255000 matches because 250000 <= 255000 <
                            ' 260000. These are separate Ifs, not ElseIf, so a later matching row
                            ' overwrites an earlier one, and an amount that matches no row leaves
                            ' the rate box's previous text.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(2).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            ' An amount exactly equal to row 1's upper bound fails the < test
                            ' above. If row 2 starts at that value, the amount lands here and gets
                            ' 4.084.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(2).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            ' Rates rise in steps of 2.042 from row 1 to row 16 (2.042, 4.084,
                            ' 6.126 and so on up to 32.672), then go to 35.735, 38.798 and 40.84
                            ' for rows 17 to 19.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(2).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            ' Int drops any fraction before the test, so a previous amount of
                            ' 255000.75 is tested as 255000.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(2).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            ' If row 5 read 300 and 330, an amount from 300000 up to 329999 would
                            ' get 10.21. 330000 falls outside, because the upper bound is
                            ' exclusive.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(2).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(2).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(2).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(2).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(2).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(2).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(2).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(2).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(2).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(2).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(2).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(2).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(2).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            ' Row 18 is the last closed band. An amount at or above its upper
                            ' bound can only be caught by row 19's open-ended test.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(1).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(2).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' Row 19 has no upper bound; any amount at or above its lower bound
                            ' gets the top rate.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(1).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If

                    ' One dependant: bounds in columns 3 and 4. Row 0 is tested against column 4
                    ' only, row 19 against column 3 only.
                    If 扶養家族数(j).Text = 1 Then
                        ' The dependants test is numeric, so text such as "01" also selects this
                        ' block. Only the column pair differs from the zero-dependant lookup; the
                        ' rates written are the same.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Column 4 of row 0 sets the ceiling of the zero-rate range. With 100
                            ' in that cell, any amount below 100000 gets rate 0.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(4).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            ' With row 1 reading 100 and 120 in columns 3 and 4, an amount of
                            ' 110000 passes 100000 <= 110000 < 120000 and gets 2.042.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(4).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(4).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(4).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(4).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(4).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(4).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(4).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(4).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(4).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(4).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(4).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(4).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(4).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(4).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(4).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(4).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(4).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(3).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(4).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' Only column 3 is read for the top band; the column 4 cell of row 19
                            ' is never used.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(3).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Two dependants: bounds in columns 5 and 6.
                    If 扶養家族数(j).Text = 2 Then
                        ' Each block tests a different dependant count, so at most one block runs
                        ' for a given person.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The zero-rate test for two dependants reads column 6, the upper
                            ' bound of the lowest band.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(6).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            ' An amount matching row 1 keeps 2.042 only if no later row also
                            ' matches; a later match overwrites it.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(6).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(6).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(6).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(6).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(6).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(6).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(6).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(6).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(6).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(6).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(6).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(6).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(6).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(6).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(6).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(6).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(6).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(5).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(6).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for two dependants reads column 5 only.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(5).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Three dependants: bounds in columns 7 and 8.
                    If 扶養家族数(j).Text = 3 Then
                        ' Every block works on the same grid; only the column indices change.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(8).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            ' The lower bound in column 7 and the upper bound in column 8 are each
                            ' multiplied by 1000 before the comparison.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(8).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(8).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(8).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(8).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(8).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(8).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(8).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(8).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(8).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(8).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(8).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(8).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(8).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(8).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(8).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(8).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(8).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(7).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(8).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for three dependants reads column 7 only.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(7).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Four dependants: bounds in columns 9 and 10.
                    If 扶養家族数(j).Text = 4 Then
                        ' Four dependants read columns 9 and 10 of the same 20 rows.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' If column 10 of row 0 read 200, any amount below 200000 would get
                            ' rate 0.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(10).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            ' An amount in the row 1 band for four dependants gets 2.042, unless a
                            ' later row in this block also matches.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(10).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(10).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(10).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(10).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(10).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(10).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(10).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(10).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(10).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(10).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(10).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(10).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(10).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(10).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(10).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(10).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(10).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(9).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(10).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for four dependants reads column 9 only.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(9).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Five dependants: bounds in columns 11 and 12.
                    If 扶養家族数(j).Text = 5 Then
                        ' Five dependants read columns 11 and 12.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(12).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(12).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(12).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(12).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(12).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(12).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(12).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(12).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(12).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(12).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(12).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(12).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(12).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(12).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(12).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(12).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(12).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(12).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(11).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(12).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for five dependants reads column 11 only.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(11).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Six dependants: bounds in columns 13 and 14.
                    If 扶養家族数(j).Text = 6 Then
                        ' Six dependants read columns 13 and 14.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The zero-rate range for six dependants ends at the value in column
                            ' 14 of row 0.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(14).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(14).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(14).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(14).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(14).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(14).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(14).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(14).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(14).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(14).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(14).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(14).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(14).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(14).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(14).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(14).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(14).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(14).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(13).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(14).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for six dependants reads column 13 only.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(13).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    ' Seven dependants: bounds in columns 15 and 16. Counts above 7, or text that
                    ' is not one of 0 to 7, match no block, and 算出率 keeps its previous text.
                    If 扶養家族数(j).Text = 7 Then
                        ' Seven dependants use columns 15 and 16, the highest pair read, so the
                        ' grid needs at least 17 columns.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The zero-rate range for seven dependants ends at the value in column
                            ' 16 of row 0.
                            If Int(前月の課税対象額(j).Text) < (.Rows(0).Cells(16).Value * 1000) Then
                                算出率(j).Text = 0
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(1).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(1).Cells(16).Value * 1000) Then
                                算出率(j).Text = 2.042
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(2).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(2).Cells(16).Value * 1000) Then
                                算出率(j).Text = 4.084
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(3).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(3).Cells(16).Value * 1000) Then
                                算出率(j).Text = 6.126
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(4).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(4).Cells(16).Value * 1000) Then
                                算出率(j).Text = 8.168
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(5).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(5).Cells(16).Value * 1000) Then
                                算出率(j).Text = 10.21
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(6).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(6).Cells(16).Value * 1000) Then
                                算出率(j).Text = 12.252
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(7).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(7).Cells(16).Value * 1000) Then
                                算出率(j).Text = 14.294
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(8).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(8).Cells(16).Value * 1000) Then
                                算出率(j).Text = 16.336
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(9).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(9).Cells(16).Value * 1000) Then
                                算出率(j).Text = 18.378
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(10).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(10).Cells(16).Value * 1000) Then
                                算出率(j).Text = 20.42
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(11).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(11).Cells(16).Value * 1000) Then
                                算出率(j).Text = 22.462
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(12).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(12).Cells(16).Value * 1000) Then
                                算出率(j).Text = 24.504
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(13).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(13).Cells(16).Value * 1000) Then
                                算出率(j).Text = 26.546
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(14).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(14).Cells(16).Value * 1000) Then
                                算出率(j).Text = 28.588
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(15).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(15).Cells(16).Value * 1000) Then
                                算出率(j).Text = 30.63
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(16).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(16).Cells(16).Value * 1000) Then
                                算出率(j).Text = 32.672
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(17).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(17).Cells(16).Value * 1000) Then
                                算出率(j).Text = 35.735
                            End If
                            If Int(前月の課税対象額(j).Text) >= (.Rows(18).Cells(15).Value * 1000) And Int(前月の課税対象額(j).Text) < (.Rows(18).Cells(16).Value * 1000) Then
                                算出率(j).Text = 38.798
                            End If
                            ' The top band for seven dependants reads column 15 only. After this
                            ' block, the rate box holds whatever the matching block last wrote.
                            If Int(前月の課税対象額(j).Text) >= (.Rows(19).Cells(15).Value * 1000) Then
                                算出率(j).Text = 40.84
                            End If
                        End With
                    End If
                    賞与及び諸手当の合計(j).Text = 賞与額(j).Text
                    総支給額(j).Text = Val(賞与及び諸手当の合計(j).Text) + Val(その他の非課税分(j).Text)

                    ' Only the first row of 給与賞与年調関連 is used for the rate. On the next line the
                    ' bonus amount is multiplied by the rate, divided by 100 and halved, then Int
                    ' drops the fraction. With a bonus of 500000 and a rate of 18, that is 500000
                    ' * 18 / 100 / 2 = 45000.
                    Dim d6 As New OleDb.OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", Cnn)
                    ' This table is refilled for each person inside the loop. The query returns
                    ' every row of 給与賞与年調関連, but only row 0 is read, so the table must hold at
                    ' least one row.
                    Dim w6 As New DataTable
                    ' Fill opens and closes the connection again here, once per person.
                    d6.Fill(w6)
                    厚生年金保険料(j).Text = Int(Val(賞与額(j).Text) / 1000 * 1000 * Val(w6(0)("厚生年金保険料率").ToString) / 100 / 2)


                    ' Employment insurance applies only when the box is ticked: 総支給額 * 6 / 1000
                    ' with no rounding, e.g. 500000 gives 3000. Health and care insurance are not
                    ' computed here; whatever those boxes hold is added as is. Val of an empty box
                    ' is 0, and Val stops at the first character it cannot read, so "1,200" counts
                    ' as 1.
                    If 雇用保険に(j).Checked = True Then
                        雇用保険料(j).Text = Val(総支給額(j).Text) * 6 / 1000
                    Else
                        雇用保険料(j).Text = 0
                    End If
                    社会保険料調整額(j).Text = 0
                    社会保険料控除額の合計(j).Text = Val(健康保険料(j).Text) + Val(介護保険料(j).Text) + Val(厚生年金保険料(j).Text) + Val(雇用保険料(j).Text)
                    課税対象額(j).Text = Val(賞与及び諸手当の合計(j).Text) - Val(社会保険料控除額の合計(j).Text)
                    ' Tax is 課税対象額 * rate / 100 with no rounding. Example with health and care at
                    ' 0: bonus 500000, pension 45000 and employment 3000 give deductions of 48000
                    ' and a taxable amount of 452000. At rate 4.084, tax = 452000 * 4.084 / 100 =
                    ' 18459.68, total deductions = 66459.68, and with no other non-taxable amount
                    ' the net bonus is 500000 - 66459.68 = 433540.32.
                    If Not IsDBNull(算出率(j).Text) Then
                        源泉所得税(j).Text = Val(課税対象額(j).Text) * Val(算出率(j).Text) / 100
                    End If

                    住民税(j).Text = 0
                    税金等控除額の合計(j).Text = Val(源泉所得税(j).Text) + Val(住民税(j).Text)
                    総控除額(j).Text = Val(社会保険料控除額の合計(j).Text) + Val(税金等控除額の合計(j).Text)
                    税還付(j).Text = 0
                    年末調整不足額(j).Text = 0
                    差引支給額(j).Text = Val(総支給額(j).Text) - Val(総控除額(j).Text)

                Next

            End If
        Else
            ' Shown when the staff table does not hold 81 to 90 rows; nothing on the screen is
            ' changed.
            MsgBox("81～90の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If


    End Sub


End Class
