Imports System.Data.OleDb

Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the form regains focus, so both tables are reread every time.
    ''' </summary>
    Private Sub 賞与一覧表_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each Fill opens and closes the shared connection by itself, so no explicit Open or Close
        ' is needed here.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim adp As New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションA ORDER BY WoID;", cn)
        Dim dt As New DataTable
        Dim adp2 As OleDbDataAdapter
        ' Both tables are sorted by WoID, so dt(0) and dt(1) are the rows with the lowest and
        ' second-lowest WoID.
        adp.Fill(dt)

        '賞与計算の読み込み
        adp2 = New OleDbDataAdapter("SELECT * FROM 給与賞与シミュレーションB ORDER BY WoID;", cn)
        Dim dt2 As New DataTable
        adp2.Fill(dt2)

        '賞与総額をデータ表より取得
        If dt.Rows.Count > 1 AndAlso dt2.Rows.Count > 1 Then
            ' Val gives 0 for non-numeric text, so only a box holding 1 gets filled.
            If Val(txt賞与額1.Text) = 1 Then
                ' Compares the second rows by WoID as text; both tables need at least two rows.
                If dt(1).Item("賞与総額").ToString = dt2(1).Item("賞与総額").ToString Then
                    ' Example: txt賞与額1 holds "1", and the second rows of both tables hold "300000"
                    ' in 賞与総額. If dt(0) holds "500000", the box becomes "500000". If the two
                    ' second rows differ, the box keeps "1".
                    txt賞与額1.Text = dt(0).Item("賞与総額").ToString
                End If
            End If
        End If

    End Sub
    'この画面を閉じたら賞与計算の画面を見せる
    Private Sub 賞与一覧表_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        賞与計算.Show()
    End Sub
    'この画面を閉じる
    Private Sub cmd閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd閉じる.Click
        ' Closing raises FormClosing, which shows 賞与計算 again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The per-person list opens alongside this form, which stays open.
    ''' </summary>
    Private Sub cmd個人別帳票一覧表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd個人別帳票一覧表.Click
        個人別賞与一覧表.Show()
    End Sub

    Private Sub cmd保存ボ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd保存ボ.Click
        保存()
    End Sub

    'フォーム上の文字を印刷する設定
    Private Sub 作成(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The font and both brushes are created on every paint and disposed at the end, so
        ' repeated repaints do not hold graphics handles.
        Dim HFont As New Font("MS UI Gothic", 18, FontStyle.Regular)
        Dim SB1 As New System.Drawing.SolidBrush(Color.Silver) '「影」の色を指定
        Dim SB2 As New System.Drawing.SolidBrush(Color.Purple) '「本体」の色を指定
        ' Arithmetic binds tighter than &, so the year is computed first. In 2018 this gives
        ' Label64.Text & "H30年度）".
        Dim Text As String = Label64.Text & "H" & Year(Now) - 1988 & "年度）"
        ' The silver copy is drawn 4 pixels right and down of the purple one and drawn first, so
        ' it shows as a shadow behind the purple text.
        e.Graphics.DrawString(Text, HFont, SB1, 8, 12)
        e.Graphics.DrawString(Text, HFont, SB2, 4, 8)
        HFont.Dispose()
        SB1.Dispose()
        SB2.Dispose()
    End Sub

    ''' <summary>
    ''' Each repaint of Panel1 redraws the heading through 作成 with this event's Graphics.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        SW = True
        If SW = True Then
            作成(e)
        Else
            e.Graphics.Clear(Me.BackColor)
        End If
    End Sub

    ''' <summary>
    ''' 整理番号順で1～10人目の賞与一覧表を作成する。RadioButton2～10と同じ手順で、算出率の表は
    ''' 扶養家族数nの列2n+1（以上）と2n+2（未満）を千円単位で読む。
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' The last two characters of cbo実施年月 (format "H" + two-digit era year + "." + month, as
        ' rebuilt further down) choose the bonus period. Months 8–10 map to this era year's ".07".
        ' Every other month falls back to the previous era year's ".07" first.
        Dim 支給年月 As String
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            支給年月 = "H" & Year(Now) - 1988 & ".07"
        Else
            支給年月 = "H" & Year(Now) - 1989 & ".07"
        End If
        ' Months 1–5 override that fallback with the previous era year's ".12". For example,
        ' "H30.03" run in 2018 gives "H29.12".
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            支給年月 = "H" & Year(Now) - 1989 & ".12"
        End If
        ' For months 6, 7, 11 and 12, the period is set anew. If the combo's era year is the
        ' current one, the current month picks ".07" (before November) or ".12". Otherwise the
        ' combo text is used unchanged.
        If Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Microsoft.VisualBasic.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Mid takes the two-digit era year and late binding adds 1988, so "30" becomes 2018
            ' for comparison with the calendar year.
            If Mid(登録.cbo実施年月.Text, 2, 2) + 1988 = Year(Now) Then
                支給年月 = "H" & Year(Now) - 1988 & IIf(Month(Now) < 11, ".07", ".12")
            Else
                支給年月 = 登録.cbo実施年月.Text
            End If
        End If

        ' One connection serves every adapter in this handler, including those created inside the
        ' loop.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        ' Rows are ordered by 整理番号, so row i goes to on-screen person i+1.
        Dim da1 As New OleDbDataAdapter("SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", cn)
        Dim dt1 As New DataTable
        da1.Fill(dt1)
        ' 扶養家族数 is taken from 基本データ by row position after sorting by WoID, not matched by id.
        Dim da2 As New OleDbDataAdapter("SELECT * FROM 基本データ ORDER BY WoID", cn)
        Dim dt2 As New DataTable
        da2.Fill(dt2)
        ' OleDb binds ? parameters by position; only the value of 支給年月 matters, not the parameter
        ' name.
        Dim da3 As New OleDbDataAdapter("SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", cn)
        da3.SelectCommand.Parameters.AddWithValue("@支給年月", 支給年月)
        Dim dt3 As New DataTable
        da3.Fill(dt3)

        ' Index 0–9 of each control array is on-screen row 1–10, so every table row i fills the
        ' controls at index i.
        Dim t氏名() As TextBox = {txt氏名1, txt氏名2, txt氏名3, txt氏名4, txt氏名5, txt氏名6, txt氏名7, txt氏名8, txt氏名9, txt氏名10}
        Dim chk健康保険厚生年金加入() As CheckBox = {chk健康保険厚生年金加入1, chk健康保険厚生年金加入2, chk健康保険厚生年金加入3, chk健康保険厚生年金加入4, chk健康保険厚生年金加入5, chk健康保険厚生年金加入6, chk健康保険厚生年金加入7, chk健康保険厚生年金加入8, chk健康保険厚生年金加入9, chk健康保険厚生年金加入10}
        Dim chk介護保険該当() As CheckBox = {chk介護保険該当1, chk介護保険該当2, chk介護保険該当3, chk介護保険該当4, chk介護保険該当5, chk介護保険該当6, chk介護保険該当7, chk介護保険該当8, chk介護保険該当9, chk介護保険該当10}
        Dim chk雇用保険加入() As CheckBox = {chk雇用保険に加入1, chk雇用保険に加入2, chk雇用保険に加入3, chk雇用保険に加入4, chk雇用保険に加入5, chk雇用保険に加入6, chk雇用保険に加入7, chk雇用保険に加入8, chk雇用保険に加入9, chk雇用保険に加入10}
        Dim t扶養家族数() As TextBox = {txt扶養家族数1, txt扶養家族数2, txt扶養家族数3, txt扶養家族数4, txt扶養家族数5, txt扶養家族数6, txt扶養家族数7, txt扶養家族数8, txt扶養家族数9, txt扶養家族数10}
        Dim t前月の課税対象額() As TextBox = {txt前月の課税対象額1, txt前月の課税対象額2, txt前月の課税対象額3, txt前月の課税対象額4, txt前月の課税対象額5, txt前月の課税対象額6, txt前月の課税対象額7, txt前月の課税対象額8, txt前月の課税対象額9, txt前月の課税対象額10}
        Dim t課税対象額に対する所得税率() As TextBox = {txt課税対象額に対する所得税率1, txt課税対象額に対する所得税率2, txt課税対象額に対する所得税率3, txt課税対象額に対する所得税率4, txt課税対象額に対する所得税率5, txt課税対象額に対する所得税率6, txt課税対象額に対する所得税率7, txt課税対象額に対する所得税率8, txt課税対象額に対する所得税率9, txt課税対象額に対する所得税率10}
        Dim t賞与額() As TextBox = {txt賞与額1, txt賞与額2, txt賞与額3, txt賞与額4, txt賞与額5, txt賞与額6, txt賞与額7, txt賞与額8, txt賞与額9, txt賞与額10}
        Dim t賞与及び諸手当の合計() As TextBox = {txt賞与及び諸手当の合計1, txt賞与及び諸手当の合計2, txt賞与及び諸手当の合計3, txt賞与及び諸手当の合計4, txt賞与及び諸手当の合計5, txt賞与及び諸手当の合計6, txt賞与及び諸手当の合計7, txt賞与及び諸手当の合計8, txt賞与及び諸手当の合計9, txt賞与及び諸手当の合計10}
        Dim tその他の非課税分() As TextBox = {txtその他の非課税分1, txtその他の非課税分2, txtその他の非課税分3, txtその他の非課税分4, txtその他の非課税分5, txtその他の非課税分6, txtその他の非課税分7, txtその他の非課税分8, txtその他の非課税分9, txtその他の非課税分10}
        Dim t総支給額() As TextBox = {txt総支給額1, txt総支給額2, txt総支給額3, txt総支給額4, txt総支給額5, txt総支給額6, txt総支給額7, txt総支給額8, txt総支給額9, txt総支給額10}
        Dim t健康保険料() As TextBox = {txt健康保険料1, txt健康保険料2, txt健康保険料3, txt健康保険料4, txt健康保険料5, txt健康保険料6, txt健康保険料7, txt健康保険料8, txt健康保険料9, txt健康保険料10}
        Dim t介護保険料() As TextBox = {txt介護保険料1, txt介護保険料2, txt介護保険料3, txt介護保険料4, txt介護保険料5, txt介護保険料6, txt介護保険料7, txt介護保険料8, txt介護保険料9, txt介護保険料10}
        Dim t厚生年金保険料() As TextBox = {txt厚生年金保険料1, txt厚生年金保険料2, txt厚生年金保険料3, txt厚生年金保険料4, txt厚生年金保険料5, txt厚生年金保険料6, txt厚生年金保険料7, txt厚生年金保険料8, txt厚生年金保険料9, txt厚生年金保険料10}
        Dim t雇用保険料() As TextBox = {txt雇用保険料1, txt雇用保険料2, txt雇用保険料3, txt雇用保険料4, txt雇用保険料5, txt雇用保険料6, txt雇用保険料7, txt雇用保険料8, txt雇用保険料9, txt雇用保険料10}
        Dim t社会保険料調整額() As TextBox = {txt社会保険料調整額1, txt社会保険料調整額2, txt社会保険料調整額3, txt社会保険料調整額4, txt社会保険料調整額5, txt社会保険料調整額6, txt社会保険料調整額7, txt社会保険料調整額8, txt社会保険料調整額9, txt社会保険料調整額10}
        Dim t社会保険料控除額の合計() As TextBox = {txt社会保険料控除額の合計1, txt社会保険料控除額の合計2, txt社会保険料控除額の合計3, txt社会保険料控除額の合計4, txt社会保険料控除額の合計5, txt社会保険料控除額の合計6, txt社会保険料控除額の合計7, txt社会保険料控除額の合計8, txt社会保険料控除額の合計9, txt社会保険料控除額の合計10}
        Dim t課税対象額() As TextBox = {txt課税対象額1, txt課税対象額2, txt課税対象額3, txt課税対象額4, txt課税対象額5, txt課税対象額6, txt課税対象額7, txt課税対象額8, txt課税対象額9, txt課税対象額10}
        Dim t源泉所得税() As TextBox = {txt源泉所得税1, txt源泉所得税2, txt源泉所得税3, txt源泉所得税4, txt源泉所得税5, txt源泉所得税6, txt源泉所得税7, txt源泉所得税8, txt源泉所得税9, txt源泉所得税10}
        Dim t住民税() As TextBox = {txt住民税1, txt住民税2, txt住民税3, txt住民税4, txt住民税5, txt住民税6, txt住民税7, txt住民税8, txt住民税9, txt住民税10}
        Dim t税金等控除額の合計() As TextBox = {txt税金等控除額の合計1, txt税金等控除額の合計2, txt税金等控除額の合計3, txt税金等控除額の合計4, txt税金等控除額の合計5, txt税金等控除額の合計6, txt税金等控除額の合計7, txt税金等控除額の合計8, txt税金等控除額の合計9, txt税金等控除額の合計10}
        Dim t総控除額() As TextBox = {txt総控除額1, txt総控除額2, txt総控除額3, txt総控除額4, txt総控除額5, txt総控除額6, txt総控除額7, txt総控除額8, txt総控除額9, txt総控除額10}
        Dim t税還付() As TextBox = {txt税還付1, txt税還付2, txt税還付3, txt税還付4, txt税還付5, txt税還付6, txt税還付7, txt税還付8, txt税還付9, txt税還付10}
        Dim t年末調整不足額() As TextBox = {txt年末調整不足額1, txt年末調整不足額2, txt年末調整不足額3, txt年末調整不足額4, txt年末調整不足額5, txt年末調整不足額6, txt年末調整不足額7, txt年末調整不足額8, txt年末調整不足額9, txt年末調整不足額10}
        Dim t差引支給額() As TextBox = {txt差引支給額1, txt差引支給額2, txt差引支給額3, txt差引支給額4, txt差引支給額5, txt差引支給額6, txt差引支給額7, txt差引支給額8, txt差引支給額9, txt差引支給額10}
        '算出率の表の行0～19の税率
        Dim 税率() As Double = {0, 2.042, 4.084, 6.126, 8.168, 10.21, 12.252, 14.294, 16.336, 18.378, 20.42, 22.462, 24.504, 26.546, 28.588, 30.63, 32.672, 35.735, 38.798, 40.84}
        Dim i, j1, j2, n, r As Integer

        ' With no people at all, nothing is filled and only the message is shown.
        If dt1.Rows.Count > 0 Then
            If RadioButton1.Checked = True Then
                ' Math.Min caps each loop at ten rows. Fewer rows fill fewer boxes, and an empty
                ' table skips the loop.
                For i = 0 To Math.Min(dt1.Rows.Count, 10) - 1
                    t氏名(i).Text = dt1(i)("氏名").ToString
                Next i
                For i = 0 To Math.Min(dt2.Rows.Count, 10) - 1
                    t扶養家族数(i).Text = dt2(i)("扶養家族数").ToString
                Next i
                For j1 = 0 To Math.Min(dt3.Rows.Count, 10) - 1
                    chk健康保険厚生年金加入(j1).Checked = (dt3(j1)("健康保険厚生年金の加入") = True)
                    chk介護保険該当(j1).Checked = (dt3(j1)("介護保険40歳以上65歳未満に該当") = True)
                    chk雇用保険加入(j1).Checked = (dt3(j1)("雇用保険の加入") = True)
                Next j1
                ' The calculation runs only for as many people as have a 賞与 row for the chosen
                ' 支給年月.
                For j2 = 0 To Math.Min(dt3.Rows.Count, 10) - 1
                    ' The previous taxable amount is recomputed only for "7月度" or "12月度".
                    ' Otherwise t前月の課税対象額 keeps whatever text it already had.
                    If 実施月.Text = "7月度" Or 実施月.Text = "12月度" Then
                        Dim da4 As New OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
                        ' The salary query is rebuilt for each person, and row j2 of its result is
                        ' taken by position.
                        da4.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & IIf(実施月.Text = "7月度", ".07", ".12"))
                        Dim dt4 As New DataTable
                        da4.Fill(dt4)
                        ' Example: 総支給額 300000 minus 社会保険料控除額の合計 45000 gives 255000.
                        t前月の課税対象額(j2).Text = Val(dt4(j2)("総支給額").ToString) - Val(dt4(j2)("社会保険料控除額の合計").ToString)
                    End If

                    For n = 0 To 7
                        ' The text is compared to n by late binding. A dependent count outside 0–7
                        ' matches no n and leaves the rate text unchanged.
                        If t扶養家族数(j2).Text = n Then
                            With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                                ' Below row 0's upper bound, the rate is 0.
                                If Int(t前月の課税対象額(j2).Text) < .Rows(0).Cells(2 * n + 2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 0
                                For r = 1 To 18
                                    ' Example with n = 2: columns 5 and 6 are read. If row r holds
                                    ' 243 and 282, then 255000 lies in [243000, 282000), so the
                                    ' rate becomes 税率(r).
                                    If Int(t前月の課税対象額(j2).Text) >= .Rows(r).Cells(2 * n + 1).Value * 1000 And Int(t前月の課税対象額(j2).Text) < .Rows(r).Cells(2 * n + 2).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 税率(r)
                                Next r
                                ' Row 19 has only a lower bound, so every amount at or above it
                                ' gets the top rate.
                                If Int(t前月の課税対象額(j2).Text) >= .Rows(19).Cells(2 * n + 1).Value * 1000 Then t課税対象額に対する所得税率(j2).Text = 税率(19)
                            End With
                        End If
                    Next n

                    ' Commas are removed because Val stops at the first comma: Val("1,000") is 1.
                    t賞与及び諸手当の合計(j2).Text = Replace(t賞与額(j2).Text, ",", "")
                    t総支給額(j2).Text = Val(t賞与及び諸手当の合計(j2).Text) + Val(Replace(tその他の非課税分(j2).Text, ",", ""))

                    Dim da5 As New OleDbDataAdapter("SELECT 厚生年金保険料率 FROM 給与賞与年調関連", cn)
                    Dim dt5 As New DataTable
                    da5.Fill(dt5)
                    ' The pension rate is read again for each person from the first row of
                    ' 給与賞与年調関連. Example: bonus 500000 at rate 18.3 gives Int(500000 × 18.3 / 100 /
                    ' 2) = 45750, the employee's half.
                    t厚生年金保険料(j2).Text = Int(Val(Replace(t賞与額(j2).Text, ",", "")) / 1000 * 1000 * Val(dt5(0)("厚生年金保険料率").ToString) / 100 / 2)
                    If chk雇用保険加入(j2).Checked = True Then
                        ' 6/1000 of total pay without rounding; 500000 gives 3000.
                        t雇用保険料(j2).Text = Val(t総支給額(j2).Text) * 6 / 1000
                    Else
                        t雇用保険料(j2).Text = 0
                    End If
                    ' Adjustment, resident tax, refund and year-end shortfall are all fixed at 0
                    ' here, so they add nothing to the totals.
                    t社会保険料調整額(j2).Text = 0
                    ' Health insurance is read from the box as it stands, and care insurance with
                    ' commas removed.
                    t社会保険料控除額の合計(j2).Text = Val(t健康保険料(j2).Text) + Val(Replace(t介護保険料(j2).Text, ",", "")) + Val(t厚生年金保険料(j2).Text) + Val(t雇用保険料(j2).Text)
                    t課税対象額(j2).Text = Val(t賞与及び諸手当の合計(j2).Text) - Val(t社会保険料控除額の合計(j2).Text)
                    ' The tax is not rounded. Example: 454250 × 4.084 / 100 = 18551.57.
                    If Not IsDBNull(t課税対象額に対する所得税率(j2).Text) Then t源泉所得税(j2).Text = Val(t課税対象額(j2).Text) * Val(t課税対象額に対する所得税率(j2).Text) / 100
                    t住民税(j2).Text = 0
                    t税金等控除額の合計(j2).Text = Val(t源泉所得税(j2).Text) + Val(t住民税(j2).Text)
                    t総控除額(j2).Text = Val(t社会保険料控除額の合計(j2).Text) + Val(t税金等控除額の合計(j2).Text)
                    t税還付(j2).Text = 0
                    t年末調整不足額(j2).Text = 0
                    ' Net pay equals total pay minus social insurance and withheld tax, since
                    ' resident tax is 0.
                    t差引支給額(j2).Text = Val(t総支給額(j2).Text) - Val(t総控除額(j2).Text)
                Next j2
            End If
        Else
            ' Shown only when サービス実施者 returned no rows.
            MsgBox("1～10の範囲に該当する人はいません。", vbOKOnly, "該当者")
        End If
    End Sub
End Class
