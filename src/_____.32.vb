' Builds a bonus statement workbook. The create button removes any earlier output file in My
' Documents, opens an Excel template and reads the bonus rows for the entered pay month, joined to
' each person's name, from an Access database over OLE DB. It writes each row into its own block
' on the first sheet, saves the result as .xlsx and offers to print. A Finally block then releases
' the COM references and quits Excel. The other handlers toggle protection, show help and close
' the form.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Partial Public Class 賞与明細書
    Inherits System.Windows.Forms.Form

    Dim helpFileName As String

    '帳票作成ボタン
    Private Sub cmd帳票作成_Click(sender As System.Object, e As System.EventArgs) Handles cmd帳票作成.Click

        'Excel起動処理
        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\賞与明細書(" & 氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx") Then
            ' The output is deleted first so SaveAs below writes a fresh file; the path here, at
            ' SaveAs and in the message must be built identically. Year(Now) - 1988 gives the year
            ' number in the name, for example 2020 becomes 32.
            Kill((Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\賞与明細書(" & 氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx"))
        End If
        'Excelオブジェクト作成
        Dim app_excel As Excel.Application
        Dim books_Book As Excel.Workbooks
        Dim book_Book As Excel.Workbook
        Dim sheet_Sheet As Excel.Worksheet
        Dim sheets_Sheet As Excel.Sheets
        Dim open_path As String
        ' Excel is started outside the Try, so Finally can always call Quit on it; if Open fails,
        ' the unset workbook and sheet variables are Nothing, which MRComObject simply skips.
        app_excel = New Excel.Application
        Try
        books_Book = app_excel.Workbooks
        open_path = "C:\給与計算\賞与明細書.xltx"
        book_Book = books_Book.Open(open_path)
        sheets_Sheet = book_Book.Worksheets
        ' Every record goes onto this one worksheet, not one sheet per person.
        sheet_Sheet = sheets_Sheet.Item(1)
        app_excel.Visible = False

        'DBへ接続
        Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Jet binds the ? placeholder by position, so the name given to the parameter below is
        ' only a label.
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=?",
                                                              connection)
        adapter.SelectCommand.Parameters.AddWithValue("@支給年月", 支給年月.Text)
        Dim dataTable As New System.Data.DataTable
        'DataTable に取得
        adapter.Fill(dataTable)
        ' Each record fills a 16-row block, so record i = 2 starts at row 3 + 32 = 35. With no
        ' matching rows nothing is written, but the empty template is still saved.
        For i As Integer = 0 To dataTable.Rows.Count - 1
            '各シートに出力
            With sheet_Sheet
                'セルに値を設定する
                .Cells(3 + 16 * i, 4) = Microsoft.VisualBasic.Left(支給年月.Text, 3)
                ' The first three characters of the pay month go to column 4. The last two pass
                ' through Val, so "07" is written as 7.
                .Cells(3 + 16 * i, 6) = Val(Microsoft.VisualBasic.Right(支給年月.Text, 2))
                ' Values are written as text via ToString, so a DBNull field becomes an empty
                ' cell.
                .Cells(3 + 16 * i, 9) = dataTable(i)("所属コード").ToString
                .Cells(3 + 16 * i, 14) = dataTable(i)("WoID").ToString
                .Cells(3 + 16 * i, 19) = dataTable(i)("氏名").ToString
                .Cells(6 + 16 * i, 16) = dataTable(i)("賞与額").ToString
                .Cells(8 + 16 * i, 26) = dataTable(i)("その他の非課税分").ToString
                .Cells(8 + 16 * i, 27) = dataTable(i)("非課税額計").ToString
                .Cells(8 + 16 * i, 28) = dataTable(i)("総支給額").ToString
                .Cells(10 + 16 * i, 4) = dataTable(i)("健康保険料").ToString
                .Cells(10 + 16 * i, 11) = dataTable(i)("厚生年金保険料").ToString
                .Cells(10 + 16 * i, 16) = dataTable(i)("雇用保険料").ToString
                .Cells(10 + 16 * i, 20) = dataTable(i)("社会保険料控除額の合計").ToString
                .Cells(10 + 16 * i, 23) = dataTable(i)("課税対象額").ToString
                .Cells(10 + 16 * i, 26) = dataTable(i)("源泉所得税").ToString
                .Cells(10 + 16 * i, 27) = dataTable(i)("住民税").ToString
                .Cells(10 + 16 * i, 28) = dataTable(i)("総控除額").ToString
                .Cells(12 + 16 * i, 4) = dataTable(i)("社会保険料調整額").ToString
                .Cells(12 + 16 * i, 11) = dataTable(i)("介護保険料").ToString
                .Cells(12 + 16 * i, 26) = dataTable(i)("税還付").ToString
                .Cells(12 + 16 * i, 27) = dataTable(i)("年末調整不足額").ToString
                .Cells(12 + 16 * i, 28) = dataTable(i)("差引支給額").ToString
                .Cells(15 + 16 * i, 4) = dataTable(i)("就業日数").ToString
                .Cells(15 + 16 * i, 5) = dataTable(i)("出勤日数").ToString
                .Cells(15 + 16 * i, 7) = dataTable(i)("有給休暇日数").ToString
                .Cells(15 + 16 * i, 10) = dataTable(i)("特別日数").ToString
                .Cells(15 + 16 * i, 12) = dataTable(i)("欠勤日数").ToString
                .Cells(15 + 16 * i, 13) = dataTable(i)("遅刻日数").ToString
                .Cells(15 + 16 * i, 17) = dataTable(i)("出勤時間").ToString
                .Cells(15 + 16 * i, 19) = dataTable(i)("残業時間").ToString
                .Cells(15 + 16 * i, 21) = dataTable(i)("深夜残業時間").ToString
                .Cells(15 + 16 * i, 22) = dataTable(i)("休日出勤時間").ToString
                ' 差引支給額 is written twice, to row 12 and to row 15 of the block.
                .Cells(15 + 16 * i, 28) = dataTable(i)("差引支給額").ToString

            End With
        Next

        ' Turning alerts off stops Excel from prompting during SaveAs and Close; they are switched
        ' back on afterwards.
        app_excel.DisplayAlerts = False

        'Excelの上書き保存
        Dim wb As Microsoft.Office.Interop.Excel.Workbook
        ' ActiveWorkbook is the template opened above, since it is the only workbook in this
        ' hidden instance.
        wb = app_excel.ActiveWorkbook
        wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\賞与明細書(" & 氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx")
        'Excelを閉じる
        app_excel.ActiveWorkbook.Close(True)
        app_excel.DisplayAlerts = True

        Dim input As String
        Dim 文言 = "「賞与明細書」を作成しました。" & vbCrLf & vbCrLf
        input = MsgBox(文言 & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\賞与明細書(" & 氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx" & vbCrLf & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？", _
                       MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                       "確認")

        Select Case input
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                ' Exit Sub inside the Try still runs the Finally block, so Excel is released on
                ' both answers.
                Exit Sub
        End Select

        Finally
        'COMの解放
        MRComObject(sheet_Sheet)
        MRComObject(sheets_Sheet)
        MRComObject(book_Book)
        MRComObject(books_Book)

        'Excel終了
        app_excel.DisplayAlerts = False
        app_excel.Quit()
        MRComObject(app_excel)
        End Try

    End Sub
    ''' <summary>
    ''' ByRef lets the caller's variable be set to Nothing even if the release throws. The default
    ''' decrements the wrapper count once, while force drops it to zero at once.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        If objCom Is Nothing Then Return
        Try
            If Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                If force = True Then
                    '特殊な場合強制開放を行う。  
                    Dim i As Integer = Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    'COMの解放。  
                    Dim i As Integer = Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            objCom = Nothing
        End Try
    End Sub

    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            ' The loop repeats ReleaseComObject until the count reaches zero, and the empty Catch
            ' ignores any error.
            If Not objCom Is Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Dim ret2 As Integer
                Do
                    ret2 = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop While ret2 > 0
            End If
        Catch
            ' 何もしない 
        Finally
            objCom = Nothing
        End Try
    End Sub

    Private Sub cmd保護_Click(sender As System.Object, e As System.EventArgs) Handles cmd保護.Click
        ' The caption must match exactly, including the full-width space. With that caption the
        ' admin password form opens and the caption is left unchanged; any other caption is reset
        ' to it.
        If cmd保護.Text = "保　護" Then
            管理者パスワード.Show()

            Exit Sub
        Else
            cmd保護.Text = "保　護"
        End If
    End Sub

    Private Sub cmdHelp_Click(sender As System.Object, e As System.EventArgs) Handles cmdHelp.Click
        Try
            ' Any failure here, such as a missing help file, is reported as a message instead of
            ' being raised.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub

End Class
