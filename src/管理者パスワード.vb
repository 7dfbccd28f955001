Imports System.Data.OleDb

''' <summary>
''' 各画面の「保護」ボタンから開く。管理者パスワードが正しければ、開いた画面のボタンを「非保護」にし、保護された入力欄を入力できるようにする。
''' </summary>
Public Class 管理者パスワード

    ''' <summary>このダイアログを開いた画面</summary>
    Dim 呼出元 As Form

    ''' <summary>
    ''' 呼び出した画面は、「保　護」のボタンを押した (フォーカスのある) 画面とする。
    ''' </summary>
    Private Sub 管理者パスワード_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caller is the open form, other than this dialog, that holds focus and whose cmd保護
        ' still reads 保護; if none matches, 呼出元 stays Nothing.
        For Each f As Form In Application.OpenForms
            Dim 保護() As Control = f.Controls.Find("cmd保護", True)
            If f IsNot Me AndAlso f.ContainsFocus AndAlso 保護.Length > 0 AndAlso 保護(0).Text = "保　護" Then 呼出元 = f
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' The typed text goes in as a parameter; any row whose Password equals it counts as
        ' correct.
        Dim da As New OleDbDataAdapter("SELECT * FROM 管理者パスワード WHERE Password=?", cn)
        da.SelectCommand.Parameters.AddWithValue("?", txtパスワード.Text)
        Dim dt As New DataTable
        da.Fill(dt)

        ' On no match the box is cleared and the dialog stays open for another try.
        If dt.Rows.Count = 0 Then
            MsgBox("管理者パスワードが違います。", , Me.Text)
            txtパスワード.Clear()
            Exit Sub
        End If
        呼出元.Controls.Find("cmd保護", True)(0).Text = "非保護"
        保護を外す(呼出元)
        Me.Close()
    End Sub

    ''' <summary>保護された入力欄 (ReadOnly のテキストボックス) を入力できるようにする</summary>
    Private Sub 保護を外す(ByVal c As Control)
        ' Recurses through every nested container, so every text box of the caller at any depth
        ' ends up editable, including those inside panels or group boxes.
        For Each x As Control In c.Controls
            If TypeOf x Is TextBox Then DirectCast(x, TextBox).ReadOnly = False
            保護を外す(x)
        Next
    End Sub

    Private Sub cmdキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdキャンセル.Click
        Me.Close()
    End Sub
End Class
