' Builds the basic-pay review report in Excel and draws the two multi-column pay combo boxes. The
' report handler opens a workbook from a fixed template and reads two tables: the selected month's
' review rows joined to staff names, and the salaried staff. It copies the row-8 format down once
' per salaried staff member, fills in the form's current values and the month's rows, draws
' borders, saves to My Documents under an era-year name and can open the print-count dialog. Each
' Excel COM object it uses is released through MRComObject or ReleaseComObject in Finally blocks,
' and Excel is quit last. The two combo handler pairs share the haba width array: each Click
' clears and re-measures it, and each DrawItem lays out its columns from whatever widths were
' stored last.
Partial Public Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

#Region "帳票作成"
    ''' <summary>
    ''' Excel is started before the Try, so the Finally block at the end quits it however the method
    ''' leaves, including Exit Sub on a No answer. Objects not yet assigned when a failure occurs
    ''' are still Nothing, and MRComObject returns early for them.
    ''' </summary>
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click
        'Excel
        Dim strBook As String

        ' Removes a previous report of the same name before the save below. Year(Now) - 1988 gives
        ' the Heisei-style year, so a run in 2018 looks for 基本給の設定見直し(H30FY).xlsx in My Documents.
        ' The same expression is rebuilt for the save and for the message.
        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "基本給の設定見直し(" & "H" & Year(Now) - 1988 & "FY)" & ".xlsx") = True Then
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "基本給の設定見直し(" & "H" & Year(Now) - 1988 & "FY)" & ".xlsx")
        End If

        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim xlBooks As Microsoft.Office.Interop.Excel.Workbooks
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlSheets As Microsoft.Office.Interop.Excel.Sheets
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim xlA1 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim xlBorders As Microsoft.Office.Interop.Excel.Borders = Nothing
        Dim xlRight As Microsoft.Office.Interop.Excel.Border = Nothing
        Dim xlLeft As Microsoft.Office.Interop.Excel.Border = Nothing
        Dim xlTop As Microsoft.Office.Interop.Excel.Border = Nothing
        Dim xlButtom As Microsoft.Office.Interop.Excel.Border = Nothing
        Dim xlVertical As Microsoft.Office.Interop.Excel.Border = Nothing
        Dim xlHorizontal As Microsoft.Office.Interop.Excel.Border = Nothing

        Dim i As Integer
        Dim iRow As Integer
        Dim j As Integer


        xlApp = New Microsoft.Office.Interop.Excel.Application
        Try
        xlBooks = xlApp.Workbooks
        strBook = "C:\給与計算\基本給の設定見直し.xltx"
        ' Opening the template file gives a new workbook whose first worksheet is the one filled
        ' in; Excel stays hidden for the whole run.
        xlBook = xlBooks.Open(strBook)
        xlSheets = xlBook.Worksheets
        xlSheet = xlSheets.Item(1)
        xlApp.Visible = False

        'データベースを開く
        Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        '実施年月別に、基本給設定見直しからデータを集める。名前も結合して表示
        Dim adp As New OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 基本給設定見直し.* FROM 基本給設定見直し INNER JOIN サービス実施者 ON 基本給設定見直し.WoID = サービス実施者.整理番号 WHERE 基本給設定見直し.実施年月 = ? ORDER BY 基本給設定見直し.WoID;", cnn)
        ' OleDb parameters are matched by position, so the single ? takes the month text shown in
        ' cbo実施年月. A month with no review rows leaves dtbl empty, and the body rows stay blank.
        adp.SelectCommand.Parameters.AddWithValue("?", cbo実施年月.Text)
        Dim dtbl As New DataTable
        adp.Fill(dtbl)


        '行挿入
        Dim adp職員 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 月給<> 0", cnn)
        Dim dtbl職員 As New DataTable
        adp職員.Fill(dtbl職員)

        ' Each staff member with a nonzero 月給 gets one body row: the format of B8:O8 is pasted
        ' onto row 11 + iRow, so three such staff format rows 11 to 13. The count of dtbl職員, not
        ' dtbl, sets the body size for the borders and print area below.
        For iRow = 0 To dtbl職員.Rows.Count - 1 - 0
            xlApp.CutCopyMode = False
            xlSheet.Range("B8:O8").Copy()
            xlSheet.Cells(10 + iRow, 2).Select()
            ' Only formats are pasted, so whatever values B8:O8 holds are not copied into the body
            ' rows.
            xlSheet.Cells(11 + iRow, 2).PasteSpecial(Microsoft.Office.Interop.Excel.XlPasteType.xlPasteFormats, Microsoft.Office.Interop.Excel.XlPasteSpecialOperation.xlPasteSpecialOperationNone, False, False)
        Next

        With xlSheet
            ' H4 and row 8 take the values currently shown on the form, so row 8 reports the
            ' employee being edited while the rows from 11 down list the stored reviews.
            .Cells(4, 8) = txt基本給予算額.Text

            .Cells(8, 2) = txt社員氏名.Text
            .Cells(8, 3) = txt年齢.Text
            .Cells(8, 4) = cbo年齢給.Text
            .Cells(8, 5) = txt等級.Text
            .Cells(8, 6) = cbo職務給.Text
            .Cells(8, 7) = txt基本給.Text
            .Cells(8, 8) = txt修正基本給.Text

            ' The month's review rows fill the staff rows from the top; when fewer staff have one,
            ' the rows left over stay empty.
            For i = 0 To Math.Min(dtbl職員.Rows.Count, dtbl.Rows.Count) - 1 - 0
                .Cells(11 + i, 2) = dtbl.AsEnumerable(i).Item("氏名").ToString
                .Cells(11 + i, 3) = dtbl.AsEnumerable(i).Item("年齢").ToString
                .Cells(11 + i, 4) = dtbl.AsEnumerable(i).Item("年齢給").ToString
                .Cells(11 + i, 5) = dtbl.AsEnumerable(i).Item("等級").ToString
                .Cells(11 + i, 6) = dtbl.AsEnumerable(i).Item("能力給").ToString
                .Cells(11 + i, 7) = dtbl.AsEnumerable(i).Item("基本給").ToString
                .Cells(11 + i, 8) = dtbl.AsEnumerable(i).Item("修正基本給").ToString
            Next

            For j = 0 To Math.Min(dtbl職員.Rows.Count, dtbl.Rows.Count) - 1 - 0

                ' Sets the phonetic reading of the first five characters of each name cell from
                ' よみ; rows past the shorter of the two tables get none.
                .Cells(11 + j, 2).Characters(1, 5).PhoneticCharacters = dtbl.AsEnumerable(j).Item("よみ").ToString
            Next

            ' A first print area runs from A1 to column P, down to the last staff row: with four
            ' salaried staff it is A1:P14. The assignment after the border block replaces it with
            ' B1:H14 for the same count.
            .PageSetup.PrintArea = .Range(.Cells(1, 1), .Cells(11 + dtbl職員.Rows.Count - 1, 16)).Address(ReferenceStyle:=Microsoft.Office.Interop.Excel.XlReferenceStyle.xlA1)
            .Cells(1, 1).Select()

            Try
                ' The border range is columns B to H of the body rows, B11:H14 for four staff.
                ' Outer edges get thin lines and inside lines get hairlines, each in automatic
                ' colour.
                xlA1 = .Range(.Cells(11, 2), .Cells(10 + dtbl職員.Rows.Count, 8))
                xlBorders = xlA1.Borders
                xlRight = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight)
                xlLeft = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft)
                xlTop = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop)
                xlButtom = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom)
                xlVertical = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical)
                xlHorizontal = xlBorders.Item(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal)

                With xlRight
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

                With xlLeft
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

                With xlTop
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

                With xlButtom
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlThin
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

                With xlVertical
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlHairline
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

                With xlHorizontal
                    .LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    .Weight = Microsoft.Office.Interop.Excel.XlBorderWeight.xlHairline
                    .ColorIndex = Microsoft.Office.Interop.Excel.XlColorIndex.xlColorIndexAutomatic
                End With

            Finally
                ' Each Borders and Border wrapper fetched above is released here even if
                ' formatting failed part way; ones never assigned are still Nothing and are
                ' skipped.
                If xlHorizontal IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlHorizontal)
                If xlVertical IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlVertical)
                If xlButtom IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlButtom)
                If xlTop IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlTop)
                If xlLeft IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlLeft)
                If xlRight IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlRight)
                If xlBorders IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlBorders)
                If xlA1 IsNot Nothing Then Runtime.InteropServices.Marshal.ReleaseComObject(xlA1)
            End Try

            ' Final print area for the saved file: columns B to H, rows 1 to 10 plus the salaried
            ' staff count.
            .PageSetup.PrintArea = "B1:H" & 10 + dtbl職員.Rows.Count
        End With

        ' Alerts are off while saving so Excel does not stop on a prompt, then turned back on. The
        ' workbook is saved and closed before the release steps in Finally.
        xlApp.DisplayAlerts = False
        xlApp.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "基本給の設定見直し(" & "H" & Year(Now) - 1988 & "FY)" & ".xlsx")
        xlApp.ActiveWorkbook.Close(True)
        xlApp.DisplayAlerts = True

        Dim msgresult As String

        ' The message rebuilds the save path from WScript.Shell's My Documents folder and asks
        ' whether to print. Yes shows プリント枚数 modally; No leaves through Exit Sub, which still runs
        ' the Finally block.
        msgresult = MsgBox("「基本給の設定見直し」を作成しました。" & vbCrLf & vbCrLf & _
                           CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\" & "基本給の設定見直し(" & "H" & Year(Now) - 1988 & "FY)" & ".xlsx" & vbCrLf & _
                           "に保存してあります。" & vbCrLf & _
                           "引き続き印刷しますか？", _
                            MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                            "確認")

        Select Case msgresult
            Case vbYes
                プリント枚数.ShowDialog()

            Case vbNo
                Exit Sub

        End Select

        Finally
        'Close
        MRComObject(xlSheet)
        MRComObject(xlSheets)
        MRComObject(xlBook)
        MRComObject(xlBooks)

        'Quit, Release
        xlApp.DisplayAlerts = False
        ' Alerts are switched off again so Quit closes without a prompt, and the Application is
        ' released only after its sheet and workbook objects above.
        xlApp.Quit()
        MRComObject(xlApp)
        End Try
    End Sub

#Region "Excel関数"
    '--------------------------------------------------------------------------
    'Excel用関数
    '消えきらないExcelプロセスが立ち上がっている時に実行する
    'タスクマネージャ上で該当プロセスを終了する
    'MRComObject(オブジェクト)で該当オブジェクトはrerleased()
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, _
                         Optional ByVal force As Boolean = False)

        ' Releases one COM reference held by objCom, or all of them through FinalReleaseComObject
        ' when force is True. The caller's variable is then set to Nothing through ByRef, even if
        ' the release throws. A Nothing argument returns at once, and a non-COM object is only
        ' cleared.
        Dim count As Integer

        If objCom Is Nothing Then Exit Sub

        Try
            If System.Runtime.InteropServices.Marshal. _
               IsComObject(objCom) Then

                If force Then
                    count = Runtime.InteropServices.Marshal. _
                            FinalReleaseComObject(objCom)
                Else
                    count = Runtime.InteropServices.Marshal. _
                            ReleaseComObject(objCom)
                End If
            End If
        Finally
            objCom = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Calls ReleaseComObject until the reference count reaches zero, the same end state as
    ''' FinalReleaseComObject. Any exception is swallowed, and the caller's variable is cleared in
    ''' the Finally block.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            Dim releaseCount As Integer

            If Not objCom Is Nothing AndAlso Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Do
                    releaseCount = Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop While releaseCount > 0
            End If

        Catch ex As Exception
        Finally
            objCom = Nothing
        End Try
    End Sub
    '----------------------------------------------------------------------------
#End Region
#End Region

#Region "Combo"
    ''' <summary>
    ''' On each click the combo is switched to owner drawing and two column widths are measured: the
    ''' size of three and of eight # characters in the form's font. haba is cleared first, so
    ''' columns left over from the other combo read as zero width and are not drawn.
    ''' </summary>
    Private Sub cbo年齢給_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo年齢給.Click
        Dim habaUpdown As Integer
        With cbo年齢給
            '幅と背景”色"を自動描画する
            .DrawMode = DrawMode.OwnerDrawFixed
            'コンボボックスをテキスト編集可能、ドロップダウンリストのタイプにする
            .DropDownStyle = ComboBoxStyle.DropDown

            '幅（A列、B列、C列、D列や項目　それぞれの幅）
            Array.Clear(haba, 0, haba.Length)
            Using g As Graphics = CreateGraphics()
                haba(0) = g.MeasureString(StrDup(3, "#"), Font)
                haba(1) = g.MeasureString(StrDup(8, "#"), Font)
            End Using

            '幅がある場合全て4ピクセル増やして見やすくする
            For habaUpdown = 0 To 0 + 6
                If haba(habaUpdown).Width <> 0 Then haba(habaUpdown).Width += 4
            Next

            'プルダウン幅の設定
            .DropDownWidth = 110
        End With
    End Sub

    ''' <summary>
    ''' Paints one drop-down item as columns laid out from haba, which the last Click of either
    ''' combo filled. Any exception is caught and ignored, so a failed item is left partly painted.
    ''' </summary>
    Private Sub cbo年齢給_DrawItem(ByVal sender As Object, ByVal e As _
        System.Windows.Forms.DrawItemEventArgs) Handles cbo年齢給.DrawItem
        Dim cb As ComboBox = CType(sender, ComboBox)

        Try

            'Bounds（矩形）と項目を描画
            Dim habaX(6) As Single '左上範囲
            Dim j As Integer
            ' habaX holds running right edges: with widths 24 and 64, habaX is 24, then 88, then
            ' 88 for every unused column.
            For j = 0 To 0 + 6
                If j = 0 Then
                    habaX(j) = 0
                Else
                    habaX(j) = habaX(j - 1)
                End If

                If haba(j).Width <> 0 Then habaX(j) += haba(j).Width
            Next

            '背景
            Dim rc As New Rectangle(e.Bounds.X, e.Bounds.Y, upGetHabaTotal, e.Bounds.Height)
            ' The background is Highlight for a selected item and Window otherwise, or Control
            ' when the form is disabled.
            If Me.Enabled Then
                If (e.State And DrawItemState.Selected) <> 0 Then
                    With e.Graphics
                        .FillRectangle(SystemBrushes.Highlight, rc)
                    End With
                Else
                    With e.Graphics
                        .FillRectangle(SystemBrushes.Window, rc)
                    End With
                End If
            Else
                e.Graphics.FillRectangle(SystemBrushes.Control, rc)
            End If

            'テキスト
            If (e.Index > -1) Then
                ' The item is indexed by column number, so each entry in Items must answer obj(j)
                ' with that column's value, as a data row does.
                Dim obj As Object = sender.Items(e.Index)
                Dim rcSub As Rectangle
                Dim str As String

                For j = 0 To 0 + 6 '範囲右下

                    If haba(j).Width <> 0 Then
                        If j = 0 Then
                            ' Column j's text starts 2 pixels right of the previous column's right
                            ' edge, or at x = 2 for the first column. A separator is drawn at its
                            ' own right edge habaX(j). In the example above, column 1 spans 26 to
                            ' 90 and its line is at 88.
                            rcSub = New Rectangle(2, e.Bounds.Y, _
                                                    haba(j).Width, e.Bounds.Height)
                        Else
                            rcSub = New Rectangle(habaX(j - 1) + 2, e.Bounds.Y, _
                                                    haba(j).Width, e.Bounds.Height)
                        End If
                        str = obj(j).ToString()


                        '背景色
                        If (e.State And DrawItemState.Selected) <> 0 Then
                            e.Graphics.DrawString(str, e.Font, _
                                                    SystemBrushes.HighlightText, rcSub)
                        Else
                            e.Graphics.DrawString(str, e.Font, _
                                                    SystemBrushes.ControlText, rcSub)
                        End If

                        e.Graphics.DrawLine(SystemPens.ControlDark, _
                                            habaX(j), e.Bounds.Top, habaX(j), e.Bounds.Bottom)
                    End If
                Next
            Else
                ' Index -1 means there is no item to show, so an empty string is drawn over the
                ' background.
                e.Graphics.DrawString("", e.Font, _
                                        SystemBrushes.ControlText, rc)
            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same setup as the age-pay combo but with three columns, three, three and eight # characters
    ''' wide. The drop-down is sized from upGetHabaTotal after the padding is added.
    ''' </summary>
    Private Sub cbo職務給_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo職務給.Click
        Dim habaUpdown As Integer
        With cbo職務給
            '幅と背景”色"を自動描画する
            .DrawMode = DrawMode.OwnerDrawFixed
            'コンボボックスをテキスト編集可能、ドロップダウンリストのタイプにする
            .DropDownStyle = ComboBoxStyle.DropDown

            '幅（等級　号　金額　）
            Array.Clear(haba, 0, haba.Length)
            Using g As Graphics = CreateGraphics()
                haba(0) = g.MeasureString(StrDup(3, "#"), Font)
                haba(1) = g.MeasureString(StrDup(3, "#"), Font)
                haba(2) = g.MeasureString(StrDup(8, "#"), Font)
            End Using

            '幅がある場合全て4ピクセル増やして見やすくする
            For habaUpdown = 0 To 0 + 6
                If haba(habaUpdown).Width <> 0 Then haba(habaUpdown).Width += 4
            Next

            'プルダウン幅の設定
            .DropDownWidth = upGetHabaTotal()
        End With
    End Sub

    ''' <summary>
    ''' Same column layout and colours as cbo年齢給_DrawItem, using the three widths cbo職務給_Click
    ''' stored in haba. With widths 24, 24 and 64, the columns start at 2, 26 and 50.
    ''' </summary>
    Private Sub cbo職務給_DrawItem(ByVal sender As Object, ByVal e As _
       System.Windows.Forms.DrawItemEventArgs) Handles cbo職務給.DrawItem
        Dim cb As ComboBox = CType(sender, ComboBox)

        Try
            Dim habaX(6) As Single
            Dim j As Integer
            For j = 0 To 0 + 6
                If j = 0 Then
                    habaX(j) = 0
                Else
                    habaX(j) = habaX(j - 1)
                End If

                If haba(j).Width <> 0 Then habaX(j) += haba(j).Width
            Next

            '背景
            Dim rc As New Rectangle(e.Bounds.X, e.Bounds.Y, upGetHabaTotal, e.Bounds.Height)
            If Me.Enabled Then
                If (e.State And DrawItemState.Selected) <> 0 Then
                    With e.Graphics
                        .FillRectangle(SystemBrushes.Highlight, rc)
                    End With
                Else
                    With e.Graphics
                        .FillRectangle(SystemBrushes.Window, rc)
                    End With
                End If
            Else
                e.Graphics.FillRectangle(SystemBrushes.Control, rc)
            End If

            If (e.Index > -1) Then
                Dim obj As Object = sender.Items(e.Index)
                Dim rcSub As Rectangle
                Dim str As String

                For j = 0 To 0 + 6 '範囲右下
                    If haba(j).Width <> 0 Then
                        If j = 0 Then
                            rcSub = New Rectangle(2, e.Bounds.Y, _
                                                    haba(j).Width, e.Bounds.Height)
                        Else
                            rcSub = New Rectangle(habaX(j - 1) + 2, e.Bounds.Y, _
                                                    haba(j).Width, e.Bounds.Height)
                        End If

                        '値の取得(　項目：j列目)
                        str = obj(j).ToString()

                        '背景色
                        If (e.State And DrawItemState.Selected) <> 0 Then
                            e.Graphics.DrawString(str, e.Font, _
                                                    SystemBrushes.HighlightText, rcSub)
                        Else
                            e.Graphics.DrawString(str, e.Font, _
                                                    SystemBrushes.ControlText, rcSub)
                        End If

                        e.Graphics.DrawLine(SystemPens.ControlDark, _
                                            habaX(j), e.Bounds.Top, habaX(j), e.Bounds.Bottom)
                    End If
                Next
            Else
                e.Graphics.DrawString("", e.Font, _
                                        SystemBrushes.ControlText, rc)
            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
