' Shows a grid of base-pay revision rows, but only for a member paid a monthly salary (月給). On
' load it fills the 基本給設定見直し query, finds the member named by the 登録 form's 整理番号 in サービス実施者, and
' continues only when that member's 月給 is positive; otherwise it explains why, closes and reshows
' 登録. For a monthly member it moves the binding source to that member, loads the 年齢給 and 能力給
' tables into two combo boxes, and sets 基本給 to the sum of the two chosen amounts. The navigation
' buttons move the binding navigator and then reselect grid rows by an index taken from txt整理番号.
' Closing writes the formatted 基本給 back to 登録's 月給 box and calls 保存 before showing 給与計算関連.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class 基本給設定_見直し
    Inherits System.Windows.Forms.Form

#Region "項目幅取得関数　 upGetHabaTotal()"
    ''' <summary>
    ''' Adds up the Width of haba(0) to haba(6), so haba needs at least seven entries; for example,
    ''' seven widths of 40 give 280.
    ''' </summary>
    Private Function upGetHabaTotal() As Integer
        '   項目幅取得

        Dim i As Integer
        Dim lngTBLHabaT As Integer
        lngTBLHabaT = 0
        For i = 0 To 6 ' 項目数
            lngTBLHabaT = lngTBLHabaT + haba(i).Width
        Next i
        upGetHabaTotal = lngTBLHabaT
    End Function
    ''' <summary>
    ''' Gets the same total as upGetHabaTotal with the same seven-entry loop.
    ''' </summary>
    Private Function upGetHabaTotal1() As Integer
        '   項目幅取得
        Dim i As Integer
        Dim j As Integer
        j = 0
        For i = 0 To 6 ' 項目数
            j = j + haba(i).Width
        Next i
        upGetHabaTotal1 = j
     End Function
#End Region

#Region "基本給設定_見直しロード　 基本給設定_見直し_Load"
    Private Sub 基本給設定_見直し_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The query is filled first so that the later Find on WoID has rows to search.
        Q_基本給設定見直しTableAdapter.Fill(Me.給与計算体験版DBDataSet.Q_基本給設定見直し)
        Dim MyConnection As New OleDbConnection
        Dim sqlDataAdapter As OleDbDataAdapter

        MyConnection.ConnectionString = _
                        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"
        'サービス実施者のうち整理番号が登録と同じ人をさがし、その人が「月給」の場合に開くことができ、給与の額が多少変更可能だが「時給制」の人の場合は開くことができない
        sqlDataAdapter = New OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", MyConnection)
        ' OleDb binds ? placeholders by position, so the parameter name is only a label and the
        ' value is the member number typed on 登録.
        sqlDataAdapter.SelectCommand.Parameters.AddWithValue("整理番号", 登録.txt実施者整理番号.Text)
        Dim DT1 As DataTable = New DataTable
        sqlDataAdapter.Fill(DT1)
        ' Val gives 0 for a blank or non-numeric 月給, so such a member is refused just as a zero
        ' salary is; for example, "250000" passes.
        If Val(DT1(0).Item("月給").ToString) > 0 Then
            ' Moves the bound controls and the grid's current row to the query row whose WoID
            ' matches the member's 整理番号.
            Q_基本給設定見直しBindingSource.Position = Q_基本給設定見直しBindingSource.Find("WoID", DT1(0).Item("整理番号"))
            txt整理番号.Text = 登録.txt実施者整理番号.Text
            cbo実施年月.Text = 登録.cbo実施年月.Text
            DataGridView1.Columns(0).HeaderText = "整理番号"
            Form_Current()

            Dim sqlDataAdapter1 As OleDbDataAdapter
            ' 年齢給 supplies the choices for cbo年齢給, and 能力給 (by 等級 and 号俸) supplies those for
            ' cbo職務給.
            sqlDataAdapter1 = New OleDbDataAdapter("SELECT 年齢給.年齢, 年齢給.年齢給 FROM 年齢給", MyConnection)
            Dim DT2 As DataTable = New DataTable
            sqlDataAdapter1.Fill(DT2)
            cbo年齢給.DataSource = DT2
            Dim sqlDataAdapter2 As OleDbDataAdapter
            sqlDataAdapter2 = New OleDbDataAdapter("SELECT 能力給.等級, 能力給.号俸, 能力給.能力給 FROM 能力給", MyConnection)
            Dim DT3 As DataTable = New DataTable
            sqlDataAdapter2.Fill(DT3)
            cbo職務給.DataSource = DT3
            Me.Refresh()
            ' Cells 3 and 6 are read by position, so reordering the grid columns changes which
            ' values feed the base pay.
            ' Before any revision row is saved the grid has no current row.
            If DataGridView1.CurrentRow IsNot Nothing Then
                cbo年齢給.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString
                cbo職務給.Text = DataGridView1.CurrentRow.Cells(6).Value.ToString
            End If
            ' For example, 120000 and 80000 give 200000. Two blank combos give 0, and the number
            ' becomes the text "0", which the next check compares against.
            txt基本給.Text = Val(cbo年齢給.Text) + Val(cbo職務給.Text)
            ' With neither set yet (a member just registered), the registered 基本給 stays.
            If txt基本給.Text = "0" And DataGridView1.CurrentRow IsNot Nothing Then txt基本給.Text = Val(DataGridView1.CurrentRow.Cells(7).Value.ToString)
            ' Highlights the member's row. The navigation buttons then move the highlight by row
            ' index.
            If DataGridView1.CurrentRow IsNot Nothing Then DataGridView1.CurrentRow.Selected = True
        Else
            MsgBox(登録.txt実施者氏名.Text & "さんの給与の種類が「月給」でないため、開くことができません。" & vbCrLf &
                   "「登録]画面でサービス実施者の給与の種類が「月給」の人を選んで再度実施してください。", , "給与計算")
            ' The form closes and 登録 is shown again so that the user can pick a monthly-paid
            ' member.
            Me.Close()
            登録.Show()
            Exit Sub
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Sets the shared SW flag and draws the caption on every repaint.
    ''' </summary>
    Private Sub 基本給の設定_見直し_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SW = True
        If SW = True Then
            Call 作成(e) ' 作成
        Else
            e.Graphics.Clear(BackColor)
        End If
    End Sub

