' Builds the yearly summary report. It deletes any earlier output file in Documents and opens an
' Excel template without showing Excel. It then checks the payroll database for rows with the
' chosen 実施年月, writes the title and the form's first-half and second-half figures into fixed
' cells, saves the workbook and offers to print. Excel objects are used inside a Try block and
' released in its Finally, so Excel is quit even when the report stops early.
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Partial Public Class 集計表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes this form and then shows 年末調整の事務手順.
    ''' </summary>
    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        年末調整の事務手順.Show()
    End Sub

    Private Sub cmdチェックリスト_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdチェックリスト.Click
        扶養控除等関係チェックリスト.Show()
    End Sub

    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdヘルプ.Click
        Try
            ' Any exception from ShowHelp is reported as a missing help file.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click

#Region "Excelの集計表を作成"
        Dim msg As String

        ' The file name uses the calendar year minus 1988 as the Heisei year. The same expression
        ' is repeated at the SaveAs and in the message, so all three must change together. An old
        ' file is deleted first so that SaveAs writes a fresh file.
        If System.IO.File.Exists(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\集計表(H" & Year(Now) - 1988 & "FY).xlsx") Then
            Kill(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\集計表(H" & Year(Now) - 1988 & "FY).xlsx")
        End If

        Dim myExcel01 As Excel.Application
        Dim myBooks01 As Excel.Workbooks
        Dim myBook01 As Excel.Workbook
        Dim myFP01 As String
        Dim mySheet01 As Excel.Worksheet
        Dim mySheets01 As Excel.Sheets

        myExcel01 = New Excel.Application
        Try
        myBooks01 = myExcel01.Workbooks
        myFP01 = ("C:\給与計算\集計表.xltx")
        myBook01 = myBooks01.Open(myFP01)
        mySheets01 = myBook01.Worksheets
        mySheet01 = mySheets01.Item(1)
        ' Excel stays hidden during the whole run.
        myExcel01.Visible = False

#Region "該当年度の集計を抽出する処理"
        '【OleDbConnectionオブジェクト, OleDbDataAdapterオブジェクト, DataTableオブジェクトを生成】
        Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        '　取得したい実施年月のデータを抽出する命令文
        Dim mySELECTCmd集計 As String = "SELECT * FROM 給与 WHERE 実施年月=?"
        '【データ抽出用SELECT文を発行するOleDbAapterオブジェクトを生成】
        Dim da集計 As OleDbDataAdapter = New OleDbDataAdapter(mySELECTCmd集計, con)
        ' OleDb matches ? placeholders by position, not by name. The value is the 実施年月 text
        ' selected on the 登録 form.
        da集計.SelectCommand.Parameters.AddWithValue("?", 登録.cbo実施年月.Text)
        '【データ保存用のテーブルを格納するDataTableオブジェクトを生成】
        Dim dtbl集計 As DataTable = New DataTable

        ' Fill opens and closes the connection itself. The rows are used only to check that data
        ' exists and to read 実施年月 for the title.
        da集計.Fill(dtbl集計)
        If dtbl集計.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            ' Exit Sub inside the Try still runs the Finally, so the template is released and
            ' Excel quits without saving.
            Exit Sub
        End If

#End Region

#Region "エクセルシートに書き込む"
        ' Rows 8–11 hold the first half and rows 19–21 the second half. Columns 4, 5 and 6 take
        ' the count, the amount and the tax. Text box values are copied as text without
        ' conversion.
        With mySheet01

            '年度・元号等の処理
            .Cells(3, 3) = "平成" & Mid(dtbl集計(0).Item("実施年月").ToString, 2, 2) & "年度分　集 計 表"   'タイトル
            ' dtbl集計(0) needs at least one matching row. With no rows the report ends with a
            ' message before any cell is written. Mid takes characters 2–3 of 実施年月 as the era year.
            .Cells(4, 6) = "平成" & Mid(dtbl集計(0).Item("実施年月").ToString, 2, 2) & "年度分"             '年度

            '集計内容の書込み（人数・合計）
            .Cells(8, 4) = Me.txt上期給料等人数.Text
            .Cells(8, 5) = Me.txt上期給料等支給額.Text
            .Cells(8, 6) = Me.txt上期給料等税額.Text
            .Cells(9, 4) = Me.txt上期賞与人数.Text
            .Cells(9, 5) = Me.txt上期賞与支給額.Text
            .Cells(9, 6) = Me.txt上期賞与税額.Text
            .Cells(10, 4) = Me.txt上期報酬人数.Text
            .Cells(10, 5) = Me.txt上期報酬支給額.Text
            .Cells(10, 6) = Me.txt上期報酬税額.Text
            .Cells(11, 4) = Me.aaa上期人数.Text
            .Cells(11, 5) = Me.aaa上期支給額.Text
            .Cells(11, 6) = Me.aaa上期税額.Text
            .Cells(19, 4) = Me.txt下期給料等人数.Text
            .Cells(19, 5) = Me.txt下期給料等支給額.Text
            .Cells(19, 6) = Me.txt下期給料等税額.Text
            .Cells(20, 4) = Me.txt下期賞与人数.Text
            .Cells(20, 5) = Me.txt下期賞与支給額.Text
            .Cells(20, 6) = Me.txt下期賞与税額.Text
            .Cells(21, 4) = Me.txt下期報酬人数.Text
            .Cells(21, 5) = Me.txt下期報酬支給額.Text
            .Cells(21, 6) = Me.txt下期報酬税額.Text
        End With
#End Region

        ' Alerts are turned off so that SaveAs and Close run without any Excel prompt. They are
        ' turned back on afterwards.
        myExcel01.DisplayAlerts = False
        myExcel01.ActiveWorkbook.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\集計表(H" & Year(Now) - 1988 & "FY).xlsx")
        myExcel01.ActiveWorkbook.Close(True)
        myExcel01.DisplayAlerts = True

#Region "プリントするかどうか判断の決定ボックス (2014/10/26)"
        msg = MsgBox("「集計表」を作成しました。" & vbCrLf & vbCrLf _
            & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\" & "集計表(" & "H" _
            & Year(Now) - 1988 & "FY).xlsx" & vbCrLf _
            & "に保存してあります。" & vbCrLf _
            & "引き続き印刷しますか？", vbYesNo + vbQuestion, "確認")
        ' Yes opens the print-copies dialog modally, so the Finally block waits until that dialog
        ' closes.
        Select Case msg
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
        End Select
#End Region

        Finally
        ' Objects are released from the innermost (sheet) outward. Quit runs only after the
        ' workbook references are gone.
        MRComObject(mySheet01)
        MRComObject(mySheets01)
        MRComObject(myBook01)
        MRComObject(myBooks01)
        myExcel01.DisplayAlerts = False
        myExcel01.Quit()
        MRComObject(myExcel01)
        End Try

#End Region

    End Sub

    ''' <summary>
    ''' Releases a COM reference and sets the caller's variable to Nothing, even if the release
    ''' throws. With force, FinalReleaseComObject drops every reference count; otherwise only one is
    ''' dropped. The Class constraint is what allows the ByRef generic parameter.
    ''' </summary>
    Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)

        If objCom Is Nothing Then Exit Sub

        Try
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) = True Then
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

    Private Sub ComObjectRelease(ByRef objCom As Object)

        Try
            If objCom IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Dim releaseCount As Integer

                ' ReleaseComObject is called until the returned count reaches zero, which gives
                ' the same result as a final release. Any error is swallowed and the reference is
                ' still cleared.
                Do
                    releaseCount = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop While (releaseCount > 0)
            End If
        Catch
        Finally
            objCom = Nothing
        End Try

    End Sub

End Class
