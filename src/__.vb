''' <summary>
''' A form that draws a shadowed era-year heading on its surface and builds a payment statement
''' workbook in Excel. Loading the form forces a repaint, and each Paint event draws the heading
''' through 作成. The report button opens an Excel template, looks up the 給与 row for the 実施年月 chosen
''' on the 登録 form and fills cells from that row and the form's text boxes. It then saves the
''' workbook under Documents and can open the print-count dialog. Every Excel object is released
''' through MRComObject once the report ends.
''' </summary>
Public Class 報酬
    'フォーム上の文字を印刷する設定①
    Dim SW As Boolean
    Private Sub 報酬_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SW = True
        If SW Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub
    'フォーム上の文字を印刷する設定②
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim fnt As New Font("MS UI Gothic", 22, FontStyle.Regular)
        '影用
        Dim Brush1 As New SolidBrush(Color.Silver)
        ' The year is the first four characters of the short date minus 1988, so in 2018 the
        ' heading reads "平成30" followed by Label25's text.
        Dim 文字 As String = "平成" & CDbl(Microsoft.VisualBasic.Left(Date.Now.ToShortDateString, 4)) - 1988 & Label25.Text
        Dim Brush2 As New SolidBrush(Color.Purple)
        ' The silver copy is drawn 4 pixels right of and below the purple copy, and it is drawn
        ' first. That order lets the purple text cover it, leaving only the shadow edge visible.
        e.Graphics.DrawString(文字, fnt, Brush1, 67, 99)
        e.Graphics.DrawString(文字, fnt, Brush2, 63, 95)

        Dim fnt2 As New Font("MS UI Gothic", 23, FontStyle.Regular)
        fnt2.Dispose()
        fnt.Dispose()
        Brush1.Dispose()
        Brush2.Dispose()

    End Sub
    '-----◆ボタン関連◆-----
    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
        年末調整の事務手順.Show()
    End Sub
    'フォーム上の文字を印刷する設定②
    Private Sub 報酬_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SW = True
        ' Refresh forces an immediate Paint, so the heading appears as soon as the form loads.
        Me.Refresh()
    End Sub
    '-----◆帳票作成関連◆-----
    Private Sub cmd帳票作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd帳票作成.Click
        Dim DialogResult As String

        'ファイルが存在していれば、削除する
        Dim fs As Boolean = IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\報酬(H" & CStr(Year(Now) - 1988) & "FY).xlsx")
        If fs = True Then
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\報酬(H" & CStr(Year(Now) - 1988) & "FY).xlsx")
        End If

        Dim Myexcelapplication As Microsoft.Office.Interop.Excel.Application
        Dim newMyexcelapplicationCollection As Microsoft.Office.Interop.Excel.Workbooks
        Dim newMyexcelapplication As Microsoft.Office.Interop.Excel.Workbook
        Dim Myappliction As System.Guid
        Dim sPath As String
        Dim sheet As Microsoft.Office.Interop.Excel.Sheets
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet

        Myappliction = New System.Guid("00024500-0000-0000-C000-000000000046")
        Myexcelapplication = New Microsoft.Office.Interop.Excel.Application
        Try
        newMyexcelapplicationCollection = Myexcelapplication.Workbooks()
        sPath = "C:\給与計算\報酬.xltx"
        ' Opening the .xltx template gives a new workbook based on it, so the template on disk is
        ' not modified.
        newMyexcelapplication = newMyexcelapplicationCollection.Open(sPath)
        sheet = newMyexcelapplication.Worksheets()
        ws = sheet.Item(1)
        Myexcelapplication.Visible = False '描画中の動作を見えなくする
        'データベースへの接続
        Dim Myconnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Jet binds "?" parameters by position, not by name. The single value added next fills the
        ' only placeholder.
        Dim Mydataadapter As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月=?", Myconnection)
        Mydataadapter.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        'データテーブルのインスタンス化
        Dim mydatatable As New DataTable()
        'データアダプタにデータテーブルの入力を行う
        Mydataadapter.Fill(mydatatable)
        If mydatatable.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If

        With ws
            ' With no 給与 row for the selected 実施年月 the report has ended with a message above,
            ' before mydatatable(0) is read.
            .Cells(2, 2) = "平成" & Mid(mydatatable(0).Item("実施年月").ToString, 2, 2) & "度分 報酬,料金,契約金及び賞金の支払調書"
            ' Characters two and three of 実施年月 as text supply the era year shown on the form. For
            ' example, a value whose text begins "H30" gives "30".
            .Cells(4, 3) = Mid(mydatatable(0).Item("実施年月").ToString, 2, 2) & "年度"

            .Cells(5, 3) = txt郵便番号.Text
            .Cells(6, 4) = txt支払を受けた者の住所.Text
            .Cells(8, 4) = txt支払を受けた者の氏名又は名称.Text

            ' Each of the three payment lines takes two sheet rows. 区分 and 細目 go on the first row,
            ' in columns 2 and 4. The payment amount and withheld tax go on the row below, in
            ' columns 6 and 7.
            .Cells(11, 2) = txt区分1.Text
            .Cells(11, 4) = txt細目1.Text
            .Cells(12, 6) = txt支払金額1.Text
            .Cells(12, 7) = txt源泉徴収税額1.Text
            .Cells(13, 2) = txt区分2.Text
            .Cells(13, 4) = txt細目2.Text
            .Cells(14, 6) = txt支払金額2.Text
            .Cells(14, 7) = txt源泉徴収税額2.Text
            .Cells(15, 2) = txt区分3.Text
            .Cells(15, 4) = txt細目3.Text
            .Cells(16, 6) = txt支払金額3.Text
            .Cells(16, 7) = txt厳選徴収税額3.Text

            .Cells(18, 2) = txt摘要.Text
            .Cells(21, 4) = txt支払者住所.Text
            .Cells(22, 4) = txt支払者氏名名称.Text

        End With

        ' With alerts off, SaveAs replaces any file at that path without asking. Close(True) then
        ' closes the workbook and saves it.
        Myexcelapplication.DisplayAlerts = False '警告マクロ表示の消去
        Myexcelapplication.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\報酬(H" & CStr(Year(Now) - 1988) & "FY).xlsx") '保存場所
        Myexcelapplication.ActiveWorkbook.Close(True)
        Myexcelapplication.DisplayAlerts = True '警告マクロ表示の許可

        ' This path comes from WScript.Shell's MyDocuments folder rather than from
        ' Environment.GetFolderPath.
        DialogResult = MsgBox("「報酬」を作成しました。" & vbCrLf & vbCrLf & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\報酬(" & "H" & Year(Now) - 1988 & "FY).xlsx" & vbCrLf & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？", vbQuestion + vbYesNo, "確認")

        Select Case DialogResult
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
        End Select

        Finally
        ' Release runs child objects before their parents and calls Quit before the application is
        ' released. Without Quit the hidden Excel process stays alive. It runs after the print dialog
        ' closes, and also when the report ends early.
        MRComObject(ws) : MRComObject(sheet) : MRComObject(newMyexcelapplication) : MRComObject(newMyexcelapplicationCollection) : Myexcelapplication.DisplayAlerts = False : Myexcelapplication.Quit() : MRComObject(Myexcelapplication)
        End Try

    End Sub
    'MRComObject
    Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        Try
            If objCom Is Nothing Then Exit Sub
            If System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                If force Then
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally : objCom = Nothing
        End Try
    End Sub
    'ComObjectRelease
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try

            'COMオブジェクトの参照がnullでない場合 ～ COMオブジェクトの場合
            If (Not (objCom Is Nothing)) AndAlso System.Runtime.InteropServices.Marshal.IsComObject(objCom) Then

                'COMオブジェクトの参照を全て破棄する
                Dim refCnt As Int32
                Do
                    refCnt = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                Loop While (refCnt > 0)
            End If

        Catch

        Finally
            'COMが解放されたかどうかに関わらず、COMオブジェクトの参照をnullにする
            objCom = Nothing

        End Try
    End Sub
End Class
