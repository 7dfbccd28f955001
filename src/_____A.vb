' Sets up the bonus screen for one employee and one pay month, and on load prepares the 賞与 table
' for that month. The Load handler builds the pay-month text from today's calendar month and the
' period text on the 登録 form, then queries the Access database through OleDb. When 給与賞与シミュレーションA
' already holds rows for that month, it stamps or copies 賞与 rows for the month, shows the month's
' simulation rows in the grid, copies the first row into the detail boxes and fills the month's
' totals. Otherwise it shows the employee's master and base-pay data plus totals taken from
' 基本給設定見直し.
Imports System.Data.OleDb

Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the typed 実施年月 and 給与賞与シミュレーションA tables first, then works out cbo支給年月 before any query
    ''' runs, because most of the queries below filter on that text.
    ''' </summary>
    Private Sub 賞与の設定A_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        実施年月TableAdapter.Fill(Me.給与計算体験版DBDataSet.実施年月)
        給与賞与シミュレーションATableAdapter.Fill(Me.給与計算体験版DBDataSet.給与賞与シミュレーションA)

        ' The pay month is picked from today's month and the year part of 登録.cbo実施年月. For example,
        ' with a period text of "H28.03", a November run gives Left(…,3) = "H28", so the result is
        ' "H28.12".
        If Month(Now()) = 11 Or Month(Now()) = 12 Then
            cbo支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".12" '今年の12月
        End If

        If Month(Now()) >= 1 And Month(Now()) <= 6 Then
            ' From January to June the year digits are read as a number and lowered by one. For
            ' example, "H28.03" gives Mid = "28", then 27, so the result is "H27.12". This needs
            ' the two characters after the first one to be numeric, or CType throws.
            cbo支給年月.Text = "H" & CType(Strings.Mid(登録.cbo実施年月.Text, 2, 2), Double) - 1 & ".12" '前年の12月
        End If
        ' June matches both this range and the one above. Because this block runs last, June ends
        ' as ".07", for example "H28.07".
        If Month(Now()) >= 6 And Month(Now()) < 11 Then
            cbo支給年月.Text = "H" & Strings.Mid(登録.cbo実施年月.Text, 2, 2) & ".07" '今年の7月
        End If

        '支給月になったら前回支給月分を表示する
        Dim cn As New OleDbConnection _
       ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Fill opens and closes the unopened connection cn by itself, so the adapters below share
        ' cn without calling Open. The explicit commands further down use their own Using
        ' connection, which they open.
        Dim da1 As New OleDbDataAdapter _
           ("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM 給与賞与シミュレーションA INNER JOIN サービス実施者 ON 給与賞与シミュレーションA.WoID = サービス実施者.整理番号 WHERE 支給年月=?", cn)
        ' OleDb binds ? placeholders by position, not by name, so each AddWithValue call must
        ' follow the order of the ? marks in its SQL text.
        da1.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
        Dim dt1 As New DataTable
        da1.Fill(dt1)
        'データがある場合は表示
        Dim da2 As New OleDbDataAdapter _
           ("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn)
        ' Val reads only the leading number in the text box, so a blank or non-numeric id becomes
        ' 0 and is used as the lookup key.
        da2.SelectCommand.Parameters.AddWithValue("整理番号", Val(登録.txt実施者整理番号.Text))
        Dim dt2 As New DataTable
        da2.Fill(dt2)

        Dim da3 As New OleDbDataAdapter _
         ("SELECT * FROM 基本給設定見直し WHERE WoID=?", cn)
        da3.SelectCommand.Parameters.AddWithValue("WoID", Val(登録.txt実施者整理番号.Text))
        Dim dt3 As New DataTable
        da3.Fill(dt3)

        ' Chooses between the two layouts. With simulation rows for this pay month, the screen
        ' shows that month's results. Without them, it shows the employee's current data and
        ' base-pay totals instead.
        If dt1.Rows.Count > 0 Then
            txtWoID.Text = 登録.txt実施者整理番号.Text
            ' Val(Right(…,2)) turns ".12" into 12 and ".07" into 7. Only a month part other than
            ' 6, 7, 11 or 12 shows the message and reloads the name through Form_Current.
            If Val(Strings.Right(cbo支給年月.Text, 2)) <> 6 And Val(Strings.Right(cbo支給年月.Text, 2)) <> 7 And _
             Val(Strings.Right(cbo支給年月.Text, 2)) <> 11 And Val(Strings.Right(cbo支給年月.Text, 2)) <> 12 Then
                MsgBox("前回ボーナス時の状況を表示します", , "表示")
                Call Form_Current()
            Else
                If dt1.Rows.Count = 0 Then
                    Dim rowX = Me.給与計算体験版DBDataSet.給与賞与シミュレーションA.New給与賞与シミュレーションARow
                    Try

                        'データセットに行を追加します

                        For I As Integer = 0 To dt1.Rows.Count - 1
                            rowX.WoID = txtWoID.Text
                            rowX.年齢 = 年齢.Text
                            rowX.年齢給 = 年齢給.Text
                            rowX.能力給 = 能力給.Text
                            rowX.基本給 = 基本給.Text
                            rowX.支給年月 = cbo支給年月.Text
                            'テーブルに追加します。
                            Me.給与計算体験版DBDataSet.給与賞与シミュレーションA.Add給与賞与シミュレーションARow(rowX)
                            'データソース（ＤＢ）に更新をかけます
                            Me.給与賞与シミュレーションATableAdapter.Update(Me.給与計算体験版DBDataSet.給与賞与シミュレーションA)
                        Next

                    Catch ex As Exception

                        MsgBox(ex.Message, , Me.Text)
                        Exit Sub

                    End Try
                End If
                ' Looks up whether 賞与 already has any row stamped with this pay month. The result
                ' decides between copying rows and stamping unassigned ones.
                Dim da4 As New OleDbDataAdapter _
    ("SELECT 賞与.* FROM 賞与 WHERE 支給年月 =?", cn)
                da4.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)

                Dim dt4 As New DataTable
                da4.Fill(dt4)
                ' With no rows for the month, the INSERT…SELECT reads every existing 賞与 row and
                ' adds a copy with the same WoID and 賞与額 but the new pay month. A table holding 10
                ' rows ends with 20.
                If dt4.Rows.Count = 0 Then

                    Using cnx As New OleDbConnection _
     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                        Try

                            Dim ocd As OleDbCommand = cnx.CreateCommand
                            cnx.Open()

                            ' The single ? is the value written into the 支給年月 column of each
                            ' copied row.
                            ocd.CommandText = "INSERT INTO 賞与 (WoID,賞与額,支給年月) SELECT WoID,賞与額,? FROM 賞与"
                            ocd.Parameters.AddWithValue("支給年月", cbo支給年月.Text)

                            ocd.ExecuteNonQuery()

                        Catch ex As Exception
                            ' A failed insert is only reported. Loading carries on to build the
                            ' grid with whatever data the tables hold.
                            MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)

                        End Try

                    End Using
                Else
                    '賞与の最新データに支給年月の更新
                    Using cnx As New OleDbConnection _
     ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                        Try

                            Dim ocd As OleDbCommand = cnx.CreateCommand
                            cnx.Open()

                            ' When rows for the month already exist, only the rows whose 支給年月 is
                            ' still NULL are stamped with this month. Rows that already carry a
                            ' month are left unchanged.
                            ocd.CommandText = "UPDATE 賞与 SET 支給年月 =? WHERE 支給年月 IS NULL;"
                            ocd.Parameters.AddWithValue("支給年月", cbo支給年月.Text)

                            ocd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)

                        End Try

                    End Using

                End If
            End If

            '実施月を 賞与月　に合わせる

            If Month(Now()) = 11 Or Month(Now()) = 12 Then
                ' The pay month is worked out again with the same rules as at the start, so the
                ' grid query below uses the same month as the updates above.
                cbo支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".12" '今年の12月
            End If

            If Month(Now()) >= 1 And Month(Now()) <= 6 Then
                cbo支給年月.Text = "H" & CType(Strings.Mid(登録.cbo実施年月.Text, 2, 2), Double) - 1 & ".12" '前年の12月
            End If
            ' As at the start, June falls into both ranges and this later block makes it ".07".
            If Month(Now()) >= 6 And Month(Now()) < 11 Then
                cbo支給年月.Text = "H" & Strings.Mid(登録.cbo実施年月.Text, 2, 2) & ".07" '今年の7月
            End If


            '賞与総額表にデータがあれば,支給額計算済み
            '賞与一覧ワークシート作成　全データ
            Dim da5 As New OleDbDataAdapter _
                ("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 =? ORDER BY 給与賞与シミュレーションA.WoID;", cn)
            ' Rows come back ordered by WoID, so grid row 0, which is copied into the detail boxes
            ' below, is the lowest WoID for the month.
            da5.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim dt5 As New DataTable
            da5.Fill(dt5)

            If dt5.Rows.Count > 0 Then

                ' Grid column indexes follow the SELECT order. Index 0 is 氏名, index 1 is よみ, and
                ' every column of 給与賞与シミュレーションA follows. Adding, removing or reordering table
                ' columns shifts every width, visibility and format setting below, and the cell
                ' indexes used to fill the detail boxes.
                DataGridView1.DataSource = dt5
                With DataGridView1
                    '列サイズ
                    .Columns(0).Width = 95
                    .Columns(1).Visible = False
                    .Columns(2).Visible = False
                    .Columns(3).Width = 46
                    .Columns(4).Width = 59
                    .Columns(5).Visible = False
                    .Columns(6).Width = 54
                    .Columns(7).Width = 60
                    .Columns(8).Width = 64
                    .Columns(9).Width = 85
                    .Columns(10).Width = 50
                    .Columns(11).Width = 48
                    .Columns(12).Width = 54
                    .Columns(13).Width = 56
                    .Columns(14).Width = 48
                    .Columns(15).Width = 71
                    .Columns(16).Width = 86
                    .Columns(17).Width = 96
                    .Columns(18).Visible = False
                    .Columns(19).Visible = False
                    .Columns(20).Visible = False
                    .Columns(21).Visible = False
                    .Columns(22).Visible = False
                    .Columns(23).Visible = False
                    .Columns(24).Visible = False
                    .Columns(25).Visible = False
                    .Columns(26).Visible = False

                    '金額項目書式設定


                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(13).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(14).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(15).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(17).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                    ' "#,0" shows whole amounts with thousands separators, for example 1234567 as
                    ' "1,234,567".
                    .Columns(4).DefaultCellStyle.Format = "#,0"
                    .Columns(7).DefaultCellStyle.Format = "#,0"
                    .Columns(8).DefaultCellStyle.Format = "#,0"
                    .Columns(9).DefaultCellStyle.Format = "#,0"


                    .Columns(16).DefaultCellStyle.Format = "#,0"
                    .Columns(17).DefaultCellStyle.Format = "#,0"
                    社員合計.Text = .RowCount - 1
                End With

                '明細一覧複写
                '明細ワークシート作成
                社員氏名.Text = DataGridView1.Rows(0).Cells(0).Value
                年齢.Text = DataGridView1.Rows(0).Cells(3).Value
                年齢給.Text = DataGridView1.Rows(0).Cells(4).Value
                等級.Text = DataGridView1.Rows(0).Cells(6).Value
                能力給.Text = DataGridView1.Rows(0).Cells(7).Value
                基本給.Text = DataGridView1.Rows(0).Cells(8).Value
                基本給比例賞与額.Text = DataGridView1.Rows(0).Cells(9).Value
                勤務態度査定.Text = DataGridView1.Rows(0).Cells(10).Value
                自己啓発査定.Text = DataGridView1.Rows(0).Cells(11).Value
                顧客対応査定.Text = DataGridView1.Rows(0).Cells(12).Value
                報連相査定.Text = DataGridView1.Rows(0).Cells(13).Value
                事務処理査定.Text = DataGridView1.Rows(0).Cells(14).Value
                実績ポイント計.Text = DataGridView1.Rows(0).Cells(15).Value
                実績給比例賞与額.Text = DataGridView1.Rows(0).Cells(16).Value
                賞与総額.Text = DataGridView1.Rows(0).Cells(17).Value

            End If
            ' Val stops at the first character it cannot parse, so these boxes must still hold
            ' plain numbers here. A value already shown as "1,234" would read as 1. Each value is
            ' then redisplayed with separators.
            Dim decimalValueA As Decimal = Val(能力給.Text)
            Dim decimalValueB As Decimal = Val(基本給.Text)
            Dim decimalValueC As Decimal = Val(基本給比例賞与額.Text)
            Dim decimalValueD As Decimal = Val(実績給比例賞与額.Text)
            Dim decimalValueE As Decimal = Val(賞与総額.Text)
            Dim decimalValueF As Decimal = Val(年齢給.Text)
            能力給.Text = decimalValueA.ToString("#,##0")
            基本給.Text = decimalValueB.ToString("#,##0")
            基本給比例賞与額.Text = decimalValueC.ToString("#,##0")
            実績給比例賞与額.Text = decimalValueD.ToString("#,##0")
            賞与総額.Text = decimalValueE.ToString("#,##0")
            年齢給.Text = decimalValueF.ToString("#,##0")


            '給与賞与シミュレーションAから選択　年齢給合計、平均年齢、平均等級、基本給合計、
            '能力給合計、勤務態度査定合計、自己啓発査定合計、顧客対応査定合計、報連相査定合計、
            '査定ポイント合計
            Dim da6 As New OleDbDataAdapter _
