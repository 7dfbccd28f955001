Imports System.Data.OleDb

Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the yearly grid for one page of ten employees. Names and addresses come from サービス実施者,
    ''' and gross pay, social insurance and withholding tax come from 給与 for each month. 合計1 then
    ''' recomputes the totals. The checked RadioButton picks the page. The year comes from
    ''' 登録.cbo実施年月 combined with today's month.
    ''' </summary>
    Private Sub RefreshData1()

        ' Receives the 実施年月 key of the reference month from whichever of the three month tests
        ' below runs last. Only the first salary query reads it. That query's row count, not the
        ' staff count, later decides which of pages two to ten may load amounts, so changing how
        ' this key is built changes which pages open.
        Dim strTable As String
        ' Receives only the year part of a key, with no month suffix. The twelve monthly queries
        ' append ".01" to ".12" to it, so all twelve months shown on the grid share the one year
        ' that the second set of month tests settles on.
        Dim strTableh As String
        ' Cursor.Current lasts only until the form next processes messages. The wait cursor
        ' therefore shows while the queries below block the UI thread.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Fill opens the connection itself when it is closed and closes it again afterwards, so
        ' every query below runs without an explicit Open. The database path is fixed.
        Dim DB As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The reference month depends on today's month, not on the month picked in 登録.cbo実施年月.
        ' June passes both the second and the third test. The third runs later and wins, so in
        ' June the suffix is ".07". Every month from 1 to 12 falls in at least one range, so
        ' strTable is always assigned.
        If Month(Now) = 11 Or Month(Now) = 12 Then
            ' Left keeps the first three characters, so "H25.03" gives "H25.12".
            strTable = Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) & ".12"
        End If
        ' The three tests are separate Ifs rather than ElseIf, so each is evaluated on every call.
        ' In this branch the minus binds tighter than the ampersand. The two characters from Mid
        ' are therefore converted to a number and reduced by one before "H" is joined on. If
        ' 登録.cbo実施年月 is empty, or its second and third characters are not digits, that conversion
        ' throws InvalidCastException and the method ends before any query runs.
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            ' Mid reads the two year digits, and the subtraction turns them into a number, so
            ' "H25.03" gives "H24.12". The number keeps no leading zero: a year of "10" becomes
            ' "H9.12", which only matches rows stored in that form.
            strTable = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12"
        End If
        ' Here the two characters are joined as text with no arithmetic, so a leading zero
        ' survives: "H09.03" gives "H09.07". An empty selection gives "H.07", which does not throw
        ' and only matches rows whose key is exactly that text.
        If Month(Now) >= 6 And Month(Now) < 11 Then
            ' From June to October the reference month is July of the selected year, so "H25.03"
            ' gives "H25.07".
            strTable = "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07"
        End If

        ' Assigned again with the same value. Nothing between the two assignments lets the form
        ' process messages, so the cursor already showing stays as it is until the explicit reset
        ' to Default at the end of the method.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' DataTable1 holds the salary rows of the reference month. Its row count, not the staff
        ' list, decides whether pages two to ten load.
        Dim DataAdapter1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
                "FROM 給与 " & _
                "WHERE 実施年月=? " & _
                "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' OleDb binds each ? by position, not by name, so the parameter name is only a label. Keep
        ' one AddWithValue per ?, in the same order as the placeholders.
        DataAdapter1.SelectCommand.Parameters.AddWithValue("@実施年月", strTable)

        ' Filled from the reference month alone. Page one never reads it, and each of pages two to
        ' ten compares its row count with the page's first index. A reference month with no rows
        ' therefore makes every one of those pages show its message and blank its names.
        Dim DataTable1 As New System.Data.DataTable
        ' No Try block surrounds this Fill or any later one. An OleDbException, for example when
        ' the database file cannot be opened, leaves the method at that call, so the grid keeps
        ' what it showed before and the cursor reset at the end is not reached.
        DataAdapter1.Fill(DataTable1)

        ' Twelve slots, 0 to 11. Index n holds the control whose name ends in n + 1, and the same
        ' holds for the two arrays after this one.
        Dim sv社会保険1(11) As System.Windows.Forms.TextBox
        ' These twelve boxes are reached through 個人別給与一覧表 rather than through Me, so the
        ' references point at controls of that form. The array only gathers the references and
        ' changes no box's text.
        sv社会保険1(0) = 個人別給与一覧表.txt社会保険料控除額の合計1
        sv社会保険1(1) = 個人別給与一覧表.txt社会保険料控除額の合計2
        sv社会保険1(2) = 個人別給与一覧表.txt社会保険料控除額の合計3
        sv社会保険1(3) = 個人別給与一覧表.txt社会保険料控除額の合計4
        sv社会保険1(4) = 個人別給与一覧表.txt社会保険料控除額の合計5
        sv社会保険1(5) = 個人別給与一覧表.txt社会保険料控除額の合計6
        sv社会保険1(6) = 個人別給与一覧表.txt社会保険料控除額の合計7
        sv社会保険1(7) = 個人別給与一覧表.txt社会保険料控除額の合計8
        sv社会保険1(8) = 個人別給与一覧表.txt社会保険料控除額の合計9
        sv社会保険1(9) = 個人別給与一覧表.txt社会保険料控除額の合計10
        sv社会保険1(10) = 個人別給与一覧表.txt社会保険料控除額の合計11
        sv社会保険1(11) = 個人別給与一覧表.txt社会保険料控除額の合計12

        Dim sv所得税1(11) As System.Windows.Forms.TextBox
        sv所得税1(0) = 個人別給与一覧表.txt源泉所得税1
        sv所得税1(1) = 個人別給与一覧表.txt源泉所得税2
        sv所得税1(2) = 個人別給与一覧表.txt源泉所得税3
        sv所得税1(3) = 個人別給与一覧表.txt源泉所得税4
        sv所得税1(4) = 個人別給与一覧表.txt源泉所得税5
        sv所得税1(5) = 個人別給与一覧表.txt源泉所得税6
        sv所得税1(6) = 個人別給与一覧表.txt源泉所得税7
        sv所得税1(7) = 個人別給与一覧表.txt源泉所得税8
        sv所得税1(8) = 個人別給与一覧表.txt源泉所得税9
        sv所得税1(9) = 個人別給与一覧表.txt源泉所得税10
        sv所得税1(10) = 個人別給与一覧表.txt源泉所得税11
        sv所得税1(11) = 個人別給与一覧表.txt源泉所得税12

        Dim sv総1(11) As System.Windows.Forms.TextBox
        sv総1(0) = 個人別給与一覧表.txt総支給額1
        sv総1(1) = 個人別給与一覧表.txt総支給額2
        sv総1(2) = 個人別給与一覧表.txt総支給額3
        sv総1(3) = 個人別給与一覧表.txt総支給額4
        sv総1(4) = 個人別給与一覧表.txt総支給額5
        sv総1(5) = 個人別給与一覧表.txt総支給額6
        sv総1(6) = 個人別給与一覧表.txt総支給額7
        sv総1(7) = 個人別給与一覧表.txt総支給額8
        sv総1(8) = 個人別給与一覧表.txt総支給額9
        sv総1(9) = 個人別給与一覧表.txt総支給額10
        sv総1(10) = 個人別給与一覧表.txt総支給額11
        sv総1(11) = 個人別給与一覧表.txt総支給額12

        ' The grid arrays from here on have ten slots, 0 to 9. Index n holds the control numbered
        ' n + 1, so sv氏名(3) is txt氏名4. The loops below rely on that numbering.
        Dim sv氏名(9) As System.Windows.Forms.TextBox

        ' Slot order must match the offset every page subtracts. Page three writes staff row 25
        ' into slot 25 - 20 = 5, which is txt氏名6, so reordering these assignments would move names
        ' to the wrong grid line.
        sv氏名(0) = txt氏名1
        sv氏名(1) = txt氏名2
        sv氏名(2) = txt氏名3
        sv氏名(3) = txt氏名4
        sv氏名(4) = txt氏名5
        sv氏名(5) = txt氏名6
        sv氏名(6) = txt氏名7
        sv氏名(7) = txt氏名8
        sv氏名(8) = txt氏名9
        sv氏名(9) = txt氏名10


        Dim sv住所(9) As System.Windows.Forms.TextBox
        ' Addresses follow the same slot order as names, and both come from the same DataTable10
        ' row in the same loop pass. On every page the name and address of one staff row therefore
        ' land on the same grid line.
        sv住所(0) = txt住所1
        sv住所(1) = txt住所2
        sv住所(2) = txt住所3
        sv住所(3) = txt住所4
        sv住所(4) = txt住所5
        sv住所(5) = txt住所6
        sv住所(6) = txt住所7
        sv住所(7) = txt住所8
        sv住所(8) = txt住所9
        sv住所(9) = txt住所10

        ' There is one ten-slot array per month for gross pay. The social insurance arrays follow,
        ' then the withholding tax arrays, all numbered the same way as sv氏名.
        Dim sv給与1月1(9) As System.Windows.Forms.TextBox
        ' Each month array is indexed by grid slot, and every page writes month m of table row r
        ' into slot r minus the page start of that month's array. Swapping two assignments here
        ' would put one employee's January gross on another employee's line while their other
        ' months stayed in place.
        sv給与1月1(0) = txt給与1月1
        sv給与1月1(1) = txt給与1月2
        sv給与1月1(2) = txt給与1月3
        sv給与1月1(3) = txt給与1月4
        sv給与1月1(4) = txt給与1月5
        sv給与1月1(5) = txt給与1月6
        sv給与1月1(6) = txt給与1月7
        sv給与1月1(7) = txt給与1月8
        sv給与1月1(8) = txt給与1月9
        sv給与1月1(9) = txt給与1月10


        ' February's array, like every month array, has ten slots for the ten grid lines of a
        ' page. The page blocks never index past 9, because each loop ends at most nine above its
        ' page start and subtracts that start before indexing.
        Dim sv給与2月1(9) As System.Windows.Forms.TextBox
        sv給与2月1(0) = txt給与2月1
        sv給与2月1(1) = txt給与2月2
        sv給与2月1(2) = txt給与2月3
        sv給与2月1(3) = txt給与2月4
        sv給与2月1(4) = txt給与2月5
        sv給与2月1(5) = txt給与2月6
        sv給与2月1(6) = txt給与2月7
        sv給与2月1(7) = txt給与2月8
        sv給与2月1(8) = txt給与2月9
        sv給与2月1(9) = txt給与2月10

        Dim sv給与3月1(9) As System.Windows.Forms.TextBox
        sv給与3月1(0) = txt給与3月1
        sv給与3月1(1) = txt給与3月2
        sv給与3月1(2) = txt給与3月3
        sv給与3月1(3) = txt給与3月4
        sv給与3月1(4) = txt給与3月5
        sv給与3月1(5) = txt給与3月6
        sv給与3月1(6) = txt給与3月7
        sv給与3月1(7) = txt給与3月8
        sv給与3月1(8) = txt給与3月9
        sv給与3月1(9) = txt給与3月10


        Dim sv給与4月1(9) As System.Windows.Forms.TextBox
        sv給与4月1(0) = txt給与4月1
        sv給与4月1(1) = txt給与4月2
        sv給与4月1(2) = txt給与4月3
        sv給与4月1(3) = txt給与4月4
        sv給与4月1(4) = txt給与4月5
        sv給与4月1(5) = txt給与4月6
        sv給与4月1(6) = txt給与4月7
        sv給与4月1(7) = txt給与4月8
        sv給与4月1(8) = txt給与4月9
        sv給与4月1(9) = txt給与4月10

        Dim sv給与5月1(9) As System.Windows.Forms.TextBox
        sv給与5月1(0) = txt給与5月1
        sv給与5月1(1) = txt給与5月2
        sv給与5月1(2) = txt給与5月3
        sv給与5月1(3) = txt給与5月4
        sv給与5月1(4) = txt給与5月5
        sv給与5月1(5) = txt給与5月6
        sv給与5月1(6) = txt給与5月7
        sv給与5月1(7) = txt給与5月8
        sv給与5月1(8) = txt給与5月9
        sv給与5月1(9) = txt給与5月10

        Dim sv給与6月1(9) As System.Windows.Forms.TextBox
        sv給与6月1(0) = txt給与6月1
        sv給与6月1(1) = txt給与6月2
        sv給与6月1(2) = txt給与6月3
        sv給与6月1(3) = txt給与6月4
        sv給与6月1(4) = txt給与6月5
        sv給与6月1(5) = txt給与6月6
        sv給与6月1(6) = txt給与6月7
        sv給与6月1(7) = txt給与6月8
        sv給与6月1(8) = txt給与6月9
        sv給与6月1(9) = txt給与6月10

        Dim sv給与7月1(9) As System.Windows.Forms.TextBox
        sv給与7月1(0) = txt給与7月1
        sv給与7月1(1) = txt給与7月2
        sv給与7月1(2) = txt給与7月3
        sv給与7月1(3) = txt給与7月4
        sv給与7月1(4) = txt給与7月5
        sv給与7月1(5) = txt給与7月6
        sv給与7月1(6) = txt給与7月7
        sv給与7月1(7) = txt給与7月8
        sv給与7月1(8) = txt給与7月9
        sv給与7月1(9) = txt給与7月10

        Dim sv給与8月1(9) As System.Windows.Forms.TextBox
        sv給与8月1(0) = txt給与8月1
        sv給与8月1(1) = txt給与8月2
        sv給与8月1(2) = txt給与8月3
        sv給与8月1(3) = txt給与8月4
        sv給与8月1(4) = txt給与8月5
        sv給与8月1(5) = txt給与8月6
        sv給与8月1(6) = txt給与8月7
        sv給与8月1(7) = txt給与8月8
        sv給与8月1(8) = txt給与8月9
        sv給与8月1(9) = txt給与8月10

        Dim sv給与9月1(9) As System.Windows.Forms.TextBox
        sv給与9月1(0) = txt給与9月1
        sv給与9月1(1) = txt給与9月2
        sv給与9月1(2) = txt給与9月3
        sv給与9月1(3) = txt給与9月4
        sv給与9月1(4) = txt給与9月5
        sv給与9月1(5) = txt給与9月6
        sv給与9月1(6) = txt給与9月7
        sv給与9月1(7) = txt給与9月8
        sv給与9月1(8) = txt給与9月9
        sv給与9月1(9) = txt給与9月10

        Dim sv給与10月1(9) As System.Windows.Forms.TextBox
        sv給与10月1(0) = txt給与10月1
        sv給与10月1(1) = txt給与10月2
        sv給与10月1(2) = txt給与10月3
        sv給与10月1(3) = txt給与10月4
        sv給与10月1(4) = txt給与10月5
        sv給与10月1(5) = txt給与10月6
        sv給与10月1(6) = txt給与10月7
        sv給与10月1(7) = txt給与10月8
        sv給与10月1(8) = txt給与10月9
        sv給与10月1(9) = txt給与10月10

        Dim sv給与11月1(9) As System.Windows.Forms.TextBox
        sv給与11月1(0) = txt給与11月1
        sv給与11月1(1) = txt給与11月2
        sv給与11月1(2) = txt給与11月3
        sv給与11月1(3) = txt給与11月4
        sv給与11月1(4) = txt給与11月5
        sv給与11月1(5) = txt給与11月6
        sv給与11月1(6) = txt給与11月7
        sv給与11月1(7) = txt給与11月8
        sv給与11月1(8) = txt給与11月9
        sv給与11月1(9) = txt給与11月10

        Dim sv給与12月1(9) As System.Windows.Forms.TextBox
        sv給与12月1(0) = txt給与12月1
        sv給与12月1(1) = txt給与12月2
        sv給与12月1(2) = txt給与12月3
        sv給与12月1(3) = txt給与12月4
        sv給与12月1(4) = txt給与12月5
        sv給与12月1(5) = txt給与12月6
        sv給与12月1(6) = txt給与12月7
        sv給与12月1(7) = txt給与12月8
        sv給与12月1(8) = txt給与12月9
        sv給与12月1(9) = txt給与12月10

        ' Social insurance arrays are written from the same month table and the same row as the
        ' gross arrays of that month. The gross, social insurance and tax boxes of one month on
        ' one grid line therefore always come from a single salary row.
        Dim sv給与社会保険1月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険1月1(0) = txt給与社会保険1月1
        sv給与社会保険1月1(1) = txt給与社会保険1月2
        sv給与社会保険1月1(2) = txt給与社会保険1月3
        sv給与社会保険1月1(3) = txt給与社会保険1月4
        sv給与社会保険1月1(4) = txt給与社会保険1月5
        sv給与社会保険1月1(5) = txt給与社会保険1月6
        sv給与社会保険1月1(6) = txt給与社会保険1月7
        sv給与社会保険1月1(7) = txt給与社会保険1月8
        sv給与社会保険1月1(8) = txt給与社会保険1月9
        sv給与社会保険1月1(9) = txt給与社会保険1月10

        Dim sv給与社会保険2月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険2月1(0) = txt給与社会保険2月1
        sv給与社会保険2月1(1) = txt給与社会保険2月2
        sv給与社会保険2月1(2) = txt給与社会保険2月3
        sv給与社会保険2月1(3) = txt給与社会保険2月4
        sv給与社会保険2月1(4) = txt給与社会保険2月5
        sv給与社会保険2月1(5) = txt給与社会保険2月6
        sv給与社会保険2月1(6) = txt給与社会保険2月7
        sv給与社会保険2月1(7) = txt給与社会保険2月8
        sv給与社会保険2月1(8) = txt給与社会保険2月9
        sv給与社会保険2月1(9) = txt給与社会保険2月10


        Dim sv給与社会保険3月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険3月1(0) = txt給与社会保険3月1
        sv給与社会保険3月1(1) = txt給与社会保険3月2
        sv給与社会保険3月1(2) = txt給与社会保険3月3
        sv給与社会保険3月1(3) = txt給与社会保険3月4
        sv給与社会保険3月1(4) = txt給与社会保険3月5
        sv給与社会保険3月1(5) = txt給与社会保険3月6
        sv給与社会保険3月1(6) = txt給与社会保険3月7
        sv給与社会保険3月1(7) = txt給与社会保険3月8
        sv給与社会保険3月1(8) = txt給与社会保険3月9
        sv給与社会保険3月1(9) = txt給与社会保険3月10


        Dim sv給与社会保険4月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険4月1(0) = txt給与社会保険4月1
        sv給与社会保険4月1(1) = txt給与社会保険4月2
        sv給与社会保険4月1(2) = txt給与社会保険4月3
        sv給与社会保険4月1(3) = txt給与社会保険4月4
        sv給与社会保険4月1(4) = txt給与社会保険4月5
        sv給与社会保険4月1(5) = txt給与社会保険4月6
        sv給与社会保険4月1(6) = txt給与社会保険4月7
        sv給与社会保険4月1(7) = txt給与社会保険4月8
        sv給与社会保険4月1(8) = txt給与社会保険4月9
        sv給与社会保険4月1(9) = txt給与社会保険4月10

        Dim sv給与社会保険5月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険5月1(0) = txt給与社会保険5月1
        sv給与社会保険5月1(1) = txt給与社会保険5月2
        sv給与社会保険5月1(2) = txt給与社会保険5月3
        sv給与社会保険5月1(3) = txt給与社会保険5月4
        sv給与社会保険5月1(4) = txt給与社会保険5月5
        sv給与社会保険5月1(5) = txt給与社会保険5月6
        sv給与社会保険5月1(6) = txt給与社会保険5月7
        sv給与社会保険5月1(7) = txt給与社会保険5月8
        sv給与社会保険5月1(8) = txt給与社会保険5月9
        sv給与社会保険5月1(9) = txt給与社会保険5月10


        Dim sv給与社会保険6月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険6月1(0) = txt給与社会保険6月1
        sv給与社会保険6月1(1) = txt給与社会保険6月2
        sv給与社会保険6月1(2) = txt給与社会保険6月3
        sv給与社会保険6月1(3) = txt給与社会保険6月4
        sv給与社会保険6月1(4) = txt給与社会保険6月5
        sv給与社会保険6月1(5) = txt給与社会保険6月6
        sv給与社会保険6月1(6) = txt給与社会保険6月7
        sv給与社会保険6月1(7) = txt給与社会保険6月8
        sv給与社会保険6月1(8) = txt給与社会保険6月9
        sv給与社会保険6月1(9) = txt給与社会保険6月10


        Dim sv給与社会保険7月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険7月1(0) = txt給与社会保険7月1
        sv給与社会保険7月1(1) = txt給与社会保険7月2
        sv給与社会保険7月1(2) = txt給与社会保険7月3
        sv給与社会保険7月1(3) = txt給与社会保険7月4
        sv給与社会保険7月1(4) = txt給与社会保険7月5
        sv給与社会保険7月1(5) = txt給与社会保険7月6
        sv給与社会保険7月1(6) = txt給与社会保険7月7
        sv給与社会保険7月1(7) = txt給与社会保険7月8
        sv給与社会保険7月1(8) = txt給与社会保険7月9
        sv給与社会保険7月1(9) = txt給与社会保険7月10


        Dim sv給与社会保険8月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険8月1(0) = txt給与社会保険8月1
        sv給与社会保険8月1(1) = txt給与社会保険8月2
        sv給与社会保険8月1(2) = txt給与社会保険8月3
        sv給与社会保険8月1(3) = txt給与社会保険8月4
        sv給与社会保険8月1(4) = txt給与社会保険8月5
        sv給与社会保険8月1(5) = txt給与社会保険8月6
        sv給与社会保険8月1(6) = txt給与社会保険8月7
        sv給与社会保険8月1(7) = txt給与社会保険8月8
        sv給与社会保険8月1(8) = txt給与社会保険8月9
        sv給与社会保険8月1(9) = txt給与社会保険8月10


        Dim sv給与社会保険9月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険9月1(0) = txt給与社会保険9月1
        sv給与社会保険9月1(1) = txt給与社会保険9月2
        sv給与社会保険9月1(2) = txt給与社会保険9月3
        sv給与社会保険9月1(3) = txt給与社会保険9月4
        sv給与社会保険9月1(4) = txt給与社会保険9月5
        sv給与社会保険9月1(5) = txt給与社会保険9月6
        sv給与社会保険9月1(6) = txt給与社会保険9月7
        sv給与社会保険9月1(7) = txt給与社会保険9月8
        sv給与社会保険9月1(8) = txt給与社会保険9月9
        sv給与社会保険9月1(9) = txt給与社会保険9月10


        Dim sv給与社会保険10月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険10月1(0) = txt給与社会保険10月1
        sv給与社会保険10月1(1) = txt給与社会保険10月2
        sv給与社会保険10月1(2) = txt給与社会保険10月3
        sv給与社会保険10月1(3) = txt給与社会保険10月4
        sv給与社会保険10月1(4) = txt給与社会保険10月5
        sv給与社会保険10月1(5) = txt給与社会保険10月6
        sv給与社会保険10月1(6) = txt給与社会保険10月7
        sv給与社会保険10月1(7) = txt給与社会保険10月8
        sv給与社会保険10月1(8) = txt給与社会保険10月9
        sv給与社会保険10月1(9) = txt給与社会保険10月10


        Dim sv給与社会保険11月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険11月1(0) = txt給与社会保険11月1
        sv給与社会保険11月1(1) = txt給与社会保険11月2
        sv給与社会保険11月1(2) = txt給与社会保険11月3
        sv給与社会保険11月1(3) = txt給与社会保険11月4
        sv給与社会保険11月1(4) = txt給与社会保険11月5
        sv給与社会保険11月1(5) = txt給与社会保険11月6
        sv給与社会保険11月1(6) = txt給与社会保険11月7
        sv給与社会保険11月1(7) = txt給与社会保険11月8
        sv給与社会保険11月1(8) = txt給与社会保険11月9
        sv給与社会保険11月1(9) = txt給与社会保険11月10


        Dim sv給与社会保険12月1(9) As System.Windows.Forms.TextBox
        sv給与社会保険12月1(0) = txt給与社会保険12月1
        sv給与社会保険12月1(1) = txt給与社会保険12月2
        sv給与社会保険12月1(2) = txt給与社会保険12月3
        sv給与社会保険12月1(3) = txt給与社会保険12月4
        sv給与社会保険12月1(4) = txt給与社会保険12月5
        sv給与社会保険12月1(5) = txt給与社会保険12月6
        sv給与社会保険12月1(6) = txt給与社会保険12月7
        sv給与社会保険12月1(7) = txt給与社会保険12月8
        sv給与社会保険12月1(8) = txt給与社会保険12月9
        sv給与社会保険12月1(9) = txt給与社会保険12月10


        ' Outside November, every page writes these tax boxes through CInt, so they hold whole
        ' numbers such as "1234" once filled.
        Dim sv給与所得税1月1(9) As System.Windows.Forms.TextBox
        sv給与所得税1月1(0) = txt給与所得税1月1
        sv給与所得税1月1(1) = txt給与所得税1月2
        sv給与所得税1月1(2) = txt給与所得税1月3
        sv給与所得税1月1(3) = txt給与所得税1月4
        sv給与所得税1月1(4) = txt給与所得税1月5
        sv給与所得税1月1(5) = txt給与所得税1月6
        sv給与所得税1月1(6) = txt給与所得税1月7
        sv給与所得税1月1(7) = txt給与所得税1月8
        sv給与所得税1月1(8) = txt給与所得税1月9
        sv給与所得税1月1(9) = txt給与所得税1月10


        Dim sv給与所得税2月1(9) As System.Windows.Forms.TextBox
        sv給与所得税2月1(0) = txt給与所得税2月1
        sv給与所得税2月1(1) = txt給与所得税2月2
        sv給与所得税2月1(2) = txt給与所得税2月3
        sv給与所得税2月1(3) = txt給与所得税2月4
        sv給与所得税2月1(4) = txt給与所得税2月5
        sv給与所得税2月1(5) = txt給与所得税2月6
        sv給与所得税2月1(6) = txt給与所得税2月7
        sv給与所得税2月1(7) = txt給与所得税2月8
        sv給与所得税2月1(8) = txt給与所得税2月9
        sv給与所得税2月1(9) = txt給与所得税2月10


        Dim sv給与所得税3月1(9) As System.Windows.Forms.TextBox
        sv給与所得税3月1(0) = txt給与所得税3月1
        sv給与所得税3月1(1) = txt給与所得税3月2
        sv給与所得税3月1(2) = txt給与所得税3月3
        sv給与所得税3月1(3) = txt給与所得税3月4
        sv給与所得税3月1(4) = txt給与所得税3月5
        sv給与所得税3月1(5) = txt給与所得税3月6
        sv給与所得税3月1(6) = txt給与所得税3月7
        sv給与所得税3月1(7) = txt給与所得税3月8
        sv給与所得税3月1(8) = txt給与所得税3月9
        sv給与所得税3月1(9) = txt給与所得税3月10


        Dim sv給与所得税4月1(9) As System.Windows.Forms.TextBox
        sv給与所得税4月1(0) = txt給与所得税4月1
        sv給与所得税4月1(1) = txt給与所得税4月2
        sv給与所得税4月1(2) = txt給与所得税4月3
        sv給与所得税4月1(3) = txt給与所得税4月4
        sv給与所得税4月1(4) = txt給与所得税4月5
        sv給与所得税4月1(5) = txt給与所得税4月6
        sv給与所得税4月1(6) = txt給与所得税4月7
        sv給与所得税4月1(7) = txt給与所得税4月8
        sv給与所得税4月1(8) = txt給与所得税4月9
        sv給与所得税4月1(9) = txt給与所得税4月10


        Dim sv給与所得税5月1(9) As System.Windows.Forms.TextBox
        sv給与所得税5月1(0) = txt給与所得税5月1
        sv給与所得税5月1(1) = txt給与所得税5月2
        sv給与所得税5月1(2) = txt給与所得税5月3
        sv給与所得税5月1(3) = txt給与所得税5月4
        sv給与所得税5月1(4) = txt給与所得税5月5
        sv給与所得税5月1(5) = txt給与所得税5月6
        sv給与所得税5月1(6) = txt給与所得税5月7
        sv給与所得税5月1(7) = txt給与所得税5月8
        sv給与所得税5月1(8) = txt給与所得税5月9
        sv給与所得税5月1(9) = txt給与所得税5月10


        Dim sv給与所得税6月1(9) As System.Windows.Forms.TextBox
        sv給与所得税6月1(0) = txt給与所得税6月1
        sv給与所得税6月1(1) = txt給与所得税6月2
        sv給与所得税6月1(2) = txt給与所得税6月3
        sv給与所得税6月1(3) = txt給与所得税6月4
        sv給与所得税6月1(4) = txt給与所得税6月5
        sv給与所得税6月1(5) = txt給与所得税6月6
        sv給与所得税6月1(6) = txt給与所得税6月7
        sv給与所得税6月1(7) = txt給与所得税6月8
        sv給与所得税6月1(8) = txt給与所得税6月9
        sv給与所得税6月1(9) = txt給与所得税6月10


        Dim sv給与所得税7月1(9) As System.Windows.Forms.TextBox
        sv給与所得税7月1(0) = txt給与所得税7月1
        sv給与所得税7月1(1) = txt給与所得税7月2
        sv給与所得税7月1(2) = txt給与所得税7月3
        sv給与所得税7月1(3) = txt給与所得税7月4
        sv給与所得税7月1(4) = txt給与所得税7月5
        sv給与所得税7月1(5) = txt給与所得税7月6
        sv給与所得税7月1(6) = txt給与所得税7月7
        sv給与所得税7月1(7) = txt給与所得税7月8
        sv給与所得税7月1(8) = txt給与所得税7月9
        sv給与所得税7月1(9) = txt給与所得税7月10


        Dim sv給与所得税8月1(9) As System.Windows.Forms.TextBox
        sv給与所得税8月1(0) = txt給与所得税8月1
        sv給与所得税8月1(1) = txt給与所得税8月2
        sv給与所得税8月1(2) = txt給与所得税8月3
        sv給与所得税8月1(3) = txt給与所得税8月4
        sv給与所得税8月1(4) = txt給与所得税8月5
        sv給与所得税8月1(5) = txt給与所得税8月6
        sv給与所得税8月1(6) = txt給与所得税8月7
        sv給与所得税8月1(7) = txt給与所得税8月8
        sv給与所得税8月1(8) = txt給与所得税8月9
        sv給与所得税8月1(9) = txt給与所得税8月10


        Dim sv給与所得税9月1(9) As System.Windows.Forms.TextBox
        sv給与所得税9月1(0) = txt給与所得税9月1
        sv給与所得税9月1(1) = txt給与所得税9月2
        sv給与所得税9月1(2) = txt給与所得税9月3
        sv給与所得税9月1(3) = txt給与所得税9月4
        sv給与所得税9月1(4) = txt給与所得税9月5
        sv給与所得税9月1(5) = txt給与所得税9月6
        sv給与所得税9月1(6) = txt給与所得税9月7
        sv給与所得税9月1(7) = txt給与所得税9月8
        sv給与所得税9月1(8) = txt給与所得税9月9
        sv給与所得税9月1(9) = txt給与所得税9月10


        Dim sv給与所得税10月1(9) As System.Windows.Forms.TextBox
        sv給与所得税10月1(0) = txt給与所得税10月1
        sv給与所得税10月1(1) = txt給与所得税10月2
        sv給与所得税10月1(2) = txt給与所得税10月3
        sv給与所得税10月1(3) = txt給与所得税10月4
        sv給与所得税10月1(4) = txt給与所得税10月5
        sv給与所得税10月1(5) = txt給与所得税10月6
        sv給与所得税10月1(6) = txt給与所得税10月7
        sv給与所得税10月1(7) = txt給与所得税10月8
        sv給与所得税10月1(8) = txt給与所得税10月9
        sv給与所得税10月1(9) = txt給与所得税10月10


        Dim sv給与所得税11月1(9) As System.Windows.Forms.TextBox
        sv給与所得税11月1(0) = txt給与所得税11月1
        sv給与所得税11月1(1) = txt給与所得税11月2
        sv給与所得税11月1(2) = txt給与所得税11月3
        sv給与所得税11月1(3) = txt給与所得税11月4
        sv給与所得税11月1(4) = txt給与所得税11月5
        sv給与所得税11月1(5) = txt給与所得税11月6
        sv給与所得税11月1(6) = txt給与所得税11月7
        sv給与所得税11月1(7) = txt給与所得税11月8
        sv給与所得税11月1(8) = txt給与所得税11月9
        sv給与所得税11月1(9) = txt給与所得税11月10


        Dim sv給与所得税12月1(9) As System.Windows.Forms.TextBox
        sv給与所得税12月1(0) = txt給与所得税12月1
        sv給与所得税12月1(1) = txt給与所得税12月2
        sv給与所得税12月1(2) = txt給与所得税12月3
        sv給与所得税12月1(3) = txt給与所得税12月4
        sv給与所得税12月1(4) = txt給与所得税12月5
        sv給与所得税12月1(5) = txt給与所得税12月6
        sv給与所得税12月1(6) = txt給与所得税12月7
        sv給与所得税12月1(7) = txt給与所得税12月8
        sv給与所得税12月1(8) = txt給与所得税12月9
        sv給与所得税12月1(9) = txt給与所得税12月10


        Dim sv給与小計1(9) As System.Windows.Forms.TextBox
        sv給与小計1(0) = txt給与小計1
        sv給与小計1(1) = txt給与小計2
        sv給与小計1(2) = txt給与小計3
        sv給与小計1(3) = txt給与小計4
        sv給与小計1(4) = txt給与小計5
        sv給与小計1(5) = txt給与小計6
        sv給与小計1(6) = txt給与小計7
        sv給与小計1(7) = txt給与小計8
        sv給与小計1(8) = txt給与小計9
        sv給与小計1(9) = txt給与小計10

        Dim sv給与社会保険小計1(9) As System.Windows.Forms.TextBox
        sv給与社会保険小計1(0) = txt給与社会保険小計1
        sv給与社会保険小計1(1) = txt給与社会保険小計2
        sv給与社会保険小計1(2) = txt給与社会保険小計3
        sv給与社会保険小計1(3) = txt給与社会保険小計4
        sv給与社会保険小計1(4) = txt給与社会保険小計5
        sv給与社会保険小計1(5) = txt給与社会保険小計6
        sv給与社会保険小計1(6) = txt給与社会保険小計7
        sv給与社会保険小計1(7) = txt給与社会保険小計8
        sv給与社会保険小計1(8) = txt給与社会保険小計9
        sv給与社会保険小計1(9) = txt給与社会保険小計10

        Dim sv給与所得税小計1(9) As System.Windows.Forms.TextBox
        sv給与所得税小計1(0) = txt給与所得税小計1
        sv給与所得税小計1(1) = txt給与所得税小計2
        sv給与所得税小計1(2) = txt給与所得税小計3
        sv給与所得税小計1(3) = txt給与所得税小計4
        sv給与所得税小計1(4) = txt給与所得税小計5
        sv給与所得税小計1(5) = txt給与所得税小計6
        sv給与所得税小計1(6) = txt給与所得税小計7
        sv給与所得税小計1(7) = txt給与所得税小計8
        sv給与所得税小計1(8) = txt給与所得税小計9
        sv給与所得税小計1(9) = txt給与所得税小計10


        ' The staff list is sorted by 整理番号 so that row i lines up with grid slot i (less the page
        ' start) and with row i of each month's salary table.
        Dim DB1 As New System.Data.OleDb.OleDbDataAdapter("SELECT * " & _
        "FROM サービス実施者 " & _
        "ORDER BY 整理番号;", DB)

        ' Every staff row is loaded, not just the current page. Positions 0 to 99 are the only
        ' ones any page reads, so with 120 staff rows those at positions 100 to 119 never reach
        ' the grid. With 25 rows, page three reads positions 20 to 24.
        Dim DataTable10 As New System.Data.DataTable
        DB1.Fill(DataTable10)

        ' On page one, staff row i goes into name and address slot i.
        If RadioButton1.Checked = True Then
            ' The name pass runs before the twelve month tables are loaded and never looks at
            ' salary data. Names and addresses therefore appear even for staff who have no salary
            ' rows.
            If DataTable10.Rows.Count > 0 Then
                ' Math.Min caps the last index at 9 however many staff exist. With 4 staff rows it
                ' gives 3, so slots 0 to 3 are written and slots 4 to 9 keep whatever text they
                ' already held, including names and addresses left from another page.
                For i = 0 To Math.Min(9, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i).Text = DataTable10.Rows(i)("氏名").ToString
                    ' A null 住所 comes back as DBNull, whose ToString is an empty string, so the
                    ' box is cleared rather than left unchanged. The same holds for a null 氏名 on
                    ' the line before.
                    sv住所(i).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        ' Page two starts at staff row 10. When fewer than 11 staff rows exist the start lies
        ' above the end, so the loop body never runs and all ten slots keep their previous names
        ' and addresses.
        If RadioButton2.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' With 15 staff rows Math.Min(19, 14) is 14, so rows 10 to 14 fill slots 0 to 4
                ' through the offset i - 10, and slots 5 to 9 are left as they were.
                For i = 10 To Math.Min(19, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 10).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 10).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton3.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' With 25 staff rows the indexes run from 20 to 24, and i - 20 maps them to slots
                ' 0 to 4. With 20 or fewer rows nothing is written.
                For i = 20 To Math.Min(29, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 20).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 20).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton4.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' Start 30: 33 staff rows give indexes 30 to 32 and slots 0 to 2, while 30 or
                ' fewer rows leave every slot untouched.
                For i = 30 To Math.Min(39, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 30).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 30).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton5.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' With exactly 50 staff rows Math.Min(49, 49) is 49, so the loop covers 40 to 49
                ' and fills all ten slots of page five.
                For i = 40 To Math.Min(49, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 40).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 40).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If
        If RadioButton6.Checked = True Then
            If DataTable1.Rows.Count > 0 Then
                ' Start 50: with 57 staff rows the loop runs from 50 to 56 and writes slots 0 to 6
                ' through i - 50.
                For i = 50 To Math.Min(59, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 50).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 50).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton7.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' With 100 staff rows the end is Math.Min(69, 99) = 69, so page seven stops at
                ' index 69 and never reads page eight's rows.
                For i = 60 To Math.Min(69, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 60).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 60).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton8.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' Start 70: 72 staff rows give indexes 70 and 71, which fill slots 0 and 1.
                For i = 70 To Math.Min(79, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 70).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 70).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton9.Checked = True Then
            If DataTable1.Rows.Count > 0 Then
                ' Start 80: at 89 staff rows the loop ends at 88, so slot 9 keeps its earlier
                ' text.
                For i = 80 To Math.Min(89, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 80).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 80).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If

        If RadioButton10.Checked = True Then
            If DataTable10.Rows.Count > 0 Then
                ' The last page ends at index 99, so at most 100 staff rows ever reach the name
                ' and address boxes.
                For i = 90 To Math.Min(99, DataTable10.Rows.Count - 1)
                    '    'メインフォームにデータをセットする処理
                    sv氏名(i - 90).Text = DataTable10.Rows(i)("氏名").ToString
                    sv住所(i - 90).Text = DataTable10.Rows(i)("住所").ToString
                Next i
            End If
        End If
        ' This uses the same year rule as strTable, without the month suffix, and June again falls
        ' to the last test. With "H25.03" selected it gives "H24" from January to May and "H25"
        ' from June to December.
        If Month(Now) = 11 Or Month(Now) = 12 Then
            ' Left takes the first three characters whatever they are, so in November and December
            ' the leading letter comes from the selection itself, while the other two branches
            ' always write "H". A selection shorter than three characters is copied whole. An
            ' empty one leaves an empty year, so the twelve keys become just ".01" to ".12".
            strTableh = Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3)
        End If
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            ' This repeats, on the same text, the conversion already made for strTable, so if that
            ' one succeeded this one succeeds too. The two sets of tests must change together, or
            ' the reference month and the twelve displayed months drift apart.
            strTableh = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1
        End If
        ' Under all three branches the reference month is one of the twelve months loaded below.
        ' "H24.12" from January to May falls within "H24.01" to "H24.12", and "H25.07" from June
        ' to October falls within "H25.01" to "H25.12". The November and December branch pairs the
        ' same three characters with ".12" in both keys.
        If Month(Now) >= 6 And Month(Now) < 11 Then
            ' The year digits are copied as text here, so a selection of "H09.03" gives keys
            ' "H09.01" to "H09.12", whereas from January to May the same selection gives the year
            ' "H8".
            strTableh = "H" & Mid(登録.cbo実施年月.Text, 2, 2)
        End If
        ' The twelve queries below read January to December of the same year. With strTableh "H25"
        ' they ask for "H25.01" through "H25.12", each sorted by WoID.
        Dim DataAdapter2 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
           "FROM 給与 " & _
           "WHERE 実施年月=? " & _
           "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' DataTable2 holds January. The other tables are named by order, not by month: 9 is
        ' February, 99 March, 999 April, 9999 May, 99999 June, 999999 July, 9999999 August,
        ' 99999999 September, then 3 October, 4 November and 5 December.
        DataAdapter2.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".01")
        Dim DataTable2 As New System.Data.DataTable
        DataAdapter2.Fill(DataTable2)

        ' Each month gets its own adapter and command, all bound to DB. Because each Fill opens
        ' and closes DB around its own call, the twelve months are read as twelve separate
        ' queries, one after another, in calendar order.
        Dim DataAdapter9 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' With strTableh "H24" this binds "H24.02", so DataTable9 receives February's rows in WoID
        ' order. A February with no saved rows yields an empty table.
        DataAdapter9.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".02")
        Dim DataTable9 As New System.Data.DataTable
        DataAdapter9.Fill(DataTable9)

        Dim DataAdapter99 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' With strTableh "H24" this binds "H24.03", and DataTable99 is read into the 3月 arrays on
        ' every page.
        DataAdapter99.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".03")
        Dim DataTable99 As New System.Data.DataTable
        DataAdapter99.Fill(DataTable99)

        Dim DataAdapter999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' With strTableh "H24" this binds "H24.04", and DataTable999 feeds the 4月 arrays.
        DataAdapter999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".04")
        Dim DataTable999 As New System.Data.DataTable
        DataAdapter999.Fill(DataTable999)

        Dim DataAdapter9999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        DataAdapter9999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".05")
        Dim DataTable9999 As New System.Data.DataTable
        DataAdapter9999.Fill(DataTable9999)

        Dim DataAdapter99999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' With strTableh "H24" this binds "H24.06". DataTable99999 feeds the 6月 arrays.
        DataAdapter99999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".06")
        Dim DataTable99999 As New System.Data.DataTable
        DataAdapter99999.Fill(DataTable99999)
        Dim DataAdapter999999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' From June to October the reference key is strTableh followed by ".07", the same key
        ' bound here. In those months DataTable999999 and DataTable1 come from identical queries.
        DataAdapter999999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".07")
        Dim DataTable999999 As New System.Data.DataTable
        DataAdapter999999.Fill(DataTable999999)

        Dim DataAdapter9999999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        DataAdapter9999999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".08")
        Dim DataTable9999999 As New System.Data.DataTable
        DataAdapter9999999.Fill(DataTable9999999)

        Dim DataAdapter99999999 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        DataAdapter99999999.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".09")
        Dim DataTable99999999 As New System.Data.DataTable
        DataAdapter99999999.Fill(DataTable99999999)


        Dim DataAdapter3 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
          "FROM 給与 " & _
          "WHERE 実施年月=? " & _
          "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' DataTable3 receives October despite its number. Every page block reads it into the 10月
        ' arrays, so it has to stay paired with ".10" here.
        DataAdapter3.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".10")
        Dim DataTable3 As New System.Data.DataTable
        DataAdapter3.Fill(DataTable3)

        Dim DataAdapter4 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
          "FROM 給与 " & _
          "WHERE 実施年月=? " & _
          "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        DataAdapter4.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".11")
        Dim DataTable4 As New System.Data.DataTable
        DataAdapter4.Fill(DataTable4)

        Dim DataAdapter5 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* " & _
         "FROM 給与 " & _
         "WHERE 実施年月=? " & _
         "ORDER BY 給与.実施年月, 給与.WoID;", DB)
        ' From January to May and in November and December the reference key also ends in ".12"
        ' with the same year. In those months DataTable5 and DataTable1 come from identical
        ' queries.
        DataAdapter5.SelectCommand.Parameters.AddWithValue("@実施年月", strTableh & ".12")
        Dim DataTable5 As New System.Data.DataTable
        DataAdapter5.Fill(DataTable5)

        ' x serves both as the staff row index and as the grid slot index.
        Dim x As Integer

        ' Page one is the only page that loads amounts without testing the reference month's row
        ' count. Its loop bound comes from the staff list, so it fills amounts even when
        ' DataTable1 is empty.
        If RadioButton1.Checked = True Then
            ' With 6 staff rows Math.Min(9, 5) gives 5 and x runs 0 to 5. With none it gives -1
            ' and the loop is skipped, though the default zeros and 合計1 below still run. A row is
            ' used only when its 整理番号, read through Val, equals x + 1. Numbers 1, 2, 4, 5 match at
            ' positions 0 and 1, then 4 differs from 3 and 5 from 4, so the third and fourth staff
            ' rows get no amounts. A null 整理番号 reads as 0 and never matches.
            For x = 0 To Math.Min(9, DataTable10.Rows.Count - 1)
                '    'メインフォームにデータをセットする処理
                If Val(DataTable10.Rows(x)("整理番号").ToString) = x + 1 Then
                    ' Row x of each month table is paired with staff row x by position alone. Each
                    ' month must therefore hold one row per employee, in the same WoID order as
                    ' the staff list. A month with no rows leaves its boxes as they were. A month
                    ' with some rows must have one at index x, or Rows(x) throws.
                    If DataTable2.Rows.Count > 0 Then
                        ' Only January goes through Val, so a null or non-numeric gross amount
                        ' shows as 0. The other months copy the text as it is, so a null stays
                        ' blank.
                        sv給与1月1(x).Text = Val(DataTable2.Rows(x)("総支給額").ToString)
                        ' Social insurance is copied as text in every month, with no conversion,
                        ' so a null shows blank.
                        sv給与社会保険1月1(x).Text = DataTable2.Rows(x)("社会保険料控除額の合計").ToString
                        ' CInt of the text rounds to the nearest whole number, with halves going
                        ' to the even one: "1234.5" gives 1234 and "1235.5" gives 1236. A null tax
                        ' comes through as "", and CInt("") throws, which ends the refresh at this
                        ' point.
                        sv給与所得税1月1(x).Text = CInt(DataTable2.Rows(x)("源泉所得税").ToString)
                    End If
                    ' Nothing here compares WoID with 整理番号. If February lacks a row for one
                    ' employee, every later February row moves up one position and lands on the
                    ' previous employee's line.
                    If DataTable9.Rows.Count > 0 Then
                        sv給与2月1(x).Text = DataTable9.Rows(x)("総支給額").ToString
                        sv給与社会保険2月1(x).Text = DataTable9.Rows(x)("社会保険料控除額の合計").ToString
                        ' Besides the empty case, CInt throws InvalidCastException for text that
                        ' is not a number and OverflowException for a value beyond the Integer
                        ' limit of 2,147,483,647.
                        sv給与所得税2月1(x).Text = CInt(DataTable9.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable99.Rows.Count > 0 Then
                        sv給与3月1(x).Text = DataTable99.Rows(x)("総支給額").ToString
                        sv給与社会保険3月1(x).Text = DataTable99.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税3月1(x).Text = CInt(DataTable99.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable999.Rows.Count > 0 Then
                        sv給与4月1(x).Text = DataTable999.Rows(x)("総支給額").ToString
                        sv給与社会保険4月1(x).Text = DataTable999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税4月1(x).Text = CInt(DataTable999.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable9999.Rows.Count > 0 Then
                        sv給与5月1(x).Text = DataTable9999.Rows(x)("総支給額").ToString
                        sv給与社会保険5月1(x).Text = DataTable9999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税5月1(x).Text = CInt(DataTable9999.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable99999.Rows.Count > 0 Then
                        sv給与6月1(x).Text = DataTable99999.Rows(x)("総支給額").ToString
                        sv給与社会保険6月1(x).Text = DataTable99999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税6月1(x).Text = CInt(DataTable99999.Rows(x)("源泉所得税").ToString)
                    End If
                    ' On page one only DataTable10's count bounds x, so July needs at least x + 1
                    ' rows whenever it has any. With 6 staff rows and 4 July rows, x = 4 throws
                    ' IndexOutOfRangeException.
                    If DataTable999999.Rows.Count > 0 Then
                        sv給与7月1(x).Text = DataTable999999.Rows(x)("総支給額").ToString
                        sv給与社会保険7月1(x).Text = DataTable999999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税7月1(x).Text = CInt(DataTable999999.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable9999999.Rows.Count > 0 Then
                        sv給与8月1(x).Text = DataTable9999999.Rows(x)("総支給額").ToString
                        sv給与社会保険8月1(x).Text = DataTable9999999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税8月1(x).Text = CInt(DataTable9999999.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable99999999.Rows.Count > 0 Then
                        sv給与9月1(x).Text = DataTable99999999.Rows(x)("総支給額").ToString
                        sv給与社会保険9月1(x).Text = DataTable99999999.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税9月1(x).Text = CInt(DataTable99999999.Rows(x)("源泉所得税").ToString)
                    End If
                    ' Months are written in calendar order within each staff row. A throw in
                    ' October leaves January to September of that row already written, while
                    ' October onward and all later rows stay untouched, and 合計1 is not reached.
                    If DataTable3.Rows.Count > 0 Then
                        sv給与10月1(x).Text = DataTable3.Rows(x)("総支給額").ToString
                        sv給与社会保険10月1(x).Text = DataTable3.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税10月1(x).Text = CInt(DataTable3.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable4.Rows.Count > 0 Then
                        sv給与11月1(x).Text = DataTable4.Rows(x)("総支給額").ToString
                        sv給与社会保険11月1(x).Text = DataTable4.Rows(x)("社会保険料控除額の合計").ToString
                        ' Only this November line tests for an empty tax before CInt. A null
                        ' November tax therefore leaves the box holding whatever it had before.
                        If DataTable4.Rows(x)("源泉所得税").ToString <> "" Then sv給与所得税11月1(x).Text = CInt(DataTable4.Rows(x)("源泉所得税").ToString)
                    End If
                    If DataTable5.Rows.Count > 0 Then
                        sv給与12月1(x).Text = DataTable5.Rows(x)("総支給額").ToString
                        sv給与社会保険12月1(x).Text = DataTable5.Rows(x)("社会保険料控除額の合計").ToString
                        sv給与所得税12月1(x).Text = CInt(DataTable5.Rows(x)("源泉所得税").ToString)
                    End If
                    '        'メインフォームにデータをセットする処理
                End If
            Next x
            ' Only the first three employees' January to March gross boxes get a default, and the
            ' integer 0 is stored as the text "0". These lines run before 合計1, so those nine boxes
            ' are never blank when it runs.
            With Me
                ' The defaults run after the loop, so they replace only boxes still empty at that
                ' point. This happens, for example, when January has no rows and the box was empty
                ' before, or when the first staff row's 整理番号 is not 1.
                If .txt給与1月1.Text = "" Then .txt給与1月1.Text = 0
                If .txt給与1月2.Text = "" Then .txt給与1月2.Text = 0
                If .txt給与1月3.Text = "" Then .txt給与1月3.Text = 0
                If .txt給与2月1.Text = "" Then .txt給与2月1.Text = 0
                If .txt給与2月2.Text = "" Then .txt給与2月2.Text = 0
                If .txt給与2月3.Text = "" Then .txt給与2月3.Text = 0
                If .txt給与3月1.Text = "" Then .txt給与3月1.Text = 0
                If .txt給与3月2.Text = "" Then .txt給与3月2.Text = 0
                If .txt給与3月3.Text = "" Then .txt給与3月3.Text = 0

                合計1()
            End With

        End If

        ' The name and address pass has already run for this page from the staff count, but the
        ' amount pass here uses the reference month's count. With 15 staff rows and 8 reference
        ' rows, rows 10 to 14 first fill names and addresses in slots 0 to 4. This block then
        ' shows the message and blanks every name, leaving those five addresses on screen.
        If RadioButton2.Checked = True Then
            ' Page two loads when the reference month (strTable) has more than 10 salary rows,
            ' taking at most rows 11 to 20. With 10 or fewer it shows the message and clears the
            ' names.
            If DataTable1.Rows.Count > 10 Then
                ' y runs over the salary row positions of the reference month but reads the staff
                ' row at the same position. The staff list therefore needs at least as many rows
                ' as DataTable1.
                For y = 10 To Math.Min(DataTable1.Rows.Count, 20) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(y)("整理番号").ToString) = y + 1 Then

                        ' Unlike page one, each month table is read at the absolute position y, so
                        ' every month with any rows needs at least y + 1 of them. With 13 January
                        ' rows and 15 reference rows, y = 13 throws IndexOutOfRangeException.
                        If DataTable2.Rows.Count > 0 Then
                            ' The grid slot is y - 10 while the table row is y, so row 12 of every
                            ' month table goes to slot 2, the third line of the page.
                            sv給与1月1(y - 10).Text = Val(DataTable2.Rows(y)("総支給額").ToString)
                            sv給与社会保険1月1(y - 10).Text = DataTable2.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(y - 10).Text = CInt(DataTable2.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(y - 10).Text = DataTable9.Rows(y)("総支給額").ToString
                            sv給与社会保険2月1(y - 10).Text = DataTable9.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(y - 10).Text = CInt(DataTable9.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(y - 10).Text = DataTable99.Rows(y)("総支給額").ToString
                            sv給与社会保険3月1(y - 10).Text = DataTable99.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(y - 10).Text = CInt(DataTable99.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(y - 10).Text = DataTable999.Rows(y)("総支給額").ToString
                            sv給与社会保険4月1(y - 10).Text = DataTable999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(y - 10).Text = CInt(DataTable999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(y - 10).Text = DataTable9999.Rows(y)("総支給額").ToString
                            sv給与社会保険5月1(y - 10).Text = DataTable9999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(y - 10).Text = CInt(DataTable9999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(y - 10).Text = DataTable99999.Rows(y)("総支給額").ToString
                            sv給与社会保険6月1(y - 10).Text = DataTable99999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(y - 10).Text = CInt(DataTable99999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(y - 10).Text = DataTable999999.Rows(y)("総支給額").ToString
                            sv給与社会保険7月1(y - 10).Text = DataTable999999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(y - 10).Text = CInt(DataTable999999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(y - 10).Text = DataTable9999999.Rows(y)("総支給額").ToString
                            sv給与社会保険8月1(y - 10).Text = DataTable9999999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(y - 10).Text = CInt(DataTable9999999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(y - 10).Text = DataTable99999999.Rows(y)("総支給額").ToString
                            sv給与社会保険9月1(y - 10).Text = DataTable99999999.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(y - 10).Text = CInt(DataTable99999999.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(y - 10).Text = DataTable3.Rows(y)("総支給額").ToString
                            sv給与社会保険10月1(y - 10).Text = DataTable3.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(y - 10).Text = CInt(DataTable3.Rows(y)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(y - 10).Text = DataTable4.Rows(y)("総支給額").ToString
                            sv給与社会保険11月1(y - 10).Text = DataTable4.Rows(y)("社会保険料控除額の合計").ToString
                            ' Here November's tax is copied as text without CInt, so decimals are
                            ' kept and a null shows blank. January to October and December still
                            ' go through CInt.
                            sv給与所得税11月1(y - 10).Text = DataTable4.Rows(y)("源泉所得税").ToString
                        End If
                        ' December goes back to CInt, so a null December tax throws here just as
                        ' it does for January to October, while November above does not.
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(y - 10).Text = DataTable5.Rows(y)("総支給額").ToString
                            sv給与社会保険12月1(y - 10).Text = DataTable5.Rows(y)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(y - 10).Text = CInt(DataTable5.Rows(y)("源泉所得税").ToString)
                        End If
                    End If
                Next

                合計1()
            Else : MsgBox("11～20の範囲に該当する人はいません。", , "該当者")

                ' Only the name slots are cleared here. Addresses and amounts from an earlier page
                ' stay on screen.
                Dim gg As Integer
                ' MsgBox is modal, so the names are cleared only after the user dismisses the
                ' message. 合計1 is not called on this branch, and the totals keep their last
                ' values.
                For gg = 0 To 9
                    sv氏名(gg).Text = ""
                Next gg


            End If

        End If
        ' With 25 staff rows and 22 reference rows, names and addresses of rows 20 to 24 go to
        ' slots 0 to 4, but amounts go only to slots 0 and 1. Slots 2 to 4 therefore show new
        ' names beside amounts left from the page shown before.
        If RadioButton3.Checked = True Then
            ' Page three loads when the reference month has more than 20 salary rows, taking at
            ' most rows 21 to 30.
            If DataTable1.Rows.Count > 20 Then
                ' Math.Min(22, 30) - 1 is 21, so z takes 20 and 21. With 35 reference rows it is
                ' Math.Min(35, 30) - 1 = 29, and z covers the whole page.
                For z = 20 To Math.Min(DataTable1.Rows.Count, 30) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(z)("整理番号").ToString) = z + 1 Then

                        ' The 整理番号 test just before reads DataTable10.Rows(z). If the staff list
                        ' has only 21 rows while the reference month has 22, z = 21 throws there,
                        ' before any month of that row is read.
                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(z - 20).Text = Val(DataTable2.Rows(z)("総支給額").ToString)
                            sv給与社会保険1月1(z - 20).Text = DataTable2.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(z - 20).Text = CInt(DataTable2.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(z - 20).Text = DataTable9.Rows(z)("総支給額").ToString
                            sv給与社会保険2月1(z - 20).Text = DataTable9.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(z - 20).Text = CInt(DataTable9.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(z - 20).Text = DataTable99.Rows(z)("総支給額").ToString
                            sv給与社会保険3月1(z - 20).Text = DataTable99.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(z - 20).Text = CInt(DataTable99.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(z - 20).Text = DataTable999.Rows(z)("総支給額").ToString
                            sv給与社会保険4月1(z - 20).Text = DataTable999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(z - 20).Text = CInt(DataTable999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(z - 20).Text = DataTable9999.Rows(z)("総支給額").ToString
                            sv給与社会保険5月1(z - 20).Text = DataTable9999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(z - 20).Text = CInt(DataTable9999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(z - 20).Text = DataTable99999.Rows(z)("総支給額").ToString
                            sv給与社会保険6月1(z - 20).Text = DataTable99999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(z - 20).Text = CInt(DataTable99999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(z - 20).Text = DataTable999999.Rows(z)("総支給額").ToString
                            sv給与社会保険7月1(z - 20).Text = DataTable999999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(z - 20).Text = CInt(DataTable999999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(z - 20).Text = DataTable9999999.Rows(z)("総支給額").ToString
                            sv給与社会保険8月1(z - 20).Text = DataTable9999999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(z - 20).Text = CInt(DataTable9999999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(z - 20).Text = DataTable99999999.Rows(z)("総支給額").ToString
                            sv給与社会保険9月1(z - 20).Text = DataTable99999999.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(z - 20).Text = CInt(DataTable99999999.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(z - 20).Text = DataTable3.Rows(z)("総支給額").ToString
                            sv給与社会保険10月1(z - 20).Text = DataTable3.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(z - 20).Text = CInt(DataTable3.Rows(z)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(z - 20).Text = DataTable4.Rows(z)("総支給額").ToString
                            sv給与社会保険11月1(z - 20).Text = DataTable4.Rows(z)("社会保険料控除額の合計").ToString
                            ' As on page two, November's tax is the stored text. On one grid line
                            ' the November box may therefore show decimal places while October and
                            ' December hold CInt's whole numbers.
                            sv給与所得税11月1(z - 20).Text = DataTable4.Rows(z)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(z - 20).Text = DataTable5.Rows(z)("総支給額").ToString
                            sv給与社会保険12月1(z - 20).Text = DataTable5.Rows(z)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(z - 20).Text = CInt(DataTable5.Rows(z)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("21～30の範囲に該当する人はいません。", , "該当者")

                ' With exactly 20 reference rows the test above fails, since 20 is not more than
                ' 20. This message then shows even though page two was full.
                Dim kk As Integer
                For kk = 0 To 9
                    sv氏名(kk).Text = ""
                Next kk

            End If

        End If
        If RadioButton4.Checked = True Then
            ' Page four loads when the reference month has more than 30 salary rows, taking
            ' at most rows 31 to 40.
            If DataTable1.Rows.Count > 30 Then
                ' With 38 reference rows Math.Min(38, 40) - 1 = 37, so a runs 30 to 37 into slots
                ' 0 to 7. Slots 8 and 9 keep the amounts of the page shown before, while their
                ' names come from the staff pass.
                For a = 30 To Math.Min(DataTable1.Rows.Count, 40) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(a)("整理番号").ToString) = a + 1 Then

                        ' Val reads characters up to the first one it cannot parse, so a January
                        ' gross stored as the text "12,000" would show 12 here. The other months
                        ' show such text unchanged.
                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(a - 30).Text = Val(DataTable2.Rows(a)("総支給額").ToString)
                            sv給与社会保険1月1(a - 30).Text = DataTable2.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(a - 30).Text = CInt(DataTable2.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(a - 30).Text = DataTable9.Rows(a)("総支給額").ToString
                            sv給与社会保険2月1(a - 30).Text = DataTable9.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(a - 30).Text = CInt(DataTable9.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(a - 30).Text = DataTable99.Rows(a)("総支給額").ToString
                            sv給与社会保険3月1(a - 30).Text = DataTable99.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(a - 30).Text = CInt(DataTable99.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(a - 30).Text = DataTable999.Rows(a)("総支給額").ToString
                            sv給与社会保険4月1(a - 30).Text = DataTable999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(a - 30).Text = CInt(DataTable999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(a - 30).Text = DataTable9999.Rows(a)("総支給額").ToString
                            sv給与社会保険5月1(a - 30).Text = DataTable9999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(a - 30).Text = CInt(DataTable9999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(a - 30).Text = DataTable99999.Rows(a)("総支給額").ToString
                            sv給与社会保険6月1(a - 30).Text = DataTable99999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(a - 30).Text = CInt(DataTable99999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(a - 30).Text = DataTable999999.Rows(a)("総支給額").ToString
                            sv給与社会保険7月1(a - 30).Text = DataTable999999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(a - 30).Text = CInt(DataTable999999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(a - 30).Text = DataTable9999999.Rows(a)("総支給額").ToString
                            sv給与社会保険8月1(a - 30).Text = DataTable9999999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(a - 30).Text = CInt(DataTable9999999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(a - 30).Text = DataTable99999999.Rows(a)("総支給額").ToString
                            sv給与社会保険9月1(a - 30).Text = DataTable99999999.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(a - 30).Text = CInt(DataTable99999999.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(a - 30).Text = DataTable3.Rows(a)("総支給額").ToString
                            sv給与社会保険10月1(a - 30).Text = DataTable3.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(a - 30).Text = CInt(DataTable3.Rows(a)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(a - 30).Text = DataTable4.Rows(a)("総支給額").ToString
                            sv給与社会保険11月1(a - 30).Text = DataTable4.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(a - 30).Text = DataTable4.Rows(a)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(a - 30).Text = DataTable5.Rows(a)("総支給額").ToString
                            sv給与社会保険12月1(a - 30).Text = DataTable5.Rows(a)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(a - 30).Text = CInt(DataTable5.Rows(a)("源泉所得税").ToString)
                        End If

                    End If
                Next
                合計1()
            Else : MsgBox("31～40の範囲に該当する人はいません。", , "該当者")

                ' Also taken with exactly 30 reference rows, although page three was then
                ' complete. The names are blanked, and the addresses and amounts already on screen
                ' remain.
                Dim ii As Integer
                For ii = 0 To 9
                    sv氏名(ii).Text = ""
                Next ii

            End If
        End If
        If RadioButton5.Checked = True Then
            ' Page five loads when the reference month has more than 40 salary rows, taking
            ' at most rows 41 to 50.
            If DataTable1.Rows.Count > 40 Then
                ' Exactly 50 reference rows give Math.Min(50, 50) - 1 = 49 and the full range 40
                ' to 49. 41 rows give only b = 40, which fills slot 0.
                For b = 40 To Math.Min(DataTable1.Rows.Count, 50) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(b)("整理番号").ToString) = b + 1 Then

                        ' Each month's block checks only that its table is not empty. With 45
                        ' reference rows but 42 March rows, b = 42 throws at March, after January
                        ' and February of that employee are written.
                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(b - 40).Text = Val(DataTable2.Rows(b)("総支給額").ToString)
                            sv給与社会保険1月1(b - 40).Text = DataTable2.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(b - 40).Text = CInt(DataTable2.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(b - 40).Text = DataTable9.Rows(b)("総支給額").ToString
                            sv給与社会保険2月1(b - 40).Text = DataTable9.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(b - 40).Text = CInt(DataTable9.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(b - 40).Text = DataTable99.Rows(b)("総支給額").ToString
                            sv給与社会保険3月1(b - 40).Text = DataTable99.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(b - 40).Text = CInt(DataTable99.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(b - 40).Text = DataTable999.Rows(b)("総支給額").ToString
                            sv給与社会保険4月1(b - 40).Text = DataTable999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(b - 40).Text = CInt(DataTable999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(b - 40).Text = DataTable9999.Rows(b)("総支給額").ToString
                            sv給与社会保険5月1(b - 40).Text = DataTable9999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(b - 40).Text = CInt(DataTable9999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(b - 40).Text = DataTable99999.Rows(b)("総支給額").ToString
                            sv給与社会保険6月1(b - 40).Text = DataTable99999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(b - 40).Text = CInt(DataTable99999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(b - 40).Text = DataTable999999.Rows(b)("総支給額").ToString
                            sv給与社会保険7月1(b - 40).Text = DataTable999999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(b - 40).Text = CInt(DataTable999999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(b - 40).Text = DataTable9999999.Rows(b)("総支給額").ToString
                            sv給与社会保険8月1(b - 40).Text = DataTable9999999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(b - 40).Text = CInt(DataTable9999999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(b - 40).Text = DataTable99999999.Rows(b)("総支給額").ToString
                            sv給与社会保険9月1(b - 40).Text = DataTable99999999.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(b - 40).Text = CInt(DataTable99999999.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(b - 40).Text = DataTable3.Rows(b)("総支給額").ToString
                            sv給与社会保険10月1(b - 40).Text = DataTable3.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(b - 40).Text = CInt(DataTable3.Rows(b)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(b - 40).Text = DataTable4.Rows(b)("総支給額").ToString
                            sv給与社会保険11月1(b - 40).Text = DataTable4.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(b - 40).Text = DataTable4.Rows(b)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(b - 40).Text = DataTable5.Rows(b)("総支給額").ToString
                            sv給与社会保険12月1(b - 40).Text = DataTable5.Rows(b)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(b - 40).Text = CInt(DataTable5.Rows(b)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("41～50の範囲に該当する人はいません。", , "該当者")

                ' With exactly 40 reference rows this branch is taken, because 40 is not more than
                ' 40.
                Dim jj As Integer
                For jj = 0 To 9
                    sv氏名(jj).Text = ""
                Next jj

            End If
        End If
        If RadioButton6.Checked = True Then
            ' Page six loads when the reference month has more than 50 salary rows, taking
            ' at most rows 51 to 60.
            If DataTable1.Rows.Count > 50 Then
                ' c indexes the staff list, the reference month and all twelve month tables at
                ' once. With 55 reference rows it runs from 50 to 54 into slots 0 to 4.
                For c = 50 To Math.Min(DataTable1.Rows.Count, 60) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(c)("整理番号").ToString) = c + 1 Then

                        ' Row 57 of each month table goes to slot 57 - 50 = 7, the eighth line of
                        ' page six.
                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(c - 50).Text = Val(DataTable2.Rows(c)("総支給額").ToString)
                            sv給与社会保険1月1(c - 50).Text = DataTable2.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(c - 50).Text = CInt(DataTable2.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(c - 50).Text = DataTable9.Rows(c)("総支給額").ToString
                            sv給与社会保険2月1(c - 50).Text = DataTable9.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(c - 50).Text = CInt(DataTable9.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(c - 50).Text = DataTable99.Rows(c)("総支給額").ToString
                            sv給与社会保険3月1(c - 50).Text = DataTable99.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(c - 50).Text = CInt(DataTable99.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(c - 50).Text = DataTable999.Rows(c)("総支給額").ToString
                            sv給与社会保険4月1(c - 50).Text = DataTable999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(c - 50).Text = CInt(DataTable999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(c - 50).Text = DataTable9999.Rows(c)("総支給額").ToString
                            sv給与社会保険5月1(c - 50).Text = DataTable9999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(c - 50).Text = CInt(DataTable9999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(c - 50).Text = DataTable99999.Rows(c)("総支給額").ToString
                            sv給与社会保険6月1(c - 50).Text = DataTable99999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(c - 50).Text = CInt(DataTable99999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(c - 50).Text = DataTable999999.Rows(c)("総支給額").ToString
                            sv給与社会保険7月1(c - 50).Text = DataTable999999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(c - 50).Text = CInt(DataTable999999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(c - 50).Text = DataTable9999999.Rows(c)("総支給額").ToString
                            sv給与社会保険8月1(c - 50).Text = DataTable9999999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(c - 50).Text = CInt(DataTable9999999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(c - 50).Text = DataTable99999999.Rows(c)("総支給額").ToString
                            sv給与社会保険9月1(c - 50).Text = DataTable99999999.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(c - 50).Text = CInt(DataTable99999999.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(c - 50).Text = DataTable3.Rows(c)("総支給額").ToString
                            sv給与社会保険10月1(c - 50).Text = DataTable3.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(c - 50).Text = CInt(DataTable3.Rows(c)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(c - 50).Text = DataTable4.Rows(c)("総支給額").ToString
                            sv給与社会保険11月1(c - 50).Text = DataTable4.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(c - 50).Text = DataTable4.Rows(c)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(c - 50).Text = DataTable5.Rows(c)("総支給額").ToString
                            sv給与社会保険12月1(c - 50).Text = DataTable5.Rows(c)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(c - 50).Text = CInt(DataTable5.Rows(c)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("51～60の範囲に該当する人はいません。", , "該当者")

                ' Reached whenever the reference month has 50 rows or fewer, however many staff
                ' rows exist.
                Dim hh As Integer
                For hh = 0 To 9
                    sv氏名(hh).Text = ""
                Next hh

            End If
        End If
        If RadioButton7.Checked = True Then
            ' Page seven loads when the reference month has more than 60 salary rows, taking
            ' at most rows 61 to 70.
            If DataTable1.Rows.Count > 60 Then
                ' With 61 reference rows only d = 60 runs, filling the first line. The other nine
                ' lines keep the amounts shown before.
                For d = 60 To Math.Min(DataTable1.Rows.Count, 70) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(d)("整理番号").ToString) = d + 1 Then

                        ' Page one and each later page repeat this month block with only the
                        ' offset changed. A change to how one month is copied has to be made in
                        ' every page block to keep the pages consistent.
                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(d - 60).Text = Val(DataTable2.Rows(d)("総支給額").ToString)
                            sv給与社会保険1月1(d - 60).Text = DataTable2.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(d - 60).Text = CInt(DataTable2.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(d - 60).Text = DataTable9.Rows(d)("総支給額").ToString
                            sv給与社会保険2月1(d - 60).Text = DataTable9.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(d - 60).Text = CInt(DataTable9.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(d - 60).Text = DataTable99.Rows(d)("総支給額").ToString
                            sv給与社会保険3月1(d - 60).Text = DataTable99.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(d - 60).Text = CInt(DataTable99.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(d - 60).Text = DataTable999.Rows(d)("総支給額").ToString
                            sv給与社会保険4月1(d - 60).Text = DataTable999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(d - 60).Text = CInt(DataTable999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(d - 60).Text = DataTable9999.Rows(d)("総支給額").ToString
                            sv給与社会保険5月1(d - 60).Text = DataTable9999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(d - 60).Text = CInt(DataTable9999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(d - 60).Text = DataTable99999.Rows(d)("総支給額").ToString
                            sv給与社会保険6月1(d - 60).Text = DataTable99999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(d - 60).Text = CInt(DataTable99999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(d - 60).Text = DataTable999999.Rows(d)("総支給額").ToString
                            sv給与社会保険7月1(d - 60).Text = DataTable999999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(d - 60).Text = CInt(DataTable999999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(d - 60).Text = DataTable9999999.Rows(d)("総支給額").ToString
                            sv給与社会保険8月1(d - 60).Text = DataTable9999999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(d - 60).Text = CInt(DataTable9999999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(d - 60).Text = DataTable99999999.Rows(d)("総支給額").ToString
                            sv給与社会保険9月1(d - 60).Text = DataTable99999999.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(d - 60).Text = CInt(DataTable99999999.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(d - 60).Text = DataTable3.Rows(d)("総支給額").ToString
                            sv給与社会保険10月1(d - 60).Text = DataTable3.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(d - 60).Text = CInt(DataTable3.Rows(d)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(d - 60).Text = DataTable4.Rows(d)("総支給額").ToString
                            sv給与社会保険11月1(d - 60).Text = DataTable4.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(d - 60).Text = DataTable4.Rows(d)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(d - 60).Text = DataTable5.Rows(d)("総支給額").ToString
                            sv給与社会保険12月1(d - 60).Text = DataTable5.Rows(d)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(d - 60).Text = CInt(DataTable5.Rows(d)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("61～70の範囲に該当する人はいません。", , "該当者")

                ' Also taken when the reference month has exactly 60 rows.
                Dim ff As Integer
                For ff = 0 To 9
                    sv氏名(ff).Text = ""
                Next ff
            End If
        End If

        If RadioButton8.Checked = True Then
            ' Page eight loads when the reference month has more than 70 salary rows, taking
            ' at most rows 71 to 80.
            If DataTable1.Rows.Count > 70 Then
                ' With 80 or more reference rows Math.Min(..., 80) - 1 = 79, so e covers 70 to 79
                ' and all ten lines.
                For e = 70 To Math.Min(DataTable1.Rows.Count, 80) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(e)("整理番号").ToString) = e + 1 Then

                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(e - 70).Text = Val(DataTable2.Rows(e)("総支給額").ToString)
                            sv給与社会保険1月1(e - 70).Text = DataTable2.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(e - 70).Text = CInt(DataTable2.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(e - 70).Text = DataTable9.Rows(e)("総支給額").ToString
                            sv給与社会保険2月1(e - 70).Text = DataTable9.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(e - 70).Text = CInt(DataTable9.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(e - 70).Text = DataTable99.Rows(e)("総支給額").ToString
                            sv給与社会保険3月1(e - 70).Text = DataTable99.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(e - 70).Text = CInt(DataTable99.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(e - 70).Text = DataTable999.Rows(e)("総支給額").ToString
                            sv給与社会保険4月1(e - 70).Text = DataTable999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(e - 70).Text = CInt(DataTable999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(e - 70).Text = DataTable9999.Rows(e)("総支給額").ToString
                            sv給与社会保険5月1(e - 70).Text = DataTable9999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(e - 70).Text = CInt(DataTable9999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(e - 70).Text = DataTable99999.Rows(e)("総支給額").ToString
                            sv給与社会保険6月1(e - 70).Text = DataTable99999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(e - 70).Text = CInt(DataTable99999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(e - 70).Text = DataTable999999.Rows(e)("総支給額").ToString
                            sv給与社会保険7月1(e - 70).Text = DataTable999999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(e - 70).Text = CInt(DataTable999999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(e - 70).Text = DataTable9999999.Rows(e)("総支給額").ToString
                            sv給与社会保険8月1(e - 70).Text = DataTable9999999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(e - 70).Text = CInt(DataTable9999999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(e - 70).Text = DataTable99999999.Rows(e)("総支給額").ToString
                            sv給与社会保険9月1(e - 70).Text = DataTable99999999.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(e - 70).Text = CInt(DataTable99999999.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(e - 70).Text = DataTable3.Rows(e)("総支給額").ToString
                            sv給与社会保険10月1(e - 70).Text = DataTable3.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(e - 70).Text = CInt(DataTable3.Rows(e)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(e - 70).Text = DataTable4.Rows(e)("総支給額").ToString
                            sv給与社会保険11月1(e - 70).Text = DataTable4.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(e - 70).Text = DataTable4.Rows(e)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(e - 70).Text = DataTable5.Rows(e)("総支給額").ToString
                            sv給与社会保険12月1(e - 70).Text = DataTable5.Rows(e)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(e - 70).Text = CInt(DataTable5.Rows(e)("源泉所得税").ToString)
                        End If
                    End If
                Next

                合計1()
            Else : MsgBox("71～80の範囲に該当する人はいません。", , "該当者")

                ' gg is declared again. Each Dim sits in its own Else block, so the declarations
                ' belong to separate scopes and do not clash.
                Dim gg As Integer
                For gg = 0 To 9
                    sv氏名(gg).Text = ""
                Next gg
            End If

        End If

        If RadioButton9.Checked = True Then
            ' Page nine loads when the reference month has more than 80 salary rows, taking
            ' at most rows 81 to 90.
            If DataTable1.Rows.Count > 80 Then
                ' With 84 reference rows f runs from 80 to 83 into slots 0 to 3. The staff list
                ' then needs at least 84 rows, or DataTable10.Rows(f) throws.
                For f = 80 To Math.Min(DataTable1.Rows.Count, 90) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(f)("整理番号").ToString) = f + 1 Then

                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(f - 80).Text = Val(DataTable2.Rows(f)("総支給額").ToString)
                            sv給与社会保険1月1(f - 80).Text = DataTable2.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(f - 80).Text = CInt(DataTable2.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(f - 80).Text = DataTable9.Rows(f)("総支給額").ToString
                            sv給与社会保険2月1(f - 80).Text = DataTable9.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(f - 80).Text = CInt(DataTable9.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(f - 80).Text = DataTable99.Rows(f)("総支給額").ToString
                            sv給与社会保険3月1(f - 80).Text = DataTable99.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(f - 80).Text = CInt(DataTable99.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(f - 80).Text = DataTable999.Rows(f)("総支給額").ToString
                            sv給与社会保険4月1(f - 80).Text = DataTable999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(f - 80).Text = CInt(DataTable999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(f - 80).Text = DataTable9999.Rows(f)("総支給額").ToString
                            sv給与社会保険5月1(f - 80).Text = DataTable9999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(f - 80).Text = CInt(DataTable9999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(f - 80).Text = DataTable99999.Rows(f)("総支給額").ToString
                            sv給与社会保険6月1(f - 80).Text = DataTable99999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(f - 80).Text = CInt(DataTable99999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(f - 80).Text = DataTable999999.Rows(f)("総支給額").ToString
                            sv給与社会保険7月1(f - 80).Text = DataTable999999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(f - 80).Text = CInt(DataTable999999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(f - 80).Text = DataTable9999999.Rows(f)("総支給額").ToString
                            sv給与社会保険8月1(f - 80).Text = DataTable9999999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(f - 80).Text = CInt(DataTable9999999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(f - 80).Text = DataTable99999999.Rows(f)("総支給額").ToString
                            sv給与社会保険9月1(f - 80).Text = DataTable99999999.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(f - 80).Text = CInt(DataTable99999999.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(f - 80).Text = DataTable3.Rows(f)("総支給額").ToString
                            sv給与社会保険10月1(f - 80).Text = DataTable3.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(f - 80).Text = CInt(DataTable3.Rows(f)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(f - 80).Text = DataTable4.Rows(f)("総支給額").ToString
                            sv給与社会保険11月1(f - 80).Text = DataTable4.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(f - 80).Text = DataTable4.Rows(f)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(f - 80).Text = DataTable5.Rows(f)("総支給額").ToString
                            sv給与社会保険12月1(f - 80).Text = DataTable5.Rows(f)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(f - 80).Text = CInt(DataTable5.Rows(f)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("81～90の範囲に該当する人はいません。", , "該当者")

                ' Another gg in its own Else block. Only the ten name boxes are cleared.
                Dim gg As Integer
                For gg = 0 To 9
                    sv氏名(gg).Text = ""
                Next gg

            End If

        End If

        If RadioButton10.Checked = True Then
            ' Page ten loads when the reference month has more than 90 salary rows, taking at
            ' most rows 91 to 100.
            If DataTable1.Rows.Count > 90 Then
                ' With 130 reference rows Math.Min(130, 100) - 1 = 99, so rows 100 to 129 of the
                ' reference month never reach the grid, even though they count toward the test
                ' above.
                For g = 90 To Math.Min(DataTable1.Rows.Count, 100) - 1
                    '    'メインフォームにデータをセットする処理
                    If Val(DataTable10.Rows(g)("整理番号").ToString) = g + 1 Then

                        If DataTable2.Rows.Count > 0 Then
                            sv給与1月1(g - 90).Text = Val(DataTable2.Rows(g)("総支給額").ToString)
                            sv給与社会保険1月1(g - 90).Text = DataTable2.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税1月1(g - 90).Text = CInt(DataTable2.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable9.Rows.Count > 0 Then
                            sv給与2月1(g - 90).Text = DataTable9.Rows(g)("総支給額").ToString
                            sv給与社会保険2月1(g - 90).Text = DataTable9.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税2月1(g - 90).Text = CInt(DataTable9.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable99.Rows.Count > 0 Then
                            sv給与3月1(g - 90).Text = DataTable99.Rows(g)("総支給額").ToString
                            sv給与社会保険3月1(g - 90).Text = DataTable99.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税3月1(g - 90).Text = CInt(DataTable99.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable999.Rows.Count > 0 Then
                            sv給与4月1(g - 90).Text = DataTable999.Rows(g)("総支給額").ToString
                            sv給与社会保険4月1(g - 90).Text = DataTable999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税4月1(g - 90).Text = CInt(DataTable999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable9999.Rows.Count > 0 Then
                            sv給与5月1(g - 90).Text = DataTable9999.Rows(g)("総支給額").ToString
                            sv給与社会保険5月1(g - 90).Text = DataTable9999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税5月1(g - 90).Text = CInt(DataTable9999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable99999.Rows.Count > 0 Then
                            sv給与6月1(g - 90).Text = DataTable99999.Rows(g)("総支給額").ToString
                            sv給与社会保険6月1(g - 90).Text = DataTable99999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税6月1(g - 90).Text = CInt(DataTable99999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable999999.Rows.Count > 0 Then
                            sv給与7月1(g - 90).Text = DataTable999999.Rows(g)("総支給額").ToString
                            sv給与社会保険7月1(g - 90).Text = DataTable999999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税7月1(g - 90).Text = CInt(DataTable999999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable9999999.Rows.Count > 0 Then
                            sv給与8月1(g - 90).Text = DataTable9999999.Rows(g)("総支給額").ToString
                            sv給与社会保険8月1(g - 90).Text = DataTable9999999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税8月1(g - 90).Text = CInt(DataTable9999999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable99999999.Rows.Count > 0 Then
                            sv給与9月1(g - 90).Text = DataTable99999999.Rows(g)("総支給額").ToString
                            sv給与社会保険9月1(g - 90).Text = DataTable99999999.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税9月1(g - 90).Text = CInt(DataTable99999999.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable3.Rows.Count > 0 Then
                            sv給与10月1(g - 90).Text = DataTable3.Rows(g)("総支給額").ToString
                            sv給与社会保険10月1(g - 90).Text = DataTable3.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税10月1(g - 90).Text = CInt(DataTable3.Rows(g)("源泉所得税").ToString)
                        End If
                        If DataTable4.Rows.Count > 0 Then
                            sv給与11月1(g - 90).Text = DataTable4.Rows(g)("総支給額").ToString
                            sv給与社会保険11月1(g - 90).Text = DataTable4.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税11月1(g - 90).Text = DataTable4.Rows(g)("源泉所得税").ToString
                        End If
                        If DataTable5.Rows.Count > 0 Then
                            sv給与12月1(g - 90).Text = DataTable5.Rows(g)("総支給額").ToString
                            sv給与社会保険12月1(g - 90).Text = DataTable5.Rows(g)("社会保険料控除額の合計").ToString
                            sv給与所得税12月1(g - 90).Text = CInt(DataTable5.Rows(g)("源泉所得税").ToString)
                        End If

                    End If
                Next

                合計1()
            Else : MsgBox("91～100の範囲に該当する人はいません。", , "該当者")

                ' Taken whenever the reference month has 90 rows or fewer.
                Dim mm As Integer
                For mm = 0 To 9
                    sv氏名(mm).Text = ""
                Next mm

            End If

        End If


        ' Reached only when every query and conversion above succeeded. The cursor is reset here
        ' explicitly rather than left until the form next processes messages.
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

End Class
