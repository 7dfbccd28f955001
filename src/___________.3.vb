' Builds a yearly insurance-deduction declaration workbook and handles the rest of the form. The
' create button reads three tables from an Access database through OleDb. It then opens an Excel
' template in a hidden automation instance, writes the business header and up to ten columns of
' text-box values, and saves the result under My Documents with a Heisei-year file name. It can
' then open a print-count dialog. Once Excel starts, a Try/Finally releases its COM references
' through MRComObject and quits it. The other handlers fill the bound table on load, paint a
' shadowed panel title, open a help file and switch forms on close.
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Partial Public Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in a fixed order: delete old output, start Excel and open the template, load data,
    ''' stop if no salary row matches, fill cells, save and close, then ask about printing. Every
    ''' Excel object is held in a local so the Finally block can release it.
    ''' </summary>
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click
        Dim cnPayroll As OleDbConnection
        Dim daサービス実施者 As OleDbDataAdapter
        Dim dtサービス実施者 As DataTable
        Dim da給与 As OleDbDataAdapter
        Dim dt給与 As DataTable
        Dim da事業者登録 As OleDbDataAdapter
        Dim dt事業者登録 As DataTable
        Dim strFilePath As String
        Dim objMoreExcelApp As Excel.Application
        Dim objExcelBooks As Excel.Workbooks
        Dim strBookFilePath As String
        Dim objExcelBook As Excel.Workbook
        Dim objExcelSheets As Excel.Sheets
        Dim objExcelSheet As Excel.Worksheet

        ' The output for the current year is removed first so SaveAs below writes a fresh file.
        ' The name puts the current year minus 1988 after "H", so each calendar year gets its own
        ' file.
        If System.IO.File.Exists(System.Environment.GetFolderPath _
        (System.Environment.SpecialFolder.MyDocuments) & "\給与所得者の保険料控除申告書" & "(" & "H" _
         & Year(Now) - 1988 & "FY).xlsx") = True Then
            Kill(System.Environment.GetFolderPath _
        (System.Environment.SpecialFolder.MyDocuments) & "\給与所得者の保険料控除申告書" & "(" & "H" _
         & Year(Now) - 1988 & "FY).xlsx")
        End If

        ' Excel is started before the Try, so a failure here skips the cleanup block. From the Try
        ' on, the Finally quits this instance however the method leaves.
        objMoreExcelApp = New Excel.Application
        Try

        objExcelBooks = objMoreExcelApp.Workbooks

        strBookFilePath = "C:\給与計算\給与所得者の保険料控除申告書データ入力.xltx"

        objExcelBook = objExcelBooks.Open(strBookFilePath)

        objExcelSheets = objExcelBook.Worksheets

        ' COM collections are 1-based, so index 1 is the first worksheet of the only workbook this
        ' instance has opened, which ActiveWorkbook refers to below.
        objExcelSheet = objExcelSheets(1)


        objMoreExcelApp.Visible = False
        '事業者DBのデータをdatatableに格納
        cnPayroll = New OleDbConnection _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        daサービス実施者 = New OleDbDataAdapter("SELECT * FROM サービス実施者", cnPayroll)
        dtサービス実施者 = New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards, so no explicit
        ' Open or Close surrounds the three queries.
        daサービス実施者.Fill(dtサービス実施者)

        da給与 = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月=?", cnPayroll)
        ' OleDb binds "?" markers by position, not by name. The value is the text currently shown
        ' in the month combo box of the 登録 form.
        da給与.SelectCommand.Parameters.AddWithValue("実施年月", 登録.cbo実施年月.Text)
        dt給与 = New DataTable
        da給与.Fill(dt給与)
        If dt給与.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            ' Exit Sub inside the Try still runs the Finally block, so Excel is quit and released
            ' without anything being saved.
            Exit Sub
        End If
        da事業者登録 = New OleDbDataAdapter("SELECT * FROM 事業者登録", cnPayroll)
        dt事業者登録 = New DataTable
        da事業者登録.Fill(dt事業者登録)

        With objExcelSheet
            ' With no 給与 row for the chosen month the report has ended with a message above.
            ' Characters 2 and 3 of the stored 実施年月 value are used as the era year.
            .Cells(2, 1) = "平成" & Mid(dt給与(0).Item("実施年月").ToString, 2, 2) & "年度分"
            .Cells(7, 2) = "平成" & Mid(dt給与(0).Item("実施年月").ToString, 2, 2) & "年度分"
            ' Needs at least one row in 事業者登録, or indexing row 0 throws.
            .Cells(2, 8) = dt事業者登録(0).Item("居宅サービス事業者").ToString
            .Cells(3, 8) = dt事業者登録(0).Item("所在地").ToString
            ' There is one sheet column per サービス実施者 row, but each box array holds only ten
            ' entries, so only the first ten rows are written.
            For i As Integer = 0 To Math.Min(9, dtサービス実施者.Rows.Count - 1) Step 1
                ' Index i maps to the box numbered i + 1, so the サービス実施者 rows only decide how many
                ' columns are written; the cell values come from the text boxes, not from the
                ' table.
                Dim 名前 As TextBox() = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
                Dim イ As TextBox() = {txtイ1, txtイ2, txtイ3, txtイ4, txtイ5, txtイ6, txtイ7, txtイ8, txtイ9, txtイ10}
                Dim ロ As TextBox() = {txtロ1, txtロ2, txtロ3, txtロ4, txtロ5, txtロ6, txtロ7, txtロ8, txtロ9, txtロ10}
                Dim ハ As TextBox() = {txtハ1, txtハ2, txtハ3, txtハ4, txtハ5, txtハ6, txtハ7, txtハ8, txtハ9, txtハ10}
                Dim ニ As TextBox() = {txtニ1, txtニ2, txtニ3, txtニ4, txtニ5, txtニ6, txtニ7, txtニ8, txtニ9, txtニ10}
                Dim ホ As TextBox() = {txtホ1, txtホ2, txtホ3, txtホ4, txtホ5, txtホ6, txtホ7, txtホ8, txtホ9, txtホ10}
                Dim ヘ As TextBox() = {txtヘ1, txtヘ2, txtヘ3, txtヘ4, txtヘ5, txtヘ6, txtヘ7, txtヘ8, txtヘ9, txtヘ10}
                Dim ト As TextBox() = {txtト1, txtト2, txtト3, txtト4, txtト5, txtト6, txtト7, txtト8, txtト9, txtト10}
                Dim チ As TextBox() = {txtチ1, txtチ2, txtチ3, txtチ4, txtチ5, txtチ6, txtチ7, txtチ8, txtチ9, txtチ10}
                Dim 生命控除額 As TextBox() = {txt生命保険料控除額1, txt生命保険料控除額2, txt生命保険料控除額3, txt生命保険料控除額4, txt生命保険料控除額5, txt生命保険料控除額6, txt生命保険料控除額7, txt生命保険料控除額8, txt生命保険料控除額9, txt生命保険料控除額10}
                Dim A As TextBox() = {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8, txtA9, txtA10}
                Dim B As TextBox() = {txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8, txtB9, txtB10}
                Dim C As TextBox() = {txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8, txtC9, txtC10}
                Dim D As TextBox() = {txtD1, txtD2, txtD3, txtD4, txtD5, txtD6, txtD7, txtD8, txtD9, txtD10}
                Dim E欄 As TextBox() = {txtE1, txtE2, txtE3, txtE4, txtE5, txtE6, txtE7, txtE8, txtE9, txtE10}
                Dim 損害控除額 As TextBox() = {txt損害保険料控除額1, txt損害保険料控除額2, txt損害保険料控除額3, txt損害保険料控除額4, txt損害保険料控除額5, txt損害保険料控除額6, txt損害保険料控除額7, txt損害保険料控除額8, txt損害保険料控除額9, txt損害保険料控除額10}
                Dim 社控除額 As TextBox() = {txt社会保険料控除額1, txt社会保険料控除額2, txt社会保険料控除額3, txt社会保険料控除額4, txt社会保険料控除額5, txt社会保険料控除額6, txt社会保険料控除額7, txt社会保険料控除額8, txt社会保険料控除額9, txt社会保険料控除額10}
                Dim 共済協約者 As TextBox() = {txt共済協約1, txt共済協約2, txt共済協約3, txt共済協約4, txt共済協約5, txt共済協約6, txt共済協約7, txt共済協約8, txt共済協約9, txt共済協約10}
                Dim 掛金 As TextBox() = {txt掛金1, txt掛金2, txt掛金3, txt掛金4, txt掛金5, txt掛金6, txt掛金7, txt掛金8, txt掛金9, txt掛金10}
                Dim 共済制度 As TextBox() = {txt共済制度1, txt共済制度2, txt共済制度3, txt共済制度4, txt共済制度5, txt共済制度6, txt共済制度7, txt共済制度8, txt共済制度9, txt共済制度10}

                With objExcelSheet
                    ' The column is i + 5, so the first box set (i = 0) fills column 5 and the
                    ' tenth (i = 9) fills column 14. The row numbers fix which template line each
                    ' box type lands on.
                    .Cells(7, i + 5) = 名前(i).Text
                    .Cells(8, i + 5) = イ(i).Text
                    .Cells(9, i + 5) = ロ(i).Text
                    .Cells(11, i + 5) = ニ(i).Text
                    .Cells(12, i + 5) = ホ(i).Text
                    .Cells(14, i + 5) = ト(i).Text
                    .Cells(15, i + 5) = チ(i).Text
                    .Cells(17, i + 5) = A(i).Text
                    .Cells(18, i + 5) = B(i).Text
                    .Cells(19, i + 5) = C(i).Text
                    .Cells(20, i + 5) = D(i).Text
                    .Cells(23, i + 5) = 社控除額(i).Text
                    .Cells(24, i + 5) = 共済協約者(i).Text
                    .Cells(25, i + 5) = 掛金(i).Text
                    .Cells(26, i + 5) = 共済制度(i).Text
                End With
            Next
        End With
        ' Alerts are turned off so SaveAs proceeds without Excel's confirmation prompts; they are
        ' restored after the close.
        objMoreExcelApp.DisplayAlerts = False
        objMoreExcelApp.ActiveWorkbook.SaveAs(System.Environment.GetFolderPath _
        (System.Environment.SpecialFolder.MyDocuments) & "\給与所得者の保険料控除申告書" & "(" & "H" _
         & Year(Now) - 1988 & "FY).xlsx")

        ' After SaveAs the workbook's path is the new .xlsx file, so closing with SaveChanges
        ' writes there and not to the template.
        objMoreExcelApp.ActiveWorkbook.Close(SaveChanges:=True)
        objMoreExcelApp.DisplayAlerts = True


        ' The Yes/No result is compared with vbYes and vbNo below. The path shown is built from
        ' the shell's My Documents folder with the same year-based file name used for saving.
        strFilePath = MsgBox("「給与所得者の保険料控除申告書」を作成しました。" & vbNewLine & vbNewLine _
             & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\給与所得者の保険料控除申告書" & "(" & "H" _
         & Year(Now) - 1988 & "FY).xlsx" & vbNewLine & "に保存してあります。" & vbNewLine & "引き続き印刷しますか？", vbQuestion + vbYesNo, "確認")
        Select Case strFilePath
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                Exit Sub
        End Select

        Finally
        ' References are released from sheet up to application, and Quit runs before the
        ' application reference itself is dropped. Each call also sets its local variable to
        ' Nothing.
        MRComObject(objExcelSheet)
        MRComObject(objExcelSheets)
        MRComObject(objExcelBook)
        MRComObject(objExcelBooks)
        objMoreExcelApp.DisplayAlerts = False
        objMoreExcelApp.Quit()
        MRComObject(objMoreExcelApp)
        End Try

    End Sub

    ''' <summary>
    ''' Releases one COM reference and clears the caller's variable through ByRef; Nothing or
    ''' non-COM values are only cleared. With force, FinalReleaseComObject drops the wrapper's count
    ''' to zero; otherwise ReleaseComObject lowers it by one. The Finally clears the variable even
    ''' if the release throws, but that exception still reaches the caller.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        If objCom Is Nothing Then
        Else
            Try
                If Marshal.IsComObject(objCom) Then
                    If force Then
                        Marshal.FinalReleaseComObject(objCom)
                    Else
                        Marshal.ReleaseComObject(objCom)
                    End If
                End If
            Finally
                objCom = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Calls ReleaseComObject until the returned count reaches 0, which frees the wrapper as
    ''' FinalReleaseComObject would. Any exception is swallowed, and the variable is set to Nothing
    ''' either way.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            If Not objCom Is Nothing AndAlso Marshal.IsComObject(objCom) Then
                Dim intCount As Integer
                Do
                    intCount = Marshal.ReleaseComObject(objCom)
                Loop While intCount > 0
            End If
        Catch ex As Exception
        Finally
            objCom = Nothing
        End Try
    End Sub

    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdヘルプ.Click

        Try
            ' Any exception while opening the file named by helpFileName is reported with the
            ' single message below.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try

    End Sub

    Private SW As Boolean
    Private helpFileName As String = "C:\給与計算\給与計算ヘルプ.chm"
    ''' <summary>
    ''' Draws the title twice, first in silver 4 pixels right and down, then in purple on top, which
    ''' gives a drop shadow. The era year is the current year minus 1988, as in the file name, and
    ''' the font made on each paint is disposed afterwards.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim fnt As New Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim str1 As String = "平成" & Year(Now) - 1988 & "年分　" & Label241.Text

        e.Graphics.DrawString(str1, fnt, Brushes.Silver, 22, 25)
        e.Graphics.DrawString(str1, fnt, Brushes.Purple, 18, 21)
        fnt.Dispose()
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' SW is set just before the test on each paint, so every paint draws the title.
        SW = True
        If SW Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        ' Close runs before Show of the default 年末調整の事務手順 instance, so that form appears as this
        ' one closes.
        Me.Close()
        年末調整の事務手順.Show()
    End Sub

    Private Sub 保険料控除申告書データ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before RefreshData is called and before binding is suspended, so
        ' both of those steps follow the load.
        Me.保険料控除申告書TableAdapter.Fill(Me.給与計算体験版DBDataSet.保険料控除申告書)

        If RadioButton1.Checked Then
            Call RefreshData()
        End If

        ' 箱は「,」付きの金額の表示になったので、閉じるときの検証でデータに戻さないよう連結を止める
        Me.保険料控除申告書BindingSource.SuspendBinding()
    End Sub

End Class
