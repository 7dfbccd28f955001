' Builds a pay slip for one worker and one month when the form opens, taking the month text and
' worker number from the 登録 form. It joins 給与 with サービス実施者, reads the worker's 基本データ row and the
' matching health and pension premium-table rows, and writes each amount into a text box as "\ "
' plus a grouped whole number. Other forms are used through their default instances: 月別給与一覧表 is
' shown and hidden to set its month combo, and 基本データ's care-insurance checkbox decides the care
' premium. Two near-identical branches split on whether the worker number reads as 1: only the
' other branch first runs 登録.cmdFirst_Click, and only the branch for 1 derives base pay from
' hourly or daily rates. After display, gross pay, the premiums and the net and this-month pay are
' recomputed and overwrite the stored figures, and the 保護 button caption decides whether every
' field becomes read-only.
Imports System.Data.OleDb

Partial Public Class 給与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All work happens in this handler, so the values on 登録, 月別給与一覧表 and 基本データ at the moment this
    ''' form loads decide what the slip shows.
    ''' </summary>
    Private Sub 給与明細書_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the designer dataset's 給与 table through its table adapter; the amounts shown below
        ' come from separate OleDb queries, not from this dataset.
        Me.給与TableAdapter1.Fill(Me.給与計算体験版DBDataSet.給与)
        ' When 個人別給与一覧表 is not visible, 月別給与一覧表 is shown first, which runs its Load on first use,
        ' and its month combo then gets the last two characters of its 実施月 text; a text ending in
        ' "07" sets the combo to "07".
        If 個人別給与一覧表.Visible = False Then
            月別給与一覧表.Show()
            月別給与一覧表.cbo実施月.Text = Microsoft.VisualBasic.Right(月別給与一覧表.実施月.Text, 2)
        End If

        月別給与一覧表.Hide()

        ' Val reads the worker number typed on 登録, so an empty or non-numeric text gives 0 and
        ' also takes this first branch; only a text that Val reads as 1 reaches the Else branch.
        If Val(登録.txt実施者整理番号.Text) <> 1 Then

            登録.cmdFirst_Click(sender, e)
            ' 登録.cmdFirst_Click has just run, so the month and worker number bound below are
            ' whatever that handler leaves on 登録. The database path is fixed in the connection
            ' string.
            Dim CN As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' OleDb binds "?" placeholders by position, not by name, so the first parameter added
            ' filters 給与.実施年月 and the second filters WoID; swapping the AddWithValue calls would
            ' swap the filters.
            Dim DA As New OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 WHERE 給与.実施年月=? AND WoID=?", CN)
            ' The month is passed as the combo's raw text, so it must match the stored 実施年月 values
            ' exactly to find a row.
            DA.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
            DA.SelectCommand.Parameters.AddWithValue("@WoID", Val(登録.txt実施者整理番号.Text))
            Dim DT As New DataTable

            ' Fill opens the connection itself when it is closed and closes it afterwards, which
            ' is why CN is never opened explicitly here or for the later adapters.
            DA.Fill(DT)
            ' With no 給与 row for this month and worker nothing below runs, and every box keeps its
            ' designer text and ReadOnly setting.
            If DT.Rows.Count > 0 Then

                'サービス実施者
                Dim DA6 As New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", CN)
                ' Same positional binding; the worker number goes through Val, so a text such as
                ' "12a" binds as 12.
                DA6.SelectCommand.Parameters.AddWithValue("@整理番号", Val(登録.txt実施者整理番号.Text))
                Dim DT6 As New DataTable
                DA6.Fill(DT6)

                '基本データのレコード
                Dim DA7 As New OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ WHERE WOID=?", CN)
                ' 基本データ is keyed by WOID with the same worker number; only its first row is read
                ' below.
                DA7.SelectCommand.Parameters.AddWithValue("@WOID", Val(登録.txt実施者整理番号.Text))
                Dim DT7 As New DataTable
                DA7.Fill(DT7)

                ' Premium lookups, display, recalculation and the read-only sweep all sit inside
                ' this test, so without a 基本データ row no field is filled.
                If DT7.Rows.Count > 0 Then
                    '健康保険料額表
                    Dim DA10 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表 WHERE 標準報酬月額=" & Val(DT7(0)("健康保険標準報酬月額").ToString), CN)
                    ' The grade enters the SQL as literal text produced by Val, so a Null or empty
                    ' 健康保険標準報酬月額 becomes WHERE 標準報酬月額=0. Code below reads DT10(0) without checking
                    ' Count, so the table needs a row for that grade.
                    Dim DT10 As New DataTable
                    DA10.Fill(DT10)


                    '厚生年金保険料額表
                    Dim DA11 As New OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表 WHERE 標準報酬月額=" & Val(DT7(0)("厚生年金保険標準報酬月額").ToString), CN)
                    ' Same literal-text lookup against 厚生年金保険料額表 using the pension grade from
                    ' 基本データ.
                    Dim DT11 As New DataTable
                    DA11.Fill(DT11)


                    ' DT(0) is the single 給与 row for this worker and month, and it is the source
                    ' of every stored amount read below.
                    If DT.Rows.Count > 0 Then
                        ' Unlike the other amounts, base pay is converted straight from the column
                        ' text to Decimal rather than through Val, and this branch never falls
                        ' back to hourly or daily rates.
                        Dim 基本給 As Decimal
                        基本給 = DT(0)("基本給").ToString
                        ' The amounts below are read with Val, which returns 0 for a Null or empty
                        ' column (its ToString is an empty string) and stops at the first
                        ' character it cannot read, so a text like "1,000" gives 1.
                        Dim 賞与 As Decimal
                        Dim 時間外手当 As Decimal
                        Dim 時間外手当切捨 As Decimal
                        Dim ccc As Decimal
                        Dim ddd As Decimal
                        Dim eee As Decimal
                        Dim fff As Decimal
                        Dim 課税交通費 As Decimal
                        Dim 非課税交通費 As Decimal
                        Dim 非課税その他 As Decimal
                        Dim 非課税額 As Decimal
                        Dim 総支給額 As Decimal
                        Dim 健康保険料 As Decimal
                        Dim 介護保険料 As Decimal
                        Dim 厚生年金 As Decimal
                        Dim 雇用保険 As Decimal
                        Dim 社会保険料 As Decimal
                        Dim 課税対象額 As Decimal
                        Dim 所得税 As Decimal
                        Dim 住民税 As Decimal
                        Dim 総控除額 As Decimal
                        Dim 社会保険料調整額 As Decimal
                        Dim 積立金 As Decimal
                        Dim 税還付 As Decimal
                        Dim 年調不足額 As Decimal
                        Dim 差引支給額 As Decimal

                        賞与 = Val(DT(0)("賞与").ToString)
                        時間外手当 = Val(DT(0)("時間外手当").ToString)
                        時間外手当切捨 = Math.Truncate(時間外手当)
                        Dim 家族手当 As Decimal
                        Dim 業務手当 As Decimal
                        Dim 役職手当 As Decimal
                        Dim 皆勤手当 As Decimal

                        家族手当 = Val(DT(0)("家族手当").ToString)
                        業務手当 = Val(DT(0)("業務手当").ToString)
                        役職手当 = Val(DT(0)("役職手当").ToString)
                        皆勤手当 = Val(DT(0)("皆勤手当").ToString)

                        ' ccc to fff are read and shown like the named allowances, but none of
                        ' them, nor 賞与, enters the recomputed gross further down.
                        ccc = Val(DT(0)("ccc").ToString)
                        ddd = Val(DT(0)("ddd").ToString)
                        eee = Val(DT(0)("eee").ToString)
                        fff = Val(DT(0)("fff").ToString)

                        課税交通費 = Int(Val(DT(0)("課税分交通費").ToString) / 10) * 10
                        非課税交通費 = Int(Val(DT(0)("非課税分交通費").ToString) / 10) * 10
                        非課税その他 = Val(DT(0)("その他の非課税分").ToString)
                        非課税額 = Val(DT(0)("非課税分賃金額の合計").ToString)
                        総支給額 = Val(DT(0)("総支給額").ToString)
                        健康保険料 = Val(DT(0)("健康保険料").ToString)
                        介護保険料 = Val(DT(0)("介護保険料").ToString)
                        厚生年金 = Val(DT(0)("厚生年金保険料").ToString)
                        雇用保険 = Val(DT(0)("雇用保険料").ToString)
                        社会保険料 = Val(DT(0)("社会保険料控除額の合計").ToString)
                        課税対象額 = Val(DT(0)("課税対象額").ToString)
                        所得税 = Val(DT(0)("源泉所得税").ToString)
                        住民税 = Val(DT(0)("住民税第２回目以降").ToString)
                        総控除額 = Val(DT(0)("総控除額").ToString)
                        社会保険料調整額 = Val(DT(0)("社会保険料調整額").ToString)
                        積立金 = Val(DT(0)("積立金").ToString)
                        税還付 = Val(DT(0)("税還付").ToString)
                        年調不足額 = Val(DT(0)("年末調整不足額").ToString)
                        差引支給額 = Val(DT(0)("差引支給額").ToString)


                        ' Money fields are shown as a backslash prefix plus the value in "#,##0",
                        ' which adds group separators and rounds to a whole number, so 1234.5
                        ' shows as "\ 1,235".
                        txt支給年月.Text = DT(0)("給与.実施年月").ToString
                        txt所属コード.Text = DT(0)("所属コード").ToString
                        txt社員コード.Text = DT(0)("WoID").ToString
                        txt氏名.Text = DT(0)("氏名").ToString
                        txt基本給.Text = "\ " & 基本給.ToString("#,##0")
                        txt賞与.Text = "\ " & 賞与.ToString("#,##0")
                        txt時間外手当.Text = "\ " & 時間外手当.ToString("#,##0")
                        txt家族手当.Text = "\ " & 家族手当.ToString("#,##0")
                        txt業務手当.Text = "\ " & 業務手当.ToString("#,##0")
                        txt役職手当.Text = "\ " & 役職手当.ToString("#,##0")
                        txt皆勤手当.Text = "\ " & 皆勤手当.ToString("#,##0")
                        txtccc.Text = "\ " & ccc.ToString("#,##0")
                        txtddd.Text = "\ " & ddd.ToString("#,##0")
                        txteee.Text = "\ " & eee.ToString("#,##0")
                        txtfff.Text = "\ " & fff.ToString("#,##0")
                        txt課税分交通費.Text = "\ " & 課税交通費.ToString("#,##0")
                        txt非課税分交通費.Text = "\ " & 非課税交通費.ToString("#,##0")
                        txtその他非課税分.Text = "\ " & 非課税その他.ToString("#,##0")
                        txt非課税額計.Text = "\ " & 非課税額.ToString("#,##0")
                        ' The stored 総支給額 shown here is replaced a few steps later by a recomputed
                        ' sum.
                        txt総支給額.Text = "\ " & 総支給額.ToString("#,##0")
                        ' The stored health premium, and the care premium when the 基本データ checkbox
                        ' is ticked, are also overwritten further down.
                        txt健康保険料.Text = "\ " & 健康保険料.ToString("#,##0")
                        txt介護保険料.Text = "\ " & 介護保険料.ToString("#,##0")
                        txt厚生年金保険料.Text = "\ " & 厚生年金.ToString("#,##0")
                        txt雇用保険料.Text = "\ " & 雇用保険.ToString("#,##0")
                        txt社会保険料合計.Text = "\ " & 社会保険料.ToString("#,##0")
                        txt課税対象額.Text = "\ " & 課税対象額.ToString("#,##0")
                        txt所得税.Text = "\ " & 所得税.ToString("#,##0")
                        txt住民税.Text = "\ " & 住民税.ToString("#,##0")
                        ' The stored total deductions stay as displayed; this text is the only
                        ' deduction figure that the net pay calculation below subtracts.
                        txt総控除額.Text = "\ " & 総控除額.ToString("#,##0")
                        txt社会保険料調整.Text = "\ " & 社会保険料調整額.ToString("#,##0")
                        txt積立金.Text = "\ " & 積立金.ToString("#,##0")
                        txt税還付.Text = "\ " & 税還付.ToString("#,##0")
                        txt年調不足分.Text = "\ " & 年調不足額.ToString("#,##0")
                        txt差引支給額.Text = "\ " & 差引支給額.ToString("#,##0")
                        ' Day and hour counts are copied unformatted, so a Null column shows as an
                        ' empty box.
                        txt就業日数.Text = DT(0)("就業日数").ToString
                        txt出勤日数.Text = DT(0)("出勤日数").ToString
                        txt有給日数.Text = DT(0)("有給休暇日数").ToString
                        txt特別日数.Text = DT(0)("特別日数").ToString
                        txt欠勤日数.Text = DT(0)("欠勤日数").ToString
                        txt遅刻日数.Text = DT(0)("遅刻日数").ToString
                        txt出勤時間.Text = DT(0)("出勤時間").ToString
                        txt残業時間.Text = DT(0)("残業時間").ToString
                        txt深夜残業時間.Text = DT(0)("深夜残業時間").ToString
                        txt休日出勤時間.Text = DT(0)("休日出勤時間").ToString

                        ' Adds base pay, overtime, the four named allowances and the taxable fare
                        ' as Doubles from Val; storing into Long rounds any fraction to the
                        ' nearest whole number, halves to even. The fare is taken in full here,
                        ' without the rounding to tens used for display, so 200,000 + 30,000 +
                        ' 10,000 + a fare of 12,345 gives 252,345.
                        Dim 課税支給合計 As Long
                        課税支給合計 = Val(DT(0)("基本給").ToString) + Val(DT(0)("時間外手当").ToString) + Val(DT(0)("家族手当").ToString) + Val(DT(0)("業務手当").ToString) + Val(DT(0)("役職手当").ToString) + Val(DT(0)("皆勤手当").ToString) + Val(DT(0)("課税分交通費").ToString)
                        ' Int(x / 10) * 10 drops the ones digit, and because Int rounds toward
                        ' negative infinity, 12,345 gives 1,234.5, then 1,234, then 12,340, while
                        ' -15 gives -20. Only the non-taxable fare is rounded; その他の非課税分 is added
                        ' as stored.
                        Dim 非課税支給合計 As Long
                        非課税支給合計 = Int(Val(DT(0)("非課税分交通費").ToString) / 10) * 10 + Val(DT(0)("その他の非課税分").ToString)
                        ' Adds the health-table share column, 1% of the health grade (× 10 / 1000,
                        ' so 300,000 gives 3,000), and the pension, employment and adjustment
                        ' amounts from the 給与 row. IsDBNull receives the ToString text, a String,
                        ' so it returns False and Val of the grade is used, which turns Null into
                        ' 0.
                        Dim 社会保険料計 As Long
                        社会保険料計 = Val(DT10(0)("介護保険第2号被保険者非該当被保険者負担分").ToString) + Val(IIf(IsDBNull(DT7(0)("健康保険標準報酬月額").ToString), 0, Val(DT7(0)("健康保険標準報酬月額").ToString)) * 10 / 1000) + Val(DT(0)("厚生年金保険料").ToString) + Val(DT(0)("雇用保険料").ToString) + Val(DT(0)("社会保険料調整額").ToString)
                        ' Sums withholding tax, resident tax and savings from the 給与 row into a
                        ' Long.
                        Dim 税等控除計 As Long
                        税等控除計 = Val(DT(0)("源泉所得税").ToString) + Val(DT(0)("住民税第２回目以降").ToString) + Val(DT(0)("積立金").ToString)

                        ' The Long sum reaches Text through an implicit string conversion, is read
                        ' back with CDec and formatted; 252,345 taxable plus 12,340 non-taxable
                        ' shows "\ 264,685", replacing the stored gross.
                        txt総支給額.Text = 課税支給合計 + 非課税支給合計
                        Dim ii As Decimal
                        ii = CDec(txt総支給額.Text)
                        txt総支給額.Text = "\ " & ii.ToString("#,##0")

                        '健康保険料・介護保険料
                        If Val(DT7(0)("健康保険標準報酬月額").ToString) > 0 Then
                            ' For a positive health grade the premium comes straight from the
                            ' matching health-table row's column; a grade of 0 or less shows 0
                            ' instead.
                            txt健康保険料.Text = DT10(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                        Else
                            txt健康保険料.Text = 0
                        End If

                        ' CDec must parse the text just set, so the table column has to hold a
                        ' number; the result is then formatted like the other money fields.
                        Dim jj As Decimal
                        jj = CDec(txt健康保険料.Text)
                        txt健康保険料.Text = "\ " & jj.ToString("#,##0")

                        ' The checkbox is read from 基本データ's default instance as it stands now;
                        ' when ticked, the care premium becomes 1% of the health grade, e.g.
                        ' 280,000 × 10 / 1000 = 2,800, and otherwise the stored 介護保険料 shown
                        ' earlier remains.
                        If 基本データ.chk介護保険該当.Checked Then
                            txt介護保険料.Text = IIf(IsDBNull(DT7(0)("健康保険標準報酬月額").ToString), 0, Val(DT7(0)("健康保険標準報酬月額").ToString)) * 10 / 1000
                            Dim kk As Decimal
                            kk = CDec(txt介護保険料.Text)
                            txt介護保険料.Text = "\ " & kk.ToString("#,##0")

                        End If
                        ' Net pay is the recomputed gross minus the stored total deductions. Both
                        ' texts already carry the "\ " prefix and separators, so Int depends on
                        ' VB's string-to-number conversion accepting that text; 264,685 and 45,000
                        ' give 219,685.
                        txt差引支給額.Text = Int(txt総支給額.Text) - Int(txt総控除額.Text)

                        Dim li As Decimal
                        li = CDec(txt差引支給額.Text)
                        Me.txt差引支給額.Text = "\ " & li.ToString("#,##0")

                        ' This-month pay repeats the same subtraction, so it always equals the net
                        ' pay shown in txt差引支給額.
                        Me.txt当月支給額.Text = Int(txt総支給額.Text) - Int(txt総控除額.Text)

                        Dim mi As Decimal
                        mi = CDec(txt当月支給額.Text)
                        Me.txt当月支給額.Text = "\ " & mi.ToString("#,##0")

                    End If

                    ' The caption is compared exactly, full-width space included; when it matches,
                    ' every field on the slip becomes read-only, and otherwise the boxes keep
                    ' their current ReadOnly settings.
                    If cmd保護.Text = "保　護" Then
                        Me.txt支給年月.ReadOnly = True
                        Me.txt所属コード.ReadOnly = True
                        Me.txt社員コード.ReadOnly = True
                        Me.txt氏名.ReadOnly = True
                        Me.txt基本給.ReadOnly = True
                        Me.txt賞与.ReadOnly = True
                        Me.txt時間外手当.ReadOnly = True
                        Me.txt家族手当.ReadOnly = True
                        Me.txt業務手当.ReadOnly = True
                        Me.txt役職手当.ReadOnly = True
                        Me.txt皆勤手当.ReadOnly = True
                        Me.txtccc.ReadOnly = True
                        Me.txtddd.ReadOnly = True
                        Me.txteee.ReadOnly = True
                        Me.txtfff.ReadOnly = True
                        Me.txt課税分交通費.ReadOnly = True
                        Me.txt非課税分交通費.ReadOnly = True
                        Me.txtその他非課税分.ReadOnly = True
                        Me.txt非課税額計.ReadOnly = True
                        Me.txt総支給額.ReadOnly = True
                        Me.txt健康保険料.ReadOnly = True
                        Me.txt介護保険料.ReadOnly = True
                        Me.txt厚生年金保険料.ReadOnly = True
                        Me.txt雇用保険料.ReadOnly = True
                        Me.txt社会保険料合計.ReadOnly = True
                        Me.txt課税対象額.ReadOnly = True
                        Me.txt所得税.ReadOnly = True
                        Me.txt住民税.ReadOnly = True
                        Me.txt総控除額.ReadOnly = True
                        Me.txt社会保険料調整.ReadOnly = True
                        Me.txt積立金.ReadOnly = True
                        Me.txt税還付.ReadOnly = True
                        Me.txt年調不足分.ReadOnly = True
                        Me.txt差引支給額.ReadOnly = True
                        Me.txt就業日数.ReadOnly = True
                        Me.txt出勤日数.ReadOnly = True
                        Me.txt有給日数.ReadOnly = True
                        Me.txt特別日数.ReadOnly = True
                        Me.txt欠勤日数.ReadOnly = True
                        Me.txt遅刻日数.ReadOnly = True
                        Me.txt出勤時間.ReadOnly = True
                        Me.txt残業時間.ReadOnly = True
                        Me.txt深夜残業時間.ReadOnly = True
                        Me.txt休日出勤時間.ReadOnly = True
                        Me.txt時間外手当.ReadOnly = True
                        Me.txt総支給額.ReadOnly = True
                        Me.txt健康保険料.ReadOnly = True
                        Me.txt介護保険料.ReadOnly = True
                        Me.txt差引支給額.ReadOnly = True
                        Me.txt当月支給額.ReadOnly = True

                    End If
                End If
            End If
        Else
            ' Reached only when the worker number reads as 1; the same queries run with 登録's
            ' current values, without calling cmdFirst_Click first.
            Dim CN As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' Same positional binding as the first branch: month first, then worker number.
            Dim DA As New OleDbDataAdapter("SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 WHERE 給与.実施年月=? AND WoID=?", CN)
            DA.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
            DA.SelectCommand.Parameters.AddWithValue("@WoID", Val(登録.txt実施者整理番号.Text))
            Dim DT As New DataTable

            DA.Fill(DT)
            ' As before, no matching 給与 row leaves every box untouched.
            If DT.Rows.Count > 0 Then

                'サービス実施者
                Dim DA6 As New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", CN)
                DA6.SelectCommand.Parameters.AddWithValue("@整理番号", Val(登録.txt実施者整理番号.Text))
                Dim DT6 As New DataTable
                DA6.Fill(DT6)

                '基本データ
                Dim DA7 As New OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ WHERE WOID=?", CN)
                ' Only the first 基本データ row for this worker is used.
                DA7.SelectCommand.Parameters.AddWithValue("@WOID", Val(登録.txt実施者整理番号.Text))
                Dim DT7 As New DataTable
                DA7.Fill(DT7)

                ' Lookups, display, recalculation and protection again all require a 基本データ row.
                If DT7.Rows.Count > 0 Then

                    '健康保険料額表
                    Dim DA10 As New OleDbDataAdapter("SELECT * FROM 健康保険料額表 WHERE 標準報酬月額=" & Val(DT7(0)("健康保険標準報酬月額").ToString), CN)
                    ' DT10 must contain a row for the grade, since DT10(0) is read below without
                    ' checking Count.
                    Dim DT10 As New DataTable
                    DA10.Fill(DT10)

                    '厚生年金保険料額表
                    Dim DA11 As New OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表 WHERE 標準報酬月額=" & Val(DT7(0)("厚生年金保険標準報酬月額").ToString), CN)
                    Dim DT11 As New DataTable
                    ' The pension-table row is fetched the same way as in the first branch.
                    DA11.Fill(DT11)

                    If DT.Rows.Count > 0 Then
                        ' This branch derives 基本給. A positive monthly 基本給 wins, else 時給 × 出勤時間,
                        ' else 日給 × 出勤日数, else 0. For example, 基本給 0, 時給 1,000 and 出勤時間 160.5 give
                        ' 1,000 × 160 = 160,000, since Int drops the fraction. IIf evaluates every
                        ' argument; Val reads a column left Null (as 基本データ's save leaves 出勤時間) as 0.
                        Dim 基本給 As Decimal
                        基本給 = IIf(Int(Val(DT(0)("基本給").ToString)) > 0, Int(Val(DT(0)("基本給").ToString)), IIf(Int(Val(DT(0)("時給").ToString)) > 0, Int(Val(DT(0)("時給").ToString)) * Int(Val(DT(0)("出勤時間").ToString)), IIf(Int(Val(DT(0)("日給").ToString)) > 0, Int(Val(DT(0)("日給").ToString)) * Int(Val(DT(0)("出勤日数").ToString)), 0)))
                        Dim 賞与 As Decimal
                        Dim 時間外手当 As Decimal
                        Dim 時間外手当切捨 As Decimal
                        Dim ccc As Decimal
                        Dim ddd As Decimal
                        Dim eee As Decimal
                        Dim fff As Decimal
                        Dim 課税交通費 As Decimal
                        Dim 非課税交通費 As Decimal
                        Dim 非課税その他 As Decimal
                        Dim 非課税額 As Decimal
                        Dim 総支給額 As Decimal
                        Dim 健康保険料 As Decimal
                        Dim 介護保険料 As Decimal
                        Dim 厚生年金 As Decimal
                        Dim 雇用保険 As Decimal
                        Dim 社会保険料 As Decimal
                        Dim 課税対象額 As Decimal
                        Dim 所得税 As Decimal
                        Dim 住民税 As Decimal
                        Dim 総控除額 As Decimal
                        Dim 社会保険料調整額 As Decimal
                        Dim 積立金 As Decimal
                        Dim 税還付 As Decimal
                        Dim 年調不足額 As Decimal
                        Dim 差引支給額 As Decimal

                        賞与 = Val(DT(0)("賞与").ToString)
                        時間外手当 = Val(DT(0)("時間外手当").ToString)
                        時間外手当切捨 = Math.Truncate(時間外手当)
                        Dim 家族手当 As Decimal
                        Dim 業務手当 As Decimal
                        Dim 役職手当 As Decimal
                        Dim 皆勤手当 As Decimal

                        家族手当 = Val(DT(0)("家族手当").ToString)
                        業務手当 = Val(DT(0)("業務手当").ToString)
                        役職手当 = Val(DT(0)("役職手当").ToString)
                        皆勤手当 = Val(DT(0)("皆勤手当").ToString)

                        ccc = Val(DT(0)("ccc").ToString)
                        ddd = Val(DT(0)("ddd").ToString)
                        eee = Val(DT(0)("eee").ToString)
                        fff = Val(DT(0)("fff").ToString)

                        課税交通費 = Int(Val(DT(0)("課税分交通費").ToString) / 10) * 10
                        非課税交通費 = Int(Val(DT(0)("非課税分交通費").ToString) / 10) * 10
                        非課税その他 = Val(DT(0)("その他の非課税分").ToString)
                        非課税額 = Val(DT(0)("非課税分賃金額の合計").ToString)
                        総支給額 = Val(DT(0)("総支給額").ToString)
                        健康保険料 = Val(DT(0)("健康保険料").ToString)
                        介護保険料 = Val(DT(0)("介護保険料").ToString)
                        厚生年金 = Val(DT(0)("厚生年金保険料").ToString)
                        雇用保険 = Val(DT(0)("雇用保険料").ToString)
                        社会保険料 = Val(DT(0)("社会保険料控除額の合計").ToString)
                        課税対象額 = Val(DT(0)("課税対象額").ToString)
                        所得税 = Val(DT(0)("源泉所得税").ToString)
                        住民税 = Val(DT(0)("住民税第２回目以降").ToString)
                        総控除額 = Val(DT(0)("総控除額").ToString)
                        社会保険料調整額 = Val(DT(0)("社会保険料調整額").ToString)
                        積立金 = Val(DT(0)("積立金").ToString)
                        税還付 = Val(DT(0)("税還付").ToString)
                        年調不足額 = Val(DT(0)("年末調整不足額").ToString)
                        差引支給額 = Val(DT(0)("差引支給額").ToString)

                        ' From here the display matches the first branch, except that txt基本給 shows
                        ' the derived base pay.
                        txt支給年月.Text = DT(0)("給与.実施年月").ToString
                        txt所属コード.Text = DT(0)("所属コード").ToString
                        txt社員コード.Text = DT(0)("WoID").ToString
                        txt氏名.Text = DT(0)("氏名").ToString
                        txt基本給.Text = "\ " & 基本給.ToString("#,##0")
                        txt賞与.Text = "\ " & 賞与.ToString("#,##0")
                        txt時間外手当.Text = "\ " & 時間外手当.ToString("#,##0")
                        txt家族手当.Text = "\ " & 家族手当.ToString("#,##0")
                        txt業務手当.Text = "\ " & 業務手当.ToString("#,##0")
                        txt役職手当.Text = "\ " & 役職手当.ToString("#,##0")
                        txt皆勤手当.Text = "\ " & 皆勤手当.ToString("#,##0")
                        txtccc.Text = "\ " & ccc.ToString("#,##0")
                        txtddd.Text = "\ " & ddd.ToString("#,##0")
                        txteee.Text = "\ " & eee.ToString("#,##0")
                        txtfff.Text = "\ " & fff.ToString("#,##0")
                        txt課税分交通費.Text = "\ " & 課税交通費.ToString("#,##0")
                        txt非課税分交通費.Text = "\ " & 非課税交通費.ToString("#,##0")
                        txtその他非課税分.Text = "\ " & 非課税その他.ToString("#,##0")
                        txt非課税額計.Text = "\ " & 非課税額.ToString("#,##0")
                        txt総支給額.Text = "\ " & 総支給額.ToString("#,##0")
                        txt健康保険料.Text = "\ " & 健康保険料.ToString("#,##0")
                        txt介護保険料.Text = "\ " & 介護保険料.ToString("#,##0")
                        txt厚生年金保険料.Text = "\ " & 厚生年金.ToString("#,##0")
                        txt雇用保険料.Text = "\ " & 雇用保険.ToString("#,##0")
                        txt社会保険料合計.Text = "\ " & 社会保険料.ToString("#,##0")
                        txt課税対象額.Text = "\ " & 課税対象額.ToString("#,##0")
                        txt所得税.Text = "\ " & 所得税.ToString("#,##0")
                        txt住民税.Text = "\ " & 住民税.ToString("#,##0")
                        txt総控除額.Text = "\ " & 総控除額.ToString("#,##0")
                        txt社会保険料調整.Text = "\ " & 社会保険料調整額.ToString("#,##0")
                        txt積立金.Text = "\ " & 積立金.ToString("#,##0")
                        txt税還付.Text = "\ " & 税還付.ToString("#,##0")
                        txt年調不足分.Text = "\ " & 年調不足額.ToString("#,##0")
                        txt差引支給額.Text = "\ " & 差引支給額.ToString("#,##0")
                        txt就業日数.Text = DT(0)("就業日数").ToString
                        txt出勤日数.Text = DT(0)("出勤日数").ToString
                        txt有給日数.Text = DT(0)("有給休暇日数").ToString
                        txt特別日数.Text = DT(0)("特別日数").ToString
                        txt欠勤日数.Text = DT(0)("欠勤日数").ToString
                        txt遅刻日数.Text = DT(0)("遅刻日数").ToString
                        txt出勤時間.Text = DT(0)("出勤時間").ToString
                        txt残業時間.Text = DT(0)("残業時間").ToString
                        txt深夜残業時間.Text = DT(0)("深夜残業時間").ToString
                        txt休日出勤時間.Text = DT(0)("休日出勤時間").ToString

                        ' Unlike the first branch, taxable gross starts from Int of the formatted
                        ' txt基本給 text, so the derived base pay is included, provided "\ 160,000"
                        ' converts back to 160,000. CLng then rounds the Double sum; 160,000 +
                        ' 20,000 overtime + 5,000 fare gives 185,000 when the other columns are 0.
                        Dim 課税支給合計 As Long
                        課税支給合計 = CLng(Int(txt基本給.Text) + Val(DT(0)("時間外手当").ToString) + Val(DT(0)("家族手当").ToString) + Val(DT(0)("業務手当").ToString) + Val(DT(0)("役職手当").ToString) + Val(DT(0)("皆勤手当").ToString) + Val(DT(0)("課税分交通費").ToString))
                        ' The non-taxable fare is rounded down to tens and その他の非課税分 added as
                        ' stored, as in the first branch.
                        Dim 非課税支給合計 As Long
                        非課税支給合計 = Int(Val(DT(0)("非課税分交通費").ToString) / 10) * 10 + Val(DT(0)("その他の非課税分").ToString)
                        Dim 社会保険料計 As Long
                        社会保険料計 = Val(DT10(0)("介護保険第2号被保険者非該当被保険者負担分").ToString) + Val(IIf(IsDBNull(DT7(0)("健康保険標準報酬月額").ToString), 0, Val(DT7(0)("健康保険標準報酬月額").ToString)) * 10 / 1000) + Val(DT(0)("厚生年金保険料").ToString) + Val(DT(0)("雇用保険料").ToString) + Val(DT(0)("社会保険料調整額").ToString)
                        Dim 税等控除計 As Long
                        税等控除計 = Val(DT(0)("源泉所得税").ToString) + Val(DT(0)("住民税第２回目以降").ToString) + Val(DT(0)("積立金").ToString)


                        ' Same round trip through text and CDec; the recomputed gross replaces the
                        ' stored 総支給額 shown above.
                        txt総支給額.Text = 課税支給合計 + 非課税支給合計
                        Dim ii As Decimal
                        ii = CDec(txt総支給額.Text)
                        txt総支給額.Text = "\ " & ii.ToString("#,##0")


                        '健康保険料・介護保険料
                        If Val(DT7(0)("健康保険標準報酬月額").ToString) > 0 Then
                            ' Health premium from the table row when the grade is positive, else
                            ' 0.
                            txt健康保険料.Text = DT10(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                        Else
                            txt健康保険料.Text = 0
                        End If

                        Dim jj As Decimal
                        jj = CDec(txt健康保険料.Text)
                        txt健康保険料.Text = "\ " & jj.ToString("#,##0")

                        ' Same 基本データ checkbox rule: 1% of the health grade when ticked, the stored
                        ' value otherwise.
                        If 基本データ.chk介護保険該当.Checked Then
                            txt介護保険料.Text = IIf(IsDBNull(DT7(0)("健康保険標準報酬月額").ToString), 0, Val(DT7(0)("健康保険標準報酬月額").ToString)) * 10 / 1000

                            Dim kk As Decimal
                            kk = CDec(txt介護保険料.Text)
                            txt介護保険料.Text = "\ " & kk.ToString("#,##0")
                        End If

                        ' Net and this-month pay are again recomputed gross minus the stored total
                        ' deductions, so both boxes show the same figure.
                        txt差引支給額.Text = Int(txt総支給額.Text) - Int(txt総控除額.Text)

                        Dim li As Decimal
                        li = CDec(txt差引支給額.Text)
                        txt差引支給額.Text = "\ " & li.ToString("#,##0")

                        txt当月支給額.Text = Int(txt総支給額.Text) - Int(txt総控除額.Text)
                        Dim mi As Decimal
                        mi = CDec(txt当月支給額.Text)
                        txt当月支給額.Text = "\ " & mi.ToString("#,##0")

                    End If

                    ' Same exact caption test and read-only sweep as the first branch.
                    If cmd保護.Text = "保　護" Then
                        Me.txt支給年月.ReadOnly = True
                        Me.txt所属コード.ReadOnly = True
                        Me.txt社員コード.ReadOnly = True
                        Me.txt氏名.ReadOnly = True
                        Me.txt基本給.ReadOnly = True
                        Me.txt賞与.ReadOnly = True
                        Me.txt時間外手当.ReadOnly = True
                        Me.txt家族手当.ReadOnly = True
                        Me.txt業務手当.ReadOnly = True
                        Me.txt役職手当.ReadOnly = True
                        Me.txt皆勤手当.ReadOnly = True
                        Me.txtccc.ReadOnly = True
                        Me.txtddd.ReadOnly = True
                        Me.txteee.ReadOnly = True
                        Me.txtfff.ReadOnly = True
                        Me.txt課税分交通費.ReadOnly = True
                        Me.txt非課税分交通費.ReadOnly = True
                        Me.txtその他非課税分.ReadOnly = True
                        Me.txt非課税額計.ReadOnly = True
                        Me.txt総支給額.ReadOnly = True
                        Me.txt健康保険料.ReadOnly = True
                        Me.txt介護保険料.ReadOnly = True
                        Me.txt厚生年金保険料.ReadOnly = True
                        Me.txt雇用保険料.ReadOnly = True
                        Me.txt社会保険料合計.ReadOnly = True
                        Me.txt課税対象額.ReadOnly = True
                        Me.txt所得税.ReadOnly = True
                        Me.txt住民税.ReadOnly = True
                        Me.txt総控除額.ReadOnly = True
                        Me.txt社会保険料調整.ReadOnly = True
                        Me.txt積立金.ReadOnly = True
                        Me.txt税還付.ReadOnly = True
                        Me.txt年調不足分.ReadOnly = True
                        Me.txt差引支給額.ReadOnly = True
                        Me.txt就業日数.ReadOnly = True
                        Me.txt出勤日数.ReadOnly = True
                        Me.txt有給日数.ReadOnly = True
                        Me.txt特別日数.ReadOnly = True
                        Me.txt欠勤日数.ReadOnly = True
                        Me.txt遅刻日数.ReadOnly = True
                        Me.txt出勤時間.ReadOnly = True
                        Me.txt残業時間.ReadOnly = True
                        Me.txt深夜残業時間.ReadOnly = True
                        Me.txt休日出勤時間.ReadOnly = True
                        Me.txt時間外手当.ReadOnly = True
                        Me.txt総支給額.ReadOnly = True
                        Me.txt健康保険料.ReadOnly = True
                        Me.txt介護保険料.ReadOnly = True
                        Me.txt差引支給額.ReadOnly = True
                        Me.txt当月支給額.ReadOnly = True
                    End If

                End If
            End If
        End If
    End Sub

End Class
