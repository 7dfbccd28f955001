' Fills the 報連相 and 自己啓発 total boxes with a stored assessment sum plus the value just typed into
' the matching input box. Each handler builds one 支給年月 key from the current date and runs a
' grouped SUM query over 給与賞与シミュレーションA in the Access file through the Jet OLE DB provider. It then
' writes that column's total plus Val of the input text into the total box. The handlers share no
' state beyond the form's text boxes, and each one creates its own connection and adapter per
' event.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes 報連相 when focus leaves 報連相査定, using the same three month branches and giving the
    ''' same result as the TextChanged handler below.
    ''' </summary>
    Private Sub 報連相査定_Leave(sender As System.Object, e As System.EventArgs) Handles 報連相査定.Leave
        ' The connection is never opened here: OleDbDataAdapter.Fill opens a closed connection
        ' itself and closes it again after filling.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The month ranges 1–5, 6–10 and 11–12 do not overlap and together cover the year, so
        ' exactly one branch runs per call.
        If Month(Now()) >= 1 And Month(Now()) < 6 Then
            ' HAVING keeps only the group whose 支給年月 equals the built key, so the table gets zero
            ' or one row. The first four characters of ToShortDateString are subtracted as a
            ' number, so the key depends on the short date starting with a four-digit year. In
            ' January to May a date beginning 2020 gives 2020 - 1989 = 31 and the key 'H31.12'.
            Dim da1 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1989 & ".12'", cn)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            ' With no stored row the total is just the typed text. Otherwise Val turns both the
            ' sum and the input into numbers, so stored 12 plus typed 3 gives 15. Non-numeric text
            ' or an empty sum string counts as 0.
            If dt1.Rows.Count = 0 Then
                報連相.Text = 報連相査定.Text
            Else
                報連相.Text = Val(dt1(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            End If
        End If
        If Month(Now()) >= 6 And Month(Now()) < 11 Then
            ' June to October use the 07 key with a 1988 offset: a date beginning 2019 gives 2019
            ' - 1988 = 31 and 'H31.07'.
            Dim da5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".07'", cn)
            Dim dt5 As New DataTable
            da5.Fill(dt5)
            ' The test is inverted from the first branch but has the same outcome: a found row
            ' adds its sum, and no row copies the input unchanged.
            If dt5.Rows.Count > 0 Then
                報連相.Text = Val(dt5(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            Else
                報連相.Text = 報連相査定.Text
            End If
        End If
        If Month(Now()) >= 11 And Month(Now()) <= 12 Then
            ' November and December use the 12 key with the 1988 offset. So 2019 gives 'H31.12',
            ' the same key the January–May branch reaches in 2020 through its 1989 offset.
            Dim da6 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".12'", cn)
            Dim dt6 As New DataTable
            da6.Fill(dt6)
            If dt6.Rows.Count > 0 Then
                報連相.Text = Val(dt6(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            Else
                報連相.Text = 報連相査定.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes 報連相 on every change to 報連相査定, so the total follows typing character by character.
    ''' Each change costs one database query.
    ''' </summary>
    Private Sub 報連相査定_TextChanged(sender As System.Object, e As System.EventArgs) Handles 報連相査定.TextChanged
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        If Month(Now()) >= 1 And Month(Now()) < 6 Then
            ' Same key as in the Leave handler above: the previous year's 12 entry through the
            ' 1989 offset.
            Dim da1 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1989 & ".12'", cn)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            If dt1.Rows.Count = 0 Then
                報連相.Text = 報連相査定.Text
            Else
                報連相.Text = Val(dt1(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            End If
        End If
        If Month(Now()) >= 6 And Month(Now()) < 11 Then
            Dim da5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".07'", cn)
            Dim dt5 As New DataTable
            da5.Fill(dt5)
            If dt5.Rows.Count > 0 Then
                報連相.Text = Val(dt5(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            Else
                報連相.Text = 報連相査定.Text
            End If
        End If
        If Month(Now()) >= 11 And Month(Now()) <= 12 Then
            Dim da6 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".12'", cn)
            Dim dt6 As New DataTable
            da6.Fill(dt6)
            If dt6.Rows.Count > 0 Then
                報連相.Text = Val(dt6(0)("報連相査定の合計").ToString) + Val(報連相査定.Text)
            Else
                報連相.Text = 報連相査定.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' 自己啓発 is rewritten only when the key is Enter. This differs from 報連相, which updates on every
    ''' text change.
    ''' </summary>
    Private Sub 自己啓発査定_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles 自己啓発査定.KeyDown
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        If Month(Now()) >= 1 And Month(Now()) < 6 Then
            Dim da1 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1989 & ".12'", cn)
            Dim dt1 As New DataTable
            ' The query runs for every key pressed in the box; only the Enter test below decides
            ' whether its result is used.
            da1.Fill(dt1)
            If e.KeyCode = Keys.Enter Then
                ' Only 自己啓発査定の合計 is read from the row, although the query sums all five assessment
                ' columns.
                If dt1.Rows.Count = 0 Then
                    自己啓発.Text = 自己啓発査定.Text
                Else
                    自己啓発.Text = Val(dt1(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
                End If
            End If
        End If
        If Month(Now()) >= 6 And Month(Now()) < 11 Then
            Dim da5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".07'", cn)
            Dim dt5 As New DataTable
            da5.Fill(dt5)
            ' Same Enter gate as the first branch, here paired with the 07 key for June to
            ' October.
            If e.KeyCode = Keys.Enter Then
                If dt5.Rows.Count > 0 Then
                    自己啓発.Text = Val(dt5(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
                Else
                    自己啓発.Text = 自己啓発査定.Text
                End If
            End If
        End If
        If Month(Now()) >= 11 And Month(Now()) <= 12 Then
            Dim da6 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".12'", cn)
            Dim dt6 As New DataTable
            da6.Fill(dt6)
            ' Without Enter nothing is written, so the box keeps its previous total until Enter or
            ' the Leave handler below runs.
            If e.KeyCode = Keys.Enter Then
                If dt6.Rows.Count > 0 Then
                    自己啓発.Text = Val(dt6(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
                Else
                    自己啓発.Text = 自己啓発査定.Text
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes 自己啓発 when focus leaves 自己啓発査定, so a value typed without pressing Enter still
    ''' reaches the total.
    ''' </summary>
    Private Sub 自己啓発査定_Leave(sender As System.Object, e As System.EventArgs) Handles 自己啓発査定.Leave
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        If Month(Now()) >= 1 And Month(Now()) < 6 Then
            ' Same previous-year 12 key as the KeyDown handler, but the result is applied
            ' unconditionally.
            Dim da1 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1989 & ".12'", cn)
            Dim dt1 As New DataTable
            da1.Fill(dt1)
            ' Empty result copies the input; a found row adds the stored 自己啓発 sum to Val of the
            ' input.
            If dt1.Rows.Count = 0 Then
                自己啓発.Text = 自己啓発査定.Text
            Else
                自己啓発.Text = Val(dt1(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            End If
        End If
        If Month(Now()) >= 6 And Month(Now()) < 11 Then
            Dim da5 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".07'", cn)
            Dim dt5 As New DataTable
            da5.Fill(dt5)
            If dt5.Rows.Count > 0 Then
                自己啓発.Text = Val(dt5(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            Else
                自己啓発.Text = 自己啓発査定.Text
            End If
        End If
        If Month(Now()) >= 11 And Month(Now()) <= 12 Then
            ' November and December again use the current year's 12 key with the 1988 offset.
            Dim da6 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月 HAVING 給与賞与シミュレーションA.支給年月='H" & Microsoft.VisualBasic.Left(DateTime.Now.ToShortDateString, 4) - 1988 & ".12'", cn)
            Dim dt6 As New DataTable
            da6.Fill(dt6)
            ' A found row adds its sum to the input; with none the input text is copied as-is,
            ' including any non-numeric characters that Val would otherwise drop.
            If dt6.Rows.Count > 0 Then
                自己啓発.Text = Val(dt6(0)("自己啓発査定の合計").ToString) + Val(自己啓発査定.Text)
            Else
                自己啓発.Text = 自己啓発査定.Text
            End If
        End If
    End Sub

End Class
