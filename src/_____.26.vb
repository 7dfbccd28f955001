' Recomputes one row of the bonus slip when Enter is pressed in that row's bonus amount box, and
' the two handlers run the same code for the ninth and tenth rows. Each handler reads this
' period's bonus rows from the Jet database, joined to staff names and ordered by WoID. It takes
' the row at the page start plus the row's offset to refill non-taxable pay, health insurance and
' care insurance. The rest of the slip is then worked out from the boxes' text in a fixed order:
' gross pay, employment insurance, social insurance total, taxable amount, income tax, total
' deductions and net pay. 表示() is called last, after every box is set.
Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    Private Sub txt賞与額9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt賞与額9.KeyDown
        ' Each handler makes its own connection, and Fill opens and closes it around each query,
        ' so no connection stays open after the handler.
        Dim cnnDB As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim strInputYear As String 'H16.07
        Dim da9 As System.Data.OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cnnDB)
        Dim dt9 As System.Data.DataTable = New System.Data.DataTable()
        da9.Fill(dt9)
        ' The pay-month key of the period the pages and 保存 use. Only bonus rows stored under
        ' exactly this text are found.
        strInputYear = 今期の賞与年月()
        Dim da5 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cnnDB)
        Dim dt5 As System.Data.DataTable = New System.Data.DataTable
        da5.Fill(dt5)

        Dim da7 As OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", cnnDB)
        Dim dt7 As DataTable = New System.Data.DataTable()
        da7.Fill(dt7)

        ' Jet OLE DB binds "?" by position, so the name given to the parameter below plays no part
        ' and only its order counts.
        Dim I9 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cnnDB)
        I9.SelectCommand.Parameters.AddWithValue("@支給年月", strInputYear)
        Dim d9 As New DataTable
        I9.Fill(d9)
        ' Only Enter changes any box, and other keys leave the slip as it is, even though the
        ' queries above have already run.
        If e.KeyCode = Keys.Enter Then
            txt賞与及び諸手当の合計9.Text = txt賞与額9.Text
            ' This reads the month's bonus row at this row's place on the chosen page when there
            ' is one. With none, these three boxes keep what they show.
            If d9.Rows.Count > ページの先頭() + 8 Then
                ' The ninth row on a page is at index page start + 8, so a page start of 10 reads
                ' index 18, the nineteenth bonus row of the month. Health insurance is cut to a
                ' whole number by Int, and the other two are copied as stored text.
                txtその他の非課税分9.Text = d9.AsEnumerable().ElementAtOrDefault(ページの先頭() + 8).Item("その他の非課税分").ToString
                txt健康保険料9.Text = Int(Val(d9.AsEnumerable().ElementAtOrDefault(ページの先頭() + 8).Item("健康保険料").ToString))
                txt介護保険料9.Text = d9.AsEnumerable().ElementAtOrDefault(ページの先頭() + 8).Item("介護保険料").ToString
            End If

            ' Commas are removed before Val because Val stops at the first comma, so "300,000"
            ' gives 300000 here but would give 300 without Replace.
            txt賞与及び諸手当の合計9.Text = Val(Replace(txt賞与額9.Text, ",", ""))
            ' Gross pay includes the non-taxable part, which is left out of the taxable amount
            ' below.
            txt総支給額9.Text = CStr(Val(txt賞与及び諸手当の合計9.Text) + Val(txtその他の非課税分9.Text))
            If chk雇用保険に加入9.Checked = True Then
                ' Employment insurance is 6/1000 of gross pay with the fraction dropped, so
                ' 123,456 gives 740.736 and then 740.
                txt雇用保険料9.Text = Int(Val(txt総支給額9.Text) * 6 / 1000)
            Else
                txt雇用保険料9.Text = 0
            End If
            txt社会保険料調整額9.Text = 0
            ' 厚生年金保険料 is not set in this handler, so whatever that box shows is counted as it
            ' stands.
            txt社会保険料控除額の合計9.Text = CStr(Val(txt健康保険料9.Text) + Val(txt介護保険料9.Text) + Val(txt厚生年金保険料9.Text) + Val(txt雇用保険料9.Text))
            ' Taxable amount is the bonus less all social insurance, for example 300,000 − 45,000
            ' = 255,000. It goes negative when deductions exceed the bonus.
            txt課税対象額9.Text = CStr(Val(txt賞与及び諸手当の合計9.Text) - Val(txt社会保険料控除額の合計9.Text))
            If IsDBNull(txt課税対象額に対する所得税率9.Text) = False Then
                ' The rate is a percentage, with or without a trailing "%", so "4.084" on 100,000
                ' gives 4,084. An empty box or a lone "%" gives 0. The tax is not rounded.
                If Strings.Right(txt課税対象額に対する所得税率9.Text, 1) = "%" Then
                    txt源泉所得税9.Text = CStr(Val(txt課税対象額9.Text) * Val(Strings.Left(txt課税対象額に対する所得税率9.Text, Len(txt課税対象額に対する所得税率9.Text) - 1)) / 100)
                Else
                    txt源泉所得税9.Text = CStr(Val(txt課税対象額9.Text) * Val(txt課税対象額に対する所得税率9.Text) / 100)
                End If
            End If
            ' Resident tax, refund and year-end shortfall are fixed at 0 here, so they never
            ' change the totals below.
            txt住民税9.Text = 0
            txt税金等控除額の合計9.Text = CStr(Val(txt源泉所得税9.Text) + Val(txt住民税9.Text))
            txt総控除額9.Text = CStr(Val(txt社会保険料控除額の合計9.Text) + Val(txt税金等控除額の合計9.Text))
            txt税還付9.Text = 0
            txt年末調整不足額9.Text = 0
            ' Net pay is gross pay less total deductions, so a gross of 300,000 with deductions of
            ' 55,413 shows 244,587.
            txt差引支給額9.Text = CStr(Val(txt総支給額9.Text) - Val(txt総控除額9.Text))
            表示()
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the ninth row, bound to the tenth row's boxes and to offset 9 on the
    ''' page.
    ''' </summary>
    Private Sub txt賞与額10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt賞与額10.KeyDown
        Dim cnnDB As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim strInputYear As String 'H16.07
        Dim da10 As System.Data.OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cnnDB)
        Dim dt10 As System.Data.DataTable = New System.Data.DataTable()
        da10.Fill(dt10)
        strInputYear = 今期の賞与年月()
        Dim da3 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cnnDB)
        Dim dt3 As System.Data.DataTable = New System.Data.DataTable
        da3.Fill(dt3)

        Dim da4 As OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", cnnDB)
        Dim dt4 As DataTable = New System.Data.DataTable()
        da4.Fill(dt4)

        Dim I10 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cnnDB)
        I10.SelectCommand.Parameters.AddWithValue("@支給年月", strInputYear)
        Dim d10 As New DataTable
        I10.Fill(d10)
        If e.KeyCode = Keys.Enter Then
            txt賞与及び諸手当の合計10.Text = txt賞与額10.Text
            ' Offset 9 is the tenth row, and the count check keeps ElementAtOrDefault from
            ' returning Nothing, whose Item call would fail.
            If d10.Rows.Count > ページの先頭() + 9 Then
                txtその他の非課税分10.Text = d10.AsEnumerable().ElementAtOrDefault(ページの先頭() + 9).Item("その他の非課税分").ToString
                txt健康保険料10.Text = Int(Val(d10.AsEnumerable().ElementAtOrDefault(ページの先頭() + 9).Item("健康保険料").ToString))
                txt介護保険料10.Text = d10.AsEnumerable().ElementAtOrDefault(ページの先頭() + 9).Item("介護保険料").ToString
            End If
            txt賞与及び諸手当の合計10.Text = Val(Replace(txt賞与額10.Text, ",", ""))
            txt総支給額10.Text = CStr(Val(txt賞与及び諸手当の合計10.Text) + Val(txtその他の非課税分10.Text))
            If chk雇用保険に加入10.Checked = True Then
                txt雇用保険料10.Text = Int(Val(txt総支給額10.Text) * 6 / 1000)
            Else
                txt雇用保険料10.Text = 0
            End If
            txt社会保険料調整額10.Text = 0
            txt社会保険料控除額の合計10.Text = CStr(Val(txt健康保険料10.Text) + Val(txt介護保険料10.Text) + Val(txt厚生年金保険料10.Text) + Val(txt雇用保険料10.Text))
            txt課税対象額10.Text = CStr(Val(txt賞与及び諸手当の合計10.Text) - Val(txt社会保険料控除額の合計10.Text))
            If IsDBNull(txt課税対象額に対する所得税率10.Text) = False Then
                If Strings.Right(txt課税対象額に対する所得税率10.Text, 1) = "%" Then
                    txt源泉所得税10.Text = CStr(Val(txt課税対象額10.Text) * Val(Strings.Left(txt課税対象額に対する所得税率10.Text, Len(txt課税対象額に対する所得税率10.Text) - 1)) / 100)
                Else
                    txt源泉所得税10.Text = CStr(Val(txt課税対象額10.Text) * Val(txt課税対象額に対する所得税率10.Text) / 100)
                End If
            End If
            txt住民税10.Text = 0
            txt税金等控除額の合計10.Text = CStr(Val(txt源泉所得税10.Text) + Val(txt住民税10.Text))
            txt総控除額10.Text = CStr(Val(txt社会保険料控除額の合計10.Text) + Val(txt税金等控除額の合計10.Text))
            txt税還付10.Text = 0
            txt年末調整不足額10.Text = 0
            txt差引支給額10.Text = CStr(Val(txt総支給額10.Text) - Val(txt総控除額10.Text))
            表示()
        End If
    End Sub

End Class