#Region "ロゴマーク作成"
    ''' <summary>
    ''' Draws Label16's text twice: in silver at (37,59), then in purple 4 pixels up and left, which
    ''' gives a drop shadow. The fonts and brushes are disposed afterwards.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)   ' 作成
        Dim fn As Font
        Dim txt As String
        Dim brush1 As SolidBrush
        Dim brush2 As SolidBrush
        fn = New Font("MS UI Gothic", 22, FontStyle.Regular)
        brush1 = New SolidBrush(System.Drawing.Color.Silver)
        txt = Label16.Text
        brush2 = New SolidBrush(System.Drawing.Color.Purple)
        e.Graphics.DrawString(txt, fn, brush1, 37, 59)
        e.Graphics.DrawString(txt, fn, brush2, 33, 55)
        Dim fn2 As Font
        fn2 = New Font("MS UI Gothic", 23, FontStyle.Regular)
        fn.Dispose()
        fn2.Dispose()
        brush1.Dispose()
        brush2.Dispose()

    End Sub
#End Region

#Region "閉じる 基本給設定見直しbutton　 cmd閉じる_Click"
    ''' <summary>
    ''' Puts the revised 基本給 into 登録's 月給 box in currency format before saving and closing.
    ''' </summary>
    Private Sub cmd閉じる_Click(sender As System.Object, e As System.EventArgs) Handles cmd閉じる.Click
        登録.txt月給.Text = Support.Format(txt基本給.Text, "currency")
        Call 保存()
        Me.Close()
        給与計算関連.Show()
    End Sub
#End Region

#Region "次"

    ''' <summary>
    ''' Assumes 整理番号 n sits at grid row n−1. For example, after moving to 整理番号 5, row 3 is cleared
    ''' and row 4 is selected.
    ''' </summary>
    Private Sub cmdNext_Click(sender As System.Object, e As System.EventArgs) Handles cmdNext.Click
        Me.BindingNavigator1.MoveNextItem.PerformClick()
        Me.DataGridView1.Rows(0).Cells(0).Selected = False
        Me.DataGridView1.Rows(Val(txt整理番号.Text) - 2).Selected = False
        Me.DataGridView1.Rows(Val(txt整理番号.Text) - 1).Selected = True
    End Sub
#End Region

#Region "最後"

    ''' <summary>
    ''' Uses RowCount rather than 整理番号. With 10 rows, it clears row 8 and selects row 9.
    ''' </summary>
    Private Sub cmdLast_Click(sender As System.Object, e As System.EventArgs) Handles cmdLast.Click
        Me.BindingNavigator1.MoveLastItem.PerformClick()
        Me.DataGridView1.Rows(0).Cells(0).Selected = False 'グレー解除
        Me.DataGridView1.Rows(DataGridView1.RowCount - 2).Selected = False
        Me.DataGridView1.Rows(DataGridView1.RowCount - 1).Selected = True
    End Sub
#End Region

#Region "前"

    ''' <summary>
    ''' Clears the row just left, which is row n, and selects row n−1. For example, landing on 整理番号
    ''' 4 clears row 4 and selects row 3.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrevious.Click
        Me.BindingNavigator1.MovePreviousItem.PerformClick()
        Me.DataGridView1.Rows(0).Cells(0).Selected = False
        Me.DataGridView1.Rows(Val(txt整理番号.Text)).Selected = False
        Me.DataGridView1.Rows(Val(txt整理番号.Text) - 1).Selected = True
    End Sub
#End Region

#Region "最初"

    ''' <summary>
    ''' Clears row 1 and selects row 0, so the grid needs at least two rows.
    ''' </summary>
    Private Sub cmdFirst_Click(sender As System.Object, e As System.EventArgs) Handles cmdFirst.Click
        Me.BindingNavigator1.MoveFirstItem.PerformClick()
        Me.DataGridView1.Rows(0).Cells(0).Selected = False
        Me.DataGridView1.Rows(1).Selected = False
        Me.DataGridView1.Rows(0).Selected = True
    End Sub
#End Region

#Region "給与体系　クリック cmd給与体系_Click"
    ''' <summary>
    ''' Opens the 給与体系 form and leaves this form open.
    ''' </summary>
    Private Sub cmd給与体系_Click(sender As System.Object, e As System.EventArgs) Handles cmd給与体系.Click
        給与体系.Show()
    End Sub
#End Region

End Class
