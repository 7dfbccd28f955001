' Shows the last employee's pay slip on this form for the month chosen on 登録. The handler gathers
' the ten row slots of 月別給与一覧表 into per-column arrays indexed 0 to 9. It then loads every employee
' from サービス実施者 in 整理番号 order, plus the 給与 row for the chosen month and the highest 整理番号. A loop
' over at most ten rows finds the slot whose 整理番号 matches that highest code and turns its money
' boxes into Decimals. Those figures are written to the slip as grouped text with a backslash
' prefix. Only 支給年月 and 所属コード come from the database; every other figure is read from the list
' form, so that form must already show the month's rows in 整理番号 order.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the slip to the final employee. It sets the employee code to the highest 整理番号,
    ''' copies that employee's row from 月別給与一覧表 into the slip, and reads the pay month and
    ''' department from the 給与 table.
    ''' </summary>
    Private Sub cmdLast_Click(sender As Object, e As EventArgs) Handles cmdLast.Click

        ' Receives the employee code that is written back to txt社員コード before the loop compares
        ' against it.
        Dim w_Int1 As Integer

        ' Each array holds one column of the list form's ten rows, so a single index i reaches
        ' every field of one employee. The elements refer to the list's own TextBox controls, so
        ' reading .Text later gets whatever the list shows at that moment.
        Dim ary氏名(9) As TextBox
        Dim txt就業(9) As TextBox
        Dim txt出勤(9) As TextBox
        Dim txt有給休暇(9) As TextBox
        Dim txt特別(9) As TextBox
        Dim txt欠勤(9) As TextBox
        Dim txt遅刻(9) As TextBox
        Dim ary出勤時間(9) As TextBox
        Dim txt残業(9) As TextBox
        Dim txt深夜(9) As TextBox
        Dim txt休日(9) As TextBox
        Dim ary基本給(9) As TextBox
        Dim ary時間外手当(9) As TextBox
        Dim ary賞与(9) As TextBox
        Dim ary家族手当(9) As TextBox
        Dim ary業務手当(9) As TextBox
        Dim ary役職手当(9) As TextBox
        Dim ary皆勤手当(9) As TextBox
        Dim ary課税分交通費(9) As TextBox
        Dim txt基本給及び諸手当の合計(9) As TextBox
        Dim ary非課税分交通費(9) As TextBox
        Dim txtその他の非課税分(9) As TextBox
        Dim txt非課税分賃金の合計(9) As TextBox
        Dim ary健康保険料(9) As TextBox
        Dim ary介護保険料(9) As TextBox
        Dim ary厚生年金保険料(9) As TextBox
        Dim ary雇用保険料(9) As TextBox
        Dim txt社会保険料調整額(9) As TextBox
        Dim txt社会保険料控除額の合計(9) As TextBox
        Dim txt源泉所得税(9) As TextBox
        Dim ary住民税(9) As TextBox
        Dim txt税金等控除額の合計(9) As TextBox
        Dim ary総支給額(9) As TextBox
        Dim ary課税対象額(9) As TextBox
        Dim ary総控除額(9) As TextBox
        Dim ary積立金(9) As TextBox
        Dim ary税還付(9) As TextBox
        Dim txt年末調整不足額(9) As TextBox
        Dim ary差引支給額(9) As TextBox

        ' Control suffix n always goes to index n-1, so txt氏名1 is slot 0 and txt氏名10 is slot 9.
        ' Every column below keeps the same pairing, and a slip mixes employees if any one column
        ' breaks it.
        ary氏名(0) = 月別給与一覧表.txt氏名1
        ary氏名(1) = 月別給与一覧表.txt氏名2
        ary氏名(2) = 月別給与一覧表.txt氏名3
        ary氏名(3) = 月別給与一覧表.txt氏名4
        ary氏名(4) = 月別給与一覧表.txt氏名5
        ary氏名(5) = 月別給与一覧表.txt氏名6
        ary氏名(6) = 月別給与一覧表.txt氏名7
        ary氏名(7) = 月別給与一覧表.txt氏名8
        ary氏名(8) = 月別給与一覧表.txt氏名9
        ary氏名(9) = 月別給与一覧表.txt氏名10

        txt就業(0) = 月別給与一覧表.txt就業1
        txt就業(1) = 月別給与一覧表.txt就業2
        txt就業(2) = 月別給与一覧表.txt就業3
        txt就業(3) = 月別給与一覧表.txt就業4
        txt就業(4) = 月別給与一覧表.txt就業5
        txt就業(5) = 月別給与一覧表.txt就業6
        txt就業(6) = 月別給与一覧表.txt就業7
        txt就業(7) = 月別給与一覧表.txt就業8
        txt就業(8) = 月別給与一覧表.txt就業9
        txt就業(9) = 月別給与一覧表.txt就業10

        txt出勤(0) = 月別給与一覧表.txt出勤1
        txt出勤(1) = 月別給与一覧表.txt出勤2
        txt出勤(2) = 月別給与一覧表.txt出勤3
        txt出勤(3) = 月別給与一覧表.txt出勤4
        txt出勤(4) = 月別給与一覧表.txt出勤5
        txt出勤(5) = 月別給与一覧表.txt出勤6
        txt出勤(6) = 月別給与一覧表.txt出勤7
        txt出勤(7) = 月別給与一覧表.txt出勤8
        txt出勤(8) = 月別給与一覧表.txt出勤9
        txt出勤(9) = 月別給与一覧表.txt出勤10

        txt有給休暇(0) = 月別給与一覧表.txt有給休暇1
        txt有給休暇(1) = 月別給与一覧表.txt有給休暇2
        txt有給休暇(2) = 月別給与一覧表.txt有給休暇3
        txt有給休暇(3) = 月別給与一覧表.txt有給休暇4
        txt有給休暇(4) = 月別給与一覧表.txt有給休暇5
        txt有給休暇(5) = 月別給与一覧表.txt有給休暇6
        txt有給休暇(6) = 月別給与一覧表.txt有給休暇7
        txt有給休暇(7) = 月別給与一覧表.txt有給休暇8
        txt有給休暇(8) = 月別給与一覧表.txt有給休暇9
        txt有給休暇(9) = 月別給与一覧表.txt有給休暇10

        txt特別(0) = 月別給与一覧表.txt特別1
        txt特別(1) = 月別給与一覧表.txt特別2
        txt特別(2) = 月別給与一覧表.txt特別3
        txt特別(3) = 月別給与一覧表.txt特別4
        txt特別(4) = 月別給与一覧表.txt特別5
        txt特別(5) = 月別給与一覧表.txt特別6
        txt特別(6) = 月別給与一覧表.txt特別7
        txt特別(7) = 月別給与一覧表.txt特別8
        txt特別(8) = 月別給与一覧表.txt特別9
        txt特別(9) = 月別給与一覧表.txt特別10

        txt欠勤(0) = 月別給与一覧表.txt欠勤1
        txt欠勤(1) = 月別給与一覧表.txt欠勤2
        txt欠勤(2) = 月別給与一覧表.txt欠勤3
        txt欠勤(3) = 月別給与一覧表.txt欠勤4
        txt欠勤(4) = 月別給与一覧表.txt欠勤5
        txt欠勤(5) = 月別給与一覧表.txt欠勤6
        txt欠勤(6) = 月別給与一覧表.txt欠勤7
        txt欠勤(7) = 月別給与一覧表.txt欠勤8
        txt欠勤(8) = 月別給与一覧表.txt欠勤9
        txt欠勤(9) = 月別給与一覧表.txt欠勤10

        txt遅刻(0) = 月別給与一覧表.txt遅刻1
        txt遅刻(1) = 月別給与一覧表.txt遅刻2
        txt遅刻(2) = 月別給与一覧表.txt遅刻3
        txt遅刻(3) = 月別給与一覧表.txt遅刻4
        txt遅刻(4) = 月別給与一覧表.txt遅刻5
        txt遅刻(5) = 月別給与一覧表.txt遅刻6
        txt遅刻(6) = 月別給与一覧表.txt遅刻7
        txt遅刻(7) = 月別給与一覧表.txt遅刻8
        txt遅刻(8) = 月別給与一覧表.txt遅刻9
        txt遅刻(9) = 月別給与一覧表.txt遅刻10

        ' Attendance and hours columns are only copied as text to the slip, never converted to
        ' numbers.
        ary出勤時間(0) = 月別給与一覧表.txt出勤時間1
        ary出勤時間(1) = 月別給与一覧表.txt出勤時間2
        ary出勤時間(2) = 月別給与一覧表.txt出勤時間3
        ary出勤時間(3) = 月別給与一覧表.txt出勤時間4
        ary出勤時間(4) = 月別給与一覧表.txt出勤時間5
        ary出勤時間(5) = 月別給与一覧表.txt出勤時間6
        ary出勤時間(6) = 月別給与一覧表.txt出勤時間7
        ary出勤時間(7) = 月別給与一覧表.txt出勤時間8
        ary出勤時間(8) = 月別給与一覧表.txt出勤時間9
        ary出勤時間(9) = 月別給与一覧表.txt出勤時間10

        txt残業(0) = 月別給与一覧表.txt残業1
        txt残業(1) = 月別給与一覧表.txt残業2
        txt残業(2) = 月別給与一覧表.txt残業3
        txt残業(3) = 月別給与一覧表.txt残業4
        txt残業(4) = 月別給与一覧表.txt残業5
        txt残業(5) = 月別給与一覧表.txt残業6
        txt残業(6) = 月別給与一覧表.txt残業7
        txt残業(7) = 月別給与一覧表.txt残業8
        txt残業(8) = 月別給与一覧表.txt残業9
        txt残業(9) = 月別給与一覧表.txt残業10

        txt深夜(0) = 月別給与一覧表.txt深夜1
        txt深夜(1) = 月別給与一覧表.txt深夜2
        txt深夜(2) = 月別給与一覧表.txt深夜3
        txt深夜(3) = 月別給与一覧表.txt深夜4
        txt深夜(4) = 月別給与一覧表.txt深夜5
        txt深夜(5) = 月別給与一覧表.txt深夜6
        txt深夜(6) = 月別給与一覧表.txt深夜7
        txt深夜(7) = 月別給与一覧表.txt深夜8
        txt深夜(8) = 月別給与一覧表.txt深夜9
        txt深夜(9) = 月別給与一覧表.txt深夜10

        txt休日(0) = 月別給与一覧表.txt休日1
        txt休日(1) = 月別給与一覧表.txt休日2
        txt休日(2) = 月別給与一覧表.txt休日3
        txt休日(3) = 月別給与一覧表.txt休日4
        txt休日(4) = 月別給与一覧表.txt休日5
        txt休日(5) = 月別給与一覧表.txt休日6
        txt休日(6) = 月別給与一覧表.txt休日7
        txt休日(7) = 月別給与一覧表.txt休日8
        txt休日(8) = 月別給与一覧表.txt休日9
        txt休日(9) = 月別給与一覧表.txt休日10

        ' From here the arrays hold money columns, which the loop converts to Decimal and
        ' reformats.
        ary基本給(0) = 月別給与一覧表.txt基本給1
        ary基本給(1) = 月別給与一覧表.txt基本給2
        ary基本給(2) = 月別給与一覧表.txt基本給3
        ary基本給(3) = 月別給与一覧表.txt基本給4
        ary基本給(4) = 月別給与一覧表.txt基本給5
        ary基本給(5) = 月別給与一覧表.txt基本給6
        ary基本給(6) = 月別給与一覧表.txt基本給7
        ary基本給(7) = 月別給与一覧表.txt基本給8
        ary基本給(8) = 月別給与一覧表.txt基本給9
        ary基本給(9) = 月別給与一覧表.txt基本給10

        ary時間外手当(0) = 月別給与一覧表.txt時間外手当1
        ary時間外手当(1) = 月別給与一覧表.txt時間外手当2
        ary時間外手当(2) = 月別給与一覧表.txt時間外手当3
        ary時間外手当(3) = 月別給与一覧表.txt時間外手当4
        ary時間外手当(4) = 月別給与一覧表.txt時間外手当5
        ary時間外手当(5) = 月別給与一覧表.txt時間外手当6
        ary時間外手当(6) = 月別給与一覧表.txt時間外手当7
        ary時間外手当(7) = 月別給与一覧表.txt時間外手当8
        ary時間外手当(8) = 月別給与一覧表.txt時間外手当9
        ary時間外手当(9) = 月別給与一覧表.txt時間外手当10

        ary賞与(0) = 月別給与一覧表.txt賞与1
        ary賞与(1) = 月別給与一覧表.txt賞与2
        ary賞与(2) = 月別給与一覧表.txt賞与3
        ary賞与(3) = 月別給与一覧表.txt賞与4
        ary賞与(4) = 月別給与一覧表.txt賞与5
        ary賞与(5) = 月別給与一覧表.txt賞与6
        ary賞与(6) = 月別給与一覧表.txt賞与7
        ary賞与(7) = 月別給与一覧表.txt賞与8
        ary賞与(8) = 月別給与一覧表.txt賞与9
        ary賞与(9) = 月別給与一覧表.txt賞与10

        ary家族手当(0) = 月別給与一覧表.txt家族手当1
        ary家族手当(1) = 月別給与一覧表.txt家族手当2
        ary家族手当(2) = 月別給与一覧表.txt家族手当3
        ary家族手当(3) = 月別給与一覧表.txt家族手当4
        ary家族手当(4) = 月別給与一覧表.txt家族手当5
        ary家族手当(5) = 月別給与一覧表.txt家族手当6
        ary家族手当(6) = 月別給与一覧表.txt家族手当7
        ary家族手当(7) = 月別給与一覧表.txt家族手当8
        ary家族手当(8) = 月別給与一覧表.txt家族手当9
        ary家族手当(9) = 月別給与一覧表.txt家族手当10

        ary業務手当(0) = 月別給与一覧表.txt業務手当1
        ary業務手当(1) = 月別給与一覧表.txt業務手当2
        ary業務手当(2) = 月別給与一覧表.txt業務手当3
        ary業務手当(3) = 月別給与一覧表.txt業務手当4
        ary業務手当(4) = 月別給与一覧表.txt業務手当5
        ary業務手当(5) = 月別給与一覧表.txt業務手当6
        ary業務手当(6) = 月別給与一覧表.txt業務手当7
        ary業務手当(7) = 月別給与一覧表.txt業務手当8
        ary業務手当(8) = 月別給与一覧表.txt業務手当9
        ary業務手当(9) = 月別給与一覧表.txt業務手当10

        ary皆勤手当(0) = 月別給与一覧表.txt皆勤手当1
        ary皆勤手当(1) = 月別給与一覧表.txt皆勤手当2
        ary皆勤手当(2) = 月別給与一覧表.txt皆勤手当3
        ary皆勤手当(3) = 月別給与一覧表.txt皆勤手当4
        ary皆勤手当(4) = 月別給与一覧表.txt皆勤手当5
        ary皆勤手当(5) = 月別給与一覧表.txt皆勤手当6
        ary皆勤手当(6) = 月別給与一覧表.txt皆勤手当7
        ary皆勤手当(7) = 月別給与一覧表.txt皆勤手当8
        ary皆勤手当(8) = 月別給与一覧表.txt皆勤手当9
        ary皆勤手当(9) = 月別給与一覧表.txt皆勤手当10

        ary役職手当(0) = 月別給与一覧表.txt役職手当1
        ary役職手当(1) = 月別給与一覧表.txt役職手当2
        ary役職手当(2) = 月別給与一覧表.txt役職手当3
        ary役職手当(3) = 月別給与一覧表.txt役職手当4
        ary役職手当(4) = 月別給与一覧表.txt役職手当5
        ary役職手当(5) = 月別給与一覧表.txt役職手当6
        ary役職手当(6) = 月別給与一覧表.txt役職手当7
        ary役職手当(7) = 月別給与一覧表.txt役職手当8
        ary役職手当(8) = 月別給与一覧表.txt役職手当9
        ary役職手当(9) = 月別給与一覧表.txt役職手当10

        ary課税分交通費(0) = 月別給与一覧表.txt課税分交通費1
        ary課税分交通費(1) = 月別給与一覧表.txt課税分交通費2
        ary課税分交通費(2) = 月別給与一覧表.txt課税分交通費3
        ary課税分交通費(3) = 月別給与一覧表.txt課税分交通費4
        ary課税分交通費(4) = 月別給与一覧表.txt課税分交通費5
        ary課税分交通費(5) = 月別給与一覧表.txt課税分交通費6
        ary課税分交通費(6) = 月別給与一覧表.txt課税分交通費7
        ary課税分交通費(7) = 月別給与一覧表.txt課税分交通費8
        ary課税分交通費(8) = 月別給与一覧表.txt課税分交通費9
        ary課税分交通費(9) = 月別給与一覧表.txt課税分交通費10

        txt基本給及び諸手当の合計(0) = 月別給与一覧表.txt基本給及び諸手当の合計1
        txt基本給及び諸手当の合計(1) = 月別給与一覧表.txt基本給及び諸手当の合計2
        txt基本給及び諸手当の合計(2) = 月別給与一覧表.txt基本給及び諸手当の合計3
        txt基本給及び諸手当の合計(3) = 月別給与一覧表.txt基本給及び諸手当の合計4
        txt基本給及び諸手当の合計(4) = 月別給与一覧表.txt基本給及び諸手当の合計5
        txt基本給及び諸手当の合計(5) = 月別給与一覧表.txt基本給及び諸手当の合計6
        txt基本給及び諸手当の合計(6) = 月別給与一覧表.txt基本給及び諸手当の合計7
        txt基本給及び諸手当の合計(7) = 月別給与一覧表.txt基本給及び諸手当の合計8
        txt基本給及び諸手当の合計(8) = 月別給与一覧表.txt基本給及び諸手当の合計9
        txt基本給及び諸手当の合計(9) = 月別給与一覧表.txt基本給及び諸手当の合計10

        ary非課税分交通費(0) = 月別給与一覧表.txt非課税分交通費1
        ary非課税分交通費(1) = 月別給与一覧表.txt非課税分交通費2
        ary非課税分交通費(2) = 月別給与一覧表.txt非課税分交通費3
        ary非課税分交通費(3) = 月別給与一覧表.txt非課税分交通費4
        ary非課税分交通費(4) = 月別給与一覧表.txt非課税分交通費5
        ary非課税分交通費(5) = 月別給与一覧表.txt非課税分交通費6
        ary非課税分交通費(6) = 月別給与一覧表.txt非課税分交通費7
        ary非課税分交通費(7) = 月別給与一覧表.txt非課税分交通費8
        ary非課税分交通費(8) = 月別給与一覧表.txt非課税分交通費9
        ary非課税分交通費(9) = 月別給与一覧表.txt非課税分交通費10

        txtその他の非課税分(0) = 月別給与一覧表.txtその他の非課税分1
        txtその他の非課税分(1) = 月別給与一覧表.txtその他の非課税分2
        txtその他の非課税分(2) = 月別給与一覧表.txtその他の非課税分3
        txtその他の非課税分(3) = 月別給与一覧表.txtその他の非課税分4
        txtその他の非課税分(4) = 月別給与一覧表.txtその他の非課税分5
        txtその他の非課税分(5) = 月別給与一覧表.txtその他の非課税分6
        txtその他の非課税分(6) = 月別給与一覧表.txtその他の非課税分7
        txtその他の非課税分(7) = 月別給与一覧表.txtその他の非課税分8
        txtその他の非課税分(8) = 月別給与一覧表.txtその他の非課税分9
        txtその他の非課税分(9) = 月別給与一覧表.txtその他の非課税分10

        txt非課税分賃金の合計(0) = 月別給与一覧表.txt非課税分賃金の合計1
        txt非課税分賃金の合計(1) = 月別給与一覧表.txt非課税分賃金の合計2
        txt非課税分賃金の合計(2) = 月別給与一覧表.txt非課税分賃金の合計3
        txt非課税分賃金の合計(3) = 月別給与一覧表.txt非課税分賃金の合計4
        txt非課税分賃金の合計(4) = 月別給与一覧表.txt非課税分賃金の合計5
        txt非課税分賃金の合計(5) = 月別給与一覧表.txt非課税分賃金の合計6
        txt非課税分賃金の合計(6) = 月別給与一覧表.txt非課税分賃金の合計7
        txt非課税分賃金の合計(7) = 月別給与一覧表.txt非課税分賃金の合計8
        txt非課税分賃金の合計(8) = 月別給与一覧表.txt非課税分賃金の合計9
        txt非課税分賃金の合計(9) = 月別給与一覧表.txt非課税分賃金の合計10

        ' Deduction columns are listed in the same ten-slot layout; their order of filling has no
        ' effect, only the suffix-to-index pairing matters.
        ary健康保険料(0) = 月別給与一覧表.txt健康保険料1
        ary健康保険料(1) = 月別給与一覧表.txt健康保険料2
        ary健康保険料(2) = 月別給与一覧表.txt健康保険料3
        ary健康保険料(3) = 月別給与一覧表.txt健康保険料4
        ary健康保険料(4) = 月別給与一覧表.txt健康保険料5
        ary健康保険料(5) = 月別給与一覧表.txt健康保険料6
        ary健康保険料(6) = 月別給与一覧表.txt健康保険料7
        ary健康保険料(7) = 月別給与一覧表.txt健康保険料8
        ary健康保険料(8) = 月別給与一覧表.txt健康保険料9
        ary健康保険料(9) = 月別給与一覧表.txt健康保険料10

        ary介護保険料(0) = 月別給与一覧表.txt介護保険料1
        ary介護保険料(1) = 月別給与一覧表.txt介護保険料2
        ary介護保険料(2) = 月別給与一覧表.txt介護保険料3
        ary介護保険料(3) = 月別給与一覧表.txt介護保険料4
        ary介護保険料(4) = 月別給与一覧表.txt介護保険料5
        ary介護保険料(5) = 月別給与一覧表.txt介護保険料6
        ary介護保険料(6) = 月別給与一覧表.txt介護保険料7
        ary介護保険料(7) = 月別給与一覧表.txt介護保険料8
        ary介護保険料(8) = 月別給与一覧表.txt介護保険料9
        ary介護保険料(9) = 月別給与一覧表.txt介護保険料10

        ary厚生年金保険料(0) = 月別給与一覧表.txt厚生年金保険料1
        ary厚生年金保険料(1) = 月別給与一覧表.txt厚生年金保険料2
        ary厚生年金保険料(2) = 月別給与一覧表.txt厚生年金保険料3
        ary厚生年金保険料(3) = 月別給与一覧表.txt厚生年金保険料4
        ary厚生年金保険料(4) = 月別給与一覧表.txt厚生年金保険料5
        ary厚生年金保険料(5) = 月別給与一覧表.txt厚生年金保険料6
        ary厚生年金保険料(6) = 月別給与一覧表.txt厚生年金保険料7
        ary厚生年金保険料(7) = 月別給与一覧表.txt厚生年金保険料8
        ary厚生年金保険料(8) = 月別給与一覧表.txt厚生年金保険料9
        ary厚生年金保険料(9) = 月別給与一覧表.txt厚生年金保険料10

        ary雇用保険料(0) = 月別給与一覧表.txt雇用保険料1
        ary雇用保険料(1) = 月別給与一覧表.txt雇用保険料2
        ary雇用保険料(2) = 月別給与一覧表.txt雇用保険料3
        ary雇用保険料(3) = 月別給与一覧表.txt雇用保険料4
        ary雇用保険料(4) = 月別給与一覧表.txt雇用保険料5
        ary雇用保険料(5) = 月別給与一覧表.txt雇用保険料6
        ary雇用保険料(6) = 月別給与一覧表.txt雇用保険料7
        ary雇用保険料(7) = 月別給与一覧表.txt雇用保険料8
        ary雇用保険料(8) = 月別給与一覧表.txt雇用保険料9
        ary雇用保険料(9) = 月別給与一覧表.txt雇用保険料10

        txt社会保険料調整額(0) = 月別給与一覧表.txt社会保険料調整額1
        txt社会保険料調整額(1) = 月別給与一覧表.txt社会保険料調整額2
        txt社会保険料調整額(2) = 月別給与一覧表.txt社会保険料調整額3
        txt社会保険料調整額(3) = 月別給与一覧表.txt社会保険料調整額4
        txt社会保険料調整額(4) = 月別給与一覧表.txt社会保険料調整額5
        txt社会保険料調整額(5) = 月別給与一覧表.txt社会保険料調整額6
        txt社会保険料調整額(6) = 月別給与一覧表.txt社会保険料調整額7
        txt社会保険料調整額(7) = 月別給与一覧表.txt社会保険料調整額8
        txt社会保険料調整額(8) = 月別給与一覧表.txt社会保険料調整額9
        txt社会保険料調整額(9) = 月別給与一覧表.txt社会保険料調整額10

        txt社会保険料控除額の合計(0) = 月別給与一覧表.txt社会保険料控除額の合計1
        txt社会保険料控除額の合計(1) = 月別給与一覧表.txt社会保険料控除額の合計2
        txt社会保険料控除額の合計(2) = 月別給与一覧表.txt社会保険料控除額の合計3
        txt社会保険料控除額の合計(3) = 月別給与一覧表.txt社会保険料控除額の合計4
        txt社会保険料控除額の合計(4) = 月別給与一覧表.txt社会保険料控除額の合計5
        txt社会保険料控除額の合計(5) = 月別給与一覧表.txt社会保険料控除額の合計6
        txt社会保険料控除額の合計(6) = 月別給与一覧表.txt社会保険料控除額の合計7
        txt社会保険料控除額の合計(7) = 月別給与一覧表.txt社会保険料控除額の合計8
        txt社会保険料控除額の合計(8) = 月別給与一覧表.txt社会保険料控除額の合計9
        txt社会保険料控除額の合計(9) = 月別給与一覧表.txt社会保険料控除額の合計10

        txt源泉所得税(0) = 月別給与一覧表.txt源泉所得税1
        txt源泉所得税(1) = 月別給与一覧表.txt源泉所得税2
        txt源泉所得税(2) = 月別給与一覧表.txt源泉所得税3
        txt源泉所得税(3) = 月別給与一覧表.txt源泉所得税4
        txt源泉所得税(4) = 月別給与一覧表.txt源泉所得税5
        txt源泉所得税(5) = 月別給与一覧表.txt源泉所得税6
        txt源泉所得税(6) = 月別給与一覧表.txt源泉所得税7
        txt源泉所得税(7) = 月別給与一覧表.txt源泉所得税8
        txt源泉所得税(8) = 月別給与一覧表.txt源泉所得税9
        txt源泉所得税(9) = 月別給与一覧表.txt源泉所得税10

        ary住民税(0) = 月別給与一覧表.txt住民税1
        ary住民税(1) = 月別給与一覧表.txt住民税2
        ary住民税(2) = 月別給与一覧表.txt住民税3
        ary住民税(3) = 月別給与一覧表.txt住民税4
        ary住民税(4) = 月別給与一覧表.txt住民税5
        ary住民税(5) = 月別給与一覧表.txt住民税6
        ary住民税(6) = 月別給与一覧表.txt住民税7
        ary住民税(7) = 月別給与一覧表.txt住民税8
        ary住民税(8) = 月別給与一覧表.txt住民税9
        ary住民税(9) = 月別給与一覧表.txt住民税10

        ' 積立金 and 税還付 are read into their own variables below and shown on the slip unchanged.
        ary積立金(0) = 月別給与一覧表.txt積立金1
        ary積立金(1) = 月別給与一覧表.txt積立金2
        ary積立金(2) = 月別給与一覧表.txt積立金3
        ary積立金(3) = 月別給与一覧表.txt積立金4
        ary積立金(4) = 月別給与一覧表.txt積立金5
        ary積立金(5) = 月別給与一覧表.txt積立金6
        ary積立金(6) = 月別給与一覧表.txt積立金7
        ary積立金(7) = 月別給与一覧表.txt積立金8
        ary積立金(8) = 月別給与一覧表.txt積立金9
        ary積立金(9) = 月別給与一覧表.txt積立金10

        ary税還付(0) = 月別給与一覧表.txt税還付1
        ary税還付(1) = 月別給与一覧表.txt税還付2
        ary税還付(2) = 月別給与一覧表.txt税還付3
        ary税還付(3) = 月別給与一覧表.txt税還付4
        ary税還付(4) = 月別給与一覧表.txt税還付5
        ary税還付(5) = 月別給与一覧表.txt税還付6
        ary税還付(6) = 月別給与一覧表.txt税還付7
        ary税還付(7) = 月別給与一覧表.txt税還付8
        ary税還付(8) = 月別給与一覧表.txt税還付9
        ary税還付(9) = 月別給与一覧表.txt税還付10

        txt年末調整不足額(0) = 月別給与一覧表.txt年末調整不足額1
        txt年末調整不足額(1) = 月別給与一覧表.txt年末調整不足額2
        txt年末調整不足額(2) = 月別給与一覧表.txt年末調整不足額3
        txt年末調整不足額(3) = 月別給与一覧表.txt年末調整不足額4
        txt年末調整不足額(4) = 月別給与一覧表.txt年末調整不足額5
        txt年末調整不足額(5) = 月別給与一覧表.txt年末調整不足額6
        txt年末調整不足額(6) = 月別給与一覧表.txt年末調整不足額7
        txt年末調整不足額(7) = 月別給与一覧表.txt年末調整不足額8
        txt年末調整不足額(8) = 月別給与一覧表.txt年末調整不足額9
        txt年末調整不足額(9) = 月別給与一覧表.txt年末調整不足額10

        ary課税対象額(0) = 月別給与一覧表.txt課税対象額1
        ary課税対象額(1) = 月別給与一覧表.txt課税対象額2
        ary課税対象額(2) = 月別給与一覧表.txt課税対象額3
        ary課税対象額(3) = 月別給与一覧表.txt課税対象額4
        ary課税対象額(4) = 月別給与一覧表.txt課税対象額5
        ary課税対象額(5) = 月別給与一覧表.txt課税対象額6
        ary課税対象額(6) = 月別給与一覧表.txt課税対象額7
        ary課税対象額(7) = 月別給与一覧表.txt課税対象額8
        ary課税対象額(8) = 月別給与一覧表.txt課税対象額9
        ary課税対象額(9) = 月別給与一覧表.txt課税対象額10

        ' 総支給額 is taken from the list as already totalled; this handler adds nothing up itself.
        ary総支給額(0) = 月別給与一覧表.txt総支給額1
        ary総支給額(1) = 月別給与一覧表.txt総支給額2
        ary総支給額(2) = 月別給与一覧表.txt総支給額3
        ary総支給額(3) = 月別給与一覧表.txt総支給額4
        ary総支給額(4) = 月別給与一覧表.txt総支給額5
        ary総支給額(5) = 月別給与一覧表.txt総支給額6
        ary総支給額(6) = 月別給与一覧表.txt総支給額7
        ary総支給額(7) = 月別給与一覧表.txt総支給額8
        ary総支給額(8) = 月別給与一覧表.txt総支給額9
        ary総支給額(9) = 月別給与一覧表.txt総支給額10

        txt税金等控除額の合計(0) = 月別給与一覧表.txt税金等控除額の合計1
        txt税金等控除額の合計(1) = 月別給与一覧表.txt税金等控除額の合計2
        txt税金等控除額の合計(2) = 月別給与一覧表.txt税金等控除額の合計3
        txt税金等控除額の合計(3) = 月別給与一覧表.txt税金等控除額の合計4
        txt税金等控除額の合計(4) = 月別給与一覧表.txt税金等控除額の合計5
        txt税金等控除額の合計(5) = 月別給与一覧表.txt税金等控除額の合計6
        txt税金等控除額の合計(6) = 月別給与一覧表.txt税金等控除額の合計7
        txt税金等控除額の合計(7) = 月別給与一覧表.txt税金等控除額の合計8
        txt税金等控除額の合計(8) = 月別給与一覧表.txt税金等控除額の合計9
        txt税金等控除額の合計(9) = 月別給与一覧表.txt税金等控除額の合計10

        ary総控除額(0) = 月別給与一覧表.txt総控除額1
        ary総控除額(1) = 月別給与一覧表.txt総控除額2
        ary総控除額(2) = 月別給与一覧表.txt総控除額3
        ary総控除額(3) = 月別給与一覧表.txt総控除額4
        ary総控除額(4) = 月別給与一覧表.txt総控除額5
        ary総控除額(5) = 月別給与一覧表.txt総控除額6
        ary総控除額(6) = 月別給与一覧表.txt総控除額7
        ary総控除額(7) = 月別給与一覧表.txt総控除額8
        ary総控除額(8) = 月別給与一覧表.txt総控除額9
        ary総控除額(9) = 月別給与一覧表.txt総控除額10


        ' 差引支給額 feeds both the slip's 差引支給額 and its 当月支給額 fields.
        ary差引支給額(0) = 月別給与一覧表.txt差引支給額1
        ary差引支給額(1) = 月別給与一覧表.txt差引支給額2
        ary差引支給額(2) = 月別給与一覧表.txt差引支給額3
        ary差引支給額(3) = 月別給与一覧表.txt差引支給額4
        ary差引支給額(4) = 月別給与一覧表.txt差引支給額5
        ary差引支給額(5) = 月別給与一覧表.txt差引支給額6
        ary差引支給額(6) = 月別給与一覧表.txt差引支給額7
        ary差引支給額(7) = 月別給与一覧表.txt差引支給額8
        ary差引支給額(8) = 月別給与一覧表.txt差引支給額9
        ary差引支給額(9) = 月別給与一覧表.txt差引支給額10

        ' The Jet OLE DB provider opens the .mdb file at this fixed path. The database must exist
        ' there for either Fill to succeed. DataAdapter.Fill opens a closed connection and closes
        ' it again afterwards, so no explicit Open or Close is needed here.
        Dim cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '接続文字列を取得し、
        'データベースに接続する

        Dim da1, da2 As OleDb.OleDbDataAdapter
        'データアダプタ

        Dim dt1, dt2 As DataTable
        'データテーブル

        da1 = New OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        ' This table holds all employees ordered by 整理番号; its last row is the employee this
        ' button moves to.
        dt1 = New DataTable
        ' The ORDER BY makes row i the employee with the i-th smallest 整理番号. The loop pairs that
        ' row with list slot i, so the list must use the same ordering.
        da1.Fill(dt1)

        ' The join adds name and address columns, but the code below reads only 実施年月 and 所属コード
        ' from the result. At most one row is expected for one month and one code.
        da2 = New OleDb.OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, " & _
                          "サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 " & _
                          "WHERE 給与.実施年月=? AND WoID=?", cn)
        ' OleDb binds "?" placeholders by position and ignores the names given here. These two
        ' AddWithValue calls must therefore stay in the order of the placeholders: the month text
        ' first, then the WoID. The month is matched exactly as the combo box on 登録 shows it.
        da2.SelectCommand.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        ' The query is for the highest 整理番号, the employee this button moves to.
        da2.SelectCommand.Parameters.AddWithValue("?", Val(dt1.Compute("Max(整理番号)", "").ToString))


        '読み込むレコードと、取り出す先(データテーブル)
        'を、データアダプタに教える

        dt2 = New DataTable
        ' The result is empty when the chosen month has no 給与 row for this employee. The loop then
        ' blanks 所属コード and leaves the shown month as it is.
        da2.Fill(dt2)


        w_Int1 = txt社員コード.Text

        ' The last employee is the highest 整理番号, shown from the list row at its place in dt1, so
        ' the numbers need not run 1 to the row count. An empty table sets the code to 0, no pass
        ' of the loop matches, and the slip keeps its previous contents.
        w_Int1 = Val(dt1.Compute("Max(整理番号)", "").ToString)
        ' The Integer is turned into its decimal text, so a highest code of 12 shows as "12".
        txt社員コード.Text = w_Int1

        ' Each figure gets its own Decimal so the "#,##0" format can be applied. The numbering
        ' does not follow the slip's order; 総支給額 uses 27. A new money field needs a variable here,
        ' a read in the loop and a write below.
        Dim W_Kikan1 As Decimal
        Dim W_Kikan2 As Decimal
        Dim W_Kikan3 As Decimal
        Dim W_Kikan4 As Decimal
        Dim W_Kikan5 As Decimal
        Dim W_Kikan6 As Decimal
        Dim W_Kikan7 As Decimal
        Dim W_Kikan8 As Decimal
        Dim W_Kikan9 As Decimal
        Dim W_Kikan10 As Decimal
        Dim W_Kikan11 As Decimal
        Dim W_Kikan12 As Decimal
        Dim W_Kikan13 As Decimal
        Dim W_Kikan14 As Decimal
        Dim W_Kikan15 As Decimal
        Dim W_Kikan16 As Decimal
        Dim W_Kikan17 As Decimal
        Dim W_Kikan18 As Decimal
        Dim W_Kikan19 As Decimal
        Dim W_Kikan20 As Decimal
        Dim W_Kikan21 As Decimal
        Dim W_Kikan22 As Decimal
        Dim W_Kikan23 As Decimal
        Dim W_Kikan24 As Decimal
        Dim W_Kikan25 As Decimal
        Dim W_Kikan26 As Decimal
        Dim W_Kikan27 As Decimal

        ' Math.Min keeps i inside both dt1 and the ten-slot arrays. With 7 employees, i runs 0 to
        ' 6. With no employees the upper bound is -1 and the body never runs. With 12 employees, i
        ' stops at 9 while the highest code sits at row 11.
        For i = 0 To Math.Min(9, dt1.Rows.Count - 1)
            ' Option Strict is off, so the text is converted to a number before this comparison
            ' with row i's 整理番号. The code was just set to the highest one, so only the final
            ' pass matches. That i also indexes the ten-slot arrays, so the loop stops at the tenth;
            ' with more than ten employees no pass matches and the slip keeps what it showed.
            If txt社員コード.Text = dt1.Rows(i)("整理番号") Then
                ' Int converts the box text to a number and rounds it down to a whole value. For
                ' example "1234.7" gives 1234 and "-3.2" gives -4.
                W_Kikan1 = Int(ary基本給(i).Text)
                ' 賞与 alone uses Val. Val reads the leading number of the text, gives 0 for an
                ' empty box and keeps any fraction; the "#,##0" format then rounds that fraction
                ' to whole yen when it is shown.
                W_Kikan2 = Val(ary賞与(i).Text)
                W_Kikan3 = Int(ary時間外手当(i).Text)
                W_Kikan26 = Int(W_Kikan3)
                W_Kikan4 = Int(ary家族手当(i).Text)
                W_Kikan5 = Int(ary業務手当(i).Text)
                W_Kikan6 = Int(ary役職手当(i).Text)
                W_Kikan7 = Int(ary皆勤手当(i).Text)
                W_Kikan8 = Int(ary課税分交通費(i).Text)
                W_Kikan9 = Int(ary非課税分交通費(i).Text)
                W_Kikan10 = Int(txtその他の非課税分(i).Text)
                ' The list's 非課税分賃金の合計 is carried over as is and appears on the slip under
                ' txt非課税額計.
                W_Kikan11 = Int(txt非課税分賃金の合計(i).Text)
                W_Kikan27 = Int(ary総支給額(i).Text)
                ' Insurance premiums are read one by one. The 社会保険料控除額の合計 read just after is the
                ' list's own total, not a sum of these four.
                W_Kikan12 = Int(ary健康保険料(i).Text)
                W_Kikan13 = Int(ary介護保険料(i).Text)
                W_Kikan14 = Int(ary厚生年金保険料(i).Text)
                W_Kikan15 = Int(ary雇用保険料(i).Text)
                W_Kikan16 = Int(txt社会保険料控除額の合計(i).Text)
                ' 課税対象額 and 源泉所得税 are taken from the list as calculated there; the slip only
                ' reformats them.
                W_Kikan17 = Int(ary課税対象額(i).Text)
                W_Kikan18 = Int(txt源泉所得税(i).Text)
                W_Kikan19 = Int(ary住民税(i).Text)
                W_Kikan20 = Int(ary総控除額(i).Text)
                ' 社会保険料調整額, 積立金, 税還付 and 年末調整不足額 each map to one slip field, under shortened names
                ' such as txt社会保険料調整 and txt年調不足分.
                W_Kikan21 = Int(txt社会保険料調整額(i).Text)
                W_Kikan22 = Int(ary積立金(i).Text)
                W_Kikan23 = Int(ary税還付(i).Text)
                W_Kikan24 = Int(txt年末調整不足額(i).Text)
                W_Kikan25 = Int(ary差引支給額(i).Text)

                ' With no 給与 row for this month and code, 所属コード is left blank and the month
                ' stays as shown. The SELECT names 給与.実施年月 both through
                ' 給与.* and again on its own, and the column is read by that qualified name, so
                ' this key has to stay in step with the query text.
                If dt2.Rows.Count > 0 Then
                    txt支給年月.Text = dt2.Rows(0).Item("給与.実施年月").ToString
                    txt所属コード.Text = dt2.Rows(0).Item("所属コード").ToString
                Else
                    txt所属コード.Text = ""
                End If
                ' Writes back the matched row's own 整理番号. This equals the highest code set before
                ' the loop, because only a matching row reaches this line.
                txt社員コード.Text = dt1.Rows(i)("整理番号")
                ' The name comes from the list slot, not from the joined query, so slip and list
                ' always agree.
                txt氏名.Text = ary氏名(i).Text
                ' A backslash prefix is added and the value is grouped by thousands. For example
                ' 254300 shows as "\ 254,300", 0 as "\ 0" and -1500 as "\ -1,500". Japanese fonts
                ' draw this backslash as the yen sign.
                txt基本給.Text = "\ " & W_Kikan1.ToString("#,##0")
                txt賞与.Text = "\ " & W_Kikan2.ToString("#,##0")
                txt時間外手当.Text = "\ " & W_Kikan3.ToString("#,##0")
                txt家族手当.Text = "\ " & W_Kikan4.ToString("#,##0")
                txt業務手当.Text = "\ " & W_Kikan5.ToString("#,##0")
                txt役職手当.Text = "\ " & W_Kikan6.ToString("#,##0")
                txt皆勤手当.Text = "\ " & W_Kikan7.ToString("#,##0")
                txt課税分交通費.Text = "\ " & W_Kikan8.ToString("#,##0")
                txt非課税分交通費.Text = "\ " & W_Kikan9.ToString("#,##0")
                txtその他非課税分.Text = "\ " & W_Kikan10.ToString("#,##0")
                txt非課税額計.Text = "\ " & W_Kikan11.ToString("#,##0")
                ' The total pay is copied from the list's 総支給額 rather than summed from the
                ' allowances above.
                txt総支給額.Text = "\ " & W_Kikan27.ToString("#,##0")
                txt健康保険料.Text = "\ " & W_Kikan12.ToString("#,##0")
                txt介護保険料.Text = "\ " & W_Kikan13.ToString("#,##0")
                txt厚生年金保険料.Text = "\ " & W_Kikan14.ToString("#,##0")
                txt雇用保険料.Text = "\ " & W_Kikan15.ToString("#,##0")
                ' The slip's totals are the list's totals. They can disagree with the parts shown
                ' if the list's parts were edited without its totals being updated.
                txt社会保険料合計.Text = "\ " & W_Kikan16.ToString("#,##0")
                txt課税対象額.Text = "\ " & W_Kikan17.ToString("#,##0")
                txt所得税.Text = "\ " & W_Kikan18.ToString("#,##0")
                txt住民税.Text = "\ " & W_Kikan19.ToString("#,##0")
                ' 総控除額 is shown as read from the list.
                txt総控除額.Text = "\ " & W_Kikan20.ToString("#,##0")
                txt社会保険料調整.Text = "\ " & W_Kikan21.ToString("#,##0")
                txt積立金.Text = "\ " & W_Kikan22.ToString("#,##0")
                txt税還付.Text = "\ " & W_Kikan23.ToString("#,##0")
                txt年調不足分.Text = "\ " & W_Kikan24.ToString("#,##0")
                txt差引支給額.Text = "\ " & W_Kikan25.ToString("#,##0")
                ' Day counts and hours are copied as plain text with no conversion, so a blank or
                ' decimal entry appears on the slip exactly as the list shows it.
                txt就業日数.Text = txt就業(i).Text
                txt出勤日数.Text = txt出勤(i).Text
                txt有給日数.Text = txt有給休暇(i).Text
                txt特別日数.Text = txt特別(i).Text
                txt欠勤日数.Text = txt欠勤(i).Text
                txt遅刻日数.Text = txt遅刻(i).Text
                ' 出勤時間 and the three overtime columns go to the slip's hour fields one for one.
                txt出勤時間.Text = ary出勤時間(i).Text
                txt残業時間.Text = txt残業(i).Text
                txt深夜残業時間.Text = txt深夜(i).Text
                txt休日出勤時間.Text = txt休日(i).Text
                ' 当月支給額 reuses the 差引支給額 value, so after this handler the two fields always show
                ' the same amount.
                txt当月支給額.Text = "\ " & W_Kikan25.ToString("#,##0")
            End If
        Next i

    End Sub
End Class
