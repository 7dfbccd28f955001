' Three mouse handlers page a grid of ten rows by seventeen text-box columns through staff in
' blocks of ten, for the ranges 41 to 50, 51 to 60 and 61 to 70. Each handler first runs a join of
' 基本データ with サービス実施者 against the Jet database into a local table. It then gathers the grid's text
' boxes into one array per column, so that a single index addresses one row. The row count of the
' form's 給与計算DBDataSet.サービス実施者 table decides the rest: if it exceeds the range's starting offset,
' the handler passes that offset to RefreshData, and otherwise it shows a notice and blanks the
' grid. The handlers share only the form's controls and dataset, so they can be clicked in any
' order.
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb

Partial Public Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on the mouse press itself, so clicking the button again while it is already
    ''' checked reruns the query and the refresh. Selecting the button with the keyboard does not
    ''' raise this handler.
    ''' </summary>
    Private Sub RadioButton5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton5.MouseDown
        ' The database path is absolute, so the data is found only where this folder exists; the
        ' handler never opens the connection explicitly.
        Dim conStr5 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'クエリを利用する時
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", conStr5)
        Dim dt As DataTable = New DataTable
        ' Fill opens the closed connection, reads every joined row ordered by WoID, and closes the
        ' connection again. A missing file or provider raises an exception that nothing in this
        ' handler catches, so the grid is left as it was.
        da.Fill(dt)

        ' idx walks the ten display rows: index 0 is the controls ending in 1, and index 9 is
        ' those ending in 10.
        Dim idx As Integer
        ' New TextBox(9) sets the upper bound to 9, so each array holds exactly the ten boxes of
        ' one column in row order. Every column array below uses the same layout, which is what
        ' lets one idx reach the same row in all of them; flagArray holds the txt氏名 boxes.
        Dim flagArray As TextBox() = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim array1 As TextBox() = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim array2 As TextBox() = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim array3 As TextBox() = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim array4 As TextBox() = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim array5 As TextBox() = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim array6 As TextBox() = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim array7 As TextBox() = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim array8 As TextBox() = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim array9 As TextBox() = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        ' Columns A to G and ヘ to リ are only blanked in the notice branch below. RefreshData fills
        ' every column.
        Dim array10 As TextBox() = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim array11 As TextBox() = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim array12 As TextBox() = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim array13 As TextBox() = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim array14 As TextBox() = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim array15 As TextBox() = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim array16 As TextBox() = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' For example, with 45 rows the test 45 > 40 passes and RefreshData receives 40. With
        ' exactly 40 rows the test fails, because the first staff member of this range would have
        ' to be the 41st row.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 40 Then
            ' The value passed is one below the first number of the range, which here is 41.
            RefreshData(40)
        Else
            ' The notice appears whenever the dataset holds 40 staff or fewer, before any fields
            ' are cleared.
            MsgBox("41～50の範囲に該当する「サービス実施者」はいません。", , "該当者")
            ' This branch clears all seventeen columns of the ten rows shown.
            For idx = 0 To 9
                ' Each assignment is independent, so array12 being cleared last, out of sequence,
                ' has no effect on the result.
                flagArray(idx).Text = ""
                array1(idx).Text = ""
                array2(idx).Text = ""
                array3(idx).Text = ""
                array4(idx).Text = ""
                array5(idx).Text = ""
                array6(idx).Text = ""
                array7(idx).Text = ""
                array8(idx).Text = ""
                array9(idx).Text = ""
                array10(idx).Text = ""
                array11(idx).Text = ""
                array13(idx).Text = ""
                array14(idx).Text = ""
                array15(idx).Text = ""
                array16(idx).Text = ""
                array12(idx).Text = ""
            Next
        End If

    End Sub


    ''' <summary>
    ''' Same steps as RadioButton5_MouseDown, but for staff numbered 51 to 60, so the page starts at
    ''' 50. A change to one handler needs the same change in the others.
    ''' </summary>
    Private Sub RadioButton6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton6.MouseDown
        ' This handler creates its own connection object, separate from conStr5, so no connection
        ' is shared between the handlers.
        Dim conStr6 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'クエリを利用する時
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", conStr6)
        Dim dt As DataTable = New DataTable
        ' The query and its failure behaviour are the same as in the 41 to 50 handler: an
        ' exception from Fill stops the handler before any text box is touched.
        da.Fill(dt)

        Dim idx As Integer
        ' The column arrays are rebuilt from the form's fields on every click. They must list the
        ' same controls in the same order as in the other handlers, or a row index would reach
        ' different boxes here.
        Dim flagArray As TextBox() = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim array1 As TextBox() = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim array2 As TextBox() = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim array3 As TextBox() = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim array4 As TextBox() = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim array5 As TextBox() = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim array6 As TextBox() = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim array7 As TextBox() = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim array8 As TextBox() = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim array9 As TextBox() = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim array10 As TextBox() = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim array11 As TextBox() = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim array12 As TextBox() = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim array13 As TextBox() = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim array14 As TextBox() = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim array15 As TextBox() = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim array16 As TextBox() = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The same test as the 41 to 50 handler, tied to this range.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 50 Then
            ' With 55 rows, for example, the test passes and RefreshData receives 50. With 50 or
            ' fewer rows, the notice branch runs instead.
            RefreshData(50)
        Else
            ' MsgBox is modal, so the grid is cleared only after the user dismisses the notice.
            MsgBox("51～60の範囲に該当する「サービス実施者」はいません。", , "該当者")
            For idx = 0 To 9
                ' Row idx is blanked across all columns before the loop moves to the next row; at
                ' most ten rows are touched, whatever the row count.
                flagArray(idx).Text = ""
                array1(idx).Text = ""
                array2(idx).Text = ""
                array3(idx).Text = ""
                array4(idx).Text = ""
                array5(idx).Text = ""
                array6(idx).Text = ""
                array7(idx).Text = ""
                array8(idx).Text = ""
                array9(idx).Text = ""
                array10(idx).Text = ""
                array11(idx).Text = ""
                array13(idx).Text = ""
                array14(idx).Text = ""
                array15(idx).Text = ""
                array16(idx).Text = ""
                array12(idx).Text = ""
            Next
        End If
    End Sub


    ''' <summary>
    ''' Same steps as RadioButton5_MouseDown, but for staff numbered 61 to 70, so the page starts at
    ''' 60.
    ''' </summary>
    Private Sub RadioButton7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton7.MouseDown
        ' This is a third independent connection. The handlers differ only in this name, the
        ' threshold, the value passed and the range named in the notice.
        Dim conStr7 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'クエリを利用する時
        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", conStr7)
        Dim dt As DataTable = New DataTable
        ' As in the other handlers, any exception from Fill ends the handler before the row-count
        ' test runs.
        da.Fill(dt)

        Dim idx As Integer
        ' The array order must match the two handlers above so that each idx stays on the same
        ' grid row.
        Dim flagArray As TextBox() = New TextBox(9) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim array1 As TextBox() = New TextBox(9) {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
        Dim array2 As TextBox() = New TextBox(9) {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
        Dim array3 As TextBox() = New TextBox(9) {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
        Dim array4 As TextBox() = New TextBox(9) {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
        Dim array5 As TextBox() = New TextBox(9) {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
        Dim array6 As TextBox() = New TextBox(9) {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
        Dim array7 As TextBox() = New TextBox(9) {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
        Dim array8 As TextBox() = New TextBox(9) {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
        Dim array9 As TextBox() = New TextBox(9) {txtリ1, txtリ2, txtリ3, txtリ4, txtリ5, txtリ6, txtリ7, txtリ8, txtリ9, txtリ10}
        Dim array10 As TextBox() = New TextBox(9) {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
        Dim array11 As TextBox() = New TextBox(9) {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
        Dim array12 As TextBox() = New TextBox(9) {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
        Dim array13 As TextBox() = New TextBox(9) {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
        Dim array14 As TextBox() = New TextBox(9) {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
        Dim array15 As TextBox() = New TextBox(9) {txtF1, txtF2, txtF3, txtF4, txtF5, txtF6, txtF7, txtF8, txtF9, txtF10}
        Dim array16 As TextBox() = New TextBox(9) {txtG1, txtG2, txtG3, txtG4, txtG5, txtG6, txtG7, txtG8, txtG9, txtG10}

        ' The same test as the other two handlers, tied to this range.
        If 給与計算DBDataSet.サービス実施者.Rows.Count > 60 Then
            ' At exactly 60 rows the notice shows; 61 rows are enough to reach RefreshData(60).
            RefreshData(60)
        Else
            ' The notice's range text must stay in step with the threshold above; only the numbers
            ' differ between the three handlers.
            MsgBox("61～70の範囲に該当する「サービス実施者」はいません。", , "該当者")
            For idx = 0 To 9
                ' The grid is cleared here instead of being refreshed, so the highest range stays
                ' empty until the dataset holds more than 60 rows.
                flagArray(idx).Text = ""
                array1(idx).Text = ""
                array2(idx).Text = ""
                array3(idx).Text = ""
                array4(idx).Text = ""
                array5(idx).Text = ""
                array6(idx).Text = ""
                array7(idx).Text = ""
                array8(idx).Text = ""
                array9(idx).Text = ""
                array10(idx).Text = ""
                array11(idx).Text = ""
                array13(idx).Text = ""
                array14(idx).Text = ""
                array15(idx).Text = ""
                array16(idx).Text = ""
                array12(idx).Text = ""
            Next
        End If
    End Sub

End Class
