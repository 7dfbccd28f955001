' Builds the ninth page of the monthly pay list: it shows up to ten records, those at positions 80
' to 89 of the chosen month's pay rows, but only while RadioButton9 is selected. The chosen month
' comes from 登録 and 月別給与一覧表. It reads the month's 給与 rows, the staff list, the
' employment-insurance rate, basic data and two premium tables from an Access database, and writes
' the results into parallel arrays of text boxes on the 月別給与一覧表 form. A first loop copies stored
' figures and derives base pay and overtime. A second loop, which reads what the first wrote,
' looks up premiums, computes gross pay, taxable amount, withholding tax, deductions and net pay.
' After 合計 is called, a third loop and a final block turn the row boxes and the total boxes into
' comma-grouped whole numbers.
Partial Module 月別給与一覧表表示

    Public Sub 表示9()
        ' The database path is fixed, so the .mdb file must sit at exactly this location for any
        ' of the queries below to run.
        Dim ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"
        ' The connection is never opened here. Each Fill opens it if it is closed and closes it
        ' again, so every adapter in this method can share it.
        Dim Connection As New System.Data.OleDb.OleDbConnection(ConnectionString)

        ' OLE DB parameters are positional "?" marks, so the name given to AddWithValue is only a
        ' label. WoID order decides which pay record lands on which page row.
        Dim mAdapter As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
    "SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", Connection)
        ' The key is the first three characters of the year text, a period, then the month text. A
        ' year text starting "XYZ" with month "7" gives "XYZ.7", so stored 実施年月 values must use
        ' exactly that form or no rows match.
        mAdapter.SelectCommand.Parameters.AddWithValue("@実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        Dim mTable As New DataTable
        mAdapter.Fill(mTable)

        'サービス実施者テーブル
        Dim vAdapter As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
    "SELECT * FROM サービス実施者 ORDER BY 整理番号;", Connection)
        ' Staff rows are ordered by 整理番号 and are later read by position, not by key. Row i here
        ' gives the name for pay row i, so the two orderings must line up.
        Dim vTable As New DataTable
        vAdapter.Fill(vTable)
        '----------------------------------------------------------
        '                       コントロール
        '----------------------------------------------------------
        With 月別給与一覧表
            ' Each array holds the ten boxes of one column, and slot k is display row k. Every
            ' array is indexed with i - 80, so all columns of one record share the same slot.
            Dim txt氏名() As System.Windows.Forms.TextBox = {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            Dim txt就業() As System.Windows.Forms.TextBox = {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            Dim txt出勤() As System.Windows.Forms.TextBox = {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            Dim txt有給休暇() As System.Windows.Forms.TextBox = {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            Dim txt特別() As System.Windows.Forms.TextBox = {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            Dim txt欠勤() As System.Windows.Forms.TextBox = {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            Dim txt遅刻() As System.Windows.Forms.TextBox = {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            Dim txt出勤時間() As System.Windows.Forms.TextBox = {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            Dim txt残業() As System.Windows.Forms.TextBox = {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            Dim txt深夜() As System.Windows.Forms.TextBox = {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            Dim txt休日() As System.Windows.Forms.TextBox = {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            Dim txt基本給() As System.Windows.Forms.TextBox = {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            Dim txt時間外手当() As System.Windows.Forms.TextBox = {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            Dim txt賞与() As System.Windows.Forms.TextBox = {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            Dim txt家族手当() As System.Windows.Forms.TextBox = {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            Dim txt業務手当() As System.Windows.Forms.TextBox = {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            Dim txt皆勤手当() As System.Windows.Forms.TextBox = {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            Dim txt役職手当() As System.Windows.Forms.TextBox = {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            Dim txt課税分交通費() As System.Windows.Forms.TextBox = {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            Dim txt基本給及び諸手当の合計() As System.Windows.Forms.TextBox = {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            Dim txt非課税分交通費() As System.Windows.Forms.TextBox = {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            Dim txtその他の非課税分() As System.Windows.Forms.TextBox = {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            Dim txt非課税分賃金の合計() As System.Windows.Forms.TextBox = {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            Dim txt健康保険料() As System.Windows.Forms.TextBox = {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            Dim txt介護保険料() As System.Windows.Forms.TextBox = {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            Dim txt厚生年金保険料() As System.Windows.Forms.TextBox = {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            Dim txt雇用保険料() As System.Windows.Forms.TextBox = {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            Dim txt社会保険料調整額() As System.Windows.Forms.TextBox = {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            Dim txt社会保険料控除額の合計() As System.Windows.Forms.TextBox = {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            Dim txt源泉所得税() As System.Windows.Forms.TextBox = {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            Dim txt住民税() As System.Windows.Forms.TextBox = {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            Dim txt積立金() As System.Windows.Forms.TextBox = {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            Dim txt税還付() As System.Windows.Forms.TextBox = {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            Dim txt年末調整不足額() As System.Windows.Forms.TextBox = {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            Dim txt課税対象額() As System.Windows.Forms.TextBox = {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            Dim txt総支給額() As System.Windows.Forms.TextBox = {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            Dim txt税金等控除額の合計() As System.Windows.Forms.TextBox = {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            Dim txt総控除額() As System.Windows.Forms.TextBox = {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            Dim txt差引支給額() As System.Windows.Forms.TextBox = {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}

            ' Rows are filled only when this option is selected. Otherwise the page is left as it
            ' was.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", Connection)
            Dim dt雇用保険料率 As New DataTable
            ' Only the first row's 労働者負担 is used, in the employment-insurance step. An empty rate
            ' table would make that step fail. This table is filled even when the page is not
            ' shown.
            da雇用保険料率.Fill(dt雇用保険料率)
            If .RadioButton9.Checked = True Then
                ' Page 9 covers zero-based records 80 to 89. With 85 records, i runs 80 to 84 and
                ' fills slots 0 to 4, while slots 5 to 9 keep whatever they held. With 80 or fewer
                ' records, the loop does not run.
                For i = 80 To Math.Min(89, mTable.Rows.Count - 1)
                    ' The name is taken from the staff row at the same position, not matched by
                    ' WoID.
                    txt氏名(i - 80).Text = vTable.Rows(i)("氏名").ToString
                    txt就業(i - 80).Text = mTable.Rows(i)("就業日数").ToString
                    txt出勤(i - 80).Text = mTable.Rows(i)("出勤日数").ToString
                    txt有給休暇(i - 80).Text = mTable.Rows(i)("有給休暇日数").ToString
                    txt特別(i - 80).Text = mTable.Rows(i)("特別日数").ToString
                    txt欠勤(i - 80).Text = mTable.Rows(i)("欠勤日数").ToString
                    txt遅刻(i - 80).Text = mTable.Rows(i)("遅刻日数").ToString
                    ' Val turns an empty or non-numeric field into 0, so this box always gets a
                    ' number.
                    txt出勤時間(i - 80).Text = Val(mTable.Rows(i)("出勤時間").ToString)
                    txt残業(i - 80).Text = mTable.Rows(i)("残業時間").ToString
                    txt深夜(i - 80).Text = mTable.Rows(i)("深夜残業時間").ToString
                    txt休日(i - 80).Text = mTable.Rows(i)("休日出勤時間").ToString
                    ' The three pay bases are checked in order, and a later nonzero one overwrites
                    ' an earlier one: 日給 beats 時給, which beats 基本給. If all three are zero, the box
                    ' keeps its previous text. Int is reached only after Val has found a nonzero
                    ' number, so it never sees an empty string.
                    If Val(mTable.Rows(i)("基本給").ToString) <> 0 Then
                        txt基本給(i - 80).Text = Int(mTable.Rows(i)("基本給").ToString)
                    End If
                    If Val(mTable.Rows(i)("時給").ToString) <> 0 Then
                        ' Hourly pay is hours worked times the whole-number hourly rate. For
                        ' example, 160 hours at 1000 gives 160000.
                        txt基本給(i - 80).Text = Val(mTable.Rows(i)("出勤時間").ToString) * Int(mTable.Rows(i)("時給").ToString)
                    End If
                    If Val(mTable.Rows(i)("日給").ToString) <> 0 Then
                        txt基本給(i - 80).Text = Val(mTable.Rows(i)("出勤日数").ToString) * Int(mTable.Rows(i)("日給").ToString)
                    End If
                    ' Overtime is the sum of each rate times its hours, truncated by Int. For
                    ' example, 1250 × 10 + 1500 × 2 + 1350 × 0 = 15500. The hours are read back
                    ' from the boxes filled just above.
                    txt時間外手当(i - 80).Text = Int(Val(mTable.Rows(i)("残業単価").ToString) * Val(txt残業(i - 80).Text) + Val(mTable.Rows(i)("深夜残業単価").ToString) * Val(txt深夜(i - 80).Text) + Val(mTable.Rows(i)("休日残業単価").ToString) * Val(txt休日(i - 80).Text))
                    txt賞与(i - 80).Text = mTable.Rows(i)("賞与").ToString
                    txt家族手当(i - 80).Text = mTable.Rows(i)("家族手当").ToString
                    txt業務手当(i - 80).Text = mTable.Rows(i)("業務手当").ToString
                    txt皆勤手当(i - 80).Text = mTable.Rows(i)("皆勤手当").ToString
                    txt役職手当(i - 80).Text = mTable.Rows(i)("役職手当").ToString
                    txt課税分交通費(i - 80).Text = mTable.Rows(i)("課税分交通費").ToString
                    txt基本給及び諸手当の合計(i - 80).Text = Val(txt基本給(i - 80).Text) + Int(txt時間外手当(i - 80).Text) + Val(txt賞与(i - 80).Text) + Val(txt家族手当(i - 80).Text) + Val(txt業務手当(i - 80).Text) + Val(txt皆勤手当(i - 80).Text) + Val(txt役職手当(i - 80).Text) + Val(txt課税分交通費(i - 80).Text)
                    ' Non-taxable commuting pay is cut down to a multiple of ten: 12345 gives
                    ' 12340.
                    txt非課税分交通費(i - 80).Text = Int(Val(mTable.Rows(i)("非課税分交通費").ToString) / 10) * 10
                    ' Empty database values in these optional columns are shown as 0. That keeps
                    ' the boxes numeric for the CDec conversions in the formatting loop.
                    If mTable.Rows(i)("その他の非課税分").ToString <> "" Then
                        txtその他の非課税分(i - 80).Text = mTable.Rows(i)("その他の非課税分").ToString
                    Else
                        txtその他の非課税分(i - 80).Text = 0
                    End If
                    If mTable.Rows(i)("社会保険料調整額").ToString <> "" Then
                        ' Int floors toward negative infinity, so 123.7 becomes 123 and -2.5
                        ' becomes -3.
                        txt社会保険料調整額(i - 80).Text = Int(mTable.Rows(i)("社会保険料調整額").ToString)
                    Else
                        txt社会保険料調整額(i - 80).Text = 0
                    End If
                    ' At this point the premium boxes still hold what they showed before this run,
                    ' because the second loop sets them later. The second loop repeats this sum
                    ' once they are filled.
                    txt社会保険料控除額の合計(i - 80).Text = Val(txt健康保険料(i - 80).Text) + Val(txt介護保険料(i - 80).Text) + Val(txt厚生年金保険料(i - 80).Text) + Val(txt雇用保険料(i - 80).Text) + Val(txt社会保険料調整額(i - 80).Text)
                    ' The resident tax shown is the figure stored for the second and later
                    ' instalments.
                    txt住民税(i - 80).Text = mTable.Rows(i)("住民税第２回目以降").ToString
                    If mTable.Rows(i)("積立金").ToString <> "" Then
                        txt積立金(i - 80).Text = mTable.Rows(i)("積立金").ToString
                    Else
                        txt積立金(i - 80).Text = 0
                    End If
                    If mTable.Rows(i)("税還付").ToString <> "" Then
                        txt税還付(i - 80).Text = mTable.Rows(i)("税還付").ToString
                    Else
                        txt税還付(i - 80).Text = 0
                    End If
                    If mTable.Rows(i)("年末調整不足額").ToString <> "" Then
                        txt年末調整不足額(i - 80).Text = mTable.Rows(i)("年末調整不足額").ToString
                    Else
                        txt年末調整不足額(i - 80).Text = 0
                    End If
                Next

                Dim rAdapter1 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
            "SELECT * FROM サービス実施者 WHERE 整理番号=?", Connection)
                rAdapter1.SelectCommand.Parameters.AddWithValue("@整理番号", Val(登録.txt実施者整理番号.Text))
                Dim rTable1 As New DataTable
                rAdapter1.Fill(rTable1)

                '基本データテーブル
                Dim rAdapter10 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
                        "SELECT 基本データ.* FROM 基本データ", Connection)
                ' Each row's basic data is found below by the WoID of its pay row, which needs a match.
                Dim rTable10 As New DataTable
                rAdapter10.Fill(rTable10)

                '健康保険料額表
                Dim rAdapter4 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
            "SELECT * FROM 健康保険料額表", Connection)
                Dim rTable4 As New DataTable
                ' Both premium tables are matched by exact equality on 標準報酬月額. A grade with no
                ' matching row makes the lookup fail rather than fall back to a nearby band.
                rAdapter4.Fill(rTable4)

                '厚生年金保険料額表
                Dim rAdapter5 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter( _
            "SELECT * FROM 厚生年金保険料額表", Connection)
                Dim rTable5 As New DataTable
                rAdapter5.Fill(rTable5)

                ' This loop covers the same range as the first and must come after it, because it
                ' reads base pay, overtime, allowances and other boxes that the first loop wrote.
                For i = 80 To Math.Min(89, mTable.Rows.Count - 1)
                    ' The filter uses Val of the WoID, so a non-numeric WoID searches for WoID=0.
                    ' If several basic-data rows share a WoID, the first one is used.
                    Dim 基本 As DataRow = rTable10.Select("WoID=" & Val(mTable(i)("WoID").ToString))(0)
                    ' The premium table's row is read only when the remuneration is above
                    ' zero, so a zero grade never needs a matching row.
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                        ' The health premium is copied directly from the amount table row for that
                        ' grade. The column taken is 介護保険第2号被保険者非該当被保険者負担分.
                        txt健康保険料(i - 80).Text = rTable4.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        txt健康保険料(i - 80).Text = 0
                    End If
                    ' The care premium is the health-insurance standard monthly remuneration * 10
                    ' / 1000, so 300000 gives 3000. Val of an empty field gives 0, so a missing
                    ' remuneration gives a premium of 0, as does a row whose 介護保険40歳以上65歳未満に該当
                    ' is not set, as on page 1.
                    txt介護保険料(i - 80).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, (IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10) / 1000)
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                        ' The pension premium is copied from the 被保険者負担額 column of the row whose
                        ' grade equals the pension standard monthly remuneration.
                        txt厚生年金保険料(i - 80).Text = rTable5.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                    Else
                        txt厚生年金保険料(i - 80).Text = 0
                    End If
                    ' This recomputation replaces the total from the first loop, so the figure
                    ' shown is this one. It adds base pay, overtime, bonus, family, duty,
                    ' perfect-attendance, position and taxable commuting allowances.
                    txt基本給及び諸手当の合計(i - 80).Text = Int(txt基本給(i - 80).Text) + Int(txt時間外手当(i - 80).Text) + Val(txt賞与(i - 80).Text) + Val(txt家族手当(i - 80).Text) + Val(txt業務手当(i - 80).Text) + Val(txt皆勤手当(i - 80).Text) + Val(txt役職手当(i - 80).Text) + Val(txt課税分交通費(i - 80).Text)
                    ' Non-taxable wages are commuting plus other non-taxable pay. For example,
                    ' 12340 + 0 = 12340.
                    txt非課税分賃金の合計(i - 80).Text = Val(txt非課税分交通費(i - 80).Text) + Val(txtその他の非課税分(i - 80).Text)
                    ' Gross pay adds the non-taxable total to the truncated taxable total. For
                    ' example, 250000 + 12340 = 262340.
                    txt総支給額(i - 80).Text = Int(txt基本給及び諸手当の合計(i - 80).Text) + Val(txt非課税分賃金の合計(i - 80).Text)
                    ' The rate is per thousand. A total of 250001 at a rate of 3 gives 750.003,
                    ' and the fraction stays in the box until the formatting loop rounds it for
                    ' display.
                    txt雇用保険料(i - 80).Text = Int(txt基本給及び諸手当の合計(i - 80).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    ' The premiums are now set, so this sum replaces the one from the first loop.
                    ' It adds health, care, pension and employment premiums plus the adjustment.
                    txt社会保険料控除額の合計(i - 80).Text = Val(txt健康保険料(i - 80).Text) + Val(txt介護保険料(i - 80).Text) + Val(txt厚生年金保険料(i - 80).Text) + Val(txt雇用保険料(i - 80).Text) + Val(txt社会保険料調整額(i - 80).Text)
                    ' The taxable amount is the truncated pay total minus the social-insurance
                    ' total. For example, 250000 − 36000 = 214000.
                    txt課税対象額(i - 80).Text = Int(txt基本給及び諸手当の合計(i - 80).Text) - Val(txt社会保険料控除額の合計(i - 80).Text)
                    ' Each band applies a rate minus a fixed amount and rounds to the nearest ten
                    ' with Int(x / 10 + 0.5) * 10. For 150000, 7657.5 becomes 7660. For 200000,
                    ' 20420 − 8296 = 12124 becomes 12120. The first band catches every amount up
                    ' to 162500, including zero, which gives 0.
                    txt源泉所得税(i - 80).Text = IIf(Val(txt課税対象額(i - 80).Text) <= 162500, Int(Val(txt課税対象額(i - 80).Text) * 0.05105 / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 80).Text) >= 162501 And Val(txt課税対象額(i - 80).Text) <= 275000, Int((Val(txt課税対象額(i - 80).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 80).Text) >= 275001 And Val(txt課税対象額(i - 80).Text) <= 579166, Int((Val(txt課税対象額(i - 80).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 80).Text) >= 579167 And Val(txt課税対象額(i - 80).Text) <= 750000, Int((Val(txt課税対象額(i - 80).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 80).Text) >= 750001 And Val(txt課税対象額(i - 80).Text) <= 1500000, Int((Val(txt課税対象額(i - 80).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 80).Text) >= 1500001, Int((Val(txt課税対象額(i - 80).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))
                    ' Tax-type deductions are withholding tax, resident tax and savings. The tax
                    ' refund is not counted here; it is added to net pay instead.
                    txt税金等控除額の合計(i - 80).Text = Val(txt源泉所得税(i - 80).Text) + Val(txt住民税(i - 80).Text) + Val(txt積立金(i - 80).Text)
                    txt総控除額(i - 80).Text = Val(txt社会保険料控除額の合計(i - 80).Text) + Val(txt税金等控除額の合計(i - 80).Text)
                    ' Net pay is gross minus all deductions, plus any tax refund, minus any
                    ' year-end adjustment shortfall. For example, 262340 − 50000 + 0 − 0 = 212340.
                    txt差引支給額(i - 80).Text = Val(txt総支給額(i - 80).Text) - Val(txt総控除額(i - 80).Text) + Val(txt税還付(i - 80).Text) - Val(txt年末調整不足額(i - 80).Text)
                Next

                合計()

                ' Formatting comes after the call to 合計, so that call still sees the plain numbers
                ' computed above rather than comma-grouped text.
                For i = 80 To Math.Min(89, mTable.Rows.Count - 1)
                    ' CDec fails on an empty or non-numeric string, so every box converted here
                    ' must already hold a number. That is why the optional fields are set to 0
                    ' rather than left blank.
                    Dim vtxt就業 = CDec(txt就業(i - 80).Text)
                    Dim vtxt出勤 = CDec(txt出勤(i - 80).Text)
                    Dim vtxt有給休暇 = CDec(txt有給休暇(i - 80).Text)
                    Dim vtxt特別 = CDec(txt特別(i - 80).Text)
                    Dim vtxt欠勤 = CDec(txt欠勤(i - 80).Text)
                    Dim vtxt遅刻 = CDec(txt遅刻(i - 80).Text)
                    Dim vtxt出勤時間 = CDec(txt出勤時間(i - 80).Text)
                    Dim vtxt残業 = CDec(txt残業(i - 80).Text)
                    Dim vtxt深夜 = CDec(txt深夜(i - 80).Text)
                    Dim vtxt休日 = CDec(txt休日(i - 80).Text)
                    Dim vtxt基本給 = CDec(txt基本給(i - 80).Text)
                    Dim vtxt時間外手当 = CDec(txt時間外手当(i - 80).Text)
                    Dim vtxt家族手当 = CDec(txt家族手当(i - 80).Text)
                    Dim vtxt業務手当 = CDec(txt業務手当(i - 80).Text)
                    Dim vtxt皆勤手当 = CDec(txt皆勤手当(i - 80).Text)
                    Dim vtxt役職手当 = CDec(txt役職手当(i - 80).Text)
                    Dim vtxt課税分交通費 = CDec(txt課税分交通費(i - 80).Text)
                    Dim vtxt非課税分交通費 = CDec(txt非課税分交通費(i - 80).Text)
                    Dim vtxtその他の非課税分 = CDec(txtその他の非課税分(i - 80).Text)
                    Dim vtxt健康保険料 = CDec(txt健康保険料(i - 80).Text)
                    Dim vtxt介護保険料 = CDec(txt介護保険料(i - 80).Text)
                    Dim vtxt厚生年金保険料 = CDec(txt厚生年金保険料(i - 80).Text)
                    Dim vtxt雇用保険料 = CDec(txt雇用保険料(i - 80).Text)
                    Dim vtxt社会保険料調整額 = CDec(txt社会保険料調整額(i - 80).Text)
                    Dim vtxt源泉所得税 = CDec(txt源泉所得税(i - 80).Text)
                    Dim vtxt住民税 = CDec(txt住民税(i - 80).Text)
                    Dim vtxt積立金 = CDec(txt積立金(i - 80).Text)
                    Dim vtxt税還付 = CDec(txt税還付(i - 80).Text)
                    Dim vtxt年末調整不足額 = CDec(txt年末調整不足額(i - 80).Text)
                    Dim vtxt課税対象額 = CDec(txt課税対象額(i - 80).Text)
                    Dim vtxt総支給額 = CDec(txt総支給額(i - 80).Text)
                    Dim vtxt総控除額 = CDec(txt総控除額(i - 80).Text)
                    Dim vtxt税金等控除額の合計 = CDec(txt税金等控除額の合計(i - 80).Text)
                    Dim vtxt社会保険料控除額の合計 = CDec(txt社会保険料控除額の合計(i - 80).Text)
                    Dim vtxt差引支給額 = CDec(txt差引支給額(i - 80).Text)
                    Dim vtxt基本給及び諸手当の合計 = CDec(txt基本給及び諸手当の合計(i - 80).Text)
                    Dim vtxt非課税分賃金の合計 = CDec(txt非課税分賃金の合計(i - 80).Text)

                    ' "#,##0" groups thousands and shows no decimals, so fractional values such as
                    ' the employment premium appear rounded to whole yen. Afterwards Val would
                    ' read these boxes only up to the first comma, so every calculation on them
                    ' has to happen before this loop.
                    txt就業(i - 80).Text = vtxt就業.ToString("#,##0")
                    txt出勤(i - 80).Text = vtxt出勤.ToString("#,##0")
                    txt有給休暇(i - 80).Text = vtxt有給休暇.ToString("#,##0")
                    txt特別(i - 80).Text = vtxt特別.ToString("#,##0")
                    txt欠勤(i - 80).Text = vtxt欠勤.ToString("#,##0")
                    txt遅刻(i - 80).Text = vtxt遅刻.ToString("#,##0")
                    txt出勤時間(i - 80).Text = vtxt出勤時間.ToString("#,##0")
                    txt残業(i - 80).Text = vtxt残業.ToString("#,##0")
                    txt深夜(i - 80).Text = vtxt深夜.ToString("#,##0")
                    txt休日(i - 80).Text = vtxt休日.ToString("#,##0")
                    txt基本給(i - 80).Text = vtxt基本給.ToString("#,##0")
                    txt時間外手当(i - 80).Text = vtxt時間外手当.ToString("#,##0")
                    txt家族手当(i - 80).Text = vtxt家族手当.ToString("#,##0")
                    txt業務手当(i - 80).Text = vtxt業務手当.ToString("#,##0")
                    txt皆勤手当(i - 80).Text = vtxt皆勤手当.ToString("#,##0")
                    txt役職手当(i - 80).Text = vtxt役職手当.ToString("#,##0")
                    txt課税分交通費(i - 80).Text = vtxt課税分交通費.ToString("#,##0")
                    txt非課税分交通費(i - 80).Text = vtxt非課税分交通費.ToString("#,##0")
                    txtその他の非課税分(i - 80).Text = vtxtその他の非課税分.ToString("#,##0")
                    txt健康保険料(i - 80).Text = vtxt健康保険料.ToString("#,##0")
                    txt介護保険料(i - 80).Text = vtxt介護保険料.ToString("#,##0")
                    txt厚生年金保険料(i - 80).Text = vtxt厚生年金保険料.ToString("#,##0")
                    txt雇用保険料(i - 80).Text = vtxt雇用保険料.ToString("#,##0")
                    txt社会保険料調整額(i - 80).Text = vtxt社会保険料調整額.ToString("#,##0")
                    txt源泉所得税(i - 80).Text = vtxt源泉所得税.ToString("#,##0")
                    txt住民税(i - 80).Text = vtxt住民税.ToString("#,##0")
                    txt積立金(i - 80).Text = vtxt積立金.ToString("#,##0")
                    txt税還付(i - 80).Text = vtxt税還付.ToString("#,##0")
                    txt年末調整不足額(i - 80).Text = vtxt年末調整不足額.ToString("#,##0")
                    txt課税対象額(i - 80).Text = vtxt課税対象額.ToString("#,##0")
                    txt総支給額(i - 80).Text = vtxt総支給額.ToString("#,##0")
                    txt総控除額(i - 80).Text = vtxt総控除額.ToString("#,##0")
                    txt税金等控除額の合計(i - 80).Text = vtxt税金等控除額の合計.ToString("#,##0")
                    txt社会保険料控除額の合計(i - 80).Text = vtxt社会保険料控除額の合計.ToString("#,##0")
                    txt差引支給額(i - 80).Text = vtxt差引支給額.ToString("#,##0")
                    txt基本給及び諸手当の合計(i - 80).Text = vtxt基本給及び諸手当の合計.ToString("#,##0")
                    txt非課税分賃金の合計(i - 80).Text = vtxt非課税分賃金の合計.ToString("#,##0")
                Next


                ' The total boxes must already hold numeric text at this point, or CDec fails.
                ' They are converted and then rewritten in the same whole-number, comma-grouped
                ' form as the rows.
                Dim vtxt基本給合計 = CDec(.txt基本給合計.Text)
                Dim vtxt時間外手当合計 = CDec(.txt時間外手当合計.Text)
                Dim vtxt家族手当合計 = CDec(.txt家族手当合計.Text)
                Dim vtxt業務手当合計 = CDec(.txt業務手当合計.Text)
                Dim vtxt皆勤手当合計 = CDec(.txt皆勤手当合計.Text)
                Dim vtxt役職手当合計 = CDec(.txt役職手当合計.Text)
                Dim vtxt課税分交通費合計 = CDec(.txt課税分交通費合計.Text)
                Dim vtxt非課税分交通費合計 = CDec(.txt非課税分交通費合計.Text)
                Dim vtxtその他の非課税分合計 = CDec(.txtその他の非課税分合計.Text)
                Dim vtxt健康保険料合計 = CDec(.txt健康保険料合計.Text)
                Dim vtxt介護保険料合計 = CDec(.txt介護保険料合計.Text)
                Dim vtxt厚生年金保険料合計 = CDec(.txt厚生年金保険料合計.Text)
                Dim vtxt雇用保険料合計 = CDec(.txt雇用保険料合計.Text)
                Dim vtxt社会保険料調整額合計 = CDec(.txt社会保険料調整額合計.Text)
                Dim vtxt源泉所得税合計 = CDec(.txt源泉所得税合計.Text)
                Dim vtxt住民税合計 = CDec(.txt住民税合計.Text)
                Dim vtxt積立金合計 = CDec(.txt積立金合計.Text)
                Dim vtxt税還付合計 = CDec(.txt税還付合計.Text)
                Dim vtxt年末調整不足額合計 = CDec(.txt年末調整不足額合計.Text)
                Dim vtxt課税対象額合計 = CDec(.txt課税対象額合計.Text)
                Dim vtxt総支給額合計 = CDec(.txt総支給額合計.Text)
                Dim vtxt税金等控除額の合計の合計 = CDec(.txt税金等控除額の合計の合計.Text)
                Dim vtxt総控除額合計 = CDec(.txt総控除額合計.Text)
                Dim vtxt社会保険料控除額の合計の合計 = CDec(.txt社会保険料控除額の合計の合計.Text)
                Dim vtxt差引支給額合計 = CDec(.txt差引支給額合計.Text)
                Dim vtxt基本給及び諸手当の合計の合計 = CDec(.txt基本給及び諸手当の合計の合計.Text)
                Dim vtxt非課税分賃金の合計の合計 = CDec(.txt非課税分賃金の合計の合計.Text)


                ' Each total is rewritten with thousands separators and no decimals, matching the
                ' row boxes above it.
                .txt基本給合計.Text = vtxt基本給合計.ToString("#,##0")
                .txt時間外手当合計.Text = vtxt時間外手当合計.ToString("#,##0")
                .txt家族手当合計.Text = vtxt家族手当合計.ToString("#,##0")
                .txt業務手当合計.Text = vtxt業務手当合計.ToString("#,##0")
                .txt皆勤手当合計.Text = vtxt皆勤手当合計.ToString("#,##0")
                .txt役職手当合計.Text = vtxt役職手当合計.ToString("#,##0")
                .txt課税分交通費合計.Text = vtxt課税分交通費合計.ToString("#,##0")
                .txt非課税分交通費合計.Text = vtxt非課税分交通費合計.ToString("#,##0")
                .txtその他の非課税分合計.Text = vtxtその他の非課税分合計.ToString("#,##0")
                .txt健康保険料合計.Text = vtxt健康保険料合計.ToString("#,##0")
                .txt介護保険料合計.Text = vtxt介護保険料合計.ToString("#,##0")
                .txt厚生年金保険料合計.Text = vtxt厚生年金保険料合計.ToString("#,##0")
                .txt雇用保険料合計.Text = vtxt雇用保険料合計.ToString("#,##0")
                .txt社会保険料調整額合計.Text = vtxt社会保険料調整額合計.ToString("#,##0")
                .txt源泉所得税合計.Text = vtxt源泉所得税合計.ToString("#,##0")
                .txt住民税合計.Text = vtxt住民税合計.ToString("#,##0")
                .txt積立金合計.Text = vtxt積立金合計.ToString("#,##0")
                .txt税還付合計.Text = vtxt税還付合計.ToString("#,##0")
                .txt年末調整不足額合計.Text = vtxt年末調整不足額合計.ToString("#,##0")
                .txt課税対象額合計.Text = vtxt課税対象額合計.ToString("#,##0")
                .txt総支給額合計.Text = vtxt総支給額合計.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = vtxt税金等控除額の合計の合計.ToString("#,##0")
                .txt総控除額合計.Text = vtxt総控除額合計.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = vtxt社会保険料控除額の合計の合計.ToString("#,##0")
                .txt差引支給額合計.Text = vtxt差引支給額合計.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = vtxt基本給及び諸手当の合計の合計.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = vtxt非課税分賃金の合計の合計.ToString("#,##0")


            End If
        End With
        '---------------------------------------------------------------------------
    End Sub

End Module
