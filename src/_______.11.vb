' Loads this form's data and prepares its grid of text boxes when the form opens. The Load handler
' fills a typed dataset table and reads the 給与 table through a direct OLE DB query. It then shows
' and hides the 個人別給与一覧表 and 賞与計算関連 forms so their Load logic runs, stepping 個人別給与一覧表 once per 給与
' row before calling its cmdFist_Click. After calling RefreshData1 and RefreshData2, it gathers
' 410 text boxes into 41 local arrays of ten and, when cmd保護 shows the protect caption, makes
' every one of them read-only. Last, it sets the form topmost and restores the normal cursor.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Partial Public Class 給与データ入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every step runs in sequence on the UI thread. The other two forms are loaded and positioned
    ''' before RefreshData1 and RefreshData2 run, and before any text box is locked.
    ''' </summary>
    Private Sub 給与データ入力_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Populates the サービス実施者 table of 給与計算体験版DBDataSet through its table adapter. An unhandled
        ' exception here ends the Load handler before any later step runs.
        Me.サービス実施者TableAdapter.Fill(Me.給与計算体験版DBDataSet.サービス実施者)
        ' Shows the wait cursor while the database reads and form loads below run synchronously.
        ' The Default assignment at the end of this handler sets it back.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Points at a fixed Access .mdb file through the Jet 4.0 OLE DB provider, which runs only
        ' in 32-bit processes. The connection is not opened here; each adapter's Fill opens and
        ' closes it because it starts out closed.
        Dim cnDB As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' Reads every column of 給与, sorted by 実施年月 and then WoID. Below, only the row count of
        ' this result is used, to decide how many times cmdNext_Click is called.
        Dim dataAdapter給与 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.実施年月, 給与.WoID;", cnDB)
        Dim dataTable給与 As New DataTable()
        ' Fill loads all rows into the DataTable and leaves the connection closed again. If 給与 has
        ' no rows, the table is empty and the stepping loop below is skipped.
        dataAdapter給与.Fill(dataTable給与)

        ' Requests focus for txt氏名1, the control that becomes index 0 of the name array built
        ' further down.
        txt氏名1.Select()


        ' On first use Visible is False, so Show followed by Hide creates the default instance,
        ' runs its Load event and leaves it hidden. The form is then stepped with cmdNext_Click
        ' once per 給与 row, and cmdFist_Click is called at the end. If the form is already visible,
        ' it is only hidden and cmdFist_Click is called, with no stepping.
        If 個人別給与一覧表.Visible = False Then
            個人別給与一覧表.Show()
            個人別給与一覧表.Hide()

            ' Example: with 3 rows in 給与, the loop runs for i = 0, 1 and 2 and calls cmdNext_Click
            ' three times. With 0 rows the guard skips the loop, but cmdFist_Click still runs
            ' afterwards.
            If dataTable給与.Rows.Count > 0 Then
                Dim i As Integer
                ' cmdNext_Click is called directly as a public method of 個人別給与一覧表, not raised by a
                ' button click. This handler's own sender and e are passed through unchanged.
                For i = 0 To dataTable給与.Rows.Count - 1 Step 1
                    個人別給与一覧表.cmdNext_Click(sender, e)
                Next i
            End If

            個人別給与一覧表.cmdFist_Click(sender, e)
        Else

            個人別給与一覧表.Hide()
            個人別給与一覧表.cmdFist_Click(sender, e)

        End If
        賞与計算関連.Show()
        賞与計算関連.Hide()

        ' 賞与計算関連 has just gone through the same Show-then-Hide sequence, so both other forms have
        ' finished loading before RefreshData1 and RefreshData2 are called.
        Call RefreshData1()
        Call RefreshData2()


        ' Sets the wait cursor again for the remaining work. It stays in place until the Default
        ' assignment at the end of this handler.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Runs the same 給与 query a second time, into a separate DataTable, over the same
        ' connection object.
        Dim dataAdapter給与1 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 ORDER BY 給与.実施年月, 給与.WoID;", cnDB)
        Dim dataTable給与1 As New DataTable()
        dataAdapter給与1.Fill(dataTable給与1)

        ' Declares 41 local TextBox arrays, each with upper bound 9 and so ten slots indexed 0 to
        ' 9. They exist only for this call. Any slot left unassigned stays Nothing and would throw
        ' a NullReferenceException in the read-only loop.
        Dim txt支給氏名(9), txt住所(9), txt給与1税込(9), txt給与2税込(9), txt給与3税込(9), _
       txt給与4税込(9), txt給与5税込(9), txt給与6税込(9), txt給与7税込(9), txt給与8税込(9), _
       txt給与9税込(9), txt給与10税込(9), txt給与11税込(9), txt給与12税込(9), txt給与社会保険1(9), _
        txt給与社会保険2(9), txt給与社会保険3(9), txt給与社会保険4(9), txt給与社会保険5(9), _
       txt給与社会保険6(9), txt給与社会保険7(9), txt給与社会保険8(9), txt給与社会保険9(9), _
        txt給与社会保険10(9), txt給与社会保険11(9), txt給与社会保険12(9), txt給与所得税1(9), _
        txt給与所得税2(9), txt給与所得税3(9), txt給与所得税4(9), txt給与所得税5(9), txt給与所得税6(9), _
       txt給与所得税7(9), txt給与所得税8(9), txt給与所得税9(9), txt給与所得税10(9), _
       txt給与所得税11(9), txt給与所得税12(9), txt給与小計(9), txt給与社会保険小計(9), txt給与所得税小計(9) As TextBox


        ' Index k holds the control whose name ends in k + 1; for example, txt氏名3 sits at index 2.
        ' Every array uses the same offset, so one index picks out one row of controls across all
        ' 41 arrays.
        txt支給氏名(0) = txt氏名1
        txt支給氏名(1) = txt氏名2
        txt支給氏名(2) = txt氏名3
        txt支給氏名(3) = txt氏名4
        txt支給氏名(4) = txt氏名5
        txt支給氏名(5) = txt氏名6
        txt支給氏名(6) = txt氏名7
        txt支給氏名(7) = txt氏名8
        txt支給氏名(8) = txt氏名9
        txt支給氏名(9) = txt氏名10

        ' txt住所 lines up with txt支給氏名 index for index; txt住所1 and txt氏名1 both sit at index 0.
        txt住所(0) = txt住所1
        txt住所(1) = txt住所2
        txt住所(2) = txt住所3
        txt住所(3) = txt住所4
        txt住所(4) = txt住所5
        txt住所(5) = txt住所6
        txt住所(6) = txt住所7
        txt住所(7) = txt住所8
        txt住所(8) = txt住所9
        txt住所(9) = txt住所10

        ' In the twelve groups txt給与1税込 through txt給与12税込, the array name carries the group number
        ' and each control's trailing number gives the slot. For example, txt給与4月7 goes into
        ' txt給与4税込(6).
        txt給与1税込(0) = txt給与1月1
        txt給与1税込(1) = txt給与1月2
        txt給与1税込(2) = txt給与1月3
        txt給与1税込(3) = txt給与1月4
        txt給与1税込(4) = txt給与1月5
        txt給与1税込(5) = txt給与1月6
        txt給与1税込(6) = txt給与1月7
        txt給与1税込(7) = txt給与1月8
        txt給与1税込(8) = txt給与1月9
        txt給与1税込(9) = txt給与1月10

        txt給与2税込(0) = txt給与2月1
        txt給与2税込(1) = txt給与2月2
        txt給与2税込(2) = txt給与2月3
        txt給与2税込(3) = txt給与2月4
        txt給与2税込(4) = txt給与2月5
        txt給与2税込(5) = txt給与2月6
        txt給与2税込(6) = txt給与2月7
        txt給与2税込(7) = txt給与2月8
        txt給与2税込(8) = txt給与2月9
        txt給与2税込(9) = txt給与2月10

        txt給与3税込(0) = txt給与3月1
        txt給与3税込(1) = txt給与3月2
        txt給与3税込(2) = txt給与3月3
        txt給与3税込(3) = txt給与3月4
        txt給与3税込(4) = txt給与3月5
        txt給与3税込(5) = txt給与3月6
        txt給与3税込(6) = txt給与3月7
        txt給与3税込(7) = txt給与3月8
        txt給与3税込(8) = txt給与3月9
        txt給与3税込(9) = txt給与3月10

        txt給与4税込(0) = txt給与4月1
        txt給与4税込(1) = txt給与4月2
        txt給与4税込(2) = txt給与4月3
        txt給与4税込(3) = txt給与4月4
        txt給与4税込(4) = txt給与4月5
        txt給与4税込(5) = txt給与4月6
        txt給与4税込(6) = txt給与4月7
        txt給与4税込(7) = txt給与4月8
        txt給与4税込(8) = txt給与4月9
        txt給与4税込(9) = txt給与4月10

        txt給与5税込(0) = txt給与5月1
        txt給与5税込(1) = txt給与5月2
        txt給与5税込(2) = txt給与5月3
        txt給与5税込(3) = txt給与5月4
        txt給与5税込(4) = txt給与5月5
        txt給与5税込(5) = txt給与5月6
        txt給与5税込(6) = txt給与5月7
        txt給与5税込(7) = txt給与5月8
        txt給与5税込(8) = txt給与5月9
        txt給与5税込(9) = txt給与5月10

        txt給与6税込(0) = txt給与6月1
        txt給与6税込(1) = txt給与6月2
        txt給与6税込(2) = txt給与6月3
        txt給与6税込(3) = txt給与6月4
        txt給与6税込(4) = txt給与6月5
        txt給与6税込(5) = txt給与6月6
        txt給与6税込(6) = txt給与6月7
        txt給与6税込(7) = txt給与6月8
        txt給与6税込(8) = txt給与6月9
        txt給与6税込(9) = txt給与6月10

        txt給与7税込(0) = txt給与7月1
        txt給与7税込(1) = txt給与7月2
        txt給与7税込(2) = txt給与7月3
        txt給与7税込(3) = txt給与7月4
        txt給与7税込(4) = txt給与7月5
        txt給与7税込(5) = txt給与7月6
        txt給与7税込(6) = txt給与7月7
        txt給与7税込(7) = txt給与7月8
        txt給与7税込(8) = txt給与7月9
        txt給与7税込(9) = txt給与7月10

        txt給与8税込(0) = txt給与8月1
        txt給与8税込(1) = txt給与8月2
        txt給与8税込(2) = txt給与8月3
        txt給与8税込(3) = txt給与8月4
        txt給与8税込(4) = txt給与8月5
        txt給与8税込(5) = txt給与8月6
        txt給与8税込(6) = txt給与8月7
        txt給与8税込(7) = txt給与8月8
        txt給与8税込(8) = txt給与8月9
        txt給与8税込(9) = txt給与8月10

        txt給与9税込(0) = txt給与9月1
        txt給与9税込(1) = txt給与9月2
        txt給与9税込(2) = txt給与9月3
        txt給与9税込(3) = txt給与9月4
        txt給与9税込(4) = txt給与9月5
        txt給与9税込(5) = txt給与9月6
        txt給与9税込(6) = txt給与9月7
        txt給与9税込(7) = txt給与9月8
        txt給与9税込(8) = txt給与9月9
        txt給与9税込(9) = txt給与9月10

        txt給与10税込(0) = txt給与10月1
        txt給与10税込(1) = txt給与10月2
        txt給与10税込(2) = txt給与10月3
        txt給与10税込(3) = txt給与10月4
        txt給与10税込(4) = txt給与10月5
        txt給与10税込(5) = txt給与10月6
        txt給与10税込(6) = txt給与10月7
        txt給与10税込(7) = txt給与10月8
        txt給与10税込(8) = txt給与10月9
        txt給与10税込(9) = txt給与10月10

        txt給与11税込(0) = txt給与11月1
        txt給与11税込(1) = txt給与11月2
        txt給与11税込(2) = txt給与11月3
        txt給与11税込(3) = txt給与11月4
        txt給与11税込(4) = txt給与11月5
        txt給与11税込(5) = txt給与11月6
        txt給与11税込(6) = txt給与11月7
        txt給与11税込(7) = txt給与11月8
        txt給与11税込(8) = txt給与11月9
        txt給与11税込(9) = txt給与11月10

        txt給与12税込(0) = txt給与12月1
        txt給与12税込(1) = txt給与12月2
        txt給与12税込(2) = txt給与12月3
        txt給与12税込(3) = txt給与12月4
        txt給与12税込(4) = txt給与12月5
        txt給与12税込(5) = txt給与12月6
        txt給与12税込(6) = txt給与12月7
        txt給与12税込(7) = txt給与12月8
        txt給与12税込(8) = txt給与12月9
        txt給与12税込(9) = txt給与12月10

        ' The txt給与社会保険1 to txt給与社会保険12 arrays follow the same layout. For example, txt給与社会保険5月10
        ' lands in txt給与社会保険5(9).
        txt給与社会保険1(0) = txt給与社会保険1月1
        txt給与社会保険1(1) = txt給与社会保険1月2
        txt給与社会保険1(2) = txt給与社会保険1月3
        txt給与社会保険1(3) = txt給与社会保険1月4
        txt給与社会保険1(4) = txt給与社会保険1月5
        txt給与社会保険1(5) = txt給与社会保険1月6
        txt給与社会保険1(6) = txt給与社会保険1月7
        txt給与社会保険1(7) = txt給与社会保険1月8
        txt給与社会保険1(8) = txt給与社会保険1月9
        txt給与社会保険1(9) = txt給与社会保険1月10

        txt給与社会保険2(0) = txt給与社会保険2月1
        txt給与社会保険2(1) = txt給与社会保険2月2
        txt給与社会保険2(2) = txt給与社会保険2月3
        txt給与社会保険2(3) = txt給与社会保険2月4
        txt給与社会保険2(4) = txt給与社会保険2月5
        txt給与社会保険2(5) = txt給与社会保険2月6
        txt給与社会保険2(6) = txt給与社会保険2月7
        txt給与社会保険2(7) = txt給与社会保険2月8
        txt給与社会保険2(8) = txt給与社会保険2月9
        txt給与社会保険2(9) = txt給与社会保険2月10

        txt給与社会保険3(0) = txt給与社会保険3月1
        txt給与社会保険3(1) = txt給与社会保険3月2
        txt給与社会保険3(2) = txt給与社会保険3月3
        txt給与社会保険3(3) = txt給与社会保険3月4
        txt給与社会保険3(4) = txt給与社会保険3月5
        txt給与社会保険3(5) = txt給与社会保険3月6
        txt給与社会保険3(6) = txt給与社会保険3月7
        txt給与社会保険3(7) = txt給与社会保険3月8
        txt給与社会保険3(8) = txt給与社会保険3月9
        txt給与社会保険3(9) = txt給与社会保険3月10

        txt給与社会保険4(0) = txt給与社会保険4月1
        txt給与社会保険4(1) = txt給与社会保険4月2
        txt給与社会保険4(2) = txt給与社会保険4月3
        txt給与社会保険4(3) = txt給与社会保険4月4
        txt給与社会保険4(4) = txt給与社会保険4月5
        txt給与社会保険4(5) = txt給与社会保険4月6
        txt給与社会保険4(6) = txt給与社会保険4月7
        txt給与社会保険4(7) = txt給与社会保険4月8
        txt給与社会保険4(8) = txt給与社会保険4月9
        txt給与社会保険4(9) = txt給与社会保険4月10

        txt給与社会保険5(0) = txt給与社会保険5月1
        txt給与社会保険5(1) = txt給与社会保険5月2
        txt給与社会保険5(2) = txt給与社会保険5月3
        txt給与社会保険5(3) = txt給与社会保険5月4
        txt給与社会保険5(4) = txt給与社会保険5月5
        txt給与社会保険5(5) = txt給与社会保険5月6
        txt給与社会保険5(6) = txt給与社会保険5月7
        txt給与社会保険5(7) = txt給与社会保険5月8
        txt給与社会保険5(8) = txt給与社会保険5月9
        txt給与社会保険5(9) = txt給与社会保険5月10

        txt給与社会保険6(0) = txt給与社会保険6月1
        txt給与社会保険6(1) = txt給与社会保険6月2
        txt給与社会保険6(2) = txt給与社会保険6月3
        txt給与社会保険6(3) = txt給与社会保険6月4
        txt給与社会保険6(4) = txt給与社会保険6月5
        txt給与社会保険6(5) = txt給与社会保険6月6
        txt給与社会保険6(6) = txt給与社会保険6月7
        txt給与社会保険6(7) = txt給与社会保険6月8
        txt給与社会保険6(8) = txt給与社会保険6月9
        txt給与社会保険6(9) = txt給与社会保険6月10

        txt給与社会保険7(0) = txt給与社会保険7月1
        txt給与社会保険7(1) = txt給与社会保険7月2
        txt給与社会保険7(2) = txt給与社会保険7月3
        txt給与社会保険7(3) = txt給与社会保険7月4
        txt給与社会保険7(4) = txt給与社会保険7月5
        txt給与社会保険7(5) = txt給与社会保険7月6
        txt給与社会保険7(6) = txt給与社会保険7月7
        txt給与社会保険7(7) = txt給与社会保険7月8
        txt給与社会保険7(8) = txt給与社会保険7月9
        txt給与社会保険7(9) = txt給与社会保険7月10

        txt給与社会保険8(0) = txt給与社会保険8月1
        txt給与社会保険8(1) = txt給与社会保険8月2
        txt給与社会保険8(2) = txt給与社会保険8月3
        txt給与社会保険8(3) = txt給与社会保険8月4
        txt給与社会保険8(4) = txt給与社会保険8月5
        txt給与社会保険8(5) = txt給与社会保険8月6
        txt給与社会保険8(6) = txt給与社会保険8月7
        txt給与社会保険8(7) = txt給与社会保険8月8
        txt給与社会保険8(8) = txt給与社会保険8月9
        txt給与社会保険8(9) = txt給与社会保険8月10

        txt給与社会保険9(0) = txt給与社会保険9月1
        txt給与社会保険9(1) = txt給与社会保険9月2
        txt給与社会保険9(2) = txt給与社会保険9月3
        txt給与社会保険9(3) = txt給与社会保険9月4
        txt給与社会保険9(4) = txt給与社会保険9月5
        txt給与社会保険9(5) = txt給与社会保険9月6
        txt給与社会保険9(6) = txt給与社会保険9月7
        txt給与社会保険9(7) = txt給与社会保険9月8
        txt給与社会保険9(8) = txt給与社会保険9月9
        txt給与社会保険9(9) = txt給与社会保険9月10

        txt給与社会保険10(0) = txt給与社会保険10月1
        txt給与社会保険10(1) = txt給与社会保険10月2
        txt給与社会保険10(2) = txt給与社会保険10月3
        txt給与社会保険10(3) = txt給与社会保険10月4
        txt給与社会保険10(4) = txt給与社会保険10月5
        txt給与社会保険10(5) = txt給与社会保険10月6
        txt給与社会保険10(6) = txt給与社会保険10月7
        txt給与社会保険10(7) = txt給与社会保険10月8
        txt給与社会保険10(8) = txt給与社会保険10月9
        txt給与社会保険10(9) = txt給与社会保険10月10

        txt給与社会保険11(0) = txt給与社会保険11月1
        txt給与社会保険11(1) = txt給与社会保険11月2
        txt給与社会保険11(2) = txt給与社会保険11月3
        txt給与社会保険11(3) = txt給与社会保険11月4
        txt給与社会保険11(4) = txt給与社会保険11月5
        txt給与社会保険11(5) = txt給与社会保険11月6
        txt給与社会保険11(6) = txt給与社会保険11月7
        txt給与社会保険11(7) = txt給与社会保険11月8
        txt給与社会保険11(8) = txt給与社会保険11月9
        txt給与社会保険11(9) = txt給与社会保険11月10

        txt給与社会保険12(0) = txt給与社会保険12月1
        txt給与社会保険12(1) = txt給与社会保険12月2
        txt給与社会保険12(2) = txt給与社会保険12月3
        txt給与社会保険12(3) = txt給与社会保険12月4
        txt給与社会保険12(4) = txt給与社会保険12月5
        txt給与社会保険12(5) = txt給与社会保険12月6
        txt給与社会保険12(6) = txt給与社会保険12月7
        txt給与社会保険12(7) = txt給与社会保険12月8
        txt給与社会保険12(8) = txt給与社会保険12月9
        txt給与社会保険12(9) = txt給与社会保険12月10


        ' The txt給与所得税 arrays repeat the pattern once more. For example, txt給与所得税12月1 goes into
        ' txt給与所得税12(0).
        txt給与所得税1(0) = txt給与所得税1月1
        txt給与所得税1(1) = txt給与所得税1月2
        txt給与所得税1(2) = txt給与所得税1月3
        txt給与所得税1(3) = txt給与所得税1月4
        txt給与所得税1(4) = txt給与所得税1月5
        txt給与所得税1(5) = txt給与所得税1月6
        txt給与所得税1(6) = txt給与所得税1月7
        txt給与所得税1(7) = txt給与所得税1月8
        txt給与所得税1(8) = txt給与所得税1月9
        txt給与所得税1(9) = txt給与所得税1月10

        txt給与所得税2(0) = txt給与所得税2月1
        txt給与所得税2(1) = txt給与所得税2月2
        txt給与所得税2(2) = txt給与所得税2月3
        txt給与所得税2(3) = txt給与所得税2月4
        txt給与所得税2(4) = txt給与所得税2月5
        txt給与所得税2(5) = txt給与所得税2月6
        txt給与所得税2(6) = txt給与所得税2月7
        txt給与所得税2(7) = txt給与所得税2月8
        txt給与所得税2(8) = txt給与所得税2月9
        txt給与所得税2(9) = txt給与所得税2月10

        txt給与所得税3(0) = txt給与所得税3月1
        txt給与所得税3(1) = txt給与所得税3月2
        txt給与所得税3(2) = txt給与所得税3月3
        txt給与所得税3(3) = txt給与所得税3月4
        txt給与所得税3(4) = txt給与所得税3月5
        txt給与所得税3(5) = txt給与所得税3月6
        txt給与所得税3(6) = txt給与所得税3月7
        txt給与所得税3(7) = txt給与所得税3月8
        txt給与所得税3(8) = txt給与所得税3月9
        txt給与所得税3(9) = txt給与所得税3月10

        txt給与所得税4(0) = txt給与所得税4月1
        txt給与所得税4(1) = txt給与所得税4月2
        txt給与所得税4(2) = txt給与所得税4月3
        txt給与所得税4(3) = txt給与所得税4月4
        txt給与所得税4(4) = txt給与所得税4月5
        txt給与所得税4(5) = txt給与所得税4月6
        txt給与所得税4(6) = txt給与所得税4月7
        txt給与所得税4(7) = txt給与所得税4月8
        txt給与所得税4(8) = txt給与所得税4月9
        txt給与所得税4(9) = txt給与所得税4月10

        txt給与所得税5(0) = txt給与所得税5月1
        txt給与所得税5(1) = txt給与所得税5月2
        txt給与所得税5(2) = txt給与所得税5月3
        txt給与所得税5(3) = txt給与所得税5月4
        txt給与所得税5(4) = txt給与所得税5月5
        txt給与所得税5(5) = txt給与所得税5月6
        txt給与所得税5(6) = txt給与所得税5月7
        txt給与所得税5(7) = txt給与所得税5月8
        txt給与所得税5(8) = txt給与所得税5月9
        txt給与所得税5(9) = txt給与所得税5月10

        txt給与所得税6(0) = txt給与所得税6月1
        txt給与所得税6(1) = txt給与所得税6月2
        txt給与所得税6(2) = txt給与所得税6月3
        txt給与所得税6(3) = txt給与所得税6月4
        txt給与所得税6(4) = txt給与所得税6月5
        txt給与所得税6(5) = txt給与所得税6月6
        txt給与所得税6(6) = txt給与所得税6月7
        txt給与所得税6(7) = txt給与所得税6月8
        txt給与所得税6(8) = txt給与所得税6月9
        txt給与所得税6(9) = txt給与所得税6月10

        txt給与所得税7(0) = txt給与所得税7月1
        txt給与所得税7(1) = txt給与所得税7月2
        txt給与所得税7(2) = txt給与所得税7月3
        txt給与所得税7(3) = txt給与所得税7月4
        txt給与所得税7(4) = txt給与所得税7月5
        txt給与所得税7(5) = txt給与所得税7月6
        txt給与所得税7(6) = txt給与所得税7月7
        txt給与所得税7(7) = txt給与所得税7月8
        txt給与所得税7(8) = txt給与所得税7月9
        txt給与所得税7(9) = txt給与所得税7月10

        txt給与所得税8(0) = txt給与所得税8月1
        txt給与所得税8(1) = txt給与所得税8月2
        txt給与所得税8(2) = txt給与所得税8月3
        txt給与所得税8(3) = txt給与所得税8月4
        txt給与所得税8(4) = txt給与所得税8月5
        txt給与所得税8(5) = txt給与所得税8月6
        txt給与所得税8(6) = txt給与所得税8月7
        txt給与所得税8(7) = txt給与所得税8月8
        txt給与所得税8(8) = txt給与所得税8月9
        txt給与所得税8(9) = txt給与所得税8月10

        txt給与所得税9(0) = txt給与所得税9月1
        txt給与所得税9(1) = txt給与所得税9月2
        txt給与所得税9(2) = txt給与所得税9月3
        txt給与所得税9(3) = txt給与所得税9月4
        txt給与所得税9(4) = txt給与所得税9月5
        txt給与所得税9(5) = txt給与所得税9月6
        txt給与所得税9(6) = txt給与所得税9月7
        txt給与所得税9(7) = txt給与所得税9月8
        txt給与所得税9(8) = txt給与所得税9月9
        txt給与所得税9(9) = txt給与所得税9月10

        txt給与所得税10(0) = txt給与所得税10月1
        txt給与所得税10(1) = txt給与所得税10月2
        txt給与所得税10(2) = txt給与所得税10月3
        txt給与所得税10(3) = txt給与所得税10月4
        txt給与所得税10(4) = txt給与所得税10月5
        txt給与所得税10(5) = txt給与所得税10月6
        txt給与所得税10(6) = txt給与所得税10月7
        txt給与所得税10(7) = txt給与所得税10月8
        txt給与所得税10(8) = txt給与所得税10月9
        txt給与所得税10(9) = txt給与所得税10月10

        txt給与所得税11(0) = txt給与所得税11月1
        txt給与所得税11(1) = txt給与所得税11月2
        txt給与所得税11(2) = txt給与所得税11月3
        txt給与所得税11(3) = txt給与所得税11月4
        txt給与所得税11(4) = txt給与所得税11月5
        txt給与所得税11(5) = txt給与所得税11月6
        txt給与所得税11(6) = txt給与所得税11月7
        txt給与所得税11(7) = txt給与所得税11月8
        txt給与所得税11(8) = txt給与所得税11月9
        txt給与所得税11(9) = txt給与所得税11月10

        txt給与所得税12(0) = txt給与所得税12月1
        txt給与所得税12(1) = txt給与所得税12月2
        txt給与所得税12(2) = txt給与所得税12月3
        txt給与所得税12(3) = txt給与所得税12月4
        txt給与所得税12(4) = txt給与所得税12月5
        txt給与所得税12(5) = txt給与所得税12月6
        txt給与所得税12(6) = txt給与所得税12月7
        txt給与所得税12(7) = txt給与所得税12月8
        txt給与所得税12(8) = txt給与所得税12月9
        txt給与所得税12(9) = txt給与所得税12月10

        ' The three 小計 arrays have no group number. Their controls numbered 1 through 10 fill
        ' indexes 0 to 9 directly, one per row.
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


        ' The comparison is exact and includes the full-width space between the two characters.
        ' Any other caption skips the loop and leaves each text box's ReadOnly setting as it
        ' already was.
        If Me.cmd保護.Text = "保　護" Then
            Dim j As Integer
            ' j runs from 0 to 9 inclusive, matching the arrays' upper bound of 9. Adding an
            ' eleventh row means raising the bound in the declarations, adding an assignment per
            ' array and raising this loop limit together; otherwise indexing past 9 throws an
            ' IndexOutOfRangeException.
            For j = 0 To 9
                ' Each pass locks one row across all 41 arrays, so the loop sets ReadOnly on 41 ×
                ' 10 = 410 text boxes. ReadOnly blocks editing but still lets the user select and
                ' copy text.
                txt支給氏名(j).ReadOnly = True
                txt住所(j).ReadOnly = True
                txt給与1税込(j).ReadOnly = True
                txt給与2税込(j).ReadOnly = True
                txt給与3税込(j).ReadOnly = True
                txt給与4税込(j).ReadOnly = True
                txt給与5税込(j).ReadOnly = True
                txt給与6税込(j).ReadOnly = True
                txt給与7税込(j).ReadOnly = True
                txt給与8税込(j).ReadOnly = True
                txt給与9税込(j).ReadOnly = True
                txt給与10税込(j).ReadOnly = True
                txt給与11税込(j).ReadOnly = True
                txt給与12税込(j).ReadOnly = True
                txt給与社会保険1(j).ReadOnly = True
                txt給与社会保険2(j).ReadOnly = True
                txt給与社会保険3(j).ReadOnly = True
                txt給与社会保険4(j).ReadOnly = True
                txt給与社会保険5(j).ReadOnly = True
                txt給与社会保険6(j).ReadOnly = True
                txt給与社会保険7(j).ReadOnly = True
                txt給与社会保険8(j).ReadOnly = True
                txt給与社会保険9(j).ReadOnly = True
                txt給与社会保険10(j).ReadOnly = True
                txt給与社会保険11(j).ReadOnly = True
                txt給与社会保険12(j).ReadOnly = True
                txt給与所得税1(j).ReadOnly = True
                txt給与所得税2(j).ReadOnly = True
                txt給与所得税3(j).ReadOnly = True
                txt給与所得税4(j).ReadOnly = True
                txt給与所得税5(j).ReadOnly = True
                txt給与所得税6(j).ReadOnly = True
                txt給与所得税7(j).ReadOnly = True
                txt給与所得税8(j).ReadOnly = True
                txt給与所得税9(j).ReadOnly = True
                txt給与所得税10(j).ReadOnly = True
                txt給与所得税11(j).ReadOnly = True
                txt給与所得税12(j).ReadOnly = True
                txt給与小計(j).ReadOnly = True
                txt給与社会保険小計(j).ReadOnly = True
                txt給与所得税小計(j).ReadOnly = True

            Next j

        End If
        ' TopMost keeps this form above every non-topmost window, even when it loses focus. It is
        ' applied only after the other two forms have been shown and hidden.
        TopMost = True

        ' Restores the normal pointer once all loading and locking is finished. If an exception is
        ' thrown earlier, the handler exits before reaching this line.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
End Class
