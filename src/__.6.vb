' Copies a chosen row of the 介護支援事業者 grid into the edit boxes, and saves the boxes to the database
' when Enter is pressed in the 担当 box. Clicking a grid cell fills the eight 介護支援事業者 text boxes.
' Pressing Enter first saves the 事業者登録 fields, but only when the first tab is selected. It then
' always saves the 介護支援事業者 fields. Each save counts matching rows first, then inserts when the
' count is zero and updates otherwise. After an insert into 介護支援事業者 the grid is reloaded from the
' table.
Imports System.Data.OleDb

Partial Public Class 登録
    Inherits System.Windows.Forms.Form

#Region "DOUBLE_CLICK"

    Private Sub 介護支援事業者DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles 介護支援事業者DataGridView.CellContentClick
        txt介護支援事業者整理番号.Text = 介護支援事業者DataGridView.CurrentRow.Cells(0).Value
        txt介護支援事業所番号.Text = 介護支援事業者DataGridView.CurrentRow.Cells(1).Value
        txt介護支援事業所名.Text = 介護支援事業者DataGridView.CurrentRow.Cells(2).Value
        txt介護支援事業者郵便番号.Text = 介護支援事業者DataGridView.CurrentRow.Cells(3).Value
        txt介護支援事業者住所.Text = 介護支援事業者DataGridView.CurrentRow.Cells(4).Value
        txt介護支援事業者連絡先.Text = 介護支援事業者DataGridView.CurrentRow.Cells(5).Value
        txt介護支援事業所担当.Text = 介護支援事業者DataGridView.CurrentRow.Cells(6).Value
        txtメールアドレス.Text = 介護支援事業者DataGridView.CurrentRow.Cells(7).Value
    End Sub
#End Region

