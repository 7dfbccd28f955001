Imports System.Data
Imports System.Data.OleDb
Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates row 9 on every change to its gross pay. Fill opens and closes the connection
    ''' itself, so no Open or Close call is needed.
    ''' </summary>
    Private Sub txt総支給額9_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額9.TextChanged

        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        ' The rows are loaded on each change of the gross. The results below come only from the
        ' gross text and the two rate boxes on 給与関連, read again at this moment, so a rate edited
        ' there reaches this row only when its gross changes again.
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        ' Blank, zero, negative or non-numeric gross pay clears both results instead of showing 0.
        If Val(txt総支給額9.Text) > 0 Then

            ' Rates are percentages and /2 takes half. Adding 0.5 and truncating rounds the
            ' half-share to whole units, with halves going up: a half-share of 12,387.5 becomes
            ' 12,388.
            txt健康保険料9.Text = Int(Val(Replace(txt総支給額9.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            ' Not rounded, so fractions can show: 250,001 at 18.3 gives about 22,875.09.
            txt厚生年金保険料9.Text = Int(Val(Replace(txt総支給額9.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2

        Else
            txt健康保険料9.Text = ""
            txt厚生年金保険料9.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Same calculation as row 9, for row 10.
    ''' </summary>
    Private Sub txt総支給額10_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額10.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        ' If the database at the fixed path can't be opened, Fill throws and the handler ends
        ' before either result box is written. The row then keeps its previous health and pension
        ' figures.
        da.Fill(dt)

        ' The test uses Val without removing commas, and Val stops at the first comma. "1,000"
        ' reads as 1 and passes, but "0,500" reads as 0 and clears the row. The amounts themselves
        ' use the comma-free text.
        If Val(txt総支給額10.Text) > 0 Then
            ' Example: gross 300,000 at a health rate of 10 gives 300000 × 10 / 100 / 2 = 15,000.
            ' Adding 0.5 gives 15,000.5, and Int keeps 15,000.
            txt健康保険料10.Text = Int(Val(Replace(txt総支給額10.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            ' Int applies to the gross before the rate, not to the result. "250,000.7" becomes
            ' 250,000, and at 18.3 the half-share is 22,875.
            txt厚生年金保険料10.Text = Int(Val(Replace(txt総支給額10.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料10.Text = ""
            txt厚生年金保険料10.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rate calculation as rows 9 and 10, for row 1. It also runs when txt賞与額1_KeyDown writes
    ''' a new value into txt総支給額1, so that handler's deduction total sees the health and pension
    ''' figures set here.
    ''' </summary>
    Private Sub txt総支給額1_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額1.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額1.Text) > 0 Then
            txt健康保険料1.Text = Int(Val(Replace(txt総支給額1.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料1.Text = Int(Val(Replace(txt総支給額1.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料1.Text = ""
            txt厚生年金保険料1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 2's version. txt賞与額2_KeyDown writes txt総支給額2, so this runs before that handler adds up
    ''' the deductions.
    ''' </summary>
    Private Sub txt総支給額2_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額2.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額2.Text) > 0 Then
            txt健康保険料2.Text = Int(Val(Replace(txt総支給額2.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料2.Text = Int(Val(Replace(txt総支給額2.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料2.Text = ""
            txt厚生年金保険料2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 3's version. It is reached the same way from txt賞与額3_KeyDown.
    ''' </summary>
    Private Sub txt総支給額3_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額3.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額3.Text) > 0 Then
            txt健康保険料3.Text = Int(Val(Replace(txt総支給額3.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料3.Text = Int(Val(Replace(txt総支給額3.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料3.Text = ""
            txt厚生年金保険料3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 4 reads no table before calculating. It produces the same health and pension figures as
    ''' the other rows, and txt賞与額4_KeyDown triggers it through txt総支給額4.
    ''' </summary>
    Private Sub txt総支給額4_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額4.TextChanged
        If Val(txt総支給額4.Text) > 0 Then
            txt健康保険料4.Text = Int(Val(Replace(txt総支給額4.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料4.Text = Int(Val(Replace(txt総支給額4.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料4.Text = ""
            txt厚生年金保険料4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 5 also calculates straight from the gross and the 給与関連 rates, with no table read.
    ''' </summary>
    Private Sub txt総支給額5_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額5.TextChanged
        If Val(txt総支給額5.Text) > 0 Then
            txt健康保険料5.Text = Int(Val(Replace(txt総支給額5.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料5.Text = Int(Val(Replace(txt総支給額5.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料5.Text = ""
            txt厚生年金保険料5.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rate calculation for row 6.
    ''' </summary>
    Private Sub txt総支給額6_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額6.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額6.Text) > 0 Then
            txt健康保険料6.Text = Int(Val(Replace(txt総支給額6.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料6.Text = Int(Val(Replace(txt総支給額6.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料6.Text = ""
            txt厚生年金保険料6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rate calculation for row 7.
    ''' </summary>
    Private Sub txt総支給額7_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額7.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額7.Text) > 0 Then
            txt健康保険料7.Text = Int(Val(Replace(txt総支給額7.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料7.Text = Int(Val(Replace(txt総支給額7.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料7.Text = ""
            txt厚生年金保険料7.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rate calculation for row 8.
    ''' </summary>
    Private Sub txt総支給額8_TextChanged(sender As Object, e As EventArgs) Handles txt総支給額8.TextChanged
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)

        Dim dt As New DataTable
        da.Fill(dt)

        If Val(txt総支給額8.Text) > 0 Then
            txt健康保険料8.Text = Int(Val(Replace(txt総支給額8.Text, ",", "")) * Val(給与関連.txt介護保険非該当健康保険料率.Text) / 100 / 2 + 0.5)
            txt厚生年金保険料8.Text = Int(Val(Replace(txt総支給額8.Text, ",", ""))) * Val(給与関連.txt厚生年金保険料率.Text) / 100 / 2
        Else
            txt健康保険料8.Text = ""
            txt厚生年金保険料8.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 1 of the page, so the bonus record is read at index ページの先頭() itself. All four tables are
    ''' filled on every key press, and only Enter then fills in the row.
    ''' </summary>
    Private Sub txt賞与額1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額1.KeyDown
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim da As OleDbDataAdapter
        ' The connection is opened and closed by each Fill, so none of these queries leaves it
        ' open.
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim 賞与月 As String
        賞与月 = 今期の賞与年月()

        Dim KyuyoAdapter1 As OleDbDataAdapter
        KyuyoAdapter1 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cn)
        Dim KyuyoTable1 As New DataTable
        KyuyoAdapter1.Fill(KyuyoTable1)

        Dim KihonAdapter As OleDbDataAdapter
        KihonAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn)
        Dim KihonTable As New DataTable
        KihonAdapter.Fill(KihonTable)

        Dim BonusAdapter As OleDbDataAdapter
        ' Ordering by WoID, and keeping only employees with a bonus row for this period, makes
        ' index ページの先頭() + n the n-th such employee on the page. Rows 1 to 4 use n = 0 to 3.
        BonusAdapter = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 賞与月 & "' ORDER BY 賞与.WoID;", cn)
        Dim BonusTable As New DataTable
        BonusAdapter.Fill(BonusTable)

        If e.KeyCode = Keys.Enter Then
            txt賞与及び諸手当の合計1.Text = txt賞与額1.Text
            ' The count must exceed the index. With 12 bonus rows and a page head of 10, row 1
            ' reads index 10, but a row needing index 12 would find nothing and keep its boxes.
            If BonusTable.Rows.Count > ページの先頭() Then
                txtその他の非課税分1.Text = BonusTable(ページの先頭()).Item("その他の非課税分").ToString
                ' A stored value such as "12388.5" shows as 12388. A null field becomes "", which
                ' Val and Int turn into 0.
                txt健康保険料1.Text = Int(Val(BonusTable(ページの先頭()).Item("健康保険料").ToString))
                ' Care insurance is shown as stored, with no rounding. A null field shows blank
                ' and counts as 0 in the sum below.
                txt介護保険料1.Text = BonusTable(ページの先頭()).Item("介護保険料").ToString
            End If
            txt賞与及び諸手当の合計1.Text = Val(Replace(txt賞与額1.Text, ",", ""))
            ' Setting the gross runs txt総支給額1_TextChanged when the text actually changes. For a
            ' gross above 0, that replaces the health figure just read from the table with the
            ' rate-based one and fills pension. If the text is unchanged, the table's health
            ' figure stays.
            txt総支給額1.Text = Val(txt賞与及び諸手当の合計1.Text) + Val(txtその他の非課税分1.Text)
            If chk雇用保険に加入1.Checked = True Then
                ' Example: gross 200,000 × 6 / 1000 = 1,200. Int drops any fraction.
                txt雇用保険料1.Text = Int(Val(txt総支給額1.Text) * 6 / 1000)
            Else
                txt雇用保険料1.Text = 0
            End If
            ' The adjustment is always set to 0 and takes no part in the sum below.
            txt社会保険料調整額1.Text = 0
            ' Health and pension here are whatever the gross change above left in their boxes.
            ' Care insurance comes from the table, and employment insurance was just computed.
            txt社会保険料控除額の合計1.Text = Val(txt健康保険料1.Text) + Val(txt介護保険料1.Text) + Val(txt厚生年金保険料1.Text) + Val(txt雇用保険料1.Text)
            ' The non-taxable part is left out here, because the bonus total, not the gross, is
            ' the starting amount.
            txt課税対象額1.Text = Val(txt賞与及び諸手当の合計1.Text) - Val(txt社会保険料控除額の合計1.Text)
            ' Text is a String and never DBNull, so this test always passes and the rate step
            ' always runs.
            If IsDBNull(txt課税対象額に対する所得税率1.Text) = False Then
                If Microsoft.VisualBasic.Right(txt課税対象額に対する所得税率1.Text, 1) = "%" Then
                    ' A trailing "%" is cut off before Val. For example, "8.168%" becomes 8.168,
                    ' and on 200,000 taxable that gives 16,336. The result is not rounded.
                    txt源泉所得税1.Text = Val(txt課税対象額1.Text) * Val(Microsoft.VisualBasic.Left(txt課税対象額に対する所得税率1.Text, Len(txt課税対象額に対する所得税率1.Text) - 1)) / 100
                Else
                    ' Without "%", Val reads the leading number of the rate text, and a blank rate
                    ' gives 0 tax.
                    txt源泉所得税1.Text = Val(txt課税対象額1.Text) * Val(txt課税対象額に対する所得税率1.Text) / 100
                End If
            End If
            ' Resident tax is fixed at 0, so total tax below equals withholding tax.
            txt住民税1.Text = 0
            txt税金等控除額の合計1.Text = Val(txt源泉所得税1.Text) + Val(txt住民税1.Text)
            txt総控除額1.Text = Val(txt社会保険料控除額の合計1.Text) + Val(txt税金等控除額の合計1.Text)
            txt税還付1.Text = 0
            txt年末調整不足額1.Text = 0
            ' Example: gross 210,000 less deductions of 30,000 and 14,376 leaves 165,624.
            txt差引支給額1.Text = Val(txt総支給額1.Text) - Val(txt総控除額1.Text)

            表示()

        End If
    End Sub

    ''' <summary>
    ''' All tables are filled on every key press in the row 2 bonus field. Only Enter fills in the
    ''' row.
    ''' </summary>
    Private Sub txt賞与額2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額2.KeyDown
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        ' Only names are loaded here, in 整理番号 order, which is the same order the bonus query uses
        ' through its join.
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt As New DataTable
        da.Fill(dt)

        ' The period the pages and 保存 use. The stored 支給年月 text must match it exactly.
        Dim 賞与月 As String
        賞与月 = 今期の賞与年月()

        'データベース「給与」を設定
        Dim KyuyoAdapter1 As OleDbDataAdapter
        KyuyoAdapter1 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cn)
        Dim KyuyoTable1 As New DataTable
        KyuyoAdapter1.Fill(KyuyoTable1)

        'データベース「基本データ」を設定
        Dim KihonAdapter As OleDbDataAdapter
        KihonAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn)
        Dim KihonTable As New DataTable
        KihonAdapter.Fill(KihonTable)

        'データベース「賞与」を設定
        Dim BonusAdapter As OleDbDataAdapter
        ' The inner join keeps only bonus rows whose WoID matches a 整理番号 in サービス実施者.
        BonusAdapter = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 賞与月 & "' ORDER BY 賞与.WoID;", cn)
        Dim BonusTable As New DataTable
        BonusAdapter.Fill(BonusTable)

        If e.KeyCode = Keys.Enter Then
            ' This copy is overwritten a few lines down by the comma-free number. Until then, the
            ' total box holds the amount exactly as typed.
            txt賞与及び諸手当の合計2.Text = txt賞与額2.Text
            ' The month's bonus row at this row's place on the chosen page is read. Without it,
            ' these boxes keep what they show.
            If BonusTable.Rows.Count > ページの先頭() + 1 Then
                ' Offset +1 makes row 2 the second bonus record of the page.
                txtその他の非課税分2.Text = BonusTable(ページの先頭() + 1).Item("その他の非課税分").ToString
                txt健康保険料2.Text = Int(Val(BonusTable(ページの先頭() + 1).Item("健康保険料").ToString))
                txt介護保険料2.Text = BonusTable(ページの先頭() + 1).Item("介護保険料").ToString
            End If
            ' Replaces the raw copy made above with Val's number of the amount without the commas
            ' that 表示 puts in, so "12,000" becomes 12000 and blank becomes 0.
            txt賞与及び諸手当の合計2.Text = Val(Replace(txt賞与額2.Text, ",", ""))
            ' Gross includes the non-taxable part, but the taxable amount below leaves it out.
            txt総支給額2.Text = Val(txt賞与及び諸手当の合計2.Text) + Val(txtその他の非課税分2.Text)
            ' By this point, writing the gross has run txt総支給額2_TextChanged if its text changed.
            ' For a gross above 0, that replaces the health figure read from the table and fills
            ' pension, which the deduction sum below then uses.
            If chk雇用保険に加入2.Checked = True Then
                ' 6 per 1,000 of gross, truncated: 123,457 gives 740.742, shown as 740.
                txt雇用保険料2.Text = Int(Val(txt総支給額2.Text) * 6 / 1000)
            Else
                txt雇用保険料2.Text = 0
            End If
            ' Fixed at 0 and not added into the deduction total.
            txt社会保険料調整額2.Text = 0
            ' Pension is taken from its field as it stands. Nothing in this handler fills it, and
            ' blank counts as 0.
            txt社会保険料控除額の合計2.Text = Val(txt健康保険料2.Text) + Val(txt介護保険料2.Text) + Val(txt厚生年金保険料2.Text) + Val(txt雇用保険料2.Text)
            ' Example: a bonus of 300,000 less 45,000 insurance gives 255,000 taxable.
            txt課税対象額2.Text = Val(txt賞与及び諸手当の合計2.Text) - Val(txt社会保険料控除額の合計2.Text)
            ' A String Text is never DBNull, so the rate step below always runs.
            If IsDBNull(txt課税対象額に対する所得税率2.Text) = False Then
                ' The rate is a percentage, with or without a trailing "%", as the page fills it, so
                ' "10.21" on 255,000 gives 26,035.5. A blank rate gives 0. The result is not rounded.
                If Microsoft.VisualBasic.Right(txt課税対象額に対する所得税率2.Text, 1) = "%" Then
                    txt源泉所得税2.Text = Val(txt課税対象額2.Text) * Val(Microsoft.VisualBasic.Left(txt課税対象額に対する所得税率2.Text, Len(txt課税対象額に対する所得税率2.Text) - 1)) / 100
                Else
                    txt源泉所得税2.Text = Val(txt課税対象額2.Text) * Val(txt課税対象額に対する所得税率2.Text) / 100
                End If
            End If
            ' Resident tax, refund and year-end shortfall are always 0 for bonus rows, so total
            ' tax equals withholding tax.
            txt住民税2.Text = 0
            ' Resident tax is 0 on the line above, so this equals the withholding tax alone.
            txt税金等控除額の合計2.Text = Val(txt源泉所得税2.Text) + Val(txt住民税2.Text)
            txt総控除額2.Text = Val(txt社会保険料控除額の合計2.Text) + Val(txt税金等控除額の合計2.Text)
            ' Refund and year-end shortfall are set to 0 and play no part in the net amount.
            txt税還付2.Text = 0
            txt年末調整不足額2.Text = 0
            ' Example: gross of 305,000 less deductions of 45,000 and 26,035.5 leaves 233,964.5.
            txt差引支給額2.Text = Val(txt総支給額2.Text) - Val(txt総控除額2.Text)

            表示()

        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 2, for row 3.
    ''' </summary>
    Private Sub txt賞与額3_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額3.KeyDown
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim 賞与月 As String
        賞与月 = 今期の賞与年月()

        'データベース「給与」を設定
        Dim KyuyoAdapter1 As OleDbDataAdapter
        KyuyoAdapter1 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cn)
        Dim KyuyoTable1 As New DataTable
        KyuyoAdapter1.Fill(KyuyoTable1)

        'データベース「基本データ」を設定
        Dim KihonAdapter As OleDbDataAdapter
        KihonAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn)
        Dim KihonTable As New DataTable
        KihonAdapter.Fill(KihonTable)

        'データベース「賞与」を設定
        Dim BonusAdapter As OleDbDataAdapter
        ' The same period filter and WoID order as rows 1 and 2, so offsets into BonusTable stay
        ' consistent across the rows of one page.
        BonusAdapter = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 賞与月 & "' ORDER BY 賞与.WoID;", cn)
        Dim BonusTable As New DataTable
        BonusAdapter.Fill(BonusTable)

        If e.KeyCode = Keys.Enter Then
            txt賞与及び諸手当の合計3.Text = txt賞与額3.Text
            ' Offset +2 makes row 3 the third bonus record of the page. Fewer records leave this
            ' row's other-non-taxable, health and care boxes as they were.
            If BonusTable.Rows.Count > ページの先頭() + 2 Then
                txtその他の非課税分3.Text = BonusTable(ページの先頭() + 2).Item("その他の非課税分").ToString
                ' Truncated to a whole number, as in rows 1 and 2. Null gives 0.
                txt健康保険料3.Text = Int(Val(BonusTable(ページの先頭() + 2).Item("健康保険料").ToString))
                txt介護保険料3.Text = BonusTable(ページの先頭() + 2).Item("介護保険料").ToString
            End If
            txt賞与及び諸手当の合計3.Text = Val(Replace(txt賞与額3.Text, ",", ""))
            ' This write runs txt総支給額3_TextChanged when the text changes. That can replace the
            ' table's health figure and sets pension before the sum below.
            txt総支給額3.Text = Val(txt賞与及び諸手当の合計3.Text) + Val(txtその他の非課税分3.Text)
            If chk雇用保険に加入3.Checked = True Then
                ' Employment insurance is 6 per 1,000 of gross, truncated. Example: 150,500 gives
                ' 903.
                txt雇用保険料3.Text = Int(Val(txt総支給額3.Text) * 6 / 1000)
            Else
                txt雇用保険料3.Text = 0
            End If
            txt社会保険料調整額3.Text = 0
            ' The four insurance boxes are summed as their texts stand after the gross change
            ' above. Blank ones count as 0.
            txt社会保険料控除額の合計3.Text = Val(txt健康保険料3.Text) + Val(txt介護保険料3.Text) + Val(txt厚生年金保険料3.Text) + Val(txt雇用保険料3.Text)
            txt課税対象額3.Text = Val(txt賞与及び諸手当の合計3.Text) - Val(txt社会保険料控除額の合計3.Text)
            If IsDBNull(txt課税対象額に対する所得税率3.Text) = False Then
                If Microsoft.VisualBasic.Right(txt課税対象額に対する所得税率3.Text, 1) = "%" Then
                    ' The "%" is cut off before the rate is applied. Example: "10%" on 100,000
                    ' gives 10,000.
                    txt源泉所得税3.Text = Val(txt課税対象額3.Text) * Val(Microsoft.VisualBasic.Left(txt課税対象額に対する所得税率3.Text, Len(txt課税対象額に対する所得税率3.Text) - 1)) / 100
                Else
                    txt源泉所得税3.Text = Val(txt課税対象額3.Text) * Val(txt課税対象額に対する所得税率3.Text) / 100
                End If
            End If
            txt住民税3.Text = 0
            txt税金等控除額の合計3.Text = Val(txt源泉所得税3.Text) + Val(txt住民税3.Text)
            txt総控除額3.Text = Val(txt社会保険料控除額の合計3.Text) + Val(txt税金等控除額の合計3.Text)
            txt税還付3.Text = 0
            txt年末調整不足額3.Text = 0
            ' Net pay is the gross, including the non-taxable part, less all deductions.
            txt差引支給額3.Text = Val(txt総支給額3.Text) - Val(txt総控除額3.Text)

            表示()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as row 2, for row 4.
    ''' </summary>
    Private Sub txt賞与額4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt賞与額4.KeyDown
        'データベースの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベース「サービス実施者」を設定
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt As New DataTable
        da.Fill(dt)

        Dim 賞与月 As String
        賞与月 = 今期の賞与年月()

        'データベース「給与」を設定
        Dim KyuyoAdapter1 As OleDbDataAdapter
        KyuyoAdapter1 = New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;", cn)
        Dim KyuyoTable1 As New DataTable
        KyuyoAdapter1.Fill(KyuyoTable1)

        'データベース「基本データ」を設定
        Dim KihonAdapter As OleDbDataAdapter
        KihonAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn)
        Dim KihonTable As New DataTable
        KihonAdapter.Fill(KihonTable)

        'データベース「賞与」を設定
        Dim BonusAdapter As OleDbDataAdapter
        BonusAdapter = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月='" & 賞与月 & "' ORDER BY 賞与.WoID;", cn)
        Dim BonusTable As New DataTable
        BonusAdapter.Fill(BonusTable)

        If e.KeyCode = Keys.Enter Then
            txt賞与及び諸手当の合計4.Text = txt賞与額4.Text
            ' Offset +3 makes row 4 the fourth bonus record of the page.
            If BonusTable.Rows.Count > ページの先頭() + 3 Then
                txtその他の非課税分4.Text = BonusTable(ページの先頭() + 3).Item("その他の非課税分").ToString
                txt健康保険料4.Text = Int(Val(BonusTable(ページの先頭() + 3).Item("健康保険料").ToString))
                txt介護保険料4.Text = BonusTable(ページの先頭() + 3).Item("介護保険料").ToString
            End If
            txt賞与及び諸手当の合計4.Text = Val(Replace(txt賞与額4.Text, ",", ""))
            ' Writing the gross runs txt総支給額4_TextChanged, which reads no table and refreshes
            ' health and pension from the 給与関連 rates when the gross is above 0.
            txt総支給額4.Text = Val(txt賞与及び諸手当の合計4.Text) + Val(txtその他の非課税分4.Text)
            If chk雇用保険に加入4.Checked = True Then
                txt雇用保険料4.Text = Int(Val(txt総支給額4.Text) * 6 / 1000)
            Else
                txt雇用保険料4.Text = 0
            End If
            txt社会保険料調整額4.Text = 0
            txt社会保険料控除額の合計4.Text = Val(txt健康保険料4.Text) + Val(txt介護保険料4.Text) + Val(txt厚生年金保険料4.Text) + Val(txt雇用保険料4.Text)
            txt課税対象額4.Text = Val(txt賞与及び諸手当の合計4.Text) - Val(txt社会保険料控除額の合計4.Text)
            ' Always true for a String Text, so the rate is always applied.
            If IsDBNull(txt課税対象額に対する所得税率4.Text) = False Then
                If Microsoft.VisualBasic.Right(txt課税対象額に対する所得税率4.Text, 1) = "%" Then
                    txt源泉所得税4.Text = Val(txt課税対象額4.Text) * Val(Microsoft.VisualBasic.Left(txt課税対象額に対する所得税率4.Text, Len(txt課税対象額に対する所得税率4.Text) - 1)) / 100
                Else
                    txt源泉所得税4.Text = Val(txt課税対象額4.Text) * Val(txt課税対象額に対する所得税率4.Text) / 100
                End If
            End If
            txt住民税4.Text = 0
            txt税金等控除額の合計4.Text = Val(txt源泉所得税4.Text) + Val(txt住民税4.Text)
            txt総控除額4.Text = Val(txt社会保険料控除額の合計4.Text) + Val(txt税金等控除額の合計4.Text)
            txt税還付4.Text = 0
            txt年末調整不足額4.Text = 0
            ' Example: gross 400,000 less deductions of 60,000 and 34,000 leaves 306,000.
            txt差引支給額4.Text = Val(txt総支給額4.Text) - Val(txt総控除額4.Text)

            表示()
        End If
    End Sub

End Class
