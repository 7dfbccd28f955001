' Handles the previous-record button on the 給与体系 form by stepping the third binding navigator back
' one record and then rebuilding the name and base-pay display for the number held in txt実施者整理番号.
' Two queries share one Jet connection and run in a fixed order: Q_サービス実施者 supplies the name, then
' 基本給設定見直し, matched on WoID, supplies the stored 年齢給, 年齢 and 能力給. The stored amounts are matched
' against the first column of DataGridView1 and DataGridView2, rows are highlighted, and the sum
' of the amounts picked is written to 基本給 as formatted text. When no 基本給設定見直し row exists, 基本給 is
' emptied instead.
Imports System.Data.OleDb
Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    '▲GridView選択クリア
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        ' The navigator click runs before any query, so both lookups below read txt実施者整理番号 only
        ' after the navigator has moved.
        Me.BindingNavigator3.MovePreviousItem.PerformClick()
        Dim 合計 As Double '▼基本給形成変数（年齢給＋能力給）
        ' 年齢給 and 能力給 are locals that start at 0 on every click, so a grid that yields no match
        ' adds 0 to the base pay.
        Dim 年齢給 As Double
        Dim 能力給 As Double
        '▲可変名宣言
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OLE DB parameters are positional, so the "?" name passed below plays no part in
        ' matching; the text box string is bound as it stands.
        Dim Adp3 As New OleDbDataAdapter("SELECT * FROM Q_サービス実施者 WHERE 整理番号=?", cn)
        Adp3.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        Dim dt3 As New DataTable
        ' Fill opens a closed connection for the query and closes it again afterwards, so no
        ' explicit Open or Close is needed around either query.
        Adp3.Fill(dt3)
        ' Only the first returned row is read, and dt3(0) needs at least one row for this number.
        txt実施者氏名.Text = dt3(0).Item("氏名").ToString
        '▲SELECTにて行選択肢定義
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Selected = False
        Next
        For i = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows(i).Selected = False
        Next
        '▲GridView2選択クリア
        Adp3 = New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE WoID=?", cn)
        ' The same text box value is bound to WoID, and dt3 is replaced by a fresh table so rows
        ' from the name query are not mixed into this result.
        Adp3.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        dt3 = New DataTable
        Adp3.Fill(dt3)
        '▲WoID一致で同IDレコード出力
        If dt3.Rows.Count > 0 Then
            ' Each row is deselected as the loop reaches it, and a match on row i only gates the
            ' age lookup; the row actually selected is chosen from 年齢, not from i.
            For i = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).Selected = False
                '▲GridView1選択クリア
                If dt3(0).Item("年齢給").ToString = "" = False Then
                    ' The stored text is compared with the cell's Value object, and the first
                    ' column of DataGridView1 is the one holding the amounts.
                    If dt3(0).Item("年齢給").ToString = DataGridView1.Rows(i).Cells(0).Value Then
                        ' Row 0 is deselected explicitly before the age row is chosen.
                        DataGridView1.Rows(0).Selected = False
                        ' For 年齢 "35", the text converts to 35, Case 35 selects row 17 and 年齢給
                        ' takes that row's first cell; an age under 18 matches no Case, so nothing
                        ' is selected here and 年齢給 stays 0.
                        Select Case dt3(0).Item("年齢").ToString
                            ' The age text is compared numerically against each Case. Most ages
                            ' map to row (age - 18), for example 22 to row 4, 30 to row 12 and 59
                            ' to row 41, while 18 to 21 map to rows 1 to 4.
                            Case 18
                                DataGridView1.Rows(1).Selected = True
                                年齢給 = DataGridView1.Rows(1).Cells(0).Value
                            Case 19
                                DataGridView1.Rows(2).Selected = True
                                年齢給 = DataGridView1.Rows(2).Cells(0).Value
                            Case 20
                                DataGridView1.Rows(3).Selected = True
                                年齢給 = DataGridView1.Rows(3).Cells(0).Value
                            ' Sharing row 4 between 21 and 22 is what shifts every later age down
                            ' one row, so 23 lands on row 5 rather than row 6.
                            Case 21, 22
                                DataGridView1.Rows(4).Selected = True
                                年齢給 = DataGridView1.Rows(4).Cells(0).Value
                            Case 23
                                DataGridView1.Rows(5).Selected = True
                                年齢給 = DataGridView1.Rows(5).Cells(0).Value
                            Case 24
                                DataGridView1.Rows(6).Selected = True
                                年齢給 = DataGridView1.Rows(6).Cells(0).Value
                            Case 25
                                DataGridView1.Rows(7).Selected = True
                                年齢給 = DataGridView1.Rows(7).Cells(0).Value
                            Case 26
                                DataGridView1.Rows(8).Selected = True
                                年齢給 = DataGridView1.Rows(8).Cells(0).Value
                            Case 27
                                DataGridView1.Rows(9).Selected = True
                                年齢給 = DataGridView1.Rows(9).Cells(0).Value
                            Case 28
                                DataGridView1.Rows(10).Selected = True
                                年齢給 = DataGridView1.Rows(10).Cells(0).Value
                            Case 29
                                DataGridView1.Rows(11).Selected = True
                                年齢給 = DataGridView1.Rows(11).Cells(0).Value
                            Case 30
                                DataGridView1.Rows(12).Selected = True
                                年齢給 = DataGridView1.Rows(12).Cells(0).Value
                            Case 31
                                DataGridView1.Rows(13).Selected = True
                                年齢給 = DataGridView1.Rows(13).Cells(0).Value
                            Case 32
                                DataGridView1.Rows(14).Selected = True
                                年齢給 = DataGridView1.Rows(14).Cells(0).Value
                            Case 33
                                DataGridView1.Rows(15).Selected = True
                                年齢給 = DataGridView1.Rows(15).Cells(0).Value
                            Case 34
                                DataGridView1.Rows(16).Selected = True
                                年齢給 = DataGridView1.Rows(16).Cells(0).Value
                            Case 35
                                DataGridView1.Rows(17).Selected = True
                                年齢給 = DataGridView1.Rows(17).Cells(0).Value
                            Case 36
                                DataGridView1.Rows(18).Selected = True
                                年齢給 = DataGridView1.Rows(18).Cells(0).Value
                            Case 37
                                DataGridView1.Rows(19).Selected = True
                                年齢給 = DataGridView1.Rows(19).Cells(0).Value
                            Case 38
                                DataGridView1.Rows(20).Selected = True
                                年齢給 = DataGridView1.Rows(20).Cells(0).Value
                            Case 39
                                DataGridView1.Rows(21).Selected = True
                                年齢給 = DataGridView1.Rows(21).Cells(0).Value
                            Case 40
                                DataGridView1.Rows(22).Selected = True
                                年齢給 = DataGridView1.Rows(22).Cells(0).Value
                            Case 41
                                DataGridView1.Rows(23).Selected = True
                                年齢給 = DataGridView1.Rows(23).Cells(0).Value
                            Case 42
                                DataGridView1.Rows(24).Selected = True
                                年齢給 = DataGridView1.Rows(24).Cells(0).Value
                            Case 43
                                DataGridView1.Rows(25).Selected = True
                                年齢給 = DataGridView1.Rows(25).Cells(0).Value
                            Case 44
                                DataGridView1.Rows(26).Selected = True
                                年齢給 = DataGridView1.Rows(26).Cells(0).Value
                            Case 45
                                DataGridView1.Rows(27).Selected = True
                                年齢給 = DataGridView1.Rows(27).Cells(0).Value
                            Case 46
                                DataGridView1.Rows(28).Selected = True
                                年齢給 = DataGridView1.Rows(28).Cells(0).Value
                            Case 47
                                DataGridView1.Rows(29).Selected = True
                                年齢給 = DataGridView1.Rows(29).Cells(0).Value
                            Case 48
                                DataGridView1.Rows(30).Selected = True
                                年齢給 = DataGridView1.Rows(30).Cells(0).Value
                            Case 49
                                DataGridView1.Rows(31).Selected = True
                                年齢給 = DataGridView1.Rows(31).Cells(0).Value
                            Case 50
                                DataGridView1.Rows(32).Selected = True
                                年齢給 = DataGridView1.Rows(32).Cells(0).Value
                            Case 51
                                DataGridView1.Rows(33).Selected = True
                                年齢給 = DataGridView1.Rows(33).Cells(0).Value
                            Case 52
                                DataGridView1.Rows(34).Selected = True
                                年齢給 = DataGridView1.Rows(34).Cells(0).Value
                            Case 53
                                DataGridView1.Rows(35).Selected = True
                                年齢給 = DataGridView1.Rows(35).Cells(0).Value
                            Case 54
                                DataGridView1.Rows(36).Selected = True
                                年齢給 = DataGridView1.Rows(36).Cells(0).Value
                            Case 55
                                DataGridView1.Rows(37).Selected = True
                                年齢給 = DataGridView1.Rows(37).Cells(0).Value
                            Case 56
                                DataGridView1.Rows(38).Selected = True
                                年齢給 = DataGridView1.Rows(38).Cells(0).Value
                            Case 57
                                DataGridView1.Rows(39).Selected = True
                                年齢給 = DataGridView1.Rows(39).Cells(0).Value
                            Case 58
                                DataGridView1.Rows(40).Selected = True
                                年齢給 = DataGridView1.Rows(40).Cells(0).Value
                            Case 59
                                DataGridView1.Rows(41).Selected = True
                                年齢給 = DataGridView1.Rows(41).Cells(0).Value
                            ' Every age from 60 up lands on row 42, so the grid must hold at least
                            ' 43 rows for the indexes used in this Select Case.
                            Case Is >= 60
                                DataGridView1.Rows(42).Selected = True
                                年齢給 = DataGridView1.Rows(42).Cells(0).Value
                        End Select
                    End If
                    '▲年齢からの基本給選択
                End If
            Next
            '取得値を基本給に反映
            For i = 0 To DataGridView2.RowCount - 1
                ' The same non-empty test guards 能力給, but unlike the age grid, the row selected
                ' here is the matching row i itself.
                If dt3(0).Item("能力給").ToString = "" = False Then
                    If dt3(0).Item("能力給").ToString = DataGridView2.Rows(i).Cells(0).Value Then
                        ' DataGridView2 was cleared before the query, so only matching rows end up
                        ' selected; if several rows match, each stays selected and 能力給 keeps the
                        ' value of the last one.
                        DataGridView2.Rows(0).Selected = False
                        DataGridView2.Rows(i).Selected = True
                        能力給 = DataGridView2.Rows(i).Cells(0).Value
                    End If
                End If
            Next
            ' The guards skip a grid with no selected row; otherwise its current cell moves to the
            ' first cell of the first entry in SelectedRows.
            If DataGridView1.SelectedRows.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.SelectedRows(0).Cells(0)
            If DataGridView2.SelectedRows.Count > 0 Then DataGridView2.CurrentCell = DataGridView2.SelectedRows(0).Cells(0)
            基本給.Text = 年齢給 + 能力給
            ' The Double sum is first written to the box as plain text and read back as Decimal
            ' for formatting; for 年齢給 150000 and 能力給 32000 the box ends up showing \182,000, with
            ' #,##0 adding group separators and dropping decimals.
            Dim 金額 As Decimal = 基本給.Text
            基本給.Text = "\" & 金額.ToString("#,##0")
        Else
            基本給.Text = ""
        End If
    End Sub
End Class
