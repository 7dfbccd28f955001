' Saves a staff-member record on this form when Enter is pressed in the first work-period end box.
' The handler looks the staff number up in the サービス実施者 table. With no match, it builds a typed
' dataset row from the form's controls and writes it through the table adapter; otherwise it
' overwrites the stored columns with an UPDATE command. Both paths read the same controls and
' reduce them the same way: numbers through Val, checkboxes to 1 or 0, and the pay radio buttons
' to 1, 2 or 3. Afterwards the saved record is redisplayed and the save button caption is reset.
Imports System.Data.OleDb
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the Enter key triggers the save, so leaving this box by Tab or mouse writes nothing to
    ''' the database.
    ''' </summary>
    Private Sub txt勤務時間帯終了1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt勤務時間帯終了1.KeyDown

        'The data provider Microsoft Jet 
        'The Jet engine offers universal data access to multiple formats. 
        Dim OleCn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim OleComm As New OleDbCommand


        '入力項目に整理番号が存在すればコネクションを開き該当するレコードを取得
        If e.KeyCode = Keys.Enter Then

            'OleDbDataAdapterオブジェクトを使って原則的な方式でデータベースに接続、該当のレコードをfillメソッドを利用
            'DataTableにデータを取り込む
            Dim I As New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", OleCn)
            ' Val takes the leading number of the text, so "0012" and "12abc" both look up 12 and
            ' empty text looks up 0. The insert and the UPDATE's WHERE use the same Val result, so
            ' lookup, insert and update all agree on the key.
            I.SelectCommand.Parameters.AddWithValue("整理番号", Val(txt実施者整理番号.Text))
            Dim dt As New DataTable
            I.Fill(dt)

            'レコード件数が0件だったら入力されたデータを新規記録
            If dt.Rows.Count = 0 Then
                ' The new row is detached: it has the table's columns and defaults but is not in
                ' the table until it is added below.
                Dim newData As 給与計算体験版DBDataSet.サービス実施者Row = 給与計算体験版DBDataSet.サービス実施者.Newサービス実施者Row
                Try
                    newData.整理番号 = Val(txt実施者整理番号.Text)
                    newData.よみ = txt実施者よみ.Text
                    newData.氏名 = txt実施者氏名.Text
                    newData.生年月日 = txt生年月日スタッフ.Text
                    newData.年齢 = Val(txtスタッフ年齢.Text)
                    newData.郵便番号 = txt実施者郵便番号.Text
                    newData.住所 = txt実施者住所.Text
                    newData.連絡先 = txt実施者連絡先.Text
                    newData.携帯電話番号 = txt携帯電話番号.Text
                    newData.Fax = txtFAX.Text
                    newData._E_Mail = txt実施者メールアドレス.Text

                    ' Each weekday checkbox becomes 1 when ticked and 0 when not; for example,
                    ' Monday and Friday ticked gives 出勤日月=1 and 出勤日金=1, with the other five at 0.
                    newData.出勤日月 = IIf(chk出勤日月.Checked, 1, 0)
                    newData.出勤日火 = IIf(chk出勤日火.Checked, 1, 0)
                    newData.出勤日水 = IIf(chk出勤日水.Checked, 1, 0)
                    newData.出勤日木 = IIf(chk出勤日木.Checked, 1, 0)
                    newData.出勤日金 = IIf(chk出勤日金.Checked, 1, 0)
                    newData.出勤日土 = IIf(chk出勤日土.Checked, 1, 0)
                    newData.出勤日日 = IIf(chk出勤日日.Checked, 1, 0)


                    ' Whichever way the condition goes, the stored value equals the box text,
                    ' empty text included.
                    newData.勤務時間開始1 = IIf(txt勤務時間帯開始1.Text = "", "", txt勤務時間帯開始1.Text)
                    newData.勤務時間終了1 = IIf(txt勤務時間帯終了1.Text = "", "", txt勤務時間帯終了1.Text)

                    newData.勤務時間開始2 = IIf(txt勤務時間帯開始2.Text = "", "", txt勤務時間帯開始2.Text)
                    newData.勤務時間終了2 = IIf(txt勤務時間帯終了2.Text = "", "", txt勤務時間帯終了2.Text)

                    newData.勤務時間開始3 = IIf(txt勤務時間帯開始3.Text = "", "", txt勤務時間帯開始3.Text)
                    newData.勤務時間終了3 = IIf(txt勤務時間帯終了3.Text = "", "", txt勤務時間帯終了3.Text)

                    newData.勤務時間開始4 = IIf(txt勤務時間帯開始4.Text = "", "", txt勤務時間帯開始4.Text)
                    newData.勤務時間終了4 = IIf(txt勤務時間帯終了4.Text = "", "", txt勤務時間帯終了4.Text)

                    newData.時給 = Val(txt時給.Text)
                    newData.日給 = Val(txt日給.Text)
                    newData.月給 = Val(txt月給.Text)


                    newData.土日祝祭日以外会社指定年間休日数 = Val(土日祝祭日以外会社指定休日.Text)
                    newData.資格 = cbo資格.Text
                    newData.部署役職 = txt部署役職.Text
                    ' Only these six captions are copied, and any other text leaves 勤務形態 at the
                    ' row's default.
                    If cbo勤務形態.Text = "正社員" Then newData.勤務形態 = "正社員"
                    If cbo勤務形態.Text = "契約社員" Then newData.勤務形態 = "契約社員"
                    If cbo勤務形態.Text = "アルバイト" Then newData.勤務形態 = "アルバイト"
                    If cbo勤務形態.Text = "パート" Then newData.勤務形態 = "パート"
                    If cbo勤務形態.Text = "常勤" Then newData.勤務形態 = "常勤"
                    If cbo勤務形態.Text = "非常勤" Then newData.勤務形態 = "非常勤"
                    ' Hourly, daily and monthly map to 1, 2 and 3, and the same code is written to
                    ' 給与の種類 below. If no radio is checked, both fields keep their defaults.
                    If rdo時給.Checked Then newData.WagesBasedOn = 1
                    If rdo日給.Checked Then newData.WagesBasedOn = 2
                    If rdo月給.Checked Then newData.WagesBasedOn = 3
                    If rdo時給.Checked Then newData.給与の種類 = 1
                    If rdo日給.Checked Then newData.給与の種類 = 2
                    If rdo月給.Checked Then newData.給与の種類 = 3

                    newData.実施年月 = cbo実施年月.Text
                    給与計算体験版DBDataSet.サービス実施者.Addサービス実施者Row(newData)
                    ' Update writes just this added row to the database. If anything fails before
                    ' the Add, the row is still Detached, so the catch below leaves the table
                    ' untouched.
                    Me.サービス実施者TableAdapter.Update(newData)
                Catch ex As Exception
                    ' On failure the unsaved row is taken out of the in-memory table, and the
                    ' handler returns before the caption is changed.
                    If newData.RowState = DataRowState.Added Then
                        給与計算体験版DBDataSet.サービス実施者.Rows.Remove(newData)
                    End If
                    MsgBox(ex.Message, , Me.Text)
                    Exit Sub
                End Try

                ''レコード件数が1件だったら表示されているデータを更新
            Else
                ' A separate connection is opened explicitly because ExecuteNonQuery, unlike Fill,
                ' needs an already open connection.
                Dim sqlCn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                Try
                    Dim sqlCm As OleDbCommand = sqlCn.CreateCommand()
                    sqlCn.Open()
                    sqlCm.CommandText = "UPDATE サービス実施者 SET " &
                                        "よみ=?, " &
                                        "氏名=?, " &
                                        "生年月日=?, " &
                                        "年齢=?, " &
                                        "郵便番号=?, " &
                                        "住所=?, " &
                                        "連絡先=?, " &
                                        "携帯電話番号=?, " &
                                        "Fax=?, " &
                                        "[E-Mail]=?, " &
                                        "出勤日月=?, " &
                                        "出勤日火=?, " &
                                        "出勤日水=?, " &
                                        "出勤日木=?, " &
                                        "出勤日金=?, " &
                                        "出勤日土=?, " &
                                        "出勤日日=?, " &
                                        "勤務時間開始1=?, " &
                                        "勤務時間終了1=?, " &
                                        "勤務時間開始2=?, " &
                                        "勤務時間終了2=?, " &
                                        "勤務時間開始3=?, " &
                                        "勤務時間終了3=?, " &
                                        "勤務時間開始4=?, " &
                                        "勤務時間終了4=?, " &
                                        "土日祝祭日以外会社指定年間休日数=?, " &
                                        "資格=?, " &
                                        "勤務形態 =?, " &
                                        "WagesBasedOn =?, " &
                                        "部署役職 =?, " &
                                        "給与の種類 =?, " &
                                        "月給 =?, " &
                                        "時給 =?, " &
                                        "日給 =?, " &
                                        "実施年月=? " &
                                        "WHERE 整理番号=?"
                    ' OleDb binds ? markers by position and ignores these names, so each
                    ' AddWithValue must stay in the same order as its column in the SET list, with
                    ' 整理番号 last for the WHERE.
                    sqlCm.Parameters.AddWithValue("よみ", txt実施者よみ.Text)
                    sqlCm.Parameters.AddWithValue("氏名", txt実施者氏名.Text)
                    sqlCm.Parameters.AddWithValue("生年月日", txt生年月日スタッフ.Text)
                    ' Numbers and flags are sent as strings, and Jet converts them to the column
                    ' types when it runs the command.
                    sqlCm.Parameters.AddWithValue("年齢", CStr(Val(txtスタッフ年齢.Text)))
                    sqlCm.Parameters.AddWithValue("郵便番号", txt実施者郵便番号.Text)
                    sqlCm.Parameters.AddWithValue("住所", txt実施者住所.Text)
                    sqlCm.Parameters.AddWithValue("連絡先", txt実施者連絡先.Text)
                    sqlCm.Parameters.AddWithValue("携帯電話番号", txt携帯電話番号.Text)
                    sqlCm.Parameters.AddWithValue("Fax", txtFAX.Text)
                    sqlCm.Parameters.AddWithValue("E-Mail", txt実施者メールアドレス.Text)
                    sqlCm.Parameters.AddWithValue("出勤日月", CStr(IIf(chk出勤日月.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日火", CStr(IIf(chk出勤日火.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日水", CStr(IIf(chk出勤日水.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日木", CStr(IIf(chk出勤日木.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日金", CStr(IIf(chk出勤日金.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日土", CStr(IIf(chk出勤日土.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("出勤日日", CStr(IIf(chk出勤日日.Checked, 1, 0)))
                    sqlCm.Parameters.AddWithValue("勤務時間開始1", CStr(IIf(txt勤務時間帯開始1.Text = "", "", txt勤務時間帯開始1.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間終了1", CStr(IIf(txt勤務時間帯終了1.Text = "", "", txt勤務時間帯終了1.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間開始2", CStr(IIf(txt勤務時間帯開始2.Text = "", "", txt勤務時間帯開始2.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間終了2", CStr(IIf(txt勤務時間帯終了2.Text = "", "", txt勤務時間帯終了2.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間開始3", CStr(IIf(txt勤務時間帯開始3.Text = "", "", txt勤務時間帯開始3.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間終了3", CStr(IIf(txt勤務時間帯終了3.Text = "", "", txt勤務時間帯終了3.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間開始4", CStr(IIf(txt勤務時間帯開始4.Text = "", "", txt勤務時間帯開始4.Text)))
                    sqlCm.Parameters.AddWithValue("勤務時間終了4", CStr(IIf(txt勤務時間帯終了4.Text = "", "", txt勤務時間帯終了4.Text)))
                    sqlCm.Parameters.AddWithValue("土日祝祭日以外会社指定年間休日数", CStr(Val(土日祝祭日以外会社指定休日.Text)))
                    sqlCm.Parameters.AddWithValue("資格", cbo資格.Text)
                    ' These are the same six employment types as the insert path, but any other
                    ' text is sent as an empty string instead of being skipped; for example, "嘱託"
                    ' stores "".
                    sqlCm.Parameters.AddWithValue("勤務形態", CStr(IIf(cbo勤務形態.Text = "正社員", "正社員", IIf(cbo勤務形態.Text = "契約社員", "契約社員", IIf(cbo勤務形態.Text = "アルバイト", "アルバイト", IIf(cbo勤務形態.Text = "パート", "パート", IIf(cbo勤務形態.Text = "常勤", "常勤", IIf(cbo勤務形態.Text = "非常勤", "非常勤", ""))))))))
                    ' With no radio checked, an empty string is sent here, whereas the insert path
                    ' leaves the column at its default.
                    sqlCm.Parameters.AddWithValue("WagesBasedOn", CStr(IIf(rdo時給.Checked, 1, IIf(rdo日給.Checked, 2, IIf(rdo月給.Checked, 3, "")))))
                    sqlCm.Parameters.AddWithValue("部署役職", txt部署役職.Text)
                    sqlCm.Parameters.AddWithValue("給与の種類", CStr(IIf(rdo時給.Checked, 1, IIf(rdo日給.Checked, 2, IIf(rdo月給.Checked, 3, "")))))
                    sqlCm.Parameters.AddWithValue("月給", CStr(Val(txt月給.Text)))
                    sqlCm.Parameters.AddWithValue("時給", CStr(Val(txt時給.Text)))
                    sqlCm.Parameters.AddWithValue("日給", CStr(Val(txt日給.Text)))
                    sqlCm.Parameters.AddWithValue("実施年月", cbo実施年月.Text)
                    sqlCm.Parameters.AddWithValue("整理番号", Val(txt実施者整理番号.Text))

                    ' The count of changed rows is not checked, so a key that disappeared since
                    ' the lookup updates nothing and raises no error.
                    sqlCm.ExecuteNonQuery()
                    OleCn.Close()
                Catch ex As Exception
                    ' Unlike the insert path, an error here is only shown, and the handler still
                    ' goes on to redisplay the record and reset the caption.
                    MessageBox.Show(ex.Message, "エラー通知")
                Finally
                    ' Dispose closes the connection whether the UPDATE succeeded or threw.
                    If Not sqlCn Is Nothing Then
                        sqlCn.Dispose()
                    End If
                End Try
            End If
            OleCn.Close()
            保存した実施者を表示()
            ' The caption depends only on whether end time 1 holds text, not on which branch ran:
            ' "17:00" gives 更新, and an empty box gives 登録.
            If txt勤務時間帯終了1.Text <> "" Then
                cmd登録.Text = "更新"
            Else
                cmd登録.Text = "登録"
            End If
        End If
    End Sub

End Class
