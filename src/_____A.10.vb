' Handles the first-record button of a bonus settings form by looking up the simulation rows for
' the payment month chosen in cbo支給年月. When any rows exist, it moves the grid and binding
' navigator to the first record. It then picks one of three branches by the current clock month,
' not by the payment month, and every branch runs the same grouped sum query keyed on cbo支給年月. The
' five appraisal sums, their combined point total and the bonus budget go into text boxes.
' Form_Current is called after each stage so the form reflects the new position and totals.
Imports System.Data.OleDb
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the rows for the chosen payment month, then fills the appraisal totals and budget for
    ''' the same month.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        'データベースへの接続
        Dim oleDbConnection1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '整理番号,氏名,よみを利用して、勤務状況を表示するDataTableを作成します
        Dim adapter As New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 = ? ORDER BY 給与賞与シミュレーションA.WoID;", oleDbConnection1)
        ' OleDb binds parameters by position, so the name "?" is ignored and the single
        ' placeholder in the WHERE clause receives the combo box text.
        adapter.SelectCommand.Parameters.AddWithValue("?", cbo支給年月.Text)
        ' dt is only used to count matching rows; the grid and navigator are not filled from it
        ' here.
        Dim dt As New DataTable
        ' Fill opens the connection if it is closed and closes it again afterwards, so no explicit
        ' Open or Close is needed; a month with no rows leaves dt empty and skips the navigation
        ' block.
        adapter.Fill(dt)
        '***************************************************************************************************
        'データが1件以上ある場合、先頭のレコードを選択状態にします。
        '***************************************************************************************************
        If dt.Rows.Count > 0 Then
            'DataGridView1の１行目を解除します
            DataGridView1.Rows(0).Cells(0).Selected = False
            'txtWoIDに1をセットします
            txtWoID.Text = 1
            'DataGridView1の１行目を解除します
            DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = False
            'バインドナビゲータの先頭レコードへボタンをクリックします
            BindingNavigator1.MoveFirstItem.PerformClick()
            'DataGridView1の１行目を選択状態とします
            DataGridView1.Rows(0).Selected = True
            'DataGridView1の新規行の一つ前の行(最後のデータ)を解除します。
            DataGridView1.Rows(DataGridView1.Rows.Count - 2).Selected = False
            'フォームを現在の状態にします
            Form_Current()
        End If
        '****************************************************************
        '１月～5月までに支給する賞与は、支給年月の前年の1月～12月の人事考課とする。
        '****************************************************************
        If Month(Now) >= 1 And Month(Now) < 6 Then
            'データを検索します。
            Dim adapter4 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", oleDbConnection1)
            ' The key is the payment month chosen in cbo支給年月.
            adapter4.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            ' Grouping by both 支給年月 and 賞与予算額 means a month whose rows carry two different budget
            ' values yields two result rows, and only row 0 is read below.
            Dim dt4 As New DataTable
            ' When no rows come back, the total and budget text boxes keep whatever they showed
            ' before, yet Form_Current still runs.
            adapter4.Fill(dt4)
            'データベースにデータが存在する場合、考課合計を表示します。
            If dt4.Rows.Count > 0 Then
                勤務態度.Text = dt4(0)("勤務態度査定の合計").ToString
                自己啓発.Text = dt4(0)("自己啓発査定の合計").ToString
                顧客対応.Text = dt4(0)("顧客対応査定の合計").ToString
                報連相.Text = dt4(0)("報連相査定の合計").ToString
                事務処理.Text = dt4(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(dt4(0)("勤務態度査定の合計").ToString) + Val(dt4(0)("自己啓発査定の合計").ToString) + Val(dt4(0)("顧客対応査定の合計").ToString) + Val(dt4(0)("報連相査定の合計").ToString) + Val(dt4(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = dt4(0)("賞与予算額").ToString
            End If
            'フォームを現在の状態にします
            Form_Current()
        End If
        '****************************************************************
        '６月～10月までに支給する賞与は、支給年の2月～支給月の前月までの人事考課とする。
        '****************************************************************
        If Month(Now) >= 6 And Month(Now) < 11 Then
            'データを検索します。
            Dim adapter4 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", oleDbConnection1)
            ' The month ranges 1-5, 6-10 and 11-12 do not overlap, so exactly one branch runs.
            adapter4.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            ' This is the same query and fill as the January to May branch; only the clock month
            ' that selects it differs.
            Dim dt4 As New DataTable
            ' The result shape is identical, so the column names read below match the other
            ' branches.
            adapter4.Fill(dt4)
            'データベースにデータが存在する場合、考課合計を表示します。
            If dt4.Rows.Count > 0 Then
                勤務態度.Text = dt4(0)("勤務態度査定の合計").ToString
                自己啓発.Text = dt4(0)("自己啓発査定の合計").ToString
                顧客対応.Text = dt4(0)("顧客対応査定の合計").ToString
                報連相.Text = dt4(0)("報連相査定の合計").ToString
                事務処理.Text = dt4(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(dt4(0)("勤務態度査定の合計").ToString) + Val(dt4(0)("自己啓発査定の合計").ToString) + Val(dt4(0)("顧客対応査定の合計").ToString) + Val(dt4(0)("報連相査定の合計").ToString) + Val(dt4(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = dt4(0)("賞与予算額").ToString
            End If
            'フォームを現在の状態にします
            Form_Current()
        End If
        '****************************************************************
        '１１月・１２月に支給する賞与は、支給年の4月～支給月の前月までの人事考課とする。
        '****************************************************************
        If Month(Now) >= 11 And Month(Now) <= 12 Then
            'データを検索します。
            Dim adapter4 As New OleDbDataAdapter("SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?", oleDbConnection1)
            ' The same payment month key again; a combo text that matches no stored 支給年月 gives an
            ' empty dt4.
            adapter4.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim dt4 As New DataTable
            ' 実績ポイント計 adds the five sums through Val, which reads each text as a number, so 3, 4,
            ' 2, 5 and 1 give 15, and a text with no leading digits counts as 0.
            adapter4.Fill(dt4)
            'データベースにデータが存在する場合、考課合計を表示します。
            If dt4.Rows.Count > 0 Then
                勤務態度.Text = dt4(0)("勤務態度査定の合計").ToString
                自己啓発.Text = dt4(0)("自己啓発査定の合計").ToString
                顧客対応.Text = dt4(0)("顧客対応査定の合計").ToString
                報連相.Text = dt4(0)("報連相査定の合計").ToString
                事務処理.Text = dt4(0)("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(dt4(0)("勤務態度査定の合計").ToString) + Val(dt4(0)("自己啓発査定の合計").ToString) + Val(dt4(0)("顧客対応査定の合計").ToString) + Val(dt4(0)("報連相査定の合計").ToString) + Val(dt4(0)("事務処理査定の合計").ToString)
                賞与予算額.Text = dt4(0)("賞与予算額").ToString
            End If
            'フォームを現在の状態にします
            Form_Current()
        End If
    End Sub
End Class
