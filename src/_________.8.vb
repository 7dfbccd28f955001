' Fills ten rows of the 月別給与一覧表 form with the pay records at positions 40 to 49 of the chosen
' month, and works out premiums, withholding tax and net pay for each row. 表示5 reads the month's
' 給与 rows and the needed lookup tables from an Access database through Jet OLE DB. When
' RadioButton5 is checked it makes three passes over the same rows. The first copies stored
' figures into the boxes, the second looks up social insurance premiums and computes the totals
' from the box texts, and the third rewrites every numeric box with thousands separators. 合計 runs
' between the second and third passes, and the total boxes are then reformatted the same way. The
' passes must stay in this order, because each one reads the text the one before it wrote.
Partial Module 月別給与一覧表表示
    ''' <summary>
    ''' Builds the month key from 登録.cbo実施年月 and 月別給与一覧表.cbo実施月 before anything else, so both must
    ''' already hold the month to show. When RadioButton5 is checked, the total boxes are
    ''' reformatted even if fewer than 41 pay rows exist, so they must hold numeric text.
    ''' </summary>
    Sub 表示5()

        ' The connection is never opened here. Each Fill below opens it and closes it again, so
        ' every query is its own round trip to the same .mdb file.
        Dim データ接続 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The ? parameter is bound by position, not by the @ name. Its value is the first three
        ' characters of 登録.cbo実施年月, a dot, then the month combo's text. For example, a combo
        ' starting "ABC" with month "12" gives "ABC.12". The value must match the stored 実施年月 text
        ' exactly, or the table comes back empty and no row is drawn.
        Dim データセットアダプタ1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", データ接続)
        データセットアダプタ1.SelectCommand.Parameters.AddWithValue("@実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        ' The row positions of this table, in WoID order, are the page positions used by all three
        ' loops. Position 40 is the first row on this page.
        Dim データテーブル1 As DataTable = New DataTable
        データセットアダプタ1.Fill(データテーブル1)
        ' Every サービス実施者 row is loaded, sorted by 整理番号. In the first loop it only supplies 氏名, and
        ' it is matched to pay rows by position.
        Dim データセットアダプタ2 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", データ接続)
        Dim データテーブル2 As DataTable = New DataTable
        データセットアダプタ2.Fill(データテーブル2)
        ' Every dotted name inside this block is a control on the 月別給与一覧表 form.
        With 月別給与一覧表


            ' Each column gets an array of ten boxes, where index k is the form box numbered k+1.
            ' Page row i lands in index i - 40, so i = 40 fills txt氏名1 and i = 49 fills txt氏名10.
            Dim 氏名(9) As System.Windows.Forms.TextBox
            氏名(0) = .txt氏名1
            氏名(1) = .txt氏名2
            氏名(2) = .txt氏名3
            氏名(3) = .txt氏名4
            氏名(4) = .txt氏名5
            氏名(5) = .txt氏名6
            氏名(6) = .txt氏名7
            氏名(7) = .txt氏名8
            氏名(8) = .txt氏名9
            氏名(9) = .txt氏名10
            ' The remaining arrays follow the same pattern, so one page row always lines up across
            ' every column at the same index.
            Dim 就業日数(9) As System.Windows.Forms.TextBox
            就業日数(0) = .txt就業1
            就業日数(1) = .txt就業2
            就業日数(2) = .txt就業3
            就業日数(3) = .txt就業4
            就業日数(4) = .txt就業5
            就業日数(5) = .txt就業6
            就業日数(6) = .txt就業7
            就業日数(7) = .txt就業8
            就業日数(8) = .txt就業9
            就業日数(9) = .txt就業10
            Dim 出勤日数(9) As System.Windows.Forms.TextBox
            出勤日数(0) = .txt出勤1
            出勤日数(1) = .txt出勤2
            出勤日数(2) = .txt出勤3
            出勤日数(3) = .txt出勤4
            出勤日数(4) = .txt出勤5
            出勤日数(5) = .txt出勤6
            出勤日数(6) = .txt出勤7
            出勤日数(7) = .txt出勤8
            出勤日数(8) = .txt出勤9
            出勤日数(9) = .txt出勤10
            Dim 有給日数(9) As System.Windows.Forms.TextBox
            有給日数(0) = .txt有給休暇1
            有給日数(1) = .txt有給休暇2
            有給日数(2) = .txt有給休暇3
            有給日数(3) = .txt有給休暇4
            有給日数(4) = .txt有給休暇5
            有給日数(5) = .txt有給休暇6
            有給日数(6) = .txt有給休暇7
            有給日数(7) = .txt有給休暇8
            有給日数(8) = .txt有給休暇9
            有給日数(9) = .txt有給休暇10
            Dim 特別日数(9) As System.Windows.Forms.TextBox
            特別日数(0) = .txt特別1
            特別日数(1) = .txt特別2
            特別日数(2) = .txt特別3
            特別日数(3) = .txt特別4
            特別日数(4) = .txt特別5
            特別日数(5) = .txt特別6
            特別日数(6) = .txt特別7
            特別日数(7) = .txt特別8
            特別日数(8) = .txt特別9
            特別日数(9) = .txt特別10
            Dim 欠勤日数(9) As System.Windows.Forms.TextBox
            欠勤日数(0) = .txt欠勤1
            欠勤日数(1) = .txt欠勤2
            欠勤日数(2) = .txt欠勤3
            欠勤日数(3) = .txt欠勤4
            欠勤日数(4) = .txt欠勤5
            欠勤日数(5) = .txt欠勤6
            欠勤日数(6) = .txt欠勤7
            欠勤日数(7) = .txt欠勤8
            欠勤日数(8) = .txt欠勤9
            欠勤日数(9) = .txt欠勤10
            Dim 遅刻日数(9) As System.Windows.Forms.TextBox
            遅刻日数(0) = .txt遅刻1
            遅刻日数(1) = .txt遅刻2
            遅刻日数(2) = .txt遅刻3
            遅刻日数(3) = .txt遅刻4
            遅刻日数(4) = .txt遅刻5
            遅刻日数(5) = .txt遅刻6
            遅刻日数(6) = .txt遅刻7
            遅刻日数(7) = .txt遅刻8
            遅刻日数(8) = .txt遅刻9
            遅刻日数(9) = .txt遅刻10
            ' The first loop writes Val of the stored hours into these boxes, so a blank stored
            ' value shows 0. The day-count columns above get the raw text instead.
            Dim 出勤時間(9) As System.Windows.Forms.TextBox
            出勤時間(0) = .txt出勤時間1
            出勤時間(1) = .txt出勤時間2
            出勤時間(2) = .txt出勤時間3
            出勤時間(3) = .txt出勤時間4
            出勤時間(4) = .txt出勤時間5
            出勤時間(5) = .txt出勤時間6
            出勤時間(6) = .txt出勤時間7
            出勤時間(7) = .txt出勤時間8
            出勤時間(8) = .txt出勤時間9
            出勤時間(9) = .txt出勤時間10
            Dim 残業(9) As System.Windows.Forms.TextBox
            残業(0) = .txt残業1
            残業(1) = .txt残業2
            残業(2) = .txt残業3
            残業(3) = .txt残業4
            残業(4) = .txt残業5
            残業(5) = .txt残業6
            残業(6) = .txt残業7
            残業(7) = .txt残業8
            残業(8) = .txt残業9
            残業(9) = .txt残業10
            Dim 深夜(9) As System.Windows.Forms.TextBox
            深夜(0) = .txt深夜1
            深夜(1) = .txt深夜2
            深夜(2) = .txt深夜3
            深夜(3) = .txt深夜4
            深夜(4) = .txt深夜5
            深夜(5) = .txt深夜6
            深夜(6) = .txt深夜7
            深夜(7) = .txt深夜8
            深夜(8) = .txt深夜9
            深夜(9) = .txt深夜10
            Dim 休日(9) As System.Windows.Forms.TextBox
            休日(0) = .txt休日1
            休日(1) = .txt休日2
            休日(2) = .txt休日3
            休日(3) = .txt休日4
            休日(4) = .txt休日5
            休日(5) = .txt休日6
            休日(6) = .txt休日7
            休日(7) = .txt休日8
            休日(8) = .txt休日9
            休日(9) = .txt休日10
            Dim 基本給(9) As System.Windows.Forms.TextBox
            基本給(0) = .txt基本給1
            基本給(1) = .txt基本給2
            基本給(2) = .txt基本給3
            基本給(3) = .txt基本給4
            基本給(4) = .txt基本給5
            基本給(5) = .txt基本給6
            基本給(6) = .txt基本給7
            基本給(7) = .txt基本給8
            基本給(8) = .txt基本給9
            基本給(9) = .txt基本給10
            ' 残業額 holds the 時間外手当 boxes. Their value is computed, not stored: 残業単価 × overtime
            ' hours, plus 深夜残業単価 × late-night hours, plus 休日残業単価 × holiday hours, truncated by
            ' Int. For example, 1,250 × 10 + 1,500 × 2 + rate × 0 gives 15,500.
            Dim 残業額(9) As System.Windows.Forms.TextBox
            残業額(0) = .txt時間外手当1
            残業額(1) = .txt時間外手当2
            残業額(2) = .txt時間外手当3
            残業額(3) = .txt時間外手当4
            残業額(4) = .txt時間外手当5
            残業額(5) = .txt時間外手当6
            残業額(6) = .txt時間外手当7
            残業額(7) = .txt時間外手当8
            残業額(8) = .txt時間外手当9
            残業額(9) = .txt時間外手当10
            ' The 賞与 boxes get the raw stored text. They are not part of the #,##0 pass further
            ' down, so they keep the stored format.
            Dim 賞与(9) As System.Windows.Forms.TextBox
            賞与(0) = .txt賞与1
            賞与(1) = .txt賞与2
            賞与(2) = .txt賞与3
            賞与(3) = .txt賞与4
            賞与(4) = .txt賞与5
            賞与(5) = .txt賞与6
            賞与(6) = .txt賞与7
            賞与(7) = .txt賞与8
            賞与(8) = .txt賞与9
            賞与(9) = .txt賞与10
            Dim 家族手当(9) As System.Windows.Forms.TextBox
            家族手当(0) = .txt家族手当1
            家族手当(1) = .txt家族手当2
            家族手当(2) = .txt家族手当3
            家族手当(3) = .txt家族手当4
            家族手当(4) = .txt家族手当5
            家族手当(5) = .txt家族手当6
            家族手当(6) = .txt家族手当7
            家族手当(7) = .txt家族手当8
            家族手当(8) = .txt家族手当9
            家族手当(9) = .txt家族手当10
            Dim 業務手当(9) As System.Windows.Forms.TextBox
            業務手当(0) = .txt業務手当1
            業務手当(1) = .txt業務手当2
            業務手当(2) = .txt業務手当3
            業務手当(3) = .txt業務手当4
            業務手当(4) = .txt業務手当5
            業務手当(5) = .txt業務手当6
            業務手当(6) = .txt業務手当7
            業務手当(7) = .txt業務手当8
            業務手当(8) = .txt業務手当9
            業務手当(9) = .txt業務手当10
            Dim 皆勤手当(9) As System.Windows.Forms.TextBox
            皆勤手当(0) = .txt皆勤手当1
            皆勤手当(1) = .txt皆勤手当2
            皆勤手当(2) = .txt皆勤手当3
            皆勤手当(3) = .txt皆勤手当4
            皆勤手当(4) = .txt皆勤手当5
            皆勤手当(5) = .txt皆勤手当6
            皆勤手当(6) = .txt皆勤手当7
            皆勤手当(7) = .txt皆勤手当8
            皆勤手当(8) = .txt皆勤手当9
            皆勤手当(9) = .txt皆勤手当10
            Dim 役職手当(9) As System.Windows.Forms.TextBox
            役職手当(0) = .txt役職手当1
            役職手当(1) = .txt役職手当2
            役職手当(2) = .txt役職手当3
            役職手当(3) = .txt役職手当4
            役職手当(4) = .txt役職手当5
            役職手当(5) = .txt役職手当6
            役職手当(6) = .txt役職手当7
            役職手当(7) = .txt役職手当8
            役職手当(8) = .txt役職手当9
            役職手当(9) = .txt役職手当10
            Dim 課税分交通費(9) As System.Windows.Forms.TextBox
            課税分交通費(0) = .txt課税分交通費1
            課税分交通費(1) = .txt課税分交通費2
            課税分交通費(2) = .txt課税分交通費3
            課税分交通費(3) = .txt課税分交通費4
            課税分交通費(4) = .txt課税分交通費5
            課税分交通費(5) = .txt課税分交通費6
            課税分交通費(6) = .txt課税分交通費7
            課税分交通費(7) = .txt課税分交通費8
            課税分交通費(8) = .txt課税分交通費9
            課税分交通費(9) = .txt課税分交通費10
            ' 基本給及び holds the 基本給及び諸手当の合計 (C) boxes. The first loop writes them, and the second
            ' loop writes them again from the same pay and allowance boxes.
            Dim 基本給及び(9) As System.Windows.Forms.TextBox
            基本給及び(0) = .txt基本給及び諸手当の合計1
            基本給及び(1) = .txt基本給及び諸手当の合計2
            基本給及び(2) = .txt基本給及び諸手当の合計3
            基本給及び(3) = .txt基本給及び諸手当の合計4
            基本給及び(4) = .txt基本給及び諸手当の合計5
            基本給及び(5) = .txt基本給及び諸手当の合計6
            基本給及び(6) = .txt基本給及び諸手当の合計7
            基本給及び(7) = .txt基本給及び諸手当の合計8
            基本給及び(8) = .txt基本給及び諸手当の合計9
            基本給及び(9) = .txt基本給及び諸手当の合計10
            ' Non-taxable commuting pay is cut down to a multiple of 10 before it is shown: 12,345
            ' becomes Int(1234.5) × 10 = 12,340.
            Dim 非課税分交通費(9) As System.Windows.Forms.TextBox
            非課税分交通費(0) = .txt非課税分交通費1
            非課税分交通費(1) = .txt非課税分交通費2
            非課税分交通費(2) = .txt非課税分交通費3
            非課税分交通費(3) = .txt非課税分交通費4
            非課税分交通費(4) = .txt非課税分交通費5
            非課税分交通費(5) = .txt非課税分交通費6
            非課税分交通費(6) = .txt非課税分交通費7
            非課税分交通費(7) = .txt非課税分交通費8
            非課税分交通費(8) = .txt非課税分交通費9
            非課税分交通費(9) = .txt非課税分交通費10
            Dim その他の非課税分(9) As System.Windows.Forms.TextBox
            その他の非課税分(0) = .txtその他の非課税分1
            その他の非課税分(1) = .txtその他の非課税分2
            その他の非課税分(2) = .txtその他の非課税分3
            その他の非課税分(3) = .txtその他の非課税分4
            その他の非課税分(4) = .txtその他の非課税分5
            その他の非課税分(5) = .txtその他の非課税分6
            その他の非課税分(6) = .txtその他の非課税分7
            その他の非課税分(7) = .txtその他の非課税分8
            その他の非課税分(8) = .txtその他の非課税分9
            その他の非課税分(9) = .txtその他の非課税分10
            Dim 非課税分賃金の合計(9) As System.Windows.Forms.TextBox
            非課税分賃金の合計(0) = .txt非課税分賃金の合計1
            非課税分賃金の合計(1) = .txt非課税分賃金の合計2
            非課税分賃金の合計(2) = .txt非課税分賃金の合計3
            非課税分賃金の合計(3) = .txt非課税分賃金の合計4
            非課税分賃金の合計(4) = .txt非課税分賃金の合計5
            非課税分賃金の合計(5) = .txt非課税分賃金の合計6
            非課税分賃金の合計(6) = .txt非課税分賃金の合計7
            非課税分賃金の合計(7) = .txt非課税分賃金の合計8
            非課税分賃金の合計(8) = .txt非課税分賃金の合計9
            非課税分賃金の合計(9) = .txt非課税分賃金の合計10
            ' The health, care, pension and employment premium boxes get this call's values only
            ' in the second loop. Totals that the first loop builds from them use whatever text
            ' the boxes held before the call.
            Dim 健康保険料(9) As System.Windows.Forms.TextBox
            健康保険料(0) = .txt健康保険料1
            健康保険料(1) = .txt健康保険料2
            健康保険料(2) = .txt健康保険料3
            健康保険料(3) = .txt健康保険料4
            健康保険料(4) = .txt健康保険料5
            健康保険料(5) = .txt健康保険料6
            健康保険料(6) = .txt健康保険料7
            健康保険料(7) = .txt健康保険料8
            健康保険料(8) = .txt健康保険料9
            健康保険料(9) = .txt健康保険料10
            Dim 介護保険料(9) As System.Windows.Forms.TextBox
            介護保険料(0) = .txt介護保険料1
            介護保険料(1) = .txt介護保険料2
            介護保険料(2) = .txt介護保険料3
            介護保険料(3) = .txt介護保険料4
            介護保険料(4) = .txt介護保険料5
            介護保険料(5) = .txt介護保険料6
            介護保険料(6) = .txt介護保険料7
            介護保険料(7) = .txt介護保険料8
            介護保険料(8) = .txt介護保険料9
            介護保険料(9) = .txt介護保険料10
            Dim 厚生年金保険料(9) As System.Windows.Forms.TextBox
            厚生年金保険料(0) = .txt厚生年金保険料1
            厚生年金保険料(1) = .txt厚生年金保険料2
            厚生年金保険料(2) = .txt厚生年金保険料3
            厚生年金保険料(3) = .txt厚生年金保険料4
            厚生年金保険料(4) = .txt厚生年金保険料5
            厚生年金保険料(5) = .txt厚生年金保険料6
            厚生年金保険料(6) = .txt厚生年金保険料7
            厚生年金保険料(7) = .txt厚生年金保険料8
            厚生年金保険料(8) = .txt厚生年金保険料9
            厚生年金保険料(9) = .txt厚生年金保険料10
            ' Only row 0 of 雇用保険料率 is read. For example, C = 300,000 with 労働者負担 3 gives 300,000 ×
            ' 3 / 1000 = 900.
            Dim 雇用保険料(9) As System.Windows.Forms.TextBox
            雇用保険料(0) = .txt雇用保険料1
            雇用保険料(1) = .txt雇用保険料2
            雇用保険料(2) = .txt雇用保険料3
            雇用保険料(3) = .txt雇用保険料4
            雇用保険料(4) = .txt雇用保険料5
            雇用保険料(5) = .txt雇用保険料6
            雇用保険料(6) = .txt雇用保険料7
            雇用保険料(7) = .txt雇用保険料8
            雇用保険料(8) = .txt雇用保険料9
            雇用保険料(9) = .txt雇用保険料10
            ' A blank stored adjustment shows 0. A non-blank one goes through Int, which drops any
            ' fraction.
            Dim 社会保険料調整額(9) As System.Windows.Forms.TextBox
            社会保険料調整額(0) = .txt社会保険料調整額1
            社会保険料調整額(1) = .txt社会保険料調整額2
            社会保険料調整額(2) = .txt社会保険料調整額3
            社会保険料調整額(3) = .txt社会保険料調整額4
            社会保険料調整額(4) = .txt社会保険料調整額5
            社会保険料調整額(5) = .txt社会保険料調整額6
            社会保険料調整額(6) = .txt社会保険料調整額7
            社会保険料調整額(7) = .txt社会保険料調整額8
            社会保険料調整額(8) = .txt社会保険料調整額9
            社会保険料調整額(9) = .txt社会保険料調整額10
            Dim 社会保険料控除額の合計(9) As System.Windows.Forms.TextBox
            社会保険料控除額の合計(0) = .txt社会保険料控除額の合計1
            社会保険料控除額の合計(1) = .txt社会保険料控除額の合計2
            社会保険料控除額の合計(2) = .txt社会保険料控除額の合計3
            社会保険料控除額の合計(3) = .txt社会保険料控除額の合計4
            社会保険料控除額の合計(4) = .txt社会保険料控除額の合計5
            社会保険料控除額の合計(5) = .txt社会保険料控除額の合計6
            社会保険料控除額の合計(6) = .txt社会保険料控除額の合計7
            社会保険料控除額の合計(7) = .txt社会保険料控除額の合計8
            社会保険料控除額の合計(8) = .txt社会保険料控除額の合計9
            社会保険料控除額の合計(9) = .txt社会保険料控除額の合計10
            ' Withholding tax uses six income bands on 課税対象額, and each result is rounded to the
            ' nearest 10 by Int(x / 10 + 0.5) × 10. For example, 200,000 falls in the second band:
            ' 200,000 × 0.1021 − 8,296 = 12,124, and 1,212.4 + 0.5 truncates to 1,212, so the tax
            ' is 12,120.
            Dim 源泉所得税(9) As System.Windows.Forms.TextBox
            源泉所得税(0) = .txt源泉所得税1
            源泉所得税(1) = .txt源泉所得税2
            源泉所得税(2) = .txt源泉所得税3
            源泉所得税(3) = .txt源泉所得税4
            源泉所得税(4) = .txt源泉所得税5
            源泉所得税(5) = .txt源泉所得税6
            源泉所得税(6) = .txt源泉所得税7
            源泉所得税(7) = .txt源泉所得税8
            源泉所得税(8) = .txt源泉所得税9
            源泉所得税(9) = .txt源泉所得税10
            Dim 住民税(9) As System.Windows.Forms.TextBox
            住民税(0) = .txt住民税1
            住民税(1) = .txt住民税2
            住民税(2) = .txt住民税3
            住民税(3) = .txt住民税4
            住民税(4) = .txt住民税5
            住民税(5) = .txt住民税6
            住民税(6) = .txt住民税7
            住民税(7) = .txt住民税8
            住民税(8) = .txt住民税9
            住民税(9) = .txt住民税10
            Dim 積立金(9) As System.Windows.Forms.TextBox
            積立金(0) = .txt積立金1
            積立金(1) = .txt積立金2
            積立金(2) = .txt積立金3
            積立金(3) = .txt積立金4
            積立金(4) = .txt積立金5
            積立金(5) = .txt積立金6
            積立金(6) = .txt積立金7
            積立金(7) = .txt積立金8
            積立金(8) = .txt積立金9
            積立金(9) = .txt積立金10
            ' 税還付 and 年末調整不足額 show 0 when the stored value is blank. Net pay adds the refund and
            ' subtracts the shortfall.
            Dim 税還付(9) As System.Windows.Forms.TextBox
            税還付(0) = .txt税還付1
            税還付(1) = .txt税還付2
            税還付(2) = .txt税還付3
            税還付(3) = .txt税還付4
            税還付(4) = .txt税還付5
            税還付(5) = .txt税還付6
            税還付(6) = .txt税還付7
            税還付(7) = .txt税還付8
            税還付(8) = .txt税還付9
            税還付(9) = .txt税還付10
            Dim 年末調整不足額(9) As System.Windows.Forms.TextBox
            年末調整不足額(0) = .txt年末調整不足額1
            年末調整不足額(1) = .txt年末調整不足額2
            年末調整不足額(2) = .txt年末調整不足額3
            年末調整不足額(3) = .txt年末調整不足額4
            年末調整不足額(4) = .txt年末調整不足額5
            年末調整不足額(5) = .txt年末調整不足額6
            年末調整不足額(6) = .txt年末調整不足額7
            年末調整不足額(7) = .txt年末調整不足額8
            年末調整不足額(8) = .txt年末調整不足額9
            年末調整不足額(9) = .txt年末調整不足額10
            ' 課税対象額 is C minus F and is written only in the second loop. Int is applied to C, but
            ' F is taken with Val, so any fraction in the care premium carries into this value.
            Dim 課税対象額(9) As System.Windows.Forms.TextBox
            課税対象額(0) = .txt課税対象額1
            課税対象額(1) = .txt課税対象額2
            課税対象額(2) = .txt課税対象額3
            課税対象額(3) = .txt課税対象額4
            課税対象額(4) = .txt課税対象額5
            課税対象額(5) = .txt課税対象額6
            課税対象額(6) = .txt課税対象額7
            課税対象額(7) = .txt課税対象額8
            課税対象額(8) = .txt課税対象額9
            課税対象額(9) = .txt課税対象額10
            Dim 総支給額(9) As System.Windows.Forms.TextBox
            総支給額(0) = .txt総支給額1
            総支給額(1) = .txt総支給額2
            総支給額(2) = .txt総支給額3
            総支給額(3) = .txt総支給額4
            総支給額(4) = .txt総支給額5
            総支給額(5) = .txt総支給額6
            総支給額(6) = .txt総支給額7
            総支給額(7) = .txt総支給額8
            総支給額(8) = .txt総支給額9
            総支給額(9) = .txt総支給額10
            Dim 税金等控除額の合計(9) As System.Windows.Forms.TextBox
            税金等控除額の合計(0) = .txt税金等控除額の合計1
            税金等控除額の合計(1) = .txt税金等控除額の合計2
            税金等控除額の合計(2) = .txt税金等控除額の合計3
            税金等控除額の合計(3) = .txt税金等控除額の合計4
            税金等控除額の合計(4) = .txt税金等控除額の合計5
            税金等控除額の合計(5) = .txt税金等控除額の合計6
            税金等控除額の合計(6) = .txt税金等控除額の合計7
            税金等控除額の合計(7) = .txt税金等控除額の合計8
            税金等控除額の合計(8) = .txt税金等控除額の合計9
            税金等控除額の合計(9) = .txt税金等控除額の合計10
            Dim 総控除額(9) As System.Windows.Forms.TextBox
            総控除額(0) = .txt総控除額1
            総控除額(1) = .txt総控除額2
            総控除額(2) = .txt総控除額3
            総控除額(3) = .txt総控除額4
            総控除額(4) = .txt総控除額5
            総控除額(5) = .txt総控除額6
            総控除額(6) = .txt総控除額7
            総控除額(7) = .txt総控除額8
            総控除額(8) = .txt総控除額9
            総控除額(9) = .txt総控除額10
            ' Net pay is E − 総控除額 + 税還付 − 年末調整不足額, where 総控除額 = F + withholding tax + 住民税 + 積立金.
            ' For example, E 320,000, deductions 60,000, refund 2,000 and shortfall 0 give
            ' 262,000.
            Dim 差引支給額(9) As System.Windows.Forms.TextBox
            差引支給額(0) = .txt差引支給額1
            差引支給額(1) = .txt差引支給額2
            差引支給額(2) = .txt差引支給額3
            差引支給額(3) = .txt差引支給額4
            差引支給額(4) = .txt差引支給額5
            差引支給額(5) = .txt差引支給額6
            差引支給額(6) = .txt差引支給額7
            差引支給額(7) = .txt差引支給額8
            差引支給額(8) = .txt差引支給額9
            差引支給額(9) = .txt差引支給額10


            ' Everything below runs only when RadioButton5 is checked; otherwise the form's boxes
            ' keep whatever they already held.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", データ接続)
            ' This rate table is loaded before the radio button check, so it is read on every
            ' call, even when nothing is drawn.
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            ' The page offset 40 used in every loop below belongs to this button. When it is
            ' unchecked, the pay and name tables are still read, but no box is written.
            If .RadioButton5.Checked = True Then

                ' This page starts at record index 40; i is the row index and i - 40 the textbox
                ' slot.
                For i = 40 To Math.Min(49, データテーブル1.Rows.Count - 1)

                    ' The loop body does not run when the month has 40 rows or fewer. With 45
                    ' rows, only slots 0 to 4 are written and slots 5 to 9 keep their old text.
                    Dim data2 = データテーブル1(i)
                    ' The name is paired by position: the i-th pay row in WoID order is shown with
                    ' the i-th サービス実施者 row in 整理番号 order.
                    Dim data3 = データテーブル2(i)

                    '【 ＝＝＝ データ表示 ＝＝＝ 】

                    '●氏名
                    氏名(i - 40).Text = data3("氏名").ToString

                    '●就業他
                    就業日数(i - 40).Text = (data2("就業日数").ToString)
                    出勤日数(i - 40).Text = data2("出勤日数").ToString
                    有給日数(i - 40).Text = data2("有給休暇日数").ToString
                    特別日数(i - 40).Text = data2("特別日数").ToString
                    欠勤日数(i - 40).Text = data2("欠勤日数").ToString
                    遅刻日数(i - 40).Text = data2("遅刻日数").ToString
                    出勤時間(i - 40).Text = Val(data2("出勤時間").ToString)
                    残業(i - 40).Text = data2("残業時間").ToString
                    深夜(i - 40).Text = data2("深夜残業時間").ToString
                    休日(i - 40).Text = data2("休日出勤時間").ToString

                    '●基本給
                    '月給である場合、個人データが読み込まれる　or　時給制や日給月給の場合計算する
                    If Val(data2("基本給").ToString) <> 0 Then
                        基本給(i - 40).Text = Int(data2("基本給").ToString)
                    End If
                    ' The three pay-basis checks run in order, and each one overwrites the box, so
                    ' the last non-zero field wins: 日給 over 時給 over 基本給. If all three are zero,
                    ' the box keeps its earlier text. For example, 出勤時間 160 with 時給 1,000 gives
                    ' 160,000.
                    If Val(data2("時給").ToString) <> 0 Then
                        基本給(i - 40).Text = Val(data2("出勤時間").ToString) * Int(data2("時給").ToString)
                    End If
                    ' Daily pay multiplies the stored 出勤日数 by 日給. For example, 20 days at 9,000
                    ' gives 180,000.
                    If Val(data2("日給").ToString) <> 0 Then
                        基本給(i - 40).Text = Val(data2("出勤日数").ToString) * Int(data2("日給").ToString)
                    End If

                    '●時間外手当
                    '残業、深夜、休日の時間に単価を掛けて計算する
                    残業額(i - 40).Text = Int(Val(data2("残業単価").ToString) * Val(残業(i - 40).Text) + Val(data2("深夜残業単価").ToString) * Val(深夜(i - 40).Text) + Val(data2("休日残業単価").ToString) * Val(休日(i - 40).Text))

                    '●賞与
                    賞与(i - 40).Text = data2("賞与").ToString

                    '●手当
                    '家族手当
                    家族手当(i - 40).Text = data2("家族手当").ToString
                    '業務手当
                    業務手当(i - 40).Text = data2("業務手当").ToString
                    '皆勤手当
                    皆勤手当(i - 40).Text = data2("皆勤手当").ToString
                    '役職手当
                    役職手当(i - 40).Text = data2("役職手当").ToString
                    '課税分交通費
                    課税分交通費(i - 40).Text = data2("課税分交通費").ToString

                    '●基本給及び諸手当の合計（Ｃ）
                    基本給及び(i - 40).Text = Val(基本給(i - 40).Text) + Int(残業額(i - 40).Text) + Val(賞与(i - 40).Text) + Val(家族手当(i - 40).Text) + Val(業務手当(i - 40).Text) + Val(皆勤手当(i - 40).Text) + Val(役職手当(i - 40).Text) + Val(課税分交通費(i - 40).Text)

                    '【　非課税分賃金　】

                    '●非課税分交通費(Ｄ)
                    '金額の１の位を切り捨てて入れる
                    非課税分交通費(i - 40).Text = Int(Val(data2("非課税分交通費").ToString) / 10) * 10
                    '●その他の非課税分
                    'その他の非課税分に値がある場合挿入する
                    If data2("その他の非課税分").ToString <> "" Then
                        その他の非課税分(i - 40).Text = data2("その他の非課税分").ToString
                    Else
                        その他の非課税分(i - 40).Text = 0
                    End If

                    '●社会保険料調整額
                    If data2("社会保険料調整額").ToString <> "" Then
                        社会保険料調整額(i - 40).Text = Int(data2("社会保険料調整額").ToString)
                    Else
                        社会保険料調整額(i - 40).Text = 0
                    End If

                    '●社会保険料控除額の合計
                    社会保険料控除額の合計(i - 40).Text = Val(健康保険料(i - 40).Text) + Val(介護保険料(i - 40).Text) + Val(厚生年金保険料(i - 40).Text) + Val(雇用保険料(i - 40).Text) + Val(社会保険料調整額(i - 40).Text)

                    '●住民税
                    住民税(i - 40).Text = data2("住民税第２回目以降").ToString
                    '●積立金
                    If data2("積立金").ToString <> "" Then
                        積立金(i - 40).Text = data2("積立金").ToString
                    Else
                        積立金(i - 40).Text = 0
                    End If
                    '●税還付
                    If data2("税還付").ToString <> "" Then
                        税還付(i - 40).Text = data2("税還付").ToString
                    Else
                        税還付(i - 40).Text = 0
                    End If
                    '●年末調整不足額
                    If data2("年末調整不足額").ToString <> "" Then
                        年末調整不足額(i - 40).Text = data2("年末調整不足額").ToString
                    Else
                        年末調整不足額(i - 40).Text = 0
                    End If

                Next

                'サービス実施者のデータを取り出す
                Dim データセットアダプタ10 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", データ接続)
                データセットアダプタ10.SelectCommand.Parameters.AddWithValue("@整理番号", Val(登録.txt実施者整理番号.Text))
                ' Premium rates come from the 基本データ row of each pay row's WoID, read in the loop
                ' below.
                Dim データテーブル4 As DataTable = New DataTable
                データセットアダプタ10.Fill(データテーブル4)

                '基本データを取り出す
                Dim データセットアダプタ11 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ", データ接続)
                ' 基本データ must have a row for each pay row's WoID, because that row is read
                ' unconditionally in the loop below. A missing row makes the index fail.
                Dim データテーブル8 As DataTable = New DataTable
                データセットアダプタ11.Fill(データテーブル8)


                ' The standard monthly amount is put into the Select text as a number from Val, so a
                ' blank or non-numeric value becomes 0. In that case no row matches, and the rate
                ' table is only indexed when the amount is above zero.
                Dim データセットアダプタ9 As OleDb.OleDbDataAdapter
                データセットアダプタ9 = New OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", データ接続)

                ' The whole health premium table is held in memory. Select filters it with
                ' "標準報酬月額=<number>", and (0) takes the first match's 介護保険第2号被保険者非該当被保険者負担分. The
                ' care premium does not use this table: it is computed straight from the same
                ' standard amount.
                Dim データテーブル11 As DataTable = New DataTable
                データセットアダプタ9.Fill(データテーブル11)


                ' As with the health table, this table is only indexed when the pension standard
                ' amount is above zero. A positive amount with no matching row makes (0) fail.
                Dim データセットアダプタ12 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", データ接続)
                ' The pension lookup works the same way as the health one, reading 被保険者負担額 from
                ' the first row whose 標準報酬月額 equals the pension standard amount.
                Dim データテーブル9 As DataTable = New DataTable
                データセットアダプタ12.Fill(データテーブル9)

                ' This loop runs over the same rows, after the first loop has filled the stored
                ' columns. Its order matters, because each line reads the box text written just
                ' before it: premiums, then C, D, E, employment premium, F, taxable amount,
                ' withholding tax, tax deductions, total deductions, and finally net pay.
                For i = 40 To Math.Min(49, データテーブル1.Rows.Count - 1)
                    ' The 基本データ row is found by the pay row's WoID, turned into a number with Val
                    ' and built into the filter. For example, WoID 7 gives "WoID=7", and (0) takes
                    ' the first matching row.
                    Dim 基本 As DataRow = データテーブル8.Select("WoID=" & Val(データテーブル1(i)("WoID").ToString))(0)

                    '【　健康保険料　】
                    '健康保険料に値がある場合＞０　挿入する
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                        健康保険料(i - 40).Text = データテーブル11.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        健康保険料(i - 40).Text = 0
                    End If

                    '【　介護保険料　】
                    介護保険料(i - 40).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10 / 1000)

                    '【　厚生年金保険料　】
                    '厚生年金保険料に値がある場合＞０　挿入する
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                        厚生年金保険料(i - 40).Text = データテーブル9.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                    Else
                        厚生年金保険料(i - 40).Text = 0
                    End If

                    '【　基本給及び諸手当の合計（Ｃ）　】
                    基本給及び(i - 40).Text = Int(基本給(i - 40).Text) + Int(残業額(i - 40).Text) + Val(賞与(i - 40).Text) + Val(家族手当(i - 40).Text) + Int(業務手当(i - 40).Text) + Int(皆勤手当(i - 40).Text) + Val(役職手当(i - 40).Text) + Val(課税分交通費(i - 40).Text)

                    '【　非課税分賃金の合計（Ｄ）　】
                    非課税分賃金の合計(i - 40).Text = Val(非課税分交通費(i - 40).Text) + Val(その他の非課税分(i - 40).Text)

                    '【　総支給額(Ｅ）　】
                    総支給額(i - 40).Text = Int(基本給及び(i - 40).Text) + Val(非課税分賃金の合計(i - 40).Text)

                    '【　社会保険料控除額の合計（Ｆ）　】
                    雇用保険料(i - 40).Text = Int(基本給及び(i - 40).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    社会保険料控除額の合計(i - 40).Text = Val(健康保険料(i - 40).Text) + Val(介護保険料(i - 40).Text) + Val(厚生年金保険料(i - 40).Text) + Val(雇用保険料(i - 40).Text) + Val(社会保険料調整額(i - 40).Text)

                    '【　課税対象額(Ｃ−Ｆ）　】
                    課税対象額(i - 40).Text = Int(基本給及び(i - 40).Text) - Val(社会保険料控除額の合計(i - 40).Text)

                    '【　源泉所得税　】
                    源泉所得税(i - 40).Text = IIf(Val(課税対象額(i - 40).Text) <= 162500, Int(Val(課税対象額(i - 40).Text) * 0.05105 / 10 + 0.5) * 10, IIf(Val(課税対象額(i - 40).Text) >= 162501 And Val(課税対象額(i - 40).Text) <= 275000, Int((Val(課税対象額(i - 40).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, IIf(Val(課税対象額(i - 40).Text) >= 275001 And Val(課税対象額(i - 40).Text) <= 579166, Int((Val(課税対象額(i - 40).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, IIf(Val(課税対象額(i - 40).Text) >= 579167 And Val(課税対象額(i - 40).Text) <= 750000, Int((Val(課税対象額(i - 40).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, IIf(Val(課税対象額(i - 40).Text) >= 750001 And Val(課税対象額(i - 40).Text) <= 1500000, Int((Val(課税対象額(i - 40).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, IIf(Val(課税対象額(i - 40).Text) >= 1500001, Int((Val(課税対象額(i - 40).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))

                    '【　税金等控除額の合計　】
                    税金等控除額の合計(i - 40).Text = Val(源泉所得税(i - 40).Text) + Val(住民税(i - 40).Text) + Val(積立金(i - 40).Text)
                    '【　総控除額　】
                    総控除額(i - 40).Text = Val(社会保険料控除額の合計(i - 40).Text) + Val(税金等控除額の合計(i - 40).Text)
                    '【　差引支給額　】
                    差引支給額(i - 40).Text = Int(総支給額(i - 40).Text) - Int(総控除額(i - 40).Text) + Val(税還付(i - 40).Text) - Val(年末調整不足額(i - 40).Text)

                Next
                合計()



                '月別給与一覧表　
                '小数点以下を表示しない場合 :「#,##0」
                Const 一 As String = "#,##0"

                ' Each holder takes box text through an implicit String to Decimal conversion, so
                ' every box read in the next loop must contain numeric text. Thousands separators
                ' already in a box are accepted by this conversion.
                Dim integer1 As Decimal
                Dim integer2 As Decimal
                Dim integer3 As Decimal
                Dim integer4 As Decimal
                Dim integer5 As Decimal
                Dim integer6 As Decimal
                Dim integer7 As Decimal
                Dim integer8 As Decimal
                Dim integer9 As Decimal
                Dim integer10 As Decimal
                Dim integer11 As Decimal
                Dim integer12 As Decimal
                Dim integer13 As Decimal
                Dim integer14 As Decimal
                Dim integer15 As Decimal
                Dim integer16 As Decimal
                Dim integer17 As Decimal
                Dim integer18 As Decimal
                Dim integer19 As Decimal
                Dim integer20 As Decimal
                Dim integer21 As Decimal
                Dim integer22 As Decimal
                Dim integer23 As Decimal
                Dim integer24 As Decimal
                Dim integer25 As Decimal
                Dim integer26 As Decimal
                Dim integer27 As Decimal
                Dim integer28 As Decimal
                Dim integer29 As Decimal
                Dim integer30 As Decimal
                Dim integer31 As Decimal
                Dim integer32 As Decimal
                Dim integer33 As Decimal
                Dim integer34 As Decimal
                Dim integer35 As Decimal
                Dim integer36 As Decimal
                Dim integer37 As Decimal

                ' Same range as the two loops above, so each slot reformatted here was written in
                ' this call.
                For i = 40 To Math.Min(49, データテーブル1.Rows.Count - 1)

                    ' Day and hour counts also go through #,##0, so fractional hours are shown
                    ' rounded to whole numbers. For example, 7.4 is shown as "7".
                    integer1 = 就業日数(i - 40).Text
                    integer2 = 出勤日数(i - 40).Text
                    integer3 = 有給日数(i - 40).Text
                    integer4 = 特別日数(i - 40).Text
                    integer5 = 欠勤日数(i - 40).Text
                    integer6 = 遅刻日数(i - 40).Text
                    integer7 = 出勤時間(i - 40).Text
                    integer8 = 残業(i - 40).Text
                    integer9 = 深夜(i - 40).Text
                    '休日
                    integer10 = 休日(i - 40).Text

                    ' The amount columns are rounded to whole numbers for display only. The
                    ' fractions from the premium and employment calculations are no longer in the
                    ' boxes once this loop has run.
                    integer11 = 基本給(i - 40).Text
                    integer12 = 残業額(i - 40).Text
                    integer13 = 家族手当(i - 40).Text
                    integer14 = 業務手当(i - 40).Text
                    integer15 = 皆勤手当(i - 40).Text
                    integer16 = 役職手当(i - 40).Text
                    integer17 = 課税分交通費(i - 40).Text
                    integer18 = 非課税分交通費(i - 40).Text

                    integer19 = その他の非課税分(i - 40).Text

                    ' Premium boxes are reformatted after 合計 has run, so 合計 sees the unrounded
                    ' values.
                    integer20 = 健康保険料(i - 40).Text
                    ' The care premium is the health standard amount times 10/1000, for example
                    ' 280,000 becomes 2,800. A standard amount that is not a multiple of 100
                    ' leaves a fraction, which is rounded only on display. A row whose
                    ' 介護保険40歳以上65歳未満に該当 is not set has 0.
                    integer21 = 介護保険料(i - 40).Text
                    integer22 = 厚生年金保険料(i - 40).Text
                    integer23 = 雇用保険料(i - 40).Text
                    integer24 = 社会保険料調整額(i - 40).Text

                    integer25 = 源泉所得税(i - 40).Text
                    integer26 = 住民税(i - 40).Text
                    integer27 = 積立金(i - 40).Text
                    integer28 = 税還付(i - 40).Text
                    integer29 = 年末調整不足額(i - 40).Text

                    ' The computed totals are reformatted last. Nothing later in this method reads
                    ' them as numbers again.
                    integer30 = 課税対象額(i - 40).Text
                    integer31 = 総支給額(i - 40).Text
                    integer32 = 税金等控除額の合計(i - 40).Text
                    integer33 = 総控除額(i - 40).Text
                    integer34 = 社会保険料控除額の合計(i - 40).Text
                    integer35 = 差引支給額(i - 40).Text
                    integer36 = 基本給及び(i - 40).Text
                    integer37 = 非課税分賃金の合計(i - 40).Text

                    就業日数(i - 40).Text = integer1.ToString(一)
                    出勤日数(i - 40).Text = integer2.ToString(一)
                    有給日数(i - 40).Text = integer3.ToString(一)
                    特別日数(i - 40).Text = integer4.ToString(一)
                    欠勤日数(i - 40).Text = integer5.ToString(一)
                    遅刻日数(i - 40).Text = integer6.ToString(一)
                    出勤時間(i - 40).Text = integer7.ToString(一)
                    残業(i - 40).Text = integer8.ToString(一)
                    深夜(i - 40).Text = integer9.ToString(一)
                    休日(i - 40).Text = integer10.ToString(一)
                    基本給(i - 40).Text = integer11.ToString(一)
                    残業額(i - 40).Text = integer12.ToString(一)
                    家族手当(i - 40).Text = integer13.ToString(一)
                    業務手当(i - 40).Text = integer14.ToString(一)
                    皆勤手当(i - 40).Text = integer15.ToString(一)
                    役職手当(i - 40).Text = integer16.ToString(一)
                    課税分交通費(i - 40).Text = integer17.ToString(一)
                    非課税分交通費(i - 40).Text = integer18.ToString(一)
                    その他の非課税分(i - 40).Text = integer19.ToString(一)
                    健康保険料(i - 40).Text = integer20.ToString(一)
                    介護保険料(i - 40).Text = integer21.ToString(一)
                    厚生年金保険料(i - 40).Text = integer22.ToString(一)
                    雇用保険料(i - 40).Text = integer23.ToString(一)
                    社会保険料調整額(i - 40).Text = integer24.ToString(一)
                    源泉所得税(i - 40).Text = integer25.ToString(一)
                    住民税(i - 40).Text = integer26.ToString(一)
                    積立金(i - 40).Text = integer27.ToString(一)
                    税還付(i - 40).Text = integer28.ToString(一)
                    年末調整不足額(i - 40).Text = integer29.ToString(一)
                    課税対象額(i - 40).Text = integer30.ToString(一)
                    総支給額(i - 40).Text = integer31.ToString(一)
                    税金等控除額の合計(i - 40).Text = integer32.ToString(一)
                    総控除額(i - 40).Text = integer33.ToString(一)
                    社会保険料控除額の合計(i - 40).Text = integer34.ToString(一)
                    差引支給額(i - 40).Text = integer35.ToString(一)
                    基本給及び(i - 40).Text = integer36.ToString(一)
                    '非課税分
                    非課税分賃金の合計(i - 40).Text = integer37.ToString(一)
                Next

                '合計データ表示
                Dim integer38 As Decimal
                ' These holders pick up the total boxes as they stand after 合計, one for each total
                ' column except bonuses.
                Dim integer39 As Decimal
                Dim integer40 As Decimal
                Dim integer41 As Decimal
                Dim integer42 As Decimal
                Dim integer43 As Decimal
                Dim integer44 As Decimal
                Dim integer45 As Decimal
                Dim integer46 As Decimal
                Dim integer47 As Decimal
                Dim integer48 As Decimal
                Dim integer49 As Decimal
                Dim integer50 As Decimal
                Dim integer51 As Decimal
                Dim integer52 As Decimal
                Dim integer53 As Decimal
                Dim integer54 As Decimal
                Dim integer55 As Decimal
                Dim integer56 As Decimal
                Dim integer57 As Decimal
                Dim integer58 As Decimal
                Dim integer59 As Decimal
                Dim integer60 As Decimal
                Dim integer61 As Decimal
                Dim integer62 As Decimal
                Dim integer63 As Decimal
                Dim integer64 As Decimal


                ' This block runs once, not once per row, so it covers the page totals whatever
                ' the number of rows.
                integer38 = .txt基本給合計.Text
                integer39 = .txt時間外手当合計.Text
                integer40 = .txt家族手当合計.Text
                integer41 = .txt業務手当合計.Text
                integer42 = .txt皆勤手当合計.Text
                integer43 = .txt役職手当合計.Text
                integer44 = .txt課税分交通費合計.Text
                integer45 = .txt非課税分交通費合計.Text
                integer46 = .txtその他の非課税分合計.Text
                integer47 = .txt健康保険料合計.Text
                integer48 = .txt介護保険料合計.Text
                integer49 = .txt厚生年金保険料合計.Text
                integer50 = .txt雇用保険料合計.Text


                integer51 = .txt社会保険料調整額合計.Text
                integer52 = .txt源泉所得税合計.Text
                integer53 = .txt住民税合計.Text
                integer54 = .txt積立金合計.Text
                integer55 = .txt税還付合計.Text
                integer56 = .txt年末調整不足額合計.Text
                integer57 = .txt課税対象額合計.Text
                integer58 = .txt総支給額合計.Text
                integer59 = .txt税金等控除額の合計の合計.Text
                integer60 = .txt総控除額合計.Text

                integer61 = .txt社会保険料控除額の合計の合計.Text
                integer62 = .txt差引支給額合計.Text
                integer63 = (.txt基本給及び諸手当の合計の合計.Text)

                integer64 = .txt非課税分賃金の合計の合計.Text

                ' Each total is written back with separators. For example, 1234567 becomes
                ' "1,234,567".
                .txt基本給合計.Text = integer38.ToString(一)
                .txt時間外手当合計.Text = integer39.ToString(一)
                .txt家族手当合計.Text = integer40.ToString(一)
                .txt業務手当合計.Text = integer41.ToString(一)
                .txt皆勤手当合計.Text = integer42.ToString(一)
                .txt役職手当合計.Text = integer43.ToString(一)
                .txt課税分交通費合計.Text = integer44.ToString(一)
                .txt非課税分交通費合計.Text = integer45.ToString(一)
                .txtその他の非課税分合計.Text = integer46.ToString(一)
                .txt健康保険料合計.Text = integer47.ToString(一)
                .txt介護保険料合計.Text = integer48.ToString(一)
                .txt厚生年金保険料合計.Text = integer49.ToString(一)
                .txt雇用保険料合計.Text = integer50.ToString(一)
                .txt社会保険料調整額合計.Text = integer51.ToString(一)
                .txt源泉所得税合計.Text = integer52.ToString(一)
                .txt住民税合計.Text = integer53.ToString(一)
                .txt積立金合計.Text = integer54.ToString(一)
                .txt税還付合計.Text = integer55.ToString(一)
                .txt年末調整不足額合計.Text = integer56.ToString(一)
                .txt課税対象額合計.Text = integer57.ToString(一)

                .txt総支給額合計.Text = integer58.ToString(一)
                .txt税金等控除額の合計の合計.Text = integer59.ToString(一)
                .txt総控除額合計.Text = integer60.ToString(一)
                .txt社会保険料控除額の合計の合計.Text = integer61.ToString(一)
                .txt差引支給額合計.Text = integer62.ToString(一)
                .txt基本給及び諸手当の合計の合計.Text = integer63.ToString(一)
                .txt非課税分賃金の合計の合計.Text = integer64.ToString(一)

            End If
        End With
    End Sub
End Module
