' Saves the 登録 form to an Access database through the Jet OLE DB provider, and the selected tab
' decides what is written. On tab 0 it upserts the business row in 事業者登録 and the care-support row
' in 介護支援事業者: each is first counted by its number, then inserted when the count is 0 and updated
' otherwise. On tab 1 it upserts one staff member keyed by txt実施者整理番号, in this order:
' tblWorkOrder, 基本データ, 基本給設定見直し (monthly pay only) and finally サービス実施者. DataCheck runs first when
' the サービス実施者 row is new. Inserts on tab 1 go through the form's typed dataset and table adapters,
' while updates use parameterised OleDbCommand objects, and errors are shown in message boxes
' instead of being thrown to the caller.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Module 登録保存
    ''' <summary>
    ''' Every value is read directly from the controls of the 登録 form, so this must run while that
    ''' form holds the data to save. The two tab checks are separate Ifs, but SelectedIndex holds
    ''' one value at a time, so at most one block runs, and any other index saves nothing. On tab 1
    ''' a failed insert ends the method with Return and leaves the later tables unwritten, whereas a
    ''' failed update only shows a message and the method carries on with the next table.
    ''' </summary>
    Public Sub 保存()

        ' Each COUNT(*) query fills a fresh DataTable, so row 0, column 0 always holds the single
        ' count of the query just run.
        Dim dtblCount As DataTable
        Dim sqlCommand As OleDbCommand = New OleDbCommand
        ' cnDB is shared by every adapter in this method and by the tab-0 commands. The tab-1
        ' updates open their own connections to the same file and dispose them in Finally.
        Dim cnDB As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim daDB As OleDbDataAdapter


        With 登録

            If .TabControl1.SelectedIndex = 0 Then
                ' OleDb binds parameters by position, not by name, so each "?" here and in every
                ' command below is filled by the AddWithValue calls in the order they are made.
                daDB = New OleDbDataAdapter(
                    "SELECT COUNT(*) FROM 事業者登録 " &
                     "WHERE 居宅サービス事業所番号=?",
                             cnDB)
                ' The business number is matched as raw text, unlike the care-support and staff
                ' numbers further down, which are passed through Val first.
                daDB.SelectCommand.Parameters.AddWithValue("?", .txt事業所番号.Text)

                dtblCount = New DataTable

                ' Fill opens a closed connection for the query and closes it again, so the count
                ' queries need no explicit Open or Close around them.
                daDB.Fill(dtblCount)


                '事業所情報登録
                If dtblCount.Rows(0).Item(0) = 0 Then

                    ' A count of 0 means no row carries this number yet, so it is inserted. Any
                    ' other count, including duplicates, takes the UPDATE path.
                    Try

                        ' The connection is opened explicitly here because ExecuteNonQuery, unlike
                        ' Fill, requires an already open connection.
                        cnDB.Open()

                        ' The nine values are bound in the column order listed here. The UPDATE
                        ' below lists メールアドレス, 給料支払日 and サービス識別 in a different order, and its
                        ' parameters follow that order, so each parameter list must change
                        ' together with its own SQL.
                        sqlCommand = New OleDbCommand("INSERT INTO 事業者登録(居宅サービス事業所番号,居宅サービス事業者,郵便番号,所在地,連絡先,級地区分,サービス識別,給料支払日,メールアドレス)" &
                            " VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?)", cnDB)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所名.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt郵便番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt所在地.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所連絡先.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt級地区分.Text)
                        sqlCommand.Parameters.AddWithValue("?", .cboサービス識別.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt給料支払日.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txtEMail.Text)

                        sqlCommand.ExecuteNonQuery()
                        ' If ExecuteNonQuery throws, this Close is skipped and the connection
                        ' stays open until the Close that follows the End If.
                        cnDB.Close()

                    Catch ex As Exception

                        'エラーが発生した場合
                        MessageBox.Show(ex.Message, "エラー通知")

                    End Try
                Else
                    '事業所情報更新

                    Try

                        cnDB.Open()

                        ' Every column is rewritten, including the key. The first parameter and
                        ' the WHERE parameter both come from txt事業所番号, so the matched key is
                        ' written back unchanged, and when the count was above 1 every matching
                        ' row receives the same values.
                        sqlCommand = New OleDbCommand("UPDATE 事業者登録 " & "SET " &
                        "居宅サービス事業所番号=?, " &
                        "居宅サービス事業者=?, " &
                        "郵便番号=?, " &
                        "所在地=?, " &
                        "連絡先=?, " &
                        "級地区分=?, " &
                        "メールアドレス=?, " &
                        "給料支払日=?, " &
                        "サービス識別=?" &
                         " WHERE 居宅サービス事業所番号=?", cnDB)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所名.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt郵便番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt所在地.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所連絡先.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt級地区分.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txtEMail.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt給料支払日.Text)
                        sqlCommand.Parameters.AddWithValue("?", .cboサービス識別.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt事業所番号.Text)

                        sqlCommand.ExecuteNonQuery()
                        cnDB.Close()

                    Catch ex As Exception

                        'エラーが発生した場合
                        MessageBox.Show(ex.Message, "エラー通知")

                    End Try

                End If
                ' Closing an already closed connection does nothing, so this call only matters
                ' when an insert or update threw after Open. It leaves cnDB closed before the next
                ' count query.
                cnDB.Close()


                daDB = New OleDbDataAdapter(
                    "SELECT COUNT(*) FROM 介護支援事業者 " &
                     "WHERE 事業所番号=?",
                             cnDB)
                ' Val reads the leading number and ignores what follows, so "123abc" is looked up
                ' as 123 and an empty box as 0. The INSERT and UPDATE below convert the same box
                ' the same way, so they act on the row this count found.
                daDB.SelectCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業所番号.Text))

                dtblCount = New DataTable

                daDB.Fill(dtblCount)

                '介護支援事業所情報登録
                If dtblCount.Rows(0).Item(0) = 0 Then

                    ' Only a new care-support row is followed by a success message and a grid
                    ' reload; the update branch shows neither.
                    Try

                        'Connectionの作成
                        cnDB.Open()

                        ' 整理番号 and 事業所番号 are stored as Val numbers and the other six columns as
                        ' the boxes' text.
                        sqlCommand = New OleDbCommand("INSERT INTO 介護支援事業者(整理番号,事業所番号,事業所名,郵便番号,住所,連絡先,担当,メールアドレス)" &
                            " VALUES(?, ?, ?, ?, ?, ?, ?, ?)", cnDB)
                        sqlCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業者整理番号.Text))
                        sqlCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業所番号.Text))
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業所名.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者郵便番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者住所.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者連絡先.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業所担当.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txtメールアドレス.Text)

                        '介護支援事業者登録クエリーを実行
                        sqlCommand.ExecuteNonQuery()

                        ' The message appears only when the INSERT ran without throwing, because a
                        ' failure jumps straight to the Catch.
                        MsgBox("新規登録しました。", , "給与計算")

                        cnDB.Close()

                    Catch ex As Exception

                        'エラーが発生した場合
                        MessageBox.Show(ex.Message, "エラー通知")

                    End Try
                    ' As above, this Close matters only when the insert threw after opening the
                    ' connection.
                    cnDB.Close()


                    ' The whole 介護支援事業者 table is reloaded into a new DataTable, so the grid shows
                    ' the inserted row. This runs even when the insert failed, in which case the
                    ' grid simply shows the unchanged table.
                    Dim da As New OleDbDataAdapter("SELECT * FROM 介護支援事業者", cnDB)

                    Dim dt As New DataTable

                    da.Fill(dt)

                    ' Replacing DataSource rebinds the grid to the fresh table. AllCells then
                    ' sizes each column to fit its header and every cell.
                    .介護支援事業者DataGridView.DataSource = dt

                    'データグリッドビュー自動サイズ設定
                    .介護支援事業者DataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                Else

                    '介護支援事業所情報更新
                    Try

                        'Connectionの作成
                        cnDB.Open()
                        ' The WHERE value is the same Val number written to 事業所番号, so the key is
                        ' matched and rewritten unchanged, while 整理番号 and the other columns take
                        ' the form's values.
                        sqlCommand = New OleDbCommand("UPDATE 介護支援事業者 " & "SET " &
                        "整理番号=?, " &
                        "事業所番号=?, " &
                        "事業所名=?, " &
                        "郵便番号=?, " &
                        "住所=?, " &
                        "連絡先=?, " &
                        "担当=?, " &
                        "メールアドレス=?" &
                         " WHERE 事業所番号=?", cnDB)
                        sqlCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業者整理番号.Text))
                        sqlCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業所番号.Text))
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業所名.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者郵便番号.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者住所.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業者連絡先.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txt介護支援事業所担当.Text)
                        sqlCommand.Parameters.AddWithValue("?", .txtメールアドレス.Text)
                        sqlCommand.Parameters.AddWithValue("?", Val(.txt介護支援事業所番号.Text))

                        '介護支援事業者更新クエリーを実行
                        sqlCommand.ExecuteNonQuery()
                        cnDB.Close()

                    Catch ex As Exception

                        'エラーが発生した場合
                        MessageBox.Show(ex.Message, "エラー通知")

                    End Try
                    ' Closes cnDB when the update threw after Open; otherwise it is already
                    ' closed.
                    cnDB.Close()
                End If

            End If

            'タブコントロールのインデックス
            If .TabControl1.SelectedIndex = 1 Then

                ' Each adapter queries one staff table by the same staff number through cnDB, and
                ' each Fill opens and closes the connection itself.
                Dim daDB2, daDB3, daDB4, daDB5 As OleDbDataAdapter

                ' This lookup decides whether DataCheck runs and, at the end, whether the サービス実施者
                ' row is inserted or updated. The table is read once here, so the final branch
                ' uses the state from before this save.
                daDB5 = New OleDbDataAdapter(
                    "SELECT * FROM サービス実施者" &
                     " WHERE 整理番号=?",
                             cnDB)
                ' The staff number is parsed with Val for every table, so "7" and "007" both reach
                ' the rows keyed 7.
                daDB5.SelectCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                Dim dtblサービス実施者 As New DataTable

                daDB5.Fill(dtblサービス実施者)

                'データの整合性をチェック
                Dim chk As Boolean
                ' Validation runs only when a new サービス実施者 row will be inserted, before any
                ' staff table is written. Updates of an existing サービス実施者 row are never
                ' validated.
                If dtblサービス実施者.Rows.Count = 0 Then
                    ' DataCheck shows its own message and moves focus to the faulty field, so no
                    ' further feedback is needed here.
                    chk = DataCheck()
                    If chk = False Then Exit Sub
                End If

                daDB2 = New OleDbDataAdapter(
                    "SELECT * FROM tblWorkOrder" & " WHERE WoID=?",
                             cnDB)
                daDB2.SelectCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                Dim dtblWorkOrder As New DataTable

                daDB2.Fill(dtblWorkOrder)

                Dim row As DataRow
                Dim drow As Integer

                ' A row count of 0 means this staff number has no tblWorkOrder row yet and one is
                ' added; otherwise the existing row is updated.
                drow = dtblWorkOrder.Rows.Count

                If drow = 0 Then

                    ' These control changes are made before the insert and are not undone if it
                    ' fails.
                    .cmd登録.Text = "登録"
                    .cmd基本給の設定更新.Enabled = False

                    '単行の追加
                    'DataRow オブジェクトを新規に追加
                    row = .給与計算体験版DBDataSet.Tables("tblWorkOrder").NewRow()
                    ' NewRow only creates a detached row; nothing reaches the database until
                    ' Rows.Add and the adapter's Update.
                    Try

                        ' WoID takes the same Val number as the lookup, so the next save finds
                        ' this row and takes the update branch.
                        row("WoID") = VB.Val(.txt実施者整理番号.Text)

                        row("氏名") = .txt実施者氏名.Text

                        ' 勤務形態 is copied only when the combo text is one of the six listed values.
                        ' Any other text leaves the column at the new row's default, while the
                        ' UPDATE branch writes "" in that case.
                        If .cbo勤務形態.Text = "正社員" Then row("勤務形態") = "正社員"
                        If .cbo勤務形態.Text = "契約社員" Then row("勤務形態") = "契約社員"
                        If .cbo勤務形態.Text = "アルバイト" Then row("勤務形態") = "アルバイト"
                        If .cbo勤務形態.Text = "パート" Then row("勤務形態") = "パート"
                        If .cbo勤務形態.Text = "常勤" Then row("勤務形態") = "常勤"
                        If .cbo勤務形態.Text = "非常勤" Then row("勤務形態") = "非常勤"

                        ' WagesBasedOn is 1 for rdo時給, 2 for rdo日給 and 3 for rdo月給. The chosen
                        ' wage is stored and the other two are zeroed. For example, rdo日給 with
                        ' "8000" gives WagesBasedOn 2, 日給 8000, 時給 0 and 基本給 0. When no radio
                        ' button is checked, none of these columns is set.
                        If .rdo時給.Checked = True Then
                            row("WagesBasedOn") = 1
                            ' CInt throws on empty or non-numeric text and rounds a fraction to
                            ' the nearest even integer, so "1050.5" becomes 1050 and "1051.5"
                            ' becomes 1052.
                            row("時給") = CInt(.txt時給.Text)
                            row("日給") = 0
                            row("基本給") = 0
                        End If

                        If .rdo日給.Checked = True Then
                            row("WagesBasedOn") = 2
                            row("日給") = CInt(.txt日給.Text)
                            row("時給") = 0
                            row("基本給") = 0
                        End If

                        If .rdo月給.Checked = True Then
                            row("WagesBasedOn") = 3
                            row("基本給") = CInt(.txt月給.Text)
                            row("日給") = 0
                            row("時給") = 0
                        End If

                        'データセットに DataRow オブジェクトを追加
                        .給与計算体験版DBDataSet.Tables("tblWorkOrder").Rows.Add(row)

                        'Adapter.Update を呼び出し、単行をデータベースに更新
                        .TblWorkOrderTableAdapter.Update(.給与計算体験版DBDataSet.tblWorkOrder)


                    Catch ex As Exception
                        '更新エラーの調査とユーザーへの通知
                        MessageBox.Show(ex.Message, "行の追加")
                        ' If the failure came before Rows.Add, the row is still Detached and is
                        ' left alone. If Update failed, RejectChanges on the Added row removes it
                        ' from the dataset table, so a later Update does not send it again.
                        If row.RowState = DataRowState.Added Then row.RejectChanges()
                        ' Return aborts the whole save, so 基本データ, 基本給設定見直し and サービス実施者 are not
                        ' written for this staff member.
                        Return
                    End Try

                Else

                    '実施者マスタの更新
                    Dim daClient As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    ' The update uses its own connection, which is disposed in Finally so that it
                    ' is released even when the command throws.
                    Try

                        Dim dbCommand As OleDbCommand = daClient.CreateCommand()
                        daClient.Open()

                        dbCommand.CommandText = "UPDATE tblWorkOrder SET " &
                                                "氏名 =?, " &
                                                "勤務形態 = ?, " &
                                                "WagesBasedOn = ?, " &
                                                "時給 = ?, " &
                                                "日給 = ?, " &
                                                "基本給 = ? " &
                                                "WHERE WoID =?"
                        dbCommand.Parameters.AddWithValue("?", .txt実施者氏名.Text)
                        ' The nested IIf maps the combo text to itself when it is one of the six
                        ' values and to "" otherwise. IIf evaluates every argument, which is
                        ' harmless here because all of them are constants.
                        dbCommand.Parameters.AddWithValue("?",
                                                    IIf(.cbo勤務形態.Text = "正社員", "正社員",
                                                        IIf(.cbo勤務形態.Text = "契約社員", "契約社員",
                                                            IIf(.cbo勤務形態.Text = "アルバイト", "アルバイト",
                                                                IIf(.cbo勤務形態.Text = "パート", "パート",
                                                                    IIf(.cbo勤務形態.Text = "常勤", "常勤",
                                                                        IIf(.cbo勤務形態.Text = "非常勤", "非常勤", "")))))))
                        ' The pay-type code matches the insert branch: 1, 2 or 3 for the checked
                        ' radio button, and 0 when none is checked.
                        dbCommand.Parameters.AddWithValue("?",
                                                    IIf(.rdo時給.Checked = True, 1,
                                                        IIf(.rdo日給.Checked = True, 2,
                                                            IIf(.rdo月給.Checked = True, 3, 0))))
                        ' If evaluates only the branch it chooses, so CInt runs only on the wage
                        ' box of the selected pay type. An empty or non-numeric box for that type
                        ' throws, and the whole update is skipped
                        ' with a message.
                        dbCommand.Parameters.AddWithValue("?", If(.rdo時給.Checked = True, CInt(.txt時給.Text), 0))
                        dbCommand.Parameters.AddWithValue("?", If(.rdo日給.Checked = True, CInt(.txt日給.Text), 0))
                        dbCommand.Parameters.AddWithValue("?", If(.rdo月給.Checked = True, CInt(.txt月給.Text), 0))
                        ' This parameter fills the WHERE placeholder, so it must stay the last one
                        ' added.
                        dbCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                        dbCommand.ExecuteNonQuery()

                    Catch ex As Exception
                        ' A failed update is reported but does not stop the method, so the 基本データ
                        ' step below still runs.
                        MsgBox("登録が失敗しました" & vbCrLf & vbCrLf & ex.Message, , "給与計算")
                    Finally
                        'Connectionのクローズ
                        If daClient IsNot Nothing Then
                            daClient.Dispose()
                        End If
                    End Try
                End If

                ' 基本データ is looked up on its own, so an existing tblWorkOrder row does not decide
                ' whether this table gets an insert or an update.
                daDB3 = New OleDbDataAdapter(
                    "SELECT * FROM 基本データ" & " WHERE WoID=?",
                             cnDB)
                daDB3.SelectCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                Dim dtblKihon As New DataTable
                daDB3.Fill(dtblKihon)

                If dtblKihon.Rows.Count = 0 Then

                    '単行の追加
                    'DataRow オブジェクトを新規に追加
                    Dim row基本データ As DataRow = .給与計算体験版DBDataSet.Tables("基本データ").NewRow()
                    Try
                        ' The new row receives only WoID and the three wage columns, which follow
                        ' the same rule as tblWorkOrder: the checked pay type's wage goes through
                        ' CInt and the other two are zeroed.
                        row基本データ("WoID") = VB.Val(.txt実施者整理番号.Text)
                        If .rdo時給.Checked = True Then
                            row基本データ("時給") = CInt(.txt時給.Text)
                            row基本データ("日給") = 0
                            row基本データ("基本給") = 0
                        End If
                        If .rdo日給.Checked = True Then
                            row基本データ("日給") = CInt(.txt日給.Text)
                            row基本データ("時給") = 0
                            row基本データ("基本給") = 0
                        End If
                        If .rdo月給.Checked = True Then
                            row基本データ("基本給") = CInt(.txt月給.Text)
                            row基本データ("時給") = 0
                            row基本データ("日給") = 0
                        End If

                        'データセットに DataRow オブジェクトを追加
                        .給与計算体験版DBDataSet.Tables("基本データ").Rows.Add(row基本データ)

                        'Adapter.Update を呼び出し、単行をデータベースに更新
                        .基本データTableAdapter.Update(.給与計算体験版DBDataSet.基本データ)


                    Catch ex As Exception
                        '更新エラーの調査とユーザーへの通知
                        MessageBox.Show(ex.Message, "行の追加")
                        ' The same rollback rule as for tblWorkOrder applies: a row that was
                        ' already added is removed again so it is not resent.
                        If row基本データ.RowState = DataRowState.Added Then row基本データ.RejectChanges()
                        ' Returning here also skips 基本給設定見直し and サービス実施者.
                        Return
                    End Try
                Else

                    '基本データの更新
                    Dim daClientKihon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")


                    Try

                        Dim dbCommandKihon As OleDbCommand = daClientKihon.CreateCommand()
                        daClientKihon.Open()

                        ' Only the wage columns are updated here; CInt runs only on the box of the
                        ' checked pay type and the others become 0.
                        dbCommandKihon.CommandText = "UPDATE 基本データ SET " &
                                                    "時給 = ?, " &
                                                    "日給 = ?, " &
                                                    "基本給 = ? " &
                                                    "WHERE WoID =?"
                        ' As above, CInt runs only on the box of the selected pay type, so only
                        ' that wage box must hold a number for this update to succeed.
                        dbCommandKihon.Parameters.AddWithValue("?", If(.rdo時給.Checked = True, CInt(.txt時給.Text), 0))
                        dbCommandKihon.Parameters.AddWithValue("?", If(.rdo日給.Checked = True, CInt(.txt日給.Text), 0))
                        dbCommandKihon.Parameters.AddWithValue("?", If(.rdo月給.Checked = True, CInt(.txt月給.Text), 0))
                        dbCommandKihon.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                        dbCommandKihon.ExecuteNonQuery()

                    Catch ex As Exception
                        ' The failure is reported and the method continues with the salary review
                        ' step and サービス実施者.
                        MsgBox("登録が失敗しました" & vbCrLf & vbCrLf & ex.Message, , "給与計算")
                    Finally
                        'Connectionのクローズ
                        If daClientKihon IsNot Nothing Then
                            daClientKihon.Dispose()
                        End If
                    End Try

                End If

                '基本給設定見直し情報の更新
                If .rdo月給.Checked = True Then

                    ' The salary review table is touched only when rdo月給 is checked. With the
                    ' other pay types, an existing review row is left as it was.
                    daDB4 = New OleDbDataAdapter(
                        "SELECT * FROM 基本給設定見直し" & " WHERE WoID=?",
                                 cnDB)
                    daDB4.SelectCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                    Dim dtblSabitbl As New DataTable

                    daDB4.Fill(dtblSabitbl)

                    If dtblSabitbl.Rows.Count = 0 Then

                        '単行の追加
                        'DataRow オブジェクトを新規に追加
                        Dim row見直し As DataRow = .給与計算体験版DBDataSet.Tables("基本給設定見直し").NewRow()
                        Try
                            row見直し("WoID") = VB.Val(.txt実施者整理番号.Text)
                            ' 年齢 is taken through Val, so an empty or non-numeric age box stores
                            ' 0.
                            row見直し("年齢") = VB.Val(.txtスタッフ年齢.Text)
                            '給与の種類が月額の場合
                            If CDbl(.txt月給.Text) > 0 Then
                                ' This branch is reached when CDbl of the box is above 0, so
                                ' "250000" stores 250000 and "0" stores 0 through the Else. CDbl
                                ' throws on text that is not a number, which ends the save through
                                ' the Catch.
                                row見直し("基本給") = CInt(.txt月給.Text)
                            Else
                                row見直し("基本給") = 0
                            End If

                            ' 実施年月 is stored as the combo's text, exactly as shown.
                            row見直し("実施年月") = .cbo実施年月.Text

                            'データセットに DataRow オブジェクトを追加
                            .給与計算体験版DBDataSet.Tables("基本給設定見直し").Rows.Add(row見直し)

                            'Adapter.Update を呼び出し、単行をデータベースに更新
                            .基本給設定見直しTableAdapter.Update(.給与計算体験版DBDataSet.基本給設定見直し)

                        Catch ex As Exception
                            '更新エラーの調査とユーザーへの通知
                            MessageBox.Show(ex.Message, "行の追加")
                            ' A row that was already added is removed again so the dataset does
                            ' not keep an unsaved row.
                            If row見直し.RowState = DataRowState.Added Then row見直し.RejectChanges()
                            ' Returning here skips the サービス実施者 insert or update.
                            Return
                        End Try
                    Else

                        '基本給設定見直し情報の更新
                        Dim daClientSabitbl As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                        Try

                            Dim dbCommandSabitbl As OleDbCommand = daClientSabitbl.CreateCommand()
                            daClientSabitbl.Open()

                            dbCommandSabitbl.CommandText = "UPDATE 基本給設定見直し SET " &
                                                            "年齢=?, " &
                                                            "基本給 =?, " &
                                                            "実施年月=? " &
                                                            "WHERE WoID=?"
                            dbCommandSabitbl.Parameters.AddWithValue("?", Val(.txtスタッフ年齢.Text))
                            ' Unlike If, IIf evaluates both results, so CInt runs on txt月給 even
                            ' when the value is 0 or below and 0 is chosen. A throwing conversion
                            ' sends control to the Catch, which reports it and lets the method
                            ' continue with サービス実施者.
                            dbCommandSabitbl.Parameters.AddWithValue("?", IIf(CDbl(.txt月給.Text) > 0, CInt(.txt月給.Text), 0))
                            dbCommandSabitbl.Parameters.AddWithValue("?", .cbo実施年月.Text)
                            dbCommandSabitbl.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                            dbCommandSabitbl.ExecuteNonQuery()
                            cnDB.Close()

                        Catch ex As Exception
                            'エラーが発生した場合
                            MessageBox.Show(ex.Message, "エラー通知")
                        Finally

                            'Connectionのクローズ
                            If daClientSabitbl IsNot Nothing Then
                                daClientSabitbl.Dispose()
                            End If

                        End Try

                    End If
                End If

                ' This uses the count read at the start, before any table was written, so a new
                ' staff member gets the full サービス実施者 insert even though the earlier tables now
                ' hold rows for them.
                If dtblサービス実施者.Rows.Count = 0 Then

                    '単行の追加
                    'DataRow オブジェクトを新規に追加
                    Dim row実施者 As 給与計算体験版DBDataSet.サービス実施者Row = _
                        .給与計算体験版DBDataSet.サービス実施者.Newサービス実施者Row()

                    ' The typed row exposes each column as a property. Assignments go to a
                    ' detached row until Addサービス実施者Row, so a throw here leaves the dataset
                    ' untouched.
                    Try

                        row実施者.整理番号 = VB.Val(.txt実施者整理番号.Text)
                        row実施者.よみ = .txt実施者よみ.Text
                        row実施者.氏名 = .txt実施者氏名.Text
                        row実施者.生年月日 = .txt生年月日スタッフ.Text
                        row実施者.年齢 = VB.Val(.txtスタッフ年齢.Text)
                        row実施者.郵便番号 = .txt実施者郵便番号.Text
                        row実施者.住所 = .txt実施者住所.Text
                        row実施者.連絡先 = .txt実施者連絡先.Text
                        row実施者.携帯電話番号 = .txt携帯電話番号.Text
                        row実施者.Fax = .txtFAX.Text
                        row実施者._E_Mail = .txt実施者メールアドレス.Text
                        ' Day flags are set only for checked boxes, and unchecked days keep the
                        ' new row's default value. The UPDATE branch instead writes 0 for them.
                        If .chk出勤日月.Checked = True Then row実施者.出勤日月 = True
                        If .chk出勤日火.Checked = True Then row実施者.出勤日火 = True
                        If .chk出勤日水.Checked = True Then row実施者.出勤日水 = True
                        If .chk出勤日木.Checked = True Then row実施者.出勤日木 = True
                        If .chk出勤日金.Checked = True Then row実施者.出勤日金 = True
                        If .chk出勤日土.Checked = True Then row実施者.出勤日土 = True
                        If .chk出勤日日.Checked = True Then row実施者.出勤日日 = True
                        row実施者.勤務時間開始1 = .txt勤務時間帯開始1.Text
                        row実施者.勤務時間終了1 = .txt勤務時間帯終了1.Text
                        row実施者.勤務時間開始2 = .txt勤務時間帯開始2.Text
                        row実施者.勤務時間終了2 = .txt勤務時間帯終了2.Text
                        row実施者.勤務時間開始3 = .txt勤務時間帯開始3.Text
                        row実施者.勤務時間終了3 = .txt勤務時間帯終了3.Text
                        row実施者.勤務時間開始4 = .txt勤務時間帯開始4.Text
                        row実施者.勤務時間終了4 = .txt勤務時間帯終了4.Text

                        row実施者.資格 = .cbo資格.Text
                        row実施者.実施年月 = .cbo実施年月.Text

                        ' As for tblWorkOrder, 勤務形態 is set only for one of the six listed values.
                        If .cbo勤務形態.Text = "正社員" Then row実施者.勤務形態 = "正社員"
                        If .cbo勤務形態.Text = "契約社員" Then row実施者.勤務形態 = "契約社員"
                        If .cbo勤務形態.Text = "アルバイト" Then row実施者.勤務形態 = "アルバイト"
                        If .cbo勤務形態.Text = "パート" Then row実施者.勤務形態 = "パート"
                        If .cbo勤務形態.Text = "常勤" Then row実施者.勤務形態 = "常勤"
                        If .cbo勤務形態.Text = "非常勤" Then row実施者.勤務形態 = "非常勤"
                        ' WagesBasedOn and 給与の種類 receive the same code, 1, 2 or 3, and both stay
                        ' unset when no pay type is checked.
                        If .rdo時給.Checked = True Then row実施者.WagesBasedOn = 1
                        If .rdo日給.Checked = True Then row実施者.WagesBasedOn = 2
                        If .rdo月給.Checked = True Then row実施者.WagesBasedOn = 3
                        row実施者.部署役職 = .txt部署役職.Text
                        ' The spouse name is stored only when chk配偶者有 is checked; otherwise "" is
                        ' stored.
                        row実施者.配偶者氏名 = IIf(.chk配偶者有.Checked = True, .txt配偶者名.Text, "")
                        ' Val turns an empty holiday count into 0.
                        row実施者.土日祝祭日以外会社指定年間休日数 = VB.Val(.土日祝祭日以外会社指定休日.Text)
                        If .rdo時給.Checked = True Then row実施者.給与の種類 = 1
                        If .rdo日給.Checked = True Then row実施者.給与の種類 = 2
                        If .rdo月給.Checked = True Then row実施者.給与の種類 = 3
                        If .rdo月給.Checked = True Then
                            ' Int converts the text to a number and drops the fraction, so
                            ' "1500.9" gives 1500, while CInt stored 1501 in tblWorkOrder. Empty
                            ' or non-numeric text throws and the insert is abandoned.
                            row実施者.月給 = Int(.txt月給.Text)
                            row実施者.時給 = 0
                            row実施者.日給 = 0
                        End If
                        If .rdo時給.Checked = True Then
                            row実施者.月給 = 0
                            row実施者.時給 = Int(.txt時給.Text)
                            row実施者.日給 = 0
                        End If
                        If .rdo日給.Checked = True Then
                            row実施者.月給 = 0
                            row実施者.時給 = 0
                            row実施者.日給 = Int(.txt日給.Text)
                        End If

                        'データセットに DataRow オブジェクトを追加
                        .給与計算体験版DBDataSet.サービス実施者.Addサービス実施者Row(row実施者)

                        'Adapter.Update を呼び出し、サービス実施者の単行をデータベースに更新
                        .サービス実施者TableAdapter.Update(row実施者)

                    Catch ex As Exception
                        '更新エラーの調査とユーザーへの通知
                        MsgBox(ex.Message, , .Text)
                        ' Rolls back an added row that Update could not save, matching the other
                        ' insert steps.
                        If row実施者.RowState = DataRowState.Added Then row実施者.RejectChanges()
                        ' This is the last step, so Return only skips the final cnDB.Close.
                        Return
                    End Try

                Else

                    'サービス実施者の更新
                    Dim daClient As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    Try

                        Dim dbCommand As OleDbCommand = daClient.CreateCommand()
                        daClient.Open()

                        ' The statement has 36 SET placeholders plus the one in WHERE, and the 37
                        ' AddWithValue calls below follow exactly this order. [E-Mail] needs
                        ' brackets in Jet SQL because of the hyphen.
                        dbCommand.CommandText = "UPDATE サービス実施者 " & "SET " &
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
                                                "配偶者氏名 =?, " &
                                                "実施年月=? " &
                                                "WHERE 整理番号=?"
                        dbCommand.Parameters.AddWithValue("?", .txt実施者よみ.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt実施者氏名.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt生年月日スタッフ.Text)
                        dbCommand.Parameters.AddWithValue("?", Val(.txtスタッフ年齢.Text))
                        dbCommand.Parameters.AddWithValue("?", .txt実施者郵便番号.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt実施者住所.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt実施者連絡先.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt携帯電話番号.Text)
                        dbCommand.Parameters.AddWithValue("?", .txtFAX.Text)
                        dbCommand.Parameters.AddWithValue("?", .txt実施者メールアドレス.Text)
                        ' Each day is sent as 1 or 0, so unchecked days are explicitly cleared on
                        ' update.
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日月.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日火.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日水.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日木.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日金.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日土.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk出勤日日.Checked = True, 1, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯開始1.Text = "", "", .txt勤務時間帯開始1.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯終了1.Text = "", "", .txt勤務時間帯終了1.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯開始2.Text = "", "", .txt勤務時間帯開始2.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯終了2.Text = "", "", .txt勤務時間帯終了2.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯開始3.Text = "", "", .txt勤務時間帯開始3.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯終了3.Text = "", "", .txt勤務時間帯終了3.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯開始4.Text = "", "", .txt勤務時間帯開始4.Text))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt勤務時間帯終了4.Text = "", "", .txt勤務時間帯終了4.Text))
                        ' Val turns an empty holiday box into 0.
                        dbCommand.Parameters.AddWithValue("?", Val(.土日祝祭日以外会社指定休日.Text))
                        dbCommand.Parameters.AddWithValue("?", .cbo資格.Text)
                        dbCommand.Parameters.AddWithValue("?",
                                                    IIf(.cbo勤務形態.Text = "正社員", "正社員",
                                                        IIf(.cbo勤務形態.Text = "契約社員", "契約社員",
                                                            IIf(.cbo勤務形態.Text = "アルバイト", "アルバイト",
                                                                IIf(.cbo勤務形態.Text = "パート", "パート",
                                                                    IIf(.cbo勤務形態.Text = "常勤", "常勤",
                                                                        IIf(.cbo勤務形態.Text = "非常勤", "非常勤", "")))))))
                        dbCommand.Parameters.AddWithValue("?",
                                                    IIf(.rdo時給.Checked = True, 1,
                                                        IIf(.rdo日給.Checked = True, 2,
                                                            IIf(.rdo月給.Checked = True, 3, 0))))
                        dbCommand.Parameters.AddWithValue("?", .txt部署役職.Text)
                        dbCommand.Parameters.AddWithValue("?",
                                                    IIf(.rdo時給.Checked = True, 1,
                                                        IIf(.rdo日給.Checked = True, 2,
                                                            IIf(.rdo月給.Checked = True, 3, 0))))
                        ' Here each wage column is chosen by its box's Enabled state rather than
                        ' by the radio buttons, and the text is passed as a string instead of
                        ' going through CInt or Int; a disabled box writes 0.
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt月給.Enabled = True, .txt月給.Text, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt時給.Enabled = True, .txt時給.Text, 0))
                        dbCommand.Parameters.AddWithValue("?", IIf(.txt日給.Enabled = True, .txt日給.Text, 0))
                        ' When the checkbox is off, "" is written for 配偶者氏名.
                        dbCommand.Parameters.AddWithValue("?", IIf(.chk配偶者有.Checked = True, .txt配偶者名.Text, ""))
                        dbCommand.Parameters.AddWithValue("?", .cbo実施年月.Text)
                        ' The staff number fills the WHERE placeholder and must stay the last
                        ' parameter.
                        dbCommand.Parameters.AddWithValue("?", VB.Val(.txt実施者整理番号.Text))

                        dbCommand.ExecuteNonQuery()
                        cnDB.Close()

                    Catch ex As Exception
                        'エラーが発生した場合
                        MessageBox.Show(ex.Message, "エラー通知")
                    Finally
                        'Connectionのクローズ
                        If daClient IsNot Nothing Then
                            daClient.Dispose()
                        End If

                    End Try

                End If

                ' The final Close of the shared connection, reached only on paths that did not
                ' Return.
                cnDB.Close()

            End If

        End With

    End Sub
    ''' <summary>
    ''' Checks the staff fields in a fixed order and stops at the first problem: it shows a message,
    ''' moves focus to a related control and returns False, and True means every check passed. It
    ''' checks only that fields are filled, not that numbers parse, so CInt and Int in 保存 can still
    ''' fail on text such as "abc".
    ''' </summary>
    Private Function DataCheck() As Boolean
        With 登録

            If .cbo資格.Text = "" Then
                MsgBox("「資格」が選択されていません", , "確認")
                .cbo資格.Select()
                Return False
            End If

            If .cbo勤務形態.Text = "" Then
                MsgBox("「勤務形態」が選択されていません", , "確認")
                .cbo勤務形態.Select()
                Return False
            End If

            If .txtスタッフ年齢.Text = "" Then
                MsgBox("「年齢」が記入されていません", , "確認")
                ' Focus goes to the age conversion button rather than to the age box.
                .btnサービス実施者年齢変換.Select()
                Return False
            End If

            ' Fails only when the home number is empty and the mobile number does not start with
            ' "0". A mobile number starting with "0" is enough on its own, and an empty mobile
            ' gives Left = "", which fails.
            If .txt実施者連絡先.Text = "" And Not Left(.txt携帯電話番号.Text, 1) = "0" Then
                MsgBox("「連絡先の自宅電話番号または携帯電話番号」が記入されていません", , "確認")
                .txt実施者連絡先.Select()
                Return False
            End If

            ' At least one workday box must be checked. The label receives the selection because
            ' there is no single day control to focus.
            If Not .chk出勤日月.Checked And Not .chk出勤日火.Checked And Not .chk出勤日水.Checked And _
                Not .chk出勤日木.Checked And Not .chk出勤日金.Checked And Not .chk出勤日土.Checked And Not .chk出勤日日.Checked Then
                MsgBox("「出勤日」が選択されていません", , "確認")
                .Label35.Select()
                Return False
            End If

            If .cbo実施年月.Text = "" Then
                MsgBox("「実施年月」が選択されていません", , "確認")
                .cbo実施年月.Select()
                Return False
            End If

            ' One pay type must be chosen; the three checks after this one require only the
            ' checked type's wage box to be non-empty.
            If Not .rdo時給.Checked And Not .rdo日給.Checked And Not .rdo月給.Checked Then
                MsgBox("「給与の種類」が選択されていません", , "確認")
                .rdo時給.Select()
                Return False
            End If

            If .rdo時給.Checked And .txt時給.Text = "" Then
                MsgBox("「時給金額」が記入されていません", , "確認")
                .txt時給.Select()
                Return False
            End If

            If .rdo日給.Checked And .txt日給.Text = "" Then
                MsgBox("「日給金額」が記入されていません", , "確認")
                .txt日給.Select()
                Return False
            End If

            If .rdo月給.Checked And .txt月給.Text = "" Then
                MsgBox("「月給金額」が記入されていません", , "確認")
                .txt月給.Select()
                Return False
            End If

            ' A start time without an end time fails. An end without a start, or two empty boxes,
            ' passes, and the four bands are checked the same way.
            If Not .txt勤務時間帯開始1.Text = "" And .txt勤務時間帯終了1.Text = "" Then
                MsgBox("「勤務時間帯1終了」が記入されていません", , "確認")
                .txt勤務時間帯終了1.Select()
                Return False
            End If

            If Not .txt勤務時間帯開始2.Text = "" And .txt勤務時間帯終了2.Text = "" Then
                MsgBox("「勤務時間帯2終了」が記入されていません", , "確認")
                .txt勤務時間帯終了2.Select()
                Return False
            End If

            If Not .txt勤務時間帯開始3.Text = "" And .txt勤務時間帯終了3.Text = "" Then
                MsgBox("「勤務時間帯3終了」が記入されていません", , "確認")
                .txt勤務時間帯終了3.Select()
                Return False
            End If

            If Not .txt勤務時間帯開始4.Text = "" And .txt勤務時間帯終了4.Text = "" Then
                MsgBox("「勤務時間帯4終了」が記入されていません", , "確認")
                .txt勤務時間帯終了4.Select()
                Return False
            End If

        End With
        ' Reached only when none of the checks above returned False.
        Return True
    End Function

End Module
