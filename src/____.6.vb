' Moves the form to the next record and fills in the name and base-pay fields for it. The staff
' number in txt実施者整理番号 drives everything. It looks up the name in Q_サービス実施者, then reads that staff
' member's stored age-pay, age and ability-pay values from 基本給設定見直し. Those values pick one row in
' each of the two grids, and the first cells of the picked rows are added together. The sum is
' shown in 基本給 as a grouped whole number, and the field is left blank when no settings row exists.
Imports System.Data.OleDb
Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    Private Sub cmdNext_Click(sender As System.Object, e As System.EventArgs) Handles cmdNext.Click
        ' The move runs before any query, so every lookup below uses whatever txt実施者整理番号 holds
        ' after the navigator has advanced.
        BindingNavigator3.MoveNextItem.PerformClick()
        ' The connection is never opened here; each Fill call opens and closes it by itself.
        Dim conDB As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adpDB As New OleDbDataAdapter("SELECT * FROM Q_サービス実施者 WHERE 整理番号 = ?", conDB)
        ' OleDb parameters are matched by position, not by the "?" name. CDbl throws an
        ' InvalidCastException if the box is empty or not numeric, and that stops the whole
        ' handler.
        adpDB.SelectCommand.Parameters.AddWithValue("?", CDbl(txt実施者整理番号.Text))
        Dim daDB As OleDbDataAdapter
        Dim dtDB As DataTable
        Dim dtkakettu As DataTable
        Dim row As Integer
        Dim colm As Integer
        Dim kh As Decimal

        dtDB = New DataTable
        adpDB.Fill(dtDB)
        ' Only the first matching row supplies the name. If no row matches, indexing row 0 throws
        ' before any pay lookup runs.
        txt実施者氏名.Text = dtDB(0)("氏名").ToString

        ' Both parts start at 0 and stay 0 when no grid row matches, so the total then counts only
        ' the part that was found.
        Dim nensou As Double
        Dim cap As Double

        ' Clearing every selection first means no highlight from the previous record survives into
        ' this one.
        For row = 0 To DataGridView1.RowCount - 1
            DataGridView1.Rows(row).Selected = False
        Next

        ' colm is used here as a row index of DataGridView2, not as a column index.
        For colm = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows(colm).Selected = False
        Next

        ' The same staff number used for the name lookup is matched against WoID.
        daDB = New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE WoID = ?", conDB)
        daDB.SelectCommand.Parameters.AddWithValue("?", CDbl(txt実施者整理番号.Text))
        dtkakettu = New DataTable
        ' Only the first row of this result is ever read. With no row, the whole block is skipped
        ' and 基本給 is cleared.
        daDB.Fill(dtkakettu)


        If dtkakettu.Rows.Count > 0 Then
            ' Each row is deselected as the loop passes over it. When a row's first cell matches,
            ' the age below picks the row to select and read.
            For row = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(row).Selected = False


                ' If 年齢給 is blank, no row can match and nensou stays 0.
                If dtkakettu(0)("年齢給").ToString <> "" Then
                    ' The match only decides whether the age lookup runs. The value read comes
                    ' from the row chosen by age, not from the matching row.
                    If dtkakettu(0)("年齢給").ToString = DataGridView1.Rows(row).Cells(0).Value Then
                        ' Row 0 is cleared explicitly because no age case ever selects it.
                        DataGridView1.Rows(0).Selected = False
                        ' Ages 18–21 map to rows 1–4. From 22 up, the row is the age minus 18,
                        ' e.g. 40 → row 22. Every age of 60 or more shares row 42. Any other age
                        ' selects nothing and leaves nensou as it was.
                        Select Case dtkakettu(0)("年齢").ToString


                            ' The age text is compared against each numeric Case, so a non-numeric
                            ' age throws instead of falling through.
                            Case 18
                                DataGridView1.Rows(1).Selected = True
                                nensou = DataGridView1.Rows(1).Cells(0).Value

                            Case 19
                                DataGridView1.Rows(2).Selected = True
                                nensou = DataGridView1.Rows(2).Cells(0).Value

                            Case 20
                                DataGridView1.Rows(3).Selected = True
                                nensou = DataGridView1.Rows(3).Cells(0).Value

                            ' Ages 21 and 22 both land on row 4, so from 23 upward the row index
                            ' is the age minus 18, e.g. 23 → row 5.
                            Case 21, 22
                                DataGridView1.Rows(4).Selected = True
                                nensou = DataGridView1.Rows(4).Cells(0).Value

                            Case 23
                                DataGridView1.Rows(5).Selected = True
                                nensou = DataGridView1.Rows(5).Cells(0).Value

                            Case 24
                                DataGridView1.Rows(6).Selected = True
                                nensou = DataGridView1.Rows(6).Cells(0).Value

                            Case 25
                                DataGridView1.Rows(7).Selected = True
                                nensou = DataGridView1.Rows(7).Cells(0).Value

                            Case 26
                                DataGridView1.Rows(8).Selected = True
                                nensou = DataGridView1.Rows(8).Cells(0).Value

                            Case 27
                                DataGridView1.Rows(9).Selected = True
                                nensou = DataGridView1.Rows(9).Cells(0).Value

                            Case 28
                                DataGridView1.Rows(10).Selected = True
                                nensou = DataGridView1.Rows(10).Cells(0).Value

                            Case 29
                                DataGridView1.Rows(11).Selected = True
                                nensou = DataGridView1.Rows(11).Cells(0).Value

                            Case 30
                                DataGridView1.Rows(12).Selected = True
                                nensou = DataGridView1.Rows(12).Cells(0).Value

                            Case 31
                                DataGridView1.Rows(13).Selected = True
                                nensou = DataGridView1.Rows(13).Cells(0).Value

                            Case 32
                                DataGridView1.Rows(14).Selected = True
                                nensou = DataGridView1.Rows(14).Cells(0).Value

                            Case 33
                                DataGridView1.Rows(15).Selected = True
                                nensou = DataGridView1.Rows(15).Cells(0).Value

                            Case 34
                                DataGridView1.Rows(16).Selected = True
                                nensou = DataGridView1.Rows(16).Cells(0).Value

                            Case 35
                                DataGridView1.Rows(17).Selected = True
                                nensou = DataGridView1.Rows(17).Cells(0).Value

                            Case 36
                                DataGridView1.Rows(18).Selected = True
                                nensou = DataGridView1.Rows(18).Cells(0).Value

                            Case 37
                                DataGridView1.Rows(19).Selected = True
                                nensou = DataGridView1.Rows(19).Cells(0).Value

                            Case 38
                                DataGridView1.Rows(20).Selected = True
                                nensou = DataGridView1.Rows(20).Cells(0).Value

                            Case 39
                                DataGridView1.Rows(21).Selected = True
                                nensou = DataGridView1.Rows(21).Cells(0).Value

                            Case 40
                                DataGridView1.Rows(22).Selected = True
                                nensou = DataGridView1.Rows(22).Cells(0).Value

                            Case 41
                                DataGridView1.Rows(23).Selected = True
                                nensou = DataGridView1.Rows(23).Cells(0).Value

                            Case 42
                                DataGridView1.Rows(24).Selected = True
                                nensou = DataGridView1.Rows(24).Cells(0).Value

                            Case 43
                                DataGridView1.Rows(25).Selected = True
                                nensou = DataGridView1.Rows(25).Cells(0).Value

                            Case 44
                                DataGridView1.Rows(26).Selected = True
                                nensou = DataGridView1.Rows(26).Cells(0).Value

                            Case 45
                                DataGridView1.Rows(27).Selected = True
                                nensou = DataGridView1.Rows(27).Cells(0).Value

                            Case 46
                                DataGridView1.Rows(28).Selected = True
                                nensou = DataGridView1.Rows(28).Cells(0).Value

                            Case 47
                                DataGridView1.Rows(29).Selected = True
                                nensou = DataGridView1.Rows(29).Cells(0).Value

                            Case 48
                                DataGridView1.Rows(30).Selected = True
                                nensou = DataGridView1.Rows(30).Cells(0).Value

                            Case 49
                                DataGridView1.Rows(31).Selected = True
                                nensou = DataGridView1.Rows(31).Cells(0).Value

                            Case 50
                                DataGridView1.Rows(32).Selected = True
                                nensou = DataGridView1.Rows(32).Cells(0).Value

                            Case 51
                                DataGridView1.Rows(33).Selected = True
                                nensou = DataGridView1.Rows(33).Cells(0).Value

                            Case 52
                                DataGridView1.Rows(34).Selected = True
                                nensou = DataGridView1.Rows(34).Cells(0).Value

                            Case 53
                                DataGridView1.Rows(35).Selected = True
                                nensou = DataGridView1.Rows(35).Cells(0).Value

                            Case 54
                                DataGridView1.Rows(36).Selected = True
                                nensou = DataGridView1.Rows(36).Cells(0).Value

                            Case 55
                                DataGridView1.Rows(37).Selected = True
                                nensou = DataGridView1.Rows(37).Cells(0).Value

                            Case 56
                                DataGridView1.Rows(38).Selected = True
                                nensou = DataGridView1.Rows(38).Cells(0).Value

                            Case 57
                                DataGridView1.Rows(39).Selected = True
                                nensou = DataGridView1.Rows(39).Cells(0).Value

                            Case 58
                                DataGridView1.Rows(40).Selected = True
                                nensou = DataGridView1.Rows(40).Cells(0).Value

                            Case 59
                                DataGridView1.Rows(41).Selected = True
                                nensou = DataGridView1.Rows(41).Cells(0).Value

                            ' Every age from 60 up reads row 42, so the grid needs at least 43
                            ' rows for this case.
                            Case Is >= 60
                                DataGridView1.Rows(42).Selected = True
                                nensou = DataGridView1.Rows(42).Cells(0).Value

                        End Select
                    End If
                End If
            Next

            ' Ability pay is matched directly on the grid's first cell, with no age step. When
            ' several rows match, the last one sets cap.
            For colm = 0 To DataGridView2.RowCount - 1
                ' A blank 能力給 leaves every row of DataGridView2 unselected from the earlier
                ' clearing loop, and cap stays 0.
                If dtkakettu(0)("能力給").ToString <> "" Then
                    DataGridView2.Rows(colm).Selected = False
                    If dtkakettu(0)("能力給").ToString = DataGridView2.Rows(colm).Cells(0).Value Then
                        ' Row 0 is cleared again here, even though it would only be set by a match
                        ' on row 0 itself.
                        DataGridView2.Rows(0).Selected = False
                        DataGridView2.Rows(colm).Selected = True
                        cap = DataGridView2.Rows(colm).Cells(0).Value

                    End If


                End If
            Next
            ' Making the first selected row's cell current scrolls the grid so that row is in
            ' view.
            If DataGridView1.SelectedRows.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.SelectedRows(0).Cells(0)
            If DataGridView2.SelectedRows.Count > 0 Then DataGridView2.CurrentCell = DataGridView2.SelectedRows(0).Cells(0)
            基本給.Text = nensou + cap

            ' The sum goes through the text box into a Decimal and is then written back as a
            ' backslash followed by a comma-grouped whole number. Japanese fonts show the
            ' backslash as the yen sign. For example, nensou 150000 and cap 32000 give "182000",
            ' then kh 182000, then "\182,000". Any fraction is rounded off by the "#,##0" format.
            kh = 基本給.Text

            基本給.Text = "\" + kh.ToString("#,##0")
        Else
            基本給.Text = ""
        End If

    End Sub

End Class
