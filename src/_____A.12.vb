' Builds a bonus simulation workbook in Excel from an Access query for the pay month chosen in
' cbo支給年月, then saves it to the user's documents folder. The report button's handler opens a
' template, fills one row per staff member plus totals taken from the form's text boxes, and
' formats the rows. It then sets borders and the print area, saves, and asks whether to print. Its
' Finally block releases the Excel COM objects through MRComObject and quits Excel. The help
' button shows the file named in helpFileName.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class 賞与の設定A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path passed to Help.ShowHelp by cmdヘルプ_Click.
    ''' </summary>
    Dim helpFileName As String

    ''' <summary>
    ''' Control passes through template open, queries, row formatting, data fill, borders, print
    ''' area, save, then an optional print dialog; the outer Finally always tears Excel down.
    ''' </summary>
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click

        'すでに「給与賞与シミュレーション_H○○FY.xlsx」が存在する場合、上書き確認メッセージをスキップして上書き保存する
        Dim existFile = System.IO.File.Exists(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\給与賞与シミュレーションA" + "(_H" & DateAndTime.Year(Now) - 1988 & "FY_)" + ".xlsx")
        ' Deleting any earlier file for the same year means SaveAs below never finds a file
        ' already there. The name is built from the current year minus 1988.
        If existFile = True Then
            Kill(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\給与賞与シミュレーションA" + "(_H" & DateAndTime.Year(Now) - 1988 & "FY_)" + ".xlsx")
        End If

        '新しいエクセルブックを作成
        Dim t As Type = Type.GetTypeFromCLSID(New Guid("00024500-0000-0000-C000-000000000046"))
        ' Excel starts before the Try, so a failure here is not covered by the cleanup in the
        ' Finally block.
        Dim oXlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Dim oBooks As Microsoft.Office.Interop.Excel.Workbooks = Nothing
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim oSheets As Microsoft.Office.Interop.Excel.Sheets = Nothing
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        ' Everything after Excel starts sits in this Try, so the Finally quits Excel on errors and
        ' on the No answer alike.
        Try
        oBooks = oXlApp.Workbooks
        ' The workbook starts from a fixed template whose first sheet already holds a format row
        ' at B8:O8 and total cells in row 4.
        oBook = oBooks.Open("C:\給与計算\給与賞与シミュレーションA.xltx")


        oSheets = oBook.Worksheets
        oSheet = oSheets.Item(1)

        ' Excel stays hidden for the whole run, including the save and the quit.
        oXlApp.Visible = False


        'レコードセットを作成する
        'オーエルディービーコネクションの作成
        Dim cn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベースから、連結クエリ内の該当年月のデータを抽出しデータセットに入れる
        Dim dadapter As New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 給与賞与シミュレーションA.* FROM サービス実施者 INNER JOIN 給与賞与シミュレーションA ON サービス実施者.整理番号 = 給与賞与シミュレーションA.WoID WHERE 給与賞与シミュレーションA.支給年月 = ? ORDER BY 給与賞与シミュレーションA.WoID;", cn)
        ' OleDb binds '?' placeholders by position, so the parameter name is only a label. The
        ' month text is passed exactly as shown in the combo box.
        dadapter.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
        Dim ds As New DataTable
        ' Fill opens the closed connection itself and closes it again afterwards.
        dadapter.Fill(ds)

        ' Counts 賞与 rows for the month; this count, not ds's own row count, drives every loop and
        ' range below.
        Dim dadapter2 As New OleDbDataAdapter("SELECT COUNT(WoID) As WoIDの数 FROM 賞与 WHERE 支給年月 = ?", cn)
        dadapter2.SelectCommand.Parameters.AddWithValue("@支給年月", cbo支給年月.Text)
        Dim ds2 As New DataTable
        dadapter2.Fill(ds2)
        Dim j = 0
        ' i is the count minus one; a count of 3 gives i = 2. The loops below read ds(0) to ds(i),
        ' so ds must have at least that many rows. A count of zero gives i = -1, and the loops run
        ' zero times.
        Dim i As Integer = ds2(0)("WoIDの数").ToString - 1

        Dim wk1 As Excel.Worksheet
        wk1 = oSheet

        'ブックに罫線を行っていく
        '行追加（実行部分の上に行を作り、書式コピーする
        While j <= i
            '行追加
            wk1.Range("B8:O8").Copy()
            ' Only formats are pasted, so the template's row style is copied without its contents.
            ' For a count of 3, rows 10 to 12 in columns B to O get the format.
            wk1.Cells(10 + j, 2).Select()
            wk1.Cells(10 + j, 2).PasteSpecial(Excel.XlPasteType.xlPasteFormats, Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone, SkipBlanks:=False, Transpose:=False)
            j = j + 1
        End While

        '合計の入力
        With wk1
            ' Row 4 and cell H5 take the totals from the form's text boxes as text, not recomputed
            ' from the rows.
            .Cells(4, 16) = 賞与予算額.Text
            .Cells(5, 8) = 賞与の基本給比例率.Text
            .Cells(4, 2) = 社員合計.Text
            .Cells(4, 3) = 平均年齢.Text
            .Cells(4, 4) = 年齢給合計.Text
            .Cells(4, 5) = 平均等級.Text
            .Cells(4, 6) = 能力給合計.Text
            .Cells(4, 7) = 基本給総合計.Text
            .Cells(4, 8) = 基本給比例賞与額合計.Text
            .Cells(4, 9) = 勤務態度.Text
            .Cells(4, 10) = 自己啓発.Text
            .Cells(4, 11) = 顧客対応.Text
            .Cells(4, 12) = 報連相.Text
            .Cells(4, 13) = 事務処理.Text
            .Cells(4, 14) = 実績ポイント計.Text
            .Cells(4, 15) = 実績給比例賞与額合計.Text
            .Cells(4, 16) = 賞与予算額.Text

            ' Staff rows start at row 11, one per record in WoID order; a count of 3 fills rows 11
            ' to 13.
            For j = 0 To ds2(0)("WoIDの数").ToString - 1
                'データの入力
                .Cells(11 + j, 2) = ds(j)("氏名").ToString
                .Cells(11 + j, 3) = ds(j)("年齢").ToString
                .Cells(11 + j, 4) = ds(j)("年齢給").ToString
                .Cells(11 + j, 5) = ds(j)("等級").ToString
                .Cells(11 + j, 6) = ds(j)("能力給").ToString
                .Cells(11 + j, 7) = ds(j)("基本給").ToString
                .Cells(11 + j, 8) = ds(j)("基本給比例賞与額").ToString
                .Cells(11 + j, 9) = ds(j)("勤務態度査定").ToString
                .Cells(11 + j, 10) = ds(j)("自己啓発査定").ToString
                .Cells(11 + j, 11) = ds(j)("顧客対応査定").ToString
                .Cells(11 + j, 12) = ds(j)("報連相査定").ToString
                .Cells(11 + j, 13) = ds(j)("事務処理査定").ToString
                .Cells(11 + j, 14) = ds(j)("査定ポイント計").ToString
                .Cells(11 + j, 15) = ds(j)("実績給比例賞与額").ToString
                ' Column P is computed here rather than read from the database. Val turns an empty
                ' or non-numeric start into 0, so "1200" plus "" gives 1200.
                .Cells(11 + j, 16) = Val(ds(j)("基本給比例賞与額").ToString) + Val(ds(j)("実績給比例賞与額").ToString)
            Next j
        End With

        'フリガナを追加する
        With wk1
            ' Puts the reading from よみ on the first five characters of each name cell, so Excel
            ' can show or sort by the reading.
            For j = 0 To ds2(0)("WoIDの数").ToString - 1
                'データの入力
                .Cells(11 + j, 2).Characters(1, 5).PhoneticCharacters = ds(j)("よみ").ToString
            Next j
        End With
        
        '罫線を引く
        Dim Rng As Excel.Range = Nothing
        Dim Borders As Excel.Borders = Nothing
        Dim BorderRight As Excel.Border = Nothing
        Dim BorderLeft As Excel.Border = Nothing
        Dim BorderTop As Excel.Border = Nothing
        Dim BorderBottom As Excel.Border = Nothing
        Dim BorderInsideV As Excel.Border = Nothing
        Dim BorderInsideHor As Excel.Border = Nothing
        Try
            ' The count string converts numerically here, so a count of 3 gives rows 11 to 13 and
            ' the range B11:P13.
            Rng = wk1.Range(wk1.Cells(11, 2), wk1.Cells(10 + ds2(0)("WoIDの数").ToString, 16))
            ' Each Borders and Border object is held in its own variable so the inner Finally can
            ' release every COM reference it took.
            Borders = Rng.Borders
            BorderRight = Borders.Item(Excel.XlBordersIndex.xlEdgeRight)
            BorderLeft = Borders.Item(Excel.XlBordersIndex.xlEdgeLeft)         'Borderのインスタンスを調べるために太字（プロパティー）を選んでF1開き、ObjectmodelLibraryで
            BorderTop = Borders.Item(Excel.XlBordersIndex.xlEdgeTop)       '　Borderをクリックすると、色々なBorderの名称がクラスとなってあらわれる
            BorderBottom = Borders.Item(Excel.XlBordersIndex.xlEdgeBottom)
            BorderInsideV = Borders.Item(Excel.XlBordersIndex.xlInsideVertical)
            BorderInsideHor = Borders.Item(Excel.XlBordersIndex.xlInsideHorizontal)
            With BorderRight
                .LineStyle = Excel.XlLineStyle.xlContinuous
                .Weight = Excel.XlBorderWeight.xlThin
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            With BorderLeft
                .LineStyle = Excel.XlLineStyle.xlContinuous
                .Weight = Excel.XlBorderWeight.xlThin
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            With BorderTop
                .LineStyle = Excel.XlLineStyle.xlContinuous
                .Weight = Excel.XlBorderWeight.xlThin
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            With BorderBottom
                .LineStyle = Excel.XlLineStyle.xlContinuous
                .Weight = Excel.XlBorderWeight.xlThin
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            With BorderInsideV
                .LineStyle = Excel.XlLineStyle.xlContinuous
                ' Inside lines are hairlines, while the outer edge uses thin lines.
                .Weight = Excel.XlBorderWeight.xlHairline     '水平(縦）罫線
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            With BorderInsideHor
                .LineStyle = Excel.XlLineStyle.xlContinuous
                .Weight = Excel.XlBorderWeight.xlHairline      '水平(横）罫線
                .ColorIndex = Excel.XlColorIndex.xlColorIndexAutomatic
            End With
            '罫線を引く終わり
        Finally
            ' Releases run in the reverse order of acquisition: the borders first, then the
            ' Borders collection, then the range.
            If Not (BorderInsideHor Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderInsideHor)
            End If
            If Not (BorderInsideV Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderInsideV)
            End If
            If Not (BorderBottom Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderBottom)
            End If
            If Not (BorderTop Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderTop)
            End If
            If Not (BorderLeft Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderLeft)
            End If
            If Not (BorderRight Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(BorderRight)
            End If
            If Not (Borders Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(Borders)
            End If
            If Not (Rng Is Nothing) Then
                System.Runtime.InteropServices.Marshal.ReleaseComObject(Rng)
            End If
        End Try

        '印刷範囲を指定する
        wk1.PageSetup.PrintArea = "B1:P" & 10 + ds2(0)("WoIDの数").ToString
        ' Selecting A1 leaves the saved sheet opened at the top.
        oSheet.Range("A1").Select()
        ' Clears only the local alias; the same sheet is still held by oSheet and is released in
        ' the outer Finally.
        wk1 = Nothing


        'ワークブックを保存する
        oXlApp.DisplayAlerts = False
        ' Turning alerts off stops Excel from prompting during SaveAs, for example about the file
        ' format.
        oXlApp.ActiveWorkbook.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\給与賞与シミュレーションA" + "(_H" & DateAndTime.Year(Now) - 1988 & "FY_)" + ".xlsx")
        ' Close(True) saves the workbook again before closing it.
        oXlApp.ActiveWorkbook.Close(True)
        oXlApp.DisplayAlerts = True

        'メッセージボックスを表示する
        Dim msg As String = "「給与賞与シミュレーションA」を作成しました。" & vbCrLf & vbCrLf & _
            CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\給与賞与シミュレーションA(" & "_H" & DateAndTime.Year(Now) - 1988 & "FY_).xlsx" & vbCrLf & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？"
        Dim Msg2Result As String
        ' The dialog shows the path through the WScript.Shell MyDocuments folder, while the save
        ' above used SpecialFolder.Personal.
        Msg2Result = MsgBox(msg, vbQuestion + vbYesNo, "確認")
        Select Case Msg2Result
            '選択されたボタンの種類で処理を分岐する
            '「はい」の場合、印刷枚数フォームを開く
            Case vbYes
                プリント枚数.ShowDialog()
            ' Yes opens プリント枚数 modally, and execution then falls through to the Finally block.
            Case vbNo
                ' Choosing No returns here; the release calls and Quit in the Finally block below
                ' still run.
                Exit Sub
        End Select

        Finally
        'エクセルの終了処理 　・・・うまく動かないので、エクセルの一般的なVBAを借用
        Me.MRComObject(oSheet)     '使用済みのシートオブジェクトを開放
        ' Releases go from the most-derived object up: the sheet, the sheets, the book, the books,
        ' and the application last. Each MRComObject call also sets the caller's variable to
        ' Nothing through ByRef.
        Me.MRComObject(oSheets)     '使用済みのシートオブジェクト群を開放
        Me.MRComObject(oBook)   'ブックオブジェクトの開放
        Me.MRComObject(oBooks)      '使用済みのブックオブジェクト群を開放
        ' Alerts are turned off again before Quit so Excel closes without asking to save.
        oXlApp.DisplayAlerts = False
        oXlApp.Quit()       'エクセル終了
        Me.MRComObject(oXlApp)      '使用済みのエクセルのオブジェクトを開放
        End Try

    End Sub
    ''' <summary>
    ''' 使用済みのCOMオブジェクトを開放する
    ''' </summary>
    ''' <param name="objCom">開放するCOMオブジェクト</param>
    ''' <param name="force">
    ''' True=強制、False=通常
    ''' 通常の場合、COMオブジェクトの参照カウント=0 の場合にメモリを開放します。
    ''' 強制の場合、COMオブジェクトの参照カウントに関わらずメモリを開放します。
    ''' </param>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, _
    Optional ByVal force As Boolean = False)
        Dim value As Integer
        ' A Nothing argument returns at once; it is the only path that skips the Finally.
        If objCom Is Nothing Then Exit Sub
        Try
            ' A non-COM object is left unreleased but is still set to Nothing by the Finally.
            If System.Runtime.InteropServices. _
            Marshal.IsComObject(objCom) Then

                If force Then
                    'カウントに関わらず開放
                    value = System.Runtime.InteropServices. _
                            Marshal.FinalReleaseComObject( _
                                objCom)

                Else
                    '参照カウントを減少
                    value = System.Runtime.InteropServices. _
                            Marshal.ReleaseComObject( _
                                objCom)

                End If

            End If
        Finally
            'エラーの場合も Nothing
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Keeps calling ReleaseComObject until the count it returns reaches 0, which drops every
    ''' reference this process holds. Errors are swallowed, and the caller's variable is always
    ''' cleared.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef ObjCom As Object)
        Try
            Dim n As Integer
            If ObjCom IsNot Nothing AndAlso Runtime.InteropServices.Marshal.IsComObject(ObjCom) Then
                Do
                    n = Runtime.InteropServices.Marshal.ReleaseComObject(ObjCom)
                Loop While n > 0
            End If
            Return
        Catch
            Return
        Finally
            ObjCom = Nothing
        End Try
    End Sub

    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdヘルプ.Click
        ' Any exception from ShowHelp is reported as a missing help file.
        Try
            'ヘルプ（チュートリアルHTML）を出力する
            System.Windows.Forms.Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            'ヘルプファイルがない場合
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

End Class
