' Builds a ten-row year-end withholding summary on this form, one row per person read from the
' database. Refreshdata loads the people and shows and hides four other input forms so their text
' boxes can be read. It then picks a pay-period key from today's month and, only when RadioButton1
' is checked, walks up to ten rows. For each row it copies pay, bonus, tax and deduction subtotals
' from those forms. From them it derives income after the employment deduction, the deduction
' total, taxable income, annual tax and the difference from tax withheld, then rewrites each
' figure with thousands separators.
Partial Public Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the grid on each call and caches nothing between calls, so each shown row
    ''' reflects the database and the other forms as they stand at the moment of the call.
    ''' </summary>
    Private Sub Refreshdata()
        ' Period key of the form "H", two digits, a dot and a two-digit month, built from
        ' 登録.cbo実施年月 and bound to 実施年月 in the per-row query. Every month of the year reaches at
        ' least one of the three assignments below, so it is set before the loop starts.
        Dim dtm As String
        ' Holds either a number converted to text or the note ☆確定申告☆, chosen by the fixed band
        ' chain further down.
        Dim Y控除後の給与所得金額 As String

        ' The calculation is guarded by RadioButton1.Checked further down; this line gives that
        ' button focus before any data is read.
        RadioButton1.Select()


        ' Every query in this routine shares this one connection. Fill opens a closed connection
        ' and closes it again afterwards, so no explicit Open or Close is needed.
        Dim cn6 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Row order here fixes the layout of the grid. Row rec1 of this table is paired with WoID
        ' rec1 + 1 in the per-row query and with box rec1 in every array below. No ORDER BY is
        ' given, so the order is whatever the provider returns.
        Dim ada6 As New OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn6)
        Dim dta6 As New DataTable
        ' A missing database file or unreadable table makes Fill throw here, before any box is
        ' touched.
        ada6.Fill(dta6)
        Dim ada4 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与", cn6)
        Dim dta4 As New DataTable
        ada4.Fill(dta4)

        給与データ入力.Show()
        給与データ入力.Hide()

        保険料控除申告書データ.Show()
        保険料控除申告書データ.Hide()

        扶養控除等異動申告書.Show()
        扶養控除等異動申告書.Hide()

        配偶者特別控除の申告書.Show()
        配偶者特別控除の申告書.Hide()

        ' Zero-based row index shared by every array below; rows 0 to 9 map to controls numbered 1
        ' to 10.
        Dim rec1 As Integer

        ' Each array gathers one column of this form's ten-row grid in row order, so a column can
        ' be addressed by rec1 instead of by control name. Every array indexed by rec1 must keep
        ' ten boxes in this order, because rec1 reaches 9.
        Dim 一覧氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim 一覧年末調整() As TextBox = {txt年末調整1, txt年末調整2, txt年末調整3, txt年末調整4, txt年末調整5, txt年末調整6, txt年末調整7, txt年末調整8, txt年末調整9, txt年末調整10}
        Dim 一覧給与総額() As TextBox = {txt_1_1, txt_1_2, txt_1_3, txt_1_4, txt_1_5, txt_1_6, txt_1_7, txt_1_8, txt_1_9, txt_1_10}
        Dim 一覧賞与総額() As TextBox = {txt_2_1, txt_2_2, txt_2_3, txt_2_4, txt_2_5, txt_2_6, txt_2_7, txt_2_8, txt_2_9, txt_2_10}
        Dim 一覧給与総額トータル() As TextBox = {txt_3_1, txt_3_2, txt_3_3, txt_3_4, txt_3_5, txt_3_6, txt_3_7, txt_3_8, txt_3_9, txt_3_10}
        Dim 一覧給与源泉税額() As TextBox = {txt_4_1, txt_4_2, txt_4_3, txt_4_4, txt_4_5, txt_4_6, txt_4_7, txt_4_8, txt_4_9, txt_4_10}
        Dim 一覧賞与源泉税額() As TextBox = {txt_5_1, txt_5_2, txt_5_3, txt_5_4, txt_5_5, txt_5_6, txt_5_7, txt_5_8, txt_5_9, txt_5_10}
        Dim 一覧源泉税額合計() As TextBox = {txt_6_1, txt_6_2, txt_6_3, txt_6_4, txt_6_5, txt_6_6, txt_6_7, txt_6_8, txt_6_9, txt_6_10}
        Dim 一覧控除後の給与所得金額() As TextBox = {txt_7_1, txt_7_2, txt_7_3, txt_7_4, txt_7_5, txt_7_6, txt_7_7, txt_7_8, txt_7_9, txt_7_10}
        Dim 一覧社会保険料控除() As TextBox = {txt_8_1, txt_8_2, txt_8_3, txt_8_4, txt_8_5, txt_8_6, txt_8_7, txt_8_8, txt_8_9, txt_8_10}
        Dim 一覧申告社会保険料控除() As TextBox = {txt_9_1, txt_9_2, txt_9_3, txt_9_4, txt_9_5, txt_9_6, txt_9_7, txt_9_8, txt_9_9, txt_9_10}
        Dim 一覧小規模企業共済() As TextBox = {txt_10_1, txt_10_2, txt_10_3, txt_10_4, txt_10_5, txt_10_6, txt_10_7, txt_10_8, txt_10_9, txt_10_10}
        Dim 一覧生命保険料控除() As TextBox = {txt_11_1, txt_11_2, txt_11_3, txt_11_4, txt_11_5, txt_11_6, txt_11_7, txt_11_8, txt_11_9, txt_11_10}
        Dim 一覧地震保険料控除() As TextBox = {txt_12_1, txt_12_2, txt_12_3, txt_12_4, txt_12_5, txt_12_6, txt_12_7, txt_12_8, txt_12_9, txt_12_10}
        Dim 一覧配偶者特別控除() As TextBox = {txt_13_1, txt_13_2, txt_13_3, txt_13_4, txt_13_5, txt_13_6, txt_13_7, txt_13_8, txt_13_9, txt_13_10}
        Dim 一覧扶養控除等の合計額() As TextBox = {txt_14_1, txt_14_2, txt_14_3, txt_14_4, txt_14_5, txt_14_6, txt_14_7, txt_14_8, txt_14_9, txt_14_10}
        Dim 一覧所得控除合計() As TextBox = {txt_15_1, txt_15_2, txt_15_3, txt_15_4, txt_15_5, txt_15_6, txt_15_7, txt_15_8, txt_15_9, txt_15_10}
        Dim 一覧課税給与所得金額() As TextBox = {txt_16_1, txt_16_2, txt_16_3, txt_16_4, txt_16_5, txt_16_6, txt_16_7, txt_16_8, txt_16_9, txt_16_10}
        Dim 一覧年調年税額() As TextBox = {txt_17_1, txt_17_2, txt_17_3, txt_17_4, txt_17_5, txt_17_6, txt_17_7, txt_17_8, txt_17_9, txt_17_10}
        Dim 一覧住宅借入金等特別控除() As TextBox = {txt_18_1, txt_18_2, txt_18_3, txt_18_4, txt_18_5, txt_18_6, txt_18_7, txt_18_8, txt_18_9, txt_18_10}
        Dim 一覧差引年調年税額() As TextBox = {txt_19_1, txt_19_2, txt_19_3, txt_19_4, txt_19_5, txt_19_6, txt_19_7, txt_19_8, txt_19_9, txt_19_10}
        Dim 一覧過不足額() As TextBox = {txt_20_1, txt_20_2, txt_20_3, txt_20_4, txt_20_5, txt_20_6, txt_20_7, txt_20_8, txt_20_9, txt_20_10}
        Dim 一覧一般生命保険21() As TextBox = {txt_21_一般1, txt_21_一般2, txt_21_一般3, txt_21_一般4, txt_21_一般5, txt_21_一般6, txt_21_一般7, txt_21_一般8, txt_21_一般9, txt_21_一般10}
        Dim 一覧個人年金21() As TextBox = {txt_21_個人1, txt_21_個人2, txt_21_個人3, txt_21_個人4, txt_21_個人5, txt_21_個人6, txt_21_個人7, txt_21_個人8, txt_21_個人9, txt_21_個人10}
        Dim 一覧長期損害保険22() As TextBox = {txt_22_長期1, txt_22_長期2, txt_22_長期3, txt_22_長期4, txt_22_長期5, txt_22_長期6, txt_22_長期7, txt_22_長期8, txt_22_長期9, txt_22_長期10}
        Dim 一覧短期損害保険22() As TextBox = {txt_22_短期1, txt_22_短期2, txt_22_短期3, txt_22_短期4, txt_22_短期5, txt_22_短期6, txt_22_短期7, txt_22_短期8, txt_22_短期9, txt_22_短期10}
        Dim 一覧一般生命保険11() As TextBox = {txt_11_一般1, txt_11_一般2, txt_11_一般3, txt_11_一般4, txt_11_一般5, txt_11_一般6, txt_11_一般7, txt_11_一般8, txt_11_一般9, txt_11_一般10}
        Dim 一覧個人年金11() As TextBox = {txt_11_個人1, txt_11_個人2, txt_11_個人3, txt_11_個人4, txt_11_個人5, txt_11_個人6, txt_11_個人7, txt_11_個人8, txt_11_個人9, txt_11_個人10}
        Dim 一覧長期損害保険12() As TextBox = {txt_12_長期1, txt_12_長期2, txt_12_長期3, txt_12_長期4, txt_12_長期5, txt_12_長期6, txt_12_長期7, txt_12_長期8, txt_12_長期9, txt_12_長期10}
        Dim 一覧短期損害保険12() As TextBox = {txt_12_短期1, txt_12_短期2, txt_12_短期3, txt_12_短期4, txt_12_短期5, txt_12_短期6, txt_12_短期7, txt_12_短期8, txt_12_短期9, txt_12_短期10}
        Dim 一覧配偶者特別控除判定() As TextBox = {txt配偶者特別控除1, txt配偶者特別控除2, txt配偶者特別控除3, txt配偶者特別控除4, txt配偶者特別控除5, txt配偶者特別控除6, txt配偶者特別控除7, txt配偶者特別控除8, txt配偶者特別控除9, txt配偶者特別控除10}
        Dim 一覧老年者控除() As TextBox = {txt老年者控除1, txt老年者控除2, txt老年者控除3, txt老年者控除4, txt老年者控除5, txt老年者控除6, txt老年者控除7, txt老年者控除8, txt老年者控除9, txt老年者控除10}
        Dim 一覧寡婦控除() As TextBox = {txt寡婦控除1, txt寡婦控除2, txt寡婦控除3, txt寡婦控除4, txt寡婦控除5, txt寡婦控除6, txt寡婦控除7, txt寡婦控除8, txt寡婦控除9, txt寡婦控除10}
        Dim 一覧年調給与額() As TextBox = {txt年調給与額1, txt年調給与額2, txt年調給与額3, txt年調給与額4, txt年調給与額5, txt年調給与額6, txt年調給与額7, txt年調給与額8, txt年調給与額9, txt年調給与額10}

        ' From here the arrays point at boxes on the default instances of the other forms. Those
        ' forms were shown and hidden above, so they exist and have raised their Load event before
        ' their text is read.
        Dim 一覧給与小計() As TextBox = {給与データ入力.txt給与小計1, 給与データ入力.txt給与小計2, 給与データ入力.txt給与小計3, 給与データ入力.txt給与小計4, 給与データ入力.txt給与小計5, 給与データ入力.txt給与小計6, 給与データ入力.txt給与小計7, 給与データ入力.txt給与小計8, 給与データ入力.txt給与小計9, 給与データ入力.txt給与小計10}
        Dim 一覧賞与小計() As TextBox = {給与データ入力.txt賞与小計1, 給与データ入力.txt賞与小計2, 給与データ入力.txt賞与小計3, 給与データ入力.txt賞与小計4, 給与データ入力.txt賞与小計5, 給与データ入力.txt賞与小計6, 給与データ入力.txt賞与小計7, 給与データ入力.txt賞与小計8, 給与データ入力.txt賞与小計9, 給与データ入力.txt賞与小計10}
        Dim 一覧給与所得税小計() As TextBox = {給与データ入力.txt給与所得税小計1, 給与データ入力.txt給与所得税小計2, 給与データ入力.txt給与所得税小計3, 給与データ入力.txt給与所得税小計4, 給与データ入力.txt給与所得税小計5, 給与データ入力.txt給与所得税小計6, 給与データ入力.txt給与所得税小計7, 給与データ入力.txt給与所得税小計8, 給与データ入力.txt給与所得税小計9, 給与データ入力.txt給与所得税小計10}
        Dim 一覧賞与所得税小計() As TextBox = {給与データ入力.txt賞与所得税小計1, 給与データ入力.txt賞与所得税小計2, 給与データ入力.txt賞与所得税小計3, 給与データ入力.txt賞与所得税小計4, 給与データ入力.txt賞与所得税小計5, 給与データ入力.txt賞与所得税小計6, 給与データ入力.txt賞与所得税小計7, 給与データ入力.txt賞与所得税小計8, 給与データ入力.txt賞与所得税小計9, 給与データ入力.txt賞与所得税小計10}
        Dim 一覧所得社会保険合計() As TextBox = {給与データ入力.txt所得社会保険合計1, 給与データ入力.txt所得社会保険合計2, 給与データ入力.txt所得社会保険合計3, 給与データ入力.txt所得社会保険合計4, 給与データ入力.txt所得社会保険合計5, 給与データ入力.txt所得社会保険合計6, 給与データ入力.txt所得社会保険合計7, 給与データ入力.txt所得社会保険合計8, 給与データ入力.txt所得社会保険合計9, 給与データ入力.txt所得社会保険合計10}
        ' Holds five boxes, so only rec1 values 0 to 4 index it; rows 5 to 9 take 0.
        Dim 一覧配偶者の特別控除額() As TextBox = {配偶者特別控除の申告書.txt配偶者の特別控除額1, 配偶者特別控除の申告書.txt配偶者の特別控除額2, 配偶者特別控除の申告書.txt配偶者の特別控除額3, 配偶者特別控除の申告書.txt配偶者の特別控除額4, 配偶者特別控除の申告書.txt配偶者の特別控除額5}

        ' These boxes feed the insurance columns 21, 11, 22 and 12 in the last calculation section
        ' of the loop, each read with its commas removed.
        Dim 一覧ハ() As TextBox = {保険料控除申告書データ.txtハ1, 保険料控除申告書データ.txtハ2, 保険料控除申告書データ.txtハ3, 保険料控除申告書データ.txtハ4, 保険料控除申告書データ.txtハ5, 保険料控除申告書データ.txtハ6, 保険料控除申告書データ.txtハ7, 保険料控除申告書データ.txtハ8, 保険料控除申告書データ.txtハ9, 保険料控除申告書データ.txtハ10}
        Dim 一覧ヘ() As TextBox = {保険料控除申告書データ.txtヘ1, 保険料控除申告書データ.txtヘ2, 保険料控除申告書データ.txtヘ3, 保険料控除申告書データ.txtヘ4, 保険料控除申告書データ.txtヘ5, 保険料控除申告書データ.txtヘ6, 保険料控除申告書データ.txtヘ7, 保険料控除申告書データ.txtヘ8, 保険料控除申告書データ.txtヘ9, 保険料控除申告書データ.txtヘ10}
        Dim 一覧ト() As TextBox = {保険料控除申告書データ.txtト1, 保険料控除申告書データ.txtト2, 保険料控除申告書データ.txtト3, 保険料控除申告書データ.txtト4, 保険料控除申告書データ.txtト5, 保険料控除申告書データ.txtト6, 保険料控除申告書データ.txtト7, 保険料控除申告書データ.txtト8, 保険料控除申告書データ.txtト9, 保険料控除申告書データ.txtト10}
        Dim 一覧チ() As TextBox = {保険料控除申告書データ.txtチ1, 保険料控除申告書データ.txtチ2, 保険料控除申告書データ.txtチ3, 保険料控除申告書データ.txtチ4, 保険料控除申告書データ.txtチ5, 保険料控除申告書データ.txtチ6, 保険料控除申告書データ.txtチ7, 保険料控除申告書データ.txtチ8, 保険料控除申告書データ.txtチ9, 保険料控除申告書データ.txtチ10}
        Dim 一覧A() As TextBox = {保険料控除申告書データ.txtA1, 保険料控除申告書データ.txtA2, 保険料控除申告書データ.txtA3, 保険料控除申告書データ.txtA4, 保険料控除申告書データ.txtA5, 保険料控除申告書データ.txtA6, 保険料控除申告書データ.txtA7, 保険料控除申告書データ.txtA8, 保険料控除申告書データ.txtA9, 保険料控除申告書データ.txtA10}
        Dim 一覧B() As TextBox = {保険料控除申告書データ.txtB1, 保険料控除申告書データ.txtB2, 保険料控除申告書データ.txtB3, 保険料控除申告書データ.txtB4, 保険料控除申告書データ.txtB5, 保険料控除申告書データ.txtB6, 保険料控除申告書データ.txtB7, 保険料控除申告書データ.txtB8, 保険料控除申告書データ.txtB9, 保険料控除申告書データ.txtB10}
        Dim 一覧C() As TextBox = {保険料控除申告書データ.txtC1, 保険料控除申告書データ.txtC2, 保険料控除申告書データ.txtC3, 保険料控除申告書データ.txtC4, 保険料控除申告書データ.txtC5, 保険料控除申告書データ.txtC6, 保険料控除申告書データ.txtC7, 保険料控除申告書データ.txtC8, 保険料控除申告書データ.txtC9, 保険料控除申告書データ.txtC10}
        Dim 一覧D() As TextBox = {保険料控除申告書データ.txtD1, 保険料控除申告書データ.txtD2, 保険料控除申告書データ.txtD3, 保険料控除申告書データ.txtD4, 保険料控除申告書データ.txtD5, 保険料控除申告書データ.txtD6, 保険料控除申告書データ.txtD7, 保険料控除申告書データ.txtD8, 保険料控除申告書データ.txtD9, 保険料控除申告書データ.txtD10}
        ' Feed the social insurance, small-enterprise mutual aid, life insurance and earthquake
        ' insurance columns; the three mutual aid boxes are added together into one figure.
        Dim 一覧社会保険料控除額() As TextBox = {保険料控除申告書データ.txt社会保険料控除額1, 保険料控除申告書データ.txt社会保険料控除額2, 保険料控除申告書データ.txt社会保険料控除額3, 保険料控除申告書データ.txt社会保険料控除額4, 保険料控除申告書データ.txt社会保険料控除額5, 保険料控除申告書データ.txt社会保険料控除額6, 保険料控除申告書データ.txt社会保険料控除額7, 保険料控除申告書データ.txt社会保険料控除額8, 保険料控除申告書データ.txt社会保険料控除額9, 保険料控除申告書データ.txt社会保険料控除額10}
        Dim 一覧共済協約() As TextBox = {保険料控除申告書データ.txt共済協約1, 保険料控除申告書データ.txt共済協約2, 保険料控除申告書データ.txt共済協約3, 保険料控除申告書データ.txt共済協約4, 保険料控除申告書データ.txt共済協約5, 保険料控除申告書データ.txt共済協約6, 保険料控除申告書データ.txt共済協約7, 保険料控除申告書データ.txt共済協約8, 保険料控除申告書データ.txt共済協約9, 保険料控除申告書データ.txt共済協約10}
        Dim 一覧掛金() As TextBox = {保険料控除申告書データ.txt掛金1, 保険料控除申告書データ.txt掛金2, 保険料控除申告書データ.txt掛金3, 保険料控除申告書データ.txt掛金4, 保険料控除申告書データ.txt掛金5, 保険料控除申告書データ.txt掛金6, 保険料控除申告書データ.txt掛金7, 保険料控除申告書データ.txt掛金8, 保険料控除申告書データ.txt掛金9, 保険料控除申告書データ.txt掛金10}
        Dim 一覧共済制度() As TextBox = {保険料控除申告書データ.txt共済制度1, 保険料控除申告書データ.txt共済制度2, 保険料控除申告書データ.txt共済制度3, 保険料控除申告書データ.txt共済制度4, 保険料控除申告書データ.txt共済制度5, 保険料控除申告書データ.txt共済制度6, 保険料控除申告書データ.txt共済制度7, 保険料控除申告書データ.txt共済制度8, 保険料控除申告書データ.txt共済制度9, 保険料控除申告書データ.txt共済制度10}
        Dim 一覧生命保険料控除額() As TextBox = {保険料控除申告書データ.txt生命保険料控除額1, 保険料控除申告書データ.txt生命保険料控除額2, 保険料控除申告書データ.txt生命保険料控除額3, 保険料控除申告書データ.txt生命保険料控除額4, 保険料控除申告書データ.txt生命保険料控除額5, 保険料控除申告書データ.txt生命保険料控除額6, 保険料控除申告書データ.txt生命保険料控除額7, 保険料控除申告書データ.txt生命保険料控除額8, 保険料控除申告書データ.txt生命保険料控除額9, 保険料控除申告書データ.txt生命保険料控除額10}
        Dim 一覧損害保険料控除額() As TextBox = {保険料控除申告書データ.txt損害保険料控除額1, 保険料控除申告書データ.txt損害保険料控除額2, 保険料控除申告書データ.txt損害保険料控除額3, 保険料控除申告書データ.txt損害保険料控除額4, 保険料控除申告書データ.txt損害保険料控除額5, 保険料控除申告書データ.txt損害保険料控除額6, 保険料控除申告書データ.txt損害保険料控除額7, 保険料控除申告書データ.txt損害保険料控除額8, 保険料控除申告書データ.txt損害保険料控除額9, 保険料控除申告書データ.txt損害保険料控除額10}

        ' Each of these boxes holds a count that the dependant total multiplies by a fixed amount.
        ' For example, counts of 1 for 基礎控除, 配偶者一般 and 扶養特定 give 380,000 + 380,000 + 630,000 =
        ' 1,390,000.
        Dim 一覧基礎控除() As TextBox = {扶養控除等異動申告書.txt基礎控除1, 扶養控除等異動申告書.txt基礎控除2, 扶養控除等異動申告書.txt基礎控除3, 扶養控除等異動申告書.txt基礎控除4, 扶養控除等異動申告書.txt基礎控除5, 扶養控除等異動申告書.txt基礎控除6, 扶養控除等異動申告書.txt基礎控除7, 扶養控除等異動申告書.txt基礎控除8, 扶養控除等異動申告書.txt基礎控除9, 扶養控除等異動申告書.txt基礎控除10}
        Dim 一覧配偶者一般() As TextBox = {扶養控除等異動申告書.txt配偶者一般1, 扶養控除等異動申告書.txt配偶者一般2, 扶養控除等異動申告書.txt配偶者一般3, 扶養控除等異動申告書.txt配偶者一般4, 扶養控除等異動申告書.txt配偶者一般5, 扶養控除等異動申告書.txt配偶者一般6, 扶養控除等異動申告書.txt配偶者一般7, 扶養控除等異動申告書.txt配偶者一般8, 扶養控除等異動申告書.txt配偶者一般9, 扶養控除等異動申告書.txt配偶者一般10}
        Dim 一覧配偶者老人() As TextBox = {扶養控除等異動申告書.txt配偶者老人1, 扶養控除等異動申告書.txt配偶者老人2, 扶養控除等異動申告書.txt配偶者老人3, 扶養控除等異動申告書.txt配偶者老人4, 扶養控除等異動申告書.txt配偶者老人5, 扶養控除等異動申告書.txt配偶者老人6, 扶養控除等異動申告書.txt配偶者老人7, 扶養控除等異動申告書.txt配偶者老人8, 扶養控除等異動申告書.txt配偶者老人9, 扶養控除等異動申告書.txt配偶者老人10}
        Dim 一覧扶養一般() As TextBox = {扶養控除等異動申告書.txt扶養控除一般1, 扶養控除等異動申告書.txt扶養控除一般2, 扶養控除等異動申告書.txt扶養控除一般3, 扶養控除等異動申告書.txt扶養控除一般4, 扶養控除等異動申告書.txt扶養控除一般5, 扶養控除等異動申告書.txt扶養控除一般6, 扶養控除等異動申告書.txt扶養控除一般7, 扶養控除等異動申告書.txt扶養控除一般8, 扶養控除等異動申告書.txt扶養控除一般9, 扶養控除等異動申告書.txt扶養控除一般10}
        Dim 一覧扶養特定() As TextBox = {扶養控除等異動申告書.txt扶養控除特定1, 扶養控除等異動申告書.txt扶養控除特定2, 扶養控除等異動申告書.txt扶養控除特定3, 扶養控除等異動申告書.txt扶養控除特定4, 扶養控除等異動申告書.txt扶養控除特定5, 扶養控除等異動申告書.txt扶養控除特定6, 扶養控除等異動申告書.txt扶養控除特定7, 扶養控除等異動申告書.txt扶養控除特定8, 扶養控除等異動申告書.txt扶養控除特定9, 扶養控除等異動申告書.txt扶養控除特定10}
        Dim 一覧扶養老人同居以外() As TextBox = {扶養控除等異動申告書.txt扶養控除老人同居以外1, 扶養控除等異動申告書.txt扶養控除老人同居以外2, 扶養控除等異動申告書.txt扶養控除老人同居以外3, 扶養控除等異動申告書.txt扶養控除老人同居以外4, 扶養控除等異動申告書.txt扶養控除老人同居以外5, 扶養控除等異動申告書.txt扶養控除老人同居以外6, 扶養控除等異動申告書.txt扶養控除老人同居以外7, 扶養控除等異動申告書.txt扶養控除老人同居以外8, 扶養控除等異動申告書.txt扶養控除老人同居以外9, 扶養控除等異動申告書.txt扶養控除老人同居以外10}
        Dim 一覧扶養老人同居() As TextBox = {扶養控除等異動申告書.txt扶養控除老人同居1, 扶養控除等異動申告書.txt扶養控除老人同居2, 扶養控除等異動申告書.txt扶養控除老人同居3, 扶養控除等異動申告書.txt扶養控除老人同居4, 扶養控除等異動申告書.txt扶養控除老人同居5, 扶養控除等異動申告書.txt扶養控除老人同居6, 扶養控除等異動申告書.txt扶養控除老人同居7, 扶養控除等異動申告書.txt扶養控除老人同居8, 扶養控除等異動申告書.txt扶養控除老人同居9, 扶養控除等異動申告書.txt扶養控除老人同居10}
        Dim 一覧障害者一般() As TextBox = {扶養控除等異動申告書.txt障害者一般1, 扶養控除等異動申告書.txt障害者一般2, 扶養控除等異動申告書.txt障害者一般3, 扶養控除等異動申告書.txt障害者一般4, 扶養控除等異動申告書.txt障害者一般5, 扶養控除等異動申告書.txt障害者一般6, 扶養控除等異動申告書.txt障害者一般7, 扶養控除等異動申告書.txt障害者一般8, 扶養控除等異動申告書.txt障害者一般9, 扶養控除等異動申告書.txt障害者一般10}
        Dim 一覧障害者特別() As TextBox = {扶養控除等異動申告書.txt障害者特別1, 扶養控除等異動申告書.txt障害者特別2, 扶養控除等異動申告書.txt障害者特別3, 扶養控除等異動申告書.txt障害者特別4, 扶養控除等異動申告書.txt障害者特別5, 扶養控除等異動申告書.txt障害者特別6, 扶養控除等異動申告書.txt障害者特別7, 扶養控除等異動申告書.txt障害者特別8, 扶養控除等異動申告書.txt障害者特別9, 扶養控除等異動申告書.txt障害者特別10}
        Dim 一覧障害者同居特別() As TextBox = {扶養控除等異動申告書.txt障害者同居特別1, 扶養控除等異動申告書.txt障害者同居特別2, 扶養控除等異動申告書.txt障害者同居特別3, 扶養控除等異動申告書.txt障害者同居特別4, 扶養控除等異動申告書.txt障害者同居特別5, 扶養控除等異動申告書.txt障害者同居特別6, 扶養控除等異動申告書.txt障害者同居特別7, 扶養控除等異動申告書.txt障害者同居特別8, 扶養控除等異動申告書.txt障害者同居特別9, 扶養控除等異動申告書.txt障害者同居特別10}
        Dim 一覧寡婦一般() As TextBox = {扶養控除等異動申告書.txt寡婦一般1, 扶養控除等異動申告書.txt寡婦一般2, 扶養控除等異動申告書.txt寡婦一般3, 扶養控除等異動申告書.txt寡婦一般4, 扶養控除等異動申告書.txt寡婦一般5, 扶養控除等異動申告書.txt寡婦一般6, 扶養控除等異動申告書.txt寡婦一般7, 扶養控除等異動申告書.txt寡婦一般8, 扶養控除等異動申告書.txt寡婦一般9, 扶養控除等異動申告書.txt寡婦一般10}
        Dim 一覧寡婦特別() As TextBox = {扶養控除等異動申告書.txt寡婦特別1, 扶養控除等異動申告書.txt寡婦特別2, 扶養控除等異動申告書.txt寡婦特別3, 扶養控除等異動申告書.txt寡婦特別4, 扶養控除等異動申告書.txt寡婦特別5, 扶養控除等異動申告書.txt寡婦特別6, 扶養控除等異動申告書.txt寡婦特別7, 扶養控除等異動申告書.txt寡婦特別8, 扶養控除等異動申告書.txt寡婦特別9, 扶養控除等異動申告書.txt寡婦特別10}
        Dim 一覧寡夫() As TextBox = {扶養控除等異動申告書.txt寡夫1, 扶養控除等異動申告書.txt寡夫2, 扶養控除等異動申告書.txt寡夫3, 扶養控除等異動申告書.txt寡夫4, 扶養控除等異動申告書.txt寡夫5, 扶養控除等異動申告書.txt寡夫6, 扶養控除等異動申告書.txt寡夫7, 扶養控除等異動申告書.txt寡夫8, 扶養控除等異動申告書.txt寡夫9, 扶養控除等異動申告書.txt寡夫10}
        Dim 一覧勤労学生() As TextBox = {扶養控除等異動申告書.txt勤労学生1, 扶養控除等異動申告書.txt勤労学生2, 扶養控除等異動申告書.txt勤労学生3, 扶養控除等異動申告書.txt勤労学生4, 扶養控除等異動申告書.txt勤労学生5, 扶養控除等異動申告書.txt勤労学生6, 扶養控除等異動申告書.txt勤労学生7, 扶養控除等異動申告書.txt勤労学生8, 扶養控除等異動申告書.txt勤労学生9, 扶養控除等異動申告書.txt勤労学生10}


        ' Chooses dtm from today's month, not from the selected period. In November and December
        ' the selected period's year is kept and the month becomes 12, so "H21.04" gives "H21.12".
        If Microsoft.VisualBasic.DateAndTime.Month(Now) = 11 Or Microsoft.VisualBasic.DateAndTime.Month(Now) = 12 Then
            dtm = Microsoft.VisualBasic.Left$(登録.cbo実施年月.Text, 3) & ".12"

        End If

        ' January to June move to December of the previous year. The operator - binds tighter than
        ' &, so Mid's two digits are converted to a number and reduced by 1: "H21.04" gives
        ' "H20.12".
        If Microsoft.VisualBasic.DateAndTime.Month(Now) >= 1 And Microsoft.VisualBasic.DateAndTime.Month(Now) <= 6 Then
            dtm = "H" & Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) - 1 & ".12"
        End If

        ' June passes both this test and the one above. This block runs later, so June ends with
        ' month 07, as July to October do: "H21.04" gives "H21.07".
        If Microsoft.VisualBasic.DateAndTime.Month(Now) >= 6 And Microsoft.VisualBasic.DateAndTime.Month(Now) < 11 Then
            dtm = "H" & Microsoft.VisualBasic.Mid(登録.cbo実施年月.Text, 2, 2) & ".07"
        End If


        ' With RadioButton1 unchecked nothing below runs, and the grid keeps whatever it showed
        ' before.
        If RadioButton1.Checked Then

            ' An empty people table leaves the grid as it is.
            If dta6.Rows.Count > 0 Then
                ' Math.Min caps the loop at ten rows, the size of each array. With three people
                ' only rows 0 to 2 are written, and rows 3 to 9 keep their old text.
                For rec1 = 0 To Math.Min(9, dta6.Rows.Count - 1)

                    '***************給与データ入力*********************

                    Dim ada2 As New OleDb.OleDbDataAdapter("SELECT SUM(源泉所得税) As 源泉所得税の合計 FROM 給与 WHERE 実施年月=? AND WoID=?", cn6)
                    ' OleDb binds ? placeholders by position, not by name, so these two
                    ' AddWithValue calls must stay in the order 実施年月 then WoID.
                    ada2.SelectCommand.Parameters.AddWithValue("@実施年月", dtm)
                    ' WoID is the one-based form of the row index.
                    ada2.SelectCommand.Parameters.AddWithValue("@WoID", rec1 + 1)
                    Dim dta2 As New DataTable
                    ada2.Fill(dta2)

                    一覧氏名(rec1).Text = dta6(rec1)("氏名").ToString
                    一覧給与総額(rec1).Text = 一覧給与小計(rec1).Text
                    一覧賞与総額(rec1).Text = 一覧賞与小計(rec1).Text
                    一覧給与総額トータル(rec1).Text = Int(一覧給与総額(rec1).Text) + Int(一覧賞与総額(rec1).Text)
                    一覧給与源泉税額(rec1).Text = 一覧給与所得税小計(rec1).Text
                    一覧賞与源泉税額(rec1).Text = 一覧賞与所得税小計(rec1).Text
                    ' Int throws on empty text while Val reads it as 0, so Val is used when either
                    ' tax box is empty: "" and "1200" give 1200. With both boxes filled, Int
                    ' truncates each value, so "1200" and "300" give 1500.
                    If 一覧給与源泉税額(rec1).Text = "" Or 一覧賞与源泉税額(rec1).Text = "" Then
                        一覧源泉税額合計(rec1).Text = Val(一覧給与源泉税額(rec1).Text) + Val(一覧賞与源泉税額(rec1).Text)
                    Else
                        一覧源泉税額合計(rec1).Text = Int(一覧給与源泉税額(rec1).Text) + Int(一覧賞与源泉税額(rec1).Text)
                    End If

                    一覧控除後の給与所得金額(rec1).Text = 0

                    一覧社会保険料控除(rec1).Text = 一覧所得社会保険合計(rec1).Text

                    ' 控除後の給与所得金額 was just set to 0, so here the sum equals the salary withholding
                    ' tax alone. The insurance section below writes this box again from the
                    ' insurance-deduction form.
                    If 一覧給与源泉税額(rec1).Text = "" Or 一覧控除後の給与所得金額(rec1).Text = "" Then
                        一覧申告社会保険料控除(rec1).Text = Val(一覧給与源泉税額(rec1).Text) + Val(一覧控除後の給与所得金額(rec1).Text)
                    Else
                        一覧申告社会保険料控除(rec1).Text = Int(一覧給与源泉税額(rec1).Text) + Int(一覧控除後の給与所得金額(rec1).Text)
                    End If

                    '********************年末調整関連*****************

                    Dim ada14 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与賞与年調関連", cn6)
                    ' The band table is read again for each row, and only its first row is used.
                    ' Its columns hold the limits, steps, rates and subtractions for the two
                    ' table-driven chains below.
                    Dim dta14 As New DataTable
                    ada14.Fill(dta14)

                    ' With no band row, 年調給与額 keeps its previous text and 控除後の給与所得金額 stays 0 until
                    ' the final selection further down.
                    If dta14.Rows.Count > 0 Then

                        ' Distance of the total above the lower limit of each stepped band; Mod
                        ' later drops the part of that distance that is short of a whole step.
                        Dim 給与総額階差1 As Long = Val(一覧給与総額トータル(rec1).Text) - Val(dta14.Rows(0)("給与総額2").ToString)
                        Dim 給与総額階差2 As Long = Val(一覧給与総額トータル(rec1).Text) - Val(dta14(0)("給与総額4").ToString)
                        Dim 給与総額階差3 As Long = Val(一覧給与総額トータル(rec1).Text) - Val(dta14.Rows(0)("給与総額6"))

                        ' Totals up to the first limit, and from the eighth limit on, are used
                        ' unchanged. Inside a stepped band Mod binds tighter than -, so the total
                        ' falls back to the last step boundary counted from the band's lower
                        ' limit. A lower limit of 1,000,000, a step of 4,000 and a total of
                        ' 1,010,500 give 10,500 Mod 4,000 = 2,500, and so 1,008,000. A total lying
                        ' between bands matches no branch and leaves the box unchanged.
                        If Val(一覧給与総額トータル(rec1).Text) <= Val(dta14.Rows(0)("給与総額1").ToString) Then
                            一覧年調給与額(rec1).Text = Val(一覧給与総額トータル(rec1).Text)

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14.Rows(0)("給与総額2").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14.Rows(0)("給与総額3").ToString) Then
                            一覧年調給与額(rec1).Text = Val(一覧給与総額トータル(rec1).Text) - 給与総額階差1 Mod Val(dta14.Rows(0)("階差1").ToString)

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14.Rows(0)("給与総額4").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("給与総額5").ToString) Then
                            一覧年調給与額(rec1).Text = Val(一覧給与総額トータル(rec1).Text) - 給与総額階差2 Mod Val(dta14(0)("階差2").ToString)

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("給与総額6").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("給与総額7").ToString) Then
                            一覧年調給与額(rec1).Text = Val(一覧給与総額トータル(rec1).Text) - 給与総額階差3 Mod Val(dta14(0)("階差3").ToString)

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("給与総額8").ToString) Then
                            一覧年調給与額(rec1).Text = Val(一覧給与総額トータル(rec1).Text)
                        End If

                        ' The first band whose two limits contain the total wins. Each result is
                        ' the total, or the total times a rate, less a fixed amount, all taken
                        ' from the table and truncated by Int. A total outside every band leaves
                        ' the 0 written earlier.
                        If Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額1").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額2").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = 0

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額3").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額4").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) - Val(dta14(0)("計算式1").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額3").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額4").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) - Val(dta14(0)("計算式1").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額5").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額6").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％2").ToString) - Val(dta14(0)("計算式2").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額7").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額8").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％3").ToString) - Val(dta14(0)("計算式3").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額9").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額10").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％4").ToString) - Val(dta14(0)("計算式4").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額11").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額12").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％5").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額13").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額14").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％6").ToString) - Val(dta14(0)("計算式5").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額15").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額16").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％7").ToString) - Val(dta14(0)("計算式6").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額17").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額18").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％6").ToString) - Val(dta14(0)("計算式7").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額19").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額20").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％8").ToString) - Val(dta14(0)("計算式8").ToString))

                        ElseIf Val(一覧給与総額トータル(rec1).Text) >= Val(dta14(0)("年調給与額21").ToString) And Val(一覧給与総額トータル(rec1).Text) <= Val(dta14(0)("年調給与額22").ToString) Then
                            一覧控除後の給与所得金額(rec1).Text = Int(Val(一覧給与総額トータル(rec1).Text) * Val(dta14(0)("計算式％9").ToString) - Val(dta14(0)("計算式9").ToString))

                        End If
                    End If

                    ' Computes the same kind of figure from fixed bands, where the first true test
                    ' wins and each band's formula meets the next one at its lower edge. A total
                    ' of 3,000,000 gives 3,000,000 × 0.7 − 180,000 = 2,100,000 − 180,000 =
                    ' 1,920,000.
                    If Val(一覧給与総額トータル(rec1).Text) > 20000000 Then
                        ' Above 20,000,000 the result is a note instead of a number. The later
                        ' formatting pass keeps the note, because IsNumeric is False for it.
                        Y控除後の給与所得金額 = "☆確定申告☆"

                    ElseIf Val(一覧給与総額トータル(rec1).Text) = 0 Then
                        Y控除後の給与所得金額 = "0"

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1 And Val(一覧給与総額トータル(rec1).Text) <= 650999 Then
                        ' Totals from 1 to 650,999 give no income after the deduction.
                        Y控除後の給与所得金額 = "0"

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 651000 And Val(一覧給与総額トータル(rec1).Text) <= 1618999 Then
                        ' A flat 650,000 is subtracted. 1,618,999 gives 968,999, one below the
                        ' 969,000 that the next band gives for 1,619,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) - 650000

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1619000 And Val(一覧給与総額トータル(rec1).Text) <= 1619999 Then
                        ' 1,619,000 × 0.6 = 971,400, and less 2,400 that is 969,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.6 - 2400

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1620000 And Val(一覧給与総額トータル(rec1).Text) <= 1621999 Then
                        ' 1,620,000 × 0.6 − 2,000 = 970,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.6 - 2000

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1622000 And Val(一覧給与総額トータル(rec1).Text) <= 1623999 Then
                        ' 1,622,000 × 0.6 − 1,200 = 972,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.6 - 1200

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1624000 And Val(一覧給与総額トータル(rec1).Text) <= 1627999 Then
                        ' 1,624,000 × 0.6 − 400 = 974,000. Through these four short bands, each
                        ' lower edge maps to a whole thousand.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.6 - 400

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1628000 And Val(一覧給与総額トータル(rec1).Text) <= 1799999 Then
                        ' No amount is subtracted here: 1,700,000 gives 1,020,000. A result can
                        ' carry a fraction, such as 1,020,000.6 from 1,700,001, and the formatting
                        ' pass cuts the fraction off with Int.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.6

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 1800000 And Val(一覧給与総額トータル(rec1).Text) <= 3599999 Then
                        ' 1,800,000 × 0.7 − 180,000 = 1,080,000, which follows on from 1,799,999 ×
                        ' 0.6 = 1,079,999.4 in the band below.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.7 - 180000

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 3600000 And Val(一覧給与総額トータル(rec1).Text) <= 6599999 Then
                        ' 3,600,000 × 0.8 − 540,000 = 2,340,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.8 - 540000

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 6600000 And Val(一覧給与総額トータル(rec1).Text) <= 9999999 Then
                        ' 6,600,000 × 0.9 − 1,200,000 = 4,740,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.9 - 1200000

                    ElseIf Val(一覧給与総額トータル(rec1).Text) >= 10000000 And Val(一覧給与総額トータル(rec1).Text) <= 20000000 Then
                        ' A total of exactly 20,000,000 lands here rather than in the note branch:
                        ' 19,000,000 − 1,700,000 = 17,300,000. A total of 10,000,000 gives
                        ' 7,800,000.
                        Y控除後の給与所得金額 = Val(一覧給与総額トータル(rec1).Text) * 0.95 - 1700000

                    End If

                    ' Picks the final text for the box. A 年末調整 value of 1 gives ☆年調不要☆, and an
                    ' adjusted pay above 20,000,000 gives ☆確定申告☆. An adjusted pay of 0 gives 0,
                    ' and anything else takes Y. The tests read 年調給与額, while Y was banded on the
                    ' unadjusted total. IIf evaluates all of its arguments before choosing one.
                    If Not IsDBNull(一覧年調給与額(rec1).Text) Then
                        一覧控除後の給与所得金額(rec1).Text = IIf(Val(一覧年末調整(rec1).Text) = 1, "  ☆年調不要☆ ", IIf(Val(一覧年調給与額(rec1).Text) > 20000000, "  ☆確定申告☆", IIf(Val(一覧年調給与額(rec1).Text) = 0, 0, Y控除後の給与所得金額)))
                    End If


                    '*************扶養控除等異動申告書******************

                    Dim ada15 As New OleDb.OleDbDataAdapter("SELECT 扶養控除.* FROM 扶養控除", cn6)
                    Dim dta15 As New DataTable
                    ' In the statements after the dependant total, IsDBNull is applied to
                    ' TextBox.Text, a String, so it is always False and each IIf reduces to Val,
                    ' which reads empty text as 0. The other forms show their amounts with
                    ' separators, so the commas are dropped before Val. The income-deduction total
                    ' is cut down to whole thousands, so 1,234,567 becomes 1,234,000. The taxable
                    ' amount is floored at 0.
                    ada15.Fill(dta15)

                    一覧扶養控除等の合計額(rec1).Text = Val(一覧基礎控除(rec1).Text) * 380000 + _
                                                 Val(一覧配偶者一般(rec1).Text) * 380000 + _
                                                 Val(一覧配偶者老人(rec1).Text) * 480000 + _
                                                 Val(一覧扶養一般(rec1).Text) * 380000 + _
                                                 Val(一覧扶養特定(rec1).Text) * 630000 + _
                                                 Val(一覧扶養老人同居以外(rec1).Text) * 480000 + _
                                                 Val(一覧扶養老人同居(rec1).Text) * 580000 + _
                                                 Val(一覧障害者一般(rec1).Text) * 270000 + _
                                                 Val(一覧障害者特別(rec1).Text) * 400000 + _
                                                 Val(一覧障害者同居特別(rec1).Text) * 750000 + _
                                                 Val(一覧寡婦一般(rec1).Text) * 270000 + _
                                                 Val(一覧寡婦特別(rec1).Text) * 350000 + _
                                                 Val(一覧寡夫(rec1).Text) * 270000 + _
                                                 Val(一覧勤労学生(rec1).Text) * 270000

                    '**************保険料控除申告書*************

                    一覧申告社会保険料控除(rec1).Text = Replace(一覧社会保険料控除額(rec1).Text, ",", "")

                    一覧小規模企業共済(rec1).Text = IIf(IsDBNull(一覧共済協約(rec1).Text), 0, Val(Replace(一覧共済協約(rec1).Text, ",", ""))) _
                                           + IIf(IsDBNull(一覧掛金(rec1).Text), 0, Val(Replace(一覧掛金(rec1).Text, ",", ""))) _
                                           + IIf(IsDBNull(一覧共済制度(rec1).Text), 0, Val(Replace(一覧共済制度(rec1).Text, ",", "")))

                    一覧生命保険料控除(rec1).Text = IIf(IsDBNull(一覧生命保険料控除額(rec1).Text), 0, Val(Replace(一覧生命保険料控除額(rec1).Text, ",", "")))
                    一覧地震保険料控除(rec1).Text = IIf(IsDBNull(一覧損害保険料控除額(rec1).Text), 0, Val(Replace(一覧損害保険料控除額(rec1).Text, ",", "")))
                    一覧配偶者特別控除(rec1).Text = If(rec1 < 5, Val(Replace(一覧配偶者の特別控除額(rec1).Text, ",", "")), 0)

                    一覧所得控除合計(rec1).Text = Int((IIf(一覧社会保険料控除(rec1).Text = "", 0, Val(Replace(一覧社会保険料控除(rec1).Text, ",", ""))) _
                                                   + IIf(IsDBNull(一覧申告社会保険料控除(rec1).Text), 0, Val(一覧申告社会保険料控除(rec1).Text)) _
                                                   + IIf(IsDBNull(一覧小規模企業共済(rec1).Text), 0, Val(一覧小規模企業共済(rec1).Text)) _
                                                   + IIf(IsDBNull(一覧生命保険料控除(rec1).Text), 0, Val(一覧生命保険料控除(rec1).Text)) _
                                                   + IIf(IsDBNull(一覧地震保険料控除(rec1).Text), 0, Val(一覧地震保険料控除(rec1).Text)) _
                                                   + IIf(IsDBNull(一覧配偶者特別控除(rec1).Text), 0, Val(一覧配偶者特別控除(rec1).Text)) _
                                                   + IIf(IsDBNull(一覧扶養控除等の合計額(rec1).Text), 0, Val(一覧扶養控除等の合計額(rec1).Text))) / 1000) * 1000


                    一覧課税給与所得金額(rec1).Text = IIf(IIf(IsDBNull(一覧控除後の給与所得金額(rec1).Text), 0, Val(一覧控除後の給与所得金額(rec1).Text)) _
                                                - IIf(IsDBNull(一覧所得控除合計(rec1).Text), 0, Val(一覧所得控除合計(rec1).Text)) > 0, _
                                              IIf(IsDBNull(一覧控除後の給与所得金額(rec1).Text), 0, Val(一覧控除後の給与所得金額(rec1).Text)) _
                                            - IIf(IsDBNull(一覧所得控除合計(rec1).Text), 0, Val(一覧所得控除合計(rec1).Text)), 0)

                    ' Taxable income is cut to whole thousands before the rate is applied, so
                    ' 5,432,100 becomes 5,432,000. The rate is 10% up to 3,300,000, then 20% less
                    ' 330,000 up to 9,000,000, then 30% less 1,230,000 up to 16,920,000. Adjacent
                    ' bands meet: 3,300,000 gives 330,000 both ways and 9,000,000 gives 1,470,000
                    ' both ways. A base of 5,000,000 gives 670,000. A base above 16,920,000 takes
                    ' the last IIf branch, which is 0.
                    Dim X月調年額船員保険印刷 As Integer = Int(Val(一覧課税給与所得金額(rec1).Text) / 1000) * 1000

                    一覧年調年税額(rec1).Text = IIf(X月調年額船員保険印刷 <= 3300000, X月調年額船員保険印刷 * 0.1,
                                               IIf(X月調年額船員保険印刷 > 3300000 And X月調年額船員保険印刷 <= 9000000, X月調年額船員保険印刷 * 0.2 - 330000,
                                             IIf(X月調年額船員保険印刷 > 9000000 And X月調年額船員保険印刷 <= 16920000, X月調年額船員保険印刷 * 0.3 - 1230000, 0)))

                    一覧住宅借入金等特別控除(rec1).Text = IIf(IsDBNull(一覧住宅借入金等特別控除(rec1).Text), 0, Val(一覧住宅借入金等特別控除(rec1).Text))
                    一覧差引年調年税額(rec1).Text = Val(一覧年調年税額(rec1).Text) - Val(一覧住宅借入金等特別控除(rec1).Text)

                    一覧過不足額(rec1).Text = Val(一覧差引年調年税額(rec1).Text) - Val(一覧源泉税額合計(rec1).Text)

                    '***********全体****************

                    一覧一般生命保険21(rec1).Text = IIf(IsDBNull(一覧ハ(rec1).Text), 0, Val(Replace(一覧ハ(rec1).Text, ",", "")))
                    一覧個人年金11(rec1).Text = IIf(IsDBNull(一覧ヘ(rec1).Text), 0, Val(Replace(一覧ヘ(rec1).Text, ",", "")))
                    一覧長期損害保険22(rec1).Text = IIf(IsDBNull(一覧A(rec1).Text), 0, Val(Replace(一覧A(rec1).Text, ",", "")))
                    一覧短期損害保険22(rec1).Text = IIf(IsDBNull(一覧B(rec1).Text), 0, Val(Replace(一覧B(rec1).Text, ",", "")))
                    一覧一般生命保険11(rec1).Text = IIf(IsDBNull(一覧ト(rec1).Text), 0, Val(Replace(一覧ト(rec1).Text, ",", "")))
                    一覧個人年金21(rec1).Text = IIf(IsDBNull(一覧チ(rec1).Text), 0, Val(Replace(一覧チ(rec1).Text, ",", "")))
                    一覧長期損害保険12(rec1).Text = IIf(IsDBNull(一覧C(rec1).Text), 0, Val(Replace(一覧C(rec1).Text, ",", "")))
                    一覧短期損害保険12(rec1).Text = IIf(IsDBNull(一覧D(rec1).Text), 0, Val(Replace(一覧D(rec1).Text, ",", "")))



                    一覧配偶者特別控除判定(rec1).Text = IIf(Val(一覧控除後の給与所得金額(rec1).Text) > 10000000, "  適 用 除 外", "  ")
                    一覧老年者控除(rec1).Text = IIf(Val(一覧控除後の給与所得金額(rec1).Text) > 10000000, "  適 用 除 外", "  ")
                    一覧寡婦控除(rec1).Text = IIf(Val(一覧控除後の給与所得金額(rec1).Text) > 5000000, "  適 用 注 意", "")


                    ' This pass has to run after every calculation. Once a box is rewritten as
                    ' "#,##0", Val would read "1,234" as 1. Int throws on empty or non-numeric
                    ' text, so Val is used for boxes that may be empty or hold a note; Val returns 0
                    ' for them and stops at the first character it cannot read.
                    Dim J給与総額 As Decimal = Int(一覧給与総額(rec1).Text)
                    Dim J賞与総額 As Decimal = Int(一覧賞与総額(rec1).Text)
                    Dim J給与総額トータル As Decimal = Int(一覧給与総額トータル(rec1).Text)
                    Dim J給与源泉税額 As Decimal = Int(一覧給与源泉税額(rec1).Text)
                    Dim J賞与源泉税額 As Decimal = Int(一覧賞与源泉税額(rec1).Text)
                    Dim J源泉税額合計 As Decimal = Val(一覧源泉税額合計(rec1).Text)
                    ' Int(Val(...)) drops any fraction a band formula left, such as the .4 in
                    ' 1,079,999.4. A note reads as 0 here, and the write below keeps the note
                    ' instead of this 0.
                    Dim J控除後の給与所得金額 As Decimal = Int(Val(一覧控除後の給与所得金額(rec1).Text))
                    Dim J社会保険料控除 As Decimal = Int(一覧社会保険料控除(rec1).Text)
                    Dim J申告社会保険料控除 As Decimal = Val(一覧申告社会保険料控除(rec1).Text)
                    Dim J小規模企業共済 As Decimal = Int(一覧小規模企業共済(rec1).Text)
                    Dim J生命保険料控除 As Decimal = Int(一覧生命保険料控除(rec1).Text)
                    Dim J地震保険料控除 As Decimal = Int(一覧地震保険料控除(rec1).Text)
                    Dim J配偶者特別控除 As Decimal = Int(一覧配偶者特別控除(rec1).Text)
                    Dim J扶養控除等の合計額 As Decimal = Int(一覧扶養控除等の合計額(rec1).Text)
                    Dim J所得控除合計 As Decimal = Int(一覧所得控除合計(rec1).Text)
                    Dim J課税給与所得金額 As Decimal = Int(一覧課税給与所得金額(rec1).Text)
                    Dim J年調年税額 As Decimal = Int(一覧年調年税額(rec1).Text)
                    Dim J住宅借入金等特別控除 As Decimal = Int(一覧住宅借入金等特別控除(rec1).Text)
                    Dim J差引年調年税額 As Decimal = Int(一覧差引年調年税額(rec1).Text)
                    ' A positive difference means the annual tax after the housing credit exceeds
                    ' the tax withheld; a negative one means it falls short.
                    Dim J過不足額 As Decimal = Int(一覧過不足額(rec1).Text)
                    Dim J一般生命保険21 As Decimal = Int(一覧一般生命保険21(rec1).Text)
                    Dim J個人年金21 As Decimal = Int(一覧個人年金21(rec1).Text)
                    Dim J長期損害保険22 As Decimal = Int(一覧長期損害保険22(rec1).Text)
                    Dim J短期損害保険22 As Decimal = Int(一覧短期損害保険22(rec1).Text)
                    Dim J一般生命保険11 As Decimal = Int(一覧一般生命保険11(rec1).Text)
                    Dim J個人年金11 As Decimal = Int(一覧個人年金11(rec1).Text)
                    Dim J長期損害保険12 As Decimal = Int(一覧長期損害保険12(rec1).Text)
                    Dim J短期損害保険12 As Decimal = Int(一覧短期損害保険12(rec1).Text)
                    ' Val skips the leading spaces and stops at the first character it cannot
                    ' read, so these three boxes, which hold only blanks or a note, give 0 here.
                    Dim J配偶者特別控除判定 As Decimal = Val(一覧配偶者特別控除判定(rec1).Text)
                    Dim J老年者控除 As Decimal = Val(一覧老年者控除(rec1).Text)
                    Dim J寡婦控除 As Decimal = Val(一覧寡婦控除(rec1).Text)
                    ' 年調給与額 may still be empty when no band matched or the band table had no row,
                    ' so it is read with Val rather than Int.
                    Dim J年調給与額 As Decimal = Val(一覧年調給与額(rec1).Text)

                    一覧給与総額(rec1).Text = J給与総額.ToString("#,##0")
                    一覧賞与総額(rec1).Text = J賞与総額.ToString("#,##0")
                    一覧給与総額トータル(rec1).Text = J給与総額トータル.ToString("#,##0")
                    一覧給与源泉税額(rec1).Text = J給与源泉税額.ToString("#,##0")
                    一覧賞与源泉税額(rec1).Text = J賞与源泉税額.ToString("#,##0")
                    一覧源泉税額合計(rec1).Text = J源泉税額合計.ToString("#,##0")
                    ' A note such as ☆年調不要☆ or ☆確定申告☆ stays as it is.
                    一覧控除後の給与所得金額(rec1).Text = IIf(IsNumeric(一覧控除後の給与所得金額(rec1).Text), J控除後の給与所得金額.ToString("#,##0"), 一覧控除後の給与所得金額(rec1).Text)
                    一覧社会保険料控除(rec1).Text = J社会保険料控除.ToString("#,##0")
                    一覧申告社会保険料控除(rec1).Text = J申告社会保険料控除.ToString("#,##0")
                    一覧小規模企業共済(rec1).Text = J小規模企業共済.ToString("#,##0")
                    一覧生命保険料控除(rec1).Text = J生命保険料控除.ToString("#,##0")
                    一覧地震保険料控除(rec1).Text = J地震保険料控除.ToString("#,##0")
                    一覧配偶者特別控除(rec1).Text = J配偶者特別控除.ToString("#,##0")
                    一覧扶養控除等の合計額(rec1).Text = J扶養控除等の合計額.ToString("#,##0")
                    一覧所得控除合計(rec1).Text = J所得控除合計.ToString("#,##0")
                    一覧課税給与所得金額(rec1).Text = J課税給与所得金額.ToString("#,##0")
                    一覧年調年税額(rec1).Text = J年調年税額.ToString("#,##0")
                    一覧住宅借入金等特別控除(rec1).Text = J住宅借入金等特別控除.ToString("#,##0")
                    一覧差引年調年税額(rec1).Text = J差引年調年税額.ToString("#,##0")
                    一覧過不足額(rec1).Text = J過不足額.ToString("#,##0")
                    一覧一般生命保険21(rec1).Text = J一般生命保険21.ToString("#,##0")
                    一覧個人年金21(rec1).Text = J個人年金21.ToString("#,##0")
                    一覧長期損害保険22(rec1).Text = J長期損害保険22.ToString("#,##0")
                    一覧短期損害保険22(rec1).Text = J短期損害保険22.ToString("#,##0")
                    一覧一般生命保険11(rec1).Text = J一般生命保険11.ToString("#,##0")
                    一覧個人年金11(rec1).Text = J個人年金11.ToString("#,##0")
                    一覧長期損害保険12(rec1).Text = J長期損害保険12.ToString("#,##0")
                    一覧短期損害保険12(rec1).Text = J短期損害保険12.ToString("#,##0")
                    一覧配偶者特別控除判定(rec1).Text = J配偶者特別控除判定.ToString("#,##0")
                    一覧老年者控除(rec1).Text = J老年者控除.ToString("#,##0")
                    一覧寡婦控除(rec1).Text = J寡婦控除.ToString("#,##0")
                    一覧年調給与額(rec1).Text = J年調給与額.ToString("#,##0")

                Next rec1

            End If


        End If


    End Sub

End Class
