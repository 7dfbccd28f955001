''' <summary>
''' Saves the housing-loan deduction settings entered on 年末調整関連 to the 住宅借入金特別控除 table, inserting
''' when no row has the entered 適用年度 and updating that year's row otherwise.
''' </summary>
Module 住宅借入金等特別控除

    '登録
    Public Sub 登録()

        ' Jet OLE DB connection to a fixed .mdb path, used here only by the adapter for the year
        ' check. The UPDATE branch opens its own connection, CN2.
        Dim CN As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Fill opens and closes CN itself, and all rows are loaded only so they can be searched
        ' for the year here.
        Dim MyAdapter As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 住宅借入金特別控除", CN)
        ' A snapshot of the table taken before any dialog, separate from the typed dataset on
        ' 年末調整関連. Inserting through that dataset does not change this table.
        Dim MyTable As New DataTable
        ' Holds the MsgBoxResult from the Yes/No dialog, not a count of rows.
        Dim レコード数 As Integer 'レコードのチェック

        ' No Try surrounds this call, so a failure here (such as a missing database file) goes up
        ' to whatever called 登録, before any dialog is shown.
        MyAdapter.Fill(MyTable)

        ' A year with no existing row leads to an insert. A year that already has a row sends the
        ' save to the UPDATE branch.
        If Not 該当年度あり(MyTable, 年末調整関連.住宅借入金関連適用年度.Text) Then

            レコード数 = MsgBox("新規レコードとして登録します。", MsgBoxStyle.YesNo, "新規登録")

            ' Only Yes has a Case. Answering No leaves the Select without saving anything or
            ' showing any message.
            Select Case レコード数

                '新規レコードとして登録する

                Case MsgBoxResult.Yes

                    ' Inside this block every leading dot refers to the form 年末調整関連: its text
                    ' boxes, its typed dataset and its table adapter.
                    With 年末調整関連

                        ' The new row is detached until Add is called below. If any assignment
                        ' throws first, the typed table stays unchanged.
                        Dim MyRow As 給与計算体験版DBDataSet.住宅借入金特別控除Row = .給与計算体験版DBDataSet.住宅借入金特別控除.New住宅借入金特別控除Row

                        ' Each assignment hands a box's Text to a typed column. Where a column is
                        ' not a string, the text is converted implicitly, and text that cannot be
                        ' converted throws here and is reported by the Catch.
                        Try

                            '日付
                            MyRow.居住の用に供した日1_1 = .居住の用に供した日1_1.Text
                            ' The dates come in _1/_2 pairs for indices 1 to 11, 22 fields in all.
                            ' The UPDATE branch binds the same 22 fields in the same order.
                            MyRow.居住の用に供した日1_2 = .居住の用に供した日1_2.Text
                            MyRow.居住の用に供した日2_1 = .居住の用に供した日2_1.Text
                            MyRow.居住の用に供した日2_2 = .居住の用に供した日2_2.Text
                            MyRow.居住の用に供した日3_1 = .居住の用に供した日3_1.Text
                            MyRow.居住の用に供した日3_2 = .居住の用に供した日3_2.Text
                            MyRow.居住の用に供した日4_1 = .居住の用に供した日4_1.Text
                            MyRow.居住の用に供した日4_2 = .居住の用に供した日4_2.Text
                            MyRow.居住の用に供した日5_1 = .居住の用に供した日5_1.Text
                            MyRow.居住の用に供した日5_2 = .居住の用に供した日5_2.Text
                            MyRow.居住の用に供した日6_1 = .居住の用に供した日6_1.Text
                            MyRow.居住の用に供した日6_2 = .居住の用に供した日6_2.Text
                            MyRow.居住の用に供した日7_1 = .居住の用に供した日7_1.Text
                            MyRow.居住の用に供した日7_2 = .居住の用に供した日7_2.Text
                            MyRow.居住の用に供した日8_1 = .居住の用に供した日8_1.Text
                            MyRow.居住の用に供した日8_2 = .居住の用に供した日8_2.Text
                            MyRow.居住の用に供した日9_1 = .居住の用に供した日9_1.Text
                            MyRow.居住の用に供した日9_2 = .居住の用に供した日9_2.Text
                            MyRow.居住の用に供した日10_1 = .居住の用に供した日10_1.Text
                            MyRow.居住の用に供した日10_2 = .居住の用に供した日10_2.Text
                            MyRow.居住の用に供した日11_1 = .居住の用に供した日11_1.Text
                            MyRow.居住の用に供した日11_2 = .居住の用に供した日11_2.Text

                            '控除率
                            MyRow.控除率1 = .控除率1.Text
                            ' Rates 1 to 21 are passed as the raw box text here, whereas the
                            ' UPDATE branch converts each one with Val first.
                            MyRow.控除率2 = .控除率2.Text
                            MyRow.控除率3 = .控除率3.Text
                            MyRow.控除率4 = .控除率4.Text
                            MyRow.控除率5 = .控除率5.Text
                            MyRow.控除率6 = .控除率6.Text
                            MyRow.控除率7 = .控除率7.Text
                            MyRow.控除率8 = .控除率8.Text
                            MyRow.控除率9 = .控除率9.Text
                            MyRow.控除率10 = .控除率10.Text
                            MyRow.控除率11 = .控除率11.Text
                            MyRow.控除率12 = .控除率12.Text
                            MyRow.控除率13 = .控除率13.Text
                            MyRow.控除率14 = .控除率14.Text
                            MyRow.控除率15 = .控除率15.Text
                            MyRow.控除率16 = .控除率16.Text
                            MyRow.控除率17 = .控除率17.Text
                            MyRow.控除率18 = .控除率18.Text
                            MyRow.控除率19 = .控除率19.Text
                            MyRow.控除率20 = .控除率20.Text
                            MyRow.控除率21 = .控除率21.Text

                            '控除限度額
                            MyRow.控除限度額1 = .控除限度額1.Text
                            ' The limit amounts also go in as raw text, commas included. The
                            ' UPDATE branch strips commas and applies Val.
                            MyRow.控除限度額2 = .控除限度額2.Text
                            MyRow.控除限度額3 = .控除限度額3.Text
                            MyRow.控除限度額4 = .控除限度額4.Text
                            MyRow.控除限度額5 = .控除限度額5.Text
                            MyRow.控除限度額6 = .控除限度額6.Text
                            MyRow.控除限度額7 = .控除限度額7.Text
                            MyRow.控除限度額8 = .控除限度額8.Text
                            MyRow.控除限度額9 = .控除限度額9.Text
                            MyRow.控除限度額10 = .控除限度額10.Text
                            MyRow.控除限度額11 = .控除限度額11.Text
                            MyRow.控除限度額12 = .控除限度額12.Text
                            MyRow.控除限度額13 = .控除限度額13.Text
                            MyRow.控除限度額14 = .控除限度額14.Text
                            MyRow.控除限度額15 = .控除限度額15.Text
                            MyRow.控除限度額16 = .控除限度額16.Text
                            MyRow.控除限度額17 = .控除限度額17.Text
                            MyRow.控除限度額18 = .控除限度額18.Text
                            MyRow.控除限度額19 = .控除限度額19.Text
                            MyRow.控除限度額20 = .控除限度額20.Text
                            MyRow.控除限度額21 = .控除限度額21.Text

                            '適用年度
                            MyRow.適用年度 = .住宅借入金関連適用年度.Text


                            ' Add marks the row as Added, and the Update call on the next line
                            ' turns that state into an INSERT. Calling Update before Add would
                            ' send nothing for this row.
                            .給与計算体験版DBDataSet.住宅借入金特別控除.Add住宅借入金特別控除Row(MyRow)
                            ' Update writes every pending change in this typed DataTable, not only
                            ' the new row, so edits already pending there are saved at the same
                            ' time.
                            .住宅借入金特別控除TableAdapter.Update(.給与計算体験版DBDataSet.住宅借入金特別控除)

                        Catch ex As Exception

                            ' Inside the With block, .Text is the form's caption, used as the
                            ' title of the message box.
                            MsgBox(ex.Message, , .Text)

                            ' If Add succeeded and Update then failed, the row stays in the typed
                            ' table as Added. A later Update on that table would try to insert it
                            ' again.
                            Exit Sub

                        End Try
                    End With

            End Select

        Else

            '更新

            With 年末調整関連


                '書式・・・UPDATE テーブル名 SET 列名1=更新する値1, 列名2=更新する値2・・WHERE 列名4=値

                Using CN2 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    ' One Try covers opening, building and executing the command. Whatever fails,
                    ' the message is shown and End Using still closes CN2.
                    Try
                        Dim cmd As System.Data.OleDb.OleDbCommand
                        cmd = CN2.CreateCommand()

                        ' The connection has to be open before ExecuteNonQuery. Creating the
                        ' command earlier does not need an open connection.
                        CN2.Open()

                        ' OLE DB binds ? markers by position and ignores parameter names. The
                        ' AddWithValue calls below must therefore follow this SET list exactly: 22
                        ' dates, 21 rates and 21 limits, then the year for the WHERE marker, 65
                        ' values in all.
                        cmd.CommandText = _
