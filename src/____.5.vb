' Shows and saves the basic salary for one service worker on a Windows form. On load it fills the
' worker, age-pay and ability-pay tables, finds the worker's saved review record by number and
' selects the matching age-pay and ability-pay rows in the two grids. The sum of the two selected
' amounts is shown as the basic salary. The arrow buttons and cell clicks move the grids and
' recompute that sum. Register writes any grid edits back, then inserts or updates the worker's
' review record. Paint draws the heading text with a shadow.
Option Strict Off
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class 給与体系
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------
    '   Paintイベント
    '----------------------------------------------------------------------------
    Private Sub 給与体系_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The switch is set just before it is tested, so each Paint draws the heading through 作成.
        SW = True                               'スイッチセット
        If SW = True Then
            Call 作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub
    '----------------------------------------------------------------------------
    '   作成ルーチン
    '----------------------------------------------------------------------------
    Private Sub 作成(e As PaintEventArgs)
        Dim myFont As Font
        Dim PurpleBrush As SolidBrush
        Dim SilverBrush As New SolidBrush(Color.Silver)

        Dim myMeiji As String

        myFont = New Font("MS UI Gothic", 22, FontStyle.Regular)
        myMeiji = Label4.Text
        PurpleBrush = New SolidBrush(Color.Purple)  '紫色

        '銀色で影
        e.Graphics.DrawString(myMeiji, myFont, SilverBrush, 47, 49)
        ' The silver copy is drawn 4 pixels right and down (47,49 against 43,45) first, so the
        ' purple text sits on top of its shadow.
        e.Graphics.DrawString(myMeiji, myFont, PurpleBrush, 43, 45)
        myFont.Dispose()
        PurpleBrush.Dispose()
        SilverBrush.Dispose()

        myFont = New Font("MS UI Gothic", 23, FontStyle.Regular)
        myFont.Dispose()
    End Sub
    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()
    End Sub


    Private Sub 給与体系_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim 年齢給 As Double '年齢給の金額
        Dim 能力給 As Double
        ' The grids bind to these tables, so they must be filled before the selection loops below
        ' read grid rows.
        Q_サービス実施者TableAdapter.Fill(Me.給与計算体験版DBDataSet.Q_サービス実施者)
        能力給TableAdapter.Fill(Me.給与計算体験版DBDataSet.能力給)
        年齢給TableAdapter.Fill(Me.給与計算体験版DBDataSet.年齢給)
        DataGridView1.RowHeadersWidth = 20
        DataGridView2.RowHeadersWidth = 20

        Me.BindingNavigator3.BindingSource = Q_サービス実施者BindingSource

        ' The connection is never opened here; each adapter's Fill opens and closes it on its own.
        Dim Conn2 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim Adap2 As OleDbDataAdapter
        Dim Adap As OleDbDataAdapter
        Dim Table2 As DataTable
        Dim Table As DataTable


        ' An empty worker number defaults to 1, so both lookups below always get a number.
        If Me.txt実施者整理番号.Text = "" Then
            Me.txt実施者整理番号.Text = 1
        End If

        ' OleDb parameters are positional, so the single ? takes the one value added next.
        Adap2 = New OleDbDataAdapter("SELECT * FROM Q_サービス実施者 WHERE 整理番号=?", Conn2)
        Adap2.SelectCommand.Parameters.AddWithValue("?", Val(Me.txt実施者整理番号.Text))
        Table2 = New DataTable
        Adap2.Fill(Table2)
        ' Row 0 must exist, so the worker number has to match a row in Q_サービス実施者.
        Me.txt実施者氏名.Text = Table2(0).Item("氏名").ToString

        Adap = New OleDbDataAdapter("SELECT * FROM 基本給設定見直し WHERE WoID=?", Conn2)
        Adap.SelectCommand.Parameters.AddWithValue("?", Val(Me.txt実施者整理番号.Text))
        Table = New DataTable
        Adap.Fill(Table)

        '一つ以上のレコードがあったら
        If Table.Rows.Count > 0 Then
            For i = 0 To Me.DataGridView1.RowCount - 1
                ' Rows match by comparing the stored amount as text with the grid's first column,
                ' so stored 120000 matches a cell holding 120000. An empty stored amount selects
                ' nothing.
                If Not (Table(0).Item("年齢給").ToString) = "" Then

                    If Table(0).Item("年齢給").ToString = DataGridView1.Rows(i).Cells(0).Value Then

                        ' The first row is cleared so that only the matched row stays selected.
                        Me.DataGridView1.Rows(0).Selected = False
                        Me.DataGridView1.Rows(i).Selected = True
                        年齢給 = Me.DataGridView1.Rows(i).Cells(0).Value

                    End If
                End If
            Next
            For i = 0 To Me.DataGridView2.RowCount - 1
                If Not (Table(0).Item("能力給").ToString) = "" Then
                    If Table(0).Item("能力給").ToString = DataGridView2.Rows(i).Cells(0).Value Then

                        Me.DataGridView2.Rows(0).Selected = False
                        Me.DataGridView2.Rows(i).Selected = True
                        能力給 = Me.DataGridView2.Rows(i).Cells(0).Value
                    End If

                End If
            Next

            ' Making the selected row current lets the click handler and Register, which read
            ' CurrentRow, use the loaded choice.
            If DataGridView1.SelectedRows.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.SelectedRows(0).Cells(0)
            If DataGridView2.SelectedRows.Count > 0 Then DataGridView2.CurrentCell = DataGridView2.SelectedRows(0).Cells(0)
            基本給.Text = 年齢給 + 能力給
            Dim ans As Decimal


            ' The plain sum is read back as a number and then shown with a yen sign and grouping,
            ' so 120000 plus 30000 displays as \150,000.
            ans = 基本給.Text
            基本給.Text = "\" & ans.ToString("#,##0")
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        '次項目
        Me.BindingNavigator1.MoveNextItem.PerformClick()
        ' The recalculation reads only the current rows, so passing Nothing for the event data is
        ' enough.
        Call DataGridView2_CellContentClick(sender, Nothing)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        '前項目
        Me.BindingNavigator1.MovePreviousItem.PerformClick()
        Call DataGridView2_CellContentClick(sender, Nothing)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        '次項目
        Me.BindingNavigator2.MoveNextItem.PerformClick()
        Call DataGridView2_CellContentClick(sender, Nothing)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        '前項目
        Me.BindingNavigator2.MovePreviousItem.PerformClick()
        Call DataGridView2_CellContentClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Both grids share this handler. Val turns each current amount into a number, and the sum is
    ''' formatted as currency for the current culture.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick, DataGridView1.CellContentClick
        'セルクリック
        Me.基本給.Text = VB6.Support.Format(Val(Me.DataGridView1.CurrentRow.Cells(0).Value) + Val(Me.DataGridView2.CurrentRow.Cells(0).Value), "Currency")
    End Sub

    ''' <summary>
    ''' EndEdit commits pending grid edits, so the two Update calls write any changed pay amounts
    ''' before the review record is saved.
    ''' </summary>
    Private Sub cmd登録_Click(sender As System.Object, e As System.EventArgs) Handles cmd登録.Click
        年齢給BindingSource.EndEdit()
        能力給BindingSource.EndEdit()
        年齢給TableAdapter.Update(Me.給与計算体験版DBDataSet.年齢給)
        能力給TableAdapter.Update(Me.給与計算体験版DBDataSet.能力給)
        Dim Conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim Adap As OleDbDataAdapter
        Dim Table As DataTable

        ' The join is used only to learn whether a review record already exists for this worker
        ' number, which decides insert or update.
        Adap = New OleDbDataAdapter("SELECT サービス実施者.氏名, サービス実施者.よみ, 基本給設定見直し.* FROM 基本給設定見直し INNER JOIN サービス実施者 ON 基本給設定見直し.WoID = サービス実施者.整理番号 WHERE WoID=?", Conn)
        Adap.SelectCommand.Parameters.AddWithValue("?", Val(Me.txt実施者整理番号.Text))
        Table = New DataTable
        Adap.Fill(Table)

        ' With no record yet, a new typed row is built from the current grid rows and added
        ' through the table adapter.
        If Table.Rows.Count = 0 Then
            Dim row As 給与計算体験版DBDataSet.基本給設定見直しRow

            row = Me.給与計算体験版DBDataSet.基本給設定見直し.New基本給設定見直しRow
            Try
                row.WoID = Val(txt実施者整理番号.Text)
                ' In DataGridView1, column 0 is the age pay and column 1 the age. In
                ' DataGridView2, column 0 is the ability pay, 1 the grade and 2 the step.
                row.年齢給 = Me.DataGridView1.CurrentRow.Cells(0).Value
                row.等級 = Me.DataGridView2.CurrentRow.Cells(1).Value
                row.号俸 = Me.DataGridView2.CurrentRow.Cells(2).Value
                row.能力給 = Me.DataGridView2.CurrentRow.Cells(0).Value
                ' Int turns the displayed amount into a whole number. A conversion or database
                ' failure lands in the Catch.
                row.基本給 = Int(Me.基本給.Text)
                row.年齢 = Me.DataGridView1.CurrentRow.Cells(1).Value
                Me.給与計算体験版DBDataSet.基本給設定見直し.Add基本給設定見直しRow(row)
                基本給設定見直しTableAdapter.Update(Me.給与計算体験版DBDataSet.基本給設定見直し)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
                ' Leaving here skips the success message, so it appears only after a write that
                ' worked.
                Exit Sub
            End Try

        Else


            'データベース接続
            Using Cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

                ' An existing record is overwritten in place with the same values the insert path
                ' uses.
                Try

                    'コマンド作成
                    Dim Cmd As OleDbCommand = Cn.CreateCommand()

                    'データベース接続を開く
                    Cn.Open()

                    'SQL文セット
                    Cmd.CommandText = "UPDATE 基本給設定見直し SET 年齢給 = ?,  " &
                                   "等級 = ?,  " &
                                   "号俸 = ?,  " &
                                   "年齢 = ?,  " &
                                   "能力給 = ?,  " &
                                   "基本給 = ? " &
                                   "WHERE WoID = ?"
                    ' These values must be added in the order the ? marks appear in the SQL,
                    ' ending with the worker number for the WHERE clause.
                    Cmd.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(0).Value)
                    Cmd.Parameters.AddWithValue("?", Me.DataGridView2.CurrentRow.Cells(1).Value)
                    Cmd.Parameters.AddWithValue("?", Me.DataGridView2.CurrentRow.Cells(2).Value)
                    Cmd.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value)
                    Cmd.Parameters.AddWithValue("?", Me.DataGridView2.CurrentRow.Cells(0).Value)
                    Cmd.Parameters.AddWithValue("?", Int(Me.基本給.Text))
                    Cmd.Parameters.AddWithValue("?", Val(txt実施者整理番号.Text))

                    'SQL文実行
                    Cmd.ExecuteNonQuery()
                Catch ex As Exception
                    '例外が発生した時の処理
                    MsgBox("更新が失敗しました" & vbNewLine & vbNewLine & ex.Message)
                    ' A failed update leaves without the success message.
                    Exit Sub
                End Try
            End Using

        End If
        ' This is reached only after the insert or the update finished without an exception.
        MsgBox("登録しました。", , "登録")
    End Sub
End Class
