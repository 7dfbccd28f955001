' Runs a registration form for two record sets, 介護支援事業者 on tab 0 and サービス実施者 on tab 1 of
' TabControl1, paged through BindingNavigator1. Load fills the typed DataSet through the table
' adapters, puts サービス実施者 record 1 into the text boxes, and sets Button1–Button4 from whether 基本データ
' and tblWorkOrderDetails hold rows. Apart from the table adapters, each read builds its own
' OleDbConnection to the same Jet file and leaves opening and closing to OleDbDataAdapter.Fill.
' Button1–Button4 look up the current 整理番号 in tblWorkOrderDetails before showing another form, and
' cmdNext steps to the next record of the selected tab.
Imports System.Data.OleDb

Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the form in a fixed order: fill the DataSet, load the record numbered 1, set the
    ''' button states, compute the working-hours default, then move to the first record and only
    ''' after that give the navigator its source.
    ''' </summary>
    Private Sub 登録_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Mono のグリッドは新規行があると読み込んだ行を作らないので、読み込みの間だけ新規行を外す
        介護支援事業者DataGridView.AllowUserToAddRows = False
        Me.介護支援事業者TableAdapter.Fill(Me.給与計算体験版DBDataSet.介護支援事業者)

        Me.介護支援事業者TableAdapter.Fill(Me.給与計算体験版DBDataSet.介護支援事業者)

        Me.サービス実施者TableAdapter.Fill(Me.給与計算体験版DBDataSet.サービス実施者)

        Me.介護支援事業者TableAdapter.Fill(Me.給与計算体験版DBDataSet.介護支援事業者)

        Me.事業者登録TableAdapter.Fill(Me.給与計算体験版DBDataSet.事業者登録)
        介護支援事業者DataGridView.AllowUserToAddRows = True

        SW = True
        Me.Refresh()

        ' Later lookups read this box through Val, so the query below loads サービス実施者 row 整理番号 1
        ' when the form opens.
        txt実施者整理番号.Text = 1

        Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言

        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The ? placeholder is positional under OleDb, so the parameter name given below has no
        ' effect on matching; only the order of AddWithValue calls counts.
        Dim SC2 = New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn1)
        SC2.SelectCommand.Parameters.AddWithValue("@整理番号", Val(txt実施者整理番号.Text))
        Dim DS2 = New DataTable
        SC2.Fill(DS2)
        If DS2.Rows.Count > 0 Then
            ' A 給与の種類 of 1, 2 or 3 checks the hourly, daily or monthly button; any other value,
            ' including an empty field read by Val as 0, leaves all three unchanged.
            If Val(DS2(0).Item("給与の種類").ToString) = 1 Then rdo時給.Checked = True
            If Val(DS2(0).Item("給与の種類").ToString) = 2 Then rdo日給.Checked = True
            If Val(DS2(0).Item("給与の種類").ToString) = 3 Then rdo月給.Checked = True
            txt実施者よみ.Text = DS2(0).Item("よみ").ToString
            If Month(Now) < 10 Then
                ' The year is the calendar year minus 1988, and months below 10 get a leading
                ' zero, so month 4 yields ".04" and month 11 yields ".11", keeping the text at two
                ' month digits. The same text is built when no record is found.
                cbo実施年月.Text = "H" & Year(Now) - 1988 & ".0" & Month(Now)
            Else
                cbo実施年月.Text = "H" & Year(Now) - 1988 & "." & Month(Now)
            End If
            txtスタッフ年齢.Text = DS2(0).Item("年齢").ToString
        Else
            If Month(Now) < 10 Then
                cbo実施年月.Text = "H" & Year(Now) - 1988 & ".0" & Month(Now)
            Else
                cbo実施年月.Text = "H" & Year(Now) - 1988 & "." & Month(Now)
            End If
        End If
        Dim SC1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn1)
        Dim DS1 As DataTable = New DataTable
        SC1.Fill(DS1)
        Dim SC3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails", cn1)
        Dim DS3 As DataTable = New DataTable
        SC3.Fill(DS3)
        ' 基本データ with rows but tblWorkOrderDetails empty leaves only Button5 usable; both with rows
        ' enables all five. When 基本データ is empty neither branch runs, so the buttons keep their
        ' designer state.
        If DS1.Rows.Count > 0 And DS3.Rows.Count = 0 Then
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = True
        End If
        If DS1.Rows.Count > 0 And DS3.Rows.Count > 0 Then
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
        End If
        土日祝祭日以外会社指定休日.Text = 7
        ' With 7 in the box: 365 - (52 + 52 + 12 + 7) = 242 days, times 8 = 1936, divided by 12 =
        ' 161.33, and Int gives 161.
        txt所定労働時間数.Text = Int((365 - (52 + 52 + 12 + Val(土日祝祭日以外会社指定休日.Text))) * 8 / 12)
        Timer1.Start()
        Dim SC0 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 介護支援事業者", cn1)
        Dim DS0 As DataTable = New DataTable
        SC0.Fill(DS0)
        ' Starts numbering at 1 when 介護支援事業者 has no rows; otherwise the box keeps whatever it
        ' held.
        If DS0.Rows.Count = 0 Then txt介護支援事業者整理番号.Text = 1
        lbl配偶者名.Visible = False
        txt配偶者名.Visible = False

        ' Runs while the navigator still has its designer-set source; the navigator is pointed at
        ' 介護支援事業者BindingSource only afterwards.
        cmdFirst_Click(sender, e)

        BindingNavigator1.BindingSource = 介護支援事業者BindingSource

    End Sub

    ''' <summary>
    ''' Button1–Button4 share one pattern: when tblWorkOrderDetails holds no row whose WoID equals
    ''' the current 実施者整理番号, the user is asked to confirm before the next form opens. Answering No
    ''' leaves everything as it is.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim SC4 = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails WHERE WoID=?", cn1)
        SC4.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt実施者整理番号.Text))
        Dim DS4 = New DataTable
        SC4.Fill(DS4)
        If DS4.Rows.Count = 0 Then
            Dim msg0 As Integer
            msg0 = MsgBox("勤怠ータは登録されていますか？", MsgBoxStyle.YesNo, "勤怠データ登録")
            Select Case msg0
                Case vbYes
                    ' Only on the Yes path are this form and タイトル hidden; when rows exist, the
                    ' next form opens on top and this one stays visible.
                    Me.Hide()
                    タイトル.Hide()
                    給与計算関連.Show()
                Case vbNo
                    Exit Sub
            End Select
        Else
            給与計算関連.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same check as Button2_Click, leading to 賞与計算.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim SC4 = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails WHERE WoID=?", cn1)
        SC4.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt実施者整理番号.Text))
        Dim DS4 = New DataTable
        SC4.Fill(DS4)
        If DS4.Rows.Count = 0 Then
            Dim msg0 As Integer
            msg0 = MsgBox("勤怠データは登録されていますか？", MsgBoxStyle.YesNo, "勤怠データ登録")
            Select Case msg0
                Case vbYes
                    Me.Hide()
                    タイトル.Hide()
                    賞与計算.Show()
                Case vbNo
                    Exit Sub
            End Select
        Else
            賞与計算.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same check as Button2_Click, leading to 年末調整の事務手順.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim SC4 = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails WHERE WoID=?", cn1)
        SC4.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt実施者整理番号.Text))
        Dim DS4 = New DataTable
        SC4.Fill(DS4)
        If DS4.Rows.Count = 0 Then
            Dim msg0 As Integer
            msg0 = MsgBox("勤怠データは登録されていますか？", MsgBoxStyle.YesNo, "勤怠データ登録")
            Select Case msg0
                Case vbYes
                    Me.Hide()
                    タイトル.Hide()
                    年末調整の事務手順.Show()
                Case vbNo
                    Exit Sub
            End Select
        Else
            年末調整の事務手順.Show()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other three buttons, this never hides this form. It calls Hide and then Show on
    ''' 勤怠データ on both paths, and the prompt names the staff member in txt実施者氏名.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim SC4 = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails WHERE WoID=?", cn1)
        SC4.SelectCommand.Parameters.AddWithValue("@WoID", Val(txt実施者整理番号.Text))
        Dim DS4 = New DataTable
        SC4.Fill(DS4)
        If DS4.Rows.Count = 0 Then
            Dim msg0 As Integer
            msg0 = MsgBox(txt実施者氏名.Text + "さんの本画面のデータ及び基本データは登録されていますか？", MsgBoxStyle.YesNo, "データ登録")
            Select Case msg0
                Case vbYes
                    勤怠データ.Hide()
                    勤怠データ.Show()
                Case vbNo
                    Exit Sub
            End Select
        Else
            勤怠データ.Hide()
            勤怠データ.Show()
        End If
    End Sub

    ''' <summary>
    ''' Saves through 登録保存.保存 first, so the reload below reads the row just written.
    ''' </summary>
    Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click
        登録保存.保存()
        保存した実施者を表示()
    End Sub

    ''' <summary>
    ''' Looks the record up by 氏名 rather than by number, so after saving, the number box takes the
    ''' stored 整理番号. With several rows of the same name only the first returned is shown; with none,
    ''' every field stays as typed.
    ''' </summary>
    Sub 保存した実施者を表示()
        Dim cn1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 WHERE 氏名=?", cn1)
        da.SelectCommand.Parameters.AddWithValue("@氏名", txt実施者氏名.Text)
        Dim ds As DataTable = New DataTable
        da.Fill(ds)
        If ds.Rows.Count > 0 Then
            txt実施者整理番号.Text = ds(0).Item("整理番号").ToString
            txt実施者よみ.Text = ds(0).Item("よみ").ToString
            txtスタッフ年齢.Text = ds(0).Item("年齢").ToString
            ' Each weekday flag sets its check box in both directions, so no tick from an earlier
            ' record survives.
            If ds(0).Item("出勤日月") = True Then chk出勤日月.Checked = True Else chk出勤日月.Checked = False
            If ds(0).Item("出勤日火") = True Then chk出勤日火.Checked = True Else chk出勤日火.Checked = False
            If ds(0).Item("出勤日水") = True Then chk出勤日水.Checked = True Else chk出勤日水.Checked = False
            If ds(0).Item("出勤日木") = True Then chk出勤日木.Checked = True Else chk出勤日木.Checked = False
            If ds(0).Item("出勤日金") = True Then chk出勤日金.Checked = True Else chk出勤日金.Checked = False
            If ds(0).Item("出勤日土") = True Then chk出勤日土.Checked = True Else chk出勤日土.Checked = False
            If ds(0).Item("出勤日日") = True Then chk出勤日日.Checked = True Else chk出勤日日.Checked = False
            txt勤務時間帯開始1.Text = ds(0).Item("勤務時間開始1").ToString
            txt勤務時間帯終了1.Text = ds(0).Item("勤務時間終了1").ToString
            txt勤務時間帯開始2.Text = ds(0).Item("勤務時間開始2").ToString
            txt勤務時間帯終了2.Text = ds(0).Item("勤務時間終了2").ToString
            txt勤務時間帯開始3.Text = ds(0).Item("勤務時間開始3").ToString
            txt勤務時間帯終了3.Text = ds(0).Item("勤務時間終了3").ToString
            txt勤務時間帯開始4.Text = ds(0).Item("勤務時間開始4").ToString
            txt勤務時間帯終了4.Text = ds(0).Item("勤務時間終了4").ToString
            txt月給.Text = ds(0).Item("月給").ToString
            txt時給.Text = ds(0).Item("時給").ToString
            txt日給.Text = ds(0).Item("日給").ToString
        End If
    End Sub

    ''' <summary>
    ''' Only shows a message for tab 0 or tab 1. The reply is discarded and nothing is deleted; cn1
    ''' is never used.
    ''' </summary>
    Private Sub cmd登録抹消_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録抹消.Click
        Dim cn1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        If TabControl1.SelectedIndex = 0 Then
            MsgBox("正規版では、表示中の「" & txt事業所名.Text & "」又は選択中の「" & txt介護支援事業所名.Text & "」のすべてのデータを抹消しますが、「体験版」のためこの機能は割愛します。", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "登録抹消")
        End If
        If TabControl1.SelectedIndex = 1 Then
            MsgBox("正規版では、選択中の「" & txt実施者氏名.Text & "」さんのすべてのデータを抹消しますが、「体験版」のためこの機能は割愛します。", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "登録抹消")
        End If
    End Sub

    ''' <summary>
    ''' Tab 0 pages 介護支援事業者 and tab 1 pages サービス実施者 through the same navigator, so the source must
    ''' be switched before any move.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then
            BindingNavigator1.BindingSource = 介護支援事業者BindingSource
        End If
        If TabControl1.SelectedIndex = 1 Then
            BindingNavigator1.BindingSource = サービス実施者BindingSource

            Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
            cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            ' Repeats the button-state rule from the Load handler, so the buttons reflect rows
            ' added since the form opened.
            Dim SC1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", cn1)
            Dim DS1 As DataTable = New DataTable
            SC1.Fill(DS1)
            Dim SC3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails", cn1)
            Dim DS3 As DataTable = New DataTable
            SC3.Fill(DS3)
            If DS1.Rows.Count > 0 And DS3.Rows.Count = 0 Then
                Button1.Enabled = False
                Button2.Enabled = False
                Button3.Enabled = False
                Button4.Enabled = False
                Button5.Enabled = True
            End If
            If DS1.Rows.Count > 0 And DS3.Rows.Count > 0 Then
                Button1.Enabled = True
                Button2.Enabled = True
                Button3.Enabled = True
                Button4.Enabled = True
                Button5.Enabled = True
            End If

            ' With tab 1 selected, cmdNext takes its サービス実施者 branch, loading a record and setting
            ' the spouse and wage controls; cmdFirst is called after it.
            cmdNext_Click(sender, e)

            cmdFirst_Click(sender, e)
        End If
    End Sub

    Private Sub cmd給与体系_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd給与体系.Click
        給与体系.Show()
    End Sub

    Private Sub cmd基本給の設定更新_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd基本給の設定更新.Click
        Dim msg0 As Integer
        msg0 = MsgBox("給与額未記入のまま取り敢えずそれ以外の部分のデータを入力し登録を済ませてください。" + vbCrLf + "介護スタッフ全員の登録は完了していますか?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "登録確認")
        Select Case msg0
            Case vbYes
                基本給設定_見直し.Show()
            Case vbNo
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Behaviour depends on the selected tab: tab 0 moves the navigator and highlights a grid row,
    ''' while every other index steps サービス実施者 by stored 整理番号.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        If TabControl1.SelectedIndex = 0 Then
            Dim cn1 As OleDbConnection    'データベース変数ｃｎ1をOleDbConnection型で宣言
            cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 介護支援事業者 ORDER BY 整理番号", cn1)
            Dim ds As DataTable = New DataTable
            da.Fill(ds)
            If ds.Rows.Count > 0 Then
                ' The grid row index is taken as 整理番号 - 1, so numbers are expected to run 1, 2, 3…
                ' in grid order. A gap points at another row or outside the grid; an empty box (0)
                ' selects no row.
                If 介護支援事業者DataGridView.Rows(0).Cells(0).Selected = True And Val(txt介護支援事業者整理番号.Text) - 1 >= 0 AndAlso 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = True Then
                    介護支援事業者DataGridView.Rows(0).Cells(0).Selected = False
                    介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = False
                End If
                ' The box is read again after the move, so the row indexes below follow whatever
                ' number it holds once the navigator has moved.
                BindingNavigator1.MoveNextItem.PerformClick()
                介護支援事業者DataGridView.Rows(0).Selected = False
                ' Clears the highlight on the row just before the current number, then highlights
                ' the current one; a number of 1 has no row before it, so that step is skipped.
                If Val(txt介護支援事業者整理番号.Text) >= 2 Then
                    If 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 2).Selected = True Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 2).Selected = False
                End If
                If Val(txt介護支援事業者整理番号.Text) - 1 >= 0 Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = True
            End If
        Else
            Dim cn1 As OleDbConnection = New OleDbConnection("Provider= Microsoft.Jet.OLEDB.4.0;Data Source= C:\給与計算体験版\給与計算体験版DB.mdb")
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn1)
            Dim ds As DataTable = New DataTable
            da.Fill(ds)
            Dim kk As Integer
            ' Val reads an empty or non-numeric box as 0, so the move goes to the first stored number.
            kk = Val(txt実施者整理番号.Text)
            ' Compute returns DBNull when no number is larger, which ToString turns into "" and
            ' Val into 0. With stored numbers 1, 3 and 7: from 3 it moves to 7; from 7 it gets 0
            ' and falls through to the Max below, staying on 7.
            kk = Val(ds.Compute("Min(整理番号)", "整理番号 > " & kk).ToString)
            ' Advancing goes to the next stored 整理番号, so the numbers need not run 1 to the count.
            ' Past the last record it stays on the last. If the table is empty, the number becomes 0.
            If kk = 0 Then
                kk = Val(ds.Compute("Max(整理番号)", "").ToString)
            End If
            txt実施者整理番号.Text = kk
            RefreshData() 'データを新しいものに更新する
            Dim sc2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 WHERE 整理番号=?", cn1)
            sc2.SelectCommand.Parameters.AddWithValue("@整理番号", Val(txt実施者整理番号.Text))
            Dim ds2 As New DataTable
            sc2.Fill(ds2)
            If ds2.Rows.Count > 0 Then
                ' A non-empty 配偶者氏名 shows the name box with only the 有 box visible; an empty one
                ' hides the name and shows both boxes with 無 ticked.
                If Not CStr(ds2(0).Item("配偶者氏名").ToString) = "" Then
                    lbl配偶者名.Visible = True
                    txt配偶者名.Visible = True
                    chk配偶者有.Visible = True
                    chk配偶者無.Visible = False
                    chk配偶者有.Checked = True
                    chk配偶者無.Checked = False
                Else
                    lbl配偶者名.Visible = False
                    txt配偶者名.Visible = False
                    chk配偶者有.Visible = True
                    chk配偶者無.Visible = True
                    chk配偶者有.Checked = False
                    chk配偶者無.Checked = True
                End If
                ' The three wage checks run in the order 時給, 日給, 月給, and none unchecks or disables
                ' anything. A wage of 0 therefore leaves its button and text box as the previous
                ' record left them.
                If Val(ds2(0).Item("時給").ToString) > 0 Then
                    rdo時給.Checked = True
                    txt時給.Enabled = True
                End If
                If Val(ds2(0).Item("日給").ToString) > 0 Then
                    rdo日給.Checked = True
                    txt日給.Enabled = True
                End If
                If Val(ds2(0).Item("月給").ToString) > 0 Then
                    rdo月給.Checked = True
                    txt月給.Enabled = True
                End If
            End If
        End If
    End Sub
End Class
