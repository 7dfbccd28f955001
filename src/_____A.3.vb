' Keeps two running score totals on the bonus-setting form in step with what the user types. When
' the 顧客対応査定 or 報連相査定 box changes, loses focus or gets Enter, a handler reads previously stored
' scores from the Access database and writes stored sum plus typed value into the matching total
' box (顧客対応 or 報連相). Each handler builds its own Jet OLE DB connection, picks one of three SQL
' queries from the current month, and fills a DataTable grouped by 支給年月. The three month ranges
' are disjoint and together cover 1 to 12, so exactly one query runs per event. Apart from the
' text boxes themselves, the handlers share no state.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Score input boxes; only 顧客対応査定 and 報連相査定 are handled below, and their text is read through
    ''' Val in the summed branch, so blank or non-numeric text counts as 0 there.
    ''' </summary>
    Friend WithEvents 勤務態度査定 As System.Windows.Forms.TextBox
    Friend WithEvents 自己啓発査定 As System.Windows.Forms.TextBox
    Friend WithEvents 顧客対応査定 As System.Windows.Forms.TextBox
    Friend WithEvents 報連相査定 As System.Windows.Forms.TextBox
    Friend WithEvents 事務処理査定 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Recomputes the 顧客対応 total only when Enter is pressed, but the query and Fill still run on
    ''' every key press because the key test sits inside each month block after the fill.
    ''' </summary>
    Private Sub 顧客対応査定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 顧客対応査定.KeyDown

        ' DataAdapter.Fill opens this connection itself when it is closed and closes it again
        ' afterwards, so no explicit Open is needed; the database path is fixed.
        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '上期期中採用社員を含めた合計の計算        
        If Month(Now) >= 1 And Month(Now) < 6 Then
            ' January to May matches the previous December. Left takes the first four characters
            ' of the short date, so this relies on a culture whose short date begins with a
            ' four-digit year; e.g. on 2020/03/15, "2020" - 1989 = 31 and the key is 'H31.12'. The
            ' string minus integer is converted to a number before & joins it back into the SQL.
            Dim myAdapter1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1989 & ".12'", myConnection)
            Dim myTable1 As DataTable = New DataTable
            myAdapter1.Fill(myTable1)
            ' Other keys leave the total untouched even though the data was already fetched.
            If e.KeyCode = Keys.Enter Then
                ' With no stored row for that period there is nothing to add, so the typed text is
                ' copied as is; otherwise the summed column is added to Val of the input, e.g.
                ' stored 12 plus typed 3 gives 15. A null sum becomes an empty string, which Val
                ' reads as 0.
                If myTable1.Rows.Count = 0 Then
                    顧客対応.Text = 顧客対応査定.Text
                Else
                    顧客対応.Text = Val(myTable1(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
                End If
            End If
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            ' June to October uses year minus 1988 with suffix .07, e.g. on 2020/07/01 the key is
            ' 'H32.07'.
            Dim myAdapter2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".07'", myConnection)
            Dim myTable2 As DataTable = New DataTable
            myAdapter2.Fill(myTable2)
            If e.KeyCode = Keys.Enter Then
                ' Same branches as the first block with the test inverted: a row present adds the
                ' stored sum, none copies the typed text.
                If myTable2.Rows.Count > 0 Then
                    顧客対応.Text = Val(myTable2(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
                Else
                    顧客対応.Text = 顧客対応査定.Text
                End If
            End If
        End If
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            ' November and December use year minus 1988 with suffix .12, so on 2020/11/20 the key
            ' is 'H32.12', the current year's December rather than the previous one used from
            ' January to May.
            Dim myAdapter3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".12'", myConnection)
            Dim myTable3 As DataTable = New DataTable
            myAdapter3.Fill(myTable3)
            If e.KeyCode = Keys.Enter Then
                If myTable3.Rows.Count > 0 Then
                    顧客対応.Text = Val(myTable3(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
                Else
                    顧客対応.Text = 顧客対応査定.Text
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same month-based calculation as the KeyDown handler but without the Enter test, so leaving
    ''' the box always rewrites 顧客対応.
    ''' </summary>
    Private Sub 顧客対応査定_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 顧客対応査定.Leave

        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '上期期中採用社員を含めた合計の計算        
        If Month(Now) >= 1 And Month(Now) < 6 Then
            Dim myAdapter1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1989 & ".12'", myConnection)
            Dim myTable1 As DataTable = New DataTable
            myAdapter1.Fill(myTable1)
            If myTable1.Rows.Count = 0 Then
                顧客対応.Text = 顧客対応査定.Text
            Else
                顧客対応.Text = Val(myTable1(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            End If
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim myAdapter2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".07'", myConnection)
            Dim myTable2 As DataTable = New DataTable
            myAdapter2.Fill(myTable2)
            If myTable2.Rows.Count > 0 Then
                顧客対応.Text = Val(myTable2(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            Else
                顧客対応.Text = 顧客対応査定.Text
            End If
        End If
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            Dim myAdapter3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".12'", myConnection)
            Dim myTable3 As DataTable = New DataTable
            myAdapter3.Fill(myTable3)
            If myTable3.Rows.Count > 0 Then
                顧客対応.Text = Val(myTable3(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            Else
                顧客対応.Text = 顧客対応査定.Text
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs the same query on every text change, so each typed or deleted character causes a
    ''' database read and rewrites 顧客対応; together with Leave and KeyDown, the total can be computed
    ''' up to three times for one entry.
    ''' </summary>
    Private Sub 顧客対応査定_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 顧客対応査定.TextChanged

        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '上期期中採用社員を含めた合計の計算        
        If Month(Now) >= 1 And Month(Now) < 6 Then
            Dim myAdapter1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1989 & ".12'", myConnection)
            Dim myTable1 As DataTable = New DataTable
            myAdapter1.Fill(myTable1)
            If myTable1.Rows.Count = 0 Then
                顧客対応.Text = 顧客対応査定.Text
            Else
                顧客対応.Text = Val(myTable1(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            End If
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim myAdapter2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".07'", myConnection)
            Dim myTable2 As DataTable = New DataTable
            myAdapter2.Fill(myTable2)
            If myTable2.Rows.Count > 0 Then
                顧客対応.Text = Val(myTable2(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            Else
                顧客対応.Text = 顧客対応査定.Text
            End If
        End If
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            Dim myAdapter3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".12'", myConnection)
            Dim myTable3 As DataTable = New DataTable
            myAdapter3.Fill(myTable3)
            ' Val on both sides forces numeric addition; + on two strings would concatenate
            ' instead, e.g. "12" + "3" giving "123".
            If myTable3.Rows.Count > 0 Then
                顧客対応.Text = Val(myTable3(0).Item("顧客対応査定の合計").ToString) + Val(顧客対応査定.Text)
            Else
                顧客対応.Text = 顧客対応査定.Text
            End If
        End If

    End Sub
    ''' <summary>
    ''' Mirror of the 顧客対応査定 KeyDown handler for 報連相: same three queries and month ranges, but it
    ''' reads the 報連相査定の合計 column and writes to 報連相 on Enter.
    ''' </summary>
    Private Sub 報連相査定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 報連相査定.KeyDown

        Dim myConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '上期期中採用社員を含めた合計の計算        
        If Month(Now) >= 1 And Month(Now) < 6 Then
            ' The query returns all five summed columns plus 支給年月, yet each handler reads only one
            ' column, so handling another score box needs just a different column alias and target
            ' box.
            Dim myAdapter1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1989 & ".12'", myConnection)
            Dim myTable1 As DataTable = New DataTable
            myAdapter1.Fill(myTable1)
            If e.KeyCode = Keys.Enter Then
                If myTable1.Rows.Count = 0 Then
                    報連相.Text = 報連相査定.Text
                Else
                    報連相.Text = Val(myTable1(0).Item("報連相査定の合計").ToString) + Val(報連相査定.Text)
                End If
            End If
        End If
        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim myAdapter2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".07'", myConnection)
            Dim myTable2 As DataTable = New DataTable
            myAdapter2.Fill(myTable2)
            If e.KeyCode = Keys.Enter Then
                If myTable2.Rows.Count > 0 Then
                    報連相.Text = Val(myTable2(0).Item("報連相査定の合計").ToString) + Val(報連相査定.Text)
                Else
                    報連相.Text = 報連相査定.Text
                End If
            End If
        End If
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            Dim myAdapter3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(System.DateTime.Now.ToShortDateString(), 4) - 1988 & ".12'", myConnection)
            Dim myTable3 As DataTable = New DataTable
            myAdapter3.Fill(myTable3)
            If e.KeyCode = Keys.Enter Then
                ' As elsewhere, the Double result is converted back to text for the box, e.g. 7.5
                ' + 2 shows as 9.5.
                If myTable3.Rows.Count > 0 Then
                    報連相.Text = Val(myTable3(0).Item("報連相査定の合計").ToString) + Val(報連相査定.Text)
                Else
                    報連相.Text = 報連相査定.Text
                End If
            End If
        End If

    End Sub

End Class
