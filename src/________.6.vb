' Shows pages 8, 9 and 10 of a ten-row list of workers' basic data, and handles Enter in the first
' two イ boxes. Each page handler first runs the joined basic-data query into a local table. It
' then gathers the form's seventeen columns of ten text boxes into arrays indexed by row, and
' compares the row count of the form's サービス実施者 table with that page's start. If workers remain
' beyond the start, it passes the start to RefreshData; otherwise it shows a message and blanks
' the page. The Enter handlers call 保存 and then RefreshData, in that order.
Partial Public Class 基本データ一覧表
    Inherits Form

    ''' <summary>
    ''' Page 8 covers workers 71 to 80. This handler listens for MouseDown rather than
    ''' CheckedChanged, so it runs on every press, even when page 8 is already selected. It is not
    ''' raised when the button is chosen with the keyboard.
    ''' </summary>
    Private Sub RadioButton8_MouseDown(sender As Object, e As MouseEventArgs) Handles RadioButton8.MouseDown
        'TextBoxに入力する
        Dim con1 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The inner join keeps only basic-data rows whose WoID matches a 整理番号 in サービス実施者. It adds
        ' that worker's 氏名 and sorts the rows by WoID.
        Dim adp1 As New OleDb.OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", con1)
        Dim dtb1 As New DataTable
        Dim i As Integer
        ' Fill opens the closed connection, loads the joined rows into dtb1 and closes the
        ' connection again, so no Open or Close call is needed. This query runs on every press,
        ' before the page check.
        adp1.Fill(dtb1)

        '現在のページ数に合わせて値を読み込む
        Dim textboxes氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' Each array holds one column's ten boxes in row order, so index i addresses row i + 1 on
        ' the page. The clearing loop reads indexes 0 to 9 of every array.
        Dim textboxesイ() As TextBox = {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim textboxesロ() As TextBox = {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim textboxesハ() As TextBox = {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim textboxesニ() As TextBox = {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim textboxesホ() As TextBox = {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim textboxesヘ() As TextBox = {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim textboxesト() As TextBox = {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim textboxesチ() As TextBox = {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim textboxesリ() As TextBox = {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim textboxesA() As TextBox = {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim textboxesB() As TextBox = {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim textboxesC() As TextBox = {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim textboxesD() As TextBox = {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim textboxesE() As TextBox = {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim textboxesF() As TextBox = {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim textboxesG() As TextBox = {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The count is read from the form's typed dataset table, not from dtb1. With 75 workers,
        ' 75 > 70 and RefreshData(70) runs. With exactly 70, the strict comparison sends control
        ' to the message, since there is no 71st worker.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 70 Then
            ' Passes the same number the test used, matching the starts of 80 and 90 that the page
            ' 9 and page 10 handlers pass.
            RefreshData(70)
        Else
            ' Reached when 70 or fewer workers are loaded. This branch clears all seventeen
            ' columns.
            MsgBox("71～80の範囲に該当する「サービス実施者」はいません。", , "該当者")
            ' MsgBox is modal, so this loop starts only after the user closes the message. The
            ' previous rows stay visible behind it until then.
            For i = 0 To 9
                textboxes氏名(i).Text = ""
                textboxesイ(i).Text = ""
                textboxesロ(i).Text = ""
                textboxesハ(i).Text = ""
                textboxesニ(i).Text = ""
                textboxesホ(i).Text = ""
                textboxesヘ(i).Text = ""
                textboxesト(i).Text = ""
                textboxesチ(i).Text = ""
                textboxesリ(i).Text = ""
                textboxesA(i).Text = ""
                textboxesB(i).Text = ""
                textboxesD(i).Text = ""
                textboxesE(i).Text = ""
                textboxesF(i).Text = ""
                textboxesG(i).Text = ""
                textboxesC(i).Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same steps as page 8, for workers 81 to 90. Only the page start and the message differ, so a
    ''' change made in one handler has to be copied into the other two.
    ''' </summary>
    Private Sub RadioButton9_MouseDown(sender As Object, e As MouseEventArgs) Handles RadioButton9.MouseDown
        'TextBoxに入力する
        Dim con1 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The query is identical to page 8's, so any change to the join or the sort order has to
        ' be made in all three handlers.
        Dim adp1 As New OleDb.OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", con1)
        Dim dtb1 As New DataTable
        Dim i As Integer
        adp1.Fill(dtb1)

        '現在のページ数に合わせて値を読み込む
        Dim textboxes氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim textboxesイ() As TextBox = {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim textboxesロ() As TextBox = {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim textboxesハ() As TextBox = {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim textboxesニ() As TextBox = {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim textboxesホ() As TextBox = {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim textboxesヘ() As TextBox = {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim textboxesト() As TextBox = {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim textboxesチ() As TextBox = {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim textboxesリ() As TextBox = {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim textboxesA() As TextBox = {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim textboxesB() As TextBox = {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim textboxesC() As TextBox = {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim textboxesD() As TextBox = {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim textboxesE() As TextBox = {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim textboxesF() As TextBox = {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim textboxesG() As TextBox = {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The same check as page 8, tied to 81 to 90.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 80 Then
            ' With 85 workers, 85 > 80 and the start 80 is passed on. With 80 or fewer, the
            ' message below is shown instead.
            RefreshData(80)
        Else
            ' The range named in this text is tied to the literal 80 in the test, so changing one
            ' without the other makes the message name the wrong workers.
            MsgBox("81～90の範囲に該当する「サービス実施者」はいません。", , "該当者")
            ' This is the same ten-row clearing as page 8. Nothing is reloaded on this path; the
            ' boxes are only emptied.
            For i = 0 To 9
                textboxes氏名(i).Text = ""
                textboxesイ(i).Text = ""
                textboxesロ(i).Text = ""
                textboxesハ(i).Text = ""
                textboxesニ(i).Text = ""
                textboxesホ(i).Text = ""
                textboxesヘ(i).Text = ""
                textboxesト(i).Text = ""
                textboxesチ(i).Text = ""
                textboxesリ(i).Text = ""
                textboxesA(i).Text = ""
                textboxesB(i).Text = ""
                textboxesD(i).Text = ""
                textboxesE(i).Text = ""
                textboxesF(i).Text = ""
                textboxesG(i).Text = ""
                textboxesC(i).Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same steps as page 8, for workers 91 to 100. Only the page start and the message differ.
    ''' </summary>
    Private Sub RadioButton10_MouseDown(sender As Object, e As MouseEventArgs) Handles RadioButton10.MouseDown
        'TextBoxに入力する
        Dim con1 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adp1 As New OleDb.OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", con1)
        Dim dtb1 As New DataTable
        Dim i As Integer
        adp1.Fill(dtb1)

        '現在のページ数に合わせて値を読み込む
        Dim textboxes氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim textboxesイ() As TextBox = {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim textboxesロ() As TextBox = {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim textboxesハ() As TextBox = {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim textboxesニ() As TextBox = {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim textboxesホ() As TextBox = {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim textboxesヘ() As TextBox = {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim textboxesト() As TextBox = {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim textboxesチ() As TextBox = {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim textboxesリ() As TextBox = {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim textboxesA() As TextBox = {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim textboxesB() As TextBox = {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim textboxesC() As TextBox = {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim textboxesD() As TextBox = {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim textboxesE() As TextBox = {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim textboxesF() As TextBox = {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim textboxesG() As TextBox = {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The same check as the other pages, tied to 91 to 100.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 90 Then
            ' With 91 workers, 91 > 90 and the start 90 is passed. With exactly 90, the message
            ' below is shown instead.
            RefreshData(90)
        Else
            ' As on the other pages, the range in this message must follow the literal 90 used in
            ' the test above.
            MsgBox("91～100の範囲に該当する「サービス実施者」はいません。", , "該当者")
            For i = 0 To 9
                textboxes氏名(i).Text = ""
                textboxesイ(i).Text = ""
                textboxesロ(i).Text = ""
                textboxesハ(i).Text = ""
                textboxesニ(i).Text = ""
                textboxesホ(i).Text = ""
                textboxesヘ(i).Text = ""
                textboxesト(i).Text = ""
                textboxesチ(i).Text = ""
                textboxesリ(i).Text = ""
                textboxesA(i).Text = ""
                textboxesB(i).Text = ""
                textboxesD(i).Text = ""
                textboxesE(i).Text = ""
                textboxesF(i).Text = ""
                textboxesG(i).Text = ""
                textboxesC(i).Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the first row's イ box stores the edits and then reloads the list; any
    ''' other key passes through unchanged. Because 保存 is called before RefreshData, the reload
    ''' starts only after the save has returned.
    ''' </summary>
    Private Sub txtイ1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtイ1.KeyDown
        'Enterキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            '同時に実行される処理
            保存()
            ' RefreshData is called here without a page start, unlike the page handlers, which
            ' pass 70, 80 or 90.
            RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' The second row's イ box gets the same Enter handling. Any other box needs its own handler or
    ''' an added Handles clause before Enter does anything there.
    ''' </summary>
    Private Sub txtイ2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtイ2.KeyDown
        'Enterキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            '同時に実行される処理
            保存()
            RefreshData()
        End If
    End Sub

End Class
