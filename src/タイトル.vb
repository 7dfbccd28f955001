''' <summary>
''' ログイン後のメニュー。ここから登録画面へ進む。
''' </summary>
Public Class タイトル

    ''' <summary>
    ''' The registration screen opens modeless, so this menu stays usable.
    ''' </summary>
    Private Sub cmd登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd登録.Click
        登録.Show()
    End Sub

    Private Sub cmd終了_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd終了.Click
        ' Closing this menu raises FormClosed below, which closes the login form and so ends the
        ' program.
        Me.Close()
    End Sub

    ''' <summary>
    ''' メインフォームは隠れたままのログイン画面なので、それを閉じてプログラムを終了する。
    ''' </summary>
    Private Sub タイトル_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LoginForm1.Close()
    End Sub
End Class
