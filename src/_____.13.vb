' Builds a payslip workbook in Excel from one month's pay records and offers to print it. The
' click handler opens an Excel template and reads the month's pay rows, joined with each worker's
' name and address, from an Access database through OleDb. It writes each row into its own 16-row
' block of the first sheet, saves the result under My Documents and asks whether to print. Its
' Finally block hands every Excel object to MRComObject so the Excel process can end, and
' ComObjectRelease offers a looping release of one object.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form


    Private Sub cmd帳票作成_Click(sender As System.Object, e As System.EventArgs) Handles cmd帳票作成.Click

        ' The output name ends with "H" plus the current year minus 1988. An existing file of that
        ' name is deleted first, before Excel is started, so if Kill fails on a locked file the
        ' handler stops with no Excel instance to clean up.
        If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\給与明細書(" & txt氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx") Then
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\給与明細書(" & txt氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx")
        End If

        ' Excelオブジェクトの作成
        Dim oApp As Excel.Application
        ' oApp is created outside Try so the Finally block can always call Quit on it. The four
        ' Nothing-initialised references let MRComObject skip any that were never assigned when an
        ' error occurs early.
        oApp = New Excel.Application
        Dim oBooks As Excel.Workbooks = Nothing
        Dim oBook As Excel.Workbook = Nothing
        Dim oSheets As Excel.Sheets = Nothing
        Dim Sft As Excel.Worksheet = Nothing
        Try
        oBooks = oApp.Workbooks
        Dim sFile As String = "C:\給与計算\給与明細書.xltx"
        oBook = oBooks.Open(sFile)

        oSheets = oBook.Worksheets
        Sft = oSheets.Item(1)

        oApp.Visible = False

        Dim DBConect As OleDbConnection
        DBConect = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim myDA_Pay As OleDbDataAdapter
        myDA_Pay = New OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 " & _
                                        "FROM 給与 " & _
                                        "INNER JOIN サービス実施者 " & _
                                        "ON 給与.WoID = サービス実施者.整理番号 " & _
                                        "WHERE 給与.実施年月 = ? " & _
                                        "ORDER BY 給与.WoID;", DBConect)
        ' OleDb parameters are positional, so the name is only a label and the single ? takes the
        ' text of the month combo box on the 登録 form. Fill opens and closes the connection itself.
        myDA_Pay.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        Dim myDT_Pay As DataTable
        myDT_Pay = New DataTable()
        Dim intINDX As Integer
        myDA_Pay.Fill(myDT_Pay)

        Dim myDA_SIS As OleDbDataAdapter
        myDA_SIS = New OleDbDataAdapter("SELECT * FROM サービス実施者", DBConect)
        Dim myDT_SIS As DataTable
        myDT_SIS = New DataTable()
        myDA_SIS.Fill(myDT_SIS)

        ' Record n fills rows 3+16n to 15+16n, so for n=2 the header is row 35, the amounts are
        ' rows 38 to 44 and attendance is row 47. With no rows the template is saved unfilled.
        For intINDX = 0 To myDT_Pay.Rows.Count - 1
            With Sft
                ' Column 4 gets the first three characters of the pay-month text, and column 6
                ' gets the last two converted by Val, which gives 0 when they are not digits.
                .Cells(3 + 16 * intINDX, 4) = Strings.Left(txt支給年月.Text, 3)
                .Cells(3 + 16 * intINDX, 6) = Val(Strings.Right(txt支給年月.Text, 2))
                ' DBNull.ToString gives an empty string, so null columns leave blank cells.
                .Cells(3 + 16 * intINDX, 9) = myDT_Pay.AsEnumerable(intINDX)("所属コード").ToString
                .Cells(3 + 16 * intINDX, 14) = myDT_Pay.AsEnumerable(intINDX)("WoID").ToString
                .Cells(3 + 16 * intINDX, 19) = myDT_Pay.AsEnumerable(intINDX)("氏名").ToString

                .Cells(6 + 16 * intINDX, 4) = myDT_Pay.AsEnumerable(intINDX)("基本給").ToString
                ' Overtime pay is the sum of rate times hours for normal, late-night and holiday
                ' work, and Val turns blanks into 0. For example, rate 1500 with 10 hours, no
                ' late-night work, and rate 2000 with 8 holiday hours gives 15000+0+16000 = 31000.
                .Cells(6 + 16 * intINDX, 11) = Val(myDT_Pay.AsEnumerable(intINDX)("残業単価").ToString) * Val(myDT_Pay.AsEnumerable(intINDX)("残業時間").ToString) + _
                                                Val(myDT_Pay.AsEnumerable(intINDX)("深夜残業単価").ToString) * Val(myDT_Pay.AsEnumerable(intINDX)("深夜残業時間").ToString) + _
                                                Val(myDT_Pay.AsEnumerable(intINDX)("休日残業単価").ToString) * Val(myDT_Pay.AsEnumerable(intINDX)("休日出勤時間").ToString)
                .Cells(6 + 16 * intINDX, 16) = myDT_Pay.AsEnumerable(intINDX)("賞与").ToString
                .Cells(6 + 16 * intINDX, 20) = myDT_Pay.AsEnumerable(intINDX)("家族手当").ToString
                .Cells(6 + 16 * intINDX, 23) = myDT_Pay.AsEnumerable(intINDX)("業務手当").ToString

                .Cells(6 + 16 * intINDX, 26) = myDT_Pay.AsEnumerable(intINDX)("aaa").ToString
                .Cells(6 + 16 * intINDX, 27) = myDT_Pay.AsEnumerable(intINDX)("bbb").ToString
                .Cells(6 + 16 * intINDX, 28) = myDT_Pay.AsEnumerable(intINDX)("ccc").ToString

                .Cells(8 + 16 * intINDX, 4) = myDT_Pay.AsEnumerable(intINDX)("ddd").ToString
                .Cells(8 + 16 * intINDX, 11) = myDT_Pay.AsEnumerable(intINDX)("eee").ToString
                .Cells(8 + 16 * intINDX, 16) = myDT_Pay.AsEnumerable(intINDX)("fff").ToString
                .Cells(8 + 16 * intINDX, 20) = myDT_Pay.AsEnumerable(intINDX)("課税分交通費").ToString
                .Cells(8 + 16 * intINDX, 23) = myDT_Pay.AsEnumerable(intINDX)("非課税分交通費").ToString

                .Cells(8 + 16 * intINDX, 26) = myDT_Pay.AsEnumerable(intINDX)("その他の非課税分").ToString
                .Cells(8 + 16 * intINDX, 27) = myDT_Pay.AsEnumerable(intINDX)("非課税分賃金額の合計").ToString
                .Cells(8 + 16 * intINDX, 28) = myDT_Pay.AsEnumerable(intINDX)("総支給額").ToString

                .Cells(10 + 16 * intINDX, 4) = myDT_Pay.AsEnumerable(intINDX)("健康保険料").ToString
                .Cells(10 + 16 * intINDX, 11) = myDT_Pay.AsEnumerable(intINDX)("厚生年金保険料").ToString
                .Cells(10 + 16 * intINDX, 16) = myDT_Pay.AsEnumerable(intINDX)("雇用保険料").ToString
                .Cells(10 + 16 * intINDX, 20) = myDT_Pay.AsEnumerable(intINDX)("社会保険料控除額の合計").ToString
                .Cells(10 + 16 * intINDX, 23) = myDT_Pay.AsEnumerable(intINDX)("課税対象額").ToString

                .Cells(10 + 16 * intINDX, 26) = myDT_Pay.AsEnumerable(intINDX)("源泉所得税").ToString
                .Cells(10 + 16 * intINDX, 27) = myDT_Pay.AsEnumerable(intINDX)("住民税第2回目以降").ToString
                .Cells(10 + 16 * intINDX, 28) = myDT_Pay.AsEnumerable(intINDX)("総控除額").ToString

                .Cells(12 + 16 * intINDX, 4) = myDT_Pay.AsEnumerable(intINDX)("社会保険料調整額").ToString
                .Cells(12 + 16 * intINDX, 11) = myDT_Pay.AsEnumerable(intINDX)("介護保険料").ToString
                .Cells(12 + 16 * intINDX, 23) = myDT_Pay.AsEnumerable(intINDX)("積立金").ToString

                .Cells(12 + 16 * intINDX, 26) = myDT_Pay.AsEnumerable(intINDX)("税還付").ToString
                .Cells(12 + 16 * intINDX, 27) = myDT_Pay.AsEnumerable(intINDX)("年末調整不足額").ToString
                .Cells(12 + 16 * intINDX, 28) = myDT_Pay.AsEnumerable(intINDX)("差引支給額").ToString

                .Cells(15 + 16 * intINDX, 4) = myDT_Pay.AsEnumerable(intINDX)("就業日数").ToString
                .Cells(15 + 16 * intINDX, 5) = myDT_Pay.AsEnumerable(intINDX)("出勤日数").ToString
                .Cells(15 + 16 * intINDX, 7) = myDT_Pay.AsEnumerable(intINDX)("有給休暇日数").ToString
                .Cells(15 + 16 * intINDX, 10) = myDT_Pay.AsEnumerable(intINDX)("特別日数").ToString
                .Cells(15 + 16 * intINDX, 12) = myDT_Pay.AsEnumerable(intINDX)("欠勤日数").ToString
                .Cells(15 + 16 * intINDX, 13) = myDT_Pay.AsEnumerable(intINDX)("遅刻日数").ToString

                .Cells(15 + 16 * intINDX, 17) = myDT_Pay.AsEnumerable(intINDX)("出勤時間").ToString
                .Cells(15 + 16 * intINDX, 19) = myDT_Pay.AsEnumerable(intINDX)("残業時間").ToString
                .Cells(15 + 16 * intINDX, 21) = myDT_Pay.AsEnumerable(intINDX)("深夜残業時間").ToString
                .Cells(15 + 16 * intINDX, 22) = myDT_Pay.AsEnumerable(intINDX)("休日出勤時間").ToString

                ' The net payment already written in row 12 is repeated in the attendance row.
                .Cells(15 + 16 * intINDX, 28) = myDT_Pay.AsEnumerable(intINDX)("差引支給額").ToString
            End With

        Next
        ' With alerts off, SaveAs raises no prompt when saving as .xlsx from the .xltx template.
        oApp.DisplayAlerts = False
        oApp.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\給与明細書(" & txt氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx")
        ' Close with SaveChanges True writes to the path just given to SaveAs, not to the
        ' template.
        oApp.ActiveWorkbook.Close(SaveChanges:=True)
        oApp.DisplayAlerts = True

        ' The shown path comes from WScript.Shell's MyDocuments folder, while the save used
        ' Environment's Personal folder, and both name the user's documents folder. The print
        ' dialog is modal and opens before Finally runs, so Excel stays alive until it closes.
        Select Case MsgBox("「給与明細書」を作成しました。" & vbCrLf & vbCrLf & _
                        CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\給与明細書(" & txt氏名.Text & "_H" & Year(Now) - 1988 & "FY_).xlsx" & vbCrLf & _
                        "に保存してあります。" & vbCrLf & _
                        "引き続き印刷しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "確認")
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                ' Exit Sub still runs the Finally block.
                Exit Sub
        End Select

        Finally
        ' Objects are released from sheet up to application, and Quit comes before oApp is
        ' released so the call goes through a live reference.
        MRComObject(Sft)
        MRComObject(oSheets)
        MRComObject(oBook)
        MRComObject(oBooks)
        oApp.DisplayAlerts = False
        oApp.Quit()                 'アプリケーションの終了
        MRComObject(oApp)           'オブジェクトの解放
        End Try

    End Sub
    ''' <summary>
    ''' Releases one reference to a COM object and always sets the caller's variable to Nothing,
    ''' even if the release throws. A Nothing argument returns at once, and a non-COM object is only
    ''' cleared. With force, FinalReleaseComObject drops the wrapper's count to zero; otherwise the
    ''' count falls by one.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)

        Dim intRet As Integer

        If objCom Is Nothing Then
            Exit Sub
        End If

        Try
            If Marshal.IsComObject(objCom) = True Then
                If force = True Then
                    intRet = Marshal.FinalReleaseComObject(objCom)
                Else
                    intRet = Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            objCom = Nothing
        End Try

    End Sub
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Dim intRet As Integer
        Try
            ' Calls ReleaseComObject until the returned count reaches 0. Any exception is
            ' swallowed and the variable is still cleared.
            If objCom IsNot Nothing AndAlso Marshal.IsComObject(objCom) Then
                Do
                    intRet = Marshal.ReleaseComObject(objCom)
                Loop While (intRet > 0)
            End If
        Catch

        Finally

            objCom = Nothing
        End Try
    End Sub
    Private Sub cmd保護_Click(sender As System.Object, e As System.EventArgs) Handles cmd保護.Click
        If cmd保護.Text = "保　護" Then
            管理者パスワード.Show()
        Else
            cmd保護.Text = "保　護"
        End If

    End Sub

    Private Sub cmdヘルプ_Click(sender As Object, e As EventArgs) Handles cmdヘルプ.Click
        Try
            ' Any exception, not only a missing file, shows the not-found message.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try

    End Sub
End Class
