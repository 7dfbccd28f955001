Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txt給与所得税3月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与2月1
        '
        Me.txt給与2月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与2月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与2月1.Location = New System.Drawing.Point(211, 204)
        Me.txt給与2月1.Name = "txt給与2月1"
        Me.txt給与2月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与2月1.TabIndex = 3
        Me.txt給与2月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険2月1
        '
        Me.txt給与社会保険2月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険2月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険2月1.Location = New System.Drawing.Point(263, 203)
        Me.txt給与社会保険2月1.Name = "txt給与社会保険2月1"
        Me.txt給与社会保険2月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険2月1.TabIndex = 3
        Me.txt給与社会保険2月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税2月1
        '
        Me.txt給与所得税2月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税2月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税2月1.Location = New System.Drawing.Point(313, 203)
        Me.txt給与所得税2月1.Name = "txt給与所得税2月1"
        Me.txt給与所得税2月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税2月1.TabIndex = 3
        Me.txt給与所得税2月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与1月1
        '
        Me.txt給与1月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与1月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与1月1.Location = New System.Drawing.Point(211, 182)
        Me.txt給与1月1.Name = "txt給与1月1"
        Me.txt給与1月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与1月1.TabIndex = 3
        Me.txt給与1月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与社会保険1月1
        '
        Me.txt給与社会保険1月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与社会保険1月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与社会保険1月1.Location = New System.Drawing.Point(263, 181)
        Me.txt給与社会保険1月1.Name = "txt給与社会保険1月1"
        Me.txt給与社会保険1月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与社会保険1月1.TabIndex = 3
        Me.txt給与社会保険1月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt給与所得税1月1
        '
        Me.txt給与所得税1月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt給与所得税1月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt給与所得税1月1.Location = New System.Drawing.Point(313, 181)
        Me.txt給与所得税1月1.Name = "txt給与所得税1月1"
        Me.txt給与所得税1月1.Size = New System.Drawing.Size(45, 12)
        Me.txt給与所得税1月1.TabIndex = 3
        Me.txt給与所得税1月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分給与1
        '
        Me.txt前職分給与1.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分給与1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分給与1.Location = New System.Drawing.Point(209, 160)
        Me.txt前職分給与1.Name = "txt前職分給与1"
        Me.txt前職分給与1.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分給与1.TabIndex = 3
        Me.txt前職分給与1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分所得税1
        '
        Me.txt前職分所得税1.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分所得税1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分所得税1.Location = New System.Drawing.Point(311, 159)
        Me.txt前職分所得税1.Name = "txt前職分所得税1"
        Me.txt前職分所得税1.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分所得税1.TabIndex = 3
        Me.txt前職分所得税1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt前職分社会保険1
        '
        Me.txt前職分社会保険1.BackColor = System.Drawing.SystemColors.Info
        Me.txt前職分社会保険1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt前職分社会保険1.Location = New System.Drawing.Point(261, 159)
        Me.txt前職分社会保険1.Name = "txt前職分社会保険1"
        Me.txt前職分社会保険1.Size = New System.Drawing.Size(45, 12)
        Me.txt前職分社会保険1.TabIndex = 3
        Me.txt前職分社会保険1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt住所1
        '
        Me.txt住所1.BackColor = System.Drawing.SystemColors.Control
        Me.txt住所1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt住所1.Location = New System.Drawing.Point(212, 98)
        Me.txt住所1.Multiline = True
        Me.txt住所1.Name = "txt住所1"
        Me.txt住所1.Size = New System.Drawing.Size(143, 30)
        Me.txt住所1.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Location = New System.Drawing.Point(61, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 36)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(146, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "1月"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(95, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "住" & Global.Microsoft.VisualBasic.ChrW(12288) & "所"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape708, Me.RectangleShape707, Me.RectangleShape706, Me.RectangleShape705, Me.RectangleShape704, Me.RectangleShape703, Me.RectangleShape702, Me.RectangleShape701, Me.RectangleShape700, Me.RectangleShape699, Me.RectangleShape698, Me.RectangleShape697, Me.RectangleShape696, Me.RectangleShape695, Me.RectangleShape694, Me.RectangleShape693, Me.RectangleShape692, Me.RectangleShape691, Me.RectangleShape690, Me.RectangleShape689, Me.RectangleShape688, Me.RectangleShape687, Me.RectangleShape686, Me.RectangleShape685, Me.RectangleShape684, Me.RectangleShape683, Me.RectangleShape682, Me.RectangleShape681, Me.RectangleShape680, Me.RectangleShape679, Me.RectangleShape678, Me.RectangleShape677, Me.RectangleShape676, Me.RectangleShape675, Me.RectangleShape674, Me.RectangleShape673, Me.RectangleShape672, Me.RectangleShape671, Me.RectangleShape670, Me.RectangleShape669, Me.RectangleShape668, Me.RectangleShape667, Me.RectangleShape666, Me.RectangleShape665, Me.RectangleShape664, Me.RectangleShape663, Me.RectangleShape662, Me.RectangleShape661, Me.RectangleShape660, Me.RectangleShape659, Me.RectangleShape658, Me.RectangleShape657, Me.RectangleShape656, Me.RectangleShape655, Me.RectangleShape654, Me.RectangleShape653, Me.RectangleShape652, Me.RectangleShape651, Me.RectangleShape650, Me.RectangleShape649, Me.RectangleShape648, Me.RectangleShape647, Me.RectangleShape646, Me.RectangleShape645, Me.RectangleShape644, Me.RectangleShape643, Me.RectangleShape642, Me.RectangleShape641, Me.RectangleShape640, Me.RectangleShape639, Me.RectangleShape638, Me.RectangleShape637, Me.RectangleShape636, Me.RectangleShape635, Me.RectangleShape634, Me.RectangleShape633, Me.RectangleShape632, Me.RectangleShape631, Me.RectangleShape630, Me.RectangleShape629, Me.RectangleShape628, Me.RectangleShape627, Me.RectangleShape626, Me.RectangleShape625, Me.RectangleShape624, Me.RectangleShape623, Me.RectangleShape622, Me.RectangleShape621, Me.RectangleShape620, Me.RectangleShape619, Me.RectangleShape618, Me.RectangleShape617, Me.RectangleShape616, Me.RectangleShape615, Me.RectangleShape614, Me.RectangleShape613, Me.RectangleShape612, Me.RectangleShape611, Me.RectangleShape610, Me.RectangleShape609, Me.RectangleShape608, Me.RectangleShape607, Me.RectangleShape606, Me.RectangleShape605, Me.RectangleShape604, Me.RectangleShape603, Me.RectangleShape602, Me.RectangleShape601, Me.RectangleShape600, Me.RectangleShape599, Me.RectangleShape598, Me.RectangleShape597, Me.RectangleShape596, Me.RectangleShape595, Me.RectangleShape594, Me.RectangleShape593, Me.RectangleShape592, Me.RectangleShape591, Me.RectangleShape590, Me.RectangleShape589, Me.RectangleShape588, Me.RectangleShape587, Me.RectangleShape586, Me.RectangleShape585, Me.RectangleShape584, Me.RectangleShape583, Me.RectangleShape582, Me.RectangleShape581, Me.RectangleShape580, Me.RectangleShape579, Me.RectangleShape578, Me.RectangleShape577, Me.RectangleShape576, Me.RectangleShape575, Me.RectangleShape574, Me.RectangleShape573, Me.RectangleShape572, Me.RectangleShape571, Me.RectangleShape570, Me.RectangleShape569, Me.RectangleShape568, Me.RectangleShape567, Me.RectangleShape566, Me.RectangleShape565, Me.RectangleShape564, Me.RectangleShape563, Me.RectangleShape562, Me.RectangleShape561, Me.RectangleShape560, Me.RectangleShape559, Me.RectangleShape558, Me.RectangleShape557, Me.RectangleShape556, Me.RectangleShape555, Me.RectangleShape554, Me.RectangleShape553, Me.RectangleShape552, Me.RectangleShape551, Me.RectangleShape550, Me.RectangleShape549, Me.RectangleShape548, Me.RectangleShape547, Me.RectangleShape546, Me.RectangleShape545, Me.RectangleShape544, Me.RectangleShape543, Me.RectangleShape542, Me.RectangleShape541, Me.RectangleShape540, Me.RectangleShape539, Me.RectangleShape538, Me.RectangleShape537, Me.RectangleShape536, Me.RectangleShape535, Me.RectangleShape534, Me.RectangleShape533, Me.RectangleShape532, Me.RectangleShape531, Me.RectangleShape530, Me.RectangleShape529, Me.RectangleShape528, Me.RectangleShape527, Me.RectangleShape526, Me.RectangleShape525, Me.RectangleShape524, Me.RectangleShape523, Me.RectangleShape522, Me.RectangleShape521, Me.RectangleShape520, Me.RectangleShape519, Me.RectangleShape518, Me.RectangleShape517, Me.RectangleShape516, Me.RectangleShape515, Me.RectangleShape514, Me.RectangleShape513, Me.RectangleShape512, Me.RectangleShape511, Me.RectangleShape510, Me.RectangleShape509, Me.RectangleShape508, Me.RectangleShape507, Me.RectangleShape506, Me.RectangleShape505, Me.RectangleShape504, Me.RectangleShape503, Me.RectangleShape502, Me.RectangleShape501, Me.RectangleShape500, Me.RectangleShape499, Me.RectangleShape498, Me.RectangleShape497, Me.RectangleShape496, Me.RectangleShape495, Me.RectangleShape494, Me.RectangleShape493, Me.RectangleShape492, Me.RectangleShape491, Me.RectangleShape490, Me.RectangleShape489, Me.RectangleShape488, Me.RectangleShape487, Me.RectangleShape486, Me.RectangleShape485, Me.RectangleShape484, Me.RectangleShape483, Me.RectangleShape482, Me.RectangleShape481, Me.RectangleShape480, Me.RectangleShape479, Me.RectangleShape478, Me.RectangleShape477, Me.RectangleShape476, Me.RectangleShape475, Me.RectangleShape474, Me.RectangleShape473, Me.RectangleShape472, Me.RectangleShape471, Me.RectangleShape470, Me.RectangleShape469, Me.RectangleShape468, Me.RectangleShape467, Me.RectangleShape466, Me.RectangleShape465, Me.RectangleShape464, Me.RectangleShape463, Me.RectangleShape462, Me.RectangleShape461, Me.RectangleShape460, Me.RectangleShape459, Me.RectangleShape458, Me.RectangleShape457, Me.RectangleShape456, Me.RectangleShape455, Me.RectangleShape454, Me.RectangleShape453, Me.RectangleShape452, Me.RectangleShape451, Me.RectangleShape450, Me.RectangleShape449, Me.RectangleShape448, Me.RectangleShape447, Me.RectangleShape446, Me.RectangleShape445, Me.RectangleShape444, Me.RectangleShape443, Me.RectangleShape442, Me.RectangleShape441, Me.RectangleShape440, Me.RectangleShape439, Me.RectangleShape438, Me.RectangleShape437, Me.RectangleShape436, Me.RectangleShape435, Me.RectangleShape434, Me.RectangleShape433, Me.RectangleShape432, Me.RectangleShape431, Me.RectangleShape430, Me.RectangleShape429, Me.RectangleShape428, Me.RectangleShape427, Me.RectangleShape426, Me.RectangleShape425, Me.RectangleShape424, Me.RectangleShape423, Me.RectangleShape422, Me.RectangleShape421, Me.RectangleShape420, Me.RectangleShape419, Me.RectangleShape418, Me.RectangleShape417, Me.RectangleShape416, Me.RectangleShape415, Me.RectangleShape414, Me.RectangleShape413, Me.RectangleShape412, Me.RectangleShape411, Me.RectangleShape410, Me.RectangleShape409, Me.RectangleShape408, Me.RectangleShape407, Me.RectangleShape406, Me.RectangleShape405, Me.RectangleShape404, Me.RectangleShape403, Me.RectangleShape402, Me.RectangleShape401, Me.RectangleShape400, Me.RectangleShape399, Me.RectangleShape398, Me.RectangleShape397, Me.RectangleShape396, Me.RectangleShape395, Me.RectangleShape394, Me.RectangleShape393, Me.RectangleShape392, Me.RectangleShape391, Me.RectangleShape390, Me.RectangleShape389, Me.RectangleShape388, Me.RectangleShape387, Me.RectangleShape386, Me.RectangleShape385, Me.RectangleShape384, Me.RectangleShape383, Me.RectangleShape382, Me.RectangleShape381, Me.RectangleShape380, Me.RectangleShape379, Me.RectangleShape378, Me.RectangleShape377, Me.RectangleShape376, Me.RectangleShape375, Me.RectangleShape374, Me.RectangleShape373, Me.RectangleShape372, Me.RectangleShape371, Me.RectangleShape370, Me.RectangleShape369, Me.RectangleShape368, Me.RectangleShape367, Me.RectangleShape366, Me.RectangleShape365, Me.RectangleShape364, Me.RectangleShape363, Me.RectangleShape362, Me.RectangleShape361, Me.RectangleShape360, Me.RectangleShape359, Me.RectangleShape358, Me.RectangleShape357, Me.RectangleShape356, Me.RectangleShape355, Me.RectangleShape354, Me.RectangleShape353, Me.RectangleShape352, Me.RectangleShape351, Me.RectangleShape350, Me.RectangleShape349, Me.RectangleShape348, Me.RectangleShape347, Me.RectangleShape346, Me.RectangleShape345, Me.RectangleShape344, Me.RectangleShape343, Me.RectangleShape342, Me.RectangleShape341, Me.RectangleShape340, Me.RectangleShape339, Me.RectangleShape338, Me.RectangleShape337, Me.RectangleShape336, Me.RectangleShape335, Me.RectangleShape334, Me.RectangleShape333, Me.RectangleShape332, Me.RectangleShape331, Me.RectangleShape330, Me.RectangleShape329, Me.RectangleShape328, Me.RectangleShape327, Me.RectangleShape326, Me.RectangleShape325, Me.RectangleShape324, Me.RectangleShape323, Me.RectangleShape322, Me.RectangleShape321, Me.RectangleShape320, Me.RectangleShape319, Me.RectangleShape318, Me.RectangleShape317, Me.RectangleShape316, Me.RectangleShape315, Me.RectangleShape314, Me.RectangleShape313, Me.RectangleShape312, Me.RectangleShape311, Me.RectangleShape310, Me.RectangleShape309, Me.RectangleShape308, Me.RectangleShape307, Me.RectangleShape306, Me.RectangleShape305, Me.RectangleShape304, Me.RectangleShape303, Me.RectangleShape302, Me.RectangleShape301, Me.RectangleShape300, Me.RectangleShape299, Me.RectangleShape298, Me.RectangleShape297, Me.RectangleShape296, Me.RectangleShape295, Me.RectangleShape294, Me.RectangleShape293, Me.RectangleShape292, Me.RectangleShape291, Me.RectangleShape290, Me.RectangleShape289, Me.RectangleShape288, Me.RectangleShape287, Me.RectangleShape286, Me.RectangleShape285, Me.RectangleShape284, Me.RectangleShape283, Me.RectangleShape282, Me.RectangleShape281, Me.RectangleShape280, Me.RectangleShape279, Me.RectangleShape278, Me.RectangleShape277, Me.RectangleShape276, Me.RectangleShape275, Me.RectangleShape274, Me.RectangleShape273, Me.RectangleShape272, Me.RectangleShape271, Me.RectangleShape270, Me.RectangleShape269, Me.RectangleShape268, Me.RectangleShape267, Me.RectangleShape266, Me.RectangleShape265, Me.RectangleShape264, Me.RectangleShape263, Me.RectangleShape262, Me.RectangleShape261, Me.RectangleShape260, Me.RectangleShape259, Me.RectangleShape258, Me.RectangleShape257, Me.RectangleShape256, Me.RectangleShape255, Me.RectangleShape254, Me.RectangleShape253, Me.RectangleShape252, Me.RectangleShape251, Me.RectangleShape250, Me.RectangleShape249, Me.RectangleShape248, Me.RectangleShape247, Me.RectangleShape246, Me.RectangleShape245, Me.RectangleShape244, Me.RectangleShape243, Me.RectangleShape242, Me.RectangleShape241, Me.RectangleShape240, Me.RectangleShape239, Me.RectangleShape238, Me.RectangleShape237, Me.RectangleShape236, Me.RectangleShape235, Me.RectangleShape234, Me.RectangleShape233, Me.RectangleShape232, Me.RectangleShape231, Me.RectangleShape230, Me.RectangleShape229, Me.RectangleShape228, Me.RectangleShape227, Me.RectangleShape226, Me.RectangleShape225, Me.RectangleShape224, Me.RectangleShape223, Me.RectangleShape222, Me.RectangleShape221, Me.RectangleShape220, Me.RectangleShape219, Me.RectangleShape218, Me.RectangleShape217, Me.RectangleShape216, Me.RectangleShape215, Me.RectangleShape214, Me.RectangleShape213, Me.RectangleShape212, Me.RectangleShape211, Me.RectangleShape210, Me.RectangleShape209, Me.RectangleShape208, Me.RectangleShape207, Me.RectangleShape206, Me.RectangleShape205, Me.RectangleShape204, Me.RectangleShape203, Me.RectangleShape202, Me.RectangleShape201, Me.RectangleShape200, Me.RectangleShape199, Me.RectangleShape198, Me.RectangleShape197, Me.RectangleShape196, Me.RectangleShape195, Me.RectangleShape194, Me.RectangleShape193, Me.RectangleShape192, Me.RectangleShape191, Me.RectangleShape190, Me.RectangleShape189, Me.RectangleShape188, Me.RectangleShape187, Me.RectangleShape186, Me.RectangleShape185, Me.RectangleShape184, Me.RectangleShape183, Me.RectangleShape182, Me.RectangleShape181, Me.RectangleShape180, Me.RectangleShape179, Me.RectangleShape178, Me.RectangleShape177, Me.RectangleShape176, Me.RectangleShape175, Me.RectangleShape174, Me.RectangleShape173, Me.RectangleShape172, Me.RectangleShape171, Me.RectangleShape170, Me.RectangleShape169, Me.RectangleShape168, Me.RectangleShape167, Me.RectangleShape166, Me.RectangleShape165, Me.RectangleShape164, Me.RectangleShape163, Me.RectangleShape162, Me.RectangleShape161, Me.RectangleShape160, Me.RectangleShape159, Me.RectangleShape158, Me.RectangleShape157, Me.RectangleShape156, Me.RectangleShape155, Me.RectangleShape154, Me.RectangleShape153, Me.RectangleShape152, Me.RectangleShape151, Me.RectangleShape150, Me.RectangleShape149, Me.RectangleShape148, Me.RectangleShape147, Me.RectangleShape146, Me.RectangleShape145, Me.RectangleShape144, Me.RectangleShape143, Me.RectangleShape142, Me.RectangleShape141, Me.RectangleShape140, Me.RectangleShape139, Me.RectangleShape138, Me.RectangleShape137, Me.RectangleShape136, Me.RectangleShape135, Me.RectangleShape134, Me.RectangleShape133, Me.RectangleShape132, Me.RectangleShape131, Me.RectangleShape130, Me.RectangleShape129, Me.RectangleShape128, Me.RectangleShape127, Me.RectangleShape126, Me.RectangleShape125, Me.RectangleShape124, Me.RectangleShape123, Me.RectangleShape122, Me.RectangleShape121, Me.RectangleShape120, Me.RectangleShape119, Me.RectangleShape118, Me.RectangleShape76, Me.RectangleShape75, Me.RectangleShape74, Me.RectangleShape73, Me.RectangleShape54, Me.RectangleShape51, Me.RectangleShape50, Me.RectangleShape49, Me.RectangleShape48, Me.RectangleShape47, Me.RectangleShape46, Me.RectangleShape45, Me.RectangleShape44, Me.RectangleShape43, Me.RectangleShape42, Me.RectangleShape41, Me.RectangleShape40, Me.RectangleShape39, Me.RectangleShape38, Me.RectangleShape37, Me.RectangleShape36, Me.RectangleShape117, Me.RectangleShape98, Me.RectangleShape97, Me.RectangleShape96, Me.RectangleShape95, Me.RectangleShape35, Me.RectangleShape34, Me.RectangleShape33, Me.RectangleShape32, Me.RectangleShape31, Me.RectangleShape30, Me.RectangleShape29, Me.RectangleShape23, Me.RectangleShape20, Me.RectangleShape11, Me.RectangleShape7, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1, Me.RectangleShape116, Me.RectangleShape115, Me.RectangleShape114, Me.RectangleShape113, Me.RectangleShape112, Me.RectangleShape111, Me.RectangleShape110, Me.RectangleShape109, Me.RectangleShape108, Me.RectangleShape107, Me.RectangleShape106, Me.RectangleShape105, Me.RectangleShape104, Me.RectangleShape103, Me.RectangleShape102, Me.RectangleShape101, Me.RectangleShape100, Me.RectangleShape99, Me.RectangleShape94, Me.RectangleShape93, Me.RectangleShape92, Me.RectangleShape91, Me.RectangleShape90, Me.RectangleShape89, Me.RectangleShape88, Me.RectangleShape87, Me.RectangleShape86, Me.RectangleShape85, Me.RectangleShape84, Me.RectangleShape83, Me.RectangleShape82, Me.RectangleShape81, Me.RectangleShape80, Me.RectangleShape79, Me.RectangleShape78, Me.RectangleShape77, Me.RectangleShape72, Me.RectangleShape71, Me.RectangleShape70, Me.RectangleShape69, Me.RectangleShape68, Me.RectangleShape67, Me.RectangleShape66, Me.RectangleShape65, Me.RectangleShape64, Me.RectangleShape63, Me.RectangleShape62, Me.RectangleShape61, Me.RectangleShape60, Me.RectangleShape59, Me.RectangleShape58, Me.RectangleShape57, Me.RectangleShape56, Me.RectangleShape55, Me.RectangleShape53, Me.RectangleShape52, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape25, Me.RectangleShape24, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape15, Me.RectangleShape19, Me.RectangleShape18, Me.RectangleShape17, Me.RectangleShape16, Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape10, Me.RectangleShape9, Me.RectangleShape12, Me.RectangleShape8, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1732, 623)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        Me.RectangleShape708.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape708.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape708.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape708.Location = New System.Drawing.Point(1508, 581)
        Me.RectangleShape708.Name = "RectangleShape1"
        Me.RectangleShape708.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape707.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape707.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape707.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape707.Location = New System.Drawing.Point(1458, 581)
        Me.RectangleShape707.Name = "RectangleShape1"
        Me.RectangleShape707.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape706.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape706.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape706.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape706.Location = New System.Drawing.Point(1408, 581)
        Me.RectangleShape706.Name = "RectangleShape1"
        Me.RectangleShape706.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape705.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape705.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape705.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape705.Location = New System.Drawing.Point(1508, 560)
        Me.RectangleShape705.Name = "RectangleShape1"
        Me.RectangleShape705.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape704.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape704.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape704.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape704.Location = New System.Drawing.Point(1508, 539)
        Me.RectangleShape704.Name = "RectangleShape1"
        Me.RectangleShape704.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape703.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape703.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape703.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape703.Location = New System.Drawing.Point(1508, 518)
        Me.RectangleShape703.Name = "RectangleShape1"
        Me.RectangleShape703.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape702.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape702.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape702.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape702.Location = New System.Drawing.Point(1458, 560)
        Me.RectangleShape702.Name = "RectangleShape1"
        Me.RectangleShape702.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape701.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape701.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape701.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape701.Location = New System.Drawing.Point(1458, 539)
        Me.RectangleShape701.Name = "RectangleShape1"
        Me.RectangleShape701.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape700.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape700.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape700.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape700.Location = New System.Drawing.Point(1458, 518)
        Me.RectangleShape700.Name = "RectangleShape1"
        Me.RectangleShape700.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape699.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape699.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape699.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape699.Location = New System.Drawing.Point(1408, 560)
        Me.RectangleShape699.Name = "RectangleShape1"
        Me.RectangleShape699.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape698.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape698.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape698.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape698.Location = New System.Drawing.Point(1408, 539)
        Me.RectangleShape698.Name = "RectangleShape1"
        Me.RectangleShape698.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape697.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape697.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape697.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape697.Location = New System.Drawing.Point(1408, 518)
        Me.RectangleShape697.Name = "RectangleShape1"
        Me.RectangleShape697.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape696.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape696.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape696.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape696.Location = New System.Drawing.Point(1508, 497)
        Me.RectangleShape696.Name = "RectangleShape1"
        Me.RectangleShape696.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape695.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape695.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape695.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape695.Location = New System.Drawing.Point(1508, 476)
        Me.RectangleShape695.Name = "RectangleShape1"
        Me.RectangleShape695.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape694.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape694.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape694.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape694.Location = New System.Drawing.Point(1508, 455)
        Me.RectangleShape694.Name = "RectangleShape1"
        Me.RectangleShape694.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape693.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape693.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape693.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape693.Location = New System.Drawing.Point(1508, 428)
        Me.RectangleShape693.Name = "RectangleShape1"
        Me.RectangleShape693.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape692.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape692.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape692.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape692.Location = New System.Drawing.Point(1508, 407)
        Me.RectangleShape692.Name = "RectangleShape1"
        Me.RectangleShape692.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape691.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape691.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape691.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape691.Location = New System.Drawing.Point(1508, 386)
        Me.RectangleShape691.Name = "RectangleShape1"
        Me.RectangleShape691.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape690.Location = New System.Drawing.Point(1508, 365)
        Me.RectangleShape690.Name = "RectangleShape1"
        Me.RectangleShape690.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape690.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape690.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape690.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape689.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape689.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape689.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape689.Location = New System.Drawing.Point(1508, 344)
        Me.RectangleShape689.Name = "RectangleShape1"
        Me.RectangleShape689.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape688.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape688.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape688.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape688.Location = New System.Drawing.Point(1508, 323)
        Me.RectangleShape688.Name = "RectangleShape1"
        Me.RectangleShape688.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape687.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape687.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape687.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape687.Location = New System.Drawing.Point(1508, 302)
        Me.RectangleShape687.Name = "RectangleShape1"
        Me.RectangleShape687.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape686.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape686.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape686.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape686.Location = New System.Drawing.Point(1508, 281)
        Me.RectangleShape686.Name = "RectangleShape1"
        Me.RectangleShape686.Size = New System.Drawing.Size(50, 21)
        Me.RectangleShape685.BackColor = System.Drawing.SystemColors.Control
        Me.RectangleShape685.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape685.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape685.Location = New System.Drawing.Point(1508, 260)
    End Sub

End Class
