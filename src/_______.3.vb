' Fills the third page of the monthly payroll list form with the 21st to 30th 給与 rows of the
' chosen month, ordered by WoID, when RadioButton3 is checked. It loads the month's 給与 rows, the
' サービス実施者 names and the employment-insurance rate table. It then walks the same index range three
' times. The first pass copies attendance and pay items into per-column arrays of ten text boxes.
' The second pass looks up premiums from 基本データ, 健康保険料額表 and 厚生年金保険料額表 and derives totals, tax and
' net pay. The third pass reformats the numeric cells with thousands separators; because each pass
' reads the text the previous one wrote, the boxes are the shared state and the order of passes
' matters.
Partial Module 月別給与一覧表表示

    Public Sub 表示3()

        'データベースへの接続文字列の作成
        Dim myConnection As New _
            System.Data.OleDb.OleDbConnection( _
              "Provider=Microsoft.Jet.OLEDB.4.0;" & _
              "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプタの生成
        'SELECT文の設定
        Dim Adapt As New System.Data.OleDb.OleDbDataAdapter( _
            "SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", myConnection)
        ' OleDb binds "?" placeholders by position, so the name given here does not matter. The
        ' value is the first three characters of 登録.cbo実施年月, a dot, then the month text; for
        ' example, "ABC" and "4" give "ABC.4", which must match 実施年月 exactly.
        Adapt.SelectCommand.Parameters.AddWithValue("?", Left(登録.cbo実施年月.Text, 3) & "." & (月別給与一覧表.cbo実施月.Text))

        'データセットの作成とデータセットへのデータ抽出
        Dim dt As New System.Data.DataTable()
        ' Fill opens the closed connection itself and closes it again afterwards, so no explicit
        ' Open or Close is needed here or for the later adapters.
        Adapt.Fill(dt)

        ' The names are paired with 給与 rows by position only. Row i of this table, ordered by
        ' 整理番号, supplies the name for row i of dt, ordered by WoID, so the two orderings must line
        ' up.
        Dim Adapt2 As New System.Data.OleDb.OleDbDataAdapter( _
            "SELECT * FROM サービス実施者 ORDER BY 整理番号;", myConnection)

        '3)データセットの作成とデータセットへのデータ抽出
        Dim DataTable2 As New System.Data.DataTable()
        Adapt2.Fill(DataTable2)

        ' A single counter is shared by the three loops below, and each loop resets it to 20.
        Dim i As Integer

        ' Each array holds the ten on-form boxes of one column. Index 0 to 9 shows dt row 20 to
        ' 29, which is why every access below uses i - 20.
        Dim txt氏名 As TextBox()
        Dim txt出勤日数 As TextBox()
        Dim txt就業日数 As TextBox()
        Dim txt有給休暇日数 As TextBox()
        Dim txt欠勤日数 As TextBox()
        Dim txt遅刻日数 As TextBox()
        Dim txt出勤時間 As TextBox()
        Dim txt残業時間 As TextBox()
        Dim txt深夜残業時間 As TextBox()
        Dim txt休日出勤時間 As TextBox()
        Dim txt基本給 As TextBox()
        Dim txt賞与 As TextBox()
        Dim txt家族手当 As TextBox()
        Dim txt業務手当 As TextBox()
        Dim txt皆勤手当 As TextBox()
        Dim txt役職手当 As TextBox()
        Dim txt課税分交通費 As TextBox()
        Dim txt時間外手当 As TextBox()
        Dim txt基本給及び諸手当の合計 As TextBox()
        Dim txt非課税分交通費 As TextBox()
        Dim txtその他の非課税分 As TextBox()
        Dim txt非課税分賃金の合計 As TextBox()
        Dim txt健康保険料 As TextBox()
        Dim txt介護保険料 As TextBox()
        Dim txt厚生年金保険料 As TextBox()
        Dim txt雇用保険料 As TextBox()
        Dim txt社会保険料調整額 As TextBox()
        Dim txt特別日数 As TextBox()
        Dim txt遅刻 As TextBox()
        Dim txt社会保険料控除額の合計 As TextBox()
        Dim txt源泉所得税 As TextBox()
        Dim txt住民税 As TextBox()
        Dim txt積立金 As TextBox()
        Dim txt税還付 As TextBox()
        Dim txt年末調整不足額 As TextBox()
        Dim txt課税対象額 As TextBox()
        Dim txt総支給額 As TextBox()
        Dim txt税金等控除額の合計 As TextBox()
        Dim txt総控除額 As TextBox()
        Dim txt差引支給額 As TextBox()

        ' Every unqualified member starting with a dot refers to the 月別給与一覧表 form, which holds all
        ' the boxes and RadioButton3.
        With 月別給与一覧表
            ' The controls are listed with suffixes 1 to 10, so the box ending in 1 is array index
            ' 0, which holds dt row 20.
            txt氏名 = New TextBox() {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            txt就業日数 = New TextBox() {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            txt出勤日数 = New TextBox() {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            txt有給休暇日数 = New TextBox() {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            txt特別日数 = New TextBox() {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            txt欠勤日数 = New TextBox() {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            txt遅刻 = New TextBox() {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            txt出勤時間 = New TextBox() {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            txt残業時間 = New TextBox() {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            txt深夜残業時間 = New TextBox() {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            txt休日出勤時間 = New TextBox() {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            txt基本給 = New TextBox() {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            txt時間外手当 = New TextBox() {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            txt賞与 = New TextBox() {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            txt家族手当 = New TextBox() {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            txt業務手当 = New TextBox() {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            txt皆勤手当 = New TextBox() {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            txt役職手当 = New TextBox() {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            txt課税分交通費 = New TextBox() {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            txt基本給及び諸手当の合計 = New TextBox() {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            txt非課税分交通費 = New TextBox() {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            txtその他の非課税分 = New TextBox() {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            txt非課税分賃金の合計 = New TextBox() {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            txt健康保険料 = New TextBox() {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            txt介護保険料 = New TextBox() {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            txt厚生年金保険料 = New TextBox() {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            txt雇用保険料 = New TextBox() {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            txt社会保険料調整額 = New TextBox() {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            txt社会保険料控除額の合計 = New TextBox() {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            txt源泉所得税 = New TextBox() {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            txt住民税 = New TextBox() {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            txt積立金 = New TextBox() {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            txt税還付 = New TextBox() {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            txt年末調整不足額 = New TextBox() {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            txt課税対象額 = New TextBox() {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            txt総支給額 = New TextBox() {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            txt税金等控除額の合計 = New TextBox() {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            txt総控除額 = New TextBox() {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            txt差引支給額 = New TextBox() {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}

            ' Unless RadioButton3 is checked, this method only loads the tables and changes
            ' nothing on the form.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", myConnection)
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            If .RadioButton3.Checked = True Then


                ' Math.Min stops the page early when the month has fewer rows. With 25 rows the
                ' loop runs 20 to 24. With 15 rows, Min(29, 14) is 14, so the loop body never runs
                ' and the page is left unchanged by this pass.
                For i = 20 To Math.Min(29, dt.Rows.Count - 1)
                    ' DataTable2 must have at least as many rows as dt reaches here; otherwise the
                    ' index throws.
                    txt氏名(i - 20).Text = DataTable2(i)("氏名").ToString
                    txt就業日数(i - 20).Text = dt(i)("就業日数").ToString
                    txt出勤日数(i - 20).Text = dt(i)("出勤日数").ToString
                    txt有給休暇日数(i - 20).Text = dt(i)("有給休暇日数").ToString
                    txt特別日数(i - 20).Text = dt(i)("特別日数").ToString
                    txt欠勤日数(i - 20).Text = dt(i)("欠勤日数").ToString
                    txt遅刻(i - 20).Text = dt(i)("遅刻日数").ToString
                    txt出勤時間(i - 20).Text = Val(dt(i)("出勤時間").ToString)
                    txt残業時間(i - 20).Text = dt(i)("残業時間").ToString
                    txt深夜残業時間(i - 20).Text = dt(i)("深夜残業時間").ToString
                    txt休日出勤時間(i - 20).Text = dt(i)("休日出勤時間").ToString
                    ' The three If blocks are checked in order, and a later non-zero rate
                    ' overwrites an earlier result, so 日給 wins over 時給, which wins over 基本給. For
                    ' example, 時給 1,000 with 出勤時間 160 gives 160,000 unless 日給 is also non-zero. If
                    ' all three are zero, the box keeps whatever text it held before.
                    If Val(dt(i)("基本給").ToString) <> 0 Then
                        txt基本給(i - 20).Text = Int(dt(i)("基本給").ToString)
                    End If
                    If Val(dt(i)("時給").ToString) <> 0 Then
                        txt基本給(i - 20).Text = Val(dt(i)("出勤時間").ToString) * Int(dt(i)("時給").ToString)
                    End If
                    If Val(dt(i)("日給").ToString) <> 0 Then
                        txt基本給(i - 20).Text = Val(dt(i)("出勤日数").ToString) * Int(dt(i)("日給").ToString)
                    End If
                    ' Overtime is the sum of three unit × hours products, truncated by Int to
                    ' whole yen. For example, a 残業単価 of 1,333 × 1.5 hours with no night or holiday
                    ' hours gives 1,999.5, shown as 1,999.
                    txt時間外手当(i - 20).Text = Int(Val(dt(i)("残業単価").ToString) * Val(txt残業時間(i - 20).Text) + Val(dt(i)("深夜残業単価").ToString) * Val(txt深夜残業時間(i - 20).Text) + Val(dt(i)("休日残業単価").ToString) * Val(txt休日出勤時間(i - 20).Text))
                    txt賞与(i - 20).Text = dt(i)("賞与").ToString
                    txt家族手当(i - 20).Text = dt(i)("家族手当").ToString
                    txt業務手当(i - 20).Text = dt(i)("業務手当").ToString
                    txt皆勤手当(i - 20).Text = dt(i)("皆勤手当").ToString
                    txt役職手当(i - 20).Text = dt(i)("役職手当").ToString
                    txt課税分交通費(i - 20).Text = dt(i)("課税分交通費").ToString
                    txt基本給及び諸手当の合計(i - 20).Text = Val(txt基本給(i - 20).Text) + Int(txt時間外手当(i - 20).Text) + Val(txt賞与(i - 20).Text) + Val(txt家族手当(i - 20).Text) + Val(txt業務手当(i - 20).Text) + Val(txt皆勤手当(i - 20).Text) + Val(txt役職手当(i - 20).Text) + Val(txt課税分交通費(i - 20).Text)

                    ' The non-taxable commuting allowance is truncated down to a multiple of 10,
                    ' so 12,345 becomes 12,340.
                    txt非課税分交通費(i - 20).Text = Int(Val(dt(i)("非課税分交通費").ToString) / 10) * 10
                    ' Empty cells are replaced by 0 here, and likewise for 積立金, 税還付 and 年末調整不足額
                    ' below. This keeps the Decimal conversions in the formatting pass from
                    ' failing on those columns.
                    If dt(i)("その他の非課税分").ToString <> "" Then
                        txtその他の非課税分(i - 20).Text = dt(i)("その他の非課税分").ToString
                    Else
                        txtその他の非課税分(i - 20).Text = 0
                    End If

                    ' Int truncates toward negative infinity, so a fractional adjustment of -10.5
                    ' becomes -11, not -10.
                    If dt(i)("社会保険料調整額").ToString <> "" Then
                        txt社会保険料調整額(i - 20).Text = Int(dt(i)("社会保険料調整額").ToString)
                    Else
                        txt社会保険料調整額(i - 20).Text = 0
                    End If
                    txt社会保険料控除額の合計(i - 20).Text = Val(txt健康保険料(i - 20).Text) + Val(txt介護保険料(i - 20).Text) + Val(txt厚生年金保険料(i - 20).Text) + Val(txt雇用保険料(i - 20).Text) + Val(txt社会保険料調整額(i - 20).Text)
                    ' Unlike the neighbouring columns, an empty 住民税第２回目以降 is copied as an empty
                    ' string with no 0 substitute.
                    txt住民税(i - 20).Text = dt(i)("住民税第２回目以降").ToString
                    If dt(i)("積立金").ToString <> "" Then
                        txt積立金(i - 20).Text = dt(i)("積立金").ToString
                    Else
                        txt積立金(i - 20).Text = 0
                    End If
                    If dt(i)("税還付").ToString <> "" Then
                        txt税還付(i - 20).Text = dt(i)("税還付").ToString
                    Else
                        txt税還付(i - 20).Text = 0
                    End If
                    If dt(i)("年末調整不足額").ToString <> "" Then
                        txt年末調整不足額(i - 20).Text = dt(i)("年末調整不足額").ToString
                    Else
                        txt年末調整不足額(i - 20).Text = 0
                    End If

                Next

                'データアダプタの生成
                'SELECT文の設定
                Dim Adapt3 As New System.Data.OleDb.OleDbDataAdapter( _
                    "SELECT * FROM サービス実施者 WHERE 整理番号=" & Val(登録.txt実施者整理番号.Text), myConnection)

                'データセットの作成とデータセットへのデータ抽出
                Dim dt3 As New System.Data.DataTable()
                Adapt3.Fill(dt3)

                ' Every 基本データ row is read, and each row of the loop below takes the one of its own
                ' WoID, which must exist.
                Dim AdaptMain As New System.Data.OleDb.OleDbDataAdapter( _
    "SELECT 基本データ.* FROM 基本データ", myConnection)

                'データセットの作成とデータセットへのデータ抽出
                Dim DtMain As New System.Data.DataTable()
                ' Lookups are done in memory with DataTable.Select, so 基本データ and the two premium
                ' tables are each loaded once, not once per row.
                AdaptMain.Fill(DtMain)

                'データアダプタの生成
                'SELECT文の設定
                Dim Adapt4 As New System.Data.OleDb.OleDbDataAdapter( _
                    "SELECT * FROM 健康保険料額表", myConnection)

                'データセットの作成とデータセットへのデータ抽出
                Dim Dt4 As New System.Data.DataTable()
                Adapt4.Fill(Dt4)

                'データアダプタの生成
                'SELECT文の設定
                Dim Adapt5 As New System.Data.OleDb.OleDbDataAdapter( _
                    "SELECT * FROM 厚生年金保険料額表", myConnection)

                'データセットの作成とデータセットへのデータ抽出
                Dim Dt5 As New System.Data.DataTable()
                Adapt5.Fill(Dt5)
                ' This pass depends on the first loop having filled the attendance and allowance
                ' boxes for the same indices, because it reads them back as text.
                For i = 20 To Math.Min(29, dt.Rows.Count - 1)
                    ' Val turns the WoID into a plain number, so the filter expression compares
                    ' numerically.
                    Dim 基本 As DataRow = DtMain.Select("WoID=" & Val(dt(i)("WoID").ToString))(0)


                    ' The lookup is skipped when the standard monthly amount is zero or empty, and
                    ' the premium is then 0. A positive amount must appear in 標準報酬月額 of 健康保険料額表;
                    ' otherwise (0) on the empty Select result throws.
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                        txt健康保険料(i - 20).Text = Dt4.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        txt健康保険料(i - 20).Text = 0
                    End If
                    ' The care premium is the standard monthly amount × 10 / 1000, so 300,000
                    ' gives 3,000. An empty amount gives 0 through Val. A row whose
                    ' 介護保険40歳以上65歳未満に該当 is not set pays none, as on page 1.
                    txt介護保険料(i - 20).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10 / 1000)
                    ' This mirrors the health lookup against 厚生年金保険料額表 and takes its 被保険者負担額. A
                    ' positive amount missing from that table throws the same way.
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                        txt厚生年金保険料(i - 20).Text = Dt5.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                    Else
                        txt厚生年金保険料(i - 20).Text = 0
                    End If
                    ' Int on a text box needs numeric text and throws on an empty string, whereas
                    ' Val would give 0. So 基本給, 時間外手当, 賞与, 業務手当, 皆勤手当 and 課税分交通費 must not be empty
                    ' at this point.
                    txt基本給及び諸手当の合計(i - 20).Text = Int(txt基本給(i - 20).Text) + Int(txt時間外手当(i - 20).Text) + Int(txt賞与(i - 20).Text) + Val(txt家族手当(i - 20).Text) + Int(txt業務手当(i - 20).Text) + Int(txt皆勤手当(i - 20).Text) + Val(txt役職手当(i - 20).Text) + Int(txt課税分交通費(i - 20).Text)
                    ' 総支給額 on the next line is this non-taxable total plus the taxable total just
                    ' above.
                    txt非課税分賃金の合計(i - 20).Text = Int(txt非課税分交通費(i - 20).Text) + Int(txtその他の非課税分(i - 20).Text)
                    txt総支給額(i - 20).Text = Int(txt基本給及び諸手当の合計(i - 20).Text) + Val(txt非課税分賃金の合計(i - 20).Text)
                    ' Only the first row of 雇用保険料率 is used. The result is not rounded here, so
                    ' with a 労働者負担 of 3, a total of 300,001 gives 900.003. The decimals carry into
                    ' the sums below and are only rounded away when the cells are formatted.
                    txt雇用保険料(i - 20).Text = Int(txt基本給及び諸手当の合計(i - 20).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    txt社会保険料控除額の合計(i - 20).Text = Val(txt健康保険料(i - 20).Text) + Val(txt介護保険料(i - 20).Text) + Val(txt厚生年金保険料(i - 20).Text) + Val(txt雇用保険料(i - 20).Text) + Val(txt社会保険料調整額(i - 20).Text)
                    ' The taxable amount is the taxable pay total minus all social-insurance
                    ' deductions, including the adjustment.
                    txt課税対象額(i - 20).Text = Int(txt基本給及び諸手当の合計(i - 20).Text) - Val(txt社会保険料控除額の合計(i - 20).Text)
                    ' The nested IIf picks one linear formula per bracket and rounds the result to
                    ' the nearest 10 yen with Int(x / 10 + 0.5) * 10. For example, 150,000 is in
                    ' the first bracket: 7,657.5 / 10 + 0.5 = 766.25, so the tax is 7,660. For
                    ' 200,000: 200,000 × 0.1021 - 8,296 = 12,124, then 1,212.4 + 0.5 truncates to
                    ' 1,212, so the tax is 12,120. IIf evaluates every branch, but Val keeps each
                    ' one from throwing.
                    txt源泉所得税(i - 20).Text = IIf(Val(txt課税対象額(i - 20).Text) <= 162500, Int(Val(txt課税対象額(i - 20).Text) * 0.05105 / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 20).Text) >= 162501 And Val(txt課税対象額(i - 20).Text) <= 275000, Int((Val(txt課税対象額(i - 20).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 20).Text) >= 275001 And Val(txt課税対象額(i - 20).Text) <= 579166, Int((Val(txt課税対象額(i - 20).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 20).Text) >= 579167 And Val(txt課税対象額(i - 20).Text) <= 750000, Int((Val(txt課税対象額(i - 20).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 20).Text) >= 750001 And Val(txt課税対象額(i - 20).Text) <= 1500000, Int((Val(txt課税対象額(i - 20).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, IIf(Val(txt課税対象額(i - 20).Text) >= 1500001, Int((Val(txt課税対象額(i - 20).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))
                    ' The tax group is withholding tax plus resident tax plus savings; 税還付 and
                    ' 年末調整不足額 are kept out of it and applied only to the net pay.
                    txt税金等控除額の合計(i - 20).Text = Val(txt源泉所得税(i - 20).Text) + Val(txt住民税(i - 20).Text) + Val(txt積立金(i - 20).Text)
                    txt総控除額(i - 20).Text = Val(txt社会保険料控除額の合計(i - 20).Text) + Val(txt税金等控除額の合計(i - 20).Text)
                    ' Net pay is gross minus total deductions, plus the refund, minus the year-end
                    ' shortfall. For example, 320,000 - 50,000 + 2,000 - 0 gives 272,000. Int
                    ' truncates any fractional total deductions left by the employment premium.
                    txt差引支給額(i - 20).Text = Int(txt総支給額(i - 20).Text) - Int(txt総控除額(i - 20).Text) + Val(txt税還付(i - 20).Text) - Val(txt年末調整不足額(i - 20).Text)
                Next

                合計()


                ' This pass runs after 合計, so every box it reads must still hold plain numeric
                ' text. The implicit String-to-Decimal conversions throw on an empty string or on
                ' text that is not numeric.
                For i = 20 To Math.Min(29, dt.Rows.Count - 1)
                    ' Converting first and formatting afterwards keeps every cell of a row in its
                    ' raw form until all values of that row have been read.
                    Dim dec就業日数 As Decimal = txt就業日数(i - 20).Text
                    Dim dec出勤日数 As Decimal = txt出勤日数(i - 20).Text
                    Dim dec有給休暇日数 As Decimal = txt有給休暇日数(i - 20).Text
                    Dim dec特別日数 As Decimal = txt特別日数(i - 20).Text
                    Dim dec欠勤日数 As Decimal = txt欠勤日数(i - 20).Text
                    Dim dec遅刻 As Decimal = txt遅刻(i - 20).Text
                    Dim dec出勤時間 As Decimal = txt出勤時間(i - 20).Text
                    Dim dec残業時間 As Decimal = txt残業時間(i - 20).Text
                    Dim dec深夜残業時間 As Decimal = txt深夜残業時間(i - 20).Text
                    Dim dec休日出勤時間 As Decimal = txt休日出勤時間(i - 20).Text
                    Dim dec基本給 As Decimal = txt基本給(i - 20).Text
                    Dim dec時間外手当 As Decimal = txt時間外手当(i - 20).Text
                    Dim dec家族手当 As Decimal = txt家族手当(i - 20).Text
                    Dim dec業務手当 As Decimal = txt業務手当(i - 20).Text
                    Dim dec皆勤手当 As Decimal = txt皆勤手当(i - 20).Text
                    Dim dec役職手当 As Decimal = txt役職手当(i - 20).Text
                    Dim dec課税分交通費 As Decimal = txt課税分交通費(i - 20).Text
                    Dim dec非課税分交通費 As Decimal = txt非課税分交通費(i - 20).Text
                    Dim decその他の非課税分 As Decimal = txtその他の非課税分(i - 20).Text
                    Dim dec健康保険料 As Decimal = txt健康保険料(i - 20).Text
                    Dim dec介護保険料 As Decimal = txt介護保険料(i - 20).Text
                    Dim dec厚生年金保険料 As Decimal = txt厚生年金保険料(i - 20).Text
                    Dim dec雇用保険料 As Decimal = txt雇用保険料(i - 20).Text
                    Dim dec社会保険料調整額 As Decimal = txt社会保険料調整額(i - 20).Text
                    Dim dec源泉所得税 As Decimal = txt源泉所得税(i - 20).Text
                    Dim dec住民税 As Decimal = txt住民税(i - 20).Text
                    Dim dec積立金 As Decimal = txt積立金(i - 20).Text
                    Dim dec税還付 As Decimal = txt税還付(i - 20).Text
                    Dim dec年末調整不足額 As Decimal = txt年末調整不足額(i - 20).Text
                    Dim dec課税対象額 As Decimal = txt課税対象額(i - 20).Text
                    Dim dec総支給額 As Decimal = txt総支給額(i - 20).Text
                    Dim dec税金等控除額の合計 As Decimal = txt税金等控除額の合計(i - 20).Text
                    Dim dec総控除額 As Decimal = txt総控除額(i - 20).Text
                    Dim dec社会保険料控除額の合計 As Decimal = txt社会保険料控除額の合計(i - 20).Text
                    Dim dec差引支給額 As Decimal = txt差引支給額(i - 20).Text
                    Dim dec基本給及び諸手当の合計 As Decimal = txt基本給及び諸手当の合計(i - 20).Text
                    Dim dec非課税分賃金の合計 As Decimal = txt非課税分賃金の合計(i - 20).Text


                    ' "#,##0" adds thousands separators and rounds away any fraction, so 1234567.8
                    ' is shown as 1,234,568 and 900.003 as 900.
                    txt就業日数(i - 20).Text = dec就業日数.ToString("#,##0")
                    txt出勤日数(i - 20).Text = dec出勤日数.ToString("#,##0")
                    txt有給休暇日数(i - 20).Text = dec有給休暇日数.ToString("#,##0")
                    txt特別日数(i - 20).Text = dec特別日数.ToString("#,##0")
                    txt欠勤日数(i - 20).Text = dec欠勤日数.ToString("#,##0")
                    txt遅刻(i - 20).Text = dec遅刻.ToString("#,##0")
                    txt出勤時間(i - 20).Text = dec出勤時間.ToString("#,##0")
                    txt残業時間(i - 20).Text = dec残業時間.ToString("#,##0")
                    txt深夜残業時間(i - 20).Text = dec深夜残業時間.ToString("#,##0")
                    txt休日出勤時間(i - 20).Text = dec休日出勤時間.ToString("#,##0")
                    txt基本給(i - 20).Text = dec基本給.ToString("#,##0")
                    txt時間外手当(i - 20).Text = dec時間外手当.ToString("#,##0")
                    txt家族手当(i - 20).Text = dec家族手当.ToString("#,##0")
                    txt業務手当(i - 20).Text = dec業務手当.ToString("#,##0")
                    txt皆勤手当(i - 20).Text = dec皆勤手当.ToString("#,##0")
                    txt役職手当(i - 20).Text = dec役職手当.ToString("#,##0")
                    txt課税分交通費(i - 20).Text = dec課税分交通費.ToString("#,##0")
                    txt非課税分交通費(i - 20).Text = dec非課税分交通費.ToString("#,##0")
                    txtその他の非課税分(i - 20).Text = decその他の非課税分.ToString("#,##0")
                    txt健康保険料(i - 20).Text = dec健康保険料.ToString("#,##0")
                    txt介護保険料(i - 20).Text = dec介護保険料.ToString("#,##0")
                    txt厚生年金保険料(i - 20).Text = dec厚生年金保険料.ToString("#,##0")
                    txt雇用保険料(i - 20).Text = dec雇用保険料.ToString("#,##0")
                    txt社会保険料調整額(i - 20).Text = dec社会保険料調整額.ToString("#,##0")
                    txt源泉所得税(i - 20).Text = dec源泉所得税.ToString("#,##0")
                    txt住民税(i - 20).Text = dec住民税.ToString("#,##0")
                    txt積立金(i - 20).Text = dec積立金.ToString("#,##0")
                    txt税還付(i - 20).Text = dec税還付.ToString("#,##0")
                    txt年末調整不足額(i - 20).Text = dec年末調整不足額.ToString("#,##0")
                    txt課税対象額(i - 20).Text = dec課税対象額.ToString("#,##0")
                    txt総支給額(i - 20).Text = dec総支給額.ToString("#,##0")
                    txt税金等控除額の合計(i - 20).Text = dec税金等控除額の合計.ToString("#,##0")
                    txt総控除額(i - 20).Text = dec総控除額.ToString("#,##0")
                    txt社会保険料控除額の合計(i - 20).Text = dec社会保険料控除額の合計.ToString("#,##0")
                    txt差引支給額(i - 20).Text = dec差引支給額.ToString("#,##0")
                    txt基本給及び諸手当の合計(i - 20).Text = dec基本給及び諸手当の合計.ToString("#,##0")
                    txt非課税分賃金の合計(i - 20).Text = dec非課税分賃金の合計.ToString("#,##0")
                Next

                ' The column total boxes are read only after 合計 has run, and each must hold text
                ' that converts to Decimal at this point.
                Dim dec基本給合計 As Decimal = .txt基本給合計.Text
                Dim dec時間外手当合計 As Decimal = .txt時間外手当合計.Text
                Dim dec家族手当合計 As Decimal = .txt家族手当合計.Text
                Dim dec業務手当合計 As Decimal = .txt業務手当合計.Text
                Dim dec皆勤手当合計 As Decimal = .txt皆勤手当合計.Text
                Dim dec役職手当合計 As Decimal = .txt役職手当合計.Text
                Dim dec課税分交通費合計 As Decimal = .txt課税分交通費合計.Text
                Dim dec非課税分交通費合計 As Decimal = .txt非課税分交通費合計.Text
                Dim decその他の非課税分合計 As Decimal = .txtその他の非課税分合計.Text
                Dim dec健康保険料合計 As Decimal = .txt健康保険料合計.Text
                Dim dec介護保険料合計 As Decimal = .txt介護保険料合計.Text
                Dim dec厚生年金保険料合計 As Decimal = .txt厚生年金保険料合計.Text
                Dim dec雇用保険料合計 As Decimal = .txt雇用保険料合計.Text
                Dim dec社会保険料調整額合計 As Decimal = .txt社会保険料調整額合計.Text
                Dim dec源泉所得税合計 As Decimal = .txt源泉所得税合計.Text
                Dim dec住民税合計 As Decimal = .txt住民税合計.Text
                Dim dec積立金合計 As Decimal = .txt積立金合計.Text
                Dim dec税還付合計 As Decimal = .txt税還付合計.Text
                Dim dec年末調整不足額合計 As Decimal = .txt年末調整不足額合計.Text
                Dim dec課税対象額合計 As Decimal = .txt課税対象額合計.Text
                Dim dec総支給額合計 As Decimal = .txt総支給額合計.Text
                Dim dec税金等控除額の合計の合計 As Decimal = .txt税金等控除額の合計の合計.Text
                Dim dec税金等控除額の合計の合計2 As Decimal = .txt総控除額合計.Text
                Dim dec社会保険料控除額の合計の合計 As Decimal = .txt社会保険料控除額の合計の合計.Text
                Dim dec差引支給額合計 As Decimal = .txt差引支給額合計.Text
                Dim dec基本給及び諸手当の合計の合計 As Decimal = .txt基本給及び諸手当の合計の合計.Text
                Dim dec非課税分賃金の合計の合計 As Decimal = .txt非課税分賃金の合計の合計.Text

                ' Each total is written back into the box it was read from, so running this block
                ' again on already formatted text depends on the conversion accepting the
                ' separators.
                .txt基本給合計.Text = dec基本給合計.ToString("#,##0")
                .txt時間外手当合計.Text = dec時間外手当合計.ToString("#,##0")
                .txt家族手当合計.Text = dec家族手当合計.ToString("#,##0")
                .txt業務手当合計.Text = dec業務手当合計.ToString("#,##0")
                .txt皆勤手当合計.Text = dec皆勤手当合計.ToString("#,##0")
                .txt役職手当合計.Text = dec役職手当合計.ToString("#,##0")
                .txt課税分交通費合計.Text = dec課税分交通費合計.ToString("#,##0")
                .txt非課税分交通費合計.Text = dec非課税分交通費合計.ToString("#,##0")
                .txtその他の非課税分合計.Text = decその他の非課税分合計.ToString("#,##0")
                .txt健康保険料合計.Text = dec健康保険料合計.ToString("#,##0")
                .txt介護保険料合計.Text = dec介護保険料合計.ToString("#,##0")
                .txt厚生年金保険料合計.Text = dec厚生年金保険料合計.ToString("#,##0")
                .txt雇用保険料合計.Text = dec雇用保険料合計.ToString("#,##0")
                .txt社会保険料調整額合計.Text = dec社会保険料調整額合計.ToString("#,##0")
                .txt源泉所得税合計.Text = dec源泉所得税合計.ToString("#,##0")
                .txt住民税合計.Text = dec住民税合計.ToString("#,##0")
                .txt積立金合計.Text = dec積立金合計.ToString("#,##0")
                .txt税還付合計.Text = dec税還付合計.ToString("#,##0")
                .txt年末調整不足額合計.Text = dec年末調整不足額合計.ToString("#,##0")
                .txt課税対象額合計.Text = dec課税対象額合計.ToString("#,##0")
                .txt総支給額合計.Text = dec総支給額合計.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = dec税金等控除額の合計の合計.ToString("#,##0")
                .txt総控除額合計.Text = dec税金等控除額の合計の合計2.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = dec社会保険料控除額の合計の合計.ToString("#,##0")
                .txt差引支給額合計.Text = dec差引支給額合計.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = dec基本給及び諸手当の合計の合計.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = dec非課税分賃金の合計の合計.ToString("#,##0")
            End If
        End With

    End Sub
End Module
