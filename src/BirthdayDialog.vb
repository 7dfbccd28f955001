Imports System.Data.OleDb

''' <summary>
''' 登録画面のスタッフの生年月日を年号・年・月・日から選び、「S50/4/15」の形で書き込む。
''' </summary>
Public Class BirthdayDialog

    Private Sub BirthdayDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Days are added as text "1" to "31" for every month; the OK handler pads the chosen day
        ' to two digits.
        For d As Integer = 1 To 31
            cbo日.Items.Add(d.ToString)
        Next
    End Sub

    ''' <summary>
    ''' 年号を選ぶと、その年号の年 (明治年号・大正年号・昭和年号テーブル) を年の一覧に入れる。
    ''' </summary>
    Private Sub cbo年号_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年号.SelectedIndexChanged
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The table name is the era text plus 年号, so choosing 昭和 reads table 昭和年号; the year list
        ' is cleared and refilled in ascending order on every era change.
        Dim da As New OleDbDataAdapter("SELECT 年号 FROM " & cbo年号.Text & "年号 ORDER BY 年号", cn)
        Dim dt As New DataTable
        da.Fill(dt)
        cbo年.Items.Clear()
        For Each r As DataRow In dt.Rows
            cbo年.Items.Add(r("年号").ToString)
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' If any of era, year, month or day is empty, nothing is written and the dialog stays
        ' open.
        If cbo年号.Text = "" Or cbo年.Text = "" Or cbo月.Text = "" Or cbo日.Text = "" Then Exit Sub
        ' The era's list position picks one letter of "MTS" (0 M, 1 T, 2 S); with position 2, year
        ' 50, month 4 and day 5 the text becomes "S50/4/05", since only the day is padded.
        Dim 記号 As String = "MTS".Substring(cbo年号.SelectedIndex, 1)
        登録.txt生年月日スタッフ.Text = 記号 & cbo年.Text & "/" & cbo月.Text & "/" & Format(Val(cbo日.Text), "00")
        Me.Close()
    End Sub

    Private Sub cmdキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdキャンセル.Click
        Me.Close()
    End Sub
End Class
