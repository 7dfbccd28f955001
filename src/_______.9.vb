Imports System.Data.OleDb

Partial Public Class 源泉徴収簿一覧
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one withholding slip per row of サービス実施者, but only while the 源泉徴収票 table is still
    ''' empty. It reads figures from this form and from four other forms. Row i of the staff table
    ''' is paired with control slot i only by position.
    ''' </summary>
    Private Sub 保存()

        ' The database path is fixed. Fill opens a closed connection for the query and closes it
        ' again, so no Open or Close call is needed here.
        Dim cn As OleDbConnection = _
                   New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Only the row count of this table is used. It sets how many slips are written.
        Dim daHITO As OleDbDataAdapter = _
            New OleDbDataAdapter("SELECT * FROM サービス実施者 ", cn)
        ' The table starts with no columns, and Fill builds them from the SELECT result. Later
        ' code reads only Rows.Count, which sets the loop's upper bound. With zero staff rows the
        ' loop body never runs and nothing is written.
        Dim dsHITO As DataTable = New DataTable()
        ' Fill is not inside any Try. So a missing database file or provider raises its exception
        ' here, and 保存 ends before any slip is built or any message box is shown.
        daHITO.Fill(dsHITO)

        ' This read only tests whether any slip exists yet. New slips are written through the
        ' typed DataSet and its TableAdapter, not through this adapter.
        Dim da源泉徴収票 As OleDbDataAdapter = _
     New OleDbDataAdapter("SELECT * FROM 源泉徴収票 ", cn)
        ' A separate table keeps the existence check apart from the typed DataSet. It is filled
        ' once, before the loop, so the emptiness test never sees rows that the loop writes later
        ' in the same call.
        Dim ds源泉徴収票 As DataTable = New DataTable()
        ' The same closed connection is reused, and Fill opens and closes it a second time. This
        ' read returns every column of every slip, but the test below looks only at the row count.
        da源泉徴収票.Fill(ds源泉徴収票)

        ' Dim x(9) gives ten slots, 0 to 9, so each array holds one control per staff member.
        ' Index i always means staff member i + 1 in every array.
        Dim 年調給与額(9) As TextBox
        ' Of the arrays in this group, 年調給与額, 配偶者特別控除, 老年者控除 and 寡婦控除 are filled with boxes of
        ' this form. 配偶者特別控除 is a different array from 配偶者の特別控除額 below, which points at another
        ' form.
        Dim 配偶者特別控除(9) As TextBox
        ' Each Dim here only reserves ten Nothing references. A slot holds a control only after
        ' its assignment further down, and reading Text from a slot that still holds Nothing
        ' raises a NullReferenceException.
        Dim 老年者控除(9) As TextBox
        Dim 寡婦控除(9) As TextBox
        ' Every array from 基礎控除 down to 勤労学生 is filled from 扶養控除等異動申告書. Their slots show whatever
        ' that form's default instance holds when 保存 runs.
        Dim 基礎控除(9) As TextBox
        ' 配偶者一般 and 配偶者老人 each map their own ten boxes. Slot i of either one belongs to the same
        ' staff position as slot i of 基礎控除.
        Dim 配偶者一般(9) As TextBox
        Dim 配偶者老人(9) As TextBox
        Dim 扶養控除一般(9) As TextBox
        Dim 扶養控除特定(9) As TextBox
        Dim 扶養控除老人同居以外(9) As TextBox
        Dim 扶養控除老人同居(9) As TextBox
        Dim 障害者一般(9) As TextBox
        Dim 障害者特別(9) As TextBox
        Dim 障害者同居特別(9) As TextBox
        Dim 寡婦一般(9) As TextBox
        Dim 寡婦特別(9) As TextBox
        Dim 寡夫(9) As TextBox
        ' The arrays are all assigned before the emptiness test, so every slot is set before the
        ' first slip is built.
        Dim 勤労学生(9) As TextBox

        ' All six arrays in this group are filled from 保険料控除申告書データ. Each box name ends in the
        ' 1-based slot number, so TB掛金(0) holds txt掛金1.
        Dim TB社会保険料控除額(9) As TextBox
        Dim TB共済協約(9) As TextBox
        Dim TB掛金(9) As TextBox
        Dim TB共済制度(9) As TextBox
        Dim TB生命保険料控除額(9) As TextBox
        Dim TB損害保険料控除額(9) As TextBox

        ' The five arrays in this group come from 給与データ入力. TB給与小計 and TB賞与小計 feed 支払金額 and 種別 in
        ' the loop, so for every staff row those boxes must hold text that converts to a number.
        Dim TB給与小計(9) As TextBox
        Dim TB賞与小計(9) As TextBox
        Dim TB給与所得税小計(9) As TextBox
        Dim TB賞与所得税小計(9) As TextBox
        Dim TB所得社会保険合計(9) As TextBox

        ' These arrays are filled from 保険料控除申告書データ. The trailing 1 is part of each array's name
        ' and is not a slot number: ハ1(0) holds txtハ1 and ハ1(9) holds txtハ10.
        Dim ハ1(9) As TextBox
        Dim ヘ1(9) As TextBox
        Dim ト1(9) As TextBox
        Dim チ1(9) As TextBox
        Dim A1(9) As TextBox
        Dim B1(9) As TextBox
        Dim C1(9) As TextBox
        Dim D1(9) As TextBox

        ' Slot i of 氏名 shows which person slot i of the other arrays belongs to on this form. The
        ' slip row built below gets no value from 氏名, only the position-based WoID.
        Dim 氏名(9) As TextBox
        ' 年末調整 holds this form's own boxes. It follows the same 1-based suffix as 氏名, so 年末調整(9)
        ' is txt年末調整10.
        Dim 年末調整(9) As TextBox
        ' This array has five slots, 0 to 4, matching the five fields taken from 配偶者特別控除の申告書. It
        ' cannot be indexed with the same 0 to 9 counter as the other arrays.
        Dim 配偶者の特別控除額(4) As TextBox

        ' TXT_1 through TXT_20 map this form's grid of boxes named txt_n_k. TXT_7, TXT_15 and
        ' TXT_17 are the ones read for the slip, so those three columns of boxes decide
        ' 給与所得控除後の金額, 所得控除後の額の合計額 and 源泉徴収税額.
        Dim TXT_1(9) As TextBox
        Dim TXT_2(9) As TextBox
        Dim TXT_3(9) As TextBox
        Dim TXT_4(9) As TextBox
        Dim TXT_5(9) As TextBox
        Dim TXT_6(9) As TextBox
        Dim TXT_7(9) As TextBox
        Dim TXT_8(9) As TextBox
        Dim TXT_9(9) As TextBox
        Dim TXT_10(9) As TextBox
        Dim TXT_11(9) As TextBox
        Dim TXT_12(9) As TextBox
        Dim TXT_13(9) As TextBox
        Dim TXT_14(9) As TextBox
        Dim TXT_15(9) As TextBox
        Dim TXT_16(9) As TextBox
        Dim TXT_17(9) As TextBox
        Dim TXT_18(9) As TextBox
        Dim TXT_19(9) As TextBox
        Dim TXT_20(9) As TextBox
        ' In the 一般, 個人, 長期 and 短期 arrays the slot number follows the suffix with no separator.
        ' For example, TXT_21_一般(2) holds txt_21_一般3, while the plain TXT_1(2) holds txt_1_3.
        Dim TXT_21_一般(9) As TextBox
        Dim TXT_21_個人(9) As TextBox
        Dim TXT_22_長期(9) As TextBox
        Dim TXT_22_短期(9) As TextBox

        ' These four arrays are separate from TXT_11 and TXT_12 above. TXT_11(0) is txt_11_1,
        ' whereas TXT_11_一般(0) is txt_11_一般1, a different control.
        Dim TXT_11_一般(9) As TextBox
        Dim TXT_11_個人(9) As TextBox
        Dim TXT_12_長期(9) As TextBox
        Dim TXT_12_短期(9) As TextBox

        氏名(0) = txt氏名1
        氏名(1) = txt氏名2
        氏名(2) = txt氏名3
        氏名(3) = txt氏名4
        氏名(4) = txt氏名5
        氏名(5) = txt氏名6
        氏名(6) = txt氏名7
        氏名(7) = txt氏名8
        氏名(8) = txt氏名9
        氏名(9) = txt氏名10

        年末調整(0) = txt年末調整1
        年末調整(1) = txt年末調整2
        年末調整(2) = txt年末調整3
        年末調整(3) = txt年末調整4
        年末調整(4) = txt年末調整5
        年末調整(5) = txt年末調整6
        年末調整(6) = txt年末調整7
        年末調整(7) = txt年末調整8
        年末調整(8) = txt年末調整9
        年末調整(9) = txt年末調整10

        ' Control names carry a 1-based suffix while the array index is 0-based. For example,
        ' TXT_1(0) is txt_1_1 and TXT_1(9) is txt_1_10.
        TXT_1(0) = txt_1_1
        ' Each array needs all ten of its lines. A slot without its line stays Nothing and fails
        ' as soon as its Text is read.
        TXT_1(1) = txt_1_2
        TXT_1(2) = txt_1_3
        TXT_1(3) = txt_1_4
        TXT_1(4) = txt_1_5
        TXT_1(5) = txt_1_6
        TXT_1(6) = txt_1_7
        TXT_1(7) = txt_1_8
        TXT_1(8) = txt_1_9
        TXT_1(9) = txt_1_10
        TXT_2(0) = txt_2_1
        TXT_2(1) = txt_2_2
        TXT_2(2) = txt_2_3
        TXT_2(3) = txt_2_4
        TXT_2(4) = txt_2_5
        TXT_2(5) = txt_2_6
        TXT_2(6) = txt_2_7
        TXT_2(7) = txt_2_8
        TXT_2(8) = txt_2_9
        TXT_2(9) = txt_2_10
        ' Every box here is typed TextBox, so swapping two suffixes still compiles and runs. Staff
        ' member i would then be paired with another member's figures, and no error would show it.
        TXT_3(0) = txt_3_1
        TXT_3(1) = txt_3_2
        TXT_3(2) = txt_3_3
        TXT_3(3) = txt_3_4
        TXT_3(4) = txt_3_5
        TXT_3(5) = txt_3_6
        TXT_3(6) = txt_3_7
        TXT_3(7) = txt_3_8
        TXT_3(8) = txt_3_9
        TXT_3(9) = txt_3_10
        TXT_4(0) = txt_4_1
        TXT_4(1) = txt_4_2
        TXT_4(2) = txt_4_3
        TXT_4(3) = txt_4_4
        TXT_4(4) = txt_4_5
        TXT_4(5) = txt_4_6
        TXT_4(6) = txt_4_7
        TXT_4(7) = txt_4_8
        TXT_4(8) = txt_4_9
        TXT_4(9) = txt_4_10
        TXT_5(0) = txt_5_1
        TXT_5(1) = txt_5_2
        TXT_5(2) = txt_5_3
        TXT_5(3) = txt_5_4
        TXT_5(4) = txt_5_5
        TXT_5(5) = txt_5_6
        TXT_5(6) = txt_5_7
        TXT_5(7) = txt_5_8
        TXT_5(8) = txt_5_9
        TXT_5(9) = txt_5_10
        TXT_6(0) = txt_6_1
        TXT_6(1) = txt_6_2
        TXT_6(2) = txt_6_3
        TXT_6(3) = txt_6_4
        TXT_6(4) = txt_6_5
        TXT_6(5) = txt_6_6
        TXT_6(6) = txt_6_7
        TXT_6(7) = txt_6_8
        TXT_6(8) = txt_6_9
        TXT_6(9) = txt_6_10
        ' TXT_7 is read in the loop for 給与所得控除後の金額. Slot 9 holds txt_7_10, which serves the tenth
        ' staff row.
        TXT_7(0) = txt_7_1
        TXT_7(1) = txt_7_2
        TXT_7(2) = txt_7_3
        TXT_7(3) = txt_7_4
        TXT_7(4) = txt_7_5
        TXT_7(5) = txt_7_6
        TXT_7(6) = txt_7_7
        TXT_7(7) = txt_7_8
        TXT_7(8) = txt_7_9
        TXT_7(9) = txt_7_10
        TXT_8(0) = txt_8_1
        TXT_8(1) = txt_8_2
        TXT_8(2) = txt_8_3
        TXT_8(3) = txt_8_4
        TXT_8(4) = txt_8_5
        TXT_8(5) = txt_8_6
        TXT_8(6) = txt_8_7
        TXT_8(7) = txt_8_8
        TXT_8(8) = txt_8_9
        TXT_8(9) = txt_8_10
        TXT_9(0) = txt_9_1
        TXT_9(1) = txt_9_2
        TXT_9(2) = txt_9_3
        TXT_9(3) = txt_9_4
        TXT_9(4) = txt_9_5
        TXT_9(5) = txt_9_6
        TXT_9(6) = txt_9_7
        TXT_9(7) = txt_9_8
        TXT_9(8) = txt_9_9
        TXT_9(9) = txt_9_10
        ' Each right-hand side names a field of this form. If a control is removed from the form,
        ' its line no longer compiles, so no slot can refer to a missing box at run time.
        TXT_10(0) = txt_10_1
        TXT_10(1) = txt_10_2
        TXT_10(2) = txt_10_3
        TXT_10(3) = txt_10_4
        TXT_10(4) = txt_10_5
        TXT_10(5) = txt_10_6
        TXT_10(6) = txt_10_7
        TXT_10(7) = txt_10_8
        TXT_10(8) = txt_10_9
        TXT_10(9) = txt_10_10
        ' TXT_11 and TXT_12 map the plain grid boxes. Their 一般, 個人, 長期 and 短期 counterparts are
        ' mapped separately at the end of this section.
        TXT_11(0) = txt_11_1
        TXT_11(1) = txt_11_2
        TXT_11(2) = txt_11_3
        TXT_11(3) = txt_11_4
        TXT_11(4) = txt_11_5
        TXT_11(5) = txt_11_6
        TXT_11(6) = txt_11_7
        TXT_11(7) = txt_11_8
        TXT_11(8) = txt_11_9
        TXT_11(9) = txt_11_10
        TXT_12(0) = txt_12_1
        TXT_12(1) = txt_12_2
        TXT_12(2) = txt_12_3
        TXT_12(3) = txt_12_4
        TXT_12(4) = txt_12_5
        TXT_12(5) = txt_12_6
        TXT_12(6) = txt_12_7
        TXT_12(7) = txt_12_8
        TXT_12(8) = txt_12_9
        TXT_12(9) = txt_12_10
        TXT_13(0) = txt_13_1
        TXT_13(1) = txt_13_2
        TXT_13(2) = txt_13_3
        TXT_13(3) = txt_13_4
        TXT_13(4) = txt_13_5
        TXT_13(5) = txt_13_6
        TXT_13(6) = txt_13_7
        TXT_13(7) = txt_13_8
        TXT_13(8) = txt_13_9
        TXT_13(9) = txt_13_10
        TXT_14(0) = txt_14_1
        TXT_14(1) = txt_14_2
        TXT_14(2) = txt_14_3
        TXT_14(3) = txt_14_4
        TXT_14(4) = txt_14_5
        TXT_14(5) = txt_14_6
        TXT_14(6) = txt_14_7
        TXT_14(7) = txt_14_8
        TXT_14(8) = txt_14_9
        TXT_14(9) = txt_14_10
        ' TXT_15(k) supplies 所得控除後の額の合計額 for staff slot k. For the slip with WoID 1 that is
        ' txt_15_1.
        TXT_15(0) = txt_15_1
        TXT_15(1) = txt_15_2
        TXT_15(2) = txt_15_3
        TXT_15(3) = txt_15_4
        TXT_15(4) = txt_15_5
        TXT_15(5) = txt_15_6
        TXT_15(6) = txt_15_7
        TXT_15(7) = txt_15_8
        TXT_15(8) = txt_15_9
        TXT_15(9) = txt_15_10
        TXT_16(0) = txt_16_1
        TXT_16(1) = txt_16_2
        TXT_16(2) = txt_16_3
        TXT_16(3) = txt_16_4
        TXT_16(4) = txt_16_5
        TXT_16(5) = txt_16_6
        TXT_16(6) = txt_16_7
        TXT_16(7) = txt_16_8
        TXT_16(8) = txt_16_9
        TXT_16(9) = txt_16_10
        ' TXT_17(k) is the source of 源泉徴収税額 for staff slot k. For example, the slip with WoID 4
        ' takes its value from txt_17_4.
        TXT_17(0) = txt_17_1
        TXT_17(1) = txt_17_2
        TXT_17(2) = txt_17_3
        TXT_17(3) = txt_17_4
        TXT_17(4) = txt_17_5
        TXT_17(5) = txt_17_6
        TXT_17(6) = txt_17_7
        TXT_17(7) = txt_17_8
        TXT_17(8) = txt_17_9
        TXT_17(9) = txt_17_10
        TXT_18(0) = txt_18_1
        TXT_18(1) = txt_18_2
        TXT_18(2) = txt_18_3
        TXT_18(3) = txt_18_4
        TXT_18(4) = txt_18_5
        TXT_18(5) = txt_18_6
        TXT_18(6) = txt_18_7
        TXT_18(7) = txt_18_8
        TXT_18(8) = txt_18_9
        TXT_18(9) = txt_18_10
        TXT_19(0) = txt_19_1
        TXT_19(1) = txt_19_2
        TXT_19(2) = txt_19_3
        TXT_19(3) = txt_19_4
        TXT_19(4) = txt_19_5
        TXT_19(5) = txt_19_6
        TXT_19(6) = txt_19_7
        TXT_19(7) = txt_19_8
        TXT_19(8) = txt_19_9
        TXT_19(9) = txt_19_10
        TXT_20(0) = txt_20_1
        TXT_20(1) = txt_20_2
        TXT_20(2) = txt_20_3
        TXT_20(3) = txt_20_4
        TXT_20(4) = txt_20_5
        TXT_20(5) = txt_20_6
        TXT_20(6) = txt_20_7
        TXT_20(7) = txt_20_8
        TXT_20(8) = txt_20_9
        TXT_20(9) = txt_20_10
        TXT_21_一般(0) = txt_21_一般1
        TXT_21_一般(1) = txt_21_一般2
        TXT_21_一般(2) = txt_21_一般3
        TXT_21_一般(3) = txt_21_一般4
        TXT_21_一般(4) = txt_21_一般5
        TXT_21_一般(5) = txt_21_一般6
        TXT_21_一般(6) = txt_21_一般7
        TXT_21_一般(7) = txt_21_一般8
        TXT_21_一般(8) = txt_21_一般9
        TXT_21_一般(9) = txt_21_一般10
        TXT_21_個人(0) = txt_21_個人1
        TXT_21_個人(1) = txt_21_個人2
        TXT_21_個人(2) = txt_21_個人3
        TXT_21_個人(3) = txt_21_個人4
        TXT_21_個人(4) = txt_21_個人5
        TXT_21_個人(5) = txt_21_個人6
        TXT_21_個人(6) = txt_21_個人7
        TXT_21_個人(7) = txt_21_個人8
        TXT_21_個人(8) = txt_21_個人9
        TXT_21_個人(9) = txt_21_個人10
        TXT_22_長期(0) = txt_22_長期1
        TXT_22_長期(1) = txt_22_長期2
        TXT_22_長期(2) = txt_22_長期3
        TXT_22_長期(3) = txt_22_長期4
        TXT_22_長期(4) = txt_22_長期5
        TXT_22_長期(5) = txt_22_長期6
        TXT_22_長期(6) = txt_22_長期7
        TXT_22_長期(7) = txt_22_長期8
        TXT_22_長期(8) = txt_22_長期9
        TXT_22_長期(9) = txt_22_長期10
        TXT_22_短期(0) = txt_22_短期1
        TXT_22_短期(1) = txt_22_短期2
        TXT_22_短期(2) = txt_22_短期3
        TXT_22_短期(3) = txt_22_短期4
        TXT_22_短期(4) = txt_22_短期5
        TXT_22_短期(5) = txt_22_短期6
        TXT_22_短期(6) = txt_22_短期7
        TXT_22_短期(7) = txt_22_短期8
        TXT_22_短期(8) = txt_22_短期9
        TXT_22_短期(9) = txt_22_短期10
        TXT_11_一般(0) = txt_11_一般1
        TXT_11_一般(1) = txt_11_一般2
        TXT_11_一般(2) = txt_11_一般3
        TXT_11_一般(3) = txt_11_一般4
        TXT_11_一般(4) = txt_11_一般5
        TXT_11_一般(5) = txt_11_一般6
        TXT_11_一般(6) = txt_11_一般7
        TXT_11_一般(7) = txt_11_一般8
        TXT_11_一般(8) = txt_11_一般9
        TXT_11_一般(9) = txt_11_一般10
        TXT_11_個人(0) = txt_11_個人1
        TXT_11_個人(1) = txt_11_個人2
        TXT_11_個人(2) = txt_11_個人3
        TXT_11_個人(3) = txt_11_個人4
        TXT_11_個人(4) = txt_11_個人5
        TXT_11_個人(5) = txt_11_個人6
        TXT_11_個人(6) = txt_11_個人7
        TXT_11_個人(7) = txt_11_個人8
        TXT_11_個人(8) = txt_11_個人9
        TXT_11_個人(9) = txt_11_個人10
        TXT_12_長期(0) = txt_12_長期1
        TXT_12_長期(1) = txt_12_長期2
        TXT_12_長期(2) = txt_12_長期3
        TXT_12_長期(3) = txt_12_長期4
        TXT_12_長期(4) = txt_12_長期5
        TXT_12_長期(5) = txt_12_長期6
        TXT_12_長期(6) = txt_12_長期7
        TXT_12_長期(7) = txt_12_長期8
        TXT_12_長期(8) = txt_12_長期9
        TXT_12_長期(9) = txt_12_長期10
        TXT_12_短期(0) = txt_12_短期1
        TXT_12_短期(1) = txt_12_短期2
        TXT_12_短期(2) = txt_12_短期3
        TXT_12_短期(3) = txt_12_短期4
        TXT_12_短期(4) = txt_12_短期5
        TXT_12_短期(5) = txt_12_短期6
        TXT_12_短期(6) = txt_12_短期7
        TXT_12_短期(7) = txt_12_短期8
        TXT_12_短期(8) = txt_12_短期9
        ' After this line the grid on this form is fully mapped: twenty plain arrays and eight
        ' suffixed arrays of ten boxes each, 280 boxes in all.
        TXT_12_短期(9) = txt_12_短期10

        配偶者特別控除(0) = txt配偶者特別控除1
        配偶者特別控除(1) = txt配偶者特別控除2
        配偶者特別控除(2) = txt配偶者特別控除3
        配偶者特別控除(3) = txt配偶者特別控除4
        配偶者特別控除(4) = txt配偶者特別控除5
        配偶者特別控除(5) = txt配偶者特別控除6
        配偶者特別控除(6) = txt配偶者特別控除7
        配偶者特別控除(7) = txt配偶者特別控除8
        配偶者特別控除(8) = txt配偶者特別控除9
        配偶者特別控除(9) = txt配偶者特別控除10
        老年者控除(0) = txt老年者控除1
        老年者控除(1) = txt老年者控除2
        老年者控除(2) = txt老年者控除3
        老年者控除(3) = txt老年者控除4
        老年者控除(4) = txt老年者控除5
        老年者控除(5) = txt老年者控除6
        老年者控除(6) = txt老年者控除7
        老年者控除(7) = txt老年者控除8
        老年者控除(8) = txt老年者控除9
        老年者控除(9) = txt老年者控除10
        寡婦控除(0) = txt寡婦控除1
        寡婦控除(1) = txt寡婦控除2
        寡婦控除(2) = txt寡婦控除3
        寡婦控除(3) = txt寡婦控除4
        寡婦控除(4) = txt寡婦控除5
        寡婦控除(5) = txt寡婦控除6
        寡婦控除(6) = txt寡婦控除7
        寡婦控除(7) = txt寡婦控除8
        寡婦控除(8) = txt寡婦控除9
        寡婦控除(9) = txt寡婦控除10
        年調給与額(0) = txt年調給与額1
        年調給与額(1) = txt年調給与額2
        年調給与額(2) = txt年調給与額3
        年調給与額(3) = txt年調給与額4
        年調給与額(4) = txt年調給与額5
        年調給与額(5) = txt年調給与額6
        年調給与額(6) = txt年調給与額7
        年調給与額(7) = txt年調給与額8
        年調給与額(8) = txt年調給与額9
        年調給与額(9) = txt年調給与額10

        ' These boxes are read through the default instance of 給与データ入力. If that form has not been
        ' shown yet, the default instance is created on first use. Its boxes then hold their
        ' design-time text, not entered figures.
        TB給与小計(0) = 給与データ入力.txt給与小計1
        TB給与小計(1) = 給与データ入力.txt給与小計2
        TB給与小計(2) = 給与データ入力.txt給与小計3
        TB給与小計(3) = 給与データ入力.txt給与小計4
        TB給与小計(4) = 給与データ入力.txt給与小計5
        TB給与小計(5) = 給与データ入力.txt給与小計6
        TB給与小計(6) = 給与データ入力.txt給与小計7
        TB給与小計(7) = 給与データ入力.txt給与小計8
        TB給与小計(8) = 給与データ入力.txt給与小計9
        TB給与小計(9) = 給与データ入力.txt給与小計10
        ' TB賞与小計 is read twice per staff member below, once with Val for 種別 and once with Int for
        ' 支払金額. A blank bonus box gives 給与 under Val, but Int then throws, so that member gets no
        ' slip and the run stops.
        TB賞与小計(0) = 給与データ入力.txt賞与小計1
        TB賞与小計(1) = 給与データ入力.txt賞与小計2
        TB賞与小計(2) = 給与データ入力.txt賞与小計3
        TB賞与小計(3) = 給与データ入力.txt賞与小計4
        TB賞与小計(4) = 給与データ入力.txt賞与小計5
        TB賞与小計(5) = 給与データ入力.txt賞与小計6
        TB賞与小計(6) = 給与データ入力.txt賞与小計7
        TB賞与小計(7) = 給与データ入力.txt賞与小計8
        TB賞与小計(8) = 給与データ入力.txt賞与小計9
        TB賞与小計(9) = 給与データ入力.txt賞与小計10
        ' TB給与所得税小計, TB賞与所得税小計 and TB所得社会保険合計 also come from 給与データ入力. The tax withheld written to
        ' each slip comes from this form's TXT_17 boxes.
        TB給与所得税小計(0) = 給与データ入力.txt給与所得税小計1
        TB給与所得税小計(1) = 給与データ入力.txt給与所得税小計2
        TB給与所得税小計(2) = 給与データ入力.txt給与所得税小計3
        TB給与所得税小計(3) = 給与データ入力.txt給与所得税小計4
        TB給与所得税小計(4) = 給与データ入力.txt給与所得税小計5
        TB給与所得税小計(5) = 給与データ入力.txt給与所得税小計6
        TB給与所得税小計(6) = 給与データ入力.txt給与所得税小計7
        TB給与所得税小計(7) = 給与データ入力.txt給与所得税小計8
        TB給与所得税小計(8) = 給与データ入力.txt給与所得税小計9
        TB給与所得税小計(9) = 給与データ入力.txt給与所得税小計10
        TB賞与所得税小計(0) = 給与データ入力.txt賞与所得税小計1
        TB賞与所得税小計(1) = 給与データ入力.txt賞与所得税小計2
        TB賞与所得税小計(2) = 給与データ入力.txt賞与所得税小計3
        TB賞与所得税小計(3) = 給与データ入力.txt賞与所得税小計4
        TB賞与所得税小計(4) = 給与データ入力.txt賞与所得税小計5
        TB賞与所得税小計(5) = 給与データ入力.txt賞与所得税小計6
        TB賞与所得税小計(6) = 給与データ入力.txt賞与所得税小計7
        TB賞与所得税小計(7) = 給与データ入力.txt賞与所得税小計8
        TB賞与所得税小計(8) = 給与データ入力.txt賞与所得税小計9
        TB賞与所得税小計(9) = 給与データ入力.txt賞与所得税小計10
        TB所得社会保険合計(0) = 給与データ入力.txt所得社会保険合計1
        TB所得社会保険合計(1) = 給与データ入力.txt所得社会保険合計2
        TB所得社会保険合計(2) = 給与データ入力.txt所得社会保険合計3
        TB所得社会保険合計(3) = 給与データ入力.txt所得社会保険合計4
        TB所得社会保険合計(4) = 給与データ入力.txt所得社会保険合計5
        TB所得社会保険合計(5) = 給与データ入力.txt所得社会保険合計6
        TB所得社会保険合計(6) = 給与データ入力.txt所得社会保険合計7
        TB所得社会保険合計(7) = 給与データ入力.txt所得社会保険合計8
        TB所得社会保険合計(8) = 給与データ入力.txt所得社会保険合計9
        ' After this line each of the five 給与データ入力 arrays holds ten boxes. A staff row past the
        ' tenth has no slot, so index 10 raises an IndexOutOfRangeException in the loop.
        TB所得社会保険合計(9) = 給与データ入力.txt所得社会保険合計10

        配偶者の特別控除額(0) = 配偶者特別控除の申告書.txt配偶者の特別控除額1
        配偶者の特別控除額(1) = 配偶者特別控除の申告書.txt配偶者の特別控除額2
        配偶者の特別控除額(2) = 配偶者特別控除の申告書.txt配偶者の特別控除額3
        配偶者の特別控除額(3) = 配偶者特別控除の申告書.txt配偶者の特別控除額4
        配偶者の特別控除額(4) = 配偶者特別控除の申告書.txt配偶者の特別控除額5

        ハ1(0) = 保険料控除申告書データ.txtハ1
        ハ1(1) = 保険料控除申告書データ.txtハ2
        ハ1(2) = 保険料控除申告書データ.txtハ3
        ハ1(3) = 保険料控除申告書データ.txtハ4
        ハ1(4) = 保険料控除申告書データ.txtハ5
        ハ1(5) = 保険料控除申告書データ.txtハ6
        ハ1(6) = 保険料控除申告書データ.txtハ7
        ハ1(7) = 保険料控除申告書データ.txtハ8
        ハ1(8) = 保険料控除申告書データ.txtハ9
        ハ1(9) = 保険料控除申告書データ.txtハ10

        ヘ1(0) = 保険料控除申告書データ.txtヘ1
        ヘ1(1) = 保険料控除申告書データ.txtヘ2
        ヘ1(2) = 保険料控除申告書データ.txtヘ3
        ヘ1(3) = 保険料控除申告書データ.txtヘ4
        ヘ1(4) = 保険料控除申告書データ.txtヘ5
        ヘ1(5) = 保険料控除申告書データ.txtヘ6
        ヘ1(6) = 保険料控除申告書データ.txtヘ7
        ヘ1(7) = 保険料控除申告書データ.txtヘ8
        ヘ1(8) = 保険料控除申告書データ.txtヘ9
        ヘ1(9) = 保険料控除申告書データ.txtヘ10
        ト1(0) = 保険料控除申告書データ.txtト1
        ト1(1) = 保険料控除申告書データ.txtト2
        ト1(2) = 保険料控除申告書データ.txtト3
        ト1(3) = 保険料控除申告書データ.txtト4
        ト1(4) = 保険料控除申告書データ.txtト5
        ト1(5) = 保険料控除申告書データ.txtト6
        ト1(6) = 保険料控除申告書データ.txtト7
        ト1(7) = 保険料控除申告書データ.txtト8
        ト1(8) = 保険料控除申告書データ.txtト9
        ト1(9) = 保険料控除申告書データ.txtト10
        チ1(0) = 保険料控除申告書データ.txtチ1
        チ1(1) = 保険料控除申告書データ.txtチ2
        チ1(2) = 保険料控除申告書データ.txtチ3
        チ1(3) = 保険料控除申告書データ.txtチ4
        チ1(4) = 保険料控除申告書データ.txtチ5
        チ1(5) = 保険料控除申告書データ.txtチ6
        チ1(6) = 保険料控除申告書データ.txtチ7
        チ1(7) = 保険料控除申告書データ.txtチ8
        チ1(8) = 保険料控除申告書データ.txtチ9
        チ1(9) = 保険料控除申告書データ.txtチ10
        ' A1 to D1 follow the same pattern as ハ1. A1(0) holds txtA1 and A1(1) holds txtA2, so the
        ' 1 in the array name does not mark a slot.
        A1(0) = 保険料控除申告書データ.txtA1
        A1(1) = 保険料控除申告書データ.txtA2
        A1(2) = 保険料控除申告書データ.txtA3
        A1(3) = 保険料控除申告書データ.txtA4
        A1(4) = 保険料控除申告書データ.txtA5
        A1(5) = 保険料控除申告書データ.txtA6
        A1(6) = 保険料控除申告書データ.txtA7
        A1(7) = 保険料控除申告書データ.txtA8
        A1(8) = 保険料控除申告書データ.txtA9
        A1(9) = 保険料控除申告書データ.txtA10
        B1(0) = 保険料控除申告書データ.txtB1
        B1(1) = 保険料控除申告書データ.txtB2
        B1(2) = 保険料控除申告書データ.txtB3
        B1(3) = 保険料控除申告書データ.txtB4
        B1(4) = 保険料控除申告書データ.txtB5
        B1(5) = 保険料控除申告書データ.txtB6
        B1(6) = 保険料控除申告書データ.txtB7
        B1(7) = 保険料控除申告書データ.txtB8
        B1(8) = 保険料控除申告書データ.txtB9
        B1(9) = 保険料控除申告書データ.txtB10
        C1(0) = 保険料控除申告書データ.txtC1
        C1(1) = 保険料控除申告書データ.txtC2
        C1(2) = 保険料控除申告書データ.txtC3
        C1(3) = 保険料控除申告書データ.txtC4
        C1(4) = 保険料控除申告書データ.txtC5
        C1(5) = 保険料控除申告書データ.txtC6
        C1(6) = 保険料控除申告書データ.txtC7
        C1(7) = 保険料控除申告書データ.txtC8
        C1(8) = 保険料控除申告書データ.txtC9
        C1(9) = 保険料控除申告書データ.txtC10
        D1(0) = 保険料控除申告書データ.txtD1
        D1(1) = 保険料控除申告書データ.txtD2
        D1(2) = 保険料控除申告書データ.txtD3
        D1(3) = 保険料控除申告書データ.txtD4
        D1(4) = 保険料控除申告書データ.txtD5
        D1(5) = 保険料控除申告書データ.txtD6
        D1(6) = 保険料控除申告書データ.txtD7
        D1(7) = 保険料控除申告書データ.txtD8
        D1(8) = 保険料控除申告書データ.txtD9
        D1(9) = 保険料控除申告書データ.txtD10

        ' These boxes are also read through the default instance of 保険料控除申告書データ. If that form was
        ' never shown, these slots point at boxes that still hold their design-time text.
        TB社会保険料控除額(0) = 保険料控除申告書データ.txt社会保険料控除額1
        TB社会保険料控除額(1) = 保険料控除申告書データ.txt社会保険料控除額2
        TB社会保険料控除額(2) = 保険料控除申告書データ.txt社会保険料控除額3
        TB社会保険料控除額(3) = 保険料控除申告書データ.txt社会保険料控除額4
        TB社会保険料控除額(4) = 保険料控除申告書データ.txt社会保険料控除額5
        TB社会保険料控除額(5) = 保険料控除申告書データ.txt社会保険料控除額6
        TB社会保険料控除額(6) = 保険料控除申告書データ.txt社会保険料控除額7
        TB社会保険料控除額(7) = 保険料控除申告書データ.txt社会保険料控除額8
        TB社会保険料控除額(8) = 保険料控除申告書データ.txt社会保険料控除額9
        TB社会保険料控除額(9) = 保険料控除申告書データ.txt社会保険料控除額10
        TB共済協約(0) = 保険料控除申告書データ.txt共済協約1
        TB共済協約(1) = 保険料控除申告書データ.txt共済協約2
        TB共済協約(2) = 保険料控除申告書データ.txt共済協約3
        TB共済協約(3) = 保険料控除申告書データ.txt共済協約4
        TB共済協約(4) = 保険料控除申告書データ.txt共済協約5
        TB共済協約(5) = 保険料控除申告書データ.txt共済協約6
        TB共済協約(6) = 保険料控除申告書データ.txt共済協約7
        TB共済協約(7) = 保険料控除申告書データ.txt共済協約8
        TB共済協約(8) = 保険料控除申告書データ.txt共済協約9
        TB共済協約(9) = 保険料控除申告書データ.txt共済協約10
        ' TB掛金 and TB共済制度 use the same suffix-to-slot rule as TB共済協約: slot k is box k+1 on
        ' 保険料控除申告書データ.
        TB掛金(0) = 保険料控除申告書データ.txt掛金1
        TB掛金(1) = 保険料控除申告書データ.txt掛金2
        TB掛金(2) = 保険料控除申告書データ.txt掛金3
        TB掛金(3) = 保険料控除申告書データ.txt掛金4
        TB掛金(4) = 保険料控除申告書データ.txt掛金5
        TB掛金(5) = 保険料控除申告書データ.txt掛金6
        TB掛金(6) = 保険料控除申告書データ.txt掛金7
        TB掛金(7) = 保険料控除申告書データ.txt掛金8
        TB掛金(8) = 保険料控除申告書データ.txt掛金9
        TB掛金(9) = 保険料控除申告書データ.txt掛金10
        TB共済制度(0) = 保険料控除申告書データ.txt共済制度1
        TB共済制度(1) = 保険料控除申告書データ.txt共済制度2
        TB共済制度(2) = 保険料控除申告書データ.txt共済制度3
        TB共済制度(3) = 保険料控除申告書データ.txt共済制度4
        TB共済制度(4) = 保険料控除申告書データ.txt共済制度5
        TB共済制度(5) = 保険料控除申告書データ.txt共済制度6
        TB共済制度(6) = 保険料控除申告書データ.txt共済制度7
        TB共済制度(7) = 保険料控除申告書データ.txt共済制度8
        TB共済制度(8) = 保険料控除申告書データ.txt共済制度9
        TB共済制度(9) = 保険料控除申告書データ.txt共済制度10
        TB生命保険料控除額(0) = 保険料控除申告書データ.txt生命保険料控除額1
        TB生命保険料控除額(1) = 保険料控除申告書データ.txt生命保険料控除額2
        TB生命保険料控除額(2) = 保険料控除申告書データ.txt生命保険料控除額3
        TB生命保険料控除額(3) = 保険料控除申告書データ.txt生命保険料控除額4
        TB生命保険料控除額(4) = 保険料控除申告書データ.txt生命保険料控除額5
        TB生命保険料控除額(5) = 保険料控除申告書データ.txt生命保険料控除額6
        TB生命保険料控除額(6) = 保険料控除申告書データ.txt生命保険料控除額7
        TB生命保険料控除額(7) = 保険料控除申告書データ.txt生命保険料控除額8
        TB生命保険料控除額(8) = 保険料控除申告書データ.txt生命保険料控除額9
        TB生命保険料控除額(9) = 保険料控除申告書データ.txt生命保険料控除額10
        TB損害保険料控除額(0) = 保険料控除申告書データ.txt損害保険料控除額1
        TB損害保険料控除額(1) = 保険料控除申告書データ.txt損害保険料控除額2
        TB損害保険料控除額(2) = 保険料控除申告書データ.txt損害保険料控除額3
        TB損害保険料控除額(3) = 保険料控除申告書データ.txt損害保険料控除額4
        TB損害保険料控除額(4) = 保険料控除申告書データ.txt損害保険料控除額5
        TB損害保険料控除額(5) = 保険料控除申告書データ.txt損害保険料控除額6
        TB損害保険料控除額(6) = 保険料控除申告書データ.txt損害保険料控除額7
        TB損害保険料控除額(7) = 保険料控除申告書データ.txt損害保険料控除額8
        TB損害保険料控除額(8) = 保険料控除申告書データ.txt損害保険料控除額9
        TB損害保険料控除額(9) = 保険料控除申告書データ.txt損害保険料控除額10

        基礎控除(0) = 扶養控除等異動申告書.txt基礎控除1
        基礎控除(1) = 扶養控除等異動申告書.txt基礎控除2
        基礎控除(2) = 扶養控除等異動申告書.txt基礎控除3
        基礎控除(3) = 扶養控除等異動申告書.txt基礎控除4
        基礎控除(4) = 扶養控除等異動申告書.txt基礎控除5
        基礎控除(5) = 扶養控除等異動申告書.txt基礎控除6
        基礎控除(6) = 扶養控除等異動申告書.txt基礎控除7
        基礎控除(7) = 扶養控除等異動申告書.txt基礎控除8
        基礎控除(8) = 扶養控除等異動申告書.txt基礎控除9
        基礎控除(9) = 扶養控除等異動申告書.txt基礎控除10

        配偶者一般(0) = 扶養控除等異動申告書.txt配偶者一般1
        配偶者一般(1) = 扶養控除等異動申告書.txt配偶者一般2
        配偶者一般(2) = 扶養控除等異動申告書.txt配偶者一般3
        配偶者一般(3) = 扶養控除等異動申告書.txt配偶者一般4
        配偶者一般(4) = 扶養控除等異動申告書.txt配偶者一般5
        配偶者一般(5) = 扶養控除等異動申告書.txt配偶者一般6
        配偶者一般(6) = 扶養控除等異動申告書.txt配偶者一般7
        配偶者一般(7) = 扶養控除等異動申告書.txt配偶者一般8
        配偶者一般(8) = 扶養控除等異動申告書.txt配偶者一般9
        配偶者一般(9) = 扶養控除等異動申告書.txt配偶者一般10
        配偶者老人(0) = 扶養控除等異動申告書.txt配偶者老人1
        配偶者老人(1) = 扶養控除等異動申告書.txt配偶者老人2
        配偶者老人(2) = 扶養控除等異動申告書.txt配偶者老人3
        配偶者老人(3) = 扶養控除等異動申告書.txt配偶者老人4
        配偶者老人(4) = 扶養控除等異動申告書.txt配偶者老人5
        配偶者老人(5) = 扶養控除等異動申告書.txt配偶者老人6
        配偶者老人(6) = 扶養控除等異動申告書.txt配偶者老人7
        配偶者老人(7) = 扶養控除等異動申告書.txt配偶者老人8
        配偶者老人(8) = 扶養控除等異動申告書.txt配偶者老人9
        配偶者老人(9) = 扶養控除等異動申告書.txt配偶者老人10

        扶養控除一般(0) = 扶養控除等異動申告書.txt扶養控除一般1
        扶養控除一般(1) = 扶養控除等異動申告書.txt扶養控除一般2
        扶養控除一般(2) = 扶養控除等異動申告書.txt扶養控除一般3
        扶養控除一般(3) = 扶養控除等異動申告書.txt扶養控除一般4
        扶養控除一般(4) = 扶養控除等異動申告書.txt扶養控除一般5
        扶養控除一般(5) = 扶養控除等異動申告書.txt扶養控除一般6
        扶養控除一般(6) = 扶養控除等異動申告書.txt扶養控除一般7
        扶養控除一般(7) = 扶養控除等異動申告書.txt扶養控除一般8
        扶養控除一般(8) = 扶養控除等異動申告書.txt扶養控除一般9
        扶養控除一般(9) = 扶養控除等異動申告書.txt扶養控除一般10
        扶養控除特定(0) = 扶養控除等異動申告書.txt扶養控除特定1
        扶養控除特定(1) = 扶養控除等異動申告書.txt扶養控除特定2
        扶養控除特定(2) = 扶養控除等異動申告書.txt扶養控除特定3
        扶養控除特定(3) = 扶養控除等異動申告書.txt扶養控除特定4
        扶養控除特定(4) = 扶養控除等異動申告書.txt扶養控除特定5
        扶養控除特定(5) = 扶養控除等異動申告書.txt扶養控除特定6
        扶養控除特定(6) = 扶養控除等異動申告書.txt扶養控除特定7
        扶養控除特定(7) = 扶養控除等異動申告書.txt扶養控除特定8
        扶養控除特定(8) = 扶養控除等異動申告書.txt扶養控除特定9
        扶養控除特定(9) = 扶養控除等異動申告書.txt扶養控除特定10
        扶養控除老人同居以外(0) = 扶養控除等異動申告書.txt扶養控除老人同居以外1
        扶養控除老人同居以外(1) = 扶養控除等異動申告書.txt扶養控除老人同居以外2
        扶養控除老人同居以外(2) = 扶養控除等異動申告書.txt扶養控除老人同居以外3
        扶養控除老人同居以外(3) = 扶養控除等異動申告書.txt扶養控除老人同居以外4
        扶養控除老人同居以外(4) = 扶養控除等異動申告書.txt扶養控除老人同居以外5
        扶養控除老人同居以外(5) = 扶養控除等異動申告書.txt扶養控除老人同居以外6
        扶養控除老人同居以外(6) = 扶養控除等異動申告書.txt扶養控除老人同居以外7
        扶養控除老人同居以外(7) = 扶養控除等異動申告書.txt扶養控除老人同居以外8
        扶養控除老人同居以外(8) = 扶養控除等異動申告書.txt扶養控除老人同居以外9
        扶養控除老人同居以外(9) = 扶養控除等異動申告書.txt扶養控除老人同居以外10
        扶養控除老人同居(0) = 扶養控除等異動申告書.txt扶養控除老人同居1
        扶養控除老人同居(1) = 扶養控除等異動申告書.txt扶養控除老人同居2
        扶養控除老人同居(2) = 扶養控除等異動申告書.txt扶養控除老人同居3
        扶養控除老人同居(3) = 扶養控除等異動申告書.txt扶養控除老人同居4
        扶養控除老人同居(4) = 扶養控除等異動申告書.txt扶養控除老人同居5
        扶養控除老人同居(5) = 扶養控除等異動申告書.txt扶養控除老人同居6
        扶養控除老人同居(6) = 扶養控除等異動申告書.txt扶養控除老人同居7
        扶養控除老人同居(7) = 扶養控除等異動申告書.txt扶養控除老人同居8
        扶養控除老人同居(8) = 扶養控除等異動申告書.txt扶養控除老人同居9
        扶養控除老人同居(9) = 扶養控除等異動申告書.txt扶養控除老人同居10
        障害者一般(0) = 扶養控除等異動申告書.txt障害者一般1
        障害者一般(1) = 扶養控除等異動申告書.txt障害者一般2
        障害者一般(2) = 扶養控除等異動申告書.txt障害者一般3
        障害者一般(3) = 扶養控除等異動申告書.txt障害者一般4
        障害者一般(4) = 扶養控除等異動申告書.txt障害者一般5
        障害者一般(5) = 扶養控除等異動申告書.txt障害者一般6
        障害者一般(6) = 扶養控除等異動申告書.txt障害者一般7
        障害者一般(7) = 扶養控除等異動申告書.txt障害者一般8
        障害者一般(8) = 扶養控除等異動申告書.txt障害者一般9
        障害者一般(9) = 扶養控除等異動申告書.txt障害者一般10
        障害者特別(0) = 扶養控除等異動申告書.txt障害者特別1
        障害者特別(1) = 扶養控除等異動申告書.txt障害者特別2
        障害者特別(2) = 扶養控除等異動申告書.txt障害者特別3
        障害者特別(3) = 扶養控除等異動申告書.txt障害者特別4
        障害者特別(4) = 扶養控除等異動申告書.txt障害者特別5
        障害者特別(5) = 扶養控除等異動申告書.txt障害者特別6
        障害者特別(6) = 扶養控除等異動申告書.txt障害者特別7
        障害者特別(7) = 扶養控除等異動申告書.txt障害者特別8
        障害者特別(8) = 扶養控除等異動申告書.txt障害者特別9
        障害者特別(9) = 扶養控除等異動申告書.txt障害者特別10
        障害者同居特別(0) = 扶養控除等異動申告書.txt障害者同居特別1
        障害者同居特別(1) = 扶養控除等異動申告書.txt障害者同居特別2
        障害者同居特別(2) = 扶養控除等異動申告書.txt障害者同居特別3
        障害者同居特別(3) = 扶養控除等異動申告書.txt障害者同居特別4
        障害者同居特別(4) = 扶養控除等異動申告書.txt障害者同居特別5
        障害者同居特別(5) = 扶養控除等異動申告書.txt障害者同居特別6
        障害者同居特別(6) = 扶養控除等異動申告書.txt障害者同居特別7
        障害者同居特別(7) = 扶養控除等異動申告書.txt障害者同居特別8
        障害者同居特別(8) = 扶養控除等異動申告書.txt障害者同居特別9
        障害者同居特別(9) = 扶養控除等異動申告書.txt障害者同居特別10
        寡婦一般(0) = 扶養控除等異動申告書.txt寡婦一般1
        寡婦一般(1) = 扶養控除等異動申告書.txt寡婦一般2
        寡婦一般(2) = 扶養控除等異動申告書.txt寡婦一般3
        寡婦一般(3) = 扶養控除等異動申告書.txt寡婦一般4
        寡婦一般(4) = 扶養控除等異動申告書.txt寡婦一般5
        寡婦一般(5) = 扶養控除等異動申告書.txt寡婦一般6
        寡婦一般(6) = 扶養控除等異動申告書.txt寡婦一般7
        寡婦一般(7) = 扶養控除等異動申告書.txt寡婦一般8
        寡婦一般(8) = 扶養控除等異動申告書.txt寡婦一般9
        寡婦一般(9) = 扶養控除等異動申告書.txt寡婦一般10
        寡婦特別(0) = 扶養控除等異動申告書.txt寡婦特別1
        寡婦特別(1) = 扶養控除等異動申告書.txt寡婦特別2
        寡婦特別(2) = 扶養控除等異動申告書.txt寡婦特別3
        寡婦特別(3) = 扶養控除等異動申告書.txt寡婦特別4
        寡婦特別(4) = 扶養控除等異動申告書.txt寡婦特別5
        寡婦特別(5) = 扶養控除等異動申告書.txt寡婦特別6
        寡婦特別(6) = 扶養控除等異動申告書.txt寡婦特別7
        寡婦特別(7) = 扶養控除等異動申告書.txt寡婦特別8
        寡婦特別(8) = 扶養控除等異動申告書.txt寡婦特別9
        寡婦特別(9) = 扶養控除等異動申告書.txt寡婦特別10
        寡夫(0) = 扶養控除等異動申告書.txt寡夫1
        寡夫(1) = 扶養控除等異動申告書.txt寡夫2
        寡夫(2) = 扶養控除等異動申告書.txt寡夫3
        寡夫(3) = 扶養控除等異動申告書.txt寡夫4
        寡夫(4) = 扶養控除等異動申告書.txt寡夫5
        寡夫(5) = 扶養控除等異動申告書.txt寡夫6
        寡夫(6) = 扶養控除等異動申告書.txt寡夫7
        寡夫(7) = 扶養控除等異動申告書.txt寡夫8
        寡夫(8) = 扶養控除等異動申告書.txt寡夫9
        寡夫(9) = 扶養控除等異動申告書.txt寡夫10
        勤労学生(0) = 扶養控除等異動申告書.txt勤労学生1
        勤労学生(1) = 扶養控除等異動申告書.txt勤労学生2
        勤労学生(2) = 扶養控除等異動申告書.txt勤労学生3
        勤労学生(3) = 扶養控除等異動申告書.txt勤労学生4
        勤労学生(4) = 扶養控除等異動申告書.txt勤労学生5
        勤労学生(5) = 扶養控除等異動申告書.txt勤労学生6
        勤労学生(6) = 扶養控除等異動申告書.txt勤労学生7
        勤労学生(7) = 扶養控除等異動申告書.txt勤労学生8
        勤労学生(8) = 扶養控除等異動申告書.txt勤労学生9
        勤労学生(9) = 扶養控除等異動申告書.txt勤労学生10
        ' Slips are written only into an empty table. Once any slip exists, later calls change
        ' nothing, not even figures that were edited since. A run that stopped partway leaves rows
        ' behind, so later calls skip the whole block.
        If ds源泉徴収票.Rows.Count = 0 Then

            ' The counter indexes the ten-slot arrays. So each staff row must have a matching
            ' control set, and slot numbers above 9 fail inside the Try below.
            For iCounter9 As Integer = 0 To dsHITO.Rows.Count - 1 Step 1
                ' The new row is built from the form's typed DataSet. It is not built from ds源泉徴収票,
                ' which was only loaded to test for emptiness.
                Dim WOID As 給与計算体験版DBDataSet.源泉徴収票Row = Me.給与計算体験版DBDataSet.源泉徴収票.New源泉徴収票Row

                ' The new row was created before this Try. If any line before Add fails, the row
                ' stays detached, never joins the typed table and is dropped when the method ends.
                ' If Update itself fails, the row added just before stays in the typed table in
                ' the Added state, so a later Update on that table sends it again along with any
                ' newer rows.
                Try

                    ' The ID is the 1-based position of the staff row in the unsorted SELECT. It
                    ' is not taken from any column of that row. For example, the third row
                    ' returned gets WoID 3.
                    WOID.WoID = iCounter9 + 1
                    ' Val reads leading digits and returns 0 for empty or non-numeric text. So a
                    ' blank or non-numeric box gives 給与, and any nonzero amount gives 給与賞与. IIf
                    ' evaluates both strings either way.
                    WOID.種別 = IIf(Val(TB賞与小計(iCounter9).Text) = 0, "給与", "給与賞与")
                    ' Unlike Val on the line above, Int converts the whole text to a number. Empty
                    ' or non-numeric text therefore throws, and the Catch below handles it. Int
                    ' truncates fractions downward. For example, 300000 salary and 500000 bonus
                    ' give 800000, and "1500.7" counts as 1500.
                    WOID.支払金額 = Int(TB給与小計(iCounter9).Text) + Int(TB賞与小計(iCounter9).Text)
                    ' The text is handed over as it stands. Any conversion to the column's type
                    ' happens in the typed row property, and a failure there ends the loop through
                    ' the Catch.
                    WOID.給与所得控除後の金額 = TXT_7(iCounter9).Text
                    ' These three fields come from this form's own boxes, while 支払金額 above comes
                    ' from 給与データ入力. So a single slip combines figures from two forms for the same
                    ' slot.
                    WOID.所得控除後の額の合計額 = TXT_15(iCounter9).Text
                    ' The fields are set in order. If this line fails, the earlier values stay
                    ' only on the detached row, and nothing for this staff member reaches the
                    ' table.
                    WOID.源泉徴収税額 = TXT_17(iCounter9).Text
                    ' The row must be added to the table before Update, because Update sends only
                    ' rows the table holds in the Added state.
                    Me.給与計算体験版DBDataSet.源泉徴収票.Add源泉徴収票Row(WOID)
                    ' Update runs once per staff member, so each slip reaches the database before
                    ' the next one is built. After a successful Update the rows count as
                    ' unchanged, so the next call sends only the newly added row.
                    Me.源泉徴収票TableAdapter.Update(Me.給与計算体験版DBDataSet.源泉徴収票)

                Catch ex As Exception
                    ' The first failure shows its message with this form's title and ends the
                    ' method. Slips already saved stay in the database, and the remaining staff
                    ' members get no slip.
                    MsgBox(ex.Message, , Me.Text)
                    ' Nothing follows the loop, so leaving here ends the method just as leaving
                    ' the loop would. MsgBox is modal, so the method returns only after the user
                    ' closes the message.
                    Exit Sub
                End Try
            Next
        End If

    End Sub

End Class
