' A bonus-list form that reads the サービス実施者 and 賞与 tables from a Jet database through OleDb and
' fills one person's bonus sheet in Excel. The First, Previous and Last buttons write 整理番号 and 氏名
' into the text boxes and then call RefreshData. The report button opens the Excel template,
' copies the checkboxes and text boxes ending in 2 to column 5 and those ending in 4 to column 7,
' and saves the book in My Documents under the person's name. It then offers to print, and its
' Finally block releases the Excel COM objects. Panel1's paint handler draws a shadowed heading.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Public Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text in 氏名 is written to C5 and also becomes part of the saved workbook's file name, so
    ''' it names the output file.
    ''' </summary>
    Friend WithEvents 氏名 As System.Windows.Forms.TextBox
    Friend WithEvents cmd保護 As System.Windows.Forms.Button
    ''' <summary>
    ''' The checkboxes ending in 2 fill rows 6 to 8 of column E, and those ending in 4 fill the same
    ''' rows of column G.
    ''' </summary>
    Friend WithEvents chk雇用保険に加入4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk雇用保険に加入2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk介護保険該当2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk健康保険厚生年金加入2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' txt整理番号 holds the current number; Previous and Last start from its text, and the lookups
    ''' below put it straight into their WHERE clause.
    ''' </summary>
    Friend WithEvents txt整理番号 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Steps back by subtracting one from the shown number rather than moving to the previous row;
    ''' for example, "7" becomes 6 and "1" becomes 0, which is raised back to 1.
    ''' </summary>
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da1 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt1 As New DataTable
        da1.Fill(dt1)

        Dim intNumber As Integer
        intNumber = Val(txt整理番号.Text)
        intNumber = intNumber - 1
        ' Stepping back from 1 stays on record 1, so the lower bound is clamped. Val reads the
        ' box as 0 while it is still empty, before First has shown a record.
        If intNumber < 1 Then
            intNumber = 1
        End If

        txt整理番号.Text = CStr(intNumber)

        'データソース
        Dim strSQL As String = "SELECT * FROM サービス実施者" & " WHERE 整理番号=" & txt整理番号.Text
        ' The WHERE text comes from CStr of an Integer set just above, so at this point it is
        ' always a plain whole number.
        Dim da As New OleDbDataAdapter(strSQL, cn)

        'データセット設定
        Dim dt As New DataTable
        da.Fill(dt)

        ' If no row has this number, 氏名 is cleared so no earlier name stays with the new number.
        If dt.Rows.Count > 0 Then
            氏名.Text = dt(0).Item("氏名").ToString
        Else
            氏名.Text = ""
        End If

        ' RefreshData runs last, once both 整理番号 and 氏名 hold the new record.
        RefreshData()

    End Sub

    ''' <summary>
    ''' Row 0 of the table sorted by 整理番号 is the lowest number; the table must hold at least one
    ''' row, because row 0 is read without a count check.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da1 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt1 As New DataTable
        da1.Fill(dt1)

        氏名.Text = dt1(0).Item("氏名").ToString
        txt整理番号.Text = dt1(0).Item("整理番号").ToString

        RefreshData()

    End Sub

    ''' <summary>
    ''' With rows 1, 2 and 5 the number becomes 5; on an empty table the box keeps its own value,
    ''' run through Val and CStr, so an empty box becomes "0".
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da1 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt1 As New DataTable
        da1.Fill(dt1)

        Dim intNumber As Integer
        intNumber = Val(txt整理番号.Text)
        ' The last number is taken from the final row in 整理番号 order.
        If dt1.Rows.Count > 0 Then
            intNumber = CInt(dt1(dt1.Rows.Count - 1).Item("整理番号"))
        End If
        txt整理番号.Text = CStr(intNumber)

        'データソース
        Dim strSQL As String = "SELECT * FROM サービス実施者" & " WHERE 整理番号=" & txt整理番号.Text
        Dim da As New OleDbDataAdapter(strSQL, cn)

        'データセット設定
        Dim dt As New DataTable
        da.Fill(dt)

        ' Unlike Previous, 氏名 is left unchanged when no row has the number.
        If dt.Rows.Count > 0 Then
            氏名.Text = dt(0).Item("氏名").ToString
        End If

        RefreshData()

    End Sub

    ''' <summary>
    ''' The output path is My Documents plus 氏名; an existing file with that name is deleted first,
    ''' and the sheet is then filled from the 賞与 rows for the month chosen in 登録.cbo実施年月.
    ''' </summary>
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click
        If (System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\個人別賞与一覧表(" & 氏名.Text & ")" & ".xlsx")) Then
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\個人別賞与一覧表(" & 氏名.Text & ")" & ".xlsx")
        End If

        ' Each Excel object is kept in its own variable so that the Finally block can release each
        ' one separately.
        Dim xlApp As New Excel.Application
        Dim xlBooks As Excel.Workbooks = xlApp.Workbooks
        Dim xlBook As Excel.Workbook = xlBooks.Open("C:\給与計算\個人別賞与一覧表.xltx")
        Dim xlSheets As Excel.Sheets = xlBook.Worksheets
        Dim xlSheet As Excel.Worksheet = xlSheets(1)

        xlApp.Visible = False
        Try

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OleDb parameters are positional, so the "?" name only fills the single placeholder.
        Dim da As New OleDbDataAdapter("SELECT * FROM 賞与 WHERE 支給年月=?", cn)
        da.SelectCommand.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        Dim dt As New DataTable
        da.Fill(dt)

        ' When no 賞与 row matches the selected month, Excel is closed and nothing is written. The
        ' heading uses the first three characters of 支給年月 followed by 年度.
        If dt.Rows.Count = 0 Then
            xlBook.Close(False)
            Exit Sub
        End If
        xlSheet.Cells(3, 2) = "個人別賞与一覧表" & "（" & Strings.Left(dt(0).Item("支給年月").ToString, 3) & "年度）"
        ' Cells takes (row, column), so this writes C5; the heading above goes to B3.
        xlSheet.Cells(5, 3) = 氏名.Text
        With xlSheet
            ' Column E gets the set ending in 2; the rows used are 6–12, 16, 18–22, 25–26 and
            ' 30–31, with the box text assigned as it is.
            If chk健康保険厚生年金加入2.Checked = True Then
                .Cells(6, 5) = "☑"
            Else
                .Cells(6, 5) = "□"
            End If
            If chk介護保険該当2.Checked = True Then
                .Cells(7, 5) = "☑"
            Else
                .Cells(7, 5) = "□"
            End If
            If chk雇用保険に加入2.Checked = True Then
                .Cells(8, 5) = "☑"
            Else
                .Cells(8, 5) = "□"
            End If
            .Cells(9, 5) = txt扶養家族数2.Text
            .Cells(10, 5) = txt前月の課税対象額2.Text
            .Cells(11, 5) = txt課税対象額に対する所得税率2.Text
            .Cells(12, 5) = txt賞与額2.Text
            .Cells(16, 5) = txtその他の非課税分2.Text
            .Cells(18, 5) = txt健康保険料2.Text
            .Cells(19, 5) = txt介護保険料2.Text
            .Cells(20, 5) = txt厚生年金保険料2.Text
            .Cells(21, 5) = txt雇用保険料2.Text
            .Cells(22, 5) = txt社会保険料調整額2.Text
            .Cells(25, 5) = txt源泉所得税2.Text
            .Cells(26, 5) = txt住民税2.Text
            .Cells(30, 5) = txt税還付2.Text
            .Cells(31, 5) = txt年末調整不足額2.Text
        End With
        With xlSheet
            ' Column G gets the set ending in 4, using the same rows as column E.
            If chk健康保険厚生年金加入4.Checked = True Then
                .Cells(6, 7) = "☑"
            Else
                .Cells(6, 7) = "□"
            End If
            If chk介護保険該当4.Checked = True Then
                .Cells(7, 7) = "☑"
            Else
                .Cells(7, 7) = "□"
            End If
            If chk雇用保険に加入4.Checked = True Then
                .Cells(8, 7) = "☑"
            Else
                .Cells(8, 7) = "□"
            End If
            .Cells(9, 7) = txt扶養家族数4.Text
            .Cells(10, 7) = txt前月の課税対象額4.Text
            .Cells(11, 7) = txt課税対象額に対する所得税率4.Text
            .Cells(12, 7) = txt賞与額4.Text
            .Cells(16, 7) = txtその他の非課税分4.Text
            .Cells(18, 7) = txt健康保険料4.Text
            .Cells(19, 7) = txt介護保険料4.Text
            .Cells(20, 7) = txt厚生年金保険料4.Text
            .Cells(21, 7) = txt雇用保険料4.Text
            .Cells(22, 7) = txt社会保険料調整額4.Text
            .Cells(25, 7) = txt源泉所得税4.Text
            .Cells(26, 7) = txt住民税4.Text
            .Cells(30, 7) = txt税還付4.Text
            .Cells(31, 7) = txt年末調整不足額4.Text
        End With

        ' Alerts are off for SaveAs and Close so that Excel shows no prompt; ActiveWorkbook is the
        ' only book this new Excel instance has opened.
        xlApp.DisplayAlerts = False
        xlApp.ActiveWorkbook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\個人別賞与一覧表(" & 氏名.Text & ")" & ".xlsx")
        xlApp.ActiveWorkbook.Close(True)
        xlApp.DisplayAlerts = True

        ' The folder shown in the message comes from WScript.Shell, separately from the
        ' Environment path used to save.
        Dim strText As String = "「" & "個人別給与一覧表" & "」を作成しました。" & vbNewLine & vbNewLine & _
            CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & _
            "\個人別賞与一覧表(" & 氏名.Text & ")" & ".xlsx" & vbNewLine & _
            "に保存してあります。" & vbNewLine & _
            "引き続き印刷しますか？"
        Dim strResult As String
        ' CStr turns the MsgBoxResult into its number as text, such as "6" for Yes, and Select
        ' Case converts it back to compare it with vbYes and vbNo.
        strResult = CStr(MsgBox(strText, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "確認"))

        Select Case strResult
            ' ShowDialog blocks, so the Excel cleanup in Finally waits until プリント枚数 is closed.
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                Exit Sub
        End Select

        Finally
        ' Children are released before their parents, and Quit runs before the Application object
        ' is released, also when the report ends early.
        MRComObject(xlSheet)
        MRComObject(xlSheets)
        MRComObject(xlBook)
        MRComObject(xlBooks)
        xlApp.DisplayAlerts = False
        xlApp.Quit()
        MRComObject(xlApp)
        End Try
    End Sub

    ''' <summary>
    ''' By default this removes one runtime-callable-wrapper reference, and with force it removes
    ''' all of them. Non-COM objects are only set to Nothing. Exceptions are not caught, but ByRef
    ''' and Finally still clear the caller's variable.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T,
                                          Optional ByVal force As Boolean = False)

        If objCom Is Nothing Then
            Return
        End If

        Try

            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then

                If force = True Then
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If

            End If

        Finally

            objCom = Nothing

        End Try
    End Sub

    ''' <summary>
    ''' ReleaseComObject is called again and again until the returned count is 0, which releases
    ''' every reference. The empty Catch hides any error, and the caller's variable is cleared in
    ''' every case.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Const FAIL As Integer = 0
        Dim result As Integer = FAIL
        Try
            If objCom IsNot Nothing _
                AndAlso Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Do
                    result = Runtime.InteropServices.Marshal.
                        ReleaseComObject(objCom)
                Loop While result > FAIL
            End If
        Catch
        Finally
            objCom = Nothing
        End Try
    End Sub

    Private Sub cmd保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保存.Click
        保存()
    End Sub


    Private Sub cmd保護_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保護.Click
        If cmd保護.Text = "保　護" Then
            管理者パスワード.Show()
        Else
            cmd保護.Text = "保　護"
        End If
    End Sub

    Private Sub cmd賞与明細書_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd賞与明細書.Click
        賞与明細書.Show()
    End Sub

    ''' <summary>
    ''' Closes this form and shows 賞与計算 in its place.
    ''' </summary>
    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        賞与計算.Show()
    End Sub

    Dim SW As Boolean

    'フォーム上の文字を印刷する設定
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The same text is drawn twice, first silver at (8,12) and then purple at (4,8), so the
        ' silver copy shows 4 pixels below and to the right as a shadow.
        Dim HFont As New Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim SB1 As New System.Drawing.SolidBrush(Color.Silver) '「影」の色を指定
        Dim SB2 As New System.Drawing.SolidBrush(Color.Purple) '「本体」の色を指定
        ' Label64's text is followed by "H", then the current year minus 1988, which & turns into
        ' text, and then 年度）.
        Dim Text As String = Label64.Text & "H" & Year(Now) - 1988 & "年度）"
        e.Graphics.DrawString(Text, HFont, SB1, 8, 12)
        e.Graphics.DrawString(Text, HFont, SB2, 4, 8)
        ' New font and brushes are made on every paint, so each paint disposes of them before
        ' returning.
        HFont.Dispose()
        SB1.Dispose()
        SB2.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every repaint of Panel1 and draws onto the Graphics object that comes with the
    ''' event.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

End Class
