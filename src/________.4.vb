' Finds a health-insurance standard grade for the employee whose number is in 基本データ.txt整理番号. Each
' procedure loads the whole 健康保険料額表 grade table and fetches that employee's 給与 rows for April, May
' and June. It averages whichever of those months exist, then tests the grade rows one by one to
' find the band holding the average. 月額 averages 基本給及び諸手当の合計 and reports the band's 標準報酬月額, while
' 日額 averages 総支給額 and reports the band's 日額. The two share no state, open separate connections,
' can run in either order, and read grade rows by position from 0 to 46.
Imports System.Data.OleDb
''' <summary>
''' Both procedures take the April, May and June pay records of the current calendar year (of the
''' previous one from January to June), average one amount per month, and look that average up in
''' 健康保険料額表. They read from and write to the text boxes of the 基本データ form directly.
''' </summary>
Module 健康保険標準報酬
    ''' <summary>
    ''' Reads the employee number from txt整理番号 when it is called, so that box must already hold the
    ''' number of the employee being graded. txt健康保険標準報酬月額 is overwritten only when some band test
    ''' below passes; otherwise it keeps its earlier text.
    ''' </summary>
    Public Sub 月額()
        Dim Adapter0 As OleDbDataAdapter
        Dim Adapter1 As OleDbDataAdapter
        Dim Adapter2 As OleDbDataAdapter
        Dim Adapter3 As OleDbDataAdapter
        ' Each Fill below opens this connection if it is closed and closes it again afterwards, so
        ' no explicit Open or Close is needed. The database path is fixed, so the file has to be
        ' at that location when the procedure runs.
        Dim Conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The query has no ORDER BY, and the lookup below addresses grades purely by row position.
        ' It therefore relies on the table handing back its rows lowest grade first, in the order
        ' they are stored.
        Dim Adapter6 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表", Conn)

        Dim DataTable6 As New DataTable
        Adapter6.Fill(DataTable6)

        ' 実施年月 is stored as "H", the year minus 1988, a dot and a two-digit month. For example,
        ' July 2017 gives 'H29.04'; from January to June last year's (minus 1989) is read, as in
        ' 健康保険. The year is not zero-padded and comes from the clock at run time, not from any
        ' record.
        Adapter0 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".04' And WoID=?", Conn)
        ' OleDb binds ? placeholders by position, not by name, so this one value fills the WoID
        ' slot. The box's text is passed as typed, so an empty or mistyped number simply finds no
        ' rows for this month.
        Adapter0.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable0 As New DataTable()
        Adapter0.Fill(DataTable0)

        ' The same query with '.05', placed in its own table so the branches below can tell which
        ' months are missing. Arithmetic binds tighter than &, so the year is subtracted first and
        ' then joined into the SQL text as a number.
        Adapter1 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".05' And WoID=?", Conn)
        Adapter1.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable1 As New DataTable()
        Adapter1.Fill(DataTable1)

        ' June uses '.06'. The clock is read again for each query, so all three keys use the year
        ' computed at the moment each line runs.
        Adapter2 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".06' And WoID=?", Conn)
        Adapter2.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable2 As New DataTable()
        Adapter2.Fill(DataTable2)

        Adapter3 = New OleDbDataAdapter("SELECT * FROM 基本データ", Conn)
        Dim DataTable3 As New DataTable()
        Adapter3.Fill(DataTable3)

        ' 標準額 starts at 0 and stays 0 when no month has a row. A zero then falls into the bottom
        ' grade.
        Dim 標準額 As Long
        ' At most one of these seven branches fires, because each tests a different pattern of
        ' found and missing months, and each divides by the number of months found. Int drops the
        ' fraction: April 300000, May 300001 and June 300001 sum to 900002, and 900002 / 3 =
        ' 300000.67 is stored as 300000. Only the first row of each month is read. Val parses just
        ' the leading number of the field text, so a stored "300,000" would count as 300.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()) + Val(DataTable1.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()) + Val(DataTable2.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString())) / 3)
        End If
        ' With only April found, its amount is used unchanged and no division takes place.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int(Val(DataTable0.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()))
        End If
        ' With April and May found and June missing, the two are averaged, so 280000 and 290000
        ' give 285000.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()) + Val(DataTable1.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString())) / 2)
        End If
        ' With only May found, its amount is taken as is.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int(Val(DataTable1.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()))
        End If
        ' With May and June found and April missing, the average is over two months, so 250000 and
        ' 251001 give 250500.5, which Int cuts to 250500.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable1.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()) + Val(DataTable2.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString())) / 2)
        End If
        ' The missing month in the middle is skipped rather than counted as zero. April 300000 and
        ' June 310000 therefore give 305000, not the 203333 that a three-way division would
        ' produce.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()) + Val(DataTable2.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString())) / 2)
        End If
        ' With only June found, its amount is used on its own.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int(Val(DataTable2.AsEnumerable(0).Item("基本給及び諸手当の合計").ToString()))
        End If

        ' The band tests run only when the grade table returned rows.
        If DataTable6.Rows.Count > 0 Then
            ' Row 0 is the bottom grade. It catches everything below row 1's 下限, and its own 下限
            ' and 上限 are never read.
            If 標準額 < Val(DataTable6.AsEnumerable(1).Item("報酬月額下限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(0).Item("標準報酬月額").ToString())
            End If
            ' Row n matches when 下限 <= 標準額 < 上限, so an amount equal to one row's 上限 fails that
            ' row. If that 上限 equals the next row's 下限, the amount lands in the higher band. Every
            ' test runs because there is no ElseIf, so where bands overlap, the later row's value
            ' overwrites the earlier one. An amount falling between one row's 上限 and the next
            ' row's 下限 matches nothing. Val returns a Double that becomes text on assignment, so a
            ' stored 98000 shows as 98000 without separators.
            If 標準額 >= Val(DataTable6.AsEnumerable(1).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(1).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(1).Item("標準報酬月額").ToString())
            End If
            ' Rows 2 through 45 repeat the same half-open test. Changing the number of grades
            ' means adding or removing one such block and moving the open-ended top test to the
            ' new last row index.
            If 標準額 >= Val(DataTable6.AsEnumerable(2).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(2).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(2).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(3).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(3).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(3).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(4).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(4).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(4).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(5).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(5).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(5).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(6).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(6).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(6).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(7).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(7).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(7).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(8).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(8).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(8).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(9).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(9).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(9).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(10).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(10).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(10).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(11).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(11).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(11).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(12).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(12).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(12).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(13).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(13).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(13).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(14).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(14).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(14).Item("標準報酬月額").ToString())
            End If
            ' The test has the same shape for each middle row; only the row index changes, and it
            ' must match the row's position in the returned table.
            If 標準額 >= Val(DataTable6.AsEnumerable(15).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(15).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(15).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(16).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(16).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(16).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(17).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(17).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(17).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(18).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(18).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(18).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(19).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(19).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(19).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(20).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(20).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(20).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(21).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(21).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(21).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(22).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(22).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(22).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(23).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(23).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(23).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(24).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(24).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(24).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(25).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(25).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(25).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(26).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(26).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(26).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(27).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(27).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(27).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(28).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(28).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(28).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(29).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(29).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(29).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(30).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(30).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(30).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(31).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(31).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(31).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(32).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(32).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(32).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(33).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(33).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(33).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(34).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(34).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(34).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(35).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(35).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(35).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(36).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(36).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(36).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(37).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(37).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(37).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(38).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(38).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(38).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(39).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(39).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(39).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(40).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(40).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(40).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(41).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(41).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(41).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(42).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(42).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(42).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(43).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(43).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(43).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(44).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(44).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(44).Item("標準報酬月額").ToString())
            End If
            If 標準額 >= Val(DataTable6.AsEnumerable(45).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable6.AsEnumerable(45).Item("報酬月額上限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(45).Item("標準報酬月額").ToString())
            End If
            ' Row 46 is the top grade. Only its 下限 is tested, so any amount at or above it,
            ' however large, gets this row's 標準報酬月額, and its 上限 is never read. Because rows up to
            ' index 46 are read by position, the table needs at least 47 rows for the walk to
            ' finish.
            If 標準額 >= Val(DataTable6.AsEnumerable(46).Item("報酬月額下限").ToString()) Then
                基本データ.txt健康保険標準報酬月額.Text = Val(DataTable6.AsEnumerable(46).Item("標準報酬月額").ToString())
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same month selection and band walk as 月額, but averages the 総支給額 column and reports
    ''' the band's 日額. The band is still chosen with the 報酬月額下限 and 報酬月額上限 bounds, so a monthly
    ''' average picks a daily figure. The result goes to txt健康保険標準報酬日額 only when some test passes.
    ''' </summary>
    Public Sub 日額()

        Dim Adapter0 As OleDbDataAdapter
        Dim Adapter1 As OleDbDataAdapter
        Dim Adapter2 As OleDbDataAdapter
        Dim Adapter3 As OleDbDataAdapter
        ' This is a separate connection from the one in 月額, and nothing built here is reused by
        ' the other procedure, so each call reloads every table it needs.
        Dim Conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' This loads the same grade table 月額 uses. Rows are addressed by position below, so the
        ' stored order of the table again decides which row counts as which grade.
        Dim Adapter4 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表", Conn)

        Dim DataTable4 As New DataTable
        Adapter4.Fill(DataTable4)

        ' The same 'H' key format and year apply: July 2017 gives 'H29.04', 'H29.05' and 'H29.06'.
        Adapter0 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".04' And WoID=?", Conn)
        ' The employee number is read from the box again here. If the box changes between calls to
        ' 月額 and 日額, the two text boxes end up holding figures for different employees.
        Adapter0.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable0 As New DataTable()
        Adapter0.Fill(DataTable0)

        Adapter1 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".05' And WoID=?", Conn)
        Adapter1.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable1 As New DataTable()
        Adapter1.Fill(DataTable1)

        Adapter2 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - If(Month(Now) <= 6, 1989, 1988) & ".06' And WoID=?", Conn)
        Adapter2.SelectCommand.Parameters.AddWithValue("?", 基本データ.txt整理番号.Text)
        Dim DataTable2 As New DataTable()
        Adapter2.Fill(DataTable2)

        Adapter3 = New OleDbDataAdapter("SELECT * FROM 基本データ", Conn)
        Dim DataTable3 As New DataTable()
        Adapter3.Fill(DataTable3)

        ' 標準額 stays 0 when no month is found. That zero is then looked up like any other amount.
        Dim 標準額 As Long
        ' This is the same seven-way split as in 月額, but applied to 総支給額. For example, 320000,
        ' 330000 and 335000 sum to 985000, and 985000 / 3 = 328333.33, which Int stores as 328333.
        ' When all three months are missing, none of the branches runs.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("総支給額").ToString()) + Val(DataTable1.AsEnumerable(0).Item("総支給額").ToString()) + Val(DataTable2.AsEnumerable(0).Item("総支給額").ToString())) / 3)
        End If
        ' With only April found, its 総支給額 is taken directly as the average.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int(Val(DataTable0.AsEnumerable(0).Item("総支給額").ToString()))
        End If
        ' With June missing, April and May are averaged over two months, so 300000 and 310001 give
        ' 305000.5, which Int cuts to 305000.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("総支給額").ToString()) + Val(DataTable1.AsEnumerable(0).Item("総支給額").ToString())) / 2)
        End If
        ' With only May found, its total is used unchanged.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count = 0 Then
            標準額 = Int(Val(DataTable1.AsEnumerable(0).Item("総支給額").ToString()))
        End If
        ' With April missing, May and June are averaged, so the result does not depend on how many
        ' months were expected.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count > 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable1.AsEnumerable(0).Item("総支給額").ToString()) + Val(DataTable2.AsEnumerable(0).Item("総支給額").ToString())) / 2)
        End If
        ' With May missing between the other two, April and June are averaged over two months, so
        ' the gap does not lower the result.
        If DataTable0.Rows.Count > 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int((Val(DataTable0.AsEnumerable(0).Item("総支給額").ToString()) + Val(DataTable2.AsEnumerable(0).Item("総支給額").ToString())) / 2)
        End If
        ' With only June found, its total alone decides the grade.
        If DataTable0.Rows.Count = 0 And DataTable1.Rows.Count = 0 And DataTable2.Rows.Count > 0 Then
            標準額 = Int(Val(DataTable2.AsEnumerable(0).Item("総支給額").ToString()))
        End If
        ' Each If runs in turn, so with overlapping bounds the last match wins. Row 0 catches
        ' everything below row 1's 下限, and its own 下限 and 上限 are never read here either.
        If 標準額 < Val(DataTable4.AsEnumerable(1).Item("報酬月額下限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(0).Item("日額").ToString())
        End If
        ' The bounds are half-open, as in 月額, so an amount equal to row 1's 上限 moves on to row 2
        ' when row 2's 下限 has the same value. Both bounds are fetched and parsed again for every
        ' test, and each Val turns the stored text into a Double before the comparison with the
        ' Long 標準額.
        If 標準額 >= Val(DataTable4.AsEnumerable(1).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(1).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(1).Item("日額").ToString())
        End If
        ' Each middle row from 2 to 45 writes that row's 日額. Adding a grade means inserting
        ' another block with the next index and shifting the final open-ended test.
        If 標準額 >= Val(DataTable4.AsEnumerable(2).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(2).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(2).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(3).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(3).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(3).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(4).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(4).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(4).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(5).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(5).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(5).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(6).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(6).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(6).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(7).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(7).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(7).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(8).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(8).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(8).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(9).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(9).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(9).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(10).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(10).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(10).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(11).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(11).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(11).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(12).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(12).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(12).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(13).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(13).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(13).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(14).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(14).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(14).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(15).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(15).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(15).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(16).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(16).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(16).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(17).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(17).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(17).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(18).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(18).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(18).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(19).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(19).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(19).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(20).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(20).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(20).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(21).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(21).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(21).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(22).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(22).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(22).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(23).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(23).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(23).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(24).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(24).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(24).Item("日額").ToString())
        End If
        ' As in the other middle rows, a 標準額 between one row's 上限 and the next row's 下限 passes no
        ' test here and leaves the box unchanged.
        If 標準額 >= Val(DataTable4.AsEnumerable(25).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(25).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(25).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(26).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(26).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(26).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(27).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(27).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(27).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(28).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(28).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(28).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(29).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(29).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(29).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(30).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(30).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(30).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(31).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(31).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(31).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(32).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(32).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(32).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(33).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(33).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(33).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(34).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(34).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(34).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(35).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(35).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(35).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(36).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(36).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(36).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(37).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(37).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(37).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(38).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(38).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(38).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(39).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(39).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(39).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(40).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(40).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(40).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(41).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(41).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(41).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(42).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(42).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(42).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(43).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(43).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(43).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(44).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(44).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(44).Item("日額").ToString())
        End If
        If 標準額 >= Val(DataTable4.AsEnumerable(45).Item("報酬月額下限").ToString()) And 標準額 < Val(DataTable4.AsEnumerable(45).Item("報酬月額上限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(45).Item("日額").ToString())
        End If
        ' This is the open-ended top grade, matching row 46 in 月額. Any 標準額 at or above its 下限
        ' receives this row's 日額, and its 上限 is never read.
        If 標準額 >= Val(DataTable4.AsEnumerable(46).Item("報酬月額下限").ToString()) Then
            基本データ.txt健康保険標準報酬日額.Text = Val(DataTable4.AsEnumerable(46).Item("日額").ToString())
        End If

    End Sub

End Module
