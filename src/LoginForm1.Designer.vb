<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm1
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoginForm1))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.UsernameTextBox = New System.Windows.Forms.TextBox
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet
        Me.LoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoginTableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.LoginTableAdapter
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(165, 193)
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(172, 68)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(220, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "ユーザー名(&U)"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(172, 111)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(220, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "パスワード(&P)"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.Location = New System.Drawing.Point(174, 88)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(220, 19)
        Me.UsernameTextBox.TabIndex = 1
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(174, 131)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(220, 19)
        Me.PasswordTextBox.TabIndex = 3
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(197, 161)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 23)
        Me.OK.TabIndex = 4
        Me.OK.Text = "OK(&O)"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(300, 161)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "キャンセル(&C)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(183, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(198, 38)
        Me.Panel2.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "個人情報漏洩防止のため、ログイン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "が必要です。"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(186, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(198, 38)
        Me.Panel1.TabIndex = 23
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoginBindingSource
        '
        Me.LoginBindingSource.DataSource = Me.給与計算体験版DBDataSet
        Me.LoginBindingSource.Position = 0
        '
        'LoginTableAdapter
        '
        Me.LoginTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.LoginTableAdapter = Nothing
        Me.TableAdapterManager.Sheet2__インポート_エラーTableAdapter = Nothing
        Me.TableAdapterManager.Switchboard_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.tblHolidays1TableAdapter = Nothing
        Me.TableAdapterManager.tblHolidaysTableAdapter = Nothing
        Me.TableAdapterManager.tblStaffTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderDetailsTableAdapter = Nothing
        Me.TableAdapterManager.tblWorkOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.zstblDeleteOrderTableAdapter = Nothing
        Me.TableAdapterManager.zstblPreloadFormsTableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者1TableAdapter = Nothing
        Me.TableAdapterManager.サービス実施者TableAdapter = Nothing
        Me.TableAdapterManager.メールアドレスTableAdapter = Nothing
        Me.TableAdapterManager.事業者登録TableAdapter = Nothing
        Me.TableAdapterManager.介護区分TableAdapter = Nothing
        Me.TableAdapterManager.介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.住宅借入金特別控除TableAdapter = Nothing
        Me.TableAdapterManager.保険料控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.健康保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表1TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表2TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表3TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表4TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表5TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表6TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表7TableAdapter = Nothing
        Me.TableAdapterManager.初任給基準表8TableAdapter = Nothing
        Me.TableAdapterManager.利用日TableAdapter = Nothing
        Me.TableAdapterManager.厚生年金保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.基本データTableAdapter = Nothing
        Me.TableAdapterManager.基本給設定見直しTableAdapter = Nothing
        Me.TableAdapterManager.大正年号TableAdapter = Nothing
        Me.TableAdapterManager.実施年月TableAdapter = Nothing
        Me.TableAdapterManager.居宅介護支援事業者TableAdapter = Nothing
        Me.TableAdapterManager.年末調整のための所得税額TableAdapter = Nothing
        Me.TableAdapterManager.年齢給TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除TableAdapter = Nothing
        Me.TableAdapterManager.扶養控除サブTableAdapter = Nothing
        Me.TableAdapterManager.明治年号TableAdapter = Nothing
        Me.TableAdapterManager.昭和年号TableAdapter = Nothing
        Me.TableAdapterManager.時間帯終了TableAdapter = Nothing
        Me.TableAdapterManager.時間帯開始TableAdapter = Nothing
        Me.TableAdapterManager.標準在級年数表TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収票TableAdapter = Nothing
        Me.TableAdapterManager.源泉徴収税額TableAdapter = Nothing
        Me.TableAdapterManager.管理者パスワードTableAdapter = Nothing
        Me.TableAdapterManager.給与TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表_月額表_TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得控除後の給与等の金額表TableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションATableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションBTableAdapter = Nothing
        Me.TableAdapterManager.給与賞与年調関連TableAdapter = Nothing
        Me.TableAdapterManager.編集対象TableAdapter = Nothing
        Me.TableAdapterManager.職種別職務グレード表TableAdapter = Nothing
        Me.TableAdapterManager.能力給TableAdapter = Nothing
        Me.TableAdapterManager.貼り付けエラーTableAdapter = Nothing
        Me.TableAdapterManager.資格TableAdapter = Nothing
        Me.TableAdapterManager.賞与TableAdapter = Nothing
        Me.TableAdapterManager.賞与に対する源泉徴収税額の算出率の表TableAdapter = Nothing
        Me.TableAdapterManager.賞与支給年月TableAdapter = Nothing
        Me.TableAdapterManager.過不足金額TableAdapter = Nothing
        Me.TableAdapterManager.郵便番号TableAdapter = Nothing
        Me.TableAdapterManager.都道府県別健康保険料率TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除申告書TableAdapter = Nothing
        Me.TableAdapterManager.配偶者特別控除額TableAdapter = Nothing
        Me.TableAdapterManager.集計表TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.非課税給与TableAdapter = Nothing
        '
        'LoginForm1
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(401, 192)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UsernameTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ログイン"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents LoginBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LoginTableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.LoginTableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager

End Class
