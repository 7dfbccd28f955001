Partial Public Class 月別給与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 登録で選んだ実施年月を実施月に置き、その月を cbo実施月 に入れる (一覧は cbo実施月 の変更で表示される)。
    ''' </summary>
    Private Sub 月別給与一覧表_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        実施月.Text = 登録.cbo実施年月.Text
        ' The last two characters are the month, e.g. "R05.04" gives "04"; when this changes the
        ' text, TextChanged fires and builds the list.
        cbo実施月.Text = Microsoft.VisualBasic.Right(実施月.Text, 2)
    End Sub

    ''' <summary>
    ''' 選んだ月、選んだページの一覧を 月別給与一覧表表示 で作り直す。
    ''' </summary>
    Private Sub 表示()
        ' The ten page builders run in order, 表示1 through 表示10, under the wait cursor each time
        ' month or page changes.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        表示1()
        表示2()
        表示3()
        表示4()
        表示5()
        表示6()
        表示7()
        表示8()
        表示9()
        表示10()
    End Sub

    Private Sub cbo実施月_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo実施月.TextChanged
        If cbo実施月.Text <> "" Then
            Call 表示()
        End If
    End Sub

    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged
        ' Switching pages raises CheckedChanged for both the cleared and the newly checked button;
        ' testing Checked rebuilds once, and only once a month is set.
        If CType(sender, RadioButton).Checked And cbo実施月.Text <> "" Then
            Call 表示()
        End If
    End Sub

    Private Sub cmd保護_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保護.Click
        ' In the 保護 state the password dialog opens, which on success sets this caption to 非保護;
        ' otherwise only the caption returns to 保護 here.
        If cmd保護.Text = "保　護" Then
            管理者パスワード.Show()
        Else
            cmd保護.Text = "保　護"
        End If
    End Sub

End Class
