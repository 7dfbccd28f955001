Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the pay slip from slot 0 of the monthly payroll list form. Amounts come from that
    ''' form's text boxes. Only the pay month and department code come from the database.
    ''' </summary>
    Private Sub cmdFirst_Click(sender As Object, _
       e As System.EventArgs) Handles cmdFirst.Click

        ' A single connection serves both adapters below. The method never opens or closes it
        ' directly; it is only used through the two Fill calls.
        Dim cn As OleDb.OleDbConnection
        ' Reads the pay record joined to its staff record. It is filtered by pay month and
        ' employee code, and the month and department code shown on the slip come from it.
        Dim da As OleDb.OleDbDataAdapter
        ' Reads the whole staff list in 整理番号 order. Its row count bounds the loop, and its row
        ' index doubles as the array slot.
        Dim da社員一覧 As OleDb.OleDbDataAdapter
        ' Only the first row of this table is ever read, and only when the table has at least one
        ' row.
        Dim dt As DataTable
        ' Row i of this table is matched against the slip's code box, and the same i then picks
        ' slot i of every array below.
        Dim dt社員一覧 As DataTable

        ' Holds the employee code first, then serves as the loop counter that doubles as the slot
        ' number.
        Dim i As Integer

        ' Each array holds the ten rows of the monthly list in order, so slot k belongs to
        ' employee code k + 1. These local names hide the form's own controls of the same name, so
        ' the slot's boxes are reached with Me.
        Dim txt氏名() As TextBox = New TextBox(9) {月別給与一覧表.txt氏名1, 月別給与一覧表.txt氏名2, 月別給与一覧表.txt氏名3, 月別給与一覧表.txt氏名4, 月別給与一覧表.txt氏名5, 月別給与一覧表.txt氏名6, 月別給与一覧表.txt氏名7, _
                             月別給与一覧表.txt氏名8, 月別給与一覧表.txt氏名9, 月別給与一覧表.txt氏名10}
        ' Every array lists its ten boxes in the same 1 to 10 order. Swapping two entries in any
        ' one array would put one row's value onto another row's slip.
        Dim txt就業日数() As TextBox = New TextBox(9) {月別給与一覧表.txt就業1, 月別給与一覧表.txt就業2, 月別給与一覧表.txt就業3, 月別給与一覧表.txt就業4, 月別給与一覧表.txt就業5, 月別給与一覧表.txt就業6, 月別給与一覧表.txt就業7, _
                                                       月別給与一覧表.txt就業8, 月別給与一覧表.txt就業9, 月別給与一覧表.txt就業10}
        Dim txt出勤日数() As TextBox = New TextBox(9) {月別給与一覧表.txt出勤1, 月別給与一覧表.txt出勤2, 月別給与一覧表.txt出勤3, 月別給与一覧表.txt出勤4, 月別給与一覧表.txt出勤5, 月別給与一覧表.txt出勤6, 月別給与一覧表.txt出勤7, _
                                                        月別給与一覧表.txt出勤8, 月別給与一覧表.txt出勤9, 月別給与一覧表.txt出勤10}
        Dim txt有給日数() As TextBox = New TextBox(9) {月別給与一覧表.txt有給休暇1, 月別給与一覧表.txt有給休暇2, 月別給与一覧表.txt有給休暇3, 月別給与一覧表.txt有給休暇4, 月別給与一覧表.txt有給休暇5, 月別給与一覧表.txt有給休暇6, 月別給与一覧表.txt有給休暇7, _
                                                       月別給与一覧表.txt有給休暇8, 月別給与一覧表.txt有給休暇9, 月別給与一覧表.txt有給休暇10}
        Dim txt特別日数() As TextBox = New TextBox(9) {月別給与一覧表.txt特別1, 月別給与一覧表.txt特別2, 月別給与一覧表.txt特別3, 月別給与一覧表.txt特別4, 月別給与一覧表.txt特別5, 月別給与一覧表.txt特別6, 月別給与一覧表.txt特別7, _
                                                       月別給与一覧表.txt特別8, 月別給与一覧表.txt特別9, 月別給与一覧表.txt特別10}
        Dim txt欠勤日数() As TextBox = New TextBox(9) {月別給与一覧表.txt欠勤1, 月別給与一覧表.txt欠勤2, 月別給与一覧表.txt欠勤3, 月別給与一覧表.txt欠勤4, 月別給与一覧表.txt欠勤5, 月別給与一覧表.txt欠勤6, 月別給与一覧表.txt欠勤7, _
                                                       月別給与一覧表.txt欠勤8, 月別給与一覧表.txt欠勤9, 月別給与一覧表.txt欠勤10}
        Dim txt遅刻日数() As TextBox = New TextBox(9) {月別給与一覧表.txt遅刻1, 月別給与一覧表.txt遅刻2, 月別給与一覧表.txt遅刻3, 月別給与一覧表.txt遅刻4, 月別給与一覧表.txt遅刻5, 月別給与一覧表.txt遅刻6, 月別給与一覧表.txt遅刻7, _
                                                       月別給与一覧表.txt遅刻8, 月別給与一覧表.txt遅刻9, 月別給与一覧表.txt遅刻10}
        ' Hours arrays, like the day arrays, feed slip boxes that receive the slot's text
        ' unchanged at the end of a match.
        Dim txt出勤時間() As TextBox = New TextBox(9) {月別給与一覧表.txt出勤時間1, 月別給与一覧表.txt出勤時間2, 月別給与一覧表.txt出勤時間3, 月別給与一覧表.txt出勤時間4, 月別給与一覧表.txt出勤時間5, 月別給与一覧表.txt出勤時間6, 月別給与一覧表.txt出勤時間7, _
                                                       月別給与一覧表.txt出勤時間8, 月別給与一覧表.txt出勤時間9, 月別給与一覧表.txt出勤時間10}
        Dim txt残業時間() As TextBox = New TextBox(9) {月別給与一覧表.txt残業1, 月別給与一覧表.txt残業2, 月別給与一覧表.txt残業3, 月別給与一覧表.txt残業4, 月別給与一覧表.txt残業5, 月別給与一覧表.txt残業6, 月別給与一覧表.txt残業7, _
                                                       月別給与一覧表.txt残業8, 月別給与一覧表.txt残業9, 月別給与一覧表.txt残業10}
        Dim txt深夜残業時間() As TextBox = New TextBox(9) {月別給与一覧表.txt深夜1, 月別給与一覧表.txt深夜2, 月別給与一覧表.txt深夜3, 月別給与一覧表.txt深夜4, 月別給与一覧表.txt深夜5, 月別給与一覧表.txt深夜6, 月別給与一覧表.txt深夜7, _
                                                       月別給与一覧表.txt深夜8, 月別給与一覧表.txt深夜9, 月別給与一覧表.txt深夜10}
        Dim txt休日出勤時間() As TextBox = New TextBox(9) {月別給与一覧表.txt休日1, 月別給与一覧表.txt休日2, 月別給与一覧表.txt休日3, 月別給与一覧表.txt休日4, 月別給与一覧表.txt休日5, 月別給与一覧表.txt休日6, 月別給与一覧表.txt休日7, _
                                                       月別給与一覧表.txt休日8, 月別給与一覧表.txt休日9, 月別給与一覧表.txt休日10}
        ' Basic pay is read with Int, so a blank or non-numeric box in this slot throws before any
        ' amount reaches the slip.
        Dim txt基本給() As TextBox = New TextBox(9) {月別給与一覧表.txt基本給1, 月別給与一覧表.txt基本給2, 月別給与一覧表.txt基本給3, 月別給与一覧表.txt基本給4, 月別給与一覧表.txt基本給5, 月別給与一覧表.txt基本給6, 月別給与一覧表.txt基本給7, _
                                                       月別給与一覧表.txt基本給8, 月別給与一覧表.txt基本給9, 月別給与一覧表.txt基本給10}
        Dim txt時間外手当() As TextBox = New TextBox(9) {月別給与一覧表.txt時間外手当1, 月別給与一覧表.txt時間外手当2, 月別給与一覧表.txt時間外手当3, 月別給与一覧表.txt時間外手当4, 月別給与一覧表.txt時間外手当5, 月別給与一覧表.txt時間外手当6, 月別給与一覧表.txt時間外手当7, _
                                         月別給与一覧表.txt時間外手当8, 月別給与一覧表.txt時間外手当9, 月別給与一覧表.txt時間外手当10}
        ' The bonus array is the only amount array read with Val rather than Int below.
        Dim txt賞与() As TextBox = New TextBox(9) {月別給与一覧表.txt賞与1, 月別給与一覧表.txt賞与2, 月別給与一覧表.txt賞与3, 月別給与一覧表.txt賞与4, 月別給与一覧表.txt賞与5, 月別給与一覧表.txt賞与6, 月別給与一覧表.txt賞与7, _
                                                       月別給与一覧表.txt賞与8, 月別給与一覧表.txt賞与9, 月別給与一覧表.txt賞与10}
        Dim txt家族手当() As TextBox = New TextBox(9) {月別給与一覧表.txt家族手当1, 月別給与一覧表.txt家族手当2, 月別給与一覧表.txt家族手当3, 月別給与一覧表.txt家族手当4, 月別給与一覧表.txt家族手当5, 月別給与一覧表.txt家族手当6, 月別給与一覧表.txt家族手当7, _
                                                       月別給与一覧表.txt家族手当8, 月別給与一覧表.txt家族手当9, 月別給与一覧表.txt家族手当10}
        Dim txt業務手当() As TextBox = New TextBox(9) {月別給与一覧表.txt業務手当1, 月別給与一覧表.txt業務手当2, 月別給与一覧表.txt業務手当3, 月別給与一覧表.txt業務手当4, 月別給与一覧表.txt業務手当5, 月別給与一覧表.txt業務手当6, 月別給与一覧表.txt業務手当7, _
                                                       月別給与一覧表.txt業務手当8, 月別給与一覧表.txt業務手当9, 月別給与一覧表.txt業務手当10}
        Dim txt皆勤手当() As TextBox = New TextBox(9) {月別給与一覧表.txt皆勤手当1, 月別給与一覧表.txt皆勤手当2, 月別給与一覧表.txt皆勤手当3, 月別給与一覧表.txt皆勤手当4, 月別給与一覧表.txt皆勤手当5, 月別給与一覧表.txt皆勤手当6, 月別給与一覧表.txt皆勤手当7, _
                                                       月別給与一覧表.txt皆勤手当8, 月別給与一覧表.txt皆勤手当9, 月別給与一覧表.txt皆勤手当10}
        Dim txt役職手当() As TextBox = New TextBox(9) {月別給与一覧表.txt役職手当1, 月別給与一覧表.txt役職手当2, 月別給与一覧表.txt役職手当3, 月別給与一覧表.txt役職手当4, 月別給与一覧表.txt役職手当5, 月別給与一覧表.txt役職手当6, 月別給与一覧表.txt役職手当7, _
                                                       月別給与一覧表.txt役職手当8, 月別給与一覧表.txt役職手当9, 月別給与一覧表.txt役職手当10}
        Dim txt課税分交通費() As TextBox = New TextBox(9) {月別給与一覧表.txt課税分交通費1, 月別給与一覧表.txt課税分交通費2, 月別給与一覧表.txt課税分交通費3, 月別給与一覧表.txt課税分交通費4, 月別給与一覧表.txt課税分交通費5, 月別給与一覧表.txt課税分交通費6, 月別給与一覧表.txt課税分交通費7, _
                                                          月別給与一覧表.txt課税分交通費8, 月別給与一覧表.txt課税分交通費9, 月別給与一覧表.txt課税分交通費10}
        Dim txt基本給及び諸手当の合計() As TextBox = New TextBox(9) {月別給与一覧表.txt基本給及び諸手当の合計1, 月別給与一覧表.txt基本給及び諸手当の合計2, 月別給与一覧表.txt基本給及び諸手当の合計3, 月別給与一覧表.txt基本給及び諸手当の合計4, 月別給与一覧表.txt基本給及び諸手当の合計5, 月別給与一覧表.txt基本給及び諸手当の合計6, 月別給与一覧表.txt基本給及び諸手当の合計7, _
                                                          月別給与一覧表.txt基本給及び諸手当の合計8, 月別給与一覧表.txt基本給及び諸手当の合計9, 月別給与一覧表.txt基本給及び諸手当の合計10}
        Dim txt非課税分交通費() As TextBox = New TextBox(9) {月別給与一覧表.txt非課税分交通費1, 月別給与一覧表.txt非課税分交通費2, 月別給与一覧表.txt非課税分交通費3, 月別給与一覧表.txt非課税分交通費4, 月別給与一覧表.txt非課税分交通費5, 月別給与一覧表.txt非課税分交通費6, 月別給与一覧表.txt非課税分交通費7, _
                                                          月別給与一覧表.txt非課税分交通費8, 月別給与一覧表.txt非課税分交通費9, 月別給与一覧表.txt非課税分交通費10}
        Dim txtその他の非課税分() As TextBox = New TextBox(9) {月別給与一覧表.txtその他の非課税分1, 月別給与一覧表.txtその他の非課税分2, 月別給与一覧表.txtその他の非課税分3, 月別給与一覧表.txtその他の非課税分4, 月別給与一覧表.txtその他の非課税分5, 月別給与一覧表.txtその他の非課税分6, 月別給与一覧表.txtその他の非課税分7, _
                                                          月別給与一覧表.txtその他の非課税分8, 月別給与一覧表.txtその他の非課税分9, 月別給与一覧表.txtその他の非課税分10}
        ' Read into I非課税額計 and shown in the slip's txt非課税額計, a box whose name differs from this
        ' array's.
        Dim txt非課税分賃金の合計() As TextBox = New TextBox(9) {月別給与一覧表.txt非課税分賃金の合計1, 月別給与一覧表.txt非課税分賃金の合計2, 月別給与一覧表.txt非課税分賃金の合計3, 月別給与一覧表.txt非課税分賃金の合計4, 月別給与一覧表.txt非課税分賃金の合計5, 月別給与一覧表.txt非課税分賃金の合計6, 月別給与一覧表.txt非課税分賃金の合計7, _
                                                          月別給与一覧表.txt非課税分賃金の合計8, 月別給与一覧表.txt非課税分賃金の合計9, 月別給与一覧表.txt非課税分賃金の合計10}
        Dim txt健康保険料() As TextBox = New TextBox(9) {月別給与一覧表.txt健康保険料1, 月別給与一覧表.txt健康保険料2, 月別給与一覧表.txt健康保険料3, 月別給与一覧表.txt健康保険料4, 月別給与一覧表.txt健康保険料5, 月別給与一覧表.txt健康保険料6, 月別給与一覧表.txt健康保険料7, _
                                                          月別給与一覧表.txt健康保険料8, 月別給与一覧表.txt健康保険料9, 月別給与一覧表.txt健康保険料10}
        Dim txt介護保険料() As TextBox = New TextBox(9) {月別給与一覧表.txt介護保険料1, 月別給与一覧表.txt介護保険料2, 月別給与一覧表.txt介護保険料3, 月別給与一覧表.txt介護保険料4, 月別給与一覧表.txt介護保険料5, 月別給与一覧表.txt介護保険料6, 月別給与一覧表.txt介護保険料7, _
                                                          月別給与一覧表.txt介護保険料8, 月別給与一覧表.txt介護保険料9, 月別給与一覧表.txt介護保険料10}
        Dim txt厚生年金保険料() As TextBox = New TextBox(9) {月別給与一覧表.txt厚生年金保険料1, 月別給与一覧表.txt厚生年金保険料2, 月別給与一覧表.txt厚生年金保険料3, 月別給与一覧表.txt厚生年金保険料4, 月別給与一覧表.txt厚生年金保険料5, 月別給与一覧表.txt厚生年金保険料6, 月別給与一覧表.txt厚生年金保険料7, _
                                                          月別給与一覧表.txt厚生年金保険料8, 月別給与一覧表.txt厚生年金保険料9, 月別給与一覧表.txt厚生年金保険料10}
        Dim txt雇用保険料() As TextBox = New TextBox(9) {月別給与一覧表.txt雇用保険料1, 月別給与一覧表.txt雇用保険料2, 月別給与一覧表.txt雇用保険料3, 月別給与一覧表.txt雇用保険料4, 月別給与一覧表.txt雇用保険料5, 月別給与一覧表.txt雇用保険料6, 月別給与一覧表.txt雇用保険料7, _
                                                          月別給与一覧表.txt雇用保険料8, 月別給与一覧表.txt雇用保険料9, 月別給与一覧表.txt雇用保険料10}
        Dim txt社会保険料調整額() As TextBox = New TextBox(9) {月別給与一覧表.txt社会保険料調整額1, 月別給与一覧表.txt社会保険料調整額2, 月別給与一覧表.txt社会保険料調整額3, 月別給与一覧表.txt社会保険料調整額4, 月別給与一覧表.txt社会保険料調整額5, 月別給与一覧表.txt社会保険料調整額6, 月別給与一覧表.txt社会保険料調整額7, _
                                                       月別給与一覧表.txt社会保険料調整額8, 月別給与一覧表.txt社会保険料調整額9, 月別給与一覧表.txt社会保険料調整額10}
        Dim txt社会保険料控除額の合計() As TextBox = New TextBox(9) {月別給与一覧表.txt社会保険料控除額の合計1, 月別給与一覧表.txt社会保険料控除額の合計2, 月別給与一覧表.txt社会保険料控除額の合計3, 月別給与一覧表.txt社会保険料控除額の合計4, 月別給与一覧表.txt社会保険料控除額の合計5, 月別給与一覧表.txt社会保険料控除額の合計6, 月別給与一覧表.txt社会保険料控除額の合計7, _
                                                          月別給与一覧表.txt社会保険料控除額の合計8, 月別給与一覧表.txt社会保険料控除額の合計9, 月別給与一覧表.txt社会保険料控除額の合計10}
        ' Read into I所得税 and shown in the slip's txt所得税, not in a box named like this array.
        Dim txt源泉所得税() As TextBox = New TextBox(9) {月別給与一覧表.txt源泉所得税1, 月別給与一覧表.txt源泉所得税2, 月別給与一覧表.txt源泉所得税3, 月別給与一覧表.txt源泉所得税4, 月別給与一覧表.txt源泉所得税5, 月別給与一覧表.txt源泉所得税6, 月別給与一覧表.txt源泉所得税7, _
                                                          月別給与一覧表.txt源泉所得税8, 月別給与一覧表.txt源泉所得税9, 月別給与一覧表.txt源泉所得税10}
        Dim txt住民税() As TextBox = New TextBox(9) {月別給与一覧表.txt住民税1, 月別給与一覧表.txt住民税2, 月別給与一覧表.txt住民税3, 月別給与一覧表.txt住民税4, 月別給与一覧表.txt住民税5, 月別給与一覧表.txt住民税6, 月別給与一覧表.txt住民税7, _
                                                          月別給与一覧表.txt住民税8, 月別給与一覧表.txt住民税9, 月別給与一覧表.txt住民税10}
        Dim txt積立金() As TextBox = New TextBox(9) {月別給与一覧表.txt積立金1, 月別給与一覧表.txt積立金2, 月別給与一覧表.txt積立金3, 月別給与一覧表.txt積立金4, 月別給与一覧表.txt積立金5, 月別給与一覧表.txt積立金6, 月別給与一覧表.txt積立金7, _
                                                          月別給与一覧表.txt積立金8, 月別給与一覧表.txt積立金9, 月別給与一覧表.txt積立金10}
        Dim txt税還付() As TextBox = New TextBox(9) {月別給与一覧表.txt税還付1, 月別給与一覧表.txt税還付2, 月別給与一覧表.txt税還付3, 月別給与一覧表.txt税還付4, 月別給与一覧表.txt税還付5, 月別給与一覧表.txt税還付6, 月別給与一覧表.txt税還付7, _
                                                          月別給与一覧表.txt税還付8, 月別給与一覧表.txt税還付9, 月別給与一覧表.txt税還付10}
        Dim txt年末調整不足額() As TextBox = New TextBox(9) {月別給与一覧表.txt年末調整不足額1, 月別給与一覧表.txt年末調整不足額2, 月別給与一覧表.txt年末調整不足額3, 月別給与一覧表.txt年末調整不足額4, 月別給与一覧表.txt年末調整不足額5, 月別給与一覧表.txt年末調整不足額6, 月別給与一覧表.txt年末調整不足額7, _
                                                          月別給与一覧表.txt年末調整不足額8, 月別給与一覧表.txt年末調整不足額9, 月別給与一覧表.txt年末調整不足額10}
        Dim txt課税対象額() As TextBox = New TextBox(9) {月別給与一覧表.txt課税対象額1, 月別給与一覧表.txt課税対象額2, 月別給与一覧表.txt課税対象額3, 月別給与一覧表.txt課税対象額4, 月別給与一覧表.txt課税対象額5, 月別給与一覧表.txt課税対象額6, 月別給与一覧表.txt課税対象額7, _
                                                       月別給与一覧表.txt課税対象額8, 月別給与一覧表.txt課税対象額9, 月別給与一覧表.txt課税対象額10}
        ' Gross pay is taken as the list shows it. Nothing in this method adds up the allowances
        ' to check it.
        Dim txt総支給額() As TextBox = New TextBox(9) {月別給与一覧表.txt総支給額1, 月別給与一覧表.txt総支給額2, 月別給与一覧表.txt総支給額3, 月別給与一覧表.txt総支給額4, 月別給与一覧表.txt総支給額5, 月別給与一覧表.txt総支給額6, 月別給与一覧表.txt総支給額7, _
                                                       月別給与一覧表.txt総支給額8, 月別給与一覧表.txt総支給額9, 月別給与一覧表.txt総支給額10}
        Dim txt税金等控除額の合計() As TextBox = New TextBox(9) {月別給与一覧表.txt税金等控除額の合計1, 月別給与一覧表.txt税金等控除額の合計2, 月別給与一覧表.txt税金等控除額の合計3, 月別給与一覧表.txt税金等控除額の合計4, 月別給与一覧表.txt税金等控除額の合計5, 月別給与一覧表.txt税金等控除額の合計6, 月別給与一覧表.txt税金等控除額の合計7, _
                                                          月別給与一覧表.txt税金等控除額の合計8, 月別給与一覧表.txt税金等控除額の合計9, 月別給与一覧表.txt税金等控除額の合計10}
        Dim txt総控除額() As TextBox = New TextBox(9) {月別給与一覧表.txt総控除額1, 月別給与一覧表.txt総控除額2, 月別給与一覧表.txt総控除額3, 月別給与一覧表.txt総控除額4, 月別給与一覧表.txt総控除額5, 月別給与一覧表.txt総控除額6, 月別給与一覧表.txt総控除額7, _
                                                       月別給与一覧表.txt総控除額8, 月別給与一覧表.txt総控除額9, 月別給与一覧表.txt総控除額10}
        ' The net figure in this slot fills two slip boxes: 差引支給額 and 当月支給額.
        Dim txt差引支給額() As TextBox = New TextBox(9) {月別給与一覧表.txt差引支給額1, 月別給与一覧表.txt差引支給額2, 月別給与一覧表.txt差引支給額3, 月別給与一覧表.txt差引支給額4, 月別給与一覧表.txt差引支給額5, 月別給与一覧表.txt差引支給額6, 月別給与一覧表.txt差引支給額7, _
                                                       月別給与一覧表.txt差引支給額8, 月別給与一覧表.txt差引支給額9, 月別給与一覧表.txt差引支給額10}


        ' Decimal keeps large yen totals exact once they are floored.
        Dim I基本給 As Decimal
        ' Because it is read with Val, this is the only amount that can still hold a fraction
        ' until formatting rounds it.
        Dim I賞与 As Decimal
        Dim I時間外手当 As Decimal
        Dim I家族手当 As Decimal
        Dim I業務手当 As Decimal
        Dim I役職手当 As Decimal
        Dim I皆勤手当 As Decimal
        Dim I課税分交通費 As Decimal
        Dim I非課税分交通費 As Decimal
        Dim Iその他の非課税分 As Decimal
        ' Taken from the list's non-taxable total box, not summed here from the two non-taxable
        ' parts read alongside it.
        Dim I非課税額計 As Decimal
        Dim I総支給額 As Decimal
        Dim I健康保険料 As Decimal
        Dim I介護保険料 As Decimal
        Dim I厚生年金保険料 As Decimal
        Dim I雇用保険料 As Decimal
        ' Taken from the list's social insurance total, not summed from the four premiums.
        Dim I社会保険料合計 As Decimal
        Dim I課税対象額 As Decimal
        Dim I所得税 As Decimal
        Dim I住民税 As Decimal
        ' Total deductions come straight from the list, like the other totals.
        Dim I総控除額 As Decimal
        Dim I社会保険料調整 As Decimal
        Dim I積立金 As Decimal
        Dim I税還付 As Decimal
        Dim I年調不足分 As Decimal
        ' Read once and written to two slip boxes at the end.
        Dim I差引支給額 As Decimal


        'データベース接続

        cn = New OleDb.OleDbConnection( _
          "Provider=Microsoft.Jet.OLEDB.4.0;" & _
          "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The staff list bounds the loop below, and its first row is the employee this button moves to.
        da社員一覧 = New OleDb.OleDbDataAdapter( _
  "SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        ' A fresh table on each click keeps staff rows from an earlier click from piling up.
        dt社員一覧 = New DataTable()
        ' Fill opens the closed connection itself and closes it again afterwards.
        da社員一覧.Fill(dt社員一覧) '取得したデータをデータテーブルに追加する

        ' OLE DB binds ? markers by position, not by name. The month must be added before the
        ' employee code.
        da = New OleDb.OleDbDataAdapter( _
  "SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 WHERE 給与.実施年月=? AND WoID=?", cn)
        ' The month filter uses whatever text the default instance of 登録 shows in its combo box
        ' when the button is clicked. Rows come back only where the stored 実施年月 matches that text.
        da.SelectCommand.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        ' The query is for the lowest 整理番号, the record this button moves to.
        da.SelectCommand.Parameters.AddWithValue("?", Val(dt社員一覧.Compute("Min(整理番号)", "").ToString))

        ' A new table per click, so the emptiness check further down sees only this query's rows.
        dt = New DataTable()
        ' With no pay row for that month and code, the table stays empty, and only the department
        ' code is then cleared on the slip.
        da.Fill(dt) '取得したデータをデータテーブルに追加する


        'ひとまず最初のレコードに移動 

        i = CInt(txt社員コード.Text)
        ' Forces the first record. With the code set to the lowest 整理番号, only the pass with
        ' i = 0 can match in the loop.
        i = Val(dt社員一覧.Compute("Min(整理番号)", "").ToString)


        ' With 整理番号 values 3, 7 and 12, the box now reads "3", and the loop compares each row with
        ' this text.
        txt社員コード.Text = CStr(i)

        ' Any index above 9 would fall outside the ten-slot arrays. No such index is reached while
        ' the code stays the lowest 整理番号.
        For i = 0 To dt社員一覧.Rows.Count() - 1
            ' The text is converted to a number for this comparison with row i's 整理番号.
            If txt社員コード.Text = dt社員一覧.Rows(i)("整理番号") Then

                ' Int floors after converting the text, so "1234.7" gives 1234 and "-0.5" gives
                ' -1. An empty box throws here.
                I基本給 = Int(txt基本給(i).Text)
                ' Val returns 0 for an empty box and keeps the fraction. "15000.7" stays 15000.7,
                ' and "12abc" gives 12.
                I賞与 = Val(txt賞与(i).Text)
                ' Like the basic pay, each remaining amount goes through Int. A bad value in any
                ' box throws before the first slip box is written, so the slip keeps its earlier
                ' contents apart from the code box set above.
                I時間外手当 = Int(txt時間外手当(i).Text)
                I家族手当 = Int(txt家族手当(i).Text)
                I業務手当 = Int(txt業務手当(i).Text)
                I役職手当 = Int(txt役職手当(i).Text)
                I皆勤手当 = Int(txt皆勤手当(i).Text)
                I課税分交通費 = Int(txt課税分交通費(i).Text)
                I非課税分交通費 = Int(txt非課税分交通費(i).Text)
                Iその他の非課税分 = Int(txtその他の非課税分(i).Text)
                ' The non-taxable total is taken as shown on the list. It is not checked against
                ' the two parts read just above.
                I非課税額計 = Int(txt非課税分賃金の合計(i).Text)
                ' Gross pay as the list shows it, floored to whole yen.
                I総支給額 = Int(txt総支給額(i).Text)

                ' The deduction boxes are read the same way, each floored by Int.
                I健康保険料 = Int(txt健康保険料(i).Text)
                I介護保険料 = Int(txt介護保険料(i).Text)
                I厚生年金保険料 = Int(txt厚生年金保険料(i).Text)
                I雇用保険料 = Int(txt雇用保険料(i).Text)
                ' The social insurance total comes from its own list box, not from the four
                ' premiums above.
                I社会保険料合計 = Int(txt社会保険料控除額の合計(i).Text)
                I課税対象額 = Int(txt課税対象額(i).Text)
                I所得税 = Int(txt源泉所得税(i).Text)
                I住民税 = Int(txt住民税(i).Text)
                ' Total deductions as the list shows them.
                I総控除額 = Int(txt総控除額(i).Text)
                I社会保険料調整 = Int(txt社会保険料調整額(i).Text)
                I積立金 = Int(txt積立金(i).Text)
                I税還付 = Int(txt税還付(i).Text)
                I年調不足分 = Int(txt年末調整不足額(i).Text)
                ' Net pay is read once here and reused for both net pay boxes on the slip.
                I差引支給額 = Int(txt差引支給額(i).Text)

                'コントロール類に各値をセットする
                If dt.Rows.Count > 0 Then
                    ' The field is looked up by the name 給与.実施年月, so the filled table must have a
                    ' column of exactly that name or this line throws.
                    txt支給年月.Text = dt.AsEnumerable()(0)("給与.実施年月").ToString
                    ' 所属コード can only come from 給与.*, because the SELECT takes just 氏名, 郵便番号 and 住所
                    ' from the staff table.
                    txt所属コード.Text = dt.AsEnumerable()(0)("所属コード").ToString
                Else
                    ' With no pay row, the department box is cleared, but 支給年月 keeps whatever it
                    ' showed before the click.
                    txt所属コード.Text = ""
                End If
                ' Writes back the same code that matched, so later passes still do not match.
                txt社員コード.Text = CStr(dt社員一覧.Rows(i)("整理番号"))
                ' Me. names the slip's own box; the unqualified name is the array.
                Me.txt氏名.Text = txt氏名(i).Text
                ' "#,##0" groups thousands and rounds to whole yen: 1234567 shows as "1,234,567",
                ' 0 as "0", and a bonus of 15000.7 as "15,001". The backslash shows as the yen
                ' sign in Japanese fonts.
                Me.txt基本給.Text = "\ " & I基本給.ToString("#,##0")
                Me.txt賞与.Text = "\ " & I賞与.ToString("#,##0")
                Me.txt時間外手当.Text = "\ " & I時間外手当.ToString("#,##0")
                Me.txt家族手当.Text = "\ " & I家族手当.ToString("#,##0")
                Me.txt業務手当.Text = "\ " & I業務手当.ToString("#,##0")
                Me.txt役職手当.Text = "\ " & I役職手当.ToString("#,##0")
                Me.txt皆勤手当.Text = "\ " & I皆勤手当.ToString("#,##0")
                Me.txt課税分交通費.Text = "\ " & I課税分交通費.ToString("#,##0")
                Me.txt非課税分交通費.Text = "\ " & I非課税分交通費.ToString("#,##0")
                ' This box's name differs from the array name, so it needs no Me.
                txtその他非課税分.Text = "\ " & Iその他の非課税分.ToString("#,##0")
                ' The slip's box is txt非課税額計, while the list's array is txt非課税分賃金の合計, so no Me. is
                ' needed.
                txt非課税額計.Text = "\ " & I非課税額計.ToString("#,##0")
                Me.txt総支給額.Text = "\ " & I総支給額.ToString("#,##0")
                Me.txt健康保険料.Text = "\ " & I健康保険料.ToString("#,##0")
                Me.txt介護保険料.Text = "\ " & I介護保険料.ToString("#,##0")
                Me.txt厚生年金保険料.Text = "\ " & I厚生年金保険料.ToString("#,##0")
                Me.txt雇用保険料.Text = "\ " & I雇用保険料.ToString("#,##0")
                ' The slip's box name differs from the array txt社会保険料控除額の合計, so the unqualified
                ' name reaches the slip's control.
                txt社会保険料合計.Text = "\ " & I社会保険料合計.ToString("#,##0")
                Me.txt課税対象額.Text = "\ " & I課税対象額.ToString("#,##0")
                ' The slip names income tax txt所得税, while its list array is txt源泉所得税.
                txt所得税.Text = "\ " & I所得税.ToString("#,##0")
                Me.txt住民税.Text = "\ " & I住民税.ToString("#,##0")
                ' A negative amount keeps its sign after the yen mark. For example, -1500 shows as
                ' "\ -1,500".
                Me.txt総控除額.Text = "\ " & I総控除額.ToString("#,##0")
                ' The slip's txt社会保険料調整 receives the list's 社会保険料調整額 slot, floored by Int.
                txt社会保険料調整.Text = "\ " & I社会保険料調整.ToString("#,##0")
                Me.txt積立金.Text = "\ " & I積立金.ToString("#,##0")
                Me.txt税還付.Text = "\ " & I税還付.ToString("#,##0")
                ' The slip's box txt年調不足分 takes the list's 年末調整不足額 slot, so the unqualified name
                ' is unambiguous.
                txt年調不足分.Text = "\ " & I年調不足分.ToString("#,##0")
                Me.txt差引支給額.Text = "\ " & I差引支給額.ToString("#,##0")
                ' Days and hours are copied as raw text, with no number check or formatting.
                Me.txt就業日数.Text = txt就業日数(i).Text
                ' Like the line above, this copies the slot's text as is, so an empty list box
                ' leaves the slip box empty too.
                Me.txt出勤日数.Text = txt出勤日数(i).Text
                Me.txt有給日数.Text = txt有給日数(i).Text
                Me.txt特別日数.Text = txt特別日数(i).Text
                Me.txt欠勤日数.Text = txt欠勤日数(i).Text
                Me.txt遅刻日数.Text = txt遅刻日数(i).Text
                ' Working hours are copied as text, keeping whatever notation the list box holds.
                Me.txt出勤時間.Text = txt出勤時間(i).Text
                Me.txt残業時間.Text = txt残業時間(i).Text
                Me.txt深夜残業時間.Text = txt深夜残業時間(i).Text
                ' This is the last of the ten attendance copies. The amount boxes were all written
                ' before these.
                Me.txt休日出勤時間.Text = txt休日出勤時間(i).Text

                ' The amount paid this month is the same net figure shown as 差引支給額.
                txt当月支給額.Text = "\ " & I差引支給額.ToString("#,##0")

            End If
        Next
    End Sub
End Class
