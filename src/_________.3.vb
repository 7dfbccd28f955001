' Saves one worker's basic-pay revision for the month chosen in cbo実施年月 and refreshes the month's
' summary boxes. 保存 writes in a fixed order: first the revision row (inserted through the typed
' dataset and table adapter when none exists for the worker and month, otherwise updated by SQL),
' then 月給 in サービス実施者, then 基本給 in 基本データ and tblWorkOrder. cmd登録_Click calls 保存 first, then
' recomputes 年齢給, 能力給 and 基本給 from lookup tables and reloads the monthly totals. Form_Current
' fills the boxes for the worker in txt整理番号 and sets txt対象者合計, the headcount that both methods
' divide by. The adapters share one connection that Fill opens and closes itself, while each SQL
' UPDATE opens its own connection in a Using block.
Imports System.Data.OleDb

Partial Public Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three writes run in sequence. A failed insert in the first two steps shows the message
    ''' and exits, which skips the later writes. A failed UPDATE only shows a message, and the
    ''' method goes on to the next step.
    ''' </summary>
    Private Sub 保存()
        Dim Cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim daLedger As System.Data.OleDb.OleDbDataAdapter
        Dim dtLedger As DataTable
        Dim dra1 As PayrollAccountingTrial.給与計算体験版DBDataSet.基本給設定見直しRow
        Dim daService As System.Data.OleDb.OleDbDataAdapter
        Dim dtService As DataTable
        Dim drs2 As PayrollAccountingTrial.給与計算体験版DBDataSet.サービス実施者Row
        ' The inner join means a revision row is found only when its WoID matches a サービス実施者 整理番号.
        ' Val turns the box text into a number, so "12" gives 12 and an empty box gives 0.
        daLedger = New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 基本給設定見直し.* " &
        "FROM 基本給設定見直し INNER JOIN サービス実施者 " &
        "ON 基本給設定見直し.WoID = サービス実施者.整理番号 " &
        "WHERE 基本給設定見直し.実施年月=? And WoID=" & Val(txt整理番号.Text), Cn)
        daLedger.SelectCommand.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
        dtLedger = New System.Data.DataTable
        'データの取得
        daLedger.Fill(dtLedger)

        ' No revision row exists for this worker and month, so a new one is built and inserted.
        If dtLedger.Rows.Count = 0 Then
            dra1 = 給与計算体験版DBDataSet.基本給設定見直し.New基本給設定見直しRow()
            Try
                dra1.WoID = Val(Me.txt整理番号.Text)
                dra1.実施年月 = Me.cbo実施年月.Text
                dra1.年齢 = Val(Me.txt年齢.Text)
                dra1.年齢給 = Val(Me.cbo年齢給.Text)
                dra1.等級 = Val(Me.txt等級.Text)
                dra1.号俸 = Val(Me.txt号俸.Text)
                dra1.能力給 = Val(Me.cbo職務給.Text)
                dra1.基本給 = Val(Me.txt基本給.Text)
                ' 修正基本給 and 基本給予算額 are assigned only when their boxes are non-empty; otherwise the
                ' new row leaves those columns unassigned.
                If Me.txt修正基本給.Text <> "" Then dra1.修正基本給 = Val(txt修正基本給.Text)
                ' Commas are stripped because Form_Current shows this box as "#,##0". For example,
                ' "1,250,000" becomes 1250000.
                If Me.txt基本給予算額.Text <> "" Then dra1.基本給予算額 = Val(Replace(txt基本給予算額.Text, ",", ""))
                給与計算体験版DBDataSet.基本給設定見直し.Add基本給設定見直しRow(dra1)
                ' Update sends the added row to the database as an INSERT through the table
                ' adapter.
                Me.基本給設定見直しTableAdapter.Update(Me.給与計算体験版DBDataSet.基本給設定見直し)
            Catch ex As Exception
                MsgBox(ex.Message, 0 + 0, Me.Text)
                Exit Sub
            End Try
        Else 'データが空でないとき
            Using Cn3 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim Cmd3 As OleDbCommand = Cn3.CreateCommand
                    Cn3.Open()
                    ' OleDb binds ? by position, so the two parameters below fill the SET 実施年月 and
                    ' then the WHERE 実施年月. Both receive the same month, so the row keeps its
                    ' month. Unlike the insert branch, 修正基本給 is always written here, as 0 when the
                    ' box is empty.
                    Cmd3.CommandText = "UPDATE 基本給設定見直し SET 実施年月 =?, " _
                    & " 年齢 ='" & Val(txt年齢.Text) & "', " _
                    & " 年齢給 ='" & Val(Me.cbo年齢給.Text) & "', " _
                    & " 等級 ='" & Val(Me.txt等級.Text) & "', " _
                    & " 号俸 ='" & Val(Me.txt号俸.Text) & "', " _
                    & " 能力給 ='" & Val(Me.cbo職務給.Text) & "', " _
                    & " 基本給 ='" & Val(Me.txt基本給.Text) & "', 修正基本給 ='" & Val(Me.txt修正基本給.Text) & "', " _
                    & " 基本給予算額 ='" & Val(Replace(Me.txt基本給予算額.Text, ",", "")) & "' " _
                    & " WHERE 実施年月 =? AND WoID =" & Val(Me.txt整理番号.Text)
                    Cmd3.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
                    Cmd3.Parameters.AddWithValue("?", Me.cbo実施年月.Text)

                    Cmd3.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                End Try
            End Using
        End If

        'サービス実施者データ更新
        daService = New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.* " &
        "FROM サービス実施者 " &
        "WHERE 整理番号=" & Val(Me.txt整理番号.Text), Cn)
        dtService = New System.Data.DataTable
        'データの取得
        daService.Fill(dtService)

        ' A worker with no サービス実施者 row gets a new row that holds only 整理番号 and 月給.
        If dtService.Rows.Count = 0 Then
            drs2 = 給与計算体験版DBDataSet.サービス実施者.Newサービス実施者Row()
            Try
                drs2.整理番号 = Val(Me.txt整理番号.Text)
                ' The corrected pay wins when it is nonzero. With 修正 250000 and 基本 240000, 月給
                ' becomes 250000; with 修正 empty, it becomes 240000.
                If Val(Me.txt修正基本給.Text) <> 0 Then
                    drs2.月給 = Val(Me.txt修正基本給.Text)
                Else
                    drs2.月給 = Val(Me.txt基本給.Text)
                End If
                給与計算体験版DBDataSet.サービス実施者.Addサービス実施者Row(drs2)
                Me.サービス実施者TableAdapter.Update(Me.給与計算体験版DBDataSet.サービス実施者)
            Catch ex As Exception
                MsgBox(ex.Message, 0 + 0, Me.Text)
                Exit Sub
            End Try
        Else 'データが空でないとき
            Using Cn2 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim Cmd2 As OleDbCommand = Cn2.CreateCommand
                    Cn2.Open()
                    ' Same rule as the insert branch: the corrected pay if it is nonzero,
                    ' otherwise the basic pay.
                    Cmd2.CommandText = "UPDATE サービス実施者 SET 月給 ='" & IIf(Val(Me.txt修正基本給.Text) <> 0, Val(Me.txt修正基本給.Text), Val(Me.txt基本給.Text)) & "' " _
                                     & "WHERE 整理番号 =" & Val(Me.txt整理番号.Text)

                    Cmd2.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                End Try
            End Using
        End If

        '基本データ、受注データを更新
        Using Cn4 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            Try
                Dim Cmd4 As OleDbCommand = Cn4.CreateCommand
                Cn4.Open()
                Cmd4.CommandText = "UPDATE 基本データ SET 基本給 =? " _
                                 & "WHERE WoID =" & Val(Me.txt整理番号.Text)
                ' The raw box text is bound here without Val.
                Cmd4.Parameters.AddWithValue("?", Me.txt基本給.Text)

                Cmd4.ExecuteNonQuery()

                ' Cmd4 keeps its parameter collection, so the same 基本給 value fills the ? in this
                ' second statement.
                Cmd4.CommandText = "UPDATE tblWorkOrder SET 基本給 =? " _
                                 & "WHERE WoID =" & Val(Me.txt整理番号.Text)

                Cmd4.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Saving happens before the lookups below. The 年齢給, 能力給 and 基本給 values recomputed here reach
    ''' the database only on the next save.
    ''' </summary>
    Private Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click
        Dim Cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        保存()

        If IsDBNull(txt年齢.Text) = False Then
            Dim da3 As OleDbDataAdapter
            Dim dt3 As DataTable

            ' Age pay is looked up by exact age, and the first matching row's 年齢給 goes into the
            ' combo box.
            da3 = New OleDbDataAdapter("SELECT 年齢給 " _
            & "FROM 年齢給 " _
            & "WHERE 年齢=" & Val(Me.txt年齢.Text), Cn)
            dt3 = New DataTable

            da3.Fill(dt3)
            cbo年齢給.Text = dt3(0).Item("年齢給").ToString

        End If
        If IsDBNull(txt等級.Text) = False Then
            Dim da5 As OleDbDataAdapter
            Dim dt5 As DataTable

            ' Sorting by 号俸 and taking row 0 picks the smallest step at or above the entered one
            ' within the grade. For example, grade 3 with step 5 entered and table steps 4, 6 and
            ' 8 yields the 能力給 of step 6.
            da5 = New OleDbDataAdapter("SELECT 能力給 " _
            & "FROM 能力給 " _
            & "WHERE 等級=" & Val(Me.txt等級.Text) & " AND 号俸>=? ORDER BY 号俸", Cn)
            da5.SelectCommand.Parameters.AddWithValue("?", Val(Me.txt号俸.Text))
            dt5 = New DataTable

            da5.Fill(dt5)
            cbo職務給.Text = dt5(0).Item("能力給").ToString
        End If
        ' Basic pay is age pay plus ability pay: 180000 + 60000 shows "240000".
        txt基本給.Text = Val(Me.cbo年齢給.Text) + Val(Me.cbo職務給.Text)

        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        ' The age total covers only the four listed employment types. Dividing it by txt対象者合計
        ' gives the average, so 420 / 10 = 42.
        da = New OleDbDataAdapter("SELECT SUM(年齢) As 年齢の合計 " _
  & "FROM サービス実施者 " _
  & "WHERE 勤務形態='常勤' " _
  & " Or 勤務形態='非常勤' " _
  & " Or 勤務形態='正社員' " _
  & " Or 勤務形態='契約社員' ", Cn)
        dt = New DataTable

        da.Fill(dt)

        txt平均年齢.Text = Val(dt(0)("年齢の合計").ToString) / Val(Me.txt対象者合計.Text)

        Dim da2 As OleDbDataAdapter
        Dim dt2 As DataTable
        ' GROUP BY with HAVING on the month returns at most one row of totals for the selected
        ' month.
        da2 = New OleDbDataAdapter("SELECT Sum(基本給設定見直し.年齢給) AS 年齢給の合計, Sum(基本給設定見直し.等級) AS 等級の合計, Sum(基本給設定見直し.能力給) AS 能力給の合計, Sum(基本給設定見直し.基本給) AS 基本給の合計, 基本給設定見直し.実施年月 " _
        & "FROM 基本給設定見直し " _
        & "GROUP BY 基本給設定見直し.実施年月 " _
        & "HAVING 基本給設定見直し.実施年月=?", Cn)
        da2.SelectCommand.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
        dt2 = New DataTable

        da2.Fill(dt2)

        txt年齢給合計.Text = dt2(0)("年齢給の合計").ToString
        ' The average grade is the sum of the month's grades divided by the headcount: 30 / 10 =
        ' 3.
        txt平均等級.Text = Val(dt2(0)("等級の合計").ToString) / Val(Me.txt対象者合計.Text)
        txt職務給合計.Text = dt2(0)("能力給の合計").ToString
        txt基本給総合計.Text = dt2(0)("基本給の合計").ToString
    End Sub

    ''' <summary>
    ''' Fills the worker fields, then computes the headcount, the averages and the month's totals,
    ''' and formats them for display.
    ''' </summary>
    Private Sub Form_Current()
        Dim Cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        ' Matches this worker's revision rows for every month. The result only decides which
        ' source fills the boxes, and its first row is used.
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 基本給設定見直し.* " &
        "FROM 基本給設定見直し INNER JOIN サービス実施者 " &
        "ON 基本給設定見直し.WoID = サービス実施者.整理番号 " &
        "WHERE WoID = " & Val(Me.txt整理番号.Text), Cn)
        dt = New DataTable
        'データの取得
        da.Fill(dt)

        'サービス実施者データ取得
        Dim da5 As OleDbDataAdapter
        Dim dt5 As DataTable

        da5 = New OleDbDataAdapter("SELECT * " &
                                   "FROM サービス実施者 " &
                                   "WHERE 整理番号=" & Val(Me.txt整理番号.Text), Cn)
        dt5 = New DataTable
        'データの取得
        da5.Fill(dt5)
        ' If any revision exists, the fields come from it. Otherwise only the name and age come
        ' from サービス実施者.
        If dt.Rows.Count > 0 Then
            Me.txt社員氏名.Text = dt(0).Item("氏名").ToString
            Me.txt年齢.Text = dt(0).Item("年齢").ToString
            Me.cbo年齢給.Text = dt(0).Item("年齢給").ToString
            Me.txt等級.Text = dt(0).Item("等級").ToString
            Me.txt号俸.Text = dt(0).Item("号俸").ToString
            Me.cbo職務給.Text = dt(0).Item("能力給").ToString
            Me.txt基本給.Text = dt(0).Item("基本給").ToString

            Dim da4 As OleDbDataAdapter
            Dim dt4 As DataTable
            ' The budget and corrected pay come from the selected month only.
            da4 = New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE 実施年月=? AND WoID=" & Val(txt整理番号.Text), Cn)
            da4.SelectCommand.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
            dt4 = New DataTable
            'データの取得
            da4.Fill(dt4)
            If dt4.Rows.Count > 0 Then
                txt基本給予算額.Text = dt4(0).Item("基本給予算額").ToString
                txt修正基本給.Text = dt4(0).Item("修正基本給").ToString
            End If
        Else
            Me.txt社員氏名.Text = dt5(0).Item("氏名").ToString
            Me.txt年齢.Text = dt5(0).Item("年齢").ToString

        End If
        ' The name is overwritten with 登録.txt実施者氏名 whichever branch ran above.
        Me.txt社員氏名.Text = 登録.txt実施者氏名.Text

        Dim da1 As OleDbDataAdapter
        Dim dt1 As DataTable
        da1 = New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 基本給設定見直し.*, サービス実施者.勤務形態 " _
                                   & "FROM 基本給設定見直し INNER JOIN サービス実施者 " _
                                   & "ON 基本給設定見直し.WoID = サービス実施者.整理番号 " _
                                   & "WHERE 基本給設定見直し.実施年月 =? " _
                                   & "ORDER BY 基本給設定見直し.WoID;", Cn)
        da1.SelectCommand.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
        dt1 = New DataTable

        da1.Fill(dt1)

        ' Each row of the month whose employment type is アルバイト or パート marks the row at the same
        ' index of the dataset table as deleted. Nothing is written to the database here.
        If dt1.Rows.Count > 0 Then
            For i As Integer = 0 To dt1.Rows.Count - 1
                If dt1(i)("勤務形態").ToString = "アルバイト" Or dt1(i)("勤務形態").ToString = "パート" Then
                    Me.給与計算体験版DBDataSet.基本給設定見直し.Rows(i).Delete()
                End If
            Next
        End If

        Dim da2 As OleDbDataAdapter
        Dim dt2 As DataTable
        da2 = New OleDbDataAdapter("SELECT SUM(年齢) As 年齢の合計 " _
  & "FROM サービス実施者 " _
  & "WHERE 勤務形態='常勤' " _
  & " Or 勤務形態='非常勤' " _
  & " Or 勤務形態='正社員' " _
  & " Or 勤務形態='契約社員' ", Cn)
        dt2 = New DataTable

        da2.Fill(dt2)

        Dim da4b As OleDbDataAdapter
        Dim dt4b As DataTable
        da4b = New OleDbDataAdapter("SELECT * " _
                                  & "FROM サービス実施者 " _
                                  & "WHERE 月給>0", Cn)
        dt4b = New DataTable

        da4b.Fill(dt4b)
        ' The headcount is the number of サービス実施者 rows with positive 月給, which is the field 保存
        ' writes.
        Me.txt対象者合計.Text = dt4b.Rows.Count

        Me.txt平均年齢.Text = Val(dt2(0)("年齢の合計").ToString) / Val(Me.txt対象者合計.Text)

        Dim da3 As OleDbDataAdapter
        Dim dt3 As DataTable
        da3 = New OleDbDataAdapter("SELECT Sum(基本給設定見直し.年齢給) AS 年齢給の合計, Sum(基本給設定見直し.等級) AS 等級の合計, Sum(基本給設定見直し.能力給) AS 能力給の合計, Sum(基本給設定見直し.基本給) AS 基本給の合計, 基本給設定見直し.実施年月 " _
        & "FROM 基本給設定見直し " _
        & "GROUP BY 基本給設定見直し.実施年月 " _
        & "HAVING 基本給設定見直し.実施年月=?", Cn)
        da3.SelectCommand.Parameters.AddWithValue("?", Me.cbo実施年月.Text)
        dt3 = New DataTable

        da3.Fill(dt3)
        ' Before the first revision row of the month is saved there are no totals to show.
        If dt3.Rows.Count = 0 Then Exit Sub

        Me.txt年齢給合計.Text = dt3(0)("年齢給の合計").ToString
        Me.txt平均等級.Text = Val(dt3(0)("等級の合計").ToString) / Val(Me.txt対象者合計.Text)
        Me.txt職務給合計.Text = dt3(0)("能力給の合計").ToString
        Me.txt基本給総合計.Text = dt3(0)("基本給の合計").ToString

        ' The boxes are converted to Decimal from their text. An empty SUM for the month yields "",
        ' which Val reads as 0.
        Dim d1 As Decimal = Me.txt平均年齢.Text
        Dim d2 As Decimal = Val(Me.txt年齢給合計.Text)
        Dim d3 As Decimal = Me.txt平均等級.Text
        Dim d4 As Decimal = Val(Me.txt職務給合計.Text)
        Dim d5 As Decimal = Me.txt基本給総合計.Text
        Dim d6 As Decimal = Val(Replace(Me.txt基本給予算額.Text, ",", ""))
        ' "#.0" keeps one decimal, so 42.36 shows as "42.4". "#,##0" adds separators, so 1250000
        ' shows as "1,250,000", which is why 保存 strips commas before calling Val.
        Me.txt平均年齢.Text = d1.ToString("#.0")
        Me.txt年齢給合計.Text = d2.ToString("#,##0")
        Me.txt平均等級.Text = d3.ToString("#.0")
        Me.txt職務給合計.Text = d4.ToString("#,##0")
        Me.txt基本給総合計.Text = d5.ToString("#,##0")
        Me.txt基本給予算額.Text = d6.ToString("#,##0")
    End Sub

End Class
