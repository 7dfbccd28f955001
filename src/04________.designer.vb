Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.RectangleShape135, Me.RectangleShape133, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape116, Me.RectangleShape516, Me.RectangleShape511, Me.RectangleShape509, Me.RectangleShape504, Me.RectangleShape503, Me.RectangleShape502, Me.RectangleShape497, Me.RectangleShape495, Me.RectangleShape490, Me.RectangleShape488, Me.RectangleShape483, Me.RectangleShape482, Me.RectangleShape481, Me.RectangleShape476, Me.RectangleShape474, Me.RectangleShape469, Me.RectangleShape468, Me.RectangleShape467, Me.RectangleShape462, Me.RectangleShape460, Me.RectangleShape455, Me.RectangleShape453, Me.RectangleShape448, Me.RectangleShape447, Me.RectangleShape446, Me.RectangleShape438, Me.RectangleShape437, Me.RectangleShape435, Me.RectangleShape434, Me.RectangleShape433, Me.RectangleShape431, Me.RectangleShape430, Me.RectangleShape429, Me.RectangleShape427, Me.RectangleShape426, Me.RectangleShape425, Me.RectangleShape423, Me.RectangleShape422, Me.RectangleShape421, Me.RectangleShape419, Me.RectangleShape418, Me.RectangleShape417, Me.RectangleShape415, Me.RectangleShape414, Me.RectangleShape413, Me.RectangleShape411, Me.RectangleShape410, Me.RectangleShape409, Me.RectangleShape407, Me.RectangleShape406, Me.RectangleShape405, Me.RectangleShape403, Me.RectangleShape402, Me.RectangleShape401, Me.RectangleShape399, Me.RectangleShape394, Me.RectangleShape393, Me.RectangleShape392, Me.RectangleShape391, Me.RectangleShape390, Me.RectangleShape389, Me.RectangleShape388, Me.RectangleShape387, Me.RectangleShape386, Me.RectangleShape385, Me.RectangleShape384, Me.RectangleShape383, Me.RectangleShape382, Me.RectangleShape381, Me.RectangleShape380, Me.RectangleShape379, Me.RectangleShape378, Me.RectangleShape377, Me.RectangleShape376, Me.RectangleShape375, Me.RectangleShape374, Me.RectangleShape373, Me.RectangleShape372, Me.RectangleShape371, Me.RectangleShape370, Me.RectangleShape369, Me.RectangleShape368, Me.RectangleShape367, Me.RectangleShape366, Me.RectangleShape365, Me.RectangleShape364, Me.RectangleShape363, Me.RectangleShape362, Me.RectangleShape361, Me.RectangleShape360, Me.RectangleShape359, Me.RectangleShape358, Me.RectangleShape357, Me.RectangleShape356, Me.RectangleShape355, Me.RectangleShape354, Me.RectangleShape353, Me.RectangleShape352, Me.RectangleShape351, Me.RectangleShape350, Me.RectangleShape349, Me.RectangleShape348, Me.RectangleShape347, Me.RectangleShape346, Me.RectangleShape345, Me.RectangleShape344, Me.RectangleShape343, Me.RectangleShape342, Me.RectangleShape341, Me.RectangleShape340, Me.RectangleShape339, Me.RectangleShape338, Me.RectangleShape337, Me.RectangleShape336, Me.RectangleShape335, Me.RectangleShape334, Me.RectangleShape333, Me.RectangleShape332, Me.RectangleShape331, Me.RectangleShape330, Me.RectangleShape329, Me.RectangleShape328, Me.RectangleShape327, Me.RectangleShape326, Me.RectangleShape325, Me.RectangleShape324, Me.RectangleShape322, Me.RectangleShape321, Me.RectangleShape318, Me.RectangleShape316, Me.RectangleShape315, Me.RectangleShape314, Me.RectangleShape313, Me.RectangleShape311, Me.RectangleShape310, Me.RectangleShape309, Me.RectangleShape308, Me.RectangleShape306, Me.RectangleShape305, Me.RectangleShape304, Me.RectangleShape303, Me.RectangleShape301, Me.RectangleShape300, Me.RectangleShape299, Me.RectangleShape298, Me.RectangleShape296, Me.RectangleShape295, Me.RectangleShape294, Me.RectangleShape293, Me.RectangleShape291, Me.RectangleShape290, Me.RectangleShape289, Me.RectangleShape288, Me.RectangleShape286, Me.RectangleShape285, Me.RectangleShape284, Me.RectangleShape283, Me.RectangleShape281, Me.RectangleShape280, Me.RectangleShape279, Me.RectangleShape278, Me.RectangleShape276, Me.RectangleShape275, Me.RectangleShape274, Me.RectangleShape273, Me.RectangleShape271, Me.RectangleShape270, Me.RectangleShape269, Me.RectangleShape268, Me.RectangleShape266, Me.RectangleShape265, Me.RectangleShape264, Me.RectangleShape263, Me.RectangleShape262, Me.RectangleShape261, Me.RectangleShape249, Me.RectangleShape247, Me.RectangleShape245, Me.RectangleShape244, Me.RectangleShape242, Me.RectangleShape240, Me.RectangleShape238, Me.RectangleShape227, Me.RectangleShape225, Me.RectangleShape223, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape218, Me.RectangleShape216, Me.RectangleShape204, Me.RectangleShape203, Me.RectangleShape201, Me.RectangleShape199, Me.RectangleShape197, Me.RectangleShape196, Me.RectangleShape194, Me.RectangleShape182, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape177, Me.RectangleShape175, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape160, Me.RectangleShape158, Me.RectangleShape156, Me.RectangleShape155, Me.RectangleShape153, Me.RectangleShape151, Me.RectangleShape139, Me.RectangleShape138, Me.RectangleShape136, Me.RectangleShape134, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape128, Me.RectangleShape117, Me.RectangleShape115, Me.RectangleShape114, Me.RectangleShape113, Me.RectangleShape112, Me.RectangleShape111, Me.RectangleShape110, Me.RectangleShape109, Me.RectangleShape108, Me.RectangleShape107, Me.RectangleShape106, Me.RectangleShape95, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape73, Me.RectangleShape72, Me.RectangleShape71, Me.RectangleShape70, Me.RectangleShape69, Me.RectangleShape68, Me.RectangleShape67, Me.RectangleShape66, Me.RectangleShape65, Me.RectangleShape64, Me.RectangleShape63, Me.RectangleShape62, Me.RectangleShape51, Me.RectangleShape50, Me.RectangleShape49, Me.RectangleShape48, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape20, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape15, Me.RectangleShape13, Me.RectangleShape11, Me.RectangleShape7, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape259, Me.RectangleShape258, Me.RectangleShape257, Me.RectangleShape256, Me.RectangleShape255, Me.RectangleShape254, Me.RectangleShape253, Me.RectangleShape252, Me.RectangleShape251, Me.RectangleShape250, Me.RectangleShape237, Me.RectangleShape236, Me.RectangleShape235, Me.RectangleShape234, Me.RectangleShape233, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape228, Me.RectangleShape215, Me.RectangleShape214, Me.RectangleShape213, Me.RectangleShape212, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape208, Me.RectangleShape207, Me.RectangleShape206, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape184, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape169, Me.RectangleShape168, Me.RectangleShape167, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape163, Me.RectangleShape162, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape140, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape124, Me.RectangleShape123, Me.RectangleShape122, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape118, Me.RectangleShape105, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape96, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape79, Me.RectangleShape78, Me.RectangleShape77, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape61, Me.RectangleShape60, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape52, Me.RectangleShape14, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape12, Me.RectangleShape8, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape1})
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Size = New System.Drawing.Size(1210, 1041)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape7.Name = "LineShape1"
        Me.LineShape7.X1 = 97
        Me.LineShape7.X2 = 342
        Me.LineShape7.Y1 = 827
        Me.LineShape7.Y2 = 827
        '
        'LineShape6
        '
        Me.LineShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 97
        Me.LineShape6.X2 = 342
        Me.LineShape6.Y1 = 785
        Me.LineShape6.Y2 = 785
        '
        'LineShape5
        '
        Me.LineShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape5.Name = "LineShape4"
        Me.LineShape5.X1 = 342
        Me.LineShape5.X2 = 342
        Me.LineShape5.Y1 = 764
        Me.LineShape5.Y2 = 847
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 342
        Me.LineShape4.X2 = 342
        Me.LineShape4.Y1 = 668
        Me.LineShape4.Y2 = 751
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 343
        Me.LineShape3.X2 = 343
        Me.LineShape3.Y1 = 135
        Me.LineShape3.Y2 = 658
        '
        'LineShape2
        '
        Me.LineShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 96
        Me.LineShape2.X2 = 342
        Me.LineShape2.Y1 = 731
        Me.LineShape2.Y2 = 731
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 97
        Me.LineShape1.X2 = 342
        Me.LineShape1.Y1 = 689
        Me.LineShape1.Y2 = 689
        '
        'RectangleShape135
        '
        Me.RectangleShape135.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape135.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape135.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape135.Location = New System.Drawing.Point(26, 806)
        Me.RectangleShape135.Name = "RectangleShape1"
        Me.RectangleShape135.Size = New System.Drawing.Size(72, 42)
        '
        'RectangleShape133
        '
        Me.RectangleShape133.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape133.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape133.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape133.Location = New System.Drawing.Point(26, 764)
        Me.RectangleShape133.Name = "RectangleShape1"
        Me.RectangleShape133.Size = New System.Drawing.Size(71, 42)
        '
        'RectangleShape130
        '
        Me.RectangleShape130.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape130.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape130.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape130.Location = New System.Drawing.Point(26, 710)
        Me.RectangleShape130.Name = "RectangleShape1"
        Me.RectangleShape130.Size = New System.Drawing.Size(72, 42)
        '
        'RectangleShape129
        '
        Me.RectangleShape129.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape129.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape129.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape129.Location = New System.Drawing.Point(26, 668)
        Me.RectangleShape129.Name = "RectangleShape1"
        Me.RectangleShape129.Size = New System.Drawing.Size(72, 42)
        '
        'RectangleShape116
        '
        Me.RectangleShape116.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape116.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape116.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape116.Location = New System.Drawing.Point(27, 281)
        Me.RectangleShape116.Name = "RectangleShape1"
        Me.RectangleShape116.Size = New System.Drawing.Size(72, 42)
        '
        'RectangleShape516
        '
        Me.RectangleShape516.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape516.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape516.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape516.Location = New System.Drawing.Point(28, 281)
        Me.RectangleShape516.Name = "RectangleShape1"
        Me.RectangleShape516.Size = New System.Drawing.Size(71, 42)
        '
        'RectangleShape511
        '
        Me.RectangleShape511.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape511.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape511.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape511.Location = New System.Drawing.Point(1117, 969)
        Me.RectangleShape511.Name = "RectangleShape1"
        Me.RectangleShape511.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape509
        '
        Me.RectangleShape509.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape509.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape509.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape509.Location = New System.Drawing.Point(1117, 927)
        Me.RectangleShape509.Name = "RectangleShape1"
        Me.RectangleShape509.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape504
        '
        Me.RectangleShape504.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape504.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape504.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape504.Location = New System.Drawing.Point(1035, 969)
        Me.RectangleShape504.Name = "RectangleShape1"
        Me.RectangleShape504.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape503
        '
        Me.RectangleShape503.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape503.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape503.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape503.Location = New System.Drawing.Point(1035, 948)
        Me.RectangleShape503.Name = "RectangleShape1"
        Me.RectangleShape503.Size = New System.Drawing.Size(164, 21)
        '
        'RectangleShape502
        '
        Me.RectangleShape502.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape502.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape502.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape502.Location = New System.Drawing.Point(1035, 927)
        Me.RectangleShape502.Name = "RectangleShape1"
        Me.RectangleShape502.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape497
        '
        Me.RectangleShape497.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape497.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape497.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape497.Location = New System.Drawing.Point(953, 969)
        Me.RectangleShape497.Name = "RectangleShape1"
        Me.RectangleShape497.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape495
        '
        Me.RectangleShape495.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape495.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape495.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape495.Location = New System.Drawing.Point(953, 927)
        Me.RectangleShape495.Name = "RectangleShape1"
        Me.RectangleShape495.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape490
        '
        Me.RectangleShape490.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape490.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape490.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape490.Location = New System.Drawing.Point(871, 969)
        Me.RectangleShape490.Name = "RectangleShape1"
        Me.RectangleShape490.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape488
        '
        Me.RectangleShape488.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape488.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape488.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape488.Location = New System.Drawing.Point(871, 927)
        Me.RectangleShape488.Name = "RectangleShape1"
        Me.RectangleShape488.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape483
        '
        Me.RectangleShape483.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape483.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape483.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape483.Location = New System.Drawing.Point(789, 969)
        Me.RectangleShape483.Name = "RectangleShape1"
        Me.RectangleShape483.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape482
        '
        Me.RectangleShape482.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape482.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape482.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape482.Location = New System.Drawing.Point(789, 948)
        Me.RectangleShape482.Name = "RectangleShape1"
        Me.RectangleShape482.Size = New System.Drawing.Size(246, 21)
        '
        'RectangleShape481
        '
        Me.RectangleShape481.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape481.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape481.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape481.Location = New System.Drawing.Point(789, 927)
        Me.RectangleShape481.Name = "RectangleShape1"
        Me.RectangleShape481.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape476
        '
        Me.RectangleShape476.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape476.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape476.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape476.Location = New System.Drawing.Point(707, 969)
        Me.RectangleShape476.Name = "RectangleShape1"
        Me.RectangleShape476.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape474
        '
        Me.RectangleShape474.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape474.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape474.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape474.Location = New System.Drawing.Point(707, 927)
        Me.RectangleShape474.Name = "RectangleShape1"
        Me.RectangleShape474.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape469
        '
        Me.RectangleShape469.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape469.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape469.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape469.Location = New System.Drawing.Point(625, 969)
        Me.RectangleShape469.Name = "RectangleShape1"
        Me.RectangleShape469.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape468
        '
        Me.RectangleShape468.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape468.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape468.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape468.Location = New System.Drawing.Point(625, 948)
        Me.RectangleShape468.Name = "RectangleShape1"
        Me.RectangleShape468.Size = New System.Drawing.Size(164, 21)
        '
        'RectangleShape467
        '
        Me.RectangleShape467.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape467.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape467.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape467.Location = New System.Drawing.Point(625, 927)
        Me.RectangleShape467.Name = "RectangleShape1"
        Me.RectangleShape467.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape462
        '
        Me.RectangleShape462.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape462.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape462.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape462.Location = New System.Drawing.Point(543, 969)
        Me.RectangleShape462.Name = "RectangleShape1"
        Me.RectangleShape462.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape460
        '
        Me.RectangleShape460.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape460.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape460.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape460.Location = New System.Drawing.Point(543, 927)
        Me.RectangleShape460.Name = "RectangleShape1"
        Me.RectangleShape460.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape455
        '
        Me.RectangleShape455.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape455.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape455.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape455.Location = New System.Drawing.Point(461, 969)
        Me.RectangleShape455.Name = "RectangleShape1"
        Me.RectangleShape455.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape453
        '
        Me.RectangleShape453.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape453.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape453.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape453.Location = New System.Drawing.Point(461, 927)
        Me.RectangleShape453.Name = "RectangleShape1"
        Me.RectangleShape453.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape448
        '
        Me.RectangleShape448.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape448.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape448.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape448.Location = New System.Drawing.Point(379, 969)
        Me.RectangleShape448.Name = "RectangleShape1"
        Me.RectangleShape448.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape447
        '
        Me.RectangleShape447.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape447.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape447.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape447.Location = New System.Drawing.Point(379, 948)
        Me.RectangleShape447.Name = "RectangleShape1"
        Me.RectangleShape447.Size = New System.Drawing.Size(246, 21)
        '
        'RectangleShape446
        '
        Me.RectangleShape446.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape446.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape446.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape446.Location = New System.Drawing.Point(379, 927)
        Me.RectangleShape446.Name = "RectangleShape1"
        Me.RectangleShape446.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape438
        '
        Me.RectangleShape438.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape438.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape438.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape438.Location = New System.Drawing.Point(1117, 906)
        Me.RectangleShape438.Name = "RectangleShape1"
        Me.RectangleShape438.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape437
        '
        Me.RectangleShape437.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape437.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape437.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape437.Location = New System.Drawing.Point(1117, 885)
        Me.RectangleShape437.Name = "RectangleShape1"
        Me.RectangleShape437.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape435
        '
        Me.RectangleShape435.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape435.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape435.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape435.Location = New System.Drawing.Point(1117, 827)
        Me.RectangleShape435.Name = "RectangleShape1"
        Me.RectangleShape435.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape434
        '
        Me.RectangleShape434.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape434.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape434.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape434.Location = New System.Drawing.Point(1035, 906)
        Me.RectangleShape434.Name = "RectangleShape1"
        Me.RectangleShape434.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape433
        '
        Me.RectangleShape433.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape433.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape433.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape433.Location = New System.Drawing.Point(1035, 885)
        Me.RectangleShape433.Name = "RectangleShape1"
        Me.RectangleShape433.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape431
        '
        Me.RectangleShape431.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape431.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape431.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape431.Location = New System.Drawing.Point(1035, 827)
        Me.RectangleShape431.Name = "RectangleShape1"
        Me.RectangleShape431.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape430
        '
        Me.RectangleShape430.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape430.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape430.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape430.Location = New System.Drawing.Point(953, 906)
        Me.RectangleShape430.Name = "RectangleShape1"
        Me.RectangleShape430.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape429
        '
        Me.RectangleShape429.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape429.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape429.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape429.Location = New System.Drawing.Point(953, 885)
        Me.RectangleShape429.Name = "RectangleShape1"
        Me.RectangleShape429.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape427
        '
        Me.RectangleShape427.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape427.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape427.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape427.Location = New System.Drawing.Point(953, 827)
        Me.RectangleShape427.Name = "RectangleShape1"
        Me.RectangleShape427.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape426
        '
        Me.RectangleShape426.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape426.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape426.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape426.Location = New System.Drawing.Point(871, 906)
        Me.RectangleShape426.Name = "RectangleShape1"
        Me.RectangleShape426.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape425
        '
        Me.RectangleShape425.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape425.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape425.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape425.Location = New System.Drawing.Point(871, 885)
        Me.RectangleShape425.Name = "RectangleShape1"
        Me.RectangleShape425.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape423
        '
        Me.RectangleShape423.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape423.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape423.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape423.Location = New System.Drawing.Point(871, 827)
        Me.RectangleShape423.Name = "RectangleShape1"
        Me.RectangleShape423.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape422
        '
        Me.RectangleShape422.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape422.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape422.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape422.Location = New System.Drawing.Point(789, 906)
        Me.RectangleShape422.Name = "RectangleShape1"
        Me.RectangleShape422.Size = New System.Drawing.Size(82, 21)
        '
        'RectangleShape421
        '
        Me.RectangleShape421.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape421.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape421.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape421.Location = New System.Drawing.Point(789, 885)
        Me.RectangleShape421.Name = "RectangleShape1"
        Me.RectangleShape421.Size = New System.Drawing.Size(82, 21)
    End Sub

End Class
