' Builds a spouse special deduction declaration workbook from an Excel template and offers to
' print it. The report button reads the payroll month chosen on the 登録 form, the first 事業者登録 row
' and the サービス実施者 table, and takes per-person names and income figures from this form's text
' boxes. Each Excel COM object it opens is released in a Finally block through MRComObject, and
' Excel is quit there too. The numbered radio buttons each reload サービス実施者 and call RefreshData
' once for every row past their group's starting offset, or show a message when no rows reach that
' group.
Imports System.IO
Partial Public Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Fill opens and closes the connection by itself, so there is no explicit Open or Close.
    ''' RefreshData is called once per row past the tenth: 15 rows give counter 10 to 14, which is
    ''' five calls. counter is not passed, so every call is the same. With 10 rows or fewer only the
    ''' message appears.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer



        da.Fill(dt)

        If dt.Rows.Count > 10 Then
            For counter = 10 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("11～20の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
        End If


    End Sub

    ''' <summary>
    ''' Same pattern with offset 20: 21 rows is the smallest count that makes one RefreshData call,
    ''' and 20 rows shows the message.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 20 Then
            For counter = 20 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("21～30の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If




    End Sub

    ''' <summary>
    ''' Same pattern with offset 30. Each later handler raises the offset by 10, matching the range
    ''' named in its message.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 30 Then
            For counter = 30 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("31～40の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    ''' <summary>
    ''' Offset 40: with 45 rows the loop runs for counter 40 to 44, which is five calls.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 40 Then
            For counter = 40 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("41～50の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 50 Then
            For counter = 50 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("51～60の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 60 Then
            For counter = 60 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("61～70の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 70 Then
            For counter = 70 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("71～80の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 80 Then
            For counter = 80 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("81～90の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

    ''' <summary>
    ''' Last group, offset 90. Any count of 90 rows or fewer shows the 91～100 message.
    ''' </summary>
    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click

        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", data)
        Dim dt As New DataTable
        Dim counter As Integer


        da.Fill(dt)
        If dt.Rows.Count > 90 Then
            For counter = 90 To dt.Rows.Count - 1
                RefreshData()
            Next
        Else
            MsgBox("91～100の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If


    End Sub

    ''' <summary>
    ''' Collects the data, fills cells on the template's first worksheet, saves the result under the
    ''' user's Documents folder and then asks whether to print.
    ''' </summary>
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click

        'ファイルが存在する場合は削除
        Dim FILEEXIST As Boolean = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\配偶者特別控除の申告書(H" & Year(Now) - 1988 & "FY).xlsx")
        ' The file name carries "H" followed by the calendar year minus 1988. The same expression
        ' is rebuilt for SaveAs below, so the file deleted here is the one about to be written.
        If FILEEXIST = True Then Kill(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\配偶者特別控除の申告書(H" & Year(Now) - 1988 & "FY).xlsx")

        ' The Excel instance is created before Try. Every object taken from it is released in
        ' Finally, including when the method returns early inside Try.
        Dim ExcelApps As New Microsoft.Office.Interop.Excel.Application
        Dim ExcelBooks As Microsoft.Office.Interop.Excel.Workbooks = ExcelApps.Workbooks
        Dim ExcelBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim mySheets As Microsoft.Office.Interop.Excel.Sheets = Nothing
        Dim mySheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
        ' The template is opened directly. SaveAs below writes to a new path, so the template file
        ' on disk keeps its content.
        ExcelBook = ExcelBooks.Open("C:\給与計算\給与所得者の配偶者特別控除申告書データ入力.xltx")
        mySheets = ExcelBook.Worksheets
        mySheet = mySheets.Item(1)  'Worksheet指定

        ExcelApps.Visible = False


        Dim data As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adp1 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月=?", data)
        ' OleDb binds "?" placeholders by position, so the parameter name is only a label. The
        ' value is the text of cbo実施年月 on the 登録 form.
        adp1.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        Dim 給与 As New DataTable
        adp1.Fill(給与)
        ' Exit Sub here still runs the Finally block, so Excel is quit even though no cells were
        ' written.
        If 給与.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If

        Dim adp2 As New OleDb.OleDbDataAdapter("SELECT * FROM 事業者登録", data)
        Dim 事業者登録 As New DataTable
        adp2.Fill(事業者登録)
        Dim adp3 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者", data)
        Dim サービス実施者 As New DataTable
        adp3.Fill(サービス実施者)

        With mySheet

            ' The era year is taken from characters 2 and 3 of the first payroll row's 実施年月 text.
            ' With no 給与 row for the selected month the report has ended with a message above.
            .Cells(2, 1) = "平成" & Mid(給与(0)("実施年月").ToString, 2, 2) & "年度分"
            .Cells(11, 2) = "平成" & Mid(給与(0)("実施年月").ToString, 2, 2) & "年度分"
            ' Only the first 事業者登録 row is used. An empty table raises an exception at this index,
            ' and Finally runs before it propagates.
            .Cells(7, 7) = 事業者登録(0)("居宅サービス事業者").ToString
            .Cells(8, 7) = 事業者登録(0)("所在地").ToString

            ' The upper bound caps output at five people and follows the row count. For example, 3
            ' rows give I = 0 to 2, and 0 rows give Min(4, -1) = -1, so the body is skipped. Only
            ' the row count is read; all cell values come from text boxes.
            For I As Integer = 0 To Math.Min(4, サービス実施者.Rows.Count - 1)

                Dim 氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5}
                Dim 配偶者氏名() As TextBox = {txt配偶者氏名1, txt配偶者氏名2, txt配偶者氏名3, txt配偶者氏名4, txt配偶者氏名5}

                Dim 給与所得収入() As TextBox = {txt給与所得収入1, txt給与所得収入2, txt給与所得収入3, txt給与所得収入4, txt給与所得収入5}
                Dim 給与所得必要経費() As TextBox = {txt給与所得必要経費1, txt給与所得必要経費2, txt給与所得必要経費3, txt給与所得必要経費4, txt給与所得必要経費5}
                Dim 給与所得所得金額() As TextBox = {txt給与所得所得金額1, txt給与所得所得金額2, txt給与所得所得金額3, txt給与所得所得金額4, txt給与所得所得金額5}

                Dim 事業所得収入() As TextBox = {txt事業所得収入1, txt事業所得収入2, txt事業所得収入3, txt事業所得収入4, txt事業所得収入5}
                Dim 事業所得必要経費() As TextBox = {txt事業所得必要経費1, txt事業所得必要経費2, txt事業所得必要経費3, txt事業所得必要経費4, txt事業所得必要経費5}
                Dim 事業所得所得金額() As TextBox = {txt事業所得所得金額1, txt事業所得所得金額2, txt事業所得所得金額3, txt事業所得所得金額4, txt事業所得所得金額5}
                Dim 雑所得収入() As TextBox = {txt雑所得収入1, txt雑所得収入2, txt雑所得収入3, txt雑所得収入4, txt雑所得収入5}
                Dim 雑所得必要経費() As TextBox = {txt雑所得必要経費1, txt雑所得必要経費2, txt雑所得必要経費3, txt雑所得必要経費4, txt雑所得必要経費5}
                Dim 雑所得所得金額() As TextBox = {txt雑所得所得金額1, txt雑所得所得金額2, txt雑所得所得金額3, txt雑所得所得金額4, txt雑所得所得金額5}

                Dim 配当所得収入() As TextBox = {txt配当所得収入1, txt配当所得収入2, txt配当所得収入3, txt配当所得収入4, txt配当所得収入5}
                Dim 配当所得必要経費() As TextBox = {txt配当所得必要経費1, txt配当所得必要経費2, txt配当所得必要経費3, txt配当所得必要経費4, txt配当所得必要経費5}
                Dim 配当所得所得金額() As TextBox = {txt配当所得所得金額1, txt配当所得所得金額2, txt配当所得所得金額3, txt配当所得所得金額4, txt配当所得所得金額5}
                Dim 不動産所得収入() As TextBox = {txt不動産所得収入1, txt不動産所得収入2, txt不動産所得収入3, txt不動産所得収入4, txt不動産所得収入5}
                Dim 不動産所得必要経費() As TextBox = {txt不動産所得必要経費1, txt不動産所得必要経費2, txt不動産所得必要経費3, txt不動産所得必要経費4, txt不動産所得必要経費5}

                Dim 不動産所得所得金額() As TextBox = {txt不動産所得所得金額1, txt不動産所得所得金額2, txt不動産所得所得金額3, txt不動産所得所得金額4, txt不動産所得所得金額5}
                Dim 退職所得収入() As TextBox = {txt退職所得収入1, txt退職所得収入2, txt退職所得収入3, txt退職所得収入4, txt退職所得収入5}
                Dim 退職所得必要経費() As TextBox = {txt退職所得必要経費1, txt退職所得必要経費2, txt退職所得必要経費3, txt退職所得必要経費4, txt退職所得必要経費5}
                Dim 退職所得所得金額() As TextBox = {txt退職所得所得金額1, txt退職所得所得金額2, txt退職所得所得金額3, txt退職所得所得金額4, txt退職所得所得金額5}
                Dim 他所得収入() As TextBox = {txt他所得収入1, txt他所得収入2, txt他所得収入3, txt他所得収入4, txt他所得収入5}
                Dim 他所得必要経費() As TextBox = {txt他所得必要経費1, txt他所得必要経費2, txt他所得必要経費3, txt他所得必要経費4, txt他所得必要経費5}
                Dim 他所得所得金額() As TextBox = {txt他所得所得金額1, txt他所得所得金額2, txt他所得所得金額3, txt他所得所得金額4, txt他所得所得金額5}
                Dim 合計所得金額() As TextBox = {txt合計所得金額1, txt合計所得金額2, txt合計所得金額3, txt合計所得金額4, txt合計所得金額5}
                Dim 配偶者の特別控除額() As TextBox = {txt配偶者の特別控除額1, txt配偶者の特別控除額2, txt配偶者の特別控除額3, txt配偶者の特別控除額4, txt配偶者の特別控除額5}
                Dim 控除対象者の配偶者の有無() As TextBox = {txt控除対象者の配偶者の有無1, txt控除対象者の配偶者の有無2, txt控除対象者の配偶者の有無3, txt控除対象者の配偶者の有無4, txt控除対象者の配偶者の有無5}

                ' The column is 5 + 3*(I-1), so I = 0 gives column 2, I = 1 gives 5 and I = 4
                ' gives 14. Each person occupies a three-column block, with income in the block's
                ' first column and expenses one column to the right.
                .Cells(12, 5 + 3 * (I - 1)) = 氏名(I).Text '氏名
                .Cells(13, 5 + 3 * (I - 1)) = 配偶者氏名(I).Text  '配偶者氏名

                ' Salary income writes only its income cell. Each category below also writes the
                ' adjacent expense cell.
                .Cells(15, 5 + 3 * (I - 1)) = 給与所得収入(I).Text
                .Cells(16, 5 + 3 * (I - 1)) = 事業所得収入(I).Text
                .Cells(16, 6 + 3 * (I - 1)) = 事業所得必要経費(I).Text
                .Cells(17, 5 + 3 * (I - 1)) = 雑所得収入(I).Text
                .Cells(17, 6 + 3 * (I - 1)) = 雑所得必要経費(I).Text
                .Cells(18, 5 + 3 * (I - 1)) = 配当所得収入(I).Text
                .Cells(18, 6 + 3 * (I - 1)) = 配当所得必要経費(I).Text
                .Cells(19, 5 + 3 * (I - 1)) = 不動産所得収入(I).Text
                .Cells(19, 6 + 3 * (I - 1)) = 不動産所得必要経費(I).Text
                .Cells(20, 5 + 3 * (I - 1)) = 退職所得収入(I).Text
                .Cells(20, 6 + 3 * (I - 1)) = 退職所得必要経費(I).Text
                .Cells(21, 5 + 3 * (I - 1)) = 他所得収入(I).Text
                .Cells(21, 6 + 3 * (I - 1)) = 他所得必要経費(I).Text

            Next
        End With

        ' Alerts are off so SaveAs and Close do not stop on Excel confirmation prompts.
        ExcelApps.DisplayAlerts = False 'エクセル確認メッセージOFF

        ' ActiveWorkbook is the template opened above, since this Excel instance opens no other
        ' book. The path must match the one checked and deleted at the start.
        ExcelApps.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\配偶者特別控除の申告書(H" & Year(Now) - 1988 & "FY).xlsx")
        ' Close(True) saves the book again, now to the path given to SaveAs.
        ExcelApps.ActiveWorkbook.Close(True)
        ExcelApps.DisplayAlerts = True 'エクセル確認メッセージON


        Dim msgresult As String
        Dim strMessage As String = ""
        strMessage = strMessage & "「配偶者特別控除の申告書」を作成しました。" & vbNewLine & vbNewLine
        ' The displayed path uses the MyDocuments folder from WScript.Shell, while the save uses
        ' Environment.SpecialFolder.Personal. Both name the user's Documents folder.
        strMessage = strMessage & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\配偶者特別控除の申告書(" & "H" & Year(Now) - 1988 & "FY).xlsx" & vbNewLine & "に保存してあります。" & vbNewLine & "引き続き印刷しますか？"
        msgresult = MsgBox(strMessage, vbQuestion + vbYesNo, "確認")

        ' Yes opens プリント枚数 modally before Finally runs, so Excel stays running until that dialog
        ' closes. No returns at once, and Finally still releases Excel.
        Select Case msgresult
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                Exit Sub
        End Select


        Finally
        '後処理
        Call MRComObject(mySheet)    'Worksheet解放
        Call MRComObject(mySheets)   'ExcelBookCollection解放
        Call MRComObject(ExcelBook)  'ExcelBook解放
        Call MRComObject(ExcelBooks) 'ExcelBooksExcel解放
        ' Sheet, sheets, book and books are released child-first before Quit, and the Application
        ' reference is released last. Alerts are switched off again because an early return leaves
        ' them on, which would let Quit prompt about the unsaved template.
        ExcelApps.DisplayAlerts = False
        ExcelApps.Quit()
        Call MRComObject(ExcelApps)  'Excel解放
        End Try

    End Sub

    ''' <summary>
    ''' Releases one runtime reference to a COM object, or all of them when force is True, then
    ''' clears the caller's variable. The Class constraint allows the Nothing check and the ByRef
    ''' assignment. Non-COM objects are only cleared.
    ''' </summary>
    Public Overloads Sub MRComObject(Of T As {Class})(ByRef objCom As T, Optional ByVal force As Boolean = False)
        If objCom Is Nothing Then
            Return
        End If
        Try
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                If force Then
                    ' FinalReleaseComObject sets the reference count to zero in one call.
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    ' ReleaseComObject drops the count by one, which is enough for objects that
                    ' were fetched once.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' Because the parameter is ByRef, the caller's variable becomes Nothing even when the
            ' release throws.
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Loops ReleaseComObject until it reports a count of zero or less, so every runtime reference
    ''' is dropped. Any exception is swallowed, and the caller's variable is always set to Nothing.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            While (objCom IsNot Nothing) AndAlso _
                System.Runtime.InteropServices.Marshal.IsComObject(objCom)
                ' ReleaseComObject returns the remaining count. For example, an object referenced
                ' three times leaves the loop on the third call.
                If System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom) <= 0 Then
                    Exit While
                End If
            End While
        Catch
        Finally
            objCom = Nothing
        End Try
    End Sub

    Private Sub cmdヘルプ_Click(sender As Object, e As EventArgs) Handles cmdヘルプ.Click
        Try
            '　HelpFileNaemのパラメータには，helpファイルがセットアップファイルにより
            '　コピーされるHDDのﾊﾟｽを含めて記述する
            Call Help.ShowHelp(Me, helpFileName)
        Catch
            ' Any failure from ShowHelp, not only a missing file, ends up showing this same
            ' message.
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub


End Class
