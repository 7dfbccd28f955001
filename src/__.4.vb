' Drives the 登録 form's record buttons across two tabs. On tab 0 they move BindingNavigator1
' through 介護支援事業者 and shift the grid's row highlight by hand. On other tabs they reload サービス実施者
' from the Access file, compute the target 整理番号, write it to txt実施者整理番号, set the spouse and
' pay-type controls, and then call RefreshData. Each click builds its own adapter and table, so
' the 整理番号 text boxes are the only position carried between clicks. The remaining handlers show
' trial notices, keep a status-bar clock, open input dialogs on focus, derive monthly hours and
' fetch a name's reading through Excel.
Imports System.Data.OleDb
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

	Private Sub cmdLast_Click(sender As System.Object, e As System.EventArgs) Handles cmdLast.Click

		' Tab 0 moves through the bound navigator and grid; every other tab computes the staff
		' number directly from the loaded table.
		If TabControl1.SelectedIndex = 0 Then

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 介護支援事業者 ORDER BY 整理番号", myconnect)

			Dim dt As DataTable = New DataTable

			' Fill opens and closes the connection itself, so no explicit Open or Close is needed;
			' on tab 0 the rows are only counted.
			da.Fill(dt)

			If dt.Rows.Count > 0 Then

				介護支援事業者DataGridView.Rows(0).Selected = False

				' The grid row for the shown 整理番号 n is taken to be index n − 1, so showing 3
				' clears row 2. The guard skips this when the box reads 0 or is blank.
				If Val(txt介護支援事業者整理番号.Text) - 1 >= 0 Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = False

			  ' After the jump, the row just before the grid's final row is highlighted as the
			  ' last record.
			  Me.BindingNavigator1.MoveLastItem.PerformClick()

				介護支援事業者DataGridView.Rows(介護支援事業者DataGridView.Rows.Count - 2).Selected = True

			End If

		Else

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider= Microsoft.Jet.OLEDB.4.0;Data Source= C:\給与計算体験版\給与計算体験版DB.mdb")

			' This query has no ORDER BY, so dt(0) below is whichever row the provider returns
			' first.
			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", myconnect)

			Dim dt As DataTable = New DataTable()

			da.Fill(dt)

			' Val reads an empty or non-numeric box as 0, so the move goes on whatever the box holds.
			Dim 算出 As Integer = Val(txt実施者整理番号.Text)

			算出 = Val(dt.Compute("Max(整理番号)", "").ToString)
			' After moving to the last record, the displayed number is the highest stored 整理番号
			' (0 when the table is empty).
			txt実施者整理番号.Text = 算出

			If dt.Rows.Count > 0 Then

				' The spouse setting is read from the row shown, the pay-type settings from the
				' table's first row, whatever number is displayed.
				If dt.Select("整理番号 = " & 算出)(0)("配偶者氏名").ToString() <> "" Then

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


				' These three checks run in turn, so when several pay columns are above 0, 月給 is
				' checked last. Nothing is unchecked or disabled for a 0 value, so earlier control
				' states stay as they were.
				If Val(dt(0)("時給").ToString()) > 0 Then

					rdo時給.Checked = True

					txt時給.Enabled = True

				End If

				If Val(dt(0)("日給").ToString()) > 0 Then

					rdo日給.Checked = True

					txt日給.Enabled = True

				End If

				If Val(dt(0)("月給").ToString()) > 0 Then

					rdo月給.Checked = True

					txt月給.Enabled = True

				End If

			End If

			' Runs after the box already holds the new number, including when the table is empty.
			Me.RefreshData()

		End If

	End Sub

	Private Sub cmdPrevious_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrevious.Click

		If TabControl1.SelectedIndex = 0 Then

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 介護支援事業者 ORDER BY 整理番号", myconnect)

			Dim dt As DataTable = New DataTable

			da.Fill(dt)

			If dt.Rows.Count > 0 Then

				' Only numbers above 1 can move back, so on record 1 a click does nothing.
				If Val(txt介護支援事業者整理番号.Text) > 1 Then

					介護支援事業者DataGridView.Rows(0).Cells(0).Selected = False

					If Val(txt介護支援事業者整理番号.Text) - 1 >= 0 Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = False

				  ' The box is read again after the move, so the indexes follow the new number:
				  ' going from 3 to 2 clears row 2 and selects row 1.
				  Me.BindingNavigator1.MovePreviousItem.PerformClick()

					介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text)).Selected = False

					If Val(txt介護支援事業者整理番号.Text) - 1 >= 0 Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = True

				End If

			End If

		Else

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider= Microsoft.Jet.OLEDB.4.0;Data Source= C:\給与計算体験版\給与計算体験版DB.mdb")

			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", myconnect)

			Dim dt As DataTable = New DataTable()

			da.Fill(dt)

			' With stored numbers 1, 2 and 5 and 5 shown, the filter 整理番号 < 5 gives 2. With 1
			' shown nothing matches, and Val turns the result into 0.
			Dim 算出 As Integer = Val(txt実施者整理番号.Text)

			算出 = Val(dt.Compute("Max(整理番号)", "整理番号 < " & 算出).ToString)

			' Back goes to the stored 整理番号 before the one shown. On the first record it stays on
			' the first, and with no staff the number is 1.
			If 算出 < 1 Then 算出 = IIf(dt.Rows.Count > 0, dt.Compute("Min(整理番号)", ""), 1)

			txt実施者整理番号.Text = 算出

			If dt.Rows.Count > 0 Then

				' The spouse controls follow the row with the computed number.
				If dt.Select("整理番号 = " & 算出)(0)("配偶者氏名").ToString() <> "" Then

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


				If Val(dt(0)("時給").ToString()) > 0 Then

					rdo時給.Checked = True

					txt時給.Enabled = True

				End If

				If Val(dt(0)("日給").ToString()) > 0 Then

					rdo日給.Checked = True

					txt日給.Enabled = True

				End If

				If Val(dt(0)("月給").ToString()) > 0 Then

					rdo月給.Checked = True

					txt月給.Enabled = True

				End If

			End If

			Me.RefreshData()

		End If

	End Sub

	Sub cmdFirst_Click(sender As System.Object, e As System.EventArgs) Handles cmdFirst.Click

		If TabControl1.SelectedIndex = 0 Then

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 介護支援事業者 ORDER BY 整理番号", myconnect)

			Dim dt As DataTable = New DataTable

			da.Fill(dt)

			If dt.Rows.Count > 0 Then

				介護支援事業者DataGridView.Rows(0).Cells(0).Selected = False

				If Val(txt介護支援事業者整理番号.Text) - 1 >= 0 Then 介護支援事業者DataGridView.Rows(Val(txt介護支援事業者整理番号.Text) - 1).Selected = False

			  ' Row 0 is highlighted as the first record, and the row before the grid's final row
			  ' is cleared in case a Last click left it selected.
			  Me.BindingNavigator1.MoveFirstItem.PerformClick()

				介護支援事業者DataGridView.Rows(0).Selected = True

				介護支援事業者DataGridView.Rows(介護支援事業者DataGridView.Rows.Count - 2).Selected = False

			End If

		Else

			Dim myconnect As OleDbConnection = New OleDbConnection("Provider= Microsoft.Jet.OLEDB.4.0;Data Source= C:\給与計算体験版\給与計算体験版DB.mdb")

			Dim da As OleDbDataAdapter = New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者", myconnect)

			Dim dt As DataTable = New DataTable()

			da.Fill(dt)

			Dim 算出 As Integer = Val(txt実施者整理番号.Text)

			' The first record is the lowest stored 整理番号; with no staff the number is 1.
			算出 = IIf(dt.Rows.Count > 0, dt.Compute("Min(整理番号)", ""), 1)

			txt実施者整理番号.Text = 算出

			If dt.Rows.Count > 0 Then

				' Unlike Last and Back, the spouse controls here are read from dt(0), not from the
				' row with the computed number.
				If dt(0)("配偶者氏名").ToString() <> "" Then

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


				If Val(dt(0)("時給").ToString()) > 0 Then

					rdo時給.Checked = True

					txt時給.Enabled = True

				End If

				If Val(dt(0)("日給").ToString()) > 0 Then

					rdo日給.Checked = True

					txt日給.Enabled = True

				End If

				If Val(dt(0)("月給").ToString()) > 0 Then

					rdo月給.Checked = True

					txt月給.Enabled = True

				End If

			End If

			Me.RefreshData()

		End If

	End Sub

	''' <summary>
	''' Only tabs 0 and 1 show a notice; on any other tab the click does nothing.
	''' </summary>
	Private Sub cmdAddNew_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddNew.Click

		If TabControl1.SelectedIndex = 0 Then

     MsgBox("「正規版」では、依頼元の「介護支援事業者」のレコードの追加を行いますが、「体験版」のため、本機能は割愛します。", , _
			"レコード追加")

		End If

		If TabControl1.SelectedIndex = 1 Then

			MsgBox("「正規版」では、「介護従事者」のレコードの追加を行いますが、「体験版」のため、本機能は割愛します。", , _
			"レコード追加")

		End If

  End Sub

	''' <summary>
	''' Each tick rewrites the date and time in the status bar, so the clock is only as fresh as the
	''' timer interval.
	''' </summary>
	Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

		ToolStripStatusLabel2.Text = DateTime.Now.ToLongDateString()
		ToolStripStatusLabel3.Text = DateTime.Now.ToLongTimeString()

	End Sub

	Private Sub txt勤務時間帯開始1_Enter(sender As Object, e As System.EventArgs) Handles txt勤務時間帯開始1.Enter

		' ShowDialog is modal, so focus entering the box blocks the form until the dialog closes.
		' Each of the four start-time boxes opens its own dialog instance.
		WorkingTimeTable.ShowDialog()

	End Sub

	Private Sub txt勤務時間帯開始2_Enter(sender As Object, e As System.EventArgs) Handles txt勤務時間帯開始2.Enter

		WorkingTimeTable1.ShowDialog()

	End Sub

	Private Sub txt勤務時間帯開始3_Enter(sender As Object, e As System.EventArgs) Handles txt勤務時間帯開始3.Enter

		WorkingTimeTable2.ShowDialog()

	End Sub

	Private Sub txt勤務時間帯開始4_Enter(sender As Object, e As System.EventArgs) Handles txt勤務時間帯開始4.Enter

		WorkingTimeTable3.ShowDialog()

	End Sub

	Private Sub 土日祝祭日以外会社指定休日_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 土日祝祭日以外会社指定休日.KeyDown

		If e.KeyCode = Keys.Enter Then

			' Pressing Enter takes the extra holidays off 365 − 116 days and keeps the integer
			' part of days × 8 / 12. With 0 the result is 249 × 8 / 12 = 166; with 5 it is 244 × 8
			' / 12 = 162.67, which gives 162.
			txt所定労働時間数.Text = Int((365 - (116 + Val(土日祝祭日以外会社指定休日.Text))) * 8 / 12)

		End If

	End Sub

	Private Sub txt生年月日スタッフ_Enter(sender As Object, e As System.EventArgs) Handles txt生年月日スタッフ.Enter

		BirthdayDialog.ShowDialog()

	End Sub

	Private Sub kanjiTokana1()

		' A new Excel Application is created on each call, and GetPhonetic returns the reading of
		' the name typed in txt実施者氏名.
		Dim xls As New Microsoft.Office.Interop.Excel.Application
		Dim getYomi As String
		Dim getNum As String

		getNum = txt実施者氏名.Text
		getYomi = xls.GetPhonetic(getNum)
		txt実施者よみ.Text = getYomi

	End Sub

End Class
