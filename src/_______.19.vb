Imports System.Data.OleDb
Partial Public Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the page for employees 21 to 30 in 整理番号 order with each name, the over/under amount
    ''' copied from 源泉徴収簿一覧, and the refund or collection figures derived from that amount.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        'DB
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
            & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The ORDER BY 整理番号 fixes the row order, so a row's index decides which page and which
        ' slot of ten it lands in.
        Dim da As New OleDbDataAdapter _
("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        ' This table is what the page loop counts and indexes into.
        Dim dt_サービス実施者 As New DataTable()
        ' Fill opens the closed connection and closes it again, which is why cn is never opened
        ' here.
        da.Fill(dt_サービス実施者)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()
        Dim da_給与 As New Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与", cn)
        Dim dt_給与 As New DataTable()
        da_給与.Fill(dt_給与)
        '各変数

        Dim txt_ As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' More than 20 rows select this page, which takes at most rows 21 to 30. Fewer rows fall
        ' through to the message.
        If dt_サービス実施者.Rows.Count > 20 Then
            ' Rows are zero-based and ordered by 整理番号, so row 20 is the 21st employee.
            For i As Integer = 20 To Math.Min(dt_サービス実施者.Rows.Count, 30) - 1
                ' ToString turns a DBNull 氏名 into empty text, so a row with no name blanks its box
                ' instead of failing.
                txt_(i - 20).Text = dt_サービス実施者.AsEnumerable()(i)("氏名").ToString
                ' The arrays are rebuilt on every pass and list boxes 1 to 10 in order, so index i
                ' - 20 picks the slot on this page.
                Dim txt_差引超過不足額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                ' Elements 0 and 1 are both txt_20_1, so index k from 1 to 10 reaches txt_20_k.
                ' This array has eleven entries, one more than the others.
                Dim txt_20 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
                ' All three page handlers write into these same ten rows of boxes, so choosing
                ' another page overwrites the figures from the previous one.
                Dim txt_本年度最後の給与から徴収する税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                ' These boxes are read but never written in this code, so their contents come from
                ' outside these handlers.
                Dim txt_未払い給与に関わる未徴収の税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                ' For an excess, this box and the one below get the same figure.
                Dim txt_差引還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
                ' In the Else branch this box receives the computed collection amount. The excess
                ' branch does not touch it.
                Dim txt_本年度最後の給与から徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt_翌年に繰り越して徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                ' In the excess branch this box receives the same figure as the refund box.
                Dim txt_本年中に還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}
                ' The amount is taken as text from the withholding ledger form, not read from the
                ' database here.
                txt_差引超過不足額(i - 20).Text = txt_20(i - 19).Text
                ' The text converts to a number: a negative difference (an excess) takes this
                ' branch and zero or a shortfall the Else; text that is not a number throws.
                If CDbl(txt_差引超過不足額(i - 20).Text) < 0 Then
                    ' Unary minus turns the text into a number, so "-1200" with the unpaid 充当 box
                    ' at "0" or empty gives 1200. The box being written is not read, so a second
                    ' click on this page gives the same amount.
                    txt_本年度最後の給与から徴収する税額に充当する金額(i - 20).Text = -CStr(txt_差引超過不足額(i - 20).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 20).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 20).Text)
                    ' Both refund boxes copy the 充当 result text as it stands, so they always match
                    ' it.
                    txt_差引還付する金額(i - 20).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 20).Text
                    ' Nothing in the excess branch writes the collection box, so a slot can still
                    ' show a collection figure from an earlier click after its amount turns
                    ' negative.
                    txt_本年中に還付する金額(i - 20).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 20).Text
                Else
                    ' Double plus the Object that IIf returns adds numerically, and the sum is
                    ' written back as text. For example, 500 with the 充当 box empty and the unpaid
                    ' box at "200" gives 500 + 0 + 200 = "700". The 充当 box is added as well, so a
                    ' figure left in it by an earlier click on this slot is included.
                    txt_本年度最後の給与から徴収する金額(i - 20).Text = CDbl(txt_差引超過不足額(i - 20).Text) + IIf(txt_本年度最後の給与から徴収する税額に充当する金額(i - 20).Text = "", 0, txt_本年度最後の給与から徴収する税額に充当する金額(i - 20).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 20).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 20).Text)
                End If
            Next i
        Else
            ' Only the ten name boxes are cleared; amount boxes keep whatever an earlier click put
            ' there.
            MsgBox("21～30の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
            ' Clearing runs over all ten slots no matter how many rows exist, because none of them
            ' belong to this page.
            For i As Integer = 0 To 9
                txt_(i).Text = ""
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the 21–30 handler, for the fourth page: it needs more than 30 rows and starts
    ''' at row 30.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        'DB
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
            & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Each click builds a new connection and adapter and reloads the whole table, so the page
        ' always reflects the database at click time.
        Dim da As New OleDbDataAdapter _
