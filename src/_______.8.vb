' Handles the radio buttons that each pick a band of ten rows from the サービス実施者 table, from 11–20
' up to 91–100. Every handler builds its own Jet OLE DB connection and adapter, loads the whole
' table into a fresh DataTable, and compares the row count with the band's lower bound. That bound
' is 10 for the second button and rises by 10 per button, up to 90 for the tenth. When rows exist
' past the bound, Refreshdata is called once per row from the bound to the last row; otherwise a
' message box says nobody falls in the band. The handlers keep nothing between clicks, so each
' click queries the table again.
Imports System.Data.OleDb

Partial Public Class 源泉徴収簿一覧
    Inherits Form

    ''' <summary>
    ''' The lower bound is 10 because row indexes start at 0, so index 10 is the eleventh row, the
    ''' first one in the 11–20 band.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        ' A new DataTable on every click means rows loaded by an earlier click never pile up in
        ' this table.
        DataTable5用 = New DataTable

        ' Fill opens the closed connection itself and closes it again when it finishes, so no Open
        ' or Close call is needed; the table receives every row and column of サービス実施者.
        DataAdapter5用.Fill(DataTable5用)

        ' The test must be strictly greater than 10: with exactly 10 rows the last index is 9, no
        ' row falls in the band, and the message branch runs.
        If DataTable5用.Rows.Count > 10 Then
            ' The loop index is not used in the body; it only sets how many times Refreshdata
            ' runs, which is Rows.Count minus 10. For example, 25 rows give indexes 10 through 24,
            ' which is 15 calls.
            For counter22用 As Integer = 10 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next

        Else : MsgBox("11～20の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If


    End Sub

    ''' <summary>
    ''' The steps match the 11–20 handler, with the bound moved to 20, the index of the first row in
    ''' the 21–30 band.
    ''' </summary>
    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        ' With exactly 20 rows the last index is 19, so the 21–30 message is shown instead of
        ' looping.
        If DataTable5用.Rows.Count > 20 Then
            For counter22用 As Integer = 20 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("21～30の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    ''' <summary>
    ''' The bound here is 30, the index of the 31st row; the count check and the loop follow the
    ''' same rule as the earlier handlers.
    ''' </summary>
    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 30 Then
            For counter22用 As Integer = 30 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("31～40の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' The bound here is 40, the index of the 41st row.
    ''' </summary>
    Private Sub RadioButton5_Click(sender As Object, e As EventArgs) Handles RadioButton5.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 40 Then
            ' With 45 rows this loop covers indexes 40 to 44, so Refreshdata runs 5 times.
            For counter22用 As Integer = 40 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("41～50の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' The bound here is 50, the index of the 51st row.
    ''' </summary>
    Private Sub RadioButton6_Click(sender As Object, e As EventArgs) Handles RadioButton6.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 50 Then
            For counter22用 As Integer = 50 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("51～60の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' The bound here is 60, the index of the 61st row.
    ''' </summary>
    Private Sub RadioButton7_Click(sender As Object, e As EventArgs) Handles RadioButton7.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 60 Then
            For counter22用 As Integer = 60 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("61～70の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' The bound here is 70, the index of the 71st row.
    ''' </summary>
    Private Sub RadioButton8_Click(sender As Object, e As EventArgs) Handles RadioButton8.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 70 Then
            For counter22用 As Integer = 70 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("71～80の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' The bound here is 80, the index of the 81st row.
    ''' </summary>
    Private Sub RadioButton9_Click(sender As Object, e As EventArgs) Handles RadioButton9.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 80 Then
            For counter22用 As Integer = 80 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("81～90の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If
    End Sub

    ''' <summary>
    ''' The last band starts at index 90, the 91st row.
    ''' </summary>
    Private Sub RadioButton10_Click(sender As Object, e As EventArgs) Handles RadioButton10.Click
        Dim Connection5用 As OleDbConnection
        Dim DataAdapter5用 As OleDbDataAdapter
        Dim DataTable5用 As DataTable

        'データベースとの接続
        Connection5用 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データアダプターの作成
        DataAdapter5用 = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", Connection5用)

        DataTable5用 = New DataTable

        DataAdapter5用.Fill(DataTable5用)

        If DataTable5用.Rows.Count > 90 Then
            ' With exactly 100 rows this covers indexes 90 through 99, which is ten calls; each
            ' row after that adds one more call.
            For counter22用 As Integer = 90 To DataTable5用.Rows.Count - 1

                Refreshdata()

            Next
        Else : MsgBox("91～100の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If
    End Sub

End Class
