Imports System.Data.OleDb
Partial Public Class 給与関連
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 給与計算に使う保険料率 (%) を 給与賞与年調関連 から読んで表示する。
    ''' 賞与一覧表はこの画面を開かずに率を読むので、作るときに読む。
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Fill opens and closes this connection itself.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The four rates come from the first row of 給与賞与年調関連; with no row the boxes keep their
        ' designer text.
        Dim da As New OleDbDataAdapter("SELECT 介護保険第2号被保険者非該当健康保険料率, 介護保険第2号被保険者該当健康保険料率, 介護保険料率, 厚生年金保険料率 FROM 給与賞与年調関連", cn)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            txt介護保険非該当健康保険料率.Text = dt(0)("介護保険第2号被保険者非該当健康保険料率").ToString
            txt介護保険該当健康保険料率.Text = dt(0)("介護保険第2号被保険者該当健康保険料率").ToString
            txt介護保険料率.Text = dt(0)("介護保険料率").ToString
            txt厚生年金保険料率.Text = dt(0)("厚生年金保険料率").ToString
        End If
    End Sub
End Class
