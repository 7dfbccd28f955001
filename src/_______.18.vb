Imports System.Data.OleDb

Partial Public Class 給与明細書
    Inherits Form

    '前の社員の給与明細書を表示するメソッド
    Private Sub cmdPrevious_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrevious.Click

        '宣言
        Dim arr氏名(9) As TextBox               '氏名表示コントロールを配列で指定
        ' Each array has ten slots, 0 to 9, one per row of the monthly list; slot i holds the
        ' control for employee code i+1.
        Dim arr就業(9) As TextBox               '就業表示コントロールを配列で指定
        ' arr出勤 holds the list's attendance-day boxes, and arr出勤時間 further down holds its
        ' attendance-hour boxes. The loop copies them into different payslip fields, so keep the
        ' two apart when adding or moving columns.
        Dim arr出勤(9) As TextBox               '出勤表示コントロールを配列で指定
        Dim arr有給休暇(9) As TextBox           '有給休暇表示コントロールを配列で指定
        Dim arr特別(9) As TextBox               '特別表示コントロールを配列で指定
        Dim arr欠勤(9) As TextBox               '欠勤表示コントロールを配列で指定
        Dim arr遅刻(9) As TextBox               '遅刻表示コントロールを配列で指定
        Dim arr出勤時間(9) As TextBox           '出勤時間表示コントロールを配列で指定
        Dim arr残業(9) As TextBox               '残業表示コントロールを配列で指定
        Dim arr深夜(9) As TextBox               '深夜表示コントロールを配列で指定
        Dim arr休日(9) As TextBox               '休日出勤表示コントロールを配列で指定
        ' The amount arrays from arr基本給 onward are read with Int in the loop, so a blank box
        ' throws. arr賞与 is the one amount array read with Val instead.
        Dim arr基本給(9) As TextBox             '基本給表示コントロールを配列で指定
        Dim arr時間外手当(9) As TextBox         '時間外手当表示コントロールを配列で指定
        Dim arr賞与(9) As TextBox               '賞与表示コントロールを配列で指定
        Dim arr家族手当(9) As TextBox           '家族手当表示コントロールを配列で指定
        Dim arr業務手当(9) As TextBox           '業務手当表示コントロールを配列で指定
        Dim arr皆勤手当(9) As TextBox           '皆勤手当表示コントロールを配列で指定
        Dim arr役職手当(9) As TextBox           '役職手当表示コントロールを配列で指定
        Dim arr課税分交通費(9) As TextBox       '課税分交通費表示コントロールを配列で指定
        Dim arr基本給及び諸手当の合計(9) As TextBox    '基本給及び諸手当の合計表示コントロールを配列で指定
        Dim arr非課税分交通費(9) As TextBox     '非課税分交通費表示コントロールを配列で指定
        Dim arrその他非課税分(9) As TextBox     'その他非課税分表示コントロールを配列で指定
        Dim arr総支給額(9) As TextBox           '総支給額表示コントロールを配列で指定
        Dim arr健康保険料(9) As TextBox         '健康保険料表示コントロールを配列で指定
        Dim arr介護保険料(9) As TextBox         '介護保険料表示コントロールを配列で指定
        Dim arr厚生年金保険料(9) As TextBox     '厚生年金保険料表示コントロールを配列で指定
        Dim arr雇用保険料(9) As TextBox         '雇用保険料表示コントロールを配列で指定
        Dim arr社会保険料調整額(9) As TextBox   '社会保険料調整額表示コントロールを配列で指定
        Dim arr社会保険料控除額の合計(9) As TextBox    '社会保険料控除額の合計表示コントロールを配列で指定
        Dim arr源泉所得税(9) As TextBox         '源泉所得税表示コントロールを配列で指定
        Dim arr住民税(9) As TextBox             '住民税表示コントロールを配列で指定
        Dim arr積立金(9) As TextBox             '積立金表示コントロールを配列で指定
        Dim arr税還付(9) As TextBox             '税還付表示コントロールを配列で指定
        Dim arr年末調整不足額(9) As TextBox     '年末調整不足額表示コントロールを配列で指定
        Dim arr税金等控除額の合計(9) As TextBox    '税金等控除額の合計表示コントロールを配列で指定
        Dim arr総控除額(9) As TextBox           '総控除額表示コントロールを配列で指定
        Dim arr差引支給額(9) As TextBox         '差引支給額表示コントロールを配列で指定
        ' The order of these declarations does not matter. Only the slot-to-control assignments
        ' below decide which list row a payslip field reads.
        Dim arr課税対象額(9) As TextBox         '課税対象額コントロールを配列で指定
        Dim arr非課税分賃金の合計(9) As TextBox    '非課税分賃金の合計表示コントロールを配列で指定

        ' Sqlcon is never opened explicitly here. Each Fill call opens it when it is closed and
        ' closes it again afterwards, so the two queries open the database separately.
        Dim Sqlcon As OleDbConnection       ' MDB に接続

        Dim Dsyain As OleDbDataAdapter      '社員テーブルのデータアダプタを格納
        ' Dtyain holds every staff row in 整理番号 order. The Compute lookups for the previous code
        ' and the slot match in the loop both run against this in-memory copy, not the database.
        Dim Dtyain As DataTable             '社員テーブルのデータテーブルを格納

        Dim Dsyouyo As OleDbDataAdapter     '給与テーブルのデータアダプタを格納
        ' Dtyouyo holds the pay rows for one period and one employee code. It can be empty, and
        ' only its first row is ever read.
        Dim Dtyouyo As DataTable             '給与テーブルのデータテーブルを格納

        '変数
        Dim i As Integer

        '基本給変数
        Dim T基本給 As Decimal

        '賞与
        Dim T賞与 As Decimal

        '時間外手当
        Dim T時間外手当 As Decimal

        '家族手当
        Dim T家族手当 As Decimal

        '業務手当
        Dim T業務手当 As Decimal

        '役職手当
        Dim T役職手当 As Decimal

        '皆勤手当
        Dim T皆勤手当 As Decimal

        '課税分交通費
        Dim T課税分交通費 As Decimal

        '非課税分交通費
        Dim T非課税分交通費 As Decimal

        'その他非課税額
        Dim Tその他非課税額 As Decimal

        '非課税額計
        Dim T非課税額計 As Decimal

        '総支給額
        Dim T総支給額 As Decimal

        '健康保険料
        Dim T健康保険料 As Decimal

        '介護保険料
        Dim T介護保険料 As Decimal

        '厚生年金保険料
        Dim T厚生年金保険料 As Decimal

        '雇用保険料
        Dim T雇用保険料 As Decimal

        '社会保険料合計
        Dim T社会保険料合計 As Decimal

        '課税対象額
        Dim T課税対象額 As Decimal

        '源泉所得税
        Dim T源泉所得税 As Decimal

        '住民税
        Dim T住民税 As Decimal

        '総控除額
        Dim T総控除額 As Decimal

        '年末調整不足額
        Dim T年末調整不足額 As Decimal

        '社会保険調整額
        Dim T社会保険料調整額 As Decimal

        '積立金
        Dim T積立金 As Decimal

        '税還付
        Dim T税還付 As Decimal

        '差引支給額
        Dim T差引支給額 As Decimal

        'コントロール配列の設定
        arr氏名(0) = 月別給与一覧表.txt氏名1
        ' Slot k maps to the control suffixed k+1 on the monthly payroll list form, which must
        ' already hold the values. Every array must list its controls in the same order, or one
        ' employee's payslip mixes rows.
        arr氏名(1) = 月別給与一覧表.txt氏名2
        ' Every control is reached through the name 月別給与一覧表, so the payslip reads whatever that
        ' object currently shows. If its amount boxes are blank, the Int parses in the loop throw.
        arr氏名(2) = 月別給与一覧表.txt氏名3
        arr氏名(3) = 月別給与一覧表.txt氏名4
        arr氏名(4) = 月別給与一覧表.txt氏名5
        arr氏名(5) = 月別給与一覧表.txt氏名6
        arr氏名(6) = 月別給与一覧表.txt氏名7
        arr氏名(7) = 月別給与一覧表.txt氏名8
        arr氏名(8) = 月別給与一覧表.txt氏名9
        arr氏名(9) = 月別給与一覧表.txt氏名10

        arr就業(0) = 月別給与一覧表.txt就業1
        arr就業(1) = 月別給与一覧表.txt就業2
        arr就業(2) = 月別給与一覧表.txt就業3
        arr就業(3) = 月別給与一覧表.txt就業4
        arr就業(4) = 月別給与一覧表.txt就業5
        arr就業(5) = 月別給与一覧表.txt就業6
        arr就業(6) = 月別給与一覧表.txt就業7
        arr就業(7) = 月別給与一覧表.txt就業8
        arr就業(8) = 月別給与一覧表.txt就業9
        arr就業(9) = 月別給与一覧表.txt就業10

        arr出勤(0) = 月別給与一覧表.txt出勤1
        arr出勤(1) = 月別給与一覧表.txt出勤2
        arr出勤(2) = 月別給与一覧表.txt出勤3
        arr出勤(3) = 月別給与一覧表.txt出勤4
        arr出勤(4) = 月別給与一覧表.txt出勤5
        arr出勤(5) = 月別給与一覧表.txt出勤6
        arr出勤(6) = 月別給与一覧表.txt出勤7
        arr出勤(7) = 月別給与一覧表.txt出勤8
        arr出勤(8) = 月別給与一覧表.txt出勤9
        arr出勤(9) = 月別給与一覧表.txt出勤10

        arr有給休暇(0) = 月別給与一覧表.txt有給休暇1
        arr有給休暇(1) = 月別給与一覧表.txt有給休暇2
        arr有給休暇(2) = 月別給与一覧表.txt有給休暇3
        arr有給休暇(3) = 月別給与一覧表.txt有給休暇4
        arr有給休暇(4) = 月別給与一覧表.txt有給休暇5
        arr有給休暇(5) = 月別給与一覧表.txt有給休暇6
        arr有給休暇(6) = 月別給与一覧表.txt有給休暇7
        arr有給休暇(7) = 月別給与一覧表.txt有給休暇8
        arr有給休暇(8) = 月別給与一覧表.txt有給休暇9
        arr有給休暇(9) = 月別給与一覧表.txt有給休暇10

        arr特別(0) = 月別給与一覧表.txt特別1
        arr特別(1) = 月別給与一覧表.txt特別2
        arr特別(2) = 月別給与一覧表.txt特別3
        arr特別(3) = 月別給与一覧表.txt特別4
        arr特別(4) = 月別給与一覧表.txt特別5
        arr特別(5) = 月別給与一覧表.txt特別6
        arr特別(6) = 月別給与一覧表.txt特別7
        arr特別(7) = 月別給与一覧表.txt特別8
        arr特別(8) = 月別給与一覧表.txt特別9
        arr特別(9) = 月別給与一覧表.txt特別10

        arr欠勤(0) = 月別給与一覧表.txt欠勤1
        arr欠勤(1) = 月別給与一覧表.txt欠勤2
        arr欠勤(2) = 月別給与一覧表.txt欠勤3
        arr欠勤(3) = 月別給与一覧表.txt欠勤4
        arr欠勤(4) = 月別給与一覧表.txt欠勤5
        arr欠勤(5) = 月別給与一覧表.txt欠勤6
        arr欠勤(6) = 月別給与一覧表.txt欠勤7
        arr欠勤(7) = 月別給与一覧表.txt欠勤8
        arr欠勤(8) = 月別給与一覧表.txt欠勤9
        arr欠勤(9) = 月別給与一覧表.txt欠勤10

        arr遅刻(0) = 月別給与一覧表.txt遅刻1
        arr遅刻(1) = 月別給与一覧表.txt遅刻2
        arr遅刻(2) = 月別給与一覧表.txt遅刻3
        arr遅刻(3) = 月別給与一覧表.txt遅刻4
        arr遅刻(4) = 月別給与一覧表.txt遅刻5
        arr遅刻(5) = 月別給与一覧表.txt遅刻6
        arr遅刻(6) = 月別給与一覧表.txt遅刻7
        arr遅刻(7) = 月別給与一覧表.txt遅刻8
        arr遅刻(8) = 月別給与一覧表.txt遅刻9
        arr遅刻(9) = 月別給与一覧表.txt遅刻10

        arr出勤時間(0) = 月別給与一覧表.txt出勤時間1
        arr出勤時間(1) = 月別給与一覧表.txt出勤時間2
        arr出勤時間(2) = 月別給与一覧表.txt出勤時間3
        arr出勤時間(3) = 月別給与一覧表.txt出勤時間4
        arr出勤時間(4) = 月別給与一覧表.txt出勤時間5
        arr出勤時間(5) = 月別給与一覧表.txt出勤時間6
        arr出勤時間(6) = 月別給与一覧表.txt出勤時間7
        arr出勤時間(7) = 月別給与一覧表.txt出勤時間8
        arr出勤時間(8) = 月別給与一覧表.txt出勤時間9
        arr出勤時間(9) = 月別給与一覧表.txt出勤時間10

        arr残業(0) = 月別給与一覧表.txt残業1
        arr残業(1) = 月別給与一覧表.txt残業2
        arr残業(2) = 月別給与一覧表.txt残業3
        arr残業(3) = 月別給与一覧表.txt残業4
        arr残業(4) = 月別給与一覧表.txt残業5
        arr残業(5) = 月別給与一覧表.txt残業6
        arr残業(6) = 月別給与一覧表.txt残業7
        arr残業(7) = 月別給与一覧表.txt残業8
        arr残業(8) = 月別給与一覧表.txt残業9
        arr残業(9) = 月別給与一覧表.txt残業10

        arr深夜(0) = 月別給与一覧表.txt深夜1
        arr深夜(1) = 月別給与一覧表.txt深夜2
        arr深夜(2) = 月別給与一覧表.txt深夜3
        arr深夜(3) = 月別給与一覧表.txt深夜4
        arr深夜(4) = 月別給与一覧表.txt深夜5
        arr深夜(5) = 月別給与一覧表.txt深夜6
        arr深夜(6) = 月別給与一覧表.txt深夜7
        arr深夜(7) = 月別給与一覧表.txt深夜8
        arr深夜(8) = 月別給与一覧表.txt深夜9
        arr深夜(9) = 月別給与一覧表.txt深夜10

        arr休日(0) = 月別給与一覧表.txt休日1
        arr休日(1) = 月別給与一覧表.txt休日2
        arr休日(2) = 月別給与一覧表.txt休日3
        arr休日(3) = 月別給与一覧表.txt休日4
        arr休日(4) = 月別給与一覧表.txt休日5
        arr休日(5) = 月別給与一覧表.txt休日6
        arr休日(6) = 月別給与一覧表.txt休日7
        arr休日(7) = 月別給与一覧表.txt休日8
        arr休日(8) = 月別給与一覧表.txt休日9
        arr休日(9) = 月別給与一覧表.txt休日10

        arr基本給(0) = 月別給与一覧表.txt基本給1
        arr基本給(1) = 月別給与一覧表.txt基本給2
        arr基本給(2) = 月別給与一覧表.txt基本給3
        arr基本給(3) = 月別給与一覧表.txt基本給4
        arr基本給(4) = 月別給与一覧表.txt基本給5
        arr基本給(5) = 月別給与一覧表.txt基本給6
        arr基本給(6) = 月別給与一覧表.txt基本給7
        arr基本給(7) = 月別給与一覧表.txt基本給8
        arr基本給(8) = 月別給与一覧表.txt基本給9
        arr基本給(9) = 月別給与一覧表.txt基本給10

        arr時間外手当(0) = 月別給与一覧表.txt時間外手当1
        arr時間外手当(1) = 月別給与一覧表.txt時間外手当2
        arr時間外手当(2) = 月別給与一覧表.txt時間外手当3
        arr時間外手当(3) = 月別給与一覧表.txt時間外手当4
        arr時間外手当(4) = 月別給与一覧表.txt時間外手当5
        arr時間外手当(5) = 月別給与一覧表.txt時間外手当6
        arr時間外手当(6) = 月別給与一覧表.txt時間外手当7
        arr時間外手当(7) = 月別給与一覧表.txt時間外手当8
        arr時間外手当(8) = 月別給与一覧表.txt時間外手当9
        arr時間外手当(9) = 月別給与一覧表.txt時間外手当10

        arr賞与(0) = 月別給与一覧表.txt賞与1
        arr賞与(1) = 月別給与一覧表.txt賞与2
        arr賞与(2) = 月別給与一覧表.txt賞与3
        arr賞与(3) = 月別給与一覧表.txt賞与4
        arr賞与(4) = 月別給与一覧表.txt賞与5
        arr賞与(5) = 月別給与一覧表.txt賞与6
        arr賞与(6) = 月別給与一覧表.txt賞与7
        arr賞与(7) = 月別給与一覧表.txt賞与8
        arr賞与(8) = 月別給与一覧表.txt賞与9
        arr賞与(9) = 月別給与一覧表.txt賞与10

        arr家族手当(0) = 月別給与一覧表.txt家族手当1
        arr家族手当(1) = 月別給与一覧表.txt家族手当2
        arr家族手当(2) = 月別給与一覧表.txt家族手当3
        arr家族手当(3) = 月別給与一覧表.txt家族手当4
        arr家族手当(4) = 月別給与一覧表.txt家族手当5
        arr家族手当(5) = 月別給与一覧表.txt家族手当6
        arr家族手当(6) = 月別給与一覧表.txt家族手当7
        arr家族手当(7) = 月別給与一覧表.txt家族手当8
        arr家族手当(8) = 月別給与一覧表.txt家族手当9
        arr家族手当(9) = 月別給与一覧表.txt家族手当10

        arr業務手当(0) = 月別給与一覧表.txt業務手当1
        arr業務手当(1) = 月別給与一覧表.txt業務手当2
        arr業務手当(2) = 月別給与一覧表.txt業務手当3
        arr業務手当(3) = 月別給与一覧表.txt業務手当4
        arr業務手当(4) = 月別給与一覧表.txt業務手当5
        arr業務手当(5) = 月別給与一覧表.txt業務手当6
        arr業務手当(6) = 月別給与一覧表.txt業務手当7
        arr業務手当(7) = 月別給与一覧表.txt業務手当8
        arr業務手当(8) = 月別給与一覧表.txt業務手当9
        arr業務手当(9) = 月別給与一覧表.txt業務手当10

        arr皆勤手当(0) = 月別給与一覧表.txt皆勤手当1
        arr皆勤手当(1) = 月別給与一覧表.txt皆勤手当2
        arr皆勤手当(2) = 月別給与一覧表.txt皆勤手当3
        arr皆勤手当(3) = 月別給与一覧表.txt皆勤手当4
        arr皆勤手当(4) = 月別給与一覧表.txt皆勤手当5
        arr皆勤手当(5) = 月別給与一覧表.txt皆勤手当6
        arr皆勤手当(6) = 月別給与一覧表.txt皆勤手当7
        arr皆勤手当(7) = 月別給与一覧表.txt皆勤手当8
        arr皆勤手当(8) = 月別給与一覧表.txt皆勤手当9
        arr皆勤手当(9) = 月別給与一覧表.txt皆勤手当10

        arr役職手当(0) = 月別給与一覧表.txt役職手当1
        arr役職手当(1) = 月別給与一覧表.txt役職手当2
        arr役職手当(2) = 月別給与一覧表.txt役職手当3
        arr役職手当(3) = 月別給与一覧表.txt役職手当4
        arr役職手当(4) = 月別給与一覧表.txt役職手当5
        arr役職手当(5) = 月別給与一覧表.txt役職手当6
        arr役職手当(6) = 月別給与一覧表.txt役職手当7
        arr役職手当(7) = 月別給与一覧表.txt役職手当8
        arr役職手当(8) = 月別給与一覧表.txt役職手当9
        arr役職手当(9) = 月別給与一覧表.txt役職手当10

        arr課税分交通費(0) = 月別給与一覧表.txt課税分交通費1
        arr課税分交通費(1) = 月別給与一覧表.txt課税分交通費2
        arr課税分交通費(2) = 月別給与一覧表.txt課税分交通費3
        arr課税分交通費(3) = 月別給与一覧表.txt課税分交通費4
        arr課税分交通費(4) = 月別給与一覧表.txt課税分交通費5
        arr課税分交通費(5) = 月別給与一覧表.txt課税分交通費6
        arr課税分交通費(6) = 月別給与一覧表.txt課税分交通費7
        arr課税分交通費(7) = 月別給与一覧表.txt課税分交通費8
        arr課税分交通費(8) = 月別給与一覧表.txt課税分交通費9
        arr課税分交通費(9) = 月別給与一覧表.txt課税分交通費10

        arr基本給及び諸手当の合計(0) = 月別給与一覧表.txt基本給及び諸手当の合計1
        arr基本給及び諸手当の合計(1) = 月別給与一覧表.txt基本給及び諸手当の合計2
        arr基本給及び諸手当の合計(2) = 月別給与一覧表.txt基本給及び諸手当の合計3
        arr基本給及び諸手当の合計(3) = 月別給与一覧表.txt基本給及び諸手当の合計4
        arr基本給及び諸手当の合計(4) = 月別給与一覧表.txt基本給及び諸手当の合計5
        arr基本給及び諸手当の合計(5) = 月別給与一覧表.txt基本給及び諸手当の合計6
        arr基本給及び諸手当の合計(6) = 月別給与一覧表.txt基本給及び諸手当の合計7
        arr基本給及び諸手当の合計(7) = 月別給与一覧表.txt基本給及び諸手当の合計8
        arr基本給及び諸手当の合計(8) = 月別給与一覧表.txt基本給及び諸手当の合計9
        arr基本給及び諸手当の合計(9) = 月別給与一覧表.txt基本給及び諸手当の合計10

        arr非課税分交通費(0) = 月別給与一覧表.txt非課税分交通費1
        arr非課税分交通費(1) = 月別給与一覧表.txt非課税分交通費2
        arr非課税分交通費(2) = 月別給与一覧表.txt非課税分交通費3
        arr非課税分交通費(3) = 月別給与一覧表.txt非課税分交通費4
        arr非課税分交通費(4) = 月別給与一覧表.txt非課税分交通費5
        arr非課税分交通費(5) = 月別給与一覧表.txt非課税分交通費6
        arr非課税分交通費(6) = 月別給与一覧表.txt非課税分交通費7
        arr非課税分交通費(7) = 月別給与一覧表.txt非課税分交通費8
        arr非課税分交通費(8) = 月別給与一覧表.txt非課税分交通費9
        arr非課税分交通費(9) = 月別給与一覧表.txt非課税分交通費10

        ' The list's controls are spelled その他の非課税分, while the array and the payslip box use
        ' その他非課税分. Search for both spellings when renaming.
        arrその他非課税分(0) = 月別給与一覧表.txtその他の非課税分1
        arrその他非課税分(1) = 月別給与一覧表.txtその他の非課税分2
        arrその他非課税分(2) = 月別給与一覧表.txtその他の非課税分3
        arrその他非課税分(3) = 月別給与一覧表.txtその他の非課税分4
        arrその他非課税分(4) = 月別給与一覧表.txtその他の非課税分5
        arrその他非課税分(5) = 月別給与一覧表.txtその他の非課税分6
        arrその他非課税分(6) = 月別給与一覧表.txtその他の非課税分7
        arrその他非課税分(7) = 月別給与一覧表.txtその他の非課税分8
        arrその他非課税分(8) = 月別給与一覧表.txtその他の非課税分9
        arrその他非課税分(9) = 月別給与一覧表.txtその他の非課税分10

        ' This array feeds T非課税額計 and then txt非課税額計, so the list's 非課税分賃金の合計 appears in the
        ' payslip box named 非課税額計.
        arr非課税分賃金の合計(0) = 月別給与一覧表.txt非課税分賃金の合計1
        arr非課税分賃金の合計(1) = 月別給与一覧表.txt非課税分賃金の合計2
        arr非課税分賃金の合計(2) = 月別給与一覧表.txt非課税分賃金の合計3
        arr非課税分賃金の合計(3) = 月別給与一覧表.txt非課税分賃金の合計4
        arr非課税分賃金の合計(4) = 月別給与一覧表.txt非課税分賃金の合計5
        arr非課税分賃金の合計(5) = 月別給与一覧表.txt非課税分賃金の合計6
        arr非課税分賃金の合計(6) = 月別給与一覧表.txt非課税分賃金の合計7
        arr非課税分賃金の合計(7) = 月別給与一覧表.txt非課税分賃金の合計8
        arr非課税分賃金の合計(8) = 月別給与一覧表.txt非課税分賃金の合計9
        arr非課税分賃金の合計(9) = 月別給与一覧表.txt非課税分賃金の合計10

        arr健康保険料(0) = 月別給与一覧表.txt健康保険料1
        arr健康保険料(1) = 月別給与一覧表.txt健康保険料2
        arr健康保険料(2) = 月別給与一覧表.txt健康保険料3
        arr健康保険料(3) = 月別給与一覧表.txt健康保険料4
        arr健康保険料(4) = 月別給与一覧表.txt健康保険料5
        arr健康保険料(5) = 月別給与一覧表.txt健康保険料6
        arr健康保険料(6) = 月別給与一覧表.txt健康保険料7
        arr健康保険料(7) = 月別給与一覧表.txt健康保険料8
        arr健康保険料(8) = 月別給与一覧表.txt健康保険料9
        arr健康保険料(9) = 月別給与一覧表.txt健康保険料10

        arr介護保険料(0) = 月別給与一覧表.txt介護保険料1
        arr介護保険料(1) = 月別給与一覧表.txt介護保険料2
        arr介護保険料(2) = 月別給与一覧表.txt介護保険料3
        arr介護保険料(3) = 月別給与一覧表.txt介護保険料4
        arr介護保険料(4) = 月別給与一覧表.txt介護保険料5
        arr介護保険料(5) = 月別給与一覧表.txt介護保険料6
        arr介護保険料(6) = 月別給与一覧表.txt介護保険料7
        arr介護保険料(7) = 月別給与一覧表.txt介護保険料8
        arr介護保険料(8) = 月別給与一覧表.txt介護保険料9
        arr介護保険料(9) = 月別給与一覧表.txt介護保険料10

        arr厚生年金保険料(0) = 月別給与一覧表.txt厚生年金保険料1
        arr厚生年金保険料(1) = 月別給与一覧表.txt厚生年金保険料2
        arr厚生年金保険料(2) = 月別給与一覧表.txt厚生年金保険料3
        arr厚生年金保険料(3) = 月別給与一覧表.txt厚生年金保険料4
        arr厚生年金保険料(4) = 月別給与一覧表.txt厚生年金保険料5
        arr厚生年金保険料(5) = 月別給与一覧表.txt厚生年金保険料6
        arr厚生年金保険料(6) = 月別給与一覧表.txt厚生年金保険料7
        arr厚生年金保険料(7) = 月別給与一覧表.txt厚生年金保険料8
        arr厚生年金保険料(8) = 月別給与一覧表.txt厚生年金保険料9
        arr厚生年金保険料(9) = 月別給与一覧表.txt厚生年金保険料10

        arr雇用保険料(0) = 月別給与一覧表.txt雇用保険料1
        arr雇用保険料(1) = 月別給与一覧表.txt雇用保険料2
        arr雇用保険料(2) = 月別給与一覧表.txt雇用保険料3
        arr雇用保険料(3) = 月別給与一覧表.txt雇用保険料4
        arr雇用保険料(4) = 月別給与一覧表.txt雇用保険料5
        arr雇用保険料(5) = 月別給与一覧表.txt雇用保険料6
        arr雇用保険料(6) = 月別給与一覧表.txt雇用保険料7
        arr雇用保険料(7) = 月別給与一覧表.txt雇用保険料8
        arr雇用保険料(8) = 月別給与一覧表.txt雇用保険料9
        arr雇用保険料(9) = 月別給与一覧表.txt雇用保険料10

        arr社会保険料調整額(0) = 月別給与一覧表.txt社会保険料調整額1
        arr社会保険料調整額(1) = 月別給与一覧表.txt社会保険料調整額2
        arr社会保険料調整額(2) = 月別給与一覧表.txt社会保険料調整額3
        arr社会保険料調整額(3) = 月別給与一覧表.txt社会保険料調整額4
        arr社会保険料調整額(4) = 月別給与一覧表.txt社会保険料調整額5
        arr社会保険料調整額(5) = 月別給与一覧表.txt社会保険料調整額6
        arr社会保険料調整額(6) = 月別給与一覧表.txt社会保険料調整額7
        arr社会保険料調整額(7) = 月別給与一覧表.txt社会保険料調整額8
        arr社会保険料調整額(8) = 月別給与一覧表.txt社会保険料調整額9
        arr社会保険料調整額(9) = 月別給与一覧表.txt社会保険料調整額10

        ' The list's 社会保険料控除額の合計 boxes are what the payslip shows in txt社会保険料合計.
        arr社会保険料控除額の合計(0) = 月別給与一覧表.txt社会保険料控除額の合計1
        arr社会保険料控除額の合計(1) = 月別給与一覧表.txt社会保険料控除額の合計2
        arr社会保険料控除額の合計(2) = 月別給与一覧表.txt社会保険料控除額の合計3
        arr社会保険料控除額の合計(3) = 月別給与一覧表.txt社会保険料控除額の合計4
        arr社会保険料控除額の合計(4) = 月別給与一覧表.txt社会保険料控除額の合計5
        arr社会保険料控除額の合計(5) = 月別給与一覧表.txt社会保険料控除額の合計6
        arr社会保険料控除額の合計(6) = 月別給与一覧表.txt社会保険料控除額の合計7
        arr社会保険料控除額の合計(7) = 月別給与一覧表.txt社会保険料控除額の合計8
        arr社会保険料控除額の合計(8) = 月別給与一覧表.txt社会保険料控除額の合計9
        arr社会保険料控除額の合計(9) = 月別給与一覧表.txt社会保険料控除額の合計10

        ' Values from these 源泉所得税 boxes end up in the payslip box txt所得税, whose name differs.
        arr源泉所得税(0) = 月別給与一覧表.txt源泉所得税1
        arr源泉所得税(1) = 月別給与一覧表.txt源泉所得税2
        arr源泉所得税(2) = 月別給与一覧表.txt源泉所得税3
        arr源泉所得税(3) = 月別給与一覧表.txt源泉所得税4
        arr源泉所得税(4) = 月別給与一覧表.txt源泉所得税5
        arr源泉所得税(5) = 月別給与一覧表.txt源泉所得税6
        arr源泉所得税(6) = 月別給与一覧表.txt源泉所得税7
        arr源泉所得税(7) = 月別給与一覧表.txt源泉所得税8
        arr源泉所得税(8) = 月別給与一覧表.txt源泉所得税9
        arr源泉所得税(9) = 月別給与一覧表.txt源泉所得税10

        arr住民税(0) = 月別給与一覧表.txt住民税1
        arr住民税(1) = 月別給与一覧表.txt住民税2
        arr住民税(2) = 月別給与一覧表.txt住民税3
        arr住民税(3) = 月別給与一覧表.txt住民税4
        arr住民税(4) = 月別給与一覧表.txt住民税5
        arr住民税(5) = 月別給与一覧表.txt住民税6
        arr住民税(6) = 月別給与一覧表.txt住民税7
        arr住民税(7) = 月別給与一覧表.txt住民税8
        arr住民税(8) = 月別給与一覧表.txt住民税9
        arr住民税(9) = 月別給与一覧表.txt住民税10

        arr積立金(0) = 月別給与一覧表.txt積立金1
        arr積立金(1) = 月別給与一覧表.txt積立金2
        arr積立金(2) = 月別給与一覧表.txt積立金3
        arr積立金(3) = 月別給与一覧表.txt積立金4
        arr積立金(4) = 月別給与一覧表.txt積立金5
        arr積立金(5) = 月別給与一覧表.txt積立金6
        arr積立金(6) = 月別給与一覧表.txt積立金7
        arr積立金(7) = 月別給与一覧表.txt積立金8
        arr積立金(8) = 月別給与一覧表.txt積立金9
        arr積立金(9) = 月別給与一覧表.txt積立金10

        arr税還付(0) = 月別給与一覧表.txt税還付1
        arr税還付(1) = 月別給与一覧表.txt税還付2
        arr税還付(2) = 月別給与一覧表.txt税還付3
        arr税還付(3) = 月別給与一覧表.txt税還付4
        arr税還付(4) = 月別給与一覧表.txt税還付5
        arr税還付(5) = 月別給与一覧表.txt税還付6
        arr税還付(6) = 月別給与一覧表.txt税還付7
        arr税還付(7) = 月別給与一覧表.txt税還付8
        arr税還付(8) = 月別給与一覧表.txt税還付9
        arr税還付(9) = 月別給与一覧表.txt税還付10

        ' The list's 年末調整不足額 boxes feed the payslip box txt年調不足分.
        arr年末調整不足額(0) = 月別給与一覧表.txt年末調整不足額1
        arr年末調整不足額(1) = 月別給与一覧表.txt年末調整不足額2
        arr年末調整不足額(2) = 月別給与一覧表.txt年末調整不足額3
        arr年末調整不足額(3) = 月別給与一覧表.txt年末調整不足額4
        arr年末調整不足額(4) = 月別給与一覧表.txt年末調整不足額5
        arr年末調整不足額(5) = 月別給与一覧表.txt年末調整不足額6
        arr年末調整不足額(6) = 月別給与一覧表.txt年末調整不足額7
        arr年末調整不足額(7) = 月別給与一覧表.txt年末調整不足額8
        arr年末調整不足額(8) = 月別給与一覧表.txt年末調整不足額9
        arr年末調整不足額(9) = 月別給与一覧表.txt年末調整不足額10

        arr課税対象額(0) = 月別給与一覧表.txt課税対象額1
        arr課税対象額(1) = 月別給与一覧表.txt課税対象額2
        arr課税対象額(2) = 月別給与一覧表.txt課税対象額3
        arr課税対象額(3) = 月別給与一覧表.txt課税対象額4
        arr課税対象額(4) = 月別給与一覧表.txt課税対象額5
        arr課税対象額(5) = 月別給与一覧表.txt課税対象額6
        arr課税対象額(6) = 月別給与一覧表.txt課税対象額7
        arr課税対象額(7) = 月別給与一覧表.txt課税対象額8
        arr課税対象額(8) = 月別給与一覧表.txt課税対象額9
        arr課税対象額(9) = 月別給与一覧表.txt課税対象額10

        ' The 総支給額 block comes after 課税対象額 here, although it was declared earlier. The order of
        ' these assignment blocks has no effect on the result.
        arr総支給額(0) = 月別給与一覧表.txt総支給額1
        arr総支給額(1) = 月別給与一覧表.txt総支給額2
        arr総支給額(2) = 月別給与一覧表.txt総支給額3
        arr総支給額(3) = 月別給与一覧表.txt総支給額4
        arr総支給額(4) = 月別給与一覧表.txt総支給額5
        arr総支給額(5) = 月別給与一覧表.txt総支給額6
        arr総支給額(6) = 月別給与一覧表.txt総支給額7
        arr総支給額(7) = 月別給与一覧表.txt総支給額8
        arr総支給額(8) = 月別給与一覧表.txt総支給額9
        arr総支給額(9) = 月別給与一覧表.txt総支給額10

        arr税金等控除額の合計(0) = 月別給与一覧表.txt税金等控除額の合計1
        arr税金等控除額の合計(1) = 月別給与一覧表.txt税金等控除額の合計2
        arr税金等控除額の合計(2) = 月別給与一覧表.txt税金等控除額の合計3
        arr税金等控除額の合計(3) = 月別給与一覧表.txt税金等控除額の合計4
        arr税金等控除額の合計(4) = 月別給与一覧表.txt税金等控除額の合計5
        arr税金等控除額の合計(5) = 月別給与一覧表.txt税金等控除額の合計6
        arr税金等控除額の合計(6) = 月別給与一覧表.txt税金等控除額の合計7
        arr税金等控除額の合計(7) = 月別給与一覧表.txt税金等控除額の合計8
        arr税金等控除額の合計(8) = 月別給与一覧表.txt税金等控除額の合計9
        arr税金等控除額の合計(9) = 月別給与一覧表.txt税金等控除額の合計10

        arr総控除額(0) = 月別給与一覧表.txt総控除額1
        arr総控除額(1) = 月別給与一覧表.txt総控除額2
        arr総控除額(2) = 月別給与一覧表.txt総控除額3
        arr総控除額(3) = 月別給与一覧表.txt総控除額4
        arr総控除額(4) = 月別給与一覧表.txt総控除額5
        arr総控除額(5) = 月別給与一覧表.txt総控除額6
        arr総控除額(6) = 月別給与一覧表.txt総控除額7
        arr総控除額(7) = 月別給与一覧表.txt総控除額8
        arr総控除額(8) = 月別給与一覧表.txt総控除額9
        arr総控除額(9) = 月別給与一覧表.txt総控除額10

        ' arr差引支給額 is the only array whose value is written into two payslip boxes.
        arr差引支給額(0) = 月別給与一覧表.txt差引支給額1
        arr差引支給額(1) = 月別給与一覧表.txt差引支給額2
        arr差引支給額(2) = 月別給与一覧表.txt差引支給額3
        arr差引支給額(3) = 月別給与一覧表.txt差引支給額4
        arr差引支給額(4) = 月別給与一覧表.txt差引支給額5
        arr差引支給額(5) = 月別給与一覧表.txt差引支給額6
        arr差引支給額(6) = 月別給与一覧表.txt差引支給額7
        arr差引支給額(7) = 月別給与一覧表.txt差引支給額8
        arr差引支給額(8) = 月別給与一覧表.txt差引支給額9
        arr差引支給額(9) = 月別給与一覧表.txt差引支給額10

        'OleDbConnectionオブジェクトをインスタンス化する
        Sqlcon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The rows are sorted by 整理番号; the previous employee is the stored number before the shown one.
        Dsyain = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", Sqlcon)

        ' A new table is built on every click, so nothing carries over between presses. The only
        ' state kept from one press to the next is in the form's text boxes, above all txt社員コード.
        Dtyain = New DataTable
        ' Fill loads the whole staff table. With no rows, the loop bound Math.Min(9, -1) is -1, so
        ' the loop body never runs and the payslip stays as it was.
        Dsyain.Fill(Dtyain)

        ' The INNER JOIN keeps only pay rows whose WoID has a matching 整理番号, so a pay row for a
        ' code that is missing from サービス実施者 returns nothing. Because 給与.* is selected and 実施年月 is
        ' also named, the result has that column twice.
        Dsyouyo = New OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 " & "WHERE 給与.実施年月=? AND WoID=?", Sqlcon)
        ' OLE DB binds the ? markers by position, not by name, so these two parameters must stay
        ' in the order 実施年月, WoID. The pay period comes from the combo box on 登録, so that form's
        ' selection decides which month is read.
        Dsyouyo.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        ' CInt throws InvalidCastException when the code box is blank or non-numeric, before any
        ' payslip field has changed.
        Dsyouyo.SelectCommand.Parameters.AddWithValue("@WoID", Val(Dtyain.Compute("Max(整理番号)", "整理番号 < " & CInt(txt社員コード.Text)).ToString))
        ' The WoID sent here is the previous code found by the same Compute filter used for i
        ' below, over the same table. The pay row fetched and the slot matched in the loop
        ' therefore refer to the same employee code.
        Dtyouyo = New DataTable
        ' Fill runs the parameterised query on a fresh table, so Dtyouyo holds only rows for this
        ' period and this code.
        Dsyouyo.Fill(Dtyouyo)

        ' Moves to the previous employee, the stored 整理番号 before the shown one. From the first
        ' this gives 0, which the loop below never matches. Writing the Integer back to Text relies
        ' on implicit conversion.
        i = CInt(txt社員コード.Text)                          '現在表示している社員番号の前の番号を求める
        ' For example, with stored codes 3, 7 and 12 and 12 showing, the filter is "整理番号 < 12",
        ' Max gives 7 and Val gives 7. Gaps in the numbering are skipped, not counted down one by
        ' one.
        i = Val(Dtyain.Compute("Max(整理番号)", "整理番号 < " & i).ToString)
        ' i is reused as the loop counter next, so from here on the new code is held only in
        ' txt社員コード, which the match in the loop reads back with CDbl.
        txt社員コード.Text = i                                'テキストボックスに代入する


        ' The control arrays hold ten slots, so the loop stops at slot 9 and an employee past the
        ' tenth matches no pass.
        For i = 0 To Math.Min(9, Dtyain.Rows.Count - 1)               '社員リストを読み込む

            ' Slot i holds the employee of row i of the staff table, in 整理番号 order, as the list
            ' fills its slots. When the code reaches 0, no slot matches, and every payslip field
            ' keeps the values it already showed.
            If CDbl(txt社員コード.Text) = Dtyain.Rows(i)("整理番号") Then         '社員コードが一致する場合

                ' Int parses the text as a number and rounds down, e.g. "1234.7" gives 1234 and
                ' "-0.5" gives -1. Blank or non-numeric text throws InvalidCastException and stops
                ' the method part way, leaving some fields updated and others not.
                T基本給 = CDec(Int(arr基本給(i).Text))
                ' Unlike the other amounts, the bonus goes through Val, so blank text gives 0
                ' instead of an exception. Val stops at the first character it cannot read, so
                ' "1,000" gives 1, and a fraction is kept until formatting.
                T賞与 = CDec(Val(arr賞与(i).Text))
                ' All amounts are parsed before any payslip box is written in this pass. A failed
                ' parse therefore leaves every payslip amount as it was, while txt社員コード already
                ' shows the new code.
                T時間外手当 = CDec(Int(arr時間外手当(i).Text))
                T家族手当 = CDec(Int(arr家族手当(i).Text))
                T業務手当 = CDec(Int(arr業務手当(i).Text))
                T役職手当 = CDec(Int(arr役職手当(i).Text))
                T皆勤手当 = CDec(Int(arr皆勤手当(i).Text))
                T課税分交通費 = CDec(Int(arr課税分交通費(i).Text))
                T非課税分交通費 = CDec(Int(arr非課税分交通費(i).Text))
                Tその他非課税額 = CDec(Int(arrその他非課税分(i).Text))
                T非課税額計 = CDec(Int(arr非課税分賃金の合計(i).Text))
                ' The totals 非課税額計, 総支給額, 社会保険料合計, 総控除額 and 差引支給額 are read from the list's own
                ' boxes, not summed from the parts here. The payslip shows whatever sums the list
                ' holds, even if they disagree with the items.
                T総支給額 = CDec(Int(arr総支給額(i).Text))
                T健康保険料 = CDec(Int(arr健康保険料(i).Text))
                T介護保険料 = CDec(Int(arr介護保険料(i).Text))
                T厚生年金保険料 = CDec(Int(arr厚生年金保険料(i).Text))
                T雇用保険料 = CDec(Int(arr雇用保険料(i).Text))
                ' This reads the 社会保険料控除額の合計 box, and the value is later written to txt社会保険料合計.
                T社会保険料合計 = CDec(Int(arr社会保険料控除額の合計(i).Text))
                T課税対象額 = CDec(Int(arr課税対象額(i).Text))
                T源泉所得税 = CDec(Int(arr源泉所得税(i).Text))
                T住民税 = CDec(Int(arr住民税(i).Text))
                T総控除額 = CDec(Int(arr総控除額(i).Text))
                T社会保険料調整額 = CDec(Int(arr社会保険料調整額(i).Text))
                T積立金 = CDec(Int(arr積立金(i).Text))
                T税還付 = CDec(Int(arr税還付(i).Text))
                T年末調整不足額 = CDec(Int(arr年末調整不足額(i).Text))
                ' T差引支給額 is shown twice, in txt差引支給額 and again in txt当月支給額 at the end of the pass.
                T差引支給額 = CDec(Int(arr差引支給額(i).Text))

                ' When no 給与 row matched the period and code, 所属コード is left blank and the
                ' month stays as shown. 実施年月 is selected twice, once through 給与.* and once by name, so it is read
                ' here by its table-qualified name.
                If Dtyouyo.Rows.Count > 0 Then
                    ' ElementAtOrDefault(0) takes the first row, and the count check above ensures
                    ' it exists. If several pay rows match the period and code, the others are
                    ' ignored.
                    txt支給年月.Text = Dtyouyo.AsEnumerable().ElementAtOrDefault(0).Item("給与.実施年月").ToString
                    ' 所属コード comes from the joined pay row. Only this box and the pay month depend
                    ' on Dtyouyo; every other payslip field comes from the list's controls.
                    txt所属コード.Text = Dtyouyo.AsEnumerable().ElementAtOrDefault(0).Item("所属コード").ToString
                Else
                    txt所属コード.Text = ""
                End If
                ' Writes back the same code already set after the decrement.
                txt社員コード.Text = Dtyain.Rows(i)("整理番号")
                ' The name comes from this slot's list box, not from the 氏名 column the pay query
                ' joins in. The payslip therefore shows exactly the list's name text.
                txt氏名.Text = arr氏名(i).Text

                ' The "\ " prefix is shown as the yen sign by Japanese fonts. "#,##0" groups
                ' thousands and rounds away any fraction, e.g. 250000 gives "\ 250,000", 0 gives
                ' "\ 0" and -1500 gives "\ -1,500".
                txt基本給.Text = "\ " + T基本給.ToString("#,##0")
                ' Because the bonus keeps its fraction, rounding happens only here. For example,
                ' Val("1500.6") gives 1500.6, and "#,##0" shows it as "\ 1,501".
                txt賞与.Text = "\ " + T賞与.ToString("#,##0")
                txt時間外手当.Text = "\ " + T時間外手当.ToString("#,##0")
                txt家族手当.Text = "\ " + T家族手当.ToString("#,##0")
                txt業務手当.Text = "\ " + T業務手当.ToString("#,##0")
                txt役職手当.Text = "\ " + T役職手当.ToString("#,##0")
                txt皆勤手当.Text = "\ " + T皆勤手当.ToString("#,##0")

                ' Taxable and non-taxable transport are shown as separate amounts. This method
                ' never adds them together; any combined figure comes only from the list's total
                ' boxes.
                txt課税分交通費.Text = "\ " + T課税分交通費.ToString("#,##0")
                txt非課税分交通費.Text = "\ " + T非課税分交通費.ToString("#,##0")
                txtその他非課税分.Text = "\ " + Tその他非課税額.ToString("#,##0")
                txt非課税額計.Text = "\ " + T非課税額計.ToString("#,##0")

                ' This method never recalculates gross pay; it only formats the figure the list
                ' already holds.
                txt総支給額.Text = "\ " + T総支給額.ToString("#,##0")
                txt健康保険料.Text = "\ " + T健康保険料.ToString("#,##0")
                txt介護保険料.Text = "\ " + T介護保険料.ToString("#,##0")
                txt厚生年金保険料.Text = "\ " + T厚生年金保険料.ToString("#,##0")
                txt雇用保険料.Text = "\ " + T雇用保険料.ToString("#,##0")
                txt社会保険料合計.Text = "\ " + T社会保険料合計.ToString("#,##0")
                txt課税対象額.Text = "\ " + T課税対象額.ToString("#,##0")
                ' The source value is 源泉所得税, but the payslip box is named txt所得税.
                txt所得税.Text = "\ " + T源泉所得税.ToString("#,##0")
                txt住民税.Text = "\ " + T住民税.ToString("#,##0")
                txt総控除額.Text = "\ " + T総控除額.ToString("#,##0")
                ' The adjustment was read among the social insurance items but is written after
                ' the tax lines, into txt社会保険料調整.
                txt社会保険料調整.Text = "\ " + T社会保険料調整額.ToString("#,##0")
                txt積立金.Text = "\ " + T積立金.ToString("#,##0")
                txt税還付.Text = "\ " + T税還付.ToString("#,##0")
                ' txt年調不足分 is the payslip box for 年末調整不足額. Match the differing names by hand when
                ' editing.
                txt年調不足分.Text = "\ " + T年末調整不足額.ToString("#,##0")

                txt差引支給額.Text = "\ " + T差引支給額.ToString("#,##0")

                ' Day and hour counts are copied as text without parsing, so whatever the list
                ' shows appears unchanged.
                txt就業日数.Text = arr就業(i).Text
                txt出勤日数.Text = arr出勤(i).Text
                txt有給日数.Text = arr有給休暇(i).Text
                txt特別日数.Text = arr特別(i).Text
                txt欠勤日数.Text = arr欠勤(i).Text
                txt遅刻日数.Text = arr遅刻(i).Text
                txt出勤時間.Text = arr出勤時間(i).Text
                ' The list's 残業, 深夜 and 休日 boxes feed the payslip's 残業時間, 深夜残業時間 and 休日出勤時間 boxes,
                ' in that order.
                txt残業時間.Text = arr残業(i).Text
                txt深夜残業時間.Text = arr深夜(i).Text
                ' The loop keeps running after a match. If two of the first ten staff rows share a
                ' code, the later slot's values overwrite the earlier ones.
                txt休日出勤時間.Text = arr休日(i).Text
                ' 当月支給額 shows the same net amount as 差引支給額.
                txt当月支給額.Text = "\ " + T差引支給額.ToString("#,##0")

            End If

        Next

    End Sub

End Class
