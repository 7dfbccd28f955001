Partial Module 月別給与一覧表表示
    ''' <summary>
    ''' Fills the ten lines of the monthly pay list from the month's pay records at positions 10 to
    ''' 19. It makes three passes over the same range: copy raw values, compute insurance, tax and
    ''' net pay from the box texts, then rewrite every box with "#,##0". 合計() runs between the
    ''' compute pass and the formatting pass, and the column totals are formatted last, so each pass
    ''' depends on the box texts the one before left. Position 10 goes to box 1 and position 19 to
    ''' box 10, which is why every array index is NumOfRow1 − 10.
    ''' </summary>
    Public Sub 表示2()
        ' Fill opens the connection itself when it is closed and closes it again afterwards, so no
        ' explicit Open is needed.
        Dim CN As New System.Data.OleDb.OleDbConnection( _
          "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Staff names are matched to pay records by row position only, pay ordered by WoID and
        ' staff by 整理番号. The two orderings must line up one to one.
        Dim DA_kyuyo As New System.Data.OleDb.OleDbDataAdapter( _
           "SELECT 給与.* FROM 給与 " & "WHERE 給与.実施年月 = ? ORDER BY 給与.WoID;", CN)
        ' OLE DB binds "?" parameters by position, not by name. The value is the first three
        ' characters of 登録.cbo実施年月, a dot, then the chosen month.
        DA_kyuyo.SelectCommand.Parameters.AddWithValue("実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        ' Holds the month's pay records in WoID order, and its row count bounds every loop. With
        ' 13 rows, Math.Min(19, 12) gives 12, so positions 10, 11 and 12 fill boxes 1 to 3 and the
        ' method writes nothing to boxes 4 to 10.
        Dim DT_kyuyo As New DataTable()
        ' All three loops below share this counter.
        Dim NumOfRow1 As Integer
        ' With no records for the month the table stays empty, Math.Min(19, −1) is −1, and no loop
        ' starting at 10 runs.
        DA_kyuyo.Fill(DT_kyuyo)
        ' Every staff row is read, with no month filter. The name for pay position n comes from
        ' staff position n, so this table needs a row at each position a loop reaches, up to index
        ' 19.
        Dim DA_fujun As New System.Data.OleDb.OleDbDataAdapter( _
           "SELECT * FROM サービス実施者 ORDER BY 整理番号;", CN)
        Dim DT_fujun As New DataTable()
        DA_fujun.Fill(DT_fujun)


        ' Inside this block a leading dot refers to the 月別給与一覧表 form; the total boxes further down
        ' name the form in full instead.
        With 月別給与一覧表
            ' Each array holds the ten boxes of one column in row order. Index n therefore
            ' addresses the same employee row in every array.
            Dim 氏名1 As TextBox() = {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            ' Day counts go in as the raw column text and stay that way until the formatting pass
            ' converts each to Decimal and back, so a count of 20.5 ends up shown as "21".
            Dim 就業1 As TextBox() = {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            ' Daily pay multiplies the database column 出勤日数, not this box, so rounding the box for
            ' display later does not change the pay.
            Dim 出勤1 As TextBox() = {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            Dim 有給休暇1 As TextBox() = {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            Dim 特別1 As TextBox() = {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            Dim 欠勤1 As TextBox() = {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            Dim 遅刻1 As TextBox() = {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            ' Hours pass through Val, so "152.5" stays 152.5. Hourly pay reads the same column
            ' again, so 152.5 hours at 1000 gives 152500 even though the formatting pass later
            ' shows the hours as "153".
            Dim 出勤時間1 As TextBox() = {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            ' The overtime, late-night and holiday hour boxes are read back with Val to compute
            ' overtime pay, so their text, not the record, is the source of that figure.
            Dim 残業1 As TextBox() = {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            Dim 深夜1 As TextBox() = {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            Dim 休日1 As TextBox() = {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            Dim 基本給1 As TextBox() = {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            ' For example, 10 overtime hours at 1500, 2 late-night hours at 1875 and no holiday
            ' hours give 15000 + 3750 = 18750. Both passes read this box with Int(text) rather
            ' than Val, so it must hold numeric text; Int raises on a non-numeric string instead
            ' of returning 0.
            Dim 時間外手当1 As TextBox() = {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            ' Bonus text is summed with Val in both passes but has no Decimal variable in the
            ' formatting pass, so it is shown exactly as the record gave it.
            Dim 賞与1 As TextBox() = {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            Dim 家族手当1 As TextBox() = {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            Dim 業務手当1 As TextBox() = {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            Dim 皆勤手当1 As TextBox() = {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            Dim 役職手当1 As TextBox() = {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            Dim 課税分交通費1 As TextBox() = {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            ' This box is written twice. The first pass sums with Val on basic pay. The second
            ' pass uses Int on basic pay and on the business and attendance allowances, so those
            ' three boxes must hold numeric text by then. With 200000 basic pay, 18750 overtime
            ' and 10000 family allowance the sum is 228750. Employment insurance, the taxable
            ' amount and gross pay are all derived from this box.
            Dim 基本給及び諸手当の合計1 As TextBox() = {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            ' The cut to tens uses Int, so 15678 gives Int(1567.8) × 10 = 15670. A negative amount
            ' moves away from zero instead: −15 becomes −20.
            Dim 非課税分交通費1 As TextBox() = {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            Dim その他の非課税分1 As TextBox() = {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            ' The cut commuting pay plus the other non-taxable amount. It is added to gross pay
            ' but stays out of the taxable amount and the employment insurance base.
            Dim 非課税分賃金の合計1 As TextBox() = {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            ' The first-pass social insurance sum reads the health, nursing-care, pension and
            ' employment boxes before the second pass writes them, so it uses whatever text they
            ' already held. The second pass recomputes the sum after setting all four.
            Dim 健康保険料1 As TextBox() = {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            Dim 介護保険料1 As TextBox() = {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            Dim 厚生年金保険料1 As TextBox() = {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            ' This box can hold a fraction: 123456 × 3 / 1000 = 370.368. The second-pass social
            ' insurance sum takes Int of it, giving 370, and the formatting pass shows "370".
            Dim 雇用保険料1 As TextBox() = {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            Dim 社会保険料調整額1 As TextBox() = {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            ' The sum includes the adjustment, which may be negative. For example, health 15000 +
            ' pension 27450 + employment 600 + adjustment −13 = 43037.
            Dim 社会保険料控除額の合計1 As TextBox() = {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            ' Worked through the bands: 300000 gives (61260 − 36374) / 10 + 0.5 = 2489.1, which
            ' becomes 24890. 1000000 gives (336930 − 130668) / 10 + 0.5 = 20626.7, which becomes
            ' 206260.
            Dim 源泉所得税1 As TextBox() = {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            Dim 住民税1 As TextBox() = {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            ' Savings are a deduction counted together with withholding tax and resident tax in
            ' 税金等控除額の合計, not with social insurance.
            Dim 積立金1 As TextBox() = {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            Dim 税還付1 As TextBox() = {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            Dim 年末調整不足額1 As TextBox() = {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            ' Continuing the example, 228750 − 43037 = 185713 falls in the second band: 185713 ×
            ' 0.1021 − 8296 = 10665.30, then 1066.53 + 0.5 gives Int 1067, so the tax is 10670.
            Dim 課税対象額1 As TextBox() = {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            ' Gross pay adds the non-taxable total to the taxable pay, for example 228750 + 15670
            ' + 0 = 244420.
            Dim 総支給額1 As TextBox() = {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            ' Withholding tax plus resident tax plus savings. With a tax of 10670, resident tax of
            ' 12000 and no savings the total is 22670.
            Dim 税金等控除額の合計1 As TextBox() = {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            ' Social insurance total plus tax total, for example 43037 + 22670 = 65707.
            Dim 総控除額1 As TextBox() = {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            ' For example, 244420 − 65707 + a refund of 500 − no shortfall = 179213. Both gross
            ' pay and total deductions are read with Int, so they must hold numeric text here.
            Dim 差引支給額1 As TextBox() = {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}
            ' Only the second-page option fills anything. With it unchecked the method only loads
            ' the data.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", CN)
            ' Only row 0 of this table is used, and every computed line indexes it, so the table
            ' needs at least one row once any line is computed.
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            ' Every read of positions 10 to 19, and every remaining table read, sits under this
            ' check. The employment insurance rate table above is filled whether or not the button
            ' is checked.
            If .RadioButton2.Checked Then
                ' First pass copies days, hours and allowances from the pay record. Overtime pay
                ' is each hour count times its own unit rate, cut to a whole number. Non-taxable
                ' commuting pay is cut down to tens, so 1234 becomes 1230. With ten or fewer pay
                ' records this loop does not run at all.
                For NumOfRow1 = 10 To Math.Min(19, DT_kyuyo.Rows.Count - 1)
                    氏名1(NumOfRow1 - 10).Text = DT_fujun(NumOfRow1)("氏名").ToString
                    就業1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("就業日数").ToString
                    出勤1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("出勤日数").ToString
                    有給休暇1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("有給休暇日数").ToString
                    特別1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("特別日数").ToString
                    欠勤1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("欠勤日数").ToString
                    遅刻1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("遅刻日数").ToString
                    出勤時間1(NumOfRow1 - 10).Text = Val(DT_kyuyo(NumOfRow1)("出勤時間").ToString)
                    残業1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("残業時間").ToString
                    深夜1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("深夜残業時間").ToString
                    休日1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("休日出勤時間").ToString

                    ' When more than one pay basis is nonzero, the last one applied wins: monthly
                    ' salary, then hourly, then daily. With all three zero, the box keeps whatever
                    ' text it already held.
                    If Val(DT_kyuyo(NumOfRow1)("基本給").ToString) <> 0 Then
                        基本給1(NumOfRow1 - 10).Text = Int(DT_kyuyo(NumOfRow1)("基本給").ToString)
                    End If
                    ' Hourly pay is hours worked times the hourly rate, so 160 hours at 1000 gives
                    ' 160000.
                    If Val(DT_kyuyo(NumOfRow1)("時給").ToString) <> 0 Then
                        基本給1(NumOfRow1 - 10).Text = Val(DT_kyuyo(NumOfRow1)("出勤時間").ToString) * Int(DT_kyuyo(NumOfRow1)("時給").ToString)
                    End If
                    ' Daily pay is days worked times the daily rate, so 20 days at 8000 gives
                    ' 160000.
                    If Val(DT_kyuyo(NumOfRow1)("日給").ToString) <> 0 Then
                        基本給1(NumOfRow1 - 10).Text = Val(DT_kyuyo(NumOfRow1)("出勤日数").ToString) * Int(DT_kyuyo(NumOfRow1)("日給").ToString)
                    End If
                    時間外手当1(NumOfRow1 - 10).Text = Int(Val(DT_kyuyo(NumOfRow1)("残業単価").ToString) * Val(残業1(NumOfRow1 - 10).Text) + Val(DT_kyuyo(NumOfRow1)("深夜残業単価").ToString) * Val(深夜1(NumOfRow1 - 10).Text) + Val(DT_kyuyo(NumOfRow1)("休日残業単価").ToString) * Val(休日1(NumOfRow1 - 10).Text))
                    賞与1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("賞与").ToString
                    家族手当1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("家族手当").ToString
                    業務手当1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("業務手当").ToString
                    皆勤手当1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("皆勤手当").ToString
                    役職手当1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("役職手当").ToString
                    課税分交通費1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("課税分交通費").ToString
                    基本給及び諸手当の合計1(NumOfRow1 - 10).Text = Val(基本給1(NumOfRow1 - 10).Text) + Int(時間外手当1(NumOfRow1 - 10).Text) + Val(賞与1(NumOfRow1 - 10).Text) + Val(家族手当1(NumOfRow1 - 10).Text) + Val(業務手当1(NumOfRow1 - 10).Text) + Val(皆勤手当1(NumOfRow1 - 10).Text) + Val(役職手当1(NumOfRow1 - 10).Text) + Val(課税分交通費1(NumOfRow1 - 10).Text)
                    非課税分交通費1(NumOfRow1 - 10).Text = Int(Val(DT_kyuyo(NumOfRow1)("非課税分交通費").ToString) / 10) * 10
                    ' A null column comes back from ToString as an empty string. Writing 0 here
                    ' keeps a number in the box for the sums and Decimal conversions later on.
                    If DT_kyuyo(NumOfRow1)("その他の非課税分").ToString <> "" Then
                        その他の非課税分1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("その他の非課税分").ToString
                    Else
                        その他の非課税分1(NumOfRow1 - 10).Text = 0
                    End If
                    ' Int rounds toward negative infinity, so an adjustment of −12.5 becomes −13.
                    If DT_kyuyo(NumOfRow1)("社会保険料調整額").ToString <> "" Then
                        社会保険料調整額1(NumOfRow1 - 10).Text = Int(DT_kyuyo(NumOfRow1)("社会保険料調整額").ToString)
                    Else
                        社会保険料調整額1(NumOfRow1 - 10).Text = 0
                    End If
                    社会保険料控除額の合計1(NumOfRow1 - 10).Text = Val(健康保険料1(NumOfRow1 - 10).Text) + Val(介護保険料1(NumOfRow1 - 10).Text) + Val(厚生年金保険料1(NumOfRow1 - 10).Text) + Val(雇用保険料1(NumOfRow1 - 10).Text) + Val(社会保険料調整額1(NumOfRow1 - 10).Text)
                    住民税1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("住民税第２回目以降").ToString

                    ' The same null-to-zero rule as the other optional columns, so the Val sums
                    ' and the later Decimal conversion of this box both see a number.
                    If DT_kyuyo(NumOfRow1)("積立金").ToString <> "" Then
                        積立金1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("積立金").ToString
                    Else
                        積立金1(NumOfRow1 - 10).Text = 0
                    End If
                    ' A refund is added back to net pay after all deductions, so a null refund has
                    ' to read as 0, not as empty text.
                    If DT_kyuyo(NumOfRow1)("税還付").ToString <> "" Then
                        税還付1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("税還付").ToString
                    Else
                        税還付1(NumOfRow1 - 10).Text = 0
                    End If
                    ' The year-end shortfall is subtracted from net pay last. Writing 0 for a null
                    ' value keeps the formatting pass's Decimal conversion of this box away from
                    ' empty text.
                    If DT_kyuyo(NumOfRow1)("年末調整不足額").ToString <> "" Then
                        年末調整不足額1(NumOfRow1 - 10).Text = DT_kyuyo(NumOfRow1)("年末調整不足額").ToString
                    Else
                        年末調整不足額1(NumOfRow1 - 10).Text = 0
                    End If
                Next

                ' 基本データ and the two rate tables are read whole. The loop that follows takes each row's
                ' standard monthly amounts from the 基本データ row of that row's WoID.
                Dim DA_sinnryousyo As New System.Data.OleDb.OleDbDataAdapter( _
                   "SELECT * FROM サービス実施者 " & "WHERE 整理番号=?", CN)
                ' Val turns the registration-number text into a number, giving 0 for text with no
                ' leading digits. OLE DB binds it to the single "?" by position.
                DA_sinnryousyo.SelectCommand.Parameters.AddWithValue("整理番号", Val(登録.txt実施者整理番号.Text))
                Dim DT_sinnryousyo As New DataTable()
                ' Fill runs on the same connection as the earlier queries and opens and closes it
                ' on its own.
                DA_sinnryousyo.Fill(DT_sinnryousyo)
                ' All of 基本データ is read once, then searched in memory with DataTable.Select for
                ' each line, with no per-row query.
                Dim DA_kihondata As New System.Data.OleDb.OleDbDataAdapter( _
                   "SELECT 基本データ.* FROM 基本データ", CN)
                Dim DT_kihondata As New DataTable()
                DA_kihondata.Fill(DT_kihondata)
                ' The health table is searched by exact 標準報酬月額, so each grade stored in 基本データ must
                ' equal one of this table's values, or the (0) index on the empty result raises.
                Dim DA_kenkou As New System.Data.OleDb.OleDbDataAdapter( _
                   "SELECT * FROM 健康保険料額表", CN)
                Dim DT_kenkou As New DataTable()
                DA_kenkou.Fill(DT_kenkou)
                ' The pension table uses the same exact-match lookup and returns 被保険者負担額 from the
                ' matching row.
                Dim DA_kousei As New System.Data.OleDb.OleDbDataAdapter( _
                   "SELECT * FROM 厚生年金保険料額表", CN)
                Dim DT_kousei As New DataTable()
                DA_kousei.Fill(DT_kousei)

                ' Second pass: every amount below is rebuilt from the box texts set above.
                ' Withholding tax on the taxable amount (pay and allowances minus social
                ' insurance) uses a rate and a deduction per band, then rounds to the nearest ten.
                ' For example, 200000 gives 200000 × 0.1021 − 8296 = 12124, which becomes 12120,
                ' and 100000 gives 5105, which becomes 5110. Net pay is gross pay minus total
                ' deductions, plus the tax refund, minus the year-end shortfall.
                For NumOfRow1 = 10 To Math.Min(19, DT_kyuyo.Rows.Count - 1)
                    ' For a record with WoID 7 the filter is "WoID=7", and (0) takes the first
                    ' matching row. A WoID with no 基本データ row gives an empty array, and (0) then
                    ' raises IndexOutOfRangeException.
                    Dim 基本 As DataRow = DT_kihondata.Select("WoID=" & Val(DT_kyuyo(NumOfRow1)("WoID").ToString))(0)

                    ' The rate-table row of the amount is read only when a standard monthly amount is set.
                    ' The health figure is the employee share for someone not in the nursing-care
                    ' category. Nursing care is the standard monthly amount × 10 / 1000, so 300000
                    ' gives 3000, for a row whose 介護保険40歳以上65歳未満に該当 is set; other rows pay none.
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                        健康保険料1(NumOfRow1 - 10).Text = DT_kenkou.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        健康保険料1(NumOfRow1 - 10).Text = 0
                    End If

                    介護保険料1(NumOfRow1 - 10).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10 / 1000)

                    ' Same guard as for health insurance. With no pension grade, the pension table
                    ' is never indexed and 0 is shown.
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                        厚生年金保険料1(NumOfRow1 - 10).Text = DT_kousei.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                    Else
                        厚生年金保険料1(NumOfRow1 - 10).Text = 0
                    End If

                    基本給及び諸手当の合計1(NumOfRow1 - 10).Text = Int(基本給1(NumOfRow1 - 10).Text) + Int(時間外手当1(NumOfRow1 - 10).Text) + Val(賞与1(NumOfRow1 - 10).Text) + Val(家族手当1(NumOfRow1 - 10).Text) + Int(業務手当1(NumOfRow1 - 10).Text) + Int(皆勤手当1(NumOfRow1 - 10).Text) + Val(役職手当1(NumOfRow1 - 10).Text) + Val(課税分交通費1(NumOfRow1 - 10).Text)
                    非課税分賃金の合計1(NumOfRow1 - 10).Text = Val(非課税分交通費1(NumOfRow1 - 10).Text) + Val(その他の非課税分1(NumOfRow1 - 10).Text)
                    総支給額1(NumOfRow1 - 10).Text = Int(基本給及び諸手当の合計1(NumOfRow1 - 10).Text) + Val(非課税分賃金の合計1(NumOfRow1 - 10).Text)
                    雇用保険料1(NumOfRow1 - 10).Text = Int(基本給及び諸手当の合計1(NumOfRow1 - 10).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    社会保険料控除額の合計1(NumOfRow1 - 10).Text = Val(健康保険料1(NumOfRow1 - 10).Text) + Val(介護保険料1(NumOfRow1 - 10).Text) + Val(厚生年金保険料1(NumOfRow1 - 10).Text) + Int(雇用保険料1(NumOfRow1 - 10).Text) + Val(社会保険料調整額1(NumOfRow1 - 10).Text)
                    課税対象額1(NumOfRow1 - 10).Text = Int(基本給及び諸手当の合計1(NumOfRow1 - 10).Text) - Val(社会保険料控除額の合計1(NumOfRow1 - 10).Text)
                    源泉所得税1(NumOfRow1 - 10).Text = IIf(Val(課税対象額1(NumOfRow1 - 10).Text) <= 162500, Int(Val(課税対象額1(NumOfRow1 - 10).Text) * 0.05105 / 10 + 0.5) * 10, _
                                IIf(Val(課税対象額1(NumOfRow1 - 10).Text) >= 162501 And Val(課税対象額1(NumOfRow1 - 10).Text) <= 275000, Int((Val(課税対象額1(NumOfRow1 - 10).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, _
                                IIf(Val(課税対象額1(NumOfRow1 - 10).Text) >= 275001 And Val(課税対象額1(NumOfRow1 - 10).Text) <= 579166, Int((Val(課税対象額1(NumOfRow1 - 10).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, _
                                IIf(Val(課税対象額1(NumOfRow1 - 10).Text) >= 579167 And Val(課税対象額1(NumOfRow1 - 10).Text) <= 750000, Int((Val(課税対象額1(NumOfRow1 - 10).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, _
                                IIf(Val(課税対象額1(NumOfRow1 - 10).Text) >= 750001 And Val(課税対象額1(NumOfRow1 - 10).Text) <= 1500000, Int((Val(課税対象額1(NumOfRow1 - 10).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, _
                                IIf(Val(課税対象額1(NumOfRow1 - 10).Text) >= 1500001, Int((Val(課税対象額1(NumOfRow1 - 10).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, _
                                ""))))))
                    税金等控除額の合計1(NumOfRow1 - 10).Text = Val(源泉所得税1(NumOfRow1 - 10).Text) + Val(住民税1(NumOfRow1 - 10).Text) + Val(積立金1(NumOfRow1 - 10).Text)
                    総控除額1(NumOfRow1 - 10).Text = Val(社会保険料控除額の合計1(NumOfRow1 - 10).Text) + Val(税金等控除額の合計1(NumOfRow1 - 10).Text)
                    差引支給額1(NumOfRow1 - 10).Text = Int(総支給額1(NumOfRow1 - 10).Text) - Int(総控除額1(NumOfRow1 - 10).Text) + Val(税還付1(NumOfRow1 - 10).Text) - Val(年末調整不足額1(NumOfRow1 - 10).Text)

                Next
                合計()
                ' Formatting runs only after every row is computed and 合計() has run. Each box must
                ' then hold a number, because it is converted to Decimal with the current culture.
                For NumOfRow1 = 10 To Math.Min(19, DT_kyuyo.Rows.Count - 1)
                    ' "#,##0" adds thousands separators and rounds to whole units, away from zero
                    ' at the midpoint. So 152.5 hours shows as "153" and 1234567 shows as
                    ' "1,234,567". The rounded text replaces the box contents.
                    Dim 就業1_d, 出勤1_d, 有給休暇1_d, 特別1_d, 欠勤1_d, 遅刻1_d, 出勤時間1_d, 残業1_d, 深夜1_d, 休日1_d, 基本給1_d, 時間外手当1_d, 家族手当1_d, 業務手当1_d, 皆勤手当1_d, 役職手当1_d, 課税分交通費1_d, _
                       非課税分交通費1_d, その他の非課税分1_d, 健康保険料1_d, 介護保険料1_d, 厚生年金保険料1_d, 雇用保険料1_d, 社会保険料調整額1_d, 源泉所得税1_d, 住民税1_d, 積立金1_d, 税還付1_d, 年末調整不足額1_d, _
                       課税対象額1_d, 総支給額1_d, 税金等控除額の合計1_d, 総控除額1_d, 社会保険料控除額の合計1_d, 差引支給額1_d, 基本給及び諸手当の合計1_d, 非課税分賃金の合計1_d As Decimal

                    就業1_d = 就業1(NumOfRow1 - 10).Text
                    出勤1_d = 出勤1(NumOfRow1 - 10).Text
                    有給休暇1_d = 有給休暇1(NumOfRow1 - 10).Text
                    特別1_d = 特別1(NumOfRow1 - 10).Text
                    欠勤1_d = 欠勤1(NumOfRow1 - 10).Text
                    遅刻1_d = 遅刻1(NumOfRow1 - 10).Text
                    出勤時間1_d = 出勤時間1(NumOfRow1 - 10).Text
                    残業1_d = 残業1(NumOfRow1 - 10).Text
                    深夜1_d = 深夜1(NumOfRow1 - 10).Text
                    休日1_d = 休日1(NumOfRow1 - 10).Text
                    基本給1_d = 基本給1(NumOfRow1 - 10).Text
                    時間外手当1_d = 時間外手当1(NumOfRow1 - 10).Text
                    家族手当1_d = 家族手当1(NumOfRow1 - 10).Text
                    業務手当1_d = 業務手当1(NumOfRow1 - 10).Text
                    皆勤手当1_d = 皆勤手当1(NumOfRow1 - 10).Text
                    役職手当1_d = 役職手当1(NumOfRow1 - 10).Text
                    課税分交通費1_d = 課税分交通費1(NumOfRow1 - 10).Text
                    非課税分交通費1_d = 非課税分交通費1(NumOfRow1 - 10).Text
                    その他の非課税分1_d = その他の非課税分1(NumOfRow1 - 10).Text
                    健康保険料1_d = 健康保険料1(NumOfRow1 - 10).Text
                    介護保険料1_d = 介護保険料1(NumOfRow1 - 10).Text
                    厚生年金保険料1_d = 厚生年金保険料1(NumOfRow1 - 10).Text
                    雇用保険料1_d = 雇用保険料1(NumOfRow1 - 10).Text
                    社会保険料調整額1_d = 社会保険料調整額1(NumOfRow1 - 10).Text
                    源泉所得税1_d = 源泉所得税1(NumOfRow1 - 10).Text
                    住民税1_d = 住民税1(NumOfRow1 - 10).Text
                    積立金1_d = 積立金1(NumOfRow1 - 10).Text
                    税還付1_d = 税還付1(NumOfRow1 - 10).Text
                    年末調整不足額1_d = 年末調整不足額1(NumOfRow1 - 10).Text
                    課税対象額1_d = 課税対象額1(NumOfRow1 - 10).Text
                    総支給額1_d = 総支給額1(NumOfRow1 - 10).Text
                    税金等控除額の合計1_d = 税金等控除額の合計1(NumOfRow1 - 10).Text
                    総控除額1_d = 総控除額1(NumOfRow1 - 10).Text
                    社会保険料控除額の合計1_d = 社会保険料控除額の合計1(NumOfRow1 - 10).Text
                    差引支給額1_d = 差引支給額1(NumOfRow1 - 10).Text
                    基本給及び諸手当の合計1_d = 基本給及び諸手当の合計1(NumOfRow1 - 10).Text
                    非課税分賃金の合計1_d = 非課税分賃金の合計1(NumOfRow1 - 10).Text

                    就業1(NumOfRow1 - 10).Text = 就業1_d.ToString("#,##0")
                    出勤1(NumOfRow1 - 10).Text = 出勤1_d.ToString("#,##0")
                    有給休暇1(NumOfRow1 - 10).Text = 有給休暇1_d.ToString("#,##0")
                    特別1(NumOfRow1 - 10).Text = 特別1_d.ToString("#,##0")
                    欠勤1(NumOfRow1 - 10).Text = 欠勤1_d.ToString("#,##0")
                    遅刻1(NumOfRow1 - 10).Text = 遅刻1_d.ToString("#,##0")
                    出勤時間1(NumOfRow1 - 10).Text = 出勤時間1_d.ToString("#,##0")
                    残業1(NumOfRow1 - 10).Text = 残業1_d.ToString("#,##0")
                    深夜1(NumOfRow1 - 10).Text = 深夜1_d.ToString("#,##0")
                    休日1(NumOfRow1 - 10).Text = 休日1_d.ToString("#,##0")
                    基本給1(NumOfRow1 - 10).Text = 基本給1_d.ToString("#,##0")
                    時間外手当1(NumOfRow1 - 10).Text = 時間外手当1_d.ToString("#,##0")
                    家族手当1(NumOfRow1 - 10).Text = 家族手当1_d.ToString("#,##0")
                    業務手当1(NumOfRow1 - 10).Text = 業務手当1_d.ToString("#,##0")
                    皆勤手当1(NumOfRow1 - 10).Text = 皆勤手当1_d.ToString("#,##0")
                    役職手当1(NumOfRow1 - 10).Text = 役職手当1_d.ToString("#,##0")
                    課税分交通費1(NumOfRow1 - 10).Text = 課税分交通費1_d.ToString("#,##0")
                    非課税分交通費1(NumOfRow1 - 10).Text = 非課税分交通費1_d.ToString("#,##0")
                    その他の非課税分1(NumOfRow1 - 10).Text = その他の非課税分1_d.ToString("#,##0")
                    健康保険料1(NumOfRow1 - 10).Text = 健康保険料1_d.ToString("#,##0")
                    介護保険料1(NumOfRow1 - 10).Text = 介護保険料1_d.ToString("#,##0")
                    厚生年金保険料1(NumOfRow1 - 10).Text = 厚生年金保険料1_d.ToString("#,##0")
                    雇用保険料1(NumOfRow1 - 10).Text = 雇用保険料1_d.ToString("#,##0")
                    社会保険料調整額1(NumOfRow1 - 10).Text = 社会保険料調整額1_d.ToString("#,##0")
                    源泉所得税1(NumOfRow1 - 10).Text = 源泉所得税1_d.ToString("#,##0")
                    住民税1(NumOfRow1 - 10).Text = 住民税1_d.ToString("#,##0")
                    積立金1(NumOfRow1 - 10).Text = 積立金1_d.ToString("#,##0")
                    税還付1(NumOfRow1 - 10).Text = 税還付1_d.ToString("#,##0")
                    年末調整不足額1(NumOfRow1 - 10).Text = 年末調整不足額1_d.ToString("#,##0")
                    課税対象額1(NumOfRow1 - 10).Text = 課税対象額1_d.ToString("#,##0")
                    総支給額1(NumOfRow1 - 10).Text = 総支給額1_d.ToString("#,##0")
                    税金等控除額の合計1(NumOfRow1 - 10).Text = 税金等控除額の合計1_d.ToString("#,##0")
                    総控除額1(NumOfRow1 - 10).Text = 総控除額1_d.ToString("#,##0")
                    社会保険料控除額の合計1(NumOfRow1 - 10).Text = 社会保険料控除額の合計1_d.ToString("#,##0")
                    差引支給額1(NumOfRow1 - 10).Text = 差引支給額1_d.ToString("#,##0")
                    基本給及び諸手当の合計1(NumOfRow1 - 10).Text = 基本給及び諸手当の合計1_d.ToString("#,##0")
                    非課税分賃金の合計1(NumOfRow1 - 10).Text = 非課税分賃金の合計1_d.ToString("#,##0")
                Next
                ' The column totals are read back as Decimal and rewritten with separators. The 小計
                ' numbers are not in column order (小計7 is the perfect-attendance total, 小計6 the
                ' position allowance, 小計32 the social insurance total), so pair them by the box
                ' each one reads.
                Dim 小計 As Decimal
                小計 = 月別給与一覧表.txt基本給合計.Text
                ' Each assignment converts String to Decimal implicitly with the current culture.
                ' So every total box must hold number text at this point, after 合計() and the row
                ' formatting pass have run.
                Dim 小計2 As Decimal
                小計2 = 月別給与一覧表.txt時間外手当合計.Text
                Dim 小計3 As Decimal
                小計3 = 月別給与一覧表.txt家族手当合計.Text
                Dim 小計4 As Decimal
                小計4 = 月別給与一覧表.txt業務手当合計.Text
                Dim 小計7 As Decimal
                小計7 = 月別給与一覧表.txt皆勤手当合計.Text
                Dim 小計6 As Decimal
                小計6 = 月別給与一覧表.txt役職手当合計.Text
                Dim 小計8 As Decimal
                小計8 = 月別給与一覧表.txt課税分交通費合計.Text
                Dim 小計9 As Decimal
                小計9 = 月別給与一覧表.txt非課税分交通費合計.Text
                Dim 小計10 As Decimal
                小計10 = 月別給与一覧表.txtその他の非課税分合計.Text
                Dim 小計11 As Decimal
                小計11 = 月別給与一覧表.txt健康保険料合計.Text
                Dim 小計12 As Decimal
                小計12 = 月別給与一覧表.txt介護保険料合計.Text
                Dim 小計13 As Decimal
                小計13 = 月別給与一覧表.txt厚生年金保険料合計.Text
                Dim 小計14 As Decimal
                小計14 = 月別給与一覧表.txt雇用保険料合計.Text
                Dim 小計15 As Decimal
                小計15 = 月別給与一覧表.txt社会保険料調整額合計.Text
                Dim 小計16 As Decimal
                小計16 = 月別給与一覧表.txt源泉所得税合計.Text
                Dim 小計17 As Decimal
                小計17 = 月別給与一覧表.txt住民税合計.Text
                Dim 小計18 As Decimal
                小計18 = 月別給与一覧表.txt積立金合計.Text
                ' The refund and shortfall totals are converted like the others, so they also need
                ' number text, not empty text.
                Dim 小計19 As Decimal
                小計19 = 月別給与一覧表.txt税還付合計.Text
                Dim 小計20 As Decimal
                小計20 = 月別給与一覧表.txt年末調整不足額合計.Text
                Dim 小計21 As Decimal
                小計21 = 月別給与一覧表.txt課税対象額合計.Text
                Dim 小計22 As Decimal
                小計22 = 月別給与一覧表.txt総支給額合計.Text
                Dim 小計23 As Decimal
                小計23 = 月別給与一覧表.txt税金等控除額の合計の合計.Text
                Dim 小計24 As Decimal
                小計24 = 月別給与一覧表.txt総控除額合計.Text
                ' The 小計 numbers skip 5, 27 and 29 to 31. Only the box a variable is read from
                ' decides which box it is written back to.
                Dim 小計32 As Decimal
                小計32 = 月別給与一覧表.txt社会保険料控除額の合計の合計.Text
                ' The net-pay total is read here and rewritten below with separators; it is not
                ' recomputed from the rows.
                Dim 小計28 As Decimal
                小計28 = 月別給与一覧表.txt差引支給額合計.Text
                Dim 小計25 As Decimal
                小計25 = 月別給与一覧表.txt基本給及び諸手当の合計の合計.Text
                ' This is the last total read. Every conversion above must succeed before the
                ' writes below begin, so one non-numeric total raises and leaves all the total
                ' boxes unformatted.
                Dim 小計26 As Decimal
                小計26 = 月別給与一覧表.txt非課税分賃金の合計の合計.Text

                月別給与一覧表.txt基本給合計.Text = 小計.ToString("#,##0")
                月別給与一覧表.txt時間外手当合計.Text = 小計2.ToString("#,##0")
                月別給与一覧表.txt家族手当合計.Text = 小計3.ToString("#,##0")
                月別給与一覧表.txt業務手当合計.Text = 小計4.ToString("#,##0")
                月別給与一覧表.txt皆勤手当合計.Text = 小計7.ToString("#,##0")
                月別給与一覧表.txt役職手当合計.Text = 小計6.ToString("#,##0")
                月別給与一覧表.txt課税分交通費合計.Text = 小計8.ToString("#,##0")
                月別給与一覧表.txt非課税分交通費合計.Text = 小計9.ToString("#,##0")
                月別給与一覧表.txtその他の非課税分合計.Text = 小計10.ToString("#,##0")
                月別給与一覧表.txt健康保険料合計.Text = 小計11.ToString("#,##0")
                月別給与一覧表.txt介護保険料合計.Text = 小計12.ToString("#,##0")
                月別給与一覧表.txt厚生年金保険料合計.Text = 小計13.ToString("#,##0")
                月別給与一覧表.txt雇用保険料合計.Text = 小計14.ToString("#,##0")
                月別給与一覧表.txt社会保険料調整額合計.Text = 小計15.ToString("#,##0")
                月別給与一覧表.txt源泉所得税合計.Text = 小計16.ToString("#,##0")
                月別給与一覧表.txt住民税合計.Text = 小計17.ToString("#,##0")
                月別給与一覧表.txt積立金合計.Text = 小計18.ToString("#,##0")
                月別給与一覧表.txt税還付合計.Text = 小計19.ToString("#,##0")
                月別給与一覧表.txt年末調整不足額合計.Text = 小計20.ToString("#,##0")
                月別給与一覧表.txt課税対象額合計.Text = 小計21.ToString("#,##0")
                月別給与一覧表.txt総支給額合計.Text = 小計22.ToString("#,##0")
                月別給与一覧表.txt税金等控除額の合計の合計.Text = 小計23.ToString("#,##0")
                月別給与一覧表.txt総控除額合計.Text = 小計24.ToString("#,##0")
                月別給与一覧表.txt社会保険料控除額の合計の合計.Text = 小計32.ToString("#,##0")
                月別給与一覧表.txt差引支給額合計.Text = 小計28.ToString("#,##0")
                月別給与一覧表.txt基本給及び諸手当の合計の合計.Text = 小計25.ToString("#,##0")
                月別給与一覧表.txt非課税分賃金の合計の合計.Text = 小計26.ToString("#,##0")

            End If
        End With

    End Sub
End Module
