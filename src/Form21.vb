' Pages a ten-row grid of 基本データ figures in blocks of ten, each row spread over seventeen text-box
' columns. RadioButton1 reruns the form's load handler. RadioButton2 to RadioButton4 each do the
' same steps: build the seventeen ten-element column arrays, then fill a join of 基本データ and サービス実施者
' from the Jet database. Each then compares the row count of the サービス実施者 table in 給与計算DBDataSet
' against 10, 20 or 30. When enough rows exist the handler calls RefreshData with that number;
' otherwise it shows a message and blanks every text box.
Imports System.Data.OleDb

Partial Public Class 基本データ一覧表
    Inherits Form

    ''' <summary>
    ''' Handles MouseDown rather than a checked-state event, so it runs on every mouse press, even
    ''' when the button is already selected, and not when the selection is changed from the
    ''' keyboard; the mouse arguments are passed on as the load handler's EventArgs.
    ''' </summary>
    Private Sub RadioButton1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton1.MouseDown
        基本データ一覧表_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the 11–20 page, as its message names it, using 10 both as the row-count threshold
    ''' and as the RefreshData argument.
    ''' </summary>
    Private Sub RadioButton2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton2.MouseDown

        Dim ws2Conn As OleDbConnection
        Dim ws2Adapter As OleDbDataAdapter
        Dim ws2Table As DataTable
        ' Each array collects one column's ten text boxes in page order, so index i addresses row
        ' i+1 (txt氏名1 at 0, txt氏名10 at 9); New TextBox(9) gives upper bound 9, which is why the
        ' clearing loop runs 0 To 9.
        Dim shimei() As TextBox = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim whouryou() As TextBox = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim jikyuu() As TextBox = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim zangyou() As TextBox = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim houzangyou() As TextBox = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim kyuujituzangyou() As TextBox = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim kyuuyoukyuu() As TextBox = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim kazou() As TextBox = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim goukei() As TextBox = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim ri() As TextBox = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        ' The A to G columns continue the same layout, making seventeen arrays that all share the
        ' row index.
        Dim 出勤() As TextBox = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim 休日() As TextBox = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim 残業() As TextBox = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim 深夜残業() As TextBox = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim 休日残業() As TextBox = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim 休日出勤() As TextBox = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim 合計() As TextBox = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The Jet 4.0 provider opens the .mdb at this fixed path; if the file is absent, Fill
        ' below throws and the handler stops before any text box changes.
        ws2Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The inner join keeps only 基本データ rows whose WoID matches a サービス実施者.整理番号, adds that
        ' person's 氏名, and orders the result by WoID.
        ws2Adapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", ws2Conn)
        ws2Table = New DataTable
        ' Fill opens the closed connection itself and closes it again when done, so no explicit
        ' Open or Close is needed here.
        ws2Adapter.Fill(ws2Table)

        ' The count comes from the typed data set's table, not from the table filled above. More
        ' than 10 means an 11th row exists: with 15 rows the test passes and RefreshData(10) runs;
        ' with exactly 10 it fails and the page is blanked.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 10 Then
            ' The argument equals the threshold, so it steps 10, 20, 30 across the three paging
            ' handlers.
            RefreshData(10)
        Else
            ' MsgBox is modal, so the earlier figures stay on screen until OK is pressed and only
            ' then are cleared by the loop below.
            MsgBox("11～20の範囲に該当する「サービス実施者」はいません。", MsgBoxStyle.OkOnly, "該当者")
            ' This clears all seventeen columns of the row, so no figures from an earlier range
            ' remain.
            For i As Integer = 0 To 9
                shimei(i).Text = ""
                whouryou(i).Text = ""
                jikyuu(i).Text = ""
                zangyou(i).Text = ""
                houzangyou(i).Text = ""
                kyuujituzangyou(i).Text = ""
                kyuuyoukyuu(i).Text = ""
                kazou(i).Text = ""
                goukei(i).Text = ""
                ri(i).Text = ""
                出勤(i).Text = ""
                休日(i).Text = ""
                残業(i).Text = ""
                深夜残業(i).Text = ""
                休日残業(i).Text = ""
                休日出勤(i).Text = ""
                合計(i).Text = ""
            Next
        End If

    End Sub


    ''' <summary>
    ''' Same steps as the 11–20 handler, with threshold and argument 20, covering the 21–30 page.
    ''' </summary>
    Private Sub RadioButton3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton3.MouseDown

        Dim ws2Conn As OleDbConnection
        Dim ws2Adapter As OleDbDataAdapter
        Dim ws2Table As DataTable
        Dim shimei() As TextBox = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim whouryou() As TextBox = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim jikyuu() As TextBox = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim zangyou() As TextBox = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim houzangyou() As TextBox = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim kyuujituzangyou() As TextBox = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim kyuuyoukyuu() As TextBox = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim kazou() As TextBox = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim goukei() As TextBox = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim ri() As TextBox = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim 出勤() As TextBox = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim 休日() As TextBox = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim 残業() As TextBox = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim 深夜残業() As TextBox = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim 休日残業() As TextBox = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim 休日出勤() As TextBox = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim 合計() As TextBox = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ws2Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ws2Adapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", ws2Conn)
        ws2Table = New DataTable
        ws2Adapter.Fill(ws2Table)

        ' With 25 rows, 25 > 20 passes and RefreshData(20) runs; with 20 or fewer, including an
        ' empty table, the page is blanked instead.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 20 Then
            RefreshData(20)
        Else
            MsgBox("21～30の範囲に該当する「サービス実施者」はいません。", MsgBoxStyle.OkOnly, "該当者")
            ' The loop sets Text to an empty string in the ten rows of every array, 170 boxes in
            ' total, whatever the table's row count.
            For i As Integer = 0 To 9
                shimei(i).Text = ""
                whouryou(i).Text = ""
                jikyuu(i).Text = ""
                zangyou(i).Text = ""
                houzangyou(i).Text = ""
                kyuujituzangyou(i).Text = ""
                kyuuyoukyuu(i).Text = ""
                kazou(i).Text = ""
                goukei(i).Text = ""
                ri(i).Text = ""
                出勤(i).Text = ""
                休日(i).Text = ""
                残業(i).Text = ""
                深夜残業(i).Text = ""
                休日残業(i).Text = ""
                休日出勤(i).Text = ""
                合計(i).Text = ""
            Next
        End If

    End Sub

    ''' <summary>
    ''' Covers the 31–40 page with threshold and argument 30, following the same steps as the two
    ''' handlers above.
    ''' </summary>
    Private Sub RadioButton4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton4.MouseDown

        Dim ws2Conn As OleDbConnection
        Dim ws2Adapter As OleDbDataAdapter
        Dim ws2Table As DataTable
        Dim shimei() As TextBox = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim whouryou() As TextBox = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim jikyuu() As TextBox = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim zangyou() As TextBox = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim houzangyou() As TextBox = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim kyuujituzangyou() As TextBox = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim kyuuyoukyuu() As TextBox = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim kazou() As TextBox = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim goukei() As TextBox = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim ri() As TextBox = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim 出勤() As TextBox = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim 休日() As TextBox = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim 残業() As TextBox = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim 深夜残業() As TextBox = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim 休日残業() As TextBox = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim 休日出勤() As TextBox = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim 合計() As TextBox = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ws2Conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ws2Adapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", ws2Conn)
        ws2Table = New DataTable
        ws2Adapter.Fill(ws2Table)

        ' With 31 rows the test passes; with 30 it fails, since a 31st row is needed before this
        ' page has any entry.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 30 Then
            RefreshData(30)
        Else
            MsgBox("31～40の範囲に該当する「サービス実施者」はいません。", MsgBoxStyle.OkOnly, "該当者")
            For i As Integer = 0 To 9
                shimei(i).Text = ""
                whouryou(i).Text = ""
                jikyuu(i).Text = ""
                zangyou(i).Text = ""
                houzangyou(i).Text = ""
                kyuujituzangyou(i).Text = ""
                kyuuyoukyuu(i).Text = ""
                kazou(i).Text = ""
                goukei(i).Text = ""
                ri(i).Text = ""
                出勤(i).Text = ""
                休日(i).Text = ""
                残業(i).Text = ""
                深夜残業(i).Text = ""
                休日残業(i).Text = ""
                休日出勤(i).Text = ""
                合計(i).Text = ""
            Next
        End If

    End Sub

End Class
