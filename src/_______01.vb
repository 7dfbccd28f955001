Imports System.Data.OleDb
Partial Module 月別給与一覧表表示
    ''' <summary>
    ''' Fills the monthly list for the chosen month, one row per employee: names, attendance, pay,
    ''' deductions and net pay, then the column totals.
    ''' </summary>
    Sub 表示1()

        ' The Jet 4.0 OLE DB provider opens the Access database at this fixed path, and that
        ' provider loads only in a 32-bit process. Every query below shares this one connection
        ' string.
        Dim 接続文字列 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"
        ' The connection is never opened here. Each Fill opens it when it is closed and closes it
        ' again afterwards, so each query runs in its own short open and close cycle.
        Dim 接続オブジェクト As New OleDbConnection(接続文字列)

        ' The ? placeholder is positional, so OleDb ignores the name given to the parameter. Its
        ' value is the first three characters of the month combo on 登録, a dot, and this form's
        ' month text, so "ABC" and "4" give "ABC.4". 実施年月 must hold that exact text or no pay
        ' records are found.
        Dim データ取得先1 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", 接続オブジェクト)
        データ取得先1.SelectCommand.Parameters.AddWithValue("@実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        ' データテーブル1 holds the month's pay records in WoID order. Its row count bounds the first pay
        ' loop and the final formatting pass, and row i is read as the pay record of screen row i.
        Dim データテーブル1 As New DataTable
        データ取得先1.Fill(データテーブル1)

        ' Showing and hiding a form that is not visible raises its Load event before the rate boxes
        ' on these forms are read below.
        If 勤怠データ.Visible = False Then
            勤怠データ.Show()
            勤怠データ.Hide()
        End If
        If 基本データ.Visible = False Then
            基本データ.Show()
            基本データ.Hide()
        End If

        ' 給与関連 is the form whose health, care and pension rate boxes the premium formulas read.
        If 給与関連.Visible = False Then
            給与関連.Show()
            給与関連.Hide()
        End If

        ' The 整理番号 order fixes which screen row each employee occupies.
        Dim データ取得先2 As New OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", 接続オブジェクト)  'サービス実施者テーブルを指定
        ' データテーブル2 lists the employees. Its row count, capped at ten, decides how many rows are
        ' protected, cleared and given a name, and it also bounds the second calculation loop.
        Dim データテーブル2 As New DataTable
        データ取得先2.Fill(データテーブル2)

        ' ds is the form's default instance, the same object the code also reaches by the name
        ' 月別給与一覧表.
        Dim ds As 月別給与一覧表 = 月別給与一覧表

        ' Each array holds the ten on-screen rows, with index 0 for the controls ending in 1. The
        ' loops below stop at the tenth employee or record; later ones are on the other pages.
        Dim txt氏名() As TextBox = {ds.txt氏名1, ds.txt氏名2, ds.txt氏名3, ds.txt氏名4, ds.txt氏名5, ds.txt氏名6, ds.txt氏名7, ds.txt氏名8, ds.txt氏名9, ds.txt氏名10}
        Dim txt就業() As TextBox = {ds.txt就業1, ds.txt就業2, ds.txt就業3, ds.txt就業4, ds.txt就業5, ds.txt就業6, ds.txt就業7, ds.txt就業8, ds.txt就業9, ds.txt就業10}
        Dim txt出勤() As TextBox = {ds.txt出勤1, ds.txt出勤2, ds.txt出勤3, ds.txt出勤4, ds.txt出勤5, ds.txt出勤6, ds.txt出勤7, ds.txt出勤8, ds.txt出勤9, ds.txt出勤10}
        Dim txt有給() As TextBox = {ds.txt有給休暇1, ds.txt有給休暇2, ds.txt有給休暇3, ds.txt有給休暇4, ds.txt有給休暇5, ds.txt有給休暇6, ds.txt有給休暇7, ds.txt有給休暇8, ds.txt有給休暇9, ds.txt有給休暇10}
        Dim txt特別() As TextBox = {ds.txt特別1, ds.txt特別2, ds.txt特別3, ds.txt特別4, ds.txt特別5, ds.txt特別6, ds.txt特別7, ds.txt特別8, ds.txt特別9, ds.txt特別10}
        Dim txt欠勤() As TextBox = {ds.txt欠勤1, ds.txt欠勤2, ds.txt欠勤3, ds.txt欠勤4, ds.txt欠勤5, ds.txt欠勤6, ds.txt欠勤7, ds.txt欠勤8, ds.txt欠勤9, ds.txt欠勤10}
        Dim txt遅刻() As TextBox = {ds.txt遅刻1, ds.txt遅刻2, ds.txt遅刻3, ds.txt遅刻4, ds.txt遅刻5, ds.txt遅刻6, ds.txt遅刻7, ds.txt遅刻8, ds.txt遅刻9, ds.txt遅刻10}
        Dim txt出勤時間() As TextBox = {ds.txt出勤時間1, ds.txt出勤時間2, ds.txt出勤時間3, ds.txt出勤時間4, ds.txt出勤時間5, ds.txt出勤時間6, ds.txt出勤時間7, ds.txt出勤時間8, ds.txt出勤時間9, ds.txt出勤時間10}
        Dim txt残業() As TextBox = {ds.txt残業1, ds.txt残業2, ds.txt残業3, ds.txt残業4, ds.txt残業5, ds.txt残業6, ds.txt残業7, ds.txt残業8, ds.txt残業9, ds.txt残業10}
        Dim txt深夜() As TextBox = {ds.txt深夜1, ds.txt深夜2, ds.txt深夜3, ds.txt深夜4, ds.txt深夜5, ds.txt深夜6, ds.txt深夜7, ds.txt深夜8, ds.txt深夜9, ds.txt深夜10}
        Dim txt休日() As TextBox = {ds.txt休日1, ds.txt休日2, ds.txt休日3, ds.txt休日4, ds.txt休日5, ds.txt休日6, ds.txt休日7, ds.txt休日8, ds.txt休日9, ds.txt休日10}
        Dim txt基本給() As TextBox = {ds.txt基本給1, ds.txt基本給2, ds.txt基本給3, ds.txt基本給4, ds.txt基本給5, ds.txt基本給6, ds.txt基本給7, ds.txt基本給8, ds.txt基本給9, ds.txt基本給10}
        Dim txt時間外手当() As TextBox = {ds.txt時間外手当1, ds.txt時間外手当2, ds.txt時間外手当3, ds.txt時間外手当4, ds.txt時間外手当5, ds.txt時間外手当6, ds.txt時間外手当7, ds.txt時間外手当8, ds.txt時間外手当9, ds.txt時間外手当10}
        Dim txt賞与() As TextBox = {ds.txt賞与1, ds.txt賞与2, ds.txt賞与3, ds.txt賞与4, ds.txt賞与5, ds.txt賞与6, ds.txt賞与7, ds.txt賞与8, ds.txt賞与9, ds.txt賞与10}
        Dim txt家族手当() As TextBox = {ds.txt家族手当1, ds.txt家族手当2, ds.txt家族手当3, ds.txt家族手当4, ds.txt家族手当5, ds.txt家族手当6, ds.txt家族手当7, ds.txt家族手当8, ds.txt家族手当9, ds.txt家族手当10}
        Dim txt業務手当() As TextBox = {ds.txt業務手当1, ds.txt業務手当2, ds.txt業務手当3, ds.txt業務手当4, ds.txt業務手当5, ds.txt業務手当6, ds.txt業務手当7, ds.txt業務手当8, ds.txt業務手当9, ds.txt業務手当10}
        ' 皆勤手当 and 役職手当 are filled, summed and formatted below, but they are not in the read-only
        ' or clearing loops.
        Dim txt皆勤手当() As TextBox = {ds.txt皆勤手当1, ds.txt皆勤手当2, ds.txt皆勤手当3, ds.txt皆勤手当4, ds.txt皆勤手当5, ds.txt皆勤手当6, ds.txt皆勤手当7, ds.txt皆勤手当8, ds.txt皆勤手当9, ds.txt皆勤手当10}
        Dim txt役職手当() As TextBox = {ds.txt役職手当1, ds.txt役職手当2, ds.txt役職手当3, ds.txt役職手当4, ds.txt役職手当5, ds.txt役職手当6, ds.txt役職手当7, ds.txt役職手当8, ds.txt役職手当9, ds.txt役職手当10}
        Dim txt課税分交通費() As TextBox = {ds.txt課税分交通費1, ds.txt課税分交通費2, ds.txt課税分交通費3, ds.txt課税分交通費4, ds.txt課税分交通費5, ds.txt課税分交通費6, ds.txt課税分交通費7, ds.txt課税分交通費8, ds.txt課税分交通費9, ds.txt課税分交通費10}
        ' txt基本諸手当 holds the taxable pay total. The employment premium, gross pay and the
        ' withholding tax base are all derived from it.
        Dim txt基本諸手当() As TextBox = {ds.txt基本給及び諸手当の合計1, ds.txt基本給及び諸手当の合計2, ds.txt基本給及び諸手当の合計3, ds.txt基本給及び諸手当の合計4, ds.txt基本給及び諸手当の合計5, ds.txt基本給及び諸手当の合計6, ds.txt基本給及び諸手当の合計7, ds.txt基本給及び諸手当の合計8, ds.txt基本給及び諸手当の合計9, ds.txt基本給及び諸手当の合計10}
        Dim txt非課税交通費() As TextBox = {ds.txt非課税分交通費1, ds.txt非課税分交通費2, ds.txt非課税分交通費3, ds.txt非課税分交通費4, ds.txt非課税分交通費5, ds.txt非課税分交通費6, ds.txt非課税分交通費7, ds.txt非課税分交通費8, ds.txt非課税分交通費9, ds.txt非課税分交通費10}
        Dim txtその他の非課税分() As TextBox = {ds.txtその他の非課税分1, ds.txtその他の非課税分2, ds.txtその他の非課税分3, ds.txtその他の非課税分4, ds.txtその他の非課税分5, ds.txtその他の非課税分6, ds.txtその他の非課税分7, ds.txtその他の非課税分8, ds.txtその他の非課税分9, ds.txtその他の非課税分10}
        Dim txt非課税分賃金の合計() As TextBox = {ds.txt非課税分賃金の合計1, ds.txt非課税分賃金の合計2, ds.txt非課税分賃金の合計3, ds.txt非課税分賃金の合計4, ds.txt非課税分賃金の合計5, ds.txt非課税分賃金の合計6, ds.txt非課税分賃金の合計7, ds.txt非課税分賃金の合計8, ds.txt非課税分賃金の合計9, ds.txt非課税分賃金の合計10}
        Dim txt健康保険料() As TextBox = {ds.txt健康保険料1, ds.txt健康保険料2, ds.txt健康保険料3, ds.txt健康保険料4, ds.txt健康保険料5, ds.txt健康保険料6, ds.txt健康保険料7, ds.txt健康保険料8, ds.txt健康保険料9, ds.txt健康保険料10}
        Dim txt介護保険料() As TextBox = {ds.txt介護保険料1, ds.txt介護保険料2, ds.txt介護保険料3, ds.txt介護保険料4, ds.txt介護保険料5, ds.txt介護保険料6, ds.txt介護保険料7, ds.txt介護保険料8, ds.txt介護保険料9, ds.txt介護保険料10}
        Dim txt厚生年金保険料() As TextBox = {ds.txt厚生年金保険料1, ds.txt厚生年金保険料2, ds.txt厚生年金保険料3, ds.txt厚生年金保険料4, ds.txt厚生年金保険料5, ds.txt厚生年金保険料6, ds.txt厚生年金保険料7, ds.txt厚生年金保険料8, ds.txt厚生年金保険料9, ds.txt厚生年金保険料10}
        Dim txt雇用保険料() As TextBox = {ds.txt雇用保険料1, ds.txt雇用保険料2, ds.txt雇用保険料3, ds.txt雇用保険料4, ds.txt雇用保険料5, ds.txt雇用保険料6, ds.txt雇用保険料7, ds.txt雇用保険料8, ds.txt雇用保険料9, ds.txt雇用保険料10}
        Dim txt社会保険料調整額() As TextBox = {ds.txt社会保険料調整額1, ds.txt社会保険料調整額2, ds.txt社会保険料調整額3, ds.txt社会保険料調整額4, ds.txt社会保険料調整額5, ds.txt社会保険料調整額6, ds.txt社会保険料調整額7, ds.txt社会保険料調整額8, ds.txt社会保険料調整額9, ds.txt社会保険料調整額10}
        Dim txt社会保険料() As TextBox = {ds.txt社会保険料控除額の合計1, ds.txt社会保険料控除額の合計2, ds.txt社会保険料控除額の合計3, ds.txt社会保険料控除額の合計4, ds.txt社会保険料控除額の合計5, ds.txt社会保険料控除額の合計6, ds.txt社会保険料控除額の合計7, ds.txt社会保険料控除額の合計8, ds.txt社会保険料控除額の合計9, ds.txt社会保険料控除額の合計10}
        Dim txt源泉所得税() As TextBox = {ds.txt源泉所得税1, ds.txt源泉所得税2, ds.txt源泉所得税3, ds.txt源泉所得税4, ds.txt源泉所得税5, ds.txt源泉所得税6, ds.txt源泉所得税7, ds.txt源泉所得税8, ds.txt源泉所得税9, ds.txt源泉所得税10}
        Dim txt住民税() As TextBox = {ds.txt住民税1, ds.txt住民税2, ds.txt住民税3, ds.txt住民税4, ds.txt住民税5, ds.txt住民税6, ds.txt住民税7, ds.txt住民税8, ds.txt住民税9, ds.txt住民税10}
        Dim txt積立金() As TextBox = {ds.txt積立金1, ds.txt積立金2, ds.txt積立金3, ds.txt積立金4, ds.txt積立金5, ds.txt積立金6, ds.txt積立金7, ds.txt積立金8, ds.txt積立金9, ds.txt積立金10}
        Dim txt税還付() As TextBox = {ds.txt税還付1, ds.txt税還付2, ds.txt税還付3, ds.txt税還付4, ds.txt税還付5, ds.txt税還付6, ds.txt税還付7, ds.txt税還付8, ds.txt税還付9, ds.txt税還付10}
        Dim txt年末調整不足額() As TextBox = {ds.txt年末調整不足額1, ds.txt年末調整不足額2, ds.txt年末調整不足額3, ds.txt年末調整不足額4, ds.txt年末調整不足額5, ds.txt年末調整不足額6, ds.txt年末調整不足額7, ds.txt年末調整不足額8, ds.txt年末調整不足額9, ds.txt年末調整不足額10}
        Dim txt課税対象額() As TextBox = {ds.txt課税対象額1, ds.txt課税対象額2, ds.txt課税対象額3, ds.txt課税対象額4, ds.txt課税対象額5, ds.txt課税対象額6, ds.txt課税対象額7, ds.txt課税対象額8, ds.txt課税対象額9, ds.txt課税対象額10}
        Dim txt総支給額() As TextBox = {ds.txt総支給額1, ds.txt総支給額2, ds.txt総支給額3, ds.txt総支給額4, ds.txt総支給額5, ds.txt総支給額6, ds.txt総支給額7, ds.txt総支給額8, ds.txt総支給額9, ds.txt総支給額10}
        Dim txt税金等控除額の合計() As TextBox = {ds.txt税金等控除額の合計1, ds.txt税金等控除額の合計2, ds.txt税金等控除額の合計3, ds.txt税金等控除額の合計4, ds.txt税金等控除額の合計5, ds.txt税金等控除額の合計6, ds.txt税金等控除額の合計7, ds.txt税金等控除額の合計8, ds.txt税金等控除額の合計9, ds.txt税金等控除額の合計10}
        Dim txt総控除額() As TextBox = {ds.txt総控除額1, ds.txt総控除額2, ds.txt総控除額3, ds.txt総控除額4, ds.txt総控除額5, ds.txt総控除額6, ds.txt総控除額7, ds.txt総控除額8, ds.txt総控除額9, ds.txt総控除額10}
        Dim txt差引支給額() As TextBox = {ds.txt差引支給額1, ds.txt差引支給額2, ds.txt差引支給額3, ds.txt差引支給額4, ds.txt差引支給額5, ds.txt差引支給額6, ds.txt差引支給額7, ds.txt差引支給額8, ds.txt差引支給額9, ds.txt差引支給額10}

        ' One counter serves every loop. After the first pay loop ends it is one past the last
        ' index, and the name lookup that follows reuses that value.
        Dim i As Integer

        ' The caption check includes a full-width space. This code only ever sets read-only; it
        ' never clears it.
        If 月別給与一覧表.cmd保護.Text = "保　護" Then

            ' Math.Min caps the upper bound at 9. With 14 employees the bound is 9, with 3 it is
            ' 2, and with none it is −1, so the body is skipped.
            For i = 0 To Math.Min(9, データテーブル2.Rows.Count - 1)
                txt氏名(i).ReadOnly = True
                txt就業(i).ReadOnly = True
                txt出勤(i).ReadOnly = True
                txt有給(i).ReadOnly = True
                txt特別(i).ReadOnly = True
                txt欠勤(i).ReadOnly = True
                txt遅刻(i).ReadOnly = True
                txt出勤時間(i).ReadOnly = True
                txt残業(i).ReadOnly = True
                txt深夜(i).ReadOnly = True
                txt休日(i).ReadOnly = True
                txt基本給(i).ReadOnly = True
                txt時間外手当(i).ReadOnly = True
                txt賞与(i).ReadOnly = True
                txt家族手当(i).ReadOnly = True
                txt業務手当(i).ReadOnly = True
                txt課税分交通費(i).ReadOnly = True
                txt基本諸手当(i).ReadOnly = True
                txt非課税交通費(i).ReadOnly = True
                txtその他の非課税分(i).ReadOnly = True
                txt非課税分賃金の合計(i).ReadOnly = True
                txt健康保険料(i).ReadOnly = True
                txt介護保険料(i).ReadOnly = True
                txt厚生年金保険料(i).ReadOnly = True
                txt雇用保険料(i).ReadOnly = True
                txt社会保険料調整額(i).ReadOnly = True
                txt社会保険料(i).ReadOnly = True
                txt源泉所得税(i).ReadOnly = True
                txt住民税(i).ReadOnly = True
                txt積立金(i).ReadOnly = True
                txt税還付(i).ReadOnly = True
                txt年末調整不足額(i).ReadOnly = True
                txt課税対象額(i).ReadOnly = True
                txt総支給額(i).ReadOnly = True
                txt税金等控除額の合計(i).ReadOnly = True
                txt総控除額(i).ReadOnly = True
                txt差引支給額(i).ReadOnly = True
            Next
        End If

        ' Only rows up to the employee count are cleared; rows beyond keep their earlier text.
        For i = 0 To Math.Min(9, データテーブル2.Rows.Count - 1)
            ' Clearing comes before the pay loop so that boxes the loop does not set, such as the
            ' premiums, are empty when the first social insurance sum reads them.
            txt氏名(i).Text = ""

            txt就業(i).Text = ""
            txt出勤(i).Text = ""
            txt有給(i).Text = ""
            txt特別(i).Text = ""
            txt欠勤(i).Text = ""
            txt遅刻(i).Text = ""
            txt出勤時間(i).Text = ""
            txt残業(i).Text = ""
            txt深夜(i).Text = ""
            txt休日(i).Text = ""
            txt基本給(i).Text = ""
            txt時間外手当(i).Text = ""
            txt賞与(i).Text = ""
            txt家族手当(i).Text = ""
            txt業務手当(i).Text = ""
            txt課税分交通費(i).Text = ""
            txt基本諸手当(i).Text = ""
            txt非課税交通費(i).Text = ""
            txtその他の非課税分(i).Text = ""
            txt非課税分賃金の合計(i).Text = ""
            txt健康保険料(i).Text = ""
            txt介護保険料(i).Text = ""
            txt厚生年金保険料(i).Text = ""
            txt雇用保険料(i).Text = ""
            txt社会保険料調整額(i).Text = ""
            txt社会保険料(i).Text = ""
            txt源泉所得税(i).Text = ""
            txt住民税(i).Text = ""
            txt積立金(i).Text = ""
            txt税還付(i).Text = ""
            txt年末調整不足額(i).Text = ""
            txt課税対象額(i).Text = ""
            txt総支給額(i).Text = ""
            txt税金等控除額の合計(i).Text = ""
            txt総控除額(i).Text = ""
            txt差引支給額(i).Text = ""
        Next

        ' When there are no employees, both this check and the −1 bound from Math.Min skip the
        ' name loop.
        If データテーブル2.Rows.Count > 0 Then


            For i = 0 To Math.Min(9, データテーブル2.Rows.Count - 1)
                ' ToString turns a NULL name into an empty string. Row i of the employee list
                ' decides whose name appears in screen row i.
                txt氏名(i).Text = データテーブル2(i)("氏名").ToString

            Next

        End If

        ' With RadioButton1 unchecked, only the names are shown and every figure stays empty.
        If ds.RadioButton1.Checked = True Then
            ' Pay record i is paired with name row i, so 給与 (by WoID) and サービス実施者 (by 整理番号) must
            ' list the employees in the same order, with one record per employee for the month.
            For i = 0 To Math.Min(9, データテーブル1.Rows.Count - 1)


                ' Attendance counts are copied as the database text. They become numbers only when
                ' the formatting pass reads them back with Val.
                txt就業(i).Text = データテーブル1(i)("就業日数").ToString
                txt出勤(i).Text = データテーブル1(i)("出勤日数").ToString
                txt有給(i).Text = データテーブル1(i)("有給休暇日数").ToString
                txt特別(i).Text = データテーブル1(i)("特別日数").ToString
                txt欠勤(i).Text = データテーブル1(i)("欠勤日数").ToString
                txt遅刻(i).Text = データテーブル1(i)("遅刻日数").ToString
                ' Val keeps only the leading number, and an empty value becomes 0.
                txt出勤時間(i).Text = Val(データテーブル1(i)("出勤時間").ToString)
                ' The three hour counts are copied as text here, and the overtime formula reads
                ' them back with Val. That formula therefore depends on these boxes being set
                ' first.
                txt残業(i).Text = データテーブル1(i)("残業時間").ToString
                txt深夜(i).Text = データテーブル1(i)("深夜残業時間").ToString
                txt休日(i).Text = データテーブル1(i)("休日出勤時間").ToString

                ' When more than one pay basis is non-zero, the later check wins: 日給 overrides 時給,
                ' which overrides 基本給. Example: 160 hours at a 時給 of 1,000 gives 160,000.
                If Val(データテーブル1(i)("基本給").ToString) <> 0 Then
                    ' Int rounds toward negative infinity, so "200000.9" becomes 200000 and "-1.5"
                    ' becomes −2. Only a value that Val reads as non-zero reaches Int.
                    txt基本給(i).Text = Int(データテーブル1(i)("基本給").ToString)
                End If
                If Val(データテーブル1(i)("時給").ToString) <> 0 Then
                    ' Hourly pay is the hours read with Val times the rate cut to a whole number
                    ' by Int, so 150.5 hours at 1,000 gives 150,500.
                    txt基本給(i).Text = Val(データテーブル1(i)("出勤時間").ToString) * Int(データテーブル1(i)("時給").ToString)
                End If
                If Val(データテーブル1(i)("日給").ToString) <> 0 Then
                    ' Example: 20 days at a 日給 of 8,000 gives 160,000. If all three bases are 0 or
                    ' empty, the box keeps the empty text from the clearing loop and counts as 0
                    ' in the sums below.
                    txt基本給(i).Text = Val(データテーブル1(i)("出勤日数").ToString) * Int(データテーブル1(i)("日給").ToString)
                End If

                ' Example: 10 overtime hours at 1,250, 2 late-night hours at 1,500 and no holiday
                ' hours give Int(12,500 + 3,000 + 0) = 15,500.
                txt時間外手当(i).Text = Int((Val(データテーブル1(i)("残業単価").ToString) * Val(txt残業(i).Text)) + (Val(データテーブル1(i)("深夜残業単価").ToString) * Val(txt深夜(i).Text)) + (Val(データテーブル1(i)("休日残業単価").ToString) * Val(txt休日(i).Text)))

                ' 賞与 is shown as the stored text and is added to the taxable total, but the
                ' formatting pass below does not include it.
                txt賞与(i).Text = データテーブル1(i)("賞与").ToString

                ' These allowances are copied as text. A NULL gives an empty box, which Val counts
                ' as 0 in the sum that follows.
                txt家族手当(i).Text = データテーブル1(i)("家族手当").ToString
                txt業務手当(i).Text = データテーブル1(i)("業務手当").ToString
                txt皆勤手当(i).Text = データテーブル1(i)("皆勤手当").ToString
                txt役職手当(i).Text = データテーブル1(i)("役職手当").ToString
                txt課税分交通費(i).Text = データテーブル1(i)("課税分交通費").ToString

                ' Int can read 時間外手当 because that box was just set from an Int result, so it
                ' always holds a number. Example: 200,000 base, 15,500 overtime, 10,000 family,
                ' 5,000 work and 3,000 taxable fare give 233,500.
                txt基本諸手当(i).Text = Val(txt基本給(i).Text) + (Int(txt時間外手当(i).Text)) + Val(txt賞与(i).Text) + Val(txt家族手当(i).Text) + Val(txt業務手当(i).Text) + Val(txt皆勤手当(i).Text) + Val(txt役職手当(i).Text) + Val(txt課税分交通費(i).Text)

                ' Truncated to the 10-yen unit, so 12,345 becomes 12,340.
                txt非課税交通費(i).Text = Int(Val(データテーブル1(i)("非課税分交通費").ToString) / 10) * 10

                ' A NULL column gives "" through DBNull.ToString. It becomes 0 so the sums below
                ' see a number.
                If データテーブル1(i)("その他の非課税分").ToString <> "" Then
                    txtその他の非課税分(i).Text = データテーブル1(i)("その他の非課税分").ToString
                Else
                    txtその他の非課税分(i).Text = 0
                End If

                If データテーブル1(i)("社会保険料調整額").ToString <> "" Then
                    ' Int floors the adjustment, so 120.7 gives 120 and −120.7 gives −121. A NULL
                    ' column takes the Else branch and becomes 0.
                    txt社会保険料調整額(i).Text = Int(データテーブル1(i)("社会保険料調整額").ToString)
                Else
                    txt社会保険料調整額(i).Text = 0
                End If

                ' The premium boxes are still empty from the clearing loop, so this holds only the
                ' adjustment. It is recalculated with the premiums at 310 when the rate table has
                ' a row.
                txt社会保険料(i).Text = (Val(txt健康保険料(i).Text) + Val(txt介護保険料(i).Text) + Val(txt厚生年金保険料(i).Text) + Val(txt雇用保険料(i).Text) + Val(txt社会保険料調整額(i).Text))

                ' 住民税 is copied as text. A NULL leaves the box empty, which Val treats as 0 in the
                ' tax total.
                txt住民税(i).Text = データテーブル1(i)("住民税第２回目以降").ToString

                ' 積立金, 税還付 and 年末調整不足額 follow the same rule as その他の非課税分: a NULL becomes 0, so the
                ' later Val sums and the net pay formula see a number.
                If データテーブル1(i)("積立金").ToString <> "" Then
                    txt積立金(i).Text = データテーブル1(i)("積立金").ToString
                Else
                    txt積立金(i).Text = 0
                End If

                If データテーブル1(i)("税還付").ToString <> "" Then
                    txt税還付(i).Text = データテーブル1(i)("税還付").ToString
                Else
                    txt税還付(i).Text = 0
                End If

                If データテーブル1(i)("年末調整不足額").ToString <> "" Then
                    txt年末調整不足額(i).Text = データテーブル1(i)("年末調整不足額").ToString
                Else
                    txt年末調整不足額(i).Text = 0
                End If
            Next




            '-----------------------------------------------------------------------------------------------------------------------------
            Dim データ取得先3 As New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 氏名=? ORDER BY 整理番号;", 接続オブジェクト)  'サービス実施者テーブルを指定
            データ取得先3.SelectCommand.Parameters.AddWithValue("@氏名", txt氏名(Math.Min(i, 9)).Text)
            ' The name parameter uses the counter left by the pay loop. It is 10 after a full page
            ' of records and 0 when the month has none, and Math.Min keeps the box index at 9 or
            ' below.
            Dim データテーブル3 As New DataTable
            データ取得先3.Fill(データテーブル3)

            ' Ordered by WoID so that row i lines up with the employee list and the pay records.
            Dim データ取得先4 As New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID ;", 接続オブジェクト)
            ' The inner join keeps only employees that have a 基本データ row with a matching 整理番号, so
            ' this table can be shorter than the employee list.
            Dim データテーブル4 As New DataTable
            データ取得先4.Fill(データテーブル4)

            ' This block needs both pay records and basic data. Without either, premiums, tax,
            ' gross and net pay stay as the first loop left them, while the totals and formatting
            ' still run. VB's And evaluates both counts.
            If データテーブル1.Rows.Count > 0 And データテーブル4.Rows.Count > 0 Then

                ' Both rate-table lookups use the standard amounts of the first joined row only.
                ' Val turns the stored value into a number before it is placed in the query text.
                Dim データ取得先5 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表 WHERE 標準報酬月額=" & Val(データテーブル4(0)("健康保険標準報酬月額").ToString), 接続オブジェクト)
                Dim データテーブル5 As New DataTable
                データ取得先5.Fill(データテーブル5)

                Dim データ取得先5_1 As New OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表 WHERE 標準報酬月額=" & Val(データテーブル4(0)("厚生年金保険標準報酬月額").ToString), 接続オブジェクト)
                Dim データテーブル5_1 As New DataTable
                データ取得先5_1.Fill(データテーブル5_1)


                ' 雇用保険料率 is read whole, and only the 労働者負担 of row 0 is used.
                Dim データ取得先6 As New OleDbDataAdapter("SELECT * FROM 雇用保険料率", 接続オブジェクト)
                Dim データテーブル6 As New DataTable
                データ取得先6.Fill(データテーブル6)

                ' Premiums, tax and net pay are filled only when 雇用保険料率 has a row; row 0 supplies
                ' the employee share.
                If データテーブル6.Rows.Count > 0 Then
                    ' Premiums are set only for rows that have basic data. Screen rows past the
                    ' join's row count keep the empty premiums from the clearing loop.
                    For i = 0 To Math.Min(9, データテーブル4.Rows.Count - 1)

                        ' The flag column chooses the rate set. Any value other than True takes
                        ' this branch, with the lower health rate and no care premium.
                        If データテーブル4(i)("介護保険40歳以上65歳未満に該当") <> True Then
                            ' The employee pays half the premium, truncated to whole yen. Example:
                            ' 300,000 at a rate of 10.0 gives 300,000 × 10.0 / 100 / 2 = 15,000.
                            txt健康保険料(i).Text = Int(Val(データテーブル4(i)("健康保険標準報酬月額").ToString) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2)
                            ' The care premium is written as 0 rather than left empty, so the box
                            ' shows 0 after formatting.
                            txt介護保険料(i).Text = 0
                            ' Example: 300,000 at a pension rate of 18.3 gives Int(300,000 × 18.3
                            ' / 100 / 2) = 27,450.
                            txt厚生年金保険料(i).Text = Int(Val(データテーブル4(i)("厚生年金保険標準報酬月額").ToString) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2)
                        Else
                            ' When the flag is True, the health rate comes from a separate box,
                            ' and a care premium at its own rate is added on top.
                            txt健康保険料(i).Text = Int(Val(データテーブル4(i)("健康保険標準報酬月額").ToString) * Val(給与関連.txt介護保険該当健康保険料率.Text) / 100 / 2)
                            ' Left untruncated here; the "#,##0" formatting later rounds it to
                            ' whole yen for display.
                            txt介護保険料(i).Text = Val(データテーブル4(i)("健康保険標準報酬月額").ToString) * Val(給与関連.txt介護保険料率.Text) / 100 / 2
                            txt厚生年金保険料(i).Text = Int(Val(データテーブル4(i)("厚生年金保険標準報酬月額").ToString) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2)

                        End If

                    Next

                    ' This loop counts employees but indexes データテーブル1, so every employee needs a
                    ' pay record for the month or the row lookup throws.
                    For i = 0 To Math.Min(9, データテーブル2.Rows.Count - 1)
                        ' Recomputes the taxable total with the same precedence as the base pay
                        ' above, so the two must be changed together.
                        If Val(データテーブル1(i)("基本給").ToString) <> 0 Then
                            txt基本諸手当(i).Text = Int(データテーブル1(i)("基本給").ToString) + Int(txt時間外手当(i).Text) + Val(txt賞与(i).Text) + Val(txt家族手当(i).Text) + Val(txt業務手当(i).Text) + Val(txt皆勤手当(i).Text) + Val(txt役職手当(i).Text) + Val(txt課税分交通費(i).Text)
                        End If
                        If Val(データテーブル1(i)("時給").ToString) <> 0 Then
                            ' This uses the raw hours and rate, as the base pay step did, so this
                            ' branch and that step give the same base pay for the same record.
                            txt基本諸手当(i).Text = Val(データテーブル1(i)("出勤時間").ToString) * Int(データテーブル1(i)("時給").ToString) + Int(txt時間外手当(i).Text) + Val(txt賞与(i).Text) + Val(txt家族手当(i).Text) + Val(txt業務手当(i).Text) + Val(txt皆勤手当(i).Text) + Val(txt役職手当(i).Text) + Val(txt課税分交通費(i).Text)

                        End If
                        ' If all three bases are 0 or empty, none of these branches runs and the
                        ' box keeps the total from the first loop.
                        If Val(データテーブル1(i)("日給").ToString) <> 0 Then
                            txt基本諸手当(i).Text = Val(データテーブル1(i)("出勤日数").ToString) * Int(データテーブル1(i)("日給").ToString) + Int(txt時間外手当(i).Text) + Val(txt賞与(i).Text) + Val(txt家族手当(i).Text) + Val(txt業務手当(i).Text) + Val(txt皆勤手当(i).Text) + Val(txt役職手当(i).Text) + Val(txt課税分交通費(i).Text)
                        End If

                        ' The rate is per thousand. Example: 300,000 × 3 / 1000 = 900. A
                        ' fractional result is kept here, and Int truncates it when it is summed
                        ' below.
                        txt雇用保険料(i).Text = Int(txt基本諸手当(i).Text) * Val(データテーブル6(0)("労働者負担").ToString) / 1000

                        ' Example: a fare of 12,340 and no other non-taxable pay give 12,340.
                        txt非課税分賃金の合計(i).Text = Val(txt非課税交通費(i).Text) + Val(txtその他の非課税分(i).Text)

                        ' Gross pay is the taxable total plus the non-taxable total, both floored
                        ' by Int: 233,500 + 12,340 = 245,840.
                        txt総支給額(i).Text = Int(txt基本諸手当(i).Text) + Int(txt非課税分賃金の合計(i).Text)

                        ' Example: health 15,000, no care premium, pension 27,450, employment
                        ' 700.5 cut to 700 and no adjustment give 43,150. The care premium is
                        ' added untruncated, so this sum can keep a fraction.
                        txt社会保険料(i).Text = (Val(txt健康保険料(i).Text) + Val(txt介護保険料(i).Text) + Val(txt厚生年金保険料(i).Text)) + (Int(txt雇用保険料(i).Text)) + (Val(txt社会保険料調整額(i).Text))

                        ' Assigning the Double difference to a Long rounds any fraction, such as
                        ' one from the care premium, to the nearest even whole yen.
                        Dim 調整控除後の給与金額 As Long = Int(txt基本諸手当(i).Text) - Val(txt社会保険料(i).Text)

                        ' Each bracket deducts a bracket amount, 31,667 per dependant and a fixed
                        ' 31,667, plus another 31,667 when 配偶者有 is set. So each spouse constant is
                        ' the other one plus 31,667 (85,834 = 54,167 + 31,667). Example: 200,000
                        ' with no spouse and one dependant gives 200,000 − (60,000 + 15,000 +
                        ' 31,667 + 31,667) = 61,666.
                        If 調整控除後の給与金額 <= 135416 Then
                            ' 配偶者有 is compared with True, so any other value uses the no-spouse
                            ' constant.
                            If データテーブル4(i)("配偶者有") = True Then
                                ' Example: 100,000 with a spouse and no dependants gives 100,000 −
                                ' (85,834 + 31,667) = −17,501, which the floor below sets to 0.
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((85834) + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((54167) + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If

                        ' The bounds meet at whole yen (135,416 then 135,417) because the amount
                        ' is a Long, so no value falls between brackets.
                        If 調整控除後の給与金額 >= 135417 And 調整控除後の給与金額 <= 149999 Then
                            ' Example: 140,000 with no spouse and no dependants gives 140,000 −
                            ' (56,000 + 31,667) = 52,333. Multiplying by 0.4 can leave a fraction,
                            ' which the floor to a whole number below removes.
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.4) + 31667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.4) + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If

                        End If

                        ' Example: 250,000 with no spouse and no dependants gives 250,000 −
                        ' (75,000 + 15,000 + 31,667) = 128,333.
                        If 調整控除後の給与金額 >= 150000 And 調整控除後の給与金額 <= 299999 Then
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.3) + 15000 + 31667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.3) + 15000 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If


                        ' Example: 400,000 with a spouse and two dependants gives 400,000 −
                        ' (80,000 + 45,000 + 31,667 + 63,334 + 31,667) = 148,332.
                        If 調整控除後の給与金額 >= 300000 And 調整控除後の給与金額 <= 549999 Then
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.2) + 45000 + 31667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.2) + 45000 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If


                        ' Example: 600,000 with no spouse and no dependants gives 600,000 −
                        ' (60,000 + 100,000 + 31,667) = 408,333.
                        If 調整控除後の給与金額 >= 550000 And 調整控除後の給与金額 <= 833333 Then
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.1) + 100000 + 31667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.1) + 100000 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If


                        ' Example: 1,000,000 with no spouse and no dependants gives 1,000,000 −
                        ' (50,000 + 141,667 + 31,667) = 776,666.
                        If 調整控除後の給与金額 >= 833334 And 調整控除後の給与金額 <= 1249999 Then
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.05) + 141667 + 31667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((調整控除後の給与金額 * 0.05) + 141667 + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If

                        ' Above this bound the deduction no longer depends on the amount. The
                        ' spouse constant 236,284 is 204,617 + 31,667, as in the lowest bracket.
                        If 調整控除後の給与金額 >= 1250000 Then
                            If データテーブル4(i)("配偶者有") = True Then
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((236284) + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            Else
                                txt課税対象額(i).Text = 調整控除後の給与金額 - ((204617) + (31667 * Val(データテーブル4(i)("扶養家族数").ToString)) + 31667)
                            End If
                        End If

                        ' A deduction larger than the salary would give a negative base. Flooring
                        ' it at 0 means the first tax bracket below yields zero tax.
                        txt課税対象額(i).Text = IIf(Int(txt課税対象額(i).Text) < 0, 0, Int(txt課税対象額(i).Text))


                        ' The text is a whole number after the floor, so converting it to Decimal
                        ' gives the exact base for the tax brackets.
                        Dim 課税対象額 As Decimal = txt課税対象額(i).Text

                        ' The base is a whole number here, so the gaps between bracket bounds
                        ' (162,500 and 162,501) leave no value out. Example: 61,666 × 5.105 / 100
                        ' = 3,148.05.
                        If 課税対象額 <= 162500 Then
                            txt源泉所得税(i).Text = 課税対象額 * 5.105 / 100
                        End If

                        If 課税対象額 >= 162501 And 課税対象額 <= 275000 Then
                            ' Example: 200,000 × 10.21 / 100 − 8,296 = 12,124, which the 10-yen
                            ' truncation below turns into 12,120.
                            txt源泉所得税(i).Text = 課税対象額 * 10.21 / 100 - 8296
                        End If

                        If 課税対象額 >= 275001 And 課税対象額 <= 579166 Then
                            ' Example: 400,000 × 20.42 / 100 − 36,374 = 45,306, which the
                            ' truncation turns into 45,300.
                            txt源泉所得税(i).Text = 課税対象額 * 20.42 / 100 - 36374
                        End If

                        If 課税対象額 >= 579167 And 課税対象額 <= 750000 Then
                            ' Example: 600,000 × 23.483 / 100 − 54,113 = 86,785, which the
                            ' truncation turns into 86,780.
                            txt源泉所得税(i).Text = 課税対象額 * 23.483 / 100 - 54113
                        End If

                        If 課税対象額 >= 750001 And 課税対象額 <= 1500000 Then
                            ' Example: 1,000,000 × 33.693 / 100 − 130,688 = 206,242, which the
                            ' truncation turns into 206,240.
                            txt源泉所得税(i).Text = 課税対象額 * 33.693 / 100 - 130688
                        End If

                        If 課税対象額 >= 1500001 Then
                            ' Example: 2,000,000 × 40.84 / 100 − 237,893 = 578,907, which the
                            ' truncation turns into 578,900.
                            txt源泉所得税(i).Text = 課税対象額 * 40.84 / 100 - 237893
                        End If

                        ' Truncates the tax to the 10-yen unit: 3,148.05 / 10 = 314.8, Int gives
                        ' 314, and × 10 gives 3,140. Math.Round on the already whole value changes
                        ' nothing.
                        txt源泉所得税(i).Text = Math.Round(Int(txt源泉所得税(i).Text / 10), 1) * 10

                        ' Example: a tax of 3,140, resident tax of 10,000 and 積立金 of 5,000 give
                        ' 18,140. An empty resident tax counts as 0.
                        txt税金等控除額の合計(i).Text = Val(txt源泉所得税(i).Text) + Val(txt住民税(i).Text) + Val(txt積立金(i).Text)

                        ' Int floors the social insurance sum, dropping any care premium fraction:
                        ' 43,150 + 18,140 = 61,290.
                        txt総控除額(i).Text = Int(txt社会保険料(i).Text) + Int(txt税金等控除額の合計(i).Text)

                        ' Example: 320,000 gross, 60,000 deductions, a 2,000 refund and no
                        ' shortfall give 262,000.
                        txt差引支給額(i).Text = Int(txt総支給額(i).Text) - Int(txt総控除額(i).Text) + Val(txt税還付(i).Text) - Val(txt年末調整不足額(i).Text)




                    Next


                End If

            End If

            合計()

            ' This pass rewrites every row field as "#,##0" text, so it must stay after all
            ' arithmetic and after 合計(). Val stops at the first comma, so a formatted box read
            ' again with Val gives 1 for "1,234".
            For i = 0 To Math.Min(9, データテーブル1.Rows.Count - 1)

                ' Each value is read back while its box still holds plain digits. An empty box
                ' reads as 0 and is then shown as "0". This pass covers only rows that have a pay
                ' record.
                Dim 就業値 As Decimal = Val(txt就業(i).Text)
                Dim 出勤値 As Decimal = Val(txt出勤(i).Text)
                Dim 有給休暇値 As Decimal = Val(txt有給(i).Text)
                Dim 特別値 As Decimal = Val(txt特別(i).Text)
                Dim 欠勤値 As Decimal = Val(txt欠勤(i).Text)
                Dim 遅刻値 As Decimal = Val(txt遅刻(i).Text)
                Dim 出勤時間値 As Decimal = Val(txt出勤時間(i).Text)
                Dim 残業値 As Decimal = Val(txt残業(i).Text)
                Dim 深夜値 As Decimal = Val(txt深夜(i).Text)
                Dim 休日値 As Decimal = Val(txt休日(i).Text)
                Dim 基本給値 As Decimal = Val(txt基本給(i).Text)
                Dim 時間外手当値 As Decimal = Val(txt時間外手当(i).Text)
                Dim 家族手当値 As Decimal = Val(txt家族手当(i).Text)
                Dim 業務手当値 As Decimal = Val(txt業務手当(i).Text)
                Dim 皆勤手当値 As Decimal = Val(txt皆勤手当(i).Text)
                Dim 役職手当値 As Decimal = Val(txt役職手当(i).Text)
                Dim 課税分交通費値 As Decimal = Val(txt課税分交通費(i).Text)
                Dim 非課税分交通費値 As Decimal = Val(txt非課税交通費(i).Text)
                Dim その他の非課税分値 As Decimal = Val(txtその他の非課税分(i).Text)
                Dim 健康保険料値 As Decimal = Val(txt健康保険料(i).Text)
                Dim 介護保険料値 As Decimal = Val(txt介護保険料(i).Text)
                Dim 厚生年金保険料値 As Decimal = Val(txt厚生年金保険料(i).Text)
                Dim 雇用保険料値 As Decimal = Val(txt雇用保険料(i).Text)
                Dim 社会保険料調整額値 As Decimal = Val(txt社会保険料調整額(i).Text)
                Dim 源泉所得税値 As Decimal = Val(txt源泉所得税(i).Text)
                Dim 住民税値 As Decimal = Val(txt住民税(i).Text)
                Dim 積立金値 As Decimal = Val(txt積立金(i).Text)
                Dim 税還付値 As Decimal = Val(txt税還付(i).Text)
                Dim 年末調整不足額値 As Decimal = Val(txt年末調整不足額(i).Text)
                Dim 課税対象額値 As Decimal = Val(txt課税対象額(i).Text)
                Dim 総支給額値 As Decimal = Val(txt総支給額(i).Text)
                Dim 税金等控除額の合計値 As Decimal = Val(txt税金等控除額の合計(i).Text)
                Dim 総控除額値 As Decimal = Val(txt総控除額(i).Text)
                Dim 社会保険料控除額の合計値 As Decimal = Val(txt社会保険料(i).Text)
                Dim 差引支給額値 As Decimal = Val(txt差引支給額(i).Text)
                Dim 基本給及び諸手当の合計値 As Decimal = Val(txt基本諸手当(i).Text)
                Dim 非課税分賃金の合計値 As Decimal = Val(txt非課税分賃金の合計(i).Text)

                ' The "#,##0" format adds the culture's group separator and rounds any fraction to
                ' a whole number, so 1234.6 is shown as "1,235".
                txt就業(i).Text = 就業値.ToString("#,##0")
                txt出勤(i).Text = 出勤値.ToString("#,##0")
                txt有給(i).Text = 有給休暇値.ToString("#,##0")
                txt特別(i).Text = 特別値.ToString("#,##0")
                txt欠勤(i).Text = 欠勤値.ToString("#,##0")
                txt遅刻(i).Text = 遅刻値.ToString("#,##0")
                txt出勤時間(i).Text = 出勤時間値.ToString("#,##0")
                txt残業(i).Text = 残業値.ToString("#,##0")
                txt深夜(i).Text = 深夜値.ToString("#,##0")
                txt休日(i).Text = 休日値.ToString("#,##0")
                txt基本給(i).Text = 基本給値.ToString("#,##0")
                txt時間外手当(i).Text = 時間外手当値.ToString("#,##0")
                txt家族手当(i).Text = 家族手当値.ToString("#,##0")
                txt業務手当(i).Text = 業務手当値.ToString("#,##0")
                txt皆勤手当(i).Text = 皆勤手当値.ToString("#,##0")
                txt役職手当(i).Text = 役職手当値.ToString("#,##0")
                txt課税分交通費(i).Text = 課税分交通費値.ToString("#,##0")
                txt非課税交通費(i).Text = 非課税分交通費値.ToString("#,##0")
                txtその他の非課税分(i).Text = その他の非課税分値.ToString("#,##0")
                txt健康保険料(i).Text = 健康保険料値.ToString("#,##0")
                txt介護保険料(i).Text = 介護保険料値.ToString("#,##0")
                txt厚生年金保険料(i).Text = 厚生年金保険料値.ToString("#,##0")
                txt雇用保険料(i).Text = 雇用保険料値.ToString("#,##0")
                txt社会保険料調整額(i).Text = 社会保険料調整額値.ToString("#,##0")
                txt源泉所得税(i).Text = 源泉所得税値.ToString("#,##0")
                txt住民税(i).Text = 住民税値.ToString("#,##0")
                txt積立金(i).Text = 積立金値.ToString("#,##0")
                txt税還付(i).Text = 税還付値.ToString("#,##0")
                txt年末調整不足額(i).Text = 年末調整不足額値.ToString("#,##0")
                txt課税対象額(i).Text = 課税対象額値.ToString("#,##0")
                txt総支給額(i).Text = 総支給額値.ToString("#,##0")
                txt税金等控除額の合計(i).Text = 税金等控除額の合計値.ToString("#,##0")
                txt総控除額(i).Text = 総控除額値.ToString("#,##0")
                txt社会保険料(i).Text = 社会保険料控除額の合計値.ToString("#,##0")
                txt差引支給額(i).Text = 差引支給額値.ToString("#,##0")
                txt基本諸手当(i).Text = 基本給及び諸手当の合計値.ToString("#,##0")
                txt非課税分賃金の合計(i).Text = 非課税分賃金の合計値.ToString("#,##0")

            Next


            ' These conversions throw InvalidCastException if 合計() leaves a total box empty or
            ' non-numeric.
            Dim 総支給額 As Decimal = ds.txt基本給合計.Text
            ' Each local holds the text of the box it is read from and is written back to that
            ' same box, even where the local's name differs. For example, 総支給額 holds the base pay
            ' total.
            Dim 控除合計 As Decimal = ds.txt時間外手当合計.Text
            Dim 差引支給額 As Decimal = ds.txt家族手当合計.Text
            Dim 業務手当合計 As Decimal = ds.txt業務手当合計.Text
            Dim 皆勤手当合計 As Decimal = ds.txt皆勤手当合計.Text
            Dim 役職手当合計 As Decimal = ds.txt役職手当合計.Text
            Dim 課税分交通費合計 As Decimal = ds.txt課税分交通費合計.Text
            Dim 非課税分交通費合計 As Decimal = ds.txt非課税分交通費合計.Text
            Dim その他の非課税分合計 As Decimal = ds.txtその他の非課税分合計.Text
            Dim 健康保険料合計 As Decimal = ds.txt健康保険料合計.Text
            Dim 介護保険料合計 As Decimal = ds.txt介護保険料合計.Text
            Dim 厚生年金保険料合計 As Decimal = ds.txt厚生年金保険料合計.Text
            Dim 雇用保険料合計 As Decimal = ds.txt雇用保険料合計.Text
            Dim 社会保険料調整額合計 As Decimal = ds.txt社会保険料調整額合計.Text
            Dim 源泉所得税合計 As Decimal = ds.txt源泉所得税合計.Text
            Dim 住民税合計 As Decimal = ds.txt住民税合計.Text
            Dim 積立金合計 As Decimal = ds.txt積立金合計.Text
            Dim 税還付合計 As Decimal = ds.txt税還付合計.Text
            Dim 年末調整不足額合計 As Decimal = ds.txt年末調整不足額合計.Text
            Dim 課税対象額合計 As Decimal = ds.txt課税対象額合計.Text
            Dim 総支給額合計 As Decimal = ds.txt総支給額合計.Text
            Dim 税金等控除額の合計の合計 As Decimal = ds.txt税金等控除額の合計の合計.Text
            Dim 支給控除差引払計の合計 As Decimal = ds.txt総控除額合計.Text
            Dim 社会保険料控除額の合計の合計 As Decimal = ds.txt社会保険料控除額の合計の合計.Text
            Dim 差引支給額合計 As Decimal = ds.txt差引支給額合計.Text
            Dim 基本給及び諸手当の合計の合計 As Decimal = ds.txt基本給及び諸手当の合計の合計.Text
            Dim 非課税分賃金の合計の合計 As Decimal = ds.txt非課税分賃金の合計の合計.Text


            ' Each total returns to the box it came from, now with group separators and no
            ' fraction, matching the row boxes above.
            ds.txt基本給合計.Text = 総支給額.ToString("#,##0")
            ds.txt時間外手当合計.Text = 控除合計.ToString("#,##0")
            ds.txt家族手当合計.Text = 差引支給額.ToString("#,##0")
            ds.txt業務手当合計.Text = 業務手当合計.ToString("#,##0")
            ds.txt皆勤手当合計.Text = 皆勤手当合計.ToString("#,##0")
            ds.txt役職手当合計.Text = 役職手当合計.ToString("#,##0")
            ds.txt課税分交通費合計.Text = 課税分交通費合計.ToString("#,##0")
            ds.txt非課税分交通費合計.Text = 非課税分交通費合計.ToString("#,##0")
            ds.txtその他の非課税分合計.Text = その他の非課税分合計.ToString("#,##0")
            ds.txt健康保険料合計.Text = 健康保険料合計.ToString("#,##0")
            ds.txt介護保険料合計.Text = 介護保険料合計.ToString("#,##0")
            ds.txt厚生年金保険料合計.Text = 厚生年金保険料合計.ToString("#,##0")
            ds.txt雇用保険料合計.Text = 雇用保険料合計.ToString("#,##0")
            ds.txt社会保険料調整額合計.Text = 社会保険料調整額合計.ToString("#,##0")
            ds.txt源泉所得税合計.Text = 源泉所得税合計.ToString("#,##0")
            ds.txt住民税合計.Text = 住民税合計.ToString("#,##0")
            ds.txt積立金合計.Text = 積立金合計.ToString("#,##0")
            ds.txt税還付合計.Text = 税還付合計.ToString("#,##0")
            ds.txt年末調整不足額合計.Text = 年末調整不足額合計.ToString("#,##0")
            ds.txt課税対象額合計.Text = 課税対象額合計.ToString("#,##0")
            ds.txt総支給額合計.Text = 総支給額合計.ToString("#,##0")
            ds.txt税金等控除額の合計の合計.Text = 税金等控除額の合計の合計.ToString("#,##0")
            ds.txt総控除額合計.Text = 支給控除差引払計の合計.ToString("#,##0")
            ds.txt社会保険料控除額の合計の合計.Text = 社会保険料控除額の合計の合計.ToString("#,##0")
            ds.txt差引支給額合計.Text = 差引支給額合計.ToString("#,##0")
            ds.txt基本給及び諸手当の合計の合計.Text = 基本給及び諸手当の合計の合計.ToString("#,##0")
            ds.txt非課税分賃金の合計の合計.Text = 非課税分賃金の合計の合計.ToString("#,##0")


        End If
        ' Only the local reference is cleared; the form instance itself remains.
        ds = Nothing

    End Sub

End Module
