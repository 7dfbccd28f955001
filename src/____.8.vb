' Handles the first-record button of the pay structure form by moving to the first record, looking
' up that worker's name, and rebuilding the base-pay display from a saved review row. The worker
' number in txt実施者整理番号 keys both database queries, so it is read only after the navigator has
' moved. The saved 年齢給 and 能力給 values decide which rows of DataGridView1 and DataGridView2 get
' selected, and the first cells of the chosen rows supply the two amounts that are summed into
' 基本給. Both grids lose their selection before any row is chosen, so a grade that finds no row
' leaves that grid unselected.
Imports System.Data.OleDb

Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        ' Cal1 and Cal2 are locals, so every click starts them at zero, and a grade that selects
        ' no row adds nothing to the sum.
        Dim Cal1 As Double
        Dim Cal2 As Double
        ' The navigator moves first so that the lookups below read txt実施者整理番号 as it stands after
        ' the move to the first record.
        BindingNavigator3.MoveFirstItem.PerformClick()
        ' The connection is never opened explicitly; each Fill opens it when it is closed and
        ' closes it again afterwards, so this one object serves both queries.
        Dim kihondageConnect As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim kihondageAdapter As New OleDbDataAdapter("SELECT * FROM Q_サービス実施者 WHERE 整理番号=?", kihondageConnect)
        ' OleDb binds parameters by position, not by name, so the single ? marker takes this value
        ' whatever name is passed.
        kihondageAdapter.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        Dim kihondageTable As New DataTable()
        kihondageAdapter.Fill(kihondageTable)
        ' Only the first returned row is read, so the worker number must match at least one row;
        ' with no row there is no row 0 to index.
        txt実施者氏名.Text = kihondageTable(0)("氏名").ToString
        Dim DG1 As Integer
        Dim DG2 As Integer
        '---------------------------------------------------------実施者変更後、選択している項目を解除する--
        For DG1 = 0 To DataGridView1.RowCount - 1
            ' Clearing every row in both grids here means the selection left afterwards comes only
            ' from the review row read below, not from the previous worker.
            DataGridView1.Rows(DG1).Selected = False
        Next
        For DG2 = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows(DG2).Selected = False
        Next
        '------------------------------------------------------------------------------------------------------
        Dim Kyuyoutaikei As New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE WoID=?", kihondageConnect)
        ' The review table is filtered by the same worker number under the column WoID, and only
        ' its first row is read further down.
        Kyuyoutaikei.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        Dim KyuyoutaikeiTable As New DataTable
        Kyuyoutaikei.Fill(KyuyoutaikeiTable)
        ' Without a review row, 基本給 is cleared.
        If KyuyoutaikeiTable.Rows.Count > 0 Then
            Dim Nenrei As Integer
            Dim Nouryoku As Integer
            '-----------------------------------------------------------------------------------------------年齢給--------------------------------------------------------------------------ここから
            For Nenrei = 0 To DataGridView1.RowCount - 1
                ' Each pass clears the row it visits and then tests the stored 年齢給 against that
                ' row's first cell; a match only triggers the age lookup, and the matched row
                ' itself is not selected.
                DataGridView1.Rows(Nenrei).Selected = False
                ' A DBNull 年齢給 also becomes an empty string through ToString, so a null value
                ' skips the age lookup on every row and Cal1 stays zero.
                If KyuyoutaikeiTable(0)("年齢給").ToString = "" = True Then
                ElseIf KyuyoutaikeiTable(0)("年齢給").ToString = DataGridView1.Rows(Nenrei).Cells(0).Value = True Then
                    ' Row 0 is never a target of the age mapping below, so it is cleared before
                    ' one of rows 1 to 42 is selected.
                    Dim Nenrei2 As String
                    '-----------------------------------------------------DGVと既設定している数値を比較-------------------------------------------------ここから
                    DataGridView1.Rows(0).Selected = False
                    ' 年齢 is read as a string, and each comparison below converts it to a number,
                    ' so a non-numeric value throws. The row comes from the age itself, not from
                    ' the row that matched 年齢給. Age 18 gives row 1, 21 and 22 both give row 4,
                    ' each later listed age gives the next row, and 60 or over gives row 42; for
                    ' example, age 30 gives row 12.
                    ' An unlisted age leaves Cal1 unchanged.
                    Nenrei2 = KyuyoutaikeiTable(0)("年齢").ToString
                    If Nenrei2 = 18 = True Then
                        DataGridView1.Rows(1).Selected = True
                        ' Cal1 takes the first cell of the row picked by age, converted implicitly
                        ' to Double, so the amount shown in that grid row is what enters the sum.
                        Cal1 = DataGridView1.Rows(1).Cells(0).Value
                    ElseIf Nenrei2 = 19 = True Then
                        DataGridView1.Rows(2).Selected = True
                        Cal1 = DataGridView1.Rows(2).Cells(0).Value
                    ElseIf Nenrei2 = 20 = True Then
                        DataGridView1.Rows(3).Selected = True
                        Cal1 = DataGridView1.Rows(3).Cells(0).Value
                    ElseIf Nenrei2 = 21 OrElse Nenrei2 = 22 Then
                        DataGridView1.Rows(4).Selected = True
                        Cal1 = DataGridView1.Rows(4).Cells(0).Value
                    ElseIf Nenrei2 = 23 = True Then
                        DataGridView1.Rows(5).Selected = True
                        Cal1 = DataGridView1.Rows(5).Cells(0).Value
                    ElseIf Nenrei2 = 24 = True Then
                        DataGridView1.Rows(6).Selected = True
                        Cal1 = DataGridView1.Rows(6).Cells(0).Value
                    ElseIf Nenrei2 = 25 = True Then
                        DataGridView1.Rows(7).Selected = True
                        Cal1 = DataGridView1.Rows(7).Cells(0).Value
                    ElseIf Nenrei2 = 26 = True Then
                        DataGridView1.Rows(8).Selected = True
                        Cal1 = DataGridView1.Rows(8).Cells(0).Value
                    ElseIf Nenrei2 = 27 = True Then
                        DataGridView1.Rows(9).Selected = True
                        Cal1 = DataGridView1.Rows(9).Cells(0).Value
                    ElseIf Nenrei2 = 28 = True Then
                        DataGridView1.Rows(10).Selected = True
                        Cal1 = DataGridView1.Rows(10).Cells(0).Value
                    ElseIf Nenrei2 = 29 = True Then
                        DataGridView1.Rows(11).Selected = True
                        Cal1 = DataGridView1.Rows(11).Cells(0).Value
                    ElseIf Nenrei2 = 30 = True Then
                        DataGridView1.Rows(12).Selected = True
                        Cal1 = DataGridView1.Rows(12).Cells(0).Value
                    ElseIf Nenrei2 = 31 = True Then
                        DataGridView1.Rows(13).Selected = True
                        Cal1 = DataGridView1.Rows(13).Cells(0).Value
                    ElseIf Nenrei2 = 32 = True Then
                        DataGridView1.Rows(14).Selected = True
                        Cal1 = DataGridView1.Rows(14).Cells(0).Value
                    ElseIf Nenrei2 = 33 = True Then
                        DataGridView1.Rows(15).Selected = True
                        Cal1 = DataGridView1.Rows(15).Cells(0).Value
                    ElseIf Nenrei2 = 34 = True Then
                        DataGridView1.Rows(16).Selected = True
                        Cal1 = DataGridView1.Rows(16).Cells(0).Value
                    ElseIf Nenrei2 = 35 = True Then
                        DataGridView1.Rows(17).Selected = True
                        Cal1 = DataGridView1.Rows(17).Cells(0).Value
                    ElseIf Nenrei2 = 36 = True Then
                        DataGridView1.Rows(18).Selected = True
                        Cal1 = DataGridView1.Rows(18).Cells(0).Value
                    ElseIf Nenrei2 = 37 = True Then
                        DataGridView1.Rows(19).Selected = True
                        Cal1 = DataGridView1.Rows(19).Cells(0).Value
                    ElseIf Nenrei2 = 38 = True Then
                        DataGridView1.Rows(20).Selected = True
                        Cal1 = DataGridView1.Rows(20).Cells(0).Value
                    ElseIf Nenrei2 = 39 = True Then
                        DataGridView1.Rows(21).Selected = True
                        Cal1 = DataGridView1.Rows(21).Cells(0).Value
                    ElseIf Nenrei2 = 40 = True Then
                        DataGridView1.Rows(22).Selected = True
                        Cal1 = DataGridView1.Rows(22).Cells(0).Value
                    ElseIf Nenrei2 = 41 = True Then
                        DataGridView1.Rows(23).Selected = True
                        Cal1 = DataGridView1.Rows(23).Cells(0).Value
                    ElseIf Nenrei2 = 42 = True Then
                        DataGridView1.Rows(24).Selected = True
                        Cal1 = DataGridView1.Rows(24).Cells(0).Value
                    ElseIf Nenrei2 = 43 = True Then
                        DataGridView1.Rows(25).Selected = True
                        Cal1 = DataGridView1.Rows(25).Cells(0).Value
                    ElseIf Nenrei2 = 44 = True Then
                        DataGridView1.Rows(26).Selected = True
                        Cal1 = DataGridView1.Rows(26).Cells(0).Value
                    ElseIf Nenrei2 = 45 = True Then
                        DataGridView1.Rows(27).Selected = True
                        Cal1 = DataGridView1.Rows(27).Cells(0).Value
                    ElseIf Nenrei2 = 46 = True Then
                        DataGridView1.Rows(28).Selected = True
                        Cal1 = DataGridView1.Rows(28).Cells(0).Value
                    ElseIf Nenrei2 = 47 = True Then
                        DataGridView1.Rows(29).Selected = True
                        Cal1 = DataGridView1.Rows(29).Cells(0).Value
                    ElseIf Nenrei2 = 48 = True Then
                        DataGridView1.Rows(30).Selected = True
                        Cal1 = DataGridView1.Rows(30).Cells(0).Value
                    ElseIf Nenrei2 = 49 = True Then
                        DataGridView1.Rows(31).Selected = True
                        Cal1 = DataGridView1.Rows(31).Cells(0).Value
                    ElseIf Nenrei2 = 50 = True Then
                        DataGridView1.Rows(32).Selected = True
                        Cal1 = DataGridView1.Rows(32).Cells(0).Value
                    ElseIf Nenrei2 = 51 = True Then
                        DataGridView1.Rows(33).Selected = True
                        Cal1 = DataGridView1.Rows(33).Cells(0).Value
                    ElseIf Nenrei2 = 52 = True Then
                        DataGridView1.Rows(34).Selected = True
                        Cal1 = DataGridView1.Rows(34).Cells(0).Value
                    ElseIf Nenrei2 = 53 = True Then
                        DataGridView1.Rows(35).Selected = True
                        Cal1 = DataGridView1.Rows(35).Cells(0).Value
                    ElseIf Nenrei2 = 54 = True Then
                        DataGridView1.Rows(36).Selected = True
                        Cal1 = DataGridView1.Rows(36).Cells(0).Value
                    ElseIf Nenrei2 = 55 = True Then
                        DataGridView1.Rows(37).Selected = True
                        Cal1 = DataGridView1.Rows(37).Cells(0).Value
                    ElseIf Nenrei2 = 56 = True Then
                        DataGridView1.Rows(38).Selected = True
                        Cal1 = DataGridView1.Rows(38).Cells(0).Value
                    ElseIf Nenrei2 = 57 = True Then
                        DataGridView1.Rows(39).Selected = True
                        Cal1 = DataGridView1.Rows(39).Cells(0).Value
                    ElseIf Nenrei2 = 58 = True Then
                        DataGridView1.Rows(40).Selected = True
                        Cal1 = DataGridView1.Rows(40).Cells(0).Value
                    ElseIf Nenrei2 = 59 = True Then
                        DataGridView1.Rows(41).Selected = True
                        Cal1 = DataGridView1.Rows(41).Cells(0).Value
                    ElseIf Nenrei2 >= 60 = True Then
                        ' The test for 60 or over comes last, after every younger listed age has
                        ' been checked, so it catches each age from 60 upward with the single
                        ' final row.
                        DataGridView1.Rows(42).Selected = True
                        Cal1 = DataGridView1.Rows(42).Cells(0).Value
                    End If
                End If
            Next
            '-----------------------------------------------------------------------------------------------年齢給--------------------------------------------------------------------------ここまで
            '-----------------------------------------------------------------------------------------------能力給--------------------------------------------------------------------------ここから
            For Nouryoku = 0 To DataGridView2.RowCount - 1
                ' 能力給 is matched the same way, but here the matching row itself is selected and
                ' supplies the amount, with no second lookup.
                If KyuyoutaikeiTable(0)("能力給").ToString = "" = True Then
                ElseIf KyuyoutaikeiTable(0)("能力給").ToString = DataGridView2.Rows(Nouryoku).Cells(0).Value = True Then
                    ' Row 0 is cleared on every match before the matching row is selected; if
                    ' several rows match, Cal2 ends with the value of the last one.
                    DataGridView2.Rows(0).Selected = False
                    DataGridView2.Rows(Nouryoku).Selected = True
                    Cal2 = DataGridView2.Rows(Nouryoku).Cells(0).Value
                End If
            Next
            '-----------------------------------------------------------------------------------------------能力給--------------------------------------------------------------------------ここまで
            If DataGridView1.SelectedRows.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.SelectedRows(0).Cells(0)
            ' Both grids move their current cell onto a selected row so the current position
            ' agrees with the highlighted grade; the count checks avoid indexing an empty
            ' SelectedRows when nothing matched.
            If DataGridView2.SelectedRows.Count > 0 Then DataGridView2.CurrentCell = DataGridView2.SelectedRows(0).Cells(0)
            基本給.Text = Cal1 + Cal2
            ' The sum was written to 基本給 as plain text and is read back here as Decimal so it can
            ' be formatted; for example Cal1 150000 and Cal2 30000 give the text "180000", which
            ' becomes 180000.
            Dim Set基本給 As Decimal
            ' The next line prefixes a backslash and formats with #,##0, which groups thousands
            ' and rounds away any fraction, so 180000 is shown as \180,000 and 180000.6 would show
            ' as \180,001.
            Set基本給 = 基本給.Text
            基本給.Text = "\" & Set基本給.ToString("#,##0")
        Else
            基本給.Text = ""
        End If
    End Sub

End Class
