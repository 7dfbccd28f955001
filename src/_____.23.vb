Imports System.Data.OleDb


Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Click handler for RadioButton2. It fills rows 11 to 20 of the bonus list: names, dependants,
    ''' insurance flags and last month's taxable pay. It then looks up each person's withholding
    ''' rate and works out the bonus deductions and net pay. It reads the period from 登録.cbo実施年月,
    ''' whose text is expected in the form "Hyy.mm", for example "H29.08".
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

        ' strJDate becomes the 支給年月 key for the bonus query. Up to three steps below set it, and
        ' the last one that applies wins, so the three Ifs must keep this order. For "H29.08",
        ' Right gives "08", and Val of that is 8.
        Dim strJDate As String
        ' Months 8, 9 and 10 take the July key of the current Heisei year. The year comes from the
        ' clock, not from the selected text, so choosing "H27.09" while the clock reads 2017 still
        ' gives "H29.07". And evaluates both comparisons. Right returns the whole text when it is
        ' shorter than two characters.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            ' Year minus 1988 is the current Heisei year. With the clock at 2017, 2017 - 1988 =
            ' 29, so the key is "H29.07".
            strJDate = "H" & CStr(Microsoft.VisualBasic.DateAndTime.Year(Microsoft.VisualBasic.Now()) - 1988) & ".07"
        Else
            ' Minus 1989 gives the Heisei year before the current one, so 2017 yields "H28.07".
            ' Later steps overwrite this for months 0 to 7, 11 and 12, so the value survives only
            ' when the month digits read as 13 or more.
            strJDate = "H" & CStr(Microsoft.VisualBasic.DateAndTime.Year(Microsoft.VisualBasic.Now()) - 1989) & ".07"
        End If

        ' This runs after the July choice and overwrites it, so keep the order. Months 1 to 5 use
        ' the previous Heisei year's December bonus. Val of empty or non-numeric month digits is
        ' 0, which also lands here.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            ' With the clock at 2017, this gives "H28.12", the December of the year before the
            ' current one. Both the July choice and this one depend only on the clock year, not on
            ' the year digits of the selection.
            strJDate = "H" & CStr(Microsoft.VisualBasic.DateAndTime.Year(Microsoft.VisualBasic.Now()) - 1989) & ".12"
        End If

        ' Months 6, 7, 11 and 12 are settled here, whatever the two earlier steps chose. Or
        ' evaluates all four comparisons. For these months the year digits are also converted to a
        ' number. Text such as "HAB.06" makes that conversion raise InvalidCastException, and the
        ' handler stops before the query runs.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid(text, 2, 2) takes the two year digits, and "29" + 1988 is added as numbers,
            ' giving 2017. The branch is taken only when the selected Heisei year matches the
            ' current calendar year.
            If Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Microsoft.VisualBasic.DateAndTime.Year(Microsoft.VisualBasic.Now()) Then
                ' The key is the current Heisei year's bonus period, as 保存 writes it: ".07" up
                ' to October, ".12" in November and December.
                strJDate = "H" & CStr(Microsoft.VisualBasic.DateAndTime.Year(Microsoft.VisualBasic.Now()) - 1988) & IIf(Microsoft.VisualBasic.DateAndTime.Month(Microsoft.VisualBasic.Now()) < 11, ".07", ".12")
            Else
                ' For any other year, the selected text is used as the 支給年月 key as it stands.
                strJDate = 登録.cbo実施年月.Text
            End If

        End If

        ' データの取得を行なう

        Dim Con As OleDbConnection
        ' This is a fixed Jet 4.0 path to the Access file. Fill opens the connection when it is
        ' closed and closes it again after each call, so there is no explicit Open.
        Con = New OleDbConnection( _
                  "Provider=Microsoft.Jet.OLEDB.4.0;Data " & _
                  "Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Every column of the staff table is fetched, but only 氏名 reaches the screen.
        Dim Adp As OleDbDataAdapter
        ' ORDER BY 整理番号 makes row index 10 the 11th staff member by number. The loops below rely
        ' on that position.
        Adp = New OleDbDataAdapter( _
            "SELECT サービス実施者.* " & _
            "FROM サービス実施者 " & _
            "ORDER BY 整理番号", Con)

        ' This table sets how many staff there are. Both the more-than-10 gate below and the name
        ' loop read its row count.
        Dim Dt1 As New DataTable
        ' A missing file, table or column makes Fill raise an OleDbException. Nothing here catches
        ' it, so the handler stops before any box on the form changes.
        Adp.Fill(Dt1)

        ' Only the 扶養家族数 column of 基本データ is read later.
        Dim Adp2 As OleDbDataAdapter
        ' Row k of 基本データ is paired with row k of サービス実施者 by position, so both come in number
        ' order.
        Adp2 = New OleDbDataAdapter( _
        "SELECT * " & _
        "FROM 基本データ ORDER BY WoID", Con)

        ' Dt2's row count is independent of Dt1's. Names and dependant counts can therefore cover
        ' a different number of screen rows if the two tables differ in size.
        Dim Dt2 As New DataTable
        Adp2.Fill(Dt2)

        ' The bonus rows decide which screen rows get insurance flags and a full calculation. The
        ' bonus amount column itself is never copied into the bonus boxes here.
        Dim Adp3 As OleDbDataAdapter
        ' The INNER JOIN drops bonus rows whose WoID has no matching 整理番号. Dt3 rows are matched
        ' to screen rows by position, so they come in WoID order, as the staff rows and 保存 do.
        Adp3 = New OleDbDataAdapter( _
        "SELECT 賞与" & _
       ".*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=" & _
       "? ORDER BY 賞与.WoID;", Con)
        ' OleDb binds "?" placeholders by position, not by name. Adding parameters in a different
        ' order would change which value is compared.
        Adp3.SelectCommand.Parameters.AddWithValue("支給年月", strJDate)

        ' A period with no bonus rows leaves Dt3 empty. The flag and calculation loops then run
        ' zero times, while names and dependants are still filled from the other two tables.
        Dim Dt3 As New DataTable
        ' The join also returns 氏名 next to the bonus columns, but the names on screen come from
        ' Dt1, not from this table.
        Adp3.Fill(Dt3)

        ' These arrays gather the numbered controls so the loops can address them by index. Index
        ' 0 holds control 1, and so on.
        Dim txt氏名(9) As TextBox
        ' Index 0, the first screen row, shows staff row 11, the 11th by 整理番号.
        txt氏名(0) = txt氏名1
        txt氏名(1) = txt氏名2
        txt氏名(2) = txt氏名3
        txt氏名(3) = txt氏名4
        txt氏名(4) = txt氏名5
        txt氏名(5) = txt氏名6
        txt氏名(6) = txt氏名7
        txt氏名(7) = txt氏名8
        txt氏名(8) = txt氏名9
        ' Index 9, the last screen row, shows staff row 20. A 21st staff member or later never
        ' appears on this screen.
        txt氏名(9) = txt氏名10

        ' These checkboxes are set from the bonus row, but no calculation step in this method
        ' reads them. The health and pension amounts used later come from those boxes' current
        ' text.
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
        ' The tenth checkbox sits at index 9, which pairs with bonus row 20.
        chk健康保険厚生年金加入(9) = chk健康保険厚生年金加入10


        ' The nursing-care flags are also set from the bonus row and not read by any later step
        ' here. The nursing-care premium comes only from its text box.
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

        ' This is the only group of flags the calculation reads: the employment premium depends on
        ' whether the box is ticked.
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


        ' The dependant count, copied from 基本データ, selects which pair of rate-table columns the
        ' bracket tests use. The tests read it from the box, so a value edited on screen is what
        ' counts.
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

        ' This box holds total pay minus social insurance from the July or December payroll. The
        ' rate lookup compares it against the table's brackets.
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

        ' Only the bracket tests write this box. The tax step reads it back through Val.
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

        ' The bonus amount is only read in this method, so it must already be in the box. Nothing
        ' here loads it from the bonus table.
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

        ' This is filled by copying the bonus box's text unchanged, so it holds whatever text the
        ' bonus box had, empty included.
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

        ' Read only. An empty box counts as 0 under Val, so gross pay then equals the bonus.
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

        ' Gross pay is written once per row and read twice: for the employment premium and for net
        ' pay.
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

        ' The health insurance box is read into the social insurance total but never written here,
        ' so a value left from an earlier entry is used as it stands.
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

        ' The nursing-care box is read but never written here. Its amount does not depend on the
        ' nursing-care checkbox in this method.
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

        ' The pension box is read but never written here. Empty counts as 0 in the total.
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

        ' The employment premium is written on every calculated row, either 6/1000 of gross pay or
        ' 0.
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

        ' This sums the four premium boxes. Both taxable pay and total deductions read it, so it
        ' must be written before either.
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

        ' Taxable pay here is built from the bonus total, not from last month's pay. Last month's
        ' pay only picks the rate.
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

        ' The withholding tax box is written only when the test before it passes. Its value feeds
        ' the tax total.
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

        ' The tax total is read by the total-deductions step right after it is written.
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

        ' Total deductions are subtracted from gross pay to give net pay.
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

        ' The refund box is set to 0 on each calculated row.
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

        ' The year-end shortfall box is also set to 0 on each calculated row.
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

        ' Net pay is the last box written for each calculated screen row.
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

        ' The detail only runs when there are more than 10 staff rows. With 10 or fewer, only the
        ' message box is shown.
        If Dt1.Rows.Count > 10 Then
            ' If the button is not checked when Click fires, nothing is filled and no message
            ' appears. The message box belongs only to the row-count test.
            If RadioButton2.Checked = True Then

                ' One counter serves all four loops. Each For starts it again from 0, so no loop
                ' depends on where the previous one stopped.
                Dim k11 As Integer
                ' Inside this With, .Rows means Dt1's rows. The other tables are named in full
                ' wherever they are used.
                With Dt1
                    ' Rows 11 to 20 go to screen rows 1 to 10, so the loops count the screen rows
                    ' from 0 and read the tables at k11 + 10, the 11th row, up to the 20th row.
                    Dim k5 As Integer = 0
                    ' With 15 staff, Min(15, 20) - 11 = 4, so k11 runs from 0 to 4 and reads rows
                    ' 10 to 14. With 25 staff, Min gives 20, the end is 9, and the loop stops at
                    ' the 20th row.
                    Dim intMax1 As Integer = Math.Min(.Rows.Count, 20) - 11
                    ' k5 is 0, so filling starts at the first screen row.
                    For k11 = k5 To intMax1
                        ' A null name comes back from ToString as an empty string, so the box is
                        ' cleared. Screen rows past the last staff member are not touched and keep
                        ' their earlier names.
                        txt氏名(k11).Text = Dt1(k11 + 10).Item("氏名").ToString
                    Next k11

                    ' The dependant loop also starts at screen row 0.
                    Dim k4 As Integer = 0
                    ' The end of this loop comes from 基本データ's own row count. If that table has 10
                    ' rows or fewer, the loop body runs zero times and dependants are left as they
                    ' were.
                    Dim intMax As Integer = Math.Min(Dt2.Rows.Count, 20) - 11
                    ' With 12 rows in 基本データ, Min(12, 20) - 11 = 1, so only screen rows 0 and 1 get
                    ' a dependant count.
                    For k11 = k4 To intMax
                        ' The count is copied as text. The later tests convert the box's text, not
                        ' the value in Dt2.
                        txt扶養家族数(k11).Text = Dt2(k11 + 10).Item("扶養家族数").ToString
                    Next k11

                    ' The flag loop starts at screen row 0, pairing it with bonus row 11.
                    Dim k3 As Integer = 0
                    ' This loop is bounded by the bonus rows for the chosen 支給年月. If there are 10
                    ' or fewer, no flags are set here.
                    Dim intMax2 As Integer = Math.Min(Dt3.Rows.Count, 20) - 11
                    ' With 13 bonus rows, Min(13, 20) - 11 = 2, so flags are set for screen rows 0
                    ' to 2 only, from bonus rows 11 to 13.
                    For k11 = k3 To intMax2
                        ' Only a stored True ticks the box; any other value clears it, so a stale
                        ' tick from an earlier run is reset.
                        If Dt3(k11 + 10).Item("健康保険厚生年金の加入") = True Then
                            ' Only screen rows up to the last bonus row are touched. Rows past it
                            ' keep the ticks from an earlier run.
                            chk健康保険厚生年金加入(k11).Checked = True
                        Else : chk健康保険厚生年金加入(k11).Checked = False
                        End If

                        If Dt3(k11 + 10).Item("介護保険40歳以上65歳未満に該当") = True Then
                            ' The nursing-care flag follows the same rule as the health and
                            ' pension flag.
                            chk介護保険該当(k11).Checked = True
                        Else : chk介護保険該当(k11).Checked = False
                        End If

                        ' The employment flag must be set here, before the calculation loop,
                        ' because that loop reads the checkbox rather than the bonus row.
                        If Dt3(k11 + 10).Item("雇用保険の加入") = True Then
                            chk雇用保険に加入(k11).Checked = True
                        Else : chk雇用保険に加入(k11).Checked = False
                        End If


                    Next k11


                    ' The calculation loop also starts at screen row 0.
                    Dim k2 As Integer = 0
                    ' The calculation also runs once per bonus row from index 10. Staff beyond the
                    ' last bonus row get no rate, insurance or net pay.
                    Dim intMax3 As Integer = Math.Min(Dt3.Rows.Count, 20) - 11
                    ' This loop has the same end as the flag loop, so every row it calculates has
                    ' just had its employment flag refreshed from the same bonus row.
                    For k11 = k2 To intMax3
                        ' Last month's taxable pay comes from the July payroll of the selected
                        ' year. If 実施月 is neither "7月度" nor "12月度", the previous value in that box
                        ' is kept.
                        If 実施月.Text = "7月度" Then
                            ' The July payroll is fetched again on every pass, because neither the
                            ' query nor its key depends on k11.
                            Dim Adp5 As OleDbDataAdapter
                            ' As with the bonus query, the single "?" is bound by position to the
                            ' one parameter added below.
                            Adp5 = New OleDbDataAdapter( _
                            "SELECT 給与" & _
                            ".* FROM 給与 WHERE 給与.実施年月 =" & "?" & " ORDER BY 給与.WoID;", Con)
                            ' The key is built from the selected year only, ignoring the current
                            ' date. "H29.08" gives "H29.07".
                            Adp5.SelectCommand.Parameters.AddWithValue("実施年月", "H" & Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) & ".07")

                            ' Dt5 is a new table on each pass and is dropped when the pass ends.
                            Dim Dt5 As New DataTable
                            Adp5.Fill(Dt5)

                            ' Payroll rows are ordered by WoID and taken by position k11 + 10, so the
                            ' month needs at least k11 + 11 rows. For example, 300000 - 45000 gives
                            ' 255000. Val turns empty cells into 0.
                            txt前月の課税対象額(k11).Text = Val(Dt5(k11 + 10).Item("総支給額").ToString) - Val(Dt5(k11 + 10).Item("社会保険料控除額の合計").ToString) ' 総支給額ー社会保険料の合計

                        End If

                        ' The label must match exactly. Any other text, such as "7月", leaves last
                        ' month's pay unchanged, and the rate lookup then uses the old value.
                        If 実施月.Text = "12月度" Then
                            ' The December fetch is built the same way as the July one; only the
                            ' key differs.
                            Dim Adp6 As OleDbDataAdapter
                            Adp6 = New OleDbDataAdapter( _
                            "SELECT 給与" & _
                            ".* FROM 給与 WHERE 給与.実施年月 =" & "?" & " ORDER BY 給与.WoID;", Con)
                            ' Same as the July lookup, but for the December payroll. "H29.08"
                            ' gives "H29.12".
                            Adp6.SelectCommand.Parameters.AddWithValue("実施年月", "H" & Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) & ".12")

                            ' Dt6 is also rebuilt and refilled on every pass.
                            Dim Dt6 As New DataTable
                            ' The same rule holds as for July: the December payroll needs at least
                            ' k11 + 11 rows, ordered by WoID.
                            Adp6.Fill(Dt6)

                            ' Same formula as for July. For example, 350000 - 52000 gives 298000.
                            txt前月の課税対象額(k11).Text = Val(Dt6(k11 + 10).Item("総支給額").ToString) - Val(Dt6(k11 + 10).Item("社会保険料控除額の合計").ToString) ' ここが「ー社会保険料の合計」

                        End If


                        ' Text is converted to a number for this test, so text that is not
                        ' numeric, including empty, raises InvalidCastException. Only 0 to 7
                        ' dependants have a branch; any other count leaves the rate box unchanged.
                        If txt扶養家族数(k11).Text = 0 Then
                            ' In the rate table, rows 0 to 19 are pay brackets. For n dependants,
                            ' cell 2n+1 is the lower bound and cell 2n+2 the upper bound, both in
                            ' thousands of yen. With 0 dependants these are cells 1 and 2.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' 扶養家族なし 
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(2).Value * 1000 Then
                                    ' Row 0 is tested only on its upper bound, so any pay below
                                    ' it, including negative pay, gets rate 0.
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' A bracket matches when lower × 1000 <= pay < upper × 1000. With
                                ' cells 68 and 79, pay 70000 matches and 79000 does not. Int
                                ' truncates the text value before comparing.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(2).Value * 1000 Then
                                    ' Assigning a Double to Text stores its string form, such as
                                    ' "2.042". The tax step reads it back with Val, which accepts
                                    ' only a period as the decimal point.
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                ' These are separate If blocks, not ElseIf. If two brackets
                                ' overlap, the later row wins; if pay falls in a gap, the box
                                ' keeps its earlier text.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(2).Value * 1000 Then
                                    ' Pay equal to row 1's upper bound fails row 1 and lands here
                                    ' when row 2 starts at the same value. With row 1 ending at 79
                                    ' and row 2 starting at 79, pay 79000 gets 4.084.
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                ' Each test converts the same text again with Int. Nothing inside
                                ' the branch changes the pay box, so every test sees the same
                                ' number.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(2).Value * 1000 Then
                                    ' With rate 6.126 and a bonus taxable amount of 200000, the
                                    ' tax step gives 200000 × 6.126 / 100 = 12252.
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                ' If row 4 held 95 and 114, pay 100000 would pass, since 95000 <=
                                ' 100000 < 114000, and get 8.168.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Cells(1).Value is an Object and is multiplied by 1000 through
                                ' late binding, so a cell holding the text "165" still gives
                                ' 165000.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                ' Int rounds down, so "199999.9" becomes 199999, and a negative
                                ' value such as "-0.5" becomes -1.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                ' Rows 1 to 16 set a rate equal to the row number times 2.042. Row
                                ' 7 gives 7 × 2.042 = 14.294.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                ' Row 8 gives 8 × 2.042 = 16.336. With a bonus taxable amount of
                                ' 350000, the tax is 57176.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Pay that falls in no row from 1 to 18 and below row 19's lower
                                ' bound keeps the rate left from earlier, including one set for a
                                ' different staff member on a previous run.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                ' The rate comes from last month's pay, but the tax uses this
                                ' bonus's taxable amount. If row 10 matched and the bonus taxable
                                ' amount is 400000, the tax is 400000 × 20.42 / 100 = 81680.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                ' Row 11 gives 11 × 2.042 = 22.462. A taxable bonus of 500000 then
                                ' gives 112310.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                ' The grid is read from 賞与計算関連 as it currently stands. Changing a
                                ' cell there changes the bracket used the next time this handler
                                ' runs.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546. A taxable bonus of 500000 gives 132730.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                ' Row 14 gives 28.588, so a taxable bonus of 500000 gives 142940.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                ' Row 15 gives 30.63. A taxable bonus of 600000 gives 183780.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                ' Row 16 gives 32.672, the last rate that is a whole multiple of
                                ' 2.042 (16 × 2.042).
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' From row 17 the step changes: 35.735 is 32.672 + 3.063.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(2).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                ' If row 18 held bounds 1500 and 2000, pay 1600000 would match it,
                                ' but only if no later row also matches.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(1).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(2).Value * 1000 Then
                                    ' Row 18 adds a further 3.063 to reach 38.798. A taxable bonus
                                    ' of 800000 gives 310384.
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' Row 19 has no upper bound, so every pay at or above its lower
                                ' bound gets the top rate.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(1).Value * 1000 Then
                                    ' Row 19 is tested last, so for pay at or above its lower
                                    ' bound the top rate stands, even if an earlier test also
                                    ' matched. A taxable bonus of 1000000 gives 408400.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If


                            End With
                        End If

                        ' For 1 dependant, the bounds are cells 3 and 4. Row 0 again uses only its
                        ' upper bound.
                        If txt扶養家族数(k11).Text = 1 Then
                            ' The grid on 賞与計算関連 must have at least 20 rows and, for this branch,
                            ' at least 5 columns. Fewer rows or columns raise an exception when a
                            ' missing cell is read.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 1 dependant, row 0's ceiling is cell 4. If cell 4 held 79,
                                ' pay 78999 would get 0 and pay 79000 would go on to row 1.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(4).Value * 1000 Then
                                    ' Zero is stored as the text "0", so the tax step gives 0
                                    ' whatever the taxable amount.
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If
                                ' Row 1's bounds for 1 dependant are read on their own, separately
                                ' from row 0's ceiling. If row 0 ends at 79 but row 1 starts at
                                ' 80, pay 79500 gets no new rate.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                ' With rate 4.084 and a taxable bonus of 150000, the tax is 6126.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(4).Value * 1000 Then
                                    ' The same bracket rules hold as for 0 dependants, only
                                    ' shifted two columns to the right, so cells 3 and 4 of each
                                    ' row bound it.
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' If cells 3 and 4 of row 5 held 200 and 250, pay 249999 would
                                ' match and get 10.21, and pay 250000 would not.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                ' With rate 14.294, a taxable bonus of 250000 gives 35735.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378, and a taxable bonus of 400000 gives 73512.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                ' The pay text is converted by Int on each test, so an empty pay
                                ' box raises InvalidCastException at the first test of this
                                ' branch.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 for 1 dependant still uses cells 3 and 4. Only the column
                                ' pair changes with the dependant count, never the row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                ' Row 15 gives 30.63, the same rate as for 0 dependants. Only the
                                ' pay bounds differ between branches.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' Rows 17 and 18 here again step by 3.063, matching the
                                ' 0-dependant branch.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                ' If row 18 overlapped row 17, this later test would win for pay
                                ' inside both.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(3).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(4).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 1 dependant and has no upper bound.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(3).Value * 1000 Then
                                    ' Cell 3 of row 19 is the only bound for the top rate with 1
                                    ' dependant. Pay at or above cell 3 × 1000 gets 40.84.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 2 dependants, the bounds are cells 5 and 6.
                        If txt扶養家族数(k11).Text = 2 Then
                            ' This branch reads up to cell 6, so the grid needs at least 7
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 2 dependants, cell 6 of row 0 is the ceiling for a zero
                                ' rate. If it held 84, pay 83999 would get 0.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 5 and 6 of row 1 held 84 and 86, pay 85000 would match
                                ' and get 2.042. A taxable bonus of 100000 would then give 2042
                                ' tax.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                ' If row 4's cells 5 and 6 held 120 and 140, pay 130000 would get
                                ' 8.168, and pay 140000 would be tested against row 5 instead.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                ' Rate 14.294 and a taxable bonus of 250000 give 35735. Only the
                                ' bracket bounds depend on the dependant count.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                ' Row 10 gives 20.42 here too. With 400000 taxable, the tax is
                                ' 81680.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546. The whole lookup uses one dependant column
                                ' pair, chosen once by the numeric test above.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                ' Row 16 gives 32.672, and 600000 taxable gives 196032.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                ' Row 18 gives 38.798 for pay between cell 5 and cell 6 of that
                                ' row, each times 1000.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(5).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(6).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 2 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(5).Value * 1000 Then
                                    ' Pay at or above row 19's cell 5 × 1000 ends with 40.84,
                                    ' overriding any earlier match in this branch.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 3 dependants, the bounds are cells 7 and 8.
                        If txt扶養家族数(k11).Text = 3 Then
                            ' This branch reads up to cell 8, so the grid needs at least 9
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 3 dependants, if cell 8 of row 0 held 90, pay up to 89999
                                ' would get rate 0.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 7 and 8 of row 1 held 90 and 92, pay 91000 would get
                                ' 2.042.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Row 5 gives 10.21. With a taxable bonus of 300000, the tax is
                                ' 30630.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378, and 400000 taxable gives 73512.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546 for pay within cells 7 and 8 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If


                                ' Row 16 gives 32.672, and 600000 taxable gives 196032.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                ' Row 18 gives 38.798. A taxable bonus of 800000 gives 310384.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(7).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(8).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 3 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(7).Value * 1000 Then
                                    ' Cell 7 of row 19 alone bounds the top rate for 3 dependants.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 4 dependants, the bounds are cells 9 and 10.
                        If txt扶養家族数(k11).Text = 4 Then
                            ' This branch reads up to cell 10, so the grid needs at least 11
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 4 dependants, cell 10 of row 0 is the zero-rate ceiling. If
                                ' it held 100, pay 99999 would get 0.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 9 and 10 of row 1 held 100 and 102, pay 101000 would
                                ' get 2.042.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Row 5 gives 10.21. With 300000 taxable, the tax is 30630.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378 for pay within cells 9 and 10 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546, and 500000 taxable gives 132730.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' Row 17 gives 35.735, and 700000 taxable gives 250145.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(9).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(10).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 4 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(9).Value * 1000 Then
                                    ' Cell 9 of row 19 is the only bound for 40.84 with 4
                                    ' dependants.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 5 dependants, the bounds are cells 11 and 12.
                        If txt扶養家族数(k11).Text = 5 Then
                            ' This branch reads up to cell 12, so the grid needs at least 13
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 5 dependants, cell 12 of row 0 is the zero-rate ceiling.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 11 and 12 of row 1 held 110 and 112, pay 111000 would
                                ' get 2.042.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Row 5 gives 10.21 for pay within cells 11 and 12 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378, and 400000 taxable gives 73512.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546 for pay within cells 11 and 12 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' Row 17 gives 35.735, and 700000 taxable gives 250145.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(11).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(12).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 5 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(11).Value * 1000 Then
                                    ' Cell 11 of row 19 is the only bound for the top rate with 5
                                    ' dependants.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 6 dependants, the bounds are cells 13 and 14.
                        If txt扶養家族数(k11).Text = 6 Then
                            ' This branch reads up to cell 14, so the grid needs at least 15
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 6 dependants, cell 14 of row 0 is the zero-rate ceiling.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 13 and 14 of row 1 held 120 and 122, pay 121000 would
                                ' get 2.042.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Row 5 gives 10.21 for pay within cells 13 and 14 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378, and 400000 taxable gives 73512.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546 for pay within cells 13 and 14 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' Row 17 gives 35.735 for pay within cells 13 and 14 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(13).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(14).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 6 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(13).Value * 1000 Then
                                    ' Cell 13 of row 19 is the only bound for the top rate with 6
                                    ' dependants.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' For 7 dependants, the bounds are cells 15 and 16. This is the last
                        ' branch; larger counts get no rate here.
                        If txt扶養家族数(k11).Text = 7 Then
                            ' This branch reads up to cell 16, so the grid needs at least 17
                            ' columns.
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView


                                ' For 7 dependants, cell 16 of row 0 is the zero-rate ceiling.
                                If Int(txt前月の課税対象額(k11).Text) < .Rows(0).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 0
                                End If

                                ' If cells 15 and 16 of row 1 held 130 and 132, pay 131000 would
                                ' get 2.042.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(1).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(1).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 2.042
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(2).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(2).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 4.084
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(3).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(3).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 6.126
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(4).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(4).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 8.168
                                End If

                                ' Row 5 gives 10.21 for pay within cells 15 and 16 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(5).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(5).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 10.21
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(6).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(6).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 12.252
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(7).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(7).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 14.294
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(8).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(8).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 16.336
                                End If

                                ' Row 9 gives 18.378, and 400000 taxable gives 73512.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(9).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(9).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 18.378
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(10).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(10).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 20.42
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(11).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(11).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 22.462
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(12).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(12).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 24.504
                                End If

                                ' Row 13 gives 26.546 for pay within cells 15 and 16 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(13).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(13).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 26.546
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(14).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(14).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 28.588
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(15).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(15).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 30.63
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(16).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(16).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 32.672
                                End If

                                ' Row 17 gives 35.735 for pay within cells 15 and 16 of that row.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(17).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(17).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 35.735
                                End If

                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(18).Cells(15).Value * 1000 And Int(txt前月の課税対象額(k11).Text) < .Rows(18).Cells(16).Value * 1000 Then
                                    txt課税対象額に対する所得税率(k11).Text = 38.798
                                End If

                                ' This is the top bracket for 7 dependants and is open-ended.
                                If Int(txt前月の課税対象額(k11).Text) >= .Rows(19).Cells(15).Value * 1000 Then
                                    ' Cell 15 of row 19 is the only bound for the top rate with 7
                                    ' dependants.
                                    txt課税対象額に対する所得税率(k11).Text = 40.84
                                End If

                            End With
                        End If

                        ' The bonus is the only item counted in the bonus-and-allowances total, so
                        ' this total is the taxable base before insurance.
                        txt賞与及び諸手当の合計(k11).Text = txt賞与額(k11).Text
                        ' Other non-taxable amounts raise gross pay but not the taxable base. For
                        ' example, 500000 + 10000 gives 510000.
                        txt総支給額(k11).Text = Val(txt賞与及び諸手当の合計(k11).Text) + Val(txtその他の非課税分(k11).Text)

                        ' ここから計算の開始

                        If chk雇用保険に加入(k11).Checked = True Then
                            ' Employment insurance is 6/1000 of gross pay with no rounding. 510000
                            ' gives 3060, and 123457 gives 740.742.
                            txt雇用保険料(k11).Text = Val(txt総支給額(k11).Text) * 6 / 1000
                        Else : txt雇用保険料(k11).Text = 0
                        End If

                        ' The adjustment is always 0 here and is not added into the total below.
                        txt社会保険料調整額(k11).Text = 0

                        ' Health, nursing-care and pension boxes are not set in this method, so
                        ' their current text is used and empty counts as 0. For example, 25000 +
                        ' 4000 + 45000 + 3060 gives 77060.
                        txt社会保険料控除額の合計(k11).Text = Val(txt健康保険料(k11).Text) + Val(txt介護保険料(k11).Text) + Val(txt厚生年金保険料(k11).Text) + Val(txt雇用保険料(k11).Text)
                        ' Taxable pay leaves out the other non-taxable amount. For example, 500000
                        ' - 77060 gives 422940.
                        txt課税対象額(k11).Text = Val(txt賞与及び諸手当の合計(k11).Text) - Val(txt社会保険料控除額の合計(k11).Text)
                        ' Text is a String, so IsDBNull returns False here and the tax line runs
                        ' on every calculated row. An empty rate box reads as 0 under Val and
                        ' gives 0 tax.
                        If IsDBNull(txt課税対象額に対する所得税率(k11).Text) = False Then
                            ' Tax is taxable pay × rate / 100, with no rounding. For example,
                            ' 422940 × 4.084 / 100 gives 17272.8696.
                            txt源泉所得税(k11).Text = Val(txt課税対象額(k11).Text) * Val(txt課税対象額に対する所得税率(k11).Text) / 100
                        End If

                        ' Resident tax is always 0 on this bonus screen.
                        txt住民税(k11).Text = 0

                        ' With resident tax fixed at 0, this total equals the withholding tax.
                        txt税金等控除額の合計(k11).Text = Val(txt源泉所得税(k11).Text) + Val(txt住民税(k11).Text)
                        ' Total deductions are social insurance plus taxes. For example, 77060 +
                        ' 17272.8696 gives 94332.8696.
                        txt総控除額(k11).Text = Val(txt社会保険料控除額の合計(k11).Text) + Val(txt税金等控除額の合計(k11).Text)
                        ' Refund and year-end shortfall are always 0 here, and neither enters the
                        ' net amount.
                        txt税還付(k11).Text = 0
                        ' Both boxes are overwritten on each calculated row, so any amount typed
                        ' into them by hand is lost when this handler runs again.
                        txt年末調整不足額(k11).Text = 0

                        ' Net pay is gross minus total deductions. For example, 510000 -
                        ' 94332.8696 gives 415667.1304.
                        txt差引支給額(k11).Text = Val(txt総支給額(k11).Text) - Val(txt総控除額(k11).Text)

                    Next k11
                End With

            End If
        Else : MsgBox("11～20の範囲に該当する人はいません。", , "該当者")
        End If

    End Sub

End Class
