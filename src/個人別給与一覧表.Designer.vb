<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 個人別給与一覧表
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 欄を作る。行は 1 月 ～ 12 月、列は 総支給額・社会保険料・源泉所得税。
    ''' </summary>
    Private Function 欄(ByVal 名前 As String, ByVal 行 As Integer, ByVal 列 As Integer) As System.Windows.Forms.TextBox
        Dim t As New System.Windows.Forms.TextBox()
        t.Name = 名前
        t.Location = New System.Drawing.Point(60 + 列 * 100, 70 + 行 * 22)
        t.Size = New System.Drawing.Size(96, 19)
        t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        t.ReadOnly = True
        Me.Controls.Add(t)
        Return t
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        Me.txt氏名 = New System.Windows.Forms.TextBox()
        Me.cmdFist = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        '
        'txt氏名
        '
        Me.txt氏名.Location = New System.Drawing.Point(12, 12)
        Me.txt氏名.Name = "txt氏名"
        Me.txt氏名.ReadOnly = True
        Me.txt氏名.Size = New System.Drawing.Size(150, 19)
        Me.txt氏名.TabIndex = 0
        '
        'cmdFist
        '
        Me.cmdFist.Location = New System.Drawing.Point(180, 8)
        Me.cmdFist.Name = "cmdFist"
        Me.cmdFist.Size = New System.Drawing.Size(40, 26)
        Me.cmdFist.TabIndex = 1
        Me.cmdFist.Text = "|<"
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(224, 8)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(40, 26)
        Me.cmdNext.TabIndex = 2
        Me.cmdNext.Text = ">"
        '
        '見出し
        '
        Dim 見出し() As String = {"総支給額", "社会保険料", "源泉所得税"}
        For i As Integer = 0 To 2
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Text = 見出し(i), .AutoSize = True, .Location = New System.Drawing.Point(70 + i * 100, 50)})
        Next
        For i As Integer = 1 To 12
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Text = i & "月", .AutoSize = True, .Location = New System.Drawing.Point(16, 51 + i * 22)})
        Next
        Me.txt総支給額1 = 欄("txt総支給額1", 0, 0)
        Me.txt総支給額2 = 欄("txt総支給額2", 1, 0)
        Me.txt総支給額3 = 欄("txt総支給額3", 2, 0)
        Me.txt総支給額4 = 欄("txt総支給額4", 3, 0)
        Me.txt総支給額5 = 欄("txt総支給額5", 4, 0)
        Me.txt総支給額6 = 欄("txt総支給額6", 5, 0)
        Me.txt総支給額7 = 欄("txt総支給額7", 6, 0)
        Me.txt総支給額8 = 欄("txt総支給額8", 7, 0)
        Me.txt総支給額9 = 欄("txt総支給額9", 8, 0)
        Me.txt総支給額10 = 欄("txt総支給額10", 9, 0)
        Me.txt総支給額11 = 欄("txt総支給額11", 10, 0)
        Me.txt総支給額12 = 欄("txt総支給額12", 11, 0)
        Me.txt社会保険料控除額の合計1 = 欄("txt社会保険料控除額の合計1", 0, 1)
        Me.txt社会保険料控除額の合計2 = 欄("txt社会保険料控除額の合計2", 1, 1)
        Me.txt社会保険料控除額の合計3 = 欄("txt社会保険料控除額の合計3", 2, 1)
        Me.txt社会保険料控除額の合計4 = 欄("txt社会保険料控除額の合計4", 3, 1)
        Me.txt社会保険料控除額の合計5 = 欄("txt社会保険料控除額の合計5", 4, 1)
        Me.txt社会保険料控除額の合計6 = 欄("txt社会保険料控除額の合計6", 5, 1)
        Me.txt社会保険料控除額の合計7 = 欄("txt社会保険料控除額の合計7", 6, 1)
        Me.txt社会保険料控除額の合計8 = 欄("txt社会保険料控除額の合計8", 7, 1)
        Me.txt社会保険料控除額の合計9 = 欄("txt社会保険料控除額の合計9", 8, 1)
        Me.txt社会保険料控除額の合計10 = 欄("txt社会保険料控除額の合計10", 9, 1)
        Me.txt社会保険料控除額の合計11 = 欄("txt社会保険料控除額の合計11", 10, 1)
        Me.txt社会保険料控除額の合計12 = 欄("txt社会保険料控除額の合計12", 11, 1)
        Me.txt源泉所得税1 = 欄("txt源泉所得税1", 0, 2)
        Me.txt源泉所得税2 = 欄("txt源泉所得税2", 1, 2)
        Me.txt源泉所得税3 = 欄("txt源泉所得税3", 2, 2)
        Me.txt源泉所得税4 = 欄("txt源泉所得税4", 3, 2)
        Me.txt源泉所得税5 = 欄("txt源泉所得税5", 4, 2)
        Me.txt源泉所得税6 = 欄("txt源泉所得税6", 5, 2)
        Me.txt源泉所得税7 = 欄("txt源泉所得税7", 6, 2)
        Me.txt源泉所得税8 = 欄("txt源泉所得税8", 7, 2)
        Me.txt源泉所得税9 = 欄("txt源泉所得税9", 8, 2)
        Me.txt源泉所得税10 = 欄("txt源泉所得税10", 9, 2)
        Me.txt源泉所得税11 = 欄("txt源泉所得税11", 10, 2)
        Me.txt源泉所得税12 = 欄("txt源泉所得税12", 11, 2)
        '
        '個人別給与一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 350)
        Me.Controls.Add(Me.txt氏名)
        Me.Controls.Add(Me.cmdFist)
        Me.Controls.Add(Me.cmdNext)
        Me.Name = "個人別給与一覧表"
        Me.Text = "個人別給与一覧表"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt氏名 As System.Windows.Forms.TextBox
    Friend WithEvents cmdFist As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents txt総支給額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額11 As System.Windows.Forms.TextBox
    Friend WithEvents txt総支給額12 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計1 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計2 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計3 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計4 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計5 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計6 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計7 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計8 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計9 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計10 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計11 As System.Windows.Forms.TextBox
    Friend WithEvents txt社会保険料控除額の合計12 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税1 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税2 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税3 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税4 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税5 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税6 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税7 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税8 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税9 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税10 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税11 As System.Windows.Forms.TextBox
    Friend WithEvents txt源泉所得税12 As System.Windows.Forms.TextBox
End Class
