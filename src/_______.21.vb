Imports System.Data.OleDb

Partial Public Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows rows 81–90 of the employee list. Rows come back ordered by 整理番号, so DataTable row 80
    ''' is the 81st employee in that order.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        Dim Connection As New _
        OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim DataAdapter As New _
        OleDbDataAdapter( _
        "SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", Connection)
        Dim DataTable As New DataTable
        Dim DataAdapter2 As OleDbDataAdapter

        ' Fill opens the closed connection itself and closes it again afterwards, so no explicit
        ' Open or Close is needed around it.
        DataAdapter.Fill(DataTable)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()

        DataAdapter2 = New OleDbDataAdapter( _
                       "SELECT * FROM 給与", Connection)
        Dim DataTable2 As New DataTable
        DataAdapter2.Fill(DataTable2)

        Dim I As Integer
        ' The order of each array, not the order of the field declarations, decides which row a
        ' box belongs to. Index 0 is the box numbered 1.
        Dim tb1() As TextBox = _
            {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, _
            txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim tb1_2() As TextBox = _
            {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, _
             txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, _
             txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
        Dim tb1_3() As TextBox = _
            {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, _
             源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
        Dim tb2() As TextBox = _
            {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5,
             txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
        Dim tb3() As TextBox = _
            {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, _
             txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
        Dim tb4() As TextBox = _
             {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5,
              txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
        Dim tb5() As TextBox = _
             {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5,
              txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
        Dim tb6() As TextBox = _
             {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5,
              txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
        Dim tb7() As TextBox = _
             {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5,
              txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}

        ' The group exists when the table holds more than 80 rows. With 85 rows the loop below
        ' runs I = 80 to 84; with more than 90 it stops at I = 89.
        If DataTable.Rows.Count > 80 Then
            For I = 80 To Math.Min(DataTable.Rows().Count, 90) - 1
                tb1(I - 80).Text = DataTable(I)("氏名").ToString

                tb1_2(I - 80).Text = tb1_3(I - 79).Text

                ' The text converts to a number: a negative difference (an excess) takes this
                ' branch and zero or a shortfall the Else. Text that is not a number throws
                ' InvalidCastException.
                If CDbl(tb1_2(I - 80).Text) < 0 Then
                    ' The unary minus turns the text into a Double, so the addition that follows
                    ' is numeric. For example, a difference of "-500" with "0" or nothing in the
                    ' unpaid box gives 500. The box being written is not read, so a second click
                    ' gives the same amount.
                    tb2(I - 80).Text = -tb1_2(I - 80).Text + IIf(tb3(I - 80).Text = "", 0, tb3(I - 80).Text)
                    ' Both boxes copy tb2 after it has been rewritten, so these two lines must
                    ' stay below the line that sets tb2.
                    tb4(I - 80).Text = tb2(I - 80).Text
                    tb7(I - 80).Text = tb2(I - 80).Text
                Else
                    tb5(I - 80).Text = CDbl(tb1_2(I - 80).Text) + IIf(tb2(I - 80).Text = "", 0, tb2(I - 80).Text) + IIf(tb3(I - 80).Text = "", 0, tb3(I - 80).Text)
                End If
            Next
        Else
            ' The message text names the 81–90 range that this handler covers.
            MsgBox("81～90の範囲に該当する人はいません。", , "該当者")
            ' Only the name boxes are cleared here. The amount boxes keep whatever values an
            ' earlier click left in them.
            For I = 0 To 9
                tb1(I).Text = ""
            Next
        End If

    End Sub


    ''' <summary>
    ''' Shows rows 91 and up of the employee list, with rows ordered by 整理番号 as in the 81–90
    ''' handler.
    ''' </summary>
    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        Dim Connection As New _
        OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim DataAdapter As New _
        OleDbDataAdapter( _
        "SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", Connection)
        Dim DataTable As New DataTable
        Dim DataAdapter2 As OleDbDataAdapter

        DataAdapter.Fill(DataTable)
        源泉徴収簿一覧.Show()
        源泉徴収簿一覧.Hide()

        DataAdapter2 = New OleDbDataAdapter( _
                       "SELECT * FROM 給与", Connection)
        Dim DataTable2 As New DataTable
        DataAdapter2.Fill(DataTable2)

        Dim I As Integer
        Dim tb1() As TextBox = _
            {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, _
            txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim tb1_2() As TextBox = _
            {txt差引超過不足額1, txt差引超過不足額2, txt差引超過不足額3, _
             txt差引超過不足額4, txt差引超過不足額5, txt差引超過不足額6, _
             txt差引超過不足額7, txt差引超過不足額8, txt差引超過不足額9, txt差引超過不足額10}
        Dim tb1_3() As TextBox = _
            {源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_1, 源泉徴収簿一覧.txt_20_2, 源泉徴収簿一覧.txt_20_3, 源泉徴収簿一覧.txt_20_4, _
             源泉徴収簿一覧.txt_20_5, 源泉徴収簿一覧.txt_20_6, 源泉徴収簿一覧.txt_20_7, 源泉徴収簿一覧.txt_20_8, 源泉徴収簿一覧.txt_20_9, 源泉徴収簿一覧.txt_20_10}
        Dim tb2() As TextBox = _
            {txt本年度最後の給与から徴収する税額に充当する金額1, txt本年度最後の給与から徴収する税額に充当する金額2, txt本年度最後の給与から徴収する税額に充当する金額3, txt本年度最後の給与から徴収する税額に充当する金額4, txt本年度最後の給与から徴収する税額に充当する金額5,
             txt本年度最後の給与から徴収する税額に充当する金額6, txt本年度最後の給与から徴収する税額に充当する金額7, txt本年度最後の給与から徴収する税額に充当する金額8, txt本年度最後の給与から徴収する税額に充当する金額9, txt本年度最後の給与から徴収する税額に充当する金額10}
        Dim tb3() As TextBox = _
            {txt未払い給与に関わる未徴収の税額に充当する金額1, txt未払い給与に関わる未徴収の税額に充当する金額2, txt未払い給与に関わる未徴収の税額に充当する金額3, txt未払い給与に関わる未徴収の税額に充当する金額4, txt未払い給与に関わる未徴収の税額に充当する金額5, _
             txt未払い給与に関わる未徴収の税額に充当する金額6, txt未払い給与に関わる未徴収の税額に充当する金額7, txt未払い給与に関わる未徴収の税額に充当する金額8, txt未払い給与に関わる未徴収の税額に充当する金額9, txt未払い給与に関わる未徴収の税額に充当する金額10}
        Dim tb4() As TextBox = _
             {txt差引還付する金額1, txt差引還付する金額2, txt差引還付する金額3, txt差引還付する金額4, txt差引還付する金額5,
              txt差引還付する金額6, txt差引還付する金額7, txt差引還付する金額8, txt差引還付する金額9, txt差引還付する金額10}
        Dim tb5() As TextBox = _
             {txt本年度最後の給与から徴収する金額1, txt本年度最後の給与から徴収する金額2, txt本年度最後の給与から徴収する金額3, txt本年度最後の給与から徴収する金額4, txt本年度最後の給与から徴収する金額5,
              txt本年度最後の給与から徴収する金額6, txt本年度最後の給与から徴収する金額7, txt本年度最後の給与から徴収する金額8, txt本年度最後の給与から徴収する金額9, txt本年度最後の給与から徴収する金額10}
        Dim tb6() As TextBox = _
             {txt翌年に繰り越して徴収する金額1, txt翌年に繰り越して徴収する金額2, txt翌年に繰り越して徴収する金額3, txt翌年に繰り越して徴収する金額4, txt翌年に繰り越して徴収する金額5,
              txt翌年に繰り越して徴収する金額6, txt翌年に繰り越して徴収する金額7, txt翌年に繰り越して徴収する金額8, txt翌年に繰り越して徴収する金額9, txt翌年に繰り越して徴収する金額10}
        Dim tb7() As TextBox = _
             {txt本年中に還付する金額1, txt本年中に還付する金額2, txt本年中に還付する金額3, txt本年中に還付する金額4, txt本年中に還付する金額5,
              txt本年中に還付する金額6, txt本年中に還付する金額7, txt本年中に還付する金額8, txt本年中に還付する金額9, txt本年中に還付する金額10}

        ' There is no upper bound, so a table of more than 100 rows also takes this branch. The
        ' loop stops at I = 99, the tenth box.
        If DataTable.Rows.Count > 90 Then
            For I = 90 To Math.Min(99, DataTable.Rows().Count - 1)
                tb1(I - 90).Text = DataTable(I)("氏名").ToString

                tb1_2(I - 90).Text = tb1_3(I - 89).Text

                If CDbl(tb1_2(I - 90).Text) < 0 Then
                    ' Int converts the text to a number and drops the fraction toward negative
                    ' infinity. "1234.6" gives 1234 and "-10.5" gives -11. As on the other pages,
                    ' the excess is refunded: "-500" with the unpaid box at "0" or empty gives 500.
                    ' The box being written is not read, so a second click gives the same amount.
                    tb2(I - 90).Text = -Int(tb1_2(I - 90).Text) + Int(IIf(tb3(I - 90).Text = "", 0, tb3(I - 90).Text))
                    ' Both boxes copy the tb2 value just computed, so these lines must follow that
                    ' assignment.
                    tb4(I - 90).Text = tb2(I - 90).Text
                    tb7(I - 90).Text = tb2(I - 90).Text
                Else
                    tb5(I - 90).Text = CDbl(tb1_2(I - 90).Text) + IIf(tb2(I - 90).Text = "", 0, tb2(I - 90).Text) + IIf(tb3(I - 90).Text = "", 0, tb3(I - 90).Text)
                End If
            Next
        Else
            MsgBox("91～100の範囲に該当する人はいません。", , "該当者")
            ' As in the 81–90 handler, only the ten name boxes are blanked and the amount boxes
            ' are left unchanged.
            For I = 0 To 9
                tb1(I).Text = ""
            Next
        End If

    End Sub

End Class
