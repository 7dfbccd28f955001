Imports System.Data.OleDb

Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    Public Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", conn)
        Dim dt As New DataTable
        ' Fill opens and closes the connection itself; the table is loaded only so its row count
        ' can bound the record number.
        da.Fill(dt)

        ' CInt throws if the field is empty or not numeric.
        Dim n As Integer = CInt(txt整理番号.Text)
        n += 1
        ' The row count is treated as the highest 整理番号. With 5 rows, Next from 5 stays at 5. An
        ' empty table gives 0.
        If n > dt.Rows.Count Then
            n = dt.Rows.Count
        End If

        txt整理番号.Text = CStr(n)

        ' All four remuneration fields are cleared before the recalculation calls below.
        txt健康保険標準報酬月額.Text = ""
        txt健康保険標準報酬日額.Text = ""
        txt厚生年金保険標準報酬月額.Text = ""
        txt厚生年金保険標準報酬日額.Text = ""
        健康保険標準報酬.月額()
        健康保険.標準報酬月額()
        厚生年金.標準報酬月額()
        ' The screen is refreshed last, after the recalculation.
        Form_Current()
    End Sub

    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", conn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim n As Integer = CInt(txt整理番号.Text)
        n -= 1
        ' Record numbers start at 1, so Previous from 1 stays at 1.
        If n < 1 Then
            n = 1
        End If

        txt整理番号.Text = CStr(n)

        txt健康保険標準報酬月額.Text = ""
        txt健康保険標準報酬日額.Text = ""
        txt厚生年金保険標準報酬月額.Text = ""
        txt厚生年金保険標準報酬日額.Text = ""
        健康保険標準報酬.月額()
        健康保険.標準報酬月額()
        厚生年金.標準報酬月額()
        Form_Current()
    End Sub

    Public Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", conn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim n As Integer
        n = 1

        txt整理番号.Text = CStr(n)

        txt健康保険標準報酬月額.Text = ""
        txt健康保険標準報酬日額.Text = ""
        txt厚生年金保険標準報酬月額.Text = ""
        txt厚生年金保険標準報酬日額.Text = ""
        健康保険.標準報酬月額()
        健康保険.標準報酬日額()
        厚生年金.標準報酬月額()
        Form_Current()
    End Sub

    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", conn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim n As Integer
        ' An empty table sets the number to 0.
        n = dt.Rows.Count

        txt整理番号.Text = CStr(n)

        txt健康保険標準報酬月額.Text = ""
        txt健康保険標準報酬日額.Text = ""
        txt厚生年金保険標準報酬月額.Text = ""
        txt厚生年金保険標準報酬日額.Text = ""
        健康保険.標準報酬月額()
        健康保険.標準報酬日額()
        厚生年金.標準報酬月額()
        Form_Current()
    End Sub

End Class
