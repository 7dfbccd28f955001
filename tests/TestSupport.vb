Imports System.IO
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' テストの共通部分: 一時フォルダーの新しいデータベースと、メッセージボックスやダイアログへの応答。
''' </summary>
Public MustInherit Class FormTest
    ''' <summary>表示されたメッセージボックスの本文</summary>
    Protected Messages As New List(Of String)
    ''' <summary>次のメッセージボックスで押すボタンの文字 (Yes, No, OK, Cancel); 空なら閉じるだけ</summary>
    Protected Answers As New Queue(Of String)
    ''' <summary>メッセージボックス以外のモーダルなフォームが開いたときの応答; True で処理済み</summary>
    Protected OnDialog As Func(Of Form, Boolean)
    Private WithEvents poll As System.Windows.Forms.Timer

    <SetUp>
    Public Sub FreshDatabase()
        Dim folder = Path.Combine(Path.GetTempPath(), "payroll-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        PayrollAccountingTrial.My.MySettings.Default.DataFolder = folder
        PayrollAccountingTrial.日本語Windowsの書式.設定()
        Messages.Clear() : Answers.Clear() : OnDialog = Nothing
        poll = New System.Windows.Forms.Timer With {.Interval = 30}
        poll.Start()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        poll.Stop()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles poll.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim answer = If(Answers.Count > 0, Answers.Dequeue(), "")
                Dim button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer)
                If button IsNot Nothing Then button.PerformClick() Else f.Close()
            ElseIf OnDialog IsNot Nothing AndAlso OnDialog(f) Then
            Else
                f.Close()
            End If
            Exit For
        Next
    End Sub

    ''' <summary>開いているフォームのうち型が T のもの</summary>
    Protected Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>保留中のメッセージを処理する</summary>
    Protected Sub Pump(Optional ms As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub
End Class
