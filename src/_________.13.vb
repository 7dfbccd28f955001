' Fills the tenth page of the monthly payroll list form with payroll rows at zero-based positions
' 90 to 99 for the chosen month, one row per group of ten text boxes. It reads the month's 給与
' rows, the サービス実施者 list, the employment-insurance rate, 基本データ and the two premium tables. The
' first loop copies stored figures into the boxes. The second loop derives premiums, totals,
' withholding tax and net pay. 合計 is then called, and a final pass re-parses every row cell and
' every total box and rewrites it with thousands separators, so the formatting must come last.
Partial Module 月別給与一覧表表示

    Public Sub 表示10()

        ' Every adapter below shares this connection. It is never opened here; each Fill opens and
        ' closes it itself.
        Dim DB As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Ordering by WoID fixes each row's position, and that position decides which page and
        ' slot it lands on.
        Dim da給与 As New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 " & _
                                                 "WHERE 給与.実施年月 = ? ORDER BY 給与.WoID;", DB)
        ' The parameter value is the first three characters of the registration form's month
        ' combo, a period, and the month chosen on the list form. The query matches 実施年月 against
        ' that exact text.
        da給与.SelectCommand.Parameters.AddWithValue("実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)

        Dim dt給与 As New DataTable

        da給与.Fill(dt給与)

        Dim dao利用者 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", DB)

        Dim dtu利用者 As New DataTable

        dao利用者.Fill(dtu利用者)

        With 月別給与一覧表

            ' Each array holds one column's ten boxes on the page. Slot i − 90 shows payroll row
            ' i, so row 93 goes to the boxes numbered 4.
            Dim txt氏名(), txt就業(), txt出勤(), txt有給休暇(), txt特別(), txt欠勤(), txt遅刻(), txt出勤時間(), txt残業(), txt深夜(), txt休日(), _
            txt基本給(), txt時間外手当(), txt賞与(), txt家族手当(), txt業務手当(), txt皆勤手当(), txt役職手当(), txt課税分交通費(), _
            txt基本給及び諸手当の合計(), txt非課税分交通費(), txtその他の非課税分(), txt非課税分賃金の合計(), txt健康保険料(), txt介護保険料(), _
            txt厚生年金保険料(), txt雇用保険料(), txt社会保険料調整額(), txt社会保険料控除額の合計(), txt源泉所得税(), txt住民税(), txt積立金(), _
            txt税還付(), txt年末調整不足額(), txt課税対象額(), txt総支給額(), txt税金等控除額の合計(), txt総控除額(), txt差引支給額() As TextBox

            txt氏名 = {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            txt就業 = {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            txt出勤 = {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            txt有給休暇 = {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            txt特別 = {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            txt欠勤 = {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            txt遅刻 = {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            txt出勤時間 = {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            txt残業 = {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            txt深夜 = {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            txt休日 = {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            txt基本給 = {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            txt時間外手当 = {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            txt賞与 = {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            txt家族手当 = {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            txt業務手当 = {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            txt皆勤手当 = {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            txt役職手当 = {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            txt課税分交通費 = {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            txt基本給及び諸手当の合計 = {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            txt非課税分交通費 = {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            txtその他の非課税分 = {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            txt非課税分賃金の合計 = {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            txt健康保険料 = {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            txt介護保険料 = {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            txt厚生年金保険料 = {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            txt雇用保険料 = {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            txt社会保険料調整額 = {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            txt社会保険料控除額の合計 = {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            txt源泉所得税 = {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            txt住民税 = {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            txt積立金 = {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            txt税還付 = {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            txt年末調整不足額 = {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            txt課税対象額 = {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            txt総支給額 = {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            txt税金等控除額の合計 = {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            txt総控除額 = {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            txt差引支給額 = {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}

            Dim i As Integer

            ' The whole page is filled only when the tenth-page option is selected. Otherwise this
            ' routine changes nothing on the form.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", DB)
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            If .RadioButton10.Checked = True Then

                ' The page shows rows 90 to 99, capped at the last row. With 95 rows, i runs 90 to
                ' 94, and slots 5 to 9 keep whatever text they already had. With 90 rows or fewer,
                ' the loop body never runs.
                For i = 90 To Math.Min(99, dt給与.Rows.Count - 1)

                    txt氏名(i - 90).Text = dtu利用者(i)("氏名").ToString
                    txt就業(i - 90).Text = dt給与(i)("就業日数").ToString
                    txt出勤(i - 90).Text = dt給与(i)("出勤日数").ToString
                    txt有給休暇(i - 90).Text = dt給与(i)("有給休暇日数").ToString
                    txt特別(i - 90).Text = dt給与(i)("特別日数").ToString
                    txt欠勤(i - 90).Text = dt給与(i)("欠勤日数").ToString
                    txt遅刻(i - 90).Text = dt給与(i)("遅刻日数").ToString
                    ' Passing the value through Val turns a blank hour count into 0 before it is
                    ' shown.
                    txt出勤時間(i - 90).Text = Val(dt給与(i)("出勤時間").ToString)
                    txt残業(i - 90).Text = dt給与(i)("残業時間").ToString
                    txt深夜(i - 90).Text = dt給与(i)("深夜残業時間").ToString
                    txt休日(i - 90).Text = dt給与(i)("休日出勤時間").ToString
                    ' When more than one pay basis is nonzero, the later line overwrites the
                    ' earlier one, so 日給 wins over 時給 and 時給 wins over 基本給. Example: 時給 1,000 ×
                    ' 出勤時間 120 = 120,000. If all three are zero, the box keeps its previous text.
                    If Val(dt給与(i)("基本給").ToString) <> 0 Then txt基本給(i - 90).Text = Int(dt給与(i)("基本給").ToString)
                    If Val(dt給与(i)("時給").ToString) <> 0 Then txt基本給(i - 90).Text = Val(dt給与(i)("出勤時間").ToString) * Int(dt給与(i)("時給").ToString)
                    If Val(dt給与(i)("日給").ToString) <> 0 Then txt基本給(i - 90).Text = Val(dt給与(i)("出勤日数").ToString) * Int(dt給与(i)("日給").ToString)
                    ' Each hour count is read back from the box just filled and multiplied by its
                    ' own rate, and Int drops any fraction. Example: 1,500 × 10 + 1,800 × 2 +
                    ' 1,600 × 0 = 18,600.
                    txt時間外手当(i - 90).Text = Int(Val(dt給与(i)("残業単価").ToString) * Val(txt残業(i - 90).Text) + Val(dt給与(i)("深夜残業単価").ToString) * Val(txt深夜(i - 90).Text) + Val(dt給与(i)("休日残業単価").ToString) * Val(txt休日(i - 90).Text))
                    txt賞与(i - 90).Text = dt給与(i)("賞与").ToString
                    txt家族手当(i - 90).Text = dt給与(i)("家族手当").ToString
                    txt業務手当(i - 90).Text = dt給与(i)("業務手当").ToString
                    txt皆勤手当(i - 90).Text = dt給与(i)("皆勤手当").ToString
                    txt役職手当(i - 90).Text = dt給与(i)("役職手当").ToString
                    txt課税分交通費(i - 90).Text = dt給与(i)("課税分交通費").ToString
                    txt基本給及び諸手当の合計(i - 90).Text = Val(txt基本給(i - 90).Text) + Int(txt時間外手当(i - 90).Text) + Val(txt賞与(i - 90).Text) + Val(txt家族手当(i - 90).Text) + Val(txt業務手当(i - 90).Text) + Val(txt皆勤手当(i - 90).Text) + Val(txt役職手当(i - 90).Text) + Val(txt課税分交通費(i - 90).Text)
                    ' Truncates to a multiple of 10 yen. Example: 12,345 gives Int(1,234.5) × 10 =
                    ' 12,340.
                    txt非課税分交通費(i - 90).Text = Int(Val(dt給与(i)("非課税分交通費").ToString) / 10) * 10
                    ' Blank optional amounts are written as 0, so the later Val sums and the CDec
                    ' parses get numeric text.
                    If dt給与(i)("その他の非課税分").ToString <> "" Then txtその他の非課税分(i - 90).Text = dt給与(i)("その他の非課税分").ToString Else txtその他の非課税分(i - 90).Text = 0
                    If dt給与(i)("社会保険料調整額").ToString <> "" Then txt社会保険料調整額(i - 90).Text = Int(dt給与(i)("社会保険料調整額").ToString) Else txt社会保険料調整額(i - 90).Text = 0
                    txt社会保険料控除額の合計(i - 90).Text = Val(txt健康保険料(i - 90).Text) + Val(txt介護保険料(i - 90).Text) + Val(txt厚生年金保険料(i - 90).Text) + Val(txt雇用保険料(i - 90).Text) + Val(txt社会保険料調整額(i - 90).Text)
                    ' Resident tax is taken from the 第２回目以降 column.
                    txt住民税(i - 90).Text = dt給与(i)("住民税第２回目以降").ToString
                    If dt給与(i)("積立金").ToString <> "" Then txt積立金(i - 90).Text = dt給与(i)("積立金").ToString Else txt積立金(i - 90).Text = 0
                    If dt給与(i)("税還付").ToString <> "" Then txt税還付(i - 90).Text = dt給与(i)("税還付").ToString Else txt税還付(i - 90).Text = 0
                    If dt給与(i)("年末調整不足額").ToString <> "" Then txt年末調整不足額(i - 90).Text = dt給与(i)("年末調整不足額").ToString Else txt年末調整不足額(i - 90).Text = 0

                Next

                ' The サービス実施者 lookup uses the number on the registration form. The premiums below
                ' take each row's own 基本データ row, found by its WoID, which must exist.
                Dim da日給基本給 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号 = ?", DB)
                da日給基本給.SelectCommand.Parameters.AddWithValue("整理番号", Val(登録.txt実施者整理番号.Text))
                Dim dt日給基本給 As New DataTable
                da日給基本給.Fill(dt日給基本給)

                Dim dao基本文書 As New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ", DB)
                Dim dt基本文書 As New DataTable
                dao基本文書.Fill(dt基本文書)

                ' The amount from Val is numeric, so it is concatenated into the Select text without
                ' quotes. The premium tables are read only when that amount is above zero, and
                ' that amount must then exist as a 標準報酬月額 row.
                Dim da健康保険料 As New OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", DB)

                ' Both premium tables are loaded whole once, so each row's lookup is an in-memory
                ' Select rather than a new query.
                Dim dt健康保険料額表 As New DataTable
                da健康保険料.Fill(dt健康保険料額表)

                Dim da厚生年金 As New OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", DB)

                Dim dt厚生年金 As New DataTable
                da厚生年金.Fill(dt厚生年金)

                For i = 90 To Math.Min(99, dt給与.Rows.Count - 1)
                    ' WoID goes into the filter expression as a number. Index (0) takes the first
                    ' match.
                    Dim 基本 As DataRow = dt基本文書.Select("WoID=" & Val(dt給与(i)("WoID").ToString))(0)

                    ' The health premium is the 介護保険第2号被保険者非該当被保険者負担分 column of the row whose
                    ' 標準報酬月額 equals the employee's amount exactly. An amount of zero or less
                    ' writes 0.
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then txt健康保険料(i - 90).Text = dt健康保険料額表.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString Else txt健康保険料(i - 90).Text = 0

                    ' The care premium is 1% of the health-insurance standard monthly amount. For
                    ' example, 300,000 × 10 / 1000 = 3,000. A row whose 介護保険40歳以上65歳未満に該当 is not
                    ' set pays none, as on page 1.
                    txt介護保険料(i - 90).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本("健康保険標準報酬月額").ToString) = True, 0, Val(基本("健康保険標準報酬月額").ToString)) * 10 / 1000)


                    ' The pension premium is looked up the same way by exact 標準報酬月額 and takes the
                    ' 被保険者負担額 column. Zero or less gives 0.
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then txt厚生年金保険料(i - 90).Text = dt厚生年金.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString Else txt厚生年金保険料(i - 90).Text = 0

                    txt基本給及び諸手当の合計(i - 90).Text = Int(txt基本給(i - 90).Text) + Int(txt時間外手当(i - 90).Text) + Val(txt賞与(i - 90).Text) + Val(txt家族手当(i - 90).Text) + Val(txt業務手当(i - 90).Text) + Val(txt皆勤手当(i - 90).Text) + Val(txt役職手当(i - 90).Text) + Val(txt課税分交通費(i - 90).Text)
                    ' The non-taxable total adds transport and other non-taxable pay. Example:
                    ' 12,340 + 0 = 12,340.
                    txt非課税分賃金の合計(i - 90).Text = Val(txt非課税分交通費(i - 90).Text) + Val(txtその他の非課税分(i - 90).Text)
                    ' Total pay is taxable pay plus non-taxable pay. Example: 250,000 + 12,340 =
                    ' 262,340.
                    txt総支給額(i - 90).Text = Int(txt基本給及び諸手当の合計(i - 90).Text) + Val(txt非課税分賃金の合計(i - 90).Text)
                    ' The rate is per 1,000 and is not rounded here. Example: 250,000 × 3 / 1000 =
                    ' 750. A fractional result is only rounded when the third loop formats it.
                    txt雇用保険料(i - 90).Text = Int(txt基本給及び諸手当の合計(i - 90).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    ' Recomputed now that the health, care, pension and employment premiums for
                    ' this row are filled.
                    txt社会保険料控除額の合計(i - 90).Text = Val(txt健康保険料(i - 90).Text) + Val(txt介護保険料(i - 90).Text) + Val(txt厚生年金保険料(i - 90).Text) + Val(txt雇用保険料(i - 90).Text) + Val(txt社会保険料調整額(i - 90).Text)
                    ' Taxable amount equals taxable pay minus all social-insurance deductions,
                    ' including the adjustment.
                    txt課税対象額(i - 90).Text = Int(txt基本給及び諸手当の合計(i - 90).Text) - Val(txt社会保険料控除額の合計(i - 90).Text)
                    ' Each bracket applies a rate and a subtraction, then rounds to the nearest 10
                    ' yen with halves going up. Example: 200,000 falls in the second bracket;
                    ' 200,000 × 0.1021 − 8,296 = 12,124, then Int(1,212.4 + 0.5) × 10 = 12,120. In
                    ' the first bracket, 100,000 × 0.05105 = 5,105 gives Int(511) × 10 = 5,110.
                    txt源泉所得税(i - 90).Text = IIf(Val(txt課税対象額(i - 90).Text) <= 162500, Int(Val(txt課税対象額(i - 90).Text) * 0.05105 / 10 + 0.5) * 10, _
                                            IIf(Val(txt課税対象額(i - 90).Text) >= 162501 And Val(txt課税対象額(i - 90).Text) <= 275000, Int((Val(txt課税対象額(i - 90).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, _
                                            IIf(Val(txt課税対象額(i - 90).Text) >= 275001 And Val(txt課税対象額(i - 90).Text) <= 579166, Int((Val(txt課税対象額(i - 90).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, _
                                            IIf(Val(txt課税対象額(i - 90).Text) >= 579167 And Val(txt課税対象額(i - 90).Text) <= 750000, Int((Val(txt課税対象額(i - 90).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, _
                                            IIf(Val(txt課税対象額(i - 90).Text) >= 750001 And Val(txt課税対象額(i - 90).Text) <= 1500000, Int((Val(txt課税対象額(i - 90).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, _
                                            IIf(Val(txt課税対象額(i - 90).Text) >= 1500001, Int((Val(txt課税対象額(i - 90).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))
                    ' Withholding tax, resident tax and 積立金 make up the tax-type deductions.
                    txt税金等控除額の合計(i - 90).Text = Val(txt源泉所得税(i - 90).Text) + Val(txt住民税(i - 90).Text) + Val(txt積立金(i - 90).Text)
                    ' Total deductions are the social-insurance total plus the tax-type total.
                    txt総控除額(i - 90).Text = Val(txt社会保険料控除額の合計(i - 90).Text) + Val(txt税金等控除額の合計(i - 90).Text)
                    ' Net pay is total pay minus deductions, plus any refund, minus any year-end
                    ' shortfall. Example: 262,340 − 50,000 + 1,000 − 0 = 213,340.
                    txt差引支給額(i - 90).Text = Val(txt総支給額(i - 90).Text) - Val(txt総控除額(i - 90).Text) + Val(txt税還付(i - 90).Text) - Val(txt年末調整不足額(i - 90).Text)

                Next

                ' 合計 runs after every row's figures are final and before any box gets separators.
                ' The total boxes read below are parsed with CDec, so they must hold numeric text
                ' by then.
                Call 合計()

                ' 計1 to 計27 carry the page totals and 計28 to 計64 carry one row's cells. Decimal
                ' keeps the yen amounts exact while they are reformatted.
                Dim 計1, 計2, 計3, 計4, 計5, 計6, 計7, 計8, 計9, 計10, 計11, 計12, 計13, 計14, 計15, 計16, 計17, 計18, 計19, 計20, 計21, 計22, 計23, 計24, 計25, 計26, 計27, 計28, 計29, 計30, 計31, 計32, _
                計33, 計34, 計35, 計36, 計37, 計38, 計39, 計40, 計41, 計42, 計43, 計44, 計45, 計46, 計47, 計48, 計49, 計50, 計51, 計52, 計53, 計54, 計55, 計56, 計57, 計58, 計59, 計60, 計61, 計62, 計63, 計64 As Decimal

                ' The third loop re-parses every row cell and writes it back as "#,##0". For
                ' example, 12345.6 becomes "12,346". CDec throws on blank or non-numeric text,
                ' which is why the earlier lines write 0 for blanks. 賞与 is not in this list and
                ' keeps its raw text.
                For i = 90 To Math.Min(99, dt給与.Rows.Count - 1)
                    計28 = CDec(txt就業(i - 90).Text)
                    計29 = CDec(txt出勤(i - 90).Text)
                    計30 = CDec(txt有給休暇(i - 90).Text)
                    計31 = CDec(txt特別(i - 90).Text)
                    計32 = CDec(txt欠勤(i - 90).Text)
                    計33 = CDec(txt遅刻(i - 90).Text)
                    計34 = CDec(txt出勤時間(i - 90).Text)
                    計35 = CDec(txt残業(i - 90).Text)
                    計36 = CDec(txt深夜(i - 90).Text)
                    計37 = CDec(txt休日(i - 90).Text)
                    計38 = CDec(txt基本給(i - 90).Text)
                    計39 = CDec(txt時間外手当(i - 90).Text)
                    計40 = CDec(txt家族手当(i - 90).Text)
                    計41 = CDec(txt業務手当(i - 90).Text)
                    計42 = CDec(txt皆勤手当(i - 90).Text)
                    計43 = CDec(txt役職手当(i - 90).Text)
                    計44 = CDec(txt課税分交通費(i - 90).Text)
                    計45 = CDec(txt非課税分交通費(i - 90).Text)
                    計46 = CDec(txtその他の非課税分(i - 90).Text)
                    計47 = CDec(txt健康保険料(i - 90).Text)
                    計48 = CDec(txt介護保険料(i - 90).Text)
                    計49 = CDec(txt厚生年金保険料(i - 90).Text)
                    計50 = CDec(txt雇用保険料(i - 90).Text)
                    計51 = CDec(txt社会保険料調整額(i - 90).Text)
                    計52 = CDec(txt源泉所得税(i - 90).Text)
                    計53 = CDec(txt住民税(i - 90).Text)
                    計54 = CDec(txt積立金(i - 90).Text)
                    計55 = CDec(txt税還付(i - 90).Text)
                    計56 = CDec(txt年末調整不足額(i - 90).Text)
                    計57 = CDec(txt課税対象額(i - 90).Text)
                    計58 = CDec(txt総支給額(i - 90).Text)
                    計59 = CDec(txt税金等控除額の合計(i - 90).Text)
                    計60 = CDec(txt総控除額(i - 90).Text)
                    計61 = CDec(txt社会保険料控除額の合計(i - 90).Text)
                    計62 = CDec(txt差引支給額(i - 90).Text)
                    計63 = CDec(txt基本給及び諸手当の合計(i - 90).Text)
                    計64 = CDec(txt非課税分賃金の合計(i - 90).Text)

                    ' Writing back runs only after all 37 cells of the row are parsed, so every
                    ' value comes from the unformatted text.
                    txt就業(i - 90).Text = 計28.ToString("#,##0")
                    txt出勤(i - 90).Text = 計29.ToString("#,##0")
                    txt有給休暇(i - 90).Text = 計30.ToString("#,##0")
                    txt特別(i - 90).Text = 計31.ToString("#,##0")
                    txt欠勤(i - 90).Text = 計32.ToString("#,##0")
                    txt遅刻(i - 90).Text = 計33.ToString("#,##0")
                    txt出勤時間(i - 90).Text = 計34.ToString("#,##0")
                    txt残業(i - 90).Text = 計35.ToString("#,##0")
                    txt深夜(i - 90).Text = 計36.ToString("#,##0")
                    txt休日(i - 90).Text = 計37.ToString("#,##0")
                    txt基本給(i - 90).Text = 計38.ToString("#,##0")
                    txt時間外手当(i - 90).Text = 計39.ToString("#,##0")
                    txt家族手当(i - 90).Text = 計40.ToString("#,##0")
                    txt業務手当(i - 90).Text = 計41.ToString("#,##0")
                    txt皆勤手当(i - 90).Text = 計42.ToString("#,##0")
                    txt役職手当(i - 90).Text = 計43.ToString("#,##0")
                    txt課税分交通費(i - 90).Text = 計44.ToString("#,##0")
                    txt非課税分交通費(i - 90).Text = 計45.ToString("#,##0")
                    txtその他の非課税分(i - 90).Text = 計46.ToString("#,##0")
                    txt健康保険料(i - 90).Text = 計47.ToString("#,##0")
                    txt介護保険料(i - 90).Text = 計48.ToString("#,##0")
                    txt厚生年金保険料(i - 90).Text = 計49.ToString("#,##0")
                    txt雇用保険料(i - 90).Text = 計50.ToString("#,##0")
                    txt社会保険料調整額(i - 90).Text = 計51.ToString("#,##0")
                    txt源泉所得税(i - 90).Text = 計52.ToString("#,##0")
                    txt住民税(i - 90).Text = 計53.ToString("#,##0")
                    txt積立金(i - 90).Text = 計54.ToString("#,##0")
                    txt税還付(i - 90).Text = 計55.ToString("#,##0")
                    txt年末調整不足額(i - 90).Text = 計56.ToString("#,##0")
                    txt課税対象額(i - 90).Text = 計57.ToString("#,##0")
                    txt総支給額(i - 90).Text = 計58.ToString("#,##0")
                    txt税金等控除額の合計(i - 90).Text = 計59.ToString("#,##0")
                    txt総控除額(i - 90).Text = 計60.ToString("#,##0")
                    txt社会保険料控除額の合計(i - 90).Text = 計61.ToString("#,##0")
                    txt差引支給額(i - 90).Text = 計62.ToString("#,##0")
                    txt基本給及び諸手当の合計(i - 90).Text = 計63.ToString("#,##0")
                    txt非課税分賃金の合計(i - 90).Text = 計64.ToString("#,##0")

                Next

                計1 = CDec(.txt基本給合計.Text)
                計2 = CDec(.txt時間外手当合計.Text)
                計3 = CDec(.txt家族手当合計.Text)
                計4 = CDec(.txt業務手当合計.Text)
                計5 = CDec(.txt皆勤手当合計.Text)
                計6 = CDec(.txt役職手当合計.Text)
                計7 = CDec(.txt課税分交通費合計.Text)
                計8 = CDec(.txt非課税分交通費合計.Text)
                計9 = CDec(.txtその他の非課税分合計.Text)
                計10 = CDec(.txt健康保険料合計.Text)
                計11 = CDec(.txt介護保険料合計.Text)
                計12 = CDec(.txt厚生年金保険料合計.Text)
                計13 = CDec(.txt雇用保険料合計.Text)
                計14 = CDec(.txt社会保険料調整額合計.Text)
                計15 = CDec(.txt源泉所得税合計.Text)
                計16 = CDec(.txt住民税合計.Text)
                計17 = CDec(.txt積立金合計.Text)
                計18 = CDec(.txt税還付合計.Text)
                計19 = CDec(.txt年末調整不足額合計.Text)
                計20 = CDec(.txt課税対象額合計.Text)
                計21 = CDec(.txt総支給額合計.Text)
                計22 = CDec(.txt税金等控除額の合計の合計.Text)
                計23 = CDec(.txt総控除額合計.Text)
                計24 = CDec(.txt社会保険料控除額の合計の合計.Text)
                計25 = CDec(.txt差引支給額合計.Text)
                計26 = CDec(.txt基本給及び諸手当の合計の合計.Text)
                計27 = CDec(.txt非課税分賃金の合計の合計.Text)

                ' The total boxes are rewritten with separators last. Once that is done, they no
                ' longer hold plain numeric text.
                .txt基本給合計.Text = 計1.ToString("#,##0")
                .txt時間外手当合計.Text = 計2.ToString("#,##0")
                .txt家族手当合計.Text = 計3.ToString("#,##0")
                .txt業務手当合計.Text = 計4.ToString("#,##0")
                .txt皆勤手当合計.Text = 計5.ToString("#,##0")
                .txt役職手当合計.Text = 計6.ToString("#,##0")
                .txt課税分交通費合計.Text = 計7.ToString("#,##0")
                .txt非課税分交通費合計.Text = 計8.ToString("#,##0")
                .txtその他の非課税分合計.Text = 計9.ToString("#,##0")
                .txt健康保険料合計.Text = 計10.ToString("#,##0")
                .txt介護保険料合計.Text = 計11.ToString("#,##0")
                .txt厚生年金保険料合計.Text = 計12.ToString("#,##0")
                .txt雇用保険料合計.Text = 計13.ToString("#,##0")
                .txt社会保険料調整額合計.Text = 計14.ToString("#,##0")
                .txt源泉所得税合計.Text = 計15.ToString("#,##0")
                .txt住民税合計.Text = 計16.ToString("#,##0")
                .txt積立金合計.Text = 計17.ToString("#,##0")
                .txt税還付合計.Text = 計18.ToString("#,##0")
                .txt年末調整不足額合計.Text = 計19.ToString("#,##0")
                .txt課税対象額合計.Text = 計20.ToString("#,##0")
                .txt総支給額合計.Text = 計21.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = 計22.ToString("#,##0")
                .txt総控除額合計.Text = 計23.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = 計24.ToString("#,##0")
                .txt差引支給額合計.Text = 計25.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = 計26.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = 計27.ToString("#,##0")

            End If

        End With

    End Sub

End Module
