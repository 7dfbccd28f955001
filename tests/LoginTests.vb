Imports PayrollAccountingTrial

''' <summary>
''' ログイン (LoginForm1) と管理者パスワード (管理者パスワード) の確認。
''' </summary>
<TestFixture>
Public Class LoginTests
    Inherits FormTest

    ''' <summary>ログイン画面にユーザー名とパスワードを入れて OK を押す</summary>
    Private Function ログイン(ByVal user As String, ByVal password As String) As LoginForm1
        ' The default instance is reused, so each call in a test logs in on the same form object.
        Dim f = PayrollAccountingTrial.My.MyProject.Forms.LoginForm1
        f.Show()
        Pump()
        f.UsernameTextBox.Text = user
        f.PasswordTextBox.Text = password
        f.OK.PerformClick()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' With an empty Login table, the first login stores the typed user and password as the only
    ''' row.
    ''' </summary>
    <Test>
    Public Sub 最初のログインでユーザーが登録される()
        ログイン("kanri", "pass")

        Dim rows = New 給与計算体験版DBDataSetTableAdapters.LoginTableAdapter().GetData()
        Assert.AreEqual(1, rows.Count)
        Assert.AreEqual("kanri", rows(0).UserID)
        Assert.AreEqual("pass", rows(0).Password)
    End Sub

    <Test>
    Public Sub 違うパスワードは断られタイトルは開かない()
        ログイン("kanri", "pass")
        ログイン("kanri", "wrong")

        ' The first call registers kanri/pass, so the second call is checked against that row and
        ' is refused.
        CollectionAssert.Contains(Messages, "正しいユーザー名またはパスワードを指定してください。")
        Assert.IsNull(OpenForm(Of タイトル)())
    End Sub

    <Test>
    Public Sub 正しいパスワードでタイトルが開く()
        ログイン("kanri", "pass")
        Dim f = ログイン("kanri", "pass")

        CollectionAssert.Contains(Messages, "正しいユーザーであることが確認できました。システムをログインいたします。")
        ' A successful login hides the login form and shows タイトル.
        Assert.IsFalse(f.Visible)
        Assert.IsTrue(OpenForm(Of タイトル)().Visible)
    End Sub

    <Test>
    Public Sub 管理者パスワードが違えば保護のまま正しければ非保護になる()
        Dim hub = PayrollAccountingTrial.My.MyProject.Forms.賞与計算
        hub.Show()
        hub.cmd個人別賞与一覧表.PerformClick()
        Pump()
        Dim f = OpenForm(Of 個人別賞与一覧表)()
        f.cmd保護.PerformClick()
        Pump()
        Dim dlg = OpenForm(Of 管理者パスワード)()

        dlg.txtパスワード.Text = "0000"
        dlg.cmdOK.PerformClick()
        Pump()
        CollectionAssert.Contains(Messages, "管理者パスワードが違います。")
        Assert.AreEqual("保　護", f.cmd保護.Text)

        dlg.txtパスワード.Text = "admin"
        dlg.cmdOK.PerformClick()
        Pump()
        Assert.AreEqual("非保護", f.cmd保護.Text)
        ' After the right password the button reads 非保護 and the dialog is closed.
        Assert.IsNull(OpenForm(Of 管理者パスワード)())
    End Sub
End Class
