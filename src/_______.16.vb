' Handles the ten block-selection radio buttons of the 給与データ入力 form, where each button stands for
' a run of ten people by position. The first button calls RefreshData1 and then RefreshData2
' directly. The other nine each load every row of the サービス実施者 table into a fresh DataTable over a
' Jet OLE DB connection and compare the row count with the block's start offset (10, 20 and so on
' up to 90). When rows exist past that offset, the same two refresh calls run once per such row;
' otherwise a message box reports that nobody falls in the block. No state is kept between clicks,
' because each handler builds its own connection, adapter and table.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 1～10 人目の表示に戻る。
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' RefreshData1 runs before RefreshData2, the same order every handler below uses, and no
        ' row count is checked before refreshing.
        RefreshData1()
        RefreshData2()
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        ' The connection is never opened here; DataAdapter.Fill opens a closed connection itself
        ' and closes it again when it finishes.
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        ' The whole table is read again on each click, so the count reflects the rows present at
        ' click time; an empty table gives 0 and leads to the message.
        da.Fill(dt)
        Dim count As Integer
        ' The test is strictly greater than 10: with exactly 10 rows there is no eleventh person
        ' and the message shows, while 11 rows run the loop once.
        If dt.Rows.Count > 10 Then
            ' The loop index is not passed to the refresh calls, so each pass makes identical
            ' calls; with 13 rows the pair runs three times, for count 10, 11 and 12.
            For count = 10 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            ' The message says nobody is in the 11 to 20 range; OkOnly gives the user a single
            ' button to dismiss it.
            MsgBox("11～20の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        ' The pattern matches RadioButton2 with offset 20: 21 or more rows enter the loop, and 20
        ' or fewer show the message.
        If dt.Rows.Count > 20 Then
            For count = 20 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("21～30の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        If dt.Rows.Count > 30 Then
            ' With 35 rows this runs for count 30 through 34, five passes.
            For count = 30 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("31～40の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        If dt.Rows.Count > 40 Then
            ' The loop runs to the last row rather than stopping at 49; with 55 rows it makes 15
            ' passes.
            For count = 40 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("41～50の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        ' With exactly 50 rows the test fails and the 51 to 60 message shows.
        If dt.Rows.Count > 50 Then
            For count = 50 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("51～60の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        ' Offset 60 follows the same rule: only a 61st row makes this true.
        If dt.Rows.Count > 60 Then
            For count = 60 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("61～70の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        ' Offset 70: a table of 71 rows gives one pass through the loop.
        If dt.Rows.Count > 70 Then
            For count = 70 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("71～80の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        ' Offset 80: 80 or fewer rows give the 81 to 90 message.
        If dt.Rows.Count > 80 Then
            For count = 80 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            MsgBox("81～90の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        Dim cn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        Dim dt As DataTable = New DataTable()
        da.Fill(dt)
        Dim count As Integer
        If dt.Rows.Count > 90 Then
            ' The loop has no upper bound at 100; with 120 rows it runs 30 times, from count 90 to
            ' 119.
            For count = 90 To dt.Rows.Count - 1

                RefreshData1()
                RefreshData2()

            Next
        Else
            ' This message is shown when the table holds 90 rows or fewer.
            MsgBox("91～100の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If
    End Sub

End Class
