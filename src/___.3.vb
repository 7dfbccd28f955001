' Fills a yearly summary of pay, tax and head counts when the form loads. It works out a year key
' and a bonus-month key from the current month and the year picked on the 登録 form. It then runs
' one sum query for each month of that year, one bonus query and a distinct head-count query
' against a fixed Access database. Months 01–06 feed the first-half boxes and 07–12 the
' second-half boxes. A stored 集計表 row, if present, supplies some of the head counts. Money boxes
' are first filled with plain numbers and only then rewritten with a backslash prefix and
' thousands separators.
Partial Public Class 集計表
    Inherits System.Windows.Forms.Form

    Private Sub 集計表_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads the stored 集計表 rows into the form's dataset before any box values are read or
        ' computed below.
        Me.集計表TableAdapter.Fill(Me.給与計算DBDataSet.集計表)

        SW = True
        Me.Refresh()

        ' Year key such as "H24". Every month from 1 to 12 falls in at least one of the three
        ' blocks below, so it is always set. June matches two blocks, and the later one wins.
        Dim 日付 As String
        If Month(Now) = 11 Or Month(Now) = 12 Then
            日付 = Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3)
        End If

        ' Mid takes the two characters after the first and the subtraction turns them into a
        ' number. For example "25" gives 24, so the key is "H24". A leading zero is lost, so "05"
        ' gives "H4", not "H04".
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            日付 = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            日付 = "H" & Mid(登録.cbo実施年月.Text, 2, 2)
        End If

        ' None of the Fill calls below open this connection first, so each one opens and closes it
        ' itself.
        Dim cn = New OleDb.OleDbConnection(
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' An aggregate with no GROUP BY always returns one row, even when no rows match. In that
        ' case every sum is null, ToString gives "", and Val turns that into 0, so an empty month
        ' adds nothing.
        Dim da As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        ' OleDb binds the ? placeholders by position, so the parameter name is not used. With 日付
        ' "H24" this month's key is "H24.01".
        da.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".01")
        ' The month tables are not numbered in month order: dt4 and dt7–dt11 hold months 01–06,
        ' dt12–dt14 hold 07–09, and dt1–dt3 hold 10–12.
        Dim dt4 As New DataTable
        da.Fill(dt4)

        Dim da2 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da2.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".02")
        Dim dt7 As New DataTable
        da2.Fill(dt7)

        Dim da3 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        da3.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".03")
        Dim dt8 As New DataTable
        da3.Fill(dt8)

        Dim da4 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da4.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".04")
        Dim dt9 As New DataTable
        da4.Fill(dt9)

        Dim da5 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        da5.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".05")
        Dim dt10 As New DataTable
        da5.Fill(dt10)

        Dim da6 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da6.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".06")
        Dim dt11 As New DataTable
        da6.Fill(dt11)

        Dim da7 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        da7.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".07")
        Dim dt12 As New DataTable
        da7.Fill(dt12)

        Dim da8 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da8.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".08")
        Dim dt13 As New DataTable
        da8.Fill(dt13)

        Dim da9 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        da9.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".09")
        Dim dt14 As New DataTable
        da9.Fill(dt14)

        Dim da10 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da10.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".10")
        Dim dt1 As New DataTable
        da10.Fill(dt1)

        Dim da11 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計 FROM 給与 WHERE 実施年月=?", cn)
        da11.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".11")
        Dim dt2 As New DataTable
        da11.Fill(dt2)

        Dim da12 As New OleDb.OleDbDataAdapter(
            "SELECT SUM(基本給及び諸手当の合計) AS 給与の合計, SUM(源泉所得税) As 源泉所得税の合計, SUM(住民税第１回目) AS 住民税第１回目の合計, SUM(住民税第２回目以降) AS 住民税第２回目以降の合計  FROM 給与 WHERE 実施年月=?", cn)
        da12.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".12")
        Dim dt3 As New DataTable
        da12.Fill(dt3)

        ' Whether 集計表 has any row decides the branch below. With a row, some head counts come from
        ' its stored fields; without one, they come from the queries.
        Dim da16 As New OleDb.OleDbDataAdapter(
            "SELECT * FROM 集計表", cn)
        Dim dt As New DataTable
        da16.Fill(dt)

        ' Bonus month key, set the same way as 日付. It is always set, and June again takes the
        ' later block, giving ".07".
        Dim ワンダフル As String
        If Month(Now) = 11 Or Month(Now) = 12 Then
            ワンダフル = Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) & ".12"
        End If

        If Month(Now) >= 1 And Month(Now) <= 6 Then
            ワンダフル = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12"
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            ワンダフル = "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07"
        End If

        ' Returns one row even for a month with no bonuses: the count is 0 and the sums become 0
        ' through Val.
        Dim da13 As New OleDb.OleDbDataAdapter(
            "SELECT COUNT(WoID) As 賞与人数, SUM(賞与額) As 賞与額の合計,SUM(源泉所得税) As 所得税 FROM 賞与 WHERE 支給年月=?", cn)
        da13.SelectCommand.Parameters.AddWithValue("支給年月", ワンダフル)
        Dim dt5 As New DataTable
        da13.Fill(dt5)

        ' The DISTINCT subquery is used because Jet SQL has no COUNT(DISTINCT ...).
        Dim da14 As New OleDb.OleDbDataAdapter(
            "SELECT COUNT(WoID) As 給与人数 FROM (SELECT DISTINCT WoID FROM 給与 WHERE 実施年月 LIKE ?)", cn)
        ' The stored keys carry the month, such as "H24.01", so the year's rows are those that
        ' start with the year key and a dot. Each person paid in the year is counted once.
        da14.SelectCommand.Parameters.AddWithValue("実施年月", 日付 & ".%")
        Dim dt6 As New DataTable
        da14.Fill(dt6)

        ' Only the row count of this table is used, as the payroll head count in the branch that
        ' has a stored row.
        Dim da15 As New OleDb.OleDbDataAdapter(
            "SELECT * FROM サービス実施者", cn)
        Dim dt2p As New DataTable
        da15.Fill(dt2p)


        If dt.Rows.Count > 0 Then

            ' Both half-year payroll counts take this same figure, and it does not depend on the
            ' year.
            txt上期給料等人数.Text = dt2p.Rows.Count
            txt上期賞与人数.Text = dt5(0).Item("賞与人数").ToString
            ' This adds the stored row's fields, not the boxes just filled. For example, stored
            ' values 5, 2 and 1 display as "8人".
            txt上期人数合計.Text = (Val(dt(0).Item("上期給料等人数").ToString) + Val(dt(0).Item("上期賞与人数").ToString) + Val(dt(0).Item("上期報酬人数").ToString)) & "人"

            ' Val sums give a Double, and assigning it to Text stores its plain string form, which
            ' later lines read back.
            txt上期給料等支給額.Text = Val(dt4(0).Item("給与の合計").ToString) + Val(dt7(0).Item("給与の合計").ToString) + Val(dt8(0).Item("給与の合計").ToString) + Val(dt9(0).Item("給与の合計").ToString) + Val(dt10(0).Item("給与の合計").ToString) + Val(dt11(0).Item("給与の合計").ToString)
            ' The first-half tax is the withholding tax plus both resident-tax columns for months
            ' 01–06.
            txt上期給料等税額.Text = Val(dt4(0).Item("源泉所得税の合計").ToString) + Val(dt7(0).Item("源泉所得税の合計").ToString) + Val(dt8(0).Item("源泉所得税の合計").ToString) + Val(dt9(0).Item("源泉所得税の合計").ToString) + Val(dt10(0).Item("源泉所得税の合計").ToString) + Val(dt11(0).Item("源泉所得税の合計").ToString) + Val(dt4(0).Item("住民税第1回目の合計").ToString) + Val(dt7(0).Item("住民税第1回目の合計").ToString) + Val(dt8(0).Item("住民税第1回目の合計").ToString) + Val(dt9(0).Item("住民税第1回目の合計").ToString) + Val(dt10(0).Item("住民税第1回目の合計").ToString) + Val(dt11(0).Item("住民税第1回目の合計").ToString) + Val(dt4(0).Item("住民税第2回目以降の合計").ToString) + Val(dt7(0).Item("住民税第2回目以降の合計").ToString) + Val(dt8(0).Item("住民税第2回目以降の合計").ToString) + Val(dt9(0).Item("住民税第2回目以降の合計").ToString) + Val(dt10(0).Item("住民税第2回目以降の合計").ToString) + Val(dt11(0).Item("住民税第2回目以降の合計").ToString)

            ' Adds the payroll pay, the bonus and the remuneration box values as they stand.
            txt上期支給額合計.Text = IIf(txt上期給料等支給額.Text = "", 0, Int(txt上期給料等支給額.Text)) + IIf(txt上期賞与支給額.Text = "", 0, Val(txt上期賞与支給額.Text)) + IIf(txt上期報酬支給額.Text = "", 0, Val(txt上期報酬支給額.Text))
            ' The remuneration tax is added only when its box has text, because Int on an empty
            ' string would throw.
            If txt上期報酬税額.Text = "" Then
                txt上期税額合計.Text = Int(txt上期給料等税額.Text) + Val(txt上期賞与税額.Text)
            Else
                txt上期税額合計.Text = Int(txt上期給料等税額.Text) + Val(txt上期賞与税額.Text) + Int(txt上期報酬税額.Text)
            End If

            ' Same counts as the first half, because only one bonus month is queried.
            txt下期給料等人数.Text = dt2p.Rows.Count
            txt下期賞与人数.Text = dt5(0).Item("賞与人数").ToString
            txt下期人数合計.Text = (Val(dt(0).Item("下期給料等人数").ToString) + Val(dt5(0).Item("賞与人数").ToString) + Val(dt(0).Item("下期報酬人数").ToString)) & "人"

            ' Months 07–12 in order: dt12, dt13, dt14, dt1, dt2 and dt3.
            txt下期給料等支給額.Text = Val(dt12(0).Item("給与の合計").ToString) + Val(dt13(0).Item("給与の合計").ToString) + Val(dt14(0).Item("給与の合計").ToString) + Val(dt1(0).Item("給与の合計").ToString) + Val(dt2(0).Item("給与の合計").ToString) + Val(dt3(0).Item("給与の合計").ToString)
            txt下期給料等税額.Text = Val(dt12(0).Item("源泉所得税の合計").ToString) + Val(dt13(0).Item("源泉所得税の合計").ToString) + Val(dt14(0).Item("源泉所得税の合計").ToString) + Val(dt1(0).Item("源泉所得税の合計").ToString) + Val(dt2(0).Item("源泉所得税の合計").ToString) + Val(dt3(0).Item("源泉所得税の合計").ToString) + Val(dt12(0).Item("住民税第1回目の合計").ToString) + Val(dt13(0).Item("住民税第1回目の合計").ToString) + Val(dt14(0).Item("住民税第1回目の合計").ToString) + Val(dt1(0).Item("住民税第1回目の合計").ToString) + Val(dt2(0).Item("住民税第1回目の合計").ToString) + Val(dt3(0).Item("住民税第1回目の合計").ToString) + Val(dt12(0).Item("住民税第2回目以降の合計").ToString) + Val(dt13(0).Item("住民税第2回目以降の合計").ToString) + Val(dt14(0).Item("住民税第2回目以降の合計").ToString) + Val(dt1(0).Item("住民税第2回目以降の合計").ToString) + Val(dt2(0).Item("住民税第2回目以降の合計").ToString) + Val(dt3(0).Item("住民税第2回目以降の合計").ToString)

            ' The bonus month's pay and tax are shown in the second-half bonus boxes.
            txt下期賞与支給額.Text = dt5.Rows(0).Item("賞与額の合計").ToString
            txt下期賞与税額.Text = dt5(0).Item("所得税").ToString

            ' The second-half total is payroll pay plus bonus only, with no remuneration added.
            txt下期支給額合計.Text = Int(txt下期給料等支給額.Text) + Val(txt下期賞与支給額.Text)

            If txt下期報酬税額.Text = "" Then
                txt下期税額合計.Text = Int(txt下期給料等税額.Text) + Val(txt下期賞与税額.Text)
            Else
                txt下期税額合計.Text = Int(txt下期給料等税額.Text) + Val(txt下期賞与税額.Text) + Int(txt下期報酬税額.Text)
            End If

            ' Mixes the payroll counts from the boxes with the bonus and remuneration counts
            ' stored in the 集計表 row.
            txt人数合計.Text = (Val(txt上期給料等人数.Text) + Val(dt(0).Item("上期賞与人数").ToString) + Val(dt(0).Item("上期報酬人数").ToString) + Val(txt下期給料等人数.Text) + Val(dt(0).Item("下期賞与人数").ToString) + Val(dt(0).Item("下期報酬人数").ToString)) & "人"

            ' Int converts each plain-number string and drops any fraction before adding.
            txt支給額合計.Text = Int(txt上期支給額合計.Text) + Int(txt下期支給額合計.Text)
            txt税額合計.Text = Int(txt上期税額合計.Text) + Int(txt下期税額合計.Text)

            ' Every value is read into a Decimal before any box is reformatted. After
            ' reformatting, Val of "\1,234" would give 0 and Decimal conversion would throw.
            Dim t1 As Decimal = Val(txt上期支給額合計.Text)
            Dim t7 As Decimal = Val(txt上期税額合計.Text)
            Dim t1a As Decimal = Val(txt上期賞与支給額.Text)
            Dim t7a As Decimal = Val(txt上期賞与税額.Text)
            ' These reads have no Val, so the box must hold a plain number string. An empty box
            ' would make the conversion throw.
            Dim t2 As Decimal = txt下期支給額合計.Text
            Dim t8 As Decimal = txt下期税額合計.Text
            Dim t2a As Decimal = Val(txt下期賞与支給額.Text)
            Dim t8a As Decimal = Val(txt下期賞与税額.Text)
            Dim t3 As Decimal = txt支給額合計.Text
            Dim t9 As Decimal = txt税額合計.Text
            Dim t3a As Decimal = txt上期給料等支給額.Text
            Dim t4 As Decimal = txt下期給料等支給額.Text
            Dim t5 As Decimal = txt下期給料等税額.Text
            Dim t6 As Decimal = txt上期給料等税額.Text
            ' "#,##0" rounds to a whole number and groups thousands, so 1234567 shows as
            ' "\1,234,567".
            txt上期支給額合計.Text = "\" & t1.ToString("#,##0")
            txt上期税額合計.Text = "\" & t7.ToString("#,##0")
            txt上期賞与支給額.Text = "\" & t1a.ToString("#,##0")
            txt上期賞与税額.Text = "\" & t7a.ToString("#,##0")
            txt下期支給額合計.Text = "\" & t2.ToString("#,##0")
            txt下期税額合計.Text = "\" & t8.ToString("#,##0")
            txt下期賞与支給額.Text = "\" & t2a.ToString("#,##0")
            txt下期賞与税額.Text = "\" & t8a.ToString("#,##0")
            txt上期給料等支給額.Text = "\" & t3a.ToString("#,##0")
            txt下期給料等支給額.Text = "\" & t4.ToString("#,##0")
            txt下期給料等税額.Text = "\" & t5.ToString("#,##0")
            txt上期給料等税額.Text = "\" & t6.ToString("#,##0")
            txt支給額合計.Text = "\" & t3.ToString("#,##0")
            txt税額合計.Text = "\" & t9.ToString("#,##0")


        Else
            ' Without a stored row, each half shows the same count: distinct people paid in the
            ' year plus the bonus count.
            txt上期人数合計.Text = (Val(dt6(0).Item("給与人数").ToString) + Val(dt5(0).Item("賞与人数").ToString)) & "人"

            ' The first-half sums are built the same way as in the branch above.
            txt上期給料等支給額.Text = Val(dt4(0).Item("給与の合計").ToString) + Val(dt7(0).Item("給与の合計").ToString) + Val(dt8(0).Item("給与の合計").ToString) + Val(dt9(0).Item("給与の合計").ToString) + Val(dt10(0).Item("給与の合計").ToString) + Val(dt11(0).Item("給与の合計").ToString)
            txt上期給料等税額.Text = Val(dt4(0).Item("源泉所得税の合計").ToString) + Val(dt7(0).Item("源泉所得税の合計").ToString) + Val(dt8(0).Item("源泉所得税の合計").ToString) + Val(dt9(0).Item("源泉所得税の合計").ToString) + Val(dt10(0).Item("源泉所得税の合計").ToString) + Val(dt11(0).Item("源泉所得税の合計").ToString) + Val(dt4(0).Item("住民税第1回目の合計").ToString) + Val(dt7(0).Item("住民税第1回目の合計").ToString) + Val(dt8(0).Item("住民税第1回目の合計").ToString) + Val(dt9(0).Item("住民税第1回目の合計").ToString) + Val(dt10(0).Item("住民税第1回目の合計").ToString) + Val(dt11(0).Item("住民税第1回目の合計").ToString) + Val(dt4(0).Item("住民税第2回目以降の合計").ToString) + Val(dt7(0).Item("住民税第2回目以降の合計").ToString) + Val(dt8(0).Item("住民税第2回目以降の合計").ToString) + Val(dt9(0).Item("住民税第2回目以降の合計").ToString) + Val(dt10(0).Item("住民税第2回目以降の合計").ToString) + Val(dt11(0).Item("住民税第2回目以降の合計").ToString)

            ' Reads the bonus box as it stands at this point, before the next line fills it.
            txt上期支給額合計.Text = IIf(txt上期給料等支給額.Text = "", 0, Int(txt上期給料等支給額.Text)) + IIf(txt上期賞与支給額.Text = "", 0, Val(txt上期賞与支給額.Text)) + IIf(txt上期報酬支給額.Text = "", 0, Val(txt上期報酬支給額.Text))

            txt上期賞与支給額.Text = dt5.Rows(0).Item("賞与額の合計").ToString

            If txt上期報酬税額.Text = "" Then
                txt上期税額合計.Text = Int(txt上期給料等税額.Text) + Val(txt上期賞与税額.Text)
            Else
                txt上期税額合計.Text = Int(txt上期給料等税額.Text) + Val(txt上期賞与税額.Text) + Int(txt上期報酬税額.Text)
            End If

            ' Same figure as the first half, since both use the year-wide distinct count and the
            ' single bonus month.
            txt下期人数合計.Text = (Val(dt6(0).Item("給与人数").ToString) + Val(dt5(0).Item("賞与人数").ToString)) & "人"

            ' Months 07–12 again, from dt12, dt13, dt14, dt1, dt2 and dt3.
            txt下期給料等支給額.Text = Val(dt12(0).Item("給与の合計").ToString) + Val(dt13(0).Item("給与の合計").ToString) + Val(dt14(0).Item("給与の合計").ToString) + Val(dt1(0).Item("給与の合計").ToString) + Val(dt2(0).Item("給与の合計").ToString) + Val(dt3(0).Item("給与の合計").ToString)
            txt下期給料等税額.Text = Val(dt12(0).Item("源泉所得税の合計").ToString) + Val(dt13(0).Item("源泉所得税の合計").ToString) + Val(dt14(0).Item("源泉所得税の合計").ToString) + Val(dt1(0).Item("源泉所得税の合計").ToString) + Val(dt2(0).Item("源泉所得税の合計").ToString) + Val(dt3(0).Item("源泉所得税の合計").ToString) + Val(dt12(0).Item("住民税第1回目の合計").ToString) + Val(dt13(0).Item("住民税第1回目の合計").ToString) + Val(dt14(0).Item("住民税第1回目の合計").ToString) + Val(dt1(0).Item("住民税第1回目の合計").ToString) + Val(dt2(0).Item("住民税第1回目の合計").ToString) + Val(dt3(0).Item("住民税第1回目の合計").ToString) + Val(dt12(0).Item("住民税第2回目以降の合計").ToString) + Val(dt13(0).Item("住民税第2回目以降の合計").ToString) + Val(dt14(0).Item("住民税第2回目以降の合計").ToString) + Val(dt1(0).Item("住民税第2回目以降の合計").ToString) + Val(dt2(0).Item("住民税第2回目以降の合計").ToString) + Val(dt3(0).Item("住民税第2回目以降の合計").ToString)

            ' The second-half total is the six monthly sums shown above it plus the bonus, as in
            ' the other branch.
            txt下期支給額合計.Text = Val(txt下期給料等支給額.Text) + Val(dt5.Rows(0).Item("賞与額の合計").ToString)
            txt下期賞与支給額.Text = dt5.Rows(0).Item("賞与額の合計").ToString
            txt下期賞与税額.Text = dt5(0).Item("所得税").ToString

            If txt下期税額合計.Text = "" Or txt下期給料等税額.Text = "" Or txt下期賞与税額.Text = "" Or txt下期報酬税額.Text = "" Then
                txt下期税額合計.Text = Val(txt下期給料等税額.Text) + Val(txt下期賞与税額.Text) + Val(txt下期報酬税額.Text)
            Else
                txt下期税額合計.Text = Int(txt下期給料等税額.Text) + Val(txt下期賞与税額.Text) + Int(txt下期報酬税額.Text)
            End If

            ' The second-half tax is the payroll taxes plus the bonus tax. This is the value that
            ' gets formatted below.
            txt下期税額合計.Text = Int(txt下期給料等税額.Text) + Val(txt下期賞与税額.Text)

            ' Val reads the leading digits and stops at "人", so "4人" and "4人" give "8人".
            txt人数合計.Text = (Val(txt上期人数合計.Text) + Val(txt下期人数合計.Text)) & "人"

            txt支給額合計.Text = Int(txt上期支給額合計.Text) + Int(txt下期支給額合計.Text)
            txt税額合計.Text = Int(txt上期税額合計.Text) + Int(txt下期税額合計.Text)

            ' As in the other branch, all numbers are captured before the boxes get the backslash
            ' and comma format.
            Dim t1 As Decimal = Val(txt上期支給額合計.Text)
            Dim t7 As Decimal = Val(txt上期税額合計.Text)
            Dim t1a As Decimal = Val(txt上期賞与支給額.Text)
            Dim t7a As Decimal = Val(txt上期賞与税額.Text)
            Dim t2 As Decimal = txt下期支給額合計.Text
            Dim t8 As Decimal = txt下期税額合計.Text
            Dim t2a As Decimal = Val(txt下期賞与支給額.Text)
            Dim t8a As Decimal = Val(txt下期賞与税額.Text)
            Dim t3 As Decimal = txt支給額合計.Text
            Dim t9 As Decimal = txt税額合計.Text
            Dim t3a As Decimal = txt上期給料等支給額.Text
            Dim t4 As Decimal = txt下期給料等支給額.Text
            Dim t5 As Decimal = txt下期給料等税額.Text
            Dim t6 As Decimal = txt上期給料等税額.Text
            ' Same formatting as the other branch: for example, 98000 becomes "\98,000".
            txt上期支給額合計.Text = "\" & t1.ToString("#,##0")
            txt上期税額合計.Text = "\" & t7.ToString("#,##0")
            txt上期賞与支給額.Text = "\" & t1a.ToString("#,##0")
            txt上期賞与税額.Text = "\" & t7a.ToString("#,##0")
            txt下期支給額合計.Text = "\" & t2.ToString("#,##0")
            txt下期税額合計.Text = "\" & t8.ToString("#,##0")
            txt下期賞与支給額.Text = "\" & t2a.ToString("#,##0")
            txt下期賞与税額.Text = "\" & t8a.ToString("#,##0")
            txt上期給料等支給額.Text = "\" & t3a.ToString("#,##0")
            txt下期給料等支給額.Text = "\" & t4.ToString("#,##0")
            txt下期給料等税額.Text = "\" & t5.ToString("#,##0")
            txt上期給料等税額.Text = "\" & t6.ToString("#,##0")
            txt支給額合計.Text = "\" & t3.ToString("#,##0")
            txt税額合計.Text = "\" & t9.ToString("#,##0")


        End If

        ' 箱は「\」付きの金額や「人」付きの人数の表示になったので、閉じるときの検証でデータに戻さないよう連結を止める
        Me.集計表BindingSource.SuspendBinding()
    End Sub
End Class
