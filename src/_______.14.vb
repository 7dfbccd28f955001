Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes yearly subtotals for ten columns in three groups: pay, social insurance and income
    ''' tax. Each subtotal is the sum of that column's twelve monthly cells, January through
    ''' December, and is written to the matching 小計 cell. The sub also changes the monthly cells,
    ''' because blanks become "0". It has no error handling, so a conversion failure propagates to
    ''' the caller.
    ''' </summary>
    Private Sub 合計1()
        ' The wait cursor covers the zero-fill and the summing. Both run on the UI thread, and the
        ' form does not repaint until this sub returns.
        Cursor.Current = Cursors.WaitCursor

        Dim numberArray1(11) As TextBox
        numberArray1(0) = 個人別給与一覧表.txt社会保険料控除額の合計1
        numberArray1(1) = 個人別給与一覧表.txt社会保険料控除額の合計2
        numberArray1(2) = 個人別給与一覧表.txt社会保険料控除額の合計3
        numberArray1(3) = 個人別給与一覧表.txt社会保険料控除額の合計4
        numberArray1(4) = 個人別給与一覧表.txt社会保険料控除額の合計5
        numberArray1(5) = 個人別給与一覧表.txt社会保険料控除額の合計6
        numberArray1(6) = 個人別給与一覧表.txt社会保険料控除額の合計7
        numberArray1(7) = 個人別給与一覧表.txt社会保険料控除額の合計8
        numberArray1(8) = 個人別給与一覧表.txt社会保険料控除額の合計9
        numberArray1(9) = 個人別給与一覧表.txt社会保険料控除額の合計10
        numberArray1(10) = 個人別給与一覧表.txt社会保険料控除額の合計11
        numberArray1(11) = 個人別給与一覧表.txt社会保険料控除額の合計12
        Dim numberArray2(11) As TextBox
        numberArray2(0) = 個人別給与一覧表.txt源泉所得税1
        numberArray2(1) = 個人別給与一覧表.txt源泉所得税2
        numberArray2(2) = 個人別給与一覧表.txt源泉所得税3
        numberArray2(3) = 個人別給与一覧表.txt源泉所得税4
        numberArray2(4) = 個人別給与一覧表.txt源泉所得税5
        numberArray2(5) = 個人別給与一覧表.txt源泉所得税6
        numberArray2(6) = 個人別給与一覧表.txt源泉所得税7
        numberArray2(7) = 個人別給与一覧表.txt源泉所得税8
        numberArray2(8) = 個人別給与一覧表.txt源泉所得税9
        numberArray2(9) = 個人別給与一覧表.txt源泉所得税10
        numberArray2(10) = 個人別給与一覧表.txt源泉所得税11
        numberArray2(11) = 個人別給与一覧表.txt源泉所得税12
        Dim numberArray3(11) As TextBox
        numberArray3(0) = 個人別給与一覧表.txt総支給額1
        numberArray3(1) = 個人別給与一覧表.txt総支給額2
        numberArray3(2) = 個人別給与一覧表.txt総支給額3
        numberArray3(3) = 個人別給与一覧表.txt総支給額4
        numberArray3(4) = 個人別給与一覧表.txt総支給額5
        numberArray3(5) = 個人別給与一覧表.txt総支給額6
        numberArray3(6) = 個人別給与一覧表.txt総支給額7
        numberArray3(7) = 個人別給与一覧表.txt総支給額8
        numberArray3(8) = 個人別給与一覧表.txt総支給額9
        numberArray3(9) = 個人別給与一覧表.txt総支給額10
        numberArray3(10) = 個人別給与一覧表.txt総支給額11
        numberArray3(11) = 個人別給与一覧表.txt総支給額12
        ' sumArray1 to sumArray12 hold monthly pay for January through December, one array per
        ' month. Index i is column i + 1. For example, sumArray3(4) is txt給与3月5, which is March,
        ' column 5.
        Dim sumArray1(9) As TextBox
        ' Each slot holds a reference to the form's own TextBox, not a copy of its text. Setting
        ' sumArray1(i).Text in the fill loop therefore changes the cell on the form, and the With
        ' block later reads that same cell by name. Dim sumArray1(9) gives indices 0 through 9,
        ' which is ten slots, one per column.
        sumArray1(0) = txt給与1月1
        sumArray1(1) = txt給与1月2
        sumArray1(2) = txt給与1月3
        sumArray1(3) = txt給与1月4
        sumArray1(4) = txt給与1月5
        sumArray1(5) = txt給与1月6
        sumArray1(6) = txt給与1月7
        sumArray1(7) = txt給与1月8
        sumArray1(8) = txt給与1月9
        sumArray1(9) = txt給与1月10
        ' Every slot from 0 to 9 must be assigned. A slot left as Nothing would make the fill loop
        ' throw NullReferenceException when it reads .Text, and that would happen before any
        ' subtotal is written.
        Dim sumArray2(9) As TextBox
        sumArray2(0) = txt給与2月1
        sumArray2(1) = txt給与2月2
        sumArray2(2) = txt給与2月3
        sumArray2(3) = txt給与2月4
        sumArray2(4) = txt給与2月5
        sumArray2(5) = txt給与2月6
        sumArray2(6) = txt給与2月7
        sumArray2(7) = txt給与2月8
        sumArray2(8) = txt給与2月9
        sumArray2(9) = txt給与2月10
        ' Worked example: on the pass with i = 2, the loop tests sumArray3(2), which is txt給与3月3,
        ' March in column 3. That cell's value then becomes the third term of the txt給与小計3 line.
        Dim sumArray3(9) As TextBox
        sumArray3(0) = txt給与3月1
        sumArray3(1) = txt給与3月2
        sumArray3(2) = txt給与3月3
        sumArray3(3) = txt給与3月4
        sumArray3(4) = txt給与3月5
        sumArray3(5) = txt給与3月6
        sumArray3(6) = txt給与3月7
        sumArray3(7) = txt給与3月8
        sumArray3(8) = txt給与3月9
        sumArray3(9) = txt給与3月10
        ' The order of slots within an array matters only for the month-and-column convention. The
        ' fill loop visits all ten indices of every array, so swapping two lines here would still
        ' fill the same set of cells.
        Dim sumArray4(9) As TextBox
        sumArray4(0) = txt給与4月1
        sumArray4(1) = txt給与4月2
        sumArray4(2) = txt給与4月3
        sumArray4(3) = txt給与4月4
        sumArray4(4) = txt給与4月5
        sumArray4(5) = txt給与4月6
        sumArray4(6) = txt給与4月7
        sumArray4(7) = txt給与4月8
        sumArray4(8) = txt給与4月9
        sumArray4(9) = txt給与4月10
        ' Each monthly cell must appear in some slot. If a control were listed twice and another
        ' left out, the fill would skip the missing cell. If that cell were blank, CDbl("") would
        ' then throw when its subtotal is computed.
        Dim sumArray5(9) As TextBox
        sumArray5(0) = txt給与5月1
        sumArray5(1) = txt給与5月2
        sumArray5(2) = txt給与5月3
        sumArray5(3) = txt給与5月4
        sumArray5(4) = txt給与5月5
        sumArray5(5) = txt給与5月6
        sumArray5(6) = txt給与5月7
        sumArray5(7) = txt給与5月8
        sumArray5(8) = txt給与5月9
        sumArray5(9) = txt給与5月10
        ' The arrays are local, so they are built anew on each call and keep no state between
        ' calls. Their values come only from the current text of the controls.
        Dim sumArray6(9) As TextBox
        sumArray6(0) = txt給与6月1
        sumArray6(1) = txt給与6月2
        sumArray6(2) = txt給与6月3
        sumArray6(3) = txt給与6月4
        sumArray6(4) = txt給与6月5
        sumArray6(5) = txt給与6月6
        sumArray6(6) = txt給与6月7
        sumArray6(7) = txt給与6月8
        sumArray6(8) = txt給与6月9
        sumArray6(9) = txt給与6月10
        ' July through December use the same ten-slot layout. Only the month in each control name
        ' changes from one array to the next.
        Dim sumArray7(9) As TextBox
        sumArray7(0) = txt給与7月1
        sumArray7(1) = txt給与7月2
        sumArray7(2) = txt給与7月3
        sumArray7(3) = txt給与7月4
        sumArray7(4) = txt給与7月5
        sumArray7(5) = txt給与7月6
        sumArray7(6) = txt給与7月7
        sumArray7(7) = txt給与7月8
        sumArray7(8) = txt給与7月9
        sumArray7(9) = txt給与7月10
        Dim sumArray8(9) As TextBox
        sumArray8(0) = txt給与8月1
        sumArray8(1) = txt給与8月2
        sumArray8(2) = txt給与8月3
        sumArray8(3) = txt給与8月4
        sumArray8(4) = txt給与8月5
        sumArray8(5) = txt給与8月6
        sumArray8(6) = txt給与8月7
        sumArray8(7) = txt給与8月8
        sumArray8(8) = txt給与8月9
        sumArray8(9) = txt給与8月10
        ' Worked example: sumArray9(9) is txt給与9月10, September in column 10. It is the ninth term
        ' of the txt給与小計10 line.
        Dim sumArray9(9) As TextBox
        sumArray9(0) = txt給与9月1
        sumArray9(1) = txt給与9月2
        sumArray9(2) = txt給与9月3
        sumArray9(3) = txt給与9月4
        sumArray9(4) = txt給与9月5
        sumArray9(5) = txt給与9月6
        sumArray9(6) = txt給与9月7
        sumArray9(7) = txt給与9月8
        sumArray9(8) = txt給与9月9
        sumArray9(9) = txt給与9月10
        ' In two-digit months the month number comes before 月 and the column number after it. So
        ' txt給与10月1 is October, column 1, and txt給与1月10 is January, column 10.
        Dim sumArray10(9) As TextBox
        sumArray10(0) = txt給与10月1
        sumArray10(1) = txt給与10月2
        sumArray10(2) = txt給与10月3
        sumArray10(3) = txt給与10月4
        sumArray10(4) = txt給与10月5
        sumArray10(5) = txt給与10月6
        sumArray10(6) = txt給与10月7
        sumArray10(7) = txt給与10月8
        sumArray10(8) = txt給与10月9
        sumArray10(9) = txt給与10月10
        Dim sumArray11(9) As TextBox
        sumArray11(0) = txt給与11月1
        sumArray11(1) = txt給与11月2
        sumArray11(2) = txt給与11月3
        sumArray11(3) = txt給与11月4
        sumArray11(4) = txt給与11月5
        sumArray11(5) = txt給与11月6
        sumArray11(6) = txt給与11月7
        sumArray11(7) = txt給与11月8
        sumArray11(8) = txt給与11月9
        sumArray11(9) = txt給与11月10
        ' December is the last pay array. With it, each pay column has one slot per month, so the
        ' fill covers 12 months × 10 columns = 120 pay cells.
        Dim sumArray12(9) As TextBox
        sumArray12(0) = txt給与12月1
        sumArray12(1) = txt給与12月2
        sumArray12(2) = txt給与12月3
        sumArray12(3) = txt給与12月4
        sumArray12(4) = txt給与12月5
        sumArray12(5) = txt給与12月6
        sumArray12(6) = txt給与12月7
        sumArray12(7) = txt給与12月8
        sumArray12(8) = txt給与12月9
        sumArray12(9) = txt給与12月10


        ' sumArray13 to sumArray24 hold the social insurance cells for January through December.
        ' They use the same indexing: sumArray13(i) is January, column i + 1.
        Dim sumArray13(9) As TextBox
        ' The social insurance arrays mirror the pay arrays, with the same ten columns and the
        ' same month order. Index i in sumArray13 and index i in sumArray1 therefore refer to the
        ' same column number in different groups.
        sumArray13(0) = txt給与社会保険1月1
        sumArray13(1) = txt給与社会保険1月2
        sumArray13(2) = txt給与社会保険1月3
        sumArray13(3) = txt給与社会保険1月4
        sumArray13(4) = txt給与社会保険1月5
        sumArray13(5) = txt給与社会保険1月6
        sumArray13(6) = txt給与社会保険1月7
        sumArray13(7) = txt給与社会保険1月8
        sumArray13(8) = txt給与社会保険1月9
        sumArray13(9) = txt給与社会保険1月10
        ' sumArray14(i) is the February social insurance cell for the column whose February pay
        ' cell is sumArray2(i).
        Dim sumArray14(9) As TextBox
        sumArray14(0) = txt給与社会保険2月1
        sumArray14(1) = txt給与社会保険2月2
        sumArray14(2) = txt給与社会保険2月3
        sumArray14(3) = txt給与社会保険2月4
        sumArray14(4) = txt給与社会保険2月5
        sumArray14(5) = txt給与社会保険2月6
        sumArray14(6) = txt給与社会保険2月7
        sumArray14(7) = txt給与社会保険2月8
        sumArray14(8) = txt給与社会保険2月9
        sumArray14(9) = txt給与社会保険2月10
        Dim sumArray15(9) As TextBox
        sumArray15(0) = txt給与社会保険3月1
        sumArray15(1) = txt給与社会保険3月2
        sumArray15(2) = txt給与社会保険3月3
        sumArray15(3) = txt給与社会保険3月4
        sumArray15(4) = txt給与社会保険3月5
        sumArray15(5) = txt給与社会保険3月6
        sumArray15(6) = txt給与社会保険3月7
        sumArray15(7) = txt給与社会保険3月8
        sumArray15(8) = txt給与社会保険3月9
        sumArray15(9) = txt給与社会保険3月10
        Dim sumArray16(9) As TextBox
        sumArray16(0) = txt給与社会保険4月1
        sumArray16(1) = txt給与社会保険4月2
        sumArray16(2) = txt給与社会保険4月3
        sumArray16(3) = txt給与社会保険4月4
        sumArray16(4) = txt給与社会保険4月5
        sumArray16(5) = txt給与社会保険4月6
        sumArray16(6) = txt給与社会保険4月7
        sumArray16(7) = txt給与社会保険4月8
        sumArray16(8) = txt給与社会保険4月9
        sumArray16(9) = txt給与社会保険4月10
        Dim sumArray17(9) As TextBox
        sumArray17(0) = txt給与社会保険5月1
        sumArray17(1) = txt給与社会保険5月2
        sumArray17(2) = txt給与社会保険5月3
        sumArray17(3) = txt給与社会保険5月4
        sumArray17(4) = txt給与社会保険5月5
        sumArray17(5) = txt給与社会保険5月6
        sumArray17(6) = txt給与社会保険5月7
        sumArray17(7) = txt給与社会保険5月8
        sumArray17(8) = txt給与社会保険5月9
        sumArray17(9) = txt給与社会保険5月10
        Dim sumArray18(9) As TextBox
        sumArray18(0) = txt給与社会保険6月1
        sumArray18(1) = txt給与社会保険6月2
        sumArray18(2) = txt給与社会保険6月3
        sumArray18(3) = txt給与社会保険6月4
        sumArray18(4) = txt給与社会保険6月5
        sumArray18(5) = txt給与社会保険6月6
        sumArray18(6) = txt給与社会保険6月7
        sumArray18(7) = txt給与社会保険6月8
        sumArray18(8) = txt給与社会保険6月9
        sumArray18(9) = txt給与社会保険6月10
        Dim sumArray19(9) As TextBox
        sumArray19(0) = txt給与社会保険7月1
        sumArray19(1) = txt給与社会保険7月2
        sumArray19(2) = txt給与社会保険7月3
        sumArray19(3) = txt給与社会保険7月4
        sumArray19(4) = txt給与社会保険7月5
        sumArray19(5) = txt給与社会保険7月6
        sumArray19(6) = txt給与社会保険7月7
        sumArray19(7) = txt給与社会保険7月8
        sumArray19(8) = txt給与社会保険7月9
        sumArray19(9) = txt給与社会保険7月10
        ' Worked example: sumArray20(4) is txt給与社会保険8月5, August social insurance in column 5. It
        ' is the eighth term of the txt給与社会保険小計5 line.
        Dim sumArray20(9) As TextBox
        sumArray20(0) = txt給与社会保険8月1
        sumArray20(1) = txt給与社会保険8月2
        sumArray20(2) = txt給与社会保険8月3
        sumArray20(3) = txt給与社会保険8月4
        sumArray20(4) = txt給与社会保険8月5
        sumArray20(5) = txt給与社会保険8月6
        sumArray20(6) = txt給与社会保険8月7
        sumArray20(7) = txt給与社会保険8月8
        sumArray20(8) = txt給与社会保険8月9
        sumArray20(9) = txt給与社会保険8月10
        Dim sumArray21(9) As TextBox
        sumArray21(0) = txt給与社会保険9月1
        sumArray21(1) = txt給与社会保険9月2
        sumArray21(2) = txt給与社会保険9月3
        sumArray21(3) = txt給与社会保険9月4
        sumArray21(4) = txt給与社会保険9月5
        sumArray21(5) = txt給与社会保険9月6
        sumArray21(6) = txt給与社会保険9月7
        sumArray21(7) = txt給与社会保険9月8
        sumArray21(8) = txt給与社会保険9月9
        sumArray21(9) = txt給与社会保険9月10
        Dim sumArray22(9) As TextBox
        sumArray22(0) = txt給与社会保険10月1
        sumArray22(1) = txt給与社会保険10月2
        sumArray22(2) = txt給与社会保険10月3
        sumArray22(3) = txt給与社会保険10月4
        sumArray22(4) = txt給与社会保険10月5
        sumArray22(5) = txt給与社会保険10月6
        sumArray22(6) = txt給与社会保険10月7
        sumArray22(7) = txt給与社会保険10月8
        sumArray22(8) = txt給与社会保険10月9
        sumArray22(9) = txt給与社会保険10月10
        Dim sumArray23(9) As TextBox
        sumArray23(0) = txt給与社会保険11月1
        sumArray23(1) = txt給与社会保険11月2
        sumArray23(2) = txt給与社会保険11月3
        sumArray23(3) = txt給与社会保険11月4
        sumArray23(4) = txt給与社会保険11月5
        sumArray23(5) = txt給与社会保険11月6
        sumArray23(6) = txt給与社会保険11月7
        sumArray23(7) = txt給与社会保険11月8
        sumArray23(8) = txt給与社会保険11月9
        sumArray23(9) = txt給与社会保険11月10
        ' December closes the social insurance group, which brings it to 120 cells like the pay
        ' group.
        Dim sumArray24(9) As TextBox
        sumArray24(0) = txt給与社会保険12月1
        sumArray24(1) = txt給与社会保険12月2
        sumArray24(2) = txt給与社会保険12月3
        sumArray24(3) = txt給与社会保険12月4
        sumArray24(4) = txt給与社会保険12月5
        sumArray24(5) = txt給与社会保険12月6
        sumArray24(6) = txt給与社会保険12月7
        sumArray24(7) = txt給与社会保険12月8
        sumArray24(8) = txt給与社会保険12月9
        sumArray24(9) = txt給与社会保険12月10

        ' sumArray25 to sumArray36 hold the income tax cells for January through December. They
        ' use the same indexing, and the zero-fill loop reaches them together with the pay and
        ' social insurance arrays.
        Dim sumArray25(9) As TextBox
        sumArray25(0) = txt給与所得税1月1
        sumArray25(1) = txt給与所得税1月2
        sumArray25(2) = txt給与所得税1月3
        sumArray25(3) = txt給与所得税1月4
        sumArray25(4) = txt給与所得税1月5
        sumArray25(5) = txt給与所得税1月6
        sumArray25(6) = txt給与所得税1月7
        sumArray25(7) = txt給与所得税1月8
        sumArray25(8) = txt給与所得税1月9
        sumArray25(9) = txt給与所得税1月10
        ' Worked example: sumArray26(0) is txt給与所得税2月1, February income tax in column 1. It is the
        ' second term of the txt給与所得税小計1 line.
        Dim sumArray26(9) As TextBox
        sumArray26(0) = txt給与所得税2月1
        sumArray26(1) = txt給与所得税2月2
        sumArray26(2) = txt給与所得税2月3
        sumArray26(3) = txt給与所得税2月4
        sumArray26(4) = txt給与所得税2月5
        sumArray26(5) = txt給与所得税2月6
        sumArray26(6) = txt給与所得税2月7
        sumArray26(7) = txt給与所得税2月8
        sumArray26(8) = txt給与所得税2月9
        sumArray26(9) = txt給与所得税2月10
        Dim sumArray27(9) As TextBox
        sumArray27(0) = txt給与所得税3月1
        sumArray27(1) = txt給与所得税3月2
        sumArray27(2) = txt給与所得税3月3
        sumArray27(3) = txt給与所得税3月4
        sumArray27(4) = txt給与所得税3月5
        sumArray27(5) = txt給与所得税3月6
        sumArray27(6) = txt給与所得税3月7
        sumArray27(7) = txt給与所得税3月8
        sumArray27(8) = txt給与所得税3月9
        sumArray27(9) = txt給与所得税3月10
        Dim sumArray28(9) As TextBox
        sumArray28(0) = txt給与所得税4月1
        sumArray28(1) = txt給与所得税4月2
        sumArray28(2) = txt給与所得税4月3
        sumArray28(3) = txt給与所得税4月4
        sumArray28(4) = txt給与所得税4月5
        sumArray28(5) = txt給与所得税4月6
        sumArray28(6) = txt給与所得税4月7
        sumArray28(7) = txt給与所得税4月8
        sumArray28(8) = txt給与所得税4月9
        sumArray28(9) = txt給与所得税4月10
        Dim sumArray29(9) As TextBox
        sumArray29(0) = txt給与所得税5月1
        sumArray29(1) = txt給与所得税5月2
        sumArray29(2) = txt給与所得税5月3
        sumArray29(3) = txt給与所得税5月4
        sumArray29(4) = txt給与所得税5月5
        sumArray29(5) = txt給与所得税5月6
        sumArray29(6) = txt給与所得税5月7
        sumArray29(7) = txt給与所得税5月8
        sumArray29(8) = txt給与所得税5月9
        sumArray29(9) = txt給与所得税5月10
        Dim sumArray30(9) As TextBox
        sumArray30(0) = txt給与所得税6月1
        sumArray30(1) = txt給与所得税6月2
        sumArray30(2) = txt給与所得税6月3
        sumArray30(3) = txt給与所得税6月4
        sumArray30(4) = txt給与所得税6月5
        sumArray30(5) = txt給与所得税6月6
        sumArray30(6) = txt給与所得税6月7
        sumArray30(7) = txt給与所得税6月8
        sumArray30(8) = txt給与所得税6月9
        sumArray30(9) = txt給与所得税6月10
        Dim sumArray31(9) As TextBox
        sumArray31(0) = txt給与所得税7月1
        sumArray31(1) = txt給与所得税7月2
        sumArray31(2) = txt給与所得税7月3
        sumArray31(3) = txt給与所得税7月4
        sumArray31(4) = txt給与所得税7月5
        sumArray31(5) = txt給与所得税7月6
        sumArray31(6) = txt給与所得税7月7
        sumArray31(7) = txt給与所得税7月8
        sumArray31(8) = txt給与所得税7月9
        sumArray31(9) = txt給与所得税7月10
        Dim sumArray32(9) As TextBox
        sumArray32(0) = txt給与所得税8月1
        sumArray32(1) = txt給与所得税8月2
        sumArray32(2) = txt給与所得税8月3
        sumArray32(3) = txt給与所得税8月4
        sumArray32(4) = txt給与所得税8月5
        sumArray32(5) = txt給与所得税8月6
        sumArray32(6) = txt給与所得税8月7
        sumArray32(7) = txt給与所得税8月8
        sumArray32(8) = txt給与所得税8月9
        sumArray32(9) = txt給与所得税8月10
        Dim sumArray33(9) As TextBox
        sumArray33(0) = txt給与所得税9月1
        sumArray33(1) = txt給与所得税9月2
        sumArray33(2) = txt給与所得税9月3
        sumArray33(3) = txt給与所得税9月4
        sumArray33(4) = txt給与所得税9月5
        sumArray33(5) = txt給与所得税9月6
        sumArray33(6) = txt給与所得税9月7
        sumArray33(7) = txt給与所得税9月8
        sumArray33(8) = txt給与所得税9月9
        sumArray33(9) = txt給与所得税9月10
        Dim sumArray34(9) As TextBox
        sumArray34(0) = txt給与所得税10月1
        sumArray34(1) = txt給与所得税10月2
        sumArray34(2) = txt給与所得税10月3
        sumArray34(3) = txt給与所得税10月4
        sumArray34(4) = txt給与所得税10月5
        sumArray34(5) = txt給与所得税10月6
        sumArray34(6) = txt給与所得税10月7
        sumArray34(7) = txt給与所得税10月8
        sumArray34(8) = txt給与所得税10月9
        sumArray34(9) = txt給与所得税10月10
        Dim sumArray35(9) As TextBox
        sumArray35(0) = txt給与所得税11月1
        sumArray35(1) = txt給与所得税11月2
        sumArray35(2) = txt給与所得税11月3
        sumArray35(3) = txt給与所得税11月4
        sumArray35(4) = txt給与所得税11月5
        sumArray35(5) = txt給与所得税11月6
        sumArray35(6) = txt給与所得税11月7
        sumArray35(7) = txt給与所得税11月8
        sumArray35(8) = txt給与所得税11月9
        sumArray35(9) = txt給与所得税11月10
        ' December closes the income tax group. With it, the 36 monthly arrays hold 360 cells, ten
        ' per month in each group, and the fill loop checks each of them once per call.
        Dim sumArray36(9) As TextBox
        sumArray36(0) = txt給与所得税12月1
        sumArray36(1) = txt給与所得税12月2
        sumArray36(2) = txt給与所得税12月3
        sumArray36(3) = txt給与所得税12月4
        sumArray36(4) = txt給与所得税12月5
        sumArray36(5) = txt給与所得税12月6
        sumArray36(6) = txt給与所得税12月7
        sumArray36(7) = txt給与所得税12月8
        sumArray36(8) = txt給与所得税12月9
        sumArray36(9) = txt給与所得税12月10

        ' sumArray37 to sumArray39 list the subtotal cells for pay, social insurance and income
        ' tax. Index i is column i + 1, as in the monthly arrays.
        Dim sumArray37(9) As TextBox
        sumArray37(0) = txt給与小計1
        sumArray37(1) = txt給与小計2
        sumArray37(2) = txt給与小計3
        sumArray37(3) = txt給与小計4
        sumArray37(4) = txt給与小計5
        sumArray37(5) = txt給与小計6
        sumArray37(6) = txt給与小計7
        sumArray37(7) = txt給与小計8
        sumArray37(8) = txt給与小計9
        sumArray37(9) = txt給与小計10
        ' Worked example: sumArray38(1) is txt給与社会保険小計2, the social insurance subtotal for column
        ' 2.
        Dim sumArray38(9) As TextBox
        sumArray38(0) = txt給与社会保険小計1
        sumArray38(1) = txt給与社会保険小計2
        sumArray38(2) = txt給与社会保険小計3
        sumArray38(3) = txt給与社会保険小計4
        sumArray38(4) = txt給与社会保険小計5
        sumArray38(5) = txt給与社会保険小計6
        sumArray38(6) = txt給与社会保険小計7
        sumArray38(7) = txt給与社会保険小計8
        sumArray38(8) = txt給与社会保険小計9
        sumArray38(9) = txt給与社会保険小計10
        ' sumArray39 lists the income tax subtotals, txt給与所得税小計1 to txt給与所得税小計10, in the same
        ' column order.
        Dim sumArray39(9) As TextBox
        sumArray39(0) = txt給与所得税小計1
        sumArray39(1) = txt給与所得税小計2
        sumArray39(2) = txt給与所得税小計3
        sumArray39(3) = txt給与所得税小計4
        sumArray39(4) = txt給与所得税小計5
        sumArray39(5) = txt給与所得税小計6
        sumArray39(6) = txt給与所得税小計7
        sumArray39(7) = txt給与所得税小計8
        sumArray39(8) = txt給与所得税小計9
        sumArray39(9) = txt給与所得税小計10


        ' This zero-fill must run before the With block below. CDbl on an empty string throws
        ' InvalidCastException, so a single blank month would stop the subtotals. Only text that
        ' is exactly "" is replaced. Any other text that CDbl cannot read still throws, and
        ' nothing here catches it. The subtotals written before that point keep their new values
        ' and the rest keep their old ones.
        For i = 0 To 9
            ' Assigning the Integer 0 to the String Text property compiles only with Option Strict
            ' Off, and it leaves the cell showing "0". The fill is visible and stays on the form,
            ' so a cell the user has cleared shows 0 after every total. Only the 36 monthly groups
            ' are filled. The subtotal cells are written below but never read, so they need no
            ' fill.
            If sumArray1(i).Text = "" Then sumArray1(i).Text = 0
            ' Each test stands alone and changes only its own cell. Text made only of spaces is
            ' not equal to "", so it is not filled and reaches CDbl unchanged.
            If sumArray2(i).Text = "" Then sumArray2(i).Text = 0
            If sumArray3(i).Text = "" Then sumArray3(i).Text = 0
            If sumArray4(i).Text = "" Then sumArray4(i).Text = 0
            If sumArray5(i).Text = "" Then sumArray5(i).Text = 0
            If sumArray6(i).Text = "" Then sumArray6(i).Text = 0
            If sumArray7(i).Text = "" Then sumArray7(i).Text = 0
            If sumArray8(i).Text = "" Then sumArray8(i).Text = 0
            If sumArray9(i).Text = "" Then sumArray9(i).Text = 0
            If sumArray10(i).Text = "" Then sumArray10(i).Text = 0
            If sumArray11(i).Text = "" Then sumArray11(i).Text = 0
            If sumArray12(i).Text = "" Then sumArray12(i).Text = 0
            ' From here the tests move to the social insurance months, sumArray13 to sumArray24,
            ' in the same January-to-December order.
            If sumArray13(i).Text = "" Then sumArray13(i).Text = 0
            If sumArray14(i).Text = "" Then sumArray14(i).Text = 0
            If sumArray15(i).Text = "" Then sumArray15(i).Text = 0
            If sumArray16(i).Text = "" Then sumArray16(i).Text = 0
            If sumArray17(i).Text = "" Then sumArray17(i).Text = 0
            If sumArray18(i).Text = "" Then sumArray18(i).Text = 0
            If sumArray19(i).Text = "" Then sumArray19(i).Text = 0
            If sumArray20(i).Text = "" Then sumArray20(i).Text = 0
            If sumArray21(i).Text = "" Then sumArray21(i).Text = 0
            If sumArray22(i).Text = "" Then sumArray22(i).Text = 0
            If sumArray23(i).Text = "" Then sumArray23(i).Text = 0
            If sumArray24(i).Text = "" Then sumArray24(i).Text = 0
            ' From here the tests cover income tax, sumArray25 to sumArray36. That makes 36 tests
            ' per pass, and 36 × 10 passes = 360 checks per call.
            If sumArray25(i).Text = "" Then sumArray25(i).Text = 0
            If sumArray26(i).Text = "" Then sumArray26(i).Text = 0
            If sumArray27(i).Text = "" Then sumArray27(i).Text = 0
            If sumArray28(i).Text = "" Then sumArray28(i).Text = 0
            If sumArray29(i).Text = "" Then sumArray29(i).Text = 0
            If sumArray30(i).Text = "" Then sumArray30(i).Text = 0
            If sumArray31(i).Text = "" Then sumArray31(i).Text = 0
            If sumArray32(i).Text = "" Then sumArray32(i).Text = 0
            If sumArray33(i).Text = "" Then sumArray33(i).Text = 0
            If sumArray34(i).Text = "" Then sumArray34(i).Text = 0
            If sumArray35(i).Text = "" Then sumArray35(i).Text = 0
            ' This is the last test of the pass. After the pass with i = 9, every monthly cell
            ' holds either non-empty text or "0", though that text is not necessarily a number.
            If sumArray36(i).Text = "" Then sumArray36(i).Text = 0
        Next

        ' The subtotals name each control directly and do not go through the arrays. The arrays
        ' above and these lines must therefore cover the same cells. Adding an eleventh column
        ' means resizing every (9) array, adding a fill target and adding one line to each of the
        ' three groups here.
        With Me
            ' Worked example: if column 1 holds 250000 in all twelve monthly pay cells, its
            ' subtotal is 250000 × 12 = 3000000. The Double sum is turned back into text with
            ' default formatting, so whole amounts show as "3000000", with no separators and no
            ' decimals. Whole amounts add exactly in Double as long as the total stays below 2^53.
            .txt給与小計1.Text = CDbl(.txt給与1月1.Text) + CDbl(.txt給与2月1.Text) + CDbl(.txt給与3月1.Text) + CDbl(.txt給与4月1.Text) + CDbl(.txt給与5月1.Text) + CDbl(.txt給与6月1.Text) + CDbl(.txt給与7月1.Text) + CDbl(.txt給与8月1.Text) + CDbl(.txt給与9月1.Text) + CDbl(.txt給与10月1.Text) + CDbl(.txt給与11月1.Text) + CDbl(.txt給与12月1.Text)
            ' Worked example: column 2 holds 200000 from January to June and 210000 from July to
            ' December. The sum is 6 × 200000 + 6 × 210000 = 2460000, written as "2460000". CDbl
            ' accepts a leading minus sign, so a negative month such as "-5000" lowers the
            ' subtotal.
            .txt給与小計2.Text = CDbl(.txt給与1月2.Text) + CDbl(.txt給与2月2.Text) + CDbl(.txt給与3月2.Text) + CDbl(.txt給与4月2.Text) + CDbl(.txt給与5月2.Text) + CDbl(.txt給与6月2.Text) + CDbl(.txt給与7月2.Text) + CDbl(.txt給与8月2.Text) + CDbl(.txt給与9月2.Text) + CDbl(.txt給与10月2.Text) + CDbl(.txt給与11月2.Text) + CDbl(.txt給与12月2.Text)
            ' The terms are evaluated left to right, starting with January, and CDbl runs on each
            ' cell as it is reached. If the March cell of column 3 fails, the later months are
            ' never read and txt給与小計3 is not assigned.
            .txt給与小計3.Text = CDbl(.txt給与1月3.Text) + CDbl(.txt給与2月3.Text) + CDbl(.txt給与3月3.Text) + CDbl(.txt給与4月3.Text) + CDbl(.txt給与5月3.Text) + CDbl(.txt給与6月3.Text) + CDbl(.txt給与7月3.Text) + CDbl(.txt給与8月3.Text) + CDbl(.txt給与9月3.Text) + CDbl(.txt給与10月3.Text) + CDbl(.txt給与11月3.Text) + CDbl(.txt給与12月3.Text)
            ' Worked example: only April of column 4 holds 100000, and the other eleven months are
            ' "0". The subtotal is 100000.
            .txt給与小計4.Text = CDbl(.txt給与1月4.Text) + CDbl(.txt給与2月4.Text) + CDbl(.txt給与3月4.Text) + CDbl(.txt給与4月4.Text) + CDbl(.txt給与5月4.Text) + CDbl(.txt給与6月4.Text) + CDbl(.txt給与7月4.Text) + CDbl(.txt給与8月4.Text) + CDbl(.txt給与9月4.Text) + CDbl(.txt給与10月4.Text) + CDbl(.txt給与11月4.Text) + CDbl(.txt給与12月4.Text)
            ' If all twelve months of column 5 were blank, the fill turns each one into "0" and
            ' this line writes "0".
            .txt給与小計5.Text = CDbl(.txt給与1月5.Text) + CDbl(.txt給与2月5.Text) + CDbl(.txt給与3月5.Text) + CDbl(.txt給与4月5.Text) + CDbl(.txt給与5月5.Text) + CDbl(.txt給与6月5.Text) + CDbl(.txt給与7月5.Text) + CDbl(.txt給与8月5.Text) + CDbl(.txt給与9月5.Text) + CDbl(.txt給与10月5.Text) + CDbl(.txt給与11月5.Text) + CDbl(.txt給与12月5.Text)
            ' A month holding a fraction is summed as a Double, so a subtotal can show decimals.
            ' For example, 1234.5 in each month gives 12 × 1234.5 = 14814, and 1234.5 in a single
            ' month gives "1234.5".
            .txt給与小計6.Text = CDbl(.txt給与1月6.Text) + CDbl(.txt給与2月6.Text) + CDbl(.txt給与3月6.Text) + CDbl(.txt給与4月6.Text) + CDbl(.txt給与5月6.Text) + CDbl(.txt給与6月6.Text) + CDbl(.txt給与7月6.Text) + CDbl(.txt給与8月6.Text) + CDbl(.txt給与9月6.Text) + CDbl(.txt給与10月6.Text) + CDbl(.txt給与11月6.Text) + CDbl(.txt給与12月6.Text)
            ' Each line reads only the twelve cells of its own column. A change in column 7 leaves
            ' the column 6 and column 8 subtotals as they were.
            .txt給与小計7.Text = CDbl(.txt給与1月7.Text) + CDbl(.txt給与2月7.Text) + CDbl(.txt給与3月7.Text) + CDbl(.txt給与4月7.Text) + CDbl(.txt給与5月7.Text) + CDbl(.txt給与6月7.Text) + CDbl(.txt給与7月7.Text) + CDbl(.txt給与8月7.Text) + CDbl(.txt給与9月7.Text) + CDbl(.txt給与10月7.Text) + CDbl(.txt給与11月7.Text) + CDbl(.txt給与12月7.Text)
            ' Each subtotal line has exactly twelve CDbl terms, one per month. A thirteenth
            ' monthly cell would need a new term in each of the thirty subtotal lines and a new
            ' array for the fill.
            .txt給与小計8.Text = CDbl(.txt給与1月8.Text) + CDbl(.txt給与2月8.Text) + CDbl(.txt給与3月8.Text) + CDbl(.txt給与4月8.Text) + CDbl(.txt給与5月8.Text) + CDbl(.txt給与6月8.Text) + CDbl(.txt給与7月8.Text) + CDbl(.txt給与8月8.Text) + CDbl(.txt給与9月8.Text) + CDbl(.txt給与10月8.Text) + CDbl(.txt給与11月8.Text) + CDbl(.txt給与12月8.Text)
            .txt給与小計9.Text = CDbl(.txt給与1月9.Text) + CDbl(.txt給与2月9.Text) + CDbl(.txt給与3月9.Text) + CDbl(.txt給与4月9.Text) + CDbl(.txt給与5月9.Text) + CDbl(.txt給与6月9.Text) + CDbl(.txt給与7月9.Text) + CDbl(.txt給与8月9.Text) + CDbl(.txt給与9月9.Text) + CDbl(.txt給与10月9.Text) + CDbl(.txt給与11月9.Text) + CDbl(.txt給与12月9.Text)
            ' The tenth column's cells are the names ending in 10, such as txt給与1月10. They match
            ' index 9 in sumArray1 and in the other month arrays.
            .txt給与小計10.Text = CDbl(.txt給与1月10.Text) + CDbl(.txt給与2月10.Text) + CDbl(.txt給与3月10.Text) + CDbl(.txt給与4月10.Text) + CDbl(.txt給与5月10.Text) + CDbl(.txt給与6月10.Text) + CDbl(.txt給与7月10.Text) + CDbl(.txt給与8月10.Text) + CDbl(.txt給与9月10.Text) + CDbl(.txt給与10月10.Text) + CDbl(.txt給与11月10.Text) + CDbl(.txt給与12月10.Text)

            ' The social insurance subtotals follow the same twelve-month pattern using the 社会保険
            ' cells. For example, if month 4 of column 2 was blank, it adds 0 after the fill. Each
            ' subtotal overwrites its cell and never reads the old value, so running this sub
            ' again on the same inputs gives the same result.
            .txt給与社会保険小計1.Text = CDbl(.txt給与社会保険1月1.Text) + CDbl(.txt給与社会保険2月1.Text) + CDbl(.txt給与社会保険3月1.Text) + CDbl(.txt給与社会保険4月1.Text) + CDbl(.txt給与社会保険5月1.Text) + CDbl(.txt給与社会保険6月1.Text) + CDbl(.txt給与社会保険7月1.Text) + CDbl(.txt給与社会保険8月1.Text) + CDbl(.txt給与社会保険9月1.Text) + CDbl(.txt給与社会保険10月1.Text) + CDbl(.txt給与社会保険11月1.Text) + CDbl(.txt給与社会保険12月1.Text)
            ' Worked example: column 1 social insurance is 30000 every month, so the subtotal is
            ' 30000 × 12 = 360000.
            .txt給与社会保険小計2.Text = CDbl(.txt給与社会保険1月2.Text) + CDbl(.txt給与社会保険2月2.Text) + CDbl(.txt給与社会保険3月2.Text) + CDbl(.txt給与社会保険4月2.Text) + CDbl(.txt給与社会保険5月2.Text) + CDbl(.txt給与社会保険6月2.Text) + CDbl(.txt給与社会保険7月2.Text) + CDbl(.txt給与社会保険8月2.Text) + CDbl(.txt給与社会保険9月2.Text) + CDbl(.txt給与社会保険10月2.Text) + CDbl(.txt給与社会保険11月2.Text) + CDbl(.txt給与社会保険12月2.Text)
            .txt給与社会保険小計3.Text = CDbl(.txt給与社会保険1月3.Text) + CDbl(.txt給与社会保険2月3.Text) + CDbl(.txt給与社会保険3月3.Text) + CDbl(.txt給与社会保険4月3.Text) + CDbl(.txt給与社会保険5月3.Text) + CDbl(.txt給与社会保険6月3.Text) + CDbl(.txt給与社会保険7月3.Text) + CDbl(.txt給与社会保険8月3.Text) + CDbl(.txt給与社会保険9月3.Text) + CDbl(.txt給与社会保険10月3.Text) + CDbl(.txt給与社会保険11月3.Text) + CDbl(.txt給与社会保険12月3.Text)
            ' Worked example: column 4 holds 28000 for January to August and 29500 for September
            ' to December. The sum is 8 × 28000 + 4 × 29500 = 224000 + 118000 = 342000.
            .txt給与社会保険小計4.Text = CDbl(.txt給与社会保険1月4.Text) + CDbl(.txt給与社会保険2月4.Text) + CDbl(.txt給与社会保険3月4.Text) + CDbl(.txt給与社会保険4月4.Text) + CDbl(.txt給与社会保険5月4.Text) + CDbl(.txt給与社会保険6月4.Text) + CDbl(.txt給与社会保険7月4.Text) + CDbl(.txt給与社会保険8月4.Text) + CDbl(.txt給与社会保険9月4.Text) + CDbl(.txt給与社会保険10月4.Text) + CDbl(.txt給与社会保険11月4.Text) + CDbl(.txt給与社会保険12月4.Text)
            .txt給与社会保険小計5.Text = CDbl(.txt給与社会保険1月5.Text) + CDbl(.txt給与社会保険2月5.Text) + CDbl(.txt給与社会保険3月5.Text) + CDbl(.txt給与社会保険4月5.Text) + CDbl(.txt給与社会保険5月5.Text) + CDbl(.txt給与社会保険6月5.Text) + CDbl(.txt給与社会保険7月5.Text) + CDbl(.txt給与社会保険8月5.Text) + CDbl(.txt給与社会保険9月5.Text) + CDbl(.txt給与社会保険10月5.Text) + CDbl(.txt給与社会保険11月5.Text) + CDbl(.txt給与社会保険12月5.Text)
            .txt給与社会保険小計6.Text = CDbl(.txt給与社会保険1月6.Text) + CDbl(.txt給与社会保険2月6.Text) + CDbl(.txt給与社会保険3月6.Text) + CDbl(.txt給与社会保険4月6.Text) + CDbl(.txt給与社会保険5月6.Text) + CDbl(.txt給与社会保険6月6.Text) + CDbl(.txt給与社会保険7月6.Text) + CDbl(.txt給与社会保険8月6.Text) + CDbl(.txt給与社会保険9月6.Text) + CDbl(.txt給与社会保険10月6.Text) + CDbl(.txt給与社会保険11月6.Text) + CDbl(.txt給与社会保険12月6.Text)
            ' Worked example: a column with 30000 in eleven months and -2000 in the twelfth gives
            ' 330000 − 2000 = 328000. The sign is kept as entered.
            .txt給与社会保険小計7.Text = CDbl(.txt給与社会保険1月7.Text) + CDbl(.txt給与社会保険2月7.Text) + CDbl(.txt給与社会保険3月7.Text) + CDbl(.txt給与社会保険4月7.Text) + CDbl(.txt給与社会保険5月7.Text) + CDbl(.txt給与社会保険6月7.Text) + CDbl(.txt給与社会保険7月7.Text) + CDbl(.txt給与社会保険8月7.Text) + CDbl(.txt給与社会保険9月7.Text) + CDbl(.txt給与社会保険10月7.Text) + CDbl(.txt給与社会保険11月7.Text) + CDbl(.txt給与社会保険12月7.Text)
            .txt給与社会保険小計8.Text = CDbl(.txt給与社会保険1月8.Text) + CDbl(.txt給与社会保険2月8.Text) + CDbl(.txt給与社会保険3月8.Text) + CDbl(.txt給与社会保険4月8.Text) + CDbl(.txt給与社会保険5月8.Text) + CDbl(.txt給与社会保険6月8.Text) + CDbl(.txt給与社会保険7月8.Text) + CDbl(.txt給与社会保険8月8.Text) + CDbl(.txt給与社会保険9月8.Text) + CDbl(.txt給与社会保険10月8.Text) + CDbl(.txt給与社会保険11月8.Text) + CDbl(.txt給与社会保険12月8.Text)
            .txt給与社会保険小計9.Text = CDbl(.txt給与社会保険1月9.Text) + CDbl(.txt給与社会保険2月9.Text) + CDbl(.txt給与社会保険3月9.Text) + CDbl(.txt給与社会保険4月9.Text) + CDbl(.txt給与社会保険5月9.Text) + CDbl(.txt給与社会保険6月9.Text) + CDbl(.txt給与社会保険7月9.Text) + CDbl(.txt給与社会保険8月9.Text) + CDbl(.txt給与社会保険9月9.Text) + CDbl(.txt給与社会保険10月9.Text) + CDbl(.txt給与社会保険11月9.Text) + CDbl(.txt給与社会保険12月9.Text)
            ' This is the last social insurance subtotal. It reads the tenth-column cells from
            ' txt給与社会保険1月10 to txt給与社会保険12月10.
            .txt給与社会保険小計10.Text = CDbl(.txt給与社会保険1月10.Text) + CDbl(.txt給与社会保険2月10.Text) + CDbl(.txt給与社会保険3月10.Text) + CDbl(.txt給与社会保険4月10.Text) + CDbl(.txt給与社会保険5月10.Text) + CDbl(.txt給与社会保険6月10.Text) + CDbl(.txt給与社会保険7月10.Text) + CDbl(.txt給与社会保険8月10.Text) + CDbl(.txt給与社会保険9月10.Text) + CDbl(.txt給与社会保険10月10.Text) + CDbl(.txt給与社会保険11月10.Text) + CDbl(.txt給与社会保険12月10.Text)

            ' The income tax subtotals use the 所得税 cells. The three groups do not depend on each
            ' other, and no subtotal reads another subtotal, so the order of the groups has no
            ' effect on the results.
            .txt給与所得税小計1.Text = CDbl(.txt給与所得税1月1.Text) + CDbl(.txt給与所得税2月1.Text) + CDbl(.txt給与所得税3月1.Text) + CDbl(.txt給与所得税4月1.Text) + CDbl(.txt給与所得税5月1.Text) + CDbl(.txt給与所得税6月1.Text) + CDbl(.txt給与所得税7月1.Text) + CDbl(.txt給与所得税8月1.Text) + CDbl(.txt給与所得税9月1.Text) + CDbl(.txt給与所得税10月1.Text) + CDbl(.txt給与所得税11月1.Text) + CDbl(.txt給与所得税12月1.Text)
            ' Worked example: column 2 income tax is 5000 from January to November and 8000 in
            ' December. The sum is 11 × 5000 + 8000 = 63000.
            .txt給与所得税小計2.Text = CDbl(.txt給与所得税1月2.Text) + CDbl(.txt給与所得税2月2.Text) + CDbl(.txt給与所得税3月2.Text) + CDbl(.txt給与所得税4月2.Text) + CDbl(.txt給与所得税5月2.Text) + CDbl(.txt給与所得税6月2.Text) + CDbl(.txt給与所得税7月2.Text) + CDbl(.txt給与所得税8月2.Text) + CDbl(.txt給与所得税9月2.Text) + CDbl(.txt給与所得税10月2.Text) + CDbl(.txt給与所得税11月2.Text) + CDbl(.txt給与所得税12月2.Text)
            .txt給与所得税小計3.Text = CDbl(.txt給与所得税1月3.Text) + CDbl(.txt給与所得税2月3.Text) + CDbl(.txt給与所得税3月3.Text) + CDbl(.txt給与所得税4月3.Text) + CDbl(.txt給与所得税5月3.Text) + CDbl(.txt給与所得税6月3.Text) + CDbl(.txt給与所得税7月3.Text) + CDbl(.txt給与所得税8月3.Text) + CDbl(.txt給与所得税9月3.Text) + CDbl(.txt給与所得税10月3.Text) + CDbl(.txt給与所得税11月3.Text) + CDbl(.txt給与所得税12月3.Text)
            .txt給与所得税小計4.Text = CDbl(.txt給与所得税1月4.Text) + CDbl(.txt給与所得税2月4.Text) + CDbl(.txt給与所得税3月4.Text) + CDbl(.txt給与所得税4月4.Text) + CDbl(.txt給与所得税5月4.Text) + CDbl(.txt給与所得税6月4.Text) + CDbl(.txt給与所得税7月4.Text) + CDbl(.txt給与所得税8月4.Text) + CDbl(.txt給与所得税9月4.Text) + CDbl(.txt給与所得税10月4.Text) + CDbl(.txt給与所得税11月4.Text) + CDbl(.txt給与所得税12月4.Text)
            ' Worked example: column 5 has tax only in June and July, 4000 each, and "0"
            ' elsewhere. The subtotal is 8000.
            .txt給与所得税小計5.Text = CDbl(.txt給与所得税1月5.Text) + CDbl(.txt給与所得税2月5.Text) + CDbl(.txt給与所得税3月5.Text) + CDbl(.txt給与所得税4月5.Text) + CDbl(.txt給与所得税5月5.Text) + CDbl(.txt給与所得税6月5.Text) + CDbl(.txt給与所得税7月5.Text) + CDbl(.txt給与所得税8月5.Text) + CDbl(.txt給与所得税9月5.Text) + CDbl(.txt給与所得税10月5.Text) + CDbl(.txt給与所得税11月5.Text) + CDbl(.txt給与所得税12月5.Text)
            .txt給与所得税小計6.Text = CDbl(.txt給与所得税1月6.Text) + CDbl(.txt給与所得税2月6.Text) + CDbl(.txt給与所得税3月6.Text) + CDbl(.txt給与所得税4月6.Text) + CDbl(.txt給与所得税5月6.Text) + CDbl(.txt給与所得税6月6.Text) + CDbl(.txt給与所得税7月6.Text) + CDbl(.txt給与所得税8月6.Text) + CDbl(.txt給与所得税9月6.Text) + CDbl(.txt給与所得税10月6.Text) + CDbl(.txt給与所得税11月6.Text) + CDbl(.txt給与所得税12月6.Text)
            .txt給与所得税小計7.Text = CDbl(.txt給与所得税1月7.Text) + CDbl(.txt給与所得税2月7.Text) + CDbl(.txt給与所得税3月7.Text) + CDbl(.txt給与所得税4月7.Text) + CDbl(.txt給与所得税5月7.Text) + CDbl(.txt給与所得税6月7.Text) + CDbl(.txt給与所得税7月7.Text) + CDbl(.txt給与所得税8月7.Text) + CDbl(.txt給与所得税9月7.Text) + CDbl(.txt給与所得税10月7.Text) + CDbl(.txt給与所得税11月7.Text) + CDbl(.txt給与所得税12月7.Text)
            .txt給与所得税小計8.Text = CDbl(.txt給与所得税1月8.Text) + CDbl(.txt給与所得税2月8.Text) + CDbl(.txt給与所得税3月8.Text) + CDbl(.txt給与所得税4月8.Text) + CDbl(.txt給与所得税5月8.Text) + CDbl(.txt給与所得税6月8.Text) + CDbl(.txt給与所得税7月8.Text) + CDbl(.txt給与所得税8月8.Text) + CDbl(.txt給与所得税9月8.Text) + CDbl(.txt給与所得税10月8.Text) + CDbl(.txt給与所得税11月8.Text) + CDbl(.txt給与所得税12月8.Text)
            .txt給与所得税小計9.Text = CDbl(.txt給与所得税1月9.Text) + CDbl(.txt給与所得税2月9.Text) + CDbl(.txt給与所得税3月9.Text) + CDbl(.txt給与所得税4月9.Text) + CDbl(.txt給与所得税5月9.Text) + CDbl(.txt給与所得税6月9.Text) + CDbl(.txt給与所得税7月9.Text) + CDbl(.txt給与所得税8月9.Text) + CDbl(.txt給与所得税9月9.Text) + CDbl(.txt給与所得税10月9.Text) + CDbl(.txt給与所得税11月9.Text) + CDbl(.txt給与所得税12月9.Text)
            ' This is the last subtotal. When the With block ends, all thirty subtotal cells hold
            ' new text and any monthly cell that was blank now shows "0".
            .txt給与所得税小計10.Text = CDbl(.txt給与所得税1月10.Text) + CDbl(.txt給与所得税2月10.Text) + CDbl(.txt給与所得税3月10.Text) + CDbl(.txt給与所得税4月10.Text) + CDbl(.txt給与所得税5月10.Text) + CDbl(.txt給与所得税6月10.Text) + CDbl(.txt給与所得税7月10.Text) + CDbl(.txt給与所得税8月10.Text) + CDbl(.txt給与所得税9月10.Text) + CDbl(.txt給与所得税10月10.Text) + CDbl(.txt給与所得税11月10.Text) + CDbl(.txt給与所得税12月10.Text)
        End With

    End Sub

End Class
