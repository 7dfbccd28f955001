' Loads rows of the 保険料控除申告書 table, each joined with the person's 氏名, from a local Access database
' and shows ten of them at a time in a grid of text boxes on the form. RefreshData does all of it
' in order: it fills two DataTables and gathers the numbered text boxes into per-column arrays, so
' slot i means row i of the page. It then copies the page picked by RadioButton1 to RadioButton10,
' deriving two sum columns as it goes. Last, it reformats the shown numbers with thousands
' separators. That pass reads back the text the copy step just wrote, so it must run after it.
Imports System.Data.OleDb
Partial Public Class 保険料控除申告書データ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call queries both tables afresh and rebuilds the control arrays. Only the text boxes
    ''' carry anything from one call to the next, because boxes the current page does not reach are
    ''' never cleared.
    ''' </summary>
    Private Sub RefreshData()
        Dim cn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        ' The database path is fixed here. The Jet 4.0 OLE DB provider it names exists only as a
        ' 32-bit provider, so the connection opens only in a 32-bit process.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "C:\給与計算体験版\給与計算体験版DB" & ".mdb"


        ' The inner join keeps only declaration rows whose WoID matches a 整理番号. A person with no
        ' declaration row is absent and one with two rows appears twice. There is no ORDER BY, so
        ' the order Jet returns decides which rows land on which page. The ".*" brings every
        ' declaration column, and the copy steps below read them by name.
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名, 保険料控除申告書.* FROM 保険料控除申告書 INNER JOIN サービス実施者 ON 保険料控除申告書.WoID = サービス実施者.整理番号; ", cn)
        ' Fill opens the closed connection itself and closes it again afterwards, so no Open or
        ' Close call is needed. A missing file, table or column raises an exception here, since
        ' nothing catches it.
        da.Fill(dt)

        ' Lists every name in サービス実施者 whether or not it has a declaration row. Only page 1 uses
        ' it, and only when the joined result above is empty.
        da = New OleDbDataAdapter("SELECT サービス実施者.氏名 FROM サービス実施者 ", cn)
        Dim dt2 As New DataTable
        da.Fill(dt2)


        ' Slot i of every array is the i-th row of the page shown, and its box carries the suffix
        ' i + 1, so 氏名(0) is txt氏名1. Each array must hold exactly ten boxes because every page
        ' loop writes up to index 9.
        Dim 氏名(9) As TextBox
        氏名(0) = txt氏名1
        氏名(1) = txt氏名2
        氏名(2) = txt氏名3
        氏名(3) = txt氏名4
        氏名(4) = txt氏名5
        氏名(5) = txt氏名6
        氏名(6) = txt氏名7
        氏名(7) = txt氏名8
        氏名(8) = txt氏名9
        氏名(9) = txt氏名10
        ' One array per grid column, each filled below in the same 0-to-9 order. 生命保険料控除額 and E
        ' are computed from other columns rather than read from a field of their own.
        Dim A(9), B(9), C(9), D(9), イ(9), ロ(9), ハ(9), ニ(9), ホ(9), へ(9), ト(9), チ(9) As TextBox
        Dim 生命保険料控除額(9), E(9), 損害保険料控除額(9), 社会保険料控除額(9) As TextBox
        Dim 共済協約(9), 掛金(9), 共済制度(9) As TextBox

        イ(0) = txtイ1
        イ(1) = txtイ2
        イ(2) = txtイ3
        イ(3) = txtイ4
        イ(4) = txtイ5
        イ(5) = txtイ6
        イ(6) = txtイ7
        イ(7) = txtイ8
        イ(8) = txtイ9
        イ(9) = txtイ10

        ロ(0) = txtロ1
        ロ(1) = txtロ2
        ロ(2) = txtロ3
        ロ(3) = txtロ4
        ロ(4) = txtロ5
        ロ(5) = txtロ6
        ロ(6) = txtロ7
        ロ(7) = txtロ8
        ロ(8) = txtロ9
        ロ(9) = txtロ10

        ハ(0) = txtハ1
        ハ(1) = txtハ2
        ハ(2) = txtハ3
        ハ(3) = txtハ4
        ハ(4) = txtハ5
        ハ(5) = txtハ6
        ハ(6) = txtハ7
        ハ(7) = txtハ8
        ハ(8) = txtハ9
        ハ(9) = txtハ10

        ニ(0) = txtニ1
        ニ(1) = txtニ2
        ニ(2) = txtニ3
        ニ(3) = txtニ4
        ニ(4) = txtニ5
        ニ(5) = txtニ6
        ニ(6) = txtニ7
        ニ(7) = txtニ8
        ニ(8) = txtニ9
        ニ(9) = txtニ10

        ホ(0) = txtホ1
        ホ(1) = txtホ2
        ホ(2) = txtホ3
        ホ(3) = txtホ4
        ホ(4) = txtホ5
        ホ(5) = txtホ6
        ホ(6) = txtホ7
        ホ(7) = txtホ8
        ホ(8) = txtホ9
        ホ(9) = txtホ10

        へ(0) = txtヘ1
        へ(1) = txtヘ2
        へ(2) = txtヘ3
        へ(3) = txtヘ4
        へ(4) = txtヘ5
        へ(5) = txtヘ6
        へ(6) = txtヘ7
        へ(7) = txtヘ8
        へ(8) = txtヘ9
        へ(9) = txtヘ10

        ト(0) = txtト1
        ト(1) = txtト2
        ト(2) = txtト3
        ト(3) = txtト4
        ト(4) = txtト5
        ト(5) = txtト6
        ト(6) = txtト7
        ト(7) = txtト8
        ト(8) = txtト9
        ト(9) = txtト10

        チ(0) = txtチ1
        チ(1) = txtチ2
        チ(2) = txtチ3
        チ(3) = txtチ4
        チ(4) = txtチ5
        チ(5) = txtチ6
        チ(6) = txtチ7
        チ(7) = txtチ8
        チ(8) = txtチ9
        チ(9) = txtチ10

        生命保険料控除額(0) = txt生命保険料控除額1
        生命保険料控除額(1) = txt生命保険料控除額2
        生命保険料控除額(2) = txt生命保険料控除額3
        生命保険料控除額(3) = txt生命保険料控除額4
        生命保険料控除額(4) = txt生命保険料控除額5
        生命保険料控除額(5) = txt生命保険料控除額6
        生命保険料控除額(6) = txt生命保険料控除額7
        生命保険料控除額(7) = txt生命保険料控除額8
        生命保険料控除額(8) = txt生命保険料控除額9
        生命保険料控除額(9) = txt生命保険料控除額10

        ' A to D are copied straight from the fields of the same names. E, further down, is
        ' derived from C and D.
        A(0) = txtA1
        A(1) = txtA2
        A(2) = txtA3
        A(3) = txtA4
        A(4) = txtA5
        A(5) = txtA6
        A(6) = txtA7
        A(7) = txtA8
        A(8) = txtA9
        A(9) = txtA10

        B(0) = txtB1
        B(1) = txtB2
        B(2) = txtB3
        B(3) = txtB4
        B(4) = txtB5
        B(5) = txtB6
        B(6) = txtB7
        B(7) = txtB8
        B(8) = txtB9
        B(9) = txtB10

        C(0) = txtC1
        C(1) = txtC2
        C(2) = txtC3
        C(3) = txtC4
        C(4) = txtC5
        C(5) = txtC6
        C(6) = txtC7
        C(7) = txtC8
        C(8) = txtC9
        C(9) = txtC10

        D(0) = txtD1
        D(1) = txtD2
        D(2) = txtD3
        D(3) = txtD4
        D(4) = txtD5
        D(5) = txtD6
        D(6) = txtD7
        D(7) = txtD8
        D(8) = txtD9
        D(9) = txtD10

        E(0) = txtE1
        E(1) = txtE2
        E(2) = txtE3
        E(3) = txtE4
        E(4) = txtE5
        E(5) = txtE6
        E(6) = txtE7
        E(7) = txtE8
        E(8) = txtE9
        E(9) = txtE10

        損害保険料控除額(0) = txt損害保険料控除額1
        損害保険料控除額(1) = txt損害保険料控除額2
        損害保険料控除額(2) = txt損害保険料控除額3
        損害保険料控除額(3) = txt損害保険料控除額4
        損害保険料控除額(4) = txt損害保険料控除額5
        損害保険料控除額(5) = txt損害保険料控除額6
        損害保険料控除額(6) = txt損害保険料控除額7
        損害保険料控除額(7) = txt損害保険料控除額8
        損害保険料控除額(8) = txt損害保険料控除額9
        損害保険料控除額(9) = txt損害保険料控除額10

        社会保険料控除額(0) = txt社会保険料控除額1
        社会保険料控除額(1) = txt社会保険料控除額2
        社会保険料控除額(2) = txt社会保険料控除額3
        社会保険料控除額(3) = txt社会保険料控除額4
        社会保険料控除額(4) = txt社会保険料控除額5
        社会保険料控除額(5) = txt社会保険料控除額6
        社会保険料控除額(6) = txt社会保険料控除額7
        社会保険料控除額(7) = txt社会保険料控除額8
        社会保険料控除額(8) = txt社会保険料控除額9
        社会保険料控除額(9) = txt社会保険料控除額10

        共済協約(0) = txt共済協約1
        共済協約(1) = txt共済協約2
        共済協約(2) = txt共済協約3
        共済協約(3) = txt共済協約4
        共済協約(4) = txt共済協約5
        共済協約(5) = txt共済協約6
        共済協約(6) = txt共済協約7
        共済協約(7) = txt共済協約8
        共済協約(8) = txt共済協約9
        共済協約(9) = txt共済協約10

        掛金(0) = txt掛金1
        掛金(1) = txt掛金2
        掛金(2) = txt掛金3
        掛金(3) = txt掛金4
        掛金(4) = txt掛金5
        掛金(5) = txt掛金6
        掛金(6) = txt掛金7
        掛金(7) = txt掛金8
        掛金(8) = txt掛金9
        掛金(9) = txt掛金10

        共済制度(0) = txt共済制度1
        共済制度(1) = txt共済制度2
        共済制度(2) = txt共済制度3
        共済制度(3) = txt共済制度4
        共済制度(4) = txt共済制度5
        共済制度(5) = txt共済制度6
        共済制度(6) = txt共済制度7
        共済制度(7) = txt共済制度8
        共済制度(8) = txt共済制度9
        共済制度(9) = txt共済制度10

        ' Page 1 covers rows 0 to 9. It is the only page with a fallback when the joined result is
        ' empty. Every other page writes nothing if its range lies past the last row.
        If RadioButton1.Checked Then
            If dt.Rows.Count > 0 Then
                ' Math.Min stops the loop at the last row. With 4 rows it runs 0 To 3, leaving
                ' boxes 5 to 10 with whatever they held before.
                For i As Integer = 0 To Math.Min(9, dt.Rows.Count - 1)

                    氏名(i).Text = dt(i)("氏名").ToString
                    イ(i).Text = dt(i)("イ").ToString
                    ロ(i).Text = dt(i)("ロ").ToString
                    ハ(i).Text = dt(i)("ハ").ToString
                    ニ(i).Text = dt(i)("ニ").ToString
                    ホ(i).Text = dt(i)("ホ").ToString
                    へ(i).Text = dt(i)("へ").ToString
                    ト(i).Text = dt(i)("ト").ToString
                    チ(i).Text = dt(i)("チ").ToString
                    生命保険料控除額(i).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                    A(i).Text = dt(i)("A").ToString
                    B(i).Text = dt(i)("B").ToString
                    C(i).Text = dt(i)("C").ToString
                    D(i).Text = dt(i)("D").ToString
                    ' E is the numeric sum of C and D, just as 生命保険料控除額 sums ト and チ above. Val
                    ' reads "5000" and "3000" as 8000. A null field gives an empty string and Val
                    ' gives 0 for it, so a missing part adds nothing.
                    E(i).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                    損害保険料控除額(i).Text = dt(i)("損保控除額").ToString
                    社会保険料控除額(i).Text = dt(i)("社会保険料控除").ToString
                    共済協約(i).Text = dt(i)("中小企業事業団の共済契約").ToString
                    掛金(i).Text = dt(i)("個人年金加入者掛金").ToString
                    共済制度(i).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString


                Next i
            Else
                ' Reached only when dt has no rows. It fills up to ten name boxes from dt2 and
                ' leaves every amount box as it was. The formatting loop below skips these slots
                ' too, because its bound works out to -1.
                For i As Integer = 0 To Math.Min(9, dt2.Rows.Count - 1)

                    氏名(i).Text = dt2(i)("氏名").ToString

                Next i

            End If

        End If

        ' Page 2 maps rows 10 to 19 onto slots 0 to 9 by subtracting 10. With 15 rows, i runs 10
        ' To 14 and fills slots 0 to 4. With 10 rows or fewer, the end falls below 10 and the body
        ' never runs.
        If RadioButton2.Checked Then
            For i As Integer = 10 To Math.Min(19, dt.Rows.Count - 1)

                氏名(i - 10).Text = dt(i)("氏名").ToString
                イ(i - 10).Text = dt(i)("イ").ToString
                ロ(i - 10).Text = dt(i)("ロ").ToString
                ハ(i - 10).Text = dt(i)("ハ").ToString
                ニ(i - 10).Text = dt(i)("ニ").ToString
                ホ(i - 10).Text = dt(i)("ホ").ToString
                へ(i - 10).Text = dt(i)("へ").ToString
                ト(i - 10).Text = dt(i)("ト").ToString
                チ(i - 10).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 10).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 10).Text = dt(i)("A").ToString
                B(i - 10).Text = dt(i)("B").ToString
                C(i - 10).Text = dt(i)("C").ToString
                D(i - 10).Text = dt(i)("D").ToString
                ' Both sums are taken from the database strings, not from the box text. That keeps
                ' them independent of the comma formatting applied later.
                E(i - 10).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 10).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 10).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 10).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 10).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 10).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 3: rows 20 to 29, slot i - 20, with the same columns and sums as page 2.
        If RadioButton3.Checked Then
            For i As Integer = 20 To Math.Min(29, dt.Rows.Count - 1)

                氏名(i - 20).Text = dt(i)("氏名").ToString
                イ(i - 20).Text = dt(i)("イ").ToString
                ロ(i - 20).Text = dt(i)("ロ").ToString
                ハ(i - 20).Text = dt(i)("ハ").ToString
                ニ(i - 20).Text = dt(i)("ニ").ToString
                ホ(i - 20).Text = dt(i)("ホ").ToString
                へ(i - 20).Text = dt(i)("へ").ToString
                ト(i - 20).Text = dt(i)("ト").ToString
                チ(i - 20).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 20).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 20).Text = dt(i)("A").ToString
                B(i - 20).Text = dt(i)("B").ToString
                C(i - 20).Text = dt(i)("C").ToString
                D(i - 20).Text = dt(i)("D").ToString
                E(i - 20).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 20).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 20).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 20).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 20).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 20).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 4: rows 30 to 39, so row 35 lands in slot 5, which is txt氏名6 and its neighbours.
        If RadioButton4.Checked Then
            For i As Integer = 30 To Math.Min(39, dt.Rows.Count - 1)

                氏名(i - 30).Text = dt(i)("氏名").ToString
                イ(i - 30).Text = dt(i)("イ").ToString
                ロ(i - 30).Text = dt(i)("ロ").ToString
                ハ(i - 30).Text = dt(i)("ハ").ToString
                ニ(i - 30).Text = dt(i)("ニ").ToString
                ホ(i - 30).Text = dt(i)("ホ").ToString
                へ(i - 30).Text = dt(i)("へ").ToString
                ト(i - 30).Text = dt(i)("ト").ToString
                チ(i - 30).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 30).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 30).Text = dt(i)("A").ToString
                B(i - 30).Text = dt(i)("B").ToString
                C(i - 30).Text = dt(i)("C").ToString
                D(i - 30).Text = dt(i)("D").ToString
                E(i - 30).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 30).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 30).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 30).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 30).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 30).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 5: rows 40 to 49. With 43 rows, only slots 0 to 2 are written.
        If RadioButton5.Checked Then
            For i As Integer = 40 To Math.Min(49, dt.Rows.Count - 1)

                氏名(i - 40).Text = dt(i)("氏名").ToString
                イ(i - 40).Text = dt(i)("イ").ToString
                ロ(i - 40).Text = dt(i)("ロ").ToString
                ハ(i - 40).Text = dt(i)("ハ").ToString
                ニ(i - 40).Text = dt(i)("ニ").ToString
                ホ(i - 40).Text = dt(i)("ホ").ToString
                へ(i - 40).Text = dt(i)("へ").ToString
                ト(i - 40).Text = dt(i)("ト").ToString
                チ(i - 40).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 40).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 40).Text = dt(i)("A").ToString
                B(i - 40).Text = dt(i)("B").ToString
                C(i - 40).Text = dt(i)("C").ToString
                D(i - 40).Text = dt(i)("D").ToString
                E(i - 40).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 40).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 40).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 40).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 40).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 40).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 6: rows 50 to 59, offset 50. The body is identical to the other pages, so a column
        ' change must be repeated in all ten blocks.
        If RadioButton6.Checked Then
            For i As Integer = 50 To Math.Min(59, dt.Rows.Count - 1)

                氏名(i - 50).Text = dt(i)("氏名").ToString
                イ(i - 50).Text = dt(i)("イ").ToString
                ロ(i - 50).Text = dt(i)("ロ").ToString
                ハ(i - 50).Text = dt(i)("ハ").ToString
                ニ(i - 50).Text = dt(i)("ニ").ToString
                ホ(i - 50).Text = dt(i)("ホ").ToString
                へ(i - 50).Text = dt(i)("へ").ToString
                ト(i - 50).Text = dt(i)("ト").ToString
                チ(i - 50).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 50).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 50).Text = dt(i)("A").ToString
                B(i - 50).Text = dt(i)("B").ToString
                C(i - 50).Text = dt(i)("C").ToString
                D(i - 50).Text = dt(i)("D").ToString
                E(i - 50).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 50).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 50).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 50).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 50).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 50).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 7: rows 60 to 69, slot i - 60.
        If RadioButton7.Checked Then
            For i As Integer = 60 To Math.Min(69, dt.Rows.Count - 1)

                氏名(i - 60).Text = dt(i)("氏名").ToString
                イ(i - 60).Text = dt(i)("イ").ToString
                ロ(i - 60).Text = dt(i)("ロ").ToString
                ハ(i - 60).Text = dt(i)("ハ").ToString
                ニ(i - 60).Text = dt(i)("ニ").ToString
                ホ(i - 60).Text = dt(i)("ホ").ToString
                へ(i - 60).Text = dt(i)("へ").ToString
                ト(i - 60).Text = dt(i)("ト").ToString
                チ(i - 60).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 60).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 60).Text = dt(i)("A").ToString
                B(i - 60).Text = dt(i)("B").ToString
                C(i - 60).Text = dt(i)("C").ToString
                D(i - 60).Text = dt(i)("D").ToString
                E(i - 60).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 60).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 60).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 60).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 60).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 60).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 8: rows 70 to 79, slot i - 70.
        If RadioButton8.Checked Then
            For i As Integer = 70 To Math.Min(79, dt.Rows.Count - 1)

                氏名(i - 70).Text = dt(i)("氏名").ToString
                イ(i - 70).Text = dt(i)("イ").ToString
                ロ(i - 70).Text = dt(i)("ロ").ToString
                ハ(i - 70).Text = dt(i)("ハ").ToString
                ニ(i - 70).Text = dt(i)("ニ").ToString
                ホ(i - 70).Text = dt(i)("ホ").ToString
                へ(i - 70).Text = dt(i)("へ").ToString
                ト(i - 70).Text = dt(i)("ト").ToString
                チ(i - 70).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 70).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 70).Text = dt(i)("A").ToString
                B(i - 70).Text = dt(i)("B").ToString
                C(i - 70).Text = dt(i)("C").ToString
                D(i - 70).Text = dt(i)("D").ToString
                E(i - 70).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 70).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 70).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 70).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 70).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 70).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 9: rows 80 to 89, slot i - 80.
        If RadioButton9.Checked Then
            For i As Integer = 80 To Math.Min(89, dt.Rows.Count - 1)

                氏名(i - 80).Text = dt(i)("氏名").ToString
                イ(i - 80).Text = dt(i)("イ").ToString
                ロ(i - 80).Text = dt(i)("ロ").ToString
                ハ(i - 80).Text = dt(i)("ハ").ToString
                ニ(i - 80).Text = dt(i)("ニ").ToString
                ホ(i - 80).Text = dt(i)("ホ").ToString
                へ(i - 80).Text = dt(i)("へ").ToString
                ト(i - 80).Text = dt(i)("ト").ToString
                チ(i - 80).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 80).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 80).Text = dt(i)("A").ToString
                B(i - 80).Text = dt(i)("B").ToString
                C(i - 80).Text = dt(i)("C").ToString
                D(i - 80).Text = dt(i)("D").ToString
                E(i - 80).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 80).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 80).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 80).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 80).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 80).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If

        ' Page 10: rows 90 to 99. No page reaches row 100 or beyond, so such rows are never shown.
        If RadioButton10.Checked Then
            For i As Integer = 90 To Math.Min(99, dt.Rows.Count - 1)

                氏名(i - 90).Text = dt(i)("氏名").ToString
                イ(i - 90).Text = dt(i)("イ").ToString
                ロ(i - 90).Text = dt(i)("ロ").ToString
                ハ(i - 90).Text = dt(i)("ハ").ToString
                ニ(i - 90).Text = dt(i)("ニ").ToString
                ホ(i - 90).Text = dt(i)("ホ").ToString
                へ(i - 90).Text = dt(i)("へ").ToString
                ト(i - 90).Text = dt(i)("ト").ToString
                チ(i - 90).Text = dt(i)("チ").ToString
                生命保険料控除額(i - 90).Text = Val(dt(i)("ト").ToString) + Val(dt(i)("チ").ToString)
                A(i - 90).Text = dt(i)("A").ToString
                B(i - 90).Text = dt(i)("B").ToString
                C(i - 90).Text = dt(i)("C").ToString
                D(i - 90).Text = dt(i)("D").ToString
                E(i - 90).Text = Val(dt(i)("C").ToString) + Val(dt(i)("D").ToString)
                損害保険料控除額(i - 90).Text = dt(i)("損保控除額").ToString
                社会保険料控除額(i - 90).Text = dt(i)("社会保険料控除").ToString
                共済協約(i - 90).Text = dt(i)("中小企業事業団の共済契約").ToString
                掛金(i - 90).Text = dt(i)("個人年金加入者掛金").ToString
                共済制度(i - 90).Text = dt(i)("心身障害者扶養共済制度に基づく契約").ToString

            Next i
        End If


        ' Scratch values, one per grid column. Each is overwritten for every row in the loop below
        ' and holds a box's parsed number only between reading it and writing it back.
        Dim cm As Decimal
        Dim ct As Decimal
        Dim ce As Decimal
        Dim cg As Decimal
        Dim cj As Decimal
        Dim cl As Decimal
        Dim co As Decimal
        Dim cq As Decimal
        Dim cを As Decimal

        Dim cs As Decimal
        Dim cu As Decimal
        Dim cv As Decimal

        Dim cw As Decimal
        Dim cy As Decimal
        Dim dc As Decimal

        Dim de As Decimal

        Dim dg As Decimal
        Dim di As Decimal
        Dim dn As Decimal

        ' The checked page's first row: 0 for RadioButton1, 40 for RadioButton5. Only the rows that
        ' page filled are formatted; a box it left keeps another page's text, "40,000" already.
        Dim 先頭 As Integer = 10 * Array.FindIndex({RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10}, Function(r) r.Checked)

        ' The bound mirrors the fill loops. For 43 rows with RadioButton5, 先頭 is 40 and the end is
        ' Min(9, 43 - 1 - 40) = 2. Slots 0 to 2 are formatted, exactly the boxes that rows 40 to
        ' 42 filled. When the page lies past the end, the bound is negative and nothing runs.
        For i As Integer = 0 To Math.Min(9, dt.Rows.Count - 1 - 先頭)

            ' Val stops reading at the first comma. It reads the raw database strings just written
            ' correctly, but it would turn "40,000" into 40. That is why only slots filled in this
            ' call may pass through here. Val's Double result is converted to Decimal on
            ' assignment.
            cm = Val(イ(i).Text)
            cw = Val(ロ(i).Text)
            cy = Val(ハ(i).Text)
            dc = Val(ニ(i).Text)
            de = Val(ホ(i).Text)
            dg = Val(へ(i).Text)
            di = Val(ト(i).Text)
            dn = Val(チ(i).Text)
            ' These two boxes hold the sums written by the copy step, so a total of 42000 comes
            ' back out as "42,000".
            co = Val(生命保険料控除額(i).Text)
            ct = Val(A(i).Text)
            ce = Val(B(i).Text)
            cg = Val(C(i).Text)
            cj = Val(D(i).Text)
            cl = Val(E(i).Text)
            cq = Val(損害保険料控除額(i).Text)
            cを = Val(社会保険料控除額(i).Text)
            cs = Val(共済協約(i).Text)
            cu = Val(掛金(i).Text)
            cv = Val(共済制度(i).Text)

            イ(i).Text = cm.ToString("#,##0")
            ロ(i).Text = cw.ToString("#,##0")
            ハ(i).Text = cy.ToString("#,##0")
            ニ(i).Text = dc.ToString("#,##0")
            ホ(i).Text = de.ToString("#,##0")
            へ(i).Text = dg.ToString("#,##0")
            ト(i).Text = di.ToString("#,##0")
            チ(i).Text = dn.ToString("#,##0")
            生命保険料控除額(i).Text = co.ToString("#,##0")

            ' "#,##0" groups thousands with the current culture's separator and shows no decimals.
            ' 1234.6 is rounded and displays as "1,235", and an empty box displays as "0".
            A(i).Text = ct.ToString("#,##0")
            B(i).Text = ce.ToString("#,##0")
            C(i).Text = cg.ToString("#,##0")
            D(i).Text = cj.ToString("#,##0")
            E(i).Text = cl.ToString("#,##0")
            損害保険料控除額(i).Text = cq.ToString("#,##0")
            社会保険料控除額(i).Text = cを.ToString("#,##0")
            共済協約(i).Text = cs.ToString("#,##0")
            掛金(i).Text = cu.ToString("#,##0")
            共済制度(i).Text = cv.ToString("#,##0")

        Next i

    End Sub

End Class
