' Two handlers fill the text boxes of a bonus-settings form from the payroll database for the
' payment month chosen in cbo支給年月. cmdLast_Click counts that month's employee rows, moves the grid
' and BindingNavigator to the last record, and calls Form_Current. It then sums the five appraisal
' scores and reads the bonus budget for the same month. DataGridView1_CellContentClick copies the
' clicked row's cells into the per-employee boxes and formats the money amounts. Both handlers
' write 実績ポイント計, so whichever runs last decides what it shows.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        Dim ConnectionOLEDB = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' OleDb parameters are positional, so the single ? takes the one value added next and its
        ' name is ignored. The INNER JOIN drops simulation rows whose WoID has no matching 整理番号 in
        ' サービス実施者.
        Dim AdapterOLEDB As New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 = ? ORDER BY 給与賞与シミュレーションA.WoID;", ConnectionOLEDB)
        AdapterOLEDB.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
        Dim TableOLEDB As New DataTable
        ' Fill opens the closed connection and closes it again afterwards, so there is no explicit
        ' Open or Close here; this table is used only for its row count.
        AdapterOLEDB.Fill(TableOLEDB)

        If TableOLEDB.Rows.Count > 0 Then
            txtWoID.Text = TableOLEDB.Rows.Count    'txtWoIDに行数を表示する。
            DataGridView1.Rows(0).Selected = False        '一番目の行のレコード選択を解除する。
            ' With 5 rows, txtWoID holds "5" and Val gives 5, so index 4 is deselected.
            DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = False    '最終行のレコード選択を解除する。
            BindingNavigator1.MoveLastItem.PerformClick() '末行に自動的に移動する追加部分
            ' Count - 2 skips the trailing new-record row that the grid shows when users may add
            ' rows. With 5 data rows plus that row, index 4 is selected.
            DataGridView1.Rows(DataGridView1.Rows.Count - 2).Selected = True    '最終行のレコード選択をする。
            Call Form_Current()
        End If

        ' The test uses today's month from the system clock, not the chosen payment month. The
        ' three blocks run the same query on the same key, so the totals do not depend on which
        ' range matches.
        If Month(Now) >= 1 And Month(Now) < 6 Then
            ' Exactly one of the three month ranges (1–5, 6–10, 11–12) matches, so a single
            ' period's totals load. The key is the payment month chosen in cbo支給年月.
            Dim AdapterOLEDB5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", ConnectionOLEDB)
            AdapterOLEDB5.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim TableOLEDB5 As New DataTable
            AdapterOLEDB5.Fill(TableOLEDB5)
            ' Only row 0 is shown. The query groups by both 支給年月 and 賞与予算額, so one month with two
            ' different budgets would return two rows, and the second would be ignored.
            If TableOLEDB5.Rows.Count > 0 Then
                勤務態度.Text = TableOLEDB5(0)("勤務態度査定の合計").ToString
                自己啓発.Text = TableOLEDB5(0)("自己啓発査定の合計").ToString
                顧客対応.Text = TableOLEDB5(0)("顧客対応査定の合計").ToString
                報連相.Text = TableOLEDB5(0)("報連相査定の合計").ToString
                事務処理.Text = TableOLEDB5(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(TableOLEDB5(0)("勤務態度査定の合計").ToString) + Val(TableOLEDB5(0)("自己啓発査定の合計").ToString) + Val(TableOLEDB5(0)("顧客対応査定の合計").ToString) + Val(TableOLEDB5(0)("報連相査定の合計").ToString) + Val(TableOLEDB5(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = TableOLEDB5(0)("賞与予算額").ToString
            End If
            Call Form_Current()
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            ' The key is the payment month chosen in cbo支給年月.
            Dim AdapterOLEDB5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", ConnectionOLEDB)
            AdapterOLEDB5.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim TableOLEDB5 As New DataTable
            AdapterOLEDB5.Fill(TableOLEDB5)
            ' Val turns each sum's text into a number, and an empty sum counts as 0. For example,
            ' 10 + 8 + 7 + 9 + 6 gives 40 for 実績ポイント計.
            If TableOLEDB5.Rows.Count > 0 Then
                勤務態度.Text = TableOLEDB5(0)("勤務態度査定の合計").ToString
                自己啓発.Text = TableOLEDB5(0)("自己啓発査定の合計").ToString
                顧客対応.Text = TableOLEDB5(0)("顧客対応査定の合計").ToString
                報連相.Text = TableOLEDB5(0)("報連相査定の合計").ToString
                事務処理.Text = TableOLEDB5(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(TableOLEDB5(0)("勤務態度査定の合計").ToString) + Val(TableOLEDB5(0)("自己啓発査定の合計").ToString) + Val(TableOLEDB5(0)("顧客対応査定の合計").ToString) + Val(TableOLEDB5(0)("報連相査定の合計").ToString) + Val(TableOLEDB5(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = TableOLEDB5(0)("賞与予算額").ToString
            End If
            ' Form_Current runs again here, after the totals boxes are filled, in addition to the
            ' call made after the grid move.
            Call Form_Current()
        End If
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            ' The key is the payment month chosen in cbo支給年月.
            Dim AdapterOLEDB5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", ConnectionOLEDB)
            AdapterOLEDB5.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim TableOLEDB5 As New DataTable
            AdapterOLEDB5.Fill(TableOLEDB5)
            If TableOLEDB5.Rows.Count > 0 Then
                勤務態度.Text = TableOLEDB5(0)("勤務態度査定の合計").ToString
                自己啓発.Text = TableOLEDB5(0)("自己啓発査定の合計").ToString
                顧客対応.Text = TableOLEDB5(0)("顧客対応査定の合計").ToString
                報連相.Text = TableOLEDB5(0)("報連相査定の合計").ToString
                事務処理.Text = TableOLEDB5(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(TableOLEDB5(0)("勤務態度査定の合計").ToString) + Val(TableOLEDB5(0)("自己啓発査定の合計").ToString) + Val(TableOLEDB5(0)("顧客対応査定の合計").ToString) + Val(TableOLEDB5(0)("報連相査定の合計").ToString) + Val(TableOLEDB5(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = TableOLEDB5(0)("賞与予算額").ToString
            End If
            Call Form_Current()
        End If
    End Sub

    ''' <summary>
    ''' This fires only when a cell's content is clicked, and it reads CurrentRow rather than
    ''' e.RowIndex. The cell indexes follow the column order of the grid's source: 0 is 氏名, and 2
    ''' and 5 are skipped. It replaces the 実績ポイント計 total set by cmdLast_Click with this row's value.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        社員氏名.Text = DataGridView1.CurrentRow.Cells(0).Value
        年齢.Text = DataGridView1.CurrentRow.Cells(3).Value
        年齢給.Text = DataGridView1.CurrentRow.Cells(4).Value
        等級.Text = DataGridView1.CurrentRow.Cells(6).Value
        能力給.Text = DataGridView1.CurrentRow.Cells(7).Value
        基本給.Text = DataGridView1.CurrentRow.Cells(8).Value
        基本給比例賞与額.Text = DataGridView1.CurrentRow.Cells(9).Value
        勤務態度査定.Text = DataGridView1.CurrentRow.Cells(10).Value
        自己啓発査定.Text = DataGridView1.CurrentRow.Cells(11).Value
        顧客対応査定.Text = DataGridView1.CurrentRow.Cells(12).Value
        報連相査定.Text = DataGridView1.CurrentRow.Cells(13).Value
        事務処理査定.Text = DataGridView1.CurrentRow.Cells(14).Value
        実績ポイント計.Text = DataGridView1.CurrentRow.Cells(15).Value
        実績給比例賞与額.Text = DataGridView1.CurrentRow.Cells(16).Value
        賞与総額.Text = DataGridView1.CurrentRow.Cells(17).Value

        ' CDec parses the text just copied from the grid, so each value is read from the row on
        ' every click and never from an already formatted box.
        Dim dcm年齢給 As Decimal = CDec(年齢給.Text)
        Dim dcm能力給 As Decimal = CDec(能力給.Text)
        Dim dcm基本給 As Decimal = CDec(基本給.Text)
        Dim dcm基本給比例賞与額 As Decimal = CDec(基本給比例賞与額.Text)
        Dim dcm実績給比例賞与額 As Decimal = CDec(実績給比例賞与額.Text)
        ' "#,##0" adds thousands separators and drops the decimals, so 1234567.4 displays as
        ' "1,234,567".
        Dim dcm賞与総額 As Decimal = CDec(賞与総額.Text)
        年齢給.Text = dcm年齢給.ToString("#,##0")
        能力給.Text = dcm能力給.ToString("#,##0")
        基本給.Text = dcm基本給.ToString("#,##0")
        基本給比例賞与額.Text = dcm基本給比例賞与額.ToString("#,##0")
        実績給比例賞与額.Text = dcm実績給比例賞与額.ToString("#,##0")
        賞与総額.Text = dcm賞与総額.ToString("#,##0")

    End Sub

End Class
