Imports System.Data.OleDb
Partial Module 月別給与一覧表表示
    ''' <summary>
    ''' Fills one page of the monthly salary list. It loads that month's salary rows and the
    ''' provider list, copies attendance and pay into the ten on-screen slots, then works out
    ''' insurance, tax, deductions and net pay. Last, it formats every box and the column totals
    ''' with thousands separators.
    ''' </summary>
    Public Sub 表示7()
        '***********************************************************データセット
        Dim cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")  'データベースに接続
        ' Rows come back in WoID order, and the loops below put them into screen slots by
        ' position, so this order decides which slot each row lands in.
        Dim dt As New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 = ? ORDER BY 給与.WoID;", cn)   'SQL文で取り出す
        ' The month key is the first three characters of the year combo, a dot, then the month
        ' combo text, for example "AB1" and "5" give "AB1.5". It must match 実施年月 exactly as
        ' stored, because the WHERE clause compares for equality.
        dt.SelectCommand.Parameters.AddWithValue("?", Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        ' The month filter can match no rows, or fewer than 61; in either case the row loops below
        ' have nothing to do for this page, because they start at index 60.
        Dim ds As New DataTable 'データテーブルを用意
        ' Fill opens the connection when it is closed and closes it again afterwards, so these
        ' reads need no explicit Open or Close.
        dt.Fill(ds) 'データテーブルに設定

        ' This list is read in 整理番号 order and indexed by the same i as the salary rows.
        Dim dta As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", cn)   'SQL文で取り出す
        ' This query has no month filter, so dsa holds every provider. The first loop reads dsa(i)
        ' for the same i as the salary row, so dsa needs a row at each index the loop reaches, up
        ' to 69.
        Dim dsa As New DataTable 'データテーブルを用意
        ' Like the salary table, this read opens and closes the shared connection by itself.
        dta.Fill(dsa) 'データテーブルに設定

        ' Inside this With block, every leading dot, including each box gathered into the arrays
        ' below, refers to the form 月別給与一覧表.
        With 月別給与一覧表
            '***********************************************************名前と就業日数
            Dim arrayName() As TextBox = {.txt氏名1,
                                          .txt氏名2,
                                          .txt氏名3,
                                          .txt氏名4,
                                          .txt氏名5,
                                          .txt氏名6,
                                          .txt氏名7,
                                          .txt氏名8,
                                          .txt氏名9,
                                          .txt氏名10}
            ' Each array in this block lists the ten boxes of one column in slot order, and all
            ' are indexed by i - 60. So the salary row at index 60 lands in the first box and the
            ' row at index 69 in the tenth. Every array must keep ten boxes in the same order, or
            ' one column would shift against the others.
            Dim arrayWorking() As TextBox = {.txt就業1,
                                             .txt就業2,
                                             .txt就業3,
                                             .txt就業4,
                                             .txt就業5,
                                             .txt就業6,
                                             .txt就業7,
                                             .txt就業8,
                                             .txt就業9,
                                             .txt就業10}
            ' Attendance days are only shown here. The daily-rate pay reads 出勤日数 from the row
            ' itself, not from these boxes.
            Dim arrayAttendance() As TextBox = {.txt出勤1,
                                                 .txt出勤2,
                                                .txt出勤3,
                                                .txt出勤4,
                                                .txt出勤5,
                                                .txt出勤6,
                                                .txt出勤7,
                                                .txt出勤8,
                                                .txt出勤9,
                                                .txt出勤10}
            ' Paid-leave boxes, like the special, absence, late and working-day boxes, are written
            ' and then reformatted, but no amount on this page reads them.
            Dim arrayPaidLeave() As TextBox = {.txt有給休暇1,
                                               .txt有給休暇2,
                                                .txt有給休暇3,
                                                .txt有給休暇4,
                                                .txt有給休暇5,
                                                .txt有給休暇6,
                                                .txt有給休暇7,
                                                .txt有給休暇8,
                                                .txt有給休暇9,
                                                .txt有給休暇10}
            Dim arraySpecial() As TextBox = {.txt特別1,
                                             .txt特別2,
                                             .txt特別3,
                                             .txt特別4,
                                             .txt特別5,
                                             .txt特別6,
                                             .txt特別7,
                                             .txt特別8,
                                             .txt特別9,
                                             .txt特別10}
            Dim arrayAbsence() As TextBox = {.txt欠勤1,
                                             .txt欠勤2,
                                             .txt欠勤3,
                                             .txt欠勤4,
                                             .txt欠勤5,
                                             .txt欠勤6,
                                             .txt欠勤7,
                                             .txt欠勤8,
                                             .txt欠勤9,
                                             .txt欠勤10}
            Dim arrayLate() As TextBox = {.txt遅刻1,
                                         .txt遅刻2,
                                         .txt遅刻3,
                                         .txt遅刻4,
                                         .txt遅刻5,
                                         .txt遅刻6,
                                         .txt遅刻7,
                                         .txt遅刻8,
                                         .txt遅刻9,
                                         .txt遅刻10}
            '***********************************************************出勤時間から総支給
            Dim arrayWorkingTime() As TextBox = {.txt出勤時間1,
                                                 .txt出勤時間2,
                                                .txt出勤時間3,
                                                .txt出勤時間4,
                                                .txt出勤時間5,
                                                .txt出勤時間6,
                                                .txt出勤時間7,
                                                .txt出勤時間8,
                                                .txt出勤時間9,
                                                .txt出勤時間10}
            ' The overtime allowance reads these boxes back through Val after they are filled, so
            ' they must be written before that step. Empty text counts as 0 hours there.
            Dim arrayOverTime() As TextBox = {.txt残業1,
                                              .txt残業2,
                                             .txt残業3,
                                             .txt残業4,
                                             .txt残業5,
                                             .txt残業6,
                                             .txt残業7,
                                             .txt残業8,
                                             .txt残業9,
                                             .txt残業10}
            ' Night hours are multiplied by 深夜残業単価, for example 4 hours at 1,562.5 add 6,250 to
            ' the allowance.
            Dim arrayNightOverTime() As TextBox = {.txt深夜1,
                                                   .txt深夜2,
                                                  .txt深夜3,
                                                  .txt深夜4,
                                                  .txt深夜5,
                                                  .txt深夜6,
                                                  .txt深夜7,
                                                  .txt深夜8,
                                                  .txt深夜9,
                                                  .txt深夜10}
            ' Holiday hours are multiplied by 休日残業単価, for example 8 hours at 1,350 add 10,800 to
            ' the allowance.
            Dim arrayHoliday() As TextBox = {.txt休日1,
                                               .txt休日2,
                                              .txt休日3,
                                              .txt休日4,
                                              .txt休日5,
                                              .txt休日6,
                                              .txt休日7,
                                              .txt休日8,
                                              .txt休日9,
                                              .txt休日10}
            ' The first loop writes the base box according to whichever pay basis applies, and the
            ' second loop reads it back with Int.
            Dim arrayBase() As TextBox = {.txt基本給1,
                                          .txt基本給2,
                                         .txt基本給3,
                                         .txt基本給4,
                                         .txt基本給5,
                                         .txt基本給6,
                                         .txt基本給7,
                                         .txt基本給8,
                                         .txt基本給9,
                                         .txt基本給10}
            ' The overtime allowance is stored as a whole number after Int, and both taxable-pay
            ' sums read it back with Int.
            Dim arrayOverTimeAllowance() As TextBox = {.txt時間外手当1,
                                                        .txt時間外手当2,
                                                       .txt時間外手当3,
                                                       .txt時間外手当4,
                                                       .txt時間外手当5,
                                                       .txt時間外手当6,
                                                       .txt時間外手当7,
                                                       .txt時間外手当8,
                                                       .txt時間外手当9,
                                                       .txt時間外手当10}
            Dim arrayBonus() As TextBox = {.txt賞与1,
                                           .txt賞与2,
                                          .txt賞与3,
                                          .txt賞与4,
                                          .txt賞与5,
                                          .txt賞与6,
                                          .txt賞与7,
                                          .txt賞与8,
                                          .txt賞与9,
                                          .txt賞与10}
            ' Family allowances enter taxable pay through Val, so a null column adds nothing to
            ' the sum.
            Dim arrayFamilyAllowance() As TextBox = {.txt家族手当1,
                                                     .txt家族手当2,
                                                    .txt家族手当3,
                                                    .txt家族手当4,
                                                    .txt家族手当5,
                                                    .txt家族手当6,
                                                    .txt家族手当7,
                                                    .txt家族手当8,
                                                    .txt家族手当9,
                                                    .txt家族手当10}
            ' Business allowances are copied from 業務手当 and added to taxable pay in both loops.
            Dim arrayBusinessAllowance() As TextBox = {.txt業務手当1,
                                                     .txt業務手当2,
                                                    .txt業務手当3,
                                                    .txt業務手当4,
                                                    .txt業務手当5,
                                                    .txt業務手当6,
                                                    .txt業務手当7,
                                                    .txt業務手当8,
                                                    .txt業務手当9,
                                                    .txt業務手当10}
            ' Perfect-attendance and position allowances, in this array and the next, enter both
            ' taxable-pay sums through Val.
            Dim arrayPerfectAttendanceAllowance() As TextBox = {.txt皆勤手当1,
                                                     .txt皆勤手当2,
                                                    .txt皆勤手当3,
                                                    .txt皆勤手当4,
                                                    .txt皆勤手当5,
                                                    .txt皆勤手当6,
                                                    .txt皆勤手当7,
                                                    .txt皆勤手当8,
                                                    .txt皆勤手当9,
                                                    .txt皆勤手当10}
            Dim arrayPositionAllowance() As TextBox = {.txt役職手当1,
                                                       .txt役職手当2,
                                                      .txt役職手当3,
                                                      .txt役職手当4,
                                                      .txt役職手当5,
                                                      .txt役職手当6,
                                                      .txt役職手当7,
                                                      .txt役職手当8,
                                                      .txt役職手当9,
                                                      .txt役職手当10}
            ' These boxes carry 課税分交通費, the taxable part of commuting pay, which is the last term
            ' of taxable pay.
            Dim arrayTax() As TextBox = {.txt課税分交通費1,
                                         .txt課税分交通費2,
                                         .txt課税分交通費3,
                                         .txt課税分交通費4,
                                         .txt課税分交通費5,
                                         .txt課税分交通費6,
                                         .txt課税分交通費7,
                                         .txt課税分交通費8,
                                         .txt課税分交通費9,
                                         .txt課税分交通費10}
            ' Taxable pay is written twice for each slot. The second value drives employment
            ' insurance, total pay and the income-tax base.
            Dim arrayBaseAndAllowance() As TextBox = {.txt基本給及び諸手当の合計1,
                                                      .txt基本給及び諸手当の合計2,
                                                      .txt基本給及び諸手当の合計3,
                                                      .txt基本給及び諸手当の合計4,
                                                      .txt基本給及び諸手当の合計5,
                                                      .txt基本給及び諸手当の合計6,
                                                      .txt基本給及び諸手当の合計7,
                                                      .txt基本給及び諸手当の合計8,
                                                      .txt基本給及び諸手当の合計9,
                                                      .txt基本給及び諸手当の合計10}
            ' Non-taxable commuting pay, cut down to whole tens, is the first of the two terms of
            ' non-taxable pay.
            Dim arrayNonTaxablePaidOvertimeAllowance() As TextBox = {.txt非課税分交通費1,
                                                                     .txt非課税分交通費2,
                                                                     .txt非課税分交通費3,
                                                                     .txt非課税分交通費4,
                                                                     .txt非課税分交通費5,
                                                                     .txt非課税分交通費6,
                                                                     .txt非課税分交通費7,
                                                                     .txt非課税分交通費8,
                                                                     .txt非課税分交通費9,
                                                                     .txt非課税分交通費10}
            ' Other non-taxable pay is added to the rounded commuting pay to make non-taxable pay.
            Dim arrayNonTaxablePaidOthersAllowance() As TextBox = {.txtその他の非課税分1,
                                                                        .txtその他の非課税分2,
                                                                        .txtその他の非課税分3,
                                                                        .txtその他の非課税分4,
                                                                        .txtその他の非課税分5,
                                                                        .txtその他の非課税分6,
                                                                        .txtその他の非課税分7,
                                                                        .txtその他の非課税分8,
                                                                        .txtその他の非課税分9,
                                                                        .txtその他の非課税分10}
            ' These 非課税分賃金の合計 boxes receive non-taxable pay, for example 12,340 + 3,000 = 15,340.
            ' That amount goes into total pay but stays out of taxable pay and income tax.
            Dim arrayDeductionALL2() As TextBox = {.txt非課税分賃金の合計1,
                                                  .txt非課税分賃金の合計2,
                                                  .txt非課税分賃金の合計3,
                                                  .txt非課税分賃金の合計4,
                                                  .txt非課税分賃金の合計5,
                                                  .txt非課税分賃金の合計6,
                                                  .txt非課税分賃金の合計7,
                                                  .txt非課税分賃金の合計8,
                                                  .txt非課税分賃金の合計9,
                                                  .txt非課税分賃金の合計10}
            '***********************************************************社会保険料控除額合計まで
            Dim arrayHealthInsuranceUnpaid() As TextBox = {.txt健康保険料1,
                                                           .txt健康保険料2,
                                                           .txt健康保険料3,
                                                           .txt健康保険料4,
                                                           .txt健康保険料5,
                                                           .txt健康保険料6,
                                                           .txt健康保険料7,
                                                           .txt健康保険料8,
                                                           .txt健康保険料9,
                                                           .txt健康保険料10}
            ' Care premiums come only from the second loop. They can hold a fraction, such as
            ' 588.5, until the display loop rounds them.
            Dim arraycareInsurance() As TextBox = {.txt介護保険料1,
                                                    .txt介護保険料2,
                                                    .txt介護保険料3,
                                                    .txt介護保険料4,
                                                    .txt介護保険料5,
                                                    .txt介護保険料6,
                                                    .txt介護保険料7,
                                                    .txt介護保険料8,
                                                    .txt介護保険料9,
                                                    .txt介護保険料10}
            ' Pension premiums are copied as text from the pension table's 被保険者負担額 column, or set
            ' to "0" when the remuneration is not above 0.
            Dim arrayWelfarePension() As TextBox = {.txt厚生年金保険料1,
                                                     .txt厚生年金保険料2,
                                                     .txt厚生年金保険料3,
                                                     .txt厚生年金保険料4,
                                                     .txt厚生年金保険料5,
                                                     .txt厚生年金保険料6,
                                                     .txt厚生年金保険料7,
                                                     .txt厚生年金保険料8,
                                                     .txt厚生年金保険料9,
                                                     .txt厚生年金保険料10}
            ' Only the second loop writes employment premiums. The first loop's social insurance
            ' sum reads these boxes earlier, so it sees whatever they held when the method began.
            Dim arrayEmploymentInsurance() As TextBox = {.txt雇用保険料1,
                                                          .txt雇用保険料2,
                                                          .txt雇用保険料3,
                                                          .txt雇用保険料4,
                                                          .txt雇用保険料5,
                                                          .txt雇用保険料6,
                                                          .txt雇用保険料7,
                                                          .txt雇用保険料8,
                                                          .txt雇用保険料9,
                                                          .txt雇用保険料10}
            ' Adjustments are whole numbers from Int, or "0", and they are added to social
            ' insurance, so a negative adjustment lowers the total.
            Dim arraySocialInsurance() As TextBox = {.txt社会保険料調整額1,
                                                      .txt社会保険料調整額2,
                                                      .txt社会保険料調整額3,
                                                      .txt社会保険料調整額4,
                                                      .txt社会保険料調整額5,
                                                      .txt社会保険料調整額6,
                                                      .txt社会保険料調整額7,
                                                      .txt社会保険料調整額8,
                                                      .txt社会保険料調整額9,
                                                      .txt社会保険料調整額10}
            ' The social insurance total is summed in both loops. The second sum, taken once all
            ' five terms are filled, is the one that is kept and used.
            Dim arraySocialInsuranceTotal() As TextBox = {.txt社会保険料控除額の合計1,
                                                          .txt社会保険料控除額の合計2,
                                                         .txt社会保険料控除額の合計3,
                                                         .txt社会保険料控除額の合計4,
                                                         .txt社会保険料控除額の合計5,
                                                         .txt社会保険料控除額の合計6,
                                                         .txt社会保険料控除額の合計7,
                                                         .txt社会保険料控除額の合計8,
                                                         .txt社会保険料控除額の合計9,
                                                         .txt社会保険料控除額の合計10}
            '***********************************************************総控除額まで
            Dim arrayIncomeTax() As TextBox = {.txt源泉所得税1,
                                               .txt源泉所得税2,
                                               .txt源泉所得税3,
                                               .txt源泉所得税4,
                                               .txt源泉所得税5,
                                               .txt源泉所得税6,
                                               .txt源泉所得税7,
                                               .txt源泉所得税8,
                                               .txt源泉所得税9,
                                               .txt源泉所得税10}
            ' Resident tax is copied from 住民税第２回目以降 and counted in the tax group through Val.
            Dim arrayImhabitantTax() As TextBox = {.txt住民税1,
                                                   .txt住民税2,
                                                   .txt住民税3,
                                                   .txt住民税4,
                                                   .txt住民税5,
                                                   .txt住民税6,
                                                   .txt住民税7,
                                                   .txt住民税8,
                                                   .txt住民税9,
                                                   .txt住民税10}
            ' Savings deposits are counted in the tax group, so they reduce net pay together with
            ' the taxes.
            Dim arrayDeposit() As TextBox = {.txt積立金1,
                                                       .txt積立金2,
                                                       .txt積立金3,
                                                       .txt積立金4,
                                                       .txt積立金5,
                                                       .txt積立金6,
                                                       .txt積立金7,
                                                       .txt積立金8,
                                                       .txt積立金9,
                                                       .txt積立金10}
            ' Tax refunds are added to net pay after all deductions are taken.
            Dim arrayTaxRefund() As TextBox = {.txt税還付1,
                                               .txt税還付2,
                                               .txt税還付3,
                                               .txt税還付4,
                                               .txt税還付5,
                                               .txt税還付6,
                                               .txt税還付7,
                                               .txt税還付8,
                                               .txt税還付9,
                                               .txt税還付10}
            ' Year-end shortfalls are subtracted from net pay after all deductions are taken.
            Dim arrayYearlyAdjustmentShortage() As TextBox = {.txt年末調整不足額1,
                                                               .txt年末調整不足額2,
                                                               .txt年末調整不足額3,
                                                               .txt年末調整不足額4,
                                                               .txt年末調整不足額5,
                                                               .txt年末調整不足額6,
                                                               .txt年末調整不足額7,
                                                               .txt年末調整不足額8,
                                                               .txt年末調整不足額9,
                                                               .txt年末調整不足額10}
            ' The income-tax base is taxable pay minus the social insurance total, and it chooses
            ' the bracket in the income-tax formula.
            Dim arrayIncomeTaxObject() As TextBox = {.txt課税対象額1,
                                                     .txt課税対象額2,
                                                     .txt課税対象額3,
                                                     .txt課税対象額4,
                                                     .txt課税対象額5,
                                                     .txt課税対象額6,
                                                     .txt課税対象額7,
                                                     .txt課税対象額8,
                                                     .txt課税対象額9,
                                                     .txt課税対象額10}
            ' Total pay is taxable pay plus non-taxable pay, and the net-pay step reads it through
            ' Int.
            Dim arrayTotalSupplie() As TextBox = {.txt総支給額1,
                                                  .txt総支給額2,
                                                  .txt総支給額3,
                                                  .txt総支給額4,
                                                  .txt総支給額5,
                                                  .txt総支給額6,
                                              .txt総支給額7,
                                              .txt総支給額8,
                                                  .txt総支給額9,
                                                  .txt総支給額10}
            ' The tax group adds income tax, resident tax and the savings deposit for each slot.
            Dim arrayTaxTotal() As TextBox = {.txt税金等控除額の合計1,
                                              .txt税金等控除額の合計2,
                                              .txt税金等控除額の合計3,
                                              .txt税金等控除額の合計4,
                                              .txt税金等控除額の合計5,
                                              .txt税金等控除額の合計6,
                                              .txt税金等控除額の合計7,
                                              .txt税金等控除額の合計8,
                                              .txt税金等控除額の合計9,
                                              .txt税金等控除額の合計10}
            ' Total deductions add social insurance and the tax group for each slot.
            Dim arrayItemized() As TextBox = {.txt総控除額1,
                                              .txt総控除額2,
                                              .txt総控除額3,
                                              .txt総控除額4,
                                          .txt総控除額5,
                                          .txt総控除額6,
                                          .txt総控除額7,
                                          .txt総控除額8,
                                          .txt総控除額9,
                                              .txt総控除額10}
            ' Net pay reads total pay and total deductions through Int, so a fraction is dropped
            ' first; for example, deductions of 59,550.5 count as 59,550.
            Dim arrayDeduction() As TextBox = {.txt差引支給額1,
                                               .txt差引支給額2,
                                               .txt差引支給額3,
                                               .txt差引支給額4,
                                               .txt差引支給額5,
                                               .txt差引支給額6,
                                               .txt差引支給額7,
                                               .txt差引支給額8,
                                               .txt差引支給額9,
                                               .txt差引支給額10}
            ' Everything below runs only when RadioButton7 is checked; otherwise no box on the
            ' page is touched.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", cn)
            ' The rate table is loaded even when RadioButton7 is not checked. Only its first row
            ' is used, so that row's 労働者負担 sets the rate for every slot on the page.
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            ' When RadioButton7 is not checked, all three row loops are skipped, 合計 is not called,
            ' and the total boxes are not reformatted.
            If .RadioButton7.Checked = True Then
                ' Math.Min stops the loop at index 69 or at the last row, whichever is lower. With
                ' 64 rows it runs from 60 to 63 and fills slots 1 to 4, and slots 5 to 10 keep
                ' their earlier text. With 60 rows or fewer it does not run at all.
                For i As Integer = 60 To Math.Min(69, ds.Rows.Count - 1)
                    ' The name comes from the provider table, not from the salary row, so row i of
                    ' each query must describe the same person for names and figures to match.
                    arrayName(i - 60).Text = dsa(i).Item("氏名").ToString                             '名前と就業日数
                    ' Working days come straight from 就業日数 through ToString, so a null column
                    ' arrives as empty text.
                    arrayWorking(i - 60).Text = ds(i).Item("就業日数").ToString
                    arrayAttendance(i - 60).Text = ds(i).Item("出勤日数").ToString
                    arrayPaidLeave(i - 60).Text = ds(i).Item("有給休暇日数").ToString
                    arraySpecial(i - 60).Text = ds(i).Item("特別日数").ToString
                    arrayAbsence(i - 60).Text = ds(i).Item("欠勤日数").ToString
                    arrayLate(i - 60).Text = ds(i).Item("遅刻日数").ToString
                    ' Val turns the stored hours into plain numeric text, so an empty or null
                    ' column shows as 0 here. The other day and hour columns are copied as raw
                    ' text.
                    arrayWorkingTime(i - 60).Text = Val(ds(i).Item("出勤時間").ToString)                 '出勤時間から総支給
                    ' Hours are copied as stored text, so a fraction such as 2.5 stays exact for
                    ' the allowance and is rounded only when it is displayed.
                    arrayOverTime(i - 60).Text = ds(i).Item("残業時間").ToString
                    arrayNightOverTime(i - 60).Text = ds(i).Item("深夜残業時間").ToString
                    arrayHoliday(i - 60).Text = ds(i).Item("休日出勤時間").ToString
                    ' Pay basis: a nonzero daily rate overrides a nonzero hourly rate, which
                    ' overrides a monthly base. If all three are zero, the base box keeps whatever
                    ' text it already held.
                    If Val(ds(i).Item("基本給").ToString) <> 0 Then
                        ' Int is reached only after Val found a nonzero value, so the text here is
                        ' never empty.
                        arrayBase(i - 60).Text = Int(ds(i).Item("基本給").ToString)
                    End If
                    ' This test comes after 基本給, so a nonzero hourly rate replaces any monthly
                    ' base written just above.
                    If Val(ds(i).Item("時給").ToString) <> 0 Then
                        ' Hourly pay is hours times rate, for example 120 hours at 1,000 gives
                        ' 120,000.
                        arrayBase(i - 60).Text = Val(ds(i).Item("出勤時間").ToString) * Int(ds(i).Item("時給").ToString)
                    End If
                    ' This test comes last, so a nonzero daily rate wins over both other bases.
                    ' When both 時給 and 日給 are set, the hourly amount is computed and then
                    ' replaced.
                    If Val(ds(i).Item("日給").ToString) <> 0 Then
                        ' Daily pay is attendance days times rate, for example 20 days at 9,000
                        ' gives 180,000.
                        arrayBase(i - 60).Text = Val(ds(i).Item("出勤日数").ToString) * Int(ds(i).Item("日給").ToString)
                    End If
                    ' Overtime allowance adds rate times hours for ordinary, late-night and
                    ' holiday work, then Int drops the fraction. For example 1,250 x 2.5 + 1,562.5
                    ' x 1 + 0 = 4,687.5, which becomes 4,687.
                    arrayOverTimeAllowance(i - 60).Text = Int(Val(ds(i).Item("残業単価").ToString) * Val(arrayOverTime(i - 60).Text) +
                                                        Val(ds(i).Item("深夜残業単価").ToString) * Val(arrayNightOverTime(i - 60).Text) +
                                                        Val(ds(i).Item("休日残業単価").ToString) * Val(arrayHoliday(i - 60).Text))
                    ' The bonus is copied as raw text. Both taxable-pay sums read it through Val,
                    ' so empty text adds 0.
                    arrayBonus(i - 60).Text = ds(i).Item("賞与").ToString
                    ' Family allowance is copied as text. The taxable sums accept empty text
                    ' through Val, but the display loop needs a number in this box.
                    arrayFamilyAllowance(i - 60).Text = ds(i).Item("家族手当").ToString
                    arrayBusinessAllowance(i - 60).Text = ds(i).Item("業務手当").ToString
                    arrayPerfectAttendanceAllowance(i - 60).Text = ds(i).Item("皆勤手当").ToString
                    arrayPositionAllowance(i - 60).Text = ds(i).Item("役職手当").ToString
                    ' Taxable commuting pay is copied unrounded, while the non-taxable commuting
                    ' pay below is cut down to tens.
                    arrayTax(i - 60).Text = ds(i).Item("課税分交通費").ToString
                    ' This sum includes the perfect-attendance and position allowances. The second
                    ' loop overwrites this box with its own sum of the same allowances, and that is
                    ' the figure used for tax and shown on screen.
                    arrayBaseAndAllowance(i - 60).Text = Val(arrayBase(i - 60).Text) +
                          Int(arrayOverTimeAllowance(i - 60).Text) +
                          Val(arrayBonus(i - 60).Text) +
                          Val(arrayFamilyAllowance(i - 60).Text) +
                          Val(arrayBusinessAllowance(i - 60).Text) +
                          Val(arrayPerfectAttendanceAllowance(i - 60).Text) +
                          Val(arrayPositionAllowance(i - 60).Text) +
                          Val(arrayTax(i - 60).Text)
                    ' Non-taxable commuting pay is cut down to whole tens, for example 12,345
                    ' becomes 12,340. Int floors, so -15 becomes -20.
                    arrayNonTaxablePaidOvertimeAllowance(i - 60).Text = Int(Val(ds(i).Item("非課税分交通費").ToString) / 10) * 10
                    ' A null column gives "" from ToString. Writing "0" instead keeps the later
                    ' Val and Decimal conversions working on a number.
                    If ds(i).Item("その他の非課税分").ToString <> "" Then
                        ' The stored text is kept exactly, with no rounding, unlike the
                        ' non-taxable commuting amount above.
                        arrayNonTaxablePaidOthersAllowance(i - 60).Text = ds(i).Item("その他の非課税分").ToString
                    Else
                        ' With a null column, non-taxable pay later becomes the commuting amount
                        ' alone, for example 12,340 + 0 = 12,340.
                        arrayNonTaxablePaidOthersAllowance(i - 60).Text = CStr(0)
                    End If
                    ' Only the null case is tested here. Int then keeps the whole part and floors
                    ' negatives, so -12.5 becomes -13 and 12.5 becomes 12.
                    If ds(i).Item("社会保険料調整額").ToString <> "" Then
                        ' Int needs numeric text here; a non-empty value that is not a number
                        ' makes it throw.
                        arraySocialInsurance(i - 60).Text = Int(ds(i).Item("社会保険料調整額").ToString)
                    Else
                        ' With a null adjustment, this term adds 0 to the social insurance total.
                        arraySocialInsurance(i - 60).Text = CStr(0)
                    End If
                    ' Health, care and pension boxes are filled only in the second loop, so this
                    ' total is computed again there once they are set.
                    arraySocialInsuranceTotal(i - 60).Text = Val(arrayHealthInsuranceUnpaid(i - 60).Text) +
                                                         Val(arraycareInsurance(i - 60).Text) +
                                                         Val(arrayWelfarePension(i - 60).Text) +
                                                        Val(arrayEmploymentInsurance(i - 60).Text) +
                                                         Val(arraySocialInsurance(i - 60).Text)
                    ' Only the resident tax for the second and later instalments is shown, and an
                    ' empty value is left empty rather than replaced with "0".
                    arrayImhabitantTax(i - 60).Text = ds(i).Item("住民税第２回目以降").ToString
                    ' Savings deposits, refunds and year-end shortfalls, here and in the next two
                    ' If blocks, follow one rule: stored text is copied unchanged, and a null
                    ' column is written as "0".
                    If ds(i).Item("積立金").ToString <> "" Then
                        arrayDeposit(i - 60).Text = ds(i).Item("積立金").ToString
                    Else
                        arrayDeposit(i - 60).Text = CStr(0)
                    End If
                    ' A refund is later added to net pay, so "0" here leaves net pay unchanged.
                    If ds(i).Item("税還付").ToString <> "" Then
                        arrayTaxRefund(i - 60).Text = ds(i).Item("税還付").ToString
                    Else
                        arrayTaxRefund(i - 60).Text = CStr(0)
                    End If
                    ' A shortfall is later subtracted from net pay; for example, a shortfall of
                    ' 3,000 lowers 202,790 to 199,790.
                    If ds(i).Item("年末調整不足額").ToString <> "" Then
                        arrayYearlyAdjustmentShortage(i - 60).Text = ds(i).Item("年末調整不足額").ToString
                    Else
                        arrayYearlyAdjustmentShortage(i - 60).Text = CStr(0)
                    End If
                Next
                '****************************************************************************************************賞与以外
                Dim adp As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn)
                ' Val turns a blank or non-numeric registration number into 0, which is then used
                ' as the key.
                adp.SelectCommand.Parameters.AddWithValue("?", Val(登録.txt実施者整理番号.Text))
                Dim ds2 As New DataTable
                adp.Fill(ds2)
                ' The whole 基本データ table is loaded once and then searched in memory for each slot,
                ' instead of being queried once per row.
                Dim adp2 As New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ", cn)
                Dim ds21 As New DataTable
                ' The loop below needs a 基本データ row for each pay row's WoID; a missing one makes its
                ' Select(…)(0) throw.
                adp2.Fill(ds21)
                ' The remuneration goes into the Select text through Val, so only numeric text
                ' reaches it. The rate row is read only when the amount is above 0.
                Dim adp3 As New OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", cn)
                ' Like 基本データ, the health table is loaded once and searched in memory for each
                ' slot.
                Dim ds3 As New DataTable
                adp3.Fill(ds3)
                ' This works the same way as the health insurance lookup: its row is read only when
                ' the pension remuneration is above 0, and then a matching table row must exist.
                Dim adp4 As New OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", cn)
                ' The pension amounts come from their own table, searched on that table's 標準報酬月額
                ' column, separate from the health table.
                Dim ds4 As New DataTable
                adp4.Fill(ds4)
                ' This loop walks the same rows as the first one. It relies on the first loop
                ' having already filled the base, overtime, allowance, commuting, adjustment,
                ' resident tax, deposit, refund and shortfall boxes for each slot.
                For i As Integer = 60 To Math.Min(69, ds.Rows.Count - 1)
                    ' Val turns WoID into a plain number for the filter text, for example WoID=17.
                    ' If several 基本データ rows share that WoID, the first row Select returns is used.
                    Dim 基本 As DataRow = ds21.Select("WoID=" & Val(ds(i)("WoID").ToString))(0)
                    ' Health insurance comes from the table column for insured persons not liable
                    ' for care insurance, because the care premium is worked out separately on its
                    ' own line.
                    If Val(基本.Item("健康保険標準報酬月額").ToString) > 0 Then
                        ' Select builds a filter such as 標準報酬月額=300000, so the remuneration must
                        ' equal a 標準報酬月額 value in the table exactly. Otherwise the returned array
                        ' is empty and (0) throws.
                        arrayHealthInsuranceUnpaid(i - 60).Text = ds3.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0).Item("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        ' Here, and for the pension below, a blank, zero or negative remuneration
                        ' writes "0" and skips the table lookup, so no matching row is needed.
                        arrayHealthInsuranceUnpaid(i - 60).Text = CStr(0)
                    End If
                    ' The care premium is 10/1000 of the health standard remuneration, for example
                    ' 300,000 gives 3,000. The result is not rounded here, so 58,850 gives 588.5,
                    ' which the display formatting later rounds. A row whose 介護保険40歳以上65歳未満に該当
                    ' is not set pays none, as on page 1.
                    arraycareInsurance(i - 60).Text = IIf(基本.Item("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本.Item("健康保険標準報酬月額").ToString), 0, Val(基本.Item("健康保険標準報酬月額").ToString)) * 10 / 1000)
                    If Val(基本.Item("厚生年金保険標準報酬月額").ToString) > 0 Then
                        ' The pension premium text is copied unchanged and later summed through
                        ' Val.
                        arrayWelfarePension(i - 60).Text = ds4.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0).Item("被保険者負担額").ToString
                    Else
                        arrayWelfarePension(i - 60).Text = CStr(0)
                    End If
                    ' Taxable pay is recomputed from base, overtime, bonus, family, business,
                    ' perfect-attendance, position and taxable commuting pay, as on the other
                    ' pages. Int throws on empty text, so the base and
                    ' business-allowance boxes must hold numbers, unlike the Val terms.
                    arrayBaseAndAllowance(i - 60).Text = Int(arrayBase(i - 60).Text) + Int(arrayOverTimeAllowance(i - 60).Text) + Val(arrayBonus(i - 60).Text) + Val(arrayFamilyAllowance(i - 60).Text) + Int(arrayBusinessAllowance(i - 60).Text) + Val(arrayPerfectAttendanceAllowance(i - 60).Text) + Val(arrayPositionAllowance(i - 60).Text) + Val(arrayTax(i - 60).Text)
                    ' Non-taxable pay is computed after taxable pay but does not depend on it.
                    ' Only total pay, on the next line, combines the two.
                    arrayDeductionALL2(i - 60).Text = Val(arrayNonTaxablePaidOvertimeAllowance(i - 60).Text) + Val(arrayNonTaxablePaidOthersAllowance(i - 60).Text)
                    ' Total pay is taxable pay plus non-taxable pay, for example 250,000 + 12,340
                    ' = 262,340.
                    arrayTotalSupplie(i - 60).Text = Int(arrayBaseAndAllowance(i - 60).Text) + Val(arrayDeductionALL2(i - 60).Text)
                    ' This recomputation runs after health, care and pension are set above, so the
                    ' total now includes them.
                    arrayEmploymentInsurance(i - 60).Text = Int(arrayBaseAndAllowance(i - 60).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    ' Employment insurance enters this sum through Int, while the other terms keep
                    ' their fractions. For example, with a 労働者負担 of 3, taxable pay of 250,200
                    ' gives 750.6, which counts as 750 here.
                    arraySocialInsuranceTotal(i - 60).Text = Val(arrayHealthInsuranceUnpaid(i - 60).Text) +
                                                        Val(arraycareInsurance(i - 60).Text) +
                                                        Val(arrayWelfarePension(i - 60).Text) +
                                                        Int(arrayEmploymentInsurance(i - 60).Text) +
                                                         Val(arraySocialInsurance(i - 60).Text)
                    ' The amount subject to income tax is taxable pay minus social insurance, for
                    ' example 250,000 - 36,000 = 214,000.
                    arrayIncomeTaxObject(i - 60).Text = Int(arrayBaseAndAllowance(i - 60).Text) - Val(arraySocialInsuranceTotal(i - 60).Text)
                    ' Income tax applies a rate and a subtraction per bracket, then rounds to the
                    ' nearest ten through Int(x / 10 + 0.5) * 10. For example 214,000 x 0.1021 -
                    ' 8,296 = 13,553.4, which rounds to 13,550, and 100,000 x 0.05105 = 5,105,
                    ' which rounds to 5,110. A negative amount falls in the first bracket and
                    ' gives a negative tax: -10,000 gives -510. IIf evaluates every branch, but
                    ' only the first matching bound supplies the value. An amount lying between
                    ' two bounds, such as 162,500.5, matches none of them and yields "".
                    arrayIncomeTax(i - 60).Text = IIf(Val(arrayIncomeTaxObject(i - 60).Text) <= 162500, Int((Val(arrayIncomeTaxObject(i - 60).Text) * 0.05105) / 10 + 0.5) * 10,
                                            IIf(Val(arrayIncomeTaxObject(i - 60).Text) >= 162501 And Val(arrayIncomeTaxObject(i - 60).Text) <= 275000, Int(((Val(arrayIncomeTaxObject(i - 60).Text) * 0.1021) - 8296) / 10 + 0.5) * 10,
                                            IIf(Val(arrayIncomeTaxObject(i - 60).Text) >= 275001 And Val(arrayIncomeTaxObject(i - 60).Text) <= 579166, Int(((Val(arrayIncomeTaxObject(i - 60).Text) * 0.2042) - 36374) / 10 + 0.5) * 10,
                                            IIf(Val(arrayIncomeTaxObject(i - 60).Text) >= 579167 And Val(arrayIncomeTaxObject(i - 60).Text) <= 750000, Int(((Val(arrayIncomeTaxObject(i - 60).Text) * 0.23483) - 54113) / 10 + 0.5) * 10,
                                            IIf(Val(arrayIncomeTaxObject(i - 60).Text) >= 750001 And Val(arrayIncomeTaxObject(i - 60).Text) <= 1500000, Int(((Val(arrayIncomeTaxObject(i - 60).Text) * 0.33693) - 130668) / 10 + 0.5) * 10,
                                            IIf(Val(arrayIncomeTaxObject(i - 60).Text) >= 1500001, Int(((Val(arrayIncomeTaxObject(i - 60).Text) * 0.4084) - 237893) / 10 + 0.5) * 10, ""))))))
                    ' Tax and other deductions are income tax plus resident tax plus the savings
                    ' deposit; Val counts an empty box as 0.
                    arrayTaxTotal(i - 60).Text = Val(arrayIncomeTax(i - 60).Text) + Val(arrayImhabitantTax(i - 60).text) + Val(arrayDeposit(i - 60).Text)
                    ' Total deductions are social insurance plus the tax group, for example 36,000
                    ' + 23,550 = 59,550.
                    arrayItemized(i - 60).Text = Val(arraySocialInsuranceTotal(i - 60).Text) + Val(arrayTaxTotal(i - 60).Text)
                    ' Net pay is total pay minus total deductions, plus any tax refund, minus any
                    ' year-end shortfall. For example 262,340 - 59,550 + 0 - 0 = 202,790.
                    arrayDeduction(i - 60).Text = Int(arrayTotalSupplie(i - 60).Text) - Int(arrayItemized(i - 60).Text) + Val(arrayTaxRefund(i - 60).Text) - Val(arrayYearlyAdjustmentShortage(i - 60).Text)
                Next
                ' 合計 runs while every box still holds plain numbers, before the comma formatting
                ' below is applied.
                Call 合計()
                ' This loop covers the same row range as the two before it. Slots left untouched
                ' when a month has few rows keep their earlier text and formatting.
                For i As Integer = 60 To Math.Min(69, ds.Rows.Count - 1)
                    ' Each box is converted to Decimal implicitly using the current culture, and
                    ' empty text throws. That means every box must hold a number by this point.
                    Dim number As Decimal = arrayWorking(i - 60).Text
                    Dim number2 As Decimal = arrayAttendance(i - 60).Text
                    Dim number3 As Decimal = arrayPaidLeave(i - 60).Text
                    Dim number4 As Decimal = arraySpecial(i - 60).Text
                    Dim number5 As Decimal = arrayAbsence(i - 60).Text
                    Dim number6 As Decimal = arrayLate(i - 60).Text
                    Dim number7 As Decimal = arrayWorkingTime(i - 60).Text
                    Dim number8 As Decimal = arrayOverTime(i - 60).Text
                    Dim number9 As Decimal = arrayNightOverTime(i - 60).Text
                    Dim number10 As Decimal = arrayHoliday(i - 60).Text
                    Dim number11 As Decimal = arrayBase(i - 60).Text
                    Dim number12 As Decimal = arrayOverTimeAllowance(i - 60).Text
                    ' There is no step for the bonus box, so it keeps the text read from the
                    ' database, without separators.
                    Dim number14 As Decimal = arrayFamilyAllowance(i - 60).Text
                    Dim number15 As Decimal = arrayBusinessAllowance(i - 60).Text
                    Dim number16 As Decimal = arrayPerfectAttendanceAllowance(i - 60).Text
                    Dim number17 As Decimal = arrayPositionAllowance(i - 60).Text
                    Dim number18 As Decimal = arrayTax(i - 60).Text
                    Dim number19 As Decimal = arrayNonTaxablePaidOvertimeAllowance(i - 60).Text
                    Dim number20 As Decimal = arrayNonTaxablePaidOthersAllowance(i - 60).Text
                    Dim number21 As Decimal = arrayHealthInsuranceUnpaid(i - 60).Text
                    Dim number22 As Decimal = arraycareInsurance(i - 60).Text
                    Dim number23 As Decimal = arrayWelfarePension(i - 60).Text
                    Dim number24 As Decimal = arrayEmploymentInsurance(i - 60).Text
                    Dim number25 As Decimal = arraySocialInsurance(i - 60).Text
                    Dim number27 As Decimal = arrayIncomeTax(i - 60).Text
                    Dim number28 As Decimal = arrayImhabitantTax(i - 60).Text
                    Dim number29 As Decimal = arrayDeposit(i - 60).Text
                    Dim number30 As Decimal = arrayTaxRefund(i - 60).Text
                    Dim number31 As Decimal = arrayYearlyAdjustmentShortage(i - 60).Text
                    Dim number32 As Decimal = arrayIncomeTaxObject(i - 60).Text
                    Dim number33 As Decimal = arrayTotalSupplie(i - 60).Text
                    Dim number34 As Decimal = arrayTaxTotal(i - 60).Text
                    Dim number35 As Decimal = arrayItemized(i - 60).Text
                    Dim number26 As Decimal = arraySocialInsuranceTotal(i - 60).Text
                    Dim number36 As Decimal = arrayDeduction(i - 60).Text
                    Dim number37 As Decimal = arrayBaseAndAllowance(i - 60).Text
                    Dim number38 As Decimal = arrayDeductionALL2(i - 60).Text
                    ' "#,##0" shows no decimals, so fractional hours or premiums such as 7.5 or
                    ' 588.5 appear rounded to whole numbers.
                    arrayWorking(i - 60).Text = number.ToString("#,##0")
                    arrayAttendance(i - 60).Text = number2.ToString("#,##0")
                    arrayPaidLeave(i - 60).Text = number3.ToString("#,##0")
                    arraySpecial(i - 60).Text = number4.ToString("#,##0")
                    arrayAbsence(i - 60).Text = number5.ToString("#,##0")
                    arrayLate(i - 60).Text = number6.ToString("#,##0")
                    arrayWorkingTime(i - 60).Text = number7.ToString("#,##0")
                    arrayOverTime(i - 60).Text = number8.ToString("#,##0")
                    arrayNightOverTime(i - 60).Text = number9.ToString("#,##0")
                    arrayHoliday(i - 60).Text = number10.ToString("#,##0")
                    arrayBase(i - 60).Text = number11.ToString("#,##0")
                    arrayOverTimeAllowance(i - 60).Text = number12.ToString("#,##0")
                    arrayFamilyAllowance(i - 60).Text = number14.ToString("#,##0")
                    arrayBusinessAllowance(i - 60).Text = number15.ToString("#,##0")
                    arrayPerfectAttendanceAllowance(i - 60).Text = number16.ToString("#,##0")
                    arrayPositionAllowance(i - 60).Text = number17.ToString("#,##0")
                    arrayTax(i - 60).Text = number18.ToString("#,##0")
                    arrayNonTaxablePaidOvertimeAllowance(i - 60).Text = number19.ToString("#,##0")
                    arrayNonTaxablePaidOthersAllowance(i - 60).Text = number20.ToString("#,##0")
                    arrayHealthInsuranceUnpaid(i - 60).Text = number21.ToString("#,##0")
                    ' A care premium of 588.5 appears as 589, because Decimal formatting rounds a
                    ' half away from zero.
                    arraycareInsurance(i - 60).Text = number22.ToString("#,##0")
                    arrayWelfarePension(i - 60).Text = number23.ToString("#,##0")
                    ' An employment premium of 750.6 shows as 751 here, while the social insurance
                    ' total counted it as 750.
                    arrayEmploymentInsurance(i - 60).Text = number24.ToString("#,##0")
                    arraySocialInsurance(i - 60).Text = number25.ToString("#,##0")
                    ' A negative tax from a negative base, such as -510, keeps its sign when
                    ' formatted.
                    arrayIncomeTax(i - 60).Text = number27.ToString("#,##0")
                    arrayImhabitantTax(i - 60).Text = number28.ToString("#,##0")
                    arrayDeposit(i - 60).Text = number29.ToString("#,##0")
                    arrayTaxRefund(i - 60).Text = number30.ToString("#,##0")
                    arrayYearlyAdjustmentShortage(i - 60).Text = number31.ToString("#,##0")
                    arrayIncomeTaxObject(i - 60).Text = number32.ToString("#,##0")
                    arrayTotalSupplie(i - 60).Text = number33.ToString("#,##0")
                    arrayTaxTotal(i - 60).Text = number34.ToString("#,##0")
                    arrayItemized(i - 60).Text = number35.ToString("#,##0")
                    arraySocialInsuranceTotal(i - 60).Text = number26.ToString("#,##0")
                    arrayDeduction(i - 60).Text = number36.ToString("#,##0")
                    arrayBaseAndAllowance(i - 60).Text = number37.ToString("#,##0")
                    arrayDeductionALL2(i - 60).Text = number38.ToString("#,##0")
                Next
                ' The totals written by 合計 are read back as Decimal and rewritten with separators,
                ' so each total box must hold numeric text at this point.
                Dim total As Decimal = .txt基本給合計.Text
                Dim total2 As Decimal = .txt時間外手当合計.Text
                Dim total3 As Decimal = .txt家族手当合計.Text
                Dim total4 As Decimal = .txt業務手当合計.Text
                Dim total5 As Decimal = .txt皆勤手当合計.Text
                Dim total6 As Decimal = .txt役職手当合計.Text
                Dim total7 As Decimal = .txt課税分交通費合計.Text
                Dim total8 As Decimal = .txt非課税分交通費合計.Text
                Dim total9 As Decimal = .txtその他の非課税分合計.Text
                Dim total10 As Decimal = .txt健康保険料合計.Text
                Dim total11 As Decimal = .txt介護保険料合計.Text
                Dim total12 As Decimal = .txt厚生年金保険料合計.Text
                Dim total13 As Decimal = .txt雇用保険料合計.Text
                Dim total14 As Decimal = .txt社会保険料調整額合計.Text
                Dim total15 As Decimal = .txt源泉所得税合計.Text
                Dim total16 As Decimal = .txt住民税合計.Text
                Dim total17 As Decimal = .txt積立金合計.Text
                Dim total18 As Decimal = .txt税還付合計.Text
                Dim total19 As Decimal = .txt年末調整不足額合計.Text
                Dim total20 As Decimal = .txt課税対象額合計.Text
                Dim total21 As Decimal = .txt総支給額合計.Text
                Dim total22 As Decimal = .txt税金等控除額の合計の合計.Text
                Dim total23 As Decimal = .txt総控除額合計.Text
                Dim total24 As Decimal = .txt社会保険料控除額の合計の合計.Text
                Dim total25 As Decimal = .txt差引支給額合計.Text
                Dim total26 As Decimal = .txt基本給及び諸手当の合計の合計.Text
                Dim total27 As Decimal = .txt非課税分賃金の合計の合計.Text
                ' Each total box is written here once the value has been read, and this method
                ' does not read it again after that.
                .txt基本給合計.Text = total.ToString("#,##0")
                .txt時間外手当合計.Text = total2.ToString("#,##0")
                .txt家族手当合計.Text = total3.ToString("#,##0")
                .txt業務手当合計.Text = total4.ToString("#,##0")
                .txt皆勤手当合計.Text = total5.ToString("#,##0")
                .txt役職手当合計.Text = total6.ToString("#,##0")
                .txt課税分交通費合計.Text = total7.ToString("#,##0")
                .txt非課税分交通費合計.Text = total8.ToString("#,##0")
                .txtその他の非課税分合計.Text = total9.ToString("#,##0")
                .txt健康保険料合計.Text = total10.ToString("#,##0")
                .txt介護保険料合計.Text = total11.ToString("#,##0")
                .txt厚生年金保険料合計.Text = total12.ToString("#,##0")
                .txt雇用保険料合計.Text = total13.ToString("#,##0")
                .txt社会保険料調整額合計.Text = total14.ToString("#,##0")
                .txt源泉所得税合計.Text = total15.ToString("#,##0")
                .txt住民税合計.Text = total16.ToString("#,##0")
                .txt積立金合計.Text = total17.ToString("#,##0")
                .txt税還付合計.Text = total18.ToString("#,##0")
                .txt年末調整不足額合計.Text = total19.ToString("#,##0")
                .txt課税対象額合計.Text = total20.ToString("#,##0")
                .txt総支給額合計.Text = total21.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = total22.ToString("#,##0")
                .txt総控除額合計.Text = total23.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = total24.ToString("#,##0")
                .txt差引支給額合計.Text = total25.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = total26.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = total27.ToString("#,##0")
            End If
        End With
    End Sub


End Module
