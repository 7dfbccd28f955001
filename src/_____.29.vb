' Fills a bonus pay slip for the one employee whose number is typed on 登録, for a bonus period
' chosen from today's month and the period selected on 登録. It first builds 支給年月.Text as the period
' and checks that bonus rows exist for it. It then looks up the employee's place among that
' period's rows. Header and attendance values come from the database, and the amounts come from
' the matching row of the hidden 賞与一覧表 form. Money fields are then reformatted as text with a
' backslash prefix and comma grouping, and all fields may be locked. 支給年月.Text carries the chosen
' period into the later query, so the period choice must run before the copy loop.
Imports System.Data.OleDb
Imports System.Data

Partial Public Class 賞与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All work happens in this Load handler. Each failure path shows a message, calls Close and
    ''' leaves with Exit Sub before any field is filled, and some paths show 登録 again.
    ''' </summary>
    Private Sub 賞与明細書_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The fields below are set from separate OleDb queries and from the list form's text
        ' boxes, not from this typed table.
        Me.Q_賞与TableAdapter.Fill(Me.給与計算体験版DBDataSet.Q_賞与)

        賞与一覧表.Show()
        賞与一覧表.Hide()

        ' The Show and Hide calls just above create 賞与一覧表's default instance and raise its Load
        ' before these boxes are read. Each array lists the ten visible rows of one column in
        ' order, so a single index 欄 from 0 to 9 picks the same row across every column.
        Dim txt賞与額() As TextBox = {賞与一覧表.txt賞与額1, 賞与一覧表.txt賞与額2, 賞与一覧表.txt賞与額3, 賞与一覧表.txt賞与額4, 賞与一覧表.txt賞与額5,
                                      賞与一覧表.txt賞与額6, 賞与一覧表.txt賞与額7, 賞与一覧表.txt賞与額8, 賞与一覧表.txt賞与額9, 賞与一覧表.txt賞与額10}
        Dim txtその他の非課税分() As TextBox = {賞与一覧表.txtその他の非課税分1, 賞与一覧表.txtその他の非課税分2, 賞与一覧表.txtその他の非課税分3, 賞与一覧表.txtその他の非課税分4, 賞与一覧表.txtその他の非課税分5,
                                              賞与一覧表.txtその他の非課税分6, 賞与一覧表.txtその他の非課税分7, 賞与一覧表.txtその他の非課税分8, 賞与一覧表.txtその他の非課税分9, 賞与一覧表.txtその他の非課税分10}
        Dim txt総支給額() As TextBox = {賞与一覧表.txt総支給額1, 賞与一覧表.txt総支給額2, 賞与一覧表.txt総支給額3, 賞与一覧表.txt総支給額4, 賞与一覧表.txt総支給額5,
                                        賞与一覧表.txt総支給額6, 賞与一覧表.txt総支給額7, 賞与一覧表.txt総支給額8, 賞与一覧表.txt総支給額9, 賞与一覧表.txt総支給額10}
        Dim txt健康保険料() As TextBox = {賞与一覧表.txt健康保険料1, 賞与一覧表.txt健康保険料2, 賞与一覧表.txt健康保険料3, 賞与一覧表.txt健康保険料4, 賞与一覧表.txt健康保険料5,
                                          賞与一覧表.txt健康保険料6, 賞与一覧表.txt健康保険料7, 賞与一覧表.txt健康保険料8, 賞与一覧表.txt健康保険料9, 賞与一覧表.txt健康保険料10}
        Dim txt介護保険料() As TextBox = {賞与一覧表.txt介護保険料1, 賞与一覧表.txt介護保険料2, 賞与一覧表.txt介護保険料3, 賞与一覧表.txt介護保険料4, 賞与一覧表.txt介護保険料5,
                                          賞与一覧表.txt介護保険料6, 賞与一覧表.txt介護保険料7, 賞与一覧表.txt介護保険料8, 賞与一覧表.txt介護保険料9, 賞与一覧表.txt介護保険料10}
        Dim txt厚生年金保険料() As TextBox = {賞与一覧表.txt厚生年金保険料1, 賞与一覧表.txt厚生年金保険料2, 賞与一覧表.txt厚生年金保険料3, 賞与一覧表.txt厚生年金保険料4, 賞与一覧表.txt厚生年金保険料5,
                                              賞与一覧表.txt厚生年金保険料6, 賞与一覧表.txt厚生年金保険料7, 賞与一覧表.txt厚生年金保険料8, 賞与一覧表.txt厚生年金保険料9, 賞与一覧表.txt厚生年金保険料10}
        Dim txt雇用保険料() As TextBox = {賞与一覧表.txt雇用保険料1, 賞与一覧表.txt雇用保険料2, 賞与一覧表.txt雇用保険料3, 賞与一覧表.txt雇用保険料4, 賞与一覧表.txt雇用保険料5,
                                          賞与一覧表.txt雇用保険料6, 賞与一覧表.txt雇用保険料7, 賞与一覧表.txt雇用保険料8, 賞与一覧表.txt雇用保険料9, 賞与一覧表.txt雇用保険料10}
        Dim txt社会保険料調整額() As TextBox = {賞与一覧表.txt社会保険料調整額1, 賞与一覧表.txt社会保険料調整額2, 賞与一覧表.txt社会保険料調整額3, 賞与一覧表.txt社会保険料調整額4, 賞与一覧表.txt社会保険料調整額5,
                                                賞与一覧表.txt社会保険料調整額6, 賞与一覧表.txt社会保険料調整額7, 賞与一覧表.txt社会保険料調整額8, 賞与一覧表.txt社会保険料調整額9, 賞与一覧表.txt社会保険料調整額10}
        Dim txt社会保険料控除額の合計() As TextBox = {賞与一覧表.txt社会保険料控除額の合計1, 賞与一覧表.txt社会保険料控除額の合計2, 賞与一覧表.txt社会保険料控除額の合計3, 賞与一覧表.txt社会保険料控除額の合計4, 賞与一覧表.txt社会保険料控除額の合計5,
                                                      賞与一覧表.txt社会保険料控除額の合計6, 賞与一覧表.txt社会保険料控除額の合計7, 賞与一覧表.txt社会保険料控除額の合計8, 賞与一覧表.txt社会保険料控除額の合計9, 賞与一覧表.txt社会保険料控除額の合計10}
        Dim txt課税対象額() As TextBox = {賞与一覧表.txt課税対象額1, 賞与一覧表.txt課税対象額2, 賞与一覧表.txt課税対象額3, 賞与一覧表.txt課税対象額4, 賞与一覧表.txt課税対象額5,
                                          賞与一覧表.txt課税対象額6, 賞与一覧表.txt課税対象額7, 賞与一覧表.txt課税対象額8, 賞与一覧表.txt課税対象額9, 賞与一覧表.txt課税対象額10}
        Dim txt源泉所得税() As TextBox = {賞与一覧表.txt源泉所得税1, 賞与一覧表.txt源泉所得税2, 賞与一覧表.txt源泉所得税3, 賞与一覧表.txt源泉所得税4, 賞与一覧表.txt源泉所得税5,
                                          賞与一覧表.txt源泉所得税6, 賞与一覧表.txt源泉所得税7, 賞与一覧表.txt源泉所得税8, 賞与一覧表.txt源泉所得税9, 賞与一覧表.txt源泉所得税10}
        Dim txt住民税() As TextBox = {賞与一覧表.txt住民税1, 賞与一覧表.txt住民税2, 賞与一覧表.txt住民税3, 賞与一覧表.txt住民税4, 賞与一覧表.txt住民税5,
                                      賞与一覧表.txt住民税6, 賞与一覧表.txt住民税7, 賞与一覧表.txt住民税8, 賞与一覧表.txt住民税9, 賞与一覧表.txt住民税10}
        Dim txt総控除額() As TextBox = {賞与一覧表.txt総控除額1, 賞与一覧表.txt総控除額2, 賞与一覧表.txt総控除額3, 賞与一覧表.txt総控除額4, 賞与一覧表.txt総控除額5,
                                        賞与一覧表.txt総控除額6, 賞与一覧表.txt総控除額7, 賞与一覧表.txt総控除額8, 賞与一覧表.txt総控除額9, 賞与一覧表.txt総控除額10}
        Dim txt税還付() As TextBox = {賞与一覧表.txt税還付1, 賞与一覧表.txt税還付2, 賞与一覧表.txt税還付3, 賞与一覧表.txt税還付4, 賞与一覧表.txt税還付5,
                                      賞与一覧表.txt税還付6, 賞与一覧表.txt税還付7, 賞与一覧表.txt税還付8, 賞与一覧表.txt税還付9, 賞与一覧表.txt税還付10}
        Dim txt年末調整不足額() As TextBox = {賞与一覧表.txt年末調整不足額1, 賞与一覧表.txt年末調整不足額2, 賞与一覧表.txt年末調整不足額3, 賞与一覧表.txt年末調整不足額4, 賞与一覧表.txt年末調整不足額5,
                                              賞与一覧表.txt年末調整不足額6, 賞与一覧表.txt年末調整不足額7, 賞与一覧表.txt年末調整不足額8, 賞与一覧表.txt年末調整不足額9, 賞与一覧表.txt年末調整不足額10}

        Dim myConnection As OleDbConnection
        ' The connection is never opened here; each adapter's Fill opens it and closes it again
        ' when it was closed beforehand.
        myConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' No period is selected on 登録, so there is nothing to build a slip from.
        If String.IsNullOrEmpty(登録.cbo実施年月.Text) Then
            MsgBox("「賞与明細書」の基になるデータがありません。" & vbNewLine & "先に、勤怠管理データ、基本データ、月別一覧表及び賞与一覧表等を作成後再度実施してください。", Title:="確認")
            Me.Close()
            Exit Sub
        End If

        ' The three month blocks below cover 11–12, 1–5 and 6–10, so exactly one of them runs and
        ' sets 支給年月.Text.
        If Month(Now) = 11 Or Month(Now) = 12 Then
            ' The two characters after the leading letter of the selected period are read as a
            ' number and offset by 1988 so they can be compared with the current calendar year.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                Dim myDataAdapter As New OleDbDataAdapter _
                ("SELECT 賞与.*, サービス実施者.氏名, 賞与.支給年月 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=?", myConnection)
                ' The first three characters of the selection plus ".12" form the period, so a
                ' selection of "H30.05" becomes "H30.12". OleDb binds "?" by position, so the
                ' parameter name is not used for matching.
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@支給年月", Strings.Left(登録.cbo実施年月.Text, 3) & ".12")
                Dim myDataTable As New DataTable
                myDataAdapter.Fill(myDataTable)

                ' Only this second query's row count decides whether the slip can be shown. Its
                ' period is built from today's year rather than from the selection.
                Dim myDataAdapter3 As New OleDbDataAdapter _
                                    ("SELECT 賞与.* FROM 賞与 WHERE 支給年月='H" & Year(Now) - 1988 & ".12' ORDER BY 賞与.WoID;", myConnection)
                Dim myDatatable3 As New DataTable
                myDataAdapter3.Fill(myDatatable3)

                If myDatatable3.Rows.Count = 0 Then
                    MsgBox("「賞与明細書」の基になる H" & Year(Now) - 1989 & ".12 のデータがありません", MsgBoxStyle.Information, "データ")
                    Me.Close()
                    登録.Show()
                    Exit Sub
                Else
                    支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".12"
                    MsgBox(支給年月.Text & "の「賞与明細書」を表示します", Title:="表示")
                End If
            Else

                ' The selected year differs from the current one, but the December period is still
                ' taken from the selection. Only the check query below uses a year derived from
                ' today.
                Dim myDataAdapter As New OleDbDataAdapter _
                ("SELECT 賞与.*, サービス実施者.氏名, 賞与.支給年月 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=?", myConnection)
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@支給年月", Strings.Left(登録.cbo実施年月.Text, 3) & ".12")
                Dim myDataTable As New DataTable
                myDataAdapter.Fill(myDataTable)

                Dim myDataAdapter3 As New OleDbDataAdapter _
                                    ("SELECT 賞与.* FROM 賞与 WHERE 支給年月='H" & Year(Now) - 1989 & ".12' ORDER BY 賞与.WoID;", myConnection)
                Dim myDatatable3 As New DataTable
                myDataAdapter3.Fill(myDatatable3)

                If myDatatable3.Rows.Count = 0 Then
                    MsgBox("「賞与明細書」の基になる H" & Year(Now) - 1988 & ".11 のデータがありません", MsgBoxStyle.Information, "データ")
                    Me.Close()
                    登録.Show()
                    Exit Sub
                Else
                    支給年月.Text = Strings.Left(登録.cbo実施年月.Text, 3) & ".12"
                    MsgBox(支給年月.Text & "の「賞与明細書」を表示します", Title:="表示")
                End If
            End If

        End If

        ' From January to May the previous December is used. With "H30.03" selected, "30" − 1
        ' gives 29, and both queries and 支給年月.Text use "H29.12".
        If Month(Now) >= 1 And Month(Now) < 6 Then
            Dim myDataAdapter As New OleDbDataAdapter _
            ("SELECT 賞与.*, サービス実施者.氏名, 賞与.支給年月 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月='H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12'", myConnection)
            Dim myDataTable As New DataTable
            myDataAdapter.Fill(myDataTable)

            Dim myDataAdapter3 As New OleDbDataAdapter _
                                ("SELECT 賞与.* FROM 賞与 WHERE 支給年月='H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12' ORDER BY 賞与.WoID;", myConnection)
            Dim myDatatable3 As New DataTable
            myDataAdapter3.Fill(myDatatable3)

            If myDatatable3.Rows.Count = 0 Then
                MsgBox("「賞与明細書」の基になる H" & Year(Now) - 1989 & ".12 のデータがありません", MsgBoxStyle.Information, "データ")
                Me.Close()
                登録.Show()
                Exit Sub
            Else
                支給年月.Text = "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12"
                MsgBox(支給年月.Text & "の「賞与明細書」を表示します", Title:="表示")
            End If
        End If

        ' From June to October the July period of the selected year is used, for example "H30.09"
        ' becomes "H30.07". These branches run no row-count check, so an empty period is caught
        ' only inside the copy loop.
        If Month(Now) >= 6 And Month(Now) < 11 Then
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                Dim myDataAdapter As New OleDbDataAdapter _
                ("SELECT 賞与.*, サービス実施者.氏名, 賞与.支給年月 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=?", myConnection)
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                Dim myDataTable As New DataTable
                myDataAdapter.Fill(myDataTable)

                Dim myDataAdapter3 As New OleDbDataAdapter _
                                    ("SELECT 賞与.* FROM 賞与 WHERE 支給年月='H" & Year(Now) - 1988 & ".07' ORDER BY 賞与.WoID;", myConnection)
                Dim myDatatable3 As New DataTable
                myDataAdapter3.Fill(myDatatable3)

                支給年月.Text = "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07"
                MsgBox(支給年月.Text & "の「賞与明細書」を表示します", Title:="表示")
            Else
                Dim myDataAdapter As New OleDbDataAdapter _
                ("SELECT 賞与.*, サービス実施者.氏名, 賞与.支給年月 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=?", myConnection)
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@支給年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")
                Dim myDataTable As New DataTable
                myDataAdapter.Fill(myDataTable)

                Dim myDataAdapter3 As New OleDbDataAdapter _
                                    ("SELECT 賞与.* FROM 賞与 WHERE 支給年月='H" & Year(Now) - 1989 & ".07' ORDER BY 賞与.WoID;", myConnection)
                Dim myDatatable3 As New DataTable
                myDataAdapter3.Fill(myDatatable3)

                支給年月.Text = "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07"
                MsgBox(支給年月.Text & "の「賞与明細書」を表示します", Title:="表示")
            End If

        End If

        ' This reads every bonus row for every employee. Only its row count is used, as a gate for
        ' the copy loop.
        Dim myDataAdapter2 As New OleDbDataAdapter _
        ("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号;", myConnection)
        Dim myDataTable2 As New DataTable
        myDataAdapter2.Fill(myDataTable2)

        Dim myDataAdapter_サービス実施者 As New OleDbDataAdapter _
        ("SELECT * FROM サービス実施者 WHERE 整理番号=" & Val(登録.txt実施者整理番号.Text), myConnection)
        Dim myDataTable_サービス実施者 As New DataTable
        myDataAdapter_サービス実施者.Fill(myDataTable_サービス実施者)

        ' Nothing is copied unless this employee has a 基本データ row.
        Dim myDataAdapter4 As New OleDbDataAdapter _
        ("SELECT 基本データ.* FROM 基本データ WHERE WOID=" & Val(登録.txt実施者整理番号.Text), myConnection)
        Dim myDataTable4 As New DataTable
        myDataAdapter4.Fill(myDataTable4)

        If myDataTable4.Rows.Count > 0 Then

            ' The first 基本データ row's standard monthly amount is the numeric key into each premium
            ' table.
            Dim myDataAdapter金額転記_健康保険料額 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表 WHERE 標準報酬月額=" & Val(myDataTable4(0)("健康保険標準報酬月額").ToString), myConnection)
            Dim myDataTable金額転記_健康保険料額 As New DataTable
            myDataAdapter金額転記_健康保険料額.Fill(myDataTable金額転記_健康保険料額)

            Dim myDataAdapter金額転記_厚生年金保険料額 As New OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表 WHERE 標準報酬月額=" & Val(myDataTable4(0)("厚生年金保険標準報酬月額").ToString), myConnection)
            Dim myDataTable金額転記_厚生年金保険料額 As New DataTable
            myDataAdapter金額転記_厚生年金保険料額.Fill(myDataTable金額転記_厚生年金保険料額)

            If myDataTable2.Rows.Count > 0 Then

                Dim myDataAdapter金額転記_賞与 As OleDbDataAdapter
                Dim myDataTable金額転記_賞与 As DataTable

                ' The loop runs once per サービス実施者 row with the chosen 整理番号. 行 is the chosen
                ' employee's place among the period's rows ordered by WOID, the order in which 保存
                ' pairs them with the rows of 賞与一覧表, and 欄 is that row on the list's chosen page.
                ' Header, non-taxable total and attendance fields come from row 行 and the amounts
                ' from list row 欄. When the employee has no row for the period or is not on that
                ' page, both come from the first row, as before.
                For CNT = 0 To myDataTable_サービス実施者.Rows.Count - 1

                    ' The query is rebuilt on each pass and uses whatever period 支給年月.Text holds
                    ' at that moment. ORDER BY WOID gives the row order that 行 counts in.
                    myDataAdapter金額転記_賞与 = New OleDbDataAdapter _
                                        ("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 賞与.支給年月=? ORDER BY WOID;", myConnection)
                    myDataAdapter金額転記_賞与.SelectCommand.Parameters.AddWithValue("@支給年月", 支給年月.Text)

                    myDataTable金額転記_賞与 = New DataTable
                    myDataAdapter金額転記_賞与.Fill(myDataTable金額転記_賞与)

                    ' 行 is the position of the first row whose WoID matches the typed number. For
                    ' example, if ページの先頭 returns 10 and 行 is 12, then 欄 is 2 and the third box of
                    ' every array is read.
                    Dim 行 As Integer = myDataTable金額転記_賞与.Rows.IndexOf(myDataTable金額転記_賞与.Select("WoID=" & Val(登録.txt実施者整理番号.Text)).FirstOrDefault())
                    Dim 欄 As Integer = 行 - 賞与一覧表.ページの先頭()
                    ' On a single-line If, both statements after the colon belong to Then, so 行
                    ' and 欄 are reset together and every array index stays between 0 and 9.
                    If 行 < 0 Or 欄 < 0 Or 欄 > 9 Then 行 = 0 : 欄 = 0

                    ' This check must stay before the reads below. 行 falls back to 0 even when the
                    ' table has no rows, and row 0 would not exist.
                    If myDataTable金額転記_賞与.Rows.Count = 0 Then
                        MsgBox("「賞与明細書」の基になる " & 支給年月.Text & " のデータがありません", MsgBoxStyle.Information, "データ")
                        Me.Close()
                        登録.Show()
                        Exit Sub
                    End If

                    支給年月.Text = myDataTable金額転記_賞与(行)("支給年月").ToString
                    所属コード.Text = myDataTable金額転記_賞与(行)("所属コード").ToString
                    ' The amounts come from list row 欄 as the list form shows them. 所得税 is
                    ' truncated with Int. 差引支給額 is the truncated gross minus the truncated
                    ' deductions, and it is computed while those boxes still hold plain numbers,
                    ' before the formatting further down. 当月支給額 copies it at that same point.
                    WoID.Text = myDataTable金額転記_賞与(行)("WoID").ToString
                    氏名.Text = myDataTable金額転記_賞与(行)("氏名").ToString

                    賞与.Text = txt賞与額(欄).Text

                    その他の非課税分.Text = txtその他の非課税分(欄).Text
                    非課税分賃金額の合計.Text = myDataTable金額転記_賞与(行)("非課税額計").ToString
                    総支給額.Text = txt総支給額(欄).Text
                    健康保険料.Text = txt健康保険料(欄).Text
                    厚生年金保険料.Text = txt厚生年金保険料(欄).Text
                    雇用保険料.Text = txt雇用保険料(欄).Text
                    社会保険料合計.Text = txt社会保険料控除額の合計(欄).Text
                    課税対象額.Text = txt課税対象額(欄).Text
                    所得税.Text = Int(txt源泉所得税(欄).Text)
                    住民税.Text = txt住民税(欄).Text
                    総控除額.Text = txt総控除額(欄).Text
                    社会保険料調整額.Text = txt社会保険料調整額(欄).Text
                    介護保険料.Text = txt介護保険料(欄).Text
                    税還付.Text = txt税還付(欄).Text
                    年末調整不足額.Text = txt年末調整不足額(欄).Text
                    差引支給額.Text = Int(総支給額.Text) - Int(総控除額.Text)

                    就業日数.Text = myDataTable金額転記_賞与(行)("就業日数").ToString
                    出勤日数.Text = myDataTable金額転記_賞与(行)("出勤日数").ToString
                    有給休暇日数.Text = myDataTable金額転記_賞与(行)("有給休暇日数").ToString
                    特別日数.Text = myDataTable金額転記_賞与(行)("特別日数").ToString
                    欠勤日数.Text = myDataTable金額転記_賞与(行)("欠勤日数").ToString
                    遅刻日数.Text = myDataTable金額転記_賞与(行)("遅刻日数").ToString
                    出勤時間.Text = myDataTable金額転記_賞与(行)("出勤時間").ToString
                    残業時間.Text = myDataTable金額転記_賞与(行)("残業時間").ToString
                    深夜残業時間.Text = myDataTable金額転記_賞与(行)("深夜残業時間").ToString
                    休日出勤時間.Text = myDataTable金額転記_賞与(行)("休日出勤時間").ToString

                    当月支給額.Text = 差引支給額.Text

                    ' Each money box is read back into a Decimal and rewritten with a backslash
                    ' prefix and "#,##0", so 1234567 shows as "\ 1,234,567". Direct assignment
                    ' from text needs numeric content and raises an exception otherwise. The
                    ' fields read through Val instead become 0 when the text is not a number. 額J
                    ' is reused, first for 介護保険料 and later for 社会保険料調整額.
                    Dim 額AA, 額A, 額B, 額C, 額D, 額E, 額F, 額G, 額H, 額M, 額J As Decimal

                    額AA = 総支給額.Text
                    総支給額.Text = "\ " & 額AA.ToString("#,##0")
                    額A = 健康保険料.Text
                    健康保険料.Text = "\ " & 額A.ToString("#,##0")
                    額J = 介護保険料.Text
                    介護保険料.Text = "\ " & 額J.ToString("#,##0")
                    額C = 厚生年金保険料.Text
                    厚生年金保険料.Text = "\ " & 額C.ToString("#,##0")
                    額D = 雇用保険料.Text
                    雇用保険料.Text = "\ " & 額D.ToString("#,##0")
                    額E = 社会保険料合計.Text
                    社会保険料合計.Text = "\ " & 額E.ToString("#,##0")
                    額F = 課税対象額.Text
                    課税対象額.Text = "\ " & 額F.ToString("#,##0")
                    額B = 総控除額.Text
                    総控除額.Text = "\ " & 額B.ToString("#,##0")
                    額G = 差引支給額.Text
                    差引支給額.Text = "\ " & 額G.ToString("#,##0")
                    額H = 当月支給額.Text
                    当月支給額.Text = "\ " & 額H.ToString("#,##0")
                    Dim 額I As Decimal
                    額I = 賞与.Text
                    賞与.Text = "\ " & 額I.ToString("#,##0")

                    額J = 社会保険料調整額.Text
                    社会保険料調整額.Text = "\ " & 額J.ToString("#,##0")
                    ' The database value is read through Val, which stops at the first character
                    ' that cannot belong to a number.
                    Dim 額K As Decimal
                    額K = Val(非課税分賃金額の合計.Text)
                    非課税分賃金額の合計.Text = "\ " & 額K.ToString("#,##0")
                    Dim 額L As Decimal
                    額L = Val(住民税.Text)
                    住民税.Text = "\ " & 額L.ToString("#,##0")
                    額M = 年末調整不足額.Text
                    年末調整不足額.Text = "\ " & 額M.ToString("#,##0")
                    ' Without the Replace, Val("12,000") would stop at the comma and give 12.
                    Dim 額N As Decimal
                    ' 賞与一覧表's 表示 writes this box with commas, so they are taken out before Val.
                    額N = Val(Replace(その他の非課税分.Text, ",", ""))
                    その他の非課税分.Text = "\ " & 額N.ToString("#,##0")
                    Dim 額O As Decimal
                    額O = Val(税還付.Text)
                    税還付.Text = "\ " & 額O.ToString("#,##0")
                    ' 所得税 already holds the Int-truncated list value, so only the formatting
                    ' changes here.
                    Dim 額P As Decimal
                    額P = Val(所得税.Text)
                    所得税.Text = "\ " & 額P.ToString("#,##0")

                Next
            End If
        End If

        If cmd保護.Text = "保　護" Then
            支給年月.ReadOnly = True
            所属コード.ReadOnly = True
            WoID.ReadOnly = True
            氏名.ReadOnly = True
            賞与.ReadOnly = True
            その他の非課税分.ReadOnly = True
            非課税分賃金額の合計.ReadOnly = True
            総支給額.ReadOnly = True
            健康保険料.ReadOnly = True
            厚生年金保険料.ReadOnly = True
            雇用保険料.ReadOnly = True
            社会保険料合計.ReadOnly = True
            課税対象額.ReadOnly = True
            所得税.ReadOnly = True
            住民税.ReadOnly = True
            総控除額.ReadOnly = True
            社会保険料調整額.ReadOnly = True
            介護保険料.ReadOnly = True
            税還付.ReadOnly = True
            年末調整不足額.ReadOnly = True
            差引支給額.ReadOnly = True
            就業日数.ReadOnly = True
            出勤日数.ReadOnly = True
            有給休暇日数.ReadOnly = True
            特別日数.ReadOnly = True
            欠勤日数.ReadOnly = True
            遅刻日数.ReadOnly = True
            出勤時間.ReadOnly = True
            残業時間.ReadOnly = True
            深夜残業時間.ReadOnly = True
            休日出勤時間.ReadOnly = True
            当月支給額.ReadOnly = True
        End If

    End Sub

End Class
