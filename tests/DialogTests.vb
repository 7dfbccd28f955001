Imports PayrollAccountingTrial

''' <summary>
''' 登録の箱に入ると開く BirthdayDialog (生年月日) と WorkingTimeTable (勤務時間帯) が選んだ値を登録に書き込むこと、
''' 年末調整の事務手順から開く扶養控除等異動申告書が閉じて開き直しても入れた人数を残すこと。
''' </summary>
<TestFixture>
Public Class DialogTests
    Inherits FormTest

    ''' <summary>箱に入り (Enter)、開いたダイアログで 選ぶ を一度実行する</summary>
    Private Sub 箱に入って選ぶ(ByVal box As Control, ByVal 選ぶ As Action(Of Form))
        ' The handler clears OnDialog before it runs 選ぶ, so it acts on one dialog only and a later
        ' dialog does not repeat the same selections.
        OnDialog = Function(d)
                       OnDialog = Nothing
                       選ぶ(d)
                       Return True
                   End Function
        ' Control.OnEnter is protected, so reflection calls it. It raises the box's Enter event
        ' without the form needing real keyboard focus, and that event is what opens the dialog
        ' here.
        GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
        Pump()
    End Sub

    <Test>
    Public Sub 生年月日の箱で開くダイアログで選んだ日が登録に入る()
        Dim f = 登録を開く()
        ' The birthday and working-time boxes are used only after the form moves to its second
        ' tab.
        f.TabControl1.SelectedIndex = 1
        Pump()
        箱に入って選ぶ(f.txt生年月日スタッフ, Sub(d)
                                         Dim b = CType(d, BirthdayDialog)
                                         b.cbo年号.SelectedIndex = 2
                                         b.cbo年.SelectedItem = "50"
                                         b.cbo月.SelectedItem = "4"
                                         b.cbo日.SelectedItem = "5"
                                         b.cmdOK.PerformClick()
                                     End Sub)

        ' Era index 2, year "50", month "4" and day "5" come back as "S50/4/05". The day is padded
        ' to two digits and the month is not.
        Assert.AreEqual("S50/4/05", f.txt生年月日スタッフ.Text)
        ' OK must also close the dialog.
        Assert.IsNull(OpenForm(Of BirthdayDialog)())
    End Sub

    <Test>
    Public Sub 勤務時間帯の箱で開く一覧で選んだ時刻が登録に入る()
        Dim f = 登録を開く()
        f.TabControl1.SelectedIndex = 1
        Pump()
        箱に入って選ぶ(f.txt勤務時間帯開始1, Sub(d)
                                          Dim w = CType(d, WorkingTimeTable)
                                          w.lst開始.SelectedItem = "08:30"
                                          w.lst終了.SelectedItem = "17:30"
                                          w.cmdOK.PerformClick()
                                      End Sub)

        Assert.AreEqual("08:30", f.txt勤務時間帯開始1.Text)
        Assert.AreEqual("17:30", f.txt勤務時間帯終了1.Text)
    End Sub

    <Test>
    Public Sub 扶養控除等異動申告書は閉じて開き直しても入れた人数を残す()
        実行("INSERT INTO サービス実施者 (整理番号, 氏名) VALUES (1, '山田太郎')")
        ' The My.Forms default instance is used, so the f found later is the same object that is
        ' hidden and then shown again.
        Dim 手順 = PayrollAccountingTrial.My.MyProject.Forms.年末調整の事務手順
        手順.Show()
        Nencho.Click(手順.pnl扶養控除等異動申告)
        Pump()
        Dim f = OpenForm(Of 扶養控除等異動申告書)()
        Assert.AreEqual("山田太郎", f.txt氏名1.Text)
        f.txt配偶者一般1.Text = "1"
        f.txt扶養控除一般1.Text = "2"
        f.cmd閉じる.PerformClick()
        Pump()
        Assert.IsFalse(f.Visible)

        ' Opening through the label rather than the panel must show that same hidden instance,
        ' with the counts typed before closing still in it.
        Nencho.Click(手順.lbl扶養控除等異動申告)
        Pump()
        Assert.IsTrue(f.Visible)
        Assert.AreEqual("1", f.txt配偶者一般1.Text)
        Assert.AreEqual("2", f.txt扶養控除一般1.Text)
    End Sub
End Class
