' Steps the bonus-assessment form back one staff record when Previous is clicked, then reloads the
' period totals. The handler first queries the staff rows joined to their simulation records for
' the payment month in cbo支給年月. Only if that month has rows does it move the grid highlight and
' the BindingNavigator position back by one. Form_Current is called after the move and again after
' the totals are reloaded. The totals come from one aggregate query, repeated in three
' month-of-year branches with identical SQL.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Treats txtWoID as a one-based position: WoID n is taken to sit at grid row n-1, so the text
    ''' box, grid selection and navigator must stay in step.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrevious.Click
        Dim objConnection As New OleDbConnection _
             ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim objDataAdapter As New OleDbDataAdapter _
         ("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* " &
          "FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID " &
          "WHERE 給与賞与シミュレーションA.支給年月 = ? " &
          "ORDER BY 給与賞与シミュレーションA.WoID;", objConnection)
        ' OleDb binds parameters by position, not by name, so this value fills the single ? in the
        ' WHERE clause.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("?", cbo支給年月.Text)

        Dim objDataTable As New DataTable
        ' The filled table is used only to test whether the chosen month has any rows.
        objDataAdapter.Fill(objDataTable)
        If objDataTable.Rows.Count > 0 Then
            ' A WoID of 1 or less, or text that Val reads as 0, leaves everything unchanged, so
            ' Previous does nothing on the first record.
            If Val(txtWoID.Text) > 1 Then
                DataGridView1.Rows(0).Cells(0).Selected = False
                If Val(txtWoID.Text) - 1 >= 0 Then
                    ' With txtWoID 5, row 4 loses its highlight here and the text becomes 4. The
                    ' navigator then moves back, row 4 is cleared again and row 3 is selected.
                    DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = False
                End If
                Dim woId As Integer = txtWoID.Text
                If txtWoID.Text = woId Then
                    txtWoID.Text = woId - 1
                End If

                ' The text box is decremented before the navigator moves, and Form_Current runs
                ' after the move, so it runs against the new position.
                BindingNavigator1.MovePreviousItem.PerformClick()
                Form_Current()
                DataGridView1.Rows(Val(txtWoID.Text)).Selected = False
                If Val(txtWoID.Text) - 1 >= 0 Then
                    DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = True
                End If
            End If
        End If

        ' The period totals are keyed by the payment month chosen in cbo支給年月.
        If Month(Now) >= 1 And Month(Now) < 6 Then
            ' Grouping by 賞与予算額 as well as the month means each distinct budget within that month
            ' yields its own row. Only the first row is displayed.
            Dim objDataAdapter1 As New OleDbDataAdapter _
           ("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
            "FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
            "HAVING 給与賞与シミュレーションA.支給年月=?", objConnection)

            objDataAdapter1.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim objDataTable1 As New DataTable
            objDataAdapter1.Fill(objDataTable1)
            ' 実績ポイント計 is the sum of the five totals as read by Val, e.g. 10+12+8+9+11 = 50. When
            ' no row matches, the text boxes keep their earlier values.
            If objDataTable1.Rows.Count > 0 Then
                勤務態度.Text = objDataTable1(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = objDataTable1(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = objDataTable1(0).Item("顧客対応査定の合計").ToString
                報連相.Text = objDataTable1(0).Item("報連相査定の合計").ToString
                事務処理.Text = objDataTable1(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(objDataTable1(0).Item("勤務態度査定の合計").ToString) + Val(objDataTable1(0).Item("自己啓発査定の合計").ToString) + Val(objDataTable1(0).Item("顧客対応査定の合計").ToString) + Val(objDataTable1(0).Item("報連相査定の合計").ToString) + Val(objDataTable1(0).Item("事務処理査定の合計").ToString)
                賞与予算額.Text = objDataTable1(0).Item("賞与予算額").ToString

            End If
            ' Form_Current is called whether or not totals were found.
            Form_Current()
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim objDataAdapter1 As New OleDbDataAdapter _
    ("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
    "FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
    "HAVING 給与賞与シミュレーションA.支給年月=?", objConnection)

            objDataAdapter1.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim objDataTable1 As New DataTable
            objDataAdapter1.Fill(objDataTable1)
            If objDataTable1.Rows.Count > 0 Then
                勤務態度.Text = objDataTable1(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = objDataTable1(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = objDataTable1(0).Item("顧客対応査定の合計").ToString
                報連相.Text = objDataTable1(0).Item("報連相査定の合計").ToString
                事務処理.Text = objDataTable1(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(objDataTable1(0).Item("勤務態度査定の合計").ToString) + Val(objDataTable1(0).Item("自己啓発査定の合計").ToString) + Val(objDataTable1(0).Item("顧客対応査定の合計").ToString) + Val(objDataTable1(0).Item("報連相査定の合計").ToString) + Val(objDataTable1(0).Item("事務処理査定の合計").ToString)
                賞与予算額.Text = objDataTable1(0).Item("賞与予算額").ToString
            End If
            Form_Current()
        End If

        ' The three month ranges cover every month, so exactly one branch runs.
        If Month(Now) >= 11 And Month(Now) <= 12 Then

            ' This is the same query and display as the other two branches; only the variable
            ' names differ.
            Dim objDataAdapter2 As New OleDbDataAdapter _
                  ("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
          "FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 " &
          "HAVING 給与賞与シミュレーションA.支給年月=?", objConnection)

            objDataAdapter2.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim objDataTable2 As New DataTable
            objDataAdapter2.Fill(objDataTable2)
            If objDataTable2.Rows.Count > 0 Then
                勤務態度.Text = objDataTable2(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = objDataTable2(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = objDataTable2(0).Item("顧客対応査定の合計").ToString
                報連相.Text = objDataTable2(0).Item("報連相査定の合計").ToString
                事務処理.Text = objDataTable2(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(objDataTable2(0).Item("勤務態度査定の合計").ToString) + Val(objDataTable2(0).Item("自己啓発査定の合計").ToString) + Val(objDataTable2(0).Item("顧客対応査定の合計").ToString) + Val(objDataTable2(0).Item("報連相査定の合計").ToString) + Val(objDataTable2(0).Item("事務処理査定の合計").ToString)
                賞与予算額.Text = objDataTable2(0).Item("賞与予算額").ToString

            End If
            Form_Current()
        End If
    End Sub
End Class
