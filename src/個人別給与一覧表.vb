Imports System.Data.OleDb
Partial Public Class 個人別給与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>表示中の社員 (サービス実施者を整理番号順に並べたときの位置)</summary>
    Private 位置 As Integer

    ''' <summary>
    ''' 位置の社員の、登録で選んだ年の 1 ～ 12 月の総支給額・社会保険料・源泉所得税を 給与 から表示する。
    ''' </summary>
    Private Sub 表示()
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Staff are reread on every display, so 位置 is an index into this 整理番号-ordered list, not a
        ' 整理番号 itself.
        Dim da1 As New OleDbDataAdapter("SELECT 整理番号, 氏名 FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim dt1 As New DataTable
        da1.Fill(dt1)

        ' Month m maps to index m - 1 in each array, so a 給与 row can be placed by its month.
        Dim 総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10, txt総支給額11, txt総支給額12}
        Dim 社会保険料() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10, txt社会保険料控除額の合計11, txt社会保険料控除額の合計12}
        Dim 源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10, txt源泉所得税11, txt源泉所得税12}
        ' All months and the name are blanked first, so months with no 給与 row show empty instead
        ' of the previous person's amounts.
        For m As Integer = 0 To 11
            総支給額(m).Text = ""
            社会保険料(m).Text = ""
            源泉所得税(m).Text = ""
        Next
        txt氏名.Text = ""
        ' 最後の社員より先へは進まない
        If 位置 >= dt1.Rows.Count Then
            位置 = dt1.Rows.Count - 1
        End If
        ' True only when there are no staff (the clamp above yields -1); the fields stay blank and
        ' 位置 is reset to 0.
        If 位置 < 0 Then
            位置 = 0
            Exit Sub
        End If
        txt氏名.Text = dt1(位置)("氏名").ToString

        Dim da2 As New OleDbDataAdapter("SELECT 実施年月, 総支給額, 社会保険料控除額の合計, 源泉所得税 FROM 給与 WHERE WoID=? AND 実施年月 LIKE ?;", cn)
        da2.SelectCommand.Parameters.AddWithValue("?", Val(dt1(位置)("整理番号").ToString))
        ' Parameters are positional, bound in the order added; the pattern is the first three
        ' characters of the chosen 実施年月 plus ".%", e.g. "R05.04" gives "R05.%", matching every
        ' month of that year.
        da2.SelectCommand.Parameters.AddWithValue("?", Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) & ".%")
        Dim dt2 As New DataTable
        da2.Fill(dt2)
        For Each r As DataRow In dt2.Rows
            ' The last two characters give the month, e.g. "04" gives 4 and index 3; a tail that
            ' is not 1 to 12 is skipped.
            Dim m As Integer = Val(Microsoft.VisualBasic.Right(r("実施年月").ToString, 2))
            If m >= 1 And m <= 12 Then
                総支給額(m - 1).Text = r("総支給額").ToString
                社会保険料(m - 1).Text = r("社会保険料控除額の合計").ToString
                源泉所得税(m - 1).Text = r("源泉所得税").ToString
            End If
        Next
    End Sub

    Public Sub cmdFist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFist.Click
        位置 = 0
        Call 表示()
    End Sub

    ''' <summary>
    ''' Next only increments; 表示 clamps past the end, so at the last staff member it keeps showing
    ''' that person.
    ''' </summary>
    Public Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        位置 = 位置 + 1
        Call 表示()
    End Sub

    Private Sub 個人別給与一覧表_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call 表示()
    End Sub

End Class