#Region "新規登録"

    Private Sub txt介護支援事業所担当_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt介護支援事業所担当.KeyDown
        ' Only Enter saves. Every other key is passed on to the text box unchanged.
        If e.KeyCode = Keys.Enter Then
            Dim con As System.Data.OleDb.OleDbConnection
            con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            Dim cmd As System.Data.OleDb.OleDbCommand
            cmd = New OleDbCommand()

            If TabControl1.SelectedIndex = 0 Then
                Dim oda_new_shito As System.Data.OleDb.OleDbDataAdapter
                ' The row count decides between INSERT and UPDATE, keyed on the text of txt事業所番号.
                ' Fill opens and closes the closed connection by itself, so no Open call is needed
                ' here.
                oda_new_shito = New OleDbDataAdapter("SELECT COUNT(*) FROM 事業者登録 WHERE 居宅サービス事業所番号=?", con)
                oda_new_shito.SelectCommand.Parameters.AddWithValue("?", txt事業所番号.Text)
                Dim dt_new_shito As DataTable
                dt_new_shito = New DataTable

                oda_new_shito.Fill(dt_new_shito)

                If dt_new_shito.Rows(0)(0) = 0 Then
                    Try
                        con.Open()
                        ' OleDb binds "?" parameters by position, not by name. The nine
                        ' AddWithValue calls below must stay in the same order as the column list.
                        cmd = New OleDbCommand("INSERT INTO 事業者登録(居宅サービス事業所番号,居宅サービス事業者,郵便番号,所在地,連絡先,級地区分,サービス識別,給料支払日,メールアドレス) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?)", con)
                        cmd.Parameters.AddWithValue("?", txt事業所番号.Text)
                        cmd.Parameters.AddWithValue("?", txt事業所名.Text)
                        cmd.Parameters.AddWithValue("?", txt郵便番号.Text)
                        cmd.Parameters.AddWithValue("?", txt所在地.Text)
                        cmd.Parameters.AddWithValue("?", txt事業所連絡先.Text)
                        cmd.Parameters.AddWithValue("?", txt級地区分.Text)
                        cmd.Parameters.AddWithValue("?", cboサービス識別.Text)
                        cmd.Parameters.AddWithValue("?", txt給料支払日.Text)
                        cmd.Parameters.AddWithValue("?", txtEMail.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "エラー通知")
                    End Try
                Else
                    Try
                        con.Open()
                        ' The SET order is not the INSERT order, because メールアドレス comes before
                        ' 給料支払日 here. The parameters below follow this SET order, and the last
                        ' parameter feeds the WHERE clause.
                        cmd = New OleDbCommand("UPDATE 事業者登録 SET 居宅サービス事業所番号=?, 居宅サービス事業者=?, 郵便番号=?, 所在地=?, 連絡先=?, 級地区分=?, メールアドレス=?, 給料支払日=?, サービス識別=? WHERE 居宅サービス事業所番号=?", con)
                        cmd.Parameters.AddWithValue("?", txt事業所番号.Text)
                        cmd.Parameters.AddWithValue("?", txt事業所名.Text)
                        cmd.Parameters.AddWithValue("?", txt郵便番号.Text)
                        cmd.Parameters.AddWithValue("?", txt所在地.Text)
                        cmd.Parameters.AddWithValue("?", txt事業所連絡先.Text)
                        cmd.Parameters.AddWithValue("?", txt級地区分.Text)
                        cmd.Parameters.AddWithValue("?", txtEMail.Text)
                        cmd.Parameters.AddWithValue("?", txt給料支払日.Text)
                        cmd.Parameters.AddWithValue("?", cboサービス識別.Text)
                        cmd.Parameters.AddWithValue("?", txt事業所番号.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "エラー通知")
                    End Try
                End If
                ' Closing a connection that is already closed does nothing, so this call and the
                ' calls inside Try are harmless together. This one also covers the case where the
                ' Try was left by an exception.
                con.Close()
            End If

            ' This save runs whatever tab is selected, so pressing Enter on tab 0 writes to both
            ' tables.
            Dim oda_new_kaigo As System.Data.OleDb.OleDbDataAdapter
            oda_new_kaigo = New OleDbDataAdapter("SELECT COUNT(*) FROM 介護支援事業者 WHERE 事業所番号=?", con)
            ' Val reads the number at the start of the text, so "123a" gives 123 and "" gives 0. A
            ' blank box therefore looks for 事業所番号 = 0.
            oda_new_kaigo.SelectCommand.Parameters.AddWithValue("?", Val(txt介護支援事業所番号.Text))
            Dim dt_new_kaigo As DataTable
            dt_new_kaigo = New DataTable

            oda_new_kaigo.Fill(dt_new_kaigo)

            If dt_new_kaigo.Rows(0)(0) = 0 Then
                Try
                    con.Open()
                    cmd = New OleDbCommand("INSERT INTO 介護支援事業者(整理番号,事業所番号,事業所名,郵便番号,住所,連絡先,担当,メールアドレス) VALUES(?, ?, ?, ?, ?, ?, ?, ?)", con)      'INSERTコマンド
                    ' CStr(Val(...)) drops leading zeros and stray text, so "007" is stored as "7"
                    ' and "" as "0". 事業所番号 below is stored as the raw text.
                    cmd.Parameters.AddWithValue("?", CStr(Val(txt介護支援事業者整理番号.Text)))
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所番号.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所名.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者郵便番号.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者住所.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者連絡先.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所担当.Text)
                    cmd.Parameters.AddWithValue("?", txtメールアドレス.Text)
                    cmd.ExecuteNonQuery()
                    ' The success message appears only on insert. It sits after ExecuteNonQuery,
                    ' so a failed insert shows only the error box.
                    MsgBox("新規登録しました。", , "給与計算")
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "エラー通知")
                End Try
                con.Close()
                Dim oda_kaigo As System.Data.OleDb.OleDbDataAdapter
                ' The grid is reloaded only after an insert. Its columns feed the positional reads
                ' in the CellContentClick handler.
                oda_kaigo = New OleDbDataAdapter("SELECT * FROM 介護支援事業者", con)
                Dim dt_kaigo As DataTable
                dt_kaigo = New DataTable

                oda_kaigo.Fill(dt_kaigo)

                介護支援事業者DataGridView.DataSource = dt_kaigo
                介護支援事業者DataGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            Else
                Try
                    con.Open()
                    cmd = New OleDbCommand("UPDATE 介護支援事業者 SET 整理番号=?, 事業所番号=?, 事業所名=?, 郵便番号=?, 住所=?, 連絡先=?, 担当=?, メールアドレス=? WHERE 事業所番号=?", con)
                    cmd.Parameters.AddWithValue("?", CStr(Val(txt介護支援事業者整理番号.Text)))
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所番号.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所名.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者郵便番号.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者住所.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業者連絡先.Text)
                    cmd.Parameters.AddWithValue("?", txt介護支援事業所担当.Text)
                    cmd.Parameters.AddWithValue("?", txtメールアドレス.Text)
                    ' The WHERE value is numeric, from Val, while the SET value above is the raw
                    ' text. For "0123", the SET writes "0123" and the WHERE matches 123.
                    cmd.Parameters.AddWithValue("?", Val(txt介護支援事業所番号.Text))
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "エラー通知")
                End Try
                con.Close()
            End If
        End If
    End Sub

#End Region

End Class
