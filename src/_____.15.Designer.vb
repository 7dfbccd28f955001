Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(賞与一覧表))
        '
        'RectangleShape49
        '
        Me.RectangleShape49.Size = New System.Drawing.Size(101, 108)
        '
        'RectangleShape45
        '
        Me.RectangleShape45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape45.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape45.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape45.Location = New System.Drawing.Point(14, 544)
        Me.RectangleShape45.Name = "RectangleShape2"
        Me.RectangleShape45.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape44
        '
        Me.RectangleShape44.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape44.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape44.Location = New System.Drawing.Point(115, 526)
        Me.RectangleShape44.Name = "RectangleShape2"
        Me.RectangleShape44.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape43
        '
        Me.RectangleShape43.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape43.Location = New System.Drawing.Point(115, 508)
        Me.RectangleShape43.Name = "RectangleShape2"
        Me.RectangleShape43.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape42
        '
        Me.RectangleShape42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape42.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape42.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape42.Location = New System.Drawing.Point(14, 490)
        Me.RectangleShape42.Name = "RectangleShape2"
        Me.RectangleShape42.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape41
        '
        Me.RectangleShape41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape41.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape41.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape41.Location = New System.Drawing.Point(115, 472)
        Me.RectangleShape41.Name = "RectangleShape2"
        Me.RectangleShape41.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape40
        '
        Me.RectangleShape40.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape40.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape40.Location = New System.Drawing.Point(115, 454)
        Me.RectangleShape40.Name = "RectangleShape2"
        Me.RectangleShape40.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape39
        '
        Me.RectangleShape39.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape39.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape39.Location = New System.Drawing.Point(115, 436)
        Me.RectangleShape39.Name = "RectangleShape2"
        Me.RectangleShape39.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape38
        '
        Me.RectangleShape38.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape38.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape38.Location = New System.Drawing.Point(115, 418)
        Me.RectangleShape38.Name = "RectangleShape2"
        Me.RectangleShape38.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape37
        '
        Me.RectangleShape37.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape37.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape37.Location = New System.Drawing.Point(115, 400)
        Me.RectangleShape37.Name = "RectangleShape2"
        Me.RectangleShape37.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape36.Location = New System.Drawing.Point(115, 382)
        Me.RectangleShape36.Name = "RectangleShape2"
        Me.RectangleShape36.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape35.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape35.Location = New System.Drawing.Point(14, 364)
        Me.RectangleShape35.Name = "RectangleShape2"
        Me.RectangleShape35.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape34.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape34.Location = New System.Drawing.Point(115, 346)
        Me.RectangleShape34.Name = "RectangleShape2"
        Me.RectangleShape34.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape33.Location = New System.Drawing.Point(115, 328)
        Me.RectangleShape33.Name = "RectangleShape2"
        Me.RectangleShape33.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape32.Location = New System.Drawing.Point(115, 310)
        Me.RectangleShape32.Name = "RectangleShape2"
        Me.RectangleShape32.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape31.Location = New System.Drawing.Point(115, 292)
        Me.RectangleShape31.Name = "RectangleShape2"
        Me.RectangleShape31.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape30.Location = New System.Drawing.Point(115, 274)
        Me.RectangleShape30.Name = "RectangleShape2"
        Me.RectangleShape30.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape29.Location = New System.Drawing.Point(115, 256)
        Me.RectangleShape29.Name = "RectangleShape2"
        Me.RectangleShape29.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(14, 238)
        Me.RectangleShape28.Name = "RectangleShape2"
        Me.RectangleShape28.Size = New System.Drawing.Size(289, 18)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(115, 220)
        Me.RectangleShape26.Name = "RectangleShape2"
        Me.RectangleShape26.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(115, 202)
        Me.RectangleShape24.Name = "RectangleShape2"
        Me.RectangleShape24.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.Location = New System.Drawing.Point(115, 184)
        Me.RectangleShape23.Name = "RectangleShape2"
        Me.RectangleShape23.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(115, 166)
        Me.RectangleShape22.Name = "RectangleShape2"
        Me.RectangleShape22.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(115, 148)
        Me.RectangleShape12.Name = "RectangleShape2"
        Me.RectangleShape12.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(115, 130)
        Me.RectangleShape7.Name = "RectangleShape2"
        Me.RectangleShape7.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(115, 112)
        Me.RectangleShape6.Name = "RectangleShape2"
        Me.RectangleShape6.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(115, 94)
        Me.RectangleShape5.Name = "RectangleShape2"
        Me.RectangleShape5.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(115, 76)
        Me.RectangleShape4.Name = "RectangleShape2"
        Me.RectangleShape4.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(115, 58)
        Me.RectangleShape3.Name = "RectangleShape2"
        Me.RectangleShape3.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(115, 40)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(188, 18)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(114, 11)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(189, 29)
        '
        '賞与TableAdapter
        '
        Me.賞与TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ZIPJISTableAdapter = Nothing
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
        Me.TableAdapterManager.賞与TableAdapter = Me.賞与TableAdapter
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
        'サービス実施者TableAdapter
        '
        Me.サービス実施者TableAdapter.ClearBeforeFill = True
        '
        '賞与一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1252, 638)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "賞与一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "賞与一覧表"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.賞与BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
