Imports System.Data.OleDb

''' <summary>
''' 表示したスタッフの勤怠を tblWorkOrderDetails に登録する。txt支給金額 は基本データと
''' 標準報酬の計算が読む。表示するたびに登録画面のスタッフの氏名と給与を出す。閉じても隠すだけなので、
''' 入力した支給金額は次に表示するまで残る。
''' </summary>
Public Class 勤怠データ
    Private 整理番号 As Double ' 表示したスタッフ: 登録画面が別の人に移っても、この人の行にする

    ''' <summary>
    ''' Handling VisibleChanged too means each Show after a Hide refreshes name, date and amount;
    ''' the Visible check skips the change raised by Hide.
    ''' </summary>
    Private Sub 勤怠データ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        lbl氏名.Text = 登録.txt実施者氏名.Text
        txt作業日付.Text = Today.ToString("yyyy/MM/dd")
        ' The amount is 月給 + 時給 + 日給 of that staff row, e.g. 200000 + 0 + 0 gives 200000; a null
        ' in any of them makes the sum null and the box empty, and with no matching row the box
        ' keeps its text.
        Dim da As New OleDbDataAdapter("SELECT 月給 + 時給 + 日給 FROM サービス実施者 WHERE 整理番号=?", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        整理番号 = Val(登録.txt実施者整理番号.Text)
        da.SelectCommand.Parameters.AddWithValue("?", 整理番号)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then txt支給金額.Text = dt.Rows(0)(0).ToString
    End Sub

    Private Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Parameters are positional, added in the column order of the INSERT.
        Dim cmd As New OleDbCommand("INSERT INTO tblWorkOrderDetails(WoID,作業日付,出勤時刻,退勤時刻,休憩時間,実施年月) VALUES(?, ?, ?, ?, ?, ?)", cn)
        cmd.Parameters.AddWithValue("?", 整理番号)
        cmd.Parameters.AddWithValue("?", txt作業日付.Text)
        cmd.Parameters.AddWithValue("?", txt出勤時刻.Text)
        cmd.Parameters.AddWithValue("?", txt退勤時刻.Text)
        ' Val turns an empty or non-numeric break time into 0.
        cmd.Parameters.AddWithValue("?", Val(txt休憩時間.Text))
        cmd.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        ' Open or insert failures are shown in a message box and not rethrown; Finally closes the
        ' connection either way.
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MsgBox("勤怠データを登録しました。", , "勤怠データ")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー通知")
        Finally
            cn.Close()
        End Try
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Hide()
    End Sub
End Class