"UPDATE 住宅借入金特別控除 SET" & _
" 居住の用に供した日1_1 = ?" & _
", 居住の用に供した日1_2 = ?" & _
", 居住の用に供した日2_1 = ?" & _
", 居住の用に供した日2_2 = ?" & _
", 居住の用に供した日3_1 = ?" & _
", 居住の用に供した日3_2 = ?" & _
", 居住の用に供した日4_1 = ?" & _
", 居住の用に供した日4_2 = ?" & _
", 居住の用に供した日5_1 = ?" & _
", 居住の用に供した日5_2 = ?" & _
", 居住の用に供した日6_1 = ?" & _
", 居住の用に供した日6_2 = ?" & _
", 居住の用に供した日7_1 = ?" & _
", 居住の用に供した日7_2 = ?" & _
", 居住の用に供した日8_1 = ?" & _
", 居住の用に供した日8_2 = ?" & _
", 居住の用に供した日9_1 = ?" & _
", 居住の用に供した日9_2 = ?" & _
", 居住の用に供した日10_1 = ?" & _
", 居住の用に供した日10_2 = ?" & _
", 居住の用に供した日11_1 = ?" & _
", 居住の用に供した日11_2 = ?" & _
", 控除率1 = ?" & _
", 控除率2 = ?" & _
", 控除率3 = ?" & _
", 控除率4 = ?" & _
", 控除率5 = ?" & _
", 控除率6 = ?" & _
", 控除率7 = ?" & _
", 控除率8 = ?" & _
", 控除率9 = ?" & _
", 控除率10 = ?" & _
", 控除率11 = ?" & _
", 控除率12 = ?" & _
", 控除率13 = ?" & _
", 控除率14 = ?" & _
", 控除率15 = ?" & _
", 控除率16 = ?" & _
", 控除率17 = ?" & _
", 控除率18 = ?" & _
", 控除率19 = ?" & _
", 控除率20 = ?" & _
", 控除率21 = ?" & _
", 控除限度額1 = ?" & _
", 控除限度額2 = ?" & _
", 控除限度額3 = ?" & _
", 控除限度額4 = ?" & _
", 控除限度額5 = ?" & _
", 控除限度額6 = ?" & _
", 控除限度額7 = ?" & _
", 控除限度額8 = ?" & _
", 控除限度額9 = ?" & _
", 控除限度額10 = ?" & _
", 控除限度額11 = ?" & _
", 控除限度額12 = ?" & _
", 控除限度額13 = ?" & _
", 控除限度額14 = ?" & _
", 控除限度額15 = ?" & _
", 控除限度額16 = ?" & _
", 控除限度額17 = ?" & _
", 控除限度額18 = ?" & _
", 控除限度額19 = ?" & _
", 控除限度額20 = ?" & _
", 控除限度額21 = ?" & _
"  WHERE 適用年度 = ?"

                        ' Dates are passed as strings, and the provider converts them to the
                        ' column type when the command runs.
                        cmd.Parameters.AddWithValue("@居住の用に供した日1_1", .居住の用に供した日1_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日1_2", .居住の用に供した日1_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日2_1", .居住の用に供した日2_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日2_2", .居住の用に供した日2_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日3_1", .居住の用に供した日3_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日3_2", .居住の用に供した日3_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日4_1", .居住の用に供した日4_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日4_2", .居住の用に供した日4_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日5_1", .居住の用に供した日5_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日5_2", .居住の用に供した日5_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日6_1", .居住の用に供した日6_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日6_2", .居住の用に供した日6_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日7_1", .居住の用に供した日7_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日7_2", .居住の用に供した日7_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日8_1", .居住の用に供した日8_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日8_2", .居住の用に供した日8_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日9_1", .居住の用に供した日9_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日9_2", .居住の用に供した日9_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日10_1", .居住の用に供した日10_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日10_2", .居住の用に供した日10_2.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日11_1", .居住の用に供した日11_1.Text)
                        cmd.Parameters.AddWithValue("@居住の用に供した日11_2", .居住の用に供した日11_2.Text)
                        ' Val reads the leading numeric part of the text and returns a Double. For
                        ' example, "0.01" becomes 0.01 and an empty box becomes 0, so an empty
                        ' rate is stored as 0.
                        cmd.Parameters.AddWithValue("@控除率1", Val(.控除率1.Text))
                        cmd.Parameters.AddWithValue("@控除率2", Val(.控除率2.Text))
                        cmd.Parameters.AddWithValue("@控除率3", Val(.控除率3.Text))
                        cmd.Parameters.AddWithValue("@控除率4", Val(.控除率4.Text))
                        cmd.Parameters.AddWithValue("@控除率5", Val(.控除率5.Text))
                        cmd.Parameters.AddWithValue("@控除率6", Val(.控除率6.Text))
                        cmd.Parameters.AddWithValue("@控除率7", Val(.控除率7.Text))
                        cmd.Parameters.AddWithValue("@控除率8", Val(.控除率8.Text))
                        cmd.Parameters.AddWithValue("@控除率9", Val(.控除率9.Text))
                        cmd.Parameters.AddWithValue("@控除率10", Val(.控除率10.Text))
                        cmd.Parameters.AddWithValue("@控除率11", Val(.控除率11.Text))
                        cmd.Parameters.AddWithValue("@控除率12", Val(.控除率12.Text))
                        cmd.Parameters.AddWithValue("@控除率13", Val(.控除率13.Text))
                        cmd.Parameters.AddWithValue("@控除率14", Val(.控除率14.Text))
                        cmd.Parameters.AddWithValue("@控除率15", Val(.控除率15.Text))
                        cmd.Parameters.AddWithValue("@控除率16", Val(.控除率16.Text))
                        cmd.Parameters.AddWithValue("@控除率17", Val(.控除率17.Text))
                        cmd.Parameters.AddWithValue("@控除率18", Val(.控除率18.Text))
                        cmd.Parameters.AddWithValue("@控除率19", Val(.控除率19.Text))
                        cmd.Parameters.AddWithValue("@控除率20", Val(.控除率20.Text))
                        cmd.Parameters.AddWithValue("@控除率21", Val(.控除率21.Text))
                        ' Val stops reading at a comma, so the separators are removed first.
                        ' "4,000,000" becomes "4000000" and then 4000000, while Val("4,000,000")
                        ' alone would give 4.
                        cmd.Parameters.AddWithValue("@控除限度額1", Val(.控除限度額1.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額2", Val(.控除限度額2.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額3", Val(.控除限度額3.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額4", Val(.控除限度額4.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額5", Val(.控除限度額5.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額6", Val(.控除限度額6.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額7", Val(.控除限度額7.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額8", Val(.控除限度額8.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額9", Val(.控除限度額9.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額10", Val(.控除限度額10.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額11", Val(.控除限度額11.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額12", Val(.控除限度額12.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額13", Val(.控除限度額13.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額14", Val(.控除限度額14.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額15", Val(.控除限度額15.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額16", Val(.控除限度額16.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額17", Val(.控除限度額17.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額18", Val(.控除限度額18.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額19", Val(.控除限度額19.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額20", Val(.控除限度額20.Text.Replace(",", "")))
                        cmd.Parameters.AddWithValue("@控除限度額21", Val(.控除限度額21.Text.Replace(",", "")))
                        ' The year is bound last because it fills the WHERE marker. Only rows
                        ' whose 適用年度 equals this text are changed.
                        cmd.Parameters.AddWithValue("@適用年度", .住宅借入金関連適用年度.Text)


                        ' If no row matches the year, this call finishes without an error and
                        ' changes nothing.
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        ' Unlike the insert branch, this message has no caption. The failure note
                        ' comes first, then a blank line, then the exception text.
                        MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                    End Try
                End Using
            End With

        End If

    End Sub

    ''' <summary>
    ''' Scans every row in order and compares the 適用年度 value, turned into a string, with the entered
    ''' year by exact string equality, with no trimming. For example, "2020 " does not match a
    ''' stored 2020, so that entry would go down the insert path.
    ''' </summary>
    Private Function 該当年度あり(ByVal 表 As DataTable, ByVal 年度 As String) As Boolean
        For Each 行 As DataRow In 表.Rows
            ' Returns at the first match, so several rows sharing a year still count as a single
            ' true.
            If Convert.ToString(行("適用年度")) = 年度 Then Return True
        Next
        ' An empty table, or one with no matching year, returns False, which sends 登録 down the
        ' insert path.
        Return False
    End Function
End Module
