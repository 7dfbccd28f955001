' Runs a bonus simulation on a Windows form by adding each typed assessment value to the totals
' already stored in the 給与賞与シミュレーションA table for one pay-period key, which is chosen from the
' current month. The 自己啓発査定 handler keeps 自己啓発 up to date on every change. Pressing Enter in
' 事務処理査定 sums the typed and cumulative points and splits 実績給比例賞与額合計 in their ratio. 自己啓発 must
' already hold its cumulative value when Enter is pressed, because the actual-point total reads it
' back from the form.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 基本給比例賞与額 is only read as an input to 賞与総額, while 査定ポイント計, 実績給比例賞与額 and 賞与総額 are written by
    ''' the Enter handling in 事務処理査定_KeyDown.
    ''' </summary>
    Friend WithEvents 基本給比例賞与額 As System.Windows.Forms.TextBox
    Friend WithEvents 査定ポイント計 As System.Windows.Forms.TextBox
    Friend WithEvents 実績給比例賞与額 As System.Windows.Forms.TextBox
    Friend WithEvents 賞与総額 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Rewrites 自己啓発 on every text change as the stored 自己啓発査定の合計 for the chosen period plus the
    ''' typed value, or as the typed text alone when the period has no row. The three month ranges
    ''' do not overlap and together cover January to December, so exactly one query runs per change.
    ''' </summary>
    Private Sub 自己啓発査定_TextChanged(sender As System.Object, e As System.EventArgs) Handles 自己啓発査定.TextChanged
    If Month(Now) >= 1 And Month(Now) < 6 Then
            Dim cn1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' The key takes the first four characters of the short date string, so it assumes a
            ' culture whose short date begins with a four-digit year; in 2020 this gives 2020 -
            ' 1989 = 31 and the key 'H31.12'. Subtracting a number from that string relies on
            ' implicit conversion. Grouping with HAVING on a single key returns at most one row.
            Dim sql1 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1989 & ".12'"
            Dim da1 As New OleDbDataAdapter(sql1, cn1)
            Dim dt1 As New DataTable
            ' Fill opens and closes the connection itself, so no explicit Open is needed.
            da1.Fill(dt1)

            ' If the summed column is null, ToString gives an empty string and Val turns it into
            ' 0, so only the numeric conversion of the typed text differs from the no-row branch.
            If dt1.Rows.Count = 0 Then
                自己啓発.Text = 自己啓発査定.Text
            Else
                自己啓発.Text = Val(dt1(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            End If

        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim cn2 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' June to October use the '.07' key with a 1988 offset, so in 2020 the key is
            ' 'H32.07'.
            Dim sql2 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1988 & ".07'"
            Dim da2 As New OleDbDataAdapter(sql2, cn2)
            Dim dt2 As New DataTable
            da2.Fill(dt2)

            If dt2.Rows.Count > 0 Then
                自己啓発.Text = Val(dt2(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            Else
                自己啓発.Text = 自己啓発査定.Text
            End If

        End If

        If Month(Now) >= 11 And Month(Now) <= 12 Then

            Dim cn3 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' November and December use '.12' with the 1988 offset, giving 'H32.12' in 2020, which
            ' is one year past the key used from January to May.
            Dim sql3 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1988 & ".12'"
            Dim da3 As New OleDbDataAdapter(sql3, cn3)
            Dim dt3 As New DataTable
            da3.Fill(dt3)

            If dt3.Rows.Count > 0 Then
                自己啓発.Text = Val(dt3(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            Else
                自己啓発.Text = 自己啓発査定.Text
            End If

        End If
    End Sub

    Private Sub 事務処理査定_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 事務処理査定.KeyDown
        ' One connection serves whichever query the month selects. The query runs on every key
        ' press, but the totals are recalculated only when the key is Enter.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        If Month(Now) >= 1 And Month(Now) < 6 Then
            Dim sql1 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1989 & ".12'"
            Dim da1 As New OleDbDataAdapter(sql1, cn)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            If e.KeyCode = Keys.Enter Then
                If dt1.Rows.Count > 0 Then
                    査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                    事務処理.Text = Val(dt1(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                    実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                    ' Comparing the text with 0 converts it to a number and guards the division.
                    ' When the actual total is zero, 実績給比例賞与額 keeps its previous value, yet 賞与総額
                    ' is still recomputed from it. Example: 実績給比例賞与額合計 100000, 査定ポイント計 15 and
                    ' 実績ポイント計 60 give 100000 × 15 / 60 = 25000.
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
        End If

        If Month(Now) >= 6 And Month(Now) < 11 Then
            Dim sql2 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1988 & ".07'"
            Dim da2 As New OleDbDataAdapter(sql2, cn)
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            If e.KeyCode = Keys.Enter Then
                If dt2.Rows.Count > 0 Then
                    査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                    ' When the stored 事務処理査定の合計 is zero or null, the typed text is copied as is;
                    ' otherwise the numeric sum is written. Either way, 実績ポイント計 reads 事務処理 back
                    ' through Val.
                    If (Val(dt2(0)("事務処理査定の合計").ToString)) = 0 Then
                        事務処理.Text = 事務処理査定.Text
                    Else
                        事務処理.Text = Val(dt2(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                    End If
                    実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                    If 実績ポイント計.Text <> 0 Then
                        実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                    End If
                    賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
                    If (Val(dt2(0)("事務処理査定の合計").ToString)) = 0 Then
                        事務処理.Text = 事務処理査定.Text
                    Else
                        事務処理.Text = Val(dt2(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                    End If

                Else
                    査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                    事務処理.Text = 事務処理査定.Text
                    実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                    ' With no row for the period, the ratio uses the typed value for 事務処理 together
                    ' with whatever the other cumulative boxes already hold.
                    If 実績ポイント計.Text <> 0 Then
                        実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                    End If
                    賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
                End If
            End If
        End If

        If Month(Now) >= 11 And Month(Now) <= 12 Then
            Dim sql3 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Strings.Left(Now.ToShortDateString, 4) - 1988 & ".12'"
            Dim da3 As New OleDbDataAdapter(sql3, cn)
            Dim dt3 As New DataTable
            da3.Fill(dt3)
            If e.KeyCode = Keys.Enter Then
                ' Applies the same steps as the June to October block, but against the '.12' key
                ' of the year computed with the 1988 offset.
                If dt3.Rows.Count > 0 Then
                    査定ポイント計.Text = Val(勤務態度査定.Text) + Val(自己啓発査定.Text) + Val(顧客対応査定.Text) + Val(報連相査定.Text) + Val(事務処理査定.Text)
                    If (Val(dt3(0)("事務処理査定の合計").ToString)) = 0 Then
                        事務処理.Text = 事務処理査定.Text
                    Else
                        事務処理.Text = Val(dt3(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                    End If
                    実績ポイント計.Text = Val(勤務態度.Text) + Val(自己啓発.Text) + Val(顧客対応.Text) + Val(報連相.Text) + Val(事務処理.Text)
                    If 実績ポイント計.Text <> 0 Then
                        実績給比例賞与額.Text = Val(実績給比例賞与額合計.Text) * Val(査定ポイント計.Text) / Val(実績ポイント計.Text)
                    End If
                    賞与総額.Text = Val(基本給比例賞与額.Text) + Val(実績給比例賞与額.Text)
                    If (Val(dt3(0)("事務処理査定の合計").ToString)) = 0 Then
                        事務処理.Text = 事務処理査定.Text
                    Else
                        事務処理.Text = Val(dt3(0)("事務処理査定の合計").ToString) + Val(事務処理査定.Text)
                    End If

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
        End If
    End Sub
End Class
