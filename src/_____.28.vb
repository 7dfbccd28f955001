' Fills an Excel bonus-list template with the values on this form's ten employee columns, saves it
' to the user's Documents folder under the month shown in 実施月, and offers to open the print-count
' dialog. Before writing, it queries the 賞与 table for the pay month chosen on the 登録 form and
' stops if no row matches. Every Excel object the report touches is held in its own variable so
' that the Finally block can release each one and quit the hidden Excel instance. The other
' handlers toggle the protect button and show the help file.
Option Explicit On
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click


        Dim i As Integer, Msg As String, 内容 As String, PATH As Object

        If IO.File.Exists(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "賞与一覧表(" & Me.実施月.Text & ")" & ".xlsx")) = True Then
            ' An earlier report for the same month is removed first, so the new file takes its
            ' name. This runs before Excel starts and outside the Try, so an error here leaves no
            ' Excel process behind.
            Kill(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\賞与一覧表(" & Me.実施月.Text & ")" & ".xlsx")
        End If

        Dim オブジェクト As Guid = New Guid("00024500-0000-0000-C000-000000000046")
        ' A new, separate Excel instance is started on every click and hidden below. It is shut
        ' down only by the Quit in the Finally block.
        Dim Xlb As Excel.Application = New Excel.Application

        ' Each step of the object chain is kept in its own variable rather than chained in one
        ' expression, so the Finally block can release every intermediate COM reference.
        Dim XlBooks As Excel.Workbooks = Xlb.Workbooks
        ' The template is opened directly. SaveAs below writes to the Documents path, and the
        ' template's own path is never saved to.
        Dim xlBook As Excel.Workbook = XlBooks.Open("C:\給与計算\賞与一覧表.xltx")
        Dim xlSheets As Excel.Sheets = xlBook.Worksheets
        Dim xlSheet As Excel.Worksheet = xlSheets.Item(1)


        Xlb.Visible = False
        Try

        Dim conn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' OLE DB binds "?" parameters by position, so the name given below is not used for
        ' matching. The month comes from the 登録 form's combo box, while the file name and month
        ' cell use this form's 実施月.
        Dim da As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 賞与 WHERE 支給年月=?", conn)
        da.SelectCommand.Parameters.AddWithValue("@支給年月", 登録.cbo実施年月.Text)

        Dim dt As New DataTable

        ' Fill opens and closes the connection itself, so conn needs no explicit Open or Close.
        ' The rows only decide whether to continue and supply the title; the cell values come from
        ' the form's controls.
        da.Fill(dt)
        If dt.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If

        ' dt(0) is there: with no bonus row for the month the report has ended with a message
        ' above. The title uses the first three characters of 支給年月.
        xlSheet.Cells(3, 2) = "賞与一覧表（" & Strings.Left(dt(0).Item("支給年月").ToString, 3) & "年度）"
        ' Val reads the leading number of the text, so "07" gives "7月度".
        xlSheet.Cells(5, 2) = Val(実施月.Text) & "月度"

        ' Each database row maps to one employee column, from column 5 (E) for i = 0 to column 14
        ' (N) for i = 9. There are only ten controls per field, so at most ten rows are written.
        For i = 0 To Math.Min(dt.Rows.Count, 10) - 1

            ' Index i in every array below picks the controls numbered i + 1, so i = 0 reads
            ' txt氏名1 and fills column E.
            Dim 氏名() As TextBox = New TextBox() {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}

            Dim 健康保険厚生年金加入() As CheckBox = New CheckBox() {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}

            Dim 介護保険該当() As CheckBox = New CheckBox() {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}

            Dim 雇用保険に加入() As CheckBox = New CheckBox() {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}

            Dim 扶養家族数() As TextBox = New TextBox() {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}

            Dim 前月の課税対象額() As TextBox = New TextBox() {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}

            Dim 課税対象額に対する所得税率() As TextBox = New TextBox() {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}

            Dim 賞与額() As TextBox = New TextBox() {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}

            Dim 賞与及び諸手当の合計() As TextBox = New TextBox() {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}

            Dim その他の非課税分手当() As TextBox = New TextBox() {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}

            Dim 総支給額() As TextBox = New TextBox() {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}

            Dim 健康保険料() As TextBox = New TextBox() {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}

            Dim 介護保険料() As TextBox = New TextBox() {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}

            Dim 厚生年金保険料() As TextBox = New TextBox() {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}

            Dim 雇用保険料() As TextBox = New TextBox() {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}

            Dim 社会保険料調整額() As TextBox = New TextBox() {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}

            Dim 社会保険料控除額の合計() As TextBox = New TextBox() {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}

            Dim 課税対象額() As TextBox = New TextBox() {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}

            Dim 源泉所得税() As TextBox = New TextBox() {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}

            Dim 住民税() As TextBox = New TextBox() {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}

            Dim 税金等控除額の合計() As TextBox = New TextBox() {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}

            Dim 総控除額() As TextBox = New TextBox() {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}

            Dim 税還付() As TextBox = New TextBox() {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}

            Dim 年末調整不足額() As TextBox = New TextBox() {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}

            Dim 差引支給額() As TextBox = New TextBox() {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}

            With xlSheet

                .Cells(5, 5 + i) = 氏名(i).Text

                ' The three check boxes become a ticked or empty box character in rows 6 to 8.
                If 健康保険厚生年金加入(i).Checked = True Then
                    .Cells(6, 5 + i) = "☑"
                Else
                    .Cells(6, 5 + i) = "□"
                End If

                If 介護保険該当(i).Checked = True Then
                    .Cells(7, 5 + i) = "☑"
                Else
                    .Cells(7, 5 + i) = "□"
                End If

                If 雇用保険に加入(i).Checked = True Then
                    .Cells(8, 5 + i) = "☑"
                Else
                    .Cells(8, 5 + i) = "□"
                End If

                ' Rows 13 to 15, 17, 23 to 24 and 27 to 29 are not written here, so they keep
                ' whatever the template holds.
                .Cells(9, 5 + i) = 扶養家族数(i).Text
                .Cells(10, 5 + i) = 前月の課税対象額(i).Text
                .Cells(11, 5 + i) = 課税対象額に対する所得税率(i).Text
                .Cells(12, 5 + i) = 賞与額(i).Text
                .Cells(16, 5 + i) = その他の非課税分手当(i).Text
                .Cells(18, 5 + i) = 健康保険料(i).Text
                .Cells(19, 5 + i) = 介護保険料(i).Text
                .Cells(20, 5 + i) = 厚生年金保険料(i).Text
                .Cells(21, 5 + i) = 雇用保険料(i).Text
                .Cells(22, 5 + i) = 社会保険料調整額(i).Text
                .Cells(25, 5 + i) = 源泉所得税(i).Text
                .Cells(26, 5 + i) = 住民税(i).Text
                .Cells(30, 5 + i) = 税還付(i).Text
                .Cells(31, 5 + i) = 年末調整不足額(i).Text

            End With

        Next i

        ' Alerts are turned off so SaveAs and Close finish without Excel prompts. They are turned
        ' back on after the workbook is closed.
        Xlb.DisplayAlerts = False

        Xlb.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\賞与一覧表(" & Me.実施月.Text & ")" & ".xlsx")

        ' After SaveAs, the active workbook is the new Documents file, so this save goes there and
        ' not to the template.
        Xlb.ActiveWorkbook.Close(True)

        Xlb.DisplayAlerts = True

        内容 = "「個人別給与一覧表」を作成しました。" & vbNewLine & vbNewLine
        ' The folder shown in the message is read through WScript.Shell, not through Environment
        ' as for the save path.
        PATH = CreateObject("WScript.Shell").SpecialFolders("MyDocuments")
        Msg = (内容 & PATH & "\賞与一覧表(" & Me.実施月.Text & ")" & ".xlsx" & vbNewLine & "に保存してあります。") & vbNewLine & "引き続き印刷しますか？"

        Dim リターン As String
        リターン = MsgBox(Msg, vbQuestion + vbYesNo, "確認")

        ' Yes opens the print-count dialog modally, so the Finally cleanup and the Excel shutdown
        ' wait until that dialog closes. No does nothing more.
        Select Case リターン
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo

        End Select


        Finally
        '後始末

        MRComObject(xlSheet)
        ' Objects are released in the reverse order of their creation, each child before the
        ' object that produced it.
        MRComObject(xlSheets)
        MRComObject(xlBook)
        MRComObject(XlBooks)

        ' Quit runs before the Application reference is released, because the call needs a live
        ' reference. This runs also when the report ends early.
        Xlb.Quit()

        ' MRComObject clears Xlb, because its parameter is ByRef.
        MRComObject(Xlb)
        End Try

    End Sub

    ' COMリソース解放
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        ' A Nothing reference is left as it is.
        If objCom Is Nothing Then
            Exit Sub
        End If
        Try
            ' A value that is not a COM object is not released, but it is still set to Nothing
            ' below.
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                If force Then
                    ' With force, every reference the runtime wrapper holds is dropped at once.
                    ' Without it, only one is dropped.
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' Because the parameter is ByRef, the caller's variable is cleared even if the release
            ' throws.
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Calls ReleaseComObject again and again until the count it returns reaches zero, which drops
    ''' every reference the wrapper holds. Any exception is ignored, and the caller's variable is
    ''' cleared in every case.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Dim cnt As Integer

        Try
            If Not objCom Is Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Do
                    cnt = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop Until cnt <= 0
            End If
        Catch
        Finally
            objCom = Nothing
        End Try

    End Sub

    Private Sub cmd保護_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保護.Click
        If cmd保護.Text = "保　護" Then
            管理者パスワード.Show()
        Else
            cmd保護.Text = "保　護"
        End If
    End Sub

    Private Sub cmdヘルプ_Click(sender As Object, e As EventArgs) Handles cmdヘルプ.Click
        Try
            ' Any exception from ShowHelp, not only a missing file, ends in the same message.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try

    End Sub

End Class
