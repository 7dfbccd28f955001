' Saves a payroll form's bonus-period inputs and steps through employees by 整理番号. 保存 finds the
' employee's 基本データ row by the name in 氏名. It writes the insurance flags and dependants back to
' that row, then writes the amounts and the tax rate to the employee's 賞与 row for one pay period.
' The month at the end of 登録.cbo実施年月 sets how many passes run, and each pass reads one on-screen
' column of controls. cmdNext_Click advances txt整理番号, loads that employee's name into 氏名 and only
' then calls RefreshData.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility


Partial Public Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    Private Sub 保存()

        ' Only the adapters below use cn, and DataAdapter.Fill opens and closes a closed
        ' connection by itself. The UPDATE passes each open their own connection.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Each array gathers the four on-screen columns at indexes 0 to 3. The loops below read
        ' only index 1 (controls ending in 2) and index 3 (controls ending in 4).
        Dim txt前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4}
        Dim txt所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4}
        Dim txt賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4}
        Dim txt賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4}
        Dim txtその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4}
        Dim txt扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4}
        Dim txt総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4}
        Dim chk健康保険厚生年金加入() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4}
        Dim txt健康保険料() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4}
        Dim txt介護保険料() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4}
        Dim chk介護保険該当() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4}
        Dim txt厚生年金保険料() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4}
        Dim txt雇用保険料() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4}
        Dim chk雇用保険に加入() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4}
        Dim txt社会保険料調整額() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4}
        Dim txt社会保険料控除額の合計() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4}
        Dim txt課税対象額() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4}
        Dim txt源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4}
        Dim txt住民税() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4}
        Dim txt税金等控除額の合計() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4}
        Dim txt総控除額() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4}
        Dim txt税還付() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4}
        Dim txt年末調整不足額() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4}
        Dim txt差引支給額() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4}

        If Not IsDBNull(氏名.Text) Then

            Dim S53 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 WHERE サービス実施者.月給>0", cn)
            Dim Ta53 As New DataTable
            S53.Fill(Ta53)

            ' If several employees share the name, Ta9(0) takes the first match. If none match,
            ' Ta9(0) throws inside each pass's Try, and the failure message appears once per pass.
            Dim S9 As New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON サービス実施者.整理番号 = 基本データ.WoID WHERE サービス実施者.氏名=?", cn)
            S9.SelectCommand.Parameters.AddWithValue("氏名", 氏名.Text)

            Dim Ta9 As New DataTable

            S9.Fill(Ta9)

            Dim N As Integer

            ' N is the number of passes, taken from the last two characters of the combo text. For
            ' example, "H20.09" gives 9 and N = 1, while "H20.03" and "H20.12" give N = 2. A
            ' non-numeric ending reads as 0, which gives N = 2.
            If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then N = 1
            If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then N = 2
            If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Then N = 1
            If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then N = 2

            Dim c As Integer

            ' Pass c uses index 1 + 2 × (c − 1), so c = 1 reads index 1 and c = 2 reads index 3.
            ' Both passes update the same WoID row, so with N = 2 the fourth column's values are
            ' the ones kept.
            For c = 1 To N

                Dim myCn9 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                Try

                    Dim myCmd9 As OleDbCommand = myCn9.CreateCommand

                    myCn9.Open()

                    ' Check boxes are stored as '1' or '0'. Val keeps only the leading number of
                    ' the dependants box, so an empty box stores 0.
                    myCmd9.CommandText = "UPDATE 基本データ SET 健康保険･厚生年金の加入 ='" & IIf(chk健康保険厚生年金加入(1 + (2 * (c - 1))).Checked = True, 1, 0) & "', " & "介護保険40歳以上65歳未満に該当 = '" & IIf(chk介護保険該当(1 + (2 * (c - 1))).Checked = True, 1, 0) & "', " & "雇用保険の加入 = '" & IIf(chk雇用保険に加入(1 + (2 * (c - 1))).Checked = True, 1, 0) & "', " & "扶養家族数 = '" & Val(txt扶養家族数(1 + (2 * (c - 1))).Text) & "' WHERE WoID =" & Val(Ta9(0).Item("WoID").ToString)

                    myCmd9.ExecuteNonQuery()

                Catch ex As Exception

                    ' A failed pass shows its message and the loop goes on to the next pass.
                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)

                Finally

                    If Not (myCn9 Is Nothing) Then myCn9.Dispose()

                End Try

            Next

            ' These reads depend on the clock month, not the combo. Months 8 to 10 select June of
            ' this year, and months 1 to 5 select December of last year.
            If Month(Now) > 7 And Month(Now) < 11 Then
                Dim 支給年月1 As String = Format(DateSerial(Year(Now), 6, 1), "ge.mm")
                Dim S571 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM サービス実施者 INNER JOIN 賞与 ON サービス実施者.整理番号 = 賞与.WoID WHERE サービス実施者.氏名=? AND 支給年月=? ORDER BY 賞与.WoID;", cn)
                S571.SelectCommand.Parameters.AddWithValue("氏名", 氏名.Text)
                S571.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月1)
                Dim Ta571 As New DataTable
                S571.Fill(Ta571)
            End If

            If Month(Now) < 6 Then
                Dim 支給年月2 As String = Format(DateSerial(Year(Now) - 1, 12, 1), "ge.mm")
                Dim S572 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM サービス実施者 INNER JOIN 賞与 ON サービス実施者.整理番号 = 賞与.WoID WHERE サービス実施者.氏名=? AND 支給年月=? ORDER BY 賞与.WoID;", cn)
                S572.SelectCommand.Parameters.AddWithValue("氏名", 氏名.Text)
                S572.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月2)
                Dim Ta572 As New DataTable
                S572.Fill(Ta572)
            End If

            ' In June, July, November and December the current month's period is selected.
            If Month(Now) = 6 Or Month(Now) = 7 Or Month(Now) = 11 Or Month(Now) = 12 Then
                Dim 支給年月3 As String = Format(DateSerial(Year(Now), Month(Now), 1), "ge.mm")
                Dim S573 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM サービス実施者 INNER JOIN 賞与 ON サービス実施者.整理番号 = 賞与.WoID WHERE サービス実施者.氏名=? AND 支給年月=? ORDER BY 賞与.WoID;", cn)
                S573.SelectCommand.Parameters.AddWithValue("氏名", 氏名.Text)
                S573.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月3)
                Dim Ta573 As New DataTable
                S573.Fill(Ta573)
            End If


            ' Characters 5 and 6 of the combo text are read as its month, as in "H20.06". In those
            ' four months the combo text itself is used as the period.
            If Val(Mid(登録.cbo実施年月.Text, 5, 2)) = 6 Or Val(Mid(登録.cbo実施年月.Text, 5, 2)) = 7 Or Mid(登録.cbo実施年月.Text, 5, 2) = 11 Or Mid(登録.cbo実施年月.Text, 5, 2) = 12 Then

                Dim 支給年月3 As String = 登録.cbo実施年月.Text
                Dim S573 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM サービス実施者 INNER JOIN 賞与 ON サービス実施者.整理番号 = 賞与.WoID WHERE サービス実施者.氏名=? AND 支給年月=? ORDER BY 賞与.WoID;", cn)
                S573.SelectCommand.Parameters.AddWithValue("氏名", 氏名.Text)
                S573.SelectCommand.Parameters.AddWithValue("支給年月", 支給年月3)
                Dim Ta573 As New DataTable
                S573.Fill(Ta573)
            End If


            Dim m As Integer

            ' Pass m picks the same column indexes as pass c above.
            For m = 1 To N

                Dim myCn10 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                Try

                    Dim myCmd10 As OleDbCommand = myCn10.CreateCommand
                    ' Each UPDATE below ends in 支給年月=?, bound to the period RefreshData shows, so the
                    ' employee's rows of other periods keep their figures.
                    myCmd10.Parameters.AddWithValue("支給年月", CStr(IIf(Month(Now) = 11 Or Month(Now) = 12, Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) + ".12", IIf(Month(Now) >= 1 And Month(Now) < 6, "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12", IIf(Month(Now) >= 6 And Month(Now) < 11, "H" & Mid(登録.cbo実施年月.Text, 2, 2) + ".07", "")))))

                    ' The period bound above comes from the clock month and the combo text. With
                    ' "H20.xx", November and December give "H20.12", January to May give "H19.12"
                    ' (year digits minus one), and June to October give "H20.07". Any other month
                    ' yields an empty string.
                    myCn10.Open()


                    ' The one parameter added before Open stays on the command while CommandText
                    ' changes. OleDb binds ? by position, and every statement here ends in a
                    ' single ?, so each of them filters on that period. These flags come from the
                    ' fourth column's check boxes on every pass.
                    myCmd10.CommandText = "UPDATE 賞与 SET 健康保険厚生年金の加入='" & IIf(chk健康保険厚生年金加入4.Checked = True, 1, 0) & "', " & "介護保険40歳以上65歳未満に該当='" & IIf(chk介護保険該当4.Checked = True, 1, 0) & "', " & "雇用保険の加入='" & IIf(chk雇用保険に加入4.Checked = True, 1, 0) & "' " & "WHERE WoID =" & Val(Ta9(0).Item("WoID").ToString) & " AND 支給年月=?"

                    myCmd10.ExecuteNonQuery()

                    ' 健康保険料 is not taken from its text box. It is recomputed from the bonus amount
                    ' as amount × 30.5 / 1000, and Int cuts off the fraction. For example, 300000
                    ' or "300,000" gives 9150, and an empty box gives 0. The boxes show thousands
                    ' separators, so the commas are dropped before Val reads each amount.
                    myCmd10.CommandText = "UPDATE 賞与 SET 前月の課税対象額 ='" & Val(Replace(txt前月の課税対象額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "賞与額 = '" & Val(Replace(txt賞与額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "賞与及び諸手当の合計 = '" & Val(Replace(txt賞与及び諸手当の合計(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "その他の非課税分 = '" & Val(Replace(txtその他の非課税分(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "総支給額 = '" & Val(Replace(txt総支給額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "健康保険料 = '" & Int(IIf(txt賞与額(1 + (2 * (m - 1))).Text = "", 0, txt賞与額(1 + (2 * (m - 1))).Text) * 30.5 / 1000) & "', " & "介護保険料 = '" & Val(Replace(txt介護保険料(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "厚生年金保険料 = '" & Val(Replace(txt厚生年金保険料(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "雇用保険料 = '" & Val(Replace(txt雇用保険料(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "社会保険料調整額 = '" & Val(Replace(txt社会保険料調整額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "社会保険料控除額の合計 = '" & Val(Replace(txt社会保険料控除額の合計(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "課税対象額 = '" & Val(Replace(txt課税対象額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "源泉所得税 = '" & Val(Replace(txt源泉所得税(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "住民税 = '" & Val(Replace(txt住民税(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "税金等控除額の合計 = '" & Val(Replace(txt税金等控除額の合計(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "総控除額 = '" & Val(Replace(txt総控除額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "税還付 = '" & Val(Replace(txt税還付(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "年末調整不足額 = '" & Val(Replace(txt年末調整不足額(1 + (2 * (m - 1))).Text, ",", "")) & "', " & "差引支給額 = '" & Val(Replace(txt差引支給額(1 + (2 * (m - 1))).Text, ",", "")) & "' " & "WHERE WoID =" & Val(Ta9(0).Item("WoID").ToString) & " AND 支給年月=?"

                    myCmd10.ExecuteNonQuery()

                    ' A rate typed with a trailing percent sign has it cut off before conversion,
                    ' so "10%" stores 10. A box holding only "%" makes CDbl throw, and the Catch
                    ' below reports it.
                    If Microsoft.VisualBasic.Right(txt所得税率(1 + (2 * (m - 1))).Text, 1) = "%" Then
                        myCmd10.CommandText = "UPDATE 賞与 SET 所得税率 = '" & Val((CDbl(Microsoft.VisualBasic.Left(txt所得税率(1 + (2 * (m - 1))).Text, Len(txt所得税率(1 + (2 * (m - 1))).Text) - 1)))) & "' WHERE WoID =" & Val(Ta9(0).Item("WoID").ToString) & " AND 支給年月=?"
                        myCmd10.ExecuteNonQuery()
                    Else
                        ' Without a percent sign, Val reads the leading number, so an empty box
                        ' stores 0.
                        myCmd10.CommandText = "UPDATE 賞与 SET 所得税率 = '" & Val(txt所得税率(1 + (2 * (m - 1))).Text) & "' WHERE WoID =" & Val(Ta9(0).Item("WoID").ToString) & " AND 支給年月=?"
                        myCmd10.ExecuteNonQuery()
                    End If

                Catch ex As Exception

                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)

                Finally

                    ' Disposing in Finally closes this pass's connection whether or not its
                    ' updates succeeded.
                    If Not (myCn10 Is Nothing) Then myCn10.Dispose()

                End Try

            Next


        End If

    End Sub

    ''' <summary>
    ''' Steps forward one 整理番号 from the number in the box and loads that employee's name.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Sorting by 整理番号 puts the highest number in the last row, which the clamp below relies
        ' on.
        Dim Sa4 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号;", cn)
        Dim Ta4 As New DataTable
        Sa4.Fill(Ta4)

        Dim Ca4 As OleDbDataAdapter
        Dim d4 As DataTable

        Dim i4 As Integer

        ' Val reads the box as 0 while it is still empty, before First has shown a record, so Next
        ' then shows record 1.
        i4 = Val(txt整理番号.Text)

        ' For example, a box holding 5 gives 6 here. If 5 is the last number, the clamp turns it
        ' back to 5.
        i4 = i4 + 1

        ' Stepping stops at the last 整理番号, so pressing Next on the last record keeps the same
        ' number.
        If Ta4.Rows.Count > 0 Then i4 = Math.Min(i4, CInt(Ta4(Ta4.Rows.Count - 1).Item("整理番号")))

        ' The box now holds plain digits from an Integer, and the next query builds its WHERE
        ' clause from that text.
        Me.txt整理番号.Text = i4

        Ca4 = New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=" & txt整理番号.Text, cn)
        d4 = New DataTable
        Ca4.Fill(d4)

        ' When no row has this number, the name field is cleared so no earlier name stays with the
        ' new number.
        If d4.Rows.Count > 0 Then
            Me.氏名.Text = d4(0).Item("氏名").ToString
        Else
            Me.氏名.Text = ""
        End If

        ' RefreshData runs only after both the number and the name have been updated.
        RefreshData()

    End Sub

End Class
