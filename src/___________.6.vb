Imports System.Data.OleDb

Partial Public Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the spouse declaration rows and fills the five on-screen rows of text boxes. Raw
    ''' values are written first, then reformatted with thousands separators in a final pass.
    ''' </summary>
    Private Sub RefreshData()

        ' The database path is absolute, so the file must sit at exactly this location. The Jet
        ' 4.0 OLE DB provider exists only for 32-bit processes, so the program has to run as x86
        ' to open it.
        Dim cnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"
        ' Both adapters below are built on this one connection object, so the two queries run one
        ' after the other through it rather than over separate connections.
        Dim cn As New OleDbConnection(cnString)

        ' The inner join keeps only employees who have a declaration row. An employee with no
        ' matching 整理番号 for WoID does not appear here at all. There is no ORDER BY, so the order
        ' of rows, and therefore which on-screen row each one lands in, is whatever Jet returns.
        Dim cm1 As New OleDbDataAdapter("SELECT サービス実施者.氏名, 配偶者特別控除申告書.* FROM 配偶者特別控除申告書 INNER JOIN サービス実施者 ON 配偶者特別控除申告書.WoID = サービス実施者.整理番号;", cn)
        ' Left as Nothing until the declaration query has been filled. It is then assigned the
        ' name-only query further down.
        Dim cm2 As OleDbDataAdapter = Nothing
        ' Fill adds one column per selected field, so the names looked up later, such as 配偶者氏名 or
        ' 給与所得所得金額, must match the declaration table exactly. A name with no matching column makes
        ' the row lookup throw at run time.
        Dim ds1 As New DataTable
        ' Fill opens the connection if it is closed and closes it again afterwards, so no explicit
        ' Open or Close is needed around these two queries.
        cm1.Fill(ds1)

        ' This second table lists every employee's name, with or without a declaration. It is used
        ' only when the declaration table returns no rows.
        cm2 = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ", cn)
        ' Holds only the 氏名 column, since that is the single field the second query selects.
        Dim ds2 As New DataTable
        ' This query runs on every refresh, whichever button is checked, even though only the
        ' empty-result branch of the first button reads it.
        cm2.Fill(ds2)

        'データをテキストボックスに表示する
        Dim sng1, sng2, sng3, sng4, sng5, sng6, sng7, sng8, sng9, sng10, sng16, sng17 As Integer
        ' These hold one row's values while it is reformatted. They are Decimal so that ToString
        ' can apply the "#,##0" pattern without binary rounding noise.
        Dim sng18, sng19, sng20, sng21, sng22, sng23, sng24, sng25, sng26, sng27, sng28, sng29, sng30, sng31, sng32, sng33, sng34, sng35, sng36, sng37, sng38, sng39, sng40, sng41 As Decimal

        ' New TextBox(4) gives upper bound 4, which is five elements, indexes 0 to 4, matching
        ' on-screen rows 1 to 5. Index i in every one of these arrays must refer to the same
        ' on-screen row, so add or reorder boxes in all arrays together.
        Dim SHIMEI() As TextBox = New TextBox(4) {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5}
        ' The spouse-name boxes take their text straight from the 配偶者氏名 column. Like the SHIMEI
        ' boxes, they are left out of the reformatting pass at the end.
        Dim WIFE() As TextBox = New TextBox(4) {txt配偶者氏名1, txt配偶者氏名2, txt配偶者氏名3, txt配偶者氏名4, txt配偶者氏名5}
        ' Each income category has three arrays in a fixed order: its 収入 boxes, its 必要経費 boxes and
        ' its 所得金額 boxes. This order repeats for all seven categories through HHKEEB.
        Dim WFEE() As TextBox = New TextBox(4) {txt給与所得収入1, txt給与所得収入2, txt給与所得収入3, txt給与所得収入4, txt給与所得収入5}
        Dim WKENAS() As TextBox = New TextBox(4) {txt給与所得必要経費1, txt給与所得必要経費2, txt給与所得必要経費3, txt給与所得必要経費4, txt給与所得必要経費5}
        ' This is the first of the seven 所得金額 arrays. Its database column is read twice per row,
        ' once for display here and once inside the computed total.
        Dim WKEEB() As TextBox = New TextBox(4) {txt給与所得所得金額1, txt給与所得所得金額2, txt給与所得所得金額3, txt給与所得所得金額4, txt給与所得所得金額5}
        Dim HFEE() As TextBox = New TextBox(4) {txt事業所得収入1, txt事業所得収入2, txt事業所得収入3, txt事業所得収入4, txt事業所得収入5}
        Dim HKENAS() As TextBox = New TextBox(4) {txt事業所得必要経費1, txt事業所得必要経費2, txt事業所得必要経費3, txt事業所得必要経費4, txt事業所得必要経費5}
        Dim HKEEB() As TextBox = New TextBox(4) {txt事業所得所得金額1, txt事業所得所得金額2, txt事業所得所得金額3, txt事業所得所得金額4, txt事業所得所得金額5}
        Dim ZFEE() As TextBox = New TextBox(4) {txt雑所得収入1, txt雑所得収入2, txt雑所得収入3, txt雑所得収入4, txt雑所得収入5}
        Dim ZKENAS() As TextBox = New TextBox(4) {txt雑所得必要経費1, txt雑所得必要経費2, txt雑所得必要経費3, txt雑所得必要経費4, txt雑所得必要経費5}
        Dim ZKEEB() As TextBox = New TextBox(4) {txt雑所得所得金額1, txt雑所得所得金額2, txt雑所得所得金額3, txt雑所得所得金額4, txt雑所得所得金額5}
        ' Each array holds references to the form's existing controls, so building the arrays
        ' creates no new text boxes.
        Dim HUFEE() As TextBox = New TextBox(4) {txt配当所得収入1, txt配当所得収入2, txt配当所得収入3, txt配当所得収入4, txt配当所得収入5}
        Dim HUKENAS() As TextBox = New TextBox(4) {txt配当所得必要経費1, txt配当所得必要経費2, txt配当所得必要経費3, txt配当所得必要経費4, txt配当所得必要経費5}
        Dim HUKEEB() As TextBox = New TextBox(4) {txt配当所得所得金額1, txt配当所得所得金額2, txt配当所得所得金額3, txt配当所得所得金額4, txt配当所得所得金額5}
        Dim RFEE() As TextBox = New TextBox(4) {txt不動産所得収入1, txt不動産所得収入2, txt不動産所得収入3, txt不動産所得収入4, txt不動産所得収入5}
        Dim RKENAS() As TextBox = New TextBox(4) {txt不動産所得必要経費1, txt不動産所得必要経費2, txt不動産所得必要経費3, txt不動産所得必要経費4, txt不動産所得必要経費5}
        Dim RKEEB() As TextBox = New TextBox(4) {txt不動産所得所得金額1, txt不動産所得所得金額2, txt不動産所得所得金額3, txt不動産所得所得金額4, txt不動産所得所得金額5}
        Dim JFEE() As TextBox = New TextBox(4) {txt退職所得収入1, txt退職所得収入2, txt退職所得収入3, txt退職所得収入4, txt退職所得収入5}
        Dim JKENAS() As TextBox = New TextBox(4) {txt退職所得必要経費1, txt退職所得必要経費2, txt退職所得必要経費3, txt退職所得必要経費4, txt退職所得必要経費5}
        Dim JKEEB() As TextBox = New TextBox(4) {txt退職所得所得金額1, txt退職所得所得金額2, txt退職所得所得金額3, txt退職所得所得金額4, txt退職所得所得金額5}
        ' The 他所得 boxes are filled from columns whose names begin with 上記以外の所得, so for this
        ' category the box names and the column names differ.
        Dim HHFEE() As TextBox = New TextBox(4) {txt他所得収入1, txt他所得収入2, txt他所得収入3, txt他所得収入4, txt他所得収入5}
        Dim HHKENAS() As TextBox = New TextBox(4) {txt他所得必要経費1, txt他所得必要経費2, txt他所得必要経費3, txt他所得必要経費4, txt他所得必要経費5}
        Dim HHKEEB() As TextBox = New TextBox(4) {txt他所得所得金額1, txt他所得所得金額2, txt他所得所得金額3, txt他所得所得金額4, txt他所得所得金額5}
        ' No database column backs these boxes. In every block their text is computed from the
        ' seven 所得金額 values of the same row.
        Dim GKFEE() As TextBox = New TextBox(4) {txt合計所得金額1, txt合計所得金額2, txt合計所得金額3, txt合計所得金額4, txt合計所得金額5}
        Dim HHKAGK() As TextBox = New TextBox(4) {txt配偶者の特別控除額1, txt配偶者の特別控除額2, txt配偶者の特別控除額3, txt配偶者の特別控除額4, txt配偶者の特別控除額5}
        ' These boxes are included in the final reformatting pass along with the amount boxes, so
        ' their text also ends up in "#,##0" form.
        Dim ZKNOS() As TextBox = New TextBox(4) {txt控除対象者の配偶者の有無1, txt控除対象者の配偶者の有無2, txt控除対象者の配偶者の有無3, txt控除対象者の配偶者の有無4, txt控除対象者の配偶者の有無5}


        ' The first radio button shows the first rows of the result, starting at row index 0.
        If RadioButton1.Checked = True Then

            ' With zero declaration rows the form still shows employee names from the second
            ' query, so the user sees who can be entered.
            If ds1.Rows.Count > 0 Then

                ' Math.Min caps the loop at the five screen rows and at the last available row.
                ' With 3 declaration rows the bound is Math.Min(4, 2) = 2, so screen rows 0 to 2
                ' are filled; with 20 rows the bound is 4.
                For sng1 = 0 To Math.Min(4, ds1.Rows.Count - 1)
                    ' Row i of the result goes into on-screen row i. DBNull values turn into an
                    ' empty string through ToString.
                    SHIMEI(sng1).Text = ds1.Rows(sng1)("氏名").ToString
                    WIFE(sng1).Text = ds1.Rows(sng1)("配偶者氏名").ToString
                    ' At this stage the box holds the bare database text, for example "650000"
                    ' with no separators. The comma form appears only after the final pass.
                    WFEE(sng1).Text = ds1.Rows(sng1)("給与所得収入金額").ToString
                    WKENAS(sng1).Text = ds1.Rows(sng1)("給与所得必要経費等").ToString
                    WKEEB(sng1).Text = ds1.Rows(sng1)("給与所得所得金額").ToString
                    HFEE(sng1).Text = ds1.Rows(sng1)("事業所得収入金額").ToString
                    HKENAS(sng1).Text = ds1.Rows(sng1)("事業所得必要経費等").ToString
                    HKEEB(sng1).Text = ds1.Rows(sng1)("事業所得所得金額").ToString
                    ZFEE(sng1).Text = ds1.Rows(sng1)("雑所得収入金額").ToString
                    ZKENAS(sng1).Text = ds1.Rows(sng1)("雑所得必要経費等").ToString
                    ZKEEB(sng1).Text = ds1.Rows(sng1)("雑所得所得金額").ToString
                    HUFEE(sng1).Text = ds1.Rows(sng1)("配当所得収入金額").ToString
                    HUKENAS(sng1).Text = ds1.Rows(sng1)("配当所得必要経費等").ToString
                    HUKEEB(sng1).Text = ds1.Rows(sng1)("配当所得所得金額").ToString
                    RFEE(sng1).Text = ds1.Rows(sng1)("不動産所得収入金額").ToString
                    RKENAS(sng1).Text = ds1.Rows(sng1)("不動産所得必要経費等").ToString
                    RKEEB(sng1).Text = ds1.Rows(sng1)("不動産所得所得金額").ToString
                    JFEE(sng1).Text = ds1.Rows(sng1)("退職所得収入金額").ToString
                    JKENAS(sng1).Text = ds1.Rows(sng1)("退職所得必要経費等").ToString
                    JKEEB(sng1).Text = ds1.Rows(sng1)("退職所得所得金額").ToString
                    ' The last category comes from the 上記以外の所得 columns and goes into the HH
                    ' arrays, which point at the 他所得 boxes.
                    HHFEE(sng1).Text = ds1.Rows(sng1)("上記以外の所得収入金額").ToString
                    HHKENAS(sng1).Text = ds1.Rows(sng1)("上記以外の所得必要経費等").ToString
                    HHKEEB(sng1).Text = ds1.Rows(sng1)("上記以外の所得所得金額").ToString
                    ' The total is the sum of the seven 所得金額 columns only; receipts and expenses
                    ' are not included. Val turns an empty or DBNull value into 0, so missing
                    ' categories add nothing. For example, 650000 plus 200000 plus five empty
                    ' fields gives "850000". The total is computed from the raw database strings,
                    ' before any separators are added.
                    GKFEE(sng1).Text = CStr(Val(ds1.Rows(sng1)("給与所得所得金額").ToString) + Val(ds1.Rows(sng1)("事業所得所得金額").ToString) + Val(ds1.Rows(sng1)("雑所得所得金額").ToString) + Val(ds1.Rows(sng1)("配当所得所得金額").ToString) + Val(ds1.Rows(sng1)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng1)("退職所得所得金額").ToString) + Val(ds1.Rows(sng1)("上記以外の所得所得金額").ToString))
                    ' The deduction is shown as stored and is not recalculated from the total
                    ' computed just above.
                    HHKAGK(sng1).Text = ds1.Rows(sng1)("配偶者特別控除額").ToString
                    ' This is the last of the 26 boxes filled per row. The same 26 assignments
                    ' appear in every page block below, so a change to one must be made in all of
                    ' them.
                    ZKNOS(sng1).Text = ds1.Rows(sng1)("控除対象者の配偶者の有無").ToString

                Next
            Else
                ' The names here come from the second query, not the declaration rows.
                For sng16 = 0 To Math.Min(4, ds2.Rows.Count - 1)
                    ' Only the name boxes are filled in this branch, and the loop bound uses ds2's
                    ' row count. If ds2 is also empty, the bound is Math.Min(4, -1) = -1 and
                    ' nothing is written.
                    SHIMEI(sng16).Text = ds2.Rows(sng16)("氏名").ToString
                Next

            End If
        End If

        ' The second button pages to rows 10 to 14 of the declaration result. This block is a
        ' separate If rather than an ElseIf, so if several buttons were checked at once, each
        ' later block would overwrite the same five screen rows.
        If RadioButton2.Checked = True Then
            ' The bound stops at row 14 and at the last row. With 13 rows it is Math.Min(14, 12) =
            ' 12, so rows 10 to 12 are shown. With 8 rows it is 7, below the start of 10, so the
            ' loop does not run and nothing is written.
            For sng2 = 10 To Math.Min(14, ds1.Rows.Count - 1)
                ' Subtracting the page start maps result row 10 to screen row 0 and row 14 to
                ' screen row 4, which keeps the index inside the five-element arrays.
                SHIMEI(sng2 - 10).Text = ds1.Rows(sng2)("氏名").ToString
                WIFE(sng2 - 10).Text = ds1.Rows(sng2)("配偶者氏名").ToString
                WFEE(sng2 - 10).Text = ds1.Rows(sng2)("給与所得収入金額").ToString
                WKENAS(sng2 - 10).Text = ds1.Rows(sng2)("給与所得必要経費等").ToString
                WKEEB(sng2 - 10).Text = ds1.Rows(sng2)("給与所得所得金額").ToString
                HFEE(sng2 - 10).Text = ds1.Rows(sng2)("事業所得収入金額").ToString
                HKENAS(sng2 - 10).Text = ds1.Rows(sng2)("事業所得必要経費等").ToString
                HKEEB(sng2 - 10).Text = ds1.Rows(sng2)("事業所得所得金額").ToString
                ZFEE(sng2 - 10).Text = ds1.Rows(sng2)("雑所得収入金額").ToString
                ZKENAS(sng2 - 10).Text = ds1.Rows(sng2)("雑所得必要経費等").ToString
                ZKEEB(sng2 - 10).Text = ds1.Rows(sng2)("雑所得所得金額").ToString
                HUFEE(sng2 - 10).Text = ds1.Rows(sng2)("配当所得収入金額").ToString
                HUKENAS(sng2 - 10).Text = ds1.Rows(sng2)("配当所得必要経費等").ToString
                HUKEEB(sng2 - 10).Text = ds1.Rows(sng2)("配当所得所得金額").ToString
                RFEE(sng2 - 10).Text = ds1.Rows(sng2)("不動産所得収入金額").ToString
                RKENAS(sng2 - 10).Text = ds1.Rows(sng2)("不動産所得必要経費等").ToString
                RKEEB(sng2 - 10).Text = ds1.Rows(sng2)("不動産所得所得金額").ToString
                JFEE(sng2 - 10).Text = ds1.Rows(sng2)("退職所得収入金額").ToString
                JKENAS(sng2 - 10).Text = ds1.Rows(sng2)("退職所得必要経費等").ToString
                JKEEB(sng2 - 10).Text = ds1.Rows(sng2)("退職所得所得金額").ToString
                HHFEE(sng2 - 10).Text = ds1.Rows(sng2)("上記以外の所得収入金額").ToString
                HHKENAS(sng2 - 10).Text = ds1.Rows(sng2)("上記以外の所得必要経費等").ToString
                HHKEEB(sng2 - 10).Text = ds1.Rows(sng2)("上記以外の所得所得金額").ToString
                ' This is the same seven-column total as in the first block. For example, 300000
                ' plus 120000 with the other five fields empty gives "420000" before the final
                ' pass adds separators.
                GKFEE(sng2 - 10).Text = CStr(Val(ds1.Rows(sng2)("給与所得所得金額").ToString) + Val(ds1.Rows(sng2)("事業所得所得金額").ToString) + Val(ds1.Rows(sng2)("雑所得所得金額").ToString) + Val(ds1.Rows(sng2)("配当所得所得金額").ToString) + Val(ds1.Rows(sng2)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng2)("退職所得所得金額").ToString) + Val(ds1.Rows(sng2)("上記以外の所得所得金額").ToString))
                HHKAGK(sng2 - 10).Text = ds1.Rows(sng2)("配偶者特別控除額").ToString
                ZKNOS(sng2 - 10).Text = ds1.Rows(sng2)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The third button shows rows 20 to 24, using the same per-row layout as the second
        ' button's block.
        If RadioButton3.Checked = True Then
            ' With 22 rows the bound is Math.Min(24, 21) = 21, so rows 20 and 21 land on screen
            ' rows 0 and 1.
            For sng3 = 20 To Math.Min(24, ds1.Rows.Count - 1)
                ' Row 23, for instance, goes to screen row 23 - 20 = 3.
                SHIMEI(sng3 - 20).Text = ds1.Rows(sng3)("氏名").ToString
                WIFE(sng3 - 20).Text = ds1.Rows(sng3)("配偶者氏名").ToString
                WFEE(sng3 - 20).Text = ds1.Rows(sng3)("給与所得収入金額").ToString
                WKENAS(sng3 - 20).Text = ds1.Rows(sng3)("給与所得必要経費等").ToString
                WKEEB(sng3 - 20).Text = ds1.Rows(sng3)("給与所得所得金額").ToString
                HFEE(sng3 - 20).Text = ds1.Rows(sng3)("事業所得収入金額").ToString
                HKENAS(sng3 - 20).Text = ds1.Rows(sng3)("事業所得必要経費等").ToString
                HKEEB(sng3 - 20).Text = ds1.Rows(sng3)("事業所得所得金額").ToString
                ZFEE(sng3 - 20).Text = ds1.Rows(sng3)("雑所得収入金額").ToString
                ZKENAS(sng3 - 20).Text = ds1.Rows(sng3)("雑所得必要経費等").ToString
                ZKEEB(sng3 - 20).Text = ds1.Rows(sng3)("雑所得所得金額").ToString
                HUFEE(sng3 - 20).Text = ds1.Rows(sng3)("配当所得収入金額").ToString
                HUKENAS(sng3 - 20).Text = ds1.Rows(sng3)("配当所得必要経費等").ToString
                HUKEEB(sng3 - 20).Text = ds1.Rows(sng3)("配当所得所得金額").ToString
                RFEE(sng3 - 20).Text = ds1.Rows(sng3)("不動産所得収入金額").ToString
                RKENAS(sng3 - 20).Text = ds1.Rows(sng3)("不動産所得必要経費等").ToString
                RKEEB(sng3 - 20).Text = ds1.Rows(sng3)("不動産所得所得金額").ToString
                JFEE(sng3 - 20).Text = ds1.Rows(sng3)("退職所得収入金額").ToString
                JKENAS(sng3 - 20).Text = ds1.Rows(sng3)("退職所得必要経費等").ToString
                JKEEB(sng3 - 20).Text = ds1.Rows(sng3)("退職所得所得金額").ToString
                HHFEE(sng3 - 20).Text = ds1.Rows(sng3)("上記以外の所得収入金額").ToString
                HHKENAS(sng3 - 20).Text = ds1.Rows(sng3)("上記以外の所得必要経費等").ToString
                HHKEEB(sng3 - 20).Text = ds1.Rows(sng3)("上記以外の所得所得金額").ToString
                GKFEE(sng3 - 20).Text = CStr(Val(ds1.Rows(sng3)("給与所得所得金額").ToString) + Val(ds1.Rows(sng3)("事業所得所得金額").ToString) + Val(ds1.Rows(sng3)("雑所得所得金額").ToString) + Val(ds1.Rows(sng3)("配当所得所得金額").ToString) + Val(ds1.Rows(sng3)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng3)("退職所得所得金額").ToString) + Val(ds1.Rows(sng3)("上記以外の所得所得金額").ToString))
                HHKAGK(sng3 - 20).Text = ds1.Rows(sng3)("配偶者特別控除額").ToString
                ZKNOS(sng3 - 20).Text = ds1.Rows(sng3)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The fourth button covers rows 30 to 34. Each further button moves the start on by 10 and
        ' still shows at most five rows.
        If RadioButton4.Checked = True Then
            ' With exactly 30 rows the bound is Math.Min(34, 29) = 29, which is below the start,
            ' so this page shows nothing.
            For sng4 = 30 To Math.Min(34, ds1.Rows.Count - 1)
                SHIMEI(sng4 - 30).Text = ds1.Rows(sng4)("氏名").ToString
                WIFE(sng4 - 30).Text = ds1.Rows(sng4)("配偶者氏名").ToString
                WFEE(sng4 - 30).Text = ds1.Rows(sng4)("給与所得収入金額").ToString
                WKENAS(sng4 - 30).Text = ds1.Rows(sng4)("給与所得必要経費等").ToString
                WKEEB(sng4 - 30).Text = ds1.Rows(sng4)("給与所得所得金額").ToString
                HFEE(sng4 - 30).Text = ds1.Rows(sng4)("事業所得収入金額").ToString
                HKENAS(sng4 - 30).Text = ds1.Rows(sng4)("事業所得必要経費等").ToString
                HKEEB(sng4 - 30).Text = ds1.Rows(sng4)("事業所得所得金額").ToString
                ZFEE(sng4 - 30).Text = ds1.Rows(sng4)("雑所得収入金額").ToString
                ZKENAS(sng4 - 30).Text = ds1.Rows(sng4)("雑所得必要経費等").ToString
                ZKEEB(sng4 - 30).Text = ds1.Rows(sng4)("雑所得所得金額").ToString
                HUFEE(sng4 - 30).Text = ds1.Rows(sng4)("配当所得収入金額").ToString
                HUKENAS(sng4 - 30).Text = ds1.Rows(sng4)("配当所得必要経費等").ToString
                HUKEEB(sng4 - 30).Text = ds1.Rows(sng4)("配当所得所得金額").ToString
                RFEE(sng4 - 30).Text = ds1.Rows(sng4)("不動産所得収入金額").ToString
                RKENAS(sng4 - 30).Text = ds1.Rows(sng4)("不動産所得必要経費等").ToString
                RKEEB(sng4 - 30).Text = ds1.Rows(sng4)("不動産所得所得金額").ToString
                JFEE(sng4 - 30).Text = ds1.Rows(sng4)("退職所得収入金額").ToString
                JKENAS(sng4 - 30).Text = ds1.Rows(sng4)("退職所得必要経費等").ToString
                JKEEB(sng4 - 30).Text = ds1.Rows(sng4)("退職所得所得金額").ToString
                HHFEE(sng4 - 30).Text = ds1.Rows(sng4)("上記以外の所得収入金額").ToString
                HHKENAS(sng4 - 30).Text = ds1.Rows(sng4)("上記以外の所得必要経費等").ToString
                HHKEEB(sng4 - 30).Text = ds1.Rows(sng4)("上記以外の所得所得金額").ToString
                ' Val always treats a period as the decimal point, whatever the culture, so a
                ' stored value such as "12.5" adds 12.5 to the total.
                GKFEE(sng4 - 30).Text = CStr(Val(ds1.Rows(sng4)("給与所得所得金額").ToString) + Val(ds1.Rows(sng4)("事業所得所得金額").ToString) + Val(ds1.Rows(sng4)("雑所得所得金額").ToString) + Val(ds1.Rows(sng4)("配当所得所得金額").ToString) + Val(ds1.Rows(sng4)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng4)("退職所得所得金額").ToString) + Val(ds1.Rows(sng4)("上記以外の所得所得金額").ToString))
                HHKAGK(sng4 - 30).Text = ds1.Rows(sng4)("配偶者特別控除額").ToString
                ZKNOS(sng4 - 30).Text = ds1.Rows(sng4)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The fifth button covers rows 40 to 44, and the screen index is the row minus 40.
        If RadioButton5.Checked = True Then
            ' With 47 rows the bound is Math.Min(44, 46) = 44, so all five screen rows are filled
            ' from rows 40 to 44.
            For sng5 = 40 To Math.Min(44, ds1.Rows.Count - 1)
                SHIMEI(sng5 - 40).Text = ds1.Rows(sng5)("氏名").ToString
                WIFE(sng5 - 40).Text = ds1.Rows(sng5)("配偶者氏名").ToString
                WFEE(sng5 - 40).Text = ds1.Rows(sng5)("給与所得収入金額").ToString
                WKENAS(sng5 - 40).Text = ds1.Rows(sng5)("給与所得必要経費等").ToString
                WKEEB(sng5 - 40).Text = ds1.Rows(sng5)("給与所得所得金額").ToString
                HFEE(sng5 - 40).Text = ds1.Rows(sng5)("事業所得収入金額").ToString
                HKENAS(sng5 - 40).Text = ds1.Rows(sng5)("事業所得必要経費等").ToString
                HKEEB(sng5 - 40).Text = ds1.Rows(sng5)("事業所得所得金額").ToString
                ZFEE(sng5 - 40).Text = ds1.Rows(sng5)("雑所得収入金額").ToString
                ZKENAS(sng5 - 40).Text = ds1.Rows(sng5)("雑所得必要経費等").ToString
                ZKEEB(sng5 - 40).Text = ds1.Rows(sng5)("雑所得所得金額").ToString
                HUFEE(sng5 - 40).Text = ds1.Rows(sng5)("配当所得収入金額").ToString
                HUKENAS(sng5 - 40).Text = ds1.Rows(sng5)("配当所得必要経費等").ToString
                HUKEEB(sng5 - 40).Text = ds1.Rows(sng5)("配当所得所得金額").ToString
                RFEE(sng5 - 40).Text = ds1.Rows(sng5)("不動産所得収入金額").ToString
                RKENAS(sng5 - 40).Text = ds1.Rows(sng5)("不動産所得必要経費等").ToString
                RKEEB(sng5 - 40).Text = ds1.Rows(sng5)("不動産所得所得金額").ToString
                JFEE(sng5 - 40).Text = ds1.Rows(sng5)("退職所得収入金額").ToString
                JKENAS(sng5 - 40).Text = ds1.Rows(sng5)("退職所得必要経費等").ToString
                JKEEB(sng5 - 40).Text = ds1.Rows(sng5)("退職所得所得金額").ToString
                HHFEE(sng5 - 40).Text = ds1.Rows(sng5)("上記以外の所得収入金額").ToString
                HHKENAS(sng5 - 40).Text = ds1.Rows(sng5)("上記以外の所得必要経費等").ToString
                HHKEEB(sng5 - 40).Text = ds1.Rows(sng5)("上記以外の所得所得金額").ToString
                GKFEE(sng5 - 40).Text = CStr(Val(ds1.Rows(sng5)("給与所得所得金額").ToString) + Val(ds1.Rows(sng5)("事業所得所得金額").ToString) + Val(ds1.Rows(sng5)("雑所得所得金額").ToString) + Val(ds1.Rows(sng5)("配当所得所得金額").ToString) + Val(ds1.Rows(sng5)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng5)("退職所得所得金額").ToString) + Val(ds1.Rows(sng5)("上記以外の所得所得金額").ToString))
                HHKAGK(sng5 - 40).Text = ds1.Rows(sng5)("配偶者特別控除額").ToString
                ZKNOS(sng5 - 40).Text = ds1.Rows(sng5)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The sixth button covers rows 50 to 54, and the screen index is the row minus 50.
        If RadioButton6.Checked = True Then
            ' With 51 rows the bound is Math.Min(54, 50) = 50, so only row 50 is shown, on screen
            ' row 0.
            For sng6 = 50 To Math.Min(54, ds1.Rows.Count - 1)
                SHIMEI(sng6 - 50).Text = ds1.Rows(sng6)("氏名").ToString
                WIFE(sng6 - 50).Text = ds1.Rows(sng6)("配偶者氏名").ToString
                WFEE(sng6 - 50).Text = ds1.Rows(sng6)("給与所得収入金額").ToString
                WKENAS(sng6 - 50).Text = ds1.Rows(sng6)("給与所得必要経費等").ToString
                WKEEB(sng6 - 50).Text = ds1.Rows(sng6)("給与所得所得金額").ToString
                HFEE(sng6 - 50).Text = ds1.Rows(sng6)("事業所得収入金額").ToString
                HKENAS(sng6 - 50).Text = ds1.Rows(sng6)("事業所得必要経費等").ToString
                HKEEB(sng6 - 50).Text = ds1.Rows(sng6)("事業所得所得金額").ToString
                ZFEE(sng6 - 50).Text = ds1.Rows(sng6)("雑所得収入金額").ToString
                ZKENAS(sng6 - 50).Text = ds1.Rows(sng6)("雑所得必要経費等").ToString
                ZKEEB(sng6 - 50).Text = ds1.Rows(sng6)("雑所得所得金額").ToString
                HUFEE(sng6 - 50).Text = ds1.Rows(sng6)("配当所得収入金額").ToString
                HUKENAS(sng6 - 50).Text = ds1.Rows(sng6)("配当所得必要経費等").ToString
                HUKEEB(sng6 - 50).Text = ds1.Rows(sng6)("配当所得所得金額").ToString
                RFEE(sng6 - 50).Text = ds1.Rows(sng6)("不動産所得収入金額").ToString
                RKENAS(sng6 - 50).Text = ds1.Rows(sng6)("不動産所得必要経費等").ToString
                RKEEB(sng6 - 50).Text = ds1.Rows(sng6)("不動産所得所得金額").ToString
                JFEE(sng6 - 50).Text = ds1.Rows(sng6)("退職所得収入金額").ToString
                JKENAS(sng6 - 50).Text = ds1.Rows(sng6)("退職所得必要経費等").ToString
                JKEEB(sng6 - 50).Text = ds1.Rows(sng6)("退職所得所得金額").ToString
                HHFEE(sng6 - 50).Text = ds1.Rows(sng6)("上記以外の所得収入金額").ToString
                HHKENAS(sng6 - 50).Text = ds1.Rows(sng6)("上記以外の所得必要経費等").ToString
                HHKEEB(sng6 - 50).Text = ds1.Rows(sng6)("上記以外の所得所得金額").ToString
                GKFEE(sng6 - 50).Text = CStr(Val(ds1.Rows(sng6)("給与所得所得金額").ToString) + Val(ds1.Rows(sng6)("事業所得所得金額").ToString) + Val(ds1.Rows(sng6)("雑所得所得金額").ToString) + Val(ds1.Rows(sng6)("配当所得所得金額").ToString) + Val(ds1.Rows(sng6)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng6)("退職所得所得金額").ToString) + Val(ds1.Rows(sng6)("上記以外の所得所得金額").ToString))
                HHKAGK(sng6 - 50).Text = ds1.Rows(sng6)("配偶者特別控除額").ToString
                ZKNOS(sng6 - 50).Text = ds1.Rows(sng6)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The seventh button covers rows 60 to 64.
        If RadioButton7.Checked = True Then
            For sng7 = 60 To Math.Min(64, ds1.Rows.Count - 1)
                SHIMEI(sng7 - 60).Text = ds1.Rows(sng7)("氏名").ToString
                WIFE(sng7 - 60).Text = ds1.Rows(sng7)("配偶者氏名").ToString
                WFEE(sng7 - 60).Text = ds1.Rows(sng7)("給与所得収入金額").ToString
                WKENAS(sng7 - 60).Text = ds1.Rows(sng7)("給与所得必要経費等").ToString
                WKEEB(sng7 - 60).Text = ds1.Rows(sng7)("給与所得所得金額").ToString
                HFEE(sng7 - 60).Text = ds1.Rows(sng7)("事業所得収入金額").ToString
                HKENAS(sng7 - 60).Text = ds1.Rows(sng7)("事業所得必要経費等").ToString
                HKEEB(sng7 - 60).Text = ds1.Rows(sng7)("事業所得所得金額").ToString
                ZFEE(sng7 - 60).Text = ds1.Rows(sng7)("雑所得収入金額").ToString
                ZKENAS(sng7 - 60).Text = ds1.Rows(sng7)("雑所得必要経費等").ToString
                ZKEEB(sng7 - 60).Text = ds1.Rows(sng7)("雑所得所得金額").ToString
                HUFEE(sng7 - 60).Text = ds1.Rows(sng7)("配当所得収入金額").ToString
                HUKENAS(sng7 - 60).Text = ds1.Rows(sng7)("配当所得必要経費等").ToString
                HUKEEB(sng7 - 60).Text = ds1.Rows(sng7)("配当所得所得金額").ToString
                RFEE(sng7 - 60).Text = ds1.Rows(sng7)("不動産所得収入金額").ToString
                RKENAS(sng7 - 60).Text = ds1.Rows(sng7)("不動産所得必要経費等").ToString
                RKEEB(sng7 - 60).Text = ds1.Rows(sng7)("不動産所得所得金額").ToString
                JFEE(sng7 - 60).Text = ds1.Rows(sng7)("退職所得収入金額").ToString
                JKENAS(sng7 - 60).Text = ds1.Rows(sng7)("退職所得必要経費等").ToString
                JKEEB(sng7 - 60).Text = ds1.Rows(sng7)("退職所得所得金額").ToString
                HHFEE(sng7 - 60).Text = ds1.Rows(sng7)("上記以外の所得収入金額").ToString
                HHKENAS(sng7 - 60).Text = ds1.Rows(sng7)("上記以外の所得必要経費等").ToString
                HHKEEB(sng7 - 60).Text = ds1.Rows(sng7)("上記以外の所得所得金額").ToString
                ' CStr turns the Double sum into text without separators, such as "1500000". The
                ' final pass can therefore still read the whole value back with Val.
                GKFEE(sng7 - 60).Text = CStr(Val(ds1.Rows(sng7)("給与所得所得金額").ToString) + Val(ds1.Rows(sng7)("事業所得所得金額").ToString) + Val(ds1.Rows(sng7)("雑所得所得金額").ToString) + Val(ds1.Rows(sng7)("配当所得所得金額").ToString) + Val(ds1.Rows(sng7)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng7)("退職所得所得金額").ToString) + Val(ds1.Rows(sng7)("上記以外の所得所得金額").ToString))
                HHKAGK(sng7 - 60).Text = ds1.Rows(sng7)("配偶者特別控除額").ToString
                ZKNOS(sng7 - 60).Text = ds1.Rows(sng7)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The eighth button covers rows 70 to 74.
        If RadioButton8.Checked = True Then
            ' With 72 rows the bound is Math.Min(74, 71) = 71, so screen rows 0 and 1 are filled
            ' from rows 70 and 71.
            For sng8 = 70 To Math.Min(74, ds1.Rows.Count - 1)
                SHIMEI(sng8 - 70).Text = ds1.Rows(sng8)("氏名").ToString
                WIFE(sng8 - 70).Text = ds1.Rows(sng8)("配偶者氏名").ToString
                WFEE(sng8 - 70).Text = ds1.Rows(sng8)("給与所得収入金額").ToString
                WKENAS(sng8 - 70).Text = ds1.Rows(sng8)("給与所得必要経費等").ToString
                WKEEB(sng8 - 70).Text = ds1.Rows(sng8)("給与所得所得金額").ToString
                HFEE(sng8 - 70).Text = ds1.Rows(sng8)("事業所得収入金額").ToString
                HKENAS(sng8 - 70).Text = ds1.Rows(sng8)("事業所得必要経費等").ToString
                HKEEB(sng8 - 70).Text = ds1.Rows(sng8)("事業所得所得金額").ToString
                ZFEE(sng8 - 70).Text = ds1.Rows(sng8)("雑所得収入金額").ToString
                ZKENAS(sng8 - 70).Text = ds1.Rows(sng8)("雑所得必要経費等").ToString
                ZKEEB(sng8 - 70).Text = ds1.Rows(sng8)("雑所得所得金額").ToString
                HUFEE(sng8 - 70).Text = ds1.Rows(sng8)("配当所得収入金額").ToString
                HUKENAS(sng8 - 70).Text = ds1.Rows(sng8)("配当所得必要経費等").ToString
                HUKEEB(sng8 - 70).Text = ds1.Rows(sng8)("配当所得所得金額").ToString
                RFEE(sng8 - 70).Text = ds1.Rows(sng8)("不動産所得収入金額").ToString
                RKENAS(sng8 - 70).Text = ds1.Rows(sng8)("不動産所得必要経費等").ToString
                RKEEB(sng8 - 70).Text = ds1.Rows(sng8)("不動産所得所得金額").ToString
                JFEE(sng8 - 70).Text = ds1.Rows(sng8)("退職所得収入金額").ToString
                JKENAS(sng8 - 70).Text = ds1.Rows(sng8)("退職所得必要経費等").ToString
                JKEEB(sng8 - 70).Text = ds1.Rows(sng8)("退職所得所得金額").ToString
                HHFEE(sng8 - 70).Text = ds1.Rows(sng8)("上記以外の所得収入金額").ToString
                HHKENAS(sng8 - 70).Text = ds1.Rows(sng8)("上記以外の所得必要経費等").ToString
                HHKEEB(sng8 - 70).Text = ds1.Rows(sng8)("上記以外の所得所得金額").ToString
                GKFEE(sng8 - 70).Text = CStr(Val(ds1.Rows(sng8)("給与所得所得金額").ToString) + Val(ds1.Rows(sng8)("事業所得所得金額").ToString) + Val(ds1.Rows(sng8)("雑所得所得金額").ToString) + Val(ds1.Rows(sng8)("配当所得所得金額").ToString) + Val(ds1.Rows(sng8)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng8)("退職所得所得金額").ToString) + Val(ds1.Rows(sng8)("上記以外の所得所得金額").ToString))
                HHKAGK(sng8 - 70).Text = ds1.Rows(sng8)("配偶者特別控除額").ToString
                ZKNOS(sng8 - 70).Text = ds1.Rows(sng8)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The ninth button covers rows 80 to 84.
        If RadioButton9.Checked = True Then
            ' With 83 rows the bound is Math.Min(84, 82) = 82, so rows 80 to 82 fill screen rows 0
            ' to 2.
            For sng9 = 80 To Math.Min(84, ds1.Rows.Count - 1)
                SHIMEI(sng9 - 80).Text = ds1.Rows(sng9)("氏名").ToString
                WIFE(sng9 - 80).Text = ds1.Rows(sng9)("配偶者氏名").ToString
                WFEE(sng9 - 80).Text = ds1.Rows(sng9)("給与所得収入金額").ToString
                WKENAS(sng9 - 80).Text = ds1.Rows(sng9)("給与所得必要経費等").ToString
                WKEEB(sng9 - 80).Text = ds1.Rows(sng9)("給与所得所得金額").ToString
                HFEE(sng9 - 80).Text = ds1.Rows(sng9)("事業所得収入金額").ToString
                HKENAS(sng9 - 80).Text = ds1.Rows(sng9)("事業所得必要経費等").ToString
                HKEEB(sng9 - 80).Text = ds1.Rows(sng9)("事業所得所得金額").ToString
                ZFEE(sng9 - 80).Text = ds1.Rows(sng9)("雑所得収入金額").ToString
                ZKENAS(sng9 - 80).Text = ds1.Rows(sng9)("雑所得必要経費等").ToString
                ZKEEB(sng9 - 80).Text = ds1.Rows(sng9)("雑所得所得金額").ToString
                HUFEE(sng9 - 80).Text = ds1.Rows(sng9)("配当所得収入金額").ToString
                HUKENAS(sng9 - 80).Text = ds1.Rows(sng9)("配当所得必要経費等").ToString
                HUKEEB(sng9 - 80).Text = ds1.Rows(sng9)("配当所得所得金額").ToString
                RFEE(sng9 - 80).Text = ds1.Rows(sng9)("不動産所得収入金額").ToString
                RKENAS(sng9 - 80).Text = ds1.Rows(sng9)("不動産所得必要経費等").ToString
                RKEEB(sng9 - 80).Text = ds1.Rows(sng9)("不動産所得所得金額").ToString
                JFEE(sng9 - 80).Text = ds1.Rows(sng9)("退職所得収入金額").ToString
                JKENAS(sng9 - 80).Text = ds1.Rows(sng9)("退職所得必要経費等").ToString
                JKEEB(sng9 - 80).Text = ds1.Rows(sng9)("退職所得所得金額").ToString
                HHFEE(sng9 - 80).Text = ds1.Rows(sng9)("上記以外の所得収入金額").ToString
                HHKENAS(sng9 - 80).Text = ds1.Rows(sng9)("上記以外の所得必要経費等").ToString
                HHKEEB(sng9 - 80).Text = ds1.Rows(sng9)("上記以外の所得所得金額").ToString
                GKFEE(sng9 - 80).Text = CStr(Val(ds1.Rows(sng9)("給与所得所得金額").ToString) + Val(ds1.Rows(sng9)("事業所得所得金額").ToString) + Val(ds1.Rows(sng9)("雑所得所得金額").ToString) + Val(ds1.Rows(sng9)("配当所得所得金額").ToString) + Val(ds1.Rows(sng9)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng9)("退職所得所得金額").ToString) + Val(ds1.Rows(sng9)("上記以外の所得所得金額").ToString))
                HHKAGK(sng9 - 80).Text = ds1.Rows(sng9)("配偶者特別控除額").ToString
                ZKNOS(sng9 - 80).Text = ds1.Rows(sng9)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' The tenth button is the last page and covers rows 90 to 94, so 94 is the highest row
        ' index that any button in this method can show.
        If RadioButton10.Checked = True Then
            ' With 100 rows the bound is Math.Min(94, 99) = 94, so rows 90 to 94 fill all five
            ' screen rows.
            For sng10 = 90 To Math.Min(94, ds1.Rows.Count - 1)
                SHIMEI(sng10 - 90).Text = ds1.Rows(sng10)("氏名").ToString
                WIFE(sng10 - 90).Text = ds1.Rows(sng10)("配偶者氏名").ToString
                WFEE(sng10 - 90).Text = ds1.Rows(sng10)("給与所得収入金額").ToString
                WKENAS(sng10 - 90).Text = ds1.Rows(sng10)("給与所得必要経費等").ToString
                WKEEB(sng10 - 90).Text = ds1.Rows(sng10)("給与所得所得金額").ToString
                HFEE(sng10 - 90).Text = ds1.Rows(sng10)("事業所得収入金額").ToString
                HKENAS(sng10 - 90).Text = ds1.Rows(sng10)("事業所得必要経費等").ToString
                HKEEB(sng10 - 90).Text = ds1.Rows(sng10)("事業所得所得金額").ToString
                ZFEE(sng10 - 90).Text = ds1.Rows(sng10)("雑所得収入金額").ToString
                ZKENAS(sng10 - 90).Text = ds1.Rows(sng10)("雑所得必要経費等").ToString
                ZKEEB(sng10 - 90).Text = ds1.Rows(sng10)("雑所得所得金額").ToString
                HUFEE(sng10 - 90).Text = ds1.Rows(sng10)("配当所得収入金額").ToString
                HUKENAS(sng10 - 90).Text = ds1.Rows(sng10)("配当所得必要経費等").ToString
                HUKEEB(sng10 - 90).Text = ds1.Rows(sng10)("配当所得所得金額").ToString
                RFEE(sng10 - 90).Text = ds1.Rows(sng10)("不動産所得収入金額").ToString
                RKENAS(sng10 - 90).Text = ds1.Rows(sng10)("不動産所得必要経費等").ToString
                RKEEB(sng10 - 90).Text = ds1.Rows(sng10)("不動産所得所得金額").ToString
                JFEE(sng10 - 90).Text = ds1.Rows(sng10)("退職所得収入金額").ToString
                JKENAS(sng10 - 90).Text = ds1.Rows(sng10)("退職所得必要経費等").ToString
                JKEEB(sng10 - 90).Text = ds1.Rows(sng10)("退職所得所得金額").ToString
                HHFEE(sng10 - 90).Text = ds1.Rows(sng10)("上記以外の所得収入金額").ToString
                HHKENAS(sng10 - 90).Text = ds1.Rows(sng10)("上記以外の所得必要経費等").ToString
                HHKEEB(sng10 - 90).Text = ds1.Rows(sng10)("上記以外の所得所得金額").ToString
                GKFEE(sng10 - 90).Text = CStr(Val(ds1.Rows(sng10)("給与所得所得金額").ToString) + Val(ds1.Rows(sng10)("事業所得所得金額").ToString) + Val(ds1.Rows(sng10)("雑所得所得金額").ToString) + Val(ds1.Rows(sng10)("配当所得所得金額").ToString) + Val(ds1.Rows(sng10)("不動産所得所得金額").ToString) + Val(ds1.Rows(sng10)("退職所得所得金額").ToString) + Val(ds1.Rows(sng10)("上記以外の所得所得金額").ToString))
                HHKAGK(sng10 - 90).Text = ds1.Rows(sng10)("配偶者特別控除額").ToString
                ZKNOS(sng10 - 90).Text = ds1.Rows(sng10)("控除対象者の配偶者の有無").ToString
            Next
        End If

        ' This pass must run after all the filling above. Val stops at the first comma, so
        ' Val("1,234") is 1. Any arithmetic on these boxes after this point would read wrong
        ' numbers. The total above avoids this because it is computed earlier, from the database
        ' values.
        For sng17 = 0 To Math.Min(4, ds1.Rows.Count - 1)
            ' Val reads only the leading numeric part of the text and returns 0 for an empty box.
            ' A blank amount therefore ends up displayed as "0".
            sng18 = CDec(Val(WFEE(sng17).Text))
            ' Each box is read back from the text just written. A value such as "650000" gives
            ' 650000, while text that starts with a non-digit gives 0.
            sng19 = CDec(Val(WKENAS(sng17).Text))
            sng20 = CDec(Val(WKEEB(sng17).Text))
            sng21 = CDec(Val(HFEE(sng17).Text))
            sng22 = CDec(Val(HKENAS(sng17).Text))
            sng23 = CDec(Val(HKEEB(sng17).Text))
            sng24 = CDec(Val(ZFEE(sng17).Text))
            sng25 = CDec(Val(ZKENAS(sng17).Text))
            sng26 = CDec(Val(ZKEEB(sng17).Text))
            sng27 = CDec(Val(HUFEE(sng17).Text))
            sng28 = CDec(Val(HUKENAS(sng17).Text))
            sng29 = CDec(Val(HUKEEB(sng17).Text))
            sng30 = CDec(Val(RFEE(sng17).Text))
            sng31 = CDec(Val(RKENAS(sng17).Text))
            sng32 = CDec(Val(RKEEB(sng17).Text))
            sng33 = CDec(Val(JFEE(sng17).Text))
            sng34 = CDec(Val(JKENAS(sng17).Text))
            sng35 = CDec(Val(JKEEB(sng17).Text))
            sng36 = CDec(Val(HHFEE(sng17).Text))
            sng37 = CDec(Val(HHKENAS(sng17).Text))
            sng38 = CDec(Val(HHKEEB(sng17).Text))
            ' The total box still holds plain CStr output such as "850000", so Val reads the whole
            ' number here.
            sng39 = CDec(Val(GKFEE(sng17).Text))
            ' CDec converts the Double returned by Val to Decimal; a whole amount such as 38000
            ' converts exactly.
            sng40 = CDec(Val(HHKAGK(sng17).Text))
            ' This box is read the same way as the amounts, so after this pass it shows whatever
            ' number Val finds at the start of its text, or 0 when there is none.
            sng41 = CDec(Val(ZKNOS(sng17).Text))
            ' "#,##0" shows whole numbers with a comma every three digits and drops any fractional
            ' part by rounding. For example, 1234567 becomes "1,234,567", and 0 stays "0".
            WFEE(sng17).Text = sng18.ToString("#,##0")
            ' The format takes its group separator from the current culture, which is a comma
            ' under Japanese or English culture settings.
            WKENAS(sng17).Text = sng19.ToString("#,##0")
            WKEEB(sng17).Text = sng20.ToString("#,##0")
            HFEE(sng17).Text = sng21.ToString("#,##0")
            HKENAS(sng17).Text = sng22.ToString("#,##0")
            HKEEB(sng17).Text = sng23.ToString("#,##0")
            ZFEE(sng17).Text = sng24.ToString("#,##0")
            ZKENAS(sng17).Text = sng25.ToString("#,##0")
            ZKEEB(sng17).Text = sng26.ToString("#,##0")
            HUFEE(sng17).Text = sng27.ToString("#,##0")
            HUKENAS(sng17).Text = sng28.ToString("#,##0")
            HUKEEB(sng17).Text = sng29.ToString("#,##0")
            RFEE(sng17).Text = sng30.ToString("#,##0")
            RKENAS(sng17).Text = sng31.ToString("#,##0")
            RKEEB(sng17).Text = sng32.ToString("#,##0")
            JFEE(sng17).Text = sng33.ToString("#,##0")
            JKENAS(sng17).Text = sng34.ToString("#,##0")
            JKEEB(sng17).Text = sng35.ToString("#,##0")
            HHFEE(sng17).Text = sng36.ToString("#,##0")
            HHKENAS(sng17).Text = sng37.ToString("#,##0")
            HHKEEB(sng17).Text = sng38.ToString("#,##0")
            ' The total is reformatted in the same way as the other amounts, so 850000 is
            ' displayed as "850,000".
            GKFEE(sng17).Text = sng39.ToString("#,##0")
            ' A fractional deduction such as 12345.6 is rounded for display and shown as "12,346".
            HHKAGK(sng17).Text = sng40.ToString("#,##0")
            ' This is the last of the 24 reformatted boxes per row. The filled boxes this pass
            ' leaves alone are the name and spouse-name boxes.
            ZKNOS(sng17).Text = sng41.ToString("#,##0")
        Next

    End Sub
End Class
