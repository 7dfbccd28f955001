' Recomputes and stores one employee's bonus for the payment month in cbo支給年月 when Enter is
' pressed in the ratio box, and that month and the ID in txtWoID key every query. An aggregate
' over 給与賞与シミュレーションA picks the path. When it returns a group, the summed scores feed the figures
' and a parameterised UPDATE stores them. Otherwise the score boxes are copied over and a
' typed-dataset row is saved through 給与賞与シミュレーションATableAdapter. Both paths rebind DataGridView1 to
' the month's rows joined with サービス実施者, select the employee by position, and end with a lookup on
' 賞与 that writes the bonus amount there.
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the ratio field's key presses. Keys other than Enter do nothing past the opening
    ''' query. On Enter the ratio is validated and the bonus figures are recomputed. A saved row for
    ''' this WoID and month updates 給与賞与シミュレーションA; otherwise a new row is inserted. The 賞与 row
    ''' for this WoID and month is then inserted or updated.
    ''' </summary>
    Private Sub 賞与の基本給比例率_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 賞与の基本給比例率.KeyDown
        ' cnAc is never opened here; it is shared by the DA, DA4/DA1 and DA2 adapters, and each
        ' Fill opens the closed connection and closes it again afterwards.
        Dim cnAc As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Sums the five assessment scores of this WoID for the payment month chosen in cbo支給年月,
        ' so a row comes back only when the update below has a row to change.
        Dim DA As New System.Data.OleDb.OleDbDataAdapter("SELECT WoID, Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.WoID HAVING 給与賞与シミュレーションA.支給年月=? AND 給与賞与シミュレーションA.WoID=?", cnAc)
        ' OleDb binds ? placeholders by position, not by name, so these two parameters must stay
        ' in the order month, then WoID, matching the HAVING clause.
        DA.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
        ' Val turns the ID text into a number; text that does not start with digits becomes 0,
        ' which matches no WoID.
        DA.SelectCommand.Parameters.AddWithValue("@WoID", Val(txtWoID.Text))
        Dim DT As DataTable = New DataTable
        DA.Fill(DT)

        'Enterキー入力判定
        If e.KeyCode = Keys.Enter Then

            ' Val reads only the leading number, so "0.6" passes while "1" or "1.5" stops here; an
            ' empty box (Val gives 0) and negative values pass this check.
            If Val(賞与の基本給比例率.Text) >= 1 Then
                MsgBox("１より小さい値を記入してください。", MsgBoxStyle.OkOnly, "入力値")
                Exit Sub
            End If

            ' Rows(0) is this WoID's group for the month. Its sums feed every field below.
            If DT.Rows.Count > 0 Then
                ' A DBNull sum turns into "" through ToString and then 0 through Val, so a null
                ' sum and a zero sum both fall back to the score typed in the form; the same rule
                ' is repeated for each of the five scores.
                If Val(DT.Rows(0).Item("勤務態度査定の合計").ToString) = 0 Then
                    勤務態度.Text = 勤務態度査定.Text
                Else
                    勤務態度.Text = Val(DT.Rows(0).Item("勤務態度査定の合計").ToString)
                End If

                If Val(DT.Rows(0).Item("自己啓発査定の合計").ToString) = 0 Then
                    自己啓発.Text = 自己啓発査定.Text
                Else
                    自己啓発.Text = Val(DT.Rows(0).Item("自己啓発査定の合計").ToString)
                End If

                If Val(DT.Rows(0).Item("顧客対応査定の合計").ToString) = 0 Then
                    顧客対応.Text = 顧客対応査定.Text
                Else
                    顧客対応.Text = Val(DT.Rows(0).Item("顧客対応査定の合計").ToString)
                End If

                If Val(DT.Rows(0).Item("報連相査定の合計").ToString) = 0 Then
                    報連相.Text = 報連相査定.Text
                Else
                    報連相.Text = Val(DT.Rows(0).Item("報連相査定の合計").ToString)
                End If

                ' After this block all five 実績 boxes hold either a summed score or the typed one,
                ' and the point total and bonus shares are then computed from them.
                If Val(DT.Rows(0).Item("事務処理査定の合計").ToString) = 0 Then
                    事務処理.Text = 事務処理査定.Text
                Else
                    事務処理.Text = Val(DT.Rows(0).Item("事務処理査定の合計").ToString)
                End If

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                基本給比例賞与額合計.Text = Int(基本給総合計.Text) * Val(賞与の基本給比例率.Text)
                賞与の実績給比率.Text = 1.00 - Val(賞与の基本給比例率.Text)
                実績給比例賞与額合計.Text = Int(賞与予算額.Text) - Int(基本給比例賞与額合計.Text)

                基本給比例賞与額.Text = Int(Int(基本給比例賞与額合計.Text) * Int(基本給.Text) / Int(基本給総合計.Text))
                実績給比例賞与額.Text = Int(Int(実績給比例賞与額合計.Text) * Int(基本給.Text) / Int(基本給総合計.Text))
                賞与総額.Text = Int(基本給比例賞与額.Text) + Int(実績給比例賞与額.Text)

                ' The UPDATE gets its own connection, opened explicitly, so it does not depend on
                ' the adapter-managed cnAc.
                Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim myCom = myConnection.CreateCommand
                    myConnection.Open()

                    ' The statement has 25 placeholders, 23 in SET and 2 in WHERE, bound strictly
                    ' in the order of the AddWithValue calls below. 支給年月 is written back with the
                    ' same value it is filtered on.
                    myCom.CommandText = "UPDATE 給与賞与シミュレーションA SET 年齢=?, 年齢給=?, 等級 =?, 能力給=?, 基本給=?" &
                    ", 基本給比例賞与額 =?, 勤務態度査定=?" &
                    ", 自己啓発査定=?, 顧客対応査定=?, 報連相査定=?" &
                    ", 事務処理査定=?, 査定ポイント計=?, 実績給比例賞与額=?" &
                    ", 賞与総額=?, 勤務態度=?, 自己啓発=?, 顧客対応=?" &
                    ", 報連相=?, 事務処理=?, 実績ポイント計=?, 賞与予算額=?" &
                    ", 賞与の基本給比例率=?, 支給年月=? WHERE 支給年月=? AND WoID =?"
                    myCom.Parameters.AddWithValue("@年齢", 年齢.Text)
                    myCom.Parameters.AddWithValue("@年齢給", 年齢給.Text)
                    myCom.Parameters.AddWithValue("@等級", 等級.Text)
                    myCom.Parameters.AddWithValue("@能力給", 能力給.Text)
                    myCom.Parameters.AddWithValue("@基本給", 基本給.Text)
                    ' The value stored here is the plain integer text from the calculation,
                    ' because the comma formatting of 基本給比例賞与額 and 賞与総額 happens only after this
                    ' UPDATE.
                    myCom.Parameters.AddWithValue("@基本給比例賞与額", 基本給比例賞与額.Text)
                    myCom.Parameters.AddWithValue("@勤務態度査定", 勤務態度査定.Text)
                    myCom.Parameters.AddWithValue("@自己啓発査定", 自己啓発査定.Text)
                    myCom.Parameters.AddWithValue("@顧客対応査定", 顧客対応査定.Text)
                    myCom.Parameters.AddWithValue("@報連相査定", 報連相査定.Text)
                    myCom.Parameters.AddWithValue("@事務処理査定", 事務処理査定.Text)
                    ' 査定ポイント計 is taken as it stands in its box on this path, whereas the insert
                    ' path below recomputes it from the five scores.
                    myCom.Parameters.AddWithValue("@査定ポイント計", 査定ポイント計.Text)
                    myCom.Parameters.AddWithValue("@実績給比例賞与額", 実績給比例賞与額.Text)
                    myCom.Parameters.AddWithValue("@賞与総額", 賞与総額.Text)
                    myCom.Parameters.AddWithValue("@勤務態度", 勤務態度.Text)
                    myCom.Parameters.AddWithValue("@自己啓発", 自己啓発.Text)
                    myCom.Parameters.AddWithValue("@顧客対応", 顧客対応.Text)
                    myCom.Parameters.AddWithValue("@報連相", 報連相.Text)
                    myCom.Parameters.AddWithValue("@事務処理", 事務処理.Text)
                    myCom.Parameters.AddWithValue("@実績ポイント計", 実績ポイント計.Text)
                    myCom.Parameters.AddWithValue("@賞与予算額", 賞与予算額.Text)
                    myCom.Parameters.AddWithValue("@賞与の基本給比例率", 賞与の基本給比例率.Text)
                    myCom.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
                    ' The two filter values come last because the WHERE placeholders are the last
                    ' two in the statement; the parameter names are ignored by OleDb.
                    myCom.Parameters.AddWithValue("@条件支給年月", cbo支給年月.Text)
                    myCom.Parameters.AddWithValue("@条件WoID", Val(txtWoID.Text))
                    myCom.ExecuteNonQuery()

                Catch ex As Exception
                    ' A failed update only shows the message; the method carries on to formatting,
                    ' the grid refresh and the 賞与 step with the computed total.
                    MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                Finally
                    ' Disposing in Finally closes the connection whether ExecuteNonQuery succeeded
                    ' or threw.
                    If Not (myConnection) Is Nothing Then
                        myConnection.Dispose()
                    End If
                End Try

                '   ----- 賞与総額の計算 -----
                賞与総額.Text = Val(基本給比例賞与額.Text) + CInt(実績給比例賞与額.Text) ' 算出された基本比例賞与額と実績比例賞与額を合計する

                '   ----- カンマの挿入 -----
                Dim i, j As Decimal

                ' The Decimal conversion reads the unformatted total, so it must come before any
                ' comma is inserted; 500000 becomes "500,000".
                i = 賞与総額.Text
                賞与総額.Text = i.ToString("#,##0") '賞与総額にカンマを挿入する
                ' On this path only 基本給比例賞与額 and the total get commas. 実績給比例賞与額 and the two pool
                ' totals keep their plain form, unlike the insert path.
                j = 基本給比例賞与額.Text
                基本給比例賞与額.Text = j.ToString("#,##0") '基本比例賞与額にカンマを挿入する

                ' Columns come out as 氏名 at 0 and よみ at 1, followed by every column of
                ' 給与賞与シミュレーションA from index 2, ordered by WoID. The fixed column indexes below
                ' depend on the table keeping its column order.
                Dim DA4 As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 =? ORDER BY 給与賞与シミュレーションA.WoID;", cnAc)
                DA4.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
                Dim DT4 As DataTable = New DataTable
                DA4.Fill(DT4)

                ' With no rows for the month the grid keeps its previous DataSource and styling.
                If DT4.Rows.Count > 0 Then
                    ' Rebinding regenerates the columns, so the widths, visibility, alignment and
                    ' formats are applied again after every bind.
                    DataGridView1.DataSource = DT4
                    With Me.DataGridView1
                        'フィールド幅の設定
                        .Columns(0).Width = 95
                        ' よみ and the first table column (index 2) are hidden, as is index 5 below.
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

                        '表示数以降の非表示
                        .Columns(18).Visible = False
                        .Columns(19).Visible = False
                        .Columns(20).Visible = False
                        .Columns(21).Visible = False
                        .Columns(22).Visible = False
                        .Columns(23).Visible = False
                        .Columns(24).Visible = False
                        .Columns(25).Visible = False
                        .Columns(26).Visible = False

                        '貨幣表示以降を右合わせ。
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

                        '貨幣書式の設定(#,0:３桁ごとで区切る、数字なし)
                        .Columns(4).DefaultCellStyle.Format = "#,0"
                        .Columns(7).DefaultCellStyle.Format = "#,0"
                        .Columns(8).DefaultCellStyle.Format = "#,0"
                        .Columns(9).DefaultCellStyle.Format = "#,0"
                        .Columns(16).DefaultCellStyle.Format = "#,0"
                        .Columns(17).DefaultCellStyle.Format = "#,0"

                        '社員合計
                        社員合計.Text = .RowCount - 1
                    End With
                End If

                ' The first cell is deselected before the employee's row is selected, so two
                ' selections do not remain.
                DataGridView1.Rows(0).Cells(0).Selected = False
                ' The row index is WoID minus 1 (WoID 3 gives index 2, the third row). Given the
                ' ORDER BY, this is the employee's row when the month's WoIDs run 1, 2, 3 and so
                ' on without gaps.
                DataGridView1.Rows(txtWoID.Text - 1).Selected = True

            Else
                勤務態度.Text = 勤務態度査定.Text
                自己啓発.Text = 自己啓発査定.Text
                顧客対応.Text = 顧客対応査定.Text
                報連相.Text = 報連相査定.Text
                事務処理.Text = 事務処理査定.Text

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                基本給比例賞与額合計.Text = Int(基本給総合計.Text) * Val(賞与の基本給比例率.Text)
                賞与の実績給比率.Text = 1.00 - Val(賞与の基本給比例率.Text)
                実績給比例賞与額合計.Text = Int(賞与予算額.Text) - Int(基本給比例賞与額合計.Text)

                基本給比例賞与額.Text = Int(Int(基本給比例賞与額合計.Text) * Int(基本給.Text) / Int(基本給総合計.Text))
                実績給比例賞与額.Text = Int(Int(実績給比例賞与額合計.Text) * Int(基本給.Text) / Int(基本給総合計.Text))
                賞与総額.Text = Int(基本給比例賞与額.Text) + Int(実績給比例賞与額.Text)

                '   ----- カンマの挿入 -----
                Dim i, j, k, l, m As Decimal

                ' The figures formatted here come from the lines above, all truncated by Int. With
                ' 基本給総合計 3,000,000, ratio 0.6, 賞与予算額 5,000,000 and 基本給 300,000, the pool is
                ' 1,800,000 and the performance pool 3,200,000. That gives 180,000 from base pay,
                ' Int(3,200,000 × 300,000 / 3,000,000) = 320,000 from performance, and a total of
                ' 500,000.
                i = 賞与総額.Text
                ' Both pool totals are converted as well, so on this path every amount shown gets
                ' commas.
                j = 基本給比例賞与額合計.Text
                k = 実績給比例賞与額合計.Text
                l = 基本給比例賞与額.Text
                m = 実績給比例賞与額.Text

                賞与総額.Text = i.ToString("#,##0") '賞与総額にカンマを挿入する
                基本給比例賞与額合計.Text = j.ToString("#,##0") '基本比例賞与額にカンマを挿入する
                実績給比例賞与額合計.Text = k.ToString("#,##0") '基本比例賞与額にカンマを挿入する
                基本給比例賞与額.Text = l.ToString("#,##0") '基本比例賞与額にカンマを挿入する
                実績給比例賞与額.Text = m.ToString("#,##0") '実績比例賞与額にカンマを挿入する

                '-------------データセットへAdd────────────
                Dim i0dr As 給与計算体験版DBDataSet.給与賞与シミュレーションARow

                ' New…Row gives a detached row with the table's schema. It belongs to the table
                ' only after Add below.
                i0dr = 給与計算体験版DBDataSet.給与賞与シミュレーションA.New給与賞与シミュレーションARow()

                Try
                    ' Text assigned to typed columns is converted implicitly. A value that cannot
                    ' be converted throws, and the Catch reports it and leaves the method.
                    i0dr.WoID = txtWoID.Text
                    i0dr.支給年月 = cbo支給年月.Text
                    i0dr.年齢 = 年齢.Text
                    i0dr.年齢給 = 年齢給.Text
                    i0dr.等級 = 等級.Text
                    i0dr.能力給 = 能力給.Text
                    i0dr.基本給 = 基本給.Text
                    i0dr.基本給比例賞与額 = 基本給比例賞与額.Text
                    i0dr.勤務態度査定 = 勤務態度査定.Text
                    i0dr.自己啓発査定 = 自己啓発査定.Text
                    i0dr.顧客対応査定 = 顧客対応査定.Text
                    i0dr.報連相査定 = 報連相査定.Text
                    i0dr.事務処理査定 = 事務処理査定.Text
                    i0dr.勤務態度 = 勤務態度.Text
                    i0dr.自己啓発 = 自己啓発.Text
                    i0dr.顧客対応 = 顧客対応.Text
                    i0dr.報連相 = 報連相.Text
                    i0dr.事務処理 = 事務処理.Text
                    ' The score total is computed here rather than read from a box; with scores 3,
                    ' 4, 2, 5 and 1 it stores 15.
                    i0dr.査定ポイント計 = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                    ' On this path each 実績 box was copied from its score box, so this total equals
                    ' 査定ポイント計.
                    i0dr.実績ポイント計 = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                    i0dr.実績給比例賞与額 = 実績給比例賞与額.Text
                    i0dr.賞与総額 = 賞与総額.Text
                    i0dr.賞与の基本給比例率 = 賞与の基本給比例率.Text
                    i0dr.賞与予算額 = 賞与予算額.Text

                    '-------------データセットへのAddを更にテーブルへUpdate─────────────
                    Me.給与計算体験版DBDataSet.給与賞与シミュレーションA.Add給与賞与シミュレーションARow(i0dr)
                    ' Update writes every pending change in the table, and the added row becomes
                    ' an INSERT.
                    Me.給与賞与シミュレーションATableAdapter.Update(Me.給与計算体験版DBDataSet.給与賞与シミュレーションA)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                    ' Leaving here means a failed insert also skips the grid refresh and the 賞与
                    ' step, whereas a failed UPDATE on the other path does not.
                    Exit Sub
                End Try

                ' Reloading the typed table makes the dataset match the stored rows after the
                ' insert.
                Me.給与賞与シミュレーションATableAdapter.Fill(Me.給与計算体験版DBDataSet.給与賞与シミュレーションA)

                ' Same join as the update path's grid query, run again so the grid includes the
                ' newly inserted row.
                Dim DA1 As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 =? ORDER BY 給与賞与シミュレーションA.WoID;", cnAc)
                DA1.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
                Dim DT1 As DataTable = New DataTable
                DA1.Fill(DT1)

                ' The styling below repeats the update path's, apart from the employee count.
                If DT1.Rows.Count > 0 Then
                    DataGridView1.DataSource = DT1
                    With Me.DataGridView1
                        'フィールド幅の設定 'フィールドは0から始まるため正しい順番（以下の計１８個）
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

                        '表示数以降の非表示
                        .Columns(18).Visible = False
                        .Columns(19).Visible = False
                        .Columns(20).Visible = False
                        .Columns(21).Visible = False
                        .Columns(22).Visible = False
                        .Columns(23).Visible = False
                        .Columns(24).Visible = False
                        .Columns(25).Visible = False
                        .Columns(26).Visible = False

                        '貨幣表示以降を右合わせ。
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

                        '貨幣書式の設定(#,0:３桁ごとで区切る、数字なし)
                        .Columns(4).DefaultCellStyle.Format = "#,0"
                        .Columns(7).DefaultCellStyle.Format = "#,0"
                        .Columns(8).DefaultCellStyle.Format = "#,0"
                        .Columns(9).DefaultCellStyle.Format = "#,0"
                        .Columns(16).DefaultCellStyle.Format = "#,0"
                        .Columns(17).DefaultCellStyle.Format = "#,0"

                    End With
                End If


                DataGridView1.Rows(0).Cells(0).Selected = False
                ' The same WoID − 1 index is then used to read cells 0, 3, 4 and 6 to 17 back into
                ' the form, so the boxes show the values as stored and bound.
                DataGridView1.Rows(txtWoID.Text - 1).Selected = True

                社員氏名.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(0).Value
                年齢.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(3).Value
                年齢給.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(4).Value
                等級.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(6).Value
                能力給.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(7).Value
                基本給.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(8).Value
                基本給比例賞与額.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(9).Value
                勤務態度査定.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(10).Value
                自己啓発査定.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(11).Value
                顧客対応査定.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(12).Value
                報連相査定.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(13).Value
                事務処理査定.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(14).Value
                実績ポイント計.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(15).Value
                実績給比例賞与額.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(16).Value
                賞与総額.Text = DataGridView1.Rows(txtWoID.Text - 1).Cells(17).Value

            End If

            ' This lookup decides between insert and update in 賞与. It uses the same month and ID,
            ' and runs after either simulation path unless the insert path left through its Catch.
            Dim DA2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 賞与 WHERE 支給年月=? And WoID=?", cnAc)
            DA2.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
            DA2.SelectCommand.Parameters.AddWithValue("@WoID", Val(txtWoID.Text))
            Dim DT2 As DataTable = New DataTable
            DA2.Fill(DT2)
            ' No row means a new 賞与 row is added; otherwise every row matching the month and WoID
            ' is updated.
            If DT2.Rows.Count = 0 Then

                Dim ds3 As 給与計算体験版DBDataSet.賞与Row
                ' The row comes from the typed 賞与 table and is saved through 賞与TableAdapter.
                ds3 = 給与計算体験版DBDataSet.賞与.New賞与Row()
                Try
                    ds3.WoID = txtWoID.Text
                    ' 賞与総額.Text is the displayed, comma-formatted total at this point on both
                    ' paths.
                    ds3.賞与額 = 賞与総額.Text
                    ds3.支給年月 = cbo支給年月.Text

                    ' Right takes the last two characters of the month text. A month ending in
                    ' "07" sets 賞与月1 to 7 and one ending in "12" sets 賞与月3 to 12, while any other
                    ' month leaves both unset.
                    If Microsoft.VisualBasic.Right(cbo支給年月.Text, 2) = "07" Then
                        ds3.賞与月1 = 7
                    End If

                    If Microsoft.VisualBasic.Right(cbo支給年月.Text, 2) = "12" Then
                        ds3.賞与月3 = 12
                    End If

                    Me.給与計算体験版DBDataSet.賞与.Add賞与Row(ds3)
                    ' The added row is written as an INSERT; a failure is reported and ends the
                    ' method.
                    Me.賞与TableAdapter.Update(Me.給与計算体験版DBDataSet.賞与)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End Try
            Else
                ' The update again gets its own explicitly opened connection, disposed in Finally.
                Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim myCommand = myConnection.CreateCommand
                    myConnection.Open()
                    ' Five placeholders bound in order: WoID, amount and month for SET, then month
                    ' and WoID for WHERE. WoID and month are rewritten with the values they are
                    ' filtered on.
                    myCommand.CommandText = "UPDATE 賞与 SET WoID=?, 賞与額=?" &
                    ", 支給年月=? WHERE 支給年月 =? And WoID=?"
                    myCommand.Parameters.AddWithValue("@WoID", txtWoID.Text)
                    ' CDec makes the amount a Decimal parameter. WoID goes into SET as text but
                    ' into WHERE as the Val number.
                    myCommand.Parameters.AddWithValue("@賞与額", CDec(賞与総額.Text))
                    myCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
                    myCommand.Parameters.AddWithValue("@条件支給年月", cbo支給年月.Text)
                    myCommand.Parameters.AddWithValue("@条件WoID", Val(txtWoID.Text))
                    myCommand.ExecuteNonQuery()

                Catch ex As Exception
                    ' Failure only shows the message; this is the last step, so the method ends
                    ' either way.
                    MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                Finally
                    'Dispose()メソッドを明示的に実行
                    If Not (myConnection) Is Nothing Then
                        myConnection.Dispose()
                    End If
                End Try

            End If

        End If
    End Sub

End Class
