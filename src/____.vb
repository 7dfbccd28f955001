Imports System.Data.OleDb
''' <summary>
''' Both procedures read the same Jet database file at a fixed path. They rely on the 基本データ form for
''' the employee number, its typed DataSet and its TableAdapter.
''' </summary>
Module 健康保険
    ''' <summary>
    ''' Reads the 基本給及び諸手当の合計 values for April, May and June for the employee number in
    ''' 基本データ.txt整理番号 and averages the months found. It maps that average to a standard monthly
    ''' amount and writes it to 健康保険標準報酬月額, either by adding a new row or by an UPDATE for that
    ''' WoID.
    ''' </summary>
    Public Sub 標準報酬月額()
        ' The connection string names the Jet 4.0 OLE DB provider and one absolute path to a
        ' single .mdb file. The same string is written out five times in this module: once for cn
        ' in each procedure and once for each cn3 Using block. Moving the database therefore means
        ' changing every copy. Creating the OleDbConnection does not open it, so nothing touches
        ' the database until the first Fill below.
        Dim cn As OleDbConnection = New OleDbConnection( _
"Provider=Microsoft.Jet.OLEDB.4.0;" _
        & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' cn is still closed here, so Fill opens it itself and closes it again afterwards. Each
        ' later Fill on cn does the same.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 健康保険料額表", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)

        ' Before July the previous year's April to June rows are read. Year(Now) - 1989 is one
        ' less than the Heisei year number that Year(Now) - 1988 gives in the Else branch. From
        ' July on, the current year's rows are read.
        If Month(Now) <= 6 Then

            ' 実施年月 is matched as text of the form "H" + era year + ".04". The stored labels must
            ' use exactly this format, with a two-digit month after a dot, or no row is found.
            Dim da4 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1989) & ".04' And WoID=?", cn)
            ' OLE DB binds "?" placeholders by position, not by the "@WoID" name, so this single
            ' parameter fills the only "?" in the query. Val reads the leading number of the text
            ' box, so text that does not start with a number gives 0 and matches WoID 0.
            da4.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            ' dt4 collects the April rows for this WoID. Only whether it has any row decides the
            ' formula below. ElementAtOrDefault(0) is called on it only inside checks that have
            ' already required dt4.Rows.Count > 0, so the default value Nothing is never indexed
            ' in these branches. The same holds for dt5 and dt6.
            Dim dt4 As DataTable = New DataTable()
            da4.Fill(dt4)

            ' The May query differs from the April one only in the ".05" suffix. When
            ' Year(Date.Now) returns 2018 in this branch, 2018 - 1989 = 29, so the text compared
            ' is 'H29.05' and the rows labelled for the previous year are read.
            Dim da5 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1989) & ".05' And WoID=?", cn)
            ' Val ignores blanks and stops at the first character that cannot belong to a number,
            ' so "12", " 12 " and "12A" all give 12. The same conversion is used for every query,
            ' for the Select check and for the new row's WoID, so all steps act on the same
            ' number.
            da5.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            Dim dt5 As DataTable = New DataTable()
            da5.Fill(dt5)

            ' The June query is the last of the three month reads. The three Fill calls run one
            ' after another on cn, and each one opens and closes the connection separately, so
            ' they are three separate reads rather than one combined query.
            Dim da6 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1989) & ".06' And WoID=?", cn)
            da6.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            Dim dt6 As DataTable = New DataTable()
            ' After this Fill, dt4, dt5 and dt6 each hold zero or more rows. From here on, the
            ' only inputs to the average are their row counts and the 基本給及び諸手当の合計 value in the
            ' first row of each.
            da6.Fill(dt6)

            ' The whole 基本データ table is loaded here only so that whether it holds this WoID can decide
            ' between insert and update below.
            Dim da3 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 基本データ", cn)
            ' dt3 receives every 基本データ row, not only the one for this WoID. The decision below
            ' uses DataTable.Select on this in-memory copy, so it reflects the database as da3
            ' read it at this moment, not the contents of the form's DataSet.
            Dim dt3 As DataTable = New DataTable()
            da3.Fill(dt3)
            ' i holds the truncated average as a Long. It starts at 0, and that 0 is what the
            ' banding sees when no month combination matches.
            Dim i As Long
            ' Every combination of months with at least one row is handled. With no rows at all, i
            ' keeps its default of 0 and falls into the lowest band.
            If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then

                ' The average is truncated by Int before banding. For example 200000, 210000 and
                ' 215000 sum to 625000, and 625000 / 3 = 208333.33. That becomes 208333, which
                ' lands in the 195000 to 210000 band and gives 200000. Only the first row of each
                ' month's table is used; further rows for the same month and WoID are ignored.
                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 3)
            End If

            ' Each of the seven month checks fixes all three counts as either zero or non-zero, so
            ' the conditions exclude one another and at most one of them assigns i. Their order
            ' therefore does not change the result. And evaluates all three comparisons without
            ' short-circuiting, which costs nothing here because reading Count has no side effect.
            If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count = 0 Then

                ' Int rounds down to the next whole number, so a stored 150000.9 becomes 150000,
                ' and a negative -0.5 would become -1. The whole-number result is stored in the
                ' Long i, which is the only value every band test below compares.
                i = Int(Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))

            End If
            ' April and May are averaged over two months when June has no row, while an April-only
            ' result is used as is, without dividing. For example (180000 + 190001) / 2 = 185000.5
            ' is truncated to 185000, which falls in the 185000 to 195000 band.
            If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)

            End If
            ' A May-only result is used as is.
            If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

                ' With only May present, its value is banded directly. For example, 199999 stays
                ' 199999 and lands in the 195000 to 210000 band.
                i = Int(Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))
            End If
            ' May and June are averaged over two months when April has no row.
            If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then
                ' For example, (200000 + 205001) / 2 = 202500.5 is truncated to 202500. That falls
                ' in the 195000 to 210000 band and gives 200000.
                i = Int((Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)
            End If
            ' With April and June present but no May, the divisor is 2, not 3, so the missing
            ' month does not pull the average toward zero. For example, 240000 and 260000 average
            ' to exactly 250000. That is the lower bound of the 250000 to 270000 band, so it gives
            ' 260000.
            If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)
            End If
            If dt4.Rows.Count = 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
                ' June alone is used directly, just as April alone and May alone are. When only
                ' one month has a row, that single month's amount decides the band.
                i = Int(Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))
            End If

            ' The choice between inserting and updating depends on whether a row exists for this
            ' WoID. A row of this WoID sends the code to the UPDATE path.
            If dt3.Select("WoID = " & Val(基本データ.txt整理番号.Text)).Length = 0 Then

                ' The typed row comes from the DataSet held by the 基本データ form. The insert
                ' therefore goes through that form's DataSet and TableAdapter, not through the
                ' local connection cn.
                Dim row As 給与計算体験版DBDataSet.基本データRow

                ' New基本データRow only creates a detached row. It becomes part of the table when
                ' Add基本データRow runs after the band is set, and only WoID and 健康保険標準報酬月額 are set on it here.
                row = 基本データ.給与計算体験版DBDataSet.基本データ.New基本データRow()
                ' The new row's WoID is the same Val result used in the queries and in the Select
                ' check. That check has just found no such WoID in da3's copy, so this is the
                ' first row for that number as far as that read shows.
                row.WoID = Val(基本データ.txt整理番号.Text)

                ' If adding or saving the row throws, the message is shown with the 基本データ form's
                ' caption as its title. The method then ends without trying the UPDATE path.
                Try
                    ' Each band includes its lower bound and excludes its upper bound, so 62999
                    ' maps to 58000 and 63000 maps to 68000. The checks are separate Ifs rather
                    ' than ElseIf, so every band is tested on each run.
                    If i < 63000 Then
                        row.健康保険標準報酬月額 = 58000
                    End If
                    ' An average of 70500 passes both 70500 >= 63000 and 70500 < 73000, so this
                    ' test stores 68000. This range ends at 73000, exactly where the next one
                    ' starts, so 72999 gives 68000 and 73000 gives 78000.
                    If i >= 63000 And i < 73000 Then
                        row.健康保険標準報酬月額 = 68000
                    End If
                    If i >= 73000 And i < 83000 Then
                        row.健康保険標準報酬月額 = 78000
                    End If
                    If i >= 83000 And i < 93000 Then
                        row.健康保険標準報酬月額 = 88000
                    End If
                    ' This band is 8000 wide and the next one, 101000 to 107000, is only 6000
                    ' wide. The bounds follow no single step, so they are kept as literal pairs
                    ' rather than computed from i.
                    If i >= 93000 And i < 101000 Then
                        row.健康保険標準報酬月額 = 98000
                    End If
                    If i >= 101000 And i < 107000 Then
                        row.健康保険標準報酬月額 = 104000
                    End If
                    If i >= 107000 And i < 114000 Then
                        row.健康保険標準報酬月額 = 110000
                    End If
                    If i >= 114000 And i < 122000 Then
                        row.健康保険標準報酬月額 = 118000
                    End If
                    ' The 122000 to 130000, 130000 to 138000 and 138000 to 146000 bands are all
                    ' 8000 wide. An average of 125000 falls in the first of them and is stored as
                    ' 126000.
                    If i >= 122000 And i < 130000 Then
                        row.健康保険標準報酬月額 = 126000
                    End If
                    If i >= 130000 And i < 138000 Then
                        row.健康保険標準報酬月額 = 134000
                    End If
                    If i >= 138000 And i < 146000 Then
                        row.健康保険標準報酬月額 = 142000
                    End If
                    ' The 146000 to 155000 band is 9000 wide. It sits between the 8000-wide bands
                    ' below it and the 10000-wide bands that run from 155000 up to 195000.
                    If i >= 146000 And i < 155000 Then
                        row.健康保険標準報酬月額 = 150000
                    End If
                    If i >= 155000 And i < 165000 Then
                        row.健康保険標準報酬月額 = 160000
                    End If
                    If i >= 165000 And i < 175000 Then
                        row.健康保険標準報酬月額 = 170000
                    End If
                    If i >= 175000 And i < 185000 Then
                        row.健康保険標準報酬月額 = 180000
                    End If
                    If i >= 185000 And i < 195000 Then
                        row.健康保険標準報酬月額 = 190000
                    End If
                    If i >= 195000 And i < 210000 Then
                        row.健康保険標準報酬月額 = 200000
                    End If
                    ' From 210000 up to 350000 the bands are 20000 wide. Their lower bounds are
                    ' 210000, 230000, 250000, 270000, 290000, 310000 and 330000. An average of
                    ' 245000 lands in the 230000 to 250000 band and stores 240000.
                    If i >= 210000 And i < 230000 Then
                        row.健康保険標準報酬月額 = 220000
                    End If
                    If i >= 230000 And i < 250000 Then
                        row.健康保険標準報酬月額 = 240000
                    End If
                    If i >= 250000 And i < 270000 Then
                        row.健康保険標準報酬月額 = 260000
                    End If
                    If i >= 270000 And i < 290000 Then
                        row.健康保険標準報酬月額 = 280000
                    End If
                    If i >= 290000 And i < 310000 Then
                        row.健康保険標準報酬月額 = 300000
                    End If
                    If i >= 310000 And i < 330000 Then
                        row.健康保険標準報酬月額 = 320000
                    End If
                    If i >= 330000 And i < 350000 Then
                        row.健康保険標準報酬月額 = 340000
                    End If
                    If i >= 350000 And i < 375000 Then
                        row.健康保険標準報酬月額 = 360000
                    End If
                    If i >= 370000 And i < 395000 Then
                        row.健康保険標準報酬月額 = 380000
                    End If
                    ' From 395000 up to 695000 the bands are 30000 wide. An average of 400000
                    ' gives 410000, and 694999 still gives 680000.
                    If i >= 395000 And i < 425000 Then
                        row.健康保険標準報酬月額 = 410000
                    End If
                    If i >= 425000 And i < 455000 Then
                        row.健康保険標準報酬月額 = 440000
                    End If
                    If i >= 455000 And i < 485000 Then
                        row.健康保険標準報酬月額 = 470000
                    End If
                    If i >= 485000 And i < 515000 Then
                        row.健康保険標準報酬月額 = 500000
                    End If
                    If i >= 515000 And i < 545000 Then
                        row.健康保険標準報酬月額 = 530000
                    End If
                    If i >= 545000 And i < 575000 Then
                        row.健康保険標準報酬月額 = 560000
                    End If
                    If i >= 575000 And i < 605000 Then
                        row.健康保険標準報酬月額 = 590000
                    End If
                    If i >= 605000 And i < 635000 Then
                        row.健康保険標準報酬月額 = 620000
                    End If
                    If i >= 635000 And i < 665000 Then
                        row.健康保険標準報酬月額 = 650000
                    End If
                    If i >= 665000 And i < 695000 Then
                        row.健康保険標準報酬月額 = 680000
                    End If
                    ' The bands widen above 695000. This one is 35000 wide, then come two of 40000
                    ' and one of 45000, four of 50000 from 855000 to 1055000, and two of 60000
                    ' below the cap.
                    If i >= 695000 And i < 730000 Then
                        row.健康保険標準報酬月額 = 710000
                    End If
                    If i >= 730000 And i < 770000 Then
                        row.健康保険標準報酬月額 = 750000
                    End If
                    If i >= 770000 And i < 810000 Then
                        row.健康保険標準報酬月額 = 790000
                    End If
                    If i >= 810000 And i < 855000 Then
                        row.健康保険標準報酬月額 = 830000
                    End If
                    If i >= 855000 And i < 905000 Then
                        row.健康保険標準報酬月額 = 880000
                    End If
                    If i >= 905000 And i < 955000 Then
                        row.健康保険標準報酬月額 = 930000
                    End If
                    If i >= 955000 And i < 1005000 Then
                        row.健康保険標準報酬月額 = 980000
                    End If
                    ' i is a Long, so averages of a million and more are compared without
                    ' overflow. An average of 1020000 lands in this band and gives 1030000.
                    If i >= 1005000 And i < 1055000 Then
                        row.健康保険標準報酬月額 = 1030000
                    End If
                    If i >= 1055000 And i < 1115000 Then
                        row.健康保険標準報酬月額 = 1090000
                    End If
                    If i >= 1115000 And i < 1175000 Then
                        row.健康保険標準報酬月額 = 1150000
                    End If
                    ' Any average at or above 1175000 is capped at the top value of 1210000.
                    ' Anything below 63000, including 0 and negative averages, already got 58000
                    ' in the first check.
                    If i >= 1175000 Then
                        row.健康保険標準報酬月額 = 1210000
                    End If

                    基本データ.給与計算体験版DBDataSet.基本データ.Add基本データRow(row)
                    基本データ.基本データTableAdapter.Update(基本データ.給与計算体験版DBDataSet.基本データ)
                Catch ex As Exception
                    ' The Catch covers both Add基本データRow and the TableAdapter's Update. Update
                    ' sends every pending change in the form's 基本データ table, not only the new row.
                    ' If Update throws, nothing here removes the row that was just added, so it
                    ' stays in the form's DataSet.
                    MsgBox(ex.Message, , 基本データ.Text)
                    Exit Sub
                End Try
            Else

                ' A separate connection is used for the UPDATE commands. Using closes it when the
                ' block ends, including after an exception has been caught inside.
                Using cn3 As New OleDbConnection( _
"Provider=Microsoft.Jet.OLEDB.4.0;" _
    & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    ' The Try starts before Open, so a database that cannot be opened is reported
                    ' through the same Catch and message as a failing UPDATE.
                    Try
                        ' One command object is reused for every band. Its parameter collection
                        ' stays in place while only CommandText changes, so the WoID value added
                        ' once binds to each UPDATE's "?".
                        Dim cmd3 = cn3.CreateCommand
                        ' The command is bound to cn3 from CreateCommand on. The connection only
                        ' has to be open before the first ExecuteNonQuery.
                        cn3.Open()
                        ' Val returns a Double, so AddWithValue gives the parameter a Double type.
                        ' Jet compares that value with WoID in the WHERE clause of whichever
                        ' UPDATE runs.
                        cmd3.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

                        ' The band value is written directly into the SQL text, and only WoID is
                        ' passed as a parameter. If no row has this WoID, ExecuteNonQuery affects
                        ' zero rows and no error is raised.
                        If i < 63000 Then '条件で各先の数字と健康保険料を入力する欄がどこにあるのかを指定
                            '健康保険料は基本データから行う
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =58000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            ' ExecuteNonQuery sends the statement through cn3 at once. No DataSet
                            ' is involved, so the form's 基本データ table does not show the new value
                            ' until it is loaded again.
                            cmd3.ExecuteNonQuery()

                        End If
                        ' txt is declared inside this If block, so its scope ends at End If. That
                        ' is why the next block can declare its own txt under the same name.
                        If i >= 63000 And i < 73000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =68000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 73000 And i < 83000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =78000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 83000 And i < 93000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =88000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 93000 And i < 101000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =98000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of 105000 meets 101000 <= i < 107000, so this block writes
                        ' 104000 for this WoID.
                        If i >= 101000 And i < 107000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =104000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 107000 And i < 114000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =110000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 114000 And i < 122000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =118000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 122000 And i < 130000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =126000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 130000 And i < 138000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =134000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 138000 And i < 146000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =142000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 146000 And i < 155000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =150000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 155000 And i < 165000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =160000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 165000 And i < 175000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =170000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' For example, April to June amounts of 180000, 182000 and 184000 sum to
                        ' 546000, and 546000 / 3 = 182000, so this block writes 180000.
                        If i >= 175000 And i < 185000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =180000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 185000 And i < 195000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =190000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' The 208333 from the earlier averaging example reaches this block and
                        ' writes 200000 into the existing row for the WoID.
                        If i >= 195000 And i < 210000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =200000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 210000 And i < 230000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =220000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 230000 And i < 250000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =240000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 250000 And i < 270000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =260000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 270000 And i < 290000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =280000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of exactly 310000 fails i < 310000 here. It is handled by the
                        ' next block instead, which writes 320000.
                        If i >= 290000 And i < 310000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =300000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 310000 And i < 330000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =320000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 330000 And i < 350000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =340000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 350000 And i < 375000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =360000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 370000 And i < 395000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =380000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of 410000 passes this test and writes 410000, because that
                        ' value lies inside the 395000 to 425000 band.
                        If i >= 395000 And i < 425000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =410000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 425000 And i < 455000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =440000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 455000 And i < 485000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =470000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 485000 And i < 515000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =500000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 515000 And i < 545000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =530000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 545000 And i < 575000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =560000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 575000 And i < 605000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =590000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 605000 And i < 635000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =620000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 635000 And i < 665000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =650000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 665000 And i < 695000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =680000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' The 695000 to 730000 band is 35000 wide. An average of 700000 writes
                        ' 710000.
                        If i >= 695000 And i < 730000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =710000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 730000 And i < 770000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =750000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 770000 And i < 810000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =790000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 810000 And i < 855000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =830000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 855000 And i < 905000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =880000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 905000 And i < 955000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =930000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 955000 And i < 1005000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =980000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 1005000 And i < 1055000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1030000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 1055000 And i < 1115000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1090000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' The last bounded band runs from 1115000 up to 1175000. An average of
                        ' 1150000 writes 1150000.
                        If i >= 1115000 And i < 1175000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1150000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' Every average of 1175000 or more is written as the top value 1210000.
                        If i >= 1175000 Then
                            ' This test has no upper bound, so an average of several million still
                            ' writes 1210000.
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1210000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If

                    Catch ex As Exception
                        ' Any failure while opening the database or running an UPDATE ends up
                        ' here. Bands tested after the failing one are not reached, and updates
                        ' already executed are not rolled back, since no transaction is used.
                        MsgBox("更新が失敗しました" & vbCrLf & vbCrLf _
                              & ex.Message)
                    End Try

                End Using


            End If
        Else

            ' From July on, the Heisei year number Year(Now) - 1988 is used, so these queries read
            ' the current year's April to June. The rest of this branch repeats the averaging,
            ' banding and insert-or-update steps above.
            Dim da4 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1988) & ".04' And WoID=?", cn)
            ' Here 2018 - 1988 = 30 builds 'H30.04', the same label the other branch builds from
            ' 2019 - 1989 = 30. So runs made from July of one year through June of the next all
            ' read the same April to June rows.
            da4.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            ' dt4, dt5, dt6, dt3 and i are locals of this call. Nothing carries over between
            ' calls, and every run reads the database again.
            Dim dt4 As DataTable = New DataTable()
            da4.Fill(dt4)

            ' The May label uses the same year number as April. When Year(Date.Now) returns 2018
            ' in this branch, the text compared is 'H30.05'.
            Dim da5 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1988) & ".05' And WoID=?", cn)
            ' As in the other branch, the value comes from Val of the text box and binds by
            ' position to the single "?" in this query.
            da5.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            Dim dt5 As DataTable = New DataTable()
            da5.Fill(dt5)

            ' The June query completes the three month reads for the current year. Each Fill opens
            ' and closes cn on its own.
            Dim da6 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - 1988) & ".06' And WoID=?", cn)
            da6.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

            Dim dt6 As DataTable = New DataTable()
            da6.Fill(dt6)

            ' dt3 is read again on every call. A 基本データ row saved by an earlier run of either
            ' procedure is therefore found, and that WoID takes the UPDATE path.
            Dim da3 As OleDbDataAdapter = New OleDbDataAdapter( _
"SELECT * FROM 基本データ", cn)
            Dim dt3 As DataTable = New DataTable()
            da3.Fill(dt3)
            ' This i is declared separately from the one in the other branch. VB initialises it to
            ' 0, which the existing comment below relies on.
            Dim i As Long
            ' The same month combinations as above are handled; with no rows at all i stays
            ' at 0, which maps to the lowest band.
            If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then

                ' For example, 250000, 255000 and 262000 sum to 767000, and 767000 / 3 =
                ' 255666.67. That truncates to 255666, falls in the 250000 to 270000 band and
                ' gives 260000.
                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 3)
            End If

            ' With April alone, Int leaves a whole amount unchanged, so 233000 is banded as 233000
            ' and gives 240000.
            If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count = 0 Then

                i = Int(Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))

            End If
            ' For example, (300000 + 301001) / 2 = 300500.5 truncates to 300500. That falls in the
            ' 290000 to 310000 band and gives 300000.
            If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)

            End If
            If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

                ' May alone is used as it is, with no division.
                i = Int(Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))
            End If
            If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then
                ' May and June are averaged over two months when April has no row. For example,
                ' (150000 + 160000) / 2 = 155000 is the lower bound of its band and gives 160000.
                i = Int((Val(dt5.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)
            End If
            If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
                ' April and June without May are also divided by 2. For example, 100000 + 103000 =
                ' 203000, and 203000 / 2 = 101500, which falls in the 101000 to 107000 band and
                ' gives 104000.
                i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString)) / 2)
            End If
            If dt4.Rows.Count = 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
                ' June alone is used directly. For example, 64000 gives 68000.
                i = Int(Val(dt6.AsEnumerable.ElementAtOrDefault(0)("基本給及び諸手当の合計").ToString))
            End If

            ' As above, no 基本データ row for the form's WoID leads to adding a new row, and a row of
            ' that WoID leads to the UPDATE path keyed on it.
            If dt3.Select("WoID = " & Val(基本データ.txt整理番号.Text)).Length = 0 Then

                ' The row type comes from the typed DataSet. The column names and types of the
                ' insert are those of the form's typed 基本データ table, not of dt3.
                Dim row As 給与計算体験版DBDataSet.基本データRow

                row = 基本データ.給与計算体験版DBDataSet.基本データ.New基本データRow()
                ' Only WoID and 健康保険標準報酬月額 are assigned to this row in this procedure. Every other
                ' column keeps whatever the typed table gives a new row.
                row.WoID = Val(基本データ.txt整理番号.Text)

                Try
                    If i < 63000 Then
                        row.健康保険標準報酬月額 = 58000
                    End If
                    If i >= 63000 And i < 73000 Then
                        row.健康保険標準報酬月額 = 68000
                    End If
                    If i >= 73000 And i < 83000 Then
                        row.健康保険標準報酬月額 = 78000
                    End If
                    If i >= 83000 And i < 93000 Then
                        row.健康保険標準報酬月額 = 88000
                    End If
                    If i >= 93000 And i < 101000 Then
                        row.健康保険標準報酬月額 = 98000
                    End If
                    ' 106999 still meets i < 107000 and stores 104000. 107000 moves on to the next
                    ' band and stores 110000.
                    If i >= 101000 And i < 107000 Then
                        row.健康保険標準報酬月額 = 104000
                    End If
                    If i >= 107000 And i < 114000 Then
                        row.健康保険標準報酬月額 = 110000
                    End If
                    If i >= 114000 And i < 122000 Then
                        row.健康保険標準報酬月額 = 118000
                    End If
                    If i >= 122000 And i < 130000 Then
                        row.健康保険標準報酬月額 = 126000
                    End If
                    If i >= 130000 And i < 138000 Then
                        row.健康保険標準報酬月額 = 134000
                    End If
                    If i >= 138000 And i < 146000 Then
                        row.健康保険標準報酬月額 = 142000
                    End If
                    ' An average of exactly 150000 lies in the 146000 to 155000 band and stores
                    ' 150000.
                    If i >= 146000 And i < 155000 Then
                        row.健康保険標準報酬月額 = 150000
                    End If
                    If i >= 155000 And i < 165000 Then
                        row.健康保険標準報酬月額 = 160000
                    End If
                    If i >= 165000 And i < 175000 Then
                        row.健康保険標準報酬月額 = 170000
                    End If
                    If i >= 175000 And i < 185000 Then
                        row.健康保険標準報酬月額 = 180000
                    End If
                    If i >= 185000 And i < 195000 Then
                        row.健康保険標準報酬月額 = 190000
                    End If
                    ' 209999 is the largest whole average that stores 200000. One more, 210000,
                    ' stores 220000.
                    If i >= 195000 And i < 210000 Then
                        row.健康保険標準報酬月額 = 200000
                    End If
                    If i >= 210000 And i < 230000 Then
                        row.健康保険標準報酬月額 = 220000
                    End If
                    If i >= 230000 And i < 250000 Then
                        row.健康保険標準報酬月額 = 240000
                    End If
                    If i >= 250000 And i < 270000 Then
                        row.健康保険標準報酬月額 = 260000
                    End If
                    If i >= 270000 And i < 290000 Then
                        row.健康保険標準報酬月額 = 280000
                    End If
                    ' An average of 300000 lies in the 290000 to 310000 band and stores 300000.
                    If i >= 290000 And i < 310000 Then
                        row.健康保険標準報酬月額 = 300000
                    End If
                    If i >= 310000 And i < 330000 Then
                        row.健康保険標準報酬月額 = 320000
                    End If
                    If i >= 330000 And i < 350000 Then
                        row.健康保険標準報酬月額 = 340000
                    End If
                    If i >= 350000 And i < 375000 Then
                        row.健康保険標準報酬月額 = 360000
                    End If
                    If i >= 370000 And i < 395000 Then
                        row.健康保険標準報酬月額 = 380000
                    End If
                    If i >= 395000 And i < 425000 Then
                        row.健康保険標準報酬月額 = 410000
                    End If
                    If i >= 425000 And i < 455000 Then
                        row.健康保険標準報酬月額 = 440000
                    End If
                    If i >= 455000 And i < 485000 Then
                        row.健康保険標準報酬月額 = 470000
                    End If
                    If i >= 485000 And i < 515000 Then
                        row.健康保険標準報酬月額 = 500000
                    End If
                    If i >= 515000 And i < 545000 Then
                        row.健康保険標準報酬月額 = 530000
                    End If
                    If i >= 545000 And i < 575000 Then
                        row.健康保険標準報酬月額 = 560000
                    End If
                    If i >= 575000 And i < 605000 Then
                        row.健康保険標準報酬月額 = 590000
                    End If
                    If i >= 605000 And i < 635000 Then
                        row.健康保険標準報酬月額 = 620000
                    End If
                    If i >= 635000 And i < 665000 Then
                        row.健康保険標準報酬月額 = 650000
                    End If
                    If i >= 665000 And i < 695000 Then
                        row.健康保険標準報酬月額 = 680000
                    End If
                    If i >= 695000 And i < 730000 Then
                        row.健康保険標準報酬月額 = 710000
                    End If
                    ' An average of 750000 lies in the 730000 to 770000 band and stores 750000.
                    If i >= 730000 And i < 770000 Then
                        row.健康保険標準報酬月額 = 750000
                    End If
                    If i >= 770000 And i < 810000 Then
                        row.健康保険標準報酬月額 = 790000
                    End If
                    If i >= 810000 And i < 855000 Then
                        row.健康保険標準報酬月額 = 830000
                    End If
                    If i >= 855000 And i < 905000 Then
                        row.健康保険標準報酬月額 = 880000
                    End If
                    If i >= 905000 And i < 955000 Then
                        row.健康保険標準報酬月額 = 930000
                    End If
                    If i >= 955000 And i < 1005000 Then
                        row.健康保険標準報酬月額 = 980000
                    End If
                    If i >= 1005000 And i < 1055000 Then
                        row.健康保険標準報酬月額 = 1030000
                    End If
                    ' The 1055000 to 1115000 band is 60000 wide. An average of 1100000 stores
                    ' 1090000.
                    If i >= 1055000 And i < 1115000 Then
                        row.健康保険標準報酬月額 = 1090000
                    End If
                    If i >= 1115000 And i < 1175000 Then
                        row.健康保険標準報酬月額 = 1150000
                    End If
                    ' Any average of 1175000 or more stores 1210000, however large it is.
                    If i >= 1175000 Then
                        row.健康保険標準報酬月額 = 1210000
                    End If

                    基本データ.給与計算体験版DBDataSet.基本データ.Add基本データRow(row)
                    基本データ.基本データTableAdapter.Update(基本データ.給与計算体験版DBDataSet.基本データ)
                Catch ex As Exception
                    ' The message box takes its title from the 基本データ form's Text. As in the other
                    ' branch, the row added to the form's DataSet before a failing Update is not
                    ' removed here.
                    MsgBox(ex.Message, , 基本データ.Text)
                    Exit Sub
                End Try
            Else

                ' cn3 is independent of cn and of whatever connection the form's TableAdapter
                ' uses. The UPDATEs below therefore do not pass through the form's DataSet.
                Using cn3 As New OleDbConnection( _
"Provider=Microsoft.Jet.OLEDB.4.0;" _
    & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    Try
                        ' CreateCommand returns an OleDbCommand already tied to cn3, so no
                        ' Connection has to be set before the first ExecuteNonQuery.
                        Dim cmd3 = cn3.CreateCommand
                        ' Open has to succeed before any band runs. If it throws, the Catch shows
                        ' the message and no UPDATE is attempted.
                        cn3.Open()
                        ' This parameter is added once and binds by position to the "?" of each
                        ' UPDATE text assigned below.
                        cmd3.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

                        ' When no April to June row exists, i is 0, and this block writes 58000.
                        If i < 63000 Then '条件で各先の数字と健康保険料を入力する欄がどこにあるのかを指定
                            '健康保険料は基本データから行う
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =58000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()

                        End If
                        ' An average of 70000 writes 68000. The bound 73000 belongs to the next
                        ' block.
                        If i >= 63000 And i < 73000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =68000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 73000 And i < 83000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =78000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 83000 And i < 93000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =88000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 93000 And i < 101000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =98000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 101000 And i < 107000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =104000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of 110000 lies in the 107000 to 114000 band and writes
                        ' 110000.
                        If i >= 107000 And i < 114000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =110000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 114000 And i < 122000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =118000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 122000 And i < 130000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =126000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 130000 And i < 138000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =134000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 138000 And i < 146000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =142000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 146000 And i < 155000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =150000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 155000 And i < 165000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =160000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 165000 And i < 175000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =170000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 175000 And i < 185000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =180000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 185000 And i < 195000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =190000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of 200000 lies in the 195000 to 210000 band and writes
                        ' 200000.
                        If i >= 195000 And i < 210000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =200000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 210000 And i < 230000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =220000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 230000 And i < 250000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =240000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 250000 And i < 270000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =260000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 270000 And i < 290000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =280000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 290000 And i < 310000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =300000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 310000 And i < 330000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =320000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 330000 And i < 350000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =340000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 350000 And i < 375000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =360000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 370000 And i < 395000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =380000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 395000 And i < 425000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =410000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' An average of 440000 lies in the 425000 to 455000 band and writes
                        ' 440000.
                        If i >= 425000 And i < 455000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =440000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 455000 And i < 485000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =470000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 485000 And i < 515000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =500000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 515000 And i < 545000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =530000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 545000 And i < 575000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =560000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 575000 And i < 605000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =590000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 605000 And i < 635000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =620000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 635000 And i < 665000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =650000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 665000 And i < 695000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =680000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 695000 And i < 730000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =710000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 730000 And i < 770000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =750000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 770000 And i < 810000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =790000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' The 810000 to 855000 band is 45000 wide. An average of 830000 writes
                        ' 830000.
                        If i >= 810000 And i < 855000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =830000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 855000 And i < 905000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =880000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 905000 And i < 955000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =930000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 955000 And i < 1005000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =980000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 1005000 And i < 1055000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1030000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 1055000 And i < 1115000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1090000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        If i >= 1115000 And i < 1175000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1150000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If
                        ' There is no upper bound here, so every average from 1175000 up writes
                        ' 1210000.
                        If i >= 1175000 Then
                            Dim txt As String = _
           "UPDATE 基本データ SET 健康保険標準報酬月額 =1210000 WHERE WoID=?"
                            cmd3.CommandText = txt 'コマンドテキストに変数を代入
                            cmd3.ExecuteNonQuery()
                        End If

                    Catch ex As Exception
                        ' No title argument is passed, so the box uses the default title. The two
                        ' vbCrLf put a blank line between the fixed text and ex.Message.
                        MsgBox("更新が失敗しました" & vbCrLf & vbCrLf _
                              & ex.Message)
                    End Try

                End Using


            End If


        End If
    End Sub

    ''' <summary>
    ''' Uses the same April to June averaging as 標準報酬月額, but on the 総支給額 column, and stores a daily
    ''' amount in 健康保険標準報酬日額. Each daily value is the matching monthly value divided by 30 and
    ''' rounded to the nearest 10. For example 58000 / 30 = 1933.3 gives 1930, 104000 / 30 = 3466.7
    ''' gives 3470, and 1210000 / 30 = 40333.3 gives 40330.
    ''' </summary>
    Public Sub 標準報酬日額()
        ' The daily procedure builds its own connection from the same string. It shares no
        ' variable with 標準報酬月額; the two procedures share only the database and the 基本データ form.
        Dim cn As OleDbConnection = New OleDbConnection( _
            "Provider=Microsoft.Jet.OLEDB.4.0;" _
            & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim da As OleDbDataAdapter = New OleDbDataAdapter( _
  "SELECT * FROM 健康保険料額表", cn)

        Dim dt As DataTable = New DataTable()
        ' As in the monthly procedure, this Fill on the still-closed cn opens and closes the
        ' connection by itself.
        da.Fill(dt)

        ' As in 標準報酬月額, the previous year's April to June rows are read before July and the
        ' current year's from July on. Only rows for the WoID on the form are read.
        Dim da4 As OleDbDataAdapter = New OleDbDataAdapter( _
            "SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988)) & ".04' And WoID=?", cn)
        ' The WoID comes from Val of the text box, so text without a leading number reads rows for
        ' WoID 0, as described for the monthly procedure.
        da4.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

        Dim dt4 As DataTable = New DataTable()
        da4.Fill(dt4)

        ' The If expression subtracts 1989 in months 1 to 6 and 1988 in months 7 to 12. With
        ' Year(Date.Now) 2018, Month 5 gives 'H29.05' and Month 9 gives 'H30.05'.
        Dim da5 As OleDbDataAdapter = New OleDbDataAdapter( _
            "SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988)) & ".05' And WoID=?", cn)
        da5.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

        Dim dt5 As DataTable = New DataTable()
        da5.Fill(dt5)

        ' The June label is built the same way. All three month queries depend on Month(Now) and
        ' Year(Date.Now), which are read each time a label is built.
        Dim da6 As OleDbDataAdapter = New OleDbDataAdapter( _
            "SELECT * FROM 給与 WHERE 実施年月='H" & (Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988)) & ".06' And WoID=?", cn)
        da6.SelectCommand.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))
        Dim dt6 As DataTable = New DataTable()
        da6.Fill(dt6)

        ' dt3 is read fresh here. If 標準報酬月額 has already saved a row for this WoID, this procedure
        ' finds it and updates 健康保険標準報酬日額 in that row. If this procedure runs first, it inserts
        ' the row, and the monthly procedure later updates it.
        Dim da3 As OleDbDataAdapter = New OleDbDataAdapter( _
            "SELECT * FROM 基本データ", cn)
        Dim dt3 As DataTable = New DataTable()
        da3.Fill(dt3)
        ' i starts at 0, so with no April to June row at all the lowest daily value, 1930, is
        ' stored.
        Dim i As Long
        ' This procedure averages 総支給額, while the monthly one averages 基本給及び諸手当の合計. The two values
        ' stored for one WoID can therefore come from different bands.
        If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then

            ' Same truncated averaging as in 標準報酬月額. For example 300000, 310000 and 320000 give
            ' 930000 / 3 = 310000. That is in the 310000 to 330000 band and stores 10670.
            i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString)) / 3)
        End If
        If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count = 0 Then

            ' April alone is banded directly. For example, 235000 lies in the 230000 to 250000
            ' band and stores 8000.
            i = Int(Val(dt4.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString))

        End If
        If dt4.Rows.Count > 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

            ' For example, April 200000 and May 215001 give 415001 / 2 = 207500.5, which truncates
            ' to 207500 and stores 6670.
            i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString) + Val(dt5.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString)) / 2)

        End If
        If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count = 0 Then

            ' With only May present, its 総支給額 is banded as it is.
            i = Int(Val(dt5.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString))
        End If
        If dt4.Rows.Count = 0 And dt5.Rows.Count > 0 And dt6.Rows.Count > 0 Then
            ' May and June alone are divided by 2. For example, (180000 + 190000) / 2 = 185000
            ' lies in the 185000 to 195000 band and stores 6330.
            i = Int((Val(dt5.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString)) / 2)
        End If
        If dt4.Rows.Count > 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
            ' April and June without May are also divided by 2, not 3.
            i = Int((Val(dt4.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString) + Val(dt6.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString)) / 2)
        End If
        If dt4.Rows.Count = 0 And dt5.Rows.Count = 0 And dt6.Rows.Count > 0 Then
            ' June alone is banded directly. For example, 150000 lies in the 146000 to 155000 band
            ' and stores 5000.
            i = Int(Val(dt6.AsEnumerable.ElementAtOrDefault(0)("総支給額").ToString))
        End If

        ' No 基本データ row for the form's WoID leads to adding a new row with only WoID and 健康保険標準報酬日額 set
        ' here. A row of that WoID leads to the UPDATE path keyed on it.
        If dt3.Select("WoID = " & Val(基本データ.txt整理番号.Text)).Length = 0 Then

            Dim row As 給与計算体験版DBDataSet.基本データRow

            ' New基本データRow creates a detached row. It joins the form's table only at Add基本データRow
            ' after the band is set, and this procedure sets only WoID and 健康保険標準報酬日額 on it.
            row = 基本データ.給与計算体験版DBDataSet.基本データ.New基本データRow()
            row.WoID = Val(基本データ.txt整理番号.Text)

            ' The Try covers the banding, Add基本データRow and the TableAdapter's Update. Any exception
            ' there ends the procedure after the message.
            Try
                ' The lower bound is included and the upper bound excluded, so 62999 stores 1930
                ' and 63000 stores 2270.
                If i < 63000 Then
                    row.健康保険標準報酬日額 = 1930
                End If
                If i >= 63000 And i < 73000 Then
                    ' 68000 / 30 = 2266.67, which rounds to 2270.
                    row.健康保険標準報酬日額 = 2270
                End If
                If i >= 73000 And i < 83000 Then
                    row.健康保険標準報酬日額 = 2600
                End If
                If i >= 83000 And i < 93000 Then
                    row.健康保険標準報酬日額 = 2930
                End If
                If i >= 93000 And i < 101000 Then
                    ' 98000 / 30 = 3266.67, which rounds to 3270.
                    row.健康保険標準報酬日額 = 3270
                End If
                If i >= 101000 And i < 107000 Then
                    row.健康保険標準報酬日額 = 3470
                End If
                If i >= 107000 And i < 114000 Then
                    row.健康保険標準報酬日額 = 3670
                End If
                If i >= 114000 And i < 122000 Then
                    row.健康保険標準報酬日額 = 3930
                End If
                If i >= 122000 And i < 130000 Then
                    row.健康保険標準報酬日額 = 4200
                End If
                If i >= 130000 And i < 138000 Then
                    row.健康保険標準報酬日額 = 4470
                End If
                If i >= 138000 And i < 146000 Then
                    row.健康保険標準報酬日額 = 4730
                End If
                If i >= 146000 And i < 155000 Then
                    ' 150000 / 30 = 5000 exactly, so no rounding is needed.
                    row.健康保険標準報酬日額 = 5000
                End If
                If i >= 155000 And i < 165000 Then
                    row.健康保険標準報酬日額 = 5330
                End If
                If i >= 165000 And i < 175000 Then
                    row.健康保険標準報酬日額 = 5670
                End If
                If i >= 175000 And i < 185000 Then
                    row.健康保険標準報酬日額 = 6000
                End If
                If i >= 185000 And i < 195000 Then
                    row.健康保険標準報酬日額 = 6330
                End If
                If i >= 195000 And i < 210000 Then
                    row.健康保険標準報酬日額 = 6670
                End If
                If i >= 210000 And i < 230000 Then
                    ' 220000 / 30 = 7333.33, which rounds to 7330.
                    row.健康保険標準報酬日額 = 7330
                End If
                If i >= 230000 And i < 250000 Then
                    row.健康保険標準報酬日額 = 8000
                End If
                If i >= 250000 And i < 270000 Then
                    row.健康保険標準報酬日額 = 8670
                End If
                If i >= 270000 And i < 290000 Then
                    row.健康保険標準報酬日額 = 9330
                End If
                If i >= 290000 And i < 310000 Then
                    ' 300000 / 30 = 10000 exactly.
                    row.健康保険標準報酬日額 = 10000
                End If
                If i >= 310000 And i < 330000 Then
                    row.健康保険標準報酬日額 = 10670
                End If
                If i >= 330000 And i < 350000 Then
                    row.健康保険標準報酬日額 = 11330
                End If
                If i >= 350000 And i < 370000 Then
                    row.健康保険標準報酬日額 = 12000
                End If
                If i >= 370000 And i < 395000 Then
                    row.健康保険標準報酬日額 = 12670
                End If
                If i >= 395000 And i < 425000 Then
                    ' 410000 / 30 = 13666.67, which rounds to 13670.
                    row.健康保険標準報酬日額 = 13670
                End If
                If i >= 425000 And i < 455000 Then
                    row.健康保険標準報酬日額 = 14670
                End If
                If i >= 455000 And i < 485000 Then
                    row.健康保険標準報酬日額 = 15670
                End If
                If i >= 485000 And i < 515000 Then
                    row.健康保険標準報酬日額 = 16670
                End If
                If i >= 515000 And i < 545000 Then
                    row.健康保険標準報酬日額 = 17670
                End If
                If i >= 545000 And i < 575000 Then
                    row.健康保険標準報酬日額 = 18670
                End If
                If i >= 575000 And i < 605000 Then
                    row.健康保険標準報酬日額 = 19670
                End If
                If i >= 605000 And i < 635000 Then
                    row.健康保険標準報酬日額 = 20670
                End If
                If i >= 635000 And i < 665000 Then
                    row.健康保険標準報酬日額 = 21670
                End If
                If i >= 665000 And i < 695000 Then
                    row.健康保険標準報酬日額 = 22670
                End If
                If i >= 695000 And i < 730000 Then
                    row.健康保険標準報酬日額 = 23670
                End If
                If i >= 730000 And i < 770000 Then
                    ' 750000 / 30 = 25000 exactly.
                    row.健康保険標準報酬日額 = 25000
                End If
                If i >= 770000 And i < 810000 Then
                    row.健康保険標準報酬日額 = 26330
                End If
                If i >= 810000 And i < 855000 Then
                    row.健康保険標準報酬日額 = 27670
                End If
                If i >= 855000 And i < 905000 Then
                    row.健康保険標準報酬日額 = 29330
                End If
                If i >= 905000 And i < 955000 Then
                    ' 930000 / 30 = 31000 exactly.
                    row.健康保険標準報酬日額 = 31000
                End If
                If i >= 955000 And i < 1005000 Then
                    row.健康保険標準報酬日額 = 32670
                End If
                If i >= 1005000 And i < 1055000 Then
                    row.健康保険標準報酬日額 = 34330
                End If
                If i >= 1055000 And i < 1115000 Then
                    ' 1090000 / 30 = 36333.33, which rounds to 36330.
                    row.健康保険標準報酬日額 = 36330
                End If
                If i >= 1115000 And i < 1175000 Then
                    row.健康保険標準報酬日額 = 38330
                End If
                ' Averages of 1175000 or more all store the top daily value 40330.
                If i >= 1175000 Then
                    row.健康保険標準報酬日額 = 40330
                End If


                基本データ.給与計算体験版DBDataSet.基本データ.Add基本データRow(row)
                基本データ.基本データTableAdapter.Update(基本データ.給与計算体験版DBDataSet.基本データ)
            Catch ex As Exception
                ' The title comes from the form's Text. Nothing here removes the row added before
                ' a failing Update, so it stays in the form's DataSet.
                MsgBox(ex.Message, , 基本データ.Text)
                Exit Sub
            End Try
        Else
            ' This Using block closes cn3 when it ends, whether the UPDATEs finish or the Catch
            ' has run.
            Using cn3 As New OleDbConnection( _
  "Provider=Microsoft.Jet.OLEDB.4.0;" _
  & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")


                Try
                    Dim cmd3 = cn3.CreateCommand
                    ' CreateCommand has already tied cmd3 to cn3. Open must succeed before the
                    ' first ExecuteNonQuery, and a failure here goes to the same Catch.
                    cn3.Open()
                    ' As in the monthly procedure, this one WoID parameter stays on the command
                    ' while CommandText is swapped per band, and it binds by position to the "?".
                    cmd3.Parameters.AddWithValue("@WoID", Val(基本データ.txt整理番号.Text))

                    ' The daily value is written directly into the SQL text, and only WoID is
                    ' passed as a parameter. An unmatched WoID updates zero rows without raising
                    ' an error.
                    If i < 63000 Then
                        ' An average of 0, from a WoID with no April to June rows, writes 1930
                        ' here.
                        Dim txt As String = _
       "UPDATE 基本データ SET 健康保険標準報酬日額 =1930 WHERE WoID=?"
                        '条件で各先の数字と健康保険料を入力する欄がどこにあるのかを指定
                        '健康保険料は基本データから行う
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()

                    End If
                    If i >= 63000 And i < 73000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =2270 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' An average of 63000 is the lower bound of this band, so it writes 2270.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 73000 And i < 83000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =2600 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 83000 And i < 93000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =2930 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 93000 And i < 101000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =3270 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 101000 And i < 107000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =3470 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' An average of 105000 lies in the 101000 to 107000 band and writes 3470.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 107000 And i < 114000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =3670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 114000 And i < 122000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =3930 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 122000 And i < 130000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =4200 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 130000 And i < 138000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =4470 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 138000 And i < 146000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =4730 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 146000 And i < 155000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =5000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 155000 And i < 165000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =5330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 165000 And i < 175000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =5670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 175000 And i < 185000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =6000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 185000 And i < 195000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =6330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 195000 And i < 210000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =6670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' An average of 208333 lies in the 195000 to 210000 band and writes 6670,
                        ' which is 200000 / 30 = 6666.67 rounded.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 210000 And i < 230000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =7330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 230000 And i < 250000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =8000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 250000 And i < 270000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =8670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 270000 And i < 290000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =9330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 290000 And i < 310000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =10000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 310000 And i < 330000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =10670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' An average of 320000 lies in the 310000 to 330000 band and writes 10670,
                        ' which is 320000 / 30 = 10666.67 rounded.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 330000 And i < 350000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =11330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 350000 And i < 375000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =12000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 370000 And i < 395000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =12670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 395000 And i < 425000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =13670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 425000 And i < 455000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =14670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 455000 And i < 485000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =15670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 485000 And i < 515000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =16670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 515000 And i < 545000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =17670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' 530000 / 30 = 17666.67, which rounds to the 17670 written for this band.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 545000 And i < 575000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =18670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 575000 And i < 605000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =19670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 605000 And i < 635000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =20670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 635000 And i < 665000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =21670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 665000 And i < 695000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =22670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 695000 And i < 730000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =23670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 730000 And i < 770000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =25000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' 750000 / 30 = 25000 exactly, the value written for the 730000 to 770000
                        ' band.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 770000 And i < 810000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =26330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 810000 And i < 855000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =27670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 855000 And i < 905000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =29330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 905000 And i < 955000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =31000 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 955000 And i < 1005000 Then
                        Dim txt As String = _
          "UPDATE 基本データ SET 健康保険標準報酬日額 =32670 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 1005000 And i < 1055000 Then
                        Dim txt As String = _
         "UPDATE 基本データ SET 健康保険標準報酬日額 =34330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 1055000 And i < 1115000 Then
                        Dim txt As String = _
         "UPDATE 基本データ SET 健康保険標準報酬日額 =36330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        ' 1090000 / 30 = 36333.33 rounds to 36330. An average of 1100000 reaches
                        ' this block.
                        cmd3.ExecuteNonQuery()
                    End If
                    If i >= 1115000 And i < 1175000 Then
                        Dim txt As String = _
         "UPDATE 基本データ SET 健康保険標準報酬日額 =38330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If
                    ' This last test has no upper bound. Every average from 1175000 up writes
                    ' 40330.
                    If i >= 1175000 Then
                        Dim txt As String = _
         "UPDATE 基本データ SET 健康保険標準報酬日額 =40330 WHERE WoID=?"
                        cmd3.CommandText = txt 'コマンドテキストに変数を代入
                        cmd3.ExecuteNonQuery()
                    End If

                Catch ex As Exception
                    ' On failure, the remaining band checks are skipped and the user sees the
                    ' exception text after a fixed failure message. Updates already run stay in
                    ' place, and no row is inserted instead.
                    MsgBox("更新が失敗しました" & vbCrLf & vbCrLf _
                          & ex.Message)
                End Try
            End Using

        End If

    End Sub
End Module
