Partial Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(配偶者特別控除の申告書))
        Me.RectangleShape47.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape47.Location = New System.Drawing.Point(521, 417)
        Me.RectangleShape47.Name = "RectangleShape1"
        Me.RectangleShape47.Size = New System.Drawing.Size(219, 40)
        Me.RectangleShape46.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape46.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape46.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape46.Location = New System.Drawing.Point(521, 373)
        Me.RectangleShape46.Name = "RectangleShape1"
        Me.RectangleShape46.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape45.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape45.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape45.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape45.Location = New System.Drawing.Point(521, 351)
        Me.RectangleShape45.Name = "RectangleShape1"
        Me.RectangleShape45.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape44.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape44.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape44.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape44.Location = New System.Drawing.Point(521, 329)
        Me.RectangleShape44.Name = "RectangleShape1"
        Me.RectangleShape44.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape43.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape43.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape43.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape43.Location = New System.Drawing.Point(521, 307)
        Me.RectangleShape43.Name = "RectangleShape1"
        Me.RectangleShape43.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape42.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape42.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape42.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape42.Location = New System.Drawing.Point(521, 285)
        Me.RectangleShape42.Name = "RectangleShape1"
        Me.RectangleShape42.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape41.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape41.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape41.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape41.Location = New System.Drawing.Point(521, 263)
        Me.RectangleShape41.Name = "RectangleShape1"
        Me.RectangleShape41.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape40.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape40.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape40.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape40.Location = New System.Drawing.Point(521, 241)
        Me.RectangleShape40.Name = "RectangleShape1"
        Me.RectangleShape40.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape39.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape39.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape39.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape39.Location = New System.Drawing.Point(521, 219)
        Me.RectangleShape39.Name = "RectangleShape1"
        Me.RectangleShape39.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape38.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape38.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape38.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape38.Location = New System.Drawing.Point(521, 197)
        Me.RectangleShape38.Name = "RectangleShape1"
        Me.RectangleShape38.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape37.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape37.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape37.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape37.Location = New System.Drawing.Point(521, 175)
        Me.RectangleShape37.Name = "RectangleShape1"
        Me.RectangleShape37.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape36.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape36.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape36.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape36.Location = New System.Drawing.Point(521, 153)
        Me.RectangleShape36.Name = "RectangleShape1"
        Me.RectangleShape36.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape35.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape35.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape35.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape35.Location = New System.Drawing.Point(521, 131)
        Me.RectangleShape35.Name = "RectangleShape1"
        Me.RectangleShape35.Size = New System.Drawing.Size(219, 22)
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 486
        Me.LineShape5.X2 = 486
        Me.LineShape5.Y1 = 132
        Me.LineShape5.Y2 = 153
        Me.RectangleShape34.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape34.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape34.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape34.Location = New System.Drawing.Point(447, 351)
        Me.RectangleShape34.Name = "RectangleShape1"
        Me.RectangleShape34.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape33.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape33.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape33.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape33.Location = New System.Drawing.Point(447, 329)
        Me.RectangleShape33.Name = "RectangleShape1"
        Me.RectangleShape33.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape32.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape32.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape32.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape32.Location = New System.Drawing.Point(447, 307)
        Me.RectangleShape32.Name = "RectangleShape1"
        Me.RectangleShape32.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape31.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape31.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape31.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape31.Location = New System.Drawing.Point(447, 285)
        Me.RectangleShape31.Name = "RectangleShape1"
        Me.RectangleShape31.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape30.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape30.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape30.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape30.Location = New System.Drawing.Point(447, 263)
        Me.RectangleShape30.Name = "RectangleShape1"
        Me.RectangleShape30.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape29.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape29.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape29.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape29.Location = New System.Drawing.Point(447, 241)
        Me.RectangleShape29.Name = "RectangleShape1"
        Me.RectangleShape29.Size = New System.Drawing.Size(74, 22)
        Me.RectangleShape28.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape28.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape28.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape28.Location = New System.Drawing.Point(447, 219)
        Me.RectangleShape28.Name = "RectangleShape1"
        Me.RectangleShape28.Size = New System.Drawing.Size(74, 22)
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 447
        Me.LineShape6.X2 = 447
        Me.LineShape6.Y1 = 219
        Me.LineShape6.Y2 = 416
        Me.RectangleShape27.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape27.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape27.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape27.Location = New System.Drawing.Point(302, 395)
        Me.RectangleShape27.Name = "RectangleShape1"
        Me.RectangleShape27.Size = New System.Drawing.Size(219, 22)
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape1"
        Me.LineShape4.X1 = 260
        Me.LineShape4.X2 = 260
        Me.LineShape4.Y1 = 220
        Me.LineShape4.Y2 = 417
        Me.RectangleShape26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape26.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape26.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape26.Location = New System.Drawing.Point(23, 395)
        Me.RectangleShape26.Name = "RectangleShape1"
        Me.RectangleShape26.Size = New System.Drawing.Size(279, 22)
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape1"
        Me.LineShape3.X1 = 447
        Me.LineShape3.X2 = 447
        Me.LineShape3.Y1 = 197
        Me.LineShape3.Y2 = 394
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 376
        Me.LineShape2.X2 = 376
        Me.LineShape2.Y1 = 197
        Me.LineShape2.Y2 = 373
        Me.RectangleShape25.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape25.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape25.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape25.Location = New System.Drawing.Point(302, 417)
        Me.RectangleShape25.Name = "RectangleShape1"
        Me.RectangleShape25.Size = New System.Drawing.Size(219, 40)
        Me.RectangleShape24.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape24.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape24.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape24.Location = New System.Drawing.Point(302, 373)
        Me.RectangleShape24.Name = "RectangleShape1"
        Me.RectangleShape24.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape23.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape23.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape23.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape23.Location = New System.Drawing.Point(302, 351)
        Me.RectangleShape23.Name = "RectangleShape1"
        Me.RectangleShape23.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape22.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape22.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape22.Location = New System.Drawing.Point(302, 329)
        Me.RectangleShape22.Name = "RectangleShape1"
        Me.RectangleShape22.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape21.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape21.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape21.Location = New System.Drawing.Point(302, 307)
        Me.RectangleShape21.Name = "RectangleShape1"
        Me.RectangleShape21.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape20.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape20.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape20.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape20.Location = New System.Drawing.Point(302, 285)
        Me.RectangleShape20.Name = "RectangleShape1"
        Me.RectangleShape20.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape19.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape19.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape19.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape19.Location = New System.Drawing.Point(302, 263)
        Me.RectangleShape19.Name = "RectangleShape1"
        Me.RectangleShape19.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape18.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape18.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape18.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape18.Location = New System.Drawing.Point(302, 241)
        Me.RectangleShape18.Name = "RectangleShape1"
        Me.RectangleShape18.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape17.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape17.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape17.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape17.Location = New System.Drawing.Point(302, 219)
        Me.RectangleShape17.Name = "RectangleShape1"
        Me.RectangleShape17.Size = New System.Drawing.Size(145, 22)
        Me.RectangleShape16.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape16.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape16.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape16.Location = New System.Drawing.Point(302, 197)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape15.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape15.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape15.Location = New System.Drawing.Point(302, 175)
        Me.RectangleShape15.Name = "RectangleShape1"
        Me.RectangleShape15.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.Location = New System.Drawing.Point(302, 153)
        Me.RectangleShape14.Name = "RectangleShape1"
        Me.RectangleShape14.Size = New System.Drawing.Size(219, 22)
        Me.RectangleShape13.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape13.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape13.Location = New System.Drawing.Point(302, 131)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(219, 22)
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 260
        Me.LineShape1.X2 = 260
        Me.LineShape1.Y1 = 198
        Me.LineShape1.Y2 = 395
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(117, 483)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(111, 12)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "給与所得者の配偶者"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(117, 508)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(141, 12)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "特別控除申告書データ入力"
        '
        '配偶者特別控除申告書TableAdapter
        '
        Me.配偶者特別控除申告書TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.配偶者特別控除申告書TableAdapter = Me.配偶者特別控除申告書TableAdapter
        Me.TableAdapterManager.配偶者特別控除額TableAdapter = Nothing
        Me.TableAdapterManager.集計表TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料率TableAdapter = Nothing
        Me.TableAdapterManager.雇用保険料額表TableAdapter = Nothing
        Me.TableAdapterManager.非課税給与TableAdapter = Nothing
        '
        '配偶者特別控除の申告書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1417, 503)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "配偶者特別控除の申告書"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "配偶者特別控除の申告書"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.配偶者特別控除申告書BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
