' Shows employees' basic pay data as a paged list of ten rows and draws a shadowed heading on a
' panel. On load the bound サービス実施者 table is filled and RefreshData shows the first page.
' RefreshData reads the joined tables through its own OleDb connection and skips the rows of
' earlier pages. It then clears and fills seventeen columns of ten text boxes, calls 合計 for the
' totals, and reformats every shown amount and total with thousands separators. The checked radio
' button holds the current page: 表示中の先頭 turns it into a starting row, and RefreshData checks the
' button for the page it shows.
Imports System.Data.OleDb
Partial Public Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shapes placed on the form; no code here reads or changes them.
    ''' </summary>
    Friend WithEvents RectangleShape55 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape54 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape53 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The data set and its adapters; Load fills only the サービス実施者 table, and the list itself is
    ''' read separately by RefreshData.
    ''' </summary>
    Friend WithEvents 給与計算DBDataSet As PayrollAccountingTrial.給与計算体験版DBDataSet
    Friend WithEvents サービス実施者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents サービス実施者TableAdapter As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.サービス実施者TableAdapter
    Friend WithEvents TableAdapterManager As PayrollAccountingTrial.給与計算体験版DBDataSetTableAdapters.TableAdapterManager

    ''' <summary>
    ''' Draws the heading text on the painted surface, first as a silver shadow and then as a purple
    ''' copy on top.
    ''' </summary>
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim HFont As New Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim Font1 As Font = New Font("MS UI Gothic", 23, FontStyle.Regular)

        Dim SB1 As New System.Drawing.SolidBrush(Color.Silver) '「影」の色を指定
        Dim SB2 As New System.Drawing.SolidBrush(Color.Purple) '「本体」の色を指定
        Dim Text As String


        ' The first four characters of the short date are taken as the year and implicitly
        ' converted to a number. For example, a date starting "2015" gives 2015 - 1988 = 27, so
        ' the heading ends in "（H27年度）".
        Text = Label241.Text & "（H" & Strings.Left(Date.Now.ToShortDateString, 4) - 1988 & "年度）"
        ' The shadow is drawn 4 pixels right and down of the body and must be drawn first, or it
        ' would cover the purple text.
        e.Graphics.DrawString(Text, HFont, SB1, 42, 25)
        e.Graphics.DrawString(Text, HFont, SB2, 38, 21)
        ' New fonts and brushes are made on each paint, so they are released here to avoid
        ' building up GDI handles.
        HFont.Dispose() : Font1.Dispose()
        SB1.Dispose() : SB2.Dispose()
    End Sub

    ''' <summary>
    ''' Runs whenever Panel1 is repainted, so the heading is redrawn after the panel is covered or
    ''' resized.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

        ' SW is set just before the test, so the heading is drawn on every paint of this panel.
        SW = True
        If SW = True Then 作成(e)

        'Panelの背景を白くする
        If SW = False Then
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub


    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' After this form closes, the 基本データ form is shown again.
        Me.Close()
        基本データ.Show()
    End Sub

    Private Sub 基本データ一覧表_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fills the サービス実施者 table of the bound data set; the list rows come from
        ' RefreshData.
        Me.サービス実施者TableAdapter.Fill(Me.給与計算DBDataSet.サービス実施者)
        ' Passing 0 opens the list on its first page rather than on whatever page button is
        ' checked.
        RefreshData(0)
    End Sub
    ''' <summary>
    ''' The position of the first person of the checked page: 0 for RadioButton1, 10 for RadioButton2,
    ''' and so on.
    ''' </summary>
    Private Function 表示中の先頭() As Integer
        ' FindIndex gives -1 when no button is checked, and Math.Max turns that into page 0. For
        ' example, with RadioButton3 checked, the index is 2 and the result is 20.
        Return Math.Max(Array.FindIndex({RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10}, Function(r) r.Checked), 0) * 10
    End Function
    ''' <summary>
    ''' This loads every employee's basic data and fills the ten fixed rows, then the column totals.
    ''' It shows the ten matching rows from 先頭 on (0 for the first page, 10 for the second, and so
    ''' on; left out, as after 保存, the checked page's) and requires no NULL amounts except the two
    ''' guarded ones.
    ''' </summary>
    Private Sub RefreshData(Optional ByVal 先頭 As Integer = -1)
        ' The default of -1 marks an omitted argument; any negative value means the page of the
        ' checked button.
        If 先頭 < 0 Then 先頭 = 表示中の先頭()
        Dim MyConnection As OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Because of the inner join, an employee appears only when WoID matches a サービス実施者 整理番号.
        ' Ordering by WoID fixes which people fall on each page of ten.
        Dim myAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SELECT " & "基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", MyConnection)
        Dim myDataTable As DataTable = New DataTable
        myAdapter.Fill(myDataTable)
        ' The rows before 先頭 belong to the earlier pages.
        For n As Integer = 1 To Math.Min(先頭, myDataTable.Rows.Count)
            ' Removing row 0 repeatedly drops the leading rows. Math.Min stops the loop when the
            ' table runs out: with 先頭 = 20 and 25 rows, 20 rows go and 5 are left.
            myDataTable.Rows.RemoveAt(0)
        Next

        '一覧表の表示
        Dim 合計1, 合計2, 合計3, 合計4, 合計5, 合計6, 合計7, 合計8, 合計9, 合計10, 合計11, 合計12, 合計13, 合計14, 合計15, 合計16 As Decimal

        ' Each column has exactly ten boxes, indexes 0 to 9, so the display loops stop at the tenth row.
        Dim txt氏名(9), txt基本給(9), txt時給(9),
            txt残業単価(9), txt深夜残業単価(9), txt休日残業単価(9), txt家族手当(9), txt業務手当(9), txt課税分交通費(9), txt非課税分交通費(9),
            txt標準報酬月額(9), txt該当(9), txt厚生年金保険標準報酬月額(9), txt雇用保険(9), txt扶養家族数(9), txt住民税(9), txt積立金(9) As TextBox

        '文字列型
        txt氏名(0) = txt氏名1 : txt氏名(1) = txt氏名2 : txt氏名(2) = txt氏名3 : txt氏名(3) = txt氏名4 : txt氏名(4) = txt氏名5
        txt氏名(5) = txt氏名6 : txt氏名(6) = txt氏名7 : txt氏名(7) = txt氏名8 : txt氏名(8) = txt氏名9 : txt氏名(9) = txt氏名10
        '数値型
        txt基本給(0) = txtイ1 : txt基本給(1) = txtイ2 : txt基本給(2) = txtイ3 : txt基本給(3) = txtイ4 : txt基本給(4) = txtイ5
        txt基本給(5) = txtイ6 : txt基本給(6) = txtイ7 : txt基本給(7) = txtイ8 : txt基本給(8) = txtイ9 : txt基本給(9) = txtイ10

        txt時給(0) = txtロ1 : txt時給(1) = txtロ2 : txt時給(2) = txtロ3 : txt時給(3) = txtロ4 : txt時給(4) = txtロ5
        txt時給(5) = txtロ6 : txt時給(6) = txtロ7 : txt時給(7) = txtロ8 : txt時給(8) = txtロ9 : txt時給(9) = txtロ10

        txt残業単価(0) = txtハ1 : txt残業単価(1) = txtハ2 : txt残業単価(2) = txtハ3 : txt残業単価(3) = txtハ4 : txt残業単価(4) = txtハ5
        txt残業単価(5) = txtハ6 : txt残業単価(6) = txtハ7 : txt残業単価(7) = txtハ8 : txt残業単価(8) = txtハ9 : txt残業単価(9) = txtハ10

        txt深夜残業単価(0) = txtニ1 : txt深夜残業単価(1) = txtニ2 : txt深夜残業単価(2) = txtニ3 : txt深夜残業単価(3) = txtニ4 : txt深夜残業単価(4) = txtニ5
        txt深夜残業単価(5) = txtニ6 : txt深夜残業単価(6) = txtニ7 : txt深夜残業単価(7) = txtニ8 : txt深夜残業単価(8) = txtニ9 : txt深夜残業単価(9) = txtニ10

        txt休日残業単価(0) = txtホ1 : txt休日残業単価(1) = txtホ2 : txt休日残業単価(2) = txtホ3 : txt休日残業単価(3) = txtホ4 : txt休日残業単価(4) = txtホ5
        txt休日残業単価(5) = txtホ6 : txt休日残業単価(6) = txtホ7 : txt休日残業単価(7) = txtホ8 : txt休日残業単価(8) = txtホ9 : txt休日残業単価(9) = txtホ10

        txt家族手当(0) = txtヘ1 : txt家族手当(1) = txtヘ2 : txt家族手当(2) = txtヘ3 : txt家族手当(3) = txtヘ4 : txt家族手当(4) = txtヘ5
        txt家族手当(5) = txtヘ6 : txt家族手当(6) = txtヘ7 : txt家族手当(7) = txtヘ8 : txt家族手当(8) = txtヘ9 : txt家族手当(9) = txtヘ10

        txt業務手当(0) = txtト1 : txt業務手当(1) = txtト2 : txt業務手当(2) = txtト3 : txt業務手当(3) = txtト4 : txt業務手当(4) = txtト5
        txt業務手当(5) = txtト6 : txt業務手当(6) = txtト7 : txt業務手当(7) = txtト8 : txt業務手当(8) = txtト9 : txt業務手当(9) = txtト10

        txt課税分交通費(0) = txtチ1 : txt課税分交通費(1) = txtチ2 : txt課税分交通費(2) = txtチ3 : txt課税分交通費(3) = txtチ4 : txt課税分交通費(4) = txtチ5
        txt課税分交通費(5) = txtチ6 : txt課税分交通費(6) = txtチ7 : txt課税分交通費(7) = txtチ8 : txt課税分交通費(8) = txtチ9 : txt課税分交通費(9) = txtチ10

        txt非課税分交通費(0) = txtリ1 : txt非課税分交通費(1) = txtリ2 : txt非課税分交通費(2) = txtリ3 : txt非課税分交通費(3) = txtリ4 : txt非課税分交通費(4) = txtリ5
        txt非課税分交通費(5) = txtリ6 : txt非課税分交通費(6) = txtリ7 : txt非課税分交通費(7) = txtリ8 : txt非課税分交通費(8) = txtリ9 : txt非課税分交通費(9) = txtリ10

        '数値型
        txt標準報酬月額(0) = txtA1 : txt標準報酬月額(1) = txtA2 : txt標準報酬月額(2) = txtA3 : txt標準報酬月額(3) = txtA4 : txt標準報酬月額(4) = txtA5
        txt標準報酬月額(5) = txtA6 : txt標準報酬月額(6) = txtA7 : txt標準報酬月額(7) = txtA8 : txt標準報酬月額(8) = txtA9 : txt標準報酬月額(9) = txtA10
        txt該当(0) = txtB1 : txt該当(1) = txtB2 : txt該当(2) = txtB3 : txt該当(3) = txtB4 : txt該当(4) = txtB5
        txt該当(5) = txtB6 : txt該当(6) = txtB7 : txt該当(7) = txtB8 : txt該当(8) = txtB9 : txt該当(9) = txtB10
        '数値型
        txt厚生年金保険標準報酬月額(0) = txtC1 : txt厚生年金保険標準報酬月額(1) = txtC2 : txt厚生年金保険標準報酬月額(2) = txtC3 : txt厚生年金保険標準報酬月額(3) = txtC4 : txt厚生年金保険標準報酬月額(4) = txtC5
        txt厚生年金保険標準報酬月額(5) = txtC6 : txt厚生年金保険標準報酬月額(6) = txtC7 : txt厚生年金保険標準報酬月額(7) = txtC8 : txt厚生年金保険標準報酬月額(8) = txtC9 : txt厚生年金保険標準報酬月額(9) = txtC10

        txt雇用保険(0) = txtD1 : txt雇用保険(1) = txtD2 : txt雇用保険(2) = txtD3 : txt雇用保険(3) = txtD4 : txt雇用保険(4) = txtD5
        txt雇用保険(5) = txtD6 : txt雇用保険(6) = txtD7 : txt雇用保険(7) = txtD8 : txt雇用保険(8) = txtD9 : txt雇用保険(9) = txtD10

        txt扶養家族数(0) = txtE1 : txt扶養家族数(1) = txtE2 : txt扶養家族数(2) = txtE3 : txt扶養家族数(3) = txtE4 : txt扶養家族数(4) = txtE5
        txt扶養家族数(5) = txtE6 : txt扶養家族数(6) = txtE7 : txt扶養家族数(7) = txtE8 : txt扶養家族数(8) = txtE9 : txt扶養家族数(9) = txtE10

        txt住民税(0) = txtF1 : txt住民税(1) = txtF2 : txt住民税(2) = txtF3 : txt住民税(3) = txtF4 : txt住民税(4) = txtF5
        txt住民税(5) = txtF6 : txt住民税(6) = txtF7 : txt住民税(7) = txtF8 : txt住民税(8) = txtF9 : txt住民税(9) = txtF10

        txt積立金(0) = txtG1 : txt積立金(1) = txtG2 : txt積立金(2) = txtG3 : txt積立金(3) = txtG4 : txt積立金(4) = txtG5
        txt積立金(5) = txtG6 : txt積立金(6) = txtG7 : txt積立金(7) = txtG8 : txt積立金(8) = txtG9 : txt積立金(9) = txtG10

        ' Every row is cleared first, so no one from the page shown before is left, and the page's
        ' button is checked, since 保存 writes to the people of the checked page.
        For Each 列 As TextBox() In {txt氏名, txt基本給, txt時給, txt残業単価, txt深夜残業単価, txt休日残業単価, txt家族手当, txt業務手当, txt課税分交通費, txt非課税分交通費, txt標準報酬月額, txt該当, txt厚生年金保険標準報酬月額, txt雇用保険, txt扶養家族数, txt住民税, txt積立金}
            For Each 欄 As TextBox In 列 : 欄.Text = "" : Next
        Next
        ' 先頭 \ 10 picks the button, so 先頭 must be 0 to 99. For example, 15 gives 1, which is
        ' RadioButton2.
        Dim ページ() As RadioButton = {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10}
        ページ(先頭 \ 10).Checked = True

        '表示
        Dim Counter As Integer
        ' With no rows left, Rows.Count - 1 is -1 and the loop does not run, so the page stays
        ' blank. With 4 rows, only boxes 0 to 3 are filled.
        For Counter = 0 To Math.Min(9, myDataTable.Rows.Count - 1)
            ' A NULL field becomes an empty string through ToString, which the guarded conversions
            ' below rely on.
            txt氏名(Counter).Text = myDataTable(Counter).Item("氏名").ToString
            txt基本給(Counter).Text = myDataTable(Counter).Item("基本給").ToString
            txt時給(Counter).Text = myDataTable(Counter).Item("時給").ToString
            txt残業単価(Counter).Text = myDataTable(Counter).Item("残業単価").ToString
            txt深夜残業単価(Counter).Text = myDataTable(Counter).Item("深夜残業単価").ToString
            txt休日残業単価(Counter).Text = myDataTable(Counter).Item("休日残業単価").ToString
            txt家族手当(Counter).Text = myDataTable(Counter).Item("家族手当").ToString
            txt業務手当(Counter).Text = myDataTable(Counter).Item("業務手当").ToString
            txt課税分交通費(Counter).Text = myDataTable(Counter).Item("課税分交通費").ToString
            txt非課税分交通費(Counter).Text = myDataTable(Counter).Item("非課税分交通費").ToString
            txt標準報酬月額(Counter).Text = myDataTable(Counter).Item("健康保険標準報酬月額").ToString
            txt該当(Counter).Text = myDataTable(Counter).Item("介護保険40歳以上65歳未満に該当").ToString
            txt厚生年金保険標準報酬月額(Counter).Text = myDataTable(Counter).Item("厚生年金保険標準報酬月額").ToString
            txt雇用保険(Counter).Text = myDataTable(Counter).Item("雇用保険の加入").ToString
            txt扶養家族数(Counter).Text = myDataTable(Counter).Item("扶養家族数").ToString
            txt住民税(Counter).Text = myDataTable(Counter).Item("住民税第2回目以降").ToString
            txt積立金(Counter).Text = myDataTable(Counter).Item("積立金").ToString
        Next
        '合計を求める
        合計()


        Dim flag1, flag2 As Integer
        Dim data1, data2, data3, data4, data5, data6, data7, data8, data9, data10, data11 As Decimal
        Dim data15, data17 As Boolean
        Dim data13, data14, data16, data18, data19, data20, data21, data22, data23 As Decimal
        ' This second pass reads back the raw values just written to the boxes and replaces them
        ' with display text. It covers the same row range as the filling loop, so blank rows are
        ' not converted.
        For flag1 = 0 To Math.Min(9, myDataTable.Rows.Count - 1)
            ' CDec parses the text using the current culture.
            data1 = CDec(txt基本給(flag1).Text)
            data2 = CDec(txt時給(flag1).Text)
            data3 = CDec(txt残業単価(flag1).Text)
            data4 = CDec(txt深夜残業単価(flag1).Text)
            data5 = CDec(txt休日残業単価(flag1).Text)
            data6 = CDec(txt家族手当(flag1).Text)
            data7 = CDec(txt業務手当(flag1).Text)
            data8 = CDec(txt課税分交通費(flag1).Text)
            data9 = CDec(txt非課税分交通費(flag1).Text)

            ' A blank box counts as 0 for the two standard monthly amounts, so a NULL there still
            ' shows as "0".
            data10 = CDec(IIf(txt標準報酬月額(flag1).Text = "", 0, txt標準報酬月額(flag1).Text))
            ' A Boolean column's ToString gives "True" or "False", which CBool turns back into a
            ' flag.
            data15 = CBool(txt該当(flag1).Text)
            data13 = CDec(IIf(txt厚生年金保険標準報酬月額(flag1).Text = "", 0, txt厚生年金保険標準報酬月額(flag1).Text))
            data17 = CBool(txt雇用保険(flag1).Text)
            data19 = CDec(txt扶養家族数(flag1).Text)
            data21 = CDec(txt住民税(flag1).Text)
            data23 = CDec(txt積立金(flag1).Text)


            ' The "#,##0" format adds group separators and drops decimals, so 1234567.4 shows as
            ' "1,234,567".
            txt基本給(flag1).Text = data1.ToString("#,##0")
            txt時給(flag1).Text = data2.ToString("#,##0")
            txt残業単価(flag1).Text = data3.ToString("#,##0")
            txt深夜残業単価(flag1).Text = data4.ToString("#,##0")
            txt休日残業単価(flag1).Text = data5.ToString("#,##0")
            txt家族手当(flag1).Text = data6.ToString("#,##0")
            txt業務手当(flag1).Text = data7.ToString("#,##0")
            txt課税分交通費(flag1).Text = data8.ToString("#,##0")
            txt非課税分交通費(flag1).Text = data9.ToString("#,##0")

            txt標準報酬月額(flag1).Text = data10.ToString("#,##0")
            ' A set flag is shown as a check mark and a cleared flag as an empty box, so these two
            ' columns no longer hold "True" or "False" text after this pass.
            If data15 = True Then txt該当(flag1).Text = "☑" Else txt該当(flag1).Text = ""
            txt厚生年金保険標準報酬月額(flag1).Text = data13.ToString("#,##0")
            If data17 = True Then txt雇用保険(flag1).Text = "☑" Else txt雇用保険(flag1).Text = ""
            txt扶養家族数(flag1).Text = data19.ToString("#,##0")
            txt住民税(flag1).Text = data21.ToString("#,##0")
            txt積立金(flag1).Text = data23.ToString("#,##0")

        Next
        合計1 = CDec(txtイ合計.Text)
        合計2 = CDec(txtロ合計.Text)
        合計3 = CDec(txtハ合計.Text)
        合計4 = CDec(txtニ合計.Text)
        合計5 = CDec(txtホ合計.Text)
        合計6 = CDec(txtヘ合計.Text)
        合計7 = CDec(txtト合計.Text)
        合計8 = CDec(txtチ合計.Text)
        合計9 = CDec(txtリ合計.Text)
        合計10 = CDec(txtA合計.Text)
        合計11 = CDec(txtB合計.Text)
        合計12 = CDec(txtC合計.Text)
        合計13 = CDec(txtD合計.Text)
        合計14 = CDec(txtE合計.Text)
        合計15 = CDec(txtF合計.Text)
        合計16 = CDec(txtG合計.Text)

        ' The totals that 合計 wrote into the total boxes are read back into 合計1 to 合計16 and
        ' rewritten here in the same separated format as the rows.
        txtイ合計.Text = 合計1.ToString("#,##0")
        txtロ合計.Text = 合計2.ToString("#,##0")
        txtハ合計.Text = 合計3.ToString("#,##0")
        txtニ合計.Text = 合計4.ToString("#,##0")
        txtホ合計.Text = 合計5.ToString("#,##0")
        txtヘ合計.Text = 合計6.ToString("#,##0")
        txtト合計.Text = 合計7.ToString("#,##0")
        txtチ合計.Text = 合計8.ToString("#,##0")
        txtリ合計.Text = 合計9.ToString("#,##0")
        txtA合計.Text = 合計10.ToString("#,##0")
        txtB合計.Text = 合計11.ToString("#,##0")
        txtC合計.Text = 合計12.ToString("#,##0")
        txtD合計.Text = 合計13.ToString("#,##0")
        txtE合計.Text = 合計14.ToString("#,##0")
        txtF合計.Text = 合計15.ToString("#,##0")
        txtG合計.Text = 合計16.ToString("#,##0")

    End Sub

End Class
