' A form that steps through employees one at a time to work out bonuses. Its Next handler raises
' the employee ID in txtWoID by one and checks whether that employee already has a saved
' simulation row for the payment month in cbo支給年月. If so, it moves the bound navigator and grid
' highlight to that employee. If not, it fills the name, age and pay boxes from the staff and
' base-pay tables, adds staff-wide averages and totals, and picks the payment month from today's
' month and 登録.cbo実施年月. In either case it then sums the five evaluation scores for the payment
' month, shows them with the bonus budget, and calls Form_Current.
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are addressed by employee ID minus one, so ID 1 must sit in row 0 for the selection
    ''' steps in cmdNext_Click to mark the right employee.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 賞与の基本給比例率 As System.Windows.Forms.TextBox
    Friend WithEvents 賞与の実績給比率 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds a payment-month key such as "H27.12". The saved-row query uses the value present when
    ''' the handler starts, while the score sums use it after the else branch may have rewritten it.
    ''' </summary>
    Friend WithEvents cbo支給年月 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the current employee ID as text. The Next handler converts it to a number, raises it
    ''' by one and uses the result as the key for every per-employee query.
    ''' </summary>
    Friend WithEvents txtWoID As System.Windows.Forms.TextBox
    Friend WithEvents 社員氏名 As System.Windows.Forms.TextBox
    Friend WithEvents 年齢 As System.Windows.Forms.TextBox
    Friend WithEvents 年齢給 As System.Windows.Forms.TextBox
    Friend WithEvents 能力給 As System.Windows.Forms.TextBox
    Friend WithEvents 基本給 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Advances to the next employee ID, clears that employee's fields, then loads their pay
    ''' details, staff-wide totals and the summed evaluation points for the payment month in
    ''' cbo支給年月.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        社員氏名.Text = ""
        年齢.Text = ""
        年齢給.Text = ""
        能力給.Text = ""
        等級.Text = ""
        基本給.Text = ""
        基本給比例賞与額合計.Text = ""
        賞与総額.Text = ""
        勤務態度査定.Text = ""
        顧客対応査定.Text = ""
        事務処理査定.Text = ""
        自己啓発査定.Text = ""
        実績ポイント計.Text = ""
        査定ポイント計.Text = ""
        実績給比例賞与額.Text = ""
        実績給比例賞与額合計.Text = ""
        社員合計.Text = ""
        賞与の基本給比例率.Text = ""
        賞与の実績給比率.Text = ""
        賞与総額.Text = ""
        報連相査定.Text = ""
        年齢給合計.Text = ""
        平均等級.Text = ""
        能力給合計.Text = ""
        基本給総合計.Text = ""
        基本給比例賞与額.Text = ""

        Dim 賞与支給年月 As Integer = txtWoID.Text

        ' The string is compared as a number, so for a whole-number ID such as "3" the test holds
        ' and the box becomes "4".
        If txtWoID.Text = 賞与支給年月 Then
            txtWoID.Text = 賞与支給年月 + 1
        End If

        ' Each adapter's Fill opens and closes this connection by itself, so it is never opened
        ' explicitly here.
        Dim 接続1 As New OleDb.OleDbConnection _
       ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' OleDb binds ? markers by position, so the month must be added before the ID. A returned
        ' row means this employee already has a saved simulation for that month.
        Dim 抽出条件12 As String = "SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 =? And WoID=?"
        Dim 抽出命令12 As New OleDb.OleDbDataAdapter(抽出条件12, 接続1)
        抽出命令12.SelectCommand.Parameters.AddWithValue("?", cbo支給年月.Text)
        抽出命令12.SelectCommand.Parameters.AddWithValue("?", Val(txtWoID.Text))
        Dim データセット12 As New DataTable
        抽出命令12.Fill(データセット12)

        ' This lookup and the base-pay lookup below both use the advanced ID, and their results
        ' are read only in the branch for employees without a saved row.
        Dim 抽出条件1 As String = "SELECT * FROM サービス実施者 WHERE 整理番号=?"
        Dim 抽出命令1 As New OleDb.OleDbDataAdapter(抽出条件1, 接続1)
        抽出命令1.SelectCommand.Parameters.AddWithValue("?", Val(txtWoID.Text))
        Dim データセット1 As New DataTable
        抽出命令1.Fill(データセット1)

        Dim 抽出条件2 As String = "SELECT * FROM 基本給設定見直し WHERE WoID=?"
        Dim 抽出命令2 As New OleDb.OleDbDataAdapter(抽出条件2, 接続1)
        抽出命令2.SelectCommand.Parameters.AddWithValue("?", Val(txtWoID.Text))
        Dim データセット2 As New DataTable
        抽出命令2.Fill(データセット2)

        Dim 抽出条件4 As String = "SELECT * FROM サービス実施者 WHERE 月給>0"
        Dim 抽出命令4 As New OleDb.OleDbDataAdapter(抽出条件4, 接続1)
        Dim データセット4 As New DataTable
        抽出命令4.Fill(データセット4)

        If データセット12.Rows.Count > 0 Then
            ' The grid row index is the ID minus one, so ID 4 is row 3. The highlight is cleared
            ' first when both the top cell and that row are selected.
            If DataGridView1.Rows(0).Cells(0).Selected = True And DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = True Then
                DataGridView1.Rows(0).Cells(0).Selected = False
                DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = False
            End If
            ' Moves the bound position one record on, keeping it in step with the incremented ID,
            ' before Form_Current runs.
            BindingNavigator1.MoveNextItem.PerformClick()
            Form_Current()
            DataGridView1.Rows(0).Selected = False
            ' The guard stops the previous-row index ID - 2 from going negative for ID 1. For ID
            ' 4, row 2 is deselected and row 3 selected.
            If Val(txtWoID.Text) >= 2 Then
                If DataGridView1.Rows(Val(txtWoID.Text) - 2).Selected = True Then
                    DataGridView1.Rows(Val(txtWoID.Text) - 2).Selected = False
                End If
            End If
            DataGridView1.Rows(Val(txtWoID.Text) - 1).Selected = True

            ' The base-pay total cleared above is the sum over this period's saved rows, as Load
            ' shows it; the ratio's Enter divides by it.
            Dim 抽出命令6 As New OleDb.OleDbDataAdapter("SELECT SUM(基本給) AS 基本給合計 FROM 給与賞与シミュレーションA WHERE 支給年月=?", 接続1)
            抽出命令6.SelectCommand.Parameters.AddWithValue("?", cbo支給年月.Text)
            ' SUM returns one row even when nothing matches. Its null value becomes an empty
            ' string, which Val turns into 0.
            Dim データセット6 As New DataTable
            抽出命令6.Fill(データセット6)
            基本給総合計.Text = Val(データセット6(0).Item("基本給合計").ToString)
        Else

            ' Only the first row of each lookup is used; an ID with no staff or base-pay row (as
            ' past the last employee) leaves those boxes empty, and an empty amount in the base-pay
            ' row (登録 leaves 年齢給 and 能力給 so) reads as 0.
            If データセット1.Rows.Count > 0 Then
                ' The ID box is rewritten from the stored 整理番号, so it shows the database's text.
                txtWoID.Text = データセット1(0).Item("整理番号").ToString
                社員氏名.Text = データセット1(0).Item("氏名").ToString
                年齢.Text = データセット1(0).Item("年齢").ToString
            End If

            If データセット2.Rows.Count > 0 Then
                年齢給.Text = Int(Val(データセット2(0).Item("年齢給").ToString))
                能力給.Text = Int(Val(データセット2(0).Item("能力給").ToString))
                等級.Text = データセット2(0).Item("等級").ToString
                基本給.Text = Int(Val(データセット2(0).Item("基本給").ToString))
            End If

            ' The payment month takes the first three characters of 登録.cbo実施年月, so "H28.09" in
            ' September gives "H28.07". Together with the two windows below, every calendar month
            ' falls in exactly one branch.
            If Month(Date.Now) >= 6 And Month(Date.Now) <= 10 Then
                cbo支給年月.Text = Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) + ".07"
            End If

            If Month(Date.Now) = 11 Or Month(Date.Now) = 12 Then
                cbo支給年月.Text = (Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) + ".12")
            End If

            If Month(Date.Now) >= 1 And Month(Date.Now) < 6 Then
                ' January to May belong to the previous year's December period, e.g. "H28.03"
                ' gives 28 - 1 = 27, so "H27.12".
                cbo支給年月.Text = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12"
            End If

            Dim データセット11 As New DataTable
            Dim データセット30 As New DataTable
            Dim 抽出条件11 As String = "SELECT サービス実施者.*, サービス実施者.月給 FROM サービス実施者 WHERE サービス実施者.月給>0"
            ' The averages and sums cover only staff with a positive monthly salary joined to
            ' their base-pay rows, the same filter that 社員合計 counts with.
            Dim 抽出条件30 As String = "SELECT Avg(基本給設定見直し.年齢) AS 年齢の平均, Avg(基本給設定見直し.等級) AS 等級の平均, Sum(基本給設定見直し.年齢給) AS 年齢給の合計, Sum(基本給設定見直し.能力給) AS 能力給の合計, Sum(基本給設定見直し.基本給) AS 基本給の合計 FROM サービス実施者 INNER JOIN 基本給設定見直し ON サービス実施者.整理番号 = 基本給設定見直し.WoID WHERE サービス実施者.月給>0"
            Dim 抽出命令11 As New OleDb.OleDbDataAdapter(抽出条件11, 接続1)
            ' Math.Round to 0 digits rounds halves to even, so an average of 2.5 shows 2 and 3.5
            ' shows 4. 基本給総合計 is age-pay sum plus ability-pay sum (for example 1,200,000 +
            ' 1,800,000 = 3,000,000), not the returned 基本給の合計 column.
            Dim 抽出命令30 As New OleDb.OleDbDataAdapter(抽出条件30, 接続1)

            抽出命令11.Fill(データセット11)
            社員合計.Text = データセット11.Rows.Count
            抽出命令30.Fill(データセット30)
            平均年齢.Text = Math.Round(Val(データセット30(0).Item("年齢の平均").ToString), 0)
            平均等級.Text = Math.Round(Val(データセット30(0).Item("等級の平均").ToString), 0)
            年齢給合計.Text = データセット30(0).Item("年齢給の合計").ToString
            能力給合計.Text = データセット30(0).Item("能力給の合計").ToString
            基本給総合計.Text = Val(データセット30(0).Item("年齢給の合計").ToString) + Val(データセット30(0).Item("能力給の合計").ToString)

        End If

        ' January to May matches the previous year's ".12" month set above. All three month
        ' windows run the same grouped SQL.
        If Month(Date.Now) >= 1 And Month(Date.Now) < 6 Then

            ' The key is the payment month chosen in cbo支給年月.
            Dim 抽出条件5 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月,給与賞与シミュレーションA.賞与予算額 FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額 HAVING 給与賞与シミュレーションA.支給年月=?"
            Dim 抽出命令5 As New OleDb.OleDbDataAdapter(抽出条件5, 接続1)
            抽出命令5.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim データセット5 As New DataTable
            抽出命令5.Fill(データセット5)

            ' Groups are split by 賞与予算額 as well, so when budgets differ within one month only the
            ' first group is shown. With no rows, the five score boxes and the budget keep their
            ' earlier text, while 実績ポイント計 stays empty from the clearing above. The point total
            ' adds the five sums through Val, so a null sum counts as 0; for example 10+8+12+9+11
            ' gives 50.
            If データセット5.Rows.Count > 0 Then
                勤務態度.Text = データセット5(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = データセット5(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = データセット5(0).Item("顧客対応査定の合計").ToString
                報連相.Text = データセット5(0).Item("報連相査定の合計").ToString
                事務処理.Text = データセット5(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(データセット5(0).Item("勤務態度査定の合計").ToString) + Val(データセット5(0).Item("自己啓発査定の合計").ToString) + Val(データセット5(0).Item("顧客対応査定の合計").ToString) + Val(データセット5(0).Item("報連相査定の合計").ToString) + Val(データセット5(0).Item("事務処理査定の合計").ToString)   '応急処置２
                賞与予算額.Text = データセット5(0).Item("賞与予算額").ToString
            End If
            ' Runs after the score boxes are filled. On the saved-row path this is its second call
            ' in the handler.
            Form_Current()

        End If

        ' June to October, matching the ".07" payment month chosen in the else branch.
        If Month(Date.Now) >= 6 And Month(Date.Now) < 11 Then

            ' The key is the payment month chosen in cbo支給年月.
            Dim 抽出条件3 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額  FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額  HAVING 給与賞与シミュレーションA.支給年月=?"
            Dim 抽出命令3 As New OleDb.OleDbDataAdapter(抽出条件3, 接続1)
            抽出命令3.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim データセット3 As New DataTable
            抽出命令3.Fill(データセット3)

            If データセット3.Rows.Count > 0 Then
                勤務態度.Text = データセット3(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = データセット3(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = データセット3(0).Item("顧客対応査定の合計").ToString
                報連相.Text = データセット3(0).Item("報連相査定の合計").ToString
                事務処理.Text = データセット3(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(データセット3(0).Item("勤務態度査定の合計").ToString) + Val(データセット3(0).Item("自己啓発査定の合計").ToString) + Val(データセット3(0).Item("顧客対応査定の合計").ToString) + Val(データセット3(0).Item("報連相査定の合計").ToString) + Val(データセット3(0).Item("事務処理査定の合計").ToString)   '応急処置２
                賞与予算額.Text = データセット3(0).Item("賞与予算額").ToString
            End If
            Form_Current()

        End If

        ' November and December, matching the ".12" payment month chosen in the else branch.
        If Month(Date.Now) >= 11 And Month(Date.Now) <= 12 Then

            ' The key is the payment month chosen in cbo支給年月.
            Dim 抽出条件7 As String = "SELECT Sum(給与賞与シミュレーションA.勤務態度査定) AS 勤務態度査定の合計, Sum(給与賞与シミュレーションA.自己啓発査定) AS 自己啓発査定の合計, Sum(給与賞与シミュレーションA.顧客対応査定) AS 顧客対応査定の合計, Sum(給与賞与シミュレーションA.報連相査定) AS 報連相査定の合計, Sum(給与賞与シミュレーションA.事務処理査定) AS 事務処理査定の合計, 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額  FROM(給与賞与シミュレーションA) GROUP BY 給与賞与シミュレーションA.支給年月, 給与賞与シミュレーションA.賞与予算額  HAVING 給与賞与シミュレーションA.支給年月=?"
            Dim 抽出命令7 As New OleDb.OleDbDataAdapter(抽出条件7, 接続1)
            抽出命令7.SelectCommand.Parameters.AddWithValue("支給年月", cbo支給年月.Text)
            Dim データセット7 As New DataTable
            抽出命令7.Fill(データセット7)

            If データセット7.Rows.Count > 0 Then
                勤務態度.Text = データセット7(0).Item("勤務態度査定の合計").ToString
                自己啓発.Text = データセット7(0).Item("自己啓発査定の合計").ToString
                顧客対応.Text = データセット7(0).Item("顧客対応査定の合計").ToString
                報連相.Text = データセット7(0).Item("報連相査定の合計").ToString
                事務処理.Text = データセット7(0).Item("事務処理査定の合計").ToString
                実績ポイント計.Text = Val(データセット7(0).Item("勤務態度査定の合計").ToString) + Val(データセット7(0).Item("自己啓発査定の合計").ToString) + Val(データセット7(0).Item("顧客対応査定の合計").ToString) + Val(データセット7(0).Item("報連相査定の合計").ToString) + Val(データセット7(0).Item("事務処理査定の合計").ToString)   '応急処置２
                賞与予算額.Text = データセット7(0).Item("賞与予算額").ToString
            End If
            ' Same closing step as the other windows, run once the December sums and budget are in
            ' place.
            Form_Current()
        End If

    End Sub

End Class
