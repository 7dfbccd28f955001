' Fills an Excel payroll-entry sheet from this form's text boxes, saves it under My Documents, and
' can then open a print-count dialog. The click handler first deletes any earlier output file. It
' opens the template in a hidden Excel instance and reads three tables from an Access database
' through OleDb: the 給与 rows for the 実施年月 selected on 登録, all サービス実施者 rows and the 事業者登録 rows.
' Header cells come from the first 給与 and 事業者登録 rows. The number of サービス実施者 rows decides how many
' of the form's ten person slots are copied. Once the Try is entered, the Finally block releases
' the Excel COM objects and quits Excel on every path out of the handler.
Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form

    Private Sub cmd帳票作成_Click(sender As System.Object, e As System.EventArgs) Handles cmd帳票作成.Click
        ' Kill raises an error when the file is absent, so the file is only deleted after this
        ' check. Deleting the file first leaves the later SaveAs with no existing file to replace.
        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\給与データ入力(H" & Year(Now) - 1988 & "FY).xlsx") = True Then
            ' This runs before the Try, so if the file cannot be deleted the handler fails before
            ' Excel is started.
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\給与データ入力(H" & Year(Now) - 1988 & "FY).xlsx")
        End If

        ' This starts a separate Excel instance. The Finally block quits it and releases it, so it
        ' must not be used after the handler ends.
        Dim app As New Microsoft.Office.Interop.Excel.Application
        Dim books As Microsoft.Office.Interop.Excel.Workbooks = app.Workbooks
        ' The workbook is always opened from this fixed template path and is never saved back to
        ' it. The result goes to My Documents through SaveAs.
        Dim filename As String = "C:\給与計算\給与データ入力.xltx"
        Dim book As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim sheets As Microsoft.Office.Interop.Excel.Sheets = Nothing
        Dim sheet1 As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
        ' Because the Open is inside the Try, a template that is missing or cannot be opened still
        ' reaches the Finally, which quits Excel.
        book = books.Open(filename)
        sheets = book.Worksheets
        ' Every cell below is written to this first worksheet, so the template's layout must keep
        ' the target sheet at index 1.
        sheet1 = CType(sheets.Item(1), Microsoft.Office.Interop.Excel.Worksheet)

        '非表示
        app.Visible = False
        'データベース情報
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OleDb binds "?" placeholders by position, not by name, so the parameter added next fills
        ' this placeholder because it is the only one. The name "@実施年月" has no effect on the
        ' binding.
        Dim adoCommand As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月=?", cn)
        ' The month key is taken as text from a combo box on the 登録 form, so that form's current
        ' selection decides which 給与 rows are read.
        adoCommand.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        Dim dsl As New DataTable
        adoCommand.Fill(dsl)
        If dsl.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If
        ' Only the row count of this table is used, and only to decide how many person slots are
        ' exported. The table's columns are never read.
        Dim adoCommand2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者", cn)
        Dim ds As New DataTable
        adoCommand2.Fill(ds)
        Dim adoCommand3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 事業者登録", cn)
        Dim ds2 As New DataTable
        adoCommand3.Fill(ds2)

        With sheet1
            ' Characters 2 and 3 of 実施年月 from the first matching 給与 row are used as the year. If
            ' no row matches the selected 実施年月, the report has ended with a message above.
            .Cells(3, 1) = "平成" & (Mid(dsl(0).Item("実施年月").ToString, 2, 2) & "年度分　給与データ入力")
            ' This cell gets the same year text as the title in A3, but without the title suffix.
            .Cells(5, 3) = "平成" & (Mid(dsl(0).Item("実施年月").ToString, 2, 2) & "年度分")
            ' H2 and H3 receive the provider name and address from the first 事業者登録 row.
            .Cells(2, 8) = ds2(0).Item("居宅サービス事業者").ToString
            .Cells(3, 8) = ds2(0).Item("所在地").ToString

            ' The constant 7 is written to D27 on every run, whatever the data.
            .Cells(27, 4) = 7
            ' The loop count comes from the number of サービス実施者 rows, up to the ten entries each text
            ' box array below holds. With fewer rows, the remaining slots on the form are not
            ' exported.
            For i As Integer = 0 To Math.Min(9, ds.Rows.Count - 1) Step 1

                ' These arrays are rebuilt on each pass. Element i refers to the control whose
                ' name ends in i+1, so each array must list its ten controls in numeric order for
                ' a slot's values to stay in one column block.
                Dim txt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
                Dim txt住所() As TextBox = {txt住所1, txt住所2, txt住所3, txt住所4, txt住所5, txt住所6, txt住所7, txt住所8, txt住所9, txt住所10}
                Dim txt前職分給与() As TextBox = {txt前職分給与1, txt前職分給与2, txt前職分給与3, txt前職分給与4, txt前職分給与5, txt前職分給与6, txt前職分給与7, txt前職分給与8, txt前職分給与9, txt前職分給与10}
                Dim txt前職分社会保険() As TextBox = {txt前職分社会保険1, txt前職分社会保険2, txt前職分社会保険3, txt前職分社会保険4, txt前職分社会保険5, txt前職分社会保険6, txt前職分社会保険7, txt前職分社会保険8, txt前職分社会保険9, txt前職分社会保険10}
                Dim txt前職分所得税() As TextBox = {txt前職分所得税1, txt前職分所得税2, txt前職分所得税3, txt前職分所得税4, txt前職分所得税5, txt前職分所得税6, txt前職分所得税7, txt前職分所得税8, txt前職分所得税9, txt前職分所得税10}
                Dim txt給与1月() As TextBox = {txt給与1月1, txt給与1月2, txt給与1月3, txt給与1月4, txt給与1月5, txt給与1月6, txt給与1月7, txt給与1月8, txt給与1月9, txt給与1月10}
                Dim txt給与2月() As TextBox = {txt給与2月1, txt給与2月2, txt給与2月3, txt給与2月4, txt給与2月5, txt給与2月6, txt給与2月7, txt給与2月8, txt給与2月9, txt給与2月10}
                Dim txt給与3月() As TextBox = {txt給与3月1, txt給与3月2, txt給与3月3, txt給与3月4, txt給与3月5, txt給与3月6, txt給与3月7, txt給与3月8, txt給与3月9, txt給与3月10}
                Dim txt給与4月() As TextBox = {txt給与4月1, txt給与4月2, txt給与4月3, txt給与4月4, txt給与4月5, txt給与4月6, txt給与4月7, txt給与4月8, txt給与4月9, txt給与4月10}
                Dim txt給与5月() As TextBox = {txt給与5月1, txt給与5月2, txt給与5月3, txt給与5月4, txt給与5月5, txt給与5月6, txt給与5月7, txt給与5月8, txt給与5月9, txt給与5月10}
                Dim txt給与6月() As TextBox = {txt給与6月1, txt給与6月2, txt給与6月3, txt給与6月4, txt給与6月5, txt給与6月6, txt給与6月7, txt給与6月8, txt給与6月9, txt給与6月10}
                Dim txt給与7月() As TextBox = {txt給与7月1, txt給与7月2, txt給与7月3, txt給与7月4, txt給与7月5, txt給与7月6, txt給与7月7, txt給与7月8, txt給与7月9, txt給与7月10}
                Dim txt給与8月() As TextBox = {txt給与8月1, txt給与8月2, txt給与8月3, txt給与8月4, txt給与8月5, txt給与8月6, txt給与8月7, txt給与8月8, txt給与8月9, txt給与8月10}
                Dim txt給与9月() As TextBox = {txt給与9月1, txt給与9月2, txt給与9月3, txt給与9月4, txt給与9月5, txt給与9月6, txt給与9月7, txt給与9月8, txt給与9月9, txt給与9月10}
                Dim txt給与10月() As TextBox = {txt給与10月1, txt給与10月2, txt給与10月3, txt給与10月4, txt給与10月5, txt給与10月6, txt給与10月7, txt給与10月8, txt給与10月9, txt給与10月10}
                Dim txt給与11月() As TextBox = {txt給与11月1, txt給与11月2, txt給与11月3, txt給与11月4, txt給与11月5, txt給与11月6, txt給与11月7, txt給与11月8, txt給与11月9, txt給与11月10}
                Dim txt給与12月() As TextBox = {txt給与12月1, txt給与12月2, txt給与12月3, txt給与12月4, txt給与12月5, txt給与12月6, txt給与12月7, txt給与12月8, txt給与12月9, txt給与12月10}
                Dim txt給与社会保険1月() As TextBox = {txt給与社会保険1月1, txt給与社会保険1月2, txt給与社会保険1月3, txt給与社会保険1月4, txt給与社会保険1月5, txt給与社会保険1月6, txt給与社会保険1月7, txt給与社会保険1月8, txt給与社会保険1月9, txt給与社会保険1月10}
                Dim txt給与社会保険2月() As TextBox = {txt給与社会保険2月1, txt給与社会保険2月2, txt給与社会保険2月3, txt給与社会保険2月4, txt給与社会保険2月5, txt給与社会保険2月6, txt給与社会保険2月7, txt給与社会保険2月8, txt給与社会保険2月9, txt給与社会保険2月10}
                Dim txt給与社会保険3月() As TextBox = {txt給与社会保険3月1, txt給与社会保険3月2, txt給与社会保険3月3, txt給与社会保険3月4, txt給与社会保険3月5, txt給与社会保険3月6, txt給与社会保険3月7, txt給与社会保険3月8, txt給与社会保険3月9, txt給与社会保険3月10}
                Dim txt給与社会保険4月() As TextBox = {txt給与社会保険4月1, txt給与社会保険4月2, txt給与社会保険4月3, txt給与社会保険4月4, txt給与社会保険4月5, txt給与社会保険4月6, txt給与社会保険4月7, txt給与社会保険4月8, txt給与社会保険4月9, txt給与社会保険4月10}
                Dim txt給与社会保険5月() As TextBox = {txt給与社会保険5月1, txt給与社会保険5月2, txt給与社会保険5月3, txt給与社会保険5月4, txt給与社会保険5月5, txt給与社会保険5月6, txt給与社会保険5月7, txt給与社会保険5月8, txt給与社会保険5月9, txt給与社会保険5月10}
                Dim txt給与社会保険6月() As TextBox = {txt給与社会保険6月1, txt給与社会保険6月2, txt給与社会保険6月3, txt給与社会保険6月4, txt給与社会保険6月5, txt給与社会保険6月6, txt給与社会保険6月7, txt給与社会保険6月8, txt給与社会保険6月9, txt給与社会保険6月10}
                Dim txt給与社会保険7月() As TextBox = {txt給与社会保険7月1, txt給与社会保険7月2, txt給与社会保険7月3, txt給与社会保険7月4, txt給与社会保険7月5, txt給与社会保険7月6, txt給与社会保険7月7, txt給与社会保険7月8, txt給与社会保険7月9, txt給与社会保険7月10}
                Dim txt給与社会保険8月() As TextBox = {txt給与社会保険8月1, txt給与社会保険8月2, txt給与社会保険8月3, txt給与社会保険8月4, txt給与社会保険8月5, txt給与社会保険8月6, txt給与社会保険8月7, txt給与社会保険8月8, txt給与社会保険8月9, txt給与社会保険8月10}
                Dim txt給与社会保険9月() As TextBox = {txt給与社会保険9月1, txt給与社会保険9月2, txt給与社会保険9月3, txt給与社会保険9月4, txt給与社会保険9月5, txt給与社会保険9月6, txt給与社会保険9月7, txt給与社会保険9月8, txt給与社会保険9月9, txt給与社会保険9月10}
                Dim txt給与社会保険10月() As TextBox = {txt給与社会保険10月1, txt給与社会保険10月2, txt給与社会保険10月3, txt給与社会保険10月4, txt給与社会保険10月5, txt給与社会保険10月6, txt給与社会保険10月7, txt給与社会保険10月8, txt給与社会保険10月9, txt給与社会保険10月10}
                Dim txt給与社会保険11月() As TextBox = {txt給与社会保険11月1, txt給与社会保険11月2, txt給与社会保険11月3, txt給与社会保険11月4, txt給与社会保険11月5, txt給与社会保険11月6, txt給与社会保険11月7, txt給与社会保険11月8, txt給与社会保険11月9, txt給与社会保険11月10}
                Dim txt給与社会保険12月() As TextBox = {txt給与社会保険12月1, txt給与社会保険12月2, txt給与社会保険12月3, txt給与社会保険12月4, txt給与社会保険12月5, txt給与社会保険12月6, txt給与社会保険12月7, txt給与社会保険12月8, txt給与社会保険12月9, txt給与社会保険12月10}
                Dim txt給与所得税1月() As TextBox = {txt給与所得税1月1, txt給与所得税1月2, txt給与所得税1月3, txt給与所得税1月4, txt給与所得税1月5, txt給与所得税1月6, txt給与所得税1月7, txt給与所得税1月8, txt給与所得税1月9, txt給与所得税1月10}
                Dim txt給与所得税2月() As TextBox = {txt給与所得税2月1, txt給与所得税2月2, txt給与所得税2月3, txt給与所得税2月4, txt給与所得税2月5, txt給与所得税2月6, txt給与所得税2月7, txt給与所得税2月8, txt給与所得税2月9, txt給与所得税2月10}
                Dim txt給与所得税3月() As TextBox = {txt給与所得税3月1, txt給与所得税3月2, txt給与所得税3月3, txt給与所得税3月4, txt給与所得税3月5, txt給与所得税3月6, txt給与所得税3月7, txt給与所得税3月8, txt給与所得税3月9, txt給与所得税3月10}
                Dim txt給与所得税4月() As TextBox = {txt給与所得税4月1, txt給与所得税4月2, txt給与所得税4月3, txt給与所得税4月4, txt給与所得税4月5, txt給与所得税4月6, txt給与所得税4月7, txt給与所得税4月8, txt給与所得税4月9, txt給与所得税4月10}
                Dim txt給与所得税5月() As TextBox = {txt給与所得税5月1, txt給与所得税5月2, txt給与所得税5月3, txt給与所得税5月4, txt給与所得税5月5, txt給与所得税5月6, txt給与所得税5月7, txt給与所得税5月8, txt給与所得税5月9, txt給与所得税5月10}
                Dim txt給与所得税6月() As TextBox = {txt給与所得税6月1, txt給与所得税6月2, txt給与所得税6月3, txt給与所得税6月4, txt給与所得税6月5, txt給与所得税6月6, txt給与所得税6月7, txt給与所得税6月8, txt給与所得税6月9, txt給与所得税6月10}
                Dim txt給与所得税7月() As TextBox = {txt給与所得税7月1, txt給与所得税7月2, txt給与所得税7月3, txt給与所得税7月4, txt給与所得税7月5, txt給与所得税7月6, txt給与所得税7月7, txt給与所得税7月8, txt給与所得税7月9, txt給与所得税7月10}
                Dim txt給与所得税8月() As TextBox = {txt給与所得税8月1, txt給与所得税8月2, txt給与所得税8月3, txt給与所得税8月4, txt給与所得税8月5, txt給与所得税8月6, txt給与所得税8月7, txt給与所得税8月8, txt給与所得税8月9, txt給与所得税8月10}
                Dim txt給与所得税9月() As TextBox = {txt給与所得税9月1, txt給与所得税9月2, txt給与所得税9月3, txt給与所得税9月4, txt給与所得税9月5, txt給与所得税9月6, txt給与所得税9月7, txt給与所得税9月8, txt給与所得税9月9, txt給与所得税9月10}
                Dim txt給与所得税10月() As TextBox = {txt給与所得税10月1, txt給与所得税10月2, txt給与所得税10月3, txt給与所得税10月4, txt給与所得税10月5, txt給与所得税10月6, txt給与所得税10月7, txt給与所得税10月8, txt給与所得税10月9, txt給与所得税10月10}
                Dim txt給与所得税11月() As TextBox = {txt給与所得税11月1, txt給与所得税11月2, txt給与所得税11月3, txt給与所得税11月4, txt給与所得税11月5, txt給与所得税11月6, txt給与所得税11月7, txt給与所得税11月8, txt給与所得税11月9, txt給与所得税11月10}
                Dim txt給与所得税12月() As TextBox = {txt給与所得税12月1, txt給与所得税12月2, txt給与所得税12月3, txt給与所得税12月4, txt給与所得税12月5, txt給与所得税12月6, txt給与所得税12月7, txt給与所得税12月8, txt給与所得税12月9, txt給与所得税12月10}
                Dim txt給与小計() As TextBox = {txt給与小計1, txt給与小計2, txt給与小計3, txt給与小計4, txt給与小計5, txt給与小計6, txt給与小計7, txt給与小計8, txt給与小計9, txt給与小計10}
                Dim txt給与社会保険小計() As TextBox = {txt給与社会保険小計1, txt給与社会保険小計2, txt給与社会保険小計3, txt給与社会保険小計4, txt給与社会保険小計5, txt給与社会保険小計6, txt給与社会保険小計7, txt給与社会保険小計8, txt給与社会保険小計9, txt給与社会保険小計10}
                Dim txt給与所得税小計() As TextBox = {txt給与所得税小計1, txt給与所得税小計2, txt給与所得税小計3, txt給与所得税小計4, txt給与所得税小計5, txt給与所得税小計6, txt給与所得税小計7, txt給与所得税小計8, txt給与所得税小計9, txt給与所得税小計10}

                Dim txt賞与A月() As TextBox = {txt賞与A月1, txt賞与A月2, txt賞与A月3, txt賞与A月4, txt賞与A月5, txt賞与A月6, txt賞与A月7, txt賞与A月8, txt賞与A月9, txt賞与A月10}

                Dim txt賞与B月() As TextBox = {txt賞与B月1, txt賞与B月2, txt賞与B月3, txt賞与B月4, txt賞与B月5, txt賞与B月6, txt賞与B月7, txt賞与B月8, txt賞与B月9, txt賞与B月10}

                Dim txt賞与C月() As TextBox = {txt賞与C月1, txt賞与C月2, txt賞与C月3, txt賞与C月4, txt賞与C月5, txt賞与C月6, txt賞与C月7, txt賞与C月8, txt賞与C月9, txt賞与C月10}

                Dim txt賞与D月() As TextBox = {txt賞与D月1, txt賞与D月2, txt賞与D月3, txt賞与D月4, txt賞与D月5, txt賞与D月6, txt賞与D月7, txt賞与D月8, txt賞与D月9, txt賞与D月10}

                Dim txt賞与社会保険A月() As TextBox = {txt賞与社会保険A月1, txt賞与社会保険A月2, txt賞与社会保険A月3, txt賞与社会保険A月4, txt賞与社会保険A月5, txt賞与社会保険A月6, txt賞与社会保険A月7, txt賞与社会保険A月8, txt賞与社会保険A月9, txt賞与社会保険A月10}

                Dim txt賞与社会保険B月() As TextBox = {txt賞与社会保険B月1, txt賞与社会保険B月2, txt賞与社会保険B月3, txt賞与社会保険B月4, txt賞与社会保険B月5, txt賞与社会保険B月6, txt賞与社会保険B月7, txt賞与社会保険B月8, txt賞与社会保険B月9, txt賞与社会保険B月10}

                Dim txt賞与社会保険C月() As TextBox = {txt賞与社会保険C月1, txt賞与社会保険C月2, txt賞与社会保険C月3, txt賞与社会保険C月4, txt賞与社会保険C月5, txt賞与社会保険C月6, txt賞与社会保険C月7, txt賞与社会保険C月8, txt賞与社会保険C月9, txt賞与社会保険C月10}

                Dim txt賞与社会保険D月() As TextBox = {txt賞与社会保険D月1, txt賞与社会保険D月2, txt賞与社会保険D月3, txt賞与社会保険D月4, txt賞与社会保険D月5, txt賞与社会保険D月6, txt賞与社会保険D月7, txt賞与社会保険D月8, txt賞与社会保険D月9, txt賞与社会保険D月10}

                Dim txt賞与所得税A月() As TextBox = {txt賞与所得税A月1, txt賞与所得税A月2, txt賞与所得税A月3, txt賞与所得税A月4, txt賞与所得税A月5, txt賞与所得税A月6, txt賞与所得税A月7, txt賞与所得税A月8, txt賞与所得税A月9, txt賞与所得税A月10}

                Dim txt賞与所得税B月() As TextBox = {txt賞与所得税B月1, txt賞与所得税B月2, txt賞与所得税B月3, txt賞与所得税B月4, txt賞与所得税B月5, txt賞与所得税B月6, txt賞与所得税B月7, txt賞与所得税B月8, txt賞与所得税B月9, txt賞与所得税B月10}

                Dim txt賞与所得税C月() As TextBox = {txt賞与所得税C月1, txt賞与所得税C月2, txt賞与所得税C月3, txt賞与所得税C月4, txt賞与所得税C月5, txt賞与所得税C月6, txt賞与所得税C月7, txt賞与所得税C月8, txt賞与所得税C月9, txt賞与所得税C月10}

                Dim txt賞与所得税D月() As TextBox = {txt賞与所得税D月1, txt賞与所得税D月2, txt賞与所得税D月3, txt賞与所得税D月4, txt賞与所得税D月5, txt賞与所得税D月6, txt賞与所得税D月7, txt賞与所得税D月8, txt賞与所得税D月9, txt賞与所得税D月10}

                Dim txt賞与小計() As TextBox = {txt賞与小計1, txt賞与小計2, txt賞与小計3, txt賞与小計4, txt賞与小計5, txt賞与小計6, txt賞与小計7, txt賞与小計8, txt賞与小計9, txt賞与小計10}

                Dim txt賞与社会保険小計() As TextBox = {txt賞与社会保険小計1, txt賞与社会保険小計2, txt賞与社会保険小計3, txt賞与社会保険小計4, txt賞与社会保険小計5, txt賞与社会保険小計6, txt賞与社会保険小計7, txt賞与社会保険小計8, txt賞与社会保険小計9, txt賞与社会保険小計10}

                Dim txt賞与所得税小計() As TextBox = {txt賞与所得税小計1, txt賞与所得税小計2, txt賞与所得税小計3, txt賞与所得税小計4, txt賞与所得税小計5, txt賞与所得税小計6, txt賞与所得税小計7, txt賞与所得税小計8, txt賞与所得税小計9, txt賞与所得税小計10}

                Dim txt所得合計() As TextBox = {txt所得合計1, txt所得合計2, txt所得合計3, txt所得合計4, txt所得合計5, txt所得合計6, txt所得合計7, txt所得合計8, txt所得合計9, txt所得合計10}
                Dim txt所得社会保険合計() As TextBox = {txt所得社会保険合計1, txt所得社会保険合計2, txt所得社会保険合計3, txt所得社会保険合計4, txt所得社会保険合計5, txt所得社会保険合計6, txt所得社会保険合計7, txt所得社会保険合計8, txt所得社会保険合計9, txt所得社会保険合計10}
                Dim txt所得所得税合計() As TextBox = {txt所得所得税合計1, txt所得所得税合計2, txt所得所得税合計3, txt所得所得税合計4, txt所得所得税合計5, txt所得所得税合計6, txt所得所得税合計7, txt所得所得税合計8, txt所得所得税合計9, txt所得所得税合計10}

                With sheet1
                    ' Each person slot takes three adjacent columns starting at 6+3i. The first
                    ' holds the amount, the second the social-insurance figure and the third the
                    ' income tax; name and address go in the first column only. Example: i=0 uses
                    ' columns 6–8 (F–H), and i=9 uses columns 33–35.
                    .Cells(6, 6 + 3 * i) = txt氏名(i).Text
                    .Cells(7, 6 + 3 * i) = txt住所(i).Text
                    ' Row 10 holds the three figures from the previous employer.
                    .Cells(10, 6 + 3 * i) = txt前職分給与(i).Text
                    .Cells(10, 7 + 3 * i) = txt前職分社会保険(i).Text
                    .Cells(10, 8 + 3 * i) = txt前職分所得税(i).Text
                    ' Monthly rows follow row = 11 + month, so 1月 goes in row 12, 7月 in row 18 and
                    ' 12月 in row 23. Each row takes salary, social insurance and income tax in
                    ' that column order.
                    .Cells(12, 6 + 3 * i) = txt給与1月(i).Text
                    .Cells(12, 7 + 3 * i) = txt給与社会保険1月(i).Text
                    .Cells(12, 8 + 3 * i) = txt給与所得税1月(i).Text
                    .Cells(13, 6 + 3 * i) = txt給与2月(i).Text
                    .Cells(13, 7 + 3 * i) = txt給与社会保険2月(i).Text
                    .Cells(13, 8 + 3 * i) = txt給与所得税2月(i).Text
                    .Cells(14, 6 + 3 * i) = txt給与3月(i).Text
                    .Cells(14, 7 + 3 * i) = txt給与社会保険3月(i).Text
                    .Cells(14, 8 + 3 * i) = txt給与所得税3月(i).Text
                    .Cells(15, 6 + 3 * i) = txt給与4月(i).Text
                    .Cells(15, 7 + 3 * i) = txt給与社会保険4月(i).Text
                    .Cells(15, 8 + 3 * i) = txt給与所得税4月(i).Text
                    .Cells(16, 6 + 3 * i) = txt給与5月(i).Text
                    .Cells(16, 7 + 3 * i) = txt給与社会保険5月(i).Text
                    .Cells(16, 8 + 3 * i) = txt給与所得税5月(i).Text
                    .Cells(17, 6 + 3 * i) = txt給与6月(i).Text
                    .Cells(17, 7 + 3 * i) = txt給与社会保険6月(i).Text
                    .Cells(17, 8 + 3 * i) = txt給与所得税6月(i).Text
                    .Cells(18, 6 + 3 * i) = txt給与7月(i).Text
                    .Cells(18, 7 + 3 * i) = txt給与社会保険7月(i).Text
                    .Cells(18, 8 + 3 * i) = txt給与所得税7月(i).Text
                    .Cells(19, 6 + 3 * i) = txt給与8月(i).Text
                    .Cells(19, 7 + 3 * i) = txt給与社会保険8月(i).Text
                    .Cells(19, 8 + 3 * i) = txt給与所得税8月(i).Text
                    .Cells(20, 6 + 3 * i) = txt給与9月(i).Text
                    .Cells(20, 7 + 3 * i) = txt給与社会保険9月(i).Text
                    .Cells(20, 8 + 3 * i) = txt給与所得税9月(i).Text
                    .Cells(21, 6 + 3 * i) = txt給与10月(i).Text
                    .Cells(21, 7 + 3 * i) = txt給与社会保険10月(i).Text
                    .Cells(21, 8 + 3 * i) = txt給与所得税10月(i).Text
                    .Cells(22, 6 + 3 * i) = txt給与11月(i).Text
                    .Cells(22, 7 + 3 * i) = txt給与社会保険11月(i).Text
                    .Cells(22, 8 + 3 * i) = txt給与所得税11月(i).Text
                    .Cells(23, 6 + 3 * i) = txt給与12月(i).Text
                    .Cells(23, 7 + 3 * i) = txt給与社会保険12月(i).Text
                    .Cells(23, 8 + 3 * i) = txt給与所得税12月(i).Text

                    ' The four bonus entries A to D go in rows 27 to 30, one per row, with the
                    ' same three-column split as the monthly rows. Rows 24 to 26 are not written.
                    .Cells(27, 6 + 3 * i) = txt賞与A月(i).Text
                    .Cells(27, 7 + 3 * i) = txt賞与社会保険A月(i).Text
                    .Cells(27, 8 + 3 * i) = txt賞与所得税A月(i).Text
                    .Cells(28, 6 + 3 * i) = txt賞与B月(i).Text
                    .Cells(28, 7 + 3 * i) = txt賞与社会保険B月(i).Text
                    .Cells(28, 8 + 3 * i) = txt賞与所得税B月(i).Text
                    .Cells(29, 6 + 3 * i) = txt賞与C月(i).Text
                    .Cells(29, 7 + 3 * i) = txt賞与社会保険C月(i).Text
                    .Cells(29, 8 + 3 * i) = txt賞与所得税C月(i).Text
                    .Cells(30, 6 + 3 * i) = txt賞与D月(i).Text
                    .Cells(30, 7 + 3 * i) = txt賞与社会保険D月(i).Text
                    ' Text box contents are assigned as they are, with no parsing or validation.
                    ' Empty boxes give empty cells.
                    .Cells(30, 8 + 3 * i) = txt賞与所得税D月(i).Text
                End With
            Next
        End With

        ' With alerts off, Excel shows no confirmation prompts during the save and close. The
        ' setting is turned back on after the close.
        app.DisplayAlerts = False
        app.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\給与データ入力(H" & Year(Now) - 1988 & "FY).xlsx")
        ' Closing with True saves once more, to the path just given by SaveAs rather than to the
        ' template.
        app.ActiveWorkbook.Close(True)
        app.DisplayAlerts = True
        Dim msg As String = "「給与データ入力」を作成しました。" & vbCrLf & vbCrLf
        msg = msg & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\給与データ入力(" & "H" & Year(Now) - 1988 & "FY).xlsx" & vbCrLf
        msg = msg & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？"
        ' The user's answer decides whether the print-count dialog opens. Either way the workbook
        ' has already been saved and closed.
        Dim n As String = MsgBox(msg, vbQuestion + vbYesNo, "確認")
        Select Case n
            ' プリント枚数 is shown modally, so the Finally, and the shutdown of the hidden Excel
            ' instance, waits until that dialog closes.
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                ' Choosing No returns here; the release calls and app.Quit below still run in the
                ' Finally.
                Exit Sub
        End Select

        Finally
        ' The references are released from the innermost object outward, worksheet first and
        ' application last, so that nothing held by Excel stays referenced once it quits.
        MRComObject(sheet1, False)
        MRComObject(sheets, False)
        MRComObject(book, False)
        MRComObject(books, False)
        ' Alerts are turned off again before Quit, because an early exit can reach this point with
        ' the workbook still open and alerts on. Without this, Quit could stop at a save prompt in
        ' the hidden window.
        app.DisplayAlerts = False
        app.Quit()
        ' The application reference is released last, after Quit, because the calls above still
        ' use it.
        MRComObject(app, False)
        End Try
    End Sub

End Class
