' Fills the bonus list rows for staff 71 to 80 when RadioButton8 is clicked. The handler first
' works out a bonus-period key from the period chosen on the 登録 form. It then loads staff names,
' dependents counts and that period's bonus rows from a local Access database through Jet OLEDB.
' For each screen row it copies the insurance flags and looks up a withholding rate in the 賞与計算関連
' form's grid, using the prior pay's taxable amount and the dependents count. It then computes
' premiums, taxable amount, tax and net pay in a fixed order, each step reading the text boxes
' written by the step before. Screen row n shows table row 70 + n in every table, so the tables
' must list the same people in the same order.
Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for RadioButton8. All of its work happens inside this one method, and its
    ''' results go only into the form's text boxes and check boxes. Nothing is written back to the
    ''' database. The calculation reads values already on screen (bonus amount, non-taxable part,
    ''' health and care premiums) and values from the other forms 登録 and 賞与計算関連, so those must be
    ''' loaded before the click.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        ' Key for the 支給年月 column of the 賞与 table. It is built from the last two characters of
        ' 登録.cbo実施年月.Text, read as a month number, and from the current year. The checks below run
        ' one after another, so a later match overwrites an earlier one.
        Dim str支給年月 As String

        ' Months 8, 9 and 10 select the ".07" period of the current year. Val gives 0 for text
        ' that is not numeric, so such text falls to the Else branch.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            ' Worked example: in 2018 this gives "H" & 30 & ".07", that is "H30.07".
            str支給年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            ' This covers months 1 to 7, 11, 12 and non-numeric text. The checks below overwrite
            ' this value for every number from 0 to 12, so it is kept only when the last two
            ' characters read as a number above 12.
            str支給年月 = "H" & Year(Now) - 1989 & ".07"
        End If


        ' Catches months 1 to 5, and also 0, which is what Val returns for non-numeric text.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            ' The key is built with the same "H" prefix as above, so 2018 gives "H29.12".
            str支給年月 = "H" & Year(Now) - 1989 & ".12"
        End If

        ' Months 6, 7, 11 and 12 either pick a current-year period or reuse the chosen period text
        ' unchanged.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid takes the two characters after the leading letter, for example "29" from
            ' "H29.06". With late binding, "29" + 1988 is numeric addition and gives 2017, so the
            ' branch is taken only when the current year is 2017.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                ' For the current year the key is the bonus period that 保存 writes: ".07" up to
                ' October, ".12" in November and December.
                str支給年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                ' For any other year the chosen text itself becomes the key, so choosing "H28.12"
                ' looks up bonus rows stored under "H28.12".
                str支給年月 = 登録.cbo実施年月.Text
            End If
        End If

        ' The database path is fixed. No Open or Close is called: each DataAdapter.Fill opens the
        ' closed connection and closes it again when it finishes.
        Dim cn As New OleDbConnection _
("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Every staff column is loaded, but only 氏名 and the row count are used. The count decides
        ' whether anything is shown at all.
        Dim cmd1 As New OleDbDataAdapter _
("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim ds1 As New DataTable
        cmd1.Fill(ds1)

        Dim cmd2 As New OleDbDataAdapter _
("SELECT * FROM 基本データ ORDER BY WoID", cn)
        Dim ds2 As New DataTable
        ' Only the 扶養家族数 column of this table is read below, by row index, in WoID order as the
        ' staff rows are in 整理番号 order.
        cmd2.Fill(ds2)

        ' The inner join adds the staff name to each bonus row and drops bonus rows whose WoID has
        ' no staff match. Rows are ordered by WoID, so row 70 + n lines up with staff row 70 + n
        ' only when every staff member has a bonus row for this period.
        Dim cmd7 As New OleDbDataAdapter _
("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn)
        ' OleDb binds "?" placeholders by position, not by name. The "@支給年月" name is only a label,
        ' and this single value fills the single "?" in the WHERE clause.
        cmd7.SelectCommand.Parameters.AddWithValue("@支給年月", str支給年月)
        Dim ds7 As New DataTable
        cmd7.Fill(ds7)

        ' Each control array maps index 0 to 9 onto the controls numbered 1 to 10. This lets the
        ' loops below address screen row n + 1 through index n.
        Dim txt氏名(9) As TextBox
        txt氏名(0) = txt氏名1
        txt氏名(1) = txt氏名2
        txt氏名(2) = txt氏名3
        txt氏名(3) = txt氏名4
        txt氏名(4) = txt氏名5
        txt氏名(5) = txt氏名6
        txt氏名(6) = txt氏名7
        txt氏名(7) = txt氏名8
        txt氏名(8) = txt氏名9
        txt氏名(9) = txt氏名10

        ' Set from the 健康保険厚生年金の加入 field of the bonus rows. The calculation below does not read
        ' these boxes.
        Dim chk健康保険厚生年金加入(9) As CheckBox
        chk健康保険厚生年金加入(0) = chk健康保険厚生年金加入1
        chk健康保険厚生年金加入(1) = chk健康保険厚生年金加入2
        chk健康保険厚生年金加入(2) = chk健康保険厚生年金加入3
        chk健康保険厚生年金加入(3) = chk健康保険厚生年金加入4
        chk健康保険厚生年金加入(4) = chk健康保険厚生年金加入5
        chk健康保険厚生年金加入(5) = chk健康保険厚生年金加入6
        chk健康保険厚生年金加入(6) = chk健康保険厚生年金加入7
        chk健康保険厚生年金加入(7) = chk健康保険厚生年金加入8
        chk健康保険厚生年金加入(8) = chk健康保険厚生年金加入9
        chk健康保険厚生年金加入(9) = chk健康保険厚生年金加入10

        ' Set from the 介護保険40歳以上65歳未満に該当 field. Only indexes 0 to 9 are filled and used.
        Dim chk介護保険該当(10) As CheckBox
        chk介護保険該当(0) = chk介護保険該当1
        chk介護保険該当(1) = chk介護保険該当2
        chk介護保険該当(2) = chk介護保険該当3
        chk介護保険該当(3) = chk介護保険該当4
        chk介護保険該当(4) = chk介護保険該当5
        chk介護保険該当(5) = chk介護保険該当6
        chk介護保険該当(6) = chk介護保険該当7
        chk介護保険該当(7) = chk介護保険該当8
        chk介護保険該当(8) = chk介護保険該当9
        chk介護保険該当(9) = chk介護保険該当10

        ' Set from the 雇用保険の加入 field. Unlike the other two flag arrays, these boxes are read back
        ' by the calculation to decide whether an employment premium is charged.
        Dim chk雇用保険に加入(9) As CheckBox
        chk雇用保険に加入(0) = chk雇用保険に加入1
        chk雇用保険に加入(1) = chk雇用保険に加入2
        chk雇用保険に加入(2) = chk雇用保険に加入3
        chk雇用保険に加入(3) = chk雇用保険に加入4
        chk雇用保険に加入(4) = chk雇用保険に加入5
        chk雇用保険に加入(5) = chk雇用保険に加入6
        chk雇用保険に加入(6) = chk雇用保険に加入7
        chk雇用保険に加入(7) = chk雇用保険に加入8
        chk雇用保険に加入(8) = chk雇用保険に加入9
        chk雇用保険に加入(9) = chk雇用保険に加入10

        ' Filled from the 扶養家族数 column of 基本データ. CDbl then reads it back to choose which pair of
        ' columns in the rate grid to search, so it must hold numeric text.
        Dim txt扶養家族数(9) As TextBox
        txt扶養家族数(0) = txt扶養家族数1
        txt扶養家族数(1) = txt扶養家族数2
        txt扶養家族数(2) = txt扶養家族数3
        txt扶養家族数(3) = txt扶養家族数4
        txt扶養家族数(4) = txt扶養家族数5
        txt扶養家族数(5) = txt扶養家族数6
        txt扶養家族数(6) = txt扶養家族数7
        txt扶養家族数(7) = txt扶養家族数8
        txt扶養家族数(8) = txt扶養家族数9
        txt扶養家族数(9) = txt扶養家族数10

        ' Written only when 実施月 shows "7月度" or "12月度". Otherwise it keeps whatever text it already
        ' had, and that text drives the rate lookup.
        Dim txt前月の課税対象額(9) As TextBox
        txt前月の課税対象額(0) = txt前月の課税対象額1
        txt前月の課税対象額(1) = txt前月の課税対象額2
        txt前月の課税対象額(2) = txt前月の課税対象額3
        txt前月の課税対象額(3) = txt前月の課税対象額4
        txt前月の課税対象額(4) = txt前月の課税対象額5
        txt前月の課税対象額(5) = txt前月の課税対象額6
        txt前月の課税対象額(6) = txt前月の課税対象額7
        txt前月の課税対象額(7) = txt前月の課税対象額8
        txt前月の課税対象額(8) = txt前月の課税対象額9
        txt前月の課税対象額(9) = txt前月の課税対象額10

        Dim txt課税対象額に対する所得税率(9) As TextBox
        txt課税対象額に対する所得税率(0) = txt課税対象額に対する所得税率1
        txt課税対象額に対する所得税率(1) = txt課税対象額に対する所得税率2
        txt課税対象額に対する所得税率(2) = txt課税対象額に対する所得税率3
        txt課税対象額に対する所得税率(3) = txt課税対象額に対する所得税率4
        txt課税対象額に対する所得税率(4) = txt課税対象額に対する所得税率5
        txt課税対象額に対する所得税率(5) = txt課税対象額に対する所得税率6
        txt課税対象額に対する所得税率(6) = txt課税対象額に対する所得税率7
        txt課税対象額に対する所得税率(7) = txt課税対象額に対する所得税率8
        txt課税対象額に対する所得税率(8) = txt課税対象額に対する所得税率9
        txt課税対象額に対する所得税率(9) = txt課税対象額に対する所得税率10

        ' Read, never written, in this handler. The bonus amount must already be on screen before
        ' the click.
        Dim txt賞与額(9) As TextBox
        txt賞与額(0) = txt賞与額1
        txt賞与額(1) = txt賞与額2
        txt賞与額(2) = txt賞与額3
        txt賞与額(3) = txt賞与額4
        txt賞与額(4) = txt賞与額5
        txt賞与額(5) = txt賞与額6
        txt賞与額(6) = txt賞与額7
        txt賞与額(7) = txt賞与額8
        txt賞与額(8) = txt賞与額9
        txt賞与額(9) = txt賞与額10

        Dim txt賞与及び諸手当の合計(9) As TextBox
        txt賞与及び諸手当の合計(0) = txt賞与及び諸手当の合計1
        txt賞与及び諸手当の合計(1) = txt賞与及び諸手当の合計2
        txt賞与及び諸手当の合計(2) = txt賞与及び諸手当の合計3
        txt賞与及び諸手当の合計(3) = txt賞与及び諸手当の合計4
        txt賞与及び諸手当の合計(4) = txt賞与及び諸手当の合計5
        txt賞与及び諸手当の合計(5) = txt賞与及び諸手当の合計6
        txt賞与及び諸手当の合計(6) = txt賞与及び諸手当の合計7
        txt賞与及び諸手当の合計(7) = txt賞与及び諸手当の合計8
        txt賞与及び諸手当の合計(8) = txt賞与及び諸手当の合計9
        txt賞与及び諸手当の合計(9) = txt賞与及び諸手当の合計10

        ' Read as an input only. It is added to the gross amount but is not part of the taxable
        ' amount.
        Dim txtその他の非課税分(9) As TextBox
        txtその他の非課税分(0) = txtその他の非課税分1
        txtその他の非課税分(1) = txtその他の非課税分2
        txtその他の非課税分(2) = txtその他の非課税分3
        txtその他の非課税分(3) = txtその他の非課税分4
        txtその他の非課税分(4) = txtその他の非課税分5
        txtその他の非課税分(5) = txtその他の非課税分6
        txtその他の非課税分(6) = txtその他の非課税分7
        txtその他の非課税分(7) = txtその他の非課税分8
        txtその他の非課税分(8) = txtその他の非課税分9
        txtその他の非課税分(9) = txtその他の非課税分10

        Dim txt総支給額(9) As TextBox
        txt総支給額(0) = txt総支給額1
        txt総支給額(1) = txt総支給額2
        txt総支給額(2) = txt総支給額3
        txt総支給額(3) = txt総支給額4
        txt総支給額(4) = txt総支給額5
        txt総支給額(5) = txt総支給額6
        txt総支給額(6) = txt総支給額7
        txt総支給額(7) = txt総支給額8
        txt総支給額(8) = txt総支給額9
        txt総支給額(9) = txt総支給額10

        ' Neither the health nor the care premium boxes are computed here. Their current text is
        ' added into the social insurance total, and empty text counts as 0 through Val.
        Dim txt健康保険料(9) As TextBox
        txt健康保険料(0) = txt健康保険料1
        txt健康保険料(1) = txt健康保険料2
        txt健康保険料(2) = txt健康保険料3
        txt健康保険料(3) = txt健康保険料4
        txt健康保険料(4) = txt健康保険料5
        txt健康保険料(5) = txt健康保険料6
        txt健康保険料(6) = txt健康保険料7
        txt健康保険料(7) = txt健康保険料8
        txt健康保険料(8) = txt健康保険料9
        txt健康保険料(9) = txt健康保険料10

        Dim txt介護保険料(9) As TextBox
        txt介護保険料(0) = txt介護保険料1
        txt介護保険料(1) = txt介護保険料2
        txt介護保険料(2) = txt介護保険料3
        txt介護保険料(3) = txt介護保険料4
        txt介護保険料(4) = txt介護保険料5
        txt介護保険料(5) = txt介護保険料6
        txt介護保険料(6) = txt介護保険料7
        txt介護保険料(7) = txt介護保険料8
        txt介護保険料(8) = txt介護保険料9
        txt介護保険料(9) = txt介護保険料10

        ' Computed from the bonus amount and the 厚生年金保険料率 held in the 給与賞与年調関連 table.
        Dim txt厚生年金保険料(9) As TextBox
        txt厚生年金保険料(0) = txt厚生年金保険料1
        txt厚生年金保険料(1) = txt厚生年金保険料2
        txt厚生年金保険料(2) = txt厚生年金保険料3
        txt厚生年金保険料(3) = txt厚生年金保険料4
        txt厚生年金保険料(4) = txt厚生年金保険料5
        txt厚生年金保険料(5) = txt厚生年金保険料6
        txt厚生年金保険料(6) = txt厚生年金保険料7
        txt厚生年金保険料(7) = txt厚生年金保険料8
        txt厚生年金保険料(8) = txt厚生年金保険料9
        txt厚生年金保険料(9) = txt厚生年金保険料10

        Dim txt雇用保険料(9) As TextBox
        txt雇用保険料(0) = txt雇用保険料1
        txt雇用保険料(1) = txt雇用保険料2
        txt雇用保険料(2) = txt雇用保険料3
        txt雇用保険料(3) = txt雇用保険料4
        txt雇用保険料(4) = txt雇用保険料5
        txt雇用保険料(5) = txt雇用保険料6
        txt雇用保険料(6) = txt雇用保険料7
        txt雇用保険料(7) = txt雇用保険料8
        txt雇用保険料(8) = txt雇用保険料9
        txt雇用保険料(9) = txt雇用保険料10

        Dim txt社会保険料調整額(9) As TextBox
        txt社会保険料調整額(0) = txt社会保険料調整額1
        txt社会保険料調整額(1) = txt社会保険料調整額2
        txt社会保険料調整額(2) = txt社会保険料調整額3
        txt社会保険料調整額(3) = txt社会保険料調整額4
        txt社会保険料調整額(4) = txt社会保険料調整額5
        txt社会保険料調整額(5) = txt社会保険料調整額6
        txt社会保険料調整額(6) = txt社会保険料調整額7
        txt社会保険料調整額(7) = txt社会保険料調整額8
        txt社会保険料調整額(8) = txt社会保険料調整額9
        txt社会保険料調整額(9) = txt社会保険料調整額10

        Dim txt社会保険料控除額の合計(9) As TextBox
        txt社会保険料控除額の合計(0) = txt社会保険料控除額の合計1
        txt社会保険料控除額の合計(1) = txt社会保険料控除額の合計2
        txt社会保険料控除額の合計(2) = txt社会保険料控除額の合計3
        txt社会保険料控除額の合計(3) = txt社会保険料控除額の合計4
        txt社会保険料控除額の合計(4) = txt社会保険料控除額の合計5
        txt社会保険料控除額の合計(5) = txt社会保険料控除額の合計6
        txt社会保険料控除額の合計(6) = txt社会保険料控除額の合計7
        txt社会保険料控除額の合計(7) = txt社会保険料控除額の合計8
        txt社会保険料控除額の合計(8) = txt社会保険料控除額の合計9
        txt社会保険料控除額の合計(9) = txt社会保険料控除額の合計10

        Dim txt課税対象額(9) As TextBox
        txt課税対象額(0) = txt課税対象額1
        txt課税対象額(1) = txt課税対象額2
        txt課税対象額(2) = txt課税対象額3
        txt課税対象額(3) = txt課税対象額4
        txt課税対象額(4) = txt課税対象額5
        txt課税対象額(5) = txt課税対象額6
        txt課税対象額(6) = txt課税対象額7
        txt課税対象額(7) = txt課税対象額8
        txt課税対象額(8) = txt課税対象額9
        txt課税対象額(9) = txt課税対象額10

        ' Computed as taxable amount times rate divided by 100, with no rounding, so it can show
        ' decimals.
        Dim txt源泉所得税(9) As TextBox
        txt源泉所得税(0) = txt源泉所得税1
        txt源泉所得税(1) = txt源泉所得税2
        txt源泉所得税(2) = txt源泉所得税3
        txt源泉所得税(3) = txt源泉所得税4
        txt源泉所得税(4) = txt源泉所得税5
        txt源泉所得税(5) = txt源泉所得税6
        txt源泉所得税(6) = txt源泉所得税7
        txt源泉所得税(7) = txt源泉所得税8
        txt源泉所得税(8) = txt源泉所得税9
        txt源泉所得税(9) = txt源泉所得税10

        Dim txt住民税(9) As TextBox
        txt住民税(0) = txt住民税1
        txt住民税(1) = txt住民税2
        txt住民税(2) = txt住民税3
        txt住民税(3) = txt住民税4
        txt住民税(4) = txt住民税5
        txt住民税(5) = txt住民税6
        txt住民税(6) = txt住民税7
        txt住民税(7) = txt住民税8
        txt住民税(8) = txt住民税9
        txt住民税(9) = txt住民税10

        Dim txt税金等控除額の合計(9) As TextBox
        txt税金等控除額の合計(0) = txt税金等控除額の合計1
        txt税金等控除額の合計(1) = txt税金等控除額の合計2
        txt税金等控除額の合計(2) = txt税金等控除額の合計3
        txt税金等控除額の合計(3) = txt税金等控除額の合計4
        txt税金等控除額の合計(4) = txt税金等控除額の合計5
        txt税金等控除額の合計(5) = txt税金等控除額の合計6
        txt税金等控除額の合計(6) = txt税金等控除額の合計7
        txt税金等控除額の合計(7) = txt税金等控除額の合計8
        txt税金等控除額の合計(8) = txt税金等控除額の合計9
        txt税金等控除額の合計(9) = txt税金等控除額の合計10

        Dim txt総控除額(9) As TextBox
        txt総控除額(0) = txt総控除額1
        txt総控除額(1) = txt総控除額2
        txt総控除額(2) = txt総控除額3
        txt総控除額(3) = txt総控除額4
        txt総控除額(4) = txt総控除額5
        txt総控除額(5) = txt総控除額6
        txt総控除額(6) = txt総控除額7
        txt総控除額(7) = txt総控除額8
        txt総控除額(8) = txt総控除額9
        txt総控除額(9) = txt総控除額10

        ' Both this array and the next are only ever set to 0, and neither enters the net pay.
        Dim txt税還付(9) As TextBox
        txt税還付(0) = txt税還付1
        txt税還付(1) = txt税還付2
        txt税還付(2) = txt税還付3
        txt税還付(3) = txt税還付4
        txt税還付(4) = txt税還付5
        txt税還付(5) = txt税還付6
        txt税還付(6) = txt税還付7
        txt税還付(7) = txt税還付8
        txt税還付(8) = txt税還付9
        txt税還付(9) = txt税還付10

        Dim txt年末調整不足額(9) As TextBox
        txt年末調整不足額(0) = txt年末調整不足額1
        txt年末調整不足額(1) = txt年末調整不足額2
        txt年末調整不足額(2) = txt年末調整不足額3
        txt年末調整不足額(3) = txt年末調整不足額4
        txt年末調整不足額(4) = txt年末調整不足額5
        txt年末調整不足額(5) = txt年末調整不足額6
        txt年末調整不足額(6) = txt年末調整不足額7
        txt年末調整不足額(7) = txt年末調整不足額8
        txt年末調整不足額(8) = txt年末調整不足額9
        txt年末調整不足額(9) = txt年末調整不足額10

        ' Gross pay minus total deductions, the last value written for each row.
        Dim txt差引支給額(9) As TextBox
        txt差引支給額(0) = txt差引支給額1
        txt差引支給額(1) = txt差引支給額2
        txt差引支給額(2) = txt差引支給額3
        txt差引支給額(3) = txt差引支給額4
        txt差引支給額(4) = txt差引支給額5
        txt差引支給額(5) = txt差引支給額6
        txt差引支給額(6) = txt差引支給額7
        txt差引支給額(7) = txt差引支給額8
        txt差引支給額(8) = txt差引支給額9
        txt差引支給額(9) = txt差引支給額10

        ' The block runs only when the staff table holds more than 70 rows. Any other count,
        ' including zero, shows the message below and leaves the form unchanged.
        If ds1.Rows.Count > 70 Then

            ' The handler acts only if the button ends up checked. When it is not, the method ends
            ' without changing the screen and without a message.
            If RadioButton8.Checked = True Then

                ' Math.Min caps the upper bound at 80 - 71 = 9, so at most ten rows are filled.
                ' With 75 staff the loop runs 0 to 4, and screen rows 6 to 10 keep the text they
                ' had before.
                Dim n氏名 As Integer
                ' Row index 70, the 71st staff row in 整理番号 order, goes to screen row 1.
                For n氏名 = 0 To Math.Min(ds1.Rows.Count, 80) - 71
                    txt氏名(n氏名).Text = ds1(n氏名 + 70)!氏名.ToString
                Next

                Dim n扶養家族数 As Integer
                ' Bounded by ds2's own count, not ds1's. If 基本データ has 70 rows or fewer, the upper
                ' bound is negative and no dependents counts are shown.
                For n扶養家族数 = 0 To Math.Min(ds2.Rows.Count, 80) - 71
                    txt扶養家族数(n扶養家族数).Text = ds2(n扶養家族数 + 70)!扶養家族数.ToString
                Next

                Dim 健康保険厚生年金の加入 As Integer
                ' The flags and the whole calculation are bounded by ds7's count. If the period
                ' has 70 or fewer bonus rows, names can appear while nothing is calculated.
                For 健康保険厚生年金の加入 = 0 To Math.Min(ds7.Rows.Count, 80) - 71
                    ' Each flag box is set explicitly both ways, so a box never keeps a tick left
                    ' over from an earlier display.
                    If ds7(健康保険厚生年金の加入 + 70)!健康保険厚生年金の加入 = True Then
                        chk健康保険厚生年金加入(健康保険厚生年金の加入).Checked = True
                    Else
                        chk健康保険厚生年金加入(健康保険厚生年金の加入).Checked = False
                    End If

                    If ds7(健康保険厚生年金の加入 + 70)!介護保険40歳以上65歳未満に該当 = True Then
                        chk介護保険該当(健康保険厚生年金の加入).Checked = True
                    Else
                        chk介護保険該当(健康保険厚生年金の加入).Checked = False
                    End If

                    If ds7(健康保険厚生年金の加入 + 70)!雇用保険の加入 = True Then
                        chk雇用保険に加入(健康保険厚生年金の加入).Checked = True
                    Else
                        chk雇用保険に加入(健康保険厚生年金の加入).Checked = False
                    End If
                Next

                Dim 項目 As Integer
                ' Per-row calculation. Steps run in a fixed order: prior taxable amount, rate,
                ' gross, pension, employment premium, social total, taxable amount, tax, tax
                ' total, total deductions, net. Each step reads the text box the previous step
                ' wrote, so reordering them would make a step use stale values.
                For 項目 = 0 To Math.Min(ds7.Rows.Count, 80) - 71
                    ' The 給与 table is queried again on every pass through the loop. The result is
                    ' the same each time, since the key depends only on the chosen period.
                    If 実施月.Text = "7月度" Then
                        Dim cmd8 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' The key takes the era-year digits of the chosen period and forces month
                        ' ".07". For example, "H29.06" gives "H29.07".
                        cmd8.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        Dim ds8 As New DataTable
                        cmd8.Fill(ds8)
                        ' Prior taxable amount is gross pay minus the social insurance total of
                        ' the matching salary row. For example, 300000 - 45000 gives 255000. Val
                        ' of ToString turns a Null field into 0.
                        txt前月の課税対象額(項目).Text = Val(ds8(項目 + 70)!総支給額.ToString) - Val(ds8(項目 + 70)!社会保険料控除額の合計.ToString)
                    End If

                    ' Same as the 7月度 case, but it reads the ".12" salary rows. For example,
                    ' "H29.11" gives "H29.12".
                    If 実施月.Text = "12月度" Then
                        Dim cmd9 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        cmd9.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        Dim ds9 As New DataTable
                        cmd9.Fill(ds9)
                        txt前月の課税対象額(項目).Text = Val(ds9(項目 + 70)!総支給額.ToString) - Val(ds9(項目 + 70)!社会保険料控除額の合計.ToString)
                    End If

                    '扶養家族数０人
                    If CDbl(txt扶養家族数(項目).Text) = 0 Then
                        ' Dependents count 0 searches grid columns 1 and 2, which hold each band's
                        ' lower and upper bounds in thousands, hence the * 1000. The checks are
                        ' not exclusive: every matching line runs, and the last match wins.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0 has only an upper bound, so any amount below it, including a
                            ' negative one, gets rate 0.
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            ' Bands are closed below and open above. If row 1 held 100 and 150,
                            ' then 149999 matches and gets 2.042, while 150000 does not match and
                            ' moves on to row 2's test.
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(1).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(2).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            ' Row 19 has only a lower bound, so every amount from there up gets
                            ' the top rate 40.84.
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(1).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数１人
                    If CDbl(txt扶養家族数(項目).Text) = 1 Then
                        ' Dependents count 1 uses grid columns 3 and 4. The rates per row are the
                        ' same as for 0 dependents; only the band bounds differ.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(3).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(4).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(3).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数２人
                    If CDbl(txt扶養家族数(項目).Text) = 2 Then
                        ' Dependents count 2 uses columns 5 and 6. In general, count k reads
                        ' columns 2k + 1 and 2k + 2.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(5).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(6).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(5).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数３人
                    If CDbl(txt扶養家族数(項目).Text) = 3 Then
                        ' Dependents count 3 uses columns 7 and 8.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(7).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(8).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(7).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数４人
                    If CDbl(txt扶養家族数(項目).Text) = 4 Then
                        ' Dependents count 4 uses columns 9 and 10.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(9).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(10).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(9).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数５人
                    If CDbl(txt扶養家族数(項目).Text) = 5 Then
                        ' Dependents count 5 uses columns 11 and 12.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(11).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(12).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(11).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数６人
                    If CDbl(txt扶養家族数(項目).Text) = 6 Then
                        ' Dependents count 6 uses columns 13 and 14.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(13).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(14).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(13).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    '扶養家族数７人
                    If CDbl(txt扶養家族数(項目).Text) = 7 Then
                        ' Dependents count 7 uses columns 15 and 16. A count above 7 or a
                        ' fractional count matches none of these blocks, so the rate box keeps its
                        ' previous text.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            If Int(txt前月の課税対象額(項目).Text) < .Rows(0).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 0
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(1).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(1).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 2.042
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(2).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(2).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 4.084
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(3).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(3).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 6.126
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(4).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(4).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 8.168
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(5).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(5).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 10.21
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(6).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(6).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 12.252
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(7).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(7).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 14.294
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(8).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(8).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 16.336
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(9).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(9).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 18.378
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(10).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(10).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 20.42
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(11).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(11).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 22.462
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(12).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(12).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 24.504
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(13).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(13).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 26.546
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(14).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(14).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 28.588
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(15).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(15).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 30.63
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(16).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(16).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 32.672
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(17).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(17).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 35.735
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(18).Cells(15).Value * 1000 And Int(txt前月の課税対象額(項目).Text) < .Rows(18).Cells(16).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 38.798
                            If Int(txt前月の課税対象額(項目).Text) >= .Rows(19).Cells(15).Value * 1000 Then txt課税対象額に対する所得税率(項目).Text = 40.84
                        End With
                    End If

                    ' The bonus and allowances total is just the bonus amount, since no allowances
                    ' are added here.
                    txt賞与及び諸手当の合計(項目).Text = txt賞与額(項目).Text
                    ' For example, a bonus of 500000 and a non-taxable part of 0 give a gross of
                    ' 500000.
                    txt総支給額(項目).Text = Val(txt賞与及び諸手当の合計(項目).Text) + Val(txtその他の非課税分(項目).Text)

                    ' The premium-rate table is queried on every pass, and only its first row is
                    ' read.
                    Dim ds3 As New OleDb.OleDbDataAdapter _
         ("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", cn)
                    Dim DataTable3 As New DataTable
                    ds3.Fill(DataTable3)

                    ' For example, a bonus of 500000 with a rate of 18 gives 500000 / 1000 * 1000
                    ' = 500000, then 500000 * 18 / 100 = 90000, halved to 45000. Int then drops
                    ' any fraction.
                    txt厚生年金保険料(項目).Text = Int(Val(txt賞与額(項目).Text) / 1000 * 1000 * Val(DataTable3(0)!厚生年金保険料率.ToString) / 100 / 2)

                    If chk雇用保険に加入(項目).Checked = True Then
                        ' The premium is 6 per 1000 of gross pay, with no rounding. For example,
                        ' 500000 gives 3000, and 123457 gives 740.742.
                        txt雇用保険料(項目).Text = Val(txt総支給額(項目).Text) * 6 / 1000
                    Else
                        txt雇用保険料(項目).Text = 0
                    End If

                    ' The adjustment is fixed at 0 and is left out of the sum below.
                    txt社会保険料調整額(項目).Text = 0
                    ' Continuing the example, health and care boxes left empty count as 0, so 0 +
                    ' 0 + 45000 + 3000 gives 48000.
                    txt社会保険料控除額の合計(項目).Text = Val(txt健康保険料(項目).Text) + Val(txt介護保険料(項目).Text) + Val(txt厚生年金保険料(項目).Text) + Val(txt雇用保険料(項目).Text)

                    ' The taxable amount subtracts the social total from the bonus total, not from
                    ' gross pay. For example, 500000 - 48000 gives 452000.
                    txt課税対象額(項目).Text = Val(txt賞与及び諸手当の合計(項目).Text) - Val(txt社会保険料控除額の合計(項目).Text)

                    ' For example, 452000 * 4.084 / 100 gives 18459.68. The result is not rounded.
                    If Not IsDBNull(txt課税対象額に対する所得税率(項目).Text) Then txt源泉所得税(項目).Text = Val(txt課税対象額(項目).Text) * Val(txt課税対象額に対する所得税率(項目).Text) / 100

                    ' Resident tax is fixed at 0 for bonuses in this handler.
                    txt住民税(項目).Text = 0

                    ' With resident tax at 0, the tax total equals the withholding tax, 18459.68
                    ' in the example.
                    txt税金等控除額の合計(項目).Text = Val(txt源泉所得税(項目).Text) + Val(txt住民税(項目).Text)

                    ' In the example, 48000 + 18459.68 gives 66459.68.
                    txt総控除額(項目).Text = Val(txt社会保険料控除額の合計(項目).Text) + Val(txt税金等控除額の合計(項目).Text)

                    txt税還付(項目).Text = 0
                    txt年末調整不足額(項目).Text = 0
                    ' In the example, 500000 - 66459.68 gives 433540.32. The refund and year-end
                    ' shortfall just set to 0 are not used.
                    txt差引支給額(項目).Text = Val(txt総支給額(項目).Text) - Val(txt総控除額(項目).Text)
                Next
            End If
        Else
            ' Shown when the staff count is 70 or fewer. The form is left unchanged.
            MsgBox("71～80の範囲に該当する人はいません。", , "該当者")
            Exit Sub
        End If

    End Sub

End Class
