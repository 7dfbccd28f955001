' Fills the second page of a ten-row bonus list with staff 41 to 50, then works out each person's
' bonus deductions and net pay. The click handler turns the month chosen in 登録.cbo実施年月 into a
' period key. It reads the staff, basic data and that period's bonus rows from one Jet database.
' After skipping the first 40 rows, it pairs them with the screen rows by position alone. For each
' bonus row it reads a salary month, picks a withholding rate from the grid on 賞与計算関連 by
' dependants count, and chains the screen boxes from total pay through insurance and tax to net
' pay. Later boxes read the text written into earlier ones, so the steps must stay in this order.
Imports System.Data.OleDb
Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each click of RadioButton5 and does everything in one pass: period key, then three
    ''' table loads, then control arrays, then the fill. It keeps no fields of its own. Some boxes
    ''' it reads, such as 賞与額, 健康保険料 and 介護保険料, are never written here, so their current screen text
    ''' feeds the results.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        ' １．変数、初期設定
        Dim cn賞与一覧 As OleDb.OleDbConnection
        ' All three adapters share the one connection: staff in 整理番号 order, basic data in WoID
        ' order, and this period's bonus rows joined to staff names.
        Dim adp実施者賞与一覧, adp基本賞与一覧, adp賞与賞与一覧 As OleDbDataAdapter
        ' Each table is loaded once per click and then read only by row position, from index 40
        ' upward, never by key.
        Dim ds実施者賞与一覧, ds基本賞与一覧, ds賞与賞与一覧 As DataTable
        ' i walks the staff rows, j the basic-data rows and k the bonus rows; k is reused by two
        ' separate loops that have the same bound.
        Dim i, j, k As Integer

        ' ２．支給年月変換関係
        Dim strWareki実施年月 As String
        '　支給年月を支払年月に変える。
        '　１２月から６月は、支給年月に１引く。
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Strings.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            ' Months 8, 9 and 10 take this year's July period; the number after H is Year(Now)
            ' minus 1988, one more than in the Else branch.
            strWareki実施年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            ' Every other month first gets last year's July key here; the two tests below may
            ' still replace it.
            strWareki実施年月 = "H" & Year(Now) - 1989 & ".07"
        End If

        ' Val of a blank or non-numeric tail is 0, so such input also lands here and selects
        ' December of last year, in the same "H" form. The resulting text has to match 支給年月
        ' exactly, or the bonus query returns no rows.
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            ' A chosen text ending in 03, for example, fails the first test, gets last year's .07
            ' key above, and is replaced here by last year's .12 key.
            strWareki実施年月 = "H" & Year(Now) - 1989 & ".12"
        End If

        ' This test runs after the other two and overrides them for months 6, 7, 11 and 12. In
        ' those months the chosen month itself is used, or this year's bonus period when the
        ' chosen year is this year.
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 7 _
            Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid returns text, and adding 1988 makes VB convert it to a number. A second or third
            ' character that is not a digit throws InvalidCastException. The period is the one 保存
            ' writes: ".07" up to October, ".12" in November and December.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                ' The year compared is the two characters after the first, so a text of the form
                ' Hyy.mm is expected; when yy is the current year the key comes from today's
                ' month, not from mm.
                strWareki実施年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                ' For any other year the chosen text itself becomes the key, month included, so a
                ' chosen month of 06 searches for a 支給年月 ending in .06 rather than .07.
                strWareki実施年月 = 登録.cbo実施年月.Text
            End If
        End If

        ' ３．テーブル呼び出し
        'データベースに接続する
        cn賞与一覧 = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")


        'データアダプタを作成する
        'データアダプタにSQL文字列を与える。
        adp実施者賞与一覧 = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn賞与一覧)
        ' Its rows are paired by position with staff ordered by 整理番号, so they come in WoID order.
        ' The Jet 4.0 OLE DB provider named in the connection string loads only into a 32-bit
        ' process.
        adp基本賞与一覧 = New OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", cn賞与一覧)
        ' Because of the inner join, bonus rows whose WoID has no staff row are left out, and
        ' staff without a bonus row for the period have no row here. The loops below still match
        ' rows to screen lines by index alone.
        adp賞与賞与一覧 = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn賞与一覧)
        ' OleDb binds ? placeholders by position, not by name, so this one value fills the single
        ' ? in the WHERE clause.
        adp賞与賞与一覧.SelectCommand.Parameters.AddWithValue("?", strWareki実施年月)

        'データセットを作成する
        ds実施者賞与一覧 = New Data.DataTable
        ds基本賞与一覧 = New Data.DataTable
        ds賞与賞与一覧 = New Data.DataTable

        'データアダプタからデータセットに抽出する
        adp実施者賞与一覧.Fill(ds実施者賞与一覧)
        adp基本賞与一覧.Fill(ds基本賞与一覧)
        ' If no 賞与 row carries this period key, this table stays empty and both k loops run zero
        ' times, leaving the check boxes and all computed boxes as they were.
        adp賞与賞与一覧.Fill(ds賞与賞与一覧)


        '４．コントロールの配列化
        'テキストボックスの配列化
        Dim arr氏名(9), arr扶養家族数(9), arr少額減価償却資産等(9), arr前月の課税対象額(9), arr課税対象額に対する所得税率(9), arr賞与額(9), arr賞与及び諸手当の合計(9) As TextBox
        ' A bound of 9 gives ten slots, 0 to 9, one per screen row, so screen row n sits at index
        ' n-1. Every array here except arr氏名 is replaced below by a ten-element literal, as is
        ' arr介護保険該当, whose declaration has eleven slots.
        Dim arr総支給額(9), arr健康保険料(9), arr介護保険料(9), arr厚生年金保険料(9), arr雇用保険料(9), arr社会保険料調整額(9), arr社会保険料控除額の合計(9), arr課税対象額(9) As TextBox
        Dim arr源泉所得税(9), arr住民税(9), arr税金等控除額の合計(9), arr総控除額(9), arr税還付(9), arr年末調整不足額(9), arr差引支給額(9) As TextBox
        'チェックボックスの配列化
        Dim arr健康保険厚生年金(9), arr介護保険該当(10), arr雇用保険に加入(9) As CheckBox

        ' arr氏名 is filled slot by slot instead of with a literal; slot i holds the txt氏名 box
        ' numbered i+1, the same mapping the literals use.
        arr氏名(0) = txt氏名1
        arr氏名(1) = txt氏名2
        arr氏名(2) = txt氏名3
        arr氏名(3) = txt氏名4
        arr氏名(4) = txt氏名5
        arr氏名(5) = txt氏名6
        arr氏名(6) = txt氏名7
        arr氏名(7) = txt氏名8
        arr氏名(8) = txt氏名9
        arr氏名(9) = txt氏名10

        ' Each literal lists its controls 1 to 10 in order, so index k addresses screen row k+1 in
        ' every array; reordering a list would send values to the wrong row.
        arr健康保険厚生年金 = New CheckBox() {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5 _
                                    , chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        arr介護保険該当 = New CheckBox() {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5 _
                                    , chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}
        arr雇用保険に加入 = New CheckBox() {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5 _
                                    , chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        arr扶養家族数 = New TextBox() {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5 _
                                     , txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        ' These boxes are written only in the July and December branches, and they are the amount
        ' the rate lookup compares against the grid.
        arr前月の課税対象額 = New TextBox() {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5 _
                                    , txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        ' These boxes receive the percent chosen from the grid and are read again at the
        ' withholding step.
        arr課税対象額に対する所得税率 = New TextBox() {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5 _
                                    , txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        ' The 賞与額 boxes are inputs only: this method reads them but never writes them.
        arr賞与額 = New TextBox() {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5 _
                                    , txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        arr賞与及び諸手当の合計 = New TextBox() {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5 _
                                    , txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        ' This array holds the txtその他の非課税分 boxes; their value is added into 総支給額 but not into
        ' 課税対象額.
        arr少額減価償却資産等 = New TextBox() {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5 _
                                    , txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        arr総支給額 = New TextBox() {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5 _
                                    , txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        arr健康保険料 = New TextBox() {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5 _
                                    , txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        arr介護保険料 = New TextBox() {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5 _
                                    , txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        arr厚生年金保険料 = New TextBox() {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5 _
                                    , txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        arr雇用保険料 = New TextBox() {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5 _
                                    , txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        arr社会保険料調整額 = New TextBox() {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5 _
                                    , txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        arr社会保険料控除額の合計 = New TextBox() {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5 _
                                    , txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        arr課税対象額 = New TextBox() {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5 _
                                    , txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        arr源泉所得税 = New TextBox() {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5 _
                                    , txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        arr住民税 = New TextBox() {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5 _
                                    , txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        arr税金等控除額の合計 = New TextBox() {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5 _
                                    , txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        arr総控除額 = New TextBox() {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5 _
                                    , txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        arr税還付 = New TextBox() {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5 _
                                    , txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        arr年末調整不足額 = New TextBox() {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5 _
                                    , txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        ' No index check is made on these arrays; the Math.Min cap of 50 below keeps every loop
        ' index at 9 or less, which fits the ten slots.
        arr差引支給額 = New TextBox() {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5 _
                                    , txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}

        ' Index 40 is the 41st row, shown on screen row 1, so this page runs only when there are
        ' more than 40 staff. Any other count goes to the message at the end.
        If ds実施者賞与一覧.Rows.Count > 40 Then
            ' The page fills only while RadioButton5 is checked; otherwise the handler ends
            ' without filling anything and without the message.
            If RadioButton5.Checked = True Then
                ' Math.Min caps the data index at 49, so i runs 0 to Min(count,50)-41. With 45
                ' staff, Min gives 45 and i runs 0 to 4: staff rows 40 to 44 go to screen rows 1
                ' to 5, and rows 6 to 10 keep the names they showed before. With 60 staff, i runs
                ' 0 to 9 and staff past the 50th are not shown.
                For i = 0 To Math.Min(ds実施者賞与一覧.Rows.Count, 50) - 41
                    ' ToString turns a null 氏名 into empty text rather than failing.
                    arr氏名(i).Text = ds実施者賞与一覧(i + 40).Item("氏名").ToString
                Next

                ' This loop takes its bound from the 基本データ row count. If that table has 40 rows or
                ' fewer, it runs zero times and the dependants boxes keep their earlier text,
                ' which the rate lookup reads later.
                For j = 0 To Math.Min(ds基本賞与一覧.Rows.Count, 50) - 41

                    ' A null 扶養家族数 becomes empty text, and an empty box later fails the numeric
                    ' comparisons with 0 to 7 and raises InvalidCastException.
                    arr扶養家族数(j).Text = ds基本賞与一覧(j + 40).Item("扶養家族数").ToString

                Next

                ' Bounded by the bonus row count, so when there are fewer bonus rows than staff,
                ' some screen rows get a name but no check marks.
                For k = 0 To Math.Min(ds賞与賞与一覧.Rows.Count, 50) - 41
                    ' Each flag is compared with True. A Yes/No column reads as Boolean, but a
                    ' null value cannot take part in the comparison and raises
                    ' InvalidCastException.
                    If ds賞与賞与一覧(k + 40).Item("健康保険厚生年金の加入") = True Then
                        ' Both branches set the box, so a row's check mark always reflects this
                        ' period's data rather than the previous click.
                        arr健康保険厚生年金(k).Checked = True
                    Else
                        arr健康保険厚生年金(k).Checked = False
                    End If
                    ' This flag sets only the check box; the 介護保険料 amount summed later comes from
                    ' that box's existing text.
                    If ds賞与賞与一覧(k + 40).Item("介護保険40歳以上65歳未満に該当") = True Then
                        arr介護保険該当(k).Checked = True
                    Else
                        arr介護保険該当(k).Checked = False
                    End If
                    ' The 雇用保険 check set here decides, in the second k loop, whether 雇用保険料 is
                    ' charged, so this loop must finish before that one starts.
                    If ds賞与賞与一覧(k + 40).Item("雇用保険の加入") = True Then
                        arr雇用保険に加入(k).Checked = True
                    Else
                        arr雇用保険に加入(k).Checked = False
                    End If

                Next

                ' For文により該当職員の数を取得する
                For k = 0 To Math.Min(ds賞与賞与一覧.Rows.Count, 50) - 41

                    '「賞与」
                    If 実施月.Text = "7月度" Then
                        ' This branch runs only when 実施月 shows exactly 7月度; with any other text,
                        ' 前月の課税対象額 keeps its earlier text. The 給与 query is built and run again for
                        ' every k, one database round trip per screen row.
                        Dim ds給与賞与2 As DataTable
                        Dim adp給与賞与2 As OleDbDataAdapter

                        ' Unlike the bonus query, this one has no join, so every 給与 row for the
                        ' month counts toward position k+40.
                        adp給与賞与2 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn賞与一覧)
                        ' The key takes the year digits from the chosen text and fixes the month,
                        ' so Hyy.mm gives Hyy.07. It does not use strWareki実施年月, so for months 8
                        ' to 10 of another year the two keys differ.
                        adp給与賞与2.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                        ds給与賞与2 = New Data.DataTable

                        adp給与賞与2.Fill(ds給与賞与2)

                        ' Row k+40 of the salary month is paired with screen row k+1 by position;
                        ' with fewer than k+41 salary rows this index throws. Example: 総支給額 320000
                        ' and 社会保険料控除額の合計 47000 give 273000. Val reads a null field's empty text
                        ' as 0.
                        arr前月の課税対象額(k).Text = Val(ds給与賞与2(k + 40).Item("総支給額").ToString) - Val(ds給与賞与2(k + 40).Item("社会保険料控除額の合計").ToString)
                    End If

                    ' Same steps as the July branch with a .12 key; if 実施月 shows neither text,
                    ' neither query runs.
                    If 実施月.Text = "12月度" Then
                        Dim ds給与賞与3 As DataTable
                        Dim adp給与賞与3 As OleDbDataAdapter

                        adp給与賞与3 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn賞与一覧)
                        adp給与賞与3.SelectCommand.Parameters.AddWithValue("?", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")
                        ds給与賞与3 = New Data.DataTable

                        adp給与賞与3.Fill(ds給与賞与3)

                        ' The December result overwrites the box the same way, with nothing
                        ' clearing it first.
                        arr前月の課税対象額(k).Text = Val(ds給与賞与3(k + 40).Item("総支給額").ToString) - Val(ds給与賞与3(k + 40).Item("社会保険料控除額の合計").ToString)
                    End If


                    '賞与関連２，課税対象額を求める(小数点以下を四捨五入する)(Round),Int関数(小数点以下を切り捨て）


                    If arr扶養家族数(k).Text = 0 Then
                        ' Zero dependants. The If above compares the 扶養家族数 text with a number,
                        ' which converts the text; empty or non-numeric text throws there. Counts
                        ' above 7 match none of the eight blocks and leave the rate box unchanged.
                        ' The grid belongs to the 賞与計算関連 form and must already hold its rows.
                        Dim dg賞与Ａ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        ' Row 0 has only an upper bound, in column 2, and an amount below it gets
                        ' rate 0. Grid values are in thousands, hence the *1000. Int drops any
                        ' fraction of the amount before comparing.
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(0).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        ' Each later row r is a half-open band from column 1 (inclusive) to column
                        ' 2 (exclusive). Example: if row 1 held 68 and 79, an amount of 70000 lies
                        ' in [68000, 79000) and gets 2.042.
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(1).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(1).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        ' The tests are separate Ifs and all of them run; if bands overlapped the
                        ' last match would win, and an amount in a gap between bands would match
                        ' none and leave the box as it was.
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(2).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(2).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(3).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(3).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(4).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(4).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(5).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(5).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(6).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(6).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(7).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(7).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(8).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(8).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(9).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(9).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(10).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(10).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(11).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(11).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(12).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(12).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(13).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(13).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(14).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(14).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(15).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(15).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(16).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(16).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        ' Rates are percents, since the withholding step divides by 100; 35.735
                        ' therefore takes 0.35735 of the taxable amount.
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(17).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(17).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(18).Cells(1).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ａ.Rows(18).Cells(2).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        ' Row 19 has only a lower bound, so any amount from there up takes the top
                        ' rate; the grid must have at least 20 rows or Rows(19) throws.
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ａ.Rows(19).Cells(1).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        ' Setting the local to Nothing only drops this reference; the grid on the
                        ' other form is left as it is.
                        dg賞与Ａ = Nothing
                    End If

                    ' One dependant: the same 20 rows, with the bounds two columns to the right in
                    ' columns 3 and 4. In general, n dependants use column 2n+1 as the lower bound
                    ' and 2n+2 as the upper, so n = 7 reads columns 15 and 16.
                    If arr扶養家族数(k).Text = 1 Then
                        Dim dg賞与Ｂ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(0).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(1).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(1).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(2).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(2).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(3).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(3).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(4).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(4).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(5).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(5).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(6).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(6).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(7).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(7).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(8).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(8).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(9).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(9).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(10).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(10).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(11).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(11).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(12).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(12).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(13).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(13).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(14).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(14).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(15).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(15).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(16).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(16).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(17).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(17).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(18).Cells(3).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｂ.Rows(18).Cells(4).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｂ.Rows(19).Cells(3).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｂ = Nothing
                    End If

                    ' Two dependants read columns 5 and 6, with the same rates and the same band
                    ' rules.
                    If arr扶養家族数(k).Text = 2 Then
                        Dim dg賞与Ｃ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(0).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(1).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(1).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(2).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(2).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(3).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(3).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(4).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(4).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(5).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(5).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(6).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(6).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(7).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(7).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(8).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(8).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(9).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(9).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(10).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(10).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(11).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(11).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(12).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(12).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(13).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(13).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(14).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(14).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(15).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(15).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(16).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(16).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(17).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(17).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(18).Cells(5).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｃ.Rows(18).Cells(6).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｃ.Rows(19).Cells(5).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｃ = Nothing
                    End If

                    ' Three dependants read columns 7 and 8.
                    If arr扶養家族数(k).Text = 3 Then
                        Dim dg賞与Ｄ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(0).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(1).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(1).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(2).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(2).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(3).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(3).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(4).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(4).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(5).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(5).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(6).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(6).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(7).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(7).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(8).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(8).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(9).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(9).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(10).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(10).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(11).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(11).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(12).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(12).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(13).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(13).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(14).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(14).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(15).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(15).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(16).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(16).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(17).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(17).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(18).Cells(7).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｄ.Rows(18).Cells(8).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｄ.Rows(19).Cells(7).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｄ = Nothing
                    End If

                    ' Four dependants read columns 9 and 10.
                    If arr扶養家族数(k).Text = 4 Then
                        Dim dg賞与Ｅ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(0).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(1).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(1).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(2).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(2).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(3).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(3).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(4).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(4).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(5).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(5).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(6).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(6).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(7).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(7).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(8).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(8).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(9).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(9).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(10).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(10).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(11).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(11).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(12).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(12).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(13).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(13).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(14).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(14).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(15).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(15).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(16).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(16).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(17).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(17).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(18).Cells(9).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｅ.Rows(18).Cells(10).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｅ.Rows(19).Cells(9).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｅ = Nothing
                    End If

                    ' Five dependants read columns 11 and 12.
                    If arr扶養家族数(k).Text = 5 Then
                        Dim dg賞与Ｆ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(0).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(1).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(1).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(2).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(2).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(3).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(3).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(4).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(4).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(5).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(5).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(6).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(6).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(7).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(7).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(8).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(8).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(9).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(9).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(10).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(10).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(11).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(11).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(12).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(12).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(13).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(13).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(14).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(14).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(15).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(15).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(16).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(16).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(17).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(17).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(18).Cells(11).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｆ.Rows(18).Cells(12).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｆ.Rows(19).Cells(11).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｆ = Nothing
                    End If

                    ' Six dependants read columns 13 and 14.
                    If arr扶養家族数(k).Text = 6 Then
                        Dim dg賞与Ｇ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(0).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(1).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(1).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(2).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(2).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(3).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(3).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(4).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(4).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(5).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(5).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(6).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(6).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(7).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(7).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(8).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(8).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(9).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(9).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(10).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(10).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(11).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(11).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(12).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(12).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(13).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(13).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(14).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(14).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(15).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(15).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(16).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(16).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(17).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(17).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(18).Cells(13).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｇ.Rows(18).Cells(14).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｇ.Rows(19).Cells(13).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｇ = Nothing
                    End If

                    ' Seven dependants read columns 15 and 16; this is the last block, so no rate
                    ' is chosen for eight or more.
                    If arr扶養家族数(k).Text = 7 Then
                        Dim dg賞与Ｈ As DataGridView = 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                        If Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(0).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 0
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(1).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(1).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 2.042
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(2).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(2).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 4.084
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(3).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(3).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 6.126
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(4).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(4).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 8.168
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(5).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(5).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 10.21
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(6).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(6).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 12.252
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(7).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(7).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 14.294
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(8).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(8).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 16.336
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(9).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(9).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 18.378
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(10).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(10).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 20.42
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(11).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(11).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 22.462
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(12).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(12).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 24.504
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(13).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(13).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 26.546
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(14).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(14).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 28.588
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(15).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(15).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 30.63
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(16).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(16).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 32.672
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(17).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(17).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 35.735
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(18).Cells(15).Value * 1000 And Int(arr前月の課税対象額(k).Text) < dg賞与Ｈ.Rows(18).Cells(16).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 38.798
                        If Int(arr前月の課税対象額(k).Text) >= dg賞与Ｈ.Rows(19).Cells(15).Value * 1000 Then arr課税対象額に対する所得税率(k).Text = 40.84
                        dg賞与Ｈ = Nothing
                    End If


                    '「賞与」
                    arr賞与及び諸手当の合計(k).Text = arr賞与額(k).Text
                    ' Worked example for the steps below: 賞与額 300000, copied into 賞与及び諸手当の合計, plus
                    ' その他の非課税分 5000, gives 総支給額 305000.
                    arr総支給額(k).Text = Val(arr賞与及び諸手当の合計(k).Text) + Val(arr少額減価償却資産等(k).Text)

                    ' Only the first row's 厚生年金保険料率 is used; an empty 給与賞与年調関連 table makes the (0)
                    ' index below throw.
                    Dim adp厚生年金保険料率 As OleDbDataAdapter
                    Dim ds厚生年金保険料率 As DataTable


                    'データアダプタを作成する
                    'データアダプタにSQL文字列を与える。
                    adp厚生年金保険料率 = New OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", cn賞与一覧)

                    'データセットを作成する
                    ds厚生年金保険料率 = New Data.DataTable

                    'データアダプタからデータセットに抽出する
                    adp厚生年金保険料率.Fill(ds厚生年金保険料率)

                    ' Because / is floating-point division, the /1000*1000 pair cancels. The bonus
                    ' is multiplied by the percent rate and halved, and Int truncates the result.
                    ' Example: 300000 at rate 18.3 gives 300000*18.3/100/2 = 27450; 300500 gives
                    ' 27495.75, stored as 27495.
                    arr厚生年金保険料(k).Text = Int(Val(arr賞与額(k).Text) / 1000 * 1000 * Val(ds厚生年金保険料率(0).Item("厚生年金保険料率").ToString) / 100 / 2)

                    ' This check was set from this period's 雇用保険の加入 flag in the first k loop.
                    If arr雇用保険に加入(k).Checked = True Then
                        ' Six per 1000 of 総支給額, with no rounding: 305000 gives 1830, but 305123
                        ' gives 1830.738, and that fraction carries on into the totals.
                        arr雇用保険料(k).Text = Val(arr総支給額(k).Text) * 6 / 1000
                    Else
                        ' Not enrolled gives the text 0, so the Val sums below read it as zero.
                        arr雇用保険料(k).Text = 0
                    End If

                    ' The adjustment is fixed at 0 and is not part of the sum below.
                    arr社会保険料調整額(k).Text = 0

                    ' 健康保険料 and 介護保険料 are not computed in this method, so their current text is
                    ' summed, with blank counting as 0. Example: 14850 + 0 + 27450 + 1830 = 44130.
                    arr社会保険料控除額の合計(k).Text = Val(arr健康保険料(k).Text) + Val(arr介護保険料(k).Text) _
            + Val(arr厚生年金保険料(k).Text) + Val(arr雇用保険料(k).Text)

                    ' その他の非課税分 is left out here, so 課税対象額 starts from the bonus total: 300000 -
                    ' 44130 = 255870.
                    arr課税対象額(k).Text = Val(arr賞与及び諸手当の合計(k).Text) - Val(arr社会保険料控除額の合計(k).Text)

                    If IsDBNull(arr課税対象額に対する所得税率(k).Text) = False Then

                        ' The rate box holds a percent, so it is divided by 100 with no rounding:
                        ' 255870 * 4.084 / 100 = 10449.7308. An empty rate box gives Val 0 and
                        ' therefore no tax.
                        arr源泉所得税(k).Text = Val(arr課税対象額(k).Text) * Val(arr課税対象額に対する所得税率(k).Text) / 100

                    End If

                    ' Resident tax is fixed at 0 on this page.
                    arr住民税(k).Text = 0

                    ' With 住民税 at 0, this equals the withholding, 10449.7308 in the example.
                    arr税金等控除額の合計(k).Text = Val(arr源泉所得税(k).Text) + Val(arr住民税(k).Text)

                    ' Example: 44130 + 10449.7308 = 54579.7308.
                    arr総控除額(k).Text = Val(arr社会保険料控除額の合計(k).Text) + Val(arr税金等控除額の合計(k).Text)

                    ' Refund is always 0 here and is not used in any amount below.
                    arr税還付(k).Text = 0

                    ' The year-end shortfall is always 0 here and is not subtracted from net pay.
                    arr年末調整不足額(k).Text = 0

                    ' Net pay subtracts from 総支給額, which still includes その他の非課税分: 305000 -
                    ' 54579.7308 = 250420.2692. Fractions from the unrounded steps stay in the
                    ' text.
                    arr差引支給額(k).Text = Val(arr総支給額(k).Text) - Val(arr総控除額(k).Text)

                Next k

            End If
        Else
            ' Shown when the staff count is 40 or fewer; nothing on the page is cleared.
            MsgBox("41～50の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

End Class
