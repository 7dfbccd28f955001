Partial Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.RectangleShape105 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape104 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape103 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape102 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape101 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape100 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape99 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape98 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape97 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape96 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape83 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape82 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape81 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape80 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape79 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape78 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape77 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape76 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape75 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape74 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape61 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape60 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape59 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape58 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape57 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape56 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape55 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape54 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape53 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape52 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.源泉徴収票TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.源泉徴収票TableAdapter()
        Me.TableAdapterManager = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager()
        Me.給与賞与年調関連TableAdapter = New PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.給与賞与年調関連TableAdapter()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.源泉徴収票BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.給与計算体験版DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txt年調給与額1)
        Me.Panel1.Controls.Add(Me.txt年調給与額8)
        Me.Panel1.Controls.Add(Me.txt年調給与額6)
        Me.Panel1.Controls.Add(Me.txt年調給与額9)
        Me.Panel1.Controls.Add(Me.txt年調給与額3)
        Me.Panel1.Controls.Add(Me.txt年調給与額4)
        Me.Panel1.Controls.Add(Me.txt年調給与額7)
        Me.Panel1.Controls.Add(Me.txt年調給与額10)
        Me.Panel1.Controls.Add(Me.txt年調給与額2)
        Me.Panel1.Controls.Add(Me.txt年調給与額5)
        Me.Panel1.Controls.Add(Me.txt寡婦控除1)
        Me.Panel1.Controls.Add(Me.txt老年者控除1)
        Me.Panel1.Controls.Add(Me.txt寡婦控除3)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除5)
        Me.Panel1.Controls.Add(Me.txt寡婦控除10)
        Me.Panel1.Controls.Add(Me.txt老年者控除5)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除10)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除1)
        Me.Panel1.Controls.Add(Me.txt老年者控除10)
        Me.Panel1.Controls.Add(Me.txt寡婦控除5)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除6)
        Me.Panel1.Controls.Add(Me.txt老年者控除9)
        Me.Panel1.Controls.Add(Me.txt老年者控除3)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除9)
        Me.Panel1.Controls.Add(Me.txt寡婦控除2)
        Me.Panel1.Controls.Add(Me.txt寡婦控除7)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除4)
        Me.Panel1.Controls.Add(Me.txt老年者控除6)
        Me.Panel1.Controls.Add(Me.txt老年者控除7)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除2)
        Me.Panel1.Controls.Add(Me.txt寡婦控除4)
        Me.Panel1.Controls.Add(Me.txt寡婦控除9)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除7)
        Me.Panel1.Controls.Add(Me.txt老年者控除2)
        Me.Panel1.Controls.Add(Me.txt老年者控除8)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除8)
        Me.Panel1.Controls.Add(Me.txt寡婦控除6)
        Me.Panel1.Controls.Add(Me.txt寡婦控除8)
        Me.Panel1.Controls.Add(Me.txt配偶者特別控除3)
        Me.Panel1.Controls.Add(Me.txt老年者控除4)
        Me.Panel1.Controls.Add(Me.txt_12_短期1)
        Me.Panel1.Controls.Add(Me.txt_12_短期10)
        Me.Panel1.Controls.Add(Me.txt_11_個人1)
        Me.Panel1.Controls.Add(Me.txt_11_一般5)
        Me.Panel1.Controls.Add(Me.txt_11_個人5)
        Me.Panel1.Controls.Add(Me.txt_12_短期2)
        Me.Panel1.Controls.Add(Me.txt_11_個人10)
        Me.Panel1.Controls.Add(Me.txt_11_一般6)
        Me.Panel1.Controls.Add(Me.txt_11_個人9)
        Me.Panel1.Controls.Add(Me.txt_12_短期3)
        Me.Panel1.Controls.Add(Me.txt_12_長期2)
        Me.Panel1.Controls.Add(Me.txt_11_一般4)
        Me.Panel1.Controls.Add(Me.txt_11_個人6)
        Me.Panel1.Controls.Add(Me.txt_12_短期4)
        Me.Panel1.Controls.Add(Me.txt_12_長期4)
        Me.Panel1.Controls.Add(Me.txt_11_一般7)
        Me.Panel1.Controls.Add(Me.txt_11_個人2)
        Me.Panel1.Controls.Add(Me.txt_12_短期5)
        Me.Panel1.Controls.Add(Me.txt_12_長期6)
        Me.Panel1.Controls.Add(Me.txt_11_一般3)
        Me.Panel1.Controls.Add(Me.txt_11_個人4)
        Me.Panel1.Controls.Add(Me.txt_12_短期6)
        Me.Panel1.Controls.Add(Me.txt_12_長期8)
        Me.Panel1.Controls.Add(Me.txt_11_一般8)
        Me.Panel1.Controls.Add(Me.txt_11_個人8)
        Me.Panel1.Controls.Add(Me.txt_12_短期7)
        Me.Panel1.Controls.Add(Me.txt_12_長期9)
        Me.Panel1.Controls.Add(Me.txt_11_一般2)
        Me.Panel1.Controls.Add(Me.txt_11_個人7)
        Me.Panel1.Controls.Add(Me.txt_12_短期8)
        Me.Panel1.Controls.Add(Me.txt_12_長期7)
        Me.Panel1.Controls.Add(Me.txt_11_一般9)
        Me.Panel1.Controls.Add(Me.txt_11_個人3)
        Me.Panel1.Controls.Add(Me.txt_12_短期9)
        Me.Panel1.Controls.Add(Me.txt_12_長期5)
        Me.Panel1.Controls.Add(Me.txt_11_一般1)
        Me.Panel1.Controls.Add(Me.txt_11_一般10)
        Me.Panel1.Controls.Add(Me.txt_12_長期10)
        Me.Panel1.Controls.Add(Me.txt_12_長期3)
        Me.Panel1.Controls.Add(Me.txt_12_長期1)
        Me.Panel1.Controls.Add(Me.txt_22_短期1)
        Me.Panel1.Controls.Add(Me.txt_22_短期10)
        Me.Panel1.Controls.Add(Me.txt_21_一般5)
        Me.Panel1.Controls.Add(Me.txt_22_短期2)
        Me.Panel1.Controls.Add(Me.txt_21_一般6)
        Me.Panel1.Controls.Add(Me.txt_22_短期3)
        Me.Panel1.Controls.Add(Me.txt_21_一般4)
        Me.Panel1.Controls.Add(Me.txt_22_短期4)
        Me.Panel1.Controls.Add(Me.txt_21_一般7)
        Me.Panel1.Controls.Add(Me.txt_22_短期5)
        Me.Panel1.Controls.Add(Me.txt_21_一般3)
        Me.Panel1.Controls.Add(Me.txt_22_短期6)
        Me.Panel1.Controls.Add(Me.txt_21_一般8)
        Me.Panel1.Controls.Add(Me.txt_22_短期7)
        Me.Panel1.Controls.Add(Me.txt_21_一般2)
        Me.Panel1.Controls.Add(Me.txt_22_短期8)
        Me.Panel1.Controls.Add(Me.txt_21_一般9)
        Me.Panel1.Controls.Add(Me.txt_22_短期9)
        Me.Panel1.Controls.Add(Me.txt_21_一般1)
        Me.Panel1.Controls.Add(Me.txt_22_長期10)
        Me.Panel1.Controls.Add(Me.txt_22_長期1)
        Me.Panel1.Controls.Add(Me.txt_22_長期3)
        Me.Panel1.Controls.Add(Me.txt_21_一般10)
        Me.Panel1.Controls.Add(Me.txt_22_長期5)
        Me.Panel1.Controls.Add(Me.txt_21_個人3)
        Me.Panel1.Controls.Add(Me.txt_22_長期7)
        Me.Panel1.Controls.Add(Me.txt_21_個人7)
        Me.Panel1.Controls.Add(Me.txt_22_長期9)
        Me.Panel1.Controls.Add(Me.txt_21_個人8)
        Me.Panel1.Controls.Add(Me.txt_22_長期8)
        Me.Panel1.Controls.Add(Me.txt_21_個人4)
        Me.Panel1.Controls.Add(Me.txt_22_長期6)
        Me.Panel1.Controls.Add(Me.txt_21_個人2)
        Me.Panel1.Controls.Add(Me.txt_22_長期4)
        Me.Panel1.Controls.Add(Me.txt_21_個人6)
        Me.Panel1.Controls.Add(Me.txt_22_長期2)
        Me.Panel1.Controls.Add(Me.txt_21_個人9)
        Me.Panel1.Controls.Add(Me.txt_21_個人10)
        Me.Panel1.Controls.Add(Me.txt_21_個人5)
        Me.Panel1.Controls.Add(Me.txt_21_個人1)
        Me.Panel1.Controls.Add(Me.txt_20_1)
        Me.Panel1.Controls.Add(Me.txt_20_10)
        Me.Panel1.Controls.Add(Me.txt_20_2)
        Me.Panel1.Controls.Add(Me.txt_20_3)
        Me.Panel1.Controls.Add(Me.txt_20_4)
        Me.Panel1.Controls.Add(Me.txt_20_5)
        Me.Panel1.Controls.Add(Me.txt_20_6)
        Me.Panel1.Controls.Add(Me.txt_20_7)
        Me.Panel1.Controls.Add(Me.txt_20_8)
        Me.Panel1.Controls.Add(Me.txt_20_9)
        Me.Panel1.Controls.Add(Me.TextBox101)
        Me.Panel1.Controls.Add(Me.TextBox102)
        Me.Panel1.Controls.Add(Me.TextBox103)
        Me.Panel1.Controls.Add(Me.TextBox104)
        Me.Panel1.Controls.Add(Me.TextBox105)
        Me.Panel1.Controls.Add(Me.TextBox106)
        Me.Panel1.Controls.Add(Me.TextBox107)
        Me.Panel1.Controls.Add(Me.TextBox108)
        Me.Panel1.Controls.Add(Me.TextBox109)
        Me.Panel1.Controls.Add(Me.TextBox110)
        Me.Panel1.Controls.Add(Me.TextBox111)
        Me.Panel1.Controls.Add(Me.TextBox112)
        Me.Panel1.Controls.Add(Me.TextBox113)
        Me.Panel1.Controls.Add(Me.TextBox114)
        Me.Panel1.Controls.Add(Me.TextBox115)
        Me.Panel1.Controls.Add(Me.TextBox116)
        Me.Panel1.Controls.Add(Me.TextBox117)
        Me.Panel1.Controls.Add(Me.TextBox118)
        Me.Panel1.Controls.Add(Me.TextBox119)
        Me.Panel1.Controls.Add(Me.txt_19_10)
        Me.Panel1.Controls.Add(Me.TextBox150)
        Me.Panel1.Controls.Add(Me.txt_19_1)
        Me.Panel1.Controls.Add(Me.txt_17_2)
        Me.Panel1.Controls.Add(Me.txt_19_9)
        Me.Panel1.Controls.Add(Me.txt_17_4)
        Me.Panel1.Controls.Add(Me.txt_19_2)
        Me.Panel1.Controls.Add(Me.txt_17_6)
        Me.Panel1.Controls.Add(Me.txt_19_8)
        Me.Panel1.Controls.Add(Me.txt_17_8)
        Me.Panel1.Controls.Add(Me.txt_19_3)
        Me.Panel1.Controls.Add(Me.txt_17_9)
        Me.Panel1.Controls.Add(Me.txt_19_7)
        Me.Panel1.Controls.Add(Me.txt_17_7)
        Me.Panel1.Controls.Add(Me.txt_19_4)
        Me.Panel1.Controls.Add(Me.txt_17_5)
        Me.Panel1.Controls.Add(Me.txt_19_6)
        Me.Panel1.Controls.Add(Me.txt_17_3)
        Me.Panel1.Controls.Add(Me.txt_19_5)
        Me.Panel1.Controls.Add(Me.txt_17_1)
        Me.Panel1.Controls.Add(Me.txt_18_10)
        Me.Panel1.Controls.Add(Me.txt_17_10)
        Me.Panel1.Controls.Add(Me.txt_18_1)
        Me.Panel1.Controls.Add(Me.txt_18_9)
        Me.Panel1.Controls.Add(Me.txt_18_2)
        Me.Panel1.Controls.Add(Me.txt_18_8)
        Me.Panel1.Controls.Add(Me.txt_18_3)
        Me.Panel1.Controls.Add(Me.txt_18_7)
        Me.Panel1.Controls.Add(Me.txt_18_4)
        Me.Panel1.Controls.Add(Me.txt_18_6)
        Me.Panel1.Controls.Add(Me.txt_18_5)
        Me.Panel1.Controls.Add(Me.txt_16_1)
        Me.Panel1.Controls.Add(Me.txt_16_10)
        Me.Panel1.Controls.Add(Me.txt_16_5)
        Me.Panel1.Controls.Add(Me.txt_16_9)
        Me.Panel1.Controls.Add(Me.txt_16_6)
        Me.Panel1.Controls.Add(Me.txt_16_2)
        Me.Panel1.Controls.Add(Me.txt_16_4)
        Me.Panel1.Controls.Add(Me.txt_16_8)
        Me.Panel1.Controls.Add(Me.txt_16_7)
        Me.Panel1.Controls.Add(Me.txt_16_3)
        Me.Panel1.Controls.Add(Me.txt_15_1)
        Me.Panel1.Controls.Add(Me.txt_15_10)
        Me.Panel1.Controls.Add(Me.txt_15_9)
        Me.Panel1.Controls.Add(Me.txt_15_2)
        Me.Panel1.Controls.Add(Me.txt_15_8)
        Me.Panel1.Controls.Add(Me.txt_15_3)
        Me.Panel1.Controls.Add(Me.txt_15_7)
        Me.Panel1.Controls.Add(Me.txt_15_4)
        Me.Panel1.Controls.Add(Me.txt_15_6)
        Me.Panel1.Controls.Add(Me.txt_15_5)
        Me.Panel1.Controls.Add(Me.txt_14_1)
        Me.Panel1.Controls.Add(Me.txt_14_10)
        Me.Panel1.Controls.Add(Me.txt_14_2)
        Me.Panel1.Controls.Add(Me.txt_14_3)
        Me.Panel1.Controls.Add(Me.txt_14_4)
        Me.Panel1.Controls.Add(Me.txt_14_5)
        Me.Panel1.Controls.Add(Me.txt_14_6)
        Me.Panel1.Controls.Add(Me.txt_14_7)
        Me.Panel1.Controls.Add(Me.txt_14_8)
        Me.Panel1.Controls.Add(Me.txt_14_9)
        Me.Panel1.Controls.Add(Me.txt_12_1)
        Me.Panel1.Controls.Add(Me.txt_8_2)
        Me.Panel1.Controls.Add(Me.txt_8_4)
        Me.Panel1.Controls.Add(Me.txt_8_6)
        Me.Panel1.Controls.Add(Me.txt_8_8)
        Me.Panel1.Controls.Add(Me.txt_8_9)
        Me.Panel1.Controls.Add(Me.txt_8_7)
        Me.Panel1.Controls.Add(Me.txt_8_5)
        Me.Panel1.Controls.Add(Me.txt_8_3)
        Me.Panel1.Controls.Add(Me.txt_8_1)
        Me.Panel1.Controls.Add(Me.txt_8_10)
        Me.Panel1.Controls.Add(Me.txt_9_9)
        Me.Panel1.Controls.Add(Me.txt_9_8)
        Me.Panel1.Controls.Add(Me.txt_9_7)
        Me.Panel1.Controls.Add(Me.txt_9_6)
        Me.Panel1.Controls.Add(Me.txt_9_5)
        Me.Panel1.Controls.Add(Me.txt_9_4)
        Me.Panel1.Controls.Add(Me.txt_9_3)
        Me.Panel1.Controls.Add(Me.txt_9_2)
        Me.Panel1.Controls.Add(Me.txt_9_1)
        Me.Panel1.Controls.Add(Me.txt_9_10)
        Me.Panel1.Controls.Add(Me.txt_10_5)
        Me.Panel1.Controls.Add(Me.txt_10_6)
        Me.Panel1.Controls.Add(Me.txt_10_4)
        Me.Panel1.Controls.Add(Me.txt_10_7)
        Me.Panel1.Controls.Add(Me.txt_10_3)
        Me.Panel1.Controls.Add(Me.txt_10_8)
        Me.Panel1.Controls.Add(Me.txt_10_2)
        Me.Panel1.Controls.Add(Me.txt_10_9)
        Me.Panel1.Controls.Add(Me.txt_10_1)
        Me.Panel1.Controls.Add(Me.txt_10_10)
        Me.Panel1.Controls.Add(Me.txt_11_3)
        Me.Panel1.Controls.Add(Me.txt_11_7)
        Me.Panel1.Controls.Add(Me.txt_11_8)
        Me.Panel1.Controls.Add(Me.txt_11_4)
        Me.Panel1.Controls.Add(Me.txt_11_2)
        Me.Panel1.Controls.Add(Me.txt_11_6)
        Me.Panel1.Controls.Add(Me.txt_11_9)
        Me.Panel1.Controls.Add(Me.txt_11_5)
        Me.Panel1.Controls.Add(Me.txt_11_1)
        Me.Panel1.Controls.Add(Me.txt_11_10)
        Me.Panel1.Controls.Add(Me.txt_12_2)
        Me.Panel1.Controls.Add(Me.txt_12_4)
        Me.Panel1.Controls.Add(Me.txt_12_6)
        Me.Panel1.Controls.Add(Me.txt_12_8)
        Me.Panel1.Controls.Add(Me.txt_12_9)
        Me.Panel1.Controls.Add(Me.txt_12_7)
        Me.Panel1.Controls.Add(Me.txt_12_5)
        Me.Panel1.Controls.Add(Me.txt_12_3)
        Me.Panel1.Controls.Add(Me.txt_12_10)
        Me.Panel1.Controls.Add(Me.txt_13_9)
        Me.Panel1.Controls.Add(Me.txt_13_8)
        Me.Panel1.Controls.Add(Me.txt_13_7)
        Me.Panel1.Controls.Add(Me.txt_13_6)
        Me.Panel1.Controls.Add(Me.txt_13_5)
        Me.Panel1.Controls.Add(Me.txt_13_4)
        Me.Panel1.Controls.Add(Me.txt_13_3)
        Me.Panel1.Controls.Add(Me.txt_13_2)
        Me.Panel1.Controls.Add(Me.txt_13_1)
        Me.Panel1.Controls.Add(Me.txt_13_10)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label241)
        Me.Panel1.Controls.Add(Me.txt_7_10)
        Me.Panel1.Controls.Add(Me.txt_7_1)
        Me.Panel1.Controls.Add(Me.txt_7_2)
        Me.Panel1.Controls.Add(Me.txt_7_3)
        Me.Panel1.Controls.Add(Me.txt_7_4)
        Me.Panel1.Controls.Add(Me.txt_7_5)
        Me.Panel1.Controls.Add(Me.txt_7_6)
        Me.Panel1.Controls.Add(Me.txt_7_7)
        Me.Panel1.Controls.Add(Me.txt_7_8)
        Me.Panel1.Controls.Add(Me.txt_7_9)
        Me.Panel1.Controls.Add(Me.txt_6_10)
        Me.Panel1.Controls.Add(Me.txt_6_1)
        Me.Panel1.Controls.Add(Me.txt_6_3)
        Me.Panel1.Controls.Add(Me.txt_6_5)
        Me.Panel1.Controls.Add(Me.txt_6_7)
        Me.Panel1.Controls.Add(Me.txt_6_9)
        Me.Panel1.Controls.Add(Me.txt_6_8)
        Me.Panel1.Controls.Add(Me.txt_6_6)
        Me.Panel1.Controls.Add(Me.txt_6_4)
        Me.Panel1.Controls.Add(Me.txt_6_2)
        Me.Panel1.Controls.Add(Me.txt_5_10)
        Me.Panel1.Controls.Add(Me.txt_5_1)
        Me.Panel1.Controls.Add(Me.txt_5_5)
        Me.Panel1.Controls.Add(Me.txt_5_9)
        Me.Panel1.Controls.Add(Me.txt_5_6)
        Me.Panel1.Controls.Add(Me.txt_5_2)
        Me.Panel1.Controls.Add(Me.txt_5_4)
        Me.Panel1.Controls.Add(Me.txt_5_8)
        Me.Panel1.Controls.Add(Me.txt_5_7)
        Me.Panel1.Controls.Add(Me.txt_5_3)
        Me.Panel1.Controls.Add(Me.txt_4_10)
        Me.Panel1.Controls.Add(Me.txt_4_1)
        Me.Panel1.Controls.Add(Me.txt_4_9)
        Me.Panel1.Controls.Add(Me.txt_4_2)
        Me.Panel1.Controls.Add(Me.txt_4_8)
        Me.Panel1.Controls.Add(Me.txt_4_3)
        Me.Panel1.Controls.Add(Me.txt_4_7)
        Me.Panel1.Controls.Add(Me.txt_4_4)
        Me.Panel1.Controls.Add(Me.txt_4_6)
        Me.Panel1.Controls.Add(Me.txt_4_5)
        Me.Panel1.Controls.Add(Me.txt_3_10)
        Me.Panel1.Controls.Add(Me.txt_3_1)
        Me.Panel1.Controls.Add(Me.txt_3_2)
        Me.Panel1.Controls.Add(Me.txt_3_3)
        Me.Panel1.Controls.Add(Me.txt_3_4)
        Me.Panel1.Controls.Add(Me.txt_3_5)
        Me.Panel1.Controls.Add(Me.txt_3_6)
        Me.Panel1.Controls.Add(Me.txt_3_7)
        Me.Panel1.Controls.Add(Me.txt_3_8)
        Me.Panel1.Controls.Add(Me.txt_3_9)
        Me.Panel1.Controls.Add(Me.txt_2_10)
        Me.Panel1.Controls.Add(Me.txt_2_1)
        Me.Panel1.Controls.Add(Me.txt_2_3)
        Me.Panel1.Controls.Add(Me.txt_2_5)
        Me.Panel1.Controls.Add(Me.txt_2_7)
        Me.Panel1.Controls.Add(Me.txt_2_9)
        Me.Panel1.Controls.Add(Me.txt_2_8)
        Me.Panel1.Controls.Add(Me.txt_2_6)
        Me.Panel1.Controls.Add(Me.txt_2_4)
        Me.Panel1.Controls.Add(Me.txt_2_2)
        Me.Panel1.Controls.Add(Me.txt_1_10)
        Me.Panel1.Controls.Add(Me.txt_1_1)
        Me.Panel1.Controls.Add(Me.txt_1_5)
        Me.Panel1.Controls.Add(Me.txt_1_9)
        Me.Panel1.Controls.Add(Me.txt_1_6)
        Me.Panel1.Controls.Add(Me.txt_1_2)
        Me.Panel1.Controls.Add(Me.txt_1_4)
        Me.Panel1.Controls.Add(Me.txt_1_8)
        Me.Panel1.Controls.Add(Me.txt_1_7)
        Me.Panel1.Controls.Add(Me.txt_1_3)
        Me.Panel1.Controls.Add(Me.txt年末調整10)
        Me.Panel1.Controls.Add(Me.txt年末調整1)
        Me.Panel1.Controls.Add(Me.txt年末調整9)
        Me.Panel1.Controls.Add(Me.txt年末調整2)
        Me.Panel1.Controls.Add(Me.txt年末調整8)
        Me.Panel1.Controls.Add(Me.txt年末調整3)
        Me.Panel1.Controls.Add(Me.txt年末調整7)
        Me.Panel1.Controls.Add(Me.txt年末調整4)
        Me.Panel1.Controls.Add(Me.txt年末調整6)
        Me.Panel1.Controls.Add(Me.txt年末調整5)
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
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(0, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1210, 1041)
        Me.Panel1.TabIndex = 2
        '
        'txt年調給与額1
        '
        Me.txt年調給与額1.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額1.Location = New System.Drawing.Point(381, 974)
        Me.txt年調給与額1.Name = "txt年調給与額1"
        Me.txt年調給与額1.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額1.TabIndex = 3
        Me.txt年調給与額1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額8
        '
        Me.txt年調給与額8.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額8.Location = New System.Drawing.Point(956, 974)
        Me.txt年調給与額8.Name = "txt年調給与額8"
        Me.txt年調給与額8.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額8.TabIndex = 3
        Me.txt年調給与額8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額6
        '
        Me.txt年調給与額6.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額6.Location = New System.Drawing.Point(791, 973)
        Me.txt年調給与額6.Name = "txt年調給与額6"
        Me.txt年調給与額6.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額6.TabIndex = 3
        Me.txt年調給与額6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額9
        '
        Me.txt年調給与額9.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額9.Location = New System.Drawing.Point(1036, 974)
        Me.txt年調給与額9.Name = "txt年調給与額9"
        Me.txt年調給与額9.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額9.TabIndex = 3
        Me.txt年調給与額9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額3
        '
        Me.txt年調給与額3.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額3.Location = New System.Drawing.Point(544, 974)
        Me.txt年調給与額3.Name = "txt年調給与額3"
        Me.txt年調給与額3.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額3.TabIndex = 3
        Me.txt年調給与額3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額4
        '
        Me.txt年調給与額4.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額4.Location = New System.Drawing.Point(626, 974)
        Me.txt年調給与額4.Name = "txt年調給与額4"
        Me.txt年調給与額4.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額4.TabIndex = 3
        Me.txt年調給与額4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額7
        '
        Me.txt年調給与額7.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額7.Location = New System.Drawing.Point(873, 974)
        Me.txt年調給与額7.Name = "txt年調給与額7"
        Me.txt年調給与額7.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額7.TabIndex = 3
        Me.txt年調給与額7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額10
        '
        Me.txt年調給与額10.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額10.Location = New System.Drawing.Point(1119, 974)
        Me.txt年調給与額10.Name = "txt年調給与額10"
        Me.txt年調給与額10.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額10.TabIndex = 3
        Me.txt年調給与額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額2
        '
        Me.txt年調給与額2.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額2.Location = New System.Drawing.Point(463, 974)
        Me.txt年調給与額2.Name = "txt年調給与額2"
        Me.txt年調給与額2.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額2.TabIndex = 3
        Me.txt年調給与額2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt年調給与額5
        '
        Me.txt年調給与額5.BackColor = System.Drawing.SystemColors.Control
        Me.txt年調給与額5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt年調給与額5.Location = New System.Drawing.Point(709, 974)
        Me.txt年調給与額5.Name = "txt年調給与額5"
        Me.txt年調給与額5.Size = New System.Drawing.Size(77, 12)
        Me.txt年調給与額5.TabIndex = 3
        Me.txt年調給与額5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除1
        '
        Me.txt寡婦控除1.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除1.Location = New System.Drawing.Point(381, 932)
        Me.txt寡婦控除1.Name = "txt寡婦控除1"
        Me.txt寡婦控除1.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除1.TabIndex = 3
        Me.txt寡婦控除1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除1
        '
        Me.txt老年者控除1.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除1.Location = New System.Drawing.Point(381, 911)
        Me.txt老年者控除1.Name = "txt老年者控除1"
        Me.txt老年者控除1.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除1.TabIndex = 3
        Me.txt老年者控除1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除3
        '
        Me.txt寡婦控除3.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除3.Location = New System.Drawing.Point(544, 932)
        Me.txt寡婦控除3.Name = "txt寡婦控除3"
        Me.txt寡婦控除3.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除3.TabIndex = 3
        Me.txt寡婦控除3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除5
        '
        Me.txt配偶者特別控除5.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除5.Location = New System.Drawing.Point(709, 890)
        Me.txt配偶者特別控除5.Name = "txt配偶者特別控除5"
        Me.txt配偶者特別控除5.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除5.TabIndex = 3
        Me.txt配偶者特別控除5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除10
        '
        Me.txt寡婦控除10.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除10.Location = New System.Drawing.Point(1119, 932)
        Me.txt寡婦控除10.Name = "txt寡婦控除10"
        Me.txt寡婦控除10.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除10.TabIndex = 3
        Me.txt寡婦控除10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除5
        '
        Me.txt老年者控除5.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除5.Location = New System.Drawing.Point(709, 911)
        Me.txt老年者控除5.Name = "txt老年者控除5"
        Me.txt老年者控除5.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除5.TabIndex = 3
        Me.txt老年者控除5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除10
        '
        Me.txt配偶者特別控除10.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除10.Location = New System.Drawing.Point(1119, 890)
        Me.txt配偶者特別控除10.Name = "txt配偶者特別控除10"
        Me.txt配偶者特別控除10.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除10.TabIndex = 3
        Me.txt配偶者特別控除10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除1
        '
        Me.txt配偶者特別控除1.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除1.Location = New System.Drawing.Point(381, 890)
        Me.txt配偶者特別控除1.Name = "txt配偶者特別控除1"
        Me.txt配偶者特別控除1.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除1.TabIndex = 3
        Me.txt配偶者特別控除1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除10
        '
        Me.txt老年者控除10.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除10.Location = New System.Drawing.Point(1119, 911)
        Me.txt老年者控除10.Name = "txt老年者控除10"
        Me.txt老年者控除10.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除10.TabIndex = 3
        Me.txt老年者控除10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除5
        '
        Me.txt寡婦控除5.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除5.Location = New System.Drawing.Point(709, 932)
        Me.txt寡婦控除5.Name = "txt寡婦控除5"
        Me.txt寡婦控除5.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除5.TabIndex = 3
        Me.txt寡婦控除5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除6
        '
        Me.txt配偶者特別控除6.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除6.Location = New System.Drawing.Point(791, 889)
        Me.txt配偶者特別控除6.Name = "txt配偶者特別控除6"
        Me.txt配偶者特別控除6.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除6.TabIndex = 3
        Me.txt配偶者特別控除6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除9
        '
        Me.txt老年者控除9.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除9.Location = New System.Drawing.Point(1036, 911)
        Me.txt老年者控除9.Name = "txt老年者控除9"
        Me.txt老年者控除9.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除9.TabIndex = 3
        Me.txt老年者控除9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除3
        '
        Me.txt老年者控除3.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除3.Location = New System.Drawing.Point(544, 911)
        Me.txt老年者控除3.Name = "txt老年者控除3"
        Me.txt老年者控除3.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除3.TabIndex = 3
        Me.txt老年者控除3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除9
        '
        Me.txt配偶者特別控除9.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除9.Location = New System.Drawing.Point(1036, 890)
        Me.txt配偶者特別控除9.Name = "txt配偶者特別控除9"
        Me.txt配偶者特別控除9.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除9.TabIndex = 3
        Me.txt配偶者特別控除9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除2
        '
        Me.txt寡婦控除2.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除2.Location = New System.Drawing.Point(463, 932)
        Me.txt寡婦控除2.Name = "txt寡婦控除2"
        Me.txt寡婦控除2.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除2.TabIndex = 3
        Me.txt寡婦控除2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除7
        '
        Me.txt寡婦控除7.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除7.Location = New System.Drawing.Point(873, 932)
        Me.txt寡婦控除7.Name = "txt寡婦控除7"
        Me.txt寡婦控除7.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除7.TabIndex = 3
        Me.txt寡婦控除7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除4
        '
        Me.txt配偶者特別控除4.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除4.Location = New System.Drawing.Point(626, 890)
        Me.txt配偶者特別控除4.Name = "txt配偶者特別控除4"
        Me.txt配偶者特別控除4.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除4.TabIndex = 3
        Me.txt配偶者特別控除4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除6
        '
        Me.txt老年者控除6.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除6.Location = New System.Drawing.Point(791, 910)
        Me.txt老年者控除6.Name = "txt老年者控除6"
        Me.txt老年者控除6.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除6.TabIndex = 3
        Me.txt老年者控除6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除7
        '
        Me.txt老年者控除7.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除7.Location = New System.Drawing.Point(873, 911)
        Me.txt老年者控除7.Name = "txt老年者控除7"
        Me.txt老年者控除7.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除7.TabIndex = 3
        Me.txt老年者控除7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除2
        '
        Me.txt配偶者特別控除2.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除2.Location = New System.Drawing.Point(463, 890)
        Me.txt配偶者特別控除2.Name = "txt配偶者特別控除2"
        Me.txt配偶者特別控除2.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除2.TabIndex = 3
        Me.txt配偶者特別控除2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除4
        '
        Me.txt寡婦控除4.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除4.Location = New System.Drawing.Point(626, 932)
        Me.txt寡婦控除4.Name = "txt寡婦控除4"
        Me.txt寡婦控除4.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除4.TabIndex = 3
        Me.txt寡婦控除4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除9
        '
        Me.txt寡婦控除9.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除9.Location = New System.Drawing.Point(1036, 932)
        Me.txt寡婦控除9.Name = "txt寡婦控除9"
        Me.txt寡婦控除9.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除9.TabIndex = 3
        Me.txt寡婦控除9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除7
        '
        Me.txt配偶者特別控除7.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除7.Location = New System.Drawing.Point(873, 890)
        Me.txt配偶者特別控除7.Name = "txt配偶者特別控除7"
        Me.txt配偶者特別控除7.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除7.TabIndex = 3
        Me.txt配偶者特別控除7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除2
        '
        Me.txt老年者控除2.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除2.Location = New System.Drawing.Point(463, 911)
        Me.txt老年者控除2.Name = "txt老年者控除2"
        Me.txt老年者控除2.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除2.TabIndex = 3
        Me.txt老年者控除2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除8
        '
        Me.txt老年者控除8.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除8.Location = New System.Drawing.Point(956, 911)
        Me.txt老年者控除8.Name = "txt老年者控除8"
        Me.txt老年者控除8.Size = New System.Drawing.Size(77, 12)
        Me.txt老年者控除8.TabIndex = 3
        Me.txt老年者控除8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除8
        '
        Me.txt配偶者特別控除8.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除8.Location = New System.Drawing.Point(956, 890)
        Me.txt配偶者特別控除8.Name = "txt配偶者特別控除8"
        Me.txt配偶者特別控除8.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除8.TabIndex = 3
        Me.txt配偶者特別控除8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除6
        '
        Me.txt寡婦控除6.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除6.Location = New System.Drawing.Point(791, 931)
        Me.txt寡婦控除6.Name = "txt寡婦控除6"
        Me.txt寡婦控除6.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除6.TabIndex = 3
        Me.txt寡婦控除6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt寡婦控除8
        '
        Me.txt寡婦控除8.BackColor = System.Drawing.SystemColors.Control
        Me.txt寡婦控除8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt寡婦控除8.Location = New System.Drawing.Point(956, 932)
        Me.txt寡婦控除8.Name = "txt寡婦控除8"
        Me.txt寡婦控除8.Size = New System.Drawing.Size(77, 12)
        Me.txt寡婦控除8.TabIndex = 3
        Me.txt寡婦控除8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt配偶者特別控除3
        '
        Me.txt配偶者特別控除3.BackColor = System.Drawing.SystemColors.Control
        Me.txt配偶者特別控除3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt配偶者特別控除3.Location = New System.Drawing.Point(544, 890)
        Me.txt配偶者特別控除3.Name = "txt配偶者特別控除3"
        Me.txt配偶者特別控除3.Size = New System.Drawing.Size(77, 12)
        Me.txt配偶者特別控除3.TabIndex = 3
        Me.txt配偶者特別控除3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt老年者控除4
        '
        Me.txt老年者控除4.BackColor = System.Drawing.SystemColors.Control
        Me.txt老年者控除4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt老年者控除4.Location = New System.Drawing.Point(626, 911)
        Me.txt老年者控除4.Name = "txt老年者控除4"
    End Sub

End Class
