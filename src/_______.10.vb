' Builds a withholding-ledger summary workbook for the current year by filling an Excel template
' through COM interop and saving it to the user's Documents folder. The click handler deletes any
' earlier output file and opens the template in a hidden Excel instance. It checks the 給与 table
' for the month chosen on the 登録 form, then copies this form's text boxes into the sheet and saves
' it. Its Finally block releases every Excel object through MRComObject and quits Excel, on
' success, early exit or error. A second handler opens the help file.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class 源泉徴収簿一覧
    Inherits Form

    Private Sub cmd帳票作成_Click(sender As Object, e As EventArgs) Handles cmd帳票作成.Click
        'Excelファイルの有無確認
        Dim isExistFile As Boolean

        ' The year part is Year(Now) - 1988, so in 2018 the file is 源泉徴収簿一覧(H30FY).xlsx in
        ' Documents. The same path is rebuilt at the SaveAs and in the closing message, so all
        ' three must change together.
        isExistFile = System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "源泉徴収簿一覧" & "(" & "H" & CStr(Year(Now) - 1988) & "FY)" & ".xlsx")

        ' The old file is deleted before any data check, so if the chosen month has no rows the
        ' previous report is gone and no new one is saved.
        If isExistFile = True Then

            'ファイルが有る場合の処理

            Kill(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "源泉徴収簿一覧" & "(" & "H" & CStr(Year(Now) - 1988) & "FY)" & ".xlsx")

        End If

        Dim msftApp As Microsoft.Office.Interop.Excel.Application
        Dim msftBooks As Microsoft.Office.Interop.Excel.Workbooks
        Dim msftBook As Microsoft.Office.Interop.Excel.Workbook
        Dim msftSheets As Microsoft.Office.Interop.Excel.Sheets
        Dim msftSheet As Microsoft.Office.Interop.Excel.Worksheet

        'Excel.Applicationの生成
        msftApp = New Microsoft.Office.Interop.Excel.Application
        ' Everything after Excel starts is inside this Try, so the Finally below also runs after
        ' the Exit Sub for an empty month or after any exception, and the hidden Excel process is
        ' quit.
        Try

        'Excel.Workbooksの取得
        msftBooks = msftApp.Workbooks

        'Excel.Workbookを開く
        Dim msftBookName As String

        ' The template is only read here; the result goes to a different path through SaveAs, so
        ' the template file itself is not overwritten.
        msftBookName = "C:\給与計算\源泉徴収簿一覧.xltx"

        msftBook = msftBooks.Open(msftBookName)

        '列挙
        msftSheets = msftBook.Worksheets

        'インデックスで指定する場合はObjectを返します。
        msftSheet = msftSheets.Item(1)

        ' Excel stays hidden for the whole run; the user only sees the message boxes.
        msftApp.Visible = False

        'データベース接続
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        'データセットにデータを格納
        '登録したデータを基に一覧表作成

        'データアダプタ
        Dim da As New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月=?", conn)
        ' OleDb binds ? placeholders by position, so the parameter name is ignored. The value is
        ' the combo text on the 登録 form, and it must match 実施年月 exactly. Fill opens and closes the
        ' connection itself.
        da.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)

        'データテーブルを作成するためのインスタンス生成
        Dim dt As New DataTable

        'データテーブルに内容を格納
        da.Fill(dt)
        ' Exit Sub here leaves the workbook open and unsaved; the Finally block sets DisplayAlerts
        ' to False before Quit, so Excel closes without a save prompt.
        If dt.Rows.Count = 0 Then
            MsgBox("該当する実施年月のデータがありません。", vbExclamation, "確認")
            Exit Sub
        End If

        'データアダプタ
        Dim da1 As New OleDbDataAdapter("SELECT * FROM サービス実施者", conn)

        'データテーブルを作成するためのインスタンス生成
        Dim dt1 As New DataTable
        ' Only the row count of サービス実施者 is used, to bound the column loop. With no rows the upper
        ' bound is Math.Min(9, -1) = -1, so nothing is written beyond the headings.
        da1.Fill(dt1)

        ' All writes go to the first worksheet of the template.
        With msftSheet
            ' Row 0 is read; with no 給与 row for the selected 実施年月 the report has ended with a
            ' message above. Characters 2 and 3 of that value become the year, e.g. a value whose
            ' second and third characters are "30" gives "平成30年度分".
            .Cells(2, 2) = "平成" & Mid(dt(0).Item("実施年月").ToString, 2, 2) & "年度分　源 泉 徴 収 簿 一 覧"
            .Cells(5, 4) = "平成" & Mid(dt(0).Item("実施年月").ToString, 2, 2) & "年度分"

            ' Employee NN goes to column 7 + NN, so the first is column G (7) and the tenth is
            ' column P (16). Each array holds exactly 10 boxes, so only the first ten rows of
            ' サービス実施者 are written.
            For NN As Integer = 0 To Math.Min(9, dt1.Rows.Count - 1)

                'テキストの配列化
                Dim txt氏名() As TextBox = New TextBox() {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
                Dim txt年末調整() As TextBox = New TextBox() {txt年末調整1, txt年末調整2, txt年末調整3, txt年末調整4, txt年末調整5, txt年末調整6, txt年末調整7, txt年末調整8, txt年末調整9, txt年末調整10}
                Dim txt1() As TextBox = New TextBox() {txt_1_1, txt_1_2, txt_1_3, txt_1_4, txt_1_5, txt_1_6, txt_1_7, txt_1_8, txt_1_9, txt_1_10}
                Dim txt2() As TextBox = New TextBox() {txt_2_1, txt_2_2, txt_2_3, txt_2_4, txt_2_5, txt_2_6, txt_2_7, txt_2_8, txt_2_9, txt_2_10}
                Dim txt3() As TextBox = New TextBox() {txt_3_1, txt_3_2, txt_3_3, txt_3_4, txt_3_5, txt_3_6, txt_3_7, txt_3_8, txt_3_9, txt_3_10}
                Dim txt4() As TextBox = New TextBox() {txt_4_1, txt_4_2, txt_4_3, txt_4_4, txt_4_5, txt_4_6, txt_4_7, txt_4_8, txt_4_9, txt_4_10}
                Dim txt5() As TextBox = New TextBox() {txt_5_1, txt_5_2, txt_5_3, txt_5_4, txt_5_5, txt_5_6, txt_5_7, txt_5_8, txt_5_9, txt_5_10}
                Dim txt6() As TextBox = New TextBox() {txt_6_1, txt_6_2, txt_6_3, txt_6_4, txt_6_5, txt_6_6, txt_6_7, txt_6_8, txt_6_9, txt_6_10}
                Dim txt7() As TextBox = New TextBox() {txt_7_1, txt_7_2, txt_7_3, txt_7_4, txt_7_5, txt_7_6, txt_7_7, txt_7_8, txt_7_9, txt_7_10}
                Dim txt8() As TextBox = New TextBox() {txt_8_1, txt_8_2, txt_8_3, txt_8_4, txt_8_5, txt_8_6, txt_8_7, txt_8_8, txt_8_9, txt_8_10}
                Dim txt9() As TextBox = New TextBox() {txt_9_1, txt_9_2, txt_9_3, txt_9_4, txt_9_5, txt_9_6, txt_9_7, txt_9_8, txt_9_9, txt_9_10}
                Dim txt10() As TextBox = New TextBox() {txt_10_1, txt_10_2, txt_10_3, txt_10_4, txt_10_5, txt_10_6, txt_10_7, txt_10_8, txt_10_9, txt_10_10}
                Dim txt11() As TextBox = New TextBox() {txt_11_1, txt_11_2, txt_11_3, txt_11_4, txt_11_5, txt_11_6, txt_11_7, txt_11_8, txt_11_9, txt_11_10}
                Dim txt12() As TextBox = New TextBox() {txt_12_1, txt_12_2, txt_12_3, txt_12_4, txt_12_5, txt_12_6, txt_12_7, txt_12_8, txt_12_9, txt_12_10}
                Dim txt13() As TextBox = New TextBox() {txt_13_1, txt_13_2, txt_13_3, txt_13_4, txt_13_5, txt_13_6, txt_13_7, txt_13_8, txt_13_9, txt_13_10}
                Dim txt14() As TextBox = New TextBox() {txt_14_1, txt_14_2, txt_14_3, txt_14_4, txt_14_5, txt_14_6, txt_14_7, txt_14_8, txt_14_9, txt_14_10}
                Dim txt15() As TextBox = New TextBox() {txt_15_1, txt_15_2, txt_15_3, txt_15_4, txt_15_5, txt_15_6, txt_15_7, txt_15_8, txt_15_9, txt_15_10}
                Dim txt16() As TextBox = New TextBox() {txt_16_1, txt_16_2, txt_16_3, txt_16_4, txt_16_5, txt_16_6, txt_16_7, txt_16_8, txt_16_9, txt_16_10}
                Dim txt17() As TextBox = New TextBox() {txt_17_1, txt_17_2, txt_17_3, txt_17_4, txt_17_5, txt_17_6, txt_17_7, txt_17_8, txt_17_9, txt_17_10}
                Dim txt18() As TextBox = New TextBox() {txt_18_1, txt_18_2, txt_18_3, txt_18_4, txt_18_5, txt_18_6, txt_18_7, txt_18_8, txt_18_9, txt_18_10}
                Dim txt19() As TextBox = New TextBox() {txt_19_1, txt_19_2, txt_19_3, txt_19_4, txt_19_5, txt_19_6, txt_19_7, txt_19_8, txt_19_9, txt_19_10}
                Dim txt20() As TextBox = New TextBox() {txt_20_1, txt_20_2, txt_20_3, txt_20_4, txt_20_5, txt_20_6, txt_20_7, txt_20_8, txt_20_9, txt_20_10}
                Dim txt21_一般() As TextBox = New TextBox() {txt_21_一般1, txt_21_一般2, txt_21_一般3, txt_21_一般4, txt_21_一般5, txt_21_一般6, txt_21_一般7, txt_21_一般8, txt_21_一般9, txt_21_一般10}
                Dim txt21_個人() As TextBox = New TextBox() {txt_21_個人1, txt_21_個人2, txt_21_個人3, txt_21_個人4, txt_21_個人5, txt_21_個人6, txt_21_個人7, txt_21_個人8, txt_21_個人9, txt_21_個人10}
                Dim txt22_長期() As TextBox = New TextBox() {txt_22_長期1, txt_22_長期2, txt_22_長期3, txt_22_長期4, txt_22_長期5, txt_22_長期6, txt_22_長期7, txt_22_長期8, txt_22_長期9, txt_22_長期10}
                Dim txt22_短期() As TextBox = New TextBox() {txt_22_短期1, txt_22_短期2, txt_22_短期3, txt_22_短期4, txt_22_短期5, txt_22_短期6, txt_22_短期7, txt_22_短期8, txt_22_短期9, txt_22_短期10}
                Dim txt11_一般() As TextBox = New TextBox() {txt_11_一般1, txt_11_一般2, txt_11_一般3, txt_11_一般4, txt_11_一般5, txt_11_一般6, txt_11_一般7, txt_11_一般8, txt_11_一般9, txt_11_一般10}
                Dim txt11_個人() As TextBox = New TextBox() {txt_11_個人1, txt_11_個人2, txt_11_個人3, txt_11_個人4, txt_11_個人5, txt_11_個人6, txt_11_個人7, txt_11_個人8, txt_11_個人9, txt_11_個人10}
                Dim txt12_長期() As TextBox = New TextBox() {txt_12_長期1, txt_12_長期2, txt_12_長期3, txt_12_長期4, txt_12_長期5, txt_12_長期6, txt_12_長期7, txt_12_長期8, txt_12_長期9, txt_12_長期10}
                Dim txt12_短期() As TextBox = New TextBox() {txt_12_短期1, txt_12_短期2, txt_12_短期3, txt_12_短期4, txt_12_短期5, txt_12_短期6, txt_12_短期7, txt_12_短期8, txt_12_短期9, txt_12_短期10}
                Dim txt配偶者特別控除() As TextBox = New TextBox() {txt配偶者特別控除1, txt配偶者特別控除2, txt配偶者特別控除3, txt配偶者特別控除4, txt配偶者特別控除5, txt配偶者特別控除6, txt配偶者特別控除7, txt配偶者特別控除8, txt配偶者特別控除9, txt配偶者特別控除10}
                Dim txt老年者控除() As TextBox = New TextBox() {txt老年者控除1, txt老年者控除2, txt老年者控除3, txt老年者控除4, txt老年者控除5, txt老年者控除6, txt老年者控除7, txt老年者控除8, txt老年者控除9, txt老年者控除10}
                Dim txt寡婦控除() As TextBox = New TextBox() {txt寡婦控除1, txt寡婦控除2, txt寡婦控除3, txt寡婦控除4, txt寡婦控除5, txt寡婦控除6, txt寡婦控除7, txt寡婦控除8, txt寡婦控除9, txt寡婦控除10}
                Dim txt年調給与額() As TextBox = New TextBox() {txt年調給与額1, txt年調給与額2, txt年調給与額3, txt年調給与額4, txt年調給与額5, txt年調給与額6, txt年調給与額7, txt年調給与額8, txt年調給与額9, txt年調給与額10}

                ' Cell values come from this form's text boxes, not from dt; the database supplies
                ' only the heading year and the employee count. For NN = 2 the column is 9 (I).
                ' Sheet rows are fixed, so the template layout and these row numbers must match.
                .Cells(7, 7 + NN) = txt氏名(NN).Text
                .Cells(8, 7 + NN) = txt年末調整(NN).Text
                .Cells(9, 7 + NN) = txt1(NN).Text
                .Cells(10, 7 + NN) = txt2(NN).Text
                .Cells(12, 7 + NN) = txt4(NN).Text
                .Cells(13, 7 + NN) = txt5(NN).Text
                .Cells(15, 7 + NN) = txt7(NN).Text
                .Cells(16, 7 + NN) = txt8(NN).Text
                .Cells(17, 7 + NN) = txt9(NN).Text
                .Cells(18, 7 + NN) = txt10(NN).Text
                .Cells(19, 7 + NN) = txt11(NN).Text
                .Cells(20, 7 + NN) = txt12(NN).Text
                .Cells(21, 7 + NN) = txt13(NN).Text
                .Cells(23, 7 + NN) = txt16(NN).Text
                .Cells(28, 7 + NN) = txt17(NN).Text
                .Cells(29, 7 + NN) = txt18(NN).Text
                .Cells(35, 7 + NN) = txt21_一般(NN).Text
                .Cells(36, 7 + NN) = txt21_個人(NN).Text
                .Cells(37, 7 + NN) = txt22_長期(NN).Text
                .Cells(38, 7 + NN) = txt22_短期(NN).Text
                .Cells(40, 7 + NN) = txt11_一般(NN).Text
                .Cells(41, 7 + NN) = txt11_個人(NN).Text
                .Cells(42, 7 + NN) = txt12_長期(NN).Text
                .Cells(43, 7 + NN) = txt12_短期(NN).Text
                .Cells(53, 7 + NN) = txt年調給与額(NN).Text

            Next

            'テキストボックスに対してForsループで処理を適用
        End With

        '----------------------------------------
        'ブック保存処理
        '----------------------------------------
        'ファイル名はココで設定
        '----------------------------------------
        '通常用
        msftApp.DisplayAlerts = False

        ' ActiveWorkbook is the template opened above. Alerts are off so the save does not stop on
        ' a prompt.
        msftApp.ActiveWorkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\" & "源泉徴収簿一覧" & "(" & "H" & CStr(Year(Now) - 1988) & "FY)" & ".xlsx")

        '通常用
        msftApp.ActiveWorkbook.Close(True)

        ' Alerts are restored before the message box. The Finally block turns them off again
        ' before Quit.
        msftApp.DisplayAlerts = True

        Dim ret As String
        ' The displayed path is built separately through WScript.Shell. Only the file name part
        ' repeats the year expression.
        ret = MsgBox("「源泉徴収簿一覧」を作成しました。" & vbCrLf & vbCrLf & CreateObject("WScript.Shell").SpecialFolders("MyDocuments") & "\源泉徴収簿一覧(" & "H" & CStr(Year(Now) - 1988) & "FY).xlsx" & vbCrLf & "に保存してあります。" & vbCrLf & "引き続き印刷しますか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認")

        ' On Yes, the print-count dialog opens modally. The Finally block runs only after it
        ' closes, so the hidden Excel process stays alive until then.
        Select Case ret
            Case vbYes
                プリント枚数.ShowDialog()
        End Select

        Finally
        '処理が終わったところでオブジェクトを破棄
        MRComObject(msftSheet)
        ' Child objects are released before the application, from sheet up to Workbooks. A
        ' variable never assigned because of an earlier exception is Nothing, and MRComObject
        ' skips it.
        MRComObject(msftSheets)
        MRComObject(msftBook)
        MRComObject(msftBooks)
        ' Quit is called before the last release, while msftApp still refers to the live
        ' application.
        msftApp.DisplayAlerts = False
        msftApp.Quit()
        MRComObject(msftApp)
        End Try

    End Sub

    ''' <summary>
    ''' Releases a COM wrapper and clears the caller's variable through ByRef, so a second call on
    ''' the same variable does nothing. Without force the reference count drops by one; with force
    ''' it drops to zero. Every call in this file uses the default.
    ''' </summary>
    Public Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        '変数objComがNothingなら何もしない
        If objCom Is Nothing Then
            ' Nothing is accepted quietly, so the Finally block can release objects that were
            ' never created.
            Exit Sub
        End If
        Try
            'Mar.ReleaseComObjectはCOMオブジェクトでない
            'オブジェクトを渡した場合、例外を発生
            If Marshal.IsComObject(objCom) Then
                ' FinalReleaseComObject is for wrappers that .NET may hold more than once.
                If force Then
                    'MAR.FinalReleaseComObjectは強制的に
                    'COMオブジェクトの解放を行う
                    Marshal.FinalReleaseComObject(objCom)
                Else
                    '参照カウントを１減らす
                    Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            'objCOMにNothingをセットする
            objCom = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Releases a COM object by calling ReleaseComObject until the returned count is no longer
    ''' above zero, then sets the caller's variable to Nothing. Any exception is swallowed by the
    ''' empty Catch.
    ''' </summary>
    Private Sub ComObjectRelease(ByRef objCOM As Object)
        Dim res As Integer
        Try
            Dim x As Integer
            x = 0
            ' x becomes 1 only for a non-Nothing COM object; Nothing or a plain .NET object leaves
            ' it 0 and skips the release loop.
            If objCOM Is Nothing OrElse System.Runtime.InteropServices.Marshal.IsComObject(objCOM) = False Then
            Else
                x = 1
            End If

            If CBool(x) Then
                ' ReleaseComObject returns the remaining count, so the loop stops once that count
                ' reaches zero.
                Do
                    res = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCOM)
                Loop While res > 0
            End If

            ' Exit Sub still passes through Finally, so the variable is cleared on every path.
            Exit Sub
        Catch
        Finally
            ' The caller's variable is cleared even when the release threw.
            objCOM = Nothing
        End Try
    End Sub

    Private Sub cmdヘルプ_Click(sender As Object, e As EventArgs) Handles cmdヘルプ.Click
        Try
            ' ShowHelp uses the helpFileName field. Any exception from it, not only a missing
            ' file, shows the same not-found message.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub

End Class
