Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the bonus subtotals and the per-employee totals of income, social insurance and
    ''' income tax for all ten rows, then clears zero amounts so that unused rows look empty. Cells
    ''' cleared here are filled with 0 again on the next call, so the method can run repeatedly on
    ''' the same screen.
    ''' </summary>
    Private Sub 合計2()


        ' Each array declared here is filled with references to text boxes already on the form,
        ' since TextBox is a reference type, so setting Text through an element changes the
        ' visible control. The arrays live only for this call and are rebuilt on every run.
        Dim txt給与1月() As TextBox
        Dim txt給与2月() As TextBox
        Dim txt給与3月() As TextBox
        Dim txt給与4月() As TextBox
        Dim txt給与5月() As TextBox
        Dim txt給与6月() As TextBox
        Dim txt給与7月() As TextBox
        Dim txt給与8月() As TextBox
        Dim txt給与9月() As TextBox
        Dim txt給与10月() As TextBox
        Dim txt給与11月() As TextBox
        Dim txt給与12月() As TextBox
        ' The monthly insurance arrays, like the monthly salary ones above, are only filled with 0
        ' when blank and cleared when zero in this method; no sum computed here reads them.
        Dim txt給与社会保険1月() As TextBox
        Dim txt給与社会保険2月() As TextBox
        Dim txt給与社会保険3月() As TextBox
        Dim txt給与社会保険4月() As TextBox
        Dim txt給与社会保険5月() As TextBox
        Dim txt給与社会保険6月() As TextBox
        Dim txt給与社会保険7月() As TextBox
        Dim txt給与社会保険8月() As TextBox
        Dim txt給与社会保険9月() As TextBox
        Dim txt給与社会保険10月() As TextBox
        Dim txt給与社会保険11月() As TextBox
        Dim txt給与社会保険12月() As TextBox
        ' The monthly tax arrays are handled the same way: filled with 0 when blank and later
        ' cleared when zero for a row with no name, but never summed here.
        Dim txt給与所得税1月() As TextBox
        Dim txt給与所得税2月() As TextBox
        Dim txt給与所得税3月() As TextBox
        Dim txt給与所得税4月() As TextBox
        Dim txt給与所得税5月() As TextBox
        Dim txt給与所得税6月() As TextBox
        Dim txt給与所得税7月() As TextBox
        Dim txt給与所得税8月() As TextBox
        Dim txt給与所得税9月() As TextBox
        Dim txt給与所得税10月() As TextBox
        Dim txt給与所得税11月() As TextBox
        Dim txt給与所得税12月() As TextBox
        ' The salary subtotal controls are read by the totals and cleared when zero, but this
        ' method never assigns them a computed value, so their numbers must already be in place
        ' when it runs.
        Dim txt給与小計() As TextBox
        Dim txt給与社会保険小計() As TextBox
        Dim txt給与所得税小計() As TextBox
        ' Four bonus columns, A to D, exist for each kind of amount. These twelve arrays reach the
        ' same controls that are the only inputs to the bonus subtotals.
        Dim txt賞与A月() As TextBox
        Dim txt賞与B月() As TextBox
        Dim txt賞与C月() As TextBox
        Dim txt賞与D月() As TextBox
        Dim txt賞与社会保険A月() As TextBox
        Dim txt賞与社会保険B月() As TextBox
        Dim txt賞与社会保険C月() As TextBox
        Dim txt賞与社会保険D月() As TextBox
        Dim txt賞与所得税A月() As TextBox
        Dim txt賞与所得税B月() As TextBox
        Dim txt賞与所得税C月() As TextBox
        Dim txt賞与所得税D月() As TextBox
        ' The bonus subtotals are outputs of the With block and also inputs to the income totals
        ' computed right after them.
        Dim txt賞与小計() As TextBox
        Dim txt賞与社会保険小計() As TextBox
        Dim txt賞与所得税小計() As TextBox
        ' Each per-employee total combines a salary subtotal with the matching bonus subtotal of
        ' the same row.
        Dim txt所得合計() As TextBox
        Dim txt所得社会保険合計() As TextBox
        Dim txt所得所得税合計() As TextBox
        ' NN drives the salary filling loop, MM the bonus filling loop and 番号 the clearing loop,
        ' and all three cover indices 0 to 9.
        Dim NN As Integer
        Dim MM As Integer
        Dim 番号 As Integer
        ' The name array is filled only after the totals are written, because only the clearing
        ' loop reads the names.
        Dim txt氏名() As TextBox

        ' Shows the wait cursor while the ten rows are recomputed.
        Cursor.Current = Cursors.WaitCursor


        ' Index 0 to 9 maps to the controls suffixed 1 to 10, so index n is row n + 1. Every loop
        ' below runs 0 To 9, so the arrays and the loops must be resized together if rows are
        ' added.
        ReDim txt給与1月(9)
        txt給与1月(0) = txt給与1月1
        txt給与1月(1) = txt給与1月2
        txt給与1月(2) = txt給与1月3
        txt給与1月(3) = txt給与1月4
        txt給与1月(4) = txt給与1月5
        txt給与1月(5) = txt給与1月6
        txt給与1月(6) = txt給与1月7
        txt給与1月(7) = txt給与1月8
        txt給与1月(8) = txt給与1月9
        txt給与1月(9) = txt給与1月10

        ' Each month array must list its controls in row order. The loops use the same index
        ' across all arrays, so that index has to mean the same row in every array.
        ReDim txt給与2月(9)
        txt給与2月(0) = txt給与2月1
        txt給与2月(1) = txt給与2月2
        txt給与2月(2) = txt給与2月3
        txt給与2月(3) = txt給与2月4
        txt給与2月(4) = txt給与2月5
        txt給与2月(5) = txt給与2月6
        txt給与2月(6) = txt給与2月7
        txt給与2月(7) = txt給与2月8
        txt給与2月(8) = txt給与2月9
        txt給与2月(9) = txt給与2月10

        ReDim txt給与3月(9)
        txt給与3月(0) = txt給与3月1
        txt給与3月(1) = txt給与3月2
        txt給与3月(2) = txt給与3月3
        txt給与3月(3) = txt給与3月4
        txt給与3月(4) = txt給与3月5
        txt給与3月(5) = txt給与3月6
        txt給与3月(6) = txt給与3月7
        txt給与3月(7) = txt給与3月8
        txt給与3月(8) = txt給与3月9
        txt給与3月(9) = txt給与3月10

        ReDim txt給与4月(9)
        txt給与4月(0) = txt給与4月1
        txt給与4月(1) = txt給与4月2
        txt給与4月(2) = txt給与4月3
        txt給与4月(3) = txt給与4月4
        txt給与4月(4) = txt給与4月5
        txt給与4月(5) = txt給与4月6
        txt給与4月(6) = txt給与4月7
        txt給与4月(7) = txt給与4月8
        txt給与4月(8) = txt給与4月9
        txt給与4月(9) = txt給与4月10

        ReDim txt給与5月(9)
        txt給与5月(0) = txt給与5月1
        txt給与5月(1) = txt給与5月2
        txt給与5月(2) = txt給与5月3
        txt給与5月(3) = txt給与5月4
        txt給与5月(4) = txt給与5月5
        txt給与5月(5) = txt給与5月6
        txt給与5月(6) = txt給与5月7
        txt給与5月(7) = txt給与5月8
        txt給与5月(8) = txt給与5月9
        txt給与5月(9) = txt給与5月10

        ReDim txt給与6月(9)
        txt給与6月(0) = txt給与6月1
        txt給与6月(1) = txt給与6月2
        txt給与6月(2) = txt給与6月3
        txt給与6月(3) = txt給与6月4
        txt給与6月(4) = txt給与6月5
        txt給与6月(5) = txt給与6月6
        txt給与6月(6) = txt給与6月7
        txt給与6月(7) = txt給与6月8
        txt給与6月(8) = txt給与6月9
        txt給与6月(9) = txt給与6月10

        ReDim txt給与7月(9)
        txt給与7月(0) = txt給与7月1
        txt給与7月(1) = txt給与7月2
        txt給与7月(2) = txt給与7月3
        txt給与7月(3) = txt給与7月4
        txt給与7月(4) = txt給与7月5
        txt給与7月(5) = txt給与7月6
        txt給与7月(6) = txt給与7月7
        txt給与7月(7) = txt給与7月8
        txt給与7月(8) = txt給与7月9
        txt給与7月(9) = txt給与7月10

        ReDim txt給与8月(9)
        txt給与8月(0) = txt給与8月1
        txt給与8月(1) = txt給与8月2
        txt給与8月(2) = txt給与8月3
        txt給与8月(3) = txt給与8月4
        txt給与8月(4) = txt給与8月5
        txt給与8月(5) = txt給与8月6
        txt給与8月(6) = txt給与8月7
        txt給与8月(7) = txt給与8月8
        txt給与8月(8) = txt給与8月9
        txt給与8月(9) = txt給与8月10

        ReDim txt給与9月(9)
        txt給与9月(0) = txt給与9月1
        txt給与9月(1) = txt給与9月2
        txt給与9月(2) = txt給与9月3
        txt給与9月(3) = txt給与9月4
        txt給与9月(4) = txt給与9月5
        txt給与9月(5) = txt給与9月6
        txt給与9月(6) = txt給与9月7
        txt給与9月(7) = txt給与9月8
        txt給与9月(8) = txt給与9月9
        txt給与9月(9) = txt給与9月10

        ReDim txt給与10月(9)
        txt給与10月(0) = txt給与10月1
        txt給与10月(1) = txt給与10月2
        txt給与10月(2) = txt給与10月3
        txt給与10月(3) = txt給与10月4
        txt給与10月(4) = txt給与10月5
        txt給与10月(5) = txt給与10月6
        txt給与10月(6) = txt給与10月7
        txt給与10月(7) = txt給与10月8
        txt給与10月(8) = txt給与10月9
        txt給与10月(9) = txt給与10月10

        ReDim txt給与11月(9)
        txt給与11月(0) = txt給与11月1
        txt給与11月(1) = txt給与11月2
        txt給与11月(2) = txt給与11月3
        txt給与11月(3) = txt給与11月4
        txt給与11月(4) = txt給与11月5
        txt給与11月(5) = txt給与11月6
        txt給与11月(6) = txt給与11月7
        txt給与11月(7) = txt給与11月8
        txt給与11月(8) = txt給与11月9
        txt給与11月(9) = txt給与11月10

        ReDim txt給与12月(9)
        txt給与12月(0) = txt給与12月1
        txt給与12月(1) = txt給与12月2
        txt給与12月(2) = txt給与12月3
        txt給与12月(3) = txt給与12月4
        txt給与12月(4) = txt給与12月5
        txt給与12月(5) = txt給与12月6
        txt給与12月(6) = txt給与12月7
        txt給与12月(7) = txt給与12月8
        txt給与12月(8) = txt給与12月9
        txt給与12月(9) = txt給与12月10

        ' The insurance arrays keep the same row order. Index n of every array must be the same
        ' employee as index n of the name array, since that name decides whether these cells are
        ' cleared.
        ReDim txt給与社会保険1月(9)
        txt給与社会保険1月(0) = txt給与社会保険1月1
        txt給与社会保険1月(1) = txt給与社会保険1月2
        txt給与社会保険1月(2) = txt給与社会保険1月3
        txt給与社会保険1月(3) = txt給与社会保険1月4
        txt給与社会保険1月(4) = txt給与社会保険1月5
        txt給与社会保険1月(5) = txt給与社会保険1月6
        txt給与社会保険1月(6) = txt給与社会保険1月7
        txt給与社会保険1月(7) = txt給与社会保険1月8
        txt給与社会保険1月(8) = txt給与社会保険1月9
        txt給与社会保険1月(9) = txt給与社会保険1月10

        ReDim txt給与社会保険2月(9)
        txt給与社会保険2月(0) = txt給与社会保険2月1
        txt給与社会保険2月(1) = txt給与社会保険2月2
        txt給与社会保険2月(2) = txt給与社会保険2月3
        txt給与社会保険2月(3) = txt給与社会保険2月4
        txt給与社会保険2月(4) = txt給与社会保険2月5
        txt給与社会保険2月(5) = txt給与社会保険2月6
        txt給与社会保険2月(6) = txt給与社会保険2月7
        txt給与社会保険2月(7) = txt給与社会保険2月8
        txt給与社会保険2月(8) = txt給与社会保険2月9
        txt給与社会保険2月(9) = txt給与社会保険2月10

        ReDim txt給与社会保険3月(9)
        txt給与社会保険3月(0) = txt給与社会保険3月1
        txt給与社会保険3月(1) = txt給与社会保険3月2
        txt給与社会保険3月(2) = txt給与社会保険3月3
        txt給与社会保険3月(3) = txt給与社会保険3月4
        txt給与社会保険3月(4) = txt給与社会保険3月5
        txt給与社会保険3月(5) = txt給与社会保険3月6
        txt給与社会保険3月(6) = txt給与社会保険3月7
        txt給与社会保険3月(7) = txt給与社会保険3月8
        txt給与社会保険3月(8) = txt給与社会保険3月9
        txt給与社会保険3月(9) = txt給与社会保険3月10

        ReDim txt給与社会保険4月(9)
        txt給与社会保険4月(0) = txt給与社会保険4月1
        txt給与社会保険4月(1) = txt給与社会保険4月2
        txt給与社会保険4月(2) = txt給与社会保険4月3
        txt給与社会保険4月(3) = txt給与社会保険4月4
        txt給与社会保険4月(4) = txt給与社会保険4月5
        txt給与社会保険4月(5) = txt給与社会保険4月6
        txt給与社会保険4月(6) = txt給与社会保険4月7
        txt給与社会保険4月(7) = txt給与社会保険4月8
        txt給与社会保険4月(8) = txt給与社会保険4月9
        txt給与社会保険4月(9) = txt給与社会保険4月10

        ReDim txt給与社会保険5月(9)
        txt給与社会保険5月(0) = txt給与社会保険5月1
        txt給与社会保険5月(1) = txt給与社会保険5月2
        txt給与社会保険5月(2) = txt給与社会保険5月3
        txt給与社会保険5月(3) = txt給与社会保険5月4
        txt給与社会保険5月(4) = txt給与社会保険5月5
        txt給与社会保険5月(5) = txt給与社会保険5月6
        txt給与社会保険5月(6) = txt給与社会保険5月7
        txt給与社会保険5月(7) = txt給与社会保険5月8
        txt給与社会保険5月(8) = txt給与社会保険5月9
        txt給与社会保険5月(9) = txt給与社会保険5月10

        ReDim txt給与社会保険6月(9)
        txt給与社会保険6月(0) = txt給与社会保険6月1
        txt給与社会保険6月(1) = txt給与社会保険6月2
        txt給与社会保険6月(2) = txt給与社会保険6月3
        txt給与社会保険6月(3) = txt給与社会保険6月4
        txt給与社会保険6月(4) = txt給与社会保険6月5
        txt給与社会保険6月(5) = txt給与社会保険6月6
        txt給与社会保険6月(6) = txt給与社会保険6月7
        txt給与社会保険6月(7) = txt給与社会保険6月8
        txt給与社会保険6月(8) = txt給与社会保険6月9
        txt給与社会保険6月(9) = txt給与社会保険6月10

        ReDim txt給与社会保険7月(9)
        txt給与社会保険7月(0) = txt給与社会保険7月1
        txt給与社会保険7月(1) = txt給与社会保険7月2
        txt給与社会保険7月(2) = txt給与社会保険7月3
        txt給与社会保険7月(3) = txt給与社会保険7月4
        txt給与社会保険7月(4) = txt給与社会保険7月5
        txt給与社会保険7月(5) = txt給与社会保険7月6
        txt給与社会保険7月(6) = txt給与社会保険7月7
        txt給与社会保険7月(7) = txt給与社会保険7月8
        txt給与社会保険7月(8) = txt給与社会保険7月9
        txt給与社会保険7月(9) = txt給与社会保険7月10

        ReDim txt給与社会保険8月(9)
        txt給与社会保険8月(0) = txt給与社会保険8月1
        txt給与社会保険8月(1) = txt給与社会保険8月2
        txt給与社会保険8月(2) = txt給与社会保険8月3
        txt給与社会保険8月(3) = txt給与社会保険8月4
        txt給与社会保険8月(4) = txt給与社会保険8月5
        txt給与社会保険8月(5) = txt給与社会保険8月6
        txt給与社会保険8月(6) = txt給与社会保険8月7
        txt給与社会保険8月(7) = txt給与社会保険8月8
        txt給与社会保険8月(8) = txt給与社会保険8月9
        txt給与社会保険8月(9) = txt給与社会保険8月10

        ReDim txt給与社会保険9月(9)
        txt給与社会保険9月(0) = txt給与社会保険9月1
        txt給与社会保険9月(1) = txt給与社会保険9月2
        txt給与社会保険9月(2) = txt給与社会保険9月3
        txt給与社会保険9月(3) = txt給与社会保険9月4
        txt給与社会保険9月(4) = txt給与社会保険9月5
        txt給与社会保険9月(5) = txt給与社会保険9月6
        txt給与社会保険9月(6) = txt給与社会保険9月7
        txt給与社会保険9月(7) = txt給与社会保険9月8
        txt給与社会保険9月(8) = txt給与社会保険9月9
        txt給与社会保険9月(9) = txt給与社会保険9月10

        ReDim txt給与社会保険10月(9)
        txt給与社会保険10月(0) = txt給与社会保険10月1
        txt給与社会保険10月(1) = txt給与社会保険10月2
        txt給与社会保険10月(2) = txt給与社会保険10月3
        txt給与社会保険10月(3) = txt給与社会保険10月4
        txt給与社会保険10月(4) = txt給与社会保険10月5
        txt給与社会保険10月(5) = txt給与社会保険10月6
        txt給与社会保険10月(6) = txt給与社会保険10月7
        txt給与社会保険10月(7) = txt給与社会保険10月8
        txt給与社会保険10月(8) = txt給与社会保険10月9
        txt給与社会保険10月(9) = txt給与社会保険10月10

        ReDim txt給与社会保険11月(9)
        txt給与社会保険11月(0) = txt給与社会保険11月1
        txt給与社会保険11月(1) = txt給与社会保険11月2
        txt給与社会保険11月(2) = txt給与社会保険11月3
        txt給与社会保険11月(3) = txt給与社会保険11月4
        txt給与社会保険11月(4) = txt給与社会保険11月5
        txt給与社会保険11月(5) = txt給与社会保険11月6
        txt給与社会保険11月(6) = txt給与社会保険11月7
        txt給与社会保険11月(7) = txt給与社会保険11月8
        txt給与社会保険11月(8) = txt給与社会保険11月9
        txt給与社会保険11月(9) = txt給与社会保険11月10

        ReDim txt給与社会保険12月(9)
        txt給与社会保険12月(0) = txt給与社会保険12月1
        txt給与社会保険12月(1) = txt給与社会保険12月2
        txt給与社会保険12月(2) = txt給与社会保険12月3
        txt給与社会保険12月(3) = txt給与社会保険12月4
        txt給与社会保険12月(4) = txt給与社会保険12月5
        txt給与社会保険12月(5) = txt給与社会保険12月6
        txt給与社会保険12月(6) = txt給与社会保険12月7
        txt給与社会保険12月(7) = txt給与社会保険12月8
        txt給与社会保険12月(8) = txt給与社会保険12月9
        txt給与社会保険12月(9) = txt給与社会保険12月10

        ' The tax arrays follow the same ten-row layout and the same name-based clearing as the
        ' salary and insurance months.
        ReDim txt給与所得税1月(9)
        txt給与所得税1月(0) = txt給与所得税1月1
        txt給与所得税1月(1) = txt給与所得税1月2
        txt給与所得税1月(2) = txt給与所得税1月3
        txt給与所得税1月(3) = txt給与所得税1月4
        txt給与所得税1月(4) = txt給与所得税1月5
        txt給与所得税1月(5) = txt給与所得税1月6
        txt給与所得税1月(6) = txt給与所得税1月7
        txt給与所得税1月(7) = txt給与所得税1月8
        txt給与所得税1月(8) = txt給与所得税1月9
        txt給与所得税1月(9) = txt給与所得税1月10

        ReDim txt給与所得税2月(9)
        txt給与所得税2月(0) = txt給与所得税2月1
        txt給与所得税2月(1) = txt給与所得税2月2
        txt給与所得税2月(2) = txt給与所得税2月3
        txt給与所得税2月(3) = txt給与所得税2月4
        txt給与所得税2月(4) = txt給与所得税2月5
        txt給与所得税2月(5) = txt給与所得税2月6
        txt給与所得税2月(6) = txt給与所得税2月7
        txt給与所得税2月(7) = txt給与所得税2月8
        txt給与所得税2月(8) = txt給与所得税2月9
        txt給与所得税2月(9) = txt給与所得税2月10

        ReDim txt給与所得税3月(9)
        txt給与所得税3月(0) = txt給与所得税3月1
        txt給与所得税3月(1) = txt給与所得税3月2
        txt給与所得税3月(2) = txt給与所得税3月3
        txt給与所得税3月(3) = txt給与所得税3月4
        txt給与所得税3月(4) = txt給与所得税3月5
        txt給与所得税3月(5) = txt給与所得税3月6
        txt給与所得税3月(6) = txt給与所得税3月7
        txt給与所得税3月(7) = txt給与所得税3月8
        txt給与所得税3月(8) = txt給与所得税3月9
        txt給与所得税3月(9) = txt給与所得税3月10

        ReDim txt給与所得税4月(9)
        txt給与所得税4月(0) = txt給与所得税4月1
        txt給与所得税4月(1) = txt給与所得税4月2
        txt給与所得税4月(2) = txt給与所得税4月3
        txt給与所得税4月(3) = txt給与所得税4月4
        txt給与所得税4月(4) = txt給与所得税4月5
        txt給与所得税4月(5) = txt給与所得税4月6
        txt給与所得税4月(6) = txt給与所得税4月7
        txt給与所得税4月(7) = txt給与所得税4月8
        txt給与所得税4月(8) = txt給与所得税4月9
        txt給与所得税4月(9) = txt給与所得税4月10

        ReDim txt給与所得税5月(9)
        txt給与所得税5月(0) = txt給与所得税5月1
        txt給与所得税5月(1) = txt給与所得税5月2
        txt給与所得税5月(2) = txt給与所得税5月3
        txt給与所得税5月(3) = txt給与所得税5月4
        txt給与所得税5月(4) = txt給与所得税5月5
        txt給与所得税5月(5) = txt給与所得税5月6
        txt給与所得税5月(6) = txt給与所得税5月7
        txt給与所得税5月(7) = txt給与所得税5月8
        txt給与所得税5月(8) = txt給与所得税5月9
        txt給与所得税5月(9) = txt給与所得税5月10

        ReDim txt給与所得税6月(9)
        txt給与所得税6月(0) = txt給与所得税6月1
        txt給与所得税6月(1) = txt給与所得税6月2
        txt給与所得税6月(2) = txt給与所得税6月3
        txt給与所得税6月(3) = txt給与所得税6月4
        txt給与所得税6月(4) = txt給与所得税6月5
        txt給与所得税6月(5) = txt給与所得税6月6
        txt給与所得税6月(6) = txt給与所得税6月7
        txt給与所得税6月(7) = txt給与所得税6月8
        txt給与所得税6月(8) = txt給与所得税6月9
        txt給与所得税6月(9) = txt給与所得税6月10

        ReDim txt給与所得税7月(9)
        txt給与所得税7月(0) = txt給与所得税7月1
        txt給与所得税7月(1) = txt給与所得税7月2
        txt給与所得税7月(2) = txt給与所得税7月3
        txt給与所得税7月(3) = txt給与所得税7月4
        txt給与所得税7月(4) = txt給与所得税7月5
        txt給与所得税7月(5) = txt給与所得税7月6
        txt給与所得税7月(6) = txt給与所得税7月7
        txt給与所得税7月(7) = txt給与所得税7月8
        txt給与所得税7月(8) = txt給与所得税7月9
        txt給与所得税7月(9) = txt給与所得税7月10

        ReDim txt給与所得税8月(9)
        txt給与所得税8月(0) = txt給与所得税8月1
        txt給与所得税8月(1) = txt給与所得税8月2
        txt給与所得税8月(2) = txt給与所得税8月3
        txt給与所得税8月(3) = txt給与所得税8月4
        txt給与所得税8月(4) = txt給与所得税8月5
        txt給与所得税8月(5) = txt給与所得税8月6
        txt給与所得税8月(6) = txt給与所得税8月7
        txt給与所得税8月(7) = txt給与所得税8月8
        txt給与所得税8月(8) = txt給与所得税8月9
        txt給与所得税8月(9) = txt給与所得税8月10

        ReDim txt給与所得税9月(9)
        txt給与所得税9月(0) = txt給与所得税9月1
        txt給与所得税9月(1) = txt給与所得税9月2
        txt給与所得税9月(2) = txt給与所得税9月3
        txt給与所得税9月(3) = txt給与所得税9月4
        txt給与所得税9月(4) = txt給与所得税9月5
        txt給与所得税9月(5) = txt給与所得税9月6
        txt給与所得税9月(6) = txt給与所得税9月7
        txt給与所得税9月(7) = txt給与所得税9月8
        txt給与所得税9月(8) = txt給与所得税9月9
        txt給与所得税9月(9) = txt給与所得税9月10

        ReDim txt給与所得税10月(9)
        txt給与所得税10月(0) = txt給与所得税10月1
        txt給与所得税10月(1) = txt給与所得税10月2
        txt給与所得税10月(2) = txt給与所得税10月3
        txt給与所得税10月(3) = txt給与所得税10月4
        txt給与所得税10月(4) = txt給与所得税10月5
        txt給与所得税10月(5) = txt給与所得税10月6
        txt給与所得税10月(6) = txt給与所得税10月7
        txt給与所得税10月(7) = txt給与所得税10月8
        txt給与所得税10月(8) = txt給与所得税10月9
        txt給与所得税10月(9) = txt給与所得税10月10

        ReDim txt給与所得税11月(9)
        txt給与所得税11月(0) = txt給与所得税11月1
        txt給与所得税11月(1) = txt給与所得税11月2
        txt給与所得税11月(2) = txt給与所得税11月3
        txt給与所得税11月(3) = txt給与所得税11月4
        txt給与所得税11月(4) = txt給与所得税11月5
        txt給与所得税11月(5) = txt給与所得税11月6
        txt給与所得税11月(6) = txt給与所得税11月7
        txt給与所得税11月(7) = txt給与所得税11月8
        txt給与所得税11月(8) = txt給与所得税11月9
        txt給与所得税11月(9) = txt給与所得税11月10

        ' December closes the monthly salary arrays. The twelve month arrays together cover 120
        ' controls, and the first loop reaches all of them through one shared index.
        ReDim txt給与所得税12月(9)
        txt給与所得税12月(0) = txt給与所得税12月1
        txt給与所得税12月(1) = txt給与所得税12月2
        txt給与所得税12月(2) = txt給与所得税12月3
        txt給与所得税12月(3) = txt給与所得税12月4
        txt給与所得税12月(4) = txt給与所得税12月5
        txt給与所得税12月(5) = txt給与所得税12月6
        txt給与所得税12月(6) = txt給与所得税12月7
        txt給与所得税12月(7) = txt給与所得税12月8
        txt給与所得税12月(8) = txt給与所得税12月9
        txt給与所得税12月(9) = txt給与所得税12月10

        ' The salary subtotal controls are collected only so that the clearing loop can blank a
        ' zero subtotal for a row with no name. The With block reads these controls by name, not
        ' through this array.
        ReDim txt給与小計(9)
        txt給与小計(0) = txt給与小計1
        txt給与小計(1) = txt給与小計2
        txt給与小計(2) = txt給与小計3
        txt給与小計(3) = txt給与小計4
        txt給与小計(4) = txt給与小計5
        txt給与小計(5) = txt給与小計6
        txt給与小計(6) = txt給与小計7
        txt給与小計(7) = txt給与小計8
        txt給与小計(8) = txt給与小計9
        txt給与小計(9) = txt給与小計10

        ReDim txt給与社会保険小計(9)
        txt給与社会保険小計(0) = txt給与社会保険小計1
        txt給与社会保険小計(1) = txt給与社会保険小計2
        txt給与社会保険小計(2) = txt給与社会保険小計3
        txt給与社会保険小計(3) = txt給与社会保険小計4
        txt給与社会保険小計(4) = txt給与社会保険小計5
        txt給与社会保険小計(5) = txt給与社会保険小計6
        txt給与社会保険小計(6) = txt給与社会保険小計7
        txt給与社会保険小計(7) = txt給与社会保険小計8
        txt給与社会保険小計(8) = txt給与社会保険小計9
        txt給与社会保険小計(9) = txt給与社会保険小計10

        ReDim txt給与所得税小計(9)
        txt給与所得税小計(0) = txt給与所得税小計1
        txt給与所得税小計(1) = txt給与所得税小計2
        txt給与所得税小計(2) = txt給与所得税小計3
        txt給与所得税小計(3) = txt給与所得税小計4
        txt給与所得税小計(4) = txt給与所得税小計5
        txt給与所得税小計(5) = txt給与所得税小計6
        txt給与所得税小計(6) = txt給与所得税小計7
        txt給与所得税小計(7) = txt給与所得税小計8
        txt給与所得税小計(8) = txt給与所得税小計9
        txt給与所得税小計(9) = txt給与所得税小計10

        ' The bonus arrays are used by the second filling loop and by the clearing loop. The With
        ' block reaches the same controls by name.
        ReDim txt賞与A月(9)
        txt賞与A月(0) = txt賞与A月1
        txt賞与A月(1) = txt賞与A月2
        txt賞与A月(2) = txt賞与A月3
        txt賞与A月(3) = txt賞与A月4
        txt賞与A月(4) = txt賞与A月5
        txt賞与A月(5) = txt賞与A月6
        txt賞与A月(6) = txt賞与A月7
        txt賞与A月(7) = txt賞与A月8
        txt賞与A月(8) = txt賞与A月9
        txt賞与A月(9) = txt賞与A月10

        ReDim txt賞与B月(9)
        txt賞与B月(0) = txt賞与B月1
        txt賞与B月(1) = txt賞与B月2
        txt賞与B月(2) = txt賞与B月3
        txt賞与B月(3) = txt賞与B月4
        txt賞与B月(4) = txt賞与B月5
        txt賞与B月(5) = txt賞与B月6
        txt賞与B月(6) = txt賞与B月7
        txt賞与B月(7) = txt賞与B月8
        txt賞与B月(8) = txt賞与B月9
        txt賞与B月(9) = txt賞与B月10

        ReDim txt賞与C月(9)
        txt賞与C月(0) = txt賞与C月1
        txt賞与C月(1) = txt賞与C月2
        txt賞与C月(2) = txt賞与C月3
        txt賞与C月(3) = txt賞与C月4
        txt賞与C月(4) = txt賞与C月5
        txt賞与C月(5) = txt賞与C月6
        txt賞与C月(6) = txt賞与C月7
        txt賞与C月(7) = txt賞与C月8
        txt賞与C月(8) = txt賞与C月9
        txt賞与C月(9) = txt賞与C月10

        ReDim txt賞与D月(9)
        txt賞与D月(0) = txt賞与D月1
        txt賞与D月(1) = txt賞与D月2
        txt賞与D月(2) = txt賞与D月3
        txt賞与D月(3) = txt賞与D月4
        txt賞与D月(4) = txt賞与D月5
        txt賞与D月(5) = txt賞与D月6
        txt賞与D月(6) = txt賞与D月7
        txt賞与D月(7) = txt賞与D月8
        txt賞与D月(8) = txt賞与D月9
        txt賞与D月(9) = txt賞与D月10

        ReDim txt賞与社会保険A月(9)
        txt賞与社会保険A月(0) = txt賞与社会保険A月1
        txt賞与社会保険A月(1) = txt賞与社会保険A月2
        txt賞与社会保険A月(2) = txt賞与社会保険A月3
        txt賞与社会保険A月(3) = txt賞与社会保険A月4
        txt賞与社会保険A月(4) = txt賞与社会保険A月5
        txt賞与社会保険A月(5) = txt賞与社会保険A月6
        txt賞与社会保険A月(6) = txt賞与社会保険A月7
        txt賞与社会保険A月(7) = txt賞与社会保険A月8
        txt賞与社会保険A月(8) = txt賞与社会保険A月9
        txt賞与社会保険A月(9) = txt賞与社会保険A月10

        ReDim txt賞与社会保険B月(9)
        txt賞与社会保険B月(0) = txt賞与社会保険B月1
        txt賞与社会保険B月(1) = txt賞与社会保険B月2
        txt賞与社会保険B月(2) = txt賞与社会保険B月3
        txt賞与社会保険B月(3) = txt賞与社会保険B月4
        txt賞与社会保険B月(4) = txt賞与社会保険B月5
        txt賞与社会保険B月(5) = txt賞与社会保険B月6
        txt賞与社会保険B月(6) = txt賞与社会保険B月7
        txt賞与社会保険B月(7) = txt賞与社会保険B月8
        txt賞与社会保険B月(8) = txt賞与社会保険B月9
        txt賞与社会保険B月(9) = txt賞与社会保険B月10

        ReDim txt賞与社会保険C月(9)
        txt賞与社会保険C月(0) = txt賞与社会保険C月1
        txt賞与社会保険C月(1) = txt賞与社会保険C月2
        txt賞与社会保険C月(2) = txt賞与社会保険C月3
        txt賞与社会保険C月(3) = txt賞与社会保険C月4
        txt賞与社会保険C月(4) = txt賞与社会保険C月5
        txt賞与社会保険C月(5) = txt賞与社会保険C月6
        txt賞与社会保険C月(6) = txt賞与社会保険C月7
        txt賞与社会保険C月(7) = txt賞与社会保険C月8
        txt賞与社会保険C月(8) = txt賞与社会保険C月9
        txt賞与社会保険C月(9) = txt賞与社会保険C月10

        ReDim txt賞与社会保険D月(9)
        txt賞与社会保険D月(0) = txt賞与社会保険D月1
        txt賞与社会保険D月(1) = txt賞与社会保険D月2
        txt賞与社会保険D月(2) = txt賞与社会保険D月3
        txt賞与社会保険D月(3) = txt賞与社会保険D月4
        txt賞与社会保険D月(4) = txt賞与社会保険D月5
        txt賞与社会保険D月(5) = txt賞与社会保険D月6
        txt賞与社会保険D月(6) = txt賞与社会保険D月7
        txt賞与社会保険D月(7) = txt賞与社会保険D月8
        txt賞与社会保険D月(8) = txt賞与社会保険D月9
        txt賞与社会保険D月(9) = txt賞与社会保険D月10

        ReDim txt賞与所得税A月(9)
        txt賞与所得税A月(0) = txt賞与所得税A月1
        txt賞与所得税A月(1) = txt賞与所得税A月2
        txt賞与所得税A月(2) = txt賞与所得税A月3
        txt賞与所得税A月(3) = txt賞与所得税A月4
        txt賞与所得税A月(4) = txt賞与所得税A月5
        txt賞与所得税A月(5) = txt賞与所得税A月6
        txt賞与所得税A月(6) = txt賞与所得税A月7
        txt賞与所得税A月(7) = txt賞与所得税A月8
        txt賞与所得税A月(8) = txt賞与所得税A月9
        txt賞与所得税A月(9) = txt賞与所得税A月10

        ReDim txt賞与所得税B月(9)
        txt賞与所得税B月(0) = txt賞与所得税B月1
        txt賞与所得税B月(1) = txt賞与所得税B月2
        txt賞与所得税B月(2) = txt賞与所得税B月3
        txt賞与所得税B月(3) = txt賞与所得税B月4
        txt賞与所得税B月(4) = txt賞与所得税B月5
        txt賞与所得税B月(5) = txt賞与所得税B月6
        txt賞与所得税B月(6) = txt賞与所得税B月7
        txt賞与所得税B月(7) = txt賞与所得税B月8
        txt賞与所得税B月(8) = txt賞与所得税B月9
        txt賞与所得税B月(9) = txt賞与所得税B月10

        ReDim txt賞与所得税C月(9)
        txt賞与所得税C月(0) = txt賞与所得税C月1
        txt賞与所得税C月(1) = txt賞与所得税C月2
        txt賞与所得税C月(2) = txt賞与所得税C月3
        txt賞与所得税C月(3) = txt賞与所得税C月4
        txt賞与所得税C月(4) = txt賞与所得税C月5
        txt賞与所得税C月(5) = txt賞与所得税C月6
        txt賞与所得税C月(6) = txt賞与所得税C月7
        txt賞与所得税C月(7) = txt賞与所得税C月8
        txt賞与所得税C月(8) = txt賞与所得税C月9
        txt賞与所得税C月(9) = txt賞与所得税C月10

        ' D is the last bonus column. Each subtotal adds exactly A, B, C and D, so a fifth column
        ' would need new arrays, a new filling line and a new term in each of the thirty subtotal
        ' sums.
        ReDim txt賞与所得税D月(9)
        txt賞与所得税D月(0) = txt賞与所得税D月1
        txt賞与所得税D月(1) = txt賞与所得税D月2
        txt賞与所得税D月(2) = txt賞与所得税D月3
        txt賞与所得税D月(3) = txt賞与所得税D月4
        txt賞与所得税D月(4) = txt賞与所得税D月5
        txt賞与所得税D月(5) = txt賞与所得税D月6
        txt賞与所得税D月(6) = txt賞与所得税D月7
        txt賞与所得税D月(7) = txt賞与所得税D月8
        txt賞与所得税D月(8) = txt賞与所得税D月9
        txt賞与所得税D月(9) = txt賞与所得税D月10

        ' The bonus subtotal arrays let the clearing loop blank a subtotal that came out as 0,
        ' such as a row whose four bonus columns were all blank.
        ReDim txt賞与小計(9)
        txt賞与小計(0) = txt賞与小計1
        txt賞与小計(1) = txt賞与小計2
        txt賞与小計(2) = txt賞与小計3
        txt賞与小計(3) = txt賞与小計4
        txt賞与小計(4) = txt賞与小計5
        txt賞与小計(5) = txt賞与小計6
        txt賞与小計(6) = txt賞与小計7
        txt賞与小計(7) = txt賞与小計8
        txt賞与小計(8) = txt賞与小計9
        txt賞与小計(9) = txt賞与小計10

        ReDim txt賞与社会保険小計(9)
        txt賞与社会保険小計(0) = txt賞与社会保険小計1
        txt賞与社会保険小計(1) = txt賞与社会保険小計2
        txt賞与社会保険小計(2) = txt賞与社会保険小計3
        txt賞与社会保険小計(3) = txt賞与社会保険小計4
        txt賞与社会保険小計(4) = txt賞与社会保険小計5
        txt賞与社会保険小計(5) = txt賞与社会保険小計6
        txt賞与社会保険小計(6) = txt賞与社会保険小計7
        txt賞与社会保険小計(7) = txt賞与社会保険小計8
        txt賞与社会保険小計(8) = txt賞与社会保険小計9
        txt賞与社会保険小計(9) = txt賞与社会保険小計10

        ReDim txt賞与所得税小計(9)
        txt賞与所得税小計(0) = txt賞与所得税小計1
        txt賞与所得税小計(1) = txt賞与所得税小計2
        txt賞与所得税小計(2) = txt賞与所得税小計3
        txt賞与所得税小計(3) = txt賞与所得税小計4
        txt賞与所得税小計(4) = txt賞与所得税小計5
        txt賞与所得税小計(5) = txt賞与所得税小計6
        txt賞与所得税小計(6) = txt賞与所得税小計7
        txt賞与所得税小計(7) = txt賞与所得税小計8
        txt賞与所得税小計(8) = txt賞与所得税小計9
        txt賞与所得税小計(9) = txt賞与所得税小計10

        ' Only the clearing loop uses the total arrays. The totals themselves are written by
        ' control name in the With block.
        ReDim txt所得合計(9)
        txt所得合計(0) = txt所得合計1
        txt所得合計(1) = txt所得合計2
        txt所得合計(2) = txt所得合計3
        txt所得合計(3) = txt所得合計4
        txt所得合計(4) = txt所得合計5
        txt所得合計(5) = txt所得合計6
        txt所得合計(6) = txt所得合計7
        txt所得合計(7) = txt所得合計8
        txt所得合計(8) = txt所得合計9
        txt所得合計(9) = txt所得合計10

        ReDim txt所得社会保険合計(9)
        txt所得社会保険合計(0) = txt所得社会保険合計1
        txt所得社会保険合計(1) = txt所得社会保険合計2
        txt所得社会保険合計(2) = txt所得社会保険合計3
        txt所得社会保険合計(3) = txt所得社会保険合計4
        txt所得社会保険合計(4) = txt所得社会保険合計5
        txt所得社会保険合計(5) = txt所得社会保険合計6
        txt所得社会保険合計(6) = txt所得社会保険合計7
        txt所得社会保険合計(7) = txt所得社会保険合計8
        txt所得社会保険合計(8) = txt所得社会保険合計9
        txt所得社会保険合計(9) = txt所得社会保険合計10

        ' The tax total array is read only through Val, in the last step of the clearing loop.
        ReDim txt所得所得税合計(9)
        txt所得所得税合計(0) = txt所得所得税合計1
        txt所得所得税合計(1) = txt所得所得税合計2
        txt所得所得税合計(2) = txt所得所得税合計3
        txt所得所得税合計(3) = txt所得所得税合計4
        txt所得所得税合計(4) = txt所得所得税合計5
        txt所得所得税合計(5) = txt所得所得税合計6
        txt所得所得税合計(6) = txt所得所得税合計7
        txt所得所得税合計(7) = txt所得所得税合計8
        txt所得所得税合計(8) = txt所得所得税合計9
        txt所得所得税合計(9) = txt所得所得税合計10

        ' Blank amounts become "0" before any arithmetic, because CDbl and the comparisons with 0
        ' further down throw on an empty string. Assigning the integer 0 to Text relies on
        ' implicit conversion to "0". Only the monthly salary, insurance and tax cells are filled
        ' here; the salary subtotals are left as they are.
        For NN = 0 To 9
            ' Only an exactly empty string is replaced. A box holding spaces or other text keeps
            ' it, and that text reaches the comparison with 0 in the clearing loop unchanged when
            ' the row has no name.
            If txt給与1月(NN).Text = "" Then txt給与1月(NN).Text = 0
            If txt給与2月(NN).Text = "" Then txt給与2月(NN).Text = 0
            If txt給与3月(NN).Text = "" Then txt給与3月(NN).Text = 0
            If txt給与4月(NN).Text = "" Then txt給与4月(NN).Text = 0
            If txt給与5月(NN).Text = "" Then txt給与5月(NN).Text = 0
            If txt給与6月(NN).Text = "" Then txt給与6月(NN).Text = 0
            If txt給与7月(NN).Text = "" Then txt給与7月(NN).Text = 0
            If txt給与8月(NN).Text = "" Then txt給与8月(NN).Text = 0
            If txt給与9月(NN).Text = "" Then txt給与9月(NN).Text = 0
            If txt給与10月(NN).Text = "" Then txt給与10月(NN).Text = 0
            If txt給与11月(NN).Text = "" Then txt給与11月(NN).Text = 0
            If txt給与12月(NN).Text = "" Then txt給与12月(NN).Text = 0
            ' The insurance months get the same treatment, so the clearing loop never compares an
            ' empty insurance cell with 0.
            If txt給与社会保険1月(NN).Text = "" Then txt給与社会保険1月(NN).Text = 0
            If txt給与社会保険2月(NN).Text = "" Then txt給与社会保険2月(NN).Text = 0
            If txt給与社会保険3月(NN).Text = "" Then txt給与社会保険3月(NN).Text = 0
            If txt給与社会保険4月(NN).Text = "" Then txt給与社会保険4月(NN).Text = 0
            If txt給与社会保険5月(NN).Text = "" Then txt給与社会保険5月(NN).Text = 0
            If txt給与社会保険6月(NN).Text = "" Then txt給与社会保険6月(NN).Text = 0
            If txt給与社会保険7月(NN).Text = "" Then txt給与社会保険7月(NN).Text = 0
            If txt給与社会保険8月(NN).Text = "" Then txt給与社会保険8月(NN).Text = 0
            If txt給与社会保険9月(NN).Text = "" Then txt給与社会保険9月(NN).Text = 0
            If txt給与社会保険10月(NN).Text = "" Then txt給与社会保険10月(NN).Text = 0
            If txt給与社会保険11月(NN).Text = "" Then txt給与社会保険11月(NN).Text = 0
            If txt給与社会保険12月(NN).Text = "" Then txt給与社会保険12月(NN).Text = 0
            ' The tax months are filled likewise. After this loop, none of the monthly salary,
            ' insurance or tax cells in any of the ten rows is empty.
            If txt給与所得税1月(NN).Text = "" Then txt給与所得税1月(NN).Text = 0
            If txt給与所得税2月(NN).Text = "" Then txt給与所得税2月(NN).Text = 0
            If txt給与所得税3月(NN).Text = "" Then txt給与所得税3月(NN).Text = 0
            If txt給与所得税4月(NN).Text = "" Then txt給与所得税4月(NN).Text = 0
            If txt給与所得税5月(NN).Text = "" Then txt給与所得税5月(NN).Text = 0
            If txt給与所得税6月(NN).Text = "" Then txt給与所得税6月(NN).Text = 0
            If txt給与所得税7月(NN).Text = "" Then txt給与所得税7月(NN).Text = 0
            If txt給与所得税8月(NN).Text = "" Then txt給与所得税8月(NN).Text = 0
            If txt給与所得税9月(NN).Text = "" Then txt給与所得税9月(NN).Text = 0
            If txt給与所得税10月(NN).Text = "" Then txt給与所得税10月(NN).Text = 0
            If txt給与所得税11月(NN).Text = "" Then txt給与所得税11月(NN).Text = 0
            If txt給与所得税12月(NN).Text = "" Then txt給与所得税12月(NN).Text = 0
        Next

        ' The same filling runs for the bonus columns and their subtotals, which feed the sums in
        ' the With block.
        For MM = 0 To 9
            ' For example, a row with only A set to 500000 gets "0" in B, C and D, and the
            ' subtotal then adds them to 500000.
            If txt賞与A月(MM).Text = "" Then txt賞与A月(MM).Text = 0
            If txt賞与B月(MM).Text = "" Then txt賞与B月(MM).Text = 0
            If txt賞与C月(MM).Text = "" Then txt賞与C月(MM).Text = 0
            If txt賞与D月(MM).Text = "" Then txt賞与D月(MM).Text = 0
            If txt賞与社会保険A月(MM).Text = "" Then txt賞与社会保険A月(MM).Text = 0
            If txt賞与社会保険B月(MM).Text = "" Then txt賞与社会保険B月(MM).Text = 0
            If txt賞与社会保険C月(MM).Text = "" Then txt賞与社会保険C月(MM).Text = 0
            If txt賞与社会保険D月(MM).Text = "" Then txt賞与社会保険D月(MM).Text = 0
            If txt賞与所得税A月(MM).Text = "" Then txt賞与所得税A月(MM).Text = 0
            If txt賞与所得税B月(MM).Text = "" Then txt賞与所得税B月(MM).Text = 0
            If txt賞与所得税C月(MM).Text = "" Then txt賞与所得税C月(MM).Text = 0
            ' After this line, all twelve bonus input cells of the row are non-empty, so the
            ' subtotal sums below can read them.
            If txt賞与所得税D月(MM).Text = "" Then txt賞与所得税D月(MM).Text = 0
            ' These subtotals are overwritten in the With block below; filling them here only
            ' keeps the cells non-empty.
            If txt賞与小計(MM).Text = "" Then txt賞与小計(MM).Text = 0
            If txt賞与社会保険小計(MM).Text = "" Then txt賞与社会保険小計(MM).Text = 0
            If txt賞与所得税小計(MM).Text = "" Then txt賞与所得税小計(MM).Text = 0
        Next
        ' Rows are written here by control name, not through the arrays. Adding a row means adding
        ' a line to each of these six groups as well as to the arrays and the loop bounds.
        With Me
            ' Each bonus subtotal is the sum of the four bonus columns A to D for one row. Blanks
            ' were turned into 0 above, so CDbl only meets numeric text here. Example: A = 300000
            ' with B, C and D blank gives 300000 + 0 + 0 + 0 = "300000". The Double result becomes
            ' Text through implicit conversion using the current culture.
            .txt賞与小計1.Text = CDbl(.txt賞与A月1.Text) + CDbl(.txt賞与B月1.Text) + CDbl(.txt賞与C月1.Text) + CDbl(.txt賞与D月1.Text)
            .txt賞与小計2.Text = CDbl(.txt賞与A月2.Text) + CDbl(.txt賞与B月2.Text) + CDbl(.txt賞与C月2.Text) + CDbl(.txt賞与D月2.Text)
            ' Rows 2 to 10 repeat the same sum. Each line must name controls of one row only,
            ' because a mixed suffix would add another employee's bonus.
            .txt賞与小計3.Text = CDbl(.txt賞与A月3.Text) + CDbl(.txt賞与B月3.Text) + CDbl(.txt賞与C月3.Text) + CDbl(.txt賞与D月3.Text)
            .txt賞与小計4.Text = CDbl(.txt賞与A月4.Text) + CDbl(.txt賞与B月4.Text) + CDbl(.txt賞与C月4.Text) + CDbl(.txt賞与D月4.Text)
            .txt賞与小計5.Text = CDbl(.txt賞与A月5.Text) + CDbl(.txt賞与B月5.Text) + CDbl(.txt賞与C月5.Text) + CDbl(.txt賞与D月5.Text)
            .txt賞与小計6.Text = CDbl(.txt賞与A月6.Text) + CDbl(.txt賞与B月6.Text) + CDbl(.txt賞与C月6.Text) + CDbl(.txt賞与D月6.Text)
            .txt賞与小計7.Text = CDbl(.txt賞与A月7.Text) + CDbl(.txt賞与B月7.Text) + CDbl(.txt賞与C月7.Text) + CDbl(.txt賞与D月7.Text)
            .txt賞与小計8.Text = CDbl(.txt賞与A月8.Text) + CDbl(.txt賞与B月8.Text) + CDbl(.txt賞与C月8.Text) + CDbl(.txt賞与D月8.Text)
            .txt賞与小計9.Text = CDbl(.txt賞与A月9.Text) + CDbl(.txt賞与B月9.Text) + CDbl(.txt賞与C月9.Text) + CDbl(.txt賞与D月9.Text)
            .txt賞与小計10.Text = CDbl(.txt賞与A月10.Text) + CDbl(.txt賞与B月10.Text) + CDbl(.txt賞与C月10.Text) + CDbl(.txt賞与D月10.Text)

            ' The insurance bonus subtotals follow the same pattern. For example, A = 45000 and C
            ' = 45000, with B and D filled as 0, give 90000, stored as "90000". A fractional input
            ' such as 1234.5 is kept, because nothing here rounds the Double.
            .txt賞与社会保険小計1.Text = CDbl(.txt賞与社会保険A月1.Text) + CDbl(.txt賞与社会保険B月1.Text) + CDbl(.txt賞与社会保険C月1.Text) + CDbl(.txt賞与社会保険D月1.Text)
            .txt賞与社会保険小計2.Text = CDbl(.txt賞与社会保険A月2.Text) + CDbl(.txt賞与社会保険B月2.Text) + CDbl(.txt賞与社会保険C月2.Text) + CDbl(.txt賞与社会保険D月2.Text)
            .txt賞与社会保険小計3.Text = CDbl(.txt賞与社会保険A月3.Text) + CDbl(.txt賞与社会保険B月3.Text) + CDbl(.txt賞与社会保険C月3.Text) + CDbl(.txt賞与社会保険D月3.Text)
            .txt賞与社会保険小計4.Text = CDbl(.txt賞与社会保険A月4.Text) + CDbl(.txt賞与社会保険B月4.Text) + CDbl(.txt賞与社会保険C月4.Text) + CDbl(.txt賞与社会保険D月4.Text)
            .txt賞与社会保険小計5.Text = CDbl(.txt賞与社会保険A月5.Text) + CDbl(.txt賞与社会保険B月5.Text) + CDbl(.txt賞与社会保険C月5.Text) + CDbl(.txt賞与社会保険D月5.Text)
            .txt賞与社会保険小計6.Text = CDbl(.txt賞与社会保険A月6.Text) + CDbl(.txt賞与社会保険B月6.Text) + CDbl(.txt賞与社会保険C月6.Text) + CDbl(.txt賞与社会保険D月6.Text)
            .txt賞与社会保険小計7.Text = CDbl(.txt賞与社会保険A月7.Text) + CDbl(.txt賞与社会保険B月7.Text) + CDbl(.txt賞与社会保険C月7.Text) + CDbl(.txt賞与社会保険D月7.Text)
            .txt賞与社会保険小計8.Text = CDbl(.txt賞与社会保険A月8.Text) + CDbl(.txt賞与社会保険B月8.Text) + CDbl(.txt賞与社会保険C月8.Text) + CDbl(.txt賞与社会保険D月8.Text)
            .txt賞与社会保険小計9.Text = CDbl(.txt賞与社会保険A月9.Text) + CDbl(.txt賞与社会保険B月9.Text) + CDbl(.txt賞与社会保険C月9.Text) + CDbl(.txt賞与社会保険D月9.Text)
            .txt賞与社会保険小計10.Text = CDbl(.txt賞与社会保険A月10.Text) + CDbl(.txt賞与社会保険B月10.Text) + CDbl(.txt賞与社会保険C月10.Text) + CDbl(.txt賞与社会保険D月10.Text)

            ' The tax bonus subtotals work the same way. Each line reads only its own row, so the
            ' ten lines can appear in any order among themselves, but they must come before the
            ' tax totals that read them.
            .txt賞与所得税小計1.Text = CDbl(.txt賞与所得税A月1.Text) + CDbl(.txt賞与所得税B月1.Text) + CDbl(.txt賞与所得税C月1.Text) + CDbl(.txt賞与所得税D月1.Text)
            .txt賞与所得税小計2.Text = CDbl(.txt賞与所得税A月2.Text) + CDbl(.txt賞与所得税B月2.Text) + CDbl(.txt賞与所得税C月2.Text) + CDbl(.txt賞与所得税D月2.Text)
            .txt賞与所得税小計3.Text = CDbl(.txt賞与所得税A月3.Text) + CDbl(.txt賞与所得税B月3.Text) + CDbl(.txt賞与所得税C月3.Text) + CDbl(.txt賞与所得税D月3.Text)
            .txt賞与所得税小計4.Text = CDbl(.txt賞与所得税A月4.Text) + CDbl(.txt賞与所得税B月4.Text) + CDbl(.txt賞与所得税C月4.Text) + CDbl(.txt賞与所得税D月4.Text)
            .txt賞与所得税小計5.Text = CDbl(.txt賞与所得税A月5.Text) + CDbl(.txt賞与所得税B月5.Text) + CDbl(.txt賞与所得税C月5.Text) + CDbl(.txt賞与所得税D月5.Text)
            .txt賞与所得税小計6.Text = CDbl(.txt賞与所得税A月6.Text) + CDbl(.txt賞与所得税B月6.Text) + CDbl(.txt賞与所得税C月6.Text) + CDbl(.txt賞与所得税D月6.Text)
            .txt賞与所得税小計7.Text = CDbl(.txt賞与所得税A月7.Text) + CDbl(.txt賞与所得税B月7.Text) + CDbl(.txt賞与所得税C月7.Text) + CDbl(.txt賞与所得税D月7.Text)
            .txt賞与所得税小計8.Text = CDbl(.txt賞与所得税A月8.Text) + CDbl(.txt賞与所得税B月8.Text) + CDbl(.txt賞与所得税C月8.Text) + CDbl(.txt賞与所得税D月8.Text)
            .txt賞与所得税小計9.Text = CDbl(.txt賞与所得税A月9.Text) + CDbl(.txt賞与所得税B月9.Text) + CDbl(.txt賞与所得税C月9.Text) + CDbl(.txt賞与所得税D月9.Text)
            .txt賞与所得税小計10.Text = CDbl(.txt賞与所得税A月10.Text) + CDbl(.txt賞与所得税B月10.Text) + CDbl(.txt賞与所得税C月10.Text) + CDbl(.txt賞与所得税D月10.Text)

            ' Reads the bonus subtotals written just above, so this group must stay after them.
            ' The salary subtotals are not computed in this method and must already hold numeric
            ' text, since CDbl of an empty string throws. Example: a salary subtotal of 3600000
            ' and a bonus subtotal of 300000 give "3900000".
            .txt所得合計1.Text = CDbl(.txt給与小計1.Text) + CDbl(.txt賞与小計1.Text)
            .txt所得合計2.Text = CDbl(.txt給与小計2.Text) + CDbl(.txt賞与小計2.Text)
            .txt所得合計3.Text = CDbl(.txt給与小計3.Text) + CDbl(.txt賞与小計3.Text)
            .txt所得合計4.Text = CDbl(.txt給与小計4.Text) + CDbl(.txt賞与小計4.Text)
            .txt所得合計5.Text = CDbl(.txt給与小計5.Text) + CDbl(.txt賞与小計5.Text)
            .txt所得合計6.Text = CDbl(.txt給与小計6.Text) + CDbl(.txt賞与小計6.Text)
            .txt所得合計7.Text = CDbl(.txt給与小計7.Text) + CDbl(.txt賞与小計7.Text)
            .txt所得合計8.Text = CDbl(.txt給与小計8.Text) + CDbl(.txt賞与小計8.Text)
            .txt所得合計9.Text = CDbl(.txt給与小計9.Text) + CDbl(.txt賞与小計9.Text)
            .txt所得合計10.Text = CDbl(.txt給与小計10.Text) + CDbl(.txt賞与小計10.Text)

            ' The insurance totals add the salary insurance subtotal to the bonus insurance
            ' subtotal computed just above. For example, 540000 and 90000 give "630000".
            .txt所得社会保険合計1.Text = CDbl(.txt給与社会保険小計1.Text) + CDbl(.txt賞与社会保険小計1.Text)
            .txt所得社会保険合計2.Text = CDbl(.txt給与社会保険小計2.Text) + CDbl(.txt賞与社会保険小計2.Text)
            .txt所得社会保険合計3.Text = CDbl(.txt給与社会保険小計3.Text) + CDbl(.txt賞与社会保険小計3.Text)
            .txt所得社会保険合計4.Text = CDbl(.txt給与社会保険小計4.Text) + CDbl(.txt賞与社会保険小計4.Text)
            .txt所得社会保険合計5.Text = CDbl(.txt給与社会保険小計5.Text) + CDbl(.txt賞与社会保険小計5.Text)
            .txt所得社会保険合計6.Text = CDbl(.txt給与社会保険小計6.Text) + CDbl(.txt賞与社会保険小計6.Text)
            .txt所得社会保険合計7.Text = CDbl(.txt給与社会保険小計7.Text) + CDbl(.txt賞与社会保険小計7.Text)
            .txt所得社会保険合計8.Text = CDbl(.txt給与社会保険小計8.Text) + CDbl(.txt賞与社会保険小計8.Text)
            .txt所得社会保険合計9.Text = CDbl(.txt給与社会保険小計9.Text) + CDbl(.txt賞与社会保険小計9.Text)
            .txt所得社会保険合計10.Text = CDbl(.txt給与社会保険小計10.Text) + CDbl(.txt賞与社会保険小計10.Text)

            ' All ten tax totals are set in this group. Rows 6 and 7 appear only in the first
            ' seven lines, and the later lines for rows 1 to 5 compute the same values again.
            .txt所得所得税合計1.Text = CDbl(.txt給与所得税小計1.Text) + CDbl(.txt賞与所得税小計1.Text)
            .txt所得所得税合計2.Text = CDbl(.txt給与所得税小計2.Text) + CDbl(.txt賞与所得税小計2.Text)
            .txt所得所得税合計3.Text = CDbl(.txt給与所得税小計3.Text) + CDbl(.txt賞与所得税小計3.Text)
            .txt所得所得税合計4.Text = CDbl(.txt給与所得税小計4.Text) + CDbl(.txt賞与所得税小計4.Text)
            .txt所得所得税合計5.Text = CDbl(.txt給与所得税小計5.Text) + CDbl(.txt賞与所得税小計5.Text)
            .txt所得所得税合計6.Text = CDbl(.txt給与所得税小計6.Text) + CDbl(.txt賞与所得税小計6.Text)
            .txt所得所得税合計7.Text = CDbl(.txt給与所得税小計7.Text) + CDbl(.txt賞与所得税小計7.Text)
            ' These five lines read the same subtotals as the first five lines of this group, and
            ' nothing changes those subtotals in between, so the values written stay the same.
            .txt所得所得税合計1.Text = CDbl(.txt給与所得税小計1.Text) + CDbl(.txt賞与所得税小計1.Text)
            .txt所得所得税合計2.Text = CDbl(.txt給与所得税小計2.Text) + CDbl(.txt賞与所得税小計2.Text)
            .txt所得所得税合計3.Text = CDbl(.txt給与所得税小計3.Text) + CDbl(.txt賞与所得税小計3.Text)
            .txt所得所得税合計4.Text = CDbl(.txt給与所得税小計4.Text) + CDbl(.txt賞与所得税小計4.Text)
            .txt所得所得税合計5.Text = CDbl(.txt給与所得税小計5.Text) + CDbl(.txt賞与所得税小計5.Text)
            ' Rows 8 to 10 are set only here.
            .txt所得所得税合計8.Text = CDbl(.txt給与所得税小計8.Text) + CDbl(.txt賞与所得税小計8.Text)
            .txt所得所得税合計9.Text = CDbl(.txt給与所得税小計9.Text) + CDbl(.txt賞与所得税小計9.Text)
            .txt所得所得税合計10.Text = CDbl(.txt給与所得税小計10.Text) + CDbl(.txt賞与所得税小計10.Text)
        End With

        ' The name boxes decide, per row, whether the salary cells are cleared below. Index n is
        ' row n + 1, as with the amount arrays.
        ReDim txt氏名(9)
        txt氏名(0) = txt氏名1
        txt氏名(1) = txt氏名2
        txt氏名(2) = txt氏名3
        txt氏名(3) = txt氏名4
        txt氏名(4) = txt氏名5
        txt氏名(5) = txt氏名6
        txt氏名(6) = txt氏名7
        txt氏名(7) = txt氏名8
        txt氏名(8) = txt氏名9
        txt氏名(9) = txt氏名10


        ' Each pass handles one row completely. It first clears the salary cells, but only when
        ' the name is blank, and then clears the bonus cells and totals without any condition.
        For 番号 = 0 To 9
            ' Salary cells and salary subtotals are cleared only for rows with no name. A named
            ' employee keeps "0" in empty salary months, while the bonus and total cells below are
            ' cleared for every row whatever the name.
            If txt氏名(番号).Text = "" Then
                ' Comparing Text with 0 converts the text to a number first, so "0" and "0.00"
                ' both count as zero, while non-numeric text throws an InvalidCastException. No
                ' salary box is empty here, because the first loop filled the blank ones with 0.
                If txt給与1月(番号).Text = 0 Then txt給与1月(番号).Text = ""
                If txt給与2月(番号).Text = 0 Then txt給与2月(番号).Text = ""
                If txt給与3月(番号).Text = 0 Then txt給与3月(番号).Text = ""
                If txt給与4月(番号).Text = 0 Then txt給与4月(番号).Text = ""
                If txt給与5月(番号).Text = 0 Then txt給与5月(番号).Text = ""
                If txt給与6月(番号).Text = 0 Then txt給与6月(番号).Text = ""
                If txt給与7月(番号).Text = 0 Then txt給与7月(番号).Text = ""
                If txt給与8月(番号).Text = 0 Then txt給与8月(番号).Text = ""
                If txt給与9月(番号).Text = 0 Then txt給与9月(番号).Text = ""
                If txt給与10月(番号).Text = 0 Then txt給与10月(番号).Text = ""
                If txt給与11月(番号).Text = 0 Then txt給与11月(番号).Text = ""
                If txt給与12月(番号).Text = 0 Then txt給与12月(番号).Text = ""
                ' The insurance months of an unnamed row are cleared the same way. A nonzero
                ' amount stays visible even though the row has no name.
                If txt給与社会保険1月(番号).Text = 0 Then txt給与社会保険1月(番号).Text = ""
                If txt給与社会保険2月(番号).Text = 0 Then txt給与社会保険2月(番号).Text = ""
                If txt給与社会保険3月(番号).Text = 0 Then txt給与社会保険3月(番号).Text = ""
                If txt給与社会保険4月(番号).Text = 0 Then txt給与社会保険4月(番号).Text = ""
                If txt給与社会保険5月(番号).Text = 0 Then txt給与社会保険5月(番号).Text = ""
                If txt給与社会保険6月(番号).Text = 0 Then txt給与社会保険6月(番号).Text = ""
                If txt給与社会保険7月(番号).Text = 0 Then txt給与社会保険7月(番号).Text = ""
                If txt給与社会保険8月(番号).Text = 0 Then txt給与社会保険8月(番号).Text = ""
                If txt給与社会保険9月(番号).Text = 0 Then txt給与社会保険9月(番号).Text = ""
                If txt給与社会保険10月(番号).Text = 0 Then txt給与社会保険10月(番号).Text = ""
                If txt給与社会保険11月(番号).Text = 0 Then txt給与社会保険11月(番号).Text = ""
                If txt給与社会保険12月(番号).Text = 0 Then txt給与社会保険12月(番号).Text = ""
                ' The tax months are cleared likewise. For example, an unnamed row whose tax
                ' months all read "0" ends with twelve blank tax cells, and the first filling loop
                ' turns them back into "0" on the next call.
                If txt給与所得税1月(番号).Text = 0 Then txt給与所得税1月(番号).Text = ""
                If txt給与所得税2月(番号).Text = 0 Then txt給与所得税2月(番号).Text = ""
                If txt給与所得税3月(番号).Text = 0 Then txt給与所得税3月(番号).Text = ""
                If txt給与所得税4月(番号).Text = 0 Then txt給与所得税4月(番号).Text = ""
                If txt給与所得税5月(番号).Text = 0 Then txt給与所得税5月(番号).Text = ""
                If txt給与所得税6月(番号).Text = 0 Then txt給与所得税6月(番号).Text = ""
                If txt給与所得税7月(番号).Text = 0 Then txt給与所得税7月(番号).Text = ""
                If txt給与所得税8月(番号).Text = 0 Then txt給与所得税8月(番号).Text = ""
                If txt給与所得税9月(番号).Text = 0 Then txt給与所得税9月(番号).Text = ""
                If txt給与所得税10月(番号).Text = 0 Then txt給与所得税10月(番号).Text = ""
                If txt給与所得税11月(番号).Text = 0 Then txt給与所得税11月(番号).Text = ""
                If txt給与所得税12月(番号).Text = 0 Then txt給与所得税12月(番号).Text = ""
                ' This method never fills the salary subtotals with 0, so this comparison needs
                ' them to hold a number already. An empty subtotal makes the conversion throw.
                If txt給与小計(番号).Text = 0 Then txt給与小計(番号).Text = ""
                ' For example, a subtotal of "0" is cleared here, while "150000" stays.
                If txt給与社会保険小計(番号).Text = 0 Then txt給与社会保険小計(番号).Text = ""
                If txt給与所得税小計(番号).Text = 0 Then txt給与所得税小計(番号).Text = ""
            End If
            ' These checks run for every row, named or not. Every bonus cell was filled with 0 in
            ' the second loop and every subtotal was just recomputed, so none of them is empty
            ' when compared with 0.
            If txt賞与A月(番号).Text = 0 Then txt賞与A月(番号).Text = ""
            If txt賞与B月(番号).Text = 0 Then txt賞与B月(番号).Text = ""
            If txt賞与C月(番号).Text = 0 Then txt賞与C月(番号).Text = ""
            If txt賞与D月(番号).Text = 0 Then txt賞与D月(番号).Text = ""
            ' The insurance bonus columns are cleared under the same rule, so a named employee
            ' with no insurance bonus sees blanks rather than zeros.
            If txt賞与社会保険A月(番号).Text = 0 Then txt賞与社会保険A月(番号).Text = ""
            If txt賞与社会保険B月(番号).Text = 0 Then txt賞与社会保険B月(番号).Text = ""
            If txt賞与社会保険C月(番号).Text = 0 Then txt賞与社会保険C月(番号).Text = ""
            If txt賞与社会保険D月(番号).Text = 0 Then txt賞与社会保険D月(番号).Text = ""
            If txt賞与所得税A月(番号).Text = 0 Then txt賞与所得税A月(番号).Text = ""
            If txt賞与所得税B月(番号).Text = 0 Then txt賞与所得税B月(番号).Text = ""
            If txt賞与所得税C月(番号).Text = 0 Then txt賞与所得税C月(番号).Text = ""
            If txt賞与所得税D月(番号).Text = 0 Then txt賞与所得税D月(番号).Text = ""
            ' For example, a row whose four bonus columns were all blank got a subtotal of "0" in
            ' the With block, and that subtotal is cleared here. The next call fills it with 0
            ' again before summing.
            If txt賞与小計(番号).Text = 0 Then txt賞与小計(番号).Text = ""
            If txt賞与社会保険小計(番号).Text = 0 Then txt賞与社会保険小計(番号).Text = ""
            If txt賞与所得税小計(番号).Text = 0 Then txt賞与所得税小計(番号).Text = ""
            ' The totals are cleared for every row. For a named employee with no income, the
            ' income and insurance totals both end up blank.
            If txt所得合計(番号).Text = 0 Then txt所得合計(番号).Text = ""
            ' For example, a salary insurance subtotal of 0 and a bonus insurance subtotal
            ' computed as 0 give a total of "0", which is cleared here.
            If txt所得社会保険合計(番号).Text = 0 Then txt所得社会保険合計(番号).Text = ""
            ' Unlike the checks above, this one goes through Val, so text that does not parse as a
            ' number is read as 0 and cleared instead of raising an error. Val stops at the first
            ' character it cannot read, so "12abc" counts as 12 and stays.
            If Val(txt所得所得税合計(番号).Text) = 0 Then txt所得所得税合計(番号).Text = ""
        Next


        ' This restores the normal cursor once every row is done. If a conversion above throws,
        ' the method leaves before this point, so the wait cursor set at the start is not reset
        ' here.
        Cursor.Current = Cursors.Default


    End Sub


End Class
