' Saves the ten bonus rows shown on the 賞与一覧表 form to the 賞与 table of a Jet database, keyed by a
' payment period worked out from the current month and the period chosen on the 登録 form. The 保存
' method gathers the ten copies of each form control into arrays indexed by on-screen row, then
' reads the existing records for that period. When there are none, it inserts new rows through the
' typed dataset and its table adapter. Otherwise it updates the existing records one by one with
' parameterized OleDb commands. ページの先頭 supplies a page offset that serves both as the WoID base
' for inserts and as the record offset for updates.
Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    '機能：データ保存処理
    '******************************************************************************
    Public Sub 保存()
        ' Period key such as ".12" or ".07" appended to an era-year prefix; it is both the filter
        ' for reading records and the 支給年月 value written on insert and matched on update.
        Dim key As String
        ' Used only by the data adapter below, whose Fill opens and closes the connection by
        ' itself.
        Dim cn As New OleDbConnection _
            ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
              "C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Each array holds the ten controls of one column in on-screen row order, so the same
        ' index in every array refers to the same form row; both the insert and the update loops
        ' rely on this shared indexing.
        Dim txt氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim chk健康保険厚生年金加入() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        Dim chk介護保険該当() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}
        Dim chk雇用保険に加入() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        Dim txt扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        Dim txt前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        Dim txt課税対象額に対する所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        Dim txt賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        Dim txt賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        Dim txtその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        Dim txt総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        Dim txt健康保険料() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        Dim txt介護保険料() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        Dim txt厚生年金保険料() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        Dim txt雇用保険料() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        Dim txt社会保険料調整額() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        Dim txt社会保険料控除額の合計() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        Dim txt課税対象額() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        Dim txt源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        Dim txt住民税() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        Dim txt税金等控除額の合計() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        Dim txt総控除額() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        Dim txt税還付() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        Dim txt年末調整不足額() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        Dim txt差引支給額() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}

        ' The three month tests cover every month, so key is always set: November and December
        ' save under the current year's .12.
        If Month(Now) = 11 Or Month(Now) = 12 Then
            ' The first three characters of the selected period become the prefix, so a selection
            ' beginning "H12" gives the key "H12.12".
            key = Strings.Left(My.Forms.登録.cbo実施年月.Text, 3) & ".12"
            Label7.Text = Strings.Left(My.Forms.登録.cbo実施年月.Text, 3)
            実施月.Text = "12月度"
        End If
        If Month(Now) >= 1 And Month(Now) <= 6 Then
            ' From January to June the December of the previous year is saved: the two digits
            ' after the first character are parsed and reduced by one, so digits 10 give "H9.12",
            ' with no leading zero.
            key = "H" & CStr(CDbl(Mid(My.Forms.登録.cbo実施年月.Text, 2, 2)) - 1) & ".12"
            Label7.Text = "H" & CStr(CDbl(Mid(My.Forms.登録.cbo実施年月.Text, 2, 2)) - 1)
            実施月.Text = "12月度"
        End If
        ' June also passes the previous test, but this block runs later and overwrites the key, so
        ' June saves under .07, as July to October do.
        If Month(Now) >= 6 And Month(Now) < 11 Then
            key = "H" & Mid(My.Forms.登録.cbo実施年月.Text, 2, 2) & ".07"
            Label7.Text = "H" & Mid(My.Forms.登録.cbo実施年月.Text, 2, 2)
            実施月.Text = "07月度"
        End If

        ' Ordering by WoID keeps dt1's row positions aligned with the page offsets used when
        ' updating.
        Dim ad1 As New OleDbDataAdapter("SELECT 賞与.* FROM 賞与 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn)
        ad1.SelectCommand.Parameters.AddWithValue("?", key)

        Dim dt1 As New DataTable
        ad1.Fill(dt1)
        ' The offset from ページの先頭 is the WoID base for new rows and the starting position in dt1
        ' for updates.
        Dim ページ As Integer = ページの先頭()

        ' No stored rows for the key means the period has not been saved yet; answering No saves
        ' nothing.
        If dt1.Rows.Count = 0 Then
            If MsgBox("新規レコードとして登録します。", MsgBoxStyle.YesNo, "新規登録") = MsgBoxResult.Yes Then
                Dim dr As 給与計算体験版DBDataSet.賞与Row = Me.給与計算体験版DBDataSet.賞与.New賞与Row()

                Try
                    For index2 As Integer = 0 To txt氏名.Length - 1
                        ' The first blank name ends the insert, so filled rows after a gap are
                        ' ignored; the name itself is not written to the record.
                        If txt氏名(index2).Text = "" Then Exit For
                        dr = Me.給与計算体験版DBDataSet.賞与.New賞与Row()
                        ' Form row i of the page chosen with RadioButton1 to 10 is saved with WoID
                        ' ページ + i + 1 under the period's key.
                        dr.WoID = ページ + index2 + 1
                        dr.支給年月 = key
                        If chk健康保険厚生年金加入(index2).Checked = True Then
                            dr.健康保険厚生年金の加入 = True
                        Else
                            dr.健康保険厚生年金の加入 = False
                        End If
                        If chk介護保険該当(index2).Checked = True Then
                            dr.介護保険40歳以上65歳未満に該当 = True
                        Else
                            dr.介護保険40歳以上65歳未満に該当 = False
                        End If
                        If chk雇用保険に加入(index2).Checked = True Then
                            dr.雇用保険の加入 = True
                        Else
                            dr.雇用保険の加入 = False
                        End If

                        ' CInt and CDec throw on blank or non-numeric text, which jumps to the
                        ' Catch and abandons the remaining rows.
                        dr.扶養家族数 = CInt(txt扶養家族数(index2).Text)
                        dr.前月の課税対象額 = CDec(txt前月の課税対象額(index2).Text)
                        dr.所得税率 = CDbl(txt課税対象額に対する所得税率(index2).Text)
                        dr.賞与額 = CDec(txt賞与額(index2).Text)
                        dr.賞与及び諸手当の合計 = CDec(txt賞与及び諸手当の合計(index2).Text)
                        dr.その他の非課税分 = CDec(txtその他の非課税分(index2).Text)
                        dr.総支給額 = CDec(txt総支給額(index2).Text)
                        dr.健康保険料 = CDec(txt健康保険料(index2).Text)
                        dr.介護保険料 = CDec(txt介護保険料(index2).Text)
                        dr.厚生年金保険料 = CDec(txt厚生年金保険料(index2).Text)
                        dr.雇用保険料 = CDec(txt雇用保険料(index2).Text)
                        dr.社会保険料調整額 = CDec(txt社会保険料調整額(index2).Text)
                        dr.社会保険料控除額の合計 = CDec(txt社会保険料控除額の合計(index2).Text)
                        dr.課税対象額 = CDec(txt課税対象額(index2).Text)
                        dr.源泉所得税 = CDec(txt源泉所得税(index2).Text)
                        dr.住民税 = CDec(txt住民税(index2).Text)
                        dr.税金等控除額の合計 = CDec(txt税金等控除額の合計(index2).Text)
                        dr.総控除額 = CDec(txt総控除額(index2).Text)
                        dr.税還付 = CDec(txt税還付(index2).Text)
                        dr.年末調整不足額 = CDec(txt年末調整不足額(index2).Text)
                        dr.差引支給額 = CDec(txt差引支給額(index2).Text)

                        Me.給与計算体験版DBDataSet.賞与.Add賞与Row(dr)
                        ' Update runs on every pass, so each row reaches the database before the
                        ' next is built; rows written before a failure stay saved.
                        Me.賞与TableAdapter.Update(Me.給与計算体験版DBDataSet.賞与)
                    Next
                Catch ex As Exception
                    ' Shows the conversion or database error and leaves the method without
                    ' touching later rows.
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End Try
            End If
        Else

            ' Each record of the page chosen with RadioButton1 to 10 (records 11 to 20 for
            ' RadioButton2, and so on) is written from the form row at the same place on the page.
            For IndexOK1 As Integer = 0 To Math.Min(dt1.Rows.Count - ページ, 10) - 1
                ' The loop runs Math.Min(record count − ページ, 10) times: with 23 stored records and
                ' ページ 20, it updates form rows 0 to 2 from records 20 to 22, and when ページ is at or
                ' past the record count it does not run. Each pass uses its own connection,
                ' disposed in Finally.
                Dim cn1 As New OleDb.OleDbConnection _
                    ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                      "C:\給与計算体験版\給与計算体験版DB.mdb")

                Try
                    Dim cmd As System.Data.OleDb.OleDbCommand = cn1.CreateCommand()

                    cn1.Open()
                    ' OleDb binds ? placeholders by position, so the parameters below must be
                    ' added in exactly this column order; WoID is taken from the matching dt1
                    ' record and concatenated in rather than bound.
                    cmd.CommandText = "UPDATE 賞与 SET 健康保険厚生年金の加入 =?, " & _
                                      "介護保険40歳以上65歳未満に該当 =?, " & _
                                      "雇用保険の加入 =?," & _
                                      "扶養家族数 =?, " & _
                                      "前月の課税対象額 =?, " & _
                                      "所得税率 =?, " & _
                                      "賞与額 =?, " & _
                                      "賞与及び諸手当の合計 =?, " & _
                                      "その他の非課税分 =?, " & _
                                      "総支給額 =?, " & _
                                      "健康保険料 =?, " & _
                                      "介護保険料 =?, " & _
                                      "厚生年金保険料 =?, " & _
                                      "雇用保険料 =?, " & _
                                      "社会保険料調整額 =?, " & _
                                      "社会保険料控除額の合計 =?, " & _
                                      "課税対象額 =?, " & _
                                      "源泉所得税 =?, " & _
                                      "住民税 =?, " & _
                                      "税金等控除額の合計 =?, " & _
                                      "総控除額 =?, " & _
                                      "税還付 =?, " & _
                                      "年末調整不足額 =?, " & _
                                      "差引支給額 =? " & _
                                      "WHERE 支給年月=? AND WoID=" & dt1(IndexOK1 + ページ)("WoID").ToString
                    ' Check boxes are stored as 1 or 0 for the three insurance flags.
                    cmd.Parameters.AddWithValue("?", IIf(chk健康保険厚生年金加入(IndexOK1).Checked = True, 1, 0))
                    cmd.Parameters.AddWithValue("?", IIf(chk介護保険該当(IndexOK1).Checked = True, 1, 0))
                    cmd.Parameters.AddWithValue("?", IIf(chk雇用保険に加入(IndexOK1).Checked = True, 1, 0))
                    ' Val turns blank or non-numeric text into 0 for the dependant count and the
                    ' tax rate, while the amount fields below are passed as their raw text.
                    cmd.Parameters.AddWithValue("?", Val(txt扶養家族数(IndexOK1).Text))
                    cmd.Parameters.AddWithValue("?", txt前月の課税対象額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", Val(txt課税対象額に対する所得税率(IndexOK1).Text))
                    cmd.Parameters.AddWithValue("?", txt賞与額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt賞与及び諸手当の合計(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txtその他の非課税分(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt総支給額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt健康保険料(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt介護保険料(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt厚生年金保険料(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt雇用保険料(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt社会保険料調整額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt社会保険料控除額の合計(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt課税対象額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt源泉所得税(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt住民税(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt税金等控除額の合計(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt総控除額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt税還付(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt年末調整不足額(IndexOK1).Text)
                    cmd.Parameters.AddWithValue("?", txt差引支給額(IndexOK1).Text)
                    ' Bound last because 支給年月 is the final placeholder, in the WHERE clause.
                    cmd.Parameters.AddWithValue("?", key)
                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    ' A failed row only shows a message; the loop carries on with the next form
                    ' row.
                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)
                Finally
                    If cn1 IsNot Nothing Then
                        ' Releases this pass's connection whether or not the update succeeded.
                        cn1.Dispose()
                    End If
                End Try
            Next IndexOK1

        End If

    End Sub

End Class
