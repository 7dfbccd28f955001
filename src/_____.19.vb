Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when RadioButton7 is clicked. It works out a pay-month string from the month chosen on
    ''' 登録.cbo実施年月 and today's date. It loads the staff list, the base data and that month's bonus
    ''' rows, then fills the name, dependants, insurance flags, withholding-rate and deduction boxes
    ''' for staff rows 61 to 70. The fill only runs when the staff table holds more than 60 rows
    ''' and RadioButton7 is checked.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click

        ' 年月 becomes the 支給年月 value bound to the bonus query. Every path below assigns it, so it
        ' ends up as an "H<year>.07" or "H<year>.12" string built here, or as the combo text
        ' itself. For months 1 to 5 and 8 to 10, the year comes from today's date and the combo's
        ' own year is ignored. For example, "H23.09" chosen while the clock reads 2013 gives 2013
        ' - 1988 = 25, so 年月 is "H25.07".
        Dim 年月 As String
        ' The month is the last two characters of the combo text read through Val. Months 8, 9 and
        ' 10 set this flag. Text that is not numeric reads as 0 and is caught by the month-under-6
        ' check below.
        Dim 指定月 As Boolean = (Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11)
        ' Year(Now) - 1988 is the current Heisei year and Year(Now) - 1989 the one before, so in
        ' 2012 this gives "H24.07" for August to October and "H23.07" otherwise. The year is not
        ' zero-padded, so a one-digit year gives a string like "H9.07".
        If 指定月 Then
            年月 = "H" & (Year(Now) - 1988) & ".07"
        Else
            年月 = "H" & (Year(Now) - 1989) & ".07"
        End If

        ' The three month checks run in order and each later one overwrites 年月. Months 1 to 5 end
        ' here, 6, 7, 11 and 12 end in the next block, and 8 to 10 keep the July string. Any other
        ' value keeps the previous-year July string.
        Dim 修正月 As Boolean = Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6
        ' Months 1 to 5 use December of last year, built with "H" like the other branches.
        If 修正月 Then
            年月 = "H" & Year(Now) - 1989 & ".12"
        End If

        ' Months 6, 7, 11 and 12 are paid in the bonus period of the year chosen.
        Dim 同年月 As Boolean = (Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12)
        ' Trace in November 2012 with the combo on "H24.06". The last two characters read as 6, so
        ' only this flag is set. Mid gives "24", and 24 + 1988 = 2012 matches the current year.
        ' Month(Now) is 11, so 年月 becomes "H24.12" rather than "H24.06". The same choice made in
        ' May gives "H24.07". With "H23.12" in 2012, 2011 does not match, so the combo text
        ' "H23.12" is used as it stands.
        If 同年月 Then '同年月に支給
            ' Mid takes the two characters after the first one, so "H24.06" gives "24", and VB
            ' adds 1988 numerically to get 2012. This needs a one-letter prefix and a two-digit
            ' year in the combo text.
            Dim 同年月条件 As Boolean = (Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now))
            ' If the chosen year is the current year, the period comes from today's date, as 保存
            ' writes it: ".07" up to October, ".12" in November and December.
            If 同年月条件 Then
                年月 = "H" & (Year(Now) - 1988) & IIf(Month(Now) < 11, ".07", ".12")
            Else
                年月 = 登録.cbo実施年月.Text
            End If
        End If
        ' Each adapter below opens and closes this connection inside Fill, so it is never opened
        ' by hand here.
        Dim 接続 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The ORDER BY 整理番号 matters because every later lookup takes rows by position, and
        ' position i is meant to be the same person in each table.
        Dim アダプタ1 As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", 接続)
        ' Holds every staff row in 整理番号 order. Only the 氏名 column of positions 60 to 69 is read
        ' below. Its row count alone decides whether anything is filled or the message box is
        ' shown.
        Dim データセット1 As New System.Data.DataTable
        アダプタ1.Fill(データセット1)

        ' Its rows are matched to the staff rows by position, so they come in WoID order.
        Dim アダプタ2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", 接続)
        ' Holds the 基本データ rows. Only 扶養家族数 at positions 60 to 69 is read. That value later picks
        ' which pair of rate-grid columns the tax lookup uses.
        Dim データセット2 As New System.Data.DataTable
        アダプタ2.Fill(データセット2)

        ' The inner join drops bonus rows whose WoID has no matching 整理番号. OleDb binds "?" by
        ' position, so the parameter name passed below has no effect.
        Dim アダプタ3 As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", 接続)
        アダプタ3.SelectCommand.Parameters.AddWithValue("?", 年月)
        ' Holds the bonus rows for 年月, each with its name from the join. Only the three insurance
        ' flags are read from these rows. Its row count also bounds the flag loop and the whole
        ' computation loop, even though the computation reads no column from it.
        Dim データセット3 As New System.Data.DataTable
        アダプタ3.Fill(データセット3)

        ' Each of these arrays puts one row's controls together, with index 0 holding box 1 up to
        ' index 9 holding box 10.
        Dim txt氏名(9) As TextBox
        ' These ten name boxes are filled only from the staff table and are not read again in this
        ' method.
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

        ' The health and pension flag from each bonus row is copied into these boxes. Only the
        ' flag loop writes to them. The deduction steps below test the employment box alone.
        Dim chk健康保険(9) As CheckBox
        chk健康保険(0) = chk健康保険厚生年金加入1
        chk健康保険(1) = chk健康保険厚生年金加入2
        chk健康保険(2) = chk健康保険厚生年金加入3
        chk健康保険(3) = chk健康保険厚生年金加入4
        chk健康保険(4) = chk健康保険厚生年金加入5
        chk健康保険(5) = chk健康保険厚生年金加入6
        chk健康保険(6) = chk健康保険厚生年金加入7
        chk健康保険(7) = chk健康保険厚生年金加入8
        chk健康保険(8) = chk健康保険厚生年金加入9
        chk健康保険(9) = chk健康保険厚生年金加入10

        ' Eleven slots are declared, and slots 0 to 9 receive boxes 1 to 10. Every loop here stops
        ' at index 9 at most, so slot 10 is never reached. These boxes mirror 介護保険40歳以上65歳未満に該当,
        ' but the care premium itself is not computed from them in this method.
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

        ' These boxes are written in the flag loop and read again in the computation loop, where
        ' they choose between 6/1000 of gross pay and 0. Both loops share the same bound, so each
        ' box read has already been set from its own bonus row on this click.
        Dim chk雇用保険加入(9) As CheckBox
        chk雇用保険加入(0) = chk雇用保険に加入1
        chk雇用保険加入(1) = chk雇用保険に加入2
        chk雇用保険加入(2) = chk雇用保険に加入3
        chk雇用保険加入(3) = chk雇用保険に加入4
        chk雇用保険加入(4) = chk雇用保険に加入5
        chk雇用保険加入(5) = chk雇用保険に加入6
        chk雇用保険加入(6) = chk雇用保険に加入7
        chk雇用保険加入(7) = chk雇用保険に加入8
        chk雇用保険加入(8) = chk雇用保険に加入9
        chk雇用保険加入(9) = chk雇用保険に加入10

        ' Filled from 基本データ. The text is then compared with 0 to 7 to choose the rate block. The
        ' compare is late-bound and converts the text to a number, so "2" and "2.0" both select
        ' the two-dependant columns.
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

        ' Written only in the 7月度 and 12月度 branches, then read by every band test through Int. Int
        ' floors the value, so 254999.9 compares as 254999.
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

        ' The band tests write the rate here as text, such as "4.084". The tax step reads it back
        ' through Val as a percentage.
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

        ' This method never writes the bonus amounts. They are taken from the boxes as they stand.
        ' Val stops at the first character it cannot read, so "500,000" counts as 500.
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

        ' Set to a plain copy of the bonus box. It then feeds gross pay and the taxable amount.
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

        ' These boxes are only read. Their value goes into gross pay and net pay but not into the
        ' taxable amount or the employment premium base... except that gross pay, which includes
        ' it, is the employment premium base.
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

        ' Gross pay is bonus plus the non-taxable part. It is the base for the employment premium
        ' and the starting point for net pay.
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

        ' These boxes are only read. Whatever text they hold feeds the social insurance total, so
        ' a leftover value from an earlier fill is included. "12,000" would count as 12 through
        ' Val.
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

        ' These boxes are only read, like the health boxes. A care flag being ticked does not
        ' change what is read here.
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

        ' Computed from the bonus box and the first 厚生年金保険料率 row. The bonus box is used rather
        ' than gross pay, so the non-taxable part carries no pension premium.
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

        ' Written on every pass, either as 6/1000 of gross pay or as 0. The result is not rounded.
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

        ' Always set to 0 on each pass. It is not read by any total in this method.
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

        ' The sum of health, care, pension and employment premiums. Both the taxable amount and
        ' total deductions subtract it.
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

        ' The bonus-and-allowance total minus the social insurance total. Its Val is the base that
        ' the rate multiplies.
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

        ' Holds the taxable amount times the rate divided by 100. The unrounded result, with its
        ' fractional digits, is stored as text.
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

        ' Always set to 0 here, so the tax total equals income tax alone.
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

        ' Income tax plus resident tax. It is computed after both are written on the same pass.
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

        ' Social insurance total plus tax total. Net pay subtracts it from gross pay.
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

        ' Always set to 0. It is written after net pay's inputs but before net pay is computed,
        ' and net pay does not read it.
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

        ' Always set to 0. Net pay does not read it either.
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

        ' Full trace with bonus 500000, non-taxable 20000, empty health and care boxes, rate 18.3,
        ' employment ticked, and rate 4.084. Gross is 520000. Pension is 45750 and employment is
        ' 3120, so social insurance is 48870. Taxable is 451130, and tax is 18424.1492. Total
        ' deductions are 67294.1492, which leaves net pay of 452705.8508.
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

        ' More than 60 staff rows pass. Any other count shows the message at the end, and nothing
        ' is filled.
        Dim 行範囲 As Boolean = (データセット1.Rows.Count > 60)
        ' All three queries have already run by this point. This check only decides between
        ' filling rows and showing the message.
        If 行範囲 Then
            ' Checked is read after the data loads. If the button is not checked, the queries
            ' still run but no box changes.
            Dim 選択 As Boolean = RadioButton7.Checked
            ' The largest loop bound is Min(count, 70) - 61 = 9, so at most ten screen rows are
            ' written. With 65 rows the loops run i = 0 to 4, filling screen rows 1 to 5 from
            ' positions 60 to 64. Rows 6 to 10 keep their previous text.
            If 選択 Then
                ' Position i + 60 skips the first 60 staff in 整理番号 order, so the first row handled
                ' is the 61st, shown on screen row 1.
                For i As Integer = 0 To Math.Min(データセット1.Rows.Count, 70) - 61
                    ' ElementAtOrDefault walks the row sequence by position. The loop bound keeps
                    ' i inside the row count, so a row is always returned.
                    txt氏名(i).Text = System.Linq.Enumerable.ElementAtOrDefault(データセット1.AsEnumerable, i + 60).Item("氏名").ToString
                Next

                ' This loop's bound comes from the 基本データ row count, which does not depend on the
                ' staff count.
                For i As Integer = 0 To Math.Min(データセット2.Rows.Count, 70) - 61
                    ' The stored count is turned into text, for example 2 becomes "2", which the
                    ' dependants checks below compare as a number. The position rule matches the
                    ' name loop, so screen row i + 1 shows the 基本データ row at position i + 60 in
                    ' WoID order.
                    txt扶養家族数(i).Text = System.Linq.Enumerable.ElementAtOrDefault(データセット2.AsEnumerable, i + 60).Item("扶養家族数").ToString
                Next

                ' This loop and the one below are bounded by the number of bonus rows for 年月, not
                ' by the staff count. With 60 or fewer bonus rows, neither loop runs.
                For i As Integer = 0 To Math.Min(データセット3.Rows.Count, 70) - 61

                    ' The three flags are copied from the bonus row for the same position. Each
                    ' check box is set both ways, so an old tick from an earlier click is always
                    ' cleared.
                    Dim 健康保険条件 As Boolean = (System.Linq.Enumerable.ElementAtOrDefault(データセット3.AsEnumerable, i + 60).Item("健康保険厚生年金の加入") = True)
                    ' Item returns an Object, so the compare with True is late-bound. A stored
                    ' Yes/No value of True makes the condition True.
                    If 健康保険条件 Then
                        chk健康保険(i).Checked = True
                    Else
                        chk健康保険(i).Checked = False
                    End If

                    ' Same position rule as the health flag: screen row i + 1 takes bonus row i +
                    ' 60 in WoID order.
                    Dim 介護保険該当条件 As Boolean = (System.Linq.Enumerable.ElementAtOrDefault(データセット3.AsEnumerable, i + 60).Item("介護保険40歳以上65歳未満に該当") = True)
                    If 介護保険該当条件 Then
                        chk介護保険該当(i).Checked = True
                    Else
                        chk介護保険該当(i).Checked = False
                    End If

                    ' This flag is the only one the computation loop reads back. It must be set
                    ' here first so that the premium below uses this click's value.
                    Dim 雇用保険条件 As Boolean = (System.Linq.Enumerable.ElementAtOrDefault(データセット3.AsEnumerable, i + 60).Item("雇用保険の加入") = True)
                    If 雇用保険条件 Then
                        chk雇用保険加入(i).Checked = True
                    Else
                        chk雇用保険加入(i).Checked = False
                    End If
                Next

                ' Each pass computes one person's bonus in a fixed order. The rate lookup needs
                ' the previous month's taxable pay, and the tax needs the deductions. Each total
                ' reads boxes filled earlier in the same pass.
                For i As Integer = 0 To Math.Min(データセット3.Rows.Count, 70) - 61

                    ' When 実施月 reads "7月度", last month's taxable pay comes from the July salary
                    ' run of the chosen year. For any other text except "12月度", the box keeps
                    ' whatever it already holds.
                    Dim 月度条件 As Boolean = (実施月.Text = "7月度")
                    ' The branch depends on the text of 実施月, not on the month in 登録.cbo実施年月. Only
                    ' the year part of the combo goes into the salary key, so the July lookup runs
                    ' whenever 実施月 reads "7月度", whatever month the combo shows.
                    If 月度条件 Then
                        ' The salary table is queried again on every pass and ordered by WoID. Row
                        ' i is then taken by position, so the salary rows must line up one-to-one
                        ' with the bonus rows.
                        Dim アダプタ6 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", 接続)
                        アダプタ6.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        ' A fresh table is filled on each pass, so with ten rows the July salary
                        ' query runs ten times. With the combo on "H24.06", the key is "H" & "24"
                        ' & ".07" = "H24.07".
                        Dim データセット6 As New System.Data.DataTable
                        アダプタ6.Fill(データセット6)
                        ' Taxable pay equals gross pay minus total social insurance from that
                        ' salary row. For example, 300000 - 45000 = 255000. The July run must have
                        ' at least i + 61 rows.
                        txt前月の課税対象額(i).Text = Val(System.Linq.Enumerable.ElementAtOrDefault(データセット6.AsEnumerable, i + 60).Item("総支給額").ToString) - Val(System.Linq.Enumerable.ElementAtOrDefault(データセット6.AsEnumerable, i + 60).Item("社会保険料控除額の合計").ToString)
                    End If

                    ' "12月度" does the same lookup against the December salary run of the chosen
                    ' year.
                    Dim 年末条件 As Boolean = (実施月.Text = "12月度")
                    ' The match is exact, so text such as "12月" does not take this branch. The two
                    ' branches cannot both run, because 実施月.Text cannot equal both strings.
                    If 年末条件 Then
                        Dim アダプタ6 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", 接続)
                        アダプタ6.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        Dim データセット6 As New System.Data.DataTable
                        アダプタ6.Fill(データセット6)
                        ' Same subtraction as the July branch, using December salary rows. For
                        ' example, 420000 - 61000 gives 359000 as last month's taxable pay.
                        txt前月の課税対象額(i).Text = Val(System.Linq.Enumerable.ElementAtOrDefault(データセット6.AsEnumerable, i + 60).Item("総支給額").ToString) - Val(System.Linq.Enumerable.ElementAtOrDefault(データセット6.AsEnumerable, i + 60).Item("社会保険料控除額の合計").ToString)
                    End If


                    '○課税対象額に応じた源泉徴収率
                    Dim 扶養家族数条件 As Boolean = (txt扶養家族数(i).Text = 0)
                    ' Each dependants count from 0 to 7 has its own block, and each reads a
                    ' different pair of columns in the bonus withholding-rate grid. With n
                    ' dependants, column 2n + 1 is the lower bound and column 2n + 2 the upper
                    ' bound. Both are in thousands of yen, so they are multiplied by 1000. A count
                    ' above 7 matches no block and leaves the rate box unchanged.
                    If 扶養家族数条件 Then '0名の場合

                        ' The grid has at least 20 rows. Row 0 has only an upper bound, meaning a
                        ' rate of 0, and row 19 has only a lower bound, meaning the top rate. Rows
                        ' 1 to 18 are half-open bands, lower bound included and upper bound
                        ' excluded.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Int drops any fraction of last month's taxable pay before comparing.
                            ' For example, if the row-0 cell holds 68, amounts below 68000 get a
                            ' rate of 0.
                            Dim 課税対象額 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(2).Value * 1000)
                            ' This 課税対象額 is a local Boolean holding the row-0 test. It is separate
                            ' from the txt課税対象額 boxes. For example, if Cells(2) of row 0 holds 68,
                            ' an amount of 67999 is below 68000 and the rate box gets "0".
                            If 課税対象額 Then
                                ' Every band is tested without Else. If the grid's bands overlap,
                                ' the last match wins. If they leave a gap, the rate box keeps its
                                ' old text.
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            ' For example, if row 1's Cells(1) and Cells(2) hold 68 and 79,
                            ' amounts from 68000 up to 78999 get 2.042. Exactly 79000 falls to row
                            ' 2's band instead. And evaluates both compares every time, which does
                            ' no harm here because they only read values.
                            Dim 比較条件31 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(2).Value * 1000)
                            If 比較条件31 Then
                                ' Each rate here is a whole percentage times 1.021. For example, 2
                                ' × 1.021 = 2.042, 20 × 1.021 = 20.42, and the top rate is 40 ×
                                ' 1.021 = 40.84.
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            ' Rows 1 to 16 each set a rate 2.042 above the row before, running
                            ' from 2.042 up to 32.672, with row 2 giving 4.084.
                            Dim 比較条件32 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(2).Value * 1000)
                            If 比較条件32 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件33 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(2).Value * 1000)
                            If 比較条件33 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件34 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(2).Value * 1000)
                            If 比較条件34 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            ' Trace with last month's pay of 255000 and row 5 bounds of 200 and
                            ' 260: 255000 ≥ 200000 and 255000 < 260000, so the box reads "10.21".
                            ' Later rows whose bands do not reach 255000 leave it there.
                            Dim 比較条件35 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(2).Value * 1000)
                            If 比較条件35 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件36 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(2).Value * 1000)
                            If 比較条件36 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件37 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(2).Value * 1000)
                            If 比較条件37 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件38 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(2).Value * 1000)
                            If 比較条件38 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件39 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(2).Value * 1000)
                            If 比較条件39 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            ' Row 10's band sets 20.42, which is 20 × 1.021, the midpoint of the
                            ' two-percent steps.
                            Dim 比較条件310 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(2).Value * 1000)
                            If 比較条件310 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件311 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(2).Value * 1000)
                            If 比較条件311 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件312 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(2).Value * 1000)
                            If 比較条件312 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件313 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(2).Value * 1000)
                            If 比較条件313 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件314 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(2).Value * 1000)
                            If 比較条件314 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            ' Int floors negative values, so a salary month where deductions
                            ' exceeded gross pay gives something like Int(-1500.5) = -1501. With a
                            ' positive row-0 bound, that amount falls into the 0 rate and into
                            ' none of these bands.
                            Dim 比較条件315 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(2).Value * 1000)
                            If 比較条件315 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件316 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(2).Value * 1000)
                            If 比較条件316 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件317 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(2).Value * 1000)
                            If 比較条件317 Then
                                ' The steps of two percent stop here. The last three rates are 35,
                                ' 38 and 40 times 1.021.
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件318 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(1).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(2).Value * 1000)
                            If 比較条件318 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            ' The top band has no upper bound, so any amount at or above row 19's
                            ' lower bound gets 40.84.
                            Dim 比較条件319 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(1).Value * 1000)
                            If 比較条件319 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With

                    End If

                    ' One dependant uses columns 3 and 4 of the grid, with the same bands and
                    ' rates as the 0-dependant block.
                    Dim 扶養家族1名条件 As Boolean = (txt扶養家族数(i).Text = 1)
                    ' With Option Strict off, the text is converted to a number for this compare,
                    ' so "1" selects the one-dependant columns.
                    If 扶養家族1名条件 Then '1名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0's upper bound for one dependant is in Cells(4). Cells(0) is
                            ' not read by any block. If Cells(4) holds 94, an amount of 93999 gets
                            ' "0".
                            Dim 課税対象額 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(4).Value * 1000)
                            If 課税対象額 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            ' For example, with row 1's Cells(3) and Cells(4) at 94 and 243,
                            ' amounts from 94000 to 242999 get 2.042, the same first rate as with
                            ' no dependants.
                            Dim 比較条件41 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(4).Value * 1000)
                            If 比較条件41 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件42 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(4).Value * 1000)
                            If 比較条件42 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件43 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(4).Value * 1000)
                            If 比較条件43 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件44 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(4).Value * 1000)
                            If 比較条件44 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件45 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(4).Value * 1000)
                            If 比較条件45 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件46 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(4).Value * 1000)
                            If 比較条件46 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件47 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(4).Value * 1000)
                            If 比較条件47 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件48 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(4).Value * 1000)
                            If 比較条件48 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件49 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(4).Value * 1000)
                            If 比較条件49 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            ' Row 10's band for one dependant again sets 20.42. Only the bounds
                            ' differ from the 0-dependant block; the rates are the same.
                            Dim 比較条件410 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(4).Value * 1000)
                            If 比較条件410 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件411 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(4).Value * 1000)
                            If 比較条件411 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件412 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(4).Value * 1000)
                            If 比較条件412 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件413 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(4).Value * 1000)
                            If 比較条件413 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件414 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(4).Value * 1000)
                            If 比較条件414 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件415 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(4).Value * 1000)
                            If 比較条件415 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件416 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(4).Value * 1000)
                            If 比較条件416 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件417 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(4).Value * 1000)
                            If 比較条件417 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件418 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(3).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(4).Value * 1000)
                            If 比較条件418 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            ' The top band for one dependant starts at row 19's Cells(3) times
                            ' 1000, and any amount from there up gets 40.84.
                            Dim 比較条件419 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(3).Value * 1000)
                            If 比較条件419 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Two dependants use columns 5 and 6.
                    Dim 扶養家族2名条件 As Boolean = (txt扶養家族数(i).Text = 2)
                    ' The eight dependant checks are separate Ifs, not ElseIf. A numeric text
                    ' equals at most one of 0 to 7, so no more than one block writes the rate.
                    If 扶養家族2名条件 Then '2名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView

                            ' The two-dependant block names its row-0 test 比較条件0. It compares the
                            ' amount against row 0's Cells(6) times 1000.
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(6).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            ' Trace with 255000 and row 1 holding 133 and 269 in Cells(5) and
                            ' Cells(6): 255000 lies in [133000, 269000), so "2.042" is written.
                            ' The later rows replace it only if their bands also contain 255000.
                            Dim 比較条件21 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(6).Value * 1000)
                            If 比較条件21 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件22 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(6).Value * 1000)
                            If 比較条件22 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件23 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(6).Value * 1000)
                            If 比較条件23 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件24 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(6).Value * 1000)
                            If 比較条件24 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件25 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(6).Value * 1000)
                            If 比較条件25 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件26 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(6).Value * 1000)
                            If 比較条件26 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件27 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(6).Value * 1000)
                            If 比較条件27 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件28 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(6).Value * 1000)
                            If 比較条件28 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件29 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(6).Value * 1000)
                            If 比較条件29 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            Dim 比較条件210 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(6).Value * 1000)
                            If 比較条件210 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件211 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(6).Value * 1000)
                            If 比較条件211 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件212 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(6).Value * 1000)
                            If 比較条件212 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件213 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(6).Value * 1000)
                            If 比較条件213 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件214 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(6).Value * 1000)
                            If 比較条件214 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件215 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(6).Value * 1000)
                            If 比較条件215 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件216 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(6).Value * 1000)
                            If 比較条件216 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件217 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(6).Value * 1000)
                            If 比較条件217 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件218 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(5).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(6).Value * 1000)
                            If 比較条件218 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            ' The two-dependant top band tests Cells(5) of row 19 alone, so there
                            ' is no upper limit.
                            Dim 比較条件219 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(5).Value * 1000)
                            If 比較条件219 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If


                    ' Three dependants use columns 7 and 8.
                    Dim 扶養家族3名条件 As Boolean = (txt扶養家族数(i).Text = 3)
                    ' Text "3" selects this block. The rate values are the same as the other
                    ' blocks; only Cells(7) and Cells(8) supply the bounds.
                    If 扶養家族3名条件 Then '3名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView

                            ' If row 0's Cells(8) holds 171, any amount below 171000 gets "0"
                            ' before the band tests run.
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(8).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            Dim 比較条件31 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(8).Value * 1000)
                            If 比較条件31 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件32 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(8).Value * 1000)
                            If 比較条件32 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件33 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(8).Value * 1000)
                            If 比較条件33 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件34 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(8).Value * 1000)
                            If 比較条件34 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件35 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(8).Value * 1000)
                            If 比較条件35 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件36 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(8).Value * 1000)
                            If 比較条件36 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件37 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(8).Value * 1000)
                            If 比較条件37 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件38 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(8).Value * 1000)
                            If 比較条件38 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件39 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(8).Value * 1000)
                            If 比較条件39 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            ' For example, with row 10's Cells(7) and Cells(8) at 350 and 400, an
                            ' amount of 380000 gets 20.42.
                            Dim 比較条件310 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(8).Value * 1000)
                            If 比較条件310 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件311 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(8).Value * 1000)
                            If 比較条件311 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件312 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(8).Value * 1000)
                            If 比較条件312 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件313 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(8).Value * 1000)
                            If 比較条件313 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件314 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(8).Value * 1000)
                            If 比較条件314 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件315 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(8).Value * 1000)
                            If 比較条件315 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件316 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(8).Value * 1000)
                            If 比較条件316 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件317 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(8).Value * 1000)
                            If 比較条件317 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件318 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(7).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(8).Value * 1000)
                            If 比較条件318 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            Dim 比較条件319 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(7).Value * 1000)
                            If 比較条件319 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Four dependants use columns 9 and 10.
                    Dim 扶養家族4名条件 As Boolean = (txt扶養家族数(i).Text = 4)
                    ' Text "4" selects this block, which reads Cells(9) and Cells(10).
                    If 扶養家族4名条件 Then '4名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0's upper bound for four dependants is Cells(10) times 1000, and
                            ' amounts below it get "0".
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(10).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            Dim 比較条件41 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(10).Value * 1000)
                            If 比較条件41 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件42 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(10).Value * 1000)
                            If 比較条件42 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件43 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(10).Value * 1000)
                            If 比較条件43 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件44 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(10).Value * 1000)
                            If 比較条件44 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件45 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(10).Value * 1000)
                            If 比較条件45 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件46 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(10).Value * 1000)
                            If 比較条件46 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件47 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(10).Value * 1000)
                            If 比較条件47 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件48 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(10).Value * 1000)
                            If 比較条件48 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件49 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(10).Value * 1000)
                            If 比較条件49 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            ' With row 10's Cells(9) and Cells(10) at 400 and 450, an amount of
                            ' 449999 gets 20.42, and 450000 moves on to row 11's band.
                            Dim 比較条件410 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(10).Value * 1000)
                            If 比較条件410 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件411 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(10).Value * 1000)
                            If 比較条件411 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件412 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(10).Value * 1000)
                            If 比較条件412 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件413 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(10).Value * 1000)
                            If 比較条件413 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件414 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(10).Value * 1000)
                            If 比較条件414 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件415 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(10).Value * 1000)
                            If 比較条件415 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件416 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(10).Value * 1000)
                            If 比較条件416 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件417 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(10).Value * 1000)
                            If 比較条件417 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件418 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(9).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(10).Value * 1000)
                            If 比較条件418 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            Dim 比較条件419 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(9).Value * 1000)
                            If 比較条件419 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Five dependants use columns 11 and 12.
                    Dim 扶養家族5名条件 As Boolean = (txt扶養家族数(i).Text = 5)
                    ' Text "5" selects this block, which reads Cells(11) and Cells(12).
                    If 扶養家族5名条件 Then '5名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Amounts below row 0's Cells(12) times 1000 get "0". For example, if
                            ' that cell holds 243, the limit is 243000.
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(12).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            Dim 比較条件51 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(12).Value * 1000)
                            If 比較条件51 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件52 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(12).Value * 1000)
                            If 比較条件52 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件53 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(12).Value * 1000)
                            If 比較条件53 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件54 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(12).Value * 1000)
                            If 比較条件54 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件55 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(12).Value * 1000)
                            If 比較条件55 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件56 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(12).Value * 1000)
                            If 比較条件56 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件57 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(12).Value * 1000)
                            If 比較条件57 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件58 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(12).Value * 1000)
                            If 比較条件58 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件59 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(12).Value * 1000)
                            If 比較条件59 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            Dim 比較条件510 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(12).Value * 1000)
                            If 比較条件510 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件511 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(12).Value * 1000)
                            If 比較条件511 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件512 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(12).Value * 1000)
                            If 比較条件512 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件513 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(12).Value * 1000)
                            If 比較条件513 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件514 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(12).Value * 1000)
                            If 比較条件514 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件515 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(12).Value * 1000)
                            If 比較条件515 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件516 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(12).Value * 1000)
                            If 比較条件516 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件517 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(12).Value * 1000)
                            If 比較条件517 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件518 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(11).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(12).Value * 1000)
                            If 比較条件518 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            ' The five-dependant top band starts at row 19's Cells(11) times 1000
                            ' and sets 40.84.
                            Dim 比較条件519 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(11).Value * 1000)
                            If 比較条件519 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If


                    ' Six dependants use columns 13 and 14.
                    Dim 扶養家族6名条件 As Boolean = (txt扶養家族数(i).Text = 6)
                    ' Text "6" selects this block, which reads Cells(13) and Cells(14).
                    If 扶養家族6名条件 Then '6名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Amounts below row 0's Cells(14) times 1000 get the 0 rate.
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(14).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            Dim 比較条件61 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(14).Value * 1000)
                            If 比較条件61 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件62 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(14).Value * 1000)
                            If 比較条件62 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件63 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(14).Value * 1000)
                            If 比較条件63 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件64 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(14).Value * 1000)
                            If 比較条件64 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件65 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(14).Value * 1000)
                            If 比較条件65 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件66 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(14).Value * 1000)
                            If 比較条件66 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件67 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(14).Value * 1000)
                            If 比較条件67 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件68 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(14).Value * 1000)
                            If 比較条件68 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件69 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(14).Value * 1000)
                            If 比較条件69 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            ' For example, with row 10's Cells(13) and Cells(14) at 500 and 560,
                            ' an amount of 500000 is included in the band and gets 20.42.
                            Dim 比較条件610 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(14).Value * 1000)
                            If 比較条件610 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件611 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(14).Value * 1000)
                            If 比較条件611 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件612 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(14).Value * 1000)
                            If 比較条件612 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件613 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(14).Value * 1000)
                            If 比較条件613 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件614 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(14).Value * 1000)
                            If 比較条件614 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件615 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(14).Value * 1000)
                            If 比較条件615 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件616 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(14).Value * 1000)
                            If 比較条件616 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件617 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(14).Value * 1000)
                            If 比較条件617 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件618 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(13).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(14).Value * 1000)
                            If 比較条件618 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            Dim 比較条件619 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(13).Value * 1000)
                            If 比較条件619 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' Seven dependants use columns 15 and 16, the last pair this method reads.
                    Dim 扶養家族7名条件 As Boolean = (txt扶養家族数(i).Text = 7)
                    ' Text "7" selects this block. No higher count has a block, so a count of 8 or
                    ' more keeps whatever rate the box already held.
                    If 扶養家族7名条件 Then '7名の場合
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0's upper bound for seven dependants is Cells(16) times 1000,
                            ' the highest column index this method reads.
                            Dim 比較条件0 As Boolean = (Int(txt前月の課税対象額(i).Text) < .Rows(0).Cells(16).Value * 1000)
                            If 比較条件0 Then
                                txt課税対象額に対する所得税率(i).Text = 0
                            End If

                            Dim 比較条件71 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(1).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(1).Cells(16).Value * 1000)
                            If 比較条件71 Then
                                txt課税対象額に対する所得税率(i).Text = 2.042
                            End If
                            Dim 比較条件72 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(2).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(2).Cells(16).Value * 1000)
                            If 比較条件72 Then
                                txt課税対象額に対する所得税率(i).Text = 4.084
                            End If
                            Dim 比較条件73 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(3).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(3).Cells(16).Value * 1000)
                            If 比較条件73 Then
                                txt課税対象額に対する所得税率(i).Text = 6.126
                            End If
                            Dim 比較条件74 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(4).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(4).Cells(16).Value * 1000)
                            If 比較条件74 Then
                                txt課税対象額に対する所得税率(i).Text = 8.168
                            End If
                            Dim 比較条件75 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(5).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(5).Cells(16).Value * 1000)
                            If 比較条件75 Then
                                txt課税対象額に対する所得税率(i).Text = 10.21
                            End If
                            Dim 比較条件76 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(6).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(6).Cells(16).Value * 1000)
                            If 比較条件76 Then
                                txt課税対象額に対する所得税率(i).Text = 12.252
                            End If
                            Dim 比較条件77 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(7).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(7).Cells(16).Value * 1000)
                            If 比較条件77 Then
                                txt課税対象額に対する所得税率(i).Text = 14.294
                            End If
                            Dim 比較条件78 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(8).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(8).Cells(16).Value * 1000)
                            If 比較条件78 Then
                                txt課税対象額に対する所得税率(i).Text = 16.336
                            End If
                            Dim 比較条件79 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(9).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(9).Cells(16).Value * 1000)
                            If 比較条件79 Then
                                txt課税対象額に対する所得税率(i).Text = 18.378
                            End If
                            Dim 比較条件710 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(10).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(10).Cells(16).Value * 1000)
                            If 比較条件710 Then
                                txt課税対象額に対する所得税率(i).Text = 20.42
                            End If

                            Dim 比較条件711 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(11).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(11).Cells(16).Value * 1000)
                            If 比較条件711 Then
                                txt課税対象額に対する所得税率(i).Text = 22.462
                            End If
                            Dim 比較条件712 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(12).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(12).Cells(16).Value * 1000)
                            If 比較条件712 Then
                                txt課税対象額に対する所得税率(i).Text = 24.504
                            End If
                            Dim 比較条件713 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(13).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(13).Cells(16).Value * 1000)
                            If 比較条件713 Then
                                txt課税対象額に対する所得税率(i).Text = 26.546
                            End If
                            Dim 比較条件714 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(14).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(14).Cells(16).Value * 1000)
                            If 比較条件714 Then
                                txt課税対象額に対する所得税率(i).Text = 28.588
                            End If
                            Dim 比較条件715 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(15).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(15).Cells(16).Value * 1000)
                            If 比較条件715 Then
                                txt課税対象額に対する所得税率(i).Text = 30.63
                            End If
                            Dim 比較条件716 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(16).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(16).Cells(16).Value * 1000)
                            If 比較条件716 Then
                                txt課税対象額に対する所得税率(i).Text = 32.672
                            End If
                            Dim 比較条件717 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(17).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(17).Cells(16).Value * 1000)
                            If 比較条件717 Then
                                txt課税対象額に対する所得税率(i).Text = 35.735
                            End If
                            Dim 比較条件718 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(18).Cells(15).Value * 1000 And Int(txt前月の課税対象額(i).Text) < .Rows(18).Cells(16).Value * 1000)
                            If 比較条件718 Then
                                txt課税対象額に対する所得税率(i).Text = 38.798
                            End If
                            ' The seven-dependant top band starts at row 19's Cells(15) times 1000
                            ' and sets 40.84.
                            Dim 比較条件719 As Boolean = (Int(txt前月の課税対象額(i).Text) >= .Rows(19).Cells(15).Value * 1000)
                            If 比較条件719 Then
                                txt課税対象額に対する所得税率(i).Text = 40.84
                            End If
                        End With
                    End If

                    ' The taxable bonus total is the bonus amount alone. No other allowance is
                    ' added here.
                    txt賞与及び諸手当の合計(i).Text = txt賞与額(i).Text
                    ' Gross pay adds the non-taxable part on top. For example, 500000 + 0 =
                    ' 500000. Empty boxes read as 0 through Val.
                    txt総支給額(i).Text = Val(txt賞与及び諸手当の合計(i).Text) + Val(txtその他の非課税分(i).Text)

                    ' The pension rate is taken from the first row of 給与賞与年調関連 as a percentage and
                    ' is queried again for every person.
                    Dim アダプタ12 As New System.Data.OleDb.OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", 接続)
                    ' Only row 0's rate is read, so any further rows in 給与賞与年調関連 have no effect on
                    ' the premium.
                    Dim データセット12 As New System.Data.DataTable
                    アダプタ12.Fill(データセット12)
                    ' Dividing by 1000 and then multiplying by 1000 is floating-point and does not
                    ' cut the bonus to whole thousands. Only the outer Int truncates, after half
                    ' the rate is applied. For example, bonus 500500 at rate 18.3 gives 500500 ×
                    ' 18.3 / 100 / 2 = 45795.75, which becomes 45795.
                    txt厚生年金保険料(i).Text = Int(Val(txt賞与額(i).Text) / 1000 * 1000 * Val(System.Linq.Enumerable.ElementAtOrDefault(データセット12.AsEnumerable, 0).Item("厚生年金保険料率").ToString) / 100 / 2)

                    ' Employment insurance is 6/1000 of gross pay and is not rounded. For example,
                    ' 500000 gives 3000, but 500123 gives 3000.738.
                    If chk雇用保険加入(i).Checked Then
                        ' Gross pay includes the non-taxable part. For example, bonus 500000 plus
                        ' 20000 non-taxable gives 520000 × 6 / 1000 = 3120.
                        txt雇用保険料(i).Text = Val(txt総支給額(i).Text) * 6 / 1000
                    Else
                        ' Writing 0 when the box is unticked clears any premium left from an
                        ' earlier click. The social insurance total then adds 0.
                        txt雇用保険料(i).Text = 0
                    End If

                    ' The adjustment is always 0 here and is not part of the total below.
                    txt社会保険料調整額(i).Text = 0

                    ' Health and care insurance are read from their boxes as they stand, because
                    ' this method never sets them. An empty box counts as 0.
                    txt社会保険料控除額の合計(i).Text = Val(txt健康保険料(i).Text) + Val(txt介護保険料(i).Text) + Val(txt厚生年金保険料(i).Text) + Val(txt雇用保険料(i).Text)
                    ' The non-taxable part is left out of the tax base. For example, 500000 -
                    ' 48795 = 451205.
                    txt課税対象額(i).Text = Val(txt賞与及び諸手当の合計(i).Text) - Val(txt社会保険料控除額の合計(i).Text)

                    ' The Text of a TextBox is a String, never DBNull, so this flag is always True
                    ' and the tax is always computed. An empty rate box reads as 0 through Val,
                    ' which gives a tax of 0.
                    Dim 所得税率ナンバー As Boolean = Not IsDBNull(txt課税対象額に対する所得税率(i).Text)
                    ' With the 0 rate from row 0 of the grid, Val("0") gives a tax of 0. For
                    ' example, 60000 × 0 / 100 = 0.
                    If 所得税率ナンバー Then
                        ' The rate is a percentage, and the tax is not rounded. For example,
                        ' 451205 × 4.084 / 100 = 18427.2122.
                        txt源泉所得税(i).Text = Val(txt課税対象額(i).Text) * Val(txt課税対象額に対する所得税率(i).Text) / 100
                    End If

                    ' Resident tax, tax refund and year-end shortfall are fixed at 0 for bonuses
                    ' in this screen.
                    txt住民税(i).Text = 0

                    ' The tax total is income tax plus resident tax, which makes it income tax
                    ' alone here.
                    txt税金等控除額の合計(i).Text = Val(txt源泉所得税(i).Text) + Val(txt住民税(i).Text)
                    ' Total deductions are social insurance plus taxes. The adjustment, refund and
                    ' shortfall boxes are not included.
                    txt総控除額(i).Text = Val(txt社会保険料控除額の合計(i).Text) + Val(txt税金等控除額の合計(i).Text)

                    ' Written after net pay's inputs are settled. Setting it to 0 clears earlier
                    ' text on the rows this loop reaches.
                    txt税還付(i).Text = 0
                    ' Like the refund, it is set to 0 on each pass and is not part of total
                    ' deductions or net pay.
                    txt年末調整不足額(i).Text = 0

                    ' Net pay is gross pay, including the non-taxable part, minus total
                    ' deductions. For example, 500000 - (48795 + 18427.2122) = 432777.7878.
                    txt差引支給額(i).Text = Val(txt総支給額(i).Text) - Val(txt総控除額(i).Text)

                Next

            End If
        Else
            ' This message is shown only when the staff count is 60 or fewer. An unchecked
            ' RadioButton7 with more staff shows nothing.
            MsgBox("61～70の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If

    End Sub

End Class