("SELECT " & _
"SUM(年齢給) AS 年齢給合計, " & _
"AVG(年齢) AS 平均年齢, " & _
"AVG(等級) AS 平均等級, " & _
"SUM(基本給) AS 基本給合計, " & _
"SUM(能力給) AS 能力給合計, " & _
"SUM(勤務態度査定) AS 勤務態度査定合計, " & _
"SUM(自己啓発査定) AS 自己啓発査定合計, " & _
"SUM(顧客対応査定) AS 顧客対応査定合計, " & _
"SUM(報連相査定) AS 報連相査定合計, " & _
"SUM(事務処理査定) AS 事務処理査定合計, " & _
"SUM(査定ポイント計) AS 査定ポイント合計 " & _
 "FROM 給与賞与シミュレーションA " & _
"WHERE 支給年月=?", cn)
            ' The ? is again the pay month, so these totals cover the same rows as the grid.
            da6.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim dt6 As New DataTable
            da6.Fill(dt6)

            ' An aggregate SELECT with no GROUP BY returns one row even when nothing matches. In
            ' that case the sums are NULL, ToString gives "", and Val turns that into 0.
            If dt6.Rows.Count > 0 Then
                年齢給合計.Text = dt6.AsEnumerable(0)("年齢給合計").ToString
                ' Each total is read back through Val and reformatted in its own box. "#,##0"
                ' shows 0 as "0".
                Dim decimalValue01 As Decimal = Val(年齢給合計.Text)
                年齢給合計.Text = decimalValue01.ToString("#,##0")
                平均等級.Text = dt6.AsEnumerable(0)("平均等級").ToString
                ' "#.0" keeps one decimal and drops a leading zero. For example, 2.46 shows as
                ' "2.5" and 0 shows as ".0".
                Dim decimalValue02 As Decimal = Val(平均等級.Text)
                平均等級.Text = decimalValue02.ToString("#.0")
                平均年齢.Text = dt6.AsEnumerable(0)("平均年齢").ToString
                Dim decimalValue03 As Decimal = Val(平均年齢.Text)
                平均年齢.Text = decimalValue03.ToString("#.0")
                能力給合計.Text = dt6.AsEnumerable(0)("能力給合計").ToString
                Dim decimalValue04 As Decimal = Val(能力給合計.Text)
                能力給合計.Text = decimalValue04.ToString("#,##0")
                基本給総合計.Text = dt6.AsEnumerable(0)("基本給合計").ToString
                Dim decimalValue05 As Decimal = Val(基本給総合計.Text)
                基本給総合計.Text = decimalValue05.ToString("#,##0")
                勤務態度.Text = dt6.AsEnumerable(0)("勤務態度査定合計").ToString
                Dim decimalValue06 As Decimal = Val(勤務態度.Text)
                勤務態度.Text = decimalValue06.ToString("#,##0")
                自己啓発.Text = dt6.AsEnumerable(0)("自己啓発査定合計").ToString
                Dim decimalValue07 As Decimal = Val(自己啓発.Text)
                自己啓発.Text = decimalValue07.ToString("#,##0")
                顧客対応.Text = dt6.AsEnumerable(0)("顧客対応査定合計").ToString
                Dim decimalValue08 As Decimal = Val(顧客対応.Text)
                顧客対応.Text = decimalValue08.ToString("#,##0")
                報連相.Text = dt6.AsEnumerable(0)("報連相査定合計").ToString
                Dim decimalValue09 As Decimal = Val(報連相.Text)
                報連相.Text = decimalValue09.ToString("#,##0")
                事務処理.Text = dt6.AsEnumerable(0)("事務処理査定合計").ToString
                Dim decimalValue10 As Decimal = Val(事務処理.Text)
                事務処理.Text = decimalValue10.ToString("#,##0")
                実績ポイント計.Text = dt6.AsEnumerable(0)("査定ポイント合計").ToString
                Dim decimalValue11 As Decimal = Val(実績ポイント計.Text)
                実績ポイント計.Text = decimalValue11.ToString("#,##0")

            End If

            ' Called with the Load handler's own sender and e, after the grid and all detail boxes
            ' are filled.
            cmdFirst_Click(sender, e)  'データグリッドビュー社員行目取得

        Else

            ' Only the first row of dt2 and dt3 is used; an empty table leaves its boxes as they are.
            If dt2.Rows.Count > 0 Then
                ' Only the first row of each table is used. An empty table leaves its boxes as
                ' they are.
                txtWoID.Text = dt2.AsEnumerable(0)("整理番号").ToString
                社員氏名.Text = dt2.AsEnumerable(0)("氏名").ToString
                年齢.Text = dt2.AsEnumerable(0)("年齢").ToString
            End If
            If dt3.Rows.Count > 0 Then
                年齢給.Text = dt3.AsEnumerable(0)("年齢給").ToString
                能力給.Text = dt3.AsEnumerable(0)("能力給").ToString
                等級.Text = dt3.AsEnumerable(0)("等級").ToString
                基本給.Text = dt3.AsEnumerable(0)("基本給").ToString
            End If

            '今月が6~10月であれば、支給年月を7月に自動設定
            If Month(Now()) >= 6 And Month(Now()) <= 10 Then
                ' The ranges here do not overlap: months 1 to 5 give the previous year's ".12" and
                ' 6 to 10 give ".07". Unlike the first branch, July takes its year with Left(…,3),
                ' for example "H28.07".
                cbo支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".07" '今年の7月

            End If

            If Month(Now()) = 11 Or Month(Now()) = 12 Then
                cbo支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".12" '今年の12月
            End If

            If Month(Now()) >= 1 And Month(Now()) < 6 Then
                ' For example, "H28.03" in April gives 28 − 1 = 27, so the result is "H27.12".
                cbo支給年月.Text = "H" & CType(Strings.Mid(登録.cbo実施年月.Text, 2, 2), Double) - 1 & ".12" '前年の12月
            End If

            '支給年月におけるシミュレーション賞与額の計算と表示
            'データグリッドビュー作成 給与賞与シミュレーションから年齢給と選択 
            Dim da20 As New OleDbDataAdapter _
                ("SELECT サービス実施者.*, サービス実施者.月給 FROM サービス実施者 WHERE サービス実施者.月給>0", cn)
            ' 社員合計 counts the employees whose 月給 is above 0, not the rows for the pay month.
            Dim dt20 As New DataTable
            da20.Fill(dt20)
            社員合計.Text = dt20.Rows.Count

            ''基本給設定見直しから  平均年齢,平均等級,年齢給合計
            Dim da10 As New OleDbDataAdapter _
                ("SELECT Avg(基本給設定見直し.年齢) AS 年齢の平均, Avg(基本給設定見直し.等級) AS 等級の平均, Sum(基本給設定見直し.年齢給) AS 年齢給の合計, Sum(基本給設定見直し.能力給) AS 能力給の合計, Sum(基本給設定見直し.基本給) AS 基本給の合計 FROM 基本給設定見直し INNER JOIN サービス実施者 ON 基本給設定見直し.WoID = サービス実施者.整理番号 WHERE サービス実施者.月給 > 0 AND 基本給設定見直し.実施年月=?", cn)
            ' These totals are filtered by the period text on 登録, not by cbo支給年月. Only employees
            ' with 月給 above 0 are joined in.
            da10.SelectCommand.Parameters.AddWithValue("実施年月", 登録.cbo実施年月.Text)
            Dim dt10 As New DataTable
            ' The aggregate always yields one row, so row 0 exists here. Math.Round with no mode
            ' rounds halves to even, so an average age of 42.5 shows as 42.
            da10.Fill(dt10)
            平均年齢.Text = Math.Round(Val(dt10.AsEnumerable(0)("年齢の平均").ToString), 0)
            平均等級.Text = Math.Round(Val(dt10.AsEnumerable(0)("等級の平均").ToString), 0)
            年齢給合計.Text = dt10.AsEnumerable(0)("年齢給の合計").ToString
            能力給合計.Text = dt10.AsEnumerable(0)("能力給の合計").ToString
            基本給総合計.Text = Val(dt10.AsEnumerable(0)("年齢給の合計").ToString) + Val(dt10.AsEnumerable(0)("能力給の合計").ToString)

        End If

    End Sub


    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' Closes this form and then shows 賞与計算, the screen it returns to.
        Me.Close()
        賞与計算.Show()
    End Sub

    'フォームを現在の状態にします（txtWoIDの社員の氏名を表示する）
    Private Sub Form_Current()
        ' Looks up the name for the id in txtWoID. A non-numeric id is read by Val as 0.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT 氏名 FROM サービス実施者 WHERE 整理番号=?", cn)
        da.SelectCommand.Parameters.AddWithValue("整理番号", Val(txtWoID.Text))
        Dim dt As New DataTable
        da.Fill(dt)
        ' When no employee matches, 社員氏名 keeps its current text.
        If dt.Rows.Count > 0 Then 社員氏名.Text = dt(0)("氏名").ToString
    End Sub

End Class
