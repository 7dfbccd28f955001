Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(源泉徴収簿一覧))
        '
        'RectangleShape120
        '
        Me.RectangleShape120.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape120.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape120.Location = New System.Drawing.Point(625, 113)
        Me.RectangleShape120.Name = "RectangleShape1"
        Me.RectangleShape120.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape119
        '
        Me.RectangleShape119.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape119.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape119.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape119.Location = New System.Drawing.Point(625, 92)
        Me.RectangleShape119.Name = "RectangleShape1"
        Me.RectangleShape119.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape118
        '
        Me.RectangleShape118.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape118.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape118.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape118.Location = New System.Drawing.Point(625, 71)
        Me.RectangleShape118.Name = "RectangleShape1"
        Me.RectangleShape118.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape105
        '
        Me.RectangleShape105.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape105.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape105.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape105.Location = New System.Drawing.Point(543, 260)
        Me.RectangleShape105.Name = "RectangleShape1"
        Me.RectangleShape105.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape104
        '
        Me.RectangleShape104.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape104.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape104.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape104.Location = New System.Drawing.Point(543, 239)
        Me.RectangleShape104.Name = "RectangleShape1"
        Me.RectangleShape104.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape103
        '
        Me.RectangleShape103.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape103.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape103.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape103.Location = New System.Drawing.Point(543, 218)
        Me.RectangleShape103.Name = "RectangleShape1"
        Me.RectangleShape103.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape102
        '
        Me.RectangleShape102.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape102.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape102.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape102.Location = New System.Drawing.Point(543, 197)
        Me.RectangleShape102.Name = "RectangleShape1"
        Me.RectangleShape102.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape101
        '
        Me.RectangleShape101.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape101.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape101.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape101.Location = New System.Drawing.Point(543, 176)
        Me.RectangleShape101.Name = "RectangleShape1"
        Me.RectangleShape101.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape100
        '
        Me.RectangleShape100.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape100.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape100.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape100.Location = New System.Drawing.Point(543, 155)
        Me.RectangleShape100.Name = "RectangleShape1"
        Me.RectangleShape100.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape99
        '
        Me.RectangleShape99.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape99.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape99.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape99.Location = New System.Drawing.Point(543, 134)
        Me.RectangleShape99.Name = "RectangleShape1"
        Me.RectangleShape99.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape98
        '
        Me.RectangleShape98.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape98.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape98.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape98.Location = New System.Drawing.Point(543, 113)
        Me.RectangleShape98.Name = "RectangleShape1"
        Me.RectangleShape98.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape97
        '
        Me.RectangleShape97.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape97.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape97.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape97.Location = New System.Drawing.Point(543, 92)
        Me.RectangleShape97.Name = "RectangleShape1"
        Me.RectangleShape97.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape96
        '
        Me.RectangleShape96.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape96.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape96.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape96.Location = New System.Drawing.Point(543, 71)
        Me.RectangleShape96.Name = "RectangleShape1"
        Me.RectangleShape96.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape83
        '
        Me.RectangleShape83.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape83.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape83.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape83.Location = New System.Drawing.Point(461, 260)
        Me.RectangleShape83.Name = "RectangleShape1"
        Me.RectangleShape83.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape82
        '
        Me.RectangleShape82.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape82.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape82.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape82.Location = New System.Drawing.Point(461, 239)
        Me.RectangleShape82.Name = "RectangleShape1"
        Me.RectangleShape82.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape81
        '
        Me.RectangleShape81.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape81.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape81.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape81.Location = New System.Drawing.Point(461, 218)
        Me.RectangleShape81.Name = "RectangleShape1"
        Me.RectangleShape81.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape80
        '
        Me.RectangleShape80.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape80.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape80.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape80.Location = New System.Drawing.Point(461, 197)
        Me.RectangleShape80.Name = "RectangleShape1"
        Me.RectangleShape80.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape79
        '
        Me.RectangleShape79.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape79.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape79.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape79.Location = New System.Drawing.Point(461, 176)
        Me.RectangleShape79.Name = "RectangleShape1"
        Me.RectangleShape79.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape78
        '
        Me.RectangleShape78.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape78.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape78.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape78.Location = New System.Drawing.Point(461, 155)
        Me.RectangleShape78.Name = "RectangleShape1"
        Me.RectangleShape78.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape77
        '
        Me.RectangleShape77.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape77.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape77.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape77.Location = New System.Drawing.Point(461, 134)
        Me.RectangleShape77.Name = "RectangleShape1"
        Me.RectangleShape77.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape76
        '
        Me.RectangleShape76.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape76.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape76.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape76.Location = New System.Drawing.Point(461, 113)
        Me.RectangleShape76.Name = "RectangleShape1"
        Me.RectangleShape76.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape75
        '
        Me.RectangleShape75.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape75.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape75.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape75.Location = New System.Drawing.Point(461, 92)
        Me.RectangleShape75.Name = "RectangleShape1"
        Me.RectangleShape75.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape74
        '
        Me.RectangleShape74.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape74.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape74.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape74.Location = New System.Drawing.Point(461, 71)
        Me.RectangleShape74.Name = "RectangleShape1"
        Me.RectangleShape74.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape61
        '
        Me.RectangleShape61.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape61.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape61.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape61.Location = New System.Drawing.Point(379, 260)
        Me.RectangleShape61.Name = "RectangleShape1"
        Me.RectangleShape61.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape60
        '
        Me.RectangleShape60.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape60.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape60.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape60.Location = New System.Drawing.Point(379, 239)
        Me.RectangleShape60.Name = "RectangleShape1"
        Me.RectangleShape60.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape59.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape59.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape59.Location = New System.Drawing.Point(379, 218)
        Me.RectangleShape59.Name = "RectangleShape1"
        Me.RectangleShape59.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape58.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape58.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape58.Location = New System.Drawing.Point(379, 197)
        Me.RectangleShape58.Name = "RectangleShape1"
        Me.RectangleShape58.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape57
        '
        Me.RectangleShape57.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape57.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape57.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape57.Location = New System.Drawing.Point(379, 176)
        Me.RectangleShape57.Name = "RectangleShape1"
        Me.RectangleShape57.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape56
        '
        Me.RectangleShape56.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape56.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape56.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape56.Location = New System.Drawing.Point(379, 155)
        Me.RectangleShape56.Name = "RectangleShape1"
        Me.RectangleShape56.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape55
        '
        Me.RectangleShape55.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape55.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape55.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape55.Location = New System.Drawing.Point(379, 134)
        Me.RectangleShape55.Name = "RectangleShape1"
        Me.RectangleShape55.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape54
        '
        Me.RectangleShape54.BackColor = System.Drawing.SystemColors.Info
        Me.RectangleShape54.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape54.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape54.Location = New System.Drawing.Point(379, 113)
        Me.RectangleShape54.Name = "RectangleShape1"
        Me.RectangleShape54.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape53
        '
        Me.RectangleShape53.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape53.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape53.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape53.Location = New System.Drawing.Point(379, 92)
        Me.RectangleShape53.Name = "RectangleShape1"
        Me.RectangleShape53.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape52
        '
        Me.RectangleShape52.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape52.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape52.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape52.Location = New System.Drawing.Point(379, 71)
        Me.RectangleShape52.Name = "RectangleShape1"
        Me.RectangleShape52.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape14.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape14.Location = New System.Drawing.Point(27, 260)
        Me.RectangleShape14.Name = "RectangleShape1"
        Me.RectangleShape14.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(27, 239)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(27, 218)
        Me.RectangleShape9.Name = "RectangleShape1"
        Me.RectangleShape9.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(27, 176)
        Me.RectangleShape12.Name = "RectangleShape1"
        Me.RectangleShape12.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(27, 197)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(27, 155)
        Me.RectangleShape6.Name = "RectangleShape1"
        Me.RectangleShape6.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(27, 134)
        Me.RectangleShape5.Name = "RectangleShape1"
        Me.RectangleShape5.Size = New System.Drawing.Size(352, 21)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(27, 71)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(352, 63)
        '
        '源泉徴収票TableAdapter
        '
        Me.源泉徴収票TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.源泉徴収票TableAdapter = Me.源泉徴収票TableAdapter
        Me.TableAdapterManager.源泉徴収税額TableAdapter = Nothing
        Me.TableAdapterManager.管理者パスワードTableAdapter = Nothing
        Me.TableAdapterManager.給与TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表_月額表_TableAdapter = Nothing
        Me.TableAdapterManager.給与所得の源泉徴収税額表日額表TableAdapter = Nothing
        Me.TableAdapterManager.給与所得控除後の給与等の金額表TableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションATableAdapter = Nothing
        Me.TableAdapterManager.給与賞与シミュレーションBTableAdapter = Nothing
        Me.TableAdapterManager.給与賞与年調関連TableAdapter = Me.給与賞与年調関連TableAdapter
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
        '給与賞与年調関連TableAdapter
        '
        Me.給与賞与年調関連TableAdapter.ClearBeforeFill = True
        '
        '源泉徴収簿一覧
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1270, 803)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "源泉徴収簿一覧"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "源泉徴収簿一覧"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.源泉徴収票BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
