Imports System.Data.OleDb
''' <summary>
''' 源泉徴収簿一覧が txt基礎控除1～10 などの人数を読んで扶養控除等の合計額を出す。
''' 閉じても入力を残すため、Hide で戻る。
''' </summary>
Public Class 扶養控除等異動申告書

    Private Sub 扶養控除等異動申告書_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Names come in 整理番号 order, so box n shows the nth staff member.
        Dim da As New OleDbDataAdapter("SELECT 氏名 FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt As New DataTable
        da.Fill(dt)
        Dim 氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' At most ten names are shown; with fewer staff the remaining boxes keep their text, and
        ' with none the loop does not run.
        For i As Integer = 0 To Math.Min(dt.Rows.Count, 10) - 1
            氏名(i).Text = dt(i)("氏名").ToString
        Next
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Hide()
        年末調整の事務手順.Show()
    End Sub
End Class
