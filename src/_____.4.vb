Imports System.Data.OleDb

Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    Public Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", conn)
        Dim dt As New DataTable
        ' Fill opens and closes the connection itself; the table is loaded only so its stored
        ' numbers can bound the record number.
        da.Fill(dt)

        ' Val reads an empty or non-numeric box as 0, so the move goes to the first stored number.
        Dim n As Integer = Val(txt整理番号.Text)
        n = Val(dt.Compute("Min(整理番号)", "整理番号 > " & n).ToString)
        ' Next goes to the next stored 整理番号, so the numbers need not run 1 to the count. Past the
        ' last it stays on the last. An empty table gives 0.
        If n = 0 Then
            n = Val(dt.Compute("Max(整理番号)", "").ToString)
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

        Dim n As Integer = Val(txt整理番号.Text)
        n = Val(dt.Compute("Max(整理番号)", "整理番号 < " & n).ToString)
        ' Previous goes to the stored 整理番号 before; from the first it stays on the first, and with
        ' no staff the number is 1.
        If n < 1 Then
            n = IIf(dt.Rows.Count > 0, dt.Compute("Min(整理番号)", ""), 1)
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
        ' The first record is the lowest stored 整理番号; with no staff the number is 1.
        n = IIf(dt.Rows.Count > 0, dt.Compute("Min(整理番号)", ""), 1)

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
        ' The last record is the highest stored 整理番号. An empty table sets the number to 0.
        n = Val(dt.Compute("Max(整理番号)", "").ToString)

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
