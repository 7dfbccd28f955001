' Two button handlers on the bonus statement form move between the 賞与 records of the pay month
' typed in 支給年月: one goes to the highest WoID below the current one, and the other goes to WoID 1.
' Each handler writes a target number into the WoID box and builds its query from that text. It
' reads the matching record, joined to サービス実施者 for 氏名, and also reads simulation tables A and B,
' whose first rows can replace a bonus amount of 1. Found values fill the text boxes, net pay is
' computed as gross minus total deductions, and the money fields are rewritten as yen strings.
' When nothing matches, the WoID box gets its earlier text back and no other field changes.
Imports System.Data.OleDb
Partial Public Class 賞与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps back to the next lower WoID of the pay month in 支給年月 and reloads that record. Each Fill
    ''' opens and closes the connection itself, so nothing here leaves it open.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As Object, e As EventArgs) Handles cmdPrevious.Click

        '接続
        Dim cn As OleDbConnection

        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データ操作

        Dim adp As OleDbDataAdapter

        adp = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=?", cn)
        ' OleDb binds each ? placeholder by position, so the name given here does not affect
        ' binding; the month is passed as the raw text of the box.
        adp.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月.Text)


        '表のデータの移し(データ取得)
        Dim dt1 As New DataTable
        adp.Fill(dt1)



        '計算用データ取得


        Dim NewID As Integer

        ' The text is saved before the decrement so it can be put back when no lower record
        ' exists.
        Dim PrevID As String = WoID.Text

        ' Assigning the text to an Integer needs numeric text in the WoID box, or the conversion
        ' throws before any query runs.
        NewID = WoID.Text

        NewID = NewID - 1


        ' Stepping back from 1 gives 0, which is raised to 1, so the query below still looks for
        ' WoID 1 and nothing lower.
        If NewID < 1 Then

            NewID = 1

        End If


        ' WoID.Text is written first because the next query takes the number from this text by
        ' concatenation.
        WoID.Text = NewID

        Dim adp3 As OleDbDataAdapter

        ' WOID<= with descending order puts the nearest existing lower record first. For example,
        ' from WoID 5 the limit is 4; if the month has records 1, 3 and 5, row 0 is WoID 3.
        adp3 = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? AND WOID<=" & WoID.Text & " ORDER BY 賞与.WoID DESC", cn)
        adp3.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月.Text)

        Dim dt3 As New DataTable

        adp3.Fill(dt3)

        '賞与額による条件分岐取得(賞与額が１の場合)
        Dim adp4, adp5 As OleDbDataAdapter

        ' Both simulation tables are read whole on every click, though only their first two rows
        ' are used, and only when the bonus is 1.
        adp4 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションA ORDER BY WoID;", cn)
        Dim dt4 As New DataTable

        adp4.Fill(dt4)


        adp5 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションB ORDER BY WoID;", cn)
        Dim dt5 As New DataTable

        adp5.Fill(dt5)


        With dt3
            ' Row 0 is the nearest lower WoID of the month. When there is none, WoID.Text goes
            ' back to the earlier number and every other field keeps the earlier record's values.
            If .Rows.Count > 0 Then

                支給年月.Text = dt3(0).Item("支給年月").ToString
                所属コード.Text = dt3(0).Item("所属コード").ToString
                ' The box takes the WoID actually found, which can be lower than the computed one
                ' (3 rather than 4 in the example above).
                WoID.Text = dt3(0).Item("WoID").ToString
                氏名.Text = dt3(0).Item("氏名").ToString
                賞与.Text = dt3(0).Item("賞与額").ToString

                ' One side is an Integer, so the comparison is numeric and text such as "1" or
                ' "1.0" both match.
                If 賞与.Text = 1 Then

                    ' Only when both simulation tables hold at least two rows and their second
                    ' rows hold the same 賞与総額 as text, the first row of table A replaces the
                    ' bonus shown.
                    If dt4.Rows.Count > 1 AndAlso dt5.Rows.Count > 1 AndAlso dt4(1).Item("賞与総額").ToString = dt5(1).Item("賞与総額").ToString Then

                        賞与.Text = dt4(0).Item("賞与総額").ToString

                    End If

                End If

                その他の非課税分.Text = dt3(0).Item("その他の非課税分").ToString
                '計算用ここまで

                非課税分賃金額の合計.Text = dt3(0).Item("非課税額計").ToString
                総支給額.Text = dt3(0).Item("総支給額").ToString
                健康保険料.Text = dt3(0).Item("健康保険料").ToString
                厚生年金保険料.Text = dt3(0).Item("厚生年金保険料").ToString
                雇用保険料.Text = dt3(0).Item("雇用保険料").ToString
                社会保険料合計.Text = dt3(0).Item("社会保険料控除額の合計").ToString
                課税対象額.Text = dt3(0).Item("課税対象額").ToString
                所得税.Text = dt3(0).Item("源泉所得税").ToString
                住民税.Text = dt3(0).Item("住民税").ToString
                総控除額.Text = dt3(0).Item("総控除額").ToString
                社会保険料調整額.Text = dt3(0).Item("社会保険料調整額").ToString
                介護保険料.Text = dt3(0).Item("介護保険料").ToString
                税還付.Text = dt3(0).Item("税還付").ToString
                年末調整不足額.Text = dt3(0).Item("年末調整不足額").ToString
                '給与取得場面ここまで

                差引支給額.Text = Val(総支給額.Text) - Val(総控除額.Text)
                '取得時計算


                '勤務情報
                就業日数.Text = dt3(0).Item("就業日数").ToString
                出勤日数.Text = dt3(0).Item("出勤日数").ToString
                有給休暇日数.Text = dt3(0).Item("有給休暇日数").ToString
                特別日数.Text = dt3(0).Item("特別日数").ToString
                欠勤日数.Text = dt3(0).Item("欠勤日数").ToString
                遅刻日数.Text = dt3(0).Item("遅刻日数").ToString
                出勤時間.Text = dt3(0).Item("出勤時間").ToString
                残業時間.Text = dt3(0).Item("残業時間").ToString
                深夜残業時間.Text = dt3(0).Item("深夜残業時間").ToString
                休日出勤時間.Text = dt3(0).Item("休日出勤時間").ToString


                当月支給額.Text = 差引支給額.Text

                '勤務情報ここまで


                'データ取得ここまで


                '円表示
                Dim 総支給額_円, 健康保険料_円, 介護保険料_円, 厚生年金保険料_円, 雇用保険料_円, 社会保険料控除額の合計_円, 課税対象額_円, 総控除額_円, 差引支給額_円, 当月支給額_円, 賞与_円 As Decimal

                ' Each money field is converted to Decimal and rewritten as a yen sign, a space
                ' and a grouped whole number. For example, 総支給額 300000 with 総控除額 45000 gives 差引支給額
                ' 255000, shown as "\ 255,000". The "#,##0" format rounds away any fraction, so
                ' 1234.5 shows as "\ 1,235". 当月支給額 copies the net figure, so it shows the same
                ' string.
                Dim 社会保険料調整額_円, 非課税額計_円, 住民税_円, 年末調整不足額_円, その他の非課税分_円, 税還付_円, 源泉所得税_円 As Decimal

                '円単位変換
                総支給額_円 = 総支給額.Text
                総支給額.Text = "\ " & 総支給額_円.ToString("#,##0")

                健康保険料_円 = 健康保険料.Text
                健康保険料.Text = "\ " & 健康保険料_円.ToString("#,##0")

                '追加
                介護保険料_円 = 介護保険料.Text
                介護保険料.Text = "\ " & 介護保険料_円.ToString("#,##0")
                '追加ここまで

                厚生年金保険料_円 = 厚生年金保険料.Text
                厚生年金保険料.Text = "\ " & 厚生年金保険料_円.ToString("#,##0")

                雇用保険料_円 = 雇用保険料.Text
                雇用保険料.Text = "\ " & 雇用保険料_円.ToString("#,##0")

                社会保険料控除額の合計_円 = 社会保険料合計.Text
                社会保険料合計.Text = "\ " & 社会保険料控除額の合計_円.ToString("#,##0")

                課税対象額_円 = 課税対象額.Text
                課税対象額.Text = "\ " & 課税対象額_円.ToString("#,##0")

                総控除額_円 = 総控除額.Text
                総控除額.Text = "\ " & 総控除額_円.ToString("#,##0")

                差引支給額_円 = 差引支給額.Text
                差引支給額.Text = "\ " & 差引支給額_円.ToString("#,##0")

                当月支給額_円 = 当月支給額.Text
                当月支給額.Text = "\ " & 当月支給額_円.ToString("#,##0")


                '追加変数
                賞与_円 = 賞与.Text
                賞与.Text = "\ " & 賞与_円.ToString("#,##0")

                社会保険料調整額_円 = 社会保険料調整額.Text
                社会保険料調整額.Text = "\ " & 社会保険料調整額_円.ToString("#,##0")

                '追加
                非課税額計_円 = Val(非課税分賃金額の合計.Text)
                非課税分賃金額の合計.Text = "\ " & 非課税額計_円.ToString("#,##0")

                住民税_円 = Val(住民税.Text)
                住民税.Text = "\ " & 住民税_円.ToString("#,##0")

                年末調整不足額_円 = 年末調整不足額.Text
                年末調整不足額.Text = "\ " & 年末調整不足額_円.ToString("#,##0")

                その他の非課税分_円 = Val(その他の非課税分.Text)
                その他の非課税分.Text = "\ " & その他の非課税分_円.ToString("#,##0")

                税還付_円 = Val(税還付.Text)
                税還付.Text = "\ " & 税還付_円.ToString("#,##0")

                源泉所得税_円 = Val(所得税.Text)
                所得税.Text = "\ " & 源泉所得税_円.ToString("#,##0")

            Else

                ' Example: at WoID 1 with no record for 1 in the month, the box shows 1 again and
                ' the screen keeps the earlier record.
                WoID.Text = PrevID

            End If

        End With

    End Sub

    ''' <summary>
    ''' Loads the record with WoID exactly 1 for the month in 支給年月, then fills and formats the form
    ''' the same way cmdPrevious_Click does.
    ''' </summary>
    Private Sub cmdFirst_Click(sender As Object, e As EventArgs) Handles cmdFirst.Click
        '接続
        Dim cn As OleDbConnection

        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データ操作

        Dim adp As OleDbDataAdapter

        adp = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=?", cn)
        adp.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月.Text)


        '表のデータの移し(データ取得)
        Dim dt1 As New DataTable
        adp.Fill(dt1)

        '計算用
        Dim WoIDs As Integer

        Dim PrevWoID As String = WoID.Text

        ' When the month has no record for WoID 1, the WoID box goes back to its earlier value and
        ' the other fields keep their values.
        WoIDs = 1
        WoID.Text = WoIDs

        Dim adp3 As OleDbDataAdapter

        ' This is an exact match, not the WOID<= search used when stepping back, so a month that
        ' starts at a higher WoID leaves the form unchanged.
        adp3 = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? AND WOID=" & WoID.Text, cn)
        adp3.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月.Text)

        Dim dt3 As New DataTable

        adp3.Fill(dt3)

        '賞与額による条件分岐取得(賞与額が１の場合)
        Dim adp4, adp5 As OleDbDataAdapter

        adp4 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションA ORDER BY WoID;", cn)
        Dim dt4 As New DataTable

        adp4.Fill(dt4)


        adp5 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションB ORDER BY WoID;", cn)
        Dim dt5 As New DataTable

        adp5.Fill(dt5)


        With dt3
            If .Rows.Count > 0 Then

                支給年月.Text = dt3(0).Item("支給年月").ToString
                所属コード.Text = dt3(0).Item("所属コード").ToString
                ' The found WoID is always 1 here, because the query matched on equality.
                WoID.Text = dt3(0).Item("WoID").ToString
                氏名.Text = dt3(0).Item("氏名").ToString
                賞与.Text = dt3(0).Item("賞与額").ToString

                ' The test is numeric, as in cmdPrevious_Click, and uses the same condition on
                ' rows 0 and 1 of tables A and B.
                If 賞与.Text = 1 Then

                    ' Only when both simulation tables hold at least two rows, as in
                    ' cmdPrevious_Click.
                    If dt4.Rows.Count > 1 AndAlso dt5.Rows.Count > 1 AndAlso dt4(1).Item("賞与総額").ToString = dt5(1).Item("賞与総額").ToString Then

                        賞与.Text = dt4(0).Item("賞与総額").ToString

                    End If

                End If

                その他の非課税分.Text = dt3(0).Item("その他の非課税分").ToString
                '計算用ここまで

                非課税分賃金額の合計.Text = dt3(0).Item("非課税額計").ToString
                総支給額.Text = dt3(0).Item("総支給額").ToString
                健康保険料.Text = dt3(0).Item("健康保険料").ToString
                厚生年金保険料.Text = dt3(0).Item("厚生年金保険料").ToString
                雇用保険料.Text = dt3(0).Item("雇用保険料").ToString
                社会保険料合計.Text = dt3(0).Item("社会保険料控除額の合計").ToString
                課税対象額.Text = dt3(0).Item("課税対象額").ToString
                所得税.Text = dt3(0).Item("源泉所得税").ToString
                住民税.Text = dt3(0).Item("住民税").ToString
                総控除額.Text = dt3(0).Item("総控除額").ToString
                社会保険料調整額.Text = dt3(0).Item("社会保険料調整額").ToString
                介護保険料.Text = dt3(0).Item("介護保険料").ToString
                税還付.Text = dt3(0).Item("税還付").ToString
                年末調整不足額.Text = dt3(0).Item("年末調整不足額").ToString
                '給与取得場面ここまで

                差引支給額.Text = Val(総支給額.Text) - Val(総控除額.Text)
                '取得時計算


                '勤務情報
                就業日数.Text = dt3(0).Item("就業日数").ToString
                出勤日数.Text = dt3(0).Item("出勤日数").ToString
                有給休暇日数.Text = dt3(0).Item("有給休暇日数").ToString
                特別日数.Text = dt3(0).Item("特別日数").ToString
                欠勤日数.Text = dt3(0).Item("欠勤日数").ToString
                遅刻日数.Text = dt3(0).Item("遅刻日数").ToString
                出勤時間.Text = dt3(0).Item("出勤時間").ToString
                残業時間.Text = dt3(0).Item("残業時間").ToString
                深夜残業時間.Text = dt3(0).Item("深夜残業時間").ToString
                休日出勤時間.Text = dt3(0).Item("休日出勤時間").ToString


                当月支給額.Text = 差引支給額.Text

                '勤務情報ここまで


                'データ取得ここまで


                '円表示
                Dim 総支給額_円, 健康保険料_円, 介護保険料_円, 厚生年金保険料_円, 雇用保険料_円, 社会保険料控除額の合計_円, 課税対象額_円, 総控除額_円, 差引支給額_円, 当月支給額_円, 賞与_円 As Decimal

                ' Fields read through Val become 0 when their text is empty or does not start with
                ' a number. The other fields are assigned directly and need text that converts to
                ' Decimal.
                Dim 社会保険料調整額_円, 非課税額計_円, 住民税_円, 年末調整不足額_円, その他の非課税分_円, 税還付_円, 源泉所得税_円 As Decimal

                '円単位変換
                総支給額_円 = 総支給額.Text
                総支給額.Text = "\ " & 総支給額_円.ToString("#,##0")

                健康保険料_円 = 健康保険料.Text
                健康保険料.Text = "\ " & 健康保険料_円.ToString("#,##0")

                '追加
                介護保険料_円 = 介護保険料.Text
                介護保険料.Text = "\ " & 介護保険料_円.ToString("#,##0")
                '追加ここまで

                厚生年金保険料_円 = 厚生年金保険料.Text
                厚生年金保険料.Text = "\ " & 厚生年金保険料_円.ToString("#,##0")

                雇用保険料_円 = 雇用保険料.Text
                雇用保険料.Text = "\ " & 雇用保険料_円.ToString("#,##0")

                社会保険料控除額の合計_円 = 社会保険料合計.Text
                社会保険料合計.Text = "\ " & 社会保険料控除額の合計_円.ToString("#,##0")

                課税対象額_円 = 課税対象額.Text
                課税対象額.Text = "\ " & 課税対象額_円.ToString("#,##0")

                総控除額_円 = 総控除額.Text
                総控除額.Text = "\ " & 総控除額_円.ToString("#,##0")

                差引支給額_円 = 差引支給額.Text
                差引支給額.Text = "\ " & 差引支給額_円.ToString("#,##0")

                当月支給額_円 = 当月支給額.Text
                当月支給額.Text = "\ " & 当月支給額_円.ToString("#,##0")


                '追加変数
                賞与_円 = 賞与.Text
                賞与.Text = "\ " & 賞与_円.ToString("#,##0")

                社会保険料調整額_円 = 社会保険料調整額.Text
                社会保険料調整額.Text = "\ " & 社会保険料調整額_円.ToString("#,##0")

                '追加
                非課税額計_円 = Val(非課税分賃金額の合計.Text)
                非課税分賃金額の合計.Text = "\ " & 非課税額計_円.ToString("#,##0")

                住民税_円 = Val(住民税.Text)
                住民税.Text = "\ " & 住民税_円.ToString("#,##0")

                年末調整不足額_円 = 年末調整不足額.Text
                年末調整不足額.Text = "\ " & 年末調整不足額_円.ToString("#,##0")

                その他の非課税分_円 = Val(その他の非課税分.Text)
                その他の非課税分.Text = "\ " & その他の非課税分_円.ToString("#,##0")

                税還付_円 = Val(税還付.Text)
                税還付.Text = "\ " & 税還付_円.ToString("#,##0")

                源泉所得税_円 = Val(所得税.Text)
                所得税.Text = "\ " & 源泉所得税_円.ToString("#,##0")

            Else

                ' The other text boxes are not cleared, so they still show the record loaded
                ' before the click.
                WoID.Text = PrevWoID

            End If

        End With
    End Sub
End Class
