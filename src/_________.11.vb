Partial Module 月別給与一覧表表示
    Public Sub 表示8()
        ' Each Fill below opens this connection if it is closed and closes it again afterwards, so
        ' no explicit Open or Close is needed. The database path is fixed.
        Dim myconnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da_給与 As New OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与" _
            & " WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", myconnection)
        ' OleDb parameters are matched by position, so the "?" name is ignored. The key is the
        ' first three characters of 登録.cbo実施年月, a dot, then the month box text. It must equal the
        ' stored 実施年月 text exactly, character for character.
        da_給与.SelectCommand.Parameters.AddWithValue("?", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        Dim dt_給与 As New DataTable
        da_給与.Fill(dt_給与)

        ' Names are taken by position from this list sorted by 整理番号, not matched by WoID. Line n
        ' therefore shows the n-th 実施者, so both tables must line up row for row. This list also
        ' needs at least as many rows as the 給与 rows shown.
        Dim da_サービス実施者 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", myconnection)
        Dim dt_サービス実施者 As New DataTable
        da_サービス実施者.Fill(dt_サービス実施者)

        With 月別給与一覧表
            Dim i的 As Integer
            Dim ary_名前 As TextBox() = {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            Dim ary_就業日数() As TextBox = {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            Dim ary_出勤日数() As TextBox = {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            Dim ary_有給休暇日数() As TextBox = {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            Dim ary_特別日数() As TextBox = {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            Dim ary_欠勤日数 As TextBox() = {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            Dim ary_遅刻日数 As TextBox() = {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            Dim ary_出勤時間 As TextBox() = {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            Dim ary_残業時間 As TextBox() = {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            Dim ary_深夜残業時間 As TextBox() = {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            Dim ary_休日出勤時間 As TextBox() = {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            Dim ary_基本給 As TextBox() = {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            Dim ary_時間外手当 As TextBox() = {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            Dim ary_賞与 As TextBox() = {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            Dim ary_家族手当 As TextBox() = {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            Dim ary_業務手当 As TextBox() = {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            Dim ary_皆勤手当 As TextBox() = {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            Dim ary_役職手当 As TextBox() = {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            Dim ary_課税分交通費 As TextBox() = {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            Dim ary_基本給及び諸手当の合計 As TextBox() = {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            Dim ary_非課税分交通費 As TextBox() = {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            Dim ary_その他の非課税分 As TextBox() = {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            Dim ary_非課税分賃金の合計 As TextBox() = {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            Dim ary_健康保険料 As TextBox() = {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            Dim ary_介護保険料 As TextBox() = {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            Dim ary_厚生年金保険料 As TextBox() = {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            Dim ary_雇用保険料 As TextBox() = {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            Dim ary_社会保険料調整額 As TextBox() = {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            Dim ary_社会保険料控除額の合計 As TextBox() = {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            Dim ary_源泉所得税 As TextBox() = {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            Dim ary_住民税 As TextBox() = {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            Dim ary_積立金 As TextBox() = {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            Dim ary_税還付 As TextBox() = {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            Dim ary_年末調整不足額 As TextBox() = {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            Dim ary_課税対象額 As TextBox() = {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            Dim ary_総支給額 As TextBox() = {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            Dim ary_税金等控除額の合計 As TextBox() = {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            Dim ary_総控除額 As TextBox() = {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            Dim ary_差引支給額 As TextBox() = {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}

            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", myconnection)
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            ' When RadioButton8 is unchecked, the method ends after the queries and changes no
            ' box.
            If .RadioButton8.Checked = True Then
                For i的 = 70 To Math.Min(79, dt_給与.Rows.Count - 1)
                    ary_名前(i的 - 70).Text = dt_サービス実施者(i的)("氏名").ToString
                    ' Day and hour fields are copied as raw text. The CDec formatting pass then
                    ' needs each of these columns to hold a number for every shown row.
                    ary_就業日数(i的 - 70).Text = dt_給与(i的)("就業日数").ToString
                    ary_出勤日数(i的 - 70).Text = dt_給与(i的)("出勤日数").ToString
                    ary_有給休暇日数(i的 - 70).Text = dt_給与(i的)("有給休暇日数").ToString
                    ary_特別日数(i的 - 70).Text = dt_給与(i的)("特別日数").ToString
                    ary_欠勤日数(i的 - 70).Text = dt_給与(i的)("欠勤日数").ToString
                    ary_遅刻日数(i的 - 70).Text = dt_給与(i的)("遅刻日数").ToString
                    ' Unlike the other hour fields, 出勤時間 goes through Val, so a null or empty
                    ' value shows as 0.
                    ary_出勤時間(i的 - 70).Text = Val(dt_給与(i的)("出勤時間").ToString)
                    ary_残業時間(i的 - 70).Text = dt_給与(i的)("残業時間").ToString
                    ary_深夜残業時間(i的 - 70).Text = dt_給与(i的)("深夜残業時間").ToString
                    ary_休日出勤時間(i的 - 70).Text = dt_給与(i的)("休日出勤時間").ToString
                    ' The three pay bases are tested in turn, and a later nonzero one overwrites
                    ' an earlier one, so 日給 wins over 時給, which wins over 基本給. If all three are
                    ' zero, the box keeps whatever text it already held.
                    If Val(dt_給与(i的)("基本給").ToString) <> 0 Then ary_基本給(i的 - 70).Text = Int(dt_給与(i的)("基本給").ToString)
                    ' Hourly pay is 出勤時間 times the truncated 時給: 160 hours at 1000 gives 160000.
                    If Val(dt_給与(i的)("時給").ToString) <> 0 Then ary_基本給(i的 - 70).Text = Val(dt_給与(i的)("出勤時間").ToString) * Int(dt_給与(i的)("時給").ToString)
                    If Val(dt_給与(i的)("日給").ToString) <> 0 Then ary_基本給(i的 - 70).Text = Val(dt_給与(i的)("出勤日数").ToString) * Int(dt_給与(i的)("日給").ToString)
                    ' Overtime pay sums each rate times its hours, then truncates: 1250 × 10 +
                    ' 1500 × 2 + 1350 × 0 gives 15500.
                    ary_時間外手当(i的 - 70).Text = Int(Val(dt_給与(i的)("残業単価").ToString) * Val(ary_残業時間(i的 - 70).Text) + Val(dt_給与(i的)("深夜残業単価").ToString) * Val(ary_深夜残業時間(i的 - 70).Text) + Val(dt_給与(i的)("休日残業単価").ToString) * Val(ary_休日出勤時間(i的 - 70).Text))
                    ary_賞与(i的 - 70).Text = dt_給与(i的)("賞与").ToString
                    ary_家族手当(i的 - 70).Text = dt_給与(i的)("家族手当").ToString
                    ary_業務手当(i的 - 70).Text = dt_給与(i的)("業務手当").ToString
                    ary_皆勤手当(i的 - 70).Text = dt_給与(i的)("皆勤手当").ToString
                    ary_役職手当(i的 - 70).Text = dt_給与(i的)("役職手当").ToString
                    ary_課税分交通費(i的 - 70).Text = dt_給与(i的)("課税分交通費").ToString
                    ' None of the boxes this total reads changes before the second loop, where the
                    ' same total is computed again with Int in place of Val on 基本給.
                    ary_基本給及び諸手当の合計(i的 - 70).Text = Val(ary_基本給(i的 - 70).Text) + Int(ary_時間外手当(i的 - 70).Text) + Val(ary_賞与(i的 - 70).Text) + Val(ary_家族手当(i的 - 70).Text) + Val(ary_業務手当(i的 - 70).Text) + Val(ary_皆勤手当(i的 - 70).Text) + Val(ary_役職手当(i的 - 70).Text) + Val(ary_課税分交通費(i的 - 70).Text)
                    ' The non-taxable travel allowance is cut down to a multiple of ten: 12345
                    ' becomes 12340.
                    ary_非課税分交通費(i的 - 70).Text = Int(Val(dt_給与(i的)("非課税分交通費").ToString) / 10) * 10
                    ' For this column and the optional ones after it, an empty 給与 value is written
                    ' as 0, so the later sums and the CDec pass always find a number.
                    If dt_給与(i的)("その他の非課税分").ToString <> "" Then
                        ary_その他の非課税分(i的 - 70).Text = dt_給与(i的)("その他の非課税分").ToString
                    Else
                        ary_その他の非課税分(i的 - 70).Text = 0
                    End If
                    If dt_給与(i的)("社会保険料調整額").ToString <> "" Then
                        ary_社会保険料調整額(i的 - 70).Text = Int(dt_給与(i的)("社会保険料調整額").ToString)
                    Else
                        ary_社会保険料調整額(i的 - 70).Text = 0
                    End If
                    ' The insurance boxes still hold text from the previous display at this point,
                    ' so this sum is provisional. The second loop fills those boxes and overwrites
                    ' it.
                    ary_社会保険料控除額の合計(i的 - 70).Text = Val(ary_健康保険料(i的 - 70).Text) + Val(ary_介護保険料(i的 - 70).Text) + Val(ary_厚生年金保険料(i的 - 70).Text) + Val(ary_雇用保険料(i的 - 70).Text) + Val(ary_社会保険料調整額(i的 - 70).Text)
                    ' 住民税 is taken only from the 住民税第２回目以降 column.
                    ary_住民税(i的 - 70).Text = dt_給与(i的)("住民税第２回目以降").ToString
                    If dt_給与(i的)("積立金").ToString <> "" Then
                        ary_積立金(i的 - 70).Text = dt_給与(i的)("積立金").ToString
                    Else
                        ary_積立金(i的 - 70).Text = 0
                    End If
                    If dt_給与(i的)("税還付").ToString <> "" Then
                        ary_税還付(i的 - 70).Text = dt_給与(i的)("税還付").ToString
                    Else
                        ary_税還付(i的 - 70).Text = 0
                    End If
                    If dt_給与(i的)("年末調整不足額").ToString <> "" Then
                        ary_年末調整不足額(i的 - 70).Text = dt_給与(i的)("年末調整不足額").ToString
                    Else
                        ary_年末調整不足額(i的 - 70).Text = 0
                    End If
                Next

                ' The サービス実施者 lookup keys on the number in 登録.txt実施者整理番号. The loop below takes the
                ' health, care and pension amounts of each row's own 基本データ row.
                Dim da_サービス実施者_個人 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", myconnection)
                da_サービス実施者_個人.SelectCommand.Parameters.AddWithValue("?", Val(登録.txt実施者整理番号.Text))
                Dim dt_サービス実施者_個人 As New DataTable
                da_サービス実施者_個人.Fill(dt_サービス実施者_個人)

                ' The whole 基本データ table is loaded once, and each line's row is picked in memory by
                ' WoID in the next loop.
                Dim da_基本データ_個人 As New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ", myconnection)
                Dim dt_基本データ_個人 As New DataTable
                da_基本データ_個人.Fill(dt_基本データ_個人)

                ' A 基本データ row must exist for each row's WoID, or (0) throws. Val always yields a
                ' number, so a numeric literal is spliced into the Select text.
                Dim da_健康保険料額表 As New OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", myconnection)
                Dim dt_健康保険料額表 As New DataTable
                da_健康保険料額表.Fill(dt_健康保険料額表)

                Dim da_厚生年金保険料額表 As New OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", myconnection)
                Dim dt_厚生年金保険料額表 As New DataTable
                da_厚生年金保険料額表.Fill(dt_厚生年金保険料額表)

                ' This loop covers the same indices as the first one, so every box it reads was
                ' written there.
                For i的 = 70 To Math.Min(79, dt_給与.Rows.Count - 1)
                    Dim 基本 As DataRow = dt_基本データ_個人.Select("WoID=" & Val(dt_給与(i的)("WoID").ToString))(0)
                    ' A 健康保険標準報酬月額 of 0 or empty gives a premium of 0. Any other value must appear
                    ' exactly in 健康保険料額表, or the (0) index throws.
                    If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                        ary_健康保険料(i的 - 70).Text = dt_健康保険料額表.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                    Else
                        ary_健康保険料(i的 - 70).Text = 0
                    End If
                    ' Care premium is 10/1000 of the health standard monthly amount: 300000 gives
                    ' 3000. A fraction is left in place here and is only rounded when the box is
                    ' formatted. A row whose 介護保険40歳以上65歳未満に該当 is not set pays none, as on page 1.
                    ary_介護保険料(i的 - 70).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10 / 1000)
                    ' Same rule as for health: a nonzero amount needs an exact row in 厚生年金保険料額表,
                    ' and 被保険者負担額 is taken from it.
                    If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                        ary_厚生年金保険料(i的 - 70).Text = dt_厚生年金保険料額表.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                    Else
                        ary_厚生年金保険料(i的 - 70).Text = 0
                    End If
                    ' Base pay and overtime are passed through Int here, so the 基本給 box must hold
                    ' a number by now.
                    ary_基本給及び諸手当の合計(i的 - 70).Text = Int(ary_基本給(i的 - 70).Text) + Int(ary_時間外手当(i的 - 70).Text) + Val(ary_賞与(i的 - 70).Text) + Val(ary_家族手当(i的 - 70).Text) + Val(ary_業務手当(i的 - 70).Text) + Val(ary_皆勤手当(i的 - 70).Text) + Val(ary_役職手当(i的 - 70).Text) + Val(ary_課税分交通費(i的 - 70).Text)
                    ' The non-taxable total is travel plus other: 12340 + 0 gives 12340.
                    ary_非課税分賃金の合計(i的 - 70).Text = Val(ary_非課税分交通費(i的 - 70).Text) + Val(ary_その他の非課税分(i的 - 70).Text)
                    ' Gross pay adds the taxable total and the non-taxable total: 300000 + 12340
                    ' gives 312340.
                    ary_総支給額(i的 - 70).Text = Int(ary_基本給及び諸手当の合計(i的 - 70).Text) + Val(ary_非課税分賃金の合計(i的 - 70).Text)
                    ' The employment premium uses the taxable total only, not gross pay. With
                    ' 労働者負担 3, a total of 300000 gives 900. Any fraction stays until the
                    ' formatting pass rounds it.
                    ary_雇用保険料(i的 - 70).Text = Int(ary_基本給及び諸手当の合計(i的 - 70).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    ' This must follow the employment premium so the new value is included. It
                    ' replaces the provisional sum from the first loop.
                    ary_社会保険料控除額の合計(i的 - 70).Text = Val(ary_健康保険料(i的 - 70).Text) + Val(ary_介護保険料(i的 - 70).Text) + Val(ary_厚生年金保険料(i的 - 70).Text) + Val(ary_雇用保険料(i的 - 70).Text) + Val(ary_社会保険料調整額(i的 - 70).Text)
                    ' The taxable amount is the taxable total minus all social insurance
                    ' deductions: 300000 − 45000 gives 255000.
                    ary_課税対象額(i的 - 70).Text = Int(ary_基本給及び諸手当の合計(i的 - 70).Text) - Val(ary_社会保険料控除額の合計(i的 - 70).Text)
                    ' Each bracket applies a rate and a subtraction, then rounds to the nearest
                    ' ten with Int(x / 10 + 0.5) * 10. For 200000: 200000 × 0.1021 − 8296 gives
                    ' 12124, then 1212.4 + 0.5 truncates to 1212, giving 12120. IIf evaluates
                    ' every branch, so all six formulas run each time. An amount between two
                    ' bounds, such as 275000.5, meets no test and gets an empty string.
                    ary_源泉所得税(i的 - 70).Text = IIf(Val(ary_課税対象額(i的 - 70).Text) <= 162500, Int(Val(ary_課税対象額(i的 - 70).Text) * 0.05105 / 10 + 0.5) * 10, _
                                               IIf(Val(ary_課税対象額(i的 - 70).Text) >= 162501 And Val(ary_課税対象額(i的 - 70).Text) <= 275000, Int((Val(ary_課税対象額(i的 - 70).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, _
                                               IIf(Val(ary_課税対象額(i的 - 70).Text) >= 275001 And Val(ary_課税対象額(i的 - 70).Text) <= 579166, Int((Val(ary_課税対象額(i的 - 70).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, _
                                               IIf(Val(ary_課税対象額(i的 - 70).Text) >= 579167 And Val(ary_課税対象額(i的 - 70).Text) <= 750000, Int((Val(ary_課税対象額(i的 - 70).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, _
                                               IIf(Val(ary_課税対象額(i的 - 70).Text) >= 750001 And Val(ary_課税対象額(i的 - 70).Text) <= 1500000, Int((Val(ary_課税対象額(i的 - 70).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, _
                                               IIf(Val(ary_課税対象額(i的 - 70).Text) >= 1500001, Int((Val(ary_課税対象額(i的 - 70).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))

                    ' Tax-type deductions add withholding tax, 住民税 and 積立金: 12120 + 10000 + 0
                    ' gives 22120.
                    ary_税金等控除額の合計(i的 - 70).Text = Val(ary_源泉所得税(i的 - 70).Text) + Val(ary_住民税(i的 - 70).Text) + Val(ary_積立金(i的 - 70).Text)
                    ' Total deductions are the social insurance total plus the tax-type total, so
                    ' both must already be final.
                    ary_総控除額(i的 - 70).Text = Val(ary_社会保険料控除額の合計(i的 - 70).Text) + Val(ary_税金等控除額の合計(i的 - 70).Text)
                    ' Net pay adds 税還付 and subtracts 年末調整不足額: 312340 − 67120 + 2000 − 0 gives
                    ' 247220.
                    ary_差引支給額(i的 - 70).Text = Val(ary_総支給額(i的 - 70).Text) - Val(ary_総控除額(i的 - 70).Text) + Val(ary_税還付(i的 - 70).Text) - Val(ary_年末調整不足額(i的 - 70).Text)

                Next

                合計()

                ' 合計 runs just before this pass, while the boxes still hold plain numbers without
                ' separators. CDec throws on empty or non-numeric text, so every box read here
                ' must hold a number.
                For i的 = 70 To Math.Min(79, dt_給与.Rows.Count - 1)
                    Dim aaa As Decimal = CDec(ary_就業日数(i的 - 70).Text)
                    Dim bbb As Decimal = CDec(ary_出勤日数(i的 - 70).Text)
                    Dim ccc As Decimal = CDec(ary_有給休暇日数(i的 - 70).Text)
                    Dim ddd As Decimal = CDec(ary_特別日数(i的 - 70).Text)
                    Dim eee As Decimal = CDec(ary_欠勤日数(i的 - 70).Text)
                    Dim fff As Decimal = CDec(ary_遅刻日数(i的 - 70).Text)
                    Dim ggg As Decimal = CDec(ary_出勤時間(i的 - 70).Text)
                    Dim hhh As Decimal = CDec(ary_残業時間(i的 - 70).Text)
                    Dim iii As Decimal = CDec(ary_深夜残業時間(i的 - 70).Text)
                    Dim jjj As Decimal = CDec(ary_休日出勤時間(i的 - 70).Text)
                    Dim kkk As Decimal = CDec(ary_基本給(i的 - 70).Text)
                    Dim lll As Decimal = CDec(ary_時間外手当(i的 - 70).Text)
                    Dim nnn As Decimal = CDec(ary_家族手当(i的 - 70).Text)
                    Dim ooo As Decimal = CDec(ary_業務手当(i的 - 70).Text)
                    Dim ppp As Decimal = CDec(ary_皆勤手当(i的 - 70).Text)
                    Dim qqq As Decimal = CDec(ary_役職手当(i的 - 70).Text)
                    Dim rrr As Decimal = CDec(ary_課税分交通費(i的 - 70).Text)
                    Dim ttt As Decimal = CDec(ary_非課税分交通費(i的 - 70).Text)
                    Dim uuu As Decimal = CDec(ary_その他の非課税分(i的 - 70).Text)
                    Dim www As Decimal = CDec(ary_健康保険料(i的 - 70).Text)
                    Dim xxx As Decimal = CDec(ary_介護保険料(i的 - 70).Text)
                    Dim yyy As Decimal = CDec(ary_厚生年金保険料(i的 - 70).Text)
                    Dim zzz As Decimal = CDec(ary_雇用保険料(i的 - 70).Text)
                    Dim aaaa As Decimal = CDec(ary_社会保険料調整額(i的 - 70).Text)
                    Dim cccc As Decimal = CDec(ary_源泉所得税(i的 - 70).Text)
                    Dim dddd As Decimal = CDec(ary_住民税(i的 - 70).Text)
                    Dim eeee As Decimal = CDec(ary_積立金(i的 - 70).Text)
                    Dim gggg As Decimal = CDec(ary_税還付(i的 - 70).Text)
                    Dim hhhh As Decimal = CDec(ary_年末調整不足額(i的 - 70).Text)
                    Dim iiii As Decimal = CDec(ary_課税対象額(i的 - 70).Text)
                    Dim jjjj As Decimal = CDec(ary_総支給額(i的 - 70).Text)
                    Dim ffff As Decimal = CDec(ary_税金等控除額の合計(i的 - 70).Text)
                    Dim kkkk As Decimal = CDec(ary_総控除額(i的 - 70).Text)
                    Dim bbbb As Decimal = CDec(ary_社会保険料控除額の合計(i的 - 70).Text)
                    Dim llll As Decimal = CDec(ary_差引支給額(i的 - 70).Text)
                    Dim sss As Decimal = CDec(ary_基本給及び諸手当の合計(i的 - 70).Text)
                    Dim vvv As Decimal = CDec(ary_非課税分賃金の合計(i的 - 70).Text)


                    ' "#,##0" inserts separators and rounds away fractions, so a 介護保険料 of 2999.6
                    ' shows as 3,000. 賞与 is not in this list and keeps the text copied from 給与.
                    ary_就業日数(i的 - 70).Text = aaa.ToString("#,##0")
                    ary_出勤日数(i的 - 70).Text = bbb.ToString("#,##0")
                    ary_有給休暇日数(i的 - 70).Text = ccc.ToString("#,##0")
                    ary_特別日数(i的 - 70).Text = ddd.ToString("#,##0")
                    ary_欠勤日数(i的 - 70).Text = eee.ToString("#,##0")
                    ary_遅刻日数(i的 - 70).Text = fff.ToString("#,##0")
                    ary_出勤時間(i的 - 70).Text = ggg.ToString("#,##0")
                    ary_残業時間(i的 - 70).Text = hhh.ToString("#,##0")
                    ary_深夜残業時間(i的 - 70).Text = iii.ToString("#,##0")
                    ary_休日出勤時間(i的 - 70).Text = jjj.ToString("#,##0")
                    ary_基本給(i的 - 70).Text = kkk.ToString("#,##0")
                    ary_時間外手当(i的 - 70).Text = lll.ToString("#,##0")
                    ary_家族手当(i的 - 70).Text = nnn.ToString("#,##0")
                    ary_業務手当(i的 - 70).Text = ooo.ToString("#,##0")
                    ary_皆勤手当(i的 - 70).Text = ppp.ToString("#,##0")
                    ary_役職手当(i的 - 70).Text = qqq.ToString("#,##0")
                    ary_課税分交通費(i的 - 70).Text = rrr.ToString("#,##0")
                    ary_非課税分交通費(i的 - 70).Text = ttt.ToString("#,##0")
                    ary_その他の非課税分(i的 - 70).Text = uuu.ToString("#,##0")
                    ary_健康保険料(i的 - 70).Text = www.ToString("#,##0")
                    ary_介護保険料(i的 - 70).Text = xxx.ToString("#,##0")
                    ary_厚生年金保険料(i的 - 70).Text = yyy.ToString("#,##0")
                    ary_雇用保険料(i的 - 70).Text = zzz.ToString("#,##0")
                    ary_社会保険料調整額(i的 - 70).Text = aaaa.ToString("#,##0")
                    ary_源泉所得税(i的 - 70).Text = cccc.ToString("#,##0")
                    ary_住民税(i的 - 70).Text = dddd.ToString("#,##0")
                    ary_積立金(i的 - 70).Text = eeee.ToString("#,##0")
                    ary_税還付(i的 - 70).Text = gggg.ToString("#,##0")
                    ary_年末調整不足額(i的 - 70).Text = hhhh.ToString("#,##0")
                    ary_課税対象額(i的 - 70).Text = iiii.ToString("#,##0")
                    ary_総支給額(i的 - 70).Text = jjjj.ToString("#,##0")
                    ary_税金等控除額の合計(i的 - 70).Text = ffff.ToString("#,##0")
                    ary_総控除額(i的 - 70).Text = kkkk.ToString("#,##0")
                    ary_社会保険料控除額の合計(i的 - 70).Text = bbbb.ToString("#,##0")
                    ary_差引支給額(i的 - 70).Text = llll.ToString("#,##0")
                    ary_基本給及び諸手当の合計(i的 - 70).Text = sss.ToString("#,##0")
                    ary_非課税分賃金の合計(i的 - 70).Text = vvv.ToString("#,##0")

                Next

                ' The total boxes are read back after 合計 and reformatted the same way, so each
                ' must hold numeric text. No 賞与 total is among them.
                Dim 基本給合計的 As Decimal = CDec(.txt基本給合計.Text)
                Dim 時間外手当合計的 As Decimal = CDec(.txt時間外手当合計.Text)
                Dim 家族手当合計的 As Decimal = CDec(.txt家族手当合計.Text)
                Dim 業務手当合計的 As Decimal = CDec(.txt業務手当合計.Text)
                Dim 皆勤手当合計的 As Decimal = CDec(.txt皆勤手当合計.Text)
                Dim 役職手当合計的 As Decimal = CDec(.txt役職手当合計.Text)
                Dim 課税分交通費合計的 As Decimal = CDec(.txt課税分交通費合計.Text)
                Dim 非課税分交通費合計的 As Decimal = CDec(.txt非課税分交通費合計.Text)
                Dim その他の非課税分合計的 As Decimal = CDec(.txtその他の非課税分合計.Text)
                Dim 健康保険料合計的 As Decimal = CDec(.txt健康保険料合計.Text)
                Dim 介護保険料合計的 As Decimal = CDec(.txt介護保険料合計.Text)
                Dim 厚生年金保険料合計的 As Decimal = CDec(.txt厚生年金保険料合計.Text)
                Dim 雇用保険料合計的 As Decimal = CDec(.txt雇用保険料合計.Text)
                Dim 社会保険料調整額合計的 As Decimal = CDec(.txt社会保険料調整額合計.Text)
                Dim 源泉所得税合計的 As Decimal = CDec(.txt源泉所得税合計.Text)
                Dim 住民税合計的 As Decimal = CDec(.txt住民税合計.Text)
                Dim 積立金合計的 As Decimal = CDec(.txt積立金合計.Text)
                Dim 税還付合計的 As Decimal = CDec(.txt税還付合計.Text)
                Dim 年末調整不足額合計的 As Decimal = CDec(.txt年末調整不足額合計.Text)
                Dim 課税対象額合計的 As Decimal = CDec(.txt課税対象額合計.Text)
                Dim 総支給額合計的 As Decimal = CDec(.txt総支給額合計.Text)
                Dim 税金等控除額の合計の合計的 As Decimal = CDec(.txt税金等控除額の合計の合計.Text)
                Dim 総控除額合計的 As Decimal = CDec(.txt総控除額合計.Text)
                Dim 社会保険料控除額の合計の合計的 As Decimal = CDec(.txt社会保険料控除額の合計の合計.Text)
                Dim 差引支給額合計的 As Decimal = CDec(.txt差引支給額合計.Text)
                Dim 基本給及び諸手当の合計の合計的 As Decimal = CDec(.txt基本給及び諸手当の合計の合計.Text)
                Dim 非課税分賃金の合計の合計的 As Decimal = CDec(.txt非課税分賃金の合計の合計.Text)

                ' From here on the boxes hold display text with commas. Val on such text stops at
                ' the first comma, so 1,234 reads as 1.
                .txt基本給合計.Text = 基本給合計的.ToString("#,##0")
                .txt時間外手当合計.Text = 時間外手当合計的.ToString("#,##0")
                .txt家族手当合計.Text = 家族手当合計的.ToString("#,##0")
                .txt業務手当合計.Text = 業務手当合計的.ToString("#,##0")
                .txt皆勤手当合計.Text = 皆勤手当合計的.ToString("#,##0")
                .txt役職手当合計.Text = 役職手当合計的.ToString("#,##0")
                .txt課税分交通費合計.Text = 課税分交通費合計的.ToString("#,##0")
                .txt非課税分交通費合計.Text = 非課税分交通費合計的.ToString("#,##0")
                .txtその他の非課税分合計.Text = その他の非課税分合計的.ToString("#,##0")
                .txt健康保険料合計.Text = 健康保険料合計的.ToString("#,##0")
                .txt介護保険料合計.Text = 介護保険料合計的.ToString("#,##0")
                .txt厚生年金保険料合計.Text = 厚生年金保険料合計的.ToString("#,##0")
                .txt雇用保険料合計.Text = 雇用保険料合計的.ToString("#,##0")
                .txt社会保険料調整額合計.Text = 社会保険料調整額合計的.ToString("#,##0")
                .txt源泉所得税合計.Text = 源泉所得税合計的.ToString("#,##0")
                .txt住民税合計.Text = 住民税合計的.ToString("#,##0")
                .txt積立金合計.Text = 積立金合計的.ToString("#,##0")
                .txt税還付合計.Text = 税還付合計的.ToString("#,##0")
                .txt年末調整不足額合計.Text = 年末調整不足額合計的.ToString("#,##0")
                .txt課税対象額合計.Text = 課税対象額合計的.ToString("#,##0")
                .txt総支給額合計.Text = 総支給額合計的.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = 税金等控除額の合計の合計的.ToString("#,##0")
                .txt総控除額合計.Text = 総控除額合計的.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = 社会保険料控除額の合計の合計的.ToString("#,##0")
                .txt差引支給額合計.Text = 差引支給額合計的.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = 基本給及び諸手当の合計の合計的.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = 非課税分賃金の合計の合計的.ToString("#,##0")

            End If
        End With

    End Sub
End Module
