' This form code shows and edits one staff record from the サービス実施者 table of an Access database.
' RefreshData opens its own OLE DB connection, reads the whole table, fills the fields from the
' row whose 整理番号 equals the entered number, and sets the prescribed-hours figure. The three wage
' boxes and their radio buttons are shared state: the TextChanged handlers and the employment-type
' handler keep one wage kind selected and the others disabled or zeroed. Button5_Click runs
' DataCheck, copies the fields into a new row of the form's typed dataset, and writes it through
' the table adapter.
Imports System.Windows.Forms
Imports System.Data.OleDb

Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    Private Sub RefreshData()

        Dim ConnectDB As New System.Data.OleDb.OleDbConnection
        Dim Select_Statement As String

        ' The loop below matches the entered number against each row's 整理番号, so the numbers
        ' need not run 1 to the row count.
        Select_Statement = "SELECT サービス実施者.* " _
                          & "FROM サービス実施者 " _
                          & "ORDER BY 整理番号"
        ConnectDB.ConnectionString = _
   "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"

        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(Select_Statement, ConnectDB)
        da.Fill(dt)

        Dim D As Integer
        ' D is a 1-based position and dt(D - 1) is its 0-based row. The record shown is the row
        ' whose 整理番号 equals the text. If none does, the form is left unchanged.
        For D = 1 To dt.Rows.Count
            If txt実施者整理番号.Text = dt(D - 1).Item("整理番号") Then

                txt実施者よみ.Text = dt(D - 1).Item("よみ").ToString
                txt実施者氏名.Text = dt(D - 1).Item("氏名").ToString
                cbo資格.Text = dt(D - 1).Item("資格").ToString
                cbo勤務形態.Text = dt(D - 1).Item("勤務形態").ToString
                txt部署役職.Text = dt(D - 1).Item("部署役職").ToString
                txt実施者郵便番号.Text = dt(D - 1).Item("郵便番号").ToString
                txt実施者住所.Text = dt(D - 1).Item("住所").ToString
                txt生年月日スタッフ.Text = dt(D - 1).Item("生年月日").ToString
                txtスタッフ年齢.Text = dt(D - 1).Item("年齢").ToString
                txt実施者連絡先.Text = dt(D - 1).Item("連絡先").ToString
                txtFAX.Text = dt(D - 1).Item("Fax").ToString
                txt実施者メールアドレス.Text = dt(D - 1).Item("E-Mail").ToString
                txt携帯電話番号.Text = dt(D - 1).Item("携帯電話番号").ToString
                txt配偶者名.Text = dt(D - 1).Item("配偶者氏名").ToString
                ' The era value is the Heisei year, which is the year minus 1988, followed by a
                ' two-digit month. For example, month 4 gives ".04" and month 11 gives ".11".
                If Month(Now) < 10 Then
                    cbo実施年月.Text = "H" & Year(Now) - 1988 & ".0" & Month(Now)
                Else

                    cbo実施年月.Text = "H" & Year(Now) - 1988 & "." & Month(Now)

                End If
                ' Codes 1, 2 and 3 select hourly, daily and monthly pay. Any other value leaves
                ' the radio buttons as they were. The amount checks further down can still change
                ' the selection.
                If Val(dt(D - 1).Item("給与の種類").ToString) = 1 Then
                    rdo時給.Checked = True
                End If
                If Val(dt(D - 1).Item("給与の種類").ToString) = 2 Then
                    rdo日給.Checked = True
                End If
                If Val(dt(D - 1).Item("給与の種類").ToString) = 3 Then
                    rdo月給.Checked = True
                End If
                ' Each weekday column is compared with True and sets its check box either way.
                ' This clears any tick left over from a record shown earlier.
                If dt(D - 1).Item("出勤日月") = True Then
                    chk出勤日月.Checked = True
                Else
                    chk出勤日月.Checked = False
                End If
                If dt(D - 1).Item("出勤日火") = True Then
                    chk出勤日火.Checked = True
                Else
                    chk出勤日火.Checked = False
                End If
                If dt(D - 1).Item("出勤日水") = True Then
                    chk出勤日水.Checked = True
                Else
                    chk出勤日水.Checked = False
                End If
                If dt(D - 1).Item("出勤日木") = True Then
                    chk出勤日木.Checked = True
                Else
                    chk出勤日木.Checked = False
                End If
                If dt(D - 1).Item("出勤日金") = True Then
                    chk出勤日金.Checked = True
                Else
                    chk出勤日金.Checked = False
                End If
                If dt(D - 1).Item("出勤日土") = True Then
                    chk出勤日土.Checked = True
                Else
                    chk出勤日土.Checked = False

                End If
                If dt(D - 1).Item("出勤日日") = True Then
                    chk出勤日日.Checked = True
                Else
                    chk出勤日日.Checked = False
                End If
                txt勤務時間帯開始1.Text = dt(D - 1).Item("勤務時間開始1").ToString
                txt勤務時間帯終了1.Text = dt(D - 1).Item("勤務時間終了1").ToString
                txt勤務時間帯開始2.Text = dt(D - 1).Item("勤務時間開始2").ToString
                txt勤務時間帯終了2.Text = dt(D - 1).Item("勤務時間終了2").ToString
                txt勤務時間帯開始3.Text = dt(D - 1).Item("勤務時間開始3").ToString
                txt勤務時間帯終了3.Text = dt(D - 1).Item("勤務時間終了3").ToString
                txt勤務時間帯開始4.Text = dt(D - 1).Item("勤務時間開始4").ToString
                txt勤務時間帯終了4.Text = dt(D - 1).Item("勤務時間終了4").ToString
                土日祝祭日以外会社指定休日.Text = 7
                ' The monthly prescribed hours are the remaining days times 8, divided over 12
                ' months and truncated. With 7: (365 - 123) * 8 / 12 = 1936 / 12 = 161.33, which
                ' is shown as 161.
                txt所定労働時間数.Text = Int((365 - (116 + Val(土日祝祭日以外会社指定休日.Text))) * 8 / 12)

                ' The raw amount is written first so it can be parsed to Decimal, then shown as
                ' "\" with thousands separators, so 250000 becomes "\250,000". The raw write fires
                ' txt月給_TextChanged, which zeroes the hourly and daily boxes. The formatted text
                ' starts with "\", so Val reads it as 0 and the handler does nothing more.
                If Val(dt(D - 1).Item("月給").ToString) <> 0 Then

                    rdo月給.Checked = True
                    txt月給.Text = dt(D - 1).Item("月給").ToString
                    Dim 月給 As Decimal = txt月給.Text
                    txt月給.Text = "\" & 月給.ToString("#,##0")

                Else
                    rdo月給.Checked = False
                    ' A zero amount shows "\0" and clears the monthly selection.
                    txt月給.Text = "\" & 0
                End If

                ' The 時給 and 日給 amounts are checked after 月給. If a row has more than one nonzero
                ' amount, the last nonzero one checked decides the final radio button and zeroed
                ' boxes.
                If Val(dt(D - 1).Item("時給").ToString) <> 0 Then

                    rdo時給.Checked = True
                    txt時給.Text = dt(D - 1).Item("時給").ToString
                    Dim 時給 As Decimal = txt時給.Text
                    txt時給.Text = "\" & 時給.ToString("#,##0")
                Else

                    rdo時給.Checked = False
                    txt時給.Text = "\" & 0

                End If

                If Val(dt(D - 1).Item("日給").ToString) <> 0 Then

                    rdo日給.Checked = True
                    txt日給.Text = dt(D - 1).Item("日給").ToString
                    Dim 日給 As Decimal = txt日給.Text
                    txt日給.Text = "\" & 日給.ToString("#,##0")

                Else
                    rdo日給.Checked = False
                    txt日給.Text = "\" & 0

                End If

            End If
        Next

    End Sub
    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles cmdヘルプ.Click

        ' Any exception from ShowHelp shows the same not-found message, not only a missing file.
        Try
            'ヘルプファイルを表示する
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            'ヘルプファイルが見つからなかったとき
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try

    End Sub

    Private Sub cbo勤務形態_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbo勤務形態.SelectedIndexChanged
        ' Full-time and contract staff get monthly pay with only its box editable. Every other
        ' employment type clears all three radios and disables all three boxes. The amount text is
        ' left untouched.
        If cbo勤務形態.Text = "正社員" Or cbo勤務形態.Text = "契約社員" Then
            rdo月給.Checked = True
            rdo時給.Checked = False
            rdo日給.Checked = False
            txt月給.Enabled = True
            txt時給.Enabled = False
            txt日給.Enabled = False
        Else
            rdo月給.Checked = False
            rdo時給.Checked = False
            rdo日給.Checked = False
            txt月給.Enabled = False
            txt時給.Enabled = False
            txt日給.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Ticking "has spouse" shows the spouse name field and hides the "no spouse" box. Unticking
    ''' restores it.
    ''' </summary>
    Private Sub chk配偶者有_Click(sender As System.Object, e As System.EventArgs) Handles chk配偶者有.Click
        If chk配偶者有.Checked = True Then
            lbl配偶者名.Visible = True
            txt配偶者名.Visible = True
            chk配偶者無.Visible = False
        Else
            lbl配偶者名.Visible = False
            txt配偶者名.Visible = False
            chk配偶者無.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Ticking "no spouse" hides the name field and unticks "has spouse". Unticking shows the field
    ''' again and ticks "has spouse".
    ''' </summary>
    Private Sub chk配偶者無_Click(sender As System.Object, e As System.EventArgs) Handles chk配偶者無.Click
        If chk配偶者無.Checked = True Then
            lbl配偶者名.Visible = False
            txt配偶者名.Visible = False
            chk配偶者有.Checked = False
        Else
            lbl配偶者名.Visible = True
            txt配偶者名.Visible = True
            chk配偶者有.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Val reads only leading digits, so "1,000" gives 1 and "\1,000" gives 0. Only a positive
    ''' amount switches to monthly pay. Setting the other two boxes to 0 raises their TextChanged
    ''' handlers, but Val("0") is not above 0, so the changes do not cascade back.
    ''' </summary>
    Private Sub txt月給_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt月給.TextChanged
        If Val(txt月給.Text) > 0 Then
            rdo月給.Checked = True
            txt月給.Enabled = True
            txt時給.Enabled = False
            txt日給.Enabled = False
            txt時給.Text = 0
            txt日給.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the monthly handler: a positive hourly amount selects hourly pay and zeroes the
    ''' other two boxes.
    ''' </summary>
    Private Sub txt時給_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt時給.TextChanged
        If Val(txt時給.Text) > 0 Then
            rdo時給.Checked = True
            txt月給.Enabled = False
            txt時給.Enabled = True
            txt日給.Enabled = False
            txt日給.Text = 0
            txt月給.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the monthly handler: a positive daily amount selects daily pay and zeroes the
    ''' other two boxes.
    ''' </summary>
    Private Sub txt日給_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt日給.TextChanged

        If Val(txt日給.Text) > 0 Then
            rdo日給.Checked = True
            txt月給.Enabled = False
            txt時給.Enabled = False
            txt日給.Enabled = True
            txt月給.Text = 0
            txt時給.Text = 0
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)

        ' Nothing is built or saved unless DataCheck returns True.
        If Not DataCheck() Then Exit Sub

        ' NewRow only creates a row with the table's columns. It joins the table at Rows.Add, and
        ' Update then sends it to the database as an insert.
        Dim nRow As DataRow = 給与計算体験版DBDataSet.Tables("サービス実施者").NewRow()


        Try
            nRow("整理番号") = txt実施者整理番号.Text
            nRow("よみ") = txt実施者よみ.Text
            nRow("氏名") = txt実施者氏名.Text
            nRow("生年月日") = txt生年月日スタッフ.Text
            nRow("年齢") = txtスタッフ年齢.Text
            nRow("郵便番号") = txt実施者郵便番号.Text
            nRow("住所") = txt実施者住所.Text
            nRow("連絡先") = txt実施者連絡先.Text
            nRow("携帯電話番号") = txt携帯電話番号.Text
            nRow("Fax") = txtFAX.Text
            nRow("E-Mail") = txt実施者メールアドレス.Text
            ' A weekday column is written only when its box is ticked. An unticked day keeps the
            ' column's default value.
            If chk出勤日月.Checked = True Then
                nRow("出勤日月") = 1
            End If
            If chk出勤日火.Checked = True Then
                nRow("出勤日火") = 1
            End If
            If chk出勤日水.Checked = True Then
                nRow("出勤日水") = 1
            End If
            If chk出勤日木.Checked = True Then
                nRow("出勤日木") = 1
            End If
            If chk出勤日金.Checked = True Then
                nRow("出勤日金") = 1
            End If
            If chk出勤日土.Checked = True Then
                nRow("出勤日土") = 1
            End If
            If chk出勤日日.Checked = True Then
                nRow("出勤日日") = 1
            End If
            nRow("勤務時間開始1") = txt勤務時間帯開始1.Text
            nRow("勤務時間終了1") = txt勤務時間帯終了1.Text
            nRow("勤務時間開始2") = txt勤務時間帯開始2.Text
            nRow("勤務時間終了2") = txt勤務時間帯終了2.Text
            nRow("勤務時間開始3") = txt勤務時間帯開始3.Text
            nRow("勤務時間終了3") = txt勤務時間帯終了3.Text
            nRow("勤務時間開始4") = txt勤務時間帯開始4.Text
            nRow("勤務時間終了4") = txt勤務時間帯終了4.Text
            nRow("資格") = cbo資格.Text
            nRow("実施年月") = cbo実施年月.Text
            ' The employment type is stored only when the combo text is one of these six values.
            ' Any other text leaves the column unset.
            If cbo勤務形態.Text = "正社員" Then
                nRow("勤務形態") = "正社員"
            End If
            If cbo勤務形態.Text = "契約社員" Then
                nRow("勤務形態") = "契約社員"
            End If
            If cbo勤務形態.Text = "アルバイト" Then
                nRow("勤務形態") = "アルバイト"
            End If
            If cbo勤務形態.Text = "パート" Then
                nRow("勤務形態") = "パート"
            End If
            If cbo勤務形態.Text = "常勤" Then
                nRow("勤務形態") = "常勤"
            End If
            If cbo勤務形態.Text = "非常勤" Then
                nRow("勤務形態") = "非常勤"
            End If
            ' WagesBasedOn and 給与の種類 both receive the same code: 1 hourly, 2 daily, 3 monthly.
            If rdo時給.Checked = True Then
                nRow("WagesBasedOn") = 1
            End If
            If rdo日給.Checked = True Then
                nRow("WagesBasedOn") = 2
            End If
            If rdo月給.Checked = True Then
                nRow("WagesBasedOn") = 3
            End If
            nRow("部署役職") = txt部署役職.Text
            nRow("土日祝祭日以外会社指定年間休日数") = 土日祝祭日以外会社指定休日.Text

            If rdo時給.Checked = True Then
                nRow("給与の種類") = 1
            End If
            If rdo日給.Checked = True Then
                nRow("給与の種類") = 2
            End If
            If rdo月給.Checked = True Then
                nRow("給与の種類") = 3
            End If
            ' Only the selected wage kind keeps its amount, truncated by Int, and the other two
            ' are stored as 0. If no radio is checked, none of the three columns is set.
            If rdo月給.Checked = True Then
                nRow("月給") = Int(txt月給.Text)
                nRow("時給") = 0
                nRow("日給") = 0
            End If
            If rdo時給.Checked = True Then
                nRow("月給") = 0
                nRow("時給") = Int(txt時給.Text)
                nRow("日給") = 0
            End If
            If rdo日給.Checked = True Then
                nRow("月給") = 0
                nRow("時給") = 0
                nRow("日給") = Int(txt日給.Text)
            End If

            給与計算体験版DBDataSet.Tables("サービス実施者").Rows.Add(nRow)

            サービス実施者TableAdapter.Update(Me.給与計算体験版DBDataSet.サービス実施者)
        Catch ex As Exception
            ' Any failure while filling, adding or updating is shown with its message under the
            ' title "行の追加".
            MessageBox.Show(ex.Message, "行の追加")
        End Try

    End Sub
End Class
