' Loads one employee's bonus record for a chosen pay month from an OLE DB database into the form's
' text boxes and formats the money fields for display. Both navigation handlers first fill a table
' with the month's bonus rows, joined with サービス実施者 for 氏名, to find the highest WoID. They then run
' a second query for the row to show. The form's boxes are the shared state: WoID holds the
' current position between clicks. Each handler writes raw field values first, derives 差引支給額 from
' them, and only then rewrites the money boxes with a prefix and digit grouping.
Imports System.Data.OleDb

Partial Public Class 賞与明細書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After a record is shown, each of these money boxes holds text like "\ 12,345". Code that
    ''' reads them back as numbers must strip the prefix and separators first, because Val on such
    ''' text returns 0.
    ''' </summary>
    Friend WithEvents 賞与 As System.Windows.Forms.TextBox
    Friend WithEvents その他の非課税分 As System.Windows.Forms.TextBox
    Friend WithEvents 非課税分賃金額の合計 As System.Windows.Forms.TextBox
    Friend WithEvents 総支給額 As System.Windows.Forms.TextBox
    Friend WithEvents 社会保険料合計 As System.Windows.Forms.TextBox
    Friend WithEvents 雇用保険料 As System.Windows.Forms.TextBox
    Friend WithEvents 所得税 As System.Windows.Forms.TextBox
    Friend WithEvents 厚生年金保険料 As System.Windows.Forms.TextBox
    Friend WithEvents 課税対象額 As System.Windows.Forms.TextBox
    Friend WithEvents 健康保険料 As System.Windows.Forms.TextBox
    Friend WithEvents 住民税 As System.Windows.Forms.TextBox
    Friend WithEvents 総控除額 As System.Windows.Forms.TextBox
    Friend WithEvents 介護保険料 As System.Windows.Forms.TextBox
    Friend WithEvents 税還付 As System.Windows.Forms.TextBox
    Friend WithEvents 社会保険料調整額 As System.Windows.Forms.TextBox
    Friend WithEvents 年末調整不足額 As System.Windows.Forms.TextBox
    Friend WithEvents 差引支給額 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shows the next employee's bonus statement for the pay month typed in 支給年月. Employees are
    ''' found as the next higher WoID among the month's rows.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim GenDB As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Rows whose WoID has no matching 整理番号 in サービス実施者 drop out of the inner join, so they
        ' never count toward the maximum and are never shown.
        Dim DA As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=?", GenDB)
        Dim CmD As OleDbDataAdapter
        Dim genDT As New DataTable
        Dim genDT2 As DataTable

        Dim SiID As Integer
        Dim total_zi As Decimal
        Dim total_kg As Decimal
        Dim total_hg As Decimal
        Dim total_sub As Decimal
        Dim total_kh As Decimal
        Dim total_k As Decimal
        Dim total_n As Decimal
        Dim total_y As Decimal
        Dim total_sj As Decimal
        Dim total_kz As Decimal
        Dim total_em As Decimal
        Dim total_ye As Decimal
        Dim teisj As Decimal
        Dim teisk As Decimal
        Dim sos As Decimal
        Dim teirei As Decimal
        Dim kzz As Decimal
        Dim kznozz As Decimal

        ' The month is bound as a parameter exactly as typed, and the same value is bound again
        ' for the second query.
        DA.SelectCommand.Parameters.AddWithValue("支給年月", Me.支給年月.Text)
        ' Fill opens and closes the connection itself, so GenDB is never opened here. This first
        ' query is used only to find the month's highest WoID.
        DA.Fill(genDT)
        ' The current position comes from the WoID box itself, so text that cannot be converted to
        ' a number makes this line throw before any row is read.
        SiID = Me.WoID.Text
        SiID = SiID + 1
        ' The step stops at the highest WoID instead of wrapping. For example, with a highest
        ' WoID of 5, WoID 5 becomes 6 and is held at 5. With no rows for the month, WoID becomes 0.
        Dim maxID As Integer = 0
        ' Compute works over the already filled table, so the maximum is found without another
        ' round trip to the database.
        If genDT.Rows.Count() > 0 Then maxID = CInt(genDT.Compute("MAX(WoID)", ""))
        If SiID > maxID Then
            SiID = maxID
        End If
        Me.WoID.Text = SiID
        ' Ascending order with >= makes row 0 the lowest WoID at or above the step, so gaps are
        ' skipped. For example, with WoIDs 2, 5 and 9 and the box at 2, the step gives 3 and row 0
        ' is WoID 5. When the step was held at the maximum, the same employee is shown again.
        CmD = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? AND WOID>=" & Me.WoID.Text & " ORDER BY 賞与.WoID", GenDB)
        CmD.SelectCommand.Parameters.AddWithValue("支給年月", Me.支給年月.Text)
        genDT2 = New DataTable
        CmD.Fill(genDT2)
        ' No row matches only when the month has none; every box then keeps its previous text,
        ' except WoID, which was already overwritten above.
        If genDT2.Rows.Count > 0 Then
            ' Only row 0 is used. Writing WoID back from the row leaves the box holding the
            ' employee actually shown, which is where the next click steps from.
            Me.支給年月.Text = genDT2(0)("支給年月").ToString()
            Me.所属コード.Text = genDT2(0)("所属コード").ToString()
            Me.WoID.Text = genDT2(0)("WoID").ToString()
            Me.氏名.Text = genDT2(0)("氏名").ToString()
            Me.賞与.Text = genDT2(0)("賞与額").ToString()
            Me.その他の非課税分.Text = genDT2(0)("その他の非課税分").ToString()
            Me.非課税分賃金額の合計.Text = genDT2(0)("非課税額計").ToString()
            Me.総支給額.Text = genDT2(0)("総支給額").ToString()
            Me.健康保険料.Text = genDT2(0)("健康保険料").ToString()
            Me.厚生年金保険料.Text = genDT2(0)("厚生年金保険料").ToString()
            Me.雇用保険料.Text = genDT2(0)("雇用保険料").ToString()
            Me.社会保険料合計.Text = genDT2(0)("社会保険料控除額の合計").ToString()
            Me.課税対象額.Text = genDT2(0)("課税対象額").ToString()
            Me.所得税.Text = genDT2(0)("源泉所得税").ToString()
            Me.住民税.Text = genDT2(0)("住民税").ToString()
            Me.総控除額.Text = genDT2(0)("総控除額").ToString()
            Me.社会保険料調整額.Text = genDT2(0)("社会保険料調整額").ToString()
            Me.介護保険料.Text = genDT2(0)("介護保険料").ToString()
            Me.税還付.Text = genDT2(0)("税還付").ToString()
            Me.年末調整不足額.Text = genDT2(0)("年末調整不足額").ToString()
            ' This must run while 総支給額 and 総控除額 still hold raw numbers, because once the prefix is
            ' added Val would read both as 0. Val also turns empty text into 0. For example,
            ' 300000 and 45210 give 254790.
            Me.差引支給額.Text = Val(Me.総支給額.Text) - Val(Me.総控除額.Text)
            ' Day and hour counts are shown exactly as stored and are not reformatted below.
            Me.就業日数.Text = genDT2(0)("就業日数").ToString()
            Me.出勤日数.Text = genDT2(0)("出勤日数").ToString()
            Me.有給休暇日数.Text = genDT2(0)("有給休暇日数").ToString()
            Me.特別日数.Text = genDT2(0)("特別日数").ToString()
            Me.欠勤日数.Text = genDT2(0)("欠勤日数").ToString()
            Me.遅刻日数.Text = genDT2(0)("遅刻日数").ToString()
            Me.出勤時間.Text = genDT2(0)("出勤時間").ToString()
            Me.残業時間.Text = genDT2(0)("残業時間").ToString()
            Me.深夜残業時間.Text = genDT2(0)("深夜残業時間").ToString()
            Me.休日出勤時間.Text = genDT2(0)("休日出勤時間").ToString()
            ' 当月支給額 is copied before 差引支給額 is formatted, so both start from the same raw number
            ' and both are formatted below.
            Me.当月支給額.Text = Me.差引支給額.Text


            ' Each money box is read back as a Decimal and rewritten with grouping and no decimal
            ' places, so 254790 becomes "\ 254,790". A null field gives empty text, and boxes
            ' converted directly like this one then throw, while those passed through Val further
            ' down show "\ 0".
            total_zi = Me.総支給額.Text
            Me.総支給額.Text = "\ " & total_zi.ToString("#,##0")

            total_kh = Me.健康保険料.Text
            Me.健康保険料.Text = "\ " & total_kh.ToString("#,##0")

            total_k = Me.介護保険料.Text
            Me.介護保険料.Text = "\ " & total_k.ToString("#,##0")

            total_n = Me.厚生年金保険料.Text
            Me.厚生年金保険料.Text = "\ " & total_n.ToString("#,##0")

            total_y = Me.雇用保険料.Text
            Me.雇用保険料.Text = "\ " & total_y.ToString("#,##0")

            total_sj = Me.社会保険料合計.Text
            Me.社会保険料合計.Text = "\ " & total_sj.ToString("#,##0")

            total_kz = Me.課税対象額.Text
            Me.課税対象額.Text = "\ " & total_kz.ToString("#,##0")

            total_kg = Me.総控除額.Text
            Me.総控除額.Text = "\ " & total_kg.ToString("#,##0")
            total_hg = Me.差引支給額.Text
            Me.差引支給額.Text = "\ " & total_hg.ToString("#,##0")
            total_sub = Me.当月支給額.Text
            Me.当月支給額.Text = "\ " & total_sub.ToString("#,##0")

            total_ye = Me.賞与.Text
            Me.賞与.Text = "\ " & total_ye.ToString("#,##0")

            total_em = Me.社会保険料調整額.Text
            Me.社会保険料調整額.Text = "\ " & total_em.ToString("#,##0")

            ' Val reads only the leading number in the text and returns a Double, which is
            ' converted to Decimal here. These boxes therefore tolerate empty fields.
            teisj = Val(Me.非課税分賃金額の合計.Text)
            Me.非課税分賃金額の合計.Text = "\ " & teisj.ToString("#,##0")
            teisk = Val(Me.住民税.Text)
            Me.住民税.Text = "\ " & teisk.ToString("#,##0")
            ' Unlike the Val-based boxes around it, 年末調整不足額 is converted directly, so it needs
            ' non-empty numeric text.
            sos = Me.年末調整不足額.Text
            Me.年末調整不足額.Text = "\ " & sos.ToString("#,##0")
            kzz = Val(Me.その他の非課税分.Text)
            Me.その他の非課税分.Text = "\ " & kzz.ToString("#,##0")
            teirei = Val(Me.税還付.Text)
            Me.税還付.Text = "\ " & teirei.ToString("#,##0")
            kznozz = Val(Me.所得税.Text)
            Me.所得税.Text = "\ " & kznozz.ToString("#,##0")

        End If

    End Sub

    ''' <summary>
    ''' Jumps to the last employee of the chosen pay month. The last employee is taken to be the one
    ''' with the highest WoID among the month's rows.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        ' Unlike cmdNext_Click, this handler never reads the WoID box, so the position comes only
        ' from the month's data. As there, Fill opens and closes the connection on its own.
        Dim GenDB As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim DA As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=?", GenDB)
        Dim CmD As OleDbDataAdapter
        Dim genDT As New DataTable
        Dim genDT2 As DataTable
        Dim SiID As Integer
        Dim total_zi As Decimal
        Dim total_kg As Decimal
        Dim total_hg As Decimal
        Dim total_sub As Decimal
        Dim total_kh As Decimal
        Dim total_k As Decimal
        Dim total_em As Decimal
        Dim teisj As Decimal
        Dim teisk As Decimal
        Dim sos As Decimal
        Dim teirei As Decimal
        Dim kzz As Decimal
        Dim kznozz As Decimal

        DA.SelectCommand.Parameters.AddWithValue("支給年月", Me.支給年月.Text)
        DA.Fill(genDT)
        ' With no rows for the month the box is set to 0. The exact-match query then finds
        ' nothing, and every other box keeps its previous text.
        SiID = 0
        If genDT.Rows.Count() > 0 Then SiID = CInt(genDT.Compute("MAX(WoID)", ""))
        Me.WoID.Text = SiID
        ' This query matches WoID exactly, so only the highest-WoID employee is loaded. If that
        ' employee has several rows for the month, the first row returned is shown, because no
        ' ordering is applied.
        CmD = New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? AND WOID=" & Me.WoID.Text, GenDB)
        CmD.SelectCommand.Parameters.AddWithValue("支給年月", Me.支給年月.Text)
        genDT2 = New DataTable
        CmD.Fill(genDT2)
        If genDT2.Rows.Count > 0 Then
            Me.支給年月.Text = genDT2(0)("支給年月").ToString()
            Me.所属コード.Text = genDT2(0)("所属コード").ToString()
            Me.WoID.Text = genDT2(0)("WoID").ToString()
            Me.氏名.Text = genDT2(0)("氏名").ToString()
            Me.賞与.Text = genDT2(0)("賞与額").ToString()
            Me.その他の非課税分.Text = genDT2(0)("その他の非課税分").ToString()
            Me.非課税分賃金額の合計.Text = genDT2(0)("非課税額計").ToString()
            Me.総支給額.Text = genDT2(0)("総支給額").ToString()
            Me.健康保険料.Text = genDT2(0)("健康保険料").ToString()
            Me.厚生年金保険料.Text = genDT2(0)("厚生年金保険料").ToString()
            Me.雇用保険料.Text = genDT2(0)("雇用保険料").ToString()
            Me.社会保険料合計.Text = genDT2(0)("社会保険料控除額の合計").ToString()
            Me.課税対象額.Text = genDT2(0)("課税対象額").ToString()
            Me.所得税.Text = genDT2(0)("源泉所得税").ToString()
            Me.住民税.Text = genDT2(0)("住民税").ToString()
            Me.総控除額.Text = genDT2(0)("総控除額").ToString()
            Me.社会保険料調整額.Text = genDT2(0)("社会保険料調整額").ToString()
            Me.介護保険料.Text = genDT2(0)("介護保険料").ToString()
            Me.税還付.Text = genDT2(0)("税還付").ToString()
            Me.年末調整不足額.Text = genDT2(0)("年末調整不足額").ToString()
            ' As in cmdNext_Click, the difference is taken before the two totals receive their
            ' prefix, and 当月支給額 copies it below.
            Me.差引支給額.Text = Val(Me.総支給額.Text) - Val(Me.総控除額.Text)
            Me.就業日数.Text = genDT2(0)("就業日数").ToString()
            Me.出勤日数.Text = genDT2(0)("出勤日数").ToString()
            Me.有給休暇日数.Text = genDT2(0)("有給休暇日数").ToString()
            Me.特別日数.Text = genDT2(0)("特別日数").ToString()
            Me.欠勤日数.Text = genDT2(0)("欠勤日数").ToString()
            Me.遅刻日数.Text = genDT2(0)("遅刻日数").ToString()
            Me.出勤時間.Text = genDT2(0)("出勤時間").ToString()
            Me.残業時間.Text = genDT2(0)("残業時間").ToString()
            Me.深夜残業時間.Text = genDT2(0)("深夜残業時間").ToString()
            Me.休日出勤時間.Text = genDT2(0)("休日出勤時間").ToString()
            Me.当月支給額.Text = Me.差引支給額.Text


            total_zi = Me.総支給額.Text
            Me.総支給額.Text = "\ " & total_zi.ToString("#,##0")

            total_kh = Me.健康保険料.Text
            Me.健康保険料.Text = "\ " & total_kh.ToString("#,##0")

            total_k = Me.介護保険料.Text
            Me.介護保険料.Text = "\ " & total_k.ToString("#,##0")

            ' The rest of this block formats the same boxes in the same way as cmdNext_Click, so
            ' any change to a display format has to be made in both handlers.
            Dim total_n As Decimal
            total_n = Me.厚生年金保険料.Text
            Me.厚生年金保険料.Text = "\ " & total_n.ToString("#,##0")


            Dim total_y As Decimal
            total_y = Me.雇用保険料.Text
            Me.雇用保険料.Text = "\ " & total_y.ToString("#,##0")


            Dim total_sj As Decimal
            total_sj = Me.社会保険料合計.Text
            Me.社会保険料合計.Text = "\ " & total_sj.ToString("#,##0")


            Dim total_kz As Decimal
            total_kz = Me.課税対象額.Text
            Me.課税対象額.Text = "\ " & total_kz.ToString("#,##0")


            total_kg = Me.総控除額.Text
            Me.総控除額.Text = "\ " & total_kg.ToString("#,##0")
            total_hg = Me.差引支給額.Text
            Me.差引支給額.Text = "\ " & total_hg.ToString("#,##0")
            total_sub = Me.当月支給額.Text
            Me.当月支給額.Text = "\ " & total_sub.ToString("#,##0")


            Dim total_sy As Decimal
            total_sy = Me.賞与.Text
            Me.賞与.Text = "\ " & total_sy.ToString("#,##0")

            total_em = Me.社会保険料調整額.Text
            Me.社会保険料調整額.Text = "\ " & total_em.ToString("#,##0")

            teisj = Val(Me.非課税分賃金額の合計.Text)
            Me.非課税分賃金額の合計.Text = "\ " & teisj.ToString("#,##0")
            teisk = Val(Me.住民税.Text)
            Me.住民税.Text = "\ " & teisk.ToString("#,##0")
            ' As in cmdNext_Click, this box is converted directly rather than through Val, so an
            ' empty field throws here.
            sos = Me.年末調整不足額.Text
            Me.年末調整不足額.Text = "\ " & sos.ToString("#,##0")
            kzz = Val(Me.その他の非課税分.Text)
            Me.その他の非課税分.Text = "\ " & kzz.ToString("#,##0")
            teirei = Val(Me.税還付.Text)
            Me.税還付.Text = "\ " & teirei.ToString("#,##0")
            kznozz = Val(Me.所得税.Text)
            Me.所得税.Text = "\ " & kznozz.ToString("#,##0")

        End If
    End Sub

End Class
