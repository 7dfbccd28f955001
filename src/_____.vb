' Shows one employee's data from an Access database and decides whether its four
' standard-remuneration boxes and their labels appear. It does this by checking the 給与 table for
' .04, .05 and .06 rows of a computed year. On each paint it draws a shadowed title whose year
' comes from 登録.cbo実施年月. Closing the form re-reads two tables to set which buttons on 登録 are
' enabled, and it enables every button on 給与計算関連. It reads its key from, and writes back to, those
' other forms through their default instances.
Imports System.Data.OleDb

Partial Public Class 基本データ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each time the form becomes active, both calls run again, not only on first show.
    ''' </summary>
    Private Sub 基本データ_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call 健康保険標準報酬.月額()
        Call 健康保険.標準報酬月額()
    End Sub

    Private Sub 基本データ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both typed tables are filled before txt整理番号 is set and before the cmdFirst_Click handler
        ' runs at the end of Load.
        Me.健康保険料額表TableAdapter.Fill(Me.給与計算体験版DBDataSet.健康保険料額表)


        Me.給与TableAdapter.Fill(Me.給与計算体験版DBDataSet.給与)

        ' The 整理番号 copied from 登録 becomes the WoID parameter of every query below.
        Me.txt整理番号.Text = 登録.txt実施者整理番号.Text

        Dim myConnection As OleDbConnection = New _
         OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The era year is computed from the current year. For example, in May 2015 2015-1989 gives
        ' 26, so the queries look for 'H26.04' to 'H26.06'. In September 2015 2015-1988 gives 27,
        ' so they look for 'H27.04' to 'H27.06'.
        If Month(Now()) <= 6 Then

            Dim myCommand1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1989 & ".04' And WoID=?", myConnection)
            ' OLE DB binds parameters by the position of each ?, so the "@WoID" name is ignored
            ' and only the order counts.
            myCommand1.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable1 As DataTable = New DataTable
            ' Fill opens the closed connection for this query and closes it again afterwards.
            myCommand1.Fill(myTable1)

            Dim myCommand2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1989 & ".05' And WoID=?", myConnection)
            myCommand2.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable2 As DataTable = New DataTable

            myCommand2.Fill(myTable2)

            Dim myCommand3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1989 & ".06' And WoID=?", myConnection)
            myCommand3.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable3 As DataTable = New DataTable

            myCommand3.Fill(myTable3)

            ' In this branch, the boxes are shown only when all three months have at least one
            ' row. If any month is empty, they are hidden.
            If myTable1.Rows.Count = 0 Or myTable2.Rows.Count = 0 Or myTable3.Rows.Count = 0 Then
                Me.txt健康保険標準報酬月額.Visible = False
                Me.txt健康保険標準報酬日額.Visible = False
                Me.txt厚生年金保険標準報酬月額.Visible = False
                Me.txt厚生年金保険標準報酬日額.Visible = False
                Me.lbl健康保険標準報酬月額.Visible = False
                Me.lbl健康保険標準報酬日額.Visible = False
                Me.lbl厚生年金保険標準報酬月額.Visible = False
                Me.lbl厚生年金保険標準報酬日額.Visible = False
            Else
                Me.txt健康保険標準報酬月額.Visible = True
                Me.txt健康保険標準報酬日額.Visible = True
                Me.txt厚生年金保険標準報酬月額.Visible = True
                Me.txt厚生年金保険標準報酬日額.Visible = True
                Me.lbl健康保険標準報酬月額.Visible = True
                Me.lbl健康保険標準報酬日額.Visible = True
                Me.lbl厚生年金保険標準報酬月額.Visible = True
                Me.lbl厚生年金保険標準報酬日額.Visible = True
            End If
        Else
            Dim myCommand4 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1988 & ".04' And WoID=?", myConnection)
            myCommand4.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable4 As DataTable = New DataTable
            myCommand4.Fill(myTable4)

            Dim myCommand5 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1988 & ".05' And WoID=?", myConnection)
            myCommand5.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable5 As DataTable = New DataTable

            myCommand5.Fill(myTable5)

            Dim myCommand6 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(Date.Now) - 1988 & ".06' And WoID=?", myConnection)
            myCommand6.SelectCommand.Parameters.AddWithValue("@WoID", Me.txt整理番号.Text)
            Dim myTable6 As DataTable = New DataTable

            myCommand6.Fill(myTable6)

            ' Hidden when all three months are empty and shown when all three have rows. For any
            ' other mix, visibility stays as the designer set it.
            If myTable4.Rows.Count = 0 And myTable5.Rows.Count = 0 And myTable6.Rows.Count = 0 Then
                Me.txt健康保険標準報酬月額.Visible = False
                Me.txt健康保険標準報酬日額.Visible = False
                Me.txt厚生年金保険標準報酬月額.Visible = False
                Me.txt厚生年金保険標準報酬日額.Visible = False
                Me.lbl健康保険標準報酬月額.Visible = False
                Me.lbl健康保険標準報酬日額.Visible = False
                Me.lbl厚生年金保険標準報酬月額.Visible = False
                Me.lbl厚生年金保険標準報酬日額.Visible = False
            ElseIf myTable4.Rows.Count > 0 And myTable5.Rows.Count > 0 And myTable6.Rows.Count > 0 Then
                Me.txt健康保険標準報酬月額.Visible = True
                Me.txt健康保険標準報酬日額.Visible = True
                Me.txt厚生年金保険標準報酬月額.Visible = True
                Me.txt厚生年金保険標準報酬日額.Visible = True
                Me.lbl健康保険標準報酬月額.Visible = True
                Me.lbl健康保険標準報酬日額.Visible = True
                Me.lbl厚生年金保険標準報酬月額.Visible = True
                Me.lbl厚生年金保険標準報酬日額.Visible = True
            End If
        End If


        Me.cmdFirst_Click(sender, e)
    End Sub

    Private Sub 基本データ_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' SW is set True right before the test, so the title is drawn on every paint.
        SW = True
        If SW Then
            Call 作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    Private Sub 作成(ByVal e As PaintEventArgs)
        Dim myFont As New Font("MS UI Gothic", 22, FontStyle.Regular)
        Dim myFont2 As New Font("MS UI Gothic", 23, FontStyle.Regular)
        Dim myBrush1 As New SolidBrush(Color.Silver)
        Dim myBrush2 As New SolidBrush(Color.Purple)
        ' Mid takes characters 2 and 3. For example, "H27.04" gives "27", so the title ends with
        ' "27年度)".
        Dim Title As String = Me.Label28.Text & Mid(登録.cbo実施年月.Text, 2, 2) & "年度)"
        ' The silver copy is drawn 4 pixels right and down from the purple one, which is drawn
        ' over it to leave a shadow.
        e.Graphics.DrawString(Title, myFont, myBrush1, 37, 19)
        e.Graphics.DrawString(Title, myFont, myBrush2, 33, 15)
        myFont.Dispose()
        myFont2.Dispose()
        myBrush1.Dispose()
        myBrush2.Dispose()
    End Sub

    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        Me.Close()

        Dim myConnection2 As OleDbConnection = New _
       OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")


        Dim DA2 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM 基本データ", myConnection2)
        Dim DT2 As DataTable = New DataTable
        DA2.Fill(DT2)

        Dim DA3 As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblWorkOrderDetails", myConnection2)
        Dim DT3 As DataTable = New DataTable
        DA3.Fill(DT3)

        ' When 基本データ has rows but tblWorkOrderDetails is empty, only Button1 and Button5 on 登録 are
        ' enabled. When both tables have rows, all five are enabled. When 基本データ is empty, the
        ' buttons on 登録 are not changed.
        If DT2.Rows.Count > 0 And DT3.Rows.Count = 0 Then

            登録.Button1.Enabled = True
            登録.Button2.Enabled = False
            登録.Button3.Enabled = False
            登録.Button4.Enabled = False
            登録.Button5.Enabled = True

        End If

        If DT2.Rows.Count > 0 And DT3.Rows.Count > 0 Then
            登録.Button1.Enabled = True
            登録.Button2.Enabled = True
            登録.Button3.Enabled = True
            登録.Button4.Enabled = True
            登録.Button5.Enabled = True

        End If

        ' This runs whatever the row counts are.
        With 給与計算関連
            .Button1.Enabled = True
            .Button2.Enabled = True
            .Button3.Enabled = True
            .Button4.Enabled = True
            .Button5.Enabled = True
            .Button6.Enabled = True
        End With
    End Sub

    Private Sub cmd基本データ一覧表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd基本データ一覧表.Click
        ' The list form is shown through its default instance after this form is closed.
        Me.Close()
        基本データ一覧表.Show()

    End Sub

End Class
