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
    ''' <summary>
    ''' The timer ticks every 30 ms on the UI thread, also while a modal dialog runs its own message
    ''' loop, so Poll_Tick can answer boxes that would otherwise block the code under test.
    ''' </summary>
    Private WithEvents poll As System.Windows.Forms.Timer

    <SetUp>
    Public Sub FreshDatabase()
        ' A new GUID folder for each test keeps each test's files apart.
        Dim folder = Path.Combine(Path.GetTempPath(), "payroll-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        PayrollAccountingTrial.My.MySettings.Default.DataFolder = folder
        PayrollAccountingTrial.日本語Windowsの書式.設定()
        ' Responses and records left by the previous test are cleared before the timer starts.
        Messages.Clear() : Answers.Clear() : OnDialog = Nothing
        poll = New System.Windows.Forms.Timer With {.Interval = 30}
        poll.Start()
    End Sub

    <TearDown>
    Public Sub CloseForms()
        ' The timer stops before the forms are disposed, so a tick cannot act on a form that is
        ' being torn down.
        poll.Stop()
        ' ToList takes a snapshot, because disposing a form removes it from Application.OpenForms
        ' during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles poll.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            ' Message boxes are recognised by the name of their form type, and their text is read
            ' from a non-public field through reflection.
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                ' Each box consumes one queued answer in order; with none left the answer is
                ' empty, no button matches it and the box is just closed.
                Dim answer = If(Answers.Count > 0, Answers.Dequeue(), "")
                Dim button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer)
                If button IsNot Nothing Then button.PerformClick() Else f.Close()
            ElseIf OnDialog IsNot Nothing AndAlso OnDialog(f) Then
            Else
                ' Any modal dialog that OnDialog does not claim is closed.
                f.Close()
            End If
            ' At most one modal form is handled per tick, so a nested one waits for the next tick.
            Exit For
        Next
    End Sub

    Protected Const 接続文字列 As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb"

    ''' <summary>プログラムの OleDb の代わりの型 (System.Data.OleDb の名前は System.Data.dll と重なるので名前で作る)</summary>
    Protected Shared Function 新規(ByVal 型名 As String, ByVal ParamArray 引数() As Object) As Object
        Return Activator.CreateInstance(GetType(PayrollAccountingTrial.My.MySettings).Assembly.GetType("System.Data.OleDb." & 型名, True), 引数)
    End Function

    ''' <summary>データベースに SQL を実行する (? の値を順に渡す)</summary>
    Protected Sub 実行(ByVal sql As String, ByVal ParamArray 値() As Object)
        ' Values bind to the ? placeholders by position only, so their order must follow the SQL.
        Using cn = CType(新規("OleDbConnection", 接続文字列), Common.DbConnection)
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = sql
            For Each v In 値
                Dim p = cmd.CreateParameter()
                p.Value = v
                cmd.Parameters.Add(p)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>データベースから読む (? の値を順に渡す)</summary>
    Protected Function 読む(ByVal sql As String, ByVal ParamArray 値() As Object) As DataTable
        ' Fill opens and closes the adapter's connection by itself.
        Dim da = CType(新規("OleDbDataAdapter", sql, 新規("OleDbConnection", 接続文字列)), Common.DbDataAdapter)
        For Each v In 値
            Dim p = da.SelectCommand.CreateParameter()
            p.Value = v
            da.SelectCommand.Parameters.Add(p)
        Next
        Dim dt As New DataTable
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>タイトルから登録画面を開く</summary>
    Protected Function 登録を開く() As 登録
        Dim t = PayrollAccountingTrial.My.MyProject.Forms.タイトル
        t.Show()
        t.cmd登録.PerformClick()
        Pump()
        ' Returns Nothing if the title form's button did not open 登録.
        Return OpenForm(Of 登録)()
    End Function

    ''' <summary>開いているフォームのうち型が T のもの</summary>
    Protected Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>保留中のメッセージを処理する</summary>
    Protected Sub Pump(Optional ms As Integer = 100)
        ' Pumps for at least ms milliseconds, with one pass even at zero; the default 100 ms
        ' leaves room for several 30 ms timer ticks to answer dialogs.
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub
End Class
