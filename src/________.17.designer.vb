Partial Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基本データ一覧表))
        Me.RectangleShape58.Size = New System.Drawing.Size(82, 21)
        Me.RectangleShape57.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape57.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape57.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape57.Location = New System.Drawing.Point(306, 176)
        Me.RectangleShape57.Name = "RectangleShape1"
        Me.RectangleShape57.Size = New System.Drawing.Size(82, 21)
        Me.RectangleShape56.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape56.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape56.Location = New System.Drawing.Point(306, 155)
        Me.RectangleShape56.Name = "RectangleShape1"
        Me.RectangleShape56.Size = New System.Drawing.Size(82, 21)
        Me.RectangleShape55.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape55.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape55.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape55.Location = New System.Drawing.Point(306, 134)
        Me.RectangleShape55.Name = "RectangleShape1"
        Me.RectangleShape55.Size = New System.Drawing.Size(82, 21)
        Me.RectangleShape54.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape54.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape54.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape54.Location = New System.Drawing.Point(306, 113)
        Me.RectangleShape54.Name = "RectangleShape1"
        Me.RectangleShape54.Size = New System.Drawing.Size(82, 21)
        Me.RectangleShape53.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape53.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape53.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape53.Location = New System.Drawing.Point(306, 72)
        Me.RectangleShape53.Name = "RectangleShape1"
        Me.RectangleShape53.Size = New System.Drawing.Size(82, 41)
        Me.RectangleShape25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape25.Location = New System.Drawing.Point(26, 449)
        Me.RectangleShape25.Name = "RectangleShape1"
        Me.RectangleShape25.Size = New System.Drawing.Size(276, 42)
        Me.RectangleShape24.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(110, 428)
        Me.RectangleShape24.Name = "RectangleShape1"
        Me.RectangleShape24.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(110, 407)
        Me.RectangleShape22.Name = "RectangleShape1"
        Me.RectangleShape22.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape21.Location = New System.Drawing.Point(110, 386)
        Me.RectangleShape21.Name = "RectangleShape1"
        Me.RectangleShape21.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(26, 302)
        Me.RectangleShape15.Name = "RectangleShape1"
        Me.RectangleShape15.Size = New System.Drawing.Size(84, 84)
        Me.RectangleShape19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape19.Location = New System.Drawing.Point(110, 344)
        Me.RectangleShape19.Name = "RectangleShape1"
        Me.RectangleShape19.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape18.Location = New System.Drawing.Point(110, 365)
        Me.RectangleShape18.Name = "RectangleShape1"
        Me.RectangleShape18.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape17.Location = New System.Drawing.Point(110, 302)
        Me.RectangleShape17.Name = "RectangleShape1"
        Me.RectangleShape17.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.Location = New System.Drawing.Point(110, 323)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.Location = New System.Drawing.Point(110, 260)
        Me.RectangleShape14.Name = "RectangleShape1"
        Me.RectangleShape14.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(110, 281)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(110, 239)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(110, 218)
        Me.RectangleShape9.Name = "RectangleShape1"
        Me.RectangleShape9.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(110, 176)
        Me.RectangleShape12.Name = "RectangleShape1"
        Me.RectangleShape12.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(110, 197)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(110, 155)
        Me.RectangleShape6.Name = "RectangleShape1"
        Me.RectangleShape6.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(110, 134)
        Me.RectangleShape5.Name = "RectangleShape1"
        Me.RectangleShape5.Size = New System.Drawing.Size(192, 21)
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(26, 113)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(84, 42)
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(110, 113)
        Me.RectangleShape3.Name = "RectangleShape1"
        Me.RectangleShape3.Size = New System.Drawing.Size(192, 21)
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(396, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(248, 32)
        Me.Panel3.TabIndex = 94
        '
        '給与計算DBDataSet
        '
        Me.給与計算DBDataSet.DataSetName = "給与計算DBDataSet"
        Me.給与計算DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource.DataSource = Me.給与計算DBDataSet
        '
        'サービス実施者TableAdapter
        '
        Me.サービス実施者TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        Me.TableAdapterManager.サービス実施者TableAdapter = Me.サービス実施者TableAdapter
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
        '基本データ一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1235, 607)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "基本データ一覧表"
        Me.Text = "基本データ一覧表"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
