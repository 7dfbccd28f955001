' Loads the payroll rows for the month chosen on the 登録 form and shows one page of ten of them on
' the 月別給与一覧表 form. Which page is shown depends on which of RadioButton1 to RadioButton10 is
' checked. Rows come from 給与 sorted by WoID, so page N holds rows (N-1)*10 to (N-1)*10+9 of that
' order. Each page first clears two parallel sets of ten text boxes, then writes the withholding
' tax and taxable amount into them, and then calls 合計.
Partial Module 月別給与一覧表表示
    Private Sub 読込2()
        ' The connection is never opened explicitly; each Fill opens it because it starts closed,
        ' and closes it again afterwards.
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' OleDb binds ? placeholders by position, not by name, so the single parameter added next
        ' fills this one. ORDER BY WoID fixes which rows land on which page.
        Dim da2 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 実施年月=?" + " ORDER BY WoID;", cn)
        da2.SelectCommand.Parameters.AddWithValue("@実施年月", 登録.cbo実施年月.Text)
        Dim da1 As System.Data.OleDb.OleDbDataAdapter
        Dim dt2 As DataTable = New DataTable
        da2.Fill(dt2)
        ' Reads the サービス実施者 record whose 整理番号 matches the number on the 登録 form, through the same
        ' connection, into dt1.
        da1 = New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn)
        da1.SelectCommand.Parameters.AddWithValue("@整理番号", 登録.txt実施者整理番号.Text)
        Dim dt1 As DataTable = New DataTable
        da1.Fill(dt1)

        With 月別給与一覧表

            Dim タイプ1 As Decimal
            Dim タイプ10 As Decimal
            Dim タイプ20 As Decimal
            Dim タイプ30 As Decimal
            Dim タイプ40 As Decimal
            Dim タイプ50 As Decimal
            Dim タイプ60 As Decimal
            Dim タイプ70 As Decimal
            Dim タイプ80 As Decimal
            Dim タイプ90 As Decimal
            Dim タイプ100 As Decimal

            Dim count As Short
            Dim i As Integer
            Dim i2 As Integer
            Dim i3 As Integer
            Dim i4 As Integer
            Dim i5 As Integer
            Dim i6 As Integer
            Dim i7 As Integer
            Dim i8 As Integer
            Dim i9 As Integer
            Dim i10 As Integer


            Dim aryTextBox() As TextBox = {.txt氏名1, .txt氏名2, .txt氏名3, .txt氏名4, .txt氏名5, _
                                           .txt氏名6, .txt氏名7, .txt氏名8, .txt氏名9, .txt氏名10}

            ' aryTB and aryTB2 are index-aligned: slot k of each shows the same payroll row, with
            ' the tax in aryTB and the taxable amount in aryTB2.
            Dim aryTB() As TextBox = {.txt源泉所得税1, .txt源泉所得税2, .txt源泉所得税3, .txt源泉所得税4, .txt源泉所得税5, _
                                      .txt源泉所得税6, .txt源泉所得税7, .txt源泉所得税8, .txt源泉所得税9, .txt源泉所得税10}

            Dim aryTB2() As TextBox = {.txt課税対象額1, .txt課税対象額2, .txt課税対象額3, .txt課税対象額4, .txt課税対象額5, _
                                       .txt課税対象額6, .txt課税対象額7, .txt課税対象額8, .txt課税対象額9, .txt課税対象額10}

            ' Both columns are blanked first so a short page does not keep values from a
            ' previously shown page in its unused slots; e.g. with 25 rows and page 3 shown, slots
            ' 5 to 9 stay empty.
            For count = 0 To 9
                aryTB(count).Text = ""
                aryTB2(count).Text = ""
            Next count

            ' Each of the ten blocks below follows this pattern with a start row 10 higher per
            ' button, and each is tested on its own.
            If .RadioButton1.Checked = True Then
                ' Math.Min stops the loop at the last row, and when the page start is past the end
                ' the loop runs zero times; e.g. with 15 rows, page 3 runs For 20 To 14 and leaves
                ' every box blank.
                For i = 0 To Math.Min(9, dt2.Rows.Count - 1)
                    タイプ1 = dt2(i).Item("源泉所得税").ToString
                    タイプ10 = dt2(i).Item("課税対象額").ToString

                    ' Column values pass through their string form into Decimal and are shown with
                    ' thousands separators and no decimals, e.g. 1234567 as 1,234,567.
                    aryTB(i).Text = タイプ1.ToString("#,##0")
                    aryTB2(i).Text = タイプ10.ToString("#,##0")
                Next
                合計()
            End If
            If .RadioButton2.Checked = True Then

                For i2 = 10 To Math.Min(19, dt2.Rows.Count - 1)
                    タイプ20 = dt2(i2).Item("源泉所得税").ToString
                    タイプ30 = dt2(i2).Item("課税対象額").ToString

                    ' Row i2 goes to slot i2 - 10, so row 10 appears in the first box.
                    aryTB(i2 - 10).Text = タイプ20.ToString("#,##0")
                    aryTB2(i2 - 10).Text = タイプ30.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton3.Checked = True Then

                For i3 = 20 To Math.Min(29, dt2.Rows.Count - 1)
                    タイプ40 = dt2(i3).Item("源泉所得税").ToString
                    タイプ50 = dt2(i3).Item("課税対象額").ToString

                    aryTB(i3 - 20).Text = タイプ40.ToString("#,##0")
                    aryTB2(i3 - 20).Text = タイプ50.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton4.Checked = True Then


                For i4 = 30 To Math.Min(39, dt2.Rows.Count - 1)
                    タイプ60 = dt2(i4).Item("源泉所得税").ToString
                    タイプ70 = dt2(i4).Item("課税対象額").ToString

                    aryTB(i4 - 30).Text = タイプ60.ToString("#,##0")
                    aryTB2(i4 - 30).Text = タイプ70.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton5.Checked = True Then

                For i5 = 40 To Math.Min(49, dt2.Rows.Count - 1)
                    タイプ80 = dt2(i5).Item("源泉所得税").ToString
                    タイプ90 = dt2(i5).Item("課税対象額").ToString

                    aryTB(i5 - 40).Text = タイプ80.ToString("#,##0")
                    aryTB2(i5 - 40).Text = タイプ90.ToString("#,##0")
                Next
                合計()
            End If

            ' The タイプ variables are reused across pages in different roles; each holds only the
            ' value just read and carries nothing between blocks.
            If .RadioButton6.Checked = True Then

                For i6 = 50 To Math.Min(59, dt2.Rows.Count - 1)
                    タイプ100 = dt2(i6).Item("源泉所得税").ToString
                    タイプ1 = dt2(i6).Item("課税対象額").ToString

                    aryTB(i6 - 50).Text = タイプ100.ToString("#,##0")
                    aryTB2(i6 - 50).Text = タイプ1.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton7.Checked = True Then

                For i7 = 60 To Math.Min(69, dt2.Rows.Count - 1)
                    タイプ10 = dt2(i7).Item("源泉所得税").ToString
                    タイプ20 = dt2(i7).Item("課税対象額").ToString

                    aryTB(i7 - 60).Text = タイプ10.ToString("#,##0")
                    aryTB2(i7 - 60).Text = タイプ20.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton8.Checked = True Then


                For i8 = 70 To Math.Min(79, dt2.Rows.Count - 1)
                    タイプ30 = dt2(i8).Item("源泉所得税").ToString
                    タイプ40 = dt2(i8).Item("課税対象額").ToString

                    aryTB(i8 - 70).Text = タイプ30.ToString("#,##0")
                    aryTB2(i8 - 70).Text = タイプ40.ToString("#,##0")
                Next
                合計()
            End If

            If .RadioButton9.Checked = True Then

                For i9 = 80 To Math.Min(89, dt2.Rows.Count - 1)
                    タイプ50 = dt2(i9).Item("源泉所得税").ToString
                    タイプ60 = dt2(i9).Item("課税対象額").ToString

                    aryTB(i9 - 80).Text = タイプ50.ToString("#,##0")
                    aryTB2(i9 - 80).Text = タイプ60.ToString("#,##0")
                Next
                合計()
            End If


            If .RadioButton10.Checked = True Then

                ' The last page ends at row 99, so rows after the hundredth in the month's result
                ' are not shown under any button.
                For i10 = 90 To Math.Min(99, dt2.Rows.Count - 1)
                    タイプ70 = dt2(i10).Item("源泉所得税").ToString
                    タイプ80 = dt2(i10).Item("課税対象額").ToString

                    aryTB(i10 - 90).Text = タイプ70.ToString("#,##0")
                    aryTB2(i10 - 90).Text = タイプ80.ToString("#,##0")
                Next
                合計()
            End If
        End With

    End Sub


End Module
