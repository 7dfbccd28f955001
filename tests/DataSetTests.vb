Imports PayrollAccountingTrial
Imports PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters

''' <summary>
''' 型付き DataSet (給与計算体験版DBDataSet) と、その TableAdapter・TableAdapterManager のテスト
''' </summary>
<TestFixture>
Public Class DataSetTests
    Inherits FormTest

    ''' <summary>最初のログイン: LoginForm1 の Login 表が LoginTableAdapter で読まれ、入力した利用者が保存される</summary>
    <Test>
    Public Sub Login表はLoginTableAdapterで読み書きされる()
        Dim login = PayrollAccountingTrial.My.MyProject.Forms.LoginForm1
        login.Show()
        Pump()
        Assert.AreEqual(0, login.給与計算体験版DBDataSet.Login.Count)

        login.UsernameTextBox.Text = "管理者"
        login.PasswordTextBox.Text = "pass1"
        login.OK.PerformClick()
        Pump()

        Dim saved = New LoginTableAdapter().GetData()
        Assert.AreEqual(1, saved.Count)
        Assert.AreEqual("管理者", saved(0).UserID)
        Assert.AreEqual("pass1", saved(0).Password)

        ' 次に開いたときは Load で保存済みの行が読まれる
        login.Dispose()
        Dim again = PayrollAccountingTrial.My.MyProject.Forms.LoginForm1
        again.Show()
        Pump()
        Assert.AreEqual(1, again.給与計算体験版DBDataSet.Login.Count)
        Assert.AreEqual("管理者", again.給与計算体験版DBDataSet.Login(0).UserID)
    End Sub

    ''' <summary>TableAdapterManager.UpdateAll は関連する 2 つの表 (tblWorkOrder と tblWorkOrderDetails) の追加と変更を保存する</summary>
    <Test>
    Public Sub UpdateAllは関連する2つの表の変更を保存する()
        Dim manager As New TableAdapterManager()
        manager.tblWorkOrderTableAdapter = New tblWorkOrderTableAdapter()
        manager.tblWorkOrderDetailsTableAdapter = New tblWorkOrderDetailsTableAdapter()
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete

        Dim ds As New 給与計算体験版DBDataSet()
        Dim order = ds.tblWorkOrder.AddtblWorkOrderRow(5, 10, "山田", 1, "常勤", "200000", "0", "0")
        Dim detail = ds.tblWorkOrderDetails.NewtblWorkOrderDetailsRow()
        detail.tblWorkOrderRow = order
        detail.WoRow = 1
        detail.作業日付 = "2024/04/01"
        detail.勤怠状況 = "出勤"
        detail.休祭日 = False
        ds.tblWorkOrderDetails.AddtblWorkOrderDetailsRow(detail)
        Assert.AreEqual(2, manager.UpdateAll(ds))

        order.氏名 = "山田太郎"
        detail.勤怠状況 = "有給休暇"
        Assert.AreEqual(2, manager.UpdateAll(ds))
        Assert.IsFalse(ds.HasChanges())

        Dim reread As New 給与計算体験版DBDataSet()
        manager.tblWorkOrderTableAdapter.Fill(reread.tblWorkOrder)
        manager.tblWorkOrderDetailsTableAdapter.Fill(reread.tblWorkOrderDetails)
        Assert.AreEqual(1, reread.tblWorkOrder.Count)
        Assert.AreEqual("山田太郎", reread.tblWorkOrder(0).氏名)
        Dim children = reread.tblWorkOrder(0).GettblWorkOrderDetailsRows()
        Assert.AreEqual(1, children.Length)
        Assert.AreEqual("有給休暇", children(0).勤怠状況)
    End Sub
End Class
