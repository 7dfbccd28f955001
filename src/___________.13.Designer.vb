<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 配偶者特別控除の申告書
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt退職所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt退職所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt退職所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt退職所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt退職所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt退職所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt退職所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt退職所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt退職所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt退職所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt退職所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt退職所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt退職所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt退職所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt退職所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt控除対象者の配偶者の有無5 = New System.Windows.Forms.TextBox()
        Me.txt控除対象者の配偶者の有無1 = New System.Windows.Forms.TextBox()
        Me.txt控除対象者の配偶者の有無3 = New System.Windows.Forms.TextBox()
        Me.txt控除対象者の配偶者の有無4 = New System.Windows.Forms.TextBox()
        Me.txt控除対象者の配偶者の有無2 = New System.Windows.Forms.TextBox()
        Me.txt配偶者の特別控除額5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者の特別控除額3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者の特別控除額4 = New System.Windows.Forms.TextBox()
        Me.txt配偶者の特別控除額2 = New System.Windows.Forms.TextBox()
        Me.txt配偶者の特別控除額1 = New System.Windows.Forms.TextBox()
        Me.txt合計所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt合計所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt合計所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt合計所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt合計所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt他所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt他所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt他所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt他所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt他所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt他所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt他所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt他所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt他所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt他所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt他所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt他所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt他所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt他所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt他所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt不動産所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt配当所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt配当所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt配当所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt配当所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt配当所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt配当所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt配当所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt配当所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt配当所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt配当所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt配当所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt配当所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt配当所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt配当所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt配当所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt雑所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt雑所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt雑所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt雑所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt雑所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt雑所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt雑所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt雑所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt雑所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt雑所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt雑所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt雑所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt雑所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt雑所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt雑所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt事業所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt事業所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt事業所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt事業所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt事業所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt事業所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt事業所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt事業所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt事業所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt事業所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt事業所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt事業所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt事業所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt事業所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt事業所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt給与所得所得金額5 = New System.Windows.Forms.TextBox()
        Me.txt給与所得必要経費5 = New System.Windows.Forms.TextBox()
        Me.txt給与所得収入5 = New System.Windows.Forms.TextBox()
        Me.txt給与所得所得金額4 = New System.Windows.Forms.TextBox()
        Me.txt給与所得必要経費4 = New System.Windows.Forms.TextBox()
        Me.txt給与所得収入4 = New System.Windows.Forms.TextBox()
        Me.txt給与所得所得金額3 = New System.Windows.Forms.TextBox()
        Me.txt給与所得必要経費3 = New System.Windows.Forms.TextBox()
        Me.txt給与所得収入3 = New System.Windows.Forms.TextBox()
        Me.txt給与所得所得金額2 = New System.Windows.Forms.TextBox()
        Me.txt給与所得必要経費2 = New System.Windows.Forms.TextBox()
        Me.txt給与所得収入2 = New System.Windows.Forms.TextBox()
        Me.txt給与所得所得金額1 = New System.Windows.Forms.TextBox()
        Me.txt給与所得必要経費1 = New System.Windows.Forms.TextBox()
        Me.txt給与所得収入1 = New System.Windows.Forms.TextBox()
        Me.txt配偶者氏名5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者氏名4 = New System.Windows.Forms.TextBox()
        Me.txt配偶者氏名3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者氏名2 = New System.Windows.Forms.TextBox()
        Me.txt配偶者氏名1 = New System.Windows.Forms.TextBox()
        Me.配偶者特別控除申告書BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.txt氏名5 = New System.Windows.Forms.TextBox()
        Me.txt氏名4 = New System.Windows.Forms.TextBox()
        Me.txt氏名3 = New System.Windows.Forms.TextBox()
        Me.txt氏名2 = New System.Windows.Forms.TextBox()
        Me.txt氏名1 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdチェックリスト = New System.Windows.Forms.Button()
        Me.cmd閉じる = New System.Windows.Forms.Button()
        Me.cmd登録 = New System.Windows.Forms.Button()
        Me.cmd帳票作成 = New System.Windows.Forms.Button()
        Me.cmdヘルプ = New System.Windows.Forms.Button()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape118 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape117 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape116 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape115 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape114 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape113 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape112 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape111 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape110 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape109 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape108 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape107 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape106 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape105 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape104 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape103 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape102 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape101 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape100 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape99 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape98 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape97 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape96 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape95 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape94 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape93 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape92 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape91 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape90 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape89 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape88 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape87 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape86 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape85 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape84 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape83 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape82 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape81 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape80 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape79 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape78 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape77 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape76 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape75 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape74 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape73 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape72 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape71 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape70 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape69 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape68 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape67 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape66 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape65 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape64 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape63 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape62 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape61 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape60 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape59 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape58 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape57 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape56 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape55 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape54 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape53 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape52 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape51 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape50 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape49 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape48 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape47 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape46 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape34 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape33 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape32 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape25 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.配偶者特別控除申告書TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.配偶者特別控除申告書TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.配偶者特別控除申告書BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(23, 153)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(279, 22)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(29, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "氏名"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape2.Location = New System.Drawing.Point(23, 175)
        Me.RectangleShape2.Name = "RectangleShape1"
        Me.RectangleShape2.Size = New System.Drawing.Size(279, 22)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(29, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "配偶者氏名"
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape3.Location = New System.Drawing.Point(23, 197)
        Me.RectangleShape3.Name = "RectangleShape1"
        Me.RectangleShape3.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape4.Location = New System.Drawing.Point(23, 219)
        Me.RectangleShape4.Name = "RectangleShape1"
        Me.RectangleShape4.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape5.Location = New System.Drawing.Point(23, 241)
        Me.RectangleShape5.Name = "RectangleShape1"
        Me.RectangleShape5.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape6.Location = New System.Drawing.Point(23, 263)
        Me.RectangleShape6.Name = "RectangleShape1"
        Me.RectangleShape6.Size = New System.Drawing.Size(279, 22)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(29, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "所得の種類"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(29, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "給与所得"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(29, 245)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "事業所得"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(29, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "雑所得"
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape7.Location = New System.Drawing.Point(23, 285)
        Me.RectangleShape7.Name = "RectangleShape1"
        Me.RectangleShape7.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape8.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape8.Location = New System.Drawing.Point(23, 307)
        Me.RectangleShape8.Name = "RectangleShape1"
        Me.RectangleShape8.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape9.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape9.Location = New System.Drawing.Point(23, 329)
        Me.RectangleShape9.Name = "RectangleShape1"
        Me.RectangleShape9.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape10.Location = New System.Drawing.Point(23, 351)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(279, 22)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(29, 291)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "配当所得"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(29, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "不動産所得"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(29, 333)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "退職所得"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(29, 356)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "1～6以外の所得"
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape11.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape11.Location = New System.Drawing.Point(23, 373)
        Me.RectangleShape11.Name = "RectangleShape1"
        Me.RectangleShape11.Size = New System.Drawing.Size(279, 22)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape12.Cursor = System.Windows.Forms.Cursors.Default
        Me.RectangleShape12.Location = New System.Drawing.Point(23, 417)
        Me.RectangleShape12.Name = "RectangleShape1"
        Me.RectangleShape12.Size = New System.Drawing.Size(279, 40)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.txt退職所得収入1)
        Me.Panel1.Controls.Add(Me.txt退職所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt退職所得収入3)
        Me.Panel1.Controls.Add(Me.txt退職所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt退職所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt退職所得収入4)
        Me.Panel1.Controls.Add(Me.txt退職所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt退職所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt退職所得収入2)
        Me.Panel1.Controls.Add(Me.txt退職所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt退職所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt退職所得収入5)
        Me.Panel1.Controls.Add(Me.txt退職所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt退職所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt退職所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt控除対象者の配偶者の有無5)
        Me.Panel1.Controls.Add(Me.txt控除対象者の配偶者の有無1)
        Me.Panel1.Controls.Add(Me.txt控除対象者の配偶者の有無3)
        Me.Panel1.Controls.Add(Me.txt控除対象者の配偶者の有無4)
        Me.Panel1.Controls.Add(Me.txt控除対象者の配偶者の有無2)
        Me.Panel1.Controls.Add(Me.txt配偶者の特別控除額5)
        Me.Panel1.Controls.Add(Me.txt配偶者の特別控除額3)
        Me.Panel1.Controls.Add(Me.txt配偶者の特別控除額4)
        Me.Panel1.Controls.Add(Me.txt配偶者の特別控除額2)
        Me.Panel1.Controls.Add(Me.txt配偶者の特別控除額1)
        Me.Panel1.Controls.Add(Me.txt合計所得金額5)
        Me.Panel1.Controls.Add(Me.txt合計所得金額3)
        Me.Panel1.Controls.Add(Me.txt合計所得金額4)
        Me.Panel1.Controls.Add(Me.txt合計所得金額2)
        Me.Panel1.Controls.Add(Me.txt合計所得金額1)
        Me.Panel1.Controls.Add(Me.txt他所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt他所得収入1)
        Me.Panel1.Controls.Add(Me.txt他所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt他所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt他所得収入3)
        Me.Panel1.Controls.Add(Me.txt他所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt他所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt他所得収入5)
        Me.Panel1.Controls.Add(Me.txt他所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt他所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt他所得収入4)
        Me.Panel1.Controls.Add(Me.txt他所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt他所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt他所得収入2)
        Me.Panel1.Controls.Add(Me.txt他所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt不動産所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt不動産所得収入1)
        Me.Panel1.Controls.Add(Me.txt不動産所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt不動産所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt不動産所得収入5)
        Me.Panel1.Controls.Add(Me.txt不動産所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt不動産所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt不動産所得収入2)
        Me.Panel1.Controls.Add(Me.txt不動産所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt不動産所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt不動産所得収入4)
        Me.Panel1.Controls.Add(Me.txt不動産所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt不動産所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt不動産所得収入3)
        Me.Panel1.Controls.Add(Me.txt不動産所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt配当所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt配当所得収入1)
        Me.Panel1.Controls.Add(Me.txt配当所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt配当所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt配当所得収入2)
        Me.Panel1.Controls.Add(Me.txt配当所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt配当所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt配当所得収入3)
        Me.Panel1.Controls.Add(Me.txt配当所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt配当所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt配当所得収入4)
        Me.Panel1.Controls.Add(Me.txt配当所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt配当所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt配当所得収入5)
        Me.Panel1.Controls.Add(Me.txt配当所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt雑所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt雑所得収入1)
        Me.Panel1.Controls.Add(Me.txt雑所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt雑所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt雑所得収入3)
        Me.Panel1.Controls.Add(Me.txt雑所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt雑所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt雑所得収入5)
        Me.Panel1.Controls.Add(Me.txt雑所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt雑所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt雑所得収入4)
        Me.Panel1.Controls.Add(Me.txt雑所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt雑所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt雑所得収入2)
        Me.Panel1.Controls.Add(Me.txt雑所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt事業所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt事業所得収入1)
        Me.Panel1.Controls.Add(Me.txt事業所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt事業所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt事業所得収入5)
        Me.Panel1.Controls.Add(Me.txt事業所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt事業所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt事業所得収入2)
        Me.Panel1.Controls.Add(Me.txt事業所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt事業所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt事業所得収入4)
        Me.Panel1.Controls.Add(Me.txt事業所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt事業所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt事業所得収入3)
        Me.Panel1.Controls.Add(Me.txt事業所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt給与所得所得金額5)
        Me.Panel1.Controls.Add(Me.txt給与所得必要経費5)
        Me.Panel1.Controls.Add(Me.txt給与所得収入5)
        Me.Panel1.Controls.Add(Me.txt給与所得所得金額4)
        Me.Panel1.Controls.Add(Me.txt給与所得必要経費4)
        Me.Panel1.Controls.Add(Me.txt給与所得収入4)
        Me.Panel1.Controls.Add(Me.txt給与所得所得金額3)
        Me.Panel1.Controls.Add(Me.txt給与所得必要経費3)
        Me.Panel1.Controls.Add(Me.txt給与所得収入3)
        Me.Panel1.Controls.Add(Me.txt給与所得所得金額2)
        Me.Panel1.Controls.Add(Me.txt給与所得必要経費2)
        Me.Panel1.Controls.Add(Me.txt給与所得収入2)
        Me.Panel1.Controls.Add(Me.txt給与所得所得金額1)
        Me.Panel1.Controls.Add(Me.txt給与所得必要経費1)
        Me.Panel1.Controls.Add(Me.txt給与所得収入1)
        Me.Panel1.Controls.Add(Me.txt配偶者氏名5)
        Me.Panel1.Controls.Add(Me.txt配偶者氏名4)
        Me.Panel1.Controls.Add(Me.txt配偶者氏名3)
        Me.Panel1.Controls.Add(Me.txt配偶者氏名2)
        Me.Panel1.Controls.Add(Me.txt配偶者氏名1)
        Me.Panel1.Controls.Add(Me.txt氏名5)
        Me.Panel1.Controls.Add(Me.txt氏名4)
        Me.Panel1.Controls.Add(Me.txt氏名3)
        Me.Panel1.Controls.Add(Me.txt氏名2)
        Me.Panel1.Controls.Add(Me.txt氏名1)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Location = New System.Drawing.Point(0, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1452, 486)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Location = New System.Drawing.Point(495, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(285, 50)
        Me.Panel2.TabIndex = 99
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(11, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(264, 36)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "給与所得から回収した「給与所得者の保険料控除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "申告書　兼　給与所得者配偶者特別控除申告書」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基に入力する。黄色のセルが入力欄"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(499, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(285, 50)
        Me.Panel3.TabIndex = 98
        '
        'txt退職所得収入1
        '
        Me.txt退職所得収入1.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得収入1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得収入1.Location = New System.Drawing.Point(307, 335)
        Me.txt退職所得収入1.Name = "txt退職所得収入1"
        Me.txt退職所得収入1.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得収入1.TabIndex = 97
        Me.txt退職所得収入1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得所得金額4
        '
        Me.txt退職所得所得金額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt退職所得所得金額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得所得金額4.Location = New System.Drawing.Point(1107, 335)
        Me.txt退職所得所得金額4.Name = "txt退職所得所得金額4"
        Me.txt退職所得所得金額4.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得所得金額4.TabIndex = 97
        Me.txt退職所得所得金額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得収入3
        '
        Me.txt退職所得収入3.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得収入3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得収入3.Location = New System.Drawing.Point(744, 335)
        Me.txt退職所得収入3.Name = "txt退職所得収入3"
        Me.txt退職所得収入3.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得収入3.TabIndex = 97
        Me.txt退職所得収入3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得必要経費1
        '
        Me.txt退職所得必要経費1.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得必要経費1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得必要経費1.Location = New System.Drawing.Point(379, 335)
        Me.txt退職所得必要経費1.Name = "txt退職所得必要経費1"
        Me.txt退職所得必要経費1.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得必要経費1.TabIndex = 97
        Me.txt退職所得必要経費1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得必要経費2
        '
        Me.txt退職所得必要経費2.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得必要経費2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得必要経費2.Location = New System.Drawing.Point(599, 335)
        Me.txt退職所得必要経費2.Name = "txt退職所得必要経費2"
        Me.txt退職所得必要経費2.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得必要経費2.TabIndex = 97
        Me.txt退職所得必要経費2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt退職所得収入4
        '
        Me.txt退職所得収入4.BackColor = System.Drawing.SystemColors.Info
        Me.txt退職所得収入4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt退職所得収入4.Location = New System.Drawing.Point(964, 335)
        Me.txt退職所得収入4.Name = "txt退職所得収入4"
        Me.txt退職所得収入4.Size = New System.Drawing.Size(66, 12)
        Me.txt退職所得収入4.TabIndex = 97
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
