' Recalculates the bonus figures on this form whenever focus leaves the 事務処理査定 box. The month
' picks a payment period, and that period's stored assessment sums are read from the 給与賞与シミュレーションA
' table of an Access database through OleDb. The stored 事務処理査定 sum is added to the value just
' entered, the point totals are rebuilt, and 実績給比例賞与額合計 is shared out in proportion to them. Every
' input and output is a text box read with Val, so blank or non-numeric text counts as zero.
Imports System.Data.OleDb

Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three month ranges below (1–5, 6–10, 11–12) do not overlap, so at most one block runs on
    ''' each call.
    ''' </summary>
    Private Sub 事務処理査定_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 事務処理査定.Leave
        ' The connection is never opened here; each DataAdapter.Fill opens it and closes it again.
        Dim bonusCon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' January to May looks up the previous year's ".12" period.
        If Month(Now) >= 1 And Month(Now) < 6 Then
            ' The key is built from the first four characters of the short date, so the date
            ' format must start with the year. For a 2017 date, 2017 - 1989 = 28 gives 'H28.12'.
            Dim bonusDa As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(DateTime.Now.ToShortDateString, 4) - 1989 & ".12'", bonusCon)
            Dim bonusDt As New DataTable
            ' GROUP BY with HAVING yields one row for a matching period and none otherwise.
            bonusDa.Fill(bonusDt)

            ' With a stored row, 事務処理 is that period's stored sum plus the new entry. Without one,
            ' the else branch uses the entry alone.
            If bonusDt.Rows.Count > 0 Then
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(bonusDt(0).Item("事務処理査定の合計").ToString) + Val(事務処理査定.Text)

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' The check stops a division by zero. For example, 600000 × 40 / 200 = 120000.
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            Else
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                事務処理.Text = 事務処理査定.Text

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            End If
        End If

        ' June to October looks up the current year's ".07" period.
        If Month(Now) >= 6 And Month(Now) < 11 Then
            ' Subtracting 1988 keeps the current year. For a 2017 date, 2017 - 1988 = 29 gives
            ' 'H29.07'.
            Dim bonusDa As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".07'", bonusCon)
            Dim bonusDt As New DataTable
            bonusDa.Fill(bonusDt)

            ' The branches here and below match the January to May block; only the period key
            ' differs.
            If bonusDt.Rows.Count > 0 Then
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(bonusDt(0).Item("事務処理査定の合計").ToString) + Val(事務処理査定.Text)

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            Else
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            End If
        End If

        ' November and December look up the current year's ".12" period.
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            ' For a 2017 date, 2017 - 1988 = 29 gives 'H29.12'.
            Dim bonusDa As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".12'", bonusCon)
            Dim bonusDt As New DataTable
            bonusDa.Fill(bonusDt)

            ' If a stored row exists, its 事務処理査定の合計 is added as in the blocks above.
            If bonusDt.Rows.Count > 0 Then
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = Val(bonusDt(0).Item("事務処理査定の合計").ToString) + Val(事務処理査定.Text)

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            Else
                査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                事務処理.Text = 事務処理査定.Text

                実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                ' 実績ポイント計 already includes the rebuilt 事務処理, so a zero total here means every
                ' performance box is empty or zero.
                If 実績ポイント計.Text <> 0 Then
                    実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                End If

                賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
            End If
        End If
    End Sub

End Class
