' Refreshes one ten-row page of the form's bonus grid from the Jet database. RefreshData2 reads
' every 賞与 row, then only the rows whose 支給年月 ends in 7, then those ending in 12, and copies
' values into bonus columns A to D of the ten employee slots picked by whichever of RadioButton1
' to RadioButton10 is checked. Columns A and C come from the July and December tables, matched by
' position and WoID. Columns B and D come from the full table, and only when the month boxes
' txt賞与月2 and txt賞与月4 hold text. After a page is filled, 合計2 is called, and only then does a last
' pass rewrite every numeric box of each named slot with digit grouping.
Imports System.Data.OleDb

Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned; all results land in the form's text boxes. Slot a of a page matches a
    ''' table row by position, so a WoID is shown only if every lower WoID also has a row. The
    ''' adapters never open Conf themselves: each Fill opens the closed connection and closes it
    ''' again, so the three queries run as three separate round trips. Boxes a page does not reach
    ''' keep whatever text an earlier call left in them.
    ''' </summary>
    Private Sub RefreshData2()
        ' The busy cursor covers the three queries and the filling below.
        Cursor.Current = Cursors.WaitCursor

        ' All three adapters share this connection string, so the database file must exist at this
        ' fixed path before any Fill runs.
        Dim Conf As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' PayData holds every bonus row, sorted by 支給年月 and then WoID. Columns B and D read it by
        ' the same position a that indexes the July and December tables, not by WoID. For example,
        ' PayData(0) is the earliest row in month order, whichever employee it belongs to.
        Dim confDataAdapter As New OleDb.OleDbDataAdapter("SELECT 賞与.* FROM 賞与 ORDER BY 賞与.支給年月, 賞与.WoID;", Conf) '賞与データを抽出し--
        Dim da3 As OleDb.OleDbDataAdapter
        Dim da4 As OleDb.OleDbDataAdapter
        Dim PayData As New DataTable() '--一覧表の元とする
        confDataAdapter.Fill(PayData)

        '---------------初期設定------------------- 
        Dim txt氏名欄 As TextBox() = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        ' Each array lists one kind of box for slots 1 to 10 in order, so index a addresses the
        ' same grid row in every array. Reordering an initializer moves values into the wrong row.
        ' The month arrays 1 to 12 point at the monthly 給与 boxes, which this method only regroups
        ' and never fills.
        Dim txt賞与欄1 As TextBox() = {txt給与1月1, txt給与1月2, txt給与1月3, txt給与1月4, txt給与1月5, _
                                       txt給与1月6, txt給与1月7, txt給与1月8, txt給与1月9, txt給与1月10}
        Dim txt賞与欄2 As TextBox() = {txt給与2月1, txt給与2月2, txt給与2月3, txt給与2月4, txt給与2月5, _
                                       txt給与2月6, txt給与2月7, txt給与2月8, txt給与2月9, txt給与2月10}
        Dim txt賞与欄3 As TextBox() = {txt給与3月1, txt給与3月2, txt給与3月3, txt給与3月4, txt給与3月5, _
                                       txt給与3月6, txt給与3月7, txt給与3月8, txt給与3月9, txt給与3月10}
        Dim txt賞与欄4 As TextBox() = {txt給与4月1, txt給与4月2, txt給与4月3, txt給与4月4, txt給与4月5, _
                                       txt給与4月6, txt給与4月7, txt給与4月8, txt給与4月9, txt給与4月10}
        Dim txt賞与欄5 As TextBox() = {txt給与5月1, txt給与5月2, txt給与5月3, txt給与5月4, txt給与5月5, _
                                       txt給与5月6, txt給与5月7, txt給与5月8, txt給与5月9, txt給与5月10}
        Dim txt賞与欄6 As TextBox() = {txt給与6月1, txt給与6月2, txt給与6月3, txt給与6月4, txt給与6月5, _
                                       txt給与6月6, txt給与6月7, txt給与6月8, txt給与6月9, txt給与6月10}
        Dim txt賞与欄7 As TextBox() = {txt給与7月1, txt給与7月2, txt給与7月3, txt給与7月4, txt給与7月5, _
                                       txt給与7月6, txt給与7月7, txt給与7月8, txt給与7月9, txt給与7月10}
        Dim txt賞与欄8 As TextBox() = {txt給与8月1, txt給与8月2, txt給与8月3, txt給与8月4, txt給与8月5, _
                                       txt給与8月6, txt給与8月7, txt給与8月8, txt給与8月9, txt給与8月10}
        Dim txt賞与欄9 As TextBox() = {txt給与9月1, txt給与9月2, txt給与9月3, txt給与9月4, txt給与9月5, _
                                       txt給与9月6, txt給与9月7, txt給与9月8, txt給与9月9, txt給与9月10}
        Dim txt賞与欄10 As TextBox() = {txt給与10月1, txt給与10月2, txt給与10月3, txt給与10月4, txt給与10月5, _
                                       txt給与10月6, txt給与10月7, txt給与10月8, txt給与10月9, txt給与10月10}
        Dim txt賞与欄11 As TextBox() = {txt給与11月1, txt給与11月2, txt給与11月3, txt給与11月4, txt給与11月5, _
                                       txt給与11月6, txt給与11月7, txt給与11月8, txt給与11月9, txt給与11月10}
        Dim txt賞与欄12 As TextBox() = {txt給与12月1, txt給与12月2, txt給与12月3, txt給与12月4, txt給与12月5, _
                                       txt給与12月6, txt給与12月7, txt給与12月8, txt給与12月9, txt給与12月10}
        ' The monthly social-insurance boxes are only regrouped in the last pass; no query writes
        ' to them here.
        Dim txt社保欄1 As TextBox() = {txt給与社会保険1月1, txt給与社会保険1月2, txt給与社会保険1月3, txt給与社会保険1月4, txt給与社会保険1月5, _
                                       txt給与社会保険1月6, txt給与社会保険1月7, txt給与社会保険1月8, txt給与社会保険1月9, txt給与社会保険1月10}
        Dim txt社保欄2 As TextBox() = {txt給与社会保険2月1, txt給与社会保険2月2, txt給与社会保険2月3, txt給与社会保険2月4, txt給与社会保険2月5, _
                                       txt給与社会保険2月6, txt給与社会保険2月7, txt給与社会保険2月8, txt給与社会保険2月9, txt給与社会保険2月10}
        Dim txt社保欄3 As TextBox() = {txt給与社会保険3月1, txt給与社会保険3月2, txt給与社会保険3月3, txt給与社会保険3月4, txt給与社会保険3月5, _
                                       txt給与社会保険3月6, txt給与社会保険3月7, txt給与社会保険3月8, txt給与社会保険3月9, txt給与社会保険3月10}
        Dim txt社保欄4 As TextBox() = {txt給与社会保険4月1, txt給与社会保険4月2, txt給与社会保険4月3, txt給与社会保険4月4, txt給与社会保険4月5, _
                                       txt給与社会保険4月6, txt給与社会保険4月7, txt給与社会保険4月8, txt給与社会保険4月9, txt給与社会保険4月10}
        Dim txt社保欄5 As TextBox() = {txt給与社会保険5月1, txt給与社会保険5月2, txt給与社会保険5月3, txt給与社会保険5月4, txt給与社会保険5月5, _
                                       txt給与社会保険5月6, txt給与社会保険5月7, txt給与社会保険5月8, txt給与社会保険5月9, txt給与社会保険5月10}
        Dim txt社保欄6 As TextBox() = {txt給与社会保険6月1, txt給与社会保険6月2, txt給与社会保険6月3, txt給与社会保険6月4, txt給与社会保険6月5, _
                                       txt給与社会保険6月6, txt給与社会保険6月7, txt給与社会保険6月8, txt給与社会保険6月9, txt給与社会保険6月10}
        Dim txt社保欄7 As TextBox() = {txt給与社会保険7月1, txt給与社会保険7月2, txt給与社会保険7月3, txt給与社会保険7月4, txt給与社会保険7月5, _
                                       txt給与社会保険7月6, txt給与社会保険7月7, txt給与社会保険7月8, txt給与社会保険7月9, txt給与社会保険7月10}
        Dim txt社保欄8 As TextBox() = {txt給与社会保険8月1, txt給与社会保険8月2, txt給与社会保険8月3, txt給与社会保険8月4, txt給与社会保険8月5, _
                                       txt給与社会保険8月6, txt給与社会保険8月7, txt給与社会保険8月8, txt給与社会保険8月9, txt給与社会保険8月10}
        Dim txt社保欄9 As TextBox() = {txt給与社会保険9月1, txt給与社会保険9月2, txt給与社会保険9月3, txt給与社会保険9月4, txt給与社会保険9月5, _
                                       txt給与社会保険9月6, txt給与社会保険9月7, txt給与社会保険9月8, txt給与社会保険9月9, txt給与社会保険9月10}
        Dim txt社保欄10 As TextBox() = {txt給与社会保険10月1, txt給与社会保険10月2, txt給与社会保険10月3, txt給与社会保険10月4, txt給与社会保険10月5, _
                                       txt給与社会保険10月6, txt給与社会保険10月7, txt給与社会保険10月8, txt給与社会保険10月9, txt給与社会保険10月10}
        Dim txt社保欄11 As TextBox() = {txt給与社会保険11月1, txt給与社会保険11月2, txt給与社会保険11月3, txt給与社会保険11月4, txt給与社会保険11月5, _
                                       txt給与社会保険11月6, txt給与社会保険11月7, txt給与社会保険11月8, txt給与社会保険11月9, txt給与社会保険11月10}
        Dim txt社保欄12 As TextBox() = {txt給与社会保険12月1, txt給与社会保険12月2, txt給与社会保険12月3, txt給与社会保険12月4, txt給与社会保険12月5, _
                                       txt給与社会保険12月6, txt給与社会保険12月7, txt給与社会保険12月8, txt給与社会保険12月9, txt給与社会保険12月10}
        ' The monthly income-tax boxes are likewise only parsed and regrouped at the end.
        Dim txt所得欄1 As TextBox() = {txt給与所得税1月1, txt給与所得税1月2, txt給与所得税1月3, txt給与所得税1月4, txt給与所得税1月5, _
                                       txt給与所得税1月6, txt給与所得税1月7, txt給与所得税1月8, txt給与所得税1月9, txt給与所得税1月10}
        Dim txt所得欄2 As TextBox() = {txt給与所得税2月1, txt給与所得税2月2, txt給与所得税2月3, txt給与所得税2月4, txt給与所得税2月5, _
                                       txt給与所得税2月6, txt給与所得税2月7, txt給与所得税2月8, txt給与所得税2月9, txt給与所得税2月10}
        Dim txt所得欄3 As TextBox() = {txt給与所得税3月1, txt給与所得税3月2, txt給与所得税3月3, txt給与所得税3月4, txt給与所得税3月5, _
                                       txt給与所得税3月6, txt給与所得税3月7, txt給与所得税3月8, txt給与所得税3月9, txt給与所得税3月10}
        Dim txt所得欄4 As TextBox() = {txt給与所得税4月1, txt給与所得税4月2, txt給与所得税4月3, txt給与所得税4月4, txt給与所得税4月5, _
                                       txt給与所得税4月6, txt給与所得税4月7, txt給与所得税4月8, txt給与所得税4月9, txt給与所得税4月10}
        Dim txt所得欄5 As TextBox() = {txt給与所得税5月1, txt給与所得税5月2, txt給与所得税5月3, txt給与所得税5月4, txt給与所得税5月5, _
                                       txt給与所得税5月6, txt給与所得税5月7, txt給与所得税5月8, txt給与所得税5月9, txt給与所得税5月10}
        Dim txt所得欄6 As TextBox() = {txt給与所得税6月1, txt給与所得税6月2, txt給与所得税6月3, txt給与所得税6月4, txt給与所得税6月5, _
                                       txt給与所得税6月6, txt給与所得税6月7, txt給与所得税6月8, txt給与所得税6月9, txt給与所得税6月10}
        Dim txt所得欄7 As TextBox() = {txt給与所得税7月1, txt給与所得税7月2, txt給与所得税7月3, txt給与所得税7月4, txt給与所得税7月5, _
                                       txt給与所得税7月6, txt給与所得税7月7, txt給与所得税7月8, txt給与所得税7月9, txt給与所得税7月10}
        Dim txt所得欄8 As TextBox() = {txt給与所得税8月1, txt給与所得税8月2, txt給与所得税8月3, txt給与所得税8月4, txt給与所得税8月5, _
                                       txt給与所得税8月6, txt給与所得税8月7, txt給与所得税8月8, txt給与所得税8月9, txt給与所得税8月10}
        Dim txt所得欄9 As TextBox() = {txt給与所得税9月1, txt給与所得税9月2, txt給与所得税9月3, txt給与所得税9月4, txt給与所得税9月5, _
                                       txt給与所得税9月6, txt給与所得税9月7, txt給与所得税9月8, txt給与所得税9月9, txt給与所得税9月10}
        Dim txt所得欄10 As TextBox() = {txt給与所得税10月1, txt給与所得税10月2, txt給与所得税10月3, txt給与所得税10月4, txt給与所得税10月5, _
                                       txt給与所得税10月6, txt給与所得税10月7, txt給与所得税10月8, txt給与所得税10月9, txt給与所得税10月10}
        Dim txt所得欄11 As TextBox() = {txt給与所得税11月1, txt給与所得税11月2, txt給与所得税11月3, txt給与所得税11月4, txt給与所得税11月5, _
                                       txt給与所得税11月6, txt給与所得税11月7, txt給与所得税11月8, txt給与所得税11月9, txt給与所得税11月10}
        Dim txt所得欄12 As TextBox() = {txt給与所得税12月1, txt給与所得税12月2, txt給与所得税12月3, txt給与所得税12月4, txt給与所得税12月5, _
                                       txt給与所得税12月6, txt給与所得税12月7, txt給与所得税12月8, txt給与所得税12月9, txt給与所得税12月10}
        ' These are subtotal boxes for the monthly section. Like the monthly boxes, they are read
        ' with CDec at the end, so they must hold numbers whenever the slot has a name.
        Dim txt賞与小計欄 As TextBox() = {txt給与小計1, txt給与小計2, txt給与小計3, txt給与小計4, txt給与小計5, txt給与小計6, txt給与小計7, txt給与小計8, txt給与小計9, txt給与小計10}
        Dim txt社保小計欄 As TextBox() = {txt給与社会保険小計1, txt給与社会保険小計2, txt給与社会保険小計3, txt給与社会保険小計4, txt給与社会保険小計5, _
                                       txt給与社会保険小計6, txt給与社会保険小計7, txt給与社会保険小計8, txt給与社会保険小計9, txt給与社会保険小計10}
        Dim txt所得小計欄 As TextBox() = {txt給与所得税小計1, txt給与所得税小計2, txt給与所得税小計3, txt給与所得税小計4, txt給与所得税小計5, _
                                       txt給与所得税小計6, txt給与所得税小計7, txt給与所得税小計8, txt給与所得税小計9, txt給与所得税小計10}
        ' These are the four bonus amount columns. A is filled from the July rows and C from the
        ' December rows. B and D are copied from PayData and are blanked when their month box is
        ' empty.
        Dim txt賞与金額A月 As TextBox() = {txt賞与A月1, txt賞与A月2, txt賞与A月3, txt賞与A月4, txt賞与A月5, txt賞与A月6, txt賞与A月7, txt賞与A月8, txt賞与A月9, txt賞与A月10}
        Dim txt賞与金額B月 As TextBox() = {txt賞与B月1, txt賞与B月2, txt賞与B月3, txt賞与B月4, txt賞与B月5, txt賞与B月6, txt賞与B月7, txt賞与B月8, txt賞与B月9, txt賞与B月10}
        Dim txt賞与金額C月 As TextBox() = {txt賞与C月1, txt賞与C月2, txt賞与C月3, txt賞与C月4, txt賞与C月5, txt賞与C月6, txt賞与C月7, txt賞与C月8, txt賞与C月9, txt賞与C月10}
        Dim txt賞与金額D月 As TextBox() = {txt賞与D月1, txt賞与D月2, txt賞与D月3, txt賞与D月4, txt賞与D月5, txt賞与D月6, txt賞与D月7, txt賞与D月8, txt賞与D月9, txt賞与D月10}
        ' The social-insurance values for columns A to D. On pages 3 to 10, column C here is
        ' computed from column A instead of being copied.
        Dim txt賞与社保A月 As TextBox() = {txt賞与社会保険A月1, txt賞与社会保険A月2, txt賞与社会保険A月3, txt賞与社会保険A月4, txt賞与社会保険A月5, _
                                       txt賞与社会保険A月6, txt賞与社会保険A月7, txt賞与社会保険A月8, txt賞与社会保険A月9, txt賞与社会保険A月10}
        Dim txt賞与社保B月 As TextBox() = {txt賞与社会保険B月1, txt賞与社会保険B月2, txt賞与社会保険B月3, txt賞与社会保険B月4, txt賞与社会保険B月5, _
                                       txt賞与社会保険B月6, txt賞与社会保険B月7, txt賞与社会保険B月8, txt賞与社会保険B月9, txt賞与社会保険B月10}
        Dim txt賞与社保C月 As TextBox() = {txt賞与社会保険C月1, txt賞与社会保険C月2, txt賞与社会保険C月3, txt賞与社会保険C月4, txt賞与社会保険C月5, _
                                       txt賞与社会保険C月6, txt賞与社会保険C月7, txt賞与社会保険C月8, txt賞与社会保険C月9, txt賞与社会保険C月10}
        Dim txt賞与社保D月 As TextBox() = {txt賞与社会保険D月1, txt賞与社会保険D月2, txt賞与社会保険D月3, txt賞与社会保険D月4, txt賞与社会保険D月5, _
                                       txt賞与社会保険D月6, txt賞与社会保険D月7, txt賞与社会保険D月8, txt賞与社会保険D月9, txt賞与社会保険D月10}
        ' The withholding-tax values for columns A to D. Each is copied from the same row as its
        ' column's amount.
        Dim txt賞与所得A月 As TextBox() = {txt賞与所得税A月1, txt賞与所得税A月2, txt賞与所得税A月3, txt賞与所得税A月4, txt賞与所得税A月5, _
                                       txt賞与所得税A月6, txt賞与所得税A月7, txt賞与所得税A月8, txt賞与所得税A月9, txt賞与所得税A月10}
        Dim txt賞与所得B月 As TextBox() = {txt賞与所得税B月1, txt賞与所得税B月2, txt賞与所得税B月3, txt賞与所得税B月4, txt賞与所得税B月5, _
                                       txt賞与所得税B月6, txt賞与所得税B月7, txt賞与所得税B月8, txt賞与所得税B月9, txt賞与所得税B月10}
        Dim txt賞与所得C月 As TextBox() = {txt賞与所得税C月1, txt賞与所得税C月2, txt賞与所得税C月3, txt賞与所得税C月4, txt賞与所得税C月5, _
                                       txt賞与所得税C月6, txt賞与所得税C月7, txt賞与所得税C月8, txt賞与所得税C月9, txt賞与所得税C月10}
        Dim txt賞与所得D月 As TextBox() = {txt賞与所得税D月1, txt賞与所得税D月2, txt賞与所得税D月3, txt賞与所得税D月4, txt賞与所得税D月5, _
                                       txt賞与所得税D月6, txt賞与所得税D月7, txt賞与所得税D月8, txt賞与所得税D月9, txt賞与所得税D月10}
        ' Bonus subtotals are read with Val and regrouped at the end, but nothing here recomputes
        ' them.
        Dim txt賞与小計 As TextBox() = {txt賞与小計1, txt賞与小計2, txt賞与小計3, txt賞与小計4, txt賞与小計5, txt賞与小計6, txt賞与小計7, txt賞与小計8, txt賞与小計9, txt賞与小計10}
        Dim txt賞与社保小計 As TextBox() = {txt賞与社会保険小計1, txt賞与社会保険小計2, txt賞与社会保険小計3, txt賞与社会保険小計4, txt賞与社会保険小計5, _
                                       txt賞与社会保険小計6, txt賞与社会保険小計7, txt賞与社会保険小計8, txt賞与社会保険小計9, txt賞与社会保険小計10}
        Dim txt賞与所得小計 As TextBox() = {txt賞与所得税小計1, txt賞与所得税小計2, txt賞与所得税小計3, txt賞与所得税小計4, txt賞与所得税小計5, _
                                       txt賞与所得税小計6, txt賞与所得税小計7, txt賞与所得税小計8, txt賞与所得税小計9, txt賞与所得税小計10}
        ' These totals boxes are read and regrouped in the last pass, with the same Val rules as
        ' the bonus columns.
        Dim txt所得 As TextBox() = {txt所得合計1, txt所得合計2, txt所得合計3, txt所得合計4, txt所得合計5, txt所得合計6, txt所得合計7, txt所得合計8, txt所得合計9, txt所得合計10}
        Dim txt社保 As TextBox() = {txt所得社会保険合計1, txt所得社会保険合計2, txt所得社会保険合計3, txt所得社会保険合計4, txt所得社会保険合計5, _
                                       txt所得社会保険合計6, txt所得社会保険合計7, txt所得社会保険合計8, txt所得社会保険合計9, txt所得社会保険合計10}
        Dim txt所保 As TextBox() = {txt所得所得税合計1, txt所得所得税合計2, txt所得所得税合計3, txt所得所得税合計4, txt所得所得税合計5, _
                                       txt所得所得税合計6, txt所得所得税合計7, txt所得所得税合計8, txt所得所得税合計9, txt所得所得税合計10}

        ' Focus moves to the first bonus month box before anything is filled. On page 1 this same
        ' box is overwritten with 7 or an empty string.
        txt賞与月1.Select()

        '-------------月7.12の表示処理------------------ 

        da3 = New OleDb.OleDbDataAdapter("SELECT 賞与.* FROM 賞与 WHERE 支給年月 Like '%7' ORDER BY 賞与.WoID;", Conf) '賞与(7月)データを抽出し--
        ' The query keeps any 支給年月 that ends in the character 7. That is why every loop re-checks
        ' that the last two characters read as 7: a value ending in "17" passes the query, but
        ' Val("17") gives 17 and fails the test. Rows are ordered by WoID alone.
        Dim Pay7 As New DataTable()
        da3.Fill(Pay7)

        ' Here the query already guarantees the last two characters are "12", so the WoID test is
        ' what decides a match. Pay12 can never have more rows than PayData, because PayData
        ' contains every 賞与 row.
        da4 = New OleDb.OleDbDataAdapter("SELECT 賞与.* FROM 賞与 WHERE 支給年月 Like '%12' ORDER BY 賞与.WoID;", Conf) '賞与(12月)データを抽出し--
        Dim Pay12 As New DataTable()
        da4.Fill(Pay12)

        ' Page 1 maps rows 0 to 9 to slots 1 to 10. Math.Min stops at the last row, so a table
        ' with 4 rows fills only slots 1 to 4; an empty table gives "To -1" and the loop does not
        ' run. Each page block ends with a call to 合計2, made while the boxes just filled still
        ' hold ungrouped values.
        If RadioButton1.Checked = True Then

            For a As Integer = 0 To Math.Min(9, Pay7.Rows.Count - 1)
                ' A row is used only when its WoID equals a + 1. If the July WoIDs are 1, 2 and 4,
                ' row 2 holds WoID 4, which is not 3, so slot 3 stays as it was. WoID 4 is never
                ' shown, because it sits at the wrong position.
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    ' Only page 1 takes column A from 賞与及び諸手当の合計. Pages 2 to 10 take it from 総支給額.
                    txt賞与金額A月(a).Text = Pay7(a)("賞与及び諸手当の合計").ToString()
                    ' The label takes 7 when the amount text is non-empty. A DBNull amount
                    ' converts to an empty string and clears it. Each matching row overwrites the
                    ' label, so the last match decides: an amount in row 0 but a null in row 1
                    ' leaves the label empty. IIf evaluates both branches before choosing one.
                    txt賞与月1.Text = IIf(txt賞与金額A月(a).Text <> "", 7, "")
                    txt賞与社保A月(a).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next
            ' Columns B and D are filled inside the December loop. Their slot count therefore
            ' follows Pay12, not Pay7: with 4 December rows, B and D in slots 5 to 10 keep their
            ' previous contents.
            For a As Integer = 0 To Math.Min(9, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a).Text = Pay12(a)("賞与及び諸手当の合計").ToString()
                    ' This is the same rule as the July label, applied to txt賞与月3 with 12 and
                    ' column C.
                    txt賞与月3.Text = IIf(txt賞与金額C月(a).Text <> "", 12, "")
                    txt賞与社保C月(a).Text = Pay12(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得C月(a).Text = Pay12(a)("源泉所得税").ToString()
                End If
                ' IIf evaluates both branches, so PayData(a) is read even when txt賞与月2 is empty.
                ' The index stays in range because PayData has at least as many rows as Pay12. Val
                ' turns a DBNull field, whose text is empty, into 0, and the result is a Double
                ' written without grouping.
                txt賞与金額B月(a).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                ' Column D follows the same pattern as B, gated by txt賞与月4 instead of txt賞与月2.
                txt賞与金額D月(a).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        '-------------月7.12の表示処理------------------ 

        If RadioButton2.Checked = True Then

            ' Index a addresses Pay7; a less the page start addresses the box arrays.
            For a As Integer = 10 To Math.Min(19, Pay7.Rows.Count - 1)
                ' Page 2 covers rows 10 to 19, so a match needs a WoID from 11 to 20. Row 12 with
                ' WoID 13 fills box 2. Pages 2 to 10 never touch txt賞与月1 or txt賞与月3, so those
                ' labels keep whatever an earlier call left.
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    ' Column A on this page takes 総支給額. A July row with a null total writes an
                    ' empty box, which Val later shows as 0.
                    txt賞与金額A月(a - 10).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 10).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 10).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            ' On page 2, column C's insurance is still copied from the December row rather than
            ' computed.
            For a As Integer = 10 To Math.Min(19, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 10).Text = Pay12(a)("総支給額").ToString()
                    txt賞与社保C月(a - 10).Text = Pay12(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得C月(a - 10).Text = Pay12(a)("源泉所得税").ToString()
                End If
                ' B and D take the PayData row at position 10 to 19 of the month-then-WoID
                ' ordering, the same position a used for the December row above.
                txt賞与金額B月(a - 10).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 10).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 10).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 10).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 10).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 10).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Pages 3 to 10 share one shape. Column A comes from Pay7 as on page 2, and column C's
        ' insurance is computed from the configured rates instead of being read from the table.
        If RadioButton3.Checked = True Then

            ' Page 3 starts at row 20. If Pay7 has 20 rows or fewer, the upper bound falls below
            ' 20 and the loop does not run at all.
            For a As Integer = 20 To Math.Min(29, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    ' Here the month-7 test and the copied values both come from Pay7(a).
                    txt賞与金額A月(a - 20).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 20).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 20).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            ' When Pay12 has 20 rows or fewer, this loop is skipped too. Column C and columns B
            ' and D then stay untouched on this page.
            For a As Integer = 20 To Math.Min(29, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 20).Text = Pay12(a)("総支給額").ToString()
                    ' Column A is read as text with Val, which stops at the first character that
                    ' is not part of a number. The A box must therefore hold plain digits, which
                    ' it does when the July loop above just filled it. Worked example: A = 300000
                    ' and rates 5, 0.9 and 9.15 give 15000 + 2700 + 27450 + 300000 × 0.005 = 1500,
                    ' a total of 46650. The Double result can carry a fraction, which the last
                    ' pass rounds away.
                    txt賞与社保C月(a - 20).Text = Val(txt賞与金額A月(a - 20).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 20).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 20).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 20).Text) * 0.005
                    ' Tax is still copied from the December row even though insurance is computed.
                    txt賞与所得C月(a - 20).Text = Pay12(a)("源泉所得税").ToString()
                End If
                ' With txt賞与月2 empty, B is cleared to an empty string, and the last pass then
                ' shows it as 0.
                txt賞与金額B月(a - 20).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 20).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 20).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 20).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 20).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 20).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Pages 4 to 10 repeat page 3 exactly. Only the start row changes (30, 40, up to 90), and
        ' each box index is a minus that start.
        If RadioButton4.Checked = True Then

            ' Page 4 needs WoIDs 31 to 40 at rows 30 to 39.
            For a As Integer = 30 To Math.Min(39, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 30).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 30).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 30).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 30 To Math.Min(39, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 30).Text = Pay12(a)("総支給額").ToString()
                    ' This is the same rate formula as page 3, applied to slot a − 30.
                    txt賞与社保C月(a - 30).Text = Val(txt賞与金額A月(a - 30).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 30).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 30).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 30).Text) * 0.005
                    txt賞与所得C月(a - 30).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 30).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 30).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 30).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 30).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 30).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 30).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 5 covers rows 40 to 49, which means WoIDs 41 to 50.
        If RadioButton5.Checked = True Then

            For a As Integer = 40 To Math.Min(49, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 40).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 40).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 40).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 40 To Math.Min(49, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 40).Text = Pay12(a)("総支給額").ToString()
                    ' Column C's insurance uses the same formula: three rate boxes divided by 100
                    ' plus the fixed 0.005, all times column A of the slot.
                    txt賞与社保C月(a - 40).Text = Val(txt賞与金額A月(a - 40).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 40).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 40).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 40).Text) * 0.005
                    txt賞与所得C月(a - 40).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 40).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 40).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 40).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 40).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 40).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 40).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 6 covers rows 50 to 59. A Pay7 with 55 rows fills slots 1 to 5, and slots 6 to 10
        ' keep their earlier text.
        If RadioButton6.Checked = True Then

            For a As Integer = 50 To Math.Min(59, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 50).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 50).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 50).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 50 To Math.Min(59, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 50).Text = Pay12(a)("総支給額").ToString()
                    ' This is the same formula again, so its result depends on what column A of
                    ' slot a − 50 holds at this moment.
                    txt賞与社保C月(a - 50).Text = Val(txt賞与金額A月(a - 50).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 50).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 50).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 50).Text) * 0.005
                    txt賞与所得C月(a - 50).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 50).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 50).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 50).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 50).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 50).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 50).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 7 covers rows 60 to 69, which means WoIDs 61 to 70.
        If RadioButton7.Checked = True Then

            For a As Integer = 60 To Math.Min(69, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 60).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 60).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 60).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 60 To Math.Min(69, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 60).Text = Pay12(a)("総支給額").ToString()
                    txt賞与社保C月(a - 60).Text = Val(txt賞与金額A月(a - 60).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 60).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 60).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 60).Text) * 0.005
                    txt賞与所得C月(a - 60).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 60).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 60).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 60).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 60).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 60).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 60).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 8 covers rows 70 to 79, which means WoIDs 71 to 80.
        If RadioButton8.Checked = True Then

            For a As Integer = 70 To Math.Min(79, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 70).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 70).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 70).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 70 To Math.Min(79, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 70).Text = Pay12(a)("総支給額").ToString()
                    txt賞与社保C月(a - 70).Text = Val(txt賞与金額A月(a - 70).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 70).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 70).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 70).Text) * 0.005
                    txt賞与所得C月(a - 70).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 70).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 70).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 70).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 70).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 70).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 70).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 9 covers rows 80 to 89, which means WoIDs 81 to 90.
        If RadioButton9.Checked = True Then

            For a As Integer = 80 To Math.Min(89, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 80).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 80).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 80).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 80 To Math.Min(89, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 80).Text = Pay12(a)("総支給額").ToString()
                    txt賞与社保C月(a - 80).Text = Val(txt賞与金額A月(a - 80).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 80).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 80).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 80).Text) * 0.005
                    txt賞与所得C月(a - 80).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 80).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 80).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 80).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 80).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 80).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 80).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' Page 10 is the last page, covering rows 90 to 99. Rows beyond index 99, and so WoIDs
        ' above 100, are not shown by any page.
        If RadioButton10.Checked = True Then

            For a As Integer = 90 To Math.Min(99, Pay7.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay7(a)("支給年月").ToString, 2)) = 7 And _
                     Microsoft.VisualBasic.Val(Pay7(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額A月(a - 90).Text = Pay7(a)("総支給額").ToString()
                    txt賞与社保A月(a - 90).Text = Pay7(a)("社会保険料控除額の合計").ToString()
                    txt賞与所得A月(a - 90).Text = Pay7(a)("源泉所得税").ToString()
                End If
            Next

            For a As Integer = 90 To Math.Min(99, Pay12.Rows.Count - 1)
                If Microsoft.VisualBasic.Val(Microsoft.VisualBasic.Right(Pay12(a)("支給年月").ToString, 2)) = 12 And _
                     Microsoft.VisualBasic.Val(Pay12(a)("WoID").ToString) = (a + 1) Then
                    txt賞与金額C月(a - 90).Text = Pay12(a)("総支給額").ToString()
                    ' This is the same formula for the last page. The rates come from 賞与計算関連 each
                    ' time, so a rate changed there takes effect on the next call.
                    txt賞与社保C月(a - 90).Text = Val(txt賞与金額A月(a - 90).Text) * Val(賞与計算関連.txt介護保険非該当健康保険料率.Text) / 100 + Val(txt賞与金額A月(a - 90).Text) * Val(賞与計算関連.txt介護保険料率.Text) / 100 + _
                                              Val(txt賞与金額A月(a - 90).Text) * Val(賞与計算関連.txt厚生年金保険料率.Text) / 100 + Val(txt賞与金額A月(a - 90).Text) * 0.005
                    txt賞与所得C月(a - 90).Text = Pay12(a)("源泉所得税").ToString()
                End If
                txt賞与金額B月(a - 90).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保B月(a - 90).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得B月(a - 90).Text = IIf(txt賞与月2.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
                txt賞与金額D月(a - 90).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("総支給額").ToString))
                txt賞与社保D月(a - 90).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("社会保険料控除額の合計").ToString))
                txt賞与所得D月(a - 90).Text = IIf(txt賞与月4.Text = "", "", Microsoft.VisualBasic.Val(PayData(a)("源泉所得税").ToString))
            Next
            合計2()
        End If

        ' The busy cursor is set again before the formatting pass. Nothing in this method sets it
        ' back to the default.
        Cursor.Current = Cursors.WaitCursor

        '------------------金額に3桁ごとのコンマを挿入して表示し直す------------

        For a As Integer = 0 To 9

            ' Only slots with a name are regrouped; the boxes of unnamed slots keep their raw
            ' text. The pass runs for all ten slots on every page.
            If txt氏名欄(a).Text <> "" Then
                ' The monthly values below are parsed with CDec. An empty or non-numeric monthly
                ' box in a named slot throws InvalidCastException and ends the method there.
                ' Already grouped text such as "1,234" parses back to 1234, so repeating the pass
                ' is stable.
                Dim 給与1月 As Decimal
                Dim 給与2月 As Decimal
                Dim 給与3月 As Decimal
                Dim 給与4月 As Decimal
                Dim 給与5月 As Decimal
                Dim 給与6月 As Decimal
                Dim 給与7月 As Decimal
                Dim 給与8月 As Decimal
                Dim 給与9月 As Decimal
                Dim 給与10月 As Decimal
                Dim 給与11月 As Decimal
                Dim 給与12月 As Decimal
                Dim 社保1月 As Decimal
                Dim 社保2月 As Decimal
                Dim 社保3月 As Decimal
                Dim 社保4月 As Decimal
                Dim 社保5月 As Decimal
                Dim 社保6月 As Decimal
                Dim 社保7月 As Decimal
                Dim 社保8月 As Decimal
                Dim 社保9月 As Decimal
                Dim 社保10月 As Decimal
                Dim 社保11月 As Decimal
                Dim 社保12月 As Decimal
                Dim 所得1月 As Decimal
                Dim 所得2月 As Decimal
                Dim 所得3月 As Decimal
                Dim 所得4月 As Decimal
                Dim 所得5月 As Decimal
                Dim 所得6月 As Decimal
                Dim 所得7月 As Decimal
                Dim 所得8月 As Decimal
                Dim 所得9月 As Decimal
                Dim 所得10月 As Decimal
                Dim 所得11月 As Decimal
                Dim 所得12月 As Decimal

                給与1月 = CDec(txt賞与欄1(a).Text)
                給与2月 = CDec(txt賞与欄2(a).Text)
                給与3月 = CDec(txt賞与欄3(a).Text)
                給与4月 = CDec(txt賞与欄4(a).Text)
                給与5月 = CDec(txt賞与欄5(a).Text)
                給与6月 = CDec(txt賞与欄6(a).Text)
                給与7月 = CDec(txt賞与欄7(a).Text)
                給与8月 = CDec(txt賞与欄8(a).Text)
                給与9月 = CDec(txt賞与欄9(a).Text)
                給与10月 = CDec(txt賞与欄10(a).Text)
                給与11月 = CDec(txt賞与欄11(a).Text)
                給与12月 = CDec(txt賞与欄12(a).Text)

                社保1月 = CDec(txt社保欄1(a).Text)
                社保2月 = CDec(txt社保欄2(a).Text)
                社保3月 = CDec(txt社保欄3(a).Text)
                社保4月 = CDec(txt社保欄4(a).Text)
                社保5月 = CDec(txt社保欄5(a).Text)
                社保6月 = CDec(txt社保欄6(a).Text)
                社保7月 = CDec(txt社保欄7(a).Text)
                社保8月 = CDec(txt社保欄8(a).Text)
                社保9月 = CDec(txt社保欄9(a).Text)
                社保10月 = CDec(txt社保欄10(a).Text)
                社保11月 = CDec(txt社保欄11(a).Text)
                社保12月 = CDec(txt社保欄12(a).Text)

                所得1月 = CDec(txt所得欄1(a).Text)
                所得2月 = CDec(txt所得欄2(a).Text)
                所得3月 = CDec(txt所得欄3(a).Text)
                所得4月 = CDec(txt所得欄4(a).Text)
                所得5月 = CDec(txt所得欄5(a).Text)
                所得6月 = CDec(txt所得欄6(a).Text)
                所得7月 = CDec(txt所得欄7(a).Text)
                所得8月 = CDec(txt所得欄8(a).Text)
                所得9月 = CDec(txt所得欄9(a).Text)
                所得10月 = CDec(txt所得欄10(a).Text)
                所得11月 = CDec(txt所得欄11(a).Text)
                所得12月 = CDec(txt所得欄12(a).Text)

                ' The "#,##0" format groups thousands with the current culture's separator and
                ' rounds to a whole number. For example, 1234567.6 is shown as "1,234,568" and
                ' zero as "0".
                txt賞与欄1(a).Text = 給与1月.ToString("#,##0")
                txt賞与欄2(a).Text = 給与2月.ToString("#,##0")
                txt賞与欄3(a).Text = 給与3月.ToString("#,##0")
                txt賞与欄4(a).Text = 給与4月.ToString("#,##0")
                txt賞与欄5(a).Text = 給与5月.ToString("#,##0")
                txt賞与欄6(a).Text = 給与6月.ToString("#,##0")
                txt賞与欄7(a).Text = 給与7月.ToString("#,##0")
                txt賞与欄8(a).Text = 給与8月.ToString("#,##0")
                txt賞与欄9(a).Text = 給与9月.ToString("#,##0")
                txt賞与欄10(a).Text = 給与10月.ToString("#,##0")
                txt賞与欄11(a).Text = 給与11月.ToString("#,##0")
                txt賞与欄12(a).Text = 給与12月.ToString("#,##0")

                ' Insurance boxes get the same parse-and-regroup treatment as the salary boxes
                ' above.
                txt社保欄1(a).Text = 社保1月.ToString("#,##0")
                txt社保欄2(a).Text = 社保2月.ToString("#,##0")
                txt社保欄3(a).Text = 社保3月.ToString("#,##0")
                txt社保欄4(a).Text = 社保4月.ToString("#,##0")
                txt社保欄5(a).Text = 社保5月.ToString("#,##0")
                txt社保欄6(a).Text = 社保6月.ToString("#,##0")
                txt社保欄7(a).Text = 社保7月.ToString("#,##0")
                txt社保欄8(a).Text = 社保8月.ToString("#,##0")
                txt社保欄9(a).Text = 社保9月.ToString("#,##0")
                txt社保欄10(a).Text = 社保10月.ToString("#,##0")
                txt社保欄11(a).Text = 社保11月.ToString("#,##0")
                txt社保欄12(a).Text = 社保12月.ToString("#,##0")

                ' Tax boxes follow the same rule: CDec first, then grouped text written back to
                ' the same box.
                txt所得欄1(a).Text = 所得1月.ToString("#,##0")
                txt所得欄2(a).Text = 所得2月.ToString("#,##0")
                txt所得欄3(a).Text = 所得3月.ToString("#,##0")
                txt所得欄4(a).Text = 所得4月.ToString("#,##0")
                txt所得欄5(a).Text = 所得5月.ToString("#,##0")
                txt所得欄6(a).Text = 所得6月.ToString("#,##0")
                txt所得欄7(a).Text = 所得7月.ToString("#,##0")
                txt所得欄8(a).Text = 所得8月.ToString("#,##0")
                txt所得欄9(a).Text = 所得9月.ToString("#,##0")
                txt所得欄10(a).Text = 所得10月.ToString("#,##0")
                txt所得欄11(a).Text = 所得11月.ToString("#,##0")
                txt所得欄12(a).Text = 所得12月.ToString("#,##0")

                '-------------給与（小計）------------

                Dim 賞与小計1 As Decimal
                ' The subtotals are parsed with CDec as well, so an empty subtotal box in a named
                ' slot throws.
                Dim 賞与小計2 As Decimal
                Dim 賞与小計3 As Decimal

                賞与小計1 = CDec(txt賞与小計欄(a).Text)
                賞与小計2 = CDec(txt社保小計欄(a).Text)
                賞与小計3 = CDec(txt所得小計欄(a).Text)

                ' The rewrite happens after all three values are parsed, so a parse failure leaves
                ' the three boxes unchanged.
                txt賞与小計欄(a).Text = 賞与小計1.ToString("#,##0")
                txt社保小計欄(a).Text = 賞与小計2.ToString("#,##0")
                txt所得小計欄(a).Text = 賞与小計3.ToString("#,##0")

                '-------------賞与と合計------------

                Dim 賞与金額A月1 As Decimal
                ' Unlike the monthly section, the bonus, subtotal and total boxes are read with
                ' Val. An empty box becomes 0 and is shown as "0". Val stops at the first comma,
                ' so text left grouped by an earlier call, such as "46,650", reads as 46.
                Dim 賞与金額B月1 As Decimal
                Dim 賞与金額C月1 As Decimal
                Dim 賞与金額D月1 As Decimal
                Dim 賞与社保A月1 As Decimal
                Dim 賞与社保B月1 As Decimal
                Dim 賞与社保C月1 As Decimal
                Dim 賞与社保D月1 As Decimal
                Dim 賞与所得A月1 As Decimal
                Dim 賞与所得B月1 As Decimal
                Dim 賞与所得C月1 As Decimal
                Dim 賞与所得D月1 As Decimal
                Dim 賞与小計4 As Decimal
                Dim 賞与小計5 As Decimal
                Dim 賞与小計6 As Decimal
                ' These hold the three totals read from the totals boxes, which are regrouped
                ' after the bonus columns.
                Dim key As Decimal
                Dim key2 As Decimal
                Dim key3 As Decimal

                賞与金額A月1 = Val(txt賞与金額A月(a).Text)
                賞与金額B月1 = Val(txt賞与金額B月(a).Text)
                賞与金額C月1 = Val(txt賞与金額C月(a).Text)
                賞与金額D月1 = Val(txt賞与金額D月(a).Text)

                賞与社保A月1 = Val(txt賞与社保A月(a).Text)
                賞与社保B月1 = Val(txt賞与社保B月(a).Text)
                賞与社保C月1 = Val(txt賞与社保C月(a).Text)
                賞与社保D月1 = Val(txt賞与社保D月(a).Text)

                賞与所得A月1 = Val(txt賞与所得A月(a).Text)
                賞与所得B月1 = Val(txt賞与所得B月(a).Text)
                賞与所得C月1 = Val(txt賞与所得C月(a).Text)
                賞与所得D月1 = Val(txt賞与所得D月(a).Text)

                賞与小計4 = Val(txt賞与小計(a).Text)
                賞与小計5 = Val(txt賞与社保小計(a).Text)
                賞与小計6 = Val(txt賞与所得小計(a).Text)

                key = Val(txt所得(a).Text) '合計表の金額を読み込む
                ' A total box that is empty is read as 0 and rewritten as "0".
                key2 = Val(txt社保(a).Text)
                key3 = Val(txt所保(a).Text)

                ' A blank B or D box, left empty because its month box was empty, comes out here
                ' as "0". The computed column C insurance, such as 46650.75, is rounded and shown
                ' as "46,651".
                txt賞与金額A月(a).Text = 賞与金額A月1.ToString("#,##0")
                txt賞与金額B月(a).Text = 賞与金額B月1.ToString("#,##0")
                txt賞与金額C月(a).Text = 賞与金額C月1.ToString("#,##0")
                txt賞与金額D月(a).Text = 賞与金額D月1.ToString("#,##0")
                ' The insurance columns are rewritten in the same A to D order as the amounts.
                txt賞与社保A月(a).Text = 賞与社保A月1.ToString("#,##0")
                txt賞与社保B月(a).Text = 賞与社保B月1.ToString("#,##0")
                txt賞与社保C月(a).Text = 賞与社保C月1.ToString("#,##0")
                txt賞与社保D月(a).Text = 賞与社保D月1.ToString("#,##0")
                ' The tax columns follow, with the same Val-then-format rule.
                txt賞与所得A月(a).Text = 賞与所得A月1.ToString("#,##0")
                txt賞与所得B月(a).Text = 賞与所得B月1.ToString("#,##0")
                txt賞与所得C月(a).Text = 賞与所得C月1.ToString("#,##0")
                txt賞与所得D月(a).Text = 賞与所得D月1.ToString("#,##0")

                ' The subtotals are only reformatted; their values are never summed from columns A
                ' to D here.
                txt賞与小計(a).Text = 賞与小計4.ToString("#,##0")
                txt賞与社保小計(a).Text = 賞与小計5.ToString("#,##0")
                txt賞与所得小計(a).Text = 賞与小計6.ToString("#,##0")

                txt所得(a).Text = key.ToString("#,##0") '表示用変数に3桁ごとのコンマを挿入する
                txt社保(a).Text = key2.ToString("#,##0")
                txt所保(a).Text = key3.ToString("#,##0")

            End If
        Next
    End Sub

End Class
