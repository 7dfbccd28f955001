Imports System.Data.OleDb

Public Class LoginForm1
    ''' <summary>
    ''' 念のため、ログイン確認
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' Reads the Login table straight from the database file into a separate DataTable, apart
        ' from the typed dataset filled on load.
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adapter As New OleDbDataAdapter("SELECT * FROM Login", connection)
        Dim dt As New DataTable
        Dim myRow As 給与計算体験版DBDataSet.LoginRow

        adapter.Fill(dt)

        ' With no rows, the entered credentials are saved as the first account; dt is not
        ' refilled, so this click stops here and the next click checks the saved row.
        If dt.Rows.Count = 0 Then
            myRow = Me.給与計算体験版DBDataSet.Login.NewLoginRow()
            Try
                myRow.UserID = UsernameTextBox.Text
                myRow.Password = PasswordTextBox.Text
                Me.給与計算体験版DBDataSet.Login.AddLoginRow(myRow)
                Me.LoginTableAdapter.Update(Me.給与計算体験版DBDataSet.Login)
            Catch ex As Exception
                ' エラーメッセージを表示します
                MsgBox(ex.Message, , Me.Text)
                Exit Sub
            End Try
        End If
        If dt.Rows.Count >= 1 Then
            ' Only the first row is compared, using exact string equality on both fields.
            If dt(0).Item("UserID").ToString = UsernameTextBox.Text AndAlso dt(0).Item("Password").ToString = PasswordTextBox.Text Then
                MsgBox("正しいユーザーであることが確認できました。システムをログインいたします。")
                ' Hidden, not closed, before the next form is shown.
                Me.Hide()
                タイトル.Show()
            Else
                MsgBox("正しいユーザー名またはパスワードを指定してください。")
            End If
        End If

    End Sub

    ''' <summary>
    ''' キャンセルボタンのクリックイベント
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the typed Login table that the first-account insert adds to and saves.
        Me.LoginTableAdapter.Fill(Me.給与計算体験版DBDataSet.Login)

    End Sub
End Class
