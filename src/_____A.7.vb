' Recomputes this form's bonus simulation fields when the attitude or paperwork assessment boxes
' are edited. Each handler picks one of three month ranges (1–5, 6–10, 11–12) and builds a 支給年月
' label from the current year. It then runs the same grouped query on 給与賞与シミュレーションA to get the
' assessment sums already stored under that label. The attitude handlers add the stored attitude
' sum to the typed score and write it to 勤務態度, while the paperwork handler does the same for 事務処理
' and then rebuilds the point totals and bonus amounts. Because that rebuild reads 勤務態度, the
' attitude value must be set before 事務処理査定 changes for it to count.
Imports System.Data.OleDb


Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves 勤務態度査定, so 勤務態度 is refreshed on tab or click even though the KeyDown
    ''' handler reacts only to Enter. The connection is never opened here; Fill opens and closes it
    ''' itself.
    ''' </summary>
    Private Sub 勤務態度査定_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 勤務態度査定.Leave
        'データベースへの接続文
        Dim 接続文 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' January–May uses the ".12" label built by subtracting 1989, one lower than the 1988 used
        ' in the other ranges. With a short date beginning "2024" this gives "H35.12", while
        ' June–October would give "H36.07". Left(...,4) relies on the short date string starting
        ' with the four-digit year, and that text is converted implicitly for the subtraction.
        If Month(Now) >= 1 And Month(Now) < 6 Then

            ' The query groups by 支給年月 and keeps only the group equal to the single parameter, so
            ' the filled table has zero or one row.
            Dim データセットA As OleDbDataAdapter
            Dim データテーブルA As DataTable

            データセットA = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットA.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1989) & ".12")

            データテーブルA = New DataTable
            データセットA.Fill(データテーブルA)

            ' With no stored row there is nothing to add, so the typed score is copied unchanged.
            ' Otherwise Val adds the stored sum to the typed score. A null sum turns into an empty
            ' string, which Val reads as 0, and an empty input box also counts as 0.
            If データテーブルA.Rows.Count = 0 Then
                勤務態度.Text = 勤務態度査定.Text
            Else
                勤務態度.Text = Val(データテーブルA.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
            End If

        End If

        ' June–October looks up ".07" under the current year number, e.g. "H36.07" for 2024.
        If Month(Now) >= 6 And Month(Now) < 11 Then

            Dim データセットB As OleDbDataAdapter
            Dim データテーブルB As DataTable

            データセットB = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットB.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".07")

            データテーブルB = New DataTable
            データセットB.Fill(データテーブルB)

            ' Same accumulation as the January–May block with the test reversed: the stored sum
            ' plus the typed score, or the typed score alone when no row matches.
            If データテーブルB.Rows.Count > 0 Then
                勤務態度.Text = Val(データテーブルB.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
            Else
                勤務態度.Text = 勤務態度査定.Text
            End If

        End If


        ' November–December uses ".12" under the current year number, e.g. "H36.12" for 2024. The
        ' three ranges cover all twelve months without overlap, so exactly one block runs per
        ' call.
        If Month(Now) >= 11 And Month(Now) <= 12 Then

            Dim データセットC As OleDbDataAdapter
            Dim データテーブルC As DataTable

            データセットC = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットC.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".12")

            データテーブルC = New DataTable
            データセットC.Fill(データテーブルC)

            ' Accumulates the attitude score exactly as the other two ranges do.
            If データテーブルC.Rows.Count > 0 Then
                勤務態度.Text = Val(データテーブルC.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
            Else
                勤務態度.Text = 勤務態度査定.Text
            End If

        End If

    End Sub


    '事務処理査定が入力された場合の処理　ここから
    Private Sub 事務処理査定_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 事務処理査定.TextChanged

        'データベースへの接続文
        Dim 接続文 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' TextChanged fires on every character typed, so the query and the whole recalculation run
        ' once per keystroke. The month ranges and labels match the 勤務態度査定 handlers.
        If Month(Now) >= 1 And Month(Now) < 6 Then

            Dim データセットO As OleDbDataAdapter
            Dim データテーブルO As DataTable

            データセットO = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットO.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1989) & ".12")

            データテーブルO = New DataTable
            データセットO.Fill(データテーブルO)

            ' Both branches run the same steps; the only difference is that 事務処理 takes just the
            ' typed value when no stored row exists.
            If データテーブルO.Rows.Count = 0 Then

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' 査定ポイント計 sums the five typed scores and 実績ポイント計 sums the five accumulated ones.
                ' The share is 実績給比例賞与額合計 × 査定 ÷ 実績, e.g. 100000 × 15 ÷ 60 = 25000. The text is
                ' compared numerically, and a total of 0 skips the division, so the previous share
                ' stays displayed and is still added into 賞与総額.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)

            Else

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(データテーブルO.Rows(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' Here 事務処理 already includes the stored paperwork sum, so 実績ポイント計 carries history
                ' while 査定ポイント計 covers only the current input. That makes the share a fraction of
                ' 実績給比例賞与額合計.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)


            End If

        End If

        ' June–October reads the ".07" row under the current year number, as the attitude handlers
        ' do.
        If Month(Now) >= 6 And Month(Now) < 11 Then

            Dim データセットU As OleDbDataAdapter
            Dim データテーブルU As DataTable

            データセットU = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットU.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".07")

            データテーブルU = New DataTable
            データセットU.Fill(データテーブルU)

            ' A matching row raises 事務処理 by the stored paperwork sum before the totals are
            ' rebuilt.
            If データテーブルU.Rows.Count > 0 Then

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(データテーブルU.Rows(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' Same division guard as the January–May block: a zero total leaves the earlier
                ' share in place.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)


            Else

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' With no row, the typed paperwork score alone feeds the totals.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)

            End If


        End If

        ' November–December reads the ".12" row under the current year number.
        If Month(Now) >= 11 And Month(Now) <= 12 Then

            Dim データセットI As OleDbDataAdapter
            Dim データテーブルI As DataTable


            データセットI = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットI.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".12")

            データテーブルI = New DataTable
            データセットI.Fill(データテーブルI)

            ' Same recalculation order as the other ranges. 事務処理 must be updated before 実績ポイント計,
            ' because the total reads it.
            If データテーブルI.Rows.Count > 0 Then

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(データテーブルI.Rows(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' The share is recomputed only for a nonzero total; 賞与総額 is then rebuilt from
                ' whatever share is shown.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)

            Else

                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text
                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' Same guard and total as above, applied to the typed-only value.
                If 実績ポイント計.Text <> 0 Then 実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)

            End If

        End If

    End Sub
    '事務処理査定が入力された場合の処理　ここまで

    Private Sub 勤務態度査定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 勤務態度査定.KeyDown
        'データベースへの接続文
        Dim 接続文 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The query runs on every key press, but its result is applied only for Enter; other keys
        ' fill the table and discard it.
        If Month(Now) >= 1 And Month(Now) < 6 Then

            Dim データセットA As OleDbDataAdapter
            Dim データテーブルA As DataTable

            データセットA = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットA.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1989) & ".12")

            データテーブルA = New DataTable
            データセットA.Fill(データテーブルA)

            ' Only Enter commits the accumulated attitude score. The Leave handler repeats the
            ' same calculation when focus moves away.
            If e.KeyCode = Keys.Enter Then

                ' The logic matches the Leave handler's January–May block: copy when no row
                ' exists, otherwise add the stored sum.
                If データテーブルA.Rows.Count = 0 Then
                    勤務態度.Text = 勤務態度査定.Text
                Else
                    勤務態度.Text = Val(データテーブルA.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
                End If

            End If


        End If

        ' June–October uses the ".07" label, as in the Leave handler.
        If Month(Now) >= 6 And Month(Now) < 11 Then

            Dim データセットB As OleDbDataAdapter
            Dim データテーブルB As DataTable

            データセットB = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットB.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".07")

            データテーブルB = New DataTable
            データセットB.Fill(データテーブルB)

            ' Non-Enter keys leave 勤務態度 untouched.
            If e.KeyCode = Keys.Enter Then

                If データテーブルB.Rows.Count > 0 Then
                    勤務態度.Text = Val(データテーブルB.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
                Else
                    勤務態度.Text = 勤務態度査定.Text
                End If

            End If

        End If

        ' November–December uses the ".12" label under the current year number.
        If Month(Now) >= 11 And Month(Now) <= 12 Then

            Dim データセットC As OleDbDataAdapter
            Dim データテーブルC As DataTable

            データセットC = New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS " & _
                                     "自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計" & _
                                      ", Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月" & _
                                     " HAVING 給与賞与シミュレーションA.支給年月=?", 接続文)
            データセットC.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & CStr(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4) - 1988) & ".12")

            データテーブルC = New DataTable
            データセットC.Fill(データテーブルC)

            ' As in the other ranges, only Enter writes the result.
            If e.KeyCode = Keys.Enter Then

                If データテーブルC.Rows.Count > 0 Then
                    勤務態度.Text = Val(データテーブルC.Rows(0)("勤務態度査定の合計").ToString) + Val(勤務態度査定.Text)
                Else
                    勤務態度.Text = 勤務態度査定.Text
                End If

            End If

        End If

    End Sub

End Class
