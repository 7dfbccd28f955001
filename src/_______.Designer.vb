Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt年調給与額1 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額8 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額6 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額9 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額3 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額4 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額7 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額10 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額2 = New System.Windows.Forms.TextBox()
        Me.txt年調給与額5 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除1 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除1 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除5 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除10 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除10 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除1 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除10 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除5 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除6 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除9 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除3 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除9 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除2 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除7 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除4 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除6 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除7 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除2 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除4 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除9 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除7 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除2 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除8 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除8 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除6 = New System.Windows.Forms.TextBox()
        Me.txt寡婦控除8 = New System.Windows.Forms.TextBox()
        Me.txt配偶者特別控除3 = New System.Windows.Forms.TextBox()
        Me.txt老年者控除4 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期1 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期10 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人1 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般5 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人5 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期2 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人10 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般6 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人9 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期3 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期2 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般4 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人6 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期4 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期4 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般7 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人2 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期5 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期6 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般3 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人4 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期6 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期8 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般8 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人8 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期7 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期9 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般2 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人7 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期8 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期7 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般9 = New System.Windows.Forms.TextBox()
        Me.txt_11_個人3 = New System.Windows.Forms.TextBox()
        Me.txt_12_短期9 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期5 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般1 = New System.Windows.Forms.TextBox()
        Me.txt_11_一般10 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期10 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期3 = New System.Windows.Forms.TextBox()
        Me.txt_12_長期1 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期1 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期10 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般5 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期2 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般6 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期3 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般4 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期4 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般7 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期5 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般3 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期6 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般8 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期7 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般2 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期8 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般9 = New System.Windows.Forms.TextBox()
        Me.txt_22_短期9 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般1 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期10 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期1 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期3 = New System.Windows.Forms.TextBox()
        Me.txt_21_一般10 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期5 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人3 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期7 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人7 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期9 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人8 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期8 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人4 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期6 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人2 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期4 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人6 = New System.Windows.Forms.TextBox()
        Me.txt_22_長期2 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人9 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人10 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人5 = New System.Windows.Forms.TextBox()
        Me.txt_21_個人1 = New System.Windows.Forms.TextBox()
        Me.txt_20_1 = New System.Windows.Forms.TextBox()
        Me.txt_20_10 = New System.Windows.Forms.TextBox()
        Me.txt_20_2 = New System.Windows.Forms.TextBox()
        Me.txt_20_3 = New System.Windows.Forms.TextBox()
        Me.txt_20_4 = New System.Windows.Forms.TextBox()
        Me.txt_20_5 = New System.Windows.Forms.TextBox()
        Me.txt_20_6 = New System.Windows.Forms.TextBox()
        Me.txt_20_7 = New System.Windows.Forms.TextBox()
        Me.txt_20_8 = New System.Windows.Forms.TextBox()
        Me.txt_20_9 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.txt_19_10 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.txt_19_1 = New System.Windows.Forms.TextBox()
        Me.txt_17_2 = New System.Windows.Forms.TextBox()
        Me.txt_19_9 = New System.Windows.Forms.TextBox()
        Me.txt_17_4 = New System.Windows.Forms.TextBox()
        Me.txt_19_2 = New System.Windows.Forms.TextBox()
        Me.txt_17_6 = New System.Windows.Forms.TextBox()
        Me.txt_19_8 = New System.Windows.Forms.TextBox()
        Me.txt_17_8 = New System.Windows.Forms.TextBox()
        Me.txt_19_3 = New System.Windows.Forms.TextBox()
        Me.txt_17_9 = New System.Windows.Forms.TextBox()
        Me.txt_19_7 = New System.Windows.Forms.TextBox()
        Me.txt_17_7 = New System.Windows.Forms.TextBox()
        Me.txt_19_4 = New System.Windows.Forms.TextBox()
        Me.txt_17_5 = New System.Windows.Forms.TextBox()
        Me.txt_19_6 = New System.Windows.Forms.TextBox()
        Me.txt_17_3 = New System.Windows.Forms.TextBox()
        Me.txt_19_5 = New System.Windows.Forms.TextBox()
        Me.txt_17_1 = New System.Windows.Forms.TextBox()
        Me.txt_18_10 = New System.Windows.Forms.TextBox()
        Me.txt_17_10 = New System.Windows.Forms.TextBox()
        Me.txt_18_1 = New System.Windows.Forms.TextBox()
        Me.txt_18_9 = New System.Windows.Forms.TextBox()
        Me.txt_18_2 = New System.Windows.Forms.TextBox()
        Me.txt_18_8 = New System.Windows.Forms.TextBox()
        Me.txt_18_3 = New System.Windows.Forms.TextBox()
        Me.txt_18_7 = New System.Windows.Forms.TextBox()
        Me.txt_18_4 = New System.Windows.Forms.TextBox()
        Me.txt_18_6 = New System.Windows.Forms.TextBox()
        Me.txt_18_5 = New System.Windows.Forms.TextBox()
        Me.txt_16_1 = New System.Windows.Forms.TextBox()
        Me.txt_16_10 = New System.Windows.Forms.TextBox()
        Me.txt_16_5 = New System.Windows.Forms.TextBox()
        Me.txt_16_9 = New System.Windows.Forms.TextBox()
        Me.txt_16_6 = New System.Windows.Forms.TextBox()
        Me.txt_16_2 = New System.Windows.Forms.TextBox()
        Me.txt_16_4 = New System.Windows.Forms.TextBox()
        Me.txt_16_8 = New System.Windows.Forms.TextBox()
        Me.txt_16_7 = New System.Windows.Forms.TextBox()
        Me.txt_16_3 = New System.Windows.Forms.TextBox()
        Me.txt_15_1 = New System.Windows.Forms.TextBox()
        Me.txt_15_10 = New System.Windows.Forms.TextBox()
        Me.txt_15_9 = New System.Windows.Forms.TextBox()
        Me.txt_15_2 = New System.Windows.Forms.TextBox()
        Me.txt_15_8 = New System.Windows.Forms.TextBox()
        Me.txt_15_3 = New System.Windows.Forms.TextBox()
        Me.txt_15_7 = New System.Windows.Forms.TextBox()
        Me.txt_15_4 = New System.Windows.Forms.TextBox()
        Me.txt_15_6 = New System.Windows.Forms.TextBox()
        Me.txt_15_5 = New System.Windows.Forms.TextBox()
        Me.txt_14_1 = New System.Windows.Forms.TextBox()
        Me.txt_14_10 = New System.Windows.Forms.TextBox()
        Me.txt_14_2 = New System.Windows.Forms.TextBox()
        Me.txt_14_3 = New System.Windows.Forms.TextBox()
        Me.txt_14_4 = New System.Windows.Forms.TextBox()
        Me.txt_14_5 = New System.Windows.Forms.TextBox()
        Me.txt_14_6 = New System.Windows.Forms.TextBox()
        Me.txt_14_7 = New System.Windows.Forms.TextBox()
        Me.txt_14_8 = New System.Windows.Forms.TextBox()
        Me.txt_14_9 = New System.Windows.Forms.TextBox()
        Me.txt_12_1 = New System.Windows.Forms.TextBox()
        Me.txt_8_2 = New System.Windows.Forms.TextBox()
        Me.txt_8_4 = New System.Windows.Forms.TextBox()
        Me.txt_8_6 = New System.Windows.Forms.TextBox()
        Me.txt_8_8 = New System.Windows.Forms.TextBox()
        Me.txt_8_9 = New System.Windows.Forms.TextBox()
        Me.txt_8_7 = New System.Windows.Forms.TextBox()
        Me.txt_8_5 = New System.Windows.Forms.TextBox()
        Me.txt_8_3 = New System.Windows.Forms.TextBox()
        Me.txt_8_1 = New System.Windows.Forms.TextBox()
        Me.txt_8_10 = New System.Windows.Forms.TextBox()
        Me.txt_9_9 = New System.Windows.Forms.TextBox()
        Me.txt_9_8 = New System.Windows.Forms.TextBox()
        Me.txt_9_7 = New System.Windows.Forms.TextBox()
        Me.txt_9_6 = New System.Windows.Forms.TextBox()
        Me.txt_9_5 = New System.Windows.Forms.TextBox()
        Me.txt_9_4 = New System.Windows.Forms.TextBox()
        Me.txt_9_3 = New System.Windows.Forms.TextBox()
        Me.txt_9_2 = New System.Windows.Forms.TextBox()
        Me.txt_9_1 = New System.Windows.Forms.TextBox()
        Me.txt_9_10 = New System.Windows.Forms.TextBox()
        Me.txt_10_5 = New System.Windows.Forms.TextBox()
        Me.txt_10_6 = New System.Windows.Forms.TextBox()
        Me.txt_10_4 = New System.Windows.Forms.TextBox()
        Me.txt_10_7 = New System.Windows.Forms.TextBox()
        Me.txt_10_3 = New System.Windows.Forms.TextBox()
        Me.txt_10_8 = New System.Windows.Forms.TextBox()
        Me.txt_10_2 = New System.Windows.Forms.TextBox()
        Me.txt_10_9 = New System.Windows.Forms.TextBox()
        Me.txt_10_1 = New System.Windows.Forms.TextBox()
        Me.txt_10_10 = New System.Windows.Forms.TextBox()
        Me.txt_11_3 = New System.Windows.Forms.TextBox()
        Me.txt_11_7 = New System.Windows.Forms.TextBox()
        Me.txt_11_8 = New System.Windows.Forms.TextBox()
        Me.txt_11_4 = New System.Windows.Forms.TextBox()
        Me.txt_11_2 = New System.Windows.Forms.TextBox()
        Me.txt_11_6 = New System.Windows.Forms.TextBox()
        Me.txt_11_9 = New System.Windows.Forms.TextBox()
        Me.txt_11_5 = New System.Windows.Forms.TextBox()
        Me.txt_11_1 = New System.Windows.Forms.TextBox()
        Me.txt_11_10 = New System.Windows.Forms.TextBox()
        Me.txt_12_2 = New System.Windows.Forms.TextBox()
        Me.txt_12_4 = New System.Windows.Forms.TextBox()
        Me.txt_12_6 = New System.Windows.Forms.TextBox()
        Me.txt_12_8 = New System.Windows.Forms.TextBox()
        Me.txt_12_9 = New System.Windows.Forms.TextBox()
        Me.txt_12_7 = New System.Windows.Forms.TextBox()
        Me.txt_12_5 = New System.Windows.Forms.TextBox()
        Me.txt_12_3 = New System.Windows.Forms.TextBox()
        Me.txt_12_10 = New System.Windows.Forms.TextBox()
        Me.txt_13_9 = New System.Windows.Forms.TextBox()
        Me.txt_13_8 = New System.Windows.Forms.TextBox()
        Me.txt_13_7 = New System.Windows.Forms.TextBox()
        Me.txt_13_6 = New System.Windows.Forms.TextBox()
        Me.txt_13_5 = New System.Windows.Forms.TextBox()
        Me.txt_13_4 = New System.Windows.Forms.TextBox()
        Me.txt_13_3 = New System.Windows.Forms.TextBox()
        Me.txt_13_2 = New System.Windows.Forms.TextBox()
        Me.txt_13_1 = New System.Windows.Forms.TextBox()
        Me.txt_13_10 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmd閉じる = New System.Windows.Forms.Button()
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
        Me.Label241 = New System.Windows.Forms.Label()
        Me.txt_7_10 = New System.Windows.Forms.TextBox()
        Me.txt_7_1 = New System.Windows.Forms.TextBox()
        Me.txt_7_2 = New System.Windows.Forms.TextBox()
        Me.txt_7_3 = New System.Windows.Forms.TextBox()
        Me.txt_7_4 = New System.Windows.Forms.TextBox()
        Me.txt_7_5 = New System.Windows.Forms.TextBox()
        Me.txt_7_6 = New System.Windows.Forms.TextBox()
        Me.txt_7_7 = New System.Windows.Forms.TextBox()
        Me.txt_7_8 = New System.Windows.Forms.TextBox()
        Me.txt_7_9 = New System.Windows.Forms.TextBox()
        Me.txt_6_10 = New System.Windows.Forms.TextBox()
        Me.txt_6_1 = New System.Windows.Forms.TextBox()
        Me.txt_6_3 = New System.Windows.Forms.TextBox()
        Me.txt_6_5 = New System.Windows.Forms.TextBox()
        Me.txt_6_7 = New System.Windows.Forms.TextBox()
        Me.txt_6_9 = New System.Windows.Forms.TextBox()
        Me.txt_6_8 = New System.Windows.Forms.TextBox()
        Me.txt_6_6 = New System.Windows.Forms.TextBox()
        Me.txt_6_4 = New System.Windows.Forms.TextBox()
        Me.txt_6_2 = New System.Windows.Forms.TextBox()
        Me.txt_5_10 = New System.Windows.Forms.TextBox()
        Me.txt_5_1 = New System.Windows.Forms.TextBox()
        Me.txt_5_5 = New System.Windows.Forms.TextBox()
        Me.txt_5_9 = New System.Windows.Forms.TextBox()
        Me.txt_5_6 = New System.Windows.Forms.TextBox()
        Me.txt_5_2 = New System.Windows.Forms.TextBox()
        Me.txt_5_4 = New System.Windows.Forms.TextBox()
        Me.txt_5_8 = New System.Windows.Forms.TextBox()
        Me.txt_5_7 = New System.Windows.Forms.TextBox()
        Me.txt_5_3 = New System.Windows.Forms.TextBox()
        Me.txt_4_10 = New System.Windows.Forms.TextBox()
        Me.txt_4_1 = New System.Windows.Forms.TextBox()
        Me.txt_4_9 = New System.Windows.Forms.TextBox()
        Me.txt_4_2 = New System.Windows.Forms.TextBox()
        Me.txt_4_8 = New System.Windows.Forms.TextBox()
        Me.txt_4_3 = New System.Windows.Forms.TextBox()
        Me.txt_4_7 = New System.Windows.Forms.TextBox()
        Me.txt_4_4 = New System.Windows.Forms.TextBox()
        Me.txt_4_6 = New System.Windows.Forms.TextBox()
        Me.txt_4_5 = New System.Windows.Forms.TextBox()
        Me.txt_3_10 = New System.Windows.Forms.TextBox()
        Me.txt_3_1 = New System.Windows.Forms.TextBox()
        Me.txt_3_2 = New System.Windows.Forms.TextBox()
        Me.txt_3_3 = New System.Windows.Forms.TextBox()
        Me.txt_3_4 = New System.Windows.Forms.TextBox()
        Me.txt_3_5 = New System.Windows.Forms.TextBox()
        Me.txt_3_6 = New System.Windows.Forms.TextBox()
        Me.txt_3_7 = New System.Windows.Forms.TextBox()
        Me.txt_3_8 = New System.Windows.Forms.TextBox()
        Me.txt_3_9 = New System.Windows.Forms.TextBox()
        Me.txt_2_10 = New System.Windows.Forms.TextBox()
        Me.txt_2_1 = New System.Windows.Forms.TextBox()
        Me.txt_2_3 = New System.Windows.Forms.TextBox()
        Me.txt_2_5 = New System.Windows.Forms.TextBox()
        Me.txt_2_7 = New System.Windows.Forms.TextBox()
        Me.txt_2_9 = New System.Windows.Forms.TextBox()
        Me.txt_2_8 = New System.Windows.Forms.TextBox()
        Me.txt_2_6 = New System.Windows.Forms.TextBox()
        Me.txt_2_4 = New System.Windows.Forms.TextBox()
        Me.txt_2_2 = New System.Windows.Forms.TextBox()
        Me.txt_1_10 = New System.Windows.Forms.TextBox()
        Me.txt_1_1 = New System.Windows.Forms.TextBox()
        Me.txt_1_5 = New System.Windows.Forms.TextBox()
        Me.txt_1_9 = New System.Windows.Forms.TextBox()
        Me.txt_1_6 = New System.Windows.Forms.TextBox()
        Me.txt_1_2 = New System.Windows.Forms.TextBox()
        Me.txt_1_4 = New System.Windows.Forms.TextBox()
        Me.txt_1_8 = New System.Windows.Forms.TextBox()
        Me.txt_1_7 = New System.Windows.Forms.TextBox()
        Me.txt_1_3 = New System.Windows.Forms.TextBox()
        Me.txt年末調整10 = New System.Windows.Forms.TextBox()
        Me.txt年末調整1 = New System.Windows.Forms.TextBox()
        Me.txt年末調整9 = New System.Windows.Forms.TextBox()
        Me.txt年末調整2 = New System.Windows.Forms.TextBox()
        Me.txt年末調整8 = New System.Windows.Forms.TextBox()
        Me.txt年末調整3 = New System.Windows.Forms.TextBox()
        Me.txt年末調整7 = New System.Windows.Forms.TextBox()
        Me.txt年末調整4 = New System.Windows.Forms.TextBox()
        Me.txt年末調整6 = New System.Windows.Forms.TextBox()
        Me.txt年末調整5 = New System.Windows.Forms.TextBox()
        Me.txt氏名10 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt氏名9 = New System.Windows.Forms.TextBox()
        Me.txt氏名8 = New System.Windows.Forms.TextBox()
        Me.txt氏名7 = New System.Windows.Forms.TextBox()
        Me.txt氏名6 = New System.Windows.Forms.TextBox()
        Me.txt氏名5 = New System.Windows.Forms.TextBox()
        Me.txt氏名4 = New System.Windows.Forms.TextBox()
        Me.txt氏名3 = New System.Windows.Forms.TextBox()
        Me.txt氏名2 = New System.Windows.Forms.TextBox()
        Me.txt氏名1 = New System.Windows.Forms.TextBox()
        Me.源泉徴収票BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.給与計算体験版DBDataSet = New PayrollAccountingTrial.給与計算体験版DBDataSet()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape135 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape133 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape130 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape129 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape116 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape516 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape511 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape509 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape504 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape503 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape502 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape497 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape495 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape490 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape488 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape483 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape482 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape481 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape476 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape474 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape469 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape468 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape467 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape462 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape460 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape455 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape453 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape448 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape447 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape446 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape438 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape437 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape435 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape434 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape433 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape431 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape430 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape429 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape427 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape426 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape425 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape423 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape422 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape421 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape419 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape418 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape417 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape415 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape414 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape413 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape411 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape410 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape409 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape407 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape406 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape405 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape403 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape402 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape401 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape399 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape394 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape393 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape392 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape391 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape390 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape389 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape388 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape387 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape386 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape385 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape384 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape383 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape382 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape381 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape380 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape379 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape378 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape377 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape376 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape375 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape374 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape373 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape372 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape371 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape370 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape369 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape368 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape367 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape366 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape365 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape364 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape363 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape362 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape361 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape360 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape359 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape358 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape357 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape356 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape355 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape354 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape353 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape352 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape351 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape350 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape349 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape348 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape347 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape346 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape345 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape344 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape343 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape342 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape341 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape340 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape339 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape338 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape337 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape336 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape335 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape334 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape333 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape332 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape331 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape330 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape329 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape328 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape327 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape326 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape325 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape324 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape322 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape321 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape318 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape316 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape315 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape314 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape313 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape311 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape310 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape309 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape308 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape306 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape305 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape304 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape303 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape301 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape300 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape299 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape298 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape296 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape295 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape294 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape293 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape291 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape290 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape289 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape288 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape286 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape285 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape284 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape283 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape281 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape280 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape279 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape278 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape276 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape275 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape274 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape273 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape271 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape270 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape269 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape268 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape266 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape265 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape264 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape263 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape262 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape261 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape249 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape247 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape245 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape244 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape242 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape240 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape238 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape227 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape225 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape223 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape221 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape220 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape218 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape216 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape204 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape203 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape201 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape199 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape197 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape196 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape194 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape182 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape180 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape179 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape177 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape175 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape173 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape172 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape160 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape158 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape156 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape155 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape153 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape151 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape139 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape138 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape136 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape134 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape132 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape131 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape128 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape117 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape115 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape114 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape113 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape112 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape111 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape110 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape109 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape108 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape107 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape106 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.RectangleShape73 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape72 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape71 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape70 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape69 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape68 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape67 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape66 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape65 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape64 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape63 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape62 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape51 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape50 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape49 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape48 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.RectangleShape34 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape33 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape32 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape259 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape258 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape257 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape256 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape255 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape254 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape253 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape252 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape251 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape250 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape237 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape236 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape235 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape234 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape233 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape232 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape231 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape230 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape229 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape228 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape215 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape214 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape213 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape212 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape211 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape210 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape209 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape208 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape207 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape206 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.RectangleShape171 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape170 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape169 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape168 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape167 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape166 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape165 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape164 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape163 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape162 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.RectangleShape127 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape126 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape125 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape124 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape123 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape122 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape121 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape120 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape119 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape118 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt年調給与額1 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額8 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額6 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額9 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額3 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額4 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額7 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額10 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額2 As System.Windows.Forms.TextBox
    Friend WithEvents txt年調給与額5 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除1 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除1 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除5 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除10 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除10 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除1 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除10 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除5 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除6 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除9 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除3 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除9 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除2 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除7 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除4 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除6 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除7 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除2 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除4 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除9 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除7 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除2 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除8 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除8 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除6 As System.Windows.Forms.TextBox
    Friend WithEvents txt寡婦控除8 As System.Windows.Forms.TextBox
    Friend WithEvents txt配偶者特別控除3 As System.Windows.Forms.TextBox
    Friend WithEvents txt老年者控除4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_個人3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_短期9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_長期1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_短期9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_一般10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_22_長期2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_21_個人1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_20_9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_19_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_17_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_18_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_16_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_15_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_14_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_8_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_9_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_10_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_11_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_12_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_13_10 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmd閉じる As System.Windows.Forms.Button
    Friend WithEvents cmd帳票作成 As System.Windows.Forms.Button
    Friend WithEvents cmdヘルプ As System.Windows.Forms.Button
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents txt_7_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_7_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_6_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_5_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_4_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_3_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_2_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_1_3 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整10 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整1 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整9 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整2 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整8 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整3 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整7 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整4 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整6 As System.Windows.Forms.TextBox
    Friend WithEvents txt年末調整5 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名10 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txt氏名9 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名8 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名7 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名6 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名5 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名4 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名3 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名2 As System.Windows.Forms.TextBox
    Friend WithEvents txt氏名1 As System.Windows.Forms.TextBox
    Friend WithEvents 源泉徴収票BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 給与計算体験版DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents RectangleShape135 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape133 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape130 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape129 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape116 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape516 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape511 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape509 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape504 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape503 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape502 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape497 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape495 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape490 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape488 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape483 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape482 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape481 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape476 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape474 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape469 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape468 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape467 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape462 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape460 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape455 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape453 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape448 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape447 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape446 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape438 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape437 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape435 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape434 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape433 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape431 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape430 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape429 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape427 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape426 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape425 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape423 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape422 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape421 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape419 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape418 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape417 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape415 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape414 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape413 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape411 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape410 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape409 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape407 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape406 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape405 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape403 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape402 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape401 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape399 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape394 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape393 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape392 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape391 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape390 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape389 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape388 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape387 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape386 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape385 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape384 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape383 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape382 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape381 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape380 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape379 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape378 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape377 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape376 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape375 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape374 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape373 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape372 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape371 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape370 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape369 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape368 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape367 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape366 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape365 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape364 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape363 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape362 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape361 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape360 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape359 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape358 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape357 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape356 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape355 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape354 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape353 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape352 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape351 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape350 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape349 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape348 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape347 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape346 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape345 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape344 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape343 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape342 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape341 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape340 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape339 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape338 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape337 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape336 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape335 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape334 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape333 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape332 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape331 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape330 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape329 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape328 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape327 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape326 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape325 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape324 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape322 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape321 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape318 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape316 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape315 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape314 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape313 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape311 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape310 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape309 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape308 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape306 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape305 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape304 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape303 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape301 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape300 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape299 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape298 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape296 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape295 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape294 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape293 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape291 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape290 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape289 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape288 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape286 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape285 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape284 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape283 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape281 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape280 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape279 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape278 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape276 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape275 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape274 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape273 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape271 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape270 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape269 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape268 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape266 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape265 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape264 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape263 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape262 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape261 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape249 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape247 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape245 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape244 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape242 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape240 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape238 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape227 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape225 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape223 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape221 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape220 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape218 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape216 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape204 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape203 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape201 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape199 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape197 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape196 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape194 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape182 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape180 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape179 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape177 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape175 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape173 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape172 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape160 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape158 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape156 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape155 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape153 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape151 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape139 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape138 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape136 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape134 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape132 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape131 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape128 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape117 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape115 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape114 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape113 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape112 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape111 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape110 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape109 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape108 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape107 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape106 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape95 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape94 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape93 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape92 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape91 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape90 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape89 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape88 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape87 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape86 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape85 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape84 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape73 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape72 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape71 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape70 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape69 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape68 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape67 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape66 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape65 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape64 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape63 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape62 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape51 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape50 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape49 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape48 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape47 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape46 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape45 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape44 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape43 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape42 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape41 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape40 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape39 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape38 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape37 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape36 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape35 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape34 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape33 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape32 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape31 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape27 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape259 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape258 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape257 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape256 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape255 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape254 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape253 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape252 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape251 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape250 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape237 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape236 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape235 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape234 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape233 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape232 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape231 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape230 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape229 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape228 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape215 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape214 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape213 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape212 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape211 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape210 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape209 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape208 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape207 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape206 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape193 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape192 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape191 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape190 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape189 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape188 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape187 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape186 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape185 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape184 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape171 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape170 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape169 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape168 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape167 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape166 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape165 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape164 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape163 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape162 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape149 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape148 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape147 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape146 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape145 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape144 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape143 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape142 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape141 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape140 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape127 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape126 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape125 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape124 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape123 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape122 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape121 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape120 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape119 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape118 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
