' Backs a form for insurance premium deduction declarations, with ten rows of text boxes indexed 0
' to 9. The register button reads the declaration table joined to サービス実施者 and asks for Yes/No
' confirmation. It then either inserts rows through the form's typed dataset and table adapter, or
' overwrites existing rows by WoID with positional UPDATE commands. Each radio button handler
' covers a block of ten by position in サービス実施者: it calls RefreshData once per row from the block's
' start to the table's end, or reports that the block is empty.
Imports System.Data.OleDb
Imports PayrollAccountingTrial.給与計算体験版DBDataSet

Partial Public Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Gathers the ten on-screen rows into per-column arrays, so that index i in every array
    ''' belongs to the row whose controls end in i + 1. It then chooses between insert and update by
    ''' whether the join query returned any row. Both paths key a row by WoID = index + 1, so
    ''' on-screen row 1 maps to WoID 1 and row 10 to WoID 10.
    ''' </summary>
    Private Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click


        ' Arrays declared with (9) have ten slots, 0 through 9, matching the ten on-screen rows
        ' and the 0 To 9 bounds of both save loops.
        Dim 生命保険料(9), 一般生保(9), 介護医療(9), 個人年金(9), 旧個人年金(9) As System.Windows.Forms.TextBox
        Dim 損害保険料(9), 地震保険(9), 旧長期損害(9), 旧年長(9), 一般損(9) As System.Windows.Forms.TextBox
        Dim チ欄(9), 生命保険料控除額(9), 損害保険料控除額(9), 社会保険料控除額(9) As System.Windows.Forms.TextBox
        Dim 共済契約(9), 掛金(9), 共済制度(9) As System.Windows.Forms.TextBox
        'データベースに新規レコードを追加するコードを記述します。
        Dim objConnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの定義
        Dim objAdapter As New System.Data.OleDb.OleDbDataAdapter( _
        "SELECT サービス実施者.氏名, 保険料控除申告書.* FROM 保険料控除申告書 INNER JOIN サービス実施者 ON 保険料控除申告書.WoID = サービス実施者.整理番号; ", _
        objConnection)
        'データテーブルの定義
        Dim tableName As New System.Data.DataTable()
        'フィルで使用するデータセットのテーブルを定義
        objAdapter.Fill(tableName)

        ' メモ feeds column イ and 旧長期 feeds column ト, so the array names do not match the column
        ' letters. The mapping is fixed only by the assignments below and by the order of the
        ' UPDATE parameter list.
        Dim 氏名(9), メモ(9), 旧長期(9) As System.Windows.Forms.TextBox
        Dim i As Integer


        ' The typed row takes its schema from the form's dataset table, and it reaches the
        ' database only after it is added and the adapter's Update runs.
        Dim dtrNew As 給与計算体験版DBDataSet.保険料控除申告書Row


        ' intResult receives the MsgBox answer that is compared with vbYes and vbNo; a is the row
        ' index of the update loop.
        Dim intResult, a As Integer

        氏名(0) = txt氏名1
        氏名(1) = txt氏名2
        氏名(2) = txt氏名3
        氏名(3) = txt氏名4
        氏名(4) = txt氏名5
        氏名(5) = txt氏名6
        氏名(6) = txt氏名7
        氏名(7) = txt氏名8
        氏名(8) = txt氏名9
        氏名(9) = txt氏名10


        メモ(0) = txtイ1
        メモ(1) = txtイ2
        メモ(2) = txtイ3
        メモ(3) = txtイ4
        メモ(4) = txtイ5
        メモ(5) = txtイ6
        メモ(6) = txtイ7
        メモ(7) = txtイ8
        メモ(8) = txtイ9
        メモ(9) = txtイ10

        生命保険料(0) = txtロ1
        生命保険料(1) = txtロ2
        生命保険料(2) = txtロ3
        生命保険料(3) = txtロ4
        生命保険料(4) = txtロ5
        生命保険料(5) = txtロ6
        生命保険料(6) = txtロ7
        生命保険料(7) = txtロ8
        生命保険料(8) = txtロ9
        生命保険料(9) = txtロ10

        一般生保(0) = txtハ1
        一般生保(1) = txtハ2
        一般生保(2) = txtハ3
        一般生保(3) = txtハ4
        一般生保(4) = txtハ5
        一般生保(5) = txtハ6
        一般生保(6) = txtハ7
        一般生保(7) = txtハ8
        一般生保(8) = txtハ9
        一般生保(9) = txtハ10

        介護医療(0) = txtニ1
        介護医療(1) = txtニ2
        介護医療(2) = txtニ3
        介護医療(3) = txtニ4
        介護医療(4) = txtニ5
        介護医療(5) = txtニ6
        介護医療(6) = txtニ7
        介護医療(7) = txtニ8
        介護医療(8) = txtニ9
        介護医療(9) = txtニ10

        個人年金(0) = txtホ1
        個人年金(1) = txtホ2
        個人年金(2) = txtホ3
        個人年金(3) = txtホ4
        個人年金(4) = txtホ5
        個人年金(5) = txtホ6
        個人年金(6) = txtホ7
        個人年金(7) = txtホ8
        個人年金(8) = txtホ9
        個人年金(9) = txtホ10

        旧個人年金(0) = txtヘ1
        旧個人年金(1) = txtヘ2
        旧個人年金(2) = txtヘ3
        旧個人年金(3) = txtヘ4
        旧個人年金(4) = txtヘ5
        旧個人年金(5) = txtヘ6
        旧個人年金(6) = txtヘ7
        旧個人年金(7) = txtヘ8
        旧個人年金(8) = txtヘ9
        旧個人年金(9) = txtヘ10

        旧長期(0) = txtト1
        旧長期(1) = txtト2
        旧長期(2) = txtト3
        旧長期(3) = txtト4
        旧長期(4) = txtト5
        旧長期(5) = txtト6
        旧長期(6) = txtト7
        旧長期(7) = txtト8
        旧長期(8) = txtト9
        旧長期(9) = txtト10

        チ欄(0) = txtチ1
        チ欄(1) = txtチ2
        チ欄(2) = txtチ3
        チ欄(3) = txtチ4
        チ欄(4) = txtチ5
        チ欄(5) = txtチ6
        チ欄(6) = txtチ7
        チ欄(7) = txtチ8
        チ欄(8) = txtチ9
        チ欄(9) = txtチ10

        生命保険料控除額(0) = txt生命保険料控除額1
        生命保険料控除額(1) = txt生命保険料控除額2
        生命保険料控除額(2) = txt生命保険料控除額3
        生命保険料控除額(3) = txt生命保険料控除額4
        生命保険料控除額(4) = txt生命保険料控除額5
        生命保険料控除額(5) = txt生命保険料控除額6
        生命保険料控除額(6) = txt生命保険料控除額7
        生命保険料控除額(7) = txt生命保険料控除額8
        生命保険料控除額(8) = txt生命保険料控除額9
        生命保険料控除額(9) = txt生命保険料控除額10

        損害保険料(0) = txtA1
        損害保険料(1) = txtA2
        損害保険料(2) = txtA3
        損害保険料(3) = txtA4
        損害保険料(4) = txtA5
        損害保険料(5) = txtA6
        損害保険料(6) = txtA7
        損害保険料(7) = txtA8
        損害保険料(8) = txtA9
        損害保険料(9) = txtA10

        地震保険(0) = txtB1
        地震保険(1) = txtB2
        地震保険(2) = txtB3
        地震保険(3) = txtB4
        地震保険(4) = txtB5
        地震保険(5) = txtB6
        地震保険(6) = txtB7
        地震保険(7) = txtB8
        地震保険(8) = txtB9
        地震保険(9) = txtB10

        旧年長(0) = txtC1
        旧年長(1) = txtC2
        旧年長(2) = txtC3
        旧年長(3) = txtC4
        旧年長(4) = txtC5
        旧年長(5) = txtC6
        旧年長(6) = txtC7
        旧年長(7) = txtC8
        旧年長(8) = txtC9
        旧年長(9) = txtC10

        一般損(0) = txtD1
        一般損(1) = txtD2
        一般損(2) = txtD3
        一般損(3) = txtD4
        一般損(4) = txtD5
        一般損(5) = txtD6
        一般損(6) = txtD7
        一般損(7) = txtD8
        一般損(8) = txtD9
        一般損(9) = txtD10

        旧長期損害(0) = txtE1
        旧長期損害(1) = txtE2
        旧長期損害(2) = txtE3
        旧長期損害(3) = txtE4
        旧長期損害(4) = txtE5
        旧長期損害(5) = txtE6
        旧長期損害(6) = txtE7
        旧長期損害(7) = txtE8
        旧長期損害(8) = txtE9
        旧長期損害(9) = txtE10


        損害保険料控除額(0) = txt損害保険料控除額1
        損害保険料控除額(1) = txt損害保険料控除額2
        損害保険料控除額(2) = txt損害保険料控除額3
        損害保険料控除額(3) = txt損害保険料控除額4
        損害保険料控除額(4) = txt損害保険料控除額5
        損害保険料控除額(5) = txt損害保険料控除額6
        損害保険料控除額(6) = txt損害保険料控除額7
        損害保険料控除額(7) = txt損害保険料控除額8
        損害保険料控除額(8) = txt損害保険料控除額9
        損害保険料控除額(9) = txt損害保険料控除額10

        社会保険料控除額(0) = txt社会保険料控除額1
        社会保険料控除額(1) = txt社会保険料控除額2
        社会保険料控除額(2) = txt社会保険料控除額3
        社会保険料控除額(3) = txt社会保険料控除額4
        社会保険料控除額(4) = txt社会保険料控除額5
        社会保険料控除額(5) = txt社会保険料控除額6
        社会保険料控除額(6) = txt社会保険料控除額7
        社会保険料控除額(7) = txt社会保険料控除額8
        社会保険料控除額(8) = txt社会保険料控除額9
        社会保険料控除額(9) = txt社会保険料控除額10

        共済契約(0) = txt共済協約1
        共済契約(1) = txt共済協約2
        共済契約(2) = txt共済協約3
        共済契約(3) = txt共済協約4
        共済契約(4) = txt共済協約5
        共済契約(5) = txt共済協約6
        共済契約(6) = txt共済協約7
        共済契約(7) = txt共済協約8
        共済契約(8) = txt共済協約9
        共済契約(9) = txt共済協約10

        掛金(0) = txt掛金1
        掛金(1) = txt掛金2
        掛金(2) = txt掛金3
        掛金(3) = txt掛金4
        掛金(4) = txt掛金5
        掛金(5) = txt掛金6
        掛金(6) = txt掛金7
        掛金(7) = txt掛金8
        掛金(8) = txt掛金9
        掛金(9) = txt掛金10

        共済制度(0) = txt共済制度1
        共済制度(1) = txt共済制度2
        共済制度(2) = txt共済制度3
        共済制度(3) = txt共済制度4
        共済制度(4) = txt共済制度5
        共済制度(5) = txt共済制度6
        共済制度(6) = txt共済制度7
        共済制度(7) = txt共済制度8
        共済制度(8) = txt共済制度9
        共済制度(9) = txt共済制度10


        ' The count comes from an inner join, so declaration rows whose WoID has no matching
        ' サービス実施者.整理番号 do not count here. Only when no joined row exists are the named rows
        ' inserted; otherwise the update path runs.
        If tableName.Rows.Count = 0 Then
            ' A No answer matches no Case, so nothing is written.
            intResult = MsgBox("新規レコードとして登録します。", MsgBoxStyle.YesNo, "新規登録")
            Select Case intResult
                Case vbYes
                    ' The row for index 0 is created before the loop. Later passes create a fresh
                    ' row because a DataRow can be added to a table only once.
                    dtrNew = Me.給与計算体験版DBDataSet.保険料控除申告書.New保険料控除申告書Row
                    Try
                        For i = 0 To 9
                            ' Stops at the first empty name box, so rows after a gap are never
                            ' inserted. With names in rows 1, 2 and 4, only WoID 1 and 2 are
                            ' written.
                            If 氏名(i).Text = "" Then Exit For
                            If i > 0 Then
                                dtrNew = Me.給与計算体験版DBDataSet.保険料控除申告書.New保険料控除申告書Row
                            End If
                            dtrNew.WoID = i + 1
                            ' CInt throws on blank or non-numeric text, such as an empty amount
                            ' box, which jumps to the Catch. Every amount box of a named row
                            ' therefore needs a number.
                            dtrNew.イ = CInt(メモ(i).Text)
                            dtrNew.ロ = CInt(生命保険料(i).Text)
                            dtrNew.ハ = CInt(一般生保(i).Text)
                            dtrNew.ニ = CInt(介護医療(i).Text)
                            dtrNew.ホ = CInt(個人年金(i).Text)
                            dtrNew.ヘ = CInt(旧個人年金(i).Text)
                            dtrNew.ト = CInt(旧長期(i).Text)
                            dtrNew.チ = CInt(チ欄(i).Text)
                            dtrNew.生保控除額 = CInt(生命保険料控除額(i).Text)

                            dtrNew.A = CInt(損害保険料(i).Text)
                            dtrNew.B = CInt(地震保険(i).Text)
                            dtrNew.C = CInt(旧年長(i).Text)
                            dtrNew.D = CInt(一般損(i).Text)
                            dtrNew.E = CInt(旧長期損害(i).Text)
                            dtrNew.損保控除額 = CInt(損害保険料控除額(i).Text)

                            dtrNew.社会保険料控除 = CInt(社会保険料控除額(i).Text)
                            dtrNew.中小企業事業団の共済契約 = CInt(共済契約(i).Text)
                            dtrNew.個人年金加入者掛金 = CInt(掛金(i).Text)
                            dtrNew.心身障害者扶養共済制度に基づく契約 = CInt(共済制度(i).Text)

                            ' Update runs after each Add, so each row is stored before the next
                            ' one is built. If row 3 fails to convert, rows 1 and 2 are already in
                            ' the database.
                            Me.給与計算体験版DBDataSet.保険料控除申告書.Add保険料控除申告書Row(dtrNew)
                            保険料控除申告書TableAdapter.Update(Me.給与計算体験版DBDataSet.保険料控除申告書)
                        Next
                    Catch exThrown As System.Exception
                        ' Shows the exception text with the form's caption as the title and leaves
                        ' the handler without touching later rows.
                        MsgBox(exThrown.Message, MsgBoxStyle.OkOnly, Text)
                        Exit Sub
                    End Try
            End Select
        Else
            intResult = MsgBox("データを更新します。", MsgBoxStyle.YesNo, "更新")
            Select Case intResult
                Case vbYes
                    ' The commands use a separate connection, and Using closes it even when an
                    ' exception is caught below.
                    Using objUpdateConnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                        Try
                            Dim objCmd As System.Data.OleDb.OleDbCommand
                            objCmd = objUpdateConnection.CreateCommand()
                            objUpdateConnection.Open()

                            ' Unlike the insert path, all ten rows are sent whatever the name
                            ' boxes hold. A WHERE clause that matches no WoID simply affects zero
                            ' rows.
                            For a = 0 To 9
                                ' WoID is joined onto the text from the integer loop index, so a =
                                ' 4 gives "WHERE WoID =5".
                                objCmd.CommandText = "UPDATE 保険料控除申告書 SET " & _
                                                                        "イ = ?, ロ = ?, ハ = ?, ニ = ?, ホ = ?, ヘ = ?, ト = ?, チ = ?, 生保控除額 = ?, " & _
                                                                        "A = ?, B = ?, C = ?, D = ?, E = ?, 損保控除額 = ?, " & _
                                                                        "社会保険料控除 = ?, 中小企業事業団の共済契約 = ?, 個人年金加入者掛金 = ?, " & _
                                                                        "心身障害者扶養共済制度に基づく契約 = ?" & _
                                                                        " WHERE WoID =" & (a + 1)
                                ' The previous row's parameters must be cleared first, or the
                                ' second pass would carry 38 values for 19 placeholders.
                                objCmd.Parameters.Clear()
                                ' OLE DB ? placeholders bind by position, not by name, so this
                                ' array must follow the SET list exactly, from メモ for イ through
                                ' 共済制度 for the last column.
                                For Each box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() { _
                                        メモ(a), 生命保険料(a), 一般生保(a), 介護医療(a), 個人年金(a), 旧個人年金(a), 旧長期(a), チ欄(a), 生命保険料控除額(a), _
                                        損害保険料(a), 地震保険(a), 旧年長(a), 一般損(a), 旧長期損害(a), 損害保険料控除額(a), _
                                        社会保険料控除額(a), 共済契約(a), 掛金(a), 共済制度(a)}
                                    ' Values are passed as strings, and converting them to the
                                    ' column types is left to the provider.
                                    objCmd.Parameters.AddWithValue("?", box.Text)
                                Next
                                ' Each row runs as its own statement with no transaction. An error
                                ' on row 6 leaves rows 1 to 5 updated and skips rows 6 to 10.
                                objCmd.ExecuteNonQuery()
                            Next

                        Catch exThrown As System.Exception

                            ' Shows the failure message with the exception text after a blank
                            ' line; unlike the insert path, no title is given.
                            MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & exThrown.Message)

                        End Try
                    End Using
                ' A No answer leaves the database as it is.
                Case vbNo  '更新キャンセル時、処理を抜ける
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Show opens the checklist without blocking, so this form stays usable while the checklist is
    ''' open.
    ''' </summary>
    Private Sub cmdチェックリスト_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdチェックリスト.Click

        保険料控除関係チェックリスト.Show()


    End Sub

    ''' <summary>
    ''' Loads every サービス実施者 row only to count them; Fill opens and closes the connection itself.
    ''' With more than 10 rows, it calls RefreshData once for each index from 10 to Count - 1, so 25
    ''' rows give 15 calls. The index i is not passed to RefreshData.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 10 Then
            For i = 10 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            ' Reached when サービス実施者 has 10 rows or fewer.
            MsgBox("11～20の範囲に該当する人はいません。", , "該当者")

        End If

    End Sub

    ''' <summary>
    ''' Same pattern with the block starting at index 20: 25 rows give 5 RefreshData calls, while 20
    ''' rows give the message.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 20 Then
            For i = 20 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("21～30の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 30: 35 rows give 5 calls, while 30 or fewer give the message.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 30 Then
            For i = 30 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("31～40の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 40: 41 rows give a single call, while 40 or fewer give the message.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 40 Then
            For i = 40 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("41～50の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 50: 60 rows give 10 calls, while 50 or fewer give the message.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 50 Then
            For i = 50 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("51～60の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 60; the threshold and the start index must stay equal, or the loop
    ''' would start past the last row or skip the message.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 60 Then
            For i = 60 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("61～70の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 70: 75 rows give 5 calls, while 70 or fewer give the message.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 70 Then
            For i = 70 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("71～80の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Same pattern from index 80: 90 rows give 10 calls, while 80 or fewer give the message.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 80 Then
            For i = 80 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("81～90の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub

    ''' <summary>
    ''' Last block, starting at index 90. Only the lower bound is fixed, so 120 rows give 30 calls,
    ''' not 10.
    ''' </summary>
    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click

        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim objAdapter As New OleDbDataAdapter("SELECT * FROM サービス実施者 ", objConnection)

        Dim tableName As New DataTable()
        Dim i As Integer
        objAdapter.Fill(tableName)

        If tableName.Rows.Count > 90 Then
            For i = 90 To tableName.Rows.Count - 1


                RefreshData()

            Next
        Else
            MsgBox("91～100の範囲に該当する人はいません。", , "該当者")

        End If
    End Sub
End Class
