Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 賞与計算関連
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents 賞与に対する源泉徴収税額の算出率の表DataGridView As System.Windows.Forms.DataGridView

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.給与計算DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.賞与に対する源泉徴収税額の算出率の表BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.賞与に対する源泉徴収税額の算出率の表TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.賞与に対する源泉徴収税額の算出率の表TableAdapter()
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt介護保険非該当健康保険料率 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料率 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料率 = New System.Windows.Forms.TextBox()
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.賞与に対する源泉徴収税額の算出率の表BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.賞与に対する源泉徴収税額の算出率の表DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '給与計算DBDataSet
        '
        Me.給与計算DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '賞与に対する源泉徴収税額の算出率の表BindingSource
        '
        Me.賞与に対する源泉徴収税額の算出率の表BindingSource.DataMember = "賞与に対する源泉徴収税額の算出率の表"
        Me.賞与に対する源泉徴収税額の算出率の表BindingSource.DataSource = Me.給与計算DBDataSet
        '
        '賞与に対する源泉徴収税額の算出率の表TableAdapter
        '
        Me.賞与に対する源泉徴収税額の算出率の表TableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "賞与に対する源泉徴収税額の算出率の表（千円）"
        '
        '賞与に対する源泉徴収税額の算出率の表DataGridView
        '
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.AllowUserToAddRows = False
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.AutoGenerateColumns = True
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.DataSource = Me.賞与に対する源泉徴収税額の算出率の表BindingSource
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.Location = New System.Drawing.Point(12, 30)
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.Name = "賞与に対する源泉徴収税額の算出率の表DataGridView"
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.RowTemplate.Height = 21
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.Size = New System.Drawing.Size(900, 480)
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 525)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "健康保険料率（介護保険非該当）％"
        '
        'txt介護保険非該当健康保険料率
        '
        Me.txt介護保険非該当健康保険料率.Location = New System.Drawing.Point(220, 522)
        Me.txt介護保険非該当健康保険料率.Name = "txt介護保険非該当健康保険料率"
        Me.txt介護保険非該当健康保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt介護保険非該当健康保険料率.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(310, 525)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "介護保険料率％"
        '
        'txt介護保険料率
        '
        Me.txt介護保険料率.Location = New System.Drawing.Point(420, 522)
        Me.txt介護保険料率.Name = "txt介護保険料率"
        Me.txt介護保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt介護保険料率.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(510, 525)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "厚生年金保険料率％"
        '
        'txt厚生年金保険料率
        '
        Me.txt厚生年金保険料率.Location = New System.Drawing.Point(640, 522)
        Me.txt厚生年金保険料率.Name = "txt厚生年金保険料率"
        Me.txt厚生年金保険料率.Size = New System.Drawing.Size(70, 19)
        Me.txt厚生年金保険料率.TabIndex = 3
        '
        '賞与計算関連
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 560)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.賞与に対する源泉徴収税額の算出率の表DataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt介護保険非該当健康保険料率)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt介護保険料率)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txt厚生年金保険料率)
        Me.Name = "賞与計算関連"
        Me.Text = "賞与計算関連"
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.賞与に対する源泉徴収税額の算出率の表BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.賞与に対する源泉徴収税額の算出率の表DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' 賞与一覧表などは、このフォームを開かずに算出率の表と保険料率を読むので、作成したときに読み込む。
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Fill loads the rate table into the dataset before the grid's BindingContext is set, so
        ' with AutoGenerateColumns the grid builds its columns and rows from the filled table.
        Me.賞与に対する源泉徴収税額の算出率の表TableAdapter.Fill(Me.給与計算DBDataSet.賞与に対する源泉徴収税額の算出率の表)
        '表示していなくても表の行を作るため
        Me.賞与に対する源泉徴収税額の算出率の表DataGridView.BindingContext = Me.BindingContext

        '保険料率を読み込む
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Only three rates are read here, not the 該当 health rate that 給与関連 also shows; with no row
        ' the three boxes stay empty.
        Dim da As New OleDbDataAdapter("SELECT 介護保険第2号被保険者非該当健康保険料率, 介護保険料率, 厚生年金保険料率 FROM 給与賞与年調関連", cn)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            txt介護保険非該当健康保険料率.Text = dt(0)("介護保険第2号被保険者非該当健康保険料率").ToString
            txt介護保険料率.Text = dt(0)("介護保険料率").ToString
            txt厚生年金保険料率.Text = dt(0)("厚生年金保険料率").ToString
        End If
    End Sub

End Class
