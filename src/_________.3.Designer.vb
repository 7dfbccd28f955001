<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 過不足金額一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmd閉じる = New System.Windows.Forms.Button
        Me.cmd帳票作成 = New System.Windows.Forms.Button
        Me.cmdヘルプ = New System.Windows.Forms.Button
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.txt翌年に繰り越して徴収する金額10 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額1 = New System.Windows.Forms.TextBox
        Me.過不足金額BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet
        Me.txt翌年に繰り越して徴収する金額2 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額3 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額4 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額5 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額6 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額7 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額8 = New System.Windows.Forms.TextBox
        Me.txt翌年に繰り越して徴収する金額9 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額10 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額1 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額3 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額5 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額7 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額9 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額8 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額6 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額4 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する金額2 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額10 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額1 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額5 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額9 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額6 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額2 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額4 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額8 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額7 = New System.Windows.Forms.TextBox
        Me.txt翌年において還付する金額3 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額10 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額1 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額9 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額2 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額8 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額3 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額7 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額4 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額6 = New System.Windows.Forms.TextBox
        Me.txt本年中に還付する金額5 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額10 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額1 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額2 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額3 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額4 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額5 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額6 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額7 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額8 = New System.Windows.Forms.TextBox
        Me.txt差引還付する金額9 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額10 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額1 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額3 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額5 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額7 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額9 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額8 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額6 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額4 = New System.Windows.Forms.TextBox
        Me.txt未払い給与に関わる未徴収の税額に充当する金額2 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額10 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額1 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額5 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額9 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額6 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額2 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額4 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額8 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額7 = New System.Windows.Forms.TextBox
        Me.txt本年度最後の給与から徴収する税額に充当する金額3 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額10 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額1 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額9 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額2 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額8 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額3 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額7 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額4 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額6 = New System.Windows.Forms.TextBox
        Me.txt差引超過不足額5 = New System.Windows.Forms.TextBox
        Me.txt氏名10 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txt氏名9 = New System.Windows.Forms.TextBox
        Me.txt氏名8 = New System.Windows.Forms.TextBox
        Me.txt氏名7 = New System.Windows.Forms.TextBox
        Me.txt氏名6 = New System.Windows.Forms.TextBox
        Me.txt氏名5 = New System.Windows.Forms.TextBox
        Me.txt氏名4 = New System.Windows.Forms.TextBox
        Me.txt氏名3 = New System.Windows.Forms.TextBox
        Me.txt氏名2 = New System.Windows.Forms.TextBox
        Me.txt氏名1 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape259 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape258 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape257 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape256 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape255 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape254 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape253 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape252 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape251 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape250 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape237 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape236 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape235 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape234 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape233 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape232 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape231 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape230 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape229 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape228 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape215 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape214 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape213 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape212 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape211 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape210 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape209 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape208 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape207 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape206 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape193 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape192 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape191 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape190 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape189 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape188 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape187 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape186 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape185 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape184 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape171 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape170 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape169 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape168 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape167 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape166 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape165 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape164 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape163 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape162 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape149 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape148 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape147 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape146 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape145 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape144 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape143 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape142 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape141 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape140 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape127 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape126 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape125 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape124 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape123 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape122 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape121 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape120 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape119 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape118 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape105 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape104 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape103 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape102 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape101 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape100 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape99 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape98 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape97 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape96 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape83 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape82 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape81 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape80 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape79 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape78 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape77 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape76 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape75 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape74 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape61 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape60 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape59 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape58 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape57 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape56 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape55 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape54 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape53 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape52 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.過不足金額TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.過不足金額TableAdapter
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.過不足金額BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label241)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額10)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額1)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額2)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額3)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額4)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額5)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額6)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額7)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額8)
        Me.Panel1.Controls.Add(Me.txt翌年に繰り越して徴収する金額9)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額10)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額1)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額3)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額5)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額7)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額9)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額8)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額6)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額4)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する金額2)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額10)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額1)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額5)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額9)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額6)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額2)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額4)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額8)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額7)
        Me.Panel1.Controls.Add(Me.txt翌年において還付する金額3)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額10)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額1)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額9)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額2)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額8)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額3)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額7)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額4)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額6)
        Me.Panel1.Controls.Add(Me.txt本年中に還付する金額5)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額10)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額1)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額2)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額3)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額4)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額5)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額6)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額7)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額8)
        Me.Panel1.Controls.Add(Me.txt差引還付する金額9)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額10)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額1)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額3)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額5)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額7)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額9)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額8)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額6)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額4)
        Me.Panel1.Controls.Add(Me.txt未払い給与に関わる未徴収の税額に充当する金額2)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額10)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額1)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額5)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額9)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額6)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額2)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額4)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額8)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額7)
        Me.Panel1.Controls.Add(Me.txt本年度最後の給与から徴収する税額に充当する金額3)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額10)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額1)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額9)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額2)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額8)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額3)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額7)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額4)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額6)
        Me.Panel1.Controls.Add(Me.txt差引超過不足額5)
        Me.Panel1.Controls.Add(Me.txt氏名10)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.txt氏名9)
        Me.Panel1.Controls.Add(Me.txt氏名8)
        Me.Panel1.Controls.Add(Me.txt氏名7)
        Me.Panel1.Controls.Add(Me.txt氏名6)
        Me.Panel1.Controls.Add(Me.txt氏名5)
        Me.Panel1.Controls.Add(Me.txt氏名4)
        Me.Panel1.Controls.Add(Me.txt氏名3)
        Me.Panel1.Controls.Add(Me.txt氏名2)
        Me.Panel1.Controls.Add(Me.txt氏名1)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1222, 301)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(34, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "不足額（＋）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 の精算"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Purple
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.cmd閉じる)
        Me.Panel10.Controls.Add(Me.cmd帳票作成)
        Me.Panel10.Controls.Add(Me.cmdヘルプ)
        Me.Panel10.Controls.Add(Me.RadioButton10)
        Me.Panel10.Controls.Add(Me.RadioButton8)
        Me.Panel10.Controls.Add(Me.RadioButton6)
        Me.Panel10.Controls.Add(Me.RadioButton4)
        Me.Panel10.Controls.Add(Me.RadioButton2)
        Me.Panel10.Controls.Add(Me.RadioButton9)
        Me.Panel10.Controls.Add(Me.RadioButton7)
        Me.Panel10.Controls.Add(Me.RadioButton5)
        Me.Panel10.Controls.Add(Me.RadioButton3)
        Me.Panel10.Controls.Add(Me.RadioButton1)
        Me.Panel10.Location = New System.Drawing.Point(773, 17)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(429, 36)
        Me.Panel10.TabIndex = 93
        '
        'cmd閉じる
        '
        Me.cmd閉じる.BackColor = System.Drawing.SystemColors.Control
        Me.cmd閉じる.Location = New System.Drawing.Point(356, 3)
        Me.cmd閉じる.Name = "cmd閉じる"
        Me.cmd閉じる.Size = New System.Drawing.Size(59, 28)
        Me.cmd閉じる.TabIndex = 2
        Me.cmd閉じる.Text = "閉じる"
        Me.cmd閉じる.UseVisualStyleBackColor = False
        '
        'cmd帳票作成
        '
        Me.cmd帳票作成.BackColor = System.Drawing.SystemColors.Control
        Me.cmd帳票作成.Location = New System.Drawing.Point(288, 3)
        Me.cmd帳票作成.Name = "cmd帳票作成"
        Me.cmd帳票作成.Size = New System.Drawing.Size(66, 28)
        Me.cmd帳票作成.TabIndex = 1
        Me.cmd帳票作成.Text = "帳票作成"
        Me.cmd帳票作成.UseVisualStyleBackColor = False
        '
        'cmdヘルプ
        '
        Me.cmdヘルプ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdヘルプ.Location = New System.Drawing.Point(223, 3)
        Me.cmdヘルプ.Name = "cmdヘルプ"
        Me.cmdヘルプ.Size = New System.Drawing.Size(62, 28)
        Me.cmdヘルプ.TabIndex = 1
        Me.cmdヘルプ.Text = "ヘルプ"
        Me.cmdヘルプ.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton10.Location = New System.Drawing.Point(183, 5)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(27, 22)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "10"
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton8.Location = New System.Drawing.Point(145, 5)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "8"
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton6.Location = New System.Drawing.Point(107, 5)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "6"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton4.Location = New System.Drawing.Point(70, 5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "4"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Location = New System.Drawing.Point(32, 5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "2"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton9.Location = New System.Drawing.Point(164, 5)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "9"
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton7.Location = New System.Drawing.Point(126, 5)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.Text = "7"
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton5.Location = New System.Drawing.Point(89, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "5"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton3.Location = New System.Drawing.Point(51, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "3"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(21, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(998, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 26)
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(1009, 45)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(121, 12)
        Me.Label241.TabIndex = 92
        Me.Label241.Text = "年分　過不足金額一覧"
        '
        'txt翌年に繰り越して徴収する金額10
        '
        Me.txt翌年に繰り越して徴収する金額10.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額10.Location = New System.Drawing.Point(1119, 265)
        Me.txt翌年に繰り越して徴収する金額10.Name = "txt翌年に繰り越して徴収する金額10"
        Me.txt翌年に繰り越して徴収する金額10.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額10.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額1
        '
        Me.txt翌年に繰り越して徴収する金額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.過不足金額BindingSource, "翌年に繰越して徴収する金額", True))
        Me.txt翌年に繰り越して徴収する金額1.Location = New System.Drawing.Point(381, 265)
        Me.txt翌年に繰り越して徴収する金額1.Name = "txt翌年に繰り越して徴収する金額1"
        Me.txt翌年に繰り越して徴収する金額1.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額1.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '過不足金額BindingSource
        '
        Me.過不足金額BindingSource.DataMember = "過不足金額"
        Me.過不足金額BindingSource.DataSource = Me.給与計算体験版DBDataSet
        '
        '給与計算体験版DBDataSet
        '
        Me.給与計算体験版DBDataSet.DataSetName = "給与計算体験版DBDataSet"
        Me.給与計算体験版DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txt翌年に繰り越して徴収する金額2
        '
        Me.txt翌年に繰り越して徴収する金額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額2.Location = New System.Drawing.Point(463, 265)
        Me.txt翌年に繰り越して徴収する金額2.Name = "txt翌年に繰り越して徴収する金額2"
        Me.txt翌年に繰り越して徴収する金額2.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額2.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額3
        '
        Me.txt翌年に繰り越して徴収する金額3.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額3.Location = New System.Drawing.Point(544, 265)
        Me.txt翌年に繰り越して徴収する金額3.Name = "txt翌年に繰り越して徴収する金額3"
        Me.txt翌年に繰り越して徴収する金額3.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額3.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額4
        '
        Me.txt翌年に繰り越して徴収する金額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額4.Location = New System.Drawing.Point(626, 265)
        Me.txt翌年に繰り越して徴収する金額4.Name = "txt翌年に繰り越して徴収する金額4"
        Me.txt翌年に繰り越して徴収する金額4.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額4.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額5
        '
        Me.txt翌年に繰り越して徴収する金額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額5.Location = New System.Drawing.Point(709, 265)
        Me.txt翌年に繰り越して徴収する金額5.Name = "txt翌年に繰り越して徴収する金額5"
        Me.txt翌年に繰り越して徴収する金額5.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額5.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額6
        '
        Me.txt翌年に繰り越して徴収する金額6.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額6.Location = New System.Drawing.Point(791, 264)
        Me.txt翌年に繰り越して徴収する金額6.Name = "txt翌年に繰り越して徴収する金額6"
        Me.txt翌年に繰り越して徴収する金額6.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額6.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額7
        '
        Me.txt翌年に繰り越して徴収する金額7.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額7.Location = New System.Drawing.Point(873, 265)
        Me.txt翌年に繰り越して徴収する金額7.Name = "txt翌年に繰り越して徴収する金額7"
        Me.txt翌年に繰り越して徴収する金額7.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額7.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額8
        '
        Me.txt翌年に繰り越して徴収する金額8.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額8.Location = New System.Drawing.Point(956, 265)
        Me.txt翌年に繰り越して徴収する金額8.Name = "txt翌年に繰り越して徴収する金額8"
        Me.txt翌年に繰り越して徴収する金額8.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額8.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年に繰り越して徴収する金額9
        '
        Me.txt翌年に繰り越して徴収する金額9.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年に繰り越して徴収する金額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年に繰り越して徴収する金額9.Location = New System.Drawing.Point(1036, 265)
        Me.txt翌年に繰り越して徴収する金額9.Name = "txt翌年に繰り越して徴収する金額9"
        Me.txt翌年に繰り越して徴収する金額9.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年に繰り越して徴収する金額9.TabIndex = 3
        Me.txt翌年に繰り越して徴収する金額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額10
        '
        Me.txt本年度最後の給与から徴収する金額10.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額10.Location = New System.Drawing.Point(1119, 244)
        Me.txt本年度最後の給与から徴収する金額10.Name = "txt本年度最後の給与から徴収する金額10"
        Me.txt本年度最後の給与から徴収する金額10.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額10.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額1
        '
        Me.txt本年度最後の給与から徴収する金額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.過不足金額BindingSource, "最後の給与から徴収する金額", True))
        Me.txt本年度最後の給与から徴収する金額1.Location = New System.Drawing.Point(381, 244)
        Me.txt本年度最後の給与から徴収する金額1.Name = "txt本年度最後の給与から徴収する金額1"
        Me.txt本年度最後の給与から徴収する金額1.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額1.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額3
        '
        Me.txt本年度最後の給与から徴収する金額3.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額3.Location = New System.Drawing.Point(544, 244)
        Me.txt本年度最後の給与から徴収する金額3.Name = "txt本年度最後の給与から徴収する金額3"
        Me.txt本年度最後の給与から徴収する金額3.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額3.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額5
        '
        Me.txt本年度最後の給与から徴収する金額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額5.Location = New System.Drawing.Point(709, 244)
        Me.txt本年度最後の給与から徴収する金額5.Name = "txt本年度最後の給与から徴収する金額5"
        Me.txt本年度最後の給与から徴収する金額5.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額5.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額7
        '
        Me.txt本年度最後の給与から徴収する金額7.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額7.Location = New System.Drawing.Point(873, 244)
        Me.txt本年度最後の給与から徴収する金額7.Name = "txt本年度最後の給与から徴収する金額7"
        Me.txt本年度最後の給与から徴収する金額7.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額7.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額9
        '
        Me.txt本年度最後の給与から徴収する金額9.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額9.Location = New System.Drawing.Point(1036, 244)
        Me.txt本年度最後の給与から徴収する金額9.Name = "txt本年度最後の給与から徴収する金額9"
        Me.txt本年度最後の給与から徴収する金額9.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額9.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額8
        '
        Me.txt本年度最後の給与から徴収する金額8.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額8.Location = New System.Drawing.Point(955, 244)
        Me.txt本年度最後の給与から徴収する金額8.Name = "txt本年度最後の給与から徴収する金額8"
        Me.txt本年度最後の給与から徴収する金額8.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額8.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額6
        '
        Me.txt本年度最後の給与から徴収する金額6.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額6.Location = New System.Drawing.Point(791, 243)
        Me.txt本年度最後の給与から徴収する金額6.Name = "txt本年度最後の給与から徴収する金額6"
        Me.txt本年度最後の給与から徴収する金額6.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額6.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額4
        '
        Me.txt本年度最後の給与から徴収する金額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額4.Location = New System.Drawing.Point(626, 244)
        Me.txt本年度最後の給与から徴収する金額4.Name = "txt本年度最後の給与から徴収する金額4"
        Me.txt本年度最後の給与から徴収する金額4.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額4.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt本年度最後の給与から徴収する金額2
        '
        Me.txt本年度最後の給与から徴収する金額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt本年度最後の給与から徴収する金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt本年度最後の給与から徴収する金額2.Location = New System.Drawing.Point(463, 244)
        Me.txt本年度最後の給与から徴収する金額2.Name = "txt本年度最後の給与から徴収する金額2"
        Me.txt本年度最後の給与から徴収する金額2.Size = New System.Drawing.Size(77, 12)
        Me.txt本年度最後の給与から徴収する金額2.TabIndex = 3
        Me.txt本年度最後の給与から徴収する金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額10
        '
        Me.txt翌年において還付する金額10.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額10.Location = New System.Drawing.Point(1119, 222)
        Me.txt翌年において還付する金額10.Name = "txt翌年において還付する金額10"
        Me.txt翌年において還付する金額10.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額10.TabIndex = 3
        Me.txt翌年において還付する金額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額1
        '
        Me.txt翌年において還付する金額1.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額1.Location = New System.Drawing.Point(381, 222)
        Me.txt翌年において還付する金額1.Name = "txt翌年において還付する金額1"
        Me.txt翌年において還付する金額1.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額1.TabIndex = 3
        Me.txt翌年において還付する金額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額5
        '
        Me.txt翌年において還付する金額5.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額5.Location = New System.Drawing.Point(709, 222)
        Me.txt翌年において還付する金額5.Name = "txt翌年において還付する金額5"
        Me.txt翌年において還付する金額5.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額5.TabIndex = 3
        Me.txt翌年において還付する金額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額9
        '
        Me.txt翌年において還付する金額9.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額9.Location = New System.Drawing.Point(1036, 222)
        Me.txt翌年において還付する金額9.Name = "txt翌年において還付する金額9"
        Me.txt翌年において還付する金額9.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額9.TabIndex = 3
        Me.txt翌年において還付する金額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額6
        '
        Me.txt翌年において還付する金額6.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額6.Location = New System.Drawing.Point(791, 221)
        Me.txt翌年において還付する金額6.Name = "txt翌年において還付する金額6"
        Me.txt翌年において還付する金額6.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額6.TabIndex = 3
        Me.txt翌年において還付する金額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額2
        '
        Me.txt翌年において還付する金額2.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額2.Location = New System.Drawing.Point(463, 222)
        Me.txt翌年において還付する金額2.Name = "txt翌年において還付する金額2"
        Me.txt翌年において還付する金額2.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額2.TabIndex = 3
        Me.txt翌年において還付する金額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額4
        '
        Me.txt翌年において還付する金額4.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額4.Location = New System.Drawing.Point(626, 222)
        Me.txt翌年において還付する金額4.Name = "txt翌年において還付する金額4"
        Me.txt翌年において還付する金額4.Size = New System.Drawing.Size(77, 12)
        Me.txt翌年において還付する金額4.TabIndex = 3
        Me.txt翌年において還付する金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt翌年において還付する金額8
        '
        Me.txt翌年において還付する金額8.BackColor = System.Drawing.SystemColors.Info
        Me.txt翌年において還付する金額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt翌年において還付する金額8.Location = New System.Drawing.Point(955, 222)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub
End Class
