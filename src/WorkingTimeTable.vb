Imports System.Data.OleDb

''' <summary>
''' 登録画面の勤務時間帯1の開始・終了を一覧から選ぶ。WorkingTimeTable1～3 は勤務時間帯2～4 用。
''' </summary>
Public Class WorkingTimeTable

    ''' <summary>選んだ時刻を書き込む勤務時間帯の番号</summary>
    Protected 番号 As Integer = 1

    Private Sub WorkingTimeTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill opens and closes the connection itself, so both queries share it without an
        ' explicit Open.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da開始 As New OleDbDataAdapter("SELECT 勤務時間開始 FROM 時間帯開始 ORDER BY 勤務時間開始", cn)
        Dim dt開始 As New DataTable
        da開始.Fill(dt開始)
        Dim da終了 As New OleDbDataAdapter("SELECT 勤務時間終了 FROM 時間帯終了 ORDER BY 勤務時間終了", cn)
        Dim dt終了 As New DataTable
        da終了.Fill(dt終了)
        ' Start and end times come from separate tables, each sorted, and fill their lists
        ' independently.
        For Each r As DataRow In dt開始.Rows
            lst開始.Items.Add(r("勤務時間開始").ToString)
        Next
        For Each r As DataRow In dt終了.Rows
            lst終了.Items.Add(r("勤務時間終了").ToString)
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Controls.Find searches nested controls for the box named by prefix plus 番号, e.g. 3 gives
        ' txt勤務時間帯開始3; start and end are written only when selected, so picking just one leaves
        ' the other box unchanged.
        If lst開始.SelectedIndex >= 0 Then 登録.Controls.Find("txt勤務時間帯開始" & 番号, True)(0).Text = lst開始.Text
        If lst終了.SelectedIndex >= 0 Then 登録.Controls.Find("txt勤務時間帯終了" & 番号, True)(0).Text = lst終了.Text
        Me.Close()
    End Sub

    Private Sub cmdキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdキャンセル.Click
        Me.Close()
    End Sub
End Class
