' Handle Enter in the bonus boxes for rows 5 to 8 of the bonus list and compute each row's
' deductions and net payment. Each handler loads the bonus records for the period given by
' 今期の賞与年月. It takes the record at the page start from ページの先頭 plus a fixed offset, 4 to 7, and
' copies its non-taxable amount and health and care premiums into the row. It then chains the
' remaining totals through the row's text boxes and calls 表示. The four handlers share only the
' form's controls and these helper methods.
Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Enter in the row 5 bonus field, this fills that row's deductions and net payment from the
    ''' bonus record of the period and the values on screen, then refreshes the display.
    ''' </summary>
    Private Sub txt賞与額5_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額5.KeyDown
        ' The adapters below are given a closed connection, so each Fill opens it and closes it
        ' again, and every key press reaches the database file at this fixed path.
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim myOleDbsamu As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", connection)
        Dim samu As New System.Data.DataTable()
        myOleDbsamu.Fill(samu)

        ' The period the pages and 保存 use. The text must match the 支給年月 column exactly.
        Dim 支給年月 As String
        支給年月 = 今期の賞与年月()

        Dim myOleDbtable1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", connection)
        Dim table1 As New System.Data.DataTable()
        myOleDbtable1.Fill(table1)

        Dim myOleDbtable3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", connection)
        Dim table3 As New System.Data.DataTable()
        myOleDbtable3.Fill(table3)

        ' The inner join keeps only bonus rows whose WoID matches a 整理番号 in サービス実施者. ORDER BY WoID
        ' fixes the row positions that the page-start arithmetic below indexes into.
        Dim myOleDbtable5 As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 支給年月 & "' ORDER BY 賞与.WoID;", connection)
        Dim table5 As New System.Data.DataTable()
        myOleDbtable5.Fill(table5)

        ' Every query above runs on every key press in this box, but only Enter changes the row.
        If e.KeyCode = Keys.Enter Then

            txt賞与及び諸手当の合計5.Text = txt賞与額5.Text
            ' The bonus row at this row's place on the chosen page is read. When it does not
            ' exist for that month, these boxes keep their current values.
            If table5.Rows.Count > ページの先頭() + 4 Then
                txtその他の非課税分5.Text = table5(ページの先頭() + 4)("その他の非課税分").ToString
                ' DBNull gives an empty string through ToString, which Val turns into 0. Int then
                ' drops any fraction, so a premium of 14999.7 shows as 14999.
                txt健康保険料5.Text = Int(Val(table5(ページの先頭() + 4)("健康保険料").ToString))
                txt介護保険料5.Text = table5(ページの先頭() + 4)("介護保険料").ToString
            End If
            ' This overwrites the raw copy made above with its Val form, read without the commas
            ' that 表示 puts in, so "300,000" becomes 300000 and an empty box becomes 0.
            txt賞与及び諸手当の合計5.Text = Val(Replace(txt賞与額5.Text, ",", ""))
            ' The gross includes the non-taxable amount. For example, a bonus of 300000 plus 5000
            ' non-taxable gives 305000.
            txt総支給額5.Text = Val(txt賞与及び諸手当の合計5.Text) + Val(txtその他の非課税分5.Text)
            If chk雇用保険に加入5.Checked = True Then
                ' The premium is 6/1000 of the gross, with the fraction dropped: 305000 × 6 / 1000
                ' = 1830.
                txt雇用保険料5.Text = Int(Val(txt総支給額5.Text) * 6 / 1000)
            Else
                txt雇用保険料5.Text = 0
            End If
            txt社会保険料調整額5.Text = Val(0)
            ' The pension premium is not recalculated here. Whatever its box already holds is
            ' added in, for example 15000 + 0 + 27450 + 1830 = 44280.
            txt社会保険料控除額の合計5.Text = Val(txt健康保険料5.Text) + Val(txt介護保険料5.Text) + Val(txt厚生年金保険料5.Text) + Val(txt雇用保険料5.Text)
            ' The non-taxable amount is left out of the taxable base: 300000 − 44280 = 255720.
            txt課税対象額5.Text = Val(txt賞与及び諸手当の合計5.Text) - Val(txt社会保険料控除額の合計5.Text)
            If Not IsDBNull(txt課税対象額に対する所得税率5.Text) Then
                ' A rate typed with a trailing percent sign is stripped before Val. "4.084%" gives
                ' 255720 × 4.084 / 100 = 10443.6048, and the result is not rounded.
                If Strings.Right(txt課税対象額に対する所得税率5.Text, 1) = "%" Then
                    txt源泉所得税5.Text = Val(txt課税対象額5.Text) * Val(Strings.Left(txt課税対象額に対する所得税率5.Text, Len(txt課税対象額に対する所得税率5.Text) - 1)) / 100
                Else

                    ' A rate without the sign is still read as a percentage, so "10" means 10
                    ' percent.
                    txt源泉所得税5.Text = Val(txt課税対象額5.Text) * Val(txt課税対象額に対する所得税率5.Text) / 100

                End If
            End If
            ' Resident tax, refund and year-end shortfall are reset to 0 on each Enter, so any
            ' value typed in them is replaced.
            txt住民税5.Text = Val(0)
            txt税金等控除額の合計5.Text = Val(txt源泉所得税5.Text) + Val(txt住民税5.Text)
            txt総控除額5.Text = Val(txt社会保険料控除額の合計5.Text) + Val(txt税金等控除額の合計5.Text)
            txt税還付5.Text = Val(0)
            txt年末調整不足額5.Text = Val(0)
            ' Net equals gross minus all deductions, for example 305000 − (44280 + 10443.6048) =
            ' 250276.3952. 表示 then refreshes the screen from the updated boxes.
            txt差引支給額5.Text = Val(txt総支給額5.Text) - Val(txt総控除額5.Text)

            表示()

        End If
    End Sub

    ''' <summary>
    ''' Row 6 follows the same steps as row 5, reading the bonus record at page start plus 5.
    ''' </summary>
    Private Sub txt賞与額6_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額6.KeyDown
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim myOleDbsamu As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", connection)
        Dim samu As New System.Data.DataTable()
        myOleDbsamu.Fill(samu)

        Dim 支給年月 As String
        支給年月 = 今期の賞与年月()

        Dim myOleDbtable1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", connection)
        Dim table1 As New System.Data.DataTable()
        myOleDbtable1.Fill(table1)

        Dim myOleDbtable3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", connection)
        Dim table3 As New System.Data.DataTable()
        myOleDbtable3.Fill(table3)

        ' The period text from 今期の賞与年月 is placed directly inside the quotes, so it must match the
        ' stored 支給年月 text exactly.
        Dim myOleDbtable5 As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 支給年月 & "' ORDER BY 賞与.WoID;", connection)
        Dim table5 As New System.Data.DataTable()
        myOleDbtable5.Fill(table5)

        If e.KeyCode = Keys.Enter Then

            txt賞与及び諸手当の合計6.Text = txt賞与額6.Text
            ' With fewer records than page start plus 6, the three boxes keep their previous
            ' contents.
            If table5.Rows.Count > ページの先頭() + 5 Then
                txtその他の非課税分6.Text = table5(ページの先頭() + 5)("その他の非課税分").ToString
                txt健康保険料6.Text = Int(Val(table5(ページの先頭() + 5)("健康保険料").ToString))
                txt介護保険料6.Text = table5(ページの先頭() + 5)("介護保険料").ToString
            End If
            ' Commas added by 表示 are removed first, so "300,000" is read as 300000 rather than
            ' 300.
            txt賞与及び諸手当の合計6.Text = Val(Replace(txt賞与額6.Text, ",", ""))
            txt総支給額6.Text = Val(txt賞与及び諸手当の合計6.Text) + Val(txtその他の非課税分6.Text)
            If chk雇用保険に加入6.Checked = True Then
                txt雇用保険料6.Text = Int(Val(txt総支給額6.Text) * 6 / 1000)
            Else
                txt雇用保険料6.Text = 0
            End If

            txt社会保険料調整額6.Text = Val(0)
            ' The sum uses the premium values just copied from the record, together with the
            ' pension box as it stands.
            txt社会保険料控除額の合計6.Text = Val(txt健康保険料6.Text) + Val(txt介護保険料6.Text) + Val(txt厚生年金保険料6.Text) + Val(txt雇用保険料6.Text)
            txt課税対象額6.Text = Val(txt賞与及び諸手当の合計6.Text) - Val(txt社会保険料控除額の合計6.Text)
            If Not IsDBNull(txt課税対象額に対する所得税率6.Text) Then
                If Strings.Right(txt課税対象額に対する所得税率6.Text, 1) = "%" Then
                    txt源泉所得税6.Text = Val(txt課税対象額6.Text) * Val(Strings.Left(txt課税対象額に対する所得税率6.Text, Len(txt課税対象額に対する所得税率6.Text) - 1)) / 100
                Else

                    ' Both branches multiply the taxable amount by the rate divided by 100.
                    txt源泉所得税6.Text = Val(txt課税対象額6.Text) * Val(txt課税対象額に対する所得税率6.Text) / 100

                End If
            End If
            txt住民税6.Text = Val(0)
            txt税金等控除額の合計6.Text = Val(txt源泉所得税6.Text) + Val(txt住民税6.Text)
            txt総控除額6.Text = Val(txt社会保険料控除額の合計6.Text) + Val(txt税金等控除額の合計6.Text)
            txt税還付6.Text = Val(0)
            txt年末調整不足額6.Text = Val(0)
            ' The net can go negative when deductions exceed the gross.
            txt差引支給額6.Text = Val(txt総支給額6.Text) - Val(txt総控除額6.Text)

            表示()

        End If
    End Sub

    ''' <summary>
    ''' Row 7 uses offset 6 from the page start. Otherwise it repeats the row 5 calculation.
    ''' </summary>
    Private Sub txt賞与額7_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額7.KeyDown
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim myOleDbsamu As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", connection)
        Dim samu As New System.Data.DataTable()
        myOleDbsamu.Fill(samu)

        Dim 支給年月 As String
        支給年月 = 今期の賞与年月()

        Dim myOleDbtable1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", connection)
        Dim table1 As New System.Data.DataTable()
        myOleDbtable1.Fill(table1)

        Dim myOleDbtable3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", connection)
        Dim table3 As New System.Data.DataTable()
        myOleDbtable3.Fill(table3)

        Dim myOleDbtable5 As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 支給年月 & "' ORDER BY 賞与.WoID;", connection)
        Dim table5 As New System.Data.DataTable()
        myOleDbtable5.Fill(table5)

        If e.KeyCode = Keys.Enter Then

            txt賞与及び諸手当の合計7.Text = txt賞与額7.Text
            ' Row 7 is filled only when the period has more than page start plus 6 records.
            If table5.Rows.Count > ページの先頭() + 6 Then
                txtその他の非課税分7.Text = table5(ページの先頭() + 6)("その他の非課税分").ToString
                txt健康保険料7.Text = Int(Val(table5(ページの先頭() + 6)("健康保険料").ToString))
                txt介護保険料7.Text = table5(ページの先頭() + 6)("介護保険料").ToString
            End If
            txt賞与及び諸手当の合計7.Text = Val(Replace(txt賞与額7.Text, ",", ""))
            ' An empty non-taxable box counts as 0 here.
            txt総支給額7.Text = Val(txt賞与及び諸手当の合計7.Text) + Val(txtその他の非課税分7.Text)
            If chk雇用保険に加入7.Checked = True Then
                ' With an unchecked box the premium becomes 0, and the social insurance total
                ' below drops by the same amount.
                txt雇用保険料7.Text = Int(Val(txt総支給額7.Text) * 6 / 1000)
            Else
                txt雇用保険料7.Text = 0
            End If

            txt社会保険料調整額7.Text = Val(0)
            txt社会保険料控除額の合計7.Text = Val(txt健康保険料7.Text) + Val(txt介護保険料7.Text) + Val(txt厚生年金保険料7.Text) + Val(txt雇用保険料7.Text)
            txt課税対象額7.Text = Val(txt賞与及び諸手当の合計7.Text) - Val(txt社会保険料控除額の合計7.Text)
            If Not IsDBNull(txt課税対象額に対する所得税率7.Text) Then
                If Strings.Right(txt課税対象額に対する所得税率7.Text, 1) = "%" Then
                    ' Strings.Left takes all but the last character, the percent sign, before Val
                    ' reads the number.
                    txt源泉所得税7.Text = Val(txt課税対象額7.Text) * Val(Strings.Left(txt課税対象額に対する所得税率7.Text, Len(txt課税対象額に対する所得税率7.Text) - 1)) / 100
                Else

                    txt源泉所得税7.Text = Val(txt課税対象額7.Text) * Val(txt課税対象額に対する所得税率7.Text) / 100

                End If
            End If
            txt住民税7.Text = Val(0)
            txt税金等控除額の合計7.Text = Val(txt源泉所得税7.Text) + Val(txt住民税7.Text)
            txt総控除額7.Text = Val(txt社会保険料控除額の合計7.Text) + Val(txt税金等控除額の合計7.Text)
            txt税還付7.Text = Val(0)
            txt年末調整不足額7.Text = Val(0)
            ' The result is stored as Val's Double text, without commas, until 表示 runs.
            txt差引支給額7.Text = Val(txt総支給額7.Text) - Val(txt総控除額7.Text)

            表示()

        End If
    End Sub

    ''' <summary>
    ''' Row 8 uses offset 7 from the page start, the last row handled here.
    ''' </summary>
    Private Sub txt賞与額8_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額8.KeyDown
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim myOleDbsamu As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", connection)
        Dim samu As New System.Data.DataTable()
        myOleDbsamu.Fill(samu)

        Dim 支給年月 As String
        支給年月 = 今期の賞与年月()

        Dim myOleDbtable1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", connection)
        Dim table1 As New System.Data.DataTable()
        myOleDbtable1.Fill(table1)

        Dim myOleDbtable3 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", connection)
        Dim table3 As New System.Data.DataTable()
        myOleDbtable3.Fill(table3)

        Dim myOleDbtable5 As New System.Data.OleDb.OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 支給年月 & "' ORDER BY 賞与.WoID;", connection)
        Dim table5 As New System.Data.DataTable()
        myOleDbtable5.Fill(table5)

        If e.KeyCode = Keys.Enter Then

            txt賞与及び諸手当の合計8.Text = txt賞与額8.Text
            ' Page start plus 7 must be a valid index into the period's records before any value
            ' is copied.
            If table5.Rows.Count > ページの先頭() + 7 Then
                txtその他の非課税分8.Text = table5(ページの先頭() + 7)("その他の非課税分").ToString
                txt健康保険料8.Text = Int(Val(table5(ページの先頭() + 7)("健康保険料").ToString))
                txt介護保険料8.Text = table5(ページの先頭() + 7)("介護保険料").ToString
            End If
            ' The comma-free form replaces the raw copy made two steps earlier.
            txt賞与及び諸手当の合計8.Text = Val(Replace(txt賞与額8.Text, ",", ""))
            txt総支給額8.Text = Val(txt賞与及び諸手当の合計8.Text) + Val(txtその他の非課税分8.Text)
            If chk雇用保険に加入8.Checked = True Then
                txt雇用保険料8.Text = Int(Val(txt総支給額8.Text) * 6 / 1000)
            Else
                txt雇用保険料8.Text = 0
            End If

            txt社会保険料調整額8.Text = Val(0)
            ' The four premiums here make up the social insurance deduction that is taken from the
            ' taxable base.
            txt社会保険料控除額の合計8.Text = Val(txt健康保険料8.Text) + Val(txt介護保険料8.Text) + Val(txt厚生年金保険料8.Text) + Val(txt雇用保険料8.Text)
            txt課税対象額8.Text = Val(txt賞与及び諸手当の合計8.Text) - Val(txt社会保険料控除額の合計8.Text)
            If Not IsDBNull(txt課税対象額に対する所得税率8.Text) Then
                If Strings.Right(txt課税対象額に対する所得税率8.Text, 1) = "%" Then
                    txt源泉所得税8.Text = Val(txt課税対象額8.Text) * Val(Strings.Left(txt課税対象額に対する所得税率8.Text, Len(txt課税対象額に対する所得税率8.Text) - 1)) / 100
                Else

                    ' A rate box holding text that does not start with a number gives Val 0, so
                    ' the withheld tax becomes 0.
                    txt源泉所得税8.Text = Val(txt課税対象額8.Text) * Val(txt課税対象額に対する所得税率8.Text) / 100

                End If
            End If
            txt住民税8.Text = Val(0)
            txt税金等控除額の合計8.Text = Val(txt源泉所得税8.Text) + Val(txt住民税8.Text)
            txt総控除額8.Text = Val(txt社会保険料控除額の合計8.Text) + Val(txt税金等控除額の合計8.Text)
            txt税還付8.Text = Val(0)
            txt年末調整不足額8.Text = Val(0)
            ' Taxes and premiums are both subtracted from the gross, which still includes the
            ' non-taxable part.
            txt差引支給額8.Text = Val(txt総支給額8.Text) - Val(txt総控除額8.Text)

            表示()

        End If
    End Sub


End Class
