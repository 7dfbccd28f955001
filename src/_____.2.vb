' Saves one employee's pay settings from this form into two Access tables through Jet OleDb, first
' the 給与 row for the period chosen on the 登録 form and then the employee's 基本データ row. For each
' table the handler reads by key, then either adds a typed row to 給与計算体験版DBDataSet and pushes it
' with the matching TableAdapter, or runs a hand-built UPDATE with positional parameters. The 給与
' step asks for confirmation, and a No or a failure there ends the method before 基本データ is touched.
' The stored total mixes the payment amount on the 勤怠データ form with four allowances from this form.
Imports System.Data.OleDb
Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads from three forms: this one, 登録 (the period) and 勤怠データ (the payment amount), so those
    ''' controls must already be filled when the button is clicked.
    ''' </summary>
    Private Sub cmd登録_Click(sender As System.Object, e As System.EventArgs) Handles cmd登録.Click

        ' Used only by the two adapters; Fill opens and closes a closed connection itself, so it
        ' is never opened here.
        Dim MyConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Val turns the employee number into a number before it is spliced into the SQL, e.g. "12"
        ' gives 12 and an empty box gives 0; the period is the only positional parameter.
        Dim DB1 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE WoID=" & Val(txt整理番号.Text) & " AND 実施年月=?", MyConn)
        DB1.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)

        Dim DB3 As New System.Data.DataTable

        ' DB3 is only used for its row count, to choose between insert and update.
        DB1.Fill(DB3)

        ' No row for this employee and the period chosen on 登録 means insert. Otherwise the UPDATE
        ' below changes that period's row.
        If DB3.Rows.Count = 0 Then
            Dim answer As Integer
            answer = MsgBox("新規レコードとして登録します。", vbYesNo, "新規登録")
            Select Case answer
                ' Choosing No here leaves the method, so the 基本データ save below is
                ' skipped as well.
                Case vbYes '{はい}を選択した場合の処理
                    '新規レコードとして登録
                    Dim newrow給与 As 給与計算体験版DBDataSet.給与Row
                    ' The new row belongs to the dataset's 給与 table but is not part of it until
                    ' Add給与Row; any conversion or update error inside this Try goes to the Catch.
                    newrow給与 = 給与計算体験版DBDataSet.給与.New給与Row
                    Try
                        newrow給与.WoID = txt整理番号.Text
                        newrow給与.基本給 = txt基本給_月給.Text
                        newrow給与.時給 = txt基本給_時給.Text
                        newrow給与.日給 = txt基本給_日給.Text
                        newrow給与.役職手当 = txt役職手当.Text
                        newrow給与.皆勤手当 = txt皆勤手当.Text
                        newrow給与.家族手当 = txt家族手当.Text
                        newrow給与.業務手当 = txt業務手当.Text
                        newrow給与.課税分交通費 = txt課税分交通費.Text
                        newrow給与.非課税分交通費 = txt非課税分交通費.Text
                        newrow給与.残業単価 = txt残業単価.Text
                        newrow給与.深夜残業単価 = txt深夜残業単価.Text
                        newrow給与.休日残業単価 = txt休日残業単価.Text
                        newrow給与.住民税第1回目 = txt住民税１回目.Text
                        newrow給与.住民税第2回目以降 = txt住民税２回目以降.Text
                        newrow給与.積立金 = txt積立金.Text
                        ' Replace strips the yen sign and commas so Val reads the whole figure:
                        ' "\12,000" becomes "12000" and 12000, while Val("\12,000") alone would
                        ' give 0. The 勤怠データ amount is not stripped, so it must hold a plain
                        ' number; e.g. 250000 plus "\10,000", "\5,000", "\0" and "\3,000" gives
                        ' 268000.
                        newrow給与.基本給及び諸手当の合計 = Val(勤怠データ.txt支給金額.Text) + Val(Replace(Replace(txt役職手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt皆勤手当.Text, "\", ""), ",", "")) _
                            + Val(Replace(Replace(txt家族手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt業務手当.Text, "\", ""), ",", ""))
                        ' Storing the period lets the lookup at the top of this method find this
                        ' row on the next save for the same employee and period.
                        newrow給与.実施年月 = 登録.cbo実施年月.Text
                        給与計算体験版DBDataSet.給与.Add給与Row(newrow給与)
                        給与TableAdapter.Update(給与計算体験版DBDataSet.給与)

                    Catch ex As Exception
                        'データセットの失敗のエラー表示
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                        Exit Sub

                    End Try
                Case vbNo '{いいえ}を選択した場合の処理
                    Exit Sub
            End Select
        Else


            Dim answer As Integer
            ' Reached when a 給与 row for this employee and period already exists.
            answer = MsgBox("データを登録します。", vbYesNo, "登録")

            Select Case answer
                Case vbYes '{はい}を選択した場合の処理
                    ' A separate connection is needed because ExecuteNonQuery needs an open
                    ' connection, which it opens explicitly; the Finally disposes it on success or
                    ' failure.
                    Dim OleDBcnn2 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    Try
                        Dim CMD2 As OleDbCommand = OleDBcnn2.CreateCommand
                        OleDBcnn2.Open()
                        ' The total is spliced into the text as a quoted literal, built by the
                        ' same formula as in the insert path, and the employee number is spliced
                        ' in through Val, so neither takes a placeholder.
                        CMD2.CommandText = "UPDATE 給与 SET 基本給 = ?" _
                        & ", 時給 = ?" _
                        & ", 日給 = ?" _
                        & ", 役職手当 = ?" _
                        & ", 皆勤手当 = ?" _
                        & ", 家族手当 = ?" _
                        & ", 業務手当 = ?" _
                        & ", 課税分交通費 = ?" _
                        & ", 非課税分交通費 = ?" _
                        & ", 残業単価 = ?" _
                        & ", 深夜残業単価 = ?" _
                        & ", 休日残業単価 = ?" _
                        & ", 基本給及び諸手当の合計 ='" _
                        & Val(勤怠データ.txt支給金額.Text) + Val(Replace(Replace(txt役職手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt皆勤手当.Text, "\", ""), ",", "")) _
                            + Val(Replace(Replace(txt家族手当.Text, "\", ""), ",", "")) + Val(Replace(Replace(txt業務手当.Text, "\", ""), ",", "")) & "', 住民税第1回目 = ?" _
                        & ", 住民税第2回目以降 = ?" _
                        & ", 積立金 = ? WHERE WoID =" _
                        & Val(txt整理番号.Text) & " AND 実施年月 = ?"
                        ' OleDb with Jet binds ? placeholders by position and ignores these names.
                        ' Keep the AddWithValue order the same as the ? order in the SET list: 15
                        ' placeholders, with 住民税 and 積立金 after the total, then the period.
                        CMD2.Parameters.AddWithValue("@基本給", txt基本給_月給.Text)
                        CMD2.Parameters.AddWithValue("@時給", txt基本給_時給.Text)
                        CMD2.Parameters.AddWithValue("@日給", txt基本給_日給.Text)
                        CMD2.Parameters.AddWithValue("@役職手当", txt役職手当.Text)
                        CMD2.Parameters.AddWithValue("@皆勤手当", txt皆勤手当.Text)
                        CMD2.Parameters.AddWithValue("@家族手当", txt家族手当.Text)
                        CMD2.Parameters.AddWithValue("@業務手当", txt業務手当.Text)
                        CMD2.Parameters.AddWithValue("@課税分交通費", txt課税分交通費.Text)
                        CMD2.Parameters.AddWithValue("@非課税分交通費", txt非課税分交通費.Text)
                        CMD2.Parameters.AddWithValue("@残業単価", txt残業単価.Text)
                        CMD2.Parameters.AddWithValue("@深夜残業単価", txt深夜残業単価.Text)
                        CMD2.Parameters.AddWithValue("@休日残業単価", txt休日残業単価.Text)
                        CMD2.Parameters.AddWithValue("@住民税第1回目", txt住民税１回目.Text)
                        CMD2.Parameters.AddWithValue("@住民税第2回目以降", txt住民税２回目以降.Text)
                        CMD2.Parameters.AddWithValue("@積立金", txt積立金.Text)
                        ' This last value fills the ? in the WHERE clause, which limits the update
                        ' to the chosen period.
                        CMD2.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)


                        ' The number of affected rows is not checked; the earlier lookup already
                        ' found a matching row.
                        CMD2.ExecuteNonQuery()

                    Catch ex As Exception
                        ' After an update failure the method ends here, so the 基本データ save below
                        ' is skipped.
                        MsgBox("登録が失敗しました" & vbNewLine & vbNewLine & ex.Message)
                        Exit Sub

                    Finally
                        If OleDBcnn2 IsNot Nothing Then
                            OleDBcnn2.Dispose()
                        End If
                    End Try
                Case vbNo '{いいえ}を選択した場合の処理
                    Exit Sub
            End Select


        End If

        ' 基本データ is keyed by WoID alone, so each employee has one row shared by all periods, unlike
        ' 給与. This point is reached only after the 給与 save was confirmed and succeeded.
        Dim DB2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ WHERE WoID=" & Val(txt整理番号.Text), MyConn)


        Dim DB4 As New System.Data.DataTable

        DB2.Fill(DB4)

        ' Same insert-or-update choice as for 給与, but with no confirmation prompt.
        If DB4.Rows.Count = 0 Then
            '新規レコードとして登録
            Dim newrow As 給与計算体験版DBDataSet.基本データRow
            newrow = 給与計算体験版DBDataSet.基本データ.New基本データRow
            Try
                newrow.WoID = txt整理番号.Text
                ' Each checkbox state is stored as True or False in the matching Boolean column.
                newrow.労働契約締結 = IIf(chk労働契約提携済.Checked, True, False)
                newrow.社会保険資格取得 = IIf(chk社会保険資格取得済.Checked, True, False)
                newrow.雇用保険資格取得 = IIf(chk雇用保険資格取得済.Checked, True, False)
                newrow._給与所得者の扶養控除等_異動_申告書提出 = IIf(chk給与所得者の扶養控除申告書.Checked, True, False)
                newrow.給与所得者の源泉徴収票提出 = IIf(chk源泉徴収票取得済.Checked, True, False)
                newrow.転勤等による特別徴収届出書提出 = IIf(chk特別徴収届出書.Checked, True, False)
                newrow.社会保険資格喪失手続き = IIf(chk社会保険資格喪失手続き.Checked, True, False)
                newrow.雇用保険資格喪失手続き = IIf(chk雇用保険喪失手続き.Checked, True, False)
                newrow.給与所得の源泉徴収表交付 = IIf(chk源泉徴収票交付済み.Checked, True, False)
                newrow.退職所得の源泉徴収票交付 = IIf(chk退職所得の源泉徴収票交付済み.Checked, True, False)
                newrow.基本給 = txt基本給_月給.Text
                newrow.時給 = txt基本給_時給.Text
                newrow.日給 = txt基本給_日給.Text
                newrow.家族手当 = txt家族手当.Text
                newrow.業務手当 = txt業務手当.Text
                newrow.役職手当 = txt役職手当.Text
                newrow.皆勤手当 = txt皆勤手当.Text
                newrow.課税分交通費 = txt課税分交通費.Text
                newrow.非課税分交通費 = txt非課税分交通費.Text
                newrow.残業単価 = txt残業単価.Text
                newrow.深夜残業単価 = txt深夜残業単価.Text
                newrow.休日残業単価 = txt休日残業単価.Text
                newrow.健康保険標準報酬月額 = txt健康保険標準報酬月額.Text
                newrow.厚生年金保険標準報酬月額 = txt厚生年金保険標準報酬月額.Text
                newrow.介護保険40歳以上65歳未満に該当 = IIf(chk介護保険該当.Checked, True, False)
                newrow._健康保険_厚生年金の加入 = IIf(chk健康保険厚生年金保険の加入.Checked, True, False)
                newrow.厚生年金保険標準報酬月額 = txt厚生年金保険標準報酬月額.Text
                newrow.雇用保険の加入 = IIf(chk雇用保険の加入.Checked, True, False)
                newrow.扶養家族数 = txt扶養家族数.Text
                ' An unchecked box leaves the new row's default value for these two columns rather
                ' than writing False.
                If chk配偶者有.Checked = True Then
                    newrow.配偶者有 = True
                End If
                If chk配偶者無.Checked = True Then
                    newrow.配偶者無 = True
                End If
                newrow.住民税第1回目 = txt住民税１回目.Text
                newrow.住民税第2回目以降 = txt住民税２回目以降.Text
                newrow.積立金 = txt積立金.Text
                newrow.メモ1 = メモ1.Text
                newrow.メモ2 = メモ2.Text

                給与計算体験版DBDataSet.基本データ.Add基本データRow(newrow)
                '更新　四カ所とも必要
                基本データTableAdapter.Update(給与計算体験版DBDataSet.基本データ)
            Catch ex As Exception
                'データセットの失敗のエラー表示
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                Exit Sub

            End Try
        Else


            ' Updates every column of the employee's existing row with the form's current values.
            Dim OleDBcnn2 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

            Try

                Dim CMD2 As OleDbCommand = OleDBcnn2.CreateCommand
                OleDBcnn2.Open()
                ' Checkbox columns are written as quoted '1' or '0' literals and the employee
                ' number is spliced in, so only the text fields use placeholders: 20 of them, from
                ' 基本給 to メモ2.
                CMD2.CommandText = "UPDATE 基本データ SET 労働契約締結 ='" _
                & IIf(chk労働契約提携済.Checked, 1, 0) & "', 社会保険資格取得 ='" _
                & IIf(chk社会保険資格取得済.Checked, 1, 0) & "', 雇用保険資格取得 ='" _
                & IIf(chk雇用保険資格取得済.Checked, 1, 0) & "', 給与所得者の扶養控除等（異動）申告書提出 ='" _
                & IIf(chk給与所得者の扶養控除申告書.Checked, 1, 0) & "', 給与所得者の源泉徴収票提出 ='" _
                & IIf(chk源泉徴収票取得済.Checked, 1, 0) & "', 転勤等による特別徴収届出書提出 ='" _
                & IIf(chk特別徴収届出書.Checked, 1, 0) & "', 社会保険資格喪失手続き ='" _
                & IIf(chk社会保険資格喪失手続き.Checked, 1, 0) & "', 雇用保険資格喪失手続き ='" _
                & IIf(chk雇用保険喪失手続き.Checked, 1, 0) & "', 給与所得の源泉徴収表交付 ='" _
                & IIf(chk源泉徴収票交付済み.Checked, 1, 0) & "', 退職所得の源泉徴収票交付 ='" _
                & IIf(chk退職所得の源泉徴収票交付済み.Checked, 1, 0) & "', 基本給 = ?" _
                & ", 時給 = ?" _
                & ", 日給 = ?" _
                & ", 家族手当 = ?" _
                & ", 業務手当 = ?" _
                & ", 役職手当 = ?" _
                & ", 皆勤手当 = ?" _
                & ", 課税分交通費 = ?" _
                & ", 非課税分交通費 = ?" _
                & ", 残業単価 = ?" _
                & ", 深夜残業単価 = ?" _
                & ", 休日残業単価 = ?" _
                & ", 健康保険標準報酬月額 = ?" _
                & ", 厚生年金保険標準報酬月額 = ?" _
                & ", 介護保険40歳以上65歳未満に該当 ='" _
                & IIf(chk介護保険該当.Checked, 1, 0) & "', 健康保険・厚生年金の加入 ='" _
                & IIf(chk健康保険厚生年金保険の加入.Checked, 1, 0) & "', 雇用保険の加入 ='" _
                & IIf(chk雇用保険の加入.Checked, 1, 0) & "', 扶養家族数 = ?" _
                & ", 配偶者有='" _
                & IIf(chk配偶者有.Checked, 1, 0) & "', 配偶者無='" _
                & IIf(chk配偶者無.Checked, 1, 0) & "', 住民税第1回目 = ?" _
                & ", 住民税第2回目以降 = ?" _
                & ", 積立金 = ?" _
                & ", メモ1 = ?" _
                & ", メモ2 = ? " _
                & "WHERE WoID =" _
                & Val(txt整理番号.Text)
                ' Positional binding again: these 20 calls must follow the ? order above, where
                ' 家族手当 and 業務手当 come before 役職手当, unlike the 給与 statement.
                CMD2.Parameters.AddWithValue("@基本給", txt基本給_月給.Text)
                CMD2.Parameters.AddWithValue("@時給", txt基本給_時給.Text)
                CMD2.Parameters.AddWithValue("@日給", txt基本給_日給.Text)
                CMD2.Parameters.AddWithValue("@家族手当", txt家族手当.Text)
                CMD2.Parameters.AddWithValue("@業務手当", txt業務手当.Text)
                CMD2.Parameters.AddWithValue("@役職手当", txt役職手当.Text)
                CMD2.Parameters.AddWithValue("@皆勤手当", txt皆勤手当.Text)
                CMD2.Parameters.AddWithValue("@課税分交通費", txt課税分交通費.Text)
                CMD2.Parameters.AddWithValue("@非課税分交通費", txt非課税分交通費.Text)
                CMD2.Parameters.AddWithValue("@残業単価", txt残業単価.Text)
                CMD2.Parameters.AddWithValue("@深夜残業単価", txt深夜残業単価.Text)
                CMD2.Parameters.AddWithValue("@休日残業単価", txt休日残業単価.Text)
                CMD2.Parameters.AddWithValue("@健康保険標準報酬月額", txt健康保険標準報酬月額.Text)
                CMD2.Parameters.AddWithValue("@厚生年金保険標準報酬月額", txt厚生年金保険標準報酬月額.Text)
                CMD2.Parameters.AddWithValue("@扶養家族数", txt扶養家族数.Text)
                CMD2.Parameters.AddWithValue("@住民税第1回目", txt住民税１回目.Text)
                CMD2.Parameters.AddWithValue("@住民税第2回目以降", txt住民税２回目以降.Text)
                CMD2.Parameters.AddWithValue("@積立金", txt積立金.Text)
                CMD2.Parameters.AddWithValue("@メモ1", メモ1.Text)
                CMD2.Parameters.AddWithValue("@メモ2", メモ2.Text)


                CMD2.ExecuteNonQuery()

            Catch ex As Exception
                ' A failure here only shows the message; the 給与 change made earlier in this method
                ' stays saved.
                MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)

            Finally
                ' Disposing the connection also closes it, so it is released whether or not the
                ' update succeeded.
                If OleDBcnn2 IsNot Nothing Then
                    OleDBcnn2.Dispose()
                End If

            End Try

        End If
    End Sub


End Class
