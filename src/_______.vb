''' <summary>
''' Works out an employee's standard remuneration amounts by placing a pay figure into the bands of
''' a premium table loaded from the database, then writing the chosen band's value into a textbox on
''' the 基本データ form. 月額 averages the 基本給及び諸手当の合計 of up to three 給与 rows (months .04, .05 and .06) for
''' the employee whose number is in 基本データ.txt整理番号, then bands that average against 厚生年金保険料額表. 日額
''' bands the amount in 勤怠データ.txt支給金額 against 健康保険料額表 instead. The two methods share no fields, only
''' the forms, and neither needs the other to have run first. Both need their table to hold at least
''' 30 rows, read by position 0 to 29.
''' </summary>
Module 厚生年金標準報酬

    ''' <summary>
    ''' The result goes only to 基本データ.txt厚生年金保険標準報酬月額, and nothing is returned. Each band test is a
    ''' separate If, so the textbox ends with the value of the last row whose test passes, and keeps
    ''' its earlier text when no test passes.
    ''' </summary>
    Public Sub 月額()
        ' The connection is never opened here. Each Fill opens it when it is closed and closes it
        ' again afterwards, so the reads below each open and close it in turn.
        Dim 保険料COn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The rows are read without an ORDER BY and then used by index, so the order in which the
        ' table returns them decides which row is band 0, band 1 and so on.
        Dim 保険料DA As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", 保険料COn)
        Dim 保険料DT As New DataTable
        保険料DA.Fill(保険料DT)

        ' The month key is built as 'H' plus the year minus 1988, then the month; from January to
        ' June last year's (minus 1989) is read, as in 厚生年金. For example, in July 2018 this gives
        ' 'H30.04', so stored 実施年月 values must use exactly this form.
        Dim 給与DA1 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & CStr(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988)) & ".04' And WoID=?", 保険料COn)
        給与DA1.SelectCommand.Parameters.AddWithValue("WoID", 基本データ.txt整理番号.Text)
        ' Only row 0 of each month's result is read later. Further rows for the same month and
        ' employee are ignored, and an empty result marks that month as missing.
        Dim 給与DT1 As New DataTable
        給与DA1.Fill(給与DT1)

        Dim 給与DA2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & CStr(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988)) & ".05' And WoID=?", 保険料COn)
        給与DA2.SelectCommand.Parameters.AddWithValue("WoID", 基本データ.txt整理番号.Text)
        Dim 給与DT2 As New DataTable
        給与DA2.Fill(給与DT2)

        Dim 給与DA3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & CStr(Year(Date.Now) - IIf(Month(Now) <= 6, 1989, 1988)) & ".06' And WoID=?", 保険料COn)
        給与DA3.SelectCommand.Parameters.AddWithValue("WoID", 基本データ.txt整理番号.Text)
        Dim 給与DT3 As New DataTable
        給与DA3.Fill(給与DT3)

        Dim 基本DA As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", 保険料COn)
        Dim 基本DT As New DataTable
        基本DA.Fill(基本DT)

        ' Int drops the fraction of each average before it is stored. For 300000, 310000 and
        ' 305001 the sum 915001 divided by 3 is 305000.33, stored as 305000.
        Dim 基本月額 As Long

        ' The seven If blocks test patterns of present and missing months that cannot overlap, so
        ' at most one assigns. Val reads the text form of the column, so a null (empty text) or
        ' non-numeric value counts as 0. That month still counts as present and still pulls the
        ' average down.
        If 給与DT1.Rows.Count > 0 And 給与DT2.Rows.Count > 0 And 給与DT3.Rows.Count > 0 Then
            基本月額 = Int((Val(給与DT1(0)("基本給及び諸手当の合計").ToString) + Val(給与DT2(0)("基本給及び諸手当の合計").ToString) + Val(給与DT3(0)("基本給及び諸手当の合計").ToString)) / 3)
        End If
        ' Every month mix is averaged over the months present. No months at all leaves the
        ' amount at 0.
        If 給与DT1.Rows.Count > 0 And 給与DT2.Rows.Count = 0 And 給与DT3.Rows.Count = 0 Then
            基本月額 = Int(Val(給与DT1(0)("基本給及び諸手当の合計").ToString))
        End If
        ' Months .04 and .05 are present and .06 is missing. For 300000 and 301001 the sum 601001
        ' halved is 300500.5, stored as 300500.
        If 給与DT1.Rows.Count > 0 And 給与DT2.Rows.Count > 0 And 給与DT3.Rows.Count = 0 Then
            基本月額 = Int((Val(給与DT1(0)("基本給及び諸手当の合計").ToString) + Val(給与DT2(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        ' Only .05 is present, so its value is used as it is, with only the fraction dropped.
        If 給与DT1.Rows.Count = 0 And 給与DT2.Rows.Count > 0 And 給与DT3.Rows.Count = 0 Then
            基本月額 = Int(Val(給与DT2(0)("基本給及び諸手当の合計").ToString))
        End If

        ' Months .05 and .06 are present and .04 is missing, so the sum is divided by 2.
        If 給与DT1.Rows.Count = 0 And 給与DT2.Rows.Count > 0 And 給与DT3.Rows.Count > 0 Then
            基本月額 = Int((Val(給与DT2(0)("基本給及び諸手当の合計").ToString) + Val(給与DT3(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        ' Only .06 is present, so its value is used alone.
        If 給与DT1.Rows.Count = 0 And 給与DT2.Rows.Count = 0 And 給与DT3.Rows.Count > 0 Then
            基本月額 = Int(Val(給与DT3(0)("基本給及び諸手当の合計").ToString))
        End If

        ' Months .04 and .06 are present with .05 missing. The gap does not change the divisor,
        ' which is still 2.
        If 給与DT1.Rows.Count > 0 And 給与DT2.Rows.Count = 0 And 給与DT3.Rows.Count > 0 Then
            基本月額 = Int((Val(給与DT1(0)("基本給及び諸手当の合計").ToString) + Val(給与DT3(0)("基本給及び諸手当の合計").ToString)) / 2)
        End If

        ' Row 0 is tested only against row 1's lower limit, so any amount below it takes row 0's
        ' value.
        If 基本月額 < Val(保険料DT(1)("報酬月額下限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(0)("標準報酬月額").ToString)
        End If
        ' Each band is half-open: the amount must be at least 報酬月額下限 and below 報酬月額上限. With a row
        ' 1 range of 100 to 200, 150 takes row 1's 標準報酬月額 while 200 fails and falls to the row
        ' whose lower limit is 200. The Double from Val becomes the textbox text by implicit
        ' conversion.
        If 基本月額 >= Val(保険料DT(1)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(1)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(1)("標準報酬月額").ToString)
        End If
        ' Rows 2 to 28 repeat the same test, and no test stops the others. Overlapping ranges
        ' therefore resolve to the higher-numbered row. An amount in a gap between one row's upper
        ' limit and the next row's lower limit matches nothing and leaves the textbox unchanged.
        If 基本月額 >= Val(保険料DT(2)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(2)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(2)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(3)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(3)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(3)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(4)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(4)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(4)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(5)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(5)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(5)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(6)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(6)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(6)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(7)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(7)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(7)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(8)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(8)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(8)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(9)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(9)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(9)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(10)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(10)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(10)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(11)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(11)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(11)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(12)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(12)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(12)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(13)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(13)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(13)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(14)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(14)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(14)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(15)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(15)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(15)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(16)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(16)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(16)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(17)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(17)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(17)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(18)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(18)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(18)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(19)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(19)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(19)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(20)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(20)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(20)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(21)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(21)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(21)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(22)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(22)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(22)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(23)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(23)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(23)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(24)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(24)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(24)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(25)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(25)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(25)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(26)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(26)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(26)("標準報酬月額").ToString)
        End If
        If 基本月額 >= Val(保険料DT(27)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(27)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(27)("標準報酬月額").ToString)
        End If
        ' Row 28 is the last row tested against both limits.
        If 基本月額 >= Val(保険料DT(28)("報酬月額下限").ToString) And 基本月額 < Val(保険料DT(28)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(28)("標準報酬月額").ToString)
        End If
        ' Row 29 has no upper test, so every amount at or above its lower limit takes its value,
        ' however large. Rows past index 29 are never read. A table with fewer than 30 rows throws
        ' at the first missing index, leaving whatever earlier tests wrote.
        If 基本月額 >= Val(保険料DT(29)("報酬月額下限").ToString) Then
            基本データ.txt厚生年金保険標準報酬月額.Text = Val(保険料DT(29)("標準報酬月額").ToString)
        End If



    End Sub
    ''' <summary>
    ''' Fills 基本データ.txt厚生年金保険標準報酬日額 from 健康保険料額表, not from 厚生年金保険料額表 as in 月額. It chooses the row by
    ''' comparing 勤怠データ.txt支給金額 with that table's 報酬月額下限 and 報酬月額上限 columns. Like 月額 it returns
    ''' nothing, and the last matching row wins.
    ''' </summary>
    Public Sub 日額()

        ' A separate connection object from the one in 月額. No state carries over, so this method
        ' can be called on its own.
        Dim 保険料COn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Rows are again taken by position 0 to 29 in the order returned, and this table must also
        ' have a 標準報酬日額 column.
        Dim 保険料DA As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", 保険料COn)
        Dim 保険料DT As New DataTable
        保険料DA.Fill(保険料DT)

        ' The textbox text is converted afresh in every test. Int on a string converts it to a
        ' number first, so an empty or non-numeric entry raises an exception here rather than
        ' counting as 0 as Val would. A fractional entry is cut down, so 150000.9 is compared as
        ' 150000.
        If Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(1)("報酬月額下限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(0)("標準報酬日額").ToString)
        End If
        ' These are the same half-open bands as in 月額. An amount equal to a row's 報酬月額上限 fails
        ' that row's test and is left to the row whose 報酬月額下限 it reaches.
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(1)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(1)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(1)("標準報酬日額").ToString)
        End If
        ' Rows 2 to 28 follow the same pattern. An amount that falls in a gap between bands
        ' matches none of them and keeps the textbox's previous text.
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(2)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(2)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(2)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(3)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(3)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(3)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(4)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(4)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(4)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(5)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(5)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(5)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(6)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(6)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(6)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(7)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(7)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(7)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(8)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(8)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(8)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(9)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(9)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(9)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(10)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(10)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(10)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(11)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(11)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(11)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(12)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(12)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(12)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(13)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(13)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(13)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(14)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(14)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(14)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(15)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(15)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(15)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(16)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(16)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(16)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(17)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(17)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(17)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(18)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(18)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(18)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(19)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(19)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(19)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(20)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(20)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(20)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(21)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(21)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(21)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(22)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(22)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(22)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(23)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(23)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(23)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(24)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(24)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(24)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(25)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(25)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(25)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(26)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(26)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(26)("標準報酬日額").ToString)
        End If
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(27)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(27)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(27)("標準報酬日額").ToString)
        End If
        ' Row 28 is the last row with an upper bound.
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(28)("報酬月額下限").ToString) And Int(勤怠データ.txt支給金額.Text) < Val(保険料DT(28)("報酬月額上限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(28)("標準報酬日額").ToString)
        End If

        ' As with the top row in 月額, row 29 has no upper limit test and catches every amount from
        ' its lower limit up. A 健康保険料額表 with fewer than 30 rows throws here or earlier.
        If Int(勤怠データ.txt支給金額.Text) >= Val(保険料DT(29)("報酬月額下限").ToString) Then
            基本データ.txt厚生年金保険標準報酬日額.Text = Val(保険料DT(29)("標準報酬日額").ToString)
        End If





    End Sub

End Module
