Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the form regains focus, so both tables are reread every time.
    ''' </summary>
    Private Sub 賞与一覧表_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adp As New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションA ORDER BY WoID;", cn)
        Dim dt As New DataTable
        Dim adp2 As OleDbDataAdapter
        adp.Fill(dt)

        '賞与計算の読み込み
        adp2 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションB ORDER BY WoID;", cn)
        Dim dt2 As New DataTable
        adp2.Fill(dt2)

        '賞与総額をデータ表より取得
        If dt2.Rows.Count > 0 Then
            ' Val gives 0 for non-numeric text, so only a box holding 1 gets filled.
            If Val(txt賞与額1.Text) = 1 Then
                ' Compares the second rows by WoID as text; both tables need at least two rows.
                If dt(1).Item("賞与総額").ToString = dt2(1).Item("賞与総額").ToString Then
                    txt賞与額1.Text = dt(0).Item("賞与総額").ToString
                End If
            End If
        End If

    End Sub
    'この画面を閉じたら賞与計算の画面を見せる
    Private Sub 賞与一覧表_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        賞与計算.Show()
    End Sub
End Class
