''' <summary>
''' Works out an employee's standard remuneration band and stores it on that employee's 基本データ row,
''' once as a monthly amount and once as a daily amount. Both subs take the WoID from the txt整理番号
''' box of the 基本データ form. Each reads that employee's 給与 rows for the .04, .05 and .06 month codes
''' chosen from the current date, averages the months that exist into one whole-yen figure, and
''' matches it against a fixed ladder of ranges. If 基本データ has no row for the WoID, a new row goes in
''' through the form's dataset and TableAdapter; otherwise an UPDATE runs on a separate connection.
''' 標準報酬月額 averages 基本給及び諸手当の合計 and writes the monthly column, while 標準報酬日額 averages 総支給額 and writes
''' the daily column, so one employee can land in different bands in the two columns.
''' </summary>
Module 厚生年金
    '標準報酬月額
    Public Sub 標準報酬月額()
        ' This connection is never opened explicitly. Each Fill below opens it and closes it again
        ' because it starts out closed, so the five reads need no Open or Close calls.
        Dim OLECN給与計算 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim Adp厚生基本 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                                       "厚生年金保険料額表",
                                                       OLECN給与計算)
        Dim Ds厚生基本 As New DataTable
        Adp厚生基本.Fill(Ds厚生基本)

        ' As in 健康保険, January to June read last year's April to June (Year - 1989), July on
        ' this year's (Year - 1988), so July 2018 gives 'H30.04'. The stored 実施年月 text must
        ' match exactly. The .04 row goes into the tables named 6月_1, .05 into 7月_1 and .06 into
        ' 8月_1.
        Dim Adp給与本人6月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                                       "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".04' And WoID=?",
                                                       OLECN給与計算)
        ' OleDb binds parameters by position, so the name @WoID is only a label and this value
        ' fills the single ? in the query. The value is the raw text of the form's box, converted
        ' to an integer when Fill runs the query.
        Adp給与本人6月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人6月_1 As New DataTable
        ' Several rows could match one month code and WoID. Only row 0 of each table is read
        ' later, and with no ORDER BY which row that is depends on the database.
        Adp給与本人6月_1.Fill(Ds給与本人6月_1)

        Dim Adp給与本人7月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                               "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".05' And WoID=?",
                                               OLECN給与計算)
        Adp給与本人7月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人7月_1 As New DataTable
        ' Fills the table named 7月_1 with the .05 row for the same WoID, using the same year
        ' prefix as the .04 query.
        Adp給与本人7月_1.Fill(Ds給与本人7月_1)

        Dim Adp給与本人8月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                               "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".06'  And WoID=?",
                                               OLECN給与計算)
        Adp給与本人8月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人8月_1 As New DataTable
        ' Fills the table named 8月_1 with the .06 row. The extra space before And in this query
        ' string does not change the SQL.
        Adp給与本人8月_1.Fill(Ds給与本人8月_1)

        ' Every row of 基本データ is loaded with no filter. Whether it holds this WoID is used below, to
        ' choose between the insert path and the UPDATE path.
        Dim Adp基本 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                            "基本データ",
                                            OLECN給与計算)
        Dim Ds基本 As New DataTable
        ' Ds基本 is a local copy that is only used for the existence test below. New rows go into
        ' the form's own dataset, not into this table.
        Adp基本.Fill(Ds基本)

        ' Dr基本 is only assigned on the insert path. The UPDATE path never uses it.
        Dim Dr基本 As 給与計算体験版DBDataSet.基本データRow

        ' This stays 0 when none of the month combinations below holds, that is when no month
        ' has a row.
        Dim Str標準報酬 As Long
        ' With all three months present, the sum is divided by 3 and Int drops the fraction. For
        ' example 250000 + 260000 + 271000 = 781000, and 781000 / 3 = 260333.33, which gives
        ' 260333. Val turns a null or non-numeric amount into 0, so that month still counts as one
        ' of the three.
        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("基本給及び諸手当の合計").ToString) + Val(Ds給与本人7月_1(0)("基本給及び諸手当の合計").ToString) + Val(Ds給与本人8月_1(0)("基本給及び諸手当の合計").ToString)) / 3)
        End If

        ' Each of the seven conditions fixes every month as present or absent, so at most one of
        ' them can hold. Each one divides by the number of months that actually have rows. When
        ' only the first month exists, its amount is used as is.
        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            Str標準報酬 = Int(Val(Ds給与本人6月_1(0)("基本給及び諸手当の合計").ToString))
        End If

        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            ' First two months only: for example (300000 + 311001) / 2 = 305500.5, and Int gives
            ' 305500.
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("基本給及び諸手当の合計").ToString) + Val(Ds給与本人7月_1(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            ' Only the 7月_1 table has a row, so its amount is used alone.
            Str標準報酬 = Int(Val(Ds給与本人7月_1(0)("基本給及び諸手当の合計").ToString))
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            ' Last two months only: the average is over 2, not 3.
            Str標準報酬 = Int((Val(Ds給与本人7月_1(0)("基本給及び諸手当の合計").ToString) + Val(Ds給与本人8月_1(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            ' The first and last months are present and the middle one is missing. The divisor is
            ' still 2, so the gap does not pull the average down.
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("基本給及び諸手当の合計").ToString) + Val(Ds給与本人8月_1(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            ' Only the 8月_1 table has a row, so its amount stands alone.
            Str標準報酬 = Int(Val(Ds給与本人8月_1(0)("基本給及び諸手当の合計").ToString))
        End If


        ' The insert path runs when 基本データ has no row for this employee's WoID. Otherwise the UPDATE
        ' path runs on that row.
        If Ds基本.Select("WoID = " & Val(基本データ.txt整理番号.Text)).Length = 0 Then
            ' Using the form class name as a value refers to the form's default instance. That is
            ' the same form whose txt整理番号 box supplied the WoID above, and its dataset and
            ' TableAdapter are used for the insert.
            Dim Frm基本 As 基本データ = 基本データ

            ' New基本データRow only creates a detached row with the table's schema. It is not part of
            ' the table until Add基本データRow runs below.
            Dr基本 = Frm基本.給与計算体験版DBDataSet.基本データ.New基本データRow
            Dr基本.WoID = Val(Frm基本.txt整理番号.Text)

            Try

                ' This lowest band also catches the 0 left when no month had a row, so an employee
                ' with no pay records is stored at 98000.
                If Str標準報酬 < 101000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 98000
                End If

                ' Each band includes its lower bound and excludes its upper bound. For example
                ' 101000 and 106999 both give 104000, while 107000 moves up to 110000. Every test
                ' runs, but a later one only overwrites the value when its range also matches.
                If Str標準報酬 >= 101000 And Str標準報酬 < 107000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 104000
                End If

                If Str標準報酬 >= 107000 And Str標準報酬 < 114000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 110000
                End If

                If Str標準報酬 >= 114000 And Str標準報酬 < 122000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 118000
                End If

                If Str標準報酬 >= 122000 And Str標準報酬 < 130000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 126000
                End If

                If Str標準報酬 >= 130000 And Str標準報酬 < 138000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 134000
                End If

                If Str標準報酬 >= 138000 And Str標準報酬 < 146000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 142000
                End If

                If Str標準報酬 >= 146000 And Str標準報酬 < 155000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 150000
                End If

                If Str標準報酬 >= 155000 And Str標準報酬 < 165000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 160000
                End If

                If Str標準報酬 >= 165000 And Str標準報酬 < 175000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 170000
                End If

                If Str標準報酬 >= 175000 And Str標準報酬 < 185000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 180000
                End If

                If Str標準報酬 >= 185000 And Str標準報酬 < 195000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 190000
                End If

                ' The ranges widen as the amounts rise: 195000 to 210000 is 15000 wide, while the
                ' lower bands are 6000 to 10000 wide.
                If Str標準報酬 >= 195000 And Str標準報酬 < 210000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 200000
                End If

                If Str標準報酬 >= 210000 And Str標準報酬 < 230000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 220000
                End If

                If Str標準報酬 >= 230000 And Str標準報酬 < 250000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 240000
                End If

                If Str標準報酬 >= 250000 And Str標準報酬 < 270000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 260000
                End If

                If Str標準報酬 >= 270000 And Str標準報酬 < 290000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 280000
                End If

                If Str標準報酬 >= 290000 And Str標準報酬 < 310000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 300000
                End If

                If Str標準報酬 >= 310000 And Str標準報酬 < 330000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 320000
                End If

                If Str標準報酬 >= 330000 And Str標準報酬 < 350000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 340000
                End If

                If Str標準報酬 >= 350000 And Str標準報酬 < 375000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 360000
                End If

                If Str標準報酬 >= 370000 And Str標準報酬 < 395000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 380000
                End If

                If Str標準報酬 >= 395000 And Str標準報酬 < 425000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 410000
                End If


                If Str標準報酬 >= 425000 And Str標準報酬 < 455000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 440000
                End If

                If Str標準報酬 >= 455000 And Str標準報酬 < 485000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 470000
                End If

                If Str標準報酬 >= 485000 And Str標準報酬 < 515000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 500000
                End If

                If Str標準報酬 >= 515000 And Str標準報酬 < 545000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 530000
                End If

                If Str標準報酬 >= 545000 And Str標準報酬 < 575000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 560000
                End If

                If Str標準報酬 >= 575000 And Str標準報酬 < 605000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 590000
                End If

                ' The top band has no upper limit, so 605000, 900000 or any larger average is
                ' stored as 620000.
                If Str標準報酬 >= 605000 Then
                    Dr基本.厚生年金保険標準報酬月額 = 620000
                End If

                ' The row must be added before Update runs. Update only sends rows in the Added or
                ' Modified state, so this row is written as an INSERT. Only WoID and the band
                ' column are set on the new row here.
                Frm基本.給与計算体験版DBDataSet.基本データ.Add基本データRow(Dr基本)
                ' Update on the whole table sends every pending Added, Modified or Deleted row in
                ' the form's 基本データ table, not only the row just added. Any unsaved edits on the
                ' form are therefore written too.
                Frm基本.基本データTableAdapter.Update(Frm基本.給与計算体験版DBDataSet.基本データ)

            Catch ex As Exception
                ' Any failure in the band assignment, Add or Update is shown with the form's
                ' caption as the title. The sub then exits without rethrowing, so the caller
                ' carries on.
                MsgBox(ex.Message, , Frm基本.Text)
                Exit Sub
            End Try
        Else
            Dim Frm基本 As 基本データ = 基本データ

            ' A separate connection is used for the update. ExecuteNonQuery needs an open
            ' connection, unlike Fill, so this one is opened explicitly below and disposed in
            ' Finally.
            Dim OLECN基本 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

            Try
                Dim Cmd基本 As OleDb.OleDbCommand = OLECN基本.CreateCommand()
                ' The parameter is added once, before any CommandText is set. Each branch only
                ' swaps the SQL text, so the single ? in every UPDATE stays bound to this WoID.
                Cmd基本.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = Frm基本.txt整理番号.Text
                ' Open sits inside the Try, so a missing or locked database file surfaces as the
                ' failure message below instead of an unhandled exception.
                OLECN基本.Open()

                ' The band amount is written into the SQL text as a literal; only the WoID goes in
                ' as a parameter. An average of 0 gives 98000 here, the same as on the insert
                ' path.
                If Str標準報酬 < 101000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =98000 WHERE WoID=?"
                    ' The count of rows affected is not checked. If no row has this WoID, the
                    ' statement changes nothing and no error is raised.
                    Cmd基本.ExecuteNonQuery()
                End If

                ' The ranges and amounts repeat those of the insert path, so the same average
                ' gives the same band whether the row is new or existing. A change to one ladder
                ' must be copied to the other.
                If Str標準報酬 >= 101000 And Str標準報酬 < 107000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =104000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 107000 And Str標準報酬 < 114000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =110000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 114000 And Str標準報酬 < 122000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =118000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 122000 And Str標準報酬 < 130000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =126000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 130000 And Str標準報酬 < 138000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =134000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 138000 And Str標準報酬 < 146000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =142000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 146000 And Str標準報酬 < 155000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =150000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 155000 And Str標準報酬 < 165000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =160000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 165000 And Str標準報酬 < 175000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =170000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 175000 And Str標準報酬 < 185000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =180000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 185000 And Str標準報酬 < 195000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =190000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                ' For example, an average of 205000 falls in 195000 to 210000 and writes 200000.
                If Str標準報酬 >= 195000 And Str標準報酬 < 210000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =200000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 210000 And Str標準報酬 < 230000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =220000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 230000 And Str標準報酬 < 250000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =240000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 250000 And Str標準報酬 < 270000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =260000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 270000 And Str標準報酬 < 290000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =280000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 290000 And Str標準報酬 < 310000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =300000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 310000 And Str標準報酬 < 330000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =320000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 330000 And Str標準報酬 < 350000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =340000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 350000 And Str標準報酬 < 375000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =360000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 370000 And Str標準報酬 < 395000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =380000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 395000 And Str標準報酬 < 425000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =410000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 425000 And Str標準報酬 < 455000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =440000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 455000 And Str標準報酬 < 485000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =470000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 485000 And Str標準報酬 < 515000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =500000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 515000 And Str標準報酬 < 545000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =530000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 545000 And Str標準報酬 < 575000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =560000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 575000 And Str標準報酬 < 605000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =590000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                ' Open-ended top band, matching the insert path: any average of 605000 or more
                ' writes 620000.
                If Str標準報酬 >= 605000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬月額 =620000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

            Catch ex As Exception
                ' The failure is only reported. The UPDATEs that ran before the error stay in
                ' effect, because no transaction wraps them.
                MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
            Finally
                ' Dispose also closes the connection, so it is released whether the update worked,
                ' failed at Open, or failed at ExecuteNonQuery.
                If OLECN基本 IsNot Nothing Then OLECN基本.Dispose()

            End Try
        End If

    End Sub

    '標準報酬日額
    Public Sub 標準報酬日額()
        ' Same set-up as 標準報酬月額, but this sub averages 総支給額 and fills 厚生年金保険標準報酬日額 instead of the
        ' monthly column.
        Dim OLECN給与計算 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim Adp厚生基本 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                                       "厚生年金保険料額表",
                                                       OLECN給与計算)
        Dim Ds厚生基本 As New DataTable
        Adp厚生基本.Fill(Ds厚生基本)

        ' The year prefix works as in 標準報酬月額. For example, in March 2019 it is 2019 − 1989 = 30,
        ' and in September 2019 it is 2019 − 1988 = 31, giving 'H30.04' and 'H31.04'.
        Dim Adp給与本人6月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                                       "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".04' And WoID=?",
                                                       OLECN給与計算)
        ' Positional binding again: this value fills the single ? and is converted to an integer
        ' when the query runs.
        Adp給与本人6月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人6月_1 As New DataTable
        ' As in the monthly sub, only row 0 of each month's table is read later.
        Adp給与本人6月_1.Fill(Ds給与本人6月_1)

        Dim Adp給与本人7月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                               "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".05' And WoID=?",
                                               OLECN給与計算)
        Adp給与本人7月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人7月_1 As New DataTable
        Adp給与本人7月_1.Fill(Ds給与本人7月_1)

        Dim Adp給与本人8月_1 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                               "給与 WHERE 実施年月='H" & CType(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988), String) & ".06' And WoID=?",
                                               OLECN給与計算)
        Adp給与本人8月_1.SelectCommand.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = 基本データ.txt整理番号.Text
        Dim Ds給与本人8月_1 As New DataTable
        Adp給与本人8月_1.Fill(Ds給与本人8月_1)

        Dim Adp基本 As New OleDb.OleDbDataAdapter("SELECT * FROM " & _
                                            "基本データ",
                                            OLECN給与計算)
        Dim Ds基本 As New DataTable
        ' Local copy that is only used to decide between adding a new row and running UPDATE.
        Adp基本.Fill(Ds基本)

        Dim Dr基本 As 給与計算体験版DBDataSet.基本データRow

        ' Stays 0 when no month has a row. That 0 falls into the lowest band and is stored as
        ' 3270.
        Dim Str標準報酬 As Long
        ' All three months present: for example 280000 + 290000 + 300000 = 870000, and 870000 / 3
        ' = 290000, which falls in the 290000 to 310000 band and stores 10000.
        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("総支給額").ToString) + Val(Ds給与本人7月_1(0)("総支給額").ToString) + Val(Ds給与本人8月_1(0)("総支給額").ToString)) / 3)
        End If

        ' As in the monthly sub, at most one of the seven conditions holds, and the divisor equals
        ' the number of months found.
        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            Str標準報酬 = Int(Val(Ds給与本人6月_1(0)("総支給額").ToString))
        End If

        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("総支給額").ToString) + Val(Ds給与本人7月_1(0)("総支給額").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count = 0 Then
            Str標準報酬 = Int(Val(Ds給与本人7月_1(0)("総支給額").ToString))
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count > 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            Str標準報酬 = Int((Val(Ds給与本人7月_1(0)("総支給額").ToString) + Val(Ds給与本人8月_1(0)("総支給額").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count > 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            ' First and last months only, divided by 2.
            Str標準報酬 = Int((Val(Ds給与本人6月_1(0)("総支給額").ToString) + Val(Ds給与本人8月_1(0)("総支給額").ToString)) / 2)
        End If

        If Ds給与本人6月_1.Rows.Count = 0 And Ds給与本人7月_1.Rows.Count = 0 And Ds給与本人8月_1.Rows.Count > 0 Then
            Str標準報酬 = Int(Val(Ds給与本人8月_1(0)("総支給額").ToString))
        End If


        ' A new row is added when the table has no row for this employee's WoID. Otherwise the
        ' UPDATE path runs, keyed by that WoID.
        If Ds基本.Select("WoID = " & Val(基本データ.txt整理番号.Text)).Length = 0 Then
            Dim Frm基本 As 基本データ = 基本データ

            ' Detached row built from the form's typed dataset. It joins the table only at
            ' Add基本データRow.
            Dr基本 = Frm基本.給与計算体験版DBDataSet.基本データ.New基本データRow
            ' Only WoID and the daily column are set before the insert. The monthly column is left
            ' as the new row leaves it.
            Dr基本.WoID = Val(Frm基本.txt整理番号.Text)

            Try

                ' Each daily amount here equals the matching monthly band amount divided by 30 and
                ' rounded to the nearest 10. For example 98000 / 30 = 3266.67, which gives 3270;
                ' 620000 / 30 = 20666.67, which gives 20670. The range bounds are the monthly
                ' sub's bounds.
                If Str標準報酬 < 101000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 3270
                End If

                If Str標準報酬 >= 101000 And Str標準報酬 < 107000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 3470
                End If

                If Str標準報酬 >= 107000 And Str標準報酬 < 114000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 3670
                End If

                If Str標準報酬 >= 114000 And Str標準報酬 < 122000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 3930
                End If

                ' 126000 / 30 = 4200 exactly, so no rounding applies in this band.
                If Str標準報酬 >= 122000 And Str標準報酬 < 130000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 4200
                End If

                If Str標準報酬 >= 130000 And Str標準報酬 < 138000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 4470
                End If

                If Str標準報酬 >= 138000 And Str標準報酬 < 146000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 4730
                End If

                If Str標準報酬 >= 146000 And Str標準報酬 < 155000 Then
                    ' 150000 / 30 = 5000, the monthly band 146000 to 155000 expressed per day.
                    Dr基本.厚生年金保険標準報酬日額 = 5000
                End If

                If Str標準報酬 >= 155000 And Str標準報酬 < 165000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 5330
                End If

                If Str標準報酬 >= 165000 And Str標準報酬 < 175000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 5670
                End If

                If Str標準報酬 >= 175000 And Str標準報酬 < 185000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 6000
                End If

                If Str標準報酬 >= 185000 And Str標準報酬 < 195000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 6330
                End If

                If Str標準報酬 >= 195000 And Str標準報酬 < 210000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 6670
                End If

                If Str標準報酬 >= 210000 And Str標準報酬 < 230000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 7330
                End If

                If Str標準報酬 >= 230000 And Str標準報酬 < 250000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 8000
                End If

                If Str標準報酬 >= 250000 And Str標準報酬 < 270000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 8670
                End If

                If Str標準報酬 >= 270000 And Str標準報酬 < 290000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 9330
                End If

                If Str標準報酬 >= 290000 And Str標準報酬 < 310000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 10000
                End If

                If Str標準報酬 >= 310000 And Str標準報酬 < 330000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 10670
                End If

                If Str標準報酬 >= 330000 And Str標準報酬 < 350000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 11330
                End If

                If Str標準報酬 >= 350000 And Str標準報酬 < 370000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 12000
                End If

                If Str標準報酬 >= 370000 And Str標準報酬 < 395000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 12670
                End If

                If Str標準報酬 >= 395000 And Str標準報酬 < 425000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 13670
                End If

                If Str標準報酬 >= 425000 And Str標準報酬 < 455000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 14670
                End If

                If Str標準報酬 >= 455000 And Str標準報酬 < 485000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 15670
                End If

                If Str標準報酬 >= 485000 And Str標準報酬 < 515000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 16670
                End If

                If Str標準報酬 >= 515000 And Str標準報酬 < 545000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 17670
                End If

                If Str標準報酬 >= 545000 And Str標準報酬 < 575000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 18670
                End If

                If Str標準報酬 >= 575000 And Str標準報酬 < 605000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 19670
                End If

                ' Open-ended top band: any average of 605000 or more stores 20670.
                If Str標準報酬 >= 605000 Then
                    Dr基本.厚生年金保険標準報酬日額 = 20670
                End If

                ' The row is added before Update so that it is sent as an INSERT. Only WoID and the
                ' daily column are set on it.
                Frm基本.給与計算体験版DBDataSet.基本データ.Add基本データRow(Dr基本)
                ' Sends every pending change in the form's 基本データ table, including rows edited
                ' elsewhere on the form, not only this new row.
                Frm基本.基本データTableAdapter.Update(Frm基本.給与計算体験版DBDataSet.基本データ)

            Catch ex As Exception
                ' Shown with the form's caption as the title. The sub ends without rethrowing.
                MsgBox(ex.Message, , Frm基本.Text)
                Exit Sub
            End Try
        Else
            Dim Frm基本 As 基本データ = 基本データ

            ' An explicitly opened connection, needed for ExecuteNonQuery and released in Finally.
            Dim OLECN基本 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

            Try
                Dim Cmd基本 As OleDb.OleDbCommand = OLECN基本.CreateCommand()
                ' Bound once. Every UPDATE below reuses this parameter for its single ?.
                Cmd基本.Parameters.Add("@WoID", OleDb.OleDbType.Integer).Value = Frm基本.txt整理番号.Text
                OLECN基本.Open()

                ' The daily amounts repeat the insert path's values for the same ranges. For
                ' example, an average of 260000 writes 8670.
                If Str標準報酬 < 101000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =3270 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 101000 And Str標準報酬 < 107000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =3470 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 107000 And Str標準報酬 < 114000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =3670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 114000 And Str標準報酬 < 122000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =3930 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 122000 And Str標準報酬 < 130000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =4200 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 130000 And Str標準報酬 < 138000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =4470 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 138000 And Str標準報酬 < 146000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =4730 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 146000 And Str標準報酬 < 155000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =5000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 155000 And Str標準報酬 < 165000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =5330 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 165000 And Str標準報酬 < 175000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =5670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 175000 And Str標準報酬 < 185000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =6000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 185000 And Str標準報酬 < 195000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =6330 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 195000 And Str標準報酬 < 210000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =6670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 210000 And Str標準報酬 < 230000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =7330 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 230000 And Str標準報酬 < 250000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =8000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 250000 And Str標準報酬 < 270000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =8670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 270000 And Str標準報酬 < 290000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =9330 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 290000 And Str標準報酬 < 310000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =10000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 310000 And Str標準報酬 < 330000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =10670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 330000 And Str標準報酬 < 350000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =11330 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 350000 And Str標準報酬 < 375000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =12000 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 370000 And Str標準報酬 < 395000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =12670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 395000 And Str標準報酬 < 425000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =13670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 425000 And Str標準報酬 < 455000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =14670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 455000 And Str標準報酬 < 485000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =15670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 485000 And Str標準報酬 < 515000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =16670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 515000 And Str標準報酬 < 545000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =17670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 545000 And Str標準報酬 < 575000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =18670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                If Str標準報酬 >= 575000 And Str標準報酬 < 605000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =19670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

                ' Open-ended top band, matching the insert path's 20670.
                If Str標準報酬 >= 605000 Then
                    Cmd基本.CommandText = "UPDATE 基本データ SET 厚生年金保険標準報酬日額 =20670 WHERE WoID=?"
                    Cmd基本.ExecuteNonQuery()
                End If

            Catch ex As Exception
                ' Only reported; any statement that already ran is not rolled back.
                MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
            Finally
                ' Disposing closes the connection on both the success path and the failure path.
                If OLECN基本 IsNot Nothing Then OLECN基本.Dispose()

            End Try
        End If
    End Sub

End Module
