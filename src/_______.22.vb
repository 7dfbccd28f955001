' Lists each employee's year-end excess or shortfall of withheld tax and how it is settled, ten
' employees per page, and saves those amounts to the 過不足金額 table. On load, employees are read from
' サービス実施者 in 整理番号 order. For each of the first ten, the saved 過不足金額 row is copied into the boxes
' if there is one; otherwise the amounts are derived from the txt_20 boxes of the 源泉徴収簿一覧 form,
' and every box is then redisplayed with thousands separators. Closing while RadioButton1 is
' checked writes the ten rows back, paired with employees by position and keyed by WoID.
' RadioButton2 fills the name and excess boxes from employees 11 to 20, and RadioButton1 reruns
' the load.
Partial Public Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work happens in two passes over the same employees. The first pass puts the names into
    ''' the boxes. The second pass uses each box's name to look up that employee's saved row, or to
    ''' derive the amounts, and then reformats all eight of that row's amount boxes.
    ''' </summary>
    Private Sub 過不足金額一覧_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This fills the typed DataSet table that 保存 also uses. 保存 adds new rows to that same
        ' table on its insert path.
        Me.過不足金額TableAdapter.Fill(Me.給与計算体験版DBDataSet.過不足金額)
        ' The connection is never opened here. DataAdapter.Fill opens a closed connection itself
        ' and closes it again when the fill is done.
        Dim OleCon1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim Sql1 As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 " & _
                                                                          "ORDER BY 整理番号", OleCon1)
        Dim DT1 As New DataTable()
        ' DT1 is the employee list. Its row order, by 整理番号, decides which employee lands in box 1,
        ' box 2 and so on.
        Sql1.Fill(DT1)


        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()

        ' The preceding Show/Hide creates the default instance of 源泉徴収簿一覧 and runs its Load once
        ' before its txt_20 boxes are read below. This page shows the first ten employees.
        If DT1.Rows.Count > 0 Then
            ' The upper bound keeps to both the ten boxes and the rows that exist. With 3
            ' employees q runs 0 to 2; with 25 it runs 0 to 9.
            For q As Integer = 0 To Math.Min(9, DT1.Rows.Count - 1)
                ' The array is rebuilt on every pass but always maps index i to box i + 1, so
                ' index 0 is box 1.
                Dim txt氏名(9) As TextBox
                txt氏名(0) = txt氏名1
                txt氏名(1) = txt氏名2
                txt氏名(2) = txt氏名3
                txt氏名(3) = txt氏名4
                txt氏名(4) = txt氏名5
                txt氏名(5) = txt氏名6
                txt氏名(6) = txt氏名7
                txt氏名(7) = txt氏名8
                txt氏名(8) = txt氏名9
                txt氏名(9) = txt氏名10


                txt氏名(q).Text = DT1(q).Item("氏名").ToString

            Next

            ' The bounds are the same as in the first loop, so p reaches only boxes that were just
            ' given a name.
            For p As Integer = 0 To Math.Min(9, DT1.Rows.Count - 1)
                Dim txt氏名(9) As TextBox
                txt氏名(0) = txt氏名1
                txt氏名(1) = txt氏名2
                txt氏名(2) = txt氏名3
                txt氏名(3) = txt氏名4
                txt氏名(4) = txt氏名5
                txt氏名(5) = txt氏名6
                txt氏名(6) = txt氏名7
                txt氏名(7) = txt氏名8
                txt氏名(8) = txt氏名9
                txt氏名(9) = txt氏名10
                ' Every array built in this loop is indexed by p in the same way, so one index
                ' addresses all of a single employee's boxes across the columns.
                Dim 差引超過不足額(9) As TextBox
                差引超過不足額(0) = txt差引超過不足額1
                差引超過不足額(1) = txt差引超過不足額2
                差引超過不足額(2) = txt差引超過不足額3
                差引超過不足額(3) = txt差引超過不足額4
                差引超過不足額(4) = txt差引超過不足額5
                差引超過不足額(5) = txt差引超過不足額6
                差引超過不足額(6) = txt差引超過不足額7
                差引超過不足額(7) = txt差引超過不足額8
                差引超過不足額(8) = txt差引超過不足額9
                差引超過不足額(9) = txt差引超過不足額10
                ' This array has 11 slots and slots 0 and 1 both point to txt_20_1. Row p reads
                ' slot p + 1, that is txt_20_(p + 1).
                Dim txt20(10) As TextBox
                txt20(0) = 源泉徴収簿一覧.txt_20_1
                txt20(1) = 源泉徴収簿一覧.txt_20_1
                txt20(2) = 源泉徴収簿一覧.txt_20_2
                txt20(3) = 源泉徴収簿一覧.txt_20_3
                txt20(4) = 源泉徴収簿一覧.txt_20_4
                txt20(5) = 源泉徴収簿一覧.txt_20_5
                txt20(6) = 源泉徴収簿一覧.txt_20_6
                txt20(7) = 源泉徴収簿一覧.txt_20_7
                txt20(8) = 源泉徴収簿一覧.txt_20_8
                txt20(9) = 源泉徴収簿一覧.txt_20_9
                txt20(10) = 源泉徴収簿一覧.txt_20_10

                ' The amounts in this column and in the following ones are read back at the bottom
                ' of the loop and rewritten in display format.
                Dim 本年度最後の給与から徴収する税額に充当する金額(9) As TextBox
                本年度最後の給与から徴収する税額に充当する金額(0) = txt本年度最後の給与から徴収する税額に充当する金額1
                本年度最後の給与から徴収する税額に充当する金額(1) = txt本年度最後の給与から徴収する税額に充当する金額2
                本年度最後の給与から徴収する税額に充当する金額(2) = txt本年度最後の給与から徴収する税額に充当する金額3
                本年度最後の給与から徴収する税額に充当する金額(3) = txt本年度最後の給与から徴収する税額に充当する金額4
                本年度最後の給与から徴収する税額に充当する金額(4) = txt本年度最後の給与から徴収する税額に充当する金額5
                本年度最後の給与から徴収する税額に充当する金額(5) = txt本年度最後の給与から徴収する税額に充当する金額6
                本年度最後の給与から徴収する税額に充当する金額(6) = txt本年度最後の給与から徴収する税額に充当する金額7
                本年度最後の給与から徴収する税額に充当する金額(7) = txt本年度最後の給与から徴収する税額に充当する金額8
                本年度最後の給与から徴収する税額に充当する金額(8) = txt本年度最後の給与から徴収する税額に充当する金額9
                本年度最後の給与から徴収する税額に充当する金額(9) = txt本年度最後の給与から徴収する税額に充当する金額10

                Dim 未払い給与に関わる未徴収の税額に充当する金額(9) As TextBox
                未払い給与に関わる未徴収の税額に充当する金額(0) = txt未払い給与に関わる未徴収の税額に充当する金額1
                未払い給与に関わる未徴収の税額に充当する金額(1) = txt未払い給与に関わる未徴収の税額に充当する金額2
                未払い給与に関わる未徴収の税額に充当する金額(2) = txt未払い給与に関わる未徴収の税額に充当する金額3
                未払い給与に関わる未徴収の税額に充当する金額(3) = txt未払い給与に関わる未徴収の税額に充当する金額4
                未払い給与に関わる未徴収の税額に充当する金額(4) = txt未払い給与に関わる未徴収の税額に充当する金額5
                未払い給与に関わる未徴収の税額に充当する金額(5) = txt未払い給与に関わる未徴収の税額に充当する金額6
                未払い給与に関わる未徴収の税額に充当する金額(6) = txt未払い給与に関わる未徴収の税額に充当する金額7
                未払い給与に関わる未徴収の税額に充当する金額(7) = txt未払い給与に関わる未徴収の税額に充当する金額8
                未払い給与に関わる未徴収の税額に充当する金額(8) = txt未払い給与に関わる未徴収の税額に充当する金額9
                未払い給与に関わる未徴収の税額に充当する金額(9) = txt未払い給与に関わる未徴収の税額に充当する金額10

                Dim 差引還付する金額(9) As TextBox
                差引還付する金額(0) = txt差引還付する金額1
                差引還付する金額(1) = txt差引還付する金額2
                差引還付する金額(2) = txt差引還付する金額3
                差引還付する金額(3) = txt差引還付する金額4
                差引還付する金額(4) = txt差引還付する金額5
                差引還付する金額(5) = txt差引還付する金額6
                差引還付する金額(6) = txt差引還付する金額7
                差引還付する金額(7) = txt差引還付する金額8
                差引還付する金額(8) = txt差引還付する金額9
                差引還付する金額(9) = txt差引還付する金額10

                Dim 本年度最後の給与から徴収する金額(9) As TextBox
                本年度最後の給与から徴収する金額(0) = txt本年度最後の給与から徴収する金額1
                本年度最後の給与から徴収する金額(1) = txt本年度最後の給与から徴収する金額2
                本年度最後の給与から徴収する金額(2) = txt本年度最後の給与から徴収する金額3
                本年度最後の給与から徴収する金額(3) = txt本年度最後の給与から徴収する金額4
                本年度最後の給与から徴収する金額(4) = txt本年度最後の給与から徴収する金額5
                本年度最後の給与から徴収する金額(5) = txt本年度最後の給与から徴収する金額6
                本年度最後の給与から徴収する金額(6) = txt本年度最後の給与から徴収する金額7
                本年度最後の給与から徴収する金額(7) = txt本年度最後の給与から徴収する金額8
                本年度最後の給与から徴収する金額(8) = txt本年度最後の給与から徴収する金額9
                本年度最後の給与から徴収する金額(9) = txt本年度最後の給与から徴収する金額10

                Dim 翌年に繰り越して徴収する金額(9) As TextBox
                翌年に繰り越して徴収する金額(0) = txt翌年に繰り越して徴収する金額1
                翌年に繰り越して徴収する金額(1) = txt翌年に繰り越して徴収する金額2
                翌年に繰り越して徴収する金額(2) = txt翌年に繰り越して徴収する金額3
                翌年に繰り越して徴収する金額(3) = txt翌年に繰り越して徴収する金額4
                翌年に繰り越して徴収する金額(4) = txt翌年に繰り越して徴収する金額5
                翌年に繰り越して徴収する金額(5) = txt翌年に繰り越して徴収する金額6
                翌年に繰り越して徴収する金額(6) = txt翌年に繰り越して徴収する金額7
                翌年に繰り越して徴収する金額(7) = txt翌年に繰り越して徴収する金額8
                翌年に繰り越して徴収する金額(8) = txt翌年に繰り越して徴収する金額9
                翌年に繰り越して徴収する金額(9) = txt翌年に繰り越して徴収する金額10

                Dim 本年中に還付する金額(9) As TextBox
                本年中に還付する金額(0) = txt本年中に還付する金額1
                本年中に還付する金額(1) = txt本年中に還付する金額2
                本年中に還付する金額(2) = txt本年中に還付する金額3
                本年中に還付する金額(3) = txt本年中に還付する金額4
                本年中に還付する金額(4) = txt本年中に還付する金額5
                本年中に還付する金額(5) = txt本年中に還付する金額6
                本年中に還付する金額(6) = txt本年中に還付する金額7
                本年中に還付する金額(7) = txt本年中に還付する金額8
                本年中に還付する金額(8) = txt本年中に還付する金額9
                本年中に還付する金額(9) = txt本年中に還付する金額10
                ' The join on 整理番号 = WoID, filtered by the name now in box p, returns that
                ' employee's saved amounts. If two employees share a name, both rows come back and
                ' only row 0 is used.
                Dim OleSql2 As New System.Data.OleDb.OleDbDataAdapter("SELECT 過不足金額.*, サービス実施者.氏名 FROM サービス実施者" & _
                                " INNER JOIN 過不足金額 ON サービス実施者.整理番号 = 過不足金額.WoID" & " WHERE サービス実施者.氏名=?", OleCon1)
                ' OleDb matches parameters by position, not by name, so the "?" name has no effect
                ' and only the order of Add calls counts.
                OleSql2.SelectCommand.Parameters.AddWithValue("?", txt氏名(p).Text)
                Dim DT2 As New DataTable()


                ' An employee with no saved 過不足金額 row leaves DT2 empty, which sends this row to
                ' the derivation from the ledger form.
                OleSql2.Fill(DT2)
                If DT2.Rows.Count > 0 Then
                    ' DT2 holds only this employee's saved row, so its row 0 is copied into box p.
                    差引超過不足額(p).Text = DT2(0).Item("差引超過額または不足額").ToString
                    本年度最後の給与から徴収する税額に充当する金額(p).Text = DT2(0).Item("最後の給与から税額に充当する金額").ToString
                    未払い給与に関わる未徴収の税額に充当する金額(p).Text = DT2(0).Item("未払い給与から税額に充当する金額").ToString
                    差引還付する金額(p).Text = DT2(0).Item("差引還付する金額").ToString
                    本年度最後の給与から徴収する金額(p).Text = DT2(0).Item("最後の給与から徴収する金額").ToString
                    翌年に繰り越して徴収する金額(p).Text = DT2(0).Item("翌年に繰越して徴収する金額").ToString
                    本年中に還付する金額(p).Text = DT2(0).Item("本年中に還付する金額").ToString
                Else
                    差引超過不足額(p).Text = Int(txt20(p + 1).Text)
                    ' Val reads the text just written, so a negative ledger value picks the refund
                    ' branch. For example, a ledger value of 500 with both 充当 boxes empty falls to
                    ' the Else branch and collects 500 + 0 + 0 = 500.
                    If Val(差引超過不足額(p).Text) < 0 Then
                        ' As on the other pages, the excess is refunded: "-1200" with the unpaid box
                        ' at "0" or empty gives 1200. The box being written is not read, so opening
                        ' again or clicking this page gives the same amount.
                        本年度最後の給与から徴収する税額に充当する金額(p).Text = -Int(差引超過不足額(p).Text) + IIf(未払い給与に関わる未徴収の税額に充当する金額(p).Text = "", 0, 未払い給与に関わる未徴収の税額に充当する金額(p).Text)

                        ' The refund amount is copied into both 差引還付する金額 and 本年中に還付する金額, so these
                        ' two boxes start out equal.
                        If 本年度最後の給与から徴収する税額に充当する金額(p).Text <> "" Then
                            差引還付する金額(p).Text = Int(本年度最後の給与から徴収する税額に充当する金額(p).Text)
                            本年中に還付する金額(p).Text = Int(本年度最後の給与から徴収する税額に充当する金額(p).Text)


                        End If

                    Else
                        ' Zero or a shortfall is collected from the last pay, added up as on the other pages.
                        本年度最後の給与から徴収する金額(p).Text = Int(差引超過不足額(p).Text) + IIf(本年度最後の給与から徴収する税額に充当する金額(p).Text = "", 0, 本年度最後の給与から徴収する税額に充当する金額(p).Text) + IIf(未払い給与に関わる未徴収の税額に充当する金額(p).Text = "", 0, 未払い給与に関わる未徴収の税額に充当する金額(p).Text)
                        If DT2.Rows.Count > DT1.Rows.Count Then
                            本年度最後の給与から徴収する金額(p).Text = DT2(p).Item("最後の給与から徴収する金額").ToString
                            翌年に繰り越して徴収する金額(p).Text = DT2(p).Item("翌年に繰越して徴収する金額").ToString
                        End If
                    End If
                End If


                ' Val stops reading at the first character it cannot parse and gives 0 for empty
                ' text. A box already shown as "12,345" reads back as 12. This matters when the
                ' handler runs again on text this method formatted. The ledger's box is always
                ' shown with separators, so its commas are dropped before Val.
                Dim 差引_本年度決定額 As Decimal = Val(差引超過不足額(p).Text)
                Dim 本年度決定額 As Decimal = Val(Replace(txt20(p + 1).Text, ",", ""))

                ' Empty boxes read as 0 here, so they are shown as "0" after formatting.
                Dim 差引還付額_最後の給与から徴収する税額に充当する金額 As Decimal = Val(本年度最後の給与から徴収する税額に充当する金額(p).Text)
                Dim 差引還付額_未払い給与から徴収する金額 As Decimal = Val(未払い給与に関わる未徴収の税額に充当する金額(p).Text)

                Dim 値_差引還付する金額 As Decimal = Val(差引還付する金額(p).Text)
                Dim 値_本年度最後の給与から徴収する金額 As Decimal = Val(本年度最後の給与から徴収する金額(p).Text)
                Dim 値_翌年に繰り越して徴収する金額 As Decimal = Val(翌年に繰り越して徴収する金額(p).Text)
                ' Values are read into Decimals before any box is rewritten, so no box is read
                ' after it has already been reformatted in this pass.
                Dim 値_本年中に還付する金額 As Decimal = Val(本年中に還付する金額(p).Text)


                差引超過不足額(p).Text = 差引_本年度決定額.ToString("#,##0")
                ' The "#,##0" format gives whole numbers with separators, for example 12345
                ' becomes "12,345" and -1200 becomes "-1,200". This line also rewrites the ledger
                ' form's own box, which changes what that form displays.
                txt20(p + 1).Text = 本年度決定額.ToString("#,##0")

                本年度最後の給与から徴収する税額に充当する金額(p).Text = 差引還付額_最後の給与から徴収する税額に充当する金額.ToString("#,##0")
                未払い給与に関わる未徴収の税額に充当する金額(p).Text = 差引還付額_未払い給与から徴収する金額.ToString("#,##0")
                差引還付する金額(p).Text = 値_差引還付する金額.ToString("#,##0")
                本年度最後の給与から徴収する金額(p).Text = 値_本年度最後の給与から徴収する金額.ToString("#,##0")
                翌年に繰り越して徴収する金額(p).Text = 値_翌年に繰り越して徴収する金額.ToString("#,##0")
                本年中に還付する金額(p).Text = 値_本年中に還付する金額.ToString("#,##0")


            Next
        End If

        ' 箱は「,」付きの金額の表示になったので、閉じるときの検証でデータに戻さないよう連結を止める
        Me.過不足金額BindingSource.SuspendBinding()
    End Sub

    ''' <summary>
    ''' Rerunning Load refills the typed table and requeries every employee. Each box on rows 1 to
    ''' 10 that has data or a derived value is overwritten, so anything typed there and not yet
    ''' saved is replaced.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As System.Object, e As System.EventArgs) Handles RadioButton1.Click
        過不足金額一覧_Load(sender, e)
    End Sub

    ''' <summary>
    ''' The save has two modes. When 過不足金額 is empty, it inserts one row per employee through the
    ''' typed adapter. Otherwise it updates each employee's row matched by WoID, or inserts one for
    ''' an employee who has none yet. Row p of サービス実施者 is paired with box p.
    ''' </summary>
    Private Sub 保存()
        ' Like Load, this method relies on Fill opening and closing the connection for both
        ' queries.
        Dim OleCon1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim Sql1 As New System.Data.OleDb.OleDbDataAdapter("SELECT 過不足金額.* FROM 過不足金額 " & _
                                                                          "ORDER BY WoID", OleCon1)
        Dim DT1 As New DataTable()

        ' DT1 is only counted, to choose between the insert path and the update path. Its row
        ' contents are not read.
        Sql1.Fill(DT1)
        ' Box p is paired with row p of this table. The boxes were filled in 整理番号 order, and so
        ' are these rows.
        Dim Sql2 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号", OleCon1)
        Dim DT20 As New DataTable()
        ' Rows are paired with boxes by position, not by the names shown in the boxes, so this
        ' query must keep the same ORDER BY as Load.
        Sql2.Fill(DT20)


        ' Only the seven amount columns are collected. The name boxes play no part in saving.
        Dim txt差引超過不足額(9) As TextBox
        txt差引超過不足額(0) = txt差引超過不足額1
        txt差引超過不足額(1) = txt差引超過不足額2
        txt差引超過不足額(2) = txt差引超過不足額3
        txt差引超過不足額(3) = txt差引超過不足額4
        txt差引超過不足額(4) = txt差引超過不足額5
        txt差引超過不足額(5) = txt差引超過不足額6
        txt差引超過不足額(6) = txt差引超過不足額7
        txt差引超過不足額(7) = txt差引超過不足額8
        txt差引超過不足額(8) = txt差引超過不足額9
        txt差引超過不足額(9) = txt差引超過不足額10

        Dim txt20(10) As TextBox
        txt20(0) = 源泉徴収簿一覧.txt_20_1
        txt20(1) = 源泉徴収簿一覧.txt_20_1
        txt20(2) = 源泉徴収簿一覧.txt_20_2
        txt20(3) = 源泉徴収簿一覧.txt_20_3
        txt20(4) = 源泉徴収簿一覧.txt_20_4
        txt20(5) = 源泉徴収簿一覧.txt_20_5
        txt20(6) = 源泉徴収簿一覧.txt_20_6
        txt20(7) = 源泉徴収簿一覧.txt_20_7
        txt20(8) = 源泉徴収簿一覧.txt_20_8
        txt20(9) = 源泉徴収簿一覧.txt_20_9
        txt20(10) = 源泉徴収簿一覧.txt_20_10


        Dim 本年度最後の給与から徴収する税額に充当する金額(9) As TextBox
        本年度最後の給与から徴収する税額に充当する金額(0) = txt本年度最後の給与から徴収する税額に充当する金額1
        本年度最後の給与から徴収する税額に充当する金額(1) = txt本年度最後の給与から徴収する税額に充当する金額2
        本年度最後の給与から徴収する税額に充当する金額(2) = txt本年度最後の給与から徴収する税額に充当する金額3
        本年度最後の給与から徴収する税額に充当する金額(3) = txt本年度最後の給与から徴収する税額に充当する金額4
        本年度最後の給与から徴収する税額に充当する金額(4) = txt本年度最後の給与から徴収する税額に充当する金額5
        本年度最後の給与から徴収する税額に充当する金額(5) = txt本年度最後の給与から徴収する税額に充当する金額6
        本年度最後の給与から徴収する税額に充当する金額(6) = txt本年度最後の給与から徴収する税額に充当する金額7
        本年度最後の給与から徴収する税額に充当する金額(7) = txt本年度最後の給与から徴収する税額に充当する金額8
        本年度最後の給与から徴収する税額に充当する金額(8) = txt本年度最後の給与から徴収する税額に充当する金額9
        本年度最後の給与から徴収する税額に充当する金額(9) = txt本年度最後の給与から徴収する税額に充当する金額10


        Dim 未払い給与に関わる未徴収の税額に充当する金額(9) As TextBox
        未払い給与に関わる未徴収の税額に充当する金額(0) = txt未払い給与に関わる未徴収の税額に充当する金額1
        未払い給与に関わる未徴収の税額に充当する金額(1) = txt未払い給与に関わる未徴収の税額に充当する金額2
        未払い給与に関わる未徴収の税額に充当する金額(2) = txt未払い給与に関わる未徴収の税額に充当する金額3
        未払い給与に関わる未徴収の税額に充当する金額(3) = txt未払い給与に関わる未徴収の税額に充当する金額4
        未払い給与に関わる未徴収の税額に充当する金額(4) = txt未払い給与に関わる未徴収の税額に充当する金額5
        未払い給与に関わる未徴収の税額に充当する金額(5) = txt未払い給与に関わる未徴収の税額に充当する金額6
        未払い給与に関わる未徴収の税額に充当する金額(6) = txt未払い給与に関わる未徴収の税額に充当する金額7
        未払い給与に関わる未徴収の税額に充当する金額(7) = txt未払い給与に関わる未徴収の税額に充当する金額8
        未払い給与に関わる未徴収の税額に充当する金額(8) = txt未払い給与に関わる未徴収の税額に充当する金額9
        未払い給与に関わる未徴収の税額に充当する金額(9) = txt未払い給与に関わる未徴収の税額に充当する金額10


        Dim 差引還付する金額(9) As TextBox
        差引還付する金額(0) = txt差引還付する金額1
        差引還付する金額(1) = txt差引還付する金額2
        差引還付する金額(2) = txt差引還付する金額3
        差引還付する金額(3) = txt差引還付する金額4
        差引還付する金額(4) = txt差引還付する金額5
        差引還付する金額(5) = txt差引還付する金額6
        差引還付する金額(6) = txt差引還付する金額7
        差引還付する金額(7) = txt差引還付する金額8
        差引還付する金額(8) = txt差引還付する金額9
        差引還付する金額(9) = txt差引還付する金額10


        Dim 本年度最後の給与から徴収する金額(9) As TextBox
        本年度最後の給与から徴収する金額(0) = txt本年度最後の給与から徴収する金額1
        本年度最後の給与から徴収する金額(1) = txt本年度最後の給与から徴収する金額2
        本年度最後の給与から徴収する金額(2) = txt本年度最後の給与から徴収する金額3
        本年度最後の給与から徴収する金額(3) = txt本年度最後の給与から徴収する金額4
        本年度最後の給与から徴収する金額(4) = txt本年度最後の給与から徴収する金額5
        本年度最後の給与から徴収する金額(5) = txt本年度最後の給与から徴収する金額6
        本年度最後の給与から徴収する金額(6) = txt本年度最後の給与から徴収する金額7
        本年度最後の給与から徴収する金額(7) = txt本年度最後の給与から徴収する金額8
        本年度最後の給与から徴収する金額(8) = txt本年度最後の給与から徴収する金額9
        本年度最後の給与から徴収する金額(9) = txt本年度最後の給与から徴収する金額10

        Dim 翌年に繰り越して徴収する金額(9) As TextBox
        翌年に繰り越して徴収する金額(0) = txt翌年に繰り越して徴収する金額1
        翌年に繰り越して徴収する金額(1) = txt翌年に繰り越して徴収する金額2
        翌年に繰り越して徴収する金額(2) = txt翌年に繰り越して徴収する金額3
        翌年に繰り越して徴収する金額(3) = txt翌年に繰り越して徴収する金額4
        翌年に繰り越して徴収する金額(4) = txt翌年に繰り越して徴収する金額5
        翌年に繰り越して徴収する金額(5) = txt翌年に繰り越して徴収する金額6
        翌年に繰り越して徴収する金額(6) = txt翌年に繰り越して徴収する金額7
        翌年に繰り越して徴収する金額(7) = txt翌年に繰り越して徴収する金額8
        翌年に繰り越して徴収する金額(8) = txt翌年に繰り越して徴収する金額9
        翌年に繰り越して徴収する金額(9) = txt翌年に繰り越して徴収する金額10


        Dim 本年中に還付する金額(9) As TextBox
        本年中に還付する金額(0) = txt本年中に還付する金額1
        本年中に還付する金額(1) = txt本年中に還付する金額2
        本年中に還付する金額(2) = txt本年中に還付する金額3
        本年中に還付する金額(3) = txt本年中に還付する金額4
        本年中に還付する金額(4) = txt本年中に還付する金額5
        本年中に還付する金額(5) = txt本年中に還付する金額6
        本年中に還付する金額(6) = txt本年中に還付する金額7
        本年中に還付する金額(7) = txt本年中に還付する金額8
        本年中に還付する金額(8) = txt本年中に還付する金額9
        本年中に還付する金額(9) = txt本年中に還付する金額10


        ' The insert path runs only when the table holds no rows at all. If only some employees
        ' have a row, the update path is taken, and an employee whose UPDATE finds no row gets one
        ' inserted there.
        If DT1.Rows.Count = 0 Then
            ' The box arrays have indices 0 to 9, so only the first ten employees are saved.
            For p As Integer = 0 To Math.Min(9, DT20.Rows.Count - 1)

                ' The row is created from the typed table so that it has that table's columns and
                ' types. It is added to the table only at the Add call below.
                Dim rume As 給与計算体験版DBDataSet.過不足金額Row = Me.給与計算体験版DBDataSet.過不足金額.New過不足金額Row()

                Try
                    ' Each Text value goes through Visual Basic's implicit conversion to the typed
                    ' column's type. A value that will not convert throws, which the Catch below
                    ' reports.
                    rume.WoID = DT20(p).Item("整理番号").ToString
                    rume.差引超過額または不足額 = txt差引超過不足額(p).Text
                    rume.最後の給与から税額に充当する金額 = 本年度最後の給与から徴収する税額に充当する金額(p).Text
                    rume.未払い給与から税額に充当する金額 = 未払い給与に関わる未徴収の税額に充当する金額(p).Text
                    rume.差引還付する金額 = 差引還付する金額(p).Text

                    rume.最後の給与から徴収する金額 = 本年度最後の給与から徴収する金額(p).Text
                    rume.翌年に繰越して徴収する金額 = 翌年に繰り越して徴収する金額(p).Text
                    rume.本年中に還付する金額 = 本年中に還付する金額(p).Text

                    Me.給与計算体験版DBDataSet.過不足金額.Add過不足金額Row(rume)
                    過不足金額TableAdapter.Update(Me.給与計算体験版DBDataSet.過不足金額)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, Text)
                    ' Leaving here stops the remaining employees, but rows already sent by earlier
                    ' passes stay in the database.
                    Exit Sub
                End Try
            Next
        Else
            For p As Integer = 0 To Math.Min(9, DT20.Rows.Count - 1)

                ' A new connection is opened for each employee and closed at End Using, even when
                ' the Try block fails.
                Using connect As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                    Try

                        Dim command As System.Data.OleDb.OleDbCommand = connect.CreateCommand()
                        connect.Open()

                        '実行
                        command.CommandText = "UPDATE 過不足金額 SET" &
                        " 差引超過額または不足額 =?" &
                        ", 最後の給与から税額に充当する金額 = ?" &
                        ", 未払い給与から税額に充当する金額 = ?" &
                        ", 差引還付する金額 = ?" &
                        ", 最後の給与から徴収する金額  = ?" &
                        ", 翌年に繰越して徴収する金額  = ?" &
                        ", 本年中に還付する金額 = ?" &
                        " WHERE WoID =?"
                        ' These values must be added in the same order as the placeholders: the
                        ' seven SET values first, then WoID last.
                        command.Parameters.AddWithValue("?", txt差引超過不足額(p).Text)
                        command.Parameters.AddWithValue("?", 本年度最後の給与から徴収する税額に充当する金額(p).Text)
                        command.Parameters.AddWithValue("?", 未払い給与に関わる未徴収の税額に充当する金額(p).Text)
                        command.Parameters.AddWithValue("?", 差引還付する金額(p).Text)
                        command.Parameters.AddWithValue("?", 本年度最後の給与から徴収する金額(p).Text)
                        command.Parameters.AddWithValue("?", 翌年に繰り越して徴収する金額(p).Text)
                        command.Parameters.AddWithValue("?", 本年中に還付する金額(p).Text)
                        ' The raw 整理番号 value is passed here, while the insert path stores it as a
                        ' string.
                        command.Parameters.AddWithValue("?", DT20(p).Item("整理番号"))


                        ' ExecuteNonQuery returns the number of rows affected, so 0 means no row
                        ' has this WoID.
                        If command.ExecuteNonQuery() = 0 Then
                            ' No row yet for this employee (added after the first save): the same
                            ' values, in the same order, go into a new row.
                            command.CommandText = "INSERT INTO 過不足金額 (差引超過額または不足額, 最後の給与から税額に充当する金額, 未払い給与から税額に充当する金額, 差引還付する金額, 最後の給与から徴収する金額, 翌年に繰越して徴収する金額, 本年中に還付する金額, WoID) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
                            ' The command keeps the eight parameters it already has and is simply
                            ' run again with the new INSERT text.
                            command.ExecuteNonQuery()
                        End If

                    Catch ex As Exception
                        ' A failure is reported for this employee only, and the loop goes on with
                        ' the next one. The insert path instead stops at its first error.
                        MsgBox("更新が失敗しました" & vbCrLf & vbCrLf & ex.Message)
                    End Try
                End Using

            Next
        End If

    End Sub
    ''' <summary>
    ''' Pressing Enter sets the carry-forward amount to the excess minus the amount collected from
    ''' the last pay. For example, "5000" minus "3000" gives 2000.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する金額1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額1.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額1.Text = Int(txt差引超過不足額1.Text) - Int(txt本年度最後の給与から徴収する金額1.Text)
        End If


    End Sub

    ''' <summary>
    ''' Row 2 uses the same calculation as row 1, reading and writing its own boxes.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する金額2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額2.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額2.Text = Int(txt差引超過不足額2.Text) - Int(txt本年度最後の給与から徴収する金額2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 3 uses the same calculation as row 1, reading and writing its own boxes.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する金額3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額3.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額3.Text = Int(txt差引超過不足額3.Text) - Int(txt本年度最後の給与から徴収する金額3.Text)
        End If
    End Sub

    ''' <summary>
    ''' Row 4 uses the same calculation as row 1, reading and writing its own boxes.
    ''' </summary>
    Private Sub txt本年度最後の給与から徴収する金額4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額4.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額4.Text = Int(txt差引超過不足額4.Text) - Int(txt本年度最後の給与から徴収する金額4.Text)
        End If
    End Sub

    Private Sub txt本年度最後の給与から徴収する金額5_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額5.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額5.Text = Int(txt差引超過不足額5.Text) - Int(txt本年度最後の給与から徴収する金額5.Text)
        End If
    End Sub

    Private Sub txt本年度最後の給与から徴収する金額6_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額6.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額6.Text = Int(txt差引超過不足額6.Text) - Int(txt本年度最後の給与から徴収する金額6.Text)
        End If
    End Sub

    Private Sub txt本年度最後の給与から徴収する金額7_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txt本年度最後の給与から徴収する金額7.KeyDown
        If e.KeyCode = Keys.Return Then
            txt翌年に繰り越して徴収する金額7.Text = Int(txt差引超過不足額7.Text) - Int(txt本年度最後の給与から徴収する金額7.Text)
        End If
    End Sub

    Private SW As Boolean
    ''' <summary>
    ''' This method draws the era heading onto whatever surface the paint event provides.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim fnt1 As New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Regular)
        ' The heading text is "平成" followed by the current year minus 1988, followed by Label241's
        ' text.
        Dim 年号 As String = "平成" & Year(Now) - 1988 & Label241.Text

        e.Graphics.DrawString(年号, fnt1, Brushes.Silver, 12, 25)
        ' The silver copy is drawn first, 4 pixels right and 4 pixels down, and the purple copy is
        ' then drawn over it. Reversing the order would hide the purple text under its shadow.
        e.Graphics.DrawString(年号, fnt1, Brushes.Purple, 8, 21)
        ' A new font is made and released on every paint, so no font outlives the call.
        fnt1.Dispose()
    End Sub

    ''' <summary>
    ''' Paint is raised whenever the panel needs redrawing, so the heading is redrawn each time.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    ''' <summary>
    ''' 11～20人目は、源泉徴収簿一覧の同じページから差引超過額又は不足額を写す。
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        ' Like Load, this handler lists employees in 整理番号 order, so the 11th to 20th rows here are
        ' the next page after Load's first ten.
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim da As New System.Data.OleDb.OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt_サービス実施者 As New DataTable()
        da.Fill(dt_サービス実施者)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()

        ' The same ten name boxes are reused, with index i - 10 placing the 11th employee in box
        ' 1.
        Dim txt_ As TextBox() = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim txt_差引超過不足額 As TextBox() = {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
        ' This array maps index 0 directly to txt_20_1, unlike the eleven-slot array in Load.
        Dim txt_20 As TextBox() = {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
        If dt_サービス実施者.Rows.Count > 10 Then
            ' With 15 employees, i runs from 10 to 14 and fills boxes 1 to 5.
            For i As Integer = 10 To Math.Min(dt_サービス実施者.Rows.Count, 20) - 1
                txt_(i - 10).Text = dt_サービス実施者(i)("氏名").ToString
                ' The ledger text is copied unchanged, with no Int or Val applied, and the other
                ' six amount columns are left as they are.
                txt_差引超過不足額(i - 10).Text = txt_20(i - 10).Text
            Next i
        Else
            ' With ten or fewer employees, only the name boxes are cleared. The amount boxes keep
            ' their values.
            MsgBox("11～20の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
            For i As Integer = 0 To 9
                txt_(i).Text = ""
            Next i
        End If
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' 保存は1～10人目の箱を扱うので、そのページを表示しているときだけ保存する
        If RadioButton1.Checked Then Call 保存()
        ' The form is closed before the next screen is shown. That next screen is the default
        ' instance of 年末調整の事務手順.
        Me.Close()
        年末調整の事務手順.Show()
    End Sub

End Class
