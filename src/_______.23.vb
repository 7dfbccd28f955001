' Turns the ten rows of amounts on this form into a 過不足金額一覧 workbook saved under My Documents, and
' keeps some rows' carry-forward boxes up to date. Pressing Enter in certain boxes recomputes that
' row's 翌年に繰り越して徴収する金額. The report button deletes any earlier file for the current year and opens
' the Excel template through COM. It then checks that 給与 has rows for the period chosen on 登録,
' writes the headings and one column per staff row, saves, and offers printing through プリント枚数.
' Every Excel object it touches is held in its own variable and passed to MRComObject in the
' Finally, so the hidden Excel process can end.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing Enter sets row 8's carry-forward box to 差引超過不足額 minus this box, each floored with
    ''' Int; for example, 5000 and 3000 give 2000. Text that does not convert to a number makes Int
    ''' throw.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する金額8_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額8.KeyDown
        If e.KeyCode = Keys.Enter Then
            'エンターキーが押されたときに実行
            txt翌年に繰り越して徴収する金額8.Text = Int(txt差引超過不足額8.Text) - Int(txt本年度最後の給与から徴収する金額8.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs on Enter in row 9's 税額に充当する金額 box, but the result is computed from row 9's 差引超過不足額 and
    ''' 徴収する金額 boxes, the same way as row 8.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する税額に充当する金額9_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する税額に充当する金額9.KeyDown
        If e.KeyCode = Keys.Enter Then
            'エンターキーが押されたときに実行
            txt翌年に繰り越して徴収する金額9.Text = Int(txt差引超過不足額9.Text) - Int(txt本年度最後の給与から徴収する金額9.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs on Enter in row 10's 未払い給与 box, and computes row 10's carry-forward from its 差引超過不足額
    ''' and 徴収する金額 boxes.
    ''' </summary>
    Private Sub txt未払い給与に関わる未徴収の税額に充当する金額10_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt未払い給与に関わる未徴収の税額に充当する金額10.KeyDown
        If e.KeyCode = Keys.Enter Then
            'エンターキーが押されたときに実行
            txt翌年に繰り越して徴収する金額10.Text = Int(txt差引超過不足額10.Text) - Int(txt本年度最後の給与から徴収する金額10.Text)
        End If
    End Sub

    Private Sub cmd帳票作成_Click(sender As System.Object, e As System.EventArgs) Handles cmd帳票作成.Click

        Dim strMessage As String

        '一覧が既に存在しているかチェック
        Dim Check As Boolean = System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\過不足金額一覧(H" & Year(Now) - 1988 & "FY).xlsx")

        ' The file name ends in H plus the current calendar year minus 1988, so each year gets its
        ' own file. An existing file for this year is deleted so the later SaveAs writes a fresh
        ' copy.
        If Check = True Then
            Kill(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\過不足金額一覧(H" & Year(Now) - 1988 & "FY).xlsx")
        End If

        'Excelのフォームテンプレートを開く
        Dim ExlObj As Type = Type.GetTypeFromCLSID(New Guid("00024500-0000-0000-C000-000000000046"))
        ' This starts a separate, hidden Excel process. It only ends after Quit and the releases
        ' in the Finally at the end of this method.
        Dim exl As Excel.Application = New Excel.Application
        ' Kept in its own variable rather than chained, so the Finally can release it.
        Dim wbks As Excel.Workbooks = exl.Workbooks
        Dim strFileName As String = "C:\給与計算\過不足金額一覧.xltx"
        ' These start as Nothing so that, if Open throws, MRComObject returns at once for them in
        ' the Finally.
        Dim wb As Excel.Workbook = Nothing
        Dim shts As Excel.Sheets = Nothing
        Dim sht As Excel.Worksheet = Nothing
        Try
        wb = wbks.Open(strFileName)
        shts = wb.Worksheets
        sht = shts.Item(1)

        'アプリケーションを非表示
        exl.Visible = False

        'レコードカウント 
        Dim RecNum As Integer

        'データベース情報のセット
        'データベースをアクセスソース接続
        Dim Conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        '給与テーブルをセット
        Dim myAdapt給与 As _
        New OleDbDataAdapter( _
            "SELECT * FROM 給与 " _
                & "WHERE 実施年月=?", Conn)
        ' OleDb binds ? placeholders by position, so this one value fills the only placeholder and
        ' the name plays no part in matching.
        myAdapt給与.SelectCommand.Parameters.AddWithValue("実施年月", 登録.cbo実施年月.Text)

        Dim Ds給与 As New DataTable
        myAdapt給与.Fill(Ds給与)
        ' Exit Sub here still runs the Finally, which quits Excel without saving the template.
        If Ds給与.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If

        'サービス実施者テーブルをセット
        Dim myAdaptサービス実施者 As _
        New OleDbDataAdapter( _
            "SELECT * " _
                & "FROM サービス実施者", Conn)

        Dim Dsサービス実施者 As New DataTable
        myAdaptサービス実施者.Fill(Dsサービス実施者)

        'Replacementフィールド初期設定
        sht.Cells(4, 2) = "平成" & Mid(Ds給与(0).Item("実施年月").ToString, 2, 2) & "年度分　過不足金額一覧"
        ' Both titles take characters two and three of the first 給与 row's 実施年月. For example, a
        ' value whose second and third characters are 30 gives 平成30年度分.
        sht.Cells(6, 2) = "平成" & Mid(Ds給与(0).Item("実施年月").ToString, 2, 2) & "年度分"

        ' One pass per row of サービス実施者. The form only holds ten rows of boxes, so only the
        ' first ten staff rows are written.
        For RecNum = 0 To Math.Min(9, Dsサービス実施者.Rows.Count - 1)
            ' Each array lists one kind of box for rows 1 to 10, so index RecNum picks the box for
            ' the current staff row.
            Dim txt氏名 As TextBox() = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
            Dim txt差引超過不足額 As TextBox() = {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
            Dim txtIT過不足額 As TextBox() = {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
            Dim txt当年充当額 As TextBox() = {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
            Dim txt未払充当額 As TextBox() = {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
            Dim txt差引還付額 As TextBox() = {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
            Dim txt当年徴収 As TextBox() = {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
            Dim txt翌年徴収 As TextBox() = {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
            Dim txt当年還付 As TextBox() = {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}
            Dim txt翌年還付 As TextBox() = {txt翌年において還付する金額1, txt翌年において還付する金額2, txt翌年において還付する金額3, txt翌年において還付する金額4, txt翌年において還付する金額5, txt翌年において還付する金額6, txt翌年において還付する金額7, txt翌年において還付する金額8, txt翌年において還付する金額9, txt翌年において還付する金額10}
            With sht
                ' Staff row RecNum goes to column 5 + RecNum, so the first lands in column E and
                ' the tenth in column N. Sheet rows 8 to 16 take the amounts, and row 12 is left
                ' as the template has it.
                .Cells(8, 5 + RecNum) = txt氏名(RecNum).Text
                .Cells(9, 5 + RecNum) = txt差引超過不足額(RecNum).Text
                .Cells(10, 5 + RecNum) = txt当年充当額(RecNum).Text
                .Cells(11, 5 + RecNum) = txt未払充当額(RecNum).Text
                .Cells(13, 5 + RecNum) = txt当年還付(RecNum).Text
                .Cells(14, 5 + RecNum) = txt翌年還付(RecNum).Text
                .Cells(15, 5 + RecNum) = txt当年徴収(RecNum).Text
                .Cells(16, 5 + RecNum) = txt翌年徴収(RecNum).Text
            End With
        Next RecNum

        '確認後保存する
        exl.DisplayAlerts = False
        ' ActiveWorkbook is the template just opened. DisplayAlerts is off so that SaveAs and
        ' Close raise no prompts in the hidden Excel.
        exl.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\過不足金額一覧(H" & Year(Now) - 1988 & "FY).xlsx")   'マイドキュメントに保存
        '閉じる
        exl.ActiveWorkbook.Close(True)

        exl.DisplayAlerts = True

        ' The path shown comes from WScript.Shell's MyDocuments folder. The MsgBox result is held
        ' as a String and compared with vbYes and vbNo below.
        strMessage = MsgBox("「過不足金額一覧」を作成しました。" & vbCrLf & vbCrLf & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\過不足金額一覧(" & "H" & Year(Now) - 1988 & "FY).xlsx" & vbCrLf & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？", vbQuestion + vbYesNo, "確認")

        Select Case strMessage
            ' On Yes the print-count dialog opens modally before the Finally runs, so the Excel
            ' process stays alive until the dialog closes.
            Case vbYes
                プリント枚数.ShowDialog()
            Case vbNo
                Exit Sub
        End Select

        Finally
        ' Releases run from the sheet outward to the Application, each child before its parent.
        Call MRComObject(sht, False)
        Call MRComObject(shts, False)
        Call MRComObject(wb, False)
        Call MRComObject(wbks, False)
        ' Alerts are turned off again before Quit so that a workbook left open by an early exit is
        ' discarded without a prompt.
        exl.DisplayAlerts = False
        exl.Quit()
        Call MRComObject(exl, False)
        End Try

    End Sub

    ''' <summary>
    ''' Lowers the wrapper's reference count by one, or to zero when force is True. Through ByRef it
    ''' always sets the caller's variable to Nothing, even for a non-COM object or when the release
    ''' throws. Nothing passed in returns at once.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        If objCom Is Nothing Then
            Return
        End If
        Try
            If Marshal.IsComObject(objCom) Then
                If force Then
                    Dim finalCount As Integer = Marshal.FinalReleaseComObject(objCom)
                Else
                    Dim refCount As Integer = Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Calls ReleaseComObject until the returned count reaches zero, which ends the same way as
    ''' FinalReleaseComObject. Any exception is swallowed, and the caller's variable is set to
    ''' Nothing in every case.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCom As Object)
        Try
            If Not objCom Is Nothing AndAlso Marshal.IsComObject(objCom) Then
                Dim count As Integer
                Do
                    count = Marshal.ReleaseComObject(objCom)
                Loop While count > 0
            End If
        Catch ex As Exception
        Finally
            objCom = Nothing
        End Try
    End Sub
End Class
