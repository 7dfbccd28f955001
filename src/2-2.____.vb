' Handles the move-to-last button on the 給与体系 form by first pressing the navigator's own
' last-record button, then looking up data in an Access (Jet) database by the number in
' txt実施者整理番号. It fills in the implementer's name and rebuilds 基本給 (base pay) from the reviewed
' settings row. That row's 年齢給 and 能力給 text is matched against the first column of DataGridView1
' (age pay) and DataGridView2 (ability pay). The chosen rows are selected, and their two amounts
' are added together. Both queries read the text box after the navigator click, so they use
' whatever number it holds once the move has happened.
Imports System.Data.OleDb
Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' State lives only in locals and the form's controls, so each click repeats both queries and
    ''' recomputes 基本給 from scratch.
    ''' </summary>
    Private Sub cmdLast_Click(sender As System.Object, e As System.EventArgs) Handles cmdLast.Click
        '「▶|(最後へ)」ボタンをクリックしたときの処理

        BindingNavigator3.MoveLastItem.PerformClick()   '「▶|(最後へ)」ボタンをクリックする

        ' The connection is never opened explicitly here. OleDbDataAdapter.Fill opens a closed
        ' connection for the duration of the call and closes it again, so both Fill calls below
        ' can share this one object.
        Dim Dbcon As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OleDb binds "?" placeholders by position, not by name, so the "?" given to AddWithValue
        ' is only a label and the text box string fills the single placeholder.
        Dim sql1 As String = "SELECT * FROM Q_サービス実施者 WHERE 整理番号=?"
        Dim DbAdpt1 As OleDbDataAdapter = New OleDbDataAdapter(sql1, Dbcon)
        DbAdpt1.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        Dim DbTable1 As DataTable = New DataTable
        ' Fill adds one DataRow per matching record, so an unknown number leaves DbTable1 with no
        ' rows.
        DbAdpt1.Fill(DbTable1)

        ' Both Doubles start at 0, so an age or ability that selects no row adds nothing to the
        ' sum.
        Dim susAge As Double        '年齢給
        Dim susAbility As Double    '能力給
        Dim lstBas As Decimal       '基本給

        ' Only the first returned row is used, and the code expects the number to match at least
        ' one record.
        txt実施者氏名.Text = DbTable1(0).Item("氏名").ToString

        ' Both grids are cleared first so that only rows chosen further down remain highlighted.
        For i = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(i).Selected = False
        Next

        For i = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows(i).Selected = False
        Next

        ' The same 整理番号 is the WoID key of the reviewed settings. When no row exists, 基本給 is
        ' cleared.
        Dim sql As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE WoID=?", Dbcon)
        ' Same positional binding as the first query; only the first row of Dbt is read below.
        sql.SelectCommand.Parameters.AddWithValue("?", txt実施者整理番号.Text)
        Dim Dbt As DataTable = New DataTable
        sql.Fill(Dbt)

        'もし該当するレコードがあれば、年齢給を求める
        If Dbt.Rows.Count > 0 Then

            ' Row i here acts only as a gate. When its first cell equals the stored 年齢給, the
            ' switch runs, but the row it selects comes from 年齢, not from i.
            For i = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).Selected = False
                'もし基本給設定見直しの年齢給と名前が一致していれば（今回のサービス実施者の今の年齢に見直されたデータがあれば）
                If Dbt(0).Item("年齢給").ToString <> "" Then
                    ' If several rows hold the same amount, the switch runs once per match and
                    ' picks the same row each time.
                    If Dbt(0).Item("年齢給").ToString = DataGridView1.Rows(i).Cells(0).Value Then
                        DataGridView1.Rows(0).Selected = False
                        ' 年齢 is text while the cases are numbers, so the comparison is numeric.
                        ' For 18 to 21 the row is age − 17 (18 → row 1). For 22 to 59 it is age −
                        ' 18 (30 → row 12).
                        Select Case Dbt(0).Item("年齢").ToString
                            '見直された年齢が１８歳ならば
                            Case 18
                                DataGridView1.Rows(1).Selected = True
                                susAge = DataGridView1.Rows(1).Cells(0).Value
                            Case 19
                                DataGridView1.Rows(2).Selected = True
                                susAge = DataGridView1.Rows(2).Cells(0).Value
                            Case 20
                                DataGridView1.Rows(3).Selected = True
                                susAge = DataGridView1.Rows(3).Cells(0).Value
                            ' Ages 21 and 22 share row 4, which is where the offset changes from
                            ' age − 17 to age − 18.
                            Case 21, 22
                                DataGridView1.Rows(4).Selected = True
                                susAge = DataGridView1.Rows(4).Cells(0).Value
                            Case 23
                                DataGridView1.Rows(5).Selected = True
                                susAge = DataGridView1.Rows(5).Cells(0).Value
                            Case 24
                                DataGridView1.Rows(6).Selected = True
                                susAge = DataGridView1.Rows(6).Cells(0).Value
                            Case 25
                                DataGridView1.Rows(7).Selected = True
                                susAge = DataGridView1.Rows(7).Cells(0).Value
                            Case 26
                                DataGridView1.Rows(8).Selected = True
                                susAge = DataGridView1.Rows(8).Cells(0).Value
                            Case 27
                                DataGridView1.Rows(9).Selected = True
                                susAge = DataGridView1.Rows(9).Cells(0).Value
                            Case 28
                                DataGridView1.Rows(10).Selected = True
                                susAge = DataGridView1.Rows(10).Cells(0).Value
                            Case 29
                                DataGridView1.Rows(11).Selected = True
                                susAge = DataGridView1.Rows(11).Cells(0).Value
                            Case 30
                                DataGridView1.Rows(12).Selected = True
                                susAge = DataGridView1.Rows(12).Cells(0).Value
                            Case 31
                                DataGridView1.Rows(13).Selected = True
                                susAge = DataGridView1.Rows(13).Cells(0).Value
                            Case 32
                                DataGridView1.Rows(14).Selected = True
                                susAge = DataGridView1.Rows(14).Cells(0).Value
                            Case 33
                                DataGridView1.Rows(15).Selected = True
                                susAge = DataGridView1.Rows(15).Cells(0).Value
                            Case 34
                                DataGridView1.Rows(16).Selected = True
                                susAge = DataGridView1.Rows(16).Cells(0).Value
                            Case 35
                                DataGridView1.Rows(17).Selected = True
                                susAge = DataGridView1.Rows(17).Cells(0).Value
                            Case 36
                                DataGridView1.Rows(18).Selected = True
                                susAge = DataGridView1.Rows(18).Cells(0).Value
                            Case 37
                                DataGridView1.Rows(19).Selected = True
                                susAge = DataGridView1.Rows(19).Cells(0).Value
                            Case 38
                                DataGridView1.Rows(20).Selected = True
                                susAge = DataGridView1.Rows(20).Cells(0).Value
                            Case 39
                                DataGridView1.Rows(21).Selected = True
                                susAge = DataGridView1.Rows(21).Cells(0).Value
                            Case 40
                                DataGridView1.Rows(22).Selected = True
                                susAge = DataGridView1.Rows(22).Cells(0).Value
                            Case 41
                                DataGridView1.Rows(23).Selected = True
                                susAge = DataGridView1.Rows(23).Cells(0).Value
                            Case 42
                                DataGridView1.Rows(24).Selected = True
                                susAge = DataGridView1.Rows(24).Cells(0).Value
                            Case 43
                                DataGridView1.Rows(25).Selected = True
                                susAge = DataGridView1.Rows(25).Cells(0).Value
                            Case 44
                                DataGridView1.Rows(26).Selected = True
                                susAge = DataGridView1.Rows(26).Cells(0).Value
                            Case 45
                                DataGridView1.Rows(27).Selected = True
                                susAge = DataGridView1.Rows(27).Cells(0).Value
                            Case 46
                                DataGridView1.Rows(28).Selected = True
                                susAge = DataGridView1.Rows(28).Cells(0).Value
                            Case 47
                                DataGridView1.Rows(29).Selected = True
                                susAge = DataGridView1.Rows(29).Cells(0).Value
                            Case 48
                                DataGridView1.Rows(30).Selected = True
                                susAge = DataGridView1.Rows(30).Cells(0).Value
                            Case 49
                                DataGridView1.Rows(31).Selected = True
                                susAge = DataGridView1.Rows(31).Cells(0).Value
                            Case 50
                                DataGridView1.Rows(32).Selected = True
                                susAge = DataGridView1.Rows(32).Cells(0).Value
                            Case 51
                                DataGridView1.Rows(33).Selected = True
                                susAge = DataGridView1.Rows(33).Cells(0).Value
                            Case 52
                                DataGridView1.Rows(34).Selected = True
                                susAge = DataGridView1.Rows(34).Cells(0).Value
                            Case 53
                                DataGridView1.Rows(35).Selected = True
                                susAge = DataGridView1.Rows(35).Cells(0).Value
                            Case 54
                                DataGridView1.Rows(36).Selected = True
                                susAge = DataGridView1.Rows(36).Cells(0).Value
                            Case 55
                                DataGridView1.Rows(37).Selected = True
                                susAge = DataGridView1.Rows(37).Cells(0).Value
                            Case 56
                                DataGridView1.Rows(38).Selected = True
                                susAge = DataGridView1.Rows(38).Cells(0).Value
                            Case 57
                                DataGridView1.Rows(39).Selected = True
                                susAge = DataGridView1.Rows(39).Cells(0).Value
                            Case 58
                                DataGridView1.Rows(40).Selected = True
                                susAge = DataGridView1.Rows(40).Cells(0).Value
                            Case 59
                                DataGridView1.Rows(41).Selected = True
                                susAge = DataGridView1.Rows(41).Cells(0).Value
                            ' Every age of 60 or more lands on row 42, so the grid needs at least
                            ' 43 rows. An age below 18 matches no case, selects nothing and leaves
                            ' susAge at 0.
                            Case Is >= 60
                                DataGridView1.Rows(42).Selected = True
                                susAge = DataGridView1.Rows(42).Cells(0).Value
                        End Select
                    End If
                End If
            Next

            ' Unlike the age grid, the ability row is the one whose own first cell equals 能力給. If
            ' several rows match, the last match decides susAbility.
            For i = 0 To DataGridView2.RowCount - 1
                '能力給
                '基本給設定見直しの能力給と名前が一致していれば
                If Dbt(0).Item("能力給").ToString <> "" Then
                    If Dbt(0).Item("能力給").ToString = DataGridView2.Rows(i).Cells(0).Value Then
                        DataGridView2.Rows(0).Selected = False
                        DataGridView2.Rows(i).Selected = True
                        susAbility = DataGridView2.Rows(i).Cells(0).Value
                    End If
                End If
            Next
            '基本給にそれぞれの給与を足して代入
            If DataGridView1.SelectedRows.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.SelectedRows(0).Cells(0)
            ' As with DataGridView1 above, the current cell moves only when a row is selected,
            ' because indexing SelectedRows(0) on an empty collection throws.
            If DataGridView2.SelectedRows.Count > 0 Then DataGridView2.CurrentCell = DataGridView2.SelectedRows(0).Cells(0)
            基本給.Text = (susAge + susAbility)

            ' The sum is written as text and read back into a Decimal so it can be formatted. For
            ' example, 年齢給 150000 plus 能力給 30000 gives 180000, shown as "\180,000". The "#,##0"
            ' format adds thousands separators and drops any decimals.
            lstBas = 基本給.Text  '新しい基本給を算出し、代入

            '表示方法を整える
            基本給.Text = "\" & lstBas.ToString("#,##0")

        Else
            基本給.Text = ""
        End If

    End Sub
End Class