("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt_サービス実施者 As New DataTable()
        ' Right after this fill, Show creates the default instance of 源泉徴収簿一覧 and Hide removes it
        ' from view. Its txt_20 boxes therefore belong to a loaded form before they are read.
        da.Fill(dt_サービス実施者)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()
        Dim da_給与 As New Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与", cn)
        Dim dt_給与 As New DataTable()
        da_給与.Fill(dt_給与)
        '各変数

        Dim txt_ As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' With 35 rows the test passes and rows 30 to 34 fill slots 1 to 5. With exactly 30 rows
        ' it fails and the message appears.
        If dt_サービス実施者.Rows.Count > 30 Then
            ' Math.Min caps the loop at row 39, so 45 rows still fill only ten slots and rows 40
            ' onward are left to the next page.
            For i As Integer = 30 To Math.Min(dt_サービス実施者.Rows.Count, 40) - 1
                ' Subtracting 30 maps row 30 to slot 0 of the name array.
                txt_(i - 30).Text = dt_サービス実施者.AsEnumerable()(i)("氏名").ToString
                ' The index i - 30 picks the same on-screen slot that the 21 to 30 page uses for i
                ' - 20.
                Dim txt_差引超過不足額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                Dim txt_20 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
                Dim txt_本年度最後の給与から徴収する税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                Dim txt_未払い給与に関わる未徴収の税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                Dim txt_差引還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
                Dim txt_本年度最後の給与から徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt_翌年に繰り越して徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                Dim txt_本年中に還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}
                ' Row 30 reads txt_20(1), which is txt_20_1, and row 39 reads txt_20(10). Every
                ' page reads the same ten ledger boxes, so slot k on any page takes the current
                ' text of txt_20_k.
                txt_差引超過不足額(i - 30).Text = txt_20(i - 29).Text
                ' CDbl on an empty ledger box throws as well, and that stops the loop partway
                ' through the page.
                If CDbl(txt_差引超過不足額(i - 30).Text) < 0 Then
                    ' For example, "-800" with the unpaid box at "150" gives 800 + 150 = "950",
                    ' and both refund boxes below receive "950".
                    txt_本年度最後の給与から徴収する税額に充当する金額(i - 30).Text = -CStr(txt_差引超過不足額(i - 30).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 30).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 30).Text)
                    ' The refund box takes the text just written, not a fresh sum, so both refund
                    ' boxes always match the 充当 box.
                    txt_差引還付する金額(i - 30).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 30).Text
                    txt_本年中に還付する金額(i - 30).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 30).Text
                Else
                    ' A zero difference also lands here. With both 充当 boxes empty, it writes "0"
                    ' to the collection box.
                    txt_本年度最後の給与から徴収する金額(i - 30).Text = CDbl(txt_差引超過不足額(i - 30).Text) + IIf(txt_本年度最後の給与から徴収する税額に充当する金額(i - 30).Text = "", 0, txt_本年度最後の給与から徴収する税額に充当する金額(i - 30).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 30).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 30).Text)
                End If
            Next i
        Else
            ' The message names the 31 to 40 range, and this page reaches it when there are 30
            ' rows or fewer.
            MsgBox("31～40の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
            ' The amount boxes are left as they are. Only the names are blanked.
            For i As Integer = 0 To 9
                txt_(i).Text = ""
            Next i
        End If

    End Sub

    ''' <summary>
    ''' Same steps again for the fifth page: it needs more than 40 rows and starts at row 40.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        'DB
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
            & "Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' This handler repeats the 31 to 40 steps with every offset raised by ten.
        Dim da As New OleDbDataAdapter _
("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt_サービス実施者 As New DataTable()
        ' Without this fill the row count below would be zero and this page would always show the
        ' message.
        da.Fill(dt_サービス実施者)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()
        Dim da_給与 As New Data.OleDb.OleDbDataAdapter("SELECT * FROM 給与", cn)
        Dim dt_給与 As New DataTable()
        da_給与.Fill(dt_給与)
        '各変数

        Dim txt_ As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' With 47 rows, rows 40 to 46 fill slots 1 to 7, and slots 8 to 10 keep whatever an
        ' earlier page left in them. With 40 rows or fewer the message appears instead.
        If dt_サービス実施者.Rows.Count > 40 Then
            ' Math.Min caps the loop at row 49, so rows 50 and beyond never appear on any page
            ' handled here.
            For i As Integer = 40 To Math.Min(dt_サービス実施者.Rows.Count, 50) - 1
                ' Row 40 maps to slot 0 here, just as row 20 and row 30 do on the other two pages.
                txt_(i - 40).Text = dt_サービス実施者.AsEnumerable()(i)("氏名").ToString
                Dim txt_差引超過不足額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
                Dim txt_20 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, 源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
                Dim txt_本年度最後の給与から徴収する税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5, txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
                Dim txt_未払い給与に関わる未徴収の税額に充当する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
                Dim txt_差引還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5, txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
                Dim txt_本年度最後の給与から徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5, txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
                Dim txt_翌年に繰り越して徴収する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5, txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
                Dim txt_本年中に還付する金額 As Windows.Forms.TextBox() = New Windows.Forms.TextBox() {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5, txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}
                ' Subtracting 39 turns row 40 into txt_20(1) and row 49 into txt_20(10), which
                ' skips the duplicated first entry.
                txt_差引超過不足額(i - 40).Text = txt_20(i - 39).Text
                ' A negative difference is an excess and leads to a refund. Zero or positive leads
                ' to a collection.
                If CDbl(txt_差引超過不足額(i - 40).Text) < 0 Then
                    ' Unary minus turns text such as "-1200" into 1200 before the unpaid 充当 box is
                    ' added.
                    txt_本年度最後の給与から徴収する税額に充当する金額(i - 40).Text = -CStr(txt_差引超過不足額(i - 40).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 40).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 40).Text)
                    txt_差引還付する金額(i - 40).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 40).Text
                    txt_本年中に還付する金額(i - 40).Text = txt_本年度最後の給与から徴収する税額に充当する金額(i - 40).Text
                Else
                    ' For example, "300" with the 充当 box at "100" and the unpaid box empty gives
                    ' 300 + 100 + 0 = "400".
                    txt_本年度最後の給与から徴収する金額(i - 40).Text = CDbl(txt_差引超過不足額(i - 40).Text) + IIf(txt_本年度最後の給与から徴収する税額に充当する金額(i - 40).Text = "", 0, txt_本年度最後の給与から徴収する税額に充当する金額(i - 40).Text) + IIf(txt_未払い給与に関わる未徴収の税額に充当する金額(i - 40).Text = "", 0, txt_未払い給与に関わる未徴収の税額に充当する金額(i - 40).Text)
                End If
            Next i
        Else
            ' The message names the 41 to 50 range. Only the ten name boxes are then cleared.
            MsgBox("41～50の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")
            ' All ten name slots are blanked, because with 40 rows or fewer no name belongs on
            ' this page.
            For i As Integer = 0 To 9
                txt_(i).Text = ""
            Next i
        End If

    End Sub
End Class
