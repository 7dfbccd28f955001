<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 個人別賞与一覧表
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt差引支給額2 = New System.Windows.Forms.TextBox()
        Me.txt差引支給額3 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt差引支給額4 = New System.Windows.Forms.TextBox()
        Me.txt差引支給額合計 = New System.Windows.Forms.TextBox()
        Me.txt年末調整不足額2 = New System.Windows.Forms.TextBox()
        Me.txt年末調整不足額3 = New System.Windows.Forms.TextBox()
        Me.txt年末調整不足額4 = New System.Windows.Forms.TextBox()
        Me.txt年末調整不足額合計 = New System.Windows.Forms.TextBox()
        Me.txt税還付2 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chk雇用保険に加入4 = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険に加入3 = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険に加入2 = New System.Windows.Forms.CheckBox()
        Me.chk雇用保険に加入1 = New System.Windows.Forms.CheckBox()
        Me.chk介護保険該当4 = New System.Windows.Forms.CheckBox()
        Me.chk介護保険該当3 = New System.Windows.Forms.CheckBox()
        Me.chk介護保険該当2 = New System.Windows.Forms.CheckBox()
        Me.chk介護保険該当1 = New System.Windows.Forms.CheckBox()
        Me.chk健康保険厚生年金加入4 = New System.Windows.Forms.CheckBox()
        Me.chk健康保険厚生年金加入3 = New System.Windows.Forms.CheckBox()
        Me.chk健康保険厚生年金加入2 = New System.Windows.Forms.CheckBox()
        Me.chk健康保険厚生年金加入1 = New System.Windows.Forms.CheckBox()
        Me.氏名 = New System.Windows.Forms.TextBox()
        Me.サービス実施者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.txt税還付3 = New System.Windows.Forms.TextBox()
        Me.txt税還付4 = New System.Windows.Forms.TextBox()
        Me.txt税還付合計 = New System.Windows.Forms.TextBox()
        Me.txt総控除額2 = New System.Windows.Forms.TextBox()
        Me.txt総控除額3 = New System.Windows.Forms.TextBox()
        Me.txt総控除額合計 = New System.Windows.Forms.TextBox()
        Me.txt総控除額4 = New System.Windows.Forms.TextBox()
        Me.txt税金等控除額の合計2 = New System.Windows.Forms.TextBox()
        Me.txt税金等控除額の合計3 = New System.Windows.Forms.TextBox()
        Me.txt税金等控除額の合計4 = New System.Windows.Forms.TextBox()
        Me.txt税金等控除額の合計の合計 = New System.Windows.Forms.TextBox()
        Me.txt積立金2 = New System.Windows.Forms.TextBox()
        Me.txt積立金3 = New System.Windows.Forms.TextBox()
        Me.txt積立金4 = New System.Windows.Forms.TextBox()
        Me.txt積立金合計 = New System.Windows.Forms.TextBox()
        Me.txt住民税2 = New System.Windows.Forms.TextBox()
        Me.txt住民税3 = New System.Windows.Forms.TextBox()
        Me.txt住民税4 = New System.Windows.Forms.TextBox()
        Me.txt住民税合計 = New System.Windows.Forms.TextBox()
        Me.txt源泉所得税2 = New System.Windows.Forms.TextBox()
        Me.txt源泉所得税合計 = New System.Windows.Forms.TextBox()
        Me.txt源泉所得税4 = New System.Windows.Forms.TextBox()
        Me.txt源泉所得税3 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額2 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額3 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額合計 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額4 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料控除額の合計2 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料控除額の合計3 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料控除額の合計の合計 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料控除額の合計4 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整額2 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整額合計 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整額4 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整額3 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料2 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料3 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料4 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料合計 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料2 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料3 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料合計 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料4 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料2 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料3 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料合計 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料4 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料2 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料合計 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料4 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料3 = New System.Windows.Forms.TextBox()
        Me.txt総支給額2 = New System.Windows.Forms.TextBox()
        Me.txt総支給額3 = New System.Windows.Forms.TextBox()
        Me.txt総支給額4 = New System.Windows.Forms.TextBox()
        Me.txt総支給額合計 = New System.Windows.Forms.TextBox()
        Me.txtその他の非課税分2 = New System.Windows.Forms.TextBox()
        Me.txtその他の非課税分3 = New System.Windows.Forms.TextBox()
        Me.txtその他の非課税分合計 = New System.Windows.Forms.TextBox()
        Me.txtその他の非課税分4 = New System.Windows.Forms.TextBox()
        Me.txt賞与及び諸手当の合計2 = New System.Windows.Forms.TextBox()
        Me.txt賞与及び諸手当の合計の合計 = New System.Windows.Forms.TextBox()
        Me.txt賞与及び諸手当の合計4 = New System.Windows.Forms.TextBox()
        Me.txt賞与及び諸手当の合計3 = New System.Windows.Forms.TextBox()
        Me.txt差引支給額1 = New System.Windows.Forms.TextBox()
        Me.txt年末調整不足額1 = New System.Windows.Forms.TextBox()
        Me.txt税還付1 = New System.Windows.Forms.TextBox()
        Me.txt総控除額1 = New System.Windows.Forms.TextBox()
        Me.txt税金等控除額の合計1 = New System.Windows.Forms.TextBox()
        Me.txt積立金1 = New System.Windows.Forms.TextBox()
        Me.txt住民税1 = New System.Windows.Forms.TextBox()
        Me.txt源泉所得税1 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額1 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料控除額の合計1 = New System.Windows.Forms.TextBox()
        Me.txt社会保険料調整額1 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険料1 = New System.Windows.Forms.TextBox()
        Me.txt厚生年金保険料1 = New System.Windows.Forms.TextBox()
        Me.txt介護保険料1 = New System.Windows.Forms.TextBox()
        Me.txt健康保険料1 = New System.Windows.Forms.TextBox()
        Me.txt総支給額1 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.txtその他の非課税分1 = New System.Windows.Forms.TextBox()
        Me.txt賞与及び諸手当の合計1 = New System.Windows.Forms.TextBox()
        Me.txt賞与額合計 = New System.Windows.Forms.TextBox()
        Me.txt賞与額1 = New System.Windows.Forms.TextBox()
        Me.txt賞与額2 = New System.Windows.Forms.TextBox()
        Me.txt賞与額3 = New System.Windows.Forms.TextBox()
        Me.txt賞与額4 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額に対する所得税率合計 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額に対する所得税率4 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額に対する所得税率1 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額に対する所得税率3 = New System.Windows.Forms.TextBox()
        Me.txt課税対象額に対する所得税率2 = New System.Windows.Forms.TextBox()
        Me.txt前月の課税対象額合計 = New System.Windows.Forms.TextBox()
        Me.txt前月の課税対象額4 = New System.Windows.Forms.TextBox()
        Me.txt前月の課税対象額3 = New System.Windows.Forms.TextBox()
        Me.txt前月の課税対象額2 = New System.Windows.Forms.TextBox()
        Me.txt前月の課税対象額1 = New System.Windows.Forms.TextBox()
        Me.txt扶養家族数合計 = New System.Windows.Forms.TextBox()
        Me.txt扶養家族数3 = New System.Windows.Forms.TextBox()
        Me.txt扶養家族数1 = New System.Windows.Forms.TextBox()
        Me.txt扶養家族数2 = New System.Windows.Forms.TextBox()
        Me.txt扶養家族数4 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険に加入合計 = New System.Windows.Forms.TextBox()
        Me.txt雇用保険に加入2 = New System.Windows.Forms.TextBox()
        Me.txt介護保険該当合計 = New System.Windows.Forms.TextBox()
        Me.txt健康保険厚生年金加入合計 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt氏名4 = New System.Windows.Forms.TextBox()
        Me.txt氏名3 = New System.Windows.Forms.TextBox()
        Me.txt氏名2 = New System.Windows.Forms.TextBox()
        Me.txt氏名1 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape547 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape546 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape545 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape544 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape543 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape542 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape541 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape540 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape539 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape538 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape537 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape536 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape535 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape534 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape533 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape532 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape531 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape530 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape528 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape526 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape525 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape524 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape514 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape509 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape508 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape507 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape506 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape505 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape504 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape503 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape232 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape231 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape230 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape229 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape228 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape227 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape226 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape225 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape224 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape223 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape222 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape221 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape220 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape219 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape218 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape217 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape216 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape215 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape213 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape211 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape210 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape209 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape199 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape194 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape193 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape192 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape191 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape190 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape189 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape188 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape187 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape186 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape185 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape184 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape183 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape182 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape181 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape180 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape179 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape178 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape177 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape176 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape175 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape174 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape173 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape172 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape171 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape170 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape168 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape166 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape165 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape164 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape154 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape149 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape148 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape147 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape146 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape145 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape144 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape143 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape142 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape141 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape140 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape139 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape138 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape137 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape136 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape135 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape134 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape133 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape132 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape131 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape130 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape129 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape128 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape127 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape126 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape125 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape123 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape121 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape120 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape119 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape109 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape104 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape103 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape102 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape101 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape100 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape99 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape98 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape97 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape96 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape95 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape94 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape93 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape92 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape91 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape90 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape89 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape88 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape87 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape86 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape85 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape84 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape83 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape82 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape81 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape80 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape78 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape76 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape75 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape74 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape64 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape59 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape58 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape57 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape56 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape48 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape47 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape46 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape55 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape54 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape53 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape51 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape49 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape45 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape44 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape43 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape42 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape41 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape40 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape39 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape38 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape37 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape36 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape35 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape34 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape33 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape32 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.txt整理番号 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmd保存 = New System.Windows.Forms.Button()
        Me.cmd保護 = New System.Windows.Forms.Button()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.cmd賞与明細書 = New System.Windows.Forms.Button()
        Me.cmdLast = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdFirst = New System.Windows.Forms.Button()
        Me.サービス実施者TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.サービス実施者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(23, 576)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 26)
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(33, 590)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(107, 12)
        Me.Label64.TabIndex = 29
        Me.Label64.Text = "個人別賞与一覧表（"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(17, 493)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(265, 12)
        Me.Label38.TabIndex = 27
        Me.Label38.Text = "総控除額 　( ④ ＋ ⑥ )　 　　　　　　 　　　　　　　　⑦"
        '
        'txt差引支給額2
        '
        Me.txt差引支給額2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額2.Location = New System.Drawing.Point(394, 548)
        Me.txt差引支給額2.Name = "txt差引支給額2"
        Me.txt差引支給額2.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額2.TabIndex = 26
        Me.txt差引支給額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額3
        '
        Me.txt差引支給額3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額3.Location = New System.Drawing.Point(473, 549)
        Me.txt差引支給額3.Name = "txt差引支給額3"
        Me.txt差引支給額3.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額3.TabIndex = 26
        Me.txt差引支給額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(13, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 43)
        Me.Panel1.TabIndex = 37
        '
        'txt差引支給額4
        '
        Me.txt差引支給額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額4.Location = New System.Drawing.Point(554, 548)
        Me.txt差引支給額4.Name = "txt差引支給額4"
        Me.txt差引支給額4.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額4.TabIndex = 26
        Me.txt差引支給額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt差引支給額合計
        '
        Me.txt差引支給額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt差引支給額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt差引支給額合計.Location = New System.Drawing.Point(638, 548)
        Me.txt差引支給額合計.Name = "txt差引支給額合計"
        Me.txt差引支給額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt差引支給額合計.TabIndex = 26
        Me.txt差引支給額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額2
        '
        Me.txt年末調整不足額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額2.Location = New System.Drawing.Point(394, 529)
        Me.txt年末調整不足額2.Name = "txt年末調整不足額2"
        Me.txt年末調整不足額2.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額2.TabIndex = 26
        Me.txt年末調整不足額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額3
        '
        Me.txt年末調整不足額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額3.Location = New System.Drawing.Point(473, 530)
        Me.txt年末調整不足額3.Name = "txt年末調整不足額3"
        Me.txt年末調整不足額3.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額3.TabIndex = 26
        Me.txt年末調整不足額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額4
        '
        Me.txt年末調整不足額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額4.Location = New System.Drawing.Point(554, 529)
        Me.txt年末調整不足額4.Name = "txt年末調整不足額4"
        Me.txt年末調整不足額4.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額4.TabIndex = 26
        Me.txt年末調整不足額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年末調整不足額合計
        '
        Me.txt年末調整不足額合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt年末調整不足額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年末調整不足額合計.Location = New System.Drawing.Point(638, 529)
        Me.txt年末調整不足額合計.Name = "txt年末調整不足額合計"
        Me.txt年末調整不足額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt年末調整不足額合計.TabIndex = 26
        Me.txt年末調整不足額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付2
        '
        Me.txt税還付2.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付2.Location = New System.Drawing.Point(394, 511)
        Me.txt税還付2.Name = "txt税還付2"
        Me.txt税還付2.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付2.TabIndex = 26
        Me.txt税還付2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入4)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入3)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入2)
        Me.Panel2.Controls.Add(Me.chk雇用保険に加入1)
        Me.Panel2.Controls.Add(Me.chk介護保険該当4)
        Me.Panel2.Controls.Add(Me.chk介護保険該当3)
        Me.Panel2.Controls.Add(Me.chk介護保険該当2)
        Me.Panel2.Controls.Add(Me.chk介護保険該当1)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入4)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入3)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入2)
        Me.Panel2.Controls.Add(Me.chk健康保険厚生年金加入1)
        Me.Panel2.Controls.Add(Me.氏名)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.txt差引支給額2)
        Me.Panel2.Controls.Add(Me.txt差引支給額3)
        Me.Panel2.Controls.Add(Me.txt差引支給額4)
        Me.Panel2.Controls.Add(Me.txt差引支給額合計)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額2)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額3)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額4)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額合計)
        Me.Panel2.Controls.Add(Me.txt税還付2)
        Me.Panel2.Controls.Add(Me.txt税還付3)
        Me.Panel2.Controls.Add(Me.txt税還付4)
        Me.Panel2.Controls.Add(Me.txt税還付合計)
        Me.Panel2.Controls.Add(Me.txt総控除額2)
        Me.Panel2.Controls.Add(Me.txt総控除額3)
        Me.Panel2.Controls.Add(Me.txt総控除額合計)
        Me.Panel2.Controls.Add(Me.txt総控除額4)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計2)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計3)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計4)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計の合計)
        Me.Panel2.Controls.Add(Me.txt積立金2)
        Me.Panel2.Controls.Add(Me.txt積立金3)
        Me.Panel2.Controls.Add(Me.txt積立金4)
        Me.Panel2.Controls.Add(Me.txt積立金合計)
        Me.Panel2.Controls.Add(Me.txt住民税2)
        Me.Panel2.Controls.Add(Me.txt住民税3)
        Me.Panel2.Controls.Add(Me.txt住民税4)
        Me.Panel2.Controls.Add(Me.txt住民税合計)
        Me.Panel2.Controls.Add(Me.txt源泉所得税2)
        Me.Panel2.Controls.Add(Me.txt源泉所得税合計)
        Me.Panel2.Controls.Add(Me.txt源泉所得税4)
        Me.Panel2.Controls.Add(Me.txt源泉所得税3)
        Me.Panel2.Controls.Add(Me.TextBox202)
        Me.Panel2.Controls.Add(Me.TextBox201)
        Me.Panel2.Controls.Add(Me.TextBox193)
        Me.Panel2.Controls.Add(Me.TextBox200)
        Me.Panel2.Controls.Add(Me.TextBox194)
        Me.Panel2.Controls.Add(Me.TextBox199)
        Me.Panel2.Controls.Add(Me.TextBox195)
        Me.Panel2.Controls.Add(Me.TextBox198)
        Me.Panel2.Controls.Add(Me.TextBox196)
        Me.Panel2.Controls.Add(Me.TextBox197)
        Me.Panel2.Controls.Add(Me.txt課税対象額2)
        Me.Panel2.Controls.Add(Me.txt課税対象額3)
        Me.Panel2.Controls.Add(Me.txt課税対象額合計)
        Me.Panel2.Controls.Add(Me.txt課税対象額4)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計2)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計3)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計の合計)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計4)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額2)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額合計)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額4)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額3)
        Me.Panel2.Controls.Add(Me.txt雇用保険料2)
        Me.Panel2.Controls.Add(Me.txt雇用保険料3)
        Me.Panel2.Controls.Add(Me.txt雇用保険料4)
        Me.Panel2.Controls.Add(Me.txt雇用保険料合計)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料2)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料3)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料合計)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料4)
        Me.Panel2.Controls.Add(Me.txt介護保険料2)
        Me.Panel2.Controls.Add(Me.txt介護保険料3)
        Me.Panel2.Controls.Add(Me.txt介護保険料合計)
        Me.Panel2.Controls.Add(Me.txt介護保険料4)
        Me.Panel2.Controls.Add(Me.txt健康保険料2)
        Me.Panel2.Controls.Add(Me.txt健康保険料合計)
        Me.Panel2.Controls.Add(Me.txt健康保険料4)
        Me.Panel2.Controls.Add(Me.txt健康保険料3)
        Me.Panel2.Controls.Add(Me.txt総支給額2)
        Me.Panel2.Controls.Add(Me.txt総支給額3)
        Me.Panel2.Controls.Add(Me.txt総支給額4)
        Me.Panel2.Controls.Add(Me.txt総支給額合計)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分2)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分3)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分合計)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分4)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計2)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計の合計)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計4)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計3)
        Me.Panel2.Controls.Add(Me.txt差引支給額1)
        Me.Panel2.Controls.Add(Me.txt年末調整不足額1)
        Me.Panel2.Controls.Add(Me.txt税還付1)
        Me.Panel2.Controls.Add(Me.txt総控除額1)
        Me.Panel2.Controls.Add(Me.txt税金等控除額の合計1)
        Me.Panel2.Controls.Add(Me.txt積立金1)
        Me.Panel2.Controls.Add(Me.txt住民税1)
        Me.Panel2.Controls.Add(Me.txt源泉所得税1)
        Me.Panel2.Controls.Add(Me.txt課税対象額1)
        Me.Panel2.Controls.Add(Me.txt社会保険料控除額の合計1)
        Me.Panel2.Controls.Add(Me.txt社会保険料調整額1)
        Me.Panel2.Controls.Add(Me.txt雇用保険料1)
        Me.Panel2.Controls.Add(Me.txt厚生年金保険料1)
        Me.Panel2.Controls.Add(Me.txt介護保険料1)
        Me.Panel2.Controls.Add(Me.txt健康保険料1)
        Me.Panel2.Controls.Add(Me.txt総支給額1)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.txtその他の非課税分1)
        Me.Panel2.Controls.Add(Me.txt賞与及び諸手当の合計1)
        Me.Panel2.Controls.Add(Me.txt賞与額合計)
        Me.Panel2.Controls.Add(Me.txt賞与額1)
        Me.Panel2.Controls.Add(Me.txt賞与額2)
        Me.Panel2.Controls.Add(Me.txt賞与額3)
        Me.Panel2.Controls.Add(Me.txt賞与額4)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率合計)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率4)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率1)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率3)
        Me.Panel2.Controls.Add(Me.txt課税対象額に対する所得税率2)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額合計)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額4)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額3)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額2)
        Me.Panel2.Controls.Add(Me.txt前月の課税対象額1)
        Me.Panel2.Controls.Add(Me.txt扶養家族数合計)
        Me.Panel2.Controls.Add(Me.txt扶養家族数3)
        Me.Panel2.Controls.Add(Me.txt扶養家族数1)
        Me.Panel2.Controls.Add(Me.txt扶養家族数2)
        Me.Panel2.Controls.Add(Me.txt扶養家族数4)
        Me.Panel2.Controls.Add(Me.txt雇用保険に加入合計)
        Me.Panel2.Controls.Add(Me.txt雇用保険に加入2)
        Me.Panel2.Controls.Add(Me.txt介護保険該当合計)
        Me.Panel2.Controls.Add(Me.txt健康保険厚生年金加入合計)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.txt氏名4)
        Me.Panel2.Controls.Add(Me.txt氏名3)
        Me.Panel2.Controls.Add(Me.txt氏名2)
        Me.Panel2.Controls.Add(Me.txt氏名1)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Controls.Add(Me.txt整理番号)
        Me.Panel2.Location = New System.Drawing.Point(17, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(721, 590)
        Me.Panel2.TabIndex = 39
        '
        'chk雇用保険に加入4
        '
        Me.chk雇用保険に加入4.AutoSize = True
        Me.chk雇用保険に加入4.Location = New System.Drawing.Point(583, 79)
        Me.chk雇用保険に加入4.Name = "chk雇用保険に加入4"
        Me.chk雇用保険に加入4.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入4.TabIndex = 53
        Me.chk雇用保険に加入4.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入3
        '
        Me.chk雇用保険に加入3.AutoSize = True
        Me.chk雇用保険に加入3.Location = New System.Drawing.Point(503, 79)
        Me.chk雇用保険に加入3.Name = "chk雇用保険に加入3"
        Me.chk雇用保険に加入3.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入3.TabIndex = 52
        Me.chk雇用保険に加入3.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入2
        '
        Me.chk雇用保険に加入2.AutoSize = True
        Me.chk雇用保険に加入2.Location = New System.Drawing.Point(422, 79)
        Me.chk雇用保険に加入2.Name = "chk雇用保険に加入2"
        Me.chk雇用保険に加入2.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入2.TabIndex = 51
        Me.chk雇用保険に加入2.UseVisualStyleBackColor = True
        '
        'chk雇用保険に加入1
        '
        Me.chk雇用保険に加入1.AutoSize = True
        Me.chk雇用保険に加入1.Location = New System.Drawing.Point(343, 79)
        Me.chk雇用保険に加入1.Name = "chk雇用保険に加入1"
        Me.chk雇用保険に加入1.Size = New System.Drawing.Size(15, 14)
        Me.chk雇用保険に加入1.TabIndex = 50
        Me.chk雇用保険に加入1.UseVisualStyleBackColor = True
        '
        'chk介護保険該当4
        '
        Me.chk介護保険該当4.AutoSize = True
        Me.chk介護保険該当4.Location = New System.Drawing.Point(583, 61)
        Me.chk介護保険該当4.Name = "chk介護保険該当4"
        Me.chk介護保険該当4.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当4.TabIndex = 49
        Me.chk介護保険該当4.UseVisualStyleBackColor = True
        '
        'chk介護保険該当3
        '
        Me.chk介護保険該当3.AutoSize = True
        Me.chk介護保険該当3.Location = New System.Drawing.Point(503, 61)
        Me.chk介護保険該当3.Name = "chk介護保険該当3"
        Me.chk介護保険該当3.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当3.TabIndex = 48
        Me.chk介護保険該当3.UseVisualStyleBackColor = True
        '
        'chk介護保険該当2
        '
        Me.chk介護保険該当2.AutoSize = True
        Me.chk介護保険該当2.Location = New System.Drawing.Point(422, 61)
        Me.chk介護保険該当2.Name = "chk介護保険該当2"
        Me.chk介護保険該当2.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当2.TabIndex = 47
        Me.chk介護保険該当2.UseVisualStyleBackColor = True
        '
        'chk介護保険該当1
        '
        Me.chk介護保険該当1.AutoSize = True
        Me.chk介護保険該当1.Location = New System.Drawing.Point(343, 61)
        Me.chk介護保険該当1.Name = "chk介護保険該当1"
        Me.chk介護保険該当1.Size = New System.Drawing.Size(15, 14)
        Me.chk介護保険該当1.TabIndex = 46
        Me.chk介護保険該当1.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入4
        '
        Me.chk健康保険厚生年金加入4.AutoSize = True
        Me.chk健康保険厚生年金加入4.Location = New System.Drawing.Point(583, 43)
        Me.chk健康保険厚生年金加入4.Name = "chk健康保険厚生年金加入4"
        Me.chk健康保険厚生年金加入4.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入4.TabIndex = 45
        Me.chk健康保険厚生年金加入4.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入3
        '
        Me.chk健康保険厚生年金加入3.AutoSize = True
        Me.chk健康保険厚生年金加入3.Location = New System.Drawing.Point(503, 43)
        Me.chk健康保険厚生年金加入3.Name = "chk健康保険厚生年金加入3"
        Me.chk健康保険厚生年金加入3.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入3.TabIndex = 44
        Me.chk健康保険厚生年金加入3.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入2
        '
        Me.chk健康保険厚生年金加入2.AutoSize = True
        Me.chk健康保険厚生年金加入2.Location = New System.Drawing.Point(422, 43)
        Me.chk健康保険厚生年金加入2.Name = "chk健康保険厚生年金加入2"
        Me.chk健康保険厚生年金加入2.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入2.TabIndex = 43
        Me.chk健康保険厚生年金加入2.UseVisualStyleBackColor = True
        '
        'chk健康保険厚生年金加入1
        '
        Me.chk健康保険厚生年金加入1.AutoSize = True
        Me.chk健康保険厚生年金加入1.Location = New System.Drawing.Point(343, 43)
        Me.chk健康保険厚生年金加入1.Name = "chk健康保険厚生年金加入1"
        Me.chk健康保険厚生年金加入1.Size = New System.Drawing.Size(15, 14)
        Me.chk健康保険厚生年金加入1.TabIndex = 42
        Me.chk健康保険厚生年金加入1.UseVisualStyleBackColor = True
        '
        '氏名
        '
        Me.氏名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.氏名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.氏名.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.サービス実施者BindingSource, "氏名", True))
        Me.氏名.Font = New System.Drawing.Font("HG正楷書体-PRO", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名.Location = New System.Drawing.Point(162, 18)
        Me.氏名.Name = "氏名"
        Me.氏名.Size = New System.Drawing.Size(108, 15)
        Me.氏名.TabIndex = 41
        Me.氏名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'サービス実施者BindingSource
        '
        Me.サービス実施者BindingSource.DataMember = "サービス実施者"
        Me.サービス実施者BindingSource.DataSource = Me.給与計算DBDataSet
        '
        '給与計算DBDataSet
        '
        Me.給与計算DBDataSet.DataSetName = "給与計算DBDataSet"
        Me.給与計算DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt税還付3
        '
        Me.txt税還付3.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付3.Location = New System.Drawing.Point(473, 512)
        Me.txt税還付3.Name = "txt税還付3"
        Me.txt税還付3.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付3.TabIndex = 26
        Me.txt税還付3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付4
        '
        Me.txt税還付4.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付4.Location = New System.Drawing.Point(554, 511)
        Me.txt税還付4.Name = "txt税還付4"
        Me.txt税還付4.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付4.TabIndex = 26
        Me.txt税還付4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税還付合計
        '
        Me.txt税還付合計.BackColor = System.Drawing.SystemColors.Control
        Me.txt税還付合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt税還付合計.Location = New System.Drawing.Point(638, 511)
        Me.txt税還付合計.Name = "txt税還付合計"
        Me.txt税還付合計.Size = New System.Drawing.Size(72, 12)
        Me.txt税還付合計.TabIndex = 26
        Me.txt税還付合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額2
        '
        Me.txt総控除額2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額2.Location = New System.Drawing.Point(394, 493)
        Me.txt総控除額2.Name = "txt総控除額2"
        Me.txt総控除額2.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額2.TabIndex = 26
        Me.txt総控除額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額3
        '
        Me.txt総控除額3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額3.Location = New System.Drawing.Point(473, 494)
        Me.txt総控除額3.Name = "txt総控除額3"
        Me.txt総控除額3.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額3.TabIndex = 26
        Me.txt総控除額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額合計
        '
        Me.txt総控除額合計.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額合計.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt総控除額合計.Location = New System.Drawing.Point(638, 493)
        Me.txt総控除額合計.Name = "txt総控除額合計"
        Me.txt総控除額合計.Size = New System.Drawing.Size(72, 12)
        Me.txt総控除額合計.TabIndex = 26
        Me.txt総控除額合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt総控除額4
        '
        Me.txt総控除額4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt総控除額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
