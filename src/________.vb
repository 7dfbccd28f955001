Imports System.Data.OleDb
Partial Public Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the 賞与 records for the name in 氏名 and shows them in the July column (2) and the
    ''' December column (4). It then fills the total boxes and adds thousands separators. The period
    ''' read depends on today's month and on the year in 登録.cbo実施年月.
    ''' </summary>
    Private Sub RefreshData()
        'テープルアダプター・データテーブルの設定
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' This stays Nothing when the month part matches none of the branches below, for example
        ' 13.
        Dim 実施年月 As String 'メイン画面の指定した実施年月を取得する変数

        ' Only the row count of this table is used, as the bound of the locking loop.
        Dim da_宛名 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        ' Fill opens the closed connection cn for this query and closes it again afterwards. Each
        ' later Fill on cn does the same, so the method never opens or closes cn itself.
        Dim dt_宛名 As New DataTable()
        da_宛名.Fill(dt_宛名)

        ' Each array lists the four columns in order, so index 0 is column 1 and index 3 is column
        ' 4. The code below fills only columns 2 (July) and 4 (December), addressing them by name.
        Dim txt前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4}
        ' Every array is built from the same four numbered boxes, so position i in one array and
        ' position i in another belong to the same column. Keep that order if a box is renamed or
        ' added.
        Dim txt課税対象額に対する所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4}
        ' The 賞与額 boxes matter beyond display. Further down, whether the text of column 2 or
        ' column 4 is empty decides which formatting block runs.
        Dim txt賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4}
        Dim txt賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4}
        Dim txtその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4}
        Dim txt扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4}
        Dim txt総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4}
        ' The three check-box arrays are built alongside the text-box arrays but are not touched
        ' by the locking loop. Only text boxes become read-only, so the check boxes stay clickable
        ' whatever the button caption.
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

        If cmd保護.Text = "保　護" Then
            ' i runs over the four array positions. All four columns are locked, including columns
            ' 1 and 3, which this method never fills.
            For i = 0 To 3
                ' Each array element is the form's own box, so setting ReadOnly through the array
                ' changes the control on screen.
                txt前月の課税対象額(i).ReadOnly = True
                txt課税対象額に対する所得税率(i).ReadOnly = True
                txt賞与額(i).ReadOnly = True
                txt賞与及び諸手当の合計(i).ReadOnly = True
                txtその他の非課税分(i).ReadOnly = True
                txt扶養家族数(i).ReadOnly = True
                txt総支給額(i).ReadOnly = True
                txt健康保険料(i).ReadOnly = True
                txt介護保険料(i).ReadOnly = True
                txt厚生年金保険料(i).ReadOnly = True
                txt雇用保険料(i).ReadOnly = True
                txt社会保険料調整額(i).ReadOnly = True
                txt社会保険料控除額の合計(i).ReadOnly = True
                txt課税対象額(i).ReadOnly = True
                txt源泉所得税(i).ReadOnly = True
                txt住民税(i).ReadOnly = True
                txt税金等控除額の合計(i).ReadOnly = True
                txt総控除額(i).ReadOnly = True
                txt税還付(i).ReadOnly = True
                txt年末調整不足額(i).ReadOnly = True
                txt差引支給額(i).ReadOnly = True
            Next i
        End If

        ' Everything inside this block reads through cn and writes to the form's boxes. When the
        ' block is skipped, the boxes and totals keep their current text.
        If Not IsDBNull(氏名.Text) Then

            'テープルアダプター・データテーブルの設定
            Dim da_Name As New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON サービス実施者.整理番号 = 基本データ.WoID WHERE サービス実施者.氏名=?", cn)
            ' OleDb binds ? marks by position, and the parameter name is not matched.
            da_Name.SelectCommand.Parameters.AddWithValue("@氏名", 氏名.Text)
            ' dt_Name holds one row for each 基本データ record joined to a サービス実施者 row with this name.
            ' Two people with the same name both count.
            Dim dt_Name As New DataTable()
            ' The table is used only for its row count in the 週間 comparison just below.
            da_Name.Fill(dt_Name)
            ' adb賞与 reads every 賞与 row with no filter, so the count below covers all people and
            ' all months.
            Dim adb賞与 As New OleDbDataAdapter("SELECT * FROM 賞与", cn)
            Dim db賞与 As New DataTable()
            ' Loading the whole table costs a read of every bonus record on each refresh, even
            ' though only its row count is used.
            adb賞与.Fill(db賞与)
            Dim 週間 As Integer
            ' The row count of the whole 賞与 table is compared with twice the 基本データ rows matching
            ' this name. 週間 becomes 2 when they are equal and 1 otherwise.
            If db賞与.Rows.Count = dt_Name.Rows.Count * 2 Then
                週間 = 2
            Else
                週間 = 1
            End If

            'メイン画面で指定した実施年月が7～10月ならば上半期の表示　それ以外は下半期の表示
            If Not IsDBNull(登録.cbo実施年月.Text) Then
                ' The month is read from the last two characters and the era year from characters
                ' 2 and 3. Adding 1988 gives the Western year, so "H30" is 2018, which is compared
                ' with the current year. Months 8 to 10 show July of this year when the selected
                ' year is current, and July of the previous year (Year(Now) − 1989) otherwise.
                ' Month 7 is handled by the 6-or-7 branch. Each MsgBox is modal, so it must be
                ' closed before the query runs.
                If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
                    ' Mid returns the two era-year digits as text. Adding 1988 makes Visual Basic
                    ' convert them to a number, so "30" gives 2018. If characters 2 and 3 are not
                    ' numeric, this conversion throws InvalidCastException.
                    If (Mid(登録.cbo実施年月.Text, 2, 2) + 1988) = Year(Now) Then
                        実施年月 = "H" & Year(Now) - 1988 & ".07"
                        ' The message only tells the user which period is meant. MsgBox returns
                        ' only after the user clicks OK, so the queries below wait for that click.
                        MsgBox("今年度上期の「個人別賞与一覧表」を表示します。", , "表示")
                    Else
                        実施年月 = "H" & Year(Now) - 1989 & ".07"
                        ' Year(Now) − 1989 gives the era year before the current one. In 2018 this
                        ' is 29, so 実施年月 becomes "H29.07".
                        MsgBox("前年度上期の「個人別賞与一覧表」を表示します。", , "表示")
                    End If

                End If
                ' Months 1 to 5 always show December of the previous year, taken from today's date
                ' rather than the selected year; in 2018 this is "H29.12".
                If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
                    実施年月 = "H" & Year(Now) - 1989 & ".12"
                    ' A month part that Val cannot read, such as text ending in letters, gives 0
                    ' and also lands here. That is because the test is only "less than 6".
                    MsgBox("前年度の「個人別賞与一覧表」を表示します。", , "表示")
                End If
                ' Months 6 and 7 show this year's July when the selected year is current.
                ' Otherwise the selected text itself is used, for example "H28.06".
                If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Then
                    ' The same year test is used as for months 8 to 10. With "H30.06" in 2018, 30
                    ' + 1988 = 2018, so this year's July is chosen.
                    If (Mid(登録.cbo実施年月.Text, 2, 2) + 1988) = Year(Now) Then
                        実施年月 = "H" & Year(Now) - 1988 & ".07"
                        ' The four month tests are separate If blocks rather than ElseIf. Still, a
                        ' single month value passes only one of them: below 6, 6 or 7, 8 to 10, or
                        ' 11 and 12.
                        MsgBox("今年度上期の「個人別賞与一覧表」を表示します。", , "表示")
                    Else
                        実施年月 = 登録.cbo実施年月.Text
                        ' Here the message repeats the selected text, so "H28.06" produces
                        ' "H28.06の「個人別賞与一覧表」を表示します。".
                        MsgBox(実施年月 & "の「個人別賞与一覧表」を表示します。", , "表示")
                    End If

                End If
                ' Months 11 and 12 show this year's December when the selected year is current.
                ' Otherwise the selected text is kept as is.
                If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
                    ' With "H30.11" in 2018, 30 + 1988 = 2018 and 実施年月 becomes "H30.12". With
                    ' "H29.11" the test fails and the text stays "H29.11".
                    If (Mid(登録.cbo実施年月.Text, 2, 2) + 1988) = Year(Now) Then
                        実施年月 = "H" & Year(Now) - 1988 & ".12"
                        ' As in the other branches, the dialog must be closed before execution
                        ' continues to the bonus query.
                        MsgBox("今年度の「個人別賞与一覧表」を表示します。", , "表示")
                    Else
                        実施年月 = 登録.cbo実施年月.Text
                        MsgBox("前年度の「個人別賞与一覧表」を表示します。", , "表示")
                    End If

                End If
            End If

            Dim s As String = IIf(Month(Now) = 11 Or Month(Now) = 12, Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) + ".12", IIf(Month(Now) >= 1 And Month(Now) <= 6, "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12", IIf(Month(Now) >= 6 And Month(Now) < 11, "H" & Mid(登録.cbo実施年月.Text, 2, 2) + ".07", "")))


            ' Rows are limited to one name and one 支給年月, so every returned row shares the same
            ' month suffix. The two AddWithValue calls must stay in the order of the ? marks.
            Dim da賞与 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM サービス実施者 INNER JOIN 賞与 ON サービス実施者.整理番号 = 賞与.WoID WHERE サービス実施者.氏名=? AND 支給年月=? " & "ORDER BY 賞与.WoID AND 支給年月;", cn)
            ' This value binds to the first ? mark, the condition on サービス実施者.氏名. The inner join
            ' returns only 賞与 rows whose WoID matches some 整理番号, so bonus rows with no matching
            ' person are never returned.
            da賞与.SelectCommand.Parameters.AddWithValue("@氏名", 氏名.Text)
            ' The 支給年月 key follows today's month, not the branch taken above. November or December
            ' gives "Hyy.12" of the selected year. January to May gives December of the year
            ' before. June to October gives "Hyy.07". With "H30.04" selected, the key is "H29.12"
            ' in March and "H30.07" in August. IIf evaluates every branch whatever the month, so
            ' characters 2 and 3 of the selected text must be numeric.
            da賞与.SelectCommand.Parameters.AddWithValue("@支給年月", CStr(IIf(Month(Now) = 11 Or Month(Now) = 12, Microsoft.VisualBasic.Left(登録.cbo実施年月.Text, 3) + ".12", IIf(Month(Now) >= 1 And Month(Now) < 6, "H" & Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12", IIf(Month(Now) >= 6 And Month(Now) < 11, "H" & Mid(登録.cbo実施年月.Text, 2, 2) + ".07", "")))))
            ' db賞与1 receives the rows for one person and one 支給年月. Every step below reads at most
            ' its first two rows.
            Dim db賞与1 As New DataTable()
            ' Fill opens and closes cn here as well. A failing query throws at this point, before
            ' any box has been changed.
            da賞与.Fill(db賞与1)

            ' When no row matches, nothing below runs. Boxes, check boxes and totals keep whatever
            ' text an earlier refresh left in them.
            If db賞与1.Rows.Count > 0 Then
                ' The month suffix of the first row picks the column. "07" fills column 2 and "12"
                ' fills column 4; for example, Val("07") from "H30.07" is 7. Any other suffix
                ' fills neither, and columns 1 and 3 are never written here.
                If db賞与1(0)("健康保険厚生年金の加入") = True Then
                    ' Only the column 2 or column 4 box changes. A stored True checks it and a
                    ' stored False clears it, so each refresh overwrites that column's earlier
                    ' state.
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk健康保険厚生年金加入2.Checked = True
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk健康保険厚生年金加入4.Checked = True
                Else
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk健康保険厚生年金加入2.Checked = False
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk健康保険厚生年金加入4.Checked = False
                End If

                ' The nursing-care flag follows the same pattern: the month suffix of row 0 picks
                ' the box, and the stored value sets Checked.
                If db賞与1(0)("介護保険40歳以上65歳未満に該当") = True Then
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk介護保険該当2.Checked = True
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk介護保険該当4.Checked = True
                Else
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk介護保険該当2.Checked = False
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk介護保険該当4.Checked = False
                End If

                ' The employment-insurance flag is handled in the same way. As with the other two
                ' flags, only row 0 decides it, even when a second row exists.
                If db賞与1(0)("雇用保険の加入") = True Then
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk雇用保険に加入2.Checked = True
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk雇用保険に加入4.Checked = True
                Else
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then chk雇用保険に加入2.Checked = False
                    If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 12 Then chk雇用保険に加入4.Checked = False
                End If

                ' ToString turns a DBNull field into an empty string. A null 扶養家族数 therefore
                ' leaves the box blank rather than showing 0.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt扶養家族数2.Text = db賞与1(0)("扶養家族数").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    ' For December the second row is used when more than one row comes back, while
                    ' July always reads the first row. Comparing Right(...) with 12 converts the
                    ' text to a number, so "12" matches just as Val would.
                    If db賞与1.Rows.Count = 1 Then
                        ' A single December row fills column 4 from row 0, the same row that
                        ' supplied the suffix.
                        txt扶養家族数4.Text = db賞与1(0)("扶養家族数").ToString
                    Else
                        ' With two December rows, the second row's value is shown and the first
                        ' row's is not. With three or more rows, only the second is shown.
                        txt扶養家族数4.Text = db賞与1(1)("扶養家族数").ToString
                    End If
                End If

                ' 前月の課税対象額 uses the same choice: July reads row 0, and December reads row 1 when
                ' it exists.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt前月の課税対象額2.Text = db賞与1(0)("前月の課税対象額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt前月の課税対象額4.Text = db賞与1(0)("前月の課税対象額").ToString
                    Else
                        txt前月の課税対象額4.Text = db賞与1(1)("前月の課税対象額").ToString
                    End If
                End If

                ' Val keeps only the leading number of the stored rate, and text without a leading
                ' number gives 0.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt課税対象額に対する所得税率2.Text = Val(db賞与1(0)("所得税率").ToString)
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        ' Val converts first, so the box receives a number that Text turns back
                        ' into a string. A stored 10.21 becomes "10.21", and a field starting with
                        ' letters becomes "0".
                        txt課税対象額に対する所得税率4.Text = Val(db賞与1(0)("所得税率").ToString)
                    Else
                        txt課税対象額に対する所得税率4.Text = Val(db賞与1(1)("所得税率").ToString)
                    End If
                End If

                ' The stored bonus amount is copied as text. A null amount leaves the box empty,
                ' and that empty box later counts as "no bonus" for this column.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt賞与額2.Text = db賞与1(0)("賞与額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt賞与額4.Text = db賞与1(0)("賞与額").ToString
                    Else
                        txt賞与額4.Text = db賞与1(1)("賞与額").ToString
                    End If
                End If

                ' The bonus-plus-allowances total is copied as stored. It is not recomputed from
                ' 賞与額 here.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt賞与及び諸手当の合計2.Text = db賞与1(0)("賞与及び諸手当の合計").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt賞与及び諸手当の合計4.Text = db賞与1(0)("賞与及び諸手当の合計").ToString
                    Else
                        txt賞与及び諸手当の合計4.Text = db賞与1(1)("賞与及び諸手当の合計").ToString
                    End If
                End If

                ' Like 社会保険料調整額, 住民税, 税還付 and 年末調整不足額 below, these boxes are set to 0 for both
                ' columns whenever at least one row exists, whatever the record holds.
                txtその他の非課税分2.Text = 0
                ' Assigning the Integer 0 to Text stores the string "0". Val reads it back as 0
                ' when the totals are built.
                txtその他の非課税分4.Text = 0

                ' 総支給額 feeds the net total further down, by way of txt総支給額合計.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt総支給額2.Text = db賞与1(0)("総支給額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt総支給額4.Text = db賞与1(0)("総支給額").ToString
                    Else
                        txt総支給額4.Text = db賞与1(1)("総支給額").ToString
                    End If
                End If

                ' Each social insurance premium comes straight from its stored column. Nothing
                ' here recomputes it from 総支給額 or from the check boxes set above.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt健康保険料2.Text = db賞与1(0)("健康保険料").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt健康保険料4.Text = db賞与1(0)("健康保険料").ToString
                    Else
                        txt健康保険料4.Text = db賞与1(1)("健康保険料").ToString
                    End If
                End If

                ' The nursing-care premium is copied whatever the state of the 介護保険 check box. An
                ' unchecked box can still sit beside a nonzero amount if the record holds one.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt介護保険料2.Text = db賞与1(0)("介護保険料").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt介護保険料4.Text = db賞与1(0)("介護保険料").ToString
                    Else
                        txt介護保険料4.Text = db賞与1(1)("介護保険料").ToString
                    End If
                End If

                ' The pension premium follows the same July or December row choice as the other
                ' fields.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt厚生年金保険料2.Text = db賞与1(0)("厚生年金保険料").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt厚生年金保険料4.Text = db賞与1(0)("厚生年金保険料").ToString
                    Else
                        txt厚生年金保険料4.Text = db賞与1(1)("厚生年金保険料").ToString
                    End If
                End If

                ' The employment-insurance premium is copied the same way.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt雇用保険料2.Text = db賞与1(0)("雇用保険料").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt雇用保険料4.Text = db賞与1(0)("雇用保険料").ToString
                    Else
                        txt雇用保険料4.Text = db賞与1(1)("雇用保険料").ToString
                    End If
                End If

                ' The adjustment is forced to 0 before the totals are built, so txt社会保険料調整額合計
                ' comes out as 0 whenever rows were found.
                txt社会保険料調整額2.Text = 0
                txt社会保険料調整額4.Text = 0

                ' The deduction subtotal is shown as stored. It is not checked against the four
                ' premiums above.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt社会保険料控除額の合計2.Text = db賞与1(0)("社会保険料控除額の合計").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt社会保険料控除額の合計4.Text = db賞与1(0)("社会保険料控除額の合計").ToString
                    Else
                        txt社会保険料控除額の合計4.Text = db賞与1(1)("社会保険料控除額の合計").ToString
                    End If
                End If

                ' 課税対象額 is copied as stored, not derived from 総支給額 minus the deductions.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt課税対象額2.Text = db賞与1(0)("課税対象額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt課税対象額4.Text = db賞与1(0)("課税対象額").ToString
                    Else
                        txt課税対象額4.Text = db賞与1(1)("課税対象額").ToString
                    End If
                End If

                ' The withheld tax is shown as stored. Neither the rate nor the taxable amount is
                ' used to recompute it.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt源泉所得税2.Text = db賞与1(0)("源泉所得税").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt源泉所得税4.Text = db賞与1(0)("源泉所得税").ToString
                    Else
                        txt源泉所得税4.Text = db賞与1(1)("源泉所得税").ToString
                    End If
                End If

                ' 住民税 is fixed at 0 for both columns, so its total is 0 as well.
                txt住民税2.Text = 0
                txt住民税4.Text = 0

                ' The tax-deduction subtotal comes from the record, as the other subtotals do.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt税金等控除額の合計2.Text = db賞与1(0)("税金等控除額の合計").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt税金等控除額の合計4.Text = db賞与1(0)("税金等控除額の合計").ToString
                    Else
                        txt税金等控除額の合計4.Text = db賞与1(1)("税金等控除額の合計").ToString
                    End If
                End If

                ' 総控除額 is the amount subtracted in the net total below, so a wrong stored value
                ' changes 差引支給額合計 directly.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt総控除額2.Text = db賞与1(0)("総控除額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt総控除額4.Text = db賞与1(0)("総控除額").ToString
                    Else
                        txt総控除額4.Text = db賞与1(1)("総控除額").ToString
                    End If
                End If

                txt税還付2.Text = 0
                txt税還付4.Text = 0

                txt年末調整不足額2.Text = 0
                txt年末調整不足額4.Text = 0

                ' The stored net amount fills the column box, but the net total box is computed
                ' separately from the other totals.
                If Val(Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2)) = 7 Then txt差引支給額2.Text = db賞与1(0)("差引支給額").ToString
                If Microsoft.VisualBasic.Right(db賞与1(0)("支給年月").ToString, 2) = 12 Then
                    If db賞与1.Rows.Count = 1 Then
                        txt差引支給額4.Text = db賞与1(0)("差引支給額").ToString
                    Else
                        txt差引支給額4.Text = db賞与1(1)("差引支給額").ToString
                    End If
                End If

                ' Totals are taken before the column boxes get thousands separators further down.
                ' Val stops at the first comma, so "1,234" would read as 1, and moving that
                ' formatting above this block would shrink every total. An empty box reads as 0,
                ' so a column with no row adds nothing.
                With Me
                    ' The sum of the two Val results is a Double. Assigning it to Text writes it
                    ' with no separators, so 3 + 2 gives "5".
                    .txt扶養家族数合計.Text = IIf(IsDBNull(.txt扶養家族数2.Text), 0, Val(.txt扶養家族数2.Text)) + IIf(IsDBNull(.txt扶養家族数4.Text), 0, Val(.txt扶養家族数4.Text))
                    ' Column 2 holding "250000" and an empty column 4 give 250000 + 0, written as
                    ' "250000" until the formatting step.
                    .txt前月の課税対象額合計.Text = IIf(IsDBNull(.txt前月の課税対象額2.Text), 0, Val(.txt前月の課税対象額2.Text)) + IIf(IsDBNull(.txt前月の課税対象額4.Text), 0, Val(.txt前月の課税対象額4.Text))
                    ' The rate total is an average over the rows returned: one row divides by 1,
                    ' two rows by 2. Rates 10 and 5 over two rows give 7.5, which the "#,##0"
                    ' format below shows as "8". With any other row count this box keeps its
                    ' previous text.
                    If db賞与1.Rows.Count = 1 Then
                        ' Dividing by 1 leaves the sum unchanged. With one row only one column was
                        ' just filled, so the total is that row's rate unless the other box still
                        ' holds text from an earlier refresh.
                        .txt課税対象額に対する所得税率合計.Text = (Val(.txt課税対象額に対する所得税率2.Text) + Val(.txt課税対象額に対する所得税率4.Text)) / 1
                    End If
                    If db賞与1.Rows.Count = 2 Then
                        .txt課税対象額に対する所得税率合計.Text = (Val(.txt課税対象額に対する所得税率2.Text) + Val(.txt課税対象額に対する所得税率4.Text)) / 2
                    End If
                    ' July and December bonuses add up, so 300000 + 350000 gives "650000" before
                    ' formatting.
                    .txt賞与額合計.Text = IIf(IsDBNull(.txt賞与額2.Text), 0, Val(.txt賞与額2.Text)) + IIf(IsDBNull(.txt賞与額4.Text), 0, Val(.txt賞与額4.Text))
                    .txt賞与及び諸手当の合計の合計.Text = IIf(IsDBNull(.txt賞与及び諸手当の合計2.Text), 0, Val(.txt賞与及び諸手当の合計2.Text)) + IIf(IsDBNull(.txt賞与及び諸手当の合計4.Text), 0, Val(.txt賞与及び諸手当の合計4.Text))
                    ' Both その他の非課税分 boxes were set to "0", so this total is 0.
                    .txtその他の非課税分合計.Text = IIf(IsDBNull(.txtその他の非課税分2.Text), 0, Val(.txtその他の非課税分2.Text)) + IIf(IsDBNull(.txtその他の非課税分4.Text), 0, Val(.txtその他の非課税分4.Text))
                    ' 総支給額合計 written here is read again by Val in the net total formula below,
                    ' which runs while it is still unformatted.
                    .txt総支給額合計.Text = IIf(IsDBNull(.txt総支給額2.Text), 0, Val(.txt総支給額2.Text)) + IIf(IsDBNull(.txt総支給額4.Text), 0, Val(.txt総支給額4.Text))
                    .txt健康保険料合計.Text = IIf(IsDBNull(.txt健康保険料2.Text), 0, Val(.txt健康保険料2.Text)) + IIf(IsDBNull(.txt健康保険料4.Text), 0, Val(.txt健康保険料4.Text))
                    .txt介護保険料合計.Text = IIf(IsDBNull(.txt介護保険料2.Text), 0, Val(.txt介護保険料2.Text)) + IIf(IsDBNull(.txt介護保険料4.Text), 0, Val(.txt介護保険料4.Text))
                    .txt厚生年金保険料合計.Text = IIf(IsDBNull(.txt厚生年金保険料2.Text), 0, Val(.txt厚生年金保険料2.Text)) + IIf(IsDBNull(.txt厚生年金保険料4.Text), 0, Val(.txt厚生年金保険料4.Text))
                    .txt雇用保険料合計.Text = IIf(IsDBNull(.txt雇用保険料2.Text), 0, Val(.txt雇用保険料2.Text)) + IIf(IsDBNull(.txt雇用保険料4.Text), 0, Val(.txt雇用保険料4.Text))
                    .txt社会保険料調整額合計.Text = IIf(IsDBNull(.txt社会保険料調整額2.Text), 0, Val(.txt社会保険料調整額2.Text)) + IIf(IsDBNull(.txt社会保険料調整額4.Text), 0, Val(.txt社会保険料調整額4.Text))
                    .txt社会保険料控除額の合計の合計.Text = IIf(IsDBNull(.txt社会保険料控除額の合計2.Text), 0, Val(.txt社会保険料控除額の合計2.Text)) + IIf(IsDBNull(.txt社会保険料控除額の合計4.Text), 0, Val(.txt社会保険料控除額の合計4.Text))
                    .txt課税対象額合計.Text = IIf(IsDBNull(.txt課税対象額2.Text), 0, Val(.txt課税対象額2.Text)) + IIf(IsDBNull(.txt課税対象額4.Text), 0, Val(.txt課税対象額4.Text))
                    .txt源泉所得税合計.Text = IIf(IsDBNull(.txt源泉所得税2.Text), 0, Val(.txt源泉所得税2.Text)) + IIf(IsDBNull(.txt源泉所得税4.Text), 0, Val(.txt源泉所得税4.Text))
                    .txt住民税合計.Text = IIf(IsDBNull(.txt住民税2.Text), 0, Val(.txt住民税2.Text)) + IIf(IsDBNull(.txt住民税4.Text), 0, Val(.txt住民税4.Text))
                    .txt税金等控除額の合計の合計.Text = IIf(IsDBNull(.txt税金等控除額の合計2.Text), 0, Val(.txt税金等控除額の合計2.Text)) + IIf(IsDBNull(.txt税金等控除額の合計4.Text), 0, Val(.txt税金等控除額の合計4.Text))
                    ' 総控除額合計 must be set before the net total line reads it. Moving the net total
                    ' above this line would make Val read the previous refresh's text.
                    .txt総控除額合計.Text = IIf(IsDBNull(.txt総控除額2.Text), 0, Val(.txt総控除額2.Text)) + IIf(IsDBNull(.txt総控除額4.Text), 0, Val(.txt総控除額4.Text))
                    .txt税還付合計.Text = IIf(IsDBNull(.txt税還付2.Text), 0, Val(.txt税還付2.Text)) + IIf(IsDBNull(.txt税還付4.Text), 0, Val(.txt税還付4.Text))
                    .txt年末調整不足額合計.Text = IIf(IsDBNull(.txt年末調整不足額2.Text), 0, Val(.txt年末調整不足額2.Text)) + IIf(IsDBNull(.txt年末調整不足額4.Text), 0, Val(.txt年末調整不足額4.Text))
                    ' The net total is rebuilt from the other totals rather than by adding the two
                    ' 差引支給額 boxes: 総支給額 − 総控除額 + 税還付 − 年末調整不足額. For example, 500,000 − 80,000 + 0
                    ' − 0 = 420,000. 税還付 and 年末調整不足額 are set to 0 above, so this comes out as
                    ' gross minus total deductions.
                    .txt差引支給額合計.Text = Val(.txt総支給額合計.Text) - Val(.txt総控除額合計.Text) + Val(.txt税還付合計.Text) - Val(.txt年末調整不足額合計.Text)
                    '数値を３桁ごとに表示する。
                    Dim 扶養家族数合計 As Decimal = CDec(Val(.txt扶養家族数合計.Text))
                    Dim 前月の課税対象額合計 As Decimal = CDec(Val(.txt前月の課税対象額合計.Text))
                    ' An averaged rate such as 7.5 keeps its fraction here and loses it only in
                    ' the whole-number format below.
                    Dim 課税対象額に対する所得税率合計 As Decimal = CDec(Val(.txt課税対象額に対する所得税率合計.Text))
                    Dim 賞与額合計 As Decimal = CDec(Val(.txt賞与額合計.Text))
                    Dim 賞与及び諸手当の合計の合計 As Decimal = CDec(Val(.txt賞与及び諸手当の合計の合計.Text))
                    Dim その他の非課税分合計 As Decimal = CDec(Val(.txtその他の非課税分合計.Text))
                    Dim 総支給額合計 As Decimal = CDec(Val(.txt総支給額合計.Text))
                    Dim 健康保険料合計 As Decimal = CDec(Val(.txt健康保険料合計.Text))
                    Dim 介護保険料合計 As Decimal = CDec(Val(.txt介護保険料合計.Text))
                    Dim 厚生年金保険料合計 As Decimal = CDec(Val(.txt厚生年金保険料合計.Text))
                    Dim 雇用保険料合計 As Decimal = CDec(Val(.txt雇用保険料合計.Text))
                    Dim 社会保険料調整額合計 As Decimal = CDec(Val(.txt社会保険料調整額合計.Text))
                    Dim 社会保険料控除額の合計の合計 As Decimal = CDec(Val(.txt社会保険料控除額の合計の合計.Text))
                    Dim 課税対象額合計 As Decimal = CDec(Val(.txt課税対象額合計.Text))
                    Dim 源泉所得税合計 As Decimal = CDec(Val(.txt源泉所得税合計.Text))
                    Dim 住民税合計 As Decimal = CDec(Val(.txt住民税合計.Text))
                    Dim 税金等控除額の合計の合計 As Decimal = CDec(Val(.txt税金等控除額の合計の合計.Text))
                    Dim 総控除額合計 As Decimal = CDec(Val(.txt総控除額合計.Text))
                    Dim 税還付合計 As Decimal = CDec(Val(.txt税還付合計.Text))
                    Dim 年末調整不足額合計 As Decimal = CDec(Val(.txt年末調整不足額合計.Text))
                    ' A negative net total keeps its minus sign. 100,000 − 120,000 is formatted as
                    ' "-20,000".
                    Dim 差引支給額合計 As Decimal = CDec(Val(.txt差引支給額合計.Text))
                    ' "#,##0" rounds to a whole number and groups thousands, so 1234567.4 shows as
                    ' "1,234,567".
                    .txt扶養家族数合計.Text = 扶養家族数合計.ToString("#,##0")
                    .txt前月の課税対象額合計.Text = 前月の課税対象額合計.ToString("#,##0")
                    ' The rate total uses the whole-number format, unlike the column rates, which
                    ' keep up to three decimals.
                    .txt課税対象額に対する所得税率合計.Text = 課税対象額に対する所得税率合計.ToString("#,##0")
                    .txt賞与額合計.Text = 賞与額合計.ToString("#,##0")
                    .txt賞与及び諸手当の合計の合計.Text = 賞与及び諸手当の合計の合計.ToString("#,##0")
                    .txtその他の非課税分合計.Text = その他の非課税分合計.ToString("#,##0")
                    .txt総支給額合計.Text = 総支給額合計.ToString("#,##0")
                    .txt健康保険料合計.Text = 健康保険料合計.ToString("#,##0")
                    .txt介護保険料合計.Text = 介護保険料合計.ToString("#,##0")
                    .txt厚生年金保険料合計.Text = 厚生年金保険料合計.ToString("#,##0")
                    .txt雇用保険料合計.Text = 雇用保険料合計.ToString("#,##0")
                    .txt社会保険料調整額合計.Text = 社会保険料調整額合計.ToString("#,##0")
                    .txt社会保険料控除額の合計の合計.Text = 社会保険料控除額の合計の合計.ToString("#,##0")
                    .txt課税対象額合計.Text = 課税対象額合計.ToString("#,##0")
                    .txt源泉所得税合計.Text = 源泉所得税合計.ToString("#,##0")
                    .txt住民税合計.Text = 住民税合計.ToString("#,##0")
                    .txt税金等控除額の合計の合計.Text = 税金等控除額の合計の合計.ToString("#,##0")
                    .txt総控除額合計.Text = 総控除額合計.ToString("#,##0")
                    .txt税還付合計.Text = 税還付合計.ToString("#,##0")
                    .txt年末調整不足額合計.Text = 年末調整不足額合計.ToString("#,##0")
                    ' After this line every total box holds grouped text. Reading these boxes with
                    ' Val again would stop at the first comma.
                    .txt差引支給額合計.Text = 差引支給額合計.ToString("#,##0")
                End With

                ' Only column 2 holds a bonus. Every box goes through Val first, so an empty box
                ' is shown as "0".
                If txt賞与額2.Text <> "" And txt賞与額4.Text = "" Then
                    ' Val reads the raw digits copied from the row, so "300000" becomes 300000,
                    ' and the format then gives "300,000".
                    Dim 前月の課税対象額2 As Decimal = CDec(Val(txt前月の課税対象額2.Text))
                    ' Val keeps a decimal rate such as 10.21, which the three-decimal format below
                    ' preserves.
                    Dim 課税対象額に対する所得税率2 As Decimal = CDec(Val(txt課税対象額に対する所得税率2.Text))
                    Dim 賞与額2 As Decimal = CDec(Val(txt賞与額2.Text))
                    Dim 賞与及び諸手当の合計2 As Decimal = CDec(Val(txt賞与及び諸手当の合計2.Text))
                    Dim その他の非課税分2 As Decimal = CDec(Val(txtその他の非課税分2.Text))
                    ' The dependant count also goes through "#,##0", so 3 stays "3". A count of
                    ' 1000 or more would gain a comma.
                    Dim 扶養家族数2 As Decimal = CDec(Val(txt扶養家族数2.Text))
                    Dim 総支給額2 As Decimal = CDec(Val(txt総支給額2.Text))
                    Dim 健康保険料2 As Decimal = CDec(Val(txt健康保険料2.Text))
                    Dim 介護保険料2 As Decimal = CDec(Val(txt介護保険料2.Text))
                    Dim 厚生年金保険料2 As Decimal = CDec(Val(txt厚生年金保険料2.Text))
                    Dim 雇用保険料2 As Decimal = CDec(Val(txt雇用保険料2.Text))
                    Dim 社会保険料調整額2 As Decimal = CDec(Val(txt社会保険料調整額2.Text))
                    Dim 社会保険料控除額の合計2 As Decimal = CDec(Val(txt社会保険料控除額の合計2.Text))
                    Dim 課税対象額2 As Decimal = CDec(Val(txt課税対象額2.Text))
                    Dim 源泉所得税2 As Decimal = CDec(Val(txt源泉所得税2.Text))
                    Dim 住民税2 As Decimal = CDec(Val(txt住民税2.Text))
                    Dim 税金等控除額の合計2 As Decimal = CDec(Val(txt税金等控除額の合計2.Text))
                    Dim 総控除額2 As Decimal = CDec(Val(txt総控除額2.Text))
                    Dim 税還付2 As Decimal = CDec(Val(txt税還付2.Text))
                    Dim 年末調整不足額2 As Decimal = CDec(Val(txt年末調整不足額2.Text))
                    ' All column 2 values are converted before any box is rewritten, so none of
                    ' these reads sees text this block has already formatted.
                    Dim 差引支給額2 As Decimal = CDec(Val(txt差引支給額2.Text))
                    txt前月の課税対象額2.Text = 前月の課税対象額2.ToString("#,##0")
                    ' The rate keeps up to three decimals, so a stored 10.21 appears as "10.21".
                    txt課税対象額に対する所得税率2.Text = 課税対象額に対する所得税率2.ToString("#,##0.###")
                    txt賞与額2.Text = 賞与額2.ToString("#,##0")
                    txt賞与及び諸手当の合計2.Text = 賞与及び諸手当の合計2.ToString("#,##0")
                    txtその他の非課税分2.Text = その他の非課税分2.ToString("#,##0")
                    txt扶養家族数2.Text = 扶養家族数2.ToString("#,##0")
                    txt総支給額2.Text = 総支給額2.ToString("#,##0")
                    txt健康保険料2.Text = 健康保険料2.ToString("#,##0")
                    txt介護保険料2.Text = 介護保険料2.ToString("#,##0")
                    txt厚生年金保険料2.Text = 厚生年金保険料2.ToString("#,##0")
                    txt雇用保険料2.Text = 雇用保険料2.ToString("#,##0")
                    txt社会保険料調整額2.Text = 社会保険料調整額2.ToString("#,##0")
                    txt社会保険料控除額の合計2.Text = 社会保険料控除額の合計2.ToString("#,##0")
                    txt課税対象額2.Text = 課税対象額2.ToString("#,##0")
                    txt源泉所得税2.Text = 源泉所得税2.ToString("#,##0")
                    txt住民税2.Text = 住民税2.ToString("#,##0")
                    txt税金等控除額の合計2.Text = 税金等控除額の合計2.ToString("#,##0")
                    txt総控除額2.Text = 総控除額2.ToString("#,##0")
                    txt税還付2.Text = 税還付2.ToString("#,##0")
                    txt年末調整不足額2.Text = 年末調整不足額2.ToString("#,##0")
                    txt差引支給額2.Text = 差引支給額2.ToString("#,##0")
                End If

                ' Only column 4 holds a bonus, so only that column is reformatted. 所得税率, 賞与額 and
                ' その他の非課税分 go through CDec without Val, so an empty box throws
                ' InvalidCastException instead of reading as 0.
                If txt賞与額2.Text = "" And txt賞与額4.Text <> "" Then
                    ' Val still reads plain digits here, because column 4 has not yet been
                    ' formatted during this refresh.
                    Dim 前月の課税対象額4 As Decimal = CDec(Val(txt前月の課税対象額4.Text))
                    Dim 課税対象額に対する所得税率4 As Decimal = CDec(txt課税対象額に対する所得税率4.Text)
                    ' CDec reads the copied amount directly, so a stored 350000 converts to 350000
                    ' and is shown as "350,000".
                    Dim 賞与額4 As Decimal = CDec(txt賞与額4.Text)
                    Dim 賞与及び諸手当の合計4 As Decimal = CDec(Val(txt賞与及び諸手当の合計4.Text))
                    Dim その他の非課税分4 As Decimal = CDec(txtその他の非課税分4.Text)
                    Dim 扶養家族数4 As Decimal = CDec(Val(txt扶養家族数4.Text))
                    Dim 総支給額4 As Decimal = CDec(Val(txt総支給額4.Text))
                    Dim 健康保険料4 As Decimal = CDec(Val(txt健康保険料4.Text))
                    Dim 介護保険料4 As Decimal = CDec(Val(txt介護保険料4.Text))
                    Dim 厚生年金保険料4 As Decimal = CDec(Val(txt厚生年金保険料4.Text))
                    Dim 雇用保険料4 As Decimal = CDec(Val(txt雇用保険料4.Text))
                    Dim 社会保険料調整額4 As Decimal = CDec(Val(txt社会保険料調整額4.Text))
                    Dim 社会保険料控除額の合計4 As Decimal = CDec(Val(txt社会保険料控除額の合計4.Text))
                    Dim 課税対象額4 As Decimal = CDec(Val(txt課税対象額4.Text))
                    Dim 源泉所得税4 As Decimal = CDec(Val(txt源泉所得税4.Text))
                    Dim 住民税4 As Decimal = CDec(Val(txt住民税4.Text))
                    Dim 税金等控除額の合計4 As Decimal = CDec(Val(txt税金等控除額の合計4.Text))
                    Dim 総控除額4 As Decimal = CDec(Val(txt総控除額4.Text))
                    Dim 税還付4 As Decimal = CDec(Val(txt税還付4.Text))
                    Dim 年末調整不足額4 As Decimal = CDec(Val(txt年末調整不足額4.Text))
                    Dim 差引支給額4 As Decimal = CDec(Val(txt差引支給額4.Text))
                    txt前月の課税対象額4.Text = 前月の課税対象額4.ToString("#,##0")
                    ' The column 4 rate gets the same three-decimal format as column 2, so 5 shows
                    ' as "5" and 10.5 as "10.5".
                    txt課税対象額に対する所得税率4.Text = 課税対象額に対する所得税率4.ToString("#,##0.###")
                    txt賞与額4.Text = 賞与額4.ToString("#,##0")
                    txt賞与及び諸手当の合計4.Text = 賞与及び諸手当の合計4.ToString("#,##0")
                    txtその他の非課税分4.Text = その他の非課税分4.ToString("#,##0")
                    txt扶養家族数4.Text = 扶養家族数4.ToString("#,##0")
                    txt総支給額4.Text = 総支給額4.ToString("#,##0")
                    txt健康保険料4.Text = 健康保険料4.ToString("#,##0")
                    txt介護保険料4.Text = 介護保険料4.ToString("#,##0")
                    txt厚生年金保険料4.Text = 厚生年金保険料4.ToString("#,##0")
                    txt雇用保険料4.Text = 雇用保険料4.ToString("#,##0")
                    txt社会保険料調整額4.Text = 社会保険料調整額4.ToString("#,##0")
                    txt社会保険料控除額の合計4.Text = 社会保険料控除額の合計4.ToString("#,##0")
                    txt課税対象額4.Text = 課税対象額4.ToString("#,##0")
                    txt源泉所得税4.Text = 源泉所得税4.ToString("#,##0")
                    txt住民税4.Text = 住民税4.ToString("#,##0")
                    txt税金等控除額の合計4.Text = 税金等控除額の合計4.ToString("#,##0")
                    txt総控除額4.Text = 総控除額4.ToString("#,##0")
                    txt税還付4.Text = 税還付4.ToString("#,##0")
                    txt年末調整不足額4.Text = 年末調整不足額4.ToString("#,##0")
                    txt差引支給額4.Text = 差引支給額4.ToString("#,##0")
                End If

                ' With both columns filled, every box goes through CDec directly, so each must
                ' hold numeric text. An empty string throws InvalidCastException here instead of
                ' becoming 0 as Val would give.
                If txt賞与額2.Text <> "" And txt賞与額4.Text <> "" Then
                    ' Each value comes from the text written earlier in this method. Formatting
                    ' here changes only how the numbers look, not their amounts.
                    Dim 前月の課税対象額2 As Decimal = CDec(txt前月の課税対象額2.Text)
                    Dim 課税対象額に対する所得税率2 As Decimal = CDec(txt課税対象額に対する所得税率2.Text)
                    Dim 賞与額2 As Decimal = CDec(txt賞与額2.Text)
                    Dim 賞与及び諸手当の合計2 As Decimal = CDec(txt賞与及び諸手当の合計2.Text)
                    Dim その他の非課税分2 As Decimal = CDec(txtその他の非課税分2.Text)
                    Dim 扶養家族数2 As Decimal = CDec(txt扶養家族数2.Text)
                    Dim 総支給額2 As Decimal = CDec(txt総支給額2.Text)
                    Dim 健康保険料2 As Decimal = CDec(txt健康保険料2.Text)
                    Dim 介護保険料2 As Decimal = CDec(txt介護保険料2.Text)
                    Dim 厚生年金保険料2 As Decimal = CDec(txt厚生年金保険料2.Text)
                    Dim 雇用保険料2 As Decimal = CDec(txt雇用保険料2.Text)
                    Dim 社会保険料調整額2 As Decimal = CDec(txt社会保険料調整額2.Text)
                    Dim 社会保険料控除額の合計2 As Decimal = CDec(txt社会保険料控除額の合計2.Text)
                    Dim 課税対象額2 As Decimal = CDec(txt課税対象額2.Text)
                    Dim 源泉所得税2 As Decimal = CDec(txt源泉所得税2.Text)
                    Dim 住民税2 As Decimal = CDec(txt住民税2.Text)
                    Dim 税金等控除額の合計2 As Decimal = CDec(txt税金等控除額の合計2.Text)
                    Dim 総控除額2 As Decimal = CDec(txt総控除額2.Text)
                    Dim 税還付2 As Decimal = CDec(txt税還付2.Text)
                    Dim 年末調整不足額2 As Decimal = CDec(txt年末調整不足額2.Text)
                    Dim 差引支給額2 As Decimal = CDec(txt差引支給額2.Text)
                    ' Column 4 is converted in the same order as column 2, and every conversion
                    ' finishes before the first box is overwritten.
                    Dim 前月の課税対象額4 As Decimal = CDec(txt前月の課税対象額4.Text)
                    Dim 課税対象額に対する所得税率4 As Decimal = CDec(txt課税対象額に対する所得税率4.Text)
                    Dim 賞与額4 As Decimal = CDec(txt賞与額4.Text)
                    Dim 賞与及び諸手当の合計4 As Decimal = CDec(txt賞与及び諸手当の合計4.Text)
                    Dim その他の非課税分4 As Decimal = CDec(txtその他の非課税分4.Text)
                    Dim 扶養家族数4 As Decimal = CDec(txt扶養家族数4.Text)
                    Dim 総支給額4 As Decimal = CDec(txt総支給額4.Text)
                    Dim 健康保険料4 As Decimal = CDec(txt健康保険料4.Text)
                    Dim 介護保険料4 As Decimal = CDec(txt介護保険料4.Text)
                    Dim 厚生年金保険料4 As Decimal = CDec(txt厚生年金保険料4.Text)
                    Dim 雇用保険料4 As Decimal = CDec(txt雇用保険料4.Text)
                    Dim 社会保険料調整額4 As Decimal = CDec(txt社会保険料調整額4.Text)
                    Dim 社会保険料控除額の合計4 As Decimal = CDec(txt社会保険料控除額の合計4.Text)
                    Dim 課税対象額4 As Decimal = CDec(txt課税対象額4.Text)
                    Dim 源泉所得税4 As Decimal = CDec(txt源泉所得税4.Text)
                    Dim 住民税4 As Decimal = CDec(txt住民税4.Text)
                    Dim 税金等控除額の合計4 As Decimal = CDec(txt税金等控除額の合計4.Text)
                    Dim 総控除額4 As Decimal = CDec(txt総控除額4.Text)
                    Dim 税還付4 As Decimal = CDec(txt税還付4.Text)
                    Dim 年末調整不足額4 As Decimal = CDec(txt年末調整不足額4.Text)
                    Dim 差引支給額4 As Decimal = CDec(txt差引支給額4.Text)
                    txt前月の課税対象額2.Text = 前月の課税対象額2.ToString("#,##0")
                    ' Both rate boxes keep up to three decimals, while every other box in this
                    ' block is rounded to a whole number.
                    txt課税対象額に対する所得税率2.Text = 課税対象額に対する所得税率2.ToString("#,##0.###")
                    txt賞与額2.Text = 賞与額2.ToString("#,##0")
                    txt賞与及び諸手当の合計2.Text = 賞与及び諸手当の合計2.ToString("#,##0")
                    txtその他の非課税分2.Text = その他の非課税分2.ToString("#,##0")
                    txt扶養家族数2.Text = 扶養家族数2.ToString("#,##0")
                    txt総支給額2.Text = 総支給額2.ToString("#,##0")
                    txt健康保険料2.Text = 健康保険料2.ToString("#,##0")
                    txt介護保険料2.Text = 介護保険料2.ToString("#,##0")
                    txt厚生年金保険料2.Text = 厚生年金保険料2.ToString("#,##0")
                    txt雇用保険料2.Text = 雇用保険料2.ToString("#,##0")
                    txt社会保険料調整額2.Text = 社会保険料調整額2.ToString("#,##0")
                    txt社会保険料控除額の合計2.Text = 社会保険料控除額の合計2.ToString("#,##0")
                    txt課税対象額2.Text = 課税対象額2.ToString("#,##0")
                    txt源泉所得税2.Text = 源泉所得税2.ToString("#,##0")
                    txt住民税2.Text = 住民税2.ToString("#,##0")
                    txt税金等控除額の合計2.Text = 税金等控除額の合計2.ToString("#,##0")
                    txt総控除額2.Text = 総控除額2.ToString("#,##0")
                    txt税還付2.Text = 税還付2.ToString("#,##0")
                    txt年末調整不足額2.Text = 年末調整不足額2.ToString("#,##0")
                    txt差引支給額2.Text = 差引支給額2.ToString("#,##0")
                    ' Column 4 gets the same formats as column 2, so matching rows in the two
                    ' columns look alike.
                    txt前月の課税対象額4.Text = 前月の課税対象額4.ToString("#,##0")
                    txt課税対象額に対する所得税率4.Text = 課税対象額に対する所得税率4.ToString("#,##0.###")
                    txt賞与額4.Text = 賞与額4.ToString("#,##0")
                    txt賞与及び諸手当の合計4.Text = 賞与及び諸手当の合計4.ToString("#,##0")
                    txtその他の非課税分4.Text = その他の非課税分4.ToString("#,##0")
                    txt扶養家族数4.Text = 扶養家族数4.ToString("#,##0")
                    txt総支給額4.Text = 総支給額4.ToString("#,##0")
                    txt健康保険料4.Text = 健康保険料4.ToString("#,##0")
                    txt介護保険料4.Text = 介護保険料4.ToString("#,##0")
                    txt厚生年金保険料4.Text = 厚生年金保険料4.ToString("#,##0")
                    txt雇用保険料4.Text = 雇用保険料4.ToString("#,##0")
                    txt社会保険料調整額4.Text = 社会保険料調整額4.ToString("#,##0")
                    txt社会保険料控除額の合計4.Text = 社会保険料控除額の合計4.ToString("#,##0")
                    txt課税対象額4.Text = 課税対象額4.ToString("#,##0")
                    txt源泉所得税4.Text = 源泉所得税4.ToString("#,##0")
                    txt住民税4.Text = 住民税4.ToString("#,##0")
                    txt税金等控除額の合計4.Text = 税金等控除額の合計4.ToString("#,##0")
                    txt総控除額4.Text = 総控除額4.ToString("#,##0")
                    txt税還付4.Text = 税還付4.ToString("#,##0")
                    txt年末調整不足額4.Text = 年末調整不足額4.ToString("#,##0")
                    txt差引支給額4.Text = 差引支給額4.ToString("#,##0")
                End If
            End If
        End If
    End Sub
End Class
