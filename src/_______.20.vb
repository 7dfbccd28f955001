' Fills one ten-row page of an excess and shortfall list, one radio-button handler per page (rows
' 51–60, 61–70 or 71–80 of the people table ordered by 整理番号). Each handler writes the names into
' the ten name boxes. For each row it copies a difference from the txt_20_ boxes of the 源泉徴収簿一覧
' form into this form's 差引超過不足額 box. A negative difference is turned into refund amounts; zero or
' a shortfall is added to the two applied-amount boxes to give the amount collected from the last
' salary. The three handlers differ only in row offset and message text, so a change to the
' calculation has to be repeated in all three.
Imports System.Data.OleDb

Partial Public Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 51–60 page: slot k (0–9) of every box array below stands for row 50 + k of the
    ''' people table.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click

        Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim mysyadapter As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", myConnection)
        Dim mydtb As New DataTable

        ' Fill opens the closed connection and closes it again afterwards. The Show and Hide pair
        ' that follows loads the default 源泉徴収簿一覧 instance before the loop reads its txt_20_ boxes,
        ' and leaves that form hidden.
        mysyadapter.Fill(mydtb)
        源泉徴収簿一覧.Show()

        源泉徴収簿一覧.Hide()
        Dim mysyadapter2 As New OleDbDataAdapter("SELECT * FROM 給与", myConnection)
        Dim mydtb2 As New DataTable
        mysyadapter2.Fill(mydtb2)

        Dim i As Integer

        ' Index k of this array receives the name from row 50 + k.
        Dim txt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}

        ' The page fills whenever the table holds more than 50 rows, taking at most rows 51 to 60;
        ' otherwise it shows the message and clears the names instead.
        If mydtb.Rows.Count > 50 Then
            ' The upper bound clips to the table size: with 55 rows the loop runs i = 50 to 54 and
            ' fills slots 0–4, while slots 5–9 keep whatever an earlier click left there.
            For i = 50 To Math.Min(mydtb.Rows.Count, 60) - 1
                txt氏名(i - 50).Text = mydtb(i).Item("氏名").ToString

                ' These box arrays are rebuilt on every pass; each lists one column's ten boxes in
                ' slot order.
                Dim txtc取得税額() As TextBox = {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                ' This array has 11 entries, with txt_20_1 at both index 0 and index 1. It is read
                ' with i - 49, which runs from 1 to 10, so index 0 is never reached: row 50 maps
                ' to txt_20_1 and row 59 to txt_20_10.
                Dim txtc前年の取得税額() As TextBox = {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}

                Dim txt現年度最後の給与から税数額に充当() As TextBox = {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                Dim txt現年度未払い給与に関わる税額に充当() As TextBox = {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                Dim txt次年度への還付() As TextBox = {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}

                Dim txt現年度最後の給与から徴収する税額() As TextBox = {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt翌年に繰り越して徴収する税額() As TextBox = {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                Dim txt本年中に還付する税額() As TextBox = {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}

                ' Only the displayed text is copied, so the value is whatever 源泉徴収簿一覧 shows at the
                ' moment of the click.
                txtc取得税額(i - 50).Text = txtc前年の取得税額(i - 49).Text

                ' The text converts to a number: a negative difference (an excess) takes the first
                ' branch and zero or a shortfall the second; an empty box or other non-numeric text
                ' throws InvalidCastException.
                If CDbl(txtc取得税額(i - 50).Text) < 0 Then

                    ' The box being written is not read, so a second click gives the same value as
                    ' the first. With a difference of -1200 and 0 unpaid: 1200 + 0 = 1200.
                    txt現年度最後の給与から税数額に充当(i - 50).Text = -txtc取得税額(i - 50).Text + IIf(txt現年度未払い給与に関わる税額に充当(i - 50).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 50).Text)
                    ' Both refund columns take the same text as the box just computed.
                    txt次年度への還付(i - 50).Text = txt現年度最後の給与から税数額に充当(i - 50).Text
                    txt本年中に還付する税額(i - 50).Text = txt現年度最後の給与から税数額に充当(i - 50).Text
                Else
                    ' For zero or a shortfall, the result is difference plus applied box plus
                    ' unpaid box, with each empty box counted as 0; 3000, empty and 500 give 3500.
                    ' This handler never clears the applied box, so a value left there by an
                    ' earlier negative result in the same slot, from any page, is added in.
                    ' Non-numeric text in either box throws InvalidCastException.
                    txt現年度最後の給与から徴収する税額(i - 50).Text = CDbl(txtc取得税額(i - 50).Text) + IIf(txt現年度最後の給与から税数額に充当(i - 50).Text = "", 0, txt現年度最後の給与から税数額に充当(i - 50).Text) + IIf(txt現年度未払い給与に関わる税額に充当(i - 50).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 50).Text)

                End If
            Next

        Else
            ' Reached when the table has 50 rows or fewer; only the names are cleared, and the
            ' amount boxes keep their earlier values.
            MsgBox("51～60の範囲に該当する人はいません。", , "該当者")
            For i = 0 To 9
                txt氏名(i).Text = ""
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the 51–60 handler with offset 60: slot k holds row 60 + k.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click

        Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim mysyadapter As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", myConnection)
        Dim mydtb As New DataTable

        ' Fill manages the connection itself; the Show and Hide pair loads 源泉徴収簿一覧 before its
        ' boxes are read.
        mysyadapter.Fill(mydtb)
        源泉徴収簿一覧.Show()

        源泉徴収簿一覧.Hide()
        Dim mysyadapter2 As New OleDbDataAdapter("SELECT * FROM 給与", myConnection)
        Dim mydtb2 As New DataTable
        mysyadapter2.Fill(mydtb2)

        Dim i As Integer

        Dim txt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}

        ' Fills whenever the table holds more than 60 rows; otherwise it shows the message.
        If mydtb.Rows.Count > 60 Then
            ' With 63 rows the loop fills slots 0–2 only; slots 3–9 keep their earlier text.
            For i = 60 To Math.Min(mydtb.Rows.Count, 70) - 1
                txt氏名(i - 60).Text = mydtb(i).Item("氏名").ToString

                Dim txtc取得税額() As TextBox = {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                ' This array is read with i - 59, which runs from 1 to 10, so row 60 maps to
                ' txt_20_1 and the duplicate at index 0 is skipped.
                Dim txtc前年の取得税額() As TextBox = {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}

                Dim txt現年度最後の給与から税数額に充当() As TextBox = {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                Dim txt現年度未払い給与に関わる税額に充当() As TextBox = {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                Dim txt次年度への還付() As TextBox = {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}

                Dim txt現年度最後の給与から徴収する税額() As TextBox = {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt翌年に繰り越して徴収する税額() As TextBox = {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                Dim txt本年中に還付する税額() As TextBox = {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}

                ' Each page reads the same ten txt_20_ boxes, so slot k on this page gets the same
                ' difference as slot k on the 51–60 page.
                txtc取得税額(i - 60).Text = txtc前年の取得税額(i - 59).Text

                ' A negative difference takes the first branch, zero or a shortfall the Else; an
                ' empty or non-numeric box throws InvalidCastException.
                If CDbl(txtc取得税額(i - 60).Text) < 0 Then

                    ' Does not read its own target box, so repeated clicks give the same
                    ' result.
                    txt現年度最後の給与から税数額に充当(i - 60).Text = -txtc取得税額(i - 60).Text + IIf(txt現年度未払い給与に関わる税額に充当(i - 60).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 60).Text)
                    txt次年度への還付(i - 60).Text = txt現年度最後の給与から税数額に充当(i - 60).Text
                    txt本年中に還付する税額(i - 60).Text = txt現年度最後の給与から税数額に充当(i - 60).Text
                Else
                    ' Empty boxes count as 0: a difference of 0 with an applied amount of 200 and
                    ' an empty unpaid box gives 200.
                    txt現年度最後の給与から徴収する税額(i - 60).Text = CDbl(txtc取得税額(i - 60).Text) + IIf(txt現年度最後の給与から税数額に充当(i - 60).Text = "", 0, txt現年度最後の給与から税数額に充当(i - 60).Text) + IIf(txt現年度未払い給与に関わる税額に充当(i - 60).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 60).Text)

                End If
            Next

        Else
            ' Shown when the table has 60 rows or fewer; the names are blanked and the amount
            ' boxes are left untouched.
            MsgBox("61～70の範囲に該当する人はいません。", , "該当者")
            For i = 0 To 9
                txt氏名(i).Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same steps with offset 70: slot k holds row 70 + k, and the message refers to 71–80.
    ''' </summary>
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click

        Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim mysyadapter As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", myConnection)
        Dim mydtb As New DataTable

        ' Fill opens and closes the connection; 源泉徴収簿一覧 is loaded and hidden again before the
        ' loop.
        mysyadapter.Fill(mydtb)
        源泉徴収簿一覧.Show()

        源泉徴収簿一覧.Hide()
        Dim mysyadapter2 As New OleDbDataAdapter("SELECT * FROM 給与", myConnection)
        Dim mydtb2 As New DataTable
        mysyadapter2.Fill(mydtb2)

        Dim i As Integer

        Dim txt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}

        ' Fills whenever the table holds more than 70 rows; otherwise it shows the message.
        If mydtb.Rows.Count > 70 Then
            ' With 80 or more rows all ten slots fill; with 71 rows only slot 0 does.
            For i = 70 To Math.Min(mydtb.Rows.Count, 80) - 1
                txt氏名(i - 70).Text = mydtb(i).Item("氏名").ToString

                Dim txtc取得税額() As TextBox = {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                ' This array is read with i - 69, which covers indexes 1 to 10 for rows 70 to 79.
                Dim txtc前年の取得税額() As TextBox = {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}

                Dim txt現年度最後の給与から税数額に充当() As TextBox = {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                Dim txt現年度未払い給与に関わる税額に充当() As TextBox = {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                Dim txt次年度への還付() As TextBox = {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}

                Dim txt現年度最後の給与から徴収する税額() As TextBox = {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt翌年に繰り越して徴収する税額() As TextBox = {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                Dim txt本年中に還付する税額() As TextBox = {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}

                ' The text is copied before the sign test, so the CDbl below converts this box's
                ' new text.
                txtc取得税額(i - 70).Text = txtc前年の取得税額(i - 69).Text

                ' A negative difference takes the first branch, zero or a shortfall the Else; an
                ' empty or non-numeric box throws InvalidCastException.
                If CDbl(txtc取得税額(i - 70).Text) < 0 Then

                    ' Does not read its own target box, so repeated clicks give the same
                    ' result.
                    txt現年度最後の給与から税数額に充当(i - 70).Text = -txtc取得税額(i - 70).Text + IIf(txt現年度未払い給与に関わる税額に充当(i - 70).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 70).Text)
                    txt次年度への還付(i - 70).Text = txt現年度最後の給与から税数額に充当(i - 70).Text
                    ' The number is copied as text, so all three boxes show the same string.
                    txt本年中に還付する税額(i - 70).Text = txt現年度最後の給与から税数額に充当(i - 70).Text
                Else
                    ' The sum is converted back to text on assignment; an earlier negative-branch
                    ' value in the applied box of this slot is included.
                    txt現年度最後の給与から徴収する税額(i - 70).Text = CDbl(txtc取得税額(i - 70).Text) + IIf(txt現年度最後の給与から税数額に充当(i - 70).Text = "", 0, txt現年度最後の給与から税数額に充当(i - 70).Text) + IIf(txt現年度未払い給与に関わる税額に充当(i - 70).Text = "", 0, txt現年度未払い給与に関わる税額に充当(i - 70).Text)

                End If
            Next

        Else
            ' Reached when the table has 70 rows or fewer.
            MsgBox("71～80の範囲に該当する人はいません。", , "該当者")
            For i = 0 To 9
                txt氏名(i).Text = ""
            Next
        End If
    End Sub
End Class
