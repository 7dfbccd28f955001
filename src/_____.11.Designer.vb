Partial Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape547, Me.RectangleShape546, Me.RectangleShape545, Me.RectangleShape544, Me.RectangleShape543, Me.RectangleShape542, Me.RectangleShape541, Me.RectangleShape540, Me.RectangleShape539, Me.RectangleShape538, Me.RectangleShape537, Me.RectangleShape536, Me.RectangleShape535, Me.RectangleShape534, Me.RectangleShape533, Me.RectangleShape532, Me.RectangleShape531, Me.RectangleShape530, Me.RectangleShape528, Me.RectangleShape526, Me.RectangleShape525, Me.RectangleShape524, Me.RectangleShape514, Me.RectangleShape509, Me.RectangleShape508, Me.RectangleShape507, Me.RectangleShape506, Me.RectangleShape505, Me.RectangleShape504, Me.RectangleShape503, Me.RectangleShape502, Me.RectangleShape501, Me.RectangleShape500, Me.RectangleShape499, Me.RectangleShape498, Me.RectangleShape497, Me.RectangleShape496, Me.RectangleShape495, Me.RectangleShape494, Me.RectangleShape493, Me.RectangleShape492, Me.RectangleShape491, Me.RectangleShape490, Me.RectangleShape489, Me.RectangleShape488, Me.RectangleShape487, Me.RectangleShape486, Me.RectangleShape485, Me.RectangleShape483, Me.RectangleShape481, Me.RectangleShape480, Me.RectangleShape479, Me.RectangleShape469, Me.RectangleShape464, Me.RectangleShape463, Me.RectangleShape462, Me.RectangleShape461, Me.RectangleShape460, Me.RectangleShape459, Me.RectangleShape458, Me.RectangleShape457, Me.RectangleShape456, Me.RectangleShape455, Me.RectangleShape454, Me.RectangleShape453, Me.RectangleShape452, Me.RectangleShape451, Me.RectangleShape450, Me.RectangleShape449, Me.RectangleShape448, Me.RectangleShape447, Me.RectangleShape446, Me.RectangleShape445, Me.RectangleShape444, Me.RectangleShape443, Me.RectangleShape442, Me.RectangleShape441, Me.RectangleShape440, Me.RectangleShape438, Me.RectangleShape436, Me.RectangleShape435, Me.RectangleShape434, Me.RectangleShape424, Me.RectangleShape419, Me.RectangleShape418, Me.RectangleShape417, Me.RectangleShape416, Me.RectangleShape415, Me.RectangleShape414, Me.RectangleShape413, Me.RectangleShape412, Me.RectangleShape411, Me.RectangleShape410, Me.RectangleShape409, Me.RectangleShape408, Me.RectangleShape407, Me.RectangleShape406, Me.RectangleShape405, Me.RectangleShape404, Me.RectangleShape403, Me.RectangleShape402, Me.RectangleShape401, Me.RectangleShape400, Me.RectangleShape399, Me.RectangleShape398, Me.RectangleShape397, Me.RectangleShape396, Me.RectangleShape395, Me.RectangleShape393, Me.RectangleShape391, Me.RectangleShape390, Me.RectangleShape389, Me.RectangleShape379, Me.RectangleShape374, Me.RectangleShape373, Me.RectangleShape372, Me.RectangleShape371, Me.RectangleShape370, Me.RectangleShape369, Me.RectangleShape368, Me.RectangleShape367, Me.RectangleShape366, Me.RectangleShape365, Me.RectangleShape364, Me.RectangleShape363, Me.RectangleShape362, Me.RectangleShape361, Me.RectangleShape360, Me.RectangleShape359, Me.RectangleShape358, Me.RectangleShape357, Me.RectangleShape356, Me.RectangleShape355, Me.RectangleShape354, Me.RectangleShape353, Me.RectangleShape352, Me.RectangleShape351, Me.RectangleShape350, Me.RectangleShape348, Me.RectangleShape346, Me.RectangleShape345, Me.RectangleShape344, Me.RectangleShape334, Me.RectangleShape329, Me.RectangleShape328, Me.RectangleShape327, Me.RectangleShape326, Me.RectangleShape325, Me.RectangleShape324, Me.RectangleShape323, Me.RectangleShape322, Me.RectangleShape321, Me.RectangleShape320, Me.RectangleShape319, Me.RectangleShape318, Me.RectangleShape317, Me.RectangleShape316, Me.RectangleShape315, Me.RectangleShape314, Me.RectangleShape313, Me.RectangleShape312, Me.RectangleShape311, Me.RectangleShape310, Me.RectangleShape309, Me.RectangleShape308, Me.RectangleShape307, Me.RectangleShape306, Me.RectangleShape305, Me.RectangleShape303, Me.RectangleShape301, Me.RectangleShape300, Me.RectangleShape299, Me.RectangleShape289, Me.RectangleShape284, Me.RectangleShape283, Me.RectangleShape282, Me.RectangleShape281, Me.RectangleShape280, Me.RectangleShape279, Me.RectangleShape278, Me.RectangleShape277, Me.RectangleShape276, Me.RectangleShape275, Me.RectangleShape274, Me.RectangleShape273, Me.RectangleShape272, Me.RectangleShape271, Me.RectangleShape270, Me.RectangleShape269, Me.RectangleShape268, Me.RectangleShape267, Me.RectangleShape266, Me.RectangleShape265, Me.RectangleShape264, Me.RectangleShape263, Me.RectangleShape262, Me.RectangleShape261, Me.RectangleShape260, Me.RectangleShape258, Me.RectangleShape256, Me.RectangleShape255, Me.RectangleShape254, Me.RectangleShape244, Me.RectangleShape239, Me.RectangleShape238, Me.RectangleShape237, Me.RectangleShape236, Me.RectangleShape235, Me.RectangleShape234, Me.RectangleShape233, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape228, Me.RectangleShape227, Me.RectangleShape226, Me.RectangleShape225, Me.RectangleShape224, Me.RectangleShape223, Me.RectangleShape222, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape219, Me.RectangleShape218, Me.RectangleShape217, Me.RectangleShape216, Me.RectangleShape215, Me.RectangleShape213, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape199, Me.RectangleShape194, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape184, Me.RectangleShape183, Me.RectangleShape182, Me.RectangleShape181, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape178, Me.RectangleShape177, Me.RectangleShape176, Me.RectangleShape175, Me.RectangleShape174, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape168, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape154, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape140, Me.RectangleShape139, Me.RectangleShape138, Me.RectangleShape137, Me.RectangleShape136, Me.RectangleShape135, Me.RectangleShape134, Me.RectangleShape133, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape128, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape123, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape109, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape96, Me.RectangleShape95, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape78, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape64, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape48, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape55, Me.RectangleShape54, Me.RectangleShape53, Me.RectangleShape51, Me.RectangleShape49, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape28, Me.RectangleShape26, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape12, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1218, 592)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(14, 11)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(101, 29)
        '
        'RectangleShape547
        '
        Me.RectangleShape547.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape547.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape547.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape547.Location = New System.Drawing.Point(1113, 544)
        Me.RectangleShape547.Name = "RectangleShape2"
        Me.RectangleShape547.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape546
        '
        Me.RectangleShape546.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape546.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape546.Location = New System.Drawing.Point(1113, 526)
        Me.RectangleShape546.Name = "RectangleShape2"
        Me.RectangleShape546.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape545
        '
        Me.RectangleShape545.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape545.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape545.Location = New System.Drawing.Point(1113, 508)
        Me.RectangleShape545.Name = "RectangleShape2"
        Me.RectangleShape545.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape544
        '
        Me.RectangleShape544.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape544.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape544.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape544.Location = New System.Drawing.Point(1113, 490)
        Me.RectangleShape544.Name = "RectangleShape2"
        Me.RectangleShape544.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape543
        '
        Me.RectangleShape543.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape543.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape543.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape543.Location = New System.Drawing.Point(1113, 472)
        Me.RectangleShape543.Name = "RectangleShape2"
        Me.RectangleShape543.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape542
        '
        Me.RectangleShape542.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape542.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape542.Location = New System.Drawing.Point(1113, 454)
        Me.RectangleShape542.Name = "RectangleShape2"
        Me.RectangleShape542.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape541
        '
        Me.RectangleShape541.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape541.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape541.Location = New System.Drawing.Point(1113, 436)
        Me.RectangleShape541.Name = "RectangleShape2"
        Me.RectangleShape541.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape540
        '
        Me.RectangleShape540.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape540.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape540.Location = New System.Drawing.Point(1113, 418)
        Me.RectangleShape540.Name = "RectangleShape2"
        Me.RectangleShape540.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape539
        '
        Me.RectangleShape539.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape539.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape539.Location = New System.Drawing.Point(1113, 400)
        Me.RectangleShape539.Name = "RectangleShape2"
        Me.RectangleShape539.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape538
        '
        Me.RectangleShape538.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape538.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape538.Location = New System.Drawing.Point(1113, 382)
        Me.RectangleShape538.Name = "RectangleShape2"
        Me.RectangleShape538.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape537
        '
        Me.RectangleShape537.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape537.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape537.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape537.Location = New System.Drawing.Point(1113, 364)
        Me.RectangleShape537.Name = "RectangleShape2"
        Me.RectangleShape537.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape536
        '
        Me.RectangleShape536.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape536.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape536.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape536.Location = New System.Drawing.Point(1113, 346)
        Me.RectangleShape536.Name = "RectangleShape2"
        Me.RectangleShape536.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape535
        '
        Me.RectangleShape535.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape535.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape535.Location = New System.Drawing.Point(1113, 328)
        Me.RectangleShape535.Name = "RectangleShape2"
        Me.RectangleShape535.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape534
        '
        Me.RectangleShape534.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape534.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape534.Location = New System.Drawing.Point(1113, 310)
        Me.RectangleShape534.Name = "RectangleShape2"
        Me.RectangleShape534.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape533
        '
        Me.RectangleShape533.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape533.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape533.Location = New System.Drawing.Point(1113, 292)
        Me.RectangleShape533.Name = "RectangleShape2"
        Me.RectangleShape533.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape532
        '
        Me.RectangleShape532.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape532.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape532.Location = New System.Drawing.Point(1113, 274)
        Me.RectangleShape532.Name = "RectangleShape2"
        Me.RectangleShape532.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape531
        '
        Me.RectangleShape531.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape531.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape531.Location = New System.Drawing.Point(1113, 256)
        Me.RectangleShape531.Name = "RectangleShape2"
        Me.RectangleShape531.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape530
        '
        Me.RectangleShape530.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape530.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape530.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape530.Location = New System.Drawing.Point(1113, 238)
        Me.RectangleShape530.Name = "RectangleShape2"
        Me.RectangleShape530.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape528
        '
        Me.RectangleShape528.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape528.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape528.Location = New System.Drawing.Point(1113, 220)
        Me.RectangleShape528.Name = "RectangleShape2"
        Me.RectangleShape528.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape526
        '
        Me.RectangleShape526.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape526.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape526.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape526.Location = New System.Drawing.Point(1113, 202)
        Me.RectangleShape526.Name = "RectangleShape2"
        Me.RectangleShape526.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape525
        '
        Me.RectangleShape525.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape525.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape525.Location = New System.Drawing.Point(1113, 184)
        Me.RectangleShape525.Name = "RectangleShape2"
        Me.RectangleShape525.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape524
        '
        Me.RectangleShape524.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape524.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape524.Location = New System.Drawing.Point(1113, 166)
        Me.RectangleShape524.Name = "RectangleShape2"
        Me.RectangleShape524.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape514
        '
        Me.RectangleShape514.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape514.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape514.Location = New System.Drawing.Point(1113, 148)
        Me.RectangleShape514.Name = "RectangleShape2"
        Me.RectangleShape514.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape509
        '
        Me.RectangleShape509.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape509.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape509.Location = New System.Drawing.Point(1113, 130)
        Me.RectangleShape509.Name = "RectangleShape2"
        Me.RectangleShape509.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape508
        '
        Me.RectangleShape508.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape508.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape508.Location = New System.Drawing.Point(1113, 112)
        Me.RectangleShape508.Name = "RectangleShape2"
        Me.RectangleShape508.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape507
        '
        Me.RectangleShape507.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape507.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape507.Location = New System.Drawing.Point(1113, 94)
        Me.RectangleShape507.Name = "RectangleShape2"
        Me.RectangleShape507.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape506
        '
        Me.RectangleShape506.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape506.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape506.Location = New System.Drawing.Point(1113, 76)
        Me.RectangleShape506.Name = "RectangleShape2"
        Me.RectangleShape506.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape505
        '
        Me.RectangleShape505.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape505.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape505.Location = New System.Drawing.Point(1113, 58)
        Me.RectangleShape505.Name = "RectangleShape2"
        Me.RectangleShape505.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape504
        '
        Me.RectangleShape504.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape504.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape504.Location = New System.Drawing.Point(1113, 40)
        Me.RectangleShape504.Name = "RectangleShape2"
        Me.RectangleShape504.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape503
        '
        Me.RectangleShape503.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape503.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape503.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape503.Location = New System.Drawing.Point(1113, 11)
        Me.RectangleShape503.Name = "RectangleShape1"
        Me.RectangleShape503.Size = New System.Drawing.Size(80, 29)
        '
        'RectangleShape502
        '
        Me.RectangleShape502.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape502.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape502.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape502.Location = New System.Drawing.Point(1029, 544)
        Me.RectangleShape502.Name = "RectangleShape2"
        Me.RectangleShape502.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape501
        '
        Me.RectangleShape501.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape501.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape501.Location = New System.Drawing.Point(1029, 526)
        Me.RectangleShape501.Name = "RectangleShape2"
        Me.RectangleShape501.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape500
        '
        Me.RectangleShape500.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape500.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape500.Location = New System.Drawing.Point(1029, 508)
        Me.RectangleShape500.Name = "RectangleShape2"
        Me.RectangleShape500.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape499
        '
        Me.RectangleShape499.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape499.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape499.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape499.Location = New System.Drawing.Point(1029, 490)
        Me.RectangleShape499.Name = "RectangleShape2"
        Me.RectangleShape499.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape498
        '
        Me.RectangleShape498.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape498.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape498.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape498.Location = New System.Drawing.Point(1029, 472)
        Me.RectangleShape498.Name = "RectangleShape2"
        Me.RectangleShape498.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape497
        '
        Me.RectangleShape497.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape497.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape497.Location = New System.Drawing.Point(1029, 454)
        Me.RectangleShape497.Name = "RectangleShape2"
        Me.RectangleShape497.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape496
        '
        Me.RectangleShape496.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape496.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape496.Location = New System.Drawing.Point(1029, 436)
        Me.RectangleShape496.Name = "RectangleShape2"
        Me.RectangleShape496.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape495
        '
        Me.RectangleShape495.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape495.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape495.Location = New System.Drawing.Point(1029, 418)
        Me.RectangleShape495.Name = "RectangleShape2"
        Me.RectangleShape495.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape494
        '
        Me.RectangleShape494.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape494.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape494.Location = New System.Drawing.Point(1029, 400)
        Me.RectangleShape494.Name = "RectangleShape2"
        Me.RectangleShape494.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape493
        '
        Me.RectangleShape493.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape493.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape493.Location = New System.Drawing.Point(1029, 382)
        Me.RectangleShape493.Name = "RectangleShape2"
        Me.RectangleShape493.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape492
        '
        Me.RectangleShape492.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape492.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape492.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape492.Location = New System.Drawing.Point(1029, 364)
        Me.RectangleShape492.Name = "RectangleShape2"
        Me.RectangleShape492.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape491
        '
        Me.RectangleShape491.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape491.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape491.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape491.Location = New System.Drawing.Point(1029, 346)
        Me.RectangleShape491.Name = "RectangleShape2"
        Me.RectangleShape491.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape490
        '
        Me.RectangleShape490.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape490.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape490.Location = New System.Drawing.Point(1029, 328)
        Me.RectangleShape490.Name = "RectangleShape2"
        Me.RectangleShape490.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape489
        '
        Me.RectangleShape489.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape489.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape489.Location = New System.Drawing.Point(1029, 310)
        Me.RectangleShape489.Name = "RectangleShape2"
        Me.RectangleShape489.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape488
        '
        Me.RectangleShape488.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape488.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape488.Location = New System.Drawing.Point(1029, 292)
        Me.RectangleShape488.Name = "RectangleShape2"
        Me.RectangleShape488.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape487
        '
        Me.RectangleShape487.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape487.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape487.Location = New System.Drawing.Point(1029, 274)
        Me.RectangleShape487.Name = "RectangleShape2"
        Me.RectangleShape487.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape486
        '
        Me.RectangleShape486.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape486.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape486.Location = New System.Drawing.Point(1029, 256)
        Me.RectangleShape486.Name = "RectangleShape2"
        Me.RectangleShape486.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape485
        '
        Me.RectangleShape485.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape485.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape485.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape485.Location = New System.Drawing.Point(1029, 238)
        Me.RectangleShape485.Name = "RectangleShape2"
        Me.RectangleShape485.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape483
        '
        Me.RectangleShape483.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape483.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape483.Location = New System.Drawing.Point(1029, 220)
        Me.RectangleShape483.Name = "RectangleShape2"
        Me.RectangleShape483.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape481
        '
        Me.RectangleShape481.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape481.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape481.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape481.Location = New System.Drawing.Point(1029, 202)
        Me.RectangleShape481.Name = "RectangleShape2"
        Me.RectangleShape481.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape480
        '
        Me.RectangleShape480.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape480.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape480.Location = New System.Drawing.Point(1029, 184)
        Me.RectangleShape480.Name = "RectangleShape2"
        Me.RectangleShape480.Size = New System.Drawing.Size(80, 18)
        '
        'RectangleShape479
        '
        Me.RectangleShape479.BackColor = System.Drawing.SystemColors.Control
    End Sub
End Class
