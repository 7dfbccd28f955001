' Builds one page of a monthly payroll sheet from an Access database reached through Jet OLE DB.
' It reads the salary rows of one month and the service-performer list. When the fourth radio
' button is checked, it fills the ten sheet lines with the rows at positions 30 to 39, computing
' pay, premiums, withholding tax and net pay. It then calls 合計 and reformats every line and total
' box with thousands separators. The form's text boxes hold each intermediate value as text, and
' later steps read back what earlier steps wrote, so the loops must keep their order.
Partial Module 月別給与一覧表表示

    ''' <summary>
    ''' Takes its inputs from controls on two forms: the year-month combo and performer number on
    ''' 登録, and the month combo on 月別給与一覧表. Those controls must be filled before it is called. It
    ''' returns nothing. The only effect is on the text boxes of 月別給与一覧表.
    ''' </summary>
    Public Sub 表示4()

        'データベースへ接続します（パスは環境によって適宜変更してください）
        Dim cn As New OleDb.OleDbConnection _
           ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'SELECT文を準備します
        Dim da1 As New OleDb.OleDbDataAdapter _
           ("SELECT 給与.* FROM 給与" _
            & " WHERE 給与.実施年月 = ?" _
            & " ORDER BY 給与.WoID;", cn)
        ' OleDb binds parameters by position to the ? marker, so the name given here is not
        ' checked against the SQL. The value joins the first three characters of 登録's year-month
        ' combo text, a period, and this form's month combo text. For example, "X12.03" with month
        ' "07" gives "X12.07". It is passed as a string and must equal the stored 実施年月 exactly.
        da1.SelectCommand.Parameters.AddWithValue("実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)

        ' If no row matches the month, dt1 stays empty. The loop bounds below then run no
        ' iteration, and the sheet lines keep their previous text.
        Dim dt1 As New DataTable()
        'SELECTによって取得した内容を、ローカルコピーであるDataTableにコピー
        da1.Fill(dt1)

        ' This table has no month filter and is ordered by 整理番号. The loop pairs its rows with dt1
        ' by row position, not by WoID, so it must hold at least as many rows as the highest
        ' position used.
        Dim da5 As New OleDb.OleDbDataAdapter _
           ("SELECT * FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt5 As New DataTable()
        da5.Fill(dt5)

        ' Despite its name, this is reused as the counter of all three loops, each running over
        ' DataTable positions &H1E to &H27, that is 30 to 39.
        Dim WOID As Integer
        ' There is one array for each sheet column. Each array is filled inside the With block
        ' below, so that a line can be reached by index instead of by control name.
        Dim vbosinnen_氏名 As System.Windows.Forms.TextBox()
        Dim vbosinnen_就業日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_出勤日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_有給休暇日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_特別日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_欠勤日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_遅刻日数 As System.Windows.Forms.TextBox()
        Dim vbosinnen_出勤時間 As System.Windows.Forms.TextBox()
        Dim vbosinnen_残業時間 As System.Windows.Forms.TextBox()
        Dim vbosinnen_深夜残業時間 As System.Windows.Forms.TextBox()
        Dim vbosinnen_休日出勤時間 As System.Windows.Forms.TextBox()
        Dim vbosinnen_基本給 As System.Windows.Forms.TextBox()
        Dim vbosinnen_時間外手当 As System.Windows.Forms.TextBox()
        Dim vbosinnen_賞与 As System.Windows.Forms.TextBox()
        Dim vbosinnen_家族手当 As System.Windows.Forms.TextBox()
        Dim vbosinnen_業務手当 As System.Windows.Forms.TextBox()
        Dim vbosinnen_皆勤手当 As System.Windows.Forms.TextBox()
        Dim vbosinnen_役職手当 As System.Windows.Forms.TextBox()
        Dim vbosinnen_課税分交通費 As System.Windows.Forms.TextBox()
        Dim vbosinnen_基本給及び諸手当の合計 As System.Windows.Forms.TextBox()
        Dim vbosinnen_非課税分交通費 As System.Windows.Forms.TextBox()
        Dim vbosinnen_その他の非課税分 As System.Windows.Forms.TextBox()
        Dim vbosinnen_非課税分賃金の合計 As System.Windows.Forms.TextBox()
        Dim vbosinnen_健康保険料 As System.Windows.Forms.TextBox()
        Dim vbosinnen_介護保険料 As System.Windows.Forms.TextBox()
        Dim vbosinnen_厚生年金保険料 As System.Windows.Forms.TextBox()
        Dim vbosinnen_雇用保険料 As System.Windows.Forms.TextBox()
        Dim vbosinnen_社会保険料調整額 As System.Windows.Forms.TextBox()
        Dim vbosinnen_社会保険料控除額の合計 As System.Windows.Forms.TextBox()
        Dim vbosinnen_源泉所得税 As System.Windows.Forms.TextBox()
        Dim vbosinnen_住民税 As System.Windows.Forms.TextBox()
        Dim vbosinnen_積立金 As System.Windows.Forms.TextBox()
        Dim vbosinnen_税還付 As System.Windows.Forms.TextBox()
        Dim vbosinnen_年末調整不足額 As System.Windows.Forms.TextBox()
        Dim vbosinnen_課税対象額 As System.Windows.Forms.TextBox()
        Dim vbosinnen_総支給額 As System.Windows.Forms.TextBox()
        Dim vbosinnen_税金等控除額の合計 As System.Windows.Forms.TextBox()
        Dim vbosinnen_総控除額 As System.Windows.Forms.TextBox()
        Dim vbosinnen_差引支給額 As System.Windows.Forms.TextBox()
        ' Every member reference that starts with a dot below resolves to the default instance of
        ' the sheet form.
        With 月別給与一覧表
            ' Each control array holds the ten lines of the sheet at indices 0 to 9. The loop
            ' variable is the DataTable row position; less the page start, it is this index.
            vbosinnen_氏名 = New System.Windows.Forms.TextBox() {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}
            ' Element k of each array is the control numbered k+1. Changing the order inside the
            ' braces would send values to the wrong line.
            vbosinnen_就業日数 = New System.Windows.Forms.TextBox() {.txt就業1, .txt就業2, .txt就業3, .txt就業4, .txt就業5, .txt就業6, .txt就業7, .txt就業8, .txt就業9, .txt就業10}
            vbosinnen_出勤日数 = New System.Windows.Forms.TextBox() {.txt出勤1, .txt出勤2, .txt出勤3, .txt出勤4, .txt出勤5, .txt出勤6, .txt出勤7, .txt出勤8, .txt出勤9, .txt出勤10}
            vbosinnen_有給休暇日数 = New System.Windows.Forms.TextBox() {.txt有給休暇1, .txt有給休暇2, .txt有給休暇3, .txt有給休暇4, .txt有給休暇5, .txt有給休暇6, .txt有給休暇7, .txt有給休暇8, .txt有給休暇9, .txt有給休暇10}
            vbosinnen_特別日数 = New System.Windows.Forms.TextBox() {.txt特別1, .txt特別2, .txt特別3, .txt特別4, .txt特別5, .txt特別6, .txt特別7, .txt特別8, .txt特別9, .txt特別10}
            vbosinnen_欠勤日数 = New System.Windows.Forms.TextBox() {.txt欠勤1, .txt欠勤2, .txt欠勤3, .txt欠勤4, .txt欠勤5, .txt欠勤6, .txt欠勤7, .txt欠勤8, .txt欠勤9, .txt欠勤10}
            vbosinnen_遅刻日数 = New System.Windows.Forms.TextBox() {.txt遅刻1, .txt遅刻2, .txt遅刻3, .txt遅刻4, .txt遅刻5, .txt遅刻6, .txt遅刻7, .txt遅刻8, .txt遅刻9, .txt遅刻10}
            vbosinnen_出勤時間 = New System.Windows.Forms.TextBox() {.txt出勤時間1, .txt出勤時間2, .txt出勤時間3, .txt出勤時間4, .txt出勤時間5, .txt出勤時間6, .txt出勤時間7, .txt出勤時間8, .txt出勤時間9, .txt出勤時間10}
            vbosinnen_残業時間 = New System.Windows.Forms.TextBox() {.txt残業1, .txt残業2, .txt残業3, .txt残業4, .txt残業5, .txt残業6, .txt残業7, .txt残業8, .txt残業9, .txt残業10}
            vbosinnen_深夜残業時間 = New System.Windows.Forms.TextBox() {.txt深夜1, .txt深夜2, .txt深夜3, .txt深夜4, .txt深夜5, .txt深夜6, .txt深夜7, .txt深夜8, .txt深夜9, .txt深夜10}
            vbosinnen_休日出勤時間 = New System.Windows.Forms.TextBox() {.txt休日1, .txt休日2, .txt休日3, .txt休日4, .txt休日5, .txt休日6, .txt休日7, .txt休日8, .txt休日9, .txt休日10}
            vbosinnen_基本給 = New System.Windows.Forms.TextBox() {.txt基本給1, .txt基本給2, .txt基本給3, .txt基本給4, .txt基本給5, .txt基本給6, .txt基本給7, .txt基本給8, .txt基本給9, .txt基本給10}
            vbosinnen_時間外手当 = New System.Windows.Forms.TextBox() {.txt時間外手当1, .txt時間外手当2, .txt時間外手当3, .txt時間外手当4, .txt時間外手当5, .txt時間外手当6, .txt時間外手当7, .txt時間外手当8, .txt時間外手当9, .txt時間外手当10}
            vbosinnen_賞与 = New System.Windows.Forms.TextBox() {.txt賞与1, .txt賞与2, .txt賞与3, .txt賞与4, .txt賞与5, .txt賞与6, .txt賞与7, .txt賞与8, .txt賞与9, .txt賞与10}
            vbosinnen_家族手当 = New System.Windows.Forms.TextBox() {.txt家族手当1, .txt家族手当2, .txt家族手当3, .txt家族手当4, .txt家族手当5, .txt家族手当6, .txt家族手当7, .txt家族手当8, .txt家族手当9, .txt家族手当10}
            vbosinnen_業務手当 = New System.Windows.Forms.TextBox() {.txt業務手当1, .txt業務手当2, .txt業務手当3, .txt業務手当4, .txt業務手当5, .txt業務手当6, .txt業務手当7, .txt業務手当8, .txt業務手当9, .txt業務手当10}
            vbosinnen_皆勤手当 = New System.Windows.Forms.TextBox() {.txt皆勤手当1, .txt皆勤手当2, .txt皆勤手当3, .txt皆勤手当4, .txt皆勤手当5, .txt皆勤手当6, .txt皆勤手当7, .txt皆勤手当8, .txt皆勤手当9, .txt皆勤手当10}
            vbosinnen_役職手当 = New System.Windows.Forms.TextBox() {.txt役職手当1, .txt役職手当2, .txt役職手当3, .txt役職手当4, .txt役職手当5, .txt役職手当6, .txt役職手当7, .txt役職手当8, .txt役職手当9, .txt役職手当10}
            vbosinnen_課税分交通費 = New System.Windows.Forms.TextBox() {.txt課税分交通費1, .txt課税分交通費2, .txt課税分交通費3, .txt課税分交通費4, .txt課税分交通費5, .txt課税分交通費6, .txt課税分交通費7, .txt課税分交通費8, .txt課税分交通費9, .txt課税分交通費10}
            vbosinnen_基本給及び諸手当の合計 = New System.Windows.Forms.TextBox() {.txt基本給及び諸手当の合計1, .txt基本給及び諸手当の合計2, .txt基本給及び諸手当の合計3, .txt基本給及び諸手当の合計4, .txt基本給及び諸手当の合計5, .txt基本給及び諸手当の合計6, .txt基本給及び諸手当の合計7, .txt基本給及び諸手当の合計8, .txt基本給及び諸手当の合計9, .txt基本給及び諸手当の合計10}
            vbosinnen_非課税分交通費 = New System.Windows.Forms.TextBox() {.txt非課税分交通費1, .txt非課税分交通費2, .txt非課税分交通費3, .txt非課税分交通費4, .txt非課税分交通費5, .txt非課税分交通費6, .txt非課税分交通費7, .txt非課税分交通費8, .txt非課税分交通費9, .txt非課税分交通費10}
            vbosinnen_その他の非課税分 = New System.Windows.Forms.TextBox() {.txtその他の非課税分1, .txtその他の非課税分2, .txtその他の非課税分3, .txtその他の非課税分4, .txtその他の非課税分5, .txtその他の非課税分6, .txtその他の非課税分7, .txtその他の非課税分8, .txtその他の非課税分9, .txtその他の非課税分10}
            vbosinnen_非課税分賃金の合計 = New System.Windows.Forms.TextBox() {.txt非課税分賃金の合計1, .txt非課税分賃金の合計2, .txt非課税分賃金の合計3, .txt非課税分賃金の合計4, .txt非課税分賃金の合計5, .txt非課税分賃金の合計6, .txt非課税分賃金の合計7, .txt非課税分賃金の合計8, .txt非課税分賃金の合計9, .txt非課税分賃金の合計10}
            vbosinnen_健康保険料 = New System.Windows.Forms.TextBox() {.txt健康保険料1, .txt健康保険料2, .txt健康保険料3, .txt健康保険料4, .txt健康保険料5, .txt健康保険料6, .txt健康保険料7, .txt健康保険料8, .txt健康保険料9, .txt健康保険料10}
            vbosinnen_介護保険料 = New System.Windows.Forms.TextBox() {.txt介護保険料1, .txt介護保険料2, .txt介護保険料3, .txt介護保険料4, .txt介護保険料5, .txt介護保険料6, .txt介護保険料7, .txt介護保険料8, .txt介護保険料9, .txt介護保険料10}
            vbosinnen_厚生年金保険料 = New System.Windows.Forms.TextBox() {.txt厚生年金保険料1, .txt厚生年金保険料2, .txt厚生年金保険料3, .txt厚生年金保険料4, .txt厚生年金保険料5, .txt厚生年金保険料6, .txt厚生年金保険料7, .txt厚生年金保険料8, .txt厚生年金保険料9, .txt厚生年金保険料10}
            vbosinnen_雇用保険料 = New System.Windows.Forms.TextBox() {.txt雇用保険料1, .txt雇用保険料2, .txt雇用保険料3, .txt雇用保険料4, .txt雇用保険料5, .txt雇用保険料6, .txt雇用保険料7, .txt雇用保険料8, .txt雇用保険料9, .txt雇用保険料10}
            vbosinnen_社会保険料調整額 = New System.Windows.Forms.TextBox() {.txt社会保険料調整額1, .txt社会保険料調整額2, .txt社会保険料調整額3, .txt社会保険料調整額4, .txt社会保険料調整額5, .txt社会保険料調整額6, .txt社会保険料調整額7, .txt社会保険料調整額8, .txt社会保険料調整額9, .txt社会保険料調整額10}
            vbosinnen_社会保険料控除額の合計 = New System.Windows.Forms.TextBox() {.txt社会保険料控除額の合計1, .txt社会保険料控除額の合計2, .txt社会保険料控除額の合計3, .txt社会保険料控除額の合計4, .txt社会保険料控除額の合計5, .txt社会保険料控除額の合計6, .txt社会保険料控除額の合計7, .txt社会保険料控除額の合計8, .txt社会保険料控除額の合計9, .txt社会保険料控除額の合計10}
            vbosinnen_源泉所得税 = New System.Windows.Forms.TextBox() {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}
            vbosinnen_住民税 = New System.Windows.Forms.TextBox() {.txt住民税1, .txt住民税2, .txt住民税3, .txt住民税4, .txt住民税5, .txt住民税6, .txt住民税7, .txt住民税8, .txt住民税9, .txt住民税10}
            vbosinnen_積立金 = New System.Windows.Forms.TextBox() {.txt積立金1, .txt積立金2, .txt積立金3, .txt積立金4, .txt積立金5, .txt積立金6, .txt積立金7, .txt積立金8, .txt積立金9, .txt積立金10}
            vbosinnen_税還付 = New System.Windows.Forms.TextBox() {.txt税還付1, .txt税還付2, .txt税還付3, .txt税還付4, .txt税還付5, .txt税還付6, .txt税還付7, .txt税還付8, .txt税還付9, .txt税還付10}
            vbosinnen_年末調整不足額 = New System.Windows.Forms.TextBox() {.txt年末調整不足額1, .txt年末調整不足額2, .txt年末調整不足額3, .txt年末調整不足額4, .txt年末調整不足額5, .txt年末調整不足額6, .txt年末調整不足額7, .txt年末調整不足額8, .txt年末調整不足額9, .txt年末調整不足額10}
            vbosinnen_課税対象額 = New System.Windows.Forms.TextBox() {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}
            vbosinnen_総支給額 = New System.Windows.Forms.TextBox() {.txt総支給額1, .txt総支給額2, .txt総支給額3, .txt総支給額4, .txt総支給額5, .txt総支給額6, .txt総支給額7, .txt総支給額8, .txt総支給額9, .txt総支給額10}
            vbosinnen_税金等控除額の合計 = New System.Windows.Forms.TextBox() {.txt税金等控除額の合計1, .txt税金等控除額の合計2, .txt税金等控除額の合計3, .txt税金等控除額の合計4, .txt税金等控除額の合計5, .txt税金等控除額の合計6, .txt税金等控除額の合計7, .txt税金等控除額の合計8, .txt税金等控除額の合計9, .txt税金等控除額の合計10}
            vbosinnen_総控除額 = New System.Windows.Forms.TextBox() {.txt総控除額1, .txt総控除額2, .txt総控除額3, .txt総控除額4, .txt総控除額5, .txt総控除額6, .txt総控除額7, .txt総控除額8, .txt総控除額9, .txt総控除額10}
            vbosinnen_差引支給額 = New System.Windows.Forms.TextBox() {.txt差引支給額1, .txt差引支給額2, .txt差引支給額3, .txt差引支給額4, .txt差引支給額5, .txt差引支給額6, .txt差引支給額7, .txt差引支給額8, .txt差引支給額9, .txt差引支給額10}
            ' Everything below, including all the calculations, runs only when the fourth page is
            ' selected. Otherwise the method only reads the tables.
            ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
            Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", cn)
            ' Only the first row of this table is read, at the employment-premium line. It must
            ' therefore hold at least one row whenever page 4 is drawn.
            Dim dt雇用保険料率 As New DataTable
            da雇用保険料率.Fill(dt雇用保険料率)
            If .RadioButton4.Checked Then
                ' &H1E is 30 and &H27 is 39, so a page shows at most ten rows. If dt1 has 35 rows,
                ' the bound is Math.Min(39, 34) = 34. Positions 30 to 34 fill indices 0 to 4, and
                ' indices 5 to 9 keep whatever text they had. With 30 rows or fewer, the bound
                ' falls below 30 and the body never runs.
                For WOID = &H1E To Math.Min(&H27, dt1.Rows.Count - 1)
                    ' The name comes from the same position in dt5. It is correct only while both
                    ' tables list the performers in the same order.
                    vbosinnen_氏名(WOID - &H1E).Text = dt5.AsEnumerable()(WOID).Item("氏名").ToString
                    ' These fields are copied as raw text, and a null column becomes "". The third
                    ' loop converts every one of these boxes to Decimal, so each of these columns
                    ' needs a numeric value.
                    vbosinnen_就業日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("就業日数").ToString
                    vbosinnen_出勤日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("出勤日数").ToString
                    vbosinnen_有給休暇日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("有給休暇日数").ToString
                    vbosinnen_特別日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("特別日数").ToString
                    vbosinnen_欠勤日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("欠勤日数").ToString
                    vbosinnen_遅刻日数(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("遅刻日数").ToString
                    ' Val turns an empty or non-numeric value into 0 and ignores any trailing
                    ' text, so this box always holds a number.
                    vbosinnen_出勤時間(WOID - &H1E).Text = Val(dt1.AsEnumerable()(WOID).Item("出勤時間").ToString)
                    vbosinnen_残業時間(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("残業時間").ToString
                    vbosinnen_深夜残業時間(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("深夜残業時間").ToString
                    vbosinnen_休日出勤時間(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("休日出勤時間").ToString
                    ' Base pay is chosen by the last nonzero rate among the three lines. For
                    ' example, 基本給 250000 writes 250000. If 時給 is 1200 with 出勤時間 160, 192000
                    ' replaces it. If 日給 8000 is also set with 出勤日数 20, 160000 replaces that. When
                    ' all three are zero, the box keeps its previous text.
                    If Val(dt1.AsEnumerable()(WOID).Item("基本給").ToString) <> 0 Then vbosinnen_基本給(WOID - &H1E).Text = Int(dt1.AsEnumerable()(WOID).Item("基本給").ToString)
                    If Val(dt1.AsEnumerable()(WOID).Item("時給").ToString) <> 0 Then vbosinnen_基本給(WOID - &H1E).Text = Val(dt1.AsEnumerable()(WOID).Item("出勤時間").ToString) * Int(dt1.AsEnumerable()(WOID).Item("時給").ToString)
                    If Val(dt1.AsEnumerable()(WOID).Item("日給").ToString) <> 0 Then vbosinnen_基本給(WOID - &H1E).Text = Val(dt1.AsEnumerable()(WOID).Item("出勤日数").ToString) * Int(dt1.AsEnumerable()(WOID).Item("日給").ToString)
                    ' Overtime pay is the sum of each rate times the hours just written above,
                    ' truncated by Int. For example, 1500 × 10 + 1875 × 2 + 1750 × 0 = 18750. A
                    ' fractional total such as 4687.5 becomes 4687.
                    vbosinnen_時間外手当(WOID - &H1E).Text = Int(Val(dt1.AsEnumerable()(WOID).Item("残業単価").ToString) * Val(vbosinnen_残業時間(WOID - &H1E).Text) + Val(dt1.AsEnumerable()(WOID).Item("深夜残業単価").ToString) * Val(vbosinnen_深夜残業時間(WOID - &H1E).Text) + Val(dt1.AsEnumerable()(WOID).Item("休日残業単価").ToString) * Val(vbosinnen_休日出勤時間(WOID - &H1E).Text))
                    vbosinnen_賞与(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("賞与").ToString
                    vbosinnen_家族手当(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("家族手当").ToString
                    vbosinnen_業務手当(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("業務手当").ToString
                    vbosinnen_皆勤手当(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("皆勤手当").ToString
                    vbosinnen_役職手当(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("役職手当").ToString
                    vbosinnen_課税分交通費(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("課税分交通費").ToString
                    vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text = Val(vbosinnen_基本給(WOID - &H1E).Text) + Int(vbosinnen_時間外手当(WOID - &H1E).Text) + Val(vbosinnen_賞与(WOID - &H1E).Text) + Val(vbosinnen_家族手当(WOID - &H1E).Text) + Val(vbosinnen_業務手当(WOID - &H1E).Text) + Val(vbosinnen_皆勤手当(WOID - &H1E).Text) + Val(vbosinnen_役職手当(WOID - &H1E).Text) + Val(vbosinnen_課税分交通費(WOID - &H1E).Text)
                    ' Truncates the amount to tens. For example, 12345 → 1234.5 → 1234 → 12340. An
                    ' empty value becomes 0.
                    vbosinnen_非課税分交通費(WOID - &H1E).Text = Int(Val(dt1.AsEnumerable()(WOID).Item("非課税分交通費").ToString) / 10) * 10
                    ' A null column gives "" through ToString. This line and the three similar
                    ' ones below write 0 in that case, so later sums and conversions see a number.
                    If dt1.AsEnumerable()(WOID).Item("その他の非課税分").ToString <> "" Then vbosinnen_その他の非課税分(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("その他の非課税分").ToString Else vbosinnen_その他の非課税分(WOID - &H1E).Text = 0
                    ' Int removes any fraction by rounding down, so the adjustment is always a
                    ' whole number.
                    If dt1.AsEnumerable()(WOID).Item("社会保険料調整額").ToString <> "" Then vbosinnen_社会保険料調整額(WOID - &H1E).Text = Int(dt1.AsEnumerable()(WOID).Item("社会保険料調整額").ToString) Else vbosinnen_社会保険料調整額(WOID - &H1E).Text = 0
                    vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text = Val(vbosinnen_健康保険料(WOID - &H1E).Text) + Val(vbosinnen_介護保険料(WOID - &H1E).Text) + Val(vbosinnen_厚生年金保険料(WOID - &H1E).Text) + Val(vbosinnen_雇用保険料(WOID - &H1E).Text) + Val(vbosinnen_社会保険料調整額(WOID - &H1E).Text)
                    ' Resident tax is taken as stored from the 住民税第２回目以降 column. Unlike the lines
                    ' around it, an empty value is not replaced with 0 here.
                    vbosinnen_住民税(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("住民税第２回目以降").ToString
                    If dt1.AsEnumerable()(WOID).Item("積立金").ToString <> "" Then vbosinnen_積立金(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("積立金").ToString Else vbosinnen_積立金(WOID - &H1E).Text = 0
                    If dt1.AsEnumerable()(WOID).Item("税還付").ToString <> "" Then vbosinnen_税還付(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("税還付").ToString Else vbosinnen_税還付(WOID - &H1E).Text = 0
                    If dt1.AsEnumerable()(WOID).Item("年末調整不足額").ToString <> "" Then vbosinnen_年末調整不足額(WOID - &H1E).Text = dt1.AsEnumerable()(WOID).Item("年末調整不足額").ToString Else vbosinnen_年末調整不足額(WOID - &H1E).Text = 0
                Next WOID

                Dim da4 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn)
                da4.SelectCommand.Parameters.AddWithValue("整理番号", Val(登録.txt実施者整理番号.Text))
                Dim dt4 As New DataTable()
                da4.Fill(dt4)
                Dim da2 As New OleDb.OleDbDataAdapter _
                         ("SELECT 基本データ.* FROM 基本データ", cn)
                ' Each row of the loop below takes the standard monthly remuneration of the dt2 row of
                ' its own WoID, which must exist.
                Dim dt2 As New DataTable()
                da2.Fill(dt2)
                ' The remuneration goes through Val into the Select text. It must match a 標準報酬月額 in
                ' the table exactly. With no match, the premium line below fails whenever the
                ' remuneration is above zero.
                Dim da7 As New OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", cn)
                Dim dt7 As New DataTable()
                da7.Fill(dt7)
                ' The pension table follows the same rule as the health table. A positive
                ' 厚生年金保険標準報酬月額 must exactly equal one 標準報酬月額 in it.
                Dim da8 As New OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", cn)
                Dim dt8 As New DataTable()
                da8.Fill(dt8)
                ' This loop starts only after the first loop has filled every line. It reads the
                ' boxes that loop wrote, plus dt2, dt7, dt8 and the employment rate, and reads no
                ' pay field from dt1 again.
                For WOID = &H1E To Math.Min(&H27, dt1.Rows.Count - 1)
                    ' Only the first row the filter returns is used, so any further rows with the
                    ' same WoID are ignored.
                    Dim 基本 As DataRow = dt2.Select("WoID=" & Val(dt1(WOID)("WoID").ToString))(0)
                    ' The health premium is read from the column for members outside the
                    ' nursing-care category. The nursing-care part is computed separately on the
                    ' next line and added into the social-insurance total.
                    If Val(基本.Item("健康保険標準報酬月額").ToString) > 0 Then vbosinnen_健康保険料(WOID - &H1E).Text = dt7.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0).Item("介護保険第2号被保険者非該当被保険者負担分").ToString Else vbosinnen_健康保険料(WOID - &H1E).Text = 0
                    ' The nursing-care premium is 10/1000 of the health insurance standard monthly
                    ' remuneration. For example, 300,000 gives 3,000, and 123,456 gives 1,234.56,
                    ' which is only rounded when it is formatted for display. An empty
                    ' remuneration gives 0 through Val. A row whose 介護保険40歳以上65歳未満に該当 is
                    ' not set pays none, as on page 1.
                    vbosinnen_介護保険料(WOID - &H1E).Text = IIf(基本.Item("介護保険40歳以上65歳未満に該当") <> True, 0, (IIf(IsDBNull(基本.Item("健康保険標準報酬月額").ToString), 0, Val(基本.Item("健康保険標準報酬月額").ToString)) * 10) / 1000)
                    ' The employee share is read as text from the matching row. A remuneration of
                    ' zero or less writes 0 without looking up the table.
                    If Val(基本.Item("厚生年金保険標準報酬月額").ToString) > 0 Then vbosinnen_厚生年金保険料(WOID - &H1E).Text = dt8.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0).Item("被保険者負担額").ToString Else vbosinnen_厚生年金保険料(WOID - &H1E).Text = 0
                    ' Recomputes the taxable pay sum. Int is used on 基本給, 時間外手当, 業務手当 and 皆勤手当, so
                    ' those boxes must hold numeric text, while Val lets the others be empty. For
                    ' example, 200000 + 18750 + 0 + 10000 + 5000 + 3000 + 0 + 0 = 236750.
                    vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text = Int(vbosinnen_基本給(WOID - &H1E).Text) + Int(vbosinnen_時間外手当(WOID - &H1E).Text) + Val(vbosinnen_賞与(WOID - &H1E).Text) + Val(vbosinnen_家族手当(WOID - &H1E).Text) + Int(vbosinnen_業務手当(WOID - &H1E).Text) + Int(vbosinnen_皆勤手当(WOID - &H1E).Text) + Val(vbosinnen_役職手当(WOID - &H1E).Text) + Val(vbosinnen_課税分交通費(WOID - &H1E).Text)
                    ' Adds the two non-taxable parts. For example, a truncated 12340 plus 0 gives
                    ' 12340.
                    vbosinnen_非課税分賃金の合計(WOID - &H1E).Text = Val(vbosinnen_非課税分交通費(WOID - &H1E).Text) + Val(vbosinnen_その他の非課税分(WOID - &H1E).Text)
                    ' Gross pay is the taxable sum plus the non-taxable sum. For example, 236750 +
                    ' 12340 = 249090.
                    vbosinnen_総支給額(WOID - &H1E).Text = Int(vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text) + Val(vbosinnen_非課税分賃金の合計(WOID - &H1E).Text)
                    vbosinnen_雇用保険料(WOID - &H1E).Text = Int(vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                    ' For example, health 12000, nursing 0, pension 22000, employment 1420.5 and
                    ' adjustment 0 total 35420.5.
                    vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text = Val(vbosinnen_健康保険料(WOID - &H1E).Text) + Val(vbosinnen_介護保険料(WOID - &H1E).Text) + Val(vbosinnen_厚生年金保険料(WOID - &H1E).Text) + Val(vbosinnen_雇用保険料(WOID - &H1E).Text) + Val(vbosinnen_社会保険料調整額(WOID - &H1E).Text)
                    ' For example, 236750 − 35420.5 = 201329.5. Because the premiums can carry
                    ' fractions, this amount can carry them too.
                    vbosinnen_課税対象額(WOID - &H1E).Text = Int(vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text) - Val(vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text)
                    ' Each band applies its own rate and offset, then Int(x / 10 + 0.5) × 10
                    ' rounds to the nearest 10 with halves going up. For example, 201329.5 falls
                    ' in the 162501 to 275000 band: 201329.5 × 0.1021 − 8296 = 12259.74, which
                    ' gives 12260. A fractional amount between two bands, such as 162500.5,
                    ' matches no band and yields "".
                    vbosinnen_源泉所得税(WOID - &H1E).Text = IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) <= 162500, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.05105) / 10 + 0.5) * 10, IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) >= 162501 And Val(vbosinnen_課税対象額(WOID - &H1E).Text) <= 275000, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.1021 - 8296) / 10 + 0.5) * 10, IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) >= 275001 And Val(vbosinnen_課税対象額(WOID - &H1E).Text) <= 579166, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.2042 - 36374) / 10 + 0.5) * 10, IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) >= 579167 And Val(vbosinnen_課税対象額(WOID - &H1E).Text) <= 750000, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.23483 - 54113) / 10 + 0.5) * 10, IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) >= 750001 And Val(vbosinnen_課税対象額(WOID - &H1E).Text) <= 1500000, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.33693 - 130668) / 10 + 0.5) * 10, IIf(Val(vbosinnen_課税対象額(WOID - &H1E).Text) >= 1500001, Int((Val(vbosinnen_課税対象額(WOID - &H1E).Text) * 0.4084 - 237893) / 10 + 0.5) * 10, ""))))))
                    ' For example, tax 12260 plus resident tax 10000 plus savings 0 gives 22260.
                    vbosinnen_税金等控除額の合計(WOID - &H1E).Text = Val(vbosinnen_源泉所得税(WOID - &H1E).Text) + Val(vbosinnen_住民税(WOID - &H1E).Text) + Val(vbosinnen_積立金(WOID - &H1E).Text)
                    ' For example, 35420.5 + 22260 = 57680.5.
                    vbosinnen_総控除額(WOID - &H1E).Text = Val(vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text) + Val(vbosinnen_税金等控除額の合計(WOID - &H1E).Text)
                    ' Int drops the fraction of the deduction total before subtracting. For
                    ' example, 249090 − 57680 + 0 − 0 = 191410, while the deduction box itself
                    ' still holds 57680.5.
                    vbosinnen_差引支給額(WOID - &H1E).Text = Int(vbosinnen_総支給額(WOID - &H1E).Text) - Int(vbosinnen_総控除額(WOID - &H1E).Text) + Val(vbosinnen_税還付(WOID - &H1E).Text) - Val(vbosinnen_年末調整不足額(WOID - &H1E).Text)
                Next WOID
                合計()

                ' Formatting must come last. Val stops at the first comma, so Val("191,410") gives
                ' 191, and any calculation that reads these boxes with Val after this loop would
                ' be wrong.
                For WOID = &H1E To Math.Min(&H27, dt1.Rows.Count - 1)
                    ' Each assignment below converts box text to Decimal implicitly. An empty or
                    ' non-numeric text throws at that line, so every listed box must hold a number
                    ' here.
                    Dim tk0, tk1, tk3, tk8, tk11, tk12, tk13, tk14, tk15, tk18, tk19, tk20, tk22, tk23, tk24, tk25, tk26, tk28, tk29, tk2, tk4, tk5, tk6, tk7, tk9, tk10, tk16, tk17, tk27, tk30, tk31, tk32, tk35, tk39, tk40, tk41, tk42 As Decimal
                    tk1 = vbosinnen_就業日数(WOID - &H1E).Text
                    tk0 = vbosinnen_出勤日数(WOID - &H1E).Text
                    tk3 = vbosinnen_有給休暇日数(WOID - &H1E).Text
                    tk8 = vbosinnen_特別日数(WOID - &H1E).Text
                    tk11 = vbosinnen_欠勤日数(WOID - &H1E).Text
                    tk12 = vbosinnen_遅刻日数(WOID - &H1E).Text
                    tk13 = vbosinnen_出勤時間(WOID - &H1E).Text
                    tk14 = vbosinnen_残業時間(WOID - &H1E).Text
                    tk15 = vbosinnen_深夜残業時間(WOID - &H1E).Text
                    tk18 = vbosinnen_休日出勤時間(WOID - &H1E).Text
                    tk19 = vbosinnen_基本給(WOID - &H1E).Text
                    tk20 = vbosinnen_時間外手当(WOID - &H1E).Text
                    tk22 = vbosinnen_家族手当(WOID - &H1E).Text
                    tk23 = vbosinnen_業務手当(WOID - &H1E).Text
                    tk24 = vbosinnen_皆勤手当(WOID - &H1E).Text
                    tk25 = vbosinnen_役職手当(WOID - &H1E).Text
                    tk26 = vbosinnen_課税分交通費(WOID - &H1E).Text
                    tk27 = vbosinnen_非課税分交通費(WOID - &H1E).Text
                    tk28 = vbosinnen_その他の非課税分(WOID - &H1E).Text
                    tk29 = vbosinnen_健康保険料(WOID - &H1E).Text
                    tk2 = vbosinnen_介護保険料(WOID - &H1E).Text
                    tk4 = vbosinnen_厚生年金保険料(WOID - &H1E).Text
                    tk5 = vbosinnen_雇用保険料(WOID - &H1E).Text
                    tk6 = vbosinnen_社会保険料調整額(WOID - &H1E).Text
                    tk7 = vbosinnen_源泉所得税(WOID - &H1E).Text
                    tk9 = vbosinnen_住民税(WOID - &H1E).Text
                    tk10 = vbosinnen_積立金(WOID - &H1E).Text
                    tk16 = vbosinnen_税還付(WOID - &H1E).Text
                    tk17 = vbosinnen_年末調整不足額(WOID - &H1E).Text
                    tk30 = vbosinnen_課税対象額(WOID - &H1E).Text
                    tk31 = vbosinnen_総支給額(WOID - &H1E).Text
                    tk32 = vbosinnen_税金等控除額の合計(WOID - &H1E).Text
                    tk35 = vbosinnen_総控除額(WOID - &H1E).Text
                    tk39 = vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text
                    tk40 = vbosinnen_差引支給額(WOID - &H1E).Text
                    tk41 = vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text
                    tk42 = vbosinnen_非課税分賃金の合計(WOID - &H1E).Text

                    ' "#,##0" inserts the current culture's group separator and shows no decimals.
                    ' For example, 236750 becomes "236,750", and 1420.5 is rounded to a whole
                    ' number.
                    vbosinnen_就業日数(WOID - &H1E).Text = tk1.ToString("#,##0")
                    vbosinnen_出勤日数(WOID - &H1E).Text = tk0.ToString("#,##0")
                    vbosinnen_有給休暇日数(WOID - &H1E).Text = tk3.ToString("#,##0")
                    vbosinnen_特別日数(WOID - &H1E).Text = tk8.ToString("#,##0")
                    vbosinnen_欠勤日数(WOID - &H1E).Text = tk11.ToString("#,##0")
                    vbosinnen_遅刻日数(WOID - &H1E).Text = tk12.ToString("#,##0")
                    vbosinnen_出勤時間(WOID - &H1E).Text = tk13.ToString("#,##0")
                    vbosinnen_残業時間(WOID - &H1E).Text = tk14.ToString("#,##0")
                    vbosinnen_深夜残業時間(WOID - &H1E).Text = tk15.ToString("#,##0")
                    vbosinnen_休日出勤時間(WOID - &H1E).Text = tk18.ToString("#,##0")
                    vbosinnen_基本給(WOID - &H1E).Text = tk19.ToString("#,##0")
                    vbosinnen_時間外手当(WOID - &H1E).Text = tk20.ToString("#,##0")
                    vbosinnen_家族手当(WOID - &H1E).Text = tk22.ToString("#,##0")
                    vbosinnen_業務手当(WOID - &H1E).Text = tk23.ToString("#,##0")
                    vbosinnen_皆勤手当(WOID - &H1E).Text = tk24.ToString("#,##0")
                    vbosinnen_役職手当(WOID - &H1E).Text = tk25.ToString("#,##0")
                    vbosinnen_課税分交通費(WOID - &H1E).Text = tk26.ToString("#,##0")
                    vbosinnen_非課税分交通費(WOID - &H1E).Text = tk27.ToString("#,##0")
                    vbosinnen_その他の非課税分(WOID - &H1E).Text = tk28.ToString("#,##0")
                    vbosinnen_健康保険料(WOID - &H1E).Text = tk29.ToString("#,##0")
                    vbosinnen_介護保険料(WOID - &H1E).Text = tk2.ToString("#,##0")
                    vbosinnen_厚生年金保険料(WOID - &H1E).Text = tk4.ToString("#,##0")
                    vbosinnen_雇用保険料(WOID - &H1E).Text = tk5.ToString("#,##0")
                    vbosinnen_社会保険料調整額(WOID - &H1E).Text = tk6.ToString("#,##0")
                    vbosinnen_源泉所得税(WOID - &H1E).Text = tk7.ToString("#,##0")
                    vbosinnen_住民税(WOID - &H1E).Text = tk9.ToString("#,##0")
                    vbosinnen_積立金(WOID - &H1E).Text = tk10.ToString("#,##0")
                    vbosinnen_税還付(WOID - &H1E).Text = tk16.ToString("#,##0")
                    vbosinnen_年末調整不足額(WOID - &H1E).Text = tk17.ToString("#,##0")
                    vbosinnen_課税対象額(WOID - &H1E).Text = tk30.ToString("#,##0")
                    vbosinnen_総支給額(WOID - &H1E).Text = tk31.ToString("#,##0")
                    vbosinnen_税金等控除額の合計(WOID - &H1E).Text = tk32.ToString("#,##0")
                    vbosinnen_総控除額(WOID - &H1E).Text = tk35.ToString("#,##0")
                    vbosinnen_社会保険料控除額の合計(WOID - &H1E).Text = tk39.ToString("#,##0")
                    vbosinnen_差引支給額(WOID - &H1E).Text = tk40.ToString("#,##0")
                    vbosinnen_基本給及び諸手当の合計(WOID - &H1E).Text = tk41.ToString("#,##0")
                    vbosinnen_非課税分賃金の合計(WOID - &H1E).Text = tk42.ToString("#,##0")
                Next WOID

                ' The total boxes get the same convert-then-format treatment as the line boxes. It
                ' reads whatever 合計 left in them.
                Dim ta1, ta2, ta3, ta4, ta5, ta6, ta7, ta8, ta9, ta10, ta11, ta12, ta13, ta14, ta29, ta15, ta18, ta19, ta20, ta21, ta32, ta22, ta23, ta24, ta25, ta30, ta31 As Decimal
                ta1 = .txt基本給合計.Text
                ta2 = .txt時間外手当合計.Text
                ta3 = .txt家族手当合計.Text
                ta4 = .txt業務手当合計.Text
                ta30 = .txt皆勤手当合計.Text
                ta31 = .txt役職手当合計.Text
                ta5 = .txt課税分交通費合計.Text
                ta6 = .txt非課税分交通費合計.Text
                ta7 = .txtその他の非課税分合計.Text
                ta8 = .txt健康保険料合計.Text
                ta9 = .txt介護保険料合計.Text
                ta10 = .txt厚生年金保険料合計.Text
                ta11 = .txt雇用保険料合計.Text
                ta12 = .txt社会保険料調整額合計.Text
                ta13 = .txt源泉所得税合計.Text
                ta14 = .txt住民税合計.Text
                ta29 = .txt積立金合計.Text
                ta15 = .txt税還付合計.Text
                ta18 = .txt年末調整不足額合計.Text
                ta19 = .txt課税対象額合計.Text
                ta20 = .txt総支給額合計.Text
                ta21 = .txt税金等控除額の合計の合計.Text
                ta32 = .txt総控除額合計.Text
                ta22 = .txt社会保険料控除額の合計の合計.Text
                ta23 = .txt差引支給額合計.Text
                ta24 = .txt基本給及び諸手当の合計の合計.Text
                ta25 = .txt非課税分賃金の合計の合計.Text

                ' After this, the totals hold separators as well, so none of them can be read back
                ' with Val.
                .txt基本給合計.Text = ta1.ToString("#,##0")
                .txt時間外手当合計.Text = ta2.ToString("#,##0")
                .txt家族手当合計.Text = ta3.ToString("#,##0")
                .txt業務手当合計.Text = ta4.ToString("#,##0")
                .txt皆勤手当合計.Text = ta30.ToString("#,##0")
                .txt役職手当合計.Text = ta31.ToString("#,##0")
                .txt課税分交通費合計.Text = ta5.ToString("#,##0")
                .txt非課税分交通費合計.Text = ta6.ToString("#,##0")
                .txtその他の非課税分合計.Text = ta7.ToString("#,##0")
                .txt健康保険料合計.Text = ta8.ToString("#,##0")
                .txt介護保険料合計.Text = ta9.ToString("#,##0")
                .txt厚生年金保険料合計.Text = ta10.ToString("#,##0")
                .txt雇用保険料合計.Text = ta11.ToString("#,##0")
                .txt社会保険料調整額合計.Text = ta12.ToString("#,##0")
                .txt源泉所得税合計.Text = ta13.ToString("#,##0")
                .txt住民税合計.Text = ta14.ToString("#,##0")
                .txt積立金合計.Text = ta29.ToString("#,##0")
                .txt税還付合計.Text = ta15.ToString("#,##0")
                .txt年末調整不足額合計.Text = ta18.ToString("#,##0")
                .txt課税対象額合計.Text = ta19.ToString("#,##0")
                .txt総支給額合計.Text = ta20.ToString("#,##0")
                .txt税金等控除額の合計の合計.Text = ta21.ToString("#,##0")
                .txt総控除額合計.Text = ta32.ToString("#,##0")
                .txt社会保険料控除額の合計の合計.Text = ta22.ToString("#,##0")
                .txt差引支給額合計.Text = ta23.ToString("#,##0")
                .txt基本給及び諸手当の合計の合計.Text = ta24.ToString("#,##0")
                .txt非課税分賃金の合計の合計.Text = ta25.ToString("#,##0")
            End If
        End With

    End Sub

End Module
