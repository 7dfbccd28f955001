' Saves an employee's pay settings from this form into two tables of a Jet database, and handles
' help and the spouse checkboxes. 保存 writes a 給与 row keyed by employee number and the 実施年月 picked
' on the 登録 form, then a 基本データ row keyed by employee number alone. For each table it first queries
' for an existing row, then either inserts through the typed dataset and its TableAdapter or runs
' a parameterized UPDATE on a new connection. Four KeyDown handlers run 保存 on Enter and then the
' 健康保険 and 厚生年金 routines, in a fixed order. The two spouse checkboxes uncheck each other and reset
' the dependants count.
Imports System.Data.OleDb

Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads 登録.cbo実施年月 and 勤怠データ.txt支給金額 from other forms, so both must hold current values when
    ''' this runs. If the 給与 insert fails, the method returns before touching 基本データ. If the 給与
    ''' UPDATE fails, it only shows a message and still goes on to save 基本データ.
    ''' </summary>
    Public Sub 保存()
        '入力したデータをDB（給与テーブル）に保存
        Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OleDb binds ? placeholders by position and ignores parameter names. The AddWithValue
        ' calls must therefore follow the order of the ? marks: 実施年月 first, WoID second.
        Dim da As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 実施年月=? AND WoID = ?", con)
        da.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        ' Val reads leading digits and returns 0 for empty or non-numeric text. An empty box looks
        ' up WoID 0, and "12a" looks up 12.
        da.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt整理番号.Text))
        Dim dt As New DataTable
        da.Fill(dt)

        ' With no matching row a new one is inserted. Otherwise the UPDATE below changes every row
        ' matching the same WoID and 実施年月.
        If dt.Rows.Count = 0 Then
            'New Rowを使ってＤＢを更新
            Dim drs As 給与計算体験版DBDataSet.給与Row
            ' The new row is detached and carries the table's defaults. It joins the table only
            ' when Add給与Row is called below.
            drs = Me.給与計算体験版DBDataSet.給与.New給与Row
            Try
                ' Each text value is converted implicitly to the typed column's type. Text that
                ' cannot convert throws, and the Catch shows the message with the form's caption.
                drs.WoID = txt整理番号.Text
                drs.基本給 = txt基本給_月給.Text
                drs.残業単価 = txt残業単価.Text
                drs.休日残業単価 = txt休日残業単価.Text
                drs.役職手当 = txt役職手当.Text
                drs.皆勤手当 = txt皆勤手当.Text
                drs.家族手当 = txt家族手当.Text
                drs.業務手当 = txt業務手当.Text
                drs.時給 = txt基本給_時給.Text
                drs.深夜残業単価 = txt深夜残業単価.Text
                drs.日給 = txt基本給_日給.Text
                drs.課税分交通費 = txt課税分交通費.Text
                drs.非課税分交通費 = txt非課税分交通費.Text
                drs.住民税第1回目 = txt住民税１回目.Text
                drs.住民税第2回目以降 = txt住民税２回目以降.Text
                ' The allowances are read without their "\" and commas, so "\ 12,000" counts as 12000,
                ' and Val turns an empty box into 0. For example, 支給金額 200000, 役職手当 10000, and empty
                ' 皆勤手当, 家族手当 and 業務手当 give 210000.
                drs.基本給及び諸手当の合計 = Val(勤怠データ.txt支給金額.Text) + Val(Replace(Replace(txt役職手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt皆勤手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt家族手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt業務手当.Text, "\", ""), ",", ""))
                drs.積立金 = txt積立金.Text
                drs.実施年月 = 登録.cbo実施年月.Text

                Me.給与計算体験版DBDataSet.給与.Add給与Row(drs)
                ' Update sends the added row as an INSERT through the TableAdapter's own command,
                ' not through con.
                Me.給与TableAdapter.Update(Me.給与計算体験版DBDataSet.給与)

            Catch ex As Exception
                MsgBox(ex.Message, , Me.Text)
                ' Returning here skips the whole 基本データ save.
                Exit Sub
            End Try
        Else

            ' A separate connection inside Using, so it is closed when the block ends, even after
            ' an exception.
            Using cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim cmd As OleDbCommand = cn.CreateCommand
                    cn.Open()
                    ' Sixteen SET placeholders are followed by WoID and then 実施年月 in the WHERE
                    ' clause, 18 parameters in all. Adding a column means adding its parameter at
                    ' the same position.
                    cmd.CommandText = "UPDATE 給与 SET 基本給 =?, " & _
                                              "時給 = ?, " & _
                                              "日給 =?, " & _
                                              "役職手当 =?, " & _
                                              "皆勤手当 =?, " & _
                                              "家族手当 =?, " & _
                                              "業務手当 =?, " & _
                                              "課税分交通費 =?, " & _
                                              "非課税分交通費 =?, " & _
                                              "残業単価 =?, " & _
                                              "深夜残業単価 =?, " & _
                                              "休日残業単価 =?, " & _
                                              "住民税第1回目 =?, " & _
                                              "住民税第2回目以降 =?, " & _
                                              "基本給及び諸手当の合計 =?, " & _
                                              "積立金 =? " & _
                                              "WHERE WoID = ? AND 実施年月 = ?"
                    ' These calls follow the SET list, not the assignment order of the insert
                    ' branch. Keep them in step with the SQL text.
                    cmd.Parameters.AddWithValue("@基本給", txt基本給_月給.Text)
                    cmd.Parameters.AddWithValue("@時給", txt基本給_時給.Text)
                    cmd.Parameters.AddWithValue("@日給", txt基本給_日給.Text)
                    cmd.Parameters.AddWithValue("@役職手当", txt役職手当.Text)
                    cmd.Parameters.AddWithValue("@皆勤手当", txt皆勤手当.Text)
                    cmd.Parameters.AddWithValue("@家族手当", txt家族手当.Text)
                    cmd.Parameters.AddWithValue("@業務手当", txt業務手当.Text)
                    cmd.Parameters.AddWithValue("@課税分交通費", txt課税分交通費.Text)
                    cmd.Parameters.AddWithValue("@非課税分交通費", txt非課税分交通費.Text)
                    cmd.Parameters.AddWithValue("@残業単価", txt残業単価.Text)
                    cmd.Parameters.AddWithValue("@深夜残業単価", txt深夜残業単価.Text)
                    cmd.Parameters.AddWithValue("@休日残業単価", txt休日残業単価.Text)
                    cmd.Parameters.AddWithValue("@住民税第1回目", txt住民税１回目.Text)
                    cmd.Parameters.AddWithValue("@住民税第2回目以降", txt住民税２回目以降.Text)
                    ' Same sum as the insert branch, and the two must be changed together. Val
                    ' stops at the first character it cannot read, so without the comma removal
                    ' "12,000" would add only 12.
                    cmd.Parameters.AddWithValue("@基本給及び諸手当の合計", Val(勤怠データ.txt支給金額.Text) + Val(Replace(Replace(txt役職手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt皆勤手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt家族手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt業務手当.Text, "\", ""), ",", "")))
                    cmd.Parameters.AddWithValue("@積立金", txt積立金.Text)
                    ' The WHERE clause takes WoID before 実施年月, the reverse of the SELECT above.
                    ' The last two parameters must stay in this order.
                    cmd.Parameters.AddWithValue("@WoID", Val(txt整理番号.Text))
                    cmd.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    ' After this message control still reaches the 基本データ save.
                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)
                End Try
            End Using

        End If

        '基本データを更新
        da = New OleDbDataAdapter("SELECT * FROM 基本データ WHERE WoID=?", con)
        ' This lookup is keyed on WoID only, so 基本データ keeps one set of settings per employee
        ' across all months.
        da.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt整理番号.Text))
        dt = New DataTable
        da.Fill(dt)

        If dt.Rows.Count = 0 Then
            Dim drs As 給与計算体験版DBDataSet.基本データRow
            drs = Me.給与計算体験版DBDataSet.基本データ.New基本データRow
            Try
                drs.WoID = txt整理番号.Text
                ' IIf returns Object, and the boxed True or False is converted when it is assigned
                ' to the typed column.
                drs.労働契約締結 = IIf(chk労働契約提携済.Checked, True, False)
                drs.社会保険資格取得 = IIf(chk社会保険資格取得済.Checked, True, False)
                drs.雇用保険資格取得 = IIf(chk雇用保険資格取得済.Checked, True, False)
                ' The underscores in this property name stand for the （異動） and ・ characters that
                ' appear in the real column names spelled out in the UPDATE text.
                drs._給与所得者の扶養控除等_異動_申告書提出 = IIf(chk給与所得者の扶養控除申告書.Checked, True, False)
                drs.給与所得者の源泉徴収票提出 = IIf(chk源泉徴収票取得済.Checked, True, False)
                drs.転勤等による特別徴収届出書提出 = IIf(chk特別徴収届出書.Checked, True, False)
                drs.社会保険資格喪失手続き = IIf(chk社会保険資格喪失手続き.Checked, True, False)
                drs.雇用保険資格喪失手続き = IIf(chk雇用保険喪失手続き.Checked, True, False)
                drs.給与所得の源泉徴収表交付 = IIf(chk源泉徴収票交付済み.Checked, True, False)
                drs.退職所得の源泉徴収票交付 = IIf(chk退職所得の源泉徴収票交付済み.Checked, True, False)
                drs.基本給 = txt基本給_月給.Text
                drs.時給 = txt基本給_時給.Text
                drs.日給 = txt基本給_日給.Text
                drs.家族手当 = txt家族手当.Text
                drs.業務手当 = txt業務手当.Text
                drs.役職手当 = txt役職手当.Text
                drs.皆勤手当 = txt皆勤手当.Text
                drs.課税分交通費 = txt課税分交通費.Text
                drs.非課税分交通費 = txt非課税分交通費.Text
                drs.残業単価 = txt残業単価.Text
                drs.深夜残業単価 = txt深夜残業単価.Text
                drs.休日残業単価 = txt休日残業単価.Text
                ' The insurance remuneration amounts, care-insurance flag and dependants count are
                ' stored only in 基本データ, not in 給与.
                drs.健康保険標準報酬月額 = txt健康保険標準報酬月額.Text
                drs.介護保険40歳以上65歳未満に該当 = IIf(chk介護保険該当.Checked, True, False)
                drs._健康保険_厚生年金の加入 = IIf(chk健康保険厚生年金保険の加入.Checked, True, False)
                drs.厚生年金保険標準報酬月額 = txt厚生年金保険標準報酬月額.Text
                drs.雇用保険の加入 = IIf(chk雇用保険の加入.Checked, True, False)
                drs.扶養家族数 = txt扶養家族数.Text
                drs.住民税第1回目 = txt住民税１回目.Text
                drs.住民税第2回目以降 = txt住民税２回目以降.Text
                drs.積立金 = txt積立金.Text
                drs.メモ1 = メモ1.Text
                drs.メモ2 = メモ2.Text

                Me.給与計算体験版DBDataSet.基本データ.Add基本データRow(drs)
                ' As with 給与, the added row reaches the database as an INSERT through this
                ' TableAdapter.
                Me.基本データTableAdapter.Update(Me.給与計算体験版DBDataSet.基本データ)

            Catch ex As Exception
                MsgBox(ex.Message, , Me.Text)
                Exit Sub
            End Try
        Else
            Using cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim cmd As OleDbCommand = cn.CreateCommand
                    cn.Open()
                    ' Thirty-three SET placeholders plus WoID in the WHERE clause give 34
                    ' positional parameters. The calls below must match this order one for one.
                    cmd.CommandText = "UPDATE 基本データ SET 労働契約締結 =?, " & _
                                              "社会保険資格取得 =?, " & _
                                              "雇用保険資格取得 =?, " & _
                                              "給与所得者の扶養控除等（異動）申告書提出 =?, " & _
                                              "給与所得者の源泉徴収票提出 =?, " & _
                                              "転勤等による特別徴収届出書提出 =?, " & _
                                              "社会保険資格喪失手続き =?, " & _
                                              "雇用保険資格喪失手続き =?, " & _
                                              "給与所得の源泉徴収表交付 =?, " & _
                                              "退職所得の源泉徴収票交付 =?, " & _
                                              "基本給 =?, " & _
                                              "時給 =?, " & _
                                              "日給 =?, " & _
                                              "家族手当 =?, " & _
                                              "業務手当 =?, " & _
                                              "役職手当 =?, " & _
                                              "皆勤手当 =?, " & _
                                              "課税分交通費 =?, " & _
                                              "非課税分交通費 =?, " & _
                                              "残業単価 =?, " & _
                                              "深夜残業単価 =?, " & _
                                              "休日残業単価 =?, " & _
                                              "健康保険標準報酬月額 =?, " & _
                                              "介護保険40歳以上65歳未満に該当 =?, " & _
                                              "健康保険・厚生年金の加入 =?, " & _
                                              "厚生年金保険標準報酬月額 =?, " & _
                                              "雇用保険の加入 =?, " & _
                                              "扶養家族数 =?, " & _
                                              "住民税第1回目 =?, " & _
                                              "住民税第2回目以降 =?, " & _
                                              "積立金 =?, " & _
                                              "メモ1 =?, " & _
                                              "メモ2 =? " & _
                                              "WHERE WoID =?"
                    ' In this branch checkbox states are sent as the integers 1 and 0, whereas the
                    ' insert branch assigns True and False.
                    cmd.Parameters.AddWithValue("@労働契約締結", IIf(chk労働契約提携済.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@社会保険資格取得", IIf(chk社会保険資格取得済.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@雇用保険資格取得", IIf(chk雇用保険資格取得済.Checked, 1, 0))
                    ' A shortened parameter name such as this one has no effect, because only its
                    ' position binds it to a placeholder.
                    cmd.Parameters.AddWithValue("@扶養控除等申告書提出", IIf(chk給与所得者の扶養控除申告書.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@給与所得者の源泉徴収票提出", IIf(chk源泉徴収票取得済.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@転勤等による特別徴収届出書提出", IIf(chk特別徴収届出書.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@社会保険資格喪失手続き", IIf(chk社会保険資格喪失手続き.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@雇用保険資格喪失手続き", IIf(chk雇用保険喪失手続き.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@給与所得の源泉徴収表交付", IIf(chk源泉徴収票交付済み.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@退職所得の源泉徴収票交付", IIf(chk退職所得の源泉徴収票交付済み.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@基本給", txt基本給_月給.Text)
                    cmd.Parameters.AddWithValue("@時給", txt基本給_時給.Text)
                    cmd.Parameters.AddWithValue("@日給", txt基本給_日給.Text)
                    cmd.Parameters.AddWithValue("@家族手当", txt家族手当.Text)
                    cmd.Parameters.AddWithValue("@業務手当", txt業務手当.Text)
                    cmd.Parameters.AddWithValue("@役職手当", txt役職手当.Text)
                    cmd.Parameters.AddWithValue("@皆勤手当", txt皆勤手当.Text)
                    cmd.Parameters.AddWithValue("@課税分交通費", txt課税分交通費.Text)
                    cmd.Parameters.AddWithValue("@非課税分交通費", txt非課税分交通費.Text)
                    cmd.Parameters.AddWithValue("@残業単価", txt残業単価.Text)
                    cmd.Parameters.AddWithValue("@深夜残業単価", txt深夜残業単価.Text)
                    cmd.Parameters.AddWithValue("@休日残業単価", txt休日残業単価.Text)
                    cmd.Parameters.AddWithValue("@健康保険標準報酬月額", txt健康保険標準報酬月額.Text)
                    cmd.Parameters.AddWithValue("@介護保険該当", IIf(chk介護保険該当.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@健康保険厚生年金の加入", IIf(chk健康保険厚生年金保険の加入.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@厚生年金保険標準報酬月額", txt厚生年金保険標準報酬月額.Text)
                    cmd.Parameters.AddWithValue("@雇用保険の加入", IIf(chk雇用保険の加入.Checked, 1, 0))
                    cmd.Parameters.AddWithValue("@扶養家族数", txt扶養家族数.Text)
                    cmd.Parameters.AddWithValue("@住民税第1回目", txt住民税１回目.Text)
                    cmd.Parameters.AddWithValue("@住民税第2回目以降", txt住民税２回目以降.Text)
                    cmd.Parameters.AddWithValue("@積立金", txt積立金.Text)
                    cmd.Parameters.AddWithValue("@メモ1", メモ1.Text)
                    cmd.Parameters.AddWithValue("@メモ2", メモ2.Text)
                    ' WoID is added last because its placeholder is the final one, in the WHERE
                    ' clause.
                    cmd.Parameters.AddWithValue("@WoID", Val(txt整理番号.Text))
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    ' The update failure is only reported. The method then ends normally.
                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)
                End Try
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Enter in any of the four tax or remuneration fields runs the same sequence. It saves first,
    ''' then calls the monthly and daily standard remuneration routines on 健康保険 and 厚生年金.
    ''' </summary>
    Private Sub txt住民税１回目_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt住民税１回目.KeyDown
        ' Only Enter starts the save-and-recalculate sequence. Other keys are left to the text
        ' box.
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call 健康保険.標準報酬月額()
            Call 健康保険.標準報酬日額()
            Call 厚生年金.標準報酬月額()
            Call 厚生年金.標準報酬日額()
        End If
    End Sub

    ''' <summary>
    ''' Identical to the 住民税１回目 handler. A change to the order of calls has to be repeated in all
    ''' four handlers.
    ''' </summary>
    Private Sub txt住民税２回目以降_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt住民税２回目以降.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call 健康保険.標準報酬月額()
            Call 健康保険.標準報酬日額()
            Call 厚生年金.標準報酬月額()
            Call 厚生年金.標準報酬日額()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence again, starting with 保存 before either remuneration routine runs.
    ''' </summary>
    Private Sub txt厚生年金保険標準報酬月額_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt厚生年金保険標準報酬月額.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call 健康保険.標準報酬月額()
            Call 健康保険.標準報酬日額()
            Call 厚生年金.標準報酬月額()
            Call 厚生年金.標準報酬日額()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence again, run when Enter is pressed in the health insurance monthly amount box.
    ''' </summary>
    Private Sub txt健康保険標準報酬月額_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt健康保険標準報酬月額.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call 健康保険.標準報酬月額()
            Call 健康保険.標準報酬日額()
            Call 厚生年金.標準報酬月額()
            Call 厚生年金.標準報酬日額()
        End If
    End Sub

    Private Sub cmdヘルプ_Click(sender As Object, e As EventArgs) Handles cmdヘルプ.Click
        Try
            ' Any exception from ShowHelp produces the same message, whatever its cause.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

    Private Sub chk配偶者有_Click(sender As Object, e As EventArgs) Handles chk配偶者有.Click
        ' Checked already holds the new state when Click is raised, so this branch runs only when
        ' the box has just been ticked.
        If chk配偶者有.Checked = True Then
            chk配偶者無.Checked = False
            ' Ticking 有 clears the dependants count. Unticking either box leaves the other as it
            ' is, so both can end up unchecked.
            txt扶養家族数.Text = ""
        End If

    End Sub

    Private Sub chk配偶者無_Click(sender As Object, e As EventArgs) Handles chk配偶者無.Click
        If chk配偶者無.Checked = True Then
            chk配偶者有.Checked = False
            ' The integer 0 is converted to the text "0", so choosing 無 records zero dependants
            ' rather than an empty box.
            txt扶養家族数.Text = 0
        End If
    End Sub

End Class
