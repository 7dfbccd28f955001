' Handles the next button on a pay slip form. It moves the shown employee code to the next stored
' 整理番号 and fills the slip from the matching row of a ten-row monthly pay list form. The list
' form's text boxes are gathered into per-field arrays indexed 0 to 9. The employee table and the
' month's pay record are read from a Jet database through OleDb, and the first (up to) ten
' employees are scanned for the matching code. Amounts come from the list form's text, cut to
' whole numbers and shown with a yen prefix. Only the month and 所属コード come from the database.
Imports System.Data.OleDb


Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The only state carried between clicks is the code in txt社員コード. It is read as the starting
    ''' point and then overwritten with the result, so each click moves forward one stored employee
    ''' until the highest code is reached. The list form and the registration form's month must
    ''' already be filled, because every amount and the query month are read from them at click
    ''' time.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Each array maps a list row index to that row's box: box N lands at index N-1. The loop
        ' uses the same index as the row position in the employee table, so list row N is treated
        ' as the N-th employee in 整理番号 order. A new field needs an array built the same way plus
        ' matching assignments in the loop.
        Dim 氏名(9) As TextBox
        氏名(0) = 月別給与一覧表.txt氏名1
        氏名(1) = 月別給与一覧表.txt氏名2
        氏名(2) = 月別給与一覧表.txt氏名3
        氏名(3) = 月別給与一覧表.txt氏名4
        氏名(4) = 月別給与一覧表.txt氏名5
        氏名(5) = 月別給与一覧表.txt氏名6
        氏名(6) = 月別給与一覧表.txt氏名7
        氏名(7) = 月別給与一覧表.txt氏名8
        氏名(8) = 月別給与一覧表.txt氏名9
        氏名(9) = 月別給与一覧表.txt氏名10

        ' The day and hour arrays from here to 休日出勤時間 are copied to the slip as raw text. They are
        ' never parsed, so blanks or odd text pass through unchanged.
        Dim 就業日数(9) As TextBox
        就業日数(0) = 月別給与一覧表.txt就業1
        就業日数(1) = 月別給与一覧表.txt就業2
        就業日数(2) = 月別給与一覧表.txt就業3
        就業日数(3) = 月別給与一覧表.txt就業4
        就業日数(4) = 月別給与一覧表.txt就業5
        就業日数(5) = 月別給与一覧表.txt就業6
        就業日数(6) = 月別給与一覧表.txt就業7
        就業日数(7) = 月別給与一覧表.txt就業8
        就業日数(8) = 月別給与一覧表.txt就業9
        就業日数(9) = 月別給与一覧表.txt就業10

        Dim 出勤日数(9) As TextBox
        出勤日数(0) = 月別給与一覧表.txt出勤1
        出勤日数(1) = 月別給与一覧表.txt出勤2
        出勤日数(2) = 月別給与一覧表.txt出勤3
        出勤日数(3) = 月別給与一覧表.txt出勤4
        出勤日数(4) = 月別給与一覧表.txt出勤5
        出勤日数(5) = 月別給与一覧表.txt出勤6
        出勤日数(6) = 月別給与一覧表.txt出勤7
        出勤日数(7) = 月別給与一覧表.txt出勤8
        出勤日数(8) = 月別給与一覧表.txt出勤9
        出勤日数(9) = 月別給与一覧表.txt出勤10

        Dim 有給休暇(9) As TextBox
        有給休暇(0) = 月別給与一覧表.txt有給休暇1
        有給休暇(1) = 月別給与一覧表.txt有給休暇2
        有給休暇(2) = 月別給与一覧表.txt有給休暇3
        有給休暇(3) = 月別給与一覧表.txt有給休暇4
        有給休暇(4) = 月別給与一覧表.txt有給休暇5
        有給休暇(5) = 月別給与一覧表.txt有給休暇6
        有給休暇(6) = 月別給与一覧表.txt有給休暇7
        有給休暇(7) = 月別給与一覧表.txt有給休暇8
        有給休暇(8) = 月別給与一覧表.txt有給休暇9
        有給休暇(9) = 月別給与一覧表.txt有給休暇10

        Dim 特別(9) As TextBox
        特別(0) = 月別給与一覧表.txt特別1
        特別(1) = 月別給与一覧表.txt特別2
        特別(2) = 月別給与一覧表.txt特別3
        特別(3) = 月別給与一覧表.txt特別4
        特別(4) = 月別給与一覧表.txt特別5
        特別(5) = 月別給与一覧表.txt特別6
        特別(6) = 月別給与一覧表.txt特別7
        特別(7) = 月別給与一覧表.txt特別8
        特別(8) = 月別給与一覧表.txt特別9
        特別(9) = 月別給与一覧表.txt特別10

        Dim 欠勤日数(9) As TextBox
        欠勤日数(0) = 月別給与一覧表.txt欠勤1
        欠勤日数(1) = 月別給与一覧表.txt欠勤2
        欠勤日数(2) = 月別給与一覧表.txt欠勤3
        欠勤日数(3) = 月別給与一覧表.txt欠勤4
        欠勤日数(4) = 月別給与一覧表.txt欠勤5
        欠勤日数(5) = 月別給与一覧表.txt欠勤6
        欠勤日数(6) = 月別給与一覧表.txt欠勤7
        欠勤日数(7) = 月別給与一覧表.txt欠勤8
        欠勤日数(8) = 月別給与一覧表.txt欠勤9
        欠勤日数(9) = 月別給与一覧表.txt欠勤10

        Dim 遅刻(9) As TextBox
        遅刻(0) = 月別給与一覧表.txt遅刻1
        遅刻(1) = 月別給与一覧表.txt遅刻2
        遅刻(2) = 月別給与一覧表.txt遅刻3
        遅刻(3) = 月別給与一覧表.txt遅刻4
        遅刻(4) = 月別給与一覧表.txt遅刻5
        遅刻(5) = 月別給与一覧表.txt遅刻6
        遅刻(6) = 月別給与一覧表.txt遅刻7
        遅刻(7) = 月別給与一覧表.txt遅刻8
        遅刻(8) = 月別給与一覧表.txt遅刻9
        遅刻(9) = 月別給与一覧表.txt遅刻10

        Dim 出勤時間(9) As TextBox
        出勤時間(0) = 月別給与一覧表.txt出勤時間1
        出勤時間(1) = 月別給与一覧表.txt出勤時間2
        出勤時間(2) = 月別給与一覧表.txt出勤時間3
        出勤時間(3) = 月別給与一覧表.txt出勤時間4
        出勤時間(4) = 月別給与一覧表.txt出勤時間5
        出勤時間(5) = 月別給与一覧表.txt出勤時間6
        出勤時間(6) = 月別給与一覧表.txt出勤時間7
        出勤時間(7) = 月別給与一覧表.txt出勤時間8
        出勤時間(8) = 月別給与一覧表.txt出勤時間9
        出勤時間(9) = 月別給与一覧表.txt出勤時間10

        Dim 残業時間(9) As TextBox
        残業時間(0) = 月別給与一覧表.txt残業1
        残業時間(1) = 月別給与一覧表.txt残業2
        残業時間(2) = 月別給与一覧表.txt残業3
        残業時間(3) = 月別給与一覧表.txt残業4
        残業時間(4) = 月別給与一覧表.txt残業5
        残業時間(5) = 月別給与一覧表.txt残業6
        残業時間(6) = 月別給与一覧表.txt残業7
        残業時間(7) = 月別給与一覧表.txt残業8
        残業時間(8) = 月別給与一覧表.txt残業9
        残業時間(9) = 月別給与一覧表.txt残業10

        Dim 深夜残業時間(9) As TextBox
        深夜残業時間(0) = 月別給与一覧表.txt深夜1
        深夜残業時間(1) = 月別給与一覧表.txt深夜2
        深夜残業時間(2) = 月別給与一覧表.txt深夜3
        深夜残業時間(3) = 月別給与一覧表.txt深夜4
        深夜残業時間(4) = 月別給与一覧表.txt深夜5
        深夜残業時間(5) = 月別給与一覧表.txt深夜6
        深夜残業時間(6) = 月別給与一覧表.txt深夜7
        深夜残業時間(7) = 月別給与一覧表.txt深夜8
        深夜残業時間(8) = 月別給与一覧表.txt深夜9
        深夜残業時間(9) = 月別給与一覧表.txt深夜10

        Dim 休日出勤時間(9) As TextBox
        休日出勤時間(0) = 月別給与一覧表.txt休日1
        休日出勤時間(1) = 月別給与一覧表.txt休日2
        休日出勤時間(2) = 月別給与一覧表.txt休日3
        休日出勤時間(3) = 月別給与一覧表.txt休日4
        休日出勤時間(4) = 月別給与一覧表.txt休日5
        休日出勤時間(5) = 月別給与一覧表.txt休日6
        休日出勤時間(6) = 月別給与一覧表.txt休日7
        休日出勤時間(7) = 月別給与一覧表.txt休日8
        休日出勤時間(8) = 月別給与一覧表.txt休日9
        休日出勤時間(9) = 月別給与一覧表.txt休日10

        ' The money arrays from 基本給 onward are each parsed to a number inside the loop. Apart from
        ' 賞与, they go through Int, so each of those boxes must hold numeric text when its row is
        ' matched.
        Dim 基本給(9) As TextBox
        基本給(0) = 月別給与一覧表.txt基本給1
        基本給(1) = 月別給与一覧表.txt基本給2
        基本給(2) = 月別給与一覧表.txt基本給3
        基本給(3) = 月別給与一覧表.txt基本給4
        基本給(4) = 月別給与一覧表.txt基本給5
        基本給(5) = 月別給与一覧表.txt基本給6
        基本給(6) = 月別給与一覧表.txt基本給7
        基本給(7) = 月別給与一覧表.txt基本給8
        基本給(8) = 月別給与一覧表.txt基本給9
        基本給(9) = 月別給与一覧表.txt基本給10

        Dim 時間外手当(9) As TextBox
        時間外手当(0) = 月別給与一覧表.txt時間外手当1
        時間外手当(1) = 月別給与一覧表.txt時間外手当2
        時間外手当(2) = 月別給与一覧表.txt時間外手当3
        時間外手当(3) = 月別給与一覧表.txt時間外手当4
        時間外手当(4) = 月別給与一覧表.txt時間外手当5
        時間外手当(5) = 月別給与一覧表.txt時間外手当6
        時間外手当(6) = 月別給与一覧表.txt時間外手当7
        時間外手当(7) = 月別給与一覧表.txt時間外手当8
        時間外手当(8) = 月別給与一覧表.txt時間外手当9
        時間外手当(9) = 月別給与一覧表.txt時間外手当10

        ' Unlike the other money arrays, 賞与 is parsed with Val. A blank box therefore yields 0,
        ' and text such as "12abc" yields 12, instead of raising an error.
        Dim 賞与(9) As TextBox
        賞与(0) = 月別給与一覧表.txt賞与1
        賞与(1) = 月別給与一覧表.txt賞与2
        賞与(2) = 月別給与一覧表.txt賞与3
        賞与(3) = 月別給与一覧表.txt賞与4
        賞与(4) = 月別給与一覧表.txt賞与5
        賞与(5) = 月別給与一覧表.txt賞与6
        賞与(6) = 月別給与一覧表.txt賞与7
        賞与(7) = 月別給与一覧表.txt賞与8
        賞与(8) = 月別給与一覧表.txt賞与9
        賞与(9) = 月別給与一覧表.txt賞与10

        Dim 家族手当(9) As TextBox
        家族手当(0) = 月別給与一覧表.txt家族手当1
        家族手当(1) = 月別給与一覧表.txt家族手当2
        家族手当(2) = 月別給与一覧表.txt家族手当3
        家族手当(3) = 月別給与一覧表.txt家族手当4
        家族手当(4) = 月別給与一覧表.txt家族手当5
        家族手当(5) = 月別給与一覧表.txt家族手当6
        家族手当(6) = 月別給与一覧表.txt家族手当7
        家族手当(7) = 月別給与一覧表.txt家族手当8
        家族手当(8) = 月別給与一覧表.txt家族手当9
        家族手当(9) = 月別給与一覧表.txt家族手当10

        Dim 業務手当(9) As TextBox
        業務手当(0) = 月別給与一覧表.txt業務手当1
        業務手当(1) = 月別給与一覧表.txt業務手当2
        業務手当(2) = 月別給与一覧表.txt業務手当3
        業務手当(3) = 月別給与一覧表.txt業務手当4
        業務手当(4) = 月別給与一覧表.txt業務手当5
        業務手当(5) = 月別給与一覧表.txt業務手当6
        業務手当(6) = 月別給与一覧表.txt業務手当7
        業務手当(7) = 月別給与一覧表.txt業務手当8
        業務手当(8) = 月別給与一覧表.txt業務手当9
        業務手当(9) = 月別給与一覧表.txt業務手当10

        Dim 皆勤手当(9) As TextBox
        皆勤手当(0) = 月別給与一覧表.txt皆勤手当1
        皆勤手当(1) = 月別給与一覧表.txt皆勤手当2
        皆勤手当(2) = 月別給与一覧表.txt皆勤手当3
        皆勤手当(3) = 月別給与一覧表.txt皆勤手当4
        皆勤手当(4) = 月別給与一覧表.txt皆勤手当5
        皆勤手当(5) = 月別給与一覧表.txt皆勤手当6
        皆勤手当(6) = 月別給与一覧表.txt皆勤手当7
        皆勤手当(7) = 月別給与一覧表.txt皆勤手当8
        皆勤手当(8) = 月別給与一覧表.txt皆勤手当9
        皆勤手当(9) = 月別給与一覧表.txt皆勤手当10

        Dim 役職手当(9) As TextBox
        役職手当(0) = 月別給与一覧表.txt役職手当1
        役職手当(1) = 月別給与一覧表.txt役職手当2
        役職手当(2) = 月別給与一覧表.txt役職手当3
        役職手当(3) = 月別給与一覧表.txt役職手当4
        役職手当(4) = 月別給与一覧表.txt役職手当5
        役職手当(5) = 月別給与一覧表.txt役職手当6
        役職手当(6) = 月別給与一覧表.txt役職手当7
        役職手当(7) = 月別給与一覧表.txt役職手当8
        役職手当(8) = 月別給与一覧表.txt役職手当9
        役職手当(9) = 月別給与一覧表.txt役職手当10

        Dim 課税分交通費(9) As TextBox
        課税分交通費(0) = 月別給与一覧表.txt課税分交通費1
        課税分交通費(1) = 月別給与一覧表.txt課税分交通費2
        課税分交通費(2) = 月別給与一覧表.txt課税分交通費3
        課税分交通費(3) = 月別給与一覧表.txt課税分交通費4
        課税分交通費(4) = 月別給与一覧表.txt課税分交通費5
        課税分交通費(5) = 月別給与一覧表.txt課税分交通費6
        課税分交通費(6) = 月別給与一覧表.txt課税分交通費7
        課税分交通費(7) = 月別給与一覧表.txt課税分交通費8
        課税分交通費(8) = 月別給与一覧表.txt課税分交通費9
        課税分交通費(9) = 月別給与一覧表.txt課税分交通費10

        Dim 基本給及び諸手当の合計(9) As TextBox
        基本給及び諸手当の合計(0) = 月別給与一覧表.txt基本給及び諸手当の合計1
        基本給及び諸手当の合計(1) = 月別給与一覧表.txt基本給及び諸手当の合計2
        基本給及び諸手当の合計(2) = 月別給与一覧表.txt基本給及び諸手当の合計3
        基本給及び諸手当の合計(3) = 月別給与一覧表.txt基本給及び諸手当の合計4
        基本給及び諸手当の合計(4) = 月別給与一覧表.txt基本給及び諸手当の合計5
        基本給及び諸手当の合計(5) = 月別給与一覧表.txt基本給及び諸手当の合計6
        基本給及び諸手当の合計(6) = 月別給与一覧表.txt基本給及び諸手当の合計7
        基本給及び諸手当の合計(7) = 月別給与一覧表.txt基本給及び諸手当の合計8
        基本給及び諸手当の合計(8) = 月別給与一覧表.txt基本給及び諸手当の合計9
        基本給及び諸手当の合計(9) = 月別給与一覧表.txt基本給及び諸手当の合計10

        Dim 非課税分交通費(9) As TextBox
        非課税分交通費(0) = 月別給与一覧表.txt非課税分交通費1
        非課税分交通費(1) = 月別給与一覧表.txt非課税分交通費2
        非課税分交通費(2) = 月別給与一覧表.txt非課税分交通費3
        非課税分交通費(3) = 月別給与一覧表.txt非課税分交通費4
        非課税分交通費(4) = 月別給与一覧表.txt非課税分交通費5
        非課税分交通費(5) = 月別給与一覧表.txt非課税分交通費6
        非課税分交通費(6) = 月別給与一覧表.txt非課税分交通費7
        非課税分交通費(7) = 月別給与一覧表.txt非課税分交通費8
        非課税分交通費(8) = 月別給与一覧表.txt非課税分交通費9
        非課税分交通費(9) = 月別給与一覧表.txt非課税分交通費10

        ' The その他 array reads the list's その他の非課税分 boxes, and its value ends up in txtその他非課税分 on
        ' the slip.
        Dim その他(9) As TextBox
        その他(0) = 月別給与一覧表.txtその他の非課税分1
        その他(1) = 月別給与一覧表.txtその他の非課税分2
        その他(2) = 月別給与一覧表.txtその他の非課税分3
        その他(3) = 月別給与一覧表.txtその他の非課税分4
        その他(4) = 月別給与一覧表.txtその他の非課税分5
        その他(5) = 月別給与一覧表.txtその他の非課税分6
        その他(6) = 月別給与一覧表.txtその他の非課税分7
        その他(7) = 月別給与一覧表.txtその他の非課税分8
        その他(8) = 月別給与一覧表.txtその他の非課税分9
        その他(9) = 月別給与一覧表.txtその他の非課税分10

        Dim 非課税分賃金の合計(9) As TextBox
        非課税分賃金の合計(0) = 月別給与一覧表.txt非課税分賃金の合計1
        非課税分賃金の合計(1) = 月別給与一覧表.txt非課税分賃金の合計2
        非課税分賃金の合計(2) = 月別給与一覧表.txt非課税分賃金の合計3
        非課税分賃金の合計(3) = 月別給与一覧表.txt非課税分賃金の合計4
        非課税分賃金の合計(4) = 月別給与一覧表.txt非課税分賃金の合計5
        非課税分賃金の合計(5) = 月別給与一覧表.txt非課税分賃金の合計6
        非課税分賃金の合計(6) = 月別給与一覧表.txt非課税分賃金の合計7
        非課税分賃金の合計(7) = 月別給与一覧表.txt非課税分賃金の合計8
        非課税分賃金の合計(8) = 月別給与一覧表.txt非課税分賃金の合計9
        非課税分賃金の合計(9) = 月別給与一覧表.txt非課税分賃金の合計10

        Dim 健康保険料(9) As TextBox
        健康保険料(0) = 月別給与一覧表.txt健康保険料1
        健康保険料(1) = 月別給与一覧表.txt健康保険料2
        健康保険料(2) = 月別給与一覧表.txt健康保険料3
        健康保険料(3) = 月別給与一覧表.txt健康保険料4
        健康保険料(4) = 月別給与一覧表.txt健康保険料5
        健康保険料(5) = 月別給与一覧表.txt健康保険料6
        健康保険料(6) = 月別給与一覧表.txt健康保険料7
        健康保険料(7) = 月別給与一覧表.txt健康保険料8
        健康保険料(8) = 月別給与一覧表.txt健康保険料9
        健康保険料(9) = 月別給与一覧表.txt健康保険料10

        Dim 介護保険料(9) As TextBox
        介護保険料(0) = 月別給与一覧表.txt介護保険料1
        介護保険料(1) = 月別給与一覧表.txt介護保険料2
        介護保険料(2) = 月別給与一覧表.txt介護保険料3
        介護保険料(3) = 月別給与一覧表.txt介護保険料4
        介護保険料(4) = 月別給与一覧表.txt介護保険料5
        介護保険料(5) = 月別給与一覧表.txt介護保険料6
        介護保険料(6) = 月別給与一覧表.txt介護保険料7
        介護保険料(7) = 月別給与一覧表.txt介護保険料8
        介護保険料(8) = 月別給与一覧表.txt介護保険料9
        介護保険料(9) = 月別給与一覧表.txt介護保険料10

        Dim 厚生年金保険料(9) As TextBox
        厚生年金保険料(0) = 月別給与一覧表.txt厚生年金保険料1
        厚生年金保険料(1) = 月別給与一覧表.txt厚生年金保険料2
        厚生年金保険料(2) = 月別給与一覧表.txt厚生年金保険料3
        厚生年金保険料(3) = 月別給与一覧表.txt厚生年金保険料4
        厚生年金保険料(4) = 月別給与一覧表.txt厚生年金保険料5
        厚生年金保険料(5) = 月別給与一覧表.txt厚生年金保険料6
        厚生年金保険料(6) = 月別給与一覧表.txt厚生年金保険料7
        厚生年金保険料(7) = 月別給与一覧表.txt厚生年金保険料8
        厚生年金保険料(8) = 月別給与一覧表.txt厚生年金保険料9
        厚生年金保険料(9) = 月別給与一覧表.txt厚生年金保険料10

        Dim 雇用保険料(9) As TextBox
        雇用保険料(0) = 月別給与一覧表.txt雇用保険料1
        雇用保険料(1) = 月別給与一覧表.txt雇用保険料2
        雇用保険料(2) = 月別給与一覧表.txt雇用保険料3
        雇用保険料(3) = 月別給与一覧表.txt雇用保険料4
        雇用保険料(4) = 月別給与一覧表.txt雇用保険料5
        雇用保険料(5) = 月別給与一覧表.txt雇用保険料6
        雇用保険料(6) = 月別給与一覧表.txt雇用保険料7
        雇用保険料(7) = 月別給与一覧表.txt雇用保険料8
        雇用保険料(8) = 月別給与一覧表.txt雇用保険料9
        雇用保険料(9) = 月別給与一覧表.txt雇用保険料10

        Dim 社会保険料調整額(9) As TextBox
        社会保険料調整額(0) = 月別給与一覧表.txt社会保険料調整額1
        社会保険料調整額(1) = 月別給与一覧表.txt社会保険料調整額2
        社会保険料調整額(2) = 月別給与一覧表.txt社会保険料調整額3
        社会保険料調整額(3) = 月別給与一覧表.txt社会保険料調整額4
        社会保険料調整額(4) = 月別給与一覧表.txt社会保険料調整額5
        社会保険料調整額(5) = 月別給与一覧表.txt社会保険料調整額6
        社会保険料調整額(6) = 月別給与一覧表.txt社会保険料調整額7
        社会保険料調整額(7) = 月別給与一覧表.txt社会保険料調整額8
        社会保険料調整額(8) = 月別給与一覧表.txt社会保険料調整額9
        社会保険料調整額(9) = 月別給与一覧表.txt社会保険料調整額10

        ' The list's 社会保険料控除額の合計 feeds 社会保険料の合計2, which is shown in txt社会保険料合計.
        Dim 社会保険料控除額の合計(9) As TextBox
        社会保険料控除額の合計(0) = 月別給与一覧表.txt社会保険料控除額の合計1
        社会保険料控除額の合計(1) = 月別給与一覧表.txt社会保険料控除額の合計2
        社会保険料控除額の合計(2) = 月別給与一覧表.txt社会保険料控除額の合計3
        社会保険料控除額の合計(3) = 月別給与一覧表.txt社会保険料控除額の合計4
        社会保険料控除額の合計(4) = 月別給与一覧表.txt社会保険料控除額の合計5
        社会保険料控除額の合計(5) = 月別給与一覧表.txt社会保険料控除額の合計6
        社会保険料控除額の合計(6) = 月別給与一覧表.txt社会保険料控除額の合計7
        社会保険料控除額の合計(7) = 月別給与一覧表.txt社会保険料控除額の合計8
        社会保険料控除額の合計(8) = 月別給与一覧表.txt社会保険料控除額の合計9
        社会保険料控除額の合計(9) = 月別給与一覧表.txt社会保険料控除額の合計10

        Dim 源泉所得税(9) As TextBox
        源泉所得税(0) = 月別給与一覧表.txt源泉所得税1
        源泉所得税(1) = 月別給与一覧表.txt源泉所得税2
        源泉所得税(2) = 月別給与一覧表.txt源泉所得税3
        源泉所得税(3) = 月別給与一覧表.txt源泉所得税4
        源泉所得税(4) = 月別給与一覧表.txt源泉所得税5
        源泉所得税(5) = 月別給与一覧表.txt源泉所得税6
        源泉所得税(6) = 月別給与一覧表.txt源泉所得税7
        源泉所得税(7) = 月別給与一覧表.txt源泉所得税8
        源泉所得税(8) = 月別給与一覧表.txt源泉所得税9
        源泉所得税(9) = 月別給与一覧表.txt源泉所得税10

        Dim 住民税(9) As TextBox
        住民税(0) = 月別給与一覧表.txt住民税1
        住民税(1) = 月別給与一覧表.txt住民税2
        住民税(2) = 月別給与一覧表.txt住民税3
        住民税(3) = 月別給与一覧表.txt住民税4
        住民税(4) = 月別給与一覧表.txt住民税5
        住民税(5) = 月別給与一覧表.txt住民税6
        住民税(6) = 月別給与一覧表.txt住民税7
        住民税(7) = 月別給与一覧表.txt住民税8
        住民税(8) = 月別給与一覧表.txt住民税9
        住民税(9) = 月別給与一覧表.txt住民税10

        Dim 積立金(9) As TextBox
        積立金(0) = 月別給与一覧表.txt積立金1
        積立金(1) = 月別給与一覧表.txt積立金2
        積立金(2) = 月別給与一覧表.txt積立金3
        積立金(3) = 月別給与一覧表.txt積立金4
        積立金(4) = 月別給与一覧表.txt積立金5
        積立金(5) = 月別給与一覧表.txt積立金6
        積立金(6) = 月別給与一覧表.txt積立金7
        積立金(7) = 月別給与一覧表.txt積立金8
        積立金(8) = 月別給与一覧表.txt積立金9
        積立金(9) = 月別給与一覧表.txt積立金10

        Dim 税還付(9) As TextBox
        税還付(0) = 月別給与一覧表.txt税還付1
        税還付(1) = 月別給与一覧表.txt税還付2
        税還付(2) = 月別給与一覧表.txt税還付3
        税還付(3) = 月別給与一覧表.txt税還付4
        税還付(4) = 月別給与一覧表.txt税還付5
        税還付(5) = 月別給与一覧表.txt税還付6
        税還付(6) = 月別給与一覧表.txt税還付7
        税還付(7) = 月別給与一覧表.txt税還付8
        税還付(8) = 月別給与一覧表.txt税還付9
        税還付(9) = 月別給与一覧表.txt税還付10

        Dim 年末調整不足額(9) As TextBox
        年末調整不足額(0) = 月別給与一覧表.txt年末調整不足額1
        年末調整不足額(1) = 月別給与一覧表.txt年末調整不足額2
        年末調整不足額(2) = 月別給与一覧表.txt年末調整不足額3
        年末調整不足額(3) = 月別給与一覧表.txt年末調整不足額4
        年末調整不足額(4) = 月別給与一覧表.txt年末調整不足額5
        年末調整不足額(5) = 月別給与一覧表.txt年末調整不足額6
        年末調整不足額(6) = 月別給与一覧表.txt年末調整不足額7
        年末調整不足額(7) = 月別給与一覧表.txt年末調整不足額8
        年末調整不足額(8) = 月別給与一覧表.txt年末調整不足額9
        年末調整不足額(9) = 月別給与一覧表.txt年末調整不足額10

        Dim 課税対象額(9) As TextBox
        課税対象額(0) = 月別給与一覧表.txt課税対象額1
        課税対象額(1) = 月別給与一覧表.txt課税対象額2
        課税対象額(2) = 月別給与一覧表.txt課税対象額3
        課税対象額(3) = 月別給与一覧表.txt課税対象額4
        課税対象額(4) = 月別給与一覧表.txt課税対象額5
        課税対象額(5) = 月別給与一覧表.txt課税対象額6
        課税対象額(6) = 月別給与一覧表.txt課税対象額7
        課税対象額(7) = 月別給与一覧表.txt課税対象額8
        課税対象額(8) = 月別給与一覧表.txt課税対象額9
        課税対象額(9) = 月別給与一覧表.txt課税対象額10

        ' Totals such as 総支給額, 総控除額 and 差引支給額 are taken as already computed on the list. This
        ' handler does no arithmetic between fields, so a wrong total on the list is shown as is.
        Dim 総支給額(9) As TextBox
        総支給額(0) = 月別給与一覧表.txt総支給額1
        総支給額(1) = 月別給与一覧表.txt総支給額2
        総支給額(2) = 月別給与一覧表.txt総支給額3
        総支給額(3) = 月別給与一覧表.txt総支給額4
        総支給額(4) = 月別給与一覧表.txt総支給額5
        総支給額(5) = 月別給与一覧表.txt総支給額6
        総支給額(6) = 月別給与一覧表.txt総支給額7
        総支給額(7) = 月別給与一覧表.txt総支給額8
        総支給額(8) = 月別給与一覧表.txt総支給額9
        総支給額(9) = 月別給与一覧表.txt総支給額10

        Dim 税金等控除額の合計(9) As TextBox
        税金等控除額の合計(0) = 月別給与一覧表.txt税金等控除額の合計1
        税金等控除額の合計(1) = 月別給与一覧表.txt税金等控除額の合計2
        税金等控除額の合計(2) = 月別給与一覧表.txt税金等控除額の合計3
        税金等控除額の合計(3) = 月別給与一覧表.txt税金等控除額の合計4
        税金等控除額の合計(4) = 月別給与一覧表.txt税金等控除額の合計5
        税金等控除額の合計(5) = 月別給与一覧表.txt税金等控除額の合計6
        税金等控除額の合計(6) = 月別給与一覧表.txt税金等控除額の合計7
        税金等控除額の合計(7) = 月別給与一覧表.txt税金等控除額の合計8
        税金等控除額の合計(8) = 月別給与一覧表.txt税金等控除額の合計9
        税金等控除額の合計(9) = 月別給与一覧表.txt税金等控除額の合計10

        Dim 総控除額(9) As TextBox
        総控除額(0) = 月別給与一覧表.txt総控除額1
        総控除額(1) = 月別給与一覧表.txt総控除額2
        総控除額(2) = 月別給与一覧表.txt総控除額3
        総控除額(3) = 月別給与一覧表.txt総控除額4
        総控除額(4) = 月別給与一覧表.txt総控除額5
        総控除額(5) = 月別給与一覧表.txt総控除額6
        総控除額(6) = 月別給与一覧表.txt総控除額7
        総控除額(7) = 月別給与一覧表.txt総控除額8
        総控除額(8) = 月別給与一覧表.txt総控除額9
        総控除額(9) = 月別給与一覧表.txt総控除額10

        Dim 差引支給額(9) As TextBox
        差引支給額(0) = 月別給与一覧表.txt差引支給額1
        差引支給額(1) = 月別給与一覧表.txt差引支給額2
        差引支給額(2) = 月別給与一覧表.txt差引支給額3
        差引支給額(3) = 月別給与一覧表.txt差引支給額4
        差引支給額(4) = 月別給与一覧表.txt差引支給額5
        差引支給額(5) = 月別給与一覧表.txt差引支給額6
        差引支給額(6) = 月別給与一覧表.txt差引支給額7
        差引支給額(7) = 月別給与一覧表.txt差引支給額8
        差引支給額(8) = 月別給与一覧表.txt差引支給額9
        差引支給額(9) = 月別給与一覧表.txt差引支給額10

        ' The connection is never opened explicitly. A DataAdapter opens a closed connection for
        ' its Fill and closes it again, so both queries below run on short-lived opens. The
        ' database must exist at this fixed path, or the first Fill throws.
        Dim 接続 As OleDbConnection = _
               New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                    "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The next employee is the next stored 整理番号 in this table, so the numbers need not run
        ' 1 to N without gaps.
        Dim 社員コードアダプタ As OleDbDataAdapter = _
                 New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", _
                                       接続)
        ' This table serves two purposes: it finds the next code with Compute, and it matches list
        ' rows by position in the loop. Both depend on the ORDER BY 整理番号 in its query.
        Dim 社員コードテーブル As DataTable = New DataTable
        社員コードアダプタ.Fill(社員コードテーブル)

        ' OleDb binds "?" placeholders by position, not by name. The two AddWithValue calls that
        ' follow must therefore stay in the order 実施年月 first, then WoID.
        Dim Adapter1 As OleDbDataAdapter = _
          New OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 WHERE 給与.実施年月=? AND WoID=?", _
                             接続)
        ' The month is passed as the combo box's text, so a record is found only when that text
        ' matches the stored 実施年月 value.
        Adapter1.SelectCommand.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        ' This uses the code as advanced and clamped further down, so Table1 holds the record
        ' for the employee shown after the click. CInt throws if the text is not
        ' numeric.
        Dim 次の番号 As Object = 社員コードテーブル.Compute("Min(整理番号)", "整理番号 > " & CInt(txt社員コード.Text))
        ' IIf evaluates both of its branches, so Max is computed on every click. When no higher
        ' code exists, Compute returns DBNull and the highest code is used. With staff 1, 3 and 7
        ' and code 7 shown, WoID becomes 7 and the same record is fetched again. Val turns the
        ' chosen value's text back into a number; an empty employee table leaves both branches
        ' DBNull, which gives 0.
        Adapter1.SelectCommand.Parameters.AddWithValue("?", Val(IIf(IsDBNull(次の番号), 社員コードテーブル.Compute("Max(整理番号)", ""), 次の番号).ToString))

        ' Only the first row of this result is read below. Its month and 所属コード are the only
        ' database values copied to the slip.
        Dim Table1 As DataTable = New DataTable
        Adapter1.Fill(Table1)

        ' These locals hold one matched row's amounts between parsing and display. Int rounds
        ' down, not toward zero: "1234.9" gives 1234 and "-10.5" gives -11. Because the values are
        ' whole before formatting, the "#,##0" format has nothing left to round.
        Dim 基本給2 As Decimal
        Dim 賞与2 As Decimal
        Dim 時間外手当2 As Decimal
        Dim 家族手当2 As Decimal
        Dim 業務手当2 As Decimal
        Dim 役職手当2 As Decimal
        Dim 皆勤手当2 As Decimal
        Dim 課税分交通費2 As Decimal
        Dim 非課税分交通費2 As Decimal
        Dim その他2 As Decimal
        Dim 非課税分賃金の合計2 As Decimal
        Dim 総支給額2 As Decimal
        Dim 健康保険料2 As Decimal
        Dim 介護保険料2 As Decimal
        Dim 厚生年金保険料2 As Decimal
        Dim 雇用保険料2 As Decimal
        Dim 社会保険料の合計2 As Decimal
        Dim 課税対象額2 As Decimal
        Dim 源泉所得税2 As Decimal
        Dim 住民税2 As Decimal
        Dim 総控除額2 As Decimal
        Dim 社会保険料調整額2 As Decimal
        Dim 積立金2 As Decimal
        Dim 税還付2 As Decimal
        Dim 年末調整不足額2 As Decimal
        Dim 差引支給額2 As Decimal

        ' Advances the code to the next stored 整理番号. Example: with staff 1, 3 and 7, code 3
        ' becomes 7, and code 7 finds none and stays 7 on the next line.
        Dim 社員コード As Integer
        社員コード = Val(次の番号.ToString)

        ' The code is clamped only at the top. Nothing here stops an empty table from setting the
        ' code to 0, and in that case the loop below does not run.
        If 社員コード = 0 Then 社員コード = Val(社員コードテーブル.Compute("Max(整理番号)", "").ToString)
        ' The loop below compares the list rows against this written-back value. If no list row
        ' matches, for example when the code belongs to the eleventh or later employee, the new
        ' code stays on screen while every other box keeps the previous employee's values.
        txt社員コード.Text = 社員コード

        ' bangou is at once the row position in 社員コードテーブル and the list row index into every
        ' TextBox array. The loop bound Math.Min(9, count - 1) keeps it inside both the ten boxes
        ' and the table's rows.
        Dim bangou As Integer
        ' Only the pass whose row holds the clamped code as 整理番号 does any work. An employee past
        ' the tenth has no list row and matches no pass.
        For bangou = 0 To Math.Min(9, 社員コードテーブル.Rows.Count - 1)

            '次ボタンを押されたときの製作書の数だけループを回す
            If CDbl(txt社員コード.Text) = 社員コードテーブル.Rows(bangou)("整理番号") Then

                '整数と少数でそれぞれ型が異なるためそれに合わせる
                基本給2 = CDec(Int(基本給(bangou).Text))            'Int関数を入れることにより計算結果が小数点以下の場合小さい数にする
                賞与2 = Val(賞与(bangou).Text)            'Val関数を入れることにより文字列を数字に変換
                時間外手当2 = Int(時間外手当(bangou).Text)            'こちらも同じ
                Dim 時間外手当3 As Decimal = System.Math.Truncate(時間外手当2)            'Truncate関数を入れることにより小数点以下を切り捨て
                家族手当2 = CDec(Int(家族手当(bangou).Text))
                業務手当2 = CDec(Int(業務手当(bangou).Text))
                役職手当2 = CDec(Int(役職手当(bangou).Text))
                皆勤手当2 = CDec(Int(皆勤手当(bangou).Text))
                課税分交通費2 = CDec(Int(課税分交通費(bangou).Text))
                非課税分交通費2 = CDec(Int(非課税分交通費(bangou).Text))
                その他2 = CDec(Int(その他(bangou).Text))
                非課税分賃金の合計2 = CDec(Int(非課税分賃金の合計(bangou).Text))
                総支給額2 = CDec(Int(総支給額(bangou).Text))
                健康保険料2 = CDec(Int(健康保険料(bangou).Text))
                介護保険料2 = CDec(Int(介護保険料(bangou).Text))
                厚生年金保険料2 = CDec(Int(厚生年金保険料(bangou).Text))
                雇用保険料2 = CDec(Int(雇用保険料(bangou).Text))
                社会保険料の合計2 = CDec(Int(社会保険料控除額の合計(bangou).Text))
                課税対象額2 = CDec(Int(課税対象額(bangou).Text))
                源泉所得税2 = CDec(Int(源泉所得税(bangou).Text))
                住民税2 = CDec(Int(住民税(bangou).Text))
                総控除額2 = CDec(Int(総控除額(bangou).Text))
                社会保険料調整額2 = CDec(Int(社会保険料調整額(bangou).Text))
                積立金2 = CDec(Int(積立金(bangou).Text))
                税還付2 = CDec(Int(税還付(bangou).Text))
                年末調整不足額2 = CDec(Int(年末調整不足額(bangou).Text))
                差引支給額2 = CDec(Int(差引支給額(bangou).Text))

                ' With no pay record for this month and code, 所属コード is left blank and the month
                ' stays as shown.
                If Table1.Rows.Count > 0 Then
                    ' Reading index 0 takes the first matching pay record. If the table held
                    ' several rows for the same month and code, the rest would be ignored.
                    txt支給年月.Text = Table1.AsEnumerable()(0)("給与.実施年月").ToString
                    txt所属コード.Text = Table1.AsEnumerable()(0)("所属コード").ToString
                Else
                    ' Clearing here stops the previous employee's 所属コード from appearing next to
                    ' this employee's figures when no pay record exists for the month.
                    txt所属コード.Text = ""
                End If
                txt社員コード.Text = 社員コードテーブル.Rows(bangou)("整理番号")
                ' The name comes from the list row, not from Table1's 氏名 column, so it is shown
                ' even when the month has no pay record.
                txt氏名.Text = 氏名(bangou).Text
                ' Each amount is shown as "\ " followed by the number grouped in thousands. A 基本給2
                ' of 215000 becomes "\ 215,000", and a negative value such as -1500 becomes "\
                ' -1,500". The group separator follows the current culture.
                txt基本給.Text = "\ " & 基本給2.ToString("#,##0")
                txt賞与.Text = "\ " & 賞与2.ToString("#,##0")
                txt時間外手当.Text = "\ " & 時間外手当2.ToString("#,##0")
                txt家族手当.Text = "\ " & 家族手当2.ToString("#,##0")
                txt業務手当.Text = "\ " & 業務手当2.ToString("#,##0")
                txt役職手当.Text = "\ " & 役職手当2.ToString("#,##0")
                txt皆勤手当.Text = "\ " & 皆勤手当2.ToString("#,##0")
                txt課税分交通費.Text = "\ " & 課税分交通費2.ToString("#,##0")
                txt非課税分交通費.Text = "\ " & 非課税分交通費2.ToString("#,##0")
                txtその他非課税分.Text = "\ " & その他2.ToString("#,##0")
                txt非課税額計.Text = "\ " & 非課税分賃金の合計2.ToString("#,##0")
                txt総支給額.Text = "\ " & 総支給額2.ToString("#,##0")
                txt健康保険料.Text = "\ " & 健康保険料2.ToString("#,##0")
                txt介護保険料.Text = "\ " & 介護保険料2.ToString("#,##0")
                txt厚生年金保険料.Text = "\ " & 厚生年金保険料2.ToString("#,##0")
                txt雇用保険料.Text = "\ " & 雇用保険料2.ToString("#,##0")
                txt社会保険料合計.Text = "\ " & 社会保険料の合計2.ToString("#,##0")
                txt課税対象額.Text = "\ " & 課税対象額2.ToString("#,##0")
                txt所得税.Text = "\ " & 源泉所得税2.ToString("#,##0")
                txt住民税.Text = "\ " & 住民税2.ToString("#,##0")
                txt総控除額.Text = "\ " & 総控除額2.ToString("#,##0")
                txt社会保険料調整.Text = "\ " & 社会保険料調整額2.ToString("#,##0")
                txt積立金.Text = "\ " & 積立金2.ToString("#,##0")
                txt税還付.Text = "\ " & 税還付2.ToString("#,##0")
                txt年調不足分.Text = "\ " & 年末調整不足額2.ToString("#,##0")
                txt差引支給額.Text = "\ " & 差引支給額2.ToString("#,##0")
                ' Attendance values are copied verbatim from the same list row, without the
                ' conversion applied to the amounts. A blank list box leaves a blank slip box
                ' instead of 0.
                txt就業日数.Text = 就業日数(bangou).Text
                txt出勤日数.Text = 出勤日数(bangou).Text
                txt有給日数.Text = 有給休暇(bangou).Text
                txt特別日数.Text = 特別(bangou).Text
                txt欠勤日数.Text = 欠勤日数(bangou).Text
                txt遅刻日数.Text = 遅刻(bangou).Text
                txt出勤時間.Text = 出勤時間(bangou).Text
                txt残業時間.Text = 残業時間(bangou).Text
                txt深夜残業時間.Text = 深夜残業時間(bangou).Text
                txt休日出勤時間.Text = 休日出勤時間(bangou).Text
                txt当月支給額.Text = "\ " & 差引支給額2.ToString("#,##0")            '差引支給額と同じにする

            End If
        Next


    End Sub


End Class
